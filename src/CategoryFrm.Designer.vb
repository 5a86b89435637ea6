<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CategoryFrm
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
        Dim CategoryNameLabel As System.Windows.Forms.Label
        Dim CategoryNameLabel1 As System.Windows.Forms.Label
        Dim CategoryNameLabel2 As System.Windows.Forms.Label
        Dim MCategoryLabel As System.Windows.Forms.Label
        Dim CategoryNameLabel3 As System.Windows.Forms.Label
        Dim ItemCategoryLabel As System.Windows.Forms.Label
        Dim CategoryNameLabel4 As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CategoryFrm))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.CategoryMasterDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CategoryMasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RPDataDataSet = New RetailPlus.RPDataDataSet()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CategoryNameTextBox = New System.Windows.Forms.TextBox()
        Me.SaveBtn = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.CategoryNameTextBox1 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.CategoryNameTextBox4 = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ItemMasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MainBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CategoryMasterTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.CategoryMasterTableAdapter()
        Me.TableAdapterManager = New RetailPlus.RPDataDataSetTableAdapters.TableAdapterManager()
        Me.CategoryMasterBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.CategoryMasterBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.TittleHead = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.ItemMasterTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.ItemMasterTableAdapter()
        Me.ViewPerTimer = New System.Windows.Forms.Timer(Me.components)
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.ViewPermissionclose = New System.Windows.Forms.TextBox()
        Me.MainTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.MainTableAdapter()
        Me.MainBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.MainDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.totalcount = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.CategoryNameTextBox2 = New System.Windows.Forms.TextBox()
        Me.MCategoryTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ItemMasterDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CategoryNameTextBox3 = New System.Windows.Forms.TextBox()
        Me.TotalCount2 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.ItemCategoryTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.ShortKeyTxt = New System.Windows.Forms.TextBox()
        Me.ShortKeysBtn = New System.Windows.Forms.Button()
        Me.DeleteBtn = New System.Windows.Forms.Button()
        Me.EditBtn = New System.Windows.Forms.Button()
        Me.NewBtn = New System.Windows.Forms.Button()
        Me.HomeBtn = New System.Windows.Forms.Button()
        CategoryNameLabel = New System.Windows.Forms.Label()
        CategoryNameLabel1 = New System.Windows.Forms.Label()
        CategoryNameLabel2 = New System.Windows.Forms.Label()
        MCategoryLabel = New System.Windows.Forms.Label()
        CategoryNameLabel3 = New System.Windows.Forms.Label()
        ItemCategoryLabel = New System.Windows.Forms.Label()
        CategoryNameLabel4 = New System.Windows.Forms.Label()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.CategoryMasterDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CategoryMasterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RPDataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        CType(Me.ItemMasterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CategoryMasterBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CategoryMasterBindingNavigator.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.MainBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.ItemMasterDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'CategoryNameLabel
        '
        CategoryNameLabel.AutoSize = True
        CategoryNameLabel.Location = New System.Drawing.Point(9, 106)
        CategoryNameLabel.Name = "CategoryNameLabel"
        CategoryNameLabel.Size = New System.Drawing.Size(49, 13)
        CategoryNameLabel.TabIndex = 2
        CategoryNameLabel.Text = "Category"
        '
        'CategoryNameLabel1
        '
        CategoryNameLabel1.AutoSize = True
        CategoryNameLabel1.Location = New System.Drawing.Point(6, 94)
        CategoryNameLabel1.Name = "CategoryNameLabel1"
        CategoryNameLabel1.Size = New System.Drawing.Size(83, 13)
        CategoryNameLabel1.TabIndex = 14
        CategoryNameLabel1.Text = "Category Name:"
        '
        'CategoryNameLabel2
        '
        CategoryNameLabel2.AutoSize = True
        CategoryNameLabel2.Location = New System.Drawing.Point(188, 22)
        CategoryNameLabel2.Name = "CategoryNameLabel2"
        CategoryNameLabel2.Size = New System.Drawing.Size(83, 13)
        CategoryNameLabel2.TabIndex = 0
        CategoryNameLabel2.Text = "Category Name:"
        '
        'MCategoryLabel
        '
        MCategoryLabel.AutoSize = True
        MCategoryLabel.Location = New System.Drawing.Point(2, 69)
        MCategoryLabel.Name = "MCategoryLabel"
        MCategoryLabel.Size = New System.Drawing.Size(61, 13)
        MCategoryLabel.TabIndex = 0
        MCategoryLabel.Text = "MCategory:"
        '
        'CategoryNameLabel3
        '
        CategoryNameLabel3.AutoSize = True
        CategoryNameLabel3.Location = New System.Drawing.Point(148, 23)
        CategoryNameLabel3.Name = "CategoryNameLabel3"
        CategoryNameLabel3.Size = New System.Drawing.Size(83, 13)
        CategoryNameLabel3.TabIndex = 0
        CategoryNameLabel3.Text = "Category Name:"
        '
        'ItemCategoryLabel
        '
        ItemCategoryLabel.AutoSize = True
        ItemCategoryLabel.Location = New System.Drawing.Point(10, 75)
        ItemCategoryLabel.Name = "ItemCategoryLabel"
        ItemCategoryLabel.Size = New System.Drawing.Size(75, 13)
        ItemCategoryLabel.TabIndex = 0
        ItemCategoryLabel.Text = "Item Category:"
        '
        'CategoryNameLabel4
        '
        CategoryNameLabel4.AutoSize = True
        CategoryNameLabel4.Location = New System.Drawing.Point(6, 107)
        CategoryNameLabel4.Name = "CategoryNameLabel4"
        CategoryNameLabel4.Size = New System.Drawing.Size(49, 13)
        CategoryNameLabel4.TabIndex = 15
        CategoryNameLabel4.Text = "Category"
        '
        'TabControl1
        '
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Location = New System.Drawing.Point(187, 21)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(429, 317)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage1.Controls.Add(Me.CategoryMasterDataGridView)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.ComboBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(421, 288)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Category Search"
        '
        'CategoryMasterDataGridView
        '
        Me.CategoryMasterDataGridView.AllowUserToAddRows = False
        Me.CategoryMasterDataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        Me.CategoryMasterDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.CategoryMasterDataGridView.AutoGenerateColumns = False
        Me.CategoryMasterDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.CategoryMasterDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.CategoryMasterDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.CategoryMasterDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CategoryMasterDataGridView.ColumnHeadersVisible = False
        Me.CategoryMasterDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2})
        Me.CategoryMasterDataGridView.DataSource = Me.CategoryMasterBindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.LightBlue
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Teal
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.CategoryMasterDataGridView.DefaultCellStyle = DataGridViewCellStyle2
        Me.CategoryMasterDataGridView.Location = New System.Drawing.Point(11, 51)
        Me.CategoryMasterDataGridView.Name = "CategoryMasterDataGridView"
        Me.CategoryMasterDataGridView.ReadOnly = True
        Me.CategoryMasterDataGridView.RowHeadersVisible = False
        Me.CategoryMasterDataGridView.RowTemplate.DefaultCellStyle.ForeColor = System.Drawing.Color.Black
        Me.CategoryMasterDataGridView.RowTemplate.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.Teal
        Me.CategoryMasterDataGridView.RowTemplate.DefaultCellStyle.SelectionForeColor = System.Drawing.Color.Black
        Me.CategoryMasterDataGridView.Size = New System.Drawing.Size(404, 234)
        Me.CategoryMasterDataGridView.TabIndex = 2
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "CategoryName"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Category"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 375
        '
        'CategoryMasterBindingSource
        '
        Me.CategoryMasterBindingSource.DataMember = "CategoryMaster"
        Me.CategoryMasterBindingSource.DataSource = Me.RPDataDataSet
        '
        'RPDataDataSet
        '
        Me.RPDataDataSet.DataSetName = "RPDataDataSet"
        Me.RPDataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(9, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Search"
        '
        'ComboBox1
        '
        Me.ComboBox1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBox1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox1.DataSource = Me.CategoryMasterBindingSource
        Me.ComboBox1.DisplayMember = "CategoryName"
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(11, 24)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(404, 21)
        Me.ComboBox1.TabIndex = 1
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage2.Controls.Add(Me.Panel1)
        Me.TabPage2.Controls.Add(Me.SaveBtn)
        Me.TabPage2.Controls.Add(Me.TextBox1)
        Me.TabPage2.Controls.Add(CategoryNameLabel)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(421, 288)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Create New Category"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Location = New System.Drawing.Point(161, 269)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(97, 13)
        Me.Panel1.TabIndex = 14
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CategoryNameTextBox)
        Me.GroupBox1.Location = New System.Drawing.Point(29, 32)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(180, 81)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "GroupBox1"
        '
        'CategoryNameTextBox
        '
        Me.CategoryNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CategoryMasterBindingSource, "CategoryName", True))
        Me.CategoryNameTextBox.Location = New System.Drawing.Point(21, 19)
        Me.CategoryNameTextBox.Name = "CategoryNameTextBox"
        Me.CategoryNameTextBox.Size = New System.Drawing.Size(189, 20)
        Me.CategoryNameTextBox.TabIndex = 3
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
        Me.SaveBtn.Location = New System.Drawing.Point(287, 159)
        Me.SaveBtn.Name = "SaveBtn"
        Me.SaveBtn.Size = New System.Drawing.Size(128, 28)
        Me.SaveBtn.TabIndex = 13
        Me.SaveBtn.Text = "Save"
        Me.SaveBtn.UseVisualStyleBackColor = False
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(12, 122)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(403, 20)
        Me.TextBox1.TabIndex = 5
        '
        'TabPage3
        '
        Me.TabPage3.AutoScroll = True
        Me.TabPage3.Controls.Add(CategoryNameLabel1)
        Me.TabPage3.Controls.Add(Me.CategoryNameTextBox1)
        Me.TabPage3.Controls.Add(Me.Button1)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(421, 288)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Edit Category"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'CategoryNameTextBox1
        '
        Me.CategoryNameTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CategoryMasterBindingSource, "CategoryName", True))
        Me.CategoryNameTextBox1.Location = New System.Drawing.Point(9, 110)
        Me.CategoryNameTextBox1.Name = "CategoryNameTextBox1"
        Me.CategoryNameTextBox1.Size = New System.Drawing.Size(402, 20)
        Me.CategoryNameTextBox1.TabIndex = 15
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Teal
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(190, 148)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(225, 28)
        Me.Button1.TabIndex = 14
        Me.Button1.Text = "Save"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'TabPage4
        '
        Me.TabPage4.AutoScroll = True
        Me.TabPage4.Controls.Add(CategoryNameLabel4)
        Me.TabPage4.Controls.Add(Me.CategoryNameTextBox4)
        Me.TabPage4.Controls.Add(Me.Button2)
        Me.TabPage4.Location = New System.Drawing.Point(4, 25)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(421, 288)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Delete Category"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'CategoryNameTextBox4
        '
        Me.CategoryNameTextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CategoryMasterBindingSource, "CategoryName", True))
        Me.CategoryNameTextBox4.Enabled = False
        Me.CategoryNameTextBox4.Location = New System.Drawing.Point(9, 123)
        Me.CategoryNameTextBox4.Name = "CategoryNameTextBox4"
        Me.CategoryNameTextBox4.Size = New System.Drawing.Size(397, 20)
        Me.CategoryNameTextBox4.TabIndex = 16
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Teal
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(225, 154)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(181, 28)
        Me.Button2.TabIndex = 15
        Me.Button2.Text = "Delete"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'ItemMasterBindingSource
        '
        Me.ItemMasterBindingSource.DataMember = "ItemMaster"
        Me.ItemMasterBindingSource.DataSource = Me.RPDataDataSet
        '
        'MainBindingSource
        '
        Me.MainBindingSource.DataMember = "Main"
        Me.MainBindingSource.DataSource = Me.RPDataDataSet
        '
        'CategoryMasterTableAdapter
        '
        Me.CategoryMasterTableAdapter.ClearBeforeFill = True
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
        'CategoryMasterBindingNavigator
        '
        Me.CategoryMasterBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.CategoryMasterBindingNavigator.BindingSource = Me.CategoryMasterBindingSource
        Me.CategoryMasterBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.CategoryMasterBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.CategoryMasterBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.CategoryMasterBindingNavigatorSaveItem})
        Me.CategoryMasterBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.CategoryMasterBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.CategoryMasterBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.CategoryMasterBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.CategoryMasterBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.CategoryMasterBindingNavigator.Name = "CategoryMasterBindingNavigator"
        Me.CategoryMasterBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.CategoryMasterBindingNavigator.Size = New System.Drawing.Size(882, 25)
        Me.CategoryMasterBindingNavigator.TabIndex = 1
        Me.CategoryMasterBindingNavigator.Text = "BindingNavigator1"
        Me.CategoryMasterBindingNavigator.Visible = False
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
        'CategoryMasterBindingNavigatorSaveItem
        '
        Me.CategoryMasterBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CategoryMasterBindingNavigatorSaveItem.Image = CType(resources.GetObject("CategoryMasterBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.CategoryMasterBindingNavigatorSaveItem.Name = "CategoryMasterBindingNavigatorSaveItem"
        Me.CategoryMasterBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.CategoryMasterBindingNavigatorSaveItem.Text = "Save Data"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Teal
        Me.Panel2.Controls.Add(Me.Button5)
        Me.Panel2.Controls.Add(Me.TittleHead)
        Me.Panel2.Controls.Add(Me.Button4)
        Me.Panel2.Location = New System.Drawing.Point(-7, -1)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(699, 45)
        Me.Panel2.TabIndex = 175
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
        Me.Button5.Location = New System.Drawing.Point(11, 4)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(42, 36)
        Me.Button5.TabIndex = 190
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.UseVisualStyleBackColor = False
        '
        'TittleHead
        '
        Me.TittleHead.AutoSize = True
        Me.TittleHead.BackColor = System.Drawing.Color.Transparent
        Me.TittleHead.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TittleHead.ForeColor = System.Drawing.Color.White
        Me.TittleHead.Location = New System.Drawing.Point(60, 12)
        Me.TittleHead.Name = "TittleHead"
        Me.TittleHead.Size = New System.Drawing.Size(151, 24)
        Me.TittleHead.TabIndex = 45
        Me.TittleHead.Text = "Category Head"
        Me.TittleHead.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.Button4.Location = New System.Drawing.Point(541, -1)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(94, 49)
        Me.Button4.TabIndex = 41
        Me.Button4.Text = "X"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape2.BorderColor = System.Drawing.Color.Teal
        Me.RectangleShape2.BorderWidth = 6
        Me.RectangleShape2.Location = New System.Drawing.Point(966, 28)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(52, 75)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(625, 344)
        Me.ShapeContainer1.TabIndex = 176
        Me.ShapeContainer1.TabStop = False
        '
        'ItemMasterTableAdapter
        '
        Me.ItemMasterTableAdapter.ClearBeforeFill = True
        '
        'ViewPerTimer
        '
        Me.ViewPerTimer.Interval = 1
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.ViewPermissionclose)
        Me.Panel4.Location = New System.Drawing.Point(863, 179)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(78, 17)
        Me.Panel4.TabIndex = 321
        '
        'ViewPermissionclose
        '
        Me.ViewPermissionclose.Location = New System.Drawing.Point(26, 33)
        Me.ViewPermissionclose.Name = "ViewPermissionclose"
        Me.ViewPermissionclose.Size = New System.Drawing.Size(49, 20)
        Me.ViewPermissionclose.TabIndex = 319
        '
        'MainTableAdapter
        '
        Me.MainTableAdapter.ClearBeforeFill = True
        '
        'MainBindingSource1
        '
        Me.MainBindingSource1.DataMember = "Main"
        Me.MainBindingSource1.DataSource = Me.RPDataDataSet
        '
        'MainDataGridView
        '
        Me.MainDataGridView.AllowUserToAddRows = False
        Me.MainDataGridView.AllowUserToDeleteRows = False
        Me.MainDataGridView.AutoGenerateColumns = False
        Me.MainDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MainDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn31})
        Me.MainDataGridView.DataSource = Me.MainBindingSource1
        Me.MainDataGridView.Location = New System.Drawing.Point(69, 92)
        Me.MainDataGridView.Name = "MainDataGridView"
        Me.MainDataGridView.ReadOnly = True
        Me.MainDataGridView.Size = New System.Drawing.Size(300, 159)
        Me.MainDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "MCategory"
        Me.DataGridViewTextBoxColumn31.HeaderText = "MCategory"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.ReadOnly = True
        '
        'totalcount
        '
        Me.totalcount.Location = New System.Drawing.Point(212, 67)
        Me.totalcount.Margin = New System.Windows.Forms.Padding(2)
        Me.totalcount.Name = "totalcount"
        Me.totalcount.Size = New System.Drawing.Size(76, 20)
        Me.totalcount.TabIndex = 323
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(69, 33)
        Me.TextBox2.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(108, 20)
        Me.TextBox2.TabIndex = 322
        '
        'CategoryNameTextBox2
        '
        Me.CategoryNameTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CategoryMasterBindingSource, "CategoryName", True))
        Me.CategoryNameTextBox2.Location = New System.Drawing.Point(277, 19)
        Me.CategoryNameTextBox2.Name = "CategoryNameTextBox2"
        Me.CategoryNameTextBox2.Size = New System.Drawing.Size(100, 20)
        Me.CategoryNameTextBox2.TabIndex = 1
        '
        'MCategoryTextBox
        '
        Me.MCategoryTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainBindingSource1, "MCategory", True))
        Me.MCategoryTextBox.Location = New System.Drawing.Point(69, 66)
        Me.MCategoryTextBox.Name = "MCategoryTextBox"
        Me.MCategoryTextBox.Size = New System.Drawing.Size(100, 20)
        Me.MCategoryTextBox.TabIndex = 1
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(MCategoryLabel)
        Me.GroupBox2.Controls.Add(Me.MCategoryTextBox)
        Me.GroupBox2.Controls.Add(CategoryNameLabel2)
        Me.GroupBox2.Controls.Add(Me.CategoryNameTextBox2)
        Me.GroupBox2.Controls.Add(Me.MainDataGridView)
        Me.GroupBox2.Controls.Add(Me.totalcount)
        Me.GroupBox2.Controls.Add(Me.TextBox2)
        Me.GroupBox2.Location = New System.Drawing.Point(795, 128)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(176, 15)
        Me.GroupBox2.TabIndex = 325
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "EDITCATEGORY"
        '
        'ItemMasterDataGridView
        '
        Me.ItemMasterDataGridView.AllowUserToAddRows = False
        Me.ItemMasterDataGridView.AllowUserToDeleteRows = False
        Me.ItemMasterDataGridView.AutoGenerateColumns = False
        Me.ItemMasterDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ItemMasterDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn6})
        Me.ItemMasterDataGridView.DataSource = Me.ItemMasterBindingSource
        Me.ItemMasterDataGridView.Location = New System.Drawing.Point(91, 98)
        Me.ItemMasterDataGridView.Name = "ItemMasterDataGridView"
        Me.ItemMasterDataGridView.ReadOnly = True
        Me.ItemMasterDataGridView.Size = New System.Drawing.Size(210, 220)
        Me.ItemMasterDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "ItemCategory"
        Me.DataGridViewTextBoxColumn6.HeaderText = "ItemCategory"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'CategoryNameTextBox3
        '
        Me.CategoryNameTextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CategoryMasterBindingSource, "CategoryName", True))
        Me.CategoryNameTextBox3.Location = New System.Drawing.Point(237, 20)
        Me.CategoryNameTextBox3.Name = "CategoryNameTextBox3"
        Me.CategoryNameTextBox3.Size = New System.Drawing.Size(100, 20)
        Me.CategoryNameTextBox3.TabIndex = 1
        '
        'TotalCount2
        '
        Me.TotalCount2.Location = New System.Drawing.Point(205, 72)
        Me.TotalCount2.Margin = New System.Windows.Forms.Padding(2)
        Me.TotalCount2.Name = "TotalCount2"
        Me.TotalCount2.Size = New System.Drawing.Size(76, 20)
        Me.TotalCount2.TabIndex = 327
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(71, 47)
        Me.TextBox4.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(108, 20)
        Me.TextBox4.TabIndex = 326
        '
        'ItemCategoryTextBox
        '
        Me.ItemCategoryTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemMasterBindingSource, "ItemCategory", True))
        Me.ItemCategoryTextBox.Location = New System.Drawing.Point(91, 72)
        Me.ItemCategoryTextBox.Name = "ItemCategoryTextBox"
        Me.ItemCategoryTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ItemCategoryTextBox.TabIndex = 1
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(ItemCategoryLabel)
        Me.GroupBox3.Controls.Add(Me.ItemCategoryTextBox)
        Me.GroupBox3.Controls.Add(Me.TotalCount2)
        Me.GroupBox3.Controls.Add(Me.TextBox4)
        Me.GroupBox3.Controls.Add(CategoryNameLabel3)
        Me.GroupBox3.Controls.Add(Me.CategoryNameTextBox3)
        Me.GroupBox3.Controls.Add(Me.ItemMasterDataGridView)
        Me.GroupBox3.Location = New System.Drawing.Point(792, 108)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(159, 17)
        Me.GroupBox3.TabIndex = 328
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "uPDATE iTEMmASTER"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Teal
        Me.Panel3.Controls.Add(Me.ShortKeyTxt)
        Me.Panel3.Controls.Add(Me.ShortKeysBtn)
        Me.Panel3.Controls.Add(Me.DeleteBtn)
        Me.Panel3.Controls.Add(Me.EditBtn)
        Me.Panel3.Controls.Add(Me.NewBtn)
        Me.Panel3.Controls.Add(Me.HomeBtn)
        Me.Panel3.Location = New System.Drawing.Point(-1, 43)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(185, 312)
        Me.Panel3.TabIndex = 329
        '
        'ShortKeyTxt
        '
        Me.ShortKeyTxt.Location = New System.Drawing.Point(72, 235)
        Me.ShortKeyTxt.Multiline = True
        Me.ShortKeyTxt.Name = "ShortKeyTxt"
        Me.ShortKeyTxt.Size = New System.Drawing.Size(97, 31)
        Me.ShortKeyTxt.TabIndex = 376
        Me.ShortKeyTxt.Text = "F1- Home" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "F2- Edit" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "F6-Save" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "F3-" & _
            "New" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "F5-Delete" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ESC : Close"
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
        Me.ShortKeysBtn.Location = New System.Drawing.Point(5, 272)
        Me.ShortKeysBtn.Name = "ShortKeysBtn"
        Me.ShortKeysBtn.Size = New System.Drawing.Size(103, 23)
        Me.ShortKeysBtn.TabIndex = 375
        Me.ShortKeysBtn.Text = "Short Keys"
        Me.ShortKeysBtn.UseVisualStyleBackColor = False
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
        'CategoryFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(625, 344)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.CategoryMasterBindingNavigator)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "CategoryFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.CategoryMasterDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CategoryMasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RPDataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.ItemMasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CategoryMasterBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CategoryMasterBindingNavigator.ResumeLayout(False)
        Me.CategoryMasterBindingNavigator.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.MainBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.ItemMasterDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents RPDataDataSet As RetailPlus.RPDataDataSet
    Friend WithEvents CategoryMasterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CategoryMasterTableAdapter As RetailPlus.RPDataDataSetTableAdapters.CategoryMasterTableAdapter
    Friend WithEvents TableAdapterManager As RetailPlus.RPDataDataSetTableAdapters.TableAdapterManager
    Friend WithEvents CategoryMasterBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents CategoryMasterBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents CategoryNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents SaveBtn As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents CategoryMasterDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents ItemMasterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ItemMasterTableAdapter As RetailPlus.RPDataDataSetTableAdapters.ItemMasterTableAdapter
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TittleHead As System.Windows.Forms.Label
    Friend WithEvents ViewPerTimer As System.Windows.Forms.Timer
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents ViewPermissionclose As System.Windows.Forms.TextBox
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents MainBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MainTableAdapter As RetailPlus.RPDataDataSetTableAdapters.MainTableAdapter
    Friend WithEvents MainBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents CategoryNameTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents MainDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents totalcount As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents CategoryNameTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents MCategoryTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ItemMasterDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CategoryNameTextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TotalCount2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents ItemCategoryTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents CategoryNameTextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents HomeBtn As System.Windows.Forms.Button
    Friend WithEvents DeleteBtn As System.Windows.Forms.Button
    Friend WithEvents EditBtn As System.Windows.Forms.Button
    Friend WithEvents NewBtn As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents ShortKeysBtn As System.Windows.Forms.Button
    Friend WithEvents ShortKeyTxt As System.Windows.Forms.TextBox
End Class
