<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TableSettingsForm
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
        Dim WidthSNoLabel As System.Windows.Forms.Label
        Dim WidthItemCodeLabel As System.Windows.Forms.Label
        Dim WidthItemNameLabel As System.Windows.Forms.Label
        Dim WidthQtyLabel As System.Windows.Forms.Label
        Dim WidthUnitLabel As System.Windows.Forms.Label
        Dim WidthCostLabel As System.Windows.Forms.Label
        Dim WidthTaxPersendageLabel As System.Windows.Forms.Label
        Dim WidthTaxAmtLabel As System.Windows.Forms.Label
        Dim WidthTotalTaxLabel As System.Windows.Forms.Label
        Dim WidthTaxPerItemLabel As System.Windows.Forms.Label
        Dim WidthWithOutTaxAmtLabel As System.Windows.Forms.Label
        Dim WidthItemDiscountLabel As System.Windows.Forms.Label
        Dim WidthWithOutTaxTotalLabel As System.Windows.Forms.Label
        Dim WidthTotalAmtLabel As System.Windows.Forms.Label
        Dim WidthProfitPerItemLabel As System.Windows.Forms.Label
        Dim WidthSalesPriceLabel As System.Windows.Forms.Label
        Dim WidthWithTaxAmtLabel As System.Windows.Forms.Label
        Dim ItemSearchModeLabel As System.Windows.Forms.Label
        Dim EditSalesRateLabel As System.Windows.Forms.Label
        Dim EditCostRateLabel As System.Windows.Forms.Label
        Dim ZeroValueItemEntryLabel As System.Windows.Forms.Label
        Dim NegetiveQtyProcessLabel As System.Windows.Forms.Label
        Dim PrintPreviewOnSaveLabel As System.Windows.Forms.Label
        Dim RestrictRePrintLabel As System.Windows.Forms.Label
        Dim BillDiscountLabel As System.Windows.Forms.Label
        Dim ZeroValueVoucherLabel As System.Windows.Forms.Label
        Dim LastInvNoLabel As System.Windows.Forms.Label
        Dim ChaingingVoucherDateAndTimeLabel As System.Windows.Forms.Label
        Dim UpdateItemHead_Cost_SalesPrice_Label As System.Windows.Forms.Label
        Dim Setting1Label As System.Windows.Forms.Label
        Dim Setting2Label As System.Windows.Forms.Label
        Dim Setting3Label As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TableSettingsForm))
        Me.RPDataDataSet = New RetailPlus.RPDataDataSet()
        Me.MainLastINVBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MainLastINVTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.MainLastINVTableAdapter()
        Me.TableAdapterManager = New RetailPlus.RPDataDataSetTableAdapters.TableAdapterManager()
        Me.MainLastINVBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.MainLastINVBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.WidthSNoTextBox = New System.Windows.Forms.TextBox()
        Me.WidthItemCodeTextBox = New System.Windows.Forms.TextBox()
        Me.WidthItemNameTextBox = New System.Windows.Forms.TextBox()
        Me.WidthQtyTextBox = New System.Windows.Forms.TextBox()
        Me.WidthUnitTextBox = New System.Windows.Forms.TextBox()
        Me.WidthCostTextBox = New System.Windows.Forms.TextBox()
        Me.WidthTaxPersendageTextBox = New System.Windows.Forms.TextBox()
        Me.WidthTaxAmtTextBox = New System.Windows.Forms.TextBox()
        Me.WidthTotalTaxTextBox = New System.Windows.Forms.TextBox()
        Me.WidthTaxPerItemTextBox = New System.Windows.Forms.TextBox()
        Me.WidthWithOutTaxAmtTextBox = New System.Windows.Forms.TextBox()
        Me.WidthItemDiscountTextBox = New System.Windows.Forms.TextBox()
        Me.WidthWithOutTaxTotalTextBox = New System.Windows.Forms.TextBox()
        Me.WidthTotalAmtTextBox = New System.Windows.Forms.TextBox()
        Me.WidthProfitPerItemTextBox = New System.Windows.Forms.TextBox()
        Me.WidthSalesPriceTextBox = New System.Windows.Forms.TextBox()
        Me.WidthWithTaxAmtTextBox = New System.Windows.Forms.TextBox()
        Me.NegetiveQtyProcessComboBox = New System.Windows.Forms.ComboBox()
        Me.ZeroValueItemEntryComboBox = New System.Windows.Forms.ComboBox()
        Me.EditCostRateComboBox = New System.Windows.Forms.ComboBox()
        Me.EditSalesRateComboBox = New System.Windows.Forms.ComboBox()
        Me.ItemSearchModeComboBox = New System.Windows.Forms.ComboBox()
        Me.ChaingingVoucherDateAndTimeComboBox = New System.Windows.Forms.ComboBox()
        Me.LastInvNoTextBox = New System.Windows.Forms.TextBox()
        Me.ZeroValueVoucherComboBox = New System.Windows.Forms.ComboBox()
        Me.BillDiscountComboBox = New System.Windows.Forms.ComboBox()
        Me.RestrictRePrintComboBox = New System.Windows.Forms.ComboBox()
        Me.PrintPreviewOnSaveComboBox = New System.Windows.Forms.ComboBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.TittleHead = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.MOPMixButton = New System.Windows.Forms.Button()
        Me.TableSettingPnl = New System.Windows.Forms.Panel()
        Me.LastInvVoucherModeLabel2 = New System.Windows.Forms.Label()
        Me.ItemSettingPnl = New System.Windows.Forms.Panel()
        Me.VoucherSettingPnl = New System.Windows.Forms.Panel()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Setting3ComboBox = New System.Windows.Forms.ComboBox()
        Me.Setting2TextBox = New System.Windows.Forms.TextBox()
        Me.Setting1ComboBox = New System.Windows.Forms.ComboBox()
        Me.UpdateItemHead_Cost_SalesPrice_ComboBox = New System.Windows.Forms.ComboBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        WidthSNoLabel = New System.Windows.Forms.Label()
        WidthItemCodeLabel = New System.Windows.Forms.Label()
        WidthItemNameLabel = New System.Windows.Forms.Label()
        WidthQtyLabel = New System.Windows.Forms.Label()
        WidthUnitLabel = New System.Windows.Forms.Label()
        WidthCostLabel = New System.Windows.Forms.Label()
        WidthTaxPersendageLabel = New System.Windows.Forms.Label()
        WidthTaxAmtLabel = New System.Windows.Forms.Label()
        WidthTotalTaxLabel = New System.Windows.Forms.Label()
        WidthTaxPerItemLabel = New System.Windows.Forms.Label()
        WidthWithOutTaxAmtLabel = New System.Windows.Forms.Label()
        WidthItemDiscountLabel = New System.Windows.Forms.Label()
        WidthWithOutTaxTotalLabel = New System.Windows.Forms.Label()
        WidthTotalAmtLabel = New System.Windows.Forms.Label()
        WidthProfitPerItemLabel = New System.Windows.Forms.Label()
        WidthSalesPriceLabel = New System.Windows.Forms.Label()
        WidthWithTaxAmtLabel = New System.Windows.Forms.Label()
        ItemSearchModeLabel = New System.Windows.Forms.Label()
        EditSalesRateLabel = New System.Windows.Forms.Label()
        EditCostRateLabel = New System.Windows.Forms.Label()
        ZeroValueItemEntryLabel = New System.Windows.Forms.Label()
        NegetiveQtyProcessLabel = New System.Windows.Forms.Label()
        PrintPreviewOnSaveLabel = New System.Windows.Forms.Label()
        RestrictRePrintLabel = New System.Windows.Forms.Label()
        BillDiscountLabel = New System.Windows.Forms.Label()
        ZeroValueVoucherLabel = New System.Windows.Forms.Label()
        LastInvNoLabel = New System.Windows.Forms.Label()
        ChaingingVoucherDateAndTimeLabel = New System.Windows.Forms.Label()
        UpdateItemHead_Cost_SalesPrice_Label = New System.Windows.Forms.Label()
        Setting1Label = New System.Windows.Forms.Label()
        Setting2Label = New System.Windows.Forms.Label()
        Setting3Label = New System.Windows.Forms.Label()
        CType(Me.RPDataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainLastINVBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainLastINVBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainLastINVBindingNavigator.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.TableSettingPnl.SuspendLayout()
        Me.ItemSettingPnl.SuspendLayout()
        Me.VoucherSettingPnl.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.SuspendLayout()
        '
        'WidthSNoLabel
        '
        WidthSNoLabel.AutoSize = True
        WidthSNoLabel.Location = New System.Drawing.Point(55, 19)
        WidthSNoLabel.Name = "WidthSNoLabel"
        WidthSNoLabel.Size = New System.Drawing.Size(31, 13)
        WidthSNoLabel.TabIndex = 1
        WidthSNoLabel.Text = "SNo."
        '
        'WidthItemCodeLabel
        '
        WidthItemCodeLabel.AutoSize = True
        WidthItemCodeLabel.Location = New System.Drawing.Point(55, 68)
        WidthItemCodeLabel.Name = "WidthItemCodeLabel"
        WidthItemCodeLabel.Size = New System.Drawing.Size(55, 13)
        WidthItemCodeLabel.TabIndex = 3
        WidthItemCodeLabel.Text = "Item Code"
        '
        'WidthItemNameLabel
        '
        WidthItemNameLabel.AutoSize = True
        WidthItemNameLabel.Location = New System.Drawing.Point(55, 116)
        WidthItemNameLabel.Name = "WidthItemNameLabel"
        WidthItemNameLabel.Size = New System.Drawing.Size(58, 13)
        WidthItemNameLabel.TabIndex = 5
        WidthItemNameLabel.Text = "Item Name"
        '
        'WidthQtyLabel
        '
        WidthQtyLabel.AutoSize = True
        WidthQtyLabel.Location = New System.Drawing.Point(55, 162)
        WidthQtyLabel.Name = "WidthQtyLabel"
        WidthQtyLabel.Size = New System.Drawing.Size(23, 13)
        WidthQtyLabel.TabIndex = 7
        WidthQtyLabel.Text = "Qty"
        '
        'WidthUnitLabel
        '
        WidthUnitLabel.AutoSize = True
        WidthUnitLabel.Location = New System.Drawing.Point(57, 210)
        WidthUnitLabel.Name = "WidthUnitLabel"
        WidthUnitLabel.Size = New System.Drawing.Size(26, 13)
        WidthUnitLabel.TabIndex = 9
        WidthUnitLabel.Text = "Unit"
        '
        'WidthCostLabel
        '
        WidthCostLabel.AutoSize = True
        WidthCostLabel.Location = New System.Drawing.Point(57, 255)
        WidthCostLabel.Name = "WidthCostLabel"
        WidthCostLabel.Size = New System.Drawing.Size(28, 13)
        WidthCostLabel.TabIndex = 11
        WidthCostLabel.Text = "Cost"
        '
        'WidthTaxPersendageLabel
        '
        WidthTaxPersendageLabel.AutoSize = True
        WidthTaxPersendageLabel.Location = New System.Drawing.Point(55, 300)
        WidthTaxPersendageLabel.Name = "WidthTaxPersendageLabel"
        WidthTaxPersendageLabel.Size = New System.Drawing.Size(67, 13)
        WidthTaxPersendageLabel.TabIndex = 13
        WidthTaxPersendageLabel.Text = "Width Tax %"
        '
        'WidthTaxAmtLabel
        '
        WidthTaxAmtLabel.AutoSize = True
        WidthTaxAmtLabel.Location = New System.Drawing.Point(333, 19)
        WidthTaxAmtLabel.Name = "WidthTaxAmtLabel"
        WidthTaxAmtLabel.Size = New System.Drawing.Size(46, 13)
        WidthTaxAmtLabel.TabIndex = 15
        WidthTaxAmtLabel.Text = "Tax Amt"
        '
        'WidthTotalTaxLabel
        '
        WidthTotalTaxLabel.AutoSize = True
        WidthTotalTaxLabel.Location = New System.Drawing.Point(188, 116)
        WidthTotalTaxLabel.Name = "WidthTotalTaxLabel"
        WidthTotalTaxLabel.Size = New System.Drawing.Size(52, 13)
        WidthTotalTaxLabel.TabIndex = 17
        WidthTotalTaxLabel.Text = "Total Tax"
        '
        'WidthTaxPerItemLabel
        '
        WidthTaxPerItemLabel.AutoSize = True
        WidthTaxPerItemLabel.Location = New System.Drawing.Point(188, 162)
        WidthTaxPerItemLabel.Name = "WidthTaxPerItemLabel"
        WidthTaxPerItemLabel.Size = New System.Drawing.Size(67, 13)
        WidthTaxPerItemLabel.TabIndex = 19
        WidthTaxPerItemLabel.Text = "Tax Per Item"
        '
        'WidthWithOutTaxAmtLabel
        '
        WidthWithOutTaxAmtLabel.AutoSize = True
        WidthWithOutTaxAmtLabel.Location = New System.Drawing.Point(188, 210)
        WidthWithOutTaxAmtLabel.Name = "WidthWithOutTaxAmtLabel"
        WidthWithOutTaxAmtLabel.Size = New System.Drawing.Size(86, 13)
        WidthWithOutTaxAmtLabel.TabIndex = 21
        WidthWithOutTaxAmtLabel.Text = "Without Tax Amt"
        '
        'WidthItemDiscountLabel
        '
        WidthItemDiscountLabel.AutoSize = True
        WidthItemDiscountLabel.Location = New System.Drawing.Point(189, 255)
        WidthItemDiscountLabel.Name = "WidthItemDiscountLabel"
        WidthItemDiscountLabel.Size = New System.Drawing.Size(72, 13)
        WidthItemDiscountLabel.TabIndex = 23
        WidthItemDiscountLabel.Text = "Item Discount"
        '
        'WidthWithOutTaxTotalLabel
        '
        WidthWithOutTaxTotalLabel.AutoSize = True
        WidthWithOutTaxTotalLabel.Location = New System.Drawing.Point(188, 299)
        WidthWithOutTaxTotalLabel.Name = "WidthWithOutTaxTotalLabel"
        WidthWithOutTaxTotalLabel.Size = New System.Drawing.Size(94, 13)
        WidthWithOutTaxTotalLabel.TabIndex = 25
        WidthWithOutTaxTotalLabel.Text = "WithOut Tax Total"
        '
        'WidthTotalAmtLabel
        '
        WidthTotalAmtLabel.AutoSize = True
        WidthTotalAmtLabel.Location = New System.Drawing.Point(188, 19)
        WidthTotalAmtLabel.Name = "WidthTotalAmtLabel"
        WidthTotalAmtLabel.Size = New System.Drawing.Size(52, 13)
        WidthTotalAmtLabel.TabIndex = 27
        WidthTotalAmtLabel.Text = "Total Amt"
        '
        'WidthProfitPerItemLabel
        '
        WidthProfitPerItemLabel.AutoSize = True
        WidthProfitPerItemLabel.Location = New System.Drawing.Point(188, 68)
        WidthProfitPerItemLabel.Name = "WidthProfitPerItemLabel"
        WidthProfitPerItemLabel.Size = New System.Drawing.Size(73, 13)
        WidthProfitPerItemLabel.TabIndex = 29
        WidthProfitPerItemLabel.Text = "Profit Per Item"
        '
        'WidthSalesPriceLabel
        '
        WidthSalesPriceLabel.AutoSize = True
        WidthSalesPriceLabel.Location = New System.Drawing.Point(333, 68)
        WidthSalesPriceLabel.Name = "WidthSalesPriceLabel"
        WidthSalesPriceLabel.Size = New System.Drawing.Size(60, 13)
        WidthSalesPriceLabel.TabIndex = 31
        WidthSalesPriceLabel.Text = "Sales Price"
        '
        'WidthWithTaxAmtLabel
        '
        WidthWithTaxAmtLabel.AutoSize = True
        WidthWithTaxAmtLabel.Location = New System.Drawing.Point(333, 116)
        WidthWithTaxAmtLabel.Name = "WidthWithTaxAmtLabel"
        WidthWithTaxAmtLabel.Size = New System.Drawing.Size(46, 13)
        WidthWithTaxAmtLabel.TabIndex = 33
        WidthWithTaxAmtLabel.Text = "Tax Amt"
        '
        'ItemSearchModeLabel
        '
        ItemSearchModeLabel.AutoSize = True
        ItemSearchModeLabel.Location = New System.Drawing.Point(76, 57)
        ItemSearchModeLabel.Name = "ItemSearchModeLabel"
        ItemSearchModeLabel.Size = New System.Drawing.Size(94, 13)
        ItemSearchModeLabel.TabIndex = 0
        ItemSearchModeLabel.Text = "Item Search Mode"
        '
        'EditSalesRateLabel
        '
        EditSalesRateLabel.AutoSize = True
        EditSalesRateLabel.Location = New System.Drawing.Point(76, 109)
        EditSalesRateLabel.Name = "EditSalesRateLabel"
        EditSalesRateLabel.Size = New System.Drawing.Size(81, 13)
        EditSalesRateLabel.TabIndex = 2
        EditSalesRateLabel.Text = "Edit Sales Price"
        '
        'EditCostRateLabel
        '
        EditCostRateLabel.AutoSize = True
        EditCostRateLabel.Location = New System.Drawing.Point(76, 159)
        EditCostRateLabel.Name = "EditCostRateLabel"
        EditCostRateLabel.Size = New System.Drawing.Size(76, 13)
        EditCostRateLabel.TabIndex = 4
        EditCostRateLabel.Text = "Edit Cost Price"
        '
        'ZeroValueItemEntryLabel
        '
        ZeroValueItemEntryLabel.AutoSize = True
        ZeroValueItemEntryLabel.Location = New System.Drawing.Point(76, 207)
        ZeroValueItemEntryLabel.Name = "ZeroValueItemEntryLabel"
        ZeroValueItemEntryLabel.Size = New System.Drawing.Size(109, 13)
        ZeroValueItemEntryLabel.TabIndex = 6
        ZeroValueItemEntryLabel.Text = "Zero Value Item Entry"
        '
        'NegetiveQtyProcessLabel
        '
        NegetiveQtyProcessLabel.AutoSize = True
        NegetiveQtyProcessLabel.Location = New System.Drawing.Point(76, 254)
        NegetiveQtyProcessLabel.Name = "NegetiveQtyProcessLabel"
        NegetiveQtyProcessLabel.Size = New System.Drawing.Size(110, 13)
        NegetiveQtyProcessLabel.TabIndex = 8
        NegetiveQtyProcessLabel.Text = "Negetive Qty Process"
        '
        'PrintPreviewOnSaveLabel
        '
        PrintPreviewOnSaveLabel.AutoSize = True
        PrintPreviewOnSaveLabel.Location = New System.Drawing.Point(71, 20)
        PrintPreviewOnSaveLabel.Name = "PrintPreviewOnSaveLabel"
        PrintPreviewOnSaveLabel.Size = New System.Drawing.Size(58, 13)
        PrintPreviewOnSaveLabel.TabIndex = 0
        PrintPreviewOnSaveLabel.Text = "Print Mode"
        '
        'RestrictRePrintLabel
        '
        RestrictRePrintLabel.AutoSize = True
        RestrictRePrintLabel.Location = New System.Drawing.Point(71, 66)
        RestrictRePrintLabel.Name = "RestrictRePrintLabel"
        RestrictRePrintLabel.Size = New System.Drawing.Size(84, 13)
        RestrictRePrintLabel.TabIndex = 2
        RestrictRePrintLabel.Text = "Restrict Re Print"
        '
        'BillDiscountLabel
        '
        BillDiscountLabel.AutoSize = True
        BillDiscountLabel.Location = New System.Drawing.Point(257, 67)
        BillDiscountLabel.Name = "BillDiscountLabel"
        BillDiscountLabel.Size = New System.Drawing.Size(65, 13)
        BillDiscountLabel.TabIndex = 4
        BillDiscountLabel.Text = "Bill Discount"
        '
        'ZeroValueVoucherLabel
        '
        ZeroValueVoucherLabel.AutoSize = True
        ZeroValueVoucherLabel.Location = New System.Drawing.Point(71, 114)
        ZeroValueVoucherLabel.Name = "ZeroValueVoucherLabel"
        ZeroValueVoucherLabel.Size = New System.Drawing.Size(157, 13)
        ZeroValueVoucherLabel.TabIndex = 6
        ZeroValueVoucherLabel.Text = "Zero Value Voucher Processing"
        '
        'LastInvNoLabel
        '
        LastInvNoLabel.AutoSize = True
        LastInvNoLabel.Location = New System.Drawing.Point(298, 166)
        LastInvNoLabel.Name = "LastInvNoLabel"
        LastInvNoLabel.Size = New System.Drawing.Size(121, 13)
        LastInvNoLabel.TabIndex = 8
        LastInvNoLabel.Text = "Starting Invoice Number"
        '
        'ChaingingVoucherDateAndTimeLabel
        '
        ChaingingVoucherDateAndTimeLabel.AutoSize = True
        ChaingingVoucherDateAndTimeLabel.Location = New System.Drawing.Point(257, 117)
        ChaingingVoucherDateAndTimeLabel.Name = "ChaingingVoucherDateAndTimeLabel"
        ChaingingVoucherDateAndTimeLabel.Size = New System.Drawing.Size(171, 13)
        ChaingingVoucherDateAndTimeLabel.TabIndex = 10
        ChaingingVoucherDateAndTimeLabel.Text = "Chainging Voucher Date And Time"
        '
        'UpdateItemHead_Cost_SalesPrice_Label
        '
        UpdateItemHead_Cost_SalesPrice_Label.AutoSize = True
        UpdateItemHead_Cost_SalesPrice_Label.Location = New System.Drawing.Point(71, 163)
        UpdateItemHead_Cost_SalesPrice_Label.Name = "UpdateItemHead_Cost_SalesPrice_Label"
        UpdateItemHead_Cost_SalesPrice_Label.Size = New System.Drawing.Size(94, 13)
        UpdateItemHead_Cost_SalesPrice_Label.TabIndex = 12
        UpdateItemHead_Cost_SalesPrice_Label.Text = "Update Item Head"
        '
        'Setting1Label
        '
        Setting1Label.AutoSize = True
        Setting1Label.Location = New System.Drawing.Point(71, 212)
        Setting1Label.Name = "Setting1Label"
        Setting1Label.Size = New System.Drawing.Size(30, 13)
        Setting1Label.TabIndex = 14
        Setting1Label.Text = "SMS"
        '
        'Setting2Label
        '
        Setting2Label.AutoSize = True
        Setting2Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Setting2Label.Location = New System.Drawing.Point(71, 258)
        Setting2Label.Name = "Setting2Label"
        Setting2Label.Size = New System.Drawing.Size(91, 13)
        Setting2Label.TabIndex = 16
        Setting2Label.Text = "Default SMS Text"
        '
        'Setting3Label
        '
        Setting3Label.AutoSize = True
        Setting3Label.Location = New System.Drawing.Point(71, 321)
        Setting3Label.Name = "Setting3Label"
        Setting3Label.Size = New System.Drawing.Size(78, 13)
        Setting3Label.TabIndex = 18
        Setting3Label.Text = "Party Selection"
        '
        'RPDataDataSet
        '
        Me.RPDataDataSet.DataSetName = "RPDataDataSet"
        Me.RPDataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.TableAdapterManager.MainLastINVTableAdapter = Me.MainLastINVTableAdapter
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
        'MainLastINVBindingNavigator
        '
        Me.MainLastINVBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.MainLastINVBindingNavigator.BindingSource = Me.MainLastINVBindingSource
        Me.MainLastINVBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.MainLastINVBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.MainLastINVBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.MainLastINVBindingNavigatorSaveItem})
        Me.MainLastINVBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.MainLastINVBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.MainLastINVBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.MainLastINVBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.MainLastINVBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.MainLastINVBindingNavigator.Name = "MainLastINVBindingNavigator"
        Me.MainLastINVBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.MainLastINVBindingNavigator.Size = New System.Drawing.Size(529, 25)
        Me.MainLastINVBindingNavigator.TabIndex = 0
        Me.MainLastINVBindingNavigator.Text = "BindingNavigator1"
        Me.MainLastINVBindingNavigator.Visible = False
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
        'MainLastINVBindingNavigatorSaveItem
        '
        Me.MainLastINVBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MainLastINVBindingNavigatorSaveItem.Image = CType(resources.GetObject("MainLastINVBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.MainLastINVBindingNavigatorSaveItem.Name = "MainLastINVBindingNavigatorSaveItem"
        Me.MainLastINVBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.MainLastINVBindingNavigatorSaveItem.Text = "Save Data"
        '
        'WidthSNoTextBox
        '
        Me.WidthSNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "WidthSNo", True))
        Me.WidthSNoTextBox.Location = New System.Drawing.Point(58, 35)
        Me.WidthSNoTextBox.Name = "WidthSNoTextBox"
        Me.WidthSNoTextBox.Size = New System.Drawing.Size(100, 20)
        Me.WidthSNoTextBox.TabIndex = 2
        '
        'WidthItemCodeTextBox
        '
        Me.WidthItemCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "WidthItemCode", True))
        Me.WidthItemCodeTextBox.Location = New System.Drawing.Point(58, 84)
        Me.WidthItemCodeTextBox.Name = "WidthItemCodeTextBox"
        Me.WidthItemCodeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.WidthItemCodeTextBox.TabIndex = 4
        '
        'WidthItemNameTextBox
        '
        Me.WidthItemNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "WidthItemName", True))
        Me.WidthItemNameTextBox.Location = New System.Drawing.Point(58, 132)
        Me.WidthItemNameTextBox.Name = "WidthItemNameTextBox"
        Me.WidthItemNameTextBox.Size = New System.Drawing.Size(100, 20)
        Me.WidthItemNameTextBox.TabIndex = 6
        '
        'WidthQtyTextBox
        '
        Me.WidthQtyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "WidthQty", True))
        Me.WidthQtyTextBox.Location = New System.Drawing.Point(58, 178)
        Me.WidthQtyTextBox.Name = "WidthQtyTextBox"
        Me.WidthQtyTextBox.Size = New System.Drawing.Size(100, 20)
        Me.WidthQtyTextBox.TabIndex = 8
        '
        'WidthUnitTextBox
        '
        Me.WidthUnitTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "WidthUnit", True))
        Me.WidthUnitTextBox.Location = New System.Drawing.Point(58, 226)
        Me.WidthUnitTextBox.Name = "WidthUnitTextBox"
        Me.WidthUnitTextBox.Size = New System.Drawing.Size(100, 20)
        Me.WidthUnitTextBox.TabIndex = 10
        '
        'WidthCostTextBox
        '
        Me.WidthCostTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "WidthCost", True))
        Me.WidthCostTextBox.Location = New System.Drawing.Point(60, 270)
        Me.WidthCostTextBox.Name = "WidthCostTextBox"
        Me.WidthCostTextBox.Size = New System.Drawing.Size(100, 20)
        Me.WidthCostTextBox.TabIndex = 12
        '
        'WidthTaxPersendageTextBox
        '
        Me.WidthTaxPersendageTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "WidthTaxPersendage", True))
        Me.WidthTaxPersendageTextBox.Location = New System.Drawing.Point(60, 315)
        Me.WidthTaxPersendageTextBox.Name = "WidthTaxPersendageTextBox"
        Me.WidthTaxPersendageTextBox.Size = New System.Drawing.Size(100, 20)
        Me.WidthTaxPersendageTextBox.TabIndex = 14
        '
        'WidthTaxAmtTextBox
        '
        Me.WidthTaxAmtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "WidthTaxAmt", True))
        Me.WidthTaxAmtTextBox.Location = New System.Drawing.Point(336, 35)
        Me.WidthTaxAmtTextBox.Name = "WidthTaxAmtTextBox"
        Me.WidthTaxAmtTextBox.Size = New System.Drawing.Size(100, 20)
        Me.WidthTaxAmtTextBox.TabIndex = 16
        '
        'WidthTotalTaxTextBox
        '
        Me.WidthTotalTaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "WidthTotalTax", True))
        Me.WidthTotalTaxTextBox.Location = New System.Drawing.Point(191, 132)
        Me.WidthTotalTaxTextBox.Name = "WidthTotalTaxTextBox"
        Me.WidthTotalTaxTextBox.Size = New System.Drawing.Size(100, 20)
        Me.WidthTotalTaxTextBox.TabIndex = 18
        '
        'WidthTaxPerItemTextBox
        '
        Me.WidthTaxPerItemTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "WidthTaxPerItem", True))
        Me.WidthTaxPerItemTextBox.Location = New System.Drawing.Point(191, 178)
        Me.WidthTaxPerItemTextBox.Name = "WidthTaxPerItemTextBox"
        Me.WidthTaxPerItemTextBox.Size = New System.Drawing.Size(100, 20)
        Me.WidthTaxPerItemTextBox.TabIndex = 20
        '
        'WidthWithOutTaxAmtTextBox
        '
        Me.WidthWithOutTaxAmtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "WidthWithOutTaxAmt", True))
        Me.WidthWithOutTaxAmtTextBox.Location = New System.Drawing.Point(192, 226)
        Me.WidthWithOutTaxAmtTextBox.Name = "WidthWithOutTaxAmtTextBox"
        Me.WidthWithOutTaxAmtTextBox.Size = New System.Drawing.Size(100, 20)
        Me.WidthWithOutTaxAmtTextBox.TabIndex = 22
        '
        'WidthItemDiscountTextBox
        '
        Me.WidthItemDiscountTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "WidthItemDiscount", True))
        Me.WidthItemDiscountTextBox.Location = New System.Drawing.Point(191, 270)
        Me.WidthItemDiscountTextBox.Name = "WidthItemDiscountTextBox"
        Me.WidthItemDiscountTextBox.Size = New System.Drawing.Size(100, 20)
        Me.WidthItemDiscountTextBox.TabIndex = 24
        '
        'WidthWithOutTaxTotalTextBox
        '
        Me.WidthWithOutTaxTotalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "WidthWithOutTaxTotal", True))
        Me.WidthWithOutTaxTotalTextBox.Location = New System.Drawing.Point(191, 315)
        Me.WidthWithOutTaxTotalTextBox.Name = "WidthWithOutTaxTotalTextBox"
        Me.WidthWithOutTaxTotalTextBox.Size = New System.Drawing.Size(100, 20)
        Me.WidthWithOutTaxTotalTextBox.TabIndex = 26
        '
        'WidthTotalAmtTextBox
        '
        Me.WidthTotalAmtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "WidthTotalAmt", True))
        Me.WidthTotalAmtTextBox.Location = New System.Drawing.Point(189, 35)
        Me.WidthTotalAmtTextBox.Name = "WidthTotalAmtTextBox"
        Me.WidthTotalAmtTextBox.Size = New System.Drawing.Size(100, 20)
        Me.WidthTotalAmtTextBox.TabIndex = 28
        '
        'WidthProfitPerItemTextBox
        '
        Me.WidthProfitPerItemTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "WidthProfitPerItem", True))
        Me.WidthProfitPerItemTextBox.Location = New System.Drawing.Point(191, 84)
        Me.WidthProfitPerItemTextBox.Name = "WidthProfitPerItemTextBox"
        Me.WidthProfitPerItemTextBox.Size = New System.Drawing.Size(100, 20)
        Me.WidthProfitPerItemTextBox.TabIndex = 30
        '
        'WidthSalesPriceTextBox
        '
        Me.WidthSalesPriceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "WidthSalesPrice", True))
        Me.WidthSalesPriceTextBox.Location = New System.Drawing.Point(336, 84)
        Me.WidthSalesPriceTextBox.Name = "WidthSalesPriceTextBox"
        Me.WidthSalesPriceTextBox.Size = New System.Drawing.Size(100, 20)
        Me.WidthSalesPriceTextBox.TabIndex = 32
        '
        'WidthWithTaxAmtTextBox
        '
        Me.WidthWithTaxAmtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "WidthWithTaxAmt", True))
        Me.WidthWithTaxAmtTextBox.Location = New System.Drawing.Point(336, 132)
        Me.WidthWithTaxAmtTextBox.Name = "WidthWithTaxAmtTextBox"
        Me.WidthWithTaxAmtTextBox.Size = New System.Drawing.Size(100, 20)
        Me.WidthWithTaxAmtTextBox.TabIndex = 34
        '
        'NegetiveQtyProcessComboBox
        '
        Me.NegetiveQtyProcessComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "NegetiveQtyProcess", True))
        Me.NegetiveQtyProcessComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.NegetiveQtyProcessComboBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NegetiveQtyProcessComboBox.FormattingEnabled = True
        Me.NegetiveQtyProcessComboBox.Items.AddRange(New Object() {"Reject", "Allow"})
        Me.NegetiveQtyProcessComboBox.Location = New System.Drawing.Point(79, 270)
        Me.NegetiveQtyProcessComboBox.Name = "NegetiveQtyProcessComboBox"
        Me.NegetiveQtyProcessComboBox.Size = New System.Drawing.Size(349, 26)
        Me.NegetiveQtyProcessComboBox.TabIndex = 9
        '
        'ZeroValueItemEntryComboBox
        '
        Me.ZeroValueItemEntryComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "ZeroValueItemEntry", True))
        Me.ZeroValueItemEntryComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ZeroValueItemEntryComboBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZeroValueItemEntryComboBox.FormattingEnabled = True
        Me.ZeroValueItemEntryComboBox.Items.AddRange(New Object() {"Warn", "Accept", "Reject"})
        Me.ZeroValueItemEntryComboBox.Location = New System.Drawing.Point(79, 222)
        Me.ZeroValueItemEntryComboBox.Name = "ZeroValueItemEntryComboBox"
        Me.ZeroValueItemEntryComboBox.Size = New System.Drawing.Size(349, 26)
        Me.ZeroValueItemEntryComboBox.TabIndex = 7
        '
        'EditCostRateComboBox
        '
        Me.EditCostRateComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "EditCostRate", True))
        Me.EditCostRateComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EditCostRateComboBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditCostRateComboBox.FormattingEnabled = True
        Me.EditCostRateComboBox.Items.AddRange(New Object() {"Can Edit", "Cannot Edit"})
        Me.EditCostRateComboBox.Location = New System.Drawing.Point(79, 174)
        Me.EditCostRateComboBox.Name = "EditCostRateComboBox"
        Me.EditCostRateComboBox.Size = New System.Drawing.Size(349, 26)
        Me.EditCostRateComboBox.TabIndex = 5
        '
        'EditSalesRateComboBox
        '
        Me.EditSalesRateComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "EditSalesRate", True))
        Me.EditSalesRateComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EditSalesRateComboBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditSalesRateComboBox.FormattingEnabled = True
        Me.EditSalesRateComboBox.Items.AddRange(New Object() {"Can Edit", "Cannot Edit"})
        Me.EditSalesRateComboBox.Location = New System.Drawing.Point(79, 125)
        Me.EditSalesRateComboBox.Name = "EditSalesRateComboBox"
        Me.EditSalesRateComboBox.Size = New System.Drawing.Size(349, 26)
        Me.EditSalesRateComboBox.TabIndex = 3
        '
        'ItemSearchModeComboBox
        '
        Me.ItemSearchModeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "ItemSearchMode", True))
        Me.ItemSearchModeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ItemSearchModeComboBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ItemSearchModeComboBox.FormattingEnabled = True
        Me.ItemSearchModeComboBox.Items.AddRange(New Object() {"Smart Search", "Sub Window Search", "Item Code Search", "Barcode Scan"})
        Me.ItemSearchModeComboBox.Location = New System.Drawing.Point(79, 73)
        Me.ItemSearchModeComboBox.Name = "ItemSearchModeComboBox"
        Me.ItemSearchModeComboBox.Size = New System.Drawing.Size(349, 26)
        Me.ItemSearchModeComboBox.TabIndex = 1
        '
        'ChaingingVoucherDateAndTimeComboBox
        '
        Me.ChaingingVoucherDateAndTimeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "ChaingingVoucherDateAndTime", True))
        Me.ChaingingVoucherDateAndTimeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ChaingingVoucherDateAndTimeComboBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChaingingVoucherDateAndTimeComboBox.FormattingEnabled = True
        Me.ChaingingVoucherDateAndTimeComboBox.Items.AddRange(New Object() {"Enable", "Disable"})
        Me.ChaingingVoucherDateAndTimeComboBox.Location = New System.Drawing.Point(260, 133)
        Me.ChaingingVoucherDateAndTimeComboBox.Name = "ChaingingVoucherDateAndTimeComboBox"
        Me.ChaingingVoucherDateAndTimeComboBox.Size = New System.Drawing.Size(171, 23)
        Me.ChaingingVoucherDateAndTimeComboBox.TabIndex = 11
        '
        'LastInvNoTextBox
        '
        Me.LastInvNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "LastInvNo", True))
        Me.LastInvNoTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LastInvNoTextBox.Location = New System.Drawing.Point(300, 181)
        Me.LastInvNoTextBox.Name = "LastInvNoTextBox"
        Me.LastInvNoTextBox.Size = New System.Drawing.Size(131, 21)
        Me.LastInvNoTextBox.TabIndex = 9
        '
        'ZeroValueVoucherComboBox
        '
        Me.ZeroValueVoucherComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "ZeroValueVoucher", True))
        Me.ZeroValueVoucherComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ZeroValueVoucherComboBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZeroValueVoucherComboBox.FormattingEnabled = True
        Me.ZeroValueVoucherComboBox.Items.AddRange(New Object() {"Reject", "Warn", "Allow"})
        Me.ZeroValueVoucherComboBox.Location = New System.Drawing.Point(74, 129)
        Me.ZeroValueVoucherComboBox.Name = "ZeroValueVoucherComboBox"
        Me.ZeroValueVoucherComboBox.Size = New System.Drawing.Size(171, 23)
        Me.ZeroValueVoucherComboBox.TabIndex = 7
        '
        'BillDiscountComboBox
        '
        Me.BillDiscountComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "BillDiscount", True))
        Me.BillDiscountComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BillDiscountComboBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BillDiscountComboBox.FormattingEnabled = True
        Me.BillDiscountComboBox.Items.AddRange(New Object() {"Enable", "Disable"})
        Me.BillDiscountComboBox.Location = New System.Drawing.Point(260, 81)
        Me.BillDiscountComboBox.Name = "BillDiscountComboBox"
        Me.BillDiscountComboBox.Size = New System.Drawing.Size(171, 23)
        Me.BillDiscountComboBox.TabIndex = 5
        '
        'RestrictRePrintComboBox
        '
        Me.RestrictRePrintComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "RestrictRePrint", True))
        Me.RestrictRePrintComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.RestrictRePrintComboBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RestrictRePrintComboBox.FormattingEnabled = True
        Me.RestrictRePrintComboBox.Items.AddRange(New Object() {"Allow", "Block"})
        Me.RestrictRePrintComboBox.Location = New System.Drawing.Point(74, 81)
        Me.RestrictRePrintComboBox.Name = "RestrictRePrintComboBox"
        Me.RestrictRePrintComboBox.Size = New System.Drawing.Size(171, 23)
        Me.RestrictRePrintComboBox.TabIndex = 3
        '
        'PrintPreviewOnSaveComboBox
        '
        Me.PrintPreviewOnSaveComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "PrintPreviewOnSave", True))
        Me.PrintPreviewOnSaveComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PrintPreviewOnSaveComboBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintPreviewOnSaveComboBox.FormattingEnabled = True
        Me.PrintPreviewOnSaveComboBox.Items.AddRange(New Object() {"Show Print Preview After Save", "Save Without Print", "Quick Invoice Roll Print 1"})
        Me.PrintPreviewOnSaveComboBox.Location = New System.Drawing.Point(74, 34)
        Me.PrintPreviewOnSaveComboBox.Name = "PrintPreviewOnSaveComboBox"
        Me.PrintPreviewOnSaveComboBox.Size = New System.Drawing.Size(355, 23)
        Me.PrintPreviewOnSaveComboBox.TabIndex = 1
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel2.Controls.Add(Me.TittleHead)
        Me.Panel2.Location = New System.Drawing.Point(136, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(317, 42)
        Me.Panel2.TabIndex = 340
        '
        'TittleHead
        '
        Me.TittleHead.BackColor = System.Drawing.Color.Teal
        Me.TittleHead.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TittleHead.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TittleHead.ForeColor = System.Drawing.Color.White
        Me.TittleHead.Location = New System.Drawing.Point(0, 0)
        Me.TittleHead.Name = "TittleHead"
        Me.TittleHead.Size = New System.Drawing.Size(317, 42)
        Me.TittleHead.TabIndex = 335
        Me.TittleHead.Text = "Settings"
        Me.TittleHead.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.Button5.Font = New System.Drawing.Font("Arial", 15.75!)
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(455, -1)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 43)
        Me.Button5.TabIndex = 339
        Me.Button5.Text = "X"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape2.BorderColor = System.Drawing.Color.Teal
        Me.RectangleShape2.BorderWidth = 6
        Me.RectangleShape2.Location = New System.Drawing.Point(973, 36)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(28, 39)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(529, 530)
        Me.ShapeContainer1.TabIndex = 341
        Me.ShapeContainer1.TabStop = False
        '
        'MOPMixButton
        '
        Me.MOPMixButton.BackColor = System.Drawing.Color.Teal
        Me.MOPMixButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MOPMixButton.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.MOPMixButton.FlatAppearance.BorderSize = 0
        Me.MOPMixButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.MOPMixButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.MOPMixButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MOPMixButton.Font = New System.Drawing.Font("Arial", 15.75!)
        Me.MOPMixButton.ForeColor = System.Drawing.Color.White
        Me.MOPMixButton.Location = New System.Drawing.Point(296, 471)
        Me.MOPMixButton.Name = "MOPMixButton"
        Me.MOPMixButton.Size = New System.Drawing.Size(220, 46)
        Me.MOPMixButton.TabIndex = 342
        Me.MOPMixButton.Text = "Save"
        Me.MOPMixButton.UseVisualStyleBackColor = False
        '
        'TableSettingPnl
        '
        Me.TableSettingPnl.BackColor = System.Drawing.Color.White
        Me.TableSettingPnl.Controls.Add(WidthSNoLabel)
        Me.TableSettingPnl.Controls.Add(WidthWithTaxAmtLabel)
        Me.TableSettingPnl.Controls.Add(Me.WidthWithTaxAmtTextBox)
        Me.TableSettingPnl.Controls.Add(WidthCostLabel)
        Me.TableSettingPnl.Controls.Add(Me.WidthCostTextBox)
        Me.TableSettingPnl.Controls.Add(Me.WidthSNoTextBox)
        Me.TableSettingPnl.Controls.Add(Me.WidthSalesPriceTextBox)
        Me.TableSettingPnl.Controls.Add(WidthSalesPriceLabel)
        Me.TableSettingPnl.Controls.Add(Me.WidthTotalTaxTextBox)
        Me.TableSettingPnl.Controls.Add(WidthItemCodeLabel)
        Me.TableSettingPnl.Controls.Add(Me.WidthProfitPerItemTextBox)
        Me.TableSettingPnl.Controls.Add(WidthProfitPerItemLabel)
        Me.TableSettingPnl.Controls.Add(Me.WidthItemCodeTextBox)
        Me.TableSettingPnl.Controls.Add(Me.WidthTaxPersendageTextBox)
        Me.TableSettingPnl.Controls.Add(Me.WidthTotalAmtTextBox)
        Me.TableSettingPnl.Controls.Add(WidthTotalAmtLabel)
        Me.TableSettingPnl.Controls.Add(WidthUnitLabel)
        Me.TableSettingPnl.Controls.Add(Me.WidthTaxAmtTextBox)
        Me.TableSettingPnl.Controls.Add(Me.WidthWithOutTaxTotalTextBox)
        Me.TableSettingPnl.Controls.Add(WidthWithOutTaxTotalLabel)
        Me.TableSettingPnl.Controls.Add(Me.WidthTaxPerItemTextBox)
        Me.TableSettingPnl.Controls.Add(Me.WidthUnitTextBox)
        Me.TableSettingPnl.Controls.Add(Me.WidthItemDiscountTextBox)
        Me.TableSettingPnl.Controls.Add(WidthItemDiscountLabel)
        Me.TableSettingPnl.Controls.Add(Me.WidthWithOutTaxAmtTextBox)
        Me.TableSettingPnl.Controls.Add(WidthTotalTaxLabel)
        Me.TableSettingPnl.Controls.Add(WidthTaxPerItemLabel)
        Me.TableSettingPnl.Controls.Add(WidthWithOutTaxAmtLabel)
        Me.TableSettingPnl.Controls.Add(WidthTaxPersendageLabel)
        Me.TableSettingPnl.Controls.Add(WidthTaxAmtLabel)
        Me.TableSettingPnl.Controls.Add(WidthItemNameLabel)
        Me.TableSettingPnl.Controls.Add(Me.WidthItemNameTextBox)
        Me.TableSettingPnl.Controls.Add(WidthQtyLabel)
        Me.TableSettingPnl.Controls.Add(Me.WidthQtyTextBox)
        Me.TableSettingPnl.Location = New System.Drawing.Point(182, 8)
        Me.TableSettingPnl.Name = "TableSettingPnl"
        Me.TableSettingPnl.Size = New System.Drawing.Size(81, 16)
        Me.TableSettingPnl.TabIndex = 343
        Me.TableSettingPnl.Visible = False
        '
        'LastInvVoucherModeLabel2
        '
        Me.LastInvVoucherModeLabel2.BackColor = System.Drawing.Color.Teal
        Me.LastInvVoucherModeLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "LastInvVoucherMode", True))
        Me.LastInvVoucherModeLabel2.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.LastInvVoucherModeLabel2.ForeColor = System.Drawing.Color.White
        Me.LastInvVoucherModeLabel2.Location = New System.Drawing.Point(136, 44)
        Me.LastInvVoucherModeLabel2.Name = "LastInvVoucherModeLabel2"
        Me.LastInvVoucherModeLabel2.Size = New System.Drawing.Size(394, 23)
        Me.LastInvVoucherModeLabel2.TabIndex = 1
        Me.LastInvVoucherModeLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ItemSettingPnl
        '
        Me.ItemSettingPnl.BackColor = System.Drawing.Color.White
        Me.ItemSettingPnl.Controls.Add(NegetiveQtyProcessLabel)
        Me.ItemSettingPnl.Controls.Add(Me.EditSalesRateComboBox)
        Me.ItemSettingPnl.Controls.Add(Me.NegetiveQtyProcessComboBox)
        Me.ItemSettingPnl.Controls.Add(Me.ItemSearchModeComboBox)
        Me.ItemSettingPnl.Controls.Add(ZeroValueItemEntryLabel)
        Me.ItemSettingPnl.Controls.Add(ItemSearchModeLabel)
        Me.ItemSettingPnl.Controls.Add(Me.ZeroValueItemEntryComboBox)
        Me.ItemSettingPnl.Controls.Add(EditSalesRateLabel)
        Me.ItemSettingPnl.Controls.Add(EditCostRateLabel)
        Me.ItemSettingPnl.Controls.Add(Me.EditCostRateComboBox)
        Me.ItemSettingPnl.Location = New System.Drawing.Point(374, 8)
        Me.ItemSettingPnl.Name = "ItemSettingPnl"
        Me.ItemSettingPnl.Size = New System.Drawing.Size(82, 16)
        Me.ItemSettingPnl.TabIndex = 344
        Me.ItemSettingPnl.Visible = False
        '
        'VoucherSettingPnl
        '
        Me.VoucherSettingPnl.BackColor = System.Drawing.Color.White
        Me.VoucherSettingPnl.Controls.Add(Me.LinkLabel1)
        Me.VoucherSettingPnl.Controls.Add(Setting3Label)
        Me.VoucherSettingPnl.Controls.Add(Me.Setting3ComboBox)
        Me.VoucherSettingPnl.Controls.Add(Setting2Label)
        Me.VoucherSettingPnl.Controls.Add(Me.Setting2TextBox)
        Me.VoucherSettingPnl.Controls.Add(Setting1Label)
        Me.VoucherSettingPnl.Controls.Add(Me.Setting1ComboBox)
        Me.VoucherSettingPnl.Controls.Add(UpdateItemHead_Cost_SalesPrice_Label)
        Me.VoucherSettingPnl.Controls.Add(Me.UpdateItemHead_Cost_SalesPrice_ComboBox)
        Me.VoucherSettingPnl.Controls.Add(Me.LastInvNoTextBox)
        Me.VoucherSettingPnl.Controls.Add(ChaingingVoucherDateAndTimeLabel)
        Me.VoucherSettingPnl.Controls.Add(Me.RestrictRePrintComboBox)
        Me.VoucherSettingPnl.Controls.Add(Me.ChaingingVoucherDateAndTimeComboBox)
        Me.VoucherSettingPnl.Controls.Add(Me.PrintPreviewOnSaveComboBox)
        Me.VoucherSettingPnl.Controls.Add(LastInvNoLabel)
        Me.VoucherSettingPnl.Controls.Add(PrintPreviewOnSaveLabel)
        Me.VoucherSettingPnl.Controls.Add(RestrictRePrintLabel)
        Me.VoucherSettingPnl.Controls.Add(ZeroValueVoucherLabel)
        Me.VoucherSettingPnl.Controls.Add(Me.BillDiscountComboBox)
        Me.VoucherSettingPnl.Controls.Add(Me.ZeroValueVoucherComboBox)
        Me.VoucherSettingPnl.Controls.Add(BillDiscountLabel)
        Me.VoucherSettingPnl.Location = New System.Drawing.Point(18, 16)
        Me.VoucherSettingPnl.Name = "VoucherSettingPnl"
        Me.VoucherSettingPnl.Size = New System.Drawing.Size(108, 10)
        Me.VoucherSettingPnl.TabIndex = 345
        Me.VoucherSettingPnl.Visible = False
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(319, 18)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(109, 13)
        Me.LinkLabel1.TabIndex = 20
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Receipt Print Settings"
        Me.LinkLabel1.Visible = False
        '
        'Setting3ComboBox
        '
        Me.Setting3ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "Setting3", True))
        Me.Setting3ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Setting3ComboBox.FormattingEnabled = True
        Me.Setting3ComboBox.Items.AddRange(New Object() {"Party Selection Compulsory", "Party Selection Optional"})
        Me.Setting3ComboBox.Location = New System.Drawing.Point(74, 337)
        Me.Setting3ComboBox.Name = "Setting3ComboBox"
        Me.Setting3ComboBox.Size = New System.Drawing.Size(357, 21)
        Me.Setting3ComboBox.TabIndex = 19
        '
        'Setting2TextBox
        '
        Me.Setting2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "Setting2", True))
        Me.Setting2TextBox.Location = New System.Drawing.Point(74, 274)
        Me.Setting2TextBox.Multiline = True
        Me.Setting2TextBox.Name = "Setting2TextBox"
        Me.Setting2TextBox.Size = New System.Drawing.Size(357, 41)
        Me.Setting2TextBox.TabIndex = 17
        '
        'Setting1ComboBox
        '
        Me.Setting1ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "Setting1", True))
        Me.Setting1ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Setting1ComboBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Setting1ComboBox.FormattingEnabled = True
        Me.Setting1ComboBox.Items.AddRange(New Object() {"Disable", "Default SMS Text Send", "Default SMS Text And Voucher Details", "Default SMS Text Send-Auto", "Default SMS Text And Voucher Details-Auto"})
        Me.Setting1ComboBox.Location = New System.Drawing.Point(74, 227)
        Me.Setting1ComboBox.Name = "Setting1ComboBox"
        Me.Setting1ComboBox.Size = New System.Drawing.Size(357, 23)
        Me.Setting1ComboBox.TabIndex = 15
        '
        'UpdateItemHead_Cost_SalesPrice_ComboBox
        '
        Me.UpdateItemHead_Cost_SalesPrice_ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "UpdateItemHead(Cost&SalesPrice)", True))
        Me.UpdateItemHead_Cost_SalesPrice_ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UpdateItemHead_Cost_SalesPrice_ComboBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpdateItemHead_Cost_SalesPrice_ComboBox.FormattingEnabled = True
        Me.UpdateItemHead_Cost_SalesPrice_ComboBox.Items.AddRange(New Object() {"Auto Update Cost & Sales Price On Save", "Update Cost Price As Average Cost", "Manual Update Cost & Sales Price"})
        Me.UpdateItemHead_Cost_SalesPrice_ComboBox.Location = New System.Drawing.Point(74, 179)
        Me.UpdateItemHead_Cost_SalesPrice_ComboBox.Name = "UpdateItemHead_Cost_SalesPrice_ComboBox"
        Me.UpdateItemHead_Cost_SalesPrice_ComboBox.Size = New System.Drawing.Size(220, 23)
        Me.UpdateItemHead_Cost_SalesPrice_ComboBox.TabIndex = 13
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.White
        Me.Panel5.Controls.Add(Me.ItemSettingPnl)
        Me.Panel5.Controls.Add(Me.TableSettingPnl)
        Me.Panel5.Controls.Add(Me.VoucherSettingPnl)
        Me.Panel5.Location = New System.Drawing.Point(10, 77)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(509, 388)
        Me.Panel5.TabIndex = 346
        '
        'TableSettingsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.ClientSize = New System.Drawing.Size(529, 530)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.LastInvVoucherModeLabel2)
        Me.Controls.Add(Me.MOPMixButton)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.MainLastINVBindingNavigator)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "TableSettingsForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TableSettingsForm"
        CType(Me.RPDataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainLastINVBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainLastINVBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainLastINVBindingNavigator.ResumeLayout(False)
        Me.MainLastINVBindingNavigator.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.TableSettingPnl.ResumeLayout(False)
        Me.TableSettingPnl.PerformLayout()
        Me.ItemSettingPnl.ResumeLayout(False)
        Me.ItemSettingPnl.PerformLayout()
        Me.VoucherSettingPnl.ResumeLayout(False)
        Me.VoucherSettingPnl.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RPDataDataSet As RetailPlus.RPDataDataSet
    Friend WithEvents MainLastINVBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MainLastINVTableAdapter As RetailPlus.RPDataDataSetTableAdapters.MainLastINVTableAdapter
    Friend WithEvents TableAdapterManager As RetailPlus.RPDataDataSetTableAdapters.TableAdapterManager
    Friend WithEvents MainLastINVBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents MainLastINVBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents WidthSNoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents WidthItemCodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents WidthItemNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents WidthQtyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents WidthUnitTextBox As System.Windows.Forms.TextBox
    Friend WithEvents WidthCostTextBox As System.Windows.Forms.TextBox
    Friend WithEvents WidthTaxPersendageTextBox As System.Windows.Forms.TextBox
    Friend WithEvents WidthTaxAmtTextBox As System.Windows.Forms.TextBox
    Friend WithEvents WidthTotalTaxTextBox As System.Windows.Forms.TextBox
    Friend WithEvents WidthTaxPerItemTextBox As System.Windows.Forms.TextBox
    Friend WithEvents WidthWithOutTaxAmtTextBox As System.Windows.Forms.TextBox
    Friend WithEvents WidthItemDiscountTextBox As System.Windows.Forms.TextBox
    Friend WithEvents WidthWithOutTaxTotalTextBox As System.Windows.Forms.TextBox
    Friend WithEvents WidthTotalAmtTextBox As System.Windows.Forms.TextBox
    Friend WithEvents WidthProfitPerItemTextBox As System.Windows.Forms.TextBox
    Friend WithEvents WidthSalesPriceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents WidthWithTaxAmtTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ItemSearchModeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents EditSalesRateComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents EditCostRateComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ZeroValueItemEntryComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents NegetiveQtyProcessComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents PrintPreviewOnSaveComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents RestrictRePrintComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents BillDiscountComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ZeroValueVoucherComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents LastInvNoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ChaingingVoucherDateAndTimeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents TittleHead As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents MOPMixButton As System.Windows.Forms.Button
    Friend WithEvents TableSettingPnl As System.Windows.Forms.Panel
    Friend WithEvents LastInvVoucherModeLabel2 As System.Windows.Forms.Label
    Friend WithEvents ItemSettingPnl As System.Windows.Forms.Panel
    Friend WithEvents VoucherSettingPnl As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents UpdateItemHead_Cost_SalesPrice_ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Setting1ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Setting2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Setting3ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
End Class
