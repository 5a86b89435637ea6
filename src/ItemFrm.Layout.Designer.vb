Partial Class ItemFrm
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ItemNameLabel As System.Windows.Forms.Label
        Dim ItemCodeLabel As System.Windows.Forms.Label
        Dim ModeLabel As System.Windows.Forms.Label
        Dim UnitLabel As System.Windows.Forms.Label
        Dim CategoryLabel As System.Windows.Forms.Label
        Dim CostPriceLabel As System.Windows.Forms.Label
        Dim SalePriceLabel As System.Windows.Forms.Label
        Dim WholesalePriceLabel As System.Windows.Forms.Label
        Dim MRPLabel As System.Windows.Forms.Label
        Dim SalesTaxPerLabel As System.Windows.Forms.Label
        Dim PurchaseTaxPerLabel As System.Windows.Forms.Label
        Dim MinQtyLabel As System.Windows.Forms.Label
        Dim DescriptionLabel As System.Windows.Forms.Label
        Dim ManufacturerLabel As System.Windows.Forms.Label
        Dim RackLabel As System.Windows.Forms.Label
        Dim ItemNameLabel1 As System.Windows.Forms.Label
        Dim ItemCodeLabel1 As System.Windows.Forms.Label
        Dim ModeLabel1 As System.Windows.Forms.Label
        Dim UnitLabel1 As System.Windows.Forms.Label
        Dim CategoryLabel1 As System.Windows.Forms.Label
        Dim CostPriceLabel1 As System.Windows.Forms.Label
        Dim SalePriceLabel1 As System.Windows.Forms.Label
        Dim WholesalePriceLabel1 As System.Windows.Forms.Label
        Dim MRPLabel1 As System.Windows.Forms.Label
        Dim SalesTaxPerLabel1 As System.Windows.Forms.Label
        Dim PurchaseTaxPerLabel1 As System.Windows.Forms.Label
        Dim MinQtyLabel1 As System.Windows.Forms.Label
        Dim DescriptionLabel1 As System.Windows.Forms.Label
        Dim ManufacturerLabel1 As System.Windows.Forms.Label
        Dim RackLabel1 As System.Windows.Forms.Label
        Dim ItemCodeLabel2 As System.Windows.Forms.Label
        Dim ItemNameLabel2 As System.Windows.Forms.Label
        Dim ManufacturerLabel2 As System.Windows.Forms.Label
        Dim RackLabel2 As System.Windows.Forms.Label
        Dim VouchersLabel As System.Windows.Forms.Label
        Me.RPDataDataSet = New RetailPlus.RPDataDataSet()
        Me.ItemMasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ItemMasterBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.ItemMasterBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.UnitMasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CategoryMasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ManufacturerMasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RackMasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MainBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MainBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.MainBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.ApplicationSettingsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UnitConversionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ApplicationSettingsTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.ApplicationSettingsTableAdapter()
        Me.CategoryMasterTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.CategoryMasterTableAdapter()
        Me.ItemMasterTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.ItemMasterTableAdapter()
        Me.MainTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.MainTableAdapter()
        Me.ManufacturerMasterTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.ManufacturerMasterTableAdapter()
        Me.RackMasterTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.RackMasterTableAdapter()
        Me.UnitConversionTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.UnitConversionTableAdapter()
        Me.UnitMasterTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.UnitMasterTableAdapter()
        Me.MainLastINVTableAdapter1 = New RetailPlus.RPDataDataSetTableAdapters.MainLastINVTableAdapter()
        Me.TableAdapterManager = New RetailPlus.RPDataDataSetTableAdapters.TableAdapterManager()
        Me.ViewPerTimer = New System.Windows.Forms.Timer(Me.components)
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.TittleHead = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.HomeBtn = New System.Windows.Forms.Button()
        Me.NewBtn = New System.Windows.Forms.Button()
        Me.EditBtn = New System.Windows.Forms.Button()
        Me.DeleteBtn = New System.Windows.Forms.Button()
        Me.RefreshBtn = New System.Windows.Forms.Button()
        Me.ShortKeysBtn = New System.Windows.Forms.Button()
        Me.ShortKeyTxt = New System.Windows.Forms.TextBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.ItemSearchTab = New System.Windows.Forms.TabPage()
        Me.AddNewItemTab = New System.Windows.Forms.TabPage()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.ItemSearchModeComboBox = New System.Windows.Forms.ComboBox()
        Me.SearchText2 = New System.Windows.Forms.TextBox()
        Me.SeaDiscrip = New System.Windows.Forms.Button()
        Me.SearchDiscTxt = New System.Windows.Forms.TextBox()
        Me.SmartSerch = New System.Windows.Forms.GroupBox()
        Me.SmartSerchChk = New System.Windows.Forms.CheckBox()
        Me.SerchItemCombo = New System.Windows.Forms.ComboBox()
        Me.SmartSerchTxt = New System.Windows.Forms.TextBox()
        Me.SerchItemCodeCombo = New System.Windows.Forms.ComboBox()
        Me.SmartSerchCodeTxt = New System.Windows.Forms.TextBox()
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
        Me.ItemCusCorrency01 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemImagePictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ItemCategoryTextBox1 = New System.Windows.Forms.TextBox()
        Me.ItemModeTextBox1 = New System.Windows.Forms.TextBox()
        Me.ItemTaxPerTextBox1 = New System.Windows.Forms.TextBox()
        Me.ItemDescriptionTextBox1 = New System.Windows.Forms.TextBox()
        Me.TDatails = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.ItemUnitLabel4 = New System.Windows.Forms.Label()
        Me.AvailableQtyTxt = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.ConvGrid2 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn179 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn180 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitConvPnl = New System.Windows.Forms.Panel()
        Me.UnitConversionDataGridView = New System.Windows.Forms.DataGridView()
        Me.UnitConvItemCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ConvCostPrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ConvSalePrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitConvItemCodeTextBox = New System.Windows.Forms.TextBox()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.ItemNameText = New System.Windows.Forms.TextBox()
        Me.ItemCodeTxt = New System.Windows.Forms.TextBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.CostTxt = New System.Windows.Forms.TextBox()
        Me.SaleTxt = New System.Windows.Forms.TextBox()
        Me.WholesaleTxt = New System.Windows.Forms.TextBox()
        Me.MRPTxt = New System.Windows.Forms.TextBox()
        Me.TaxTxt = New System.Windows.Forms.TextBox()
        Me.PurTax = New System.Windows.Forms.TextBox()
        Me.DangerQty = New System.Windows.Forms.TextBox()
        Me.DescripTxt = New System.Windows.Forms.TextBox()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.CategoryBtn = New System.Windows.Forms.Button()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.ManufactCombo = New System.Windows.Forms.ComboBox()
        Me.LinkLabel5 = New System.Windows.Forms.LinkLabel()
        Me.RackCombo = New System.Windows.Forms.ComboBox()
        Me.LinkLabel6 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel4 = New System.Windows.Forms.LinkLabel()
        Me.SaveBtn = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.AddImageBtn = New System.Windows.Forms.Button()
        Me.ItemMasterDataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EditConvPnl = New System.Windows.Forms.Panel()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.ItemNameTextBox1 = New System.Windows.Forms.TextBox()
        Me.ItemCodeTextBox1 = New System.Windows.Forms.TextBox()
        Me.ItemModeComboBox = New System.Windows.Forms.ComboBox()
        Me.ItemUnitComboBox = New System.Windows.Forms.ComboBox()
        Me.ItemCategoryComboBox = New System.Windows.Forms.ComboBox()
        Me.ItemCostPriceTextBox1 = New System.Windows.Forms.TextBox()
        Me.ItemSalePriceTextBox1 = New System.Windows.Forms.TextBox()
        Me.ItemWholeSalePriceTextBox1 = New System.Windows.Forms.TextBox()
        Me.ItemCusCorrency01TextBox1 = New System.Windows.Forms.TextBox()
        Me.ItemTaxPerTextBox2 = New System.Windows.Forms.TextBox()
        Me.ItemPurchaseTaxPerTextBox1 = New System.Windows.Forms.TextBox()
        Me.ItemMinQtyTextBox1 = New System.Windows.Forms.TextBox()
        Me.ItemDescriptionTextBox2 = New System.Windows.Forms.TextBox()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.ItemManufactureerComboBox = New System.Windows.Forms.ComboBox()
        Me.ItemRackComboBox = New System.Windows.Forms.ComboBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ItemImagePictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemCodeTextBox4 = New System.Windows.Forms.TextBox()
        Me.ItemNameTextBox3 = New System.Windows.Forms.TextBox()
        Me.ItemManufactureerTextBox2 = New System.Windows.Forms.TextBox()
        Me.ItemRackTextBox2 = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.MainDataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MVoucherMode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn62 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MItemCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.ViewPermissionclose = New System.Windows.Forms.TextBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.ItemCodeTextBox2 = New System.Windows.Forms.TextBox()
        Me.totalcount = New System.Windows.Forms.TextBox()
        Me.MItemCodeTextBox = New System.Windows.Forms.TextBox()
        Me.MItemNameTextBox = New System.Windows.Forms.TextBox()
        Me.MModeTextBox = New System.Windows.Forms.TextBox()
        Me.MUnitTextBox = New System.Windows.Forms.TextBox()
        Me.MCategoryTextBox = New System.Windows.Forms.TextBox()
        Me.MainDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemCodeTextBox3 = New System.Windows.Forms.TextBox()
        Me.TotalInTxt = New System.Windows.Forms.TextBox()
        Me.TotalOutTxt = New System.Windows.Forms.TextBox()
        Me.MainDataGridView2 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn79 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn80 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ItemCodeTextBox = New System.Windows.Forms.TextBox()
        Me.ItemNameTextBox = New System.Windows.Forms.TextBox()
        Me.ItemUnitTextBox = New System.Windows.Forms.TextBox()
        Me.ItemCategoryTextBox = New System.Windows.Forms.TextBox()
        Me.ItemAvailableQtyTextBox = New System.Windows.Forms.TextBox()
        Me.ItemCostPriceTextBox = New System.Windows.Forms.TextBox()
        Me.ItemSalePriceTextBox = New System.Windows.Forms.TextBox()
        Me.ItemWholeSalePriceTextBox = New System.Windows.Forms.TextBox()
        Me.ItemTaxPerTextBox = New System.Windows.Forms.TextBox()
        Me.ItemModeTextBox = New System.Windows.Forms.TextBox()
        Me.ItemDescriptionTextBox = New System.Windows.Forms.TextBox()
        Me.ItemMinQtyTextBox = New System.Windows.Forms.TextBox()
        Me.ItemCusCorrency01TextBox = New System.Windows.Forms.TextBox()
        Me.ItemPurchaseTaxPerTextBox = New System.Windows.Forms.TextBox()
        Me.ItemConversionTextBox = New System.Windows.Forms.TextBox()
        Me.ItemManufactureerTextBox = New System.Windows.Forms.TextBox()
        Me.ItemRackTextBox = New System.Windows.Forms.TextBox()
        Me.ItemImagePictureBox = New System.Windows.Forms.PictureBox()
        Me.ItemCodeTextBox5 = New System.Windows.Forms.TextBox()
        Me.ItemConversionTextBox1 = New System.Windows.Forms.TextBox()
        Me.ItemConversionTextBox2 = New System.Windows.Forms.TextBox()
        Me.ItemRackTextBox1 = New System.Windows.Forms.TextBox()
        Me.ItemManufactureerTextBox1 = New System.Windows.Forms.TextBox()
        Me.SmartSearchOnItemHeadTextBox = New System.Windows.Forms.TextBox()
        Me.ItemCodeForBatchEdit = New System.Windows.Forms.TextBox()
        Me.ItemNameForBatchEdit = New System.Windows.Forms.TextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.ListBox3 = New System.Windows.Forms.ListBox()
        Me.ListBox4 = New System.Windows.Forms.ListBox()
        Me.ItemCodeTextBox6 = New System.Windows.Forms.TextBox()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.ItemMasterBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.ItemMasterBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        ItemNameLabel = New System.Windows.Forms.Label()
        ItemCodeLabel = New System.Windows.Forms.Label()
        ModeLabel = New System.Windows.Forms.Label()
        UnitLabel = New System.Windows.Forms.Label()
        CategoryLabel = New System.Windows.Forms.Label()
        CostPriceLabel = New System.Windows.Forms.Label()
        SalePriceLabel = New System.Windows.Forms.Label()
        WholesalePriceLabel = New System.Windows.Forms.Label()
        MRPLabel = New System.Windows.Forms.Label()
        SalesTaxPerLabel = New System.Windows.Forms.Label()
        PurchaseTaxPerLabel = New System.Windows.Forms.Label()
        MinQtyLabel = New System.Windows.Forms.Label()
        DescriptionLabel = New System.Windows.Forms.Label()
        ManufacturerLabel = New System.Windows.Forms.Label()
        RackLabel = New System.Windows.Forms.Label()
        ItemNameLabel1 = New System.Windows.Forms.Label()
        ItemCodeLabel1 = New System.Windows.Forms.Label()
        ModeLabel1 = New System.Windows.Forms.Label()
        UnitLabel1 = New System.Windows.Forms.Label()
        CategoryLabel1 = New System.Windows.Forms.Label()
        CostPriceLabel1 = New System.Windows.Forms.Label()
        SalePriceLabel1 = New System.Windows.Forms.Label()
        WholesalePriceLabel1 = New System.Windows.Forms.Label()
        MRPLabel1 = New System.Windows.Forms.Label()
        SalesTaxPerLabel1 = New System.Windows.Forms.Label()
        PurchaseTaxPerLabel1 = New System.Windows.Forms.Label()
        MinQtyLabel1 = New System.Windows.Forms.Label()
        DescriptionLabel1 = New System.Windows.Forms.Label()
        ManufacturerLabel1 = New System.Windows.Forms.Label()
        RackLabel1 = New System.Windows.Forms.Label()
        ItemCodeLabel2 = New System.Windows.Forms.Label()
        ItemNameLabel2 = New System.Windows.Forms.Label()
        ManufacturerLabel2 = New System.Windows.Forms.Label()
        RackLabel2 = New System.Windows.Forms.Label()
        VouchersLabel = New System.Windows.Forms.Label()
        CType(Me.RPDataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.ItemSearchTab.SuspendLayout()
        Me.AddNewItemTab.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.SmartSerch.SuspendLayout()
        CType(Me.ItemMasterDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.ConvGrid2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UnitConvPnl.SuspendLayout()
        CType(Me.UnitConversionDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.ItemMasterDataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.EditConvPnl.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainDataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.MainDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainDataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.ItemMasterBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ItemMasterBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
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
        'ItemMasterBindingSource1
        '
        Me.ItemMasterBindingSource1.DataMember = "ItemMaster"
        Me.ItemMasterBindingSource1.DataSource = Me.RPDataDataSet
        '
        'ItemMasterBindingSource2
        '
        Me.ItemMasterBindingSource2.DataMember = "ItemMaster"
        Me.ItemMasterBindingSource2.DataSource = Me.RPDataDataSet
        '
        'UnitMasterBindingSource
        '
        Me.UnitMasterBindingSource.DataMember = "UnitMaster"
        Me.UnitMasterBindingSource.DataSource = Me.RPDataDataSet
        '
        'CategoryMasterBindingSource
        '
        Me.CategoryMasterBindingSource.DataMember = "CategoryMaster"
        Me.CategoryMasterBindingSource.DataSource = Me.RPDataDataSet
        '
        'ManufacturerMasterBindingSource
        '
        Me.ManufacturerMasterBindingSource.DataMember = "ManufacturerMaster"
        Me.ManufacturerMasterBindingSource.DataSource = Me.RPDataDataSet
        '
        'RackMasterBindingSource
        '
        Me.RackMasterBindingSource.DataMember = "RackMaster"
        Me.RackMasterBindingSource.DataSource = Me.RPDataDataSet
        '
        'MainBindingSource
        '
        Me.MainBindingSource.DataMember = "Main"
        Me.MainBindingSource.DataSource = Me.RPDataDataSet
        '
        'MainBindingSource1
        '
        Me.MainBindingSource1.DataMember = "Main"
        Me.MainBindingSource1.DataSource = Me.RPDataDataSet
        '
        'MainBindingSource2
        '
        Me.MainBindingSource2.DataMember = "Main"
        Me.MainBindingSource2.DataSource = Me.RPDataDataSet
        '
        'ApplicationSettingsBindingSource
        '
        Me.ApplicationSettingsBindingSource.DataMember = "ApplicationSettings"
        Me.ApplicationSettingsBindingSource.DataSource = Me.RPDataDataSet
        '
        'UnitConversionBindingSource
        '
        Me.UnitConversionBindingSource.DataMember = "UnitConversion"
        Me.UnitConversionBindingSource.DataSource = Me.RPDataDataSet
        '
        'ApplicationSettingsTableAdapter
        '
        Me.ApplicationSettingsTableAdapter.ClearBeforeFill = True
        '
        'CategoryMasterTableAdapter
        '
        Me.CategoryMasterTableAdapter.ClearBeforeFill = True
        '
        'ItemMasterTableAdapter
        '
        Me.ItemMasterTableAdapter.ClearBeforeFill = True
        '
        'MainTableAdapter
        '
        Me.MainTableAdapter.ClearBeforeFill = True
        '
        'ManufacturerMasterTableAdapter
        '
        Me.ManufacturerMasterTableAdapter.ClearBeforeFill = True
        '
        'RackMasterTableAdapter
        '
        Me.RackMasterTableAdapter.ClearBeforeFill = True
        '
        'UnitConversionTableAdapter
        '
        Me.UnitConversionTableAdapter.ClearBeforeFill = True
        '
        'UnitMasterTableAdapter
        '
        Me.UnitMasterTableAdapter.ClearBeforeFill = True
        '
        'MainLastINVTableAdapter1
        '
        Me.MainLastINVTableAdapter1.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.ApplicationSettingsTableAdapter = Me.ApplicationSettingsTableAdapter
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CategoryMasterTableAdapter = Me.CategoryMasterTableAdapter
        Me.TableAdapterManager.ItemMasterTableAdapter = Me.ItemMasterTableAdapter
        Me.TableAdapterManager.MainTableAdapter = Me.MainTableAdapter
        Me.TableAdapterManager.ManufacturerMasterTableAdapter = Me.ManufacturerMasterTableAdapter
        Me.TableAdapterManager.RackMasterTableAdapter = Me.RackMasterTableAdapter
        Me.TableAdapterManager.UnitConversionTableAdapter = Me.UnitConversionTableAdapter
        Me.TableAdapterManager.UnitMasterTableAdapter = Me.UnitMasterTableAdapter
        Me.TableAdapterManager.UpdateOrder = RetailPlus.RPDataDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'ViewPerTimer
        '
        Me.ViewPerTimer.Interval = 1
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Teal
        Me.Panel2.Controls.Add(Me.Button5)
        Me.Panel2.Controls.Add(Me.TittleHead)
        Me.Panel2.Controls.Add(Me.Button4)
        Me.Panel2.Location = New System.Drawing.Point(-7, -1)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(960, 45)
        Me.Panel2.TabIndex = 0
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Teal
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(11, 4)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(42, 36)
        Me.Button5.TabIndex = 0
        Me.Button5.UseVisualStyleBackColor = False
        '
        'TittleHead
        '
        Me.TittleHead.AutoSize = True
        Me.TittleHead.Font = New System.Drawing.Font("Arial", 15.75!)
        Me.TittleHead.ForeColor = System.Drawing.Color.White
        Me.TittleHead.Location = New System.Drawing.Point(60, 12)
        Me.TittleHead.Name = "TittleHead"
        Me.TittleHead.Size = New System.Drawing.Size(110, 24)
        Me.TittleHead.TabIndex = 1
        Me.TittleHead.Text = "Item Head"
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Teal
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(862, -1)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(94, 49)
        Me.Button4.TabIndex = 2
        Me.Button4.Text = "X"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Teal
        Me.Panel6.Controls.Add(Me.HomeBtn)
        Me.Panel6.Controls.Add(Me.NewBtn)
        Me.Panel6.Controls.Add(Me.EditBtn)
        Me.Panel6.Controls.Add(Me.DeleteBtn)
        Me.Panel6.Controls.Add(Me.RefreshBtn)
        Me.Panel6.Controls.Add(Me.ShortKeysBtn)
        Me.Panel6.Controls.Add(Me.ShortKeyTxt)
        Me.Panel6.Location = New System.Drawing.Point(-1, 43)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(185, 520)
        Me.Panel6.TabIndex = 1
        '
        'HomeBtn
        '
        Me.HomeBtn.BackColor = System.Drawing.Color.Teal
        Me.HomeBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HomeBtn.ForeColor = System.Drawing.Color.White
        Me.HomeBtn.Location = New System.Drawing.Point(1, 3)
        Me.HomeBtn.Name = "HomeBtn"
        Me.HomeBtn.Size = New System.Drawing.Size(183, 50)
        Me.HomeBtn.TabIndex = 0
        Me.HomeBtn.Text = "Home"
        Me.HomeBtn.UseVisualStyleBackColor = False
        '
        'NewBtn
        '
        Me.NewBtn.BackColor = System.Drawing.Color.Teal
        Me.NewBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NewBtn.ForeColor = System.Drawing.Color.White
        Me.NewBtn.Location = New System.Drawing.Point(1, 55)
        Me.NewBtn.Name = "NewBtn"
        Me.NewBtn.Size = New System.Drawing.Size(183, 50)
        Me.NewBtn.TabIndex = 1
        Me.NewBtn.Text = "New"
        Me.NewBtn.UseVisualStyleBackColor = False
        '
        'EditBtn
        '
        Me.EditBtn.BackColor = System.Drawing.Color.Teal
        Me.EditBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EditBtn.ForeColor = System.Drawing.Color.White
        Me.EditBtn.Location = New System.Drawing.Point(1, 107)
        Me.EditBtn.Name = "EditBtn"
        Me.EditBtn.Size = New System.Drawing.Size(183, 50)
        Me.EditBtn.TabIndex = 2
        Me.EditBtn.Text = "Edit"
        Me.EditBtn.UseVisualStyleBackColor = False
        '
        'DeleteBtn
        '
        Me.DeleteBtn.BackColor = System.Drawing.Color.Teal
        Me.DeleteBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DeleteBtn.ForeColor = System.Drawing.Color.White
        Me.DeleteBtn.Location = New System.Drawing.Point(1, 159)
        Me.DeleteBtn.Name = "DeleteBtn"
        Me.DeleteBtn.Size = New System.Drawing.Size(183, 50)
        Me.DeleteBtn.TabIndex = 3
        Me.DeleteBtn.Text = "Delete"
        Me.DeleteBtn.UseVisualStyleBackColor = False
        '
        'RefreshBtn
        '
        Me.RefreshBtn.BackColor = System.Drawing.Color.Teal
        Me.RefreshBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RefreshBtn.ForeColor = System.Drawing.Color.White
        Me.RefreshBtn.Location = New System.Drawing.Point(1, 211)
        Me.RefreshBtn.Name = "RefreshBtn"
        Me.RefreshBtn.Size = New System.Drawing.Size(183, 50)
        Me.RefreshBtn.TabIndex = 4
        Me.RefreshBtn.Text = "Refresh"
        Me.RefreshBtn.UseVisualStyleBackColor = False
        '
        'ShortKeysBtn
        '
        Me.ShortKeysBtn.BackColor = System.Drawing.Color.Teal
        Me.ShortKeysBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ShortKeysBtn.ForeColor = System.Drawing.Color.White
        Me.ShortKeysBtn.Location = New System.Drawing.Point(5, 480)
        Me.ShortKeysBtn.Name = "ShortKeysBtn"
        Me.ShortKeysBtn.Size = New System.Drawing.Size(103, 23)
        Me.ShortKeysBtn.TabIndex = 5
        Me.ShortKeysBtn.Text = "Short Keys"
        Me.ShortKeysBtn.UseVisualStyleBackColor = False
        '
        'ShortKeyTxt
        '
        Me.ShortKeyTxt.Location = New System.Drawing.Point(72, 440)
        Me.ShortKeyTxt.Multiline = True
        Me.ShortKeyTxt.Name = "ShortKeyTxt"
        Me.ShortKeyTxt.Size = New System.Drawing.Size(97, 31)
        Me.ShortKeyTxt.TabIndex = 6
        Me.ShortKeyTxt.Text = "F1- Home" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "F2- Edit" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "F6-Save" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "F3-New" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "F5-Delete" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ESC : Close"
        Me.ShortKeyTxt.Visible = False
        '
        'TabControl1
        '
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl1.Controls.Add(Me.ItemSearchTab)
        Me.TabControl1.Controls.Add(Me.AddNewItemTab)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(187, 21)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(750, 537)
        Me.TabControl1.TabIndex = 3
        '
        'ItemSearchTab
        '
        Me.ItemSearchTab.Controls.Add(Me.ItemSearchModeComboBox)
        Me.ItemSearchTab.Controls.Add(Me.SearchText2)
        Me.ItemSearchTab.Controls.Add(Me.SeaDiscrip)
        Me.ItemSearchTab.Controls.Add(Me.SearchDiscTxt)
        Me.ItemSearchTab.Controls.Add(Me.SmartSerch)
        Me.ItemSearchTab.Controls.Add(Me.ItemMasterDataGridView)
        Me.ItemSearchTab.Controls.Add(Me.ItemImagePictureBox1)
        Me.ItemSearchTab.Controls.Add(Me.ItemCategoryTextBox1)
        Me.ItemSearchTab.Controls.Add(Me.ItemModeTextBox1)
        Me.ItemSearchTab.Controls.Add(Me.ItemTaxPerTextBox1)
        Me.ItemSearchTab.Controls.Add(Me.ItemDescriptionTextBox1)
        Me.ItemSearchTab.Controls.Add(Me.TDatails)
        Me.ItemSearchTab.Controls.Add(Me.Button6)
        Me.ItemSearchTab.Controls.Add(Me.LinkLabel3)
        Me.ItemSearchTab.Controls.Add(Me.Panel5)
        Me.ItemSearchTab.Controls.Add(Me.GroupBox3)
        Me.ItemSearchTab.Location = New System.Drawing.Point(4, 25)
        Me.ItemSearchTab.Name = "ItemSearchTab"
        Me.ItemSearchTab.Padding = New System.Windows.Forms.Padding(3)
        Me.ItemSearchTab.Size = New System.Drawing.Size(742, 508)
        Me.ItemSearchTab.TabIndex = 0
        Me.ItemSearchTab.Text = "Item Search"
        Me.ItemSearchTab.UseVisualStyleBackColor = True
        '
        'AddNewItemTab
        '
        Me.AddNewItemTab.Controls.Add(Me.UnitConvPnl)
        Me.AddNewItemTab.Controls.Add(ItemNameLabel)
        Me.AddNewItemTab.Controls.Add(Me.ItemNameText)
        Me.AddNewItemTab.Controls.Add(ItemCodeLabel)
        Me.AddNewItemTab.Controls.Add(Me.ItemCodeTxt)
        Me.AddNewItemTab.Controls.Add(ModeLabel)
        Me.AddNewItemTab.Controls.Add(Me.ComboBox2)
        Me.AddNewItemTab.Controls.Add(UnitLabel)
        Me.AddNewItemTab.Controls.Add(Me.ComboBox1)
        Me.AddNewItemTab.Controls.Add(CategoryLabel)
        Me.AddNewItemTab.Controls.Add(Me.ComboBox3)
        Me.AddNewItemTab.Controls.Add(CostPriceLabel)
        Me.AddNewItemTab.Controls.Add(Me.CostTxt)
        Me.AddNewItemTab.Controls.Add(SalePriceLabel)
        Me.AddNewItemTab.Controls.Add(Me.SaleTxt)
        Me.AddNewItemTab.Controls.Add(WholesalePriceLabel)
        Me.AddNewItemTab.Controls.Add(Me.WholesaleTxt)
        Me.AddNewItemTab.Controls.Add(MRPLabel)
        Me.AddNewItemTab.Controls.Add(Me.MRPTxt)
        Me.AddNewItemTab.Controls.Add(SalesTaxPerLabel)
        Me.AddNewItemTab.Controls.Add(Me.TaxTxt)
        Me.AddNewItemTab.Controls.Add(PurchaseTaxPerLabel)
        Me.AddNewItemTab.Controls.Add(Me.PurTax)
        Me.AddNewItemTab.Controls.Add(MinQtyLabel)
        Me.AddNewItemTab.Controls.Add(Me.DangerQty)
        Me.AddNewItemTab.Controls.Add(DescriptionLabel)
        Me.AddNewItemTab.Controls.Add(Me.DescripTxt)
        Me.AddNewItemTab.Controls.Add(Me.LinkLabel1)
        Me.AddNewItemTab.Controls.Add(Me.CategoryBtn)
        Me.AddNewItemTab.Controls.Add(Me.GroupBox5)
        Me.AddNewItemTab.Controls.Add(Me.SaveBtn)
        Me.AddNewItemTab.Controls.Add(Me.PictureBox1)
        Me.AddNewItemTab.Controls.Add(Me.AddImageBtn)
        Me.AddNewItemTab.Controls.Add(Me.ItemMasterDataGridView1)
        Me.AddNewItemTab.Location = New System.Drawing.Point(4, 25)
        Me.AddNewItemTab.Name = "AddNewItemTab"
        Me.AddNewItemTab.Padding = New System.Windows.Forms.Padding(3)
        Me.AddNewItemTab.Size = New System.Drawing.Size(742, 508)
        Me.AddNewItemTab.TabIndex = 1
        Me.AddNewItemTab.Text = "Create New Item"
        Me.AddNewItemTab.UseVisualStyleBackColor = True
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.EditConvPnl)
        Me.TabPage1.Controls.Add(ItemNameLabel1)
        Me.TabPage1.Controls.Add(Me.ItemNameTextBox1)
        Me.TabPage1.Controls.Add(ItemCodeLabel1)
        Me.TabPage1.Controls.Add(Me.ItemCodeTextBox1)
        Me.TabPage1.Controls.Add(ModeLabel1)
        Me.TabPage1.Controls.Add(Me.ItemModeComboBox)
        Me.TabPage1.Controls.Add(UnitLabel1)
        Me.TabPage1.Controls.Add(Me.ItemUnitComboBox)
        Me.TabPage1.Controls.Add(CategoryLabel1)
        Me.TabPage1.Controls.Add(Me.ItemCategoryComboBox)
        Me.TabPage1.Controls.Add(CostPriceLabel1)
        Me.TabPage1.Controls.Add(Me.ItemCostPriceTextBox1)
        Me.TabPage1.Controls.Add(SalePriceLabel1)
        Me.TabPage1.Controls.Add(Me.ItemSalePriceTextBox1)
        Me.TabPage1.Controls.Add(WholesalePriceLabel1)
        Me.TabPage1.Controls.Add(Me.ItemWholeSalePriceTextBox1)
        Me.TabPage1.Controls.Add(MRPLabel1)
        Me.TabPage1.Controls.Add(Me.ItemCusCorrency01TextBox1)
        Me.TabPage1.Controls.Add(SalesTaxPerLabel1)
        Me.TabPage1.Controls.Add(Me.ItemTaxPerTextBox2)
        Me.TabPage1.Controls.Add(PurchaseTaxPerLabel1)
        Me.TabPage1.Controls.Add(Me.ItemPurchaseTaxPerTextBox1)
        Me.TabPage1.Controls.Add(MinQtyLabel1)
        Me.TabPage1.Controls.Add(Me.ItemMinQtyTextBox1)
        Me.TabPage1.Controls.Add(DescriptionLabel1)
        Me.TabPage1.Controls.Add(Me.ItemDescriptionTextBox2)
        Me.TabPage1.Controls.Add(Me.LinkLabel2)
        Me.TabPage1.Controls.Add(ManufacturerLabel1)
        Me.TabPage1.Controls.Add(Me.ItemManufactureerComboBox)
        Me.TabPage1.Controls.Add(RackLabel1)
        Me.TabPage1.Controls.Add(Me.ItemRackComboBox)
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Controls.Add(Me.ItemImagePictureBox2)
        Me.TabPage1.Controls.Add(Me.Button2)
        Me.TabPage1.Controls.Add(Me.DataGridView2)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(742, 508)
        Me.TabPage1.TabIndex = 2
        Me.TabPage1.Text = "Edit Item"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(ItemCodeLabel2)
        Me.TabPage2.Controls.Add(Me.ItemCodeTextBox4)
        Me.TabPage2.Controls.Add(ItemNameLabel2)
        Me.TabPage2.Controls.Add(Me.ItemNameTextBox3)
        Me.TabPage2.Controls.Add(ManufacturerLabel2)
        Me.TabPage2.Controls.Add(Me.ItemManufactureerTextBox2)
        Me.TabPage2.Controls.Add(RackLabel2)
        Me.TabPage2.Controls.Add(Me.ItemRackTextBox2)
        Me.TabPage2.Controls.Add(Me.Button3)
        Me.TabPage2.Controls.Add(VouchersLabel)
        Me.TabPage2.Controls.Add(Me.MainDataGridView1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(742, 508)
        Me.TabPage2.TabIndex = 3
        Me.TabPage2.Text = "Delete Item"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'ItemSearchModeComboBox
        '
        Me.ItemSearchModeComboBox.FormattingEnabled = True
        Me.ItemSearchModeComboBox.Items.AddRange(New Object() {"Smart Search", "Item Code Search", "Barcode Scan"})
        Me.ItemSearchModeComboBox.Location = New System.Drawing.Point(8, 8)
        Me.ItemSearchModeComboBox.Name = "ItemSearchModeComboBox"
        Me.ItemSearchModeComboBox.Size = New System.Drawing.Size(150, 21)
        Me.ItemSearchModeComboBox.TabIndex = 0
        '
        'SearchText2
        '
        Me.SearchText2.Location = New System.Drawing.Point(164, 8)
        Me.SearchText2.Name = "SearchText2"
        Me.SearchText2.Size = New System.Drawing.Size(330, 20)
        Me.SearchText2.TabIndex = 1
        '
        'SeaDiscrip
        '
        Me.SeaDiscrip.Location = New System.Drawing.Point(500, 6)
        Me.SeaDiscrip.Name = "SeaDiscrip"
        Me.SeaDiscrip.Size = New System.Drawing.Size(160, 24)
        Me.SeaDiscrip.TabIndex = 2
        Me.SeaDiscrip.Text = "Search Description"
        '
        'SearchDiscTxt
        '
        Me.SearchDiscTxt.Location = New System.Drawing.Point(500, 32)
        Me.SearchDiscTxt.Name = "SearchDiscTxt"
        Me.SearchDiscTxt.Size = New System.Drawing.Size(236, 20)
        Me.SearchDiscTxt.TabIndex = 3
        Me.SearchDiscTxt.Visible = False
        '
        'SmartSerch
        '
        Me.SmartSerch.Controls.Add(Me.SmartSerchChk)
        Me.SmartSerch.Controls.Add(Me.SerchItemCombo)
        Me.SmartSerch.Controls.Add(Me.SmartSerchTxt)
        Me.SmartSerch.Controls.Add(Me.SerchItemCodeCombo)
        Me.SmartSerch.Controls.Add(Me.SmartSerchCodeTxt)
        Me.SmartSerch.Location = New System.Drawing.Point(8, 34)
        Me.SmartSerch.Name = "SmartSerch"
        Me.SmartSerch.Size = New System.Drawing.Size(486, 68)
        Me.SmartSerch.TabIndex = 4
        Me.SmartSerch.Text = "Search"
        '
        'SmartSerchChk
        '
        Me.SmartSerchChk.AutoSize = True
        Me.SmartSerchChk.Location = New System.Drawing.Point(8, 19)
        Me.SmartSerchChk.Name = "SmartSerchChk"
        Me.SmartSerchChk.Size = New System.Drawing.Size(95, 17)
        Me.SmartSerchChk.TabIndex = 0
        Me.SmartSerchChk.Text = "Smart Search"
        '
        'SerchItemCombo
        '
        Me.SerchItemCombo.DataSource = Me.ItemMasterBindingSource
        Me.SerchItemCombo.DisplayMember = "ItemName"
        Me.SerchItemCombo.FormattingEnabled = True
        Me.SerchItemCombo.Location = New System.Drawing.Point(110, 15)
        Me.SerchItemCombo.Name = "SerchItemCombo"
        Me.SerchItemCombo.Size = New System.Drawing.Size(370, 21)
        Me.SerchItemCombo.TabIndex = 1
        '
        'SmartSerchTxt
        '
        Me.SmartSerchTxt.Location = New System.Drawing.Point(110, 15)
        Me.SmartSerchTxt.Name = "SmartSerchTxt"
        Me.SmartSerchTxt.Size = New System.Drawing.Size(370, 20)
        Me.SmartSerchTxt.TabIndex = 2
        Me.SmartSerchTxt.Visible = False
        '
        'SerchItemCodeCombo
        '
        Me.SerchItemCodeCombo.DataSource = Me.ItemMasterBindingSource
        Me.SerchItemCodeCombo.DisplayMember = "ItemCode"
        Me.SerchItemCodeCombo.FormattingEnabled = True
        Me.SerchItemCodeCombo.Location = New System.Drawing.Point(110, 41)
        Me.SerchItemCodeCombo.Name = "SerchItemCodeCombo"
        Me.SerchItemCodeCombo.Size = New System.Drawing.Size(370, 21)
        Me.SerchItemCodeCombo.TabIndex = 3
        '
        'SmartSerchCodeTxt
        '
        Me.SmartSerchCodeTxt.Location = New System.Drawing.Point(110, 41)
        Me.SmartSerchCodeTxt.Name = "SmartSerchCodeTxt"
        Me.SmartSerchCodeTxt.Size = New System.Drawing.Size(370, 20)
        Me.SmartSerchCodeTxt.TabIndex = 4
        Me.SmartSerchCodeTxt.Visible = False
        '
        'ItemMasterDataGridView
        '
        Me.ItemMasterDataGridView.AllowUserToAddRows = False
        Me.ItemMasterDataGridView.AllowUserToDeleteRows = False
        Me.ItemMasterDataGridView.AutoGenerateColumns = False
        'Each grid takes the form's BindingContext here: under Mono a grid created while the form is re-initialised
        'would otherwise stop the bindings of the controls beside it from binding.
        Me.ItemMasterDataGridView.BindingContext = Me.BindingContext
        Me.ItemMasterDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ItemMasterDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.ItemUnit, Me.ItemTaxPer, Me.ItemPurchaseTaxPer, Me.ItemCategory, Me.ItemMode, Me.ItemCusCorrency01})
        Me.ItemMasterDataGridView.DataSource = Me.ItemMasterBindingSource
        Me.ItemMasterDataGridView.Location = New System.Drawing.Point(8, 108)
        Me.ItemMasterDataGridView.Name = "ItemMasterDataGridView"
        Me.ItemMasterDataGridView.ReadOnly = True
        Me.ItemMasterDataGridView.RowHeadersVisible = False
        Me.ItemMasterDataGridView.Size = New System.Drawing.Size(560, 300)
        Me.ItemMasterDataGridView.TabIndex = 5
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "ItemCode"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Item Code"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "ItemName"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Item Name"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "ItemCostPrice"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Cost Price"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "ItemSalePrice"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Sale Price"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "ItemWholeSalePrice"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Wholesale Price"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'ItemUnit
        '
        Me.ItemUnit.DataPropertyName = "ItemUnit"
        Me.ItemUnit.HeaderText = "Unit"
        Me.ItemUnit.Name = "ItemUnit"
        '
        'ItemTaxPer
        '
        Me.ItemTaxPer.DataPropertyName = "ItemTaxPer"
        Me.ItemTaxPer.HeaderText = "Sales Tax %"
        Me.ItemTaxPer.Name = "ItemTaxPer"
        '
        'ItemPurchaseTaxPer
        '
        Me.ItemPurchaseTaxPer.DataPropertyName = "ItemPurchaseTaxPer"
        Me.ItemPurchaseTaxPer.HeaderText = "Purchase Tax %"
        Me.ItemPurchaseTaxPer.Name = "ItemPurchaseTaxPer"
        '
        'ItemCategory
        '
        Me.ItemCategory.DataPropertyName = "ItemCategory"
        Me.ItemCategory.HeaderText = "Category"
        Me.ItemCategory.Name = "ItemCategory"
        '
        'ItemMode
        '
        Me.ItemMode.DataPropertyName = "ItemMode"
        Me.ItemMode.HeaderText = "Mode"
        Me.ItemMode.Name = "ItemMode"
        '
        'ItemCusCorrency01
        '
        Me.ItemCusCorrency01.DataPropertyName = "ItemCusCorrency01"
        Me.ItemCusCorrency01.HeaderText = "MRP"
        Me.ItemCusCorrency01.Name = "ItemCusCorrency01"
        '
        'ItemImagePictureBox1
        '
        Me.ItemImagePictureBox1.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.ItemMasterBindingSource, "ItemImage", True))
        Me.ItemImagePictureBox1.Location = New System.Drawing.Point(576, 108)
        Me.ItemImagePictureBox1.Name = "ItemImagePictureBox1"
        Me.ItemImagePictureBox1.Size = New System.Drawing.Size(160, 120)
        Me.ItemImagePictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ItemImagePictureBox1.TabIndex = 6
        '
        'ItemCategoryTextBox1
        '
        Me.ItemCategoryTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemMasterBindingSource, "ItemCategory", True))
        Me.ItemCategoryTextBox1.Location = New System.Drawing.Point(576, 234)
        Me.ItemCategoryTextBox1.Name = "ItemCategoryTextBox1"
        Me.ItemCategoryTextBox1.ReadOnly = True
        Me.ItemCategoryTextBox1.Size = New System.Drawing.Size(160, 20)
        Me.ItemCategoryTextBox1.TabIndex = 7
        '
        'ItemModeTextBox1
        '
        Me.ItemModeTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemMasterBindingSource, "ItemMode", True))
        Me.ItemModeTextBox1.Location = New System.Drawing.Point(576, 260)
        Me.ItemModeTextBox1.Name = "ItemModeTextBox1"
        Me.ItemModeTextBox1.ReadOnly = True
        Me.ItemModeTextBox1.Size = New System.Drawing.Size(160, 20)
        Me.ItemModeTextBox1.TabIndex = 8
        '
        'ItemTaxPerTextBox1
        '
        Me.ItemTaxPerTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemMasterBindingSource, "ItemTaxPer", True))
        Me.ItemTaxPerTextBox1.Location = New System.Drawing.Point(576, 286)
        Me.ItemTaxPerTextBox1.Name = "ItemTaxPerTextBox1"
        Me.ItemTaxPerTextBox1.ReadOnly = True
        Me.ItemTaxPerTextBox1.Size = New System.Drawing.Size(160, 20)
        Me.ItemTaxPerTextBox1.TabIndex = 9
        '
        'ItemDescriptionTextBox1
        '
        Me.ItemDescriptionTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemMasterBindingSource, "ItemDescription", True))
        Me.ItemDescriptionTextBox1.Location = New System.Drawing.Point(576, 312)
        Me.ItemDescriptionTextBox1.Name = "ItemDescriptionTextBox1"
        Me.ItemDescriptionTextBox1.ReadOnly = True
        Me.ItemDescriptionTextBox1.Size = New System.Drawing.Size(160, 20)
        Me.ItemDescriptionTextBox1.TabIndex = 10
        '
        'TDatails
        '
        Me.TDatails.Location = New System.Drawing.Point(576, 340)
        Me.TDatails.Name = "TDatails"
        Me.TDatails.Size = New System.Drawing.Size(160, 28)
        Me.TDatails.TabIndex = 11
        Me.TDatails.Text = "Items Tracking"
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(576, 372)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(160, 28)
        Me.Button6.TabIndex = 12
        Me.Button6.Text = "Item History"
        '
        'LinkLabel3
        '
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.Location = New System.Drawing.Point(576, 408)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(90, 13)
        Me.LinkLabel3.TabIndex = 13
        Me.LinkLabel3.Text = "Batch And Expiry"
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.ItemUnitLabel4)
        Me.Panel5.Controls.Add(Me.AvailableQtyTxt)
        Me.Panel5.Location = New System.Drawing.Point(8, 414)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(300, 28)
        Me.Panel5.TabIndex = 14
        '
        'ItemUnitLabel4
        '
        Me.ItemUnitLabel4.AutoSize = True
        Me.ItemUnitLabel4.Location = New System.Drawing.Point(3, 7)
        Me.ItemUnitLabel4.Name = "ItemUnitLabel4"
        Me.ItemUnitLabel4.Size = New System.Drawing.Size(75, 13)
        Me.ItemUnitLabel4.TabIndex = 0
        Me.ItemUnitLabel4.Text = "Available Qty :"
        '
        'AvailableQtyTxt
        '
        Me.AvailableQtyTxt.AutoSize = True
        Me.AvailableQtyTxt.Location = New System.Drawing.Point(100, 7)
        Me.AvailableQtyTxt.Name = "AvailableQtyTxt"
        Me.AvailableQtyTxt.Size = New System.Drawing.Size(13, 13)
        Me.AvailableQtyTxt.TabIndex = 1
        Me.AvailableQtyTxt.Text = "0"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.ConvGrid2)
        Me.GroupBox3.Location = New System.Drawing.Point(316, 414)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(420, 88)
        Me.GroupBox3.TabIndex = 15
        Me.GroupBox3.Text = "Unit Conversion"
        '
        'ConvGrid2
        '
        Me.ConvGrid2.AllowUserToAddRows = False
        Me.ConvGrid2.AllowUserToDeleteRows = False
        Me.ConvGrid2.AutoGenerateColumns = False
        Me.ConvGrid2.BindingContext = Me.BindingContext
        Me.ConvGrid2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ConvGrid2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn179, Me.DataGridViewTextBoxColumn180, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19})
        Me.ConvGrid2.DataSource = Me.UnitConversionBindingSource
        Me.ConvGrid2.Location = New System.Drawing.Point(6, 16)
        Me.ConvGrid2.Name = "ConvGrid2"
        Me.ConvGrid2.ReadOnly = True
        Me.ConvGrid2.RowHeadersVisible = False
        Me.ConvGrid2.Size = New System.Drawing.Size(408, 66)
        Me.ConvGrid2.TabIndex = 0
        '
        'DataGridViewTextBoxColumn179
        '
        Me.DataGridViewTextBoxColumn179.DataPropertyName = "CunversionHead"
        Me.DataGridViewTextBoxColumn179.HeaderText = "Unit"
        Me.DataGridViewTextBoxColumn179.Name = "DataGridViewTextBoxColumn179"
        '
        'DataGridViewTextBoxColumn180
        '
        Me.DataGridViewTextBoxColumn180.DataPropertyName = "ConvQty"
        Me.DataGridViewTextBoxColumn180.HeaderText = "Qty"
        Me.DataGridViewTextBoxColumn180.Name = "DataGridViewTextBoxColumn180"
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "ConvCostPrice"
        Me.DataGridViewTextBoxColumn18.HeaderText = "Cost Price"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "ConvSalePrice"
        Me.DataGridViewTextBoxColumn19.HeaderText = "Sale Price"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        '
        'UnitConvPnl
        '
        Me.UnitConvPnl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UnitConvPnl.Controls.Add(Me.UnitConversionDataGridView)
        Me.UnitConvPnl.Controls.Add(Me.UnitConvItemCodeTextBox)
        Me.UnitConvPnl.Controls.Add(Me.Button8)
        Me.UnitConvPnl.Location = New System.Drawing.Point(120, 100)
        Me.UnitConvPnl.Name = "UnitConvPnl"
        Me.UnitConvPnl.Size = New System.Drawing.Size(500, 220)
        Me.UnitConvPnl.TabIndex = 0
        Me.UnitConvPnl.Visible = False
        '
        'UnitConversionDataGridView
        '
        Me.UnitConversionDataGridView.AllowUserToAddRows = False
        Me.UnitConversionDataGridView.AllowUserToDeleteRows = False
        Me.UnitConversionDataGridView.AutoGenerateColumns = False
        Me.UnitConversionDataGridView.BindingContext = Me.BindingContext
        Me.UnitConversionDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.UnitConversionDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.UnitConvItemCode, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.ConvCostPrice, Me.ConvSalePrice})
        Me.UnitConversionDataGridView.DataSource = Me.UnitConversionBindingSource
        Me.UnitConversionDataGridView.Location = New System.Drawing.Point(3, 3)
        Me.UnitConversionDataGridView.Name = "UnitConversionDataGridView"
        Me.UnitConversionDataGridView.Size = New System.Drawing.Size(492, 180)
        Me.UnitConversionDataGridView.TabIndex = 0
        '
        'UnitConvItemCode
        '
        Me.UnitConvItemCode.DataPropertyName = "UnitConvItemCode"
        Me.UnitConvItemCode.HeaderText = "Item Code"
        Me.UnitConvItemCode.Name = "UnitConvItemCode"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "CunversionHead"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Unit"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "ConvQty"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Qty"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'ConvCostPrice
        '
        Me.ConvCostPrice.DataPropertyName = "ConvCostPrice"
        Me.ConvCostPrice.HeaderText = "Cost Price"
        Me.ConvCostPrice.Name = "ConvCostPrice"
        '
        'ConvSalePrice
        '
        Me.ConvSalePrice.DataPropertyName = "ConvSalePrice"
        Me.ConvSalePrice.HeaderText = "Sale Price"
        Me.ConvSalePrice.Name = "ConvSalePrice"
        '
        'UnitConvItemCodeTextBox
        '
        Me.UnitConvItemCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UnitConversionBindingSource, "UnitConvItemCode", True))
        Me.UnitConvItemCodeTextBox.Location = New System.Drawing.Point(3, 190)
        Me.UnitConvItemCodeTextBox.Name = "UnitConvItemCodeTextBox"
        Me.UnitConvItemCodeTextBox.ReadOnly = True
        Me.UnitConvItemCodeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.UnitConvItemCodeTextBox.TabIndex = 1
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(395, 187)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(100, 26)
        Me.Button8.TabIndex = 2
        Me.Button8.Text = "Close"
        '
        'ItemNameLabel
        '
        ItemNameLabel.AutoSize = True
        ItemNameLabel.Location = New System.Drawing.Point(8, 15)
        ItemNameLabel.Size = New System.Drawing.Size(80, 13)
        ItemNameLabel.Text = "Item Name:"
        '
        'ItemNameText
        '
        Me.ItemNameText.Location = New System.Drawing.Point(120, 12)
        Me.ItemNameText.Name = "ItemNameText"
        Me.ItemNameText.Size = New System.Drawing.Size(250, 20)
        Me.ItemNameText.TabIndex = 2
        '
        'ItemCodeLabel
        '
        ItemCodeLabel.AutoSize = True
        ItemCodeLabel.Location = New System.Drawing.Point(8, 41)
        ItemCodeLabel.Size = New System.Drawing.Size(80, 13)
        ItemCodeLabel.Text = "Item Code:"
        '
        'ItemCodeTxt
        '
        Me.ItemCodeTxt.Location = New System.Drawing.Point(120, 38)
        Me.ItemCodeTxt.Name = "ItemCodeTxt"
        Me.ItemCodeTxt.Size = New System.Drawing.Size(250, 20)
        Me.ItemCodeTxt.TabIndex = 4
        '
        'ModeLabel
        '
        ModeLabel.AutoSize = True
        ModeLabel.Location = New System.Drawing.Point(8, 67)
        ModeLabel.Size = New System.Drawing.Size(80, 13)
        ModeLabel.Text = "Mode:"
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"Goods", "Service"})
        Me.ComboBox2.Location = New System.Drawing.Point(120, 64)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(250, 21)
        Me.ComboBox2.TabIndex = 6
        '
        'UnitLabel
        '
        UnitLabel.AutoSize = True
        UnitLabel.Location = New System.Drawing.Point(8, 93)
        UnitLabel.Size = New System.Drawing.Size(80, 13)
        UnitLabel.Text = "Unit:"
        '
        'ComboBox1
        '
        Me.ComboBox1.DataSource = Me.UnitMasterBindingSource
        Me.ComboBox1.DisplayMember = "UnitName"
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(120, 90)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(250, 21)
        Me.ComboBox1.TabIndex = 8
        '
        'CategoryLabel
        '
        CategoryLabel.AutoSize = True
        CategoryLabel.Location = New System.Drawing.Point(8, 119)
        CategoryLabel.Size = New System.Drawing.Size(80, 13)
        CategoryLabel.Text = "Category:"
        '
        'ComboBox3
        '
        Me.ComboBox3.DataSource = Me.CategoryMasterBindingSource
        Me.ComboBox3.DisplayMember = "CategoryName"
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(120, 116)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(250, 21)
        Me.ComboBox3.TabIndex = 10
        '
        'CostPriceLabel
        '
        CostPriceLabel.AutoSize = True
        CostPriceLabel.Location = New System.Drawing.Point(8, 145)
        CostPriceLabel.Size = New System.Drawing.Size(80, 13)
        CostPriceLabel.Text = "Cost Price:"
        '
        'CostTxt
        '
        Me.CostTxt.Location = New System.Drawing.Point(120, 142)
        Me.CostTxt.Name = "CostTxt"
        Me.CostTxt.Size = New System.Drawing.Size(250, 20)
        Me.CostTxt.TabIndex = 12
        '
        'SalePriceLabel
        '
        SalePriceLabel.AutoSize = True
        SalePriceLabel.Location = New System.Drawing.Point(8, 171)
        SalePriceLabel.Size = New System.Drawing.Size(80, 13)
        SalePriceLabel.Text = "Sale Price:"
        '
        'SaleTxt
        '
        Me.SaleTxt.Location = New System.Drawing.Point(120, 168)
        Me.SaleTxt.Name = "SaleTxt"
        Me.SaleTxt.Size = New System.Drawing.Size(250, 20)
        Me.SaleTxt.TabIndex = 14
        '
        'WholesalePriceLabel
        '
        WholesalePriceLabel.AutoSize = True
        WholesalePriceLabel.Location = New System.Drawing.Point(8, 197)
        WholesalePriceLabel.Size = New System.Drawing.Size(80, 13)
        WholesalePriceLabel.Text = "Wholesale Price:"
        '
        'WholesaleTxt
        '
        Me.WholesaleTxt.Location = New System.Drawing.Point(120, 194)
        Me.WholesaleTxt.Name = "WholesaleTxt"
        Me.WholesaleTxt.Size = New System.Drawing.Size(250, 20)
        Me.WholesaleTxt.TabIndex = 16
        '
        'MRPLabel
        '
        MRPLabel.AutoSize = True
        MRPLabel.Location = New System.Drawing.Point(8, 223)
        MRPLabel.Size = New System.Drawing.Size(80, 13)
        MRPLabel.Text = "MRP:"
        '
        'MRPTxt
        '
        Me.MRPTxt.Location = New System.Drawing.Point(120, 220)
        Me.MRPTxt.Name = "MRPTxt"
        Me.MRPTxt.Size = New System.Drawing.Size(250, 20)
        Me.MRPTxt.TabIndex = 18
        '
        'SalesTaxPerLabel
        '
        SalesTaxPerLabel.AutoSize = True
        SalesTaxPerLabel.Location = New System.Drawing.Point(8, 249)
        SalesTaxPerLabel.Size = New System.Drawing.Size(80, 13)
        SalesTaxPerLabel.Text = "Sales Tax %:"
        '
        'TaxTxt
        '
        Me.TaxTxt.Location = New System.Drawing.Point(120, 246)
        Me.TaxTxt.Name = "TaxTxt"
        Me.TaxTxt.Size = New System.Drawing.Size(250, 20)
        Me.TaxTxt.TabIndex = 20
        '
        'PurchaseTaxPerLabel
        '
        PurchaseTaxPerLabel.AutoSize = True
        PurchaseTaxPerLabel.Location = New System.Drawing.Point(8, 275)
        PurchaseTaxPerLabel.Size = New System.Drawing.Size(80, 13)
        PurchaseTaxPerLabel.Text = "Purchase Tax %:"
        '
        'PurTax
        '
        Me.PurTax.Location = New System.Drawing.Point(120, 272)
        Me.PurTax.Name = "PurTax"
        Me.PurTax.Size = New System.Drawing.Size(250, 20)
        Me.PurTax.TabIndex = 22
        '
        'MinQtyLabel
        '
        MinQtyLabel.AutoSize = True
        MinQtyLabel.Location = New System.Drawing.Point(8, 301)
        MinQtyLabel.Size = New System.Drawing.Size(80, 13)
        MinQtyLabel.Text = "Min Qty:"
        '
        'DangerQty
        '
        Me.DangerQty.Location = New System.Drawing.Point(120, 298)
        Me.DangerQty.Name = "DangerQty"
        Me.DangerQty.Size = New System.Drawing.Size(250, 20)
        Me.DangerQty.TabIndex = 24
        '
        'DescriptionLabel
        '
        DescriptionLabel.AutoSize = True
        DescriptionLabel.Location = New System.Drawing.Point(8, 327)
        DescriptionLabel.Size = New System.Drawing.Size(80, 13)
        DescriptionLabel.Text = "Description:"
        '
        'DescripTxt
        '
        Me.DescripTxt.Location = New System.Drawing.Point(120, 324)
        Me.DescripTxt.Name = "DescripTxt"
        Me.DescripTxt.Size = New System.Drawing.Size(250, 20)
        Me.DescripTxt.TabIndex = 26
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(376, 93)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(82, 13)
        Me.LinkLabel1.TabIndex = 27
        Me.LinkLabel1.Text = "Unit Conversion"
        Me.LinkLabel1.Visible = False
        '
        'CategoryBtn
        '
        Me.CategoryBtn.Location = New System.Drawing.Point(376, 117)
        Me.CategoryBtn.Name = "CategoryBtn"
        Me.CategoryBtn.Size = New System.Drawing.Size(110, 23)
        Me.CategoryBtn.TabIndex = 28
        Me.CategoryBtn.Text = "New Category"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(ManufacturerLabel)
        Me.GroupBox5.Controls.Add(Me.ManufactCombo)
        Me.GroupBox5.Controls.Add(Me.LinkLabel5)
        Me.GroupBox5.Controls.Add(RackLabel)
        Me.GroupBox5.Controls.Add(Me.RackCombo)
        Me.GroupBox5.Controls.Add(Me.LinkLabel6)
        Me.GroupBox5.Controls.Add(Me.LinkLabel4)
        Me.GroupBox5.Location = New System.Drawing.Point(8, 352)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(362, 100)
        Me.GroupBox5.TabIndex = 29
        Me.GroupBox5.Text = "Manufacturer And Rack"
        '
        'ManufacturerLabel
        '
        ManufacturerLabel.AutoSize = True
        ManufacturerLabel.Location = New System.Drawing.Point(8, 21)
        ManufacturerLabel.Size = New System.Drawing.Size(73, 13)
        ManufacturerLabel.Text = "Manufacturer:"
        '
        'ManufactCombo
        '
        Me.ManufactCombo.DataSource = Me.ManufacturerMasterBindingSource
        Me.ManufactCombo.DisplayMember = "ManufactName"
        Me.ManufactCombo.FormattingEnabled = True
        Me.ManufactCombo.Location = New System.Drawing.Point(100, 18)
        Me.ManufactCombo.Name = "ManufactCombo"
        Me.ManufactCombo.Size = New System.Drawing.Size(180, 21)
        Me.ManufactCombo.TabIndex = 1
        '
        'LinkLabel5
        '
        Me.LinkLabel5.AutoSize = True
        Me.LinkLabel5.Location = New System.Drawing.Point(286, 21)
        Me.LinkLabel5.Name = "LinkLabel5"
        Me.LinkLabel5.Size = New System.Drawing.Size(60, 13)
        Me.LinkLabel5.TabIndex = 2
        Me.LinkLabel5.Text = "New"
        '
        'RackLabel
        '
        RackLabel.AutoSize = True
        RackLabel.Location = New System.Drawing.Point(8, 48)
        RackLabel.Size = New System.Drawing.Size(36, 13)
        RackLabel.Text = "Rack:"
        '
        'RackCombo
        '
        Me.RackCombo.DataSource = Me.RackMasterBindingSource
        Me.RackCombo.DisplayMember = "RackName"
        Me.RackCombo.FormattingEnabled = True
        Me.RackCombo.Location = New System.Drawing.Point(100, 45)
        Me.RackCombo.Name = "RackCombo"
        Me.RackCombo.Size = New System.Drawing.Size(180, 21)
        Me.RackCombo.TabIndex = 4
        '
        'LinkLabel6
        '
        Me.LinkLabel6.AutoSize = True
        Me.LinkLabel6.Location = New System.Drawing.Point(286, 48)
        Me.LinkLabel6.Name = "LinkLabel6"
        Me.LinkLabel6.Size = New System.Drawing.Size(60, 13)
        Me.LinkLabel6.TabIndex = 5
        Me.LinkLabel6.Text = "New"
        '
        'LinkLabel4
        '
        Me.LinkLabel4.AutoSize = True
        Me.LinkLabel4.Location = New System.Drawing.Point(100, 76)
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.Size = New System.Drawing.Size(60, 13)
        Me.LinkLabel4.TabIndex = 6
        Me.LinkLabel4.Text = "New Unit"
        '
        'SaveBtn
        '
        Me.SaveBtn.Location = New System.Drawing.Point(376, 420)
        Me.SaveBtn.Name = "SaveBtn"
        Me.SaveBtn.Size = New System.Drawing.Size(160, 30)
        Me.SaveBtn.TabIndex = 30
        Me.SaveBtn.Text = "Save"
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(560, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(170, 130)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 31
        '
        'AddImageBtn
        '
        Me.AddImageBtn.Location = New System.Drawing.Point(560, 146)
        Me.AddImageBtn.Name = "AddImageBtn"
        Me.AddImageBtn.Size = New System.Drawing.Size(170, 26)
        Me.AddImageBtn.TabIndex = 32
        Me.AddImageBtn.Text = "Add Image"
        '
        'ItemMasterDataGridView1
        '
        Me.ItemMasterDataGridView1.AllowUserToAddRows = False
        Me.ItemMasterDataGridView1.AllowUserToDeleteRows = False
        Me.ItemMasterDataGridView1.AutoGenerateColumns = False
        Me.ItemMasterDataGridView1.BindingContext = Me.BindingContext
        Me.ItemMasterDataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ItemMasterDataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22})
        Me.ItemMasterDataGridView1.DataSource = Me.ItemMasterBindingSource2
        Me.ItemMasterDataGridView1.Location = New System.Drawing.Point(376, 180)
        Me.ItemMasterDataGridView1.Name = "ItemMasterDataGridView1"
        Me.ItemMasterDataGridView1.ReadOnly = True
        Me.ItemMasterDataGridView1.RowHeadersVisible = False
        Me.ItemMasterDataGridView1.Size = New System.Drawing.Size(354, 230)
        Me.ItemMasterDataGridView1.TabIndex = 33
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "ItemCode"
        Me.DataGridViewTextBoxColumn21.HeaderText = "Item Code"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "ItemName"
        Me.DataGridViewTextBoxColumn22.HeaderText = "Item Name"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        '
        'EditConvPnl
        '
        Me.EditConvPnl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EditConvPnl.Controls.Add(Me.DataGridView1)
        Me.EditConvPnl.Controls.Add(Me.TextBox2)
        Me.EditConvPnl.Controls.Add(Me.Button7)
        Me.EditConvPnl.Location = New System.Drawing.Point(120, 100)
        Me.EditConvPnl.Name = "EditConvPnl"
        Me.EditConvPnl.Size = New System.Drawing.Size(500, 220)
        Me.EditConvPnl.TabIndex = 0
        Me.EditConvPnl.Visible = False
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.BindingContext = Me.BindingContext
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn17})
        Me.DataGridView1.DataSource = Me.UnitConversionBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(3, 3)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(492, 180)
        Me.DataGridView1.TabIndex = 0
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "UnitConvItemCode"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Item Code"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "CunversionHead"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Unit"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "ConvQty"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Qty"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "ConvCostPrice"
        Me.DataGridViewTextBoxColumn14.HeaderText = "Cost Price"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "ConvSalePrice"
        Me.DataGridViewTextBoxColumn17.HeaderText = "Sale Price"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(3, 190)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(150, 20)
        Me.TextBox2.TabIndex = 1
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(395, 187)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(100, 26)
        Me.Button7.TabIndex = 2
        Me.Button7.Text = "Close"
        '
        'ItemNameLabel1
        '
        ItemNameLabel1.AutoSize = True
        ItemNameLabel1.Location = New System.Drawing.Point(8, 15)
        ItemNameLabel1.Size = New System.Drawing.Size(80, 13)
        ItemNameLabel1.Text = "Item Name:"
        '
        'ItemNameTextBox1
        '
        Me.ItemNameTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemMasterBindingSource, "ItemName", True))
        Me.ItemNameTextBox1.Location = New System.Drawing.Point(120, 12)
        Me.ItemNameTextBox1.Name = "ItemNameTextBox1"
        Me.ItemNameTextBox1.Size = New System.Drawing.Size(250, 20)
        Me.ItemNameTextBox1.TabIndex = 2
        '
        'ItemCodeLabel1
        '
        ItemCodeLabel1.AutoSize = True
        ItemCodeLabel1.Location = New System.Drawing.Point(8, 41)
        ItemCodeLabel1.Size = New System.Drawing.Size(80, 13)
        ItemCodeLabel1.Text = "Item Code:"
        '
        'ItemCodeTextBox1
        '
        Me.ItemCodeTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemMasterBindingSource, "ItemCode", True))
        Me.ItemCodeTextBox1.Location = New System.Drawing.Point(120, 38)
        Me.ItemCodeTextBox1.Name = "ItemCodeTextBox1"
        Me.ItemCodeTextBox1.Size = New System.Drawing.Size(250, 20)
        Me.ItemCodeTextBox1.TabIndex = 4
        '
        'ModeLabel1
        '
        ModeLabel1.AutoSize = True
        ModeLabel1.Location = New System.Drawing.Point(8, 67)
        ModeLabel1.Size = New System.Drawing.Size(80, 13)
        ModeLabel1.Text = "Mode:"
        '
        'ItemModeComboBox
        '
        Me.ItemModeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemMasterBindingSource, "ItemMode", True))
        Me.ItemModeComboBox.FormattingEnabled = True
        Me.ItemModeComboBox.Items.AddRange(New Object() {"Goods", "Service"})
        Me.ItemModeComboBox.Location = New System.Drawing.Point(120, 64)
        Me.ItemModeComboBox.Name = "ItemModeComboBox"
        Me.ItemModeComboBox.Size = New System.Drawing.Size(250, 21)
        Me.ItemModeComboBox.TabIndex = 6
        '
        'UnitLabel1
        '
        UnitLabel1.AutoSize = True
        UnitLabel1.Location = New System.Drawing.Point(8, 93)
        UnitLabel1.Size = New System.Drawing.Size(80, 13)
        UnitLabel1.Text = "Unit:"
        '
        'ItemUnitComboBox
        '
        Me.ItemUnitComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemMasterBindingSource, "ItemUnit", True))
        Me.ItemUnitComboBox.DataSource = Me.UnitMasterBindingSource
        Me.ItemUnitComboBox.DisplayMember = "UnitName"
        Me.ItemUnitComboBox.FormattingEnabled = True
        Me.ItemUnitComboBox.Location = New System.Drawing.Point(120, 90)
        Me.ItemUnitComboBox.Name = "ItemUnitComboBox"
        Me.ItemUnitComboBox.Size = New System.Drawing.Size(250, 21)
        Me.ItemUnitComboBox.TabIndex = 8
        '
        'CategoryLabel1
        '
        CategoryLabel1.AutoSize = True
        CategoryLabel1.Location = New System.Drawing.Point(8, 119)
        CategoryLabel1.Size = New System.Drawing.Size(80, 13)
        CategoryLabel1.Text = "Category:"
        '
        'ItemCategoryComboBox
        '
        Me.ItemCategoryComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemMasterBindingSource, "ItemCategory", True))
        Me.ItemCategoryComboBox.DataSource = Me.CategoryMasterBindingSource
        Me.ItemCategoryComboBox.DisplayMember = "CategoryName"
        Me.ItemCategoryComboBox.FormattingEnabled = True
        Me.ItemCategoryComboBox.Location = New System.Drawing.Point(120, 116)
        Me.ItemCategoryComboBox.Name = "ItemCategoryComboBox"
        Me.ItemCategoryComboBox.Size = New System.Drawing.Size(250, 21)
        Me.ItemCategoryComboBox.TabIndex = 10
        '
        'CostPriceLabel1
        '
        CostPriceLabel1.AutoSize = True
        CostPriceLabel1.Location = New System.Drawing.Point(8, 145)
        CostPriceLabel1.Size = New System.Drawing.Size(80, 13)
        CostPriceLabel1.Text = "Cost Price:"
        '
        'ItemCostPriceTextBox1
        '
        Me.ItemCostPriceTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemMasterBindingSource, "ItemCostPrice", True))
        Me.ItemCostPriceTextBox1.Location = New System.Drawing.Point(120, 142)
        Me.ItemCostPriceTextBox1.Name = "ItemCostPriceTextBox1"
        Me.ItemCostPriceTextBox1.Size = New System.Drawing.Size(250, 20)
        Me.ItemCostPriceTextBox1.TabIndex = 12
        '
        'SalePriceLabel1
        '
        SalePriceLabel1.AutoSize = True
        SalePriceLabel1.Location = New System.Drawing.Point(8, 171)
        SalePriceLabel1.Size = New System.Drawing.Size(80, 13)
        SalePriceLabel1.Text = "Sale Price:"
        '
        'ItemSalePriceTextBox1
        '
        Me.ItemSalePriceTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemMasterBindingSource, "ItemSalePrice", True))
        Me.ItemSalePriceTextBox1.Location = New System.Drawing.Point(120, 168)
        Me.ItemSalePriceTextBox1.Name = "ItemSalePriceTextBox1"
        Me.ItemSalePriceTextBox1.Size = New System.Drawing.Size(250, 20)
        Me.ItemSalePriceTextBox1.TabIndex = 14
        '
        'WholesalePriceLabel1
        '
        WholesalePriceLabel1.AutoSize = True
        WholesalePriceLabel1.Location = New System.Drawing.Point(8, 197)
        WholesalePriceLabel1.Size = New System.Drawing.Size(80, 13)
        WholesalePriceLabel1.Text = "Wholesale Price:"
        '
        'ItemWholeSalePriceTextBox1
        '
        Me.ItemWholeSalePriceTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemMasterBindingSource, "ItemWholeSalePrice", True))
        Me.ItemWholeSalePriceTextBox1.Location = New System.Drawing.Point(120, 194)
        Me.ItemWholeSalePriceTextBox1.Name = "ItemWholeSalePriceTextBox1"
        Me.ItemWholeSalePriceTextBox1.Size = New System.Drawing.Size(250, 20)
        Me.ItemWholeSalePriceTextBox1.TabIndex = 16
        '
        'MRPLabel1
        '
        MRPLabel1.AutoSize = True
        MRPLabel1.Location = New System.Drawing.Point(8, 223)
        MRPLabel1.Size = New System.Drawing.Size(80, 13)
        MRPLabel1.Text = "MRP:"
        '
        'ItemCusCorrency01TextBox1
        '
        Me.ItemCusCorrency01TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemMasterBindingSource, "ItemCusCorrency01", True))
        Me.ItemCusCorrency01TextBox1.Location = New System.Drawing.Point(120, 220)
        Me.ItemCusCorrency01TextBox1.Name = "ItemCusCorrency01TextBox1"
        Me.ItemCusCorrency01TextBox1.Size = New System.Drawing.Size(250, 20)
        Me.ItemCusCorrency01TextBox1.TabIndex = 18
        '
        'SalesTaxPerLabel1
        '
        SalesTaxPerLabel1.AutoSize = True
        SalesTaxPerLabel1.Location = New System.Drawing.Point(8, 249)
        SalesTaxPerLabel1.Size = New System.Drawing.Size(80, 13)
        SalesTaxPerLabel1.Text = "Sales Tax %:"
        '
        'ItemTaxPerTextBox2
        '
        Me.ItemTaxPerTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemMasterBindingSource, "ItemTaxPer", True))
        Me.ItemTaxPerTextBox2.Location = New System.Drawing.Point(120, 246)
        Me.ItemTaxPerTextBox2.Name = "ItemTaxPerTextBox2"
        Me.ItemTaxPerTextBox2.Size = New System.Drawing.Size(250, 20)
        Me.ItemTaxPerTextBox2.TabIndex = 20
        '
        'PurchaseTaxPerLabel1
        '
        PurchaseTaxPerLabel1.AutoSize = True
        PurchaseTaxPerLabel1.Location = New System.Drawing.Point(8, 275)
        PurchaseTaxPerLabel1.Size = New System.Drawing.Size(80, 13)
        PurchaseTaxPerLabel1.Text = "Purchase Tax %:"
        '
        'ItemPurchaseTaxPerTextBox1
        '
        Me.ItemPurchaseTaxPerTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemMasterBindingSource, "ItemPurchaseTaxPer", True))
        Me.ItemPurchaseTaxPerTextBox1.Location = New System.Drawing.Point(120, 272)
        Me.ItemPurchaseTaxPerTextBox1.Name = "ItemPurchaseTaxPerTextBox1"
        Me.ItemPurchaseTaxPerTextBox1.Size = New System.Drawing.Size(250, 20)
        Me.ItemPurchaseTaxPerTextBox1.TabIndex = 22
        '
        'MinQtyLabel1
        '
        MinQtyLabel1.AutoSize = True
        MinQtyLabel1.Location = New System.Drawing.Point(8, 301)
        MinQtyLabel1.Size = New System.Drawing.Size(80, 13)
        MinQtyLabel1.Text = "Min Qty:"
        '
        'ItemMinQtyTextBox1
        '
        Me.ItemMinQtyTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemMasterBindingSource, "ItemMinQty", True))
        Me.ItemMinQtyTextBox1.Location = New System.Drawing.Point(120, 298)
        Me.ItemMinQtyTextBox1.Name = "ItemMinQtyTextBox1"
        Me.ItemMinQtyTextBox1.Size = New System.Drawing.Size(250, 20)
        Me.ItemMinQtyTextBox1.TabIndex = 24
        '
        'DescriptionLabel1
        '
        DescriptionLabel1.AutoSize = True
        DescriptionLabel1.Location = New System.Drawing.Point(8, 327)
        DescriptionLabel1.Size = New System.Drawing.Size(80, 13)
        DescriptionLabel1.Text = "Description:"
        '
        'ItemDescriptionTextBox2
        '
        Me.ItemDescriptionTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemMasterBindingSource, "ItemDescription", True))
        Me.ItemDescriptionTextBox2.Location = New System.Drawing.Point(120, 324)
        Me.ItemDescriptionTextBox2.Name = "ItemDescriptionTextBox2"
        Me.ItemDescriptionTextBox2.Size = New System.Drawing.Size(250, 20)
        Me.ItemDescriptionTextBox2.TabIndex = 26
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Location = New System.Drawing.Point(376, 93)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(82, 13)
        Me.LinkLabel2.TabIndex = 27
        Me.LinkLabel2.Text = "Unit Conversion"
        Me.LinkLabel2.Visible = False
        '
        'ManufacturerLabel1
        '
        ManufacturerLabel1.AutoSize = True
        ManufacturerLabel1.Location = New System.Drawing.Point(8, 353)
        ManufacturerLabel1.Size = New System.Drawing.Size(73, 13)
        ManufacturerLabel1.Text = "Manufacturer:"
        '
        'ItemManufactureerComboBox
        '
        Me.ItemManufactureerComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemMasterBindingSource, "ItemManufactureer", True))
        Me.ItemManufactureerComboBox.DataSource = Me.ManufacturerMasterBindingSource
        Me.ItemManufactureerComboBox.DisplayMember = "ManufactName"
        Me.ItemManufactureerComboBox.FormattingEnabled = True
        Me.ItemManufactureerComboBox.Location = New System.Drawing.Point(120, 350)
        Me.ItemManufactureerComboBox.Name = "ItemManufactureerComboBox"
        Me.ItemManufactureerComboBox.Size = New System.Drawing.Size(250, 21)
        Me.ItemManufactureerComboBox.TabIndex = 29
        '
        'RackLabel1
        '
        RackLabel1.AutoSize = True
        RackLabel1.Location = New System.Drawing.Point(8, 379)
        RackLabel1.Size = New System.Drawing.Size(36, 13)
        RackLabel1.Text = "Rack:"
        '
        'ItemRackComboBox
        '
        Me.ItemRackComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemMasterBindingSource, "ItemRack", True))
        Me.ItemRackComboBox.DataSource = Me.RackMasterBindingSource
        Me.ItemRackComboBox.DisplayMember = "RackName"
        Me.ItemRackComboBox.FormattingEnabled = True
        Me.ItemRackComboBox.Location = New System.Drawing.Point(120, 376)
        Me.ItemRackComboBox.Name = "ItemRackComboBox"
        Me.ItemRackComboBox.Size = New System.Drawing.Size(250, 21)
        Me.ItemRackComboBox.TabIndex = 31
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(376, 420)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(160, 30)
        Me.Button1.TabIndex = 32
        Me.Button1.Text = "Update"
        '
        'ItemImagePictureBox2
        '
        Me.ItemImagePictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ItemImagePictureBox2.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.ItemMasterBindingSource, "ItemImage", True))
        Me.ItemImagePictureBox2.Location = New System.Drawing.Point(560, 12)
        Me.ItemImagePictureBox2.Name = "ItemImagePictureBox2"
        Me.ItemImagePictureBox2.Size = New System.Drawing.Size(170, 130)
        Me.ItemImagePictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ItemImagePictureBox2.TabIndex = 33
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(560, 146)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(170, 26)
        Me.Button2.TabIndex = 34
        Me.Button2.Text = "Change Image"
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.BindingContext = Me.BindingContext
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn23})
        Me.DataGridView2.DataSource = Me.ItemMasterBindingSource2
        Me.DataGridView2.Location = New System.Drawing.Point(376, 180)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.RowHeadersVisible = False
        Me.DataGridView2.Size = New System.Drawing.Size(354, 230)
        Me.DataGridView2.TabIndex = 35
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "ItemCode"
        Me.DataGridViewTextBoxColumn20.HeaderText = "Item Code"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "ItemName"
        Me.DataGridViewTextBoxColumn23.HeaderText = "Item Name"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        '
        'ItemCodeLabel2
        '
        ItemCodeLabel2.AutoSize = True
        ItemCodeLabel2.Location = New System.Drawing.Point(8, 15)
        ItemCodeLabel2.Size = New System.Drawing.Size(80, 13)
        ItemCodeLabel2.Text = "Item Code:"
        '
        'ItemCodeTextBox4
        '
        Me.ItemCodeTextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemMasterBindingSource, "ItemCode", True))
        Me.ItemCodeTextBox4.Location = New System.Drawing.Point(120, 12)
        Me.ItemCodeTextBox4.Name = "ItemCodeTextBox4"
        Me.ItemCodeTextBox4.ReadOnly = True
        Me.ItemCodeTextBox4.Size = New System.Drawing.Size(250, 20)
        Me.ItemCodeTextBox4.TabIndex = 1
        '
        'ItemNameLabel2
        '
        ItemNameLabel2.AutoSize = True
        ItemNameLabel2.Location = New System.Drawing.Point(8, 41)
        ItemNameLabel2.Size = New System.Drawing.Size(80, 13)
        ItemNameLabel2.Text = "Item Name:"
        '
        'ItemNameTextBox3
        '
        Me.ItemNameTextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemMasterBindingSource, "ItemName", True))
        Me.ItemNameTextBox3.Location = New System.Drawing.Point(120, 38)
        Me.ItemNameTextBox3.Name = "ItemNameTextBox3"
        Me.ItemNameTextBox3.ReadOnly = True
        Me.ItemNameTextBox3.Size = New System.Drawing.Size(250, 20)
        Me.ItemNameTextBox3.TabIndex = 3
        '
        'ManufacturerLabel2
        '
        ManufacturerLabel2.AutoSize = True
        ManufacturerLabel2.Location = New System.Drawing.Point(8, 67)
        ManufacturerLabel2.Size = New System.Drawing.Size(80, 13)
        ManufacturerLabel2.Text = "Manufacturer:"
        '
        'ItemManufactureerTextBox2
        '
        Me.ItemManufactureerTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemMasterBindingSource, "ItemManufactureer", True))
        Me.ItemManufactureerTextBox2.Location = New System.Drawing.Point(120, 64)
        Me.ItemManufactureerTextBox2.Name = "ItemManufactureerTextBox2"
        Me.ItemManufactureerTextBox2.ReadOnly = True
        Me.ItemManufactureerTextBox2.Size = New System.Drawing.Size(250, 20)
        Me.ItemManufactureerTextBox2.TabIndex = 5
        '
        'RackLabel2
        '
        RackLabel2.AutoSize = True
        RackLabel2.Location = New System.Drawing.Point(8, 93)
        RackLabel2.Size = New System.Drawing.Size(80, 13)
        RackLabel2.Text = "Rack:"
        '
        'ItemRackTextBox2
        '
        Me.ItemRackTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemMasterBindingSource, "ItemRack", True))
        Me.ItemRackTextBox2.Location = New System.Drawing.Point(120, 90)
        Me.ItemRackTextBox2.Name = "ItemRackTextBox2"
        Me.ItemRackTextBox2.ReadOnly = True
        Me.ItemRackTextBox2.Size = New System.Drawing.Size(250, 20)
        Me.ItemRackTextBox2.TabIndex = 7
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(376, 86)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(160, 28)
        Me.Button3.TabIndex = 8
        Me.Button3.Text = "Delete"
        '
        'VouchersLabel
        '
        VouchersLabel.AutoSize = True
        VouchersLabel.Location = New System.Drawing.Point(8, 122)
        VouchersLabel.Size = New System.Drawing.Size(150, 13)
        VouchersLabel.Text = "Vouchers using this item:"
        '
        'MainDataGridView1
        '
        Me.MainDataGridView1.AllowUserToAddRows = False
        Me.MainDataGridView1.AllowUserToDeleteRows = False
        Me.MainDataGridView1.AutoGenerateColumns = False
        Me.MainDataGridView1.BindingContext = Me.BindingContext
        Me.MainDataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MainDataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn38, Me.MVoucherMode, Me.DataGridViewTextBoxColumn62, Me.MItemCode, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn44})
        Me.MainDataGridView1.DataSource = Me.MainBindingSource
        Me.MainDataGridView1.Location = New System.Drawing.Point(8, 140)
        Me.MainDataGridView1.Name = "MainDataGridView1"
        Me.MainDataGridView1.ReadOnly = True
        Me.MainDataGridView1.RowHeadersVisible = False
        Me.MainDataGridView1.Size = New System.Drawing.Size(722, 300)
        Me.MainDataGridView1.TabIndex = 10
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "MDate"
        Me.DataGridViewTextBoxColumn38.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        '
        'MVoucherMode
        '
        Me.MVoucherMode.DataPropertyName = "MVoucherMode"
        Me.MVoucherMode.HeaderText = "Voucher"
        Me.MVoucherMode.Name = "MVoucherMode"
        '
        'DataGridViewTextBoxColumn62
        '
        Me.DataGridViewTextBoxColumn62.DataPropertyName = "MPurInv"
        Me.DataGridViewTextBoxColumn62.HeaderText = "Voucher No"
        Me.DataGridViewTextBoxColumn62.Name = "DataGridViewTextBoxColumn62"
        '
        'MItemCode
        '
        Me.MItemCode.DataPropertyName = "MItemCode"
        Me.MItemCode.HeaderText = "Item Code"
        Me.MItemCode.Name = "MItemCode"
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "MQtyOut"
        Me.DataGridViewTextBoxColumn43.HeaderText = "Qty Out"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "MQtyIn"
        Me.DataGridViewTextBoxColumn44.HeaderText = "Qty In"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.ViewPermissionclose)
        Me.Panel4.Location = New System.Drawing.Point(960, 100)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(10, 10)
        Me.Panel4.TabIndex = 4
        '
        'ViewPermissionclose
        '
        Me.ViewPermissionclose.Location = New System.Drawing.Point(0, 0)
        Me.ViewPermissionclose.Name = "ViewPermissionclose"
        Me.ViewPermissionclose.Size = New System.Drawing.Size(49, 20)
        Me.ViewPermissionclose.TabIndex = 0
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.GroupBox2)
        Me.Panel3.Controls.Add(Me.ItemCodeTextBox3)
        Me.Panel3.Controls.Add(Me.TotalInTxt)
        Me.Panel3.Controls.Add(Me.TotalOutTxt)
        Me.Panel3.Controls.Add(Me.MainDataGridView2)
        Me.Panel3.Location = New System.Drawing.Point(960, 80)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(10, 10)
        Me.Panel3.TabIndex = 5
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TextBox1)
        Me.GroupBox2.Controls.Add(Me.ItemCodeTextBox2)
        Me.GroupBox2.Controls.Add(Me.totalcount)
        Me.GroupBox2.Controls.Add(Me.MItemCodeTextBox)
        Me.GroupBox2.Controls.Add(Me.MItemNameTextBox)
        Me.GroupBox2.Controls.Add(Me.MModeTextBox)
        Me.GroupBox2.Controls.Add(Me.MUnitTextBox)
        Me.GroupBox2.Controls.Add(Me.MCategoryTextBox)
        Me.GroupBox2.Controls.Add(Me.MainDataGridView)
        Me.GroupBox2.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(200, 300)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.Text = "Edit Item In Vouchers"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(6, 16)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.TextBox1.TabIndex = 0
        '
        'ItemCodeTextBox2
        '
        Me.ItemCodeTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemMasterBindingSource, "ItemCode", True))
        Me.ItemCodeTextBox2.Location = New System.Drawing.Point(6, 42)
        Me.ItemCodeTextBox2.Name = "ItemCodeTextBox2"
        Me.ItemCodeTextBox2.Size = New System.Drawing.Size(100, 20)
        Me.ItemCodeTextBox2.TabIndex = 1
        '
        'totalcount
        '
        Me.totalcount.Location = New System.Drawing.Point(6, 68)
        Me.totalcount.Name = "totalcount"
        Me.totalcount.Size = New System.Drawing.Size(100, 20)
        Me.totalcount.TabIndex = 2
        '
        'MItemCodeTextBox
        '
        Me.MItemCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainBindingSource1, "MItemCode", True))
        Me.MItemCodeTextBox.Location = New System.Drawing.Point(6, 94)
        Me.MItemCodeTextBox.Name = "MItemCodeTextBox"
        Me.MItemCodeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.MItemCodeTextBox.TabIndex = 3
        '
        'MItemNameTextBox
        '
        Me.MItemNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainBindingSource1, "MItemName", True))
        Me.MItemNameTextBox.Location = New System.Drawing.Point(6, 120)
        Me.MItemNameTextBox.Name = "MItemNameTextBox"
        Me.MItemNameTextBox.Size = New System.Drawing.Size(100, 20)
        Me.MItemNameTextBox.TabIndex = 4
        '
        'MModeTextBox
        '
        Me.MModeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainBindingSource1, "MMode", True))
        Me.MModeTextBox.Location = New System.Drawing.Point(6, 146)
        Me.MModeTextBox.Name = "MModeTextBox"
        Me.MModeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.MModeTextBox.TabIndex = 5
        '
        'MUnitTextBox
        '
        Me.MUnitTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainBindingSource1, "MUnit", True))
        Me.MUnitTextBox.Location = New System.Drawing.Point(6, 172)
        Me.MUnitTextBox.Name = "MUnitTextBox"
        Me.MUnitTextBox.Size = New System.Drawing.Size(100, 20)
        Me.MUnitTextBox.TabIndex = 6
        '
        'MCategoryTextBox
        '
        Me.MCategoryTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainBindingSource1, "MCategory", True))
        Me.MCategoryTextBox.Location = New System.Drawing.Point(6, 198)
        Me.MCategoryTextBox.Name = "MCategoryTextBox"
        Me.MCategoryTextBox.Size = New System.Drawing.Size(100, 20)
        Me.MCategoryTextBox.TabIndex = 7
        '
        'MainDataGridView
        '
        Me.MainDataGridView.AllowUserToAddRows = False
        Me.MainDataGridView.AllowUserToDeleteRows = False
        Me.MainDataGridView.AutoGenerateColumns = False
        Me.MainDataGridView.BindingContext = Me.BindingContext
        Me.MainDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MainDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn36})
        Me.MainDataGridView.DataSource = Me.MainBindingSource1
        Me.MainDataGridView.Location = New System.Drawing.Point(6, 230)
        Me.MainDataGridView.Name = "MainDataGridView"
        Me.MainDataGridView.ReadOnly = True
        Me.MainDataGridView.Size = New System.Drawing.Size(180, 60)
        Me.MainDataGridView.TabIndex = 8
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "MItemCode"
        Me.DataGridViewTextBoxColumn10.HeaderText = "MItemCode"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "MItemName"
        Me.DataGridViewTextBoxColumn12.HeaderText = "MItemName"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "MUnit"
        Me.DataGridViewTextBoxColumn13.HeaderText = "MUnit"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "MCategory"
        Me.DataGridViewTextBoxColumn36.HeaderText = "MCategory"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        '
        'ItemCodeTextBox3
        '
        Me.ItemCodeTextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemMasterBindingSource, "ItemCode", True))
        Me.ItemCodeTextBox3.Location = New System.Drawing.Point(210, 0)
        Me.ItemCodeTextBox3.Name = "ItemCodeTextBox3"
        Me.ItemCodeTextBox3.Size = New System.Drawing.Size(100, 20)
        Me.ItemCodeTextBox3.TabIndex = 1
        '
        'TotalInTxt
        '
        Me.TotalInTxt.Location = New System.Drawing.Point(210, 26)
        Me.TotalInTxt.Name = "TotalInTxt"
        Me.TotalInTxt.Size = New System.Drawing.Size(100, 20)
        Me.TotalInTxt.TabIndex = 2
        '
        'TotalOutTxt
        '
        Me.TotalOutTxt.Location = New System.Drawing.Point(210, 52)
        Me.TotalOutTxt.Name = "TotalOutTxt"
        Me.TotalOutTxt.Size = New System.Drawing.Size(100, 20)
        Me.TotalOutTxt.TabIndex = 3
        '
        'MainDataGridView2
        '
        Me.MainDataGridView2.AllowUserToAddRows = False
        Me.MainDataGridView2.AllowUserToDeleteRows = False
        Me.MainDataGridView2.AutoGenerateColumns = False
        Me.MainDataGridView2.BindingContext = Me.BindingContext
        Me.MainDataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MainDataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn79, Me.DataGridViewTextBoxColumn80})
        Me.MainDataGridView2.DataSource = Me.MainBindingSource2
        Me.MainDataGridView2.Location = New System.Drawing.Point(210, 78)
        Me.MainDataGridView2.Name = "MainDataGridView2"
        Me.MainDataGridView2.ReadOnly = True
        Me.MainDataGridView2.Size = New System.Drawing.Size(180, 60)
        Me.MainDataGridView2.TabIndex = 4
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "MItemCode"
        Me.DataGridViewTextBoxColumn15.HeaderText = "MItemCode"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "MItemName"
        Me.DataGridViewTextBoxColumn16.HeaderText = "MItemName"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        '
        'DataGridViewTextBoxColumn79
        '
        Me.DataGridViewTextBoxColumn79.DataPropertyName = "MQtyOut"
        Me.DataGridViewTextBoxColumn79.HeaderText = "MQtyOut"
        Me.DataGridViewTextBoxColumn79.Name = "DataGridViewTextBoxColumn79"
        '
        'DataGridViewTextBoxColumn80
        '
        Me.DataGridViewTextBoxColumn80.DataPropertyName = "MQtyIn"
        Me.DataGridViewTextBoxColumn80.HeaderText = "MQtyIn"
        Me.DataGridViewTextBoxColumn80.Name = "DataGridViewTextBoxColumn80"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.ItemCodeTextBox5)
        Me.Panel1.Controls.Add(Me.ItemConversionTextBox1)
        Me.Panel1.Controls.Add(Me.ItemConversionTextBox2)
        Me.Panel1.Controls.Add(Me.ItemRackTextBox1)
        Me.Panel1.Controls.Add(Me.ItemManufactureerTextBox1)
        Me.Panel1.Controls.Add(Me.SmartSearchOnItemHeadTextBox)
        Me.Panel1.Controls.Add(Me.ItemCodeForBatchEdit)
        Me.Panel1.Controls.Add(Me.ItemNameForBatchEdit)
        Me.Panel1.Controls.Add(Me.GroupBox4)
        Me.Panel1.Location = New System.Drawing.Point(960, 60)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(10, 10)
        Me.Panel1.TabIndex = 6
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ItemCodeTextBox)
        Me.GroupBox1.Controls.Add(Me.ItemNameTextBox)
        Me.GroupBox1.Controls.Add(Me.ItemUnitTextBox)
        Me.GroupBox1.Controls.Add(Me.ItemCategoryTextBox)
        Me.GroupBox1.Controls.Add(Me.ItemAvailableQtyTextBox)
        Me.GroupBox1.Controls.Add(Me.ItemCostPriceTextBox)
        Me.GroupBox1.Controls.Add(Me.ItemSalePriceTextBox)
        Me.GroupBox1.Controls.Add(Me.ItemWholeSalePriceTextBox)
        Me.GroupBox1.Controls.Add(Me.ItemTaxPerTextBox)
        Me.GroupBox1.Controls.Add(Me.ItemModeTextBox)
        Me.GroupBox1.Controls.Add(Me.ItemDescriptionTextBox)
        Me.GroupBox1.Controls.Add(Me.ItemMinQtyTextBox)
        Me.GroupBox1.Controls.Add(Me.ItemCusCorrency01TextBox)
        Me.GroupBox1.Controls.Add(Me.ItemPurchaseTaxPerTextBox)
        Me.GroupBox1.Controls.Add(Me.ItemConversionTextBox)
        Me.GroupBox1.Controls.Add(Me.ItemManufactureerTextBox)
        Me.GroupBox1.Controls.Add(Me.ItemRackTextBox)
        Me.GroupBox1.Controls.Add(Me.ItemImagePictureBox)
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(200, 500)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.Text = "New Item"
        '
        'ItemCodeTextBox
        '
        Me.ItemCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemMasterBindingSource, "ItemCode", True))
        Me.ItemCodeTextBox.Location = New System.Drawing.Point(6, 16)
        Me.ItemCodeTextBox.Name = "ItemCodeTextBox"
        Me.ItemCodeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ItemCodeTextBox.TabIndex = 0
        '
        'ItemNameTextBox
        '
        Me.ItemNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemMasterBindingSource, "ItemName", True))
        Me.ItemNameTextBox.Location = New System.Drawing.Point(6, 42)
        Me.ItemNameTextBox.Name = "ItemNameTextBox"
        Me.ItemNameTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ItemNameTextBox.TabIndex = 1
        '
        'ItemUnitTextBox
        '
        Me.ItemUnitTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemMasterBindingSource, "ItemUnit", True))
        Me.ItemUnitTextBox.Location = New System.Drawing.Point(6, 68)
        Me.ItemUnitTextBox.Name = "ItemUnitTextBox"
        Me.ItemUnitTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ItemUnitTextBox.TabIndex = 2
        '
        'ItemCategoryTextBox
        '
        Me.ItemCategoryTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemMasterBindingSource, "ItemCategory", True))
        Me.ItemCategoryTextBox.Location = New System.Drawing.Point(6, 94)
        Me.ItemCategoryTextBox.Name = "ItemCategoryTextBox"
        Me.ItemCategoryTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ItemCategoryTextBox.TabIndex = 3
        '
        'ItemAvailableQtyTextBox
        '
        Me.ItemAvailableQtyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemMasterBindingSource, "ItemAvailableQty", True))
        Me.ItemAvailableQtyTextBox.Location = New System.Drawing.Point(6, 120)
        Me.ItemAvailableQtyTextBox.Name = "ItemAvailableQtyTextBox"
        Me.ItemAvailableQtyTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ItemAvailableQtyTextBox.TabIndex = 4
        '
        'ItemCostPriceTextBox
        '
        Me.ItemCostPriceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemMasterBindingSource, "ItemCostPrice", True))
        Me.ItemCostPriceTextBox.Location = New System.Drawing.Point(6, 146)
        Me.ItemCostPriceTextBox.Name = "ItemCostPriceTextBox"
        Me.ItemCostPriceTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ItemCostPriceTextBox.TabIndex = 5
        '
        'ItemSalePriceTextBox
        '
        Me.ItemSalePriceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemMasterBindingSource, "ItemSalePrice", True))
        Me.ItemSalePriceTextBox.Location = New System.Drawing.Point(6, 172)
        Me.ItemSalePriceTextBox.Name = "ItemSalePriceTextBox"
        Me.ItemSalePriceTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ItemSalePriceTextBox.TabIndex = 6
        '
        'ItemWholeSalePriceTextBox
        '
        Me.ItemWholeSalePriceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemMasterBindingSource, "ItemWholeSalePrice", True))
        Me.ItemWholeSalePriceTextBox.Location = New System.Drawing.Point(6, 198)
        Me.ItemWholeSalePriceTextBox.Name = "ItemWholeSalePriceTextBox"
        Me.ItemWholeSalePriceTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ItemWholeSalePriceTextBox.TabIndex = 7
        '
        'ItemTaxPerTextBox
        '
        Me.ItemTaxPerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemMasterBindingSource, "ItemTaxPer", True))
        Me.ItemTaxPerTextBox.Location = New System.Drawing.Point(6, 224)
        Me.ItemTaxPerTextBox.Name = "ItemTaxPerTextBox"
        Me.ItemTaxPerTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ItemTaxPerTextBox.TabIndex = 8
        '
        'ItemModeTextBox
        '
        Me.ItemModeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemMasterBindingSource, "ItemMode", True))
        Me.ItemModeTextBox.Location = New System.Drawing.Point(6, 250)
        Me.ItemModeTextBox.Name = "ItemModeTextBox"
        Me.ItemModeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ItemModeTextBox.TabIndex = 9
        '
        'ItemDescriptionTextBox
        '
        Me.ItemDescriptionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemMasterBindingSource, "ItemDescription", True))
        Me.ItemDescriptionTextBox.Location = New System.Drawing.Point(6, 276)
        Me.ItemDescriptionTextBox.Name = "ItemDescriptionTextBox"
        Me.ItemDescriptionTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ItemDescriptionTextBox.TabIndex = 10
        '
        'ItemMinQtyTextBox
        '
        Me.ItemMinQtyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemMasterBindingSource, "ItemMinQty", True))
        Me.ItemMinQtyTextBox.Location = New System.Drawing.Point(6, 302)
        Me.ItemMinQtyTextBox.Name = "ItemMinQtyTextBox"
        Me.ItemMinQtyTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ItemMinQtyTextBox.TabIndex = 11
        '
        'ItemCusCorrency01TextBox
        '
        Me.ItemCusCorrency01TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemMasterBindingSource, "ItemCusCorrency01", True))
        Me.ItemCusCorrency01TextBox.Location = New System.Drawing.Point(6, 328)
        Me.ItemCusCorrency01TextBox.Name = "ItemCusCorrency01TextBox"
        Me.ItemCusCorrency01TextBox.Size = New System.Drawing.Size(100, 20)
        Me.ItemCusCorrency01TextBox.TabIndex = 12
        '
        'ItemPurchaseTaxPerTextBox
        '
        Me.ItemPurchaseTaxPerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemMasterBindingSource, "ItemPurchaseTaxPer", True))
        Me.ItemPurchaseTaxPerTextBox.Location = New System.Drawing.Point(6, 354)
        Me.ItemPurchaseTaxPerTextBox.Name = "ItemPurchaseTaxPerTextBox"
        Me.ItemPurchaseTaxPerTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ItemPurchaseTaxPerTextBox.TabIndex = 13
        '
        'ItemConversionTextBox
        '
        Me.ItemConversionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemMasterBindingSource, "ItemConversion", True))
        Me.ItemConversionTextBox.Location = New System.Drawing.Point(6, 380)
        Me.ItemConversionTextBox.Name = "ItemConversionTextBox"
        Me.ItemConversionTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ItemConversionTextBox.TabIndex = 14
        '
        'ItemManufactureerTextBox
        '
        Me.ItemManufactureerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemMasterBindingSource, "ItemManufactureer", True))
        Me.ItemManufactureerTextBox.Location = New System.Drawing.Point(6, 406)
        Me.ItemManufactureerTextBox.Name = "ItemManufactureerTextBox"
        Me.ItemManufactureerTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ItemManufactureerTextBox.TabIndex = 15
        '
        'ItemRackTextBox
        '
        Me.ItemRackTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemMasterBindingSource, "ItemRack", True))
        Me.ItemRackTextBox.Location = New System.Drawing.Point(6, 432)
        Me.ItemRackTextBox.Name = "ItemRackTextBox"
        Me.ItemRackTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ItemRackTextBox.TabIndex = 16
        '
        'ItemImagePictureBox
        '
        Me.ItemImagePictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.ItemMasterBindingSource, "ItemImage", True))
        Me.ItemImagePictureBox.Location = New System.Drawing.Point(6, 460)
        Me.ItemImagePictureBox.Name = "ItemImagePictureBox"
        Me.ItemImagePictureBox.Size = New System.Drawing.Size(40, 30)
        Me.ItemImagePictureBox.TabIndex = 17
        '
        'ItemCodeTextBox5
        '
        Me.ItemCodeTextBox5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemMasterBindingSource, "ItemCode", True))
        Me.ItemCodeTextBox5.Location = New System.Drawing.Point(210, 0)
        Me.ItemCodeTextBox5.Name = "ItemCodeTextBox5"
        Me.ItemCodeTextBox5.Size = New System.Drawing.Size(100, 20)
        Me.ItemCodeTextBox5.TabIndex = 1
        '
        'ItemConversionTextBox1
        '
        Me.ItemConversionTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemMasterBindingSource, "ItemConversion", True))
        Me.ItemConversionTextBox1.Location = New System.Drawing.Point(210, 26)
        Me.ItemConversionTextBox1.Name = "ItemConversionTextBox1"
        Me.ItemConversionTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.ItemConversionTextBox1.TabIndex = 2
        '
        'ItemConversionTextBox2
        '
        Me.ItemConversionTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemMasterBindingSource, "ItemConversion", True))
        Me.ItemConversionTextBox2.Location = New System.Drawing.Point(210, 52)
        Me.ItemConversionTextBox2.Name = "ItemConversionTextBox2"
        Me.ItemConversionTextBox2.Size = New System.Drawing.Size(100, 20)
        Me.ItemConversionTextBox2.TabIndex = 3
        '
        'ItemRackTextBox1
        '
        Me.ItemRackTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemMasterBindingSource, "ItemRack", True))
        Me.ItemRackTextBox1.Location = New System.Drawing.Point(210, 78)
        Me.ItemRackTextBox1.Name = "ItemRackTextBox1"
        Me.ItemRackTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.ItemRackTextBox1.TabIndex = 4
        '
        'ItemManufactureerTextBox1
        '
        Me.ItemManufactureerTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemMasterBindingSource, "ItemManufactureer", True))
        Me.ItemManufactureerTextBox1.Location = New System.Drawing.Point(210, 104)
        Me.ItemManufactureerTextBox1.Name = "ItemManufactureerTextBox1"
        Me.ItemManufactureerTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.ItemManufactureerTextBox1.TabIndex = 5
        '
        'SmartSearchOnItemHeadTextBox
        '
        Me.SmartSearchOnItemHeadTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ApplicationSettingsBindingSource, "SmartSearchOnItemHead", True))
        Me.SmartSearchOnItemHeadTextBox.Location = New System.Drawing.Point(210, 130)
        Me.SmartSearchOnItemHeadTextBox.Name = "SmartSearchOnItemHeadTextBox"
        Me.SmartSearchOnItemHeadTextBox.Size = New System.Drawing.Size(100, 20)
        Me.SmartSearchOnItemHeadTextBox.TabIndex = 6
        '
        'ItemCodeForBatchEdit
        '
        Me.ItemCodeForBatchEdit.Location = New System.Drawing.Point(210, 156)
        Me.ItemCodeForBatchEdit.Name = "ItemCodeForBatchEdit"
        Me.ItemCodeForBatchEdit.Size = New System.Drawing.Size(100, 20)
        Me.ItemCodeForBatchEdit.TabIndex = 7
        '
        'ItemNameForBatchEdit
        '
        Me.ItemNameForBatchEdit.Location = New System.Drawing.Point(210, 182)
        Me.ItemNameForBatchEdit.Name = "ItemNameForBatchEdit"
        Me.ItemNameForBatchEdit.Size = New System.Drawing.Size(100, 20)
        Me.ItemNameForBatchEdit.TabIndex = 8
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.ListBox1)
        Me.GroupBox4.Controls.Add(Me.ListBox2)
        Me.GroupBox4.Controls.Add(Me.ListBox3)
        Me.GroupBox4.Controls.Add(Me.ListBox4)
        Me.GroupBox4.Controls.Add(Me.ItemCodeTextBox6)
        Me.GroupBox4.Controls.Add(Me.Button9)
        Me.GroupBox4.Location = New System.Drawing.Point(320, 0)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(200, 300)
        Me.GroupBox4.TabIndex = 9
        Me.GroupBox4.Text = "Item Code Check"
        '
        'ListBox1
        '
        Me.ListBox1.DataSource = Me.ItemMasterBindingSource2
        Me.ListBox1.DisplayMember = "ItemCode"
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(6, 16)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(90, 60)
        Me.ListBox1.TabIndex = 0
        '
        'ListBox2
        '
        Me.ListBox2.DataSource = Me.ItemMasterBindingSource2
        Me.ListBox2.DisplayMember = "ItemName"
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.Location = New System.Drawing.Point(102, 16)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(90, 60)
        Me.ListBox2.TabIndex = 1
        '
        'ListBox3
        '
        Me.ListBox3.DataSource = Me.ItemMasterBindingSource1
        Me.ListBox3.DisplayMember = "ItemCode"
        Me.ListBox3.FormattingEnabled = True
        Me.ListBox3.Location = New System.Drawing.Point(6, 82)
        Me.ListBox3.Name = "ListBox3"
        Me.ListBox3.Size = New System.Drawing.Size(90, 60)
        Me.ListBox3.TabIndex = 2
        '
        'ListBox4
        '
        Me.ListBox4.DataSource = Me.ItemMasterBindingSource1
        Me.ListBox4.DisplayMember = "ItemName"
        Me.ListBox4.FormattingEnabled = True
        Me.ListBox4.Location = New System.Drawing.Point(102, 82)
        Me.ListBox4.Name = "ListBox4"
        Me.ListBox4.Size = New System.Drawing.Size(90, 60)
        Me.ListBox4.TabIndex = 3
        '
        'ItemCodeTextBox6
        '
        Me.ItemCodeTextBox6.Location = New System.Drawing.Point(6, 148)
        Me.ItemCodeTextBox6.Name = "ItemCodeTextBox6"
        Me.ItemCodeTextBox6.Size = New System.Drawing.Size(90, 20)
        Me.ItemCodeTextBox6.TabIndex = 4
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(102, 146)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(90, 23)
        Me.Button9.TabIndex = 5
        Me.Button9.Text = "Button9"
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
        Me.ItemMasterBindingNavigator.Size = New System.Drawing.Size(940, 25)
        Me.ItemMasterBindingNavigator.TabIndex = 2
        Me.ItemMasterBindingNavigator.Text = "BindingNavigator1"
        Me.ItemMasterBindingNavigator.Visible = False
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Text = "0"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Text = "of {0}"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'ItemMasterBindingNavigatorSaveItem
        '
        Me.ItemMasterBindingNavigatorSaveItem.Name = "ItemMasterBindingNavigatorSaveItem"
        Me.ItemMasterBindingNavigatorSaveItem.Text = "Save Data"
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BorderColor = System.Drawing.Color.Teal
        Me.RectangleShape2.BorderWidth = 6
        Me.RectangleShape2.Location = New System.Drawing.Point(0, 0)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(939, 559)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(940, 560)
        Me.ShapeContainer1.TabIndex = 7
        Me.ShapeContainer1.TabStop = False
        '
        'ItemFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(940, 560)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.ItemMasterBindingNavigator)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "ItemFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.RPDataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.ItemSearchTab.ResumeLayout(False)
        Me.ItemSearchTab.PerformLayout()
        Me.AddNewItemTab.ResumeLayout(False)
        Me.AddNewItemTab.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.SmartSerch.ResumeLayout(False)
        Me.SmartSerch.PerformLayout()
        CType(Me.ItemMasterDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.ConvGrid2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UnitConvPnl.ResumeLayout(False)
        Me.UnitConvPnl.PerformLayout()
        CType(Me.UnitConversionDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.ItemMasterDataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.EditConvPnl.ResumeLayout(False)
        Me.EditConvPnl.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainDataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.MainDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainDataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.ItemMasterBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ItemMasterBindingNavigator.ResumeLayout(False)
        Me.ItemMasterBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
