' Serves as the MDI container that hosts the retail menu form and opens every data-entry, ledger
' and report window inside itself. On load it writes a day-month-year short date format to the
' user's registry and points three table adapters at the connection string held by LoadingFrm. It
' then fills those adapters and shows MenueRetailFrm with placeholder text. Each menu handler sets
' the target form's MdiParent to this form and passes a caption or mode string through a control
' on that form before showing it. Many handlers also swap a submenu panel on MenueRetailFrm for
' its logo panel. Closing this form starts a backup program with elevation and ends the process.
Imports Microsoft.Win32


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent must run first, because the Load and menu handlers use the controls and
    ''' components it creates.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub Form1_Click(sender As Object, e As EventArgs) Handles Me.Click


    End Sub

    ''' <summary>
    ''' Builds the backup program's path, stores it in MenueRetailFrm.BackupLink and reads it back
    ''' from there as the file to start, then ends the application.
    ''' </summary>
    Private Sub Form1_Closed(sender As Object, e As EventArgs) Handles Me.Closed
        Dim pathtobds As String
        pathtobds = My.Application.Info.DirectoryPath & ""
        ' DirectoryPath has no trailing backslash, so one is written before the executable name.
        MenueRetailFrm.BackupLink.Text = pathtobds & "\RPBackupAndRestore.exe"
        Dim startl As New ProcessStartInfo
        Dim backrest As New Process
        With startl

            ' Verb is only honoured when UseShellExecute is True; with "runas" the shell asks
            ' Windows to start the program elevated, which normally raises a consent prompt.
            .UseShellExecute = True
            .WindowStyle = ProcessWindowStyle.Normal
            .Verb = "runas"
            .FileName = MenueRetailFrm.BackupLink.Text

        End With
        ' End stops the whole process right after the launch, so forms still open are not closed
        ' through their normal events.
        backrest = System.Diagnostics.Process.Start(startl)
        End
    End Sub

    ''' <summary>
    ''' Order matters: the regional date format and connection strings are set before any data is
    ''' read, and the data is loaded before the menu and reminder forms are shown.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Writes dd/MM/yyyy as the current user's short date pattern; the value stays in the
        ' registry after the program exits and affects every program that reads that user setting.
        Dim date_format As String = "dd/MM/yyyy"
        Registry.SetValue(
               "HKEY_CURRENT_USER\Control Panel\International", "sShortDate", date_format)


        ''FORMLOADSCODE
        UserPermissionsTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        ' All three adapters take their connection string from LoadingFrm's DataLinkFilal text, so
        ' that form must already hold a valid one; the strings are set before the Fill calls below
        ' open the connection.
        VoucherSettingsTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        ApplicationSettingsTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        ' Each Fill loads a table into RPDataDataSet; if the connection fails, the exception
        ' leaves Load here, before the menu form is shown.
        Me.UserPermissionsTableAdapter.Fill(Me.RPDataDataSet.UserPermissions)
        Me.VoucherSettingsTableAdapter.Fill(Me.RPDataDataSet.VoucherSettings)
        Me.ApplicationSettingsTableAdapter.Fill(Me.RPDataDataSet.ApplicationSettings)

        ' Loop through all of the form's controls looking
        ' for the control of type MdiClient.
        For Each ctl As Control In Me.Controls
            ' DirectCast throws InvalidCastException for every control that is not the MdiClient,
            ' and the empty Catch swallows it, so only the MDI client area gets the Azure
            ' background.
            Try
                ' Attempt to cast the control to type MdiClient.
                Dim ctlMDI As MdiClient
                ctlMDI = DirectCast(ctl, MdiClient)

                ' Set the BackColor of the MdiClient control.
                ctlMDI.BackColor = Color.Azure
            Catch ex As Exception
                ' Catch and ignore the error if casting failed.
            End Try
        Next

        ' Shows the company picked on the loading form.
        Label5.Text = LoadingFrm.CompanyList.Text
        ' These balance fields on the menu form get "Loading" placeholders before it is displayed;
        ' nothing in this form replaces them.
        MenueRetailFrm.Cash.Text = "Loading"
        MenueRetailFrm.bank.Text = "Loading"
        MenueRetailFrm.customer.Text = "Loading"
        MenueRetailFrm.supplier.Text = "Loading"
        MenueRetailFrm.StockValTxt.Text = "Loading"
        ' Parenting the menu form to this container makes it appear inside this window's client
        ' area rather than as a separate window.
        MenueRetailFrm.MdiParent = Me
        MenueRetailFrm.Show()

        ' ReminderFrm is shown and hidden at once, so its Load handler runs and its diary grid can
        ' be read without the user seeing the form.
        ReminderFrm.MdiParent = Me
        ReminderFrm.Show()
        ReminderFrm.Hide()
        ' RowCount is compared with the string "0", which Visual Basic converts to the number 0;
        ' with 3 diary rows Button18 is shown, with 0 it is hidden. If the grid allows adding
        ' rows, its blank new row counts too, so RowCount is then at least 1.
        If ReminderFrm.DiaryDataGridView.RowCount <> ("0") Then
            MenueRetailFrm.Button18.Visible = True
        Else

            MenueRetailFrm.Button18.Visible = False

        End If
        ' Closing the default instance disposes it, so the next use of ReminderFrm creates a fresh
        ' form.
        ReminderFrm.Close()
    End Sub


    ''' <summary>
    ''' Has no Handles clause; when invoked, End terminates the process immediately.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs)


        End



    End Sub

    ''' <summary>
    ''' Has no Handles clause; when invoked, it minimizes the whole container together with its
    ''' child windows.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs)

        Me.WindowState = FormWindowState.Minimized
    End Sub

    ''' <summary>
    ''' PaymentFrm2 serves Payment, Receipt and Contra, and HedderLabel carries which one. Because
    ''' the default instance is used, choosing another of these while it is open reuses the same
    ''' window and only changes its label.
    ''' </summary>
    Private Sub AmountPayPaymentToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AmountPayPaymentToolStripMenuItem.Click
        Me.Cursor = Cursors.WaitCursor
        PaymentFrm2.MdiParent = Me
        PaymentFrm2.HedderLabel.Text = "Payment"
        PaymentFrm2.Show()
        ' Hides the transaction submenu on the menu form and shows its logo panel in its place.
        MenueRetailFrm.TransactionPNL.Visible = False
        MenueRetailFrm.LogoPnl.Visible = True
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' MainTransaction serves every voucher type, and INOUTText carries its stock direction. OUT is
    ''' used for Sales, Stock Adjustment Out and Delivery Note, and IN for Purchase, Opening Stock,
    ''' Stock Adjustment In and Receipt Note. SRIN is used for Sales Return, PROUT for Purchase
    ''' Return, NOIN for Purchase Order and NOOUT for Quotation and Sales Order. Unlike the payment
    ''' handlers, these leave the menu form's panels unchanged.
    ''' </summary>
    Private Sub SalesPOSBillingToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SalesPOSBillingToolStripMenuItem.Click
        Me.Cursor = Cursors.WaitCursor
        MainTransaction.MdiParent = Me
        ' The caption tells apart voucher types that share a direction code; for example Purchase
        ' and Opening Stock both send IN and differ only here.
        MainTransaction.Text = "Sales"
        MainTransaction.INOUTText.Text = "OUT"
        MainTransaction.Show()

        Me.Cursor = Cursors.Default
    End Sub

    Private Sub PurchaseToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles PurchaseToolStripMenuItem1.Click
        Me.Cursor = Cursors.WaitCursor
        MainTransaction.MdiParent = Me
        MainTransaction.Text = "Purchase"
        MainTransaction.INOUTText.Text = "IN"
        MainTransaction.Show()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub AmountReceiveReceiptToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AmountReceiveReceiptToolStripMenuItem.Click
        Me.Cursor = Cursors.WaitCursor
        PaymentFrm2.MdiParent = Me
        PaymentFrm2.HedderLabel.Text = "Receipt"
        PaymentFrm2.Show()
        MenueRetailFrm.TransactionPNL.Visible = False
        MenueRetailFrm.LogoPnl.Visible = True
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub DepositToAccountContraToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DepositToAccountContraToolStripMenuItem.Click
        Me.Cursor = Cursors.WaitCursor
        PaymentFrm2.MdiParent = Me
        PaymentFrm2.HedderLabel.Text = "Contra"
        PaymentFrm2.Show()

        MenueRetailFrm.TransactionPNL.Visible = False
        MenueRetailFrm.LogoPnl.Visible = True
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Master-data handlers hide the menu form's head submenu instead of its transaction submenu.
    ''' </summary>
    Private Sub ItemsHeadToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ItemsHeadToolStripMenuItem.Click
        Me.Cursor = Cursors.WaitCursor

        ItemFrm.MdiParent = Me
        ItemFrm.Show()
        MenueRetailFrm.HeadPnl.Visible = False
        MenueRetailFrm.LogoPnl.Visible = True
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub SalesReturnToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles SalesReturnToolStripMenuItem1.Click
        Me.Cursor = Cursors.WaitCursor
        MainTransaction.MdiParent = Me
        MainTransaction.Text = "Sales Return"
        MainTransaction.INOUTText.Text = "SRIN"
        MainTransaction.Show()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub PurchaseReturnToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles PurchaseReturnToolStripMenuItem1.Click
        Me.Cursor = Cursors.WaitCursor
        MainTransaction.MdiParent = Me
        MainTransaction.Text = "Purchase Return"
        MainTransaction.INOUTText.Text = "PROUT"
        MainTransaction.Show()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub OpeningStockToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles OpeningStockToolStripMenuItem1.Click
        Me.Cursor = Cursors.WaitCursor
        MainTransaction.MdiParent = Me
        MainTransaction.Text = "Opening Stock"
        MainTransaction.INOUTText.Text = "IN"
        MainTransaction.Show()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub PurchaseOrderToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles PurchaseOrderToolStripMenuItem1.Click
        Me.Cursor = Cursors.WaitCursor
        MainTransaction.MdiParent = Me
        MainTransaction.Text = "Purchase Order"
        MainTransaction.INOUTText.Text = "NOIN"
        MainTransaction.Show()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub StockAdjustmentINToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StockAdjustmentINToolStripMenuItem.Click
        Me.Cursor = Cursors.WaitCursor
        MainTransaction.MdiParent = Me
        MainTransaction.Text = "Stock Adjustment(Stock In)"
        MainTransaction.INOUTText.Text = "IN"
        MainTransaction.Show()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub StockAdjustmentOUTToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StockAdjustmentOUTToolStripMenuItem.Click
        Me.Cursor = Cursors.WaitCursor
        MainTransaction.MdiParent = Me
        MainTransaction.Text = "Stock Adjustment(Stock Out)"
        MainTransaction.INOUTText.Text = "OUT"
        MainTransaction.Show()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub QuotationToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles QuotationToolStripMenuItem1.Click
        Me.Cursor = Cursors.WaitCursor
        MainTransaction.MdiParent = Me
        MainTransaction.Text = "Quotation"
        MainTransaction.INOUTText.Text = "NOOUT"
        MainTransaction.Show()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub DeliveryNoteToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles DeliveryNoteToolStripMenuItem1.Click
        Me.Cursor = Cursors.WaitCursor
        MainTransaction.MdiParent = Me
        MainTransaction.Text = "Delivery Note"
        MainTransaction.INOUTText.Text = "OUT"
        MainTransaction.Show()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub ReceiptNoteToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReceiptNoteToolStripMenuItem.Click
        Me.Cursor = Cursors.WaitCursor
        MainTransaction.MdiParent = Me
        MainTransaction.Text = "Receipt Note"
        MainTransaction.INOUTText.Text = "IN"
        MainTransaction.Show()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub SalesOrderToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles SalesOrderToolStripMenuItem1.Click
        Me.Cursor = Cursors.WaitCursor
        MainTransaction.MdiParent = Me
        MainTransaction.Text = "Sales Order"
        MainTransaction.INOUTText.Text = "NOOUT"
        MainTransaction.Show()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub CategoryHeadToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CategoryHeadToolStripMenuItem.Click
        Me.Cursor = Cursors.WaitCursor
        CategoryFrm.MdiParent = Me
        CategoryFrm.Show()
        MenueRetailFrm.HeadPnl.Visible = False
        MenueRetailFrm.LogoPnl.Visible = True
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub UnitHeadToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UnitHeadToolStripMenuItem.Click
        Me.Cursor = Cursors.WaitCursor
        UnitFrm.MdiParent = Me
        UnitFrm.Show()
        MenueRetailFrm.HeadPnl.Visible = False
        MenueRetailFrm.LogoPnl.Visible = True
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' LedgerFrm serves seven head types: Supplier, Customer, Employee, Income, Expense, Cash and
    ''' Bank. Each handler writes the type into LedgerFrm's combo and also into this form's own
    ''' ledgertypetemp control before showing LedgerFrm.
    ''' </summary>
    Private Sub SupplierHeadToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SupplierHeadToolStripMenuItem.Click
        Me.Cursor = Cursors.WaitCursor
        LedgerFrm.MdiParent = Me

        ' ledgerhedd and ledgertypetemp belong to this container form, not to LedgerFrm, so the
        ' heading and type stay readable here while LedgerFrm is open.
        ledgerhedd.Text = "Supplier Head"

        ' The combo is set before Show, so the value is already in place when LedgerFrm first
        ' loads.
        LedgerFrm.LedgerTypeCombo.Text = "Supplier"
        ledgertypetemp.Text = "Supplier"

        LedgerFrm.Show()
        MenueRetailFrm.HeadPnl.Visible = False
        MenueRetailFrm.LogoPnl.Visible = True
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub CustomerHeadToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CustomerHeadToolStripMenuItem.Click
        Me.Cursor = Cursors.WaitCursor
        LedgerFrm.MdiParent = Me

        ' Same pattern as the supplier handler, with "Customer" as the type written to both
        ' controls.
        ledgerhedd.Text = "Customer Head"
        LedgerFrm.LedgerTypeCombo.Text = ("Customer")
        ledgertypetemp.Text = "Customer"


        LedgerFrm.Show()

        MenueRetailFrm.HeadPnl.Visible = False
        MenueRetailFrm.LogoPnl.Visible = True
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub EmployeeHeadToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EmployeeHeadToolStripMenuItem.Click
        Me.Cursor = Cursors.WaitCursor
        LedgerFrm.MdiParent = Me


        ledgerhedd.Text = "Employee Head"
        LedgerFrm.LedgerTypeCombo.Text = ("Employee")
        ledgertypetemp.Text = "Employee"

        LedgerFrm.Show()
        MenueRetailFrm.HeadPnl.Visible = False
        MenueRetailFrm.LogoPnl.Visible = True
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub IncomeHeadToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles IncomeHeadToolStripMenuItem.Click
        Me.Cursor = Cursors.WaitCursor
        LedgerFrm.MdiParent = Me

        ledgerhedd.Text = "Income Head"
        LedgerFrm.LedgerTypeCombo.Text = ("Income")
        ledgertypetemp.Text = "Income"

        LedgerFrm.Show()
        MenueRetailFrm.HeadPnl.Visible = False
        MenueRetailFrm.LogoPnl.Visible = True
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub ExpenseHeadToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExpenseHeadToolStripMenuItem.Click
        Me.Cursor = Cursors.WaitCursor
        LedgerFrm.MdiParent = Me


        ' Same pattern again, with the type set just before LedgerFrm is shown.
        ledgerhedd.Text = "Expense Head"
        LedgerFrm.LedgerTypeCombo.Text = ("Expense")
        ledgertypetemp.Text = "Expense"
        LedgerFrm.Show()
        MenueRetailFrm.HeadPnl.Visible = False
        MenueRetailFrm.LogoPnl.Visible = True
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub CashHeadToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CashHeadToolStripMenuItem.Click
        Me.Cursor = Cursors.WaitCursor
        LedgerFrm.MdiParent = Me

        ledgerhedd.Text = "Cash Head"
        LedgerFrm.LedgerTypeCombo.Text = ("Cash")
        ledgertypetemp.Text = "Cash"

        LedgerFrm.Show()
        MenueRetailFrm.HeadPnl.Visible = False
        MenueRetailFrm.LogoPnl.Visible = True
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub BankHeadToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BankHeadToolStripMenuItem.Click
        Me.Cursor = Cursors.WaitCursor
        LedgerFrm.MdiParent = Me

        ledgerhedd.Text = "Bank Head"
        LedgerFrm.LedgerTypeCombo.Text = ("Bank")
        ledgertypetemp.Text = "Bank"

        LedgerFrm.Show()
        MenueRetailFrm.HeadPnl.Visible = False
        MenueRetailFrm.LogoPnl.Visible = True
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Report handlers open a selector form, write its heading into HeddNameLabel, and hide the
    ''' menu form's report submenu.
    ''' </summary>
    Private Sub AccountHeadReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AccountHeadReportToolStripMenuItem.Click
        Me.Cursor = Cursors.WaitCursor
        HedRptSecletorFrm.MdiParent = Me
        HedRptSecletorFrm.HeddNameLabel.Text = "Account Head Report"
        HedRptSecletorFrm.Show()
        MenueRetailFrm.ReportPnl.Visible = False
        MenueRetailFrm.LogoPnl.Visible = True
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub StockReportToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles StockReportToolStripMenuItem1.Click
        Me.Cursor = Cursors.WaitCursor
        StockRptSelectFrm.MdiParent = Me

        StockRptSelectFrm.HeddNameLabel.Text = "Stock Report"
        StockRptSelectFrm.Show()
        MenueRetailFrm.ReportPnl.Visible = False
        MenueRetailFrm.LogoPnl.Visible = True
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' MainRepoartSelectorFrm is shared by all voucher reports. VcName carries the voucher name,
    ''' which matches the caption the matching MainTransaction handler gives its form, here "Sales".
    ''' </summary>
    Private Sub SalesReportToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles SalesReportToolStripMenuItem1.Click
        Me.Cursor = Cursors.WaitCursor
        MainRepoartSelectorFrm.MdiParent = Me
        MainRepoartSelectorFrm.HeddNameLabel.Text = "Sales Report"
        MainRepoartSelectorFrm.VcName.Text = "Sales"
        MainRepoartSelectorFrm.Show()
        MenueRetailFrm.ReportPnl.Visible = False
        MenueRetailFrm.LogoPnl.Visible = True
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub PurchaseReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PurchaseReportToolStripMenuItem.Click
        Me.Cursor = Cursors.WaitCursor
        MainRepoartSelectorFrm.MdiParent = Me
        MainRepoartSelectorFrm.HeddNameLabel.Text = "Purchase Report"
        MainRepoartSelectorFrm.VcName.Text = "Purchase"
        MainRepoartSelectorFrm.Show()
        MenueRetailFrm.ReportPnl.Visible = False
        MenueRetailFrm.LogoPnl.Visible = True
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub SalesReturnReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SalesReturnReportToolStripMenuItem.Click
        Me.Cursor = Cursors.WaitCursor
        MainRepoartSelectorFrm.MdiParent = Me
        MainRepoartSelectorFrm.HeddNameLabel.Text = "Sales Return Report"
        MainRepoartSelectorFrm.VcName.Text = "Sales Return"
        MainRepoartSelectorFrm.Show()
        MenueRetailFrm.ReportPnl.Visible = False
        MenueRetailFrm.LogoPnl.Visible = True
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' The heading and voucher name differ in wording: the heading ends in "Report", while VcName
    ''' holds only the voucher type.
    ''' </summary>
    Private Sub PurchaseReturnReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PurchaseReturnReportToolStripMenuItem.Click
        Me.Cursor = Cursors.WaitCursor
        MainRepoartSelectorFrm.MdiParent = Me
        MainRepoartSelectorFrm.HeddNameLabel.Text = "Purchase Return Report"
        MainRepoartSelectorFrm.VcName.Text = "Purchase Return"
        MainRepoartSelectorFrm.Show()
        MenueRetailFrm.ReportPnl.Visible = False
        MenueRetailFrm.LogoPnl.Visible = True
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub OpeningStockReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OpeningStockReportToolStripMenuItem.Click
        Me.Cursor = Cursors.WaitCursor
        MainRepoartSelectorFrm.MdiParent = Me
        MainRepoartSelectorFrm.HeddNameLabel.Text = "Opening Stock Report"
        MainRepoartSelectorFrm.VcName.Text = "Opening Stock"
        MainRepoartSelectorFrm.Show()
        MenueRetailFrm.ReportPnl.Visible = False
        MenueRetailFrm.LogoPnl.Visible = True
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub PurchaseOrderReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PurchaseOrderReportToolStripMenuItem.Click
        Me.Cursor = Cursors.WaitCursor
        MainRepoartSelectorFrm.MdiParent = Me
        MainRepoartSelectorFrm.HeddNameLabel.Text = "Purchase Order Report"
        MainRepoartSelectorFrm.VcName.Text = "Purchase Order"
        MainRepoartSelectorFrm.Show()
        MenueRetailFrm.ReportPnl.Visible = False
        MenueRetailFrm.LogoPnl.Visible = True
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' The heading is shortened to "Stock Adjust (In) Report", but VcName keeps the full "Stock
    ''' Adjustment(Stock In)", spelled exactly like the caption used for that transaction.
    ''' </summary>
    Private Sub StockAdjustmentINReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StockAdjustmentINReportToolStripMenuItem.Click
        Me.Cursor = Cursors.WaitCursor
        MainRepoartSelectorFrm.MdiParent = Me
        MainRepoartSelectorFrm.HeddNameLabel.Text = "Stock Adjust (In) Report"
        MainRepoartSelectorFrm.VcName.Text = "Stock Adjustment(Stock In)"
        MainRepoartSelectorFrm.Show()
        MenueRetailFrm.ReportPnl.Visible = False
        MenueRetailFrm.LogoPnl.Visible = True
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Mirrors the stock-in report; VcName must match the "Stock Adjustment(Stock Out)" caption
    ''' character for character, including the missing space before the parenthesis.
    ''' </summary>
    Private Sub StockAdjustmentOUTReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StockAdjustmentOUTReportToolStripMenuItem.Click
        Me.Cursor = Cursors.WaitCursor
        MainRepoartSelectorFrm.MdiParent = Me
        MainRepoartSelectorFrm.HeddNameLabel.Text = "Stock Adjust (Out) Report"
        MainRepoartSelectorFrm.VcName.Text = "Stock Adjustment(Stock Out)"
        MainRepoartSelectorFrm.Show()
        MenueRetailFrm.ReportPnl.Visible = False
        MenueRetailFrm.LogoPnl.Visible = True
        Me.Cursor = Cursors.Default
    End Sub


End Class
