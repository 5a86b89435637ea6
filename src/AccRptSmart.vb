Imports Microsoft.Win32

Partial Public Class AccRptSmart
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each tick handles one account head: it moves to the next head, totals its ledger entries up
    ''' to the chosen date, and may add one row to the report grid.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nextingtimer.Tick
        If headlist.Items.Count > 0 Then
            ' The index is advanced before filtering, so with nothing selected (-1) the first tick
            ' handles the first head.
            headlist.SelectedIndex = headlist.SelectedIndex + 1
            ' The date is compared as quoted text, so NewTo must use the same date layout as
            ' LedDate.
            LedgerMasterBindingSource.Filter = "LedDate <= '" & NewTo.Text & "'and LedName ='" & headlist.Text & "'"

            Dim debitsum As String = 0
            ' The totals cover only rows left visible by the filter above; column 6 holds the
            ' debit and column 7 the credit.
            For s = 0 To LedgerMasterDataGridView.RowCount - 1
                debitsum += LedgerMasterDataGridView.Rows(s).Cells(6).Value
            Next
            debittxt.Text = debitsum

            Dim creditsum As String = 0
            For s = 0 To LedgerMasterDataGridView.RowCount - 1
                creditsum += LedgerMasterDataGridView.Rows(s).Cells(7).Value
            Next
            credittxt.Text = creditsum


            ' Debits minus credits, so debits of 500 and credits of 200 give a balance of 300, and
            ' a credit-heavy head goes negative.
            baltxt.Text = Val(debittxt.Text) - Val(credittxt.Text)

            If CheckBox1.Checked = False Then
                ' Unchecked means only non-zero heads are listed; the balance text must be exactly
                ' "0" to be skipped.
                If baltxt.Text = "0" Then

                Else
                    ' If adding the row fails, the remaining cell writes are skipped and the tick
                    ' goes on to the progress update.
                    On Error GoTo 1

                    ' AddNew makes the new row current, which the three cell writes below rely on:
                    ' head name, ledger type, balance.
                    Me.HeadAllRptBindingSource.AddNew()

                    Me.HeadAllRptDataGridView.CurrentRow.Cells(0).Value = Me.headlist.Text
                    Me.HeadAllRptDataGridView.CurrentRow.Cells(1).Value = Me.LedgerTypeTextBox.Text
                    Me.HeadAllRptDataGridView.CurrentRow.Cells(2).Value = Me.baltxt.Text
1:
                End If
            Else

                ' Checked lists every head, zero balances included.
                On Error GoTo 2

                Me.HeadAllRptBindingSource.AddNew()

                Me.HeadAllRptDataGridView.CurrentRow.Cells(0).Value = Me.headlist.Text
                Me.HeadAllRptDataGridView.CurrentRow.Cells(1).Value = Me.LedgerTypeTextBox.Text
                Me.HeadAllRptDataGridView.CurrentRow.Cells(2).Value = Me.baltxt.Text
2:
            End If
            ' One-based position of the head just handled, so after the first head this shows "1".
            listintextext.Text = headlist.SelectedIndex + 1

            ' The timer stops once this position matches the head count as text.
            If listcounttxt.Text = listintextext.Text Then
                nextingtimer.Enabled = False
            End If
        End If
    End Sub

    Private Sub headlist_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles headlist.SelectedIndexChanged

    End Sub

    Private Sub ViewReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub HeadAllRptDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles HeadAllRptDataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' Opens the detailed report for the head in the double-clicked row; column 0 holds the head
    ''' name.
    ''' </summary>
    Private Sub HeadAllRptDataGridView_DoubleClick(sender As Object, e As EventArgs) Handles HeadAllRptDataGridView.DoubleClick
        Me.Cursor = Cursors.WaitCursor
        VcName.Text = HeadAllRptDataGridView.CurrentRow.Cells(0).Value
        ' The detail form opens inside the main window, and its combo box is filled only after
        ' Show.
        HedRptSecletorFrm.MdiParent = Form1
        HedRptSecletorFrm.Show()
        HedRptSecletorFrm.ComboBox1.Text = VcName.Text
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub AllHeadFrm_Closed(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Stops the stepping timer so it no longer advances through the heads.
        nextingtimer.Enabled = False
    End Sub
    Private Sub ViewReport_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub AccRptSmart_Activated(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Stretches the shape to cover the whole form from its top-left corner.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ViewReport_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Rebuilds every control from scratch and reruns Load, so all tables are refilled and any
        ' rows already listed are gone.
        Me.Controls.Clear()
        InitializeComponent()
        AccRptSmart_Load(e, e)
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub AccRptSmart_Load(sender As Object, e As EventArgs)
        ' This is written under HKEY_CURRENT_USER, so it changes the short date format for every
        ' program the user runs, not just this form.
        Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "sShortDate", "dd/MM/yyyy")
        ' Every adapter must point at the same database before the Fill calls below use the
        ' connection.
        BVSettlementTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        LedgerReportTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        RptGenTimeTblTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        CompanyTblTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        HeadAllRptTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        LedgerMasterTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        LedgerNamesMasterTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text

        Me.BVSettlementTableAdapter.Fill(Me.RPDataDataSet.BVSettlement)

        Me.LedgerReportTableAdapter.Fill(Me.RPDataDataSet.LedgerReport)

        Me.RptGenTimeTblTableAdapter.Fill(Me.RPDataDataSet.RptGenTimeTbl)

        Me.CompanyTblTableAdapter.Fill(Me.RPDataDataSet.CompanyTbl)

        Me.HeadAllRptTableAdapter.Fill(Me.RPDataDataSet.HeadAllRpt)

        Me.LedgerMasterTableAdapter.Fill(Me.RPDataDataSet.LedgerMaster)

        Me.LedgerNamesMasterTableAdapter.Fill(Me.RPDataDataSet.LedgerNamesMaster)



        Me.Icon = Form1.Icon


        ' Any error while setting formats skips all later format settings and ends Load.
        On Error GoTo 5
        ' Only values 2 to 5 change a format; any other setting keeps the grid's designed format.
        If Form1.DecimalPlTextBox.Text = "2" Then
            HeadAllRptDataGridView.Columns(2).DefaultCellStyle.Format = "N2"
        End If
        If Form1.DecimalPlTextBox.Text = "3" Then
            HeadAllRptDataGridView.Columns(2).DefaultCellStyle.Format = "N3"
        End If
        If Form1.DecimalPlTextBox.Text = "4" Then
            HeadAllRptDataGridView.Columns(2).DefaultCellStyle.Format = "N4"
        End If
        If Form1.DecimalPlTextBox.Text = "5" Then
            HeadAllRptDataGridView.Columns(2).DefaultCellStyle.Format = "N5"
        End If

        If Form1.DecimalPlTextBox.Text = "2" Then
            LedgerReportDataGridView.Columns(6).DefaultCellStyle.Format = "N2"
            LedgerReportDataGridView.Columns(7).DefaultCellStyle.Format = "N2"
            LedgerReportDataGridView.Columns(8).DefaultCellStyle.Format = "N2"
        End If
        If Form1.DecimalPlTextBox.Text = "3" Then
            LedgerReportDataGridView.Columns(6).DefaultCellStyle.Format = "N3"
            LedgerReportDataGridView.Columns(7).DefaultCellStyle.Format = "N3"
            LedgerReportDataGridView.Columns(8).DefaultCellStyle.Format = "N3"
        End If
        If Form1.DecimalPlTextBox.Text = "4" Then
            LedgerReportDataGridView.Columns(6).DefaultCellStyle.Format = "N4"
            LedgerReportDataGridView.Columns(7).DefaultCellStyle.Format = "N4"
            LedgerReportDataGridView.Columns(8).DefaultCellStyle.Format = "N4"
        End If
        If Form1.DecimalPlTextBox.Text = "5" Then
            LedgerReportDataGridView.Columns(6).DefaultCellStyle.Format = "N5"
            LedgerReportDataGridView.Columns(7).DefaultCellStyle.Format = "N5"
            LedgerReportDataGridView.Columns(8).DefaultCellStyle.Format = "N5"
        End If

        If Form1.DecimalPlTextBox.Text = "2" Then
            DataGridView1.Columns(6).DefaultCellStyle.Format = "N2"
            DataGridView1.Columns(7).DefaultCellStyle.Format = "N2"
            DataGridView1.Columns(11).DefaultCellStyle.Format = "N2"
            DataGridView1.Columns(12).DefaultCellStyle.Format = "N2"
        End If
        If Form1.DecimalPlTextBox.Text = "3" Then
            DataGridView1.Columns(6).DefaultCellStyle.Format = "N3"
            DataGridView1.Columns(7).DefaultCellStyle.Format = "N3"
            DataGridView1.Columns(11).DefaultCellStyle.Format = "N3"
            DataGridView1.Columns(12).DefaultCellStyle.Format = "N3"
        End If
        If Form1.DecimalPlTextBox.Text = "4" Then
            DataGridView1.Columns(6).DefaultCellStyle.Format = "N4"
            DataGridView1.Columns(7).DefaultCellStyle.Format = "N4"
            DataGridView1.Columns(11).DefaultCellStyle.Format = "N4"
            DataGridView1.Columns(12).DefaultCellStyle.Format = "N4"
        End If
        If Form1.DecimalPlTextBox.Text = "5" Then
            DataGridView1.Columns(6).DefaultCellStyle.Format = "N5"
            DataGridView1.Columns(7).DefaultCellStyle.Format = "N5"
            DataGridView1.Columns(11).DefaultCellStyle.Format = "N5"
            DataGridView1.Columns(12).DefaultCellStyle.Format = "N5"
        End If

        If Form1.DecimalPlTextBox.Text = "2" Then
            BVSettlementDataGridView.Columns(4).DefaultCellStyle.Format = "N2"
        End If
        If Form1.DecimalPlTextBox.Text = "3" Then
            BVSettlementDataGridView.Columns(4).DefaultCellStyle.Format = "N3"
        End If
        If Form1.DecimalPlTextBox.Text = "4" Then
            BVSettlementDataGridView.Columns(4).DefaultCellStyle.Format = "N4"
        End If
        If Form1.DecimalPlTextBox.Text = "5" Then
            BVSettlementDataGridView.Columns(4).DefaultCellStyle.Format = "N5"
        End If
5:
    End Sub
End Class
