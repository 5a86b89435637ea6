Partial Class MOP2Frm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.MopBankCombo = New System.Windows.Forms.ComboBox()
        Me.LedgerNamesMasterBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.RPDataDataSet = New RetailPlus.RPDataDataSet()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.MOPBillAmtBank = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.MixPartyText = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.MixBankAccountCombo = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.MixCashAccountCombo = New System.Windows.Forms.ComboBox()
        Me.LedgerNamesMasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MixedCreditTxt = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.MixedTotalTxt = New System.Windows.Forms.TextBox()
        Me.MixedBankTxt = New System.Windows.Forms.TextBox()
        Me.MixedCashTxt = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CreditPartyTxt = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CreditBillAmtTxt = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.CashAccountCombo = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.MopCashChangeAmtTxt = New System.Windows.Forms.TextBox()
        Me.MopCashReceiveAmtTxt = New System.Windows.Forms.TextBox()
        Me.MopCashBillAmtTxt = New System.Windows.Forms.TextBox()
        Me.CashTimer = New System.Windows.Forms.Timer(Me.components)
        Me.CreditTimer = New System.Windows.Forms.Timer(Me.components)
        Me.LedgerNamesMasterTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.LedgerNamesMasterTableAdapter()
        Me.BankTimer = New System.Windows.Forms.Timer(Me.components)
        Me.MixedTimer = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ShortKeyTxt = New System.Windows.Forms.TextBox()
        Me.ShortKeysBtn = New System.Windows.Forms.Button()
        Me.MopMixedButton = New System.Windows.Forms.Button()
        Me.MOPBankMenueBtn = New System.Windows.Forms.Button()
        Me.MOPCreditMenueBtn = New System.Windows.Forms.Button()
        Me.MOPCashBtn = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.TittleHead = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.CashSaveBtn = New System.Windows.Forms.Button()
        Me.CashPannel = New System.Windows.Forms.Panel()
        Me.CreditPannel = New System.Windows.Forms.Panel()
        Me.CreditSaveBtn2 = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.MixPanel = New System.Windows.Forms.Panel()
        Me.MOPMixButton = New System.Windows.Forms.Button()
        Me.BankPanel = New System.Windows.Forms.Panel()
        Me.MOPBankSaveBtn = New System.Windows.Forms.Button()
        CType(Me.LedgerNamesMasterBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RPDataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerNamesMasterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.CashPannel.SuspendLayout()
        Me.CreditPannel.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.MixPanel.SuspendLayout()
        Me.BankPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(21, 77)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(56, 16)
        Me.Label6.TabIndex = 215
        Me.Label6.Text = "Account"
        '
        'MopBankCombo
        '
        Me.MopBankCombo.DataSource = Me.LedgerNamesMasterBindingSource1
        Me.MopBankCombo.DisplayMember = "LedgerName"
        Me.MopBankCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MopBankCombo.Font = New System.Drawing.Font("Arial", 17.0!)
        Me.MopBankCombo.FormattingEnabled = True
        Me.MopBankCombo.Location = New System.Drawing.Point(22, 93)
        Me.MopBankCombo.Name = "MopBankCombo"
        Me.MopBankCombo.Size = New System.Drawing.Size(586, 34)
        Me.MopBankCombo.TabIndex = 214
        '
        'LedgerNamesMasterBindingSource1
        '
        Me.LedgerNamesMasterBindingSource1.DataMember = "LedgerNamesMaster"
        Me.LedgerNamesMasterBindingSource1.DataSource = Me.RPDataDataSet
        '
        'RPDataDataSet
        '
        Me.RPDataDataSet.DataSetName = "RPDataDataSet"
        Me.RPDataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(19, 153)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(59, 13)
        Me.Label9.TabIndex = 211
        Me.Label9.Text = "Bill Amount"
        '
        'MOPBillAmtBank
        '
        Me.MOPBillAmtBank.Enabled = False
        Me.MOPBillAmtBank.Font = New System.Drawing.Font("Arial", 17.0!)
        Me.MOPBillAmtBank.Location = New System.Drawing.Point(22, 168)
        Me.MOPBillAmtBank.Name = "MOPBillAmtBank"
        Me.MOPBillAmtBank.Size = New System.Drawing.Size(586, 34)
        Me.MOPBillAmtBank.TabIndex = 207
        Me.MOPBillAmtBank.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(22, 163)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(31, 13)
        Me.Label15.TabIndex = 227
        Me.Label15.Text = "Party"
        '
        'MixPartyText
        '
        Me.MixPartyText.Enabled = False
        Me.MixPartyText.Font = New System.Drawing.Font("Arial", 17.0!)
        Me.MixPartyText.Location = New System.Drawing.Point(24, 177)
        Me.MixPartyText.Name = "MixPartyText"
        Me.MixPartyText.Size = New System.Drawing.Size(240, 34)
        Me.MixPartyText.TabIndex = 226
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(21, 91)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(89, 16)
        Me.Label14.TabIndex = 225
        Me.Label14.Text = "Bank Account"
        '
        'MixBankAccountCombo
        '
        Me.MixBankAccountCombo.DataSource = Me.LedgerNamesMasterBindingSource1
        Me.MixBankAccountCombo.DisplayMember = "LedgerName"
        Me.MixBankAccountCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MixBankAccountCombo.Font = New System.Drawing.Font("Arial", 17.0!)
        Me.MixBankAccountCombo.FormattingEnabled = True
        Me.MixBankAccountCombo.Location = New System.Drawing.Point(24, 107)
        Me.MixBankAccountCombo.Name = "MixBankAccountCombo"
        Me.MixBankAccountCombo.Size = New System.Drawing.Size(240, 34)
        Me.MixBankAccountCombo.TabIndex = 224
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(21, 17)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(89, 16)
        Me.Label13.TabIndex = 223
        Me.Label13.Text = "Cash Account"
        '
        'MixCashAccountCombo
        '
        Me.MixCashAccountCombo.DataSource = Me.LedgerNamesMasterBindingSource
        Me.MixCashAccountCombo.DisplayMember = "LedgerName"
        Me.MixCashAccountCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MixCashAccountCombo.Font = New System.Drawing.Font("Arial", 17.0!)
        Me.MixCashAccountCombo.FormattingEnabled = True
        Me.MixCashAccountCombo.Location = New System.Drawing.Point(24, 34)
        Me.MixCashAccountCombo.Name = "MixCashAccountCombo"
        Me.MixCashAccountCombo.Size = New System.Drawing.Size(240, 34)
        Me.MixCashAccountCombo.TabIndex = 222
        '
        'LedgerNamesMasterBindingSource
        '
        Me.LedgerNamesMasterBindingSource.DataMember = "LedgerNamesMaster"
        Me.LedgerNamesMasterBindingSource.DataSource = Me.RPDataDataSet
        '
        'MixedCreditTxt
        '
        Me.MixedCreditTxt.Font = New System.Drawing.Font("Arial", 17.0!)
        Me.MixedCreditTxt.Location = New System.Drawing.Point(270, 177)
        Me.MixedCreditTxt.Name = "MixedCreditTxt"
        Me.MixedCreditTxt.Size = New System.Drawing.Size(340, 34)
        Me.MixedCreditTxt.TabIndex = 215
        Me.MixedCreditTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(23, 226)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(83, 16)
        Me.Label7.TabIndex = 220
        Me.Label7.Text = "Total Amount"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(267, 162)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(90, 16)
        Me.Label8.TabIndex = 219
        Me.Label8.Text = "Credit Amount"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(267, 90)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(86, 16)
        Me.Label10.TabIndex = 218
        Me.Label10.Text = "Bank Amount"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(267, 18)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(86, 16)
        Me.Label12.TabIndex = 217
        Me.Label12.Text = "Cash Amount"
        '
        'MixedTotalTxt
        '
        Me.MixedTotalTxt.Enabled = False
        Me.MixedTotalTxt.Font = New System.Drawing.Font("Arial", 17.0!)
        Me.MixedTotalTxt.Location = New System.Drawing.Point(25, 242)
        Me.MixedTotalTxt.Name = "MixedTotalTxt"
        Me.MixedTotalTxt.Size = New System.Drawing.Size(585, 34)
        Me.MixedTotalTxt.TabIndex = 216
        Me.MixedTotalTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MixedBankTxt
        '
        Me.MixedBankTxt.Font = New System.Drawing.Font("Arial", 17.0!)
        Me.MixedBankTxt.Location = New System.Drawing.Point(270, 106)
        Me.MixedBankTxt.Name = "MixedBankTxt"
        Me.MixedBankTxt.Size = New System.Drawing.Size(340, 34)
        Me.MixedBankTxt.TabIndex = 214
        Me.MixedBankTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MixedCashTxt
        '
        Me.MixedCashTxt.Font = New System.Drawing.Font("Arial", 17.0!)
        Me.MixedCashTxt.Location = New System.Drawing.Point(270, 34)
        Me.MixedCashTxt.Name = "MixedCashTxt"
        Me.MixedCashTxt.Size = New System.Drawing.Size(340, 34)
        Me.MixedCashTxt.TabIndex = 213
        Me.MixedCashTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(17, 69)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(31, 13)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Party"
        '
        'CreditPartyTxt
        '
        Me.CreditPartyTxt.Enabled = False
        Me.CreditPartyTxt.Font = New System.Drawing.Font("Arial", 17.0!)
        Me.CreditPartyTxt.Location = New System.Drawing.Point(20, 85)
        Me.CreditPartyTxt.Name = "CreditPartyTxt"
        Me.CreditPartyTxt.Size = New System.Drawing.Size(586, 34)
        Me.CreditPartyTxt.TabIndex = 8
        Me.CreditPartyTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(17, 144)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(59, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Bill Amount"
        '
        'CreditBillAmtTxt
        '
        Me.CreditBillAmtTxt.Enabled = False
        Me.CreditBillAmtTxt.Font = New System.Drawing.Font("Arial", 17.0!)
        Me.CreditBillAmtTxt.Location = New System.Drawing.Point(20, 160)
        Me.CreditBillAmtTxt.Name = "CreditBillAmtTxt"
        Me.CreditBillAmtTxt.Size = New System.Drawing.Size(586, 34)
        Me.CreditBillAmtTxt.TabIndex = 5
        Me.CreditBillAmtTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(16, 18)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(56, 16)
        Me.Label11.TabIndex = 206
        Me.Label11.Text = "Account"
        '
        'CashAccountCombo
        '
        Me.CashAccountCombo.DataSource = Me.LedgerNamesMasterBindingSource
        Me.CashAccountCombo.DisplayMember = "LedgerName"
        Me.CashAccountCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CashAccountCombo.Font = New System.Drawing.Font("Arial", 17.0!)
        Me.CashAccountCombo.FormattingEnabled = True
        Me.CashAccountCombo.Location = New System.Drawing.Point(19, 37)
        Me.CashAccountCombo.Name = "CashAccountCombo"
        Me.CashAccountCombo.Size = New System.Drawing.Size(586, 34)
        Me.CashAccountCombo.TabIndex = 205
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(16, 219)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(46, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Chainge"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(16, 157)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(112, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Receive/Paid Amount"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(16, 92)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(59, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Bill Amount"
        '
        'MopCashChangeAmtTxt
        '
        Me.MopCashChangeAmtTxt.Enabled = False
        Me.MopCashChangeAmtTxt.Font = New System.Drawing.Font("Arial", 17.0!)
        Me.MopCashChangeAmtTxt.Location = New System.Drawing.Point(19, 235)
        Me.MopCashChangeAmtTxt.Name = "MopCashChangeAmtTxt"
        Me.MopCashChangeAmtTxt.Size = New System.Drawing.Size(586, 34)
        Me.MopCashChangeAmtTxt.TabIndex = 2
        Me.MopCashChangeAmtTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MopCashReceiveAmtTxt
        '
        Me.MopCashReceiveAmtTxt.Font = New System.Drawing.Font("Arial", 17.0!)
        Me.MopCashReceiveAmtTxt.Location = New System.Drawing.Point(19, 173)
        Me.MopCashReceiveAmtTxt.Name = "MopCashReceiveAmtTxt"
        Me.MopCashReceiveAmtTxt.Size = New System.Drawing.Size(586, 34)
        Me.MopCashReceiveAmtTxt.TabIndex = 1
        Me.MopCashReceiveAmtTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MopCashBillAmtTxt
        '
        Me.MopCashBillAmtTxt.Enabled = False
        Me.MopCashBillAmtTxt.Font = New System.Drawing.Font("Arial", 17.0!)
        Me.MopCashBillAmtTxt.Location = New System.Drawing.Point(19, 108)
        Me.MopCashBillAmtTxt.Name = "MopCashBillAmtTxt"
        Me.MopCashBillAmtTxt.Size = New System.Drawing.Size(586, 34)
        Me.MopCashBillAmtTxt.TabIndex = 0
        Me.MopCashBillAmtTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CashTimer
        '
        Me.CashTimer.Interval = 250
        '
        'CreditTimer
        '
        Me.CreditTimer.Interval = 250
        '
        'LedgerNamesMasterTableAdapter
        '
        Me.LedgerNamesMasterTableAdapter.ClearBeforeFill = True
        '
        'BankTimer
        '
        Me.BankTimer.Interval = 250
        '
        'MixedTimer
        '
        Me.MixedTimer.Interval = 250
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Teal
        Me.Panel1.Controls.Add(Me.ShortKeyTxt)
        Me.Panel1.Controls.Add(Me.ShortKeysBtn)
        Me.Panel1.Controls.Add(Me.MopMixedButton)
        Me.Panel1.Controls.Add(Me.MOPBankMenueBtn)
        Me.Panel1.Controls.Add(Me.MOPCreditMenueBtn)
        Me.Panel1.Controls.Add(Me.MOPCashBtn)
        Me.Panel1.Location = New System.Drawing.Point(-9, -5)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(233, 510)
        Me.Panel1.TabIndex = 1
        '
        'ShortKeyTxt
        '
        Me.ShortKeyTxt.Location = New System.Drawing.Point(127, 337)
        Me.ShortKeyTxt.Multiline = True
        Me.ShortKeyTxt.Name = "ShortKeyTxt"
        Me.ShortKeyTxt.Size = New System.Drawing.Size(97, 31)
        Me.ShortKeyTxt.TabIndex = 378
        Me.ShortKeyTxt.Text = "Alt+C - Cash" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Alt+R - Credit" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Alt+B - Bank" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Alt+M - Mix" & _
    "ed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ESC : Close"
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
        Me.ShortKeysBtn.Location = New System.Drawing.Point(12, 434)
        Me.ShortKeysBtn.Name = "ShortKeysBtn"
        Me.ShortKeysBtn.Size = New System.Drawing.Size(103, 23)
        Me.ShortKeysBtn.TabIndex = 377
        Me.ShortKeysBtn.Text = "Short Keys"
        Me.ShortKeysBtn.UseVisualStyleBackColor = False
        '
        'MopMixedButton
        '
        Me.MopMixedButton.BackColor = System.Drawing.Color.Teal
        Me.MopMixedButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MopMixedButton.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.MopMixedButton.FlatAppearance.BorderSize = 0
        Me.MopMixedButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.MopMixedButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.MopMixedButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MopMixedButton.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MopMixedButton.ForeColor = System.Drawing.Color.White
        Me.MopMixedButton.Location = New System.Drawing.Point(7, 342)
        Me.MopMixedButton.Name = "MopMixedButton"
        Me.MopMixedButton.Size = New System.Drawing.Size(230, 123)
        Me.MopMixedButton.TabIndex = 336
        Me.MopMixedButton.Text = "MIXED"
        Me.MopMixedButton.UseVisualStyleBackColor = False
        '
        'MOPBankMenueBtn
        '
        Me.MOPBankMenueBtn.BackColor = System.Drawing.Color.Teal
        Me.MOPBankMenueBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MOPBankMenueBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.MOPBankMenueBtn.FlatAppearance.BorderSize = 0
        Me.MOPBankMenueBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.MOPBankMenueBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.MOPBankMenueBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MOPBankMenueBtn.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MOPBankMenueBtn.ForeColor = System.Drawing.Color.White
        Me.MOPBankMenueBtn.Location = New System.Drawing.Point(7, 230)
        Me.MOPBankMenueBtn.Name = "MOPBankMenueBtn"
        Me.MOPBankMenueBtn.Size = New System.Drawing.Size(230, 111)
        Me.MOPBankMenueBtn.TabIndex = 337
        Me.MOPBankMenueBtn.Text = "BANK"
        Me.MOPBankMenueBtn.UseVisualStyleBackColor = False
        '
        'MOPCreditMenueBtn
        '
        Me.MOPCreditMenueBtn.BackColor = System.Drawing.Color.Teal
        Me.MOPCreditMenueBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MOPCreditMenueBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.MOPCreditMenueBtn.FlatAppearance.BorderSize = 0
        Me.MOPCreditMenueBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.MOPCreditMenueBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.MOPCreditMenueBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MOPCreditMenueBtn.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MOPCreditMenueBtn.ForeColor = System.Drawing.Color.White
        Me.MOPCreditMenueBtn.Location = New System.Drawing.Point(7, 118)
        Me.MOPCreditMenueBtn.Name = "MOPCreditMenueBtn"
        Me.MOPCreditMenueBtn.Size = New System.Drawing.Size(230, 111)
        Me.MOPCreditMenueBtn.TabIndex = 336
        Me.MOPCreditMenueBtn.Text = "CREDIT"
        Me.MOPCreditMenueBtn.UseVisualStyleBackColor = False
        '
        'MOPCashBtn
        '
        Me.MOPCashBtn.BackColor = System.Drawing.Color.Teal
        Me.MOPCashBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MOPCashBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.MOPCashBtn.FlatAppearance.BorderSize = 0
        Me.MOPCashBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.MOPCashBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.MOPCashBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MOPCashBtn.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MOPCashBtn.ForeColor = System.Drawing.Color.White
        Me.MOPCashBtn.Location = New System.Drawing.Point(7, 6)
        Me.MOPCashBtn.Name = "MOPCashBtn"
        Me.MOPCashBtn.Size = New System.Drawing.Size(230, 111)
        Me.MOPCashBtn.TabIndex = 335
        Me.MOPCashBtn.Text = "CASH"
        Me.MOPCashBtn.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel2.Controls.Add(Me.TittleHead)
        Me.Panel2.Location = New System.Drawing.Point(489, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(317, 42)
        Me.Panel2.TabIndex = 338
        '
        'TittleHead
        '
        Me.TittleHead.BackColor = System.Drawing.Color.Teal
        Me.TittleHead.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TittleHead.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TittleHead.ForeColor = System.Drawing.Color.White
        Me.TittleHead.Location = New System.Drawing.Point(0, 0)
        Me.TittleHead.Name = "TittleHead"
        Me.TittleHead.Size = New System.Drawing.Size(317, 42)
        Me.TittleHead.TabIndex = 335
        Me.TittleHead.Text = "Mode Of Payment"
        Me.TittleHead.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.Button5.Font = New System.Drawing.Font("Arial", 15.75!)
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(808, -1)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 43)
        Me.Button5.TabIndex = 337
        Me.Button5.Text = "X"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape2.BorderColor = System.Drawing.Color.Teal
        Me.RectangleShape2.BorderWidth = 6
        Me.RectangleShape2.Location = New System.Drawing.Point(1135, 90)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(28, 39)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(879, 455)
        Me.ShapeContainer1.TabIndex = 339
        Me.ShapeContainer1.TabStop = False
        '
        'CashSaveBtn
        '
        Me.CashSaveBtn.BackColor = System.Drawing.Color.Teal
        Me.CashSaveBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CashSaveBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.CashSaveBtn.FlatAppearance.BorderSize = 0
        Me.CashSaveBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.CashSaveBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.CashSaveBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CashSaveBtn.Font = New System.Drawing.Font("Arial", 15.75!)
        Me.CashSaveBtn.ForeColor = System.Drawing.Color.White
        Me.CashSaveBtn.Location = New System.Drawing.Point(19, 295)
        Me.CashSaveBtn.Name = "CashSaveBtn"
        Me.CashSaveBtn.Size = New System.Drawing.Size(586, 64)
        Me.CashSaveBtn.TabIndex = 338
        Me.CashSaveBtn.Text = "Save (F6)"
        Me.CashSaveBtn.UseVisualStyleBackColor = False
        '
        'CashPannel
        '
        Me.CashPannel.BackColor = System.Drawing.Color.White
        Me.CashPannel.Controls.Add(Me.CashSaveBtn)
        Me.CashPannel.Controls.Add(Me.CashAccountCombo)
        Me.CashPannel.Controls.Add(Me.Label11)
        Me.CashPannel.Controls.Add(Me.MopCashBillAmtTxt)
        Me.CashPannel.Controls.Add(Me.MopCashReceiveAmtTxt)
        Me.CashPannel.Controls.Add(Me.Label3)
        Me.CashPannel.Controls.Add(Me.MopCashChangeAmtTxt)
        Me.CashPannel.Controls.Add(Me.Label2)
        Me.CashPannel.Controls.Add(Me.Label1)
        Me.CashPannel.Location = New System.Drawing.Point(14, 51)
        Me.CashPannel.Name = "CashPannel"
        Me.CashPannel.Size = New System.Drawing.Size(106, 15)
        Me.CashPannel.TabIndex = 341
        Me.CashPannel.Visible = False
        '
        'CreditPannel
        '
        Me.CreditPannel.BackColor = System.Drawing.Color.White
        Me.CreditPannel.Controls.Add(Me.CreditSaveBtn2)
        Me.CreditPannel.Controls.Add(Me.Label5)
        Me.CreditPannel.Controls.Add(Me.CreditBillAmtTxt)
        Me.CreditPannel.Controls.Add(Me.CreditPartyTxt)
        Me.CreditPannel.Controls.Add(Me.Label4)
        Me.CreditPannel.Location = New System.Drawing.Point(14, 14)
        Me.CreditPannel.Name = "CreditPannel"
        Me.CreditPannel.Size = New System.Drawing.Size(119, 10)
        Me.CreditPannel.TabIndex = 0
        Me.CreditPannel.Visible = False
        '
        'CreditSaveBtn2
        '
        Me.CreditSaveBtn2.BackColor = System.Drawing.Color.Teal
        Me.CreditSaveBtn2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CreditSaveBtn2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.CreditSaveBtn2.FlatAppearance.BorderSize = 0
        Me.CreditSaveBtn2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.CreditSaveBtn2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.CreditSaveBtn2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CreditSaveBtn2.Font = New System.Drawing.Font("Arial", 15.75!)
        Me.CreditSaveBtn2.ForeColor = System.Drawing.Color.White
        Me.CreditSaveBtn2.Location = New System.Drawing.Point(20, 242)
        Me.CreditSaveBtn2.Name = "CreditSaveBtn2"
        Me.CreditSaveBtn2.Size = New System.Drawing.Size(586, 64)
        Me.CreditSaveBtn2.TabIndex = 339
        Me.CreditSaveBtn2.Text = "Save (F6)"
        Me.CreditSaveBtn2.UseVisualStyleBackColor = False
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.CashPannel)
        Me.Panel3.Controls.Add(Me.MixPanel)
        Me.Panel3.Controls.Add(Me.CreditPannel)
        Me.Panel3.Controls.Add(Me.BankPanel)
        Me.Panel3.Location = New System.Drawing.Point(235, 51)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(636, 394)
        Me.Panel3.TabIndex = 342
        '
        'MixPanel
        '
        Me.MixPanel.BackColor = System.Drawing.Color.White
        Me.MixPanel.Controls.Add(Me.MixedTotalTxt)
        Me.MixPanel.Controls.Add(Me.Label15)
        Me.MixPanel.Controls.Add(Me.MOPMixButton)
        Me.MixPanel.Controls.Add(Me.MixPartyText)
        Me.MixPanel.Controls.Add(Me.MixBankAccountCombo)
        Me.MixPanel.Controls.Add(Me.Label14)
        Me.MixPanel.Controls.Add(Me.MixedCashTxt)
        Me.MixPanel.Controls.Add(Me.MixedBankTxt)
        Me.MixPanel.Controls.Add(Me.Label13)
        Me.MixPanel.Controls.Add(Me.MixCashAccountCombo)
        Me.MixPanel.Controls.Add(Me.Label12)
        Me.MixPanel.Controls.Add(Me.MixedCreditTxt)
        Me.MixPanel.Controls.Add(Me.Label10)
        Me.MixPanel.Controls.Add(Me.Label8)
        Me.MixPanel.Controls.Add(Me.Label7)
        Me.MixPanel.Location = New System.Drawing.Point(14, 72)
        Me.MixPanel.Name = "MixPanel"
        Me.MixPanel.Size = New System.Drawing.Size(72, 13)
        Me.MixPanel.TabIndex = 0
        '
        'MOPMixButton
        '
        Me.MOPMixButton.BackColor = System.Drawing.Color.Teal
        Me.MOPMixButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MOPMixButton.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.MOPMixButton.FlatAppearance.BorderSize = 0
        Me.MOPMixButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.MOPMixButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.MOPMixButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MOPMixButton.Font = New System.Drawing.Font("Arial", 15.75!)
        Me.MOPMixButton.ForeColor = System.Drawing.Color.White
        Me.MOPMixButton.Location = New System.Drawing.Point(24, 296)
        Me.MOPMixButton.Name = "MOPMixButton"
        Me.MOPMixButton.Size = New System.Drawing.Size(586, 64)
        Me.MOPMixButton.TabIndex = 339
        Me.MOPMixButton.Text = "Save (F6)"
        Me.MOPMixButton.UseVisualStyleBackColor = False
        '
        'BankPanel
        '
        Me.BankPanel.BackColor = System.Drawing.Color.White
        Me.BankPanel.Controls.Add(Me.MOPBillAmtBank)
        Me.BankPanel.Controls.Add(Me.MopBankCombo)
        Me.BankPanel.Controls.Add(Me.MOPBankSaveBtn)
        Me.BankPanel.Controls.Add(Me.Label6)
        Me.BankPanel.Controls.Add(Me.Label9)
        Me.BankPanel.Location = New System.Drawing.Point(14, 30)
        Me.BankPanel.Name = "BankPanel"
        Me.BankPanel.Size = New System.Drawing.Size(110, 15)
        Me.BankPanel.TabIndex = 0
        '
        'MOPBankSaveBtn
        '
        Me.MOPBankSaveBtn.BackColor = System.Drawing.Color.Teal
        Me.MOPBankSaveBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MOPBankSaveBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.MOPBankSaveBtn.FlatAppearance.BorderSize = 0
        Me.MOPBankSaveBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.MOPBankSaveBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.MOPBankSaveBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MOPBankSaveBtn.Font = New System.Drawing.Font("Arial", 15.75!)
        Me.MOPBankSaveBtn.ForeColor = System.Drawing.Color.White
        Me.MOPBankSaveBtn.Location = New System.Drawing.Point(22, 235)
        Me.MOPBankSaveBtn.Name = "MOPBankSaveBtn"
        Me.MOPBankSaveBtn.Size = New System.Drawing.Size(586, 64)
        Me.MOPBankSaveBtn.TabIndex = 340
        Me.MOPBankSaveBtn.Text = "Save (F6)"
        Me.MOPBankSaveBtn.UseVisualStyleBackColor = False
        '
        'MOP2Frm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.ClientSize = New System.Drawing.Size(879, 455)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "MOP2Frm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MOP2Frm"
        CType(Me.LedgerNamesMasterBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RPDataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerNamesMasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.CashPannel.ResumeLayout(False)
        Me.CashPannel.PerformLayout()
        Me.CreditPannel.ResumeLayout(False)
        Me.CreditPannel.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.MixPanel.ResumeLayout(False)
        Me.MixPanel.PerformLayout()
        Me.BankPanel.ResumeLayout(False)
        Me.BankPanel.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
