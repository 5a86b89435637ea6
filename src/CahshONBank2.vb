' Works out a total balance across the ledgers listed in headlist and shows it on
' MenueRetailFrm.bank. Load points every table adapter at the same connection text, fills the data
' set and starts nextingtimer. Each tick takes the next ledger, filters its entries up to NewTo,
' and adds a HeadAllRpt row when debit minus credit is not zero. After the last ledger, the
' HeadAllRpt balances are summed and formatted, the Dash Board permission decides whether the
' total or "Hidden" is shown, and the form closes.
Imports Microsoft.Win32

Public Class CahshONBank2

    Private Sub CahshONBank2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Writes the current user's short date pattern in the registry, so it applies to every
        ' program that reads that setting, not only this form.
        Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "sShortDate", "dd/MM/yyyy")
        ' All five adapters must get the connection text before any Fill below, or the fills would
        ' use whatever connection they were built with.
        Me.RptGenTimeTblTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.CompanyTblTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.HeadAllRptTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.LedgerMasterTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.LedgerNamesMasterTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text

        Me.RptGenTimeTblTableAdapter.Fill(Me.RPDataDataSet.RptGenTimeTbl)
        Me.CompanyTblTableAdapter.Fill(Me.RPDataDataSet.CompanyTbl)
        Me.HeadAllRptTableAdapter.Fill(Me.RPDataDataSet.HeadAllRpt)

        Me.LedgerMasterTableAdapter.Fill(Me.RPDataDataSet.LedgerMaster)
        Me.LedgerNamesMasterTableAdapter.Fill(Me.RPDataDataSet.LedgerNamesMaster)
        ' The item count is kept as text and later compared with listintextext to detect the last
        ' ledger.
        listcounttxt.Text = headlist.Items.Count()

        nextingtimer.Enabled = True

        ' Starting at -1 makes the first tick's +1 land on index 0, so the first ledger is not
        ' skipped.
        headlist.SelectedIndex = -1
        RPTGenTimeDateTimePicker.Value = DateTimePicker3.Value
        Me.Validate()
        Me.RptGenTimeTblBindingSource.EndEdit()
        Me.RptGenTimeTblTableAdapter.Update(Me.RPDataDataSet)
    End Sub
    ''' <summary>
    ''' Handles one ledger per tick rather than looping over all of them, so the form keeps
    ''' redrawing between ledgers.
    ''' </summary>
    Private Sub nextingtimer_Tick(sender As Object, e As EventArgs) Handles nextingtimer.Tick

        Dim cou As Integer

        If headlist.Items.Count > 0 Then
            headlist.SelectedIndex = headlist.SelectedIndex + 1

            ' Names are quoted with single quotes doubled so an apostrophe cannot break the
            ' filter. NewTo's date is passed to the filter as an invariant date literal.
            LedgerMasterBindingSource.Filter = "LedDate <= #" + NewTo.Value.ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) + "# and LedName ='" + headlist.Text.Replace("'", "''") + "'"

            Dim ans As String
            ans = "0"

            ' The grid shows only the filtered rows, so this sums column 6 of the current ledger's
            ' entries; starting from "0" leaves zero when it has none.
            For cou = 0 To LedgerMasterDataGridView.RowCount - 1 Step +1
                ans += LedgerMasterDataGridView.Rows(cou).Cells(6).Value


            Next

            debittxt.Text = ans

            Dim ansc As String
            ansc = "0"

            For couc = 0 To LedgerMasterDataGridView.RowCount - 1 Step +1
                ansc += LedgerMasterDataGridView.Rows(couc).Cells(7).Value


            Next

            credittxt.Text = ansc
            ' Val reads each total as a number, e.g. debit 500 and credit 200 give a balance of
            ' 300.
            baltxt.Text = Val(debittxt.Text) - Val(credittxt.Text)
            ' Ledgers whose balance text is exactly "0" add no row to the report.
            If baltxt.Text = "0" Then
            Else
                ' If adding or filling the new row raises an error, control jumps to L0 and this
                ' ledger's row is left as far as it got.
                On Error GoTo L0
                HeadAllRptBindingSource.AddNew()
                HeadAllRptDataGridView.CurrentRow.Cells(0).Value = headlist.Text
                HeadAllRptDataGridView.CurrentRow.Cells(1).Value = LedgerTypeTextBox.Text
                HeadAllRptDataGridView.CurrentRow.Cells(2).Value = baltxt.Text

