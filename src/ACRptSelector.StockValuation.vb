' Values every item's stock twice, each pass driven by a timer that handles one item per tick,
' then opens the next report panel. On each tick, Sval and then ClosingStkTimer filter the
' transaction list by a date range and the current item code. They sum the out and in columns,
' write the quantity, marked-up rate and value into the current item row, and advance the item
' binding. indextext counts the ticks against ItmCount. When a pass ends, its values are totalled
' into OpStock or ClosingStock, and Sval's end starts ClosingStkTimer. NEXT2 separately filters
' ledger names by the type chosen in L2 and prepares L3 for NEXT3.
Partial Public Class ACRptSelector
    Inherits System.Windows.Forms.Form

    Private Sub Button1_Click_1(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub L3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L3.Click

    End Sub

    Private Sub NEXT2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NEXT2.Tick
        LedgerNamesMasterBindingSource.Filter = "LedgerType = '" & L2.Text & "'"

        ' Shows the list position 1-based, so the first type reads 1.
        INT2.Text = L2.SelectedIndex + 1      'l2.selectedIndex starts with 0
        ' If L3 is empty, setting SelectedIndex to 0 raises an error; the jump still enables NEXT3
        ' and stops this timer.
        On Error GoTo L0
        COU3.Text = L3.Items.Count
        L3.SelectedIndex = 0          'selectedIndex start with zerO
        INT3.Text = L3.SelectedIndex + 1
L0:
        NEXT3.Enabled = True
        NEXT2.Enabled = False

    End Sub

    Private Sub L2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L2.SelectedIndexChanged

    End Sub

    Private Sub L2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L2.Click

    End Sub

    Private Sub ACRptSelector_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Activated

        ' Stretches the rectangle to cover the whole form each time it is activated, so it follows
        ' any resize.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height

        RectangleShape2.Left = 0
        RectangleShape2.Top = 0

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub Sval_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sval.Tick
        ' Both passes start at DateTimePicker4; this one ends at DateTimePicker3. Single quotes in
        ' the item code are doubled so the filter string stays valid.
        MainBindingSource.Filter = "MDate >= '" & DateTimePicker4.Text & "'and MDate <='" & DateTimePicker3.Text & "'and MItemCode = '" & ItemCodeTextBox.Text.Replace("'", "''") & "'"

        Dim totalOutTx As String = 0
        For r As Integer = 0 To MainDataGridView2.RowCount - 1
            totalOutTx = totalOutTx + MainDataGridView2.Rows(r).Cells(2).Value
        Next
        TotalOutTxt.Text = totalOutTx

        Dim totalInTx As String = 0
        For r As Integer = 0 To MainDataGridView2.RowCount - 1
            totalInTx = totalInTx + MainDataGridView2.Rows(r).Cells(3).Value
        Next
        TotalInTxt.Text = totalInTx

        ' Val turns empty or non-numeric text into 0, so an item with no transactions gets
        ' quantity 0.
        AvlQtyTxt.Text = Val(TotalInTxt.Text) - Val(TotalOutTxt.Text)
        ' The counter advances before the row update, so a tick whose update fails still counts
        ' toward ending the pass.
        indextext.Text = Val(indextext.Text) + 1

        On Error GoTo L0
        ' Zeroing the value first means that if a later step errors, this row adds 0 to the total
        ' rather than an old value.
        ItemMasterDataGridView.CurrentRow.Cells(7).Value = 0
        ' Rate plus its percentage, e.g. 200 with 10 gives 200*10/100+200 = 220; a quantity of 5
        ' then makes the value 1100.
        ItemMasterDataGridView.CurrentRow.Cells(6).Value = ((ItemMasterDataGridView.CurrentRow.Cells(4).Value * ItemMasterDataGridView.CurrentRow.Cells(5).Value) / 100) + ItemMasterDataGridView.CurrentRow.Cells(4).Value  'for ditribution
        ItemMasterDataGridView.CurrentRow.Cells(3).Value = Val(AvlQtyTxt.Text)
        ItemMasterDataGridView.CurrentRow.Cells(7).Value = ItemMasterDataGridView.CurrentRow.Cells(3).Value * ItemMasterDataGridView.CurrentRow.Cells(6).Value  '  for total stock vale

L0:
        ' The counter and limit are compared as text, so the pass ends only on an exact textual
        ' match.
        If indextext.Text = ItmCount.Text Then
            Sval.Enabled = False
            Dim op As String = 0
            For r As Integer = 0 To ItemMasterDataGridView.RowCount - 1
                op = op + ItemMasterDataGridView.Rows(r).Cells(7).Value
            Next
            OpStock.Text = op
            indextext.Text = "0"
            ' The closing pass counts from 0 again and stops when indextext reaches RowCount+1,
            ' e.g. "4" for 3 rows.
            ItmCount.Text = ItemMasterDataGridView.RowCount + 1 'as mop starts from 0
            ' Returns to the first item so the closing pass revalues every row from the start.
            ItemMasterBindingSource.MoveFirst()
            ClosingStkTimer.Enabled = True
        Else
            ' The next tick then works on the following item.
            ItemMasterBindingSource.MoveNext()

        End If

    End Sub

    Private Sub Button1_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

    End Sub


    Private Sub ClosingStkTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClosingStkTimer.Tick
        ' Same as the Sval pass, but the range ends at DateTimePicker2.
        MainBindingSource.Filter = "MDate >= '" & DateTimePicker4.Text & "'and MDate <='" & DateTimePicker2.Text & "'and MItemCode = '" & ItemCodeTextBox.Text.Replace("'", "''") & "'"

        Dim totalOutTx As String = 0
        For r As Integer = 0 To MainDataGridView2.RowCount - 1
            totalOutTx = totalOutTx + MainDataGridView2.Rows(r).Cells(2).Value
        Next
        TotalOutTxt.Text = totalOutTx

        Dim totalInTx As String = 0
        For r As Integer = 0 To MainDataGridView2.RowCount - 1
            totalInTx = totalInTx + MainDataGridView2.Rows(r).Cells(3).Value
        Next
        TotalInTxt.Text = totalInTx

        AvlQtyTxt.Text = Val(TotalInTxt.Text) - Val(TotalOutTxt.Text)
        indextext.Text = Val(indextext.Text) + 1

        On Error GoTo L0
        ItemMasterDataGridView.CurrentRow.Cells(7).Value = 0
        ItemMasterDataGridView.CurrentRow.Cells(6).Value = ((ItemMasterDataGridView.CurrentRow.Cells(4).Value * ItemMasterDataGridView.CurrentRow.Cells(5).Value) / 100) + ItemMasterDataGridView.CurrentRow.Cells(4).Value  'for ditribution
        ItemMasterDataGridView.CurrentRow.Cells(3).Value = Val(AvlQtyTxt.Text)
        ItemMasterDataGridView.CurrentRow.Cells(7).Value = ItemMasterDataGridView.CurrentRow.Cells(3).Value * ItemMasterDataGridView.CurrentRow.Cells(6).Value  '  for total stock vale

L0:
        If indextext.Text = ItmCount.Text Then
            ClosingStkTimer.Enabled = False
            Dim CS As String = 0
            For r As Integer = 0 To ItemMasterDataGridView.RowCount - 1
                CS = CS + ItemMasterDataGridView.Rows(r).Cells(7).Value
            Next r
            ClosingStock.Text = CS
            Me.Cursor = Cursors.Default

            ' Opens PNLfrm2 inside Form1 with this form's title. It then selects L1's first entry
            ' and starts NEXT1, chaining to the next step.
            PNLfrm2.MdiParent = Form1
            PNLfrm2.Show()
            PNLfrm2.TittleHead.Text = TittleHead.Text
            COU1.Text = L1.Items.Count
            L1.SelectedIndex = 0
            INT1.Text = L1.SelectedIndex + 1
            NEXT1.Enabled = True
        Else
            ItemMasterBindingSource.MoveNext()
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub



    Private Sub Total1Cr_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Total1Cr.TextChanged

    End Sub


    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        ' Net is gross minus expense; non-numeric text counts as 0.
        netprotxt.Text = Val(GrossProTxt.Text) - Val(ExpenseTxt.Text)
    End Sub

    ''' <summary>
    ''' Escape runs the close button's handler and Enter runs ViewReport_Click, reusing their logic.
    ''' </summary>
    Private Sub ACRptSelector_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Button4_Click(sender, e)
        End If
        If e.KeyCode = Keys.Enter Then
            ViewReport_Click(sender, e)
        End If
    End Sub
End Class
