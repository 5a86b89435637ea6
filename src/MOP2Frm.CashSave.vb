' Completes a cash settlement on the MainTransaction form, one tick of CashTimer at a time. Each
' tick fills in the current MainDataGridView line: the amount after the per-unit discount, the
' tax, the net rates, the stock quantity and copies of the header fields. For IN and PROUT lines
' it may also rewrite the item's cost in the item master. It then re-sums the bill totals over all
' rows. When COUNT equals intexlxt, it writes one MainSingle header row and three LedgerMaster
' rows against CashAccountCombo, saves the tables, stops the timer and hands off to printing or
' refresh.
Partial Public Class MOP2Frm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once per CashTimer interval and keeps no state of its own between ticks; everything it
    ''' needs is read from controls on MainTransaction, Form1 and this form. Every tick needs
    ''' MainDataGridView.CurrentRow to exist, because the first statements of either branch read it
    ''' with no guard. The code here only reads and writes that current row and never sets which row
    ''' is current. Moving on between ticks is left to the ListBox1 step at the end of each branch.
    ''' </summary>
    Private Sub CashTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CashTimer.Tick
        ' The form title picks the branch. The titles listed here and those tested at the second
        ' If do not overlap, and nothing in this handler assigns MainTransaction.Text, so at most
        ' one branch runs per tick. A title in neither list makes the tick do nothing at all.
        If MainTransaction.Text = "Sales" Or MainTransaction.Text = "Purchase Return" Or MainTransaction.Text = "Cash Memo" Or MainTransaction.Text = "POS" Or MainTransaction.Text = "Services" Then
            ' Both filters are built by pasting cell values into the expression. Single quotes in
            ' the values are doubled so the expression stays valid. No On
            ' Error handler is enabled yet at this point in the tick.
            MainTransaction.ItemMasterBindingSource.Filter = "ItemCode = '" & Convert.ToString(MainTransaction.MainDataGridView.CurrentRow.Cells(1).Value).Replace("'", "''") & "'"
            ' Both conditions are joined with And on the item code from cell 1 and the conversion
            ' head from cell 4. For code A1 and head Box, the filter reads "UnitConvItemCode =
            ' 'A1'and CunversionHead ='Box'". The factor that the quantity lines later read from
            ' UnitConversionDataGridView.CurrentRow cell 2 is read after this filter is set.
            MainTransaction.UnitConversionBindingSource.Filter = "UnitConvItemCode = '" & Convert.ToString(MainTransaction.MainDataGridView.CurrentRow.Cells(1).Value).Replace("'", "''") & "'" & "and CunversionHead ='" & Convert.ToString(MainTransaction.MainDataGridView.CurrentRow.Cells(4).Value).Replace("'", "''") & "'"

            ' IN lines price from cell 5. They are the only lines in this branch, besides PROUT,
            ' that can rewrite the item master's prices. The INOUTText tests are separate Ifs with
            ' distinct values, so exactly one of the four blocks runs, or none for any other text.
            If MainTransaction.INOUTText.Text = "IN" Then
                ' A discount cell holding Nothing makes ToString raise an error, and this handler
                ' then skips the defaulting and goes straight to the arithmetic. The handler is
                ' turned off again at label 10, so it catches nothing in the lines below.
                On Error GoTo 10
                If String.IsNullOrWhiteSpace(MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value.ToString) Then
                    MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value = "0"
                End If
10:
                ' GoTo -1 clears the error that may have jumped here, so Err no longer reports it.
                ' GoTo 0 then turns handling off, so a failure in the arithmetic below, such as a
                ' non-numeric quantity, leaves the tick as an exception. When no error occurred,
                ' control simply falls through the label and both statements change nothing.
                On Error GoTo -1
                On Error GoTo 0
                ' The line amount is quantity times rate, less the per-unit discount times
                ' quantity. For quantity 2, rate 50 and discount 5, cell 14 is 2×50 − 5×2 = 90.
                ' The cells are Objects, so the multiplication is late-bound and depends on what
                ' the cells hold at run time.
                MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value = (MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(5).Value) - (MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value)
                ' Cell 7 is read as a percentage and the tax is worked out per unit from the
                ' discounted unit price. Continuing the example with 5 in cell 7: (90 / 2 × 5) /
                ' 100 = 2.25. Because this divides by quantity, a quantity of zero cannot give a
                ' per-unit figure here or in the net-rate line below.
                MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value = (((MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value / MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) * MainTransaction.MainDataGridView.CurrentRow.Cells(7).Value) / 100)
                ' The line tax is the per-unit tax scaled back up by quantity: 2 × 2.25 = 4.5. The
                ' bill-level tax total later sums this cell over all rows.
                MainTransaction.MainDataGridView.CurrentRow.Cells(9).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value
                ' The per-unit rate including tax is the discounted unit price plus the per-unit
                ' tax: 90 / 2 + 2.25 = 47.25.
                MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value = (MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value / MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) + MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value
                ' Subtracting the tax back out leaves the discounted unit price, so cell 11 always
                ' equals cell 14 divided by quantity: 47.25 − 2.25 = 45.
                MainTransaction.MainDataGridView.CurrentRow.Cells(11).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value - MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value
                ' Cell 12 is quantity times the taxed unit rate: 2 × 47.25 = 94.5.
                MainTransaction.MainDataGridView.CurrentRow.Cells(12).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value
                ' Cell 15 is the discounted amount plus the line tax: 90 + 4.5 = 94.5. In numbers
                ' it matches cell 12. Cell 15 is the one the bill total sums.
                MainTransaction.MainDataGridView.CurrentRow.Cells(15).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value + MainTransaction.MainDataGridView.CurrentRow.Cells(9).Value

                ' Cell 39 holds the whole discount given on the line, quantity times per-unit
                ' discount: 2 × 5 = 10. It reads cell 13 after the defaulting above, so a blank
                ' discount gives 0 here.
                MainTransaction.MainDataGridView.CurrentRow.Cells(39).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value
                ' Rows whose cell 28 is "Service" get no stock quantity written, so cell 17 keeps
                ' whatever it held before. Every other value in cell 28, including an empty one,
                ' goes on to the quantity lines.
                If MainTransaction.MainDataGridView.CurrentRow.Cells(28).Value <> "Service" Then
                    If MainTransaction.ItemConversionTextBox.Text = "UnitConversionEnabled" Then
                        ' With unit conversion on, the stock quantity is the entered quantity
                        ' times the conversion factor: 3 of a head with factor 12 gives 36. Val
                        ' turns non-numeric text into 0, so a missing factor row value yields 0
                        ' rather than an error.
                        MainTransaction.MainDataGridView.CurrentRow.Cells(17).Value = (Val(MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) * Val(MainTransaction.UnitConversionDataGridView.CurrentRow.Cells(2).Value))
                    Else
                        ' Without unit conversion the stock quantity is the entered quantity
                        ' itself.
                        MainTransaction.MainDataGridView.CurrentRow.Cells(17).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value
                    End If

                End If


                ' From here the line takes copies of header fields so each saved row carries its
                ' own date, time, voucher number, title, reference, party, tax number, employee
                ' and user. Cell 23 gets ReferMain again at the end of the block with the same
                ' value.
                MainTransaction.MainDataGridView.CurrentRow.Cells(19).Value = MainTransaction.DatePicMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(20).Value = MainTransaction.TimePicMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(21).Value = MainTransaction.VcNoMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(22).Value = MainTransaction.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(23).Value = MainTransaction.ReferMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(24).Value = MainTransaction.PartyMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(36).Value = MainTransaction.TaxNoTXT.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(25).Value = MainTransaction.EmployeeMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(26).Value = Form1.UserLabel.Text
                ' The mode column is fixed to "CASH" on every row this handler completes, in every
                ' INOUT case.
                MainTransaction.MainDataGridView.CurrentRow.Cells(29).Value = "CASH"
                ' Cell 31 records the rate this case priced with. For IN and PROUT that is cell 5;
                ' the OUT and SRIN blocks copy cell 6 instead.
                MainTransaction.MainDataGridView.CurrentRow.Cells(31).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(5).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(32).Value = MainTransaction.MarrationMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(23).Value = MainTransaction.ReferMain.Text
                ' This option copies the line's cell 5 and cell 6 into the item master's cells 6
                ' and 7. It does nothing when unit conversion is on. The ItemMaster filter is set
                ' again on the same item code just before the write, and the write goes to
                ' ItemMasterDataGridView.CurrentRow. The change is saved right away rather than
                ' waiting for the final save.
                If MainTransaction.UpdateItemHead_Cost_SalesPrice_TextBox.Text = "Auto Update Cost & Sales Price On Save" Then
                    If MainTransaction.ItemConversionTextBox.Text <> "UnitConversionEnabled" Then
                        MainTransaction.ItemMasterBindingSource.Filter = "ItemCode = '" & Convert.ToString(MainTransaction.MainDataGridView.CurrentRow.Cells(1).Value).Replace("'", "''") & "'"
                        MainTransaction.ItemMasterDataGridView.CurrentRow.Cells(6).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(5).Value
                        MainTransaction.ItemMasterDataGridView.CurrentRow.Cells(7).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(6).Value

                        ' Validate pushes any pending control edit, EndEdit commits the open edit
                        ' in ItemMasterBindingSource to its table, and only then does Update send
                        ' that change to the database. Calling Update before EndEdit would leave
                        ' the new prices out of the write.
                        MainTransaction.Validate()
                        MainTransaction.ItemMasterBindingSource.EndEdit()
                        MainTransaction.ItemMasterTableAdapter.Update(MainTransaction.RPDataDataSet)
                    End If
                End If
                ' This option sets the item's cost to the average over the rows that
                ' AvgCostingGrid lists. The sums are read right after MainBindingSource3 is
                ' filtered to this item code and to a voucher mode equal to the form title.
                If MainTransaction.UpdateItemHead_Cost_SalesPrice_TextBox.Text = "Update Cost Price As Average Cost" Then

                    ' The item code has its quotes doubled but the form title is pasted in as it
                    ' is. A title with a quote would break the expression; the titles tested above
                    ' contain none.
                    MainTransaction.MainBindingSource3.Filter = "MItemCode = '" & Convert.ToString(MainTransaction.MainDataGridView.CurrentRow.Cells(1).Value).Replace("'", "''") & "'and MVoucherMode ='" & MainTransaction.Text & "'"

                    ' The running total is a String that starts as "0". Each += is late-bound.
                    ' When the cell holds a number, the String is converted to Double and added.
                    ' When the cell holds text, the two strings are joined instead, so "0" and "4"
                    ' give "04".
                    Dim avgqty As String = 0
                    For i As Integer = 0 To MainTransaction.AvgCostingGrid.RowCount - 1 Step +1
                        avgqty += MainTransaction.AvgCostingGrid.Rows(i).Cells(2).Value
                    Next

                    ' The quantity sum is parked in avgqtytxt, and the division below reads it
                    ' back through Val. That makes the box, not the local variable, the source of
                    ' the divisor.
                    MainTransaction.avgqtytxt.Text = avgqty
                    Dim avgamt As String = 0
                    For i As Integer = 0 To MainTransaction.AvgCostingGrid.RowCount - 1 Step +1
                        ' Column 4 of AvgCostingGrid is summed the same way as column 2, giving
                        ' the amount the average is taken over.
                        avgamt += MainTransaction.AvgCostingGrid.Rows(i).Cells(4).Value
                    Next
                    MainTransaction.avgtotaltxt.Text = avgamt
                    ' The average cost is total amount over total quantity, both read back through
                    ' Val. Rows with quantities 4 and 6 and amounts 100 and 170 give 270 / 10 =
                    ' 27. This is Double division, so quantities summing to zero give no finite
                    ' cost.
                    MainTransaction.AverageCostTxt.Text = Val(MainTransaction.avgtotaltxt.Text) / Val(MainTransaction.avgqtytxt.Text)

                    MainTransaction.AverageCostTxt.Text = String.Format("{0:n2}", CDbl(MainTransaction.AverageCostTxt.Text))
                    MainTransaction.AverageCostTxt.Text = MainTransaction.AverageCostTxt.Text.Replace(",", "")
                    If MainTransaction.ItemConversionTextBox.Text <> "UnitConversionEnabled" Then
                        MainTransaction.ItemMasterBindingSource.Filter = "ItemCode = '" & Convert.ToString(MainTransaction.MainDataGridView.CurrentRow.Cells(1).Value).Replace("'", "''") & "'"
                        ' The item master's cell 6 gets the averaged cost, while cell 7 still
                        ' takes the line's cell 6 as in the other option. Like that option, it
                        ' only writes when unit conversion is off.
                        MainTransaction.ItemMasterDataGridView.CurrentRow.Cells(6).Value = Val(MainTransaction.AverageCostTxt.Text)
                        MainTransaction.ItemMasterDataGridView.CurrentRow.Cells(7).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(6).Value

                        ' Same Validate, EndEdit, Update sequence as the other option, so the
                        ' averaged cost is stored before the tick continues.
                        MainTransaction.Validate()
                        MainTransaction.ItemMasterBindingSource.EndEdit()
                        MainTransaction.ItemMasterTableAdapter.Update(MainTransaction.RPDataDataSet)


                    End If
                End If

            End If
            ' OUT lines price from cell 6 rather than cell 5. They also record a profit in cell 16
            ' and their stock quantity in cell 18. They never touch the item master.
            If MainTransaction.INOUTText.Text = "OUT" Then
                ' Same blank-discount defaulting as the IN case. This handler is likewise turned
                ' off again at label 11.
                On Error GoTo 11
                If String.IsNullOrWhiteSpace(MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value.ToString) Then
                    MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value = "0"
                End If
11:
                On Error GoTo -1
                On Error GoTo 0

                ' Same line arithmetic as IN, but on cell 6. For quantity 2, cell 6 of 50 and
                ' discount 5: 2×50 − 5×2 = 90, and the following lines give tax 2.25 per unit and
                ' a total of 94.5 when cell 7 is 5.
                MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value = (MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(6).Value) - (MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value)
                MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value = (((MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value / MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) * MainTransaction.MainDataGridView.CurrentRow.Cells(7).Value) / 100)
                MainTransaction.MainDataGridView.CurrentRow.Cells(9).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value = (MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value / MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) + MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(11).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value - MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(12).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(15).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value + MainTransaction.MainDataGridView.CurrentRow.Cells(9).Value

                MainTransaction.MainDataGridView.CurrentRow.Cells(39).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value
                ' The margin is the gap between cells 6 and 5 times quantity, less the total
                ' discount. With cell 6 at 50, cell 5 at 40, quantity 2 and discount 5: (50 − 40)
                ' × 2 − 5 × 2 = 10. The header's profit total sums this cell over all rows.
                MainTransaction.MainDataGridView.CurrentRow.Cells(16).Value = ((MainTransaction.MainDataGridView.CurrentRow.Cells(6).Value - MainTransaction.MainDataGridView.CurrentRow.Cells(5).Value) * MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) - (MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value)
                If MainTransaction.MainDataGridView.CurrentRow.Cells(28).Value <> "Service" Then
                    If MainTransaction.ItemConversionTextBox.Text = "UnitConversionEnabled" Then
                        ' Same conversion as IN, but the result goes to cell 18 instead of cell
                        ' 17. For quantity 3 and factor 12, cell 18 is 36 and cell 17 is left
                        ' alone.
                        MainTransaction.MainDataGridView.CurrentRow.Cells(18).Value = (Val(MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) * Val(MainTransaction.UnitConversionDataGridView.CurrentRow.Cells(2).Value))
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
                MainTransaction.MainDataGridView.CurrentRow.Cells(29).Value = "CASH"
                ' OUT records cell 6 as its rate in cell 31, matching the rate it priced with.
                MainTransaction.MainDataGridView.CurrentRow.Cells(31).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(6).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(32).Value = MainTransaction.MarrationMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(23).Value = MainTransaction.ReferMain.Text
            End If
            ' SRIN prices from cell 6 and records a profit like OUT, but it writes its stock
            ' quantity to cell 17 like IN. It never updates the item master.
            If MainTransaction.INOUTText.Text = "SRIN" Then
                On Error GoTo 12
                If String.IsNullOrWhiteSpace(MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value.ToString) Then
                    MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value = "0"
                End If
12:
                On Error GoTo -1
                ' As at label 10: the error state is cleared and handling is switched off before
                ' the arithmetic.
                On Error GoTo 0

                MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value = (MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(6).Value) - (MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value)
                MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value = (((MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value / MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) * MainTransaction.MainDataGridView.CurrentRow.Cells(7).Value) / 100)
                MainTransaction.MainDataGridView.CurrentRow.Cells(9).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value = (MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value / MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) + MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(11).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value - MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(12).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(15).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value + MainTransaction.MainDataGridView.CurrentRow.Cells(9).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(39).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value
                ' Same margin formula as OUT: (cell 6 − cell 5) × quantity − discount × quantity.
                MainTransaction.MainDataGridView.CurrentRow.Cells(16).Value = ((MainTransaction.MainDataGridView.CurrentRow.Cells(6).Value - MainTransaction.MainDataGridView.CurrentRow.Cells(5).Value) * MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) - (MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value)
                If MainTransaction.MainDataGridView.CurrentRow.Cells(28).Value <> "Service" Then

                    If MainTransaction.ItemConversionTextBox.Text = "UnitConversionEnabled" Then
                        ' SRIN puts its stock quantity in cell 17, the column IN uses, not cell
                        ' 18.
                        MainTransaction.MainDataGridView.CurrentRow.Cells(17).Value = (Val(MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) * Val(MainTransaction.UnitConversionDataGridView.CurrentRow.Cells(2).Value))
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
                MainTransaction.MainDataGridView.CurrentRow.Cells(29).Value = "CASH"
                ' SRIN records cell 6 as its rate, as OUT does.
                MainTransaction.MainDataGridView.CurrentRow.Cells(31).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(6).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(32).Value = MainTransaction.MarrationMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(23).Value = MainTransaction.ReferMain.Text
            End If
            ' PROUT prices from cell 5 and may update the item master like IN. It writes its stock
            ' quantity to cell 18 like OUT. It records no profit, so cell 16 keeps any earlier
            ' value.
            If MainTransaction.INOUTText.Text = "PROUT" Then
                On Error GoTo 13
                If String.IsNullOrWhiteSpace(MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value.ToString) Then
                    MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value = "0"
                End If
13:
                On Error GoTo -1
                ' As at label 10: the error state is cleared and handling is switched off before
                ' the arithmetic.
                On Error GoTo 0

                MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value = (MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(5).Value) - (MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value)
                MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value = (((MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value / MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) * MainTransaction.MainDataGridView.CurrentRow.Cells(7).Value) / 100)
                MainTransaction.MainDataGridView.CurrentRow.Cells(9).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value = (MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value / MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) + MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(11).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value - MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(12).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(15).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value + MainTransaction.MainDataGridView.CurrentRow.Cells(9).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(39).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value
                If MainTransaction.MainDataGridView.CurrentRow.Cells(28).Value <> "Service" Then
                    If MainTransaction.ItemConversionTextBox.Text = "UnitConversionEnabled" Then
                        ' PROUT's converted quantity goes to cell 18, as OUT's does.
                        MainTransaction.MainDataGridView.CurrentRow.Cells(18).Value = (Val(MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) * Val(MainTransaction.UnitConversionDataGridView.CurrentRow.Cells(2).Value))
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
                MainTransaction.MainDataGridView.CurrentRow.Cells(29).Value = "CASH"
                ' PROUT records cell 5 as its rate, matching the cell it priced with.
                MainTransaction.MainDataGridView.CurrentRow.Cells(31).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(5).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(32).Value = MainTransaction.MarrationMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(23).Value = MainTransaction.ReferMain.Text
                ' Same cost and sales price copy as IN, again only when unit conversion is off,
                ' and saved right away.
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
                ' Same averaged-cost update as IN. The filter uses the form title as the voucher
                ' mode, so only rows of this title enter the average.
                If MainTransaction.UpdateItemHead_Cost_SalesPrice_TextBox.Text = "Update Cost Price As Average Cost" Then

                    MainTransaction.MainBindingSource3.Filter = "MItemCode = '" & Convert.ToString(MainTransaction.MainDataGridView.CurrentRow.Cells(1).Value).Replace("'", "''") & "'and MVoucherMode ='" & MainTransaction.Text & "'"

                    Dim avgqty As String = 0
                    For i As Integer = 0 To MainTransaction.AvgCostingGrid.RowCount - 1 Step +1
                        avgqty += MainTransaction.AvgCostingGrid.Rows(i).Cells(2).Value
                    Next

                    MainTransaction.avgqtytxt.Text = avgqty
                    Dim avgamt As String = 0
                    For i As Integer = 0 To MainTransaction.AvgCostingGrid.RowCount - 1 Step +1
                        avgamt += MainTransaction.AvgCostingGrid.Rows(i).Cells(4).Value
                    Next
                    MainTransaction.avgtotaltxt.Text = avgamt
                    ' Same quotient as IN: the amount total over the quantity total, both read
                    ' back from the text boxes.
                    MainTransaction.AverageCostTxt.Text = Val(MainTransaction.avgtotaltxt.Text) / Val(MainTransaction.avgqtytxt.Text)

                    MainTransaction.AverageCostTxt.Text = String.Format("{0:n2}", CDbl(MainTransaction.AverageCostTxt.Text))
                    MainTransaction.AverageCostTxt.Text = MainTransaction.AverageCostTxt.Text.Replace(",", "")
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

            ' The bill totals are rebuilt from every grid row on each tick, not only from the row
            ' just completed. Rows not yet reached contribute whatever their cells 15 and 9 hold.
            ' The String accumulation follows the same late-bound rules as the average sums.
            Dim totalamt As String = 0
            For i As Integer = 0 To MainTransaction.MainDataGridView.RowCount - 1 Step +1
                totalamt += MainTransaction.MainDataGridView.Rows(i).Cells(15).Value
            Next
            ' TotalTaxTxt is refreshed from the tax cells first, so TotalBillAmt uses this tick's
            ' tax. With line totals summing to 96.6, tax 4.6 and discount 5, TotalBillAmt is
            ' 96.6 − 4.6 + 5 = 97.
            Dim totaltax As String = 0
            For i As Integer = 0 To MainTransaction.MainDataGridView.RowCount - 1 Step +1
                totaltax += MainTransaction.MainDataGridView.Rows(i).Cells(9).Value
            Next
            MainTransaction.TotalTaxTxt.Text = totaltax
            MainTransaction.TotalBillAmt.Text = Val(totalamt) - Val(MainTransaction.TotalTaxTxt.Text) + Val(MainTransaction.PurBillDiscountTextBox.Text)
            ' Net amount is TotalBillAmt plus ExtraAccBtn plus tax, less the bill discount.
            ' Continuing the example above with 2 in ExtraAccBtn: 97 + 2 + 4.6 − 5 = 98.6.
            ' Algebraically this is the line total sum plus the extra amount.
            MainTransaction.BillAmountNet.Text = Val(MainTransaction.TotalBillAmt.Text) + Val(MainTransaction.ExtraAccBtn.Text) + Val(MainTransaction.TotalTaxTxt.Text) - Val(MainTransaction.PurBillDiscountTextBox.Text)

            ' Only when COUNT and intexlxt show the same text does a tick write the header, ledger
            ' and save. Until then a tick only completes the current row, refreshes totals and
            ' steps ListBox1. The timer stays enabled, so later ticks keep running.
            If MainTransaction.COUNT.Text = MainTransaction.intexlxt.Text Then
                If MainTransaction.CheckBox1.Checked = True Then
                    ' With CheckBox1 checked, all but one row of the header grid are removed,
                    ' always from the top. A grid with 4 rows loops for i = 0 to 2, removes 3 and
                    ' keeps 1. A grid with 1 row loops zero times.
                    For i As Integer = 0 To MainTransaction.MainSingleDataGridView.Rows.Count - 2 Step +1
                        MainTransaction.MainSingleDataGridView.Rows.RemoveAt(0)
                    Next
                    ' The ledger grid is trimmed the same way, down to its last row, before the
                    ' new ledger rows are added.
                    For i As Integer = 0 To MainTransaction.LedgerMasterDataGridView.Rows.Count - 2 Step +1
                        MainTransaction.LedgerMasterDataGridView.Rows.RemoveAt(0)
                    Next
                End If

                ' The header values go into MainSingleDataGridView.CurrentRow, the row that AddNew
                ' has just made current. AddNew must come first, or these writes would overwrite
                ' whatever row was current before.
                MainTransaction.MainSingleBindingSource.AddNew()
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(0).Value = MainTransaction.VcNoMain.Text
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(1).Value = MainTransaction.ReferMain.Text
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(2).Value = MainTransaction.DatePicMain.Text
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(3).Value = MainTransaction.TimePicMain.Text
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(4).Value = MainTransaction.PartyMain.Text
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(23).Value = MainTransaction.TaxNoTXT.Text
                ' Cells 25 to 29 repeat the totals that cells 8 to 11 also get below. Both sets
                ' are filled from the same text boxes in the same tick, so they agree.
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(25).Value = MainTransaction.TotalBillAmt.Text
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(26).Value = MainTransaction.PurBillDiscountTextBox.Text
                ' Cell 27 is the gross bill less the bill discount: with TotalBillAmt 97 and
                ' discount 5 it holds 92.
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
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(12).Value = "CASH"
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(19).Value = MainTransaction.InWords.Text
                ' Only Sales and Cash Memo bills are marked paid in full: cell 20 gets the net
                ' amount, cell 21 gets 0 and cell 22 gets "Settled". Purchase Return, POS and
                ' Services headers leave those three cells unset.
                If MainTransaction.Text = "Sales" Or MainTransaction.Text = "Cash Memo" Then
                    MainTransaction.MainSingleDataGridView.CurrentRow.Cells(20).Value = MainTransaction.BillAmountNet.Text
                    MainTransaction.MainSingleDataGridView.CurrentRow.Cells(21).Value = "0"
                    MainTransaction.MainSingleDataGridView.CurrentRow.Cells(22).Value = "Settled"
                End If

                ' The bill quantity is the sum of cell 3 over all line rows, accumulated with the
                ' same late-bound String rules.
                Dim totalqty As String = 0
                For i As Integer = 0 To MainTransaction.MainDataGridView.RowCount - 1 Step +1
                    totalqty += MainTransaction.MainDataGridView.Rows(i).Cells(3).Value
                Next
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(13).Value = totalqty
                ' The bill profit sums cell 16 over all rows. Only OUT and SRIN lines set that
                ' cell in this handler, so IN and PROUT rows add whatever cell 16 already held.
                Dim totalprofit As String = 0
                For i As Integer = 0 To MainTransaction.MainDataGridView.RowCount - 1 Step +1
                    totalprofit += MainTransaction.MainDataGridView.Rows(i).Cells(16).Value
                Next
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(14).Value = totalprofit
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(15).Value = Form1.UserLabel.Text
                ' Cell 16 takes this form's cash amount, not a bill total. Val turns a blank box
                ' into 0, and cells 17 and 18 are set to "0".
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(16).Value = Val(MopCashBillAmtTxt.Text)
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(17).Value = "0"
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(18).Value = "0"

                ' The first of three ledger rows posts the party with the cash account as its
                ' contra, and puts the net amount in both columns 6 and 7. In this branch this row
                ' alone is marked "Settled".
                MainTransaction.LedgerMasterBindingSource.AddNew()
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(1).Value = MainTransaction.VcNoMain.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(2).Value = MainTransaction.PartyMain.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(15).Value = CashAccountCombo.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(3).Value = MainTransaction.DatePicMain.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(4).Value = MainTransaction.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(5).Value = MainTransaction.VcNoMain.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(6).Value = Val(MainTransaction.BillAmountNet.Text)
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(7).Value = Val(MainTransaction.BillAmountNet.Text)
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(9).Value = MainTransaction.MarrationMain.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(10).Value = Form1.UserLabel.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(12).Value = Form1.SymbolTextBox.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(11).Value = MainTransaction.InWords.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(22).Value = "Settled"

                ' The second row posts the cash account against the party, with the net amount in
                ' column 6 and 0 in column 7.
                MainTransaction.LedgerMasterBindingSource.AddNew()
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(1).Value = MainTransaction.VcNoMain.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(2).Value = CashAccountCombo.Text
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

                ' The third row posts TittleHead against the party, with 0 in column 6 and the net
                ' amount in column 7. Over the three rows, columns 6 and 7 each total twice the
                ' net amount: 98.6 gives 197.2 in both.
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

                ' Unchecked, MainLastINV takes the voucher number in both cell 2 and cell 29.
                ' Checked, the box that also cleared the grids above, only cell 29 is refreshed
                ' and cell 2 keeps its earlier value.
                If MainTransaction.CheckBox1.Checked = False Then
                    MainTransaction.MainLastINVDataGridView.CurrentRow.Cells(2).Value = MainTransaction.VcNoMain.Text
                    MainTransaction.MainLastINVDataGridView.CurrentRow.Cells(29).Value = MainTransaction.VcNoMain.Text
                Else
                    MainTransaction.MainLastINVDataGridView.CurrentRow.Cells(29).Value = MainTransaction.VcNoMain.Text
                End If

                ' UpdateAll saves the whole dataset once, after only MainBindingSource's edit has
                ' been ended. An edit still open in another binding source is not yet part of its
                ' table. That is why each later source gets its own EndEdit before its adapter's
                ' Update; rows already written by UpdateAll have no pending change left for the
                ' later calls.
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
                ' LedgerMasterTableAdapter.Update runs twice, once after each of the two ledger
                ' binding sources ends its edit. Each call writes what its EndEdit committed.
                MainTransaction.LedgerMasterTableAdapter.Update(MainTransaction.RPDataDataSet)
                MainTransaction.Validate()
                MainTransaction.LedgerMasterBindingSource1.EndEdit()
                MainTransaction.LedgerMasterTableAdapter.Update(MainTransaction.RPDataDataSet)
                MainTransaction.Validate()
                MainTransaction.MainSingleBindingSource2.EndEdit()
                ' MainSingleTableAdapter likewise runs once per header binding source, after
                ' MainSingleBindingSource2's edit is ended.
                MainTransaction.MainSingleTableAdapter.Update(MainTransaction.RPDataDataSet)
                MainTransaction.Validate()
                MainTransaction.MainBindingSource4.EndEdit()
                MainTransaction.MainTableAdapter.Update(MainTransaction.RPDataDataSet)
                ' Stopping the timer here ends the per-row ticking. Only a tick that reaches the
                ' save block disables it, so an error before this point leaves the timer running.
                CashTimer.Enabled = False
                ' The party, voucher number and title are left on Form1 for the print and refresh
                ' steps that follow.
                Form1.PartyNameTempText.Text = MainTransaction.PartyMain.Text
                Form1.TempVCINVNo.Text = MainTransaction.VcNoMain.Text
                Form1.TempFormName.Text = MainTransaction.Text
                ' The bill title is stored through InvtitleBindingSource with the same Validate,
                ' EndEdit, Update sequence, after the timer is already stopped.
                MainTransaction.InvTittleTextBox.Text = MainTransaction.Text
                MainTransaction.Validate()
                MainTransaction.InvtitleBindingSource.EndEdit()
                MainTransaction.InvtitleTableAdapter.Update(MainTransaction.RPDataDataSet)
                ' Exactly one of the three print settings acts. Any other text in
                ' PrintPreviewOnSaveTextBox leaves this form open with its timer stopped.
                If MainTransaction.PrintPreviewOnSaveTextBox.Text = "Show Print Preview After Save" Then
                    PurchasePrintFrm.MdiParent = Form1
                    PurchasePrintFrm.Show()
                    ' Close does not end the method, so the statements after it still run,
                    ' including the ListBox1 step at the end of the branch.
                    Me.Close()
                End If
                If MainTransaction.PrintPreviewOnSaveTextBox.Text = "Save Without Print" Then
                    Me.Close()
                    ' RefreshTimer is enabled after this form is closed.
                    MainTransaction.RefreshTimer.Enabled = True
                End If
                If MainTransaction.PrintPreviewOnSaveTextBox.Text = "Quick Invoice Roll Print 1" Then
                    QuickPrintFrm.MdiParent = Form1
                    QuickPrintFrm.Show()
                    ' The invoice number is set after Show and before PrintClickTimer is enabled,
                    ' so the print timer starts with INVTxt already filled.
                    QuickPrintFrm.INVTxt.Text = MainTransaction.VcNoMain.Text
                    Me.Close()
                    QuickPrintFrm.PrintClickTimer.Enabled = True
                End If
            End If
            ' This moves ListBox1 on by one entry on every tick, saving or not. On the last entry,
            ' setting an index past the end raises an error, and the handler sends control to
            ' label 18, skipping the step. The handler stays enabled until the method ends.
            On Error GoTo 18
            MainTransaction.ListBox1.SelectedIndex = MainTransaction.ListBox1.SelectedIndex + 1
18:
        End If
        ' This branch handles Sales Return and Purchase with the same four line cases and the same
        ' formulas. It differs only in which header is marked settled and in how ledger rows two
        ' and three split the amount between columns.
        If MainTransaction.Text = "Sales Return" Or MainTransaction.Text = "Purchase" Then
            MainTransaction.ItemMasterBindingSource.Filter = "ItemCode = '" & Convert.ToString(MainTransaction.MainDataGridView.CurrentRow.Cells(1).Value).Replace("'", "''") & "'"
            MainTransaction.UnitConversionBindingSource.Filter = "UnitConvItemCode = '" & Convert.ToString(MainTransaction.MainDataGridView.CurrentRow.Cells(1).Value).Replace("'", "''") & "'" & "and CunversionHead ='" & Convert.ToString(MainTransaction.MainDataGridView.CurrentRow.Cells(4).Value).Replace("'", "''") & "'"

            ' Same as IN in the first branch: rate from cell 5, stock quantity in cell 17,
            ' optional item master price update.
            If MainTransaction.INOUTText.Text = "IN" Then
                ' Same blank-discount defaulting as the first branch. This handler is turned off
                ' again at label 14.
                On Error GoTo 14
                If String.IsNullOrWhiteSpace(MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value.ToString) Then
                    MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value = "0"
                End If
14:
                On Error GoTo -1
                ' As at label 10: the error is cleared and handling is turned off before the line
                ' arithmetic.
                On Error GoTo 0
                MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value = (MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(5).Value) - (MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value)
                MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value = (((MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value / MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) * MainTransaction.MainDataGridView.CurrentRow.Cells(7).Value) / 100)
                MainTransaction.MainDataGridView.CurrentRow.Cells(9).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value = (MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value / MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) + MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(11).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value - MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(12).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(15).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value + MainTransaction.MainDataGridView.CurrentRow.Cells(9).Value

                MainTransaction.MainDataGridView.CurrentRow.Cells(39).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value
                If MainTransaction.MainDataGridView.CurrentRow.Cells(28).Value <> "Service" Then
                    If MainTransaction.ItemConversionTextBox.Text = "UnitConversionEnabled" Then
                        MainTransaction.MainDataGridView.CurrentRow.Cells(17).Value = (Val(MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) * Val(MainTransaction.UnitConversionDataGridView.CurrentRow.Cells(2).Value))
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
                MainTransaction.MainDataGridView.CurrentRow.Cells(29).Value = "CASH"
                MainTransaction.MainDataGridView.CurrentRow.Cells(31).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(5).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(32).Value = MainTransaction.MarrationMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(23).Value = MainTransaction.ReferMain.Text
                ' Same immediate item master price copy as the first branch, skipped when unit
                ' conversion is on.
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
                ' Same averaged-cost update as the first branch, filtered on the form title as
                ' voucher mode.
                If MainTransaction.UpdateItemHead_Cost_SalesPrice_TextBox.Text = "Update Cost Price As Average Cost" Then

                    MainTransaction.MainBindingSource3.Filter = "MItemCode = '" & Convert.ToString(MainTransaction.MainDataGridView.CurrentRow.Cells(1).Value).Replace("'", "''") & "'and MVoucherMode ='" & MainTransaction.Text & "'"

                    Dim avgqty As String = 0
                    For i As Integer = 0 To MainTransaction.AvgCostingGrid.RowCount - 1 Step +1
                        avgqty += MainTransaction.AvgCostingGrid.Rows(i).Cells(2).Value
                    Next

                    MainTransaction.avgqtytxt.Text = avgqty
                    Dim avgamt As String = 0
                    For i As Integer = 0 To MainTransaction.AvgCostingGrid.RowCount - 1 Step +1
                        avgamt += MainTransaction.AvgCostingGrid.Rows(i).Cells(4).Value
                    Next
                    MainTransaction.avgtotaltxt.Text = avgamt
                    MainTransaction.AverageCostTxt.Text = Val(MainTransaction.avgtotaltxt.Text) / Val(MainTransaction.avgqtytxt.Text)

                    MainTransaction.AverageCostTxt.Text = String.Format("{0:n2}", CDbl(MainTransaction.AverageCostTxt.Text))
                    MainTransaction.AverageCostTxt.Text = MainTransaction.AverageCostTxt.Text.Replace(",", "")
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
            ' Same as OUT in the first branch: rate from cell 6, profit in cell 16, stock quantity
            ' in cell 18.
            If MainTransaction.INOUTText.Text = "OUT" Then
                On Error GoTo 15
                If String.IsNullOrWhiteSpace(MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value.ToString) Then
                    MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value = "0"
                End If
15:
                On Error GoTo -1
                ' As at label 10: the error is cleared and handling is turned off before the line
                ' arithmetic.
                On Error GoTo 0
                MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value = (MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(6).Value) - (MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value)
                MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value = (((MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value / MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) * MainTransaction.MainDataGridView.CurrentRow.Cells(7).Value) / 100)
                MainTransaction.MainDataGridView.CurrentRow.Cells(9).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value = (MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value / MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) + MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(11).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value - MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(12).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(15).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value + MainTransaction.MainDataGridView.CurrentRow.Cells(9).Value

                MainTransaction.MainDataGridView.CurrentRow.Cells(39).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value
                ' Same margin: (cell 6 − cell 5) × quantity − discount × quantity.
                MainTransaction.MainDataGridView.CurrentRow.Cells(16).Value = ((MainTransaction.MainDataGridView.CurrentRow.Cells(6).Value - MainTransaction.MainDataGridView.CurrentRow.Cells(5).Value) * MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) - (MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value)
                If MainTransaction.MainDataGridView.CurrentRow.Cells(28).Value <> "Service" Then
                    If MainTransaction.ItemConversionTextBox.Text = "UnitConversionEnabled" Then
                        MainTransaction.MainDataGridView.CurrentRow.Cells(18).Value = (Val(MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) * Val(MainTransaction.UnitConversionDataGridView.CurrentRow.Cells(2).Value))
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
                MainTransaction.MainDataGridView.CurrentRow.Cells(29).Value = "CASH"
                MainTransaction.MainDataGridView.CurrentRow.Cells(31).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(6).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(32).Value = MainTransaction.MarrationMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(23).Value = MainTransaction.ReferMain.Text
            End If
            ' Same as SRIN in the first branch: rate from cell 6, profit in cell 16, stock
            ' quantity in cell 17.
            If MainTransaction.INOUTText.Text = "SRIN" Then
                On Error GoTo 16
                If String.IsNullOrWhiteSpace(MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value.ToString) Then
                    MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value = "0"
                End If
16:
                On Error GoTo -1
                ' As at label 10: the error is cleared and handling is turned off before the line
                ' arithmetic.
                On Error GoTo 0


                MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value = (MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(6).Value) - (MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value)
                MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value = (((MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value / MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) * MainTransaction.MainDataGridView.CurrentRow.Cells(7).Value) / 100)
                MainTransaction.MainDataGridView.CurrentRow.Cells(9).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value = (MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value / MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) + MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(11).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value - MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(12).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(15).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value + MainTransaction.MainDataGridView.CurrentRow.Cells(9).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(39).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(16).Value = ((MainTransaction.MainDataGridView.CurrentRow.Cells(6).Value - MainTransaction.MainDataGridView.CurrentRow.Cells(5).Value) * MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) - (MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value)

                If MainTransaction.MainDataGridView.CurrentRow.Cells(28).Value <> "Service" Then
                    If MainTransaction.ItemConversionTextBox.Text = "UnitConversionEnabled" Then
                        MainTransaction.MainDataGridView.CurrentRow.Cells(17).Value = (Val(MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) * Val(MainTransaction.UnitConversionDataGridView.CurrentRow.Cells(2).Value))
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
                MainTransaction.MainDataGridView.CurrentRow.Cells(29).Value = "CASH"
                MainTransaction.MainDataGridView.CurrentRow.Cells(31).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(6).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(32).Value = MainTransaction.MarrationMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(23).Value = MainTransaction.ReferMain.Text
            End If
            ' Same as PROUT in the first branch: rate from cell 5, stock quantity in cell 18,
            ' optional item master update, no profit.
            If MainTransaction.INOUTText.Text = "PROUT" Then
                On Error GoTo 17
                If String.IsNullOrWhiteSpace(MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value.ToString) Then
                    MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value = "0"
                End If
17:
                On Error GoTo -1
                ' As at label 10: the error is cleared and handling is turned off before the line
                ' arithmetic.
                On Error GoTo 0


                MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value = (MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(5).Value) - (MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value)
                MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value = (((MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value / MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) * MainTransaction.MainDataGridView.CurrentRow.Cells(7).Value) / 100)
                MainTransaction.MainDataGridView.CurrentRow.Cells(9).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value = (MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value / MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) + MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(11).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value - MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(12).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(15).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value + MainTransaction.MainDataGridView.CurrentRow.Cells(9).Value

                MainTransaction.MainDataGridView.CurrentRow.Cells(39).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value
                If MainTransaction.MainDataGridView.CurrentRow.Cells(28).Value <> "Service" Then
                    If MainTransaction.ItemConversionTextBox.Text = "UnitConversionEnabled" Then
                        MainTransaction.MainDataGridView.CurrentRow.Cells(18).Value = (Val(MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) * Val(MainTransaction.UnitConversionDataGridView.CurrentRow.Cells(2).Value))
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
                MainTransaction.MainDataGridView.CurrentRow.Cells(29).Value = "CASH"
                MainTransaction.MainDataGridView.CurrentRow.Cells(31).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(5).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(32).Value = MainTransaction.MarrationMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(23).Value = MainTransaction.ReferMain.Text
                ' Same immediate item master price copy as the IN case, skipped when unit
                ' conversion is on.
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
                ' Same averaged-cost update as the IN case.
                If MainTransaction.UpdateItemHead_Cost_SalesPrice_TextBox.Text = "Update Cost Price As Average Cost" Then

                    MainTransaction.MainBindingSource3.Filter = "MItemCode = '" & Convert.ToString(MainTransaction.MainDataGridView.CurrentRow.Cells(1).Value).Replace("'", "''") & "'and MVoucherMode ='" & MainTransaction.Text & "'"

                    Dim avgqty As String = 0
                    For i As Integer = 0 To MainTransaction.AvgCostingGrid.RowCount - 1 Step +1
                        avgqty += MainTransaction.AvgCostingGrid.Rows(i).Cells(2).Value
                    Next

                    MainTransaction.avgqtytxt.Text = avgqty
                    Dim avgamt As String = 0
                    For i As Integer = 0 To MainTransaction.AvgCostingGrid.RowCount - 1 Step +1
                        avgamt += MainTransaction.AvgCostingGrid.Rows(i).Cells(4).Value
                    Next
                    MainTransaction.avgtotaltxt.Text = avgamt
                    MainTransaction.AverageCostTxt.Text = Val(MainTransaction.avgtotaltxt.Text) / Val(MainTransaction.avgqtytxt.Text)

                    MainTransaction.AverageCostTxt.Text = String.Format("{0:n2}", CDbl(MainTransaction.AverageCostTxt.Text))
                    MainTransaction.AverageCostTxt.Text = MainTransaction.AverageCostTxt.Text.Replace(",", "")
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

            ' All rows are re-summed here too, so these totals reflect every line, not only the
            ' one this tick completed.
            Dim totalamt As String = 0
            For i As Integer = 0 To MainTransaction.MainDataGridView.RowCount - 1 Step +1
                totalamt += MainTransaction.MainDataGridView.Rows(i).Cells(15).Value
            Next
            ' As in the first branch, TotalTaxTxt is refreshed from the tax cells before
            ' TotalBillAmt is set.
            Dim totaltax As String = 0
            For i As Integer = 0 To MainTransaction.MainDataGridView.RowCount - 1 Step +1
                totaltax += MainTransaction.MainDataGridView.Rows(i).Cells(9).Value
            Next
            MainTransaction.TotalTaxTxt.Text = totaltax
            MainTransaction.TotalBillAmt.Text = Val(totalamt) - Val(MainTransaction.TotalTaxTxt.Text) + Val(MainTransaction.PurBillDiscountTextBox.Text)
            ' Same net amount as the first branch: TotalBillAmt + ExtraAccBtn + tax − discount.
            MainTransaction.BillAmountNet.Text = Val(MainTransaction.TotalBillAmt.Text) + Val(MainTransaction.ExtraAccBtn.Text) + Val(MainTransaction.TotalTaxTxt.Text) - Val(MainTransaction.PurBillDiscountTextBox.Text)

            ' Same gate as the first branch: the header, ledger rows and saves happen only when
            ' COUNT matches intexlxt.
            If MainTransaction.COUNT.Text = MainTransaction.intexlxt.Text Then
                If MainTransaction.CheckBox1.Checked = True Then
                    ' Same trimming as the first branch: a grid of n rows loses its top n − 1
                    ' rows.
                    For i As Integer = 0 To MainTransaction.MainSingleDataGridView.Rows.Count - 2 Step +1
                        MainTransaction.MainSingleDataGridView.Rows.RemoveAt(0)
                    Next
                    For i As Integer = 0 To MainTransaction.LedgerMasterDataGridView.Rows.Count - 2 Step +1
                        MainTransaction.LedgerMasterDataGridView.Rows.RemoveAt(0)
                    Next
                End If

                ' As in the first branch, the header fields are written to the row AddNew has just
                ' made current.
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
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(12).Value = "CASH"
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(19).Value = MainTransaction.InWords.Text
                ' In this branch only Purchase is marked paid, with the net amount, 0 and
                ' "Settled" in cells 20 to 22. Sales Return headers leave those cells unset.
                If MainTransaction.Text = "Purchase" Then
                    MainTransaction.MainSingleDataGridView.CurrentRow.Cells(20).Value = MainTransaction.BillAmountNet.Text
                    MainTransaction.MainSingleDataGridView.CurrentRow.Cells(21).Value = "0"
                    MainTransaction.MainSingleDataGridView.CurrentRow.Cells(22).Value = "Settled"
                End If

                Dim totalqty As String = 0
                For i As Integer = 0 To MainTransaction.MainDataGridView.RowCount - 1 Step +1
                    totalqty += MainTransaction.MainDataGridView.Rows(i).Cells(3).Value
                Next
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(13).Value = totalqty
                Dim totalprofit As String = 0
                For i As Integer = 0 To MainTransaction.MainDataGridView.RowCount - 1 Step +1
                    totalprofit += MainTransaction.MainDataGridView.Rows(i).Cells(16).Value
                Next
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(14).Value = totalprofit
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(15).Value = Form1.UserLabel.Text
                ' This form's cash amount goes to cell 16, as in the first branch.
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(16).Value = Val(MopCashBillAmtTxt.Text)
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(17).Value = "0"
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(18).Value = "0"

                ' Party against the cash account with the net amount in both columns, as in the
                ' first branch. Unlike that branch, this row's cell 22 is not set to "Settled".
                MainTransaction.LedgerMasterBindingSource.AddNew()
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(1).Value = MainTransaction.VcNoMain.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(2).Value = MainTransaction.PartyMain.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(15).Value = CashAccountCombo.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(3).Value = MainTransaction.DatePicMain.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(4).Value = MainTransaction.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(5).Value = MainTransaction.VcNoMain.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(6).Value = Val(MainTransaction.BillAmountNet.Text)
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(7).Value = Val(MainTransaction.BillAmountNet.Text)
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(9).Value = MainTransaction.MarrationMain.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(10).Value = Form1.UserLabel.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(12).Value = Form1.SymbolTextBox.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(11).Value = MainTransaction.InWords.Text

                ' Cash against the party, with the columns the other way round from the first
                ' branch: 0 in column 6 and the net amount in column 7.
                MainTransaction.LedgerMasterBindingSource.AddNew()
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(1).Value = MainTransaction.VcNoMain.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(2).Value = CashAccountCombo.Text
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

                ' TittleHead against the party, also reversed: the net amount in column 6 and 0 in
                ' column 7. Across the three rows both columns still total twice the net amount.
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

                ' Same MainLastINV rule as the first branch: cell 2 is updated only when CheckBox1
                ' is unchecked.
                If MainTransaction.CheckBox1.Checked = False Then
                    MainTransaction.MainLastINVDataGridView.CurrentRow.Cells(2).Value = MainTransaction.VcNoMain.Text
                    MainTransaction.MainLastINVDataGridView.CurrentRow.Cells(29).Value = MainTransaction.VcNoMain.Text
                Else
                    MainTransaction.MainLastINVDataGridView.CurrentRow.Cells(29).Value = MainTransaction.VcNoMain.Text
                End If

                ' Same save sequence as the first branch: UpdateAll first, then an EndEdit and
                ' adapter Update for each binding source.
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
                ' The timer is stopped only once the saves above have run without error.
                CashTimer.Enabled = False
                Form1.PartyNameTempText.Text = MainTransaction.PartyMain.Text
                Form1.TempVCINVNo.Text = MainTransaction.VcNoMain.Text
                Form1.TempFormName.Text = MainTransaction.Text
                MainTransaction.InvTittleTextBox.Text = MainTransaction.Text
                MainTransaction.Validate()
                MainTransaction.InvtitleBindingSource.EndEdit()
                MainTransaction.InvtitleTableAdapter.Update(MainTransaction.RPDataDataSet)
                ' Same three print outcomes as the first branch. Any other setting leaves the form
                ' open.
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
                    ' As in the first branch, the rest of the handler keeps running after Close.
                    Me.Close()
                    QuickPrintFrm.PrintClickTimer.Enabled = True
                End If
            End If
            ' Same end-of-tick step as the first branch, with running past the last entry sent to
            ' label 19.
            On Error GoTo 19
            MainTransaction.ListBox1.SelectedIndex = MainTransaction.ListBox1.SelectedIndex + 1
19:
        End If
    End Sub
End Class
