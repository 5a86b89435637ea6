' Loads the Main table into a bound grid and narrows it as the user types. Each search box
' replaces the binding source's single Filter expression, so only the most recently edited box
' applies. Double-clicking the grid opens the shared MainTransaction form under Form1. That form
' gets an IN, OUT, NOIN or NOOUT direction chosen from MVoucherModeTextBox, plus the
' MPurInvTextBox number. The window is moved by dragging Panel2 using a cursor offset captured on
' mouse-down, and edits are written back through the navigator's save button.
Imports Microsoft.Win32

Public Class SearchFrm

    ''' <summary>
    ''' While drag is set, keeps the cursor at the same offset inside the window by subtracting the
    ''' saved offsets; grabbing at 30,10 from the corner and moving the cursor to 500,300 places the
    ''' form at Left 470, Top 290.
    ''' </summary>
    Private Sub Panel2_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel2.MouseMove
        If drag = True Then
            Me.Top = Cursor.Position.Y - mousey
            Me.Left = Cursor.Position.X - mousex
        End If
    End Sub
    ''' <summary>
    ''' Set only between MouseDown and MouseUp on Panel2; mousex and mousey hold the cursor's offset
    ''' from the form's top-left corner at the moment of the grab.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer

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
    ''' Validate and EndEdit commit the pending cell and row edits to the dataset first, so
    ''' UpdateAll sees the row still being edited.
    ''' </summary>
    Private Sub MainBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles MainBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.MainBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.RPDataDataSet)

    End Sub

    Private Sub SearchFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Writes the current user's short date format to day/month/year in the registry before
        ' loading, which affects that user's setting beyond this form.
        Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "sShortDate", "dd/MM/yyyy")
        ' The connection string is read from a text control on LoadingFrm, so that control must
        ' already hold it when this form loads.
        Me.MainTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.MainTableAdapter.Fill(Me.RPDataDataSet.Main)
    End Sub

    ''' <summary>
    ''' Makes text literal inside a LIKE filter pattern. Bracket, asterisk and percent are wrapped
    ''' in brackets so they are not read as wildcards, and a single quote is doubled so the quoted
    ''' string is not closed. Example: 50%'s becomes 50[%]''s.
    ''' </summary>
    Private Function EscapeLikeValue(value As String) As String
        Dim sb As New System.Text.StringBuilder()
        For Each ch As Char In value
            Select Case ch
                Case "["c, "]"c, "*"c, "%"c
                    sb.Append("[").Append(ch).Append("]")
                Case "'"c
                    sb.Append("''")
                Case Else
                    sb.Append(ch)
            End Select
        Next
        Return sb.ToString()
    End Function

    Private Sub FilterDescription_TextChanged(sender As Object, e As EventArgs) Handles FilterDescription.TextChanged
        ' Surrounds the escaped text with % for a contains match; empty text gives '%%', which
        ' matches every non-null description.
        MainBindingSource.Filter = "MLineDescription Like '%" & EscapeLikeValue(FilterDescription.Text) & "%'"
    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        ' An empty box returns early and leaves whichever filter was last set. Unlike the other
        ' boxes, this one matches the whole invoice number exactly and escapes only quotes.
        If TextBox1.Text = "" Then
            Exit Sub
        Else
            MainBindingSource.Filter = "MPurInv ='" & TextBox1.Text.Replace("'", "''") & "'"
        End If
    End Sub

    Private Sub TextBox2_TextChanged(sender As Object, e As EventArgs) Handles TextBox2.TextChanged
        MainBindingSource.Filter = "MParty Like '%" & EscapeLikeValue(TextBox2.Text) & "%'"
    End Sub

    Private Sub TextBox3_TextChanged(sender As Object, e As EventArgs) Handles TextBox3.TextChanged
        MainBindingSource.Filter = "MItemCode Like '%" & EscapeLikeValue(TextBox3.Text) & "%'"
    End Sub

    Private Sub TextBox4_TextChanged(sender As Object, e As EventArgs) Handles TextBox4.TextChanged
        MainBindingSource.Filter = "MItemName Like '%" & EscapeLikeValue(TextBox4.Text) & "%'"
    End Sub

    Private Sub TextBox5_TextChanged(sender As Object, e As EventArgs) Handles TextBox5.TextChanged
        MainBindingSource.Filter = "MNarration Like '%" & EscapeLikeValue(TextBox5.Text) & "%'"
    End Sub

    Private Sub TextBox6_TextChanged(sender As Object, e As EventArgs) Handles TextBox6.TextChanged
        MainBindingSource.Filter = "MRefrence Like '%" & EscapeLikeValue(TextBox6.Text) & "%'"

    End Sub

    Private Sub TextBox7_TextChanged(sender As Object, e As EventArgs) Handles TextBox7.TextChanged
        MainBindingSource.Filter = "MEmployee Like '%" & EscapeLikeValue(TextBox7.Text) & "%'"

    End Sub

    Private Sub TextBox8_TextChanged(sender As Object, e As EventArgs) Handles TextBox8.TextChanged
        MainBindingSource.Filter = "MUser Like '%" & EscapeLikeValue(TextBox8.Text) & "%'"
    End Sub

    Private Sub SearchFrm_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Stretches RectangleShape2 over the form's full size from the top-left corner each time
        ' the form is activated.
        Me.RectangleShape2.Width = Me.Width
        Me.RectangleShape2.Height = Me.Height
        Me.RectangleShape2.Left = 0
        Me.RectangleShape2.Top = 0

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub MainDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles MainDataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' Each group of voucher modes opens the same MainTransaction form and differs only in the
    ''' direction written to INOUTText; a mode outside all four groups opens nothing. The voucher
    ''' number goes into VcnoSearch after Show.
    ''' </summary>
    Private Sub MainDataGridView_DoubleClick(sender As Object, e As EventArgs) Handles MainDataGridView.DoubleClick
        Cursor = Cursors.WaitCursor
        If MVoucherModeTextBox.Text = "Sales" Or MVoucherModeTextBox.Text = "Purchase Return" Or MVoucherModeTextBox.Text = "Stock Adjustment(Stock Out)" Or MVoucherModeTextBox.Text = "Delivery Note" Or MVoucherModeTextBox.Text = "JobCard" Then
            Cursor = Cursors.WaitCursor
            MainTransaction.MdiParent = Form1
            MainTransaction.Text = MVoucherModeTextBox.Text
            MainTransaction.INOUTText.Text = "OUT"
            MainTransaction.Show()
            MainTransaction.Panel8.Visible = True
            MainTransaction.VcnoSearch.Text = MPurInvTextBox.Text
            Cursor = Cursors.Default
        End If
        If MVoucherModeTextBox.Text = "Purchase" Or MVoucherModeTextBox.Text = "Sales Return" Or MVoucherModeTextBox.Text = "Opening Stock" Or MVoucherModeTextBox.Text = "Stock Adjustment(Stock In)" Or MVoucherModeTextBox.Text = "Receipt Note" Then
            Cursor = Cursors.WaitCursor
            MainTransaction.MdiParent = Form1
            MainTransaction.Text = MVoucherModeTextBox.Text
            MainTransaction.INOUTText.Text = "IN"
            MainTransaction.Show()
            MainTransaction.Panel8.Visible = True
            MainTransaction.VcnoSearch.Text = MPurInvTextBox.Text
            Cursor = Cursors.Default
        End If
        If MVoucherModeTextBox.Text = "Sales Order" Or MVoucherModeTextBox.Text = "Quotation" Then
            Cursor = Cursors.WaitCursor
            MainTransaction.MdiParent = Form1
            MainTransaction.Text = MVoucherModeTextBox.Text
            MainTransaction.INOUTText.Text = "NOOUT"
            MainTransaction.Show()
            MainTransaction.Panel8.Visible = True
            MainTransaction.VcnoSearch.Text = MPurInvTextBox.Text
            Cursor = Cursors.Default
        End If
        If MVoucherModeTextBox.Text = "Purchase Order" Then
            Cursor = Cursors.WaitCursor
            MainTransaction.MdiParent = Form1
            MainTransaction.Text = MVoucherModeTextBox.Text
            MainTransaction.INOUTText.Text = "NOIN"
            MainTransaction.Show()
            MainTransaction.Panel8.Visible = True
            MainTransaction.VcnoSearch.Text = MPurInvTextBox.Text
            Cursor = Cursors.Default
        End If
        ' Restores the default cursor even when no mode matched.
        Cursor = Cursors.Default
    End Sub

End Class
