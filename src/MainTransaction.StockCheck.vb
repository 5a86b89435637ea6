' Event handlers on the transaction form that check stock before a save, filter pending vouchers
' for processing, and open related forms inside the Form1 MDI parent. The negstkchk timer runs the
' stock check: on each tick it filters stock movements by the item in the current grid row, nets
' total in against total out, and blocks or passes the line under the negative-quantity rule. It
' then moves ListBox1's selection on by one, and when the COUNT and intexlxt counters match it
' stops and saves if the last check passed. Typing an item code runs the same netting to show a
' quantity on screen. The find and process buttons narrow two grids with binding-source filters
' and then start NextingTimer over ListBox1a.
Imports System.ComponentModel
Partial Public Class MainTransaction
    Inherits System.Windows.Forms.Form

    Friend WithEvents ShortKeyTxt As System.Windows.Forms.TextBox
    Friend WithEvents MainSingleBindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents ProcessGridMainSingle As System.Windows.Forms.DataGridView
    Friend WithEvents MainBindingSource4 As System.Windows.Forms.BindingSource
    Friend WithEvents StatusCombo As System.Windows.Forms.ComboBox
    Friend WithEvents VoucherModeCombo As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' intexlxta and COUNTa hold the one-based position and the item count that ProcessBtn_Click
    ''' sets when NextingTimer starts.
    ''' </summary>
    Friend WithEvents intexlxta As System.Windows.Forms.TextBox
    Friend WithEvents COUNTa As System.Windows.Forms.TextBox
    Friend WithEvents ListBox1a As System.Windows.Forms.ListBox
    Friend WithEvents NextingTimer As System.Windows.Forms.Timer

    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        QuickPrintFrm.MdiParent = Form1
        QuickPrintFrm.Show()
        QuickPrintFrm.INVTxt.Text = VcNoMain.Text
    End Sub

    Private Sub SearchText2_GotFocus(sender As Object, e As EventArgs) Handles SearchText2.GotFocus
        SearchText2.BackColor = Color.Khaki
        ItemSearchModeComboBox.BackColor = Color.Khaki
    End Sub


    Private Sub QtyTimer0_Tick(sender As Object, e As EventArgs)

    End Sub

    Private Sub MainDataGridView_LostFocus(sender As Object, e As EventArgs) Handles MainDataGridView.LostFocus

    End Sub

    Private Sub ItemCodeTextBox1_TextChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub SearchQty_TextChanged(sender As Object, e As EventArgs) Handles SearchQty.TextChanged

    End Sub

    ''' <summary>
    ''' Each tick checks one line, and the timer keeps firing until it is turned off on a shortage
    ''' or when COUNT equals intexlxt.
    ''' </summary>
    Private Sub negstkchk_Tick(sender As Object, e As EventArgs) Handles negstkchk.Tick
        ' Single quotes in the item code are doubled so that the filter expression stays valid, so
        ' an item code of AB'1 becomes 'AB''1'.
        MainBindingSource1.Filter = "MItemCode = '" & Convert.ToString(MainDataGridView.CurrentRow.Cells(1).Value).Replace("'", "''") & "'"
        Dim o As String = 0
        Dim k As String

        ' Column 2 of each MainDataGridView2 row is added up as the quantity out, and column 3 is
        ' added up below as the quantity in.
        For i As Integer = 0 To MainDataGridView2.RowCount - 1 Step +1
            o += MainDataGridView2.Rows(i).Cells(2).Value
        Next
        TotalOutTxt.Text = o
        k = 0
        For i As Integer = 0 To MainDataGridView2.RowCount - 1 Step +1
            k += MainDataGridView2.Rows(i).Cells(3).Value
        Next
        TotalInTxt.Text = k
        ' The net is in minus out, for example 1234.5. The n3 format turns it into "1,234.500",
        ' and removing the commas leaves "1234.500", which stays parsable.
        AvailableQtyTxt.Text = Val(TotalInTxt.Text) - Val(TotalOutTxt.Text)
        AvailableQtyTxt.Text = String.Format("{0:n3}", CType(AvailableQtyTxt.Text, Double))
        AvailableQtyTxt.Text = AvailableQtyTxt.Text.Replace(",", String.Empty)
        smsno.Text = ""
        ' Rows whose column 28 holds "Service" skip the stock test and always pass.
        If MainDataGridView.CurrentRow.Cells(28).Value <> "Service" Then
            ' A line fails only when the rule is "Reject" and the net is negative. Under any other
            ' rule, a negative balance still passes as OK.
            If NegetiveQtyProcessTextBox.Text = "Reject" And AvailableQtyTxt.Text < 0 Then
                smsno.Text = "NO"
                ' Turning the timer off here stops the walk at the failing item, so no later item
                ' is checked and no save happens.
                negstkchk.Enabled = False
                MsgBox(MainDataGridView.CurrentRow.Cells(2).Value + "  - Please Verify. Dont Have Enough Qty.")
                QTYOkTxt.Text = "NOTOK"
            Else
                smsno.Text = "YES"
                QTYOkTxt.Text = "OK"
            End If
        Else
            smsno.Text = "YES"
            QTYOkTxt.Text = "OK"
        End If

        ' The save runs only once the counters show the last item has been reached, and only if
        ' that final check gave OK.
        If COUNT.Text = intexlxt.Text Then
            negstkchk.Enabled = False

            If QTYOkTxt.Text = "OK" Then
                SaveButn_Click(sender, e)
            End If
        End If
        ' Moving past the last list entry raises an error, and this handler jumps to L0 so the
        ' tick ends quietly.
        On Error GoTo L0
        ListBox1.SelectedIndex = ListBox1.SelectedIndex + 1
