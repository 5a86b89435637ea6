' Computes a total payable balance across ledger heads and publishes it to the menu form's
' supplier field. On load, the form fills its datasets and starts a timer. Each tick moves to the
' next head in the list and sums that head's filtered debit and credit rows. Any head with a
' nonzero balance is added as a report row. After the last head, the report rows are summed,
' formatted, shown (or hidden, depending on the user's permission) and the form closes.
Imports Microsoft.Win32
Public Class PayableFrm

    Private Sub PayableFrm_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Sets the current user's Windows short date format to dd/MM/yyyy before any data is
        ' loaded.
        Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "sShortDate", "dd/MM/yyyy")
        ' All five adapters take their connection string from LoadingFrm, so they must be set
        ' before the Fill calls below.
        RptGenTimeTblTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        CompanyTblTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        HeadAllRptTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        LedgerMasterTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        LedgerNamesMasterTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        RptGenTimeTblTableAdapter.Fill(RPDataDataSet.RptGenTimeTbl)
        CompanyTblTableAdapter.Fill(RPDataDataSet.CompanyTbl)
        HeadAllRptTableAdapter.Fill(RPDataDataSet.HeadAllRpt)
        LedgerMasterTableAdapter.Fill(RPDataDataSet.LedgerMaster)
        LedgerNamesMasterTableAdapter.Fill(RPDataDataSet.LedgerNamesMaster)
        ' The item count is stored as text so the tick handler can compare it with the 1-based
        ' position and detect the last head.
        listcounttxt.Text = headlist.Items.Count
        nextingtimer.Enabled = True
        ' Starting at -1 means the first tick's increment selects index 0.
        headlist.SelectedIndex = -1
        ' Copies the picker's value into the bound RptGenTime field, then commits the edit and
        ' saves RptGenTimeTbl through the adapter.
        RPTGenTimeDateTimePicker.Value = DateTimePicker3.Value
        Me.Validate()
        Me.RptGenTimeTblBindingSource.EndEdit()
        Me.RptGenTimeTblTableAdapter.Update(RPDataDataSet)
    End Sub
    Private Sub nextingtimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nextingtimer.Tick
        If headlist.Items.Count > 0 Then

            headlist.SelectedIndex = headlist.SelectedIndex + 1
            ' Shows only ledger rows dated on or before NewTo for the current head name; single
            ' quotes in the name are doubled so the filter literal stays valid.
            LedgerMasterBindingSource.Filter = "LedDate <= '" & NewTo.Text & "'and LedName ='" & headlist.Text.Replace("'", "''") & "'"

            Dim total As String = "0"

            For ii As Integer = 0 To LedgerMasterDataGridView.RowCount - 1
                ' Accumulates column 6 (shown as debit) over every row the filter left in the
                ' grid.
                total = total + LedgerMasterDataGridView.Rows(ii).Cells(6).Value
            Next

            debittxt.Text = total

            Dim total2 As String = "0"

            For ii As Integer = 0 To LedgerMasterDataGridView.RowCount - 1
                total2 = total2 + LedgerMasterDataGridView.Rows(ii).Cells(7).Value
            Next

            credittxt.Text = total2
            ' Val turns both texts into numbers; for example, debit 500 and credit 200 gives a
            ' balance of 300.
            baltxt.Text = Val(debittxt.Text) - Val(credittxt.Text)
            If baltxt.Text <> "0" Then
                ' If any step of adding the report row fails, control jumps to l0 and the
                ' remaining cell writes are skipped.
                On Error GoTo l0
                HeadAllRptBindingSource.AddNew()
                ' The new row holds the head name, the current ledger type text and the balance in
                ' columns 0 to 2.
                HeadAllRptDataGridView.CurrentRow.Cells(0).Value = headlist.Text
                HeadAllRptDataGridView.CurrentRow.Cells(1).Value = LedgerTypeTextBox.Text
                HeadAllRptDataGridView.CurrentRow.Cells(2).Value = baltxt.Text
