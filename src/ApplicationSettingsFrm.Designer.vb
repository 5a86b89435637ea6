<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ApplicationSettingsFrm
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
        Dim MajorCurrLabel As System.Windows.Forms.Label
        Dim MinorCurrLabel As System.Windows.Forms.Label
        Dim DecimalPlLabel As System.Windows.Forms.Label
        Dim InwModeLabel As System.Windows.Forms.Label
        Dim SymbolLabel As System.Windows.Forms.Label
        Dim CusTxt04Label As System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.TittleHead = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.ApplicationSettingsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RPDataDataSet = New RetailPlus.RPDataDataSet()
        Me.ApplicationSettingsTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.ApplicationSettingsTableAdapter()
        Me.MajorCurrTextBox = New System.Windows.Forms.TextBox()
        Me.MinorCurrTextBox = New System.Windows.Forms.TextBox()
        Me.DecimalPlComboBox = New System.Windows.Forms.ComboBox()
        Me.InwModeComboBox = New System.Windows.Forms.ComboBox()
        Me.SymbolTextBox = New System.Windows.Forms.TextBox()
        Me.CusTxt04ComboBox = New System.Windows.Forms.ComboBox()
        Me.SaveBtn = New System.Windows.Forms.Button()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        MajorCurrLabel = New System.Windows.Forms.Label()
        MinorCurrLabel = New System.Windows.Forms.Label()
        DecimalPlLabel = New System.Windows.Forms.Label()
        InwModeLabel = New System.Windows.Forms.Label()
        SymbolLabel = New System.Windows.Forms.Label()
        CusTxt04Label = New System.Windows.Forms.Label()
        Me.Panel2.SuspendLayout()
        CType(Me.ApplicationSettingsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RPDataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MajorCurrLabel
        '
        MajorCurrLabel.AutoSize = True
        MajorCurrLabel.Location = New System.Drawing.Point(20, 67)
        MajorCurrLabel.Name = "MajorCurrLabel"
        MajorCurrLabel.Text = "Major Currency"
        '
        'MinorCurrLabel
        '
        MinorCurrLabel.AutoSize = True
        MinorCurrLabel.Location = New System.Drawing.Point(20, 97)
        MinorCurrLabel.Name = "MinorCurrLabel"
        MinorCurrLabel.Text = "Minor Currency"
        '
        'DecimalPlLabel
        '
        DecimalPlLabel.AutoSize = True
        DecimalPlLabel.Location = New System.Drawing.Point(20, 127)
        DecimalPlLabel.Name = "DecimalPlLabel"
        DecimalPlLabel.Text = "Decimal Places"
        '
        'InwModeLabel
        '
        InwModeLabel.AutoSize = True
        InwModeLabel.Location = New System.Drawing.Point(20, 157)
        InwModeLabel.Name = "InwModeLabel"
        InwModeLabel.Text = "Amount In Words"
        '
        'SymbolLabel
        '
        SymbolLabel.AutoSize = True
        SymbolLabel.Location = New System.Drawing.Point(20, 187)
        SymbolLabel.Name = "SymbolLabel"
        SymbolLabel.Text = "Currency Symbol"
        '
        'CusTxt04Label
        '
        CusTxt04Label.AutoSize = True
        CusTxt04Label.Location = New System.Drawing.Point(20, 217)
        CusTxt04Label.Name = "CusTxt04Label"
        CusTxt04Label.Text = "Batch And Expiry"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Panel2.Controls.Add(Me.TittleHead)
        Me.Panel2.Controls.Add(Me.Button4)
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(360, 45)
        Me.Panel2.TabIndex = 333
        '
        'TittleHead
        '
        Me.TittleHead.AutoSize = True
        Me.TittleHead.Font = New System.Drawing.Font("Arial", 15.75!)
        Me.TittleHead.ForeColor = System.Drawing.Color.White
        Me.TittleHead.Location = New System.Drawing.Point(12, 12)
        Me.TittleHead.Name = "TittleHead"
        Me.TittleHead.Text = "Application Settings"
        '
        'Button4
        '
        Me.Button4.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(60, 45)
        Me.Button4.TabIndex = 41
        Me.Button4.Text = "X"
        '
        'ApplicationSettingsBindingSource
        '
        Me.ApplicationSettingsBindingSource.DataMember = "ApplicationSettings"
        Me.ApplicationSettingsBindingSource.DataSource = Me.RPDataDataSet
        '
        'RPDataDataSet
        '
        Me.RPDataDataSet.DataSetName = "RPDataDataSet"
        Me.RPDataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ApplicationSettingsTableAdapter
        '
        Me.ApplicationSettingsTableAdapter.ClearBeforeFill = True
        '
        'MajorCurrTextBox
        '
        Me.MajorCurrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ApplicationSettingsBindingSource, "MajorCurr", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.MajorCurrTextBox.Location = New System.Drawing.Point(130, 64)
        Me.MajorCurrTextBox.Name = "MajorCurrTextBox"
        Me.MajorCurrTextBox.Size = New System.Drawing.Size(200, 20)
        Me.MajorCurrTextBox.TabIndex = 0
        '
        'MinorCurrTextBox
        '
        Me.MinorCurrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ApplicationSettingsBindingSource, "MinorCurr", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.MinorCurrTextBox.Location = New System.Drawing.Point(130, 94)
        Me.MinorCurrTextBox.Name = "MinorCurrTextBox"
        Me.MinorCurrTextBox.Size = New System.Drawing.Size(200, 20)
        Me.MinorCurrTextBox.TabIndex = 1
        '
        'DecimalPlComboBox
        '
        Me.DecimalPlComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ApplicationSettingsBindingSource, "DecimalPl", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DecimalPlComboBox.Items.AddRange(New Object() {"2", "3", "4", "5"})
        Me.DecimalPlComboBox.Location = New System.Drawing.Point(130, 124)
        Me.DecimalPlComboBox.Name = "DecimalPlComboBox"
        Me.DecimalPlComboBox.Size = New System.Drawing.Size(200, 21)
        Me.DecimalPlComboBox.TabIndex = 2
        '
        'InwModeComboBox
        '
        Me.InwModeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ApplicationSettingsBindingSource, "InwMode", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.InwModeComboBox.Items.AddRange(New Object() {"International", "Asian"})
        Me.InwModeComboBox.Location = New System.Drawing.Point(130, 154)
        Me.InwModeComboBox.Name = "InwModeComboBox"
        Me.InwModeComboBox.Size = New System.Drawing.Size(200, 21)
        Me.InwModeComboBox.TabIndex = 3
        '
        'SymbolTextBox
        '
        Me.SymbolTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ApplicationSettingsBindingSource, "Symbol", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SymbolTextBox.Location = New System.Drawing.Point(130, 184)
        Me.SymbolTextBox.Name = "SymbolTextBox"
        Me.SymbolTextBox.Size = New System.Drawing.Size(200, 20)
        Me.SymbolTextBox.TabIndex = 4
        '
        'CusTxt04ComboBox
        '
        Me.CusTxt04ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ApplicationSettingsBindingSource, "CusTxt04", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CusTxt04ComboBox.Items.AddRange(New Object() {"Enable", "Disable"})
        Me.CusTxt04ComboBox.Location = New System.Drawing.Point(130, 214)
        Me.CusTxt04ComboBox.Name = "CusTxt04ComboBox"
        Me.CusTxt04ComboBox.Size = New System.Drawing.Size(200, 21)
        Me.CusTxt04ComboBox.TabIndex = 5
        '
        'SaveBtn
        '
        Me.SaveBtn.BackColor = System.Drawing.Color.DarkSlateGray
        Me.SaveBtn.FlatAppearance.BorderSize = 0
        Me.SaveBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.SaveBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SaveBtn.ForeColor = System.Drawing.Color.White
        Me.SaveBtn.Location = New System.Drawing.Point(179, 252)
        Me.SaveBtn.Name = "SaveBtn"
        Me.SaveBtn.Size = New System.Drawing.Size(151, 33)
        Me.SaveBtn.TabIndex = 6
        Me.SaveBtn.Text = "Save"
        Me.SaveBtn.UseVisualStyleBackColor = False
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.RectangleShape2.BorderWidth = 6
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(360, 305)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(360, 305)
        Me.ShapeContainer1.TabStop = False
        '
        'ApplicationSettingsFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(360, 305)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(MajorCurrLabel)
        Me.Controls.Add(Me.MajorCurrTextBox)
        Me.Controls.Add(MinorCurrLabel)
        Me.Controls.Add(Me.MinorCurrTextBox)
        Me.Controls.Add(DecimalPlLabel)
        Me.Controls.Add(Me.DecimalPlComboBox)
        Me.Controls.Add(InwModeLabel)
        Me.Controls.Add(Me.InwModeComboBox)
        Me.Controls.Add(SymbolLabel)
        Me.Controls.Add(Me.SymbolTextBox)
        Me.Controls.Add(CusTxt04Label)
        Me.Controls.Add(Me.CusTxt04ComboBox)
        Me.Controls.Add(Me.SaveBtn)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "ApplicationSettingsFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ApplicationSettingsFrm"
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.ApplicationSettingsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RPDataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents TittleHead As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents ApplicationSettingsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RPDataDataSet As RetailPlus.RPDataDataSet
    Friend WithEvents ApplicationSettingsTableAdapter As RetailPlus.RPDataDataSetTableAdapters.ApplicationSettingsTableAdapter
    Friend WithEvents MajorCurrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MinorCurrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DecimalPlComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents InwModeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents SymbolTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CusTxt04ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents SaveBtn As System.Windows.Forms.Button
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
End Class
