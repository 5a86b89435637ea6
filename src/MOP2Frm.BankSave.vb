Partial Class MOP2Frm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once per timer tick and works only on MainDataGridView.CurrentRow. The form title picks
    ''' the branch: Sales, Purchase Return and Cash Memo run here, while Sales Return and Purchase
    ''' run the branch further down. For any other title the tick does nothing and the timer stays
    ''' enabled.
    ''' </summary>
    Private Sub BankTimer_Tick(sender As Object, e As EventArgs) Handles BankTimer.Tick
        ' The title is tested against five strings, so POS and Services titles also run this
        ' branch. Everything below reads MainDataGridView.CurrentRow, so the grid must have a
        ' current row when the tick fires. INOUTText then picks one of four row kinds. Any other
        ' value skips the row arithmetic but still recomputes the bill totals from whatever the
        ' cells already hold.
        If MainTransaction.Text = "Sales" Or MainTransaction.Text = "Purchase Return" Or MainTransaction.Text = "Cash Memo" Or MainTransaction.Text = "POS" Or MainTransaction.Text = "Services" Then
            ' Convert.ToString turns a Nothing or DBNull item code into an empty string, so the
            ' filter is still built and then matches only an empty ItemCode. Quotes are doubled,
            ' so a code such as AB'1 becomes 'AB''1' inside the expression. After this line the
            ' item master grid shows only that item's rows.
            MainTransaction.ItemMasterBindingSource.Filter = "ItemCode = " & "'" & Convert.ToString(MainTransaction.MainDataGridView.CurrentRow.Cells(1).Value).Replace("'", "''") & "'"
            ' The lookup is keyed on both the item code in cell 1 and the unit head in cell 4, so
            ' one item sold in two units finds a different conversion row for each. The stock
            ' columns below read the factor from cell 2 of the conversion grid's current row as it
            ' stands after this filter.
            MainTransaction.UnitConversionBindingSource.Filter = "UnitConvItemCode = " & "'" & Convert.ToString(MainTransaction.MainDataGridView.CurrentRow.Cells(1).Value).Replace("'", "''") & "'" & "and CunversionHead =" & "'" & Convert.ToString(MainTransaction.MainDataGridView.CurrentRow.Cells(4).Value).Replace("'", "''") & "'"
            ' IN rows are valued at cost from cell 5 and write inward stock to cell 17. They may
            ' also rewrite the item master's cost and price. No profit figure is set for them in
            ' cell 16.
            If MainTransaction.INOUTText.Text = "IN" Then
                ' An On Error GoTo stays in force until the next On Error statement replaces it,
                ' not just for the next line; the two at SalesInCalc reset it and turn it off.
                On Error GoTo SalesInCalc
                ' A DBNull or blank discount gives an empty or whitespace string and is set to
                ' "0", so the multiplications below get a number. If the cell holds Nothing,
                ' ToString raises, and control jumps straight to SalesInCalc without setting the
                ' default.
                If String.IsNullOrWhiteSpace(MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value.ToString()) Then
                    ' The string "0" is enough here. With late binding, the multiplications below
                    ' convert it to a number, just as they do the other text cells.
                    MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value = "0"
                End If
