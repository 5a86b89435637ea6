' Items: the item master (ItemFrm) opened from the main window's menu or the dashboard, driven as a user does.
Public Class ItemTests

    ''' <summary>
    ''' Start comes first, then the main window's Items menu item; Pump runs after the click so the
    ''' window it opens is up before the default ItemFrm instance is read back from Forms and
    ''' returned.
    ''' </summary>
    Private Shared Function OpenItems() As Global.RetailPlus.ItemFrm
        Start()
        Forms.Form1.ItemsHeadToolStripMenuItem.PerformClick()
        Pump()
        Return Forms.ItemFrm
    End Function

    ' Types a new item on the New tab and saves it (SaveBtn); the form rebuilds itself afterwards.
    Private Shared Sub NewItem(f As Global.RetailPlus.ItemFrm, name As String, code As String)
        ' NewBtn moves to the New tab first, so the boxes filled below belong to a fresh item.
        ' Only name, code, sale price and description are typed; the mode is left to the form, and
        ' the first test finds it saved as 'Goods'.
        f.NewBtn.PerformClick()
        f.ItemNameText.Text = name
        f.ItemCodeTxt.Text = code
        ' The typed price "12.5" is what the first test reads back from ItemSalePrice as 12.5.
        f.SaleTxt.Text = "12.5"
        f.DescripTxt.Text = name & " desc"
        ' A successful save shows one "Saved" box, which is how the tests count saves. An empty
        ' name shows the compulsory-fields box instead and nothing is stored.
        f.SaveBtn.PerformClick()
    End Sub

    ' Chooses an item in the search list by its name, as the edit and delete tabs show the chosen one.
    Private Shared Sub Choose(f As Global.RetailPlus.ItemFrm, name As String)
        ' HomeBtn returns to the search list. Text typed into SearchText2 filters
        ' ItemMasterDataGridView by name, so a partial name such as "Banan" leaves just the
        ' matching item.
        f.HomeBtn.PerformClick()
        f.SearchText2.Text = name
    End Sub

    ' Runs an action that opens a dialog, closes the dialog once it shows and tells whether it was modal.
    Private Shared Function Dialog(open As Action, dlg As Form) As Boolean
        ' The flag is set inside the callback, while the dialog is still showing and before Close
        ' ends it.
        Dim modal As Boolean
        ' WithDialog's arguments are the dialog, what to do once it shows, and the action that
        ' opens it. The opener's call returns only after the callback has closed the dialog.
        WithDialog(dlg, Sub()
                            modal = dlg.Modal
                            dlg.Close()
                        End Sub, open)
        Return modal
    End Function

    <Fact>
    Public Sub ItemsAreCreatedAndFoundByNameCodeAndDescription()
        Dim f = OpenItems()
        Using boxes As New MessageBoxes
            NewItem(f, "I12 Apple", "I12A")
            NewItem(f, "I12 Banana", "I12B")
            ' Both items are new, so each save yields a "Saved" box, in order.
            Assert.Equal({"Saved", "Saved"}, boxes.Texts)
        End Using
        ' NewItem never sets ItemMode, so matching 'Goods' here checks the mode the form saves by
        ' default. CDbl makes the comparison independent of the numeric type the column comes back
        ' as.
        Assert.Equal(12.5, CDbl(Scalar("SELECT ItemSalePrice FROM ItemMaster WHERE ItemCode = 'I12B' AND ItemName = 'I12 Banana' AND ItemMode = 'Goods'")))
        ' The expected 2L is a Long because COUNT(*) comes back as one, and Assert.Equal compares
        ' the boxed types as well as the values.
        Assert.Equal(2L, Scalar("SELECT COUNT(*) FROM ItemMaster WHERE ItemCode IN ('I12A', 'I12B')"))
        ' "Banan" matches "I12 Banana" but not "I12 Apple", so one row remains, and column 0 holds
        ' its code.
        Choose(f, "Banan")
        Assert.Equal("I12B", f.ItemMasterDataGridView.Rows(0).Cells(0).Value)
        Assert.Equal(1, f.ItemMasterDataGridView.RowCount)
        ' With smart search on, the code box finds by code. Column 1 holds the name, so "I12A"
        ' puts "I12 Apple" in the first row.
        f.SmartSerchChk.Checked = True
        f.SmartSerchCodeTxt.Text = "I12A"
        Assert.Equal("I12 Apple", f.ItemMasterDataGridView.Rows(0).Cells(1).Value)
        ' A name prefix in the smart name box re-filters: "I12 B" brings I12B to the first row.
        f.SmartSerchTxt.Text = "I12 B"
        Assert.Equal("I12B", f.ItemMasterDataGridView.Rows(0).Cells(0).Value)
        ' SeaDiscrip switches to description search. "Apple desc" is the description NewItem typed
        ' for "I12 Apple" (name & " desc").
        f.SeaDiscrip.PerformClick()
        f.SearchDiscTxt.Text = "Apple desc"
        Assert.Equal("I12A", f.ItemMasterDataGridView.Rows(0).Cells(0).Value)
        ' Smart search is switched off again so the form's search state goes back to the plain
        ' name search.
        f.SmartSerchChk.Checked = False
        ' This is the dashboard route to the same screen. It must bring back the existing ItemFrm,
        ' which is checked by its Visible flag.
        Forms.MenueRetailFrm.Button1.PerformClick()
        Forms.MenueRetailFrm.ItemHedBtn.PerformClick()
        Assert.True(f.Visible)
    End Sub

    <Fact>
    Public Sub AnItemWithoutANameOrWithAnExistingCodeIsRefused()
        Dim f = OpenItems()
        Using boxes As New MessageBoxes
            NewItem(f, "I12 Fig", "I12F")
            ' An empty name with a fresh code is refused with the compulsory-fields box. The final
            ' count checks that I12G never reached the table.
            NewItem(f, "", "I12G")
            f.NewBtn.PerformClick()
            f.ItemNameText.Text = "I12 Fig Two"
            ' The duplicate-code check fires when focus leaves the code box, not on save. So the
            ' code box is focused, given the existing code "I12F", and then left by focusing the
            ' name box.
            f.ItemCodeTxt.Focus()
            f.ItemCodeTxt.Text = "I12F"
            f.ItemNameText.Focus()
            ' The third box comes from the focus change and may not be shown yet when Focus
            ' returns, so the test waits for it instead of reading the texts at once.
            Assert.True(WaitFor(Function() boxes.Texts.Count = 3))
            Assert.Equal({"Saved", "Item Name, Item Code And Mode Of Items Is Compulsory. Please Verify.", "This item code already exist."}, boxes.Texts)
        End Using
        ' Neither refused entry (the empty-name I12G nor "I12 Fig Two" with the taken code) is in
        ' ItemMaster.
        Assert.Equal(0L, Scalar("SELECT COUNT(*) FROM ItemMaster WHERE ItemCode = 'I12G' OR ItemName = 'I12 Fig Two'"))
    End Sub

    <Fact>
    Public Sub AnEditedItemIsRenamedInItsVouchersToo()
        Dim f = OpenItems()
        Using boxes As New MessageBoxes
            NewItem(f, "I12 Cherry", "I12C")
            ' A voucher row in Main uses the item's code and name. It is written straight to the
            ' table, which is why RefreshBtn reloads the form's data next.
            Scalar("INSERT INTO Main (MItemCode, MItemName, MVoucherMode) VALUES ('I12C', 'I12 Cherry', 'Sales')")
            f.RefreshBtn.PerformClick()
            Choose(f, "I12 Cherry")
            ' EditBtn opens the edit tab on the chosen item. Its own boxes (ItemNameTextBox1,
            ' ItemSalePriceTextBox1) are separate from the New tab's, and Button1 saves them with
            ' an "Updated" box.
            f.EditBtn.PerformClick()
            f.ItemSalePriceTextBox1.Text = "20"
            f.ItemNameTextBox1.Text = "I12 Morello"
            f.Button1.PerformClick()
            Assert.Equal({"Saved", "Updated"}, boxes.Texts)
        End Using
        Assert.Equal(20.0, CDbl(Scalar("SELECT ItemSalePrice FROM ItemMaster WHERE ItemCode = 'I12C' AND ItemName = 'I12 Morello'")))
        ' The voucher row is found by the unchanged code, and its MItemName has followed the
        ' rename from "I12 Cherry" to "I12 Morello".
        Assert.Equal("I12 Morello", Scalar("SELECT MItemName FROM Main WHERE MItemCode = 'I12C'"))
    End Sub

    <Fact>
    Public Sub AnItemIsDeletedUnlessAVoucherUsesIt()
        Dim f = OpenItems()
        Using boxes As New MessageBoxes
            NewItem(f, "I12 Date", "I12D")
            NewItem(f, "I12 Elder", "I12E")
            ' Only I12E gets a voucher row, so deleting I12D succeeds and deleting I12E is
            ' refused.
            Scalar("INSERT INTO Main (MItemCode, MItemName, MVoucherMode) VALUES ('I12E', 'I12 Elder', 'Sales')")
            f.RefreshBtn.PerformClick()
            Choose(f, "I12 Date")
            ' DeleteBtn opens the delete tab on the chosen item and Button3 confirms, giving
            ' "Deleted" for I12D and the refusal text for I12E, in that order.
            f.DeleteBtn.PerformClick()
            f.Button3.PerformClick()
            Choose(f, "I12 Elder")
            f.DeleteBtn.PerformClick()
            f.Button3.PerformClick()
            Assert.Equal({"Saved", "Saved", "Deleted", "This Item Asinged Another Vouchers. Can't Delete."}, boxes.Texts)
        End Using
        Assert.Equal(0L, Scalar("SELECT COUNT(*) FROM ItemMaster WHERE ItemCode = 'I12D'"))
        Assert.Equal(1L, Scalar("SELECT COUNT(*) FROM ItemMaster WHERE ItemCode = 'I12E'"))
    End Sub

    <Fact>
    Public Sub AnItemKeepsItsImageAndItsUnitConversions()
        Start()
        ' 'Unit Conversion' is the unit whose choice shows the conversion link on the New tab, as
        ' asserted further down.
        Scalar("INSERT INTO UnitMaster (UnitName) VALUES ('I12 Box'), ('Unit Conversion')")
        Scalar("INSERT INTO ItemMaster (ItemCode, ItemName) VALUES ('I12J', 'I12 Jam')")
        Dim f = OpenItems()
        ' The unit and item were inserted directly, so RefreshBtn reloads the lists before any tab
        ' reads them.
        f.RefreshBtn.PerformClick()
        ' The edit tab, once seen, follows the new item's unit (the two unit lists share one list).
        f.EditBtn.PerformClick()
        ' An 8 by 8 bitmap written to the temp folder serves as the image file that the file
        ' dialog will hand back.
        Dim img = IO.Path.Combine(IO.Path.GetTempPath(), "i12.bmp")
        Using b As New Bitmap(8, 8)
            b.Save(img)
        End Using
        Using boxes As New MessageBoxes
            f.NewBtn.PerformClick()
            f.ItemNameText.Text = "I12 Grape"
            f.ItemCodeTxt.Text = "I12H"
            ' Choosing the 'Unit Conversion' unit makes LinkLabel1 visible. Clicking it fills the
            ' conversion grid.
            f.ComboBox1.Text = "Unit Conversion"
            Assert.True(f.LinkLabel1.Visible)
            ClickLink(f.LinkLabel1)
            ' The grid gets four rows, which the final query finds as BIG BOX, BOX, PACK and PCS
            ' in ID order. Row 1 is BOX, so 12 in column 2 becomes BOX's ConvQty of 12.
            Assert.Equal(4, f.UnitConversionDataGridView.RowCount)
            f.UnitConversionDataGridView.Rows(1).Cells(2).Value = 12
            ' The answer is queued before the click, so the file dialog that AddImageBtn opens
            ' returns img at once.
            AnswerFileDialog(img)
            f.AddImageBtn.PerformClick()
            Assert.NotNull(f.PictureBox1.Image)
            f.SaveBtn.PerformClick()
            Assert.Equal({"Saved"}, boxes.Texts)
        End Using
        ' Saving with the conversion unit marks the item's ItemConversion as
        ' 'UnitConversionEnabled'. The next query checks that the image bytes were stored.
        Assert.Equal("UnitConversionEnabled", Scalar("SELECT ItemConversion FROM ItemMaster WHERE ItemCode = 'I12H'"))
        Assert.Equal(1L, Scalar("SELECT COUNT(*) FROM ItemMaster WHERE ItemCode = 'I12H' AND length(ItemImage) > 0"))
        Assert.Equal("BIG BOX,BOX,PACK,PCS", Scalar("SELECT group_concat(CunversionHead) FROM (SELECT CunversionHead FROM UnitConversion WHERE UnitConvItemCode = 'I12H' ORDER BY ID)"))
        Assert.Equal(12.0, CDbl(Scalar("SELECT ConvQty FROM UnitConversion WHERE UnitConvItemCode = 'I12H' AND CunversionHead = 'BOX'")))
    End Sub

    <Fact>
    Public Sub TheItemScreenOpensItsMastersAndTheItemsTracking()
        Dim f = OpenItems()
        Using boxes As New MessageBoxes
            NewItem(f, "I12 Kiwi", "I12K")
        End Using
        f.NewBtn.PerformClick()
        ' Dialog returns the form's Modal flag. Each master link (unit, manufacturer, rack) and
        ' the category button must open its window as a modal dialog, and the form's name labels
        ' any failure.
        Assert.True(Dialog(Sub() ClickLink(f.LinkLabel4), Forms.UnitFrm), "UnitFrm")
        Assert.True(Dialog(Sub() ClickLink(f.LinkLabel5), Forms.ManufacturerFrm), "ManufacturerFrm")
        Assert.True(Dialog(Sub() ClickLink(f.LinkLabel6), Forms.RackMasterFrm), "RackMasterFrm")
        Assert.True(Dialog(Sub() f.CategoryBtn.PerformClick(), Forms.CategoryFrm), "CategoryFrm")
        ' The chosen item's code is what TDatails hands to the tracking window: PdateFrm opens
        ' with "I12K" in TextBox3.
        Choose(f, "I12 Kiwi")
        f.TDatails.PerformClick()
        Assert.True(Forms.PdateFrm.Visible)
        Assert.Equal("I12K", Forms.PdateFrm.TextBox3.Text)
        Forms.PdateFrm.Close()
    End Sub

    ' Opened from a bill, the item screen closes once a new item is saved, and the bill's item list has the new item.
    <Fact>
    Public Sub ANewItemSavedFromABillClosesTheItemScreenAndReachesTheBill()
        Start()
        ' Any bill left from an earlier test is disposed, so the menu click below builds a fresh
        ' one.
        Forms.MainTransaction.Dispose()
        Forms.Form1.SalesPOSBillingToolStripMenuItem.PerformClick()
        Dim m = Forms.MainTransaction
        Try
            ' The bill counts as loaded once it is visible, its refresh timer has stopped and a
            ' voucher number is filled in. Before that, Button12 could act on a half-loaded bill.
            Assert.True(WaitFor(Function() m.Visible AndAlso Not m.RefreshTimer.Enabled AndAlso m.VcNoMain.Text <> ""), "voucher not loaded")
            ' Button12 opens the item screen from the bill. After one save the screen disposes
            ' itself, which IsDisposed checks.
            m.Button12.PerformClick()
            Dim f = Forms.ItemFrm
            Assert.True(f.Visible)
            Using boxes As New MessageBoxes
                NewItem(f, "I27 Fig", "I27F")
                Assert.Equal({"Saved"}, boxes.Texts)
            End Using
            Assert.True(f.IsDisposed)
            ' The bill's own dataset, not just the database, holds a row for the new code, so the
            ' bill's item list can offer it.
            Assert.Equal(1, m.RPDataDataSet.Tables("ItemMaster").Select("ItemCode = 'I27F'").Length)
        Finally
            ' Disposing the bill in Finally keeps a failed assert from leaving it open for later
            ' tests.
            m.Dispose()
        End Try
    End Sub

    ' Each of the four conversion rows of a new item is clicked and filled, and all four are saved.
    <Fact>
    Public Sub EachUnitConversionRowIsClickedAndFilled()
        Start()
        ' The unit is inserted only when missing, because another test may already have added
        ' 'Unit Conversion'.
        Scalar("INSERT INTO UnitMaster (UnitName) SELECT 'Unit Conversion' WHERE NOT EXISTS (SELECT 1 FROM UnitMaster WHERE UnitName = 'Unit Conversion')")
        Dim f = OpenItems()
        f.RefreshBtn.PerformClick()
        Using boxes As New MessageBoxes
            f.NewBtn.PerformClick()
            f.ItemNameText.Text = "I12 Melon"
            f.ItemCodeTxt.Text = "I12M"
            f.ComboBox1.Text = "Unit Conversion"
            ClickLink(f.LinkLabel1)
            Dim g = f.UnitConversionDataGridView
            ' Each row is filled through its editing control, as a typing user would. Row i gets 4
            ' - i, so BIG BOX 4, BOX 3, PACK 2 and PCS 1, matching the final query.
            For i = 0 To 3
                g.CurrentCell = g.Rows(i).Cells(2)
                ' BeginEdit(True) selects the cell's text so the new value replaces it, and
                ' EndEdit commits it to the cell before the next row becomes current.
                g.BeginEdit(True)
                g.EditingControl.Text = (4 - i).ToString()
                g.EndEdit()
            Next
            f.SaveBtn.PerformClick()
            Assert.Equal({"Saved"}, boxes.Texts)
        End Using
        ' CAST AS INTEGER makes the quantities print as 4, 3, 2 and 1 rather than as decimals.
        Assert.Equal("BIG BOX 4,BOX 3,PACK 2,PCS 1", Scalar("SELECT group_concat(CunversionHead || ' ' || CAST(ConvQty AS INTEGER)) FROM (SELECT * FROM UnitConversion WHERE UnitConvItemCode = 'I12M' ORDER BY ID)"))
    End Sub

    ' An item found by a search and edited through the keyboard is saved as typed (the edited row stays in the search).
    <Fact>
    Public Sub AnItemFoundByASearchIsSavedAsTyped()
        Start()
        ' Both items share the prefix "I22 Choc", so the search below leaves two rows. Row 1 is
        ' I22B ("I22 Choc Milk"), as the final queries confirm.
        Scalar("INSERT INTO ItemMaster (ItemCode, ItemName, ItemSalePrice) VALUES ('I22A', 'I22 Choc Bar', 10), ('I22B', 'I22 Choc Milk', 20)")
        Dim f = OpenItems()
        f.RefreshBtn.PerformClick()
        Using boxes As New MessageBoxes
            Typ(f.SearchText2, "I22 Choc")
            ' Making row 1 current picks I22B for the edit tab. I22A must stay "I22 Choc Bar".
            f.ItemMasterDataGridView.CurrentCell = f.ItemMasterDataGridView.Rows(1).Cells(0)
            f.EditBtn.PerformClick()
            Typ(f.ItemNameTextBox1, "I22 Cocoa Drink")
            Typ(f.ItemSalePriceTextBox1, "25")
            f.Button1.PerformClick()
            Assert.Equal({"Updated"}, boxes.Texts)
        End Using
        Assert.Equal("I22 Choc Bar,I22 Cocoa Drink", Scalar("SELECT group_concat(ItemName) FROM (SELECT ItemName FROM ItemMaster WHERE ItemCode LIKE 'I22%' ORDER BY ItemCode)"))
        Assert.Equal(25.0, CDbl(Scalar("SELECT ItemSalePrice FROM ItemMaster WHERE ItemCode = 'I22B'")))
    End Sub

    ' The New tab's unit, category and manufacturer, chosen before the item's name and code are typed, are saved as chosen
    ' (the code's leaving empties the item list, and with it the edit tab's boxes, which share those lists).
    <Fact>
    Public Sub ANewItemKeepsTheChoicesMadeBeforeItsCodeIsTyped()
        Start()
        Scalar("INSERT INTO UnitMaster (UnitName) VALUES ('I22 Nos'), ('I22 Kg')")
        Scalar("INSERT INTO CategoryMaster (CategoryName) VALUES ('I22 Drinks'), ('I22 Snacks')")
        Scalar("INSERT INTO ManufacturerMaster (ManufactName) VALUES ('I22 Nestle'), ('I22 Amul')")
        Dim f = OpenItems()
        f.RefreshBtn.PerformClick()
        Using boxes As New MessageBoxes
            f.NewBtn.PerformClick()
            ' FindStringExact gives the index of the exact entry, so each box is set by selection
            ' rather than by typed text.
            f.ComboBox1.SelectedIndex = f.ComboBox1.FindStringExact("I22 Kg")
            f.ComboBox3.SelectedIndex = f.ComboBox3.FindStringExact("I22 Snacks")
            f.ManufactCombo.SelectedIndex = f.ManufactCombo.FindStringExact("I22 Amul")
            Typ(f.ItemNameText, "I22 Rice Cake")
            Typ(f.ItemCodeTxt, "I22R")
            Typ(f.SaleTxt, "50")
            f.SaveBtn.PerformClick()
            Assert.Equal({"Saved"}, boxes.Texts)
        End Using
        ' The three choices come back joined by '|', in the order unit, category, manufacturer.
        Assert.Equal("I22 Kg|I22 Snacks|I22 Amul", Scalar("SELECT ItemUnit || '|' || ItemCategory || '|' || ItemManufactureer FROM ItemMaster WHERE ItemCode = 'I22R'"))
    End Sub
End Class
