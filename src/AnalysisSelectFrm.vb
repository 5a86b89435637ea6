''' <summary>
''' A movable dialog that opens either the item history or the sales profit analysis for a chosen
''' date range. Load points its three table adapters at the connection string held by LoadingFrm and
''' fills them, and Activated checks the view right for the report named in HeddNameLabel. Each run
''' button first stores the range and title through SaveReportHead, then reopens the target form
''' with its binding filter set before Show.
''' </summary>
Public Class AnalysisSelectFrm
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
        ' The cursor's offset from the form's corner is kept so the form moves with the cursor
        ' without jumping; for example, Left 100 and cursor X 130 give mousex 30, and a later
        ' cursor X of 200 puts Left at 170.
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

    Private Sub AnalysisSelectFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.ItemMasterTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.ReportFromAndToTblTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.ReportTittleTblTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.ItemMasterTableAdapter.Fill(Me.RPDataDataSet.ItemMaster)
        Me.ReportFromAndToTblTableAdapter.Fill(Me.RPDataDataSet.ReportFromAndToTbl)
        Me.ReportTittleTblTableAdapter.Fill(Me.RPDataDataSet.ReportTittleTbl)
    End Sub

    Private Sub AnalysisSelectFrm_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
        ' The permission row is picked by user name and by HeddNameLabel, which the menu sets
        ' before Show, so each report name is checked on its own.
        Form1.UserPermissionsBindingSource.Filter = "UserName = '" & Form1.UserLabel.Text.Replace("'", "''") & "'and PerVoucher ='" & HeddNameLabel.Text.Replace("'", "''") & "'"
        If Form1.PerViewTextBox.Text = "Block" Then
            MsgBox("User Permission Denied")
            ' The close is left to ViewPerTimer's tick instead of happening inside this handler.
            ViewPerTimer.Enabled = True
        End If
    End Sub

    Private Sub ViewPerTimer_Tick(sender As Object, e As EventArgs) Handles ViewPerTimer.Tick
        ViewPerTimer.Enabled = False
        Me.Close()
    End Sub

    Private Sub SaveReportHead(ByVal FromTo As String)
        ReportFromAndToTextBox.Text = FromTo
        ReportTittleTextBox.Text = HeddNameLabel.Text
        ' Validate and EndEdit commit the two text boxes to their current rows before Update
        ' writes them to the database.
        Me.Validate()
        Me.ReportFromAndToTblBindingSource.EndEdit()
        Me.ReportTittleTblBindingSource.EndEdit()
        Me.ReportFromAndToTblTableAdapter.Update(Me.RPDataDataSet)
        Me.ReportTittleTblTableAdapter.Update(Me.RPDataDataSet)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Cursor = Cursors.WaitCursor
        SaveReportHead(DateTimePicker1.Text & " To " & DateTimePicker2.Text)
        ' Closing the default instance means the next reference creates a new form, so the filter
        ' below is set before that form loads and shows.
        StockHistoryFrm.Close()
        StockHistoryFrm.MainBindingSource.Filter = "MDate >= '" & DateTimePicker1.Text & "'and MDate <='" & DateTimePicker2.Text & "'and MItemCode = '" & ItemCodeTextBox.Text.Replace("'", "''") & "'"
        StockHistoryFrm.MdiParent = Form1
        StockHistoryFrm.Show()
        Cursor = Cursors.Default
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Cursor = Cursors.WaitCursor
        SaveReportHead(DateTimePicker3.Text & " To " & DateTimePicker4.Text)
        SalesProAnalFrm.Close()
        ' Both sources get the same voucher modes and dates, one on the MSVoucherMode and MSDate
        ' columns and the other on MVoucherMode and MDate.
        SalesProAnalFrm.MainSingleBindingSource.Filter = "MSVoucherMode IN ('Sales','Cash Memo','POS','Services') and MSDate >= '" & DateTimePicker3.Text & "'and MSDate <='" & DateTimePicker4.Text & "'"
        SalesProAnalFrm.MainBindingSource.Filter = "MVoucherMode IN ('Sales','Cash Memo','POS','Services') and MDate >= '" & DateTimePicker3.Text & "'and MDate <='" & DateTimePicker4.Text & "'"
        SalesProAnalFrm.MdiParent = Form1
        SalesProAnalFrm.Show()
        Cursor = Cursors.Default
    End Sub
End Class
