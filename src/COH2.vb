''' <summary>
''' Totals the nonzero balances of every account in headlist and sends the result to a dashboard
''' field. On load, the form points its table adapters at the connection string held by LoadingFrm,
''' fills the dataset and starts nextingtimer. Each tick moves to the next account, filters its
''' ledger rows up to NewTo's date, and nets column 6 against column 7. A nonzero balance becomes a
''' HeadAllRpt row. After the last account, the timer stops, the HeadAllRpt balances are summed and
''' formatted, and the total is written to MenueRetailFrm.Cash unless the permission shows "Block";
''' then the form closes.
''' </summary>
Public Class COH2
    Private Sub COH2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Sets the current user's short date pattern to dd/MM/yyyy.
        Microsoft.Win32.Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "sShortDate", "dd/MM/yyyy")
        ' Each adapter's connection string is set here so that the Fill calls below run against
        ' that source.
        RptGenTimeTblTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        CompanyTblTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        HeadAllRptTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        LedgerMasterTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        LedgerNamesMasterTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.RptGenTimeTblTableAdapter.Fill(Me.RPDataDataSet.RptGenTimeTbl)

        Me.CompanyTblTableAdapter.Fill(Me.RPDataDataSet.CompanyTbl)
        Me.HeadAllRptTableAdapter.Fill(Me.RPDataDataSet.HeadAllRpt)
        Me.LedgerMasterTableAdapter.Fill(Me.RPDataDataSet.LedgerMaster)
        Me.LedgerNamesMasterTableAdapter.Fill(Me.RPDataDataSet.LedgerNamesMaster)
        ' The count is kept as text, and each tick compares it with listintextext to detect the
        ' end.
        listcounttxt.Text = headlist.Items.Count
        nextingtimer.Enabled = True
        ' Starting at -1 means the first tick's increment selects index 0, the first account.
        headlist.SelectedIndex = -1
        ' The value is copied into the bound picker, then Validate and EndEdit commit the edit so
        ' Update saves it to RptGenTimeTbl.
        RPTGenTimeDateTimePicker.Value = DateTimePicker3.Value
        Me.Validate()
        RptGenTimeTblBindingSource.EndEdit()
        Me.RptGenTimeTblTableAdapter.Update(Me.RPDataDataSet)
    End Sub
    Private Sub nextingtimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nextingtimer.Tick
        If headlist.Items.Count > 0 Then
            ' Each tick handles one account; with three accounts, successive ticks select indexes
            ' 0, 1 and 2.
            headlist.SelectedIndex = headlist.SelectedIndex + 1
            ' The date from NewTo is written as an invariant date literal. Quotes in the name are
            ' doubled so the filter expression still parses.
            LedgerMasterBindingSource.Filter = "LedDate <= #" & NewTo.Value.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "# and LedName ='" & headlist.Text.Replace("'", "''") & "'"
            ' tot starts as "0", and each numeric cell value added to it is summed before being
            ' stored back as text.
            Dim tot As String = 0
            Dim kk As Integer
            For kk = 0 To LedgerMasterDataGridView.RowCount - 1
                tot = tot + LedgerMasterDataGridView.Rows(kk).Cells(6).Value
            Next
            debittxt.Text = tot
            Dim tot2 As String = 0
            For xx = 0 To LedgerMasterDataGridView.RowCount - 1
                tot2 = tot2 + LedgerMasterDataGridView.Rows(xx).Cells(7).Value
            Next
            credittxt.Text = tot2
            ' Val reads the leading number of each text, so debit 500 and credit 200 give a
            ' balance of 300.
            baltxt.Text = Val(debittxt.Text) - Val(credittxt.Text)
            If Not baltxt.Text = "0" Then
                ' An error while adding the row cancels it, and that account is left out of the
                ' report.
                Try
                    ' AddNew makes the new row current, so the three cells written next are the
                    ' account name, ledger type and balance of that row.
                    HeadAllRptBindingSource.AddNew()
                    HeadAllRptDataGridView.CurrentRow.Cells(0).Value = headlist.Text
                    HeadAllRptDataGridView.CurrentRow.Cells(1).Value = LedgerTypeTextBox.Text
                    HeadAllRptDataGridView.CurrentRow.Cells(2).Value = baltxt.Text
                Catch ex As Exception
                    HeadAllRptBindingSource.CancelEdit()
                End Try
            End If
            ' This is the 1-based position of the account just processed.
            listintextext.Text = headlist.SelectedIndex + 1
        Else
            listintextext.Text = "0"
        End If
            ' Both values are 1-based text, so they match after the last account has been
            ' processed, or are both "0" when there are no accounts.
            If listcounttxt.Text = listintextext.Text Then
                nextingtimer.Enabled = False
                Dim tot3 As String = 0
                Dim kk3 As Integer
                ' The balance column (cell 2) of every report row added by the ticks is summed.
                For kk3 = 0 To HeadAllRptDataGridView.RowCount - 1
                    tot3 = tot3 + HeadAllRptDataGridView.Rows(kk3).Cells(2).Value
                Next
                Tottal.Text = tot3
                ' For a decimal setting of 2, a total of 1234.5 formats as "1,234.50", and
                ' removing the commas leaves "1234.50". Any other setting keeps the unformatted
                ' total.
                If Form1.DecimalPlTextBox.Text = "2" Then
                    Tottal.Text = String.Format("{0:n2}", Val(Tottal.Text))
                    Tottal.Text = Tottal.Text.Replace(",", String.Empty)
                End If
                If Form1.DecimalPlTextBox.Text = "3" Then
                    Tottal.Text = String.Format("{0:n3}", Val(Tottal.Text))
                    Tottal.Text = Tottal.Text.Replace(",", String.Empty)
                End If
                If Form1.DecimalPlTextBox.Text = "4" Then
                    Tottal.Text = String.Format("{0:n4}", Val(Tottal.Text))
                    Tottal.Text = Tottal.Text.Replace(",", String.Empty)
                End If
                If Form1.DecimalPlTextBox.Text = "5" Then
                    Tottal.Text = String.Format("{0:n5}", Val(Tottal.Text))
                    Tottal.Text = Tottal.Text.Replace(",", String.Empty)
                End If
                ' The filter selects the current user's 'Dash Board' permission row, with quotes
                ' in the user name doubled.
                Form1.UserPermissionsBindingSource.Filter = "UserName = '" & Form1.UserLabel.Text.Replace("'", "''") & "'and PerVoucher ='Dash Board'"
                If Form1.PerViewTextBox.Text = "Block" Then
                    MenueRetailFrm.Cash.Text = "Hidden"
                Else
                    MenueRetailFrm.Cash.Text = Tottal.Text
                End If
                ' Closing also raises Closed, which disables the timer a second time.
                Me.Close()
            End If
    End Sub

    Private Sub headlist_SelectedIndexChanged(sender As Object, e As EventArgs) Handles headlist.SelectedIndexChanged

    End Sub

    Private Sub SplitContainer1_Panel1_Paint(sender As Object, e As PaintEventArgs) Handles SplitContainer1.Panel1.Paint

    End Sub

    Private Sub ViewReport_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub HeadAllRptDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles HeadAllRptDataGridView.CellContentClick

    End Sub

    Private Sub HeadAllRptDataGridView_DoubleClick(sender As Object, e As EventArgs) Handles HeadAllRptDataGridView.DoubleClick
        ' A double-click with no current row does nothing.
        If HeadAllRptDataGridView.CurrentRow Is Nothing Then Exit Sub
        Me.Cursor = Cursors.WaitCursor
        VcName.Text = HeadAllRptDataGridView.CurrentRow.Cells(0).Value
        HedRptSecletorFrm.MdiParent = Form1
        HedRptSecletorFrm.Show()
        ' The account name is placed in the selector's combo box after the form is shown.
        HedRptSecletorFrm.ComboBox1.Text = VcName.Text
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub COH2_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated

    End Sub

    Private Sub COH2_Closed(sender As Object, e As EventArgs) Handles MyBase.Closed
        ' Disabling the timer stops any further tick from running against this closed form.
        nextingtimer.Enabled = False
    End Sub
End Class
