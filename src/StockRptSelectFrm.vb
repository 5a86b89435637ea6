''' <summary>
''' Collects choices for a stock report and opens StockRptFrm. Load fills the category, rack,
''' manufacturer and report-title tables from LoadingFrm's connection text. When a radio button is
''' checked, its Tag is copied into TaskText. View Report saves HeddNameLabel's text as the report
''' title and then opens the report form inside Form1. On activation, Form1's permission rows are
''' filtered to this user and HeddNameLabel, and a blocked view starts ViewPerTimer, whose first
''' tick closes the form.
''' </summary>
Public Class StockRptSelectFrm
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer
    Private Sub Panel1_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseMove
        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub
    Private Sub Panel1_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseDown
        drag = True
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub
    Private Sub Panel1_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseUp
        drag = False
        Me.Refresh()
    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub StockRptSelectFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.CategoryMasterTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.RackMasterTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.ManufacturerMasterTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.ReportTittleTblTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.CategoryMasterTableAdapter.Fill(Me.RPDataDataSet.CategoryMaster)
        Me.RackMasterTableAdapter.Fill(Me.RPDataDataSet.RackMaster)
        Me.ManufacturerMasterTableAdapter.Fill(Me.RPDataDataSet.ManufacturerMaster)
        Me.ReportTittleTblTableAdapter.Fill(Me.RPDataDataSet.ReportTittleTbl)
    End Sub

    Private Sub StockRptSelectFrm_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
        ' Quotes in both the user name and the heading are doubled so the filter expression stays
        ' valid.
        Form1.UserPermissionsBindingSource.Filter = "UserName = '" & Form1.UserLabel.Text.Replace("'", "''") & "'and PerVoucher ='" & HeddNameLabel.Text.Replace("'", "''") & "'"
        If Form1.PerViewTextBox.Text = "Block" Then
            MsgBox("User Permission Denied")
            ViewPerTimer.Enabled = True
        End If
    End Sub

    Private Sub ViewPerTimer_Tick(sender As Object, e As EventArgs) Handles ViewPerTimer.Tick
        ' The timer is stopped before closing so it does not tick again.
        ViewPerTimer.Enabled = False
        Me.Close()
    End Sub

    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged, RadioButton2.CheckedChanged, RadioButton3.CheckedChanged, RadioButton4.CheckedChanged
        ' sender is typed as Object, so Checked and Tag are read late bound. The one handler
        ' serves all four buttons and ignores the button being cleared.
        If sender.Checked Then
            TaskText.Text = sender.Tag
        End If
    End Sub

    Private Sub ViewReport_Click(sender As Object, e As EventArgs) Handles ViewReport.Click
        Cursor = Cursors.WaitCursor
        ReportTittleTextBox.Text = HeddNameLabel.Text
        Me.Validate()
        Me.ReportTittleTblBindingSource.EndEdit()
        Me.ReportTittleTblTableAdapter.Update(Me.RPDataDataSet)
        ' Closing any open StockRptFrm first lets Show bring up a new instance rather than the one
        ' already on screen.
        StockRptFrm.Close()
        StockRptFrm.MdiParent = Form1
        StockRptFrm.Show()
        Cursor = Cursors.Default
    End Sub
End Class
