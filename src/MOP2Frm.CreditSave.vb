' Finishes a credit voucher on the MainTransaction form one grid line per CreditTimer tick. A tick
' whose form title matches recomputes the amounts of MainDataGridView's current row from Cells(3),
' Cells(5) or Cells(6), Cells(7) and Cells(13), stamps the voucher header onto that row, can push
' cost and sales price into the item master, and refreshes the bill totals. INOUTText picks the
' column the line is priced from and the column its quantity is written to. On the tick where
' COUNT.Text equals intexlxt.Text it adds a header row and two ledger rows, saves every binding
' source through its table adapter, stops the timer and opens the chosen print path. A matching
' tick ends by moving ListBox1's selection one step on, and almost all state it touches lives on
' MainTransaction and Form1; this form supplies only CreditTimer and CreditBillAmtTxt.
Partial Public Class MOP2Frm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Does nothing unless MainTransaction.Text is one of the seven titles tested below. The two
    ''' title groups run the same line arithmetic and totals, and differ in which ledger column the
    ''' bill amount lands in for each ledger row, in the Non-Settled mark and in which titles get
    ''' the Pending fields. The handler needs Option Strict off: grid cell values are Objects, so
    ''' every arithmetic operator on them is resolved by late binding at run time, and a numeric
    ''' string such as "0" is converted to a number by the multiplications that read it.
    ''' </summary>
    Private Sub CreditTimer_Tick(sender As Object, e As EventArgs) Handles CreditTimer.Tick
        ' Titles in this group book BillAmountNet to the PartyMain ledger row in Cells(6) and to
        ' the TittleHead row in Cells(7); the Sales Return and Purchase group at the end swaps
        ' those columns. Or does not short-circuit, but every test here is a plain string
        ' comparison, so all of them being evaluated changes nothing.
        If MainTransaction.Text = "Sales" Or MainTransaction.Text = "Purchase Return" Or MainTransaction.Text = "Cash Memo" Or MainTransaction.Text = "POS" Or MainTransaction.Text = "Services" Then
            ' Narrows ItemMasterBindingSource to the current line's item code from Cells(1).
            ' Single quotes are doubled because the filter is a DataColumn expression in which a
            ' quote ends the literal: an item code A'1 becomes 'A''1'. Convert.ToString turns a
            ' Nothing cell into an empty string instead of raising an error.
            MainTransaction.ItemMasterBindingSource.Filter = "ItemCode = '" & Convert.ToString(MainTransaction.MainDataGridView.CurrentRow.Cells(1).Value).Replace("'", "''") & "'"
            ' Narrows UnitConversionBindingSource to rows whose UnitConvItemCode matches Cells(1)
            ' and whose CunversionHead matches the line's Cells(4), both escaped the same way. The
            ' conversion factor read further down from
            ' UnitConversionDataGridView.CurrentRow.Cells(2) depends on this filter leaving a
            ' current row in that grid.
            MainTransaction.UnitConversionBindingSource.Filter = "UnitConvItemCode = '" & Convert.ToString(MainTransaction.MainDataGridView.CurrentRow.Cells(1).Value).Replace("'", "''") & "'and CunversionHead ='" & Convert.ToString(MainTransaction.MainDataGridView.CurrentRow.Cells(4).Value).Replace("'", "''") & "'"
            ' INOUTText selects one of four blocks: IN, OUT, SRIN or PROUT; any other value skips
            ' the line arithmetic but still reaches the totals below. IN and PROUT price the line
            ' from Cells(5) and can update the item master; OUT and SRIN price from Cells(6) and
            ' also fill Cells(16). IN and SRIN write the quantity to Cells(17), OUT and PROUT
            ' write it to Cells(18).
            If MainTransaction.INOUTText.Text = "IN" Then
                ' Cells(13).Value can be Nothing, and then ToString raises an error; the handler
                ' sends control to L0 and skips the default below. DBNull gives empty text and is
                ' caught by the blank check instead. The handler is reset and switched off at L0,
                ' so it catches nothing in the statements that follow.
                On Error GoTo L0
                If String.IsNullOrWhiteSpace(MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value.ToString) Then
                    MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value = "0"
                End If
