<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BillWiseRpt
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
        Dim LedgerTypeLabel As System.Windows.Forms.Label
        Dim LedVnoLabel As System.Windows.Forms.Label
        Dim SettleStausLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BillWiseRpt))
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.TittleHead = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.BVSettlementBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.RPDataDataSet = New RetailPlus.RPDataDataSet()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LedgerTypeTextBox = New System.Windows.Forms.TextBox()
        Me.LedgerNamesMasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LedVnoTextBox = New System.Windows.Forms.TextBox()
        Me.LedgerMasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LedgerTxt = New System.Windows.Forms.ComboBox()
        Me.SettleStausTextBox = New System.Windows.Forms.TextBox()
        Me.dbcrtotoaltxt = New System.Windows.Forms.TextBox()
        Me.BVSettlementDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BVSettlementBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.AllBtn = New System.Windows.Forms.Button()
        Me.SettledBtn = New System.Windows.Forms.Button()
        Me.PendingBtn = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.LedgerNameLabel1 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.BalTxt2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.SetVcTxt = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.SetVcNoTxt = New System.Windows.Forms.Label()
        Me.Total2 = New System.Windows.Forms.Label()
        Me.RcptAmt = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.balTxt = New System.Windows.Forms.Label()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedgerMasterBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.LedgerMasterDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedCusTxt01 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.LedgerMasterBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.LedgerNamesMasterTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.LedgerNamesMasterTableAdapter()
        Me.TableAdapterManager = New RetailPlus.RPDataDataSetTableAdapters.TableAdapterManager()
        Me.LedgerMasterTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.LedgerMasterTableAdapter()
        Me.TotalTxt = New System.Windows.Forms.TextBox()
        Me.AmtTxt = New System.Windows.Forms.TextBox()
        Me.BVSettlementTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.BVSettlementTableAdapter()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.Panel1 = New System.Windows.Forms.Panel()
        LedgerTypeLabel = New System.Windows.Forms.Label()
        LedVnoLabel = New System.Windows.Forms.Label()
        SettleStausLabel = New System.Windows.Forms.Label()
        Me.Panel2.SuspendLayout()
        CType(Me.BVSettlementBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RPDataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.LedgerNamesMasterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerMasterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BVSettlementDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BVSettlementBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerMasterDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerMasterBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LedgerMasterBindingNavigator.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'LedgerTypeLabel
        '
        LedgerTypeLabel.AutoSize = True
        LedgerTypeLabel.Location = New System.Drawing.Point(48, 196)
        LedgerTypeLabel.Name = "LedgerTypeLabel"
        LedgerTypeLabel.Size = New System.Drawing.Size(70, 13)
        LedgerTypeLabel.TabIndex = 177
        LedgerTypeLabel.Text = "Ledger Type:"
        '
        'LedVnoLabel
        '
        LedVnoLabel.AutoSize = True
        LedVnoLabel.Location = New System.Drawing.Point(65, 67)
        LedVnoLabel.Name = "LedVnoLabel"
        LedVnoLabel.Size = New System.Drawing.Size(50, 13)
        LedVnoLabel.TabIndex = 11
        LedVnoLabel.Text = "Led Vno:"
        '
        'SettleStausLabel
        '
        SettleStausLabel.AutoSize = True
        SettleStausLabel.Location = New System.Drawing.Point(48, 15)
        SettleStausLabel.Name = "SettleStausLabel"
        SettleStausLabel.Size = New System.Drawing.Size(67, 13)
        SettleStausLabel.TabIndex = 8
        SettleStausLabel.Text = "Settle Staus:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(90, 108)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(13, 13)
        Me.Label8.TabIndex = 179
        Me.Label8.Text = "0"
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
        Me.TittleHead.Size = New System.Drawing.Size(161, 24)
        Me.TittleHead.TabIndex = 46
        Me.TittleHead.Text = "Bill Wise Report"
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Teal
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.Wheat
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(786, 0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(110, 45)
        Me.Button4.TabIndex = 41
        Me.Button4.Text = "X"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Teal
        Me.Panel2.Controls.Add(Me.Button3)
        Me.Panel2.Controls.Add(Me.Button5)
        Me.Panel2.Controls.Add(Me.TittleHead)
        Me.Panel2.Controls.Add(Me.Button4)
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(896, 45)
        Me.Panel2.TabIndex = 184
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Crimson
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.Wheat
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(656, 8)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(110, 28)
        Me.Button3.TabIndex = 192
        Me.Button3.Text = "Beta"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'BVSettlementBindingSource1
        '
        Me.BVSettlementBindingSource1.DataMember = "BVSettlement"
        Me.BVSettlementBindingSource1.DataSource = Me.RPDataDataSet
        '
        'RPDataDataSet
        '
        Me.RPDataDataSet.DataSetName = "RPDataDataSet"
        Me.RPDataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "Amount"
        Me.DataGridViewTextBoxColumn21.HeaderText = "Amount"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        Me.DataGridViewTextBoxColumn21.Width = 70
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "Party"
        Me.DataGridViewTextBoxColumn20.HeaderText = "Party"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        Me.DataGridViewTextBoxColumn20.Visible = False
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "VcNo"
        Me.DataGridViewTextBoxColumn19.HeaderText = "Vc No"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        Me.DataGridViewTextBoxColumn19.Width = 60
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "VcTyped"
        Me.DataGridViewTextBoxColumn18.HeaderText = "Voucher"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "SetVcNo"
        Me.DataGridViewTextBoxColumn17.HeaderText = "Settle VcNo"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        Me.DataGridViewTextBoxColumn17.Width = 90
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "SetVc"
        Me.DataGridViewTextBoxColumn16.HeaderText = "Settle Vc"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        Me.DataGridViewTextBoxColumn16.Width = 90
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn15.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        Me.DataGridViewTextBoxColumn15.Visible = False
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21})
        Me.DataGridView1.DataSource = Me.BVSettlementBindingSource1
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.Teal
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridView1.Location = New System.Drawing.Point(14, 187)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(247, 86)
        Me.DataGridView1.TabIndex = 183
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "Amount"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N2"
        Me.DataGridViewTextBoxColumn12.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewTextBoxColumn12.HeaderText = "Amount"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Width = 130
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "Party"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Party"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Visible = False
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "VcNo"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn10.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn10.HeaderText = "Vc No"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "VcTyped"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Voucher"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Width = 170
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "SetVcNo"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn14.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn14.HeaderText = "Settle VcNo."
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.Width = 130
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "SetVc"
        Me.DataGridViewTextBoxColumn13.HeaderText = "Settle Vc"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.Width = 130
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(LedgerTypeLabel)
        Me.GroupBox1.Controls.Add(Me.DataGridView1)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(LedVnoLabel)
        Me.GroupBox1.Controls.Add(Me.LedgerTypeTextBox)
        Me.GroupBox1.Controls.Add(Me.LedVnoTextBox)
        Me.GroupBox1.Controls.Add(SettleStausLabel)
        Me.GroupBox1.Controls.Add(Me.LedgerTxt)
        Me.GroupBox1.Controls.Add(Me.SettleStausTextBox)
        Me.GroupBox1.Controls.Add(Me.dbcrtotoaltxt)
        Me.GroupBox1.Location = New System.Drawing.Point(971, 7)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(89, 18)
        Me.GroupBox1.TabIndex = 185
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "GroupBox1"
        '
        'LedgerTypeTextBox
        '
        Me.LedgerTypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerNamesMasterBindingSource, "LedgerType", True))
        Me.LedgerTypeTextBox.Location = New System.Drawing.Point(51, 212)
        Me.LedgerTypeTextBox.Name = "LedgerTypeTextBox"
        Me.LedgerTypeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.LedgerTypeTextBox.TabIndex = 178
        '
        'LedgerNamesMasterBindingSource
        '
        Me.LedgerNamesMasterBindingSource.DataMember = "LedgerNamesMaster"
        Me.LedgerNamesMasterBindingSource.DataSource = Me.RPDataDataSet
        '
        'LedVnoTextBox
        '
        Me.LedVnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerMasterBindingSource, "LedVno", True))
        Me.LedVnoTextBox.Location = New System.Drawing.Point(121, 64)
        Me.LedVnoTextBox.Name = "LedVnoTextBox"
        Me.LedVnoTextBox.Size = New System.Drawing.Size(100, 20)
        Me.LedVnoTextBox.TabIndex = 12
        '
        'LedgerMasterBindingSource
        '
        Me.LedgerMasterBindingSource.DataMember = "LedgerMaster"
        Me.LedgerMasterBindingSource.DataSource = Me.RPDataDataSet
        '
        'LedgerTxt
        '
        Me.LedgerTxt.DataSource = Me.LedgerNamesMasterBindingSource
        Me.LedgerTxt.DisplayMember = "LedgerName"
        Me.LedgerTxt.FormattingEnabled = True
        Me.LedgerTxt.Location = New System.Drawing.Point(6, 140)
        Me.LedgerTxt.Name = "LedgerTxt"
        Me.LedgerTxt.Size = New System.Drawing.Size(175, 21)
        Me.LedgerTxt.TabIndex = 2
        '
        'SettleStausTextBox
        '
        Me.SettleStausTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerMasterBindingSource, "SettleStaus", True))
        Me.SettleStausTextBox.Location = New System.Drawing.Point(121, 12)
        Me.SettleStausTextBox.Name = "SettleStausTextBox"
        Me.SettleStausTextBox.Size = New System.Drawing.Size(100, 20)
        Me.SettleStausTextBox.TabIndex = 9
        '
        'dbcrtotoaltxt
        '
        Me.dbcrtotoaltxt.Location = New System.Drawing.Point(19, 38)
        Me.dbcrtotoaltxt.Name = "dbcrtotoaltxt"
        Me.dbcrtotoaltxt.Size = New System.Drawing.Size(202, 20)
        Me.dbcrtotoaltxt.TabIndex = 8
        '
        'BVSettlementDataGridView
        '
        Me.BVSettlementDataGridView.AllowUserToAddRows = False
        Me.BVSettlementDataGridView.AllowUserToDeleteRows = False
        Me.BVSettlementDataGridView.AutoGenerateColumns = False
        Me.BVSettlementDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.BVSettlementDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BVSettlementDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        Me.BVSettlementDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BVSettlementDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12})
        Me.BVSettlementDataGridView.DataSource = Me.BVSettlementBindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Teal
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.BVSettlementDataGridView.DefaultCellStyle = DataGridViewCellStyle2
        Me.BVSettlementDataGridView.Location = New System.Drawing.Point(189, 412)
        Me.BVSettlementDataGridView.Name = "BVSettlementDataGridView"
        Me.BVSettlementDataGridView.ReadOnly = True
        Me.BVSettlementDataGridView.RowHeadersVisible = False
        Me.BVSettlementDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.BVSettlementDataGridView.Size = New System.Drawing.Size(692, 133)
        Me.BVSettlementDataGridView.TabIndex = 182
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'BVSettlementBindingSource
        '
        Me.BVSettlementBindingSource.DataMember = "BVSettlement"
        Me.BVSettlementBindingSource.DataSource = Me.RPDataDataSet
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Teal
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Wheat
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(170, 49)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(170, 29)
        Me.Button1.TabIndex = 189
        Me.Button1.Text = "Add Settlement"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(11, 36)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(43, 13)
        Me.Label4.TabIndex = 188
        Me.Label4.Text = "Amount"
        '
        'AllBtn
        '
        Me.AllBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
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
        Me.AllBtn.Location = New System.Drawing.Point(8, 513)
        Me.AllBtn.Name = "AllBtn"
        Me.AllBtn.Size = New System.Drawing.Size(169, 32)
        Me.AllBtn.TabIndex = 355
        Me.AllBtn.Text = "         All"
        Me.AllBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.AllBtn.UseVisualStyleBackColor = False
        '
        'SettledBtn
        '
        Me.SettledBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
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
        Me.SettledBtn.Location = New System.Drawing.Point(8, 478)
        Me.SettledBtn.Name = "SettledBtn"
        Me.SettledBtn.Size = New System.Drawing.Size(169, 32)
        Me.SettledBtn.TabIndex = 354
        Me.SettledBtn.Text = "         Settled"
        Me.SettledBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SettledBtn.UseVisualStyleBackColor = False
        '
        'PendingBtn
        '
        Me.PendingBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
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
        Me.PendingBtn.Location = New System.Drawing.Point(8, 443)
        Me.PendingBtn.Name = "PendingBtn"
        Me.PendingBtn.Size = New System.Drawing.Size(169, 32)
        Me.PendingBtn.TabIndex = 353
        Me.PendingBtn.Text = "         Pending"
        Me.PendingBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PendingBtn.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label6.Location = New System.Drawing.Point(29, 81)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(37, 13)
        Me.Label6.TabIndex = 178
        Me.Label6.Text = "Party :"
        '
        'LedgerNameLabel1
        '
        Me.LedgerNameLabel1.AutoSize = True
        Me.LedgerNameLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerNamesMasterBindingSource, "LedgerName", True))
        Me.LedgerNameLabel1.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LedgerNameLabel1.Location = New System.Drawing.Point(65, 82)
        Me.LedgerNameLabel1.Name = "LedgerNameLabel1"
        Me.LedgerNameLabel1.Size = New System.Drawing.Size(31, 13)
        Me.LedgerNameLabel1.TabIndex = 177
        Me.LedgerNameLabel1.Text = "Party"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label1.Location = New System.Drawing.Point(29, 99)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 13)
        Me.Label1.TabIndex = 19
        Me.Label1.Text = "Voucher :"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label2.Location = New System.Drawing.Point(29, 116)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(73, 13)
        Me.Label2.TabIndex = 20
        Me.Label2.Text = "Voucher No  :"
        '
        'BalTxt2
        '
        Me.BalTxt2.AutoSize = True
        Me.BalTxt2.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BalTxt2.Location = New System.Drawing.Point(103, 170)
        Me.BalTxt2.Name = "BalTxt2"
        Me.BalTxt2.Size = New System.Drawing.Size(13, 13)
        Me.BalTxt2.TabIndex = 28
        Me.BalTxt2.Text = "0"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label3.Location = New System.Drawing.Point(29, 135)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(74, 13)
        Me.Label3.TabIndex = 21
        Me.Label3.Text = "Voucher Amt :"
        '
        'SetVcTxt
        '
        Me.SetVcTxt.AutoSize = True
        Me.SetVcTxt.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.SetVcTxt.Location = New System.Drawing.Point(80, 100)
        Me.SetVcTxt.Name = "SetVcTxt"
        Me.SetVcTxt.Size = New System.Drawing.Size(13, 13)
        Me.SetVcTxt.TabIndex = 22
        Me.SetVcTxt.Text = "0"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label7.Location = New System.Drawing.Point(29, 170)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(73, 13)
        Me.Label7.TabIndex = 27
        Me.Label7.Text = "Balence Amt :"
        '
        'SetVcNoTxt
        '
        Me.SetVcNoTxt.AutoSize = True
        Me.SetVcNoTxt.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.SetVcNoTxt.Location = New System.Drawing.Point(103, 117)
        Me.SetVcNoTxt.Name = "SetVcNoTxt"
        Me.SetVcNoTxt.Size = New System.Drawing.Size(13, 13)
        Me.SetVcNoTxt.TabIndex = 23
        Me.SetVcNoTxt.Text = "0"
        '
        'Total2
        '
        Me.Total2.AutoSize = True
        Me.Total2.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Total2.Location = New System.Drawing.Point(103, 152)
        Me.Total2.Name = "Total2"
        Me.Total2.Size = New System.Drawing.Size(13, 13)
        Me.Total2.TabIndex = 26
        Me.Total2.Text = "0"
        '
        'RcptAmt
        '
        Me.RcptAmt.AutoSize = True
        Me.RcptAmt.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.RcptAmt.Location = New System.Drawing.Point(103, 135)
        Me.RcptAmt.Name = "RcptAmt"
        Me.RcptAmt.Size = New System.Drawing.Size(13, 13)
        Me.RcptAmt.TabIndex = 24
        Me.RcptAmt.Text = "0"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label5.Location = New System.Drawing.Point(29, 152)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(67, 13)
        Me.Label5.TabIndex = 25
        Me.Label5.Text = "Settled Amt :"
        '
        'balTxt
        '
        Me.balTxt.AutoSize = True
        Me.balTxt.Location = New System.Drawing.Point(123, 36)
        Me.balTxt.Name = "balTxt"
        Me.balTxt.Size = New System.Drawing.Size(13, 13)
        Me.balTxt.TabIndex = 186
        Me.balTxt.Text = "0"
        Me.balTxt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "LedDate"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 80
        '
        'LedgerMasterBindingNavigatorSaveItem
        '
        Me.LedgerMasterBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.LedgerMasterBindingNavigatorSaveItem.Image = CType(resources.GetObject("LedgerMasterBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.LedgerMasterBindingNavigatorSaveItem.Name = "LedgerMasterBindingNavigatorSaveItem"
        Me.LedgerMasterBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.LedgerMasterBindingNavigatorSaveItem.Text = "Save Data"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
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
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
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
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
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
        'LedgerMasterDataGridView
        '
        Me.LedgerMasterDataGridView.AllowUserToAddRows = False
        Me.LedgerMasterDataGridView.AllowUserToDeleteRows = False
        Me.LedgerMasterDataGridView.AutoGenerateColumns = False
        Me.LedgerMasterDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.LedgerMasterDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LedgerMasterDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        Me.LedgerMasterDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LedgerMasterDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.LedCusTxt01})
        Me.LedgerMasterDataGridView.DataSource = Me.LedgerMasterBindingSource
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.Teal
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.LedgerMasterDataGridView.DefaultCellStyle = DataGridViewCellStyle3
        Me.LedgerMasterDataGridView.Location = New System.Drawing.Point(189, 51)
        Me.LedgerMasterDataGridView.Name = "LedgerMasterDataGridView"
        Me.LedgerMasterDataGridView.ReadOnly = True
        Me.LedgerMasterDataGridView.RowHeadersVisible = False
        Me.LedgerMasterDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.LedgerMasterDataGridView.Size = New System.Drawing.Size(692, 355)
        Me.LedgerMasterDataGridView.TabIndex = 179
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "LedPDCDate"
        Me.DataGridViewTextBoxColumn27.HeaderText = "LedPDCDate"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.ReadOnly = True
        Me.DataGridViewTextBoxColumn27.Visible = False
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "LedVtype"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Voucher"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "LedInvNo"
        Me.DataGridViewTextBoxColumn2.HeaderText = "LedInvNo"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Visible = False
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "LedVno"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn6.HeaderText = "Vc No."
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 70
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "LedName"
        Me.DataGridViewTextBoxColumn3.HeaderText = "LedName"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Visible = False
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "LedDebit"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Format = "N2"
        DataGridViewCellStyle12.NullValue = Nothing
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridViewTextBoxColumn7.HeaderText = "Dr"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 60
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "LedCredit"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.Format = "N2"
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridViewTextBoxColumn8.HeaderText = "Cr"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Width = 60
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "LedgerType"
        Me.DataGridViewTextBoxColumn28.HeaderText = "LedgerType"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.ReadOnly = True
        Me.DataGridViewTextBoxColumn28.Visible = False
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "SetVoucher"
        Me.DataGridViewTextBoxColumn29.HeaderText = "SetVoucher"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.ReadOnly = True
        Me.DataGridViewTextBoxColumn29.Visible = False
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "SetVcNo"
        Me.DataGridViewTextBoxColumn30.HeaderText = "SetVcNo"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.ReadOnly = True
        Me.DataGridViewTextBoxColumn30.Visible = False
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "SettledAmt"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "N2"
        Me.DataGridViewTextBoxColumn31.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn31.HeaderText = "Settled Amt"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.ReadOnly = True
        Me.DataGridViewTextBoxColumn31.Width = 95
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "BalanceAmt"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "N2"
        Me.DataGridViewTextBoxColumn32.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridViewTextBoxColumn32.HeaderText = "Balance Amt"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.ReadOnly = True
        Me.DataGridViewTextBoxColumn32.Width = 95
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "SettleStaus"
        Me.DataGridViewTextBoxColumn33.HeaderText = "Staus"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.ReadOnly = True
        '
        'LedCusTxt01
        '
        Me.LedCusTxt01.DataPropertyName = "LedCusTxt01"
        Me.LedCusTxt01.HeaderText = "LedCusTxt01"
        Me.LedCusTxt01.Name = "LedCusTxt01"
        Me.LedCusTxt01.ReadOnly = True
        Me.LedCusTxt01.Visible = False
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
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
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
        'LedgerMasterBindingNavigator
        '
        Me.LedgerMasterBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.LedgerMasterBindingNavigator.BindingSource = Me.LedgerMasterBindingSource
        Me.LedgerMasterBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.LedgerMasterBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.LedgerMasterBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.LedgerMasterBindingNavigatorSaveItem})
        Me.LedgerMasterBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.LedgerMasterBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.LedgerMasterBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.LedgerMasterBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.LedgerMasterBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.LedgerMasterBindingNavigator.Name = "LedgerMasterBindingNavigator"
        Me.LedgerMasterBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.LedgerMasterBindingNavigator.Size = New System.Drawing.Size(1193, 25)
        Me.LedgerMasterBindingNavigator.TabIndex = 178
        Me.LedgerMasterBindingNavigator.Text = "BindingNavigator1"
        Me.LedgerMasterBindingNavigator.Visible = False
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
        'LedgerMasterTableAdapter
        '
        Me.LedgerMasterTableAdapter.ClearBeforeFill = True
        '
        'TotalTxt
        '
        Me.TotalTxt.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalTxt.Location = New System.Drawing.Point(724, 551)
        Me.TotalTxt.Name = "TotalTxt"
        Me.TotalTxt.Size = New System.Drawing.Size(127, 26)
        Me.TotalTxt.TabIndex = 181
        '
        'AmtTxt
        '
        Me.AmtTxt.Enabled = False
        Me.AmtTxt.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmtTxt.Location = New System.Drawing.Point(12, 49)
        Me.AmtTxt.Name = "AmtTxt"
        Me.AmtTxt.Size = New System.Drawing.Size(150, 29)
        Me.AmtTxt.TabIndex = 180
        '
        'BVSettlementTableAdapter
        '
        Me.BVSettlementTableAdapter.ClearBeforeFill = True
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Teal
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.Wheat
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(15, 209)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(170, 26)
        Me.Button2.TabIndex = 190
        Me.Button2.Text = "Delete Settlement"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Button1)
        Me.GroupBox2.Controls.Add(Me.AmtTxt)
        Me.GroupBox2.Controls.Add(Me.balTxt)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.LedgerNameLabel1)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.RcptAmt)
        Me.GroupBox2.Controls.Add(Me.Button2)
        Me.GroupBox2.Controls.Add(Me.BalTxt2)
        Me.GroupBox2.Controls.Add(Me.Total2)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.SetVcNoTxt)
        Me.GroupBox2.Controls.Add(Me.SetVcTxt)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Location = New System.Drawing.Point(964, 31)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(95, 14)
        Me.GroupBox2.TabIndex = 191
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "GroupBox2"
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape2.BorderColor = System.Drawing.Color.Teal
        Me.RectangleShape2.BorderWidth = 6
        Me.RectangleShape2.Location = New System.Drawing.Point(998, 72)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(16, 14)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(896, 594)
        Me.ShapeContainer1.TabIndex = 356
        Me.ShapeContainer1.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Teal
        Me.Panel1.Controls.Add(Me.PendingBtn)
        Me.Panel1.Controls.Add(Me.AllBtn)
        Me.Panel1.Controls.Add(Me.SettledBtn)
        Me.Panel1.Location = New System.Drawing.Point(-2, 43)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(185, 593)
        Me.Panel1.TabIndex = 357
        '
        'BillWiseRpt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(896, 594)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.BVSettlementDataGridView)
        Me.Controls.Add(Me.LedgerMasterDataGridView)
        Me.Controls.Add(Me.TotalTxt)
        Me.Controls.Add(Me.LedgerMasterBindingNavigator)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "BillWiseRpt"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "BillWiseRpt"
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.BVSettlementBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RPDataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.LedgerNamesMasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerMasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BVSettlementDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BVSettlementBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerMasterDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerMasterBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LedgerMasterBindingNavigator.ResumeLayout(False)
        Me.LedgerMasterBindingNavigator.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents TittleHead As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents BVSettlementBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents RPDataDataSet As RetailPlus.RPDataDataSet
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents LedgerTypeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LedgerNamesMasterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LedVnoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LedgerMasterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LedgerTxt As System.Windows.Forms.ComboBox
    Friend WithEvents SettleStausTextBox As System.Windows.Forms.TextBox
    Friend WithEvents dbcrtotoaltxt As System.Windows.Forms.TextBox
    Friend WithEvents BVSettlementDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BVSettlementBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents AllBtn As System.Windows.Forms.Button
    Friend WithEvents SettledBtn As System.Windows.Forms.Button
    Friend WithEvents PendingBtn As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents LedgerNameLabel1 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents BalTxt2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents SetVcTxt As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents SetVcNoTxt As System.Windows.Forms.Label
    Friend WithEvents Total2 As System.Windows.Forms.Label
    Friend WithEvents RcptAmt As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents balTxt As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LedgerMasterBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents LedgerMasterDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LedCusTxt01 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents LedgerMasterBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents LedgerNamesMasterTableAdapter As RetailPlus.RPDataDataSetTableAdapters.LedgerNamesMasterTableAdapter
    Friend WithEvents TableAdapterManager As RetailPlus.RPDataDataSetTableAdapters.TableAdapterManager
    Friend WithEvents LedgerMasterTableAdapter As RetailPlus.RPDataDataSetTableAdapters.LedgerMasterTableAdapter
    Friend WithEvents TotalTxt As System.Windows.Forms.TextBox
    Friend WithEvents AmtTxt As System.Windows.Forms.TextBox
    Friend WithEvents BVSettlementTableAdapter As RetailPlus.RPDataDataSetTableAdapters.BVSettlementTableAdapter
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
