''' <summary>
''' Lists the ItemMaster table for editing and writes the changes back. Load points the adapter at
''' LoadingFrm's connection text and fills the table. The search box narrows the rows by item name,
''' and Save sends the edits through the adapter unless Form1's edit permission reads Block.
''' Activation filters Form1's permission rows and closes the form when viewing is blocked. Dragging
''' Panel2 moves the form.
''' </summary>
Public Class PriceUpdatorFrm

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
        ' The cursor's offset from the form's corner is kept, so moves hold it fixed: with the
        ' cursor at 500 and Left at 300, the offset is 200, and moving the cursor to 550 sets Left
        ' to 350.
        mousex = Cursor.Position.X - Me.Left
        mousey = Cursor.Position.Y - Me.Top
    End Sub

    Private Sub Panel2_MouseUp(sender As Object, e As MouseEventArgs) Handles Panel2.MouseUp
        drag = False
        Me.Refresh()
    End Sub

    Private Sub PriceUpdatorFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ItemMasterTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.ItemMasterTableAdapter.Fill(Me.RPDataDataSet.ItemMaster)
    End Sub

    Private Sub PriceUpdatorFrm_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' The permission row is chosen by user name and TittleHead's text.
        Form1.UserPermissionsBindingSource.Filter = "UserName = '" & Replace(Form1.UserLabel.Text, "'", "''") & "'and PerVoucher ='" & TittleHead.Text & "'"
        If Form1.PerViewTextBox.Text = "Block" Then
            ' Close is posted with BeginInvoke rather than called from inside the Activated event
            ' itself.
            BeginInvoke(New MethodInvoker(AddressOf Close))
            MsgBox("User Permission Denied")
        End If
    End Sub

    Private Sub SearchText2_TextChanged(sender As Object, e As EventArgs) Handles SearchText2.TextChanged
        ' With % on both sides, Like matches any item name containing the text, and an empty box
        ' matches every row.
        Me.ItemMasterBindingSource.Filter = "ItemName Like '%" & Replace(SearchText2.Text, "'", "''") & "%'"
    End Sub

    Private Sub SaveBtn_Click(sender As Object, e As EventArgs) Handles SaveBtn.Click
        If Form1.PerEditTextBox.Text = "Block" Then
            MsgBox("User Permission Denied")
            Exit Sub
        End If
        Me.Validate()
        Me.ItemMasterBindingSource.EndEdit()
        Me.ItemMasterTableAdapter.Update(Me.RPDataDataSet)
        MsgBox("Successfully Updated")
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub
End Class
