' Builds a net-profit report for a date range and lets the user open a listed receipt, payment or
' contra voucher from it. The Calculate button sets row filters on the sales, sales-return,
' expense, income and employee binding sources, then totals numeric columns of the matching grids
' with Sum. Activating the form checks the current user's permission on the main form, and a
' denial starts a timer that closes this form after a few ticks. Double-clicking a ledger row
' passes its voucher name and number to PaymentFrm2.
Imports System.Data.Sql
Imports System.Data.SqlClient

Partial Public Class NetProfitFrm
    Inherits System.Windows.Forms.Form

    Private Sub SplitContainer1_Panel1_Paint(sender As Object, e As PaintEventArgs)

    End Sub

    Private Sub ViewPerTimer_Tick(sender As Object, e As EventArgs) Handles ViewPerTimer.Tick
        ' Counts ticks in a label's text; Val treats an empty label as 0, so the form closes on
        ' the fifth tick after the timer starts.
        ViewPermissionclose.Text = Val(ViewPermissionclose.Text) + 1
        If (ViewPermissionclose.Text = 5) Then
            Me.Close()
        End If
    End Sub

    Private Sub TabPage1_Click(sender As Object, e As EventArgs) Handles TabPage1.Click

    End Sub

    Private Sub NetProfitFrm_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Doubling single quotes keeps a name containing an apostrophe from breaking the filter
        ' expression; PerViewTextBox is read straight after the filter changes.
        My.Forms.Form1.UserPermissionsBindingSource.Filter = "UserName = '" + My.Forms.Form1.UserLabel.Text.Replace("'", "''") + "'and PerVoucher ='" + HeddNameLabel.Text.Replace("'", "''") + "'"
        If (My.Forms.Form1.PerViewTextBox.Text = "Block") Then
            MsgBox("User Permission Denied")
            ViewPerTimer.Enabled = True
        End If
    End Sub

    Private Sub MainDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles MainDataGridView.CellContentClick

    End Sub

    Private Sub MainDataGridView_DoubleClick(sender As Object, e As EventArgs) Handles MainDataGridView.DoubleClick

    End Sub

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub DataGridView1_DoubleClick(sender As Object, e As EventArgs) Handles DataGridView1.DoubleClick

    End Sub

    Private Sub LedgerMasterDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles LedgerMasterDataGridView.CellContentClick

    End Sub

    Private Sub LedgerMasterDataGridView_DoubleClick(sender As Object, e As EventArgs) Handles LedgerMasterDataGridView.DoubleClick

        ' Double-clicking an empty grid gives no current row, so nothing is opened.
        If LedgerMasterDataGridView.CurrentRow Is Nothing Then Return
        Me.Cursor = Cursors.WaitCursor
        VcName.Text = CStr(LedgerMasterDataGridView.CurrentRow.Cells(2).Value)
        VCNo.Text = CStr(LedgerMasterDataGridView.CurrentRow.Cells(1).Value)
        ' Column 2 holds the voucher name and column 1 its number; only these three voucher types
        ' open PaymentFrm2, and any other type just sets the two labels.
        If VcName.Text = "Receipt" Or VcName.Text = "Payment" Or VcName.Text = "Contra" Then
            My.Forms.PaymentFrm2.MdiParent = My.Forms.Form1
            My.Forms.PaymentFrm2.Show()
            ' Header and number are set after Show, on the form instance that Show has just
            ' displayed.
            My.Forms.PaymentFrm2.HedderLabel.Text = VcName.Text
            My.Forms.PaymentFrm2.VCNoTxt.Text = VCNo.Text
        End If
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub DataGridView2_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView2.CellContentClick

    End Sub

    Private Sub DataGridView2_DoubleClick(sender As Object, e As EventArgs) Handles DataGridView2.DoubleClick
        If DataGridView2.CurrentRow Is Nothing Then Return
        Me.Cursor = Cursors.WaitCursor
        VcName.Text = CStr(DataGridView2.CurrentRow.Cells(2).Value)
        VCNo.Text = CStr(DataGridView2.CurrentRow.Cells(1).Value)
        If VcName.Text = "Receipt" Or VcName.Text = "Payment" Or VcName.Text = "Contra" Then
            My.Forms.PaymentFrm2.MdiParent = My.Forms.Form1
            My.Forms.PaymentFrm2.Show()
            My.Forms.PaymentFrm2.HedderLabel.Text = VcName.Text
            My.Forms.PaymentFrm2.VCNoTxt.Text = VCNo.Text
        End If
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub DataGridView3_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView3.CellContentClick

        ' Opens on a single click of cell content, unlike the two ledger grids above, which use
        ' double-click.
        Me.Cursor = Cursors.WaitCursor
        VcName.Text = CStr(DataGridView3.CurrentRow.Cells(2).Value)
        VCNo.Text = CStr(DataGridView3.CurrentRow.Cells(1).Value)
        If VcName.Text = "Receipt" Or VcName.Text = "Payment" Or VcName.Text = "Contra" Then
            My.Forms.PaymentFrm2.MdiParent = My.Forms.Form1
            My.Forms.PaymentFrm2.Show()
            My.Forms.PaymentFrm2.HedderLabel.Text = VcName.Text
            My.Forms.PaymentFrm2.VCNoTxt.Text = VCNo.Text
        End If
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub NetProfitFrm_Closed(sender As Object, e As EventArgs) Handles MyBase.Closed
        ' Stops the close countdown so a closed form gets no further ticks.
        ViewPerTimer.Enabled = False
    End Sub

    Private Sub MainBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles MainBindingNavigatorSaveItem.Click
        ' Validate commits the cell being edited, EndEdit pushes it into the binding source, and
        ' only then does UpdateAll write the dataset's changes.
        Me.Validate()
        Me.MainBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.RPDataDataSet)
    End Sub

    ''' <summary>
    ''' Net profit for DateTimePicker1 to DateTimePicker2: the sales' profit, less the profit that sales returns
    ''' give back, plus the incomes, less the expenses and the employees (the head type each ledger entry carries).
    ''' </summary>
    Private Sub POSTabBtn_Click(sender As Object, e As EventArgs) Handles POSTabBtn.Click
        ' The picker texts are put into the filter as text, so both ends of the range are
        ' inclusive.
        Dim m As String = "and MDate >= '" & DateTimePicker1.Text & "'and MDate <='" & DateTimePicker2.Text & "'"
        Dim l As String = "'and LedDate >= '" & DateTimePicker1.Text & "'and LedDate <='" & DateTimePicker2.Text & "'"
        MainBindingSource.Filter = "MVoucherMode IN ('Sales','Cash Memo','POS','Services')" & m
        MainBindingSource1.Filter = "MVoucherMode = 'Sales Return'" & m
        ' The literal leaves its quote open; l begins with the closing quote, giving "LedTypeHD =
        ' 'EXPENSE'and LedDate >= ...".
        LedgerMasterBindingSource.Filter = "LedTypeHD = 'EXPENSE" & l
        LedgerMasterBindingSource1.Filter = "LedTypeHD = 'INCOME" & l
        LedgerMasterBindingSource2.Filter = "LedTypeHD = 'EMPLOYEE" & l
        ' A setting of 2 gives "N2", so 1234.5 is shown with grouping and two decimals, as in
        ' 1,234.50.
        Dim n As String = "N" & Form1.DecimalPlTextBox.Text
        ' The totals rely on each grid already showing only the rows kept by the filters above.
        SalesProfitTxt.Text = Format(Sum(MainDataGridView, 9), n)
        SalesRtnTotal.Text = Format(Sum(DataGridView1, 9), n)
        ExpDrTxt.Text = Format(Sum(LedgerMasterDataGridView, 5), n)
        ExpCrTxt.Text = Format(Sum(LedgerMasterDataGridView, 6), n)
        ' Expenses and employees are debit minus credit, while incomes are credit minus debit.
        ExpTotalTxt.Text = Format(Sum(LedgerMasterDataGridView, 5) - Sum(LedgerMasterDataGridView, 6), n)
        IncDrTxt.Text = Format(Sum(DataGridView2, 5), n)
        IncCrTxt.Text = Format(Sum(DataGridView2, 6), n)
        IncTotalTxt.Text = Format(Sum(DataGridView2, 6) - Sum(DataGridView2, 5), n)
        StfDrTxt.Text = Format(Sum(DataGridView3, 5), n)
        StfCrTxt.Text = Format(Sum(DataGridView3, 6), n)
        StfTotalTxt.Text = Format(Sum(DataGridView3, 5) - Sum(DataGridView3, 6), n)
        TotalSalesProfitTxt.Text = SalesProfitTxt.Text
        TotalDefStrnTXT.Text = SalesRtnTotal.Text
        TotalExpensesTxt.Text = ExpTotalTxt.Text
        TotalIncomsTxt.Text = IncTotalTxt.Text
        TotalEmployeeTxt.Text = StfTotalTxt.Text
        ' Computed again from the raw sums, not from the rounded boxes; e.g. profit 1000, income
        ' Cr 50 Dr 10, return 100, expense Dr 300 Cr 20, employee Dr 200 gives 1000 + 40 - 100 -
        ' 280 - 200 = 460.
        NetProfitTXT.Text = Format(Sum(MainDataGridView, 9) + Sum(DataGridView2, 6) - Sum(DataGridView2, 5) - Sum(DataGridView1, 9) - Sum(LedgerMasterDataGridView, 5) + Sum(LedgerMasterDataGridView, 6) - Sum(DataGridView3, 5) + Sum(DataGridView3, 6), n)
        TabControl1.Visible = True
    End Sub

    ''' <summary>
    ''' The function name acts as the accumulator, which starts at 0, so a grid with no rows returns
    ''' 0.
    ''' </summary>
    Private Function Sum(ByVal grid As DataGridView, ByVal column As Integer) As Double
        For i As Integer = 0 To grid.RowCount - 1
            ' Appending "" turns a Nothing cell into an empty string, which Val reads as 0; Val
            ' also stops at the first character that is not part of a number.
            Sum += Val(grid.Rows(i).Cells(column).Value & "")
        Next
    End Function
End Class
