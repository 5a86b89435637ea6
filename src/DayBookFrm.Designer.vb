<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DayBookFrm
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
        Dim IDLabel As System.Windows.Forms.Label
        Dim RPTGenTimeLabel As System.Windows.Forms.Label
        Dim IDLabel1 As System.Windows.Forms.Label
        Dim ReportTittleLabel As System.Windows.Forms.Label
        Dim IDLabel2 As System.Windows.Forms.Label
        Dim ReportFromAndToLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DayBookFrm))
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource4 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource5 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource6 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.MainSingleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RPDataDataSet = New RetailPlus.RPDataDataSet()
        Me.CompanyTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RptGenTimeTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportTittleTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportFromAndToTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PmrRcptMainBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MainSingleTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.MainSingleTableAdapter()
        Me.TableAdapterManager = New RetailPlus.RPDataDataSetTableAdapters.TableAdapterManager()
        Me.MainSingleBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.MainSingleBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.MainSingleDataGridView = New System.Windows.Forms.DataGridView()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.POSTabBtn = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.HeddNameLabel = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.IDTextBox2 = New System.Windows.Forms.TextBox()
        Me.ReportFromAndToTextBox = New System.Windows.Forms.TextBox()
        Me.IDTextBox1 = New System.Windows.Forms.TextBox()
        Me.ReportTittleTextBox = New System.Windows.Forms.TextBox()
        Me.IDTextBox = New System.Windows.Forms.TextBox()
        Me.RPTGenTimeDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.PmrRcptMainDataGridView = New System.Windows.Forms.DataGridView()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.CompanyTblTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.CompanyTblTableAdapter()
        Me.CompanyTblDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewImageColumn1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewImageColumn2 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.RptGenTimeTblTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.RptGenTimeTblTableAdapter()
        Me.ReportTittleTblTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.ReportTittleTblTableAdapter()
        Me.ReportFromAndToTblTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.ReportFromAndToTblTableAdapter()
        Me.DateTimePicker3 = New System.Windows.Forms.DateTimePicker()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.PmrRcptMainTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.PmrRcptMainTableAdapter()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        IDLabel = New System.Windows.Forms.Label()
        RPTGenTimeLabel = New System.Windows.Forms.Label()
        IDLabel1 = New System.Windows.Forms.Label()
        ReportTittleLabel = New System.Windows.Forms.Label()
        IDLabel2 = New System.Windows.Forms.Label()
        ReportFromAndToLabel = New System.Windows.Forms.Label()
        CType(Me.MainSingleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RPDataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompanyTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RptGenTimeTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportTittleTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportFromAndToTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PmrRcptMainBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainSingleBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainSingleBindingNavigator.SuspendLayout()
        CType(Me.MainSingleDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.PmrRcptMainDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompanyTblDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'IDLabel
        '
        IDLabel.AutoSize = True
        IDLabel.Location = New System.Drawing.Point(83, 181)
        IDLabel.Name = "IDLabel"
        IDLabel.Size = New System.Drawing.Size(21, 13)
        IDLabel.TabIndex = 0
        IDLabel.Text = "ID:"
        '
        'RPTGenTimeLabel
        '
        RPTGenTimeLabel.AutoSize = True
        RPTGenTimeLabel.Location = New System.Drawing.Point(83, 208)
        RPTGenTimeLabel.Name = "RPTGenTimeLabel"
        RPTGenTimeLabel.Size = New System.Drawing.Size(78, 13)
        RPTGenTimeLabel.TabIndex = 2
        RPTGenTimeLabel.Text = "RPTGen Time:"
        '
        'IDLabel1
        '
        IDLabel1.AutoSize = True
        IDLabel1.Location = New System.Drawing.Point(88, 248)
        IDLabel1.Name = "IDLabel1"
        IDLabel1.Size = New System.Drawing.Size(21, 13)
        IDLabel1.TabIndex = 4
        IDLabel1.Text = "ID:"
        '
        'ReportTittleLabel
        '
        ReportTittleLabel.AutoSize = True
        ReportTittleLabel.Location = New System.Drawing.Point(88, 274)
        ReportTittleLabel.Name = "ReportTittleLabel"
        ReportTittleLabel.Size = New System.Drawing.Size(68, 13)
        ReportTittleLabel.TabIndex = 6
        ReportTittleLabel.Text = "Report Tittle:"
        '
        'IDLabel2
        '
        IDLabel2.AutoSize = True
        IDLabel2.Location = New System.Drawing.Point(55, 129)
        IDLabel2.Name = "IDLabel2"
        IDLabel2.Size = New System.Drawing.Size(21, 13)
        IDLabel2.TabIndex = 8
        IDLabel2.Text = "ID:"
        '
        'ReportFromAndToLabel
        '
        ReportFromAndToLabel.AutoSize = True
        ReportFromAndToLabel.Location = New System.Drawing.Point(55, 155)
        ReportFromAndToLabel.Name = "ReportFromAndToLabel"
        ReportFromAndToLabel.Size = New System.Drawing.Size(106, 13)
        ReportFromAndToLabel.TabIndex = 10
        ReportFromAndToLabel.Text = "Report From And To:"
        '
        'MainSingleBindingSource
        '
        Me.MainSingleBindingSource.DataMember = "MainSingle"
        Me.MainSingleBindingSource.DataSource = Me.RPDataDataSet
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
        'ReportTittleTblBindingSource
        '
        Me.ReportTittleTblBindingSource.DataMember = "ReportTittleTbl"
        Me.ReportTittleTblBindingSource.DataSource = Me.RPDataDataSet
        '
        'ReportFromAndToTblBindingSource
        '
        Me.ReportFromAndToTblBindingSource.DataMember = "ReportFromAndToTbl"
        Me.ReportFromAndToTblBindingSource.DataSource = Me.RPDataDataSet
        '
        'PmrRcptMainBindingSource
        '
        Me.PmrRcptMainBindingSource.DataMember = "PmrRcptMain"
        Me.PmrRcptMainBindingSource.DataSource = Me.RPDataDataSet
        '
        'MainSingleTableAdapter
        '
        Me.MainSingleTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.InvtitleTableAdapter = Nothing
        Me.TableAdapterManager.ItemMasterSettingsTableAdapter = Nothing
        Me.TableAdapterManager.ItemMasterTableAdapter = Nothing
        Me.TableAdapterManager.LedgerMasterTableAdapter = Nothing
        Me.TableAdapterManager.LedgerNamesMasterTableAdapter = Nothing
        Me.TableAdapterManager.LedgerReportTableAdapter = Nothing
        Me.TableAdapterManager.LedgerTypeMasterTableAdapter = Nothing
        Me.TableAdapterManager.MainLastINVTableAdapter = Nothing
        Me.TableAdapterManager.MainSingleTableAdapter = Me.MainSingleTableAdapter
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
        'MainSingleBindingNavigator
        '
        Me.MainSingleBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.MainSingleBindingNavigator.BindingSource = Me.MainSingleBindingSource
        Me.MainSingleBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.MainSingleBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.MainSingleBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.MainSingleBindingNavigatorSaveItem})
        Me.MainSingleBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.MainSingleBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.MainSingleBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.MainSingleBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.MainSingleBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.MainSingleBindingNavigator.Name = "MainSingleBindingNavigator"
        Me.MainSingleBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.MainSingleBindingNavigator.Size = New System.Drawing.Size(1035, 25)
        Me.MainSingleBindingNavigator.TabIndex = 0
        Me.MainSingleBindingNavigator.Text = "BindingNavigator1"
        Me.MainSingleBindingNavigator.Visible = False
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
        'MainSingleBindingNavigatorSaveItem
        '
        Me.MainSingleBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MainSingleBindingNavigatorSaveItem.Image = CType(resources.GetObject("MainSingleBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.MainSingleBindingNavigatorSaveItem.Name = "MainSingleBindingNavigatorSaveItem"
        Me.MainSingleBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.MainSingleBindingNavigatorSaveItem.Text = "Save Data"
        '
        'MainSingleDataGridView
        '
        Me.MainSingleDataGridView.AllowUserToAddRows = False
        Me.MainSingleDataGridView.AllowUserToDeleteRows = False
        Me.MainSingleDataGridView.AutoGenerateColumns = False
        Me.MainSingleDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MainSingleDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn6})
        Me.MainSingleDataGridView.DataSource = Me.MainSingleBindingSource
        Me.MainSingleDataGridView.Location = New System.Drawing.Point(18, 22)
        Me.MainSingleDataGridView.Name = "MainSingleDataGridView"
        Me.MainSingleDataGridView.ReadOnly = True
        Me.MainSingleDataGridView.Size = New System.Drawing.Size(569, 400)
        Me.MainSingleDataGridView.TabIndex = 1
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(16, 66)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(128, 20)
        Me.DateTimePicker1.TabIndex = 210
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(14, 52)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(30, 13)
        Me.Label1.TabIndex = 212
        Me.Label1.Text = "From"
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker2.Location = New System.Drawing.Point(168, 66)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(127, 20)
        Me.DateTimePicker2.TabIndex = 211
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(165, 53)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(20, 13)
        Me.Label2.TabIndex = 213
        Me.Label2.Text = "To"
        '
        'POSTabBtn
        '
        Me.POSTabBtn.BackColor = System.Drawing.Color.Teal
        Me.POSTabBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.POSTabBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.POSTabBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.POSTabBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.POSTabBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.POSTabBtn.ForeColor = System.Drawing.Color.White
        Me.POSTabBtn.Location = New System.Drawing.Point(302, 64)
        Me.POSTabBtn.Name = "POSTabBtn"
        Me.POSTabBtn.Size = New System.Drawing.Size(155, 25)
        Me.POSTabBtn.TabIndex = 313
        Me.POSTabBtn.Text = "Load Report"
        Me.POSTabBtn.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Teal
        Me.Panel1.Controls.Add(Me.HeddNameLabel)
        Me.Panel1.Controls.Add(Me.Button4)
        Me.Panel1.Location = New System.Drawing.Point(-1, -1)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1132, 47)
        Me.Panel1.TabIndex = 314
        '
        'HeddNameLabel
        '
        Me.HeddNameLabel.AutoSize = True
        Me.HeddNameLabel.Font = New System.Drawing.Font("Arial", 15.75!)
        Me.HeddNameLabel.ForeColor = System.Drawing.Color.White
        Me.HeddNameLabel.Location = New System.Drawing.Point(22, 10)
        Me.HeddNameLabel.Name = "HeddNameLabel"
        Me.HeddNameLabel.Size = New System.Drawing.Size(102, 24)
        Me.HeddNameLabel.TabIndex = 209
        Me.HeddNameLabel.Text = "Day Book"
        Me.HeddNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        Me.Button4.Location = New System.Drawing.Point(1041, 0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(91, 47)
        Me.Button4.TabIndex = 41
        Me.Button4.Text = "X"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape2.BorderColor = System.Drawing.Color.Teal
        Me.RectangleShape2.BorderWidth = 6
        Me.RectangleShape2.Location = New System.Drawing.Point(1211, 95)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(35, 44)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1126, 598)
        Me.ShapeContainer1.TabIndex = 315
        Me.ShapeContainer1.TabStop = False
        '
        'IDTextBox2
        '
        Me.IDTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReportFromAndToTblBindingSource, "ID", True))
        Me.IDTextBox2.Location = New System.Drawing.Point(167, 126)
        Me.IDTextBox2.Name = "IDTextBox2"
        Me.IDTextBox2.Size = New System.Drawing.Size(200, 20)
        Me.IDTextBox2.TabIndex = 9
        '
        'ReportFromAndToTextBox
        '
        Me.ReportFromAndToTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReportFromAndToTblBindingSource, "ReportFromAndTo", True))
        Me.ReportFromAndToTextBox.Location = New System.Drawing.Point(167, 152)
        Me.ReportFromAndToTextBox.Name = "ReportFromAndToTextBox"
        Me.ReportFromAndToTextBox.Size = New System.Drawing.Size(200, 20)
        Me.ReportFromAndToTextBox.TabIndex = 11
        '
        'IDTextBox1
        '
        Me.IDTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReportTittleTblBindingSource, "ID", True))
        Me.IDTextBox1.Location = New System.Drawing.Point(162, 245)
        Me.IDTextBox1.Name = "IDTextBox1"
        Me.IDTextBox1.Size = New System.Drawing.Size(200, 20)
        Me.IDTextBox1.TabIndex = 5
        '
        'ReportTittleTextBox
        '
        Me.ReportTittleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReportTittleTblBindingSource, "ReportTittle", True))
        Me.ReportTittleTextBox.Location = New System.Drawing.Point(162, 271)
        Me.ReportTittleTextBox.Name = "ReportTittleTextBox"
        Me.ReportTittleTextBox.Size = New System.Drawing.Size(200, 20)
        Me.ReportTittleTextBox.TabIndex = 7
        '
        'IDTextBox
        '
        Me.IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RptGenTimeTblBindingSource, "ID", True))
        Me.IDTextBox.Location = New System.Drawing.Point(167, 178)
        Me.IDTextBox.Name = "IDTextBox"
        Me.IDTextBox.Size = New System.Drawing.Size(200, 20)
        Me.IDTextBox.TabIndex = 1
        '
        'RPTGenTimeDateTimePicker
        '
        Me.RPTGenTimeDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.RptGenTimeTblBindingSource, "RPTGenTime", True))
        Me.RPTGenTimeDateTimePicker.Location = New System.Drawing.Point(167, 204)
        Me.RPTGenTimeDateTimePicker.Name = "RPTGenTimeDateTimePicker"
        Me.RPTGenTimeDateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.RPTGenTimeDateTimePicker.TabIndex = 3
        '
        'TabControl1
        '
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(1188, 282)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(59, 257)
        Me.TabControl1.TabIndex = 316
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.PmrRcptMainDataGridView)
        Me.TabPage1.Controls.Add(Me.MainSingleDataGridView)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(51, 228)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'PmrRcptMainDataGridView
        '
        Me.PmrRcptMainDataGridView.AllowUserToAddRows = False
        Me.PmrRcptMainDataGridView.AllowUserToDeleteRows = False
        Me.PmrRcptMainDataGridView.AutoGenerateColumns = False
        Me.PmrRcptMainDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PmrRcptMainDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn29})
        Me.PmrRcptMainDataGridView.DataSource = Me.PmrRcptMainBindingSource
        Me.PmrRcptMainDataGridView.Location = New System.Drawing.Point(593, 22)
        Me.PmrRcptMainDataGridView.Name = "PmrRcptMainDataGridView"
        Me.PmrRcptMainDataGridView.ReadOnly = True
        Me.PmrRcptMainDataGridView.Size = New System.Drawing.Size(496, 220)
        Me.PmrRcptMainDataGridView.TabIndex = 1
        '
        'TabPage2
        '
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(960, 363)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'ReportViewer1
        '
        Me.ReportViewer1.BorderStyle = System.Windows.Forms.BorderStyle.None
        ReportDataSource1.Name = "MainBillWise"
        ReportDataSource1.Value = Me.MainSingleBindingSource
        ReportDataSource2.Name = "Company"
        ReportDataSource2.Value = Me.CompanyTblBindingSource
        ReportDataSource3.Name = "GenTime"
        ReportDataSource3.Value = Me.RptGenTimeTblBindingSource
        ReportDataSource4.Name = "ReportTittle"
        ReportDataSource4.Value = Me.ReportTittleTblBindingSource
        ReportDataSource5.Name = "FromTo"
        ReportDataSource5.Value = Me.ReportFromAndToTblBindingSource
        ReportDataSource6.Name = "PMRRCPT"
        ReportDataSource6.Value = Me.PmrRcptMainBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource6)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "RetailPlus.DayBook.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(12, 97)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(1103, 489)
        Me.ReportViewer1.TabIndex = 1
        Me.ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.FullPage
        '
        'CompanyTblTableAdapter
        '
        Me.CompanyTblTableAdapter.ClearBeforeFill = True
        '
        'CompanyTblDataGridView
        '
        Me.CompanyTblDataGridView.AutoGenerateColumns = False
        Me.CompanyTblDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CompanyTblDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn7, Me.DataGridViewImageColumn1, Me.DataGridViewImageColumn2, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22})
        Me.CompanyTblDataGridView.DataSource = Me.CompanyTblBindingSource
        Me.CompanyTblDataGridView.Location = New System.Drawing.Point(99, 20)
        Me.CompanyTblDataGridView.Name = "CompanyTblDataGridView"
        Me.CompanyTblDataGridView.Size = New System.Drawing.Size(256, 91)
        Me.CompanyTblDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "COCompanyName"
        Me.DataGridViewTextBoxColumn4.HeaderText = "COCompanyName"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "COTaxNumber"
        Me.DataGridViewTextBoxColumn5.HeaderText = "COTaxNumber"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "COAddress"
        Me.DataGridViewTextBoxColumn7.HeaderText = "COAddress"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewImageColumn1
        '
        Me.DataGridViewImageColumn1.DataPropertyName = "COSqLogo"
        Me.DataGridViewImageColumn1.HeaderText = "COSqLogo"
        Me.DataGridViewImageColumn1.Name = "DataGridViewImageColumn1"
        '
        'DataGridViewImageColumn2
        '
        Me.DataGridViewImageColumn2.DataPropertyName = "COWideLogo"
        Me.DataGridViewImageColumn2.HeaderText = "COWideLogo"
        Me.DataGridViewImageColumn2.Name = "DataGridViewImageColumn2"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "CoTxt01"
        Me.DataGridViewTextBoxColumn8.HeaderText = "CoTxt01"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "CoTxt2"
        Me.DataGridViewTextBoxColumn9.HeaderText = "CoTxt2"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "CoTxt3"
        Me.DataGridViewTextBoxColumn12.HeaderText = "CoTxt3"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "CoTxt4"
        Me.DataGridViewTextBoxColumn13.HeaderText = "CoTxt4"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "CoTxt5"
        Me.DataGridViewTextBoxColumn14.HeaderText = "CoTxt5"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "CoTxt6"
        Me.DataGridViewTextBoxColumn15.HeaderText = "CoTxt6"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "CoTxt7"
        Me.DataGridViewTextBoxColumn16.HeaderText = "CoTxt7"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "CoTxt8"
        Me.DataGridViewTextBoxColumn17.HeaderText = "CoTxt8"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "CoTxt9"
        Me.DataGridViewTextBoxColumn18.HeaderText = "CoTxt9"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "CoDt1"
        Me.DataGridViewTextBoxColumn19.HeaderText = "CoDt1"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "CoDt2"
        Me.DataGridViewTextBoxColumn20.HeaderText = "CoDt2"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "CoDt3"
        Me.DataGridViewTextBoxColumn21.HeaderText = "CoDt3"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "CoDt4"
        Me.DataGridViewTextBoxColumn22.HeaderText = "CoDt4"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        '
        'RptGenTimeTblTableAdapter
        '
        Me.RptGenTimeTblTableAdapter.ClearBeforeFill = True
        '
        'ReportTittleTblTableAdapter
        '
        Me.ReportTittleTblTableAdapter.ClearBeforeFill = True
        '
        'ReportFromAndToTblTableAdapter
        '
        Me.ReportFromAndToTblTableAdapter.ClearBeforeFill = True
        '
        'DateTimePicker3
        '
        Me.DateTimePicker3.Location = New System.Drawing.Point(155, 297)
        Me.DateTimePicker3.Name = "DateTimePicker3"
        Me.DateTimePicker3.Size = New System.Drawing.Size(200, 20)
        Me.DateTimePicker3.TabIndex = 317
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(IDLabel2)
        Me.GroupBox1.Controls.Add(Me.IDTextBox2)
        Me.GroupBox1.Controls.Add(ReportFromAndToLabel)
        Me.GroupBox1.Controls.Add(Me.ReportFromAndToTextBox)
        Me.GroupBox1.Controls.Add(IDLabel1)
        Me.GroupBox1.Controls.Add(Me.IDTextBox1)
        Me.GroupBox1.Controls.Add(ReportTittleLabel)
        Me.GroupBox1.Controls.Add(Me.ReportTittleTextBox)
        Me.GroupBox1.Controls.Add(IDLabel)
        Me.GroupBox1.Controls.Add(Me.IDTextBox)
        Me.GroupBox1.Controls.Add(RPTGenTimeLabel)
        Me.GroupBox1.Controls.Add(Me.RPTGenTimeDateTimePicker)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker3)
        Me.GroupBox1.Controls.Add(Me.CompanyTblDataGridView)
        Me.GroupBox1.Location = New System.Drawing.Point(1169, 48)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(85, 22)
        Me.GroupBox1.TabIndex = 318
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "GroupBox1"
        '
        'PmrRcptMainTableAdapter
        '
        Me.PmrRcptMainTableAdapter.ClearBeforeFill = True
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "PRDate"
        Me.DataGridViewTextBoxColumn25.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "PRVcNo"
        Me.DataGridViewTextBoxColumn24.HeaderText = "VcNo"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "PRVcMode"
        Me.DataGridViewTextBoxColumn31.HeaderText = "Voucher"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.ReadOnly = True
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "PRSource"
        Me.DataGridViewTextBoxColumn27.HeaderText = "Ledger"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.ReadOnly = True
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "PRLedger"
        Me.DataGridViewTextBoxColumn26.HeaderText = "Ledger"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.ReadOnly = True
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "PRAmount"
        Me.DataGridViewTextBoxColumn29.HeaderText = "Amount"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "MSDate"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "MSVoucherMode"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Voucher"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "MSPurInv"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Inv No"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "MSParty"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Party"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "MSNetAmt"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Amount"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DayBookFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1126, 598)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.DateTimePicker2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.POSTabBtn)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.MainSingleBindingNavigator)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "DayBookFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DayBookFrm"
        CType(Me.MainSingleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RPDataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompanyTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RptGenTimeTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportTittleTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportFromAndToTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PmrRcptMainBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainSingleBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainSingleBindingNavigator.ResumeLayout(False)
        Me.MainSingleBindingNavigator.PerformLayout()
        CType(Me.MainSingleDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.PmrRcptMainDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompanyTblDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RPDataDataSet As RPDataDataSet
    Friend WithEvents MainSingleBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MainSingleTableAdapter As RPDataDataSetTableAdapters.MainSingleTableAdapter
    Friend WithEvents TableAdapterManager As RPDataDataSetTableAdapters.TableAdapterManager
    Friend WithEvents MainSingleBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents MainSingleBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents MainSingleDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents POSTabBtn As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents HeddNameLabel As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents CompanyTblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CompanyTblTableAdapter As RPDataDataSetTableAdapters.CompanyTblTableAdapter
    Friend WithEvents CompanyTblDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewImageColumn1 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewImageColumn2 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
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
    Friend WithEvents RptGenTimeTblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RptGenTimeTblTableAdapter As RPDataDataSetTableAdapters.RptGenTimeTblTableAdapter
    Friend WithEvents IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RPTGenTimeDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents ReportTittleTblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ReportTittleTblTableAdapter As RPDataDataSetTableAdapters.ReportTittleTblTableAdapter
    Friend WithEvents IDTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ReportTittleTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ReportFromAndToTblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ReportFromAndToTblTableAdapter As RPDataDataSetTableAdapters.ReportFromAndToTblTableAdapter
    Friend WithEvents IDTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents ReportFromAndToTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DateTimePicker3 As System.Windows.Forms.DateTimePicker
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents PmrRcptMainBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PmrRcptMainTableAdapter As RPDataDataSetTableAdapters.PmrRcptMainTableAdapter
    Friend WithEvents PmrRcptMainDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
