' Builds a financial report on PNLfrm2's grid one heading row per tick of the NEXT1 timer, taking
' the heading from the item currently selected in L1. Each tick appends a teal heading row,
' filters LedgerTypeMasterBindingSource to that ledger type, and then either fills in computed
' totals or resets L2 to its first item. TittleHead's text picks one of three report layouts. The
' Profit And Loss layout keeps running totals in textboxes that later rows read, so TOTAL 1 must
' come before TOTAL 2, GROSS PROFIT and NET PROFIT. After each row, NEXT1 switches itself off and
' either enables NEXT2 or stops all three timers.
Partial Public Class ACRptSelector
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The three If blocks test TittleHead against different strings, so at most one of them runs
    ''' on a tick.
    ''' </summary>
    Private Sub NEXT1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NEXT1.Tick

        If TittleHead.Text = "Trial Balance" Then
            ' AddNew moves the binding position to the new row, and every write below goes through
            ' CurrentRow.
            PNLfrm2.TBBindingSource.AddNew()
            PNLfrm2.TBDataGridView.CurrentRow.Cells(0).Value = "     " & L1.Text
            PNLfrm2.TBDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Teal
            PNLfrm2.TBDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.White
            LedgerTypeMasterBindingSource.Filter = "LedgerType = '" & L1.Text & "'"

            ' INT1 holds L1's one-based position, so the first item gives 1.
            INT1.Text = L1.SelectedIndex + 1

            If L1.Text = "Total" Then
                Dim aa As String = 0

                ' This sum covers every row, including the new Total row, whose cell is still
                ' empty at this point.
                For o As Integer = 0 To PNLfrm2.TBDataGridView.RowCount - 1
                    aa += PNLfrm2.TBDataGridView.Rows(o).Cells(1).Value
                Next
                PNLfrm2.TBDataGridView.CurrentRow.Cells(1).Value = aa
                Dim bb As String = 0
                For u As Integer = 0 To PNLfrm2.TBDataGridView.RowCount - 1
                    bb += PNLfrm2.TBDataGridView.Rows(u).Cells(2).Value
                Next
                PNLfrm2.TBDataGridView.CurrentRow.Cells(2).Value = bb
                NEXT1.Enabled = False
                NEXT2.Enabled = False
                NEXT3.Enabled = False
            Else
                ' If L2 has no items, setting SelectedIndex to 0 raises an error and execution
                ' jumps to L0. COU2 then shows 0, INT2 keeps its old text, and NEXT2 is still
                ' enabled.
                On Error GoTo L0
                COU2.Text = L2.Items.Count
                L2.SelectedIndex = 0
                INT2.Text = (L2.SelectedIndex + 1)
