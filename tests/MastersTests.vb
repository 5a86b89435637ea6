Imports System.IO
Imports System.Reflection

' Masters: categories, units, manufacturers, racks, ledger heads and ledger types, opened from the main window's
' menus or the dashboard and driven as a user does; the company screen and its company master.
Public Class MastersTests
    Implements IDisposable

    ' After each test its windows go, so that every test (of any class) starts from the main window alone.
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Every window these tests open is disposed here, including the item screen and the bill,
        ' so no test meets one left open or half-filled by another.
        For Each f As Form In {Forms.CategoryFrm, Forms.UnitFrm, Forms.ManufacturerFrm, Forms.RackMasterFrm, Forms.LedgerTypeFrm, Forms.DocumentsFrm, Forms.HedRptSecletorFrm, Forms.LedgerFrm, Forms.CompanyMaster, Forms.PdateFrm, Forms.MainTransaction, Forms.ItemFrm}
            f.Dispose()
        Next
        ' The company screen's tests choose other data folders: the next test's log-in finds the test company again.
        UseDataFolder(Folder)
    End Sub

    ' Opens a master window from its menu item or dashboard button.
    Private Shared Function Open(Of T As Form)(click As Action, f As Func(Of T)) As T
        ' Start runs before the click and Pump after it, so the window the click opens exists
        ' before f reads the default instance. T gives the caller the form's own type.
        Start()
        click()
        Pump()
        Return f()
    End Function

    <Fact>
    Public Sub CategoriesAreCreatedFoundRenamedEverywhereAndDeletedUnlessUsed()
        Start()
        ' An item and a voucher use 'M12 Fruit' before the category exists. Renaming must then
        ' reach both, and deleting must be refused while they use it.
        Scalar("INSERT INTO ItemMaster (ItemCode, ItemName, ItemCategory) VALUES ('M12C', 'M12 Pear', 'M12 Fruit')")
        Scalar("INSERT INTO Main (MItemCode, MCategory, MVoucherMode) VALUES ('M12C', 'M12 Fruit', 'M12')")
        Dim f = Open(Sub() Forms.Form1.CategoryHeadToolStripMenuItem.PerformClick(), Function() Forms.CategoryFrm)
        Using boxes As New MessageBoxes
            ' Four saves give the first four boxes in order: two new names are saved, the repeated
            ' "M12 Fruit" is a duplicate, and the empty name is refused.
            For Each name In {"M12 Fruit", "M12 Nuts", "M12 Fruit", ""}
                f.NewBtn.PerformClick()
                f.TextBox1.Text = name
                f.SaveBtn.PerformClick()
            Next
            ' Text typed into ComboBox1 moves the grid's current row to that category, which the
            ' assert reads from cell 0.
            f.ComboBox1.Text = "M12 Nuts"
            Assert.Equal("M12 Nuts", f.CategoryMasterDataGridView.CurrentRow.Cells(0).Value)
            f.ComboBox1.Text = "M12 Fruit"
            f.EditBtn.PerformClick()
            f.CategoryNameTextBox1.Text = "M12 Fruits"
            f.Button1.PerformClick()
            f.ComboBox1.Text = "M12 Fruits"
            ' "M12 Fruits" is still used by the item and the voucher, so Button2's delete is
            ' refused.
            f.DeleteBtn.PerformClick()
            f.Button2.PerformClick()
            ' The delete tab stays open, so choosing "M12 Nuts" and pressing Button2 again deletes
            ' that unused category with a "Deleted" box.
            f.ComboBox1.Text = "M12 Nuts"
            f.Button2.PerformClick()
            Assert.Equal({"Saved", "Saved", "This Category already exist.", "Please Enter A Catogory", "Updated", "This Category Asinged Another Vouchers. Can't Delete.", "Deleted"}, boxes.Texts)
        End Using
        Assert.Equal("M12 Fruits", Scalar("SELECT group_concat(CategoryName) FROM CategoryMaster WHERE CategoryName LIKE 'M12%'"))
        Assert.Equal("M12 Fruits", Scalar("SELECT ItemCategory FROM ItemMaster WHERE ItemCode = 'M12C'"))
        Assert.Equal("M12 Fruits", Scalar("SELECT MCategory FROM Main WHERE MItemCode = 'M12C'"))
        ' Button4 hides the category window.
        f.Button4.PerformClick()
        Assert.False(f.Visible)
    End Sub

    <Fact>
    Public Sub UnitsAreCreatedFoundRenamedEverywhereAndDeletedUnlessUsed()
        Start()
        ' Three items use 'M12 Yard', so the rename must update all three, as the count of 3
        ' checks.
        Scalar("INSERT INTO ItemMaster (ItemCode, ItemName, ItemUnit) VALUES ('M12U', 'M12 Rope', 'M12 Yard'), ('M12V', 'M12 Wire', 'M12 Yard'), ('M12W', 'M12 Tape', 'M12 Yard')")
        Scalar("INSERT INTO Main (MItemCode, MUnit, MVoucherMode) VALUES ('M12U', 'M12 Yard', 'M12')")
        ' The dashboard's Button1 comes before UnitBtn. This is the dashboard route into the unit
        ' master, instead of a menu item.
        Forms.MenueRetailFrm.Button1.PerformClick()
        Dim f = Open(Sub() Forms.MenueRetailFrm.UnitBtn.PerformClick(), Function() Forms.UnitFrm)
        Using boxes As New MessageBoxes
            For Each name In {"M12 Yard", "M12 Reel", "M12 Yard", ""}
                f.NewBtn.PerformClick()
                f.TextBox1.Text = name
                f.SaveBtn.PerformClick()
            Next
            ' As with categories, the combo's text moves the grid's current row to "M12 Reel".
            f.ComboBox1.Text = "M12 Reel"
            Assert.Equal("M12 Reel", f.UnitMasterDataGridView.CurrentRow.Cells(0).Value)
            f.ComboBox1.Text = "M12 Yard"
            f.EditBtn.PerformClick()
            f.UnitNameTextBox1.Text = "M12 Metre"
            f.Button1.PerformClick()
            f.ComboBox1.Text = "M12 Metre"
            f.DeleteBtn.PerformClick()
            f.Button2.PerformClick()
            f.ComboBox1.Text = "M12 Reel"
            f.Button2.PerformClick()
            Assert.Equal({"Saved", "Saved", "This Unit already exist.", "Please Enter A Unit", "Updated", "This Unit Asinged Another Vouchers. Can't Delete.", "Deleted"}, boxes.Texts)
        End Using
        Assert.Equal("M12 Metre", Scalar("SELECT group_concat(UnitName) FROM UnitMaster WHERE UnitName LIKE 'M12%'"))
        Assert.Equal(3L, Scalar("SELECT COUNT(*) FROM ItemMaster WHERE ItemUnit = 'M12 Metre'"))
        Assert.Equal("M12 Metre", Scalar("SELECT MUnit FROM Main WHERE MItemCode = 'M12U'"))
    End Sub

    <Fact>
    Public Sub ManufacturersAreCreatedSearchedAndRenamedEverywhere()
        Start()
        Scalar("INSERT INTO ItemMaster (ItemCode, ItemName, ItemManufactureer) VALUES ('M12M', 'M12 Drill', 'M12 Acme')")
        Scalar("INSERT INTO Main (MItemCode, MManufactureerer, MVoucherMode) VALUES ('M12M', 'M12 Acme', 'M12')")
        Dim f = Open(Sub() Forms.Form1.ManufacturarHeadToolStripMenuItem.PerformClick(), Function() Forms.ManufacturerFrm)
        Using boxes As New MessageBoxes
            ' Two new names and a duplicate give the first three boxes. The duplicate's text is
            ' the one asserted below.
            For Each name In {"M12 Acme", "M12 Bolt", "M12 Acme"}
                f.NewBtn.PerformClick()
                f.TextBox1.Text = name
                f.SaveBtn.PerformClick()
            Next
            f.HomeBtn.PerformClick()
            ' "M12 B" matches "M12 Bolt" but not "M12 Acme", leaving one row.
            f.SearchText2.Text = "M12 B"
            Assert.Equal(1, f.ManufacturerMasterDataGridView.RowCount)
            f.SearchText2.Text = "M12 Acme"
            ' Button1 takes the searched manufacturer into EditManufact. EditBtn then saves the
            ' new name and renames it in ItemMaster and Main.
            f.Button1.PerformClick()
            f.EditManufact.Text = "M12 Anvil"
            f.EditBtn.PerformClick()
            Assert.Equal({"New Manufacturar Created", "New Manufacturar Created", "This Rack Already Exist", "Successfully Updated"}, boxes.Texts)
        End Using
        ' ORDER BY 1 in the subquery fixes the order in which group_concat joins the names.
        Assert.Equal("M12 Anvil,M12 Bolt", Scalar("SELECT group_concat(ManufactName) FROM (SELECT ManufactName FROM ManufacturerMaster WHERE ManufactName LIKE 'M12%' ORDER BY 1)"))
        Assert.Equal("M12 Anvil", Scalar("SELECT ItemManufactureer FROM ItemMaster WHERE ItemCode = 'M12M'"))
        Assert.Equal("M12 Anvil", Scalar("SELECT MManufactureerer FROM Main WHERE MItemCode = 'M12M'"))
    End Sub

    <Fact>
    Public Sub RacksAreCreatedSearchedAndRenamedEverywhere()
        Start()
        Scalar("INSERT INTO ItemMaster (ItemCode, ItemName, ItemRack) VALUES ('M12R', 'M12 Saw', 'M12 Top')")
        Scalar("INSERT INTO Main (MItemCode, MRack, MVoucherMode) VALUES ('M12R', 'M12 Top', 'M12')")
        Dim f = Open(Sub() Forms.Form1.RackHeadToolStripMenuItem.PerformClick(), Function() Forms.RackMasterFrm)
        Using boxes As New MessageBoxes
            For Each name In {"M12 Top", "M12 Low", "M12 Top"}
                f.NewBtn.PerformClick()
                f.TextBox1.Text = name
                f.SaveBtn.PerformClick()
            Next
            f.HomeBtn.PerformClick()
            f.SearchText2.Text = "M12 L"
            Assert.Equal(1, f.RackMasterDataGridView.RowCount)
            f.SearchText2.Text = "M12 Top"
            f.Button1.PerformClick()
            ' Renaming "M12 Top" to the existing "M12 Low" is refused with the duplicate box. The
            ' second try, "M12 High", succeeds, which makes five boxes in all.
            f.EditRack.Text = "M12 Low"
            f.EditBtn.PerformClick()
            f.EditRack.Text = "M12 High"
            f.EditBtn.PerformClick()
            Assert.Equal({"New Rack Created", "New Rack Created", "This Rack Already Exist", "This Rack Already Exist", "Successfully Updated"}, boxes.Texts)
        End Using
        Assert.Equal("M12 High,M12 Low", Scalar("SELECT group_concat(RackName) FROM (SELECT RackName FROM RackMaster WHERE RackName LIKE 'M12%' ORDER BY 1)"))
        Assert.Equal("M12 High", Scalar("SELECT ItemRack FROM ItemMaster WHERE ItemCode = 'M12R'"))
        Assert.Equal("M12 High", Scalar("SELECT MRack FROM Main WHERE MItemCode = 'M12R'"))
    End Sub

    ' The item screen's rack link makes a rack in a dialog; the item screen's rack list has it once the dialog closes.
    <Fact>
    Public Sub ARackMadeFromTheItemScreenIsInItsRackList()
        Dim f = Open(Sub() Forms.Form1.ItemsHeadToolStripMenuItem.PerformClick(), Function() Forms.ItemFrm)
        f.NewBtn.PerformClick()
        Dim r = Forms.RackMasterFrm
        Using boxes As New MessageBoxes
            ' The callback runs once RackMasterFrm shows as a dialog. Button4 closes it, so the
            ' ClickLink that opened it returns, and the rack list is checked afterwards.
            WithDialog(r, Sub()
                              r.NewBtn.PerformClick()
                              r.TextBox1.Text = "M12 Bin"
                              r.SaveBtn.PerformClick()
                              r.Button4.PerformClick()
                          End Sub, Sub() ClickLink(f.LinkLabel6))
            Assert.Equal({"New Rack Created"}, boxes.Texts)
        End Using
        ' FindStringExact returns -1 when the entry is absent, so any index of 0 or more means the
        ' new rack reached the item screen's list.
        Assert.True(f.RackCombo.FindStringExact("M12 Bin") >= 0)
    End Sub

    ' A head made on the New tab of the ledger window (name, the same ID, a tax number), saved with F6.
    Private Shared Sub NewHead(f As RetailPlus.LedgerFrm, name As String)
        ' TextBox2 gets the name as the ID as well, so the ID search by "Beta T" and the LedgerID
        ' = LedgerName query both rely on it.
        f.NewBtn.PerformClick()
        f.TextBox1.Text = name
        f.TextBox2.Text = name
        f.TaxReg.Text = "TX " & name
        ' OnKeyDown is protected, so it is called through reflection on the form itself. That
        ' raises KeyDown with F6, and the form saves as it would for a pressed key.
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {New KeyEventArgs(Keys.F6)})
    End Sub

    <Fact>
    Public Sub EachHeadTypeMakesHeadsOfItsTypeAndRefusesAnEmptyOrTakenName()
        Start()
        Dim m = Forms.Form1
        ' menus and types are parallel arrays: index i pairs a head menu with the type its heads
        ' must be saved under.
        Dim menus = {m.SupplierHeadToolStripMenuItem, m.CustomerHeadToolStripMenuItem, m.EmployeeHeadToolStripMenuItem, m.IncomeHeadToolStripMenuItem, m.ExpenseHeadToolStripMenuItem, m.CashHeadToolStripMenuItem, m.BankHeadToolStripMenuItem}
        Dim types = {"SUPPLIER", "CUSTOMER", "EMPLOYEE", "INCOME", "EXPENSE", "CASH", "BANK"}
        Using boxes As New MessageBoxes
            For i = 0 To 6
                Dim menu = menus(i)
                Dim f = Open(Sub() menu.PerformClick(), Function() Forms.LedgerFrm)
                ' The window's title, in upper case, is the type followed by " HEAD", for example
                ' "SUPPLIER HEAD".
                Assert.Equal(types(i) & " HEAD", f.TittleHead.Text.ToUpper())
                NewHead(f, "M12 " & types(i))
                NewHead(f, "M12 Second " & types(i))
                ' Button4 closes the ledger window before the next menu opens it again for the
                ' next type.
                f.Button4.PerformClick()
            Next
            ' Saves made with F6 raise no box, so any text collected here would be an error.
            Assert.Empty(boxes.Texts)
            Forms.MenueRetailFrm.Button1.PerformClick()
            Dim g = Open(Sub() Forms.MenueRetailFrm.LedgersBtn.PerformClick(), Function() Forms.LedgerFrm)
            g.NewBtn.PerformClick()
            ' The dashboard's general ledger window, unlike the head menus, shows the ledger-type
            ' link and lets the type combo be chosen.
            Assert.True(g.LinkLabel1.Visible And g.LedgerTypeCombo.Enabled)
            g.LedgerTypeCombo.Text = "Capital Account"
            g.TextBox1.Text = "M12 Capital"
            g.TextBox2.Text = "M12 Capital"
            ' The capital head is saved with SaveBtn and adds no box, since only two boxes are
            ' expected below.
            g.SaveBtn.PerformClick()
            ' An empty name and ID are refused with the compulsory-fields box.
            NewHead(g, "")
            g.NewBtn.PerformClick()
            ' The existing-name check runs when focus leaves TextBox1. "M12 CASH" was made by the
            ' loop, so moving to TextBox2 raises "Already Exist".
            g.TextBox1.Focus()
            g.TextBox1.Text = "M12 CASH"
            g.TextBox2.Focus()
            Assert.True(WaitFor(Function() boxes.Texts.Count = 2))
            Assert.Equal({"Ledger Name, Ledger ID, Account Group And Account Type is compulsory to fill.", "This Ledger Name Already Exist"}, boxes.Texts)
        End Using
        For Each t In types
            ' For each type, the first head keeps its type and its "TX " tax number, and its
            ' LedgerID equals its name.
            Assert.Equal(t & "|TX M12 " & t, Scalar("SELECT group_concat(LedgerType || '|' || LedTaxNo) FROM LedgerNamesMaster WHERE LedgerName = 'M12 " & t & "' AND LedgerID = LedgerName"))
            Assert.Equal(1L, Scalar("SELECT COUNT(*) FROM LedgerNamesMaster WHERE LedgerName = 'M12 Second " & t & "' AND LedgerType = '" & t & "'"))
        Next
        ' BANK heads are stored with LedgerType2 'Cash/Bank Account'. The capital head gets group
        ' 'Capital Accounts' and 'Normal'.
        Assert.Equal("Cash/Bank Account", Scalar("SELECT LedgerType2 FROM LedgerNamesMaster WHERE LedgerName = 'M12 BANK'"))
        Assert.Equal("Capital Account|Capital Accounts|Normal", Scalar("SELECT LedgerType || '|' || LedgerACGroup || '|' || LedgerType2 FROM LedgerNamesMaster WHERE LedgerName = 'M12 Capital'"))
    End Sub

    <Fact>
    Public Sub AHeadIsSearchedRenamedEverywhereAndDeletedUnlessUsed()
        Start()
        ' The party name is used in Main, MainSingle, LedgerMaster and PmrRcptMain before the head
        ' exists. Renaming must reach all four, and the head can't be deleted.
        Scalar("INSERT INTO Main (MParty, MVoucherMode) VALUES ('M12 Alpha Traders', 'M12')")
        Scalar("INSERT INTO MainSingle (MSParty, MSVoucherMode) VALUES ('M12 Alpha Traders', 'M12')")
        Scalar("INSERT INTO LedgerMaster (LedName, LedVtype) VALUES ('M12 Alpha Traders', 'M12')")
        Scalar("INSERT INTO PmrRcptMain (PRLedger, PRSource, PRVcMode) VALUES ('M12 Alpha Traders', 'Cash', 'M12')")
        Dim f = Open(Sub() Forms.Form1.CustomerHeadToolStripMenuItem.PerformClick(), Function() Forms.LedgerFrm)
        Using boxes As New MessageBoxes
            NewHead(f, "M12 Alpha Traders")
            NewHead(f, "M12 Beta Traders")
            ' Search By ID with "Beta T" finds "M12 Beta Traders", since NewHead gave each head
            ' its name as the ID.
            f.ItemSearchModeComboBox.Text = "Search By ID"
            f.SearchText2.Text = "Beta T"
            Assert.Equal(1, f.LedgerNamesMasterDataGridView.RowCount)
            f.ItemSearchModeComboBox.Text = "Search By Name"
            f.SearchText2.Text = "M12 Alpha"
            f.EditBtn.PerformClick()
            f.LedgerNameTextBox1.Text = "M12 Gamma Traders"
            f.Button1.PerformClick()
            ' Gamma is the renamed head, which vouchers use, so its delete is refused. Beta is
            ' unused and is deleted.
            For Each name In {"M12 Gamma", "M12 Beta"}
                f.SearchText2.Text = name
                f.DeleteBtn.PerformClick()
                f.Button2.PerformClick()
            Next
            Assert.Equal({"Updated", "This Head Asinged Another Vouchers. Can't Delete.", "Deleted"}, boxes.Texts)
        End Using
        Assert.Equal("M12 Gamma Traders", Scalar("SELECT group_concat(LedgerName) FROM LedgerNamesMaster WHERE LedgerName LIKE 'M12 % Traders'"))
        Assert.Equal("M12 Gamma Traders", Scalar("SELECT MParty FROM Main WHERE MVoucherMode = 'M12' AND MParty LIKE 'M12%'"))
        Assert.Equal("M12 Gamma Traders", Scalar("SELECT MSParty FROM MainSingle WHERE MSVoucherMode = 'M12'"))
        Assert.Equal("M12 Gamma Traders", Scalar("SELECT LedName FROM LedgerMaster WHERE LedVtype = 'M12'"))
        ' The receipt row also gets HeadType 'CUSTOMER', the type of the window opened through the
        ' Customer menu.
        Assert.Equal("M12 Gamma Traders|CUSTOMER", Scalar("SELECT PRLedger || '|' || HeadType FROM PmrRcptMain WHERE PRVcMode = 'M12'"))
    End Sub

    <Fact>
    Public Sub AHeadKeepsItsOpeningBalanceCreditLimitAndDocumentsAndShowsItsStatement()
        Dim f = Open(Sub() Forms.Form1.SupplierHeadToolStripMenuItem.PerformClick(), Function() Forms.LedgerFrm)
        Dim img = Path.Combine(Path.GetTempPath(), "m12.bmp")
        Using b As New Bitmap(8, 8)
            b.Save(img)
        End Using
        Using boxes As New MessageBoxes
            NewHead(f, "M12 Delta Supplies")
            f.SearchText2.Text = "M12 Delta"
            ' The opening balance is a credit of 750. Its first save, without a narration, gives
            ' "Please Fill Compleatly". The second, with one, is stored.
            f.OpeningBtn.PerformClick()
            f.DrTxt.Text = "0"
            f.CrTxt.Text = "750"
            f.VcNoTxt.Text = "1"
            f.Button6.PerformClick()
            f.NarrationTxt.Text = "M12 brought forward"
            f.Button6.PerformClick()
            f.CrLimitBtn.PerformClick()
            f.LedgerLimitsTextBox1.Text = "5000"
            f.LedgerTct01ComboBox.Text = "Warn"
            f.Button7.PerformClick()
            f.SearchText2.Text = "M12 Delta"
            Dim docs = Forms.DocumentsFrm
            ' Inside the documents dialog, the file answer is queued before AttachBtn. SaveBtn
            ' stores the attachment and Button3 closes the dialog so WithDialog returns.
            WithDialog(docs, Sub()
                                 AnswerFileDialog(img)
                                 docs.AttachBtn.PerformClick()
                                 docs.SaveBtn.PerformClick()
                                 docs.Button3.PerformClick()
                             End Sub, Sub() f.AttachBtn.PerformClick())
            Assert.Equal({"Please Fill Compleatly", "Saved", "Saved"}, boxes.Texts)
        End Using
        ' The opening entry is stored with LedVtype 'Opening', and its narration is prefixed with
        ' "Opening : ".
        Assert.Equal("Opening|0|750|M12 Delta Supplies|Opening : M12 brought forward", Scalar("SELECT LedVtype || '|' || LedDebit || '|' || LedCredit || '|' || LedName || '|' || LedNarration FROM LedgerMaster WHERE LedName = 'M12 Delta Supplies'"))
        Assert.Equal("5000|Warn", Scalar("SELECT LedgerLimits || '|' || LedgerTct01 FROM LedgerNamesMaster WHERE LedgerName = 'M12 Delta Supplies'"))
        Assert.Equal(1L, Scalar("SELECT COUNT(*) FROM Attach WHERE AtcHead = 'M12 Delta Supplies' AND AtcVcTittle = 'Supplier Head' AND length(AtcAttach) > 0"))
        f = Forms.LedgerFrm
        f.SearchText2.Text = "M12 Delta"
        ' A 750 credit against 0 debit shows as "-750.000": credit comes out negative, with three
        ' decimals.
        Assert.Equal("-750.000", f.LedBal.Text)
        ' StatementBtn opens the statement selector with the searched head's name already chosen.
        f.StatementBtn.PerformClick()
        Assert.True(Forms.HedRptSecletorFrm.Visible)
        Assert.Equal("M12 Delta Supplies", Forms.HedRptSecletorFrm.ComboBox1.Text)
    End Sub

    <Fact>
    Public Sub AHeadWindowIsClosedForAUserWhoseViewIsBlocked()
        Start()
        ' The permission is changed in Form1's in-memory dataset, not in the database. Finally
        ' sets it back to 'Allow' so later tests can open the window.
        Dim perm = Forms.Form1.RPDataDataSet.Tables("UserPermissions").Select("UserName = 'Admin' AND PerVoucher = 'Income Head'")(0)
        perm("PerView") = "Block"
        Try
            Using boxes As New MessageBoxes
                Dim f = Open(Sub() Forms.Form1.IncomeHeadToolStripMenuItem.PerformClick(), Function() Forms.LedgerFrm)
                ' With viewing blocked, the window shows the denial box and disposes itself, which
                ' may happen after Open returns, hence the wait.
                Assert.True(WaitFor(Function() f.IsDisposed))
                Assert.Equal("User Permission Denied", boxes.Texts(0))
            End Using
        Finally
            perm("PerView") = "Allow"
        End Try
    End Sub

    ' The item's tracking window, as the item window opens it, lists the item's vouchers by type and opens one.
    <Fact>
    Public Sub TheItemsTrackingListsItsVouchersByTypeAndOpensOne()
        Start()
        ' Two vouchers for M12T, a sale and a purchase with their own invoice numbers, so the
        ' window lists two rows until it is filtered.
        Scalar("INSERT INTO Main (MItemCode, MVoucherMode, MPurInv, MDate) VALUES ('M12T', 'Sales', 9012, '2024-01-02'), ('M12T', 'Purchase', 9011, '2024-01-01')")
        Dim p = Forms.PdateFrm
        p.MdiParent = Forms.Form1
        p.Show()
        p.TextBox3.Text = "M12T"
        Assert.Equal(2, p.MainDataGridView.RowCount)
        ' SalesBtn makes the current row's mode box read "Sales". PurchaseBtn then leaves the
        ' single purchase row.
        p.SalesBtn.PerformClick()
        Assert.Equal("Sales", p.MVoucherModeTextBox.Text)
        p.PurchaseBtn.PerformClick()
        Assert.Equal(1, p.MainDataGridView.RowCount)
        ' OnDoubleClick is protected, so reflection raises the grid's DoubleClick. That opens the
        ' purchase voucher as MainTransaction with its number, 9011.
        GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(p.MainDataGridView, {EventArgs.Empty})
        Assert.True(Forms.MainTransaction.Visible)
        Assert.Equal("Purchase", Forms.MainTransaction.Text)
        Assert.Equal("9011", Forms.MainTransaction.VcnoSearch.Text)
        ' Button1 clears the type filter, bringing back both rows.
        p.Button1.PerformClick()
        Assert.Equal(2, p.MainDataGridView.RowCount)
    End Sub

    <Fact>
    Public Sub LedgerTypesAreSearchedAddedAndDeletedButNotTwiceOrTheDefaults()
        Dim f = Open(Sub() Forms.Form1.LedgersToolStripMenuItem.PerformClick(), Function() Forms.LedgerFrm)
        Using boxes As New MessageBoxes
            ' Four adds give the first four boxes: two are saved, the repeated "M12 Loans" is a
            ' duplicate, and "M12 Empty" has no group.
            For Each name In {"M12 Loans", "M12 Grants", "M12 Loans", "M12 Empty"}
                ClickLink(f.LinkLabel1)
                Dim t = Forms.LedgerTypeFrm
                t.NewBtn.PerformClick()
                t.TextBox2.Text = name
                ' Only "M12 Empty" is left without an UnderCombo group, which is why it is refused
                ' as incomplete.
                If name <> "M12 Empty" Then t.UnderCombo.Text = "Current Liabilities"
                t.SaveBtn.PerformClick()
                t.Button4.PerformClick()
            Next
            Assert.Equal(2, f.RPDataDataSet.Tables("LedgerTypeMaster").Select("ACGroup LIKE 'M12*'").Length)
            ClickLink(f.LinkLabel1)
            Dim g = Forms.LedgerTypeFrm
            g.SearchText2.Text = "M12 Gr"
            Assert.Equal(1, g.LedgerTypeMasterDataGridView.RowCount)
            ' Answer sets the reply to the confirmation "Do You Want To Delete This ?", so the
            ' search's single row, "M12 Grants", is deleted.
            boxes.Answer = DialogResult.Yes
            g.DeleteBtn.PerformClick()
            ' The default group CASH is refused with its own box, before any confirmation, since
            ' the expected list has only one question.
            g.SearchText2.Text = "CASH"
            g.DeleteBtn.PerformClick()
            Assert.Equal({"Saved", "Saved", "Duplicate Entry", "Please Fill Compleatly", "Do You Want To Delete This ?", "Deleted", "Defauld Group Can't Delete"}, boxes.Texts)
        End Using
        Assert.Equal("M12 Loans|Current Liabilities", Scalar("SELECT group_concat(ACGroup || '|' || LedgerType) FROM LedgerTypeMaster WHERE ACGroup LIKE 'M12%'"))
    End Sub

    <Fact>
    Public Sub TheCompanyScreenChoosesTheLastCompanyAgainAndSetsTheDataLocation()
        Start()
        ' The new data folder holds the two companies. The text file names the last company
        ' chosen, which LoadingFrm selects on opening.
        Dim folder = NewDataFolder("M12 North", "M12 South")
        File.WriteAllText("c:/ComTemp.txt", "M12 South")
        Dim frm As New RetailPlus.LoadingFrm()
        frm.Show()
        Assert.True(WaitFor(Function() frm.CompanyList.Text = "M12 South"))
        ' DataLinkFilal shows the chosen company's file, for example folder & "\M12 South.accdb".
        Assert.Contains(folder & "\M12 South.accdb", frm.DataLinkFilal.Text)
        frm.CompanyList.Text = "M12 North"
        ' Logging in with "M12 North" makes it the remembered company, so the second LoadingFrm
        ' opens on North.
        frm.LoginBtn.PerformClick()
        Forms.LogInFrm.Close()
        frm.Close()
        frm = New RetailPlus.LoadingFrm()
        frm.Show()
        Assert.True(WaitFor(Function() frm.CompanyList.Text = "M12 North"))
        ' LinkLabel2 opens the location panel and disables LoginBtn until Button1 closes the panel
        ' again.
        ClickLink(frm.LinkLabel2)
        Assert.True(frm.Panel1.Visible)
        Assert.False(frm.LoginBtn.Enabled)
        frm.LocType.Text = "Default"
        Assert.False(frm.PathBTN.Visible)
        ' Custom shows the path button, and the path box holds the data folder in use.
        frm.LocType.Text = "Custom"
        Assert.Equal(folder, frm.CustomPathTXT.Text)
        Assert.True(frm.PathBTN.Visible)
        frm.Button1.PerformClick()
        Assert.True(frm.LoginBtn.Enabled)
        frm.Close()
    End Sub

    ' Making a company, copying one and saving the data location end the program (Program.vb runs them as children).
    <Fact>
    Public Sub TheCompanyMasterMakesACompanyFromTheTemplateAndCopiesIt()
        Start()
        ' The company files are made one folder above the template's folder.
        Dim data = Path.Combine(Path.GetDirectoryName(Workspace.Template), "..")
        For Each job In {"newcompany", "copycompany"}
            ' These jobs end the program, so each one runs in a child process started by Child.
            Child(job)
        Next
        ' The names typed in the child are "M12 Made" and "M12-Copy". The files are M12Made.accdb
        ' and M12Copy.accdb, so the space and the hyphen are dropped from the file names.
        Dim made = Path.Combine(data, "M12Made.accdb"), copy = Path.Combine(data, "M12Copy.accdb")
        ' A new company is a byte-for-byte copy of the template.
        Assert.Equal(File.ReadAllBytes(Workspace.Template), File.ReadAllBytes(made))
        Assert.True(File.Exists(copy))
        ' Both files are removed, so a later run can make them again.
        File.Delete(made)
        File.Delete(copy)
        ' The saved path is read first, because saving the Custom location must leave that same
        ' path in the file.
        Dim place = File.ReadAllLines("c:/DordaFenDbPath.txt")(0)
        ' Child returns the job's exit code, which must be 0.
        Assert.Equal(0, Child("savelocation"))
        Assert.Equal({"Custom", place}, File.ReadAllLines("c:/DordaFenDbLocMode.txt").Concat(File.ReadAllLines("c:/DordaFenDbPath.txt")))
    End Sub

    <Fact>
    Public Sub TheCompanyMasterRefusesANameLeftEmpty()
        Start()
        ' The program's folder is the test runner's here; the company master lists its Data folder.
        Directory.CreateDirectory(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Data"))
        Dim c = Forms.CompanyMaster
        Using boxes As New MessageBoxes
            WithDialog(c, Sub()
                              c.NewBtn.PerformClick()
                              ' A name made only of a space and punctuation counts as empty and
                              ' gives "Please Enter New Company Name".
                              c.NewCompanyName.Text = " .-_"
                              c.LoginBtn.PerformClick()
                              c.EditBtn.PerformClick()
                              ' A copy name is given without choosing a source company, so Button1
                              ' refuses with "Pleas Fill Compleatly.". Button4 then closes the
                              ' dialog so WithDialog returns.
                              c.CopyNewCompany.Text = "M12 Copy"
                              c.Button1.PerformClick()
                              c.Button4.PerformClick()
                          End Sub, Sub() ClickLink(Forms.LoadingFrm.LinkLabel1))
            Assert.Equal({"Please Enter New Company Name", "Pleas Fill Compleatly."}, boxes.Texts)
        End Using
    End Sub

    ' A category renamed through the keyboard is renamed in its items and vouchers too.
    <Fact>
    Public Sub ACategoryRenamedAsTypedIsRenamedInItsItemsAndVouchers()
        Start()
        Scalar("INSERT INTO CategoryMaster (CategoryName) VALUES ('M22 Sweets')")
        Scalar("INSERT INTO ItemMaster (ItemCode, ItemName, ItemCategory) VALUES ('M22T', 'M22 Toffee', 'M22 Sweets')")
        Scalar("INSERT INTO Main (MItemCode, MCategory, MVoucherMode) VALUES ('M22T', 'M22 Sweets', 'M22')")
        Dim f = Open(Sub() Forms.Form1.CategoryHeadToolStripMenuItem.PerformClick(), Function() Forms.CategoryFrm)
        Using boxes As New MessageBoxes
            f.ComboBox1.Text = "M22 Sweets"
            f.EditBtn.PerformClick()
            ' Typ enters the new name through the keyboard path instead of setting Text.
            Typ(f.CategoryNameTextBox1, "M22 Candy")
            f.Button1.PerformClick()
            Assert.Equal({"Updated"}, boxes.Texts)
        End Using
        Assert.Equal(1L, Scalar("SELECT COUNT(*) FROM CategoryMaster WHERE CategoryName = 'M22 Candy'"))
        Assert.Equal("M22 Candy", Scalar("SELECT ItemCategory FROM ItemMaster WHERE ItemCode = 'M22T'"))
        Assert.Equal("M22 Candy", Scalar("SELECT MCategory FROM Main WHERE MItemCode = 'M22T'"))
    End Sub

    ' A head's first tax number goes into its own vouchers only, not into every voucher without one.
    <Fact>
    Public Sub AHeadsNewTaxNumberReachesOnlyItsOwnVouchers()
        Start()
        ' The head starts with an empty tax number. Main and MainSingle each get one voucher for
        ' it and one for another party, both with empty tax numbers.
        Scalar("INSERT INTO LedgerNamesMaster (LedgerName, LedgerID, LedgerType, LedgerACGroup, LedgerType2, LedTaxNo) VALUES ('M23 Own Traders', 'M23 Own Traders', 'CUSTOMER', 'Current Assets', 'Normal', '')")
        Scalar("INSERT INTO Main (MParty, MTaxNo, MVoucherMode) VALUES ('M23 Own Traders', '', 'M23'), ('M23 Other Traders', '', 'M23')")
        Scalar("INSERT INTO MainSingle (MSParty, MSTaxNo, MSVoucherMode) VALUES ('M23 Own Traders', '', 'M23'), ('M23 Other Traders', '', 'M23')")
        Dim f = Open(Sub() Forms.Form1.CustomerHeadToolStripMenuItem.PerformClick(), Function() Forms.LedgerFrm)
        Using boxes As New MessageBoxes
            f.SearchText2.Text = "M23 Own"
            f.EditBtn.PerformClick()
            f.LedTaxNoTextBox2.Text = "TX M23"
            f.Button1.PerformClick()
            Assert.Equal({"Updated"}, boxes.Texts)
        End Using
        ' Only the head's own voucher gets "TX M23". The other party's stays empty, which shows as
        ' "M23 Other Traders|".
        Assert.Equal("M23 Other Traders|,M23 Own Traders|TX M23", Scalar("SELECT group_concat(MParty || '|' || MTaxNo) FROM (SELECT MParty, MTaxNo FROM Main WHERE MVoucherMode = 'M23' ORDER BY 1)"))
        Assert.Equal("M23 Other Traders|,M23 Own Traders|TX M23", Scalar("SELECT group_concat(MSParty || '|' || MSTaxNo) FROM (SELECT MSParty, MSTaxNo FROM MainSingle WHERE MSVoucherMode = 'M23' ORDER BY 1)"))
    End Sub

    ' A head whose name has an apostrophe is made, found and deleted.
    <Fact>
    Public Sub AHeadNamedWithAnApostropheIsMadeAndDeleted()
        Dim f = Open(Sub() Forms.Form1.CustomerHeadToolStripMenuItem.PerformClick(), Function() Forms.LedgerFrm)
        Using boxes As New MessageBoxes
            ' The apostrophe must survive saving, searching and deleting. The check below doubles
            ' it, as an SQL literal needs.
            NewHead(f, "M23 O'Neil")
            f.SearchText2.Text = "M23 O'Neil"
            f.DeleteBtn.PerformClick()
            f.Button2.PerformClick()
            Assert.Equal({"Deleted"}, boxes.Texts)
        End Using
        ' Doubling the apostrophe ('') is how a quote is written inside an SQL string literal.
        Assert.Equal(0L, Scalar("SELECT COUNT(*) FROM LedgerNamesMaster WHERE LedgerName = 'M23 O''Neil'"))
    End Sub

    ' A unit that could not be deleted is still renamed in all its items afterwards.
    <Fact>
    Public Sub AUnitThatCouldNotBeDeletedIsRenamedInAllItsItems()
        Start()
        Scalar("INSERT INTO UnitMaster (UnitName) VALUES ('M23 Box'), ('M23 Crate')")
        ' Each unit is used by one item. Deleting 'M23 Crate' is refused, and 'M23 Box' is renamed
        ' afterwards in the same window.
        Scalar("INSERT INTO ItemMaster (ItemCode, ItemName, ItemUnit) VALUES ('M23A', 'M23 Nails', 'M23 Box'), ('M23B', 'M23 Screws', 'M23 Crate')")
        Forms.MenueRetailFrm.Button1.PerformClick()
        Dim f = Open(Sub() Forms.MenueRetailFrm.UnitBtn.PerformClick(), Function() Forms.UnitFrm)
        Using boxes As New MessageBoxes
            f.ComboBox1.Text = "M23 Crate"
            f.DeleteBtn.PerformClick()
            f.Button2.PerformClick()
            f.ComboBox1.Text = "M23 Box"
            f.EditBtn.PerformClick()
            f.UnitNameTextBox1.Text = "M23 Carton"
            f.Button1.PerformClick()
            Assert.Equal({"This Unit Asinged Another Vouchers. Can't Delete.", "Updated"}, boxes.Texts)
        End Using
        ' The refused delete must not stop the later rename from reaching M23A.
        Assert.Equal("M23 Carton", Scalar("SELECT ItemUnit FROM ItemMaster WHERE ItemCode = 'M23A'"))
    End Sub
End Class

' The company master's and the data location's jobs, which end with End: run by Program.Main in a child process.
Friend Module MastersChildren
    ''' <summary>
    ''' Opening the company master through LinkLabel1 blocks until it closes. The timer's tick runs
    ''' inside that wait every 50 ms, and it returns early while the master is hidden.
    ''' </summary>
    Public Sub Run(job As String)
        Dim c = Forms.CompanyMaster
        Forms.LoadingFrm.Show()
        Dim drive As New Timer With {.Interval = 50, .Enabled = True}
        AddHandler drive.Tick, Sub()
                                   If Not c.Visible Then Return
                                   ' The timer stops on its first tick with the master visible, so
                                   ' the job's clicks run once.
                                   drive.Stop()
                                   ' newcompany first makes "M12 Made" from the template. Both
                                   ' jobs then copy "M12Made" as "M12-Copy", so copycompany
                                   ' depends on newcompany having run before it.
                                   If job = "newcompany" Then
                                       c.NewBtn.PerformClick()
                                       c.NewCompanyName.Text = "M12 Made"
                                       c.LoginBtn.PerformClick()
                                   End If
                                   c.EditBtn.PerformClick()
                                   c.CompanyList.Text = "M12Made"
                                   c.CopyNewCompany.Text = "M12-Copy"
                                   c.Button1.PerformClick()
                               End Sub
        ' savelocation never opens the company master, so the timer's handler keeps returning
        ' early. The job opens the location panel, chooses Custom and saves it.
        If job = "savelocation" Then
            ClickLink(Forms.LoadingFrm.LinkLabel2)
            Forms.LoadingFrm.LocType.Text = "Custom"
            Forms.LoadingFrm.SaveLocBtn.PerformClick()
        Else
            ClickLink(Forms.LoadingFrm.LinkLabel1)
        End If
    End Sub
End Module
