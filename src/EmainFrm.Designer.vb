<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EmainFrm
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
        Dim RGSoftNameLabel As System.Windows.Forms.Label
        Dim RGPermissionsLabel As System.Windows.Forms.Label
        Dim RGOfflinePXCdLabel As System.Windows.Forms.Label
        Dim RGSoftTypeLabel As System.Windows.Forms.Label
        Dim RGSysidLabel As System.Windows.Forms.Label
        Dim RGEmailLabel As System.Windows.Forms.Label
        Dim RGCountryLabel As System.Windows.Forms.Label
        Dim RGPhoneLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EmainFrm))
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
        Me.RGSoftNameTextBox = New System.Windows.Forms.TextBox()
        Me.RGPermissionsTextBox = New System.Windows.Forms.TextBox()
        Me.RGOfflinePXCdTextBox = New System.Windows.Forms.TextBox()
        Me.RGSoftTypeTextBox = New System.Windows.Forms.TextBox()
        Me.RGSysidTextBox = New System.Windows.Forms.TextBox()
        Me.RGEmailTextBox = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.RGMobTextBox = New System.Windows.Forms.TextBox()
        Me.RGCountryTextBox = New System.Windows.Forms.TextBox()
        RGSoftNameLabel = New System.Windows.Forms.Label()
        RGPermissionsLabel = New System.Windows.Forms.Label()
        RGOfflinePXCdLabel = New System.Windows.Forms.Label()
        RGSoftTypeLabel = New System.Windows.Forms.Label()
        RGSysidLabel = New System.Windows.Forms.Label()
        RGEmailLabel = New System.Windows.Forms.Label()
        RGCountryLabel = New System.Windows.Forms.Label()
        RGPhoneLabel = New System.Windows.Forms.Label()
        CType(Me.RPDataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErgDatasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErgDatasBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ErgDatasBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'RGSoftNameLabel
        '
        RGSoftNameLabel.AutoSize = True
        RGSoftNameLabel.Location = New System.Drawing.Point(1023, 260)
        RGSoftNameLabel.Name = "RGSoftNameLabel"
        RGSoftNameLabel.Size = New System.Drawing.Size(76, 13)
        RGSoftNameLabel.TabIndex = 39
        RGSoftNameLabel.Text = "RGSoft Name:"
        '
        'RGPermissionsLabel
        '
        RGPermissionsLabel.AutoSize = True
        RGPermissionsLabel.Location = New System.Drawing.Point(903, 260)
        RGPermissionsLabel.Name = "RGPermissionsLabel"
        RGPermissionsLabel.Size = New System.Drawing.Size(81, 13)
        RGPermissionsLabel.TabIndex = 37
        RGPermissionsLabel.Text = "RGPermissions:"
        '
        'RGOfflinePXCdLabel
        '
        RGOfflinePXCdLabel.AutoSize = True
        RGOfflinePXCdLabel.Location = New System.Drawing.Point(750, 260)
        RGOfflinePXCdLabel.Name = "RGOfflinePXCdLabel"
        RGOfflinePXCdLabel.Size = New System.Drawing.Size(86, 13)
        RGOfflinePXCdLabel.TabIndex = 35
        RGOfflinePXCdLabel.Text = "RGOffline PXCd:"
        '
        'RGSoftTypeLabel
        '
        RGSoftTypeLabel.AutoSize = True
        RGSoftTypeLabel.Location = New System.Drawing.Point(750, 207)
        RGSoftTypeLabel.Name = "RGSoftTypeLabel"
        RGSoftTypeLabel.Size = New System.Drawing.Size(72, 13)
        RGSoftTypeLabel.TabIndex = 33
        RGSoftTypeLabel.Text = "RGSoft Type:"
        '
        'RGSysidLabel
        '
        RGSysidLabel.AutoSize = True
        RGSysidLabel.Location = New System.Drawing.Point(750, 149)
        RGSysidLabel.Name = "RGSysidLabel"
        RGSysidLabel.Size = New System.Drawing.Size(51, 13)
        RGSysidLabel.TabIndex = 31
        RGSysidLabel.Text = "RGSysid:"
        '
        'RGEmailLabel
        '
        RGEmailLabel.AutoSize = True
        RGEmailLabel.Location = New System.Drawing.Point(12, 19)
        RGEmailLabel.Name = "RGEmailLabel"
        RGEmailLabel.Size = New System.Drawing.Size(120, 13)
        RGEmailLabel.TabIndex = 29
        RGEmailLabel.Text = "Please Enter Your Email"
        '
        'RGCountryLabel
        '
        RGCountryLabel.AutoSize = True
        RGCountryLabel.Location = New System.Drawing.Point(12, 69)
        RGCountryLabel.Name = "RGCountryLabel"
        RGCountryLabel.Size = New System.Drawing.Size(43, 13)
        RGCountryLabel.TabIndex = 44
        RGCountryLabel.Text = "Country"
        '
        'RGPhoneLabel
        '
        RGPhoneLabel.AutoSize = True
        RGPhoneLabel.Location = New System.Drawing.Point(12, 118)
        RGPhoneLabel.Name = "RGPhoneLabel"
        RGPhoneLabel.Size = New System.Drawing.Size(112, 13)
        RGPhoneLabel.TabIndex = 43
        RGPhoneLabel.Text = "Mobile Phone Number"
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
        Me.ErgDatasBindingNavigator.Size = New System.Drawing.Size(1188, 20)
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
        'RGSoftNameTextBox
        '
        Me.RGSoftNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ErgDatasBindingSource, "RGSoftName", True))
        Me.RGSoftNameTextBox.Location = New System.Drawing.Point(1026, 276)
        Me.RGSoftNameTextBox.Name = "RGSoftNameTextBox"
        Me.RGSoftNameTextBox.Size = New System.Drawing.Size(168, 20)
        Me.RGSoftNameTextBox.TabIndex = 40
        '
        'RGPermissionsTextBox
        '
        Me.RGPermissionsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ErgDatasBindingSource, "RGPermissions", True))
        Me.RGPermissionsTextBox.Location = New System.Drawing.Point(904, 276)
        Me.RGPermissionsTextBox.Name = "RGPermissionsTextBox"
        Me.RGPermissionsTextBox.Size = New System.Drawing.Size(119, 20)
        Me.RGPermissionsTextBox.TabIndex = 38
        '
        'RGOfflinePXCdTextBox
        '
        Me.RGOfflinePXCdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ErgDatasBindingSource, "RGOfflinePXCd", True))
        Me.RGOfflinePXCdTextBox.Location = New System.Drawing.Point(753, 276)
        Me.RGOfflinePXCdTextBox.Name = "RGOfflinePXCdTextBox"
        Me.RGOfflinePXCdTextBox.Size = New System.Drawing.Size(145, 20)
        Me.RGOfflinePXCdTextBox.TabIndex = 36
        '
        'RGSoftTypeTextBox
        '
        Me.RGSoftTypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ErgDatasBindingSource, "RGSoftType", True))
        Me.RGSoftTypeTextBox.Location = New System.Drawing.Point(753, 223)
        Me.RGSoftTypeTextBox.Name = "RGSoftTypeTextBox"
        Me.RGSoftTypeTextBox.Size = New System.Drawing.Size(441, 20)
        Me.RGSoftTypeTextBox.TabIndex = 34
        '
        'RGSysidTextBox
        '
        Me.RGSysidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ErgDatasBindingSource, "RGSysid", True))
        Me.RGSysidTextBox.Location = New System.Drawing.Point(753, 165)
        Me.RGSysidTextBox.Name = "RGSysidTextBox"
        Me.RGSysidTextBox.Size = New System.Drawing.Size(441, 20)
        Me.RGSysidTextBox.TabIndex = 32
        '
        'RGEmailTextBox
        '
        Me.RGEmailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ErgDatasBindingSource, "RGEmail", True))
        Me.RGEmailTextBox.Location = New System.Drawing.Point(15, 35)
        Me.RGEmailTextBox.Name = "RGEmailTextBox"
        Me.RGEmailTextBox.Size = New System.Drawing.Size(349, 20)
        Me.RGEmailTextBox.TabIndex = 0
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(15, 176)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(349, 34)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Done"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'RGMobTextBox
        '
        Me.RGMobTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ErgDatasBindingSource, "RGMob", True))
        Me.RGMobTextBox.Location = New System.Drawing.Point(15, 134)
        Me.RGMobTextBox.Name = "RGMobTextBox"
        Me.RGMobTextBox.Size = New System.Drawing.Size(349, 20)
        Me.RGMobTextBox.TabIndex = 2
        '
        'RGCountryTextBox
        '
        Me.RGCountryTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ErgDatasBindingSource, "RGCountry", True))
        Me.RGCountryTextBox.Location = New System.Drawing.Point(15, 85)
        Me.RGCountryTextBox.Name = "RGCountryTextBox"
        Me.RGCountryTextBox.Size = New System.Drawing.Size(349, 20)
        Me.RGCountryTextBox.TabIndex = 1
        '
        'EmainFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(382, 225)
        Me.Controls.Add(Me.RGMobTextBox)
        Me.Controls.Add(RGCountryLabel)
        Me.Controls.Add(Me.RGCountryTextBox)
        Me.Controls.Add(RGPhoneLabel)
        Me.Controls.Add(RGSoftNameLabel)
        Me.Controls.Add(Me.RGSoftNameTextBox)
        Me.Controls.Add(RGPermissionsLabel)
        Me.Controls.Add(Me.RGPermissionsTextBox)
        Me.Controls.Add(RGOfflinePXCdLabel)
        Me.Controls.Add(Me.RGOfflinePXCdTextBox)
        Me.Controls.Add(RGSoftTypeLabel)
        Me.Controls.Add(Me.RGSoftTypeTextBox)
        Me.Controls.Add(RGSysidLabel)
        Me.Controls.Add(Me.RGSysidTextBox)
        Me.Controls.Add(RGEmailLabel)
        Me.Controls.Add(Me.RGEmailTextBox)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ErgDatasBindingNavigator)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "EmainFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "EMail"
        CType(Me.RPDataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErgDatasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErgDatasBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ErgDatasBindingNavigator.ResumeLayout(False)
        Me.ErgDatasBindingNavigator.PerformLayout()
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
    Friend WithEvents RGSoftNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RGPermissionsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RGOfflinePXCdTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RGSoftTypeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RGSysidTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RGEmailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents RGMobTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RGCountryTextBox As System.Windows.Forms.TextBox
End Class
