Public Class ShowProfitFrm

    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer

    Private Sub Panel2_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel2.MouseMove
        If drag Then
            Me.Top = Cursor.Position.Y - mousey
            Me.Left = Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub Panel2_MouseDown(sender As Object, e As MouseEventArgs) Handles Panel2.MouseDown
        drag = True
        mousex = Cursor.Position.X - Me.Left
        mousey = Cursor.Position.Y - Me.Top
    End Sub

    Private Sub Panel2_MouseUp(sender As Object, e As MouseEventArgs) Handles Panel2.MouseUp
        drag = False
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' The dialog instance is kept between showings, so the profit is summed each time it is shown:
    ''' cell 16 of each line of the bill being entered is that line's profit.
    ''' </summary>
    Private Sub ShowProfitFrm_VisibleChanged(sender As Object, e As EventArgs) Handles MyBase.VisibleChanged
        Dim profit As Double = 0
        For Each row As DataGridViewRow In MainTransaction.MainDataGridView.Rows
            If IsNumeric(row.Cells(16).Value) Then profit += CDbl(row.Cells(16).Value)
        Next
        ProfitTxt.Text = Format(profit, "N" & Form1.DecimalPlTextBox.Text)
    End Sub
End Class
