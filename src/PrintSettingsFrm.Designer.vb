<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PrintSettingsFrm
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
        Dim InvoiceTittleLabel As System.Windows.Forms.Label
        Dim SpecialNotesLabel As System.Windows.Forms.Label
        Dim PrefixLabel As System.Windows.Forms.Label
        Dim SuffixLabel As System.Windows.Forms.Label
        Dim VcNoTittleLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PrintSettingsFrm))
        Me.RPDataDataSet = New RetailPlus.RPDataDataSet()
        Me.MainLastINVBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MainLastINVTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.MainLastINVTableAdapter()
        Me.TableAdapterManager = New RetailPlus.RPDataDataSetTableAdapters.TableAdapterManager()
        Me.MainLastINVBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.MainLastINVBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.LastInvVoucherModeTextBox = New System.Windows.Forms.TextBox()
        Me.InvoiceTittleTextBox = New System.Windows.Forms.TextBox()
        Me.SpecialNotesTextBox = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.HeddNameLabel = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.SalesTabBtn = New System.Windows.Forms.Button()
        Me.PrefixTextBox = New System.Windows.Forms.TextBox()
        Me.SuffixTextBox = New System.Windows.Forms.TextBox()
        Me.VcNoTittleTextBox = New System.Windows.Forms.TextBox()
        InvoiceTittleLabel = New System.Windows.Forms.Label()
        SpecialNotesLabel = New System.Windows.Forms.Label()
        PrefixLabel = New System.Windows.Forms.Label()
        SuffixLabel = New System.Windows.Forms.Label()
        VcNoTittleLabel = New System.Windows.Forms.Label()
        CType(Me.RPDataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainLastINVBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainLastINVBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainLastINVBindingNavigator.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'InvoiceTittleLabel
        '
        InvoiceTittleLabel.AutoSize = True
        InvoiceTittleLabel.Location = New System.Drawing.Point(15, 83)
        InvoiceTittleLabel.Name = "InvoiceTittleLabel"
        InvoiceTittleLabel.Size = New System.Drawing.Size(71, 13)
        InvoiceTittleLabel.TabIndex = 3
        InvoiceTittleLabel.Text = "Invoice Tittle:"
        '
        'SpecialNotesLabel
        '
        SpecialNotesLabel.AutoSize = True
        SpecialNotesLabel.Location = New System.Drawing.Point(15, 170)
        SpecialNotesLabel.Name = "SpecialNotesLabel"
        SpecialNotesLabel.Size = New System.Drawing.Size(76, 13)
        SpecialNotesLabel.TabIndex = 5
        SpecialNotesLabel.Text = "Special Notes:"
        '
        'PrefixLabel
        '
        PrefixLabel.AutoSize = True
        PrefixLabel.Location = New System.Drawing.Point(262, 130)
        PrefixLabel.Name = "PrefixLabel"
        PrefixLabel.Size = New System.Drawing.Size(33, 13)
        PrefixLabel.TabIndex = 0
        PrefixLabel.Tag = ""
        PrefixLabel.Text = "Prefix"
        '
        'SuffixLabel
        '
        SuffixLabel.AutoSize = True
        SuffixLabel.Location = New System.Drawing.Point(368, 130)
        SuffixLabel.Name = "SuffixLabel"
        SuffixLabel.Size = New System.Drawing.Size(33, 13)
        SuffixLabel.TabIndex = 2
        SuffixLabel.Text = "Suffix"
        '
        'VcNoTittleLabel
        '
        VcNoTittleLabel.AutoSize = True
        VcNoTittleLabel.Location = New System.Drawing.Point(15, 129)
        VcNoTittleLabel.Name = "VcNoTittleLabel"
        VcNoTittleLabel.Size = New System.Drawing.Size(150, 13)
        VcNoTittleLabel.TabIndex = 0
        VcNoTittleLabel.Text = "Eg : Invoice No, Quotation No"
        '
        'RPDataDataSet
        '
        Me.RPDataDataSet.DataSetName = "RPDataDataSet"
        Me.RPDataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MainLastINVBindingSource
        '
        Me.MainLastINVBindingSource.DataMember = "MainLastINV"
        Me.MainLastINVBindingSource.DataSource = Me.RPDataDataSet
        '
        'MainLastINVTableAdapter
        '
        Me.MainLastINVTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.MainLastINVTableAdapter = Me.MainLastINVTableAdapter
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
        'MainLastINVBindingNavigator
        '
        Me.MainLastINVBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.MainLastINVBindingNavigator.BindingSource = Me.MainLastINVBindingSource
        Me.MainLastINVBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.MainLastINVBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.MainLastINVBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.MainLastINVBindingNavigatorSaveItem})
        Me.MainLastINVBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.MainLastINVBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.MainLastINVBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.MainLastINVBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.MainLastINVBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.MainLastINVBindingNavigator.Name = "MainLastINVBindingNavigator"
        Me.MainLastINVBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.MainLastINVBindingNavigator.Size = New System.Drawing.Size(532, 25)
        Me.MainLastINVBindingNavigator.TabIndex = 0
        Me.MainLastINVBindingNavigator.Text = "BindingNavigator1"
        Me.MainLastINVBindingNavigator.Visible = False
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
        'MainLastINVBindingNavigatorSaveItem
        '
        Me.MainLastINVBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MainLastINVBindingNavigatorSaveItem.Image = CType(resources.GetObject("MainLastINVBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.MainLastINVBindingNavigatorSaveItem.Name = "MainLastINVBindingNavigatorSaveItem"
        Me.MainLastINVBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.MainLastINVBindingNavigatorSaveItem.Text = "Save Data"
        '
        'LastInvVoucherModeTextBox
        '
        Me.LastInvVoucherModeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "LastInvVoucherMode", True))
        Me.LastInvVoucherModeTextBox.Enabled = False
        Me.LastInvVoucherModeTextBox.Location = New System.Drawing.Point(17, 54)
        Me.LastInvVoucherModeTextBox.Name = "LastInvVoucherModeTextBox"
        Me.LastInvVoucherModeTextBox.Size = New System.Drawing.Size(454, 20)
        Me.LastInvVoucherModeTextBox.TabIndex = 2
        Me.LastInvVoucherModeTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'InvoiceTittleTextBox
        '
        Me.InvoiceTittleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "InvoiceTittle", True))
        Me.InvoiceTittleTextBox.Location = New System.Drawing.Point(17, 97)
        Me.InvoiceTittleTextBox.Name = "InvoiceTittleTextBox"
        Me.InvoiceTittleTextBox.Size = New System.Drawing.Size(454, 20)
        Me.InvoiceTittleTextBox.TabIndex = 4
        '
        'SpecialNotesTextBox
        '
        Me.SpecialNotesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "SpecialNotes", True))
        Me.SpecialNotesTextBox.Location = New System.Drawing.Point(18, 186)
        Me.SpecialNotesTextBox.Multiline = True
        Me.SpecialNotesTextBox.Name = "SpecialNotesTextBox"
        Me.SpecialNotesTextBox.Size = New System.Drawing.Size(453, 98)
        Me.SpecialNotesTextBox.TabIndex = 6
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Teal
        Me.Panel1.Controls.Add(Me.HeddNameLabel)
        Me.Panel1.Controls.Add(Me.Button4)
        Me.Panel1.Location = New System.Drawing.Point(-3, -1)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(527, 45)
        Me.Panel1.TabIndex = 201
        '
        'HeddNameLabel
        '
        Me.HeddNameLabel.AutoSize = True
        Me.HeddNameLabel.Font = New System.Drawing.Font("Arial", 15.75!)
        Me.HeddNameLabel.ForeColor = System.Drawing.Color.White
        Me.HeddNameLabel.Location = New System.Drawing.Point(12, 9)
        Me.HeddNameLabel.Name = "HeddNameLabel"
        Me.HeddNameLabel.Size = New System.Drawing.Size(86, 24)
        Me.HeddNameLabel.TabIndex = 209
        Me.HeddNameLabel.Text = "Settings"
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
        Me.Button4.Location = New System.Drawing.Point(400, 2)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(92, 42)
        Me.Button4.TabIndex = 41
        Me.Button4.Text = "X"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape2.BorderColor = System.Drawing.Color.Teal
        Me.RectangleShape2.BorderWidth = 6
        Me.RectangleShape2.Location = New System.Drawing.Point(619, 212)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(12, 22)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(489, 346)
        Me.ShapeContainer1.TabIndex = 202
        Me.ShapeContainer1.TabStop = False
        '
        'SalesTabBtn
        '
        Me.SalesTabBtn.BackColor = System.Drawing.Color.Teal
        Me.SalesTabBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SalesTabBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.SalesTabBtn.FlatAppearance.BorderSize = 0
        Me.SalesTabBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.SalesTabBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.SalesTabBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SalesTabBtn.ForeColor = System.Drawing.Color.White
        Me.SalesTabBtn.Location = New System.Drawing.Point(324, 302)
        Me.SalesTabBtn.Name = "SalesTabBtn"
        Me.SalesTabBtn.Size = New System.Drawing.Size(147, 27)
        Me.SalesTabBtn.TabIndex = 311
        Me.SalesTabBtn.Text = "Save"
        Me.SalesTabBtn.UseVisualStyleBackColor = False
        '
        'PrefixTextBox
        '
        Me.PrefixTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "Prefix", True))
        Me.PrefixTextBox.Location = New System.Drawing.Point(265, 143)
        Me.PrefixTextBox.Name = "PrefixTextBox"
        Me.PrefixTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PrefixTextBox.TabIndex = 1
        '
        'SuffixTextBox
        '
        Me.SuffixTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "Suffix", True))
        Me.SuffixTextBox.Location = New System.Drawing.Point(371, 143)
        Me.SuffixTextBox.Name = "SuffixTextBox"
        Me.SuffixTextBox.Size = New System.Drawing.Size(100, 20)
        Me.SuffixTextBox.TabIndex = 3
        '
        'VcNoTittleTextBox
        '
        Me.VcNoTittleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainLastINVBindingSource, "VcNoTittle", True))
        Me.VcNoTittleTextBox.Location = New System.Drawing.Point(18, 143)
        Me.VcNoTittleTextBox.Name = "VcNoTittleTextBox"
        Me.VcNoTittleTextBox.Size = New System.Drawing.Size(241, 20)
        Me.VcNoTittleTextBox.TabIndex = 1
        '
        'PrintSettingsFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(489, 346)
        Me.Controls.Add(VcNoTittleLabel)
        Me.Controls.Add(Me.VcNoTittleTextBox)
        Me.Controls.Add(SuffixLabel)
        Me.Controls.Add(Me.SuffixTextBox)
        Me.Controls.Add(PrefixLabel)
        Me.Controls.Add(Me.PrefixTextBox)
        Me.Controls.Add(Me.SalesTabBtn)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(SpecialNotesLabel)
        Me.Controls.Add(Me.SpecialNotesTextBox)
        Me.Controls.Add(InvoiceTittleLabel)
        Me.Controls.Add(Me.InvoiceTittleTextBox)
        Me.Controls.Add(Me.LastInvVoucherModeTextBox)
        Me.Controls.Add(Me.MainLastINVBindingNavigator)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "PrintSettingsFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PrintSettingsFrm"
        CType(Me.RPDataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainLastINVBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainLastINVBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainLastINVBindingNavigator.ResumeLayout(False)
        Me.MainLastINVBindingNavigator.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RPDataDataSet As RetailPlus.RPDataDataSet
    Friend WithEvents MainLastINVBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MainLastINVTableAdapter As RetailPlus.RPDataDataSetTableAdapters.MainLastINVTableAdapter
    Friend WithEvents TableAdapterManager As RetailPlus.RPDataDataSetTableAdapters.TableAdapterManager
    Friend WithEvents MainLastINVBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents MainLastINVBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents LastInvVoucherModeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents InvoiceTittleTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SpecialNotesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents HeddNameLabel As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents SalesTabBtn As System.Windows.Forms.Button
    Friend WithEvents PrefixTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SuffixTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VcNoTittleTextBox As System.Windows.Forms.TextBox
End Class
