Partial Class LedgerFrm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim IDLabel As System.Windows.Forms.Label
        Dim LedgerNameLabel As System.Windows.Forms.Label
        Dim LedgerIDLabel As System.Windows.Forms.Label
        Dim LedgerAddressLabel As System.Windows.Forms.Label
        Dim LedgerTypeLabel As System.Windows.Forms.Label
        Dim LedgerDescriptionLabel As System.Windows.Forms.Label
        Dim LedgerLimitsLabel As System.Windows.Forms.Label
        Dim LedgerACGroupLabel As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim LedgerAddressLabel1 As System.Windows.Forms.Label
        Dim LedgerDescriptionLabel1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim LedgerNameLabel1 As System.Windows.Forms.Label
        Dim LedgerIDLabel1 As System.Windows.Forms.Label
        Dim LedgerAddressLabel2 As System.Windows.Forms.Label
        Dim LedgerTypeLabel1 As System.Windows.Forms.Label
        Dim LedgerDescriptionLabel2 As System.Windows.Forms.Label
        Dim LedgerNameLabel2 As System.Windows.Forms.Label
        Dim LedgerIDLabel2 As System.Windows.Forms.Label
        Dim LedNameLabel As System.Windows.Forms.Label
        Dim MPartyLabel As System.Windows.Forms.Label
        Dim MSPartyLabel As System.Windows.Forms.Label
        Dim PRLedgerLabel As System.Windows.Forms.Label
        Dim PRSourceLabel As System.Windows.Forms.Label
        Dim HeadTypeLabel As System.Windows.Forms.Label
        Dim LedgerNameLabel3 As System.Windows.Forms.Label
        Dim LedgerNameLabel4 As System.Windows.Forms.Label
        Dim LedgerTypeLabel2 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Dim LedgerLimitsLabel1 As System.Windows.Forms.Label
        Dim Label15 As System.Windows.Forms.Label
        Dim LedgerNameLabel5 As System.Windows.Forms.Label
        Dim Label16 As System.Windows.Forms.Label
        Dim LedgerTct01Label1 As System.Windows.Forms.Label
        Dim Label17 As System.Windows.Forms.Label
        Dim Label18 As System.Windows.Forms.Label
        Dim Label19 As System.Windows.Forms.Label
        Dim LedgerTct03Label1 As System.Windows.Forms.Label
        Dim LedgerTypeLabel3 As System.Windows.Forms.Label
        Dim LedgerACGroupLabel1 As System.Windows.Forms.Label
        Dim LedgerType2Label As System.Windows.Forms.Label
        Dim LedgerType2Label1 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label20 As System.Windows.Forms.Label
        Dim Label21 As System.Windows.Forms.Label
        Dim LedTaxNoLabel As System.Windows.Forms.Label
        Dim LedTaxNoLabel1 As System.Windows.Forms.Label
        Dim LedTaxNoLabel2 As System.Windows.Forms.Label
        Dim LedTaxNoLabel3 As System.Windows.Forms.Label
        Dim LedDiscPerLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LedgerFrm))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.RPDataDataSet = New RetailPlus.RPDataDataSet()
        Me.LedgerNamesMasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LedgerNamesMasterTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.LedgerNamesMasterTableAdapter()
        Me.TableAdapterManager = New RetailPlus.RPDataDataSetTableAdapters.TableAdapterManager()
        Me.LedgerNamesMasterBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.LedgerNamesMasterBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.LedDiscPerTextBox1 = New System.Windows.Forms.TextBox()
        Me.LedTaxNoTextBox1 = New System.Windows.Forms.TextBox()
        Me.OKbtn = New System.Windows.Forms.Button()
        Me.StatementBtn = New System.Windows.Forms.Button()
        Me.LedBal = New System.Windows.Forms.Label()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.ItemSearchModeComboBox = New System.Windows.Forms.ComboBox()
        Me.SearchText2 = New System.Windows.Forms.TextBox()
        Me.LedgerDescriptionTextBox1 = New System.Windows.Forms.TextBox()
        Me.LedgerAddressTextBox1 = New System.Windows.Forms.TextBox()
        Me.LedgerNamesMasterDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedgerTct02 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TaxReg = New System.Windows.Forms.TextBox()
        Me.UnderCombo = New System.Windows.Forms.ComboBox()
        Me.LedgerTypeMasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LedgerTypeCombo = New System.Windows.Forms.ComboBox()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LedTaxNoTextBox = New System.Windows.Forms.TextBox()
        Me.LedgerType2TextBox = New System.Windows.Forms.TextBox()
        Me.LedgerTct02TextBox = New System.Windows.Forms.TextBox()
        Me.LedgerACGroupTextBox = New System.Windows.Forms.TextBox()
        Me.IDTextBox = New System.Windows.Forms.TextBox()
        Me.LedgerNameTextBox = New System.Windows.Forms.TextBox()
        Me.LedgerIDTextBox = New System.Windows.Forms.TextBox()
        Me.LedgerAddressTextBox = New System.Windows.Forms.TextBox()
        Me.LedgerTypeTextBox = New System.Windows.Forms.TextBox()
        Me.LedgerDescriptionTextBox = New System.Windows.Forms.TextBox()
        Me.LedgerLimitsTextBox = New System.Windows.Forms.TextBox()
        Me.LedgerNamesMasterDataGridView1 = New System.Windows.Forms.DataGridView()
        Me.LedgerNamesMasterBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.SaveBtn = New System.Windows.Forms.Button()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.LedTaxNoTextBox2 = New System.Windows.Forms.TextBox()
        Me.ComboBox5 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.LedgerTct02TextBox1 = New System.Windows.Forms.TextBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.ViewPermissionclose = New System.Windows.Forms.TextBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.LedgerNameTextBox1 = New System.Windows.Forms.TextBox()
        Me.LedgerIDTextBox1 = New System.Windows.Forms.TextBox()
        Me.LedgerAddressTextBox2 = New System.Windows.Forms.TextBox()
        Me.LedgerDescriptionTextBox2 = New System.Windows.Forms.TextBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.LedgerNameTextBox3 = New System.Windows.Forms.TextBox()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.NarrationTxt = New System.Windows.Forms.TextBox()
        Me.VcNoTxt = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.LedgerMasterDataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn78 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedNarration = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedTypeHD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedVno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SettleStaus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedgerMasterBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.CrTxt = New System.Windows.Forms.TextBox()
        Me.DrTxt = New System.Windows.Forms.TextBox()
        Me.LedgerNameTextBox4 = New System.Windows.Forms.TextBox()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.LedDiscPerTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.LedgerNameTextBox5 = New System.Windows.Forms.TextBox()
        Me.LedgerTct01ComboBox = New System.Windows.Forms.ComboBox()
        Me.LedgerLimitsTextBox1 = New System.Windows.Forms.TextBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.ListBox3 = New System.Windows.Forms.ListBox()
        Me.ListBox4 = New System.Windows.Forms.ListBox()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.HeadTypeTextBox = New System.Windows.Forms.TextBox()
        Me.PmrRcptMainBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PRSourceTextBox = New System.Windows.Forms.TextBox()
        Me.PRCount = New System.Windows.Forms.TextBox()
        Me.PRLedgerTextBox = New System.Windows.Forms.TextBox()
        Me.PmrRcptMainDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn95 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn96 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn102 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSPartyTextBox = New System.Windows.Forms.TextBox()
        Me.MainSingleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MainSingleCound = New System.Windows.Forms.TextBox()
        Me.maincount = New System.Windows.Forms.TextBox()
        Me.MainSingleDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn52 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn53 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn54 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn55 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn56 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn57 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn58 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn59 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn60 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn61 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn62 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn63 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn64 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn65 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn66 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn67 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn68 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn69 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn70 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn71 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn72 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn73 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn74 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn75 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn76 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MPartyTextBox = New System.Windows.Forms.TextBox()
        Me.MainBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LedgerIDTextBox2 = New System.Windows.Forms.TextBox()
        Me.MainDataGridView = New System.Windows.Forms.DataGridView()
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
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn45 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn46 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn48 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn49 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn50 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn51 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ledgercount = New System.Windows.Forms.TextBox()
        Me.LedgerNameTextBox2 = New System.Windows.Forms.TextBox()
        Me.LedNameTextBox = New System.Windows.Forms.TextBox()
        Me.LedgerMasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LedgerMasterDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ACGroupMasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ACGroupMasterTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.ACGroupMasterTableAdapter()
        Me.LedgerTypeMasterTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.LedgerTypeMasterTableAdapter()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Switch = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.TittleHead = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LedgerMasterTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.LedgerMasterTableAdapter()
        Me.MainTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.MainTableAdapter()
        Me.ViewPerTimer = New System.Windows.Forms.Timer(Me.components)
        Me.MainSingleTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.MainSingleTableAdapter()
        Me.PmrRcptMainTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.PmrRcptMainTableAdapter()
        Me.LedgerTypeTextBox1 = New System.Windows.Forms.TextBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.ShortKeyTxt = New System.Windows.Forms.TextBox()
        Me.ShortKeysBtn = New System.Windows.Forms.Button()
        Me.CrLimitBtn = New System.Windows.Forms.Button()
        Me.AttachBtn = New System.Windows.Forms.Button()
        Me.OpeningBtn = New System.Windows.Forms.Button()
        Me.DeleteBtn = New System.Windows.Forms.Button()
        Me.EditBtn = New System.Windows.Forms.Button()
        Me.NewBtn = New System.Windows.Forms.Button()
        Me.HomeBtn = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TotCr = New System.Windows.Forms.TextBox()
        Me.LedgerNameTextBox6 = New System.Windows.Forms.TextBox()
        Me.TotDr = New System.Windows.Forms.TextBox()
        Me.LedgerMasterDataGridView2 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn79 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn80 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedgerMasterBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.GroupName = New System.Windows.Forms.TextBox()
        Me.LedgerTypeTextBox2 = New System.Windows.Forms.TextBox()
        Me.LedgerACGroupTextBox1 = New System.Windows.Forms.TextBox()
        Me.LedgerType2TextBox1 = New System.Windows.Forms.TextBox()
        Me.LedTaxNoTextBox3 = New System.Windows.Forms.TextBox()
        Me.LedgerName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedgerID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        IDLabel = New System.Windows.Forms.Label()
        LedgerNameLabel = New System.Windows.Forms.Label()
        LedgerIDLabel = New System.Windows.Forms.Label()
        LedgerAddressLabel = New System.Windows.Forms.Label()
        LedgerTypeLabel = New System.Windows.Forms.Label()
        LedgerDescriptionLabel = New System.Windows.Forms.Label()
        LedgerLimitsLabel = New System.Windows.Forms.Label()
        LedgerACGroupLabel = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        LedgerAddressLabel1 = New System.Windows.Forms.Label()
        LedgerDescriptionLabel1 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        LedgerNameLabel1 = New System.Windows.Forms.Label()
        LedgerIDLabel1 = New System.Windows.Forms.Label()
        LedgerAddressLabel2 = New System.Windows.Forms.Label()
        LedgerTypeLabel1 = New System.Windows.Forms.Label()
        LedgerDescriptionLabel2 = New System.Windows.Forms.Label()
        LedgerNameLabel2 = New System.Windows.Forms.Label()
        LedgerIDLabel2 = New System.Windows.Forms.Label()
        LedNameLabel = New System.Windows.Forms.Label()
        MPartyLabel = New System.Windows.Forms.Label()
        MSPartyLabel = New System.Windows.Forms.Label()
        PRLedgerLabel = New System.Windows.Forms.Label()
        PRSourceLabel = New System.Windows.Forms.Label()
        HeadTypeLabel = New System.Windows.Forms.Label()
        LedgerNameLabel3 = New System.Windows.Forms.Label()
        LedgerNameLabel4 = New System.Windows.Forms.Label()
        LedgerTypeLabel2 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label9 = New System.Windows.Forms.Label()
        Label10 = New System.Windows.Forms.Label()
        Label11 = New System.Windows.Forms.Label()
        Label12 = New System.Windows.Forms.Label()
        Label13 = New System.Windows.Forms.Label()
        Label14 = New System.Windows.Forms.Label()
        LedgerLimitsLabel1 = New System.Windows.Forms.Label()
        Label15 = New System.Windows.Forms.Label()
        LedgerNameLabel5 = New System.Windows.Forms.Label()
        Label16 = New System.Windows.Forms.Label()
        LedgerTct01Label1 = New System.Windows.Forms.Label()
        Label17 = New System.Windows.Forms.Label()
        Label18 = New System.Windows.Forms.Label()
        Label19 = New System.Windows.Forms.Label()
        LedgerTct03Label1 = New System.Windows.Forms.Label()
        LedgerTypeLabel3 = New System.Windows.Forms.Label()
        LedgerACGroupLabel1 = New System.Windows.Forms.Label()
        LedgerType2Label = New System.Windows.Forms.Label()
        LedgerType2Label1 = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label20 = New System.Windows.Forms.Label()
        Label21 = New System.Windows.Forms.Label()
        LedTaxNoLabel = New System.Windows.Forms.Label()
        LedTaxNoLabel1 = New System.Windows.Forms.Label()
        LedTaxNoLabel2 = New System.Windows.Forms.Label()
        LedTaxNoLabel3 = New System.Windows.Forms.Label()
        LedDiscPerLabel = New System.Windows.Forms.Label()
        CType(Me.RPDataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerNamesMasterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerNamesMasterBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LedgerNamesMasterBindingNavigator.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.LedgerNamesMasterDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.LedgerTypeMasterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.LedgerNamesMasterDataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerNamesMasterBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        CType(Me.LedgerMasterDataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerMasterBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.PmrRcptMainBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PmrRcptMainDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainSingleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainSingleDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerMasterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerMasterDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ACGroupMasterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.LedgerMasterDataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerMasterBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'IDLabel
        '
        IDLabel.AutoSize = True
        IDLabel.Location = New System.Drawing.Point(16, 35)
        IDLabel.Name = "IDLabel"
        IDLabel.Size = New System.Drawing.Size(21, 13)
        IDLabel.TabIndex = 29
        IDLabel.Text = "ID:"
        '
        'LedgerNameLabel
        '
        LedgerNameLabel.AutoSize = True
        LedgerNameLabel.Location = New System.Drawing.Point(16, 61)
        LedgerNameLabel.Name = "LedgerNameLabel"
        LedgerNameLabel.Size = New System.Drawing.Size(74, 13)
        LedgerNameLabel.TabIndex = 31
        LedgerNameLabel.Text = "Ledger Name:"
        '
        'LedgerIDLabel
        '
        LedgerIDLabel.AutoSize = True
        LedgerIDLabel.Location = New System.Drawing.Point(16, 87)
        LedgerIDLabel.Name = "LedgerIDLabel"
        LedgerIDLabel.Size = New System.Drawing.Size(57, 13)
        LedgerIDLabel.TabIndex = 33
        LedgerIDLabel.Text = "Ledger ID:"
        '
        'LedgerAddressLabel
        '
        LedgerAddressLabel.AutoSize = True
        LedgerAddressLabel.Location = New System.Drawing.Point(16, 113)
        LedgerAddressLabel.Name = "LedgerAddressLabel"
        LedgerAddressLabel.Size = New System.Drawing.Size(84, 13)
        LedgerAddressLabel.TabIndex = 35
        LedgerAddressLabel.Text = "Ledger Address:"
        '
        'LedgerTypeLabel
        '
        LedgerTypeLabel.AutoSize = True
        LedgerTypeLabel.Location = New System.Drawing.Point(16, 166)
        LedgerTypeLabel.Name = "LedgerTypeLabel"
        LedgerTypeLabel.Size = New System.Drawing.Size(70, 13)
        LedgerTypeLabel.TabIndex = 37
        LedgerTypeLabel.Text = "Ledger Type:"
        '
        'LedgerDescriptionLabel
        '
        LedgerDescriptionLabel.AutoSize = True
        LedgerDescriptionLabel.Location = New System.Drawing.Point(16, 192)
        LedgerDescriptionLabel.Name = "LedgerDescriptionLabel"
        LedgerDescriptionLabel.Size = New System.Drawing.Size(99, 13)
        LedgerDescriptionLabel.TabIndex = 39
        LedgerDescriptionLabel.Text = "Ledger Description:"
        '
        'LedgerLimitsLabel
        '
        LedgerLimitsLabel.AutoSize = True
        LedgerLimitsLabel.Location = New System.Drawing.Point(16, 218)
        LedgerLimitsLabel.Name = "LedgerLimitsLabel"
        LedgerLimitsLabel.Size = New System.Drawing.Size(72, 13)
        LedgerLimitsLabel.TabIndex = 41
        LedgerLimitsLabel.Text = "Ledger Limits:"
        '
        'LedgerACGroupLabel
        '
        LedgerACGroupLabel.AutoSize = True
        LedgerACGroupLabel.Location = New System.Drawing.Point(16, 139)
        LedgerACGroupLabel.Name = "LedgerACGroupLabel"
        LedgerACGroupLabel.Size = New System.Drawing.Size(89, 13)
        LedgerACGroupLabel.TabIndex = 46
        LedgerACGroupLabel.Text = "Ledger ACGroup:"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(7, 17)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(35, 13)
        Label3.TabIndex = 53
        Label3.Text = "Name"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(8, 57)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(18, 13)
        Label4.TabIndex = 54
        Label4.Text = "ID"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(8, 140)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(45, 13)
        Label5.TabIndex = 55
        Label5.Text = "Address"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Location = New System.Drawing.Point(7, 251)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(60, 13)
        Label7.TabIndex = 57
        Label7.Text = "Description"
        '
        'LedgerAddressLabel1
        '
        LedgerAddressLabel1.AutoSize = True
        LedgerAddressLabel1.Location = New System.Drawing.Point(7, 332)
        LedgerAddressLabel1.Name = "LedgerAddressLabel1"
        LedgerAddressLabel1.Size = New System.Drawing.Size(45, 13)
        LedgerAddressLabel1.TabIndex = 3
        LedgerAddressLabel1.Text = "Address"
        '
        'LedgerDescriptionLabel1
        '
        LedgerDescriptionLabel1.AutoSize = True
        LedgerDescriptionLabel1.Location = New System.Drawing.Point(272, 292)
        LedgerDescriptionLabel1.Name = "LedgerDescriptionLabel1"
        LedgerDescriptionLabel1.Size = New System.Drawing.Size(60, 13)
        LedgerDescriptionLabel1.TabIndex = 5
        LedgerDescriptionLabel1.Text = "Description"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(15, 22)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(87, 13)
        Label2.TabIndex = 54
        Label2.Text = "Search By Name"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Location = New System.Drawing.Point(14, 78)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(70, 13)
        Label8.TabIndex = 55
        Label8.Text = "Search By ID"
        '
        'LedgerNameLabel1
        '
        LedgerNameLabel1.AutoSize = True
        LedgerNameLabel1.Location = New System.Drawing.Point(9, 14)
        LedgerNameLabel1.Name = "LedgerNameLabel1"
        LedgerNameLabel1.Size = New System.Drawing.Size(35, 13)
        LedgerNameLabel1.TabIndex = 2
        LedgerNameLabel1.Text = "Name"
        '
        'LedgerIDLabel1
        '
        LedgerIDLabel1.AutoSize = True
        LedgerIDLabel1.Location = New System.Drawing.Point(11, 56)
        LedgerIDLabel1.Name = "LedgerIDLabel1"
        LedgerIDLabel1.Size = New System.Drawing.Size(18, 13)
        LedgerIDLabel1.TabIndex = 4
        LedgerIDLabel1.Text = "ID"
        '
        'LedgerAddressLabel2
        '
        LedgerAddressLabel2.AutoSize = True
        LedgerAddressLabel2.Location = New System.Drawing.Point(9, 148)
        LedgerAddressLabel2.Name = "LedgerAddressLabel2"
        LedgerAddressLabel2.Size = New System.Drawing.Size(45, 13)
        LedgerAddressLabel2.TabIndex = 6
        LedgerAddressLabel2.Text = "Address"
        '
        'LedgerTypeLabel1
        '
        LedgerTypeLabel1.AutoSize = True
        LedgerTypeLabel1.Location = New System.Drawing.Point(8, 221)
        LedgerTypeLabel1.Name = "LedgerTypeLabel1"
        LedgerTypeLabel1.Size = New System.Drawing.Size(76, 13)
        LedgerTypeLabel1.TabIndex = 8
        LedgerTypeLabel1.Text = "AccountGroup"
        '
        'LedgerDescriptionLabel2
        '
        LedgerDescriptionLabel2.AutoSize = True
        LedgerDescriptionLabel2.Location = New System.Drawing.Point(9, 264)
        LedgerDescriptionLabel2.Name = "LedgerDescriptionLabel2"
        LedgerDescriptionLabel2.Size = New System.Drawing.Size(60, 13)
        LedgerDescriptionLabel2.TabIndex = 10
        LedgerDescriptionLabel2.Text = "Description"
        '
        'LedgerNameLabel2
        '
        LedgerNameLabel2.AutoSize = True
        LedgerNameLabel2.Location = New System.Drawing.Point(28, 38)
        LedgerNameLabel2.Name = "LedgerNameLabel2"
        LedgerNameLabel2.Size = New System.Drawing.Size(74, 13)
        LedgerNameLabel2.TabIndex = 15
        LedgerNameLabel2.Text = "Ledger Name:"
        '
        'LedgerIDLabel2
        '
        LedgerIDLabel2.AutoSize = True
        LedgerIDLabel2.Location = New System.Drawing.Point(151, 18)
        LedgerIDLabel2.Name = "LedgerIDLabel2"
        LedgerIDLabel2.Size = New System.Drawing.Size(57, 13)
        LedgerIDLabel2.TabIndex = 16
        LedgerIDLabel2.Text = "Ledger ID:"
        '
        'LedNameLabel
        '
        LedNameLabel.AutoSize = True
        LedNameLabel.Location = New System.Drawing.Point(16, 82)
        LedNameLabel.Name = "LedNameLabel"
        LedNameLabel.Size = New System.Drawing.Size(59, 13)
        LedNameLabel.TabIndex = 52
        LedNameLabel.Text = "Led Name:"
        '
        'MPartyLabel
        '
        MPartyLabel.AutoSize = True
        MPartyLabel.Location = New System.Drawing.Point(9, 197)
        MPartyLabel.Name = "MPartyLabel"
        MPartyLabel.Size = New System.Drawing.Size(43, 13)
        MPartyLabel.TabIndex = 54
        MPartyLabel.Text = "MParty:"
        '
        'MSPartyLabel
        '
        MSPartyLabel.AutoSize = True
        MSPartyLabel.Location = New System.Drawing.Point(11, 320)
        MSPartyLabel.Name = "MSPartyLabel"
        MSPartyLabel.Size = New System.Drawing.Size(50, 13)
        MSPartyLabel.TabIndex = 57
        MSPartyLabel.Text = "MSParty:"
        '
        'PRLedgerLabel
        '
        PRLedgerLabel.AutoSize = True
        PRLedgerLabel.Location = New System.Drawing.Point(17, 457)
        PRLedgerLabel.Name = "PRLedgerLabel"
        PRLedgerLabel.Size = New System.Drawing.Size(58, 13)
        PRLedgerLabel.TabIndex = 58
        PRLedgerLabel.Text = "PRLedger:"
        '
        'PRSourceLabel
        '
        PRSourceLabel.AutoSize = True
        PRSourceLabel.Location = New System.Drawing.Point(16, 483)
        PRSourceLabel.Name = "PRSourceLabel"
        PRSourceLabel.Size = New System.Drawing.Size(59, 13)
        PRSourceLabel.TabIndex = 60
        PRSourceLabel.Text = "PRSource:"
        '
        'HeadTypeLabel
        '
        HeadTypeLabel.AutoSize = True
        HeadTypeLabel.Location = New System.Drawing.Point(12, 509)
        HeadTypeLabel.Name = "HeadTypeLabel"
        HeadTypeLabel.Size = New System.Drawing.Size(63, 13)
        HeadTypeLabel.TabIndex = 61
        HeadTypeLabel.Text = "Head Type:"
        '
        'LedgerNameLabel3
        '
        LedgerNameLabel3.AutoSize = True
        LedgerNameLabel3.Location = New System.Drawing.Point(186, 168)
        LedgerNameLabel3.Name = "LedgerNameLabel3"
        LedgerNameLabel3.Size = New System.Drawing.Size(74, 13)
        LedgerNameLabel3.TabIndex = 0
        LedgerNameLabel3.Text = "Ledger Name:"
        '
        'LedgerNameLabel4
        '
        LedgerNameLabel4.AutoSize = True
        LedgerNameLabel4.Location = New System.Drawing.Point(155, 31)
        LedgerNameLabel4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        LedgerNameLabel4.Name = "LedgerNameLabel4"
        LedgerNameLabel4.Size = New System.Drawing.Size(33, 13)
        LedgerNameLabel4.TabIndex = 0
        LedgerNameLabel4.Text = "Head"
        AddHandler LedgerNameLabel4.Click, AddressOf Me.LedgerNameLabel4_Click
        '
        'LedgerTypeLabel2
        '
        LedgerTypeLabel2.AutoSize = True
        LedgerTypeLabel2.Location = New System.Drawing.Point(1027, 14)
        LedgerTypeLabel2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        LedgerTypeLabel2.Name = "LedgerTypeLabel2"
        LedgerTypeLabel2.Size = New System.Drawing.Size(70, 13)
        LedgerTypeLabel2.TabIndex = 0
        LedgerTypeLabel2.Text = "Ledger Type:"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Location = New System.Drawing.Point(19, 31)
        Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(30, 13)
        Label6.TabIndex = 7
        Label6.Text = "Date"
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.Location = New System.Drawing.Point(398, 31)
        Label9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(18, 13)
        Label9.TabIndex = 8
        Label9.Text = "Dr"
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.Location = New System.Drawing.Point(497, 31)
        Label10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(17, 13)
        Label10.TabIndex = 9
        Label10.Text = "Cr"
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.Location = New System.Drawing.Point(1001, 376)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(35, 13)
        Label11.TabIndex = 326
        Label11.Text = "Name"
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.Location = New System.Drawing.Point(1004, 422)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(18, 13)
        Label12.TabIndex = 327
        Label12.Text = "ID"
        '
        'Label13
        '
        Label13.AutoSize = True
        Label13.Location = New System.Drawing.Point(1063, 312)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(18, 13)
        Label13.TabIndex = 331
        Label13.Text = "ID"
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.Location = New System.Drawing.Point(1060, 239)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(35, 13)
        Label14.TabIndex = 330
        Label14.Text = "Name"
        '
        'LedgerLimitsLabel1
        '
        LedgerLimitsLabel1.AutoSize = True
        LedgerLimitsLabel1.Location = New System.Drawing.Point(10, 43)
        LedgerLimitsLabel1.Name = "LedgerLimitsLabel1"
        LedgerLimitsLabel1.Size = New System.Drawing.Size(58, 13)
        LedgerLimitsLabel1.TabIndex = 337
        LedgerLimitsLabel1.Text = "Credit Limit"
        '
        'Label15
        '
        Label15.AutoSize = True
        Label15.Location = New System.Drawing.Point(162, 43)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(37, 13)
        Label15.TabIndex = 340
        Label15.Text = "Action"
        '
        'LedgerNameLabel5
        '
        LedgerNameLabel5.AutoSize = True
        LedgerNameLabel5.Location = New System.Drawing.Point(91, 211)
        LedgerNameLabel5.Name = "LedgerNameLabel5"
        LedgerNameLabel5.Size = New System.Drawing.Size(74, 13)
        LedgerNameLabel5.TabIndex = 0
        LedgerNameLabel5.Text = "Ledger Name:"
        '
        'Label16
        '
        Label16.AutoSize = True
        Label16.Location = New System.Drawing.Point(202, 56)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(78, 13)
        Label16.TabIndex = 333
        Label16.Text = "Mobile Number"
        '
        'LedgerTct01Label1
        '
        LedgerTct01Label1.AutoSize = True
        LedgerTct01Label1.Location = New System.Drawing.Point(203, 56)
        LedgerTct01Label1.Name = "LedgerTct01Label1"
        LedgerTct01Label1.Size = New System.Drawing.Size(78, 13)
        LedgerTct01Label1.TabIndex = 332
        LedgerTct01Label1.Text = "Mobile Number"
        '
        'Label17
        '
        Label17.AutoSize = True
        Label17.Location = New System.Drawing.Point(16, 246)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(104, 13)
        Label17.TabIndex = 334
        Label17.Text = "Mobile Number cus2"
        '
        'Label18
        '
        Label18.AutoSize = True
        Label18.Location = New System.Drawing.Point(8, 211)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(36, 13)
        Label18.TabIndex = 337
        Label18.Text = "Group"
        '
        'Label19
        '
        Label19.AutoSize = True
        Label19.Location = New System.Drawing.Point(185, 211)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(36, 13)
        Label19.TabIndex = 339
        Label19.Text = "Under"
        '
        'LedgerTct03Label1
        '
        LedgerTct03Label1.AutoSize = True
        LedgerTct03Label1.Location = New System.Drawing.Point(197, 224)
        LedgerTct03Label1.Name = "LedgerTct03Label1"
        LedgerTct03Label1.Size = New System.Drawing.Size(36, 13)
        LedgerTct03Label1.TabIndex = 333
        LedgerTct03Label1.Text = "Under"
        '
        'LedgerTypeLabel3
        '
        LedgerTypeLabel3.AutoSize = True
        LedgerTypeLabel3.Location = New System.Drawing.Point(966, 88)
        LedgerTypeLabel3.Name = "LedgerTypeLabel3"
        LedgerTypeLabel3.Size = New System.Drawing.Size(70, 13)
        LedgerTypeLabel3.TabIndex = 0
        LedgerTypeLabel3.Text = "Ledger Type:"
        '
        'LedgerACGroupLabel1
        '
        LedgerACGroupLabel1.AutoSize = True
        LedgerACGroupLabel1.Location = New System.Drawing.Point(966, 126)
        LedgerACGroupLabel1.Name = "LedgerACGroupLabel1"
        LedgerACGroupLabel1.Size = New System.Drawing.Size(89, 13)
        LedgerACGroupLabel1.TabIndex = 0
        LedgerACGroupLabel1.Text = "Ledger ACGroup:"
        '
        'LedgerType2Label
        '
        LedgerType2Label.AutoSize = True
        LedgerType2Label.Location = New System.Drawing.Point(39, 273)
        LedgerType2Label.Name = "LedgerType2Label"
        LedgerType2Label.Size = New System.Drawing.Size(76, 13)
        LedgerType2Label.TabIndex = 334
        LedgerType2Label.Text = "Ledger Type2:"
        '
        'LedgerType2Label1
        '
        LedgerType2Label1.AutoSize = True
        LedgerType2Label1.Location = New System.Drawing.Point(966, 163)
        LedgerType2Label1.Name = "LedgerType2Label1"
        LedgerType2Label1.Size = New System.Drawing.Size(76, 13)
        LedgerType2Label1.TabIndex = 0
        LedgerType2Label1.Text = "Ledger Type2:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(19, 73)
        Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(67, 13)
        Label1.TabIndex = 55
        Label1.Text = "Voucher No."
        '
        'Label20
        '
        Label20.AutoSize = True
        Label20.Location = New System.Drawing.Point(131, 73)
        Label20.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label20.Name = "Label20"
        Label20.Size = New System.Drawing.Size(50, 13)
        Label20.TabIndex = 57
        Label20.Text = "Narration"
        '
        'Label21
        '
        Label21.AutoSize = True
        Label21.Location = New System.Drawing.Point(8, 98)
        Label21.Name = "Label21"
        Label21.Size = New System.Drawing.Size(124, 13)
        Label21.TabIndex = 345
        Label21.Text = "Tax Registration Number"
        '
        'LedTaxNoLabel
        '
        LedTaxNoLabel.AutoSize = True
        LedTaxNoLabel.Location = New System.Drawing.Point(49, 299)
        LedTaxNoLabel.Name = "LedTaxNoLabel"
        LedTaxNoLabel.Size = New System.Drawing.Size(66, 13)
        LedTaxNoLabel.TabIndex = 335
        LedTaxNoLabel.Text = "Led Tax No:"
        '
        'LedTaxNoLabel1
        '
        LedTaxNoLabel1.AutoSize = True
        LedTaxNoLabel1.Location = New System.Drawing.Point(6, 294)
        LedTaxNoLabel1.Name = "LedTaxNoLabel1"
        LedTaxNoLabel1.Size = New System.Drawing.Size(124, 13)
        LedTaxNoLabel1.TabIndex = 360
        LedTaxNoLabel1.Text = "Tax Registration Number"
        '
        'LedTaxNoLabel2
        '
        LedTaxNoLabel2.AutoSize = True
        LedTaxNoLabel2.Location = New System.Drawing.Point(9, 100)
        LedTaxNoLabel2.Name = "LedTaxNoLabel2"
        LedTaxNoLabel2.Size = New System.Drawing.Size(124, 13)
        LedTaxNoLabel2.TabIndex = 344
        LedTaxNoLabel2.Text = "Tax Registration Number"
        '
        'LedTaxNoLabel3
        '
        LedTaxNoLabel3.AutoSize = True
        LedTaxNoLabel3.Location = New System.Drawing.Point(1106, 144)
        LedTaxNoLabel3.Name = "LedTaxNoLabel3"
        LedTaxNoLabel3.Size = New System.Drawing.Size(66, 13)
        LedTaxNoLabel3.TabIndex = 0
        LedTaxNoLabel3.Text = "Led Tax No:"
        '
        'LedDiscPerLabel
        '
        LedDiscPerLabel.AutoSize = True
        LedDiscPerLabel.Location = New System.Drawing.Point(272, 365)
        LedDiscPerLabel.Name = "LedDiscPerLabel"
        LedDiscPerLabel.Size = New System.Drawing.Size(60, 13)
        LedDiscPerLabel.TabIndex = 361
        LedDiscPerLabel.Text = "Discount %"
        '
        'RPDataDataSet
        '
        Me.RPDataDataSet.DataSetName = "RPDataDataSet"
        Me.RPDataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.TableAdapterManager.LedgerNamesMasterTableAdapter = Me.LedgerNamesMasterTableAdapter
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
        'LedgerNamesMasterBindingNavigator
        '
        Me.LedgerNamesMasterBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.LedgerNamesMasterBindingNavigator.BindingSource = Me.LedgerNamesMasterBindingSource
        Me.LedgerNamesMasterBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.LedgerNamesMasterBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.LedgerNamesMasterBindingNavigator.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.LedgerNamesMasterBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.LedgerNamesMasterBindingNavigatorSaveItem})
        Me.LedgerNamesMasterBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.LedgerNamesMasterBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.LedgerNamesMasterBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.LedgerNamesMasterBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.LedgerNamesMasterBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.LedgerNamesMasterBindingNavigator.Name = "LedgerNamesMasterBindingNavigator"
        Me.LedgerNamesMasterBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.LedgerNamesMasterBindingNavigator.Size = New System.Drawing.Size(833, 25)
        Me.LedgerNamesMasterBindingNavigator.TabIndex = 0
        Me.LedgerNamesMasterBindingNavigator.Text = "BindingNavigator1"
        Me.LedgerNamesMasterBindingNavigator.Visible = False
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(36, 22)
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
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(36, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(36, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(36, 22)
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
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(36, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(36, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'LedgerNamesMasterBindingNavigatorSaveItem
        '
        Me.LedgerNamesMasterBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.LedgerNamesMasterBindingNavigatorSaveItem.Image = CType(resources.GetObject("LedgerNamesMasterBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.LedgerNamesMasterBindingNavigatorSaveItem.Name = "LedgerNamesMasterBindingNavigatorSaveItem"
        Me.LedgerNamesMasterBindingNavigatorSaveItem.Size = New System.Drawing.Size(36, 22)
        Me.LedgerNamesMasterBindingNavigatorSaveItem.Text = "Save Data"
        '
        'TabControl1
        '
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Location = New System.Drawing.Point(186, 22)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(751, 432)
        Me.TabControl1.TabIndex = 15
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage1.Controls.Add(LedDiscPerLabel)
        Me.TabPage1.Controls.Add(Me.LedDiscPerTextBox1)
        Me.TabPage1.Controls.Add(LedTaxNoLabel1)
        Me.TabPage1.Controls.Add(Me.LedTaxNoTextBox1)
        Me.TabPage1.Controls.Add(Me.OKbtn)
        Me.TabPage1.Controls.Add(Me.StatementBtn)
        Me.TabPage1.Controls.Add(Me.LedBal)
        Me.TabPage1.Controls.Add(Me.Button9)
        Me.TabPage1.Controls.Add(Me.ItemSearchModeComboBox)
        Me.TabPage1.Controls.Add(Me.SearchText2)
        Me.TabPage1.Controls.Add(LedgerDescriptionLabel1)
        Me.TabPage1.Controls.Add(Me.LedgerDescriptionTextBox1)
        Me.TabPage1.Controls.Add(LedgerAddressLabel1)
        Me.TabPage1.Controls.Add(Me.LedgerAddressTextBox1)
        Me.TabPage1.Controls.Add(Me.LedgerNamesMasterDataGridView)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(743, 403)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Head Search"
        '
        'LedDiscPerTextBox1
        '
        Me.LedDiscPerTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerNamesMasterBindingSource, "LedDiscPer", True))
        Me.LedDiscPerTextBox1.Location = New System.Drawing.Point(275, 378)
        Me.LedDiscPerTextBox1.Name = "LedDiscPerTextBox1"
        Me.LedDiscPerTextBox1.Size = New System.Drawing.Size(268, 20)
        Me.LedDiscPerTextBox1.TabIndex = 362
        '
        'LedTaxNoTextBox1
        '
        Me.LedTaxNoTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerNamesMasterBindingSource, "LedTaxNo", True))
        Me.LedTaxNoTextBox1.Location = New System.Drawing.Point(8, 308)
        Me.LedTaxNoTextBox1.Name = "LedTaxNoTextBox1"
        Me.LedTaxNoTextBox1.Size = New System.Drawing.Size(261, 20)
        Me.LedTaxNoTextBox1.TabIndex = 361
        '
        'OKbtn
        '
        Me.OKbtn.BackColor = System.Drawing.Color.Teal
        Me.OKbtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.OKbtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.OKbtn.FlatAppearance.BorderSize = 0
        Me.OKbtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.OKbtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.OKbtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OKbtn.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OKbtn.ForeColor = System.Drawing.Color.White
        Me.OKbtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.OKbtn.Location = New System.Drawing.Point(549, 361)
        Me.OKbtn.Name = "OKbtn"
        Me.OKbtn.Size = New System.Drawing.Size(178, 35)
        Me.OKbtn.TabIndex = 360
        Me.OKbtn.Text = "OK - Enter"
        Me.OKbtn.UseVisualStyleBackColor = False
        '
        'StatementBtn
        '
        Me.StatementBtn.BackColor = System.Drawing.Color.Teal
        Me.StatementBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.StatementBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.StatementBtn.FlatAppearance.BorderSize = 0
        Me.StatementBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.StatementBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.StatementBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.StatementBtn.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatementBtn.ForeColor = System.Drawing.Color.White
        Me.StatementBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.StatementBtn.Location = New System.Drawing.Point(549, 330)
        Me.StatementBtn.Name = "StatementBtn"
        Me.StatementBtn.Size = New System.Drawing.Size(178, 30)
        Me.StatementBtn.TabIndex = 359
        Me.StatementBtn.Text = "View Statement"
        Me.StatementBtn.UseVisualStyleBackColor = False
        '
        'LedBal
        '
        Me.LedBal.BackColor = System.Drawing.Color.Teal
        Me.LedBal.Font = New System.Drawing.Font("Arial", 12.25!)
        Me.LedBal.ForeColor = System.Drawing.Color.White
        Me.LedBal.Location = New System.Drawing.Point(549, 308)
        Me.LedBal.Name = "LedBal"
        Me.LedBal.Size = New System.Drawing.Size(178, 22)
        Me.LedBal.TabIndex = 358
        Me.LedBal.Text = "0"
        Me.LedBal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.Teal
        Me.Button9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button9.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button9.FlatAppearance.BorderSize = 0
        Me.Button9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.ForeColor = System.Drawing.Color.White
        Me.Button9.Image = CType(resources.GetObject("Button9.Image"), System.Drawing.Image)
        Me.Button9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button9.Location = New System.Drawing.Point(9, 8)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(45, 32)
        Me.Button9.TabIndex = 354
        Me.Button9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button9.UseVisualStyleBackColor = False
        '
        'ItemSearchModeComboBox
        '
        Me.ItemSearchModeComboBox.BackColor = System.Drawing.Color.White
        Me.ItemSearchModeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ItemSearchModeComboBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ItemSearchModeComboBox.ForeColor = System.Drawing.Color.Black
        Me.ItemSearchModeComboBox.FormattingEnabled = True
        Me.ItemSearchModeComboBox.Items.AddRange(New Object() {"Search By Name", "Search By ID", "Search By Mobile"})
        Me.ItemSearchModeComboBox.Location = New System.Drawing.Point(598, 14)
        Me.ItemSearchModeComboBox.Name = "ItemSearchModeComboBox"
        Me.ItemSearchModeComboBox.Size = New System.Drawing.Size(122, 21)
        Me.ItemSearchModeComboBox.TabIndex = 352
        '
        'SearchText2
        '
        Me.SearchText2.Font = New System.Drawing.Font("Arial", 15.75!)
        Me.SearchText2.Location = New System.Drawing.Point(54, 8)
        Me.SearchText2.Name = "SearchText2"
        Me.SearchText2.Size = New System.Drawing.Size(673, 32)
        Me.SearchText2.TabIndex = 353
        '
        'LedgerDescriptionTextBox1
        '
        Me.LedgerDescriptionTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerNamesMasterBindingSource, "LedgerDescription", True))
        Me.LedgerDescriptionTextBox1.Location = New System.Drawing.Point(275, 308)
        Me.LedgerDescriptionTextBox1.Multiline = True
        Me.LedgerDescriptionTextBox1.Name = "LedgerDescriptionTextBox1"
        Me.LedgerDescriptionTextBox1.Size = New System.Drawing.Size(268, 54)
        Me.LedgerDescriptionTextBox1.TabIndex = 6
        '
        'LedgerAddressTextBox1
        '
        Me.LedgerAddressTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerNamesMasterBindingSource, "LedgerAddress", True))
        Me.LedgerAddressTextBox1.Location = New System.Drawing.Point(8, 345)
        Me.LedgerAddressTextBox1.Multiline = True
        Me.LedgerAddressTextBox1.Name = "LedgerAddressTextBox1"
        Me.LedgerAddressTextBox1.Size = New System.Drawing.Size(264, 53)
        Me.LedgerAddressTextBox1.TabIndex = 4
        '
        'LedgerNamesMasterDataGridView
        '
        Me.LedgerNamesMasterDataGridView.AllowUserToAddRows = False
        Me.LedgerNamesMasterDataGridView.AllowUserToDeleteRows = False
        Me.LedgerNamesMasterDataGridView.AutoGenerateColumns = False
        Me.LedgerNamesMasterDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.LedgerNamesMasterDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        Me.LedgerNamesMasterDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.LedgerNamesMasterDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LedgerNamesMasterDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.LedgerTct02})
        Me.LedgerNamesMasterDataGridView.DataSource = Me.LedgerNamesMasterBindingSource
        Me.LedgerNamesMasterDataGridView.Location = New System.Drawing.Point(8, 46)
        Me.LedgerNamesMasterDataGridView.Name = "LedgerNamesMasterDataGridView"
        Me.LedgerNamesMasterDataGridView.ReadOnly = True
        Me.LedgerNamesMasterDataGridView.RowHeadersVisible = False
        Me.LedgerNamesMasterDataGridView.RowTemplate.DefaultCellStyle.ForeColor = System.Drawing.Color.Black
        Me.LedgerNamesMasterDataGridView.RowTemplate.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.Teal
        Me.LedgerNamesMasterDataGridView.RowTemplate.DefaultCellStyle.SelectionForeColor = System.Drawing.Color.White
        Me.LedgerNamesMasterDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.LedgerNamesMasterDataGridView.Size = New System.Drawing.Size(719, 243)
        Me.LedgerNamesMasterDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        Me.DataGridViewTextBoxColumn1.Width = 150
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "LedgerName"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 250
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "LedgerID"
        Me.DataGridViewTextBoxColumn3.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 175
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "LedgerAddress"
        Me.DataGridViewTextBoxColumn4.HeaderText = "LedgerAddress"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Visible = False
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "LedgerType"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Group"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 125
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "LedgerDescription"
        Me.DataGridViewTextBoxColumn6.HeaderText = "LedgerDescription"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Visible = False
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "LedgerLimits"
        Me.DataGridViewTextBoxColumn7.HeaderText = "LedgerLimits"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Visible = False
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "LedgerACGroup"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Account Group"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Visible = False
        Me.DataGridViewTextBoxColumn8.Width = 150
        '
        'LedgerTct02
        '
        Me.LedgerTct02.DataPropertyName = "LedgerTct02"
        Me.LedgerTct02.HeaderText = "Mobile"
        Me.LedgerTct02.Name = "LedgerTct02"
        Me.LedgerTct02.ReadOnly = True
        Me.LedgerTct02.Width = 125
        '
        'TabPage2
        '
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage2.Controls.Add(Label21)
        Me.TabPage2.Controls.Add(Me.TaxReg)
        Me.TabPage2.Controls.Add(Me.UnderCombo)
        Me.TabPage2.Controls.Add(Me.LedgerTypeCombo)
        Me.TabPage2.Controls.Add(Label19)
        Me.TabPage2.Controls.Add(Label18)
        Me.TabPage2.Controls.Add(Me.LinkLabel1)
        Me.TabPage2.Controls.Add(Me.TextBox5)
        Me.TabPage2.Controls.Add(Label16)
        Me.TabPage2.Controls.Add(Me.Panel1)
        Me.TabPage2.Controls.Add(Me.LedgerNamesMasterDataGridView1)
        Me.TabPage2.Controls.Add(Label3)
        Me.TabPage2.Controls.Add(Label4)
        Me.TabPage2.Controls.Add(Label5)
        Me.TabPage2.Controls.Add(Label7)
        Me.TabPage2.Controls.Add(Me.SaveBtn)
        Me.TabPage2.Controls.Add(Me.TextBox4)
        Me.TabPage2.Controls.Add(Me.TextBox3)
        Me.TabPage2.Controls.Add(Me.TextBox2)
        Me.TabPage2.Controls.Add(Me.TextBox1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(743, 403)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Create New Head"
        '
        'TaxReg
        '
        Me.TaxReg.Location = New System.Drawing.Point(11, 112)
        Me.TaxReg.Name = "TaxReg"
        Me.TaxReg.Size = New System.Drawing.Size(344, 20)
        Me.TaxReg.TabIndex = 3
        '
        'UnderCombo
        '
        Me.UnderCombo.DataSource = Me.LedgerTypeMasterBindingSource
        Me.UnderCombo.DisplayMember = "LedgerType"
        Me.UnderCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UnderCombo.Enabled = False
        Me.UnderCombo.FormattingEnabled = True
        Me.UnderCombo.Location = New System.Drawing.Point(188, 224)
        Me.UnderCombo.Name = "UnderCombo"
        Me.UnderCombo.Size = New System.Drawing.Size(167, 21)
        Me.UnderCombo.TabIndex = 6
        '
        'LedgerTypeMasterBindingSource
        '
        Me.LedgerTypeMasterBindingSource.DataMember = "LedgerTypeMaster"
        Me.LedgerTypeMasterBindingSource.DataSource = Me.RPDataDataSet
        '
        'LedgerTypeCombo
        '
        Me.LedgerTypeCombo.DataSource = Me.LedgerTypeMasterBindingSource
        Me.LedgerTypeCombo.DisplayMember = "ACGroup"
        Me.LedgerTypeCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LedgerTypeCombo.Enabled = False
        Me.LedgerTypeCombo.FormattingEnabled = True
        Me.LedgerTypeCombo.Location = New System.Drawing.Point(9, 224)
        Me.LedgerTypeCombo.Name = "LedgerTypeCombo"
        Me.LedgerTypeCombo.Size = New System.Drawing.Size(168, 21)
        Me.LedgerTypeCombo.TabIndex = 5
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(117, 210)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(63, 13)
        Me.LinkLabel1.TabIndex = 335
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Create New"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(205, 70)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(150, 20)
        Me.TextBox5.TabIndex = 2
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(LedTaxNoLabel)
        Me.Panel1.Controls.Add(Me.LedTaxNoTextBox)
        Me.Panel1.Controls.Add(LedgerType2Label)
        Me.Panel1.Controls.Add(Me.LedgerType2TextBox)
        Me.Panel1.Controls.Add(Label17)
        Me.Panel1.Controls.Add(Me.LedgerTct02TextBox)
        Me.Panel1.Controls.Add(LedgerACGroupLabel)
        Me.Panel1.Controls.Add(Me.LedgerACGroupTextBox)
        Me.Panel1.Controls.Add(IDLabel)
        Me.Panel1.Controls.Add(Me.IDTextBox)
        Me.Panel1.Controls.Add(LedgerNameLabel)
        Me.Panel1.Controls.Add(Me.LedgerNameTextBox)
        Me.Panel1.Controls.Add(LedgerIDLabel)
        Me.Panel1.Controls.Add(Me.LedgerIDTextBox)
        Me.Panel1.Controls.Add(LedgerAddressLabel)
        Me.Panel1.Controls.Add(Me.LedgerAddressTextBox)
        Me.Panel1.Controls.Add(LedgerTypeLabel)
        Me.Panel1.Controls.Add(Me.LedgerTypeTextBox)
        Me.Panel1.Controls.Add(LedgerDescriptionLabel)
        Me.Panel1.Controls.Add(Me.LedgerDescriptionTextBox)
        Me.Panel1.Controls.Add(LedgerLimitsLabel)
        Me.Panel1.Controls.Add(Me.LedgerLimitsTextBox)
        Me.Panel1.Location = New System.Drawing.Point(461, 13)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(105, 12)
        Me.Panel1.TabIndex = 60
        '
        'LedTaxNoTextBox
        '
        Me.LedTaxNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerNamesMasterBindingSource, "LedTaxNo", True))
        Me.LedTaxNoTextBox.Location = New System.Drawing.Point(121, 296)
        Me.LedTaxNoTextBox.Name = "LedTaxNoTextBox"
        Me.LedTaxNoTextBox.Size = New System.Drawing.Size(220, 20)
        Me.LedTaxNoTextBox.TabIndex = 336
        '
        'LedgerType2TextBox
        '
        Me.LedgerType2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerNamesMasterBindingSource, "LedgerType2", True))
        Me.LedgerType2TextBox.Location = New System.Drawing.Point(121, 270)
        Me.LedgerType2TextBox.Name = "LedgerType2TextBox"
        Me.LedgerType2TextBox.Size = New System.Drawing.Size(150, 20)
        Me.LedgerType2TextBox.TabIndex = 335
        '
        'LedgerTct02TextBox
        '
        Me.LedgerTct02TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerNamesMasterBindingSource, "LedgerTct02", True))
        Me.LedgerTct02TextBox.Location = New System.Drawing.Point(121, 243)
        Me.LedgerTct02TextBox.Name = "LedgerTct02TextBox"
        Me.LedgerTct02TextBox.Size = New System.Drawing.Size(150, 20)
        Me.LedgerTct02TextBox.TabIndex = 2
        '
        'LedgerACGroupTextBox
        '
        Me.LedgerACGroupTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerNamesMasterBindingSource, "LedgerACGroup", True))
        Me.LedgerACGroupTextBox.Location = New System.Drawing.Point(121, 136)
        Me.LedgerACGroupTextBox.Name = "LedgerACGroupTextBox"
        Me.LedgerACGroupTextBox.Size = New System.Drawing.Size(220, 20)
        Me.LedgerACGroupTextBox.TabIndex = 47
        '
        'IDTextBox
        '
        Me.IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerNamesMasterBindingSource, "ID", True))
        Me.IDTextBox.Location = New System.Drawing.Point(121, 32)
        Me.IDTextBox.Name = "IDTextBox"
        Me.IDTextBox.Size = New System.Drawing.Size(220, 20)
        Me.IDTextBox.TabIndex = 30
        '
        'LedgerNameTextBox
        '
        Me.LedgerNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerNamesMasterBindingSource, "LedgerName", True))
        Me.LedgerNameTextBox.Location = New System.Drawing.Point(121, 58)
        Me.LedgerNameTextBox.Name = "LedgerNameTextBox"
        Me.LedgerNameTextBox.Size = New System.Drawing.Size(220, 20)
        Me.LedgerNameTextBox.TabIndex = 32
        '
        'LedgerIDTextBox
        '
        Me.LedgerIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerNamesMasterBindingSource, "LedgerID", True))
        Me.LedgerIDTextBox.Location = New System.Drawing.Point(121, 84)
        Me.LedgerIDTextBox.Name = "LedgerIDTextBox"
        Me.LedgerIDTextBox.Size = New System.Drawing.Size(220, 20)
        Me.LedgerIDTextBox.TabIndex = 34
        '
        'LedgerAddressTextBox
        '
        Me.LedgerAddressTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerNamesMasterBindingSource, "LedgerAddress", True))
        Me.LedgerAddressTextBox.Location = New System.Drawing.Point(121, 110)
        Me.LedgerAddressTextBox.Name = "LedgerAddressTextBox"
        Me.LedgerAddressTextBox.Size = New System.Drawing.Size(220, 20)
        Me.LedgerAddressTextBox.TabIndex = 36
        '
        'LedgerTypeTextBox
        '
        Me.LedgerTypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerNamesMasterBindingSource, "LedgerType", True))
        Me.LedgerTypeTextBox.Location = New System.Drawing.Point(121, 163)
        Me.LedgerTypeTextBox.Name = "LedgerTypeTextBox"
        Me.LedgerTypeTextBox.Size = New System.Drawing.Size(220, 20)
        Me.LedgerTypeTextBox.TabIndex = 38
        '
        'LedgerDescriptionTextBox
        '
        Me.LedgerDescriptionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerNamesMasterBindingSource, "LedgerDescription", True))
        Me.LedgerDescriptionTextBox.Location = New System.Drawing.Point(121, 189)
        Me.LedgerDescriptionTextBox.Name = "LedgerDescriptionTextBox"
        Me.LedgerDescriptionTextBox.Size = New System.Drawing.Size(220, 20)
        Me.LedgerDescriptionTextBox.TabIndex = 40
        '
        'LedgerLimitsTextBox
        '
        Me.LedgerLimitsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerNamesMasterBindingSource, "LedgerLimits", True))
        Me.LedgerLimitsTextBox.Location = New System.Drawing.Point(121, 215)
        Me.LedgerLimitsTextBox.Name = "LedgerLimitsTextBox"
        Me.LedgerLimitsTextBox.Size = New System.Drawing.Size(220, 20)
        Me.LedgerLimitsTextBox.TabIndex = 42
        '
        'LedgerNamesMasterDataGridView1
        '
        Me.LedgerNamesMasterDataGridView1.AllowUserToAddRows = False
        Me.LedgerNamesMasterDataGridView1.AllowUserToDeleteRows = False
        Me.LedgerNamesMasterDataGridView1.AutoGenerateColumns = False
        Me.LedgerNamesMasterDataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.LedgerNamesMasterDataGridView1.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        Me.LedgerNamesMasterDataGridView1.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.LedgerNamesMasterDataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LedgerNamesMasterDataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.LedgerName, Me.LedgerID})
        Me.LedgerNamesMasterDataGridView1.DataSource = Me.LedgerNamesMasterBindingSource1
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.Teal
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.LedgerNamesMasterDataGridView1.DefaultCellStyle = DataGridViewCellStyle1
        Me.LedgerNamesMasterDataGridView1.Location = New System.Drawing.Point(371, 31)
        Me.LedgerNamesMasterDataGridView1.Name = "LedgerNamesMasterDataGridView1"
        Me.LedgerNamesMasterDataGridView1.ReadOnly = True
        Me.LedgerNamesMasterDataGridView1.RowHeadersVisible = False
        Me.LedgerNamesMasterDataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.LedgerNamesMasterDataGridView1.Size = New System.Drawing.Size(351, 348)
        Me.LedgerNamesMasterDataGridView1.TabIndex = 331
        '
        'LedgerNamesMasterBindingSource1
        '
        Me.LedgerNamesMasterBindingSource1.DataMember = "LedgerNamesMaster"
        Me.LedgerNamesMasterBindingSource1.DataSource = Me.RPDataDataSet
        '
        'SaveBtn
        '
        Me.SaveBtn.BackColor = System.Drawing.Color.Teal
        Me.SaveBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.SaveBtn.FlatAppearance.BorderSize = 0
        Me.SaveBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.SaveBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.SaveBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SaveBtn.ForeColor = System.Drawing.Color.White
        Me.SaveBtn.Location = New System.Drawing.Point(12, 351)
        Me.SaveBtn.Name = "SaveBtn"
        Me.SaveBtn.Size = New System.Drawing.Size(344, 28)
        Me.SaveBtn.TabIndex = 8
        Me.SaveBtn.Text = "Save"
        Me.SaveBtn.UseVisualStyleBackColor = False
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(10, 265)
        Me.TextBox4.Multiline = True
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(345, 67)
        Me.TextBox4.TabIndex = 7
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(10, 154)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(345, 49)
        Me.TextBox3.TabIndex = 4
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(10, 70)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(189, 20)
        Me.TextBox2.TabIndex = 1
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(10, 31)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(345, 20)
        Me.TextBox1.TabIndex = 0
        '
        'TabPage3
        '
        Me.TabPage3.AutoScroll = True
        Me.TabPage3.Controls.Add(LedTaxNoLabel2)
        Me.TabPage3.Controls.Add(Me.LedTaxNoTextBox2)
        Me.TabPage3.Controls.Add(Me.ComboBox5)
        Me.TabPage3.Controls.Add(Me.ComboBox2)
        Me.TabPage3.Controls.Add(LedgerTct03Label1)
        Me.TabPage3.Controls.Add(Me.LedgerTct02TextBox1)
        Me.TabPage3.Controls.Add(LedgerTct01Label1)
        Me.TabPage3.Controls.Add(Me.Panel4)
        Me.TabPage3.Controls.Add(Me.DataGridView1)
        Me.TabPage3.Controls.Add(Me.Button1)
        Me.TabPage3.Controls.Add(LedgerNameLabel1)
        Me.TabPage3.Controls.Add(Me.LedgerNameTextBox1)
        Me.TabPage3.Controls.Add(LedgerIDLabel1)
        Me.TabPage3.Controls.Add(Me.LedgerIDTextBox1)
        Me.TabPage3.Controls.Add(LedgerAddressLabel2)
        Me.TabPage3.Controls.Add(Me.LedgerAddressTextBox2)
        Me.TabPage3.Controls.Add(LedgerTypeLabel1)
        Me.TabPage3.Controls.Add(LedgerDescriptionLabel2)
        Me.TabPage3.Controls.Add(Me.LedgerDescriptionTextBox2)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(743, 403)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Edit Head"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'LedTaxNoTextBox2
        '
        Me.LedTaxNoTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerNamesMasterBindingSource, "LedTaxNo", True))
        Me.LedTaxNoTextBox2.Location = New System.Drawing.Point(12, 116)
        Me.LedTaxNoTextBox2.Name = "LedTaxNoTextBox2"
        Me.LedTaxNoTextBox2.Size = New System.Drawing.Size(362, 20)
        Me.LedTaxNoTextBox2.TabIndex = 3
        '
        'ComboBox5
        '
        Me.ComboBox5.DataSource = Me.LedgerTypeMasterBindingSource
        Me.ComboBox5.DisplayMember = "LedgerType"
        Me.ComboBox5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox5.Enabled = False
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Location = New System.Drawing.Point(200, 237)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(174, 21)
        Me.ComboBox5.TabIndex = 6
        '
        'ComboBox2
        '
        Me.ComboBox2.DataSource = Me.LedgerTypeMasterBindingSource
        Me.ComboBox2.DisplayMember = "ACGroup"
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(11, 237)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(183, 21)
        Me.ComboBox2.TabIndex = 5
        '
        'LedgerTct02TextBox1
        '
        Me.LedgerTct02TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerNamesMasterBindingSource, "LedgerTct02", True))
        Me.LedgerTct02TextBox1.Location = New System.Drawing.Point(206, 72)
        Me.LedgerTct02TextBox1.Name = "LedgerTct02TextBox1"
        Me.LedgerTct02TextBox1.Size = New System.Drawing.Size(168, 20)
        Me.LedgerTct02TextBox1.TabIndex = 2
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.ViewPermissionclose)
        Me.Panel4.Location = New System.Drawing.Point(399, 6)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(104, 15)
        Me.Panel4.TabIndex = 323
        '
        'ViewPermissionclose
        '
        Me.ViewPermissionclose.Location = New System.Drawing.Point(26, 33)
        Me.ViewPermissionclose.Name = "ViewPermissionclose"
        Me.ViewPermissionclose.Size = New System.Drawing.Size(49, 20)
        Me.ViewPermissionclose.TabIndex = 319
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        Me.DataGridView1.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10})
        Me.DataGridView1.DataSource = Me.LedgerNamesMasterBindingSource1
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Teal
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView1.Location = New System.Drawing.Point(380, 27)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(351, 359)
        Me.DataGridView1.TabIndex = 332
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Teal
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(12, 358)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(362, 28)
        Me.Button1.TabIndex = 8
        Me.Button1.Text = "Save"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'LedgerNameTextBox1
        '
        Me.LedgerNameTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerNamesMasterBindingSource, "LedgerName", True))
        Me.LedgerNameTextBox1.Location = New System.Drawing.Point(12, 29)
        Me.LedgerNameTextBox1.Name = "LedgerNameTextBox1"
        Me.LedgerNameTextBox1.Size = New System.Drawing.Size(362, 20)
        Me.LedgerNameTextBox1.TabIndex = 0
        '
        'LedgerIDTextBox1
        '
        Me.LedgerIDTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerNamesMasterBindingSource, "LedgerID", True))
        Me.LedgerIDTextBox1.Location = New System.Drawing.Point(12, 72)
        Me.LedgerIDTextBox1.Name = "LedgerIDTextBox1"
        Me.LedgerIDTextBox1.Size = New System.Drawing.Size(190, 20)
        Me.LedgerIDTextBox1.TabIndex = 1
        '
        'LedgerAddressTextBox2
        '
        Me.LedgerAddressTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerNamesMasterBindingSource, "LedgerAddress", True))
        Me.LedgerAddressTextBox2.Location = New System.Drawing.Point(12, 164)
        Me.LedgerAddressTextBox2.Multiline = True
        Me.LedgerAddressTextBox2.Name = "LedgerAddressTextBox2"
        Me.LedgerAddressTextBox2.Size = New System.Drawing.Size(362, 50)
        Me.LedgerAddressTextBox2.TabIndex = 4
        '
        'LedgerDescriptionTextBox2
        '
        Me.LedgerDescriptionTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerNamesMasterBindingSource, "LedgerDescription", True))
        Me.LedgerDescriptionTextBox2.Location = New System.Drawing.Point(12, 279)
        Me.LedgerDescriptionTextBox2.Multiline = True
        Me.LedgerDescriptionTextBox2.Name = "LedgerDescriptionTextBox2"
        Me.LedgerDescriptionTextBox2.Size = New System.Drawing.Size(362, 66)
        Me.LedgerDescriptionTextBox2.TabIndex = 7
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Button2)
        Me.TabPage4.Controls.Add(LedgerNameLabel3)
        Me.TabPage4.Controls.Add(Me.LedgerNameTextBox3)
        Me.TabPage4.Location = New System.Drawing.Point(4, 25)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(743, 403)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Delete Head"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Teal
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(368, 219)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(210, 28)
        Me.Button2.TabIndex = 53
        Me.Button2.Text = "Delete"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'LedgerNameTextBox3
        '
        Me.LedgerNameTextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerNamesMasterBindingSource, "LedgerName", True))
        Me.LedgerNameTextBox3.Enabled = False
        Me.LedgerNameTextBox3.Location = New System.Drawing.Point(189, 184)
        Me.LedgerNameTextBox3.Name = "LedgerNameTextBox3"
        Me.LedgerNameTextBox3.Size = New System.Drawing.Size(389, 20)
        Me.LedgerNameTextBox3.TabIndex = 1
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Label20)
        Me.TabPage5.Controls.Add(Me.NarrationTxt)
        Me.TabPage5.Controls.Add(Label1)
        Me.TabPage5.Controls.Add(Me.VcNoTxt)
        Me.TabPage5.Controls.Add(Me.Button3)
        Me.TabPage5.Controls.Add(Me.Button6)
        Me.TabPage5.Controls.Add(Label10)
        Me.TabPage5.Controls.Add(Label9)
        Me.TabPage5.Controls.Add(Label6)
        Me.TabPage5.Controls.Add(Me.DateTimePicker1)
        Me.TabPage5.Controls.Add(Me.LedgerMasterDataGridView1)
        Me.TabPage5.Controls.Add(Me.CrTxt)
        Me.TabPage5.Controls.Add(Me.DrTxt)
        Me.TabPage5.Controls.Add(LedgerNameLabel4)
        Me.TabPage5.Controls.Add(Me.LedgerNameTextBox4)
        Me.TabPage5.Location = New System.Drawing.Point(4, 25)
        Me.TabPage5.Margin = New System.Windows.Forms.Padding(2)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(2)
        Me.TabPage5.Size = New System.Drawing.Size(743, 403)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Opening"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'NarrationTxt
        '
        Me.NarrationTxt.Location = New System.Drawing.Point(134, 86)
        Me.NarrationTxt.Margin = New System.Windows.Forms.Padding(2)
        Me.NarrationTxt.Name = "NarrationTxt"
        Me.NarrationTxt.Size = New System.Drawing.Size(455, 20)
        Me.NarrationTxt.TabIndex = 56
        '
        'VcNoTxt
        '
        Me.VcNoTxt.Location = New System.Drawing.Point(22, 86)
        Me.VcNoTxt.Margin = New System.Windows.Forms.Padding(2)
        Me.VcNoTxt.Name = "VcNoTxt"
        Me.VcNoTxt.Size = New System.Drawing.Size(108, 20)
        Me.VcNoTxt.TabIndex = 54
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Teal
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(703, 121)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(35, 25)
        Me.Button3.TabIndex = 53
        Me.Button3.Text = "Del"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.Teal
        Me.Button6.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button6.FlatAppearance.BorderSize = 0
        Me.Button6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.Location = New System.Drawing.Point(593, 45)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(106, 61)
        Me.Button6.TabIndex = 52
        Me.Button6.Text = "Add"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(22, 46)
        Me.DateTimePicker1.Margin = New System.Windows.Forms.Padding(2)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(132, 20)
        Me.DateTimePicker1.TabIndex = 6
        '
        'LedgerMasterDataGridView1
        '
        Me.LedgerMasterDataGridView1.AllowUserToAddRows = False
        Me.LedgerMasterDataGridView1.AllowUserToDeleteRows = False
        Me.LedgerMasterDataGridView1.AutoGenerateColumns = False
        Me.LedgerMasterDataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.LedgerMasterDataGridView1.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        Me.LedgerMasterDataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LedgerMasterDataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn78, Me.DataGridViewTextBoxColumn20, Me.LedNarration, Me.LedTypeHD, Me.LedVno, Me.SettleStaus})
        Me.LedgerMasterDataGridView1.DataSource = Me.LedgerMasterBindingSource1
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.Teal
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.LedgerMasterDataGridView1.DefaultCellStyle = DataGridViewCellStyle3
        Me.LedgerMasterDataGridView1.Location = New System.Drawing.Point(22, 121)
        Me.LedgerMasterDataGridView1.Margin = New System.Windows.Forms.Padding(2)
        Me.LedgerMasterDataGridView1.Name = "LedgerMasterDataGridView1"
        Me.LedgerMasterDataGridView1.ReadOnly = True
        Me.LedgerMasterDataGridView1.RowHeadersVisible = False
        Me.LedgerMasterDataGridView1.RowTemplate.Height = 35
        Me.LedgerMasterDataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.LedgerMasterDataGridView1.Size = New System.Drawing.Size(678, 228)
        Me.LedgerMasterDataGridView1.TabIndex = 5
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "LedDate"
        DataGridViewCellStyle4.Format = "d"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn13.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "LedName"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Head"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Width = 250
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "LedVtype"
        Me.DataGridViewTextBoxColumn14.HeaderText = "LedVtype"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.Visible = False
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "LedDebit"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "N2"
        DataGridViewCellStyle5.NullValue = "0"
        Me.DataGridViewTextBoxColumn16.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn16.HeaderText = "Dr"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "LedCredit"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N2"
        DataGridViewCellStyle6.NullValue = "0"
        Me.DataGridViewTextBoxColumn17.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn17.HeaderText = "Cr"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        '
        'DataGridViewTextBoxColumn78
        '
        Me.DataGridViewTextBoxColumn78.DataPropertyName = "LedTypeHD"
        Me.DataGridViewTextBoxColumn78.HeaderText = "LedTypeHD"
        Me.DataGridViewTextBoxColumn78.Name = "DataGridViewTextBoxColumn78"
        Me.DataGridViewTextBoxColumn78.ReadOnly = True
        Me.DataGridViewTextBoxColumn78.Visible = False
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "LedUser"
        Me.DataGridViewTextBoxColumn20.HeaderText = "LedUser"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        Me.DataGridViewTextBoxColumn20.Visible = False
        '
        'LedNarration
        '
        Me.LedNarration.DataPropertyName = "LedNarration"
        Me.LedNarration.HeaderText = "Narration"
        Me.LedNarration.Name = "LedNarration"
        Me.LedNarration.ReadOnly = True
        '
        'LedTypeHD
        '
        Me.LedTypeHD.DataPropertyName = "LedTypeHD"
        Me.LedTypeHD.HeaderText = "LedTypeHD"
        Me.LedTypeHD.Name = "LedTypeHD"
        Me.LedTypeHD.ReadOnly = True
        Me.LedTypeHD.Visible = False
        '
        'LedVno
        '
        Me.LedVno.DataPropertyName = "LedVno"
        Me.LedVno.HeaderText = "VcNo"
        Me.LedVno.Name = "LedVno"
        Me.LedVno.ReadOnly = True
        '
        'SettleStaus
        '
        Me.SettleStaus.DataPropertyName = "SettleStaus"
        Me.SettleStaus.HeaderText = "SettleStaus"
        Me.SettleStaus.Name = "SettleStaus"
        Me.SettleStaus.ReadOnly = True
        Me.SettleStaus.Visible = False
        '
        'LedgerMasterBindingSource1
        '
        Me.LedgerMasterBindingSource1.DataMember = "LedgerMaster"
        Me.LedgerMasterBindingSource1.DataSource = Me.RPDataDataSet
        '
        'CrTxt
        '
        Me.CrTxt.Location = New System.Drawing.Point(497, 46)
        Me.CrTxt.Margin = New System.Windows.Forms.Padding(2)
        Me.CrTxt.Name = "CrTxt"
        Me.CrTxt.Size = New System.Drawing.Size(92, 20)
        Me.CrTxt.TabIndex = 3
        Me.CrTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DrTxt
        '
        Me.DrTxt.Location = New System.Drawing.Point(401, 46)
        Me.DrTxt.Margin = New System.Windows.Forms.Padding(2)
        Me.DrTxt.Name = "DrTxt"
        Me.DrTxt.Size = New System.Drawing.Size(92, 20)
        Me.DrTxt.TabIndex = 2
        Me.DrTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LedgerNameTextBox4
        '
        Me.LedgerNameTextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerNamesMasterBindingSource, "LedgerName", True))
        Me.LedgerNameTextBox4.Enabled = False
        Me.LedgerNameTextBox4.Location = New System.Drawing.Point(158, 46)
        Me.LedgerNameTextBox4.Margin = New System.Windows.Forms.Padding(2)
        Me.LedgerNameTextBox4.Name = "LedgerNameTextBox4"
        Me.LedgerNameTextBox4.Size = New System.Drawing.Size(238, 20)
        Me.LedgerNameTextBox4.TabIndex = 1
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.GroupBox4)
        Me.TabPage6.Controls.Add(Me.GroupBox3)
        Me.TabPage6.Controls.Add(Me.Button7)
        Me.TabPage6.Location = New System.Drawing.Point(4, 25)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(743, 403)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "CreditLimit"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.LedDiscPerTextBox)
        Me.GroupBox4.Location = New System.Drawing.Point(11, 116)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(119, 53)
        Me.GroupBox4.TabIndex = 344
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Discound %"
        '
        'LedDiscPerTextBox
        '
        Me.LedDiscPerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerNamesMasterBindingSource, "LedDiscPer", True))
        Me.LedDiscPerTextBox.Location = New System.Drawing.Point(6, 19)
        Me.LedDiscPerTextBox.Name = "LedDiscPerTextBox"
        Me.LedDiscPerTextBox.Size = New System.Drawing.Size(100, 20)
        Me.LedDiscPerTextBox.TabIndex = 1
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.LedgerNameTextBox5)
        Me.GroupBox3.Controls.Add(Label15)
        Me.GroupBox3.Controls.Add(Me.LedgerTct01ComboBox)
        Me.GroupBox3.Controls.Add(LedgerLimitsLabel1)
        Me.GroupBox3.Controls.Add(Me.LedgerLimitsTextBox1)
        Me.GroupBox3.Location = New System.Drawing.Point(11, 11)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(311, 90)
        Me.GroupBox3.TabIndex = 343
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Dredit Limit"
        '
        'LedgerNameTextBox5
        '
        Me.LedgerNameTextBox5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerNamesMasterBindingSource, "LedgerName", True))
        Me.LedgerNameTextBox5.Enabled = False
        Me.LedgerNameTextBox5.Location = New System.Drawing.Point(13, 19)
        Me.LedgerNameTextBox5.Name = "LedgerNameTextBox5"
        Me.LedgerNameTextBox5.Size = New System.Drawing.Size(286, 20)
        Me.LedgerNameTextBox5.TabIndex = 341
        Me.LedgerNameTextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LedgerTct01ComboBox
        '
        Me.LedgerTct01ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerNamesMasterBindingSource, "LedgerTct01", True))
        Me.LedgerTct01ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LedgerTct01ComboBox.FormattingEnabled = True
        Me.LedgerTct01ComboBox.Items.AddRange(New Object() {"Allow", "Warn", "Block"})
        Me.LedgerTct01ComboBox.Location = New System.Drawing.Point(165, 56)
        Me.LedgerTct01ComboBox.Name = "LedgerTct01ComboBox"
        Me.LedgerTct01ComboBox.Size = New System.Drawing.Size(134, 21)
        Me.LedgerTct01ComboBox.TabIndex = 339
        '
        'LedgerLimitsTextBox1
        '
        Me.LedgerLimitsTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerNamesMasterBindingSource, "LedgerLimits", True))
        Me.LedgerLimitsTextBox1.Location = New System.Drawing.Point(13, 56)
        Me.LedgerLimitsTextBox1.Name = "LedgerLimitsTextBox1"
        Me.LedgerLimitsTextBox1.Size = New System.Drawing.Size(148, 20)
        Me.LedgerLimitsTextBox1.TabIndex = 338
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.Teal
        Me.Button7.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button7.FlatAppearance.BorderSize = 0
        Me.Button7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.ForeColor = System.Drawing.Color.White
        Me.Button7.Location = New System.Drawing.Point(439, 359)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(286, 28)
        Me.Button7.TabIndex = 342
        Me.Button7.Text = "Save"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'ListBox3
        '
        Me.ListBox3.DataSource = Me.LedgerNamesMasterBindingSource1
        Me.ListBox3.DisplayMember = "LedgerID"
        Me.ListBox3.Enabled = False
        Me.ListBox3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox3.FormattingEnabled = True
        Me.ListBox3.ItemHeight = 17
        Me.ListBox3.Location = New System.Drawing.Point(1066, 328)
        Me.ListBox3.Name = "ListBox3"
        Me.ListBox3.Size = New System.Drawing.Size(168, 55)
        Me.ListBox3.TabIndex = 329
        '
        'ListBox4
        '
        Me.ListBox4.DataSource = Me.LedgerNamesMasterBindingSource1
        Me.ListBox4.DisplayMember = "LedgerName"
        Me.ListBox4.Enabled = False
        Me.ListBox4.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox4.FormattingEnabled = True
        Me.ListBox4.ItemHeight = 17
        Me.ListBox4.Location = New System.Drawing.Point(1063, 255)
        Me.ListBox4.Name = "ListBox4"
        Me.ListBox4.Size = New System.Drawing.Size(171, 55)
        Me.ListBox4.TabIndex = 328
        '
        'ListBox2
        '
        Me.ListBox2.DataSource = Me.LedgerNamesMasterBindingSource1
        Me.ListBox2.DisplayMember = "LedgerID"
        Me.ListBox2.Enabled = False
        Me.ListBox2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.ItemHeight = 17
        Me.ListBox2.Location = New System.Drawing.Point(1004, 438)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(168, 21)
        Me.ListBox2.TabIndex = 325
        '
        'ListBox1
        '
        Me.ListBox1.DataSource = Me.LedgerNamesMasterBindingSource1
        Me.ListBox1.DisplayMember = "LedgerName"
        Me.ListBox1.Enabled = False
        Me.ListBox1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 17
        Me.ListBox1.Location = New System.Drawing.Point(1004, 392)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(171, 21)
        Me.ListBox1.TabIndex = 324
        '
        'ComboBox4
        '
        Me.ComboBox4.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBox4.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox4.DataSource = Me.LedgerNamesMasterBindingSource
        Me.ComboBox4.DisplayMember = "LedgerID"
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Location = New System.Drawing.Point(17, 92)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(204, 21)
        Me.ComboBox4.TabIndex = 2
        '
        'ComboBox3
        '
        Me.ComboBox3.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBox3.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox3.DataSource = Me.LedgerNamesMasterBindingSource
        Me.ComboBox3.DisplayMember = "LedgerName"
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(17, 36)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(344, 21)
        Me.ComboBox3.TabIndex = 1
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(HeadTypeLabel)
        Me.Panel3.Controls.Add(Me.HeadTypeTextBox)
        Me.Panel3.Controls.Add(PRSourceLabel)
        Me.Panel3.Controls.Add(Me.PRSourceTextBox)
        Me.Panel3.Controls.Add(Me.PRCount)
        Me.Panel3.Controls.Add(PRLedgerLabel)
        Me.Panel3.Controls.Add(Me.PRLedgerTextBox)
        Me.Panel3.Controls.Add(Me.PmrRcptMainDataGridView)
        Me.Panel3.Controls.Add(MSPartyLabel)
        Me.Panel3.Controls.Add(Me.MSPartyTextBox)
        Me.Panel3.Controls.Add(Me.MainSingleCound)
        Me.Panel3.Controls.Add(Me.maincount)
        Me.Panel3.Controls.Add(Me.MainSingleDataGridView)
        Me.Panel3.Controls.Add(MPartyLabel)
        Me.Panel3.Controls.Add(LedgerIDLabel2)
        Me.Panel3.Controls.Add(Me.MPartyTextBox)
        Me.Panel3.Controls.Add(Me.LedgerIDTextBox2)
        Me.Panel3.Controls.Add(Me.MainDataGridView)
        Me.Panel3.Controls.Add(LedgerNameLabel2)
        Me.Panel3.Controls.Add(Me.ledgercount)
        Me.Panel3.Controls.Add(Me.LedgerNameTextBox2)
        Me.Panel3.Controls.Add(LedNameLabel)
        Me.Panel3.Controls.Add(Me.LedNameTextBox)
        Me.Panel3.Controls.Add(Me.LedgerMasterDataGridView)
        Me.Panel3.Location = New System.Drawing.Point(1196, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(105, 10)
        Me.Panel3.TabIndex = 57
        '
        'HeadTypeTextBox
        '
        Me.HeadTypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PmrRcptMainBindingSource, "HeadType", True))
        Me.HeadTypeTextBox.Location = New System.Drawing.Point(81, 506)
        Me.HeadTypeTextBox.Name = "HeadTypeTextBox"
        Me.HeadTypeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.HeadTypeTextBox.TabIndex = 62
        '
        'PmrRcptMainBindingSource
        '
        Me.PmrRcptMainBindingSource.DataMember = "PmrRcptMain"
        Me.PmrRcptMainBindingSource.DataSource = Me.RPDataDataSet
        '
        'PRSourceTextBox
        '
        Me.PRSourceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PmrRcptMainBindingSource, "PRSource", True))
        Me.PRSourceTextBox.Location = New System.Drawing.Point(81, 480)
        Me.PRSourceTextBox.Name = "PRSourceTextBox"
        Me.PRSourceTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PRSourceTextBox.TabIndex = 61
        '
        'PRCount
        '
        Me.PRCount.Location = New System.Drawing.Point(300, 461)
        Me.PRCount.Name = "PRCount"
        Me.PRCount.Size = New System.Drawing.Size(98, 20)
        Me.PRCount.TabIndex = 60
        '
        'PRLedgerTextBox
        '
        Me.PRLedgerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PmrRcptMainBindingSource, "PRLedger", True))
        Me.PRLedgerTextBox.Location = New System.Drawing.Point(81, 454)
        Me.PRLedgerTextBox.Name = "PRLedgerTextBox"
        Me.PRLedgerTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PRLedgerTextBox.TabIndex = 59
        '
        'PmrRcptMainDataGridView
        '
        Me.PmrRcptMainDataGridView.AllowUserToAddRows = False
        Me.PmrRcptMainDataGridView.AllowUserToDeleteRows = False
        Me.PmrRcptMainDataGridView.AutoGenerateColumns = False
        Me.PmrRcptMainDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PmrRcptMainDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn95, Me.DataGridViewTextBoxColumn96, Me.DataGridViewTextBoxColumn102})
        Me.PmrRcptMainDataGridView.DataSource = Me.PmrRcptMainBindingSource
        Me.PmrRcptMainDataGridView.Location = New System.Drawing.Point(14, 550)
        Me.PmrRcptMainDataGridView.Name = "PmrRcptMainDataGridView"
        Me.PmrRcptMainDataGridView.ReadOnly = True
        Me.PmrRcptMainDataGridView.Size = New System.Drawing.Size(386, 85)
        Me.PmrRcptMainDataGridView.TabIndex = 58
        '
        'DataGridViewTextBoxColumn95
        '
        Me.DataGridViewTextBoxColumn95.DataPropertyName = "PRLedger"
        Me.DataGridViewTextBoxColumn95.HeaderText = "PRLedger"
        Me.DataGridViewTextBoxColumn95.Name = "DataGridViewTextBoxColumn95"
        Me.DataGridViewTextBoxColumn95.ReadOnly = True
        '
        'DataGridViewTextBoxColumn96
        '
        Me.DataGridViewTextBoxColumn96.DataPropertyName = "PRSource"
        Me.DataGridViewTextBoxColumn96.HeaderText = "PRSource"
        Me.DataGridViewTextBoxColumn96.Name = "DataGridViewTextBoxColumn96"
        Me.DataGridViewTextBoxColumn96.ReadOnly = True
        '
        'DataGridViewTextBoxColumn102
        '
        Me.DataGridViewTextBoxColumn102.DataPropertyName = "HeadType"
        Me.DataGridViewTextBoxColumn102.HeaderText = "HeadType"
        Me.DataGridViewTextBoxColumn102.Name = "DataGridViewTextBoxColumn102"
        Me.DataGridViewTextBoxColumn102.ReadOnly = True
        '
        'MSPartyTextBox
        '
        Me.MSPartyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainSingleBindingSource, "MSParty", True))
        Me.MSPartyTextBox.Location = New System.Drawing.Point(67, 317)
        Me.MSPartyTextBox.Name = "MSPartyTextBox"
        Me.MSPartyTextBox.Size = New System.Drawing.Size(172, 20)
        Me.MSPartyTextBox.TabIndex = 58
        '
        'MainSingleBindingSource
        '
        Me.MainSingleBindingSource.DataMember = "MainSingle"
        Me.MainSingleBindingSource.DataSource = Me.RPDataDataSet
        '
        'MainSingleCound
        '
        Me.MainSingleCound.Location = New System.Drawing.Point(300, 315)
        Me.MainSingleCound.Name = "MainSingleCound"
        Me.MainSingleCound.Size = New System.Drawing.Size(98, 20)
        Me.MainSingleCound.TabIndex = 57
        '
        'maincount
        '
        Me.maincount.Location = New System.Drawing.Point(300, 194)
        Me.maincount.Name = "maincount"
        Me.maincount.Size = New System.Drawing.Size(98, 20)
        Me.maincount.TabIndex = 56
        '
        'MainSingleDataGridView
        '
        Me.MainSingleDataGridView.AllowUserToAddRows = False
        Me.MainSingleDataGridView.AllowUserToDeleteRows = False
        Me.MainSingleDataGridView.AutoGenerateColumns = False
        Me.MainSingleDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MainSingleDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn52, Me.DataGridViewTextBoxColumn53, Me.DataGridViewTextBoxColumn54, Me.DataGridViewTextBoxColumn55, Me.DataGridViewTextBoxColumn56, Me.DataGridViewTextBoxColumn57, Me.DataGridViewTextBoxColumn58, Me.DataGridViewTextBoxColumn59, Me.DataGridViewTextBoxColumn60, Me.DataGridViewTextBoxColumn61, Me.DataGridViewTextBoxColumn62, Me.DataGridViewTextBoxColumn63, Me.DataGridViewTextBoxColumn64, Me.DataGridViewTextBoxColumn65, Me.DataGridViewTextBoxColumn66, Me.DataGridViewTextBoxColumn67, Me.DataGridViewTextBoxColumn68, Me.DataGridViewTextBoxColumn69, Me.DataGridViewTextBoxColumn70, Me.DataGridViewTextBoxColumn71, Me.DataGridViewTextBoxColumn72, Me.DataGridViewTextBoxColumn73, Me.DataGridViewTextBoxColumn74, Me.DataGridViewTextBoxColumn75, Me.DataGridViewTextBoxColumn76})
        Me.MainSingleDataGridView.DataSource = Me.MainSingleBindingSource
        Me.MainSingleDataGridView.Location = New System.Drawing.Point(12, 341)
        Me.MainSingleDataGridView.Name = "MainSingleDataGridView"
        Me.MainSingleDataGridView.ReadOnly = True
        Me.MainSingleDataGridView.Size = New System.Drawing.Size(386, 93)
        Me.MainSingleDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn52
        '
        Me.DataGridViewTextBoxColumn52.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn52.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        Me.DataGridViewTextBoxColumn52.ReadOnly = True
        '
        'DataGridViewTextBoxColumn53
        '
        Me.DataGridViewTextBoxColumn53.DataPropertyName = "MSDate"
        Me.DataGridViewTextBoxColumn53.HeaderText = "MSDate"
        Me.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53"
        Me.DataGridViewTextBoxColumn53.ReadOnly = True
        '
        'DataGridViewTextBoxColumn54
        '
        Me.DataGridViewTextBoxColumn54.DataPropertyName = "MSParty"
        Me.DataGridViewTextBoxColumn54.HeaderText = "MSParty"
        Me.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54"
        Me.DataGridViewTextBoxColumn54.ReadOnly = True
        '
        'DataGridViewTextBoxColumn55
        '
        Me.DataGridViewTextBoxColumn55.DataPropertyName = "MSTottal"
        Me.DataGridViewTextBoxColumn55.HeaderText = "MSTottal"
        Me.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
        Me.DataGridViewTextBoxColumn55.ReadOnly = True
        '
        'DataGridViewTextBoxColumn56
        '
        Me.DataGridViewTextBoxColumn56.DataPropertyName = "MSBillDiscount"
        Me.DataGridViewTextBoxColumn56.HeaderText = "MSBillDiscount"
        Me.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56"
        Me.DataGridViewTextBoxColumn56.ReadOnly = True
        '
        'DataGridViewTextBoxColumn57
        '
        Me.DataGridViewTextBoxColumn57.DataPropertyName = "MSNetAmt"
        Me.DataGridViewTextBoxColumn57.HeaderText = "MSNetAmt"
        Me.DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57"
        Me.DataGridViewTextBoxColumn57.ReadOnly = True
        '
        'DataGridViewTextBoxColumn58
        '
        Me.DataGridViewTextBoxColumn58.DataPropertyName = "MSNarration"
        Me.DataGridViewTextBoxColumn58.HeaderText = "MSNarration"
        Me.DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58"
        Me.DataGridViewTextBoxColumn58.ReadOnly = True
        '
        'DataGridViewTextBoxColumn59
        '
        Me.DataGridViewTextBoxColumn59.DataPropertyName = "MSReference"
        Me.DataGridViewTextBoxColumn59.HeaderText = "MSReference"
        Me.DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59"
        Me.DataGridViewTextBoxColumn59.ReadOnly = True
        '
        'DataGridViewTextBoxColumn60
        '
        Me.DataGridViewTextBoxColumn60.DataPropertyName = "MSLedgerInvNo"
        Me.DataGridViewTextBoxColumn60.HeaderText = "MSLedgerInvNo"
        Me.DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60"
        Me.DataGridViewTextBoxColumn60.ReadOnly = True
        '
        'DataGridViewTextBoxColumn61
        '
        Me.DataGridViewTextBoxColumn61.DataPropertyName = "MSPurInv"
        Me.DataGridViewTextBoxColumn61.HeaderText = "MSPurInv"
        Me.DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61"
        Me.DataGridViewTextBoxColumn61.ReadOnly = True
        '
        'DataGridViewTextBoxColumn62
        '
        Me.DataGridViewTextBoxColumn62.DataPropertyName = "MSVoucherMode"
        Me.DataGridViewTextBoxColumn62.HeaderText = "MSVoucherMode"
        Me.DataGridViewTextBoxColumn62.Name = "DataGridViewTextBoxColumn62"
        Me.DataGridViewTextBoxColumn62.ReadOnly = True
        '
        'DataGridViewTextBoxColumn63
        '
        Me.DataGridViewTextBoxColumn63.DataPropertyName = "MSSalInv"
        Me.DataGridViewTextBoxColumn63.HeaderText = "MSSalInv"
        Me.DataGridViewTextBoxColumn63.Name = "DataGridViewTextBoxColumn63"
        Me.DataGridViewTextBoxColumn63.ReadOnly = True
        '
        'DataGridViewTextBoxColumn64
        '
        Me.DataGridViewTextBoxColumn64.DataPropertyName = "MSMOP"
        Me.DataGridViewTextBoxColumn64.HeaderText = "MSMOP"
        Me.DataGridViewTextBoxColumn64.Name = "DataGridViewTextBoxColumn64"
        Me.DataGridViewTextBoxColumn64.ReadOnly = True
        '
        'DataGridViewTextBoxColumn65
        '
        Me.DataGridViewTextBoxColumn65.DataPropertyName = "MSTime"
        Me.DataGridViewTextBoxColumn65.HeaderText = "MSTime"
        Me.DataGridViewTextBoxColumn65.Name = "DataGridViewTextBoxColumn65"
        Me.DataGridViewTextBoxColumn65.ReadOnly = True
        '
        'DataGridViewTextBoxColumn66
        '
        Me.DataGridViewTextBoxColumn66.DataPropertyName = "MSPricelist"
        Me.DataGridViewTextBoxColumn66.HeaderText = "MSPricelist"
        Me.DataGridViewTextBoxColumn66.Name = "DataGridViewTextBoxColumn66"
        Me.DataGridViewTextBoxColumn66.ReadOnly = True
        '
        'DataGridViewTextBoxColumn67
        '
        Me.DataGridViewTextBoxColumn67.DataPropertyName = "MSCashPayment"
        Me.DataGridViewTextBoxColumn67.HeaderText = "MSCashPayment"
        Me.DataGridViewTextBoxColumn67.Name = "DataGridViewTextBoxColumn67"
        Me.DataGridViewTextBoxColumn67.ReadOnly = True
        '
        'DataGridViewTextBoxColumn68
        '
        Me.DataGridViewTextBoxColumn68.DataPropertyName = "MSBankPayment"
        Me.DataGridViewTextBoxColumn68.HeaderText = "MSBankPayment"
        Me.DataGridViewTextBoxColumn68.Name = "DataGridViewTextBoxColumn68"
        Me.DataGridViewTextBoxColumn68.ReadOnly = True
        '
        'DataGridViewTextBoxColumn69
        '
        Me.DataGridViewTextBoxColumn69.DataPropertyName = "MSUser"
        Me.DataGridViewTextBoxColumn69.HeaderText = "MSUser"
        Me.DataGridViewTextBoxColumn69.Name = "DataGridViewTextBoxColumn69"
        Me.DataGridViewTextBoxColumn69.ReadOnly = True
        '
        'DataGridViewTextBoxColumn70
        '
        Me.DataGridViewTextBoxColumn70.DataPropertyName = "MSInWords"
        Me.DataGridViewTextBoxColumn70.HeaderText = "MSInWords"
        Me.DataGridViewTextBoxColumn70.Name = "DataGridViewTextBoxColumn70"
        Me.DataGridViewTextBoxColumn70.ReadOnly = True
        '
        'DataGridViewTextBoxColumn71
        '
        Me.DataGridViewTextBoxColumn71.DataPropertyName = "MSSymbol"
        Me.DataGridViewTextBoxColumn71.HeaderText = "MSSymbol"
        Me.DataGridViewTextBoxColumn71.Name = "DataGridViewTextBoxColumn71"
        Me.DataGridViewTextBoxColumn71.ReadOnly = True
        '
        'DataGridViewTextBoxColumn72
        '
        Me.DataGridViewTextBoxColumn72.DataPropertyName = "MSQtyTotal"
        Me.DataGridViewTextBoxColumn72.HeaderText = "MSQtyTotal"
        Me.DataGridViewTextBoxColumn72.Name = "DataGridViewTextBoxColumn72"
        Me.DataGridViewTextBoxColumn72.ReadOnly = True
        '
        'DataGridViewTextBoxColumn73
        '
        Me.DataGridViewTextBoxColumn73.DataPropertyName = "MSTaxTotal"
        Me.DataGridViewTextBoxColumn73.HeaderText = "MSTaxTotal"
        Me.DataGridViewTextBoxColumn73.Name = "DataGridViewTextBoxColumn73"
        Me.DataGridViewTextBoxColumn73.ReadOnly = True
        '
        'DataGridViewTextBoxColumn74
        '
        Me.DataGridViewTextBoxColumn74.DataPropertyName = "MSVoucherNote"
        Me.DataGridViewTextBoxColumn74.HeaderText = "MSVoucherNote"
        Me.DataGridViewTextBoxColumn74.Name = "DataGridViewTextBoxColumn74"
        Me.DataGridViewTextBoxColumn74.ReadOnly = True
        '
        'DataGridViewTextBoxColumn75
        '
        Me.DataGridViewTextBoxColumn75.DataPropertyName = "MSInvProfit"
        Me.DataGridViewTextBoxColumn75.HeaderText = "MSInvProfit"
        Me.DataGridViewTextBoxColumn75.Name = "DataGridViewTextBoxColumn75"
        Me.DataGridViewTextBoxColumn75.ReadOnly = True
        '
        'DataGridViewTextBoxColumn76
        '
        Me.DataGridViewTextBoxColumn76.DataPropertyName = "MSCreditPayment"
        Me.DataGridViewTextBoxColumn76.HeaderText = "MSCreditPayment"
        Me.DataGridViewTextBoxColumn76.Name = "DataGridViewTextBoxColumn76"
        Me.DataGridViewTextBoxColumn76.ReadOnly = True
        '
        'MPartyTextBox
        '
        Me.MPartyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainBindingSource, "MParty", True))
        Me.MPartyTextBox.Location = New System.Drawing.Point(54, 194)
        Me.MPartyTextBox.Name = "MPartyTextBox"
        Me.MPartyTextBox.Size = New System.Drawing.Size(100, 20)
        Me.MPartyTextBox.TabIndex = 55
        '
        'MainBindingSource
        '
        Me.MainBindingSource.DataMember = "Main"
        Me.MainBindingSource.DataSource = Me.RPDataDataSet
        '
        'LedgerIDTextBox2
        '
        Me.LedgerIDTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerNamesMasterBindingSource, "LedgerID", True))
        Me.LedgerIDTextBox2.Location = New System.Drawing.Point(214, 15)
        Me.LedgerIDTextBox2.Name = "LedgerIDTextBox2"
        Me.LedgerIDTextBox2.Size = New System.Drawing.Size(100, 20)
        Me.LedgerIDTextBox2.TabIndex = 17
        '
        'MainDataGridView
        '
        Me.MainDataGridView.AllowUserToAddRows = False
        Me.MainDataGridView.AllowUserToDeleteRows = False
        Me.MainDataGridView.AutoGenerateColumns = False
        Me.MainDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MainDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn45, Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn47, Me.DataGridViewTextBoxColumn48, Me.DataGridViewTextBoxColumn49, Me.DataGridViewTextBoxColumn50, Me.DataGridViewTextBoxColumn51})
        Me.MainDataGridView.DataSource = Me.MainBindingSource
        Me.MainDataGridView.Location = New System.Drawing.Point(12, 217)
        Me.MainDataGridView.Name = "MainDataGridView"
        Me.MainDataGridView.ReadOnly = True
        Me.MainDataGridView.Size = New System.Drawing.Size(386, 72)
        Me.MainDataGridView.TabIndex = 54
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn23.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "MDate"
        Me.DataGridViewTextBoxColumn24.HeaderText = "MDate"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "MTime"
        Me.DataGridViewTextBoxColumn25.HeaderText = "MTime"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "MMode"
        Me.DataGridViewTextBoxColumn26.HeaderText = "MMode"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.ReadOnly = True
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "MParty"
        Me.DataGridViewTextBoxColumn27.HeaderText = "MParty"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.ReadOnly = True
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "MItemCode"
        Me.DataGridViewTextBoxColumn28.HeaderText = "MItemCode"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.ReadOnly = True
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "MItemName"
        Me.DataGridViewTextBoxColumn29.HeaderText = "MItemName"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.ReadOnly = True
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "MQty"
        Me.DataGridViewTextBoxColumn30.HeaderText = "MQty"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.ReadOnly = True
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "MUnit"
        Me.DataGridViewTextBoxColumn31.HeaderText = "MUnit"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.ReadOnly = True
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "MPrate"
        Me.DataGridViewTextBoxColumn32.HeaderText = "MPrate"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.ReadOnly = True
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "MSrate"
        Me.DataGridViewTextBoxColumn33.HeaderText = "MSrate"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.ReadOnly = True
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "MWhRate"
        Me.DataGridViewTextBoxColumn34.HeaderText = "MWhRate"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.ReadOnly = True
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "MAmt"
        Me.DataGridViewTextBoxColumn35.HeaderText = "MAmt"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.ReadOnly = True
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "MTax"
        Me.DataGridViewTextBoxColumn36.HeaderText = "MTax"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        Me.DataGridViewTextBoxColumn36.ReadOnly = True
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "MDiscount"
        Me.DataGridViewTextBoxColumn37.HeaderText = "MDiscount"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        Me.DataGridViewTextBoxColumn37.ReadOnly = True
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "MTotalAmt"
        Me.DataGridViewTextBoxColumn38.HeaderText = "MTotalAmt"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        Me.DataGridViewTextBoxColumn38.ReadOnly = True
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "MCostWTax"
        Me.DataGridViewTextBoxColumn39.HeaderText = "MCostWTax"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        Me.DataGridViewTextBoxColumn39.ReadOnly = True
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "MRTWTax"
        Me.DataGridViewTextBoxColumn40.HeaderText = "MRTWTax"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        Me.DataGridViewTextBoxColumn40.ReadOnly = True
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "MWHWTax"
        Me.DataGridViewTextBoxColumn41.HeaderText = "MWHWTax"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        Me.DataGridViewTextBoxColumn41.ReadOnly = True
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "MProfit"
        Me.DataGridViewTextBoxColumn42.HeaderText = "MProfit"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        Me.DataGridViewTextBoxColumn42.ReadOnly = True
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "MBillDiscount"
        Me.DataGridViewTextBoxColumn43.HeaderText = "MBillDiscount"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        Me.DataGridViewTextBoxColumn43.ReadOnly = True
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "MNarration"
        Me.DataGridViewTextBoxColumn44.HeaderText = "MNarration"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        Me.DataGridViewTextBoxColumn44.ReadOnly = True
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "MRefrence"
        Me.DataGridViewTextBoxColumn45.HeaderText = "MRefrence"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        Me.DataGridViewTextBoxColumn45.ReadOnly = True
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.DataPropertyName = "MUser"
        Me.DataGridViewTextBoxColumn46.HeaderText = "MUser"
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        Me.DataGridViewTextBoxColumn46.ReadOnly = True
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "MVoucherMode"
        Me.DataGridViewTextBoxColumn47.HeaderText = "MVoucherMode"
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        Me.DataGridViewTextBoxColumn47.ReadOnly = True
        '
        'DataGridViewTextBoxColumn48
        '
        Me.DataGridViewTextBoxColumn48.DataPropertyName = "MPurInv"
        Me.DataGridViewTextBoxColumn48.HeaderText = "MPurInv"
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        Me.DataGridViewTextBoxColumn48.ReadOnly = True
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.DataPropertyName = "MSalInv"
        Me.DataGridViewTextBoxColumn49.HeaderText = "MSalInv"
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        Me.DataGridViewTextBoxColumn49.ReadOnly = True
        '
        'DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.DataPropertyName = "MSLNo"
        Me.DataGridViewTextBoxColumn50.HeaderText = "MSLNo"
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        Me.DataGridViewTextBoxColumn50.ReadOnly = True
        '
        'DataGridViewTextBoxColumn51
        '
        Me.DataGridViewTextBoxColumn51.DataPropertyName = "MMOP"
        Me.DataGridViewTextBoxColumn51.HeaderText = "MMOP"
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        Me.DataGridViewTextBoxColumn51.ReadOnly = True
        '
        'ledgercount
        '
        Me.ledgercount.Location = New System.Drawing.Point(187, 79)
        Me.ledgercount.Name = "ledgercount"
        Me.ledgercount.Size = New System.Drawing.Size(98, 20)
        Me.ledgercount.TabIndex = 54
        '
        'LedgerNameTextBox2
        '
        Me.LedgerNameTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerNamesMasterBindingSource, "LedgerName", True))
        Me.LedgerNameTextBox2.Location = New System.Drawing.Point(108, 35)
        Me.LedgerNameTextBox2.Name = "LedgerNameTextBox2"
        Me.LedgerNameTextBox2.Size = New System.Drawing.Size(100, 20)
        Me.LedgerNameTextBox2.TabIndex = 16
        '
        'LedNameTextBox
        '
        Me.LedNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerMasterBindingSource, "LedName", True))
        Me.LedNameTextBox.Location = New System.Drawing.Point(81, 79)
        Me.LedNameTextBox.Name = "LedNameTextBox"
        Me.LedNameTextBox.Size = New System.Drawing.Size(100, 20)
        Me.LedNameTextBox.TabIndex = 53
        '
        'LedgerMasterBindingSource
        '
        Me.LedgerMasterBindingSource.DataMember = "LedgerMaster"
        Me.LedgerMasterBindingSource.DataSource = Me.RPDataDataSet
        '
        'LedgerMasterDataGridView
        '
        Me.LedgerMasterDataGridView.AllowUserToAddRows = False
        Me.LedgerMasterDataGridView.AllowUserToDeleteRows = False
        Me.LedgerMasterDataGridView.AutoGenerateColumns = False
        Me.LedgerMasterDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LedgerMasterDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn11})
        Me.LedgerMasterDataGridView.DataSource = Me.LedgerMasterBindingSource
        Me.LedgerMasterDataGridView.Location = New System.Drawing.Point(12, 105)
        Me.LedgerMasterDataGridView.Name = "LedgerMasterDataGridView"
        Me.LedgerMasterDataGridView.ReadOnly = True
        Me.LedgerMasterDataGridView.Size = New System.Drawing.Size(359, 80)
        Me.LedgerMasterDataGridView.TabIndex = 52
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "LedName"
        Me.DataGridViewTextBoxColumn11.HeaderText = "LedName"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'ACGroupMasterBindingSource
        '
        Me.ACGroupMasterBindingSource.DataMember = "ACGroupMaster"
        Me.ACGroupMasterBindingSource.DataSource = Me.RPDataDataSet
        '
        'ACGroupMasterTableAdapter
        '
        Me.ACGroupMasterTableAdapter.ClearBeforeFill = True
        '
        'LedgerTypeMasterTableAdapter
        '
        Me.LedgerTypeMasterTableAdapter.ClearBeforeFill = True
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Teal
        Me.Panel2.Controls.Add(Me.Switch)
        Me.Panel2.Controls.Add(Me.Button5)
        Me.Panel2.Controls.Add(Me.TittleHead)
        Me.Panel2.Controls.Add(Me.Button4)
        Me.Panel2.Location = New System.Drawing.Point(-1, -1)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(946, 45)
        Me.Panel2.TabIndex = 175
        '
        'Switch
        '
        Me.Switch.BackColor = System.Drawing.Color.Teal
        Me.Switch.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Switch.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Switch.FlatAppearance.BorderSize = 0
        Me.Switch.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Switch.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Switch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Switch.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Switch.ForeColor = System.Drawing.Color.White
        Me.Switch.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Switch.Location = New System.Drawing.Point(630, 8)
        Me.Switch.Name = "Switch"
        Me.Switch.Size = New System.Drawing.Size(201, 30)
        Me.Switch.TabIndex = 335
        Me.Switch.Text = "Shift"
        Me.Switch.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Switch.UseVisualStyleBackColor = False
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
        Me.Button5.TabIndex = 191
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.UseVisualStyleBackColor = False
        '
        'TittleHead
        '
        Me.TittleHead.AutoSize = True
        Me.TittleHead.Font = New System.Drawing.Font("Arial", 15.75!)
        Me.TittleHead.ForeColor = System.Drawing.Color.White
        Me.TittleHead.Location = New System.Drawing.Point(53, 11)
        Me.TittleHead.Name = "TittleHead"
        Me.TittleHead.Size = New System.Drawing.Size(59, 24)
        Me.TittleHead.TabIndex = 45
        Me.TittleHead.Text = "Head"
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
        Me.Button4.Location = New System.Drawing.Point(842, 0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(104, 45)
        Me.Button4.TabIndex = 41
        Me.Button4.Text = "X"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape2.BorderColor = System.Drawing.Color.Teal
        Me.RectangleShape2.BorderWidth = 6
        Me.RectangleShape2.Location = New System.Drawing.Point(1197, 30)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(26, 25)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(943, 468)
        Me.ShapeContainer1.TabIndex = 176
        Me.ShapeContainer1.TabStop = False
        '
        'LedgerMasterTableAdapter
        '
        Me.LedgerMasterTableAdapter.ClearBeforeFill = True
        '
        'MainTableAdapter
        '
        Me.MainTableAdapter.ClearBeforeFill = True
        '
        'ViewPerTimer
        '
        Me.ViewPerTimer.Interval = 1
        '
        'MainSingleTableAdapter
        '
        Me.MainSingleTableAdapter.ClearBeforeFill = True
        '
        'PmrRcptMainTableAdapter
        '
        Me.PmrRcptMainTableAdapter.ClearBeforeFill = True
        '
        'LedgerTypeTextBox1
        '
        Me.LedgerTypeTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerNamesMasterBindingSource, "LedgerType", True))
        Me.LedgerTypeTextBox1.Location = New System.Drawing.Point(1030, 30)
        Me.LedgerTypeTextBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.LedgerTypeTextBox1.Name = "LedgerTypeTextBox1"
        Me.LedgerTypeTextBox1.Size = New System.Drawing.Size(158, 20)
        Me.LedgerTypeTextBox1.TabIndex = 1
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Teal
        Me.Panel5.Controls.Add(Me.ShortKeyTxt)
        Me.Panel5.Controls.Add(Me.ShortKeysBtn)
        Me.Panel5.Controls.Add(Me.CrLimitBtn)
        Me.Panel5.Controls.Add(Me.AttachBtn)
        Me.Panel5.Controls.Add(Me.OpeningBtn)
        Me.Panel5.Controls.Add(Me.DeleteBtn)
        Me.Panel5.Controls.Add(Me.EditBtn)
        Me.Panel5.Controls.Add(Me.NewBtn)
        Me.Panel5.Controls.Add(Me.HomeBtn)
        Me.Panel5.Location = New System.Drawing.Point(-1, 43)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(185, 425)
        Me.Panel5.TabIndex = 330
        '
        'ShortKeyTxt
        '
        Me.ShortKeyTxt.Location = New System.Drawing.Point(69, 363)
        Me.ShortKeyTxt.Multiline = True
        Me.ShortKeyTxt.Name = "ShortKeyTxt"
        Me.ShortKeyTxt.Size = New System.Drawing.Size(97, 31)
        Me.ShortKeyTxt.TabIndex = 380
        Me.ShortKeyTxt.Text = "F1- Home" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "F2- Edit" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "F6-Save" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "F3-New" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "F5-Delete" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Enter - Mov" &
    "e To Next Tab" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ESC : Close"
        Me.ShortKeyTxt.Visible = False
        '
        'ShortKeysBtn
        '
        Me.ShortKeysBtn.BackColor = System.Drawing.Color.Transparent
        Me.ShortKeysBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ShortKeysBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ShortKeysBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.ShortKeysBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.ShortKeysBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ShortKeysBtn.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShortKeysBtn.ForeColor = System.Drawing.Color.White
        Me.ShortKeysBtn.Location = New System.Drawing.Point(4, 399)
        Me.ShortKeysBtn.Name = "ShortKeysBtn"
        Me.ShortKeysBtn.Size = New System.Drawing.Size(103, 23)
        Me.ShortKeysBtn.TabIndex = 379
        Me.ShortKeysBtn.Text = "Short Keys"
        Me.ShortKeysBtn.UseVisualStyleBackColor = False
        '
        'CrLimitBtn
        '
        Me.CrLimitBtn.BackColor = System.Drawing.Color.Teal
        Me.CrLimitBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CrLimitBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.CrLimitBtn.FlatAppearance.BorderSize = 0
        Me.CrLimitBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.CrLimitBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.CrLimitBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CrLimitBtn.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CrLimitBtn.ForeColor = System.Drawing.Color.White
        Me.CrLimitBtn.Image = CType(resources.GetObject("CrLimitBtn.Image"), System.Drawing.Image)
        Me.CrLimitBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CrLimitBtn.Location = New System.Drawing.Point(1, 324)
        Me.CrLimitBtn.Name = "CrLimitBtn"
        Me.CrLimitBtn.Size = New System.Drawing.Size(195, 50)
        Me.CrLimitBtn.TabIndex = 333
        Me.CrLimitBtn.Text = "          More"
        Me.CrLimitBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CrLimitBtn.UseVisualStyleBackColor = False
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
        Me.AttachBtn.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AttachBtn.ForeColor = System.Drawing.Color.White
        Me.AttachBtn.Image = CType(resources.GetObject("AttachBtn.Image"), System.Drawing.Image)
        Me.AttachBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.AttachBtn.Location = New System.Drawing.Point(1, 269)
        Me.AttachBtn.Name = "AttachBtn"
        Me.AttachBtn.Size = New System.Drawing.Size(195, 50)
        Me.AttachBtn.TabIndex = 332
        Me.AttachBtn.Text = "          Attach Doc"
        Me.AttachBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.AttachBtn.UseVisualStyleBackColor = False
        '
        'OpeningBtn
        '
        Me.OpeningBtn.BackColor = System.Drawing.Color.Teal
        Me.OpeningBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.OpeningBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.OpeningBtn.FlatAppearance.BorderSize = 0
        Me.OpeningBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.OpeningBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.OpeningBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OpeningBtn.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpeningBtn.ForeColor = System.Drawing.Color.White
        Me.OpeningBtn.Image = CType(resources.GetObject("OpeningBtn.Image"), System.Drawing.Image)
        Me.OpeningBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.OpeningBtn.Location = New System.Drawing.Point(1, 214)
        Me.OpeningBtn.Name = "OpeningBtn"
        Me.OpeningBtn.Size = New System.Drawing.Size(195, 50)
        Me.OpeningBtn.TabIndex = 331
        Me.OpeningBtn.Text = "          Opening"
        Me.OpeningBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.OpeningBtn.UseVisualStyleBackColor = False
        '
        'DeleteBtn
        '
        Me.DeleteBtn.BackColor = System.Drawing.Color.Teal
        Me.DeleteBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.DeleteBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.DeleteBtn.FlatAppearance.BorderSize = 0
        Me.DeleteBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.DeleteBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.DeleteBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DeleteBtn.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeleteBtn.ForeColor = System.Drawing.Color.White
        Me.DeleteBtn.Image = CType(resources.GetObject("DeleteBtn.Image"), System.Drawing.Image)
        Me.DeleteBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DeleteBtn.Location = New System.Drawing.Point(1, 159)
        Me.DeleteBtn.Name = "DeleteBtn"
        Me.DeleteBtn.Size = New System.Drawing.Size(195, 50)
        Me.DeleteBtn.TabIndex = 330
        Me.DeleteBtn.Text = "          Delete"
        Me.DeleteBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DeleteBtn.UseVisualStyleBackColor = False
        '
        'EditBtn
        '
        Me.EditBtn.BackColor = System.Drawing.Color.Teal
        Me.EditBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.EditBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.EditBtn.FlatAppearance.BorderSize = 0
        Me.EditBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.EditBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.EditBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EditBtn.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditBtn.ForeColor = System.Drawing.Color.White
        Me.EditBtn.Image = CType(resources.GetObject("EditBtn.Image"), System.Drawing.Image)
        Me.EditBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.EditBtn.Location = New System.Drawing.Point(1, 107)
        Me.EditBtn.Name = "EditBtn"
        Me.EditBtn.Size = New System.Drawing.Size(195, 50)
        Me.EditBtn.TabIndex = 190
        Me.EditBtn.Text = "          Edit"
        Me.EditBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.EditBtn.UseVisualStyleBackColor = False
        '
        'NewBtn
        '
        Me.NewBtn.BackColor = System.Drawing.Color.Teal
        Me.NewBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.NewBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.NewBtn.FlatAppearance.BorderSize = 0
        Me.NewBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.NewBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.NewBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NewBtn.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewBtn.ForeColor = System.Drawing.Color.White
        Me.NewBtn.Image = CType(resources.GetObject("NewBtn.Image"), System.Drawing.Image)
        Me.NewBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.NewBtn.Location = New System.Drawing.Point(1, 55)
        Me.NewBtn.Name = "NewBtn"
        Me.NewBtn.Size = New System.Drawing.Size(195, 50)
        Me.NewBtn.TabIndex = 189
        Me.NewBtn.Text = "          New"
        Me.NewBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.NewBtn.UseVisualStyleBackColor = False
        '
        'HomeBtn
        '
        Me.HomeBtn.BackColor = System.Drawing.Color.Teal
        Me.HomeBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HomeBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.HomeBtn.FlatAppearance.BorderSize = 0
        Me.HomeBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.HomeBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.HomeBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HomeBtn.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HomeBtn.ForeColor = System.Drawing.Color.White
        Me.HomeBtn.Image = CType(resources.GetObject("HomeBtn.Image"), System.Drawing.Image)
        Me.HomeBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HomeBtn.Location = New System.Drawing.Point(1, 3)
        Me.HomeBtn.Name = "HomeBtn"
        Me.HomeBtn.Size = New System.Drawing.Size(195, 50)
        Me.HomeBtn.TabIndex = 188
        Me.HomeBtn.Text = "          Home"
        Me.HomeBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HomeBtn.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ComboBox4)
        Me.GroupBox1.Controls.Add(Label8)
        Me.GroupBox1.Controls.Add(Me.ComboBox3)
        Me.GroupBox1.Controls.Add(Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(1195, 111)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(93, 15)
        Me.GroupBox1.TabIndex = 331
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "old search"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(LedgerNameLabel5)
        Me.GroupBox2.Controls.Add(Me.TotCr)
        Me.GroupBox2.Controls.Add(Me.LedgerNameTextBox6)
        Me.GroupBox2.Controls.Add(Me.TotDr)
        Me.GroupBox2.Controls.Add(Me.LedgerMasterDataGridView2)
        Me.GroupBox2.Location = New System.Drawing.Point(969, 267)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(166, 17)
        Me.GroupBox2.TabIndex = 332
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "LedgerBalance"
        '
        'TotCr
        '
        Me.TotCr.Location = New System.Drawing.Point(266, 195)
        Me.TotCr.Name = "TotCr"
        Me.TotCr.Size = New System.Drawing.Size(156, 20)
        Me.TotCr.TabIndex = 2
        '
        'LedgerNameTextBox6
        '
        Me.LedgerNameTextBox6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerNamesMasterBindingSource, "LedgerName", True))
        Me.LedgerNameTextBox6.Location = New System.Drawing.Point(94, 226)
        Me.LedgerNameTextBox6.Name = "LedgerNameTextBox6"
        Me.LedgerNameTextBox6.Size = New System.Drawing.Size(100, 20)
        Me.LedgerNameTextBox6.TabIndex = 1
        '
        'TotDr
        '
        Me.TotDr.Location = New System.Drawing.Point(266, 159)
        Me.TotDr.Name = "TotDr"
        Me.TotDr.Size = New System.Drawing.Size(156, 20)
        Me.TotDr.TabIndex = 1
        '
        'LedgerMasterDataGridView2
        '
        Me.LedgerMasterDataGridView2.AutoGenerateColumns = False
        Me.LedgerMasterDataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LedgerMasterDataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn79, Me.DataGridViewTextBoxColumn80})
        Me.LedgerMasterDataGridView2.DataSource = Me.LedgerMasterBindingSource2
        Me.LedgerMasterDataGridView2.Location = New System.Drawing.Point(24, 19)
        Me.LedgerMasterDataGridView2.Name = "LedgerMasterDataGridView2"
        Me.LedgerMasterDataGridView2.Size = New System.Drawing.Size(399, 130)
        Me.LedgerMasterDataGridView2.TabIndex = 0
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "LedName"
        Me.DataGridViewTextBoxColumn19.HeaderText = "LedName"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        '
        'DataGridViewTextBoxColumn79
        '
        Me.DataGridViewTextBoxColumn79.DataPropertyName = "LedDebit"
        Me.DataGridViewTextBoxColumn79.HeaderText = "LedDebit"
        Me.DataGridViewTextBoxColumn79.Name = "DataGridViewTextBoxColumn79"
        '
        'DataGridViewTextBoxColumn80
        '
        Me.DataGridViewTextBoxColumn80.DataPropertyName = "LedCredit"
        Me.DataGridViewTextBoxColumn80.HeaderText = "LedCredit"
        Me.DataGridViewTextBoxColumn80.Name = "DataGridViewTextBoxColumn80"
        '
        'LedgerMasterBindingSource2
        '
        Me.LedgerMasterBindingSource2.DataMember = "LedgerMaster"
        Me.LedgerMasterBindingSource2.DataSource = Me.RPDataDataSet
        '
        'ComboBox1
        '
        Me.ComboBox1.DataSource = Me.LedgerNamesMasterBindingSource
        Me.ComboBox1.DisplayMember = "LedgerType"
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Enabled = False
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(969, 212)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(148, 21)
        Me.ComboBox1.TabIndex = 344
        '
        'GroupName
        '
        Me.GroupName.Location = New System.Drawing.Point(1052, 64)
        Me.GroupName.Name = "GroupName"
        Me.GroupName.Size = New System.Drawing.Size(111, 20)
        Me.GroupName.TabIndex = 345
        '
        'LedgerTypeTextBox2
        '
        Me.LedgerTypeTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerNamesMasterBindingSource, "LedgerType", True))
        Me.LedgerTypeTextBox2.Location = New System.Drawing.Point(969, 103)
        Me.LedgerTypeTextBox2.Name = "LedgerTypeTextBox2"
        Me.LedgerTypeTextBox2.Size = New System.Drawing.Size(100, 20)
        Me.LedgerTypeTextBox2.TabIndex = 1
        '
        'LedgerACGroupTextBox1
        '
        Me.LedgerACGroupTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerNamesMasterBindingSource, "LedgerACGroup", True))
        Me.LedgerACGroupTextBox1.Location = New System.Drawing.Point(969, 140)
        Me.LedgerACGroupTextBox1.Name = "LedgerACGroupTextBox1"
        Me.LedgerACGroupTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.LedgerACGroupTextBox1.TabIndex = 1
        '
        'LedgerType2TextBox1
        '
        Me.LedgerType2TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerNamesMasterBindingSource1, "LedgerType2", True))
        Me.LedgerType2TextBox1.Location = New System.Drawing.Point(969, 179)
        Me.LedgerType2TextBox1.Name = "LedgerType2TextBox1"
        Me.LedgerType2TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.LedgerType2TextBox1.TabIndex = 1
        '
        'LedTaxNoTextBox3
        '
        Me.LedTaxNoTextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerNamesMasterBindingSource, "LedTaxNo", True))
        Me.LedTaxNoTextBox3.Location = New System.Drawing.Point(1109, 160)
        Me.LedTaxNoTextBox3.Name = "LedTaxNoTextBox3"
        Me.LedTaxNoTextBox3.Size = New System.Drawing.Size(100, 20)
        Me.LedTaxNoTextBox3.TabIndex = 1
        '
        'LedgerName
        '
        Me.LedgerName.DataPropertyName = "LedgerName"
        Me.LedgerName.HeaderText = "Name"
        Me.LedgerName.Name = "LedgerName"
        Me.LedgerName.ReadOnly = True
        Me.LedgerName.Width = 175
        '
        'LedgerID
        '
        Me.LedgerID.DataPropertyName = "LedgerID"
        Me.LedgerID.HeaderText = "ID"
        Me.LedgerID.Name = "LedgerID"
        Me.LedgerID.ReadOnly = True
        Me.LedgerID.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.LedgerID.Width = 150
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "LedgerName"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Width = 175
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "LedgerID"
        Me.DataGridViewTextBoxColumn10.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn10.Width = 150
        '
        'LedgerFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(943, 468)
        Me.Controls.Add(LedTaxNoLabel3)
        Me.Controls.Add(Me.LedTaxNoTextBox3)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(LedgerType2Label1)
        Me.Controls.Add(Me.LedgerType2TextBox1)
        Me.Controls.Add(LedgerACGroupLabel1)
        Me.Controls.Add(Me.LedgerACGroupTextBox1)
        Me.Controls.Add(LedgerTypeLabel3)
        Me.Controls.Add(Me.LedgerTypeTextBox2)
        Me.Controls.Add(Me.GroupName)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Label12)
        Me.Controls.Add(Me.ListBox2)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Label11)
        Me.Controls.Add(Label14)
        Me.Controls.Add(Me.ListBox4)
        Me.Controls.Add(Label13)
        Me.Controls.Add(Me.ListBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(LedgerTypeLabel2)
        Me.Controls.Add(Me.LedgerTypeTextBox1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.LedgerNamesMasterBindingNavigator)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "LedgerFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ledger"
        CType(Me.RPDataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerNamesMasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerNamesMasterBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LedgerNamesMasterBindingNavigator.ResumeLayout(False)
        Me.LedgerNamesMasterBindingNavigator.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.LedgerNamesMasterDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.LedgerTypeMasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.LedgerNamesMasterDataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerNamesMasterBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        CType(Me.LedgerMasterDataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerMasterBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.PmrRcptMainBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PmrRcptMainDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainSingleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainSingleDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerMasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerMasterDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ACGroupMasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.LedgerMasterDataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerMasterBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
