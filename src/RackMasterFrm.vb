Imports System.Data.OleDb

Public Class RackMasterFrm

    ''' <summary>
    ''' drag is true only between MouseDown and MouseUp on Panel2, and mousex and mousey hold the
    ''' cursor's offset from the form's corner taken at the press.
    ''' </summary>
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

    Private Sub RackMasterFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        RackMasterTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.RackMasterTableAdapter.Fill(Me.RPDataDataSet.RackMaster)
    End Sub

    Private Function RackExists(name As String) As Boolean
        ' Select takes a filter expression, so quotes are doubled to keep a name containing an
        ' apostrophe valid. The result is true when at least one loaded row already has that exact
        ' name.
        Return RPDataDataSet.RackMaster.Select("RackName = '" & Replace(name, "'", "''") & "'").Length > 0
    End Function

    Private Sub SaveBtn_Click(sender As Object, e As EventArgs) Handles SaveBtn.Click
        If RackExists(TextBox1.Text) Then
            MsgBox("This Rack Already Exist")
            Exit Sub
        End If
        Dim row As DataRow = RPDataDataSet.RackMaster.NewRow()
        row("RackName") = TextBox1.Text
        RPDataDataSet.RackMaster.Rows.Add(row)
        Me.RackMasterTableAdapter.Update(Me.RPDataDataSet)
        ' Read again so the new row carries the ID the database gave it, which a later edit needs.
        Me.RackMasterTableAdapter.Fill(Me.RPDataDataSet.RackMaster)
        MsgBox("New Rack Created")
        TextBox1.Text = ""
    End Sub

    Private Sub EditBtn_Click(sender As Object, e As EventArgs) Handles EditBtn.Click
        If RackExists(EditRack.Text) Then
            MsgBox("This Rack Already Exist")
            Exit Sub
        End If
        ' The items and voucher lines that carry the present rack name get the new one.
        Using myConnection As New OleDbConnection(LoadingFrm.DataLinkFilal.Text & ";Persist Security Info=True")
            myConnection.Open()
            ' Both statements run on one open connection. OleDb binds each ? by position, so the
            ' first parameter, the new name from EditRack, fills Set, and the second, the present
            ' name from RackNameTextBox1, fills the where part. Renaming A1 to B2 runs each
            ' statement with B2, then A1.
            For Each sql As String In {"Update Main Set MRack=? where MRack=?", "Update ItemMaster Set ItemRack=? where ItemRack=?"}
                Dim myCommand As New OleDbCommand(sql, myConnection)
                myCommand.Parameters.AddWithValue("a", EditRack.Text)
                myCommand.Parameters.AddWithValue("b", RackNameTextBox1.Text)
                myCommand.ExecuteNonQuery()
            Next
        End Using
        ' The rack row itself is renamed last, through the binding source's current row, so it
        ' changes whichever row is selected.
        CType(Me.RackMasterBindingSource.Current, DataRowView)("RackName") = EditRack.Text
        Me.RackMasterBindingSource.EndEdit()
        Me.RackMasterTableAdapter.Update(Me.RPDataDataSet)
        MsgBox("Successfully Updated")
        EditRack.Text = ""
    End Sub

    Private Sub TabButton_Click(sender As Object, e As EventArgs) Handles HomeBtn.Click, NewBtn.Click, Button1.Click
        Dim tabs() As Button = {HomeBtn, NewBtn, Button1}
        ' IndexOf gives the clicked button's place in tabs, so HomeBtn shows page 0, NewBtn page 1
        ' and Button1 page 2. The clicked button turns Olive and the others DarkSlateGray.
        TabControl1.SelectedIndex = Array.IndexOf(tabs, sender)
        For Each b As Button In tabs
            b.BackColor = If(b Is sender, Color.Olive, Color.DarkSlateGray)
        Next
    End Sub

    Private Sub SearchText2_TextChanged(sender As Object, e As EventArgs) Handles SearchText2.TextChanged
        ' An empty search box gives '%%', which shows every rack, and quotes are doubled as in
        ' RackExists.
        Me.RackMasterBindingSource.Filter = "RackName Like '%" & Replace(SearchText2.Text, "'", "''") & "%'"
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' ItemFrm's rack list is read again so it shows the changes made here.
        ItemFrm.RackMasterTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        ItemFrm.RackMasterTableAdapter.Fill(ItemFrm.RPDataDataSet.RackMaster)
        Me.Close()
    End Sub
End Class
