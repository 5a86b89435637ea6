<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RegisterApp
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
        Dim RGOnlinePXDtLabel As System.Windows.Forms.Label
        Dim RegCDKeyLabel As System.Windows.Forms.Label
        Dim RGCdKeyLabel As System.Windows.Forms.Label
        Dim RGEmailLabel As System.Windows.Forms.Label
        Dim RegPermissionLabel As System.Windows.Forms.Label
        Dim RegOnlineExpDateLabel As System.Windows.Forms.Label
        Dim LBCusT1Label As System.Windows.Forms.Label
        Dim LBRegEmailIDLabel As System.Windows.Forms.Label
        Dim LBRegPCCodeLabel As System.Windows.Forms.Label
        Dim LBSoftPlanLabel As System.Windows.Forms.Label
        Dim LBSoftwareNameLabel As System.Windows.Forms.Label
        Dim LBExpiryDateLabel As System.Windows.Forms.Label
        Dim LBCDKeyStatusLabel As System.Windows.Forms.Label
        Dim LBCDKeyLabel As System.Windows.Forms.Label
        Dim RegRegDateLabel As System.Windows.Forms.Label
        Dim RegSoftNameLabel As System.Windows.Forms.Label
        Dim RegSoftTypeLabel As System.Windows.Forms.Label
        Dim RegSysIDLabel As System.Windows.Forms.Label
        Dim RegWebSiteLabel As System.Windows.Forms.Label
        Dim RegMobileLabel As System.Windows.Forms.Label
        Dim RegPhoneLabel As System.Windows.Forms.Label
        Dim RegCountryLabel As System.Windows.Forms.Label
        Dim RegBusinessAddressLabel As System.Windows.Forms.Label
        Dim RegBusinessNameLabel As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim RegWebSiteLabel1 As System.Windows.Forms.Label
        Dim RegMobileLabel1 As System.Windows.Forms.Label
        Dim RegPhoneLabel1 As System.Windows.Forms.Label
        Dim RegCountryLabel1 As System.Windows.Forms.Label
        Dim RegBusinessAddressLabel1 As System.Windows.Forms.Label
        Dim RegBusinessNameLabel1 As System.Windows.Forms.Label
        Dim RegEmailLabel As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RegisterApp))
        Me.RPDataDataSet = New RetailPlus.RPDataDataSet()
        Me.ErgDatasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ErgDatasTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.ErgDatasTableAdapter()
        Me.TableAdapterManager = New RetailPlus.RPDataDataSetTableAdapters.TableAdapterManager()
        Me.ErgDatasBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.ErgDatasBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.QuarotixDataSet = New RetailPlus.quarotixDataSet()
        Me.LicenBank2018BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LicenBank2018TableAdapter = New RetailPlus.quarotixDataSetTableAdapters.LicenBank2018TableAdapter()
        Me.TableAdapterManager1 = New RetailPlus.quarotixDataSetTableAdapters.TableAdapterManager()
        Me.RegData2018TableAdapter = New RetailPlus.quarotixDataSetTableAdapters.RegData2018TableAdapter()
        Me.RegData2018BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RGOnlinePXDtDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.LicenBank2018DataGridView = New System.Windows.Forms.DataGridView()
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
        Me.RegCDKeyTextBox = New System.Windows.Forms.TextBox()
        Me.RegData2018DataGridView = New System.Windows.Forms.DataGridView()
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
        Me.RGCdKeyTextBox = New System.Windows.Forms.TextBox()
        Me.RGEmailTextBox = New System.Windows.Forms.TextBox()
        Me.RegPermissionTextBox = New System.Windows.Forms.TextBox()
        Me.RegOnlineExpDateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.LBCusT1TextBox = New System.Windows.Forms.TextBox()
        Me.LBRegEmailIDTextBox = New System.Windows.Forms.TextBox()
        Me.LBRegPCCodeTextBox = New System.Windows.Forms.TextBox()
        Me.LBSoftPlanTextBox = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LBSoftwareNameTextBox = New System.Windows.Forms.TextBox()
        Me.LBExpiryDateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.LBCDKeyStatusTextBox = New System.Windows.Forms.TextBox()
        Me.LBCDKeyTextBox = New System.Windows.Forms.TextBox()
        Me.RegRegDateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.RegSoftNameTextBox = New System.Windows.Forms.TextBox()
        Me.RegSoftTypeTextBox = New System.Windows.Forms.TextBox()
        Me.RegSysIDTextBox = New System.Windows.Forms.TextBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.RegWebSiteTextBox = New System.Windows.Forms.TextBox()
        Me.RegMobileTextBox = New System.Windows.Forms.TextBox()
        Me.RegPhoneTextBox = New System.Windows.Forms.TextBox()
        Me.RegCountryTextBox = New System.Windows.Forms.TextBox()
        Me.RegBusinessAddressTextBox = New System.Windows.Forms.TextBox()
        Me.RegBusinessNameTextBox = New System.Windows.Forms.TextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.RegWebSiteTextBox1 = New System.Windows.Forms.TextBox()
        Me.RegMobileTextBox1 = New System.Windows.Forms.TextBox()
        Me.RegPhoneTextBox1 = New System.Windows.Forms.TextBox()
        Me.RegCountryTextBox1 = New System.Windows.Forms.TextBox()
        Me.RegBusinessAddressTextBox1 = New System.Windows.Forms.TextBox()
        Me.RegBusinessNameTextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.RegEmailTextBox = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        RGOnlinePXDtLabel = New System.Windows.Forms.Label()
        RegCDKeyLabel = New System.Windows.Forms.Label()
        RGCdKeyLabel = New System.Windows.Forms.Label()
        RGEmailLabel = New System.Windows.Forms.Label()
        RegPermissionLabel = New System.Windows.Forms.Label()
        RegOnlineExpDateLabel = New System.Windows.Forms.Label()
        LBCusT1Label = New System.Windows.Forms.Label()
        LBRegEmailIDLabel = New System.Windows.Forms.Label()
        LBRegPCCodeLabel = New System.Windows.Forms.Label()
        LBSoftPlanLabel = New System.Windows.Forms.Label()
        LBSoftwareNameLabel = New System.Windows.Forms.Label()
        LBExpiryDateLabel = New System.Windows.Forms.Label()
        LBCDKeyStatusLabel = New System.Windows.Forms.Label()
        LBCDKeyLabel = New System.Windows.Forms.Label()
        RegRegDateLabel = New System.Windows.Forms.Label()
        RegSoftNameLabel = New System.Windows.Forms.Label()
        RegSoftTypeLabel = New System.Windows.Forms.Label()
        RegSysIDLabel = New System.Windows.Forms.Label()
        RegWebSiteLabel = New System.Windows.Forms.Label()
        RegMobileLabel = New System.Windows.Forms.Label()
        RegPhoneLabel = New System.Windows.Forms.Label()
        RegCountryLabel = New System.Windows.Forms.Label()
        RegBusinessAddressLabel = New System.Windows.Forms.Label()
        RegBusinessNameLabel = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        RegWebSiteLabel1 = New System.Windows.Forms.Label()
        RegMobileLabel1 = New System.Windows.Forms.Label()
        RegPhoneLabel1 = New System.Windows.Forms.Label()
        RegCountryLabel1 = New System.Windows.Forms.Label()
        RegBusinessAddressLabel1 = New System.Windows.Forms.Label()
        RegBusinessNameLabel1 = New System.Windows.Forms.Label()
        RegEmailLabel = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        Label9 = New System.Windows.Forms.Label()
        Label10 = New System.Windows.Forms.Label()
        Label11 = New System.Windows.Forms.Label()
        Label12 = New System.Windows.Forms.Label()
        CType(Me.RPDataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErgDatasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErgDatasBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ErgDatasBindingNavigator.SuspendLayout()
        CType(Me.QuarotixDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LicenBank2018BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RegData2018BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.LicenBank2018DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RegData2018DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'RGOnlinePXDtLabel
        '
        RGOnlinePXDtLabel.AutoSize = True
        RGOnlinePXDtLabel.Location = New System.Drawing.Point(36, 302)
        RGOnlinePXDtLabel.Name = "RGOnlinePXDtLabel"
        RGOnlinePXDtLabel.Size = New System.Drawing.Size(84, 13)
        RGOnlinePXDtLabel.TabIndex = 39
        RGOnlinePXDtLabel.Text = "RGOnline PXDt:"
        '
        'RegCDKeyLabel
        '
        RegCDKeyLabel.AutoSize = True
        RegCDKeyLabel.Location = New System.Drawing.Point(54, 184)
        RegCDKeyLabel.Name = "RegCDKeyLabel"
        RegCDKeyLabel.Size = New System.Drawing.Size(66, 13)
        RegCDKeyLabel.TabIndex = 38
        RegCDKeyLabel.Text = "Reg CDKey:"
        '
        'RGCdKeyLabel
        '
        RGCdKeyLabel.AutoSize = True
        RGCdKeyLabel.Location = New System.Drawing.Point(60, 275)
        RGCdKeyLabel.Name = "RGCdKeyLabel"
        RGCdKeyLabel.Size = New System.Drawing.Size(60, 13)
        RGCdKeyLabel.TabIndex = 36
        RGCdKeyLabel.Text = "RGCd Key:"
        '
        'RGEmailLabel
        '
        RGEmailLabel.AutoSize = True
        RGEmailLabel.Location = New System.Drawing.Point(69, 249)
        RGEmailLabel.Name = "RGEmailLabel"
        RGEmailLabel.Size = New System.Drawing.Size(51, 13)
        RGEmailLabel.TabIndex = 35
        RGEmailLabel.Text = "RGEmail:"
        '
        'RegPermissionLabel
        '
        RegPermissionLabel.AutoSize = True
        RegPermissionLabel.Location = New System.Drawing.Point(37, 158)
        RegPermissionLabel.Name = "RegPermissionLabel"
        RegPermissionLabel.Size = New System.Drawing.Size(83, 13)
        RegPermissionLabel.TabIndex = 34
        RegPermissionLabel.Text = "Reg Permission:"
        '
        'RegOnlineExpDateLabel
        '
        RegOnlineExpDateLabel.AutoSize = True
        RegOnlineExpDateLabel.Location = New System.Drawing.Point(10, 83)
        RegOnlineExpDateLabel.Name = "RegOnlineExpDateLabel"
        RegOnlineExpDateLabel.Size = New System.Drawing.Size(110, 13)
        RegOnlineExpDateLabel.TabIndex = 32
        RegOnlineExpDateLabel.Text = "Reg Online Exp Date:"
        '
        'LBCusT1Label
        '
        LBCusT1Label.AutoSize = True
        LBCusT1Label.Location = New System.Drawing.Point(427, 214)
        LBCusT1Label.Name = "LBCusT1Label"
        LBCusT1Label.Size = New System.Drawing.Size(57, 13)
        LBCusT1Label.TabIndex = 28
        LBCusT1Label.Text = "LBCus T1:"
        '
        'LBRegEmailIDLabel
        '
        LBRegEmailIDLabel.AutoSize = True
        LBRegEmailIDLabel.Location = New System.Drawing.Point(399, 188)
        LBRegEmailIDLabel.Name = "LBRegEmailIDLabel"
        LBRegEmailIDLabel.Size = New System.Drawing.Size(85, 13)
        LBRegEmailIDLabel.TabIndex = 26
        LBRegEmailIDLabel.Text = "LBReg Email ID:"
        '
        'LBRegPCCodeLabel
        '
        LBRegPCCodeLabel.AutoSize = True
        LBRegPCCodeLabel.Location = New System.Drawing.Point(399, 162)
        LBRegPCCodeLabel.Name = "LBRegPCCodeLabel"
        LBRegPCCodeLabel.Size = New System.Drawing.Size(85, 13)
        LBRegPCCodeLabel.TabIndex = 24
        LBRegPCCodeLabel.Text = "LBReg PCCode:"
        '
        'LBSoftPlanLabel
        '
        LBSoftPlanLabel.AutoSize = True
        LBSoftPlanLabel.Location = New System.Drawing.Point(418, 136)
        LBSoftPlanLabel.Name = "LBSoftPlanLabel"
        LBSoftPlanLabel.Size = New System.Drawing.Size(66, 13)
        LBSoftPlanLabel.TabIndex = 22
        LBSoftPlanLabel.Text = "LBSoft Plan:"
        '
        'LBSoftwareNameLabel
        '
        LBSoftwareNameLabel.AutoSize = True
        LBSoftwareNameLabel.Location = New System.Drawing.Point(388, 81)
        LBSoftwareNameLabel.Name = "LBSoftwareNameLabel"
        LBSoftwareNameLabel.Size = New System.Drawing.Size(96, 13)
        LBSoftwareNameLabel.TabIndex = 19
        LBSoftwareNameLabel.Text = "LBSoftware Name:"
        '
        'LBExpiryDateLabel
        '
        LBExpiryDateLabel.AutoSize = True
        LBExpiryDateLabel.Location = New System.Drawing.Point(407, 108)
        LBExpiryDateLabel.Name = "LBExpiryDateLabel"
        LBExpiryDateLabel.Size = New System.Drawing.Size(77, 13)
        LBExpiryDateLabel.TabIndex = 17
        LBExpiryDateLabel.Text = "LBExpiry Date:"
        '
        'LBCDKeyStatusLabel
        '
        LBCDKeyStatusLabel.AutoSize = True
        LBCDKeyStatusLabel.Location = New System.Drawing.Point(395, 58)
        LBCDKeyStatusLabel.Name = "LBCDKeyStatusLabel"
        LBCDKeyStatusLabel.Size = New System.Drawing.Size(89, 13)
        LBCDKeyStatusLabel.TabIndex = 15
        LBCDKeyStatusLabel.Text = "LBCDKey Status:"
        '
        'LBCDKeyLabel
        '
        LBCDKeyLabel.AutoSize = True
        LBCDKeyLabel.Location = New System.Drawing.Point(428, 32)
        LBCDKeyLabel.Name = "LBCDKeyLabel"
        LBCDKeyLabel.Size = New System.Drawing.Size(56, 13)
        LBCDKeyLabel.TabIndex = 13
        LBCDKeyLabel.Text = "LBCDKey:"
        '
        'RegRegDateLabel
        '
        RegRegDateLabel.AutoSize = True
        RegRegDateLabel.Location = New System.Drawing.Point(41, 56)
        RegRegDateLabel.Name = "RegRegDateLabel"
        RegRegDateLabel.Size = New System.Drawing.Size(79, 13)
        RegRegDateLabel.TabIndex = 4
        RegRegDateLabel.Text = "Reg Reg Date:"
        '
        'RegSoftNameLabel
        '
        RegSoftNameLabel.AutoSize = True
        RegSoftNameLabel.Location = New System.Drawing.Point(223, 6)
        RegSoftNameLabel.Name = "RegSoftNameLabel"
        RegSoftNameLabel.Size = New System.Drawing.Size(83, 13)
        RegSoftNameLabel.TabIndex = 6
        RegSoftNameLabel.Text = "Reg Soft Name:"
        '
        'RegSoftTypeLabel
        '
        RegSoftTypeLabel.AutoSize = True
        RegSoftTypeLabel.Location = New System.Drawing.Point(41, 110)
        RegSoftTypeLabel.Name = "RegSoftTypeLabel"
        RegSoftTypeLabel.Size = New System.Drawing.Size(79, 13)
        RegSoftTypeLabel.TabIndex = 8
        RegSoftTypeLabel.Text = "Reg Soft Type:"
        '
        'RegSysIDLabel
        '
        RegSysIDLabel.AutoSize = True
        RegSysIDLabel.Location = New System.Drawing.Point(56, 133)
        RegSysIDLabel.Name = "RegSysIDLabel"
        RegSysIDLabel.Size = New System.Drawing.Size(64, 13)
        RegSysIDLabel.TabIndex = 0
        RegSysIDLabel.Text = "Reg Sys ID:"
        '
        'RegWebSiteLabel
        '
        RegWebSiteLabel.AutoSize = True
        RegWebSiteLabel.Location = New System.Drawing.Point(24, 288)
        RegWebSiteLabel.Name = "RegWebSiteLabel"
        RegWebSiteLabel.Size = New System.Drawing.Size(46, 13)
        RegWebSiteLabel.TabIndex = 10
        RegWebSiteLabel.Text = "Website"
        '
        'RegMobileLabel
        '
        RegMobileLabel.AutoSize = True
        RegMobileLabel.Location = New System.Drawing.Point(24, 247)
        RegMobileLabel.Name = "RegMobileLabel"
        RegMobileLabel.Size = New System.Drawing.Size(62, 13)
        RegMobileLabel.TabIndex = 8
        RegMobileLabel.Text = "Mobine No."
        '
        'RegPhoneLabel
        '
        RegPhoneLabel.AutoSize = True
        RegPhoneLabel.Location = New System.Drawing.Point(24, 208)
        RegPhoneLabel.Name = "RegPhoneLabel"
        RegPhoneLabel.Size = New System.Drawing.Size(54, 13)
        RegPhoneLabel.TabIndex = 6
        RegPhoneLabel.Text = "Fix Phone"
        '
        'RegCountryLabel
        '
        RegCountryLabel.AutoSize = True
        RegCountryLabel.Location = New System.Drawing.Point(24, 169)
        RegCountryLabel.Name = "RegCountryLabel"
        RegCountryLabel.Size = New System.Drawing.Size(43, 13)
        RegCountryLabel.TabIndex = 4
        RegCountryLabel.Text = "Country"
        '
        'RegBusinessAddressLabel
        '
        RegBusinessAddressLabel.AutoSize = True
        RegBusinessAddressLabel.Location = New System.Drawing.Point(24, 102)
        RegBusinessAddressLabel.Name = "RegBusinessAddressLabel"
        RegBusinessAddressLabel.Size = New System.Drawing.Size(45, 13)
        RegBusinessAddressLabel.TabIndex = 2
        RegBusinessAddressLabel.Text = "Address"
        '
        'RegBusinessNameLabel
        '
        RegBusinessNameLabel.AutoSize = True
        RegBusinessNameLabel.Location = New System.Drawing.Point(24, 63)
        RegBusinessNameLabel.Name = "RegBusinessNameLabel"
        RegBusinessNameLabel.Size = New System.Drawing.Size(80, 13)
        RegBusinessNameLabel.TabIndex = 0
        RegBusinessNameLabel.Text = "Business Name"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(23, 62)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(48, 13)
        Label2.TabIndex = 16
        Label2.Text = "Reg Key"
        '
        'RegWebSiteLabel1
        '
        RegWebSiteLabel1.AutoSize = True
        RegWebSiteLabel1.Location = New System.Drawing.Point(25, 388)
        RegWebSiteLabel1.Name = "RegWebSiteLabel1"
        RegWebSiteLabel1.Size = New System.Drawing.Size(48, 13)
        RegWebSiteLabel1.TabIndex = 11
        RegWebSiteLabel1.Text = "WebSite"
        '
        'RegMobileLabel1
        '
        RegMobileLabel1.AutoSize = True
        RegMobileLabel1.Location = New System.Drawing.Point(25, 348)
        RegMobileLabel1.Name = "RegMobileLabel1"
        RegMobileLabel1.Size = New System.Drawing.Size(58, 13)
        RegMobileLabel1.TabIndex = 9
        RegMobileLabel1.Text = "Mobile No."
        '
        'RegPhoneLabel1
        '
        RegPhoneLabel1.AutoSize = True
        RegPhoneLabel1.Location = New System.Drawing.Point(25, 309)
        RegPhoneLabel1.Name = "RegPhoneLabel1"
        RegPhoneLabel1.Size = New System.Drawing.Size(74, 13)
        RegPhoneLabel1.TabIndex = 7
        RegPhoneLabel1.Text = "Fix Phone No."
        '
        'RegCountryLabel1
        '
        RegCountryLabel1.AutoSize = True
        RegCountryLabel1.Location = New System.Drawing.Point(25, 271)
        RegCountryLabel1.Name = "RegCountryLabel1"
        RegCountryLabel1.Size = New System.Drawing.Size(43, 13)
        RegCountryLabel1.TabIndex = 5
        RegCountryLabel1.Text = "Country"
        '
        'RegBusinessAddressLabel1
        '
        RegBusinessAddressLabel1.AutoSize = True
        RegBusinessAddressLabel1.Location = New System.Drawing.Point(25, 192)
        RegBusinessAddressLabel1.Name = "RegBusinessAddressLabel1"
        RegBusinessAddressLabel1.Size = New System.Drawing.Size(45, 13)
        RegBusinessAddressLabel1.TabIndex = 3
        RegBusinessAddressLabel1.Text = "Address"
        '
        'RegBusinessNameLabel1
        '
        RegBusinessNameLabel1.AutoSize = True
        RegBusinessNameLabel1.Location = New System.Drawing.Point(25, 149)
        RegBusinessNameLabel1.Name = "RegBusinessNameLabel1"
        RegBusinessNameLabel1.Size = New System.Drawing.Size(80, 13)
        RegBusinessNameLabel1.TabIndex = 1
        RegBusinessNameLabel1.Text = "Business Name"
        '
        'RegEmailLabel
        '
        RegEmailLabel.AutoSize = True
        RegEmailLabel.Location = New System.Drawing.Point(23, 105)
        RegEmailLabel.Name = "RegEmailLabel"
        RegEmailLabel.Size = New System.Drawing.Size(32, 13)
        RegEmailLabel.TabIndex = 2
        RegEmailLabel.Text = "Email"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.BackColor = System.Drawing.Color.Transparent
        Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label3.ForeColor = System.Drawing.Color.Red
        Label3.Location = New System.Drawing.Point(5, 75)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(26, 31)
        Label3.TabIndex = 17
        Label3.Text = "*"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.BackColor = System.Drawing.Color.Transparent
        Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label4.ForeColor = System.Drawing.Color.Red
        Label4.Location = New System.Drawing.Point(5, 126)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(26, 31)
        Label4.TabIndex = 18
        Label4.Text = "*"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.BackColor = System.Drawing.Color.Transparent
        Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label5.ForeColor = System.Drawing.Color.Red
        Label5.Location = New System.Drawing.Point(5, 182)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(26, 31)
        Label5.TabIndex = 19
        Label5.Text = "*"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.BackColor = System.Drawing.Color.Transparent
        Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label6.ForeColor = System.Drawing.Color.Red
        Label6.Location = New System.Drawing.Point(6, 261)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(26, 31)
        Label6.TabIndex = 20
        Label6.Text = "*"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.BackColor = System.Drawing.Color.Transparent
        Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label7.ForeColor = System.Drawing.Color.Red
        Label7.Location = New System.Drawing.Point(6, 76)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(26, 31)
        Label7.TabIndex = 23
        Label7.Text = "*"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.BackColor = System.Drawing.Color.Transparent
        Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label8.ForeColor = System.Drawing.Color.Red
        Label8.Location = New System.Drawing.Point(6, 119)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(26, 31)
        Label8.TabIndex = 24
        Label8.Text = "*"
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.BackColor = System.Drawing.Color.Transparent
        Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label9.ForeColor = System.Drawing.Color.Red
        Label9.Location = New System.Drawing.Point(7, 162)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(26, 31)
        Label9.TabIndex = 25
        Label9.Text = "*"
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.BackColor = System.Drawing.Color.Transparent
        Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label10.ForeColor = System.Drawing.Color.Red
        Label10.Location = New System.Drawing.Point(7, 222)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(26, 31)
        Label10.TabIndex = 26
        Label10.Text = "*"
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.BackColor = System.Drawing.Color.Transparent
        Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label11.ForeColor = System.Drawing.Color.Red
        Label11.Location = New System.Drawing.Point(7, 282)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(26, 31)
        Label11.TabIndex = 27
        Label11.Text = "*"
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.BackColor = System.Drawing.Color.Transparent
        Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label12.ForeColor = System.Drawing.Color.Red
        Label12.Location = New System.Drawing.Point(7, 361)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(26, 31)
        Label12.TabIndex = 28
        Label12.Text = "*"
        '
        'RPDataDataSet
        '
        Me.RPDataDataSet.DataSetName = "RPDataDataSet"
        Me.RPDataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ErgDatasBindingSource
        '
        Me.ErgDatasBindingSource.DataMember = "ErgDatas"
        Me.ErgDatasBindingSource.DataSource = Me.RPDataDataSet
        '
        'ErgDatasTableAdapter
        '
        Me.ErgDatasTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.ErgDatasTableAdapter = Me.ErgDatasTableAdapter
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
        Me.TableAdapterManager.UserSingleTableAdapter = Nothing
        Me.TableAdapterManager.VCNoteMasterTableAdapter = Nothing
        Me.TableAdapterManager.VoucherSettingsTableAdapter = Nothing
        '
        'ErgDatasBindingNavigator
        '
        Me.ErgDatasBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.ErgDatasBindingNavigator.BindingSource = Me.ErgDatasBindingSource
        Me.ErgDatasBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.ErgDatasBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.ErgDatasBindingNavigator.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ErgDatasBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.ErgDatasBindingNavigatorSaveItem})
        Me.ErgDatasBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.ErgDatasBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.ErgDatasBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.ErgDatasBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.ErgDatasBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.ErgDatasBindingNavigator.Name = "ErgDatasBindingNavigator"
        Me.ErgDatasBindingNavigator.Padding = New System.Windows.Forms.Padding(0)
        Me.ErgDatasBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.ErgDatasBindingNavigator.Size = New System.Drawing.Size(1214, 20)
        Me.ErgDatasBindingNavigator.TabIndex = 0
        Me.ErgDatasBindingNavigator.Text = "BindingNavigator1"
        Me.ErgDatasBindingNavigator.Visible = False
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(36, 17)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 17)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(36, 17)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(36, 17)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(36, 17)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 20)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(27, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 20)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(36, 17)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(36, 17)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 20)
        '
        'ErgDatasBindingNavigatorSaveItem
        '
        Me.ErgDatasBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ErgDatasBindingNavigatorSaveItem.Image = CType(resources.GetObject("ErgDatasBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.ErgDatasBindingNavigatorSaveItem.Name = "ErgDatasBindingNavigatorSaveItem"
        Me.ErgDatasBindingNavigatorSaveItem.Size = New System.Drawing.Size(36, 17)
        Me.ErgDatasBindingNavigatorSaveItem.Text = "Save Data"
        '
        'QuarotixDataSet
        '
        Me.QuarotixDataSet.DataSetName = "quarotixDataSet"
        Me.QuarotixDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.BlockSysIDTableAdapter = Nothing
        Me.TableAdapterManager1.LicenBank2018TableAdapter = Me.LicenBank2018TableAdapter
        Me.TableAdapterManager1.LisenseStockTableAdapter = Nothing
        Me.TableAdapterManager1.PublicMsgDataTableAdapter = Nothing
        Me.TableAdapterManager1.QuaroTixTableAdapter = Nothing
        Me.TableAdapterManager1.RegData2018TableAdapter = Me.RegData2018TableAdapter
        Me.TableAdapterManager1.TemplatesTableAdapter = Nothing
        Me.TableAdapterManager1.UpdateOrder = RetailPlus.quarotixDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'RegData2018TableAdapter
        '
        Me.RegData2018TableAdapter.ClearBeforeFill = True
        '
        'RegData2018BindingSource
        '
        Me.RegData2018BindingSource.DataMember = "RegData2018"
        Me.RegData2018BindingSource.DataSource = Me.QuarotixDataSet
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(RGOnlinePXDtLabel)
        Me.GroupBox1.Controls.Add(Me.RGOnlinePXDtDateTimePicker)
        Me.GroupBox1.Controls.Add(RegCDKeyLabel)
        Me.GroupBox1.Controls.Add(Me.LicenBank2018DataGridView)
        Me.GroupBox1.Controls.Add(Me.RegCDKeyTextBox)
        Me.GroupBox1.Controls.Add(RGCdKeyLabel)
        Me.GroupBox1.Controls.Add(Me.RegData2018DataGridView)
        Me.GroupBox1.Controls.Add(Me.RGCdKeyTextBox)
        Me.GroupBox1.Controls.Add(RGEmailLabel)
        Me.GroupBox1.Controls.Add(Me.RGEmailTextBox)
        Me.GroupBox1.Controls.Add(RegPermissionLabel)
        Me.GroupBox1.Controls.Add(Me.RegPermissionTextBox)
        Me.GroupBox1.Controls.Add(RegOnlineExpDateLabel)
        Me.GroupBox1.Controls.Add(Me.RegOnlineExpDateDateTimePicker)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox1.Controls.Add(LBCusT1Label)
        Me.GroupBox1.Controls.Add(Me.LBCusT1TextBox)
        Me.GroupBox1.Controls.Add(LBRegEmailIDLabel)
        Me.GroupBox1.Controls.Add(Me.LBRegEmailIDTextBox)
        Me.GroupBox1.Controls.Add(LBRegPCCodeLabel)
        Me.GroupBox1.Controls.Add(Me.LBRegPCCodeTextBox)
        Me.GroupBox1.Controls.Add(LBSoftPlanLabel)
        Me.GroupBox1.Controls.Add(Me.LBSoftPlanTextBox)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(LBSoftwareNameLabel)
        Me.GroupBox1.Controls.Add(Me.LBSoftwareNameTextBox)
        Me.GroupBox1.Controls.Add(LBExpiryDateLabel)
        Me.GroupBox1.Controls.Add(Me.LBExpiryDateDateTimePicker)
        Me.GroupBox1.Controls.Add(LBCDKeyStatusLabel)
        Me.GroupBox1.Controls.Add(Me.LBCDKeyStatusTextBox)
        Me.GroupBox1.Controls.Add(LBCDKeyLabel)
        Me.GroupBox1.Controls.Add(Me.LBCDKeyTextBox)
        Me.GroupBox1.Controls.Add(RegRegDateLabel)
        Me.GroupBox1.Controls.Add(RegSoftNameLabel)
        Me.GroupBox1.Controls.Add(Me.RegRegDateDateTimePicker)
        Me.GroupBox1.Controls.Add(RegSoftTypeLabel)
        Me.GroupBox1.Controls.Add(Me.RegSoftNameTextBox)
        Me.GroupBox1.Controls.Add(Me.RegSoftTypeTextBox)
        Me.GroupBox1.Controls.Add(RegSysIDLabel)
        Me.GroupBox1.Controls.Add(Me.RegSysIDTextBox)
        Me.GroupBox1.Location = New System.Drawing.Point(460, 37)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(187, 12)
        Me.GroupBox1.TabIndex = 44
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "GroupBox1"
        '
        'RGOnlinePXDtDateTimePicker
        '
        Me.RGOnlinePXDtDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ErgDatasBindingSource, "RGOnlinePXDt", True))
        Me.RGOnlinePXDtDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.RGOnlinePXDtDateTimePicker.Location = New System.Drawing.Point(126, 298)
        Me.RGOnlinePXDtDateTimePicker.Name = "RGOnlinePXDtDateTimePicker"
        Me.RGOnlinePXDtDateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.RGOnlinePXDtDateTimePicker.TabIndex = 40
        '
        'LicenBank2018DataGridView
        '
        Me.LicenBank2018DataGridView.AutoGenerateColumns = False
        Me.LicenBank2018DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LicenBank2018DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn45, Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn47, Me.DataGridViewTextBoxColumn48, Me.DataGridViewTextBoxColumn49, Me.DataGridViewTextBoxColumn50, Me.DataGridViewTextBoxColumn51, Me.DataGridViewTextBoxColumn52, Me.DataGridViewTextBoxColumn53, Me.DataGridViewTextBoxColumn54, Me.DataGridViewTextBoxColumn55, Me.DataGridViewTextBoxColumn56, Me.DataGridViewTextBoxColumn57, Me.DataGridViewTextBoxColumn58, Me.DataGridViewTextBoxColumn59, Me.DataGridViewTextBoxColumn60, Me.DataGridViewTextBoxColumn61})
        Me.LicenBank2018DataGridView.DataSource = Me.LicenBank2018BindingSource
        Me.LicenBank2018DataGridView.Location = New System.Drawing.Point(39, 454)
        Me.LicenBank2018DataGridView.Name = "LicenBank2018DataGridView"
        Me.LicenBank2018DataGridView.Size = New System.Drawing.Size(626, 75)
        Me.LicenBank2018DataGridView.TabIndex = 30
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "LBKey"
        Me.DataGridViewTextBoxColumn37.HeaderText = "LBKey"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        Me.DataGridViewTextBoxColumn37.ReadOnly = True
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "LBCDKey"
        Me.DataGridViewTextBoxColumn38.HeaderText = "LBCDKey"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "LBCDKeyStatus"
        Me.DataGridViewTextBoxColumn39.HeaderText = "LBCDKeyStatus"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "LBExpiryDate"
        Me.DataGridViewTextBoxColumn40.HeaderText = "LBExpiryDate"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "LBSoftwareName"
        Me.DataGridViewTextBoxColumn41.HeaderText = "LBSoftwareName"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "LBSoftPlan"
        Me.DataGridViewTextBoxColumn42.HeaderText = "LBSoftPlan"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "LBRegPCCode"
        Me.DataGridViewTextBoxColumn43.HeaderText = "LBRegPCCode"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "LBRegEmailID"
        Me.DataGridViewTextBoxColumn44.HeaderText = "LBRegEmailID"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "LBAutorizedDealer"
        Me.DataGridViewTextBoxColumn45.HeaderText = "LBAutorizedDealer"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.DataPropertyName = "LBNotes"
        Me.DataGridViewTextBoxColumn46.HeaderText = "LBNotes"
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "LBCusT1"
        Me.DataGridViewTextBoxColumn47.HeaderText = "LBCusT1"
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        '
        'DataGridViewTextBoxColumn48
        '
        Me.DataGridViewTextBoxColumn48.DataPropertyName = "LBCusT2"
        Me.DataGridViewTextBoxColumn48.HeaderText = "LBCusT2"
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.DataPropertyName = "LBCusT3"
        Me.DataGridViewTextBoxColumn49.HeaderText = "LBCusT3"
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        '
        'DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.DataPropertyName = "LBCusT4"
        Me.DataGridViewTextBoxColumn50.HeaderText = "LBCusT4"
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        '
        'DataGridViewTextBoxColumn51
        '
        Me.DataGridViewTextBoxColumn51.DataPropertyName = "LBCusT5"
        Me.DataGridViewTextBoxColumn51.HeaderText = "LBCusT5"
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        '
        'DataGridViewTextBoxColumn52
        '
        Me.DataGridViewTextBoxColumn52.DataPropertyName = "LBCusT6"
        Me.DataGridViewTextBoxColumn52.HeaderText = "LBCusT6"
        Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        '
        'DataGridViewTextBoxColumn53
        '
        Me.DataGridViewTextBoxColumn53.DataPropertyName = "LBCusT7"
        Me.DataGridViewTextBoxColumn53.HeaderText = "LBCusT7"
        Me.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53"
        '
        'DataGridViewTextBoxColumn54
        '
        Me.DataGridViewTextBoxColumn54.DataPropertyName = "LBCusT8"
        Me.DataGridViewTextBoxColumn54.HeaderText = "LBCusT8"
        Me.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54"
        '
        'DataGridViewTextBoxColumn55
        '
        Me.DataGridViewTextBoxColumn55.DataPropertyName = "LBCusT9"
        Me.DataGridViewTextBoxColumn55.HeaderText = "LBCusT9"
        Me.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
        '
        'DataGridViewTextBoxColumn56
        '
        Me.DataGridViewTextBoxColumn56.DataPropertyName = "LBCusT10"
        Me.DataGridViewTextBoxColumn56.HeaderText = "LBCusT10"
        Me.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56"
        '
        'DataGridViewTextBoxColumn57
        '
        Me.DataGridViewTextBoxColumn57.DataPropertyName = "LBCusD1"
        Me.DataGridViewTextBoxColumn57.HeaderText = "LBCusD1"
        Me.DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57"
        '
        'DataGridViewTextBoxColumn58
        '
        Me.DataGridViewTextBoxColumn58.DataPropertyName = "LBCusD2"
        Me.DataGridViewTextBoxColumn58.HeaderText = "LBCusD2"
        Me.DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58"
        '
        'DataGridViewTextBoxColumn59
        '
        Me.DataGridViewTextBoxColumn59.DataPropertyName = "LBCusD3"
        Me.DataGridViewTextBoxColumn59.HeaderText = "LBCusD3"
        Me.DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59"
        '
        'DataGridViewTextBoxColumn60
        '
        Me.DataGridViewTextBoxColumn60.DataPropertyName = "LBCusD4"
        Me.DataGridViewTextBoxColumn60.HeaderText = "LBCusD4"
        Me.DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60"
        '
        'DataGridViewTextBoxColumn61
        '
        Me.DataGridViewTextBoxColumn61.DataPropertyName = "LBCusD5"
        Me.DataGridViewTextBoxColumn61.HeaderText = "LBCusD5"
        Me.DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61"
        '
        'RegCDKeyTextBox
        '
        Me.RegCDKeyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RegData2018BindingSource, "RegCDKey", True))
        Me.RegCDKeyTextBox.Location = New System.Drawing.Point(126, 181)
        Me.RegCDKeyTextBox.Name = "RegCDKeyTextBox"
        Me.RegCDKeyTextBox.Size = New System.Drawing.Size(200, 20)
        Me.RegCDKeyTextBox.TabIndex = 39
        '
        'RegData2018DataGridView
        '
        Me.RegData2018DataGridView.AutoGenerateColumns = False
        Me.RegData2018DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.RegData2018DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36})
        Me.RegData2018DataGridView.DataSource = Me.RegData2018BindingSource
        Me.RegData2018DataGridView.Location = New System.Drawing.Point(40, 333)
        Me.RegData2018DataGridView.Name = "RegData2018DataGridView"
        Me.RegData2018DataGridView.Size = New System.Drawing.Size(626, 103)
        Me.RegData2018DataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "RegPKey"
        Me.DataGridViewTextBoxColumn1.HeaderText = "RegPKey"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "RegSysID"
        Me.DataGridViewTextBoxColumn2.HeaderText = "RegSysID"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "RegCDKey"
        Me.DataGridViewTextBoxColumn3.HeaderText = "RegCDKey"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "RegRegDate"
        Me.DataGridViewTextBoxColumn4.HeaderText = "RegRegDate"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "RegEmail"
        Me.DataGridViewTextBoxColumn5.HeaderText = "RegEmail"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "RegSoftName"
        Me.DataGridViewTextBoxColumn6.HeaderText = "RegSoftName"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "RegSoftType"
        Me.DataGridViewTextBoxColumn7.HeaderText = "RegSoftType"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "RegBusinessName"
        Me.DataGridViewTextBoxColumn8.HeaderText = "RegBusinessName"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "RegBusinessAddress"
        Me.DataGridViewTextBoxColumn9.HeaderText = "RegBusinessAddress"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "RegCountry"
        Me.DataGridViewTextBoxColumn10.HeaderText = "RegCountry"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "RegPhone"
        Me.DataGridViewTextBoxColumn11.HeaderText = "RegPhone"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "RegMobile"
        Me.DataGridViewTextBoxColumn12.HeaderText = "RegMobile"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "RegWebSite"
        Me.DataGridViewTextBoxColumn13.HeaderText = "RegWebSite"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "RegLastLoginDate"
        Me.DataGridViewTextBoxColumn14.HeaderText = "RegLastLoginDate"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "RegTotalUseCount"
        Me.DataGridViewTextBoxColumn15.HeaderText = "RegTotalUseCount"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "RegTotalLogins"
        Me.DataGridViewTextBoxColumn16.HeaderText = "RegTotalLogins"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "RegOnlineExpDate"
        Me.DataGridViewTextBoxColumn17.HeaderText = "RegOnlineExpDate"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "RegOfflineExpCount"
        Me.DataGridViewTextBoxColumn18.HeaderText = "RegOfflineExpCount"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "RegPermission"
        Me.DataGridViewTextBoxColumn19.HeaderText = "RegPermission"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "RegPersonnelMsg"
        Me.DataGridViewTextBoxColumn20.HeaderText = "RegPersonnelMsg"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "RegPublicMst"
        Me.DataGridViewTextBoxColumn21.HeaderText = "RegPublicMst"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "RegCust1"
        Me.DataGridViewTextBoxColumn22.HeaderText = "RegCust1"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "RegCust2"
        Me.DataGridViewTextBoxColumn23.HeaderText = "RegCust2"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "RegCust3"
        Me.DataGridViewTextBoxColumn24.HeaderText = "RegCust3"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "RegCust4"
        Me.DataGridViewTextBoxColumn25.HeaderText = "RegCust4"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "RegCust5"
        Me.DataGridViewTextBoxColumn26.HeaderText = "RegCust5"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "RegCust6"
        Me.DataGridViewTextBoxColumn27.HeaderText = "RegCust6"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "RegCust7"
        Me.DataGridViewTextBoxColumn28.HeaderText = "RegCust7"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "RegCust8"
        Me.DataGridViewTextBoxColumn29.HeaderText = "RegCust8"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "RegCust9"
        Me.DataGridViewTextBoxColumn30.HeaderText = "RegCust9"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "RegCust10"
        Me.DataGridViewTextBoxColumn31.HeaderText = "RegCust10"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "RegCusD1"
        Me.DataGridViewTextBoxColumn32.HeaderText = "RegCusD1"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "RegCusD2"
        Me.DataGridViewTextBoxColumn33.HeaderText = "RegCusD2"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "RegCusD3"
        Me.DataGridViewTextBoxColumn34.HeaderText = "RegCusD3"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "RegCusD4"
        Me.DataGridViewTextBoxColumn35.HeaderText = "RegCusD4"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "RegCusD5"
        Me.DataGridViewTextBoxColumn36.HeaderText = "RegCusD5"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        '
        'RGCdKeyTextBox
        '
        Me.RGCdKeyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ErgDatasBindingSource, "RGCdKey", True))
        Me.RGCdKeyTextBox.Location = New System.Drawing.Point(126, 272)
        Me.RGCdKeyTextBox.Name = "RGCdKeyTextBox"
        Me.RGCdKeyTextBox.Size = New System.Drawing.Size(200, 20)
        Me.RGCdKeyTextBox.TabIndex = 37
        '
        'RGEmailTextBox
        '
        Me.RGEmailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ErgDatasBindingSource, "RGEmail", True))
        Me.RGEmailTextBox.Location = New System.Drawing.Point(126, 246)
        Me.RGEmailTextBox.Name = "RGEmailTextBox"
        Me.RGEmailTextBox.Size = New System.Drawing.Size(200, 20)
        Me.RGEmailTextBox.TabIndex = 36
        '
        'RegPermissionTextBox
        '
        Me.RegPermissionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RegData2018BindingSource, "RegPermission", True))
        Me.RegPermissionTextBox.Location = New System.Drawing.Point(126, 155)
        Me.RegPermissionTextBox.Name = "RegPermissionTextBox"
        Me.RegPermissionTextBox.Size = New System.Drawing.Size(200, 20)
        Me.RegPermissionTextBox.TabIndex = 35
        '
        'RegOnlineExpDateDateTimePicker
        '
        Me.RegOnlineExpDateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.RegData2018BindingSource, "RegOnlineExpDate", True))
        Me.RegOnlineExpDateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.RegOnlineExpDateDateTimePicker.Location = New System.Drawing.Point(126, 79)
        Me.RegOnlineExpDateDateTimePicker.Name = "RegOnlineExpDateDateTimePicker"
        Me.RegOnlineExpDateDateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.RegOnlineExpDateDateTimePicker.TabIndex = 33
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(99, 33)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(131, 20)
        Me.DateTimePicker1.TabIndex = 31
        '
        'LBCusT1TextBox
        '
        Me.LBCusT1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LicenBank2018BindingSource, "LBCusT1", True))
        Me.LBCusT1TextBox.Location = New System.Drawing.Point(490, 211)
        Me.LBCusT1TextBox.Multiline = True
        Me.LBCusT1TextBox.Name = "LBCusT1TextBox"
        Me.LBCusT1TextBox.Size = New System.Drawing.Size(242, 77)
        Me.LBCusT1TextBox.TabIndex = 29
        '
        'LBRegEmailIDTextBox
        '
        Me.LBRegEmailIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LicenBank2018BindingSource, "LBRegEmailID", True))
        Me.LBRegEmailIDTextBox.Location = New System.Drawing.Point(490, 185)
        Me.LBRegEmailIDTextBox.Name = "LBRegEmailIDTextBox"
        Me.LBRegEmailIDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.LBRegEmailIDTextBox.TabIndex = 27
        '
        'LBRegPCCodeTextBox
        '
        Me.LBRegPCCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LicenBank2018BindingSource, "LBRegPCCode", True))
        Me.LBRegPCCodeTextBox.Location = New System.Drawing.Point(490, 159)
        Me.LBRegPCCodeTextBox.Name = "LBRegPCCodeTextBox"
        Me.LBRegPCCodeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.LBRegPCCodeTextBox.TabIndex = 25
        '
        'LBSoftPlanTextBox
        '
        Me.LBSoftPlanTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LicenBank2018BindingSource, "LBSoftPlan", True))
        Me.LBSoftPlanTextBox.Location = New System.Drawing.Point(490, 133)
        Me.LBSoftPlanTextBox.Name = "LBSoftPlanTextBox"
        Me.LBSoftPlanTextBox.Size = New System.Drawing.Size(100, 20)
        Me.LBSoftPlanTextBox.TabIndex = 23
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(6, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(54, 13)
        Me.Label1.TabIndex = 21
        Me.Label1.Text = "RetailPlus"
        '
        'LBSoftwareNameTextBox
        '
        Me.LBSoftwareNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LicenBank2018BindingSource, "LBSoftwareName", True))
        Me.LBSoftwareNameTextBox.Location = New System.Drawing.Point(490, 78)
        Me.LBSoftwareNameTextBox.Name = "LBSoftwareNameTextBox"
        Me.LBSoftwareNameTextBox.Size = New System.Drawing.Size(100, 20)
        Me.LBSoftwareNameTextBox.TabIndex = 20
        '
        'LBExpiryDateDateTimePicker
        '
        Me.LBExpiryDateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.LicenBank2018BindingSource, "LBExpiryDate", True))
        Me.LBExpiryDateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.LBExpiryDateDateTimePicker.Location = New System.Drawing.Point(490, 104)
        Me.LBExpiryDateDateTimePicker.Name = "LBExpiryDateDateTimePicker"
        Me.LBExpiryDateDateTimePicker.Size = New System.Drawing.Size(100, 20)
        Me.LBExpiryDateDateTimePicker.TabIndex = 18
        '
        'LBCDKeyStatusTextBox
        '
        Me.LBCDKeyStatusTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LicenBank2018BindingSource, "LBCDKeyStatus", True))
        Me.LBCDKeyStatusTextBox.Location = New System.Drawing.Point(490, 55)
        Me.LBCDKeyStatusTextBox.Name = "LBCDKeyStatusTextBox"
        Me.LBCDKeyStatusTextBox.Size = New System.Drawing.Size(100, 20)
        Me.LBCDKeyStatusTextBox.TabIndex = 16
        '
        'LBCDKeyTextBox
        '
        Me.LBCDKeyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LicenBank2018BindingSource, "LBCDKey", True))
        Me.LBCDKeyTextBox.Location = New System.Drawing.Point(490, 29)
        Me.LBCDKeyTextBox.Name = "LBCDKeyTextBox"
        Me.LBCDKeyTextBox.Size = New System.Drawing.Size(100, 20)
        Me.LBCDKeyTextBox.TabIndex = 14
        '
        'RegRegDateDateTimePicker
        '
        Me.RegRegDateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.RegData2018BindingSource, "RegRegDate", True))
        Me.RegRegDateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.RegRegDateDateTimePicker.Location = New System.Drawing.Point(126, 52)
        Me.RegRegDateDateTimePicker.Name = "RegRegDateDateTimePicker"
        Me.RegRegDateDateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.RegRegDateDateTimePicker.TabIndex = 5
        '
        'RegSoftNameTextBox
        '
        Me.RegSoftNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RegData2018BindingSource, "RegSoftName", True))
        Me.RegSoftNameTextBox.Location = New System.Drawing.Point(226, 22)
        Me.RegSoftNameTextBox.Name = "RegSoftNameTextBox"
        Me.RegSoftNameTextBox.Size = New System.Drawing.Size(100, 20)
        Me.RegSoftNameTextBox.TabIndex = 7
        '
        'RegSoftTypeTextBox
        '
        Me.RegSoftTypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RegData2018BindingSource, "RegSoftType", True))
        Me.RegSoftTypeTextBox.Location = New System.Drawing.Point(126, 107)
        Me.RegSoftTypeTextBox.Name = "RegSoftTypeTextBox"
        Me.RegSoftTypeTextBox.Size = New System.Drawing.Size(200, 20)
        Me.RegSoftTypeTextBox.TabIndex = 9
        '
        'RegSysIDTextBox
        '
        Me.RegSysIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RegData2018BindingSource, "RegSysID", True))
        Me.RegSysIDTextBox.Location = New System.Drawing.Point(126, 130)
        Me.RegSysIDTextBox.Name = "RegSysIDTextBox"
        Me.RegSysIDTextBox.Size = New System.Drawing.Size(200, 20)
        Me.RegSysIDTextBox.TabIndex = 1
        '
        'TabControl1
        '
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(397, 529)
        Me.TabControl1.TabIndex = 43
        Me.TabControl1.Visible = False
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.Controls.Add(Me.Label14)
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Controls.Add(RegWebSiteLabel)
        Me.TabPage1.Controls.Add(Me.RegWebSiteTextBox)
        Me.TabPage1.Controls.Add(RegMobileLabel)
        Me.TabPage1.Controls.Add(Me.RegMobileTextBox)
        Me.TabPage1.Controls.Add(RegPhoneLabel)
        Me.TabPage1.Controls.Add(Me.RegPhoneTextBox)
        Me.TabPage1.Controls.Add(RegCountryLabel)
        Me.TabPage1.Controls.Add(Me.RegCountryTextBox)
        Me.TabPage1.Controls.Add(RegBusinessAddressLabel)
        Me.TabPage1.Controls.Add(Me.RegBusinessAddressTextBox)
        Me.TabPage1.Controls.Add(RegBusinessNameLabel)
        Me.TabPage1.Controls.Add(Me.RegBusinessNameTextBox)
        Me.TabPage1.Controls.Add(Label3)
        Me.TabPage1.Controls.Add(Label4)
        Me.TabPage1.Controls.Add(Label5)
        Me.TabPage1.Controls.Add(Label6)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(389, 500)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Free Register"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(27, 339)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(334, 36)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "Free Register"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'RegWebSiteTextBox
        '
        Me.RegWebSiteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RegData2018BindingSource, "RegWebSite", True))
        Me.RegWebSiteTextBox.Location = New System.Drawing.Point(27, 304)
        Me.RegWebSiteTextBox.Name = "RegWebSiteTextBox"
        Me.RegWebSiteTextBox.Size = New System.Drawing.Size(334, 20)
        Me.RegWebSiteTextBox.TabIndex = 5
        '
        'RegMobileTextBox
        '
        Me.RegMobileTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RegData2018BindingSource, "RegMobile", True))
        Me.RegMobileTextBox.Location = New System.Drawing.Point(27, 263)
        Me.RegMobileTextBox.Name = "RegMobileTextBox"
        Me.RegMobileTextBox.Size = New System.Drawing.Size(334, 20)
        Me.RegMobileTextBox.TabIndex = 4
        '
        'RegPhoneTextBox
        '
        Me.RegPhoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RegData2018BindingSource, "RegPhone", True))
        Me.RegPhoneTextBox.Location = New System.Drawing.Point(27, 224)
        Me.RegPhoneTextBox.Name = "RegPhoneTextBox"
        Me.RegPhoneTextBox.Size = New System.Drawing.Size(334, 20)
        Me.RegPhoneTextBox.TabIndex = 3
        '
        'RegCountryTextBox
        '
        Me.RegCountryTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RegData2018BindingSource, "RegCountry", True))
        Me.RegCountryTextBox.Location = New System.Drawing.Point(27, 185)
        Me.RegCountryTextBox.Name = "RegCountryTextBox"
        Me.RegCountryTextBox.Size = New System.Drawing.Size(334, 20)
        Me.RegCountryTextBox.TabIndex = 2
        '
        'RegBusinessAddressTextBox
        '
        Me.RegBusinessAddressTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RegData2018BindingSource, "RegBusinessAddress", True))
        Me.RegBusinessAddressTextBox.Location = New System.Drawing.Point(27, 118)
        Me.RegBusinessAddressTextBox.Multiline = True
        Me.RegBusinessAddressTextBox.Name = "RegBusinessAddressTextBox"
        Me.RegBusinessAddressTextBox.Size = New System.Drawing.Size(334, 48)
        Me.RegBusinessAddressTextBox.TabIndex = 1
        '
        'RegBusinessNameTextBox
        '
        Me.RegBusinessNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RegData2018BindingSource, "RegBusinessName", True))
        Me.RegBusinessNameTextBox.Location = New System.Drawing.Point(27, 79)
        Me.RegBusinessNameTextBox.Name = "RegBusinessNameTextBox"
        Me.RegBusinessNameTextBox.Size = New System.Drawing.Size(334, 20)
        Me.RegBusinessNameTextBox.TabIndex = 0
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Label2)
        Me.TabPage2.Controls.Add(Me.RadioButton2)
        Me.TabPage2.Controls.Add(Me.RadioButton1)
        Me.TabPage2.Controls.Add(Me.Button2)
        Me.TabPage2.Controls.Add(RegWebSiteLabel1)
        Me.TabPage2.Controls.Add(Me.RegWebSiteTextBox1)
        Me.TabPage2.Controls.Add(RegMobileLabel1)
        Me.TabPage2.Controls.Add(Me.RegMobileTextBox1)
        Me.TabPage2.Controls.Add(RegPhoneLabel1)
        Me.TabPage2.Controls.Add(Me.RegPhoneTextBox1)
        Me.TabPage2.Controls.Add(RegCountryLabel1)
        Me.TabPage2.Controls.Add(Me.RegCountryTextBox1)
        Me.TabPage2.Controls.Add(RegBusinessAddressLabel1)
        Me.TabPage2.Controls.Add(Me.RegBusinessAddressTextBox1)
        Me.TabPage2.Controls.Add(RegBusinessNameLabel1)
        Me.TabPage2.Controls.Add(Me.RegBusinessNameTextBox1)
        Me.TabPage2.Controls.Add(Me.TextBox1)
        Me.TabPage2.Controls.Add(Me.RegEmailTextBox)
        Me.TabPage2.Controls.Add(RegEmailLabel)
        Me.TabPage2.Controls.Add(Label7)
        Me.TabPage2.Controls.Add(Label8)
        Me.TabPage2.Controls.Add(Label9)
        Me.TabPage2.Controls.Add(Label10)
        Me.TabPage2.Controls.Add(Label11)
        Me.TabPage2.Controls.Add(Label12)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(389, 500)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Register With Key"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(25, 35)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(256, 17)
        Me.RadioButton2.TabIndex = 15
        Me.RadioButton2.Text = "Re Registration (After Re-Install  The Application)"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Location = New System.Drawing.Point(25, 12)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(106, 17)
        Me.RadioButton1.TabIndex = 14
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "New Registration"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(28, 438)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(337, 46)
        Me.Button2.TabIndex = 15
        Me.Button2.Text = "Register"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'RegWebSiteTextBox1
        '
        Me.RegWebSiteTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RegData2018BindingSource, "RegWebSite", True))
        Me.RegWebSiteTextBox1.Location = New System.Drawing.Point(28, 404)
        Me.RegWebSiteTextBox1.Name = "RegWebSiteTextBox1"
        Me.RegWebSiteTextBox1.Size = New System.Drawing.Size(335, 20)
        Me.RegWebSiteTextBox1.TabIndex = 14
        '
        'RegMobileTextBox1
        '
        Me.RegMobileTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RegData2018BindingSource, "RegMobile", True))
        Me.RegMobileTextBox1.Location = New System.Drawing.Point(28, 364)
        Me.RegMobileTextBox1.Name = "RegMobileTextBox1"
        Me.RegMobileTextBox1.Size = New System.Drawing.Size(335, 20)
        Me.RegMobileTextBox1.TabIndex = 13
        '
        'RegPhoneTextBox1
        '
        Me.RegPhoneTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RegData2018BindingSource, "RegPhone", True))
        Me.RegPhoneTextBox1.Location = New System.Drawing.Point(28, 325)
        Me.RegPhoneTextBox1.Name = "RegPhoneTextBox1"
        Me.RegPhoneTextBox1.Size = New System.Drawing.Size(335, 20)
        Me.RegPhoneTextBox1.TabIndex = 12
        '
        'RegCountryTextBox1
        '
        Me.RegCountryTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RegData2018BindingSource, "RegCountry", True))
        Me.RegCountryTextBox1.Location = New System.Drawing.Point(28, 286)
        Me.RegCountryTextBox1.Name = "RegCountryTextBox1"
        Me.RegCountryTextBox1.Size = New System.Drawing.Size(335, 20)
        Me.RegCountryTextBox1.TabIndex = 11
        '
        'RegBusinessAddressTextBox1
        '
        Me.RegBusinessAddressTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RegData2018BindingSource, "RegBusinessAddress", True))
        Me.RegBusinessAddressTextBox1.Location = New System.Drawing.Point(28, 208)
        Me.RegBusinessAddressTextBox1.Multiline = True
        Me.RegBusinessAddressTextBox1.Name = "RegBusinessAddressTextBox1"
        Me.RegBusinessAddressTextBox1.Size = New System.Drawing.Size(335, 60)
        Me.RegBusinessAddressTextBox1.TabIndex = 10
        '
        'RegBusinessNameTextBox1
        '
        Me.RegBusinessNameTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RegData2018BindingSource, "RegBusinessName", True))
        Me.RegBusinessNameTextBox1.Location = New System.Drawing.Point(28, 165)
        Me.RegBusinessNameTextBox1.Name = "RegBusinessNameTextBox1"
        Me.RegBusinessNameTextBox1.Size = New System.Drawing.Size(335, 20)
        Me.RegBusinessNameTextBox1.TabIndex = 9
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.PeachPuff
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(26, 78)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(337, 22)
        Me.TextBox1.TabIndex = 7
        '
        'RegEmailTextBox
        '
        Me.RegEmailTextBox.BackColor = System.Drawing.Color.PeachPuff
        Me.RegEmailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RegData2018BindingSource, "RegEmail", True))
        Me.RegEmailTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RegEmailTextBox.Location = New System.Drawing.Point(26, 121)
        Me.RegEmailTextBox.Name = "RegEmailTextBox"
        Me.RegEmailTextBox.Size = New System.Drawing.Size(337, 22)
        Me.RegEmailTextBox.TabIndex = 8
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(60, 225)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(279, 22)
        Me.Label13.TabIndex = 45
        Me.Label13.Text = "Do You Have Registration Key ?"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(80, 273)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(111, 39)
        Me.Button3.TabIndex = 46
        Me.Button3.Text = "Yes. I Have"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(197, 273)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(111, 39)
        Me.Button4.TabIndex = 47
        Me.Button4.Text = "No. I Dont Have"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Teal
        Me.Label14.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label14.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(3, 3)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(383, 39)
        Me.Label14.TabIndex = 21
        Me.Label14.Text = "Register Free Version"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RegisterApp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(420, 547)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ErgDatasBindingNavigator)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "RegisterApp"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RegisterApp"
        CType(Me.RPDataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErgDatasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErgDatasBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ErgDatasBindingNavigator.ResumeLayout(False)
        Me.ErgDatasBindingNavigator.PerformLayout()
        CType(Me.QuarotixDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LicenBank2018BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RegData2018BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.LicenBank2018DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RegData2018DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RPDataDataSet As RetailPlus.RPDataDataSet
    Friend WithEvents ErgDatasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ErgDatasTableAdapter As RetailPlus.RPDataDataSetTableAdapters.ErgDatasTableAdapter
    Friend WithEvents TableAdapterManager As RetailPlus.RPDataDataSetTableAdapters.TableAdapterManager
    Friend WithEvents ErgDatasBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents ErgDatasBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents QuarotixDataSet As RetailPlus.quarotixDataSet
    Friend WithEvents LicenBank2018BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LicenBank2018TableAdapter As RetailPlus.quarotixDataSetTableAdapters.LicenBank2018TableAdapter
    Friend WithEvents TableAdapterManager1 As RetailPlus.quarotixDataSetTableAdapters.TableAdapterManager
    Friend WithEvents RegData2018TableAdapter As RetailPlus.quarotixDataSetTableAdapters.RegData2018TableAdapter
    Friend WithEvents RegData2018BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RGOnlinePXDtDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents LicenBank2018DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn37 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn38 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn39 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn40 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn41 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn42 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn43 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn44 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn45 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn46 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn47 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn48 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn49 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn50 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn51 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn52 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn53 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn54 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn55 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn56 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn57 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn58 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn59 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn60 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn61 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RegCDKeyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RegData2018DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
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
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn34 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn35 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn36 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RGCdKeyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RGEmailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RegPermissionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RegOnlineExpDateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents LBCusT1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents LBRegEmailIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LBRegPCCodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LBSoftPlanTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LBSoftwareNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LBExpiryDateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents LBCDKeyStatusTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LBCDKeyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RegRegDateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents RegSoftNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RegSoftTypeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RegSysIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents RegWebSiteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RegMobileTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RegPhoneTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RegCountryTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RegBusinessAddressTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RegBusinessNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents RegWebSiteTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents RegMobileTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents RegPhoneTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents RegCountryTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents RegBusinessAddressTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents RegBusinessNameTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents RegEmailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
End Class
