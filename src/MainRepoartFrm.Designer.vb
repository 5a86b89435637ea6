<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainRepoartFrm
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
        Me.MainSingleDataGridView = New System.Windows.Forms.DataGridView()
        Me.MSDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSPurInv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSParty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSTottal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSTaxTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSBillDiscount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSNetAmt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TotalTxt = New System.Windows.Forms.TextBox()
        Me.TaxTxt = New System.Windows.Forms.TextBox()
        Me.DiscTxt = New System.Windows.Forms.TextBox()
        Me.NetTxt = New System.Windows.Forms.TextBox()
        Me.VcName = New System.Windows.Forms.TextBox()
        Me.VCNo = New System.Windows.Forms.TextBox()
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
        Me.HeddNameLabel.Size = New System.Drawing.Size(59, 24)
        Me.HeddNameLabel.TabIndex = 0
        Me.HeddNameLabel.Text = "Report"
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
        'MainSingleDataGridView
        '
        Me.MainSingleDataGridView.AllowUserToAddRows = False
        Me.MainSingleDataGridView.AllowUserToDeleteRows = False
        Me.MainSingleDataGridView.AutoGenerateColumns = False
        Me.MainSingleDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.MainSingleDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MainSingleDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.MSDate, Me.MSPurInv, Me.MSParty, Me.MSTottal, Me.MSTaxTotal, Me.MSBillDiscount, Me.MSNetAmt})
        Me.MainSingleDataGridView.DataSource = Me.MainSingleBindingSource
        Me.MainSingleDataGridView.Location = New System.Drawing.Point(12, 55)
        Me.MainSingleDataGridView.Name = "MainSingleDataGridView"
        Me.MainSingleDataGridView.ReadOnly = True
        Me.MainSingleDataGridView.RowHeadersVisible = False
        Me.MainSingleDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.MainSingleDataGridView.Size = New System.Drawing.Size(776, 380)
        Me.MainSingleDataGridView.TabIndex = 1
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
        Me.MSDate.Width = 90
        '
        'MSPurInv
        '
        Me.MSPurInv.DataPropertyName = "MSPurInv"
        Me.MSPurInv.HeaderText = "Inv No."
        Me.MSPurInv.Name = "MSPurInv"
        Me.MSPurInv.ReadOnly = True
        Me.MSPurInv.Width = 70
        '
        'MSParty
        '
        Me.MSParty.DataPropertyName = "MSParty"
        Me.MSParty.HeaderText = "Party"
        Me.MSParty.Name = "MSParty"
        Me.MSParty.ReadOnly = True
        Me.MSParty.Width = 230
        '
        'MSTottal
        '
        Me.MSTottal.DataPropertyName = "MSTottal"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N2"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.MSTottal.DefaultCellStyle = DataGridViewCellStyle2
        Me.MSTottal.HeaderText = "Total"
        Me.MSTottal.Name = "MSTottal"
        Me.MSTottal.ReadOnly = True
        Me.MSTottal.Width = 95
        '
        'MSTaxTotal
        '
        Me.MSTaxTotal.DataPropertyName = "MSTaxTotal"
        Me.MSTaxTotal.DefaultCellStyle = DataGridViewCellStyle2
        Me.MSTaxTotal.HeaderText = "Total Tax"
        Me.MSTaxTotal.Name = "MSTaxTotal"
        Me.MSTaxTotal.ReadOnly = True
        Me.MSTaxTotal.Width = 95
        '
        'MSBillDiscount
        '
        Me.MSBillDiscount.DataPropertyName = "MSBillDiscount"
        Me.MSBillDiscount.DefaultCellStyle = DataGridViewCellStyle2
        Me.MSBillDiscount.HeaderText = "Discount"
        Me.MSBillDiscount.Name = "MSBillDiscount"
        Me.MSBillDiscount.ReadOnly = True
        Me.MSBillDiscount.Width = 95
        '
        'MSNetAmt
        '
        Me.MSNetAmt.DataPropertyName = "MSNetAmt"
        Me.MSNetAmt.DefaultCellStyle = DataGridViewCellStyle2
        Me.MSNetAmt.HeaderText = "NetAmt"
        Me.MSNetAmt.Name = "MSNetAmt"
        Me.MSNetAmt.ReadOnly = True
        Me.MSNetAmt.Width = 95
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(409, 445)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(31, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Total"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(504, 445)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(52, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Total Tax"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(599, 445)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(49, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Discount"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(694, 445)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(44, 13)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "NetAmt"
        '
        'TotalTxt
        '
        Me.TotalTxt.Location = New System.Drawing.Point(412, 461)
        Me.TotalTxt.Name = "TotalTxt"
        Me.TotalTxt.ReadOnly = True
        Me.TotalTxt.Size = New System.Drawing.Size(90, 20)
        Me.TotalTxt.TabIndex = 6
        Me.TotalTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxTxt
        '
        Me.TaxTxt.Location = New System.Drawing.Point(507, 461)
        Me.TaxTxt.Name = "TaxTxt"
        Me.TaxTxt.ReadOnly = True
        Me.TaxTxt.Size = New System.Drawing.Size(90, 20)
        Me.TaxTxt.TabIndex = 7
        Me.TaxTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DiscTxt
        '
        Me.DiscTxt.Location = New System.Drawing.Point(602, 461)
        Me.DiscTxt.Name = "DiscTxt"
        Me.DiscTxt.ReadOnly = True
        Me.DiscTxt.Size = New System.Drawing.Size(90, 20)
        Me.DiscTxt.TabIndex = 8
        Me.DiscTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NetTxt
        '
        Me.NetTxt.Location = New System.Drawing.Point(697, 461)
        Me.NetTxt.Name = "NetTxt"
        Me.NetTxt.ReadOnly = True
        Me.NetTxt.Size = New System.Drawing.Size(90, 20)
        Me.NetTxt.TabIndex = 9
        Me.NetTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'VcName
        '
        Me.VcName.Location = New System.Drawing.Point(12, 461)
        Me.VcName.Name = "VcName"
        Me.VcName.Size = New System.Drawing.Size(100, 20)
        Me.VcName.TabIndex = 10
        Me.VcName.Visible = False
        '
        'VCNo
        '
        Me.VCNo.Location = New System.Drawing.Point(118, 461)
        Me.VCNo.Name = "VCNo"
        Me.VCNo.Size = New System.Drawing.Size(60, 20)
        Me.VCNo.TabIndex = 11
        Me.VCNo.Visible = False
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
        Me.ShapeContainer1.TabIndex = 12
        Me.ShapeContainer1.TabStop = False
        '
        'MainRepoartFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 500)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.MainSingleDataGridView)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TotalTxt)
        Me.Controls.Add(Me.TaxTxt)
        Me.Controls.Add(Me.DiscTxt)
        Me.Controls.Add(Me.NetTxt)
        Me.Controls.Add(Me.VcName)
        Me.Controls.Add(Me.VCNo)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "MainRepoartFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Report"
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
    Friend WithEvents MainSingleDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents MSDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MSPurInv As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MSParty As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MSTottal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MSTaxTotal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MSBillDiscount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MSNetAmt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TotalTxt As System.Windows.Forms.TextBox
    Friend WithEvents TaxTxt As System.Windows.Forms.TextBox
    Friend WithEvents DiscTxt As System.Windows.Forms.TextBox
    Friend WithEvents NetTxt As System.Windows.Forms.TextBox
    Friend WithEvents VcName As System.Windows.Forms.TextBox
    Friend WithEvents VCNo As System.Windows.Forms.TextBox
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
End Class
