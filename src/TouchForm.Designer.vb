Partial Class TouchForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim CategoryNameLabel As System.Windows.Forms.Label
        Dim ItemCodeLabel As System.Windows.Forms.Label
        Dim ItemSalePriceLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TouchForm))
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle42 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle43 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle44 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle45 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle46 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle47 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim TileViewItemElement1 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement2 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement3 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Me.TileViewColumn3 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn8 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn12 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn6 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.RPDataDataSet = New RetailPlus.RPDataDataSet()
        Me.ItemMasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ItemMasterTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.ItemMasterTableAdapter()
        Me.TableAdapterManager = New RetailPlus.RPDataDataSetTableAdapters.TableAdapterManager()
        Me.CategoryMasterTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.CategoryMasterTableAdapter()
        Me.ItemMasterBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.ItemMasterBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.ItemMasterDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemUnit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemTaxPer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemPurchaseTaxPer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemCategory = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemMode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemImage = New System.Windows.Forms.DataGridViewImageColumn()
        Me.CategoryMasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CategoryMasterDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CategoryNameTextBox = New System.Windows.Forms.TextBox()
        Me.ItemSearchModeComboBox = New System.Windows.Forms.ComboBox()
        Me.SearchText2 = New System.Windows.Forms.TextBox()
        Me.ItemCodeTextBox = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.ItemImagePictureBox = New System.Windows.Forms.PictureBox()
        Me.ItemCodeLabel2 = New System.Windows.Forms.Label()
        Me.ItemNameLabel1 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.TileView1 = New DevExpress.XtraGrid.Views.Tile.TileView()
        Me.TileViewColumn1 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn2 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn4 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn5 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn7 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn9 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn10 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn11 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn13 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn14 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn15 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn16 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn17 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn18 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colItemCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colItemName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colItemUnit = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colItemCategory = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colItemAvailableQty = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colItemCostPrice = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colItemSalePrice = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colItemWholeSalePrice = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colItemTaxPer = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colItemMode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colItemImage = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colItemDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colItemMinQty = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colItemCostWTax = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colItemSaleWTax = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colItemWholeWTax = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.TileView2 = New DevExpress.XtraGrid.Views.Tile.TileView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.LayoutView1 = New DevExpress.XtraGrid.Views.Layout.LayoutView()
        Me.LayoutViewColumn1 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_TileViewColumn1 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.LayoutViewColumn2 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_TileViewColumn2 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.LayoutViewColumn3 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_TileViewColumn3 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.LayoutViewColumn4 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_TileViewColumn4 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.LayoutViewColumn5 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_TileViewColumn5 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.LayoutViewColumn6 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_TileViewColumn6 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.LayoutViewColumn7 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_TileViewColumn7 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.LayoutViewColumn8 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_TileViewColumn8 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.LayoutViewColumn9 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_TileViewColumn9 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.LayoutViewColumn10 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_TileViewColumn10 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.LayoutViewColumn11 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_TileViewColumn11 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.LayoutViewColumn12 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_TileViewColumn12 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.LayoutViewColumn13 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_TileViewColumn13 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.LayoutViewColumn14 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_TileViewColumn14 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.LayoutViewColumn15 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_TileViewColumn15 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.LayoutViewColumn16 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_TileViewColumn16 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.LayoutViewColumn17 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_TileViewColumn17 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.LayoutViewCard1 = New DevExpress.XtraGrid.Views.Layout.LayoutViewCard()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ItemSalePriceTextBox = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        CategoryNameLabel = New System.Windows.Forms.Label()
        ItemCodeLabel = New System.Windows.Forms.Label()
        ItemSalePriceLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        CType(Me.RPDataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemMasterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemMasterBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ItemMasterBindingNavigator.SuspendLayout()
        CType(Me.ItemMasterDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CategoryMasterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CategoryMasterDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemImagePictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TileView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TileView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_TileViewColumn1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_TileViewColumn2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_TileViewColumn3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_TileViewColumn4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_TileViewColumn5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_TileViewColumn6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_TileViewColumn7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_TileViewColumn8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_TileViewColumn9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_TileViewColumn10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_TileViewColumn11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_TileViewColumn12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_TileViewColumn13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_TileViewColumn14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_TileViewColumn15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_TileViewColumn16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_TileViewColumn17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutViewCard1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CategoryNameLabel
        '
        CategoryNameLabel.AutoSize = True
        CategoryNameLabel.Location = New System.Drawing.Point(1090, 236)
        CategoryNameLabel.Name = "CategoryNameLabel"
        CategoryNameLabel.Size = New System.Drawing.Size(83, 13)
        CategoryNameLabel.TabIndex = 3
        CategoryNameLabel.Text = "Category Name:"
        '
        'ItemCodeLabel
        '
        ItemCodeLabel.AutoSize = True
        ItemCodeLabel.Location = New System.Drawing.Point(1102, 173)
        ItemCodeLabel.Name = "ItemCodeLabel"
        ItemCodeLabel.Size = New System.Drawing.Size(58, 13)
        ItemCodeLabel.TabIndex = 356
        ItemCodeLabel.Text = "Item Code:"
        '
        'ItemSalePriceLabel
        '
        ItemSalePriceLabel.AutoSize = True
        ItemSalePriceLabel.BackColor = System.Drawing.Color.White
        ItemSalePriceLabel.Location = New System.Drawing.Point(688, 412)
        ItemSalePriceLabel.Name = "ItemSalePriceLabel"
        ItemSalePriceLabel.Size = New System.Drawing.Size(31, 13)
        ItemSalePriceLabel.TabIndex = 0
        ItemSalePriceLabel.Text = "Price"
        ItemSalePriceLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.BackColor = System.Drawing.Color.White
        Label1.Location = New System.Drawing.Point(689, 339)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(23, 13)
        Label1.TabIndex = 362
        Label1.Text = "Qty"
        Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TileViewColumn3
        '
        Me.TileViewColumn3.FieldName = "ItemName"
        Me.TileViewColumn3.Name = "TileViewColumn3"
        Me.TileViewColumn3.Visible = True
        Me.TileViewColumn3.VisibleIndex = 2
        '
        'TileViewColumn8
        '
        Me.TileViewColumn8.FieldName = "ItemSalePrice"
        Me.TileViewColumn8.Name = "TileViewColumn8"
        Me.TileViewColumn8.Visible = True
        Me.TileViewColumn8.VisibleIndex = 7
        '
        'TileViewColumn12
        '
        Me.TileViewColumn12.FieldName = "ItemImage"
        Me.TileViewColumn12.Name = "TileViewColumn12"
        Me.TileViewColumn12.Visible = True
        Me.TileViewColumn12.VisibleIndex = 11
        '
        'TileViewColumn6
        '
        Me.TileViewColumn6.FieldName = "ItemAvailableQty"
        Me.TileViewColumn6.Name = "TileViewColumn6"
        Me.TileViewColumn6.Visible = True
        Me.TileViewColumn6.VisibleIndex = 5
        '
        'RPDataDataSet
        '
        Me.RPDataDataSet.DataSetName = "RPDataDataSet"
        Me.RPDataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.TableAdapterManager.CategoryMasterTableAdapter = Me.CategoryMasterTableAdapter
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
        Me.TableAdapterManager.ItemMasterTableAdapter = Me.ItemMasterTableAdapter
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
        'CategoryMasterTableAdapter
        '
        Me.CategoryMasterTableAdapter.ClearBeforeFill = True
        '
        'ItemMasterBindingNavigator
        '
        Me.ItemMasterBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.ItemMasterBindingNavigator.BindingSource = Me.ItemMasterBindingSource
        Me.ItemMasterBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.ItemMasterBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.ItemMasterBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.ItemMasterBindingNavigatorSaveItem})
        Me.ItemMasterBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.ItemMasterBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.ItemMasterBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.ItemMasterBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.ItemMasterBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.ItemMasterBindingNavigator.Name = "ItemMasterBindingNavigator"
        Me.ItemMasterBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.ItemMasterBindingNavigator.Size = New System.Drawing.Size(866, 25)
        Me.ItemMasterBindingNavigator.TabIndex = 0
        Me.ItemMasterBindingNavigator.Text = "BindingNavigator1"
        Me.ItemMasterBindingNavigator.Visible = False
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
        'ItemMasterBindingNavigatorSaveItem
        '
        Me.ItemMasterBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ItemMasterBindingNavigatorSaveItem.Image = CType(resources.GetObject("ItemMasterBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.ItemMasterBindingNavigatorSaveItem.Name = "ItemMasterBindingNavigatorSaveItem"
        Me.ItemMasterBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.ItemMasterBindingNavigatorSaveItem.Text = "Save Data"
        '
        'ItemMasterDataGridView
        '
        Me.ItemMasterDataGridView.AutoGenerateColumns = False
        Me.ItemMasterDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.ItemMasterDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ItemMasterDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.ItemMasterDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.ItemMasterDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ItemMasterDataGridView.ColumnHeadersVisible = False
        Me.ItemMasterDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.ItemUnit, Me.ItemTaxPer, Me.ItemPurchaseTaxPer, Me.ItemCategory, Me.ItemMode, Me.ItemImage})
        Me.ItemMasterDataGridView.DataSource = Me.ItemMasterBindingSource
        DataGridViewCellStyle41.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle41.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle41.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle41.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle41.SelectionBackColor = System.Drawing.Color.Teal
        DataGridViewCellStyle41.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle41.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ItemMasterDataGridView.DefaultCellStyle = DataGridViewCellStyle41
        Me.ItemMasterDataGridView.Location = New System.Drawing.Point(1066, 51)
        Me.ItemMasterDataGridView.Name = "ItemMasterDataGridView"
        Me.ItemMasterDataGridView.RowHeadersVisible = False
        Me.ItemMasterDataGridView.RowTemplate.Height = 50
        Me.ItemMasterDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ItemMasterDataGridView.Size = New System.Drawing.Size(176, 93)
        Me.ItemMasterDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "ItemCode"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Item Code"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Visible = False
        Me.DataGridViewTextBoxColumn2.Width = 150
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "ItemName"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Item Name"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 350
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "ItemCostPrice"
        DataGridViewCellStyle42.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle42.Format = "N2"
        DataGridViewCellStyle42.NullValue = "0"
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle42
        Me.DataGridViewTextBoxColumn7.HeaderText = "CostPrice"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Visible = False
        Me.DataGridViewTextBoxColumn7.Width = 95
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "ItemSalePrice"
        DataGridViewCellStyle43.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle43.Format = "N2"
        DataGridViewCellStyle43.NullValue = "0"
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle43
        Me.DataGridViewTextBoxColumn8.HeaderText = "SalePrice"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Width = 95
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "ItemWholeSalePrice"
        DataGridViewCellStyle44.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle44.Format = "N2"
        DataGridViewCellStyle44.NullValue = "0"
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle44
        Me.DataGridViewTextBoxColumn9.HeaderText = "WholeSalePrice"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Visible = False
        Me.DataGridViewTextBoxColumn9.Width = 95
        '
        'ItemUnit
        '
        Me.ItemUnit.DataPropertyName = "ItemUnit"
        Me.ItemUnit.HeaderText = "ItemUnit"
        Me.ItemUnit.Name = "ItemUnit"
        Me.ItemUnit.Visible = False
        '
        'ItemTaxPer
        '
        Me.ItemTaxPer.DataPropertyName = "ItemTaxPer"
        DataGridViewCellStyle45.Format = "N2"
        DataGridViewCellStyle45.NullValue = "0"
        Me.ItemTaxPer.DefaultCellStyle = DataGridViewCellStyle45
        Me.ItemTaxPer.HeaderText = "ItemTaxPer"
        Me.ItemTaxPer.Name = "ItemTaxPer"
        Me.ItemTaxPer.Visible = False
        '
        'ItemPurchaseTaxPer
        '
        Me.ItemPurchaseTaxPer.DataPropertyName = "ItemPurchaseTaxPer"
        DataGridViewCellStyle46.Format = "N2"
        DataGridViewCellStyle46.NullValue = "0"
        Me.ItemPurchaseTaxPer.DefaultCellStyle = DataGridViewCellStyle46
        Me.ItemPurchaseTaxPer.HeaderText = "ItemPurchaseTaxPer"
        Me.ItemPurchaseTaxPer.Name = "ItemPurchaseTaxPer"
        Me.ItemPurchaseTaxPer.Visible = False
        '
        'ItemCategory
        '
        Me.ItemCategory.DataPropertyName = "ItemCategory"
        Me.ItemCategory.HeaderText = "ItemCategory"
        Me.ItemCategory.Name = "ItemCategory"
        Me.ItemCategory.Visible = False
        '
        'ItemMode
        '
        Me.ItemMode.DataPropertyName = "ItemMode"
        Me.ItemMode.HeaderText = "ItemMode"
        Me.ItemMode.Name = "ItemMode"
        Me.ItemMode.Visible = False
        '
        'ItemImage
        '
        Me.ItemImage.DataPropertyName = "ItemImage"
        Me.ItemImage.HeaderText = "ItemImage"
        Me.ItemImage.ImageLayout = System.Windows.Forms.DataGridViewImageCellLayout.Stretch
        Me.ItemImage.Name = "ItemImage"
        Me.ItemImage.Width = 50
        '
        'CategoryMasterBindingSource
        '
        Me.CategoryMasterBindingSource.DataMember = "CategoryMaster"
        Me.CategoryMasterBindingSource.DataSource = Me.RPDataDataSet
        '
        'CategoryMasterDataGridView
        '
        Me.CategoryMasterDataGridView.AllowUserToAddRows = False
        Me.CategoryMasterDataGridView.AllowUserToDeleteRows = False
        Me.CategoryMasterDataGridView.AutoGenerateColumns = False
        Me.CategoryMasterDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.CategoryMasterDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CategoryMasterDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.CategoryMasterDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CategoryMasterDataGridView.ColumnHeadersVisible = False
        Me.CategoryMasterDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn4})
        Me.CategoryMasterDataGridView.DataSource = Me.CategoryMasterBindingSource
        DataGridViewCellStyle47.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle47.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle47.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle47.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle47.SelectionBackColor = System.Drawing.Color.Red
        DataGridViewCellStyle47.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle47.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.CategoryMasterDataGridView.DefaultCellStyle = DataGridViewCellStyle47
        Me.CategoryMasterDataGridView.Location = New System.Drawing.Point(11, 9)
        Me.CategoryMasterDataGridView.Name = "CategoryMasterDataGridView"
        Me.CategoryMasterDataGridView.ReadOnly = True
        Me.CategoryMasterDataGridView.RowHeadersVisible = False
        Me.CategoryMasterDataGridView.RowTemplate.Height = 50
        Me.CategoryMasterDataGridView.Size = New System.Drawing.Size(180, 577)
        Me.CategoryMasterDataGridView.TabIndex = 2
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "CategoryName"
        Me.DataGridViewTextBoxColumn4.HeaderText = "CategoryName"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 150
        '
        'CategoryNameTextBox
        '
        Me.CategoryNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CategoryMasterBindingSource, "CategoryName", True))
        Me.CategoryNameTextBox.Location = New System.Drawing.Point(1093, 252)
        Me.CategoryNameTextBox.Name = "CategoryNameTextBox"
        Me.CategoryNameTextBox.Size = New System.Drawing.Size(149, 20)
        Me.CategoryNameTextBox.TabIndex = 4
        '
        'ItemSearchModeComboBox
        '
        Me.ItemSearchModeComboBox.BackColor = System.Drawing.Color.White
        Me.ItemSearchModeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ItemSearchModeComboBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ItemSearchModeComboBox.ForeColor = System.Drawing.Color.Black
        Me.ItemSearchModeComboBox.FormattingEnabled = True
        Me.ItemSearchModeComboBox.Items.AddRange(New Object() {"Smart Search", "Item Code Search", "Barcode Scan"})
        Me.ItemSearchModeComboBox.Location = New System.Drawing.Point(555, 15)
        Me.ItemSearchModeComboBox.Name = "ItemSearchModeComboBox"
        Me.ItemSearchModeComboBox.Size = New System.Drawing.Size(114, 21)
        Me.ItemSearchModeComboBox.TabIndex = 352
        '
        'SearchText2
        '
        Me.SearchText2.Font = New System.Drawing.Font("Arial", 15.75!)
        Me.SearchText2.Location = New System.Drawing.Point(194, 9)
        Me.SearchText2.Name = "SearchText2"
        Me.SearchText2.Size = New System.Drawing.Size(486, 32)
        Me.SearchText2.TabIndex = 353
        '
        'ItemCodeTextBox
        '
        Me.ItemCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemMasterBindingSource, "ItemCode", True))
        Me.ItemCodeTextBox.Location = New System.Drawing.Point(1093, 189)
        Me.ItemCodeTextBox.Name = "ItemCodeTextBox"
        Me.ItemCodeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ItemCodeTextBox.TabIndex = 357
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Red
        Me.Panel2.Location = New System.Drawing.Point(684, 9)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(173, 32)
        Me.Panel2.TabIndex = 358
        '
        'ItemImagePictureBox
        '
        Me.ItemImagePictureBox.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ItemImagePictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ItemImagePictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.ItemMasterBindingSource, "ItemImage", True))
        Me.ItemImagePictureBox.Location = New System.Drawing.Point(695, 60)
        Me.ItemImagePictureBox.Name = "ItemImagePictureBox"
        Me.ItemImagePictureBox.Size = New System.Drawing.Size(153, 153)
        Me.ItemImagePictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ItemImagePictureBox.TabIndex = 47
        Me.ItemImagePictureBox.TabStop = False
        '
        'ItemCodeLabel2
        '
        Me.ItemCodeLabel2.BackColor = System.Drawing.SystemColors.Control
        Me.ItemCodeLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemMasterBindingSource, "ItemCode", True))
        Me.ItemCodeLabel2.ForeColor = System.Drawing.Color.Black
        Me.ItemCodeLabel2.Location = New System.Drawing.Point(687, 46)
        Me.ItemCodeLabel2.Name = "ItemCodeLabel2"
        Me.ItemCodeLabel2.Size = New System.Drawing.Size(171, 13)
        Me.ItemCodeLabel2.TabIndex = 1
        Me.ItemCodeLabel2.Text = "Label1"
        Me.ItemCodeLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ItemNameLabel1
        '
        Me.ItemNameLabel1.BackColor = System.Drawing.SystemColors.Control
        Me.ItemNameLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemMasterBindingSource, "ItemName", True))
        Me.ItemNameLabel1.ForeColor = System.Drawing.Color.Black
        Me.ItemNameLabel1.Location = New System.Drawing.Point(687, 215)
        Me.ItemNameLabel1.Name = "ItemNameLabel1"
        Me.ItemNameLabel1.Size = New System.Drawing.Size(171, 13)
        Me.ItemNameLabel1.TabIndex = 1
        Me.ItemNameLabel1.Text = "Label1"
        Me.ItemNameLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Red
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkRed
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkRed
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(686, 521)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(171, 65)
        Me.Button4.TabIndex = 41
        Me.Button4.Text = "X"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape2.BorderColor = System.Drawing.Color.Red
        Me.RectangleShape2.BorderWidth = 6
        Me.RectangleShape2.Location = New System.Drawing.Point(1117, 285)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(39, 44)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(866, 598)
        Me.ShapeContainer1.TabIndex = 359
        Me.ShapeContainer1.TabStop = False
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.ItemMasterBindingSource
        Me.GridControl1.Location = New System.Drawing.Point(194, 51)
        Me.GridControl1.MainView = Me.TileView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(486, 535)
        Me.GridControl1.TabIndex = 222
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.TileView1, Me.GridView1, Me.TileView2, Me.LayoutView1})
        '
        'TileView1
        '
        Me.TileView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.TileViewColumn1, Me.TileViewColumn2, Me.TileViewColumn3, Me.TileViewColumn4, Me.TileViewColumn5, Me.TileViewColumn6, Me.TileViewColumn7, Me.TileViewColumn8, Me.TileViewColumn9, Me.TileViewColumn10, Me.TileViewColumn11, Me.TileViewColumn12, Me.TileViewColumn13, Me.TileViewColumn14, Me.TileViewColumn15, Me.TileViewColumn16, Me.TileViewColumn17, Me.TileViewColumn18})
        Me.TileView1.FocusBorderColor = System.Drawing.Color.White
        Me.TileView1.GridControl = Me.GridControl1
        Me.TileView1.Name = "TileView1"
        Me.TileView1.OptionsTiles.ColumnCount = 3
        Me.TileView1.OptionsTiles.IndentBetweenGroups = 5
        Me.TileView1.OptionsTiles.IndentBetweenItems = 5
        Me.TileView1.OptionsTiles.ItemPadding = New System.Windows.Forms.Padding(5)
        Me.TileView1.OptionsTiles.ItemSize = New System.Drawing.Size(150, 75)
        Me.TileView1.OptionsTiles.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TileView1.OptionsTiles.Padding = New System.Windows.Forms.Padding(0)
        Me.TileView1.OptionsTiles.RowCount = 0
        Me.TileView1.OptionsTiles.ScrollMode = DevExpress.XtraEditors.TileControlScrollMode.ScrollBar
        Me.TileView1.OptionsTiles.VerticalContentAlignment = DevExpress.Utils.VertAlignment.Top
        TileViewItemElement1.Column = Me.TileViewColumn3
        TileViewItemElement1.Text = "TileViewColumn3"
        TileViewItemElement1.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopLeft
        TileViewItemElement2.Column = Me.TileViewColumn8
        TileViewItemElement2.Text = "TileViewColumn8"
        TileViewItemElement2.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        TileViewItemElement3.Column = Me.TileViewColumn12
        TileViewItemElement3.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleRight
        TileViewItemElement3.ImageScaleMode = DevExpress.XtraEditors.TileItemImageScaleMode.Stretch
        TileViewItemElement3.ImageSize = New System.Drawing.Size(67, 67)
        TileViewItemElement3.Text = "TileViewColumn12"
        Me.TileView1.TileTemplate.Add(TileViewItemElement1)
        Me.TileView1.TileTemplate.Add(TileViewItemElement2)
        Me.TileView1.TileTemplate.Add(TileViewItemElement3)
        '
        'TileViewColumn1
        '
        Me.TileViewColumn1.FieldName = "ID"
        Me.TileViewColumn1.Name = "TileViewColumn1"
        Me.TileViewColumn1.Visible = True
        Me.TileViewColumn1.VisibleIndex = 0
        '
        'TileViewColumn2
        '
        Me.TileViewColumn2.FieldName = "ItemCode"
        Me.TileViewColumn2.Name = "TileViewColumn2"
        Me.TileViewColumn2.Visible = True
        Me.TileViewColumn2.VisibleIndex = 1
        '
        'TileViewColumn4
        '
        Me.TileViewColumn4.FieldName = "ItemUnit"
        Me.TileViewColumn4.Name = "TileViewColumn4"
        Me.TileViewColumn4.Visible = True
        Me.TileViewColumn4.VisibleIndex = 3
        '
        'TileViewColumn5
        '
        Me.TileViewColumn5.FieldName = "ItemCategory"
        Me.TileViewColumn5.Name = "TileViewColumn5"
        Me.TileViewColumn5.Visible = True
        Me.TileViewColumn5.VisibleIndex = 4
        '
        'TileViewColumn7
        '
        Me.TileViewColumn7.FieldName = "ItemCostPrice"
        Me.TileViewColumn7.Name = "TileViewColumn7"
        Me.TileViewColumn7.Visible = True
        Me.TileViewColumn7.VisibleIndex = 6
        '
        'TileViewColumn9
        '
        Me.TileViewColumn9.FieldName = "ItemWholeSalePrice"
        Me.TileViewColumn9.Name = "TileViewColumn9"
        Me.TileViewColumn9.Visible = True
        Me.TileViewColumn9.VisibleIndex = 8
        '
        'TileViewColumn10
        '
        Me.TileViewColumn10.FieldName = "ItemTaxPer"
        Me.TileViewColumn10.Name = "TileViewColumn10"
        Me.TileViewColumn10.Visible = True
        Me.TileViewColumn10.VisibleIndex = 9
        '
        'TileViewColumn11
        '
        Me.TileViewColumn11.FieldName = "ItemMode"
        Me.TileViewColumn11.Name = "TileViewColumn11"
        Me.TileViewColumn11.Visible = True
        Me.TileViewColumn11.VisibleIndex = 10
        '
        'TileViewColumn13
        '
        Me.TileViewColumn13.FieldName = "ItemDescription"
        Me.TileViewColumn13.Name = "TileViewColumn13"
        Me.TileViewColumn13.Visible = True
        Me.TileViewColumn13.VisibleIndex = 12
        '
        'TileViewColumn14
        '
        Me.TileViewColumn14.FieldName = "ItemMinQty"
        Me.TileViewColumn14.Name = "TileViewColumn14"
        Me.TileViewColumn14.Visible = True
        Me.TileViewColumn14.VisibleIndex = 13
        '
        'TileViewColumn15
        '
        Me.TileViewColumn15.FieldName = "ItemCostWTax"
        Me.TileViewColumn15.Name = "TileViewColumn15"
        Me.TileViewColumn15.Visible = True
        Me.TileViewColumn15.VisibleIndex = 14
        '
        'TileViewColumn16
        '
        Me.TileViewColumn16.FieldName = "ItemSaleWTax"
        Me.TileViewColumn16.Name = "TileViewColumn16"
        Me.TileViewColumn16.Visible = True
        Me.TileViewColumn16.VisibleIndex = 15
        '
        'TileViewColumn17
        '
        Me.TileViewColumn17.FieldName = "ItemWholeWTax"
        Me.TileViewColumn17.Name = "TileViewColumn17"
        Me.TileViewColumn17.Visible = True
        Me.TileViewColumn17.VisibleIndex = 16
        '
        'TileViewColumn18
        '
        Me.TileViewColumn18.Name = "TileViewColumn18"
        Me.TileViewColumn18.Visible = True
        Me.TileViewColumn18.VisibleIndex = 17
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colID, Me.colItemCode, Me.colItemName, Me.colItemUnit, Me.colItemCategory, Me.colItemAvailableQty, Me.colItemCostPrice, Me.colItemSalePrice, Me.colItemWholeSalePrice, Me.colItemTaxPer, Me.colItemMode, Me.colItemImage, Me.colItemDescription, Me.colItemMinQty, Me.colItemCostWTax, Me.colItemSaleWTax, Me.colItemWholeWTax})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        '
        'colID
        '
        Me.colID.FieldName = "ID"
        Me.colID.Name = "colID"
        Me.colID.Visible = True
        Me.colID.VisibleIndex = 0
        '
        'colItemCode
        '
        Me.colItemCode.FieldName = "ItemCode"
        Me.colItemCode.Name = "colItemCode"
        Me.colItemCode.Visible = True
        Me.colItemCode.VisibleIndex = 1
        '
        'colItemName
        '
        Me.colItemName.FieldName = "ItemName"
        Me.colItemName.Name = "colItemName"
        Me.colItemName.Visible = True
        Me.colItemName.VisibleIndex = 2
        '
        'colItemUnit
        '
        Me.colItemUnit.FieldName = "ItemUnit"
        Me.colItemUnit.Name = "colItemUnit"
        Me.colItemUnit.Visible = True
        Me.colItemUnit.VisibleIndex = 3
        '
        'colItemCategory
        '
        Me.colItemCategory.FieldName = "ItemCategory"
        Me.colItemCategory.Name = "colItemCategory"
        Me.colItemCategory.Visible = True
        Me.colItemCategory.VisibleIndex = 4
        '
        'colItemAvailableQty
        '
        Me.colItemAvailableQty.FieldName = "ItemAvailableQty"
        Me.colItemAvailableQty.Name = "colItemAvailableQty"
        Me.colItemAvailableQty.Visible = True
        Me.colItemAvailableQty.VisibleIndex = 5
        '
        'colItemCostPrice
        '
        Me.colItemCostPrice.FieldName = "ItemCostPrice"
        Me.colItemCostPrice.Name = "colItemCostPrice"
        Me.colItemCostPrice.Visible = True
        Me.colItemCostPrice.VisibleIndex = 6
        '
        'colItemSalePrice
        '
        Me.colItemSalePrice.FieldName = "ItemSalePrice"
        Me.colItemSalePrice.Name = "colItemSalePrice"
        Me.colItemSalePrice.Visible = True
        Me.colItemSalePrice.VisibleIndex = 7
        '
        'colItemWholeSalePrice
        '
        Me.colItemWholeSalePrice.FieldName = "ItemWholeSalePrice"
        Me.colItemWholeSalePrice.Name = "colItemWholeSalePrice"
        Me.colItemWholeSalePrice.Visible = True
        Me.colItemWholeSalePrice.VisibleIndex = 8
        '
        'colItemTaxPer
        '
        Me.colItemTaxPer.FieldName = "ItemTaxPer"
        Me.colItemTaxPer.Name = "colItemTaxPer"
        Me.colItemTaxPer.Visible = True
        Me.colItemTaxPer.VisibleIndex = 9
        '
        'colItemMode
        '
        Me.colItemMode.FieldName = "ItemMode"
        Me.colItemMode.Name = "colItemMode"
        Me.colItemMode.Visible = True
        Me.colItemMode.VisibleIndex = 10
        '
        'colItemImage
        '
        Me.colItemImage.FieldName = "ItemImage"
        Me.colItemImage.Name = "colItemImage"
        Me.colItemImage.Visible = True
        Me.colItemImage.VisibleIndex = 11
        '
        'colItemDescription
        '
        Me.colItemDescription.FieldName = "ItemDescription"
        Me.colItemDescription.Name = "colItemDescription"
        Me.colItemDescription.Visible = True
        Me.colItemDescription.VisibleIndex = 12
        '
        'colItemMinQty
        '
        Me.colItemMinQty.FieldName = "ItemMinQty"
        Me.colItemMinQty.Name = "colItemMinQty"
        Me.colItemMinQty.Visible = True
        Me.colItemMinQty.VisibleIndex = 13
        '
        'colItemCostWTax
        '
        Me.colItemCostWTax.FieldName = "ItemCostWTax"
        Me.colItemCostWTax.Name = "colItemCostWTax"
        Me.colItemCostWTax.Visible = True
        Me.colItemCostWTax.VisibleIndex = 14
        '
        'colItemSaleWTax
        '
        Me.colItemSaleWTax.FieldName = "ItemSaleWTax"
        Me.colItemSaleWTax.Name = "colItemSaleWTax"
        Me.colItemSaleWTax.Visible = True
        Me.colItemSaleWTax.VisibleIndex = 15
        '
        'colItemWholeWTax
        '
        Me.colItemWholeWTax.FieldName = "ItemWholeWTax"
        Me.colItemWholeWTax.Name = "colItemWholeWTax"
        Me.colItemWholeWTax.Visible = True
        Me.colItemWholeWTax.VisibleIndex = 16
        '
        'TileView2
        '
        Me.TileView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.GridColumn9, Me.GridColumn10, Me.GridColumn11, Me.GridColumn12, Me.GridColumn13, Me.GridColumn14, Me.GridColumn15, Me.GridColumn16, Me.GridColumn17})
        Me.TileView2.GridControl = Me.GridControl1
        Me.TileView2.Name = "TileView2"
        '
        'GridColumn1
        '
        Me.GridColumn1.FieldName = "ID"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        '
        'GridColumn2
        '
        Me.GridColumn2.FieldName = "ItemCode"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        '
        'GridColumn3
        '
        Me.GridColumn3.FieldName = "ItemName"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        '
        'GridColumn4
        '
        Me.GridColumn4.FieldName = "ItemUnit"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 3
        '
        'GridColumn5
        '
        Me.GridColumn5.FieldName = "ItemCategory"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 4
        '
        'GridColumn6
        '
        Me.GridColumn6.FieldName = "ItemAvailableQty"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 5
        '
        'GridColumn7
        '
        Me.GridColumn7.FieldName = "ItemCostPrice"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 6
        '
        'GridColumn8
        '
        Me.GridColumn8.FieldName = "ItemSalePrice"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 7
        '
        'GridColumn9
        '
        Me.GridColumn9.FieldName = "ItemWholeSalePrice"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 8
        '
        'GridColumn10
        '
        Me.GridColumn10.FieldName = "ItemTaxPer"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 9
        '
        'GridColumn11
        '
        Me.GridColumn11.FieldName = "ItemMode"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 10
        '
        'GridColumn12
        '
        Me.GridColumn12.FieldName = "ItemImage"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 11
        '
        'GridColumn13
        '
        Me.GridColumn13.FieldName = "ItemDescription"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 12
        '
        'GridColumn14
        '
        Me.GridColumn14.FieldName = "ItemMinQty"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 13
        '
        'GridColumn15
        '
        Me.GridColumn15.FieldName = "ItemCostWTax"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 14
        '
        'GridColumn16
        '
        Me.GridColumn16.FieldName = "ItemSaleWTax"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 15
        '
        'GridColumn17
        '
        Me.GridColumn17.FieldName = "ItemWholeWTax"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 16
        '
        'LayoutView1
        '
        Me.LayoutView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.LayoutViewColumn() {Me.LayoutViewColumn1, Me.LayoutViewColumn2, Me.LayoutViewColumn3, Me.LayoutViewColumn4, Me.LayoutViewColumn5, Me.LayoutViewColumn6, Me.LayoutViewColumn7, Me.LayoutViewColumn8, Me.LayoutViewColumn9, Me.LayoutViewColumn10, Me.LayoutViewColumn11, Me.LayoutViewColumn12, Me.LayoutViewColumn13, Me.LayoutViewColumn14, Me.LayoutViewColumn15, Me.LayoutViewColumn16, Me.LayoutViewColumn17})
        Me.LayoutView1.GridControl = Me.GridControl1
        Me.LayoutView1.Name = "LayoutView1"
        Me.LayoutView1.TemplateCard = Me.LayoutViewCard1
        '
        'LayoutViewColumn1
        '
        Me.LayoutViewColumn1.FieldName = "ID"
        Me.LayoutViewColumn1.LayoutViewField = Me.layoutViewField_TileViewColumn1
        Me.LayoutViewColumn1.Name = "LayoutViewColumn1"
        '
        'layoutViewField_TileViewColumn1
        '
        Me.layoutViewField_TileViewColumn1.EditorPreferredWidth = 87
        Me.layoutViewField_TileViewColumn1.Location = New System.Drawing.Point(0, 0)
        Me.layoutViewField_TileViewColumn1.Name = "layoutViewField_TileViewColumn1"
        Me.layoutViewField_TileViewColumn1.Size = New System.Drawing.Size(330, 24)
        Me.layoutViewField_TileViewColumn1.TextSize = New System.Drawing.Size(108, 13)
        '
        'LayoutViewColumn2
        '
        Me.LayoutViewColumn2.FieldName = "ItemCode"
        Me.LayoutViewColumn2.LayoutViewField = Me.layoutViewField_TileViewColumn2
        Me.LayoutViewColumn2.Name = "LayoutViewColumn2"
        '
        'layoutViewField_TileViewColumn2
        '
        Me.layoutViewField_TileViewColumn2.EditorPreferredWidth = 87
        Me.layoutViewField_TileViewColumn2.Location = New System.Drawing.Point(0, 24)
        Me.layoutViewField_TileViewColumn2.Name = "layoutViewField_TileViewColumn2"
        Me.layoutViewField_TileViewColumn2.Size = New System.Drawing.Size(330, 24)
        Me.layoutViewField_TileViewColumn2.TextSize = New System.Drawing.Size(108, 13)
        '
        'LayoutViewColumn3
        '
        Me.LayoutViewColumn3.FieldName = "ItemName"
        Me.LayoutViewColumn3.LayoutViewField = Me.layoutViewField_TileViewColumn3
        Me.LayoutViewColumn3.Name = "LayoutViewColumn3"
        '
        'layoutViewField_TileViewColumn3
        '
        Me.layoutViewField_TileViewColumn3.EditorPreferredWidth = 87
        Me.layoutViewField_TileViewColumn3.Location = New System.Drawing.Point(0, 48)
        Me.layoutViewField_TileViewColumn3.Name = "layoutViewField_TileViewColumn3"
        Me.layoutViewField_TileViewColumn3.Size = New System.Drawing.Size(330, 24)
        Me.layoutViewField_TileViewColumn3.TextSize = New System.Drawing.Size(108, 13)
        '
        'LayoutViewColumn4
        '
        Me.LayoutViewColumn4.FieldName = "ItemUnit"
        Me.LayoutViewColumn4.LayoutViewField = Me.layoutViewField_TileViewColumn4
        Me.LayoutViewColumn4.Name = "LayoutViewColumn4"
        '
        'layoutViewField_TileViewColumn4
        '
        Me.layoutViewField_TileViewColumn4.EditorPreferredWidth = 87
        Me.layoutViewField_TileViewColumn4.Location = New System.Drawing.Point(0, 72)
        Me.layoutViewField_TileViewColumn4.Name = "layoutViewField_TileViewColumn4"
        Me.layoutViewField_TileViewColumn4.Size = New System.Drawing.Size(330, 24)
        Me.layoutViewField_TileViewColumn4.TextSize = New System.Drawing.Size(108, 13)
        '
        'LayoutViewColumn5
        '
        Me.LayoutViewColumn5.FieldName = "ItemCategory"
        Me.LayoutViewColumn5.LayoutViewField = Me.layoutViewField_TileViewColumn5
        Me.LayoutViewColumn5.Name = "LayoutViewColumn5"
        '
        'layoutViewField_TileViewColumn5
        '
        Me.layoutViewField_TileViewColumn5.EditorPreferredWidth = 87
        Me.layoutViewField_TileViewColumn5.Location = New System.Drawing.Point(0, 96)
        Me.layoutViewField_TileViewColumn5.Name = "layoutViewField_TileViewColumn5"
        Me.layoutViewField_TileViewColumn5.Size = New System.Drawing.Size(330, 24)
        Me.layoutViewField_TileViewColumn5.TextSize = New System.Drawing.Size(108, 13)
        '
        'LayoutViewColumn6
        '
        Me.LayoutViewColumn6.FieldName = "ItemAvailableQty"
        Me.LayoutViewColumn6.LayoutViewField = Me.layoutViewField_TileViewColumn6
        Me.LayoutViewColumn6.Name = "LayoutViewColumn6"
        '
        'layoutViewField_TileViewColumn6
        '
        Me.layoutViewField_TileViewColumn6.EditorPreferredWidth = 87
        Me.layoutViewField_TileViewColumn6.Location = New System.Drawing.Point(0, 120)
        Me.layoutViewField_TileViewColumn6.Name = "layoutViewField_TileViewColumn6"
        Me.layoutViewField_TileViewColumn6.Size = New System.Drawing.Size(330, 24)
        Me.layoutViewField_TileViewColumn6.TextSize = New System.Drawing.Size(108, 13)
        '
        'LayoutViewColumn7
        '
        Me.LayoutViewColumn7.FieldName = "ItemCostPrice"
        Me.LayoutViewColumn7.LayoutViewField = Me.layoutViewField_TileViewColumn7
        Me.LayoutViewColumn7.Name = "LayoutViewColumn7"
        '
        'layoutViewField_TileViewColumn7
        '
        Me.layoutViewField_TileViewColumn7.EditorPreferredWidth = 87
        Me.layoutViewField_TileViewColumn7.Location = New System.Drawing.Point(0, 144)
        Me.layoutViewField_TileViewColumn7.Name = "layoutViewField_TileViewColumn7"
        Me.layoutViewField_TileViewColumn7.Size = New System.Drawing.Size(330, 24)
        Me.layoutViewField_TileViewColumn7.TextSize = New System.Drawing.Size(108, 13)
        '
        'LayoutViewColumn8
        '
        Me.LayoutViewColumn8.FieldName = "ItemSalePrice"
        Me.LayoutViewColumn8.LayoutViewField = Me.layoutViewField_TileViewColumn8
        Me.LayoutViewColumn8.Name = "LayoutViewColumn8"
        '
        'layoutViewField_TileViewColumn8
        '
        Me.layoutViewField_TileViewColumn8.EditorPreferredWidth = 87
        Me.layoutViewField_TileViewColumn8.Location = New System.Drawing.Point(0, 168)
        Me.layoutViewField_TileViewColumn8.Name = "layoutViewField_TileViewColumn8"
        Me.layoutViewField_TileViewColumn8.Size = New System.Drawing.Size(330, 24)
        Me.layoutViewField_TileViewColumn8.TextSize = New System.Drawing.Size(108, 13)
        '
        'LayoutViewColumn9
        '
        Me.LayoutViewColumn9.FieldName = "ItemWholeSalePrice"
        Me.LayoutViewColumn9.LayoutViewField = Me.layoutViewField_TileViewColumn9
        Me.LayoutViewColumn9.Name = "LayoutViewColumn9"
        '
        'layoutViewField_TileViewColumn9
        '
        Me.layoutViewField_TileViewColumn9.EditorPreferredWidth = 87
        Me.layoutViewField_TileViewColumn9.Location = New System.Drawing.Point(0, 192)
        Me.layoutViewField_TileViewColumn9.Name = "layoutViewField_TileViewColumn9"
        Me.layoutViewField_TileViewColumn9.Size = New System.Drawing.Size(330, 24)
        Me.layoutViewField_TileViewColumn9.TextSize = New System.Drawing.Size(108, 13)
        '
        'LayoutViewColumn10
        '
        Me.LayoutViewColumn10.FieldName = "ItemTaxPer"
        Me.LayoutViewColumn10.LayoutViewField = Me.layoutViewField_TileViewColumn10
        Me.LayoutViewColumn10.Name = "LayoutViewColumn10"
        '
        'layoutViewField_TileViewColumn10
        '
        Me.layoutViewField_TileViewColumn10.EditorPreferredWidth = 87
        Me.layoutViewField_TileViewColumn10.Location = New System.Drawing.Point(0, 216)
        Me.layoutViewField_TileViewColumn10.Name = "layoutViewField_TileViewColumn10"
        Me.layoutViewField_TileViewColumn10.Size = New System.Drawing.Size(330, 24)
        Me.layoutViewField_TileViewColumn10.TextSize = New System.Drawing.Size(108, 13)
        '
        'LayoutViewColumn11
        '
        Me.LayoutViewColumn11.FieldName = "ItemMode"
        Me.LayoutViewColumn11.LayoutViewField = Me.layoutViewField_TileViewColumn11
        Me.LayoutViewColumn11.Name = "LayoutViewColumn11"
        '
        'layoutViewField_TileViewColumn11
        '
        Me.layoutViewField_TileViewColumn11.EditorPreferredWidth = 87
        Me.layoutViewField_TileViewColumn11.Location = New System.Drawing.Point(0, 240)
        Me.layoutViewField_TileViewColumn11.Name = "layoutViewField_TileViewColumn11"
        Me.layoutViewField_TileViewColumn11.Size = New System.Drawing.Size(330, 24)
        Me.layoutViewField_TileViewColumn11.TextSize = New System.Drawing.Size(108, 13)
        '
        'LayoutViewColumn12
        '
        Me.LayoutViewColumn12.FieldName = "ItemImage"
        Me.LayoutViewColumn12.LayoutViewField = Me.layoutViewField_TileViewColumn12
        Me.LayoutViewColumn12.Name = "LayoutViewColumn12"
        '
        'layoutViewField_TileViewColumn12
        '
        Me.layoutViewField_TileViewColumn12.EditorPreferredWidth = 87
        Me.layoutViewField_TileViewColumn12.Location = New System.Drawing.Point(0, 264)
        Me.layoutViewField_TileViewColumn12.Name = "layoutViewField_TileViewColumn12"
        Me.layoutViewField_TileViewColumn12.Size = New System.Drawing.Size(330, 26)
        Me.layoutViewField_TileViewColumn12.StartNewLine = True
        Me.layoutViewField_TileViewColumn12.TextSize = New System.Drawing.Size(108, 13)
        '
        'LayoutViewColumn13
        '
        Me.LayoutViewColumn13.FieldName = "ItemDescription"
        Me.LayoutViewColumn13.LayoutViewField = Me.layoutViewField_TileViewColumn13
        Me.LayoutViewColumn13.Name = "LayoutViewColumn13"
        '
        'layoutViewField_TileViewColumn13
        '
        Me.layoutViewField_TileViewColumn13.EditorPreferredWidth = 87
        Me.layoutViewField_TileViewColumn13.Location = New System.Drawing.Point(0, 290)
        Me.layoutViewField_TileViewColumn13.Name = "layoutViewField_TileViewColumn13"
        Me.layoutViewField_TileViewColumn13.Size = New System.Drawing.Size(330, 24)
        Me.layoutViewField_TileViewColumn13.TextSize = New System.Drawing.Size(108, 13)
        '
        'LayoutViewColumn14
        '
        Me.LayoutViewColumn14.FieldName = "ItemMinQty"
        Me.LayoutViewColumn14.LayoutViewField = Me.layoutViewField_TileViewColumn14
        Me.LayoutViewColumn14.Name = "LayoutViewColumn14"
        '
        'layoutViewField_TileViewColumn14
        '
        Me.layoutViewField_TileViewColumn14.EditorPreferredWidth = 87
        Me.layoutViewField_TileViewColumn14.Location = New System.Drawing.Point(0, 314)
        Me.layoutViewField_TileViewColumn14.Name = "layoutViewField_TileViewColumn14"
        Me.layoutViewField_TileViewColumn14.Size = New System.Drawing.Size(330, 24)
        Me.layoutViewField_TileViewColumn14.TextSize = New System.Drawing.Size(108, 13)
        '
        'LayoutViewColumn15
        '
        Me.LayoutViewColumn15.FieldName = "ItemCostWTax"
        Me.LayoutViewColumn15.LayoutViewField = Me.layoutViewField_TileViewColumn15
        Me.LayoutViewColumn15.Name = "LayoutViewColumn15"
        '
        'layoutViewField_TileViewColumn15
        '
        Me.layoutViewField_TileViewColumn15.EditorPreferredWidth = 87
        Me.layoutViewField_TileViewColumn15.Location = New System.Drawing.Point(0, 338)
        Me.layoutViewField_TileViewColumn15.Name = "layoutViewField_TileViewColumn15"
        Me.layoutViewField_TileViewColumn15.Size = New System.Drawing.Size(330, 24)
        Me.layoutViewField_TileViewColumn15.TextSize = New System.Drawing.Size(108, 13)
        '
        'LayoutViewColumn16
        '
        Me.LayoutViewColumn16.FieldName = "ItemSaleWTax"
        Me.LayoutViewColumn16.LayoutViewField = Me.layoutViewField_TileViewColumn16
        Me.LayoutViewColumn16.Name = "LayoutViewColumn16"
        '
        'layoutViewField_TileViewColumn16
        '
        Me.layoutViewField_TileViewColumn16.EditorPreferredWidth = 87
        Me.layoutViewField_TileViewColumn16.Location = New System.Drawing.Point(0, 362)
        Me.layoutViewField_TileViewColumn16.Name = "layoutViewField_TileViewColumn16"
        Me.layoutViewField_TileViewColumn16.Size = New System.Drawing.Size(330, 24)
        Me.layoutViewField_TileViewColumn16.TextSize = New System.Drawing.Size(108, 13)
        '
        'LayoutViewColumn17
        '
        Me.LayoutViewColumn17.FieldName = "ItemWholeWTax"
        Me.LayoutViewColumn17.LayoutViewField = Me.layoutViewField_TileViewColumn17
        Me.LayoutViewColumn17.Name = "LayoutViewColumn17"
        '
        'layoutViewField_TileViewColumn17
        '
        Me.layoutViewField_TileViewColumn17.EditorPreferredWidth = 87
        Me.layoutViewField_TileViewColumn17.Location = New System.Drawing.Point(0, 386)
        Me.layoutViewField_TileViewColumn17.Name = "layoutViewField_TileViewColumn17"
        Me.layoutViewField_TileViewColumn17.Size = New System.Drawing.Size(330, 24)
        Me.layoutViewField_TileViewColumn17.TextSize = New System.Drawing.Size(108, 13)
        '
        'LayoutViewCard1
        '
        Me.LayoutViewCard1.HeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.LayoutViewCard1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.layoutViewField_TileViewColumn1, Me.layoutViewField_TileViewColumn2, Me.layoutViewField_TileViewColumn3, Me.layoutViewField_TileViewColumn4, Me.layoutViewField_TileViewColumn5, Me.layoutViewField_TileViewColumn6, Me.layoutViewField_TileViewColumn7, Me.layoutViewField_TileViewColumn8, Me.layoutViewField_TileViewColumn9, Me.layoutViewField_TileViewColumn10, Me.layoutViewField_TileViewColumn11, Me.layoutViewField_TileViewColumn12, Me.layoutViewField_TileViewColumn13, Me.layoutViewField_TileViewColumn14, Me.layoutViewField_TileViewColumn15, Me.layoutViewField_TileViewColumn16, Me.layoutViewField_TileViewColumn17})
        Me.LayoutViewCard1.Name = "LayoutViewCard1"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Red
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkRed
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkRed
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(686, 453)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(139, 65)
        Me.Button1.TabIndex = 360
        Me.Button1.Text = "Add"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'ItemSalePriceTextBox
        '
        Me.ItemSalePriceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemMasterBindingSource, "ItemSalePrice", True))
        Me.ItemSalePriceTextBox.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ItemSalePriceTextBox.Location = New System.Drawing.Point(686, 408)
        Me.ItemSalePriceTextBox.Name = "ItemSalePriceTextBox"
        Me.ItemSalePriceTextBox.Size = New System.Drawing.Size(171, 39)
        Me.ItemSalePriceTextBox.TabIndex = 1
        Me.ItemSalePriceTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Arial", 40.0!)
        Me.TextBox1.Location = New System.Drawing.Point(686, 332)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(123, 69)
        Me.TextBox1.TabIndex = 361
        Me.TextBox1.Text = "1"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Red
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkRed
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkRed
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(808, 368)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(48, 33)
        Me.Button2.TabIndex = 363
        Me.Button2.Text = "-"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Red
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkRed
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkRed
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(808, 332)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(48, 33)
        Me.Button3.TabIndex = 364
        Me.Button3.Text = "+"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Red
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkRed
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkRed
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(828, 453)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(29, 65)
        Me.Button5.TabIndex = 365
        Me.Button5.Text = ">"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'TouchForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(866, 598)
        Me.Controls.Add(Me.ItemImagePictureBox)
        Me.Controls.Add(Me.ItemCodeLabel2)
        Me.Controls.Add(Me.ItemNameLabel1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.ItemSearchModeComboBox)
        Me.Controls.Add(Me.SearchText2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(ItemCodeLabel)
        Me.Controls.Add(Me.ItemCodeTextBox)
        Me.Controls.Add(CategoryNameLabel)
        Me.Controls.Add(Me.CategoryNameTextBox)
        Me.Controls.Add(Me.CategoryMasterDataGridView)
        Me.Controls.Add(Me.ItemMasterDataGridView)
        Me.Controls.Add(Me.ItemMasterBindingNavigator)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(ItemSalePriceLabel)
        Me.Controls.Add(Me.ItemSalePriceTextBox)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "TouchForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TouchForm"
        CType(Me.RPDataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemMasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemMasterBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ItemMasterBindingNavigator.ResumeLayout(False)
        Me.ItemMasterBindingNavigator.PerformLayout()
        CType(Me.ItemMasterDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CategoryMasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CategoryMasterDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemImagePictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TileView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TileView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_TileViewColumn1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_TileViewColumn2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_TileViewColumn3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_TileViewColumn4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_TileViewColumn5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_TileViewColumn6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_TileViewColumn7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_TileViewColumn8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_TileViewColumn9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_TileViewColumn10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_TileViewColumn11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_TileViewColumn12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_TileViewColumn13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_TileViewColumn14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_TileViewColumn15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_TileViewColumn16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_TileViewColumn17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutViewCard1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