L0:
                NEXT2.Enabled = True
                NEXT1.Enabled = False
            End If

        End If

        If TittleHead.Text = "Profit And Loss Account" Then
            PNLfrm2.TBBindingSource.AddNew()
            PNLfrm2.TBDataGridView.CurrentRow.Cells(0).Value = "     " & L1.Text
            PNLfrm2.TBDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Teal
            PNLfrm2.TBDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.White
            LedgerTypeMasterBindingSource.Filter = "LedgerType = '" & L1.Text & "'"

            INT1.Text = L1.SelectedIndex + 1

            If L1.Text = "Closing Stock" Then
                ' Closing stock goes in column 2 and opening stock in column 1. Both rows take
                ' back the plain colours because they carry amounts rather than a heading.
                PNLfrm2.TBDataGridView.CurrentRow.Cells(2).Value = ClosingStock.Text
                PNLfrm2.TBDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.White
                PNLfrm2.TBDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.Black
            End If
            If L1.Text = "Opening Stock" Then
                PNLfrm2.TBDataGridView.CurrentRow.Cells(1).Value = OpStock.Text
                PNLfrm2.TBDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.White
                PNLfrm2.TBDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.Black
            End If

            If L1.Text = "TOTAL 1" Then
                Dim aa As String = 0

                For o As Integer = 0 To PNLfrm2.TBDataGridView.RowCount - 1
                    aa += PNLfrm2.TBDataGridView.Rows(o).Cells(1).Value
                Next
                PNLfrm2.TBDataGridView.CurrentRow.Cells(1).Value = aa
                total1Dr.Text = aa
                Dim bb As String = 0
                For u As Integer = 0 To PNLfrm2.TBDataGridView.RowCount - 1
                    bb += PNLfrm2.TBDataGridView.Rows(u).Cells(2).Value
                Next
                PNLfrm2.TBDataGridView.CurrentRow.Cells(2).Value = bb
                Total1Cr.Text = bb
                ' Column 3 and GrossProTxt both hold column 2 minus column 1. With 800 in column 1
                ' and 1000 in column 2, both get 200.
                PNLfrm2.TBDataGridView.CurrentRow.Cells(3).Value = Val(PNLfrm2.TBDataGridView.CurrentRow.Cells(2).Value) - Val(PNLfrm2.TBDataGridView.CurrentRow.Cells(1).Value)
                GrossProTxt.Text = Val(PNLfrm2.TBDataGridView.CurrentRow.Cells(2).Value) - Val(PNLfrm2.TBDataGridView.CurrentRow.Cells(1).Value)
            End If

            If L1.Text = "GROSS PROFIT" Then
                ' This copies GrossProTxt, which is only set by an earlier TOTAL 1 row.
                PNLfrm2.TBDataGridView.CurrentRow.Cells(3).Value = GrossProTxt.Text
                PNLfrm2.TBDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Pink
                PNLfrm2.TBDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.Black
            End If

            If L1.Text = "TOTAL 2" Then
                Dim aa As String = 0

                For o As Integer = 0 To PNLfrm2.TBDataGridView.RowCount - 1
                    aa += PNLfrm2.TBDataGridView.Rows(o).Cells(1).Value
                Next
                PNLfrm2.TBDataGridView.CurrentRow.Cells(1).Value = aa
                ' The grid sum counts total1Dr twice: once through the rows before TOTAL 1 and
                ' once through the TOTAL 1 row itself. Subtracting it twice leaves only the rows
                ' added after TOTAL 1. For example, earlier rows of 500, TOTAL 1 holding 500 and
                ' later rows of 200 give 1200 − 500 − 500 = 200.
                PNLfrm2.TBDataGridView.CurrentRow.Cells(1).Value = Val(PNLfrm2.TBDataGridView.CurrentRow.Cells(1).Value) - Val(total1Dr.Text) - Val(total1Dr.Text)
                Total2Dr.Text = PNLfrm2.TBDataGridView.CurrentRow.Cells(1).Value
                Dim bb As String = 0
                For u As Integer = 0 To PNLfrm2.TBDataGridView.RowCount - 1
                    bb += PNLfrm2.TBDataGridView.Rows(u).Cells(2).Value
                Next
                PNLfrm2.TBDataGridView.CurrentRow.Cells(2).Value = bb
                ' The credit column uses the same double subtraction of Total1Cr, leaving only the
                ' credits added after TOTAL 1.
                PNLfrm2.TBDataGridView.CurrentRow.Cells(2).Value = Val(PNLfrm2.TBDataGridView.CurrentRow.Cells(2).Value) - Val(Total1Cr.Text) - Val(Total1Cr.Text)
                Total2Cr.Text = PNLfrm2.TBDataGridView.CurrentRow.Cells(2).Value
                PNLfrm2.TBDataGridView.CurrentRow.Cells(3).Value = Val(PNLfrm2.TBDataGridView.CurrentRow.Cells(2).Value) - Val(PNLfrm2.TBDataGridView.CurrentRow.Cells(1).Value)
                ' ExpenseTxt is column 1 minus column 2, the opposite sign of column 3 on this
                ' row.
                ExpenseTxt.Text = Val(PNLfrm2.TBDataGridView.CurrentRow.Cells(1).Value) - Val(PNLfrm2.TBDataGridView.CurrentRow.Cells(2).Value)
            End If

            If L1.Text = "NET PROFIT" Then
                ' NET PROFIT adds the two sections: a TOTAL 1 debit of 800 and a TOTAL 2 debit of
                ' 200 give 1000. Column 3 is again credit minus debit.
                PNLfrm2.TBDataGridView.CurrentRow.Cells(1).Value = Val(total1Dr.Text) + Val(Total2Dr.Text)
                PNLfrm2.TBDataGridView.CurrentRow.Cells(2).Value = Val(Total1Cr.Text) + Val(Total2Cr.Text)
                PNLfrm2.TBDataGridView.CurrentRow.Cells(3).Value = Val(PNLfrm2.TBDataGridView.CurrentRow.Cells(2).Value) - Val(PNLfrm2.TBDataGridView.CurrentRow.Cells(1).Value)
                PNLfrm2.TBDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Pink
                PNLfrm2.TBDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.Black
            End If

            ' A "-" entry in L1 ends the report by stopping all three timers. Any other entry
            ' resets L2 and hands control to NEXT2.
            If L1.Text <> "-" Then
                On Error GoTo L4
                COU2.Text = L2.Items.Count
                L2.SelectedIndex = 0
                INT2.Text = (L2.SelectedIndex + 1)
L4:
                NEXT2.Enabled = True
                NEXT1.Enabled = False
            Else
                NEXT1.Enabled = False
                NEXT2.Enabled = False
                NEXT3.Enabled = False
            End If

        End If

        If TittleHead.Text = "Balance Sheet" Then
            PNLfrm2.TBBindingSource.AddNew()
            PNLfrm2.TBDataGridView.CurrentRow.Cells(0).Value = "     " & L1.Text
            PNLfrm2.TBDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Teal
            PNLfrm2.TBDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.White
            LedgerTypeMasterBindingSource.Filter = "LedgerType = '" & L1.Text & "'"

            INT1.Text = L1.SelectedIndex + 1

            ' Balance Sheet totals are only recoloured here; this block computes no sums for them.
            If L1.Text = "Assets Total" Then
                PNLfrm2.TBDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Pink
                PNLfrm2.TBDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.Black
            End If
            If L1.Text = "Liabilities Total" Then
                PNLfrm2.TBDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Pink
                PNLfrm2.TBDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.Black
            End If

            If L1.Text <> "-" Then
                ' This uses the same empty-L2 handling as L0, with L5 as the jump target.
                On Error GoTo L5
                COU2.Text = L2.Items.Count
                L2.SelectedIndex = 0
                INT2.Text = (L2.SelectedIndex + 1)
L5:
                NEXT2.Enabled = True
                NEXT1.Enabled = False
            Else
                NEXT1.Enabled = False
                NEXT2.Enabled = False
                NEXT3.Enabled = False
            End If

        End If

    End Sub

End Class
