' Builds a list of ledger heads with non-zero balances by stepping a timer through the head list,
' one head per tick. Loading points every table adapter at the connection string held in
' LoadingFrm, fills the dataset, stores the report time and lists the HeadReview report templates.
' Each tick sums the selected head's debits and credits and adds a result row when they differ.
' Double-clicking a result opens the per-head selector form, and the ViewReport button switches
' between the grid and the report preview.
Imports Microsoft.Win32

Public Class AllHeadFrm
    Private Sub AllHeadFrm_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' Sets the current user's short date format to day/month/year in the registry, which
        ' affects every program run by that user.
        Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "sShortDate", "dd/MM/yyyy")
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


        Me.Icon = Form1.Icon
        ' Taken after the fill; the tick stops the timer when the 1-based position text equals
        ' this count text.
        listcounttxt.Text = headlist.Items.Count


        nextingtimer.Enabled = True
        ' Starts before the first item so the first tick's +1 selects index 0.
        headlist.SelectedIndex = -1

        ' Copies the chosen time into the bound row, commits the edit and writes it back to the
        ' database.
        RPTGenTimeDateTimePicker.Value = DateTimePicker3.Value
        Me.Validate()
        Me.RptGenTimeTblBindingSource.EndEdit()
        Me.RptGenTimeTblTableAdapter.Update(Me.RPDataDataSet)


        ComboBox1.Items.Clear()

        Dim patch As String = My.Application.Info.DirectoryPath & "\Templates\Reports\HeadReview"

        ' The template folder must exist, or GetFiles throws and loading stops here.
        Dim allFiles() As String = IO.Directory.GetFiles(patch, "*.rdlc")

        For Each file As String In allFiles
            ComboBox1.Items.Add(IO.Path.GetFileNameWithoutExtension(file))
        Next
        ComboBox1.Text = "Default"
    End Sub
    Private Sub nextingtimer_Tick(sender As Object, e As EventArgs) Handles nextingtimer.Tick
        ' Hides ledger names that are a single space.
        LedgerNamesMasterBindingSource.Filter = "LedgerName <> ' '"

        If headlist.Items.Count > 0 Then
            headlist.SelectedIndex = headlist.SelectedIndex + 1
            ' Doubling single quotes keeps a head name such as O'Neil from breaking the filter
            ' expression.
            LedgerMasterBindingSource.Filter = "LedDate <= '" & NewTo.Text & "'and LedName ='" & headlist.Text.Replace("'", "''") & "'"

            ' With numeric cell values the += adds rather than joins, e.g. "0" + 100 gives 100,
            ' then 100 + 50 gives 150.
            Dim sum1 As String = 0
            For i = 0 To LedgerMasterDataGridView.RowCount - 1
                sum1 += LedgerMasterDataGridView.Rows(i).Cells(6).Value

            Next
            debittxt.Text = sum1
            Dim sum2 As String = 0
            For m = 0 To LedgerMasterDataGridView.RowCount - 1
                sum2 += LedgerMasterDataGridView.Rows(m).Cells(7).Value

            Next
            credittxt.Text = sum2
            ' Val turns text that is not numeric into 0, so a debit of 150 and credit of 40 give
            ' 110.
            baltxt.Text = Val(debittxt.Text) - Val(credittxt.Text)
            ' Compared as text, so only a balance shown exactly as "0" is skipped.
            If baltxt.Text <> "0" Then
                ' An error while adding the row jumps to L0, so the position check still runs and
                ' the timer keeps stepping.
                On Error GoTo L0
                HeadAllRptBindingSource.AddNew()
                HeadAllRptDataGridView.CurrentRow.Cells(0).Value = headlist.Text
                HeadAllRptDataGridView.CurrentRow.Cells(1).Value = LedgerTypeTextBox.Text
                HeadAllRptDataGridView.CurrentRow.Cells(2).Value = baltxt.Text

            End If


L0:
            ' With 5 heads, index 4 shows "5", matches the count and stops the timer.
            listintextext.Text = headlist.SelectedIndex + 1
            If listcounttxt.Text = listintextext.Text Then
                nextingtimer.Enabled = False
            End If
        End If
        ' Formatting errors skip to the end of the tick.
        On Error GoTo L1

        ' Values other than 2 to 5 leave the balance column's format unchanged; this runs on every
        ' tick.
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
L1:
    End Sub

    Private Sub headlist_SelectedIndexChanged(sender As Object, e As EventArgs) Handles headlist.SelectedIndexChanged

    End Sub

    Private Sub SplitContainer1_Panel1_Paint(sender As Object, e As PaintEventArgs) Handles SplitContainer1.Panel1.Paint

    End Sub

    Private Sub ViewReport_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        If CheckBox1.Checked = True Then
            ' The template path changes only while CheckBox1 is ticked.
            ReportViewer1.LocalReport.ReportPath = My.Application.Info.DirectoryPath & "\Templates\Reports\HeadReview\" & ComboBox1.Text & ".rdlc"

        End If

    End Sub

    Private Sub HeadAllRptDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles HeadAllRptDataGridView.CellContentClick

    End Sub

    Private Sub HeadAllRptDataGridView_DoubleClick(sender As Object, e As EventArgs) Handles HeadAllRptDataGridView.DoubleClick
        If HeadAllRptDataGridView.CurrentRow Is Nothing Then Exit Sub
        Me.Cursor = Cursors.WaitCursor
        VcName.Text = HeadAllRptDataGridView.CurrentRow.Cells(0).Value
        ' The head name reaches the selector through its combo text, which is set after Show.
        HedRptSecletorFrm.MdiParent = Form1
        HedRptSecletorFrm.Show()
        HedRptSecletorFrm.ComboBox1.Text = VcName.Text
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub AllHeadFrm_Closed(sender As Object, e As EventArgs) Handles Me.Closed
        ' Stops further ticks once the form has closed.
        nextingtimer.Enabled = False
    End Sub

    Private Sub ViewReport_Click_1(sender As Object, e As EventArgs) Handles ViewReport.Click

        ' The button's own caption records which view is showing.
        If ViewReport.Text = "Print Preview" Then

            If CheckBox1.Checked = True Then
                ReportViewer1.LocalReport.ReportPath = My.Application.Info.DirectoryPath & "\Templates\Reports\HeadReview\" & ComboBox1.Text & ".rdlc"

            End If

            TabControl1.SelectedTab = TabPage2

            ReportViewer1.RefreshReport()
            ViewReport.Text = "Grid View"

        Else
            ViewReport.Text = "Print Preview"

            TabControl1.SelectedTab = TabPage1

        End If


    End Sub

End Class
