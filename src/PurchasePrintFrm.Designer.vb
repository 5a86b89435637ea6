<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PurchasePrintFrm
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
        Dim Label1 As System.Windows.Forms.Label
        Dim DefaultPrinterLabel1 As System.Windows.Forms.Label
        Dim InvTittleLabel As System.Windows.Forms.Label
        Dim DefVoucherDesignLabel As System.Windows.Forms.Label
        Dim Field1Label As System.Windows.Forms.Label
        Dim LastInvNoLabel As System.Windows.Forms.Label
        Dim LastInvVoucherModeLabel As System.Windows.Forms.Label
        Dim IDLabel As System.Windows.Forms.Label
        Dim DefaultPrinterLabel As System.Windows.Forms.Label
        Dim InvoiceTittleLabel As System.Windows.Forms.Label
        Dim LedgerNameLabel As System.Windows.Forms.Label
        Dim LedgerIDLabel As System.Windows.Forms.Label
        Dim LedgerAddressLabel As System.Windows.Forms.Label
        Dim PrefixLabel As System.Windows.Forms.Label
        Dim SuffixLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PurchasePrintFrm))
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource4 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource5 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.MainBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RPDataDataSet = New RetailPlus.RPDataDataSet()
        Me.CompanyTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LedgerNamesMasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MainLastINVBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MainSingleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MainBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.MainBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ViewReport = New System.Windows.Forms.Button()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.LedgerAddressTextBox = New System.Windows.Forms.TextBox()
        Me.LedgerIDTextBox = New System.Windows.Forms.TextBox()
        Me.LedgerNameTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.SuffixTextBox = New System.Windows.Forms.TextBox()
        Me.InvoiceTittleTextBox = New System.Windows.Forms.TextBox()
        Me.PrefixTextBox = New System.Windows.Forms.TextBox()
        Me.DefaultPrinterTextBox = New System.Windows.Forms.TextBox()
        Me.IDTextBox = New System.Windows.Forms.TextBox()
        Me.LastInvVoucherModeTextBox = New System.Windows.Forms.TextBox()
        Me.LastInvNoTextBox = New System.Windows.Forms.TextBox()
        Me.Field1TextBox = New System.Windows.Forms.TextBox()
        Me.DefVoucherDesignTextBox = New System.Windows.Forms.TextBox()
        Me.InvTittleTextBox = New System.Windows.Forms.TextBox()
        Me.InvtitleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InvTxtSearch = New System.Windows.Forms.TextBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.MainDataGridView = New System.Windows.Forms.DataGridView()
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
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.MoreTemplate = New System.Windows.Forms.LinkLabel()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.MainTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.MainTableAdapter()
        Me.TableAdapterManager = New RetailPlus.RPDataDataSetTableAdapters.TableAdapterManager()
        Me.InvtitleTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.InvtitleTableAdapter()
        Me.CategoryMasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CategoryMasterTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.CategoryMasterTableAdapter()
        Me.CompanyTblTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.CompanyTblTableAdapter()
        Me.LedgerNamesMasterTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.LedgerNamesMasterTableAdapter()
        Me.LedgerReportBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LedgerReportTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.LedgerReportTableAdapter()
        Me.PmrRcptMainBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PmrRcptMainTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.PmrRcptMainTableAdapter()
        Me.ItemMasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ItemMasterTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.ItemMasterTableAdapter()
        Me.MainLastINVTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.MainLastINVTableAdapter()
        Me.MainSingleTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.MainSingleTableAdapter()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Button5 = New System.Windows.Forms.Button()
        Label1 = New System.Windows.Forms.Label()
        DefaultPrinterLabel1 = New System.Windows.Forms.Label()
        InvTittleLabel = New System.Windows.Forms.Label()
        DefVoucherDesignLabel = New System.Windows.Forms.Label()
        Field1Label = New System.Windows.Forms.Label()
        LastInvNoLabel = New System.Windows.Forms.Label()
        LastInvVoucherModeLabel = New System.Windows.Forms.Label()
        IDLabel = New System.Windows.Forms.Label()
        DefaultPrinterLabel = New System.Windows.Forms.Label()
        InvoiceTittleLabel = New System.Windows.Forms.Label()
        LedgerNameLabel = New System.Windows.Forms.Label()
        LedgerIDLabel = New System.Windows.Forms.Label()
        LedgerAddressLabel = New System.Windows.Forms.Label()
        PrefixLabel = New System.Windows.Forms.Label()
        SuffixLabel = New System.Windows.Forms.Label()
        CType(Me.MainBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RPDataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompanyTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerNamesMasterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainLastINVBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainSingleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainBindingNavigator.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.InvtitleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CategoryMasterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerReportBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PmrRcptMainBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemMasterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.ForeColor = System.Drawing.Color.White
        Label1.Location = New System.Drawing.Point(9, 15)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(51, 13)
        Label1.TabIndex = 12
        Label1.Text = "Template"
        '
        'DefaultPrinterLabel1
        '
        DefaultPrinterLabel1.AutoSize = True
        DefaultPrinterLabel1.ForeColor = System.Drawing.Color.White
        DefaultPrinterLabel1.Location = New System.Drawing.Point(23, 136)
        DefaultPrinterLabel1.Name = "DefaultPrinterLabel1"
        DefaultPrinterLabel1.Size = New System.Drawing.Size(77, 13)
        DefaultPrinterLabel1.TabIndex = 8
        DefaultPrinterLabel1.Text = "Default Printer:"
        '
        'InvTittleLabel
        '
        InvTittleLabel.AutoSize = True
        InvTittleLabel.Location = New System.Drawing.Point(49, 107)
        InvTittleLabel.Name = "InvTittleLabel"
        InvTittleLabel.Size = New System.Drawing.Size(51, 13)
        InvTittleLabel.TabIndex = 4
        InvTittleLabel.Text = "Inv Tittle:"
        '
        'DefVoucherDesignLabel
        '
        DefVoucherDesignLabel.AutoSize = True
        DefVoucherDesignLabel.Location = New System.Drawing.Point(34, 143)
        DefVoucherDesignLabel.Name = "DefVoucherDesignLabel"
        DefVoucherDesignLabel.Size = New System.Drawing.Size(106, 13)
        DefVoucherDesignLabel.TabIndex = 13
        DefVoucherDesignLabel.Text = "Def Voucher Design:"
        '
        'Field1Label
        '
        Field1Label.AutoSize = True
        Field1Label.Location = New System.Drawing.Point(34, 117)
        Field1Label.Name = "Field1Label"
        Field1Label.Size = New System.Drawing.Size(38, 13)
        Field1Label.TabIndex = 11
        Field1Label.Text = "Field1:"
        '
        'LastInvNoLabel
        '
        LastInvNoLabel.AutoSize = True
        LastInvNoLabel.Location = New System.Drawing.Point(34, 91)
        LastInvNoLabel.Name = "LastInvNoLabel"
        LastInvNoLabel.Size = New System.Drawing.Size(65, 13)
        LastInvNoLabel.TabIndex = 9
        LastInvNoLabel.Text = "Last Inv No:"
        '
        'LastInvVoucherModeLabel
        '
        LastInvVoucherModeLabel.AutoSize = True
        LastInvVoucherModeLabel.Location = New System.Drawing.Point(34, 65)
        LastInvVoucherModeLabel.Name = "LastInvVoucherModeLabel"
        LastInvVoucherModeLabel.Size = New System.Drawing.Size(121, 13)
        LastInvVoucherModeLabel.TabIndex = 7
        LastInvVoucherModeLabel.Text = "Last Inv Voucher Mode:"
        '
        'IDLabel
        '
        IDLabel.AutoSize = True
        IDLabel.Location = New System.Drawing.Point(34, 39)
        IDLabel.Name = "IDLabel"
        IDLabel.Size = New System.Drawing.Size(21, 13)
        IDLabel.TabIndex = 5
        IDLabel.Text = "ID:"
        '
        'DefaultPrinterLabel
        '
        DefaultPrinterLabel.AutoSize = True
        DefaultPrinterLabel.Location = New System.Drawing.Point(78, 169)
        DefaultPrinterLabel.Name = "DefaultPrinterLabel"
        DefaultPrinterLabel.Size = New System.Drawing.Size(77, 13)
        DefaultPrinterLabel.TabIndex = 14
        DefaultPrinterLabel.Text = "Default Printer:"
        '
        'InvoiceTittleLabel
        '
        InvoiceTittleLabel.AutoSize = True
        InvoiceTittleLabel.Location = New System.Drawing.Point(84, 195)
        InvoiceTittleLabel.Name = "InvoiceTittleLabel"
        InvoiceTittleLabel.Size = New System.Drawing.Size(71, 13)
        InvoiceTittleLabel.TabIndex = 16
        InvoiceTittleLabel.Text = "Invoice Tittle:"
        '
        'LedgerNameLabel
        '
        LedgerNameLabel.AutoSize = True
        LedgerNameLabel.Location = New System.Drawing.Point(38, 44)
        LedgerNameLabel.Name = "LedgerNameLabel"
        LedgerNameLabel.Size = New System.Drawing.Size(74, 13)
        LedgerNameLabel.TabIndex = 0
        LedgerNameLabel.Text = "Ledger Name:"
        '
        'LedgerIDLabel
        '
        LedgerIDLabel.AutoSize = True
        LedgerIDLabel.Location = New System.Drawing.Point(55, 71)
        LedgerIDLabel.Name = "LedgerIDLabel"
        LedgerIDLabel.Size = New System.Drawing.Size(57, 13)
        LedgerIDLabel.TabIndex = 2
        LedgerIDLabel.Text = "Ledger ID:"
        '
        'LedgerAddressLabel
        '
        LedgerAddressLabel.AutoSize = True
        LedgerAddressLabel.Location = New System.Drawing.Point(28, 100)
        LedgerAddressLabel.Name = "LedgerAddressLabel"
        LedgerAddressLabel.Size = New System.Drawing.Size(84, 13)
        LedgerAddressLabel.TabIndex = 4
        LedgerAddressLabel.Text = "Ledger Address:"
        '
        'PrefixLabel
        '
        PrefixLabel.AutoSize = True
        PrefixLabel.Location = New System.Drawing.Point(119, 221)
        PrefixLabel.Name = "PrefixLabel"
        PrefixLabel.Size = New System.Drawing.Size(36, 13)
        PrefixLabel.TabIndex = 205
        PrefixLabel.Text = "Prefix:"
        '
        'SuffixLabel
        '
        SuffixLabel.AutoSize = True
        SuffixLabel.Location = New System.Drawing.Point(119, 247)
        SuffixLabel.Name = "SuffixLabel"
        SuffixLabel.Size = New System.Drawing.Size(36, 13)
        SuffixLabel.TabIndex = 206
        SuffixLabel.Text = "Suffix:"
        '
        'MainBindingSource
        '
        Me.MainBindingSource.DataMember = "Main"
        Me.MainBindingSource.DataSource = Me.RPDataDataSet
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
        'LedgerNamesMasterBindingSource
        '
        Me.LedgerNamesMasterBindingSource.DataMember = "LedgerNamesMaster"
        Me.LedgerNamesMasterBindingSource.DataSource = Me.RPDataDataSet
        '
        'MainLastINVBindingSource
        '
        Me.MainLastINVBindingSource.DataMember = "MainLastINV"
        Me.MainLastINVBindingSource.DataSource = Me.RPDataDataSet
        '
        'MainSingleBindingSource
        '
        Me.MainSingleBindingSource.DataMember = "MainSingle"
        Me.MainSingleBindingSource.DataSource = Me.RPDataDataSet
        '
        'MainBindingNavigator
        '
        Me.MainBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.MainBindingNavigator.BindingSource = Me.MainBindingSource
        Me.MainBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.MainBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.MainBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.MainBindingNavigatorSaveItem})
        Me.MainBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.MainBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.MainBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.MainBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.MainBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.MainBindingNavigator.Name = "MainBindingNavigator"
        Me.MainBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.MainBindingNavigator.Size = New System.Drawing.Size(699, 25)
        Me.MainBindingNavigator.TabIndex = 1
        Me.MainBindingNavigator.Text = "BindingNavigator1"
        Me.MainBindingNavigator.Visible = False
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'MainBindingNavigatorSaveItem
        '
        Me.MainBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MainBindingNavigatorSaveItem.Image = CType(resources.GetObject("MainBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.MainBindingNavigatorSaveItem.Name = "MainBindingNavigatorSaveItem"
        Me.MainBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.MainBindingNavigatorSaveItem.Text = "Save Data"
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
        Me.Button1.Location = New System.Drawing.Point(12, 493)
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
        Me.Button2.Location = New System.Drawing.Point(12, 450)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(249, 37)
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
        Me.ViewReport.Location = New System.Drawing.Point(12, 352)
        Me.ViewReport.Name = "ViewReport"
        Me.ViewReport.Size = New System.Drawing.Size(249, 90)
        Me.ViewReport.TabIndex = 201
        Me.ViewReport.Text = "Print"
        Me.ViewReport.UseVisualStyleBackColor = False
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(12, 30)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(205, 28)
        Me.ComboBox2.TabIndex = 11
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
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
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button5)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button3)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label2)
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
        Me.SplitContainer1.SplitterDistance = 274
        Me.SplitContainer1.TabIndex = 10
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Teal
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(219, 30)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(44, 28)
        Me.Button3.TabIndex = 206
        Me.Button3.Text = ">>"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(248, 338)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(13, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "0"
        Me.Label2.Visible = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(InvTittleLabel)
        Me.Panel1.Controls.Add(Me.InvTittleTextBox)
        Me.Panel1.Controls.Add(Me.InvTxtSearch)
        Me.Panel1.Controls.Add(DefaultPrinterLabel1)
        Me.Panel1.Controls.Add(Me.ComboBox1)
        Me.Panel1.Controls.Add(Me.MainDataGridView)
        Me.Panel1.Location = New System.Drawing.Point(117, 178)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(54, 10)
        Me.Panel1.TabIndex = 8
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(LedgerAddressLabel)
        Me.GroupBox2.Controls.Add(Me.LedgerAddressTextBox)
        Me.GroupBox2.Controls.Add(LedgerIDLabel)
        Me.GroupBox2.Controls.Add(Me.LedgerIDTextBox)
        Me.GroupBox2.Controls.Add(LedgerNameLabel)
        Me.GroupBox2.Controls.Add(Me.LedgerNameTextBox)
        Me.GroupBox2.Location = New System.Drawing.Point(11, 190)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(234, 134)
        Me.GroupBox2.TabIndex = 19
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "GroupBox2"
        '
        'LedgerAddressTextBox
        '
        Me.LedgerAddressTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerNamesMasterBindingSource, "LedgerAddress", True))
        Me.LedgerAddressTextBox.Location = New System.Drawing.Point(118, 97)
        Me.LedgerAddressTextBox.Name = "LedgerAddressTextBox"
        Me.LedgerAddressTextBox.Size = New System.Drawing.Size(100, 20)
        Me.LedgerAddressTextBox.TabIndex = 5
        '
        'LedgerIDTextBox
        '
        Me.LedgerIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerNamesMasterBindingSource, "LedgerID", True))
        Me.LedgerIDTextBox.Location = New System.Drawing.Point(118, 68)
        Me.LedgerIDTextBox.Name = "LedgerIDTextBox"
        Me.LedgerIDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.LedgerIDTextBox.TabIndex = 3
        '
        'LedgerNameTextBox
        '
        Me.LedgerNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerNamesMasterBindingSource, "LedgerName", True))
        Me.LedgerNameTextBox.Location = New System.Drawing.Point(118, 41)
        Me.LedgerNameTextBox.Name = "LedgerNameTextBox"
        Me.LedgerNameTextBox.Size = New System.Drawing.Size(100, 20)
        Me.LedgerNameTextBox.TabIndex = 1
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(SuffixLabel)
        Me.GroupBox1.Controls.Add(InvoiceTittleLabel)
        Me.GroupBox1.Controls.Add(Me.SuffixTextBox)
        Me.GroupBox1.Controls.Add(Me.InvoiceTittleTextBox)
        Me.GroupBox1.Controls.Add(PrefixLabel)
        Me.GroupBox1.Controls.Add(DefaultPrinterLabel)
        Me.GroupBox1.Controls.Add(Me.PrefixTextBox)
        Me.GroupBox1.Controls.Add(Me.DefaultPrinterTextBox)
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
        Me.GroupBox1.Location = New System.Drawing.Point(391, 190)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(87, 21)
        Me.GroupBox1.TabIndex = 18
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "GroupBox1"
        '
        'SuffixTextBox
        '
        Me.SuffixTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "Suffix", True))
        Me.SuffixTextBox.Location = New System.Drawing.Point(161, 244)
        Me.SuffixTextBox.Name = "SuffixTextBox"
        Me.SuffixTextBox.Size = New System.Drawing.Size(100, 20)
        Me.SuffixTextBox.TabIndex = 207
        '
        'InvoiceTittleTextBox
        '
        Me.InvoiceTittleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "InvoiceTittle", True))
        Me.InvoiceTittleTextBox.Location = New System.Drawing.Point(161, 192)
        Me.InvoiceTittleTextBox.Name = "InvoiceTittleTextBox"
        Me.InvoiceTittleTextBox.Size = New System.Drawing.Size(100, 20)
        Me.InvoiceTittleTextBox.TabIndex = 17
        '
        'PrefixTextBox
        '
        Me.PrefixTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "Prefix", True))
        Me.PrefixTextBox.Location = New System.Drawing.Point(161, 218)
        Me.PrefixTextBox.Name = "PrefixTextBox"
        Me.PrefixTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PrefixTextBox.TabIndex = 206
        '
        'DefaultPrinterTextBox
        '
        Me.DefaultPrinterTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "DefaultPrinter", True))
        Me.DefaultPrinterTextBox.Location = New System.Drawing.Point(161, 166)
        Me.DefaultPrinterTextBox.Name = "DefaultPrinterTextBox"
        Me.DefaultPrinterTextBox.Size = New System.Drawing.Size(100, 20)
        Me.DefaultPrinterTextBox.TabIndex = 15
        '
        'IDTextBox
        '
        Me.IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "ID", True))
        Me.IDTextBox.Location = New System.Drawing.Point(161, 36)
        Me.IDTextBox.Name = "IDTextBox"
        Me.IDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.IDTextBox.TabIndex = 6
        '
        'LastInvVoucherModeTextBox
        '
        Me.LastInvVoucherModeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "LastInvVoucherMode", True))
        Me.LastInvVoucherModeTextBox.Location = New System.Drawing.Point(161, 62)
        Me.LastInvVoucherModeTextBox.Name = "LastInvVoucherModeTextBox"
        Me.LastInvVoucherModeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.LastInvVoucherModeTextBox.TabIndex = 8
        '
        'LastInvNoTextBox
        '
        Me.LastInvNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "LastInvNo", True))
        Me.LastInvNoTextBox.Location = New System.Drawing.Point(161, 88)
        Me.LastInvNoTextBox.Name = "LastInvNoTextBox"
        Me.LastInvNoTextBox.Size = New System.Drawing.Size(100, 20)
        Me.LastInvNoTextBox.TabIndex = 10
        '
        'Field1TextBox
        '
        Me.Field1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "Field1", True))
        Me.Field1TextBox.Location = New System.Drawing.Point(161, 114)
        Me.Field1TextBox.Name = "Field1TextBox"
        Me.Field1TextBox.Size = New System.Drawing.Size(100, 20)
        Me.Field1TextBox.TabIndex = 12
        '
        'DefVoucherDesignTextBox
        '
        Me.DefVoucherDesignTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "DefVoucherDesign", True))
        Me.DefVoucherDesignTextBox.Location = New System.Drawing.Point(161, 140)
        Me.DefVoucherDesignTextBox.Name = "DefVoucherDesignTextBox"
        Me.DefVoucherDesignTextBox.Size = New System.Drawing.Size(100, 20)
        Me.DefVoucherDesignTextBox.TabIndex = 14
        '
        'InvTittleTextBox
        '
        Me.InvTittleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvtitleBindingSource, "InvTittle", True))
        Me.InvTittleTextBox.Location = New System.Drawing.Point(106, 104)
        Me.InvTittleTextBox.Name = "InvTittleTextBox"
        Me.InvTittleTextBox.Size = New System.Drawing.Size(100, 20)
        Me.InvTittleTextBox.TabIndex = 5
        '
        'InvtitleBindingSource
        '
        Me.InvtitleBindingSource.DataMember = "Invtitle"
        Me.InvtitleBindingSource.DataSource = Me.RPDataDataSet
        '
        'InvTxtSearch
        '
        Me.InvTxtSearch.Location = New System.Drawing.Point(318, 104)
        Me.InvTxtSearch.Name = "InvTxtSearch"
        Me.InvTxtSearch.Size = New System.Drawing.Size(172, 20)
        Me.InvTxtSearch.TabIndex = 4
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(26, 152)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(299, 21)
        Me.ComboBox1.TabIndex = 11
        '
        'MainDataGridView
        '
        Me.MainDataGridView.AutoGenerateColumns = False
        Me.MainDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MainDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27})
        Me.MainDataGridView.DataSource = Me.MainBindingSource
        Me.MainDataGridView.Location = New System.Drawing.Point(29, 19)
        Me.MainDataGridView.Name = "MainDataGridView"
        Me.MainDataGridView.Size = New System.Drawing.Size(449, 79)
        Me.MainDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "MDate"
        Me.DataGridViewTextBoxColumn2.HeaderText = "MDate"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "MTime"
        Me.DataGridViewTextBoxColumn3.HeaderText = "MTime"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "MMode"
        Me.DataGridViewTextBoxColumn4.HeaderText = "MMode"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "MParty"
        Me.DataGridViewTextBoxColumn5.HeaderText = "MParty"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "MItemCode"
        Me.DataGridViewTextBoxColumn6.HeaderText = "MItemCode"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "MItemName"
        Me.DataGridViewTextBoxColumn7.HeaderText = "MItemName"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "MQty"
        Me.DataGridViewTextBoxColumn8.HeaderText = "MQty"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "MUnit"
        Me.DataGridViewTextBoxColumn9.HeaderText = "MUnit"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "MPrate"
        Me.DataGridViewTextBoxColumn10.HeaderText = "MPrate"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "MSrate"
        Me.DataGridViewTextBoxColumn11.HeaderText = "MSrate"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "MWhRate"
        Me.DataGridViewTextBoxColumn12.HeaderText = "MWhRate"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "MAmt"
        Me.DataGridViewTextBoxColumn13.HeaderText = "MAmt"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "MTax"
        Me.DataGridViewTextBoxColumn14.HeaderText = "MTax"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "MDiscount"
        Me.DataGridViewTextBoxColumn15.HeaderText = "MDiscount"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "MTotalAmt"
        Me.DataGridViewTextBoxColumn16.HeaderText = "MTotalAmt"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "MCostWTax"
        Me.DataGridViewTextBoxColumn17.HeaderText = "MCostWTax"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "MRTWTax"
        Me.DataGridViewTextBoxColumn18.HeaderText = "MRTWTax"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "MWHWTax"
        Me.DataGridViewTextBoxColumn19.HeaderText = "MWHWTax"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "MProfit"
        Me.DataGridViewTextBoxColumn20.HeaderText = "MProfit"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "MBillDiscount"
        Me.DataGridViewTextBoxColumn21.HeaderText = "MBillDiscount"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "MNarration"
        Me.DataGridViewTextBoxColumn22.HeaderText = "MNarration"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "MRefrence"
        Me.DataGridViewTextBoxColumn23.HeaderText = "MRefrence"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "MUser"
        Me.DataGridViewTextBoxColumn24.HeaderText = "MUser"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "MVoucherMode"
        Me.DataGridViewTextBoxColumn25.HeaderText = "MVoucherMode"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "MPurInv"
        Me.DataGridViewTextBoxColumn26.HeaderText = "MPurInv"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "MSalInv"
        Me.DataGridViewTextBoxColumn27.HeaderText = "MSalInv"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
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
        Me.Button4.TabIndex = 205
        Me.Button4.Text = "X"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.Location = New System.Drawing.Point(193, 7)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(81, 17)
        Me.CheckBox1.TabIndex = 204
        Me.CheckBox1.Text = "CheckBox1"
        Me.CheckBox1.UseVisualStyleBackColor = True
        Me.CheckBox1.Visible = False
        '
        'MoreTemplate
        '
        Me.MoreTemplate.AutoSize = True
        Me.MoreTemplate.LinkColor = System.Drawing.Color.Yellow
        Me.MoreTemplate.Location = New System.Drawing.Point(128, 15)
        Me.MoreTemplate.Name = "MoreTemplate"
        Me.MoreTemplate.Size = New System.Drawing.Size(134, 13)
        Me.MoreTemplate.TabIndex = 5
        Me.MoreTemplate.TabStop = True
        Me.MoreTemplate.Text = "Download More Templates"
        '
        'ReportViewer1
        '
        Me.ReportViewer1.BorderStyle = System.Windows.Forms.BorderStyle.None
        ReportDataSource1.Name = "MainSet"
        ReportDataSource1.Value = Me.MainBindingSource
        ReportDataSource2.Name = "Company"
        ReportDataSource2.Value = Me.CompanyTblBindingSource
        ReportDataSource3.Name = "Party"
        ReportDataSource3.Value = Me.LedgerNamesMasterBindingSource
        ReportDataSource4.Name = "InvoiceTittle"
        ReportDataSource4.Value = Me.MainLastINVBindingSource
        ReportDataSource5.Name = "MainSingle"
        ReportDataSource5.Value = Me.MainSingleBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "RetailPlus.BL-A4A.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.PageCountMode = Microsoft.Reporting.WinForms.PageCountMode.Actual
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
        Me.ReportViewer1.Size = New System.Drawing.Size(953, 586)
        Me.ReportViewer1.TabIndex = 4
        Me.ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.Percent
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'MainTableAdapter
        '
        Me.MainTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.MainTableAdapter = Me.MainTableAdapter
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
        'InvtitleTableAdapter
        '
        Me.InvtitleTableAdapter.ClearBeforeFill = True
        '
        'CategoryMasterBindingSource
        '
        Me.CategoryMasterBindingSource.DataMember = "CategoryMaster"
        Me.CategoryMasterBindingSource.DataSource = Me.RPDataDataSet
        '
        'CategoryMasterTableAdapter
        '
        Me.CategoryMasterTableAdapter.ClearBeforeFill = True
        '
        'CompanyTblTableAdapter
        '
        Me.CompanyTblTableAdapter.ClearBeforeFill = True
        '
        'LedgerNamesMasterTableAdapter
        '
        Me.LedgerNamesMasterTableAdapter.ClearBeforeFill = True
        '
        'LedgerReportBindingSource
        '
        Me.LedgerReportBindingSource.DataMember = "LedgerReport"
        Me.LedgerReportBindingSource.DataSource = Me.RPDataDataSet
        '
        'LedgerReportTableAdapter
        '
        Me.LedgerReportTableAdapter.ClearBeforeFill = True
        '
        'PmrRcptMainBindingSource
        '
        Me.PmrRcptMainBindingSource.DataMember = "PmrRcptMain"
        Me.PmrRcptMainBindingSource.DataSource = Me.RPDataDataSet
        '
        'PmrRcptMainTableAdapter
        '
        Me.PmrRcptMainTableAdapter.ClearBeforeFill = True
        '
        'ItemMasterBindingSource
        '
        Me.ItemMasterBindingSource.DataMember = "ItemMaster"
        Me.ItemMasterBindingSource.DataSource = Me.RPDataDataSet
        '
        'ItemMasterTableAdapter
        '
        Me.ItemMasterTableAdapter.ClearBeforeFill = True
        '
        'MainLastINVTableAdapter
        '
        Me.MainLastINVTableAdapter.ClearBeforeFill = True
        '
        'MainSingleTableAdapter
        '
        Me.MainSingleTableAdapter.ClearBeforeFill = True
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 200
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Teal
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(12, 64)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(205, 24)
        Me.Button5.TabIndex = 207
        Me.Button5.Text = "Save This Template As Default"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button5.UseVisualStyleBackColor = False
        '
        'PurchasePrintFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.LightGray
        Me.ClientSize = New System.Drawing.Size(1234, 586)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.MainBindingNavigator)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "PurchasePrintFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Print Preview"
        CType(Me.MainBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RPDataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompanyTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerNamesMasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainLastINVBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainSingleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainBindingNavigator.ResumeLayout(False)
        Me.MainBindingNavigator.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.InvtitleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CategoryMasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerReportBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PmrRcptMainBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemMasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RPDataDataSet As RetailPlus.RPDataDataSet
    Friend WithEvents MainBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MainTableAdapter As RetailPlus.RPDataDataSetTableAdapters.MainTableAdapter
    Friend WithEvents TableAdapterManager As RetailPlus.RPDataDataSetTableAdapters.TableAdapterManager
    Friend WithEvents MainBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MainBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents InvtitleBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InvtitleTableAdapter As RetailPlus.RPDataDataSetTableAdapters.InvtitleTableAdapter
    Friend WithEvents CategoryMasterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CategoryMasterTableAdapter As RetailPlus.RPDataDataSetTableAdapters.CategoryMasterTableAdapter
    Friend WithEvents CompanyTblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CompanyTblTableAdapter As RetailPlus.RPDataDataSetTableAdapters.CompanyTblTableAdapter
    Friend WithEvents LedgerNamesMasterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LedgerNamesMasterTableAdapter As RetailPlus.RPDataDataSetTableAdapters.LedgerNamesMasterTableAdapter
    Friend WithEvents LedgerReportBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LedgerReportTableAdapter As RetailPlus.RPDataDataSetTableAdapters.LedgerReportTableAdapter
    Friend WithEvents PmrRcptMainBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PmrRcptMainTableAdapter As RetailPlus.RPDataDataSetTableAdapters.PmrRcptMainTableAdapter
    Friend WithEvents ItemMasterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ItemMasterTableAdapter As RetailPlus.RPDataDataSetTableAdapters.ItemMasterTableAdapter
    Friend WithEvents MainLastINVBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MainLastINVTableAdapter As RetailPlus.RPDataDataSetTableAdapters.MainLastINVTableAdapter
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents ViewReport As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents MainSingleBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MainSingleTableAdapter As RetailPlus.RPDataDataSetTableAdapters.MainSingleTableAdapter
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents LedgerAddressTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LedgerIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LedgerNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents InvoiceTittleTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DefaultPrinterTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LastInvVoucherModeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LastInvNoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Field1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents DefVoucherDesignTextBox As System.Windows.Forms.TextBox
    Friend WithEvents InvTittleTextBox As System.Windows.Forms.TextBox
    Friend WithEvents InvTxtSearch As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents MainDataGridView As System.Windows.Forms.DataGridView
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
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MoreTemplate As System.Windows.Forms.LinkLabel
    Friend WithEvents PrefixTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SuffixTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
End Class
