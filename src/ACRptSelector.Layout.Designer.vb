Partial Class ACRptSelector
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ItemCodeLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ACRptSelector))
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.RPDataDataSet = New RetailPlus.RPDataDataSet()
        Me.TBBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TableAdapterManager = New RetailPlus.RPDataDataSetTableAdapters.TableAdapterManager()
        Me.TBBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.TBBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.L1 = New System.Windows.Forms.ListBox()
        Me.LedgerNamesMasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LedgerNamesMasterTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.LedgerNamesMasterTableAdapter()
        Me.LedgerNamesMasterDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedgerMasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LedgerMasterTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.LedgerMasterTableAdapter()
        Me.LedgerMasterDataGridView = New System.Windows.Forms.DataGridView()
        Me.LedDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ViewReport = New System.Windows.Forms.Button()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.L3 = New System.Windows.Forms.ListBox()
        Me.INT1 = New System.Windows.Forms.TextBox()
        Me.COU1 = New System.Windows.Forms.TextBox()
        Me.NEXT1 = New System.Windows.Forms.Timer(Me.components)
        Me.INT3 = New System.Windows.Forms.TextBox()
        Me.COU3 = New System.Windows.Forms.TextBox()
        Me.NEXT3 = New System.Windows.Forms.Timer(Me.components)
        Me.TotalDebit = New System.Windows.Forms.TextBox()
        Me.TotalCredit = New System.Windows.Forms.TextBox()
        Me.LedgerBalance = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.FirstLetterTxt = New System.Windows.Forms.TextBox()
        Me.grptotal = New System.Windows.Forms.TextBox()
        Me.INT2 = New System.Windows.Forms.TextBox()
        Me.COU2 = New System.Windows.Forms.TextBox()
        Me.L2 = New System.Windows.Forms.ListBox()
        Me.LedgerTypeMasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.TBTableAdapter()
        Me.LedgerTypeMasterTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.LedgerTypeMasterTableAdapter()
        Me.NEXT2 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.TittleHead = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.ItemMasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ItemMasterTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.ItemMasterTableAdapter()
        Me.ItemMasterDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemTaxPer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemCostWTax = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemComTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MainBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MainTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.MainTableAdapter()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.indextext = New System.Windows.Forms.TextBox()
        Me.ItmCount = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.AvlQtyTxt = New System.Windows.Forms.TextBox()
        Me.ItemCodeTextBox = New System.Windows.Forms.TextBox()
        Me.MainDataGridView2 = New System.Windows.Forms.DataGridView()
        Me.MItemCodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MItemNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MQtyOutDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MQtyInDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalInTxt = New System.Windows.Forms.TextBox()
        Me.TotalOutTxt = New System.Windows.Forms.TextBox()
        Me.Sval = New System.Windows.Forms.Timer(Me.components)
        Me.OpStock = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DateTimePicker3 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker4 = New System.Windows.Forms.DateTimePicker()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ClosingStock = New System.Windows.Forms.TextBox()
        Me.ClosingStkTimer = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Total2Cr = New System.Windows.Forms.TextBox()
        Me.Total2Dr = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.netprotxt = New System.Windows.Forms.TextBox()
        Me.ExpenseTxt = New System.Windows.Forms.TextBox()
        Me.GrossProTxt = New System.Windows.Forms.TextBox()
        Me.Total1Cr = New System.Windows.Forms.TextBox()
        Me.total1Dr = New System.Windows.Forms.TextBox()
        ItemCodeLabel = New System.Windows.Forms.Label()
        CType(Me.RPDataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TBBindingNavigator.SuspendLayout()
        CType(Me.LedgerNamesMasterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerNamesMasterDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerMasterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerMasterDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.LedgerTypeMasterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.ItemMasterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemMasterDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.MainDataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.SuspendLayout()
        '
        'ItemCodeLabel
        '
        ItemCodeLabel.AutoSize = True
        ItemCodeLabel.Location = New System.Drawing.Point(298, 18)
        ItemCodeLabel.Name = "ItemCodeLabel"
        ItemCodeLabel.Size = New System.Drawing.Size(58, 13)
        ItemCodeLabel.TabIndex = 323
        ItemCodeLabel.Text = "Item Code:"
        '
        'RPDataDataSet
        '
        Me.RPDataDataSet.DataSetName = "RPDataDataSet"
        Me.RPDataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TBBindingSource
        '
        Me.TBBindingSource.DataMember = "TB"
        Me.TBBindingSource.DataSource = Me.RPDataDataSet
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
        Me.TableAdapterManager.Connection = Nothing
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
        'TBBindingNavigator
        '
        Me.TBBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.TBBindingNavigator.BindingSource = Me.TBBindingSource
        Me.TBBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TBBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.TBBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.TBBindingNavigatorSaveItem})
        Me.TBBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.TBBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TBBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TBBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TBBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TBBindingNavigator.Name = "TBBindingNavigator"
        Me.TBBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TBBindingNavigator.Size = New System.Drawing.Size(1207, 25)
        Me.TBBindingNavigator.TabIndex = 0
        Me.TBBindingNavigator.Text = "BindingNavigator1"
        Me.TBBindingNavigator.Visible = False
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
        'TBBindingNavigatorSaveItem
        '
        Me.TBBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TBBindingNavigatorSaveItem.Image = CType(resources.GetObject("TBBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.TBBindingNavigatorSaveItem.Name = "TBBindingNavigatorSaveItem"
        Me.TBBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.TBBindingNavigatorSaveItem.Text = "Save Data"
        '
        'L1
        '
        Me.L1.FormattingEnabled = True
        Me.L1.Location = New System.Drawing.Point(8, 66)
        Me.L1.Name = "L1"
        Me.L1.Size = New System.Drawing.Size(176, 121)
        Me.L1.TabIndex = 2
        '
        'LedgerNamesMasterBindingSource
        '
        Me.LedgerNamesMasterBindingSource.DataMember = "LedgerNamesMaster"
        Me.LedgerNamesMasterBindingSource.DataSource = Me.RPDataDataSet
        '
        'LedgerNamesMasterTableAdapter
        '
        Me.LedgerNamesMasterTableAdapter.ClearBeforeFill = True
        '
        'LedgerNamesMasterDataGridView
        '
        Me.LedgerNamesMasterDataGridView.AllowUserToAddRows = False
        Me.LedgerNamesMasterDataGridView.AllowUserToDeleteRows = False
        Me.LedgerNamesMasterDataGridView.AutoGenerateColumns = False
        Me.LedgerNamesMasterDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LedgerNamesMasterDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn11})
        Me.LedgerNamesMasterDataGridView.DataSource = Me.LedgerNamesMasterBindingSource
        Me.LedgerNamesMasterDataGridView.Location = New System.Drawing.Point(583, 22)
        Me.LedgerNamesMasterDataGridView.Name = "LedgerNamesMasterDataGridView"
        Me.LedgerNamesMasterDataGridView.ReadOnly = True
        Me.LedgerNamesMasterDataGridView.Size = New System.Drawing.Size(85, 191)
        Me.LedgerNamesMasterDataGridView.TabIndex = 3
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "LedgerName"
        Me.DataGridViewTextBoxColumn5.HeaderText = "LedgerName"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "LedgerACGroup"
        Me.DataGridViewTextBoxColumn11.HeaderText = "LedgerACGroup"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'LedgerMasterBindingSource
        '
        Me.LedgerMasterBindingSource.DataMember = "LedgerMaster"
        Me.LedgerMasterBindingSource.DataSource = Me.RPDataDataSet
        '
        'LedgerMasterTableAdapter
        '
        Me.LedgerMasterTableAdapter.ClearBeforeFill = True
        '
        'LedgerMasterDataGridView
        '
        Me.LedgerMasterDataGridView.AllowUserToAddRows = False
        Me.LedgerMasterDataGridView.AllowUserToDeleteRows = False
        Me.LedgerMasterDataGridView.AutoGenerateColumns = False
        Me.LedgerMasterDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LedgerMasterDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.LedDate, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13})
        Me.LedgerMasterDataGridView.DataSource = Me.LedgerMasterBindingSource
        Me.LedgerMasterDataGridView.Location = New System.Drawing.Point(13, 253)
        Me.LedgerMasterDataGridView.Name = "LedgerMasterDataGridView"
        Me.LedgerMasterDataGridView.ReadOnly = True
        Me.LedgerMasterDataGridView.Size = New System.Drawing.Size(655, 51)
        Me.LedgerMasterDataGridView.TabIndex = 4
        '
        'LedDate
        '
        Me.LedDate.DataPropertyName = "LedDate"
        Me.LedDate.HeaderText = "LedDate"
        Me.LedDate.Name = "LedDate"
        Me.LedDate.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "LedName"
        Me.DataGridViewTextBoxColumn7.HeaderText = "LedName"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 200
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "LedDebit"
        Me.DataGridViewTextBoxColumn12.HeaderText = "LedDebit"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "LedCredit"
        Me.DataGridViewTextBoxColumn13.HeaderText = "LedCredit"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(194, 65)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(20, 13)
        Me.Label2.TabIndex = 200
        Me.Label2.Text = "To"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(19, 65)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(30, 13)
        Me.Label1.TabIndex = 199
        Me.Label1.Text = "From"
        '
        'ViewReport
        '
        Me.ViewReport.BackColor = System.Drawing.Color.Teal
        Me.ViewReport.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ViewReport.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ViewReport.FlatAppearance.BorderSize = 0
        Me.ViewReport.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.ViewReport.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.ViewReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ViewReport.Font = New System.Drawing.Font("Arial", 15.75!)
        Me.ViewReport.ForeColor = System.Drawing.Color.White
        Me.ViewReport.Location = New System.Drawing.Point(66, 124)
        Me.ViewReport.Name = "ViewReport"
        Me.ViewReport.Size = New System.Drawing.Size(239, 38)
        Me.ViewReport.TabIndex = 198
        Me.ViewReport.Text = "Load Report"
        Me.ViewReport.UseVisualStyleBackColor = False
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker2.Location = New System.Drawing.Point(197, 79)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(153, 20)
        Me.DateTimePicker2.TabIndex = 197
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(21, 79)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(154, 20)
        Me.DateTimePicker1.TabIndex = 196
        '
        'L3
        '
        Me.L3.DataSource = Me.LedgerNamesMasterBindingSource
        Me.L3.DisplayMember = "LedgerName"
        Me.L3.FormattingEnabled = True
        Me.L3.Location = New System.Drawing.Point(423, 40)
        Me.L3.Name = "L3"
        Me.L3.Size = New System.Drawing.Size(154, 173)
        Me.L3.TabIndex = 201
        '
        'INT1
        '
        Me.INT1.Location = New System.Drawing.Point(16, 40)
        Me.INT1.Name = "INT1"
        Me.INT1.Size = New System.Drawing.Size(67, 20)
        Me.INT1.TabIndex = 203
        '
        'COU1
        '
        Me.COU1.Location = New System.Drawing.Point(117, 40)
        Me.COU1.Name = "COU1"
        Me.COU1.Size = New System.Drawing.Size(67, 20)
        Me.COU1.TabIndex = 202
        '
        'NEXT1
        '
        Me.NEXT1.Interval = 10
        '
        'INT3
        '
        Me.INT3.Location = New System.Drawing.Point(423, 14)
        Me.INT3.Name = "INT3"
        Me.INT3.Size = New System.Drawing.Size(67, 20)
        Me.INT3.TabIndex = 205
        '
        'COU3
        '
        Me.COU3.Location = New System.Drawing.Point(510, 14)
        Me.COU3.Name = "COU3"
        Me.COU3.Size = New System.Drawing.Size(67, 20)
        Me.COU3.TabIndex = 204
        '
        'NEXT3
        '
        Me.NEXT3.Interval = 10
        '
        'TotalDebit
        '
        Me.TotalDebit.Location = New System.Drawing.Point(362, 317)
        Me.TotalDebit.Name = "TotalDebit"
        Me.TotalDebit.Size = New System.Drawing.Size(90, 20)
        Me.TotalDebit.TabIndex = 206
        '
        'TotalCredit
        '
        Me.TotalCredit.Location = New System.Drawing.Point(467, 317)
        Me.TotalCredit.Name = "TotalCredit"
        Me.TotalCredit.Size = New System.Drawing.Size(90, 20)
        Me.TotalCredit.TabIndex = 207
        '
        'LedgerBalance
        '
        Me.LedgerBalance.Location = New System.Drawing.Point(362, 343)
        Me.LedgerBalance.Name = "LedgerBalance"
        Me.LedgerBalance.Size = New System.Drawing.Size(195, 20)
        Me.LedgerBalance.TabIndex = 208
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.FirstLetterTxt)
        Me.Panel1.Controls.Add(Me.grptotal)
        Me.Panel1.Controls.Add(Me.INT2)
        Me.Panel1.Controls.Add(Me.COU2)
        Me.Panel1.Controls.Add(Me.L2)
        Me.Panel1.Controls.Add(Me.LedgerBalance)
        Me.Panel1.Controls.Add(Me.TotalCredit)
        Me.Panel1.Controls.Add(Me.TotalDebit)
        Me.Panel1.Controls.Add(Me.INT3)
        Me.Panel1.Controls.Add(Me.COU3)
        Me.Panel1.Controls.Add(Me.INT1)
        Me.Panel1.Controls.Add(Me.COU1)
        Me.Panel1.Controls.Add(Me.L3)
        Me.Panel1.Controls.Add(Me.LedgerMasterDataGridView)
        Me.Panel1.Controls.Add(Me.LedgerNamesMasterDataGridView)
        Me.Panel1.Controls.Add(Me.L1)
        Me.Panel1.Location = New System.Drawing.Point(421, 110)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(584, 198)
        Me.Panel1.TabIndex = 209
        '
        'FirstLetterTxt
        '
        Me.FirstLetterTxt.Location = New System.Drawing.Point(269, 180)
        Me.FirstLetterTxt.Name = "FirstLetterTxt"
        Me.FirstLetterTxt.Size = New System.Drawing.Size(75, 20)
        Me.FirstLetterTxt.TabIndex = 213
        '
        'grptotal
        '
        Me.grptotal.Location = New System.Drawing.Point(190, 180)
        Me.grptotal.Name = "grptotal"
        Me.grptotal.Size = New System.Drawing.Size(75, 20)
        Me.grptotal.TabIndex = 212
        '
        'INT2
        '
        Me.INT2.Location = New System.Drawing.Point(190, 14)
        Me.INT2.Name = "INT2"
        Me.INT2.Size = New System.Drawing.Size(67, 20)
        Me.INT2.TabIndex = 211
        '
        'COU2
        '
        Me.COU2.Location = New System.Drawing.Point(277, 14)
        Me.COU2.Name = "COU2"
        Me.COU2.Size = New System.Drawing.Size(67, 20)
        Me.COU2.TabIndex = 210
        '
        'L2
        '
        Me.L2.DataSource = Me.LedgerTypeMasterBindingSource
        Me.L2.DisplayMember = "ACGroup"
        Me.L2.FormattingEnabled = True
        Me.L2.Location = New System.Drawing.Point(190, 40)
        Me.L2.Name = "L2"
        Me.L2.Size = New System.Drawing.Size(154, 134)
        Me.L2.TabIndex = 209
        '
        'LedgerTypeMasterBindingSource
        '
        Me.LedgerTypeMasterBindingSource.DataMember = "LedgerTypeMaster"
        Me.LedgerTypeMasterBindingSource.DataSource = Me.RPDataDataSet
        '
        'TBTableAdapter
        '
        Me.TBTableAdapter.ClearBeforeFill = True
        '
        'LedgerTypeMasterTableAdapter
        '
        Me.LedgerTypeMasterTableAdapter.ClearBeforeFill = True
        '
        'NEXT2
        '
        Me.NEXT2.Interval = 10
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Teal
        Me.Panel2.Controls.Add(Me.Button5)
        Me.Panel2.Controls.Add(Me.TittleHead)
        Me.Panel2.Controls.Add(Me.Button4)
        Me.Panel2.Location = New System.Drawing.Point(-3, -2)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(385, 45)
        Me.Panel2.TabIndex = 210
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Teal
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Image = CType(resources.GetObject("Button5.Image"), System.Drawing.Image)
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.Location = New System.Drawing.Point(4, 4)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(42, 36)
        Me.Button5.TabIndex = 191
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.UseVisualStyleBackColor = False
        '
        'TittleHead
        '
        Me.TittleHead.AutoSize = True
        Me.TittleHead.Font = New System.Drawing.Font("Arial", 15.75!)
        Me.TittleHead.ForeColor = System.Drawing.Color.White
        Me.TittleHead.Location = New System.Drawing.Point(51, 12)
        Me.TittleHead.Name = "TittleHead"
        Me.TittleHead.Size = New System.Drawing.Size(131, 24)
        Me.TittleHead.TabIndex = 46
        Me.TittleHead.Text = "Trail Balance"
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Teal
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(295, 0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(90, 45)
        Me.Button4.TabIndex = 41
        Me.Button4.Text = "X"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape2.BorderColor = System.Drawing.Color.Teal
        Me.RectangleShape2.BorderWidth = 6
        Me.RectangleShape2.Location = New System.Drawing.Point(745, 20)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(35, 18)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(382, 196)
        Me.ShapeContainer1.TabIndex = 211
        Me.ShapeContainer1.TabStop = False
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
        'ItemMasterDataGridView
        '
        Me.ItemMasterDataGridView.AllowUserToAddRows = False
        Me.ItemMasterDataGridView.AllowUserToDeleteRows = False
        Me.ItemMasterDataGridView.AutoGenerateColumns = False
        Me.ItemMasterDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.ItemMasterDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle18.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.Color.Teal
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ItemMasterDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle18
        Me.ItemMasterDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ItemMasterDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn4, Me.ItemTaxPer, Me.ItemCostWTax, Me.ItemComTotal, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9})
        Me.ItemMasterDataGridView.DataSource = Me.ItemMasterBindingSource
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle19.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.Color.Teal
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ItemMasterDataGridView.DefaultCellStyle = DataGridViewCellStyle19
        Me.ItemMasterDataGridView.Location = New System.Drawing.Point(22, 19)
        Me.ItemMasterDataGridView.Name = "ItemMasterDataGridView"
        Me.ItemMasterDataGridView.ReadOnly = True
        Me.ItemMasterDataGridView.RowHeadersVisible = False
        Me.ItemMasterDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ItemMasterDataGridView.Size = New System.Drawing.Size(479, 106)
        Me.ItemMasterDataGridView.TabIndex = 212
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "ItemCode"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Item Code"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 120
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "ItemName"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Item Name"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 220
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ItemCategory"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Category"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "ItemAvailableQty"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle20.Format = "N3"
        DataGridViewCellStyle20.NullValue = "0"
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle20
        Me.DataGridViewTextBoxColumn6.HeaderText = "Qty"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 75
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "ItemCostPrice"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle21.Format = "N2"
        DataGridViewCellStyle21.NullValue = "0"
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle21
        Me.DataGridViewTextBoxColumn4.HeaderText = "CostPrice"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 85
        '
        'ItemTaxPer
        '
        Me.ItemTaxPer.DataPropertyName = "ItemTaxPer"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle22.Format = "N3"
        DataGridViewCellStyle22.NullValue = "0"
        Me.ItemTaxPer.DefaultCellStyle = DataGridViewCellStyle22
        Me.ItemTaxPer.HeaderText = "Tax%"
        Me.ItemTaxPer.Name = "ItemTaxPer"
        Me.ItemTaxPer.ReadOnly = True
        Me.ItemTaxPer.Width = 50
        '
        'ItemCostWTax
        '
        Me.ItemCostWTax.DataPropertyName = "ItemCostWTax"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle23.Format = "N3"
        DataGridViewCellStyle23.NullValue = "0"
        Me.ItemCostWTax.DefaultCellStyle = DataGridViewCellStyle23
        Me.ItemCostWTax.HeaderText = "ItemCostWTax"
        Me.ItemCostWTax.Name = "ItemCostWTax"
        Me.ItemCostWTax.ReadOnly = True
        '
        'ItemComTotal
        '
        Me.ItemComTotal.DataPropertyName = "ItemComTotal"
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle24.Format = "N3"
        DataGridViewCellStyle24.NullValue = "0"
        Me.ItemComTotal.DefaultCellStyle = DataGridViewCellStyle24
        Me.ItemComTotal.HeaderText = "Stock Value"
        Me.ItemComTotal.Name = "ItemComTotal"
        Me.ItemComTotal.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "ItemSalePrice"
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle25.Format = "C2"
        DataGridViewCellStyle25.NullValue = "0"
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle25
        Me.DataGridViewTextBoxColumn8.HeaderText = "SalePrice"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Width = 85
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "ItemWholeSalePrice"
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle26.Format = "N2"
        DataGridViewCellStyle26.NullValue = "0"
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle26
        Me.DataGridViewTextBoxColumn9.HeaderText = "WS Price"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Width = 75
        '
        'MainBindingSource
        '
        Me.MainBindingSource.DataMember = "Main"
        Me.MainBindingSource.DataSource = Me.RPDataDataSet
        '
        'MainTableAdapter
        '
        Me.MainTableAdapter.ClearBeforeFill = True
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.GroupBox2)
        Me.Panel5.Controls.Add(Me.Button1)
        Me.Panel5.Controls.Add(Me.AvlQtyTxt)
        Me.Panel5.Controls.Add(ItemCodeLabel)
        Me.Panel5.Controls.Add(Me.ItemCodeTextBox)
        Me.Panel5.Controls.Add(Me.MainDataGridView2)
        Me.Panel5.Controls.Add(Me.TotalInTxt)
        Me.Panel5.Controls.Add(Me.TotalOutTxt)
        Me.Panel5.Location = New System.Drawing.Point(19, 118)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(498, 215)
        Me.Panel5.TabIndex = 331
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.indextext)
        Me.GroupBox2.Controls.Add(Me.ItmCount)
        Me.GroupBox2.Location = New System.Drawing.Point(160, 188)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(104, 19)
        Me.GroupBox2.TabIndex = 336
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "GroupBox2"
        '
        'indextext
        '
        Me.indextext.Location = New System.Drawing.Point(56, 37)
        Me.indextext.Name = "indextext"
        Me.indextext.Size = New System.Drawing.Size(113, 20)
        Me.indextext.TabIndex = 234
        '
        'ItmCount
        '
        Me.ItmCount.Location = New System.Drawing.Point(57, 64)
        Me.ItmCount.Name = "ItmCount"
        Me.ItmCount.Size = New System.Drawing.Size(113, 20)
        Me.ItmCount.TabIndex = 233
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(350, 176)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(105, 26)
        Me.Button1.TabIndex = 333
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'AvlQtyTxt
        '
        Me.AvlQtyTxt.Location = New System.Drawing.Point(170, 159)
        Me.AvlQtyTxt.Name = "AvlQtyTxt"
        Me.AvlQtyTxt.Size = New System.Drawing.Size(123, 20)
        Me.AvlQtyTxt.TabIndex = 332
        '
        'ItemCodeTextBox
        '
        Me.ItemCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemMasterBindingSource, "ItemCode", True))
        Me.ItemCodeTextBox.Location = New System.Drawing.Point(362, 13)
        Me.ItemCodeTextBox.Name = "ItemCodeTextBox"
        Me.ItemCodeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ItemCodeTextBox.TabIndex = 324
        '
        'MainDataGridView2
        '
        Me.MainDataGridView2.AutoGenerateColumns = False
        Me.MainDataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MainDataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.MItemCodeDataGridViewTextBoxColumn, Me.MItemNameDataGridViewTextBoxColumn, Me.MQtyOutDataGridViewTextBoxColumn, Me.MQtyInDataGridViewTextBoxColumn})
        Me.MainDataGridView2.DataSource = Me.MainBindingSource
        Me.MainDataGridView2.Location = New System.Drawing.Point(6, 34)
        Me.MainDataGridView2.Name = "MainDataGridView2"
        Me.MainDataGridView2.Size = New System.Drawing.Size(458, 80)
        Me.MainDataGridView2.TabIndex = 320
        '
        'MItemCodeDataGridViewTextBoxColumn
        '
        Me.MItemCodeDataGridViewTextBoxColumn.DataPropertyName = "MItemCode"
        Me.MItemCodeDataGridViewTextBoxColumn.HeaderText = "MItemCode"
        Me.MItemCodeDataGridViewTextBoxColumn.Name = "MItemCodeDataGridViewTextBoxColumn"
        '
        'MItemNameDataGridViewTextBoxColumn
        '
        Me.MItemNameDataGridViewTextBoxColumn.DataPropertyName = "MItemName"
        Me.MItemNameDataGridViewTextBoxColumn.HeaderText = "MItemName"
        Me.MItemNameDataGridViewTextBoxColumn.Name = "MItemNameDataGridViewTextBoxColumn"
        '
        'MQtyOutDataGridViewTextBoxColumn
        '
        Me.MQtyOutDataGridViewTextBoxColumn.DataPropertyName = "MQtyOut"
        Me.MQtyOutDataGridViewTextBoxColumn.HeaderText = "MQtyOut"
        Me.MQtyOutDataGridViewTextBoxColumn.Name = "MQtyOutDataGridViewTextBoxColumn"
        '
        'MQtyInDataGridViewTextBoxColumn
        '
        Me.MQtyInDataGridViewTextBoxColumn.DataPropertyName = "MQtyIn"
        Me.MQtyInDataGridViewTextBoxColumn.HeaderText = "MQtyIn"
        Me.MQtyInDataGridViewTextBoxColumn.Name = "MQtyInDataGridViewTextBoxColumn"
        '
        'TotalInTxt
        '
        Me.TotalInTxt.Location = New System.Drawing.Point(362, 120)
        Me.TotalInTxt.Name = "TotalInTxt"
        Me.TotalInTxt.Size = New System.Drawing.Size(102, 20)
        Me.TotalInTxt.TabIndex = 323
        '
        'TotalOutTxt
        '
        Me.TotalOutTxt.Location = New System.Drawing.Point(254, 120)
        Me.TotalOutTxt.Name = "TotalOutTxt"
        Me.TotalOutTxt.Size = New System.Drawing.Size(102, 20)
        Me.TotalOutTxt.TabIndex = 322
        '
        'Sval
        '
        Me.Sval.Interval = 1
        '
        'OpStock
        '
        Me.OpStock.Location = New System.Drawing.Point(55, 71)
        Me.OpStock.Name = "OpStock"
        Me.OpStock.Size = New System.Drawing.Size(222, 20)
        Me.OpStock.TabIndex = 337
        Me.OpStock.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(171, 13)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(30, 13)
        Me.Label3.TabIndex = 341
        Me.Label3.Text = "Date"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(16, 14)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(30, 13)
        Me.Label5.TabIndex = 340
        Me.Label5.Text = "Date"
        '
        'DateTimePicker3
        '
        Me.DateTimePicker3.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker3.Location = New System.Drawing.Point(174, 29)
        Me.DateTimePicker3.Name = "DateTimePicker3"
        Me.DateTimePicker3.Size = New System.Drawing.Size(149, 20)
        Me.DateTimePicker3.TabIndex = 339
        '
        'DateTimePicker4
        '
        Me.DateTimePicker4.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker4.Location = New System.Drawing.Point(19, 29)
        Me.DateTimePicker4.Name = "DateTimePicker4"
        Me.DateTimePicker4.Size = New System.Drawing.Size(149, 20)
        Me.DateTimePicker4.TabIndex = 338
        Me.DateTimePicker4.Value = New Date(1985, 10, 14, 22, 7, 0, 0)
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker3)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker4)
        Me.GroupBox1.Controls.Add(Me.OpStock)
        Me.GroupBox1.Location = New System.Drawing.Point(22, 196)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(337, 114)
        Me.GroupBox1.TabIndex = 342
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "OpeningStock"
        '
        'ClosingStock
        '
        Me.ClosingStock.Location = New System.Drawing.Point(24, 26)
        Me.ClosingStock.Name = "ClosingStock"
        Me.ClosingStock.Size = New System.Drawing.Size(222, 20)
        Me.ClosingStock.TabIndex = 343
        Me.ClosingStock.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ClosingStkTimer
        '
        Me.ClosingStkTimer.Interval = 1
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.ClosingStock)
        Me.GroupBox3.Location = New System.Drawing.Point(22, 318)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(283, 68)
        Me.GroupBox3.TabIndex = 344
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "ClosingStock"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Panel5)
        Me.GroupBox4.Controls.Add(Me.ItemMasterDataGridView)
        Me.GroupBox4.Location = New System.Drawing.Point(989, 50)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(197, 20)
        Me.GroupBox4.TabIndex = 332
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "GroupBox4"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Total2Cr)
        Me.GroupBox5.Controls.Add(Me.Total2Dr)
        Me.GroupBox5.Controls.Add(Me.Button2)
        Me.GroupBox5.Controls.Add(Me.netprotxt)
        Me.GroupBox5.Controls.Add(Me.ExpenseTxt)
        Me.GroupBox5.Controls.Add(Me.GrossProTxt)
        Me.GroupBox5.Controls.Add(Me.Total1Cr)
        Me.GroupBox5.Controls.Add(Me.total1Dr)
        Me.GroupBox5.Location = New System.Drawing.Point(370, 367)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(517, 138)
        Me.GroupBox5.TabIndex = 345
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Temp Gross Profit"
        '
        'Total2Cr
        '
        Me.Total2Cr.Location = New System.Drawing.Point(160, 69)
        Me.Total2Cr.Name = "Total2Cr"
        Me.Total2Cr.Size = New System.Drawing.Size(100, 20)
        Me.Total2Cr.TabIndex = 7
        '
        'Total2Dr
        '
        Me.Total2Dr.Location = New System.Drawing.Point(26, 69)
        Me.Total2Dr.Name = "Total2Dr"
        Me.Total2Dr.Size = New System.Drawing.Size(100, 20)
        Me.Total2Dr.TabIndex = 6
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(447, 58)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(47, 41)
        Me.Button2.TabIndex = 5
        Me.Button2.Text = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'netprotxt
        '
        Me.netprotxt.Location = New System.Drawing.Point(330, 99)
        Me.netprotxt.Name = "netprotxt"
        Me.netprotxt.Size = New System.Drawing.Size(100, 20)
        Me.netprotxt.TabIndex = 4
        '
        'ExpenseTxt
        '
        Me.ExpenseTxt.Location = New System.Drawing.Point(330, 64)
        Me.ExpenseTxt.Name = "ExpenseTxt"
        Me.ExpenseTxt.Size = New System.Drawing.Size(100, 20)
        Me.ExpenseTxt.TabIndex = 3
        '
        'GrossProTxt
        '
        Me.GrossProTxt.Location = New System.Drawing.Point(330, 26)
        Me.GrossProTxt.Name = "GrossProTxt"
        Me.GrossProTxt.Size = New System.Drawing.Size(100, 20)
        Me.GrossProTxt.TabIndex = 2
        '
        'Total1Cr
        '
        Me.Total1Cr.Location = New System.Drawing.Point(160, 38)
        Me.Total1Cr.Name = "Total1Cr"
        Me.Total1Cr.Size = New System.Drawing.Size(100, 20)
        Me.Total1Cr.TabIndex = 1
        '
        'total1Dr
        '
        Me.total1Dr.Location = New System.Drawing.Point(26, 38)
        Me.total1Dr.Name = "total1Dr"
        Me.total1Dr.Size = New System.Drawing.Size(100, 20)
        Me.total1Dr.TabIndex = 0
        '
        'ACRptSelector
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(382, 196)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ViewReport)
        Me.Controls.Add(Me.DateTimePicker2)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.TBBindingNavigator)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "ACRptSelector"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TrailBalance"
        CType(Me.RPDataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TBBindingNavigator.ResumeLayout(False)
        Me.TBBindingNavigator.PerformLayout()
        CType(Me.LedgerNamesMasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerNamesMasterDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerMasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerMasterDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.LedgerTypeMasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.ItemMasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemMasterDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.MainDataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
