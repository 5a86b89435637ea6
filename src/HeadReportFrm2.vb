' Builds a ledger report for one account head in a grid and can show it as a printable local
' report. Load points every table adapter at the connection string held on LoadingFrm, fills the
' dataset, and sums the LedgerMaster debit and credit columns into an opening row. The Nexting
' timer then appends one report row per tick, carrying a running balance in ComBalTxt. It stops
' once the count of processed rows matches the count in loadinglist. Double-clicking a report row
' opens the matching voucher in another MDI child.
Imports Microsoft.Win32
Imports System
Imports System.IO
Imports System.Drawing.Printing
Imports System.Data.SqlClient
Imports DevExpress.LookAndFeel

Public Class HeadReportFrm2
    ''' <summary>
    ''' Drag state for moving the form by a panel. mousex and mousey hold the cursor's offset from
    ''' the form's top-left corner, captured on mouse down.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer
    ''' <summary>
    ''' Keeps the captured offset while dragging. With Left at 100 and the cursor at 130, mousex is
    ''' 30; moving the cursor to 200 puts Left at 170.
    ''' </summary>
    Private Sub Panel2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If drag Then
            Me.Top = MousePosition.Y - mousey
            Me.Left = MousePosition.X - mousex
        End If
    End Sub

    Private Sub Panel2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        drag = True
        mousex = MousePosition.X - Me.Left
        mousey = MousePosition.Y - Me.Top
    End Sub

    Private Sub Pane2_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        drag = False
        Me.Refresh()
    End Sub
    Private Sub LedgerMasterBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LedgerMasterBindingNavigatorSaveItem.Click
        ' Validate commits the edit in the focused control before EndEdit pushes the current row
        ' into the dataset. Without both, UpdateAll would not see the last typed value.
        Me.Validate()
        Me.LedgerMasterBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.RPDataDataSet)

    End Sub

    Private Sub HeadReportFrm2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Change the Short datetime Forrmet as "dd/MM/yyyy"
        Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "sShortDate", "dd/MM/yyyy")
        ' Every adapter must get the shared connection string before its Fill below, or the Fill
        ' would use the designer's default connection.
        Me.ReportFromAndToTblTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.RptGenTimeTblTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.CompanyTblTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.LedgerNamesMasterTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.LedgerReportTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.LedgerMasterTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.ReportFromAndToTblTableAdapter.Fill(Me.RPDataDataSet.ReportFromAndToTbl)
        Me.RptGenTimeTblTableAdapter.Fill(Me.RPDataDataSet.RptGenTimeTbl)
        Me.CompanyTblTableAdapter.Fill(Me.RPDataDataSet.CompanyTbl)
        Me.LedgerNamesMasterTableAdapter.Fill(Me.RPDataDataSet.LedgerNamesMaster)

        Me.LedgerReportTableAdapter.Fill(Me.RPDataDataSet.LedgerReport)
        Me.LedgerMasterTableAdapter.Fill(Me.RPDataDataSet.LedgerMaster)

        Me.Icon = Form1.Icon
        ' Ascending sort on column 3 fixes the order in which the timer copies rows into the
        ' report.
        DataGridView1.Sort(DataGridView1.Columns(3), System.ComponentModel.ListSortDirection.Ascending)
        ' Sums column 6 of every LedgerMaster row into the debit total. The loop below does the
        ' same for column 7 as the credit total.
        Dim xx As String
        xx = 0
        For I = 0 To LedgerMasterDataGridView.RowCount - 1
            xx = xx + LedgerMasterDataGridView.Rows(I).Cells(6).Value
        Next
        Debit.Text = xx

        Dim yy As String
        yy = 0
        For I = 0 To LedgerMasterDataGridView.RowCount - 1
            yy = yy + LedgerMasterDataGridView.Rows(I).Cells(7).Value
        Next
        Credit.Text = yy
        ' Val reads the leading number of each text. With Debit at 1500 and Credit at 400, Balance
        ' shows 1100.
        Balance.Text = Val(Debit.Text) - Val(Credit.Text)

        'Opening Adding
        LedgerReportBindingSource.AddNew()
        ' The opening row is added first so that its balance seeds ComBalTxt. Every later row's
        ' balance builds on that value.
        LedgerReportDataGridView.CurrentRow.Cells(0).Value = HedRptSecletorFrm.NewFrom.Text
        LedgerReportDataGridView.CurrentRow.Cells(1).Value = "Opening"
        LedgerReportDataGridView.CurrentRow.Cells(4).Value = "Previous Balance (Opening)"
        LedgerReportDataGridView.CurrentRow.Cells(6).Value = Debit.Text
        LedgerReportDataGridView.CurrentRow.Cells(7).Value = Credit.Text
        ' The opening balance is debit minus credit. For 500 and 200 both this cell and ComBalTxt
        ' become 300.
        LedgerReportDataGridView.CurrentRow.Cells(8).Value = Val(LedgerReportDataGridView.CurrentRow.Cells(6).Value) - Val(LedgerReportDataGridView.CurrentRow.Cells(7).Value)
        ComBalTxt.Text = Val(LedgerReportDataGridView.CurrentRow.Cells(6).Value) - Val(LedgerReportDataGridView.CurrentRow.Cells(7).Value)

        ' The timer stops when nextingcount equals this text, so it must be set before Nexting is
        ' enabled.
        totalcount.Text = loadinglist.Items.Count
        Nexting.Enabled = True

        ' Starting at -1 makes the first tick select index 0.
        loadinglist.SelectedIndex = -1

        tempcombo.Items.Clear()
        Dim templatePath As String = My.Application.Info.DirectoryPath + "\Templates\Reports\Head"
        ' Throws if Templates\Reports\Head is missing. The path is resolved from the program
        ' folder, not the current directory, and only .rdlc report templates are listed.
        Dim files As String() = System.IO.Directory.GetFiles(templatePath, "*.rdlc")
        For Each foundFile As String In files
            tempcombo.Items.Add(Path.GetFileNameWithoutExtension(foundFile))
        Next
        'If Printing Function Then USing This Option
        If CheckBox1.Checked Then
            ' This uses the combo's text as it stands at this point, before it is set to Default
            ' below.
            ReportViewer1.LocalReport.ReportPath = My.Application.Info.DirectoryPath + "\Templates\Reports\Head\" + tempcombo.Text + ".rdlc"
        End If


        tempcombo.Text = "Default"

        ' Any error while setting formats jumps to vvd, ending Load without a message.
        On Error GoTo vvd
        ' The decimal-places setting on Form1 picks the numeric format for the debit, credit and
        ' balance columns. With "3", 1234.5 shows as 1,234.500. Any value other than 2 to 5 leaves
        ' the grid's default format.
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


vvd:

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Each tick advances loadinglist by one and appends a report row from whatever row is current
    ''' in DataGridView1. When loadinglist is empty, each tick does nothing and the timer stays
    ''' enabled until the form closes.
    ''' </summary>
    Private Sub Nexting_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nexting.Tick
        If loadinglist.Items.Count > 0 Then
            loadinglist.SelectedIndex = loadinglist.SelectedIndex + 1
            LedgerReportBindingSource.AddNew()
            ' Report columns 0 to 7 take source columns 3, 4, 5, 2, 14, 9, 6 and 7, in that order.
            LedgerReportDataGridView.CurrentRow.Cells(0).Value = DataGridView1.CurrentRow.Cells(3).Value
            LedgerReportDataGridView.CurrentRow.Cells(1).Value = DataGridView1.CurrentRow.Cells(4).Value
            LedgerReportDataGridView.CurrentRow.Cells(2).Value = DataGridView1.CurrentRow.Cells(5).Value
            LedgerReportDataGridView.CurrentRow.Cells(3).Value = DataGridView1.CurrentRow.Cells(2).Value
            LedgerReportDataGridView.CurrentRow.Cells(4).Value = DataGridView1.CurrentRow.Cells(14).Value
            LedgerReportDataGridView.CurrentRow.Cells(5).Value = DataGridView1.CurrentRow.Cells(9).Value
            LedgerReportDataGridView.CurrentRow.Cells(6).Value = DataGridView1.CurrentRow.Cells(6).Value
            LedgerReportDataGridView.CurrentRow.Cells(7).Value = DataGridView1.CurrentRow.Cells(7).Value

            ' Running balance is the previous balance plus this row's debit minus its credit. From
            ' 300 with debit 0 and credit 50, the cell shows 250.
            LedgerReportDataGridView.CurrentRow.Cells(8).Value = Val(ComBalTxt.Text) + Val(LedgerReportDataGridView.CurrentRow.Cells(6).Value) - Val(LedgerReportDataGridView.CurrentRow.Cells(7).Value)

            ' ComBalTxt carries the balance to the next tick, so it must be updated after the cell
            ' above has used its old value.
            ComBalTxt.Text = Val(ComBalTxt.Text) + Val(LedgerReportDataGridView.CurrentRow.Cells(6).Value) - Val(LedgerReportDataGridView.CurrentRow.Cells(7).Value)

            nextingcount.Text = loadinglist.SelectedIndex + 1

            ' Compares the two counts as text. Processing stops after the row whose one-based
            ' position equals the list's item count.
            If nextingcount.Text = totalcount.Text Then
                Nexting.Enabled = False
            End If

        End If

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ' Filters to an exact name match. Doubling single quotes lets a name containing an
        ' apostrophe stay inside the quoted filter literal.
        LedgerNamesMasterBindingSource.Filter = "LedgerName = '" + TextBox1.Text.Replace("'", "''") + "'"
    End Sub

    Private Sub SplitContainer1_Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles SplitContainer1.Panel1.Paint

    End Sub

    Private Sub HeadReportFrm2_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Activated

    End Sub

    Private Sub tempcombo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tempcombo.SelectedIndexChanged

    End Sub

    Private Sub ViewReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub SplitContainer1_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles SplitContainer1.MouseClick

    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged

    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Panel2_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub

    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub LedgerReportDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles LedgerReportDataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' Column 1 of the clicked row holds the voucher type and column 2 its number. The type chooses
    ''' which form opens and the IN, OUT, NOIN or NOOUT flag it receives.
    ''' </summary>
    Private Sub LedgerReportDataGridView_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles LedgerReportDataGridView.DoubleClick
        Me.Cursor = Cursors.WaitCursor
        VcName.Text = LedgerReportDataGridView.CurrentRow.Cells(1).Value
        VCNo.Text = Convert.ToString(LedgerReportDataGridView.CurrentRow.Cells(2).Value)

        If VcName.Text = "Sales" Or VcName.Text = "Purchase Return" Or VcName.Text = "Stock Adjustment(Stock Out)" Or VcName.Text = "Delivery Note" Or VcName.Text = "JobCard" Then
            Me.Cursor = Cursors.WaitCursor
            ' MdiParent must be assigned before Show so the form opens inside Form1. VcnoSearch is
            ' set after Show, once the form is loaded.
            MainTransaction.MdiParent = Form1
            MainTransaction.Text = VcName.Text
            MainTransaction.INOUTText.Text = "OUT"
            MainTransaction.Show()
            MainTransaction.Panel8.Visible = True
            MainTransaction.VcnoSearch.Text = VCNo.Text
            Me.Cursor = Cursors.Default
        End If
        If VcName.Text = "Purchase" Or VcName.Text = "Sales Return" Or VcName.Text = "Opening Stock" Or VcName.Text = "Stock Adjustment(Stock In)" Or VcName.Text = "Receipt Note" Then

            Me.Cursor = Cursors.WaitCursor
            MainTransaction.MdiParent = Form1
            MainTransaction.Text = VcName.Text
            MainTransaction.INOUTText.Text = "IN"
            MainTransaction.Show()
            MainTransaction.Panel8.Visible = True
            MainTransaction.VcnoSearch.Text = VCNo.Text
            Me.Cursor = Cursors.Default
        End If
        ' This branch matches only an empty voucher name, such as the opening row added by Load.
        If VcName.Text = "" Or VcName.Text = "" Or VcName.Text = "" Or VcName.Text = "" Or VcName.Text = "" Then

            Me.Cursor = Cursors.WaitCursor
            MainTransaction.MdiParent = Form1
            MainTransaction.Text = VcName.Text
            MainTransaction.INOUTText.Text = "NOOUT"
            MainTransaction.Show()
            MainTransaction.Panel8.Visible = True
            MainTransaction.VcnoSearch.Text = VCNo.Text
            Me.Cursor = Cursors.Default
        End If
        If VcName.Text = "Sales Order" Or VcName.Text = "Quotation" Then
            Me.Cursor = Cursors.WaitCursor
            MainTransaction.MdiParent = Form1
            MainTransaction.Text = VcName.Text
            MainTransaction.INOUTText.Text = "NOOUT"
            MainTransaction.Show()
            MainTransaction.Panel8.Visible = True
            MainTransaction.VcnoSearch.Text = VCNo.Text
            Me.Cursor = Cursors.Default
        End If
        If VcName.Text = "Purchase Order" Then
            Me.Cursor = Cursors.WaitCursor
            MainTransaction.MdiParent = Form1
            MainTransaction.Text = VcName.Text
            MainTransaction.INOUTText.Text = "NOIN"
            MainTransaction.Show()
            MainTransaction.Panel8.Visible = True
            MainTransaction.VcnoSearch.Text = VCNo.Text
            Me.Cursor = Cursors.Default
        End If
        ' Receipt, Payment, Contra and Journal vouchers open in PaymentFrm2 instead of
        ' MainTransaction. PaymentFrm2 takes the type as its header text and the voucher number in
        ' VCNoTxt.
        If VcName.Text = "Receipt" Or VcName.Text = "Payment" Or VcName.Text = "Contra" Or VcName.Text = "Journal" Then
            PaymentFrm2.MdiParent = Form1
            PaymentFrm2.Show()
            PaymentFrm2.HedderLabel.Text = VcName.Text
            PaymentFrm2.VCNoTxt.Text = VCNo.Text
        End If
        ' Resets the cursor even when no branch matched.
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub HeadReportFrm2_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        ' Stops the timer so that no tick runs against the grids of a closed form.
        Nexting.Enabled = False
    End Sub

    Private Sub Button1_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ViewReport_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewReport.Click
        ' The button caption serves as the toggle state. Without CheckBox1 checked, only the
        ' caption changes and the tab stays on the grid.
        If ViewReport.Text = "Print Preview" Then
            If CheckBox1.Checked Then
                ' The report path is rebuilt from the chosen template name on each preview. An
                ' absent template file would make RefreshReport fail to render.
                ReportViewer1.LocalReport.ReportPath = My.Application.Info.DirectoryPath + "\Templates\Reports\Head\" + tempcombo.Text + ".rdlc"
                TabControl1.SelectedTab = TabPage2
                ReportViewer1.RefreshReport()
            End If
            ViewReport.Text = "Grid View"

        Else
            ViewReport.Text = "Print Preview"
            TabControl1.SelectedTab = TabPage1
        End If
    End Sub

    Private Sub loadinglist_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles loadinglist.SelectedIndexChanged

    End Sub
End Class