L0:
                On Error GoTo -1
                On Error GoTo 0
                ' Cells(14) is Cells(3) times Cells(5), less Cells(13) times Cells(3). Example:
                ' Cells(3)=4, Cells(5)=50, Cells(13)=5 gives 4*50 - 5*4 = 180. Every step below
                ' reads cells written earlier in this sequence, so the order of these assignments
                ' has to stay as it is; moving one up would make it read the previous tick's
                ' value.
                MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value = (MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(5).Value) - (MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value)
                ' Cells(8) takes Cells(7) percent of the per-unit amount Cells(14)/Cells(3).
                ' Continuing the example with Cells(7)=10: (180/4)*10/100 = 45*10/100 = 4.5.
                ' Cells(3) is a divisor here and again in Cells(10), so it must be non-zero for
                ' these two steps to give a usable figure.
                MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value = ((MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value / MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) * MainTransaction.MainDataGridView.CurrentRow.Cells(7).Value) / 100
                ' Scales the per-unit Cells(8) back up by the quantity: 4*4.5 = 18 in the example.
                ' Cells(9) summed over all rows is what becomes TotalTaxTxt further down.
                MainTransaction.MainDataGridView.CurrentRow.Cells(9).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value
                ' Cells(10) is the per-unit amount plus Cells(8): 45 + 4.5 = 49.5. Cells(11) then
                ' takes Cells(8) off again, giving back the per-unit amount 45, so Cells(11)
                ' equals Cells(14)/Cells(3) whenever the arithmetic is exact.
                MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value = (MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value / MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) + (MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value)
                MainTransaction.MainDataGridView.CurrentRow.Cells(11).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value - MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value
                ' Cells(12) is the quantity times Cells(10): 4*49.5 = 198 in the example.
                MainTransaction.MainDataGridView.CurrentRow.Cells(12).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value
                ' Cells(15) is Cells(14) plus Cells(9): 180 + 18 = 198, the same as Cells(12) up
                ' to rounding. Cells(15) is the column the bill total below sums over every row.
                MainTransaction.MainDataGridView.CurrentRow.Cells(15).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value + MainTransaction.MainDataGridView.CurrentRow.Cells(9).Value
                ' Cells(39) is Cells(13) times the quantity, the amount that Cells(14) already
                ' took off: 5*4 = 20 in the example.
                MainTransaction.MainDataGridView.CurrentRow.Cells(39).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value

                ' A line whose Cells(28) reads "Service" keeps whatever Cells(17) already held;
                ' only other lines get their quantity written there. The <> on an Object cell is a
                ' late-bound string comparison.
                If MainTransaction.MainDataGridView.CurrentRow.Cells(28).Value <> "Service" Then
                    If MainTransaction.ItemConversionTextBox.Text = "UnitConversionEnabled" Then
                        ' With unit conversion on, the quantity is multiplied by the factor in the
                        ' filtered UnitConversionDataGridView row: Cells(3)=3 with a factor of 12
                        ' writes 36. Val reads leading digits only and gives 0 for empty or
                        ' non-numeric text, so a blank factor writes 0.
                        MainTransaction.MainDataGridView.CurrentRow.Cells(17).Value = Val(MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) * Val(MainTransaction.UnitConversionDataGridView.CurrentRow.Cells(2).Value)
                    Else
                        ' Without conversion the quantity is copied as it stands, with no Val, so
                        ' the cell keeps the original value rather than a parsed Double.
                        MainTransaction.MainDataGridView.CurrentRow.Cells(17).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value
                    End If
                End If

                ' Copies the voucher header onto the line from DatePicMain, TimePicMain, VcNoMain,
                ' the form title, ReferMain, PartyMain, TaxNoTXT, EmployeeMain and
                ' Form1.UserLabel. These are the controls' Text values, so the row stores exactly
                ' what the controls display at this tick.
                MainTransaction.MainDataGridView.CurrentRow.Cells(19).Value = MainTransaction.DatePicMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(20).Value = MainTransaction.TimePicMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(21).Value = MainTransaction.VcNoMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(22).Value = MainTransaction.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(23).Value = MainTransaction.ReferMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(24).Value = MainTransaction.PartyMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(36).Value = MainTransaction.TaxNoTXT.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(25).Value = MainTransaction.EmployeeMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(26).Value = Form1.UserLabel.Text


                ' Marks the line "CREDIT" and copies the Cells(5) value into Cells(31); OUT and
                ' SRIN copy Cells(6) there instead, matching the column each block priced from.
                MainTransaction.MainDataGridView.CurrentRow.Cells(29).Value = "CREDIT"
                MainTransaction.MainDataGridView.CurrentRow.Cells(31).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(5).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(32).Value = MainTransaction.MarrationMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(23).Value = MainTransaction.ReferMain.Text
                ' With the auto-update setting, the item master row for this item takes the line's
                ' Cells(5) in its Cells(6) and the line's Cells(6) in its Cells(7), and is saved
                ' at once. The update is skipped while ItemConversionTextBox reads
                ' UnitConversionEnabled.
                If MainTransaction.UpdateItemHead_Cost_SalesPrice_TextBox.Text = "Auto Update Cost & Sales Price On Save" Then
                    If MainTransaction.ItemConversionTextBox.Text <> "UnitConversionEnabled" Then
                        ' The writes below go to ItemMasterDataGridView.CurrentRow, so they rely
                        ' on this filter making the matching item the current row of that grid.
                        MainTransaction.ItemMasterBindingSource.Filter = "ItemCode = '" & Convert.ToString(MainTransaction.MainDataGridView.CurrentRow.Cells(1).Value).Replace("'", "''") & "'"
                        MainTransaction.ItemMasterDataGridView.CurrentRow.Cells(6).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(5).Value
                        MainTransaction.ItemMasterDataGridView.CurrentRow.Cells(7).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(6).Value
                        ' Validate pushes pending control edits into their bindings, EndEdit
                        ' commits the edited item master row, and only then does Update send it to
                        ' the database; an Update ahead of EndEdit would not see the uncommitted
                        ' edit.
                        MainTransaction.Validate()
                        MainTransaction.ItemMasterBindingSource.EndEdit()
                        ' The item master is written on this tick even when COUNT.Text and
                        ' intexlxt.Text do not yet match, so the item's figures change before the
                        ' voucher itself is saved.
                        MainTransaction.ItemMasterTableAdapter.Update(MainTransaction.RPDataDataSet)
                    End If
                End If
                ' Average-cost mode filters MainBindingSource3 by this item code and by
                ' MVoucherMode equal to the form title, then averages over the rows shown in
                ' AvgCostingGrid; the line's Cells(5) takes no part in this cost.
                If MainTransaction.UpdateItemHead_Cost_SalesPrice_TextBox.Text = "Update Cost Price As Average Cost" Then
                    MainTransaction.MainBindingSource3.Filter = "MItemCode = '" & Convert.ToString(MainTransaction.MainDataGridView.CurrentRow.Cells(1).Value).Replace("'", "''") & "'and MVoucherMode ='" & MainTransaction.Text & "'"
                    ' The running sums are declared As String and start from 0, so each += is
                    ' resolved at run time and the result is stored back as text. With numeric
                    ' cells, Cells(2) values 10 and 30 give avgqty "40".
                    Dim avgqty As String = 0
                    For i = 0 To MainTransaction.AvgCostingGrid.RowCount - 1
                        avgqty += MainTransaction.AvgCostingGrid.Rows(i).Cells(2).Value
                    Next
                    MainTransaction.avgqtytxt.Text = avgqty
                    Dim gsttotal As String = 0
                    For i = 0 To MainTransaction.AvgCostingGrid.RowCount - 1
                        gsttotal += MainTransaction.AvgCostingGrid.Rows(i).Cells(4).Value
                    Next
                    MainTransaction.avgtotaltxt.Text = gsttotal
                    ' The average is the Cells(4) sum over the Cells(2) sum, both read back with
                    ' Val from the text boxes just filled: Cells(4) values 500 and 1500 give 2000,
                    ' and 2000/40 = 50. The quantity sum is the divisor, so at least one row needs
                    ' a non-zero Cells(2).
                    MainTransaction.AverageCostTxt.Text = Val(MainTransaction.avgtotaltxt.Text) / Val(MainTransaction.avgqtytxt.Text)
                    ' Rounds to two decimals through the n2 format: 50 becomes "50.00". CDbl
                    ' parses the text just written using the current culture.
                    MainTransaction.AverageCostTxt.Text = String.Format("{0:n2}", CDbl(MainTransaction.AverageCostTxt.Text))
                    ' Drops the group separator that n2 inserts: where that separator is a comma,
                    ' 1234.5 formats as "1,234.50", and Val stops at the comma and reads 1. After
                    ' the removal, Val reads "1234.50" as 1234.5.
                    MainTransaction.AverageCostTxt.Text = MainTransaction.AverageCostTxt.Text.Replace(",", String.Empty)
                    If MainTransaction.ItemConversionTextBox.Text <> "UnitConversionEnabled" Then
                        MainTransaction.ItemMasterBindingSource.Filter = "ItemCode = '" & Convert.ToString(MainTransaction.MainDataGridView.CurrentRow.Cells(1).Value).Replace("'", "''") & "'"
                        ' The item's Cells(6) takes the rounded average and its Cells(7) the
                        ' line's Cells(6), then the row is saved with the same Validate, EndEdit
                        ' and Update order as in the auto-update path.
                        MainTransaction.ItemMasterDataGridView.CurrentRow.Cells(6).Value = Val(MainTransaction.AverageCostTxt.Text)
                        MainTransaction.ItemMasterDataGridView.CurrentRow.Cells(7).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(6).Value
                        MainTransaction.Validate()
                        MainTransaction.ItemMasterBindingSource.EndEdit()
                        ' As in the auto-update path, this stores the new cost on this tick,
                        ' before and independent of the voucher save further down.
                        MainTransaction.ItemMasterTableAdapter.Update(MainTransaction.RPDataDataSet)
                    End If
                End If

            End If
            ' OUT differs from IN in pricing from Cells(6), filling Cells(16), writing the
            ' quantity to Cells(18) and copying Cells(6) into Cells(31). It does not touch the
            ' item master. The Cells(13) default and the L1 handler follow the IN pattern.
            If MainTransaction.INOUTText.Text = "OUT" Then
                On Error GoTo L1
                If String.IsNullOrWhiteSpace(MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value.ToString) Then
                    MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value = "0"
                End If
L1:
                On Error GoTo -1
                On Error GoTo 0
                ' Same dependent chain as IN with Cells(6) in place of Cells(5): Cells(3)=4,
                ' Cells(6)=60, Cells(13)=5 gives 240 - 20 = 220.
                MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value = (MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(6).Value) - (MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value)
                MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value = ((MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value / MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) * MainTransaction.MainDataGridView.CurrentRow.Cells(7).Value) / 100
                MainTransaction.MainDataGridView.CurrentRow.Cells(9).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value = (MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value / MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) + (MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value)
                MainTransaction.MainDataGridView.CurrentRow.Cells(11).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value - MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(12).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(15).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value + MainTransaction.MainDataGridView.CurrentRow.Cells(9).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(39).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value
                ' Cells(16) is the gap between Cells(6) and Cells(5) times the quantity, less
                ' Cells(13) times the quantity. With Cells(5)=50 and the numbers above: (60-50)*4
                ' - 5*4 = 40 - 20 = 20. The header's Cells(14) on the saving tick is the sum of
                ' this column.
                MainTransaction.MainDataGridView.CurrentRow.Cells(16).Value = ((MainTransaction.MainDataGridView.CurrentRow.Cells(6).Value - MainTransaction.MainDataGridView.CurrentRow.Cells(5).Value) * MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) - (MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value)

                If MainTransaction.MainDataGridView.CurrentRow.Cells(28).Value <> "Service" Then
                    If MainTransaction.ItemConversionTextBox.Text = "UnitConversionEnabled" Then
                        ' Same conversion as IN, but the result goes to Cells(18), as for PROUT;
                        ' IN and SRIN use Cells(17).
                        MainTransaction.MainDataGridView.CurrentRow.Cells(18).Value = Val(MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) * Val(MainTransaction.UnitConversionDataGridView.CurrentRow.Cells(2).Value)
                    Else
                        MainTransaction.MainDataGridView.CurrentRow.Cells(18).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value
                    End If
                End If

                MainTransaction.MainDataGridView.CurrentRow.Cells(19).Value = MainTransaction.DatePicMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(20).Value = MainTransaction.TimePicMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(21).Value = MainTransaction.VcNoMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(22).Value = MainTransaction.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(23).Value = MainTransaction.ReferMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(24).Value = MainTransaction.PartyMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(36).Value = MainTransaction.TaxNoTXT.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(25).Value = MainTransaction.EmployeeMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(26).Value = Form1.UserLabel.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(29).Value = "CREDIT"
                ' Copies Cells(6), the column this block priced from, where IN and PROUT copy
                ' Cells(5).
                MainTransaction.MainDataGridView.CurrentRow.Cells(31).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(6).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(32).Value = MainTransaction.MarrationMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(23).Value = MainTransaction.ReferMain.Text

            End If
            ' SRIN runs the OUT arithmetic, including Cells(16) and Cells(6) in Cells(31), but
            ' writes its quantity to Cells(17) like IN and leaves the item master alone.
            If MainTransaction.INOUTText.Text = "SRIN" Then
                On Error GoTo L2
                If String.IsNullOrWhiteSpace(MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value.ToString) Then
                    MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value = "0"
                End If
