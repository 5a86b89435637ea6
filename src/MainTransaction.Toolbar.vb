' Toolbar handlers for a transaction form shown inside Form1. Each guarded action reads a
' permission flag held as text in a Form1 text box, and the value "Block" stops it with a message.
' The handlers open print and settings forms with Form1 as their MDI parent, delete an invoice or
' its current line, and recompute bill totals from grid cells. Saving follows one order: Validate,
' then EndEdit on a binding source, then Update on the shared RPDataDataSet. Refreshing is left to
' RefreshTimer, and most actions hide FormStrip when they finish.
Partial Public Class MainTransaction
    Inherits System.Windows.Forms.Form

    Friend WithEvents MainBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TableAdapterManager As RetailPlus.RPDataDataSetTableAdapters.TableAdapterManager
    Friend WithEvents ItemMasterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MainSingleBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LedgerMasterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LedgerMasterDataGridView As System.Windows.Forms.DataGridView

    ''' <summary>
    ''' Print: copies party name, voucher number and form caption into Form1's temp text boxes so
    ''' the print form can read them. The caption is also stored in InvTittleTextBox and saved
    ''' through InvtitleTableAdapter before PurchasePrintFrm is shown.
    ''' </summary>
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click

        If Form1.PerPrintTextBox.Text = "Block" Then

            MsgBox("User Permission Denied")
            Exit Sub
        End If

        ' RowCount is compared with the string "0", which VB converts for a numeric comparison, so
        ' an empty grid blocks printing.
        If MainDataGridView.RowCount = "0" Then

            MsgBox("Table Is Empty")
            Exit Sub
        End If


        Form1.PartyNameTempText.Text = PartyMain.Text
        Form1.TempVCINVNo.Text = VcNoMain.Text
        Form1.TempFormName.Text = Me.Text
        InvTittleTextBox.Text = Me.Text
        Me.Validate()
        InvtitleBindingSource.EndEdit()
        InvtitleTableAdapter.Update(Me.RPDataDataSet)
        PurchasePrintFrm.MdiParent = Form1
        PurchasePrintFrm.Show()
        FormStrip.Visible = False
    End Sub

    ''' <summary>
    ''' Toggles the strip; the other handlers hide it again after acting.
    ''' </summary>
    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click
        If FormStrip.Visible = True Then
            FormStrip.Visible = False
        Else
            FormStrip.Visible = True
        End If
    End Sub

    Private Sub RefreshBtn_Click(sender As Object, e As EventArgs) Handles RefreshBtn.Click

        ' Only enables the timer; any reload happens when RefreshTimer fires.
        RefreshTimer.Enabled = True
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click

        If Form1.PerSettingsTextBox.Text = "Block" Then

            MsgBox("User Permission Denied")
            Exit Sub
        End If

        TableSettingsForm.MdiParent = Form1
        TableSettingsForm.Show()
        TableSettingsForm.VoucherSettingPnl.Visible = True
        TableSettingsForm.VoucherSettingPnl.Dock = DockStyle.Fill
        ' Filters last-invoice settings by the form caption as the voucher mode. Single quotes are
        ' doubled so a caption such as O'Neil Sale becomes 'O''Neil Sale' and the filter
        ' expression still parses.
        TableSettingsForm.MainLastINVBindingSource.Filter = "LastInvVoucherMode = '" & Me.Text.Replace("'", "''") & "'"
        ' This form closes once the settings form is open.
        Me.Close()

    End Sub

    Private Sub Button7_Click_1(sender As Object, e As EventArgs) Handles Button7.Click

        If Form1.PerDeleteTextBox.Text = "Block" Then

            MsgBox("User Permission Denied")

        ElseIf MainDataGridView.RowCount = "0" Then

            MsgBox("Table Is Empty")

        Else

            ' Only Yes deletes; No and Cancel fall through to hiding the strip.
            Select Case MsgBox("Do You Want To Delete This Invoice ?", MsgBoxStyle.YesNoCancel, "Message")

                Case MsgBoxResult.Yes


                    Dim i1 = 0
                    ' Runs Count - 1 times, each pass removing row 0, so the last row stays. With
                    ' Count 5, i runs from 0 to 3, which gives four removals. The same pattern
                    ' clears the other three grids.
                    For i1 = 0 To MainSingleDataGridView.Rows.Count - 2

                        MainSingleDataGridView.Rows.RemoveAt(0)
                    Next

                    Dim i2 = 0
                    For i2 = 0 To LedgerMasterDataGridView.Rows.Count - 2

                        LedgerMasterDataGridView.Rows.RemoveAt(0)
                    Next


                    Dim i3 = 0
                    For i3 = 0 To LedgerMasterDataGridView1.Rows.Count - 2

                        LedgerMasterDataGridView1.Rows.RemoveAt(0)
                    Next

                    Dim i4 = 0
                    For i4 = 0 To MainDataGridView1.Rows.Count - 2

                        MainDataGridView1.Rows.RemoveAt(0)
                    Next

                    ' Writes the removals back: UpdateAll first, then each adapter on its own.
                    ' LedgerMasterTableAdapter serves both ledger binding sources.
                    Me.Validate()
                    Me.MainBindingSource.EndEdit()
                    Me.TableAdapterManager.UpdateAll(Me.RPDataDataSet)

                    Me.Validate()
                    Me.ItemMasterBindingSource.EndEdit()
                    Me.ItemMasterTableAdapter.Update(Me.RPDataDataSet)

                    Me.Validate()
                    Me.MainSingleBindingSource.EndEdit()
                    Me.MainSingleTableAdapter.Update(Me.RPDataDataSet)

                    Me.Validate()
                    Me.LedgerMasterBindingSource.EndEdit()
                    Me.LedgerMasterTableAdapter.Update(Me.RPDataDataSet)

                    Me.Validate()
                    Me.LedgerMasterBindingSource1.EndEdit()
                    Me.LedgerMasterTableAdapter.Update(Me.RPDataDataSet)

                    ' Reloads the form through the timer after the save.
                    RefreshTimer.Enabled = True

                Case MsgBoxResult.Cancel

                Case MsgBoxResult.No


            End Select

        End If

        FormStrip.Visible = False
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click

        If MainDataGridView.RowCount = "0" Then

            MsgBox("Table Is Empty")

        Else

            ' Drops the selected line, then rebuilds the totals from the rows that remain.
            MainBindingSource.RemoveCurrent()

            ' Tax is summed from column 9, discount from column 39 and line amount from column 15
            ' across every remaining row.
            Dim BillTaxTotal As String
            BillTaxTotal = 0
            For p = 0 To MainDataGridView.RowCount - 1
                BillTaxTotal += MainDataGridView.Rows(p).Cells(9).Value
            Next
            TotalTaxTxt.Text = BillTaxTotal

            Dim BillDiscountTotal As String
            BillDiscountTotal = 0
            For p = 0 To MainDataGridView.RowCount - 1
                BillDiscountTotal += MainDataGridView.Rows(p).Cells(39).Value
            Next
            PurBillDiscountTextBox.Text = BillDiscountTotal

            Dim BillAmountTotal As String
            BillAmountTotal = 0
            For p = 0 To MainDataGridView.RowCount - 1
                BillAmountTotal += MainDataGridView.Rows(p).Cells(15).Value
            Next
            ' Gross equals amount total minus tax plus discount. For example, amount 1100, tax 100
            ' and discount 50 give 1050. Val turns blank or non-numeric text into 0.
            TotalBillAmt.Text = Val(BillAmountTotal) - Val(TotalTaxTxt.Text) + Val(PurBillDiscountTextBox.Text)

            ' Net adds the extra charge shown on ExtraAccBtn and the tax back, then takes off the
            ' discount. For example, 1050 + 0 + 100 - 50 gives 1100.
            BillAmountNet.Text = Val(TotalBillAmt.Text) + Val(ExtraAccBtn.Text) + Val(TotalTaxTxt.Text) - Val(PurBillDiscountTextBox.Text)

        End If

        FormStrip.Visible = False
    End Sub

    ''' <summary>
    ''' Opens ItemFrm under Form1 and hides ItemPannel, showing a wait cursor while the form loads.
    ''' </summary>
    Private Sub Button12_Click(sender As Object, e As EventArgs)
        Me.Cursor = Cursors.WaitCursor
        ItemFrm.MdiParent = Form1
        ItemFrm.Show()
        ItemPannel.Visible = False
        Me.Cursor = Cursors.Default
    End Sub


    Private Sub FormStrip_Paint(sender As Object, e As PaintEventArgs) Handles FormStrip.Paint

    End Sub

    ''' <summary>
    ''' Same flow as Button10, but it shows the table settings panel instead of the voucher panel.
    ''' </summary>
    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click

        If Form1.PerSettingsTextBox.Text = "Block" Then

            MsgBox("User Permission Denied")
            Exit Sub
        End If

        TableSettingsForm.MdiParent = Form1
        TableSettingsForm.Show()
        TableSettingsForm.TableSettingPnl.Visible = True
        TableSettingsForm.TableSettingPnl.Dock = DockStyle.Fill
        TableSettingsForm.MainLastINVBindingSource.Filter = "LastInvVoucherMode = '" & Me.Text.Replace("'", "''") & "'"
        Me.Close()
    End Sub

    Private Sub WidthSNoTextBox_TextChanged(sender As Object, e As EventArgs) Handles WidthSNoTextBox.TextChanged

    End Sub

    Private Sub TextBox3_GotFocus(sender As Object, e As EventArgs)

    End Sub
End Class
