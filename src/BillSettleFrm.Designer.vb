<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BillSettleFrm
    Inherits RetailPlus.BillWiseRpt

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel2
        '
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        '
        'TittleHead
        '
        Me.TittleHead.Text = "Bill Wise Settlement"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.LedgerTxt)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        '
        'LedgerTxt
        '
        Me.LedgerTxt.Location = New System.Drawing.Point(8, 14)
        Me.LedgerTxt.Size = New System.Drawing.Size(169, 21)
        Me.LedgerTxt.TabIndex = 0
        '
        'GroupBox2
        '
        Me.GroupBox2.AutoSize = True
        Me.GroupBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupBox2.Text = "Settlement"
        '
        'TotalTxt
        '
        Me.TotalTxt.Dock = System.Windows.Forms.DockStyle.Bottom
        '
        'BVSettlementDataGridView
        '
        Me.BVSettlementDataGridView.Dock = System.Windows.Forms.DockStyle.Bottom
        '
        'LedgerMasterDataGridView
        '
        Me.LedgerMasterDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        '
        'BillSettleFrm
        '
        Me.ClientSize = New System.Drawing.Size(1246, 640)
        Me.Controls.SetChildIndex(Me.Panel2, 0)
        Me.Controls.SetChildIndex(Me.Panel1, 0)
        Me.Controls.SetChildIndex(Me.GroupBox2, 0)
        Me.Controls.SetChildIndex(Me.TotalTxt, 0)
        Me.Controls.SetChildIndex(Me.BVSettlementDataGridView, 0)
        Me.Controls.SetChildIndex(Me.LedgerMasterDataGridView, 0)
        Me.Name = "BillSettleFrm"
        Me.Text = "BillSettleFrm"
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
