' Runs a voucher entry form whose mode (Payment, Receipt, Contra or Journal) comes from
' HedderLabel's text and decides which ledgers each combo offers. Load points every table adapter
' at one connection string, fills the dataset and proposes the next voucher number. Setting that
' number fires VCNoTxt_TextChanged, which filters all bound sources to that voucher and mode,
' locks editing if the voucher is settled, and recomputes the net total. AddBtn appends lines to
' the grid and the Save button writes all dataset changes back. RefreshBtn rebuilds the form's
' controls and reruns Load.
Imports System.Data.SqlClient
Partial Public Class PaymentFrm2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Stores the cursor's offset from the form's top-left corner; MouseMove keeps that offset
    ''' constant while dragging the borderless header. Example: cursor X 500 with Left 300 gives
    ''' mousex 200, so moving the cursor to 550 puts Left at 350.
    ''' </summary>
    Private Sub HedderLabel_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles HedderLabel.MouseDown
        drag = True  'Sets drag to true
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub HedderLabel_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles HedderLabel.MouseUp
        drag = False
        Me.Refresh()
    End Sub

    Private Sub HedderLabel_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles HedderLabel.MouseMove
        If drag = True Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    ''' <summary>
    ''' Validate commits any pending control edit and EndEdit pushes the current row into the
    ''' dataset; without these the row being edited would not be among the changes UpdateAll writes
    ''' for every table.
    ''' </summary>
    Private Sub LedgerMasterBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LedgerMasterBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.LedgerMasterBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.RPDataDataSet)
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        ' Shows a 1-based position; with no selection SelectedIndex is -1, so the text becomes 0.
        intexlxt.Text = ListBox1.SelectedIndex + 1
    End Sub

    Private Sub PmrRcptMainDataGridView_Click(sender As Object, e As EventArgs) Handles PmrRcptMainDataGridView.Click

        FormStrip.Visible = False
    End Sub
    Private Sub PaymentFrm2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Changes the short date format for the whole current user, not only this form, before any
        ' dates are loaded.
        Microsoft.Win32.Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "sShortDate", "dd/MM/yyyy")
        ' Every adapter must get the connection string before its Fill below, or it would fill
        ' from its designer connection.
        Me.BVSettlementTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.LedgerNamesMasterTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.PmrRcptMainTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.PmtRcptSingleTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.MainSingleTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.InvtitleTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.MainLastINVTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.LedgerMasterTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text

        Me.BVSettlementTableAdapter.Fill(Me.RPDataDataSet.BVSettlement)

        Me.LedgerNamesMasterTableAdapter.Fill(Me.RPDataDataSet.LedgerNamesMaster)

        Me.PmrRcptMainTableAdapter.Fill(Me.RPDataDataSet.PmrRcptMain)
        Me.PmtRcptSingleTableAdapter.Fill(Me.RPDataDataSet.PmtRcptSingle)
        Me.MainSingleTableAdapter.Fill(Me.RPDataDataSet.MainSingle)

        Me.InvtitleTableAdapter.Fill(Me.RPDataDataSet.Invtitle)
        Me.MainLastINVTableAdapter.Fill(Me.RPDataDataSet.MainLastINV)
        Me.LedgerMasterTableAdapter.Fill(Me.RPDataDataSet.LedgerMaster)

        ' Narrows the last-invoice rows to this voucher mode before LastInvNoTextBox is read.
        ' Example: 41 gives 42; an empty box gives Val 0, so 1. Assigning VCNoTxt fires
        ' VCNoTxt_TextChanged, which applies the voucher filters.
        MainLastINVBindingSource.Filter = "LastInvVoucherMode = '" & HedderLabel.Text & "'"
        VCNoTxt.Text = Val(LastInvNoTextBox.Text) + 1
        ' Payment and Receipt split the ledgers into cash/bank heads in one combo and all others
        ' in the second; Contra shows cash/bank in both; Journal sets no filter, so both combos
        ' keep every ledger.
        If HedderLabel.Text = "Payment" Then
            LedgerNamesMasterBindingSource1.Filter = "LedgerType2 = 'Cash/Bank Account'"
            LedgerNamesMasterBindingSource.Filter = "LedgerType2 <> 'Cash/Bank Account'"
            Label4.Text = "Spent From"
        End If
        If HedderLabel.Text = "Receipt" Then
            LedgerNamesMasterBindingSource1.Filter = "LedgerType2 = 'Cash/Bank Account'"
            LedgerNamesMasterBindingSource.Filter = "LedgerType2 <> 'Cash/Bank Account'"
            Label4.Text = "Received To"
        End If
        If HedderLabel.Text = "Contra" Then
            LedgerNamesMasterBindingSource1.Filter = "LedgerType2 = 'Cash/Bank Account'"
            LedgerNamesMasterBindingSource.Filter = "LedgerType2 = 'Cash/Bank Account'"
            Label4.Text = "From Account"
            Label7.Text = "To Account"
        End If
        If HedderLabel.Text = "Journal" Then
            Label4.Text = "Credit"
            Label7.Text = "Debit"

        End If
        PayFromCombo.Text = ""
        LedgerCombo.Text = ""

    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Steps back one voucher; the TextChanged handler then reloads the filters. An empty box
        ' gives Val 0, so -1.
        VCNoTxt.Text = Val(VCNoTxt.Text) - 1
    End Sub

    Private Sub VCNoTxt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VCNoTxt.TextChanged

        If VCNoTxt.Text <> "" Then
            PmrRcptMainBindingSource.Filter = "PRVcNo = '" & Val(VCNoTxt.Text) & "' and PRVcMode = '" & HedderLabel.Text & "'"
            LedgerMasterBindingSource.Filter = "LedVno = '" & Val(VCNoTxt.Text) & "' and LedVtype = '" & HedderLabel.Text & "'"
            PmtRcptSingleBindingSource.Filter = "PRVcNo = '" & Val(VCNoTxt.Text) & "' and PRVcType = '" & HedderLabel.Text & "'"
            ' Every filter passes the number through Val, so "007" matches number 7 and a typed
            ' quote or letter cannot break the expressions.
            BVSettlementBindingSource.Filter = "SetVcNo = '" & Val(VCNoTxt.Text) & "'and SetVc ='" & HedderLabel.Text & "'"

            ' Compares text, not numbers, so "007" would not match a settled voucher stored as 7.
            ' A match disables every control that could add or change lines.
            If SetVcNoTextBox.Text = VCNoTxt.Text Then
                MsgBox("This voucher already settled.  For Editing you need to cancel bill wise settlement")
                SaveBtn2.Enabled = False
                Button8.Enabled = False
                Button3.Enabled = False
                AddBtn.Enabled = False
                AmountTxt.Enabled = False
            Else
                SaveBtn2.Enabled = True
                Button8.Enabled = True
                Button3.Enabled = True
                AddBtn.Enabled = True
                AmountTxt.Enabled = True
            End If

        End If
        ' tot is a String, and + with a numeric cell value converts it back to a number, adds, and
        ' stores the result as text, so cells 100 and 50.5 give "150.5".
        Dim tot As String = 0
        For mm As Integer = 0 To PmrRcptMainDataGridView.RowCount - 1
            tot += PmrRcptMainDataGridView.Rows(mm).Cells(7).Value
        Next
        BillAmountNet.Text = tot
        ' If CDbl cannot convert the total, the remaining formatting is skipped by jumping to L0
        ' and the raw sum stays.
        On Error GoTo L0
        If Form1.DecimalPlTextBox.Text = "2" Then
            ' n2 adds group separators and the Replace strips the commas, so 1234.5 becomes
            ' "1,234.50" and then "1234.50". A setting other than 2 to 5 leaves the sum
            ' unformatted.
            BillAmountNet.Text = String.Format("{0:n2}", CDbl(BillAmountNet.Text))
            BillAmountNet.Text = BillAmountNet.Text.Replace(",", String.Empty)
        End If
        If Form1.DecimalPlTextBox.Text = "3" Then
            BillAmountNet.Text = String.Format("{0:n3}", CDbl(BillAmountNet.Text))
            BillAmountNet.Text = BillAmountNet.Text.Replace(",", String.Empty)
        End If
        If Form1.DecimalPlTextBox.Text = "4" Then
            BillAmountNet.Text = String.Format("{0:n4}", CDbl(BillAmountNet.Text))
            BillAmountNet.Text = BillAmountNet.Text.Replace(",", String.Empty)
        End If

        If Form1.DecimalPlTextBox.Text = "5" Then
            BillAmountNet.Text = String.Format("{0:n5}", CDbl(BillAmountNet.Text))
            BillAmountNet.Text = BillAmountNet.Text.Replace(",", String.Empty)

        End If
