Partial Class PaymentFrm2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PaymentFrm2))
        Dim LedDateLabel As System.Windows.Forms.Label
        Dim PRDateLabel As System.Windows.Forms.Label
        Dim IDLabel As System.Windows.Forms.Label
        Dim LastInvVoucherModeLabel As System.Windows.Forms.Label
        Dim LastInvNoLabel As System.Windows.Forms.Label
        Dim InvTittleLabel As System.Windows.Forms.Label
        Dim PRVcNoLabel As System.Windows.Forms.Label
        Dim SetVcLabel As System.Windows.Forms.Label
        Dim SetVcNoLabel As System.Windows.Forms.Label
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.RPDataDataSet = New RetailPlus.RPDataDataSet()
        Me.LedgerMasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LedgerMasterTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.LedgerMasterTableAdapter()
        Me.TableAdapterManager = New RetailPlus.RPDataDataSetTableAdapters.TableAdapterManager()
        Me.LedgerMasterBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.LedgerMasterBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CalcBtn = New System.Windows.Forms.Button()
        Me.VCNoTxt = New System.Windows.Forms.TextBox()
        Me.PostingDate = New System.Windows.Forms.DateTimePicker()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.VCDate = New System.Windows.Forms.DateTimePicker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.HedderLabel = New System.Windows.Forms.Label()
        Me.MainLastINVBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MainLastINVTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.MainLastINVTableAdapter()
        Me.InvtitleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InvtitleTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.InvtitleTableAdapter()
        Me.MainSingleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MainSingleTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.MainSingleTableAdapter()
        Me.PmtRcptSingleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PmtRcptSingleTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.PmtRcptSingleTableAdapter()
        Me.PmrRcptMainBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PmrRcptMainTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.PmrRcptMainTableAdapter()
        Me.LedgerNamesMasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LedgerNamesMasterTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.LedgerNamesMasterTableAdapter()
        Me.LedgerNamesMasterBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.LedgerCombo = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.AddBtn = New System.Windows.Forms.Button()
        Me.AmountTxt = New System.Windows.Forms.TextBox()
        Me.DescriptionTxt = New System.Windows.Forms.TextBox()
        Me.PayFromCombo = New System.Windows.Forms.ComboBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.PmrRcptMainDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FormStrip = New System.Windows.Forms.Panel()
        Me.BllSettleBtn = New System.Windows.Forms.Button()
        Me.AttachDocBtn = New System.Windows.Forms.Button()
        Me.NewHeadBtn = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.RefreshBtn = New System.Windows.Forms.Button()
        Me.SaveBtn2 = New System.Windows.Forms.Button()
        Me.MenueBtn = New System.Windows.Forms.Button()
        Me.BillAmountNet = New System.Windows.Forms.Label()
        Me.MainSingleDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn59 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn60 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn63 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.intexlxt = New System.Windows.Forms.TextBox()
        Me.COUNT = New System.Windows.Forms.TextBox()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.InWords = New System.Windows.Forms.TextBox()
        Me.InWordsMinor = New System.Windows.Forms.TextBox()
        Me.InWordsMajorTxt = New System.Windows.Forms.TextBox()
        Me.MinorTxt = New System.Windows.Forms.TextBox()
        Me.finddot = New System.Windows.Forms.TextBox()
        Me.RightTextBox = New System.Windows.Forms.TextBox()
        Me.LenTextBox = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.MajorTxt = New System.Windows.Forms.TextBox()
        Me.LoadLetterTxt = New System.Windows.Forms.TextBox()
        Me.FullAmtTxt = New System.Windows.Forms.TextBox()
        Me.LedgerMasterDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedDateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.PmtRcptSingleDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn51 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PRDateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.IDTextBox = New System.Windows.Forms.TextBox()
        Me.LastInvVoucherModeTextBox = New System.Windows.Forms.TextBox()
        Me.LastInvNoTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.InvTittleTextBox = New System.Windows.Forms.TextBox()
        Me.inwordsseperatetimer = New System.Windows.Forms.Timer(Me.components)
        Me.ViewPerTimer = New System.Windows.Forms.Timer(Me.components)
        Me.SaveTimer = New System.Windows.Forms.Timer(Me.components)
        Me.PRVcNoTextBox = New System.Windows.Forms.TextBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.ViewPermissionclose = New System.Windows.Forms.TextBox()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.BVSettlementBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BVSettlementTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.BVSettlementTableAdapter()
        Me.SetVcTextBox = New System.Windows.Forms.TextBox()
        Me.SetVcNoTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.ClickSaveTimer = New System.Windows.Forms.Timer(Me.components)
        LedDateLabel = New System.Windows.Forms.Label()
        PRDateLabel = New System.Windows.Forms.Label()
        IDLabel = New System.Windows.Forms.Label()
        LastInvVoucherModeLabel = New System.Windows.Forms.Label()
        LastInvNoLabel = New System.Windows.Forms.Label()
        InvTittleLabel = New System.Windows.Forms.Label()
        PRVcNoLabel = New System.Windows.Forms.Label()
        SetVcLabel = New System.Windows.Forms.Label()
        SetVcNoLabel = New System.Windows.Forms.Label()
        CType(Me.RPDataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerMasterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerMasterBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LedgerMasterBindingNavigator.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.MainLastINVBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvtitleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainSingleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PmtRcptSingleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PmrRcptMainBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerNamesMasterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerNamesMasterBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PmrRcptMainDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FormStrip.SuspendLayout()
        CType(Me.MainSingleDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.LedgerMasterDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PmtRcptSingleDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.BVSettlementBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        Me.SuspendLayout()
        '
        'LedDateLabel
        '
        LedDateLabel.AutoSize = True
        LedDateLabel.Location = New System.Drawing.Point(36, 17)
        LedDateLabel.Name = "LedDateLabel"
        LedDateLabel.Size = New System.Drawing.Size(54, 13)
        LedDateLabel.TabIndex = 371
        LedDateLabel.Text = "Led Date:"
        '
        'PRDateLabel
        '
        PRDateLabel.AutoSize = True
        PRDateLabel.Location = New System.Drawing.Point(46, 38)
        PRDateLabel.Name = "PRDateLabel"
        PRDateLabel.Size = New System.Drawing.Size(48, 13)
        PRDateLabel.TabIndex = 374
        PRDateLabel.Text = "PRDate:"
        '
        'IDLabel
        '
        IDLabel.AutoSize = True
        IDLabel.Location = New System.Drawing.Point(18, 44)
        IDLabel.Name = "IDLabel"
        IDLabel.Size = New System.Drawing.Size(21, 13)
        IDLabel.TabIndex = 185
        IDLabel.Text = "ID:"
        '
        'LastInvVoucherModeLabel
        '
        LastInvVoucherModeLabel.AutoSize = True
        LastInvVoucherModeLabel.Location = New System.Drawing.Point(18, 70)
        LastInvVoucherModeLabel.Name = "LastInvVoucherModeLabel"
        LastInvVoucherModeLabel.Size = New System.Drawing.Size(121, 13)
        LastInvVoucherModeLabel.TabIndex = 187
        LastInvVoucherModeLabel.Text = "Last Inv Voucher Mode:"
        '
        'LastInvNoLabel
        '
        LastInvNoLabel.AutoSize = True
        LastInvNoLabel.Location = New System.Drawing.Point(18, 96)
        LastInvNoLabel.Name = "LastInvNoLabel"
        LastInvNoLabel.Size = New System.Drawing.Size(65, 13)
        LastInvNoLabel.TabIndex = 189
        LastInvNoLabel.Text = "Last Inv No:"
        '
        'InvTittleLabel
        '
        InvTittleLabel.AutoSize = True
        InvTittleLabel.Location = New System.Drawing.Point(20, 26)
        InvTittleLabel.Name = "InvTittleLabel"
        InvTittleLabel.Size = New System.Drawing.Size(51, 13)
        InvTittleLabel.TabIndex = 0
        InvTittleLabel.Text = "Inv Tittle:"
        '
        'PRVcNoLabel
        '
        PRVcNoLabel.AutoSize = True
        PRVcNoLabel.Location = New System.Drawing.Point(389, 685)
        PRVcNoLabel.Name = "PRVcNoLabel"
        PRVcNoLabel.Size = New System.Drawing.Size(55, 13)
        PRVcNoLabel.TabIndex = 379
        PRVcNoLabel.Text = "PRVc No:"
        '
        'SetVcLabel
        '
        SetVcLabel.AutoSize = True
        SetVcLabel.Location = New System.Drawing.Point(62, 44)
        SetVcLabel.Name = "SetVcLabel"
        SetVcLabel.Size = New System.Drawing.Size(42, 13)
        SetVcLabel.TabIndex = 0
        SetVcLabel.Text = "Set Vc:"
        '
        'SetVcNoLabel
        '
        SetVcNoLabel.AutoSize = True
        SetVcNoLabel.Location = New System.Drawing.Point(45, 70)
        SetVcNoLabel.Name = "SetVcNoLabel"
        SetVcNoLabel.Size = New System.Drawing.Size(59, 13)
        SetVcNoLabel.TabIndex = 2
        SetVcNoLabel.Text = "Set Vc No:"
        '
        'RPDataDataSet
        '
        Me.RPDataDataSet.DataSetName = "RPDataDataSet"
        Me.RPDataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.LedgerMasterBindingNavigator.Size = New System.Drawing.Size(1359, 25)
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
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel1.Controls.Add(Me.CalcBtn)
        Me.Panel1.Controls.Add(Me.VCNoTxt)
        Me.Panel1.Controls.Add(Me.PostingDate)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Button7)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Button6)
        Me.Panel1.Controls.Add(Me.CheckBox1)
        Me.Panel1.Controls.Add(Me.VCDate)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Location = New System.Drawing.Point(-11, -1)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(252, 599)
        Me.Panel1.TabIndex = 352
        '
        'CalcBtn
        '
        Me.CalcBtn.BackColor = System.Drawing.Color.Transparent
        Me.CalcBtn.BackgroundImage = CType(resources.GetObject("CalcBtn.BackgroundImage"), System.Drawing.Image)
        Me.CalcBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CalcBtn.FlatAppearance.BorderColor = System.Drawing.Color.Olive
        Me.CalcBtn.FlatAppearance.BorderSize = 0
        Me.CalcBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.CalcBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.CalcBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CalcBtn.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalcBtn.ForeColor = System.Drawing.Color.White
        Me.CalcBtn.Location = New System.Drawing.Point(198, 517)
        Me.CalcBtn.Name = "CalcBtn"
        Me.CalcBtn.Size = New System.Drawing.Size(49, 71)
        Me.CalcBtn.TabIndex = 357
        Me.CalcBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CalcBtn.UseVisualStyleBackColor = False
        '
        'VCNoTxt
        '
        Me.VCNoTxt.Enabled = False
        Me.VCNoTxt.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VCNoTxt.Location = New System.Drawing.Point(50, 47)
        Me.VCNoTxt.Name = "VCNoTxt"
        Me.VCNoTxt.Size = New System.Drawing.Size(163, 25)
        Me.VCNoTxt.TabIndex = 2
        Me.VCNoTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PostingDate
        '
        Me.PostingDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.PostingDate.Location = New System.Drawing.Point(22, 152)
        Me.PostingDate.Name = "PostingDate"
        Me.PostingDate.Size = New System.Drawing.Size(219, 20)
        Me.PostingDate.TabIndex = 326
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(20, 137)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(68, 13)
        Me.Label6.TabIndex = 327
        Me.Label6.Text = "Posting Date"
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button7.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.ForeColor = System.Drawing.Color.White
        Me.Button7.Location = New System.Drawing.Point(22, 47)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(25, 25)
        Me.Button7.TabIndex = 185
        Me.Button7.Text = "<"
        Me.Button7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(48, 33)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 13)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "Voucher No."
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button6.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.Location = New System.Drawing.Point(216, 47)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(25, 25)
        Me.Button6.TabIndex = 184
        Me.Button6.Text = ">"
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button6.UseVisualStyleBackColor = False
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox1.Location = New System.Drawing.Point(189, 32)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(12, 11)
        Me.CheckBox1.TabIndex = 325
        Me.CheckBox1.UseVisualStyleBackColor = False
        Me.CheckBox1.Visible = False
        '
        'VCDate
        '
        Me.VCDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.VCDate.Location = New System.Drawing.Point(22, 105)
        Me.VCDate.Name = "VCDate"
        Me.VCDate.Size = New System.Drawing.Size(219, 20)
        Me.VCDate.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(20, 90)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(30, 13)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "Date"
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Arial", 15.75!)
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(1143, 0)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(98, 43)
        Me.Button2.TabIndex = 354
        Me.Button2.Text = "X"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel2.Controls.Add(Me.HedderLabel)
        Me.Panel2.Location = New System.Drawing.Point(829, -2)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(315, 45)
        Me.Panel2.TabIndex = 353
        '
        'HedderLabel
        '
        Me.HedderLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HedderLabel.Font = New System.Drawing.Font("Arial", 15.75!)
        Me.HedderLabel.ForeColor = System.Drawing.Color.White
        Me.HedderLabel.Location = New System.Drawing.Point(0, 0)
        Me.HedderLabel.Name = "HedderLabel"
        Me.HedderLabel.Size = New System.Drawing.Size(315, 45)
        Me.HedderLabel.TabIndex = 44
        Me.HedderLabel.Text = "Pay"
        Me.HedderLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MainLastINVBindingSource
        '
        Me.MainLastINVBindingSource.DataMember = "MainLastINV"
        Me.MainLastINVBindingSource.DataSource = Me.RPDataDataSet
        '
        'MainLastINVTableAdapter
        '
        Me.MainLastINVTableAdapter.ClearBeforeFill = True
        '
        'InvtitleBindingSource
        '
        Me.InvtitleBindingSource.DataMember = "Invtitle"
        Me.InvtitleBindingSource.DataSource = Me.RPDataDataSet
        '
        'InvtitleTableAdapter
        '
        Me.InvtitleTableAdapter.ClearBeforeFill = True
        '
        'MainSingleBindingSource
        '
        Me.MainSingleBindingSource.DataMember = "MainSingle"
        Me.MainSingleBindingSource.DataSource = Me.RPDataDataSet
        '
        'MainSingleTableAdapter
        '
        Me.MainSingleTableAdapter.ClearBeforeFill = True
        '
        'PmtRcptSingleBindingSource
        '
        Me.PmtRcptSingleBindingSource.DataMember = "PmtRcptSingle"
        Me.PmtRcptSingleBindingSource.DataSource = Me.RPDataDataSet
        '
        'PmtRcptSingleTableAdapter
        '
        Me.PmtRcptSingleTableAdapter.ClearBeforeFill = True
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
        'LedgerNamesMasterBindingSource
        '
        Me.LedgerNamesMasterBindingSource.DataMember = "LedgerNamesMaster"
        Me.LedgerNamesMasterBindingSource.DataSource = Me.RPDataDataSet
        '
        'LedgerNamesMasterTableAdapter
        '
        Me.LedgerNamesMasterTableAdapter.ClearBeforeFill = True
        '
        'LedgerNamesMasterBindingSource1
        '
        Me.LedgerNamesMasterBindingSource1.DataMember = "LedgerNamesMaster"
        Me.LedgerNamesMasterBindingSource1.DataSource = Me.RPDataDataSet
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(807, 116)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 13)
        Me.Label3.TabIndex = 360
        Me.Label3.Text = "Description"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(1109, 69)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(96, 13)
        Me.Label7.TabIndex = 363
        Me.Label7.Text = "Head"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(606, 69)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 13)
        Me.Label4.TabIndex = 361
        Me.Label4.Text = "Spent From"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LedgerCombo
        '
        Me.LedgerCombo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.LedgerCombo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.LedgerCombo.DataSource = Me.LedgerNamesMasterBindingSource
        Me.LedgerCombo.DisplayMember = "LedgerName"
        Me.LedgerCombo.Font = New System.Drawing.Font("Arial", 15.75!)
        Me.LedgerCombo.FormattingEnabled = True
        Me.LedgerCombo.Location = New System.Drawing.Point(738, 59)
        Me.LedgerCombo.Name = "LedgerCombo"
        Me.LedgerCombo.Size = New System.Drawing.Size(491, 32)
        Me.LedgerCombo.TabIndex = 356
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(889, 115)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(43, 13)
        Me.Label5.TabIndex = 362
        Me.Label5.Text = "Amount"
        '
        'AddBtn
        '
        Me.AddBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.AddBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.AddBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.AddBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.AddBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AddBtn.ForeColor = System.Drawing.Color.White
        Me.AddBtn.Location = New System.Drawing.Point(1123, 106)
        Me.AddBtn.Name = "AddBtn"
        Me.AddBtn.Size = New System.Drawing.Size(106, 32)
        Me.AddBtn.TabIndex = 359
        Me.AddBtn.Text = "Add To List"
        Me.AddBtn.UseVisualStyleBackColor = False
        '
        'AmountTxt
        '
        Me.AmountTxt.Font = New System.Drawing.Font("Arial", 15.75!)
        Me.AmountTxt.Location = New System.Drawing.Point(881, 106)
        Me.AmountTxt.Name = "AmountTxt"
        Me.AmountTxt.Size = New System.Drawing.Size(236, 32)
        Me.AmountTxt.TabIndex = 358
        Me.AmountTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DescriptionTxt
        '
        Me.DescriptionTxt.Font = New System.Drawing.Font("Arial", 15.75!)
        Me.DescriptionTxt.Location = New System.Drawing.Point(247, 106)
        Me.DescriptionTxt.Name = "DescriptionTxt"
        Me.DescriptionTxt.Size = New System.Drawing.Size(629, 32)
        Me.DescriptionTxt.TabIndex = 357
        '
        'PayFromCombo
        '
        Me.PayFromCombo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.PayFromCombo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.PayFromCombo.DataSource = Me.LedgerNamesMasterBindingSource1
        Me.PayFromCombo.DisplayMember = "LedgerName"
        Me.PayFromCombo.Font = New System.Drawing.Font("Arial", 15.75!)
        Me.PayFromCombo.FormattingEnabled = True
        Me.PayFromCombo.Location = New System.Drawing.Point(247, 59)
        Me.PayFromCombo.Name = "PayFromCombo"
        Me.PayFromCombo.Size = New System.Drawing.Size(483, 32)
        Me.PayFromCombo.TabIndex = 355
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel3.Location = New System.Drawing.Point(236, 155)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1092, 5)
        Me.Panel3.TabIndex = 364
        '
        'PmrRcptMainDataGridView
        '
        Me.PmrRcptMainDataGridView.AllowUserToAddRows = False
        Me.PmrRcptMainDataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.White
        Me.PmrRcptMainDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle7
        Me.PmrRcptMainDataGridView.AutoGenerateColumns = False
        Me.PmrRcptMainDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.PmrRcptMainDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PmrRcptMainDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        Me.PmrRcptMainDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.PmrRcptMainDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PmrRcptMainDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn12})
        Me.PmrRcptMainDataGridView.DataSource = Me.PmrRcptMainBindingSource
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.SkyBlue
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.PmrRcptMainDataGridView.DefaultCellStyle = DataGridViewCellStyle8
        Me.PmrRcptMainDataGridView.Location = New System.Drawing.Point(247, 166)
        Me.PmrRcptMainDataGridView.Name = "PmrRcptMainDataGridView"
        Me.PmrRcptMainDataGridView.ReadOnly = True
        Me.PmrRcptMainDataGridView.RowHeadersVisible = False
        Me.PmrRcptMainDataGridView.RowTemplate.Height = 25
        Me.PmrRcptMainDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.PmrRcptMainDataGridView.Size = New System.Drawing.Size(980, 344)
        Me.PmrRcptMainDataGridView.TabIndex = 364
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "PRSno"
        Me.DataGridViewTextBoxColumn10.HeaderText = "S.No"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Width = 40
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "PRVcNo"
        Me.DataGridViewTextBoxColumn2.HeaderText = "PRVcNo"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Visible = False
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "PRDate"
        Me.DataGridViewTextBoxColumn3.HeaderText = "PRDate"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Visible = False
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "PRSource"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Ledger1"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 250
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "PRLedger"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Ledger2"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 250
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "PRDescription"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 250
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "PRAmount"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridViewTextBoxColumn7.HeaderText = "Amount"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 150
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "PRUser"
        Me.DataGridViewTextBoxColumn8.HeaderText = "PRUser"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Visible = False
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "PRVcMode"
        Me.DataGridViewTextBoxColumn9.HeaderText = "PRVcMode"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Visible = False
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "PRCusTxt01"
        Me.DataGridViewTextBoxColumn12.HeaderText = "PRCusTxt01"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Visible = False
        '
        'FormStrip
        '
        Me.FormStrip.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.FormStrip.Controls.Add(Me.BllSettleBtn)
        Me.FormStrip.Controls.Add(Me.AttachDocBtn)
        Me.FormStrip.Controls.Add(Me.NewHeadBtn)
        Me.FormStrip.Controls.Add(Me.Button10)
        Me.FormStrip.Controls.Add(Me.Button9)
        Me.FormStrip.Controls.Add(Me.Button8)
        Me.FormStrip.Controls.Add(Me.Button3)
        Me.FormStrip.Controls.Add(Me.RefreshBtn)
        Me.FormStrip.Location = New System.Drawing.Point(861, 220)
        Me.FormStrip.Name = "FormStrip"
        Me.FormStrip.Size = New System.Drawing.Size(369, 291)
        Me.FormStrip.TabIndex = 368
        Me.FormStrip.Visible = False
        '
        'BllSettleBtn
        '
        Me.BllSettleBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BllSettleBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BllSettleBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BllSettleBtn.FlatAppearance.BorderSize = 0
        Me.BllSettleBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.BllSettleBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.BllSettleBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BllSettleBtn.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.BllSettleBtn.ForeColor = System.Drawing.Color.White
        Me.BllSettleBtn.Location = New System.Drawing.Point(3, 258)
        Me.BllSettleBtn.Name = "BllSettleBtn"
        Me.BllSettleBtn.Size = New System.Drawing.Size(363, 29)
        Me.BllSettleBtn.TabIndex = 342
        Me.BllSettleBtn.Text = "Bill Wise Settlement"
        Me.BllSettleBtn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BllSettleBtn.UseVisualStyleBackColor = False
        '
        'AttachDocBtn
        '
        Me.AttachDocBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.AttachDocBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.AttachDocBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.AttachDocBtn.FlatAppearance.BorderSize = 0
        Me.AttachDocBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.AttachDocBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.AttachDocBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AttachDocBtn.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.AttachDocBtn.ForeColor = System.Drawing.Color.White
        Me.AttachDocBtn.Location = New System.Drawing.Point(3, 226)
        Me.AttachDocBtn.Name = "AttachDocBtn"
        Me.AttachDocBtn.Size = New System.Drawing.Size(363, 29)
        Me.AttachDocBtn.TabIndex = 341
        Me.AttachDocBtn.Text = "Attach Document"
        Me.AttachDocBtn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.AttachDocBtn.UseVisualStyleBackColor = False
        '
        'NewHeadBtn
        '
        Me.NewHeadBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.NewHeadBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.NewHeadBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.NewHeadBtn.FlatAppearance.BorderSize = 0
        Me.NewHeadBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.NewHeadBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.NewHeadBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NewHeadBtn.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.NewHeadBtn.ForeColor = System.Drawing.Color.White
        Me.NewHeadBtn.Location = New System.Drawing.Point(3, 6)
        Me.NewHeadBtn.Name = "NewHeadBtn"
        Me.NewHeadBtn.Size = New System.Drawing.Size(363, 29)
        Me.NewHeadBtn.TabIndex = 340
        Me.NewHeadBtn.Text = "Create New Head"
        Me.NewHeadBtn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.NewHeadBtn.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button10.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button10.FlatAppearance.BorderSize = 0
        Me.Button10.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Button10.ForeColor = System.Drawing.Color.White
        Me.Button10.Location = New System.Drawing.Point(3, 42)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(363, 29)
        Me.Button10.TabIndex = 339
        Me.Button10.Text = "Voucher Settings"
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button9.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button9.FlatAppearance.BorderSize = 0
        Me.Button9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Button9.ForeColor = System.Drawing.Color.White
        Me.Button9.Location = New System.Drawing.Point(3, 115)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(363, 29)
        Me.Button9.TabIndex = 338
        Me.Button9.Text = "Re Print (F11)"
        Me.Button9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button8.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button8.FlatAppearance.BorderSize = 0
        Me.Button8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Button8.ForeColor = System.Drawing.Color.White
        Me.Button8.Location = New System.Drawing.Point(3, 189)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(363, 29)
        Me.Button8.TabIndex = 337
        Me.Button8.Text = "Remove Selected Row (F10)"
        Me.Button8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(3, 152)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(363, 29)
        Me.Button3.TabIndex = 336
        Me.Button3.Text = "Delete (F9)"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button3.UseVisualStyleBackColor = False
        '
        'RefreshBtn
        '
        Me.RefreshBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RefreshBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.RefreshBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RefreshBtn.FlatAppearance.BorderSize = 0
        Me.RefreshBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.RefreshBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.RefreshBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RefreshBtn.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.RefreshBtn.ForeColor = System.Drawing.Color.White
        Me.RefreshBtn.Location = New System.Drawing.Point(3, 78)
        Me.RefreshBtn.Name = "RefreshBtn"
        Me.RefreshBtn.Size = New System.Drawing.Size(363, 29)
        Me.RefreshBtn.TabIndex = 335
        Me.RefreshBtn.Text = "Refresh  (F5)"
        Me.RefreshBtn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RefreshBtn.UseVisualStyleBackColor = False
        '
        'SaveBtn2
        '
        Me.SaveBtn2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.SaveBtn2.BackgroundImage = CType(resources.GetObject("SaveBtn2.BackgroundImage"), System.Drawing.Image)
        Me.SaveBtn2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SaveBtn2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.SaveBtn2.FlatAppearance.BorderSize = 0
        Me.SaveBtn2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.SaveBtn2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.SaveBtn2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SaveBtn2.ForeColor = System.Drawing.Color.White
        Me.SaveBtn2.Location = New System.Drawing.Point(1078, 513)
        Me.SaveBtn2.Name = "SaveBtn2"
        Me.SaveBtn2.Size = New System.Drawing.Size(109, 71)
        Me.SaveBtn2.TabIndex = 367
        Me.SaveBtn2.Text = "Save - F6"
        Me.SaveBtn2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.SaveBtn2.UseVisualStyleBackColor = False
        '
        'MenueBtn
        '
        Me.MenueBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.MenueBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MenueBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.MenueBtn.FlatAppearance.BorderSize = 0
        Me.MenueBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.MenueBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.MenueBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MenueBtn.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenueBtn.ForeColor = System.Drawing.Color.White
        Me.MenueBtn.Image = CType(resources.GetObject("MenueBtn.Image"), System.Drawing.Image)
        Me.MenueBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MenueBtn.Location = New System.Drawing.Point(1189, 513)
        Me.MenueBtn.Name = "MenueBtn"
        Me.MenueBtn.Size = New System.Drawing.Size(41, 71)
        Me.MenueBtn.TabIndex = 366
        Me.MenueBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MenueBtn.UseVisualStyleBackColor = False
        '
        'BillAmountNet
        '
        Me.BillAmountNet.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BillAmountNet.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BillAmountNet.ForeColor = System.Drawing.Color.White
        Me.BillAmountNet.Location = New System.Drawing.Point(862, 513)
        Me.BillAmountNet.Name = "BillAmountNet"
        Me.BillAmountNet.Size = New System.Drawing.Size(214, 71)
        Me.BillAmountNet.TabIndex = 365
        Me.BillAmountNet.Text = "0"
        Me.BillAmountNet.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MainSingleDataGridView
        '
        Me.MainSingleDataGridView.AutoGenerateColumns = False
        Me.MainSingleDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MainSingleDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn59, Me.DataGridViewTextBoxColumn60, Me.DataGridViewTextBoxColumn63})
        Me.MainSingleDataGridView.DataSource = Me.MainSingleBindingSource
        Me.MainSingleDataGridView.Location = New System.Drawing.Point(853, 628)
        Me.MainSingleDataGridView.Name = "MainSingleDataGridView"
        Me.MainSingleDataGridView.Size = New System.Drawing.Size(338, 85)
        Me.MainSingleDataGridView.TabIndex = 368
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "MSDate"
        Me.DataGridViewTextBoxColumn13.HeaderText = "MSDate"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "MSParty"
        Me.DataGridViewTextBoxColumn14.HeaderText = "MSParty"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "MSNetAmt"
        Me.DataGridViewTextBoxColumn17.HeaderText = "MSNetAmt"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "MSReference"
        Me.DataGridViewTextBoxColumn19.HeaderText = "MSReference"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "MSPurInv"
        Me.DataGridViewTextBoxColumn21.HeaderText = "MSPurInv"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "MSVoucherMode"
        Me.DataGridViewTextBoxColumn22.HeaderText = "MSVoucherMode"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        '
        'DataGridViewTextBoxColumn59
        '
        Me.DataGridViewTextBoxColumn59.DataPropertyName = "MsBillWiseSettledAmt"
        Me.DataGridViewTextBoxColumn59.HeaderText = "MsBillWiseSettledAmt"
        Me.DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59"
        '
        'DataGridViewTextBoxColumn60
        '
        Me.DataGridViewTextBoxColumn60.DataPropertyName = "MsBillWiseBalanceAmt"
        Me.DataGridViewTextBoxColumn60.HeaderText = "MsBillWiseBalanceAmt"
        Me.DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60"
        '
        'DataGridViewTextBoxColumn63
        '
        Me.DataGridViewTextBoxColumn63.DataPropertyName = "MsBillWiseStatus"
        Me.DataGridViewTextBoxColumn63.HeaderText = "MsBillWiseStatus"
        Me.DataGridViewTextBoxColumn63.Name = "DataGridViewTextBoxColumn63"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.intexlxt)
        Me.GroupBox5.Controls.Add(Me.COUNT)
        Me.GroupBox5.Controls.Add(Me.ListBox1)
        Me.GroupBox5.Location = New System.Drawing.Point(196, 618)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(163, 21)
        Me.GroupBox5.TabIndex = 369
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "GroupBox5"
        '
        'intexlxt
        '
        Me.intexlxt.Location = New System.Drawing.Point(26, 31)
        Me.intexlxt.Name = "intexlxt"
        Me.intexlxt.Size = New System.Drawing.Size(67, 20)
        Me.intexlxt.TabIndex = 355
        '
        'COUNT
        '
        Me.COUNT.Location = New System.Drawing.Point(141, 30)
        Me.COUNT.Name = "COUNT"
        Me.COUNT.Size = New System.Drawing.Size(67, 20)
        Me.COUNT.TabIndex = 354
        '
        'ListBox1
        '
        Me.ListBox1.DataSource = Me.PmrRcptMainBindingSource
        Me.ListBox1.DisplayMember = "ID"
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(26, 56)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(182, 82)
        Me.ListBox1.TabIndex = 353
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.InWords)
        Me.GroupBox6.Controls.Add(Me.InWordsMinor)
        Me.GroupBox6.Controls.Add(Me.InWordsMajorTxt)
        Me.GroupBox6.Controls.Add(Me.MinorTxt)
        Me.GroupBox6.Controls.Add(Me.finddot)
        Me.GroupBox6.Controls.Add(Me.RightTextBox)
        Me.GroupBox6.Controls.Add(Me.LenTextBox)
        Me.GroupBox6.Controls.Add(Me.Button1)
        Me.GroupBox6.Controls.Add(Me.MajorTxt)
        Me.GroupBox6.Controls.Add(Me.LoadLetterTxt)
        Me.GroupBox6.Controls.Add(Me.FullAmtTxt)
        Me.GroupBox6.Location = New System.Drawing.Point(222, 690)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(126, 18)
        Me.GroupBox6.TabIndex = 370
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "InWordsGenerate"
        '
        'InWords
        '
        Me.InWords.Location = New System.Drawing.Point(25, 268)
        Me.InWords.Multiline = True
        Me.InWords.Name = "InWords"
        Me.InWords.Size = New System.Drawing.Size(505, 62)
        Me.InWords.TabIndex = 19
        '
        'InWordsMinor
        '
        Me.InWordsMinor.Location = New System.Drawing.Point(26, 238)
        Me.InWordsMinor.Name = "InWordsMinor"
        Me.InWordsMinor.Size = New System.Drawing.Size(505, 20)
        Me.InWordsMinor.TabIndex = 18
        '
        'InWordsMajorTxt
        '
        Me.InWordsMajorTxt.Location = New System.Drawing.Point(26, 212)
        Me.InWordsMajorTxt.Name = "InWordsMajorTxt"
        Me.InWordsMajorTxt.Size = New System.Drawing.Size(505, 20)
        Me.InWordsMajorTxt.TabIndex = 16
        '
        'MinorTxt
        '
        Me.MinorTxt.Location = New System.Drawing.Point(30, 148)
        Me.MinorTxt.Name = "MinorTxt"
        Me.MinorTxt.Size = New System.Drawing.Size(88, 20)
        Me.MinorTxt.TabIndex = 15
        '
        'finddot
        '
        Me.finddot.Location = New System.Drawing.Point(386, 14)
        Me.finddot.Name = "finddot"
        Me.finddot.Size = New System.Drawing.Size(88, 20)
        Me.finddot.TabIndex = 14
        '
        'RightTextBox
        '
        Me.RightTextBox.Location = New System.Drawing.Point(307, 65)
        Me.RightTextBox.Name = "RightTextBox"
        Me.RightTextBox.Size = New System.Drawing.Size(135, 20)
        Me.RightTextBox.TabIndex = 13
        '
        'LenTextBox
        '
        Me.LenTextBox.Location = New System.Drawing.Point(296, 14)
        Me.LenTextBox.Name = "LenTextBox"
        Me.LenTextBox.Size = New System.Drawing.Size(46, 20)
        Me.LenTextBox.TabIndex = 12
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(296, 124)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(178, 34)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'MajorTxt
        '
        Me.MajorTxt.Location = New System.Drawing.Point(36, 108)
        Me.MajorTxt.Name = "MajorTxt"
        Me.MajorTxt.Size = New System.Drawing.Size(88, 20)
        Me.MajorTxt.TabIndex = 2
        '
        'LoadLetterTxt
        '
        Me.LoadLetterTxt.Location = New System.Drawing.Point(38, 65)
        Me.LoadLetterTxt.Name = "LoadLetterTxt"
        Me.LoadLetterTxt.Size = New System.Drawing.Size(88, 20)
        Me.LoadLetterTxt.TabIndex = 1
        '
        'FullAmtTxt
        '
        Me.FullAmtTxt.Location = New System.Drawing.Point(67, 24)
        Me.FullAmtTxt.Name = "FullAmtTxt"
        Me.FullAmtTxt.Size = New System.Drawing.Size(139, 20)
        Me.FullAmtTxt.TabIndex = 0
        '
        'LedgerMasterDataGridView
        '
        Me.LedgerMasterDataGridView.AutoGenerateColumns = False
        Me.LedgerMasterDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LedgerMasterDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33})
        Me.LedgerMasterDataGridView.DataSource = Me.LedgerMasterBindingSource
        Me.LedgerMasterDataGridView.Location = New System.Drawing.Point(26, 41)
        Me.LedgerMasterDataGridView.Name = "LedgerMasterDataGridView"
        Me.LedgerMasterDataGridView.Size = New System.Drawing.Size(222, 42)
        Me.LedgerMasterDataGridView.TabIndex = 370
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn11.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "LedInvNo"
        Me.DataGridViewTextBoxColumn15.HeaderText = "LedInvNo"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "LedName"
        Me.DataGridViewTextBoxColumn16.HeaderText = "LedName"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "LedDate"
        Me.DataGridViewTextBoxColumn18.HeaderText = "LedDate"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "LedVtype"
        Me.DataGridViewTextBoxColumn20.HeaderText = "LedVtype"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "LedVno"
        Me.DataGridViewTextBoxColumn23.HeaderText = "LedVno"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "LedDebit"
        Me.DataGridViewTextBoxColumn24.HeaderText = "LedDebit"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "LedCredit"
        Me.DataGridViewTextBoxColumn25.HeaderText = "LedCredit"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "LedBalance"
        Me.DataGridViewTextBoxColumn26.HeaderText = "LedBalance"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "LedNarration"
        Me.DataGridViewTextBoxColumn27.HeaderText = "LedNarration"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "LedUser"
        Me.DataGridViewTextBoxColumn28.HeaderText = "LedUser"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "LedInwords"
        Me.DataGridViewTextBoxColumn29.HeaderText = "LedInwords"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "LedSymbol"
        Me.DataGridViewTextBoxColumn30.HeaderText = "LedSymbol"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "LedSno"
        Me.DataGridViewTextBoxColumn31.HeaderText = "LedSno"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "LedTypeHD"
        Me.DataGridViewTextBoxColumn32.HeaderText = "LedTypeHD"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "LedCusTxt01"
        Me.DataGridViewTextBoxColumn33.HeaderText = "LedCusTxt01"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        '
        'LedDateDateTimePicker
        '
        Me.LedDateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.LedgerMasterBindingSource, "LedDate", True))
        Me.LedDateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.LedDateDateTimePicker.Location = New System.Drawing.Point(106, 17)
        Me.LedDateDateTimePicker.Name = "LedDateDateTimePicker"
        Me.LedDateDateTimePicker.Size = New System.Drawing.Size(105, 20)
        Me.LedDateDateTimePicker.TabIndex = 372
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(LedDateLabel)
        Me.GroupBox1.Controls.Add(Me.LedDateDateTimePicker)
        Me.GroupBox1.Controls.Add(Me.LedgerMasterDataGridView)
        Me.GroupBox1.Location = New System.Drawing.Point(51, 649)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(89, 15)
        Me.GroupBox1.TabIndex = 373
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "GroupBox1"
        '
        'PmtRcptSingleDataGridView
        '
        Me.PmtRcptSingleDataGridView.AutoGenerateColumns = False
        Me.PmtRcptSingleDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PmtRcptSingleDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn51})
        Me.PmtRcptSingleDataGridView.DataSource = Me.PmtRcptSingleBindingSource
        Me.PmtRcptSingleDataGridView.Location = New System.Drawing.Point(37, 55)
        Me.PmtRcptSingleDataGridView.Name = "PmtRcptSingleDataGridView"
        Me.PmtRcptSingleDataGridView.Size = New System.Drawing.Size(209, 92)
        Me.PmtRcptSingleDataGridView.TabIndex = 373
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn34.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "PRVcNo"
        Me.DataGridViewTextBoxColumn35.HeaderText = "PRVcNo"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "PRDate"
        Me.DataGridViewTextBoxColumn36.HeaderText = "PRDate"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "PRAmt"
        Me.DataGridViewTextBoxColumn37.HeaderText = "PRAmt"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "PRInword"
        Me.DataGridViewTextBoxColumn38.HeaderText = "PRInword"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "PRVcType"
        Me.DataGridViewTextBoxColumn39.HeaderText = "PRVcType"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "PRUser"
        Me.DataGridViewTextBoxColumn40.HeaderText = "PRUser"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        '
        'DataGridViewTextBoxColumn51
        '
        Me.DataGridViewTextBoxColumn51.DataPropertyName = "PRDT1"
        Me.DataGridViewTextBoxColumn51.HeaderText = "PRDT1"
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        '
        'PRDateDateTimePicker
        '
        Me.PRDateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PmtRcptSingleBindingSource, "PRDate", True))
        Me.PRDateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.PRDateDateTimePicker.Location = New System.Drawing.Point(100, 31)
        Me.PRDateDateTimePicker.Name = "PRDateDateTimePicker"
        Me.PRDateDateTimePicker.Size = New System.Drawing.Size(120, 20)
        Me.PRDateDateTimePicker.TabIndex = 375
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(PRDateLabel)
        Me.GroupBox2.Controls.Add(Me.PRDateDateTimePicker)
        Me.GroupBox2.Controls.Add(Me.PmtRcptSingleDataGridView)
        Me.GroupBox2.Location = New System.Drawing.Point(205, 662)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(81, 17)
        Me.GroupBox2.TabIndex = 376
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Single"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(IDLabel)
        Me.GroupBox3.Controls.Add(Me.IDTextBox)
        Me.GroupBox3.Controls.Add(LastInvVoucherModeLabel)
        Me.GroupBox3.Controls.Add(Me.LastInvVoucherModeTextBox)
        Me.GroupBox3.Controls.Add(LastInvNoLabel)
        Me.GroupBox3.Controls.Add(Me.LastInvNoTextBox)
        Me.GroupBox3.Location = New System.Drawing.Point(51, 677)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(105, 21)
        Me.GroupBox3.TabIndex = 377
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "GroupBox3"
        '
        'IDTextBox
        '
        Me.IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "ID", True))
        Me.IDTextBox.Location = New System.Drawing.Point(145, 41)
        Me.IDTextBox.Name = "IDTextBox"
        Me.IDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.IDTextBox.TabIndex = 186
        '
        'LastInvVoucherModeTextBox
        '
        Me.LastInvVoucherModeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "LastInvVoucherMode", True))
        Me.LastInvVoucherModeTextBox.Location = New System.Drawing.Point(145, 67)
        Me.LastInvVoucherModeTextBox.Name = "LastInvVoucherModeTextBox"
        Me.LastInvVoucherModeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.LastInvVoucherModeTextBox.TabIndex = 188
        '
        'LastInvNoTextBox
        '
        Me.LastInvNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "LastInvNo", True))
        Me.LastInvNoTextBox.Location = New System.Drawing.Point(145, 93)
        Me.LastInvNoTextBox.Name = "LastInvNoTextBox"
        Me.LastInvNoTextBox.Size = New System.Drawing.Size(100, 20)
        Me.LastInvNoTextBox.TabIndex = 190
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(InvTittleLabel)
        Me.GroupBox4.Controls.Add(Me.InvTittleTextBox)
        Me.GroupBox4.Location = New System.Drawing.Point(40, 617)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(112, 22)
        Me.GroupBox4.TabIndex = 378
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "GroupBox4"
        '
        'InvTittleTextBox
        '
        Me.InvTittleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvtitleBindingSource, "InvTittle", True))
        Me.InvTittleTextBox.Location = New System.Drawing.Point(77, 19)
        Me.InvTittleTextBox.Name = "InvTittleTextBox"
        Me.InvTittleTextBox.Size = New System.Drawing.Size(100, 20)
        Me.InvTittleTextBox.TabIndex = 1
        '
        'inwordsseperatetimer
        '
        Me.inwordsseperatetimer.Interval = 1
        '
        'ViewPerTimer
        '
        Me.ViewPerTimer.Interval = 1
        '
        'PRVcNoTextBox
        '
        Me.PRVcNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PmtRcptSingleBindingSource, "PRVcNo", True))
        Me.PRVcNoTextBox.Location = New System.Drawing.Point(391, 701)
        Me.PRVcNoTextBox.Name = "PRVcNoTextBox"
        Me.PRVcNoTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PRVcNoTextBox.TabIndex = 380
        '
        'ComboBox1
        '
        Me.ComboBox1.DataSource = Me.LedgerNamesMasterBindingSource
        Me.ComboBox1.DisplayMember = "LedgerType"
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(390, 633)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(158, 21)
        Me.ComboBox1.TabIndex = 382
        '
        'ViewPermissionclose
        '
        Me.ViewPermissionclose.Location = New System.Drawing.Point(391, 660)
        Me.ViewPermissionclose.Name = "ViewPermissionclose"
        Me.ViewPermissionclose.Size = New System.Drawing.Size(169, 20)
        Me.ViewPermissionclose.TabIndex = 381
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RectangleShape2.BorderWidth = 6
        Me.RectangleShape2.Location = New System.Drawing.Point(673, 635)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(87, 76)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1239, 594)
        Me.ShapeContainer1.TabIndex = 383
        Me.ShapeContainer1.TabStop = False
        '
        'BVSettlementBindingSource
        '
        Me.BVSettlementBindingSource.DataMember = "BVSettlement"
        Me.BVSettlementBindingSource.DataSource = Me.RPDataDataSet
        '
        'BVSettlementTableAdapter
        '
        Me.BVSettlementTableAdapter.ClearBeforeFill = True
        '
        'SetVcTextBox
        '
        Me.SetVcTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BVSettlementBindingSource, "SetVc", True))
        Me.SetVcTextBox.Location = New System.Drawing.Point(110, 41)
        Me.SetVcTextBox.Name = "SetVcTextBox"
        Me.SetVcTextBox.Size = New System.Drawing.Size(158, 20)
        Me.SetVcTextBox.TabIndex = 1
        '
        'SetVcNoTextBox
        '
        Me.SetVcNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BVSettlementBindingSource, "SetVcNo", True))
        Me.SetVcNoTextBox.Location = New System.Drawing.Point(110, 67)
        Me.SetVcNoTextBox.Name = "SetVcNoTextBox"
        Me.SetVcNoTextBox.Size = New System.Drawing.Size(158, 20)
        Me.SetVcNoTextBox.TabIndex = 3
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(SetVcNoLabel)
        Me.GroupBox7.Controls.Add(Me.SetVcNoTextBox)
        Me.GroupBox7.Controls.Add(SetVcLabel)
        Me.GroupBox7.Controls.Add(Me.SetVcTextBox)
        Me.GroupBox7.Location = New System.Drawing.Point(236, 638)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(127, 22)
        Me.GroupBox7.TabIndex = 384
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "bv settlement search"
        '
        'ClickSaveTimer
        '
        Me.ClickSaveTimer.Interval = 500
        '
        'PaymentFrm2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1239, 594)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(PRVcNoLabel)
        Me.Controls.Add(Me.PRVcNoTextBox)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.ViewPermissionclose)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.MainSingleDataGridView)
        Me.Controls.Add(Me.FormStrip)
        Me.Controls.Add(Me.SaveBtn2)
        Me.Controls.Add(Me.MenueBtn)
        Me.Controls.Add(Me.BillAmountNet)
        Me.Controls.Add(Me.PmrRcptMainDataGridView)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.LedgerCombo)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.AddBtn)
        Me.Controls.Add(Me.AmountTxt)
        Me.Controls.Add(Me.DescriptionTxt)
        Me.Controls.Add(Me.PayFromCombo)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.LedgerMasterBindingNavigator)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "PaymentFrm2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PaymentFrm2"
        CType(Me.RPDataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerMasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerMasterBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LedgerMasterBindingNavigator.ResumeLayout(False)
        Me.LedgerMasterBindingNavigator.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        CType(Me.MainLastINVBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvtitleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainSingleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PmtRcptSingleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PmrRcptMainBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerNamesMasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerNamesMasterBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PmrRcptMainDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FormStrip.ResumeLayout(False)
        CType(Me.MainSingleDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.LedgerMasterDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PmtRcptSingleDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.BVSettlementBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
