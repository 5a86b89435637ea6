Imports System.IO
Imports System.Reflection

' The vouchers' helpers: the amount in words (Converter), the calculator, the invoice templates and batch numbers.
Public Class VoucherToolsTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f In {Forms.PurchasePrintFrm, Forms.MainTransaction, Forms.PaymentFrm2, Forms.BatchMaster, Forms.ItemFrm}
            f.Dispose()
        Next
    End Sub

    Private Shared Sub Key(f As Control, k As Keys)
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {New KeyEventArgs(k)})
    End Sub

    Private Shared Sub ClickLink(l As LinkLabel)
        GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(l, {New LinkLabelLinkClickedEventArgs(l.Links(0))})
    End Sub

    ' Runs a step that shows a dialog, driving the dialog by a timer while it is open.
    Private Shared Sub WithDialog(dialog As Form, drive As Action, show As Action)
        Using t As New Timer With {.Interval = 100, .Enabled = True}
            AddHandler t.Tick, Sub()
                                   If Not dialog.Visible Then Return
                                   t.Stop()
                                   drive()
                               End Sub
            show()
        End Using
    End Sub

    ' A quotation's window from its menu item, with its number.
    Private Shared Function OpenQuotation() As MainTransaction
        Start()
        Forms.MainTransaction.Dispose()
        Forms.Form1.QuotationToolStripMenuItem1.PerformClick()
        Dim m = Forms.MainTransaction
        Assert.True(WaitFor(Function() m.Visible AndAlso Not m.RefreshTimer.Enabled AndAlso m.VcNoMain.Text <> ""), "voucher not loaded")
        Return m
    End Function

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

    ' A receipt's line gives the voucher its amount in words, with the currency names of the settings.
    <Fact>
    Public Sub ReceiptShowsItsAmountInWords()
        Start()
        Forms.PaymentFrm2.Dispose()
        Forms.Form1.AmountReceiveReceiptToolStripMenuItem.PerformClick()
        Dim f = Forms.PaymentFrm2
        f.PayFromCombo.Text = "Cash"
        f.LedgerCombo.Text = "Bank"
        f.DescriptionTxt.Text = "VtT"
        f.AmountTxt.Text = "1234567.50"
        f.AddBtn.PerformClick()
        Assert.True(WaitFor(Function() f.InWords.Text.EndsWith(" Only")), "no amount in words")
        Assert.Equal("One Million Two Hundred Thirty Four Thousand Five Hundred Sixty Seven Dollars And Fifty Cents Only", f.InWords.Text)
    End Sub

    ' Ctrl+M in a voucher opens the calculator; 12 + 30 = gives 42.
    <Fact>
    Public Sub CalculatorOpensFromAVoucherAndAdds()
        Dim m = OpenQuotation()
        Dim c = Forms.Calculator, result As String = Nothing
        WithDialog(c, Sub()
                          For Each b In {c.Button1, c.Button2, c.AddBtn, c.Button3, c.Button0, c.EqBtn}
                              b.PerformClick()
                          Next
                          result = c.DisplayTxt.Text
                          c.CloseBtn.PerformClick()
                      End Sub, Sub() Key(m, Keys.Control Or Keys.M))
        Assert.Equal("42", result)
        Assert.False(c.Visible)
    End Sub

    ' The print window's "more templates" lists the invoice templates; the one chosen becomes the print window's.
    <Fact>
    Public Sub MoreTemplatesListsTheInvoiceTemplatesAndTheChoiceReachesThePrintWindow()
        Start()
        Scalar("INSERT INTO ItemMaster (ItemCode, ItemName, ItemUnit, ItemSalePrice, ItemCostPrice, ItemTaxPer, ItemPurchaseTaxPer, ItemMode) VALUES ('VtT1', 'VtT Item', 'Nos', 10, 5, 0, 0, 'Stock')")
        Dim m = OpenQuotation()
        Dim folder = Path.Combine(Environment.CurrentDirectory, "Templates", "Invoices")
        File.Copy(Path.Combine(folder, "Default.rdlc"), Path.Combine(folder, "VtT Wide.rdlc"), True)
        Try
            Using boxes As New MessageBoxes
                m.SearchText2.Text = "VtT Item"
                Key(m, Keys.Enter)
                Dim g = m.MainDataGridView
                g.CurrentCell = g.CurrentRow.Cells(3)
                g.BeginEdit(True)
                g.EditingControl.Text = "1"
                g.EndEdit()
                m.SaveButn.PerformClick()
                Dim p = Forms.PurchasePrintFrm, d = Forms.InvoiceDesigns, listed As String() = Nothing
                Assert.True(WaitFor(Function() p.Visible), "print window not opened")
                WithDialog(d, Sub()
                                  listed = d.ListBox1.Items.Cast(Of String)().ToArray()
                                  d.ListBox1.SelectedItem = "VtT Wide"
                                  d.OKBtn.PerformClick()
                              End Sub, Sub() ClickLink(p.MoreTemplate))
                Assert.Equal({"Default", "VtT Wide"}, listed.OrderBy(Function(x) x))
                Pump(300)
                Assert.Equal("VtT Wide", p.ComboBox2.Text)
                Assert.Empty(boxes.Texts)
            End Using
        Finally
            File.Delete(Path.Combine(folder, "VtT Wide.rdlc"))
        End Try
    End Sub

    ' From the item master: the item's batches, a new batch with its expiry for the item picked, found by its number;
    ' the same batch again is refused.
    <Fact>
    Public Sub BatchWithExpiryIsSavedForAnItemAndFoundAgain()
        Start()
        Scalar("INSERT INTO ItemMaster (ItemCode, ItemName, ItemSalePrice) VALUES ('VtB1', 'VtT Batch Item', 10)")
        Forms.MainTransaction.RefreshTimer.Enabled = False
        Forms.Form1.ItemsHeadToolStripMenuItem.PerformClick()
        Pump()
        Dim i = Forms.ItemFrm, b = Forms.BatchMaster
        i.SearchText2.Text = "VtT Batch Item"
        ClickLink(i.LinkLabel3)
        Assert.True(b.Visible)
        Assert.Equal("VtB1", b.SearchText2.Text)
        b.ItemBtn.PerformClick()
        Key(i, Keys.Enter)
        Assert.Equal({"VtT Batch Item", "VtB1"}, {b.ItemNameTxt.Text, b.ItemCodeTxt.Text})
        Using boxes As New MessageBoxes
            b.BatchNoTxt.Text = "VtT-B7"
            b.ExpiryDatePicker.Value = #6/30/2027#
            b.SaveBtn.PerformClick()
            b.ItemSearchModeComboBox.Text = "By BatchNo"
            b.SearchText2.Text = "VtT-B7"
            Assert.Equal(1, b.BatchNoHeadDataGridView.RowCount)
            Assert.Equal("VtB1", b.BatchNoHeadDataGridView.Rows(0).Cells(0).Value)
            Assert.Equal("2027-06-30", Scalar("SELECT date(ExpiryDate) FROM BatchNoHead WHERE BatChCus2 = 'VtB1' AND BatchNo = 'VtT-B7'"))
            b.BatchNoTxt.Text = "VtT-B7"
            b.SaveBtn.PerformClick()
            Assert.True(WaitFor(Function() boxes.Texts.Count = 2))
            Assert.Equal({"New Batch Created", "This Batch Already Exist"}, boxes.Texts)
        End Using
    End Sub
End Class
