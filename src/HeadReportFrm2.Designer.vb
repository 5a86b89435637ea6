<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HeadReportFrm2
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
        Dim LedgerNameLabel As System.Windows.Forms.Label
        Dim COCompanyNameLabel As System.Windows.Forms.Label
        Dim RPTGenTimeLabel As System.Windows.Forms.Label
        Dim ReportFromAndToLabel As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(HeadReportFrm2))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource4 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource5 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.LedgerReportBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RPDataDataSet = New RetailPlus.RPDataDataSet()
        Me.CompanyTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RptGenTimeTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LedgerNamesMasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportFromAndToTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LedgerMasterBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.LedgerMasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.LedgerMasterBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.LedgerMasterDataGridView = New System.Windows.Forms.DataGridView()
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
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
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
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedgerMasterBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.LedgerMasterTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.LedgerMasterTableAdapter()
        Me.TableAdapterManager = New RetailPlus.RPDataDataSetTableAdapters.TableAdapterManager()
        Me.LedgerReportTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.LedgerReportTableAdapter()
        Me.LedgerReportDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedCusTxt01 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedNarrationR = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.loadinglist = New System.Windows.Forms.ListBox()
        Me.Nexting = New System.Windows.Forms.Timer(Me.components)
        Me.totalcount = New System.Windows.Forms.TextBox()
        Me.nextingcount = New System.Windows.Forms.TextBox()
        Me.Debit = New System.Windows.Forms.TextBox()
        Me.Credit = New System.Windows.Forms.TextBox()
        Me.Balance = New System.Windows.Forms.TextBox()
        Me.ComBalTxt = New System.Windows.Forms.TextBox()
        Me.LedgerNamesMasterTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.LedgerNamesMasterTableAdapter()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.HeddNameLabel = New System.Windows.Forms.Label()
        Me.ReportFromAndToTextBox = New System.Windows.Forms.TextBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.LedgerNameTextBox = New System.Windows.Forms.TextBox()
        Me.CompanyTblTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.CompanyTblTableAdapter()
        Me.COCompanyNameComboBox = New System.Windows.Forms.ComboBox()
        Me.RptGenTimeTblTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.RptGenTimeTblTableAdapter()
        Me.RPTGenTimeDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.ReportFromAndToTblTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.ReportFromAndToTblTableAdapter()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.ViewReport = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.VCNo = New System.Windows.Forms.TextBox()
        Me.VcName = New System.Windows.Forms.TextBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.tempcombo = New System.Windows.Forms.ComboBox()
        LedgerNameLabel = New System.Windows.Forms.Label()
        COCompanyNameLabel = New System.Windows.Forms.Label()
        RPTGenTimeLabel = New System.Windows.Forms.Label()
        ReportFromAndToLabel = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        CType(Me.LedgerReportBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RPDataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompanyTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RptGenTimeTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerNamesMasterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportFromAndToTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerMasterBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LedgerMasterBindingNavigator.SuspendLayout()
        CType(Me.LedgerMasterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerMasterDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerMasterBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerReportDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'LedgerNameLabel
        '
        LedgerNameLabel.AutoSize = True
        LedgerNameLabel.Location = New System.Drawing.Point(16, 64)
        LedgerNameLabel.Name = "LedgerNameLabel"
        LedgerNameLabel.Size = New System.Drawing.Size(74, 13)
        LedgerNameLabel.TabIndex = 0
        LedgerNameLabel.Text = "Ledger Name:"
        '
        'COCompanyNameLabel
        '
        COCompanyNameLabel.AutoSize = True
        COCompanyNameLabel.Location = New System.Drawing.Point(19, 106)
        COCompanyNameLabel.Name = "COCompanyNameLabel"
        COCompanyNameLabel.Size = New System.Drawing.Size(100, 13)
        COCompanyNameLabel.TabIndex = 0
        COCompanyNameLabel.Text = "COCompany Name:"
        '
        'RPTGenTimeLabel
        '
        RPTGenTimeLabel.AutoSize = True
        RPTGenTimeLabel.Location = New System.Drawing.Point(19, 25)
        RPTGenTimeLabel.Name = "RPTGenTimeLabel"
        RPTGenTimeLabel.Size = New System.Drawing.Size(78, 13)
        RPTGenTimeLabel.TabIndex = 0
        RPTGenTimeLabel.Text = "RPTGen Time:"
        '
        'ReportFromAndToLabel
        '
        ReportFromAndToLabel.AutoSize = True
        ReportFromAndToLabel.Location = New System.Drawing.Point(996, 306)
        ReportFromAndToLabel.Name = "ReportFromAndToLabel"
        ReportFromAndToLabel.Size = New System.Drawing.Size(106, 13)
        ReportFromAndToLabel.TabIndex = 0
        ReportFromAndToLabel.Text = "Report From And To:"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.ForeColor = System.Drawing.Color.White
        Label2.Location = New System.Drawing.Point(8, 130)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(33, 13)
        Label2.TabIndex = 216
        Label2.Text = "Head"
        '
        'LedgerReportBindingSource
        '
        Me.LedgerReportBindingSource.DataMember = "LedgerReport"
        Me.LedgerReportBindingSource.DataSource = Me.RPDataDataSet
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
        'RptGenTimeTblBindingSource
        '
        Me.RptGenTimeTblBindingSource.DataMember = "RptGenTimeTbl"
        Me.RptGenTimeTblBindingSource.DataSource = Me.RPDataDataSet
        '
        'LedgerNamesMasterBindingSource
        '
        Me.LedgerNamesMasterBindingSource.DataMember = "LedgerNamesMaster"
        Me.LedgerNamesMasterBindingSource.DataSource = Me.RPDataDataSet
        '
        'ReportFromAndToTblBindingSource
        '
        Me.ReportFromAndToTblBindingSource.DataMember = "ReportFromAndToTbl"
        Me.ReportFromAndToTblBindingSource.DataSource = Me.RPDataDataSet
        '
        'LedgerMasterBindingNavigator
        '
        Me.LedgerMasterBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.LedgerMasterBindingNavigator.BindingSource = Me.LedgerMasterBindingSource
        Me.LedgerMasterBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.LedgerMasterBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.LedgerMasterBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.LedgerMasterBindingNavigatorSaveItem})
        Me.LedgerMasterBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.LedgerMasterBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.LedgerMasterBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.LedgerMasterBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.LedgerMasterBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.LedgerMasterBindingNavigator.Name = "LedgerMasterBindingNavigator"
        Me.LedgerMasterBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.LedgerMasterBindingNavigator.Size = New System.Drawing.Size(1241, 25)
        Me.LedgerMasterBindingNavigator.TabIndex = 0
        Me.LedgerMasterBindingNavigator.Text = "BindingNavigator1"
        Me.LedgerMasterBindingNavigator.Visible = False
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
        'LedgerMasterBindingSource
        '
        Me.LedgerMasterBindingSource.DataMember = "LedgerMaster"
        Me.LedgerMasterBindingSource.DataSource = Me.RPDataDataSet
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
        'LedgerMasterBindingNavigatorSaveItem
        '
        Me.LedgerMasterBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.LedgerMasterBindingNavigatorSaveItem.Image = CType(resources.GetObject("LedgerMasterBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.LedgerMasterBindingNavigatorSaveItem.Name = "LedgerMasterBindingNavigatorSaveItem"
        Me.LedgerMasterBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.LedgerMasterBindingNavigatorSaveItem.Text = "Save Data"
        '
        'LedgerMasterDataGridView
        '
        Me.LedgerMasterDataGridView.AutoGenerateColumns = False
        Me.LedgerMasterDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LedgerMasterDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14})
        Me.LedgerMasterDataGridView.DataSource = Me.LedgerMasterBindingSource
        Me.LedgerMasterDataGridView.Location = New System.Drawing.Point(54, 30)
        Me.LedgerMasterDataGridView.Name = "LedgerMasterDataGridView"
        Me.LedgerMasterDataGridView.Size = New System.Drawing.Size(431, 118)
        Me.LedgerMasterDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "LedInvNo"
        Me.DataGridViewTextBoxColumn2.HeaderText = "LedInvNo"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "LedName"
        Me.DataGridViewTextBoxColumn3.HeaderText = "LedName"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "LedDate"
        Me.DataGridViewTextBoxColumn4.HeaderText = "LedDate"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "LedVtype"
        Me.DataGridViewTextBoxColumn5.HeaderText = "LedVtype"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "LedVno"
        Me.DataGridViewTextBoxColumn6.HeaderText = "LedVno"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "LedDebit"
        Me.DataGridViewTextBoxColumn7.HeaderText = "LedDebit"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "LedCredit"
        Me.DataGridViewTextBoxColumn8.HeaderText = "LedCredit"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "LedBalance"
        Me.DataGridViewTextBoxColumn9.HeaderText = "LedBalance"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "LedNarration"
        Me.DataGridViewTextBoxColumn10.HeaderText = "LedNarration"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "LedUser"
        Me.DataGridViewTextBoxColumn11.HeaderText = "LedUser"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "LedInwords"
        Me.DataGridViewTextBoxColumn12.HeaderText = "LedInwords"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "LedSymbol"
        Me.DataGridViewTextBoxColumn13.HeaderText = "LedSymbol"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "LedSno"
        Me.DataGridViewTextBoxColumn14.HeaderText = "LedSno"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'DataGridView1
        '
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29})
        Me.DataGridView1.DataSource = Me.LedgerMasterBindingSource1
        Me.DataGridView1.Location = New System.Drawing.Point(48, 169)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(466, 129)
        Me.DataGridView1.TabIndex = 8
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn15.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "LedInvNo"
        Me.DataGridViewTextBoxColumn16.HeaderText = "LedInvNo"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "LedName"
        Me.DataGridViewTextBoxColumn17.HeaderText = "LedName"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "LedDate"
        Me.DataGridViewTextBoxColumn18.HeaderText = "LedDate"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "LedVtype"
        Me.DataGridViewTextBoxColumn19.HeaderText = "LedVtype"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "LedVno"
        Me.DataGridViewTextBoxColumn20.HeaderText = "LedVno"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "LedDebit"
        Me.DataGridViewTextBoxColumn21.HeaderText = "LedDebit"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "LedCredit"
        Me.DataGridViewTextBoxColumn22.HeaderText = "LedCredit"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "LedBalance"
        Me.DataGridViewTextBoxColumn23.HeaderText = "LedBalance"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "LedNarration"
        Me.DataGridViewTextBoxColumn24.HeaderText = "LedNarration"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "LedUser"
        Me.DataGridViewTextBoxColumn25.HeaderText = "LedUser"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "LedInwords"
        Me.DataGridViewTextBoxColumn26.HeaderText = "LedInwords"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "LedSymbol"
        Me.DataGridViewTextBoxColumn27.HeaderText = "LedSymbol"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "LedSno"
        Me.DataGridViewTextBoxColumn28.HeaderText = "LedSno"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "LedCusTxt01"
        Me.DataGridViewTextBoxColumn29.HeaderText = "LedCusTxt01"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        '
        'LedgerMasterBindingSource1
        '
        Me.LedgerMasterBindingSource1.DataMember = "LedgerMaster"
        Me.LedgerMasterBindingSource1.DataSource = Me.RPDataDataSet
        '
        'LedgerMasterTableAdapter
        '
        Me.LedgerMasterTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.LedgerMasterTableAdapter = Me.LedgerMasterTableAdapter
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
        'LedgerReportTableAdapter
        '
        Me.LedgerReportTableAdapter.ClearBeforeFill = True
        '
        'LedgerReportDataGridView
        '
        Me.LedgerReportDataGridView.AllowUserToAddRows = False
        Me.LedgerReportDataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        Me.LedgerReportDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.LedgerReportDataGridView.AutoGenerateColumns = False
        Me.LedgerReportDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.LedgerReportDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LedgerReportDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        Me.LedgerReportDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LedgerReportDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn31, Me.LedCusTxt01, Me.LedNarrationR, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37})
        Me.LedgerReportDataGridView.DataSource = Me.LedgerReportBindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.LightBlue
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Teal
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.LedgerReportDataGridView.DefaultCellStyle = DataGridViewCellStyle2
        Me.LedgerReportDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LedgerReportDataGridView.Location = New System.Drawing.Point(3, 3)
        Me.LedgerReportDataGridView.Name = "LedgerReportDataGridView"
        Me.LedgerReportDataGridView.ReadOnly = True
        Me.LedgerReportDataGridView.RowHeadersVisible = False
        Me.LedgerReportDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.LedgerReportDataGridView.Size = New System.Drawing.Size(968, 534)
        Me.LedgerReportDataGridView.TabIndex = 9
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "LedDateR"
        Me.DataGridViewTextBoxColumn32.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.ReadOnly = True
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "LedVtypeR"
        Me.DataGridViewTextBoxColumn33.HeaderText = "Voucher"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.ReadOnly = True
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "LedVnoR"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn34.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn34.HeaderText = "VcNo."
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.ReadOnly = True
        Me.DataGridViewTextBoxColumn34.Width = 50
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "LedNameR"
        Me.DataGridViewTextBoxColumn31.HeaderText = "Head1"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.ReadOnly = True
        Me.DataGridViewTextBoxColumn31.Width = 150
        '
        'LedCusTxt01
        '
        Me.LedCusTxt01.DataPropertyName = "LedCusTxt01"
        Me.LedCusTxt01.HeaderText = "Head2"
        Me.LedCusTxt01.Name = "LedCusTxt01"
        Me.LedCusTxt01.ReadOnly = True
        Me.LedCusTxt01.Width = 150
        '
        'LedNarrationR
        '
        Me.LedNarrationR.DataPropertyName = "LedNarrationR"
        Me.LedNarrationR.HeaderText = "Narration"
        Me.LedNarrationR.Name = "LedNarrationR"
        Me.LedNarrationR.ReadOnly = True
        Me.LedNarrationR.Width = 150
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "LedDebitR"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N2"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.DataGridViewTextBoxColumn35.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn35.HeaderText = "Debit"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.ReadOnly = True
        Me.DataGridViewTextBoxColumn35.Width = 80
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "LedCreditR"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "N2"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.DataGridViewTextBoxColumn36.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn36.HeaderText = "Credit"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        Me.DataGridViewTextBoxColumn36.ReadOnly = True
        Me.DataGridViewTextBoxColumn36.Width = 80
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "LedBalanceR"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N2"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.DataGridViewTextBoxColumn37.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn37.HeaderText = "Balance"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        Me.DataGridViewTextBoxColumn37.ReadOnly = True
        '
        'loadinglist
        '
        Me.loadinglist.DataSource = Me.LedgerMasterBindingSource1
        Me.loadinglist.DisplayMember = "ID"
        Me.loadinglist.FormattingEnabled = True
        Me.loadinglist.Location = New System.Drawing.Point(326, 349)
        Me.loadinglist.Name = "loadinglist"
        Me.loadinglist.Size = New System.Drawing.Size(124, 56)
        Me.loadinglist.TabIndex = 11
        '
        'Nexting
        '
        Me.Nexting.Interval = 1
        '
        'totalcount
        '
        Me.totalcount.Location = New System.Drawing.Point(326, 323)
        Me.totalcount.Name = "totalcount"
        Me.totalcount.Size = New System.Drawing.Size(59, 20)
        Me.totalcount.TabIndex = 12
        '
        'nextingcount
        '
        Me.nextingcount.Location = New System.Drawing.Point(391, 323)
        Me.nextingcount.Name = "nextingcount"
        Me.nextingcount.Size = New System.Drawing.Size(59, 20)
        Me.nextingcount.TabIndex = 13
        '
        'Debit
        '
        Me.Debit.Location = New System.Drawing.Point(197, 143)
        Me.Debit.Name = "Debit"
        Me.Debit.Size = New System.Drawing.Size(92, 20)
        Me.Debit.TabIndex = 14
        '
        'Credit
        '
        Me.Credit.Location = New System.Drawing.Point(295, 143)
        Me.Credit.Name = "Credit"
        Me.Credit.Size = New System.Drawing.Size(92, 20)
        Me.Credit.TabIndex = 15
        '
        'Balance
        '
        Me.Balance.Location = New System.Drawing.Point(393, 143)
        Me.Balance.Name = "Balance"
        Me.Balance.Size = New System.Drawing.Size(92, 20)
        Me.Balance.TabIndex = 16
        '
        'ComBalTxt
        '
        Me.ComBalTxt.Location = New System.Drawing.Point(326, 298)
        Me.ComBalTxt.Name = "ComBalTxt"
        Me.ComBalTxt.Size = New System.Drawing.Size(124, 20)
        Me.ComBalTxt.TabIndex = 17
        '
        'LedgerNamesMasterTableAdapter
        '
        Me.LedgerNamesMasterTableAdapter.ClearBeforeFill = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ComBalTxt)
        Me.GroupBox1.Controls.Add(Me.Balance)
        Me.GroupBox1.Controls.Add(Me.Credit)
        Me.GroupBox1.Controls.Add(Me.Debit)
        Me.GroupBox1.Controls.Add(Me.nextingcount)
        Me.GroupBox1.Controls.Add(Me.totalcount)
        Me.GroupBox1.Controls.Add(Me.loadinglist)
        Me.GroupBox1.Controls.Add(Me.DataGridView1)
        Me.GroupBox1.Controls.Add(Me.LedgerMasterDataGridView)
        Me.GroupBox1.Location = New System.Drawing.Point(53, 44)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(87, 13)
        Me.GroupBox1.TabIndex = 19
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "GroupBox1"
        '
        'HeddNameLabel
        '
        Me.HeddNameLabel.AutoSize = True
        Me.HeddNameLabel.Font = New System.Drawing.Font("Arial", 15.75!)
        Me.HeddNameLabel.ForeColor = System.Drawing.Color.White
        Me.HeddNameLabel.Location = New System.Drawing.Point(18, 15)
        Me.HeddNameLabel.Name = "HeddNameLabel"
        Me.HeddNameLabel.Size = New System.Drawing.Size(220, 24)
        Me.HeddNameLabel.TabIndex = 209
        Me.HeddNameLabel.Text = "Accounts Head Report"
        '
        'ReportFromAndToTextBox
        '
        Me.ReportFromAndToTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReportFromAndToTblBindingSource, "ReportFromAndTo", True))
        Me.ReportFromAndToTextBox.Location = New System.Drawing.Point(1108, 303)
        Me.ReportFromAndToTextBox.Name = "ReportFromAndToTextBox"
        Me.ReportFromAndToTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ReportFromAndToTextBox.TabIndex = 1
        '
        'TabControl1
        '
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(982, 569)
        Me.TabControl1.TabIndex = 200
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.LedgerReportDataGridView)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(974, 540)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Account Head Report"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.ReportViewer1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(974, 540)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Report Print/Export"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'ReportViewer1
        '
        Me.ReportViewer1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "DataSet1"
        ReportDataSource1.Value = Me.LedgerReportBindingSource
        ReportDataSource2.Name = "Company"
        ReportDataSource2.Value = Me.CompanyTblBindingSource
        ReportDataSource3.Name = "RptDate"
        ReportDataSource3.Value = Me.RptGenTimeTblBindingSource
        ReportDataSource4.Name = "LedgerMaseter"
        ReportDataSource4.Value = Me.LedgerNamesMasterBindingSource
        ReportDataSource5.Name = "FromTo"
        ReportDataSource5.Value = Me.ReportFromAndToTblBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "RetailPlus.AccountsHeadReport.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(3, 3)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(968, 534)
        Me.ReportViewer1.TabIndex = 0
        Me.ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.PageWidth
        '
        'TextBox1
        '
        Me.TextBox1.Enabled = False
        Me.TextBox1.Location = New System.Drawing.Point(10, 143)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(239, 20)
        Me.TextBox1.TabIndex = 201
        '
        'LedgerNameTextBox
        '
        Me.LedgerNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerNamesMasterBindingSource, "LedgerName", True))
        Me.LedgerNameTextBox.Location = New System.Drawing.Point(19, 80)
        Me.LedgerNameTextBox.Name = "LedgerNameTextBox"
        Me.LedgerNameTextBox.Size = New System.Drawing.Size(182, 20)
        Me.LedgerNameTextBox.TabIndex = 1
        '
        'CompanyTblTableAdapter
        '
        Me.CompanyTblTableAdapter.ClearBeforeFill = True
        '
        'COCompanyNameComboBox
        '
        Me.COCompanyNameComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTblBindingSource, "COCompanyName", True))
        Me.COCompanyNameComboBox.DataSource = Me.CompanyTblBindingSource
        Me.COCompanyNameComboBox.DisplayMember = "COCompanyName"
        Me.COCompanyNameComboBox.FormattingEnabled = True
        Me.COCompanyNameComboBox.Location = New System.Drawing.Point(22, 121)
        Me.COCompanyNameComboBox.Name = "COCompanyNameComboBox"
        Me.COCompanyNameComboBox.Size = New System.Drawing.Size(231, 21)
        Me.COCompanyNameComboBox.TabIndex = 1
        '
        'RptGenTimeTblTableAdapter
        '
        Me.RptGenTimeTblTableAdapter.ClearBeforeFill = True
        '
        'RPTGenTimeDateTimePicker
        '
        Me.RPTGenTimeDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.RptGenTimeTblBindingSource, "RPTGenTime", True))
        Me.RPTGenTimeDateTimePicker.Location = New System.Drawing.Point(22, 41)
        Me.RPTGenTimeDateTimePicker.Name = "RPTGenTimeDateTimePicker"
        Me.RPTGenTimeDateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.RPTGenTimeDateTimePicker.TabIndex = 1
        '
        'ReportFromAndToTblTableAdapter
        '
        Me.ReportFromAndToTblTableAdapter.ClearBeforeFill = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(RPTGenTimeLabel)
        Me.GroupBox2.Controls.Add(Me.RPTGenTimeDateTimePicker)
        Me.GroupBox2.Controls.Add(COCompanyNameLabel)
        Me.GroupBox2.Controls.Add(Me.COCompanyNameComboBox)
        Me.GroupBox2.Controls.Add(LedgerNameLabel)
        Me.GroupBox2.Controls.Add(Me.LedgerNameTextBox)
        Me.GroupBox2.Location = New System.Drawing.Point(21, 80)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(186, 18)
        Me.GroupBox2.TabIndex = 202
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "GenDate"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.BackColor = System.Drawing.Color.Teal
        Me.SplitContainer1.Panel1.Controls.Add(Me.ViewReport)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Panel2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.HeddNameLabel)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Panel1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.CheckBox1)
        Me.SplitContainer1.Panel1.Controls.Add(Label2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.tempcombo)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TextBox1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.TabControl1)
        Me.SplitContainer1.Size = New System.Drawing.Size(1241, 569)
        Me.SplitContainer1.SplitterDistance = 255
        Me.SplitContainer1.TabIndex = 203
        '
        'ViewReport
        '
        Me.ViewReport.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ViewReport.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ViewReport.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ViewReport.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ViewReport.FlatAppearance.BorderSize = 0
        Me.ViewReport.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.ViewReport.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.ViewReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ViewReport.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ViewReport.ForeColor = System.Drawing.Color.White
        Me.ViewReport.Location = New System.Drawing.Point(0, 486)
        Me.ViewReport.Name = "ViewReport"
        Me.ViewReport.Size = New System.Drawing.Size(255, 51)
        Me.ViewReport.TabIndex = 223
        Me.ViewReport.Text = "Print Preview"
        Me.ViewReport.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.GroupBox1)
        Me.Panel2.Controls.Add(Me.GroupBox2)
        Me.Panel2.Location = New System.Drawing.Point(29, 169)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(71, 13)
        Me.Panel2.TabIndex = 222
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.VCNo)
        Me.Panel1.Controls.Add(Me.VcName)
        Me.Panel1.Location = New System.Drawing.Point(35, 239)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(187, 75)
        Me.Panel1.TabIndex = 221
        Me.Panel1.Visible = False
        '
        'VCNo
        '
        Me.VCNo.Location = New System.Drawing.Point(15, 42)
        Me.VCNo.Name = "VCNo"
        Me.VCNo.Size = New System.Drawing.Size(137, 20)
        Me.VCNo.TabIndex = 220
        '
        'VcName
        '
        Me.VcName.Location = New System.Drawing.Point(15, 10)
        Me.VcName.Name = "VcName"
        Me.VcName.Size = New System.Drawing.Size(137, 20)
        Me.VcName.TabIndex = 219
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.Location = New System.Drawing.Point(168, 3)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(81, 17)
        Me.CheckBox1.TabIndex = 217
        Me.CheckBox1.Text = "CheckBox1"
        Me.CheckBox1.UseVisualStyleBackColor = True
        Me.CheckBox1.Visible = False
        '
        'tempcombo
        '
        Me.tempcombo.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.tempcombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.tempcombo.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tempcombo.FormattingEnabled = True
        Me.tempcombo.Location = New System.Drawing.Point(0, 537)
        Me.tempcombo.Name = "tempcombo"
        Me.tempcombo.Size = New System.Drawing.Size(255, 32)
        Me.tempcombo.TabIndex = 213
        '
        'HeadReportFrm2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(1241, 569)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.LedgerMasterBindingNavigator)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "HeadReportFrm2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Report"
        CType(Me.LedgerReportBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RPDataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompanyTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RptGenTimeTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerNamesMasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportFromAndToTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerMasterBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LedgerMasterBindingNavigator.ResumeLayout(False)
        Me.LedgerMasterBindingNavigator.PerformLayout()
        CType(Me.LedgerMasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerMasterDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerMasterBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerReportDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents RPDataDataSet As RetailPlus.RPDataDataSet
    Friend WithEvents LedgerMasterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LedgerMasterTableAdapter As RetailPlus.RPDataDataSetTableAdapters.LedgerMasterTableAdapter
    Friend WithEvents TableAdapterManager As RetailPlus.RPDataDataSetTableAdapters.TableAdapterManager
    Friend WithEvents LedgerMasterBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents LedgerMasterBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents LedgerMasterDataGridView As System.Windows.Forms.DataGridView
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
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents LedgerMasterBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents LedgerReportBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LedgerReportTableAdapter As RetailPlus.RPDataDataSetTableAdapters.LedgerReportTableAdapter
    Friend WithEvents LedgerReportDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents loadinglist As System.Windows.Forms.ListBox
    Friend WithEvents Nexting As System.Windows.Forms.Timer
    Friend WithEvents totalcount As System.Windows.Forms.TextBox
    Friend WithEvents nextingcount As System.Windows.Forms.TextBox
    Friend WithEvents Debit As System.Windows.Forms.TextBox
    Friend WithEvents Credit As System.Windows.Forms.TextBox
    Friend WithEvents Balance As System.Windows.Forms.TextBox
    Friend WithEvents ComBalTxt As System.Windows.Forms.TextBox
    Friend WithEvents LedgerNamesMasterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LedgerNamesMasterTableAdapter As RetailPlus.RPDataDataSetTableAdapters.LedgerNamesMasterTableAdapter
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents HeddNameLabel As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents LedgerNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CompanyTblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CompanyTblTableAdapter As RetailPlus.RPDataDataSetTableAdapters.CompanyTblTableAdapter
    Friend WithEvents COCompanyNameComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents RptGenTimeTblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RptGenTimeTblTableAdapter As RetailPlus.RPDataDataSetTableAdapters.RptGenTimeTblTableAdapter
    Friend WithEvents RPTGenTimeDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents ReportFromAndToTblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ReportFromAndToTblTableAdapter As RetailPlus.RPDataDataSetTableAdapters.ReportFromAndToTblTableAdapter
    Friend WithEvents ReportFromAndToTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents tempcombo As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents VCNo As System.Windows.Forms.TextBox
    Friend WithEvents VcName As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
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
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn34 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LedCusTxt01 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LedNarrationR As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn35 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn36 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn37 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents ViewReport As System.Windows.Forms.Button
End Class