L2:
                On Error GoTo -1
                On Error GoTo 0
                MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value = (MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(6).Value) - (MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value)
                MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value = ((MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value / MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) * MainTransaction.MainDataGridView.CurrentRow.Cells(7).Value) / 100
                MainTransaction.MainDataGridView.CurrentRow.Cells(9).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value = (MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value / MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) + (MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value)
                MainTransaction.MainDataGridView.CurrentRow.Cells(11).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value - MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(12).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(15).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value + MainTransaction.MainDataGridView.CurrentRow.Cells(9).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(39).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value
                ' Same Cells(16) formula as OUT, so SRIN lines also feed the header's Cells(14)
                ' sum.
                MainTransaction.MainDataGridView.CurrentRow.Cells(16).Value = ((MainTransaction.MainDataGridView.CurrentRow.Cells(6).Value - MainTransaction.MainDataGridView.CurrentRow.Cells(5).Value) * MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) - (MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value)

                If MainTransaction.MainDataGridView.CurrentRow.Cells(28).Value <> "Service" Then
                    If MainTransaction.ItemConversionTextBox.Text = "UnitConversionEnabled" Then
                        MainTransaction.MainDataGridView.CurrentRow.Cells(17).Value = Val(MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) * Val(MainTransaction.UnitConversionDataGridView.CurrentRow.Cells(2).Value)
                    Else
                        MainTransaction.MainDataGridView.CurrentRow.Cells(17).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value
                    End If
                End If

                MainTransaction.MainDataGridView.CurrentRow.Cells(19).Value = MainTransaction.DatePicMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(20).Value = MainTransaction.TimePicMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(21).Value = MainTransaction.VcNoMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(22).Value = MainTransaction.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(23).Value = MainTransaction.ReferMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(24).Value = MainTransaction.PartyMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(36).Value = MainTransaction.TaxNoTXT.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(25).Value = MainTransaction.EmployeeMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(26).Value = Form1.UserLabel.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(29).Value = "CREDIT"
                MainTransaction.MainDataGridView.CurrentRow.Cells(31).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(6).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(32).Value = MainTransaction.MarrationMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(23).Value = MainTransaction.ReferMain.Text

            End If
            ' PROUT runs the IN arithmetic from Cells(5) and the same item master updates, but
            ' writes its quantity to Cells(18) like OUT and does not fill Cells(16).
            If MainTransaction.INOUTText.Text = "PROUT" Then
                On Error GoTo L3
                If String.IsNullOrWhiteSpace(MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value.ToString) Then
                    MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value = "0"
                End If
