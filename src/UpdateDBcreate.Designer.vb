<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UpdateDBcreate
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UpdateDBcreate))
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TBBtn = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ReOrd = New System.Windows.Forms.Button()
        Me.PrefixSuffics = New System.Windows.Forms.Button()
        Me.VCInv = New System.Windows.Forms.Button()
        Me.PrintVcNo = New System.Windows.Forms.Button()
        Me.BillWiseSettleTbl = New System.Windows.Forms.Button()
        Me.SettlementBtn = New System.Windows.Forms.Button()
        Me.TaxTbl = New System.Windows.Forms.Button()
        Me.TxtblMain = New System.Windows.Forms.Button()
        Me.TxtblMS = New System.Windows.Forms.Button()
        Me.GoodsBtn = New System.Windows.Forms.Button()
        Me.LineDesc = New System.Windows.Forms.Button()
        Me.mrponmain = New System.Windows.Forms.Button()
        Me.DelItemMaster = New System.Windows.Forms.Button()
        Me.DiscTot = New System.Windows.Forms.Button()
        Me.MSTx = New System.Windows.Forms.Button()
        Me.PartyDiscPer = New System.Windows.Forms.Button()
        Me.DiscPerSingle = New System.Windows.Forms.Button()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(24, 157)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(317, 48)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Yes. I Backup Database. Proceed Database Updating."
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TBBtn
        '
        Me.TBBtn.Location = New System.Drawing.Point(506, 9)
        Me.TBBtn.Name = "TBBtn"
        Me.TBBtn.Size = New System.Drawing.Size(187, 23)
        Me.TBBtn.TabIndex = 1
        Me.TBBtn.Text = "CreateTb"
        Me.TBBtn.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(31, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(310, 20)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "Please Backup Database Before Updating"
        '
        'TextBox1
        '
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(102, 111)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(159, 32)
        Me.TextBox1.TabIndex = 12
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(102, 42)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(159, 70)
        Me.PictureBox1.TabIndex = 11
        Me.PictureBox1.TabStop = False
        '
        'ReOrd
        '
        Me.ReOrd.Location = New System.Drawing.Point(506, 38)
        Me.ReOrd.Name = "ReOrd"
        Me.ReOrd.Size = New System.Drawing.Size(187, 23)
        Me.ReOrd.TabIndex = 13
        Me.ReOrd.Text = "Create ReOrderLevel"
        Me.ReOrd.UseVisualStyleBackColor = True
        '
        'PrefixSuffics
        '
        Me.PrefixSuffics.Location = New System.Drawing.Point(506, 67)
        Me.PrefixSuffics.Name = "PrefixSuffics"
        Me.PrefixSuffics.Size = New System.Drawing.Size(187, 23)
        Me.PrefixSuffics.TabIndex = 14
        Me.PrefixSuffics.Text = "PrefixAndSuffix"
        Me.PrefixSuffics.UseVisualStyleBackColor = True
        '
        'VCInv
        '
        Me.VCInv.Location = New System.Drawing.Point(506, 96)
        Me.VCInv.Name = "VCInv"
        Me.VCInv.Size = New System.Drawing.Size(187, 23)
        Me.VCInv.TabIndex = 15
        Me.VCInv.Text = "VoucherInvHead"
        Me.VCInv.UseVisualStyleBackColor = True
        '
        'PrintVcNo
        '
        Me.PrintVcNo.Location = New System.Drawing.Point(506, 124)
        Me.PrintVcNo.Name = "PrintVcNo"
        Me.PrintVcNo.Size = New System.Drawing.Size(187, 23)
        Me.PrintVcNo.TabIndex = 16
        Me.PrintVcNo.Text = "PrintVcNo"
        Me.PrintVcNo.UseVisualStyleBackColor = True
        '
        'BillWiseSettleTbl
        '
        Me.BillWiseSettleTbl.Location = New System.Drawing.Point(506, 153)
        Me.BillWiseSettleTbl.Name = "BillWiseSettleTbl"
        Me.BillWiseSettleTbl.Size = New System.Drawing.Size(187, 23)
        Me.BillWiseSettleTbl.TabIndex = 17
        Me.BillWiseSettleTbl.Text = "BillWiseSettleTbl"
        Me.BillWiseSettleTbl.UseVisualStyleBackColor = True
        '
        'SettlementBtn
        '
        Me.SettlementBtn.Location = New System.Drawing.Point(506, 182)
        Me.SettlementBtn.Name = "SettlementBtn"
        Me.SettlementBtn.Size = New System.Drawing.Size(187, 23)
        Me.SettlementBtn.TabIndex = 18
        Me.SettlementBtn.Text = "Settlement"
        Me.SettlementBtn.UseVisualStyleBackColor = True
        '
        'TaxTbl
        '
        Me.TaxTbl.Location = New System.Drawing.Point(506, 211)
        Me.TaxTbl.Name = "TaxTbl"
        Me.TaxTbl.Size = New System.Drawing.Size(187, 23)
        Me.TaxTbl.TabIndex = 19
        Me.TaxTbl.Text = "Create TaxNo. Tables Led Name"
        Me.TaxTbl.UseVisualStyleBackColor = True
        '
        'TxtblMain
        '
        Me.TxtblMain.Location = New System.Drawing.Point(506, 240)
        Me.TxtblMain.Name = "TxtblMain"
        Me.TxtblMain.Size = New System.Drawing.Size(187, 23)
        Me.TxtblMain.TabIndex = 20
        Me.TxtblMain.Text = "Create TaxNo. Tables Main"
        Me.TxtblMain.UseVisualStyleBackColor = True
        '
        'TxtblMS
        '
        Me.TxtblMS.Location = New System.Drawing.Point(506, 269)
        Me.TxtblMS.Name = "TxtblMS"
        Me.TxtblMS.Size = New System.Drawing.Size(187, 23)
        Me.TxtblMS.TabIndex = 21
        Me.TxtblMS.Text = "Create TaxNo. Tables MainSingle"
        Me.TxtblMS.UseVisualStyleBackColor = True
        '
        'GoodsBtn
        '
        Me.GoodsBtn.Location = New System.Drawing.Point(506, 298)
        Me.GoodsBtn.Name = "GoodsBtn"
        Me.GoodsBtn.Size = New System.Drawing.Size(187, 23)
        Me.GoodsBtn.TabIndex = 22
        Me.GoodsBtn.Text = "Edit Sales To Goods"
        Me.GoodsBtn.UseVisualStyleBackColor = True
        '
        'LineDesc
        '
        Me.LineDesc.Location = New System.Drawing.Point(506, 327)
        Me.LineDesc.Name = "LineDesc"
        Me.LineDesc.Size = New System.Drawing.Size(187, 23)
        Me.LineDesc.TabIndex = 23
        Me.LineDesc.Text = "Line Discrip Memo"
        Me.LineDesc.UseVisualStyleBackColor = True
        '
        'mrponmain
        '
        Me.mrponmain.Location = New System.Drawing.Point(506, 356)
        Me.mrponmain.Name = "mrponmain"
        Me.mrponmain.Size = New System.Drawing.Size(187, 23)
        Me.mrponmain.TabIndex = 24
        Me.mrponmain.Text = "MRP on main"
        Me.mrponmain.UseVisualStyleBackColor = True
        '
        'DelItemMaster
        '
        Me.DelItemMaster.Location = New System.Drawing.Point(88, 42)
        Me.DelItemMaster.Name = "DelItemMaster"
        Me.DelItemMaster.Size = New System.Drawing.Size(187, 23)
        Me.DelItemMaster.TabIndex = 26
        Me.DelItemMaster.Text = "Delete Unused Tables"
        Me.DelItemMaster.UseVisualStyleBackColor = True
        Me.DelItemMaster.Visible = False
        '
        'DiscTot
        '
        Me.DiscTot.Location = New System.Drawing.Point(699, 9)
        Me.DiscTot.Name = "DiscTot"
        Me.DiscTot.Size = New System.Drawing.Size(187, 23)
        Me.DiscTot.TabIndex = 27
        Me.DiscTot.Text = "Discount Total on main"
        Me.DiscTot.UseVisualStyleBackColor = True
        '
        'MSTx
        '
        Me.MSTx.Location = New System.Drawing.Point(699, 38)
        Me.MSTx.Name = "MSTx"
        Me.MSTx.Size = New System.Drawing.Size(187, 23)
        Me.MSTx.TabIndex = 28
        Me.MSTx.Text = "MainSingle gro tax"
        Me.MSTx.UseVisualStyleBackColor = True
        '
        'PartyDiscPer
        '
        Me.PartyDiscPer.Location = New System.Drawing.Point(699, 67)
        Me.PartyDiscPer.Name = "PartyDiscPer"
        Me.PartyDiscPer.Size = New System.Drawing.Size(187, 23)
        Me.PartyDiscPer.TabIndex = 29
        Me.PartyDiscPer.Text = "CreatePartyDiscPer"
        Me.PartyDiscPer.UseVisualStyleBackColor = True
        '
        'DiscPerSingle
        '
        Me.DiscPerSingle.Location = New System.Drawing.Point(699, 96)
        Me.DiscPerSingle.Name = "DiscPerSingle"
        Me.DiscPerSingle.Size = New System.Drawing.Size(187, 23)
        Me.DiscPerSingle.TabIndex = 30
        Me.DiscPerSingle.Text = "DiscountPerMainSingle"
        Me.DiscPerSingle.UseVisualStyleBackColor = True
        '
        'UpdateDBcreate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(370, 225)
        Me.Controls.Add(Me.DiscPerSingle)
        Me.Controls.Add(Me.PartyDiscPer)
        Me.Controls.Add(Me.MSTx)
        Me.Controls.Add(Me.DiscTot)
        Me.Controls.Add(Me.DelItemMaster)
        Me.Controls.Add(Me.mrponmain)
        Me.Controls.Add(Me.LineDesc)
        Me.Controls.Add(Me.GoodsBtn)
        Me.Controls.Add(Me.TxtblMS)
        Me.Controls.Add(Me.TxtblMain)
        Me.Controls.Add(Me.TaxTbl)
        Me.Controls.Add(Me.SettlementBtn)
        Me.Controls.Add(Me.BillWiseSettleTbl)
        Me.Controls.Add(Me.PrintVcNo)
        Me.Controls.Add(Me.VCInv)
        Me.Controls.Add(Me.PrefixSuffics)
        Me.Controls.Add(Me.ReOrd)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TBBtn)
        Me.Controls.Add(Me.Button1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "UpdateDBcreate"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Update Database"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TBBtn As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ReOrd As System.Windows.Forms.Button
    Friend WithEvents PrefixSuffics As System.Windows.Forms.Button
    Friend WithEvents VCInv As System.Windows.Forms.Button
    Friend WithEvents PrintVcNo As System.Windows.Forms.Button
    Friend WithEvents BillWiseSettleTbl As System.Windows.Forms.Button
    Friend WithEvents SettlementBtn As System.Windows.Forms.Button
    Friend WithEvents TaxTbl As System.Windows.Forms.Button
    Friend WithEvents TxtblMain As System.Windows.Forms.Button
    Friend WithEvents TxtblMS As System.Windows.Forms.Button
    Friend WithEvents GoodsBtn As System.Windows.Forms.Button
    Friend WithEvents LineDesc As System.Windows.Forms.Button
    Friend WithEvents mrponmain As System.Windows.Forms.Button
    Friend WithEvents DelItemMaster As System.Windows.Forms.Button
    Friend WithEvents DiscTot As System.Windows.Forms.Button
    Friend WithEvents MSTx As System.Windows.Forms.Button
    Friend WithEvents PartyDiscPer As System.Windows.Forms.Button
    Friend WithEvents DiscPerSingle As System.Windows.Forms.Button
End Class
