Imports System.IO
Imports System.Reflection

' The vouchers' helpers: the amount in words (Converter), the calculator, the invoice templates and batch numbers.
Public Class VoucherToolsTests
    Implements IDisposable
    ''' <summary>
    ''' Shared across all test instances, so the item row is inserted at most once per run even
    ''' though every test calls Prepare.
    ''' </summary>
    Private Shared prepared As Boolean

    ''' <summary>
    ''' xUnit disposes each test's class instance after the test, so these windows are closed and no
    ''' test inherits a window left in another test's state.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f In {Forms.PurchasePrintFrm, Forms.MOP2Frm, Forms.MainTransaction, Forms.BatchMaster, Forms.ItemFrm}
            f.Dispose()
        Next
    End Sub

    Private Shared Sub Key(f As Control, k As Keys)
        ' Calls the protected OnKeyDown by reflection, so the control's KeyDown handling runs as
        ' for a real key press without focus or a message queue. Modifiers travel in the same
        ' value, as Keys.Control Or Keys.M.
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {New KeyEventArgs(k)})
    End Sub

    ' An item priced 1234.75, through the program's own table.
    Private Shared Sub Prepare()
        ' Start runs on every call; only the insert below is guarded by the flag.
        Start()
        If prepared Then Return
        prepared = True
        ' The price gives the cash memo test its total: a quantity of 2 × 1234.75 = 2469.50.
        Scalar("INSERT INTO ItemMaster (ItemCode, ItemName, ItemUnit, ItemSalePrice, ItemCostPrice, ItemTaxPer, ItemPurchaseTaxPer, ItemMode) VALUES ('VtT1', 'VtT Item', 'Nos', 1234.75, 5, 0, 0, 'Stock')")
    End Sub

    ' A voucher window from its menu item, with its number and, for a quantity, a line of the item.
    Private Shared Function Open(menu As ToolStripMenuItem, Optional qty As String = "") As MainTransaction
        ' Disposing first makes the menu click build a new voucher window rather than reuse one
        ' from another test.
        Forms.MainTransaction.Dispose()
        menu.PerformClick()
        Dim m = Forms.MainTransaction
        ' Ready means shown, refresh timer stopped and a voucher number filled in; callers use
        ' that number to find the saved row.
        Assert.True(WaitFor(Function() m.Visible AndAlso Not m.RefreshTimer.Enabled AndAlso m.VcNoMain.Text <> ""), "voucher not loaded")
        If qty = "" Then Return m
        Dim g = m.MainDataGridView
        ' The item's name in the search box followed by Enter on the window is what puts the item
        ' on the grid's current row.
        m.SearchText2.Text = "VtT Item"
        Key(m, Keys.Enter)
        ' Column 3 takes the quantity; BeginEdit and EndEdit go through the grid's editing control
        ' so its commit handling runs as for a typed value.
        g.CurrentCell = g.CurrentRow.Cells(3)
        g.BeginEdit(True)
        g.EditingControl.Text = qty
        g.EndEdit()
        Return m
    End Function

    ''' <summary>
    ''' English groups by thousands, Asian by lakh and crore above the first thousand: 1234567 is 12
    ''' lakh, 34 thousand, 567. Rows cover zero, the 19/20 step, each group boundary and an empty
    ''' middle, as in 2000000005.
    ''' </summary>
    <Theory>
    <InlineData(0, "Zero", "Zero")>
    <InlineData(19, "Nineteen", "Nineteen")>
    <InlineData(20, "Twenty", "Twenty")>
    <InlineData(101, "One Hundred One", "One Hundred One")>
    <InlineData(999, "Nine Hundred Ninety Nine", "Nine Hundred Ninety Nine")>
    <InlineData(1000, "One Thousand", "One Thousand")>
    <InlineData(99999, "Ninety Nine Thousand Nine Hundred Ninety Nine", "Ninety Nine Thousand Nine Hundred Ninety Nine")>
    <InlineData(100000, "One Hundred Thousand", "One Lakh")>
    <InlineData(999999, "Nine Hundred Ninety Nine Thousand Nine Hundred Ninety Nine", "Nine Lakh Ninety Nine Thousand Nine Hundred Ninety Nine")>
    <InlineData(1000000, "One Million", "Ten Lakh")>
    <InlineData(1234567, "One Million Two Hundred Thirty Four Thousand Five Hundred Sixty Seven", "Twelve Lakh Thirty Four Thousand Five Hundred Sixty Seven")>
    <InlineData(9999999, "Nine Million Nine Hundred Ninety Nine Thousand Nine Hundred Ninety Nine", "Ninety Nine Lakh Ninety Nine Thousand Nine Hundred Ninety Nine")>
    <InlineData(10000000, "Ten Million", "One Crore")>
    <InlineData(999999999, "Nine Hundred Ninety Nine Million Nine Hundred Ninety Nine Thousand Nine Hundred Ninety Nine", "Ninety Nine Crore Ninety Nine Lakh Ninety Nine Thousand Nine Hundred Ninety Nine")>
    <InlineData(1000000000, "One Billion", "One Hundred Crore")>
    <InlineData(2000000005, "Two Billion Five", "Two Hundred Crore Five")>
    Public Sub AmountsAreWrittenInWordsInBothGroupings(amount As Long, english As String, asian As String)
        Assert.Equal(english, New Converter(amount, Converter.ConvertStyle.English).Convert())
        Assert.Equal(asian, New Converter(amount, Converter.ConvertStyle.Asian).Convert())
    End Sub

    ' Saving a voucher writes its amount in words, with the currency names of the settings, and the payment keeps it.
    <Fact>
    Public Sub CashMemoShowsAndKeepsItsAmountInWords()
        Prepare()
        ' The number is read before saving and later finds the saved row in MainSingle.
        Dim m = Open(Forms.Form1.CashMemoToolStripMenuItem1, "2"), no = m.VcNoMain.Text
        ' MessageBoxes collects the text of each message box shown inside the block; none is
        ' expected here.
        Using boxes As New MessageBoxes
            m.SaveButn.PerformClick()
            Assert.True(WaitFor(Function() m.InWords.Text <> ""), "no amount in words")
            ' Saving leads on to the payment window, where cash is chosen and saved before the
            ' print window appears.
            Forms.MOP2Frm.MOPCashBtn.PerformClick()
            Forms.MOP2Frm.CashSaveBtn.PerformClick()
            Assert.True(WaitFor(Function() Forms.PurchasePrintFrm.Visible), "print window not opened")
            ' 2469.50 becomes words with Dollars and Cents as currency names, and the stored
            ' column keeps them after payment.
            Assert.Equal("Two Thousand Four Hundred Sixty Nine Dollars And Fifty Cents Only", Scalar("SELECT MSInWords FROM MainSingle WHERE MSVoucherMode = 'Cash Memo' AND MSPurInv = " & no))
            Assert.Empty(boxes.Texts)
        End Using
    End Sub

    ' Ctrl+M in a voucher opens the calculator; 12 + 30 = gives 42.
    <Fact>
    Public Sub CalculatorOpensFromAVoucherAndAdds()
        Prepare()
        Dim m = Open(Forms.Form1.QuotationToolStripMenuItem1)
        Dim c = Forms.Calculator, result As String = Nothing
        ' The last action, Ctrl+M on the voucher, brings up the calculator; the middle one runs
        ' against it while it is up.
        WithDialog(c, Sub()
                          ' 1, 2, +, 3, 0, = enters 12 + 30 =, and the display then reads 42.
                          For Each b In {c.Button1, c.Button2, c.AddBtn, c.Button3, c.Button0, c.EqBtn}
                              b.PerformClick()
                          Next
                          result = c.DisplayTxt.Text
                          c.CloseBtn.PerformClick()
                      End Sub, Sub() Key(m, Keys.Control Or Keys.M))
        Assert.Equal("42", result)
        ' The close button must hide the calculator, not leave it on screen.
        Assert.False(c.Visible)
    End Sub

    ' The print window's "more templates" lists the invoice templates; the one chosen becomes the print window's.
    <Fact>
    Public Sub MoreTemplatesListsTheInvoiceTemplatesAndTheChoiceReachesThePrintWindow()
        Prepare()
        Dim folder = Path.Combine(Environment.CurrentDirectory, "Templates", "Invoices")
        ' Overwriting lets a copy left by an interrupted run be replaced instead of failing the
        ' test.
        File.Copy(Path.Combine(folder, "Default.rdlc"), Path.Combine(folder, "VtT Wide.rdlc"), True)
        Try
            Using boxes As New MessageBoxes
                Dim m = Open(Forms.Form1.QuotationToolStripMenuItem1, "1")
                m.SaveButn.PerformClick()
                Dim p = Forms.PurchasePrintFrm, d = Forms.InvoiceDesigns, listed As String() = Nothing
                Assert.True(WaitFor(Function() p.Visible), "print window not opened")
                WithDialog(d, Sub()
                                  listed = d.ListBox1.Items.Cast(Of String)().ToArray()
                                  d.ListBox1.SelectedItem = "VtT Wide"
                                  d.OKBtn.PerformClick()
                              End Sub, Sub() ClickLink(p.MoreTemplate))
                ' Sorted first, since only which templates are listed is checked, not their order.
                Assert.Equal({"Default", "VtT Wide"}, listed.OrderBy(Function(x) x))
                ' Gives the print window time to take the chosen template before its combo box is
                ' read.
                Pump(300)
                Assert.Equal("VtT Wide", p.ComboBox2.Text)
                Assert.Empty(boxes.Texts)
            End Using
        Finally
            ' Removing the copy leaves Default as the only extra template other tests see.
            File.Delete(Path.Combine(folder, "VtT Wide.rdlc"))
        End Try
    End Sub

    ' From the item master: the item's batches, a new batch with its expiry for the item picked, found by its number;
    ' the same batch again is refused.
    <Fact>
    Public Sub BatchWithExpiryIsSavedForAnItemAndFoundAgain()
        Prepare()
        Forms.Form1.ItemsHeadToolStripMenuItem.PerformClick()
        Pump()
        Dim i = Forms.ItemFrm, b = Forms.BatchMaster
        i.SearchText2.Text = "VtT Item"
        ' The link on the item window opens the batch window with the searched item's code already
        ' in its search box.
        ClickLink(i.LinkLabel3)
        Assert.True(b.Visible)
        Assert.Equal("VtT1", b.SearchText2.Text)
        b.ItemBtn.PerformClick()
        ' Enter on the item window hands the picked item back, filling both name and code in the
        ' batch window.
        Key(i, Keys.Enter)
        Assert.Equal({"VtT Item", "VtT1"}, {b.ItemNameTxt.Text, b.ItemCodeTxt.Text})
        Using boxes As New MessageBoxes
            b.BatchNoTxt.Text = "VtT-B7"
            b.ExpiryDatePicker.Value = #6/30/2027#
            b.SaveBtn.PerformClick()
            ' Searching by batch number narrows the grid to one row, whose first cell holds the
            ' item code.
            b.ItemSearchModeComboBox.Text = "By BatchNo"
            b.SearchText2.Text = "VtT-B7"
            Assert.Equal(1, b.BatchNoHeadDataGridView.RowCount)
            Assert.Equal("VtT1", b.BatchNoHeadDataGridView.Rows(0).Cells(0).Value)
            ' The batch is stored against the item code in BatChCus2; date() leaves only the day
            ' to compare.
            Assert.Equal("2027-06-30", Scalar("SELECT date(ExpiryDate) FROM BatchNoHead WHERE BatChCus2 = 'VtT1' AND BatchNo = 'VtT-B7'"))
            ' The same number for the same item again must be refused with a second message.
            b.BatchNoTxt.Text = "VtT-B7"
            b.SaveBtn.PerformClick()
            Assert.True(WaitFor(Function() boxes.Texts.Count = 2))
            Assert.Equal({"New Batch Created", "This Batch Already Exist"}, boxes.Texts)
        End Using
    End Sub

    ' Head Creation > Batch And Expiry: "Select Item", an item picked in the item list and Enter hand the item back to the
    ' batch window (the item list closes), where a batch with its expiry is made for it.
    <Fact>
    Public Sub ABatchIsMadeForAnItemPickedWithEnter()
        Start()
        ' Only code and name are given, so the batch path is tested on a row with the other
        ' columns unset.
        Scalar("INSERT INTO ItemMaster (ItemCode, ItemName) VALUES ('V22A', 'V22 Aspirin')")
        ' Disposing the item list makes Select Item open a fresh one.
        Forms.ItemFrm.Dispose()
        ' The setting is saved here and put back in Finally, so later tests see the value they
        ' started with.
        Dim setting = Forms.Form1.CusTxt04TextBox.Text
        Forms.Form1.CusTxt04TextBox.Text = "Enable"
        Try
            Forms.Form1.BatchExpiryToolStripMenuItem.PerformClick()
            Dim b = Forms.BatchMaster
            b.ItemBtn.PerformClick()
            Pump()
            Dim i = Forms.ItemFrm
            Typ(i.SearchText2, "V22 Aspirin")
            i.ItemMasterDataGridView.Focus()
            i.ItemMasterDataGridView.CurrentCell = i.ItemMasterDataGridView.Rows(0).Cells(1)
            ' A real Enter through SendKeys reaches the focused grid cell, unlike Key, which only
            ' calls the form's handler.
            SendKeys.SendWait("{ENTER}")
            Pump()
            ' The item list must close itself once it hands the item back.
            Assert.True(i.IsDisposed, "the item list stays open")
            Assert.Equal({"V22 Aspirin", "V22A"}, {b.ItemNameTxt.Text, b.ItemCodeTxt.Text})
            Using boxes As New MessageBoxes
                Typ(b.BatchNoTxt, "V22-B1")
                b.ExpiryDatePicker.Value = #3/31/2028#
                b.SaveBtn.PerformClick()
                Assert.True(WaitFor(Function() boxes.Texts.Count = 1))
                Assert.Equal({"New Batch Created"}, boxes.Texts)
            End Using
        Finally
            Forms.Form1.CusTxt04TextBox.Text = setting
        End Try
        ' Read after Finally restores the setting; both the code (BatChCus2) and the name
        ' (BatChCus1) must be stored with the batch.
        Assert.Equal("2028-03-31", Scalar("SELECT date(ExpiryDate) FROM BatchNoHead WHERE BatChCus2 = 'V22A' AND BatChCus1 = 'V22 Aspirin' AND BatchNo = 'V22-B1'"))
    End Sub
End Class