L3:
                On Error GoTo -1
                On Error GoTo 0
                ' The chain from here runs in the same dependent order as IN: Cells(14), then
                ' Cells(8), (9), (10), (11), (12), (15) and (39).
                MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value = (MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(5).Value) - (MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value)
                MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value = ((MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value / MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) * MainTransaction.MainDataGridView.CurrentRow.Cells(7).Value) / 100
                MainTransaction.MainDataGridView.CurrentRow.Cells(9).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value = (MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value / MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) + (MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value)
                MainTransaction.MainDataGridView.CurrentRow.Cells(11).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value - MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(12).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(15).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value + MainTransaction.MainDataGridView.CurrentRow.Cells(9).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(39).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value

                If MainTransaction.MainDataGridView.CurrentRow.Cells(28).Value <> "Service" Then
                    If MainTransaction.ItemConversionTextBox.Text = "UnitConversionEnabled" Then
                        MainTransaction.MainDataGridView.CurrentRow.Cells(18).Value = Val(MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) * Val(MainTransaction.UnitConversionDataGridView.CurrentRow.Cells(2).Value)
                    Else
                        MainTransaction.MainDataGridView.CurrentRow.Cells(18).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value
                    End If
                End If
                MainTransaction.MainDataGridView.CurrentRow.Cells(19).Value = MainTransaction.DatePicMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(20).Value = MainTransaction.TimePicMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(21).Value = MainTransaction.VcNoMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(22).Value = MainTransaction.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(23).Value = MainTransaction.ReferMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(24).Value = MainTransaction.PartyMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(36).Value = MainTransaction.TaxNoTXT.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(25).Value = MainTransaction.EmployeeMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(26).Value = Form1.UserLabel.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(29).Value = "CREDIT"
                MainTransaction.MainDataGridView.CurrentRow.Cells(31).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(5).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(32).Value = MainTransaction.MarrationMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(23).Value = MainTransaction.ReferMain.Text

                ' Same item master update as in IN; only IN and PROUT lines reach this code.
                If MainTransaction.UpdateItemHead_Cost_SalesPrice_TextBox.Text = "Auto Update Cost & Sales Price On Save" Then
                    If MainTransaction.ItemConversionTextBox.Text <> "UnitConversionEnabled" Then
                        MainTransaction.ItemMasterBindingSource.Filter = "ItemCode = '" & Convert.ToString(MainTransaction.MainDataGridView.CurrentRow.Cells(1).Value).Replace("'", "''") & "'"
                        MainTransaction.ItemMasterDataGridView.CurrentRow.Cells(6).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(5).Value
                        MainTransaction.ItemMasterDataGridView.CurrentRow.Cells(7).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(6).Value
                        MainTransaction.Validate()
                        MainTransaction.ItemMasterBindingSource.EndEdit()
                        MainTransaction.ItemMasterTableAdapter.Update(MainTransaction.RPDataDataSet)
                    End If
                End If


                If MainTransaction.UpdateItemHead_Cost_SalesPrice_TextBox.Text = "Update Cost Price As Average Cost" Then
                    ' Average-cost path as in IN. MVoucherMode is compared with the form title as
                    ' it stands, so only MainBindingSource3 rows whose MVoucherMode equals this
                    ' form's title count toward the average.
                    MainTransaction.MainBindingSource3.Filter = "MItemCode = '" & Convert.ToString(MainTransaction.MainDataGridView.CurrentRow.Cells(1).Value).Replace("'", "''") & "'and MVoucherMode ='" & MainTransaction.Text & "'"

                    Dim avgqty As String = 0
                    For i = 0 To MainTransaction.AvgCostingGrid.RowCount - 1
                        avgqty += MainTransaction.AvgCostingGrid.Rows(i).Cells(2).Value
                    Next
                    MainTransaction.avgqtytxt.Text = avgqty
                    Dim gsttotal As String = 0
                    For i = 0 To MainTransaction.AvgCostingGrid.RowCount - 1
                        gsttotal += MainTransaction.AvgCostingGrid.Rows(i).Cells(4).Value
                    Next
                    MainTransaction.avgtotaltxt.Text = gsttotal
                    MainTransaction.AverageCostTxt.Text = Val(MainTransaction.avgtotaltxt.Text) / Val(MainTransaction.avgqtytxt.Text)
                    MainTransaction.AverageCostTxt.Text = String.Format("{0:n2}", CDbl(MainTransaction.AverageCostTxt.Text))
                    MainTransaction.AverageCostTxt.Text = MainTransaction.AverageCostTxt.Text.Replace(",", String.Empty)
                    If MainTransaction.ItemConversionTextBox.Text <> "UnitConversionEnabled" Then
                        MainTransaction.ItemMasterBindingSource.Filter = "ItemCode = '" & Convert.ToString(MainTransaction.MainDataGridView.CurrentRow.Cells(1).Value).Replace("'", "''") & "'"
                        MainTransaction.ItemMasterDataGridView.CurrentRow.Cells(6).Value = Val(MainTransaction.AverageCostTxt.Text)
                        MainTransaction.ItemMasterDataGridView.CurrentRow.Cells(7).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(6).Value
                        MainTransaction.Validate()
                        MainTransaction.ItemMasterBindingSource.EndEdit()
                        MainTransaction.ItemMasterTableAdapter.Update(MainTransaction.RPDataDataSet)
                    End If
                End If

            End If

            ' Recomputed on every matching tick over all MainDataGridView rows, not only the
            ' current one, so TotalBillAmt and BillAmountNet reflect every line computed so far.
            Dim total As String = 0
            For i = 0 To MainTransaction.MainDataGridView.RowCount - 1
                ' Late-bound += over each row's Cells(15); with numeric cells 198 and 11 the total
                ' is 209, the figure the example further down starts from.
                total += MainTransaction.MainDataGridView.Rows(i).Cells(15).Value
            Next
            ' TotalTaxTxt is refreshed first, so the bill before tax uses this tick's tax.
            ' Example: Cells(15) sum 209, tax 19, discount 10 gives TotalBillAmt =
            ' 209-19+10 = 200.
            Dim totaltax As String = 0
            For i = 0 To MainTransaction.MainDataGridView.RowCount - 1
                totaltax += MainTransaction.MainDataGridView.Rows(i).Cells(9).Value
            Next
            MainTransaction.TotalTaxTxt.Text = totaltax
            MainTransaction.TotalBillAmt.Text = Val(total) - Val(MainTransaction.TotalTaxTxt.Text) + Val(MainTransaction.PurBillDiscountTextBox.Text)
            ' Continuing the example with tax 19 and ExtraAccBtn 0: 200+0+19-10 = 209. This equals
            ' the Cells(15) sum whenever ExtraAccBtn is 0.
            MainTransaction.BillAmountNet.Text = Val(MainTransaction.TotalBillAmt.Text) + Val(MainTransaction.ExtraAccBtn.Text) + Val(MainTransaction.TotalTaxTxt.Text) - Val(MainTransaction.PurBillDiscountTextBox.Text)


            ' The voucher is saved only on the tick where COUNT.Text equals intexlxt.Text; on
            ' other ticks the handler goes straight to advancing ListBox1. The test compares text,
            ' so "5" and "05" do not match.
            If MainTransaction.COUNT.Text = MainTransaction.intexlxt.Text Then
                ' With CheckBox1 checked, rows already in MainSingleDataGridView and
                ' LedgerMasterDataGridView are removed before the new header and ledger rows are
                ' added, and MainLastINV's Cells(2) is left as it is further down.
                If MainTransaction.CheckBox1.Checked = True Then

                    ' RemoveAt(0) runs Count-1 times, dropping the top row each time and leaving
                    ' the last one: with 4 rows, i runs 0 to 2 and three rows go. With one row the
                    ' loop does not run. The upper bound is evaluated once, when the loop starts.
                    For i As Integer = 0 To MainTransaction.MainSingleDataGridView.Rows.Count - 2
                        MainTransaction.MainSingleDataGridView.Rows.RemoveAt(0)
                    Next
                    For i As Integer = 0 To MainTransaction.LedgerMasterDataGridView.Rows.Count - 2
                        MainTransaction.LedgerMasterDataGridView.Rows.RemoveAt(0)
                    Next
                End If
                ' AddNew starts a new header row; the writes below go to
                ' MainSingleDataGridView.CurrentRow, so they rely on the grid having moved to that
                ' new row.
                MainTransaction.MainSingleBindingSource.AddNew()
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(0).Value = MainTransaction.VcNoMain.Text
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(1).Value = MainTransaction.ReferMain.Text
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(2).Value = MainTransaction.DatePicMain.Text
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(3).Value = MainTransaction.TimePicMain.Text
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(4).Value = MainTransaction.PartyMain.Text
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(23).Value = MainTransaction.TaxNoTXT.Text
                ' Several values land in two header columns each: TotalBillAmt in Cells(25) and
                ' Cells(9), PurBillDiscountTextBox in Cells(26) and Cells(10), TotalTaxTxt in
                ' Cells(28) and Cells(8), and BillAmountNet in Cells(29) and Cells(11).
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(25).Value = MainTransaction.TotalBillAmt.Text
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(26).Value = MainTransaction.PurBillDiscountTextBox.Text
                ' TotalBillAmt less PurBillDiscountTextBox: 200 - 10 = 190 with the earlier
                ' example. Val reads empty text as 0, so a blank discount leaves TotalBillAmt
                ' unchanged here.
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(27).Value = Val(MainTransaction.TotalBillAmt.Text) - Val(MainTransaction.PurBillDiscountTextBox.Text)
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(28).Value = MainTransaction.TotalTaxTxt.Text
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(29).Value = MainTransaction.BillAmountNet.Text
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(5).Value = MainTransaction.Text
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(6).Value = MainTransaction.EmployeeMain.Text
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(38).Value = MainTransaction.DiscPerTxt.Text
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(7).Value = MainTransaction.MarrationMain.Text
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(8).Value = MainTransaction.TotalTaxTxt.Text
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(9).Value = MainTransaction.TotalBillAmt.Text
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(10).Value = MainTransaction.PurBillDiscountTextBox.Text
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(11).Value = MainTransaction.BillAmountNet.Text
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(12).Value = "CREDIT"
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(19).Value = MainTransaction.InWords.Text
                ' Only Sales and Cash Memo get "0", BillAmountNet and "Pending" in Cells(20) to
                ' Cells(22); Purchase Return, POS and Services leave those cells as AddNew created
                ' them. The other title group does the same for Purchase alone.
                If MainTransaction.Text = "Sales" Or MainTransaction.Text = "Cash Memo" Then
                    MainTransaction.MainSingleDataGridView.CurrentRow.Cells(20).Value = "0"
                    MainTransaction.MainSingleDataGridView.CurrentRow.Cells(21).Value = MainTransaction.BillAmountNet.Text
                    MainTransaction.MainSingleDataGridView.CurrentRow.Cells(22).Value = "Pending"
                End If
                ' Sums Cells(3) over all rows into the header's Cells(13): lines with 4 and 6 give
                ' 10.
                Dim totalqty As String = 0
                For i = 0 To MainTransaction.MainDataGridView.RowCount - 1
                    totalqty += MainTransaction.MainDataGridView.Rows(i).Cells(3).Value
                Next
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(13).Value = totalqty
                Dim grandtotal As String = 0
                For i = 0 To MainTransaction.MainDataGridView.RowCount - 1
                    ' Sums Cells(16) into the header's Cells(14); within this handler only OUT and
                    ' SRIN lines write Cells(16).
                    grandtotal += MainTransaction.MainDataGridView.Rows(i).Cells(16).Value
                Next
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(14).Value = grandtotal
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(15).Value = Form1.UserLabel.Text
                ' Cells(16) and Cells(17) start at "0". Cells(18) takes this form's own
                ' CreditBillAmtTxt through Val, so blank or non-numeric text stores 0.
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(16).Value = "0"
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(17).Value = "0"
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(18).Value = Val(CreditBillAmtTxt.Text)

                ' First ledger row, with PartyMain in Cells(2) and in Cells(15). BillAmountNet
                ' goes in Cells(6) and "0" in Cells(7).
                MainTransaction.LedgerMasterBindingSource.AddNew()
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(1).Value = MainTransaction.VcNoMain.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(2).Value = MainTransaction.PartyMain.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(15).Value = MainTransaction.PartyMain.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(3).Value = MainTransaction.DatePicMain.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(4).Value = MainTransaction.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(5).Value = MainTransaction.VcNoMain.Text
                ' Val turns the displayed BillAmountNet text into a number; with the earlier
                ' example this row holds 209 in Cells(6) and 0 in Cells(7).
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(6).Value = Val(MainTransaction.BillAmountNet.Text)
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(7).Value = "0"
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(9).Value = MainTransaction.MarrationMain.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(10).Value = Form1.UserLabel.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(12).Value = Form1.SymbolTextBox.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(11).Value = MainTransaction.InWords.Text
                ' Only this party row gets "Non-Settled" in Cells(22); the TittleHead row here and
                ' both ledger rows of the Sales Return and Purchase group leave Cells(22) unset.
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(22).Value = "Non-Settled"

                ' Second ledger row, with TittleHead in Cells(2) but still PartyMain in Cells(15).
                ' It mirrors the first with the amount in Cells(7): 0 and 209 in the example, so
                ' across the pair BillAmountNet appears once in each of the two amount columns.
                MainTransaction.LedgerMasterBindingSource.AddNew()
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(1).Value = MainTransaction.VcNoMain.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(2).Value = MainTransaction.TittleHead.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(15).Value = MainTransaction.PartyMain.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(3).Value = MainTransaction.DatePicMain.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(4).Value = MainTransaction.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(5).Value = MainTransaction.VcNoMain.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(6).Value = "0"
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(7).Value = Val(MainTransaction.BillAmountNet.Text)
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(9).Value = MainTransaction.MarrationMain.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(10).Value = Form1.UserLabel.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(12).Value = Form1.SymbolTextBox.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(11).Value = MainTransaction.InWords.Text

                ' Unchecked, MainLastINV's current row takes the voucher number in both Cells(2)
                ' and Cells(29); checked, only Cells(29) changes.
                If MainTransaction.CheckBox1.Checked = False Then
                    MainTransaction.MainLastINVDataGridView.CurrentRow.Cells(2).Value = MainTransaction.VcNoMain.Text
                    MainTransaction.MainLastINVDataGridView.CurrentRow.Cells(29).Value = MainTransaction.VcNoMain.Text
                Else
                    MainTransaction.MainLastINVDataGridView.CurrentRow.Cells(29).Value = MainTransaction.VcNoMain.Text
                End If
                ' Saves in a fixed order: UpdateAll for the whole dataset after committing
                ' MainBindingSource, then one EndEdit and Update per binding source. An Update
                ' sends only rows committed by then, so each EndEdit must stay ahead of its
                ' Update; the header and ledger rows added above are committed by their own
                ' EndEdit at the latest and sent by the Update that follows it.
                MainTransaction.Validate()
                MainTransaction.MainBindingSource.EndEdit()
                MainTransaction.TableAdapterManager.UpdateAll(MainTransaction.RPDataDataSet)
                MainTransaction.Validate()
                MainTransaction.ItemMasterBindingSource.EndEdit()
                MainTransaction.ItemMasterTableAdapter.Update(MainTransaction.RPDataDataSet)
                MainTransaction.Validate()
                MainTransaction.MainLastINVBindingSource.EndEdit()
                MainTransaction.MainLastINVTableAdapter.Update(MainTransaction.RPDataDataSet)
                MainTransaction.Validate()
                MainTransaction.MainSingleBindingSource.EndEdit()
                MainTransaction.MainSingleTableAdapter.Update(MainTransaction.RPDataDataSet)
                MainTransaction.Validate()
                MainTransaction.LedgerMasterBindingSource.EndEdit()
                MainTransaction.LedgerMasterTableAdapter.Update(MainTransaction.RPDataDataSet)
                MainTransaction.Validate()
                ' LedgerMasterBindingSource1 and MainSingleBindingSource2 are committed and sent
                ' through the same LedgerMasterTableAdapter and MainSingleTableAdapter used just
                ' above; an Update that finds no pending changes sends nothing.
                MainTransaction.LedgerMasterBindingSource1.EndEdit()
                MainTransaction.LedgerMasterTableAdapter.Update(MainTransaction.RPDataDataSet)
                MainTransaction.Validate()
                MainTransaction.MainSingleBindingSource2.EndEdit()
                MainTransaction.MainSingleTableAdapter.Update(MainTransaction.RPDataDataSet)
                MainTransaction.Validate()
                MainTransaction.MainBindingSource4.EndEdit()
                MainTransaction.MainTableAdapter.Update(MainTransaction.RPDataDataSet)
                ' Stops further ticks, so no later tick repeats this save unless the timer is
                ' enabled again. The rest of this tick still runs, including the print choice and
                ' the ListBox1 step at the end.
                CreditTimer.Enabled = False
                ' Hands the party, voucher number and form title to Form1 before any print form is
                ' shown, so those fields already hold this voucher's values when that form opens.
                Form1.PartyNameTempText.Text = MainTransaction.PartyMain.Text
                Form1.TempVCINVNo.Text = MainTransaction.VcNoMain.Text
                Form1.TempFormName.Text = MainTransaction.Text
                ' InvTittleTextBox takes the form title and is saved through InvtitleTableAdapter
                ' after the main save, in the same Validate, EndEdit, Update order.
                MainTransaction.InvTittleTextBox.Text = MainTransaction.Text
                MainTransaction.Validate()
                MainTransaction.InvtitleBindingSource.EndEdit()
                MainTransaction.InvtitleTableAdapter.Update(MainTransaction.RPDataDataSet)
                ' The print choice is a text match on PrintPreviewOnSaveTextBox. The three tests
                ' compare the same text with different strings, so at most one runs; any other
                ' text saves without opening a print form or closing this one.
                If MainTransaction.PrintPreviewOnSaveTextBox.Text = "Show Print Preview After Save" Then
                    PurchasePrintFrm.MdiParent = Form1
                    PurchasePrintFrm.Show()
                    ' Me.Close does not end this handler: execution carries on through the
                    ' remaining print tests and the ListBox1 step.
                    Me.Close()
                End If
                If MainTransaction.PrintPreviewOnSaveTextBox.Text = "Save Without Print" Then
                    Me.Close()
                    ' RefreshTimer on MainTransaction is enabled only after this form has been
                    ' closed.
                    MainTransaction.RefreshTimer.Enabled = True
                End If
                If MainTransaction.PrintPreviewOnSaveTextBox.Text = "Quick Invoice Roll Print 1" Then
                    QuickPrintFrm.MdiParent = Form1
                    QuickPrintFrm.Show()
                    ' INVTxt receives the voucher number before PrintClickTimer is enabled, so the
                    ' timer's handler finds it already set.
                    QuickPrintFrm.INVTxt.Text = MainTransaction.VcNoMain.Text
                    Me.Close()
                    QuickPrintFrm.PrintClickTimer.Enabled = True
                End If
            End If
            ' Moves ListBox1 one item on. Past the last item the assignment raises an error, and
            ' the handler jumps to L4 so the method ends without one; nothing else in this branch
            ' follows L4.
            On Error GoTo L4
            MainTransaction.ListBox1.SelectedIndex = MainTransaction.ListBox1.SelectedIndex + 1
