' Routes menu clicks to the program's child windows. Each launcher handler makes Form1 the MDI
' parent of a target form, writes a caption or type string into that form's controls, shows it,
' then hides the button panel it came from and brings back LogoPnl. Four toggle handlers share the
' menu area among TransactionPNL, HeadPnl, ReportPnl, AnalysisPnl and SettingPnl, and each toggle
' leaves exactly one of these panels or LogoPnl visible. Target forms such as MainTransaction,
' PaymentFrm2, LedgerFrm and MainRepoartSelectorFrm are reached by the same name from several
' handlers, so a value one handler writes stays until another handler overwrites it.
Partial Public Class MenueRetailFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every transaction launcher uses the same order: wait cursor, MdiParent, caption and
    ''' direction, Show, panel swap, cursor reset. Only the caption string and the INOUTText value
    ''' ("IN", "OUT" or "NOOUT") differ between the MainTransaction buttons, so a new button of this
    ''' kind needs just those two values changed.
    ''' </summary>
    Private Sub OpeningStockBtn_Click(sender As Object, e As EventArgs) Handles OpeningStockBtn.Click
        ' The wait cursor is set on this menu form, not on the form being opened. It is put back
        ' at the end of the handler, once Show has returned.
        Me.Cursor = Cursors.WaitCursor
        ' Assigning MdiParent requires Form1 to be an MDI container. Otherwise WinForms throws
        ' ArgumentException, and none of the later lines, including the cursor reset, would run.
        MainTransaction.MdiParent = Form1
        MainTransaction.Text = "Opening Stock"
        ' Caption and direction are written before Show, so they are already in place when the
        ' form's Load event runs on its first display. Load does not fire again when Show is
        ' called on a form that is already loaded, so a later button only changes these control
        ' values.
        MainTransaction.INOUTText.Text = "IN"
        MainTransaction.Show()
        ' Hiding the panel that held the button and showing LogoPnl returns the menu to its
        ' resting view. This is the same state a toggle handler produces when it closes its own
        ' panel.
        TransactionPNL.Visible = False
        LogoPnl.Visible = True
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub ReciptBtn_Click(sender As Object, e As EventArgs) Handles ReciptBtn.Click
        ' PaymentFrm2 serves Receipt, Payment and Contra. The only value passed is the HedderLabel
        ' text, and it is written before Show, like the MainTransaction settings.
        Me.Cursor = Cursors.WaitCursor
        PaymentFrm2.MdiParent = Form1
        PaymentFrm2.HedderLabel.Text = "Receipt"
        PaymentFrm2.Show()
        TransactionPNL.Visible = False
        LogoPnl.Visible = True
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub PaymentBtn_Click(sender As Object, e As EventArgs) Handles PaymentBtn.Click
        Me.Cursor = Cursors.WaitCursor
        PaymentFrm2.MdiParent = Form1
        PaymentFrm2.HedderLabel.Text = "Payment"
        PaymentFrm2.Show()
        TransactionPNL.Visible = False
        LogoPnl.Visible = True
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub StkAdjInBtn_Click(sender As Object, e As EventArgs) Handles StkAdjInBtn.Click
        Me.Cursor = Cursors.WaitCursor
        MainTransaction.MdiParent = Form1
        ' This caption is the same string that StkInRpt_Click passes to the report selector as
        ' VcName. Renaming it here without changing it there makes the two differ.
        MainTransaction.Text = "Stock Adjustment(Stock In)"
        MainTransaction.INOUTText.Text = "IN"
        MainTransaction.Show()
        TransactionPNL.Visible = False
        LogoPnl.Visible = True
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub StkAdjOutBtn_Click(sender As Object, e As EventArgs) Handles StkAdjOutBtn.Click
        Me.Cursor = Cursors.WaitCursor
        MainTransaction.MdiParent = Form1
        MainTransaction.Text = "Stock Adjustment(Stock Out)"
        ' Stock out gets "OUT", the same direction value the Delivery Note button uses.
        MainTransaction.INOUTText.Text = "OUT"
        MainTransaction.Show()
        TransactionPNL.Visible = False
        LogoPnl.Visible = True
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub QuotationBtn_Click(sender As Object, e As EventArgs) Handles QuotationBtn.Click
        Me.Cursor = Cursors.WaitCursor
        MainTransaction.MdiParent = Form1
        MainTransaction.Text = "Quotation"
        ' Quotation gets "NOOUT", a third value distinct from "IN" and "OUT", and no other
        ' MainTransaction button here uses it.
        MainTransaction.INOUTText.Text = "NOOUT"
        MainTransaction.Show()
        TransactionPNL.Visible = False
        LogoPnl.Visible = True
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub DeliveryNoteBtn_Click(sender As Object, e As EventArgs) Handles DeliveryNoteBtn.Click
        Me.Cursor = Cursors.WaitCursor
        MainTransaction.MdiParent = Form1
        MainTransaction.Text = "Delivery Note"
        MainTransaction.INOUTText.Text = "OUT"
        MainTransaction.Show()
        TransactionPNL.Visible = False
        LogoPnl.Visible = True
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub ReciptNoteBtn_Click(sender As Object, e As EventArgs) Handles ReciptNoteBtn.Click
        Me.Cursor = Cursors.WaitCursor
        MainTransaction.MdiParent = Form1
        MainTransaction.Text = "Receipt Note"
        MainTransaction.INOUTText.Text = "IN"
        MainTransaction.Show()
        TransactionPNL.Visible = False
        LogoPnl.Visible = True
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub ContraBtn_Click(sender As Object, e As EventArgs) Handles ContraBtn.Click
        Me.Cursor = Cursors.WaitCursor
        PaymentFrm2.MdiParent = Form1
        ' Contra uses PaymentFrm2 like Receipt and Payment. The header text is the only thing that
        ' changes between these three buttons.
        PaymentFrm2.HedderLabel.Text = "Contra"
        PaymentFrm2.Show()
        TransactionPNL.Visible = False
        LogoPnl.Visible = True
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Toggles HeadPnl. If HeadPnl is showing, the first five lines hide everything else including
    ''' LogoPnl, then the If branch hides HeadPnl and turns LogoPnl back on. If HeadPnl is hidden,
    ''' LogoPnl stays off and HeadPnl is shown filling the form.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' HeadPnl is left out of this reset because the If below tests its current visibility.
        ' Hiding it here would make the panel open on every click and never close.
        TransactionPNL.Visible = False
        ReportPnl.Visible = False
        AnalysisPnl.Visible = False
        LogoPnl.Visible = False
        SettingPnl.Visible = False
        If HeadPnl.Visible Then
            HeadPnl.Visible = False
            LogoPnl.Visible = True
        Else
            HeadPnl.Visible = True
            ' Dock is set each time the panel is shown. Fill makes the panel take up whatever
            ' client area the other docked controls leave.
            HeadPnl.Dock = DockStyle.Fill
        End If
    End Sub

    ''' <summary>
    ''' The item, category and unit forms open with no preset values. Only HeadPnl is hidden
    ''' afterwards, because these buttons sit on that panel.
    ''' </summary>
    Private Sub ItemHedBtn_Click(sender As Object, e As EventArgs) Handles ItemHedBtn.Click
        Me.Cursor = Cursors.WaitCursor
        ItemFrm.MdiParent = Form1
        ItemFrm.Show()
        HeadPnl.Visible = False
        LogoPnl.Visible = True
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub CategoryHedBtn_Click(sender As Object, e As EventArgs) Handles CategoryHedBtn.Click
        Me.Cursor = Cursors.WaitCursor
        CategoryFrm.MdiParent = Form1
        CategoryFrm.Show()
        HeadPnl.Visible = False
        LogoPnl.Visible = True
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub UnitBtn_Click(sender As Object, e As EventArgs) Handles UnitBtn.Click
        Me.Cursor = Cursors.WaitCursor
        UnitFrm.MdiParent = Form1
        UnitFrm.Show()
        HeadPnl.Visible = False
        LogoPnl.Visible = True
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' The ledger handlers differ only in the type word, which is written to three places before
    ''' Show: the heading on Form1, the combo on LedgerFrm and Form1.ledgertypetemp. LedgerFrm is
    ''' one shared target that keeps whatever the last ledger button wrote, so keep all three values
    ''' in step when adding a type.
    ''' </summary>
    Private Sub SupplierHddBtn_Click(sender As Object, e As EventArgs) Handles SupplierHddBtn.Click
        Me.Cursor = Cursors.WaitCursor
        LedgerFrm.MdiParent = Form1
        Form1.ledgerhedd.Text = "Supplier Head"
        LedgerFrm.LedgerTypeCombo.Text = "Supplier"
        Form1.ledgertypetemp.Text = "Supplier"
        LedgerFrm.Show()
        HeadPnl.Visible = False
        LogoPnl.Visible = True
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub CustomerHddBtn_Click(sender As Object, e As EventArgs) Handles CustomerHddBtn.Click
        Me.Cursor = Cursors.WaitCursor
        LedgerFrm.MdiParent = Form1
        Form1.ledgerhedd.Text = "Customer Head"
        LedgerFrm.LedgerTypeCombo.Text = "Customer"
        Form1.ledgertypetemp.Text = "Customer"
        LedgerFrm.Show()
        HeadPnl.Visible = False
        LogoPnl.Visible = True
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub EmployeeHedBtn_Click(sender As Object, e As EventArgs) Handles EmployeeHedBtn.Click
        Me.Cursor = Cursors.WaitCursor
        LedgerFrm.MdiParent = Form1
        Form1.ledgerhedd.Text = "Employee Head"
        LedgerFrm.LedgerTypeCombo.Text = "Employee"
        Form1.ledgertypetemp.Text = "Employee"
        LedgerFrm.Show()
        HeadPnl.Visible = False
        LogoPnl.Visible = True
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub IncomeHedBtn_Click(sender As Object, e As EventArgs) Handles IncomeHedBtn.Click
        Me.Cursor = Cursors.WaitCursor
        LedgerFrm.MdiParent = Form1
        Form1.ledgerhedd.Text = "Income Head"
        LedgerFrm.LedgerTypeCombo.Text = "Income"
        Form1.ledgertypetemp.Text = "Income"
        LedgerFrm.Show()
        HeadPnl.Visible = False
        LogoPnl.Visible = True
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub ExpenseHedBtn_Click(sender As Object, e As EventArgs) Handles ExpenseHedBtn.Click
        Me.Cursor = Cursors.WaitCursor
        LedgerFrm.MdiParent = Form1
        Form1.ledgerhedd.Text = "Expense Head"
        LedgerFrm.LedgerTypeCombo.Text = "Expense"
        Form1.ledgertypetemp.Text = "Expense"
        LedgerFrm.Show()
        HeadPnl.Visible = False
        LogoPnl.Visible = True
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub CashHedBtn_Click(sender As Object, e As EventArgs) Handles CashHedBtn.Click
        Me.Cursor = Cursors.WaitCursor
        LedgerFrm.MdiParent = Form1
        Form1.ledgerhedd.Text = "Cash Head"
        LedgerFrm.LedgerTypeCombo.Text = "Cash"
        Form1.ledgertypetemp.Text = "Cash"
        LedgerFrm.Show()
        HeadPnl.Visible = False
        LogoPnl.Visible = True
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub BankHedBtn_Click(sender As Object, e As EventArgs) Handles BankHedBtn.Click
        Me.Cursor = Cursors.WaitCursor
        LedgerFrm.MdiParent = Form1
        Form1.ledgerhedd.Text = "Bank Head"
        LedgerFrm.LedgerTypeCombo.Text = "Bank"
        Form1.ledgertypetemp.Text = "Bank"
        LedgerFrm.Show()
        HeadPnl.Visible = False
        LogoPnl.Visible = True
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Report launchers pass two strings to MainRepoartSelectorFrm: HeddNameLabel holds display
    ''' text and VcName holds a shorter name. In several handlers VcName equals the caption a
    ''' transaction button gives MainTransaction, for example "Quotation", "Delivery Note" and
    ''' "Opening Stock".
    ''' </summary>
    Private Sub SalesRptbtn_Click(sender As Object, e As EventArgs) Handles SalesRptbtn.Click
        Me.Cursor = Cursors.WaitCursor
        MainRepoartSelectorFrm.MdiParent = Form1
        MainRepoartSelectorFrm.HeddNameLabel.Text = "Sales Report"
        MainRepoartSelectorFrm.VcName.Text = "Sales"
        MainRepoartSelectorFrm.Show()
        ReportPnl.Visible = False
        LogoPnl.Visible = True
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub PurchRptBtn_Click(sender As Object, e As EventArgs) Handles PurchRptBtn.Click
        Me.Cursor = Cursors.WaitCursor
        MainRepoartSelectorFrm.MdiParent = Form1
        MainRepoartSelectorFrm.HeddNameLabel.Text = "Purchase Report"
        MainRepoartSelectorFrm.VcName.Text = "Purchase"
        MainRepoartSelectorFrm.Show()
        ReportPnl.Visible = False
        LogoPnl.Visible = True
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Toggles ReportPnl using the same steps as the HeadPnl toggle. Every other panel is reset
    ''' first, then ReportPnl either closes back to LogoPnl or opens docked to fill.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        TransactionPNL.Visible = False
        HeadPnl.Visible = False
        AnalysisPnl.Visible = False
        LogoPnl.Visible = False
        SettingPnl.Visible = False
        If ReportPnl.Visible Then
            ReportPnl.Visible = False
            LogoPnl.Visible = True
        Else
            ReportPnl.Visible = True
            ReportPnl.Dock = DockStyle.Fill
        End If
    End Sub

    Private Sub SalesRtnRpt_Click(sender As Object, e As EventArgs) Handles SalesRtnRpt.Click
        Me.Cursor = Cursors.WaitCursor
        MainRepoartSelectorFrm.MdiParent = Form1
        MainRepoartSelectorFrm.HeddNameLabel.Text = "Sales Return Report"
        MainRepoartSelectorFrm.VcName.Text = "Sales Return"
        MainRepoartSelectorFrm.Show()
        ReportPnl.Visible = False
        LogoPnl.Visible = True
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub PurchaRetReport_Click(sender As Object, e As EventArgs) Handles PurchaRetReport.Click
        Me.Cursor = Cursors.WaitCursor
        MainRepoartSelectorFrm.MdiParent = Form1
        MainRepoartSelectorFrm.HeddNameLabel.Text = "Purchase Return Report"
        MainRepoartSelectorFrm.VcName.Text = "Purchase Return"
        MainRepoartSelectorFrm.Show()
        ReportPnl.Visible = False
        LogoPnl.Visible = True
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub OpeningRpt_Click(sender As Object, e As EventArgs) Handles OpeningRpt.Click
        Me.Cursor = Cursors.WaitCursor
        MainRepoartSelectorFrm.MdiParent = Form1
        MainRepoartSelectorFrm.HeddNameLabel.Text = "Opening Stock Report"
        MainRepoartSelectorFrm.VcName.Text = "Opening Stock"
        MainRepoartSelectorFrm.Show()
        ReportPnl.Visible = False
        LogoPnl.Visible = True
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub PurchaseOrderRpt_Click(sender As Object, e As EventArgs) Handles PurchaseOrderRpt.Click
        Me.Cursor = Cursors.WaitCursor
        MainRepoartSelectorFrm.MdiParent = Form1
        MainRepoartSelectorFrm.HeddNameLabel.Text = "Purchase Order Report"
        MainRepoartSelectorFrm.VcName.Text = "Purchase Order"
        MainRepoartSelectorFrm.Show()
        ReportPnl.Visible = False
        LogoPnl.Visible = True
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub StkInRpt_Click(sender As Object, e As EventArgs) Handles StkInRpt.Click
        Me.Cursor = Cursors.WaitCursor
        MainRepoartSelectorFrm.MdiParent = Form1
        MainRepoartSelectorFrm.HeddNameLabel.Text = "Stock Adjust (In) Report"
        ' VcName here is the full caption "Stock Adjustment(Stock In)" rather than a short word.
        ' It matches the text the stock-in transaction button writes, while the header uses a
        ' different wording.
        MainRepoartSelectorFrm.VcName.Text = "Stock Adjustment(Stock In)"
        MainRepoartSelectorFrm.Show()
        ReportPnl.Visible = False
        LogoPnl.Visible = True
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub QotRpt_Click(sender As Object, e As EventArgs) Handles QotRpt.Click
        Me.Cursor = Cursors.WaitCursor
        MainRepoartSelectorFrm.MdiParent = Form1
        MainRepoartSelectorFrm.HeddNameLabel.Text = "Quotation Report"
        MainRepoartSelectorFrm.VcName.Text = "Quotation"
        MainRepoartSelectorFrm.Show()
        ReportPnl.Visible = False
        LogoPnl.Visible = True
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub DeliveryRpt_Click(sender As Object, e As EventArgs) Handles DeliveryRpt.Click
        Me.Cursor = Cursors.WaitCursor
        MainRepoartSelectorFrm.MdiParent = Form1
        MainRepoartSelectorFrm.HeddNameLabel.Text = "Delivery Note Report"
        MainRepoartSelectorFrm.VcName.Text = "Delivery Note"
        MainRepoartSelectorFrm.Show()
        ReportPnl.Visible = False
        LogoPnl.Visible = True
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub ReciptNoteRpt_Click(sender As Object, e As EventArgs) Handles ReciptNoteRpt.Click
        Me.Cursor = Cursors.WaitCursor
        MainRepoartSelectorFrm.MdiParent = Form1
        ' The header text and VcName are spelled differently. Only VcName, "Receipt Note", matches
        ' the caption ReciptNoteBtn_Click gives MainTransaction.
        MainRepoartSelectorFrm.HeddNameLabel.Text = "Recipt Note Report"
        MainRepoartSelectorFrm.VcName.Text = "Receipt Note"
        MainRepoartSelectorFrm.Show()
        ReportPnl.Visible = False
        LogoPnl.Visible = True
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub SalesOrderRpt_Click(sender As Object, e As EventArgs) Handles SalesOrderRpt.Click
        Me.Cursor = Cursors.WaitCursor
        MainRepoartSelectorFrm.MdiParent = Form1
        MainRepoartSelectorFrm.HeddNameLabel.Text = "Sales Order Report"
        MainRepoartSelectorFrm.VcName.Text = "Sales Order"
        MainRepoartSelectorFrm.Show()
        ReportPnl.Visible = False
        LogoPnl.Visible = True
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub StockOutRpt_Click(sender As Object, e As EventArgs) Handles StockOutRpt.Click
        Me.Cursor = Cursors.WaitCursor
        MainRepoartSelectorFrm.MdiParent = Form1
        MainRepoartSelectorFrm.HeddNameLabel.Text = "Stock Adjust (Out) Report"
        ' VcName again copies the stock-out transaction caption exactly, so it must change
        ' together with the caption in StkAdjOutBtn_Click.
        MainRepoartSelectorFrm.VcName.Text = "Stock Adjustment(Stock Out)"
        MainRepoartSelectorFrm.Show()
        ReportPnl.Visible = False
        LogoPnl.Visible = True
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub AccountHeadRptBtn_Click(sender As Object, e As EventArgs) Handles AccountHeadRptBtn.Click
        Me.Cursor = Cursors.WaitCursor
        ' The account head and stock reports use their own selector forms and pass only header
        ' text, with no VcName.
        HedRptSecletorFrm.MdiParent = Form1
        HedRptSecletorFrm.HeddNameLabel.Text = "Account Head Report"
        HedRptSecletorFrm.Show()
        ReportPnl.Visible = False
        LogoPnl.Visible = True
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub StockRptBtn_Click(sender As Object, e As EventArgs) Handles StockRptBtn.Click
        Me.Cursor = Cursors.WaitCursor
        StockRptSelectFrm.MdiParent = Form1
        StockRptSelectFrm.HeddNameLabel.Text = "Stock Report"
        StockRptSelectFrm.Show()
        ReportPnl.Visible = False
        LogoPnl.Visible = True
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Profit analysis and item history share AnalysisSelectFrm and set Panel2 and Panel3 to
    ''' opposite visibility. Both are written on every click because the form is reused; if one line
    ''' were dropped, the other button's last setting would stay.
    ''' </summary>
    Private Sub ProfitAnBtn_Click(sender As Object, e As EventArgs) Handles ProfitAnBtn.Click
        Me.Cursor = Cursors.WaitCursor
        AnalysisSelectFrm.MdiParent = Form1
        AnalysisSelectFrm.HeddNameLabel.Text = "Sales Profit Analysis"
        AnalysisSelectFrm.Panel2.Visible = True
        AnalysisSelectFrm.Panel3.Visible = False
        AnalysisSelectFrm.Show()
        AnalysisPnl.Visible = False
        LogoPnl.Visible = True
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Toggles AnalysisPnl with the same reset-then-test steps. AnalysisPnl is left out of the
    ''' reset so its current visibility decides whether it opens or closes.
    ''' </summary>
    Private Sub AnalysisBtn_Click(sender As Object, e As EventArgs) Handles AnalysisBtn.Click
        TransactionPNL.Visible = False
        HeadPnl.Visible = False
        ReportPnl.Visible = False
        LogoPnl.Visible = False
        SettingPnl.Visible = False
        If AnalysisPnl.Visible Then
            AnalysisPnl.Visible = False
            LogoPnl.Visible = True
        Else
            AnalysisPnl.Visible = True
            AnalysisPnl.Dock = DockStyle.Fill
        End If
    End Sub

    ''' <summary>
    ''' Toggles SettingPnl. As in the other toggles, the panel being tested is the one not hidden in
    ''' the reset lines.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        TransactionPNL.Visible = False
        HeadPnl.Visible = False
        ReportPnl.Visible = False
        LogoPnl.Visible = False
        AnalysisPnl.Visible = False
        If SettingPnl.Visible Then
            SettingPnl.Visible = False
            LogoPnl.Visible = True
        Else
            SettingPnl.Visible = True
            SettingPnl.Dock = DockStyle.Fill
        End If
    End Sub

    Private Sub StkHistoryBtn_Click(sender As Object, e As EventArgs) Handles StkHistoryBtn.Click
        Me.Cursor = Cursors.WaitCursor
        AnalysisSelectFrm.MdiParent = Form1
        AnalysisSelectFrm.HeddNameLabel.Text = "Item History"
        ' These are the reverse of the profit-analysis settings: Panel3 is shown and Panel2
        ' hidden, so the same form changes layout depending on which button opened it.
        AnalysisSelectFrm.Panel3.Visible = True
        AnalysisSelectFrm.Panel2.Visible = False
        AnalysisSelectFrm.Show()
        AnalysisPnl.Visible = False
        LogoPnl.Visible = True
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' AllHeadFrm opens with no preset values. It is launched from the analysis panel, so
    ''' AnalysisPnl is the panel hidden afterwards.
    ''' </summary>
    Private Sub CusReviewBtn_Click(sender As Object, e As EventArgs) Handles CusReviewBtn.Click
        Me.Cursor = Cursors.WaitCursor
        AllHeadFrm.MdiParent = Form1
        AllHeadFrm.Show()
        AnalysisPnl.Visible = False
        LogoPnl.Visible = True
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs)

    End Sub
End Class
