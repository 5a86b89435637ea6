Partial Class LogInFrm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim IDLabel As System.Windows.Forms.Label
        Dim SingUserNameLabel As System.Windows.Forms.Label
        Dim SingUserPassLabel As System.Windows.Forms.Label
        Dim SingUserRolLabel As System.Windows.Forms.Label
        Dim RGTotalLoginsLabel As System.Windows.Forms.Label
        Dim RegPublicMstLabel As System.Windows.Forms.Label
        Dim RGTotalUseCountsLabel As System.Windows.Forms.Label
        Dim RegPersonnelMsgLabel As System.Windows.Forms.Label
        Dim RGLastLoginDateLabel As System.Windows.Forms.Label
        Dim RegPermissionLabel As System.Windows.Forms.Label
        Dim RGCountryLabel As System.Windows.Forms.Label
        Dim RegOfflineExpCountLabel As System.Windows.Forms.Label
        Dim RGBusinessAddressLabel As System.Windows.Forms.Label
        Dim RegOnlineExpDateLabel As System.Windows.Forms.Label
        Dim RGBusinessNameLabel As System.Windows.Forms.Label
        Dim RegWebSiteLabel As System.Windows.Forms.Label
        Dim RGSoftTypeLabel As System.Windows.Forms.Label
        Dim RegMobileLabel As System.Windows.Forms.Label
        Dim RGSoftNameLabel As System.Windows.Forms.Label
        Dim RegPhoneLabel As System.Windows.Forms.Label
        Dim RGEmailLabel As System.Windows.Forms.Label
        Dim RGRegDateLabel As System.Windows.Forms.Label
        Dim RGCdKeyLabel As System.Windows.Forms.Label
        Dim RegCountryLabel As System.Windows.Forms.Label
        Dim RGPhoneLabel As System.Windows.Forms.Label
        Dim RGSysidLabel As System.Windows.Forms.Label
        Dim RGMobLabel As System.Windows.Forms.Label
        Dim RegBusinessAddressLabel As System.Windows.Forms.Label
        Dim RGWebsiteLabel As System.Windows.Forms.Label
        Dim IDLabel1 As System.Windows.Forms.Label
        Dim RGOnlinePXDtLabel As System.Windows.Forms.Label
        Dim RegBusinessNameLabel As System.Windows.Forms.Label
        Dim RGOfflinePXCdLabel As System.Windows.Forms.Label
        Dim RegPKeyLabel As System.Windows.Forms.Label
        Dim RGPermissionsLabel As System.Windows.Forms.Label
        Dim RegSoftTypeLabel As System.Windows.Forms.Label
        Dim RGPerMsgLabel As System.Windows.Forms.Label
        Dim RegCDKeyLabel As System.Windows.Forms.Label
        Dim RGPublMsgLabel As System.Windows.Forms.Label
        Dim RegRegDateLabel As System.Windows.Forms.Label
        Dim RegSysIDLabel As System.Windows.Forms.Label
        Dim RegTotalLoginsLabel As System.Windows.Forms.Label
        Dim RegEmailLabel As System.Windows.Forms.Label
        Dim RegTotalUseCountLabel As System.Windows.Forms.Label
        Dim RegSoftNameLabel As System.Windows.Forms.Label
        Dim RegLastLoginDateLabel As System.Windows.Forms.Label
        Dim BlkStatusLabel As System.Windows.Forms.Label
        Dim BlkSystemIDLabel As System.Windows.Forms.Label
        Dim LBRegEmailIDLabel As System.Windows.Forms.Label
        Dim LBRegPCCodeLabel As System.Windows.Forms.Label
        Dim LBCDKeyLabel As System.Windows.Forms.Label
        Dim IDLabel2 As System.Windows.Forms.Label
        Dim SvPasswordLabel As System.Windows.Forms.Label
        Dim PsvSvTickLabel As System.Windows.Forms.Label
        Dim RGCusT1Label As System.Windows.Forms.Label
        Dim RPDBVersionLabel As System.Windows.Forms.Label
        Dim RGOnlinePXDtLabel1 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LogInFrm))
        Me.UserSingleBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.UserSingleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RPDataDataSet = New RetailPlus.RPDataDataSet()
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
        Me.UserSingleBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.IDTextBox = New System.Windows.Forms.TextBox()
        Me.SingUserNameTextBox = New System.Windows.Forms.TextBox()
        Me.SingUserPassTextBox = New System.Windows.Forms.TextBox()
        Me.SingUserRolTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TittleHead = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.LoginBtn = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.RegBtn = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.pcname = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.SystemCode = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblCpuIds = New System.Windows.Forms.Label()
        Me.lblSystemSerialNumbers = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.QuarotixDataSet = New RetailPlus.quarotixDataSet()
        Me.RegData2018BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RegData2018TableAdapter = New RetailPlus.quarotixDataSetTableAdapters.RegData2018TableAdapter()
        Me.TableAdapterManager1 = New RetailPlus.quarotixDataSetTableAdapters.TableAdapterManager()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.RGEmailTextBox = New System.Windows.Forms.TextBox()
        Me.ErgDatasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RGTotalLoginsTextBox = New System.Windows.Forms.TextBox()
        Me.OnlineSysIDEml = New System.Windows.Forms.TextBox()
        Me.OfflineSisideml = New System.Windows.Forms.TextBox()
        Me.RGTotalUseCountsTextBox = New System.Windows.Forms.TextBox()
        Me.RGRegDateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.RegPublicMstTextBox = New System.Windows.Forms.TextBox()
        Me.RGLastLoginDateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.RegPersonnelMsgTextBox = New System.Windows.Forms.TextBox()
        Me.RGCountryTextBox = New System.Windows.Forms.TextBox()
        Me.RegPermissionTextBox = New System.Windows.Forms.TextBox()
        Me.RGBusinessAddressTextBox = New System.Windows.Forms.TextBox()
        Me.RegOfflineExpCountTextBox = New System.Windows.Forms.TextBox()
        Me.RGBusinessNameTextBox = New System.Windows.Forms.TextBox()
        Me.RegOnlineExpDateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.RGSoftTypeTextBox = New System.Windows.Forms.TextBox()
        Me.RegWebSiteTextBox = New System.Windows.Forms.TextBox()
        Me.RGSoftNameTextBox = New System.Windows.Forms.TextBox()
        Me.RegMobileTextBox = New System.Windows.Forms.TextBox()
        Me.RegPhoneTextBox = New System.Windows.Forms.TextBox()
        Me.RGCdKeyTextBox = New System.Windows.Forms.TextBox()
        Me.RGSysidTextBox = New System.Windows.Forms.TextBox()
        Me.RegCountryTextBox = New System.Windows.Forms.TextBox()
        Me.RGPhoneTextBox = New System.Windows.Forms.TextBox()
        Me.RGMobTextBox = New System.Windows.Forms.TextBox()
        Me.IDTextBox1 = New System.Windows.Forms.TextBox()
        Me.RegBusinessAddressTextBox = New System.Windows.Forms.TextBox()
        Me.RGWebsiteTextBox = New System.Windows.Forms.TextBox()
        Me.RGOnlinePXDtDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.RegPKeyTextBox = New System.Windows.Forms.TextBox()
        Me.RegBusinessNameTextBox = New System.Windows.Forms.TextBox()
        Me.RGOfflinePXCdTextBox = New System.Windows.Forms.TextBox()
        Me.RGPermissionsTextBox = New System.Windows.Forms.TextBox()
        Me.RegCDKeyTextBox = New System.Windows.Forms.TextBox()
        Me.RegSoftTypeTextBox = New System.Windows.Forms.TextBox()
        Me.RGPerMsgTextBox = New System.Windows.Forms.TextBox()
        Me.RGPublMsgTextBox = New System.Windows.Forms.TextBox()
        Me.RegSysIDTextBox = New System.Windows.Forms.TextBox()
        Me.RegRegDateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.RegEmailTextBox = New System.Windows.Forms.TextBox()
        Me.RegTotalLoginsTextBox = New System.Windows.Forms.TextBox()
        Me.RegSoftNameTextBox = New System.Windows.Forms.TextBox()
        Me.RegTotalUseCountTextBox = New System.Windows.Forms.TextBox()
        Me.RegLastLoginDateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ServerStatus = New System.Windows.Forms.Label()
        Me.BlockSysIDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BlockSysIDTableAdapter = New RetailPlus.quarotixDataSetTableAdapters.BlockSysIDTableAdapter()
        Me.LicenBank2018BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LicenBank2018TableAdapter = New RetailPlus.quarotixDataSetTableAdapters.LicenBank2018TableAdapter()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.BlkStatusTextBox = New System.Windows.Forms.TextBox()
        Me.BlkSystemIDTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.LBRegEmailIDTextBox = New System.Windows.Forms.TextBox()
        Me.LBRegPCCodeTextBox = New System.Windows.Forms.TextBox()
        Me.LBCDKeyTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.MainSingleDataGridView = New System.Windows.Forms.DataGridView()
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
        Me.DataGridViewTextBoxColumn77 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn78 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn79 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn80 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn103 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn104 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn105 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn106 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn107 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn108 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn111 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn114 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MainSingleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LicenBank2018DataGridView = New System.Windows.Forms.DataGridView()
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
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.YearlySoon = New System.Windows.Forms.DateTimePicker()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.YearlyToday = New System.Windows.Forms.DateTimePicker()
        Me.YearlyExpire = New System.Windows.Forms.DateTimePicker()
        Me.RGPerMsgLabel2 = New System.Windows.Forms.Label()
        Me.PublicMessageLabel1 = New System.Windows.Forms.Label()
        Me.RGOnlinePXDtLabel2 = New System.Windows.Forms.Label()
        Me.RGPermissionsLabel3 = New System.Windows.Forms.Label()
        Me.RGCdKeyLabel2 = New System.Windows.Forms.Label()
        Me.SoftVer = New System.Windows.Forms.Label()
        Me.BlinkingTimer = New System.Windows.Forms.Timer(Me.components)
        Me.RemoteSupportLink = New System.Windows.Forms.TextBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.IDTextBox2 = New System.Windows.Forms.TextBox()
        Me.SavePasswordBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SvPasswordTextBox = New System.Windows.Forms.TextBox()
        Me.PsvSvTickTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.RGCusT1TextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.UserSingleTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.UserSingleTableAdapter()
        Me.TableAdapterManager = New RetailPlus.RPDataDataSetTableAdapters.TableAdapterManager()
        Me.ErgDatasTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.ErgDatasTableAdapter()
        Me.SavePasswordTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.SavePasswordTableAdapter()
        Me.ChatBtn = New System.Windows.Forms.Button()
        Me.MainSingleTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.MainSingleTableAdapter()
        Me.DBVerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DBVerTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.DBVerTableAdapter()
        Me.RPDBVersionLabel1 = New System.Windows.Forms.Label()
        Me.BlinkMsgTimer = New System.Windows.Forms.Timer(Me.components)
        Me.RGOnlinePXDtDateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        IDLabel = New System.Windows.Forms.Label()
        SingUserNameLabel = New System.Windows.Forms.Label()
        SingUserPassLabel = New System.Windows.Forms.Label()
        SingUserRolLabel = New System.Windows.Forms.Label()
        RGTotalLoginsLabel = New System.Windows.Forms.Label()
        RegPublicMstLabel = New System.Windows.Forms.Label()
        RGTotalUseCountsLabel = New System.Windows.Forms.Label()
        RegPersonnelMsgLabel = New System.Windows.Forms.Label()
        RGLastLoginDateLabel = New System.Windows.Forms.Label()
        RegPermissionLabel = New System.Windows.Forms.Label()
        RGCountryLabel = New System.Windows.Forms.Label()
        RegOfflineExpCountLabel = New System.Windows.Forms.Label()
        RGBusinessAddressLabel = New System.Windows.Forms.Label()
        RegOnlineExpDateLabel = New System.Windows.Forms.Label()
        RGBusinessNameLabel = New System.Windows.Forms.Label()
        RegWebSiteLabel = New System.Windows.Forms.Label()
        RGSoftTypeLabel = New System.Windows.Forms.Label()
        RegMobileLabel = New System.Windows.Forms.Label()
        RGSoftNameLabel = New System.Windows.Forms.Label()
        RegPhoneLabel = New System.Windows.Forms.Label()
        RGEmailLabel = New System.Windows.Forms.Label()
        RGRegDateLabel = New System.Windows.Forms.Label()
        RGCdKeyLabel = New System.Windows.Forms.Label()
        RegCountryLabel = New System.Windows.Forms.Label()
        RGPhoneLabel = New System.Windows.Forms.Label()
        RGSysidLabel = New System.Windows.Forms.Label()
        RGMobLabel = New System.Windows.Forms.Label()
        RegBusinessAddressLabel = New System.Windows.Forms.Label()
        RGWebsiteLabel = New System.Windows.Forms.Label()
        IDLabel1 = New System.Windows.Forms.Label()
        RGOnlinePXDtLabel = New System.Windows.Forms.Label()
        RegBusinessNameLabel = New System.Windows.Forms.Label()
        RGOfflinePXCdLabel = New System.Windows.Forms.Label()
        RegPKeyLabel = New System.Windows.Forms.Label()
        RGPermissionsLabel = New System.Windows.Forms.Label()
        RegSoftTypeLabel = New System.Windows.Forms.Label()
        RGPerMsgLabel = New System.Windows.Forms.Label()
        RegCDKeyLabel = New System.Windows.Forms.Label()
        RGPublMsgLabel = New System.Windows.Forms.Label()
        RegRegDateLabel = New System.Windows.Forms.Label()
        RegSysIDLabel = New System.Windows.Forms.Label()
        RegTotalLoginsLabel = New System.Windows.Forms.Label()
        RegEmailLabel = New System.Windows.Forms.Label()
        RegTotalUseCountLabel = New System.Windows.Forms.Label()
        RegSoftNameLabel = New System.Windows.Forms.Label()
        RegLastLoginDateLabel = New System.Windows.Forms.Label()
        BlkStatusLabel = New System.Windows.Forms.Label()
        BlkSystemIDLabel = New System.Windows.Forms.Label()
        LBRegEmailIDLabel = New System.Windows.Forms.Label()
        LBRegPCCodeLabel = New System.Windows.Forms.Label()
        LBCDKeyLabel = New System.Windows.Forms.Label()
        IDLabel2 = New System.Windows.Forms.Label()
        SvPasswordLabel = New System.Windows.Forms.Label()
        PsvSvTickLabel = New System.Windows.Forms.Label()
        RGCusT1Label = New System.Windows.Forms.Label()
        RPDBVersionLabel = New System.Windows.Forms.Label()
        RGOnlinePXDtLabel1 = New System.Windows.Forms.Label()
        CType(Me.UserSingleBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UserSingleBindingNavigator.SuspendLayout()
        CType(Me.UserSingleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RPDataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.QuarotixDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RegData2018BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.ErgDatasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BlockSysIDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LicenBank2018BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.MainSingleDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainSingleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LicenBank2018DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox12.SuspendLayout()
        CType(Me.SavePasswordBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.DBVerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox9.SuspendLayout()
        Me.SuspendLayout()
        '
        'IDLabel
        '
        IDLabel.AutoSize = True
        IDLabel.Location = New System.Drawing.Point(66, 34)
        IDLabel.Name = "IDLabel"
        IDLabel.Size = New System.Drawing.Size(21, 13)
        IDLabel.TabIndex = 1
        IDLabel.Text = "ID:"
        '
        'SingUserNameLabel
        '
        SingUserNameLabel.AutoSize = True
        SingUserNameLabel.Location = New System.Drawing.Point(66, 60)
        SingUserNameLabel.Name = "SingUserNameLabel"
        SingUserNameLabel.Size = New System.Drawing.Size(87, 13)
        SingUserNameLabel.TabIndex = 3
        SingUserNameLabel.Text = "Sing User Name:"
        '
        'SingUserPassLabel
        '
        SingUserPassLabel.AutoSize = True
        SingUserPassLabel.Location = New System.Drawing.Point(66, 86)
        SingUserPassLabel.Name = "SingUserPassLabel"
        SingUserPassLabel.Size = New System.Drawing.Size(82, 13)
        SingUserPassLabel.TabIndex = 5
        SingUserPassLabel.Text = "Sing User Pass:"
        '
        'SingUserRolLabel
        '
        SingUserRolLabel.AutoSize = True
        SingUserRolLabel.Location = New System.Drawing.Point(66, 112)
        SingUserRolLabel.Name = "SingUserRolLabel"
        SingUserRolLabel.Size = New System.Drawing.Size(75, 13)
        SingUserRolLabel.TabIndex = 7
        SingUserRolLabel.Text = "Sing User Rol:"
        '
        'RGTotalLoginsLabel
        '
        RGTotalLoginsLabel.AutoSize = True
        RGTotalLoginsLabel.Location = New System.Drawing.Point(46, 175)
        RGTotalLoginsLabel.Name = "RGTotalLoginsLabel"
        RGTotalLoginsLabel.Size = New System.Drawing.Size(84, 13)
        RGTotalLoginsLabel.TabIndex = 30
        RGTotalLoginsLabel.Text = "RGTotal Logins:"
        '
        'RegPublicMstLabel
        '
        RegPublicMstLabel.AutoSize = True
        RegPublicMstLabel.Location = New System.Drawing.Point(269, 540)
        RegPublicMstLabel.Name = "RegPublicMstLabel"
        RegPublicMstLabel.Size = New System.Drawing.Size(82, 13)
        RegPublicMstLabel.TabIndex = 0
        RegPublicMstLabel.Text = "Reg Public Mst:"
        '
        'RGTotalUseCountsLabel
        '
        RGTotalUseCountsLabel.AutoSize = True
        RGTotalUseCountsLabel.Location = New System.Drawing.Point(46, 149)
        RGTotalUseCountsLabel.Name = "RGTotalUseCountsLabel"
        RGTotalUseCountsLabel.Size = New System.Drawing.Size(108, 13)
        RGTotalUseCountsLabel.TabIndex = 28
        RGTotalUseCountsLabel.Text = "RGTotal Use Counts:"
        '
        'RegPersonnelMsgLabel
        '
        RegPersonnelMsgLabel.AutoSize = True
        RegPersonnelMsgLabel.Location = New System.Drawing.Point(248, 513)
        RegPersonnelMsgLabel.Name = "RegPersonnelMsgLabel"
        RegPersonnelMsgLabel.Size = New System.Drawing.Size(103, 13)
        RegPersonnelMsgLabel.TabIndex = 0
        RegPersonnelMsgLabel.Text = "Reg Personnel Msg:"
        '
        'RGLastLoginDateLabel
        '
        RGLastLoginDateLabel.AutoSize = True
        RGLastLoginDateLabel.Location = New System.Drawing.Point(46, 124)
        RGLastLoginDateLabel.Name = "RGLastLoginDateLabel"
        RGLastLoginDateLabel.Size = New System.Drawing.Size(101, 13)
        RGLastLoginDateLabel.TabIndex = 26
        RGLastLoginDateLabel.Text = "RGLast Login Date:"
        '
        'RegPermissionLabel
        '
        RegPermissionLabel.AutoSize = True
        RegPermissionLabel.Location = New System.Drawing.Point(268, 487)
        RegPermissionLabel.Name = "RegPermissionLabel"
        RegPermissionLabel.Size = New System.Drawing.Size(83, 13)
        RegPermissionLabel.TabIndex = 0
        RegPermissionLabel.Text = "Reg Permission:"
        '
        'RGCountryLabel
        '
        RGCountryLabel.AutoSize = True
        RGCountryLabel.Location = New System.Drawing.Point(62, 332)
        RGCountryLabel.Name = "RGCountryLabel"
        RGCountryLabel.Size = New System.Drawing.Size(62, 13)
        RGCountryLabel.TabIndex = 18
        RGCountryLabel.Text = "RGCountry:"
        '
        'RegOfflineExpCountLabel
        '
        RegOfflineExpCountLabel.AutoSize = True
        RegOfflineExpCountLabel.Location = New System.Drawing.Point(236, 461)
        RegOfflineExpCountLabel.Name = "RegOfflineExpCountLabel"
        RegOfflineExpCountLabel.Size = New System.Drawing.Size(115, 13)
        RegOfflineExpCountLabel.TabIndex = 0
        RegOfflineExpCountLabel.Text = "Reg Offline Exp Count:"
        '
        'RGBusinessAddressLabel
        '
        RGBusinessAddressLabel.AutoSize = True
        RGBusinessAddressLabel.Location = New System.Drawing.Point(62, 306)
        RGBusinessAddressLabel.Name = "RGBusinessAddressLabel"
        RGBusinessAddressLabel.Size = New System.Drawing.Size(109, 13)
        RGBusinessAddressLabel.TabIndex = 16
        RGBusinessAddressLabel.Text = "RGBusiness Address:"
        '
        'RegOnlineExpDateLabel
        '
        RegOnlineExpDateLabel.AutoSize = True
        RegOnlineExpDateLabel.Location = New System.Drawing.Point(272, 447)
        RegOnlineExpDateLabel.Name = "RegOnlineExpDateLabel"
        RegOnlineExpDateLabel.Size = New System.Drawing.Size(110, 13)
        RegOnlineExpDateLabel.TabIndex = 0
        RegOnlineExpDateLabel.Text = "Reg Online Exp Date:"
        '
        'RGBusinessNameLabel
        '
        RGBusinessNameLabel.AutoSize = True
        RGBusinessNameLabel.Location = New System.Drawing.Point(62, 280)
        RGBusinessNameLabel.Name = "RGBusinessNameLabel"
        RGBusinessNameLabel.Size = New System.Drawing.Size(99, 13)
        RGBusinessNameLabel.TabIndex = 14
        RGBusinessNameLabel.Text = "RGBusiness Name:"
        '
        'RegWebSiteLabel
        '
        RegWebSiteLabel.AutoSize = True
        RegWebSiteLabel.Location = New System.Drawing.Point(274, 410)
        RegWebSiteLabel.Name = "RegWebSiteLabel"
        RegWebSiteLabel.Size = New System.Drawing.Size(77, 13)
        RegWebSiteLabel.TabIndex = 0
        RegWebSiteLabel.Text = "Reg Web Site:"
        '
        'RGSoftTypeLabel
        '
        RGSoftTypeLabel.AutoSize = True
        RGSoftTypeLabel.Location = New System.Drawing.Point(62, 254)
        RGSoftTypeLabel.Name = "RGSoftTypeLabel"
        RGSoftTypeLabel.Size = New System.Drawing.Size(72, 13)
        RGSoftTypeLabel.TabIndex = 12
        RGSoftTypeLabel.Text = "RGSoft Type:"
        '
        'RegMobileLabel
        '
        RegMobileLabel.AutoSize = True
        RegMobileLabel.Location = New System.Drawing.Point(287, 384)
        RegMobileLabel.Name = "RegMobileLabel"
        RegMobileLabel.Size = New System.Drawing.Size(64, 13)
        RegMobileLabel.TabIndex = 0
        RegMobileLabel.Text = "Reg Mobile:"
        '
        'RGSoftNameLabel
        '
        RGSoftNameLabel.AutoSize = True
        RGSoftNameLabel.Location = New System.Drawing.Point(50, 98)
        RGSoftNameLabel.Name = "RGSoftNameLabel"
        RGSoftNameLabel.Size = New System.Drawing.Size(76, 13)
        RGSoftNameLabel.TabIndex = 10
        RGSoftNameLabel.Text = "RGSoft Name:"
        '
        'RegPhoneLabel
        '
        RegPhoneLabel.AutoSize = True
        RegPhoneLabel.Location = New System.Drawing.Point(287, 358)
        RegPhoneLabel.Name = "RegPhoneLabel"
        RegPhoneLabel.Size = New System.Drawing.Size(64, 13)
        RegPhoneLabel.TabIndex = 0
        RegPhoneLabel.Text = "Reg Phone:"
        '
        'RGEmailLabel
        '
        RGEmailLabel.AutoSize = True
        RGEmailLabel.Location = New System.Drawing.Point(50, 72)
        RGEmailLabel.Name = "RGEmailLabel"
        RGEmailLabel.Size = New System.Drawing.Size(51, 13)
        RGEmailLabel.TabIndex = 8
        RGEmailLabel.Text = "RGEmail:"
        '
        'RGRegDateLabel
        '
        RGRegDateLabel.AutoSize = True
        RGRegDateLabel.Location = New System.Drawing.Point(62, 228)
        RGRegDateLabel.Name = "RGRegDateLabel"
        RGRegDateLabel.Size = New System.Drawing.Size(72, 13)
        RGRegDateLabel.TabIndex = 6
        RGRegDateLabel.Text = "RGReg Date:"
        '
        'RGCdKeyLabel
        '
        RGCdKeyLabel.AutoSize = True
        RGCdKeyLabel.Location = New System.Drawing.Point(62, 202)
        RGCdKeyLabel.Name = "RGCdKeyLabel"
        RGCdKeyLabel.Size = New System.Drawing.Size(60, 13)
        RGCdKeyLabel.TabIndex = 4
        RGCdKeyLabel.Text = "RGCd Key:"
        '
        'RegCountryLabel
        '
        RegCountryLabel.AutoSize = True
        RegCountryLabel.Location = New System.Drawing.Point(282, 332)
        RegCountryLabel.Name = "RegCountryLabel"
        RegCountryLabel.Size = New System.Drawing.Size(69, 13)
        RegCountryLabel.TabIndex = 0
        RegCountryLabel.Text = "Reg Country:"
        '
        'RGPhoneLabel
        '
        RGPhoneLabel.AutoSize = True
        RGPhoneLabel.Location = New System.Drawing.Point(62, 358)
        RGPhoneLabel.Name = "RGPhoneLabel"
        RGPhoneLabel.Size = New System.Drawing.Size(57, 13)
        RGPhoneLabel.TabIndex = 20
        RGPhoneLabel.Text = "RGPhone:"
        '
        'RGSysidLabel
        '
        RGSysidLabel.AutoSize = True
        RGSysidLabel.Location = New System.Drawing.Point(48, 45)
        RGSysidLabel.Name = "RGSysidLabel"
        RGSysidLabel.Size = New System.Drawing.Size(51, 13)
        RGSysidLabel.TabIndex = 2
        RGSysidLabel.Text = "RGSysid:"
        '
        'RGMobLabel
        '
        RGMobLabel.AutoSize = True
        RGMobLabel.Location = New System.Drawing.Point(62, 384)
        RGMobLabel.Name = "RGMobLabel"
        RGMobLabel.Size = New System.Drawing.Size(47, 13)
        RGMobLabel.TabIndex = 22
        RGMobLabel.Text = "RGMob:"
        '
        'RegBusinessAddressLabel
        '
        RegBusinessAddressLabel.AutoSize = True
        RegBusinessAddressLabel.Location = New System.Drawing.Point(235, 306)
        RegBusinessAddressLabel.Name = "RegBusinessAddressLabel"
        RegBusinessAddressLabel.Size = New System.Drawing.Size(116, 13)
        RegBusinessAddressLabel.TabIndex = 0
        RegBusinessAddressLabel.Text = "Reg Business Address:"
        '
        'RGWebsiteLabel
        '
        RGWebsiteLabel.AutoSize = True
        RGWebsiteLabel.Location = New System.Drawing.Point(62, 410)
        RGWebsiteLabel.Name = "RGWebsiteLabel"
        RGWebsiteLabel.Size = New System.Drawing.Size(65, 13)
        RGWebsiteLabel.TabIndex = 24
        RGWebsiteLabel.Text = "RGWebsite:"
        '
        'IDLabel1
        '
        IDLabel1.AutoSize = True
        IDLabel1.Location = New System.Drawing.Point(62, 20)
        IDLabel1.Name = "IDLabel1"
        IDLabel1.Size = New System.Drawing.Size(21, 13)
        IDLabel1.TabIndex = 0
        IDLabel1.Text = "ID:"
        '
        'RGOnlinePXDtLabel
        '
        RGOnlinePXDtLabel.AutoSize = True
        RGOnlinePXDtLabel.Location = New System.Drawing.Point(62, 437)
        RGOnlinePXDtLabel.Name = "RGOnlinePXDtLabel"
        RGOnlinePXDtLabel.Size = New System.Drawing.Size(84, 13)
        RGOnlinePXDtLabel.TabIndex = 32
        RGOnlinePXDtLabel.Text = "RGOnline PXDt:"
        '
        'RegBusinessNameLabel
        '
        RegBusinessNameLabel.AutoSize = True
        RegBusinessNameLabel.Location = New System.Drawing.Point(245, 280)
        RegBusinessNameLabel.Name = "RegBusinessNameLabel"
        RegBusinessNameLabel.Size = New System.Drawing.Size(106, 13)
        RegBusinessNameLabel.TabIndex = 0
        RegBusinessNameLabel.Text = "Reg Business Name:"
        '
        'RGOfflinePXCdLabel
        '
        RGOfflinePXCdLabel.AutoSize = True
        RGOfflinePXCdLabel.Location = New System.Drawing.Point(62, 462)
        RGOfflinePXCdLabel.Name = "RGOfflinePXCdLabel"
        RGOfflinePXCdLabel.Size = New System.Drawing.Size(86, 13)
        RGOfflinePXCdLabel.TabIndex = 34
        RGOfflinePXCdLabel.Text = "RGOffline PXCd:"
        '
        'RegPKeyLabel
        '
        RegPKeyLabel.AutoSize = True
        RegPKeyLabel.Location = New System.Drawing.Point(293, 20)
        RegPKeyLabel.Name = "RegPKeyLabel"
        RegPKeyLabel.Size = New System.Drawing.Size(58, 13)
        RegPKeyLabel.TabIndex = 0
        RegPKeyLabel.Text = "Reg PKey:"
        '
        'RGPermissionsLabel
        '
        RGPermissionsLabel.AutoSize = True
        RGPermissionsLabel.Location = New System.Drawing.Point(62, 488)
        RGPermissionsLabel.Name = "RGPermissionsLabel"
        RGPermissionsLabel.Size = New System.Drawing.Size(81, 13)
        RGPermissionsLabel.TabIndex = 36
        RGPermissionsLabel.Text = "RGPermissions:"
        '
        'RegSoftTypeLabel
        '
        RegSoftTypeLabel.AutoSize = True
        RegSoftTypeLabel.Location = New System.Drawing.Point(272, 254)
        RegSoftTypeLabel.Name = "RegSoftTypeLabel"
        RegSoftTypeLabel.Size = New System.Drawing.Size(79, 13)
        RegSoftTypeLabel.TabIndex = 0
        RegSoftTypeLabel.Text = "Reg Soft Type:"
        '
        'RGPerMsgLabel
        '
        RGPerMsgLabel.AutoSize = True
        RGPerMsgLabel.Location = New System.Drawing.Point(62, 514)
        RGPerMsgLabel.Name = "RGPerMsgLabel"
        RGPerMsgLabel.Size = New System.Drawing.Size(65, 13)
        RGPerMsgLabel.TabIndex = 38
        RGPerMsgLabel.Text = "RGPer Msg:"
        '
        'RegCDKeyLabel
        '
        RegCDKeyLabel.AutoSize = True
        RegCDKeyLabel.Location = New System.Drawing.Point(285, 202)
        RegCDKeyLabel.Name = "RegCDKeyLabel"
        RegCDKeyLabel.Size = New System.Drawing.Size(66, 13)
        RegCDKeyLabel.TabIndex = 0
        RegCDKeyLabel.Text = "Reg CDKey:"
        '
        'RGPublMsgLabel
        '
        RGPublMsgLabel.AutoSize = True
        RGPublMsgLabel.Location = New System.Drawing.Point(62, 540)
        RGPublMsgLabel.Name = "RGPublMsgLabel"
        RGPublMsgLabel.Size = New System.Drawing.Size(70, 13)
        RGPublMsgLabel.TabIndex = 40
        RGPublMsgLabel.Text = "RGPubl Msg:"
        '
        'RegRegDateLabel
        '
        RegRegDateLabel.AutoSize = True
        RegRegDateLabel.Location = New System.Drawing.Point(272, 229)
        RegRegDateLabel.Name = "RegRegDateLabel"
        RegRegDateLabel.Size = New System.Drawing.Size(79, 13)
        RegRegDateLabel.TabIndex = 0
        RegRegDateLabel.Text = "Reg Reg Date:"
        '
        'RegSysIDLabel
        '
        RegSysIDLabel.AutoSize = True
        RegSysIDLabel.Location = New System.Drawing.Point(287, 46)
        RegSysIDLabel.Name = "RegSysIDLabel"
        RegSysIDLabel.Size = New System.Drawing.Size(64, 13)
        RegSysIDLabel.TabIndex = 0
        RegSysIDLabel.Text = "Reg Sys ID:"
        '
        'RegTotalLoginsLabel
        '
        RegTotalLoginsLabel.AutoSize = True
        RegTotalLoginsLabel.Location = New System.Drawing.Point(260, 176)
        RegTotalLoginsLabel.Name = "RegTotalLoginsLabel"
        RegTotalLoginsLabel.Size = New System.Drawing.Size(91, 13)
        RegTotalLoginsLabel.TabIndex = 0
        RegTotalLoginsLabel.Text = "Reg Total Logins:"
        '
        'RegEmailLabel
        '
        RegEmailLabel.AutoSize = True
        RegEmailLabel.Location = New System.Drawing.Point(293, 74)
        RegEmailLabel.Name = "RegEmailLabel"
        RegEmailLabel.Size = New System.Drawing.Size(58, 13)
        RegEmailLabel.TabIndex = 0
        RegEmailLabel.Text = "Reg Email:"
        '
        'RegTotalUseCountLabel
        '
        RegTotalUseCountLabel.AutoSize = True
        RegTotalUseCountLabel.Location = New System.Drawing.Point(241, 149)
        RegTotalUseCountLabel.Name = "RegTotalUseCountLabel"
        RegTotalUseCountLabel.Size = New System.Drawing.Size(110, 13)
        RegTotalUseCountLabel.TabIndex = 0
        RegTotalUseCountLabel.Text = "Reg Total Use Count:"
        '
        'RegSoftNameLabel
        '
        RegSoftNameLabel.AutoSize = True
        RegSoftNameLabel.Location = New System.Drawing.Point(268, 99)
        RegSoftNameLabel.Name = "RegSoftNameLabel"
        RegSoftNameLabel.Size = New System.Drawing.Size(83, 13)
        RegSoftNameLabel.TabIndex = 0
        RegSoftNameLabel.Text = "Reg Soft Name:"
        '
        'RegLastLoginDateLabel
        '
        RegLastLoginDateLabel.AutoSize = True
        RegLastLoginDateLabel.Location = New System.Drawing.Point(243, 124)
        RegLastLoginDateLabel.Name = "RegLastLoginDateLabel"
        RegLastLoginDateLabel.Size = New System.Drawing.Size(108, 13)
        RegLastLoginDateLabel.TabIndex = 0
        RegLastLoginDateLabel.Text = "Reg Last Login Date:"
        '
        'BlkStatusLabel
        '
        BlkStatusLabel.AutoSize = True
        BlkStatusLabel.Location = New System.Drawing.Point(50, 54)
        BlkStatusLabel.Name = "BlkStatusLabel"
        BlkStatusLabel.Size = New System.Drawing.Size(58, 13)
        BlkStatusLabel.TabIndex = 0
        BlkStatusLabel.Text = "Blk Status:"
        '
        'BlkSystemIDLabel
        '
        BlkSystemIDLabel.AutoSize = True
        BlkSystemIDLabel.Location = New System.Drawing.Point(31, 28)
        BlkSystemIDLabel.Name = "BlkSystemIDLabel"
        BlkSystemIDLabel.Size = New System.Drawing.Size(76, 13)
        BlkSystemIDLabel.TabIndex = 0
        BlkSystemIDLabel.Text = "Blk System ID:"
        '
        'LBRegEmailIDLabel
        '
        LBRegEmailIDLabel.AutoSize = True
        LBRegEmailIDLabel.Location = New System.Drawing.Point(31, 105)
        LBRegEmailIDLabel.Name = "LBRegEmailIDLabel"
        LBRegEmailIDLabel.Size = New System.Drawing.Size(85, 13)
        LBRegEmailIDLabel.TabIndex = 0
        LBRegEmailIDLabel.Text = "LBReg Email ID:"
        '
        'LBRegPCCodeLabel
        '
        LBRegPCCodeLabel.AutoSize = True
        LBRegPCCodeLabel.Location = New System.Drawing.Point(31, 78)
        LBRegPCCodeLabel.Name = "LBRegPCCodeLabel"
        LBRegPCCodeLabel.Size = New System.Drawing.Size(85, 13)
        LBRegPCCodeLabel.TabIndex = 2
        LBRegPCCodeLabel.Text = "LBReg PCCode:"
        '
        'LBCDKeyLabel
        '
        LBCDKeyLabel.AutoSize = True
        LBCDKeyLabel.Location = New System.Drawing.Point(60, 52)
        LBCDKeyLabel.Name = "LBCDKeyLabel"
        LBCDKeyLabel.Size = New System.Drawing.Size(56, 13)
        LBCDKeyLabel.TabIndex = 0
        LBCDKeyLabel.Text = "LBCDKey:"
        '
        'IDLabel2
        '
        IDLabel2.AutoSize = True
        IDLabel2.Location = New System.Drawing.Point(9, 39)
        IDLabel2.Name = "IDLabel2"
        IDLabel2.Size = New System.Drawing.Size(21, 13)
        IDLabel2.TabIndex = 0
        IDLabel2.Text = "ID:"
        '
        'SvPasswordLabel
        '
        SvPasswordLabel.AutoSize = True
        SvPasswordLabel.Location = New System.Drawing.Point(9, 65)
        SvPasswordLabel.Name = "SvPasswordLabel"
        SvPasswordLabel.Size = New System.Drawing.Size(72, 13)
        SvPasswordLabel.TabIndex = 2
        SvPasswordLabel.Text = "Sv Password:"
        '
        'PsvSvTickLabel
        '
        PsvSvTickLabel.AutoSize = True
        PsvSvTickLabel.Location = New System.Drawing.Point(9, 91)
        PsvSvTickLabel.Name = "PsvSvTickLabel"
        PsvSvTickLabel.Size = New System.Drawing.Size(68, 13)
        PsvSvTickLabel.TabIndex = 4
        PsvSvTickLabel.Text = "Psv Sv Tick:"
        '
        'RGCusT1Label
        '
        RGCusT1Label.AutoSize = True
        RGCusT1Label.Location = New System.Drawing.Point(21, 29)
        RGCusT1Label.Name = "RGCusT1Label"
        RGCusT1Label.Size = New System.Drawing.Size(60, 13)
        RGCusT1Label.TabIndex = 0
        RGCusT1Label.Text = "RGCus T1:"
        '
        'RPDBVersionLabel
        '
        RPDBVersionLabel.AutoSize = True
        RPDBVersionLabel.BackColor = System.Drawing.Color.Transparent
        RPDBVersionLabel.Location = New System.Drawing.Point(8, 244)
        RPDBVersionLabel.Name = "RPDBVersionLabel"
        RPDBVersionLabel.Size = New System.Drawing.Size(66, 13)
        RPDBVersionLabel.TabIndex = 0
        RPDBVersionLabel.Text = "DB Version :"
        '
        'RGOnlinePXDtLabel1
        '
        RGOnlinePXDtLabel1.AutoSize = True
        RGOnlinePXDtLabel1.Location = New System.Drawing.Point(19, 27)
        RGOnlinePXDtLabel1.Name = "RGOnlinePXDtLabel1"
        RGOnlinePXDtLabel1.Size = New System.Drawing.Size(84, 13)
        RGOnlinePXDtLabel1.TabIndex = 0
        RGOnlinePXDtLabel1.Text = "RGOnline PXDt:"
        '
        'UserSingleBindingNavigator
        '
        Me.UserSingleBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.UserSingleBindingNavigator.BindingSource = Me.UserSingleBindingSource
        Me.UserSingleBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.UserSingleBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.UserSingleBindingNavigator.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.UserSingleBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.UserSingleBindingNavigatorSaveItem})
        Me.UserSingleBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.UserSingleBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.UserSingleBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.UserSingleBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.UserSingleBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.UserSingleBindingNavigator.Name = "UserSingleBindingNavigator"
        Me.UserSingleBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.UserSingleBindingNavigator.Size = New System.Drawing.Size(928, 25)
        Me.UserSingleBindingNavigator.TabIndex = 0
        Me.UserSingleBindingNavigator.Text = "BindingNavigator1"
        Me.UserSingleBindingNavigator.Visible = False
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
        'UserSingleBindingSource
        '
        Me.UserSingleBindingSource.DataMember = "UserSingle"
        Me.UserSingleBindingSource.DataSource = Me.RPDataDataSet
        '
        'RPDataDataSet
        '
        Me.RPDataDataSet.DataSetName = "RPDataDataSet"
        Me.RPDataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'UserSingleBindingNavigatorSaveItem
        '
        Me.UserSingleBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.UserSingleBindingNavigatorSaveItem.Image = CType(resources.GetObject("UserSingleBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.UserSingleBindingNavigatorSaveItem.Name = "UserSingleBindingNavigatorSaveItem"
        Me.UserSingleBindingNavigatorSaveItem.Size = New System.Drawing.Size(36, 22)
        Me.UserSingleBindingNavigatorSaveItem.Text = "Save Data"
        '
        'IDTextBox
        '
        Me.IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UserSingleBindingSource, "ID", True))
        Me.IDTextBox.Location = New System.Drawing.Point(159, 31)
        Me.IDTextBox.Name = "IDTextBox"
        Me.IDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.IDTextBox.TabIndex = 2
        '
        'SingUserNameTextBox
        '
        Me.SingUserNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UserSingleBindingSource, "SingUserName", True))
        Me.SingUserNameTextBox.Location = New System.Drawing.Point(159, 57)
        Me.SingUserNameTextBox.Name = "SingUserNameTextBox"
        Me.SingUserNameTextBox.Size = New System.Drawing.Size(100, 20)
        Me.SingUserNameTextBox.TabIndex = 4
        '
        'SingUserPassTextBox
        '
        Me.SingUserPassTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UserSingleBindingSource, "SingUserPass", True))
        Me.SingUserPassTextBox.Location = New System.Drawing.Point(159, 83)
        Me.SingUserPassTextBox.Name = "SingUserPassTextBox"
        Me.SingUserPassTextBox.Size = New System.Drawing.Size(100, 20)
        Me.SingUserPassTextBox.TabIndex = 6
        '
        'SingUserRolTextBox
        '
        Me.SingUserRolTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UserSingleBindingSource, "SingUserRol", True))
        Me.SingUserRolTextBox.Location = New System.Drawing.Point(159, 109)
        Me.SingUserRolTextBox.Name = "SingUserRolTextBox"
        Me.SingUserRolTextBox.Size = New System.Drawing.Size(100, 20)
        Me.SingUserRolTextBox.TabIndex = 8
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(IDLabel)
        Me.GroupBox1.Controls.Add(Me.IDTextBox)
        Me.GroupBox1.Controls.Add(SingUserNameLabel)
        Me.GroupBox1.Controls.Add(Me.SingUserNameTextBox)
        Me.GroupBox1.Controls.Add(SingUserPassLabel)
        Me.GroupBox1.Controls.Add(Me.SingUserPassTextBox)
        Me.GroupBox1.Controls.Add(SingUserRolLabel)
        Me.GroupBox1.Controls.Add(Me.SingUserRolTextBox)
        Me.GroupBox1.Location = New System.Drawing.Point(1108, 21)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(90, 15)
        Me.GroupBox1.TabIndex = 11
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "User Login"
        '
        'TittleHead
        '
        Me.TittleHead.AutoSize = True
        Me.TittleHead.Font = New System.Drawing.Font("Arial", 15.75!)
        Me.TittleHead.ForeColor = System.Drawing.Color.White
        Me.TittleHead.Location = New System.Drawing.Point(11, 12)
        Me.TittleHead.Name = "TittleHead"
        Me.TittleHead.Size = New System.Drawing.Size(61, 24)
        Me.TittleHead.TabIndex = 46
        Me.TittleHead.Text = "Login"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Teal
        Me.Panel2.Controls.Add(Me.Label17)
        Me.Panel2.Controls.Add(Me.TittleHead)
        Me.Panel2.Controls.Add(Me.Button4)
        Me.Panel2.Location = New System.Drawing.Point(-2, -1)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(793, 45)
        Me.Panel2.TabIndex = 172
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(559, 27)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(106, 13)
        Me.Label17.TabIndex = 456
        Me.Label17.Text = " V60"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Teal
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(673, 1)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(94, 44)
        Me.Button4.TabIndex = 41
        Me.Button4.Text = "X"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape2.BorderColor = System.Drawing.Color.Teal
        Me.RectangleShape2.BorderWidth = 6
        Me.RectangleShape2.Location = New System.Drawing.Point(1218, -12)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(35, 44)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(764, 408)
        Me.ShapeContainer1.TabIndex = 173
        Me.ShapeContainer1.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(147, 113)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(476, 194)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 174
        Me.PictureBox1.TabStop = False
        '
        'LoginBtn
        '
        Me.LoginBtn.BackColor = System.Drawing.Color.Teal
        Me.LoginBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.LoginBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.LoginBtn.FlatAppearance.BorderSize = 0
        Me.LoginBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.LoginBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.LoginBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LoginBtn.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoginBtn.ForeColor = System.Drawing.Color.White
        Me.LoginBtn.Location = New System.Drawing.Point(614, 350)
        Me.LoginBtn.Name = "LoginBtn"
        Me.LoginBtn.Size = New System.Drawing.Size(137, 33)
        Me.LoginBtn.TabIndex = 201
        Me.LoginBtn.Text = "Login"
        Me.LoginBtn.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(528, 359)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(71, 13)
        Me.Label1.TabIndex = 202
        Me.Label1.Text = "<<  Password"
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox1.Location = New System.Drawing.Point(12, 351)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBox1.Size = New System.Drawing.Size(596, 30)
        Me.TextBox1.TabIndex = 9
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Teal
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(636, 79)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(118, 25)
        Me.Button3.TabIndex = 435
        Me.Button3.Text = "Contact Us"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Teal
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(636, 50)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(118, 25)
        Me.Button2.TabIndex = 434
        Me.Button2.Text = "Remote Support"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'RegBtn
        '
        Me.RegBtn.BackColor = System.Drawing.Color.Teal
        Me.RegBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.RegBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RegBtn.FlatAppearance.BorderSize = 0
        Me.RegBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.RegBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.RegBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RegBtn.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RegBtn.ForeColor = System.Drawing.Color.White
        Me.RegBtn.Location = New System.Drawing.Point(12, 50)
        Me.RegBtn.Name = "RegBtn"
        Me.RegBtn.Size = New System.Drawing.Size(112, 28)
        Me.RegBtn.TabIndex = 438
        Me.RegBtn.Text = "Register"
        Me.RegBtn.UseVisualStyleBackColor = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(8, 203)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(64, 13)
        Me.Label9.TabIndex = 450
        Me.Label9.Text = "Validity       :"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Location = New System.Drawing.Point(8, 224)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(65, 13)
        Me.Label8.TabIndex = 449
        Me.Label8.Text = "Package    :"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(8, 183)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(64, 13)
        Me.Label6.TabIndex = 448
        Me.Label6.Text = "Status        :"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(8, 161)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 13)
        Me.Label3.TabIndex = 447
        Me.Label3.Text = "Key            :"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Location = New System.Drawing.Point(641, 164)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(114, 99)
        Me.Panel1.TabIndex = 451
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Transparent
        Me.Button1.BackgroundImage = CType(resources.GetObject("Button1.BackgroundImage"), System.Drawing.Image)
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Location = New System.Drawing.Point(21, 9)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(73, 66)
        Me.Button1.TabIndex = 370
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(25, 74)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(65, 20)
        Me.Label18.TabIndex = 369
        Me.Label18.Text = "Training"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.pcname)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.SystemCode)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.lblCpuIds)
        Me.GroupBox2.Controls.Add(Me.lblSystemSerialNumbers)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Location = New System.Drawing.Point(1108, 42)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(130, 16)
        Me.GroupBox2.TabIndex = 452
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "License id"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(61, 20)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(45, 13)
        Me.Label10.TabIndex = 361
        Me.Label10.Text = "Label10"
        '
        'pcname
        '
        Me.pcname.AutoSize = True
        Me.pcname.Location = New System.Drawing.Point(151, 20)
        Me.pcname.Name = "pcname"
        Me.pcname.Size = New System.Drawing.Size(45, 13)
        Me.pcname.TabIndex = 360
        Me.pcname.Text = "pcname"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(19, 122)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(75, 13)
        Me.Label7.TabIndex = 359
        Me.Label7.Text = "System Code :"
        '
        'SystemCode
        '
        Me.SystemCode.AutoSize = True
        Me.SystemCode.BackColor = System.Drawing.Color.Transparent
        Me.SystemCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SystemCode.Location = New System.Drawing.Point(96, 120)
        Me.SystemCode.Name = "SystemCode"
        Me.SystemCode.Size = New System.Drawing.Size(41, 16)
        Me.SystemCode.TabIndex = 358
        Me.SystemCode.Text = "Code"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(19, 45)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(118, 13)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "System Serial Numbers:"
        '
        'lblCpuIds
        '
        Me.lblCpuIds.AutoSize = True
        Me.lblCpuIds.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCpuIds.Location = New System.Drawing.Point(72, 77)
        Me.lblCpuIds.Name = "lblCpuIds"
        Me.lblCpuIds.Size = New System.Drawing.Size(49, 16)
        Me.lblCpuIds.TabIndex = 7
        Me.lblCpuIds.Text = "Label2"
        '
        'lblSystemSerialNumbers
        '
        Me.lblSystemSerialNumbers.AutoSize = True
        Me.lblSystemSerialNumbers.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSystemSerialNumbers.Location = New System.Drawing.Point(143, 45)
        Me.lblSystemSerialNumbers.Name = "lblSystemSerialNumbers"
        Me.lblSystemSerialNumbers.Size = New System.Drawing.Size(49, 16)
        Me.lblSystemSerialNumbers.TabIndex = 5
        Me.lblSystemSerialNumbers.Text = "Label2"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(17, 79)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(51, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "CPU IDs:"
        '
        'QuarotixDataSet
        '
        Me.QuarotixDataSet.DataSetName = "quarotixDataSet"
        Me.QuarotixDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RegData2018BindingSource
        '
        Me.RegData2018BindingSource.DataMember = "RegData2018"
        Me.RegData2018BindingSource.DataSource = Me.QuarotixDataSet
        '
        'RegData2018TableAdapter
        '
        Me.RegData2018TableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.BlockSysIDTableAdapter = Nothing
        Me.TableAdapterManager1.LicenBank2018TableAdapter = Nothing
        Me.TableAdapterManager1.LisenseStockTableAdapter = Nothing
        Me.TableAdapterManager1.PublicMsgDataTableAdapter = Nothing
        Me.TableAdapterManager1.QuaroTixTableAdapter = Nothing
        Me.TableAdapterManager1.RegData2018TableAdapter = Me.RegData2018TableAdapter
        Me.TableAdapterManager1.TemplatesTableAdapter = Nothing
        Me.TableAdapterManager1.UpdateOrder = RetailPlus.quarotixDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.RGEmailTextBox)
        Me.GroupBox5.Controls.Add(Me.RGTotalLoginsTextBox)
        Me.GroupBox5.Controls.Add(Me.OnlineSysIDEml)
        Me.GroupBox5.Controls.Add(RGTotalLoginsLabel)
        Me.GroupBox5.Controls.Add(Me.OfflineSisideml)
        Me.GroupBox5.Controls.Add(Me.RGTotalUseCountsTextBox)
        Me.GroupBox5.Controls.Add(RegPublicMstLabel)
        Me.GroupBox5.Controls.Add(Me.RGRegDateDateTimePicker)
        Me.GroupBox5.Controls.Add(Me.RegPublicMstTextBox)
        Me.GroupBox5.Controls.Add(RGTotalUseCountsLabel)
        Me.GroupBox5.Controls.Add(RegPersonnelMsgLabel)
        Me.GroupBox5.Controls.Add(Me.RGLastLoginDateDateTimePicker)
        Me.GroupBox5.Controls.Add(Me.RegPersonnelMsgTextBox)
        Me.GroupBox5.Controls.Add(RGLastLoginDateLabel)
        Me.GroupBox5.Controls.Add(RegPermissionLabel)
        Me.GroupBox5.Controls.Add(Me.RGCountryTextBox)
        Me.GroupBox5.Controls.Add(Me.RegPermissionTextBox)
        Me.GroupBox5.Controls.Add(RGCountryLabel)
        Me.GroupBox5.Controls.Add(RegOfflineExpCountLabel)
        Me.GroupBox5.Controls.Add(Me.RGBusinessAddressTextBox)
        Me.GroupBox5.Controls.Add(Me.RegOfflineExpCountTextBox)
        Me.GroupBox5.Controls.Add(RGBusinessAddressLabel)
        Me.GroupBox5.Controls.Add(RegOnlineExpDateLabel)
        Me.GroupBox5.Controls.Add(Me.RGBusinessNameTextBox)
        Me.GroupBox5.Controls.Add(Me.RegOnlineExpDateDateTimePicker)
        Me.GroupBox5.Controls.Add(RGBusinessNameLabel)
        Me.GroupBox5.Controls.Add(RegWebSiteLabel)
        Me.GroupBox5.Controls.Add(Me.RGSoftTypeTextBox)
        Me.GroupBox5.Controls.Add(Me.RegWebSiteTextBox)
        Me.GroupBox5.Controls.Add(RGSoftTypeLabel)
        Me.GroupBox5.Controls.Add(RegMobileLabel)
        Me.GroupBox5.Controls.Add(Me.RGSoftNameTextBox)
        Me.GroupBox5.Controls.Add(Me.RegMobileTextBox)
        Me.GroupBox5.Controls.Add(RGSoftNameLabel)
        Me.GroupBox5.Controls.Add(RegPhoneLabel)
        Me.GroupBox5.Controls.Add(RGEmailLabel)
        Me.GroupBox5.Controls.Add(Me.RegPhoneTextBox)
        Me.GroupBox5.Controls.Add(RGRegDateLabel)
        Me.GroupBox5.Controls.Add(Me.RGCdKeyTextBox)
        Me.GroupBox5.Controls.Add(RGCdKeyLabel)
        Me.GroupBox5.Controls.Add(RegCountryLabel)
        Me.GroupBox5.Controls.Add(Me.RGSysidTextBox)
        Me.GroupBox5.Controls.Add(Me.RegCountryTextBox)
        Me.GroupBox5.Controls.Add(RGPhoneLabel)
        Me.GroupBox5.Controls.Add(RGSysidLabel)
        Me.GroupBox5.Controls.Add(Me.RGPhoneTextBox)
        Me.GroupBox5.Controls.Add(RGMobLabel)
        Me.GroupBox5.Controls.Add(RegBusinessAddressLabel)
        Me.GroupBox5.Controls.Add(Me.RGMobTextBox)
        Me.GroupBox5.Controls.Add(Me.IDTextBox1)
        Me.GroupBox5.Controls.Add(RGWebsiteLabel)
        Me.GroupBox5.Controls.Add(Me.RegBusinessAddressTextBox)
        Me.GroupBox5.Controls.Add(Me.RGWebsiteTextBox)
        Me.GroupBox5.Controls.Add(IDLabel1)
        Me.GroupBox5.Controls.Add(RGOnlinePXDtLabel)
        Me.GroupBox5.Controls.Add(RegBusinessNameLabel)
        Me.GroupBox5.Controls.Add(Me.RGOnlinePXDtDateTimePicker)
        Me.GroupBox5.Controls.Add(Me.RegPKeyTextBox)
        Me.GroupBox5.Controls.Add(RGOfflinePXCdLabel)
        Me.GroupBox5.Controls.Add(Me.RegBusinessNameTextBox)
        Me.GroupBox5.Controls.Add(Me.RGOfflinePXCdTextBox)
        Me.GroupBox5.Controls.Add(RegPKeyLabel)
        Me.GroupBox5.Controls.Add(RGPermissionsLabel)
        Me.GroupBox5.Controls.Add(RegSoftTypeLabel)
        Me.GroupBox5.Controls.Add(Me.RGPermissionsTextBox)
        Me.GroupBox5.Controls.Add(Me.RegCDKeyTextBox)
        Me.GroupBox5.Controls.Add(RGPerMsgLabel)
        Me.GroupBox5.Controls.Add(Me.RegSoftTypeTextBox)
        Me.GroupBox5.Controls.Add(Me.RGPerMsgTextBox)
        Me.GroupBox5.Controls.Add(RegCDKeyLabel)
        Me.GroupBox5.Controls.Add(RGPublMsgLabel)
        Me.GroupBox5.Controls.Add(RegRegDateLabel)
        Me.GroupBox5.Controls.Add(Me.RGPublMsgTextBox)
        Me.GroupBox5.Controls.Add(Me.RegSysIDTextBox)
        Me.GroupBox5.Controls.Add(Me.RegRegDateDateTimePicker)
        Me.GroupBox5.Controls.Add(RegSysIDLabel)
        Me.GroupBox5.Controls.Add(RegTotalLoginsLabel)
        Me.GroupBox5.Controls.Add(Me.RegEmailTextBox)
        Me.GroupBox5.Controls.Add(Me.RegTotalLoginsTextBox)
        Me.GroupBox5.Controls.Add(RegEmailLabel)
        Me.GroupBox5.Controls.Add(RegTotalUseCountLabel)
        Me.GroupBox5.Controls.Add(Me.RegSoftNameTextBox)
        Me.GroupBox5.Controls.Add(Me.RegTotalUseCountTextBox)
        Me.GroupBox5.Controls.Add(RegSoftNameLabel)
        Me.GroupBox5.Controls.Add(RegLastLoginDateLabel)
        Me.GroupBox5.Controls.Add(Me.RegLastLoginDateDateTimePicker)
        Me.GroupBox5.Location = New System.Drawing.Point(1127, 77)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(111, 22)
        Me.GroupBox5.TabIndex = 453
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Registration"
        '
        'RGEmailTextBox
        '
        Me.RGEmailTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.RGEmailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ErgDatasBindingSource, "RGEmail", True))
        Me.RGEmailTextBox.Location = New System.Drawing.Point(177, 69)
        Me.RGEmailTextBox.Name = "RGEmailTextBox"
        Me.RGEmailTextBox.Size = New System.Drawing.Size(95, 20)
        Me.RGEmailTextBox.TabIndex = 9
        '
        'ErgDatasBindingSource
        '
        Me.ErgDatasBindingSource.DataMember = "ErgDatas"
        Me.ErgDatasBindingSource.DataSource = Me.RPDataDataSet
        '
        'RGTotalLoginsTextBox
        '
        Me.RGTotalLoginsTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.RGTotalLoginsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ErgDatasBindingSource, "RGTotalLogins", True))
        Me.RGTotalLoginsTextBox.Location = New System.Drawing.Point(177, 175)
        Me.RGTotalLoginsTextBox.Name = "RGTotalLoginsTextBox"
        Me.RGTotalLoginsTextBox.Size = New System.Drawing.Size(95, 20)
        Me.RGTotalLoginsTextBox.TabIndex = 31
        '
        'OnlineSysIDEml
        '
        Me.OnlineSysIDEml.Location = New System.Drawing.Point(275, 569)
        Me.OnlineSysIDEml.Name = "OnlineSysIDEml"
        Me.OnlineSysIDEml.Size = New System.Drawing.Size(208, 20)
        Me.OnlineSysIDEml.TabIndex = 439
        '
        'OfflineSisideml
        '
        Me.OfflineSisideml.Location = New System.Drawing.Point(63, 569)
        Me.OfflineSisideml.Name = "OfflineSisideml"
        Me.OfflineSisideml.Size = New System.Drawing.Size(208, 20)
        Me.OfflineSisideml.TabIndex = 438
        '
        'RGTotalUseCountsTextBox
        '
        Me.RGTotalUseCountsTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.RGTotalUseCountsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ErgDatasBindingSource, "RGTotalUseCounts", True))
        Me.RGTotalUseCountsTextBox.Location = New System.Drawing.Point(177, 146)
        Me.RGTotalUseCountsTextBox.Name = "RGTotalUseCountsTextBox"
        Me.RGTotalUseCountsTextBox.Size = New System.Drawing.Size(95, 20)
        Me.RGTotalUseCountsTextBox.TabIndex = 29
        '
        'RGRegDateDateTimePicker
        '
        Me.RGRegDateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ErgDatasBindingSource, "RGRegDate", True))
        Me.RGRegDateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.RGRegDateDateTimePicker.Location = New System.Drawing.Point(177, 225)
        Me.RGRegDateDateTimePicker.Name = "RGRegDateDateTimePicker"
        Me.RGRegDateDateTimePicker.Size = New System.Drawing.Size(95, 20)
        Me.RGRegDateDateTimePicker.TabIndex = 1
        '
        'RegPublicMstTextBox
        '
        Me.RegPublicMstTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RegData2018BindingSource, "RegPublicMst", True))
        Me.RegPublicMstTextBox.Location = New System.Drawing.Point(357, 537)
        Me.RegPublicMstTextBox.Name = "RegPublicMstTextBox"
        Me.RegPublicMstTextBox.Size = New System.Drawing.Size(100, 20)
        Me.RegPublicMstTextBox.TabIndex = 1
        '
        'RGLastLoginDateDateTimePicker
        '
        Me.RGLastLoginDateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ErgDatasBindingSource, "RGLastLoginDate", True))
        Me.RGLastLoginDateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.RGLastLoginDateDateTimePicker.Location = New System.Drawing.Point(177, 120)
        Me.RGLastLoginDateDateTimePicker.Name = "RGLastLoginDateDateTimePicker"
        Me.RGLastLoginDateDateTimePicker.Size = New System.Drawing.Size(95, 20)
        Me.RGLastLoginDateDateTimePicker.TabIndex = 27
        '
        'RegPersonnelMsgTextBox
        '
        Me.RegPersonnelMsgTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RegData2018BindingSource, "RegPersonnelMsg", True))
        Me.RegPersonnelMsgTextBox.Location = New System.Drawing.Point(357, 510)
        Me.RegPersonnelMsgTextBox.Name = "RegPersonnelMsgTextBox"
        Me.RegPersonnelMsgTextBox.Size = New System.Drawing.Size(100, 20)
        Me.RegPersonnelMsgTextBox.TabIndex = 1
        '
        'RGCountryTextBox
        '
        Me.RGCountryTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.RGCountryTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ErgDatasBindingSource, "RGCountry", True))
        Me.RGCountryTextBox.Location = New System.Drawing.Point(177, 329)
        Me.RGCountryTextBox.Name = "RGCountryTextBox"
        Me.RGCountryTextBox.Size = New System.Drawing.Size(95, 20)
        Me.RGCountryTextBox.TabIndex = 19
        '
        'RegPermissionTextBox
        '
        Me.RegPermissionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RegData2018BindingSource, "RegPermission", True))
        Me.RegPermissionTextBox.Location = New System.Drawing.Point(357, 484)
        Me.RegPermissionTextBox.Name = "RegPermissionTextBox"
        Me.RegPermissionTextBox.Size = New System.Drawing.Size(100, 20)
        Me.RegPermissionTextBox.TabIndex = 1
        '
        'RGBusinessAddressTextBox
        '
        Me.RGBusinessAddressTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ErgDatasBindingSource, "RGBusinessAddress", True))
        Me.RGBusinessAddressTextBox.Location = New System.Drawing.Point(177, 303)
        Me.RGBusinessAddressTextBox.Name = "RGBusinessAddressTextBox"
        Me.RGBusinessAddressTextBox.Size = New System.Drawing.Size(95, 20)
        Me.RGBusinessAddressTextBox.TabIndex = 17
        '
        'RegOfflineExpCountTextBox
        '
        Me.RegOfflineExpCountTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RegData2018BindingSource, "RegOfflineExpCount", True))
        Me.RegOfflineExpCountTextBox.Location = New System.Drawing.Point(357, 458)
        Me.RegOfflineExpCountTextBox.Name = "RegOfflineExpCountTextBox"
        Me.RegOfflineExpCountTextBox.Size = New System.Drawing.Size(100, 20)
        Me.RegOfflineExpCountTextBox.TabIndex = 1
        '
        'RGBusinessNameTextBox
        '
        Me.RGBusinessNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ErgDatasBindingSource, "RGBusinessName", True))
        Me.RGBusinessNameTextBox.Location = New System.Drawing.Point(177, 277)
        Me.RGBusinessNameTextBox.Name = "RGBusinessNameTextBox"
        Me.RGBusinessNameTextBox.Size = New System.Drawing.Size(95, 20)
        Me.RGBusinessNameTextBox.TabIndex = 15
        '
        'RegOnlineExpDateDateTimePicker
        '
        Me.RegOnlineExpDateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.RegData2018BindingSource, "RegOnlineExpDate", True))
        Me.RegOnlineExpDateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.RegOnlineExpDateDateTimePicker.Location = New System.Drawing.Point(357, 433)
        Me.RegOnlineExpDateDateTimePicker.Name = "RegOnlineExpDateDateTimePicker"
        Me.RegOnlineExpDateDateTimePicker.Size = New System.Drawing.Size(100, 20)
        Me.RegOnlineExpDateDateTimePicker.TabIndex = 1
        '
        'RGSoftTypeTextBox
        '
        Me.RGSoftTypeTextBox.BackColor = System.Drawing.Color.White
        Me.RGSoftTypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ErgDatasBindingSource, "RGSoftType", True))
        Me.RGSoftTypeTextBox.Location = New System.Drawing.Point(177, 251)
        Me.RGSoftTypeTextBox.Name = "RGSoftTypeTextBox"
        Me.RGSoftTypeTextBox.Size = New System.Drawing.Size(95, 20)
        Me.RGSoftTypeTextBox.TabIndex = 13
        '
        'RegWebSiteTextBox
        '
        Me.RegWebSiteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RegData2018BindingSource, "RegWebSite", True))
        Me.RegWebSiteTextBox.Location = New System.Drawing.Point(357, 407)
        Me.RegWebSiteTextBox.Name = "RegWebSiteTextBox"
        Me.RegWebSiteTextBox.Size = New System.Drawing.Size(100, 20)
        Me.RegWebSiteTextBox.TabIndex = 1
        '
        'RGSoftNameTextBox
        '
        Me.RGSoftNameTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.RGSoftNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ErgDatasBindingSource, "RGSoftName", True))
        Me.RGSoftNameTextBox.Location = New System.Drawing.Point(177, 95)
        Me.RGSoftNameTextBox.Name = "RGSoftNameTextBox"
        Me.RGSoftNameTextBox.Size = New System.Drawing.Size(95, 20)
        Me.RGSoftNameTextBox.TabIndex = 11
        '
        'RegMobileTextBox
        '
        Me.RegMobileTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RegData2018BindingSource, "RegMobile", True))
        Me.RegMobileTextBox.Location = New System.Drawing.Point(357, 381)
        Me.RegMobileTextBox.Name = "RegMobileTextBox"
        Me.RegMobileTextBox.Size = New System.Drawing.Size(100, 20)
        Me.RegMobileTextBox.TabIndex = 1
        '
        'RegPhoneTextBox
        '
        Me.RegPhoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RegData2018BindingSource, "RegPhone", True))
        Me.RegPhoneTextBox.Location = New System.Drawing.Point(357, 355)
        Me.RegPhoneTextBox.Name = "RegPhoneTextBox"
        Me.RegPhoneTextBox.Size = New System.Drawing.Size(100, 20)
        Me.RegPhoneTextBox.TabIndex = 1
        '
        'RGCdKeyTextBox
        '
        Me.RGCdKeyTextBox.BackColor = System.Drawing.Color.White
        Me.RGCdKeyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ErgDatasBindingSource, "RGCdKey", True))
        Me.RGCdKeyTextBox.Location = New System.Drawing.Point(177, 199)
        Me.RGCdKeyTextBox.Name = "RGCdKeyTextBox"
        Me.RGCdKeyTextBox.Size = New System.Drawing.Size(95, 20)
        Me.RGCdKeyTextBox.TabIndex = 5
        '
        'RGSysidTextBox
        '
        Me.RGSysidTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.RGSysidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ErgDatasBindingSource, "RGSysid", True))
        Me.RGSysidTextBox.Location = New System.Drawing.Point(177, 42)
        Me.RGSysidTextBox.Name = "RGSysidTextBox"
        Me.RGSysidTextBox.Size = New System.Drawing.Size(95, 20)
        Me.RGSysidTextBox.TabIndex = 3
        '
        'RegCountryTextBox
        '
        Me.RegCountryTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RegData2018BindingSource, "RegCountry", True))
        Me.RegCountryTextBox.Location = New System.Drawing.Point(357, 329)
        Me.RegCountryTextBox.Name = "RegCountryTextBox"
        Me.RegCountryTextBox.Size = New System.Drawing.Size(100, 20)
        Me.RegCountryTextBox.TabIndex = 1
        '
        'RGPhoneTextBox
        '
        Me.RGPhoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ErgDatasBindingSource, "RGPhone", True))
        Me.RGPhoneTextBox.Location = New System.Drawing.Point(177, 355)
        Me.RGPhoneTextBox.Name = "RGPhoneTextBox"
        Me.RGPhoneTextBox.Size = New System.Drawing.Size(95, 20)
        Me.RGPhoneTextBox.TabIndex = 21
        '
        'RGMobTextBox
        '
        Me.RGMobTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.RGMobTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ErgDatasBindingSource, "RGMob", True))
        Me.RGMobTextBox.Location = New System.Drawing.Point(177, 381)
        Me.RGMobTextBox.Name = "RGMobTextBox"
        Me.RGMobTextBox.Size = New System.Drawing.Size(95, 20)
        Me.RGMobTextBox.TabIndex = 23
        '
        'IDTextBox1
        '
        Me.IDTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ErgDatasBindingSource, "ID", True))
        Me.IDTextBox1.Location = New System.Drawing.Point(177, 17)
        Me.IDTextBox1.Name = "IDTextBox1"
        Me.IDTextBox1.Size = New System.Drawing.Size(95, 20)
        Me.IDTextBox1.TabIndex = 1
        '
        'RegBusinessAddressTextBox
        '
        Me.RegBusinessAddressTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RegData2018BindingSource, "RegBusinessAddress", True))
        Me.RegBusinessAddressTextBox.Location = New System.Drawing.Point(357, 303)
        Me.RegBusinessAddressTextBox.Name = "RegBusinessAddressTextBox"
        Me.RegBusinessAddressTextBox.Size = New System.Drawing.Size(100, 20)
        Me.RegBusinessAddressTextBox.TabIndex = 1
        '
        'RGWebsiteTextBox
        '
        Me.RGWebsiteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ErgDatasBindingSource, "RGWebsite", True))
        Me.RGWebsiteTextBox.Location = New System.Drawing.Point(177, 407)
        Me.RGWebsiteTextBox.Name = "RGWebsiteTextBox"
        Me.RGWebsiteTextBox.Size = New System.Drawing.Size(95, 20)
        Me.RGWebsiteTextBox.TabIndex = 25
        '
        'RGOnlinePXDtDateTimePicker
        '
        Me.RGOnlinePXDtDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ErgDatasBindingSource, "RGOnlinePXDt", True))
        Me.RGOnlinePXDtDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.RGOnlinePXDtDateTimePicker.Location = New System.Drawing.Point(177, 435)
        Me.RGOnlinePXDtDateTimePicker.Name = "RGOnlinePXDtDateTimePicker"
        Me.RGOnlinePXDtDateTimePicker.Size = New System.Drawing.Size(95, 20)
        Me.RGOnlinePXDtDateTimePicker.TabIndex = 33
        '
        'RegPKeyTextBox
        '
        Me.RegPKeyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RegData2018BindingSource, "RegPKey", True))
        Me.RegPKeyTextBox.Location = New System.Drawing.Point(357, 17)
        Me.RegPKeyTextBox.Name = "RegPKeyTextBox"
        Me.RegPKeyTextBox.Size = New System.Drawing.Size(100, 20)
        Me.RegPKeyTextBox.TabIndex = 1
        '
        'RegBusinessNameTextBox
        '
        Me.RegBusinessNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RegData2018BindingSource, "RegBusinessName", True))
        Me.RegBusinessNameTextBox.Location = New System.Drawing.Point(357, 277)
        Me.RegBusinessNameTextBox.Name = "RegBusinessNameTextBox"
        Me.RegBusinessNameTextBox.Size = New System.Drawing.Size(100, 20)
        Me.RegBusinessNameTextBox.TabIndex = 1
        '
        'RGOfflinePXCdTextBox
        '
        Me.RGOfflinePXCdTextBox.BackColor = System.Drawing.Color.White
        Me.RGOfflinePXCdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ErgDatasBindingSource, "RGOfflinePXCd", True))
        Me.RGOfflinePXCdTextBox.Location = New System.Drawing.Point(177, 459)
        Me.RGOfflinePXCdTextBox.Name = "RGOfflinePXCdTextBox"
        Me.RGOfflinePXCdTextBox.Size = New System.Drawing.Size(95, 20)
        Me.RGOfflinePXCdTextBox.TabIndex = 35
        '
        'RGPermissionsTextBox
        '
        Me.RGPermissionsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ErgDatasBindingSource, "RGPermissions", True))
        Me.RGPermissionsTextBox.Location = New System.Drawing.Point(177, 485)
        Me.RGPermissionsTextBox.Name = "RGPermissionsTextBox"
        Me.RGPermissionsTextBox.Size = New System.Drawing.Size(95, 20)
        Me.RGPermissionsTextBox.TabIndex = 37
        '
        'RegCDKeyTextBox
        '
        Me.RegCDKeyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RegData2018BindingSource, "RegCDKey", True))
        Me.RegCDKeyTextBox.Location = New System.Drawing.Point(357, 199)
        Me.RegCDKeyTextBox.Name = "RegCDKeyTextBox"
        Me.RegCDKeyTextBox.Size = New System.Drawing.Size(100, 20)
        Me.RegCDKeyTextBox.TabIndex = 1
        '
        'RegSoftTypeTextBox
        '
        Me.RegSoftTypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RegData2018BindingSource, "RegSoftType", True))
        Me.RegSoftTypeTextBox.Location = New System.Drawing.Point(357, 251)
        Me.RegSoftTypeTextBox.Name = "RegSoftTypeTextBox"
        Me.RegSoftTypeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.RegSoftTypeTextBox.TabIndex = 1
        '
        'RGPerMsgTextBox
        '
        Me.RGPerMsgTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ErgDatasBindingSource, "RGPerMsg", True))
        Me.RGPerMsgTextBox.Location = New System.Drawing.Point(177, 511)
        Me.RGPerMsgTextBox.Name = "RGPerMsgTextBox"
        Me.RGPerMsgTextBox.Size = New System.Drawing.Size(95, 20)
        Me.RGPerMsgTextBox.TabIndex = 39
        '
        'RGPublMsgTextBox
        '
        Me.RGPublMsgTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ErgDatasBindingSource, "RGPublMsg", True))
        Me.RGPublMsgTextBox.Location = New System.Drawing.Point(177, 537)
        Me.RGPublMsgTextBox.Name = "RGPublMsgTextBox"
        Me.RGPublMsgTextBox.Size = New System.Drawing.Size(95, 20)
        Me.RGPublMsgTextBox.TabIndex = 41
        '
        'RegSysIDTextBox
        '
        Me.RegSysIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RegData2018BindingSource, "RegSysID", True))
        Me.RegSysIDTextBox.Location = New System.Drawing.Point(357, 43)
        Me.RegSysIDTextBox.Name = "RegSysIDTextBox"
        Me.RegSysIDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.RegSysIDTextBox.TabIndex = 1
        '
        'RegRegDateDateTimePicker
        '
        Me.RegRegDateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.RegData2018BindingSource, "RegRegDate", True))
        Me.RegRegDateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.RegRegDateDateTimePicker.Location = New System.Drawing.Point(357, 225)
        Me.RegRegDateDateTimePicker.Name = "RegRegDateDateTimePicker"
        Me.RegRegDateDateTimePicker.Size = New System.Drawing.Size(100, 20)
        Me.RegRegDateDateTimePicker.TabIndex = 1
        '
        'RegEmailTextBox
        '
        Me.RegEmailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RegData2018BindingSource, "RegEmail", True))
        Me.RegEmailTextBox.Location = New System.Drawing.Point(357, 70)
        Me.RegEmailTextBox.Name = "RegEmailTextBox"
        Me.RegEmailTextBox.Size = New System.Drawing.Size(100, 20)
        Me.RegEmailTextBox.TabIndex = 1
        '
        'RegTotalLoginsTextBox
        '
        Me.RegTotalLoginsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RegData2018BindingSource, "RegTotalLogins", True))
        Me.RegTotalLoginsTextBox.Location = New System.Drawing.Point(357, 173)
        Me.RegTotalLoginsTextBox.Name = "RegTotalLoginsTextBox"
        Me.RegTotalLoginsTextBox.Size = New System.Drawing.Size(100, 20)
        Me.RegTotalLoginsTextBox.TabIndex = 1
        '
        'RegSoftNameTextBox
        '
        Me.RegSoftNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RegData2018BindingSource, "RegSoftName", True))
        Me.RegSoftNameTextBox.Location = New System.Drawing.Point(357, 96)
        Me.RegSoftNameTextBox.Name = "RegSoftNameTextBox"
        Me.RegSoftNameTextBox.Size = New System.Drawing.Size(100, 20)
        Me.RegSoftNameTextBox.TabIndex = 1
        '
        'RegTotalUseCountTextBox
        '
        Me.RegTotalUseCountTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RegData2018BindingSource, "RegTotalUseCount", True))
        Me.RegTotalUseCountTextBox.Location = New System.Drawing.Point(357, 146)
        Me.RegTotalUseCountTextBox.Name = "RegTotalUseCountTextBox"
        Me.RegTotalUseCountTextBox.Size = New System.Drawing.Size(100, 20)
        Me.RegTotalUseCountTextBox.TabIndex = 1
        '
        'RegLastLoginDateDateTimePicker
        '
        Me.RegLastLoginDateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.RegData2018BindingSource, "RegLastLoginDate", True))
        Me.RegLastLoginDateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.RegLastLoginDateDateTimePicker.Location = New System.Drawing.Point(357, 120)
        Me.RegLastLoginDateDateTimePicker.Name = "RegLastLoginDateDateTimePicker"
        Me.RegLastLoginDateDateTimePicker.Size = New System.Drawing.Size(100, 20)
        Me.RegLastLoginDateDateTimePicker.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(846, 77)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(44, 13)
        Me.Label2.TabIndex = 455
        Me.Label2.Text = "Server  "
        '
        'ServerStatus
        '
        Me.ServerStatus.AutoSize = True
        Me.ServerStatus.BackColor = System.Drawing.Color.Transparent
        Me.ServerStatus.Location = New System.Drawing.Point(896, 78)
        Me.ServerStatus.Name = "ServerStatus"
        Me.ServerStatus.Size = New System.Drawing.Size(37, 13)
        Me.ServerStatus.TabIndex = 454
        Me.ServerStatus.Text = "Offline"
        '
        'BlockSysIDBindingSource
        '
        Me.BlockSysIDBindingSource.DataMember = "BlockSysID"
        Me.BlockSysIDBindingSource.DataSource = Me.QuarotixDataSet
        '
        'BlockSysIDTableAdapter
        '
        Me.BlockSysIDTableAdapter.ClearBeforeFill = True
        '
        'LicenBank2018BindingSource
        '
        Me.LicenBank2018BindingSource.DataMember = "LicenBank2018"
        Me.LicenBank2018BindingSource.DataSource = Me.QuarotixDataSet
        '
        'LicenBank2018TableAdapter
        '
        Me.LicenBank2018TableAdapter.ClearBeforeFill = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(BlkStatusLabel)
        Me.GroupBox6.Controls.Add(Me.BlkStatusTextBox)
        Me.GroupBox6.Controls.Add(BlkSystemIDLabel)
        Me.GroupBox6.Controls.Add(Me.BlkSystemIDTextBox)
        Me.GroupBox6.Location = New System.Drawing.Point(1051, 113)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(164, 17)
        Me.GroupBox6.TabIndex = 456
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "BlacklistedBySystemCode"
        '
        'BlkStatusTextBox
        '
        Me.BlkStatusTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BlockSysIDBindingSource, "BlkStatus", True))
        Me.BlkStatusTextBox.Location = New System.Drawing.Point(114, 51)
        Me.BlkStatusTextBox.Name = "BlkStatusTextBox"
        Me.BlkStatusTextBox.Size = New System.Drawing.Size(211, 20)
        Me.BlkStatusTextBox.TabIndex = 1
        '
        'BlkSystemIDTextBox
        '
        Me.BlkSystemIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BlockSysIDBindingSource, "BlkSystemID", True))
        Me.BlkSystemIDTextBox.Location = New System.Drawing.Point(113, 25)
        Me.BlkSystemIDTextBox.Name = "BlkSystemIDTextBox"
        Me.BlkSystemIDTextBox.Size = New System.Drawing.Size(211, 20)
        Me.BlkSystemIDTextBox.TabIndex = 1
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(LBRegEmailIDLabel)
        Me.GroupBox4.Controls.Add(Me.LBRegEmailIDTextBox)
        Me.GroupBox4.Controls.Add(LBRegPCCodeLabel)
        Me.GroupBox4.Controls.Add(Me.LBRegPCCodeTextBox)
        Me.GroupBox4.Controls.Add(LBCDKeyLabel)
        Me.GroupBox4.Controls.Add(Me.LBCDKeyTextBox)
        Me.GroupBox4.Location = New System.Drawing.Point(1046, 166)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(156, 22)
        Me.GroupBox4.TabIndex = 459
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "cd key cheking online"
        '
        'LBRegEmailIDTextBox
        '
        Me.LBRegEmailIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LicenBank2018BindingSource, "LBRegEmailID", True))
        Me.LBRegEmailIDTextBox.Location = New System.Drawing.Point(122, 102)
        Me.LBRegEmailIDTextBox.Name = "LBRegEmailIDTextBox"
        Me.LBRegEmailIDTextBox.Size = New System.Drawing.Size(258, 20)
        Me.LBRegEmailIDTextBox.TabIndex = 1
        '
        'LBRegPCCodeTextBox
        '
        Me.LBRegPCCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LicenBank2018BindingSource, "LBRegPCCode", True))
        Me.LBRegPCCodeTextBox.Location = New System.Drawing.Point(122, 75)
        Me.LBRegPCCodeTextBox.Name = "LBRegPCCodeTextBox"
        Me.LBRegPCCodeTextBox.Size = New System.Drawing.Size(258, 20)
        Me.LBRegPCCodeTextBox.TabIndex = 3
        '
        'LBCDKeyTextBox
        '
        Me.LBCDKeyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LicenBank2018BindingSource, "LBCDKey", True))
        Me.LBCDKeyTextBox.Location = New System.Drawing.Point(122, 49)
        Me.LBCDKeyTextBox.Name = "LBCDKeyTextBox"
        Me.LBCDKeyTextBox.Size = New System.Drawing.Size(100, 20)
        Me.LBCDKeyTextBox.TabIndex = 1
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.MainSingleDataGridView)
        Me.GroupBox3.Controls.Add(Me.LicenBank2018DataGridView)
        Me.GroupBox3.Location = New System.Drawing.Point(1125, 271)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(73, 17)
        Me.GroupBox3.TabIndex = 461
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "GroupBox3"
        '
        'MainSingleDataGridView
        '
        Me.MainSingleDataGridView.AutoGenerateColumns = False
        Me.MainSingleDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MainSingleDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn56, Me.DataGridViewTextBoxColumn57, Me.DataGridViewTextBoxColumn58, Me.DataGridViewTextBoxColumn59, Me.DataGridViewTextBoxColumn60, Me.DataGridViewTextBoxColumn61, Me.DataGridViewTextBoxColumn62, Me.DataGridViewTextBoxColumn63, Me.DataGridViewTextBoxColumn64, Me.DataGridViewTextBoxColumn65, Me.DataGridViewTextBoxColumn66, Me.DataGridViewTextBoxColumn67, Me.DataGridViewTextBoxColumn68, Me.DataGridViewTextBoxColumn69, Me.DataGridViewTextBoxColumn70, Me.DataGridViewTextBoxColumn71, Me.DataGridViewTextBoxColumn72, Me.DataGridViewTextBoxColumn73, Me.DataGridViewTextBoxColumn74, Me.DataGridViewTextBoxColumn75, Me.DataGridViewTextBoxColumn76, Me.DataGridViewTextBoxColumn77, Me.DataGridViewTextBoxColumn78, Me.DataGridViewTextBoxColumn79, Me.DataGridViewTextBoxColumn80, Me.DataGridViewTextBoxColumn103, Me.DataGridViewTextBoxColumn104, Me.DataGridViewTextBoxColumn105, Me.DataGridViewTextBoxColumn106, Me.DataGridViewTextBoxColumn107, Me.DataGridViewTextBoxColumn108, Me.DataGridViewTextBoxColumn111, Me.DataGridViewTextBoxColumn114})
        Me.MainSingleDataGridView.DataSource = Me.MainSingleBindingSource
        Me.MainSingleDataGridView.Location = New System.Drawing.Point(46, 127)
        Me.MainSingleDataGridView.Name = "MainSingleDataGridView"
        Me.MainSingleDataGridView.Size = New System.Drawing.Size(199, 102)
        Me.MainSingleDataGridView.TabIndex = 2
        '
        'DataGridViewTextBoxColumn56
        '
        Me.DataGridViewTextBoxColumn56.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn56.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56"
        '
        'DataGridViewTextBoxColumn57
        '
        Me.DataGridViewTextBoxColumn57.DataPropertyName = "MSDate"
        Me.DataGridViewTextBoxColumn57.HeaderText = "MSDate"
        Me.DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57"
        '
        'DataGridViewTextBoxColumn58
        '
        Me.DataGridViewTextBoxColumn58.DataPropertyName = "MSParty"
        Me.DataGridViewTextBoxColumn58.HeaderText = "MSParty"
        Me.DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58"
        '
        'DataGridViewTextBoxColumn59
        '
        Me.DataGridViewTextBoxColumn59.DataPropertyName = "MSTottal"
        Me.DataGridViewTextBoxColumn59.HeaderText = "MSTottal"
        Me.DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59"
        '
        'DataGridViewTextBoxColumn60
        '
        Me.DataGridViewTextBoxColumn60.DataPropertyName = "MSBillDiscount"
        Me.DataGridViewTextBoxColumn60.HeaderText = "MSBillDiscount"
        Me.DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60"
        '
        'DataGridViewTextBoxColumn61
        '
        Me.DataGridViewTextBoxColumn61.DataPropertyName = "MSNetAmt"
        Me.DataGridViewTextBoxColumn61.HeaderText = "MSNetAmt"
        Me.DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61"
        '
        'DataGridViewTextBoxColumn62
        '
        Me.DataGridViewTextBoxColumn62.DataPropertyName = "MSNarration"
        Me.DataGridViewTextBoxColumn62.HeaderText = "MSNarration"
        Me.DataGridViewTextBoxColumn62.Name = "DataGridViewTextBoxColumn62"
        '
        'DataGridViewTextBoxColumn63
        '
        Me.DataGridViewTextBoxColumn63.DataPropertyName = "MSReference"
        Me.DataGridViewTextBoxColumn63.HeaderText = "MSReference"
        Me.DataGridViewTextBoxColumn63.Name = "DataGridViewTextBoxColumn63"
        '
        'DataGridViewTextBoxColumn64
        '
        Me.DataGridViewTextBoxColumn64.DataPropertyName = "MSLedgerInvNo"
        Me.DataGridViewTextBoxColumn64.HeaderText = "MSLedgerInvNo"
        Me.DataGridViewTextBoxColumn64.Name = "DataGridViewTextBoxColumn64"
        '
        'DataGridViewTextBoxColumn65
        '
        Me.DataGridViewTextBoxColumn65.DataPropertyName = "MSPurInv"
        Me.DataGridViewTextBoxColumn65.HeaderText = "MSPurInv"
        Me.DataGridViewTextBoxColumn65.Name = "DataGridViewTextBoxColumn65"
        '
        'DataGridViewTextBoxColumn66
        '
        Me.DataGridViewTextBoxColumn66.DataPropertyName = "MSVoucherMode"
        Me.DataGridViewTextBoxColumn66.HeaderText = "MSVoucherMode"
        Me.DataGridViewTextBoxColumn66.Name = "DataGridViewTextBoxColumn66"
        '
        'DataGridViewTextBoxColumn67
        '
        Me.DataGridViewTextBoxColumn67.DataPropertyName = "MSSalInv"
        Me.DataGridViewTextBoxColumn67.HeaderText = "MSSalInv"
        Me.DataGridViewTextBoxColumn67.Name = "DataGridViewTextBoxColumn67"
        '
        'DataGridViewTextBoxColumn68
        '
        Me.DataGridViewTextBoxColumn68.DataPropertyName = "MSMOP"
        Me.DataGridViewTextBoxColumn68.HeaderText = "MSMOP"
        Me.DataGridViewTextBoxColumn68.Name = "DataGridViewTextBoxColumn68"
        '
        'DataGridViewTextBoxColumn69
        '
        Me.DataGridViewTextBoxColumn69.DataPropertyName = "MSTime"
        Me.DataGridViewTextBoxColumn69.HeaderText = "MSTime"
        Me.DataGridViewTextBoxColumn69.Name = "DataGridViewTextBoxColumn69"
        '
        'DataGridViewTextBoxColumn70
        '
        Me.DataGridViewTextBoxColumn70.DataPropertyName = "MSPricelist"
        Me.DataGridViewTextBoxColumn70.HeaderText = "MSPricelist"
        Me.DataGridViewTextBoxColumn70.Name = "DataGridViewTextBoxColumn70"
        '
        'DataGridViewTextBoxColumn71
        '
        Me.DataGridViewTextBoxColumn71.DataPropertyName = "MSCashPayment"
        Me.DataGridViewTextBoxColumn71.HeaderText = "MSCashPayment"
        Me.DataGridViewTextBoxColumn71.Name = "DataGridViewTextBoxColumn71"
        '
        'DataGridViewTextBoxColumn72
        '
        Me.DataGridViewTextBoxColumn72.DataPropertyName = "MSBankPayment"
        Me.DataGridViewTextBoxColumn72.HeaderText = "MSBankPayment"
        Me.DataGridViewTextBoxColumn72.Name = "DataGridViewTextBoxColumn72"
        '
        'DataGridViewTextBoxColumn73
        '
        Me.DataGridViewTextBoxColumn73.DataPropertyName = "MSUser"
        Me.DataGridViewTextBoxColumn73.HeaderText = "MSUser"
        Me.DataGridViewTextBoxColumn73.Name = "DataGridViewTextBoxColumn73"
        '
        'DataGridViewTextBoxColumn74
        '
        Me.DataGridViewTextBoxColumn74.DataPropertyName = "MSInWords"
        Me.DataGridViewTextBoxColumn74.HeaderText = "MSInWords"
        Me.DataGridViewTextBoxColumn74.Name = "DataGridViewTextBoxColumn74"
        '
        'DataGridViewTextBoxColumn75
        '
        Me.DataGridViewTextBoxColumn75.DataPropertyName = "MSSymbol"
        Me.DataGridViewTextBoxColumn75.HeaderText = "MSSymbol"
        Me.DataGridViewTextBoxColumn75.Name = "DataGridViewTextBoxColumn75"
        '
        'DataGridViewTextBoxColumn76
        '
        Me.DataGridViewTextBoxColumn76.DataPropertyName = "MSQtyTotal"
        Me.DataGridViewTextBoxColumn76.HeaderText = "MSQtyTotal"
        Me.DataGridViewTextBoxColumn76.Name = "DataGridViewTextBoxColumn76"
        '
        'DataGridViewTextBoxColumn77
        '
        Me.DataGridViewTextBoxColumn77.DataPropertyName = "MSTaxTotal"
        Me.DataGridViewTextBoxColumn77.HeaderText = "MSTaxTotal"
        Me.DataGridViewTextBoxColumn77.Name = "DataGridViewTextBoxColumn77"
        '
        'DataGridViewTextBoxColumn78
        '
        Me.DataGridViewTextBoxColumn78.DataPropertyName = "MSVoucherNote"
        Me.DataGridViewTextBoxColumn78.HeaderText = "MSVoucherNote"
        Me.DataGridViewTextBoxColumn78.Name = "DataGridViewTextBoxColumn78"
        '
        'DataGridViewTextBoxColumn79
        '
        Me.DataGridViewTextBoxColumn79.DataPropertyName = "MSInvProfit"
        Me.DataGridViewTextBoxColumn79.HeaderText = "MSInvProfit"
        Me.DataGridViewTextBoxColumn79.Name = "DataGridViewTextBoxColumn79"
        '
        'DataGridViewTextBoxColumn80
        '
        Me.DataGridViewTextBoxColumn80.DataPropertyName = "MSCreditPayment"
        Me.DataGridViewTextBoxColumn80.HeaderText = "MSCreditPayment"
        Me.DataGridViewTextBoxColumn80.Name = "DataGridViewTextBoxColumn80"
        '
        'DataGridViewTextBoxColumn103
        '
        Me.DataGridViewTextBoxColumn103.DataPropertyName = "MsBillWiseSettledAmt"
        Me.DataGridViewTextBoxColumn103.HeaderText = "MsBillWiseSettledAmt"
        Me.DataGridViewTextBoxColumn103.Name = "DataGridViewTextBoxColumn103"
        '
        'DataGridViewTextBoxColumn104
        '
        Me.DataGridViewTextBoxColumn104.DataPropertyName = "MsBillWiseBalanceAmt"
        Me.DataGridViewTextBoxColumn104.HeaderText = "MsBillWiseBalanceAmt"
        Me.DataGridViewTextBoxColumn104.Name = "DataGridViewTextBoxColumn104"
        '
        'DataGridViewTextBoxColumn105
        '
        Me.DataGridViewTextBoxColumn105.DataPropertyName = "MsBillWise01"
        Me.DataGridViewTextBoxColumn105.HeaderText = "MsBillWise01"
        Me.DataGridViewTextBoxColumn105.Name = "DataGridViewTextBoxColumn105"
        '
        'DataGridViewTextBoxColumn106
        '
        Me.DataGridViewTextBoxColumn106.DataPropertyName = "MsBillWise02"
        Me.DataGridViewTextBoxColumn106.HeaderText = "MsBillWise02"
        Me.DataGridViewTextBoxColumn106.Name = "DataGridViewTextBoxColumn106"
        '
        'DataGridViewTextBoxColumn107
        '
        Me.DataGridViewTextBoxColumn107.DataPropertyName = "MsBillWiseStatus"
        Me.DataGridViewTextBoxColumn107.HeaderText = "MsBillWiseStatus"
        Me.DataGridViewTextBoxColumn107.Name = "DataGridViewTextBoxColumn107"
        '
        'DataGridViewTextBoxColumn108
        '
        Me.DataGridViewTextBoxColumn108.DataPropertyName = "MSStatus"
        Me.DataGridViewTextBoxColumn108.HeaderText = "MSStatus"
        Me.DataGridViewTextBoxColumn108.Name = "DataGridViewTextBoxColumn108"
        '
        'DataGridViewTextBoxColumn111
        '
        Me.DataGridViewTextBoxColumn111.DataPropertyName = "MSEmployee"
        Me.DataGridViewTextBoxColumn111.HeaderText = "MSEmployee"
        Me.DataGridViewTextBoxColumn111.Name = "DataGridViewTextBoxColumn111"
        '
        'DataGridViewTextBoxColumn114
        '
        Me.DataGridViewTextBoxColumn114.DataPropertyName = "MSTraiversionNotice"
        Me.DataGridViewTextBoxColumn114.HeaderText = "MSTraiversionNotice"
        Me.DataGridViewTextBoxColumn114.Name = "DataGridViewTextBoxColumn114"
        '
        'MainSingleBindingSource
        '
        Me.MainSingleBindingSource.DataMember = "MainSingle"
        Me.MainSingleBindingSource.DataSource = Me.RPDataDataSet
        '
        'LicenBank2018DataGridView
        '
        Me.LicenBank2018DataGridView.AutoGenerateColumns = False
        Me.LicenBank2018DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LicenBank2018DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25})
        Me.LicenBank2018DataGridView.DataSource = Me.LicenBank2018BindingSource
        Me.LicenBank2018DataGridView.Location = New System.Drawing.Point(50, 24)
        Me.LicenBank2018DataGridView.Name = "LicenBank2018DataGridView"
        Me.LicenBank2018DataGridView.Size = New System.Drawing.Size(280, 97)
        Me.LicenBank2018DataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "LBKey"
        Me.DataGridViewTextBoxColumn1.HeaderText = "LBKey"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "LBCDKey"
        Me.DataGridViewTextBoxColumn2.HeaderText = "LBCDKey"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "LBCDKeyStatus"
        Me.DataGridViewTextBoxColumn3.HeaderText = "LBCDKeyStatus"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "LBExpiryDate"
        Me.DataGridViewTextBoxColumn4.HeaderText = "LBExpiryDate"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "LBSoftwareName"
        Me.DataGridViewTextBoxColumn5.HeaderText = "LBSoftwareName"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "LBSoftPlan"
        Me.DataGridViewTextBoxColumn6.HeaderText = "LBSoftPlan"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "LBRegPCCode"
        Me.DataGridViewTextBoxColumn7.HeaderText = "LBRegPCCode"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "LBRegEmailID"
        Me.DataGridViewTextBoxColumn8.HeaderText = "LBRegEmailID"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "LBAutorizedDealer"
        Me.DataGridViewTextBoxColumn9.HeaderText = "LBAutorizedDealer"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "LBNotes"
        Me.DataGridViewTextBoxColumn10.HeaderText = "LBNotes"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "LBCusT1"
        Me.DataGridViewTextBoxColumn11.HeaderText = "LBCusT1"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "LBCusT2"
        Me.DataGridViewTextBoxColumn12.HeaderText = "LBCusT2"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "LBCusT3"
        Me.DataGridViewTextBoxColumn13.HeaderText = "LBCusT3"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "LBCusT4"
        Me.DataGridViewTextBoxColumn14.HeaderText = "LBCusT4"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "LBCusT5"
        Me.DataGridViewTextBoxColumn15.HeaderText = "LBCusT5"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "LBCusT6"
        Me.DataGridViewTextBoxColumn16.HeaderText = "LBCusT6"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "LBCusT7"
        Me.DataGridViewTextBoxColumn17.HeaderText = "LBCusT7"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "LBCusT8"
        Me.DataGridViewTextBoxColumn18.HeaderText = "LBCusT8"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "LBCusT9"
        Me.DataGridViewTextBoxColumn19.HeaderText = "LBCusT9"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "LBCusT10"
        Me.DataGridViewTextBoxColumn20.HeaderText = "LBCusT10"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "LBCusD1"
        Me.DataGridViewTextBoxColumn21.HeaderText = "LBCusD1"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "LBCusD2"
        Me.DataGridViewTextBoxColumn22.HeaderText = "LBCusD2"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "LBCusD3"
        Me.DataGridViewTextBoxColumn23.HeaderText = "LBCusD3"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "LBCusD4"
        Me.DataGridViewTextBoxColumn24.HeaderText = "LBCusD4"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "LBCusD5"
        Me.DataGridViewTextBoxColumn25.HeaderText = "LBCusD5"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.Label31)
        Me.GroupBox12.Controls.Add(Me.YearlySoon)
        Me.GroupBox12.Controls.Add(Me.Label32)
        Me.GroupBox12.Controls.Add(Me.Label33)
        Me.GroupBox12.Controls.Add(Me.YearlyToday)
        Me.GroupBox12.Controls.Add(Me.YearlyExpire)
        Me.GroupBox12.Location = New System.Drawing.Point(1095, 205)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(119, 18)
        Me.GroupBox12.TabIndex = 462
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "YearlyExpire"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(272, 47)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(151, 13)
        Me.Label31.TabIndex = 20
        Me.Label31.Text = "Yearly Trail(EXP Soon Display)"
        '
        'YearlySoon
        '
        Me.YearlySoon.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.YearlySoon.Location = New System.Drawing.Point(275, 62)
        Me.YearlySoon.Name = "YearlySoon"
        Me.YearlySoon.Size = New System.Drawing.Size(126, 20)
        Me.YearlySoon.TabIndex = 19
        Me.YearlySoon.Value = New Date(2030, 1, 1, 0, 0, 0, 0)
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(140, 47)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(112, 13)
        Me.Label32.TabIndex = 18
        Me.Label32.Text = "Yearly Trail(EXP Date)"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(8, 46)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(95, 13)
        Me.Label33.TabIndex = 17
        Me.Label33.Text = "Yearly Trail(Today)"
        '
        'YearlyToday
        '
        Me.YearlyToday.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.YearlyToday.Location = New System.Drawing.Point(11, 62)
        Me.YearlyToday.Name = "YearlyToday"
        Me.YearlyToday.Size = New System.Drawing.Size(126, 20)
        Me.YearlyToday.TabIndex = 16
        '
        'YearlyExpire
        '
        Me.YearlyExpire.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.YearlyExpire.Location = New System.Drawing.Point(143, 62)
        Me.YearlyExpire.Name = "YearlyExpire"
        Me.YearlyExpire.Size = New System.Drawing.Size(126, 20)
        Me.YearlyExpire.TabIndex = 15
        Me.YearlyExpire.Value = New Date(2030, 2, 1, 0, 0, 0, 0)
        '
        'RGPerMsgLabel2
        '
        Me.RGPerMsgLabel2.BackColor = System.Drawing.Color.Transparent
        Me.RGPerMsgLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ErgDatasBindingSource, "RGPerMsg", True))
        Me.RGPerMsgLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RGPerMsgLabel2.Location = New System.Drawing.Point(16, 314)
        Me.RGPerMsgLabel2.Name = "RGPerMsgLabel2"
        Me.RGPerMsgLabel2.Size = New System.Drawing.Size(592, 31)
        Me.RGPerMsgLabel2.TabIndex = 463
        Me.RGPerMsgLabel2.Text = "Msg"
        Me.RGPerMsgLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PublicMessageLabel1
        '
        Me.PublicMessageLabel1.BackColor = System.Drawing.Color.Transparent
        Me.PublicMessageLabel1.Location = New System.Drawing.Point(147, 52)
        Me.PublicMessageLabel1.Name = "PublicMessageLabel1"
        Me.PublicMessageLabel1.Size = New System.Drawing.Size(476, 42)
        Me.PublicMessageLabel1.TabIndex = 464
        Me.PublicMessageLabel1.Text = "Msg"
        Me.PublicMessageLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RGOnlinePXDtLabel2
        '
        Me.RGOnlinePXDtLabel2.AutoSize = True
        Me.RGOnlinePXDtLabel2.BackColor = System.Drawing.Color.Transparent
        Me.RGOnlinePXDtLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ErgDatasBindingSource, "RGOnlinePXDt", True))
        Me.RGOnlinePXDtLabel2.Location = New System.Drawing.Point(76, 204)
        Me.RGOnlinePXDtLabel2.Name = "RGOnlinePXDtLabel2"
        Me.RGOnlinePXDtLabel2.Size = New System.Drawing.Size(15, 13)
        Me.RGOnlinePXDtLabel2.TabIndex = 465
        Me.RGOnlinePXDtLabel2.Text = "D"
        '
        'RGPermissionsLabel3
        '
        Me.RGPermissionsLabel3.AutoSize = True
        Me.RGPermissionsLabel3.BackColor = System.Drawing.Color.Transparent
        Me.RGPermissionsLabel3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ErgDatasBindingSource, "RGPermissions", True))
        Me.RGPermissionsLabel3.Location = New System.Drawing.Point(78, 183)
        Me.RGPermissionsLabel3.Name = "RGPermissionsLabel3"
        Me.RGPermissionsLabel3.Size = New System.Drawing.Size(9, 13)
        Me.RGPermissionsLabel3.TabIndex = 466
        Me.RGPermissionsLabel3.Text = "l"
        '
        'RGCdKeyLabel2
        '
        Me.RGCdKeyLabel2.AutoSize = True
        Me.RGCdKeyLabel2.BackColor = System.Drawing.Color.Transparent
        Me.RGCdKeyLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ErgDatasBindingSource, "RGCdKey", True))
        Me.RGCdKeyLabel2.Location = New System.Drawing.Point(78, 161)
        Me.RGCdKeyLabel2.Name = "RGCdKeyLabel2"
        Me.RGCdKeyLabel2.Size = New System.Drawing.Size(9, 13)
        Me.RGCdKeyLabel2.TabIndex = 467
        Me.RGCdKeyLabel2.Text = "l"
        '
        'SoftVer
        '
        Me.SoftVer.AutoSize = True
        Me.SoftVer.BackColor = System.Drawing.Color.Transparent
        Me.SoftVer.Location = New System.Drawing.Point(76, 224)
        Me.SoftVer.Name = "SoftVer"
        Me.SoftVer.Size = New System.Drawing.Size(64, 13)
        Me.SoftVer.TabIndex = 468
        Me.SoftVer.Text = "Professional"
        Me.SoftVer.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BlinkingTimer
        '
        Me.BlinkingTimer.Interval = 200
        '
        'RemoteSupportLink
        '
        Me.RemoteSupportLink.Location = New System.Drawing.Point(849, 164)
        Me.RemoteSupportLink.Name = "RemoteSupportLink"
        Me.RemoteSupportLink.Size = New System.Drawing.Size(66, 20)
        Me.RemoteSupportLink.TabIndex = 469
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox1.Location = New System.Drawing.Point(515, 384)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(97, 17)
        Me.CheckBox1.TabIndex = 472
        Me.CheckBox1.Text = "Save Password"
        Me.CheckBox1.UseVisualStyleBackColor = False
        '
        'IDTextBox2
        '
        Me.IDTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SavePasswordBindingSource, "ID", True))
        Me.IDTextBox2.Location = New System.Drawing.Point(87, 36)
        Me.IDTextBox2.Name = "IDTextBox2"
        Me.IDTextBox2.Size = New System.Drawing.Size(100, 20)
        Me.IDTextBox2.TabIndex = 1
        '
        'SavePasswordBindingSource
        '
        Me.SavePasswordBindingSource.DataMember = "SavePassword"
        Me.SavePasswordBindingSource.DataSource = Me.RPDataDataSet
        '
        'SvPasswordTextBox
        '
        Me.SvPasswordTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SavePasswordBindingSource, "SvPassword", True))
        Me.SvPasswordTextBox.Location = New System.Drawing.Point(87, 62)
        Me.SvPasswordTextBox.Name = "SvPasswordTextBox"
        Me.SvPasswordTextBox.Size = New System.Drawing.Size(100, 20)
        Me.SvPasswordTextBox.TabIndex = 3
        '
        'PsvSvTickTextBox
        '
        Me.PsvSvTickTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SavePasswordBindingSource, "PsvSvTick", True))
        Me.PsvSvTickTextBox.Location = New System.Drawing.Point(87, 88)
        Me.PsvSvTickTextBox.Name = "PsvSvTickTextBox"
        Me.PsvSvTickTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PsvSvTickTextBox.TabIndex = 5
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(IDLabel2)
        Me.GroupBox7.Controls.Add(Me.IDTextBox2)
        Me.GroupBox7.Controls.Add(SvPasswordLabel)
        Me.GroupBox7.Controls.Add(Me.SvPasswordTextBox)
        Me.GroupBox7.Controls.Add(PsvSvTickLabel)
        Me.GroupBox7.Controls.Add(Me.PsvSvTickTextBox)
        Me.GroupBox7.Location = New System.Drawing.Point(1095, 241)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(151, 20)
        Me.GroupBox7.TabIndex = 474
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "SavePassword"
        '
        'RGCusT1TextBox
        '
        Me.RGCusT1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ErgDatasBindingSource, "RGCusT1", True))
        Me.RGCusT1TextBox.Location = New System.Drawing.Point(87, 25)
        Me.RGCusT1TextBox.Name = "RGCusT1TextBox"
        Me.RGCusT1TextBox.Size = New System.Drawing.Size(100, 20)
        Me.RGCusT1TextBox.TabIndex = 1
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(RGCusT1Label)
        Me.GroupBox8.Controls.Add(Me.RGCusT1TextBox)
        Me.GroupBox8.Location = New System.Drawing.Point(1109, 310)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(141, 18)
        Me.GroupBox8.TabIndex = 475
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "AutoConnectServerCount"
        '
        'UserSingleTableAdapter
        '
        Me.UserSingleTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.UserSingleTableAdapter = Me.UserSingleTableAdapter
        Me.TableAdapterManager.VCNoteMasterTableAdapter = Nothing
        Me.TableAdapterManager.VoucherSettingsTableAdapter = Nothing
        '
        'ErgDatasTableAdapter
        '
        Me.ErgDatasTableAdapter.ClearBeforeFill = True
        '
        'SavePasswordTableAdapter
        '
        Me.SavePasswordTableAdapter.ClearBeforeFill = True
        '
        'ChatBtn
        '
        Me.ChatBtn.BackColor = System.Drawing.Color.Transparent
        Me.ChatBtn.BackgroundImage = CType(resources.GetObject("ChatBtn.BackgroundImage"), System.Drawing.Image)
        Me.ChatBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ChatBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ChatBtn.FlatAppearance.BorderSize = 0
        Me.ChatBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.PaleGoldenrod
        Me.ChatBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.PaleGoldenrod
        Me.ChatBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ChatBtn.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChatBtn.ForeColor = System.Drawing.Color.White
        Me.ChatBtn.Location = New System.Drawing.Point(12, 81)
        Me.ChatBtn.Name = "ChatBtn"
        Me.ChatBtn.Size = New System.Drawing.Size(112, 40)
        Me.ChatBtn.TabIndex = 476
        Me.ChatBtn.UseVisualStyleBackColor = False
        '
        'MainSingleTableAdapter
        '
        Me.MainSingleTableAdapter.ClearBeforeFill = True
        '
        'DBVerBindingSource
        '
        Me.DBVerBindingSource.DataMember = "DBVer"
        Me.DBVerBindingSource.DataSource = Me.RPDataDataSet
        '
        'DBVerTableAdapter
        '
        Me.DBVerTableAdapter.ClearBeforeFill = True
        '
        'RPDBVersionLabel1
        '
        Me.RPDBVersionLabel1.AutoSize = True
        Me.RPDBVersionLabel1.BackColor = System.Drawing.Color.Transparent
        Me.RPDBVersionLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DBVerBindingSource, "RPDBVersion", True))
        Me.RPDBVersionLabel1.Location = New System.Drawing.Point(77, 244)
        Me.RPDBVersionLabel1.Name = "RPDBVersionLabel1"
        Me.RPDBVersionLabel1.Size = New System.Drawing.Size(13, 13)
        Me.RPDBVersionLabel1.TabIndex = 1
        Me.RPDBVersionLabel1.Text = "0"
        '
        'BlinkMsgTimer
        '
        Me.BlinkMsgTimer.Interval = 200
        '
        'RGOnlinePXDtDateTimePicker1
        '
        Me.RGOnlinePXDtDateTimePicker1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ErgDatasBindingSource, "RGOnlinePXDt", True))
        Me.RGOnlinePXDtDateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.RGOnlinePXDtDateTimePicker1.Location = New System.Drawing.Point(22, 43)
        Me.RGOnlinePXDtDateTimePicker1.Name = "RGOnlinePXDtDateTimePicker1"
        Me.RGOnlinePXDtDateTimePicker1.Size = New System.Drawing.Size(134, 20)
        Me.RGOnlinePXDtDateTimePicker1.TabIndex = 1
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(RGOnlinePXDtLabel1)
        Me.GroupBox9.Controls.Add(Me.RGOnlinePXDtDateTimePicker1)
        Me.GroupBox9.Location = New System.Drawing.Point(1095, 137)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(206, 16)
        Me.GroupBox9.TabIndex = 477
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Expire Check On Transaction via date"
        '
        'LogInFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Azure
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(764, 408)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(RPDBVersionLabel)
        Me.Controls.Add(Me.RPDBVersionLabel1)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.ChatBtn)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.RemoteSupportLink)
        Me.Controls.Add(Me.RGOnlinePXDtLabel2)
        Me.Controls.Add(Me.RGPermissionsLabel3)
        Me.Controls.Add(Me.RGCdKeyLabel2)
        Me.Controls.Add(Me.SoftVer)
        Me.Controls.Add(Me.RGPerMsgLabel2)
        Me.Controls.Add(Me.PublicMessageLabel1)
        Me.Controls.Add(Me.GroupBox12)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ServerStatus)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.RegBtn)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LoginBtn)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.UserSingleBindingNavigator)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "LogInFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "LogInFrm"
        CType(Me.UserSingleBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UserSingleBindingNavigator.ResumeLayout(False)
        Me.UserSingleBindingNavigator.PerformLayout()
        CType(Me.UserSingleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RPDataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.QuarotixDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RegData2018BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.ErgDatasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BlockSysIDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LicenBank2018BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.MainSingleDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainSingleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LicenBank2018DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        CType(Me.SavePasswordBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.DBVerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
