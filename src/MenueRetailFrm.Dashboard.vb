' Handles the dashboard and menu clicks of a retail form that opens other forms as children of
' Form1, an MDI container, presetting their labels, combos and filters so each opens in the right
' mode. The voucher buttons reuse one form, PaymentFrm2, and choose its mode through its header
' label and account combos. The review buttons first filter Form1's permission rows for the
' current user and stop when the view permission reads Block. The dashboard refresh runs from
' Button9, or once from the DashRefresh timer on its fifth tick: it marks five figures as Loading
' and briefly shows and hides four ledger forms and StkFrm. Clicks on the menu panels collapse
' them back to the logo view.
Partial Public Class MenueRetailFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Refreshes the dashboard figures on demand; DashRefresh_Tick repeats the same steps once by
    ''' timer, so a change here usually belongs there too.
    ''' </summary>
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        ' The five figure boxes only show Loading here; this method writes no value into them.
        Me.Cash.Text = "Loading"
        Me.bank.Text = "Loading"
        Me.customer.Text = "Loading"
        Me.supplier.Text = "Loading"
        Me.StockValTxt.Text = "Loading"
        ' The filter is set before Show so that code the form runs while loading already sees only
        ' ledgers of this type. Show followed at once by Hide raises the form's Load event on its
        ' first showing without leaving the form on screen.
        COH2.LedgerNamesMasterBindingSource.Filter = "LedgerType = 'Cash'"
        COH2.HeddNameLabel.Text = "Accounts Head Review"
        ' Parenting to Form1 keeps the hidden form inside the MDI container rather than as a
        ' separate top-level window.
        COH2.MdiParent = Form1
        COH2.Show()
        COH2.Hide()
        CahshONBank2.LedgerNamesMasterBindingSource.Filter = "LedgerType = 'Bank'"
        CahshONBank2.HeddNameLabel.Text = "Accounts Head Review"
        CahshONBank2.MdiParent = Form1
        CahshONBank2.Show()
        CahshONBank2.Hide()
        PayableFrm.LedgerNamesMasterBindingSource.Filter = "LedgerType = 'Supplier'"
        PayableFrm.HeddNameLabel.Text = "Accounts Head Review"
        PayableFrm.MdiParent = Form1
        PayableFrm.Show()
        PayableFrm.Hide()
        ReceivableFrm.LedgerNamesMasterBindingSource.Filter = "LedgerType = 'Customer'"
        ReceivableFrm.HeddNameLabel.Text = "Accounts Head Review"
        ReceivableFrm.MdiParent = Form1
        ReceivableFrm.Show()
        ReceivableFrm.Hide()
        ' StkFrm gets no filter or header; it is only loaded and hidden the same way.
        StkFrm.MdiParent = Form1
        StkFrm.Show()
        StkFrm.Hide()
    End Sub


    ''' <summary>
    ''' Toggles the CohPnl menu; LogoPnl_Click and several of the buttons below also hide it.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        If CohPnl.Visible = True Then
            CohPnl.Visible = False
        Else
            CohPnl.Visible = True
        End If
    End Sub

    Private Sub ApplicationSetBtn_Click(sender As Object, e As EventArgs) Handles ApplicationSetBtn.Click
        ' The wait cursor covers the first load of the form, which happens inside Show; afterwards
        ' the settings menu collapses back to the logo view.
        Cursor = Cursors.WaitCursor
        ApplicationSettingsFrm.MdiParent = Form1
        ApplicationSettingsFrm.Show()
        SettingPnl.Visible = False
        LogoPnl.Visible = True
        Cursor = Cursors.Default
    End Sub

    Private Sub UserAccounts_Click(sender As Object, e As EventArgs) Handles UserAccounts.Click
        Cursor = Cursors.WaitCursor
        UserAccountFrm.MdiParent = Form1
        UserAccountFrm.Show()
        SettingPnl.Visible = False
        LogoPnl.Visible = True
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Opens the shared voucher form in Payment mode with Cash as the source; Button10 and Button11
    ''' differ only in the header text and, for Contra, the ledger combo.
    ''' </summary>
    Private Sub AddBtn_Click(sender As Object, e As EventArgs) Handles AddBtn.Click
        Cursor = Cursors.WaitCursor
        PaymentFrm2.MdiParent = Form1
        PaymentFrm2.HedderLabel.Text = "Payment"
        PaymentFrm2.Show()
        ' PayFromCombo is set after Show, so on the first showing the value lands after the form's
        ' Load code has run and cannot be overwritten by it.
        PaymentFrm2.PayFromCombo.Text = "Cash"
        CohPnl.Visible = False
        Cursor = Cursors.Default
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        Cursor = Cursors.WaitCursor
        PaymentFrm2.MdiParent = Form1
        PaymentFrm2.HedderLabel.Text = "Receipt"
        PaymentFrm2.Show()
        PaymentFrm2.PayFromCombo.Text = "Cash"
        CohPnl.Visible = False
        Cursor = Cursors.Default
    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        Cursor = Cursors.WaitCursor
        PaymentFrm2.MdiParent = Form1
        PaymentFrm2.HedderLabel.Text = "Contra"
        PaymentFrm2.Show()
        PaymentFrm2.PayFromCombo.Text = "Cash"
        ' Contra pairs the two accounts: Cash as source and Bank as ledger; Button14 uses the
        ' reverse pair.
        PaymentFrm2.LedgerCombo.Text = "Bank"
        CohPnl.Visible = False
        Cursor = Cursors.Default
    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click

        ' Narrows Form1's permission rows to the logged-in user and the Account Review voucher.
        ' Apostrophes are doubled, so a name such as O'Neil becomes O''Neil and stays a single
        ' literal inside the filter expression.
        Form1.UserPermissionsBindingSource.Filter = "UserName = '" & Replace(Form1.UserLabel.Text, "'", "''") & "'and PerVoucher ='Account Review'"
        ' Only the exact text Block denies access; any other value, including empty, opens the
        ' report.
        If Form1.PerViewTextBox.Text = "Block" Then
            MsgBox("User Permission Denied", , )
        Else

            Cursor = Cursors.WaitCursor
            ' AccRptSmart is shown first and is then given its account group and its timer, so the
            ' group is already set when the timer first ticks.
            AccRptSmart.MdiParent = Form1
            AccRptSmart.Show()
            AccRptSmart.ComboBox1.Text = "Cash"
            AccRptSmart.Timer1.Enabled = True
            AnalysisPnl.Visible = False
            CohPnl.Visible = False
            LogoPnl.Visible = True
            Cursor = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' Toggles the CobPnl menu, the counterpart of CohPnl for the Bank voucher buttons below.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        If CobPnl.Visible = True Then
            CobPnl.Visible = False
        Else
            CobPnl.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Same three voucher modes as the CohPnl buttons, but with Bank as the source account.
    ''' </summary>
    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        Cursor = Cursors.WaitCursor
        PaymentFrm2.MdiParent = Form1
        PaymentFrm2.HedderLabel.Text = "Payment"
        PaymentFrm2.Show()
        PaymentFrm2.PayFromCombo.Text = "Bank"
        CobPnl.Visible = False
        Cursor = Cursors.Default
    End Sub

    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        Cursor = Cursors.WaitCursor
        PaymentFrm2.MdiParent = Form1
        PaymentFrm2.HedderLabel.Text = "Receipt"
        PaymentFrm2.Show()
        PaymentFrm2.PayFromCombo.Text = "Bank"
        CobPnl.Visible = False
        Cursor = Cursors.Default
    End Sub

    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        Cursor = Cursors.WaitCursor
        PaymentFrm2.MdiParent = Form1
        PaymentFrm2.HedderLabel.Text = "Contra"
        PaymentFrm2.Show()
        PaymentFrm2.PayFromCombo.Text = "Bank"
        ' Reverse of Button11: Bank as source and Cash as ledger.
        PaymentFrm2.LedgerCombo.Text = "Cash"
        CobPnl.Visible = False
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Same permission check and steps as Button12, opening the report on the Bank group and
    ''' collapsing CobPnl instead of CohPnl.
    ''' </summary>
    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click

        Form1.UserPermissionsBindingSource.Filter = "UserName = '" & Replace(Form1.UserLabel.Text, "'", "''") & "'and PerVoucher ='Account Review'"
        If Form1.PerViewTextBox.Text = "Block" Then
            MsgBox("User Permission Denied", , )
        Else

            Cursor = Cursors.WaitCursor
            AccRptSmart.MdiParent = Form1
            AccRptSmart.Show()
            AccRptSmart.ComboBox1.Text = "Bank"
            AccRptSmart.Timer1.Enabled = True

            AnalysisPnl.Visible = False
            CobPnl.Visible = False
            LogoPnl.Visible = True
            Cursor = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' Opens the stock report selector titled Stock Report; unlike most menu buttons it leaves the
    ''' panels' visibility as it is.
    ''' </summary>
    Private Sub Button3_Click_1(sender As Object, e As EventArgs) Handles Button3.Click
        Cursor = Cursors.WaitCursor
        StockRptSelectFrm.MdiParent = Form1
        StockRptSelectFrm.HeddNameLabel.Text = "Stock Report"
        StockRptSelectFrm.Show()
        Cursor = Cursors.Default
    End Sub

    Private Sub Button17_Click(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' Same permission check as Button12, opening the report on the CUSTOMER group.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Form1.UserPermissionsBindingSource.Filter = "UserName = '" & Replace(Form1.UserLabel.Text, "'", "''") & "'and PerVoucher ='Account Review'"
        If Form1.PerViewTextBox.Text = "Block" Then
            MsgBox("User Permission Denied", , )
        Else
            Cursor = Cursors.WaitCursor
            AccRptSmart.MdiParent = Form1
            AccRptSmart.Show()
            AccRptSmart.ComboBox1.Text = "CUSTOMER"
            AccRptSmart.Timer1.Enabled = True
            AnalysisPnl.Visible = False
            CohPnl.Visible = False
            LogoPnl.Visible = True
            Cursor = Cursors.Default

        End If
    End Sub

    ''' <summary>
    ''' Same permission check as Button12, opening the report on the SUPPLIER group.
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        Form1.UserPermissionsBindingSource.Filter = "UserName = '" & Replace(Form1.UserLabel.Text, "'", "''") & "'and PerVoucher ='Account Review'"
        If Form1.PerViewTextBox.Text = "Block" Then
            MsgBox("User Permission Denied", , )

        Else
            Cursor = Cursors.WaitCursor
            AccRptSmart.MdiParent = Form1
            AccRptSmart.Show()
            AccRptSmart.ComboBox1.Text = "SUPPLIER"
            AccRptSmart.Timer1.Enabled = True
            AnalysisPnl.Visible = False
            CohPnl.Visible = False
            LogoPnl.Visible = True
            Cursor = Cursors.Default

        End If
    End Sub

    ''' <summary>
    ''' This handler and the four panel Click handlers below share one body: a click on any menu
    ''' panel's background hides all five menus and shows LogoPnl.
    ''' </summary>
    Private Sub TransactionPNL_Click(sender As Object, e As EventArgs) Handles TransactionPNL.Click
        TransactionPNL.Visible = False
        HeadPnl.Visible = False
        ReportPnl.Visible = False
        AnalysisPnl.Visible = False
        SettingPnl.Visible = False
        LogoPnl.Visible = True
    End Sub
    Private Sub ReportPnl_Paint(sender As Object, e As PaintEventArgs) Handles ReportPnl.Paint

    End Sub

    Private Sub ReportPnl_Click(sender As Object, e As EventArgs) Handles ReportPnl.Click
        TransactionPNL.Visible = False
        HeadPnl.Visible = False
        ReportPnl.Visible = False
        AnalysisPnl.Visible = False
        SettingPnl.Visible = False
        LogoPnl.Visible = True
    End Sub

    Private Sub HeadPnl_Paint(sender As Object, e As PaintEventArgs) Handles HeadPnl.Paint
    End Sub

    Private Sub HeadPnl_Click(sender As Object, e As EventArgs) Handles HeadPnl.Click
        TransactionPNL.Visible = False
        HeadPnl.Visible = False
        ReportPnl.Visible = False
        AnalysisPnl.Visible = False
        SettingPnl.Visible = False
        LogoPnl.Visible = True
    End Sub


    Private Sub AnalysisPnl_Paint(sender As Object, e As PaintEventArgs) Handles AnalysisPnl.Paint

    End Sub

    Private Sub AnalysisPnl_Click(sender As Object, e As EventArgs) Handles AnalysisPnl.Click
        TransactionPNL.Visible = False
        HeadPnl.Visible = False
        ReportPnl.Visible = False
        AnalysisPnl.Visible = False
        SettingPnl.Visible = False
        LogoPnl.Visible = True
    End Sub

    Private Sub SettingPnl_Paint(sender As Object, e As PaintEventArgs) Handles SettingPnl.Paint

    End Sub

    Private Sub SettingPnl_Click(sender As Object, e As EventArgs) Handles SettingPnl.Click
        TransactionPNL.Visible = False
        HeadPnl.Visible = False
        ReportPnl.Visible = False
        AnalysisPnl.Visible = False
        SettingPnl.Visible = False
        LogoPnl.Visible = True

    End Sub

    Private Sub LogoPnl_Paint(sender As Object, e As PaintEventArgs) Handles LogoPnl.Paint

    End Sub

    ''' <summary>
    ''' A click on the logo area closes only the two voucher submenus and leaves the other menu
    ''' panels' visibility as it is.
    ''' </summary>
    Private Sub LogoPnl_Click(sender As Object, e As EventArgs) Handles LogoPnl.Click
        CohPnl.Visible = False
        CobPnl.Visible = False
    End Sub
    Private Sub PriceUpdatorBtn_Click(sender As Object, e As EventArgs) Handles PriceUpdatorBtn.Click
        Cursor = Cursors.WaitCursor
        PriceUpdatorFrm.MdiParent = Form1
        PriceUpdatorFrm.Show()
        SettingPnl.Visible = False
        LogoPnl.Visible = True
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Only adjusts AnalysisSelectFrm's two panels without showing that form; the window that opens
    ''' is NetProfitFrm.
    ''' </summary>
    Private Sub NetProfitBtn_Click(sender As Object, e As EventArgs) Handles NetProfitBtn.Click
        Cursor = Cursors.WaitCursor
        AnalysisSelectFrm.MdiParent = Form1
        AnalysisSelectFrm.Panel2.Visible = True
        AnalysisSelectFrm.Panel3.Visible = False
        NetProfitFrm.MdiParent = Form1
        NetProfitFrm.Show()
        AnalysisPnl.Visible = False
        LogoPnl.Visible = True
        Cursor = Cursors.Default
    End Sub
    Private Sub Button17_Click_1(sender As Object, e As EventArgs)

    End Sub
    Private Sub Button18_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Launches the backup utility from the application's own directory and then ends this
    ''' application.
    ''' </summary>
    Private Sub BkpRstrBtn_Click(sender As Object, e As EventArgs) Handles BkpRstrBtn.Click
        Dim appdir As String = My.Application.Info.DirectoryPath
        ' The path is stored in BackupLink's text and read back from there as the FileName.
        BackupLink.Text = appdir + "\RPBackupAndRestore.exe"
        Dim startInfo As New ProcessStartInfo()
        Dim proc = New Process()
        With startInfo
            .FileName = BackupLink.Text
            ' UseShellExecute must be True for Verb to take effect; runas asks Windows to start
            ' the program elevated, which brings up the elevation prompt.
            .UseShellExecute = True
            .WindowStyle = ProcessWindowStyle.Normal
            .Verb = "runas"
        End With
        ' If the prompt is declined or the file is missing, Process.Start throws and the End that
        ' follows is not reached. End stops the whole process at once, without raising FormClosing
        ' events on the open forms.
        proc = Process.Start(startInfo)
        End
    End Sub
    ''' <summary>
    ''' Opens MainTransaction in JobCard mode; its caption and INOUTText are set before Show, so the
    ''' form's load code sees them.
    ''' </summary>
    Private Sub JobCardBtn_Click(sender As Object, e As EventArgs) Handles JobCardBtn.Click
        Cursor = Cursors.WaitCursor
        MainTransaction.MdiParent = Form1
        MainTransaction.Text = "JobCard"
        MainTransaction.INOUTText.Text = "OUT"
        MainTransaction.Show()
        TransactionPNL.Visible = False
        LogoPnl.Visible = True
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Journal mode sets no account combos, unlike the Payment, Receipt and Contra buttons.
    ''' </summary>
    Private Sub JournalBtn_Click(sender As Object, e As EventArgs) Handles JournalBtn.Click
        Cursor = Cursors.WaitCursor
        PaymentFrm2.MdiParent = Form1
        PaymentFrm2.HedderLabel.Text = "Journal"
        PaymentFrm2.Show()
        TransactionPNL.Visible = False
        LogoPnl.Visible = True
        Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' The form is shown first, and then its search fields are cleared and enabled. A reused
    ''' instance therefore starts blank and editable, even if it was left filled or locked.
    ''' </summary>
    Private Sub AttachDocBtn_Click(sender As Object, e As EventArgs) Handles AttachDocBtn.Click
        Cursor = Cursors.WaitCursor
        DocumentsFrm.MdiParent = Form1
        DocumentsFrm.Show()
        DocumentsFrm.HeadCombo.Visible = True
        DocumentsFrm.HeadCombo.Text = ""
        DocumentsFrm.AtcVcnoTxt.Text = ""
        DocumentsFrm.AttachVcTittle.Text = ""
        DocumentsFrm.SrchBtn.Enabled = True
        DocumentsFrm.HeadCombo.Enabled = True
        DocumentsFrm.AtcVcnoTxt.Enabled = True
        DocumentsFrm.AttachVcTittle.Enabled = True
        SettingPnl.Visible = False
        LogoPnl.Visible = True
        Cursor = Cursors.Default
    End Sub

    Private Sub SMSSettings_Click(sender As Object, e As EventArgs) Handles SMSSettings.Click
        Cursor = Cursors.WaitCursor
        SMSFrm.MdiParent = Form1
        SMSFrm.Show()
        SettingPnl.Visible = False
        LogoPnl.Visible = True
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Opens the general report selector with its title and VcName set to the JobCard voucher
    ''' before Show.
    ''' </summary>
    Private Sub JobcardRptBtn_Click(sender As Object, e As EventArgs) Handles JobcardRptBtn.Click
        Cursor = Cursors.WaitCursor
        MainRepoartSelectorFrm.MdiParent = Form1
        MainRepoartSelectorFrm.HeddNameLabel.Text = "JobCard Report"
        MainRepoartSelectorFrm.VcName.Text = "JobCard"
        MainRepoartSelectorFrm.Show()
        ReportPnl.Visible = False
        LogoPnl.Visible = True
        Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Button17 and Button18 open ReminderFrm with identical steps and both collapse the settings
    ''' menu.
    ''' </summary>
    Private Sub Button17_Click_2(sender As Object, e As EventArgs) Handles Button17.Click
        Cursor = Cursors.WaitCursor
        ReminderFrm.MdiParent = Form1
        ReminderFrm.Show()
        SettingPnl.Visible = False
        LogoPnl.Visible = True
        Cursor = Cursors.Default
    End Sub
    Private Sub Button18_Click_1(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button18_Click_2(sender As Object, e As EventArgs) Handles Button18.Click
        Cursor = Cursors.WaitCursor
        ReminderFrm.MdiParent = Form1
        ReminderFrm.Show()
        SettingPnl.Visible = False
        LogoPnl.Visible = True
        Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Counts ticks in TextBox1 and runs Button9's refresh once. Val turns empty or non-numeric
    ''' text into 0, so starting from empty the ticks write 1, 2, 3, 4 and 5, and the fifth tick
    ''' runs the refresh.
    ''' </summary>
    Private Sub DashRefresh_Tick(sender As Object, e As EventArgs) Handles DashRefresh.Tick
        Me.TextBox1.Text = Val(Me.TextBox1.Text) + 1
        ' The refresh happens only when the count is exactly 5; a count that starts above 5 keeps
        ' rising without ever matching.
        If Me.TextBox1.Text = 5 Then
            Me.Cash.Text = "Loading"
            Me.bank.Text = "Loading"
            Me.customer.Text = "Loading"
            Me.supplier.Text = "Loading"
            Me.StockValTxt.Text = "Loading"
            COH2.LedgerNamesMasterBindingSource.Filter = "LedgerType = 'Cash'"
            COH2.HeddNameLabel.Text = "Accounts Head Review"
            COH2.MdiParent = Form1
            COH2.Show()
            COH2.Hide()
            CahshONBank2.LedgerNamesMasterBindingSource.Filter = "LedgerType = 'Bank'"
            CahshONBank2.HeddNameLabel.Text = "Accounts Head Review"
            CahshONBank2.MdiParent = Form1
            CahshONBank2.Show()
            CahshONBank2.Hide()
            PayableFrm.LedgerNamesMasterBindingSource.Filter = "LedgerType = 'Supplier'"
            PayableFrm.HeddNameLabel.Text = "Accounts Head Review"
            PayableFrm.MdiParent = Form1
            PayableFrm.Show()
            PayableFrm.Hide()
            ReceivableFrm.LedgerNamesMasterBindingSource.Filter = "LedgerType = 'Customer'"
            ReceivableFrm.HeddNameLabel.Text = "Accounts Head Review"
            ReceivableFrm.MdiParent = Form1
            ReceivableFrm.Show()
            ReceivableFrm.Hide()
            StkFrm.MdiParent = Form1
            StkFrm.Show()
            StkFrm.Hide()
            ' Switching the timer off stops further ticks; a later refresh by timer needs
            ' DashRefresh re-enabled and a TextBox1 count below 5.
            DashRefresh.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Opens one of two chat pages in the default browser. The choice depends on whether
    ''' LoadingFrm's brand label holds one exact brand name; any other text gets the second page.
    ''' </summary>
    Private Sub ChatBtn_Click_1(sender As Object, e As EventArgs) Handles ChatBtn.Click
        If LoadingFrm.BrandName.Text = "Business Plus" Then
            System.Diagnostics.Process.Start("https://tawk.to/chat/CHAT_WIDGET_ID_1/default")
        Else
            System.Diagnostics.Process.Start("https://tawk.to/chat/CHAT_WIDGET_ID_2/default")
        End If
    End Sub

    ''' <summary>
    ''' The Ledger type goes into LedgerFrm's combo and two Form1 labels before Show, so the form's
    ''' load code finds all three set.
    ''' </summary>
    Private Sub LedgersBtn_Click(sender As Object, e As EventArgs) Handles LedgersBtn.Click
        Cursor = Cursors.WaitCursor
        LedgerFrm.MdiParent = Form1
        Form1.ledgerhedd.Text = "Ledger"
        LedgerFrm.LedgerTypeCombo.Text = "Ledger"
        Form1.ledgertypetemp.Text = "Ledger"
        LedgerFrm.Show()
        HeadPnl.Visible = False
        LogoPnl.Visible = True
        Cursor = Cursors.Default
    End Sub
End Class
