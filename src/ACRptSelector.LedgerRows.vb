' Builds a grouped financial report one ledger per timer tick. Each tick of NEXT3 filters
' LedgerMasterBindingSource to the ledger selected in L3 between the two picker dates. It sums
' that ledger's debit and credit cells and adds the net to a running group total held in grptotal.
' When L3 reaches its last item, the group total becomes one indented row in PNLfrm2's TB grid.
' The walk then moves to the next L2 item and re-enables NEXT2, or, when L2 is also finished, to
' the next L1 item and re-enables NEXT1. All state lives in control texts; this handler only reads
' COU1, COU2, COU3, INT1 and INT2, and only writes INT3.
Imports DevExpress.Utils
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors

Partial Public Class ACRptSelector

    ''' <summary>
    ''' Handles one ledger per tick. The three title blocks are separate If statements, but
    ''' TittleHead.Text can equal only one of the titles, so at most one block runs. Any other title
    ''' makes the tick do nothing, and NEXT3 keeps firing.
    ''' </summary>
    Private Sub NEXT3_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles NEXT3.Tick
        ' Trial Balance posts group rows for expense, asset, capital, income and liability
        ' categories. grptotal is reset only when a row is posted.
        If TittleHead.Text = "Trial Balance" Then

            ' The filter has to be set before the loops below, because the grid shows only the
            ' rows the binding source lets through. Both date bounds are inclusive. Doubling
            ' single quotes keeps a ledger name such as O'Brien from ending the string literal
            ' early.
            LedgerMasterBindingSource.Filter = "LedDate >= '" & DateTimePicker1.Text & "'and LedDate <='" & DateTimePicker2.Text & "'and LedName = '" & Replace(L3.Text, "'", "''") & "'"

            ' Column 2 is summed over every row currently in the grid, which means every row of
            ' this ledger within the date range. If nothing matches, the loop does not run and the
            ' total stays 0.
            Dim Debit As String = 0
            For i As Integer = 0 To LedgerMasterDataGridView.RowCount - 1 Step +1
                Debit += LedgerMasterDataGridView.Rows(i).Cells(2).Value
            Next
            TotalDebit.Text = Debit

            ' Column 3 is summed the same way as the debits. An empty match again leaves 0.
            Dim Credit As String = 0
            For i As Integer = 0 To LedgerMasterDataGridView.RowCount - 1 Step +1
                Credit += LedgerMasterDataGridView.Rows(i).Cells(3).Value
            Next
            TotalCredit.Text = Credit

            ' Net balance is debit minus credit. For example, debits 500 and credits 200 give 300,
            ' while debits 200 and credits 500 give -300.
            LedgerBalance.Text = Val(TotalDebit.Text) - Val(TotalCredit.Text)
            ' Adds this ledger's net to the group's running total. With grptotal at 100 and a
            ' balance of -300, grptotal becomes -200.
            grptotal.Text = Val(grptotal.Text) + Val(LedgerBalance.Text)

            ' Stores the 1-based position of the current ledger. The next line compares it as text
            ' with COU3, so equality means the last ledger in L3 has just been summed.
            INT3.Text = L3.SelectedIndex + 1

            ' Only the last ledger of L3 closes a group. Earlier ledgers fall straight through to
            ' the end check and to the L3 advance.
            If COU3.Text = INT3.Text Then
                ' This branch runs when L2 is also at its last item. The group row is posted and
                ' the walk moves up to the next L1 item.
                If COU2.Text = INT2.Text Then
                    ' NEXT3 is stopped before posting, so no further ledger tick runs until NEXT1
                    ' starts a new pass.
                    NEXT3.Enabled = False
                    ' If L1 is in neither category list, no row is posted and grptotal is not
                    ' reset. Its value then carries into the next group.
                    If L1.Text = "Direct Expenses" Or L1.Text = "Indirect Expenses" Or L1.Text = "Current Assets" Or L1.Text = "Capital Accounts" Then
                        ' The sign is read from the first character of the text. If grptotal is
                        ' empty, FirstLetterTxt keeps the value from the previous tick.
                        If grptotal.Text <> "" Then
                            FirstLetterTxt.Text = Strings.Left(grptotal.Text, 1)
                            If FirstLetterTxt.Text = "-" Then
                                grptotal.Text = Replace(grptotal.Text, "-", "")
                            End If

                        End If

                        ' AddNew makes the new row current, which is why the following lines write
                        ' through CurrentRow.
                        PNLfrm2.TBBindingSource.AddNew()
                        ' Ten leading spaces indent the group name under its category in the TB
                        ' grid.
                        PNLfrm2.TBDataGridView.CurrentRow.Cells(0).Value = "          " & L2.Text
                        ' A negative total goes to column 2 as an absolute value, and a positive
                        ' one goes to column 1. For example, "-350" is stored as 0 and 350, while
                        ' "350" is stored as 350 and 0.
                        If FirstLetterTxt.Text = "-" Then
                            PNLfrm2.TBDataGridView.CurrentRow.Cells(1).Value = "0"
                            PNLfrm2.TBDataGridView.CurrentRow.Cells(2).Value = grptotal.Text
                        Else
                            PNLfrm2.TBDataGridView.CurrentRow.Cells(1).Value = grptotal.Text
                            PNLfrm2.TBDataGridView.CurrentRow.Cells(2).Value = "0"
                        End If
                        PNLfrm2.TBDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.White
                        PNLfrm2.TBDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.Black
                        ' Resetting here starts the next group at zero. Without it, this group's
                        ' total would be added into the next one.
                        grptotal.Text = "0"
                    End If
                    ' Income and liability groups produce the same row layout. The column comes
                    ' from the sign of the total, not from the category.
                    If L1.Text = "Direct Incomes" Or L1.Text = "Indirect Incomes" Or L1.Text = "Current Liabilities" Then
                        If grptotal.Text <> "" Then
                            FirstLetterTxt.Text = Strings.Left(grptotal.Text, 1)
                            If FirstLetterTxt.Text = "-" Then
                                grptotal.Text = Replace(grptotal.Text, "-", "")
                            End If
                        End If

                        PNLfrm2.TBBindingSource.AddNew()
                        PNLfrm2.TBDataGridView.CurrentRow.Cells(0).Value = "          " & L2.Text
                        If FirstLetterTxt.Text = "-" Then
                            PNLfrm2.TBDataGridView.CurrentRow.Cells(1).Value = "0"
                            PNLfrm2.TBDataGridView.CurrentRow.Cells(2).Value = grptotal.Text
                        Else
                            PNLfrm2.TBDataGridView.CurrentRow.Cells(1).Value = grptotal.Text
                            PNLfrm2.TBDataGridView.CurrentRow.Cells(2).Value = "0"
                        End If
                        PNLfrm2.TBDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.White
                        PNLfrm2.TBDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.Black
                        grptotal.Text = "0"
                    End If
                    ' Moving past the last L1 item raises an out-of-range error. The handler jumps
                    ' to L0, leaves the selection on the last item, and still enables NEXT1.
                    On Error GoTo L0
                    L1.SelectedIndex = L1.SelectedIndex + 1
L0:
                    ' Hands control back to NEXT1 after the move to the next L1 item.
                    NEXT1.Enabled = True
                Else
                    ' L2 still has items left, so the group row is posted and the walk moves to
                    ' the next L2 item.
                    If L1.Text = "Direct Expenses" Or L1.Text = "Indirect Expenses" Or L1.Text = "Current Assets" Or L1.Text = "Capital Accounts" Then

                        If grptotal.Text <> "" Then
                            FirstLetterTxt.Text = Strings.Left(grptotal.Text, 1)
                            If FirstLetterTxt.Text = "-" Then
                                grptotal.Text = Replace(grptotal.Text, "-", "")
                            End If
                        End If

                        PNLfrm2.TBBindingSource.AddNew()
                        PNLfrm2.TBDataGridView.CurrentRow.Cells(0).Value = "          " & L2.Text
                        If FirstLetterTxt.Text = "-" Then
                            PNLfrm2.TBDataGridView.CurrentRow.Cells(1).Value = "0"
                            PNLfrm2.TBDataGridView.CurrentRow.Cells(2).Value = grptotal.Text
                        Else
                            PNLfrm2.TBDataGridView.CurrentRow.Cells(1).Value = grptotal.Text
                            PNLfrm2.TBDataGridView.CurrentRow.Cells(2).Value = "0"
                        End If
                        PNLfrm2.TBDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.White
                        PNLfrm2.TBDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.Black
                        grptotal.Text = "0"
                    End If
                    If L1.Text = "Direct Incomes" Or L1.Text = "Indirect Incomes" Or L1.Text = "Current Liabilities" Then
                        If grptotal.Text <> "" Then
                            FirstLetterTxt.Text = Strings.Left(grptotal.Text, 1)
                            If FirstLetterTxt.Text = "-" Then
                                grptotal.Text = Replace(grptotal.Text, "-", "")
                            End If
                        End If

                        PNLfrm2.TBBindingSource.AddNew()
                        PNLfrm2.TBDataGridView.CurrentRow.Cells(0).Value = "          " & L2.Text
                        If FirstLetterTxt.Text = "-" Then
                            PNLfrm2.TBDataGridView.CurrentRow.Cells(1).Value = "0"
                            PNLfrm2.TBDataGridView.CurrentRow.Cells(2).Value = grptotal.Text
                        Else
                            PNLfrm2.TBDataGridView.CurrentRow.Cells(1).Value = grptotal.Text
                            PNLfrm2.TBDataGridView.CurrentRow.Cells(2).Value = "0"
                        End If
                        PNLfrm2.TBDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.White
                        PNLfrm2.TBDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.Black
                        grptotal.Text = "0"
                    End If
                    ' NEXT3 stops before the L2 index changes. This ends the pass over the current
                    ' L3 list.
                    NEXT3.Enabled = False
                    On Error GoTo L4
                    ' If L2 is already on its last item, the out-of-range error jumps to L4. NEXT2
                    ' is then enabled anyway.
                    L2.SelectedIndex = L2.SelectedIndex + 1
L4:
                    NEXT2.Enabled = True
                End If
            End If
            ' This check runs after every ledger, not only when a group ends, and after the branch
            ' above. When COU1 matches INT1, COU2 matches INT2 and COU3 matches INT3, all three
            ' timers stop, including NEXT1 or NEXT2 if the branch above had just started one.
            If COU1.Text = INT1.Text Then
                If COU3.Text = INT3.Text And COU2.Text = INT2.Text Then
                    NEXT1.Enabled = False
                    NEXT2.Enabled = False
                    NEXT3.Enabled = False
                End If
            End If
            ' Moves to the next ledger for the next tick. After the last ledger, the increment
            ' fails and jumps to L5, leaving the selection where it is.
            On Error GoTo L5
            L3.SelectedIndex = L3.SelectedIndex + 1
L5:
        End If

        ' Profit And Loss uses the same summing as Trial Balance, but it posts only expense and
        ' income categories. It also resets grptotal after every finished group, whether or not a
        ' row was posted.
        If TittleHead.Text = "Profit And Loss Account" Then
            ' Same filter as the Trial Balance block, so the grid holds only this ledger's rows
            ' within the two dates.
            LedgerMasterBindingSource.Filter = "LedDate >= '" & DateTimePicker1.Text & "'and LedDate <='" & DateTimePicker2.Text & "'and LedName = '" & Replace(L3.Text, "'", "''") & "'"

            Dim Debit As String = 0
            For i As Integer = 0 To LedgerMasterDataGridView.RowCount - 1 Step +1
                Debit += LedgerMasterDataGridView.Rows(i).Cells(2).Value
            Next
            TotalDebit.Text = Debit

            Dim Credit As String = 0
            For i As Integer = 0 To LedgerMasterDataGridView.RowCount - 1 Step +1
                Credit += LedgerMasterDataGridView.Rows(i).Cells(3).Value
            Next
            TotalCredit.Text = Credit

            ' Net is debit minus credit, and it is accumulated into grptotal as in the Trial
            ' Balance block.
            LedgerBalance.Text = Val(TotalDebit.Text) - Val(TotalCredit.Text)
            grptotal.Text = Val(grptotal.Text) + Val(LedgerBalance.Text)

            ' Stores the 1-based position in L3, which is compared as text with COU3 on the next
            ' line.
            INT3.Text = L3.SelectedIndex + 1

            If COU3.Text = INT3.Text Then
                If COU2.Text = INT2.Text Then
                    NEXT3.Enabled = False
                    ' Asset, capital and liability groups are left out of this report, so they
                    ' never get a row here.
                    If L1.Text = "Direct Expenses" Or L1.Text = "Indirect Expenses" Then
                        ' If grptotal is empty, the sign check below uses the FirstLetterTxt value
                        ' from an earlier tick.
                        If grptotal.Text <> "" Then
                            FirstLetterTxt.Text = Strings.Left(grptotal.Text, 1)
                            If FirstLetterTxt.Text = "-" Then
                                grptotal.Text = Replace(grptotal.Text, "-", "")
                            End If
                        End If

                        PNLfrm2.TBBindingSource.AddNew()
                        PNLfrm2.TBDataGridView.CurrentRow.Cells(0).Value = "          " & L2.Text
                        If FirstLetterTxt.Text = "-" Then
                            PNLfrm2.TBDataGridView.CurrentRow.Cells(1).Value = "0"
                            PNLfrm2.TBDataGridView.CurrentRow.Cells(2).Value = grptotal.Text
                        Else
                            PNLfrm2.TBDataGridView.CurrentRow.Cells(1).Value = grptotal.Text
                            PNLfrm2.TBDataGridView.CurrentRow.Cells(2).Value = "0"
                        End If
                        PNLfrm2.TBDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.White
                        PNLfrm2.TBDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.Black
                        grptotal.Text = "0"
                    End If
                    ' Income groups use the same sign rule. A negative total goes to column 2 and
                    ' a positive one to column 1.
                    If L1.Text = "Direct Incomes" Or L1.Text = "Indirect Incomes" Then
                        If grptotal.Text <> "" Then
                            FirstLetterTxt.Text = Strings.Left(grptotal.Text, 1)
                            If FirstLetterTxt.Text = "-" Then
                                grptotal.Text = Replace(grptotal.Text, "-", "")
                            End If
                        End If

                        PNLfrm2.TBBindingSource.AddNew()
                        PNLfrm2.TBDataGridView.CurrentRow.Cells(0).Value = "          " & L2.Text
                        If FirstLetterTxt.Text = "-" Then
                            PNLfrm2.TBDataGridView.CurrentRow.Cells(1).Value = "0"
                            PNLfrm2.TBDataGridView.CurrentRow.Cells(2).Value = grptotal.Text
                        Else
                            PNLfrm2.TBDataGridView.CurrentRow.Cells(1).Value = grptotal.Text
                            PNLfrm2.TBDataGridView.CurrentRow.Cells(2).Value = "0"
                        End If
                        PNLfrm2.TBDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.White
                        PNLfrm2.TBDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.Black
                        grptotal.Text = "0"
                    End If
                    ' This unconditional reset clears the total even for groups outside both
                    ' lists. Because of it, those groups never leak into the next group.
                    grptotal.Text = "0"
                    ' An out-of-range L1 index jumps to L6, so NEXT1 is enabled even when L1 is
                    ' already on its last item.
                    On Error GoTo L6
                    L1.SelectedIndex = L1.SelectedIndex + 1
L6:
                    NEXT1.Enabled = True
                Else
                    ' L2 has more items left. The same posting as above runs, and then the walk
                    ' moves to the next L2 item.
                    If L1.Text = "Direct Expenses" Or L1.Text = "Indirect Expenses" Then
                        If grptotal.Text <> "" Then
                            FirstLetterTxt.Text = Strings.Left(grptotal.Text, 1)
                            If FirstLetterTxt.Text = "-" Then
                                grptotal.Text = Replace(grptotal.Text, "-", "")
                            End If
                        End If

                        PNLfrm2.TBBindingSource.AddNew()
                        PNLfrm2.TBDataGridView.CurrentRow.Cells(0).Value = "          " & L2.Text
                        If FirstLetterTxt.Text = "-" Then
                            PNLfrm2.TBDataGridView.CurrentRow.Cells(1).Value = "0"
                            PNLfrm2.TBDataGridView.CurrentRow.Cells(2).Value = grptotal.Text
                        Else
                            PNLfrm2.TBDataGridView.CurrentRow.Cells(1).Value = grptotal.Text
                            PNLfrm2.TBDataGridView.CurrentRow.Cells(2).Value = "0"
                        End If
                        PNLfrm2.TBDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.White
                        PNLfrm2.TBDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.Black
                        grptotal.Text = "0"
                    End If
                    If L1.Text = "Direct Incomes" Or L1.Text = "Indirect Incomes" Then
                        If grptotal.Text <> "" Then
                            FirstLetterTxt.Text = Strings.Left(grptotal.Text, 1)
                            If FirstLetterTxt.Text = "-" Then
                                grptotal.Text = Replace(grptotal.Text, "-", "")
                            End If
                        End If

                        PNLfrm2.TBBindingSource.AddNew()
                        PNLfrm2.TBDataGridView.CurrentRow.Cells(0).Value = "          " & L2.Text
                        If FirstLetterTxt.Text = "-" Then
                            PNLfrm2.TBDataGridView.CurrentRow.Cells(1).Value = "0"
                            PNLfrm2.TBDataGridView.CurrentRow.Cells(2).Value = grptotal.Text
                        Else
                            PNLfrm2.TBDataGridView.CurrentRow.Cells(1).Value = grptotal.Text
                            PNLfrm2.TBDataGridView.CurrentRow.Cells(2).Value = "0"
                        End If
                        PNLfrm2.TBDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.White
                        PNLfrm2.TBDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.Black
                        grptotal.Text = "0"
                    End If
                    ' The total is cleared even when no row was posted for this group.
                    grptotal.Text = "0"
                    NEXT3.Enabled = False
                    ' An out-of-range L2 index jumps to L7, so NEXT2 is still enabled.
                    On Error GoTo L7
                    L2.SelectedIndex = L2.SelectedIndex + 1
L7:
                    NEXT2.Enabled = True
                End If
            End If
            ' This is the same all-lists-finished check as in the Trial Balance block. It can stop
            ' NEXT1 or NEXT2 just after the branch above enabled one of them.
            If COU1.Text = INT1.Text Then
                If COU3.Text = INT3.Text And COU2.Text = INT2.Text Then
                    NEXT1.Enabled = False
                    NEXT2.Enabled = False
                    NEXT3.Enabled = False
                End If
            End If
            ' Advances L3 for the next tick. At the end of the list, the error jumps to L8 and the
            ' selection stays.
            On Error GoTo L8
            L3.SelectedIndex = L3.SelectedIndex + 1
L8:
        End If

        ' Balance Sheet runs the same steps and category lists as Trial Balance. The grptotal
        ' reset depends on a row being posted.
        If TittleHead.Text = "Balance Sheet" Then
            ' The filter is set first so the loops below read only this ledger's rows within the
            ' two dates.
            LedgerMasterBindingSource.Filter = "LedDate >= '" & DateTimePicker1.Text & "'and LedDate <='" & DateTimePicker2.Text & "'and LedName = '" & Replace(L3.Text, "'", "''") & "'"

            Dim Debit As String = 0
            For i As Integer = 0 To LedgerMasterDataGridView.RowCount - 1 Step +1
                Debit += LedgerMasterDataGridView.Rows(i).Cells(2).Value
            Next
            TotalDebit.Text = Debit

            Dim Credit As String = 0
            For i As Integer = 0 To LedgerMasterDataGridView.RowCount - 1 Step +1
                Credit += LedgerMasterDataGridView.Rows(i).Cells(3).Value
            Next
            TotalCredit.Text = Credit

            ' For example, debits 1200 and credits 1500 give -300. That moves grptotal 300 lower.
            LedgerBalance.Text = Val(TotalDebit.Text) - Val(TotalCredit.Text)
            grptotal.Text = Val(grptotal.Text) + Val(LedgerBalance.Text)

            ' The 1-based L3 position, compared as text with COU3 on the next line.
            INT3.Text = L3.SelectedIndex + 1

            If COU3.Text = INT3.Text Then
                If COU2.Text = INT2.Text Then
                    NEXT3.Enabled = False
                    ' Groups outside both lists post nothing and keep their grptotal, which
                    ' carries forward into the next group.
                    If L1.Text = "Direct Expenses" Or L1.Text = "Indirect Expenses" Or L1.Text = "Current Assets" Or L1.Text = "Capital Accounts" Then
                        ' A negative total has its minus sign removed here. FirstLetterTxt keeps
                        ' the "-", which decides the column below.
                        If grptotal.Text <> "" Then
                            FirstLetterTxt.Text = Strings.Left(grptotal.Text, 1)
                            If FirstLetterTxt.Text = "-" Then
                                grptotal.Text = Replace(grptotal.Text, "-", "")
                            End If
                        End If

                        PNLfrm2.TBBindingSource.AddNew()
                        PNLfrm2.TBDataGridView.CurrentRow.Cells(0).Value = "          " & L2.Text
                        If FirstLetterTxt.Text = "-" Then
                            PNLfrm2.TBDataGridView.CurrentRow.Cells(1).Value = "0"
                            PNLfrm2.TBDataGridView.CurrentRow.Cells(2).Value = grptotal.Text
                        Else
                            PNLfrm2.TBDataGridView.CurrentRow.Cells(1).Value = grptotal.Text
                            PNLfrm2.TBDataGridView.CurrentRow.Cells(2).Value = "0"
                        End If
                        PNLfrm2.TBDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.White
                        PNLfrm2.TBDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.Black
                        grptotal.Text = "0"
                    End If
                    ' Income and liability rows follow the same sign-to-column rule as the expense
                    ' and asset rows above.
                    If L1.Text = "Direct Incomes" Or L1.Text = "Indirect Incomes" Or L1.Text = "Current Liabilities" Then
                        If grptotal.Text <> "" Then
                            FirstLetterTxt.Text = Strings.Left(grptotal.Text, 1)
                            If FirstLetterTxt.Text = "-" Then
                                grptotal.Text = Replace(grptotal.Text, "-", "")
                            End If
                        End If

                        PNLfrm2.TBBindingSource.AddNew()
                        PNLfrm2.TBDataGridView.CurrentRow.Cells(0).Value = "          " & L2.Text
                        If FirstLetterTxt.Text = "-" Then
                            PNLfrm2.TBDataGridView.CurrentRow.Cells(1).Value = "0"
                            PNLfrm2.TBDataGridView.CurrentRow.Cells(2).Value = grptotal.Text
                        Else
                            PNLfrm2.TBDataGridView.CurrentRow.Cells(1).Value = grptotal.Text
                            PNLfrm2.TBDataGridView.CurrentRow.Cells(2).Value = "0"
                        End If
                        PNLfrm2.TBDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.White
                        PNLfrm2.TBDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.Black
                        grptotal.Text = "0"
                    End If
                    ' An out-of-range L1 index is caught here and jumps to L9, so NEXT1 is still
                    ' enabled.
                    On Error GoTo L9
                    L1.SelectedIndex = L1.SelectedIndex + 1
L9:
                    NEXT1.Enabled = True
                Else
                    ' L2 still has items left, so the group row is posted and the walk moves to
                    ' the next L2 item.
                    If L1.Text = "Direct Expenses" Or L1.Text = "Indirect Expenses" Or L1.Text = "Current Assets" Or L1.Text = "Capital Accounts" Then
                        If grptotal.Text <> "" Then
                            FirstLetterTxt.Text = Strings.Left(grptotal.Text, 1)
                            If FirstLetterTxt.Text = "-" Then
                                grptotal.Text = Replace(grptotal.Text, "-", "")
                            End If
                        End If

                        PNLfrm2.TBBindingSource.AddNew()
                        PNLfrm2.TBDataGridView.CurrentRow.Cells(0).Value = "          " & L2.Text
                        If FirstLetterTxt.Text = "-" Then
                            PNLfrm2.TBDataGridView.CurrentRow.Cells(1).Value = "0"
                            PNLfrm2.TBDataGridView.CurrentRow.Cells(2).Value = grptotal.Text
                        Else
                            PNLfrm2.TBDataGridView.CurrentRow.Cells(1).Value = grptotal.Text
                            PNLfrm2.TBDataGridView.CurrentRow.Cells(2).Value = "0"
                        End If
                        PNLfrm2.TBDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.White
                        PNLfrm2.TBDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.Black
                        grptotal.Text = "0"
                    End If
                    If L1.Text = "Direct Incomes" Or L1.Text = "Indirect Incomes" Or L1.Text = "Current Liabilities" Then
                        If grptotal.Text <> "" Then
                            FirstLetterTxt.Text = Strings.Left(grptotal.Text, 1)
                            If FirstLetterTxt.Text = "-" Then
                                grptotal.Text = Replace(grptotal.Text, "-", "")
                            End If
                        End If

                        PNLfrm2.TBBindingSource.AddNew()
                        PNLfrm2.TBDataGridView.CurrentRow.Cells(0).Value = "          " & L2.Text
                        If FirstLetterTxt.Text = "-" Then
                            PNLfrm2.TBDataGridView.CurrentRow.Cells(1).Value = "0"
                            PNLfrm2.TBDataGridView.CurrentRow.Cells(2).Value = grptotal.Text
                        Else
                            PNLfrm2.TBDataGridView.CurrentRow.Cells(1).Value = grptotal.Text
                            PNLfrm2.TBDataGridView.CurrentRow.Cells(2).Value = "0"
                        End If
                        PNLfrm2.TBDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.White
                        PNLfrm2.TBDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.Black
                        grptotal.Text = "0"
                    End If
                    ' NEXT3 stops before the L2 index changes. It runs again only after NEXT2
                    ' starts it.
                    NEXT3.Enabled = False
                    On Error GoTo L10
                    L2.SelectedIndex = L2.SelectedIndex + 1
L10:
                    NEXT2.Enabled = True
                End If
            End If
            ' This is the same all-lists-finished check as above. When all three counters match,
            ' all three timers stop.
            If COU1.Text = INT1.Text Then
                If COU3.Text = INT3.Text And COU2.Text = INT2.Text Then
                    NEXT1.Enabled = False
                    NEXT2.Enabled = False
                    NEXT3.Enabled = False
                End If
            End If
            ' Advances L3 for the next tick. Past the last item, the error jumps to L11 and
            ' nothing else changes.
            On Error GoTo L11
            L3.SelectedIndex = L3.SelectedIndex + 1
L11:
        End If
    End Sub

End Class