L4:
        End If
        ' Sales Return and Purchase run the same line arithmetic, totals and save sequence as the
        ' first group; the differences are in the ledger amount columns, the missing Non-Settled
        ' mark and which title gets the Pending fields.
        If MainTransaction.Text = "Sales Return" Or MainTransaction.Text = "Purchase" Then
            MainTransaction.ItemMasterBindingSource.Filter = "ItemCode = '" & Convert.ToString(MainTransaction.MainDataGridView.CurrentRow.Cells(1).Value).Replace("'", "''") & "'"
            MainTransaction.UnitConversionBindingSource.Filter = "UnitConvItemCode = '" & Convert.ToString(MainTransaction.MainDataGridView.CurrentRow.Cells(1).Value).Replace("'", "''") & "'and CunversionHead ='" & Convert.ToString(MainTransaction.MainDataGridView.CurrentRow.Cells(4).Value).Replace("'", "''") & "'"

            ' Identical to the IN block of the first group, including the Cells(13) default under
            ' the L5 handler and both item master update modes.
            If MainTransaction.INOUTText.Text = "IN" Then
                On Error GoTo L5
                If String.IsNullOrWhiteSpace(MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value.ToString) Then
                    MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value = "0"
                End If
L5:
                On Error GoTo -1
                On Error GoTo 0
                MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value = (MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(5).Value) - (MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value)
                MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value = ((MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value / MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) * MainTransaction.MainDataGridView.CurrentRow.Cells(7).Value) / 100
                MainTransaction.MainDataGridView.CurrentRow.Cells(9).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value = (MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value / MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) + (MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value)
                MainTransaction.MainDataGridView.CurrentRow.Cells(11).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value - MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(12).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(15).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value + MainTransaction.MainDataGridView.CurrentRow.Cells(9).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(39).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value

                If MainTransaction.MainDataGridView.CurrentRow.Cells(28).Value <> "Service" Then
                    If MainTransaction.ItemConversionTextBox.Text = "UnitConversionEnabled" Then
                        MainTransaction.MainDataGridView.CurrentRow.Cells(17).Value = Val(MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) * Val(MainTransaction.UnitConversionDataGridView.CurrentRow.Cells(2).Value)
                    Else
                        MainTransaction.MainDataGridView.CurrentRow.Cells(17).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value
                    End If
                End If

                MainTransaction.MainDataGridView.CurrentRow.Cells(19).Value = MainTransaction.DatePicMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(20).Value = MainTransaction.TimePicMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(21).Value = MainTransaction.VcNoMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(22).Value = MainTransaction.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(23).Value = MainTransaction.ReferMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(24).Value = MainTransaction.PartyMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(36).Value = MainTransaction.TaxNoTXT.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(25).Value = MainTransaction.EmployeeMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(26).Value = Form1.UserLabel.Text


                MainTransaction.MainDataGridView.CurrentRow.Cells(29).Value = "CREDIT"
                MainTransaction.MainDataGridView.CurrentRow.Cells(31).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(5).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(32).Value = MainTransaction.MarrationMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(23).Value = MainTransaction.ReferMain.Text
                If MainTransaction.UpdateItemHead_Cost_SalesPrice_TextBox.Text = "Auto Update Cost & Sales Price On Save" Then
                    If MainTransaction.ItemConversionTextBox.Text <> "UnitConversionEnabled" Then
                        MainTransaction.ItemMasterBindingSource.Filter = "ItemCode = '" & Convert.ToString(MainTransaction.MainDataGridView.CurrentRow.Cells(1).Value).Replace("'", "''") & "'"
                        MainTransaction.ItemMasterDataGridView.CurrentRow.Cells(6).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(5).Value
                        MainTransaction.ItemMasterDataGridView.CurrentRow.Cells(7).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(6).Value
                        MainTransaction.Validate()
                        MainTransaction.ItemMasterBindingSource.EndEdit()
                        MainTransaction.ItemMasterTableAdapter.Update(MainTransaction.RPDataDataSet)
                    End If
                End If
                If MainTransaction.UpdateItemHead_Cost_SalesPrice_TextBox.Text = "Update Cost Price As Average Cost" Then
                    MainTransaction.MainBindingSource3.Filter = "MItemCode = '" & Convert.ToString(MainTransaction.MainDataGridView.CurrentRow.Cells(1).Value).Replace("'", "''") & "'and MVoucherMode ='" & MainTransaction.Text & "'"

                    Dim avgqty As String = 0
                    For i = 0 To MainTransaction.AvgCostingGrid.RowCount - 1
                        avgqty += MainTransaction.AvgCostingGrid.Rows(i).Cells(2).Value
                    Next
                    MainTransaction.avgqtytxt.Text = avgqty
                    Dim gsttotal As String = 0
                    For i = 0 To MainTransaction.AvgCostingGrid.RowCount - 1
                        gsttotal += MainTransaction.AvgCostingGrid.Rows(i).Cells(4).Value
                    Next
                    MainTransaction.avgtotaltxt.Text = gsttotal
                    MainTransaction.AverageCostTxt.Text = Val(MainTransaction.avgtotaltxt.Text) / Val(MainTransaction.avgqtytxt.Text)
                    MainTransaction.AverageCostTxt.Text = String.Format("{0:n2}", CDbl(MainTransaction.AverageCostTxt.Text))
                    MainTransaction.AverageCostTxt.Text = MainTransaction.AverageCostTxt.Text.Replace(",", String.Empty)

                    If MainTransaction.ItemConversionTextBox.Text <> "UnitConversionEnabled" Then
                        MainTransaction.ItemMasterBindingSource.Filter = "ItemCode = '" & Convert.ToString(MainTransaction.MainDataGridView.CurrentRow.Cells(1).Value).Replace("'", "''") & "'"
                        MainTransaction.ItemMasterDataGridView.CurrentRow.Cells(6).Value = Val(MainTransaction.AverageCostTxt.Text)
                        MainTransaction.ItemMasterDataGridView.CurrentRow.Cells(7).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(6).Value
                        MainTransaction.Validate()
                        MainTransaction.ItemMasterBindingSource.EndEdit()
                        MainTransaction.ItemMasterTableAdapter.Update(MainTransaction.RPDataDataSet)
                    End If

                End If
            End If
            ' Matches the OUT block of the first group, with L6 in the role of L1.
            If MainTransaction.INOUTText.Text = "OUT" Then
                On Error GoTo L6
                If String.IsNullOrWhiteSpace(MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value.ToString) Then
                    MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value = "0"
                End If
