Imports System.IO
Imports System.Reflection

' Item vouchers (MainTransaction, its payment window MOP2Frm, the printed invoice), from Form1's menus and the dashboard.
Public Class VoucherTests
    Implements IDisposable
    Private Shared prepared As Boolean
    Private Const Supplier As String = "VchT Supplier", Customer As String = "VchT Customer"

    ' Two items (cost 10 and 20, sale 15 and 30) and a supplier and a customer, through the program's own TableAdapters.
    Private Shared Sub Prepare()
        Start()
        If prepared Then Return
        prepared = True
        Dim ds As New RetailPlus.RPDataDataSet(), items As New RetailPlus.RPDataDataSetTableAdapters.ItemMasterTableAdapter(), heads As New RetailPlus.RPDataDataSetTableAdapters.LedgerNamesMasterTableAdapter()
        items.Connection.ConnectionString = Forms.LoadingFrm.DataLinkFilal.Text
        heads.Connection.ConnectionString = Forms.LoadingFrm.DataLinkFilal.Text
        For Each item In {"VT1|VchT Item One|10|15", "VT2|VchT Item Two|20|30"}
            Dim p = item.Split("|"c), r = ds.Tables("ItemMaster").NewRow()
            r("ItemCode") = p(0) : r("ItemName") = p(1) : r("ItemUnit") = "Nos" : r("ItemCostPrice") = p(2) : r("ItemSalePrice") = p(3)
            r("ItemTaxPer") = 0 : r("ItemPurchaseTaxPer") = 0 : r("ItemMode") = "Stock"
            ds.Tables("ItemMaster").Rows.Add(r)
        Next
        For Each head In {Supplier & "|SUPPLIER", Customer & "|CUSTOMER"}
            Dim p = head.Split("|"c)
            ds.Tables("LedgerNamesMaster").Rows.Add(Nothing, p(0), p(0), "", p(1), "", 0, "", "", "", "Normal")
        Next
        items.Update(ds)
        heads.Update(ds)
    End Sub

    Private Shared Function Stock(code As String) As Decimal
        Return CDec(Scalar("SELECT ifnull(sum(ifnull(MQtyIn, 0) - ifnull(MQtyOut, 0)), 0) FROM Main WHERE MItemCode = '" & code & "'"))
    End Function

    Private Shared Function Balance(head As String) As Decimal
        Return CDec(Scalar("SELECT ifnull(sum(LedDebit - LedCredit), 0) FROM LedgerMaster WHERE LedName = '" & head & "'"))
    End Function

    Private Shared Function Pdfs() As Integer
        Return Directory.CreateDirectory(Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")).GetFiles().Length
    End Function

    ' The printed text of the PDFs written since a time (read with pdftotext, which CUPS brings), lines and spaces as
    ' single spaces.
    Private Shared Function Printed(since As Date) As String
        Dim text = ""
        For Each pdf In New DirectoryInfo(Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")).GetFiles().Where(Function(f) f.LastWriteTimeUtc >= since.AddSeconds(-1))
            Dim read = ""
            WaitFor(Function()
                        Using p = Process.Start(New ProcessStartInfo("pdftotext", """" & pdf.FullName & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True})
                            read = p.StandardOutput.ReadToEnd()
                            p.WaitForExit()
                            Return p.ExitCode = 0 AndAlso read <> ""
                        End Using
                    End Function)
            text &= read
        Next
        Return System.Text.RegularExpressions.Regex.Replace(text, "\s+", " ")
    End Function

    ' After each test its windows go, so that every test (of any class) starts from the main window alone.
    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f In {Forms.PurchasePrintFrm, Forms.MOP2Frm, Forms.TouchForm, Forms.MainTransaction}
            f.Dispose()
        Next
    End Sub

    ' Opens a voucher window (the previous voucher's windows are closed first) and waits for its rebuild and number.
    Private Shared Function Open(click As Action) As RetailPlus.MainTransaction
        Forms.PurchasePrintFrm.Dispose()
        Forms.MOP2Frm.Dispose()
        Forms.MainTransaction.Dispose()
        click()
        Dim m = Forms.MainTransaction
        Assert.True(WaitFor(Function() m.Visible AndAlso Not m.RefreshTimer.Enabled AndAlso m.VcNoMain.Text <> ""), "voucher not loaded")
        Return m
    End Function

    ' The party, chosen as a user does: the link opens the heads of the voucher's side, searched by name, then OK.
    Private Shared Sub Party(m As RetailPlus.MainTransaction, name As String)
        ClickLink(m.LinkLabel1)
        Assert.True(WaitFor(Function() Forms.LedgerFrm.Visible))
        Forms.LedgerFrm.ItemSearchModeComboBox.Text = "Search By Name"
        Forms.LedgerFrm.SearchText2.Text = name
        Forms.LedgerFrm.OKbtn.PerformClick()
        Assert.Equal(name, m.PartyMain.Text)
    End Sub

    ' A line: the item searched by name and added with Enter, then its quantity and (when given) its cost typed in.
    Private Shared Sub AddLine(m As RetailPlus.MainTransaction, name As String, qty As Integer, Optional cost As Integer = 0)
        m.SearchText2.Text = name
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(m, {New KeyEventArgs(Keys.Enter)})
        Type(m, 3, qty)
        If cost <> 0 Then Type(m, 5, cost)
    End Sub

    Private Shared Sub Type(m As RetailPlus.MainTransaction, column As Integer, value As Integer)
        m.MainDataGridView.CurrentCell = m.MainDataGridView.CurrentRow.Cells(column)
        m.MainDataGridView.BeginEdit(True)
        m.MainDataGridView.EditingControl.Text = value.ToString()
        m.MainDataGridView.EndEdit()
        Pump()
    End Sub

    ' Saves through the payment window in the given mode (its menu button and its save button).
    Private Shared Sub Pay(m As RetailPlus.MainTransaction, mode As Func(Of RetailPlus.MOP2Frm, Button), save As Func(Of RetailPlus.MOP2Frm, Button))
        m.SaveButn.PerformClick()
        Assert.True(WaitFor(Function() Forms.MOP2Frm.Visible), "no payment window")
        mode(Forms.MOP2Frm).PerformClick()
        save(Forms.MOP2Frm).PerformClick()
        Assert.True(WaitFor(Function() Forms.PurchasePrintFrm.Visible), "print window not opened")
    End Sub

    ' Prints the invoice on the default printer (PDF), accepting the print dialog; printing closes the print window.
    Private Shared Sub PrintInvoice()
        Dim before = Pdfs()
        Using accept As New Timer With {.Interval = 100, .Enabled = True}
            AddHandler accept.Tick, Sub() Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal AndAlso f.AcceptButton IsNot Nothing).ToList().ForEach(Sub(f) f.AcceptButton.PerformClick())
            Forms.PurchasePrintFrm.ViewReport.PerformClick()
        End Using
        Assert.True(WaitFor(Function() Pdfs() > before, 30), "no PDF printed")
        Assert.False(Forms.PurchasePrintFrm.Visible)
    End Sub

    <Fact>
    Public Sub PurchaseOfTwoItemsThenSaleOfOnePostStockBalancesAndNumbers()
        Prepare()
        Dim stock1 = Stock("VT1"), stock2 = Stock("VT2"), supplier0 = Balance(Supplier), customer0 = Balance(Customer)
        Using boxes As New MessageBoxes
            Dim m = Open(Sub() Forms.Form1.PurchaseToolStripMenuItem1.PerformClick())
            Dim no = CInt(m.VcNoMain.Text)
            Party(m, Supplier)
            AddLine(m, "VchT Item One", 5, 10)
            AddLine(m, "VchT Item Two", 3, 20)
            Assert.Equal(110, Val(m.BillAmountNet.Text))
            Pay(m, Function(p) p.MOPCreditMenueBtn, Function(p) p.CreditSaveBtn2)
            Assert.Equal(2, Forms.PurchasePrintFrm.MainBindingSource.Count)
            PrintInvoice()
            Assert.Equal({stock1 + 5, stock2 + 3}, {Stock("VT1"), Stock("VT2")})
            Assert.Equal(supplier0 - 110, Balance(Supplier))
            Assert.Equal("CREDIT", Scalar("SELECT MSMOP FROM MainSingle WHERE MSVoucherMode = 'Purchase' AND MSPurInv = " & no))
            Assert.Equal(no.ToString(), Scalar("SELECT LastInvNo FROM MainLastINV WHERE LastInvVoucherMode = 'Purchase'"))
            ' Closing the print window brings the voucher window back for the next number.
            Assert.True(WaitFor(Function() m.Text = "Purchase" AndAlso m.VcNoMain.Text = (no + 1).ToString()))

            m = Open(Sub()
                         Forms.MenueRetailFrm.DeleteBtn.PerformClick()
                         Forms.MenueRetailFrm.SalesBtn.PerformClick()
                     End Sub)
            Dim sale = CInt(m.VcNoMain.Text)
            ' The item's previous deals (the purchase line) from the search.
            m.SearchText2.Text = "VchT Item One"
            m.PrvDeal.PerformClick()
            Assert.True(Forms.PrevDealFrm.MainBindingSource.Count >= 1)
            Forms.PrevDealFrm.Button4.PerformClick()
            Party(m, Customer)
            AddLine(m, "VchT Item One", 2)
            Pay(m, Function(p) p.MOPCreditMenueBtn, Function(p) p.CreditSaveBtn2)
            PrintInvoice()
            Assert.Equal(stock1 + 3, Stock("VT1"))
            Assert.Equal(customer0 + 30, Balance(Customer))
            Assert.Equal(10, CDec(Scalar("SELECT MSInvProfit FROM MainSingle WHERE MSVoucherMode = 'Sales' AND MSPurInv = " & sale)))
            Assert.Equal(sale.ToString(), Scalar("SELECT LastInvNo FROM MainLastINV WHERE LastInvVoucherMode = 'Sales'"))

            ' The purchase, reopened by its number.
            m = Open(Sub() Forms.Form1.PurchaseToolStripMenuItem1.PerformClick())
            m.Button18.PerformClick()
            m.VcnoSearch.Text = no.ToString()
            m.OkSearchBtn.PerformClick()
            Assert.Equal(2, m.MainDataGridView.RowCount)
            Assert.Equal(Supplier, m.PartyMain.Text)
            Assert.Equal(110, Val(m.BillAmountNet.Text))
            ' And found by its party in the advanced search, opened from there with a double click.
            m.Button1.PerformClick()
            m.Button19.PerformClick()
            Forms.SearchFrm.TextBox2.Text = Supplier
            GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Forms.SearchFrm.MainDataGridView, {EventArgs.Empty})
            m = Forms.MainTransaction
            Assert.True(WaitFor(Function() m.Visible AndAlso m.VcNoMain.Text = no.ToString() AndAlso m.MainDataGridView.RowCount = 2))
            Forms.SearchFrm.Close()
            Assert.Empty(boxes.Texts)
        End Using
    End Sub

    ' Item settings of the open voucher's type from its item panel (this closes the voucher), one setting changed and saved.
    Private Shared Sub Setting(m As RetailPlus.MainTransaction, change As Action(Of RetailPlus.TableSettingsForm))
        m.Button6.PerformClick()
        m.Button13.PerformClick()
        Assert.True(WaitFor(Function() Forms.TableSettingsForm.Visible))
        change(Forms.TableSettingsForm)
        Forms.TableSettingsForm.MOPMixButton.PerformClick()
        Pump()
    End Sub

    ' A sale with no lines, and with the item setting "Reject" a sale of more than the stock: neither is saved. The stock
    ' check counts the lines the table holds, so the line above stock is not the last one (the one still being added).
    <Fact>
    Public Sub SaleWithNoLinesOrAboveStockIsRefused()
        Prepare()
        Using boxes As New MessageBoxes
            Dim m = Open(Sub() Forms.Form1.SalesPOSBillingToolStripMenuItem.PerformClick())
            Dim sales = Scalar("SELECT count(*) FROM MainSingle WHERE MSVoucherMode = 'Sales'")
            m.SaveButn.PerformClick()
            Assert.Equal({"Table Is Empty"}, boxes.Texts)
            Setting(m, Sub(s) s.NegetiveQtyProcessComboBox.SelectedItem = "Reject")
            m = Open(Sub() Forms.Form1.SalesPOSBillingToolStripMenuItem.PerformClick())
            AddLine(m, "VchT Item Two", CInt(Math.Max(Stock("VT2"), 0)) + 1)
            AddLine(m, "VchT Item One", 1)
            m.SaveButn.PerformClick()
            Assert.True(WaitFor(Function() boxes.Texts.Count = 3))
            Assert.Equal("VchT Item Two  - Please Verify. Dont Have Enough Qty.", boxes.Texts(2))
            Pump(500)
            Assert.False(Forms.MOP2Frm.Visible)
            Assert.Equal(sales, Scalar("SELECT count(*) FROM MainSingle WHERE MSVoucherMode = 'Sales'"))
            Setting(m, Sub(s) s.NegetiveQtyProcessComboBox.SelectedItem = "Allow")
        End Using
    End Sub

    ' With the voucher setting "Zero Value Item Entry" at "Reject", a price of 0 typed into the first line and Enter,
    ' which moves on to the next line: that line is taken off, the other stays.
    <Fact>
    Public Sub ZeroPricedLineIsRejectedOnEnter()
        Prepare()
        Using boxes As New MessageBoxes
            Dim m = Open(Menu("SalesPOSBillingToolStripMenuItem"))
            Setting(m, Sub(s) s.ZeroValueItemEntryComboBox.SelectedItem = "Reject")
            Try
                m = Open(Menu("SalesPOSBillingToolStripMenuItem"))
                AddLine(m, "VchT Item One", 1)
                AddLine(m, "VchT Item Two", 2)
                m.MainDataGridView.CurrentCell = m.MainDataGridView.Rows(0).Cells(6)
                m.MainDataGridView.BeginEdit(True)
                m.MainDataGridView.EditingControl.Text = "0"
                GetType(Control).GetMethod("ProcessDialogKey", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(m.MainDataGridView.EditingControl, {Keys.Enter})
                Pump()
                Assert.Equal("Zero Value Entry Not Accepetd", boxes.Texts.Last())
                Assert.Equal("VchT Item Two", m.MainDataGridView.Rows.Cast(Of DataGridViewRow)().Single().Cells(2).Value)
                ' The line left takes a price and Tab moves on from it.
                m.MainDataGridView.BeginEdit(True)
                m.MainDataGridView.EditingControl.Text = "5"
                GetType(Control).GetMethod("ProcessDialogKey", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(m.MainDataGridView.EditingControl, {Keys.Tab})
                Pump()
                Assert.Equal(New Point(7, 0), m.MainDataGridView.CurrentCellAddress)
            Finally
                Setting(m, Sub(s) s.ZeroValueItemEntryComboBox.SelectedItem = "Warn")
            End Try
        End Using
    End Sub

    Private Shared Function Menu(name As String) As Action
        Return Sub() CType(GetType(RetailPlus.Form1).GetProperty(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Forms.Form1), ToolStripMenuItem).PerformClick()
    End Function

    Private Shared Function Moved(kind As String, no As String) As String
        Return CStr(Scalar("SELECT CAST(ifnull(sum(MQtyIn), 0) AS INTEGER) || '/' || CAST(ifnull(sum(MQtyOut), 0) AS INTEGER) FROM Main WHERE MVoucherMode = '" & kind & "' AND MPurInv = " & no))
    End Function

    ' The vouchers saved without payment, from their menu items: a line of one item, its stock in/out, header and number.
    <Theory>
    <InlineData("OpeningStockToolStripMenuItem1", "Opening Stock", "1/0")>
    <InlineData("StockAdjustmentINToolStripMenuItem", "Stock Adjustment(Stock In)", "1/0")>
    <InlineData("StockAdjustmentOUTToolStripMenuItem", "Stock Adjustment(Stock Out)", "0/1")>
    <InlineData("ReceiptNoteToolStripMenuItem", "Receipt Note", "1/0")>
    <InlineData("DeliveryNoteToolStripMenuItem1", "Delivery Note", "0/1")>
    <InlineData("JobCardToolStripMenuItem", "JobCard", "0/1")>
    <InlineData("PurchaseOrderToolStripMenuItem1", "Purchase Order", "0/0")>
    <InlineData("SalesOrderToolStripMenuItem1", "Sales Order", "0/0")>
    <InlineData("QuotationToolStripMenuItem1", "Quotation", "0/0")>
    Public Sub VoucherWithoutPaymentSavesItsLineAndNumber(item As String, kind As String, moves As String)
        Prepare()
        Using boxes As New MessageBoxes
            Dim m = Open(Menu(item)), no = m.VcNoMain.Text
            Assert.Equal(kind, m.TittleHead.Text)
            AddLine(m, "VchT Item One", 1)
            m.SaveButn.PerformClick()
            Assert.True(WaitFor(Function() Forms.PurchasePrintFrm.Visible), "print window not opened")
            Assert.Equal(moves, Moved(kind, no))
            Assert.Equal(1L, Scalar("SELECT count(*) FROM MainSingle WHERE MSVoucherMode = '" & kind & "' AND MSPurInv = " & no))
            Assert.Equal(no, Scalar("SELECT LastInvNo FROM MainLastINV WHERE LastInvVoucherMode = '" & kind & "'"))
            Forms.PurchasePrintFrm.Button4.PerformClick()
            Assert.Empty(boxes.Texts)
        End Using
    End Sub

    ' The vouchers paid in cash like a sale, from their menu items: one line at the item's price or cost, its stock
    ' in/out and the cash account's posting.
    <Theory>
    <InlineData("SalesReturnToolStripMenuItem1", "Sales Return", "1/0", -15)>
    <InlineData("PurchaseReturnToolStripMenuItem1", "Purchase Return", "0/1", 10)>
    <InlineData("CashMemoToolStripMenuItem1", "Cash Memo", "0/1", 15)>
    <InlineData("POSToolStripMenuItem", "POS", "0/1", 15)>
    <InlineData("ServiceRegisterToolStripMenuItem", "Services", "0/1", 15)>
    Public Sub VoucherPaidInCashPostsItsLineAndTheCash(item As String, kind As String, moves As String, cash As Integer)
        Prepare()
        Using boxes As New MessageBoxes
            Dim m = Open(Menu(item)), no = m.VcNoMain.Text, cash0 = Balance("Cash")
            AddLine(m, "VchT Item One", 1)
            Pay(m, Function(p) p.MOPCashBtn, Function(p) p.CashSaveBtn)
            Assert.Equal(moves, Moved(kind, no))
            Assert.Equal(cash0 + cash, Balance("Cash"))
            Assert.Equal("CASH", Scalar("SELECT MSMOP FROM MainSingle WHERE MSVoucherMode = '" & kind & "' AND MSPurInv = " & no))
            Forms.PurchasePrintFrm.Button4.PerformClick()
            Assert.Empty(boxes.Texts)
        End Using
    End Sub

    ' A round-off line from the extra accounts panel lowers the bill; it is posted with the voucher.
    <Fact>
    Public Sub RoundOffLineLowersTheBillAndIsPosted()
        Prepare()
        Using boxes As New MessageBoxes
            Dim m = Open(Menu("CashMemoToolStripMenuItem1")), no = m.VcNoMain.Text, cash = Balance("Cash")
            AddLine(m, "VchT Item One", 1)
            m.Button1.PerformClick()
            m.ExtraAcc.PerformClick()
            m.RoundOffBtn.PerformClick()
            m.ExAccAmtTxt.Text = "1"
            m.Button15.PerformClick()
            m.Button17.PerformClick()
            Assert.Equal(14, Val(m.BillAmountNet.Text))
            Pay(m, Function(p) p.MOPCashBtn, Function(p) p.CashSaveBtn)
            Assert.Equal(cash + 14, Balance("Cash"))
            Assert.Equal(1D, CDec(Scalar("SELECT LedCredit FROM LedgerMaster WHERE LedName = 'Round Off' AND LedVtype = 'Cash Memo' AND LedVno = " & no)))
            Assert.Empty(boxes.Texts)
        End Using
    End Sub

    ' A sale paid by bank, then one paid partly in cash, by bank and on credit: each account takes its part.
    <Fact>
    Public Sub SaleByBankOrMixedPaymentPostsEachPart()
        Prepare()
        Using boxes As New MessageBoxes
            Dim cash = Balance("Cash"), bank = Balance("Bank"), owed = Balance(Customer)
            Dim m = Open(Menu("SalesPOSBillingToolStripMenuItem"))
            AddLine(m, "VchT Item Two", 1)
            Pay(m, Function(p) p.MOPBankMenueBtn, Function(p) p.MOPBankSaveBtn)
            Assert.Equal(bank + 30, Balance("Bank"))
            m = Open(Menu("SalesPOSBillingToolStripMenuItem"))
            Party(m, Customer)
            AddLine(m, "VchT Item Two", 1)
            Pay(m, Function(p)
                       p.MopMixedButton.PerformClick()
                       p.MixedCashTxt.Text = "10"
                       p.MixedBankTxt.Text = "15"
                       p.MixedCreditTxt.Text = "5"
                       Return p.MopMixedButton
                   End Function, Function(p) p.MOPMixButton)
            Assert.Equal({cash + 10, bank + 45, owed + 5}, {Balance("Cash"), Balance("Bank"), Balance(Customer)})
            Assert.Equal("MIXED", Scalar("SELECT MSMOP FROM MainSingle WHERE MSVoucherMode = 'Sales' AND MSPurInv = " & m.VcNoMain.Text))
            Assert.Empty(boxes.Texts)
        End Using
    End Sub

    ' The payment panel the user chose stays when the payment window is activated again (after another window).
    <Fact>
    Public Sub ChosenPaymentPanelStaysWhenThePaymentWindowIsActivatedAgain()
        Prepare()
        Using boxes As New MessageBoxes
            Dim m = Open(Menu("SalesPOSBillingToolStripMenuItem"))
            AddLine(m, "VchT Item One", 1)
            m.SaveButn.PerformClick()
            Assert.True(WaitFor(Function() Forms.MOP2Frm.Visible), "no payment window")
            Dim p = Forms.MOP2Frm
            p.MOPBankMenueBtn.PerformClick()
            m.Activate()
            Pump()
            p.Activate()
            Pump()
            Assert.True(p.BankPanel.Visible)
            Assert.False(p.CashPannel.Visible)
            Assert.Empty(boxes.Texts)
        End Using
    End Sub

    ' The touch screen: an item found by its code, a quantity on the keypad, Add puts the line on the open voucher.
    <Fact>
    Public Sub TouchScreenAddsTheChosenItemWithItsQuantity()
        Prepare()
        Using boxes As New MessageBoxes
            Dim m = Open(Menu("SalesPOSBillingToolStripMenuItem"))
            m.TouchButton.PerformClick()
            Dim t = Forms.TouchForm
            t.ItemSearchModeComboBox.SelectedItem = "Item Code Search"
            t.SearchText2.Text = "VT2"
            Assert.Equal("VchT Item Two", t.ItemNameLabel1.Text)
            t.TextBox1.Text = "2"
            t.Button1.PerformClick()
            Assert.True(WaitFor(Function() m.MainDataGridView.RowCount = 1 AndAlso Val(m.BillAmountNet.Text) = 60))
            t.Button4.PerformClick()
            Assert.False(t.Visible)
            ' The bill's profit, shown from the action strip.
            Dim profit As String = Nothing
            Using close As New Timer With {.Interval = 100, .Enabled = True}
                AddHandler close.Tick, Sub() If Forms.ShowProfitFrm.Visible Then profit = Forms.ShowProfitFrm.ProfitTxt.Text : Forms.ShowProfitFrm.Button4.PerformClick()
                m.Button1.PerformClick()
                m.ShowProBtn.PerformClick()
            End Using
            Assert.Equal(20, Val(profit))
            Assert.Empty(boxes.Texts)
        End Using
    End Sub

    ' A saved voucher, opened again by its number: printed again from its action strip, then deleted with its header
    ' and postings.
    <Fact>
    Public Sub SavedVoucherIsRePrintedAndDeleted()
        Prepare()
        Using boxes As New MessageBoxes With {.Answer = DialogResult.Yes}
            Dim m = Open(Menu("CashMemoToolStripMenuItem1")), no = m.VcNoMain.Text
            AddLine(m, "VchT Item Two", 1)
            Pay(m, Function(p) p.MOPCashBtn, Function(p) p.CashSaveBtn)
            Forms.PurchasePrintFrm.Button4.PerformClick()
            m = Open(Menu("CashMemoToolStripMenuItem1"))
            m.Button18.PerformClick()
            m.VcnoSearch.Text = no
            m.OkSearchBtn.PerformClick()
            m.Button1.PerformClick()
            m.Button9.PerformClick()
            Assert.True(WaitFor(Function() Forms.PurchasePrintFrm.Visible))
            Assert.Equal(1, Forms.PurchasePrintFrm.MainBindingSource.Count)
            PrintInvoice()
            m = Open(Menu("CashMemoToolStripMenuItem1"))
            m.Button18.PerformClick()
            m.VcnoSearch.Text = no
            m.OkSearchBtn.PerformClick()
            m.Button1.PerformClick()
            m.Button7.PerformClick()
            Assert.True(WaitFor(Function() m.VcNoMain.Text <> no))
            Dim left = "SELECT (SELECT count(*) FROM Main WHERE MVoucherMode = 'Cash Memo' AND MPurInv = " & no & ") + (SELECT count(*) FROM MainSingle WHERE MSVoucherMode = 'Cash Memo' AND MSPurInv = " & no & ") + (SELECT count(*) FROM LedgerMaster WHERE LedVtype = 'Cash Memo' AND LedVno = " & no & ")"
            Assert.Equal(0L, Scalar(left))
            Assert.Equal({"Do You Want To Delete This Invoice ?"}, boxes.Texts)
        End Using
    End Sub

    ' A customer's pending sales order, imported into a sale: its lines come over and saving the sale marks it processed.
    <Fact>
    Public Sub PendingSalesOrderIsImportedIntoASale()
        Prepare()
        Using boxes As New MessageBoxes
            Dim m = Open(Menu("SalesOrderToolStripMenuItem1")), order = m.VcNoMain.Text
            Party(m, Customer)
            AddLine(m, "VchT Item Two", 2)
            m.SaveButn.PerformClick()
            Assert.True(WaitFor(Function() Forms.PurchasePrintFrm.Visible), "order not saved")
            m = Open(Menu("SalesPOSBillingToolStripMenuItem"))
            Dim sale = m.VcNoMain.Text
            Party(m, Customer)
            m.Button1.PerformClick()
            m.ProcessingBtn.PerformClick()
            m.Button22.PerformClick()
            Dim row = m.ProcessGridMainSingle.Rows.Cast(Of DataGridViewRow)().First(Function(r) r.Cells(3).Value.ToString() = order)
            m.ProcessGridMainSingle.CurrentCell = row.Cells(3)
            GetType(DataGridView).GetMethod("OnCellContentClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(m.ProcessGridMainSingle, {New DataGridViewCellEventArgs(3, row.Index)})
            m.ProcessBtn.PerformClick()
            Assert.True(WaitFor(Function() Not m.ProcessGrp.Visible))
            Assert.Equal(1, m.MainDataGridView.RowCount)
            Assert.Equal(60, Val(m.BillAmountNet.Text))
            Pay(m, Function(p) p.MOPCreditMenueBtn, Function(p) p.CreditSaveBtn2)
            Assert.Equal("0/2", Moved("Sales", sale))
            Assert.Equal("0/0", Moved("Sales Order", order))
            Assert.Equal("Processed", Scalar("SELECT MSStatus FROM MainSingle WHERE MSVoucherMode = 'Sales Order' AND MSPurInv = " & order))
            Assert.Empty(boxes.Texts)
        End Using
    End Sub

    ' With the voucher setting "Quick Invoice Roll Print 1" and a receipt printer (PDF), saving prints the receipt at once
    ' and brings the voucher window back for the next number.
    <Fact>
    Public Sub QuickRollPrintPrintsTheReceiptOnSaving()
        Prepare()
        Dim where = " WHERE LastInvVoucherMode = 'Cash Memo'"
        Scalar("UPDATE MainLastINV SET PrintPreviewOnSave = 'Quick Invoice Roll Print 1', DefaultPrinter = 'PDF'" & where)
        Try
            Using boxes As New MessageBoxes
                Dim m = Open(Menu("CashMemoToolStripMenuItem1")), no = CInt(m.VcNoMain.Text), before = Pdfs(), since = Date.UtcNow
                AddLine(m, "VchT Item One", 1)
                m.SaveButn.PerformClick()
                Assert.True(WaitFor(Function() Forms.MOP2Frm.Visible), "no payment window")
                Forms.MOP2Frm.CashSaveBtn.PerformClick()
                Assert.True(WaitFor(Function() Pdfs() > before, 30), "no receipt printed")
                Assert.Contains("VchT Item One 1.000 15.000 15.000", Printed(since))
                Assert.True(WaitFor(Function() Not Forms.QuickPrintFrm.Visible AndAlso m.VcNoMain.Text = (no + 1).ToString()))
                Assert.Empty(boxes.Texts)
            End Using
        Finally
            Scalar("UPDATE MainLastINV SET PrintPreviewOnSave = 'Show Print Preview After Save'" & where)
        End Try
    End Sub

    ' Menu > Open Cash Drawer on a type's first voucher (number 1; no voucher 0 is ever saved) prints the cash-drawer slip
    ' to the receipt printer (PDF), and the program goes on.
    <Fact>
    Public Sub OpenCashDrawerOnTheFirstVoucherOfATypePrintsTheSlip()
        Prepare()
        Scalar("UPDATE MainLastINV SET DefaultPrinter = 'PDF' WHERE LastInvVoucherMode = 'Quotation'")
        Using boxes As New MessageBoxes
            Dim m = Open(Menu("QuotationToolStripMenuItem1")), before = Pdfs(), since = Date.UtcNow
            m.VcNoMain.Text = "1"
            m.Button1.PerformClick()
            m.OpenCashBtn.PerformClick()
            Assert.True(WaitFor(Function() Pdfs() > before, 30), "no slip printed")
            Assert.Contains("Cash Box Opened User : Admin", Printed(since))
            Assert.Empty(boxes.Texts)
        End Using
    End Sub

    ' The touch screen's "+" and "-" raise and lower the quantity that Add puts on the voucher.
    <Fact>
    Public Sub TouchScreenPlusAndMinusSetTheQuantity()
        Prepare()
        Using boxes As New MessageBoxes
            Dim m = Open(Menu("SalesPOSBillingToolStripMenuItem"))
            m.TouchButton.PerformClick()
            Dim t = Forms.TouchForm
            t.ItemSearchModeComboBox.SelectedItem = "Item Code Search"
            t.SearchText2.Text = "VT1"
            For Each b In {t.Button3, t.Button3, t.Button3, t.Button2}
                b.PerformClick()
            Next
            Assert.Equal("3", t.TextBox1.Text)
            t.Button1.PerformClick()
            Assert.True(WaitFor(Function() m.MainDataGridView.RowCount = 1 AndAlso Val(m.BillAmountNet.Text) = 45))
            Assert.Empty(boxes.Texts)
        End Using
    End Sub

    ' A sale of two items, printed from the print window: the printed invoice holds each item line with its quantity and amount.
    <Fact>
    Public Sub PrintedInvoiceHoldsEveryItemLine()
        Prepare()
        Using boxes As New MessageBoxes
            Dim m = Open(Menu("SalesPOSBillingToolStripMenuItem"))
            AddLine(m, "VchT Item One", 2)
            AddLine(m, "VchT Item Two", 3)
            Pay(m, Function(p) p.MOPCashBtn, Function(p) p.CashSaveBtn)
            Assert.True(WaitFor(Function() Not Forms.PurchasePrintFrm.Timer1.Enabled), "no preview")
            Dim since = Date.UtcNow
            PrintInvoice()
            Dim text = Printed(since)
            Assert.Contains("MItemName: VchT Item One MQty: 2 MUnit: Nos MPrate: 10 MSrate: 15 MWhRate: 15 MAmt: 30 ", text)
            Assert.Contains("MItemName: VchT Item Two MQty: 3 MUnit: Nos MPrate: 20 MSrate: 30 MWhRate: 30 MAmt: 90 ", text)
            Assert.Contains("InvoiceTittle: Sales ", text)
            Assert.Empty(boxes.Texts)
        End Using
    End Sub

    ' Earlier lines of a new bill are clicked and edited (quantity, price); F10 removes the line just added; the party
    ' chosen last. The bill saves each line with its own values and its party, and no empty line.
    <Fact>
    Public Sub EarlierLinesOfANewBillAreClickedAndEdited()
        Prepare()
        Dim empty = Scalar("SELECT count(*) FROM Main WHERE MItemCode IS NULL"), no As String
        Using boxes As New MessageBoxes
            Dim m = Open(Sub() Forms.Form1.SalesPOSBillingToolStripMenuItem.PerformClick())
            no = m.VcNoMain.Text
            AddLine(m, "VchT Item One", 1)
            AddLine(m, "VchT Item Two", 1)
            m.MainDataGridView.CurrentCell = m.MainDataGridView.Rows(0).Cells(3)
            Type(m, 3, 4)
            Type(m, 6, 12)
            AddLine(m, "VchT Item Two", 9)
            GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(m, {New KeyEventArgs(Keys.F10)})
            Party(m, Customer)
            Pay(m, Function(p) p.MOPCreditMenueBtn, Function(p) p.CreditSaveBtn2)
            Assert.Empty(boxes.Texts)
        End Using
        Assert.Equal("VT1 4 12 " & Customer & "|VT2 1 30 " & Customer, Scalar("SELECT group_concat(MItemCode || ' ' || CAST(MQty AS INTEGER) || ' ' || CAST(MSrate AS INTEGER) || ' ' || MParty, '|') FROM (SELECT * FROM Main WHERE MVoucherMode = 'Sales' AND MPurInv = " & no & " ORDER BY ID)"))
        Assert.Equal(empty, Scalar("SELECT count(*) FROM Main WHERE MItemCode IS NULL"))
    End Sub

    ' The price columns take digits only, the item name cell letters too, also in the same editing box: the .NET grid
    ' shows one box for every text cell (Mono makes a new one each time), here shown for a price, then the item name.
    <Fact>
    Public Sub ItemNameTakesLettersInTheBoxAPriceWasTypedIn()
        Prepare()
        Using boxes As New MessageBoxes
            Dim m = Open(Menu("SalesPOSBillingToolStripMenuItem")), box As New DataGridViewTextBoxEditingControl()
            AddLine(m, "VchT Item One", 1)
            For Each column In {6, 2}
                m.MainDataGridView.CurrentCell = m.MainDataGridView.CurrentRow.Cells(column)
                GetType(DataGridView).GetMethod("OnEditingControlShowing", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(m.MainDataGridView, {New DataGridViewEditingControlShowingEventArgs(box, m.MainDataGridView.DefaultCellStyle)})
                Dim letter As New KeyPressEventArgs("a"c)
                GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box, {letter})
                Assert.Equal(column = 6, letter.Handled)
            Next
            Assert.Empty(boxes.Texts)
        End Using
    End Sub

    ' A party with a 10% discount on a sales return, a purchase return and a purchase order: the discount is taken of
    ' the rate the line is priced at, the sale price on a sales return as on a sale, the cost on a purchase return or
    ' order as on a purchase. Two of item one (cost 10, sale 15): the bill shown and the bill saved.
    <Theory>
    <InlineData("SalesReturnToolStripMenuItem1", "Sales Return", "CUSTOMER", 27)>
    <InlineData("PurchaseReturnToolStripMenuItem1", "Purchase Return", "SUPPLIER", 18)>
    <InlineData("PurchaseOrderToolStripMenuItem1", "Purchase Order", "SUPPLIER", 18)>
    Public Sub PartyDiscountIsTakenOfTheRateTheLineIsPricedAt(item As String, kind As String, side As String, net As Integer)
        Prepare()
        Dim head = "VchT Disc " & side
        If CLng(Scalar("SELECT count(*) FROM LedgerNamesMaster WHERE LedgerName = '" & head & "'")) = 0 Then
            Scalar("INSERT INTO LedgerNamesMaster (LedgerName, LedgerID, LedgerType, LedgerLimits, LedgerType2, LedDiscPer) VALUES ('" & head & "', '" & head & "', '" & side & "', 0, 'Normal', '10')")
        End If
        Using boxes As New MessageBoxes
            Dim m = Open(Menu(item)), no = m.VcNoMain.Text
            Party(m, head)
            AddLine(m, "VchT Item One", 2)
            Assert.Equal(net, Val(m.BillAmountNet.Text))
            If kind = "Purchase Order" Then
                m.SaveButn.PerformClick()
                Assert.True(WaitFor(Function() Forms.PurchasePrintFrm.Visible), "print window not opened")
            Else
                Pay(m, Function(p) p.MOPCashBtn, Function(p) p.CashSaveBtn)
            End If
            Assert.Equal(CDec(net), CDec(Scalar("SELECT MSNetAmt FROM MainSingle WHERE MSVoucherMode = '" & kind & "' AND MSPurInv = " & no)))
            Forms.PurchasePrintFrm.Button4.PerformClick()
            Assert.Empty(boxes.Texts)
        End Using
    End Sub

    ' A line taxed at 12.5% (its tax has three decimals, shown rounded to two before saving), saved as a sale in cash, a
    ' purchase on credit and a sale by bank: the saved total, net amount and postings are the line's own figures.
    <Fact>
    Public Sub TaxedLineIsSavedWithItsOwnTotalAndTax()
        Prepare()
        If CLng(Scalar("SELECT count(*) FROM ItemMaster WHERE ItemCode = 'VT3'")) = 0 Then
            Dim ds As New RetailPlus.RPDataDataSet(), items As New RetailPlus.RPDataDataSetTableAdapters.ItemMasterTableAdapter(), r = ds.Tables("ItemMaster").NewRow()
            items.Connection.ConnectionString = Forms.LoadingFrm.DataLinkFilal.Text
            r("ItemCode") = "VT3" : r("ItemName") = "VchT Taxed Item" : r("ItemUnit") = "Nos" : r("ItemCostPrice") = 11 : r("ItemSalePrice") = 15
            r("ItemTaxPer") = 12.5 : r("ItemPurchaseTaxPer") = 12.5 : r("ItemMode") = "Stock"
            ds.Tables("ItemMaster").Rows.Add(r)
            items.Update(ds)
        End If
        For Each v In {"Sales|Cash|15|16.875", "Purchase|" & Supplier & "|11|-12.375", "Sales|Bank|15|16.875"}
            Dim p = v.Split("|"c), head = Balance(p(1))
            Using boxes As New MessageBoxes
                Dim m = Open(Menu(If(p(0) = "Sales", "SalesPOSBillingToolStripMenuItem", "PurchaseToolStripMenuItem1"))), no = m.VcNoMain.Text
                If p(0) = "Purchase" Then Party(m, Supplier)
                AddLine(m, "VchT Taxed Item", 1)
                If p(1) = "Cash" Then
                    Pay(m, Function(f) f.MOPCashBtn, Function(f) f.CashSaveBtn)
                ElseIf p(1) = "Bank" Then
                    Pay(m, Function(f) f.MOPBankMenueBtn, Function(f) f.MOPBankSaveBtn)
                Else
                    Pay(m, Function(f) f.MOPCreditMenueBtn, Function(f) f.CreditSaveBtn2)
                End If
                Dim saved = " FROM MainSingle WHERE MSVoucherMode = '" & p(0) & "' AND MSPurInv = " & no
                Assert.Equal(CDec(p(2)), CDec(Scalar("SELECT MSTottal" & saved)))
                Assert.Equal(Math.Abs(CDec(p(3))), CDec(Scalar("SELECT MSNetAmt" & saved)))
                Assert.Equal(head + CDec(p(3)), Balance(p(1)))
                Forms.PurchasePrintFrm.Button4.PerformClick()
                Assert.Empty(boxes.Texts)
            End Using
        Next
    End Sub

    ' An item whose code holds a quote is sold and saved like any other: the voucher's and the payment window's item
    ' filters take the code whole.
    <Fact>
    Public Sub AnItemWhoseCodeHoldsAQuoteIsSoldInCash()
        Prepare()
        If CLng(Scalar("SELECT count(*) FROM ItemMaster WHERE ItemCode = 'VT''4'")) = 0 Then
            Dim ds As New RetailPlus.RPDataDataSet(), items As New RetailPlus.RPDataDataSetTableAdapters.ItemMasterTableAdapter(), r = ds.Tables("ItemMaster").NewRow()
            items.Connection.ConnectionString = Forms.LoadingFrm.DataLinkFilal.Text
            r("ItemCode") = "VT'4" : r("ItemName") = "VchT Quoted Item" : r("ItemUnit") = "Nos" : r("ItemCostPrice") = 5 : r("ItemSalePrice") = 8
            r("ItemTaxPer") = 0 : r("ItemPurchaseTaxPer") = 0 : r("ItemMode") = "Stock"
            ds.Tables("ItemMaster").Rows.Add(r)
            items.Update(ds)
        End If
        Using boxes As New MessageBoxes
            Dim m = Open(Menu("SalesPOSBillingToolStripMenuItem")), no = m.VcNoMain.Text
            AddLine(m, "VchT Quoted Item", 2)
            Pay(m, Function(f) f.MOPCashBtn, Function(f) f.CashSaveBtn)
            Assert.Equal(16D, CDec(Scalar("SELECT MSNetAmt FROM MainSingle WHERE MSVoucherMode = 'Sales' AND MSPurInv = " & no)))
            Assert.Equal(2D, CDec(Scalar("SELECT MQty FROM Main WHERE MItemCode = 'VT''4' AND MVoucherMode = 'Sales' AND MPurInv = " & no)))
            Forms.PurchasePrintFrm.Button4.PerformClick()
            Assert.Empty(boxes.Texts)
        End Using
    End Sub
End Class
