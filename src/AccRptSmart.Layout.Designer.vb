Partial Class AccRptSmart
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Label1 As System.Windows.Forms.Label
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AccRptSmart))
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim RPTGenTimeLabel As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Me.HeadAllRptBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RPDataDataSet = New RetailPlus.RPDataDataSet()
        Me.CompanyTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RptGenTimeTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label4 = New System.Windows.Forms.Label()
        Me.HeadAllRptTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.HeadAllRptTableAdapter()
        Me.listintextext = New System.Windows.Forms.TextBox()
        Me.listcounttxt = New System.Windows.Forms.TextBox()
        Me.nextingtimer = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LedgerTypeTextBox = New System.Windows.Forms.TextBox()
        Me.LedgerNamesMasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.baltxt = New System.Windows.Forms.TextBox()
        Me.credittxt = New System.Windows.Forms.TextBox()
        Me.debittxt = New System.Windows.Forms.TextBox()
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
        Me.LedgerMasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.headlist = New System.Windows.Forms.ListBox()
        Me.HeadAllRptDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HeadType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COCompanyNameComboBox = New System.Windows.Forms.ComboBox()
        Me.RptGenTimeTblTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.RptGenTimeTblTableAdapter()
        Me.DateTimePicker3 = New System.Windows.Forms.DateTimePicker()
        Me.RPTGenTimeDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.NewTo = New System.Windows.Forms.DateTimePicker()
        Me.VCNo = New System.Windows.Forms.TextBox()
        Me.VcName = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.CompanyTblTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.CompanyTblTableAdapter()
        Me.LedgerNamesMasterTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.LedgerNamesMasterTableAdapter()
        Me.LedgerMasterTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.LedgerMasterTableAdapter()
        Me.TableAdapterManager = New RetailPlus.RPDataDataSetTableAdapters.TableAdapterManager()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.SearchBtn = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.LedgerReportBindingSource = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.LedgerMasterDataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.DataGridViewImageColumn1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewImageColumn2 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewImageColumn3 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewImageColumn4 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewImageColumn5 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewImageColumn6 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewTextBoxColumn50 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn51 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn52 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn53 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn54 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn55 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn56 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedgerMasterBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.OPOldDt = New System.Windows.Forms.DateTimePicker()
        Me.OPDate = New System.Windows.Forms.DateTimePicker()
        Me.TotDr = New System.Windows.Forms.TextBox()
        Me.TotCr = New System.Windows.Forms.TextBox()
        Me.Total = New System.Windows.Forms.TextBox()
        Me.TotWithoutMinus = New System.Windows.Forms.TextBox()
        Me.nextingcount = New System.Windows.Forms.TextBox()
        Me.totalcount = New System.Windows.Forms.TextBox()
        Me.loadinglist = New System.Windows.Forms.ListBox()
        Me.Nexting = New System.Windows.Forms.Timer(Me.components)
        Me.ComBalTxt = New System.Windows.Forms.TextBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.HedderLabel = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.PendingBtn = New System.Windows.Forms.Button()
        Me.AllBtn = New System.Windows.Forms.Button()
        Me.SettledBtn = New System.Windows.Forms.Button()
        Me.TotalTxt = New System.Windows.Forms.TextBox()
        Me.BVSettlementDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn73 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn74 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn75 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn76 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn78 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BVSettlementBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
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
        Me.LedgerMasterBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.BVSettlementTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.BVSettlementTableAdapter()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.LrdSrchTxt = New System.Windows.Forms.TextBox()
        Label1 = New System.Windows.Forms.Label()
        RPTGenTimeLabel = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        CType(Me.HeadAllRptBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RPDataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompanyTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RptGenTimeTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.LedgerNamesMasterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerMasterDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerMasterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HeadAllRptDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.LedgerReportBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerReportDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerMasterDataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerMasterBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.BVSettlementDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BVSettlementBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerMasterBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(51, 266)
        Label1.Name = "LedgerTypeLabel"
        Label1.Size = New System.Drawing.Size(70, 13)
        Label1.TabIndex = 214
        Label1.Text = "Ledger Type:"
        '
        'RPTGenTimeLabel
        '
        RPTGenTimeLabel.AutoSize = True
        RPTGenTimeLabel.Location = New System.Drawing.Point(35, 84)
        RPTGenTimeLabel.Name = "RPTGenTimeLabel"
        RPTGenTimeLabel.Size = New System.Drawing.Size(78, 13)
        RPTGenTimeLabel.TabIndex = 2
        RPTGenTimeLabel.Text = "RPTGen Time:"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(44, 35)
        Label3.Name = "COCompanyNameLabel"
        Label3.Size = New System.Drawing.Size(100, 13)
        Label3.TabIndex = 0
        Label3.Text = "COCompany Name:"
        '
        'HeadAllRptBindingSource
        '
        Me.HeadAllRptBindingSource.DataMember = "HeadAllRpt"
        Me.HeadAllRptBindingSource.DataSource = Me.RPDataDataSet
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
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(323, 322)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(46, 13)
        Me.Label4.TabIndex = 212
        Me.Label4.Text = "Balance"
        '
        'HeadAllRptTableAdapter
        '
        Me.HeadAllRptTableAdapter.ClearBeforeFill = True
        '
        'listintextext
        '
        Me.listintextext.Location = New System.Drawing.Point(111, 351)
        Me.listintextext.Name = "listintextext"
        Me.listintextext.Size = New System.Drawing.Size(116, 20)
        Me.listintextext.TabIndex = 214
        '
        'listcounttxt
        '
        Me.listcounttxt.Location = New System.Drawing.Point(111, 315)
        Me.listcounttxt.Name = "listcounttxt"
        Me.listcounttxt.Size = New System.Drawing.Size(116, 20)
        Me.listcounttxt.TabIndex = 213
        '
        'nextingtimer
        '
        Me.nextingtimer.Interval = 1
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Label1)
        Me.GroupBox1.Controls.Add(Me.LedgerTypeTextBox)
        Me.GroupBox1.Controls.Add(Me.listintextext)
        Me.GroupBox1.Controls.Add(Me.listcounttxt)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.baltxt)
        Me.GroupBox1.Controls.Add(Me.credittxt)
        Me.GroupBox1.Controls.Add(Me.debittxt)
        Me.GroupBox1.Controls.Add(Me.LedgerMasterDataGridView)
        Me.GroupBox1.Controls.Add(Me.headlist)
        Me.GroupBox1.Location = New System.Drawing.Point(86, 46)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(254, 24)
        Me.GroupBox1.TabIndex = 220
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "GroupBox1"
        '
        'LedgerTypeTextBox
        '
        Me.LedgerTypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerNamesMasterBindingSource, "LedgerType", True))
        Me.LedgerTypeTextBox.Location = New System.Drawing.Point(127, 263)
        Me.LedgerTypeTextBox.Name = "LedgerTypeTextBox"
        Me.LedgerTypeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.LedgerTypeTextBox.TabIndex = 215
        '
        'LedgerNamesMasterBindingSource
        '
        Me.LedgerNamesMasterBindingSource.DataMember = "LedgerNamesMaster"
        Me.LedgerNamesMasterBindingSource.DataSource = Me.RPDataDataSet
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(323, 301)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(61, 13)
        Me.Label5.TabIndex = 211
        Me.Label5.Text = "Total Credit"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(322, 279)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(59, 13)
        Me.Label6.TabIndex = 210
        Me.Label6.Text = "Total Debit"
        '
        'baltxt
        '
        Me.baltxt.Location = New System.Drawing.Point(390, 320)
        Me.baltxt.Name = "baltxt"
        Me.baltxt.Size = New System.Drawing.Size(153, 20)
        Me.baltxt.TabIndex = 209
        Me.baltxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'credittxt
        '
        Me.credittxt.Location = New System.Drawing.Point(390, 298)
        Me.credittxt.Name = "credittxt"
        Me.credittxt.Size = New System.Drawing.Size(153, 20)
        Me.credittxt.TabIndex = 208
        Me.credittxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'debittxt
        '
        Me.debittxt.Location = New System.Drawing.Point(390, 276)
        Me.debittxt.Name = "debittxt"
        Me.debittxt.Size = New System.Drawing.Size(153, 20)
        Me.debittxt.TabIndex = 207
        Me.debittxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LedgerMasterDataGridView
        '
        Me.LedgerMasterDataGridView.AutoGenerateColumns = False
        Me.LedgerMasterDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LedgerMasterDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14})
        Me.LedgerMasterDataGridView.DataSource = Me.LedgerMasterBindingSource
        Me.LedgerMasterDataGridView.Location = New System.Drawing.Point(243, 58)
        Me.LedgerMasterDataGridView.Name = "LedgerMasterDataGridView"
        Me.LedgerMasterDataGridView.Size = New System.Drawing.Size(300, 199)
        Me.LedgerMasterDataGridView.TabIndex = 0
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
        'LedgerMasterBindingSource
        '
        Me.LedgerMasterBindingSource.DataMember = "LedgerMaster"
        Me.LedgerMasterBindingSource.DataSource = Me.RPDataDataSet
        '
        'headlist
        '
        Me.headlist.DataSource = Me.LedgerNamesMasterBindingSource
        Me.headlist.DisplayMember = "LedgerName"
        Me.headlist.FormattingEnabled = True
        Me.headlist.Location = New System.Drawing.Point(28, 58)
        Me.headlist.Name = "headlist"
        Me.headlist.Size = New System.Drawing.Size(199, 199)
        Me.headlist.TabIndex = 202
        '
        'HeadAllRptDataGridView
        '
        Me.HeadAllRptDataGridView.AllowUserToAddRows = False
        Me.HeadAllRptDataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle19.BackColor = System.Drawing.SystemColors.Control
        Me.HeadAllRptDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle19
        Me.HeadAllRptDataGridView.AutoGenerateColumns = False
        Me.HeadAllRptDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.HeadAllRptDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.HeadAllRptDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.HeadAllRptDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.HeadAllRptDataGridView.ColumnHeadersVisible = False
        Me.HeadAllRptDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn16, Me.HeadType, Me.DataGridViewTextBoxColumn17})
        Me.HeadAllRptDataGridView.DataSource = Me.HeadAllRptBindingSource
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle20.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle20.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.SystemColors.ActiveCaptionText
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.HeadAllRptDataGridView.DefaultCellStyle = DataGridViewCellStyle20
        Me.HeadAllRptDataGridView.Location = New System.Drawing.Point(12, 62)
        Me.HeadAllRptDataGridView.Name = "HeadAllRptDataGridView"
        Me.HeadAllRptDataGridView.ReadOnly = True
        Me.HeadAllRptDataGridView.RowHeadersVisible = False
        Me.HeadAllRptDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.HeadAllRptDataGridView.Size = New System.Drawing.Size(332, 434)
        Me.HeadAllRptDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "Head"
        Me.DataGridViewTextBoxColumn16.HeaderText = "Head"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        Me.DataGridViewTextBoxColumn16.Width = 150
        '
        'HeadType
        '
        Me.HeadType.DataPropertyName = "HeadType"
        Me.HeadType.HeaderText = "HeadType"
        Me.HeadType.Name = "HeadType"
        Me.HeadType.ReadOnly = True
        Me.HeadType.Width = 70
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "Amount"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle21.Format = "N2"
        DataGridViewCellStyle21.NullValue = Nothing
        Me.DataGridViewTextBoxColumn17.DefaultCellStyle = DataGridViewCellStyle21
        Me.DataGridViewTextBoxColumn17.HeaderText = "Amount"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        Me.DataGridViewTextBoxColumn17.Width = 75
        '
        'COCompanyNameComboBox
        '
        Me.COCompanyNameComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTblBindingSource, "COCompanyName", True))
        Me.COCompanyNameComboBox.FormattingEnabled = True
        Me.COCompanyNameComboBox.Location = New System.Drawing.Point(150, 32)
        Me.COCompanyNameComboBox.Name = "COCompanyNameComboBox"
        Me.COCompanyNameComboBox.Size = New System.Drawing.Size(121, 21)
        Me.COCompanyNameComboBox.TabIndex = 1
        '
        'RptGenTimeTblTableAdapter
        '
        Me.RptGenTimeTblTableAdapter.ClearBeforeFill = True
        '
        'DateTimePicker3
        '
        Me.DateTimePicker3.Location = New System.Drawing.Point(97, 106)
        Me.DateTimePicker3.Name = "DateTimePicker3"
        Me.DateTimePicker3.Size = New System.Drawing.Size(222, 20)
        Me.DateTimePicker3.TabIndex = 217
        '
        'RPTGenTimeDateTimePicker
        '
        Me.RPTGenTimeDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.RptGenTimeTblBindingSource, "RPTGenTime", True))
        Me.RPTGenTimeDateTimePicker.Location = New System.Drawing.Point(119, 80)
        Me.RPTGenTimeDateTimePicker.Name = "RPTGenTimeDateTimePicker"
        Me.RPTGenTimeDateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.RPTGenTimeDateTimePicker.TabIndex = 3
        '
        'NewTo
        '
        Me.NewTo.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.NewTo.Location = New System.Drawing.Point(12, 83)
        Me.NewTo.Name = "NewTo"
        Me.NewTo.Size = New System.Drawing.Size(149, 20)
        Me.NewTo.TabIndex = 225
        '
        'VCNo
        '
        Me.VCNo.Location = New System.Drawing.Point(12, 57)
        Me.VCNo.Name = "VCNo"
        Me.VCNo.Size = New System.Drawing.Size(137, 20)
        Me.VCNo.TabIndex = 220
        '
        'VcName
        '
        Me.VcName.Location = New System.Drawing.Point(12, 24)
        Me.VcName.Name = "VcName"
        Me.VcName.Size = New System.Drawing.Size(137, 20)
        Me.VcName.TabIndex = 219
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.DateTimePicker3)
        Me.GroupBox2.Controls.Add(RPTGenTimeLabel)
        Me.GroupBox2.Controls.Add(Me.RPTGenTimeDateTimePicker)
        Me.GroupBox2.Controls.Add(Label3)
        Me.GroupBox2.Controls.Add(Me.COCompanyNameComboBox)
        Me.GroupBox2.Location = New System.Drawing.Point(51, 78)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(338, 20)
        Me.GroupBox2.TabIndex = 221
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "GroupBox2"
        '
        'CompanyTblTableAdapter
        '
        Me.CompanyTblTableAdapter.ClearBeforeFill = True
        '
        'LedgerNamesMasterTableAdapter
        '
        Me.LedgerNamesMasterTableAdapter.ClearBeforeFill = True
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
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.NewTo)
        Me.GroupBox3.Controls.Add(Me.VCNo)
        Me.GroupBox3.Controls.Add(Me.VcName)
        Me.GroupBox3.Location = New System.Drawing.Point(74, 108)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(121, 18)
        Me.GroupBox3.TabIndex = 223
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "GroupBox3"
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape2.BorderColor = System.Drawing.Color.Teal
        Me.RectangleShape2.BorderWidth = 6
        Me.RectangleShape2.Location = New System.Drawing.Point(359, 101)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(19, 18)
        '
        'ComboBox1
        '
        Me.ComboBox1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBox1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox1.BackColor = System.Drawing.Color.White
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.ForeColor = System.Drawing.Color.Black
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"ALL", "CUSTOMER", "SUPPLIER", "EMPLOYEE", "CASH", "BANK", "INCOME", "EXPENSE", "ASSETS", "LIABILITIES", "CAPITAL"})
        Me.ComboBox1.Location = New System.Drawing.Point(12, 30)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(246, 26)
        Me.ComboBox1.TabIndex = 226
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Crimson
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(264, 6)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(77, 25)
        Me.Button1.TabIndex = 228
        Me.Button1.Text = "CLEAR"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'SearchBtn
        '
        Me.SearchBtn.BackColor = System.Drawing.Color.Teal
        Me.SearchBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SearchBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.SearchBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.SearchBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.SearchBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SearchBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.SearchBtn.ForeColor = System.Drawing.Color.White
        Me.SearchBtn.Location = New System.Drawing.Point(264, 30)
        Me.SearchBtn.Name = "SearchBtn"
        Me.SearchBtn.Size = New System.Drawing.Size(77, 26)
        Me.SearchBtn.TabIndex = 353
        Me.SearchBtn.Text = "SEARCH"
        Me.SearchBtn.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Teal
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(159, 530)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(183, 25)
        Me.Button2.TabIndex = 357
        Me.Button2.Text = "Standard Statement      >>"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Teal
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(159, 554)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(183, 25)
        Me.Button3.TabIndex = 358
        Me.Button3.Text = "Bill Wise Statement       >>"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.UseVisualStyleBackColor = False
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(11, 533)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(142, 20)
        Me.DateTimePicker1.TabIndex = 359
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker2.Location = New System.Drawing.Point(11, 556)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(142, 20)
        Me.DateTimePicker2.TabIndex = 360
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.GroupBox3)
        Me.GroupBox4.Controls.Add(Me.GroupBox1)
        Me.GroupBox4.Controls.Add(Me.GroupBox2)
        Me.GroupBox4.Location = New System.Drawing.Point(64, 65)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(92, 17)
        Me.GroupBox4.TabIndex = 361
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "HeadTotal"
        '
        'LedgerReportBindingSource
        '
        Me.LedgerReportBindingSource.DataMember = "LedgerReport"
        Me.LedgerReportBindingSource.DataSource = Me.RPDataDataSet
        '
        'LedgerReportTableAdapter
        '
        Me.LedgerReportTableAdapter.ClearBeforeFill = True
        '
        'LedgerReportDataGridView
        '
        Me.LedgerReportDataGridView.AllowUserToAddRows = False
        Me.LedgerReportDataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle22.BackColor = System.Drawing.SystemColors.Control
        Me.LedgerReportDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle22
        Me.LedgerReportDataGridView.AutoGenerateColumns = False
        Me.LedgerReportDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.LedgerReportDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LedgerReportDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        Me.LedgerReportDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LedgerReportDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn31, Me.LedCusTxt01, Me.LedNarrationR, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37})
        Me.LedgerReportDataGridView.DataSource = Me.LedgerReportBindingSource
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle23.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle23.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle23.SelectionBackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle23.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle23.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.LedgerReportDataGridView.DefaultCellStyle = DataGridViewCellStyle23
        Me.LedgerReportDataGridView.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.LedgerReportDataGridView.Location = New System.Drawing.Point(3, 45)
        Me.LedgerReportDataGridView.Name = "LedgerReportDataGridView"
        Me.LedgerReportDataGridView.ReadOnly = True
        Me.LedgerReportDataGridView.RowHeadersVisible = False
        Me.LedgerReportDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.LedgerReportDataGridView.Size = New System.Drawing.Size(945, 467)
        Me.LedgerReportDataGridView.TabIndex = 362
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "LedDateR"
        Me.DataGridViewTextBoxColumn32.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.ReadOnly = True
        Me.DataGridViewTextBoxColumn32.Width = 80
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
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn34.DefaultCellStyle = DataGridViewCellStyle24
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
        Me.DataGridViewTextBoxColumn31.Width = 140
        '
        'LedCusTxt01
        '
        Me.LedCusTxt01.DataPropertyName = "LedCusTxt01"
        Me.LedCusTxt01.HeaderText = "Head2"
        Me.LedCusTxt01.Name = "LedCusTxt01"
        Me.LedCusTxt01.ReadOnly = True
        Me.LedCusTxt01.Width = 140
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
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle25.Format = "N2"
        DataGridViewCellStyle25.NullValue = Nothing
        Me.DataGridViewTextBoxColumn35.DefaultCellStyle = DataGridViewCellStyle25
        Me.DataGridViewTextBoxColumn35.HeaderText = "Debit"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.ReadOnly = True
        Me.DataGridViewTextBoxColumn35.Width = 80
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "LedCreditR"
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle26.Format = "N2"
        DataGridViewCellStyle26.NullValue = Nothing
        Me.DataGridViewTextBoxColumn36.DefaultCellStyle = DataGridViewCellStyle26
        Me.DataGridViewTextBoxColumn36.HeaderText = "Credit"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        Me.DataGridViewTextBoxColumn36.ReadOnly = True
        Me.DataGridViewTextBoxColumn36.Width = 80
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "LedBalanceR"
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle27.Format = "N2"
        DataGridViewCellStyle27.NullValue = Nothing
        Me.DataGridViewTextBoxColumn37.DefaultCellStyle = DataGridViewCellStyle27
        Me.DataGridViewTextBoxColumn37.HeaderText = "Balance"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        Me.DataGridViewTextBoxColumn37.ReadOnly = True
        '
        'LedgerMasterDataGridView1
        '
        Me.LedgerMasterDataGridView1.AutoGenerateColumns = False
        Me.LedgerMasterDataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LedgerMasterDataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn45, Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn47, Me.DataGridViewTextBoxColumn48, Me.DataGridViewTextBoxColumn49, Me.DataGridViewImageColumn1, Me.DataGridViewImageColumn2, Me.DataGridViewImageColumn3, Me.DataGridViewImageColumn4, Me.DataGridViewImageColumn5, Me.DataGridViewImageColumn6, Me.DataGridViewTextBoxColumn50, Me.DataGridViewTextBoxColumn51, Me.DataGridViewTextBoxColumn52, Me.DataGridViewTextBoxColumn53, Me.DataGridViewTextBoxColumn54, Me.DataGridViewTextBoxColumn55, Me.DataGridViewTextBoxColumn56})
        Me.LedgerMasterDataGridView1.DataSource = Me.LedgerMasterBindingSource1
        Me.LedgerMasterDataGridView1.Location = New System.Drawing.Point(46, 92)
        Me.LedgerMasterDataGridView1.Name = "LedgerMasterDataGridView1"
        Me.LedgerMasterDataGridView1.Size = New System.Drawing.Size(373, 111)
        Me.LedgerMasterDataGridView1.TabIndex = 0
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn15.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "LedInvNo"
        Me.DataGridViewTextBoxColumn18.HeaderText = "LedInvNo"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "LedName"
        Me.DataGridViewTextBoxColumn19.HeaderText = "LedName"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "LedDate"
        Me.DataGridViewTextBoxColumn20.HeaderText = "LedDate"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "LedVtype"
        Me.DataGridViewTextBoxColumn21.HeaderText = "LedVtype"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "LedVno"
        Me.DataGridViewTextBoxColumn22.HeaderText = "LedVno"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "LedDebit"
        Me.DataGridViewTextBoxColumn23.HeaderText = "LedDebit"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "LedCredit"
        Me.DataGridViewTextBoxColumn24.HeaderText = "LedCredit"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "LedBalance"
        Me.DataGridViewTextBoxColumn25.HeaderText = "LedBalance"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "LedNarration"
        Me.DataGridViewTextBoxColumn26.HeaderText = "LedNarration"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "LedUser"
        Me.DataGridViewTextBoxColumn27.HeaderText = "LedUser"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "LedInwords"
        Me.DataGridViewTextBoxColumn28.HeaderText = "LedInwords"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "LedSymbol"
        Me.DataGridViewTextBoxColumn29.HeaderText = "LedSymbol"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "LedSno"
        Me.DataGridViewTextBoxColumn30.HeaderText = "LedSno"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "LedTypeHD"
        Me.DataGridViewTextBoxColumn38.HeaderText = "LedTypeHD"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "LedCusTxt01"
        Me.DataGridViewTextBoxColumn39.HeaderText = "LedCusTxt01"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "LedCusTxt02"
        Me.DataGridViewTextBoxColumn40.HeaderText = "LedCusTxt02"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "LedCusTxt03"
        Me.DataGridViewTextBoxColumn41.HeaderText = "LedCusTxt03"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "LedCusTxt04"
        Me.DataGridViewTextBoxColumn42.HeaderText = "LedCusTxt04"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "LedCusTxt05"
        Me.DataGridViewTextBoxColumn43.HeaderText = "LedCusTxt05"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "LedCusCur01"
        Me.DataGridViewTextBoxColumn44.HeaderText = "LedCusCur01"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "LedCusCur02"
        Me.DataGridViewTextBoxColumn45.HeaderText = "LedCusCur02"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.DataPropertyName = "LedCusCur03"
        Me.DataGridViewTextBoxColumn46.HeaderText = "LedCusCur03"
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "LedCusDate01"
        Me.DataGridViewTextBoxColumn47.HeaderText = "LedCusDate01"
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        '
        'DataGridViewTextBoxColumn48
        '
        Me.DataGridViewTextBoxColumn48.DataPropertyName = "LedCusDate02"
        Me.DataGridViewTextBoxColumn48.HeaderText = "LedCusDate02"
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.DataPropertyName = "LedCusDate03"
        Me.DataGridViewTextBoxColumn49.HeaderText = "LedCusDate03"
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        '
        'DataGridViewImageColumn1
        '
        Me.DataGridViewImageColumn1.DataPropertyName = "LedAttach1"
        Me.DataGridViewImageColumn1.HeaderText = "LedAttach1"
        Me.DataGridViewImageColumn1.Name = "DataGridViewImageColumn1"
        '
        'DataGridViewImageColumn2
        '
        Me.DataGridViewImageColumn2.DataPropertyName = "LedAttach2"
        Me.DataGridViewImageColumn2.HeaderText = "LedAttach2"
        Me.DataGridViewImageColumn2.Name = "DataGridViewImageColumn2"
        '
        'DataGridViewImageColumn3
        '
        Me.DataGridViewImageColumn3.DataPropertyName = "LedAttach3"
        Me.DataGridViewImageColumn3.HeaderText = "LedAttach3"
        Me.DataGridViewImageColumn3.Name = "DataGridViewImageColumn3"
        '
        'DataGridViewImageColumn4
        '
        Me.DataGridViewImageColumn4.DataPropertyName = "LedAttach4"
        Me.DataGridViewImageColumn4.HeaderText = "LedAttach4"
        Me.DataGridViewImageColumn4.Name = "DataGridViewImageColumn4"
        '
        'DataGridViewImageColumn5
        '
        Me.DataGridViewImageColumn5.DataPropertyName = "LedAttach5"
        Me.DataGridViewImageColumn5.HeaderText = "LedAttach5"
        Me.DataGridViewImageColumn5.Name = "DataGridViewImageColumn5"
        '
        'DataGridViewImageColumn6
        '
        Me.DataGridViewImageColumn6.DataPropertyName = "LedAttach6"
        Me.DataGridViewImageColumn6.HeaderText = "LedAttach6"
        Me.DataGridViewImageColumn6.Name = "DataGridViewImageColumn6"
        '
        'DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.DataPropertyName = "LedPDCDate"
        Me.DataGridViewTextBoxColumn50.HeaderText = "LedPDCDate"
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        '
        'DataGridViewTextBoxColumn51
        '
        Me.DataGridViewTextBoxColumn51.DataPropertyName = "LedgerType"
        Me.DataGridViewTextBoxColumn51.HeaderText = "LedgerType"
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        '
        'DataGridViewTextBoxColumn52
        '
        Me.DataGridViewTextBoxColumn52.DataPropertyName = "SetVoucher"
        Me.DataGridViewTextBoxColumn52.HeaderText = "SetVoucher"
        Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        '
        'DataGridViewTextBoxColumn53
        '
        Me.DataGridViewTextBoxColumn53.DataPropertyName = "SetVcNo"
        Me.DataGridViewTextBoxColumn53.HeaderText = "SetVcNo"
        Me.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53"
        '
        'DataGridViewTextBoxColumn54
        '
        Me.DataGridViewTextBoxColumn54.DataPropertyName = "SettledAmt"
        Me.DataGridViewTextBoxColumn54.HeaderText = "SettledAmt"
        Me.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54"
        '
        'DataGridViewTextBoxColumn55
        '
        Me.DataGridViewTextBoxColumn55.DataPropertyName = "BalanceAmt"
        Me.DataGridViewTextBoxColumn55.HeaderText = "BalanceAmt"
        Me.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
        '
        'DataGridViewTextBoxColumn56
        '
        Me.DataGridViewTextBoxColumn56.DataPropertyName = "SettleStaus"
        Me.DataGridViewTextBoxColumn56.HeaderText = "SettleStaus"
        Me.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56"
        '
        'LedgerMasterBindingSource1
        '
        Me.LedgerMasterBindingSource1.DataMember = "LedgerMaster"
        Me.LedgerMasterBindingSource1.DataSource = Me.RPDataDataSet
        '
        'OPOldDt
        '
        Me.OPOldDt.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.OPOldDt.Location = New System.Drawing.Point(25, 69)
        Me.OPOldDt.Name = "OPOldDt"
        Me.OPOldDt.Size = New System.Drawing.Size(113, 20)
        Me.OPOldDt.TabIndex = 363
        Me.OPOldDt.Value = New Date(1770, 1, 1, 0, 0, 0, 0)
        '
        'OPDate
        '
        Me.OPDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.OPDate.Location = New System.Drawing.Point(141, 69)
        Me.OPDate.Name = "OPDate"
        Me.OPDate.Size = New System.Drawing.Size(113, 20)
        Me.OPDate.TabIndex = 364
        '
        'TotDr
        '
        Me.TotDr.Location = New System.Drawing.Point(579, 217)
        Me.TotDr.Name = "TotDr"
        Me.TotDr.Size = New System.Drawing.Size(102, 20)
        Me.TotDr.TabIndex = 365
        '
        'TotCr
        '
        Me.TotCr.Location = New System.Drawing.Point(687, 217)
        Me.TotCr.Name = "TotCr"
        Me.TotCr.Size = New System.Drawing.Size(102, 20)
        Me.TotCr.TabIndex = 366
        '
        'Total
        '
        Me.Total.Location = New System.Drawing.Point(579, 243)
        Me.Total.Name = "Total"
        Me.Total.Size = New System.Drawing.Size(210, 20)
        Me.Total.TabIndex = 367
        '
        'TotWithoutMinus
        '
        Me.TotWithoutMinus.Location = New System.Drawing.Point(579, 269)
        Me.TotWithoutMinus.Name = "TotWithoutMinus"
        Me.TotWithoutMinus.Size = New System.Drawing.Size(210, 20)
        Me.TotWithoutMinus.TabIndex = 368
        '
        'nextingcount
        '
        Me.nextingcount.Location = New System.Drawing.Point(479, 19)
        Me.nextingcount.Name = "nextingcount"
        Me.nextingcount.Size = New System.Drawing.Size(59, 20)
        Me.nextingcount.TabIndex = 371
        '
        'totalcount
        '
        Me.totalcount.Location = New System.Drawing.Point(414, 19)
        Me.totalcount.Name = "totalcount"
        Me.totalcount.Size = New System.Drawing.Size(59, 20)
        Me.totalcount.TabIndex = 370
        '
        'loadinglist
        '
        Me.loadinglist.DataSource = Me.LedgerMasterBindingSource1
        Me.loadinglist.DisplayMember = "ID"
        Me.loadinglist.FormattingEnabled = True
        Me.loadinglist.Location = New System.Drawing.Point(414, 32)
        Me.loadinglist.Name = "loadinglist"
        Me.loadinglist.Size = New System.Drawing.Size(124, 56)
        Me.loadinglist.TabIndex = 369
        '
        'Nexting
        '
        Me.Nexting.Interval = 1
        '
        'ComBalTxt
        '
        Me.ComBalTxt.Location = New System.Drawing.Point(544, 33)
        Me.ComBalTxt.Name = "ComBalTxt"
        Me.ComBalTxt.Size = New System.Drawing.Size(110, 20)
        Me.ComBalTxt.TabIndex = 372
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.ComBalTxt)
        Me.GroupBox5.Controls.Add(Me.nextingcount)
        Me.GroupBox5.Controls.Add(Me.totalcount)
        Me.GroupBox5.Controls.Add(Me.loadinglist)
        Me.GroupBox5.Controls.Add(Me.TotWithoutMinus)
        Me.GroupBox5.Controls.Add(Me.Total)
        Me.GroupBox5.Controls.Add(Me.TotCr)
        Me.GroupBox5.Controls.Add(Me.TotDr)
        Me.GroupBox5.Controls.Add(Me.OPDate)
        Me.GroupBox5.Controls.Add(Me.OPOldDt)
        Me.GroupBox5.Controls.Add(Me.LedgerMasterDataGridView1)
        Me.GroupBox5.Location = New System.Drawing.Point(3, 17)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(135, 22)
        Me.GroupBox5.TabIndex = 373
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Stamdard Statement"
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Teal
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button5.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Arial", 15.75!)
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(1228, 0)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(98, 50)
        Me.Button5.TabIndex = 375
        Me.Button5.Text = "X"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Teal
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.Button5)
        Me.Panel2.Controls.Add(Me.Button13)
        Me.Panel2.Controls.Add(Me.HedderLabel)
        Me.Panel2.Location = New System.Drawing.Point(-7, -3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1326, 50)
        Me.Panel2.TabIndex = 374
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 15.75!)
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(723, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(103, 25)
        Me.Label2.TabIndex = 377
        Me.Label2.Text = "0"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Visible = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.Teal
        Me.Button13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button13.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button13.FlatAppearance.BorderSize = 0
        Me.Button13.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button13.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.ForeColor = System.Drawing.Color.White
        Me.Button13.Image = CType(resources.GetObject("Button13.Image"), System.Drawing.Image)
        Me.Button13.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button13.Location = New System.Drawing.Point(11, 5)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(42, 36)
        Me.Button13.TabIndex = 192
        Me.Button13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button13.UseVisualStyleBackColor = False
        '
        'HedderLabel
        '
        Me.HedderLabel.Font = New System.Drawing.Font("Arial", 15.75!)
        Me.HedderLabel.ForeColor = System.Drawing.Color.White
        Me.HedderLabel.Location = New System.Drawing.Point(59, 13)
        Me.HedderLabel.Name = "HedderLabel"
        Me.HedderLabel.Size = New System.Drawing.Size(243, 25)
        Me.HedderLabel.TabIndex = 44
        Me.HedderLabel.Text = "Account Head Reports"
        Me.HedderLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabControl1
        '
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(347, 25)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(959, 544)
        Me.TabControl1.TabIndex = 384
        Me.TabControl1.Visible = False
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.LedgerReportDataGridView)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(951, 515)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.Controls.Add(Me.PendingBtn)
        Me.TabPage2.Controls.Add(Me.AllBtn)
        Me.TabPage2.Controls.Add(Me.SettledBtn)
        Me.TabPage2.Controls.Add(Me.TotalTxt)
        Me.TabPage2.Controls.Add(Me.BVSettlementDataGridView)
        Me.TabPage2.Controls.Add(Me.DataGridView1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(951, 515)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'PendingBtn
        '
        Me.PendingBtn.BackColor = System.Drawing.Color.Teal
        Me.PendingBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PendingBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.PendingBtn.FlatAppearance.BorderSize = 0
        Me.PendingBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.PendingBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.PendingBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PendingBtn.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PendingBtn.ForeColor = System.Drawing.Color.White
        Me.PendingBtn.Image = CType(resources.GetObject("PendingBtn.Image"), System.Drawing.Image)
        Me.PendingBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PendingBtn.Location = New System.Drawing.Point(110, 456)
        Me.PendingBtn.Name = "PendingBtn"
        Me.PendingBtn.Size = New System.Drawing.Size(178, 41)
        Me.PendingBtn.TabIndex = 356
        Me.PendingBtn.Text = "         Pending"
        Me.PendingBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PendingBtn.UseVisualStyleBackColor = False
        '
        'AllBtn
        '
        Me.AllBtn.BackColor = System.Drawing.Color.Teal
        Me.AllBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.AllBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.AllBtn.FlatAppearance.BorderSize = 0
        Me.AllBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.AllBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.AllBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AllBtn.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AllBtn.ForeColor = System.Drawing.Color.White
        Me.AllBtn.Image = CType(resources.GetObject("AllBtn.Image"), System.Drawing.Image)
        Me.AllBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.AllBtn.Location = New System.Drawing.Point(478, 455)
        Me.AllBtn.Name = "AllBtn"
        Me.AllBtn.Size = New System.Drawing.Size(178, 40)
        Me.AllBtn.TabIndex = 358
        Me.AllBtn.Text = "         All"
        Me.AllBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.AllBtn.UseVisualStyleBackColor = False
        '
        'SettledBtn
        '
        Me.SettledBtn.BackColor = System.Drawing.Color.Teal
        Me.SettledBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SettledBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.SettledBtn.FlatAppearance.BorderSize = 0
        Me.SettledBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.SettledBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.SettledBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SettledBtn.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SettledBtn.ForeColor = System.Drawing.Color.White
        Me.SettledBtn.Image = CType(resources.GetObject("SettledBtn.Image"), System.Drawing.Image)
        Me.SettledBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SettledBtn.Location = New System.Drawing.Point(294, 456)
        Me.SettledBtn.Name = "SettledBtn"
        Me.SettledBtn.Size = New System.Drawing.Size(178, 39)
        Me.SettledBtn.TabIndex = 357
        Me.SettledBtn.Text = "         Settled"
        Me.SettledBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SettledBtn.UseVisualStyleBackColor = False
        '
        'TotalTxt
        '
        Me.TotalTxt.BackColor = System.Drawing.SystemColors.Control
        Me.TotalTxt.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalTxt.Location = New System.Drawing.Point(762, 451)
        Me.TotalTxt.Name = "TotalTxt"
        Me.TotalTxt.Size = New System.Drawing.Size(178, 26)
        Me.TotalTxt.TabIndex = 184
        Me.TotalTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BVSettlementDataGridView
        '
        Me.BVSettlementDataGridView.AllowUserToAddRows = False
        Me.BVSettlementDataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle28.BackColor = System.Drawing.SystemColors.Control
        Me.BVSettlementDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle28
        Me.BVSettlementDataGridView.AutoGenerateColumns = False
        Me.BVSettlementDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.BVSettlementDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BVSettlementDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        Me.BVSettlementDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BVSettlementDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn73, Me.DataGridViewTextBoxColumn74, Me.DataGridViewTextBoxColumn75, Me.DataGridViewTextBoxColumn76, Me.DataGridViewTextBoxColumn78})
        Me.BVSettlementDataGridView.DataSource = Me.BVSettlementBindingSource
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle29.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle29.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle29.SelectionBackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle29.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle29.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.BVSettlementDataGridView.DefaultCellStyle = DataGridViewCellStyle29
        Me.BVSettlementDataGridView.Location = New System.Drawing.Point(762, 14)
        Me.BVSettlementDataGridView.Name = "BVSettlementDataGridView"
        Me.BVSettlementDataGridView.ReadOnly = True
        Me.BVSettlementDataGridView.RowHeadersVisible = False
        Me.BVSettlementDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.BVSettlementDataGridView.Size = New System.Drawing.Size(178, 431)
        Me.BVSettlementDataGridView.TabIndex = 183
        '
        'DataGridViewTextBoxColumn73
        '
        Me.DataGridViewTextBoxColumn73.DataPropertyName = "SetVc"
        Me.DataGridViewTextBoxColumn73.HeaderText = "Voucher"
        Me.DataGridViewTextBoxColumn73.Name = "DataGridViewTextBoxColumn73"
        Me.DataGridViewTextBoxColumn73.ReadOnly = True
        '
        'DataGridViewTextBoxColumn74
        '
        Me.DataGridViewTextBoxColumn74.DataPropertyName = "SetVcNo"
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn74.DefaultCellStyle = DataGridViewCellStyle30
        Me.DataGridViewTextBoxColumn74.HeaderText = "Vc No."
        Me.DataGridViewTextBoxColumn74.Name = "DataGridViewTextBoxColumn74"
        Me.DataGridViewTextBoxColumn74.ReadOnly = True
        Me.DataGridViewTextBoxColumn74.Width = 70
        '
        'DataGridViewTextBoxColumn75
        '
        Me.DataGridViewTextBoxColumn75.DataPropertyName = "VcTyped"
        Me.DataGridViewTextBoxColumn75.HeaderText = "Voucher"
        Me.DataGridViewTextBoxColumn75.Name = "DataGridViewTextBoxColumn75"
        Me.DataGridViewTextBoxColumn75.ReadOnly = True
        Me.DataGridViewTextBoxColumn75.Visible = False
        Me.DataGridViewTextBoxColumn75.Width = 150
        '
        'DataGridViewTextBoxColumn76
        '
        Me.DataGridViewTextBoxColumn76.DataPropertyName = "VcNo"
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn76.DefaultCellStyle = DataGridViewCellStyle31
        Me.DataGridViewTextBoxColumn76.HeaderText = "Vc No"
        Me.DataGridViewTextBoxColumn76.Name = "DataGridViewTextBoxColumn76"
        Me.DataGridViewTextBoxColumn76.ReadOnly = True
        Me.DataGridViewTextBoxColumn76.Visible = False
        Me.DataGridViewTextBoxColumn76.Width = 120
        '
        'DataGridViewTextBoxColumn78
        '
        Me.DataGridViewTextBoxColumn78.DataPropertyName = "Amount"
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle32.Format = "N2"
        Me.DataGridViewTextBoxColumn78.DefaultCellStyle = DataGridViewCellStyle32
        Me.DataGridViewTextBoxColumn78.HeaderText = "Amount"
        Me.DataGridViewTextBoxColumn78.Name = "DataGridViewTextBoxColumn78"
        Me.DataGridViewTextBoxColumn78.ReadOnly = True
        Me.DataGridViewTextBoxColumn78.Width = 80
        '
        'BVSettlementBindingSource
        '
        Me.BVSettlementBindingSource.DataMember = "BVSettlement"
        Me.BVSettlementBindingSource.DataSource = Me.RPDataDataSet
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        DataGridViewCellStyle33.BackColor = System.Drawing.SystemColors.Control
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle33
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView1.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle34.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle34.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle34.SelectionBackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle34.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle34.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle34
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn57, Me.DataGridViewTextBoxColumn58, Me.DataGridViewTextBoxColumn59, Me.DataGridViewTextBoxColumn60, Me.DataGridViewTextBoxColumn61, Me.DataGridViewTextBoxColumn62, Me.DataGridViewTextBoxColumn63, Me.DataGridViewTextBoxColumn64, Me.DataGridViewTextBoxColumn65, Me.DataGridViewTextBoxColumn66, Me.DataGridViewTextBoxColumn67, Me.DataGridViewTextBoxColumn68, Me.DataGridViewTextBoxColumn69, Me.DataGridViewTextBoxColumn70, Me.DataGridViewTextBoxColumn71})
        Me.DataGridView1.DataSource = Me.LedgerMasterBindingSource2
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle35.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle35.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle35.SelectionBackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle35.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle35.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle35
        Me.DataGridView1.Location = New System.Drawing.Point(6, 14)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(750, 431)
        Me.DataGridView1.TabIndex = 180
        '
        'DataGridViewTextBoxColumn57
        '
        Me.DataGridViewTextBoxColumn57.DataPropertyName = "LedDate"
        Me.DataGridViewTextBoxColumn57.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57"
        Me.DataGridViewTextBoxColumn57.ReadOnly = True
        Me.DataGridViewTextBoxColumn57.Width = 80
        '
        'DataGridViewTextBoxColumn58
        '
        Me.DataGridViewTextBoxColumn58.DataPropertyName = "LedPDCDate"
        Me.DataGridViewTextBoxColumn58.HeaderText = "LedPDCDate"
        Me.DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58"
        Me.DataGridViewTextBoxColumn58.ReadOnly = True
        Me.DataGridViewTextBoxColumn58.Visible = False
        '
        'DataGridViewTextBoxColumn59
        '
        Me.DataGridViewTextBoxColumn59.DataPropertyName = "LedVtype"
        Me.DataGridViewTextBoxColumn59.HeaderText = "Voucher"
        Me.DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59"
        Me.DataGridViewTextBoxColumn59.ReadOnly = True
        '
        'DataGridViewTextBoxColumn60
        '
        Me.DataGridViewTextBoxColumn60.DataPropertyName = "LedInvNo"
        Me.DataGridViewTextBoxColumn60.HeaderText = "LedInvNo"
        Me.DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60"
        Me.DataGridViewTextBoxColumn60.ReadOnly = True
        Me.DataGridViewTextBoxColumn60.Visible = False
        '
        'DataGridViewTextBoxColumn61
        '
        Me.DataGridViewTextBoxColumn61.DataPropertyName = "LedVno"
        DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn61.DefaultCellStyle = DataGridViewCellStyle36
        Me.DataGridViewTextBoxColumn61.HeaderText = "Vc No."
        Me.DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61"
        Me.DataGridViewTextBoxColumn61.ReadOnly = True
        Me.DataGridViewTextBoxColumn61.Width = 75
        '
        'DataGridViewTextBoxColumn62
        '
        Me.DataGridViewTextBoxColumn62.DataPropertyName = "LedName"
        Me.DataGridViewTextBoxColumn62.HeaderText = "LedName"
        Me.DataGridViewTextBoxColumn62.Name = "DataGridViewTextBoxColumn62"
        Me.DataGridViewTextBoxColumn62.ReadOnly = True
        Me.DataGridViewTextBoxColumn62.Visible = False
        '
        'DataGridViewTextBoxColumn63
        '
        Me.DataGridViewTextBoxColumn63.DataPropertyName = "LedDebit"
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle37.Format = "N2"
        DataGridViewCellStyle37.NullValue = Nothing
        Me.DataGridViewTextBoxColumn63.DefaultCellStyle = DataGridViewCellStyle37
        Me.DataGridViewTextBoxColumn63.HeaderText = "Dr"
        Me.DataGridViewTextBoxColumn63.Name = "DataGridViewTextBoxColumn63"
        Me.DataGridViewTextBoxColumn63.ReadOnly = True
        Me.DataGridViewTextBoxColumn63.Width = 75
        '
        'DataGridViewTextBoxColumn64
        '
        Me.DataGridViewTextBoxColumn64.DataPropertyName = "LedCredit"
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle38.Format = "N2"
        Me.DataGridViewTextBoxColumn64.DefaultCellStyle = DataGridViewCellStyle38
        Me.DataGridViewTextBoxColumn64.HeaderText = "Cr"
        Me.DataGridViewTextBoxColumn64.Name = "DataGridViewTextBoxColumn64"
        Me.DataGridViewTextBoxColumn64.ReadOnly = True
        Me.DataGridViewTextBoxColumn64.Width = 75
        '
        'DataGridViewTextBoxColumn65
        '
        Me.DataGridViewTextBoxColumn65.DataPropertyName = "LedgerType"
        Me.DataGridViewTextBoxColumn65.HeaderText = "LedgerType"
        Me.DataGridViewTextBoxColumn65.Name = "DataGridViewTextBoxColumn65"
        Me.DataGridViewTextBoxColumn65.ReadOnly = True
        Me.DataGridViewTextBoxColumn65.Visible = False
        '
        'DataGridViewTextBoxColumn66
        '
        Me.DataGridViewTextBoxColumn66.DataPropertyName = "SetVoucher"
        Me.DataGridViewTextBoxColumn66.HeaderText = "SetVoucher"
        Me.DataGridViewTextBoxColumn66.Name = "DataGridViewTextBoxColumn66"
        Me.DataGridViewTextBoxColumn66.ReadOnly = True
        Me.DataGridViewTextBoxColumn66.Visible = False
        '
        'DataGridViewTextBoxColumn67
        '
        Me.DataGridViewTextBoxColumn67.DataPropertyName = "SetVcNo"
        Me.DataGridViewTextBoxColumn67.HeaderText = "SetVcNo"
        Me.DataGridViewTextBoxColumn67.Name = "DataGridViewTextBoxColumn67"
        Me.DataGridViewTextBoxColumn67.ReadOnly = True
        Me.DataGridViewTextBoxColumn67.Visible = False
        '
        'DataGridViewTextBoxColumn68
        '
        Me.DataGridViewTextBoxColumn68.DataPropertyName = "SettledAmt"
        DataGridViewCellStyle39.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle39.Format = "N2"
        Me.DataGridViewTextBoxColumn68.DefaultCellStyle = DataGridViewCellStyle39
        Me.DataGridViewTextBoxColumn68.HeaderText = "Settled Amt"
        Me.DataGridViewTextBoxColumn68.Name = "DataGridViewTextBoxColumn68"
        Me.DataGridViewTextBoxColumn68.ReadOnly = True
        '
        'DataGridViewTextBoxColumn69
        '
        Me.DataGridViewTextBoxColumn69.DataPropertyName = "BalanceAmt"
        DataGridViewCellStyle40.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle40.Format = "N2"
        Me.DataGridViewTextBoxColumn69.DefaultCellStyle = DataGridViewCellStyle40
        Me.DataGridViewTextBoxColumn69.HeaderText = "Balance Amt"
        Me.DataGridViewTextBoxColumn69.Name = "DataGridViewTextBoxColumn69"
        Me.DataGridViewTextBoxColumn69.ReadOnly = True
        '
        'DataGridViewTextBoxColumn70
        '
        Me.DataGridViewTextBoxColumn70.DataPropertyName = "SettleStaus"
        Me.DataGridViewTextBoxColumn70.HeaderText = "Staus"
        Me.DataGridViewTextBoxColumn70.Name = "DataGridViewTextBoxColumn70"
        Me.DataGridViewTextBoxColumn70.ReadOnly = True
        Me.DataGridViewTextBoxColumn70.Width = 120
        '
        'DataGridViewTextBoxColumn71
        '
        Me.DataGridViewTextBoxColumn71.DataPropertyName = "LedCusTxt01"
        Me.DataGridViewTextBoxColumn71.HeaderText = "LedCusTxt01"
        Me.DataGridViewTextBoxColumn71.Name = "DataGridViewTextBoxColumn71"
        Me.DataGridViewTextBoxColumn71.ReadOnly = True
        Me.DataGridViewTextBoxColumn71.Visible = False
        '
        'LedgerMasterBindingSource2
        '
        Me.LedgerMasterBindingSource2.DataMember = "LedgerMaster"
        Me.LedgerMasterBindingSource2.DataSource = Me.RPDataDataSet
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1319, 635)
        Me.ShapeContainer1.TabIndex = 225
        Me.ShapeContainer1.TabStop = False
        '
        'BVSettlementTableAdapter
        '
        Me.BVSettlementTableAdapter.ClearBeforeFill = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.GroupBox5)
        Me.Panel1.Controls.Add(Me.GroupBox4)
        Me.Panel1.Location = New System.Drawing.Point(203, 28)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(131, 12)
        Me.Panel1.TabIndex = 385
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(350, 91)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(941, 475)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 386
        Me.PictureBox1.TabStop = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 10
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.ForeColor = System.Drawing.Color.White
        Me.CheckBox1.Location = New System.Drawing.Point(12, 13)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(187, 17)
        Me.CheckBox1.TabIndex = 388
        Me.CheckBox1.Text = "Include Zero Outstanding Ledgers"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Teal
        Me.Panel3.Controls.Add(Me.LrdSrchTxt)
        Me.Panel3.Controls.Add(Me.SearchBtn)
        Me.Panel3.Controls.Add(Me.CheckBox1)
        Me.Panel3.Controls.Add(Me.ComboBox1)
        Me.Panel3.Controls.Add(Me.HeadAllRptDataGridView)
        Me.Panel3.Controls.Add(Me.Button1)
        Me.Panel3.Controls.Add(Me.DateTimePicker2)
        Me.Panel3.Controls.Add(Me.DateTimePicker1)
        Me.Panel3.Controls.Add(Me.Button2)
        Me.Panel3.Controls.Add(Me.Button3)
        Me.Panel3.Location = New System.Drawing.Point(-7, 46)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(350, 603)
        Me.Panel3.TabIndex = 389
        '
        'LrdSrchTxt
        '
        Me.LrdSrchTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LrdSrchTxt.Location = New System.Drawing.Point(11, 500)
        Me.LrdSrchTxt.Name = "LrdSrchTxt"
        Me.LrdSrchTxt.Size = New System.Drawing.Size(333, 26)
        Me.LrdSrchTxt.TabIndex = 389
        Me.LrdSrchTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AccRptSmart
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(1319, 635)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "AccRptSmart"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "AccRptSmart"
        CType(Me.HeadAllRptBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RPDataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompanyTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RptGenTimeTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.LedgerNamesMasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerMasterDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerMasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HeadAllRptDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.LedgerReportBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerReportDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerMasterDataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerMasterBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.BVSettlementDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BVSettlementBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerMasterBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
