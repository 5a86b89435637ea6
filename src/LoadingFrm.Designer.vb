<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LoadingFrm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LoadingFrm))
        Me.LogoPnl = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.BrandName = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DataLinkFilal = New System.Windows.Forms.TextBox()
        Me.CompanyList = New System.Windows.Forms.ComboBox()
        Me.DataPath = New System.Windows.Forms.TextBox()
        Me.LoginBtn = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.ogolpath = New System.Windows.Forms.TextBox()
        Me.LocTypeTxt = New System.Windows.Forms.TextBox()
        Me.SaveLocBtn = New System.Windows.Forms.Button()
        Me.LocType = New System.Windows.Forms.ComboBox()
        Me.CustomPathTXT = New System.Windows.Forms.TextBox()
        Me.PathBTN = New System.Windows.Forms.Button()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.LogoPnl.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'LogoPnl
        '
        Me.LogoPnl.BackColor = System.Drawing.Color.Transparent
        Me.LogoPnl.BackgroundImage = CType(resources.GetObject("LogoPnl.BackgroundImage"), System.Drawing.Image)
        Me.LogoPnl.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.LogoPnl.Controls.Add(Me.Label3)
        Me.LogoPnl.Controls.Add(Me.BrandName)
        Me.LogoPnl.Location = New System.Drawing.Point(5, 6)
        Me.LogoPnl.Name = "LogoPnl"
        Me.LogoPnl.Size = New System.Drawing.Size(528, 215)
        Me.LogoPnl.TabIndex = 275
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(147, 197)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(228, 15)
        Me.Label3.TabIndex = 488
        Me.Label3.Text = "© 2019 DortaTro. All rights reserved."
        '
        'BrandName
        '
        Me.BrandName.Location = New System.Drawing.Point(421, 6)
        Me.BrandName.Name = "BrandName"
        Me.BrandName.Size = New System.Drawing.Size(80, 20)
        Me.BrandName.TabIndex = 487
        Me.BrandName.Text = "RetailPlus"
        Me.BrandName.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(291, 28)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(90, 20)
        Me.Label2.TabIndex = 276
        Me.Label2.Text = "Loading ....."
        Me.Label2.Visible = False
        '
        'DataLinkFilal
        '
        Me.DataLinkFilal.Enabled = False
        Me.DataLinkFilal.Location = New System.Drawing.Point(835, 173)
        Me.DataLinkFilal.Multiline = True
        Me.DataLinkFilal.Name = "DataLinkFilal"
        Me.DataLinkFilal.Size = New System.Drawing.Size(136, 32)
        Me.DataLinkFilal.TabIndex = 481
        '
        'CompanyList
        '
        Me.CompanyList.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CompanyList.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CompanyList.FormattingEnabled = True
        Me.CompanyList.Location = New System.Drawing.Point(15, 25)
        Me.CompanyList.Name = "CompanyList"
        Me.CompanyList.Size = New System.Drawing.Size(369, 26)
        Me.CompanyList.TabIndex = 480
        '
        'DataPath
        '
        Me.DataPath.Enabled = False
        Me.DataPath.Location = New System.Drawing.Point(661, 223)
        Me.DataPath.Name = "DataPath"
        Me.DataPath.Size = New System.Drawing.Size(339, 20)
        Me.DataPath.TabIndex = 479
        '
        'LoginBtn
        '
        Me.LoginBtn.BackColor = System.Drawing.Color.Teal
        Me.LoginBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.LoginBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.LoginBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.LoginBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGoldenrod
        Me.LoginBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LoginBtn.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoginBtn.ForeColor = System.Drawing.Color.White
        Me.LoginBtn.Location = New System.Drawing.Point(390, 20)
        Me.LoginBtn.Name = "LoginBtn"
        Me.LoginBtn.Size = New System.Drawing.Size(102, 33)
        Me.LoginBtn.TabIndex = 482
        Me.LoginBtn.Text = "Login"
        Me.LoginBtn.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(12, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(109, 13)
        Me.Label1.TabIndex = 483
        Me.Label1.Text = "Select Your Company"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel1.ForeColor = System.Drawing.Color.Red
        Me.LinkLabel1.LinkColor = System.Drawing.Color.White
        Me.LinkLabel1.Location = New System.Drawing.Point(275, 10)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(110, 13)
        Me.LinkLabel1.TabIndex = 0
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Create New Company"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Teal
        Me.Panel2.Controls.Add(Me.LinkLabel2)
        Me.Panel2.Controls.Add(Me.Button4)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.CompanyList)
        Me.Panel2.Controls.Add(Me.LinkLabel1)
        Me.Panel2.Controls.Add(Me.LoginBtn)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Location = New System.Drawing.Point(-2, 225)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(547, 84)
        Me.Panel2.TabIndex = 484
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel2.ForeColor = System.Drawing.Color.Red
        Me.LinkLabel2.LinkColor = System.Drawing.Color.White
        Me.LinkLabel2.Location = New System.Drawing.Point(442, 62)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(94, 13)
        Me.LinkLabel2.TabIndex = 495
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Database Settings"
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Red
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkRed
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkRed
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(491, 20)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(35, 33)
        Me.Button4.TabIndex = 486
        Me.Button4.Text = "X"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape2.BorderColor = System.Drawing.Color.Teal
        Me.RectangleShape2.BorderWidth = 6
        Me.RectangleShape2.Location = New System.Drawing.Point(733, 180)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(29, 24)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(538, 304)
        Me.ShapeContainer1.TabIndex = 485
        Me.ShapeContainer1.TabStop = False
        '
        'ogolpath
        '
        Me.ogolpath.Enabled = False
        Me.ogolpath.Location = New System.Drawing.Point(661, 383)
        Me.ogolpath.Name = "ogolpath"
        Me.ogolpath.Size = New System.Drawing.Size(339, 20)
        Me.ogolpath.TabIndex = 486
        '
        'LocTypeTxt
        '
        Me.LocTypeTxt.Enabled = False
        Me.LocTypeTxt.Location = New System.Drawing.Point(699, 12)
        Me.LocTypeTxt.Name = "LocTypeTxt"
        Me.LocTypeTxt.Size = New System.Drawing.Size(100, 20)
        Me.LocTypeTxt.TabIndex = 489
        '
        'SaveLocBtn
        '
        Me.SaveLocBtn.BackColor = System.Drawing.Color.Teal
        Me.SaveLocBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SaveLocBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.SaveLocBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.SaveLocBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.SaveLocBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SaveLocBtn.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveLocBtn.ForeColor = System.Drawing.Color.White
        Me.SaveLocBtn.Location = New System.Drawing.Point(13, 145)
        Me.SaveLocBtn.Name = "SaveLocBtn"
        Me.SaveLocBtn.Size = New System.Drawing.Size(499, 33)
        Me.SaveLocBtn.TabIndex = 490
        Me.SaveLocBtn.Text = "Save Data Location"
        Me.SaveLocBtn.UseVisualStyleBackColor = False
        '
        'LocType
        '
        Me.LocType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LocType.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocType.FormattingEnabled = True
        Me.LocType.Items.AddRange(New Object() {"Default", "Custom"})
        Me.LocType.Location = New System.Drawing.Point(12, 59)
        Me.LocType.Name = "LocType"
        Me.LocType.Size = New System.Drawing.Size(449, 26)
        Me.LocType.TabIndex = 491
        '
        'CustomPathTXT
        '
        Me.CustomPathTXT.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.CustomPathTXT.Location = New System.Drawing.Point(12, 105)
        Me.CustomPathTXT.Name = "CustomPathTXT"
        Me.CustomPathTXT.Size = New System.Drawing.Size(449, 26)
        Me.CustomPathTXT.TabIndex = 492
        '
        'PathBTN
        '
        Me.PathBTN.BackColor = System.Drawing.Color.Gold
        Me.PathBTN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PathBTN.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.PathBTN.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.PathBTN.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.PathBTN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PathBTN.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PathBTN.ForeColor = System.Drawing.Color.Black
        Me.PathBTN.Location = New System.Drawing.Point(467, 105)
        Me.PathBTN.Name = "PathBTN"
        Me.PathBTN.Size = New System.Drawing.Size(45, 26)
        Me.PathBTN.TabIndex = 493
        Me.PathBTN.Text = "..."
        Me.PathBTN.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.PathBTN.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Teal
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.CustomPathTXT)
        Me.Panel1.Controls.Add(Me.LocType)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.PathBTN)
        Me.Panel1.Controls.Add(Me.SaveLocBtn)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Location = New System.Drawing.Point(5, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(528, 215)
        Me.Panel1.TabIndex = 494
        Me.Panel1.Visible = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Red
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkRed
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkRed
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(438, 3)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(85, 30)
        Me.Button1.TabIndex = 495
        Me.Button1.Text = "X"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(10, 92)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(85, 13)
        Me.Label5.TabIndex = 494
        Me.Label5.Text = "Database Folder"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(10, 46)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(307, 13)
        Me.Label4.TabIndex = 492
        Me.Label4.Text = "Database Selection ( Default : Database in your software folder)"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(696, 76)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(13, 13)
        Me.Label6.TabIndex = 490
        Me.Label6.Text = "0"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 10
        '
        'LoadingFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Azure
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(538, 304)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.LocTypeTxt)
        Me.Controls.Add(Me.ogolpath)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.DataLinkFilal)
        Me.Controls.Add(Me.DataPath)
        Me.Controls.Add(Me.LogoPnl)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "LoadingFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "LoadingFrm"
        Me.LogoPnl.ResumeLayout(False)
        Me.LogoPnl.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LogoPnl As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DataLinkFilal As System.Windows.Forms.TextBox
    Friend WithEvents CompanyList As System.Windows.Forms.ComboBox
    Friend WithEvents DataPath As System.Windows.Forms.TextBox
    Friend WithEvents LoginBtn As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents ogolpath As System.Windows.Forms.TextBox
    Friend WithEvents BrandName As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LocTypeTxt As System.Windows.Forms.TextBox
    Friend WithEvents SaveLocBtn As System.Windows.Forms.Button
    Friend WithEvents LocType As System.Windows.Forms.ComboBox
    Friend WithEvents CustomPathTXT As System.Windows.Forms.TextBox
    Friend WithEvents PathBTN As System.Windows.Forms.Button
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
End Class
