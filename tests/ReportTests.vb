' The accounts and report jobs, on vouchers written once through the program's own table adapters (as the voucher
' screens save them): February 2021 a purchase of 2 RpWidget at 10 from RpSupplier (opening stock 20); March 2021 a
' purchase of 10 at 10 from RpSupplier, a sale of 4 at 15 + tax 3 to RpCustomer (profit 20), a receipt of 50 from
' RpCustomer into Cash, a payment of 30 from Cash for RpRent (an expense) and a sales return of 1 at 15 (profit 5).
Public Class ReportTests
    ''' <summary>
    ''' Vouchers are dated from this day. The February purchase at March.AddDays(-19) falls on 10
    ''' February 2021 and the rest on 1 to 5 March, so a period from March to March.AddDays(30)
    ''' holds every voucher except the February purchase.
    ''' </summary>
    Shared ReadOnly March As Date = New Date(2021, 3, 1)
    ''' <summary>
    ''' Two years before any voucher written here, for reports over a period that should hold
    ''' nothing.
    ''' </summary>
    Shared ReadOnly Empty As Date = New Date(2019, 3, 1)
    ''' <summary>
    ''' Filled once by Vouchers and then kept, so the shared company receives the vouchers only once
    ''' per test run, however many tests call Vouchers.
    ''' </summary>
    Shared data As DataSet

    ''' <summary>
    ''' Takes the values as column-name and value pairs, so their count must be even, and a Nothing
    ''' value is stored as DBNull. The new row is left in the Added state, which is what makes the
    ''' table adapters' Update insert it later.
    ''' </summary>
    Shared Sub Add(table As String, ParamArray values() As Object)
        Dim r = data.Tables(table).NewRow()
        For i = 0 To values.Length - 1 Step 2
            r(CStr(values(i))) = If(values(i + 1), DBNull.Value)
        Next
        data.Tables(table).Rows.Add(r)
    End Sub

    ''' <summary>
    ''' Writes one voucher as two mirrored LedgerMaster rows. The first has the debit head with the
    ''' amount in LedDebit and the credit head in LedCusTxt01; the second has the credit head with
    ''' the amount in LedCredit. A given type goes on the debit row alone.
    ''' </summary>
    Shared Sub Ledger(d As Date, vc As String, no As Integer, debitHead As String, creditHead As String, amount As Double, Optional type As String = Nothing)
        Add("LedgerMaster", "LedName", debitHead, "LedCusTxt01", creditHead, "LedDate", d, "LedVtype", vc, "LedVno", no, "LedDebit", amount, "LedCredit", 0, "LedTypeHD", type)
        Add("LedgerMaster", "LedName", creditHead, "LedCusTxt01", debitHead, "LedDate", d, "LedVtype", vc, "LedVno", no, "LedDebit", 0, "LedCredit", amount)
    End Sub

    ''' <summary>
    ''' Writes the item line in Main and the bill header in MainSingle. The amount is (qtyIn +
    ''' qtyOut) × rate, so the sale of 4 at 15 gives 60, or 63 with its tax of 3. MPrate stays 10,
    ''' the widget's cost, whatever rate is.
    ''' </summary>
    Shared Sub Bill(d As Date, vc As String, no As Integer, party As String, qtyIn As Double, qtyOut As Double, rate As Double, tax As Double, profit As Double)
        Dim amount = (qtyIn + qtyOut) * rate
        Add("Main", "MDate", d, "MVoucherMode", vc, "MPurInv", no, "MParty", party, "MItemCode", "RPI1", "MItemName", "RpWidget", "MQty", qtyIn + qtyOut, "MQtyIn", qtyIn, "MQtyOut", qtyOut, "MPrate", 10, "MAmt", amount, "MTax", tax, "MTotalAmt", amount + tax, "MProfit", profit)
        Add("MainSingle", "MSDate", d, "MSTime", d, "MSVoucherMode", vc, "MSPurInv", no, "MSParty", party, "MSTottal", amount, "MSTaxTotal", tax, "MSSTaxAmt", tax, "MSBillDiscount", 0, "MSNetAmt", amount + tax, "MSInvProfit", profit)
    End Sub

    Shared Sub Vouchers()
        ' Start comes first because it opens the company whose database the adapters write to, and
        ' it must run even when data is already filled.
        Start()
        If data IsNot Nothing Then Return
        data = New RetailPlus.RPDataDataSet()
        Add("LedgerNamesMaster", "LedgerName", "RpCustomer", "LedgerType", "CUSTOMER", "LedgerACGroup", "Current Assets")
        Add("LedgerNamesMaster", "LedgerName", "RpSupplier", "LedgerType", "SUPPLIER", "LedgerACGroup", "Current Liabilities")
        Add("LedgerNamesMaster", "LedgerName", "RpRent", "LedgerType", "EXPENSE", "LedgerACGroup", "Indirect Expenses")
        Add("ItemMaster", "ItemCode", "RPI1", "ItemName", "RpWidget", "ItemCategory", "RpCat", "ItemCostPrice", 10, "ItemSalePrice", 15, "ItemTaxPer", 0)
        ' Each bill gets its Main and MainSingle rows from Bill and its ledger pair from Ledger,
        ' all under the same voucher number.
        Bill(March.AddDays(-19), "Purchase", 899, "RpSupplier", 2, 0, 10, 0, 0)
        Ledger(March.AddDays(-19), "Purchase", 899, "Purchase", "RpSupplier", 20)
        Bill(March, "Purchase", 901, "RpSupplier", 10, 0, 10, 0, 0)
        Ledger(March, "Purchase", 901, "Purchase", "RpSupplier", 100)
        Bill(March.AddDays(1), "Sales", 902, "RpCustomer", 0, 4, 15, 3, 20)
        Ledger(March.AddDays(1), "Sales", 902, "RpCustomer", "Sales", 63)
        Ledger(March.AddDays(2), "Receipt", 903, "Cash", "RpCustomer", 50)
        ' Receipts and payments also get a PmrRcptMain row, which is the grid the day book lists
        ' them in.
        Add("PmrRcptMain", "PRDate", March.AddDays(2), "PRVcMode", "Receipt", "PRVcNo", 903, "PRSource", "Cash", "PRLedger", "RpCustomer", "PRAmount", 50)
        Ledger(March.AddDays(3), "Payment", 904, "RpRent", "Cash", 30, "EXPENSE")
        Add("PmrRcptMain", "PRDate", March.AddDays(3), "PRVcMode", "Payment", "PRVcNo", 904, "PRSource", "Cash", "PRLedger", "RpRent", "PRAmount", 30)
        Bill(March.AddDays(4), "Sales Return", 905, "RpCustomer", 1, 0, 15, 0, 5)
        Ledger(March.AddDays(4), "Sales Return", 905, "Sales Return", "RpCustomer", 15)
        ' The adapters write to the database named in the loading screen's DataLinkFilal text,
        ' which is the company opened by Start.
        Dim typed = CType(data, RetailPlus.RPDataDataSet), db = Forms.LoadingFrm.DataLinkFilal.Text
        ' Heads and items are updated before the vouchers that name them, and each Update inserts
        ' the Added rows of its own table.
        Dim a1 As New RetailPlus.RPDataDataSetTableAdapters.LedgerNamesMasterTableAdapter : a1.Connection.ConnectionString = db : a1.Update(typed)
        Dim a2 As New RetailPlus.RPDataDataSetTableAdapters.ItemMasterTableAdapter : a2.Connection.ConnectionString = db : a2.Update(typed)
        Dim a3 As New RetailPlus.RPDataDataSetTableAdapters.MainTableAdapter : a3.Connection.ConnectionString = db : a3.Update(typed)
        Dim a4 As New RetailPlus.RPDataDataSetTableAdapters.MainSingleTableAdapter : a4.Connection.ConnectionString = db : a4.Update(typed)
        Dim a5 As New RetailPlus.RPDataDataSetTableAdapters.LedgerMasterTableAdapter : a5.Connection.ConnectionString = db : a5.Update(typed)
        Dim a6 As New RetailPlus.RPDataDataSetTableAdapters.PmrRcptMainTableAdapter : a6.Connection.ConnectionString = db : a6.Update(typed)
    End Sub

    ' The cells of the grid's first row whose column holds the text (trimmed), as numbers where they are numbers.
    Shared Function Row(grid As DataGridView, column As Integer, text As String) As Object()
        ' First throws when no row's cell matches, which fails the test. A Nothing cell becomes ""
        ' through the concatenation.
        Dim r = grid.Rows.Cast(Of DataGridViewRow)().First(Function(x) Trim(x.Cells(column).Value & "") = text)
        ' Numeric cells become Decimal so they compare equal to the D literals in the asserts, and
        ' text cells are trimmed.
        Return r.Cells.Cast(Of DataGridViewCell)().Select(Function(c) If(IsNumeric(c.Value), CObj(CDec(c.Value)), Trim(c.Value & ""))).ToArray()
    End Function

    Shared Function Accounts(menu As ToolStripMenuItem, from As Date, till As Date) As DataGridView
        ' The menu item opens ACRptSelector for its report, and the two pickers then set the
        ' period.
        menu.PerformClick()
        Dim f = Forms.ACRptSelector
        f.DateTimePicker1.Value = from : f.DateTimePicker2.Value = till
        f.ViewReport.PerformClick()
        ' The report is built by timers and is complete only when every one of them has stopped,
        ' which is waited for up to 60 seconds.
        Assert.True(WaitFor(Function() Not (f.Sval.Enabled Or f.ClosingStkTimer.Enabled Or f.NEXT1.Enabled Or f.NEXT2.Enabled Or f.NEXT3.Enabled), 60))
        ' The trial balance, profit and loss and balance sheet all land in this same grid, so each
        ' test closes PNLfrm2 before the next report is opened.
        Return Forms.PNLfrm2.TBDataGridView
    End Function

    <Fact>
    Public Sub TrialBalanceTotalsDebitsAndCreditsOfThePeriodAlike()
        Vouchers()
        ' In the period the entries net per head to Purchase 100, Cash 20, RpRent 30 and Sales
        ' Return 15 on the debit side. On the credit side they net to RpSupplier 100, Sales 63 and
        ' RpCustomer 2 (63 − 50 − 15), so each side totals 165.
        Dim tb = Accounts(Forms.Form1.TrailBalanceToolStripMenuItem, March, March.AddDays(30))
        Assert.Equal({"Purchase", 100D, 0D}, Row(tb, 0, "Purchase").Take(3))
        Assert.Equal({"CUSTOMER", 0D, 2D}, Row(tb, 0, "CUSTOMER").Take(3))
        Assert.Equal({"Total", 165D, 165D}, Row(tb, 0, "Total").Take(3))
        Forms.PNLfrm2.Close()
        ' Over the empty period nothing is posted, yet a Total row still exists with 0 on both
        ' sides.
        tb = Accounts(Forms.Form1.TrailBalanceToolStripMenuItem, Empty, Empty.AddDays(30))
        Assert.Equal({"Total", 0D, 0D}, Row(tb, 0, "Total").Take(3))
        Forms.PNLfrm2.Close()
    End Sub

    <Fact>
    Public Sub ProfitAndLossTakesTheStockAtCostIntoTheGrossProfit()
        Vouchers()
        ' Closing stock is 9 widgets (2 + 10 − 4 + 1) at cost 10, which is 90, and opening stock
        ' is the February 2 at 10, which is 20. Gross profit is 63 − 15 + 90 − 20 − 100 = 18, and
        ' net profit is 18 less the rent of 30, which is −12.
        Dim pl = Accounts(Forms.Form1.ProfitAndLossAccountToolStripMenuItem, March, March.AddDays(30))
        Assert.Equal(90D, Row(pl, 0, "Closing Stock")(2))
        Assert.Equal(20D, Row(pl, 0, "Opening Stock")(1))
        Assert.Equal(18D, Row(pl, 0, "GROSS PROFIT")(3))
        Assert.Equal(-12D, Row(pl, 0, "NET PROFIT")(3))
        Forms.PNLfrm2.Close()
    End Sub

    <Fact>
    Public Sub BalanceSheetListsAssetsAndLiabilities()
        Vouchers()
        ' Only the period's entries count: cash is 50 − 30 = 20 on the debit side, and RpSupplier
        ' is owed the March purchase of 100 without the February 20.
        Dim bs = Accounts(Forms.Form1.BalanceSheetToolStripMenuItem, March, March.AddDays(30))
        Assert.Equal({"CASH", 20D, 0D}, Row(bs, 0, "CASH").Take(3))
        Assert.Equal({"SUPPLIER", 0D, 100D}, Row(bs, 0, "SUPPLIER").Take(3))
        Forms.PNLfrm2.Close()
    End Sub

    <Fact>
    Public Sub DayBookListsTheBillsAndTheReceiptsAndPaymentsOfThePeriod()
        Vouchers()
        Forms.Form1.DayBookToolStripMenuItem.PerformClick()
        Dim f = Forms.DayBookFrm
        f.DateTimePicker1.Value = March : f.DateTimePicker2.Value = March.AddDays(30)
        f.POSTabBtn.PerformClick()
        ' Bill 899 lies in February, so only 901, 902 and 905 are listed, in that order, from
        ' column 2 of the MainSingle grid.
        Assert.Equal({901D, 902D, 905D}, f.MainSingleDataGridView.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CDec(r.Cells(2).Value)))
        ' Column 5 holds the amounts of the receipt (50) and the payment (30).
        Assert.Equal({50D, 30D}, f.PmrRcptMainDataGridView.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CDec(r.Cells(5).Value)))
        ' Printed from the report's own Print button, the print dialog answered OK: a page lands in ~/PDF.
        Dim pdf = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        ' CreateDirectory also returns a folder that already exists, so this count is the number
        ' of pages printed before this test.
        Dim before = IO.Directory.CreateDirectory(pdf).GetFiles().Length
        Dim answer As New Timer With {.Interval = 50, .Enabled = True}
        ' The print dialog is modal and runs its own message loop, so this timer ticks while the
        ' click below is still running. It answers every open modal form with OK.
        AddHandler answer.Tick, Sub() Array.ForEach(Application.OpenForms.Cast(Of Form)().Where(Function(d) d.Modal).ToArray(), Sub(d) d.DialogResult = DialogResult.OK)
        ' The first item of the report viewer's tool strip is its Print button.
        f.ReportViewer1.Controls.OfType(Of ToolStrip)().First().Items(0).PerformClick()
        ' Disposed once the click returns, so no later modal form is answered.
        answer.Dispose()
        Assert.True(WaitFor(Function() IO.Directory.GetFiles(pdf).Length > before, 30))
        f.Close()
    End Sub

    <Fact>
    Public Sub HeadStatementRunsTheBalanceFromTheOpening()
        Vouchers()
        Forms.Form1.AccountHeadReportToolStripMenuItem.PerformClick()
        Dim f = Forms.HedRptSecletorFrm
        ' RpSupplier has the February credit of 20 before the period and the March credit of 100
        ' within it.
        f.ComboBox1.Text = "RpSupplier"
        f.NewFrom.Value = March : f.NewTo.Value = March.AddDays(30)
        f.ViewReport.PerformClick()
        Dim h = Forms.HeadReportFrm2
        Assert.True(WaitFor(Function() Not h.Nexting.Enabled))
        ' Column 8 runs the balance with credits negative: −20 on the opening row, then −120 after
        ' the purchase of 100.
        Assert.Equal({-20D, -120D}, h.LedgerReportDataGridView.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CDec(r.Cells(8).Value)))
        h.Close() : f.Close()
    End Sub

    <Fact>
    Public Sub BillWiseSettlementSettlesPartOfASaleAndIsDeletedAgain()
        Vouchers()
        Forms.Form1.AccountHeadReportToolStripMenuItem.PerformClick()
        Forms.HedRptSecletorFrm.ComboBox1.Text = "RpCustomer"
        Forms.HedRptSecletorFrm.RadioButton2.Checked = True
        ' Each call views the report afresh. After its timer ends, it shows the pending bills and
        ' makes the first one current, which fills the bill's own boxes such as LedVnoTextBox.
        Dim open = Function()
                       Forms.HedRptSecletorFrm.ViewReport.PerformClick()
                       Dim b = Forms.BillWiseRpt
                       WaitFor(Function() Not b.Timer1.Enabled)
                       b.PendingBtn.PerformClick()
                       b.LedgerMasterDataGridView.CurrentCell = b.LedgerMasterDataGridView.Rows(0).Cells(0)
                       Return b
                   End Function
        Dim bw = open()
        ' The only pending bill of RpCustomer is the sale 902.
        Assert.Equal("902", bw.LedVnoTextBox.Text)
        ' The receipt that settles it, as the voucher screens hand it over.
        bw.SetVcTxt.Text = "Receipt" : bw.SetVcNoTxt.Text = "903" : bw.RcptAmt.Text = "50"
        ' Settling 40 of the 63 sale against the receipt leaves 23, which is stored with the
        ' status in the sale's LedgerMaster row.
        bw.AmtTxt.Text = "40"
        bw.Button1.PerformClick()
        ' SQLite's || operator joins the status and the balance with a space.
        Assert.Equal("Partially Settled 23", Scalar("SELECT SettleStaus || ' ' || BalanceAmt FROM LedgerMaster WHERE LedName = 'RpCustomer' AND LedVno = 902"))
        Using boxes As New MessageBoxes
            ' A second settlement of 30 is more than the 23 left on the bill and more than the 10
            ' left of the receipt of 50, and it is answered with a single message box.
            bw.AmtTxt.Text = "30"
            bw.Button1.PerformClick()
            Assert.Equal({"Please verify the value"}, boxes.Texts)
        End Using
        bw.Close()
        ' The reopened report lists the settlement just made. Deleting it removes its BVSettlement
        ' row and clears the sale's status.
        bw = open()
        bw.BVSettlementDataGridView.CurrentCell = bw.BVSettlementDataGridView.Rows(0).Cells(1)
        bw.Button2.PerformClick()
        Assert.Equal(0L, Scalar("SELECT COUNT(*) FROM BVSettlement WHERE VcNo = 902"))
        Assert.Equal("", Scalar("SELECT SettleStaus FROM LedgerMaster WHERE LedName = 'RpCustomer' AND LedVno = 902"))
        bw.Close() : Forms.HedRptSecletorFrm.Close()
    End Sub

    <Fact>
    Public Sub AccountReviewOfCustomersGivesTheBalanceStatementAndBills()
        Vouchers()
        ' Button7 of the retail menu opens the account review, which fills itself by its two
        ' timers.
        Forms.MenueRetailFrm.Button7.PerformClick()
        Dim f = Forms.AccRptSmart
        Assert.True(WaitFor(Function() Not f.Timer1.Enabled And Not f.nextingtimer.Enabled))
        ' Typing part of a name filters the head list. RpCustomer's balance over all dates is −2
        ' (63 − 50 − 15).
        f.LrdSrchTxt.Text = "RpCust"
        Assert.Equal({"RpCustomer", "CUSTOMER", -2D}, Row(f.HeadAllRptDataGridView, 0, "RpCustomer"))
        f.DateTimePicker1.Value = March : f.DateTimePicker2.Value = March.AddDays(30)
        f.Button2.PerformClick()
        Assert.True(WaitFor(Function() Not f.Nexting.Enabled))
        ' The statement starts at 0 because nothing lies before March. It then runs to 63 after
        ' the sale, 13 after the receipt of 50 and −2 after the return of 15.
        Assert.Equal({0D, 63D, 13D, -2D}, f.LedgerReportDataGridView.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CDec(r.Cells(8).Value)))
        ' Button3 lists the head's bills, with the sale 902 first.
        f.Button3.PerformClick()
        Assert.Equal("902", f.DataGridView1.Rows(0).Cells(4).Value & "")
        f.Button5.PerformClick()
    End Sub

    ' A sale opened while the account review is open takes its number, empty when no statement row was opened: no
    ' voucher is shown and the program goes on; a number typed afterwards shows its voucher, an emptied box none again.
    <Fact>
    Public Sub AnEmptyVoucherNumberShowsNoVoucherAndATypedOneItsVoucher()
        Vouchers()
        Forms.MenueRetailFrm.Button7.PerformClick()
        Dim f = Forms.AccRptSmart
        Assert.True(WaitFor(Function() Not f.Timer1.Enabled And Not f.nextingtimer.Enabled))
        ' The sale screen opens while the review is open and no statement row has been opened, so
        ' its voucher number box starts empty.
        Forms.Form1.SalesPOSBillingToolStripMenuItem.PerformClick()
        Dim m = Forms.MainTransaction
        Assert.True(WaitFor(Function() m.Visible AndAlso Not m.RefreshTimer.Enabled))
        Assert.Equal("", m.VcNoMain.Text)
        Assert.Equal(0, m.MainBindingSource.Count)
        ' Setting the number filters the bound Main rows to that voucher: 902 has one item line,
        ' sold to RpCustomer.
        m.VcNoMain.Text = "902"
        Assert.Equal({1, "RpCustomer"}, {m.MainBindingSource.Count, m.PartyMain.Text})
        ' Emptying the box again leaves no bound row.
        m.VcNoMain.Text = ""
        Assert.Equal(0, m.MainBindingSource.Count)
        m.Dispose() : f.Close()
    End Sub

    <Fact>
    Public Sub NetProfitTakesReturnsExpensesAndIncomesFromTheSalesProfit()
        Vouchers()
        Forms.Form1.NetProfitAnalysisToolStripMenuItem.PerformClick()
        Dim f = Forms.NetProfitFrm
        f.DateTimePicker1.Value = March : f.DateTimePicker2.Value = March.AddDays(30)
        f.POSTabBtn.PerformClick()
        ' The sales profit of 20, the return's profit of 5 and the rent of 30 give 20 − 5 − 30 =
        ' −15.
        Assert.Equal({"20.00", "5.00", "30.00", "-15.00"}, {f.TotalSalesProfitTxt.Text, f.TotalDefStrnTXT.Text, f.TotalExpensesTxt.Text, f.NetProfitTXT.Text})
        f.Close()
    End Sub

    <Fact>
    Public Sub DashboardShowsCashBankCustomersSuppliersAndStock()
        Vouchers()
        Dim m = Forms.MenueRetailFrm
        ' Each box reads "Loading" until it is filled, and DashRefresh is enabled while they are
        ' being filled.
        Dim shown = Function() Not m.DashRefresh.Enabled AndAlso {m.Cash, m.bank, m.customer, m.supplier, m.StockValTxt}.All(Function(t) t.Text <> "Loading")
        Assert.True(WaitFor(shown, 30))
        ' Button9 refreshes the dashboard, and the filling is waited for a second time.
        m.Button9.PerformClick()
        Assert.True(WaitFor(shown, 30))
        ' The sums cover all dates and every head of the given type, and IFNULL gives 0 when the
        ' type has no entries or no heads. Checking against the database rather than fixed numbers
        ' lets the test hold whatever else the shared company contains.
        Dim balance = Function(type As String) CDec(Scalar("SELECT IFNULL(SUM(LedDebit - LedCredit), 0) FROM LedgerMaster WHERE LedName IN (SELECT LedgerName FROM LedgerNamesMaster WHERE LedgerType = '" & type & "')"))
        ' The dashboard shows each amount to the two decimal places set, rounded half away from zero.
        Dim shownAs = Function(amount As Decimal) Math.Round(amount, 2, MidpointRounding.AwayFromZero)
        Assert.Equal({shownAs(balance("CASH")), shownAs(balance("BANK")), shownAs(balance("CUSTOMER")), shownAs(balance("SUPPLIER"))}, {m.Cash, m.bank, m.customer, m.supplier}.Select(Function(t) CDec(t.Text)))
        ' Stock is each item's quantity in less quantity out over all dates, at cost plus its tax
        ' percent. For RpWidget that is 9 × 10 × (1 + 0) = 90, added to the value of any other
        ' item.
        Dim stock = CDec(Scalar("SELECT IFNULL(SUM((SELECT IFNULL(SUM(IFNULL(MQtyIn, 0) - IFNULL(MQtyOut, 0)), 0) FROM Main WHERE MItemCode = ItemCode) * ItemCostPrice * (1 + IFNULL(ItemTaxPer, 0) / 100)), 0) FROM ItemMaster"))
        Assert.Equal(shownAs(stock), CDec(m.StockValTxt.Text))
    End Sub

    <Fact>
    Public Sub SalesRegisterTotalsTheSalesOfThePeriod()
        Vouchers()
        Forms.Form1.SalesReportToolStripMenuItem1.PerformClick()
        Dim f = Forms.MainRepoartSelectorFrm
        f.DateTimePicker1.Value = March : f.DateTimePicker2.Value = March.AddDays(30)
        f.ViewReport.PerformClick()
        Dim r = Forms.MainRepoartFrm
        ' The register lists only the sale 902, not the return 905: 4 × 15 = 60, tax 3, net 63.
        Assert.Equal({"902", "60.00", "3.00", "63.00"}, {r.MainSingleDataGridView.Rows(0).Cells(1).Value & "", r.TotalTxt.Text, r.TaxTxt.Text, r.NetTxt.Text})
        r.Close() : f.Close()
    End Sub

    <Fact>
    Public Sub StockReportValuesTheStockMovedInThePeriodAtCost()
        Vouchers()
        Forms.Form1.StockReportToolStripMenuItem1.PerformClick()
        Dim f = Forms.StockRptSelectFrm
        ' This form takes its period from DateTimePicker3 and DateTimePicker2.
        f.DateTimePicker3.Value = March : f.DateTimePicker2.Value = March.AddDays(30)
        Using boxes As New MessageBoxes
            f.ViewReport.PerformClick()
            Dim s = Forms.StockRptFrm
            Assert.True(WaitFor(Function() Not s.Sval.Enabled, 60))
            ' Only the period's movement counts: 10 in, 4 out and 1 returned leave 7, valued at
            ' cost 10 as 70. Columns 3 and 7 hold the quantity and the value.
            Assert.Equal({7D, 70D}, Row(s.ItemMasterDataGridView, 0, "RPI1").Where(Function(c, i) i = 3 Or i = 7))
            ' The report ends with a single "Done" message box, which is captured here.
            Assert.Equal({"Done"}, boxes.Texts)
            s.Close()
        End Using
        f.Close()
    End Sub

    <Fact>
    Public Sub ItemHistoryListsTheItemsVouchers()
        Vouchers()
        Forms.Form1.ItemHistoryToolStripMenuItem.PerformClick()
        Dim f = Forms.AnalysisSelectFrm
        ' The item is chosen by its exact name in the combo.
        f.ComboBox1.SelectedIndex = f.ComboBox1.FindStringExact("RpWidget")
        f.DateTimePicker1.Value = March : f.DateTimePicker2.Value = March.AddDays(30)
        f.Button1.PerformClick()
        Dim s = Forms.StockHistoryFrm
        ' Column 3 holds the voucher mode of each line in the period, with the February purchase
        ' left out.
        Assert.Equal({"Purchase", "Sales", "Sales Return"}, s.MainDataGridView.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells(3).Value & ""))
        s.Close() : f.Close()
    End Sub

    <Fact>
    Public Sub SalesProfitAnalysisTotalsTheProfitOfTheSales()
        Vouchers()
        Forms.Form1.SalesProfitAnalysisToolStripMenuItem.PerformClick()
        Dim f = Forms.AnalysisSelectFrm
        ' The sales profit analysis takes its period from the second pair of pickers,
        ' DateTimePicker3 and DateTimePicker4.
        f.DateTimePicker3.Value = March : f.DateTimePicker4.Value = March.AddDays(30)
        f.Button2.PerformClick()
        ' This is the one sale's profit of 20; the return's profit of 5 is not taken off here.
        Assert.Equal("20.00", Forms.SalesProAnalFrm.TextBox1.Text)
        Forms.SalesProAnalFrm.Close() : f.Close()
    End Sub

    <Fact>
    Public Sub AccountsHeadReviewListsEveryHeadWithABalance()
        Vouchers()
        Forms.Form1.AccountsHeadReviewToolStripMenuItem.PerformClick()
        Dim f = Forms.AllHeadFrm
        Assert.True(WaitFor(Function() Not f.nextingtimer.Enabled, 30))
        ' These balances cover all dates: RpSupplier's −120 takes in the February 20, and RpRent's
        ' 30 is the payment debited to it.
        Assert.Equal({-2D, -120D, 30D}, {"RpCustomer", "RpSupplier", "RpRent"}.Select(Function(h) Row(f.HeadAllRptDataGridView, 0, h)(2)))
        f.Close()
    End Sub

    <Fact>
    Public Sub TaxSummarySetsTheTaxOnSalesAgainstTheTaxOnPurchases()
        Vouchers()
        Forms.Form1.TaxSummaryToolStripMenuItem.PerformClick()
        Dim f = Forms.TaxReport
        f.DateTimePicker1.Value = March : f.DateTimePicker2.Value = March.AddDays(30)
        f.ViewReport.PerformClick()
        ' Only the sale carries tax (3), and the purchases carry none, so the net is 3 − 0.
        Assert.Equal({"3.00", "0.00", "3.00"}, {f.OutTaxTxt.Text, f.InTaxTxt.Text, f.NetTaxTxt.Text})
        f.Close()
    End Sub

    <Fact>
    Public Sub ReportsOverAPeriodWithoutVouchersShowNothing()
        Vouchers()
        Forms.Form1.DayBookToolStripMenuItem.PerformClick()
        ' The day book, the sales register and the net profit are each run over the empty period
        ' of March 2019.
        Forms.DayBookFrm.DateTimePicker1.Value = Empty : Forms.DayBookFrm.DateTimePicker2.Value = Empty.AddDays(30)
        Forms.DayBookFrm.POSTabBtn.PerformClick()
        Assert.Equal({0, 0}, {Forms.DayBookFrm.MainSingleDataGridView.RowCount, Forms.DayBookFrm.PmrRcptMainDataGridView.RowCount})
        Forms.DayBookFrm.Close()
        Forms.Form1.SalesReportToolStripMenuItem1.PerformClick()
        Forms.MainRepoartSelectorFrm.DateTimePicker1.Value = Empty : Forms.MainRepoartSelectorFrm.DateTimePicker2.Value = Empty.AddDays(30)
        Forms.MainRepoartSelectorFrm.ViewReport.PerformClick()
        ' The row count is converted to text so it can be compared in the same array as the net
        ' total.
        Assert.Equal({"0", "0.00"}, {Forms.MainRepoartFrm.MainSingleDataGridView.RowCount.ToString(), Forms.MainRepoartFrm.NetTxt.Text})
        Forms.MainRepoartFrm.Close() : Forms.MainRepoartSelectorFrm.Close()
        Forms.Form1.NetProfitAnalysisToolStripMenuItem.PerformClick()
        Forms.NetProfitFrm.DateTimePicker1.Value = Empty : Forms.NetProfitFrm.DateTimePicker2.Value = Empty.AddDays(30)
        Forms.NetProfitFrm.POSTabBtn.PerformClick()
        Assert.Equal("0.00", Forms.NetProfitFrm.NetProfitTXT.Text)
        Forms.NetProfitFrm.Close()
    End Sub

    ' After SEARCH fills the account review again head by head, a row other than the current one is clicked.
    <Fact>
    Public Sub AccountReviewRowsAreClickedAfterASearch()
        Vouchers()
        Forms.MenueRetailFrm.Button7.PerformClick()
        Dim f = Forms.AccRptSmart, g = f.HeadAllRptDataGridView
        Assert.True(WaitFor(Function() Not f.Timer1.Enabled And Not f.nextingtimer.Enabled))
        ' With the search box empty and ALL chosen, the search refills the list head by head,
        ' after which the current row is no longer the first.
        f.LrdSrchTxt.Text = ""
        f.ComboBox1.Text = "ALL"
        f.SearchBtn.PerformClick()
        Assert.True(WaitFor(Function() Not f.nextingtimer.Enabled, 30))
        Assert.True(g.CurrentRow.Index > 0)
        g.CurrentCell = g.Rows(0).Cells(0)
        ' Clicking the first row moves the binding source to it, so the current row and the
        ' binding position agree after a refill.
        Assert.Equal(0, f.HeadAllRptBindingSource.Position)
        f.Close()
    End Sub

    ' With no bank account the dashboard shows 0 for the bank, as it does for an account without entries.
    <Fact>
    Public Sub DashboardShowsNoughtForTheBankWhenThereIsNoBankAccount()
        Vouchers()
        Dim m = Forms.MenueRetailFrm
        Dim shown = Function() Not m.DashRefresh.Enabled AndAlso {m.Cash, m.bank, m.customer, m.supplier, m.StockValTxt}.All(Function(t) t.Text <> "Loading")
        Assert.True(WaitFor(shown, 30))
        ' No head is left with the type BANK, so the bank figure has nothing to sum.
        Scalar("UPDATE LedgerNamesMaster SET LedgerType = 'RpNoBank' WHERE LedgerType = 'BANK'")
        Try
            m.Button9.PerformClick()
            Assert.True(WaitFor(shown, 30))
            Assert.Equal("0", m.bank.Text)
        Finally
            ' The type is put back in Finally because the company and its heads are shared with
            ' the other tests.
            Scalar("UPDATE LedgerNamesMaster SET LedgerType = 'BANK' WHERE LedgerType = 'RpNoBank'")
        End Try
    End Sub

    ' The statement's opening row has no voucher number: double-clicking it opens nothing.
    <Fact>
    Public Sub HeadStatementsOpeningRowOpensNoVoucher()
        Vouchers()
        Forms.Form1.AccountHeadReportToolStripMenuItem.PerformClick()
        Dim f = Forms.HedRptSecletorFrm
        f.ComboBox1.Text = "RpSupplier"
        f.NewFrom.Value = March : f.NewTo.Value = March.AddDays(30)
        f.ViewReport.PerformClick()
        Dim h = Forms.HeadReportFrm2, g = h.LedgerReportDataGridView
        Assert.True(WaitFor(Function() Not h.Nexting.Enabled))
        ' The first row of the statement is the Opening row, which has no voucher number.
        g.CurrentCell = g.Rows(0).Cells(1)
        Assert.Equal("Opening", g.CurrentRow.Cells(1).Value & "")
        ' DataGridView has no public way to raise DoubleClick, so the protected OnDoubleClick is
        ' called through reflection.
        GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(g, {EventArgs.Empty})
        ' No voucher number is taken from the row, so no voucher is opened.
        Assert.Equal("", h.VCNo.Text)
        h.Close() : f.Close()
    End Sub

    ' A head whose name has an apostrophe is reviewed like any other.
    <Fact>
    Public Sub AccountReviewTakesAHeadWithAnApostrophe()
        Vouchers()
        ' The doubled apostrophe escapes the quote inside the SQL literal. The journal entry
        ' credits the head with 40, so its balance is −40.
        Scalar("INSERT INTO LedgerNamesMaster (LedgerName, LedgerType, LedgerACGroup) VALUES ('RpOwner''s Capital', 'Capital Account', 'Capital Accounts')")
        Scalar("INSERT INTO LedgerMaster (LedName, LedDate, LedVtype, LedVno, LedDebit, LedCredit) VALUES ('RpOwner''s Capital', '2021-03-01 00:00:00', 'Journal', 906, 0, 40)")
        Try
            Forms.MenueRetailFrm.Button7.PerformClick()
            Dim f = Forms.AccRptSmart
            Assert.True(WaitFor(Function() Not f.Timer1.Enabled And Not f.nextingtimer.Enabled, 30))
            f.ComboBox1.Text = "ALL"
            f.SearchBtn.PerformClick()
            Assert.True(WaitFor(Function() Not f.nextingtimer.Enabled, 30))
            Assert.Equal({"RpOwner's Capital", "Capital Account", -40D}, Row(f.HeadAllRptDataGridView, 0, "RpOwner's Capital"))
            f.Close()
        Finally
            ' These rows are removed again in Finally, so the shared company's figures, such as
            ' the trial balance's 165, stay as the other tests expect.
            Scalar("DELETE FROM LedgerMaster WHERE LedName = 'RpOwner''s Capital'")
            Scalar("DELETE FROM LedgerNamesMaster WHERE LedgerName = 'RpOwner''s Capital'")
        End Try
    End Sub

    ' The re-order level report keeps the available quantity of an item above its minimum quantity (none set here).
    <Fact>
    Public Sub ReOrderLevelReportKeepsTheStockOfAnItemAboveItsMinimum()
        Vouchers()
        Forms.Form1.StockReportToolStripMenuItem1.PerformClick()
        Dim f = Forms.StockRptSelectFrm
        f.DateTimePicker3.Value = March : f.DateTimePicker2.Value = March.AddDays(30)
        ' This uses the same stock report selector, switched to its re-order level mode.
        f.RptMode.Text = "Re Order Level"
        Using boxes As New MessageBoxes
            f.ViewReport.PerformClick()
            Dim s = Forms.StockRptFrm
            Assert.True(WaitFor(Function() Not s.Sval.Enabled, 60))
            ' After the report runs, the widget's ItemAvailableQty holds 7, the period's 10 − 4 +
            ' 1, without the February 2.
            Assert.Equal(7D, CDec(Scalar("SELECT ItemAvailableQty FROM ItemMaster WHERE ItemCode = 'RPI1'")))
            s.Close()
        End Using
        f.Close()
    End Sub
End Class
