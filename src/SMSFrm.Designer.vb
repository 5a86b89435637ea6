<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SMSFrm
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
        Dim CusTxt01Label As System.Windows.Forms.Label
        Dim UserName As System.Windows.Forms.Label
        Dim CusTxt03Label As System.Windows.Forms.Label
        Dim LedgerNameLabel As System.Windows.Forms.Label
        Dim LedgerTct02Label As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SMSFrm))
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Brouser = New System.Windows.Forms.WebBrowser()
        Me.MSGTXT = New System.Windows.Forms.TextBox()
        Me.RPDataDataSet = New RetailPlus.RPDataDataSet()
        Me.ApplicationSettingsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ApplicationSettingsTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.ApplicationSettingsTableAdapter()
        Me.TableAdapterManager = New RetailPlus.RPDataDataSetTableAdapters.TableAdapterManager()
        Me.ApplicationSettingsBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.ApplicationSettingsBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.CusTxt01TextBox = New System.Windows.Forms.TextBox()
        Me.CusTxt02TextBox = New System.Windows.Forms.TextBox()
        Me.CusTxt03TextBox = New System.Windows.Forms.TextBox()
        Me.LedgerNamesMasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LedgerNamesMasterTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.LedgerNamesMasterTableAdapter()
        Me.LedgerNameTextBox = New System.Windows.Forms.TextBox()
        Me.LedgerTct02TextBox = New System.Windows.Forms.TextBox()
        Me.zzz = New System.Windows.Forms.Panel()
        Me.LEDName = New System.Windows.Forms.ComboBox()
        Me.SettingsBtn = New System.Windows.Forms.Button()
        Me.SMSBtn = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.TittleHead = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.AutoSendTimer = New System.Windows.Forms.Timer(Me.components)
        CusTxt01Label = New System.Windows.Forms.Label()
        UserName = New System.Windows.Forms.Label()
        CusTxt03Label = New System.Windows.Forms.Label()
        LedgerNameLabel = New System.Windows.Forms.Label()
        LedgerTct02Label = New System.Windows.Forms.Label()
        CType(Me.RPDataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ApplicationSettingsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ApplicationSettingsBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ApplicationSettingsBindingNavigator.SuspendLayout()
        CType(Me.LedgerNamesMasterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.zzz.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'CusTxt01Label
        '
        CusTxt01Label.AutoSize = True
        CusTxt01Label.Location = New System.Drawing.Point(12, 19)
        CusTxt01Label.Name = "CusTxt01Label"
        CusTxt01Label.Size = New System.Drawing.Size(274, 13)
        CusTxt01Label.TabIndex = 10
        CusTxt01Label.Text = "API Link -- Eg  : -  https://www.sms.net/api/?username="
        '
        'UserName
        '
        UserName.AutoSize = True
        UserName.Location = New System.Drawing.Point(13, 68)
        UserName.Name = "UserName"
        UserName.Size = New System.Drawing.Size(57, 13)
        UserName.TabIndex = 12
        UserName.Text = "UserName"
        '
        'CusTxt03Label
        '
        CusTxt03Label.AutoSize = True
        CusTxt03Label.Location = New System.Drawing.Point(13, 113)
        CusTxt03Label.Name = "CusTxt03Label"
        CusTxt03Label.Size = New System.Drawing.Size(53, 13)
        CusTxt03Label.TabIndex = 14
        CusTxt03Label.Text = "Password"
        '
        'LedgerNameLabel
        '
        LedgerNameLabel.AutoSize = True
        LedgerNameLabel.Location = New System.Drawing.Point(725, 217)
        LedgerNameLabel.Name = "LedgerNameLabel"
        LedgerNameLabel.Size = New System.Drawing.Size(74, 13)
        LedgerNameLabel.TabIndex = 15
        LedgerNameLabel.Text = "Ledger Name:"
        '
        'LedgerTct02Label
        '
        LedgerTct02Label.AutoSize = True
        LedgerTct02Label.Location = New System.Drawing.Point(725, 255)
        LedgerTct02Label.Name = "LedgerTct02Label"
        LedgerTct02Label.Size = New System.Drawing.Size(74, 13)
        LedgerTct02Label.TabIndex = 18
        LedgerTct02Label.Text = "Ledger Tct02:"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(728, 337)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(257, 83)
        Me.TextBox1.TabIndex = 1
        '
        'Brouser
        '
        Me.Brouser.Location = New System.Drawing.Point(3, 4)
        Me.Brouser.MinimumSize = New System.Drawing.Size(20, 20)
        Me.Brouser.Name = "Brouser"
        Me.Brouser.Size = New System.Drawing.Size(208, 40)
        Me.Brouser.TabIndex = 2
        '
        'MSGTXT
        '
        Me.MSGTXT.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MSGTXT.Location = New System.Drawing.Point(8, 60)
        Me.MSGTXT.Multiline = True
        Me.MSGTXT.Name = "MSGTXT"
        Me.MSGTXT.Size = New System.Drawing.Size(165, 167)
        Me.MSGTXT.TabIndex = 6
        Me.MSGTXT.Text = "HelloWorld"
        '
        'RPDataDataSet
        '
        Me.RPDataDataSet.DataSetName = "RPDataDataSet"
        Me.RPDataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ApplicationSettingsBindingSource
        '
        Me.ApplicationSettingsBindingSource.DataMember = "ApplicationSettings"
        Me.ApplicationSettingsBindingSource.DataSource = Me.RPDataDataSet
        '
        'ApplicationSettingsTableAdapter
        '
        Me.ApplicationSettingsTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.ACGroupMasterTableAdapter = Nothing
        Me.TableAdapterManager.ApplicationSettingsTableAdapter = Me.ApplicationSettingsTableAdapter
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
        'ApplicationSettingsBindingNavigator
        '
        Me.ApplicationSettingsBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.ApplicationSettingsBindingNavigator.BindingSource = Me.ApplicationSettingsBindingSource
        Me.ApplicationSettingsBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.ApplicationSettingsBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.ApplicationSettingsBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.ApplicationSettingsBindingNavigatorSaveItem})
        Me.ApplicationSettingsBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.ApplicationSettingsBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.ApplicationSettingsBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.ApplicationSettingsBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.ApplicationSettingsBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.ApplicationSettingsBindingNavigator.Name = "ApplicationSettingsBindingNavigator"
        Me.ApplicationSettingsBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.ApplicationSettingsBindingNavigator.Size = New System.Drawing.Size(1144, 25)
        Me.ApplicationSettingsBindingNavigator.TabIndex = 9
        Me.ApplicationSettingsBindingNavigator.Text = "BindingNavigator1"
        Me.ApplicationSettingsBindingNavigator.Visible = False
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
        'ApplicationSettingsBindingNavigatorSaveItem
        '
        Me.ApplicationSettingsBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ApplicationSettingsBindingNavigatorSaveItem.Image = CType(resources.GetObject("ApplicationSettingsBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.ApplicationSettingsBindingNavigatorSaveItem.Name = "ApplicationSettingsBindingNavigatorSaveItem"
        Me.ApplicationSettingsBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.ApplicationSettingsBindingNavigatorSaveItem.Text = "Save Data"
        '
        'CusTxt01TextBox
        '
        Me.CusTxt01TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ApplicationSettingsBindingSource, "CusTxt01", True))
        Me.CusTxt01TextBox.Location = New System.Drawing.Point(15, 35)
        Me.CusTxt01TextBox.Name = "CusTxt01TextBox"
        Me.CusTxt01TextBox.Size = New System.Drawing.Size(373, 20)
        Me.CusTxt01TextBox.TabIndex = 11
        '
        'CusTxt02TextBox
        '
        Me.CusTxt02TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ApplicationSettingsBindingSource, "CusTxt02", True))
        Me.CusTxt02TextBox.Location = New System.Drawing.Point(15, 84)
        Me.CusTxt02TextBox.Name = "CusTxt02TextBox"
        Me.CusTxt02TextBox.Size = New System.Drawing.Size(373, 20)
        Me.CusTxt02TextBox.TabIndex = 13
        '
        'CusTxt03TextBox
        '
        Me.CusTxt03TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ApplicationSettingsBindingSource, "CusTxt03", True))
        Me.CusTxt03TextBox.Location = New System.Drawing.Point(16, 129)
        Me.CusTxt03TextBox.Name = "CusTxt03TextBox"
        Me.CusTxt03TextBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.CusTxt03TextBox.Size = New System.Drawing.Size(372, 20)
        Me.CusTxt03TextBox.TabIndex = 15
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
        'LedgerNameTextBox
        '
        Me.LedgerNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerNamesMasterBindingSource, "LedgerName", True))
        Me.LedgerNameTextBox.Location = New System.Drawing.Point(696, 152)
        Me.LedgerNameTextBox.Name = "LedgerNameTextBox"
        Me.LedgerNameTextBox.Size = New System.Drawing.Size(165, 20)
        Me.LedgerNameTextBox.TabIndex = 16
        '
        'LedgerTct02TextBox
        '
        Me.LedgerTct02TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerNamesMasterBindingSource, "LedgerTct02", True))
        Me.LedgerTct02TextBox.Location = New System.Drawing.Point(8, 259)
        Me.LedgerTct02TextBox.Name = "LedgerTct02TextBox"
        Me.LedgerTct02TextBox.Size = New System.Drawing.Size(165, 20)
        Me.LedgerTct02TextBox.TabIndex = 19
        '
        'zzz
        '
        Me.zzz.BackColor = System.Drawing.Color.White
        Me.zzz.Controls.Add(Me.LEDName)
        Me.zzz.Controls.Add(Me.Brouser)
        Me.zzz.Controls.Add(Me.SettingsBtn)
        Me.zzz.Controls.Add(Me.SMSBtn)
        Me.zzz.Controls.Add(Me.MSGTXT)
        Me.zzz.Controls.Add(Me.LedgerTct02TextBox)
        Me.zzz.Location = New System.Drawing.Point(139, 95)
        Me.zzz.Name = "zzz"
        Me.zzz.Size = New System.Drawing.Size(183, 325)
        Me.zzz.TabIndex = 21
        '
        'LEDName
        '
        Me.LEDName.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.LEDName.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.LEDName.DataSource = Me.LedgerNamesMasterBindingSource
        Me.LEDName.DisplayMember = "LedgerName"
        Me.LEDName.FormattingEnabled = True
        Me.LEDName.Location = New System.Drawing.Point(8, 233)
        Me.LEDName.Name = "LEDName"
        Me.LEDName.Size = New System.Drawing.Size(165, 21)
        Me.LEDName.TabIndex = 335
        '
        'SettingsBtn
        '
        Me.SettingsBtn.BackColor = System.Drawing.Color.Teal
        Me.SettingsBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SettingsBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.SettingsBtn.FlatAppearance.BorderSize = 0
        Me.SettingsBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.SettingsBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.SettingsBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SettingsBtn.Font = New System.Drawing.Font("Arial", 14.0!)
        Me.SettingsBtn.ForeColor = System.Drawing.Color.White
        Me.SettingsBtn.Image = CType(resources.GetObject("SettingsBtn.Image"), System.Drawing.Image)
        Me.SettingsBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SettingsBtn.Location = New System.Drawing.Point(130, 285)
        Me.SettingsBtn.Name = "SettingsBtn"
        Me.SettingsBtn.Size = New System.Drawing.Size(43, 31)
        Me.SettingsBtn.TabIndex = 332
        Me.SettingsBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SettingsBtn.UseVisualStyleBackColor = False
        '
        'SMSBtn
        '
        Me.SMSBtn.BackColor = System.Drawing.Color.Teal
        Me.SMSBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SMSBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.SMSBtn.FlatAppearance.BorderSize = 0
        Me.SMSBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.SMSBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.SMSBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SMSBtn.Font = New System.Drawing.Font("Arial", 14.0!)
        Me.SMSBtn.ForeColor = System.Drawing.Color.White
        Me.SMSBtn.Image = CType(resources.GetObject("SMSBtn.Image"), System.Drawing.Image)
        Me.SMSBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SMSBtn.Location = New System.Drawing.Point(8, 285)
        Me.SMSBtn.Name = "SMSBtn"
        Me.SMSBtn.Size = New System.Drawing.Size(116, 31)
        Me.SMSBtn.TabIndex = 331
        Me.SMSBtn.Text = "        Send "
        Me.SMSBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SMSBtn.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Teal
        Me.Panel2.Controls.Add(Me.Button5)
        Me.Panel2.Controls.Add(Me.TittleHead)
        Me.Panel2.Controls.Add(Me.Button4)
        Me.Panel2.Location = New System.Drawing.Point(-2, -2)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(453, 45)
        Me.Panel2.TabIndex = 171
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
        Me.Button5.Location = New System.Drawing.Point(4, 4)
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
        Me.TittleHead.Location = New System.Drawing.Point(51, 12)
        Me.TittleHead.Name = "TittleHead"
        Me.TittleHead.Size = New System.Drawing.Size(109, 24)
        Me.TittleHead.TabIndex = 46
        Me.TittleHead.Text = "Send SMS"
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
        Me.Button4.Location = New System.Drawing.Point(351, 0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(102, 45)
        Me.Button4.TabIndex = 41
        Me.Button4.Text = "X"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(12, 23)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(424, 505)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 172
        Me.PictureBox1.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.CusTxt03TextBox)
        Me.Panel1.Controls.Add(Me.CusTxt01TextBox)
        Me.Panel1.Controls.Add(CusTxt01Label)
        Me.Panel1.Controls.Add(Me.CusTxt02TextBox)
        Me.Panel1.Controls.Add(UserName)
        Me.Panel1.Controls.Add(CusTxt03Label)
        Me.Panel1.Location = New System.Drawing.Point(20, 101)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(407, 209)
        Me.Panel1.TabIndex = 173
        Me.Panel1.Visible = False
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
        Me.Button1.Font = New System.Drawing.Font("Arial", 14.0!)
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(272, 159)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(116, 31)
        Me.Button1.TabIndex = 332
        Me.Button1.Text = "        Save"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = False
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape2.BorderColor = System.Drawing.Color.Teal
        Me.RectangleShape2.BorderWidth = 6
        Me.RectangleShape2.Location = New System.Drawing.Point(626, 242)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(36, 44)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(451, 537)
        Me.ShapeContainer1.TabIndex = 174
        Me.ShapeContainer1.TabStop = False
        '
        'AutoSendTimer
        '
        Me.AutoSendTimer.Interval = 200
        '
        'SMSFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(451, 537)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.LedgerNameTextBox)
        Me.Controls.Add(Me.zzz)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(LedgerTct02Label)
        Me.Controls.Add(LedgerNameLabel)
        Me.Controls.Add(Me.ApplicationSettingsBindingNavigator)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "SMSFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SMSFrm"
        CType(Me.RPDataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ApplicationSettingsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ApplicationSettingsBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ApplicationSettingsBindingNavigator.ResumeLayout(False)
        Me.ApplicationSettingsBindingNavigator.PerformLayout()
        CType(Me.LedgerNamesMasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.zzz.ResumeLayout(False)
        Me.zzz.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Brouser As System.Windows.Forms.WebBrowser
    Friend WithEvents MSGTXT As System.Windows.Forms.TextBox
    Friend WithEvents RPDataDataSet As RetailPlus.RPDataDataSet
    Friend WithEvents ApplicationSettingsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ApplicationSettingsTableAdapter As RetailPlus.RPDataDataSetTableAdapters.ApplicationSettingsTableAdapter
    Friend WithEvents TableAdapterManager As RetailPlus.RPDataDataSetTableAdapters.TableAdapterManager
    Friend WithEvents ApplicationSettingsBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents ApplicationSettingsBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents CusTxt01TextBox As System.Windows.Forms.TextBox
    Friend WithEvents CusTxt02TextBox As System.Windows.Forms.TextBox
    Friend WithEvents CusTxt03TextBox As System.Windows.Forms.TextBox
    Friend WithEvents LedgerNamesMasterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LedgerNamesMasterTableAdapter As RetailPlus.RPDataDataSetTableAdapters.LedgerNamesMasterTableAdapter
    Friend WithEvents LedgerNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LedgerTct02TextBox As System.Windows.Forms.TextBox
    Friend WithEvents zzz As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents TittleHead As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents SMSBtn As Button
    Friend WithEvents SettingsBtn As Button
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Button1 As Button
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LEDName As ComboBox
    Friend WithEvents AutoSendTimer As Timer
End Class