L0:
            End If
            listintextext.Text = headlist.SelectedIndex + 1

            ' Both values are text, so this matches when the one-based position equals the item
            ' count, e.g. "12" and "12" after the twelfth ledger.
            If listcounttxt.Text = listintextext.Text Then

                nextingtimer.Enabled = False


                Dim ansch As String
                ansch = "0"

                ' Adds up column 2 of every report row, which holds the nonzero balances, to get
                ' the grand total.
                For counch = 0 To HeadAllRptDataGridView.RowCount - 1 Step +1
                    ansch += HeadAllRptDataGridView.Rows(counch).Cells(2).Value
                Next

                Tottal.Text = ansch

                '======================format dynamic coding start==========================================================
                If Form1.DecimalPlTextBox.Text = "2" Then
                    ' The n2 format adds group separators and rounds, then the commas are removed,
                    ' e.g. 1234.5 becomes "1,234.50" and then "1234.50".
                    Tottal.Text = String.Format("{0:n2}", CDbl(Tottal.Text))
                    Tottal.Text = Tottal.Text.Replace(",", String.Empty)
                End If

                If Form1.DecimalPlTextBox.Text = "3" Then
                    Tottal.Text = String.Format("{0:n3}", CDbl(Tottal.Text))
                    Tottal.Text = Tottal.Text.Replace(",", String.Empty)
                End If

                If Form1.DecimalPlTextBox.Text = "4" Then
                    Tottal.Text = String.Format("{0:n4}", CDbl(Tottal.Text))
                    Tottal.Text = Tottal.Text.Replace(",", String.Empty)
                End If
                If Form1.DecimalPlTextBox.Text = "5" Then
                    Tottal.Text = String.Format("{0:n5}", CDbl(Tottal.Text))
                    Tottal.Text = Tottal.Text.Replace(",", String.Empty)
                End If

                '==================================format dynamic coding end ================================================== 
                '=======permission============================================================


                Form1.UserPermissionsBindingSource.Filter = "UserName = '" + Form1.UserLabel.Text.Replace("'", "''") + "'and PerVoucher ='Dash Board'"

                If Form1.PerViewTextBox.Text = "Block" Then
                    MenueRetailFrm.bank.Text = "Hidden"

                Else
                    MenueRetailFrm.bank.Text = Tottal.Text

                End If

                Me.Close()

            End If

        Else
            ' An empty list goes straight to a total of "0", with the same permission check used
            ' at the end of the list.
            nextingtimer.Enabled = False
            Tottal.Text = "0"
            Form1.UserPermissionsBindingSource.Filter = "UserName = '" + Form1.UserLabel.Text.Replace("'", "''") + "'and PerVoucher ='Dash Board'"
            If Form1.PerViewTextBox.Text = "Block" Then
                MenueRetailFrm.bank.Text = "Hidden"
            Else
                MenueRetailFrm.bank.Text = Tottal.Text
            End If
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
        Me.Cursor = Cursors.WaitCursor
        ' Passes the ledger name from the first cell of the clicked row on to the selector form,
        ' which opens inside Form1.
        VcName.Text = HeadAllRptDataGridView.CurrentRow.Cells(0).Value
        HedRptSecletorFrm.MdiParent = Form1
        HedRptSecletorFrm.Show()
        HedRptSecletorFrm.ComboBox1.Text = VcName.Text
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub CahshONBank2_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated

    End Sub

    Private Sub CahshONBank2_Closed(sender As Object, e As EventArgs) Handles MyBase.Closed

        ' Stops the timer so no tick runs once the form has closed.
        nextingtimer.Enabled = False
    End Sub
End Class
