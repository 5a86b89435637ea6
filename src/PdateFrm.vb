' Lists rows of the Main table through MainBindingSource, lets the user filter them by item code
' and voucher mode, and opens the selected voucher in MainTransaction on double-click. On load it
' points the table adapter at the connection string held in LoadingFrm, fills RPDataDataSet.Main,
' and formats grid columns 8 and 9 to the decimal places chosen in Form1. Filter strings are built
' from TextBox3, escaped by FilterText for exact matches and by LikeText for LIKE patterns. The
' three Panel2 mouse handlers share drag, mousex and mousey to move the form.
Imports System.Math
Imports Microsoft.Reporting.WinForms
Imports System.Data.SqlClient
Imports System.Printing
Imports System.ComponentModel
Imports System.Text

Public Class PdateFrm

    ''' <summary>
    ''' drag is True only between MouseDown and MouseUp on Panel2; mousex and mousey hold the
    ''' cursor's offset from the form's top-left corner, captured at MouseDown.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer


    Private Sub Panel2_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseMove

        If drag Then
            ' Keeps the grab point under the cursor: with Left 100 and the cursor at 130 on
            ' MouseDown, mousex is 30, so a cursor at 200 puts Left at 170.
            Top = Windows.Forms.Cursor.Position.Y - mousey
            Left = Windows.Forms.Cursor.Position.X - mousex
        End If

    End Sub

    Private Sub Panel2_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseDown
        drag = True
        mousex = Windows.Forms.Cursor.Position.X - Left
        mousey = Windows.Forms.Cursor.Position.Y - Top
    End Sub

    Private Sub Panel2_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseUp
        drag = False
        Refresh()
    End Sub

    Private Sub MainBindingNavigatorSaveItem_Click(sender As System.Object, e As System.EventArgs) Handles MainBindingNavigatorSaveItem.Click
        ' Validate commits the focused control's edit and EndEdit pushes the current row into the
        ' data set, so UpdateAll writes the last edit too; without them that edit would be left
        ' out.
        Me.Validate()
        Me.MainBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.RPDataDataSet)

    End Sub

    Private Sub PdateFrm_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

        ' Writes the current user's short date format in the registry as day/month/year, affecting
        ' that user's setting beyond this form.
        Microsoft.Win32.Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "sShortDate", "dd/MM/yyyy")

        ' The connection string must be set before Fill, which uses it.
        MainTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text

        Me.MainTableAdapter.Fill(Me.RPDataDataSet.Main)
        ' Only "2" to "5" change the format; any other value leaves the columns as they are. With
        ' "3", a value of 1234.5 shows as N3, three decimals, e.g. 1,234.500 under a culture that
        ' groups with commas.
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

    ''' <summary>
    ''' Doubles single quotes so the text stays inside a quoted literal of a filter expression, e.g.
    ''' O'Neil becomes O''Neil.
    ''' </summary>
    Private Function FilterText(value As String) As String
        Return value.Replace("'", "''")
    End Function

    ''' <summary>
    ''' Escapes text for a LIKE pattern: [, ], * and % are wrapped in brackets so they match
    ''' literally, and quotes are doubled, so "10%" becomes "10[%]".
    ''' </summary>
    Private Function LikeText(value As String) As String
        Dim sb As New StringBuilder()
        For Each ch As Char In value
            If ch = "["c OrElse ch = "]"c OrElse ch = "*"c OrElse ch = "%"c Then
                sb.Append("[").Append(ch).Append("]")
            ElseIf ch = "'"c Then
                sb.Append("''")
            Else
                sb.Append(ch)
            End If
        Next
        Return sb.ToString()
    End Function

    Private Sub TextBox3_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox3.TextChanged
        ' Runs on every keystroke as an exact match; an empty box keeps only rows whose MItemCode
        ' equals the empty string.
        Me.MainBindingSource.Filter = "MItemCode = '" & FilterText(TextBox3.Text) & "'"
        ' Every filter change below re-sorts by the third grid column, newest-first if that column
        ' holds dates or numbers.
        Me.MainDataGridView.Sort(Me.MainDataGridView.Columns(2), ComponentModel.ListSortDirection.Descending)
    End Sub

    Private Sub PdateFrm_Activated(sender As Object, e As System.EventArgs) Handles Me.Activated
        ' Stretches the rectangle shape over the whole form each time it is activated, so it
        ' follows size changes.
        RectangleShape2.Width = Width
        RectangleShape2.Height = Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub MainDataGridView_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles MainDataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' Maps the voucher mode to a direction string: OUT, IN, NOOUT or NOIN, then opens
    ''' MainTransaction as an MDI child of Form1 and hands it the voucher number. Modes outside
    ''' these lists open nothing, and the final cursor reset still runs.
    ''' </summary>
    Private Sub MainDataGridView_DoubleClick(sender As Object, e As System.EventArgs) Handles MainDataGridView.DoubleClick
        Me.Cursor = Cursors.WaitCursor


        If MVoucherModeTextBox.Text = "Sales" Or MVoucherModeTextBox.Text = "Purchase Return" Or MVoucherModeTextBox.Text = "Stock Adjustment(Stock Out)" Or MVoucherModeTextBox.Text = "Delivery Note" Or MVoucherModeTextBox.Text = "JobCard" Then
            Me.Cursor = Cursors.WaitCursor
            MainTransaction.MdiParent = Form1
            MainTransaction.Text = MVoucherModeTextBox.Text
            MainTransaction.INOUTText.Text = "OUT"
            ' Title and INOUTText are set before Show, while Panel8 and VcnoSearch are set after
            ' it.
            MainTransaction.Show()
            MainTransaction.Panel8.Visible = True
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
        Me.Cursor = Cursors.Default
    End Sub


    Private Sub PurchaseBtn_Click(sender As System.Object, e As System.EventArgs) Handles PurchaseBtn.Click
        ' Combines a fixed voucher mode with a substring match on item code: typing AB keeps
        ' Purchase rows whose code contains AB, such as XAB1. The next five buttons follow the
        ' same pattern with their own mode.
        Me.MainBindingSource.Filter = "MVoucherMode ='Purchase'and MItemCode Like '%" & LikeText(TextBox3.Text) & "%'"
        Me.MainDataGridView.Sort(Me.MainDataGridView.Columns(2), ComponentModel.ListSortDirection.Descending)
    End Sub

    Private Sub SalesBtn_Click(sender As System.Object, e As System.EventArgs) Handles SalesBtn.Click
        Me.MainBindingSource.Filter = "MVoucherMode ='Sales'and MItemCode Like '%" & LikeText(TextBox3.Text) & "%'"
        Me.MainDataGridView.Sort(Me.MainDataGridView.Columns(2), ComponentModel.ListSortDirection.Descending)
    End Sub

    Private Sub PurchasertnBtn_Click(sender As System.Object, e As System.EventArgs) Handles PurchasertnBtn.Click
        Me.MainBindingSource.Filter = "MVoucherMode ='Purchase Return'and MItemCode Like '%" & LikeText(TextBox3.Text) & "%'"
        Me.MainDataGridView.Sort(Me.MainDataGridView.Columns(2), ComponentModel.ListSortDirection.Descending)
    End Sub

    Private Sub SalesRtnBtn_Click(sender As System.Object, e As System.EventArgs) Handles SalesRtnBtn.Click
        Me.MainBindingSource.Filter = "MVoucherMode ='Sales Return'and MItemCode Like '%" & LikeText(TextBox3.Text) & "%'"
        Me.MainDataGridView.Sort(Me.MainDataGridView.Columns(2), ComponentModel.ListSortDirection.Descending)
    End Sub

    Private Sub ReceiptNote_Click(sender As System.Object, e As System.EventArgs) Handles ReceiptNote.Click
        Me.MainBindingSource.Filter = "MVoucherMode ='Receipt Note'and MItemCode Like '%" & LikeText(TextBox3.Text) & "%'"
        Me.MainDataGridView.Sort(Me.MainDataGridView.Columns(2), ComponentModel.ListSortDirection.Descending)
    End Sub

    Private Sub DeliveryNote_Click(sender As System.Object, e As System.EventArgs) Handles DeliveryNote.Click
        Me.MainBindingSource.Filter = "MVoucherMode ='Delivery Note'and MItemCode Like '%" & LikeText(TextBox3.Text) & "%'"
        Me.MainDataGridView.Sort(Me.MainDataGridView.Columns(2), ComponentModel.ListSortDirection.Descending)
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' Drops the voucher-mode condition and, unlike the mode buttons, leaves the current sort
        ' in place.
        Me.MainBindingSource.Filter = "MItemCode Like '%" & LikeText(TextBox3.Text) & "%'"
    End Sub

End Class
