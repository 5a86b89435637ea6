<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainTransaction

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
        Dim VcNoLabel As System.Windows.Forms.Label
        Dim DateLabel As System.Windows.Forms.Label
        Dim TimeLabel As System.Windows.Forms.Label
        Dim ReferLabel As System.Windows.Forms.Label
        Dim PricelistLabel As System.Windows.Forms.Label
        Dim TaxNoLabel As System.Windows.Forms.Label
        Dim DiscPerLabel As System.Windows.Forms.Label
        Dim MLineDescriptionLabel As System.Windows.Forms.Label
        Dim GrossLabel As System.Windows.Forms.Label
        Dim DiscountLabel As System.Windows.Forms.Label
        Dim TaxLabel As System.Windows.Forms.Label
        Dim ExtraLabel As System.Windows.Forms.Label
        Dim NetLabel As System.Windows.Forms.Label
        Dim PartyTxtLabel As System.Windows.Forms.Label
        Dim StatusLabel As System.Windows.Forms.Label
        Dim VoucherModeLabel As System.Windows.Forms.Label
        Me.RPDataDataSet = New RetailPlus.RPDataDataSet()
        Me.MainBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MainBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.MainBindingSource3 = New System.Windows.Forms.BindingSource(Me.components)
        Me.MainBindingSource4 = New System.Windows.Forms.BindingSource(Me.components)
        Me.MainSingleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MainSingleBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.MainLastINVBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ItemMasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UnitConversionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LedgerNamesMasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LedgerNamesMasterBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.LedgerNamesMasterBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.LedgerMasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LedgerMasterBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.LedgerMasterBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.InvtitleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BVSettlementTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.BVSettlementTableAdapter()
        Me.InvtitleTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.InvtitleTableAdapter()
        Me.ItemMasterTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.ItemMasterTableAdapter()
        Me.LedgerMasterTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.LedgerMasterTableAdapter()
        Me.LedgerNamesMasterTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.LedgerNamesMasterTableAdapter()
        Me.MainLastINVTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.MainLastINVTableAdapter()
        Me.MainSingleTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.MainSingleTableAdapter()
        Me.MainTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.MainTableAdapter()
        Me.UnitConversionTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.UnitConversionTableAdapter()
        Me.TableAdapterManager = New RetailPlus.RPDataDataSetTableAdapters.TableAdapterManager()
        Me.RefreshTimer = New System.Windows.Forms.Timer(Me.components)
        Me.SavingTimer = New System.Windows.Forms.Timer(Me.components)
        Me.negstkchk = New System.Windows.Forms.Timer(Me.components)
        Me.NextingTimer = New System.Windows.Forms.Timer(Me.components)
        Me.EnterTimer = New System.Windows.Forms.Timer(Me.components)
        Me.inwordsseperatetimer = New System.Windows.Forms.Timer(Me.components)
        Me.ViewPerTimer = New System.Windows.Forms.Timer(Me.components)
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.TittleHead = New System.Windows.Forms.Label()
        Me.RefresshBtn = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.VcNoMain = New System.Windows.Forms.TextBox()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.DatePicMain = New System.Windows.Forms.DateTimePicker()
        Me.TimePicMain = New System.Windows.Forms.DateTimePicker()
        Me.ReferMain = New System.Windows.Forms.TextBox()
        Me.PricelistCombo = New System.Windows.Forms.ComboBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.PartyMain = New System.Windows.Forms.Label()
        Me.TaxNoTXT = New System.Windows.Forms.TextBox()
        Me.DiscPerTxt = New System.Windows.Forms.TextBox()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.EmployeeMain = New System.Windows.Forms.ComboBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.ItemSearchModeComboBox = New System.Windows.Forms.ComboBox()
        Me.SearchText2 = New System.Windows.Forms.TextBox()
        Me.AddtoLitBtn = New System.Windows.Forms.Button()
        Me.PrvDeal = New System.Windows.Forms.Button()
        Me.QtyDisplay = New System.Windows.Forms.Button()
        Me.TouchButton = New System.Windows.Forms.Button()
        Me.MainDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn66 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn65 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MTime = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MPurInv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MVoucherMode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MRefrence = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MParty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn64 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MUser = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MMode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MMOP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MCusTxt01 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MUnitPriceWithOutTax = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MNarration = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MBatchNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MCusDt01 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MMRP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MTaxNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MRack = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MManufactureerer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MDiscTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SmartSerchGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn199 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn200 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn201 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn202 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn203 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn204 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn205 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn206 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn207 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn208 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn209 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn210 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn211 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitConversionDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn212 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn213 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn214 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn215 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn216 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MLineDescriptionTextBox = New System.Windows.Forms.TextBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.MarrationMain = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.DiscountAmtCon = New System.Windows.Forms.TextBox()
        Me.TotalBillAmt = New System.Windows.Forms.TextBox()
        Me.PurBillDiscountTextBox = New System.Windows.Forms.TextBox()
        Me.TotalTaxTxt = New System.Windows.Forms.TextBox()
        Me.ExtraAccBtn = New System.Windows.Forms.Label()
        Me.BillAmountNet = New System.Windows.Forms.Label()
        Me.SaveButn = New System.Windows.Forms.Button()
        Me.FormStrip = New System.Windows.Forms.Panel()
        Me.RefreshBtn = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.ExtraAcc = New System.Windows.Forms.Button()
        Me.ProcessingBtn = New System.Windows.Forms.Button()
        Me.BllSettleBtn = New System.Windows.Forms.Button()
        Me.DocumentBtn = New System.Windows.Forms.Button()
        Me.ShowProBtn = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.OpenCashBtn = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.CalcBtn = New System.Windows.Forms.Button()
        Me.ShortKeysBtn = New System.Windows.Forms.Button()
        Me.ItemPannel = New System.Windows.Forms.Panel()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.VcnoSearch = New System.Windows.Forms.TextBox()
        Me.OkSearchBtn = New System.Windows.Forms.Button()
        Me.EAPnl = New System.Windows.Forms.GroupBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.LedgerHeadCmbo = New System.Windows.Forms.ComboBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.PlMinCmbo = New System.Windows.Forms.ComboBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.ExAccAmtTxt = New System.Windows.Forms.TextBox()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.DiscountBtn = New System.Windows.Forms.Button()
        Me.RoundOffBtn = New System.Windows.Forms.Button()
        Me.LedgerMasterDataGridView1 = New System.Windows.Forms.DataGridView()
        Me.LedVno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn187 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn188 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn189 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn191 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn192 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedNarration = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.ProcessGrp = New System.Windows.Forms.GroupBox()
        Me.PartyTxt = New System.Windows.Forms.TextBox()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.StatusCombo = New System.Windows.Forms.ComboBox()
        Me.VoucherModeCombo = New System.Windows.Forms.ComboBox()
        Me.FindBtn = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.ProcessGridMainSingle = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn217 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn218 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn219 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn220 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn221 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn222 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProcessGridMain = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn223 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn224 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn225 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn226 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn227 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn228 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn229 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn230 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn231 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn232 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn233 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn234 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn235 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn236 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn237 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn238 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn239 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn240 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn241 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn242 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn243 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn244 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn245 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn246 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn247 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn248 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn249 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn250 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn251 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn252 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn253 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProcessBtn = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.WidthSNoTextBox = New System.Windows.Forms.TextBox()
        Me.WidthItemCodeTextBox = New System.Windows.Forms.TextBox()
        Me.WidthItemNameTextBox = New System.Windows.Forms.TextBox()
        Me.WidthQtyTextBox = New System.Windows.Forms.TextBox()
        Me.WidthUnitTextBox = New System.Windows.Forms.TextBox()
        Me.WidthCostTextBox = New System.Windows.Forms.TextBox()
        Me.WidthSalesPriceTextBox = New System.Windows.Forms.TextBox()
        Me.WidthTaxPersendageTextBox = New System.Windows.Forms.TextBox()
        Me.WidthTaxAmtTextBox = New System.Windows.Forms.TextBox()
        Me.WidthTotalTaxTextBox = New System.Windows.Forms.TextBox()
        Me.WidthTaxPerItemTextBox = New System.Windows.Forms.TextBox()
        Me.WidthWithOutTaxAmtTextBox = New System.Windows.Forms.TextBox()
        Me.WidthWithTaxAmtTextBox = New System.Windows.Forms.TextBox()
        Me.WidthItemDiscountTextBox = New System.Windows.Forms.TextBox()
        Me.WidthWithOutTaxTotalTextBox = New System.Windows.Forms.TextBox()
        Me.WidthTotalAmtTextBox = New System.Windows.Forms.TextBox()
        Me.WidthProfitPerItemTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.NegetiveQtyProcessTextBox = New System.Windows.Forms.TextBox()
        Me.ZeroValueItemEntryTextBox = New System.Windows.Forms.TextBox()
        Me.EditCostRateTextBox = New System.Windows.Forms.TextBox()
        Me.EditSalesRateTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.ChaingingVoucherDateAndTimeTextBox = New System.Windows.Forms.TextBox()
        Me.ZeroValueVoucherTextBox = New System.Windows.Forms.TextBox()
        Me.BillDiscountTextBox = New System.Windows.Forms.TextBox()
        Me.RestrictRePrintTextBox = New System.Windows.Forms.TextBox()
        Me.PrintPreviewOnSaveTextBox = New System.Windows.Forms.TextBox()
        Me.LastInvNoTextBox = New System.Windows.Forms.TextBox()
        Me.UpdateItemHead_Cost_SalesPrice_TextBox = New System.Windows.Forms.TextBox()
        Me.Setting1TextBox = New System.Windows.Forms.TextBox()
        Me.Setting2TextBox = New System.Windows.Forms.TextBox()
        Me.Setting3TextBox = New System.Windows.Forms.TextBox()
        Me.MainLastINVDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn254 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn255 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn256 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn257 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn258 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn259 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn260 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn261 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn262 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn263 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn264 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn265 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn266 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn267 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn268 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn269 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn270 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn271 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn272 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn273 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn274 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn275 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn276 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn277 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn278 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn279 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn280 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn281 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn282 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn283 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.TotalInTxt = New System.Windows.Forms.TextBox()
        Me.TotalOutTxt = New System.Windows.Forms.TextBox()
        Me.AvailableQtyTxt = New System.Windows.Forms.Label()
        Me.QTYOkTxt = New System.Windows.Forms.TextBox()
        Me.smsno = New System.Windows.Forms.TextBox()
        Me.COUNT = New System.Windows.Forms.TextBox()
        Me.intexlxt = New System.Windows.Forms.TextBox()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.MainDataGridView2 = New System.Windows.Forms.DataGridView()
        Me.MItemCodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MItemNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MQtyOutDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MQtyInDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.AverageCostTxt = New System.Windows.Forms.TextBox()
        Me.avgtotaltxt = New System.Windows.Forms.TextBox()
        Me.avgqtytxt = New System.Windows.Forms.TextBox()
        Me.AvgCostingGrid = New System.Windows.Forms.DataGridView()
        Me.MDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MItemCodeDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MQtyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MPrateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MTotalAmtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.FullAmtTxt = New System.Windows.Forms.TextBox()
        Me.LenTextBox = New System.Windows.Forms.TextBox()
        Me.LoadLetterTxt = New System.Windows.Forms.TextBox()
        Me.RightTextBox = New System.Windows.Forms.TextBox()
        Me.finddot = New System.Windows.Forms.TextBox()
        Me.MajorTxt = New System.Windows.Forms.TextBox()
        Me.MinorTxt = New System.Windows.Forms.TextBox()
        Me.InWordsMajorTxt = New System.Windows.Forms.TextBox()
        Me.InWordsMinor = New System.Windows.Forms.TextBox()
        Me.InWords = New System.Windows.Forms.TextBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.INOUTText = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.ViewPermissionclose = New System.Windows.Forms.TextBox()
        Me.MSMOPTextBox = New System.Windows.Forms.TextBox()
        Me.MSDiscountPerTextBox = New System.Windows.Forms.TextBox()
        Me.InvTittleTextBox = New System.Windows.Forms.TextBox()
        Me.ItemCodeTextBox = New System.Windows.Forms.TextBox()
        Me.ItemConversionTextBox = New System.Windows.Forms.TextBox()
        Me.ItemCodeTextBox1 = New System.Windows.Forms.TextBox()
        Me.SearchQty = New System.Windows.Forms.TextBox()
        Me.TotalQty = New System.Windows.Forms.TextBox()
        Me.DiscountPerQty = New System.Windows.Forms.TextBox()
        Me.COUNTa = New System.Windows.Forms.TextBox()
        Me.intexlxta = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.ListBox1a = New System.Windows.Forms.ListBox()
        Me.ShortKeyTxt = New System.Windows.Forms.TextBox()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.EATotalPLS = New System.Windows.Forms.TextBox()
        Me.TotalMins = New System.Windows.Forms.TextBox()
        Me.EABalns = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.CLDrTot = New System.Windows.Forms.TextBox()
        Me.CLCRTot = New System.Windows.Forms.TextBox()
        Me.CLBalTot = New System.Windows.Forms.TextBox()
        Me.FirstLetterTxt = New System.Windows.Forms.TextBox()
        Me.BalNetTxt = New System.Windows.Forms.TextBox()
        Me.PlusTotalAmt = New System.Windows.Forms.TextBox()
        Me.LedgerNameTextBox = New System.Windows.Forms.TextBox()
        Me.LedgerLimitsTextBox = New System.Windows.Forms.TextBox()
        Me.LedgerTct01TextBox = New System.Windows.Forms.TextBox()
        Me.LedgerMasterDataGridView2 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn190 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn196 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn197 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MainSingleDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn98 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn96 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn90 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn102 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn91 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn99 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn144 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn95 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn110 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn92 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn93 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn94 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn101 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn109 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn112 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn106 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSCashPayment = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn105 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn113 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn107 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn136 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn137 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn140 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSTaxNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn141 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSSGrossAmt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSSDiscountAmt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSSTaxableAmt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSSTaxAmt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSSNetAmt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn108 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn89 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn97 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn100 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn103 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn111 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn138 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn139 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSDiscountPer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedgerMasterDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn284 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn285 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn286 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn287 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn288 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn289 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn290 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn291 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn292 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn293 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn294 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn295 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn296 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn297 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn298 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn299 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn300 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn301 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn302 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn303 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn304 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn305 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn306 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MainDataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn183 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn186 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn193 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn194 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn195 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn198 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemMasterDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn307 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn308 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn309 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn310 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn311 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn312 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn313 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn314 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MainBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.MainBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        VcNoLabel = New System.Windows.Forms.Label()
        DateLabel = New System.Windows.Forms.Label()
        TimeLabel = New System.Windows.Forms.Label()
        ReferLabel = New System.Windows.Forms.Label()
        PricelistLabel = New System.Windows.Forms.Label()
        TaxNoLabel = New System.Windows.Forms.Label()
        DiscPerLabel = New System.Windows.Forms.Label()
        MLineDescriptionLabel = New System.Windows.Forms.Label()
        GrossLabel = New System.Windows.Forms.Label()
        DiscountLabel = New System.Windows.Forms.Label()
        TaxLabel = New System.Windows.Forms.Label()
        ExtraLabel = New System.Windows.Forms.Label()
        NetLabel = New System.Windows.Forms.Label()
        PartyTxtLabel = New System.Windows.Forms.Label()
        StatusLabel = New System.Windows.Forms.Label()
        VoucherModeLabel = New System.Windows.Forms.Label()
        CType(Me.RPDataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainBindingSource3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainBindingSource4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainSingleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainSingleBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainLastINVBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemMasterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UnitConversionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerNamesMasterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerNamesMasterBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerNamesMasterBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerMasterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerMasterBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerMasterBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvtitleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.MainDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmartSerchGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UnitConversionDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        Me.FormStrip.SuspendLayout()
        Me.ItemPannel.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.EAPnl.SuspendLayout()
        CType(Me.LedgerMasterDataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ProcessGrp.SuspendLayout()
        CType(Me.ProcessGridMainSingle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProcessGridMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.MainLastINVDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.MainDataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox9.SuspendLayout()
        CType(Me.AvgCostingGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.LedgerMasterDataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainSingleDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerMasterDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainDataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemMasterDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'RPDataDataSet
        '
        Me.RPDataDataSet.DataSetName = "RPDataDataSet"
        Me.RPDataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'MainBindingSource3
        '
        Me.MainBindingSource3.DataMember = "Main"
        Me.MainBindingSource3.DataSource = Me.RPDataDataSet
        '
        'MainBindingSource4
        '
        Me.MainBindingSource4.DataMember = "Main"
        Me.MainBindingSource4.DataSource = Me.RPDataDataSet
        '
        'MainSingleBindingSource
        '
        Me.MainSingleBindingSource.DataMember = "MainSingle"
        Me.MainSingleBindingSource.DataSource = Me.RPDataDataSet
        '
        'MainSingleBindingSource2
        '
        Me.MainSingleBindingSource2.DataMember = "MainSingle"
        Me.MainSingleBindingSource2.DataSource = Me.RPDataDataSet
        '
        'MainLastINVBindingSource
        '
        Me.MainLastINVBindingSource.DataMember = "MainLastINV"
        Me.MainLastINVBindingSource.DataSource = Me.RPDataDataSet
        '
        'ItemMasterBindingSource
        '
        Me.ItemMasterBindingSource.DataMember = "ItemMaster"
        Me.ItemMasterBindingSource.DataSource = Me.RPDataDataSet
        '
        'UnitConversionBindingSource
        '
        Me.UnitConversionBindingSource.DataMember = "UnitConversion"
        Me.UnitConversionBindingSource.DataSource = Me.RPDataDataSet
        '
        'LedgerNamesMasterBindingSource
        '
        Me.LedgerNamesMasterBindingSource.DataMember = "LedgerNamesMaster"
        Me.LedgerNamesMasterBindingSource.DataSource = Me.RPDataDataSet
        '
        'LedgerNamesMasterBindingSource1
        '
        Me.LedgerNamesMasterBindingSource1.DataMember = "LedgerNamesMaster"
        Me.LedgerNamesMasterBindingSource1.DataSource = Me.RPDataDataSet
        '
        'LedgerNamesMasterBindingSource2
        '
        Me.LedgerNamesMasterBindingSource2.DataMember = "LedgerNamesMaster"
        Me.LedgerNamesMasterBindingSource2.DataSource = Me.RPDataDataSet
        '
        'LedgerMasterBindingSource
        '
        Me.LedgerMasterBindingSource.DataMember = "LedgerMaster"
        Me.LedgerMasterBindingSource.DataSource = Me.RPDataDataSet
        '
        'LedgerMasterBindingSource1
        '
        Me.LedgerMasterBindingSource1.DataMember = "LedgerMaster"
        Me.LedgerMasterBindingSource1.DataSource = Me.RPDataDataSet
        '
        'LedgerMasterBindingSource2
        '
        Me.LedgerMasterBindingSource2.DataMember = "LedgerMaster"
        Me.LedgerMasterBindingSource2.DataSource = Me.RPDataDataSet
        '
        'InvtitleBindingSource
        '
        Me.InvtitleBindingSource.DataMember = "Invtitle"
        Me.InvtitleBindingSource.DataSource = Me.RPDataDataSet
        '
        'BVSettlementTableAdapter
        '
        Me.BVSettlementTableAdapter.ClearBeforeFill = True
        '
        'InvtitleTableAdapter
        '
        Me.InvtitleTableAdapter.ClearBeforeFill = True
        '
        'ItemMasterTableAdapter
        '
        Me.ItemMasterTableAdapter.ClearBeforeFill = True
        '
        'LedgerMasterTableAdapter
        '
        Me.LedgerMasterTableAdapter.ClearBeforeFill = True
        '
        'LedgerNamesMasterTableAdapter
        '
        Me.LedgerNamesMasterTableAdapter.ClearBeforeFill = True
        '
        'MainLastINVTableAdapter
        '
        Me.MainLastINVTableAdapter.ClearBeforeFill = True
        '
        'MainSingleTableAdapter
        '
        Me.MainSingleTableAdapter.ClearBeforeFill = True
        '
        'MainTableAdapter
        '
        Me.MainTableAdapter.ClearBeforeFill = True
        '
        'UnitConversionTableAdapter
        '
        Me.UnitConversionTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.ACGroupMasterTableAdapter = Nothing
        Me.TableAdapterManager.ApplicationSettingsTableAdapter = Nothing
        Me.TableAdapterManager.AttachTableAdapter = Nothing
        Me.TableAdapterManager.BVSettlementTableAdapter = Me.BVSettlementTableAdapter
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
        Me.TableAdapterManager.InvtitleTableAdapter = Me.InvtitleTableAdapter
        Me.TableAdapterManager.ItemMasterSettingsTableAdapter = Nothing
        Me.TableAdapterManager.ItemMasterTableAdapter = Me.ItemMasterTableAdapter
        Me.TableAdapterManager.LedgerMasterTableAdapter = Me.LedgerMasterTableAdapter
        Me.TableAdapterManager.LedgerNamesMasterTableAdapter = Me.LedgerNamesMasterTableAdapter
        Me.TableAdapterManager.LedgerReportTableAdapter = Nothing
        Me.TableAdapterManager.LedgerTypeMasterTableAdapter = Nothing
        Me.TableAdapterManager.MainLastINVTableAdapter = Me.MainLastINVTableAdapter
        Me.TableAdapterManager.MainSingleTableAdapter = Me.MainSingleTableAdapter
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
        Me.TableAdapterManager.UnitConversionTableAdapter = Me.UnitConversionTableAdapter
        Me.TableAdapterManager.UnitMasterTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = RetailPlus.RPDataDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.UserPermissionsTableAdapter = Nothing
        Me.TableAdapterManager.UserSingleTableAdapter = Nothing
        Me.TableAdapterManager.VCNoteMasterTableAdapter = Nothing
        Me.TableAdapterManager.VoucherSettingsTableAdapter = Nothing
        '
        'RefreshTimer
        '
        Me.RefreshTimer.Interval = 1
        '
        'SavingTimer
        '
        Me.SavingTimer.Interval = 1
        '
        'negstkchk
        '
        Me.negstkchk.Interval = 1
        '
        'NextingTimer
        '
        Me.NextingTimer.Interval = 1
        '
        'EnterTimer
        '
        Me.EnterTimer.Interval = 1
        '
        'inwordsseperatetimer
        '
        Me.inwordsseperatetimer.Interval = 1
        '
        'ViewPerTimer
        '
        Me.ViewPerTimer.Interval = 1
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Teal
        Me.Panel2.Controls.Add(Me.TittleHead)
        Me.Panel2.Controls.Add(Me.RefresshBtn)
        Me.Panel2.Controls.Add(Me.Button1)
        Me.Panel2.Controls.Add(Me.Button6)
        Me.Panel2.Controls.Add(Me.Button4)
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1240, 45)
        Me.Panel2.TabIndex = 0
        '
        'TittleHead
        '
        Me.TittleHead.AutoSize = True
        Me.TittleHead.BackColor = System.Drawing.Color.Transparent
        Me.TittleHead.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TittleHead.ForeColor = System.Drawing.Color.White
        Me.TittleHead.Location = New System.Drawing.Point(12, 11)
        Me.TittleHead.Name = "TittleHead"
        Me.TittleHead.Size = New System.Drawing.Size(30, 13)
        Me.TittleHead.TabIndex = 0
        Me.TittleHead.Text = "Sales"
        '
        'RefresshBtn
        '
        Me.RefresshBtn.BackColor = System.Drawing.Color.Teal
        Me.RefresshBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RefresshBtn.ForeColor = System.Drawing.Color.White
        Me.RefresshBtn.Location = New System.Drawing.Point(895, 6)
        Me.RefresshBtn.Name = "RefresshBtn"
        Me.RefresshBtn.Size = New System.Drawing.Size(90, 33)
        Me.RefresshBtn.TabIndex = 1
        Me.RefresshBtn.Text = "Refresh"
        Me.RefresshBtn.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Teal
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(990, 6)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(90, 33)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Menu"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.Teal
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.Location = New System.Drawing.Point(1085, 6)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(90, 33)
        Me.Button6.TabIndex = 3
        Me.Button6.Text = "Item Panel"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Teal
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(1180, 0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(60, 45)
        Me.Button4.TabIndex = 4
        Me.Button4.Text = "X"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(VcNoLabel)
        Me.Panel1.Controls.Add(Me.VcNoMain)
        Me.Panel1.Controls.Add(Me.Button18)
        Me.Panel1.Controls.Add(Me.CheckBox1)
        Me.Panel1.Controls.Add(DateLabel)
        Me.Panel1.Controls.Add(Me.DatePicMain)
        Me.Panel1.Controls.Add(TimeLabel)
        Me.Panel1.Controls.Add(Me.TimePicMain)
        Me.Panel1.Controls.Add(ReferLabel)
        Me.Panel1.Controls.Add(Me.ReferMain)
        Me.Panel1.Controls.Add(PricelistLabel)
        Me.Panel1.Controls.Add(Me.PricelistCombo)
        Me.Panel1.Controls.Add(Me.GroupBox10)
        Me.Panel1.Controls.Add(Me.GroupBox11)
        Me.Panel1.Location = New System.Drawing.Point(6, 50)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1228, 72)
        Me.Panel1.TabIndex = 1
        '
        'VcNoLabel
        '
        VcNoLabel.AutoSize = True
        VcNoLabel.Location = New System.Drawing.Point(6, 8)
        VcNoLabel.Name = "VcNoLabel"
        VcNoLabel.Size = New System.Drawing.Size(66, 13)
        VcNoLabel.TabIndex = 0
        VcNoLabel.Text = "Voucher No."
        '
        'VcNoMain
        '
        Me.VcNoMain.Location = New System.Drawing.Point(6, 24)
        Me.VcNoMain.Name = "VcNoMain"
        Me.VcNoMain.Size = New System.Drawing.Size(90, 20)
        Me.VcNoMain.TabIndex = 1
        '
        'Button18
        '
        Me.Button18.Location = New System.Drawing.Point(100, 22)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(60, 24)
        Me.Button18.TabIndex = 2
        Me.Button18.Text = "Find"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(6, 50)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(105, 17)
        Me.CheckBox1.TabIndex = 3
        Me.CheckBox1.Text = "Existing Voucher"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'DateLabel
        '
        DateLabel.AutoSize = True
        DateLabel.Location = New System.Drawing.Point(170, 8)
        DateLabel.Name = "DateLabel"
        DateLabel.Size = New System.Drawing.Size(24, 13)
        DateLabel.TabIndex = 4
        DateLabel.Text = "Date"
        '
        'DatePicMain
        '
        Me.DatePicMain.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DatePicMain.Location = New System.Drawing.Point(170, 24)
        Me.DatePicMain.Name = "DatePicMain"
        Me.DatePicMain.Size = New System.Drawing.Size(100, 20)
        Me.DatePicMain.TabIndex = 5
        '
        'TimeLabel
        '
        TimeLabel.AutoSize = True
        TimeLabel.Location = New System.Drawing.Point(276, 8)
        TimeLabel.Name = "TimeLabel"
        TimeLabel.Size = New System.Drawing.Size(24, 13)
        TimeLabel.TabIndex = 6
        TimeLabel.Text = "Time"
        '
        'TimePicMain
        '
        Me.TimePicMain.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.TimePicMain.Location = New System.Drawing.Point(276, 24)
        Me.TimePicMain.Name = "TimePicMain"
        Me.TimePicMain.ShowUpDown = True
        Me.TimePicMain.Size = New System.Drawing.Size(90, 20)
        Me.TimePicMain.TabIndex = 7
        '
        'ReferLabel
        '
        ReferLabel.AutoSize = True
        ReferLabel.Location = New System.Drawing.Point(372, 8)
        ReferLabel.Name = "ReferLabel"
        ReferLabel.Size = New System.Drawing.Size(54, 13)
        ReferLabel.TabIndex = 8
        ReferLabel.Text = "Reference"
        '
        'ReferMain
        '
        Me.ReferMain.Location = New System.Drawing.Point(372, 24)
        Me.ReferMain.Name = "ReferMain"
        Me.ReferMain.Size = New System.Drawing.Size(120, 20)
        Me.ReferMain.TabIndex = 9
        '
        'PricelistLabel
        '
        PricelistLabel.AutoSize = True
        PricelistLabel.Location = New System.Drawing.Point(498, 8)
        PricelistLabel.Name = "PricelistLabel"
        PricelistLabel.Size = New System.Drawing.Size(60, 13)
        PricelistLabel.TabIndex = 10
        PricelistLabel.Text = "Price List"
        '
        'PricelistCombo
        '
        Me.PricelistCombo.FormattingEnabled = True
        Me.PricelistCombo.Items.AddRange(New Object() {"Retail", "WholeSale", "Cost", "None"})
        Me.PricelistCombo.Location = New System.Drawing.Point(498, 24)
        Me.PricelistCombo.Name = "PricelistCombo"
        Me.PricelistCombo.Size = New System.Drawing.Size(90, 21)
        Me.PricelistCombo.TabIndex = 11
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.LinkLabel1)
        Me.GroupBox10.Controls.Add(Me.PartyMain)
        Me.GroupBox10.Controls.Add(TaxNoLabel)
        Me.GroupBox10.Controls.Add(Me.TaxNoTXT)
        Me.GroupBox10.Controls.Add(DiscPerLabel)
        Me.GroupBox10.Controls.Add(Me.DiscPerTxt)
        Me.GroupBox10.Location = New System.Drawing.Point(596, 0)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(384, 70)
        Me.GroupBox10.TabIndex = 12
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Party"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(8, 18)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(99, 13)
        Me.LinkLabel1.TabIndex = 0
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Select Party (F12)"
        '
        'PartyMain
        '
        Me.PartyMain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PartyMain.Location = New System.Drawing.Point(8, 38)
        Me.PartyMain.Name = "PartyMain"
        Me.PartyMain.Size = New System.Drawing.Size(200, 21)
        Me.PartyMain.TabIndex = 1
        Me.PartyMain.Text = ""
        Me.PartyMain.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TaxNoLabel
        '
        TaxNoLabel.AutoSize = True
        TaxNoLabel.Location = New System.Drawing.Point(214, 18)
        TaxNoLabel.Name = "TaxNoLabel"
        TaxNoLabel.Size = New System.Drawing.Size(42, 13)
        TaxNoLabel.TabIndex = 2
        TaxNoLabel.Text = "Tax No."
        '
        'TaxNoTXT
        '
        Me.TaxNoTXT.Location = New System.Drawing.Point(214, 38)
        Me.TaxNoTXT.Name = "TaxNoTXT"
        Me.TaxNoTXT.Size = New System.Drawing.Size(100, 20)
        Me.TaxNoTXT.TabIndex = 3
        '
        'DiscPerLabel
        '
        DiscPerLabel.AutoSize = True
        DiscPerLabel.Location = New System.Drawing.Point(320, 18)
        DiscPerLabel.Name = "DiscPerLabel"
        DiscPerLabel.Size = New System.Drawing.Size(36, 13)
        DiscPerLabel.TabIndex = 4
        DiscPerLabel.Text = "Disc %"
        '
        'DiscPerTxt
        '
        Me.DiscPerTxt.Location = New System.Drawing.Point(320, 38)
        Me.DiscPerTxt.Name = "DiscPerTxt"
        Me.DiscPerTxt.Size = New System.Drawing.Size(56, 20)
        Me.DiscPerTxt.TabIndex = 5
        Me.DiscPerTxt.Text = "0"
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.LinkLabel2)
        Me.GroupBox11.Controls.Add(Me.EmployeeMain)
        Me.GroupBox11.Location = New System.Drawing.Point(986, 0)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(238, 70)
        Me.GroupBox11.TabIndex = 13
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Employee"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Location = New System.Drawing.Point(8, 18)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(87, 13)
        Me.LinkLabel2.TabIndex = 0
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Select Employee"
        '
        'EmployeeMain
        '
        Me.EmployeeMain.DataSource = Me.LedgerNamesMasterBindingSource
        Me.EmployeeMain.DisplayMember = "LedgerName"
        Me.EmployeeMain.FormattingEnabled = True
        Me.EmployeeMain.Location = New System.Drawing.Point(8, 38)
        Me.EmployeeMain.Name = "EmployeeMain"
        Me.EmployeeMain.Size = New System.Drawing.Size(222, 21)
        Me.EmployeeMain.TabIndex = 1
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.ItemSearchModeComboBox)
        Me.Panel3.Controls.Add(Me.SearchText2)
        Me.Panel3.Controls.Add(Me.AddtoLitBtn)
        Me.Panel3.Controls.Add(Me.PrvDeal)
        Me.Panel3.Controls.Add(Me.QtyDisplay)
        Me.Panel3.Controls.Add(MLineDescriptionLabel)
        Me.Panel3.Controls.Add(Me.TouchButton)
        Me.Panel3.Controls.Add(Me.ItemMasterDataGridView)
        Me.Panel3.Location = New System.Drawing.Point(6, 126)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1228, 30)
        Me.Panel3.TabIndex = 2
        '
        'ItemSearchModeComboBox
        '
        Me.ItemSearchModeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "ItemSearchMode", True))
        Me.ItemSearchModeComboBox.FormattingEnabled = True
        Me.ItemSearchModeComboBox.Items.AddRange(New Object() {"Smart Search", "Sub Window Search", "Item Code Search", "Barcode Scan"})
        Me.ItemSearchModeComboBox.Location = New System.Drawing.Point(4, 4)
        Me.ItemSearchModeComboBox.Name = "ItemSearchModeComboBox"
        Me.ItemSearchModeComboBox.Size = New System.Drawing.Size(130, 21)
        Me.ItemSearchModeComboBox.TabIndex = 0
        '
        'SearchText2
        '
        Me.SearchText2.Location = New System.Drawing.Point(140, 4)
        Me.SearchText2.Name = "SearchText2"
        Me.SearchText2.Size = New System.Drawing.Size(360, 20)
        Me.SearchText2.TabIndex = 1
        '
        'AddtoLitBtn
        '
        Me.AddtoLitBtn.BackColor = System.Drawing.Color.Teal
        Me.AddtoLitBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AddtoLitBtn.ForeColor = System.Drawing.Color.White
        Me.AddtoLitBtn.Location = New System.Drawing.Point(506, 2)
        Me.AddtoLitBtn.Name = "AddtoLitBtn"
        Me.AddtoLitBtn.Size = New System.Drawing.Size(130, 25)
        Me.AddtoLitBtn.TabIndex = 2
        Me.AddtoLitBtn.Text = "Add To List (Enter)"
        Me.AddtoLitBtn.UseVisualStyleBackColor = False
        Me.AddtoLitBtn.Visible = False
        '
        'PrvDeal
        '
        Me.PrvDeal.BackColor = System.Drawing.Color.Teal
        Me.PrvDeal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PrvDeal.ForeColor = System.Drawing.Color.White
        Me.PrvDeal.Location = New System.Drawing.Point(640, 2)
        Me.PrvDeal.Name = "PrvDeal"
        Me.PrvDeal.Size = New System.Drawing.Size(110, 25)
        Me.PrvDeal.TabIndex = 3
        Me.PrvDeal.Text = "Previous Deals"
        Me.PrvDeal.UseVisualStyleBackColor = False
        Me.PrvDeal.Visible = False
        '
        'QtyDisplay
        '
        Me.QtyDisplay.BackColor = System.Drawing.Color.Teal
        Me.QtyDisplay.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.QtyDisplay.ForeColor = System.Drawing.Color.White
        Me.QtyDisplay.Location = New System.Drawing.Point(754, 2)
        Me.QtyDisplay.Name = "QtyDisplay"
        Me.QtyDisplay.Size = New System.Drawing.Size(90, 25)
        Me.QtyDisplay.TabIndex = 4
        Me.QtyDisplay.Text = "0"
        Me.QtyDisplay.UseVisualStyleBackColor = False
        Me.QtyDisplay.Visible = False
        '
        'MLineDescriptionLabel
        '
        MLineDescriptionLabel.AutoSize = True
        MLineDescriptionLabel.Location = New System.Drawing.Point(850, 8)
        MLineDescriptionLabel.Name = "MLineDescriptionLabel"
        MLineDescriptionLabel.Size = New System.Drawing.Size(96, 13)
        MLineDescriptionLabel.TabIndex = 5
        MLineDescriptionLabel.Text = "Line Description"
        '
        'TouchButton
        '
        Me.TouchButton.BackColor = System.Drawing.Color.Teal
        Me.TouchButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TouchButton.ForeColor = System.Drawing.Color.White
        Me.TouchButton.Location = New System.Drawing.Point(1118, 2)
        Me.TouchButton.Name = "TouchButton"
        Me.TouchButton.Size = New System.Drawing.Size(106, 25)
        Me.TouchButton.TabIndex = 6
        Me.TouchButton.Text = "Touch Screen"
        Me.TouchButton.UseVisualStyleBackColor = False
        '
        'MainDataGridView
        '
        Me.MainDataGridView.AllowUserToAddRows = False
        Me.MainDataGridView.AutoGenerateColumns = False
        Me.MainDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.MainDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MainDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn66, Me.DataGridViewTextBoxColumn65, Me.MDate, Me.MTime, Me.MPurInv, Me.MVoucherMode, Me.MRefrence, Me.MParty, Me.DataGridViewTextBoxColumn64, Me.MUser, Me.DataGridViewTextBoxColumn30, Me.MMode, Me.MMOP, Me.MCusTxt01, Me.MUnitPriceWithOutTax, Me.MNarration, Me.MBatchNo, Me.MCusDt01, Me.MMRP, Me.MTaxNo, Me.MRack, Me.MManufactureerer, Me.MDiscTotal})
        Me.MainDataGridView.DataSource = Me.MainBindingSource
        Me.MainDataGridView.Location = New System.Drawing.Point(6, 160)
        Me.MainDataGridView.Name = "MainDataGridView"
        Me.MainDataGridView.Size = New System.Drawing.Size(1228, 362)
        Me.MainDataGridView.TabIndex = 3
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "MSLNo"
        Me.DataGridViewTextBoxColumn28.HeaderText = "S.No"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.Width = 40
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "MItemCode"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Item Code"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Width = 90
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "MItemName"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Item Name"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Width = 220
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "MQty"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Qty"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Width = 60
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "MUnit"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Unit"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Width = 50
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "MPrate"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Cost Price"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.Width = 80
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "MSrate"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Sales Price"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.Width = 80
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "MgstPer"
        Me.DataGridViewTextBoxColumn35.HeaderText = "Tax %"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.Width = 50
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "MGstCus"
        Me.DataGridViewTextBoxColumn36.HeaderText = "Tax Amt"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        Me.DataGridViewTextBoxColumn36.Width = 70
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "MTax"
        Me.DataGridViewTextBoxColumn14.HeaderText = "Total Tax"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.Width = 70
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "MCostWTax"
        Me.DataGridViewTextBoxColumn17.HeaderText = "Rate With Tax"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.Width = 80
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "MWhRate"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Rate Without Tax"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.Width = 80
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "MRTWTax"
        Me.DataGridViewTextBoxColumn18.HeaderText = "Amount With Tax"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.Width = 80
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "MDiscount"
        Me.DataGridViewTextBoxColumn15.HeaderText = "Discount"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.Width = 60
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "MAmt"
        Me.DataGridViewTextBoxColumn13.HeaderText = "Total Without Tax"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.Width = 80
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "MTotalAmt"
        Me.DataGridViewTextBoxColumn16.HeaderText = "Total Amount"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.Width = 90
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "MProfit"
        Me.DataGridViewTextBoxColumn20.HeaderText = "Profit"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.Width = 70
        '
        'DataGridViewTextBoxColumn66
        '
        Me.DataGridViewTextBoxColumn66.DataPropertyName = "MQtyIn"
        Me.DataGridViewTextBoxColumn66.HeaderText = "Qty In"
        Me.DataGridViewTextBoxColumn66.Name = "DataGridViewTextBoxColumn66"
        Me.DataGridViewTextBoxColumn66.Visible = False
        '
        'DataGridViewTextBoxColumn65
        '
        Me.DataGridViewTextBoxColumn65.DataPropertyName = "MQtyOut"
        Me.DataGridViewTextBoxColumn65.HeaderText = "Qty Out"
        Me.DataGridViewTextBoxColumn65.Name = "DataGridViewTextBoxColumn65"
        Me.DataGridViewTextBoxColumn65.Visible = False
        '
        'MDate
        '
        Me.MDate.DataPropertyName = "MDate"
        Me.MDate.HeaderText = "Date"
        Me.MDate.Name = "MDate"
        Me.MDate.Visible = False
        '
        'MTime
        '
        Me.MTime.DataPropertyName = "MTime"
        Me.MTime.HeaderText = "Time"
        Me.MTime.Name = "MTime"
        Me.MTime.Visible = False
        '
        'MPurInv
        '
        Me.MPurInv.DataPropertyName = "MPurInv"
        Me.MPurInv.HeaderText = "Voucher No"
        Me.MPurInv.Name = "MPurInv"
        Me.MPurInv.Visible = False
        '
        'MVoucherMode
        '
        Me.MVoucherMode.DataPropertyName = "MVoucherMode"
        Me.MVoucherMode.HeaderText = "Voucher"
        Me.MVoucherMode.Name = "MVoucherMode"
        Me.MVoucherMode.Visible = False
        '
        'MRefrence
        '
        Me.MRefrence.DataPropertyName = "MRefrence"
        Me.MRefrence.HeaderText = "Reference"
        Me.MRefrence.Name = "MRefrence"
        Me.MRefrence.Visible = False
        '
        'MParty
        '
        Me.MParty.DataPropertyName = "MParty"
        Me.MParty.HeaderText = "Party"
        Me.MParty.Name = "MParty"
        Me.MParty.Visible = False
        '
        'DataGridViewTextBoxColumn64
        '
        Me.DataGridViewTextBoxColumn64.DataPropertyName = "MEmployee"
        Me.DataGridViewTextBoxColumn64.HeaderText = "Employee"
        Me.DataGridViewTextBoxColumn64.Name = "DataGridViewTextBoxColumn64"
        Me.DataGridViewTextBoxColumn64.Visible = False
        '
        'MUser
        '
        Me.MUser.DataPropertyName = "MUser"
        Me.MUser.HeaderText = "User"
        Me.MUser.Name = "MUser"
        Me.MUser.Visible = False
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "MCategory"
        Me.DataGridViewTextBoxColumn30.HeaderText = "Category"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.Visible = False
        '
        'MMode
        '
        Me.MMode.DataPropertyName = "MMode"
        Me.MMode.HeaderText = "Mode"
        Me.MMode.Name = "MMode"
        Me.MMode.Visible = False
        '
        'MMOP
        '
        Me.MMOP.DataPropertyName = "MMOP"
        Me.MMOP.HeaderText = "MOP"
        Me.MMOP.Name = "MMOP"
        Me.MMOP.Visible = False
        '
        'MCusTxt01
        '
        Me.MCusTxt01.DataPropertyName = "MCusTxt01"
        Me.MCusTxt01.HeaderText = "Status"
        Me.MCusTxt01.Name = "MCusTxt01"
        Me.MCusTxt01.Visible = False
        '
        'MUnitPriceWithOutTax
        '
        Me.MUnitPriceWithOutTax.DataPropertyName = "MUnitPriceWithOutTax"
        Me.MUnitPriceWithOutTax.HeaderText = "Unit Price Without Tax"
        Me.MUnitPriceWithOutTax.Name = "MUnitPriceWithOutTax"
        Me.MUnitPriceWithOutTax.Visible = False
        '
        'MNarration
        '
        Me.MNarration.DataPropertyName = "MNarration"
        Me.MNarration.HeaderText = "Narration"
        Me.MNarration.Name = "MNarration"
        Me.MNarration.Visible = False
        '
        'MBatchNo
        '
        Me.MBatchNo.DataPropertyName = "MBatchNo"
        Me.MBatchNo.HeaderText = "Batch No"
        Me.MBatchNo.Name = "MBatchNo"
        Me.MBatchNo.Visible = False
        Me.MBatchNo.Width = 80
        '
        'MCusDt01
        '
        Me.MCusDt01.DataPropertyName = "MCusDt01"
        Me.MCusDt01.HeaderText = "Expiry Date"
        Me.MCusDt01.Name = "MCusDt01"
        Me.MCusDt01.Visible = False
        Me.MCusDt01.Width = 80
        '
        'MMRP
        '
        Me.MMRP.DataPropertyName = "MMRP"
        Me.MMRP.HeaderText = "MRP"
        Me.MMRP.Name = "MMRP"
        Me.MMRP.Visible = False
        '
        'MTaxNo
        '
        Me.MTaxNo.DataPropertyName = "MTaxNo"
        Me.MTaxNo.HeaderText = "Tax No"
        Me.MTaxNo.Name = "MTaxNo"
        Me.MTaxNo.Visible = False
        '
        'MRack
        '
        Me.MRack.DataPropertyName = "MRack"
        Me.MRack.HeaderText = "Rack"
        Me.MRack.Name = "MRack"
        Me.MRack.Visible = False
        '
        'MManufactureerer
        '
        Me.MManufactureerer.DataPropertyName = "MManufactureerer"
        Me.MManufactureerer.HeaderText = "Manufacturer"
        Me.MManufactureerer.Name = "MManufactureerer"
        Me.MManufactureerer.Visible = False
        '
        'MDiscTotal
        '
        Me.MDiscTotal.DataPropertyName = "MDiscTotal"
        Me.MDiscTotal.HeaderText = "Discount Total"
        Me.MDiscTotal.Name = "MDiscTotal"
        Me.MDiscTotal.Visible = False
        '
        'SmartSerchGridView
        '
        Me.SmartSerchGridView.AllowUserToAddRows = False
        Me.SmartSerchGridView.AutoGenerateColumns = False
        Me.SmartSerchGridView.BackgroundColor = System.Drawing.Color.White
        Me.SmartSerchGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SmartSerchGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn199, Me.DataGridViewTextBoxColumn200, Me.DataGridViewTextBoxColumn201, Me.DataGridViewTextBoxColumn202, Me.DataGridViewTextBoxColumn203, Me.DataGridViewTextBoxColumn204, Me.DataGridViewTextBoxColumn205, Me.DataGridViewTextBoxColumn206, Me.DataGridViewTextBoxColumn207, Me.DataGridViewTextBoxColumn208, Me.DataGridViewTextBoxColumn209, Me.DataGridViewTextBoxColumn210, Me.DataGridViewTextBoxColumn211})
        Me.SmartSerchGridView.DataSource = Me.ItemMasterBindingSource
        Me.SmartSerchGridView.Location = New System.Drawing.Point(146, 156)
        Me.SmartSerchGridView.Name = "SmartSerchGridView"
        Me.SmartSerchGridView.ReadOnly = True
        Me.SmartSerchGridView.RowHeadersVisible = False
        Me.SmartSerchGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.SmartSerchGridView.Size = New System.Drawing.Size(760, 230)
        Me.SmartSerchGridView.TabIndex = 4
        Me.SmartSerchGridView.Visible = False
        '
        'DataGridViewTextBoxColumn199
        '
        Me.DataGridViewTextBoxColumn199.DataPropertyName = "ItemCode"
        Me.DataGridViewTextBoxColumn199.HeaderText = "Item Code"
        Me.DataGridViewTextBoxColumn199.Name = "DataGridViewTextBoxColumn199"
        Me.DataGridViewTextBoxColumn199.Width = 90
        '
        'DataGridViewTextBoxColumn200
        '
        Me.DataGridViewTextBoxColumn200.DataPropertyName = "ItemName"
        Me.DataGridViewTextBoxColumn200.HeaderText = "Item Name"
        Me.DataGridViewTextBoxColumn200.Name = "DataGridViewTextBoxColumn200"
        Me.DataGridViewTextBoxColumn200.Width = 200
        '
        'DataGridViewTextBoxColumn201
        '
        Me.DataGridViewTextBoxColumn201.DataPropertyName = "ItemCostPrice"
        Me.DataGridViewTextBoxColumn201.HeaderText = "Cost Price"
        Me.DataGridViewTextBoxColumn201.Name = "DataGridViewTextBoxColumn201"
        Me.DataGridViewTextBoxColumn201.Width = 70
        '
        'DataGridViewTextBoxColumn202
        '
        Me.DataGridViewTextBoxColumn202.DataPropertyName = "ItemSalePrice"
        Me.DataGridViewTextBoxColumn202.HeaderText = "Sales Price"
        Me.DataGridViewTextBoxColumn202.Name = "DataGridViewTextBoxColumn202"
        Me.DataGridViewTextBoxColumn202.Width = 70
        '
        'DataGridViewTextBoxColumn203
        '
        Me.DataGridViewTextBoxColumn203.DataPropertyName = "ItemWholeSalePrice"
        Me.DataGridViewTextBoxColumn203.HeaderText = "WholeSale Price"
        Me.DataGridViewTextBoxColumn203.Name = "DataGridViewTextBoxColumn203"
        Me.DataGridViewTextBoxColumn203.Width = 70
        '
        'DataGridViewTextBoxColumn204
        '
        Me.DataGridViewTextBoxColumn204.DataPropertyName = "ItemUnit"
        Me.DataGridViewTextBoxColumn204.HeaderText = "Unit"
        Me.DataGridViewTextBoxColumn204.Name = "DataGridViewTextBoxColumn204"
        Me.DataGridViewTextBoxColumn204.Width = 50
        '
        'DataGridViewTextBoxColumn205
        '
        Me.DataGridViewTextBoxColumn205.DataPropertyName = "ItemTaxPer"
        Me.DataGridViewTextBoxColumn205.HeaderText = "Sales Tax %"
        Me.DataGridViewTextBoxColumn205.Name = "DataGridViewTextBoxColumn205"
        Me.DataGridViewTextBoxColumn205.Width = 50
        '
        'DataGridViewTextBoxColumn206
        '
        Me.DataGridViewTextBoxColumn206.DataPropertyName = "ItemPurchaseTaxPer"
        Me.DataGridViewTextBoxColumn206.HeaderText = "Purchase Tax %"
        Me.DataGridViewTextBoxColumn206.Name = "DataGridViewTextBoxColumn206"
        Me.DataGridViewTextBoxColumn206.Width = 50
        '
        'DataGridViewTextBoxColumn207
        '
        Me.DataGridViewTextBoxColumn207.DataPropertyName = "ItemCategory"
        Me.DataGridViewTextBoxColumn207.HeaderText = "Category"
        Me.DataGridViewTextBoxColumn207.Name = "DataGridViewTextBoxColumn207"
        Me.DataGridViewTextBoxColumn207.Width = 80
        '
        'DataGridViewTextBoxColumn208
        '
        Me.DataGridViewTextBoxColumn208.DataPropertyName = "ItemMode"
        Me.DataGridViewTextBoxColumn208.HeaderText = "Mode"
        Me.DataGridViewTextBoxColumn208.Name = "DataGridViewTextBoxColumn208"
        Me.DataGridViewTextBoxColumn208.Visible = False
        '
        'DataGridViewTextBoxColumn209
        '
        Me.DataGridViewTextBoxColumn209.DataPropertyName = "ItemCusCorrency01"
        Me.DataGridViewTextBoxColumn209.HeaderText = "MRP"
        Me.DataGridViewTextBoxColumn209.Name = "DataGridViewTextBoxColumn209"
        Me.DataGridViewTextBoxColumn209.Width = 60
        '
        'DataGridViewTextBoxColumn210
        '
        Me.DataGridViewTextBoxColumn210.DataPropertyName = "ItemRack"
        Me.DataGridViewTextBoxColumn210.HeaderText = "Rack"
        Me.DataGridViewTextBoxColumn210.Name = "DataGridViewTextBoxColumn210"
        Me.DataGridViewTextBoxColumn210.Visible = False
        '
        'DataGridViewTextBoxColumn211
        '
        Me.DataGridViewTextBoxColumn211.DataPropertyName = "ItemManufactureer"
        Me.DataGridViewTextBoxColumn211.HeaderText = "Manufacturer"
        Me.DataGridViewTextBoxColumn211.Name = "DataGridViewTextBoxColumn211"
        Me.DataGridViewTextBoxColumn211.Visible = False
        '
        'UnitConversionDataGridView
        '
        Me.UnitConversionDataGridView.AllowUserToAddRows = False
        Me.UnitConversionDataGridView.AutoGenerateColumns = False
        Me.UnitConversionDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.UnitConversionDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.UnitConversionDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn212, Me.DataGridViewTextBoxColumn213, Me.DataGridViewTextBoxColumn214, Me.DataGridViewTextBoxColumn215, Me.DataGridViewTextBoxColumn216})
        Me.UnitConversionDataGridView.DataSource = Me.UnitConversionBindingSource
        Me.UnitConversionDataGridView.Location = New System.Drawing.Point(910, 156)
        Me.UnitConversionDataGridView.Name = "UnitConversionDataGridView"
        Me.UnitConversionDataGridView.ReadOnly = True
        Me.UnitConversionDataGridView.RowHeadersVisible = False
        Me.UnitConversionDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.UnitConversionDataGridView.Size = New System.Drawing.Size(324, 140)
        Me.UnitConversionDataGridView.TabIndex = 5
        Me.UnitConversionDataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn212
        '
        Me.DataGridViewTextBoxColumn212.DataPropertyName = "UnitConvItemCode"
        Me.DataGridViewTextBoxColumn212.HeaderText = "Item Code"
        Me.DataGridViewTextBoxColumn212.Name = "DataGridViewTextBoxColumn212"
        Me.DataGridViewTextBoxColumn212.Visible = False
        '
        'DataGridViewTextBoxColumn213
        '
        Me.DataGridViewTextBoxColumn213.DataPropertyName = "CunversionHead"
        Me.DataGridViewTextBoxColumn213.HeaderText = "Unit"
        Me.DataGridViewTextBoxColumn213.Name = "DataGridViewTextBoxColumn213"
        Me.DataGridViewTextBoxColumn213.Width = 70
        '
        'DataGridViewTextBoxColumn214
        '
        Me.DataGridViewTextBoxColumn214.DataPropertyName = "ConvQty"
        Me.DataGridViewTextBoxColumn214.HeaderText = "Qty"
        Me.DataGridViewTextBoxColumn214.Name = "DataGridViewTextBoxColumn214"
        Me.DataGridViewTextBoxColumn214.Width = 60
        '
        'DataGridViewTextBoxColumn215
        '
        Me.DataGridViewTextBoxColumn215.DataPropertyName = "ConvCostPrice"
        Me.DataGridViewTextBoxColumn215.HeaderText = "Cost Price"
        Me.DataGridViewTextBoxColumn215.Name = "DataGridViewTextBoxColumn215"
        Me.DataGridViewTextBoxColumn215.Width = 80
        '
        'DataGridViewTextBoxColumn216
        '
        Me.DataGridViewTextBoxColumn216.DataPropertyName = "ConvSalePrice"
        Me.DataGridViewTextBoxColumn216.HeaderText = "Sales Price"
        Me.DataGridViewTextBoxColumn216.Name = "DataGridViewTextBoxColumn216"
        Me.DataGridViewTextBoxColumn216.Width = 80
        '
        'MLineDescriptionTextBox
        '
        Me.MLineDescriptionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainBindingSource, "MLineDescription", True))
        Me.MLineDescriptionTextBox.Location = New System.Drawing.Point(946, 130)
        Me.MLineDescriptionTextBox.Multiline = True
        Me.MLineDescriptionTextBox.Name = "MLineDescriptionTextBox"
        Me.MLineDescriptionTextBox.Size = New System.Drawing.Size(166, 20)
        Me.MLineDescriptionTextBox.TabIndex = 6
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.Label9)
        Me.Panel5.Controls.Add(Me.MarrationMain)
        Me.Panel5.Controls.Add(Me.Label12)
        Me.Panel5.Controls.Add(Me.DiscountAmtCon)
        Me.Panel5.Controls.Add(GrossLabel)
        Me.Panel5.Controls.Add(Me.TotalBillAmt)
        Me.Panel5.Controls.Add(DiscountLabel)
        Me.Panel5.Controls.Add(Me.PurBillDiscountTextBox)
        Me.Panel5.Controls.Add(TaxLabel)
        Me.Panel5.Controls.Add(Me.TotalTaxTxt)
        Me.Panel5.Controls.Add(ExtraLabel)
        Me.Panel5.Controls.Add(Me.ExtraAccBtn)
        Me.Panel5.Controls.Add(NetLabel)
        Me.Panel5.Controls.Add(Me.BillAmountNet)
        Me.Panel5.Controls.Add(Me.SaveButn)
        Me.Panel5.Location = New System.Drawing.Point(6, 526)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(1228, 118)
        Me.Panel5.TabIndex = 7
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(6, 2)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(54, 13)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "Narration"
        '
        'MarrationMain
        '
        Me.MarrationMain.Location = New System.Drawing.Point(6, 16)
        Me.MarrationMain.Multiline = True
        Me.MarrationMain.Name = "MarrationMain"
        Me.MarrationMain.Size = New System.Drawing.Size(420, 20)
        Me.MarrationMain.TabIndex = 1
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(440, 2)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(78, 13)
        Me.Label12.TabIndex = 2
        Me.Label12.Text = "Bill Discount"
        '
        'DiscountAmtCon
        '
        Me.DiscountAmtCon.Location = New System.Drawing.Point(440, 16)
        Me.DiscountAmtCon.Name = "DiscountAmtCon"
        Me.DiscountAmtCon.Size = New System.Drawing.Size(100, 20)
        Me.DiscountAmtCon.TabIndex = 3
        '
        'GrossLabel
        '
        GrossLabel.AutoSize = True
        GrossLabel.Location = New System.Drawing.Point(560, 2)
        GrossLabel.Name = "GrossLabel"
        GrossLabel.Size = New System.Drawing.Size(72, 13)
        GrossLabel.TabIndex = 4
        GrossLabel.Text = "Gross Amount"
        '
        'TotalBillAmt
        '
        Me.TotalBillAmt.Location = New System.Drawing.Point(560, 16)
        Me.TotalBillAmt.Name = "TotalBillAmt"
        Me.TotalBillAmt.ReadOnly = True
        Me.TotalBillAmt.Size = New System.Drawing.Size(110, 20)
        Me.TotalBillAmt.TabIndex = 5
        Me.TotalBillAmt.Text = "0"
        '
        'DiscountLabel
        '
        DiscountLabel.AutoSize = True
        DiscountLabel.Location = New System.Drawing.Point(676, 2)
        DiscountLabel.Name = "DiscountLabel"
        DiscountLabel.Size = New System.Drawing.Size(48, 13)
        DiscountLabel.TabIndex = 6
        DiscountLabel.Text = "Discount"
        '
        'PurBillDiscountTextBox
        '
        Me.PurBillDiscountTextBox.Location = New System.Drawing.Point(676, 16)
        Me.PurBillDiscountTextBox.Name = "PurBillDiscountTextBox"
        Me.PurBillDiscountTextBox.ReadOnly = True
        Me.PurBillDiscountTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PurBillDiscountTextBox.TabIndex = 7
        Me.PurBillDiscountTextBox.Text = "0"
        '
        'TaxLabel
        '
        TaxLabel.AutoSize = True
        TaxLabel.Location = New System.Drawing.Point(782, 2)
        TaxLabel.Name = "TaxLabel"
        TaxLabel.Size = New System.Drawing.Size(18, 13)
        TaxLabel.TabIndex = 8
        TaxLabel.Text = "Tax"
        '
        'TotalTaxTxt
        '
        Me.TotalTaxTxt.Location = New System.Drawing.Point(782, 16)
        Me.TotalTaxTxt.Name = "TotalTaxTxt"
        Me.TotalTaxTxt.ReadOnly = True
        Me.TotalTaxTxt.Size = New System.Drawing.Size(100, 20)
        Me.TotalTaxTxt.TabIndex = 9
        Me.TotalTaxTxt.Text = "0"
        '
        'ExtraLabel
        '
        ExtraLabel.AutoSize = True
        ExtraLabel.Location = New System.Drawing.Point(888, 2)
        ExtraLabel.Name = "ExtraLabel"
        ExtraLabel.Size = New System.Drawing.Size(78, 13)
        ExtraLabel.TabIndex = 10
        ExtraLabel.Text = "Extra Charges"
        '
        'ExtraAccBtn
        '
        Me.ExtraAccBtn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ExtraAccBtn.Location = New System.Drawing.Point(888, 16)
        Me.ExtraAccBtn.Name = "ExtraAccBtn"
        Me.ExtraAccBtn.Size = New System.Drawing.Size(100, 20)
        Me.ExtraAccBtn.TabIndex = 11
        Me.ExtraAccBtn.Text = "0"
        Me.ExtraAccBtn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NetLabel
        '
        NetLabel.AutoSize = True
        NetLabel.Location = New System.Drawing.Point(560, 48)
        NetLabel.Name = "NetLabel"
        NetLabel.Size = New System.Drawing.Size(60, 13)
        NetLabel.TabIndex = 12
        NetLabel.Text = "Net Amount"
        '
        'BillAmountNet
        '
        Me.BillAmountNet.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BillAmountNet.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BillAmountNet.Location = New System.Drawing.Point(560, 64)
        Me.BillAmountNet.Name = "BillAmountNet"
        Me.BillAmountNet.Size = New System.Drawing.Size(428, 40)
        Me.BillAmountNet.TabIndex = 13
        Me.BillAmountNet.Text = "0"
        Me.BillAmountNet.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SaveButn
        '
        Me.SaveButn.BackColor = System.Drawing.Color.Teal
        Me.SaveButn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SaveButn.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveButn.ForeColor = System.Drawing.Color.White
        Me.SaveButn.Location = New System.Drawing.Point(1000, 16)
        Me.SaveButn.Name = "SaveButn"
        Me.SaveButn.Size = New System.Drawing.Size(222, 76)
        Me.SaveButn.TabIndex = 14
        Me.SaveButn.Text = "Save (F6)"
        Me.SaveButn.UseVisualStyleBackColor = False
        '
        'FormStrip
        '
        Me.FormStrip.BackColor = System.Drawing.Color.Teal
        Me.FormStrip.Controls.Add(Me.RefreshBtn)
        Me.FormStrip.Controls.Add(Me.Button9)
        Me.FormStrip.Controls.Add(Me.Button7)
        Me.FormStrip.Controls.Add(Me.Button8)
        Me.FormStrip.Controls.Add(Me.ExtraAcc)
        Me.FormStrip.Controls.Add(Me.ProcessingBtn)
        Me.FormStrip.Controls.Add(Me.BllSettleBtn)
        Me.FormStrip.Controls.Add(Me.DocumentBtn)
        Me.FormStrip.Controls.Add(Me.ShowProBtn)
        Me.FormStrip.Controls.Add(Me.Button19)
        Me.FormStrip.Controls.Add(Me.OpenCashBtn)
        Me.FormStrip.Controls.Add(Me.Button10)
        Me.FormStrip.Controls.Add(Me.Button11)
        Me.FormStrip.Controls.Add(Me.CalcBtn)
        Me.FormStrip.Controls.Add(Me.ShortKeysBtn)
        Me.FormStrip.Location = New System.Drawing.Point(1040, 45)
        Me.FormStrip.Name = "FormStrip"
        Me.FormStrip.Size = New System.Drawing.Size(194, 480)
        Me.FormStrip.TabIndex = 8
        Me.FormStrip.Visible = False
        '
        'RefreshBtn
        '
        Me.RefreshBtn.BackColor = System.Drawing.Color.Teal
        Me.RefreshBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RefreshBtn.ForeColor = System.Drawing.Color.White
        Me.RefreshBtn.Location = New System.Drawing.Point(2, 4)
        Me.RefreshBtn.Name = "RefreshBtn"
        Me.RefreshBtn.Size = New System.Drawing.Size(190, 29)
        Me.RefreshBtn.TabIndex = 0
        Me.RefreshBtn.Text = "Refresh (F5)"
        Me.RefreshBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RefreshBtn.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.Teal
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.ForeColor = System.Drawing.Color.White
        Me.Button9.Location = New System.Drawing.Point(2, 35)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(190, 29)
        Me.Button9.TabIndex = 1
        Me.Button9.Text = "Re Print (F11)"
        Me.Button9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.Teal
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.ForeColor = System.Drawing.Color.White
        Me.Button7.Location = New System.Drawing.Point(2, 66)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(190, 29)
        Me.Button7.TabIndex = 2
        Me.Button7.Text = "Delete Voucher (F9)"
        Me.Button7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.Teal
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.ForeColor = System.Drawing.Color.White
        Me.Button8.Location = New System.Drawing.Point(2, 97)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(190, 29)
        Me.Button8.TabIndex = 3
        Me.Button8.Text = "Remove Selected Line (F10)"
        Me.Button8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button8.UseVisualStyleBackColor = False
        '
        'ExtraAcc
        '
        Me.ExtraAcc.BackColor = System.Drawing.Color.Teal
        Me.ExtraAcc.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExtraAcc.ForeColor = System.Drawing.Color.White
        Me.ExtraAcc.Location = New System.Drawing.Point(2, 128)
        Me.ExtraAcc.Name = "ExtraAcc"
        Me.ExtraAcc.Size = New System.Drawing.Size(190, 29)
        Me.ExtraAcc.TabIndex = 4
        Me.ExtraAcc.Text = "Extra Charges / Discount"
        Me.ExtraAcc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ExtraAcc.UseVisualStyleBackColor = False
        '
        'ProcessingBtn
        '
        Me.ProcessingBtn.BackColor = System.Drawing.Color.Teal
        Me.ProcessingBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ProcessingBtn.ForeColor = System.Drawing.Color.White
        Me.ProcessingBtn.Location = New System.Drawing.Point(2, 159)
        Me.ProcessingBtn.Name = "ProcessingBtn"
        Me.ProcessingBtn.Size = New System.Drawing.Size(190, 29)
        Me.ProcessingBtn.TabIndex = 5
        Me.ProcessingBtn.Text = "Import Pending Voucher"
        Me.ProcessingBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ProcessingBtn.UseVisualStyleBackColor = False
        '
        'BllSettleBtn
        '
        Me.BllSettleBtn.BackColor = System.Drawing.Color.Teal
        Me.BllSettleBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BllSettleBtn.ForeColor = System.Drawing.Color.White
        Me.BllSettleBtn.Location = New System.Drawing.Point(2, 190)
        Me.BllSettleBtn.Name = "BllSettleBtn"
        Me.BllSettleBtn.Size = New System.Drawing.Size(190, 29)
        Me.BllSettleBtn.TabIndex = 6
        Me.BllSettleBtn.Text = "Bill Wise Settlement"
        Me.BllSettleBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BllSettleBtn.UseVisualStyleBackColor = False
        '
        'DocumentBtn
        '
        Me.DocumentBtn.BackColor = System.Drawing.Color.Teal
        Me.DocumentBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DocumentBtn.ForeColor = System.Drawing.Color.White
        Me.DocumentBtn.Location = New System.Drawing.Point(2, 221)
        Me.DocumentBtn.Name = "DocumentBtn"
        Me.DocumentBtn.Size = New System.Drawing.Size(190, 29)
        Me.DocumentBtn.TabIndex = 7
        Me.DocumentBtn.Text = "Attach Document"
        Me.DocumentBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DocumentBtn.UseVisualStyleBackColor = False
        '
        'ShowProBtn
        '
        Me.ShowProBtn.BackColor = System.Drawing.Color.Teal
        Me.ShowProBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ShowProBtn.ForeColor = System.Drawing.Color.White
        Me.ShowProBtn.Location = New System.Drawing.Point(2, 252)
        Me.ShowProBtn.Name = "ShowProBtn"
        Me.ShowProBtn.Size = New System.Drawing.Size(190, 29)
        Me.ShowProBtn.TabIndex = 8
        Me.ShowProBtn.Text = "Show Profit (F1)"
        Me.ShowProBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ShowProBtn.UseVisualStyleBackColor = False
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.Teal
        Me.Button19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button19.ForeColor = System.Drawing.Color.White
        Me.Button19.Location = New System.Drawing.Point(2, 283)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(190, 29)
        Me.Button19.TabIndex = 9
        Me.Button19.Text = "Advance Search"
        Me.Button19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button19.UseVisualStyleBackColor = False
        '
        'OpenCashBtn
        '
        Me.OpenCashBtn.BackColor = System.Drawing.Color.Teal
        Me.OpenCashBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OpenCashBtn.ForeColor = System.Drawing.Color.White
        Me.OpenCashBtn.Location = New System.Drawing.Point(2, 314)
        Me.OpenCashBtn.Name = "OpenCashBtn"
        Me.OpenCashBtn.Size = New System.Drawing.Size(190, 29)
        Me.OpenCashBtn.TabIndex = 10
        Me.OpenCashBtn.Text = "Open Cash Drawer"
        Me.OpenCashBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.OpenCashBtn.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.Teal
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.ForeColor = System.Drawing.Color.White
        Me.Button10.Location = New System.Drawing.Point(2, 345)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(190, 29)
        Me.Button10.TabIndex = 11
        Me.Button10.Text = "Voucher Settings"
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.Teal
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.ForeColor = System.Drawing.Color.White
        Me.Button11.Location = New System.Drawing.Point(2, 376)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(190, 29)
        Me.Button11.TabIndex = 12
        Me.Button11.Text = "Table Settings"
        Me.Button11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button11.UseVisualStyleBackColor = False
        '
        'CalcBtn
        '
        Me.CalcBtn.BackColor = System.Drawing.Color.Teal
        Me.CalcBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CalcBtn.ForeColor = System.Drawing.Color.White
        Me.CalcBtn.Location = New System.Drawing.Point(2, 407)
        Me.CalcBtn.Name = "CalcBtn"
        Me.CalcBtn.Size = New System.Drawing.Size(190, 29)
        Me.CalcBtn.TabIndex = 13
        Me.CalcBtn.Text = "Calculator"
        Me.CalcBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CalcBtn.UseVisualStyleBackColor = False
        '
        'ShortKeysBtn
        '
        Me.ShortKeysBtn.BackColor = System.Drawing.Color.Teal
        Me.ShortKeysBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ShortKeysBtn.ForeColor = System.Drawing.Color.White
        Me.ShortKeysBtn.Location = New System.Drawing.Point(2, 438)
        Me.ShortKeysBtn.Name = "ShortKeysBtn"
        Me.ShortKeysBtn.Size = New System.Drawing.Size(190, 29)
        Me.ShortKeysBtn.TabIndex = 14
        Me.ShortKeysBtn.Text = "Short Keys"
        Me.ShortKeysBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ShortKeysBtn.UseVisualStyleBackColor = False
        '
        'ItemPannel
        '
        Me.ItemPannel.BackColor = System.Drawing.Color.Teal
        Me.ItemPannel.Controls.Add(Me.Button12)
        Me.ItemPannel.Controls.Add(Me.Button13)
        Me.ItemPannel.Location = New System.Drawing.Point(885, 45)
        Me.ItemPannel.Name = "ItemPannel"
        Me.ItemPannel.Size = New System.Drawing.Size(150, 70)
        Me.ItemPannel.TabIndex = 9
        Me.ItemPannel.Visible = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.Teal
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.ForeColor = System.Drawing.Color.White
        Me.Button12.Location = New System.Drawing.Point(2, 4)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(146, 29)
        Me.Button12.TabIndex = 0
        Me.Button12.Text = "New Item (Ctrl+I)"
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.Teal
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.ForeColor = System.Drawing.Color.White
        Me.Button13.Location = New System.Drawing.Point(2, 35)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(146, 29)
        Me.Button13.TabIndex = 1
        Me.Button13.Text = "Item Settings"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Panel8
        '
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.VcnoSearch)
        Me.Panel8.Controls.Add(Me.OkSearchBtn)
        Me.Panel8.Location = New System.Drawing.Point(6, 122)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(230, 36)
        Me.Panel8.TabIndex = 10
        Me.Panel8.Visible = False
        '
        'VcnoSearch
        '
        Me.VcnoSearch.Location = New System.Drawing.Point(6, 7)
        Me.VcnoSearch.Name = "VcnoSearch"
        Me.VcnoSearch.Size = New System.Drawing.Size(140, 20)
        Me.VcnoSearch.TabIndex = 0
        '
        'OkSearchBtn
        '
        Me.OkSearchBtn.Location = New System.Drawing.Point(152, 5)
        Me.OkSearchBtn.Name = "OkSearchBtn"
        Me.OkSearchBtn.Size = New System.Drawing.Size(70, 24)
        Me.OkSearchBtn.TabIndex = 1
        Me.OkSearchBtn.Text = "OK"
        Me.OkSearchBtn.UseVisualStyleBackColor = True
        '
        'EAPnl
        '
        Me.EAPnl.BackColor = System.Drawing.Color.White
        Me.EAPnl.Controls.Add(Me.Label14)
        Me.EAPnl.Controls.Add(Me.LedgerHeadCmbo)
        Me.EAPnl.Controls.Add(Me.Label15)
        Me.EAPnl.Controls.Add(Me.PlMinCmbo)
        Me.EAPnl.Controls.Add(Me.Label18)
        Me.EAPnl.Controls.Add(Me.ExAccAmtTxt)
        Me.EAPnl.Controls.Add(Me.Button15)
        Me.EAPnl.Controls.Add(Me.DiscountBtn)
        Me.EAPnl.Controls.Add(Me.RoundOffBtn)
        Me.EAPnl.Controls.Add(Me.LedgerMasterDataGridView1)
        Me.EAPnl.Controls.Add(Me.Button17)
        Me.EAPnl.Location = New System.Drawing.Point(300, 170)
        Me.EAPnl.Name = "EAPnl"
        Me.EAPnl.Size = New System.Drawing.Size(540, 310)
        Me.EAPnl.TabIndex = 11
        Me.EAPnl.TabStop = False
        Me.EAPnl.Text = "Extra Charges / Discount"
        Me.EAPnl.Visible = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(10, 20)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(66, 13)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "Ledger Head"
        '
        'LedgerHeadCmbo
        '
        Me.LedgerHeadCmbo.DataSource = Me.LedgerNamesMasterBindingSource1
        Me.LedgerHeadCmbo.DisplayMember = "LedgerName"
        Me.LedgerHeadCmbo.FormattingEnabled = True
        Me.LedgerHeadCmbo.Location = New System.Drawing.Point(10, 36)
        Me.LedgerHeadCmbo.Name = "LedgerHeadCmbo"
        Me.LedgerHeadCmbo.Size = New System.Drawing.Size(220, 21)
        Me.LedgerHeadCmbo.TabIndex = 1
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(236, 20)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(30, 13)
        Me.Label15.TabIndex = 2
        Me.Label15.Text = "+ / -"
        '
        'PlMinCmbo
        '
        Me.PlMinCmbo.FormattingEnabled = True
        Me.PlMinCmbo.Items.AddRange(New Object() {"+", "-"})
        Me.PlMinCmbo.Location = New System.Drawing.Point(236, 36)
        Me.PlMinCmbo.Name = "PlMinCmbo"
        Me.PlMinCmbo.Size = New System.Drawing.Size(50, 21)
        Me.PlMinCmbo.TabIndex = 3
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(292, 20)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(36, 13)
        Me.Label18.TabIndex = 4
        Me.Label18.Text = "Amount"
        '
        'ExAccAmtTxt
        '
        Me.ExAccAmtTxt.Location = New System.Drawing.Point(292, 36)
        Me.ExAccAmtTxt.Name = "ExAccAmtTxt"
        Me.ExAccAmtTxt.Size = New System.Drawing.Size(100, 20)
        Me.ExAccAmtTxt.TabIndex = 5
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.Teal
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button15.ForeColor = System.Drawing.Color.White
        Me.Button15.Location = New System.Drawing.Point(398, 34)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(70, 25)
        Me.Button15.TabIndex = 6
        Me.Button15.Text = "Add"
        Me.Button15.UseVisualStyleBackColor = False
        '
        'DiscountBtn
        '
        Me.DiscountBtn.BackColor = System.Drawing.Color.Teal
        Me.DiscountBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DiscountBtn.ForeColor = System.Drawing.Color.White
        Me.DiscountBtn.Location = New System.Drawing.Point(10, 64)
        Me.DiscountBtn.Name = "DiscountBtn"
        Me.DiscountBtn.Size = New System.Drawing.Size(100, 25)
        Me.DiscountBtn.TabIndex = 7
        Me.DiscountBtn.Text = "Discount"
        Me.DiscountBtn.UseVisualStyleBackColor = False
        '
        'RoundOffBtn
        '
        Me.RoundOffBtn.BackColor = System.Drawing.Color.Teal
        Me.RoundOffBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RoundOffBtn.ForeColor = System.Drawing.Color.White
        Me.RoundOffBtn.Location = New System.Drawing.Point(116, 64)
        Me.RoundOffBtn.Name = "RoundOffBtn"
        Me.RoundOffBtn.Size = New System.Drawing.Size(100, 25)
        Me.RoundOffBtn.TabIndex = 8
        Me.RoundOffBtn.Text = "Round Off"
        Me.RoundOffBtn.UseVisualStyleBackColor = False
        '
        'LedgerMasterDataGridView1
        '
        Me.LedgerMasterDataGridView1.AutoGenerateColumns = False
        Me.LedgerMasterDataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.LedgerMasterDataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LedgerMasterDataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.LedVno, Me.DataGridViewTextBoxColumn187, Me.DataGridViewTextBoxColumn188, Me.DataGridViewTextBoxColumn189, Me.DataGridViewTextBoxColumn191, Me.DataGridViewTextBoxColumn192, Me.LedNarration})
        Me.LedgerMasterDataGridView1.DataSource = Me.LedgerMasterBindingSource1
        Me.LedgerMasterDataGridView1.Location = New System.Drawing.Point(10, 96)
        Me.LedgerMasterDataGridView1.Name = "LedgerMasterDataGridView1"
        Me.LedgerMasterDataGridView1.Size = New System.Drawing.Size(520, 170)
        Me.LedgerMasterDataGridView1.TabIndex = 9
        '
        'LedVno
        '
        Me.LedVno.DataPropertyName = "LedVno"
        Me.LedVno.HeaderText = "VcNo"
        Me.LedVno.Name = "LedVno"
        Me.LedVno.Width = 60
        '
        'DataGridViewTextBoxColumn187
        '
        Me.DataGridViewTextBoxColumn187.DataPropertyName = "LedName"
        Me.DataGridViewTextBoxColumn187.HeaderText = "Head"
        Me.DataGridViewTextBoxColumn187.Name = "DataGridViewTextBoxColumn187"
        Me.DataGridViewTextBoxColumn187.Width = 160
        '
        'DataGridViewTextBoxColumn188
        '
        Me.DataGridViewTextBoxColumn188.DataPropertyName = "LedDate"
        Me.DataGridViewTextBoxColumn188.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn188.Name = "DataGridViewTextBoxColumn188"
        Me.DataGridViewTextBoxColumn188.Width = 80
        '
        'DataGridViewTextBoxColumn189
        '
        Me.DataGridViewTextBoxColumn189.DataPropertyName = "LedVtype"
        Me.DataGridViewTextBoxColumn189.HeaderText = "Voucher"
        Me.DataGridViewTextBoxColumn189.Name = "DataGridViewTextBoxColumn189"
        Me.DataGridViewTextBoxColumn189.Width = 80
        '
        'DataGridViewTextBoxColumn191
        '
        Me.DataGridViewTextBoxColumn191.DataPropertyName = "LedDebit"
        Me.DataGridViewTextBoxColumn191.HeaderText = "+"
        Me.DataGridViewTextBoxColumn191.Name = "DataGridViewTextBoxColumn191"
        Me.DataGridViewTextBoxColumn191.Width = 60
        '
        'DataGridViewTextBoxColumn192
        '
        Me.DataGridViewTextBoxColumn192.DataPropertyName = "LedCredit"
        Me.DataGridViewTextBoxColumn192.HeaderText = "-"
        Me.DataGridViewTextBoxColumn192.Name = "DataGridViewTextBoxColumn192"
        Me.DataGridViewTextBoxColumn192.Width = 60
        '
        'LedNarration
        '
        Me.LedNarration.DataPropertyName = "LedNarration"
        Me.LedNarration.HeaderText = "Narration"
        Me.LedNarration.Name = "LedNarration"
        Me.LedNarration.Visible = False
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.Teal
        Me.Button17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button17.ForeColor = System.Drawing.Color.White
        Me.Button17.Location = New System.Drawing.Point(440, 274)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(90, 28)
        Me.Button17.TabIndex = 10
        Me.Button17.Text = "Close"
        Me.Button17.UseVisualStyleBackColor = False
        '
        'ProcessGrp
        '
        Me.ProcessGrp.BackColor = System.Drawing.Color.White
        Me.ProcessGrp.Controls.Add(PartyTxtLabel)
        Me.ProcessGrp.Controls.Add(Me.PartyTxt)
        Me.ProcessGrp.Controls.Add(Me.Button20)
        Me.ProcessGrp.Controls.Add(Me.Button21)
        Me.ProcessGrp.Controls.Add(Me.Button22)
        Me.ProcessGrp.Controls.Add(Me.Button23)
        Me.ProcessGrp.Controls.Add(Me.Button24)
        Me.ProcessGrp.Controls.Add(Me.Button25)
        Me.ProcessGrp.Controls.Add(StatusLabel)
        Me.ProcessGrp.Controls.Add(Me.StatusCombo)
        Me.ProcessGrp.Controls.Add(VoucherModeLabel)
        Me.ProcessGrp.Controls.Add(Me.VoucherModeCombo)
        Me.ProcessGrp.Controls.Add(Me.FindBtn)
        Me.ProcessGrp.Controls.Add(Me.Button3)
        Me.ProcessGrp.Controls.Add(Me.ProcessGridMainSingle)
        Me.ProcessGrp.Controls.Add(Me.ProcessGridMain)
        Me.ProcessGrp.Controls.Add(Me.ProcessBtn)
        Me.ProcessGrp.Location = New System.Drawing.Point(100, 170)
        Me.ProcessGrp.Name = "ProcessGrp"
        Me.ProcessGrp.Size = New System.Drawing.Size(1040, 340)
        Me.ProcessGrp.TabIndex = 12
        Me.ProcessGrp.TabStop = False
        Me.ProcessGrp.Text = "Import Pending Voucher"
        Me.ProcessGrp.Visible = False
        '
        'PartyTxtLabel
        '
        PartyTxtLabel.AutoSize = True
        PartyTxtLabel.Location = New System.Drawing.Point(10, 20)
        PartyTxtLabel.Name = "PartyTxtLabel"
        PartyTxtLabel.Size = New System.Drawing.Size(30, 13)
        PartyTxtLabel.TabIndex = 0
        PartyTxtLabel.Text = "Party"
        '
        'PartyTxt
        '
        Me.PartyTxt.Location = New System.Drawing.Point(10, 36)
        Me.PartyTxt.Name = "PartyTxt"
        Me.PartyTxt.Size = New System.Drawing.Size(200, 20)
        Me.PartyTxt.TabIndex = 1
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.Color.Teal
        Me.Button20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button20.ForeColor = System.Drawing.Color.White
        Me.Button20.Location = New System.Drawing.Point(220, 34)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(108, 25)
        Me.Button20.TabIndex = 2
        Me.Button20.Text = "Delivery Notes"
        Me.Button20.UseVisualStyleBackColor = False
        '
        'Button21
        '
        Me.Button21.BackColor = System.Drawing.Color.Teal
        Me.Button21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button21.ForeColor = System.Drawing.Color.White
        Me.Button21.Location = New System.Drawing.Point(332, 34)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(108, 25)
        Me.Button21.TabIndex = 3
        Me.Button21.Text = "Quotations"
        Me.Button21.UseVisualStyleBackColor = False
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.Color.Teal
        Me.Button22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button22.ForeColor = System.Drawing.Color.White
        Me.Button22.Location = New System.Drawing.Point(444, 34)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(108, 25)
        Me.Button22.TabIndex = 4
        Me.Button22.Text = "Sales Orders"
        Me.Button22.UseVisualStyleBackColor = False
        '
        'Button23
        '
        Me.Button23.BackColor = System.Drawing.Color.Teal
        Me.Button23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button23.ForeColor = System.Drawing.Color.White
        Me.Button23.Location = New System.Drawing.Point(556, 34)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(108, 25)
        Me.Button23.TabIndex = 5
        Me.Button23.Text = "Job Cards"
        Me.Button23.UseVisualStyleBackColor = False
        '
        'Button24
        '
        Me.Button24.BackColor = System.Drawing.Color.Teal
        Me.Button24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button24.ForeColor = System.Drawing.Color.White
        Me.Button24.Location = New System.Drawing.Point(668, 34)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(108, 25)
        Me.Button24.TabIndex = 6
        Me.Button24.Text = "Receipt Notes"
        Me.Button24.UseVisualStyleBackColor = False
        '
        'Button25
        '
        Me.Button25.BackColor = System.Drawing.Color.Teal
        Me.Button25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button25.ForeColor = System.Drawing.Color.White
        Me.Button25.Location = New System.Drawing.Point(780, 34)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(108, 25)
        Me.Button25.TabIndex = 7
        Me.Button25.Text = "Purchase Orders"
        Me.Button25.UseVisualStyleBackColor = False
        '
        'StatusLabel
        '
        StatusLabel.AutoSize = True
        StatusLabel.Location = New System.Drawing.Point(10, 64)
        StatusLabel.Name = "StatusLabel"
        StatusLabel.Size = New System.Drawing.Size(36, 13)
        StatusLabel.TabIndex = 8
        StatusLabel.Text = "Status"
        '
        'StatusCombo
        '
        Me.StatusCombo.FormattingEnabled = True
        Me.StatusCombo.Items.AddRange(New Object() {"Non-Processed", "Processed"})
        Me.StatusCombo.Location = New System.Drawing.Point(10, 80)
        Me.StatusCombo.Name = "StatusCombo"
        Me.StatusCombo.Size = New System.Drawing.Size(120, 21)
        Me.StatusCombo.TabIndex = 9
        '
        'VoucherModeLabel
        '
        VoucherModeLabel.AutoSize = True
        VoucherModeLabel.Location = New System.Drawing.Point(136, 64)
        VoucherModeLabel.Name = "VoucherModeLabel"
        VoucherModeLabel.Size = New System.Drawing.Size(42, 13)
        VoucherModeLabel.TabIndex = 10
        VoucherModeLabel.Text = "Voucher"
        '
        'VoucherModeCombo
        '
        Me.VoucherModeCombo.FormattingEnabled = True
        Me.VoucherModeCombo.Items.AddRange(New Object() {"Delivery Note", "Quotation", "Sales Order", "JobCard", "Receipt Note", "Purchase Order"})
        Me.VoucherModeCombo.Location = New System.Drawing.Point(136, 80)
        Me.VoucherModeCombo.Name = "VoucherModeCombo"
        Me.VoucherModeCombo.Size = New System.Drawing.Size(150, 21)
        Me.VoucherModeCombo.TabIndex = 11
        '
        'FindBtn
        '
        Me.FindBtn.BackColor = System.Drawing.Color.Teal
        Me.FindBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FindBtn.ForeColor = System.Drawing.Color.White
        Me.FindBtn.Location = New System.Drawing.Point(292, 78)
        Me.FindBtn.Name = "FindBtn"
        Me.FindBtn.Size = New System.Drawing.Size(80, 25)
        Me.FindBtn.TabIndex = 12
        Me.FindBtn.Text = "Find"
        Me.FindBtn.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Teal
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(950, 12)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(80, 25)
        Me.Button3.TabIndex = 13
        Me.Button3.Text = "Close"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'ProcessGridMainSingle
        '
        Me.ProcessGridMainSingle.AllowUserToAddRows = False
        Me.ProcessGridMainSingle.AutoGenerateColumns = False
        Me.ProcessGridMainSingle.BackgroundColor = System.Drawing.Color.White
        Me.ProcessGridMainSingle.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ProcessGridMainSingle.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn217, Me.DataGridViewTextBoxColumn218, Me.DataGridViewTextBoxColumn219, Me.DataGridViewTextBoxColumn220, Me.DataGridViewTextBoxColumn221, Me.DataGridViewTextBoxColumn222})
        Me.ProcessGridMainSingle.DataSource = Me.MainSingleBindingSource2
        Me.ProcessGridMainSingle.Location = New System.Drawing.Point(10, 110)
        Me.ProcessGridMainSingle.Name = "ProcessGridMainSingle"
        Me.ProcessGridMainSingle.ReadOnly = True
        Me.ProcessGridMainSingle.RowHeadersVisible = False
        Me.ProcessGridMainSingle.Size = New System.Drawing.Size(330, 190)
        Me.ProcessGridMainSingle.TabIndex = 14
        Me.ProcessGridMainSingle.Visible = False
        '
        'DataGridViewTextBoxColumn217
        '
        Me.DataGridViewTextBoxColumn217.DataPropertyName = "MSStatus"
        Me.DataGridViewTextBoxColumn217.HeaderText = "Status"
        Me.DataGridViewTextBoxColumn217.Name = "DataGridViewTextBoxColumn217"
        Me.DataGridViewTextBoxColumn217.Width = 90
        '
        'DataGridViewTextBoxColumn218
        '
        Me.DataGridViewTextBoxColumn218.DataPropertyName = "MSDate"
        Me.DataGridViewTextBoxColumn218.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn218.Name = "DataGridViewTextBoxColumn218"
        Me.DataGridViewTextBoxColumn218.Width = 70
        '
        'DataGridViewTextBoxColumn219
        '
        Me.DataGridViewTextBoxColumn219.DataPropertyName = "MSVoucherMode"
        Me.DataGridViewTextBoxColumn219.HeaderText = "Voucher"
        Me.DataGridViewTextBoxColumn219.Name = "DataGridViewTextBoxColumn219"
        Me.DataGridViewTextBoxColumn219.Width = 90
        '
        'DataGridViewTextBoxColumn220
        '
        Me.DataGridViewTextBoxColumn220.DataPropertyName = "MSPurInv"
        Me.DataGridViewTextBoxColumn220.HeaderText = "No."
        Me.DataGridViewTextBoxColumn220.Name = "DataGridViewTextBoxColumn220"
        Me.DataGridViewTextBoxColumn220.Width = 50
        '
        'DataGridViewTextBoxColumn221
        '
        Me.DataGridViewTextBoxColumn221.DataPropertyName = "MSParty"
        Me.DataGridViewTextBoxColumn221.HeaderText = "Party"
        Me.DataGridViewTextBoxColumn221.Name = "DataGridViewTextBoxColumn221"
        Me.DataGridViewTextBoxColumn221.Width = 100
        '
        'DataGridViewTextBoxColumn222
        '
        Me.DataGridViewTextBoxColumn222.DataPropertyName = "MSNetAmt"
        Me.DataGridViewTextBoxColumn222.HeaderText = "Amount"
        Me.DataGridViewTextBoxColumn222.Name = "DataGridViewTextBoxColumn222"
        Me.DataGridViewTextBoxColumn222.Width = 70
        '
        'ProcessGridMain
        '
        Me.ProcessGridMain.AllowUserToAddRows = False
        Me.ProcessGridMain.AutoGenerateColumns = False
        Me.ProcessGridMain.BackgroundColor = System.Drawing.Color.White
        Me.ProcessGridMain.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ProcessGridMain.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn223, Me.DataGridViewTextBoxColumn224, Me.DataGridViewTextBoxColumn225, Me.DataGridViewTextBoxColumn226, Me.DataGridViewTextBoxColumn227, Me.DataGridViewTextBoxColumn228, Me.DataGridViewTextBoxColumn229, Me.DataGridViewTextBoxColumn230, Me.DataGridViewTextBoxColumn231, Me.DataGridViewTextBoxColumn232, Me.DataGridViewTextBoxColumn233, Me.DataGridViewTextBoxColumn234, Me.DataGridViewTextBoxColumn235, Me.DataGridViewTextBoxColumn236, Me.DataGridViewTextBoxColumn237, Me.DataGridViewTextBoxColumn238, Me.DataGridViewTextBoxColumn239, Me.DataGridViewTextBoxColumn240, Me.DataGridViewTextBoxColumn241, Me.DataGridViewTextBoxColumn242, Me.DataGridViewTextBoxColumn243, Me.DataGridViewTextBoxColumn244, Me.DataGridViewTextBoxColumn245, Me.DataGridViewTextBoxColumn246, Me.DataGridViewTextBoxColumn247, Me.DataGridViewTextBoxColumn248, Me.DataGridViewTextBoxColumn249, Me.DataGridViewTextBoxColumn250, Me.DataGridViewTextBoxColumn251, Me.DataGridViewTextBoxColumn252, Me.DataGridViewTextBoxColumn253})
        Me.ProcessGridMain.DataSource = Me.MainBindingSource4
        Me.ProcessGridMain.Location = New System.Drawing.Point(346, 110)
        Me.ProcessGridMain.Name = "ProcessGridMain"
        Me.ProcessGridMain.RowHeadersVisible = False
        Me.ProcessGridMain.Size = New System.Drawing.Size(684, 190)
        Me.ProcessGridMain.TabIndex = 15
        Me.ProcessGridMain.Visible = False
        '
        'DataGridViewTextBoxColumn223
        '
        Me.DataGridViewTextBoxColumn223.DataPropertyName = "MSLNo"
        Me.DataGridViewTextBoxColumn223.HeaderText = "S.No"
        Me.DataGridViewTextBoxColumn223.Name = "DataGridViewTextBoxColumn223"
        Me.DataGridViewTextBoxColumn223.Width = 40
        '
        'DataGridViewTextBoxColumn224
        '
        Me.DataGridViewTextBoxColumn224.DataPropertyName = "MItemCode"
        Me.DataGridViewTextBoxColumn224.HeaderText = "Item Code"
        Me.DataGridViewTextBoxColumn224.Name = "DataGridViewTextBoxColumn224"
        Me.DataGridViewTextBoxColumn224.Width = 90
        '
        'DataGridViewTextBoxColumn225
        '
        Me.DataGridViewTextBoxColumn225.DataPropertyName = "MItemName"
        Me.DataGridViewTextBoxColumn225.HeaderText = "Item Name"
        Me.DataGridViewTextBoxColumn225.Name = "DataGridViewTextBoxColumn225"
        Me.DataGridViewTextBoxColumn225.Width = 220
        '
        'DataGridViewTextBoxColumn226
        '
        Me.DataGridViewTextBoxColumn226.DataPropertyName = "MQty"
        Me.DataGridViewTextBoxColumn226.HeaderText = "Qty"
        Me.DataGridViewTextBoxColumn226.Name = "DataGridViewTextBoxColumn226"
        Me.DataGridViewTextBoxColumn226.Width = 60
        '
        'DataGridViewTextBoxColumn227
        '
        Me.DataGridViewTextBoxColumn227.DataPropertyName = "MUnit"
        Me.DataGridViewTextBoxColumn227.HeaderText = "Unit"
        Me.DataGridViewTextBoxColumn227.Name = "DataGridViewTextBoxColumn227"
        Me.DataGridViewTextBoxColumn227.Width = 50
        '
        'DataGridViewTextBoxColumn228
        '
        Me.DataGridViewTextBoxColumn228.DataPropertyName = "MPrate"
        Me.DataGridViewTextBoxColumn228.HeaderText = "Cost Price"
        Me.DataGridViewTextBoxColumn228.Name = "DataGridViewTextBoxColumn228"
        Me.DataGridViewTextBoxColumn228.Width = 80
        '
        'DataGridViewTextBoxColumn229
        '
        Me.DataGridViewTextBoxColumn229.DataPropertyName = "MSrate"
        Me.DataGridViewTextBoxColumn229.HeaderText = "Sales Price"
        Me.DataGridViewTextBoxColumn229.Name = "DataGridViewTextBoxColumn229"
        Me.DataGridViewTextBoxColumn229.Width = 80
        '
        'DataGridViewTextBoxColumn230
        '
        Me.DataGridViewTextBoxColumn230.DataPropertyName = "MgstPer"
        Me.DataGridViewTextBoxColumn230.HeaderText = "Tax %"
        Me.DataGridViewTextBoxColumn230.Name = "DataGridViewTextBoxColumn230"
        Me.DataGridViewTextBoxColumn230.Width = 50
        '
        'DataGridViewTextBoxColumn231
        '
        Me.DataGridViewTextBoxColumn231.DataPropertyName = "MGstCus"
        Me.DataGridViewTextBoxColumn231.HeaderText = "Tax Amt"
        Me.DataGridViewTextBoxColumn231.Name = "DataGridViewTextBoxColumn231"
        Me.DataGridViewTextBoxColumn231.Width = 70
        '
        'DataGridViewTextBoxColumn232
        '
        Me.DataGridViewTextBoxColumn232.DataPropertyName = "MTax"
        Me.DataGridViewTextBoxColumn232.HeaderText = "Total Tax"
        Me.DataGridViewTextBoxColumn232.Name = "DataGridViewTextBoxColumn232"
        Me.DataGridViewTextBoxColumn232.Width = 70
        '
        'DataGridViewTextBoxColumn233
        '
        Me.DataGridViewTextBoxColumn233.DataPropertyName = "MCostWTax"
        Me.DataGridViewTextBoxColumn233.HeaderText = "Rate With Tax"
        Me.DataGridViewTextBoxColumn233.Name = "DataGridViewTextBoxColumn233"
        Me.DataGridViewTextBoxColumn233.Width = 80
        '
        'DataGridViewTextBoxColumn234
        '
        Me.DataGridViewTextBoxColumn234.DataPropertyName = "MWhRate"
        Me.DataGridViewTextBoxColumn234.HeaderText = "Rate Without Tax"
        Me.DataGridViewTextBoxColumn234.Name = "DataGridViewTextBoxColumn234"
        Me.DataGridViewTextBoxColumn234.Width = 80
        '
        'DataGridViewTextBoxColumn235
        '
        Me.DataGridViewTextBoxColumn235.DataPropertyName = "MRTWTax"
        Me.DataGridViewTextBoxColumn235.HeaderText = "Amount With Tax"
        Me.DataGridViewTextBoxColumn235.Name = "DataGridViewTextBoxColumn235"
        Me.DataGridViewTextBoxColumn235.Width = 80
        '
        'DataGridViewTextBoxColumn236
        '
        Me.DataGridViewTextBoxColumn236.DataPropertyName = "MDiscount"
        Me.DataGridViewTextBoxColumn236.HeaderText = "Discount"
        Me.DataGridViewTextBoxColumn236.Name = "DataGridViewTextBoxColumn236"
        Me.DataGridViewTextBoxColumn236.Width = 60
        '
        'DataGridViewTextBoxColumn237
        '
        Me.DataGridViewTextBoxColumn237.DataPropertyName = "MAmt"
        Me.DataGridViewTextBoxColumn237.HeaderText = "Total Without Tax"
        Me.DataGridViewTextBoxColumn237.Name = "DataGridViewTextBoxColumn237"
        Me.DataGridViewTextBoxColumn237.Width = 80
        '
        'DataGridViewTextBoxColumn238
        '
        Me.DataGridViewTextBoxColumn238.DataPropertyName = "MTotalAmt"
        Me.DataGridViewTextBoxColumn238.HeaderText = "Total Amount"
        Me.DataGridViewTextBoxColumn238.Name = "DataGridViewTextBoxColumn238"
        Me.DataGridViewTextBoxColumn238.Width = 90
        '
        'DataGridViewTextBoxColumn239
        '
        Me.DataGridViewTextBoxColumn239.DataPropertyName = "MProfit"
        Me.DataGridViewTextBoxColumn239.HeaderText = "Profit"
        Me.DataGridViewTextBoxColumn239.Name = "DataGridViewTextBoxColumn239"
        Me.DataGridViewTextBoxColumn239.Width = 70
        '
        'DataGridViewTextBoxColumn240
        '
        Me.DataGridViewTextBoxColumn240.DataPropertyName = "MQtyIn"
        Me.DataGridViewTextBoxColumn240.HeaderText = "Qty In"
        Me.DataGridViewTextBoxColumn240.Name = "DataGridViewTextBoxColumn240"
        Me.DataGridViewTextBoxColumn240.Visible = False
        '
        'DataGridViewTextBoxColumn241
        '
        Me.DataGridViewTextBoxColumn241.DataPropertyName = "MQtyOut"
        Me.DataGridViewTextBoxColumn241.HeaderText = "Qty Out"
        Me.DataGridViewTextBoxColumn241.Name = "DataGridViewTextBoxColumn241"
        Me.DataGridViewTextBoxColumn241.Visible = False
        '
        'DataGridViewTextBoxColumn242
        '
        Me.DataGridViewTextBoxColumn242.DataPropertyName = "MDate"
        Me.DataGridViewTextBoxColumn242.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn242.Name = "DataGridViewTextBoxColumn242"
        Me.DataGridViewTextBoxColumn242.Visible = False
        '
        'DataGridViewTextBoxColumn243
        '
        Me.DataGridViewTextBoxColumn243.DataPropertyName = "MTime"
        Me.DataGridViewTextBoxColumn243.HeaderText = "Time"
        Me.DataGridViewTextBoxColumn243.Name = "DataGridViewTextBoxColumn243"
        Me.DataGridViewTextBoxColumn243.Visible = False
        '
        'DataGridViewTextBoxColumn244
        '
        Me.DataGridViewTextBoxColumn244.DataPropertyName = "MPurInv"
        Me.DataGridViewTextBoxColumn244.HeaderText = "Voucher No"
        Me.DataGridViewTextBoxColumn244.Name = "DataGridViewTextBoxColumn244"
        Me.DataGridViewTextBoxColumn244.Visible = False
        '
        'DataGridViewTextBoxColumn245
        '
        Me.DataGridViewTextBoxColumn245.DataPropertyName = "MVoucherMode"
        Me.DataGridViewTextBoxColumn245.HeaderText = "Voucher"
        Me.DataGridViewTextBoxColumn245.Name = "DataGridViewTextBoxColumn245"
        Me.DataGridViewTextBoxColumn245.Visible = False
        '
        'DataGridViewTextBoxColumn246
        '
        Me.DataGridViewTextBoxColumn246.DataPropertyName = "MRefrence"
        Me.DataGridViewTextBoxColumn246.HeaderText = "Reference"
        Me.DataGridViewTextBoxColumn246.Name = "DataGridViewTextBoxColumn246"
        Me.DataGridViewTextBoxColumn246.Visible = False
        '
        'DataGridViewTextBoxColumn247
        '
        Me.DataGridViewTextBoxColumn247.DataPropertyName = "MParty"
        Me.DataGridViewTextBoxColumn247.HeaderText = "Party"
        Me.DataGridViewTextBoxColumn247.Name = "DataGridViewTextBoxColumn247"
        Me.DataGridViewTextBoxColumn247.Visible = False
        '
        'DataGridViewTextBoxColumn248
        '
        Me.DataGridViewTextBoxColumn248.DataPropertyName = "MEmployee"
        Me.DataGridViewTextBoxColumn248.HeaderText = "Employee"
        Me.DataGridViewTextBoxColumn248.Name = "DataGridViewTextBoxColumn248"
        Me.DataGridViewTextBoxColumn248.Visible = False
        '
        'DataGridViewTextBoxColumn249
        '
        Me.DataGridViewTextBoxColumn249.DataPropertyName = "MUser"
        Me.DataGridViewTextBoxColumn249.HeaderText = "User"
        Me.DataGridViewTextBoxColumn249.Name = "DataGridViewTextBoxColumn249"
        Me.DataGridViewTextBoxColumn249.Visible = False
        '
        'DataGridViewTextBoxColumn250
        '
        Me.DataGridViewTextBoxColumn250.DataPropertyName = "MCategory"
        Me.DataGridViewTextBoxColumn250.HeaderText = "Category"
        Me.DataGridViewTextBoxColumn250.Name = "DataGridViewTextBoxColumn250"
        Me.DataGridViewTextBoxColumn250.Visible = False
        '
        'DataGridViewTextBoxColumn251
        '
        Me.DataGridViewTextBoxColumn251.DataPropertyName = "MMode"
        Me.DataGridViewTextBoxColumn251.HeaderText = "Mode"
        Me.DataGridViewTextBoxColumn251.Name = "DataGridViewTextBoxColumn251"
        Me.DataGridViewTextBoxColumn251.Visible = False
        '
        'DataGridViewTextBoxColumn252
        '
        Me.DataGridViewTextBoxColumn252.DataPropertyName = "MMOP"
        Me.DataGridViewTextBoxColumn252.HeaderText = "MOP"
        Me.DataGridViewTextBoxColumn252.Name = "DataGridViewTextBoxColumn252"
        Me.DataGridViewTextBoxColumn252.Visible = False
        '
        'DataGridViewTextBoxColumn253
        '
        Me.DataGridViewTextBoxColumn253.DataPropertyName = "MCusTxt01"
        Me.DataGridViewTextBoxColumn253.HeaderText = "Status"
        Me.DataGridViewTextBoxColumn253.Name = "DataGridViewTextBoxColumn253"
        Me.DataGridViewTextBoxColumn253.Visible = False
        '
        'ProcessBtn
        '
        Me.ProcessBtn.BackColor = System.Drawing.Color.Teal
        Me.ProcessBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ProcessBtn.ForeColor = System.Drawing.Color.White
        Me.ProcessBtn.Location = New System.Drawing.Point(900, 304)
        Me.ProcessBtn.Name = "ProcessBtn"
        Me.ProcessBtn.Size = New System.Drawing.Size(130, 28)
        Me.ProcessBtn.TabIndex = 16
        Me.ProcessBtn.Text = "Import Lines"
        Me.ProcessBtn.UseVisualStyleBackColor = False
        Me.ProcessBtn.Visible = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.WidthSNoTextBox)
        Me.GroupBox4.Controls.Add(Me.WidthItemCodeTextBox)
        Me.GroupBox4.Controls.Add(Me.WidthItemNameTextBox)
        Me.GroupBox4.Controls.Add(Me.WidthQtyTextBox)
        Me.GroupBox4.Controls.Add(Me.WidthUnitTextBox)
        Me.GroupBox4.Controls.Add(Me.WidthCostTextBox)
        Me.GroupBox4.Controls.Add(Me.WidthSalesPriceTextBox)
        Me.GroupBox4.Controls.Add(Me.WidthTaxPersendageTextBox)
        Me.GroupBox4.Controls.Add(Me.WidthTaxAmtTextBox)
        Me.GroupBox4.Controls.Add(Me.WidthTotalTaxTextBox)
        Me.GroupBox4.Controls.Add(Me.WidthTaxPerItemTextBox)
        Me.GroupBox4.Controls.Add(Me.WidthWithOutTaxAmtTextBox)
        Me.GroupBox4.Controls.Add(Me.WidthWithTaxAmtTextBox)
        Me.GroupBox4.Controls.Add(Me.WidthItemDiscountTextBox)
        Me.GroupBox4.Controls.Add(Me.WidthWithOutTaxTotalTextBox)
        Me.GroupBox4.Controls.Add(Me.WidthTotalAmtTextBox)
        Me.GroupBox4.Controls.Add(Me.WidthProfitPerItemTextBox)
        Me.GroupBox4.Location = New System.Drawing.Point(6, 660)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(300, 200)
        Me.GroupBox4.TabIndex = 13
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Table Settings"
        Me.GroupBox4.Visible = False
        '
        'WidthSNoTextBox
        '
        Me.WidthSNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "WidthSNo", True))
        Me.WidthSNoTextBox.Location = New System.Drawing.Point(6, 16)
        Me.WidthSNoTextBox.Name = "WidthSNoTextBox"
        Me.WidthSNoTextBox.Size = New System.Drawing.Size(52, 20)
        Me.WidthSNoTextBox.TabIndex = 0
        '
        'WidthItemCodeTextBox
        '
        Me.WidthItemCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "WidthItemCode", True))
        Me.WidthItemCodeTextBox.Location = New System.Drawing.Point(64, 16)
        Me.WidthItemCodeTextBox.Name = "WidthItemCodeTextBox"
        Me.WidthItemCodeTextBox.Size = New System.Drawing.Size(52, 20)
        Me.WidthItemCodeTextBox.TabIndex = 1
        '
        'WidthItemNameTextBox
        '
        Me.WidthItemNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "WidthItemName", True))
        Me.WidthItemNameTextBox.Location = New System.Drawing.Point(122, 16)
        Me.WidthItemNameTextBox.Name = "WidthItemNameTextBox"
        Me.WidthItemNameTextBox.Size = New System.Drawing.Size(52, 20)
        Me.WidthItemNameTextBox.TabIndex = 2
        '
        'WidthQtyTextBox
        '
        Me.WidthQtyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "WidthQty", True))
        Me.WidthQtyTextBox.Location = New System.Drawing.Point(180, 16)
        Me.WidthQtyTextBox.Name = "WidthQtyTextBox"
        Me.WidthQtyTextBox.Size = New System.Drawing.Size(52, 20)
        Me.WidthQtyTextBox.TabIndex = 3
        '
        'WidthUnitTextBox
        '
        Me.WidthUnitTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "WidthUnit", True))
        Me.WidthUnitTextBox.Location = New System.Drawing.Point(238, 16)
        Me.WidthUnitTextBox.Name = "WidthUnitTextBox"
        Me.WidthUnitTextBox.Size = New System.Drawing.Size(52, 20)
        Me.WidthUnitTextBox.TabIndex = 4
        '
        'WidthCostTextBox
        '
        Me.WidthCostTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "WidthCost", True))
        Me.WidthCostTextBox.Location = New System.Drawing.Point(6, 40)
        Me.WidthCostTextBox.Name = "WidthCostTextBox"
        Me.WidthCostTextBox.Size = New System.Drawing.Size(52, 20)
        Me.WidthCostTextBox.TabIndex = 5
        '
        'WidthSalesPriceTextBox
        '
        Me.WidthSalesPriceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "WidthSalesPrice", True))
        Me.WidthSalesPriceTextBox.Location = New System.Drawing.Point(64, 40)
        Me.WidthSalesPriceTextBox.Name = "WidthSalesPriceTextBox"
        Me.WidthSalesPriceTextBox.Size = New System.Drawing.Size(52, 20)
        Me.WidthSalesPriceTextBox.TabIndex = 6
        '
        'WidthTaxPersendageTextBox
        '
        Me.WidthTaxPersendageTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "WidthTaxPersendage", True))
        Me.WidthTaxPersendageTextBox.Location = New System.Drawing.Point(122, 40)
        Me.WidthTaxPersendageTextBox.Name = "WidthTaxPersendageTextBox"
        Me.WidthTaxPersendageTextBox.Size = New System.Drawing.Size(52, 20)
        Me.WidthTaxPersendageTextBox.TabIndex = 7
        '
        'WidthTaxAmtTextBox
        '
        Me.WidthTaxAmtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "WidthTaxAmt", True))
        Me.WidthTaxAmtTextBox.Location = New System.Drawing.Point(180, 40)
        Me.WidthTaxAmtTextBox.Name = "WidthTaxAmtTextBox"
        Me.WidthTaxAmtTextBox.Size = New System.Drawing.Size(52, 20)
        Me.WidthTaxAmtTextBox.TabIndex = 8
        '
        'WidthTotalTaxTextBox
        '
        Me.WidthTotalTaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "WidthTotalTax", True))
        Me.WidthTotalTaxTextBox.Location = New System.Drawing.Point(238, 40)
        Me.WidthTotalTaxTextBox.Name = "WidthTotalTaxTextBox"
        Me.WidthTotalTaxTextBox.Size = New System.Drawing.Size(52, 20)
        Me.WidthTotalTaxTextBox.TabIndex = 9
        '
        'WidthTaxPerItemTextBox
        '
        Me.WidthTaxPerItemTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "WidthTaxPerItem", True))
        Me.WidthTaxPerItemTextBox.Location = New System.Drawing.Point(6, 64)
        Me.WidthTaxPerItemTextBox.Name = "WidthTaxPerItemTextBox"
        Me.WidthTaxPerItemTextBox.Size = New System.Drawing.Size(52, 20)
        Me.WidthTaxPerItemTextBox.TabIndex = 10
        '
        'WidthWithOutTaxAmtTextBox
        '
        Me.WidthWithOutTaxAmtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "WidthWithOutTaxAmt", True))
        Me.WidthWithOutTaxAmtTextBox.Location = New System.Drawing.Point(64, 64)
        Me.WidthWithOutTaxAmtTextBox.Name = "WidthWithOutTaxAmtTextBox"
        Me.WidthWithOutTaxAmtTextBox.Size = New System.Drawing.Size(52, 20)
        Me.WidthWithOutTaxAmtTextBox.TabIndex = 11
        '
        'WidthWithTaxAmtTextBox
        '
        Me.WidthWithTaxAmtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "WidthWithTaxAmt", True))
        Me.WidthWithTaxAmtTextBox.Location = New System.Drawing.Point(122, 64)
        Me.WidthWithTaxAmtTextBox.Name = "WidthWithTaxAmtTextBox"
        Me.WidthWithTaxAmtTextBox.Size = New System.Drawing.Size(52, 20)
        Me.WidthWithTaxAmtTextBox.TabIndex = 12
        '
        'WidthItemDiscountTextBox
        '
        Me.WidthItemDiscountTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "WidthItemDiscount", True))
        Me.WidthItemDiscountTextBox.Location = New System.Drawing.Point(180, 64)
        Me.WidthItemDiscountTextBox.Name = "WidthItemDiscountTextBox"
        Me.WidthItemDiscountTextBox.Size = New System.Drawing.Size(52, 20)
        Me.WidthItemDiscountTextBox.TabIndex = 13
        '
        'WidthWithOutTaxTotalTextBox
        '
        Me.WidthWithOutTaxTotalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "WidthWithOutTaxTotal", True))
        Me.WidthWithOutTaxTotalTextBox.Location = New System.Drawing.Point(238, 64)
        Me.WidthWithOutTaxTotalTextBox.Name = "WidthWithOutTaxTotalTextBox"
        Me.WidthWithOutTaxTotalTextBox.Size = New System.Drawing.Size(52, 20)
        Me.WidthWithOutTaxTotalTextBox.TabIndex = 14
        '
        'WidthTotalAmtTextBox
        '
        Me.WidthTotalAmtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "WidthTotalAmt", True))
        Me.WidthTotalAmtTextBox.Location = New System.Drawing.Point(6, 88)
        Me.WidthTotalAmtTextBox.Name = "WidthTotalAmtTextBox"
        Me.WidthTotalAmtTextBox.Size = New System.Drawing.Size(52, 20)
        Me.WidthTotalAmtTextBox.TabIndex = 15
        '
        'WidthProfitPerItemTextBox
        '
        Me.WidthProfitPerItemTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "WidthProfitPerItem", True))
        Me.WidthProfitPerItemTextBox.Location = New System.Drawing.Point(64, 88)
        Me.WidthProfitPerItemTextBox.Name = "WidthProfitPerItemTextBox"
        Me.WidthProfitPerItemTextBox.Size = New System.Drawing.Size(52, 20)
        Me.WidthProfitPerItemTextBox.TabIndex = 16
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.NegetiveQtyProcessTextBox)
        Me.GroupBox2.Controls.Add(Me.ZeroValueItemEntryTextBox)
        Me.GroupBox2.Controls.Add(Me.EditCostRateTextBox)
        Me.GroupBox2.Controls.Add(Me.EditSalesRateTextBox)
        Me.GroupBox2.Location = New System.Drawing.Point(312, 660)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(300, 80)
        Me.GroupBox2.TabIndex = 14
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Item Settings"
        Me.GroupBox2.Visible = False
        '
        'NegetiveQtyProcessTextBox
        '
        Me.NegetiveQtyProcessTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "NegetiveQtyProcess", True))
        Me.NegetiveQtyProcessTextBox.Location = New System.Drawing.Point(6, 16)
        Me.NegetiveQtyProcessTextBox.Name = "NegetiveQtyProcessTextBox"
        Me.NegetiveQtyProcessTextBox.Size = New System.Drawing.Size(66, 20)
        Me.NegetiveQtyProcessTextBox.TabIndex = 0
        '
        'ZeroValueItemEntryTextBox
        '
        Me.ZeroValueItemEntryTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "ZeroValueItemEntry", True))
        Me.ZeroValueItemEntryTextBox.Location = New System.Drawing.Point(78, 16)
        Me.ZeroValueItemEntryTextBox.Name = "ZeroValueItemEntryTextBox"
        Me.ZeroValueItemEntryTextBox.Size = New System.Drawing.Size(66, 20)
        Me.ZeroValueItemEntryTextBox.TabIndex = 1
        '
        'EditCostRateTextBox
        '
        Me.EditCostRateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "EditCostRate", True))
        Me.EditCostRateTextBox.Location = New System.Drawing.Point(150, 16)
        Me.EditCostRateTextBox.Name = "EditCostRateTextBox"
        Me.EditCostRateTextBox.Size = New System.Drawing.Size(66, 20)
        Me.EditCostRateTextBox.TabIndex = 2
        '
        'EditSalesRateTextBox
        '
        Me.EditSalesRateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "EditSalesRate", True))
        Me.EditSalesRateTextBox.Location = New System.Drawing.Point(222, 16)
        Me.EditSalesRateTextBox.Name = "EditSalesRateTextBox"
        Me.EditSalesRateTextBox.Size = New System.Drawing.Size(66, 20)
        Me.EditSalesRateTextBox.TabIndex = 3
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.ChaingingVoucherDateAndTimeTextBox)
        Me.GroupBox5.Controls.Add(Me.ZeroValueVoucherTextBox)
        Me.GroupBox5.Controls.Add(Me.BillDiscountTextBox)
        Me.GroupBox5.Controls.Add(Me.RestrictRePrintTextBox)
        Me.GroupBox5.Controls.Add(Me.PrintPreviewOnSaveTextBox)
        Me.GroupBox5.Controls.Add(Me.LastInvNoTextBox)
        Me.GroupBox5.Controls.Add(Me.UpdateItemHead_Cost_SalesPrice_TextBox)
        Me.GroupBox5.Controls.Add(Me.Setting1TextBox)
        Me.GroupBox5.Controls.Add(Me.Setting2TextBox)
        Me.GroupBox5.Controls.Add(Me.Setting3TextBox)
        Me.GroupBox5.Controls.Add(Me.MainLastINVDataGridView)
        Me.GroupBox5.Location = New System.Drawing.Point(618, 660)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(300, 200)
        Me.GroupBox5.TabIndex = 15
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Voucher Settings"
        Me.GroupBox5.Visible = False
        '
        'ChaingingVoucherDateAndTimeTextBox
        '
        Me.ChaingingVoucherDateAndTimeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "ChaingingVoucherDateAndTime", True))
        Me.ChaingingVoucherDateAndTimeTextBox.Location = New System.Drawing.Point(6, 16)
        Me.ChaingingVoucherDateAndTimeTextBox.Name = "ChaingingVoucherDateAndTimeTextBox"
        Me.ChaingingVoucherDateAndTimeTextBox.Size = New System.Drawing.Size(66, 20)
        Me.ChaingingVoucherDateAndTimeTextBox.TabIndex = 0
        '
        'ZeroValueVoucherTextBox
        '
        Me.ZeroValueVoucherTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "ZeroValueVoucher", True))
        Me.ZeroValueVoucherTextBox.Location = New System.Drawing.Point(78, 16)
        Me.ZeroValueVoucherTextBox.Name = "ZeroValueVoucherTextBox"
        Me.ZeroValueVoucherTextBox.Size = New System.Drawing.Size(66, 20)
        Me.ZeroValueVoucherTextBox.TabIndex = 1
        '
        'BillDiscountTextBox
        '
        Me.BillDiscountTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "BillDiscount", True))
        Me.BillDiscountTextBox.Location = New System.Drawing.Point(150, 16)
        Me.BillDiscountTextBox.Name = "BillDiscountTextBox"
        Me.BillDiscountTextBox.Size = New System.Drawing.Size(66, 20)
        Me.BillDiscountTextBox.TabIndex = 2
        '
        'RestrictRePrintTextBox
        '
        Me.RestrictRePrintTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "RestrictRePrint", True))
        Me.RestrictRePrintTextBox.Location = New System.Drawing.Point(222, 16)
        Me.RestrictRePrintTextBox.Name = "RestrictRePrintTextBox"
        Me.RestrictRePrintTextBox.Size = New System.Drawing.Size(66, 20)
        Me.RestrictRePrintTextBox.TabIndex = 3
        '
        'PrintPreviewOnSaveTextBox
        '
        Me.PrintPreviewOnSaveTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "PrintPreviewOnSave", True))
        Me.PrintPreviewOnSaveTextBox.Location = New System.Drawing.Point(6, 40)
        Me.PrintPreviewOnSaveTextBox.Name = "PrintPreviewOnSaveTextBox"
        Me.PrintPreviewOnSaveTextBox.Size = New System.Drawing.Size(66, 20)
        Me.PrintPreviewOnSaveTextBox.TabIndex = 4
        '
        'LastInvNoTextBox
        '
        Me.LastInvNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "LastInvNo", True))
        Me.LastInvNoTextBox.Location = New System.Drawing.Point(78, 40)
        Me.LastInvNoTextBox.Name = "LastInvNoTextBox"
        Me.LastInvNoTextBox.Size = New System.Drawing.Size(66, 20)
        Me.LastInvNoTextBox.TabIndex = 5
        '
        'UpdateItemHead_Cost_SalesPrice_TextBox
        '
        Me.UpdateItemHead_Cost_SalesPrice_TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "UpdateItemHead(Cost&SalesPrice)", True))
        Me.UpdateItemHead_Cost_SalesPrice_TextBox.Location = New System.Drawing.Point(150, 40)
        Me.UpdateItemHead_Cost_SalesPrice_TextBox.Name = "UpdateItemHead_Cost_SalesPrice_TextBox"
        Me.UpdateItemHead_Cost_SalesPrice_TextBox.Size = New System.Drawing.Size(66, 20)
        Me.UpdateItemHead_Cost_SalesPrice_TextBox.TabIndex = 6
        '
        'Setting1TextBox
        '
        Me.Setting1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "Setting1", True))
        Me.Setting1TextBox.Location = New System.Drawing.Point(222, 40)
        Me.Setting1TextBox.Name = "Setting1TextBox"
        Me.Setting1TextBox.Size = New System.Drawing.Size(66, 20)
        Me.Setting1TextBox.TabIndex = 7
        '
        'Setting2TextBox
        '
        Me.Setting2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "Setting2", True))
        Me.Setting2TextBox.Location = New System.Drawing.Point(6, 64)
        Me.Setting2TextBox.Name = "Setting2TextBox"
        Me.Setting2TextBox.Size = New System.Drawing.Size(66, 20)
        Me.Setting2TextBox.TabIndex = 8
        '
        'Setting3TextBox
        '
        Me.Setting3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "Setting3", True))
        Me.Setting3TextBox.Location = New System.Drawing.Point(78, 64)
        Me.Setting3TextBox.Name = "Setting3TextBox"
        Me.Setting3TextBox.Size = New System.Drawing.Size(66, 20)
        Me.Setting3TextBox.TabIndex = 9
        '
        'MainLastINVDataGridView
        '
        Me.MainLastINVDataGridView.AllowUserToAddRows = False
        Me.MainLastINVDataGridView.AutoGenerateColumns = False
        Me.MainLastINVDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.MainLastINVDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MainLastINVDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn254, Me.DataGridViewTextBoxColumn255, Me.DataGridViewTextBoxColumn256, Me.DataGridViewTextBoxColumn257, Me.DataGridViewTextBoxColumn258, Me.DataGridViewTextBoxColumn259, Me.DataGridViewTextBoxColumn260, Me.DataGridViewTextBoxColumn261, Me.DataGridViewTextBoxColumn262, Me.DataGridViewTextBoxColumn263, Me.DataGridViewTextBoxColumn264, Me.DataGridViewTextBoxColumn265, Me.DataGridViewTextBoxColumn266, Me.DataGridViewTextBoxColumn267, Me.DataGridViewTextBoxColumn268, Me.DataGridViewTextBoxColumn269, Me.DataGridViewTextBoxColumn270, Me.DataGridViewTextBoxColumn271, Me.DataGridViewTextBoxColumn272, Me.DataGridViewTextBoxColumn273, Me.DataGridViewTextBoxColumn274, Me.DataGridViewTextBoxColumn275, Me.DataGridViewTextBoxColumn276, Me.DataGridViewTextBoxColumn277, Me.DataGridViewTextBoxColumn278, Me.DataGridViewTextBoxColumn279, Me.DataGridViewTextBoxColumn280, Me.DataGridViewTextBoxColumn281, Me.DataGridViewTextBoxColumn282, Me.DataGridViewTextBoxColumn283})
        Me.MainLastINVDataGridView.DataSource = Me.MainLastINVBindingSource
        Me.MainLastINVDataGridView.Location = New System.Drawing.Point(6, 90)
        Me.MainLastINVDataGridView.Name = "MainLastINVDataGridView"
        Me.MainLastINVDataGridView.Size = New System.Drawing.Size(280, 100)
        Me.MainLastINVDataGridView.TabIndex = 10
        '
        'DataGridViewTextBoxColumn254
        '
        Me.DataGridViewTextBoxColumn254.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn254.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn254.Name = "DataGridViewTextBoxColumn254"
        '
        'DataGridViewTextBoxColumn255
        '
        Me.DataGridViewTextBoxColumn255.DataPropertyName = "LastInvVoucherMode"
        Me.DataGridViewTextBoxColumn255.HeaderText = "LastInvVoucherMode"
        Me.DataGridViewTextBoxColumn255.Name = "DataGridViewTextBoxColumn255"
        '
        'DataGridViewTextBoxColumn256
        '
        Me.DataGridViewTextBoxColumn256.DataPropertyName = "LastInvNo"
        Me.DataGridViewTextBoxColumn256.HeaderText = "LastInvNo"
        Me.DataGridViewTextBoxColumn256.Name = "DataGridViewTextBoxColumn256"
        '
        'DataGridViewTextBoxColumn257
        '
        Me.DataGridViewTextBoxColumn257.DataPropertyName = "Field1"
        Me.DataGridViewTextBoxColumn257.HeaderText = "Field1"
        Me.DataGridViewTextBoxColumn257.Name = "DataGridViewTextBoxColumn257"
        '
        'DataGridViewTextBoxColumn258
        '
        Me.DataGridViewTextBoxColumn258.DataPropertyName = "DefVoucherDesign"
        Me.DataGridViewTextBoxColumn258.HeaderText = "DefVoucherDesign"
        Me.DataGridViewTextBoxColumn258.Name = "DataGridViewTextBoxColumn258"
        '
        'DataGridViewTextBoxColumn259
        '
        Me.DataGridViewTextBoxColumn259.DataPropertyName = "DefaultPrinter"
        Me.DataGridViewTextBoxColumn259.HeaderText = "DefaultPrinter"
        Me.DataGridViewTextBoxColumn259.Name = "DataGridViewTextBoxColumn259"
        '
        'DataGridViewTextBoxColumn260
        '
        Me.DataGridViewTextBoxColumn260.DataPropertyName = "InvoiceTittle"
        Me.DataGridViewTextBoxColumn260.HeaderText = "InvoiceTittle"
        Me.DataGridViewTextBoxColumn260.Name = "DataGridViewTextBoxColumn260"
        '
        'DataGridViewTextBoxColumn261
        '
        Me.DataGridViewTextBoxColumn261.DataPropertyName = "SelectedInvTemplate"
        Me.DataGridViewTextBoxColumn261.HeaderText = "SelectedInvTemplate"
        Me.DataGridViewTextBoxColumn261.Name = "DataGridViewTextBoxColumn261"
        '
        'DataGridViewTextBoxColumn262
        '
        Me.DataGridViewTextBoxColumn262.DataPropertyName = "DefaultPrinter2"
        Me.DataGridViewTextBoxColumn262.HeaderText = "DefaultPrinter2"
        Me.DataGridViewTextBoxColumn262.Name = "DataGridViewTextBoxColumn262"
        '
        'DataGridViewTextBoxColumn263
        '
        Me.DataGridViewTextBoxColumn263.DataPropertyName = "SpecialNotes"
        Me.DataGridViewTextBoxColumn263.HeaderText = "SpecialNotes"
        Me.DataGridViewTextBoxColumn263.Name = "DataGridViewTextBoxColumn263"
        '
        'DataGridViewTextBoxColumn264
        '
        Me.DataGridViewTextBoxColumn264.DataPropertyName = "Cust01"
        Me.DataGridViewTextBoxColumn264.HeaderText = "Cust01"
        Me.DataGridViewTextBoxColumn264.Name = "DataGridViewTextBoxColumn264"
        '
        'DataGridViewTextBoxColumn265
        '
        Me.DataGridViewTextBoxColumn265.DataPropertyName = "Cust02"
        Me.DataGridViewTextBoxColumn265.HeaderText = "Cust02"
        Me.DataGridViewTextBoxColumn265.Name = "DataGridViewTextBoxColumn265"
        '
        'DataGridViewTextBoxColumn266
        '
        Me.DataGridViewTextBoxColumn266.DataPropertyName = "Cust03"
        Me.DataGridViewTextBoxColumn266.HeaderText = "Cust03"
        Me.DataGridViewTextBoxColumn266.Name = "DataGridViewTextBoxColumn266"
        '
        'DataGridViewTextBoxColumn267
        '
        Me.DataGridViewTextBoxColumn267.DataPropertyName = "Cust04"
        Me.DataGridViewTextBoxColumn267.HeaderText = "Cust04"
        Me.DataGridViewTextBoxColumn267.Name = "DataGridViewTextBoxColumn267"
        '
        'DataGridViewTextBoxColumn268
        '
        Me.DataGridViewTextBoxColumn268.DataPropertyName = "Cust05"
        Me.DataGridViewTextBoxColumn268.HeaderText = "Cust05"
        Me.DataGridViewTextBoxColumn268.Name = "DataGridViewTextBoxColumn268"
        '
        'DataGridViewTextBoxColumn269
        '
        Me.DataGridViewTextBoxColumn269.DataPropertyName = "CusTxt01"
        Me.DataGridViewTextBoxColumn269.HeaderText = "CusTxt01"
        Me.DataGridViewTextBoxColumn269.Name = "DataGridViewTextBoxColumn269"
        '
        'DataGridViewTextBoxColumn270
        '
        Me.DataGridViewTextBoxColumn270.DataPropertyName = "CusTxt02"
        Me.DataGridViewTextBoxColumn270.HeaderText = "CusTxt02"
        Me.DataGridViewTextBoxColumn270.Name = "DataGridViewTextBoxColumn270"
        '
        'DataGridViewTextBoxColumn271
        '
        Me.DataGridViewTextBoxColumn271.DataPropertyName = "CusTxt03"
        Me.DataGridViewTextBoxColumn271.HeaderText = "CusTxt03"
        Me.DataGridViewTextBoxColumn271.Name = "DataGridViewTextBoxColumn271"
        '
        'DataGridViewTextBoxColumn272
        '
        Me.DataGridViewTextBoxColumn272.DataPropertyName = "CusTxt04"
        Me.DataGridViewTextBoxColumn272.HeaderText = "CusTxt04"
        Me.DataGridViewTextBoxColumn272.Name = "DataGridViewTextBoxColumn272"
        '
        'DataGridViewTextBoxColumn273
        '
        Me.DataGridViewTextBoxColumn273.DataPropertyName = "CusTxt05"
        Me.DataGridViewTextBoxColumn273.HeaderText = "CusTxt05"
        Me.DataGridViewTextBoxColumn273.Name = "DataGridViewTextBoxColumn273"
        '
        'DataGridViewTextBoxColumn274
        '
        Me.DataGridViewTextBoxColumn274.DataPropertyName = "CusDt01"
        Me.DataGridViewTextBoxColumn274.HeaderText = "CusDt01"
        Me.DataGridViewTextBoxColumn274.Name = "DataGridViewTextBoxColumn274"
        '
        'DataGridViewTextBoxColumn275
        '
        Me.DataGridViewTextBoxColumn275.DataPropertyName = "CusDt02"
        Me.DataGridViewTextBoxColumn275.HeaderText = "CusDt02"
        Me.DataGridViewTextBoxColumn275.Name = "DataGridViewTextBoxColumn275"
        '
        'DataGridViewTextBoxColumn276
        '
        Me.DataGridViewTextBoxColumn276.DataPropertyName = "CusDt03"
        Me.DataGridViewTextBoxColumn276.HeaderText = "CusDt03"
        Me.DataGridViewTextBoxColumn276.Name = "DataGridViewTextBoxColumn276"
        '
        'DataGridViewTextBoxColumn277
        '
        Me.DataGridViewTextBoxColumn277.DataPropertyName = "CusDt04"
        Me.DataGridViewTextBoxColumn277.HeaderText = "CusDt04"
        Me.DataGridViewTextBoxColumn277.Name = "DataGridViewTextBoxColumn277"
        '
        'DataGridViewTextBoxColumn278
        '
        Me.DataGridViewTextBoxColumn278.DataPropertyName = "CusCur01"
        Me.DataGridViewTextBoxColumn278.HeaderText = "CusCur01"
        Me.DataGridViewTextBoxColumn278.Name = "DataGridViewTextBoxColumn278"
        '
        'DataGridViewTextBoxColumn279
        '
        Me.DataGridViewTextBoxColumn279.DataPropertyName = "CusCur02"
        Me.DataGridViewTextBoxColumn279.HeaderText = "CusCur02"
        Me.DataGridViewTextBoxColumn279.Name = "DataGridViewTextBoxColumn279"
        '
        'DataGridViewTextBoxColumn280
        '
        Me.DataGridViewTextBoxColumn280.DataPropertyName = "CusCur03"
        Me.DataGridViewTextBoxColumn280.HeaderText = "CusCur03"
        Me.DataGridViewTextBoxColumn280.Name = "DataGridViewTextBoxColumn280"
        '
        'DataGridViewTextBoxColumn281
        '
        Me.DataGridViewTextBoxColumn281.DataPropertyName = "CusCur04"
        Me.DataGridViewTextBoxColumn281.HeaderText = "CusCur04"
        Me.DataGridViewTextBoxColumn281.Name = "DataGridViewTextBoxColumn281"
        '
        'DataGridViewTextBoxColumn282
        '
        Me.DataGridViewTextBoxColumn282.DataPropertyName = "CusCur05"
        Me.DataGridViewTextBoxColumn282.HeaderText = "CusCur05"
        Me.DataGridViewTextBoxColumn282.Name = "DataGridViewTextBoxColumn282"
        '
        'DataGridViewTextBoxColumn283
        '
        Me.DataGridViewTextBoxColumn283.DataPropertyName = "PrintVcNo"
        Me.DataGridViewTextBoxColumn283.HeaderText = "PrintVcNo"
        Me.DataGridViewTextBoxColumn283.Name = "DataGridViewTextBoxColumn283"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TotalInTxt)
        Me.GroupBox3.Controls.Add(Me.TotalOutTxt)
        Me.GroupBox3.Controls.Add(Me.AvailableQtyTxt)
        Me.GroupBox3.Controls.Add(Me.QTYOkTxt)
        Me.GroupBox3.Controls.Add(Me.smsno)
        Me.GroupBox3.Controls.Add(Me.COUNT)
        Me.GroupBox3.Controls.Add(Me.intexlxt)
        Me.GroupBox3.Controls.Add(Me.ListBox1)
        Me.GroupBox3.Controls.Add(Me.MainDataGridView2)
        Me.GroupBox3.Location = New System.Drawing.Point(924, 660)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(300, 200)
        Me.GroupBox3.TabIndex = 16
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Stock Check"
        Me.GroupBox3.Visible = False
        '
        'TotalInTxt
        '
        Me.TotalInTxt.Location = New System.Drawing.Point(6, 16)
        Me.TotalInTxt.Name = "TotalInTxt"
        Me.TotalInTxt.Size = New System.Drawing.Size(66, 20)
        Me.TotalInTxt.TabIndex = 0
        '
        'TotalOutTxt
        '
        Me.TotalOutTxt.Location = New System.Drawing.Point(78, 16)
        Me.TotalOutTxt.Name = "TotalOutTxt"
        Me.TotalOutTxt.Size = New System.Drawing.Size(66, 20)
        Me.TotalOutTxt.TabIndex = 1
        '
        'AvailableQtyTxt
        '
        Me.AvailableQtyTxt.AutoSize = True
        Me.AvailableQtyTxt.Location = New System.Drawing.Point(150, 19)
        Me.AvailableQtyTxt.Name = "AvailableQtyTxt"
        Me.AvailableQtyTxt.Size = New System.Drawing.Size(8, 13)
        Me.AvailableQtyTxt.TabIndex = 2
        Me.AvailableQtyTxt.Text = "0"
        '
        'QTYOkTxt
        '
        Me.QTYOkTxt.Location = New System.Drawing.Point(6, 40)
        Me.QTYOkTxt.Name = "QTYOkTxt"
        Me.QTYOkTxt.Size = New System.Drawing.Size(66, 20)
        Me.QTYOkTxt.TabIndex = 3
        '
        'smsno
        '
        Me.smsno.Location = New System.Drawing.Point(78, 40)
        Me.smsno.Name = "smsno"
        Me.smsno.Size = New System.Drawing.Size(66, 20)
        Me.smsno.TabIndex = 4
        '
        'COUNT
        '
        Me.COUNT.Location = New System.Drawing.Point(150, 40)
        Me.COUNT.Name = "COUNT"
        Me.COUNT.Size = New System.Drawing.Size(66, 20)
        Me.COUNT.TabIndex = 5
        '
        'intexlxt
        '
        Me.intexlxt.Location = New System.Drawing.Point(222, 40)
        Me.intexlxt.Name = "intexlxt"
        Me.intexlxt.Size = New System.Drawing.Size(66, 20)
        Me.intexlxt.TabIndex = 6
        '
        'ListBox1
        '
        Me.ListBox1.DataSource = Me.MainBindingSource
        Me.ListBox1.DisplayMember = "MItemName"
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(6, 64)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(100, 95)
        Me.ListBox1.TabIndex = 7
        '
        'MainDataGridView2
        '
        Me.MainDataGridView2.AllowUserToAddRows = False
        Me.MainDataGridView2.AutoGenerateColumns = False
        Me.MainDataGridView2.BackgroundColor = System.Drawing.Color.White
        Me.MainDataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MainDataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.MItemCodeDataGridViewTextBoxColumn, Me.MItemNameDataGridViewTextBoxColumn, Me.MQtyOutDataGridViewTextBoxColumn, Me.MQtyInDataGridViewTextBoxColumn})
        Me.MainDataGridView2.DataSource = Me.MainBindingSource1
        Me.MainDataGridView2.Location = New System.Drawing.Point(112, 64)
        Me.MainDataGridView2.Name = "MainDataGridView2"
        Me.MainDataGridView2.Size = New System.Drawing.Size(180, 120)
        Me.MainDataGridView2.TabIndex = 8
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
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.AverageCostTxt)
        Me.GroupBox9.Controls.Add(Me.avgtotaltxt)
        Me.GroupBox9.Controls.Add(Me.avgqtytxt)
        Me.GroupBox9.Controls.Add(Me.AvgCostingGrid)
        Me.GroupBox9.Location = New System.Drawing.Point(6, 866)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(300, 200)
        Me.GroupBox9.TabIndex = 17
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Average Cost"
        Me.GroupBox9.Visible = False
        '
        'AverageCostTxt
        '
        Me.AverageCostTxt.Location = New System.Drawing.Point(6, 16)
        Me.AverageCostTxt.Name = "AverageCostTxt"
        Me.AverageCostTxt.Size = New System.Drawing.Size(66, 20)
        Me.AverageCostTxt.TabIndex = 0
        '
        'avgtotaltxt
        '
        Me.avgtotaltxt.Location = New System.Drawing.Point(78, 16)
        Me.avgtotaltxt.Name = "avgtotaltxt"
        Me.avgtotaltxt.Size = New System.Drawing.Size(66, 20)
        Me.avgtotaltxt.TabIndex = 1
        '
        'avgqtytxt
        '
        Me.avgqtytxt.Location = New System.Drawing.Point(150, 16)
        Me.avgqtytxt.Name = "avgqtytxt"
        Me.avgqtytxt.Size = New System.Drawing.Size(66, 20)
        Me.avgqtytxt.TabIndex = 2
        '
        'AvgCostingGrid
        '
        Me.AvgCostingGrid.AllowUserToAddRows = False
        Me.AvgCostingGrid.AutoGenerateColumns = False
        Me.AvgCostingGrid.BackgroundColor = System.Drawing.Color.White
        Me.AvgCostingGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.AvgCostingGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.MDateDataGridViewTextBoxColumn, Me.MItemCodeDataGridViewTextBoxColumn1, Me.MQtyDataGridViewTextBoxColumn, Me.MPrateDataGridViewTextBoxColumn, Me.MTotalAmtDataGridViewTextBoxColumn})
        Me.AvgCostingGrid.DataSource = Me.MainBindingSource3
        Me.AvgCostingGrid.Location = New System.Drawing.Point(6, 40)
        Me.AvgCostingGrid.Name = "AvgCostingGrid"
        Me.AvgCostingGrid.Size = New System.Drawing.Size(280, 150)
        Me.AvgCostingGrid.TabIndex = 3
        '
        'MDateDataGridViewTextBoxColumn
        '
        Me.MDateDataGridViewTextBoxColumn.DataPropertyName = "MDate"
        Me.MDateDataGridViewTextBoxColumn.HeaderText = "MDate"
        Me.MDateDataGridViewTextBoxColumn.Name = "MDateDataGridViewTextBoxColumn"
        '
        'MItemCodeDataGridViewTextBoxColumn1
        '
        Me.MItemCodeDataGridViewTextBoxColumn1.DataPropertyName = "MItemCode"
        Me.MItemCodeDataGridViewTextBoxColumn1.HeaderText = "MItemCode"
        Me.MItemCodeDataGridViewTextBoxColumn1.Name = "MItemCodeDataGridViewTextBoxColumn1"
        '
        'MQtyDataGridViewTextBoxColumn
        '
        Me.MQtyDataGridViewTextBoxColumn.DataPropertyName = "MQty"
        Me.MQtyDataGridViewTextBoxColumn.HeaderText = "MQty"
        Me.MQtyDataGridViewTextBoxColumn.Name = "MQtyDataGridViewTextBoxColumn"
        '
        'MPrateDataGridViewTextBoxColumn
        '
        Me.MPrateDataGridViewTextBoxColumn.DataPropertyName = "MPrate"
        Me.MPrateDataGridViewTextBoxColumn.HeaderText = "MPrate"
        Me.MPrateDataGridViewTextBoxColumn.Name = "MPrateDataGridViewTextBoxColumn"
        '
        'MTotalAmtDataGridViewTextBoxColumn
        '
        Me.MTotalAmtDataGridViewTextBoxColumn.DataPropertyName = "MTotalAmt"
        Me.MTotalAmtDataGridViewTextBoxColumn.HeaderText = "MTotalAmt"
        Me.MTotalAmtDataGridViewTextBoxColumn.Name = "MTotalAmtDataGridViewTextBoxColumn"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.FullAmtTxt)
        Me.GroupBox6.Controls.Add(Me.LenTextBox)
        Me.GroupBox6.Controls.Add(Me.LoadLetterTxt)
        Me.GroupBox6.Controls.Add(Me.RightTextBox)
        Me.GroupBox6.Controls.Add(Me.finddot)
        Me.GroupBox6.Controls.Add(Me.MajorTxt)
        Me.GroupBox6.Controls.Add(Me.MinorTxt)
        Me.GroupBox6.Controls.Add(Me.InWordsMajorTxt)
        Me.GroupBox6.Controls.Add(Me.InWordsMinor)
        Me.GroupBox6.Controls.Add(Me.InWords)
        Me.GroupBox6.Controls.Add(Me.Button5)
        Me.GroupBox6.Location = New System.Drawing.Point(312, 866)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(300, 120)
        Me.GroupBox6.TabIndex = 18
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "InWordsGenerate"
        Me.GroupBox6.Visible = False
        '
        'FullAmtTxt
        '
        Me.FullAmtTxt.Location = New System.Drawing.Point(6, 16)
        Me.FullAmtTxt.Name = "FullAmtTxt"
        Me.FullAmtTxt.Size = New System.Drawing.Size(66, 20)
        Me.FullAmtTxt.TabIndex = 0
        '
        'LenTextBox
        '
        Me.LenTextBox.Location = New System.Drawing.Point(78, 16)
        Me.LenTextBox.Name = "LenTextBox"
        Me.LenTextBox.Size = New System.Drawing.Size(66, 20)
        Me.LenTextBox.TabIndex = 1
        '
        'LoadLetterTxt
        '
        Me.LoadLetterTxt.Location = New System.Drawing.Point(150, 16)
        Me.LoadLetterTxt.Name = "LoadLetterTxt"
        Me.LoadLetterTxt.Size = New System.Drawing.Size(66, 20)
        Me.LoadLetterTxt.TabIndex = 2
        '
        'RightTextBox
        '
        Me.RightTextBox.Location = New System.Drawing.Point(222, 16)
        Me.RightTextBox.Name = "RightTextBox"
        Me.RightTextBox.Size = New System.Drawing.Size(66, 20)
        Me.RightTextBox.TabIndex = 3
        '
        'finddot
        '
        Me.finddot.Location = New System.Drawing.Point(6, 40)
        Me.finddot.Name = "finddot"
        Me.finddot.Size = New System.Drawing.Size(66, 20)
        Me.finddot.TabIndex = 4
        '
        'MajorTxt
        '
        Me.MajorTxt.Location = New System.Drawing.Point(78, 40)
        Me.MajorTxt.Name = "MajorTxt"
        Me.MajorTxt.Size = New System.Drawing.Size(66, 20)
        Me.MajorTxt.TabIndex = 5
        '
        'MinorTxt
        '
        Me.MinorTxt.Location = New System.Drawing.Point(150, 40)
        Me.MinorTxt.Name = "MinorTxt"
        Me.MinorTxt.Size = New System.Drawing.Size(66, 20)
        Me.MinorTxt.TabIndex = 6
        '
        'InWordsMajorTxt
        '
        Me.InWordsMajorTxt.Location = New System.Drawing.Point(222, 40)
        Me.InWordsMajorTxt.Name = "InWordsMajorTxt"
        Me.InWordsMajorTxt.Size = New System.Drawing.Size(66, 20)
        Me.InWordsMajorTxt.TabIndex = 7
        '
        'InWordsMinor
        '
        Me.InWordsMinor.Location = New System.Drawing.Point(6, 64)
        Me.InWordsMinor.Name = "InWordsMinor"
        Me.InWordsMinor.Size = New System.Drawing.Size(66, 20)
        Me.InWordsMinor.TabIndex = 8
        '
        'InWords
        '
        Me.InWords.Location = New System.Drawing.Point(78, 64)
        Me.InWords.Name = "InWords"
        Me.InWords.Size = New System.Drawing.Size(66, 20)
        Me.InWords.TabIndex = 9
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(150, 64)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(66, 23)
        Me.Button5.TabIndex = 10
        Me.Button5.Text = "InWords"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.INOUTText)
        Me.GroupBox7.Controls.Add(Me.TextBox1)
        Me.GroupBox7.Controls.Add(Me.ViewPermissionclose)
        Me.GroupBox7.Controls.Add(Me.MSMOPTextBox)
        Me.GroupBox7.Controls.Add(Me.MSDiscountPerTextBox)
        Me.GroupBox7.Controls.Add(Me.InvTittleTextBox)
        Me.GroupBox7.Controls.Add(Me.ItemCodeTextBox)
        Me.GroupBox7.Controls.Add(Me.ItemConversionTextBox)
        Me.GroupBox7.Controls.Add(Me.ItemCodeTextBox1)
        Me.GroupBox7.Controls.Add(Me.SearchQty)
        Me.GroupBox7.Controls.Add(Me.TotalQty)
        Me.GroupBox7.Controls.Add(Me.DiscountPerQty)
        Me.GroupBox7.Controls.Add(Me.COUNTa)
        Me.GroupBox7.Controls.Add(Me.intexlxta)
        Me.GroupBox7.Controls.Add(Me.Label26)
        Me.GroupBox7.Controls.Add(Me.ListBox1a)
        Me.GroupBox7.Controls.Add(Me.ShortKeyTxt)
        Me.GroupBox7.Controls.Add(Me.Button14)
        Me.GroupBox7.Controls.Add(Me.Button16)
        Me.GroupBox7.Controls.Add(Me.Label19)
        Me.GroupBox7.Controls.Add(Me.EATotalPLS)
        Me.GroupBox7.Controls.Add(Me.TotalMins)
        Me.GroupBox7.Controls.Add(Me.EABalns)
        Me.GroupBox7.Controls.Add(Me.Label20)
        Me.GroupBox7.Controls.Add(Me.CLDrTot)
        Me.GroupBox7.Controls.Add(Me.CLCRTot)
        Me.GroupBox7.Controls.Add(Me.CLBalTot)
        Me.GroupBox7.Controls.Add(Me.FirstLetterTxt)
        Me.GroupBox7.Controls.Add(Me.BalNetTxt)
        Me.GroupBox7.Controls.Add(Me.PlusTotalAmt)
        Me.GroupBox7.Controls.Add(Me.LedgerNameTextBox)
        Me.GroupBox7.Controls.Add(Me.LedgerLimitsTextBox)
        Me.GroupBox7.Controls.Add(Me.LedgerTct01TextBox)
        Me.GroupBox7.Controls.Add(Me.LedgerMasterDataGridView2)
        Me.GroupBox7.Controls.Add(Me.MainSingleDataGridView)
        Me.GroupBox7.Controls.Add(Me.LedgerMasterDataGridView)
        Me.GroupBox7.Controls.Add(Me.MainDataGridView1)
        Me.GroupBox7.Location = New System.Drawing.Point(618, 866)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(600, 300)
        Me.GroupBox7.TabIndex = 19
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Voucher Data"
        Me.GroupBox7.Visible = False
        '
        'INOUTText
        '
        Me.INOUTText.Location = New System.Drawing.Point(6, 16)
        Me.INOUTText.Name = "INOUTText"
        Me.INOUTText.Size = New System.Drawing.Size(66, 20)
        Me.INOUTText.TabIndex = 0
        Me.INOUTText.Text = "OUT"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(78, 16)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(66, 20)
        Me.TextBox1.TabIndex = 1
        '
        'ViewPermissionclose
        '
        Me.ViewPermissionclose.Location = New System.Drawing.Point(150, 16)
        Me.ViewPermissionclose.Name = "ViewPermissionclose"
        Me.ViewPermissionclose.Size = New System.Drawing.Size(66, 20)
        Me.ViewPermissionclose.TabIndex = 2
        '
        'MSMOPTextBox
        '
        Me.MSMOPTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainSingleBindingSource, "MSMOP", True))
        Me.MSMOPTextBox.Location = New System.Drawing.Point(222, 16)
        Me.MSMOPTextBox.Name = "MSMOPTextBox"
        Me.MSMOPTextBox.Size = New System.Drawing.Size(66, 20)
        Me.MSMOPTextBox.TabIndex = 3
        '
        'MSDiscountPerTextBox
        '
        Me.MSDiscountPerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainSingleBindingSource, "MSDiscountPer", True))
        Me.MSDiscountPerTextBox.Location = New System.Drawing.Point(294, 16)
        Me.MSDiscountPerTextBox.Name = "MSDiscountPerTextBox"
        Me.MSDiscountPerTextBox.Size = New System.Drawing.Size(66, 20)
        Me.MSDiscountPerTextBox.TabIndex = 4
        '
        'InvTittleTextBox
        '
        Me.InvTittleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvtitleBindingSource, "InvTittle", True))
        Me.InvTittleTextBox.Location = New System.Drawing.Point(366, 16)
        Me.InvTittleTextBox.Name = "InvTittleTextBox"
        Me.InvTittleTextBox.Size = New System.Drawing.Size(66, 20)
        Me.InvTittleTextBox.TabIndex = 5
        '
        'ItemCodeTextBox
        '
        Me.ItemCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemMasterBindingSource, "ItemCode", True))
        Me.ItemCodeTextBox.Location = New System.Drawing.Point(438, 16)
        Me.ItemCodeTextBox.Name = "ItemCodeTextBox"
        Me.ItemCodeTextBox.Size = New System.Drawing.Size(66, 20)
        Me.ItemCodeTextBox.TabIndex = 6
        '
        'ItemConversionTextBox
        '
        Me.ItemConversionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemMasterBindingSource, "ItemConversion", True))
        Me.ItemConversionTextBox.Location = New System.Drawing.Point(510, 16)
        Me.ItemConversionTextBox.Name = "ItemConversionTextBox"
        Me.ItemConversionTextBox.Size = New System.Drawing.Size(66, 20)
        Me.ItemConversionTextBox.TabIndex = 7
        '
        'ItemCodeTextBox1
        '
        Me.ItemCodeTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemMasterBindingSource, "ItemCode", True))
        Me.ItemCodeTextBox1.Location = New System.Drawing.Point(6, 40)
        Me.ItemCodeTextBox1.Name = "ItemCodeTextBox1"
        Me.ItemCodeTextBox1.Size = New System.Drawing.Size(66, 20)
        Me.ItemCodeTextBox1.TabIndex = 8
        '
        'SearchQty
        '
        Me.SearchQty.Location = New System.Drawing.Point(78, 40)
        Me.SearchQty.Name = "SearchQty"
        Me.SearchQty.Size = New System.Drawing.Size(66, 20)
        Me.SearchQty.TabIndex = 9
        '
        'TotalQty
        '
        Me.TotalQty.Location = New System.Drawing.Point(150, 40)
        Me.TotalQty.Name = "TotalQty"
        Me.TotalQty.Size = New System.Drawing.Size(66, 20)
        Me.TotalQty.TabIndex = 10
        '
        'DiscountPerQty
        '
        Me.DiscountPerQty.Location = New System.Drawing.Point(222, 40)
        Me.DiscountPerQty.Name = "DiscountPerQty"
        Me.DiscountPerQty.Size = New System.Drawing.Size(66, 20)
        Me.DiscountPerQty.TabIndex = 11
        '
        'COUNTa
        '
        Me.COUNTa.Location = New System.Drawing.Point(294, 40)
        Me.COUNTa.Name = "COUNTa"
        Me.COUNTa.Size = New System.Drawing.Size(66, 20)
        Me.COUNTa.TabIndex = 12
        '
        'intexlxta
        '
        Me.intexlxta.Location = New System.Drawing.Point(366, 40)
        Me.intexlxta.Name = "intexlxta"
        Me.intexlxta.Size = New System.Drawing.Size(66, 20)
        Me.intexlxta.TabIndex = 13
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(438, 43)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(8, 13)
        Me.Label26.TabIndex = 14
        Me.Label26.Text = "0"
        '
        'ListBox1a
        '
        Me.ListBox1a.DataSource = Me.MainBindingSource4
        Me.ListBox1a.DisplayMember = "MItemName"
        Me.ListBox1a.FormattingEnabled = True
        Me.ListBox1a.Location = New System.Drawing.Point(510, 16)
        Me.ListBox1a.Name = "ListBox1a"
        Me.ListBox1a.Size = New System.Drawing.Size(80, 56)
        Me.ListBox1a.TabIndex = 15
        '
        'ShortKeyTxt
        '
        Me.ShortKeyTxt.Location = New System.Drawing.Point(6, 64)
        Me.ShortKeyTxt.Multiline = True
        Me.ShortKeyTxt.Name = "ShortKeyTxt"
        Me.ShortKeyTxt.Size = New System.Drawing.Size(140, 56)
        Me.ShortKeyTxt.TabIndex = 16
        Me.ShortKeyTxt.Text = "F6 : Save" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "F9 : Delete Voucher" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "F10 : Remove Selected Line" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "F11 : Re Print" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "F5 : Refresh" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "F1 : Show Profit" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "F12 : Select Party" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ctrl+F : Item Search" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ctrl+D : Line Description" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ctrl+I : New Item" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ctrl+M : Calculator" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ESC : Close"
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(150, 64)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(66, 23)
        Me.Button14.TabIndex = 17
        Me.Button14.Text = "Button14"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(222, 64)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(66, 23)
        Me.Button16.TabIndex = 18
        Me.Button16.Text = "Button16"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(294, 69)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(30, 13)
        Me.Label19.TabIndex = 19
        Me.Label19.Text = "Total"
        '
        'EATotalPLS
        '
        Me.EATotalPLS.Location = New System.Drawing.Point(330, 66)
        Me.EATotalPLS.Name = "EATotalPLS"
        Me.EATotalPLS.Size = New System.Drawing.Size(66, 20)
        Me.EATotalPLS.TabIndex = 20
        '
        'TotalMins
        '
        Me.TotalMins.Location = New System.Drawing.Point(402, 66)
        Me.TotalMins.Name = "TotalMins"
        Me.TotalMins.Size = New System.Drawing.Size(66, 20)
        Me.TotalMins.TabIndex = 21
        '
        'EABalns
        '
        Me.EABalns.Location = New System.Drawing.Point(474, 66)
        Me.EABalns.Name = "EABalns"
        Me.EABalns.Size = New System.Drawing.Size(66, 20)
        Me.EABalns.TabIndex = 22
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(294, 93)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(78, 13)
        Me.Label20.TabIndex = 23
        Me.Label20.Text = "Party Balance"
        '
        'CLDrTot
        '
        Me.CLDrTot.Location = New System.Drawing.Point(150, 112)
        Me.CLDrTot.Name = "CLDrTot"
        Me.CLDrTot.Size = New System.Drawing.Size(66, 20)
        Me.CLDrTot.TabIndex = 24
        '
        'CLCRTot
        '
        Me.CLCRTot.Location = New System.Drawing.Point(222, 112)
        Me.CLCRTot.Name = "CLCRTot"
        Me.CLCRTot.Size = New System.Drawing.Size(66, 20)
        Me.CLCRTot.TabIndex = 25
        '
        'CLBalTot
        '
        Me.CLBalTot.Location = New System.Drawing.Point(294, 112)
        Me.CLBalTot.Name = "CLBalTot"
        Me.CLBalTot.Size = New System.Drawing.Size(66, 20)
        Me.CLBalTot.TabIndex = 26
        '
        'FirstLetterTxt
        '
        Me.FirstLetterTxt.Location = New System.Drawing.Point(366, 112)
        Me.FirstLetterTxt.Name = "FirstLetterTxt"
        Me.FirstLetterTxt.Size = New System.Drawing.Size(66, 20)
        Me.FirstLetterTxt.TabIndex = 27
        '
        'BalNetTxt
        '
        Me.BalNetTxt.Location = New System.Drawing.Point(438, 112)
        Me.BalNetTxt.Name = "BalNetTxt"
        Me.BalNetTxt.Size = New System.Drawing.Size(66, 20)
        Me.BalNetTxt.TabIndex = 28
        '
        'PlusTotalAmt
        '
        Me.PlusTotalAmt.Location = New System.Drawing.Point(510, 112)
        Me.PlusTotalAmt.Name = "PlusTotalAmt"
        Me.PlusTotalAmt.Size = New System.Drawing.Size(66, 20)
        Me.PlusTotalAmt.TabIndex = 29
        '
        'LedgerNameTextBox
        '
        Me.LedgerNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerNamesMasterBindingSource2, "LedgerName", True))
        Me.LedgerNameTextBox.Location = New System.Drawing.Point(150, 136)
        Me.LedgerNameTextBox.Name = "LedgerNameTextBox"
        Me.LedgerNameTextBox.Size = New System.Drawing.Size(66, 20)
        Me.LedgerNameTextBox.TabIndex = 30
        '
        'LedgerLimitsTextBox
        '
        Me.LedgerLimitsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerNamesMasterBindingSource2, "LedgerLimits", True))
        Me.LedgerLimitsTextBox.Location = New System.Drawing.Point(222, 136)
        Me.LedgerLimitsTextBox.Name = "LedgerLimitsTextBox"
        Me.LedgerLimitsTextBox.Size = New System.Drawing.Size(66, 20)
        Me.LedgerLimitsTextBox.TabIndex = 31
        '
        'LedgerTct01TextBox
        '
        Me.LedgerTct01TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerNamesMasterBindingSource2, "LedgerTct01", True))
        Me.LedgerTct01TextBox.Location = New System.Drawing.Point(294, 136)
        Me.LedgerTct01TextBox.Name = "LedgerTct01TextBox"
        Me.LedgerTct01TextBox.Size = New System.Drawing.Size(66, 20)
        Me.LedgerTct01TextBox.TabIndex = 32
        '
        'LedgerMasterDataGridView2
        '
        Me.LedgerMasterDataGridView2.AllowUserToAddRows = False
        Me.LedgerMasterDataGridView2.AutoGenerateColumns = False
        Me.LedgerMasterDataGridView2.BackgroundColor = System.Drawing.Color.White
        Me.LedgerMasterDataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LedgerMasterDataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn190, Me.DataGridViewTextBoxColumn196, Me.DataGridViewTextBoxColumn197})
        Me.LedgerMasterDataGridView2.DataSource = Me.LedgerMasterBindingSource2
        Me.LedgerMasterDataGridView2.Location = New System.Drawing.Point(6, 160)
        Me.LedgerMasterDataGridView2.Name = "LedgerMasterDataGridView2"
        Me.LedgerMasterDataGridView2.Size = New System.Drawing.Size(140, 130)
        Me.LedgerMasterDataGridView2.TabIndex = 33
        '
        'DataGridViewTextBoxColumn190
        '
        Me.DataGridViewTextBoxColumn190.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn190.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn190.Name = "DataGridViewTextBoxColumn190"
        '
        'DataGridViewTextBoxColumn196
        '
        Me.DataGridViewTextBoxColumn196.DataPropertyName = "LedDebit"
        Me.DataGridViewTextBoxColumn196.HeaderText = "LedDebit"
        Me.DataGridViewTextBoxColumn196.Name = "DataGridViewTextBoxColumn196"
        '
        'DataGridViewTextBoxColumn197
        '
        Me.DataGridViewTextBoxColumn197.DataPropertyName = "LedCredit"
        Me.DataGridViewTextBoxColumn197.HeaderText = "LedCredit"
        Me.DataGridViewTextBoxColumn197.Name = "DataGridViewTextBoxColumn197"
        '
        'MainSingleDataGridView
        '
        Me.MainSingleDataGridView.AutoGenerateColumns = False
        Me.MainSingleDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.MainSingleDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MainSingleDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn98, Me.DataGridViewTextBoxColumn96, Me.DataGridViewTextBoxColumn90, Me.DataGridViewTextBoxColumn102, Me.DataGridViewTextBoxColumn91, Me.DataGridViewTextBoxColumn99, Me.DataGridViewTextBoxColumn144, Me.DataGridViewTextBoxColumn95, Me.DataGridViewTextBoxColumn110, Me.DataGridViewTextBoxColumn92, Me.DataGridViewTextBoxColumn93, Me.DataGridViewTextBoxColumn94, Me.DataGridViewTextBoxColumn101, Me.DataGridViewTextBoxColumn109, Me.DataGridViewTextBoxColumn112, Me.DataGridViewTextBoxColumn106, Me.MSCashPayment, Me.DataGridViewTextBoxColumn105, Me.DataGridViewTextBoxColumn113, Me.DataGridViewTextBoxColumn107, Me.DataGridViewTextBoxColumn136, Me.DataGridViewTextBoxColumn137, Me.DataGridViewTextBoxColumn140, Me.MSTaxNo, Me.DataGridViewTextBoxColumn141, Me.MSSGrossAmt, Me.MSSDiscountAmt, Me.MSSTaxableAmt, Me.MSSTaxAmt, Me.MSSNetAmt, Me.DataGridViewTextBoxColumn108, Me.DataGridViewTextBoxColumn89, Me.DataGridViewTextBoxColumn97, Me.DataGridViewTextBoxColumn100, Me.DataGridViewTextBoxColumn103, Me.DataGridViewTextBoxColumn111, Me.DataGridViewTextBoxColumn138, Me.DataGridViewTextBoxColumn139, Me.MSDiscountPer})
        Me.MainSingleDataGridView.DataSource = Me.MainSingleBindingSource
        Me.MainSingleDataGridView.Location = New System.Drawing.Point(150, 160)
        Me.MainSingleDataGridView.Name = "MainSingleDataGridView"
        Me.MainSingleDataGridView.Size = New System.Drawing.Size(140, 130)
        Me.MainSingleDataGridView.TabIndex = 34
        '
        'DataGridViewTextBoxColumn98
        '
        Me.DataGridViewTextBoxColumn98.DataPropertyName = "MSPurInv"
        Me.DataGridViewTextBoxColumn98.HeaderText = "MSPurInv"
        Me.DataGridViewTextBoxColumn98.Name = "DataGridViewTextBoxColumn98"
        '
        'DataGridViewTextBoxColumn96
        '
        Me.DataGridViewTextBoxColumn96.DataPropertyName = "MSReference"
        Me.DataGridViewTextBoxColumn96.HeaderText = "MSReference"
        Me.DataGridViewTextBoxColumn96.Name = "DataGridViewTextBoxColumn96"
        '
        'DataGridViewTextBoxColumn90
        '
        Me.DataGridViewTextBoxColumn90.DataPropertyName = "MSDate"
        Me.DataGridViewTextBoxColumn90.HeaderText = "MSDate"
        Me.DataGridViewTextBoxColumn90.Name = "DataGridViewTextBoxColumn90"
        '
        'DataGridViewTextBoxColumn102
        '
        Me.DataGridViewTextBoxColumn102.DataPropertyName = "MSTime"
        Me.DataGridViewTextBoxColumn102.HeaderText = "MSTime"
        Me.DataGridViewTextBoxColumn102.Name = "DataGridViewTextBoxColumn102"
        '
        'DataGridViewTextBoxColumn91
        '
        Me.DataGridViewTextBoxColumn91.DataPropertyName = "MSParty"
        Me.DataGridViewTextBoxColumn91.HeaderText = "MSParty"
        Me.DataGridViewTextBoxColumn91.Name = "DataGridViewTextBoxColumn91"
        '
        'DataGridViewTextBoxColumn99
        '
        Me.DataGridViewTextBoxColumn99.DataPropertyName = "MSVoucherMode"
        Me.DataGridViewTextBoxColumn99.HeaderText = "MSVoucherMode"
        Me.DataGridViewTextBoxColumn99.Name = "DataGridViewTextBoxColumn99"
        '
        'DataGridViewTextBoxColumn144
        '
        Me.DataGridViewTextBoxColumn144.DataPropertyName = "MSEmployee"
        Me.DataGridViewTextBoxColumn144.HeaderText = "MSEmployee"
        Me.DataGridViewTextBoxColumn144.Name = "DataGridViewTextBoxColumn144"
        '
        'DataGridViewTextBoxColumn95
        '
        Me.DataGridViewTextBoxColumn95.DataPropertyName = "MSNarration"
        Me.DataGridViewTextBoxColumn95.HeaderText = "MSNarration"
        Me.DataGridViewTextBoxColumn95.Name = "DataGridViewTextBoxColumn95"
        '
        'DataGridViewTextBoxColumn110
        '
        Me.DataGridViewTextBoxColumn110.DataPropertyName = "MSTaxTotal"
        Me.DataGridViewTextBoxColumn110.HeaderText = "MSTaxTotal"
        Me.DataGridViewTextBoxColumn110.Name = "DataGridViewTextBoxColumn110"
        '
        'DataGridViewTextBoxColumn92
        '
        Me.DataGridViewTextBoxColumn92.DataPropertyName = "MSTottal"
        Me.DataGridViewTextBoxColumn92.HeaderText = "MSTottal"
        Me.DataGridViewTextBoxColumn92.Name = "DataGridViewTextBoxColumn92"
        '
        'DataGridViewTextBoxColumn93
        '
        Me.DataGridViewTextBoxColumn93.DataPropertyName = "MSBillDiscount"
        Me.DataGridViewTextBoxColumn93.HeaderText = "MSBillDiscount"
        Me.DataGridViewTextBoxColumn93.Name = "DataGridViewTextBoxColumn93"
        '
        'DataGridViewTextBoxColumn94
        '
        Me.DataGridViewTextBoxColumn94.DataPropertyName = "MSNetAmt"
        Me.DataGridViewTextBoxColumn94.HeaderText = "MSNetAmt"
        Me.DataGridViewTextBoxColumn94.Name = "DataGridViewTextBoxColumn94"
        '
        'DataGridViewTextBoxColumn101
        '
        Me.DataGridViewTextBoxColumn101.DataPropertyName = "MSMOP"
        Me.DataGridViewTextBoxColumn101.HeaderText = "MSMOP"
        Me.DataGridViewTextBoxColumn101.Name = "DataGridViewTextBoxColumn101"
        '
        'DataGridViewTextBoxColumn109
        '
        Me.DataGridViewTextBoxColumn109.DataPropertyName = "MSQtyTotal"
        Me.DataGridViewTextBoxColumn109.HeaderText = "MSQtyTotal"
        Me.DataGridViewTextBoxColumn109.Name = "DataGridViewTextBoxColumn109"
        '
        'DataGridViewTextBoxColumn112
        '
        Me.DataGridViewTextBoxColumn112.DataPropertyName = "MSInvProfit"
        Me.DataGridViewTextBoxColumn112.HeaderText = "MSInvProfit"
        Me.DataGridViewTextBoxColumn112.Name = "DataGridViewTextBoxColumn112"
        '
        'DataGridViewTextBoxColumn106
        '
        Me.DataGridViewTextBoxColumn106.DataPropertyName = "MSUser"
        Me.DataGridViewTextBoxColumn106.HeaderText = "MSUser"
        Me.DataGridViewTextBoxColumn106.Name = "DataGridViewTextBoxColumn106"
        '
        'MSCashPayment
        '
        Me.MSCashPayment.DataPropertyName = "MSCashPayment"
        Me.MSCashPayment.HeaderText = "MSCashPayment"
        Me.MSCashPayment.Name = "MSCashPayment"
        '
        'DataGridViewTextBoxColumn105
        '
        Me.DataGridViewTextBoxColumn105.DataPropertyName = "MSBankPayment"
        Me.DataGridViewTextBoxColumn105.HeaderText = "MSBankPayment"
        Me.DataGridViewTextBoxColumn105.Name = "DataGridViewTextBoxColumn105"
        '
        'DataGridViewTextBoxColumn113
        '
        Me.DataGridViewTextBoxColumn113.DataPropertyName = "MSCreditPayment"
        Me.DataGridViewTextBoxColumn113.HeaderText = "MSCreditPayment"
        Me.DataGridViewTextBoxColumn113.Name = "DataGridViewTextBoxColumn113"
        '
        'DataGridViewTextBoxColumn107
        '
        Me.DataGridViewTextBoxColumn107.DataPropertyName = "MSInWords"
        Me.DataGridViewTextBoxColumn107.HeaderText = "MSInWords"
        Me.DataGridViewTextBoxColumn107.Name = "DataGridViewTextBoxColumn107"
        '
        'DataGridViewTextBoxColumn136
        '
        Me.DataGridViewTextBoxColumn136.DataPropertyName = "MsBillWiseSettledAmt"
        Me.DataGridViewTextBoxColumn136.HeaderText = "MsBillWiseSettledAmt"
        Me.DataGridViewTextBoxColumn136.Name = "DataGridViewTextBoxColumn136"
        '
        'DataGridViewTextBoxColumn137
        '
        Me.DataGridViewTextBoxColumn137.DataPropertyName = "MsBillWiseBalanceAmt"
        Me.DataGridViewTextBoxColumn137.HeaderText = "MsBillWiseBalanceAmt"
        Me.DataGridViewTextBoxColumn137.Name = "DataGridViewTextBoxColumn137"
        '
        'DataGridViewTextBoxColumn140
        '
        Me.DataGridViewTextBoxColumn140.DataPropertyName = "MsBillWiseStatus"
        Me.DataGridViewTextBoxColumn140.HeaderText = "MsBillWiseStatus"
        Me.DataGridViewTextBoxColumn140.Name = "DataGridViewTextBoxColumn140"
        '
        'MSTaxNo
        '
        Me.MSTaxNo.DataPropertyName = "MSTaxNo"
        Me.MSTaxNo.HeaderText = "MSTaxNo"
        Me.MSTaxNo.Name = "MSTaxNo"
        '
        'DataGridViewTextBoxColumn141
        '
        Me.DataGridViewTextBoxColumn141.DataPropertyName = "MSStatus"
        Me.DataGridViewTextBoxColumn141.HeaderText = "MSStatus"
        Me.DataGridViewTextBoxColumn141.Name = "DataGridViewTextBoxColumn141"
        '
        'MSSGrossAmt
        '
        Me.MSSGrossAmt.DataPropertyName = "MSSGrossAmt"
        Me.MSSGrossAmt.HeaderText = "MSSGrossAmt"
        Me.MSSGrossAmt.Name = "MSSGrossAmt"
        '
        'MSSDiscountAmt
        '
        Me.MSSDiscountAmt.DataPropertyName = "MSSDiscountAmt"
        Me.MSSDiscountAmt.HeaderText = "MSSDiscountAmt"
        Me.MSSDiscountAmt.Name = "MSSDiscountAmt"
        '
        'MSSTaxableAmt
        '
        Me.MSSTaxableAmt.DataPropertyName = "MSSTaxableAmt"
        Me.MSSTaxableAmt.HeaderText = "MSSTaxableAmt"
        Me.MSSTaxableAmt.Name = "MSSTaxableAmt"
        '
        'MSSTaxAmt
        '
        Me.MSSTaxAmt.DataPropertyName = "MSSTaxAmt"
        Me.MSSTaxAmt.HeaderText = "MSSTaxAmt"
        Me.MSSTaxAmt.Name = "MSSTaxAmt"
        '
        'MSSNetAmt
        '
        Me.MSSNetAmt.DataPropertyName = "MSSNetAmt"
        Me.MSSNetAmt.HeaderText = "MSSNetAmt"
        Me.MSSNetAmt.Name = "MSSNetAmt"
        '
        'DataGridViewTextBoxColumn108
        '
        Me.DataGridViewTextBoxColumn108.DataPropertyName = "MSSymbol"
        Me.DataGridViewTextBoxColumn108.HeaderText = "MSSymbol"
        Me.DataGridViewTextBoxColumn108.Name = "DataGridViewTextBoxColumn108"
        '
        'DataGridViewTextBoxColumn89
        '
        Me.DataGridViewTextBoxColumn89.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn89.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn89.Name = "DataGridViewTextBoxColumn89"
        '
        'DataGridViewTextBoxColumn97
        '
        Me.DataGridViewTextBoxColumn97.DataPropertyName = "MSLedgerInvNo"
        Me.DataGridViewTextBoxColumn97.HeaderText = "MSLedgerInvNo"
        Me.DataGridViewTextBoxColumn97.Name = "DataGridViewTextBoxColumn97"
        '
        'DataGridViewTextBoxColumn100
        '
        Me.DataGridViewTextBoxColumn100.DataPropertyName = "MSSalInv"
        Me.DataGridViewTextBoxColumn100.HeaderText = "MSSalInv"
        Me.DataGridViewTextBoxColumn100.Name = "DataGridViewTextBoxColumn100"
        '
        'DataGridViewTextBoxColumn103
        '
        Me.DataGridViewTextBoxColumn103.DataPropertyName = "MSPricelist"
        Me.DataGridViewTextBoxColumn103.HeaderText = "MSPricelist"
        Me.DataGridViewTextBoxColumn103.Name = "DataGridViewTextBoxColumn103"
        '
        'DataGridViewTextBoxColumn111
        '
        Me.DataGridViewTextBoxColumn111.DataPropertyName = "MSVoucherNote"
        Me.DataGridViewTextBoxColumn111.HeaderText = "MSVoucherNote"
        Me.DataGridViewTextBoxColumn111.Name = "DataGridViewTextBoxColumn111"
        '
        'DataGridViewTextBoxColumn138
        '
        Me.DataGridViewTextBoxColumn138.DataPropertyName = "MsBillWise01"
        Me.DataGridViewTextBoxColumn138.HeaderText = "MsBillWise01"
        Me.DataGridViewTextBoxColumn138.Name = "DataGridViewTextBoxColumn138"
        '
        'DataGridViewTextBoxColumn139
        '
        Me.DataGridViewTextBoxColumn139.DataPropertyName = "MsBillWise02"
        Me.DataGridViewTextBoxColumn139.HeaderText = "MsBillWise02"
        Me.DataGridViewTextBoxColumn139.Name = "DataGridViewTextBoxColumn139"
        '
        'MSDiscountPer
        '
        Me.MSDiscountPer.DataPropertyName = "MSDiscountPer"
        Me.MSDiscountPer.HeaderText = "MSDiscountPer"
        Me.MSDiscountPer.Name = "MSDiscountPer"
        '
        'LedgerMasterDataGridView
        '
        Me.LedgerMasterDataGridView.AutoGenerateColumns = False
        Me.LedgerMasterDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.LedgerMasterDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LedgerMasterDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn284, Me.DataGridViewTextBoxColumn285, Me.DataGridViewTextBoxColumn286, Me.DataGridViewTextBoxColumn287, Me.DataGridViewTextBoxColumn288, Me.DataGridViewTextBoxColumn289, Me.DataGridViewTextBoxColumn290, Me.DataGridViewTextBoxColumn291, Me.DataGridViewTextBoxColumn292, Me.DataGridViewTextBoxColumn293, Me.DataGridViewTextBoxColumn294, Me.DataGridViewTextBoxColumn295, Me.DataGridViewTextBoxColumn296, Me.DataGridViewTextBoxColumn297, Me.DataGridViewTextBoxColumn298, Me.DataGridViewTextBoxColumn299, Me.DataGridViewTextBoxColumn300, Me.DataGridViewTextBoxColumn301, Me.DataGridViewTextBoxColumn302, Me.DataGridViewTextBoxColumn303, Me.DataGridViewTextBoxColumn304, Me.DataGridViewTextBoxColumn305, Me.DataGridViewTextBoxColumn306})
        Me.LedgerMasterDataGridView.DataSource = Me.LedgerMasterBindingSource
        Me.LedgerMasterDataGridView.Location = New System.Drawing.Point(296, 160)
        Me.LedgerMasterDataGridView.Name = "LedgerMasterDataGridView"
        Me.LedgerMasterDataGridView.Size = New System.Drawing.Size(140, 130)
        Me.LedgerMasterDataGridView.TabIndex = 35
        '
        'DataGridViewTextBoxColumn284
        '
        Me.DataGridViewTextBoxColumn284.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn284.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn284.Name = "DataGridViewTextBoxColumn284"
        '
        'DataGridViewTextBoxColumn285
        '
        Me.DataGridViewTextBoxColumn285.DataPropertyName = "LedInvNo"
        Me.DataGridViewTextBoxColumn285.HeaderText = "LedInvNo"
        Me.DataGridViewTextBoxColumn285.Name = "DataGridViewTextBoxColumn285"
        '
        'DataGridViewTextBoxColumn286
        '
        Me.DataGridViewTextBoxColumn286.DataPropertyName = "LedName"
        Me.DataGridViewTextBoxColumn286.HeaderText = "LedName"
        Me.DataGridViewTextBoxColumn286.Name = "DataGridViewTextBoxColumn286"
        '
        'DataGridViewTextBoxColumn287
        '
        Me.DataGridViewTextBoxColumn287.DataPropertyName = "LedDate"
        Me.DataGridViewTextBoxColumn287.HeaderText = "LedDate"
        Me.DataGridViewTextBoxColumn287.Name = "DataGridViewTextBoxColumn287"
        '
        'DataGridViewTextBoxColumn288
        '
        Me.DataGridViewTextBoxColumn288.DataPropertyName = "LedVtype"
        Me.DataGridViewTextBoxColumn288.HeaderText = "LedVtype"
        Me.DataGridViewTextBoxColumn288.Name = "DataGridViewTextBoxColumn288"
        '
        'DataGridViewTextBoxColumn289
        '
        Me.DataGridViewTextBoxColumn289.DataPropertyName = "LedVno"
        Me.DataGridViewTextBoxColumn289.HeaderText = "LedVno"
        Me.DataGridViewTextBoxColumn289.Name = "DataGridViewTextBoxColumn289"
        '
        'DataGridViewTextBoxColumn290
        '
        Me.DataGridViewTextBoxColumn290.DataPropertyName = "LedDebit"
        Me.DataGridViewTextBoxColumn290.HeaderText = "LedDebit"
        Me.DataGridViewTextBoxColumn290.Name = "DataGridViewTextBoxColumn290"
        '
        'DataGridViewTextBoxColumn291
        '
        Me.DataGridViewTextBoxColumn291.DataPropertyName = "LedCredit"
        Me.DataGridViewTextBoxColumn291.HeaderText = "LedCredit"
        Me.DataGridViewTextBoxColumn291.Name = "DataGridViewTextBoxColumn291"
        '
        'DataGridViewTextBoxColumn292
        '
        Me.DataGridViewTextBoxColumn292.DataPropertyName = "LedBalance"
        Me.DataGridViewTextBoxColumn292.HeaderText = "LedBalance"
        Me.DataGridViewTextBoxColumn292.Name = "DataGridViewTextBoxColumn292"
        '
        'DataGridViewTextBoxColumn293
        '
        Me.DataGridViewTextBoxColumn293.DataPropertyName = "LedNarration"
        Me.DataGridViewTextBoxColumn293.HeaderText = "LedNarration"
        Me.DataGridViewTextBoxColumn293.Name = "DataGridViewTextBoxColumn293"
        '
        'DataGridViewTextBoxColumn294
        '
        Me.DataGridViewTextBoxColumn294.DataPropertyName = "LedUser"
        Me.DataGridViewTextBoxColumn294.HeaderText = "LedUser"
        Me.DataGridViewTextBoxColumn294.Name = "DataGridViewTextBoxColumn294"
        '
        'DataGridViewTextBoxColumn295
        '
        Me.DataGridViewTextBoxColumn295.DataPropertyName = "LedInwords"
        Me.DataGridViewTextBoxColumn295.HeaderText = "LedInwords"
        Me.DataGridViewTextBoxColumn295.Name = "DataGridViewTextBoxColumn295"
        '
        'DataGridViewTextBoxColumn296
        '
        Me.DataGridViewTextBoxColumn296.DataPropertyName = "LedSymbol"
        Me.DataGridViewTextBoxColumn296.HeaderText = "LedSymbol"
        Me.DataGridViewTextBoxColumn296.Name = "DataGridViewTextBoxColumn296"
        '
        'DataGridViewTextBoxColumn297
        '
        Me.DataGridViewTextBoxColumn297.DataPropertyName = "LedSno"
        Me.DataGridViewTextBoxColumn297.HeaderText = "LedSno"
        Me.DataGridViewTextBoxColumn297.Name = "DataGridViewTextBoxColumn297"
        '
        'DataGridViewTextBoxColumn298
        '
        Me.DataGridViewTextBoxColumn298.DataPropertyName = "LedTypeHD"
        Me.DataGridViewTextBoxColumn298.HeaderText = "LedTypeHD"
        Me.DataGridViewTextBoxColumn298.Name = "DataGridViewTextBoxColumn298"
        '
        'DataGridViewTextBoxColumn299
        '
        Me.DataGridViewTextBoxColumn299.DataPropertyName = "LedCusTxt01"
        Me.DataGridViewTextBoxColumn299.HeaderText = "LedCusTxt01"
        Me.DataGridViewTextBoxColumn299.Name = "DataGridViewTextBoxColumn299"
        '
        'DataGridViewTextBoxColumn300
        '
        Me.DataGridViewTextBoxColumn300.DataPropertyName = "LedPDCDate"
        Me.DataGridViewTextBoxColumn300.HeaderText = "LedPDCDate"
        Me.DataGridViewTextBoxColumn300.Name = "DataGridViewTextBoxColumn300"
        '
        'DataGridViewTextBoxColumn301
        '
        Me.DataGridViewTextBoxColumn301.DataPropertyName = "LedgerType"
        Me.DataGridViewTextBoxColumn301.HeaderText = "LedgerType"
        Me.DataGridViewTextBoxColumn301.Name = "DataGridViewTextBoxColumn301"
        '
        'DataGridViewTextBoxColumn302
        '
        Me.DataGridViewTextBoxColumn302.DataPropertyName = "SetVoucher"
        Me.DataGridViewTextBoxColumn302.HeaderText = "SetVoucher"
        Me.DataGridViewTextBoxColumn302.Name = "DataGridViewTextBoxColumn302"
        '
        'DataGridViewTextBoxColumn303
        '
        Me.DataGridViewTextBoxColumn303.DataPropertyName = "SetVcNo"
        Me.DataGridViewTextBoxColumn303.HeaderText = "SetVcNo"
        Me.DataGridViewTextBoxColumn303.Name = "DataGridViewTextBoxColumn303"
        '
        'DataGridViewTextBoxColumn304
        '
        Me.DataGridViewTextBoxColumn304.DataPropertyName = "SettledAmt"
        Me.DataGridViewTextBoxColumn304.HeaderText = "SettledAmt"
        Me.DataGridViewTextBoxColumn304.Name = "DataGridViewTextBoxColumn304"
        '
        'DataGridViewTextBoxColumn305
        '
        Me.DataGridViewTextBoxColumn305.DataPropertyName = "BalanceAmt"
        Me.DataGridViewTextBoxColumn305.HeaderText = "BalanceAmt"
        Me.DataGridViewTextBoxColumn305.Name = "DataGridViewTextBoxColumn305"
        '
        'DataGridViewTextBoxColumn306
        '
        Me.DataGridViewTextBoxColumn306.DataPropertyName = "SettleStaus"
        Me.DataGridViewTextBoxColumn306.HeaderText = "SettleStaus"
        Me.DataGridViewTextBoxColumn306.Name = "DataGridViewTextBoxColumn306"
        '
        'MainDataGridView1
        '
        Me.MainDataGridView1.AutoGenerateColumns = False
        Me.MainDataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.MainDataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MainDataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn183, Me.DataGridViewTextBoxColumn186, Me.DataGridViewTextBoxColumn193, Me.DataGridViewTextBoxColumn194, Me.DataGridViewTextBoxColumn195, Me.DataGridViewTextBoxColumn198})
        Me.MainDataGridView1.DataSource = Me.MainBindingSource
        Me.MainDataGridView1.Location = New System.Drawing.Point(442, 160)
        Me.MainDataGridView1.Name = "MainDataGridView1"
        Me.MainDataGridView1.Size = New System.Drawing.Size(70, 130)
        Me.MainDataGridView1.TabIndex = 36
        '
        'DataGridViewTextBoxColumn183
        '
        Me.DataGridViewTextBoxColumn183.DataPropertyName = "MItemCode"
        Me.DataGridViewTextBoxColumn183.HeaderText = "MItemCode"
        Me.DataGridViewTextBoxColumn183.Name = "DataGridViewTextBoxColumn183"
        '
        'DataGridViewTextBoxColumn186
        '
        Me.DataGridViewTextBoxColumn186.DataPropertyName = "MUnit"
        Me.DataGridViewTextBoxColumn186.HeaderText = "MUnit"
        Me.DataGridViewTextBoxColumn186.Name = "DataGridViewTextBoxColumn186"
        '
        'DataGridViewTextBoxColumn193
        '
        Me.DataGridViewTextBoxColumn193.DataPropertyName = "MTotalAmt"
        Me.DataGridViewTextBoxColumn193.HeaderText = "MTotalAmt"
        Me.DataGridViewTextBoxColumn193.Name = "DataGridViewTextBoxColumn193"
        '
        'DataGridViewTextBoxColumn194
        '
        Me.DataGridViewTextBoxColumn194.DataPropertyName = "MCostWTax"
        Me.DataGridViewTextBoxColumn194.HeaderText = "MCostWTax"
        Me.DataGridViewTextBoxColumn194.Name = "DataGridViewTextBoxColumn194"
        '
        'DataGridViewTextBoxColumn195
        '
        Me.DataGridViewTextBoxColumn195.DataPropertyName = "MRTWTax"
        Me.DataGridViewTextBoxColumn195.HeaderText = "MRTWTax"
        Me.DataGridViewTextBoxColumn195.Name = "DataGridViewTextBoxColumn195"
        '
        'DataGridViewTextBoxColumn198
        '
        Me.DataGridViewTextBoxColumn198.DataPropertyName = "MProfit"
        Me.DataGridViewTextBoxColumn198.HeaderText = "MProfit"
        Me.DataGridViewTextBoxColumn198.Name = "DataGridViewTextBoxColumn198"
        '
        'ItemMasterDataGridView
        '
        Me.ItemMasterDataGridView.AllowUserToAddRows = False
        Me.ItemMasterDataGridView.AutoGenerateColumns = False
        Me.ItemMasterDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.ItemMasterDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ItemMasterDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn307, Me.DataGridViewTextBoxColumn308, Me.DataGridViewTextBoxColumn309, Me.DataGridViewTextBoxColumn310, Me.DataGridViewTextBoxColumn311, Me.DataGridViewTextBoxColumn312, Me.DataGridViewTextBoxColumn313, Me.DataGridViewTextBoxColumn314})
        Me.ItemMasterDataGridView.DataSource = Me.ItemMasterBindingSource
        Me.ItemMasterDataGridView.Location = New System.Drawing.Point(502, 4)
        Me.ItemMasterDataGridView.Name = "ItemMasterDataGridView"
        Me.ItemMasterDataGridView.Size = New System.Drawing.Size(1, 1)
        Me.ItemMasterDataGridView.TabIndex = 7
        Me.ItemMasterDataGridView.TabStop = False
        '
        'DataGridViewTextBoxColumn307
        '
        Me.DataGridViewTextBoxColumn307.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn307.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn307.Name = "DataGridViewTextBoxColumn307"
        '
        'DataGridViewTextBoxColumn308
        '
        Me.DataGridViewTextBoxColumn308.DataPropertyName = "ItemCode"
        Me.DataGridViewTextBoxColumn308.HeaderText = "ItemCode"
        Me.DataGridViewTextBoxColumn308.Name = "DataGridViewTextBoxColumn308"
        '
        'DataGridViewTextBoxColumn309
        '
        Me.DataGridViewTextBoxColumn309.DataPropertyName = "ItemName"
        Me.DataGridViewTextBoxColumn309.HeaderText = "ItemName"
        Me.DataGridViewTextBoxColumn309.Name = "DataGridViewTextBoxColumn309"
        '
        'DataGridViewTextBoxColumn310
        '
        Me.DataGridViewTextBoxColumn310.DataPropertyName = "ItemUnit"
        Me.DataGridViewTextBoxColumn310.HeaderText = "ItemUnit"
        Me.DataGridViewTextBoxColumn310.Name = "DataGridViewTextBoxColumn310"
        '
        'DataGridViewTextBoxColumn311
        '
        Me.DataGridViewTextBoxColumn311.DataPropertyName = "ItemCategory"
        Me.DataGridViewTextBoxColumn311.HeaderText = "ItemCategory"
        Me.DataGridViewTextBoxColumn311.Name = "DataGridViewTextBoxColumn311"
        '
        'DataGridViewTextBoxColumn312
        '
        Me.DataGridViewTextBoxColumn312.DataPropertyName = "ItemAvailableQty"
        Me.DataGridViewTextBoxColumn312.HeaderText = "ItemAvailableQty"
        Me.DataGridViewTextBoxColumn312.Name = "DataGridViewTextBoxColumn312"
        '
        'DataGridViewTextBoxColumn313
        '
        Me.DataGridViewTextBoxColumn313.DataPropertyName = "ItemCostPrice"
        Me.DataGridViewTextBoxColumn313.HeaderText = "ItemCostPrice"
        Me.DataGridViewTextBoxColumn313.Name = "DataGridViewTextBoxColumn313"
        '
        'DataGridViewTextBoxColumn314
        '
        Me.DataGridViewTextBoxColumn314.DataPropertyName = "ItemSalePrice"
        Me.DataGridViewTextBoxColumn314.HeaderText = "ItemSalePrice"
        Me.DataGridViewTextBoxColumn314.Name = "DataGridViewTextBoxColumn314"
        '
        'MainBindingNavigatorSaveItem
        '
        Me.MainBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.MainBindingNavigatorSaveItem.Name = "MainBindingNavigatorSaveItem"
        Me.MainBindingNavigatorSaveItem.Size = New System.Drawing.Size(35, 22)
        Me.MainBindingNavigatorSaveItem.Text = "Save"
        '
        'MainBindingNavigator
        '
        Me.MainBindingNavigator.AddNewItem = Nothing
        Me.MainBindingNavigator.BindingSource = Me.MainBindingSource
        Me.MainBindingNavigator.CountItem = Nothing
        Me.MainBindingNavigator.DeleteItem = Nothing
        Me.MainBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MainBindingNavigatorSaveItem})
        Me.MainBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.MainBindingNavigator.MoveFirstItem = Nothing
        Me.MainBindingNavigator.MoveLastItem = Nothing
        Me.MainBindingNavigator.MoveNextItem = Nothing
        Me.MainBindingNavigator.MovePreviousItem = Nothing
        Me.MainBindingNavigator.Name = "MainBindingNavigator"
        Me.MainBindingNavigator.PositionItem = Nothing
        Me.MainBindingNavigator.Size = New System.Drawing.Size(1240, 25)
        Me.MainBindingNavigator.TabIndex = 20
        Me.MainBindingNavigator.Text = "BindingNavigator1"
        Me.MainBindingNavigator.Visible = False
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape2.BorderColor = System.Drawing.Color.Teal
        Me.RectangleShape2.BorderWidth = 6
        Me.RectangleShape2.Location = New System.Drawing.Point(0, 0)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(1234, 644)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1240, 650)
        Me.ShapeContainer1.TabIndex = 21
        Me.ShapeContainer1.TabStop = False
        '
        'MainTransaction
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1240, 650)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.ItemPannel)
        Me.Controls.Add(Me.FormStrip)
        Me.Controls.Add(Me.EAPnl)
        Me.Controls.Add(Me.ProcessGrp)
        Me.Controls.Add(Me.MLineDescriptionTextBox)
        Me.Controls.Add(Me.UnitConversionDataGridView)
        Me.Controls.Add(Me.SmartSerchGridView)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.MainDataGridView)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.MainBindingNavigator)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "MainTransaction"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sales"
        CType(Me.RPDataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainBindingSource3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainBindingSource4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainSingleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainSingleBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainLastINVBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemMasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UnitConversionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerNamesMasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerNamesMasterBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerNamesMasterBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerMasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerMasterBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerMasterBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvtitleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.MainDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SmartSerchGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UnitConversionDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.FormStrip.ResumeLayout(False)
        Me.ItemPannel.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.EAPnl.ResumeLayout(False)
        Me.EAPnl.PerformLayout()
        CType(Me.LedgerMasterDataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ProcessGrp.ResumeLayout(False)
        Me.ProcessGrp.PerformLayout()
        CType(Me.ProcessGridMainSingle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProcessGridMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.MainLastINVDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.MainDataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        CType(Me.AvgCostingGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.LedgerMasterDataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainSingleDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerMasterDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainDataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemMasterDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainBindingNavigator.ResumeLayout(False)
        Me.MainBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DiscPerTxt As System.Windows.Forms.TextBox
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn35 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn36 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn199 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn200 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn201 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn202 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn203 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn204 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn205 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn206 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn207 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn208 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn209 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn210 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn211 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn212 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn213 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn214 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn215 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn216 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents BllSettleBtn As System.Windows.Forms.Button
    Friend WithEvents ShowProBtn As System.Windows.Forms.Button
    Friend WithEvents ShortKeysBtn As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents DiscountBtn As System.Windows.Forms.Button
    Friend WithEvents RoundOffBtn As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents FindBtn As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents DataGridViewTextBoxColumn217 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn218 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn219 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn220 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn221 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn222 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn223 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn224 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn225 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn226 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn227 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn228 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn229 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn230 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn231 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn232 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn233 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn234 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn235 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn236 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn237 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn238 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn239 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn240 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn241 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn242 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn243 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn244 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn245 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn246 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn247 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn248 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn249 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn250 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn251 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn252 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn253 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn254 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn255 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn256 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn257 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn258 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn259 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn260 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn261 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn262 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn263 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn264 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn265 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn266 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn267 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn268 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn269 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn270 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn271 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn272 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn273 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn274 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn275 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn276 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn277 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn278 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn279 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn280 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn281 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn282 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn283 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotalQty As System.Windows.Forms.TextBox
    Friend WithEvents DiscountPerQty As System.Windows.Forms.TextBox
    Friend WithEvents DataGridViewTextBoxColumn284 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn285 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn286 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn287 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn288 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn289 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn290 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn291 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn292 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn293 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn294 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn295 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn296 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn297 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn298 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn299 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn300 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn301 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn302 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn303 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn304 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn305 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn306 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ItemMasterDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn307 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn308 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn309 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn310 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn311 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn312 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn313 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn314 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MainBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents MainBindingNavigator As System.Windows.Forms.BindingNavigator
End Class
