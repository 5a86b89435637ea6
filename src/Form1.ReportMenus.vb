' Handles the main MDI window's menu clicks. Most handlers open a child form inside this window,
' set labels or fields on it to choose the report, voucher type or mode, then hide the submenu
' panel on MenueRetailFrm and show its LogoPnl. Forms are reached through Visual Basic default
' instances, so repeated clicks reuse one instance per form, and each handler must overwrite
' whatever state the last use left. Two handlers instead launch elevated helper executables that
' sit beside the application and then end this process. Three handlers decide what to do from text
' held in other forms or in a control on this form.
Imports Microsoft.VisualBasic.FileIO.FileSystem
Imports System.IO.File
Imports System.IO.Directory
Imports System.Windows.Forms.MdiClient
Imports System.Data.OleDb
Imports System.Data.Odbc
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports Microsoft.Reporting.WinForms
Imports System.Data.SqlTypes

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Private Sub QuotationReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles QuotationReportToolStripMenuItem.Click
        ' The wait cursor is restored only after Show returns, so it covers the first-time
        ' construction and loading of the selector form.
        Me.Cursor = Cursors.WaitCursor 'System.Windows.Forms.Cursor
        ' MdiParent is assigned before Show so the selector opens inside this window's MDI client
        ' rather than as a separate top-level window.
        MainRepoartSelectorFrm.MdiParent = Me
        ' Two strings are written: the heading the user sees ("Quotation Report") and a shorter
        ' type name in VcName ("Quotation"). Every report handler below repeats this pattern, so
        ' adding a report type means choosing both strings. Because the instance is shared, these
        ' writes replace whatever report the selector showed last.
        MainRepoartSelectorFrm.HeddNameLabel.Text = "Quotation Report"
        MainRepoartSelectorFrm.VcName.Text = "Quotation"
        MainRepoartSelectorFrm.Show()
        ' Hides the report submenu panel the click came from and shows the logo panel again, so
        ' the menu form goes back to its idle view once a choice is made.
        MenueRetailFrm.ReportPnl.Visible = False
        MenueRetailFrm.LogoPnl.Visible = True
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub DeliveryNoteReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DeliveryNoteReportToolStripMenuItem.Click
        Me.Cursor = Cursors.WaitCursor 'System.Windows.Forms.Cursor
        MainRepoartSelectorFrm.MdiParent = Me
        MainRepoartSelectorFrm.HeddNameLabel.Text = "Delivery Note Report"
        ' Same flow as the quotation handler, with only the heading and the type name changed.
        MainRepoartSelectorFrm.VcName.Text = "Delivery Note"
        MainRepoartSelectorFrm.Show()
        MenueRetailFrm.ReportPnl.Visible = False
        MenueRetailFrm.LogoPnl.Visible = True
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub ReceiptNoteReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReceiptNoteReportToolStripMenuItem.Click
        Me.Cursor = Cursors.WaitCursor 'System.Windows.Forms.Cursor
        MainRepoartSelectorFrm.MdiParent = Me
        MainRepoartSelectorFrm.HeddNameLabel.Text = "Recipt Note Report"
        MainRepoartSelectorFrm.VcName.Text = "Receipt Note"
        MainRepoartSelectorFrm.Show()
        MenueRetailFrm.ReportPnl.Visible = False
        MenueRetailFrm.LogoPnl.Visible = True
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub SalesOrderReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SalesOrderReportToolStripMenuItem.Click
        Me.Cursor = Cursors.WaitCursor 'System.Windows.Forms.Cursor
        MainRepoartSelectorFrm.MdiParent = Me
        MainRepoartSelectorFrm.HeddNameLabel.Text = "Sales Order Report"
        MainRepoartSelectorFrm.VcName.Text = "Sales Order"
        MainRepoartSelectorFrm.Show()
        MenueRetailFrm.ReportPnl.Visible = False
        MenueRetailFrm.LogoPnl.Visible = True
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub PriceUpdatorToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PriceUpdatorToolStripMenuItem.Click
        Me.Cursor = Cursors.WaitCursor 'System.Windows.Forms.Cursor
        ' Settings-menu handlers hide SettingPnl rather than ReportPnl, because that is the panel
        ' their menu lives on.
        PriceUpdatorFrm.MdiParent = Me
        PriceUpdatorFrm.Show()
        MenueRetailFrm.SettingPnl.Visible = False
        MenueRetailFrm.LogoPnl.Visible = True
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub ApplicationSettingsToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ApplicationSettingsToolStripMenuItem1.Click
        Me.Cursor = Cursors.WaitCursor 'System.Windows.Forms.Cursor
        ApplicationSettingsFrm.MdiParent = Me
        ApplicationSettingsFrm.Show()
        MenueRetailFrm.SettingPnl.Visible = False
        MenueRetailFrm.LogoPnl.Visible = True
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub UserAccountsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UserAccountsToolStripMenuItem.Click
        Me.Cursor = Cursors.WaitCursor 'System.Windows.Forms.Cursor
        UserAccountFrm.MdiParent = Me
        UserAccountFrm.Show()
        MenueRetailFrm.SettingPnl.Visible = False
        MenueRetailFrm.LogoPnl.Visible = True
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub DataBackupRestoreToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DataBackupRestoreToolStripMenuItem.Click

        Dim CurDir As String
        ' DirectoryPath is the folder of the running executable. For example, C:\App gives
        ' C:\App\RPBackupAndRestore.exe, so the helper must be installed beside the main program.
        CurDir = My.Application.Info.DirectoryPath

        ' The path is stored on a label of MenueRetailFrm and then read back as the file name, so
        ' whatever that label holds when the next line runs is what gets launched.
        MenueRetailFrm.BackupLink.Text = CurDir & "\RPBackupAndRestore.exe"
        Dim oStartInfo As New System.Diagnostics.ProcessStartInfo
        Dim proc As New System.Diagnostics.Process()
        With oStartInfo
            .FileName = MenueRetailFrm.BackupLink.Text
            ' Verb "runas" only takes effect when UseShellExecute is True. Together they ask
            ' Windows to run the helper elevated, so a UAC prompt may appear. If the user
            ' declines, Process.Start throws and the statements after it do not run.
            .UseShellExecute = True
            .WindowStyle = ProcessWindowStyle.Normal
            .Verb = "runas"
        End With
        ' Once the helper has started, the End statement that follows terminates this application
        ' at once, without raising the forms' closing events.
        proc = Process.Start(oStartInfo)
        End

    End Sub

    Private Sub ItemHistoryToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ItemHistoryToolStripMenuItem.Click
        Me.Cursor = Cursors.WaitCursor 'System.Windows.Forms.Cursor
        AnalysisSelectFrm.MdiParent = Me
        AnalysisSelectFrm.HeddNameLabel.Text = "Item History"
        ' AnalysisSelectFrm serves both Item History and Sales Profit Analysis. Panel3 and Panel2
        ' are switched in opposite directions on every open, because the shared instance keeps
        ' whichever panel the previous caller left visible.
        AnalysisSelectFrm.Panel3.Visible = True
        AnalysisSelectFrm.Panel2.Visible = False
        AnalysisSelectFrm.Show()
        MenueRetailFrm.AnalysisPnl.Visible = False
        MenueRetailFrm.LogoPnl.Visible = True
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub AccountsHeadReviewToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AccountsHeadReviewToolStripMenuItem.Click
        Me.Cursor = Cursors.WaitCursor 'System.Windows.Forms.Cursor
        ' Opened with no setup, so the form is shown in whatever state its shared instance already
        ' holds.
        AllHeadFrm.MdiParent = Me
        AllHeadFrm.Show()
        MenueRetailFrm.AnalysisPnl.Visible = False
        MenueRetailFrm.LogoPnl.Visible = True
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub SalesProfitAnalysisToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SalesProfitAnalysisToolStripMenuItem.Click
        Me.Cursor = Cursors.WaitCursor 'System.Windows.Forms.Cursor
        AnalysisSelectFrm.MdiParent = Me
        AnalysisSelectFrm.HeddNameLabel.Text = "Sales Profit Analysis"
        ' The mirror image of the Item History handler: Panel2 is shown and Panel3 hidden, and the
        ' heading is replaced.
        AnalysisSelectFrm.Panel2.Visible = True
        AnalysisSelectFrm.Panel3.Visible = False
        AnalysisSelectFrm.Show()
        MenueRetailFrm.AnalysisPnl.Visible = False
        MenueRetailFrm.LogoPnl.Visible = True
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub NetProfitAnalysisToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NetProfitAnalysisToolStripMenuItem.Click
        Me.Cursor = Cursors.WaitCursor 'System.Windows.Forms.Cursor
        AnalysisSelectFrm.MdiParent = Me
        AnalysisSelectFrm.Panel2.Visible = True
        AnalysisSelectFrm.Panel3.Visible = False
        NetProfitFrm.Show()
        MenueRetailFrm.AnalysisPnl.Visible = False
        MenueRetailFrm.LogoPnl.Visible = True
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub RegistrationToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RegistrationToolStripMenuItem.Click


    End Sub

    Private Sub RegisterApplicationToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RegisterApplicationToolStripMenuItem.Click
        ' The registration dialog opens only when LogInFrm's status text is exactly "Online". Any
        ' other text, including an empty one, leads to the message branch.
        If (LogInFrm.ServerStatus.Text = "Online") Then

            ' ShowDialog is modal, so this handler does not return until the registration dialog
            ' closes.
            RegisterApp.ShowDialog()

        Else
            Dim sMessg As String
            sMessg = "(1) Please Connect Internet and Re-Open RetailPlus, (2) Or Contact our technical support"
            Dim msgResult As MsgBoxResult = MsgBox(sMessg)
            Exit Sub
        End If
    End Sub

    Private Sub RemoteSupportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RemoteSupportToolStripMenuItem.Click
        Dim CurDir As String
        CurDir = My.Application.Info.DirectoryPath

        ' Same elevated launch as the backup handler, but the path goes through LogInFrm's
        ' RemoteSupportLink label, and the application ends after the support tool starts.
        LogInFrm.RemoteSupportLink.Text = CurDir & "\Support.exe"
        Dim oStartInfo As New System.Diagnostics.ProcessStartInfo
        Dim proc As New System.Diagnostics.Process()
        With oStartInfo
            .FileName = LogInFrm.RemoteSupportLink.Text
            .UseShellExecute = True
            .WindowStyle = ProcessWindowStyle.Normal
            .Verb = "runas"
        End With
        proc = Process.Start(oStartInfo)
        End
    End Sub

    Private Sub ContactToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ContactToolStripMenuItem.Click
        ' Picks one of two web pages from the brand text shown on LoadingFrm. Any text other than
        ' the single string tested opens the second page.
        If (LoadingFrm.BrandName.Text = "Business Plus") Then

            ' Passing a URL to Process.Start hands it to the shell, which opens it in the default
            ' browser.
            System.Diagnostics.Process.Start("http://www.brandsite.example/")
        Else
            System.Diagnostics.Process.Start("http://www.vendorsite.example/")
        End If
    End Sub

    Private Sub Panel1_Paint(sender As Object, e As PaintEventArgs) Handles Panel1.Paint

    End Sub

    Private Sub AccountsAdjustmentJournalToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AccountsAdjustmentJournalToolStripMenuItem.Click
        Me.Cursor = Cursors.WaitCursor 'System.Windows.Forms.Cursor
        ' PaymentFrm2 is reused with the heading "Journal", and the transaction submenu panel is
        ' hidden afterwards.
        PaymentFrm2.MdiParent = Me
        PaymentFrm2.HedderLabel.Text = "Journal"
        PaymentFrm2.Show()
        MenueRetailFrm.TransactionPNL.Visible = False
        MenueRetailFrm.LogoPnl.Visible = True
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub JobCardToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles JobCardToolStripMenuItem.Click
        Me.Cursor = Cursors.WaitCursor 'System.Windows.Forms.Cursor
        ' MainTransaction is shared by the Job Card, Cash Memo, Services and POS handlers. Each
        ' sets the window caption and INOUTText before Show; all four pass "OUT". Choosing a
        ' different one of these menus re-labels the same open instance.
        MainTransaction.MdiParent = Me
        MainTransaction.Text = "JobCard"
        MainTransaction.INOUTText.Text = "OUT"
        MainTransaction.Show()
        ' Unlike the report handlers, the MainTransaction handlers leave the MenueRetailFrm panels
        ' untouched.
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub AttachDocumentToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AttachDocumentToolStripMenuItem.Click
        Me.Cursor = Cursors.WaitCursor 'System.Windows.Forms.Cursor
        DocumentsFrm.MdiParent = Me
        DocumentsFrm.Show()
        ' The fields are reset after Show rather than before. A form reused from an earlier
        ' attachment is therefore cleared and its search controls re-enabled on every open, so
        ' each input starts empty and editable.
        DocumentsFrm.HeadCombo.Visible = True
        DocumentsFrm.HeadCombo.Text = ""
        DocumentsFrm.AtcVcnoTxt.Text = ""
        DocumentsFrm.AttachVcTittle.Text = ""
        DocumentsFrm.SrchBtn.Enabled = True
        DocumentsFrm.HeadCombo.Enabled = True
        DocumentsFrm.AtcVcnoTxt.Enabled = True
        DocumentsFrm.AttachVcTittle.Enabled = True
        MenueRetailFrm.SettingPnl.Visible = False
        MenueRetailFrm.LogoPnl.Visible = True
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub SalesPOSTouchToolStripMenuItem_Click(sender As Object, e As EventArgs)


    End Sub

    Private Sub SMSToolStripMenuItem_Click(sender As Object, e As EventArgs)
        ' Unlike its neighbours, this handler assigns no MdiParent before showing the form.
        SMSFrm.Show()
    End Sub

    Private Sub ReminderToolStripMenuItem_Click(sender As Object, e As EventArgs)
        ' The reminder form is parented to this window like the other child forms, with no cursor
        ' change or panel handling.
        ReminderFrm.MdiParent = Me
        ReminderFrm.Show()
    End Sub

    Private Sub CohToolStripMenuItem_Click(sender As Object, e As EventArgs)


    End Sub

    Private Sub COBToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub PayableToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub ReceivToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub TaxRptToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TaxRptToolStripMenuItem.Click


    End Sub

    Private Sub AssetsHeadToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub LiabilitiesHeadToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub CapitalHeadToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub ClearTransactionsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ClearTransactionsToolStripMenuItem.Click

        ' Opened without a cursor change or submenu panel handling.
        ClearTransactionsFrm.MdiParent = Me
        ClearTransactionsFrm.Show()

    End Sub

    Private Sub BatchExpiryToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BatchExpiryToolStripMenuItem.Click

        ' The batch master can be opened only when the text in CusTxt04TextBox on this form reads
        ' exactly "Enable". Any other value, empty included, shows the message instead.
        If CusTxt04TextBox.Text = "Enable" Then


            BatchMaster.MdiParent = Me
            BatchMaster.Show()

        Else
            Dim sMessg As String
            sMessg = "Please activate expiry date on application settings"
            Dim msgResult As MsgBoxResult = MsgBox(sMessg)

            Exit Sub

        End If

    End Sub

    Private Sub UpdateDatabaseToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UpdateDatabaseToolStripMenuItem.Click

        ' UpdateDBcreate is opened as a child form with no further setup.
        UpdateDBcreate.MdiParent = Me
        UpdateDBcreate.Show()

    End Sub

    Private Sub LedgersToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LedgersToolStripMenuItem.Click
        Me.Cursor = Cursors.WaitCursor 'System.Windows.Forms.Cursor
        LedgerFrm.MdiParent = Me
        ' ledgerhedd and ledgertypetemp are unqualified, so they are controls on this form. All
        ' three writes use "Ledger", so this form and LedgerFrm agree on the ledger type before
        ' the form appears.
        ledgerhedd.Text = "Ledger"
        LedgerFrm.LedgerTypeCombo.Text = "Ledger"
        ledgertypetemp.Text = "Ledger"
        LedgerFrm.Show()
        MenueRetailFrm.HeadPnl.Visible = False
        MenueRetailFrm.LogoPnl.Visible = True
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub TrailBalanceToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TrailBalanceToolStripMenuItem.Click
        Me.Cursor = Cursors.WaitCursor 'System.Windows.Forms.Cursor
        ' ACRptSelector is shared by Trial Balance, Profit And Loss Account and Balance Sheet;
        ' only TittleHead differs between them. Clicking another of these while the selector is
        ' open re-titles the same instance.
        ACRptSelector.MdiParent = Me
        ACRptSelector.TittleHead.Text = "Trial Balance"
        ACRptSelector.Show()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub ProfitAndLossAccountToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ProfitAndLossAccountToolStripMenuItem.Click
        Me.Cursor = Cursors.WaitCursor 'System.Windows.Forms.Cursor
        ACRptSelector.MdiParent = Me
        ' Same selector as Trial Balance, given the profit and loss heading.
        ACRptSelector.TittleHead.Text = "Profit And Loss Account"
        ACRptSelector.Show()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub BalanceSheetToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BalanceSheetToolStripMenuItem.Click
        Me.Cursor = Cursors.WaitCursor 'System.Windows.Forms.Cursor
        ACRptSelector.MdiParent = Me
        ' Same selector again, with the balance sheet heading.
        ACRptSelector.TittleHead.Text = "Balance Sheet"
        ACRptSelector.Show()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub DayBookToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DayBookToolStripMenuItem.Click
        Me.Cursor = Cursors.WaitCursor 'System.Windows.Forms.Cursor
        ' DayBookFrm gets no setup; the handler hides no MenueRetailFrm panel.
        DayBookFrm.MdiParent = Me
        DayBookFrm.Show()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub TaxSummaryToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TaxSummaryToolStripMenuItem.Click
        ' Shown without the wait cursor, but still as a child of this window.
        TaxReport.MdiParent = Me
        TaxReport.Show()

    End Sub

    Private Sub CashMemoToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub CashMemoReportToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub CashMemoToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles CashMemoToolStripMenuItem1.Click
        Me.Cursor = Cursors.WaitCursor 'System.Windows.Forms.Cursor
        MainTransaction.MdiParent = Me
        ' The caption "Cash Memo" matches the type name used by the Cash Memo report handler
        ' below.
        MainTransaction.Text = "Cash Memo"
        MainTransaction.INOUTText.Text = "OUT"
        MainTransaction.Show()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub CashMemoReportToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles CashMemoReportToolStripMenuItem1.Click
        Me.Cursor = Cursors.WaitCursor 'System.Windows.Forms.Cursor
        MainRepoartSelectorFrm.MdiParent = Me
        MainRepoartSelectorFrm.HeddNameLabel.Text = "Cash Memo Report"
        ' The type name "Cash Memo" equals the caption the Cash Memo handler gives
        ' MainTransaction. The Services and POS report handlers follow the same pairing.
        MainRepoartSelectorFrm.VcName.Text = "Cash Memo"
        MainRepoartSelectorFrm.Show()
        MenueRetailFrm.ReportPnl.Visible = False
        MenueRetailFrm.LogoPnl.Visible = True
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub ServiceRegisterToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ServiceRegisterToolStripMenuItem.Click
        Me.Cursor = Cursors.WaitCursor 'System.Windows.Forms.Cursor
        MainTransaction.MdiParent = Me
        ' Services mode on the shared MainTransaction instance; like the others it uses "OUT".
        MainTransaction.Text = "Services"
        MainTransaction.INOUTText.Text = "OUT"
        MainTransaction.Show()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub POSToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles POSToolStripMenuItem.Click

        Me.Cursor = Cursors.WaitCursor 'System.Windows.Forms.Cursor
        MainTransaction.MdiParent = Me
        ' POS mode on the shared transaction form, set up the same way as Cash Memo and Services.
        MainTransaction.Text = "POS"
        MainTransaction.INOUTText.Text = "OUT"
        MainTransaction.Show()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub ServiceReportToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ServiceReportToolStripMenuItem1.Click
        Me.Cursor = Cursors.WaitCursor 'System.Windows.Forms.Cursor
        MainRepoartSelectorFrm.MdiParent = Me
        MainRepoartSelectorFrm.HeddNameLabel.Text = "Services Report"
        ' "Services" here is the same string the Service Register handler writes as
        ' MainTransaction's caption.
        MainRepoartSelectorFrm.VcName.Text = "Services"
        MainRepoartSelectorFrm.Show()
        MenueRetailFrm.ReportPnl.Visible = False
        MenueRetailFrm.LogoPnl.Visible = True
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub POSReportToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles POSReportToolStripMenuItem1.Click
        Me.Cursor = Cursors.WaitCursor 'System.Windows.Forms.Cursor
        MainRepoartSelectorFrm.MdiParent = Me
        MainRepoartSelectorFrm.HeddNameLabel.Text = "POS Report"
        ' "POS" pairs with the caption the POS handler sets on MainTransaction.
        MainRepoartSelectorFrm.VcName.Text = "POS"
        MainRepoartSelectorFrm.Show()
        MenueRetailFrm.ReportPnl.Visible = False
        MenueRetailFrm.LogoPnl.Visible = True
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub RackHeadToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RackHeadToolStripMenuItem.Click
        Me.Cursor = Cursors.WaitCursor 'System.Windows.Forms.Cursor
        ' Head-menu handlers hide HeadPnl before showing the logo panel.
        RackMasterFrm.MdiParent = Me
        RackMasterFrm.Show()
        MenueRetailFrm.HeadPnl.Visible = False
        MenueRetailFrm.LogoPnl.Visible = True
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub ManufacturarHeadToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ManufacturarHeadToolStripMenuItem.Click
        Me.Cursor = Cursors.WaitCursor 'System.Windows.Forms.Cursor
        ' Same head-menu flow, for the manufacturer form.
        ManufacturerFrm.MdiParent = Me
        ManufacturerFrm.Show()
        MenueRetailFrm.HeadPnl.Visible = False
        MenueRetailFrm.LogoPnl.Visible = True
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub TaxToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TaxToolStripMenuItem.Click

    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' disposing is True only on an explicit Dispose call, not during finalization.
            ' components may be Nothing, hence the check before disposing the container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The Finally block makes sure the base form's disposal runs even if disposing the
            ' component container throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
