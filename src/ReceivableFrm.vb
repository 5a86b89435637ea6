' Builds a receivables summary for a dashboard, one ledger head per timer tick. On load, it points
' five table adapters at the connection string held on LoadingFrm, fills them and starts
' nextingtimer. Each tick moves to the next head, filters LedgerMaster to that head up to NewTo's
' date, and sums the debit and credit columns. A nonzero balance adds a HeadAllRpt row. After the
' last head, or at once if there are none, the balances are totalled and written into
' MenueRetailFrm.customer, and the form closes itself.
Imports Microsoft.Win32
Imports System.Data.OleDb

Public Class ReceivableFrm

    Private Sub ReceivableFrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Rewrites the current user's short-date pattern in the registry. This changes how dates
        ' are rendered as text for the whole user session, not just for this form.
        Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "sShortDate", "dd/MM/yyyy")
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
        ' The count is stored as text. Each tick compares it with listintextext to detect the last
        ' head.
        listcounttxt.Text = headlist.Items.Count
        nextingtimer.Enabled = True
        ' Starting at -1 makes the first tick's +1 select index 0, so the first head is not
        ' skipped.
        headlist.SelectedIndex = -1
        ' Stamps the report generation time into the bound RptGenTimeTbl row and saves it before
        ' any tick runs.
        RPTGenTimeDateTimePicker.Value = DateTimePicker3.Value
        Me.Validate()
        Me.RptGenTimeTblBindingSource.EndEdit()
        Me.RptGenTimeTblTableAdapter.Update(Me.RPDataDataSet)
    End Sub
    Private Sub nextingtimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nextingtimer.Tick
        If headlist.Items.Count > 0 Then
            ' The unary plus has no effect. Each tick advances one head, so a list of 3 heads
            ' takes 3 ticks.
            headlist.SelectedIndex = +headlist.SelectedIndex + 1
            ' Apostrophes in the head name are doubled so the filter string stays valid. The date
            ' compare uses NewTo's text as entered.
            LedgerMasterBindingSource.Filter = "LedDate <= '" & NewTo.Text & "'and LedName ='" & headlist.Text.Replace("'", "''") & "'"
            Dim addres As String
            ' Column 6 feeds debittxt and column 7 feeds credittxt. For example, debits 100 and 50
            ' with a credit of 30 give a balance of 120.
            addres = 0
            Dim G As Integer
            For G = 0 To LedgerMasterDataGridView.RowCount - 1

                addres += LedgerMasterDataGridView.Rows(G).Cells(6).Value
            Next
            debittxt.Text = addres
            Dim res As String
            res = 0
            Dim H As Integer
            For H = 0 To LedgerMasterDataGridView.RowCount - 1

                res += LedgerMasterDataGridView.Rows(H).Cells(7).Value
            Next
            credittxt.Text = res
            baltxt.Text = Val(debittxt.Text) - Val(credittxt.Text)
            ' Only heads whose balance text is not exactly "0" get a report row.
            If baltxt.Text <> "0" Then
                ' Any error from here jumps to L0, skipping the remaining cell writes for this
                ' head.
                On Error GoTo L0
                HeadAllRptBindingSource.AddNew()
                HeadAllRptDataGridView.CurrentRow.Cells(0).Value = headlist.Text
                HeadAllRptDataGridView.CurrentRow.Cells(1).Value = LedgerTypeTextBox.Text
                HeadAllRptDataGridView.CurrentRow.Cells(2).Value = baltxt.Text
L0:
            End If
            ' Converts the zero-based index into a one-based position. Position 3 of 3 means the
            ' last head is done.
            listintextext.Text = headlist.SelectedIndex + 1

            If listcounttxt.Text = listintextext.Text Then

                nextingtimer.Enabled = False
                Dim adre As String
                adre = 0
                Dim e2 As Integer
                ' Sums column 2 of the report grid, which holds the per-head balances added on
                ' earlier ticks.
                For e2 = 0 To HeadAllRptDataGridView.RowCount - 1

                    adre += HeadAllRptDataGridView.Rows(e2).Cells(2).Value
                Next
                Tottal.Text = adre

                ' "n" formats insert group separators, which the next line strips. For example,
                ' 1234.5 with "2" becomes "1,234.50", then "1234.50". Other settings leave the raw
                ' sum.
                If Form1.DecimalPlTextBox.Text = "2" Then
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
                ' Narrows permissions to the current user's Dash Board entry before PerViewTextBox
                ' is read. A value of "Block" shows "Hidden" in place of the total.
                Form1.UserPermissionsBindingSource.Filter = "UserName = '" & Form1.UserLabel.Text.Replace("'", "''") & "'and PerVoucher ='Dash Board'"
                If Form1.PerViewTextBox.Text = "Block" Then
                    MenueRetailFrm.customer.Text = "Hidden"
                Else
                    MenueRetailFrm.customer.Text = Tottal.Text
                End If
                Me.Close()

            End If


        Else
            ' With no heads, the dashboard gets a total of 0, under the same permission check.
            nextingtimer.Enabled = False
            Tottal.Text = 0
            Form1.UserPermissionsBindingSource.Filter = "UserName = '" & Form1.UserLabel.Text.Replace("'", "''") & "'and PerVoucher ='Dash Board'"
            If Form1.PerViewTextBox.Text = "Block" Then
                MenueRetailFrm.customer.Text = "Hidden"
            Else
                MenueRetailFrm.customer.Text = Tottal.Text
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

        ' Column 0 holds the head name. It is passed to HedRptSecletorFrm, which opens as an MDI
        ' child of Form1.
        VcName.Text = HeadAllRptDataGridView.CurrentRow.Cells(0).Value
        HedRptSecletorFrm.MdiParent = Form1
        HedRptSecletorFrm.Show()
        HedRptSecletorFrm.ComboBox1.Text = VcName.Text
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub ReceivableFrm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
    End Sub

    Private Sub ReceivableFrm_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        ' Stops the timer so no tick runs against a closed form.
        nextingtimer.Enabled = False
    End Sub


End Class
