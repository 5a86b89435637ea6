<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Calculator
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
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.TittleHead = New System.Windows.Forms.Label()
        Me.CloseBtn = New System.Windows.Forms.Button()
        Me.DisplayTxt = New System.Windows.Forms.TextBox()
        Me.KeysPnl = New System.Windows.Forms.Panel()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.DivBtn = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.MulBtn = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.SubBtn = New System.Windows.Forms.Button()
        Me.Button0 = New System.Windows.Forms.Button()
        Me.DotBtn = New System.Windows.Forms.Button()
        Me.EqBtn = New System.Windows.Forms.Button()
        Me.AddBtn = New System.Windows.Forms.Button()
        Me.ClearBtn = New System.Windows.Forms.Button()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.Panel2.SuspendLayout()
        Me.KeysPnl.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Panel2.Controls.Add(Me.TittleHead)
        Me.Panel2.Controls.Add(Me.CloseBtn)
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(255, 45)
        Me.Panel2.TabIndex = 333
        '
        'TittleHead
        '
        Me.TittleHead.AutoSize = True
        Me.TittleHead.Font = New System.Drawing.Font("Arial", 15.75!)
        Me.TittleHead.ForeColor = System.Drawing.Color.White
        Me.TittleHead.Location = New System.Drawing.Point(12, 12)
        Me.TittleHead.Name = "TittleHead"
        Me.TittleHead.Text = "Calculator"
        '
        'CloseBtn
        '
        Me.CloseBtn.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CloseBtn.Dock = System.Windows.Forms.DockStyle.Right
        Me.CloseBtn.FlatAppearance.BorderSize = 0
        Me.CloseBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.CloseBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CloseBtn.ForeColor = System.Drawing.Color.White
        Me.CloseBtn.Name = "CloseBtn"
        Me.CloseBtn.Size = New System.Drawing.Size(60, 45)
        Me.CloseBtn.TabStop = False
        Me.CloseBtn.Text = "X"
        '
        'DisplayTxt
        '
        Me.DisplayTxt.BackColor = System.Drawing.Color.White
        Me.DisplayTxt.Font = New System.Drawing.Font("Arial", 18.0!)
        Me.DisplayTxt.Location = New System.Drawing.Point(10, 55)
        Me.DisplayTxt.Name = "DisplayTxt"
        Me.DisplayTxt.ReadOnly = True
        Me.DisplayTxt.Size = New System.Drawing.Size(235, 35)
        Me.DisplayTxt.TabIndex = 0
        Me.DisplayTxt.Text = "0"
        Me.DisplayTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KeysPnl
        '
        Me.KeysPnl.BackColor = System.Drawing.Color.DarkSlateGray
        Me.KeysPnl.Controls.AddRange(New System.Windows.Forms.Control() {Me.Button7, Me.Button8, Me.Button9, Me.DivBtn, Me.Button4, Me.Button5, Me.Button6, Me.MulBtn, Me.Button1, Me.Button2, Me.Button3, Me.SubBtn, Me.Button0, Me.DotBtn, Me.EqBtn, Me.AddBtn, Me.ClearBtn})
        Me.KeysPnl.ForeColor = System.Drawing.Color.White
        Me.KeysPnl.Location = New System.Drawing.Point(0, 98)
        Me.KeysPnl.Name = "KeysPnl"
        Me.KeysPnl.Size = New System.Drawing.Size(255, 255)
        '
        'Button7
        '
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Location = New System.Drawing.Point(10, 5)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(55, 45)
        Me.Button7.TabStop = False
        Me.Button7.Text = "7"
        '
        'Button8
        '
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Location = New System.Drawing.Point(70, 5)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(55, 45)
        Me.Button8.TabStop = False
        Me.Button8.Text = "8"
        '
        'Button9
        '
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Location = New System.Drawing.Point(130, 5)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(55, 45)
        Me.Button9.TabStop = False
        Me.Button9.Text = "9"
        '
        'DivBtn
        '
        Me.DivBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DivBtn.Location = New System.Drawing.Point(190, 5)
        Me.DivBtn.Name = "DivBtn"
        Me.DivBtn.Size = New System.Drawing.Size(55, 45)
        Me.DivBtn.TabStop = False
        Me.DivBtn.Text = "÷"
        '
        'Button4
        '
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Location = New System.Drawing.Point(10, 55)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(55, 45)
        Me.Button4.TabStop = False
        Me.Button4.Text = "4"
        '
        'Button5
        '
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Location = New System.Drawing.Point(70, 55)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(55, 45)
        Me.Button5.TabStop = False
        Me.Button5.Text = "5"
        '
        'Button6
        '
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Location = New System.Drawing.Point(130, 55)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(55, 45)
        Me.Button6.TabStop = False
        Me.Button6.Text = "6"
        '
        'MulBtn
        '
        Me.MulBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MulBtn.Location = New System.Drawing.Point(190, 55)
        Me.MulBtn.Name = "MulBtn"
        Me.MulBtn.Size = New System.Drawing.Size(55, 45)
        Me.MulBtn.TabStop = False
        Me.MulBtn.Text = "×"
        '
        'Button1
        '
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(10, 105)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(55, 45)
        Me.Button1.TabStop = False
        Me.Button1.Text = "1"
        '
        'Button2
        '
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Location = New System.Drawing.Point(70, 105)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(55, 45)
        Me.Button2.TabStop = False
        Me.Button2.Text = "2"
        '
        'Button3
        '
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Location = New System.Drawing.Point(130, 105)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(55, 45)
        Me.Button3.TabStop = False
        Me.Button3.Text = "3"
        '
        'SubBtn
        '
        Me.SubBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SubBtn.Location = New System.Drawing.Point(190, 105)
        Me.SubBtn.Name = "SubBtn"
        Me.SubBtn.Size = New System.Drawing.Size(55, 45)
        Me.SubBtn.TabStop = False
        Me.SubBtn.Text = "−"
        '
        'Button0
        '
        Me.Button0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button0.Location = New System.Drawing.Point(10, 155)
        Me.Button0.Name = "Button0"
        Me.Button0.Size = New System.Drawing.Size(55, 45)
        Me.Button0.TabStop = False
        Me.Button0.Text = "0"
        '
        'DotBtn
        '
        Me.DotBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DotBtn.Location = New System.Drawing.Point(70, 155)
        Me.DotBtn.Name = "DotBtn"
        Me.DotBtn.Size = New System.Drawing.Size(55, 45)
        Me.DotBtn.TabStop = False
        Me.DotBtn.Text = "."
        '
        'EqBtn
        '
        Me.EqBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EqBtn.Location = New System.Drawing.Point(130, 155)
        Me.EqBtn.Name = "EqBtn"
        Me.EqBtn.Size = New System.Drawing.Size(55, 45)
        Me.EqBtn.TabStop = False
        Me.EqBtn.Text = "="
        '
        'AddBtn
        '
        Me.AddBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AddBtn.Location = New System.Drawing.Point(190, 155)
        Me.AddBtn.Name = "AddBtn"
        Me.AddBtn.Size = New System.Drawing.Size(55, 45)
        Me.AddBtn.TabStop = False
        Me.AddBtn.Text = "+"
        '
        'ClearBtn
        '
        Me.ClearBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ClearBtn.Location = New System.Drawing.Point(10, 205)
        Me.ClearBtn.Name = "ClearBtn"
        Me.ClearBtn.Size = New System.Drawing.Size(235, 45)
        Me.ClearBtn.TabStop = False
        Me.ClearBtn.Text = "C"
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.RectangleShape2.BorderWidth = 6
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(255, 358)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(255, 358)
        Me.ShapeContainer1.TabStop = False
        '
        'Calculator
        '
        Me.AcceptButton = Me.EqBtn
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.CloseBtn
        Me.ClientSize = New System.Drawing.Size(255, 358)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.DisplayTxt)
        Me.Controls.Add(Me.KeysPnl)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Font = New System.Drawing.Font("Arial", 14.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "Calculator"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Calculator"
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.KeysPnl.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents TittleHead As System.Windows.Forms.Label
    Friend WithEvents CloseBtn As System.Windows.Forms.Button
    Friend WithEvents DisplayTxt As System.Windows.Forms.TextBox
    Friend WithEvents KeysPnl As System.Windows.Forms.Panel
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents DivBtn As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents MulBtn As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents SubBtn As System.Windows.Forms.Button
    Friend WithEvents Button0 As System.Windows.Forms.Button
    Friend WithEvents DotBtn As System.Windows.Forms.Button
    Friend WithEvents EqBtn As System.Windows.Forms.Button
    Friend WithEvents AddBtn As System.Windows.Forms.Button
    Friend WithEvents ClearBtn As System.Windows.Forms.Button
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
End Class
