<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BatchMaster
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
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.TittleHead = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.ItemSearchModeComboBox = New System.Windows.Forms.ComboBox()
        Me.SearchText2 = New System.Windows.Forms.TextBox()
        Me.BatchNoHeadDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BatchNoHeadBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RPDataDataSet = New RetailPlus.RPDataDataSet()
        Me.BatchNoHeadTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.BatchNoHeadTableAdapter()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ItemNameTxt = New System.Windows.Forms.TextBox()
        Me.ItemCodeTxt = New System.Windows.Forms.TextBox()
        Me.ItemBtn = New System.Windows.Forms.Button()
        Me.BatchNoTxt = New System.Windows.Forms.TextBox()
        Me.ExpiryDatePicker = New System.Windows.Forms.DateTimePicker()
        Me.SaveBtn = New System.Windows.Forms.Button()
        Me.DeleteBtn = New System.Windows.Forms.Button()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Label1 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Me.Panel2.SuspendLayout()
        CType(Me.BatchNoHeadDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BatchNoHeadBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RPDataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(8, 22)
        Label1.Name = "Label1"
        Label1.Text = "Item"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(8, 130)
        Label2.Name = "Label2"
        Label2.Text = "Batch No"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(8, 176)
        Label3.Name = "Label3"
        Label3.Text = "Expiry Date"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Panel2.Controls.Add(Me.TittleHead)
        Me.Panel2.Controls.Add(Me.Button4)
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(640, 45)
        Me.Panel2.TabIndex = 333
        '
        'TittleHead
        '
        Me.TittleHead.AutoSize = True
        Me.TittleHead.Font = New System.Drawing.Font("Arial", 15.75!)
        Me.TittleHead.ForeColor = System.Drawing.Color.White
        Me.TittleHead.Location = New System.Drawing.Point(12, 12)
        Me.TittleHead.Name = "TittleHead"
        Me.TittleHead.Text = "Batch And Expiry"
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
        Me.Button4.Size = New System.Drawing.Size(103, 45)
        Me.Button4.TabIndex = 41
        Me.Button4.Text = "X"
        '
        'ItemSearchModeComboBox
        '
        Me.ItemSearchModeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ItemSearchModeComboBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ItemSearchModeComboBox.Items.AddRange(New Object() {"By ItemCode", "By ItemName", "By BatchNo"})
        Me.ItemSearchModeComboBox.Location = New System.Drawing.Point(12, 59)
        Me.ItemSearchModeComboBox.Name = "ItemSearchModeComboBox"
        Me.ItemSearchModeComboBox.Size = New System.Drawing.Size(110, 21)
        Me.ItemSearchModeComboBox.TabIndex = 0
        '
        'SearchText2
        '
        Me.SearchText2.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.SearchText2.Location = New System.Drawing.Point(128, 56)
        Me.SearchText2.Name = "SearchText2"
        Me.SearchText2.Size = New System.Drawing.Size(304, 26)
        Me.SearchText2.TabIndex = 1
        '
        'BatchNoHeadDataGridView
        '
        Me.BatchNoHeadDataGridView.AllowUserToAddRows = False
        Me.BatchNoHeadDataGridView.AutoGenerateColumns = False
        Me.BatchNoHeadDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.BatchNoHeadDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4})
        Me.BatchNoHeadDataGridView.DataSource = Me.BatchNoHeadBindingSource
        Me.BatchNoHeadDataGridView.Location = New System.Drawing.Point(12, 90)
        Me.BatchNoHeadDataGridView.Name = "BatchNoHeadDataGridView"
        Me.BatchNoHeadDataGridView.ReadOnly = True
        Me.BatchNoHeadDataGridView.RowHeadersVisible = False
        Me.BatchNoHeadDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.BatchNoHeadDataGridView.Size = New System.Drawing.Size(420, 310)
        Me.BatchNoHeadDataGridView.TabIndex = 2
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "BatChCus2"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Item Code"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 80
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "BatChCus1"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Item Name"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 150
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "BatchNo"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Batch No"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 90
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "ExpiryDate"
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle.Format = "dd/MM/yyyy"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Expiry Date"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 80
        '
        'BatchNoHeadBindingSource
        '
        Me.BatchNoHeadBindingSource.DataMember = "BatchNoHead"
        Me.BatchNoHeadBindingSource.DataSource = Me.RPDataDataSet
        '
        'RPDataDataSet
        '
        Me.RPDataDataSet.DataSetName = "RPDataDataSet"
        Me.RPDataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BatchNoHeadTableAdapter
        '
        Me.BatchNoHeadTableAdapter.ClearBeforeFill = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Label1)
        Me.GroupBox1.Controls.Add(Me.ItemNameTxt)
        Me.GroupBox1.Controls.Add(Me.ItemCodeTxt)
        Me.GroupBox1.Controls.Add(Me.ItemBtn)
        Me.GroupBox1.Controls.Add(Label2)
        Me.GroupBox1.Controls.Add(Me.BatchNoTxt)
        Me.GroupBox1.Controls.Add(Label3)
        Me.GroupBox1.Controls.Add(Me.ExpiryDatePicker)
        Me.GroupBox1.Controls.Add(Me.SaveBtn)
        Me.GroupBox1.Controls.Add(Me.DeleteBtn)
        Me.GroupBox1.Location = New System.Drawing.Point(445, 52)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(182, 348)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "New Batch"
        '
        'ItemNameTxt
        '
        Me.ItemNameTxt.Location = New System.Drawing.Point(8, 40)
        Me.ItemNameTxt.Name = "ItemNameTxt"
        Me.ItemNameTxt.ReadOnly = True
        Me.ItemNameTxt.Size = New System.Drawing.Size(166, 20)
        Me.ItemNameTxt.TabIndex = 0
        '
        'ItemCodeTxt
        '
        Me.ItemCodeTxt.Location = New System.Drawing.Point(8, 66)
        Me.ItemCodeTxt.Name = "ItemCodeTxt"
        Me.ItemCodeTxt.ReadOnly = True
        Me.ItemCodeTxt.Size = New System.Drawing.Size(166, 20)
        Me.ItemCodeTxt.TabIndex = 1
        '
        'ItemBtn
        '
        Me.ItemBtn.BackColor = System.Drawing.Color.DarkSlateGray
        Me.ItemBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ItemBtn.ForeColor = System.Drawing.Color.White
        Me.ItemBtn.Location = New System.Drawing.Point(8, 92)
        Me.ItemBtn.Name = "ItemBtn"
        Me.ItemBtn.Size = New System.Drawing.Size(166, 25)
        Me.ItemBtn.TabIndex = 2
        Me.ItemBtn.Text = "Select Item"
        Me.ItemBtn.UseVisualStyleBackColor = False
        '
        'BatchNoTxt
        '
        Me.BatchNoTxt.Location = New System.Drawing.Point(8, 148)
        Me.BatchNoTxt.Name = "BatchNoTxt"
        Me.BatchNoTxt.Size = New System.Drawing.Size(166, 20)
        Me.BatchNoTxt.TabIndex = 3
        '
        'ExpiryDatePicker
        '
        Me.ExpiryDatePicker.CustomFormat = "dd/MM/yyyy"
        Me.ExpiryDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.ExpiryDatePicker.Location = New System.Drawing.Point(8, 194)
        Me.ExpiryDatePicker.Name = "ExpiryDatePicker"
        Me.ExpiryDatePicker.Size = New System.Drawing.Size(166, 20)
        Me.ExpiryDatePicker.TabIndex = 4
        '
        'SaveBtn
        '
        Me.SaveBtn.BackColor = System.Drawing.Color.DarkSlateGray
        Me.SaveBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SaveBtn.ForeColor = System.Drawing.Color.White
        Me.SaveBtn.Location = New System.Drawing.Point(8, 230)
        Me.SaveBtn.Name = "SaveBtn"
        Me.SaveBtn.Size = New System.Drawing.Size(166, 33)
        Me.SaveBtn.TabIndex = 5
        Me.SaveBtn.Text = "Save"
        Me.SaveBtn.UseVisualStyleBackColor = False
        '
        'DeleteBtn
        '
        Me.DeleteBtn.BackColor = System.Drawing.Color.DarkSlateGray
        Me.DeleteBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DeleteBtn.ForeColor = System.Drawing.Color.White
        Me.DeleteBtn.Location = New System.Drawing.Point(8, 305)
        Me.DeleteBtn.Name = "DeleteBtn"
        Me.DeleteBtn.Size = New System.Drawing.Size(166, 33)
        Me.DeleteBtn.TabIndex = 6
        Me.DeleteBtn.Text = "Delete Selected Batch"
        Me.DeleteBtn.UseVisualStyleBackColor = False
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.RectangleShape2.BorderWidth = 6
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(640, 412)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(640, 412)
        Me.ShapeContainer1.TabStop = False
        '
        'BatchMaster
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(640, 412)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.ItemSearchModeComboBox)
        Me.Controls.Add(Me.SearchText2)
        Me.Controls.Add(Me.BatchNoHeadDataGridView)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "BatchMaster"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "BatchMaster"
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.BatchNoHeadDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BatchNoHeadBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RPDataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents TittleHead As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents ItemSearchModeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents SearchText2 As System.Windows.Forms.TextBox
    Friend WithEvents BatchNoHeadDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BatchNoHeadBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RPDataDataSet As RetailPlus.RPDataDataSet
    Friend WithEvents BatchNoHeadTableAdapter As RetailPlus.RPDataDataSetTableAdapters.BatchNoHeadTableAdapter
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ItemNameTxt As System.Windows.Forms.TextBox
    Friend WithEvents ItemCodeTxt As System.Windows.Forms.TextBox
    Friend WithEvents ItemBtn As System.Windows.Forms.Button
    Friend WithEvents BatchNoTxt As System.Windows.Forms.TextBox
    Friend WithEvents ExpiryDatePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents SaveBtn As System.Windows.Forms.Button
    Friend WithEvents DeleteBtn As System.Windows.Forms.Button
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
End Class