L0:
    End Sub

    Private Sub Button19_Click_1(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' Numeric columns 5 to 15 get the key filter below while a cell is being edited. The grid can reuse
    ''' one editing TextBox for every cell, so the filter is taken off first and other columns take any key.
    ''' </summary>
    Private Sub MainDataGridView_EditingControlShowing(sender As Object, e As DataGridViewEditingControlShowingEventArgs) Handles MainDataGridView.EditingControlShowing
        If TypeOf e.Control Is TextBox Then RemoveHandler CType(e.Control, TextBox).KeyPress, AddressOf TextBox_keyPress
        If MainDataGridView.CurrentCell.ColumnIndex = 5 Then
            AddHandler CType(e.Control, TextBox).KeyPress, AddressOf TextBox_keyPress
        End If
        If MainDataGridView.CurrentCell.ColumnIndex = 6 Then
            AddHandler CType(e.Control, TextBox).KeyPress, AddressOf TextBox_keyPress
        End If
        If MainDataGridView.CurrentCell.ColumnIndex = 7 Then
            AddHandler CType(e.Control, TextBox).KeyPress, AddressOf TextBox_keyPress
        End If
        If MainDataGridView.CurrentCell.ColumnIndex = 8 Then
            AddHandler CType(e.Control, TextBox).KeyPress, AddressOf TextBox_keyPress
        End If
        If MainDataGridView.CurrentCell.ColumnIndex = 9 Then
            AddHandler CType(e.Control, TextBox).KeyPress, AddressOf TextBox_keyPress
        End If
        If MainDataGridView.CurrentCell.ColumnIndex = 10 Then
            AddHandler CType(e.Control, TextBox).KeyPress, AddressOf TextBox_keyPress
        End If
        If MainDataGridView.CurrentCell.ColumnIndex = 11 Then
            AddHandler CType(e.Control, TextBox).KeyPress, AddressOf TextBox_keyPress
        End If
        If MainDataGridView.CurrentCell.ColumnIndex = 12 Then
            AddHandler CType(e.Control, TextBox).KeyPress, AddressOf TextBox_keyPress
        End If
        If MainDataGridView.CurrentCell.ColumnIndex = 13 Then
            AddHandler CType(e.Control, TextBox).KeyPress, AddressOf TextBox_keyPress
        End If
        If MainDataGridView.CurrentCell.ColumnIndex = 14 Then
            AddHandler CType(e.Control, TextBox).KeyPress, AddressOf TextBox_keyPress
        End If
        If MainDataGridView.CurrentCell.ColumnIndex = 15 Then
            AddHandler CType(e.Control, TextBox).KeyPress, AddressOf TextBox_keyPress
        End If
    End Sub
    ''' <summary>
    ''' Digits, the decimal point and control keys such as Backspace get through. Any other key, for
    ''' example a letter or a minus sign, is discarded.
    ''' </summary>
    Private Sub TextBox_keyPress(sender As Object, e As KeyPressEventArgs)
        If Not Char.IsControl(e.KeyChar) AndAlso Not Char.IsDigit(e.KeyChar) AndAlso (e.KeyChar <> "."c) Then
            e.Handled = True
        End If
    End Sub
    Private Sub Button19_Click_2(sender As Object, e As EventArgs)
    End Sub

    Private Sub AddtoLitBtn_Click(sender As Object, e As EventArgs) Handles AddtoLitBtn.Click

        ' Items are added to the list from the Enter key in SmartSerchGridView, so this button
        ' only shows that hint and moves focus there.
        MsgBox("Please use -ENTER- key on your keyboard to add items to list")
        Me.SmartSerchGridView.Focus()
    End Sub

    ''' <summary>
    ''' Runs the same in-minus-out netting as the timer check, keyed by the typed code, and only
    ''' shows the result in QtyDisplay without any approve or reject step.
    ''' </summary>
    Private Sub ItemCodeTextBox1_TextChanged_1(sender As Object, e As EventArgs) Handles ItemCodeTextBox1.TextChanged
        MainBindingSource1.Filter = "MItemCode = '" & ItemCodeTextBox1.Text.Replace("'", "''") & "'"
        Dim o As String = 0
        Dim k As String

        For i As Integer = 0 To MainDataGridView2.RowCount - 1 Step +1
            o += MainDataGridView2.Rows(i).Cells(2).Value
        Next
        TotalOutTxt.Text = o
        k = 0
        For i As Integer = 0 To MainDataGridView2.RowCount - 1 Step +1
            k += MainDataGridView2.Rows(i).Cells(3).Value
        Next
        TotalInTxt.Text = k
        QtyDisplay.Text = Val(TotalInTxt.Text) - Val(TotalOutTxt.Text)
        QtyDisplay.Text = String.Format("{0:n3}", CType(QtyDisplay.Text, Double))
        QtyDisplay.Text = QtyDisplay.Text.Replace(",", String.Empty)
    End Sub

    Private Sub PrvDeal_Click(sender As Object, e As EventArgs) Handles PrvDeal.Click
        PrevDealFrm.MdiParent = Form1
        PrevDealFrm.Show()
        ' The previous-deal form is opened with the value of the first cell in the selected search
        ' row.
        PrevDealFrm.TextBox3.Text = SmartSerchGridView.CurrentRow.Cells(0).Value
    End Sub

    ''' <summary>
    ''' This form closes before the search form is shown as another MDI child.
    ''' </summary>
    Private Sub Button19_Click_4(sender As Object, e As EventArgs) Handles Button19.Click
        Me.Close()
        SearchFrm.MdiParent = Form1
        SearchFrm.Show()
    End Sub

    Private Sub LinkLabel1_LinkClicked_1(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked

        ' The form's title decides the ledger type: purchase-side titles open the supplier ledger
        ' and sales-side titles open the customer ledger. Any other title does nothing.
        If Text = "Purchase" Or Text = "Purchase Return" Or Text = "Receipt Note" Or Text = "Purchase Order" Then
            Cursor = Cursors.WaitCursor
            LedgerFrm.MdiParent = Form1
            Form1.ledgerhedd.Text = "Supplier Head"
            LedgerFrm.LedgerTypeCombo.Text = "Supplier"
            Form1.ledgertypetemp.Text = "Supplier"
            LedgerFrm.Show()
            Cursor = Cursors.Default
        End If
        If Text = "Sales" Or Text = "Cash Memo" Or Text = "Sales Return" Or Text = "Delivery Note" Or Text = "Quotation" Or Text = "Sales Order" Or Text = "JobCard" Then
            Cursor = Cursors.WaitCursor
            LedgerFrm.MdiParent = Form1
            Form1.ledgerhedd.Text = "Customer Head"
            LedgerFrm.LedgerTypeCombo.Text = "Customer"
            Form1.ledgertypetemp.Text = "Customer"
            LedgerFrm.Show()
            Cursor = Cursors.Default
        End If
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked

        Cursor = Cursors.WaitCursor
        LedgerFrm.MdiParent = Form1
        Form1.ledgerhedd.Text = "Employee Head"
        LedgerFrm.LedgerTypeCombo.Text = "Employee"
        Form1.ledgertypetemp.Text = "Employee"
        LedgerFrm.Show()
        Cursor = Cursors.Default
    End Sub

    Private Sub RefresshBtn_Click(sender As Object, e As EventArgs) Handles RefresshBtn.Click
        RefreshTimer.Enabled = True
    End Sub

    Private Sub OpenCashBtn_Click(sender As Object, e As EventArgs) Handles OpenCashBtn.Click
        QuickPrintFrm.MdiParent = Form1
        QuickPrintFrm.Show()
        QuickPrintFrm.Text = "OpenCash"
        ' The previous voucher number is used, so a current number of 105 gives 104. Val turns
        ' non-numeric text into 0, which gives -1.
        QuickPrintFrm.INVTxt.Text = Val(VcNoMain.Text) - 1
        Close()
        ' The print timer is enabled after this form has closed, so the print form goes on to
        ' print by itself.
        QuickPrintFrm.PrintClickTimer.Enabled = True
    End Sub

    Private Sub SearchText2_KeyDown(sender As Object, e As KeyEventArgs) Handles SearchText2.KeyDown
    End Sub

    Private Sub Button12_Click_1(sender As Object, e As EventArgs) Handles Button12.Click
        Cursor = Cursors.WaitCursor
        ItemFrm.MdiParent = Form1
        ItemFrm.Show()
        ItemPannel.Visible = False
        Cursor = Cursors.Default
    End Sub
    Private Sub ShowProBtn_Click(sender As Object, e As EventArgs) Handles ShowProBtn.Click
        FormStrip.Visible = False
        ShowProfitFrm.ShowDialog()
    End Sub
    Private Sub MarrationMain_TextChanged(sender As Object, e As EventArgs) Handles MarrationMain.TextChanged
    End Sub

    ''' <summary>
    ''' The narration box grows to 100 pixels high while it has focus and goes back to 20 pixels
    ''' when focus leaves.
    ''' </summary>
    Private Sub MarrationMain_GotFocus(sender As Object, e As EventArgs) Handles MarrationMain.GotFocus
        MarrationMain.BackColor = Color.Khaki
        MarrationMain.Height = 100
    End Sub

    Private Sub MarrationMain_LostFocus(sender As Object, e As EventArgs) Handles MarrationMain.LostFocus
        MarrationMain.BackColor = Color.White
        MarrationMain.Height = 20
    End Sub
    Private Sub ShortKeysBtn_Click(sender As Object, e As EventArgs) Handles ShortKeysBtn.Click
        Dim aa As MsgBoxResult
        ' The short-key help text is kept in the ShortKeyTxt control and shown in a message box.
        aa = MsgBox(ShortKeyTxt.Text, MsgBoxStyle.OkOnly, "Short Keys")

        If aa = MsgBoxResult.Ok Then
        End If
    End Sub
    Private Sub FindBtn_Click(sender As Object, e As EventArgs) Handles FindBtn.Click

        ' Pending vouchers are matched on party, status and voucher mode together, with quotes
        ' doubled in each value.
        MainSingleBindingSource2.Filter = "MSParty = '" & PartyTxt.Text.Replace("'", "''") & "'and MSStatus ='" & StatusCombo.Text.Replace("'", "''") & "'and MSVoucherMode ='" & VoucherModeCombo.Text.Replace("'", "''") & "'"
        ProcessGridMainSingle.Visible = True
        MainDataGridView.Sort(MainDataGridView.Columns(0), ListSortDirection.Ascending)
    End Sub
    Private Sub ProcessGridMainSingle_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) _
        Handles ProcessGridMainSingle.CellContentClick
        ' The voucher's lines are selected using the invoice number in column 3 and the voucher
        ' mode in column 2 of the clicked single-voucher row.
        MainBindingSource4.Filter = "MPurInv = '" & ProcessGridMainSingle.CurrentRow.Cells(3).Value & "'and MVoucherMode ='" & ProcessGridMainSingle.CurrentRow.Cells(2).Value & "'"
        ProcessGridMain.Visible = True
        ProcessBtn.Visible = True
        MainDataGridView.Sort(MainDataGridView.Columns(0), ListSortDirection.Ascending)
    End Sub

    Private Sub ProcessBtn_Click(sender As Object, e As EventArgs) Handles ProcessBtn.Click
        ' Processing needs at least one voucher and at least one line. Without both, the handler
        ' stops before any counter is set.
        If ProcessGridMainSingle.RowCount = "0" Or ProcessGridMain.RowCount = "0" Then
            MsgBox("Table is empty.")
            Exit Sub
        End If
        ' The total is stored first and the list starts at its first entry, so position 1 and the
        ' item count are set before NextingTimer begins ticking.
        COUNTa.Text = ListBox1a.Items.Count
        ListBox1a.SelectedIndex = 0

        intexlxta.Text = ListBox1a.SelectedIndex + 1
        NextingTimer.Enabled = True
        Label26.Text = "1"
    End Sub
End Class
