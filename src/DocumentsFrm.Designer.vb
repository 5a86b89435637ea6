<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DocumentsFrm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DocumentsFrm))
        Me.AttachBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RPDataDataSet = New RetailPlus.RPDataDataSet()
        Me.AttachTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.AttachTableAdapter()
        Me.TableAdapterManager = New RetailPlus.RPDataDataSetTableAdapters.TableAdapterManager()
        Me.AttachBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.AttachBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.AttachDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewImageColumn1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewImageColumn2 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewImageColumn3 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewImageColumn4 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewImageColumn5 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.AtcVcnoTxt = New System.Windows.Forms.TextBox()
        Me.AttachVcTittle = New System.Windows.Forms.ComboBox()
        Me.LedgerNamesMasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AttachDataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewImageColumn6 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.AtcAttachPictureBox = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.TittleHead = New System.Windows.Forms.Label()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.SrchBtn = New System.Windows.Forms.Button()
        Me.PrintBtn = New System.Windows.Forms.Button()
        Me.AttachBtn = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.SaveBtn = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.DelBtn = New System.Windows.Forms.Button()
        Me.LedgerNamesMasterTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.LedgerNamesMasterTableAdapter()
        Me.AttachHead = New System.Windows.Forms.TextBox()
        Me.HeadCombo = New System.Windows.Forms.ComboBox()
        CType(Me.AttachBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RPDataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AttachBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AttachBindingNavigator.SuspendLayout()
        CType(Me.AttachDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerNamesMasterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AttachDataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AtcAttachPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'AttachBindingSource
        '
        Me.AttachBindingSource.DataMember = "Attach"
        Me.AttachBindingSource.DataSource = Me.RPDataDataSet
        '
        'RPDataDataSet
        '
        Me.RPDataDataSet.DataSetName = "RPDataDataSet"
        Me.RPDataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AttachTableAdapter
        '
        Me.AttachTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.ACGroupMasterTableAdapter = Nothing
        Me.TableAdapterManager.ApplicationSettingsTableAdapter = Nothing
        Me.TableAdapterManager.AttachTableAdapter = Me.AttachTableAdapter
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
        Me.TableAdapterManager.ThmMainTableAdapter = Nothing
        Me.TableAdapterManager.UnitConversionTableAdapter = Nothing
        Me.TableAdapterManager.UnitMasterTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = RetailPlus.RPDataDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.UserPermissionsTableAdapter = Nothing
        Me.TableAdapterManager.UserSingleTableAdapter = Nothing
        Me.TableAdapterManager.VCNoteMasterTableAdapter = Nothing
        Me.TableAdapterManager.VoucherSettingsTableAdapter = Nothing
        '
        'AttachBindingNavigator
        '
        Me.AttachBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.AttachBindingNavigator.BindingSource = Me.AttachBindingSource
        Me.AttachBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.AttachBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.AttachBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.AttachBindingNavigatorSaveItem})
        Me.AttachBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.AttachBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.AttachBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.AttachBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.AttachBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.AttachBindingNavigator.Name = "AttachBindingNavigator"
        Me.AttachBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.AttachBindingNavigator.Size = New System.Drawing.Size(966, 25)
        Me.AttachBindingNavigator.TabIndex = 0
        Me.AttachBindingNavigator.Text = "BindingNavigator1"
        Me.AttachBindingNavigator.Visible = False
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
        'AttachBindingNavigatorSaveItem
        '
        Me.AttachBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.AttachBindingNavigatorSaveItem.Image = CType(resources.GetObject("AttachBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.AttachBindingNavigatorSaveItem.Name = "AttachBindingNavigatorSaveItem"
        Me.AttachBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.AttachBindingNavigatorSaveItem.Text = "Save Data"
        '
        'AttachDataGridView
        '
        Me.AttachDataGridView.AutoGenerateColumns = False
        Me.AttachDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.AttachDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewImageColumn1, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewImageColumn2, Me.DataGridViewImageColumn3, Me.DataGridViewImageColumn4, Me.DataGridViewImageColumn5})
        Me.AttachDataGridView.DataSource = Me.AttachBindingSource
        Me.AttachDataGridView.Location = New System.Drawing.Point(1023, 43)
        Me.AttachDataGridView.Name = "AttachDataGridView"
        Me.AttachDataGridView.Size = New System.Drawing.Size(50, 136)
        Me.AttachDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "AtcDate"
        Me.DataGridViewTextBoxColumn2.HeaderText = "AtcDate"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "AtcVcNo"
        Me.DataGridViewTextBoxColumn3.HeaderText = "AtcVcNo"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "AtcVcTittle"
        Me.DataGridViewTextBoxColumn4.HeaderText = "AtcVcTittle"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "AtcHead"
        Me.DataGridViewTextBoxColumn5.HeaderText = "AtcHead"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewImageColumn1
        '
        Me.DataGridViewImageColumn1.DataPropertyName = "AtcAttach"
        Me.DataGridViewImageColumn1.HeaderText = "AtcAttach"
        Me.DataGridViewImageColumn1.Name = "DataGridViewImageColumn1"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "AtcTxt01"
        Me.DataGridViewTextBoxColumn6.HeaderText = "AtcTxt01"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "AtcTxt2"
        Me.DataGridViewTextBoxColumn7.HeaderText = "AtcTxt2"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "AtcTxt3"
        Me.DataGridViewTextBoxColumn8.HeaderText = "AtcTxt3"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "AtcTxt4"
        Me.DataGridViewTextBoxColumn9.HeaderText = "AtcTxt4"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "AtcTxt5"
        Me.DataGridViewTextBoxColumn10.HeaderText = "AtcTxt5"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewImageColumn2
        '
        Me.DataGridViewImageColumn2.DataPropertyName = "AtcAtc1"
        Me.DataGridViewImageColumn2.HeaderText = "AtcAtc1"
        Me.DataGridViewImageColumn2.Name = "DataGridViewImageColumn2"
        '
        'DataGridViewImageColumn3
        '
        Me.DataGridViewImageColumn3.DataPropertyName = "AtcAtc2"
        Me.DataGridViewImageColumn3.HeaderText = "AtcAtc2"
        Me.DataGridViewImageColumn3.Name = "DataGridViewImageColumn3"
        '
        'DataGridViewImageColumn4
        '
        Me.DataGridViewImageColumn4.DataPropertyName = "AtcAtc3"
        Me.DataGridViewImageColumn4.HeaderText = "AtcAtc3"
        Me.DataGridViewImageColumn4.Name = "DataGridViewImageColumn4"
        '
        'DataGridViewImageColumn5
        '
        Me.DataGridViewImageColumn5.DataPropertyName = "AtcAtc4"
        Me.DataGridViewImageColumn5.HeaderText = "AtcAtc4"
        Me.DataGridViewImageColumn5.Name = "DataGridViewImageColumn5"
        '
        'AtcVcnoTxt
        '
        Me.AtcVcnoTxt.Location = New System.Drawing.Point(12, 64)
        Me.AtcVcnoTxt.Name = "AtcVcnoTxt"
        Me.AtcVcnoTxt.Size = New System.Drawing.Size(116, 20)
        Me.AtcVcnoTxt.TabIndex = 2
        Me.AtcVcnoTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AttachVcTittle
        '
        Me.AttachVcTittle.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.AttachVcTittle.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.AttachVcTittle.FormattingEnabled = True
        Me.AttachVcTittle.Items.AddRange(New Object() {"Purchase", "Sales", "Purchase Return", "Payment", "Purchase Order", "Opening Stock", "Stock Adjustment(Stock IN)", "Stock Adjustment(Stock Out)", "Sales Return", "Sales Order", "Quotation", "Delivery Note", "Receipt Note", "Receipt", "Contra", "Sales Enquiry", "Debit Note", "Credit Note", "Journal", "OrderTaking", "JobCard", "Sales POS Touch", "Sales POS Barcode", "Sales Advanced", "Customer Head", "Supplier Head", "Employee Head", "Income Head", "Expense Head", "Cash Head", "Bank Head"})
        Me.AttachVcTittle.Location = New System.Drawing.Point(133, 64)
        Me.AttachVcTittle.Name = "AttachVcTittle"
        Me.AttachVcTittle.Size = New System.Drawing.Size(209, 21)
        Me.AttachVcTittle.TabIndex = 3
        '
        'LedgerNamesMasterBindingSource
        '
        Me.LedgerNamesMasterBindingSource.DataMember = "LedgerNamesMaster"
        Me.LedgerNamesMasterBindingSource.DataSource = Me.RPDataDataSet
        '
        'AttachDataGridView1
        '
        Me.AttachDataGridView1.AllowUserToDeleteRows = False
        Me.AttachDataGridView1.AutoGenerateColumns = False
        Me.AttachDataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.AttachDataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AttachDataGridView1.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Raised
        Me.AttachDataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.AttachDataGridView1.ColumnHeadersVisible = False
        Me.AttachDataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewImageColumn6})
        Me.AttachDataGridView1.DataSource = Me.AttachBindingSource
        Me.AttachDataGridView1.Location = New System.Drawing.Point(520, 104)
        Me.AttachDataGridView1.Name = "AttachDataGridView1"
        Me.AttachDataGridView1.ReadOnly = True
        Me.AttachDataGridView1.RowHeadersVisible = False
        Me.AttachDataGridView1.Size = New System.Drawing.Size(136, 300)
        Me.AttachDataGridView1.TabIndex = 5
        '
        'DataGridViewImageColumn6
        '
        Me.DataGridViewImageColumn6.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewImageColumn6.DataPropertyName = "AtcAttach"
        Me.DataGridViewImageColumn6.HeaderText = "AtcAttach"
        Me.DataGridViewImageColumn6.ImageLayout = System.Windows.Forms.DataGridViewImageCellLayout.Stretch
        Me.DataGridViewImageColumn6.Name = "DataGridViewImageColumn6"
        Me.DataGridViewImageColumn6.ReadOnly = True
        '
        'AtcAttachPictureBox
        '
        Me.AtcAttachPictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.AttachBindingSource, "AtcAttach", True))
        Me.AtcAttachPictureBox.Location = New System.Drawing.Point(12, 104)
        Me.AtcAttachPictureBox.Name = "AtcAttachPictureBox"
        Me.AtcAttachPictureBox.Size = New System.Drawing.Size(502, 442)
        Me.AtcAttachPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.AtcAttachPictureBox.TabIndex = 8
        Me.AtcAttachPictureBox.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(1023, 185)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(50, 41)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 9
        Me.PictureBox1.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Teal
        Me.Panel2.Controls.Add(Me.Button5)
        Me.Panel2.Controls.Add(Me.TittleHead)
        Me.Panel2.Location = New System.Drawing.Point(0, -1)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(593, 44)
        Me.Panel2.TabIndex = 172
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
        Me.Button5.Location = New System.Drawing.Point(3, 4)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(42, 36)
        Me.Button5.TabIndex = 190
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.UseVisualStyleBackColor = False
        '
        'TittleHead
        '
        Me.TittleHead.AutoSize = True
        Me.TittleHead.Font = New System.Drawing.Font("Arial", 15.75!)
        Me.TittleHead.ForeColor = System.Drawing.Color.White
        Me.TittleHead.Location = New System.Drawing.Point(55, 10)
        Me.TittleHead.Name = "TittleHead"
        Me.TittleHead.Size = New System.Drawing.Size(169, 24)
        Me.TittleHead.TabIndex = 44
        Me.TittleHead.Text = "Attach Document"
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape2.BorderColor = System.Drawing.Color.Teal
        Me.RectangleShape2.BorderWidth = 6
        Me.RectangleShape2.Location = New System.Drawing.Point(754, 347)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(117, 25)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(665, 558)
        Me.ShapeContainer1.TabIndex = 173
        Me.ShapeContainer1.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(9, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(87, 13)
        Me.Label1.TabIndex = 174
        Me.Label1.Text = "Voucher Number"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(130, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(47, 13)
        Me.Label2.TabIndex = 175
        Me.Label2.Text = "Voucher"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(343, 50)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(33, 13)
        Me.Label3.TabIndex = 176
        Me.Label3.Text = "Head"
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Teal
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Arial", 15.75!)
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(594, 0)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 43)
        Me.Button3.TabIndex = 336
        Me.Button3.Text = "X"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'SrchBtn
        '
        Me.SrchBtn.BackColor = System.Drawing.Color.Teal
        Me.SrchBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SrchBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.SrchBtn.FlatAppearance.BorderSize = 0
        Me.SrchBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.SrchBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.SrchBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SrchBtn.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.SrchBtn.ForeColor = System.Drawing.Color.White
        Me.SrchBtn.Image = CType(resources.GetObject("SrchBtn.Image"), System.Drawing.Image)
        Me.SrchBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SrchBtn.Location = New System.Drawing.Point(563, 61)
        Me.SrchBtn.Name = "SrchBtn"
        Me.SrchBtn.Size = New System.Drawing.Size(93, 25)
        Me.SrchBtn.TabIndex = 353
        Me.SrchBtn.Text = "Search"
        Me.SrchBtn.UseVisualStyleBackColor = False
        '
        'PrintBtn
        '
        Me.PrintBtn.BackColor = System.Drawing.Color.Teal
        Me.PrintBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PrintBtn.Enabled = False
        Me.PrintBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.PrintBtn.FlatAppearance.BorderSize = 0
        Me.PrintBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.PrintBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.PrintBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PrintBtn.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintBtn.ForeColor = System.Drawing.Color.White
        Me.PrintBtn.Image = CType(resources.GetObject("PrintBtn.Image"), System.Drawing.Image)
        Me.PrintBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PrintBtn.Location = New System.Drawing.Point(968, 425)
        Me.PrintBtn.Name = "PrintBtn"
        Me.PrintBtn.Size = New System.Drawing.Size(136, 32)
        Me.PrintBtn.TabIndex = 354
        Me.PrintBtn.Text = "Print"
        Me.PrintBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PrintBtn.UseVisualStyleBackColor = False
        '
        'AttachBtn
        '
        Me.AttachBtn.BackColor = System.Drawing.Color.Teal
        Me.AttachBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.AttachBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.AttachBtn.FlatAppearance.BorderSize = 0
        Me.AttachBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.AttachBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.AttachBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AttachBtn.Font = New System.Drawing.Font("Arial", 14.25!)
        Me.AttachBtn.ForeColor = System.Drawing.Color.White
        Me.AttachBtn.Image = CType(resources.GetObject("AttachBtn.Image"), System.Drawing.Image)
        Me.AttachBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.AttachBtn.Location = New System.Drawing.Point(520, 410)
        Me.AttachBtn.Name = "AttachBtn"
        Me.AttachBtn.Size = New System.Drawing.Size(136, 32)
        Me.AttachBtn.TabIndex = 355
        Me.AttachBtn.Text = " Attach"
        Me.AttachBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.AttachBtn.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Teal
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(-9, 93)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(710, 5)
        Me.Button1.TabIndex = 356
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = False
        '
        'SaveBtn
        '
        Me.SaveBtn.BackColor = System.Drawing.Color.Teal
        Me.SaveBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SaveBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.SaveBtn.FlatAppearance.BorderSize = 0
        Me.SaveBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.SaveBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.SaveBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SaveBtn.Font = New System.Drawing.Font("Arial", 14.25!)
        Me.SaveBtn.ForeColor = System.Drawing.Color.White
        Me.SaveBtn.Image = CType(resources.GetObject("SaveBtn.Image"), System.Drawing.Image)
        Me.SaveBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SaveBtn.Location = New System.Drawing.Point(520, 443)
        Me.SaveBtn.Name = "SaveBtn"
        Me.SaveBtn.Size = New System.Drawing.Size(136, 32)
        Me.SaveBtn.TabIndex = 357
        Me.SaveBtn.Text = "Save"
        Me.SaveBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SaveBtn.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Teal
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button2.Location = New System.Drawing.Point(520, 476)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(136, 32)
        Me.Button2.TabIndex = 358
        Me.Button2.Text = "Download"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = False
        '
        'DelBtn
        '
        Me.DelBtn.BackColor = System.Drawing.Color.Teal
        Me.DelBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.DelBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.DelBtn.FlatAppearance.BorderSize = 0
        Me.DelBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.DelBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.DelBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DelBtn.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DelBtn.ForeColor = System.Drawing.Color.White
        Me.DelBtn.Image = CType(resources.GetObject("DelBtn.Image"), System.Drawing.Image)
        Me.DelBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.DelBtn.Location = New System.Drawing.Point(520, 509)
        Me.DelBtn.Name = "DelBtn"
        Me.DelBtn.Size = New System.Drawing.Size(136, 32)
        Me.DelBtn.TabIndex = 359
        Me.DelBtn.Text = "Delete"
        Me.DelBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DelBtn.UseVisualStyleBackColor = False
        '
        'LedgerNamesMasterTableAdapter
        '
        Me.LedgerNamesMasterTableAdapter.ClearBeforeFill = True
        '
        'AttachHead
        '
        Me.AttachHead.Location = New System.Drawing.Point(345, 64)
        Me.AttachHead.Name = "AttachHead"
        Me.AttachHead.Size = New System.Drawing.Size(212, 20)
        Me.AttachHead.TabIndex = 360
        '
        'HeadCombo
        '
        Me.HeadCombo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.HeadCombo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.HeadCombo.DataSource = Me.LedgerNamesMasterBindingSource
        Me.HeadCombo.DisplayMember = "LedgerName"
        Me.HeadCombo.FormattingEnabled = True
        Me.HeadCombo.Location = New System.Drawing.Point(345, 64)
        Me.HeadCombo.Name = "HeadCombo"
        Me.HeadCombo.Size = New System.Drawing.Size(212, 21)
        Me.HeadCombo.TabIndex = 361
        Me.HeadCombo.Visible = False
        '
        'DocumentsFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(665, 558)
        Me.Controls.Add(Me.HeadCombo)
        Me.Controls.Add(Me.AttachHead)
        Me.Controls.Add(Me.DelBtn)
        Me.Controls.Add(Me.PrintBtn)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.SaveBtn)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.AttachBtn)
        Me.Controls.Add(Me.SrchBtn)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.AtcVcnoTxt)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.AttachVcTittle)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.AtcAttachPictureBox)
        Me.Controls.Add(Me.AttachDataGridView1)
        Me.Controls.Add(Me.AttachDataGridView)
        Me.Controls.Add(Me.AttachBindingNavigator)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "DocumentsFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DocumentsFrm"
        CType(Me.AttachBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RPDataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AttachBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AttachBindingNavigator.ResumeLayout(False)
        Me.AttachBindingNavigator.PerformLayout()
        CType(Me.AttachDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerNamesMasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AttachDataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AtcAttachPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RPDataDataSet As RetailPlus.RPDataDataSet
    Friend WithEvents AttachBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AttachTableAdapter As RetailPlus.RPDataDataSetTableAdapters.AttachTableAdapter
    Friend WithEvents TableAdapterManager As RetailPlus.RPDataDataSetTableAdapters.TableAdapterManager
    Friend WithEvents AttachBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents AttachBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents AttachDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewImageColumn1 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewImageColumn2 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewImageColumn3 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewImageColumn4 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewImageColumn5 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents AtcVcnoTxt As System.Windows.Forms.TextBox
    Friend WithEvents AttachVcTittle As System.Windows.Forms.ComboBox
    Friend WithEvents AttachDataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents AtcAttachPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents DataGridViewImageColumn6 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents TittleHead As System.Windows.Forms.Label
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents SrchBtn As System.Windows.Forms.Button
    Friend WithEvents PrintBtn As System.Windows.Forms.Button
    Friend WithEvents AttachBtn As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents SaveBtn As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents DelBtn As System.Windows.Forms.Button
    Friend WithEvents LedgerNamesMasterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LedgerNamesMasterTableAdapter As RetailPlus.RPDataDataSetTableAdapters.LedgerNamesMasterTableAdapter
    Friend WithEvents AttachHead As System.Windows.Forms.TextBox
    Friend WithEvents HeadCombo As System.Windows.Forms.ComboBox
End Class
