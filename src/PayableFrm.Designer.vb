<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PayableFrm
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
        Dim RPTGenTimeLabel As System.Windows.Forms.Label
        Dim COCompanyNameLabel As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.HeadAllRptBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RPDataDataSet = New RetailPlus.RPDataDataSet()
        Me.CompanyTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RptGenTimeTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.HeadAllRptTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.HeadAllRptTableAdapter()
        Me.nextingtimer = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LedgerTypeTextBox = New System.Windows.Forms.TextBox()
        Me.LedgerNamesMasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.listintextext = New System.Windows.Forms.TextBox()
        Me.listcounttxt = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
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
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedgerMasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.headlist = New System.Windows.Forms.ListBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.HeadAllRptDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HeadType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.CompanyTblTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.CompanyTblTableAdapter()
        Me.COCompanyNameComboBox = New System.Windows.Forms.ComboBox()
        Me.RptGenTimeTblTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.RptGenTimeTblTableAdapter()
        Me.DateTimePicker3 = New System.Windows.Forms.DateTimePicker()
        Me.RPTGenTimeDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.NewTo = New System.Windows.Forms.DateTimePicker()
        Me.Tottal = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.VCNo = New System.Windows.Forms.TextBox()
        Me.VcName = New System.Windows.Forms.TextBox()
        Me.HeddNameLabel = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.LedgerNamesMasterTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.LedgerNamesMasterTableAdapter()
        Me.TableAdapterManager = New RetailPlus.RPDataDataSetTableAdapters.TableAdapterManager()
        Me.LedgerMasterTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.LedgerMasterTableAdapter()
        LedgerTypeLabel = New System.Windows.Forms.Label()
        RPTGenTimeLabel = New System.Windows.Forms.Label()
        COCompanyNameLabel = New System.Windows.Forms.Label()
        CType(Me.HeadAllRptBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RPDataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompanyTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RptGenTimeTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.LedgerNamesMasterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerMasterDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerMasterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.HeadAllRptDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'LedgerTypeLabel
        '
        LedgerTypeLabel.AutoSize = True
        LedgerTypeLabel.Location = New System.Drawing.Point(51, 266)
        LedgerTypeLabel.Name = "LedgerTypeLabel"
        LedgerTypeLabel.Size = New System.Drawing.Size(70, 13)
        LedgerTypeLabel.TabIndex = 214
        LedgerTypeLabel.Text = "Ledger Type:"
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
        'COCompanyNameLabel
        '
        COCompanyNameLabel.AutoSize = True
        COCompanyNameLabel.Location = New System.Drawing.Point(44, 35)
        COCompanyNameLabel.Name = "COCompanyNameLabel"
        COCompanyNameLabel.Size = New System.Drawing.Size(100, 13)
        COCompanyNameLabel.TabIndex = 0
        COCompanyNameLabel.Text = "COCompany Name:"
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
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "LedInwords"
        Me.DataGridViewTextBoxColumn12.HeaderText = "LedInwords"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "LedSno"
        Me.DataGridViewTextBoxColumn14.HeaderText = "LedSno"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.Location = New System.Drawing.Point(170, 3)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(81, 17)
        Me.CheckBox1.TabIndex = 210
        Me.CheckBox1.Text = "CheckBox1"
        Me.CheckBox1.UseVisualStyleBackColor = True
        Me.CheckBox1.Visible = False
        '
        'HeadAllRptTableAdapter
        '
        Me.HeadAllRptTableAdapter.ClearBeforeFill = True
        '
        'nextingtimer
        '
        Me.nextingtimer.Interval = 1
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(LedgerTypeLabel)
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
        Me.GroupBox1.Location = New System.Drawing.Point(936, 118)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(91, 14)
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
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(323, 322)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(46, 13)
        Me.Label4.TabIndex = 212
        Me.Label4.Text = "Balance"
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
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "LedSymbol"
        Me.DataGridViewTextBoxColumn13.HeaderText = "LedSymbol"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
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
        'TabControl1
        '
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(101, 0)
        Me.TabControl1.TabIndex = 216
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.HeadAllRptDataGridView)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(93, 0)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Head Review Report"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'HeadAllRptDataGridView
        '
        Me.HeadAllRptDataGridView.AllowUserToAddRows = False
        Me.HeadAllRptDataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        Me.HeadAllRptDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.HeadAllRptDataGridView.AutoGenerateColumns = False
        Me.HeadAllRptDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.HeadAllRptDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.HeadAllRptDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        Me.HeadAllRptDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.HeadAllRptDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn16, Me.HeadType, Me.DataGridViewTextBoxColumn17})
        Me.HeadAllRptDataGridView.DataSource = Me.HeadAllRptBindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.LightBlue
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Teal
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.HeadAllRptDataGridView.DefaultCellStyle = DataGridViewCellStyle2
        Me.HeadAllRptDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HeadAllRptDataGridView.Location = New System.Drawing.Point(3, 3)
        Me.HeadAllRptDataGridView.Name = "HeadAllRptDataGridView"
        Me.HeadAllRptDataGridView.ReadOnly = True
        Me.HeadAllRptDataGridView.RowHeadersVisible = False
        Me.HeadAllRptDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.HeadAllRptDataGridView.Size = New System.Drawing.Size(87, 0)
        Me.HeadAllRptDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "Head"
        Me.DataGridViewTextBoxColumn16.HeaderText = "Head"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        Me.DataGridViewTextBoxColumn16.Width = 400
        '
        'HeadType
        '
        Me.HeadType.DataPropertyName = "HeadType"
        Me.HeadType.HeaderText = "HeadType"
        Me.HeadType.Name = "HeadType"
        Me.HeadType.ReadOnly = True
        Me.HeadType.Width = 150
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "Amount"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N2"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.DataGridViewTextBoxColumn17.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn17.HeaderText = "Amount"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        Me.DataGridViewTextBoxColumn17.Width = 150
        '
        'TabPage2
        '
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(93, 0)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Report Print / Export"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'CompanyTblTableAdapter
        '
        Me.CompanyTblTableAdapter.ClearBeforeFill = True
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
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.BackColor = System.Drawing.Color.Teal
        Me.SplitContainer1.Panel1.Controls.Add(Me.NewTo)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Tottal)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Panel1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.CheckBox1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.HeddNameLabel)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.TabControl1)
        Me.SplitContainer1.Size = New System.Drawing.Size(133, 0)
        Me.SplitContainer1.SplitterDistance = 28
        Me.SplitContainer1.TabIndex = 222
        '
        'NewTo
        '
        Me.NewTo.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.NewTo.Location = New System.Drawing.Point(21, 123)
        Me.NewTo.Name = "NewTo"
        Me.NewTo.Size = New System.Drawing.Size(149, 20)
        Me.NewTo.TabIndex = 225
        '
        'Tottal
        '
        Me.Tottal.Location = New System.Drawing.Point(45, 437)
        Me.Tottal.Name = "Tottal"
        Me.Tottal.Size = New System.Drawing.Size(173, 20)
        Me.Tottal.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.VCNo)
        Me.Panel1.Controls.Add(Me.VcName)
        Me.Panel1.Location = New System.Drawing.Point(45, 258)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(173, 72)
        Me.Panel1.TabIndex = 222
        Me.Panel1.Visible = False
        '
        'VCNo
        '
        Me.VCNo.Location = New System.Drawing.Point(15, 42)
        Me.VCNo.Name = "VCNo"
        Me.VCNo.Size = New System.Drawing.Size(137, 20)
        Me.VCNo.TabIndex = 220
        '
        'VcName
        '
        Me.VcName.Location = New System.Drawing.Point(15, 10)
        Me.VcName.Name = "VcName"
        Me.VcName.Size = New System.Drawing.Size(137, 20)
        Me.VcName.TabIndex = 219
        '
        'HeddNameLabel
        '
        Me.HeddNameLabel.AutoSize = True
        Me.HeddNameLabel.Font = New System.Drawing.Font("Arial", 15.75!)
        Me.HeddNameLabel.ForeColor = System.Drawing.Color.White
        Me.HeddNameLabel.Location = New System.Drawing.Point(10, 9)
        Me.HeddNameLabel.Name = "HeddNameLabel"
        Me.HeddNameLabel.Size = New System.Drawing.Size(59, 24)
        Me.HeddNameLabel.TabIndex = 209
        Me.HeddNameLabel.Text = "Head"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.DateTimePicker3)
        Me.GroupBox2.Controls.Add(RPTGenTimeLabel)
        Me.GroupBox2.Controls.Add(Me.RPTGenTimeDateTimePicker)
        Me.GroupBox2.Controls.Add(COCompanyNameLabel)
        Me.GroupBox2.Controls.Add(Me.COCompanyNameComboBox)
        Me.GroupBox2.Location = New System.Drawing.Point(925, 162)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(155, 21)
        Me.GroupBox2.TabIndex = 221
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "GroupBox2"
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
        'PayableFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(133, 0)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.GroupBox2)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PayableFrm"
        Me.WindowState = System.Windows.Forms.FormWindowState.Minimized
        CType(Me.HeadAllRptBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RPDataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompanyTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RptGenTimeTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.LedgerNamesMasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerMasterDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerMasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.HeadAllRptDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents HeadAllRptTableAdapter As RetailPlus.RPDataDataSetTableAdapters.HeadAllRptTableAdapter
    Friend WithEvents HeadAllRptBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RPDataDataSet As RetailPlus.RPDataDataSet
    Friend WithEvents nextingtimer As System.Windows.Forms.Timer
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents LedgerTypeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LedgerNamesMasterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents listintextext As System.Windows.Forms.TextBox
    Friend WithEvents listcounttxt As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents baltxt As System.Windows.Forms.TextBox
    Friend WithEvents credittxt As System.Windows.Forms.TextBox
    Friend WithEvents debittxt As System.Windows.Forms.TextBox
    Friend WithEvents LedgerMasterDataGridView As System.Windows.Forms.DataGridView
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
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LedgerMasterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents headlist As System.Windows.Forms.ListBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents CompanyTblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RptGenTimeTblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CompanyTblTableAdapter As RetailPlus.RPDataDataSetTableAdapters.CompanyTblTableAdapter
    Friend WithEvents COCompanyNameComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents RptGenTimeTblTableAdapter As RetailPlus.RPDataDataSetTableAdapters.RptGenTimeTblTableAdapter
    Friend WithEvents DateTimePicker3 As System.Windows.Forms.DateTimePicker
    Friend WithEvents RPTGenTimeDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents VCNo As System.Windows.Forms.TextBox
    Friend WithEvents VcName As System.Windows.Forms.TextBox
    Friend WithEvents HeddNameLabel As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents LedgerNamesMasterTableAdapter As RetailPlus.RPDataDataSetTableAdapters.LedgerNamesMasterTableAdapter
    Friend WithEvents TableAdapterManager As RetailPlus.RPDataDataSetTableAdapters.TableAdapterManager
    Friend WithEvents LedgerMasterTableAdapter As RetailPlus.RPDataDataSetTableAdapters.LedgerMasterTableAdapter
    Friend WithEvents HeadAllRptDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HeadType As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Tottal As System.Windows.Forms.TextBox
    Friend WithEvents NewTo As System.Windows.Forms.DateTimePicker
End Class
