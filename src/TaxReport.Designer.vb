<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TaxReport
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.HeddNameLabel = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.RPDataDataSet = New RetailPlus.RPDataDataSet()
        Me.MainSingleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MainSingleTableAdapter = New RetailPlus.RPDataDataSetTableAdapters.MainSingleTableAdapter()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.ViewReport = New System.Windows.Forms.Button()
        Me.MainSingleDataGridView = New System.Windows.Forms.DataGridView()
        Me.MSDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSVoucherMode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSPurInv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSParty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSTaxNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSSTaxableAmt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSSTaxAmt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.OutTaxTxt = New System.Windows.Forms.TextBox()
        Me.InTaxTxt = New System.Windows.Forms.TextBox()
        Me.NetTaxTxt = New System.Windows.Forms.TextBox()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.Panel1.SuspendLayout()
        CType(Me.RPDataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainSingleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainSingleDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Teal
        Me.Panel1.Controls.Add(Me.HeddNameLabel)
        Me.Panel1.Controls.Add(Me.Button4)
        Me.Panel1.Location = New System.Drawing.Point(-5, -1)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(812, 45)
        Me.Panel1.TabIndex = 0
        '
        'HeddNameLabel
        '
        Me.HeddNameLabel.AutoSize = True
        Me.HeddNameLabel.Font = New System.Drawing.Font("Arial", 15.75!)
        Me.HeddNameLabel.ForeColor = System.Drawing.Color.White
        Me.HeddNameLabel.Location = New System.Drawing.Point(12, 9)
        Me.HeddNameLabel.Name = "HeddNameLabel"
        Me.HeddNameLabel.Size = New System.Drawing.Size(120, 24)
        Me.HeddNameLabel.TabIndex = 0
        Me.HeddNameLabel.Text = "Tax Summary"
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Teal
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(719, -1)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(90, 47)
        Me.Button4.TabIndex = 1
        Me.Button4.Text = "X"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'RPDataDataSet
        '
        Me.RPDataDataSet.DataSetName = "RPDataDataSet"
        Me.RPDataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MainSingleBindingSource
        '
        Me.MainSingleBindingSource.DataMember = "MainSingle"
        Me.MainSingleBindingSource.DataSource = Me.RPDataDataSet
        '
        'MainSingleTableAdapter
        '
        Me.MainSingleTableAdapter.ClearBeforeFill = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(22, 55)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(30, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "From"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(202, 55)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(20, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "To"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(25, 71)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(154, 20)
        Me.DateTimePicker1.TabIndex = 3
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker2.Location = New System.Drawing.Point(205, 71)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(154, 20)
        Me.DateTimePicker2.TabIndex = 4
        '
        'ViewReport
        '
        Me.ViewReport.BackColor = System.Drawing.Color.Teal
        Me.ViewReport.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ViewReport.FlatAppearance.BorderSize = 0
        Me.ViewReport.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.ViewReport.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.ViewReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ViewReport.Font = New System.Drawing.Font("Arial", 15.75!)
        Me.ViewReport.ForeColor = System.Drawing.Color.White
        Me.ViewReport.Location = New System.Drawing.Point(385, 52)
        Me.ViewReport.Name = "ViewReport"
        Me.ViewReport.Size = New System.Drawing.Size(200, 42)
        Me.ViewReport.TabIndex = 5
        Me.ViewReport.Text = "Load Report"
        Me.ViewReport.UseVisualStyleBackColor = False
        '
        'MainSingleDataGridView
        '
        Me.MainSingleDataGridView.AllowUserToAddRows = False
        Me.MainSingleDataGridView.AllowUserToDeleteRows = False
        Me.MainSingleDataGridView.AutoGenerateColumns = False
        Me.MainSingleDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.MainSingleDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MainSingleDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.MSDate, Me.MSVoucherMode, Me.MSPurInv, Me.MSParty, Me.MSTaxNo, Me.MSSTaxableAmt, Me.MSSTaxAmt})
        Me.MainSingleDataGridView.DataSource = Me.MainSingleBindingSource
        Me.MainSingleDataGridView.Location = New System.Drawing.Point(12, 105)
        Me.MainSingleDataGridView.Name = "MainSingleDataGridView"
        Me.MainSingleDataGridView.ReadOnly = True
        Me.MainSingleDataGridView.RowHeadersVisible = False
        Me.MainSingleDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.MainSingleDataGridView.Size = New System.Drawing.Size(776, 330)
        Me.MainSingleDataGridView.TabIndex = 6
        '
        'MSDate
        '
        Me.MSDate.DataPropertyName = "MSDate"
        DataGridViewCellStyle1.Format = "d"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.MSDate.DefaultCellStyle = DataGridViewCellStyle1
        Me.MSDate.HeaderText = "Date"
        Me.MSDate.Name = "MSDate"
        Me.MSDate.ReadOnly = True
        Me.MSDate.Width = 80
        '
        'MSVoucherMode
        '
        Me.MSVoucherMode.DataPropertyName = "MSVoucherMode"
        Me.MSVoucherMode.HeaderText = "Voucher"
        Me.MSVoucherMode.Name = "MSVoucherMode"
        Me.MSVoucherMode.ReadOnly = True
        Me.MSVoucherMode.Width = 110
        '
        'MSPurInv
        '
        Me.MSPurInv.DataPropertyName = "MSPurInv"
        Me.MSPurInv.HeaderText = "Inv No."
        Me.MSPurInv.Name = "MSPurInv"
        Me.MSPurInv.ReadOnly = True
        Me.MSPurInv.Width = 60
        '
        'MSParty
        '
        Me.MSParty.DataPropertyName = "MSParty"
        Me.MSParty.HeaderText = "Party"
        Me.MSParty.Name = "MSParty"
        Me.MSParty.ReadOnly = True
        Me.MSParty.Width = 220
        '
        'MSTaxNo
        '
        Me.MSTaxNo.DataPropertyName = "MSTaxNo"
        Me.MSTaxNo.HeaderText = "Tax No."
        Me.MSTaxNo.Name = "MSTaxNo"
        Me.MSTaxNo.ReadOnly = True
        Me.MSTaxNo.Width = 110
        '
        'MSSTaxableAmt
        '
        Me.MSSTaxableAmt.DataPropertyName = "MSSTaxableAmt"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N2"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.MSSTaxableAmt.DefaultCellStyle = DataGridViewCellStyle2
        Me.MSSTaxableAmt.HeaderText = "Taxable"
        Me.MSSTaxableAmt.Name = "MSSTaxableAmt"
        Me.MSSTaxableAmt.ReadOnly = True
        Me.MSSTaxableAmt.Width = 95
        '
        'MSSTaxAmt
        '
        Me.MSSTaxAmt.DataPropertyName = "MSSTaxAmt"
        Me.MSSTaxAmt.DefaultCellStyle = DataGridViewCellStyle2
        Me.MSSTaxAmt.HeaderText = "Tax"
        Me.MSSTaxAmt.Name = "MSSTaxAmt"
        Me.MSSTaxAmt.ReadOnly = True
        Me.MSSTaxAmt.Width = 95
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(409, 445)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(69, 13)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Tax on Sales"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(534, 445)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(89, 13)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Tax on Purchases"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(659, 445)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(83, 13)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Net Tax Payable"
        '
        'OutTaxTxt
        '
        Me.OutTaxTxt.Location = New System.Drawing.Point(412, 461)
        Me.OutTaxTxt.Name = "OutTaxTxt"
        Me.OutTaxTxt.ReadOnly = True
        Me.OutTaxTxt.Size = New System.Drawing.Size(120, 20)
        Me.OutTaxTxt.TabIndex = 10
        Me.OutTaxTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'InTaxTxt
        '
        Me.InTaxTxt.Location = New System.Drawing.Point(537, 461)
        Me.InTaxTxt.Name = "InTaxTxt"
        Me.InTaxTxt.ReadOnly = True
        Me.InTaxTxt.Size = New System.Drawing.Size(120, 20)
        Me.InTaxTxt.TabIndex = 11
        Me.InTaxTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NetTaxTxt
        '
        Me.NetTaxTxt.Location = New System.Drawing.Point(662, 461)
        Me.NetTaxTxt.Name = "NetTaxTxt"
        Me.NetTaxTxt.ReadOnly = True
        Me.NetTaxTxt.Size = New System.Drawing.Size(125, 20)
        Me.NetTaxTxt.TabIndex = 12
        Me.NetTaxTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape2.BorderColor = System.Drawing.Color.Teal
        Me.RectangleShape2.BorderWidth = 6
        Me.RectangleShape2.Location = New System.Drawing.Point(0, 0)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(15, 14)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(800, 500)
        Me.ShapeContainer1.TabIndex = 13
        Me.ShapeContainer1.TabStop = False
        '
        'TaxReport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 500)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.DateTimePicker2)
        Me.Controls.Add(Me.ViewReport)
        Me.Controls.Add(Me.MainSingleDataGridView)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.OutTaxTxt)
        Me.Controls.Add(Me.InTaxTxt)
        Me.Controls.Add(Me.NetTaxTxt)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "TaxReport"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Tax Summary"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.RPDataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainSingleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainSingleDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents HeddNameLabel As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents RPDataDataSet As RetailPlus.RPDataDataSet
    Friend WithEvents MainSingleBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MainSingleTableAdapter As RetailPlus.RPDataDataSetTableAdapters.MainSingleTableAdapter
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents ViewReport As System.Windows.Forms.Button
    Friend WithEvents MainSingleDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents MSDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MSVoucherMode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MSPurInv As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MSParty As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MSTaxNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MSSTaxableAmt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MSSTaxAmt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents OutTaxTxt As System.Windows.Forms.TextBox
    Friend WithEvents InTaxTxt As System.Windows.Forms.TextBox
    Friend WithEvents NetTaxTxt As System.Windows.Forms.TextBox
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
End Class