L6:
                On Error GoTo -1
                On Error GoTo 0
                MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value = (MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(6).Value) - (MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value)
                MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value = ((MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value / MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) * MainTransaction.MainDataGridView.CurrentRow.Cells(7).Value) / 100
                MainTransaction.MainDataGridView.CurrentRow.Cells(9).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value = (MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value / MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) + (MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value)
                MainTransaction.MainDataGridView.CurrentRow.Cells(11).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value - MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(12).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(15).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value + MainTransaction.MainDataGridView.CurrentRow.Cells(9).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(39).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(16).Value = ((MainTransaction.MainDataGridView.CurrentRow.Cells(6).Value - MainTransaction.MainDataGridView.CurrentRow.Cells(5).Value) * MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) - (MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value)
                If MainTransaction.MainDataGridView.CurrentRow.Cells(28).Value <> "Service" Then
                    If MainTransaction.ItemConversionTextBox.Text = "UnitConversionEnabled" Then
                        MainTransaction.MainDataGridView.CurrentRow.Cells(18).Value = Val(MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) * Val(MainTransaction.UnitConversionDataGridView.CurrentRow.Cells(2).Value)
                    Else
                        MainTransaction.MainDataGridView.CurrentRow.Cells(18).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value
                    End If
                End If

                MainTransaction.MainDataGridView.CurrentRow.Cells(19).Value = MainTransaction.DatePicMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(20).Value = MainTransaction.TimePicMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(21).Value = MainTransaction.VcNoMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(22).Value = MainTransaction.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(23).Value = MainTransaction.ReferMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(24).Value = MainTransaction.PartyMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(36).Value = MainTransaction.TaxNoTXT.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(25).Value = MainTransaction.EmployeeMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(26).Value = Form1.UserLabel.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(29).Value = "CREDIT"
                MainTransaction.MainDataGridView.CurrentRow.Cells(31).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(6).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(32).Value = MainTransaction.MarrationMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(23).Value = MainTransaction.ReferMain.Text

            End If
            ' Matches the SRIN block of the first group, with L7 as its handler label.
            If MainTransaction.INOUTText.Text = "SRIN" Then
                On Error GoTo L7
                If String.IsNullOrWhiteSpace(MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value.ToString) Then
                    MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value = "0"
                End If
