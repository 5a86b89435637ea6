Partial Class UserAccountFrm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim SingUserNameLabel As System.Windows.Forms.Label
        Dim SingUserPassLabel As System.Windows.Forms.Label
        Dim SingUserNameLabel1 As System.Windows.Forms.Label
        Dim LedUserLabel As System.Windows.Forms.Label
        Dim MUserLabel As System.Windows.Forms.Label
        Dim MSUserLabel As System.Windows.Forms.Label
        Dim PRUserLabel As System.Windows.Forms.Label
        Dim UserNameLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UserAccountFrm))
        Dim DataGridViewCellStyle49 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle50 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle51 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle52 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.UserPermissionsBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.UserPermissionsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.UserPermissionsBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.ViewReport = New System.Windows.Forms.Button()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.UserSingleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.ViewPermissionclose = New System.Windows.Forms.TextBox()
        Me.UserPermissionsDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.PerPrint = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.PerSettings = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.UserNameTextBox = New System.Windows.Forms.TextBox()
        Me.UserPermissionsBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.UserPermissionsDataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SingUserNameTextBox1 = New System.Windows.Forms.TextBox()
        Me.USRCount = New System.Windows.Forms.TextBox()
        Me.PRUserTextBox = New System.Windows.Forms.TextBox()
        Me.PmrRcptMainBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PRCount = New System.Windows.Forms.TextBox()
        Me.MSUserTextBox = New System.Windows.Forms.TextBox()
        Me.MainSingleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MSCount = New System.Windows.Forms.TextBox()
        Me.MUserTextBox = New System.Windows.Forms.TextBox()
        Me.MainBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MainCount = New System.Windows.Forms.TextBox()
        Me.LedCount = New System.Windows.Forms.TextBox()
        Me.LedUserTextBox = New System.Windows.Forms.TextBox()
        Me.LedgerMasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PmrRcptMainDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MainSingleDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MainDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedgerMasterDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.SingUserPassTextBox = New System.Windows.Forms.TextBox()
        Me.SingUserNameTextBox = New System.Windows.Forms.TextBox()
        Me.UserSingleDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.UserPermissionsTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.UserPermissionsTableAdapter()
        Me.TableAdapterManager = New RetailPlus.RPDataDataSetTableAdapters.TableAdapterManager()
        Me.UserSingleTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.UserSingleTableAdapter()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.HeddNameLabel = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LedgerMasterTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.LedgerMasterTableAdapter()
        Me.MainTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.MainTableAdapter()
        Me.MainSingleTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.MainSingleTableAdapter()
        Me.PmrRcptMainTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.PmrRcptMainTableAdapter()
        Me.ViewPerTimer = New System.Windows.Forms.Timer(Me.components)
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.RefreshBtn = New System.Windows.Forms.Button()
        Me.EditBtn = New System.Windows.Forms.Button()
        Me.NewBtn = New System.Windows.Forms.Button()
        Me.HomeBtn = New System.Windows.Forms.Button()
        SingUserNameLabel = New System.Windows.Forms.Label()
        SingUserPassLabel = New System.Windows.Forms.Label()
        SingUserNameLabel1 = New System.Windows.Forms.Label()
        LedUserLabel = New System.Windows.Forms.Label()
        MUserLabel = New System.Windows.Forms.Label()
        MSUserLabel = New System.Windows.Forms.Label()
        PRUserLabel = New System.Windows.Forms.Label()
        UserNameLabel = New System.Windows.Forms.Label()
        CType(Me.UserPermissionsBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UserPermissionsBindingNavigator.SuspendLayout()
        CType(Me.UserPermissionsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RPDataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.UserSingleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.UserPermissionsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.UserPermissionsBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UserPermissionsDataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PmrRcptMainBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainSingleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerMasterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PmrRcptMainDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainSingleDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerMasterDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UserSingleDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.SuspendLayout()
        'SingUserNameLabel
        SingUserNameLabel.AutoSize = True
        SingUserNameLabel.Location = New System.Drawing.Point(274, 175)
        SingUserNameLabel.Name = "SingUserNameLabel"
        SingUserNameLabel.Size = New System.Drawing.Size(63, 13)
        SingUserNameLabel.TabIndex = 0
        SingUserNameLabel.Text = "User Name:"
        'SingUserPassLabel
        SingUserPassLabel.AutoSize = True
        SingUserPassLabel.Location = New System.Drawing.Point(276, 221)
        SingUserPassLabel.Name = "SingUserPassLabel"
        SingUserPassLabel.Size = New System.Drawing.Size(56, 13)
        SingUserPassLabel.TabIndex = 2
        SingUserPassLabel.Text = "Password:"
        'SingUserNameLabel1
        SingUserNameLabel1.AutoSize = True
        SingUserNameLabel1.Location = New System.Drawing.Point(369, 242)
        SingUserNameLabel1.Name = "SingUserNameLabel1"
        SingUserNameLabel1.Size = New System.Drawing.Size(87, 13)
        SingUserNameLabel1.TabIndex = 4
        SingUserNameLabel1.Text = "Sing User Name:"
        'LedUserLabel
        LedUserLabel.AutoSize = True
        LedUserLabel.Location = New System.Drawing.Point(17, 15)
        LedUserLabel.Name = "LedUserLabel"
        LedUserLabel.Size = New System.Drawing.Size(53, 13)
        LedUserLabel.TabIndex = 11
        LedUserLabel.Text = "Led User:"
        'MUserLabel
        MUserLabel.AutoSize = True
        MUserLabel.Location = New System.Drawing.Point(227, 15)
        MUserLabel.Name = "MUserLabel"
        MUserLabel.Size = New System.Drawing.Size(41, 13)
        MUserLabel.TabIndex = 16
        MUserLabel.Text = "MUser:"
        'MSUserLabel
        MSUserLabel.AutoSize = True
        MSUserLabel.Location = New System.Drawing.Point(391, 15)
        MSUserLabel.Name = "MSUserLabel"
        MSUserLabel.Size = New System.Drawing.Size(48, 13)
        MSUserLabel.TabIndex = 19
        MSUserLabel.Text = "MSUser:"
        'PRUserLabel
        PRUserLabel.AutoSize = True
        PRUserLabel.Location = New System.Drawing.Point(23, 102)
        PRUserLabel.Name = "PRUserLabel"
        PRUserLabel.Size = New System.Drawing.Size(47, 13)
        PRUserLabel.TabIndex = 22
        PRUserLabel.Text = "PRUser:"
        'UserNameLabel
        UserNameLabel.AutoSize = True
        UserNameLabel.Location = New System.Drawing.Point(240, 111)
        UserNameLabel.Name = "UserNameLabel"
        UserNameLabel.Size = New System.Drawing.Size(63, 13)
        UserNameLabel.TabIndex = 25
        UserNameLabel.Text = "User Name:"
        'UserPermissionsBindingNavigator
        Me.UserPermissionsBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.UserPermissionsBindingNavigator.BindingSource = Me.UserPermissionsBindingSource
        Me.UserPermissionsBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.UserPermissionsBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.UserPermissionsBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.UserPermissionsBindingNavigatorSaveItem})
        Me.UserPermissionsBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.UserPermissionsBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.UserPermissionsBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.UserPermissionsBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.UserPermissionsBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.UserPermissionsBindingNavigator.Name = "UserPermissionsBindingNavigator"
        Me.UserPermissionsBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.UserPermissionsBindingNavigator.Size = New System.Drawing.Size(930, 25)
        Me.UserPermissionsBindingNavigator.TabIndex = 0
        Me.UserPermissionsBindingNavigator.Text = "BindingNavigator1"
        Me.UserPermissionsBindingNavigator.Visible = False
        'BindingNavigatorAddNewItem
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        'UserPermissionsBindingSource
        Me.UserPermissionsBindingSource.DataMember = "UserPermissions"
        Me.UserPermissionsBindingSource.DataSource = Me.RPDataDataSet
        'RPDataDataSet
        Me.RPDataDataSet.DataSetName = "RPDataDataSet"
        Me.RPDataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        'BindingNavigatorCountItem
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        'BindingNavigatorDeleteItem
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        'BindingNavigatorMoveFirstItem
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        'BindingNavigatorMovePreviousItem
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        'BindingNavigatorSeparator
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        'BindingNavigatorPositionItem
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        'BindingNavigatorSeparator1
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        'BindingNavigatorMoveNextItem
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        'BindingNavigatorMoveLastItem
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        'BindingNavigatorSeparator2
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        'UserPermissionsBindingNavigatorSaveItem
        Me.UserPermissionsBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.UserPermissionsBindingNavigatorSaveItem.Image = CType(resources.GetObject("UserPermissionsBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.UserPermissionsBindingNavigatorSaveItem.Name = "UserPermissionsBindingNavigatorSaveItem"
        Me.UserPermissionsBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.UserPermissionsBindingNavigatorSaveItem.Text = "Save Data"
        'TextBox1
        Me.TextBox1.Location = New System.Drawing.Point(282, 158)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(273, 20)
        Me.TextBox1.TabIndex = 2
        'TextBox2
        Me.TextBox2.Location = New System.Drawing.Point(282, 212)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBox2.Size = New System.Drawing.Size(273, 20)
        Me.TextBox2.TabIndex = 3
        'TabControl1
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(185, 21)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(858, 475)
        Me.TabControl1.TabIndex = 5
        'TabPage2
        Me.TabPage2.Controls.Add(Me.ViewReport)
        Me.TabPage2.Controls.Add(Me.ListBox1)
        Me.TabPage2.Controls.Add(Me.Panel4)
        Me.TabPage2.Controls.Add(Me.UserPermissionsDataGridView)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(850, 446)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "User Permissions"
        Me.TabPage2.UseVisualStyleBackColor = True
        'ViewReport
        Me.ViewReport.BackColor = System.Drawing.Color.Teal
        Me.ViewReport.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ViewReport.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ViewReport.FlatAppearance.BorderSize = 0
        Me.ViewReport.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.ViewReport.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.ViewReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ViewReport.Font = New System.Drawing.Font("Arial", 15.75!)
        Me.ViewReport.ForeColor = System.Drawing.Color.White
        Me.ViewReport.Location = New System.Drawing.Point(4, 397)
        Me.ViewReport.Name = "ViewReport"
        Me.ViewReport.Size = New System.Drawing.Size(258, 42)
        Me.ViewReport.TabIndex = 202
        Me.ViewReport.Text = "Save"
        Me.ViewReport.UseVisualStyleBackColor = False
        'ListBox1
        Me.ListBox1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ListBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListBox1.DataSource = Me.UserSingleBindingSource
        Me.ListBox1.DisplayMember = "SingUserName"
        Me.ListBox1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 18
        Me.ListBox1.Location = New System.Drawing.Point(6, 13)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(255, 378)
        Me.ListBox1.TabIndex = 324
        'UserSingleBindingSource
        Me.UserSingleBindingSource.DataMember = "UserSingle"
        Me.UserSingleBindingSource.DataSource = Me.RPDataDataSet
        'Panel4
        Me.Panel4.Controls.Add(Me.ViewPermissionclose)
        Me.Panel4.Location = New System.Drawing.Point(675, 432)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(44, 18)
        Me.Panel4.TabIndex = 323
        'ViewPermissionclose
        Me.ViewPermissionclose.Location = New System.Drawing.Point(26, 33)
        Me.ViewPermissionclose.Name = "ViewPermissionclose"
        Me.ViewPermissionclose.Size = New System.Drawing.Size(49, 20)
        Me.ViewPermissionclose.TabIndex = 319
        'UserPermissionsDataGridView
        Me.UserPermissionsDataGridView.AllowUserToAddRows = False
        Me.UserPermissionsDataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle49.BackColor = System.Drawing.Color.White
        Me.UserPermissionsDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle49
        Me.UserPermissionsDataGridView.AutoGenerateColumns = False
        Me.UserPermissionsDataGridView.BackgroundColor = System.Drawing.SystemColors.ButtonFace
        Me.UserPermissionsDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.UserPermissionsDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        Me.UserPermissionsDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.UserPermissionsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.UserPermissionsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.PerPrint, Me.PerSettings})
        Me.UserPermissionsDataGridView.DataSource = Me.UserPermissionsBindingSource
        DataGridViewCellStyle50.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle50.BackColor = System.Drawing.Color.LightBlue
        DataGridViewCellStyle50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle50.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle50.SelectionBackColor = System.Drawing.Color.Teal
        DataGridViewCellStyle50.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle50.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.UserPermissionsDataGridView.DefaultCellStyle = DataGridViewCellStyle50
        Me.UserPermissionsDataGridView.Location = New System.Drawing.Point(270, 3)
        Me.UserPermissionsDataGridView.Name = "UserPermissionsDataGridView"
        Me.UserPermissionsDataGridView.RowHeadersVisible = False
        Me.UserPermissionsDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.UserPermissionsDataGridView.Size = New System.Drawing.Size(580, 434)
        Me.UserPermissionsDataGridView.TabIndex = 6
        'DataGridViewTextBoxColumn5
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "UserName"
        DataGridViewCellStyle51.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle51
        Me.DataGridViewTextBoxColumn5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewTextBoxColumn5.HeaderText = "User"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn5.Visible = False
        'DataGridViewTextBoxColumn7
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "PerVoucher"
        DataGridViewCellStyle52.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle52
        Me.DataGridViewTextBoxColumn7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewTextBoxColumn7.HeaderText = "Voucher"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn7.Width = 200
        'DataGridViewTextBoxColumn8
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "PerView"
        Me.DataGridViewTextBoxColumn8.FalseValue = "Block"
        Me.DataGridViewTextBoxColumn8.HeaderText = "View"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn8.TrueValue = "Allow"
        Me.DataGridViewTextBoxColumn8.Width = 50
        'DataGridViewTextBoxColumn9
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "PerNew"
        Me.DataGridViewTextBoxColumn9.FalseValue = "Block"
        Me.DataGridViewTextBoxColumn9.HeaderText = "New"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn9.TrueValue = "Allow"
        Me.DataGridViewTextBoxColumn9.Width = 50
        'DataGridViewTextBoxColumn11
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "PerEdit"
        Me.DataGridViewTextBoxColumn11.FalseValue = "Block"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Edit"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn11.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn11.TrueValue = "Allow"
        Me.DataGridViewTextBoxColumn11.Width = 50
        'DataGridViewTextBoxColumn12
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "PerDelete"
        Me.DataGridViewTextBoxColumn12.FalseValue = "Block"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Delete"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn12.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn12.TrueValue = "Allow"
        Me.DataGridViewTextBoxColumn12.Width = 50
        'DataGridViewTextBoxColumn13
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "PerDateEdit"
        Me.DataGridViewTextBoxColumn13.FalseValue = "Block"
        Me.DataGridViewTextBoxColumn13.HeaderText = "DateEdit"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn13.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn13.TrueValue = "Allow"
        Me.DataGridViewTextBoxColumn13.Width = 50
        'PerPrint
        Me.PerPrint.DataPropertyName = "PerPrint"
        Me.PerPrint.FalseValue = "Block"
        Me.PerPrint.HeaderText = "Print"
        Me.PerPrint.Name = "PerPrint"
        Me.PerPrint.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PerPrint.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.PerPrint.TrueValue = "Allow"
        Me.PerPrint.Width = 50
        'PerSettings
        Me.PerSettings.DataPropertyName = "PerSettings"
        Me.PerSettings.FalseValue = "Block"
        Me.PerSettings.HeaderText = "Settings"
        Me.PerSettings.Name = "PerSettings"
        Me.PerSettings.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PerSettings.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.PerSettings.TrueValue = "Allow"
        Me.PerSettings.Width = 50
        'TabPage1
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.Button3)
        Me.TabPage1.Controls.Add(Me.TextBox2)
        Me.TabPage1.Controls.Add(Me.TextBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(850, 446)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "New User"
        Me.TabPage1.UseVisualStyleBackColor = True
        'Label2
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(279, 196)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 13)
        Me.Label2.TabIndex = 205
        Me.Label2.Text = "Password"
        'Label1
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(279, 142)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 13)
        Me.Label1.TabIndex = 204
        Me.Label1.Text = "User Name"
        'Button3
        Me.Button3.BackColor = System.Drawing.Color.Olive
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Arial", 15.75!)
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(282, 260)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(273, 35)
        Me.Button3.TabIndex = 203
        Me.Button3.Text = "Create User"
        Me.Button3.UseVisualStyleBackColor = False
        'TabPage3
        Me.TabPage3.AutoScroll = True
        Me.TabPage3.Controls.Add(Me.Panel2)
        Me.TabPage3.Controls.Add(Me.Button6)
        Me.TabPage3.Controls.Add(SingUserPassLabel)
        Me.TabPage3.Controls.Add(Me.SingUserPassTextBox)
        Me.TabPage3.Controls.Add(SingUserNameLabel)
        Me.TabPage3.Controls.Add(Me.SingUserNameTextBox)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(850, 446)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Edit User"
        Me.TabPage3.UseVisualStyleBackColor = True
        'Panel2
        Me.Panel2.Controls.Add(UserNameLabel)
        Me.Panel2.Controls.Add(Me.UserNameTextBox)
        Me.Panel2.Controls.Add(SingUserNameLabel1)
        Me.Panel2.Controls.Add(Me.UserPermissionsDataGridView1)
        Me.Panel2.Controls.Add(Me.SingUserNameTextBox1)
        Me.Panel2.Controls.Add(Me.USRCount)
        Me.Panel2.Controls.Add(PRUserLabel)
        Me.Panel2.Controls.Add(Me.PRUserTextBox)
        Me.Panel2.Controls.Add(Me.PRCount)
        Me.Panel2.Controls.Add(MSUserLabel)
        Me.Panel2.Controls.Add(Me.MSUserTextBox)
        Me.Panel2.Controls.Add(Me.MSCount)
        Me.Panel2.Controls.Add(MUserLabel)
        Me.Panel2.Controls.Add(Me.MUserTextBox)
        Me.Panel2.Controls.Add(Me.MainCount)
        Me.Panel2.Controls.Add(Me.LedCount)
        Me.Panel2.Controls.Add(LedUserLabel)
        Me.Panel2.Controls.Add(Me.LedUserTextBox)
        Me.Panel2.Controls.Add(Me.PmrRcptMainDataGridView)
        Me.Panel2.Controls.Add(Me.MainSingleDataGridView)
        Me.Panel2.Controls.Add(Me.MainDataGridView)
        Me.Panel2.Controls.Add(Me.LedgerMasterDataGridView)
        Me.Panel2.Location = New System.Drawing.Point(592, 6)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(44, 18)
        Me.Panel2.TabIndex = 205
        'UserNameTextBox
        Me.UserNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UserPermissionsBindingSource1, "UserName", True))
        Me.UserNameTextBox.Location = New System.Drawing.Point(309, 108)
        Me.UserNameTextBox.Name = "UserNameTextBox"
        Me.UserNameTextBox.Size = New System.Drawing.Size(100, 20)
        Me.UserNameTextBox.TabIndex = 26
        'UserPermissionsBindingSource1
        Me.UserPermissionsBindingSource1.DataMember = "UserPermissions"
        Me.UserPermissionsBindingSource1.DataSource = Me.RPDataDataSet
        'UserPermissionsDataGridView1
        Me.UserPermissionsDataGridView1.AutoGenerateColumns = False
        Me.UserPermissionsDataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.UserPermissionsDataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn6})
        Me.UserPermissionsDataGridView1.DataSource = Me.UserPermissionsBindingSource1
        Me.UserPermissionsDataGridView1.Location = New System.Drawing.Point(230, 134)
        Me.UserPermissionsDataGridView1.Name = "UserPermissionsDataGridView1"
        Me.UserPermissionsDataGridView1.Size = New System.Drawing.Size(227, 77)
        Me.UserPermissionsDataGridView1.TabIndex = 24
        'DataGridViewTextBoxColumn6
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "UserName"
        Me.DataGridViewTextBoxColumn6.HeaderText = "UserName"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        'SingUserNameTextBox1
        Me.SingUserNameTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UserSingleBindingSource, "SingUserName", True))
        Me.SingUserNameTextBox1.Location = New System.Drawing.Point(462, 239)
        Me.SingUserNameTextBox1.Name = "SingUserNameTextBox1"
        Me.SingUserNameTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.SingUserNameTextBox1.TabIndex = 5
        'USRCount
        Me.USRCount.Location = New System.Drawing.Point(415, 108)
        Me.USRCount.Name = "USRCount"
        Me.USRCount.Size = New System.Drawing.Size(42, 20)
        Me.USRCount.TabIndex = 24
        'PRUserTextBox
        Me.PRUserTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PmrRcptMainBindingSource, "PRUser", True))
        Me.PRUserTextBox.Location = New System.Drawing.Point(76, 99)
        Me.PRUserTextBox.Name = "PRUserTextBox"
        Me.PRUserTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PRUserTextBox.TabIndex = 23
        'PmrRcptMainBindingSource
        Me.PmrRcptMainBindingSource.DataMember = "PmrRcptMain"
        Me.PmrRcptMainBindingSource.DataSource = Me.RPDataDataSet
        'PRCount
        Me.PRCount.Location = New System.Drawing.Point(182, 99)
        Me.PRCount.Name = "PRCount"
        Me.PRCount.Size = New System.Drawing.Size(42, 20)
        Me.PRCount.TabIndex = 21
        'MSUserTextBox
        Me.MSUserTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainSingleBindingSource, "MSUser", True))
        Me.MSUserTextBox.Location = New System.Drawing.Point(445, 12)
        Me.MSUserTextBox.Name = "MSUserTextBox"
        Me.MSUserTextBox.Size = New System.Drawing.Size(84, 20)
        Me.MSUserTextBox.TabIndex = 20
        'MainSingleBindingSource
        Me.MainSingleBindingSource.DataMember = "MainSingle"
        Me.MainSingleBindingSource.DataSource = Me.RPDataDataSet
        'MSCount
        Me.MSCount.Location = New System.Drawing.Point(535, 12)
        Me.MSCount.Name = "MSCount"
        Me.MSCount.Size = New System.Drawing.Size(42, 20)
        Me.MSCount.TabIndex = 18
        'MUserTextBox
        Me.MUserTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainBindingSource, "MUser", True))
        Me.MUserTextBox.Location = New System.Drawing.Point(274, 12)
        Me.MUserTextBox.Name = "MUserTextBox"
        Me.MUserTextBox.Size = New System.Drawing.Size(69, 20)
        Me.MUserTextBox.TabIndex = 17
        'MainBindingSource
        Me.MainBindingSource.DataMember = "Main"
        Me.MainBindingSource.DataSource = Me.RPDataDataSet
        'MainCount
        Me.MainCount.Location = New System.Drawing.Point(349, 12)
        Me.MainCount.Name = "MainCount"
        Me.MainCount.Size = New System.Drawing.Size(42, 20)
        Me.MainCount.TabIndex = 15
        'LedCount
        Me.LedCount.Location = New System.Drawing.Point(182, 12)
        Me.LedCount.Name = "LedCount"
        Me.LedCount.Size = New System.Drawing.Size(42, 20)
        Me.LedCount.TabIndex = 14
        'LedUserTextBox
        Me.LedUserTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerMasterBindingSource, "LedUser", True))
        Me.LedUserTextBox.Location = New System.Drawing.Point(76, 12)
        Me.LedUserTextBox.Name = "LedUserTextBox"
        Me.LedUserTextBox.Size = New System.Drawing.Size(100, 20)
        Me.LedUserTextBox.TabIndex = 12
        'LedgerMasterBindingSource
        Me.LedgerMasterBindingSource.DataMember = "LedgerMaster"
        Me.LedgerMasterBindingSource.DataSource = Me.RPDataDataSet
        'PmrRcptMainDataGridView
        Me.PmrRcptMainDataGridView.AutoGenerateColumns = False
        Me.PmrRcptMainDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PmrRcptMainDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn19})
        Me.PmrRcptMainDataGridView.DataSource = Me.PmrRcptMainBindingSource
        Me.PmrRcptMainDataGridView.Location = New System.Drawing.Point(20, 125)
        Me.PmrRcptMainDataGridView.Name = "PmrRcptMainDataGridView"
        Me.PmrRcptMainDataGridView.Size = New System.Drawing.Size(204, 76)
        Me.PmrRcptMainDataGridView.TabIndex = 9
        'DataGridViewTextBoxColumn19
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "PRUser"
        Me.DataGridViewTextBoxColumn19.HeaderText = "PRUser"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        'MainSingleDataGridView
        Me.MainSingleDataGridView.AutoGenerateColumns = False
        Me.MainSingleDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MainSingleDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn30})
        Me.MainSingleDataGridView.DataSource = Me.MainSingleBindingSource
        Me.MainSingleDataGridView.Location = New System.Drawing.Point(397, 34)
        Me.MainSingleDataGridView.Name = "MainSingleDataGridView"
        Me.MainSingleDataGridView.Size = New System.Drawing.Size(180, 59)
        Me.MainSingleDataGridView.TabIndex = 8
        'DataGridViewTextBoxColumn30
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "MSUser"
        Me.DataGridViewTextBoxColumn30.HeaderText = "MSUser"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        'MainDataGridView
        Me.MainDataGridView.AutoGenerateColumns = False
        Me.MainDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MainDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn36})
        Me.MainDataGridView.DataSource = Me.MainBindingSource
        Me.MainDataGridView.Location = New System.Drawing.Point(230, 34)
        Me.MainDataGridView.Name = "MainDataGridView"
        Me.MainDataGridView.Size = New System.Drawing.Size(161, 59)
        Me.MainDataGridView.TabIndex = 7
        'DataGridViewTextBoxColumn36
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "MUser"
        Me.DataGridViewTextBoxColumn36.HeaderText = "MUser"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        'LedgerMasterDataGridView
        Me.LedgerMasterDataGridView.AutoGenerateColumns = False
        Me.LedgerMasterDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LedgerMasterDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn22})
        Me.LedgerMasterDataGridView.DataSource = Me.LedgerMasterBindingSource
        Me.LedgerMasterDataGridView.Location = New System.Drawing.Point(20, 34)
        Me.LedgerMasterDataGridView.Name = "LedgerMasterDataGridView"
        Me.LedgerMasterDataGridView.Size = New System.Drawing.Size(204, 59)
        Me.LedgerMasterDataGridView.TabIndex = 6
        'DataGridViewTextBoxColumn22
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "LedUser"
        Me.DataGridViewTextBoxColumn22.HeaderText = "LedUser"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        'Button6
        Me.Button6.BackColor = System.Drawing.Color.Olive
        Me.Button6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button6.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Arial", 15.75!)
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.Location = New System.Drawing.Point(277, 277)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(273, 35)
        Me.Button6.TabIndex = 204
        Me.Button6.Text = "Update"
        Me.Button6.UseVisualStyleBackColor = False
        'SingUserPassTextBox
        Me.SingUserPassTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UserSingleBindingSource, "SingUserPass", True))
        Me.SingUserPassTextBox.Location = New System.Drawing.Point(277, 237)
        Me.SingUserPassTextBox.Name = "SingUserPassTextBox"
        Me.SingUserPassTextBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.SingUserPassTextBox.Size = New System.Drawing.Size(273, 20)
        Me.SingUserPassTextBox.TabIndex = 3
        'SingUserNameTextBox
        Me.SingUserNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UserSingleBindingSource, "SingUserName", True))
        Me.SingUserNameTextBox.Location = New System.Drawing.Point(277, 191)
        Me.SingUserNameTextBox.Name = "SingUserNameTextBox"
        Me.SingUserNameTextBox.Size = New System.Drawing.Size(273, 20)
        Me.SingUserNameTextBox.TabIndex = 1
        'UserSingleDataGridView
        Me.UserSingleDataGridView.AutoGenerateColumns = False
        Me.UserSingleDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.UserSingleDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn10})
        Me.UserSingleDataGridView.DataSource = Me.UserSingleBindingSource
        Me.UserSingleDataGridView.Location = New System.Drawing.Point(1214, 192)
        Me.UserSingleDataGridView.Name = "UserSingleDataGridView"
        Me.UserSingleDataGridView.Size = New System.Drawing.Size(188, 47)
        Me.UserSingleDataGridView.TabIndex = 5
        'DataGridViewTextBoxColumn1
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        'DataGridViewTextBoxColumn2
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "SingUserName"
        Me.DataGridViewTextBoxColumn2.HeaderText = "SingUserName"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        'DataGridViewTextBoxColumn3
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "SingUserPass"
        Me.DataGridViewTextBoxColumn3.HeaderText = "SingUserPass"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        'DataGridViewTextBoxColumn10
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "SingUserRol"
        Me.DataGridViewTextBoxColumn10.HeaderText = "SingUserRol"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        'ComboBox1
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Admin", "User"})
        Me.ComboBox1.Location = New System.Drawing.Point(1214, 153)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(273, 21)
        Me.ComboBox1.TabIndex = 5
        'UserPermissionsTableAdapter
        Me.UserPermissionsTableAdapter.ClearBeforeFill = True
        'TableAdapterManager
        Me.TableAdapterManager.ACGroupMasterTableAdapter = Nothing
        Me.TableAdapterManager.ApplicationSettingsTableAdapter = Nothing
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
        Me.TableAdapterManager.UserPermissionsTableAdapter = Me.UserPermissionsTableAdapter
        Me.TableAdapterManager.UserSingleTableAdapter = Nothing
        Me.TableAdapterManager.VCNoteMasterTableAdapter = Nothing
        Me.TableAdapterManager.VoucherSettingsTableAdapter = Nothing
        'UserSingleTableAdapter
        Me.UserSingleTableAdapter.ClearBeforeFill = True
        'Button2
        Me.Button2.Location = New System.Drawing.Point(1228, 290)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 6
        Me.Button2.Text = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        'HeddNameLabel
        Me.HeddNameLabel.AutoSize = True
        Me.HeddNameLabel.Font = New System.Drawing.Font("Arial", 15.75!)
        Me.HeddNameLabel.ForeColor = System.Drawing.Color.White
        Me.HeddNameLabel.Location = New System.Drawing.Point(60, 10)
        Me.HeddNameLabel.Name = "HeddNameLabel"
        Me.HeddNameLabel.Size = New System.Drawing.Size(145, 24)
        Me.HeddNameLabel.TabIndex = 209
        Me.HeddNameLabel.Text = "User Accounts"
        'Panel1
        Me.Panel1.BackColor = System.Drawing.Color.Teal
        Me.Panel1.Controls.Add(Me.Button5)
        Me.Panel1.Controls.Add(Me.HeddNameLabel)
        Me.Panel1.Controls.Add(Me.Button4)
        Me.Panel1.Location = New System.Drawing.Point(-3, -2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1273, 45)
        Me.Panel1.TabIndex = 201
        'Button5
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
        Me.Button5.Location = New System.Drawing.Point(8, 5)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(42, 36)
        Me.Button5.TabIndex = 210
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.UseVisualStyleBackColor = False
        'Button4
        Me.Button4.BackColor = System.Drawing.Color.Teal
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(963, 0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(101, 47)
        Me.Button4.TabIndex = 41
        Me.Button4.Text = "X"
        Me.Button4.UseVisualStyleBackColor = False
        'RectangleShape2
        Me.RectangleShape2.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape2.BorderColor = System.Drawing.Color.Teal
        Me.RectangleShape2.BorderWidth = 6
        Me.RectangleShape2.Location = New System.Drawing.Point(1212, 116)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(38, 23)
        'ShapeContainer1
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1058, 500)
        Me.ShapeContainer1.TabIndex = 203
        Me.ShapeContainer1.TabStop = False
        'LedgerMasterTableAdapter
        Me.LedgerMasterTableAdapter.ClearBeforeFill = True
        'MainTableAdapter
        Me.MainTableAdapter.ClearBeforeFill = True
        'MainSingleTableAdapter
        Me.MainSingleTableAdapter.ClearBeforeFill = True
        'PmrRcptMainTableAdapter
        Me.PmrRcptMainTableAdapter.ClearBeforeFill = True
        'ViewPerTimer
        Me.ViewPerTimer.Interval = 1
        'Panel6
        Me.Panel6.BackColor = System.Drawing.Color.Teal
        Me.Panel6.Controls.Add(Me.RefreshBtn)
        Me.Panel6.Controls.Add(Me.EditBtn)
        Me.Panel6.Controls.Add(Me.NewBtn)
        Me.Panel6.Controls.Add(Me.HomeBtn)
        Me.Panel6.Location = New System.Drawing.Point(0, 42)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(182, 570)
        Me.Panel6.TabIndex = 331
        'RefreshBtn
        Me.RefreshBtn.BackColor = System.Drawing.Color.Teal
        Me.RefreshBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.RefreshBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RefreshBtn.FlatAppearance.BorderSize = 0
        Me.RefreshBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.RefreshBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.RefreshBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RefreshBtn.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RefreshBtn.ForeColor = System.Drawing.Color.White
        Me.RefreshBtn.Image = CType(resources.GetObject("RefreshBtn.Image"), System.Drawing.Image)
        Me.RefreshBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RefreshBtn.Location = New System.Drawing.Point(0, 161)
        Me.RefreshBtn.Name = "RefreshBtn"
        Me.RefreshBtn.Size = New System.Drawing.Size(195, 50)
        Me.RefreshBtn.TabIndex = 331
        Me.RefreshBtn.Text = "          Refresh"
        Me.RefreshBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RefreshBtn.UseVisualStyleBackColor = False
        'EditBtn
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
        Me.EditBtn.Location = New System.Drawing.Point(0, 107)
        Me.EditBtn.Name = "EditBtn"
        Me.EditBtn.Size = New System.Drawing.Size(195, 50)
        Me.EditBtn.TabIndex = 190
        Me.EditBtn.Text = "          Edit"
        Me.EditBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.EditBtn.UseVisualStyleBackColor = False
        'NewBtn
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
        Me.NewBtn.Location = New System.Drawing.Point(0, 55)
        Me.NewBtn.Name = "NewBtn"
        Me.NewBtn.Size = New System.Drawing.Size(195, 50)
        Me.NewBtn.TabIndex = 189
        Me.NewBtn.Text = "          New"
        Me.NewBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.NewBtn.UseVisualStyleBackColor = False
        'HomeBtn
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
        Me.HomeBtn.Location = New System.Drawing.Point(0, 3)
        Me.HomeBtn.Name = "HomeBtn"
        Me.HomeBtn.Size = New System.Drawing.Size(195, 50)
        Me.HomeBtn.TabIndex = 188
        Me.HomeBtn.Text = "          Home"
        Me.HomeBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HomeBtn.UseVisualStyleBackColor = False
        'UserAccountFrm
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1058, 500)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.UserSingleDataGridView)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.UserPermissionsBindingNavigator)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "UserAccountFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "UserAccountFrm"
        CType(Me.UserPermissionsBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UserPermissionsBindingNavigator.ResumeLayout(False)
        Me.UserPermissionsBindingNavigator.PerformLayout()
        CType(Me.UserPermissionsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RPDataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        CType(Me.UserSingleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.UserPermissionsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.UserPermissionsBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UserPermissionsDataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PmrRcptMainBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainSingleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerMasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PmrRcptMainDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainSingleDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerMasterDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UserSingleDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