l0:
            End If
            listintextext.Text = headlist.SelectedIndex + 1
            ' Both values are text, so this matches only when the position text equals the stored
            ' count exactly.
            If listcounttxt.Text = listintextext.Text Then

                nextingtimer.Enabled = False
                Dim total3 As String = "0"

                For ii As Integer = 0 To HeadAllRptDataGridView.RowCount - 1
                    ' Sums the balance column of every report row collected across all ticks.
                    total3 = total3 + HeadAllRptDataGridView.Rows(ii).Cells(2).Value
                Next
                Tottal.Text = total3
                ' Decimal places settings of 2 to 5 round the total; any other value leaves it
                ' unformatted.
                If Form1.DecimalPlTextBox.Text = "2" Then
                    Tottal.Text = String.Format("{0:n2}", CDbl(Tottal.Text))
                    ' Removes the culture's group separator; with a comma separator, 1,234.50
                    ' becomes 1234.50.
                    Tottal.Text = Tottal.Text.Replace(System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberGroupSeparator, String.Empty)
                End If

                If Form1.DecimalPlTextBox.Text = "3" Then
                    Tottal.Text = String.Format("{0:n3}", CDbl(Tottal.Text))
                    Tottal.Text = Tottal.Text.Replace(System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberGroupSeparator, String.Empty)
                End If
                If Form1.DecimalPlTextBox.Text = "4" Then
                    Tottal.Text = String.Format("{0:n4}", CDbl(Tottal.Text))
                    Tottal.Text = Tottal.Text.Replace(System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberGroupSeparator, String.Empty)
                End If
                If Form1.DecimalPlTextBox.Text = "5" Then
                    Tottal.Text = String.Format("{0:n5}", CDbl(Tottal.Text))
                    Tottal.Text = Tottal.Text.Replace(System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberGroupSeparator, String.Empty)
                End If
                ' Narrows permissions to this user's Dash Board entry before PerViewTextBox is
                ' read; Block publishes "Hidden" instead of the total.
                Form1.UserPermissionsBindingSource.Filter = "UserName = '" & Form1.UserLabel.Text.Replace("'", "''") & "'and PerVoucher ='Dash Board'"
                If Form1.PerViewTextBox.Text = "Block" Then
                    MenueRetailFrm.supplier.Text = "Hidden"
                Else
                    MenueRetailFrm.supplier.Text = Tottal.Text
                End If
                Me.Close()

            End If


        Else
            ' With no heads, the timer stops and a total of 0 goes through the same permission
            ' check.
            nextingtimer.Enabled = False
            Tottal.Text = 0
            Form1.UserPermissionsBindingSource.Filter = "UserName = '" & Form1.UserLabel.Text.Replace("'", "''") & "'and PerVoucher ='Dash Board'"
            If Form1.PerViewTextBox.Text = "Block" Then
                MenueRetailFrm.supplier.Text = "Hidden"
            Else
                MenueRetailFrm.supplier.Text = Tottal.Text
            End If
            Me.Close()
        End If

    End Sub

    Private Sub headlist_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles headlist.SelectedIndexChanged

    End Sub

    Private Sub SplitContainer1_Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles SplitContainer1.Panel1.Paint

    End Sub

    Private Sub ViewReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub HeadAllRptDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles HeadAllRptDataGridView.CellContentClick

    End Sub

    Private Sub HeadAllRptDataGridView_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles HeadAllRptDataGridView.DoubleClick
        Me.Cursor = Cursors.WaitCursor
        VcName.Text = HeadAllRptDataGridView.CurrentRow.Cells(0).Value
        ' Opens the selector as an MDI child of Form1, preset to the double-clicked head name.
        HedRptSecletorFrm.MdiParent = Form1
        HedRptSecletorFrm.Show()
        HedRptSecletorFrm.ComboBox1.Text = VcName.Text
        Me.Cursor = Cursors.Default
    End Sub


    Private Sub PayableFrm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated

    End Sub

    Private Sub PayableFrm_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        ' Stops the timer so no tick runs against a closed form.
        nextingtimer.Enabled = False
    End Sub
End Class