' Control reaches this label either by falling through or by the jump from a failing ToString, so
' the arithmetic below always runs for an IN row.
SalesInCalc:
                ' After the jump, the error is still marked active, and a new On Error statement
                ' would not catch a second error while it is. Resetting here lets later handlers
                ' in this tick take effect, such as the one set before ListBox1 advances.
                On Error GoTo -1
                ' With handling off, a cell whose text cannot be turned into a number makes the
                ' arithmetic below raise, and the tick ends with that exception instead of
                ' skipping the row.
                On Error GoTo 0
                ' Per-line figures. Quantity is cell 3, discount per unit is cell 13 and tax rate
                ' in percent is cell 7. IN rows are priced at cost (cell 5). Example: qty 4, cost
                ' 50, discount 2, tax 10 gives 4*50 - 2*4 = 192 before tax.
                MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value = (MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(5).Value) - (MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value)
                ' Tax per unit is taken on the discounted unit amount, which is why cell 14 is
                ' divided back by quantity. For 192 at qty 4 and 10%: 48 * 10 / 100 = 4.8. The row
                ' must carry a non-zero quantity because this divides by it.
                MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value = ((MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value / MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) * MainTransaction.MainDataGridView.CurrentRow.Cells(7).Value) / 100
                ' Cell 9 is the line's tax, quantity times unit tax. In the running example that
                ' is 4 * 4.8 = 19.2, and it is the figure the bill's tax total adds up.
                MainTransaction.MainDataGridView.CurrentRow.Cells(9).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value
                ' Cell 10 is the discounted unit amount plus unit tax (48 + 4.8 = 52.8). Cell 11
                ' takes the tax back off it (48), and cell 12 is the quantity times cell 10
                ' (211.2).
                MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value = (MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value / MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) + MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(11).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value - MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(12).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value
                ' Cell 15 is the line total with tax (192 + 19.2 = 211.2). Cell 15 is the column
                ' the bill total sums, and it equals cell 12 when quantity is non-zero.
                MainTransaction.MainDataGridView.CurrentRow.Cells(15).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value + MainTransaction.MainDataGridView.CurrentRow.Cells(9).Value
                ' Line discount amount: qty 4 times discount 2 gives 8.
                MainTransaction.MainDataGridView.CurrentRow.Cells(39).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value
                ' Service items skip the stock quantity columns entirely. Inward rows (IN, SRIN)
                ' write cell 17 and outward rows (OUT, PROUT) write cell 18.
                If MainTransaction.MainDataGridView.CurrentRow.Cells(28).Value <> "Service" Then
                    If MainTransaction.ItemConversionTextBox.Text = "UnitConversionEnabled" Then
                        ' With conversion on, stock moves in base units. Quantity 4 of a unit
                        ' whose factor in cell 2 is 12 records 48. Val reads a blank factor as 0,
                        ' and the row then records 0 stock.
                        MainTransaction.MainDataGridView.CurrentRow.Cells(17).Value = Val(MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) * Val(MainTransaction.UnitConversionDataGridView.CurrentRow.Cells(2).Value)
                    Else : MainTransaction.MainDataGridView.CurrentRow.Cells(17).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value
                    End If
                End If
                ' Every detail row carries its own copy of the voucher header (date, time, number,
                ' type, reference, party, tax number, employee and user), with "BANK" as the
                ' settlement mode.
                MainTransaction.MainDataGridView.CurrentRow.Cells(19).Value = MainTransaction.DatePicMain.Text
                ' The date and time go in as the pickers' display text, so the stored form follows
                ' each picker's current format.
                MainTransaction.MainDataGridView.CurrentRow.Cells(20).Value = MainTransaction.TimePicMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(21).Value = MainTransaction.VcNoMain.Text
                ' Cell 22 takes the form title. The average-cost filter below compares this same
                ' title text with MVoucherMode.
                MainTransaction.MainDataGridView.CurrentRow.Cells(22).Value = MainTransaction.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(23).Value = MainTransaction.ReferMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(24).Value = MainTransaction.PartyMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(36).Value = MainTransaction.TaxNoTXT.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(25).Value = MainTransaction.EmployeeMain.Text
                ' The user name is whatever Form1's UserLabel shows at the moment this tick runs.
                MainTransaction.MainDataGridView.CurrentRow.Cells(26).Value = Form1.UserLabel.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(29).Value = "BANK"
                ' Cell 31 records the rate the totals were built from. That is cost (cell 5) for
                ' IN and PROUT rows, and price (cell 6) for OUT and SRIN rows.
                MainTransaction.MainDataGridView.CurrentRow.Cells(31).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(5).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(32).Value = MainTransaction.MarrationMain.Text
                ' ReferMain is copied into cell 23 a second time, and both writes store the same
                ' text.
                MainTransaction.MainDataGridView.CurrentRow.Cells(23).Value = MainTransaction.ReferMain.Text
                ' This runs only when unit conversion is off. With it on, the item master's cost
                ' and sales price are left as they were.
                If MainTransaction.UpdateItemHead_Cost_SalesPrice_TextBox.Text = "Auto Update Cost & Sales Price On Save" Then
                    If MainTransaction.ItemConversionTextBox.Text <> "UnitConversionEnabled" Then
                        ' The item filter is set again so that ItemMasterDataGridView's current
                        ' row is this item when cells 6 and 7 are written. If the code has no
                        ' master row, CurrentRow is Nothing and the write raises, because error
                        ' handling is off at this point.
                        MainTransaction.ItemMasterBindingSource.Filter = "ItemCode = " & "'" & Convert.ToString(MainTransaction.MainDataGridView.CurrentRow.Cells(1).Value).Replace("'", "''") & "'"
                        ' Master cost takes the row's cost and master sales price takes the row's
                        ' price. Update is called right away for this one item, so the master
                        ' change is saved even if the bill-level save below is not reached on this
                        ' tick.
                        MainTransaction.ItemMasterDataGridView.CurrentRow.Cells(6).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(5).Value
                        MainTransaction.ItemMasterDataGridView.CurrentRow.Cells(7).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(6).Value
                        MainTransaction.Validate()
                        MainTransaction.ItemMasterBindingSource.EndEdit()
                        MainTransaction.ItemMasterTableAdapter.Update(MainTransaction.RPDataDataSet)
                    End If
                End If
                ' Both settings test the same text box, so at most one of them matches on a tick.
                ' Any other value leaves the item master alone.
                If MainTransaction.UpdateItemHead_Cost_SalesPrice_TextBox.Text = "Update Cost Price As Average Cost" Then
                    ' Narrows MainBindingSource3 to this item's rows of the same voucher type (the
                    ' form title) before the AvgCostingGrid totals are read.
                    MainTransaction.MainBindingSource3.Filter = "MItemCode = " & "'" & Convert.ToString(MainTransaction.MainDataGridView.CurrentRow.Cells(1).Value).Replace("'", "''") & "'" & "and MVoucherMode =" & "'" & MainTransaction.Text & "'"
                    ' The loops read AvgCostingGrid right after the filter is set, so the figures
                    ' come from the rows that grid shows at that point. Cell 2 is summed as
                    ' quantity and cell 4 as cost total.
                    Dim AvgQtyInt As String = 0
                    ' The running total is held as text. With Option Strict off, String + number
                    ' adds numerically, but String + String joins the two. So this sums correctly
                    ' only while the grid cells hold numbers.
                    For i As Integer = 0 To MainTransaction.AvgCostingGrid.RowCount - 1 Step +1
                        AvgQtyInt += MainTransaction.AvgCostingGrid.Rows(i).Cells(2).Value
                    Next
                    ' The quantity total is parked in avgqtytxt and the cost total in avgtotaltxt.
                    ' Both are read back through Val for the division.
                    MainTransaction.avgqtytxt.Text = AvgQtyInt

                    Dim AvgCostTotalInt As String = 0
                    For i As Integer = 0 To MainTransaction.AvgCostingGrid.RowCount - 1 Step +1
                        AvgCostTotalInt += MainTransaction.AvgCostingGrid.Rows(i).Cells(4).Value
                    Next
                    MainTransaction.avgtotaltxt.Text = AvgCostTotalInt
                    ' Average cost is total cost over total quantity. Example: quantities 10 and 5
                    ' with totals 1000 and 600 give 1600 / 15 = 106.666…, shown as 106.67. When
                    ' there are no rows, both totals are 0, and floating-point division by zero
                    ' returns a non-finite Double rather than raising.
                    MainTransaction.AverageCostTxt.Text = Val(MainTransaction.avgtotaltxt.Text) / Val(MainTransaction.avgqtytxt.Text)
                    ' The "n2" format rounds to two decimals using the current culture and adds
                    ' group separators, so 1234.5 becomes "1,234.50".
                    MainTransaction.AverageCostTxt.Text = String.Format("{0:n2}", CDbl(MainTransaction.AverageCostTxt.Text))
                    ' The separators are stripped because Val stops at the first character it
                    ' cannot read. Val("1,234.50") would give 1, while Val("1234.50") gives
                    ' 1234.5.
                    MainTransaction.AverageCostTxt.Text = MainTransaction.AverageCostTxt.Text.Replace(",", String.Empty)
                    ' The average is always computed and shown in AverageCostTxt. It reaches the
                    ' item master only when unit conversion is off.
                    If MainTransaction.ItemConversionTextBox.Text <> "UnitConversionEnabled" Then
                        MainTransaction.ItemMasterBindingSource.Filter = "ItemCode = " & "'" & Convert.ToString(MainTransaction.MainDataGridView.CurrentRow.Cells(1).Value).Replace("'", "''") & "'"
                        ' Only the cost is replaced by the average; the sales price still comes
                        ' from the row's cell 6.
                        MainTransaction.ItemMasterDataGridView.CurrentRow.Cells(6).Value = Val(MainTransaction.AverageCostTxt.Text)
                        MainTransaction.ItemMasterDataGridView.CurrentRow.Cells(7).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(6).Value
                        ' The master row is committed and saved at once, as in the auto-update
                        ' case, so it holds the average even on a tick that does not reach the
                        ' bill save.
                        MainTransaction.Validate()
                        MainTransaction.ItemMasterBindingSource.EndEdit()
                        MainTransaction.ItemMasterTableAdapter.Update(MainTransaction.RPDataDataSet)
                    End If
                End If
            End If
            ' OUT rows are priced at the sales price, set profit in cell 16 and write outward
            ' stock to cell 18. Unlike IN and PROUT rows, they write no item master cells.
            If MainTransaction.INOUTText.Text = "OUT" Then
                ' Each row kind jumps to its own label because a label name must be unique within
                ' the procedure.
                On Error GoTo SalesOutCalc
                If String.IsNullOrWhiteSpace(MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value.ToString()) Then
                    MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value = "0"
                End If
SalesOutCalc:
                On Error GoTo -1
                On Error GoTo 0
                ' OUT rows are priced at the sales price (cell 6) instead of cost. Example: qty 4,
                ' price 60, discount 2, tax 10 give 232 before tax, 5.8 tax per unit and 255.2
                ' with tax.
                MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value = (MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(6).Value) - (MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value)
                ' Unit tax is taken from the discounted price. 232 / 4 = 58, and 10 percent of
                ' that gives 5.8.
                MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value = ((MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value / MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) * MainTransaction.MainDataGridView.CurrentRow.Cells(7).Value) / 100
                ' Line tax is 4 * 5.8 = 23.2. This is what the bill's tax total picks up for this
                ' row.
                MainTransaction.MainDataGridView.CurrentRow.Cells(9).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value = (MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value / MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) + MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(11).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value - MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value
                ' Cell 12 is 4 * (58 + 5.8) = 255.2, which matches cell 15 whenever quantity is
                ' non-zero.
                MainTransaction.MainDataGridView.CurrentRow.Cells(12).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(15).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value + MainTransaction.MainDataGridView.CurrentRow.Cells(9).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(39).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value
                ' Profit is price minus cost times quantity, less the line discount, and tax is
                ' not part of it. Price 60, cost 50, quantity 4 and discount 2 give 10 * 4 - 8 =
                ' 32. A negative result is stored as it comes out.
                MainTransaction.MainDataGridView.CurrentRow.Cells(16).Value = ((MainTransaction.MainDataGridView.CurrentRow.Cells(6).Value - MainTransaction.MainDataGridView.CurrentRow.Cells(5).Value) * MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) - (MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value)
                If MainTransaction.MainDataGridView.CurrentRow.Cells(28).Value <> "Service" Then
                    If MainTransaction.ItemConversionTextBox.Text = "UnitConversionEnabled" Then
                        ' OUT rows record the outgoing quantity in cell 18, converted to base
                        ' units when conversion is on. Cell 17 is left as it was.
                        MainTransaction.MainDataGridView.CurrentRow.Cells(18).Value = Val(MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) * Val(MainTransaction.UnitConversionDataGridView.CurrentRow.Cells(2).Value)
                    Else : MainTransaction.MainDataGridView.CurrentRow.Cells(18).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value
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
                MainTransaction.MainDataGridView.CurrentRow.Cells(29).Value = "BANK"
                MainTransaction.MainDataGridView.CurrentRow.Cells(31).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(6).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(32).Value = MainTransaction.MarrationMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(23).Value = MainTransaction.ReferMain.Text
            End If
            ' SRIN rows use the sales price and profit formula like OUT rows, but add to the
            ' inward stock column 17.
            If MainTransaction.INOUTText.Text = "SRIN" Then
                ' SRIN rows write no item master cells, like OUT rows. They run through their own
                ' label, since labels must be unique in the procedure.
                On Error GoTo SalesSrinCalc
                If String.IsNullOrWhiteSpace(MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value.ToString()) Then
                    MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value = "0"
                End If
SalesSrinCalc:
                On Error GoTo -1
                On Error GoTo 0
                ' With the OUT example's figures, an SRIN row gets the same amounts (232, 5.8 and
                ' 255.2) and profit 32. Only the stock column differs.
                MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value = (MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(6).Value) - (MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value)
                MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value = ((MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value / MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) * MainTransaction.MainDataGridView.CurrentRow.Cells(7).Value) / 100
                MainTransaction.MainDataGridView.CurrentRow.Cells(9).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value = (MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value / MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) + MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(11).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value - MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(12).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(15).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value + MainTransaction.MainDataGridView.CurrentRow.Cells(9).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(39).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(16).Value = ((MainTransaction.MainDataGridView.CurrentRow.Cells(6).Value - MainTransaction.MainDataGridView.CurrentRow.Cells(5).Value) * MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) - (MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value)
                If MainTransaction.MainDataGridView.CurrentRow.Cells(28).Value <> "Service" Then
                    If MainTransaction.ItemConversionTextBox.Text = "UnitConversionEnabled" Then
                        ' Returned quantity goes to inward column 17, in base units when
                        ' conversion is on.
                        MainTransaction.MainDataGridView.CurrentRow.Cells(17).Value = Val(MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) * Val(MainTransaction.UnitConversionDataGridView.CurrentRow.Cells(2).Value)
                    Else : MainTransaction.MainDataGridView.CurrentRow.Cells(17).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value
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
                MainTransaction.MainDataGridView.CurrentRow.Cells(29).Value = "BANK"
                MainTransaction.MainDataGridView.CurrentRow.Cells(31).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(6).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(32).Value = MainTransaction.MarrationMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(23).Value = MainTransaction.ReferMain.Text
            End If
            ' PROUT rows use cost like IN rows and may update the item master. They subtract
            ' through the outward stock column 18.
            If MainTransaction.INOUTText.Text = "PROUT" Then
                ' PROUT is the only branch besides IN that can rewrite the item master. It sets no
                ' profit in cell 16.
                On Error GoTo SalesProutCalc
                If String.IsNullOrWhiteSpace(MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value.ToString()) Then
                    MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value = "0"
                End If
SalesProutCalc:
                On Error GoTo -1
                On Error GoTo 0
                ' PROUT rows are valued at cost. Quantity 4, cost 50, discount 2 and tax 10 give
                ' 192, 4.8 unit tax and 211.2 with tax, the same as an IN row.
                MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value = (MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(5).Value) - (MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value)
                MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value = ((MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value / MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) * MainTransaction.MainDataGridView.CurrentRow.Cells(7).Value) / 100
                MainTransaction.MainDataGridView.CurrentRow.Cells(9).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value = (MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value / MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) + MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(11).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value - MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(12).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(15).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value + MainTransaction.MainDataGridView.CurrentRow.Cells(9).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(39).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value
                If MainTransaction.MainDataGridView.CurrentRow.Cells(28).Value <> "Service" Then
                    If MainTransaction.ItemConversionTextBox.Text = "UnitConversionEnabled" Then
                        ' Outward stock goes to column 18, as for OUT rows.
                        MainTransaction.MainDataGridView.CurrentRow.Cells(18).Value = Val(MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) * Val(MainTransaction.UnitConversionDataGridView.CurrentRow.Cells(2).Value)
                    Else : MainTransaction.MainDataGridView.CurrentRow.Cells(18).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value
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
                MainTransaction.MainDataGridView.CurrentRow.Cells(29).Value = "BANK"
                ' Cell 31 takes the cost, because this row's amounts were built from cell 5.
                MainTransaction.MainDataGridView.CurrentRow.Cells(31).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(5).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(32).Value = MainTransaction.MarrationMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(23).Value = MainTransaction.ReferMain.Text
                ' This is the same auto-update as for IN rows. Master cost and price are copied
                ' from cells 5 and 6 and saved immediately.
                If MainTransaction.UpdateItemHead_Cost_SalesPrice_TextBox.Text = "Auto Update Cost & Sales Price On Save" Then
                    If MainTransaction.ItemConversionTextBox.Text <> "UnitConversionEnabled" Then
                        MainTransaction.ItemMasterBindingSource.Filter = "ItemCode = " & "'" & Convert.ToString(MainTransaction.MainDataGridView.CurrentRow.Cells(1).Value).Replace("'", "''") & "'"
                        MainTransaction.ItemMasterDataGridView.CurrentRow.Cells(6).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(5).Value
                        MainTransaction.ItemMasterDataGridView.CurrentRow.Cells(7).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(6).Value
                        MainTransaction.Validate()
                        MainTransaction.ItemMasterBindingSource.EndEdit()
                        MainTransaction.ItemMasterTableAdapter.Update(MainTransaction.RPDataDataSet)
                    End If
                End If

                ' The average-cost steps match the IN branch. The filter keeps only rows whose
                ' MVoucherMode equals the current title, so the average covers this voucher type
                ' alone.
                If MainTransaction.UpdateItemHead_Cost_SalesPrice_TextBox.Text = "Update Cost Price As Average Cost" Then
                    MainTransaction.MainBindingSource3.Filter = "MItemCode = " & "'" & Convert.ToString(MainTransaction.MainDataGridView.CurrentRow.Cells(1).Value).Replace("'", "''") & "'" & "and MVoucherMode =" & "'" & MainTransaction.Text & "'"
                    Dim AvgQtyInt As String = 0
                    For i As Integer = 0 To MainTransaction.AvgCostingGrid.RowCount - 1 Step +1
                        AvgQtyInt += MainTransaction.AvgCostingGrid.Rows(i).Cells(2).Value
                    Next
                    MainTransaction.avgqtytxt.Text = AvgQtyInt

                    Dim AvgCostTotalInt As String = 0
                    For i As Integer = 0 To MainTransaction.AvgCostingGrid.RowCount - 1 Step +1
                        AvgCostTotalInt += MainTransaction.AvgCostingGrid.Rows(i).Cells(4).Value
                    Next
                    MainTransaction.avgtotaltxt.Text = AvgCostTotalInt
                    MainTransaction.AverageCostTxt.Text = Val(MainTransaction.avgtotaltxt.Text) / Val(MainTransaction.avgqtytxt.Text)
                    MainTransaction.AverageCostTxt.Text = String.Format("{0:n2}", CDbl(MainTransaction.AverageCostTxt.Text))
                    MainTransaction.AverageCostTxt.Text = MainTransaction.AverageCostTxt.Text.Replace(",", String.Empty)
                    If MainTransaction.ItemConversionTextBox.Text <> "UnitConversionEnabled" Then
                        MainTransaction.ItemMasterBindingSource.Filter = "ItemCode = " & "'" & Convert.ToString(MainTransaction.MainDataGridView.CurrentRow.Cells(1).Value).Replace("'", "''") & "'"
                        MainTransaction.ItemMasterDataGridView.CurrentRow.Cells(6).Value = Val(MainTransaction.AverageCostTxt.Text)
                        MainTransaction.ItemMasterDataGridView.CurrentRow.Cells(7).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(6).Value
                        MainTransaction.Validate()
                        MainTransaction.ItemMasterBindingSource.EndEdit()
                        MainTransaction.ItemMasterTableAdapter.Update(MainTransaction.RPDataDataSet)
                    End If
                End If

            End If
            '----------------------Total Calculation Start---------------------
            Dim TotalInt As String = 0
            ' The cell 15 values summed here are products computed above, so they are numbers and
            ' the text accumulator adds them numerically.
            For i As Integer = 0 To MainTransaction.MainDataGridView.RowCount - 1 Step +1
                ' Only the current row was recomputed on this tick. This sum therefore adds its
                ' fresh cell 15 to the values the other rows received on earlier ticks.
                TotalInt += MainTransaction.MainDataGridView.Rows(i).Cells(15).Value
            Next
            Dim TaxTotalint As String = 0
            For i As Integer = 0 To MainTransaction.MainDataGridView.RowCount - 1 Step +1
                ' Cell 9 holds each line's tax, so TaxTotalint is the bill's tax, 23.2 for the
                ' single OUT row of the example.
                TaxTotalint += MainTransaction.MainDataGridView.Rows(i).Cells(9).Value
            Next
            MainTransaction.TotalTaxTxt.Text = TaxTotalint
            ' Gross is the with-tax total less tax, plus the bill discount. One OUT row of 255.2
            ' with 23.2 tax and a bill discount of 5 gives 255.2 - 23.2 + 5 = 237.
            MainTransaction.TotalBillAmt.Text = Val(TotalInt) - Val(MainTransaction.TotalTaxTxt.Text) + Val(MainTransaction.PurBillDiscountTextBox.Text)
            ' Net adds the extra charges read from ExtraAccBtn's caption and the tax back, then
            ' takes off the bill discount: 237 + 0 + 23.2 - 5 = 255.2. Val turns a non-numeric
            ' caption into 0.
            MainTransaction.BillAmountNet.Text = Val(MainTransaction.TotalBillAmt.Text) + Val(MainTransaction.ExtraAccBtn.Text) + Val(MainTransaction.TotalTaxTxt.Text) - Val(MainTransaction.PurBillDiscountTextBox.Text)
            ' The two texts are compared as strings, so "5" and "05" do not match. On ticks where
            ' they differ, only the current row and the totals are refreshed, and the tick moves
            ' straight on to advancing ListBox1.
            If MainTransaction.COUNT.Text = MainTransaction.intexlxt.Text Then
                ' When CheckBox1 is ticked, the bill and ledger grids are cut down to their last
                ' row before the new rows are added.
                If MainTransaction.CheckBox1.Checked = True Then
                    ' Removes Count - 1 rows from the top, always leaving the last grid row in
                    ' place. It does nothing when the grid shows one row or none.
                    For i As Integer = 0 To MainTransaction.MainSingleDataGridView.Rows.Count - 2 Step 1
                        ' The loop bounds are fixed when the loop starts, and each pass removes
                        ' whatever row is now at the top. With 4 rows, i runs 0 to 2, three rows
                        ' go and the fourth stays.
                        MainTransaction.MainSingleDataGridView.Rows.RemoveAt(0)
                    Next
                    For i As Integer = 0 To MainTransaction.LedgerMasterDataGridView.Rows.Count - 2 Step 1

                        ' If either grid is bound to a DataView, each removal marks the underlying
                        ' DataRow deleted, and the Update calls further down send those deletions
                        ' to the database.
                        MainTransaction.LedgerMasterDataGridView.Rows.RemoveAt(0)
                    Next
                End If

                ' The cell writes that follow rely on AddNew making the new row current, so
                ' CurrentRow is the row just added.
                MainTransaction.MainSingleBindingSource.AddNew()
                ' The bill row copies header controls as text. Its figures are the ones just
                ' computed into TotalTaxTxt, TotalBillAmt and BillAmountNet, so the totals above
                ' must run before this point.
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(0).Value = MainTransaction.VcNoMain.Text
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(1).Value = MainTransaction.ReferMain.Text
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(2).Value = MainTransaction.DatePicMain.Text
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(3).Value = MainTransaction.TimePicMain.Text
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(4).Value = MainTransaction.PartyMain.Text
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(23).Value = MainTransaction.TaxNoTXT.Text
                ' Cell 25 gets the gross, 237 in the example, and cell 26 gets the bill discount,
                ' 5.
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(25).Value = MainTransaction.TotalBillAmt.Text
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(26).Value = MainTransaction.PurBillDiscountTextBox.Text
                ' Cell 27 is gross less bill discount. With the figures above: 237 - 5 = 232.
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(27).Value = Val(MainTransaction.TotalBillAmt.Text) - Val(MainTransaction.PurBillDiscountTextBox.Text)
                ' Cell 28 gets the tax, 23.2, and cell 29 the net, 255.2, in the example.
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(28).Value = MainTransaction.TotalTaxTxt.Text
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(29).Value = MainTransaction.BillAmountNet.Text
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(5).Value = MainTransaction.Text
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(6).Value = MainTransaction.EmployeeMain.Text
                ' Cell 38 takes the discount percent that OKbtn on the ledger form places in
                ' DiscPerTxt when a customer or supplier is picked.
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(38).Value = MainTransaction.DiscPerTxt.Text
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(7).Value = MainTransaction.MarrationMain.Text
                ' Cells 8 to 11 repeat the tax, gross, discount and net already stored in cells
                ' 28, 25, 26 and 29.
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(8).Value = MainTransaction.TotalTaxTxt.Text
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(9).Value = MainTransaction.TotalBillAmt.Text
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(10).Value = MainTransaction.PurBillDiscountTextBox.Text
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(11).Value = MainTransaction.BillAmountNet.Text
                ' Cell 12 records the bank mode for the whole bill, matching the "BANK" written
                ' into cell 29 of each detail row.
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(12).Value = "BANK"
                ' InWords is copied as shown and not recomputed here, so it holds whatever that
                ' control showed when the tick ran.
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(19).Value = MainTransaction.InWords.Text
                ' Only Sales and Cash Memo are marked fully paid, with the net as paid amount, "0"
                ' balance and "Settled". A Purchase Return leaves those three cells as AddNew
                ' created them.
                If MainTransaction.Text = "Sales" Or MainTransaction.Text = "Cash Memo" Then
                    MainTransaction.MainSingleDataGridView.CurrentRow.Cells(20).Value = MainTransaction.BillAmountNet.Text
                    MainTransaction.MainSingleDataGridView.CurrentRow.Cells(21).Value = "0"
                    MainTransaction.MainSingleDataGridView.CurrentRow.Cells(22).Value = "Settled"
                End If
                ' Cell 13 of the bill gets the total quantity over all detail rows. Cell 14, next,
                ' gets the total of profit column 16.
                Dim MainTotalINTT As String = 0
                For i As Integer = 0 To MainTransaction.MainDataGridView.RowCount - 1 Step +1
                    ' Total quantity over every detail row. Rows of 4 and 3 give 7.
                    MainTotalINTT += MainTransaction.MainDataGridView.Rows(i).Cells(3).Value
                Next
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(13).Value = MainTotalINTT
                Dim MainTotalgetqtyINT As String = 0
                For i As Integer = 0 To MainTransaction.MainDataGridView.RowCount - 1 Step +1
                    ' This sums profit column 16 across all rows. In this method only OUT and SRIN
                    ' rows set cell 16, so IN and PROUT rows add whatever their cell already
                    ' holds.
                    MainTotalgetqtyINT += MainTransaction.MainDataGridView.Rows(i).Cells(16).Value
                Next
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(14).Value = MainTotalgetqtyINT
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(15).Value = Form1.UserLabel.Text
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(16).Value = "0"
                ' Cell 17 takes the amount typed on this bank form. Cells 16 and 18 are stored as
                ' "0".
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(17).Value = Val(MOPBillAmtBank.Text)
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(18).Value = "0"

                ' The three ledger rows that follow all carry the voucher number and net amount.
                ' Cell 15 of each row names the counter account: the party row points at the bank,
                ' and the bank and title-head rows point at the party.
                MainTransaction.LedgerMasterBindingSource.AddNew()
                ' Cells 1 and 5 both carry the voucher number on every ledger row written here.
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(1).Value = MainTransaction.VcNoMain.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(2).Value = MainTransaction.PartyMain.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(15).Value = MopBankCombo.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(3).Value = MainTransaction.DatePicMain.Text
                ' Cell 4 takes the voucher type, so all three ledger rows can be traced back to
                ' this title.
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(4).Value = MainTransaction.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(5).Value = MainTransaction.VcNoMain.Text
                ' The party row has the net in both cells 6 and 7, and it is the only ledger row
                ' marked "Settled".
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(6).Value = Val(MainTransaction.BillAmountNet.Text)
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(7).Value = Val(MainTransaction.BillAmountNet.Text)
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(9).Value = MainTransaction.MarrationMain.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(10).Value = Form1.UserLabel.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(12).Value = Form1.SymbolTextBox.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(11).Value = MainTransaction.InWords.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(22).Value = "Settled"

                ' Each AddNew makes a fresh row current. The writes that follow land on the bank
                ' row and leave the party row as it was filled.
                MainTransaction.LedgerMasterBindingSource.AddNew()
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(1).Value = MainTransaction.VcNoMain.Text
                ' The bank account name comes from MopBankCombo on this form. The same text is the
                ' counter account of the party row above.
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(2).Value = MopBankCombo.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(15).Value = MainTransaction.PartyMain.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(3).Value = MainTransaction.DatePicMain.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(4).Value = MainTransaction.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(5).Value = MainTransaction.VcNoMain.Text
                ' The bank row carries the net in cell 6 and the title-head row below carries it
                ' in cell 7. The Purchase branch swaps these two cells.
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(6).Value = Val(MainTransaction.BillAmountNet.Text)
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(7).Value = "0"
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(9).Value = MainTransaction.MarrationMain.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(10).Value = Form1.UserLabel.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(12).Value = Form1.SymbolTextBox.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(11).Value = MainTransaction.InWords.Text

                MainTransaction.LedgerMasterBindingSource.AddNew()
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(1).Value = MainTransaction.VcNoMain.Text
                ' The third row posts to the account named by the transaction form's TittleHead,
                ' with the party as counter account. In the example the bank row shows 255.2 in
                ' cell 6 and this row shows 255.2 in cell 7, so the pair balances.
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

                ' Cell 2 of the last-invoice row is written only when CheckBox1 is clear. Cell 29
                ' is written either way.
                If MainTransaction.CheckBox1.Checked = False Then
                    MainTransaction.MainLastINVDataGridView.CurrentRow.Cells(2).Value = MainTransaction.VcNoMain.Text
                    MainTransaction.MainLastINVDataGridView.CurrentRow.Cells(29).Value = MainTransaction.VcNoMain.Text
                Else
                    MainTransaction.MainLastINVDataGridView.CurrentRow.Cells(29).Value = MainTransaction.VcNoMain.Text
                End If
                ' Validate pushes the focused control's value into its binding, and EndEdit
                ' commits each binding source's pending row. This must happen before Update,
                ' because a row still in edit keeps its changes as proposed values that Update
                ' does not send.
                MainTransaction.Validate()
                MainTransaction.MainBindingSource.EndEdit()
                ' UpdateAll goes first. The per-adapter calls that follow each come after their
                ' own binding source's EndEdit, so rows still being edited through those sources
                ' are committed as well.
                MainTransaction.TableAdapterManager.UpdateAll(MainTransaction.RPDataDataSet)

                ' The item master is saved again after UpdateAll. Rows already sent by the
                ' immediate updates earlier in the tick have no pending changes left, so only
                ' remaining edits go out.
                MainTransaction.Validate()
                MainTransaction.ItemMasterBindingSource.EndEdit()
                MainTransaction.ItemMasterTableAdapter.Update(MainTransaction.RPDataDataSet)

                MainTransaction.Validate()
                MainTransaction.MainLastINVBindingSource.EndEdit()
                ' This saves the last-invoice row whose cells 2 and 29 were set just above.
                MainTransaction.MainLastINVTableAdapter.Update(MainTransaction.RPDataDataSet)

                MainTransaction.Validate()
                MainTransaction.MainSingleBindingSource.EndEdit()
                ' The bill header row created by AddNew is committed and saved here.
                MainTransaction.MainSingleTableAdapter.Update(MainTransaction.RPDataDataSet)

                MainTransaction.Validate()
                MainTransaction.LedgerMasterBindingSource.EndEdit()
                ' The three ledger rows added above are committed and saved here.
                MainTransaction.LedgerMasterTableAdapter.Update(MainTransaction.RPDataDataSet)

                ' LedgerMasterTableAdapter is called a second time after
                ' LedgerMasterBindingSource1 commits its own pending edit.
                MainTransaction.Validate()
                MainTransaction.LedgerMasterBindingSource1.EndEdit()
                MainTransaction.LedgerMasterTableAdapter.Update(MainTransaction.RPDataDataSet)

                ' MainSingleTableAdapter likewise runs again after MainSingleBindingSource2
                ' commits.
                MainTransaction.Validate()
                MainTransaction.MainSingleBindingSource2.EndEdit()
                MainTransaction.MainSingleTableAdapter.Update(MainTransaction.RPDataDataSet)

                MainTransaction.Validate()
                MainTransaction.MainBindingSource4.EndEdit()
                ' Detail rows edited through MainBindingSource4 are committed last and saved
                ' through MainTableAdapter.
                MainTransaction.MainTableAdapter.Update(MainTransaction.RPDataDataSet)

                ' Stops further ticks once the bill is saved. Disabling the timer does not end
                ' this tick; the remaining lines still run.
                BankTimer.Enabled = False
                ' The party, invoice number and voucher type are stored on Form1 before any print
                ' form is opened below.
                Form1.PartyNameTempText.Text = MainTransaction.PartyMain.Text
                Form1.TempVCINVNo.Text = MainTransaction.VcNoMain.Text
                Form1.TempFormName.Text = MainTransaction.Text

                ' The current voucher type is saved as the invoice title.
                MainTransaction.InvTittleTextBox.Text = MainTransaction.Text
                ' Validate pushes the title text just set into its binding, and EndEdit commits
                ' it, before InvtitleTableAdapter saves the row.
                MainTransaction.Validate()
                MainTransaction.InvtitleBindingSource.EndEdit()
                MainTransaction.InvtitleTableAdapter.Update(MainTransaction.RPDataDataSet)

                ' The three print settings are checked separately. For any other value of
                ' PrintPreviewOnSaveTextBox, the bill is saved but this form stays open and no
                ' refresh is started.
                If MainTransaction.PrintPreviewOnSaveTextBox.Text = "Show Print Preview After Save" Then
                    ' The preview opens as an MDI child of Form1 before this payment form closes.
                    PurchasePrintFrm.MdiParent = Form1
                    PurchasePrintFrm.Show()
                    Me.Close()
                End If

                ' This form closes first. Then the transaction form's RefreshTimer is enabled, so
                ' its refresh runs on a later tick of that timer, after this handler returns.
                If MainTransaction.PrintPreviewOnSaveTextBox.Text = "Save Without Print" Then
                    Me.Close()
                    MainTransaction.RefreshTimer.Enabled = True
                End If
                If MainTransaction.PrintPreviewOnSaveTextBox.Text = "Quick Invoice Roll Print 1" Then
                    QuickPrintFrm.MdiParent = Form1
                    QuickPrintFrm.Show()
                    ' The invoice number is filled in before PrintClickTimer is enabled. A timer
                    ' tick is dispatched through the message loop, so it cannot fire until this
                    ' handler returns.
                    QuickPrintFrm.INVTxt.Text = MainTransaction.VcNoMain.Text
                    ' This form closes before the print timer is enabled. The timer belongs to
                    ' QuickPrintFrm, so closing this form does not stop it.
                    Me.Close()
                    QuickPrintFrm.PrintClickTimer.Enabled = True
                End If
            End If
            ' Moving ListBox1 past its last item raises an error. This handler, which replaces the
            ' earlier one, turns that into a jump to the end of the branch so the tick ends
            ' without a message.
            On Error GoTo SalesNextDone
            ' This runs on every tick of the branch, including the one that saved the bill. With
            ' nothing selected the index is -1 and becomes 0, which selects the first entry.
            ' Otherwise it moves one step, for example from 2 to 3.
            MainTransaction.ListBox1.SelectedIndex = MainTransaction.ListBox1.SelectedIndex + 1
' Both the normal path and the jump arrive here. The handler set above stays armed for the rest of
' the procedure, but the title cannot also match the second branch, so the tick ends.
SalesNextDone:
        End If
        ' Same line, total, save and print sequence as the branch above, for Sales Return and
        ' Purchase titles. Only the settled marking and the ledger amounts differ.
        If MainTransaction.Text = "Sales Return" Or MainTransaction.Text = "Purchase" Then
            ' Sales Return and Purchase titles run the same per-row steps as the first branch.
            ' These filters likewise narrow the item master and unit conversion grids to the row's
            ' item and unit.
            MainTransaction.ItemMasterBindingSource.Filter = "ItemCode = " & "'" & Convert.ToString(MainTransaction.MainDataGridView.CurrentRow.Cells(1).Value).Replace("'", "''") & "'"
            MainTransaction.UnitConversionBindingSource.Filter = "UnitConvItemCode = " & "'" & Convert.ToString(MainTransaction.MainDataGridView.CurrentRow.Cells(1).Value).Replace("'", "''") & "'" & "and CunversionHead =" & "'" & Convert.ToString(MainTransaction.MainDataGridView.CurrentRow.Cells(4).Value).Replace("'", "''") & "'"
            ' IN rows in this branch are valued at cost, write inward stock to cell 17 and may
            ' update the item master. Their figures follow the first branch's IN example: 192, 4.8
            ' and 211.2.
            If MainTransaction.INOUTText.Text = "IN" Then
                ' The handler jumps to PurchaseInCalc on a Nothing discount cell, exactly as in
                ' the sales branch.
                On Error GoTo PurchaseInCalc
                If String.IsNullOrWhiteSpace(MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value.ToString()) Then
                    MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value = "0"
                End If
' The normal path and the jump both continue from here into the arithmetic.
PurchaseInCalc:
                On Error GoTo -1
                ' This clears the active-error state left by a jump, so later handlers in this
                ' tick can take effect, such as the one before ListBox1 advances.
                On Error GoTo 0
                MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value = (MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(5).Value) - (MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value)
                MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value = ((MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value / MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) * MainTransaction.MainDataGridView.CurrentRow.Cells(7).Value) / 100
                MainTransaction.MainDataGridView.CurrentRow.Cells(9).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value = (MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value / MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) + MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(11).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value - MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(12).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(15).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value + MainTransaction.MainDataGridView.CurrentRow.Cells(9).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(39).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value
                If MainTransaction.MainDataGridView.CurrentRow.Cells(28).Value <> "Service" Then
                    If MainTransaction.ItemConversionTextBox.Text = "UnitConversionEnabled" Then
                        ' Stock is stored in base units, quantity times conversion factor, for
                        ' example 4 * 12 = 48.
                        MainTransaction.MainDataGridView.CurrentRow.Cells(17).Value = Val(MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) * Val(MainTransaction.UnitConversionDataGridView.CurrentRow.Cells(2).Value)
                    Else : MainTransaction.MainDataGridView.CurrentRow.Cells(17).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value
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
                MainTransaction.MainDataGridView.CurrentRow.Cells(29).Value = "BANK"
                ' Cost from cell 5 is recorded as the rate for IN rows.
                MainTransaction.MainDataGridView.CurrentRow.Cells(31).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(5).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(32).Value = MainTransaction.MarrationMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(23).Value = MainTransaction.ReferMain.Text
                ' As in the sales branch, the item master takes the row's cost and price only when
                ' unit conversion is off, and it is saved immediately.
                If MainTransaction.UpdateItemHead_Cost_SalesPrice_TextBox.Text = "Auto Update Cost & Sales Price On Save" Then
                    If MainTransaction.ItemConversionTextBox.Text <> "UnitConversionEnabled" Then
                        MainTransaction.ItemMasterBindingSource.Filter = "ItemCode = " & "'" & Convert.ToString(MainTransaction.MainDataGridView.CurrentRow.Cells(1).Value).Replace("'", "''") & "'"
                        MainTransaction.ItemMasterDataGridView.CurrentRow.Cells(6).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(5).Value
                        MainTransaction.ItemMasterDataGridView.CurrentRow.Cells(7).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(6).Value
                        MainTransaction.Validate()
                        MainTransaction.ItemMasterBindingSource.EndEdit()
                        MainTransaction.ItemMasterTableAdapter.Update(MainTransaction.RPDataDataSet)
                    End If
                End If
                ' The average-cost update follows the first branch. The MVoucherMode filter uses
                ' the current title, so a Purchase voucher averages over Purchase rows only.
                If MainTransaction.UpdateItemHead_Cost_SalesPrice_TextBox.Text = "Update Cost Price As Average Cost" Then
                    MainTransaction.MainBindingSource3.Filter = "MItemCode = " & "'" & Convert.ToString(MainTransaction.MainDataGridView.CurrentRow.Cells(1).Value).Replace("'", "''") & "'" & "and MVoucherMode =" & "'" & MainTransaction.Text & "'"
                    Dim AvgQtyInt As String = 0
                    For i As Integer = 0 To MainTransaction.AvgCostingGrid.RowCount - 1 Step +1
                        AvgQtyInt += MainTransaction.AvgCostingGrid.Rows(i).Cells(2).Value
                    Next
                    MainTransaction.avgqtytxt.Text = AvgQtyInt

                    Dim AvgCostTotalInt As String = 0
                    For i As Integer = 0 To MainTransaction.AvgCostingGrid.RowCount - 1 Step +1
                        AvgCostTotalInt += MainTransaction.AvgCostingGrid.Rows(i).Cells(4).Value
                    Next
                    MainTransaction.avgtotaltxt.Text = AvgCostTotalInt
                    ' A total of 2500 over quantity 20 gives 125, which the next two lines turn
                    ' into "125.00".
                    MainTransaction.AverageCostTxt.Text = Val(MainTransaction.avgtotaltxt.Text) / Val(MainTransaction.avgqtytxt.Text)
                    MainTransaction.AverageCostTxt.Text = String.Format("{0:n2}", CDbl(MainTransaction.AverageCostTxt.Text))
                    MainTransaction.AverageCostTxt.Text = MainTransaction.AverageCostTxt.Text.Replace(",", String.Empty)
                    If MainTransaction.ItemConversionTextBox.Text <> "UnitConversionEnabled" Then
                        MainTransaction.ItemMasterBindingSource.Filter = "ItemCode = " & "'" & Convert.ToString(MainTransaction.MainDataGridView.CurrentRow.Cells(1).Value).Replace("'", "''") & "'"
                        ' Val reads "125.00" as 125, so the master cost takes the rounded average.
                        MainTransaction.ItemMasterDataGridView.CurrentRow.Cells(6).Value = Val(MainTransaction.AverageCostTxt.Text)
                        MainTransaction.ItemMasterDataGridView.CurrentRow.Cells(7).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(6).Value
                        MainTransaction.Validate()
                        MainTransaction.ItemMasterBindingSource.EndEdit()
                        MainTransaction.ItemMasterTableAdapter.Update(MainTransaction.RPDataDataSet)
                    End If
                End If
            End If
            ' OUT rows here also use the sales price, set profit in cell 16, write outward stock
            ' to cell 18 and write no item master cells.
            If MainTransaction.INOUTText.Text = "OUT" Then
                On Error GoTo PurchaseOutCalc
                If String.IsNullOrWhiteSpace(MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value.ToString()) Then
                    MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value = "0"
                End If
PurchaseOutCalc:
                On Error GoTo -1
                On Error GoTo 0
                ' OUT rows use the sales price (cell 6) and also set profit in cell 16.
                MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value = (MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(6).Value) - (MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value)
                ' Unit tax is (232 / 4) * 10 / 100 = 5.8 for quantity 4, price 60, discount 2 and
                ' tax 10.
                MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value = ((MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value / MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) * MainTransaction.MainDataGridView.CurrentRow.Cells(7).Value) / 100
                MainTransaction.MainDataGridView.CurrentRow.Cells(9).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value = (MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value / MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) + MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(11).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value - MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(12).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(15).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value + MainTransaction.MainDataGridView.CurrentRow.Cells(9).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(39).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value
                ' Profit again leaves tax out. Price 60 and cost 50 on a quantity 4 line with
                ' discount 2 give 32.
                MainTransaction.MainDataGridView.CurrentRow.Cells(16).Value = ((MainTransaction.MainDataGridView.CurrentRow.Cells(6).Value - MainTransaction.MainDataGridView.CurrentRow.Cells(5).Value) * MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) - (MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value)
                If MainTransaction.MainDataGridView.CurrentRow.Cells(28).Value <> "Service" Then
                    If MainTransaction.ItemConversionTextBox.Text = "UnitConversionEnabled" Then
                        ' The outward base-unit quantity goes into cell 18.
                        MainTransaction.MainDataGridView.CurrentRow.Cells(18).Value = Val(MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) * Val(MainTransaction.UnitConversionDataGridView.CurrentRow.Cells(2).Value)
                    Else : MainTransaction.MainDataGridView.CurrentRow.Cells(18).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value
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
                MainTransaction.MainDataGridView.CurrentRow.Cells(29).Value = "BANK"
                ' The sales price is recorded as the rate for OUT rows.
                MainTransaction.MainDataGridView.CurrentRow.Cells(31).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(6).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(32).Value = MainTransaction.MarrationMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(23).Value = MainTransaction.ReferMain.Text
            End If
            ' SRIN rows mirror OUT rows for price and profit, but write the inward stock column
            ' 17.
            If MainTransaction.INOUTText.Text = "SRIN" Then
                ' SRIN rows here take price-based amounts and profit, write inward stock to cell
                ' 17 and write no item master cells.
                On Error GoTo PurchaseSrinCalc
                If String.IsNullOrWhiteSpace(MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value.ToString()) Then
                    MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value = "0"
                End If
PurchaseSrinCalc:
                On Error GoTo -1
                On Error GoTo 0
                MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value = (MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(6).Value) - (MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value)
                MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value = ((MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value / MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) * MainTransaction.MainDataGridView.CurrentRow.Cells(7).Value) / 100
                MainTransaction.MainDataGridView.CurrentRow.Cells(9).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value = (MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value / MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) + MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(11).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value - MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(12).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(15).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value + MainTransaction.MainDataGridView.CurrentRow.Cells(9).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(39).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(16).Value = ((MainTransaction.MainDataGridView.CurrentRow.Cells(6).Value - MainTransaction.MainDataGridView.CurrentRow.Cells(5).Value) * MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) - (MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value)
                If MainTransaction.MainDataGridView.CurrentRow.Cells(28).Value <> "Service" Then
                    If MainTransaction.ItemConversionTextBox.Text = "UnitConversionEnabled" Then
                        ' The inward base-unit quantity goes into cell 17.
                        MainTransaction.MainDataGridView.CurrentRow.Cells(17).Value = Val(MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) * Val(MainTransaction.UnitConversionDataGridView.CurrentRow.Cells(2).Value)
                    Else : MainTransaction.MainDataGridView.CurrentRow.Cells(17).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value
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
                MainTransaction.MainDataGridView.CurrentRow.Cells(29).Value = "BANK"
                MainTransaction.MainDataGridView.CurrentRow.Cells(31).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(6).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(32).Value = MainTransaction.MarrationMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(23).Value = MainTransaction.ReferMain.Text
            End If
            ' PROUT rows use cost like IN rows and write the outward stock column 18.
            If MainTransaction.INOUTText.Text = "PROUT" Then
                ' PROUT rows here take cost-based amounts, write outward stock to cell 18 and set
                ' no profit in cell 16. They can update the item master in the same way as IN
                ' rows.
                On Error GoTo PurchaseProutCalc
                If String.IsNullOrWhiteSpace(MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value.ToString()) Then
                    MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value = "0"
                End If
PurchaseProutCalc:
                On Error GoTo -1
                On Error GoTo 0
                MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value = (MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(5).Value) - (MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value)
                MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value = ((MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value / MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) * MainTransaction.MainDataGridView.CurrentRow.Cells(7).Value) / 100
                MainTransaction.MainDataGridView.CurrentRow.Cells(9).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value = (MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value / MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) + MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(11).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value - MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(12).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(15).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value + MainTransaction.MainDataGridView.CurrentRow.Cells(9).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(39).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value
                If MainTransaction.MainDataGridView.CurrentRow.Cells(28).Value <> "Service" Then
                    If MainTransaction.ItemConversionTextBox.Text = "UnitConversionEnabled" Then
                        MainTransaction.MainDataGridView.CurrentRow.Cells(18).Value = Val(MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) * Val(MainTransaction.UnitConversionDataGridView.CurrentRow.Cells(2).Value)
                    Else : MainTransaction.MainDataGridView.CurrentRow.Cells(18).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value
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
                MainTransaction.MainDataGridView.CurrentRow.Cells(29).Value = "BANK"
                MainTransaction.MainDataGridView.CurrentRow.Cells(31).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(5).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(32).Value = MainTransaction.MarrationMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(23).Value = MainTransaction.ReferMain.Text
                If MainTransaction.UpdateItemHead_Cost_SalesPrice_TextBox.Text = "Auto Update Cost & Sales Price On Save" Then
                    If MainTransaction.ItemConversionTextBox.Text <> "UnitConversionEnabled" Then
                        MainTransaction.ItemMasterBindingSource.Filter = "ItemCode = " & "'" & Convert.ToString(MainTransaction.MainDataGridView.CurrentRow.Cells(1).Value).Replace("'", "''") & "'"
                        MainTransaction.ItemMasterDataGridView.CurrentRow.Cells(6).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(5).Value
                        MainTransaction.ItemMasterDataGridView.CurrentRow.Cells(7).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(6).Value
                        MainTransaction.Validate()
                        MainTransaction.ItemMasterBindingSource.EndEdit()
                        MainTransaction.ItemMasterTableAdapter.Update(MainTransaction.RPDataDataSet)
                    End If
                End If
                ' The average-cost update is identical to the one in this branch's IN rows.
                If MainTransaction.UpdateItemHead_Cost_SalesPrice_TextBox.Text = "Update Cost Price As Average Cost" Then
                    MainTransaction.MainBindingSource3.Filter = "MItemCode = " & "'" & Convert.ToString(MainTransaction.MainDataGridView.CurrentRow.Cells(1).Value).Replace("'", "''") & "'" & "and MVoucherMode =" & "'" & MainTransaction.Text & "'"
                    Dim AvgQtyInt As String = 0
                    For i As Integer = 0 To MainTransaction.AvgCostingGrid.RowCount - 1 Step +1
                        AvgQtyInt += MainTransaction.AvgCostingGrid.Rows(i).Cells(2).Value
                    Next
                    MainTransaction.avgqtytxt.Text = AvgQtyInt

                    Dim AvgCostTotalInt As String = 0
                    For i As Integer = 0 To MainTransaction.AvgCostingGrid.RowCount - 1 Step +1
                        AvgCostTotalInt += MainTransaction.AvgCostingGrid.Rows(i).Cells(4).Value
                    Next
                    MainTransaction.avgtotaltxt.Text = AvgCostTotalInt
                    MainTransaction.AverageCostTxt.Text = Val(MainTransaction.avgtotaltxt.Text) / Val(MainTransaction.avgqtytxt.Text)
                    MainTransaction.AverageCostTxt.Text = String.Format("{0:n2}", CDbl(MainTransaction.AverageCostTxt.Text))
                    MainTransaction.AverageCostTxt.Text = MainTransaction.AverageCostTxt.Text.Replace(",", String.Empty)
                    If MainTransaction.ItemConversionTextBox.Text <> "UnitConversionEnabled" Then
                        MainTransaction.ItemMasterBindingSource.Filter = "ItemCode = " & "'" & Convert.ToString(MainTransaction.MainDataGridView.CurrentRow.Cells(1).Value).Replace("'", "''") & "'"
                        MainTransaction.ItemMasterDataGridView.CurrentRow.Cells(6).Value = Val(MainTransaction.AverageCostTxt.Text)
                        MainTransaction.ItemMasterDataGridView.CurrentRow.Cells(7).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(6).Value
                        MainTransaction.Validate()
                        MainTransaction.ItemMasterBindingSource.EndEdit()
                        MainTransaction.ItemMasterTableAdapter.Update(MainTransaction.RPDataDataSet)
                    End If
                End If
            End If
            '----------------------Total Calculation Start---------------------
            Dim TotalInt As String = 0
            For i As Integer = 0 To MainTransaction.MainDataGridView.RowCount - 1 Step +1
                ' This sums cell 15 over all rows. One IN row of 211.2 and one PROUT row of 211.2
                ' give 422.4.
                TotalInt += MainTransaction.MainDataGridView.Rows(i).Cells(15).Value
            Next
            Dim TaxTotalint As String = 0
            For i As Integer = 0 To MainTransaction.MainDataGridView.RowCount - 1 Step +1
                ' The tax total for those two rows is 19.2 + 19.2 = 38.4.
                TaxTotalint += MainTransaction.MainDataGridView.Rows(i).Cells(9).Value
            Next
            MainTransaction.TotalTaxTxt.Text = TaxTotalint
            ' Gross is 422.4 - 38.4 + 0 = 384 with no bill discount.
            MainTransaction.TotalBillAmt.Text = Val(TotalInt) - Val(MainTransaction.TotalTaxTxt.Text) + Val(MainTransaction.PurBillDiscountTextBox.Text)
            ' Net is 384 + 0 + 38.4 - 0 = 422.4 when ExtraAccBtn's caption reads as 0.
            MainTransaction.BillAmountNet.Text = Val(MainTransaction.TotalBillAmt.Text) + Val(MainTransaction.ExtraAccBtn.Text) + Val(MainTransaction.TotalTaxTxt.Text) - Val(MainTransaction.PurBillDiscountTextBox.Text)
            ' The bill-level save runs only when COUNT equals intexlxt.
            If MainTransaction.COUNT.Text = MainTransaction.intexlxt.Text Then
                If MainTransaction.CheckBox1.Checked = True Then
                    ' Leaves the last row of each grid in place, removing Count - 1 rows from the
                    ' top.
                    For i As Integer = 0 To MainTransaction.MainSingleDataGridView.Rows.Count - 2 Step 1
                        ' Each pass removes the current top row. With 3 rows, two are removed and
                        ' the last stays.
                        MainTransaction.MainSingleDataGridView.Rows.RemoveAt(0)
                    Next
                    For i As Integer = 0 To MainTransaction.LedgerMasterDataGridView.Rows.Count - 2 Step 1

                        MainTransaction.LedgerMasterDataGridView.Rows.RemoveAt(0)
                    Next
                End If

                ' AddNew makes the new bill row current, so the writes below fill it rather than a
                ' row left over from the trim.
                MainTransaction.MainSingleBindingSource.AddNew()
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(0).Value = MainTransaction.VcNoMain.Text
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(1).Value = MainTransaction.ReferMain.Text
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(2).Value = MainTransaction.DatePicMain.Text
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(3).Value = MainTransaction.TimePicMain.Text
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(4).Value = MainTransaction.PartyMain.Text
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(23).Value = MainTransaction.TaxNoTXT.Text
                ' Cells 25 to 27 take the gross, the bill discount and gross less discount: 384, 0
                ' and 384 in the example.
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
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(12).Value = "BANK"
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(19).Value = MainTransaction.InWords.Text
                ' Only Purchase is marked fully paid; a Sales Return leaves cells 20 to 22 as
                ' AddNew created them.
                If MainTransaction.Text = "Purchase" Then
                    MainTransaction.MainSingleDataGridView.CurrentRow.Cells(20).Value = MainTransaction.BillAmountNet.Text
                    MainTransaction.MainSingleDataGridView.CurrentRow.Cells(21).Value = "0"
                    MainTransaction.MainSingleDataGridView.CurrentRow.Cells(22).Value = "Settled"
                End If
                Dim MainTotalINTT As String = 0
                For i As Integer = 0 To MainTransaction.MainDataGridView.RowCount - 1 Step +1
                    ' This is the total quantity over every detail row.
                    MainTotalINTT += MainTransaction.MainDataGridView.Rows(i).Cells(3).Value
                Next
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(13).Value = MainTotalINTT
                Dim MainTotalgetqtyINT As String = 0
                For i As Integer = 0 To MainTransaction.MainDataGridView.RowCount - 1 Step +1
                    ' This sums profit. In this method only OUT and SRIN rows set cell 16.
                    MainTotalgetqtyINT += MainTransaction.MainDataGridView.Rows(i).Cells(16).Value
                Next
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(14).Value = MainTotalgetqtyINT
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(15).Value = Form1.UserLabel.Text
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(16).Value = "0"
                ' Cell 17 takes the bank amount typed on this form. Val gives 0 for a blank entry.
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(17).Value = Val(MOPBillAmtBank.Text)
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(18).Value = "0"

                ' The party row carries the net in both cells 6 and 7, as in the first branch, but
                ' here cell 22 is not set to "Settled".
                MainTransaction.LedgerMasterBindingSource.AddNew()
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(1).Value = MainTransaction.VcNoMain.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(2).Value = MainTransaction.PartyMain.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(15).Value = MopBankCombo.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(3).Value = MainTransaction.DatePicMain.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(4).Value = MainTransaction.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(5).Value = MainTransaction.VcNoMain.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(6).Value = Val(MainTransaction.BillAmountNet.Text)
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(7).Value = Val(MainTransaction.BillAmountNet.Text)
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(9).Value = MainTransaction.MarrationMain.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(10).Value = Form1.UserLabel.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(12).Value = Form1.SymbolTextBox.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(11).Value = MainTransaction.InWords.Text

                MainTransaction.LedgerMasterBindingSource.AddNew()
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(1).Value = MainTransaction.VcNoMain.Text
                ' The bank row names the account from MopBankCombo, with the party as counter
                ' account.
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(2).Value = MopBankCombo.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(15).Value = MainTransaction.PartyMain.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(3).Value = MainTransaction.DatePicMain.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(4).Value = MainTransaction.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(5).Value = MainTransaction.VcNoMain.Text
                ' Compared with the sales branch, the bank row here carries the net in cell 7 and
                ' the title-head row below carries it in cell 6.
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(6).Value = "0"
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(7).Value = Val(MainTransaction.BillAmountNet.Text)
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(9).Value = MainTransaction.MarrationMain.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(10).Value = Form1.UserLabel.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(12).Value = Form1.SymbolTextBox.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(11).Value = MainTransaction.InWords.Text

                MainTransaction.LedgerMasterBindingSource.AddNew()
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(1).Value = MainTransaction.VcNoMain.Text
                ' The title-head row carries the net in cell 6, 422.4 in the example, against
                ' 422.4 in cell 7 of the bank row.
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

                If MainTransaction.CheckBox1.Checked = False Then
                    MainTransaction.MainLastINVDataGridView.CurrentRow.Cells(2).Value = MainTransaction.VcNoMain.Text
                    MainTransaction.MainLastINVDataGridView.CurrentRow.Cells(29).Value = MainTransaction.VcNoMain.Text
                Else
                    MainTransaction.MainLastINVDataGridView.CurrentRow.Cells(29).Value = MainTransaction.VcNoMain.Text
                End If
                ' Same commit order as the sales branch: Validate and EndEdit before each Update,
                ' with the ledger and bill adapters each run twice through their second binding
                ' sources.
                MainTransaction.Validate()
                MainTransaction.MainBindingSource.EndEdit()
                MainTransaction.TableAdapterManager.UpdateAll(MainTransaction.RPDataDataSet)

                MainTransaction.Validate()
                MainTransaction.ItemMasterBindingSource.EndEdit()
                ' The item master is saved again. Rows already saved by the immediate updates have
                ' no pending changes.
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
                ' Detail rows edited through MainBindingSource4 are committed and saved last.
                MainTransaction.MainTableAdapter.Update(MainTransaction.RPDataDataSet)

                ' Stops further ticks once the bill is saved; the rest of this tick still runs.
                BankTimer.Enabled = False
                Form1.PartyNameTempText.Text = MainTransaction.PartyMain.Text
                Form1.TempVCINVNo.Text = MainTransaction.VcNoMain.Text
                Form1.TempFormName.Text = MainTransaction.Text

                ' InvTittleTextBox gets the title text and is committed before
                ' InvtitleTableAdapter saves it.
                MainTransaction.InvTittleTextBox.Text = MainTransaction.Text
                MainTransaction.Validate()
                MainTransaction.InvtitleBindingSource.EndEdit()
                MainTransaction.InvtitleTableAdapter.Update(MainTransaction.RPDataDataSet)

                ' Any value other than the three settings checked here saves without closing this
                ' form.
                If MainTransaction.PrintPreviewOnSaveTextBox.Text = "Show Print Preview After Save" Then
                    ' The print preview opens as an MDI child of Form1, and this form closes.
                    PurchasePrintFrm.MdiParent = Form1
                    PurchasePrintFrm.Show()
                    Me.Close()
                End If

                If MainTransaction.PrintPreviewOnSaveTextBox.Text = "Save Without Print" Then
                    ' This form closes, then the transaction form's RefreshTimer starts. Its first
                    ' tick comes after this handler returns.
                    Me.Close()
                    MainTransaction.RefreshTimer.Enabled = True
                End If
                If MainTransaction.PrintPreviewOnSaveTextBox.Text = "Quick Invoice Roll Print 1" Then
                    ' For quick roll print, the form is opened, the invoice number is set, this
                    ' form closes and the print timer starts.
                    QuickPrintFrm.MdiParent = Form1
                    QuickPrintFrm.Show()
                    QuickPrintFrm.INVTxt.Text = MainTransaction.VcNoMain.Text
                    Me.Close()
                    ' The invoice number is set before the print timer starts; its first tick
                    ' comes after this handler returns.
                    QuickPrintFrm.PrintClickTimer.Enabled = True
                End If
            End If
            ' Running past the end of ListBox1 raises an error that ends the tick here.
            On Error GoTo PurchaseNextDone
            ' This advances ListBox1 on every tick of the branch. From index -1 it becomes 0. From
            ' the last index the set raises, and the handler jumps to PurchaseNextDone.
            MainTransaction.ListBox1.SelectedIndex = MainTransaction.ListBox1.SelectedIndex + 1
' The procedure ends here on both paths. The handler set just above stays armed until End Sub.
PurchaseNextDone:
        End If
    End Sub

End Class
