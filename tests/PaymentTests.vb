Imports System.IO

' Money vouchers (PaymentFrm2): receipt, payment, contra and journal, from Form1's menus and the dashboard.
Public Class PaymentTests
    ''' <summary>
    ''' Shared by every test in the class, so the two ledger heads are inserted once per run rather
    ''' than once per test; Prepare sets it before the insert.
    ''' </summary>
    Private Shared prepared As Boolean

    ' A customer and a supplier head, through the program's own TableAdapter.
    Private Shared Sub Prepare()
        ' Start runs on every call, before the flag check, so each test gets it even when the
        ' heads already exist.
        Start()
        If prepared Then Return
        prepared = True
        Dim ds As New RetailPlus.RPDataDataSet(), ta As New RetailPlus.RPDataDataSetTableAdapters.LedgerNamesMasterTableAdapter()
        ' The adapter uses the connection string held by the program's loading window, so the rows
        ' go to the same database the program reads.
        ta.Connection.ConnectionString = Forms.LoadingFrm.DataLinkFilal.Text
        ' Each entry is "name|group": splitting on '|' gives p(0) as the head name (written to two
        ' columns) and p(1) as its group, e.g. "PayT Supplier|SUPPLIER" gives "PayT Supplier" and
        ' "SUPPLIER"; the first column is given Nothing.
        For Each head In {"PayT Customer|CUSTOMER", "PayT Supplier|SUPPLIER"}
            Dim p = head.Split("|"c)
            ds.Tables("LedgerNamesMaster").Rows.Add(Nothing, p(0), p(0), "", p(1), "", 0, "", "", "", "Normal")
        Next
        ' Update writes both Added rows to the database as inserts.
        ta.Update(ds)
    End Sub

    ' A head's balance as its ledger rows give it (debit less credit).
    Private Shared Function Balance(head As String) As Decimal
        ' ifnull makes a head with no ledger rows read 0 rather than null. For example, a debit of
        ' 500 and a credit of 150 give 350.
        Return CDec(Scalar("SELECT ifnull(sum(LedDebit - LedCredit), 0) FROM LedgerMaster WHERE LedName = '" & head & "'"))
    End Function

    ''' <summary>
    ''' Counts the files in the PDF folder under the user profile; PrintAndClose compares the count
    ''' before and after to see that a new printout appeared.
    ''' </summary>
    Private Shared Function Pdfs() As Integer
        Return Directory.GetFiles(Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")).Length
    End Function

    ' Prints the open print window on the default printer (PDF), accepting the print dialog, and closes the window.
    Private Shared Sub PrintAndClose()
        ' The count is taken before printing, so only a file added by this print satisfies the
        ' wait below.
        Dim before = Pdfs()
        ' The print dialog is modal, so ViewReport's click does not return until it closes; timer
        ' ticks still run inside that modal loop and press the accept button of any modal window.
        ' The Using block disposes the timer once the click returns, so later dialogs are not
        ' accepted.
        Using accept As New Timer With {.Interval = 100, .Enabled = True}
            AddHandler accept.Tick, Sub() Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal AndAlso f.AcceptButton IsNot Nothing).ToList().ForEach(Sub(f) f.AcceptButton.PerformClick())
            Forms.PmtRptPrintForm.ViewReport.PerformClick()
        End Using
        ' The program must write a new file into the PDF folder; the result of WaitFor is asserted
        ' with a message.
        Assert.True(WaitFor(Function() Pdfs() > before, 30), "no PDF printed")
        Forms.PmtRptPrintForm.Button4.PerformClick()
        Pump(200)
    End Sub

    ' Opens a voucher window (menu item or dashboard button; one that a failed test left open is dropped first) and
    ' waits until it is the active one.
    Private Shared Function Open(click As Action) As RetailPlus.PaymentFrm2
        ' Disposing first means the click below must open a new window, and the wait checks that
        ' new window.
        Forms.PaymentFrm2.Dispose()
        click()
        ' The voucher window is an MDI child of Form1; the wait ends when it becomes the active
        ' child.
        WaitFor(Function() Forms.Form1.ActiveMdiChild Is Forms.PaymentFrm2, 3)
        Return Forms.PaymentFrm2
    End Function

    ' Adds one line to the voucher; empty heads keep what the window or its opener chose.
    Private Shared Sub AddLine(f As RetailPlus.PaymentFrm2, from As String, [to] As String, amount As String)
        ' An empty head skips the assignment. The dashboard payment and contra tests pass "" and
        ' then check Cash and Bank, so they rely on the heads the window preselects.
        If from <> "" Then f.PayFromCombo.Text = from
        If [to] <> "" Then f.LedgerCombo.Text = [to]
        f.DescriptionTxt.Text = "PayT"
        f.AmountTxt.Text = amount
        ' A refused line never reaches the grid and raises a message box instead (see the
        ' empty-voucher test).
        f.AddBtn.PerformClick()
    End Sub

    ' Saves a one-line voucher with its amount in words; the print window opens on saving: prints it and closes the
    ' voucher window that closing the print window opens again. Gives the voucher's number.
    Private Shared Function Save(click As Action, from As String, [to] As String, amount As String) As Integer
        ' The box handler is created before the window opens, so every box raised during the flow
        ' is answered Yes and recorded; Using stops its timer on every exit, including the Return
        ' below.
        Using boxes As New MessageBoxes With {.Answer = DialogResult.Yes}
            ' The type (e.g. "Receipt") and number are read before saving, because saving can move
            ' the window on to the next number (see the settings test, where it becomes no + 1).
            Dim f = Open(click), kind = f.HedderLabel.Text, no = CInt(f.VCNoTxt.Text)
            AddLine(f, from, [to], amount)
            ' The words are written asynchronously and end in " Only", e.g. "Seventy Seven Dollars
            ' Only", so the test waits for them before saving.
            Assert.True(WaitFor(Function() f.InWords.Text.EndsWith(" Only")), "no amount in words")
            f.SaveBtn2.PerformClick()
            Assert.True(WaitFor(Function() Forms.PmtRptPrintForm.Visible), "print window not opened")
            ' The stored words must match the window's words, with the row found by voucher number
            ' and type.
            Assert.Equal(f.InWords.Text, Scalar("SELECT PRInword FROM PmtRcptSingle WHERE PRVcNo = " & no & " AND PRVcType = '" & kind & "'"))
            Assert.Equal(1, Forms.PmtRptPrintForm.PmrRcptMainBindingSource.Count)
            PrintAndClose()
            ' If the voucher window has reopened after the print window closed, Button2 closes it;
            ' its "close this voucher" question is answered Yes.
            If Forms.PaymentFrm2.Visible Then Forms.PaymentFrm2.Button2.PerformClick()
            ' The close question is the only box allowed, in any number including none.
            Assert.All(boxes.Texts, Sub(t) Assert.Equal("Do You Want To Close This Voucher ?", t))
            Return no
        End Using
    End Function

    <Fact>
    Public Sub ReceiptFromACustomerRaisesCashAndLowersTheCustomer()
        Prepare()
        Dim cash = Balance("Cash"), customer = Balance("PayT Customer")
        ' A receipt from Cash to the customer debits Cash and credits the customer, so with
        ' debit-less-credit balances Cash rises by 150.25 and the customer falls by 150.25.
        Save(Sub() Forms.Form1.AmountReceiveReceiptToolStripMenuItem.PerformClick(), "Cash", "PayT Customer", "150.25")
        Assert.Equal(cash + 150.25D, Balance("Cash"))
        Assert.Equal(customer - 150.25D, Balance("PayT Customer"))
    End Sub

    <Fact>
    Public Sub PaymentToASupplierFromTheDashboardLowersCashAndRaisesTheSupplier()
        Prepare()
        Dim cash = Balance("Cash"), supplier = Balance("PayT Supplier")
        ' From the dashboard, Button5 and then AddBtn open a payment; the from head is left to the
        ' window, and the assertions show it is Cash.
        Save(Sub()
                 Forms.MenueRetailFrm.Button5.PerformClick()
                 Forms.MenueRetailFrm.AddBtn.PerformClick()
             End Sub, "", "PayT Supplier", "80")
        Assert.Equal(cash - 80, Balance("Cash"))
        Assert.Equal(supplier + 80, Balance("PayT Supplier"))
    End Sub

    <Fact>
    Public Sub ContraFromTheDashboardMovesCashToBank()
        Prepare()
        Dim cash = Balance("Cash"), bank = Balance("Bank")
        ' Both heads are left blank, and the assertions show the contra takes Cash to Bank.
        Save(Sub()
                 Forms.MenueRetailFrm.Button5.PerformClick()
                 Forms.MenueRetailFrm.Button11.PerformClick()
             End Sub, "", "", "500")
        Assert.Equal(cash - 500, Balance("Cash"))
        Assert.Equal(bank + 500, Balance("Bank"))
    End Sub

    <Fact>
    Public Sub JournalDebitsOneHeadAndCreditsTheOther()
        Prepare()
        Dim customer = Balance("PayT Customer"), supplier = Balance("PayT Supplier")
        ' A journal from supplier to customer debits the customer by 25 and credits the supplier
        ' by 25.
        Dim no = Save(Sub() Forms.Form1.AccountsAdjustmentJournalToolStripMenuItem.PerformClick(), "PayT Supplier", "PayT Customer", "25")
        Assert.Equal(customer + 25, Balance("PayT Customer"))
        Assert.Equal(supplier - 25, Balance("PayT Supplier"))
        ' The journal's own ledger rows must net to zero, meaning total debit equals total credit
        ' for that voucher number.
        Assert.Equal(0D, CDec(Scalar("SELECT sum(LedDebit - LedCredit) FROM LedgerMaster WHERE LedVtype = 'Journal' AND LedVno = " & no)))
    End Sub

    <Fact>
    Public Sub EmptyVoucherAndOneHeadedOrIncompleteLinesAreRefused()
        Prepare()
        Using boxes As New MessageBoxes With {.Answer = DialogResult.Yes}
            Dim f = Open(Sub() Forms.Form1.AmountReceiveReceiptToolStripMenuItem.PerformClick())
            ' The refusals come in this order: saving an empty voucher, then a line whose two
            ' heads are the same, then a line with no amount. The expected list below follows the
            ' same order.
            f.SaveBtn2.PerformClick()
            AddLine(f, "Cash", "Cash", "10")
            AddLine(f, "Cash", "PayT Customer", "")
            ' No refused line reached the grid, and nothing was saved under the window's number.
            Assert.Equal(0, f.PmrRcptMainDataGridView.RowCount)
            Assert.Equal(0L, Scalar("SELECT count(*) FROM PmtRcptSingle WHERE PRVcType = 'Receipt' AND PRVcNo = " & f.VCNoTxt.Text))
            f.Button2.PerformClick()
            Assert.Equal({"Table Is Empty - Please use add to list button first", "Both Head Are Same", "Please Fill Compleatly", "Do You Want To Close This Voucher ?"}, boxes.Texts)
        End Using
    End Sub

    <Fact>
    Public Sub SavedVoucherIsBrowsedByNumberRePrintedAndDeleted()
        Prepare()
        Dim supplier = Balance("PayT Supplier")
        ' The voucher is first saved normally, then found again from a new window.
        Dim no = Save(Sub() Forms.Form1.AmountPayPaymentToolStripMenuItem.PerformClick(), "Cash", "PayT Supplier", "40")
        Using boxes As New MessageBoxes With {.Answer = DialogResult.Yes}
            Dim f = Open(Sub() Forms.Form1.AmountPayPaymentToolStripMenuItem.PerformClick())
            ' After Button7 the window holds the voucher just saved: its number, and its net
            ' amount formatted with two decimals.
            f.Button7.PerformClick()
            Assert.Equal(CStr(no), f.VCNoTxt.Text)
            Assert.Equal("40.00", f.BillAmountNet.Text)
            f.MenueBtn.PerformClick()
            ' Button9 in the voucher's menu reprints, and the print window again shows exactly one
            ' voucher.
            f.Button9.PerformClick()
            Assert.True(WaitFor(Function() Forms.PmtRptPrintForm.Visible))
            Assert.Equal(1, Forms.PmtRptPrintForm.PmrRcptMainBindingSource.Count)
            PrintAndClose()
            ' The window is taken again from Forms, because closing the print window opens the
            ' voucher window again (see Save).
            f = Forms.PaymentFrm2
            f.VCNoTxt.Text = CStr(no)
            f.MenueBtn.PerformClick()
            ' Button3 deletes the voucher whose number was typed in and raises "Deleted".
            f.Button3.PerformClick()
            Assert.Equal(0L, Scalar("SELECT count(*) FROM LedgerMaster WHERE LedVtype = 'Payment' AND LedVno = " & no))
            ' The supplier's balance was taken before Save, so equality shows the delete undid the
            ' whole payment.
            Assert.Equal(supplier, Balance("PayT Supplier"))
            f.Button2.PerformClick()
            Assert.Equal({"Deleted", "Do You Want To Close This Voucher ?"}, boxes.Texts)
        End Using
    End Sub

    ' Voucher settings from the voucher window: its one row, "Automatically Activate Print Page After Save".
    Private Shared Sub SetPrintAfterSave(f As RetailPlus.PaymentFrm2, value As String)
        f.MenueBtn.PerformClick()
        ' Button10 opens the voucher settings; the test relies on the settings grid having exactly
        ' one row.
        f.Button10.PerformClick()
        Dim v = Forms.VoucherSettingsFrm
        Assert.Equal(1, v.VoucherSettingsBindingSource.Count)
        ' The setting is edited by making cell 3 of that row current, typing the value into
        ' ComboBox1, and applying it with ViewReport; each change raises "Please Re-Open The
        ' Voucher.".
        v.VoucherSettingsDataGridView.CurrentCell = v.VoucherSettingsDataGridView.Rows(0).Cells(3)
        v.ComboBox1.Text = value
        v.ViewReport.PerformClick()
    End Sub

    <Fact>
    Public Sub BillWiseSettlementAndVoucherSettingsTakeTheOpenVoucher()
        Prepare()
        Using boxes As New MessageBoxes With {.Answer = DialogResult.Yes}
            Dim f = Open(Sub() Forms.Form1.DepositToAccountContraToolStripMenuItem.PerformClick())
            AddLine(f, "Bank", "Cash", "5")
            f.MenueBtn.PerformClick()
            f.BllSettleBtn.PerformClick()
            ' The settlement window takes the open, unsaved contra's type, number and amount, with
            ' the amount formatted as 5.00.
            Assert.Equal({"Contra", f.VCNoTxt.Text, "5.00"}, {Forms.BillSettleFrm.SetVcTxt.Text, Forms.BillSettleFrm.SetVcNoTxt.Text, Forms.BillSettleFrm.RcptAmt.Text})
            Forms.BillSettleFrm.Button4.PerformClick()
            ' Print page after saving: "No" keeps the voucher window, emptied for the next number.
            SetPrintAfterSave(f, "No")
            Try
                ' The setting is stored as the Permission of the Contra row in VoucherSettings.
                Assert.Equal("No", Scalar("SELECT Permission FROM VoucherSettings WHERE VoucherMode = 'Contra'"))
                f = Open(Sub() Forms.Form1.DepositToAccountContraToolStripMenuItem.PerformClick())
                Dim no = CInt(f.VCNoTxt.Text)
                AddLine(f, "Bank", "Cash", "5")
                f.SaveBtn2.PerformClick()
                ' With printing off, saving keeps the window open and moves it to the next number,
                ' no + 1, instead of opening the print window.
                Assert.True(WaitFor(Function() Forms.PaymentFrm2.VCNoTxt.Text = CStr(no + 1)))
                Assert.False(Forms.PmtRptPrintForm.Visible)
            Finally
                ' The window is reopened and printing is set back to "Yes" even if the test fails,
                ' because Save in the other tests waits for the print window.
                SetPrintAfterSave(Open(Sub() Forms.Form1.DepositToAccountContraToolStripMenuItem.PerformClick()), "Yes")
            End Try
            ' Two boxes are expected, one for each of the two setting changes; the contra window
            ' is never closed here, so there is no close question.
            Assert.Equal({"Please Re-Open The Voucher.", "Please Re-Open The Voucher."}, boxes.Texts)
        End Using
    End Sub

    ' "Remove Selected Row" writes the new total in words, as adding a line does.
    <Fact>
    Public Sub RemovingALineWritesTheNewTotalInWords()
        Prepare()
        Using boxes As New MessageBoxes With {.Answer = DialogResult.Yes}
            Dim f = Open(Sub() Forms.Form1.AmountReceiveReceiptToolStripMenuItem.PerformClick())
            AddLine(f, "Cash", "PayT Customer", "77")
            AddLine(f, "Cash", "PayT Customer", "650.50")
            ' 77 + 650.50 = 727.50, written as "Seven Hundred Twenty Seven Dollars And Fifty Cents
            ' Only"; a failure reports the actual text.
            Assert.True(WaitFor(Function() f.InWords.Text = "Seven Hundred Twenty Seven Dollars And Fifty Cents Only"), f.InWords.Text)
            f.MenueBtn.PerformClick()
            ' Button8 removes the selected line, and the net of 77.00 shows the 650.50 line was
            ' the one removed.
            f.Button8.PerformClick()
            Assert.Equal("77.00", f.BillAmountNet.Text)
            Assert.True(WaitFor(Function() f.InWords.Text = "Seventy Seven Dollars Only"), f.InWords.Text)
            f.Button2.PerformClick()
            Assert.Equal({"Do You Want To Close This Voucher ?"}, boxes.Texts)
        End Using
    End Sub

    ' A control that a user sees and reaches: shown, and inside each of its containers up to its window.
    Private Shared Function InReach(c As Control) As Boolean
        ' r is the control's client area in screen coordinates; each ancestor's client area must
        ' wholly contain it.
        Dim r = c.RectangleToScreen(c.ClientRectangle), p = c.Parent
        ' A hidden control fails at once. Reaching a Form means every container held the control;
        ' running out of parents without a Form gives False.
        Do While c.Visible AndAlso p IsNot Nothing
            If Not p.RectangleToScreen(p.ClientRectangle).Contains(r) Then Return False
            If TypeOf p Is Form Then Return True
            p = p.Parent
        Loop
        Return False
    End Function

    ' A credit sale to the customer, then a receipt from the customer settles part of it (Bill Wise Settlement in the
    ' receipt's menu, the party chosen in the settlement window); an amount above the bill's balance is refused, and
    ' the settlement is deleted again in the window opened anew.
    <Fact>
    Public Sub ReceiptSettlesPartOfACreditSaleBillWiseAndTheSettlementIsDeleted()
        Prepare()
        Dim ds As New RetailPlus.RPDataDataSet(), ta As New RetailPlus.RPDataDataSetTableAdapters.LedgerMasterTableAdapter()
        ta.Connection.ConnectionString = Forms.LoadingFrm.DataLinkFilal.Text
        ' Each entry is "head|other head|debit|credit": sale 9231 debits the customer by 500 and
        ' credits Sales by 500, and both rows start as Non-Settled.
        For Each side In {"PayT Customer|Sales|500|0", "Sales|PayT Customer|0|500"}
            Dim p = side.Split("|"c), r = ds.Tables("LedgerMaster").NewRow()
            r("LedName") = p(0) : r("LedCusTxt01") = p(1) : r("LedDate") = Today : r("LedVtype") = "Sales" : r("LedVno") = 9231
            r("LedDebit") = p(2) : r("LedCredit") = p(3) : r("SettleStaus") = "Non-Settled"
            ds.Tables("LedgerMaster").Rows.Add(r)
        Next
        ta.Update(ds)
        ' This suffix picks the customer's row of sale 9231 and is joined to each SELECT below.
        Const Sale As String = " FROM LedgerMaster WHERE LedName = 'PayT Customer' AND LedVtype = 'Sales' AND LedVno = 9231"
        Using boxes As New MessageBoxes With {.Answer = DialogResult.Yes}
            Dim f = Open(Sub() Forms.Form1.AmountReceiveReceiptToolStripMenuItem.PerformClick())
            ' The receipt of 1000 is larger than the 500 bill, so any limit on settling must come
            ' from the bill's balance.
            AddLine(f, "Cash", "PayT Customer", "1000")
            ' Opens the settlement window from the voucher's menu, checks its controls can be
            ' reached, and waits for Timer1 to stop both before and after choosing the party. It
            ' then makes the bill's row current, found by cells 2 and 4; & "" turns a Nothing cell
            ' into "".
            Dim settle = Function()
                             f.MenueBtn.PerformClick()
                             f.BllSettleBtn.PerformClick()
                             Dim w = Forms.BillSettleFrm
                             Assert.All({w.LedgerTxt, w.LedgerMasterDataGridView, w.BVSettlementDataGridView, w.AmtTxt, w.Button1, w.Button2}, Sub(c) Assert.True(InReach(c), c.Name & " out of reach"))
                             Assert.True(WaitFor(Function() Not w.Timer1.Enabled))
                             w.LedgerTxt.SelectedIndex = w.LedgerTxt.FindStringExact("PayT Customer")
                             Assert.True(WaitFor(Function() Not w.Timer1.Enabled))
                             Dim bill = w.LedgerMasterDataGridView.Rows.Cast(Of DataGridViewRow)().Single(Function(x) x.Cells(2).Value & "" = "Sales" AndAlso x.Cells(4).Value & "" = "9231")
                             w.LedgerMasterDataGridView.CurrentCell = bill.Cells(0)
                             Return w
                         End Function
            Dim b = settle()
            Assert.Equal({"Receipt", f.VCNoTxt.Text, "1000.00"}, {b.SetVcTxt.Text, b.SetVcNoTxt.Text, b.RcptAmt.Text})
            b.AmtTxt.Text = "150"
            b.Button1.PerformClick()
            ' Settling 150 of 500 leaves 350, and the status becomes partial.
            Assert.Equal("Partially Settled 350", Scalar("SELECT SettleStaus || ' ' || BalanceAmt" & Sale))
            ' The settlement row links the receipt's type, number and party to the sale, with
            ' amount 150.
            Assert.Equal("Receipt " & f.VCNoTxt.Text & " PayT Customer 150", Scalar("SELECT SetVc || ' ' || SetVcNo || ' ' || Party || ' ' || Amount FROM BVSettlement WHERE VcTyped = 'Sales' AND VcNo = 9231"))
            b.AmtTxt.Text = "400"
            ' 400 is more than the remaining 350, so it is refused with "Please verify the value"
            ' and no second settlement row is written.
            b.Button1.PerformClick()
            Assert.Equal(1L, Scalar("SELECT count(*) FROM BVSettlement WHERE VcTyped = 'Sales' AND VcNo = 9231"))
            b.Button4.PerformClick()
            b = settle()
            ' The reopened window lists the one settlement; making its row current and pressing
            ' Button2 deletes it.
            b.BVSettlementDataGridView.CurrentCell = b.BVSettlementDataGridView.Rows(0).Cells(1)
            b.Button2.PerformClick()
            Assert.Equal(0L, Scalar("SELECT count(*) FROM BVSettlement WHERE VcTyped = 'Sales' AND VcNo = 9231"))
            ' The balance is back to 500. The leading space shows the status is now an empty
            ' string, because under SQL null rules a null status would make the whole result null.
            Assert.Equal(" 500", Scalar("SELECT SettleStaus || ' ' || BalanceAmt" & Sale))
            b.Button4.PerformClick()
            f.Button2.PerformClick()
            Assert.Equal({"Please verify the value", "Do You Want To Close This Voucher ?"}, boxes.Texts)
        End Using
    End Sub
End Class