L7:
                On Error GoTo -1
                On Error GoTo 0
                MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value = (MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(6).Value) - (MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value)
                MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value = ((MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value / MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) * MainTransaction.MainDataGridView.CurrentRow.Cells(7).Value) / 100
                MainTransaction.MainDataGridView.CurrentRow.Cells(9).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value = (MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value / MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) + (MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value)
                MainTransaction.MainDataGridView.CurrentRow.Cells(11).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value - MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(12).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(15).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value + MainTransaction.MainDataGridView.CurrentRow.Cells(9).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(39).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(16).Value = ((MainTransaction.MainDataGridView.CurrentRow.Cells(6).Value - MainTransaction.MainDataGridView.CurrentRow.Cells(5).Value) * MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) - (MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value)

                If MainTransaction.MainDataGridView.CurrentRow.Cells(28).Value <> "Service" Then
                    If MainTransaction.ItemConversionTextBox.Text = "UnitConversionEnabled" Then
                        MainTransaction.MainDataGridView.CurrentRow.Cells(17).Value = Val(MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) * Val(MainTransaction.UnitConversionDataGridView.CurrentRow.Cells(2).Value)
                    Else
                        MainTransaction.MainDataGridView.CurrentRow.Cells(17).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value
                    End If
                End If

                MainTransaction.MainDataGridView.CurrentRow.Cells(19).Value = MainTransaction.DatePicMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(20).Value = MainTransaction.TimePicMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(21).Value = MainTransaction.VcNoMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(22).Value = MainTransaction.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(23).Value = MainTransaction.ReferMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(24).Value = MainTransaction.PartyMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(36).Value = MainTransaction.TaxNoTXT.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(25).Value = MainTransaction.EmployeeMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(26).Value = Form1.UserLabel.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(29).Value = "CREDIT"
                MainTransaction.MainDataGridView.CurrentRow.Cells(31).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(6).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(32).Value = MainTransaction.MarrationMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(23).Value = MainTransaction.ReferMain.Text

            End If
            ' Matches the PROUT block of the first group, with L8 and the same item master
            ' updates.
            If MainTransaction.INOUTText.Text = "PROUT" Then
                On Error GoTo L8
                If String.IsNullOrWhiteSpace(MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value.ToString) Then
                    MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value = "0"
                End If
