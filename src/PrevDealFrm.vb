' Shows earlier deal rows from the Main table in a grid and lets the user narrow them by item
' code, party and voucher mode, then open a chosen voucher in the MainTransaction form. On load it
' fills the dataset through the connection string held on LoadingFrm and sets the number format of
' grid columns 8 and 9 from Form1's decimal-places box. Each filter handler builds a BindingSource
' filter expression from text passed through LikeText. The Panel2 mouse handlers share drag,
' mousex and mousey to let the user move the window by dragging that panel.
Imports Microsoft.Win32

Public Class PrevDealFrm

    ''' <summary>
    ''' True only between a MouseDown and the next MouseUp on Panel2; mousex and mousey hold the
    ''' cursor's offset from the form's top-left corner taken at MouseDown.
    ''' </summary>
    Private drag As Boolean
    Private mousex As Integer
    Private mousey As Integer

    ''' <summary>
    ''' Escapes a value for use inside a quoted Like pattern in a filter expression. Wildcard and
    ''' bracket characters are wrapped in brackets so they match literally, and a single quote is
    ''' doubled so it cannot close the string literal. For example, a*b's becomes a[*]b''s.
    ''' </summary>
    Private Function LikeText(ByVal value As String) As String
        Dim sb As New System.Text.StringBuilder()
        For Each ch As Char In value
            Select Case ch
                Case "*"c, "%"c, "["c, "]"c
                    sb.Append("[").Append(ch).Append("]")
                Case "'"c
                    sb.Append("''")
                Case Else
                    sb.Append(ch)
            End Select
        Next
        Return sb.ToString()
    End Function

    Private Sub Panel2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseMove
        If drag Then
            ' Subtracting the stored offset keeps the same point of the form under the cursor;
            ' with the cursor at screen X 500 and mousex 40, Left becomes 460.
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub Panel2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseDown
        drag = True  'Sets the variable drag to true.
        mousex = Windows.Forms.Cursor.Position.X - Me.Left 'Sets variable mousex
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top  'Sets variable mousey
    End Sub

    Private Sub Panel2_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseUp
        drag = False
        Me.Refresh()
    End Sub

    Private Sub MainBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles MainBindingNavigatorSaveItem.Click
        ' Validate commits the control being edited and EndEdit pushes pending row edits into the
        ' dataset before UpdateAll writes changes through the table adapters; without the first
        ' two steps the last edit could be left out of the save.
        Me.Validate()
        Me.MainBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.RPDataDataSet)

    End Sub
    Private Sub PrevDealFrm_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Sets the current user's regional short date pattern to day/month/year in the registry
        ' before any data is loaded.
        Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "sShortDate", "dd/MM/yyyy")
        ' The connection string has to be set before Fill, which opens the connection to read the
        ' Main table.
        MainTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.MainTableAdapter.Fill(Me.RPDataDataSet.Main)
        ' Only the texts 2 to 5 change the format; any other value leaves columns 8 and 9 at their
        ' designer format. With N3, 1234.5 shows with three decimals, as 1,234.500 under a culture
        ' using those separators.
        If Form1.DecimalPlTextBox.Text = "2" Then
            MainDataGridView.Columns(8).DefaultCellStyle.Format = "N2"
            MainDataGridView.Columns(9).DefaultCellStyle.Format = "N2"
        End If
        If Form1.DecimalPlTextBox.Text = "3" Then
            MainDataGridView.Columns(8).DefaultCellStyle.Format = "N3"
            MainDataGridView.Columns(9).DefaultCellStyle.Format = "N3"
        End If
        If Form1.DecimalPlTextBox.Text = "4" Then
            MainDataGridView.Columns(8).DefaultCellStyle.Format = "N4"
            MainDataGridView.Columns(9).DefaultCellStyle.Format = "N4"
        End If
        If Form1.DecimalPlTextBox.Text = "5" Then
            MainDataGridView.Columns(8).DefaultCellStyle.Format = "N5"
            MainDataGridView.Columns(9).DefaultCellStyle.Format = "N5"
        End If
    End Sub

    Private Sub TextBox3_TextChanged(sender As Object, e As EventArgs) Handles TextBox3.TextChanged
        ' With no party on MainTransaction, rows match when the item code contains the search
        ' text. Otherwise the party pattern has only a leading %, so MParty must end with the
        ' party text while the item code still only has to contain the search text.
        If MainTransaction.PartyMain.Text = "" Then
            MainBindingSource.Filter = "MItemCode Like '%" & LikeText(TextBox3.Text) & "%'"
        Else
            MainBindingSource.Filter = "MParty Like '%" & LikeText(MainTransaction.PartyMain.Text) & "'and MItemCode Like '%" & LikeText(TextBox3.Text) & "%'"
        End If
        ' The grid is re-sorted on column 2, descending, after every keystroke.
        MainDataGridView.Sort(MainDataGridView.Columns(2), System.ComponentModel.ListSortDirection.Descending)
    End Sub

    Private Sub PrevDealFrm_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Resizes RectangleShape2 to cover the whole form on each activation, so it follows the
        ' form's current size.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub MainDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles MainDataGridView.CellContentClick

    End Sub

    Private Sub MainDataGridView_DoubleClick(sender As Object, e As EventArgs) Handles MainDataGridView.DoubleClick
        Me.Cursor = Cursors.WaitCursor
        ' The voucher mode text picks the direction passed to MainTransaction through INOUTText:
        ' OUT, IN, NOOUT or NOIN. A mode must match one of the listed strings exactly, or no form
        ' is opened.
        If MVoucherModeTextBox.Text = "Sales" Or MVoucherModeTextBox.Text = "Purchase Return" Or MVoucherModeTextBox.Text = "Stock Adjustment(Stock Out)" Or MVoucherModeTextBox.Text = "Delivery Note" Or MVoucherModeTextBox.Text = "JobCard" Then
            Me.Cursor = Cursors.WaitCursor
            MainTransaction.MdiParent = Form1
            MainTransaction.Text = MVoucherModeTextBox.Text
            MainTransaction.INOUTText.Text = "OUT"
            MainTransaction.Show()
            MainTransaction.Panel8.Visible = True
            ' The voucher number goes into VcnoSearch only after Show and after Panel8 is made
            ' visible.
            MainTransaction.VcnoSearch.Text = MPurInvTextBox.Text
            Me.Cursor = Cursors.Default
        End If

        If MVoucherModeTextBox.Text = "Purchase" Or MVoucherModeTextBox.Text = "Sales Return" Or MVoucherModeTextBox.Text = "Opening Stock" Or MVoucherModeTextBox.Text = "Stock Adjustment(Stock In)" Or MVoucherModeTextBox.Text = "Receipt Note" Then
            Me.Cursor = Cursors.WaitCursor
            MainTransaction.MdiParent = Form1
            MainTransaction.Text = MVoucherModeTextBox.Text
            MainTransaction.INOUTText.Text = "IN"
            MainTransaction.Show()
            MainTransaction.Panel8.Visible = True
            MainTransaction.VcnoSearch.Text = MPurInvTextBox.Text
            Me.Cursor = Cursors.Default
        End If

        If MVoucherModeTextBox.Text = "Sales Order" Or MVoucherModeTextBox.Text = "Quotation" Then
            Me.Cursor = Cursors.WaitCursor
            MainTransaction.MdiParent = Form1
            MainTransaction.Text = MVoucherModeTextBox.Text
            MainTransaction.INOUTText.Text = "NOOUT"
            MainTransaction.Show()
            MainTransaction.Panel8.Visible = True
            MainTransaction.VcnoSearch.Text = MPurInvTextBox.Text
            Me.Cursor = Cursors.Default
        End If

        If MVoucherModeTextBox.Text = "Purchase Order" Then
            Me.Cursor = Cursors.WaitCursor
            MainTransaction.MdiParent = Form1
            MainTransaction.Text = MVoucherModeTextBox.Text
            MainTransaction.INOUTText.Text = "NOIN"
            MainTransaction.Show()
            MainTransaction.Panel8.Visible = True
            MainTransaction.VcnoSearch.Text = MPurInvTextBox.Text
            Me.Cursor = Cursors.Default
        End If
        ' Resets the cursor for modes that match none of the branches, since only the branches
        ' reset it themselves.
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub PurchaseBtn_Click(sender As Object, e As EventArgs) Handles PurchaseBtn.Click
        ' Each voucher-mode button needs an exact mode match plus an item code that contains the
        ' search text. It ignores the party, and it sorts ascending where the search box sorts
        ' descending.
        MainBindingSource.Filter = "MVoucherMode ='Purchase'and MItemCode Like '%" & LikeText(TextBox3.Text) & "%'"
        MainDataGridView.Sort(MainDataGridView.Columns(2), System.ComponentModel.ListSortDirection.Ascending)
    End Sub

    Private Sub SalesBtn_Click(sender As Object, e As EventArgs) Handles SalesBtn.Click
        MainBindingSource.Filter = "MVoucherMode ='Sales'and MItemCode Like '%" & LikeText(TextBox3.Text) & "%'"
        MainDataGridView.Sort(MainDataGridView.Columns(2), System.ComponentModel.ListSortDirection.Ascending)
    End Sub

    Private Sub PurchasertnBtn_Click(sender As Object, e As EventArgs) Handles PurchasertnBtn.Click
        MainBindingSource.Filter = "MVoucherMode ='Purchase Return'and MItemCode Like '%" & LikeText(TextBox3.Text) & "%'"
        MainDataGridView.Sort(MainDataGridView.Columns(2), System.ComponentModel.ListSortDirection.Ascending)
    End Sub

    Private Sub SalesRtnBtn_Click(sender As Object, e As EventArgs) Handles SalesRtnBtn.Click
        MainBindingSource.Filter = "MVoucherMode ='Sales Return'and MItemCode Like '%" & LikeText(TextBox3.Text) & "%'"
        MainDataGridView.Sort(MainDataGridView.Columns(2), System.ComponentModel.ListSortDirection.Ascending)
    End Sub

    Private Sub ReceiptNote_Click(sender As Object, e As EventArgs) Handles ReceiptNote.Click
        MainBindingSource.Filter = "MVoucherMode ='Receipt Note'and MItemCode Like '%" & LikeText(TextBox3.Text) & "%'"
        MainDataGridView.Sort(MainDataGridView.Columns(2), System.ComponentModel.ListSortDirection.Ascending)
    End Sub

    Private Sub DeliveryNote_Click(sender As Object, e As EventArgs) Handles DeliveryNote.Click
        MainBindingSource.Filter = "MVoucherMode ='Delivery Note'and MItemCode Like '%" & LikeText(TextBox3.Text) & "%'"
        MainDataGridView.Sort(MainDataGridView.Columns(2), System.ComponentModel.ListSortDirection.Ascending)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Removes the mode and party conditions and keeps only the item code match; the grid's
        ' current sort order is left as it is.
        MainBindingSource.Filter = "MItemCode Like '%" & LikeText(TextBox3.Text) & "%'"

    End Sub
End Class
