''' <summary>
''' A movable form for listing, adding and deleting batch numbers per item. Items are picked through
''' ItemFrm, which fills ItemNameTxt and ItemCodeTxt, and the list is narrowed by SearchText2 in the
''' mode chosen in ItemSearchModeComboBox. Saving rejects a missing field or a repeated
''' item-and-batch pair, then writes the row and reloads the table.
''' </summary>
Public Class BatchMaster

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

    Private Sub BatchMaster_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BatchNoHeadTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.BatchNoHeadTableAdapter.Fill(Me.RPDataDataSet.BatchNoHead)
        ' Starting in name mode means the search box first does a partial match on item names.
        ItemSearchModeComboBox.Text = "By ItemName"
    End Sub

    ''' <summary>
    ''' BatChCus2 holds the item code, BatChCus1 the item name (as ItemFrm renames them). An item
    ''' code must match exactly, so "By ItemCode" lists the batches of that one item.
    ''' </summary>
    Private Sub SearchText2_TextChanged(sender As Object, e As EventArgs) Handles SearchText2.TextChanged, ItemSearchModeComboBox.SelectedIndexChanged
        ' Single quotes are doubled so a typed quote stays inside the filter string.
        Dim s As String = Replace(SearchText2.Text, "'", "''")
        If ItemSearchModeComboBox.Text = "By ItemCode" Then
            BatchNoHeadBindingSource.Filter = "BatChCus2 = '" & s & "'"
        ElseIf ItemSearchModeComboBox.Text = "By BatchNo" Then
            ' An empty search gives the pattern '%%', which lists every batch with a non-null
            ' BatchNo, while in code mode an empty search lists only rows whose item code is
            ' empty.
            BatchNoHeadBindingSource.Filter = "BatchNo Like '%" & s & "%'"
        Else
            BatchNoHeadBindingSource.Filter = "BatChCus1 Like '%" & s & "%'"
        End If
    End Sub

    Private Sub ItemBtn_Click(sender As Object, e As EventArgs) Handles ItemBtn.Click
        ' Enter on an item in ItemFrm writes it into ItemNameTxt/ItemCodeTxt while this form is shown.
        ItemFrm.MdiParent = Form1
        ItemFrm.Show()
    End Sub

    Private Sub SaveBtn_Click(sender As Object, e As EventArgs) Handles SaveBtn.Click
        If ItemCodeTxt.Text = "" Or BatchNoTxt.Text = "" Then
            MsgBox("Please select the item and enter the batch number")
            Exit Sub
        End If
        ' Select runs on the loaded table, so the check sees only rows filled at the last Fill or
        ' added since.
        If RPDataDataSet.BatchNoHead.Select("BatChCus2 = '" & Replace(ItemCodeTxt.Text, "'", "''") & "' and BatchNo = '" & Replace(BatchNoTxt.Text, "'", "''") & "'").Length > 0 Then
            MsgBox("This Batch Already Exist")
            Exit Sub
        End If
        Dim row As DataRow = RPDataDataSet.BatchNoHead.NewRow()
        row("BatChCus1") = ItemNameTxt.Text
        row("BatChCus2") = ItemCodeTxt.Text
        row("BatchNo") = BatchNoTxt.Text
        ' Date drops the time part, so only the day is saved.
        row("ExpiryDate") = ExpiryDatePicker.Value.Date
        RPDataDataSet.BatchNoHead.Rows.Add(row)
        Me.BatchNoHeadTableAdapter.Update(Me.RPDataDataSet)
        ' Read again so the new row carries the ID the database gave it, which a later delete needs.
        Me.BatchNoHeadTableAdapter.Fill(Me.RPDataDataSet.BatchNoHead)
        MsgBox("New Batch Created")
        BatchNoTxt.Text = ""
    End Sub

    Private Sub DeleteBtn_Click(sender As Object, e As EventArgs) Handles DeleteBtn.Click
        If BatchNoHeadBindingSource.Current Is Nothing Then Exit Sub
        ' RemoveCurrent marks the row deleted in the dataset, and Update then sends the delete to
        ' the database.
        BatchNoHeadBindingSource.RemoveCurrent()
        Me.BatchNoHeadTableAdapter.Update(Me.RPDataDataSet)
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub
End Class
