<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PmtRptPrintForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim InvTittleLabel As System.Windows.Forms.Label
        Dim IDLabel As System.Windows.Forms.Label
        Dim LastInvVoucherModeLabel As System.Windows.Forms.Label
        Dim LastInvNoLabel As System.Windows.Forms.Label
        Dim Field1Label As System.Windows.Forms.Label
        Dim DefVoucherDesignLabel As System.Windows.Forms.Label
        Dim DefaultPrinterLabel As System.Windows.Forms.Label
        Dim InvoiceTittleLabel As System.Windows.Forms.Label
        Dim SelectedInvTemplateLabel As System.Windows.Forms.Label
        Dim DefaultPrinter2Label As System.Windows.Forms.Label
        Dim SpecialNotesLabel As System.Windows.Forms.Label
        Dim Cust01Label As System.Windows.Forms.Label
        Dim Cust02Label As System.Windows.Forms.Label
        Dim Cust03Label As System.Windows.Forms.Label
        Dim Cust04Label As System.Windows.Forms.Label
        Dim Cust05Label As System.Windows.Forms.Label
        Dim IDLabel1 As System.Windows.Forms.Label
        Dim COCompanyNameLabel As System.Windows.Forms.Label
        Dim COTaxNumberLabel As System.Windows.Forms.Label
        Dim COAddressLabel As System.Windows.Forms.Label
        Dim COSqLogoLabel As System.Windows.Forms.Label
        Dim COWideLogoLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim DefVoucherDesignLabel1 As System.Windows.Forms.Label
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource4 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PmtRptPrintForm))
        Me.PmrRcptMainBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RPDataDataSet = New RetailPlus.RPDataDataSet()
        Me.CompanyTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MainLastINVBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PmtRcptSingleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.InvTittleTextBox = New System.Windows.Forms.TextBox()
        Me.InvtitleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.PmrRcptMainDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.PmtRcptSingleDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IDTextBox1 = New System.Windows.Forms.TextBox()
        Me.COCompanyNameTextBox = New System.Windows.Forms.TextBox()
        Me.COTaxNumberTextBox = New System.Windows.Forms.TextBox()
        Me.COAddressTextBox = New System.Windows.Forms.TextBox()
        Me.COSqLogoPictureBox = New System.Windows.Forms.PictureBox()
        Me.COWideLogoPictureBox = New System.Windows.Forms.PictureBox()
        Me.IDTextBox = New System.Windows.Forms.TextBox()
        Me.LastInvVoucherModeTextBox = New System.Windows.Forms.TextBox()
        Me.LastInvNoTextBox = New System.Windows.Forms.TextBox()
        Me.Field1TextBox = New System.Windows.Forms.TextBox()
        Me.DefVoucherDesignTextBox = New System.Windows.Forms.TextBox()
        Me.DefaultPrinterComboBox = New System.Windows.Forms.ComboBox()
        Me.InvoiceTittleTextBox = New System.Windows.Forms.TextBox()
        Me.SelectedInvTemplateTextBox = New System.Windows.Forms.TextBox()
        Me.DefaultPrinter2TextBox = New System.Windows.Forms.TextBox()
        Me.SpecialNotesTextBox = New System.Windows.Forms.TextBox()
        Me.Cust01TextBox = New System.Windows.Forms.TextBox()
        Me.Cust02TextBox = New System.Windows.Forms.TextBox()
        Me.Cust03TextBox = New System.Windows.Forms.TextBox()
        Me.Cust04TextBox = New System.Windows.Forms.TextBox()
        Me.Cust05TextBox = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ViewReport = New System.Windows.Forms.Button()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PmrRcptMainTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.PmrRcptMainTableAdapter()
        Me.InvtitleTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.InvtitleTableAdapter()
        Me.TableAdapterManager = New RetailPlus.RPDataDataSetTableAdapters.TableAdapterManager()
        Me.MainLastINVTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.MainLastINVTableAdapter()
        Me.CompanyTblTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.CompanyTblTableAdapter()
        Me.PmtRcptSingleTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.PmtRcptSingleTableAdapter()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.DefVoucherDesignTextBox1 = New System.Windows.Forms.TextBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.MoreTemplate = New System.Windows.Forms.LinkLabel()
        InvTittleLabel = New System.Windows.Forms.Label()
        IDLabel = New System.Windows.Forms.Label()
        LastInvVoucherModeLabel = New System.Windows.Forms.Label()
        LastInvNoLabel = New System.Windows.Forms.Label()
        Field1Label = New System.Windows.Forms.Label()
        DefVoucherDesignLabel = New System.Windows.Forms.Label()
        DefaultPrinterLabel = New System.Windows.Forms.Label()
        InvoiceTittleLabel = New System.Windows.Forms.Label()
        SelectedInvTemplateLabel = New System.Windows.Forms.Label()
        DefaultPrinter2Label = New System.Windows.Forms.Label()
        SpecialNotesLabel = New System.Windows.Forms.Label()
        Cust01Label = New System.Windows.Forms.Label()
        Cust02Label = New System.Windows.Forms.Label()
        Cust03Label = New System.Windows.Forms.Label()
        Cust04Label = New System.Windows.Forms.Label()
        Cust05Label = New System.Windows.Forms.Label()
        IDLabel1 = New System.Windows.Forms.Label()
        COCompanyNameLabel = New System.Windows.Forms.Label()
        COTaxNumberLabel = New System.Windows.Forms.Label()
        COAddressLabel = New System.Windows.Forms.Label()
        COSqLogoLabel = New System.Windows.Forms.Label()
        COWideLogoLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        DefVoucherDesignLabel1 = New System.Windows.Forms.Label()
        CType(Me.PmrRcptMainBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RPDataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompanyTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainLastINVBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PmtRcptSingleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvtitleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PmrRcptMainDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PmtRcptSingleDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.COSqLogoPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.COWideLogoPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'InvTittleLabel
        '
        InvTittleLabel.AutoSize = True
        InvTittleLabel.Location = New System.Drawing.Point(120, 36)
        InvTittleLabel.Name = "InvTittleLabel"
        InvTittleLabel.Size = New System.Drawing.Size(51, 13)
        InvTittleLabel.TabIndex = 1
        InvTittleLabel.Text = "Inv Tittle:"
        '
        'IDLabel
        '
        IDLabel.AutoSize = True
        IDLabel.Location = New System.Drawing.Point(605, 35)
        IDLabel.Name = "IDLabel"
        IDLabel.Size = New System.Drawing.Size(21, 13)
        IDLabel.TabIndex = 5
        IDLabel.Text = "ID:"
        '
        'LastInvVoucherModeLabel
        '
        LastInvVoucherModeLabel.AutoSize = True
        LastInvVoucherModeLabel.Location = New System.Drawing.Point(605, 61)
        LastInvVoucherModeLabel.Name = "LastInvVoucherModeLabel"
        LastInvVoucherModeLabel.Size = New System.Drawing.Size(121, 13)
        LastInvVoucherModeLabel.TabIndex = 7
        LastInvVoucherModeLabel.Text = "Last Inv Voucher Mode:"
        '
        'LastInvNoLabel
        '
        LastInvNoLabel.AutoSize = True
        LastInvNoLabel.Location = New System.Drawing.Point(605, 87)
        LastInvNoLabel.Name = "LastInvNoLabel"
        LastInvNoLabel.Size = New System.Drawing.Size(65, 13)
        LastInvNoLabel.TabIndex = 9
        LastInvNoLabel.Text = "Last Inv No:"
        '
        'Field1Label
        '
        Field1Label.AutoSize = True
        Field1Label.Location = New System.Drawing.Point(605, 113)
        Field1Label.Name = "Field1Label"
        Field1Label.Size = New System.Drawing.Size(38, 13)
        Field1Label.TabIndex = 11
        Field1Label.Text = "Field1:"
        '
        'DefVoucherDesignLabel
        '
        DefVoucherDesignLabel.AutoSize = True
        DefVoucherDesignLabel.Location = New System.Drawing.Point(605, 139)
        DefVoucherDesignLabel.Name = "DefVoucherDesignLabel"
        DefVoucherDesignLabel.Size = New System.Drawing.Size(106, 13)
        DefVoucherDesignLabel.TabIndex = 13
        DefVoucherDesignLabel.Text = "Def Voucher Design:"
        '
        'DefaultPrinterLabel
        '
        DefaultPrinterLabel.AutoSize = True
        DefaultPrinterLabel.Location = New System.Drawing.Point(605, 165)
        DefaultPrinterLabel.Name = "DefaultPrinterLabel"
        DefaultPrinterLabel.Size = New System.Drawing.Size(77, 13)
        DefaultPrinterLabel.TabIndex = 15
        DefaultPrinterLabel.Text = "Default Printer:"
        '
        'InvoiceTittleLabel
        '
        InvoiceTittleLabel.AutoSize = True
        InvoiceTittleLabel.Location = New System.Drawing.Point(605, 192)
        InvoiceTittleLabel.Name = "InvoiceTittleLabel"
        InvoiceTittleLabel.Size = New System.Drawing.Size(71, 13)
        InvoiceTittleLabel.TabIndex = 17
        InvoiceTittleLabel.Text = "Invoice Tittle:"
        '
        'SelectedInvTemplateLabel
        '
        SelectedInvTemplateLabel.AutoSize = True
        SelectedInvTemplateLabel.Location = New System.Drawing.Point(605, 218)
        SelectedInvTemplateLabel.Name = "SelectedInvTemplateLabel"
        SelectedInvTemplateLabel.Size = New System.Drawing.Size(117, 13)
        SelectedInvTemplateLabel.TabIndex = 19
        SelectedInvTemplateLabel.Text = "Selected Inv Template:"
        '
        'DefaultPrinter2Label
        '
        DefaultPrinter2Label.AutoSize = True
        DefaultPrinter2Label.Location = New System.Drawing.Point(605, 244)
        DefaultPrinter2Label.Name = "DefaultPrinter2Label"
        DefaultPrinter2Label.Size = New System.Drawing.Size(83, 13)
        DefaultPrinter2Label.TabIndex = 21
        DefaultPrinter2Label.Text = "Default Printer2:"
        '
        'SpecialNotesLabel
        '
        SpecialNotesLabel.AutoSize = True
        SpecialNotesLabel.Location = New System.Drawing.Point(605, 270)
        SpecialNotesLabel.Name = "SpecialNotesLabel"
        SpecialNotesLabel.Size = New System.Drawing.Size(76, 13)
        SpecialNotesLabel.TabIndex = 23
        SpecialNotesLabel.Text = "Special Notes:"
        '
        'Cust01Label
        '
        Cust01Label.AutoSize = True
        Cust01Label.Location = New System.Drawing.Point(605, 296)
        Cust01Label.Name = "Cust01Label"
        Cust01Label.Size = New System.Drawing.Size(43, 13)
        Cust01Label.TabIndex = 25
        Cust01Label.Text = "Cust01:"
        '
        'Cust02Label
        '
        Cust02Label.AutoSize = True
        Cust02Label.Location = New System.Drawing.Point(605, 322)
        Cust02Label.Name = "Cust02Label"
        Cust02Label.Size = New System.Drawing.Size(43, 13)
        Cust02Label.TabIndex = 27
        Cust02Label.Text = "Cust02:"
        '
        'Cust03Label
        '
        Cust03Label.AutoSize = True
        Cust03Label.Location = New System.Drawing.Point(605, 348)
        Cust03Label.Name = "Cust03Label"
        Cust03Label.Size = New System.Drawing.Size(43, 13)
        Cust03Label.TabIndex = 29
        Cust03Label.Text = "Cust03:"
        '
        'Cust04Label
        '
        Cust04Label.AutoSize = True
        Cust04Label.Location = New System.Drawing.Point(605, 374)
        Cust04Label.Name = "Cust04Label"
        Cust04Label.Size = New System.Drawing.Size(43, 13)
        Cust04Label.TabIndex = 31
        Cust04Label.Text = "Cust04:"
        '
        'Cust05Label
        '
        Cust05Label.AutoSize = True
        Cust05Label.Location = New System.Drawing.Point(605, 400)
        Cust05Label.Name = "Cust05Label"
        Cust05Label.Size = New System.Drawing.Size(43, 13)
        Cust05Label.TabIndex = 33
        Cust05Label.Text = "Cust05:"
        '
        'IDLabel1
        '
        IDLabel1.AutoSize = True
        IDLabel1.Location = New System.Drawing.Point(345, 192)
        IDLabel1.Name = "IDLabel1"
        IDLabel1.Size = New System.Drawing.Size(21, 13)
        IDLabel1.TabIndex = 34
        IDLabel1.Text = "ID:"
        '
        'COCompanyNameLabel
        '
        COCompanyNameLabel.AutoSize = True
        COCompanyNameLabel.Location = New System.Drawing.Point(345, 218)
        COCompanyNameLabel.Name = "COCompanyNameLabel"
        COCompanyNameLabel.Size = New System.Drawing.Size(100, 13)
        COCompanyNameLabel.TabIndex = 36
        COCompanyNameLabel.Text = "COCompany Name:"
        '
        'COTaxNumberLabel
        '
        COTaxNumberLabel.AutoSize = True
        COTaxNumberLabel.Location = New System.Drawing.Point(345, 244)
        COTaxNumberLabel.Name = "COTaxNumberLabel"
        COTaxNumberLabel.Size = New System.Drawing.Size(83, 13)
        COTaxNumberLabel.TabIndex = 38
        COTaxNumberLabel.Text = "COTax Number:"
        '
        'COAddressLabel
        '
        COAddressLabel.AutoSize = True
        COAddressLabel.Location = New System.Drawing.Point(345, 270)
        COAddressLabel.Name = "COAddressLabel"
        COAddressLabel.Size = New System.Drawing.Size(63, 13)
        COAddressLabel.TabIndex = 40
        COAddressLabel.Text = "COAddress:"
        '
        'COSqLogoLabel
        '
        COSqLogoLabel.AutoSize = True
        COSqLogoLabel.Location = New System.Drawing.Point(345, 293)
        COSqLogoLabel.Name = "COSqLogoLabel"
        COSqLogoLabel.Size = New System.Drawing.Size(65, 13)
        COSqLogoLabel.TabIndex = 42
        COSqLogoLabel.Text = "COSq Logo:"
        '
        'COWideLogoLabel
        '
        COWideLogoLabel.AutoSize = True
        COWideLogoLabel.Location = New System.Drawing.Point(345, 349)
        COWideLogoLabel.Name = "COWideLogoLabel"
        COWideLogoLabel.Size = New System.Drawing.Size(77, 13)
        COWideLogoLabel.TabIndex = 44
        COWideLogoLabel.Text = "COWide Logo:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.ForeColor = System.Drawing.Color.White
        Label1.Location = New System.Drawing.Point(9, 16)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(51, 13)
        Label1.TabIndex = 12
        Label1.Text = "Template"
        '
        'DefVoucherDesignLabel1
        '
        DefVoucherDesignLabel1.AutoSize = True
        DefVoucherDesignLabel1.Location = New System.Drawing.Point(21, 49)
        DefVoucherDesignLabel1.Name = "DefVoucherDesignLabel1"
        DefVoucherDesignLabel1.Size = New System.Drawing.Size(106, 13)
        DefVoucherDesignLabel1.TabIndex = 206
        DefVoucherDesignLabel1.Text = "Def Voucher Design:"
        '
        'PmrRcptMainBindingSource
        '
        Me.PmrRcptMainBindingSource.DataMember = "PmrRcptMain"
        Me.PmrRcptMainBindingSource.DataSource = Me.RPDataDataSet
        '
        'RPDataDataSet
        '
        Me.RPDataDataSet.DataSetName = "RPDataDataSet"
        Me.RPDataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CompanyTblBindingSource
        '
        Me.CompanyTblBindingSource.DataMember = "CompanyTbl"
        Me.CompanyTblBindingSource.DataSource = Me.RPDataDataSet
        '
        'MainLastINVBindingSource
        '
        Me.MainLastINVBindingSource.DataMember = "MainLastINV"
        Me.MainLastINVBindingSource.DataSource = Me.RPDataDataSet
        '
        'PmtRcptSingleBindingSource
        '
        Me.PmtRcptSingleBindingSource.DataMember = "PmtRcptSingle"
        Me.PmtRcptSingleBindingSource.DataSource = Me.RPDataDataSet
        '
        'ReportViewer1
        '
        ReportDataSource1.Name = "PR01"
        ReportDataSource1.Value = Me.PmrRcptMainBindingSource
        ReportDataSource2.Name = "Company"
        ReportDataSource2.Value = Me.CompanyTblBindingSource
        ReportDataSource3.Name = "VCTittle"
        ReportDataSource3.Value = Me.MainLastINVBindingSource
        ReportDataSource4.Name = "PRSingle"
        ReportDataSource4.Value = Me.PmtRcptSingleBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "RetailPlus.rprpt.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.ShowBackButton = False
        Me.ReportViewer1.ShowContextMenu = False
        Me.ReportViewer1.ShowCredentialPrompts = False
        Me.ReportViewer1.ShowDocumentMapButton = False
        Me.ReportViewer1.ShowExportButton = False
        Me.ReportViewer1.ShowFindControls = False
        Me.ReportViewer1.ShowPageNavigationControls = False
        Me.ReportViewer1.ShowParameterPrompts = False
        Me.ReportViewer1.ShowPrintButton = False
        Me.ReportViewer1.ShowProgress = False
        Me.ReportViewer1.ShowPromptAreaButton = False
        Me.ReportViewer1.ShowRefreshButton = False
        Me.ReportViewer1.ShowStopButton = False
        Me.ReportViewer1.ShowToolBar = False
        Me.ReportViewer1.ShowZoomControl = False
        Me.ReportViewer1.Size = New System.Drawing.Size(954, 586)
        Me.ReportViewer1.TabIndex = 0
        Me.ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.PageWidth
        '
        'InvTittleTextBox
        '
        Me.InvTittleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvtitleBindingSource, "InvTittle", True))
        Me.InvTittleTextBox.Location = New System.Drawing.Point(177, 33)
        Me.InvTittleTextBox.Name = "InvTittleTextBox"
        Me.InvTittleTextBox.Size = New System.Drawing.Size(100, 20)
        Me.InvTittleTextBox.TabIndex = 2
        '
        'InvtitleBindingSource
        '
        Me.InvtitleBindingSource.DataMember = "Invtitle"
        Me.InvtitleBindingSource.DataSource = Me.RPDataDataSet
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(379, 33)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(172, 20)
        Me.TextBox1.TabIndex = 5
        '
        'PmrRcptMainDataGridView
        '
        Me.PmrRcptMainDataGridView.AutoGenerateColumns = False
        Me.PmrRcptMainDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PmrRcptMainDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10})
        Me.PmrRcptMainDataGridView.DataSource = Me.PmrRcptMainBindingSource
        Me.PmrRcptMainDataGridView.Location = New System.Drawing.Point(33, 66)
        Me.PmrRcptMainDataGridView.Name = "PmrRcptMainDataGridView"
        Me.PmrRcptMainDataGridView.Size = New System.Drawing.Size(518, 76)
        Me.PmrRcptMainDataGridView.TabIndex = 5
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "PRVcNo"
        Me.DataGridViewTextBoxColumn2.HeaderText = "PRVcNo"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "PRDate"
        Me.DataGridViewTextBoxColumn3.HeaderText = "PRDate"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "PRLedger"
        Me.DataGridViewTextBoxColumn4.HeaderText = "PRLedger"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "PRSource"
        Me.DataGridViewTextBoxColumn5.HeaderText = "PRSource"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "PRDescription"
        Me.DataGridViewTextBoxColumn6.HeaderText = "PRDescription"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "PRAmount"
        Me.DataGridViewTextBoxColumn7.HeaderText = "PRAmount"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "PRUser"
        Me.DataGridViewTextBoxColumn8.HeaderText = "PRUser"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "PRVcMode"
        Me.DataGridViewTextBoxColumn9.HeaderText = "PRVcMode"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "PRSno"
        Me.DataGridViewTextBoxColumn10.HeaderText = "PRSno"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.PmtRcptSingleDataGridView)
        Me.GroupBox1.Controls.Add(IDLabel1)
        Me.GroupBox1.Controls.Add(Me.IDTextBox1)
        Me.GroupBox1.Controls.Add(COCompanyNameLabel)
        Me.GroupBox1.Controls.Add(Me.COCompanyNameTextBox)
        Me.GroupBox1.Controls.Add(COTaxNumberLabel)
        Me.GroupBox1.Controls.Add(Me.COTaxNumberTextBox)
        Me.GroupBox1.Controls.Add(COAddressLabel)
        Me.GroupBox1.Controls.Add(Me.COAddressTextBox)
        Me.GroupBox1.Controls.Add(COSqLogoLabel)
        Me.GroupBox1.Controls.Add(Me.COSqLogoPictureBox)
        Me.GroupBox1.Controls.Add(COWideLogoLabel)
        Me.GroupBox1.Controls.Add(Me.COWideLogoPictureBox)
        Me.GroupBox1.Controls.Add(IDLabel)
        Me.GroupBox1.Controls.Add(Me.IDTextBox)
        Me.GroupBox1.Controls.Add(LastInvVoucherModeLabel)
        Me.GroupBox1.Controls.Add(Me.LastInvVoucherModeTextBox)
        Me.GroupBox1.Controls.Add(LastInvNoLabel)
        Me.GroupBox1.Controls.Add(Me.LastInvNoTextBox)
        Me.GroupBox1.Controls.Add(Field1Label)
        Me.GroupBox1.Controls.Add(Me.Field1TextBox)
        Me.GroupBox1.Controls.Add(DefVoucherDesignLabel)
        Me.GroupBox1.Controls.Add(Me.DefVoucherDesignTextBox)
        Me.GroupBox1.Controls.Add(DefaultPrinterLabel)
        Me.GroupBox1.Controls.Add(Me.DefaultPrinterComboBox)
        Me.GroupBox1.Controls.Add(InvoiceTittleLabel)
        Me.GroupBox1.Controls.Add(Me.InvoiceTittleTextBox)
        Me.GroupBox1.Controls.Add(SelectedInvTemplateLabel)
        Me.GroupBox1.Controls.Add(Me.SelectedInvTemplateTextBox)
        Me.GroupBox1.Controls.Add(DefaultPrinter2Label)
        Me.GroupBox1.Controls.Add(Me.DefaultPrinter2TextBox)
        Me.GroupBox1.Controls.Add(SpecialNotesLabel)
        Me.GroupBox1.Controls.Add(Me.SpecialNotesTextBox)
        Me.GroupBox1.Controls.Add(Cust01Label)
        Me.GroupBox1.Controls.Add(Me.Cust01TextBox)
        Me.GroupBox1.Controls.Add(Cust02Label)
        Me.GroupBox1.Controls.Add(Me.Cust02TextBox)
        Me.GroupBox1.Controls.Add(Cust03Label)
        Me.GroupBox1.Controls.Add(Me.Cust03TextBox)
        Me.GroupBox1.Controls.Add(Cust04Label)
        Me.GroupBox1.Controls.Add(Me.Cust04TextBox)
        Me.GroupBox1.Controls.Add(Cust05Label)
        Me.GroupBox1.Controls.Add(Me.Cust05TextBox)
        Me.GroupBox1.Controls.Add(Me.PmrRcptMainDataGridView)
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(InvTittleLabel)
        Me.GroupBox1.Controls.Add(Me.InvTittleTextBox)
        Me.GroupBox1.Location = New System.Drawing.Point(48, 28)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(115, 18)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "GroupBox1"
        '
        'PmtRcptSingleDataGridView
        '
        Me.PmtRcptSingleDataGridView.AutoGenerateColumns = False
        Me.PmtRcptSingleDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PmtRcptSingleDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15})
        Me.PmtRcptSingleDataGridView.DataSource = Me.PmtRcptSingleBindingSource
        Me.PmtRcptSingleDataGridView.Location = New System.Drawing.Point(33, 203)
        Me.PmtRcptSingleDataGridView.Name = "PmtRcptSingleDataGridView"
        Me.PmtRcptSingleDataGridView.Size = New System.Drawing.Size(257, 69)
        Me.PmtRcptSingleDataGridView.TabIndex = 46
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn11.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "PRVcNo"
        Me.DataGridViewTextBoxColumn12.HeaderText = "PRVcNo"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "PRDate"
        Me.DataGridViewTextBoxColumn13.HeaderText = "PRDate"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "PRAmt"
        Me.DataGridViewTextBoxColumn14.HeaderText = "PRAmt"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "PRInword"
        Me.DataGridViewTextBoxColumn15.HeaderText = "PRInword"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        '
        'IDTextBox1
        '
        Me.IDTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTblBindingSource, "ID", True))
        Me.IDTextBox1.Location = New System.Drawing.Point(451, 189)
        Me.IDTextBox1.Name = "IDTextBox1"
        Me.IDTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.IDTextBox1.TabIndex = 35
        '
        'COCompanyNameTextBox
        '
        Me.COCompanyNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTblBindingSource, "COCompanyName", True))
        Me.COCompanyNameTextBox.Location = New System.Drawing.Point(451, 215)
        Me.COCompanyNameTextBox.Name = "COCompanyNameTextBox"
        Me.COCompanyNameTextBox.Size = New System.Drawing.Size(100, 20)
        Me.COCompanyNameTextBox.TabIndex = 37
        '
        'COTaxNumberTextBox
        '
        Me.COTaxNumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTblBindingSource, "COTaxNumber", True))
        Me.COTaxNumberTextBox.Location = New System.Drawing.Point(451, 241)
        Me.COTaxNumberTextBox.Name = "COTaxNumberTextBox"
        Me.COTaxNumberTextBox.Size = New System.Drawing.Size(100, 20)
        Me.COTaxNumberTextBox.TabIndex = 39
        '
        'COAddressTextBox
        '
        Me.COAddressTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTblBindingSource, "COAddress", True))
        Me.COAddressTextBox.Location = New System.Drawing.Point(451, 267)
        Me.COAddressTextBox.Name = "COAddressTextBox"
        Me.COAddressTextBox.Size = New System.Drawing.Size(100, 20)
        Me.COAddressTextBox.TabIndex = 41
        '
        'COSqLogoPictureBox
        '
        Me.COSqLogoPictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.CompanyTblBindingSource, "COSqLogo", True))
        Me.COSqLogoPictureBox.Location = New System.Drawing.Point(451, 293)
        Me.COSqLogoPictureBox.Name = "COSqLogoPictureBox"
        Me.COSqLogoPictureBox.Size = New System.Drawing.Size(100, 50)
        Me.COSqLogoPictureBox.TabIndex = 43
        Me.COSqLogoPictureBox.TabStop = False
        '
        'COWideLogoPictureBox
        '
        Me.COWideLogoPictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.CompanyTblBindingSource, "COWideLogo", True))
        Me.COWideLogoPictureBox.Location = New System.Drawing.Point(451, 349)
        Me.COWideLogoPictureBox.Name = "COWideLogoPictureBox"
        Me.COWideLogoPictureBox.Size = New System.Drawing.Size(100, 50)
        Me.COWideLogoPictureBox.TabIndex = 45
        Me.COWideLogoPictureBox.TabStop = False
        '
        'IDTextBox
        '
        Me.IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "ID", True))
        Me.IDTextBox.Location = New System.Drawing.Point(732, 32)
        Me.IDTextBox.Name = "IDTextBox"
        Me.IDTextBox.Size = New System.Drawing.Size(121, 20)
        Me.IDTextBox.TabIndex = 6
        '
        'LastInvVoucherModeTextBox
        '
        Me.LastInvVoucherModeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "LastInvVoucherMode", True))
        Me.LastInvVoucherModeTextBox.Location = New System.Drawing.Point(732, 58)
        Me.LastInvVoucherModeTextBox.Name = "LastInvVoucherModeTextBox"
        Me.LastInvVoucherModeTextBox.Size = New System.Drawing.Size(121, 20)
        Me.LastInvVoucherModeTextBox.TabIndex = 8
        '
        'LastInvNoTextBox
        '
        Me.LastInvNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "LastInvNo", True))
        Me.LastInvNoTextBox.Location = New System.Drawing.Point(732, 84)
        Me.LastInvNoTextBox.Name = "LastInvNoTextBox"
        Me.LastInvNoTextBox.Size = New System.Drawing.Size(121, 20)
        Me.LastInvNoTextBox.TabIndex = 10
        '
        'Field1TextBox
        '
        Me.Field1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "Field1", True))
        Me.Field1TextBox.Location = New System.Drawing.Point(732, 110)
        Me.Field1TextBox.Name = "Field1TextBox"
        Me.Field1TextBox.Size = New System.Drawing.Size(121, 20)
        Me.Field1TextBox.TabIndex = 12
        '
        'DefVoucherDesignTextBox
        '
        Me.DefVoucherDesignTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "DefVoucherDesign", True))
        Me.DefVoucherDesignTextBox.Location = New System.Drawing.Point(732, 136)
        Me.DefVoucherDesignTextBox.Name = "DefVoucherDesignTextBox"
        Me.DefVoucherDesignTextBox.Size = New System.Drawing.Size(121, 20)
        Me.DefVoucherDesignTextBox.TabIndex = 14
        '
        'DefaultPrinterComboBox
        '
        Me.DefaultPrinterComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "DefaultPrinter", True))
        Me.DefaultPrinterComboBox.FormattingEnabled = True
        Me.DefaultPrinterComboBox.Location = New System.Drawing.Point(732, 162)
        Me.DefaultPrinterComboBox.Name = "DefaultPrinterComboBox"
        Me.DefaultPrinterComboBox.Size = New System.Drawing.Size(121, 21)
        Me.DefaultPrinterComboBox.TabIndex = 16
        '
        'InvoiceTittleTextBox
        '
        Me.InvoiceTittleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "InvoiceTittle", True))
        Me.InvoiceTittleTextBox.Location = New System.Drawing.Point(732, 189)
        Me.InvoiceTittleTextBox.Name = "InvoiceTittleTextBox"
        Me.InvoiceTittleTextBox.Size = New System.Drawing.Size(121, 20)
        Me.InvoiceTittleTextBox.TabIndex = 18
        '
        'SelectedInvTemplateTextBox
        '
        Me.SelectedInvTemplateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "SelectedInvTemplate", True))
        Me.SelectedInvTemplateTextBox.Location = New System.Drawing.Point(732, 215)
        Me.SelectedInvTemplateTextBox.Name = "SelectedInvTemplateTextBox"
        Me.SelectedInvTemplateTextBox.Size = New System.Drawing.Size(121, 20)
        Me.SelectedInvTemplateTextBox.TabIndex = 20
        '
        'DefaultPrinter2TextBox
        '
        Me.DefaultPrinter2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "DefaultPrinter2", True))
        Me.DefaultPrinter2TextBox.Location = New System.Drawing.Point(732, 241)
        Me.DefaultPrinter2TextBox.Name = "DefaultPrinter2TextBox"
        Me.DefaultPrinter2TextBox.Size = New System.Drawing.Size(121, 20)
        Me.DefaultPrinter2TextBox.TabIndex = 22
        '
        'SpecialNotesTextBox
        '
        Me.SpecialNotesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "SpecialNotes", True))
        Me.SpecialNotesTextBox.Location = New System.Drawing.Point(732, 267)
        Me.SpecialNotesTextBox.Name = "SpecialNotesTextBox"
        Me.SpecialNotesTextBox.Size = New System.Drawing.Size(121, 20)
        Me.SpecialNotesTextBox.TabIndex = 24
        '
        'Cust01TextBox
        '
        Me.Cust01TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "Cust01", True))
        Me.Cust01TextBox.Location = New System.Drawing.Point(732, 293)
        Me.Cust01TextBox.Name = "Cust01TextBox"
        Me.Cust01TextBox.Size = New System.Drawing.Size(121, 20)
        Me.Cust01TextBox.TabIndex = 26
        '
        'Cust02TextBox
        '
        Me.Cust02TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "Cust02", True))
        Me.Cust02TextBox.Location = New System.Drawing.Point(732, 319)
        Me.Cust02TextBox.Name = "Cust02TextBox"
        Me.Cust02TextBox.Size = New System.Drawing.Size(121, 20)
        Me.Cust02TextBox.TabIndex = 28
        '
        'Cust03TextBox
        '
        Me.Cust03TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "Cust03", True))
        Me.Cust03TextBox.Location = New System.Drawing.Point(732, 345)
        Me.Cust03TextBox.Name = "Cust03TextBox"
        Me.Cust03TextBox.Size = New System.Drawing.Size(121, 20)
        Me.Cust03TextBox.TabIndex = 30
        '
        'Cust04TextBox
        '
        Me.Cust04TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "Cust04", True))
        Me.Cust04TextBox.Location = New System.Drawing.Point(732, 371)
        Me.Cust04TextBox.Name = "Cust04TextBox"
        Me.Cust04TextBox.Size = New System.Drawing.Size(121, 20)
        Me.Cust04TextBox.TabIndex = 32
        '
        'Cust05TextBox
        '
        Me.Cust05TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "Cust05", True))
        Me.Cust05TextBox.Location = New System.Drawing.Point(732, 397)
        Me.Cust05TextBox.Name = "Cust05TextBox"
        Me.Cust05TextBox.Size = New System.Drawing.Size(121, 20)
        Me.Cust05TextBox.TabIndex = 34
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Teal
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(12, 495)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(249, 37)
        Me.Button1.TabIndex = 203
        Me.Button1.Text = "Settings"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Teal
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(12, 455)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(250, 37)
        Me.Button2.TabIndex = 202
        Me.Button2.Text = "Options"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'ViewReport
        '
        Me.ViewReport.BackColor = System.Drawing.Color.Teal
        Me.ViewReport.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ViewReport.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ViewReport.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.ViewReport.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGoldenrod
        Me.ViewReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ViewReport.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ViewReport.ForeColor = System.Drawing.Color.White
        Me.ViewReport.Location = New System.Drawing.Point(12, 354)
        Me.ViewReport.Name = "ViewReport"
        Me.ViewReport.Size = New System.Drawing.Size(250, 95)
        Me.ViewReport.TabIndex = 201
        Me.ViewReport.Text = "Print"
        Me.ViewReport.UseVisualStyleBackColor = False
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(12, 31)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(250, 28)
        Me.ComboBox2.TabIndex = 11
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'PmrRcptMainTableAdapter
        '
        Me.PmrRcptMainTableAdapter.ClearBeforeFill = True
        '
        'InvtitleTableAdapter
        '
        Me.InvtitleTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.ACGroupMasterTableAdapter = Nothing
        Me.TableAdapterManager.ApplicationSettingsTableAdapter = Nothing
        Me.TableAdapterManager.AttachTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BarcodeTblTableAdapter = Nothing
        Me.TableAdapterManager.BatchNoHeadTableAdapter = Nothing
        Me.TableAdapterManager.BillWiseSettleTableAdapter = Nothing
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
        Me.TableAdapterManager.InvtitleTableAdapter = Me.InvtitleTableAdapter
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
        Me.TableAdapterManager.PmrRcptMainTableAdapter = Me.PmrRcptMainTableAdapter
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
        'MainLastINVTableAdapter
        '
        Me.MainLastINVTableAdapter.ClearBeforeFill = True
        '
        'CompanyTblTableAdapter
        '
        Me.CompanyTblTableAdapter.ClearBeforeFill = True
        '
        'PmtRcptSingleTableAdapter
        '
        Me.PmtRcptSingleTableAdapter.ClearBeforeFill = True
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.AutoScroll = True
        Me.SplitContainer1.Panel1.BackColor = System.Drawing.Color.Teal
        Me.SplitContainer1.Panel1.Controls.Add(Me.Panel1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button4)
        Me.SplitContainer1.Panel1.Controls.Add(Me.CheckBox1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ComboBox2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button2)
        Me.SplitContainer1.Panel1.Controls.Add(Label1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ViewReport)
        Me.SplitContainer1.Panel1.Controls.Add(Me.MoreTemplate)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.ReportViewer1)
        Me.SplitContainer1.Size = New System.Drawing.Size(1234, 586)
        Me.SplitContainer1.SplitterDistance = 276
        Me.SplitContainer1.TabIndex = 11
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(DefVoucherDesignLabel1)
        Me.Panel1.Controls.Add(Me.DefVoucherDesignTextBox1)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Location = New System.Drawing.Point(19, 141)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(117, 18)
        Me.Panel1.TabIndex = 208
        '
        'DefVoucherDesignTextBox1
        '
        Me.DefVoucherDesignTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "DefVoucherDesign", True))
        Me.DefVoucherDesignTextBox1.Location = New System.Drawing.Point(24, 72)
        Me.DefVoucherDesignTextBox1.Name = "DefVoucherDesignTextBox1"
        Me.DefVoucherDesignTextBox1.Size = New System.Drawing.Size(201, 20)
        Me.DefVoucherDesignTextBox1.TabIndex = 207
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Red
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkRed
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkRed
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(12, 536)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(249, 38)
        Me.Button4.TabIndex = 206
        Me.Button4.Text = "X"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.Location = New System.Drawing.Point(192, 8)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(81, 17)
        Me.CheckBox1.TabIndex = 1
        Me.CheckBox1.Text = "CheckBox1"
        Me.CheckBox1.UseVisualStyleBackColor = True
        Me.CheckBox1.Visible = False
        '
        'MoreTemplate
        '
        Me.MoreTemplate.AutoSize = True
        Me.MoreTemplate.LinkColor = System.Drawing.Color.Yellow
        Me.MoreTemplate.Location = New System.Drawing.Point(128, 16)
        Me.MoreTemplate.Name = "MoreTemplate"
        Me.MoreTemplate.Size = New System.Drawing.Size(134, 13)
        Me.MoreTemplate.TabIndex = 209
        Me.MoreTemplate.TabStop = True
        Me.MoreTemplate.Text = "Download More Templates"
        '
        'PmtRptPrintForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1234, 586)
        Me.Controls.Add(Me.SplitContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "PmtRptPrintForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Print Preview"
        CType(Me.PmrRcptMainBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RPDataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompanyTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainLastINVBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PmtRcptSingleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvtitleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PmrRcptMainDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PmtRcptSingleDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.COSqLogoPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.COWideLogoPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents PmrRcptMainBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RPDataDataSet As RetailPlus.RPDataDataSet
    Friend WithEvents PmrRcptMainTableAdapter As RetailPlus.RPDataDataSetTableAdapters.PmrRcptMainTableAdapter
    Friend WithEvents InvtitleBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InvtitleTableAdapter As RetailPlus.RPDataDataSetTableAdapters.InvtitleTableAdapter
    Friend WithEvents TableAdapterManager As RetailPlus.RPDataDataSetTableAdapters.TableAdapterManager
    Friend WithEvents InvTittleTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents PmrRcptMainDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents MainLastINVBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MainLastINVTableAdapter As RetailPlus.RPDataDataSetTableAdapters.MainLastINVTableAdapter
    Friend WithEvents IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LastInvVoucherModeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LastInvNoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Field1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents DefVoucherDesignTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DefaultPrinterComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents InvoiceTittleTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SelectedInvTemplateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DefaultPrinter2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents SpecialNotesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Cust01TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Cust02TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Cust03TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Cust04TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Cust05TextBox As System.Windows.Forms.TextBox
    Friend WithEvents CompanyTblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CompanyTblTableAdapter As RetailPlus.RPDataDataSetTableAdapters.CompanyTblTableAdapter
    Friend WithEvents IDTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents COCompanyNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents COTaxNumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents COAddressTextBox As System.Windows.Forms.TextBox
    Friend WithEvents COSqLogoPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents COWideLogoPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ViewReport As System.Windows.Forms.Button
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PmtRcptSingleBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PmtRcptSingleTableAdapter As RetailPlus.RPDataDataSetTableAdapters.PmtRcptSingleTableAdapter
    Friend WithEvents PmtRcptSingleDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents DefVoucherDesignTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents MoreTemplate As LinkLabel
End Class
