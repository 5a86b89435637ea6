Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: THE FOLLOWING PROCEDURE IS REQUIRED BY THE WINDOWS FORM DESIGNER
    'IT CAN BE MODIFIED USING THE WINDOWS FORM DESIGNER.  
    'DO NOT MODIFY IT USING THE CODE EDITOR.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim IDLabel1 As System.Windows.Forms.Label
        Dim MajorCurrLabel1 As System.Windows.Forms.Label
        Dim MinorCurrLabel1 As System.Windows.Forms.Label
        Dim DecimalPlLabel1 As System.Windows.Forms.Label
        Dim InwModeLabel1 As System.Windows.Forms.Label
        Dim SymbolLabel As System.Windows.Forms.Label
        Dim PermissionLabel As System.Windows.Forms.Label
        Dim PerViewLabel As System.Windows.Forms.Label
        Dim PerNewLabel As System.Windows.Forms.Label
        Dim PerEditLabel As System.Windows.Forms.Label
        Dim PerDeleteLabel As System.Windows.Forms.Label
        Dim PerDateEditLabel As System.Windows.Forms.Label
        Dim PerPrintLabel As System.Windows.Forms.Label
        Dim PerSettingsLabel As System.Windows.Forms.Label
        Dim CusTxt04Label As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.UserLabel = New System.Windows.Forms.Label()
        Me.ApplicationSettingsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RPDataDataSet = New RetailPlus.RPDataDataSet()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.CusTxt04TextBox = New System.Windows.Forms.TextBox()
        Me.SymbolTextBox = New System.Windows.Forms.TextBox()
        Me.IDTextBox = New System.Windows.Forms.TextBox()
        Me.MajorCurrTextBox = New System.Windows.Forms.TextBox()
        Me.MinorCurrTextBox = New System.Windows.Forms.TextBox()
        Me.DecimalPlTextBox = New System.Windows.Forms.TextBox()
        Me.InwModeTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PartyNameTempText = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ledgertypetemp = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ledgerhedd = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TempFormName = New System.Windows.Forms.TextBox()
        Me.TempVCINVNo = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.UserPermis = New System.Windows.Forms.GroupBox()
        Me.PerSettingsTextBox = New System.Windows.Forms.TextBox()
        Me.UserPermissionsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PerPrintTextBox = New System.Windows.Forms.TextBox()
        Me.PerDateEditTextBox = New System.Windows.Forms.TextBox()
        Me.PerDeleteTextBox = New System.Windows.Forms.TextBox()
        Me.PerEditTextBox = New System.Windows.Forms.TextBox()
        Me.PerNewTextBox = New System.Windows.Forms.TextBox()
        Me.PerViewTextBox = New System.Windows.Forms.TextBox()
        Me.UserPermissionsDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.VoucherSettingsDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VoucherSettingsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PermissionTextBox = New System.Windows.Forms.TextBox()
        Me.ApplicationSettingsTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.ApplicationSettingsTableAdapter()
        Me.TableAdapterManager = New RetailPlus.RPDataDataSetTableAdapters.TableAdapterManager()
        Me.VoucherSettingsTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.VoucherSettingsTableAdapter()
        Me.UserPermissionsTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.UserPermissionsTableAdapter()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.MenuStrip2 = New System.Windows.Forms.MenuStrip()
        Me.TransactionsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SalesPOSBillingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CashMemoToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ServiceRegisterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.POSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.PurchaseToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AmountReceiveReceiptToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AmountPayPaymentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DepositToAccountContraToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AccountsAdjustmentJournalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SalesReturnToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PurchaseReturnToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpeningStockToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PurchaseOrderToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.StockAdjustmentINToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StockAdjustmentOUTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.QuotationToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeliveryNoteToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReceiptNoteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SalesOrderToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.JobCardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HeadCreationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItemsHeadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CategoryHeadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UnitHeadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SupplierHeadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CustomerHeadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EmployeeHeadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IncomeHeadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExpenseHeadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CashHeadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BankHeadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BatchExpiryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LedgersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RackHeadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ManufacturarHeadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReportsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AccountHeadReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StockReportToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.SalesReportToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CashMemoReportToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ServiceReportToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.POSReportToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.PurchaseReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SalesReturnReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PurchaseReturnReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpeningStockReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PurchaseOrderReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StockAdjustmentINReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StockAdjustmentOUTReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.QuotationReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeliveryNoteReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReceiptNoteReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SalesOrderReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AnalysisToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItemHistoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AccountsHeadReviewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SalesProfitAnalysisToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NetProfitAnalysisToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AccountsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TrailBalanceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProfitAndLossAccountToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BalanceSheetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DayBookToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TaxToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TaxSummaryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SettingsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PriceUpdatorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ApplicationSettingsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.UserAccountsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DataBackupRestoreToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AttachDocumentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RegistrationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RemoteSupportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContactToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AdministrativeToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClearTransactionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UpdateDatabaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RegistrationToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RegisterApplicationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TaxRptToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        IDLabel1 = New System.Windows.Forms.Label()
        MajorCurrLabel1 = New System.Windows.Forms.Label()
        MinorCurrLabel1 = New System.Windows.Forms.Label()
        DecimalPlLabel1 = New System.Windows.Forms.Label()
        InwModeLabel1 = New System.Windows.Forms.Label()
        SymbolLabel = New System.Windows.Forms.Label()
        PermissionLabel = New System.Windows.Forms.Label()
        PerViewLabel = New System.Windows.Forms.Label()
        PerNewLabel = New System.Windows.Forms.Label()
        PerEditLabel = New System.Windows.Forms.Label()
        PerDeleteLabel = New System.Windows.Forms.Label()
        PerDateEditLabel = New System.Windows.Forms.Label()
        PerPrintLabel = New System.Windows.Forms.Label()
        PerSettingsLabel = New System.Windows.Forms.Label()
        CusTxt04Label = New System.Windows.Forms.Label()
        CType(Me.ApplicationSettingsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RPDataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.UserPermis.SuspendLayout()
        CType(Me.UserPermissionsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UserPermissionsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.VoucherSettingsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VoucherSettingsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.MenuStrip2.SuspendLayout()
        Me.SuspendLayout()
        '
        'IDLabel1
        '
        IDLabel1.AutoSize = True
        IDLabel1.Location = New System.Drawing.Point(11, 29)
        IDLabel1.Name = "IDLabel1"
        IDLabel1.Size = New System.Drawing.Size(21, 13)
        IDLabel1.TabIndex = 0
        IDLabel1.Text = "ID:"
        '
        'MajorCurrLabel1
        '
        MajorCurrLabel1.AutoSize = True
        MajorCurrLabel1.Location = New System.Drawing.Point(11, 55)
        MajorCurrLabel1.Name = "MajorCurrLabel1"
        MajorCurrLabel1.Size = New System.Drawing.Size(58, 13)
        MajorCurrLabel1.TabIndex = 2
        MajorCurrLabel1.Text = "Major Curr:"
        '
        'MinorCurrLabel1
        '
        MinorCurrLabel1.AutoSize = True
        MinorCurrLabel1.Location = New System.Drawing.Point(11, 81)
        MinorCurrLabel1.Name = "MinorCurrLabel1"
        MinorCurrLabel1.Size = New System.Drawing.Size(58, 13)
        MinorCurrLabel1.TabIndex = 4
        MinorCurrLabel1.Text = "Minor Curr:"
        '
        'DecimalPlLabel1
        '
        DecimalPlLabel1.AutoSize = True
        DecimalPlLabel1.Location = New System.Drawing.Point(11, 107)
        DecimalPlLabel1.Name = "DecimalPlLabel1"
        DecimalPlLabel1.Size = New System.Drawing.Size(60, 13)
        DecimalPlLabel1.TabIndex = 6
        DecimalPlLabel1.Text = "Decimal Pl:"
        '
        'InwModeLabel1
        '
        InwModeLabel1.AutoSize = True
        InwModeLabel1.Location = New System.Drawing.Point(11, 133)
        InwModeLabel1.Name = "InwModeLabel1"
        InwModeLabel1.Size = New System.Drawing.Size(57, 13)
        InwModeLabel1.TabIndex = 8
        InwModeLabel1.Text = "Inw Mode:"
        '
        'SymbolLabel
        '
        SymbolLabel.AutoSize = True
        SymbolLabel.Location = New System.Drawing.Point(27, 159)
        SymbolLabel.Name = "SymbolLabel"
        SymbolLabel.Size = New System.Drawing.Size(44, 13)
        SymbolLabel.TabIndex = 10
        SymbolLabel.Text = "Symbol:"
        '
        'PermissionLabel
        '
        PermissionLabel.AutoSize = True
        PermissionLabel.Location = New System.Drawing.Point(64, 117)
        PermissionLabel.Name = "PermissionLabel"
        PermissionLabel.Size = New System.Drawing.Size(60, 13)
        PermissionLabel.TabIndex = 9
        PermissionLabel.Text = "Permission:"
        '
        'PerViewLabel
        '
        PerViewLabel.AutoSize = True
        PerViewLabel.Location = New System.Drawing.Point(12, 83)
        PerViewLabel.Name = "PerViewLabel"
        PerViewLabel.Size = New System.Drawing.Size(52, 13)
        PerViewLabel.TabIndex = 11
        PerViewLabel.Text = "Per View:"
        '
        'PerNewLabel
        '
        PerNewLabel.AutoSize = True
        PerNewLabel.Location = New System.Drawing.Point(116, 83)
        PerNewLabel.Name = "PerNewLabel"
        PerNewLabel.Size = New System.Drawing.Size(51, 13)
        PerNewLabel.TabIndex = 12
        PerNewLabel.Text = "Per New:"
        '
        'PerEditLabel
        '
        PerEditLabel.AutoSize = True
        PerEditLabel.Location = New System.Drawing.Point(220, 83)
        PerEditLabel.Name = "PerEditLabel"
        PerEditLabel.Size = New System.Drawing.Size(47, 13)
        PerEditLabel.TabIndex = 13
        PerEditLabel.Text = "Per Edit:"
        '
        'PerDeleteLabel
        '
        PerDeleteLabel.AutoSize = True
        PerDeleteLabel.Location = New System.Drawing.Point(325, 83)
        PerDeleteLabel.Name = "PerDeleteLabel"
        PerDeleteLabel.Size = New System.Drawing.Size(60, 13)
        PerDeleteLabel.TabIndex = 14
        PerDeleteLabel.Text = "Per Delete:"
        '
        'PerDateEditLabel
        '
        PerDateEditLabel.AutoSize = True
        PerDateEditLabel.Location = New System.Drawing.Point(426, 81)
        PerDateEditLabel.Name = "PerDateEditLabel"
        PerDateEditLabel.Size = New System.Drawing.Size(73, 13)
        PerDateEditLabel.TabIndex = 15
        PerDateEditLabel.Text = "Per Date Edit:"
        '
        'PerPrintLabel
        '
        PerPrintLabel.AutoSize = True
        PerPrintLabel.Location = New System.Drawing.Point(535, 83)
        PerPrintLabel.Name = "PerPrintLabel"
        PerPrintLabel.Size = New System.Drawing.Size(50, 13)
        PerPrintLabel.TabIndex = 16
        PerPrintLabel.Text = "Per Print:"
        '
        'PerSettingsLabel
        '
        PerSettingsLabel.AutoSize = True
        PerSettingsLabel.Location = New System.Drawing.Point(194, 141)
        PerSettingsLabel.Name = "PerSettingsLabel"
        PerSettingsLabel.Size = New System.Drawing.Size(67, 13)
        PerSettingsLabel.TabIndex = 17
        PerSettingsLabel.Text = "Per Settings:"
        '
        'CusTxt04Label
        '
        CusTxt04Label.AutoSize = True
        CusTxt04Label.Location = New System.Drawing.Point(31, 191)
        CusTxt04Label.Name = "CusTxt04Label"
        CusTxt04Label.Size = New System.Drawing.Size(35, 13)
        CusTxt04Label.TabIndex = 12
        CusTxt04Label.Text = "Expiry"
        '
        'UserLabel
        '
        Me.UserLabel.AutoSize = True
        Me.UserLabel.ForeColor = System.Drawing.Color.White
        Me.UserLabel.Location = New System.Drawing.Point(15, 3)
        Me.UserLabel.Name = "UserLabel"
        Me.UserLabel.Size = New System.Drawing.Size(36, 13)
        Me.UserLabel.TabIndex = 3
        Me.UserLabel.Text = "Admin"
        '
        'ApplicationSettingsBindingSource
        '
        Me.ApplicationSettingsBindingSource.DataMember = "ApplicationSettings"
        Me.ApplicationSettingsBindingSource.DataSource = Me.RPDataDataSet
        '
        'RPDataDataSet
        '
        Me.RPDataDataSet.DataSetName = "RPDataDataSet"
        Me.RPDataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(CusTxt04Label)
        Me.GroupBox2.Controls.Add(Me.CusTxt04TextBox)
        Me.GroupBox2.Controls.Add(SymbolLabel)
        Me.GroupBox2.Controls.Add(Me.SymbolTextBox)
        Me.GroupBox2.Controls.Add(IDLabel1)
        Me.GroupBox2.Controls.Add(Me.IDTextBox)
        Me.GroupBox2.Controls.Add(MajorCurrLabel1)
        Me.GroupBox2.Controls.Add(Me.MajorCurrTextBox)
        Me.GroupBox2.Controls.Add(MinorCurrLabel1)
        Me.GroupBox2.Controls.Add(Me.MinorCurrTextBox)
        Me.GroupBox2.Controls.Add(DecimalPlLabel1)
        Me.GroupBox2.Controls.Add(Me.DecimalPlTextBox)
        Me.GroupBox2.Controls.Add(InwModeLabel1)
        Me.GroupBox2.Controls.Add(Me.InwModeTextBox)
        Me.GroupBox2.Enabled = False
        Me.GroupBox2.Location = New System.Drawing.Point(29, 36)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(127, 19)
        Me.GroupBox2.TabIndex = 7
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "BasicSettings"
        '
        'CusTxt04TextBox
        '
        Me.CusTxt04TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ApplicationSettingsBindingSource, "CusTxt04", True))
        Me.CusTxt04TextBox.Enabled = False
        Me.CusTxt04TextBox.Location = New System.Drawing.Point(77, 188)
        Me.CusTxt04TextBox.Name = "CusTxt04TextBox"
        Me.CusTxt04TextBox.Size = New System.Drawing.Size(100, 20)
        Me.CusTxt04TextBox.TabIndex = 13
        '
        'SymbolTextBox
        '
        Me.SymbolTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ApplicationSettingsBindingSource, "Symbol", True))
        Me.SymbolTextBox.Enabled = False
        Me.SymbolTextBox.Location = New System.Drawing.Point(77, 156)
        Me.SymbolTextBox.Name = "SymbolTextBox"
        Me.SymbolTextBox.Size = New System.Drawing.Size(100, 20)
        Me.SymbolTextBox.TabIndex = 11
        '
        'IDTextBox
        '
        Me.IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ApplicationSettingsBindingSource, "ID", True))
        Me.IDTextBox.Enabled = False
        Me.IDTextBox.Location = New System.Drawing.Point(77, 26)
        Me.IDTextBox.Name = "IDTextBox"
        Me.IDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.IDTextBox.TabIndex = 1
        '
        'MajorCurrTextBox
        '
        Me.MajorCurrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ApplicationSettingsBindingSource, "MajorCurr", True))
        Me.MajorCurrTextBox.Enabled = False
        Me.MajorCurrTextBox.Location = New System.Drawing.Point(77, 52)
        Me.MajorCurrTextBox.Name = "MajorCurrTextBox"
        Me.MajorCurrTextBox.Size = New System.Drawing.Size(100, 20)
        Me.MajorCurrTextBox.TabIndex = 3
        '
        'MinorCurrTextBox
        '
        Me.MinorCurrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ApplicationSettingsBindingSource, "MinorCurr", True))
        Me.MinorCurrTextBox.Enabled = False
        Me.MinorCurrTextBox.Location = New System.Drawing.Point(77, 78)
        Me.MinorCurrTextBox.Name = "MinorCurrTextBox"
        Me.MinorCurrTextBox.Size = New System.Drawing.Size(100, 20)
        Me.MinorCurrTextBox.TabIndex = 5
        '
        'DecimalPlTextBox
        '
        Me.DecimalPlTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ApplicationSettingsBindingSource, "DecimalPl", True))
        Me.DecimalPlTextBox.Enabled = False
        Me.DecimalPlTextBox.Location = New System.Drawing.Point(77, 104)
        Me.DecimalPlTextBox.Name = "DecimalPlTextBox"
        Me.DecimalPlTextBox.Size = New System.Drawing.Size(100, 20)
        Me.DecimalPlTextBox.TabIndex = 7
        '
        'InwModeTextBox
        '
        Me.InwModeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ApplicationSettingsBindingSource, "InwMode", True))
        Me.InwModeTextBox.Enabled = False
        Me.InwModeTextBox.Location = New System.Drawing.Point(77, 130)
        Me.InwModeTextBox.Name = "InwModeTextBox"
        Me.InwModeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.InwModeTextBox.TabIndex = 9
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.PartyNameTempText)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.ledgertypetemp)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.ledgerhedd)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.TempFormName)
        Me.GroupBox3.Controls.Add(Me.TempVCINVNo)
        Me.GroupBox3.Enabled = False
        Me.GroupBox3.Location = New System.Drawing.Point(29, 130)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(90, 19)
        Me.GroupBox3.TabIndex = 9
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Temp"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(27, 190)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(59, 13)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "PartyName"
        '
        'PartyNameTempText
        '
        Me.PartyNameTempText.Enabled = False
        Me.PartyNameTempText.Location = New System.Drawing.Point(30, 205)
        Me.PartyNameTempText.Name = "PartyNameTempText"
        Me.PartyNameTempText.Size = New System.Drawing.Size(173, 20)
        Me.PartyNameTempText.TabIndex = 7
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Enabled = False
        Me.Label3.Location = New System.Drawing.Point(27, 149)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(86, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "keep ledger type"
        '
        'ledgertypetemp
        '
        Me.ledgertypetemp.Enabled = False
        Me.ledgertypetemp.Location = New System.Drawing.Point(27, 162)
        Me.ledgertypetemp.Name = "ledgertypetemp"
        Me.ledgertypetemp.Size = New System.Drawing.Size(173, 20)
        Me.ledgertypetemp.TabIndex = 5
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Enabled = False
        Me.Label2.Location = New System.Drawing.Point(27, 107)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(120, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "KEEP HEDDING ledger"
        '
        'ledgerhedd
        '
        Me.ledgerhedd.Enabled = False
        Me.ledgerhedd.Location = New System.Drawing.Point(27, 120)
        Me.ledgerhedd.Name = "ledgerhedd"
        Me.ledgerhedd.Size = New System.Drawing.Size(173, 20)
        Me.ledgerhedd.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Enabled = False
        Me.Label1.Location = New System.Drawing.Point(27, 68)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(176, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "For refresh all forms, just keep neme"
        '
        'TempFormName
        '
        Me.TempFormName.Enabled = False
        Me.TempFormName.Location = New System.Drawing.Point(27, 82)
        Me.TempFormName.Name = "TempFormName"
        Me.TempFormName.Size = New System.Drawing.Size(173, 20)
        Me.TempFormName.TabIndex = 1
        '
        'TempVCINVNo
        '
        Me.TempVCINVNo.Enabled = False
        Me.TempVCINVNo.Location = New System.Drawing.Point(27, 36)
        Me.TempVCINVNo.Name = "TempVCINVNo"
        Me.TempVCINVNo.Size = New System.Drawing.Size(173, 20)
        Me.TempVCINVNo.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.UserPermis)
        Me.Panel1.Controls.Add(Me.GroupBox4)
        Me.Panel1.Controls.Add(Me.GroupBox3)
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Location = New System.Drawing.Point(178, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(85, 10)
        Me.Panel1.TabIndex = 13
        '
        'UserPermis
        '
        Me.UserPermis.Controls.Add(PerSettingsLabel)
        Me.UserPermis.Controls.Add(Me.PerSettingsTextBox)
        Me.UserPermis.Controls.Add(PerPrintLabel)
        Me.UserPermis.Controls.Add(Me.PerPrintTextBox)
        Me.UserPermis.Controls.Add(PerDateEditLabel)
        Me.UserPermis.Controls.Add(Me.PerDateEditTextBox)
        Me.UserPermis.Controls.Add(PerDeleteLabel)
        Me.UserPermis.Controls.Add(Me.PerDeleteTextBox)
        Me.UserPermis.Controls.Add(PerEditLabel)
        Me.UserPermis.Controls.Add(Me.PerEditTextBox)
        Me.UserPermis.Controls.Add(PerNewLabel)
        Me.UserPermis.Controls.Add(Me.PerNewTextBox)
        Me.UserPermis.Controls.Add(PerViewLabel)
        Me.UserPermis.Controls.Add(Me.PerViewTextBox)
        Me.UserPermis.Controls.Add(Me.UserPermissionsDataGridView)
        Me.UserPermis.Enabled = False
        Me.UserPermis.Location = New System.Drawing.Point(29, 71)
        Me.UserPermis.Name = "UserPermis"
        Me.UserPermis.Size = New System.Drawing.Size(141, 17)
        Me.UserPermis.TabIndex = 18
        Me.UserPermis.TabStop = False
        Me.UserPermis.Text = "UserPermission"
        '
        'PerSettingsTextBox
        '
        Me.PerSettingsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UserPermissionsBindingSource, "PerSettings", True))
        Me.PerSettingsTextBox.Enabled = False
        Me.PerSettingsTextBox.Location = New System.Drawing.Point(267, 138)
        Me.PerSettingsTextBox.Name = "PerSettingsTextBox"
        Me.PerSettingsTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PerSettingsTextBox.TabIndex = 18
        '
        'UserPermissionsBindingSource
        '
        Me.UserPermissionsBindingSource.DataMember = "UserPermissions"
        Me.UserPermissionsBindingSource.DataSource = Me.RPDataDataSet
        '
        'PerPrintTextBox
        '
        Me.PerPrintTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UserPermissionsBindingSource, "PerPrint", True))
        Me.PerPrintTextBox.Enabled = False
        Me.PerPrintTextBox.Location = New System.Drawing.Point(535, 97)
        Me.PerPrintTextBox.Name = "PerPrintTextBox"
        Me.PerPrintTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PerPrintTextBox.TabIndex = 17
        '
        'PerDateEditTextBox
        '
        Me.PerDateEditTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UserPermissionsBindingSource, "PerDateEdit", True))
        Me.PerDateEditTextBox.Enabled = False
        Me.PerDateEditTextBox.Location = New System.Drawing.Point(429, 97)
        Me.PerDateEditTextBox.Name = "PerDateEditTextBox"
        Me.PerDateEditTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PerDateEditTextBox.TabIndex = 16
        '
        'PerDeleteTextBox
        '
        Me.PerDeleteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UserPermissionsBindingSource, "PerDelete", True))
        Me.PerDeleteTextBox.Enabled = False
        Me.PerDeleteTextBox.Location = New System.Drawing.Point(328, 97)
        Me.PerDeleteTextBox.Name = "PerDeleteTextBox"
        Me.PerDeleteTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PerDeleteTextBox.TabIndex = 15
        '
        'PerEditTextBox
        '
        Me.PerEditTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UserPermissionsBindingSource, "PerEdit", True))
        Me.PerEditTextBox.Enabled = False
        Me.PerEditTextBox.Location = New System.Drawing.Point(224, 97)
        Me.PerEditTextBox.Name = "PerEditTextBox"
        Me.PerEditTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PerEditTextBox.TabIndex = 14
        '
        'PerNewTextBox
        '
        Me.PerNewTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UserPermissionsBindingSource, "PerNew", True))
        Me.PerNewTextBox.Enabled = False
        Me.PerNewTextBox.Location = New System.Drawing.Point(118, 99)
        Me.PerNewTextBox.Name = "PerNewTextBox"
        Me.PerNewTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PerNewTextBox.TabIndex = 13
        '
        'PerViewTextBox
        '
        Me.PerViewTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UserPermissionsBindingSource, "PerView", True))
        Me.PerViewTextBox.Enabled = False
        Me.PerViewTextBox.Location = New System.Drawing.Point(12, 97)
        Me.PerViewTextBox.Name = "PerViewTextBox"
        Me.PerViewTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PerViewTextBox.TabIndex = 12
        '
        'UserPermissionsDataGridView
        '
        Me.UserPermissionsDataGridView.AllowUserToAddRows = False
        Me.UserPermissionsDataGridView.AllowUserToDeleteRows = False
        Me.UserPermissionsDataGridView.AutoGenerateColumns = False
        Me.UserPermissionsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.UserPermissionsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14})
        Me.UserPermissionsDataGridView.DataSource = Me.UserPermissionsBindingSource
        Me.UserPermissionsDataGridView.Location = New System.Drawing.Point(15, 23)
        Me.UserPermissionsDataGridView.Name = "UserPermissionsDataGridView"
        Me.UserPermissionsDataGridView.ReadOnly = True
        Me.UserPermissionsDataGridView.Size = New System.Drawing.Size(623, 55)
        Me.UserPermissionsDataGridView.TabIndex = 11
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn5.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "UserName"
        Me.DataGridViewTextBoxColumn6.HeaderText = "UserName"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Password"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Password"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "PerVoucher"
        Me.DataGridViewTextBoxColumn8.HeaderText = "PerVoucher"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "PerView"
        Me.DataGridViewTextBoxColumn9.HeaderText = "PerView"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "PerNew"
        Me.DataGridViewTextBoxColumn10.HeaderText = "PerNew"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "PerEdit"
        Me.DataGridViewTextBoxColumn11.HeaderText = "PerEdit"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "PerDelete"
        Me.DataGridViewTextBoxColumn12.HeaderText = "PerDelete"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "PerDateEdit"
        Me.DataGridViewTextBoxColumn13.HeaderText = "PerDateEdit"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "PerPrint"
        Me.DataGridViewTextBoxColumn14.HeaderText = "PerPrint"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.VoucherSettingsDataGridView)
        Me.GroupBox4.Controls.Add(PermissionLabel)
        Me.GroupBox4.Controls.Add(Me.PermissionTextBox)
        Me.GroupBox4.Enabled = False
        Me.GroupBox4.Location = New System.Drawing.Point(29, 98)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(111, 19)
        Me.GroupBox4.TabIndex = 11
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "VoucherSettings"
        '
        'VoucherSettingsDataGridView
        '
        Me.VoucherSettingsDataGridView.AllowUserToAddRows = False
        Me.VoucherSettingsDataGridView.AllowUserToDeleteRows = False
        Me.VoucherSettingsDataGridView.AutoGenerateColumns = False
        Me.VoucherSettingsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.VoucherSettingsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4})
        Me.VoucherSettingsDataGridView.DataSource = Me.VoucherSettingsBindingSource
        Me.VoucherSettingsDataGridView.Location = New System.Drawing.Point(33, 37)
        Me.VoucherSettingsDataGridView.Name = "VoucherSettingsDataGridView"
        Me.VoucherSettingsDataGridView.ReadOnly = True
        Me.VoucherSettingsDataGridView.Size = New System.Drawing.Size(131, 45)
        Me.VoucherSettingsDataGridView.TabIndex = 9
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "VoucherMode"
        Me.DataGridViewTextBoxColumn2.HeaderText = "VoucherMode"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "SettingsType"
        Me.DataGridViewTextBoxColumn3.HeaderText = "SettingsType"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Permission"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Permission"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'VoucherSettingsBindingSource
        '
        Me.VoucherSettingsBindingSource.DataMember = "VoucherSettings"
        Me.VoucherSettingsBindingSource.DataSource = Me.RPDataDataSet
        '
        'PermissionTextBox
        '
        Me.PermissionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingsBindingSource, "Permission", True))
        Me.PermissionTextBox.Enabled = False
        Me.PermissionTextBox.Location = New System.Drawing.Point(67, 128)
        Me.PermissionTextBox.Name = "PermissionTextBox"
        Me.PermissionTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PermissionTextBox.TabIndex = 10
        '
        'ApplicationSettingsTableAdapter
        '
        Me.ApplicationSettingsTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.ACGroupMasterTableAdapter = Nothing
        Me.TableAdapterManager.ApplicationSettingsTableAdapter = Me.ApplicationSettingsTableAdapter
        Me.TableAdapterManager.AttachTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BarcodeTblTableAdapter = Nothing
        Me.TableAdapterManager.BatchNoHeadTableAdapter = Nothing
        Me.TableAdapterManager.BillWiseSettleTableAdapter = Nothing
        Me.TableAdapterManager.BVSettlementTableAdapter = Nothing
        Me.TableAdapterManager.CategoryMasterTableAdapter = Nothing
        Me.TableAdapterManager.CompanyTblTableAdapter = Nothing
        Me.TableAdapterManager.DBVerTableAdapter = Nothing
        Me.TableAdapterManager.DiaryTableAdapter = Nothing
        Me.TableAdapterManager.DressMasterTableAdapter = Nothing
        Me.TableAdapterManager.DressSizeeTableAdapter = Nothing
        Me.TableAdapterManager.EmployeeMasterTableAdapter = Nothing
        Me.TableAdapterManager.ErgDatasTableAdapter = Nothing
        Me.TableAdapterManager.GSTTableAdapter = Nothing
        Me.TableAdapterManager.HeadAllRptTableAdapter = Nothing
        Me.TableAdapterManager.InvtitleTableAdapter = Nothing
        Me.TableAdapterManager.ItemMasterSettingsTableAdapter = Nothing
        Me.TableAdapterManager.ItemMasterTableAdapter = Nothing
        Me.TableAdapterManager.LedgerMasterTableAdapter = Nothing
        Me.TableAdapterManager.LedgerNamesMasterTableAdapter = Nothing
        Me.TableAdapterManager.LedgerReportTableAdapter = Nothing
        Me.TableAdapterManager.LedgerTypeMasterTableAdapter = Nothing
        Me.TableAdapterManager.MainLastINVTableAdapter = Nothing
        Me.TableAdapterManager.MainSingleTableAdapter = Nothing
        Me.TableAdapterManager.MainTableAdapter = Nothing
        Me.TableAdapterManager.ManufacturerMasterTableAdapter = Nothing
        Me.TableAdapterManager.PmrRcptMainTableAdapter = Nothing
        Me.TableAdapterManager.PmtRcptSingleTableAdapter = Nothing
        Me.TableAdapterManager.RackMasterTableAdapter = Nothing
        Me.TableAdapterManager.ReBrandingTableAdapter = Nothing
        Me.TableAdapterManager.ReportFromAndToTblTableAdapter = Nothing
        Me.TableAdapterManager.ReportTittleTblTableAdapter = Nothing
        Me.TableAdapterManager.RptGenTimeTblTableAdapter = Nothing
        Me.TableAdapterManager.SavePasswordTableAdapter = Nothing
        Me.TableAdapterManager.ScaleSettingsTableAdapter = Nothing
        Me.TableAdapterManager.ServLocMasterTableAdapter = Nothing
        Me.TableAdapterManager.TBTableAdapter = Nothing
        Me.TableAdapterManager.ThmMainTableAdapter = Nothing
        Me.TableAdapterManager.UnitConversionTableAdapter = Nothing
        Me.TableAdapterManager.UnitMasterTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = RetailPlus.RPDataDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.UserPermissionsTableAdapter = Nothing
        Me.TableAdapterManager.UserSingleTableAdapter = Nothing
        Me.TableAdapterManager.VCNoteMasterTableAdapter = Nothing
        Me.TableAdapterManager.VoucherSettingsTableAdapter = Nothing
        '
        'VoucherSettingsTableAdapter
        '
        Me.VoucherSettingsTableAdapter.ClearBeforeFill = True
        '
        'UserPermissionsTableAdapter
        '
        Me.UserPermissionsTableAdapter.ClearBeforeFill = True
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Teal
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.Panel1)
        Me.Panel2.Controls.Add(Me.UserLabel)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 425)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1080, 20)
        Me.Panel2.TabIndex = 15
        '
        'Label5
        '
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(680, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(400, 20)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "Company"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MenuStrip2
        '
        Me.MenuStrip2.BackColor = System.Drawing.SystemColors.Control
        Me.MenuStrip2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MenuStrip2.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.MenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TransactionsToolStripMenuItem1, Me.HeadCreationToolStripMenuItem, Me.ReportsToolStripMenuItem1, Me.AnalysisToolStripMenuItem, Me.AccountsToolStripMenuItem, Me.TaxToolStripMenuItem, Me.SettingsToolStripMenuItem1, Me.RegistrationToolStripMenuItem, Me.RegistrationToolStripMenuItem1})
        Me.MenuStrip2.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip2.Name = "MenuStrip2"
        Me.MenuStrip2.Size = New System.Drawing.Size(1080, 24)
        Me.MenuStrip2.TabIndex = 17
        Me.MenuStrip2.Text = "MenuStrip2"
        '
        'TransactionsToolStripMenuItem1
        '
        Me.TransactionsToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SalesPOSBillingToolStripMenuItem, Me.CashMemoToolStripMenuItem1, Me.ServiceRegisterToolStripMenuItem, Me.POSToolStripMenuItem, Me.ToolStripSeparator1, Me.PurchaseToolStripMenuItem1, Me.AmountReceiveReceiptToolStripMenuItem, Me.AmountPayPaymentToolStripMenuItem, Me.DepositToAccountContraToolStripMenuItem, Me.AccountsAdjustmentJournalToolStripMenuItem, Me.SalesReturnToolStripMenuItem1, Me.PurchaseReturnToolStripMenuItem1, Me.OpeningStockToolStripMenuItem1, Me.PurchaseOrderToolStripMenuItem1, Me.StockAdjustmentINToolStripMenuItem, Me.StockAdjustmentOUTToolStripMenuItem, Me.QuotationToolStripMenuItem1, Me.DeliveryNoteToolStripMenuItem1, Me.ReceiptNoteToolStripMenuItem, Me.SalesOrderToolStripMenuItem1, Me.JobCardToolStripMenuItem})
        Me.TransactionsToolStripMenuItem1.ForeColor = System.Drawing.Color.Black
        Me.TransactionsToolStripMenuItem1.Name = "TransactionsToolStripMenuItem1"
        Me.TransactionsToolStripMenuItem1.Size = New System.Drawing.Size(85, 20)
        Me.TransactionsToolStripMenuItem1.Text = "Transactions"
        '
        'SalesPOSBillingToolStripMenuItem
        '
        Me.SalesPOSBillingToolStripMenuItem.Name = "SalesPOSBillingToolStripMenuItem"
        Me.SalesPOSBillingToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SalesPOSBillingToolStripMenuItem.Size = New System.Drawing.Size(276, 22)
        Me.SalesPOSBillingToolStripMenuItem.Text = "Sales/POS(Billing)"
        '
        'CashMemoToolStripMenuItem1
        '
        Me.CashMemoToolStripMenuItem1.Name = "CashMemoToolStripMenuItem1"
        Me.CashMemoToolStripMenuItem1.Size = New System.Drawing.Size(276, 22)
        Me.CashMemoToolStripMenuItem1.Text = ">>>Cash Memo"
        '
        'ServiceRegisterToolStripMenuItem
        '
        Me.ServiceRegisterToolStripMenuItem.Name = "ServiceRegisterToolStripMenuItem"
        Me.ServiceRegisterToolStripMenuItem.Size = New System.Drawing.Size(276, 22)
        Me.ServiceRegisterToolStripMenuItem.Text = ">>>Service Register"
        '
        'POSToolStripMenuItem
        '
        Me.POSToolStripMenuItem.Name = "POSToolStripMenuItem"
        Me.POSToolStripMenuItem.Size = New System.Drawing.Size(276, 22)
        Me.POSToolStripMenuItem.Text = ">>>POS"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(273, 6)
        '
        'PurchaseToolStripMenuItem1
        '
        Me.PurchaseToolStripMenuItem1.Name = "PurchaseToolStripMenuItem1"
        Me.PurchaseToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.PurchaseToolStripMenuItem1.Size = New System.Drawing.Size(276, 22)
        Me.PurchaseToolStripMenuItem1.Text = "Purchase"
        '
        'AmountReceiveReceiptToolStripMenuItem
        '
        Me.AmountReceiveReceiptToolStripMenuItem.Name = "AmountReceiveReceiptToolStripMenuItem"
        Me.AmountReceiveReceiptToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.AmountReceiveReceiptToolStripMenuItem.Size = New System.Drawing.Size(276, 22)
        Me.AmountReceiveReceiptToolStripMenuItem.Text = "To Receive (Receipt)"
        '
        'AmountPayPaymentToolStripMenuItem
        '
        Me.AmountPayPaymentToolStripMenuItem.Name = "AmountPayPaymentToolStripMenuItem"
        Me.AmountPayPaymentToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Y), System.Windows.Forms.Keys)
        Me.AmountPayPaymentToolStripMenuItem.Size = New System.Drawing.Size(276, 22)
        Me.AmountPayPaymentToolStripMenuItem.Text = "To Pay (Payment)"
        '
        'DepositToAccountContraToolStripMenuItem
        '
        Me.DepositToAccountContraToolStripMenuItem.Name = "DepositToAccountContraToolStripMenuItem"
        Me.DepositToAccountContraToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.DepositToAccountContraToolStripMenuItem.Size = New System.Drawing.Size(276, 22)
        Me.DepositToAccountContraToolStripMenuItem.Text = "Deposit To Account (Contra)"
        '
        'AccountsAdjustmentJournalToolStripMenuItem
        '
        Me.AccountsAdjustmentJournalToolStripMenuItem.Name = "AccountsAdjustmentJournalToolStripMenuItem"
        Me.AccountsAdjustmentJournalToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.J), System.Windows.Forms.Keys)
        Me.AccountsAdjustmentJournalToolStripMenuItem.Size = New System.Drawing.Size(276, 22)
        Me.AccountsAdjustmentJournalToolStripMenuItem.Text = "Accounts Adjustment (Journal)"
        '
        'SalesReturnToolStripMenuItem1
        '
        Me.SalesReturnToolStripMenuItem1.Name = "SalesReturnToolStripMenuItem1"
        Me.SalesReturnToolStripMenuItem1.Size = New System.Drawing.Size(276, 22)
        Me.SalesReturnToolStripMenuItem1.Text = "Sales Return"
        '
        'PurchaseReturnToolStripMenuItem1
        '
        Me.PurchaseReturnToolStripMenuItem1.Name = "PurchaseReturnToolStripMenuItem1"
        Me.PurchaseReturnToolStripMenuItem1.Size = New System.Drawing.Size(276, 22)
        Me.PurchaseReturnToolStripMenuItem1.Text = "Purchase Return"
        '
        'OpeningStockToolStripMenuItem1
        '
        Me.OpeningStockToolStripMenuItem1.Name = "OpeningStockToolStripMenuItem1"
        Me.OpeningStockToolStripMenuItem1.Size = New System.Drawing.Size(276, 22)
        Me.OpeningStockToolStripMenuItem1.Text = "Opening Stock"
        '
        'PurchaseOrderToolStripMenuItem1
        '
        Me.PurchaseOrderToolStripMenuItem1.Name = "PurchaseOrderToolStripMenuItem1"
        Me.PurchaseOrderToolStripMenuItem1.Size = New System.Drawing.Size(276, 22)
        Me.PurchaseOrderToolStripMenuItem1.Text = "Purchase Order"
        '
        'StockAdjustmentINToolStripMenuItem
        '
        Me.StockAdjustmentINToolStripMenuItem.Name = "StockAdjustmentINToolStripMenuItem"
        Me.StockAdjustmentINToolStripMenuItem.Size = New System.Drawing.Size(276, 22)
        Me.StockAdjustmentINToolStripMenuItem.Text = "Stock Adjustment IN"
        '
        'StockAdjustmentOUTToolStripMenuItem
        '
        Me.StockAdjustmentOUTToolStripMenuItem.Name = "StockAdjustmentOUTToolStripMenuItem"
        Me.StockAdjustmentOUTToolStripMenuItem.Size = New System.Drawing.Size(276, 22)
        Me.StockAdjustmentOUTToolStripMenuItem.Text = "Stock Adjustment OUT"
        '
        'QuotationToolStripMenuItem1
        '
        Me.QuotationToolStripMenuItem1.Name = "QuotationToolStripMenuItem1"
        Me.QuotationToolStripMenuItem1.Size = New System.Drawing.Size(276, 22)
        Me.QuotationToolStripMenuItem1.Text = "Quotation"
        '
        'DeliveryNoteToolStripMenuItem1
        '
        Me.DeliveryNoteToolStripMenuItem1.Name = "DeliveryNoteToolStripMenuItem1"
        Me.DeliveryNoteToolStripMenuItem1.Size = New System.Drawing.Size(276, 22)
        Me.DeliveryNoteToolStripMenuItem1.Text = "Delivery Note"
        '
        'ReceiptNoteToolStripMenuItem
        '
        Me.ReceiptNoteToolStripMenuItem.Name = "ReceiptNoteToolStripMenuItem"
        Me.ReceiptNoteToolStripMenuItem.Size = New System.Drawing.Size(276, 22)
        Me.ReceiptNoteToolStripMenuItem.Text = "Receipt Note"
        '
        'SalesOrderToolStripMenuItem1
        '
        Me.SalesOrderToolStripMenuItem1.Name = "SalesOrderToolStripMenuItem1"
        Me.SalesOrderToolStripMenuItem1.Size = New System.Drawing.Size(276, 22)
        Me.SalesOrderToolStripMenuItem1.Text = "Sales Order"
        '
        'JobCardToolStripMenuItem
        '
        Me.JobCardToolStripMenuItem.Name = "JobCardToolStripMenuItem"
        Me.JobCardToolStripMenuItem.Size = New System.Drawing.Size(276, 22)
        Me.JobCardToolStripMenuItem.Text = "Job Card"
        '
        'HeadCreationToolStripMenuItem
        '
        Me.HeadCreationToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ItemsHeadToolStripMenuItem, Me.CategoryHeadToolStripMenuItem, Me.UnitHeadToolStripMenuItem, Me.SupplierHeadToolStripMenuItem, Me.CustomerHeadToolStripMenuItem, Me.EmployeeHeadToolStripMenuItem, Me.IncomeHeadToolStripMenuItem, Me.ExpenseHeadToolStripMenuItem, Me.CashHeadToolStripMenuItem, Me.BankHeadToolStripMenuItem, Me.BatchExpiryToolStripMenuItem, Me.LedgersToolStripMenuItem, Me.RackHeadToolStripMenuItem, Me.ManufacturarHeadToolStripMenuItem})
        Me.HeadCreationToolStripMenuItem.Name = "HeadCreationToolStripMenuItem"
        Me.HeadCreationToolStripMenuItem.Size = New System.Drawing.Size(95, 20)
        Me.HeadCreationToolStripMenuItem.Text = "Head Creation"
        '
        'ItemsHeadToolStripMenuItem
        '
        Me.ItemsHeadToolStripMenuItem.Name = "ItemsHeadToolStripMenuItem"
        Me.ItemsHeadToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.I), System.Windows.Forms.Keys)
        Me.ItemsHeadToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.ItemsHeadToolStripMenuItem.Text = "Items Head"
        '
        'CategoryHeadToolStripMenuItem
        '
        Me.CategoryHeadToolStripMenuItem.Name = "CategoryHeadToolStripMenuItem"
        Me.CategoryHeadToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.CategoryHeadToolStripMenuItem.Text = "Category Head"
        '
        'UnitHeadToolStripMenuItem
        '
        Me.UnitHeadToolStripMenuItem.Name = "UnitHeadToolStripMenuItem"
        Me.UnitHeadToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.UnitHeadToolStripMenuItem.Text = "Unit Head"
        '
        'SupplierHeadToolStripMenuItem
        '
        Me.SupplierHeadToolStripMenuItem.Name = "SupplierHeadToolStripMenuItem"
        Me.SupplierHeadToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.K), System.Windows.Forms.Keys)
        Me.SupplierHeadToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.SupplierHeadToolStripMenuItem.Text = "Supplier Head"
        '
        'CustomerHeadToolStripMenuItem
        '
        Me.CustomerHeadToolStripMenuItem.Name = "CustomerHeadToolStripMenuItem"
        Me.CustomerHeadToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.W), System.Windows.Forms.Keys)
        Me.CustomerHeadToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.CustomerHeadToolStripMenuItem.Text = "Customer Head"
        '
        'EmployeeHeadToolStripMenuItem
        '
        Me.EmployeeHeadToolStripMenuItem.Name = "EmployeeHeadToolStripMenuItem"
        Me.EmployeeHeadToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.EmployeeHeadToolStripMenuItem.Text = "Employee Head"
        '
        'IncomeHeadToolStripMenuItem
        '
        Me.IncomeHeadToolStripMenuItem.Name = "IncomeHeadToolStripMenuItem"
        Me.IncomeHeadToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.IncomeHeadToolStripMenuItem.Text = "Income Head"
        '
        'ExpenseHeadToolStripMenuItem
        '
        Me.ExpenseHeadToolStripMenuItem.Name = "ExpenseHeadToolStripMenuItem"
        Me.ExpenseHeadToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.ExpenseHeadToolStripMenuItem.Text = "Expense Head"
        '
        'CashHeadToolStripMenuItem
        '
        Me.CashHeadToolStripMenuItem.Name = "CashHeadToolStripMenuItem"
        Me.CashHeadToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.CashHeadToolStripMenuItem.Text = "Cash Head"
        '
        'BankHeadToolStripMenuItem
        '
        Me.BankHeadToolStripMenuItem.Name = "BankHeadToolStripMenuItem"
        Me.BankHeadToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.BankHeadToolStripMenuItem.Text = "Bank Head"
        '
        'BatchExpiryToolStripMenuItem
        '
        Me.BatchExpiryToolStripMenuItem.Name = "BatchExpiryToolStripMenuItem"
        Me.BatchExpiryToolStripMenuItem.ShowShortcutKeys = False
        Me.BatchExpiryToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.BatchExpiryToolStripMenuItem.Text = "Batch And Expiry"
        '
        'LedgersToolStripMenuItem
        '
        Me.LedgersToolStripMenuItem.Name = "LedgersToolStripMenuItem"
        Me.LedgersToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.LedgersToolStripMenuItem.Text = "Ledgers Head"
        '
        'RackHeadToolStripMenuItem
        '
        Me.RackHeadToolStripMenuItem.Name = "RackHeadToolStripMenuItem"
        Me.RackHeadToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.RackHeadToolStripMenuItem.Text = "Rack Head"
        '
        'ManufacturarHeadToolStripMenuItem
        '
        Me.ManufacturarHeadToolStripMenuItem.Name = "ManufacturarHeadToolStripMenuItem"
        Me.ManufacturarHeadToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.ManufacturarHeadToolStripMenuItem.Text = "Manufacturar Head"
        '
        'ReportsToolStripMenuItem1
        '
        Me.ReportsToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AccountHeadReportToolStripMenuItem, Me.StockReportToolStripMenuItem1, Me.ToolStripSeparator2, Me.SalesReportToolStripMenuItem1, Me.CashMemoReportToolStripMenuItem1, Me.ServiceReportToolStripMenuItem1, Me.POSReportToolStripMenuItem1, Me.ToolStripSeparator3, Me.PurchaseReportToolStripMenuItem, Me.SalesReturnReportToolStripMenuItem, Me.PurchaseReturnReportToolStripMenuItem, Me.OpeningStockReportToolStripMenuItem, Me.PurchaseOrderReportToolStripMenuItem, Me.StockAdjustmentINReportToolStripMenuItem, Me.StockAdjustmentOUTReportToolStripMenuItem, Me.QuotationReportToolStripMenuItem, Me.DeliveryNoteReportToolStripMenuItem, Me.ReceiptNoteReportToolStripMenuItem, Me.SalesOrderReportToolStripMenuItem})
        Me.ReportsToolStripMenuItem1.Name = "ReportsToolStripMenuItem1"
        Me.ReportsToolStripMenuItem1.Size = New System.Drawing.Size(59, 20)
        Me.ReportsToolStripMenuItem1.Text = "Reports"
        '
        'AccountHeadReportToolStripMenuItem
        '
        Me.AccountHeadReportToolStripMenuItem.Name = "AccountHeadReportToolStripMenuItem"
        Me.AccountHeadReportToolStripMenuItem.Size = New System.Drawing.Size(233, 22)
        Me.AccountHeadReportToolStripMenuItem.Text = "Account Head Report"
        '
        'StockReportToolStripMenuItem1
        '
        Me.StockReportToolStripMenuItem1.Name = "StockReportToolStripMenuItem1"
        Me.StockReportToolStripMenuItem1.Size = New System.Drawing.Size(233, 22)
        Me.StockReportToolStripMenuItem1.Text = "Stock Report"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(230, 6)
        '
        'SalesReportToolStripMenuItem1
        '
        Me.SalesReportToolStripMenuItem1.Name = "SalesReportToolStripMenuItem1"
        Me.SalesReportToolStripMenuItem1.Size = New System.Drawing.Size(233, 22)
        Me.SalesReportToolStripMenuItem1.Text = "Sales Report"
        '
        'CashMemoReportToolStripMenuItem1
        '
        Me.CashMemoReportToolStripMenuItem1.Name = "CashMemoReportToolStripMenuItem1"
        Me.CashMemoReportToolStripMenuItem1.Size = New System.Drawing.Size(233, 22)
        Me.CashMemoReportToolStripMenuItem1.Text = ">>>Cash Memo Report"
        '
        'ServiceReportToolStripMenuItem1
        '
        Me.ServiceReportToolStripMenuItem1.Name = "ServiceReportToolStripMenuItem1"
        Me.ServiceReportToolStripMenuItem1.Size = New System.Drawing.Size(233, 22)
        Me.ServiceReportToolStripMenuItem1.Text = ">>>Service Report"
        '
        'POSReportToolStripMenuItem1
        '
        Me.POSReportToolStripMenuItem1.Name = "POSReportToolStripMenuItem1"
        Me.POSReportToolStripMenuItem1.Size = New System.Drawing.Size(233, 22)
        Me.POSReportToolStripMenuItem1.Text = ">>>POS Report"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(230, 6)
        '
        'PurchaseReportToolStripMenuItem
        '
        Me.PurchaseReportToolStripMenuItem.Name = "PurchaseReportToolStripMenuItem"
        Me.PurchaseReportToolStripMenuItem.Size = New System.Drawing.Size(233, 22)
        Me.PurchaseReportToolStripMenuItem.Text = "Purchase Report"
        '
        'SalesReturnReportToolStripMenuItem
        '
        Me.SalesReturnReportToolStripMenuItem.Name = "SalesReturnReportToolStripMenuItem"
        Me.SalesReturnReportToolStripMenuItem.Size = New System.Drawing.Size(233, 22)
        Me.SalesReturnReportToolStripMenuItem.Text = "Sales Return Report"
        '
        'PurchaseReturnReportToolStripMenuItem
        '
        Me.PurchaseReturnReportToolStripMenuItem.Name = "PurchaseReturnReportToolStripMenuItem"
        Me.PurchaseReturnReportToolStripMenuItem.Size = New System.Drawing.Size(233, 22)
        Me.PurchaseReturnReportToolStripMenuItem.Text = "Purchase Return Report"
        '
        'OpeningStockReportToolStripMenuItem
        '
        Me.OpeningStockReportToolStripMenuItem.Name = "OpeningStockReportToolStripMenuItem"
        Me.OpeningStockReportToolStripMenuItem.Size = New System.Drawing.Size(233, 22)
        Me.OpeningStockReportToolStripMenuItem.Text = "Opening Stock Report"
        '
        'PurchaseOrderReportToolStripMenuItem
        '
        Me.PurchaseOrderReportToolStripMenuItem.Name = "PurchaseOrderReportToolStripMenuItem"
        Me.PurchaseOrderReportToolStripMenuItem.Size = New System.Drawing.Size(233, 22)
        Me.PurchaseOrderReportToolStripMenuItem.Text = "Purchase Order Report"
        '
        'StockAdjustmentINReportToolStripMenuItem
        '
        Me.StockAdjustmentINReportToolStripMenuItem.Name = "StockAdjustmentINReportToolStripMenuItem"
        Me.StockAdjustmentINReportToolStripMenuItem.Size = New System.Drawing.Size(233, 22)
        Me.StockAdjustmentINReportToolStripMenuItem.Text = "Stock Adjustment IN Report"
        '
        'StockAdjustmentOUTReportToolStripMenuItem
        '
        Me.StockAdjustmentOUTReportToolStripMenuItem.Name = "StockAdjustmentOUTReportToolStripMenuItem"
        Me.StockAdjustmentOUTReportToolStripMenuItem.Size = New System.Drawing.Size(233, 22)
        Me.StockAdjustmentOUTReportToolStripMenuItem.Text = "Stock Adjustment OUT Report"
        '
        'QuotationReportToolStripMenuItem
        '
        Me.QuotationReportToolStripMenuItem.Name = "QuotationReportToolStripMenuItem"
        Me.QuotationReportToolStripMenuItem.Size = New System.Drawing.Size(233, 22)
        Me.QuotationReportToolStripMenuItem.Text = "Quotation Report"
        '
        'DeliveryNoteReportToolStripMenuItem
        '
        Me.DeliveryNoteReportToolStripMenuItem.Name = "DeliveryNoteReportToolStripMenuItem"
        Me.DeliveryNoteReportToolStripMenuItem.Size = New System.Drawing.Size(233, 22)
        Me.DeliveryNoteReportToolStripMenuItem.Text = "Delivery Note Report"
        '
        'ReceiptNoteReportToolStripMenuItem
        '
        Me.ReceiptNoteReportToolStripMenuItem.Name = "ReceiptNoteReportToolStripMenuItem"
        Me.ReceiptNoteReportToolStripMenuItem.Size = New System.Drawing.Size(233, 22)
        Me.ReceiptNoteReportToolStripMenuItem.Text = "Receipt Note Report"
        '
        'SalesOrderReportToolStripMenuItem
        '
        Me.SalesOrderReportToolStripMenuItem.Name = "SalesOrderReportToolStripMenuItem"
        Me.SalesOrderReportToolStripMenuItem.Size = New System.Drawing.Size(233, 22)
        Me.SalesOrderReportToolStripMenuItem.Text = "Sales Order Report"
        '
        'AnalysisToolStripMenuItem
        '
        Me.AnalysisToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ItemHistoryToolStripMenuItem, Me.AccountsHeadReviewToolStripMenuItem, Me.SalesProfitAnalysisToolStripMenuItem, Me.NetProfitAnalysisToolStripMenuItem})
        Me.AnalysisToolStripMenuItem.Name = "AnalysisToolStripMenuItem"
        Me.AnalysisToolStripMenuItem.Size = New System.Drawing.Size(62, 20)
        Me.AnalysisToolStripMenuItem.Text = "Analysis"
        '
        'ItemHistoryToolStripMenuItem
        '
        Me.ItemHistoryToolStripMenuItem.Name = "ItemHistoryToolStripMenuItem"
        Me.ItemHistoryToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.ItemHistoryToolStripMenuItem.Text = "Item History"
        '
        'AccountsHeadReviewToolStripMenuItem
        '
        Me.AccountsHeadReviewToolStripMenuItem.Name = "AccountsHeadReviewToolStripMenuItem"
        Me.AccountsHeadReviewToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.AccountsHeadReviewToolStripMenuItem.Text = "Accounts Head Review"
        '
        'SalesProfitAnalysisToolStripMenuItem
        '
        Me.SalesProfitAnalysisToolStripMenuItem.Name = "SalesProfitAnalysisToolStripMenuItem"
        Me.SalesProfitAnalysisToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.SalesProfitAnalysisToolStripMenuItem.Text = "Sales Profit Analysis"
        '
        'NetProfitAnalysisToolStripMenuItem
        '
        Me.NetProfitAnalysisToolStripMenuItem.Name = "NetProfitAnalysisToolStripMenuItem"
        Me.NetProfitAnalysisToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.NetProfitAnalysisToolStripMenuItem.Text = "Net Profit Analysis"
        '
        'AccountsToolStripMenuItem
        '
        Me.AccountsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TrailBalanceToolStripMenuItem, Me.ProfitAndLossAccountToolStripMenuItem, Me.BalanceSheetToolStripMenuItem, Me.DayBookToolStripMenuItem})
        Me.AccountsToolStripMenuItem.Name = "AccountsToolStripMenuItem"
        Me.AccountsToolStripMenuItem.Size = New System.Drawing.Size(69, 20)
        Me.AccountsToolStripMenuItem.Text = "Accounts"
        '
        'TrailBalanceToolStripMenuItem
        '
        Me.TrailBalanceToolStripMenuItem.Name = "TrailBalanceToolStripMenuItem"
        Me.TrailBalanceToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.TrailBalanceToolStripMenuItem.Text = "Trial Balance"
        '
        'ProfitAndLossAccountToolStripMenuItem
        '
        Me.ProfitAndLossAccountToolStripMenuItem.Name = "ProfitAndLossAccountToolStripMenuItem"
        Me.ProfitAndLossAccountToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.ProfitAndLossAccountToolStripMenuItem.Text = "Profit And Loss Account"
        '
        'BalanceSheetToolStripMenuItem
        '
        Me.BalanceSheetToolStripMenuItem.Name = "BalanceSheetToolStripMenuItem"
        Me.BalanceSheetToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.BalanceSheetToolStripMenuItem.Text = "Balance Sheet"
        '
        'DayBookToolStripMenuItem
        '
        Me.DayBookToolStripMenuItem.Name = "DayBookToolStripMenuItem"
        Me.DayBookToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.DayBookToolStripMenuItem.Text = "Day Book"
        '
        'TaxToolStripMenuItem
        '
        Me.TaxToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TaxSummaryToolStripMenuItem})
        Me.TaxToolStripMenuItem.Name = "TaxToolStripMenuItem"
        Me.TaxToolStripMenuItem.Size = New System.Drawing.Size(79, 20)
        Me.TaxToolStripMenuItem.Text = "Tax Reports"
        '
        'TaxSummaryToolStripMenuItem
        '
        Me.TaxSummaryToolStripMenuItem.Name = "TaxSummaryToolStripMenuItem"
        Me.TaxSummaryToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.TaxSummaryToolStripMenuItem.Text = "Tax Summary"
        '
        'SettingsToolStripMenuItem1
        '
        Me.SettingsToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PriceUpdatorToolStripMenuItem, Me.ApplicationSettingsToolStripMenuItem1, Me.UserAccountsToolStripMenuItem, Me.DataBackupRestoreToolStripMenuItem, Me.AttachDocumentToolStripMenuItem})
        Me.SettingsToolStripMenuItem1.Name = "SettingsToolStripMenuItem1"
        Me.SettingsToolStripMenuItem1.Size = New System.Drawing.Size(61, 20)
        Me.SettingsToolStripMenuItem1.Text = "Settings"
        '
        'PriceUpdatorToolStripMenuItem
        '
        Me.PriceUpdatorToolStripMenuItem.Name = "PriceUpdatorToolStripMenuItem"
        Me.PriceUpdatorToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.PriceUpdatorToolStripMenuItem.Text = "Price Updator"
        '
        'ApplicationSettingsToolStripMenuItem1
        '
        Me.ApplicationSettingsToolStripMenuItem1.Name = "ApplicationSettingsToolStripMenuItem1"
        Me.ApplicationSettingsToolStripMenuItem1.Size = New System.Drawing.Size(184, 22)
        Me.ApplicationSettingsToolStripMenuItem1.Text = "Application Settings"
        '
        'UserAccountsToolStripMenuItem
        '
        Me.UserAccountsToolStripMenuItem.Name = "UserAccountsToolStripMenuItem"
        Me.UserAccountsToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.UserAccountsToolStripMenuItem.Text = "User Accounts"
        '
        'DataBackupRestoreToolStripMenuItem
        '
        Me.DataBackupRestoreToolStripMenuItem.Name = "DataBackupRestoreToolStripMenuItem"
        Me.DataBackupRestoreToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.DataBackupRestoreToolStripMenuItem.Text = "Data Backup/Restore"
        '
        'AttachDocumentToolStripMenuItem
        '
        Me.AttachDocumentToolStripMenuItem.Name = "AttachDocumentToolStripMenuItem"
        Me.AttachDocumentToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.AttachDocumentToolStripMenuItem.Text = "Attach Document"
        '
        'RegistrationToolStripMenuItem
        '
        Me.RegistrationToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RemoteSupportToolStripMenuItem, Me.ContactToolStripMenuItem, Me.AdministrativeToolsToolStripMenuItem})
        Me.RegistrationToolStripMenuItem.Name = "RegistrationToolStripMenuItem"
        Me.RegistrationToolStripMenuItem.Size = New System.Drawing.Size(61, 20)
        Me.RegistrationToolStripMenuItem.Text = "Support"
        '
        'RemoteSupportToolStripMenuItem
        '
        Me.RemoteSupportToolStripMenuItem.Name = "RemoteSupportToolStripMenuItem"
        Me.RemoteSupportToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.RemoteSupportToolStripMenuItem.Text = "Remote Support"
        '
        'ContactToolStripMenuItem
        '
        Me.ContactToolStripMenuItem.Name = "ContactToolStripMenuItem"
        Me.ContactToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.ContactToolStripMenuItem.Text = "Contact"
        '
        'AdministrativeToolsToolStripMenuItem
        '
        Me.AdministrativeToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ClearTransactionsToolStripMenuItem, Me.UpdateDatabaseToolStripMenuItem})
        Me.AdministrativeToolsToolStripMenuItem.Name = "AdministrativeToolsToolStripMenuItem"
        Me.AdministrativeToolsToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.AdministrativeToolsToolStripMenuItem.Text = "Administrative Tools"
        '
        'ClearTransactionsToolStripMenuItem
        '
        Me.ClearTransactionsToolStripMenuItem.Name = "ClearTransactionsToolStripMenuItem"
        Me.ClearTransactionsToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.ClearTransactionsToolStripMenuItem.Text = "Clear Transactions"
        '
        'UpdateDatabaseToolStripMenuItem
        '
        Me.UpdateDatabaseToolStripMenuItem.Name = "UpdateDatabaseToolStripMenuItem"
        Me.UpdateDatabaseToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.UpdateDatabaseToolStripMenuItem.Text = "Update Database"
        '
        'RegistrationToolStripMenuItem1
        '
        Me.RegistrationToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RegisterApplicationToolStripMenuItem, Me.TaxRptToolStripMenuItem})
        Me.RegistrationToolStripMenuItem1.Name = "RegistrationToolStripMenuItem1"
        Me.RegistrationToolStripMenuItem1.Size = New System.Drawing.Size(82, 20)
        Me.RegistrationToolStripMenuItem1.Text = "Registration"
        '
        'RegisterApplicationToolStripMenuItem
        '
        Me.RegisterApplicationToolStripMenuItem.Name = "RegisterApplicationToolStripMenuItem"
        Me.RegisterApplicationToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.RegisterApplicationToolStripMenuItem.Text = "Register Application"
        '
        'TaxRptToolStripMenuItem
        '
        Me.TaxRptToolStripMenuItem.Name = "TaxRptToolStripMenuItem"
        Me.TaxRptToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.TaxRptToolStripMenuItem.Text = "UnderConstruction"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1080, 445)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.MenuStrip2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.Name = "Form1"
        Me.Text = "AccroBIZ"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.ApplicationSettingsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RPDataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.UserPermis.ResumeLayout(False)
        Me.UserPermis.PerformLayout()
        CType(Me.UserPermissionsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UserPermissionsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.VoucherSettingsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VoucherSettingsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.MenuStrip2.ResumeLayout(False)
        Me.MenuStrip2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