L0:

        ' A match means an existing voucher was found, so its voucher and posting dates are copied
        ' in. Changing CheckBox1 also turns VCNoTxt on or off through CheckedChanged.
        If VCNoTxt.Text <> PRVcNoTextBox.Text Then
            CheckBox1.Checked = False
        Else
            CheckBox1.Checked = True
            VCDate.Text = PRDateDateTimePicker.Text
            PostingDate.Text = LedDateDateTimePicker.Text
        End If

        ' The grid amount column is formatted with the same number of decimals as the total.
        If Form1.DecimalPlTextBox.Text = "2" Then
            PmrRcptMainDataGridView.Columns(7).DefaultCellStyle.Format = "N2"

        End If
        If Form1.DecimalPlTextBox.Text = "3" Then
            PmrRcptMainDataGridView.Columns(7).DefaultCellStyle.Format = "N3"

        End If
        If Form1.DecimalPlTextBox.Text = "4" Then
            PmrRcptMainDataGridView.Columns(7).DefaultCellStyle.Format = "N4"

        End If
        If Form1.DecimalPlTextBox.Text = "5" Then
            PmrRcptMainDataGridView.Columns(7).DefaultCellStyle.Format = "N5"

        End If
    End Sub


    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        VCNoTxt.Text = Val(VCNoTxt.Text) + 1
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            VCNoTxt.Enabled = True
            VCNoTxt.Focus()
        Else
            VCNoTxt.Enabled = False
        End If
    End Sub

    Private Sub CalcBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalcBtn.Click
        Process.Start("calc")
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim a As Integer
        a = MsgBox("Do You Want To Close This Voucher ?", MsgBoxStyle.YesNoCancel, "Message")
        ' The three timers are stopped before closing so they do not tick during the close; No and
        ' Cancel both leave the voucher open.
        If a = vbYes Then

            inwordsseperatetimer.Enabled = False
            ViewPerTimer.Enabled = False
            SaveTimer.Enabled = False
            Me.Close()

        ElseIf a = vbCancel Then


        ElseIf a = vbNo Then

        End If
    End Sub


    Private Sub AddBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddBtn.Click

        ' This check runs first, so two empty combos report "Both Head Are Same" rather than the
        ' missing-field message.
        If PayFromCombo.Text = LedgerCombo.Text Then
            MsgBox("Both Head Are Same")
        Else
            If PayFromCombo.Text = "" Or LedgerCombo.Text = "" Or DescriptionTxt.Text = "" Or AmountTxt.Text = "" Then
                MsgBox("Please Fill Compleatly")

            Else
                ' AddNew makes the new row current, so the CurrentRow writes below fill that row's
                ' columns 2 to 10.
                PmrRcptMainBindingSource.AddNew()


                PmrRcptMainDataGridView.CurrentRow.Cells(2).Value = VCNoTxt.Text
                PmrRcptMainDataGridView.CurrentRow.Cells(3).Value = VCDate.Text
                PmrRcptMainDataGridView.CurrentRow.Cells(4).Value = PayFromCombo.Text
                PmrRcptMainDataGridView.CurrentRow.Cells(5).Value = LedgerCombo.Text
                PmrRcptMainDataGridView.CurrentRow.Cells(6).Value = DescriptionTxt.Text
                PmrRcptMainDataGridView.CurrentRow.Cells(7).Value = AmountTxt.Text
                PmrRcptMainDataGridView.CurrentRow.Cells(8).Value = Form1.UserLabel.Text
                PmrRcptMainDataGridView.CurrentRow.Cells(9).Value = HedderLabel.Text
                PmrRcptMainDataGridView.CurrentRow.Cells(10).Value = ComboBox1.Text

            End If
        End If
        ' Serial numbers in column 0 are rewritten as 1 to n on every click, even when validation
        ' rejected the line.
        For kb As Integer = 0 To PmrRcptMainDataGridView.RowCount - 1

            PmrRcptMainDataGridView.Rows(kb).Cells(0).Value = kb + 1
        Next
        ' Same total as in VCNoTxt_TextChanged, but without On Error, so a CDbl failure here
        ' raises an exception.
        Dim tot As String = 0
        For mm As Integer = 0 To PmrRcptMainDataGridView.RowCount - 1
            tot += PmrRcptMainDataGridView.Rows(mm).Cells(7).Value
        Next
        BillAmountNet.Text = tot
        If Form1.DecimalPlTextBox.Text = "2" Then
            BillAmountNet.Text = String.Format("{0:n2}", CDbl(BillAmountNet.Text))
            BillAmountNet.Text = BillAmountNet.Text.Replace(",", String.Empty)
        End If
        If Form1.DecimalPlTextBox.Text = "3" Then
            BillAmountNet.Text = String.Format("{0:n3}", CDbl(BillAmountNet.Text))
            BillAmountNet.Text = BillAmountNet.Text.Replace(",", String.Empty)
        End If
        If Form1.DecimalPlTextBox.Text = "4" Then
            BillAmountNet.Text = String.Format("{0:n4}", CDbl(BillAmountNet.Text))
            BillAmountNet.Text = BillAmountNet.Text.Replace(",", String.Empty)
        End If

        If Form1.DecimalPlTextBox.Text = "5" Then
            BillAmountNet.Text = String.Format("{0:n5}", CDbl(BillAmountNet.Text))
            BillAmountNet.Text = BillAmountNet.Text.Replace(",", String.Empty)

        End If
        'clear details
        LedgerCombo.Text = ""
        DescriptionTxt.Text = ""
        AmountTxt.Text = ""
        FullAmtTxt.Text = ""
        LoadLetterTxt.Text = ""
        MajorTxt.Text = ""
        MinorTxt.Text = ""
        InWordsMajorTxt.Text = ""
        InWordsMinor.Text = ""
        InWords.Text = ""
        LenTextBox.Text = ""
        finddot.Text = ""
        RightTextBox.Text = ""
        ' PayFromCombo is not cleared, so the next line keeps the same head; FullAmtTxt gets the
        ' new total and the timer is started after the related fields are reset.
        FullAmtTxt.Text = BillAmountNet.Text
        inwordsseperatetimer.Enabled = True
        PayFromCombo.Focus()

    End Sub

    Private Sub NewHeadBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewHeadBtn.Click
        ' The combo is enabled before the modal dialog opens; FormStrip is hidden only after the
        ' dialog closes.
        LedgerFrm.LedgerTypeCombo.Enabled = True
        LedgerFrm.ShowDialog()
        FormStrip.Visible = False
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        If Form1.PerSettingsTextBox.Text = "Block" Then
            MsgBox("User Permission Denied")
        Else
            ' The filter is set after Show, so it replaces any filter that form's Load may apply;
            ' this form then closes.
            VoucherSettingsFrm.MdiParent = Form1
            VoucherSettingsFrm.Show()
            VoucherSettingsFrm.VoucherSettingsBindingSource.Filter = "VoucherMode = '" & HedderLabel.Text & "'"
            FormStrip.Visible = False
            Me.Close()
        End If

    End Sub

    Private Sub RefreshBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefreshBtn.Click
        ' The mode is saved in Form1 because InitializeComponent resets HedderLabel to its
        ' designer text; it is restored before Load runs again so the mode-specific filters apply.
        Form1.TempFormName.Text = HedderLabel.Text
        DisposeOldControls()
        Me.Controls.Clear()
        Me.InitializeComponent()
        HedderLabel.Text = Form1.TempFormName.Text
        ' Load is called directly to refill the new controls' adapters; e is passed as the sender.
        PaymentFrm2_Load(e, e)
        ' The rectangle is stretched over the whole form, starting at its top-left corner.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
        Me.BackColor = Color.White
        FormStrip.Visible = False


    End Sub

    Private Sub DisposeOldControls()
        ' Runs backwards because disposing a control removes it from Controls, shifting later
        ' indexes; a forward loop would skip every other control.
        For i As Integer = Controls.Count - 1 To 0 Step -1
            Controls(i).Dispose()
        Next
        ' Disposing components also releases designer-created items such as the timers, so
        ' InitializeComponent can create fresh ones.
        If components IsNot Nothing Then components.Dispose()
    End Sub
End Class