L8:
                On Error GoTo -1
                On Error GoTo 0
                MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value = (MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(5).Value) - (MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value)
                MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value = ((MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value / MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) * MainTransaction.MainDataGridView.CurrentRow.Cells(7).Value) / 100
                MainTransaction.MainDataGridView.CurrentRow.Cells(9).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value = (MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value / MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) + (MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value)
                MainTransaction.MainDataGridView.CurrentRow.Cells(11).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value - MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(12).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(15).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value + MainTransaction.MainDataGridView.CurrentRow.Cells(9).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(39).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value
                If MainTransaction.MainDataGridView.CurrentRow.Cells(28).Value <> "Service" Then
                    If MainTransaction.ItemConversionTextBox.Text = "UnitConversionEnabled" Then
                        MainTransaction.MainDataGridView.CurrentRow.Cells(18).Value = Val(MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) * Val(MainTransaction.UnitConversionDataGridView.CurrentRow.Cells(2).Value)
                    Else
                        MainTransaction.MainDataGridView.CurrentRow.Cells(18).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value
                    End If
                End If

                MainTransaction.MainDataGridView.CurrentRow.Cells(19).Value = MainTransaction.DatePicMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(20).Value = MainTransaction.TimePicMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(21).Value = MainTransaction.VcNoMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(22).Value = MainTransaction.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(23).Value = MainTransaction.ReferMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(24).Value = MainTransaction.PartyMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(36).Value = MainTransaction.TaxNoTXT.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(25).Value = MainTransaction.EmployeeMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(26).Value = Form1.UserLabel.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(29).Value = "CREDIT"
                MainTransaction.MainDataGridView.CurrentRow.Cells(31).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(5).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(32).Value = MainTransaction.MarrationMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(23).Value = MainTransaction.ReferMain.Text


                If MainTransaction.UpdateItemHead_Cost_SalesPrice_TextBox.Text = "Auto Update Cost & Sales Price On Save" Then
                    If MainTransaction.ItemConversionTextBox.Text <> "UnitConversionEnabled" Then
                        MainTransaction.ItemMasterBindingSource.Filter = "ItemCode = '" & Convert.ToString(MainTransaction.MainDataGridView.CurrentRow.Cells(1).Value).Replace("'", "''") & "'"
                        MainTransaction.ItemMasterDataGridView.CurrentRow.Cells(6).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(5).Value
                        MainTransaction.ItemMasterDataGridView.CurrentRow.Cells(7).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(6).Value
                        MainTransaction.Validate()
                        MainTransaction.ItemMasterBindingSource.EndEdit()
                        MainTransaction.ItemMasterTableAdapter.Update(MainTransaction.RPDataDataSet)
                    End If
                End If
                If MainTransaction.UpdateItemHead_Cost_SalesPrice_TextBox.Text = "Update Cost Price As Average Cost" Then
                    MainTransaction.MainBindingSource3.Filter = "MItemCode = '" & Convert.ToString(MainTransaction.MainDataGridView.CurrentRow.Cells(1).Value).Replace("'", "''") & "'and MVoucherMode ='" & MainTransaction.Text & "'"
                    Dim avgqty As String = 0
                    For i = 0 To MainTransaction.AvgCostingGrid.RowCount - 1
                        avgqty += MainTransaction.AvgCostingGrid.Rows(i).Cells(2).Value
                    Next
                    MainTransaction.avgqtytxt.Text = avgqty
                    Dim gsttotal As String = 0
                    For i = 0 To MainTransaction.AvgCostingGrid.RowCount - 1
                        gsttotal += MainTransaction.AvgCostingGrid.Rows(i).Cells(4).Value
                    Next
                    MainTransaction.avgtotaltxt.Text = gsttotal
                    MainTransaction.AverageCostTxt.Text = Val(MainTransaction.avgtotaltxt.Text) / Val(MainTransaction.avgqtytxt.Text)
                    MainTransaction.AverageCostTxt.Text = String.Format("{0:n2}", CDbl(MainTransaction.AverageCostTxt.Text))
                    MainTransaction.AverageCostTxt.Text = MainTransaction.AverageCostTxt.Text.Replace(",", String.Empty)
                    If MainTransaction.ItemConversionTextBox.Text <> "UnitConversionEnabled" Then
                        MainTransaction.ItemMasterBindingSource.Filter = "ItemCode = '" & Convert.ToString(MainTransaction.MainDataGridView.CurrentRow.Cells(1).Value).Replace("'", "''") & "'"
                        MainTransaction.ItemMasterDataGridView.CurrentRow.Cells(6).Value = Val(MainTransaction.AverageCostTxt.Text)
                        MainTransaction.ItemMasterDataGridView.CurrentRow.Cells(7).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(6).Value
                        MainTransaction.Validate()
                        MainTransaction.ItemMasterBindingSource.EndEdit()
                        MainTransaction.ItemMasterTableAdapter.Update(MainTransaction.RPDataDataSet)
                    End If
                End If

            End If

            ' Same totals as the first branch; TotalTaxTxt is again refreshed before being read.
            Dim total As String = 0
            For i = 0 To MainTransaction.MainDataGridView.RowCount - 1
                total += MainTransaction.MainDataGridView.Rows(i).Cells(15).Value
            Next
            Dim totaltax As String = 0
            For i = 0 To MainTransaction.MainDataGridView.RowCount - 1
                totaltax += MainTransaction.MainDataGridView.Rows(i).Cells(9).Value
            Next
            MainTransaction.TotalTaxTxt.Text = totaltax
            MainTransaction.TotalBillAmt.Text = Val(total) - Val(MainTransaction.TotalTaxTxt.Text) + Val(MainTransaction.PurBillDiscountTextBox.Text)
            MainTransaction.BillAmountNet.Text = Val(MainTransaction.TotalBillAmt.Text) + Val(MainTransaction.ExtraAccBtn.Text) + Val(MainTransaction.TotalTaxTxt.Text) - Val(MainTransaction.PurBillDiscountTextBox.Text)


            ' Same save gate as the first group: the header and ledger rows are written only when
            ' COUNT.Text equals intexlxt.Text.
            If MainTransaction.COUNT.Text = MainTransaction.intexlxt.Text Then
                If MainTransaction.CheckBox1.Checked = True Then

                    For i As Integer = 0 To MainTransaction.MainSingleDataGridView.Rows.Count - 2
                        MainTransaction.MainSingleDataGridView.Rows.RemoveAt(0)
                    Next
                    For i As Integer = 0 To MainTransaction.LedgerMasterDataGridView.Rows.Count - 2
                        MainTransaction.LedgerMasterDataGridView.Rows.RemoveAt(0)
                    Next

                End If
                MainTransaction.MainSingleBindingSource.AddNew()
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(0).Value = MainTransaction.VcNoMain.Text
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(1).Value = MainTransaction.ReferMain.Text
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(2).Value = MainTransaction.DatePicMain.Text
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(3).Value = MainTransaction.TimePicMain.Text
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(4).Value = MainTransaction.PartyMain.Text
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(23).Value = MainTransaction.TaxNoTXT.Text
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(25).Value = MainTransaction.TotalBillAmt.Text
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(26).Value = MainTransaction.PurBillDiscountTextBox.Text
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(27).Value = Val(MainTransaction.TotalBillAmt.Text) - Val(MainTransaction.PurBillDiscountTextBox.Text)
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(28).Value = MainTransaction.TotalTaxTxt.Text
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(29).Value = MainTransaction.BillAmountNet.Text
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(5).Value = MainTransaction.Text
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(6).Value = MainTransaction.EmployeeMain.Text
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(38).Value = MainTransaction.DiscPerTxt.Text
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(7).Value = MainTransaction.MarrationMain.Text
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(8).Value = MainTransaction.TotalTaxTxt.Text
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(9).Value = MainTransaction.TotalBillAmt.Text
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(10).Value = MainTransaction.PurBillDiscountTextBox.Text
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(11).Value = MainTransaction.BillAmountNet.Text
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(12).Value = "CREDIT"
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(19).Value = MainTransaction.InWords.Text
                ' In this group only Purchase gets the "0", BillAmountNet and "Pending" fields;
                ' Sales Return leaves Cells(20) to Cells(22) as AddNew created them.
                If MainTransaction.Text = "Purchase" Then
                    MainTransaction.MainSingleDataGridView.CurrentRow.Cells(20).Value = "0"
                    MainTransaction.MainSingleDataGridView.CurrentRow.Cells(21).Value = MainTransaction.BillAmountNet.Text
                    MainTransaction.MainSingleDataGridView.CurrentRow.Cells(22).Value = "Pending"
                End If
                Dim totalqty As String = 0
                For i = 0 To MainTransaction.MainDataGridView.RowCount - 1
                    totalqty += MainTransaction.MainDataGridView.Rows(i).Cells(3).Value
                Next
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(13).Value = totalqty
                Dim grandtotal As String = 0
                For i = 0 To MainTransaction.MainDataGridView.RowCount - 1
                    grandtotal += MainTransaction.MainDataGridView.Rows(i).Cells(16).Value
                Next
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(14).Value = grandtotal
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(15).Value = Form1.UserLabel.Text
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(16).Value = "0"
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(17).Value = "0"
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(18).Value = Val(CreditBillAmtTxt.Text)

                ' Ledger amounts are swapped relative to the first group: the PartyMain row takes
                ' "0" in Cells(6) and BillAmountNet in Cells(7), and no row gets the Non-Settled
                ' mark. With a net of 209 the party row holds 0 and 209.
                MainTransaction.LedgerMasterBindingSource.AddNew()
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(1).Value = MainTransaction.VcNoMain.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(2).Value = MainTransaction.PartyMain.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(15).Value = MainTransaction.PartyMain.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(3).Value = MainTransaction.DatePicMain.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(4).Value = MainTransaction.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(5).Value = MainTransaction.VcNoMain.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(6).Value = "0"
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(7).Value = Val(MainTransaction.BillAmountNet.Text)
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(9).Value = MainTransaction.MarrationMain.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(10).Value = Form1.UserLabel.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(12).Value = Form1.SymbolTextBox.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(11).Value = MainTransaction.InWords.Text

                ' The TittleHead row carries the amount in Cells(6): 209 and 0 in the example,
                ' again one entry in each amount column across the pair.
                MainTransaction.LedgerMasterBindingSource.AddNew()
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(1).Value = MainTransaction.VcNoMain.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(2).Value = MainTransaction.TittleHead.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(15).Value = MainTransaction.PartyMain.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(3).Value = MainTransaction.DatePicMain.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(4).Value = MainTransaction.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(5).Value = MainTransaction.VcNoMain.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(6).Value = Val(MainTransaction.BillAmountNet.Text)
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(7).Value = "0"
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(9).Value = MainTransaction.MarrationMain.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(10).Value = Form1.UserLabel.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(12).Value = Form1.SymbolTextBox.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(11).Value = MainTransaction.InWords.Text

                ' Same MainLastINV handling as the first group, keyed on CheckBox1.
                If MainTransaction.CheckBox1.Checked = False Then
                    MainTransaction.MainLastINVDataGridView.CurrentRow.Cells(2).Value = MainTransaction.VcNoMain.Text
                    MainTransaction.MainLastINVDataGridView.CurrentRow.Cells(29).Value = MainTransaction.VcNoMain.Text
                Else
                    MainTransaction.MainLastINVDataGridView.CurrentRow.Cells(29).Value = MainTransaction.VcNoMain.Text
                End If
                ' Same save order as the first group: UpdateAll first, then every EndEdit ahead of
                ' its adapter's Update.
                MainTransaction.Validate()
                MainTransaction.MainBindingSource.EndEdit()
                MainTransaction.TableAdapterManager.UpdateAll(MainTransaction.RPDataDataSet)
                MainTransaction.Validate()
                MainTransaction.ItemMasterBindingSource.EndEdit()
                MainTransaction.ItemMasterTableAdapter.Update(MainTransaction.RPDataDataSet)
                MainTransaction.Validate()
                MainTransaction.MainLastINVBindingSource.EndEdit()
                MainTransaction.MainLastINVTableAdapter.Update(MainTransaction.RPDataDataSet)
                MainTransaction.Validate()
                MainTransaction.MainSingleBindingSource.EndEdit()
                MainTransaction.MainSingleTableAdapter.Update(MainTransaction.RPDataDataSet)
                MainTransaction.Validate()
                MainTransaction.LedgerMasterBindingSource.EndEdit()
                MainTransaction.LedgerMasterTableAdapter.Update(MainTransaction.RPDataDataSet)
                MainTransaction.Validate()
                MainTransaction.LedgerMasterBindingSource1.EndEdit()
                MainTransaction.LedgerMasterTableAdapter.Update(MainTransaction.RPDataDataSet)
                MainTransaction.Validate()
                MainTransaction.MainSingleBindingSource2.EndEdit()
                MainTransaction.MainSingleTableAdapter.Update(MainTransaction.RPDataDataSet)
                MainTransaction.Validate()
                MainTransaction.MainBindingSource4.EndEdit()
                MainTransaction.MainTableAdapter.Update(MainTransaction.RPDataDataSet)
                ' Stops the timer after the save; this tick still goes on to the print choice and
                ' the ListBox1 step.
                CreditTimer.Enabled = False

                Form1.PartyNameTempText.Text = MainTransaction.PartyMain.Text
                Form1.TempVCINVNo.Text = MainTransaction.VcNoMain.Text
                Form1.TempFormName.Text = MainTransaction.Text
                MainTransaction.InvTittleTextBox.Text = MainTransaction.Text
                MainTransaction.Validate()
                MainTransaction.InvtitleBindingSource.EndEdit()
                MainTransaction.InvtitleTableAdapter.Update(MainTransaction.RPDataDataSet)
                ' Same three print choices as the first group, chosen by the text of
                ' PrintPreviewOnSaveTextBox.
                If MainTransaction.PrintPreviewOnSaveTextBox.Text = "Show Print Preview After Save" Then
                    PurchasePrintFrm.MdiParent = Form1
                    PurchasePrintFrm.Show()
                    Me.Close()
                End If
                If MainTransaction.PrintPreviewOnSaveTextBox.Text = "Save Without Print" Then
                    Me.Close()
                    MainTransaction.RefreshTimer.Enabled = True
                End If
                If MainTransaction.PrintPreviewOnSaveTextBox.Text = "Quick Invoice Roll Print 1" Then
                    QuickPrintFrm.MdiParent = Form1
                    QuickPrintFrm.Show()
                    QuickPrintFrm.INVTxt.Text = MainTransaction.VcNoMain.Text
                    Me.Close()
                    QuickPrintFrm.PrintClickTimer.Enabled = True
                End If
            End If
            ' Advances ListBox1 as in the first group, with L9 absorbing the error raised past the
            ' last item.
            On Error GoTo L9
            MainTransaction.ListBox1.SelectedIndex = MainTransaction.ListBox1.SelectedIndex + 1
L9:
        End If

    End Sub

End Class
