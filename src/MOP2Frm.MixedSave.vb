Partial Public Class MOP2Frm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once per MixedTimer tick for the current row of MainTransaction.MainDataGridView.
    ''' MainTransaction.Text picks one of two halves that differ only in the direction of the ledger
    ''' postings. Within a half, INOUTText picks the rate column and the stock column. Running
    ''' totals are refreshed on every tick, but the invoice, its ledger rows and the print view are
    ''' written only on the tick where COUNT.Text equals intexlxt.Text.
    ''' </summary>
    Private Sub MixedTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MixedTimer.Tick
        'purchase and salse mode
        If MainTransaction.Text = "Sales" Or MainTransaction.Text = "Purchase Return" Or MainTransaction.Text = "Cash Memo" Or MainTransaction.Text = "POS" Or MainTransaction.Text = "Services" Then
            ' This narrows the item master to the line's item code in Cells(1).
            MainTransaction.ItemMasterBindingSource.Filter = "ItemCode = '" & Convert.ToString(MainTransaction.MainDataGridView.CurrentRow.Cells(1).Value).Replace("'", "''") & "'"
            ' This narrows the unit-conversion rows to this item and the unit named in Cells(4),
            ' so the factor read further down comes from the matching row.
            MainTransaction.UnitConversionBindingSource.Filter = "UnitConvItemCode = '" & Convert.ToString(MainTransaction.MainDataGridView.CurrentRow.Cells(1).Value).Replace("'", "''") & "'and CunversionHead ='" & Convert.ToString(MainTransaction.MainDataGridView.CurrentRow.Cells(4).Value).Replace("'", "''") & "'"
            ' The four INOUTText texts tested in this half, IN, OUT, SRIN and PROUT, are checked
            ' in separate If blocks. None of the blocks changes INOUTText, so at most one runs per
            ' tick. With any other text no line is calculated, but the totals, the save check and
            ' the list advance below still run.
            If MainTransaction.INOUTText.Text = "IN" Then
                ' The handler set here is reset and turned off again at WillCSerror, so a runtime
                ' error later in this procedure does not run the row calculation again.
                On Error GoTo WillCSerror
                ' A DBNull cell gives an empty string here and is set to "0", because an empty
                ' string cannot be converted for the multiplications below. A cell that is Nothing
                ' throws on ToString and jumps to the label, which skips this default.
                If String.IsNullOrWhiteSpace(MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value.ToString) Then
                    ' The zero is written into the grid cell itself, so it is what the line saves
                    ' as its Cells(13) and what the Cells(39) formula further down reads. A
                    ' discount cell that already holds a value is left as it is.
                    MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value = "0"
                End If
' Control reaches this label either by falling through after the blank check or by a jump from an
' error in that check. Both paths continue with the same calculation.
WillCSerror:
                On Error GoTo -1
                ' From here on no handler is active. An error in the row arithmetic below, such as
                ' a cell that cannot be read as a number, ends the procedure with an exception,
                ' and the totals, the save and the list advance of this tick do not run.
                On Error GoTo 0
                ' Cells(14) is the line amount after the per-unit Cells(13) is taken off every
                ' unit. Worked numbers for this and the next lines use Cells(3) 4, Cells(5) 25,
                ' Cells(13) 2 and Cells(7) 10, giving Cells(14) = 100 - 8 = 92.
                MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(5).Value - MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value
                ' Tax per unit is charged on the reduced unit price: 92 / 4 = 23, and 10 percent
                ' of 23 is 2.3. Cells(3) must not be zero for this division to give a usable
                ' result.
                MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value = ((MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value / MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) * MainTransaction.MainDataGridView.CurrentRow.Cells(7).Value) / 100
                ' 4 × 2.3 = 9.2. This line tax is what the GSTsum loop adds up into TotalTaxTxt.
                MainTransaction.MainDataGridView.CurrentRow.Cells(9).Value = (MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value)
                ' 23 + 2.3 = 25.3 per unit including tax.
                MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value = (MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value / MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) + MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value
                ' 25.3 - 2.3 = 23, the per-unit price before tax.
                MainTransaction.MainDataGridView.CurrentRow.Cells(11).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value - MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value
                ' 4 × 25.3 = 101.2.
                MainTransaction.MainDataGridView.CurrentRow.Cells(12).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value
                ' 92 + 9.2 = 101.2, the same as Cells(12) up to rounding. Cells(15) is the value
                ' the bill total sums.
                MainTransaction.MainDataGridView.CurrentRow.Cells(15).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value + MainTransaction.MainDataGridView.CurrentRow.Cells(9).Value
                ' 4 × 2 = 8, the total of Cells(13) over the line.
                MainTransaction.MainDataGridView.CurrentRow.Cells(39).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value
                ' Rows whose Cells(28) is "Service" get no stock quantity.
                If MainTransaction.MainDataGridView.CurrentRow.Cells(28).Value <> "Service" Then
                    ' Only this exact text turns the conversion on. Any other text, a blank box
                    ' included, takes the Else path and stores the quantity unchanged.
                    If MainTransaction.ItemConversionTextBox.Text = "UnitConversionEnabled" Then
                        ' The stock quantity is the line quantity times the factor in Cells(2) of
                        ' the conversion row left current by the filter set at the top of this
                        ' block. A factor of 12 turns 4 into 48. Val turns a blank or non-numeric
                        ' factor into 0. The filter must stay ahead of this line.
                        MainTransaction.MainDataGridView.CurrentRow.Cells(17).Value = Val(MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) * Val(MainTransaction.UnitConversionDataGridView.CurrentRow.Cells(2).Value)
                    Else
                        ' Without conversion the stock column takes the Cells(3) value as it
                        ' stands, not passed through Val, so a quantity of 4 stays 4.
                        MainTransaction.MainDataGridView.CurrentRow.Cells(17).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value
                    End If
                End If
                ' The header fields are copied onto each line, so every saved row carries its own
                ' date, time, voucher number, form title, party, tax number, employee and user.
                MainTransaction.MainDataGridView.CurrentRow.Cells(19).Value = MainTransaction.DatePicMain.Text
                ' Date and time are stored as the pickers' display text, so their saved form
                ' follows however DatePicMain and TimePicMain are set to show them.
                MainTransaction.MainDataGridView.CurrentRow.Cells(20).Value = MainTransaction.TimePicMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(21).Value = MainTransaction.VcNoMain.Text
                ' Cells(22) takes the form title, the same text that chose this half, so each
                ' saved line records which voucher type produced it.
                MainTransaction.MainDataGridView.CurrentRow.Cells(22).Value = MainTransaction.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(23).Value = MainTransaction.ReferMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(24).Value = MainTransaction.PartyMain.Text
                ' The tax number goes to Cells(36), out of step with the neighbouring column
                ' numbers.
                MainTransaction.MainDataGridView.CurrentRow.Cells(36).Value = MainTransaction.TaxNoTXT.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(25).Value = MainTransaction.EmployeeMain.Text
                ' The user name is read from Form1, not from MainTransaction, so it is whatever
                ' UserLabel on Form1 shows at the moment of this tick.
                MainTransaction.MainDataGridView.CurrentRow.Cells(26).Value = Form1.UserLabel.Text
                ' Every line settled through this form is marked MIXED in Cells(29).
                MainTransaction.MainDataGridView.CurrentRow.Cells(29).Value = "MIXED"
                ' Cells(31) repeats the rate used for the amount: Cells(5) in the IN and PROUT
                ' blocks, Cells(6) in the OUT and SRIN blocks.
                MainTransaction.MainDataGridView.CurrentRow.Cells(31).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(5).Value
                ' The MarrationMain text becomes the line narration in Cells(32). The same text is
                ' written again to the invoice header and to each ledger row on the save tick.
                MainTransaction.MainDataGridView.CurrentRow.Cells(32).Value = MainTransaction.MarrationMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(23).Value = MainTransaction.ReferMain.Text
                ' The cost update is skipped when unit conversion is on, so the item master keeps
                ' its old cost and sale price in that case. Cells(6) of the item master takes the
                ' line rate Cells(5), and Cells(7) takes Cells(6).
                If MainTransaction.UpdateItemHead_Cost_SalesPrice_TextBox.Text = "Auto Update Cost & Sales Price On Save" Then
                    ' Both checks must pass before the item master is written: the update mode
                    ' must be this exact text, and conversion must not be enabled.
                    If MainTransaction.ItemConversionTextBox.Text <> "UnitConversionEnabled" Then 'unitcodeset2
                        ' Re-filtering puts this item's row under
                        ' ItemMasterDataGridView.CurrentRow, and the two writes below go to
                        ' whichever row is current there.
                        MainTransaction.ItemMasterBindingSource.Filter = "ItemCode = '" & Convert.ToString(MainTransaction.MainDataGridView.CurrentRow.Cells(1).Value).Replace("'", "''") & "'"
                        ' The item's cost column takes the line's Cells(5) rate, so a line entered
                        ' at 25 leaves 25 as the item's cost.
                        MainTransaction.ItemMasterDataGridView.CurrentRow.Cells(6).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(5).Value
                        ' The sale price column takes the line's Cells(6) rate, even though this
                        ' IN line was priced from Cells(5).
                        MainTransaction.ItemMasterDataGridView.CurrentRow.Cells(7).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(6).Value
                        ' Validate and EndEdit commit the grid edit into its data row before
                        ' Update. Without EndEdit the pending edit would not be sent.
                        MainTransaction.Validate()
                        MainTransaction.ItemMasterBindingSource.EndEdit()
                        ' This Update sends the changed item master rows in RPDataDataSet to the
                        ' database during this tick. It happens for every line the timer passes,
                        ' not only on the tick that writes the invoice.
                        MainTransaction.ItemMasterTableAdapter.Update(MainTransaction.RPDataDataSet)
                    End If
                End If
                ' This is a separate If, not an Else. The two update modes cannot both apply,
                ' because the box holds one text at a time.
                If MainTransaction.UpdateItemHead_Cost_SalesPrice_TextBox.Text = "Update Cost Price As Average Cost" Then
                    ' The average is taken from AvgCostingGrid after MainBindingSource3 is
                    ' narrowed to this item and to the form's voucher type. This filter has to be
                    ' set before the two loops read the grid.
                    MainTransaction.MainBindingSource3.Filter = "MItemCode = '" & Convert.ToString(MainTransaction.MainDataGridView.CurrentRow.Cells(1).Value).Replace("'", "''") & "'and MVoucherMode ='" & MainTransaction.Text & "'"
                    ' Iq is a String, so += adds numerically only while the grid cells hold
                    ' numbers; each step converts the running text back to a number. A cell
                    ' holding text would be appended to Iq instead of added.
                    Dim Iq As String = 0
                    ' The upper bound is evaluated once when the loop starts. A grid with no rows
                    ' skips the loop and leaves Iq at 0.
                    For i = 0 To MainTransaction.AvgCostingGrid.RowCount - 1
                        ' Cells(2) of each history row feeds the quantity side of the average.
                        ' With quantities 10 and 30, Iq goes from 0 to 10 to 40.
                        Iq += MainTransaction.AvgCostingGrid.Rows(i).Cells(2).Value
                    Next
                    ' The summed quantity is held in avgqtytxt. The division below reads it back
                    ' from there with Val rather than using Iq.
                    MainTransaction.avgqtytxt.Text = Iq
                    ' Itot starts at 0 and collects the Cells(4) amounts the same way, so 1000 and
                    ' 3300 give 4300.
                    Dim Itot As String = 0
                    For i = 0 To MainTransaction.AvgCostingGrid.RowCount - 1
                        Itot += MainTransaction.AvgCostingGrid.Rows(i).Cells(4).Value
                    Next
                    ' avgtotaltxt holds the amount total that the division below reads, together
                    ' with avgqtytxt.
                    MainTransaction.avgtotaltxt.Text = Itot
                    ' Val returns Double, so an item with no rows, quantity 0, divides without an
                    ' exception and gives NaN or Infinity instead of a cost. Example: quantities
                    ' 10 and 30 with totals 1000 and 3300 give 4300 / 40 = 107.5.
                    MainTransaction.AverageCostTxt.Text = Val(MainTransaction.avgtotaltxt.Text) / Val(MainTransaction.avgqtytxt.Text)
                    ' The "n2" format rounds to two places and adds group separators, so 1234.5
                    ' becomes "1,234.50".
                    MainTransaction.AverageCostTxt.Text = String.Format("{0:n2}", CDbl(MainTransaction.AverageCostTxt.Text))
                    ' Val stops reading at the first comma, so "1,234.50" would read back as 1.
                    ' Stripping the commas lets it read 1234.5. This relies on a culture where n2
                    ' groups with commas and uses a period for decimals.
                    MainTransaction.AverageCostTxt.Text = MainTransaction.AverageCostTxt.Text.Replace(",", String.Empty)
                    ' Conversion must be off for the average to reach the item master. With it on,
                    ' the average is still computed and shown in AverageCostTxt but not written to
                    ' the item.
                    If MainTransaction.ItemConversionTextBox.Text <> "UnitConversionEnabled" Then 'unitcodeset2
                        ' Re-filtering by item code places this item's row under
                        ' ItemMasterDataGridView.CurrentRow before the two writes below.
                        MainTransaction.ItemMasterBindingSource.Filter = "ItemCode = '" & Convert.ToString(MainTransaction.MainDataGridView.CurrentRow.Cells(1).Value).Replace("'", "''") & "'"
                        ' Only the rounded average, not the raw quotient, becomes the item's cost.
                        MainTransaction.ItemMasterDataGridView.CurrentRow.Cells(6).Value = Val(MainTransaction.AverageCostTxt.Text)
                        ' The sale price still takes the line's Cells(6) rate, as in the
                        ' auto-update mode.
                        MainTransaction.ItemMasterDataGridView.CurrentRow.Cells(7).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(6).Value
                        MainTransaction.Validate()
                        MainTransaction.ItemMasterBindingSource.EndEdit()
                        ' The average cost reaches the database here, in the same tick as the line
                        ' calculation.
                        MainTransaction.ItemMasterTableAdapter.Update(MainTransaction.RPDataDataSet)
                    End If
                End If
            End If 'rate sum fixed
            ' OUT prices from Cells(6) instead of Cells(5) and writes the stock quantity to
            ' Cells(18) instead of Cells(17). It also fills Cells(16) and never touches item
            ' costs.
            If MainTransaction.INOUTText.Text = "OUT" Then
                ' Set only for the discount check below, as in the IN block.
                On Error GoTo WillCSerror1
                If String.IsNullOrWhiteSpace(MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value.ToString) Then
                    MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value = "0"
                End If
' This label does the same reset as WillCSerror. Each block needs its own label name because a
' label can appear only once in a procedure.
WillCSerror1:
                On Error GoTo -1
                On Error GoTo 0
                ' OUT takes the rate from Cells(6). With Cells(3) 4, Cells(6) 30 and Cells(13) 2,
                ' Cells(14) = 120 - 8 = 112.
                MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(6).Value - MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value
                ' 112 / 4 = 28 per unit after the reduction, and a Cells(7) of 10 gives 2.8 of tax
                ' per unit.
                MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value = ((MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value / MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) * MainTransaction.MainDataGridView.CurrentRow.Cells(7).Value) / 100
                ' 4 × 2.8 = 11.2 of tax for the line.
                MainTransaction.MainDataGridView.CurrentRow.Cells(9).Value = (MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value)
                ' 28 + 2.8 = 30.8 per unit including tax.
                MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value = (MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value / MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) + MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value
                ' 30.8 - 2.8 = 28, the reduced unit price before tax.
                MainTransaction.MainDataGridView.CurrentRow.Cells(11).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value - MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value
                ' 4 × 30.8 = 123.2.
                MainTransaction.MainDataGridView.CurrentRow.Cells(12).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value
                ' 112 + 11.2 = 123.2, which is the figure tBill sums for this line.
                MainTransaction.MainDataGridView.CurrentRow.Cells(15).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value + MainTransaction.MainDataGridView.CurrentRow.Cells(9).Value
                ' 4 × 2 = 8, the same discount total as in the IN block.
                MainTransaction.MainDataGridView.CurrentRow.Cells(39).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value
                ' Cells(16) is the gap between Cells(6) and Cells(5) over the quantity, less the
                ' total Cells(13). With Cells(6) 30, Cells(5) 25, Cells(3) 4 and Cells(13) 2 it
                ' comes to 5 × 4 - 8 = 12. These values are summed into tdisc for the invoice
                ' header.
                MainTransaction.MainDataGridView.CurrentRow.Cells(16).Value = (MainTransaction.MainDataGridView.CurrentRow.Cells(6).Value - MainTransaction.MainDataGridView.CurrentRow.Cells(5).Value) * MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value - MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value
                ' Lines marked Service in Cells(28) keep whatever Cells(18) already held.
                If MainTransaction.MainDataGridView.CurrentRow.Cells(28).Value <> "Service" Then
                    If MainTransaction.ItemConversionTextBox.Text = "UnitConversionEnabled" Then 'unitcodeset2
                        ' OUT puts the converted quantity in Cells(18). With a factor of 12, a
                        ' quantity of 4 becomes 48.
                        MainTransaction.MainDataGridView.CurrentRow.Cells(18).Value = Val(MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) * Val(MainTransaction.UnitConversionDataGridView.CurrentRow.Cells(2).Value)
                    Else
                        ' Without conversion, Cells(18) copies the line quantity unchanged.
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
                MainTransaction.MainDataGridView.CurrentRow.Cells(29).Value = "MIXED"
                ' Cells(31) mirrors Cells(6), the rate this block priced the line with.
                MainTransaction.MainDataGridView.CurrentRow.Cells(31).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(6).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(32).Value = MainTransaction.MarrationMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(23).Value = MainTransaction.ReferMain.Text
            End If
            '--------------------------------------------Sales Return---------------------------------------------------
            If MainTransaction.INOUTText.Text = "SRIN" Then
                ' SRIN prices from Cells(6) and fills Cells(16) like OUT, but puts the stock
                ' quantity in Cells(17) like IN. It does not update item costs.
                On Error GoTo WillCSerror2
                If String.IsNullOrWhiteSpace(MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value.ToString) Then
                    MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value = "0"
                End If
' As in the blocks above, the handler set for the blank check ends here.
WillCSerror2:
                On Error GoTo -1
                On Error GoTo 0
                ' SRIN reads the Cells(6) rate like OUT, so the same inputs give Cells(14) = 112.
                MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(6).Value - MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value = ((MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value / MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) * MainTransaction.MainDataGridView.CurrentRow.Cells(7).Value) / 100
                MainTransaction.MainDataGridView.CurrentRow.Cells(9).Value = (MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value)
                MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value = (MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value / MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) + MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(11).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value - MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(12).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(15).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value + MainTransaction.MainDataGridView.CurrentRow.Cells(9).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(39).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value
                ' This uses the same formula as OUT. With Cells(6) and Cells(5) both 25, only the
                ' discount total remains: 0 × 4 - 8 = -8.
                MainTransaction.MainDataGridView.CurrentRow.Cells(16).Value = (MainTransaction.MainDataGridView.CurrentRow.Cells(6).Value - MainTransaction.MainDataGridView.CurrentRow.Cells(5).Value) * MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value - MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value
                If MainTransaction.MainDataGridView.CurrentRow.Cells(28).Value <> "Service" Then
                    If MainTransaction.ItemConversionTextBox.Text = "UnitConversionEnabled" Then 'unitcodeset2
                        ' Unlike OUT, SRIN stores the stock quantity in Cells(17), the column IN
                        ' uses.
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
                MainTransaction.MainDataGridView.CurrentRow.Cells(29).Value = "MIXED"
                ' Cells(31) takes the Cells(6) rate, matching how this block priced the line.
                MainTransaction.MainDataGridView.CurrentRow.Cells(31).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(6).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(32).Value = MainTransaction.MarrationMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(23).Value = MainTransaction.ReferMain.Text
            End If
            '----------------------------------------------------------------------------------------------------------------
            If MainTransaction.INOUTText.Text = "PROUT" Then
                ' PROUT prices from Cells(5) and can update item costs like IN, but puts the stock
                ' quantity in Cells(18) like OUT.
                On Error GoTo WillCSerror3
                If String.IsNullOrWhiteSpace(MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value.ToString) Then
                    MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value = "0"
                End If
WillCSerror3:
                On Error GoTo -1
                On Error GoTo 0
                ' PROUT prices from Cells(5) like IN, so the example inputs give 4 × 25 - 8 = 92
                ' again.
                MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(5).Value - MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value = ((MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value / MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) * MainTransaction.MainDataGridView.CurrentRow.Cells(7).Value) / 100
                MainTransaction.MainDataGridView.CurrentRow.Cells(9).Value = (MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value)
                MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value = (MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value / MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) + MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(11).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value - MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(12).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(15).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value + MainTransaction.MainDataGridView.CurrentRow.Cells(9).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(39).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value
                If MainTransaction.MainDataGridView.CurrentRow.Cells(28).Value <> "Service" Then
                    If MainTransaction.ItemConversionTextBox.Text = "UnitConversionEnabled" Then 'unitcodeset2
                        ' The stock quantity goes to Cells(18), the column OUT fills.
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
                MainTransaction.MainDataGridView.CurrentRow.Cells(29).Value = "MIXED"
                ' Cells(31) takes Cells(5), the rate this block priced with.
                MainTransaction.MainDataGridView.CurrentRow.Cells(31).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(5).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(32).Value = MainTransaction.MarrationMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(23).Value = MainTransaction.ReferMain.Text
                ' A PROUT line can write the item's cost and sale price in the same way as an IN
                ' line, under the same two conditions.
                If MainTransaction.UpdateItemHead_Cost_SalesPrice_TextBox.Text = "Auto Update Cost & Sales Price On Save" Then
                    If MainTransaction.ItemConversionTextBox.Text <> "UnitConversionEnabled" Then 'unitcodeset2
                        MainTransaction.ItemMasterBindingSource.Filter = "ItemCode = '" & Convert.ToString(MainTransaction.MainDataGridView.CurrentRow.Cells(1).Value).Replace("'", "''") & "'"
                        MainTransaction.ItemMasterDataGridView.CurrentRow.Cells(6).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(5).Value
                        MainTransaction.ItemMasterDataGridView.CurrentRow.Cells(7).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(6).Value
                        MainTransaction.Validate()
                        MainTransaction.ItemMasterBindingSource.EndEdit()
                        MainTransaction.ItemMasterTableAdapter.Update(MainTransaction.RPDataDataSet)
                    End If
                End If
                If MainTransaction.UpdateItemHead_Cost_SalesPrice_TextBox.Text = "Update Cost Price As Average Cost" Then
                    ' MVoucherMode is matched against the form title, so the cost history read
                    ' here is limited to rows of the same voucher type.
                    MainTransaction.MainBindingSource3.Filter = "MItemCode = '" & Convert.ToString(MainTransaction.MainDataGridView.CurrentRow.Cells(1).Value).Replace("'", "''") & "'and MVoucherMode ='" & MainTransaction.Text & "'"
                    Dim Iq As String = 0
                    For i = 0 To MainTransaction.AvgCostingGrid.RowCount - 1
                        Iq += MainTransaction.AvgCostingGrid.Rows(i).Cells(2).Value
                    Next
                    MainTransaction.avgqtytxt.Text = Iq
                    Dim Itot As String = 0
                    For i = 0 To MainTransaction.AvgCostingGrid.RowCount - 1
                        Itot += MainTransaction.AvgCostingGrid.Rows(i).Cells(4).Value
                    Next
                    MainTransaction.avgtotaltxt.Text = Itot
                    ' This is the same division as in the IN block, so totals 4300 over quantity
                    ' 40 give 107.5.
                    MainTransaction.AverageCostTxt.Text = Val(MainTransaction.avgtotaltxt.Text) / Val(MainTransaction.avgqtytxt.Text)
                    MainTransaction.AverageCostTxt.Text = String.Format("{0:n2}", CDbl(MainTransaction.AverageCostTxt.Text))
                    MainTransaction.AverageCostTxt.Text = MainTransaction.AverageCostTxt.Text.Replace(",", String.Empty)
                    If MainTransaction.ItemConversionTextBox.Text <> "UnitConversionEnabled" Then 'unitcodeset2
                        MainTransaction.ItemMasterBindingSource.Filter = "ItemCode = '" & Convert.ToString(MainTransaction.MainDataGridView.CurrentRow.Cells(1).Value).Replace("'", "''") & "'"
                        ' The comma-free text is read back with Val, so "107.50" is stored as the
                        ' number 107.5.
                        MainTransaction.ItemMasterDataGridView.CurrentRow.Cells(6).Value = Val(MainTransaction.AverageCostTxt.Text)
                        MainTransaction.ItemMasterDataGridView.CurrentRow.Cells(7).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(6).Value
                        MainTransaction.Validate()
                        MainTransaction.ItemMasterBindingSource.EndEdit()
                        MainTransaction.ItemMasterTableAdapter.Update(MainTransaction.RPDataDataSet)
                    End If
                End If
            End If
            'CALC SUM
            Dim tBill As String = 0
            ' tBill is a String, so the += below adds only while Cells(15) holds a number. A text
            ' value would be concatenated.
            For i = 0 To MainTransaction.MainDataGridView.RowCount - 1
                ' Every grid row is summed, not just the current one. The totals shown after each
                ' tick therefore include lines this timer has not reached yet, with whatever their
                ' Cells(15) holds at that moment.
                tBill += MainTransaction.MainDataGridView.Rows(i).Cells(15).Value
            Next
            ' TotalTaxTxt is refreshed from the line taxes first, so the bill before tax uses this
            ' tick's tax. Example: line totals 101.2 and 55, tax 14.2 and discount 10 give
            ' 156.2 - 14.2 + 10 = 152.
            Dim GSTsum As String = 0
            ' Cells(9), the line tax, is summed across all rows the same way, so line taxes 9.2
            ' and 5 give 14.2.
            For i = 0 To MainTransaction.MainDataGridView.RowCount - 1
                GSTsum += MainTransaction.MainDataGridView.Rows(i).Cells(9).Value
            Next

            ' TotalTaxTxt receives the running sum as text, with no rounding applied.
            MainTransaction.TotalTaxTxt.Text = GSTsum
            ' Val reads only the leading number of each text. A blank discount box counts as 0,
            ' and a value with a group separator stops at the first comma.
            MainTransaction.TotalBillAmt.Text = Val(tBill) - Val(MainTransaction.TotalTaxTxt.Text) + Val(MainTransaction.PurBillDiscountTextBox.Text)

            ' Continuing the example with ExtraAccBtn 0 and tax 14.2: 152 + 0 + 14.2
            ' - 10 = 156.2, which is the plain sum of Cells(15). The discount added back above and
            ' taken off here cancel out, as do the two tax terms.
            MainTransaction.BillAmountNet.Text = Val(MainTransaction.TotalBillAmt.Text) + Val(MainTransaction.ExtraAccBtn.Text) + Val(MainTransaction.TotalTaxTxt.Text) - Val(MainTransaction.PurBillDiscountTextBox.Text)
            ' Only the tick where COUNT.Text equals intexlxt.Text writes the invoice. The
            ' comparison is on text, so "5" and "5.0" do not match.
            If MainTransaction.COUNT.Text = MainTransaction.intexlxt.Text Then
                ' With CheckBox1 checked, every row but the last is removed from the MainSingle
                ' and LedgerMaster grids before the new header and postings are added. The loop
                ' runs Count - 1 times and always removes index 0, so 5 rows lose 4. The last row
                ' is kept because the grid's uncommitted new row, if shown, cannot be removed.
                If MainTransaction.CheckBox1.Checked = True Then
                    ' Rows.Count - 2 is evaluated once when the loop starts, so removing rows
                    ' inside the loop does not change how many passes it makes.
                    For i = 0 To MainTransaction.MainSingleDataGridView.Rows.Count - 2
                        MainTransaction.MainSingleDataGridView.Rows.RemoveAt(0)
                    Next i
                    ' The ledger grid is trimmed by the same rule, so with 3 ledger rows the loop
                    ' runs twice and one row is left.
                    For i = 0 To MainTransaction.LedgerMasterDataGridView.Rows.Count - 2
                        MainTransaction.LedgerMasterDataGridView.Rows.RemoveAt(0)
                    Next i
                End If
                ' AddNew makes the new header row current, which every CurrentRow write below
                ' relies on.
                MainTransaction.MainSingleBindingSource.AddNew()
                ' VcNoMain becomes Cells(0) of the header. The ledger rows below repeat it in
                ' Cells(1) and Cells(5), and that shared number ties the invoice to its postings.
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(0).Value = MainTransaction.VcNoMain.Text
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(1).Value = MainTransaction.ReferMain.Text
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(2).Value = MainTransaction.DatePicMain.Text
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(3).Value = MainTransaction.TimePicMain.Text
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(4).Value = MainTransaction.PartyMain.Text
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(23).Value = MainTransaction.TaxNoTXT.Text
                ' TotalBillAmt is the amount before tax with the discount added back. It goes into
                ' Cells(25) here and again into Cells(9) below.
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(25).Value = MainTransaction.TotalBillAmt.Text
                ' The discount text is stored as typed, without Val, here and again in Cells(10).
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(26).Value = MainTransaction.PurBillDiscountTextBox.Text
                ' This is the amount before tax after discount: 152 - 10 = 142 in the running
                ' example.
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(27).Value = Val(MainTransaction.TotalBillAmt.Text) - Val(MainTransaction.PurBillDiscountTextBox.Text)
                ' The tax total goes to Cells(28) and again to Cells(8) below.
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(28).Value = MainTransaction.TotalTaxTxt.Text
                ' The net bill goes to Cells(29) here and to Cells(11) below, both copied from
                ' BillAmountNet.
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(29).Value = MainTransaction.BillAmountNet.Text
                ' The form title in Cells(5) records the voucher type on the header, matching
                ' Cells(22) on each line.
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(5).Value = MainTransaction.Text
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(6).Value = MainTransaction.EmployeeMain.Text
                ' DiscPerTxt is stored in Cells(38) as text. Nothing in this procedure reads it
                ' for a calculation.
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(38).Value = MainTransaction.DiscPerTxt.Text
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(7).Value = MainTransaction.MarrationMain.Text
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(8).Value = MainTransaction.TotalTaxTxt.Text
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(9).Value = MainTransaction.TotalBillAmt.Text
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(10).Value = MainTransaction.PurBillDiscountTextBox.Text
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(11).Value = MainTransaction.BillAmountNet.Text
                ' The header is marked MIXED in Cells(12), as each line is in its Cells(29).
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(12).Value = "MIXED"
                ' InWords text is copied as it stands. This procedure does not compute it.
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(19).Value = MainTransaction.InWords.Text
                ' Quantity and the Cells(16) values are summed over every grid row, not just the
                ' current one. tqty and tdisc are Strings, so the cells must hold numbers for +=
                ' to add.
                Dim tqty As String = 0
                ' Cells(3) quantities of all lines are added, so lines of 4 and 6 give a header
                ' quantity of 10.
                For i = 0 To MainTransaction.MainDataGridView.RowCount - 1
                    tqty += MainTransaction.MainDataGridView.Rows(i).Cells(3).Value
                Next
                ' The quantity total is stored as the running text that tqty holds.
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(13).Value = tqty

                Dim tdisc As String = 0
                For i = 0 To MainTransaction.MainDataGridView.RowCount - 1
                    ' Cells(16) is filled only by OUT and SRIN lines. IN and PROUT lines add
                    ' whatever that cell already holds.
                    tdisc += MainTransaction.MainDataGridView.Rows(i).Cells(16).Value
                Next
                ' With one OUT line of 12 and one SRIN line of -8, Cells(14) of the header holds
                ' 4.
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(14).Value = tdisc
                ' The header carries the same Form1 user name as each line's Cells(26).
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(15).Value = Form1.UserLabel.Text
                ' The three payment parts go through Val, so a blank box is stored as 0.
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(16).Value = Val(MixedCashTxt.Text)
                ' The bank part is stored next to the cash part, also read through Val.
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(17).Value = Val(MixedBankTxt.Text)
                ' The credit part is stored in the header, but as the comment above the party row
                ' says, it enters neither column 6 nor column 7.
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(18).Value = Val(MixedCreditTxt.Text)
                ' Four ledger rows are posted for the invoice: the party, the cash account, the
                ' bank account and TittleHead. Columns 6 and 7 balance across the four rows
                ' whatever amounts are entered. With a net bill of 156.2, cash 100 and bank 40,
                ' column 6 totals 156.2 + 100 + 40 and column 7 totals 140 + 156.2, both 296.2.
                ' The credit part never enters either column; it shows only in Cells(21).
                MainTransaction.LedgerMasterBindingSource.AddNew()
                ' AddNew above made this party row current, so every write through
                ' LedgerMasterDataGridView.CurrentRow lands on it.
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(1).Value = MainTransaction.VcNoMain.Text
                ' In this half the party name heads the row that carries the whole bill.
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(2).Value = MainTransaction.PartyMain.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(3).Value = MainTransaction.DatePicMain.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(4).Value = MainTransaction.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(5).Value = MainTransaction.VcNoMain.Text
                ' Column 6 takes the net bill through Val, 156.2 in the running example.
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(6).Value = Val(MainTransaction.BillAmountNet.Text)
                ' Column 7 takes the paid part, cash plus bank, so cash 100 and bank 40 give 140.
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(7).Value = Val(MixedCashTxt.Text) + Val(MixedBankTxt.Text)
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(9).Value = MainTransaction.MarrationMain.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(10).Value = Form1.UserLabel.Text
                ' SymbolTextBox comes from Form1 and is written to Cells(12) of each of the four
                ' ledger rows.
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(12).Value = Form1.SymbolTextBox.Text
                ' InWords text goes to Cells(11) on every ledger row of this invoice.
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(11).Value = MainTransaction.InWords.Text
                ' Any non-empty text here, including "0", marks the party row Non-Settled. Only a
                ' blank credit box gives Settled.
                If MixedCreditTxt.Text <> "" Then
                    ' Cells(20) records the paid part again, 140 with cash 100 and bank 40.
                    MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(20).Value = Val(MixedCashTxt.Text) + Val(MixedBankTxt.Text)
                    ' The credit amount passes through Val, so a box holding 16.2 stores 16.2,
                    ' while a non-numeric text stores 0 and still marks the row Non-Settled.
                    MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(21).Value = Val(MixedCreditTxt.Text)
                    MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(22).Value = "Non-Settled"
                Else
                    ' With a blank credit box, Cells(20) and Cells(21) are left as the new row had
                    ' them.
                    MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(22).Value = "Settled"
                End If
                'mix cash 
                MainTransaction.LedgerMasterBindingSource.AddNew()
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(1).Value = MainTransaction.VcNoMain.Text
                ' The cash account name comes from MixCashAccountCombo on this form, not from
                ' MainTransaction.
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(2).Value = MixCashAccountCombo.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(3).Value = MainTransaction.DatePicMain.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(4).Value = MainTransaction.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(5).Value = MainTransaction.VcNoMain.Text
                ' The cash account row carries the cash part in column 6, 100 in the example.
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(6).Value = Val(MixedCashTxt.Text)
                ' Column 7 is given the text "0" rather than a number.
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(7).Value = "0"
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(9).Value = MainTransaction.MarrationMain.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(10).Value = Form1.UserLabel.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(12).Value = Form1.SymbolTextBox.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(11).Value = MainTransaction.InWords.Text
                'mix bank 
                MainTransaction.LedgerMasterBindingSource.AddNew()
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(1).Value = MainTransaction.VcNoMain.Text
                ' The bank account name comes from MixBankAccountCombo on this form.
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(2).Value = MixBankAccountCombo.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(3).Value = MainTransaction.DatePicMain.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(4).Value = MainTransaction.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(5).Value = MainTransaction.VcNoMain.Text
                ' The bank part, 40 in the example, sits in column 6 like the cash part.
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(6).Value = Val(MixedBankTxt.Text)
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(7).Value = "0"
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(9).Value = MainTransaction.MarrationMain.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(10).Value = Form1.UserLabel.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(12).Value = Form1.SymbolTextBox.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(11).Value = MainTransaction.InWords.Text
                'hq
                MainTransaction.LedgerMasterBindingSource.AddNew()
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(1).Value = MainTransaction.VcNoMain.Text
                ' The fourth row posts against TittleHead, whose text this procedure does not set.
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(2).Value = MainTransaction.TittleHead.Text
                ' Only this row records the party in Cells(15), so the TittleHead posting can
                ' still be traced to the customer or supplier.
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(15).Value = MainTransaction.PartyMain.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(3).Value = MainTransaction.DatePicMain.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(4).Value = MainTransaction.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(5).Value = MainTransaction.VcNoMain.Text
                ' TittleHead takes nothing in column 6.
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(6).Value = "0"
                ' Column 7 takes the net bill, and this balances the party row's column 6.
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(7).Value = Val(MainTransaction.BillAmountNet.Text)
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(9).Value = MainTransaction.MarrationMain.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(10).Value = Form1.UserLabel.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(12).Value = Form1.SymbolTextBox.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(11).Value = MainTransaction.InWords.Text
                ' Without CheckBox1, both Cells(2) and Cells(29) of the current MainLastINV row
                ' take the voucher number. With it, only Cells(29) changes.
                If MainTransaction.CheckBox1.Checked = False Then
                    ' This MainLastINV row is sent by the MainLastINVTableAdapter.Update further
                    ' down.
                    MainTransaction.MainLastINVDataGridView.CurrentRow.Cells(2).Value = MainTransaction.VcNoMain.Text
                    MainTransaction.MainLastINVDataGridView.CurrentRow.Cells(29).Value = MainTransaction.VcNoMain.Text
                Else
                    ' With CheckBox1 checked, Cells(2) keeps its previous value.
                    MainTransaction.MainLastINVDataGridView.CurrentRow.Cells(29).Value = MainTransaction.VcNoMain.Text
                End If
                ' UpdateAll writes every changed table in RPDataDataSet first. After it succeeds,
                ' the saved rows are no longer marked changed, so each later Update sends only the
                ' edits committed by the EndEdit just before it. Each EndEdit has to stay ahead of
                ' its Update.
                MainTransaction.Validate()
                ' Validate on MainTransaction raises validation for its focused control, so a
                ' value still being typed there reaches its binding before the save.
                MainTransaction.MainBindingSource.EndEdit()
                ' UpdateAll receives the whole RPDataDataSet and saves its changed tables through
                ' the adapters the manager holds.
                MainTransaction.TableAdapterManager.UpdateAll(MainTransaction.RPDataDataSet)
                MainTransaction.Validate()
                MainTransaction.ItemMasterBindingSource.EndEdit()
                ' Item master edits made on earlier ticks were already sent. This pass sends any
                ' that are still pending.
                MainTransaction.ItemMasterTableAdapter.Update(MainTransaction.RPDataDataSet)

                MainTransaction.Validate()
                MainTransaction.MainLastINVBindingSource.EndEdit()
                ' The voucher number written to MainLastINV is saved here.
                MainTransaction.MainLastINVTableAdapter.Update(MainTransaction.RPDataDataSet)
                MainTransaction.Validate()
                MainTransaction.MainSingleBindingSource.EndEdit()
                ' The new header row is committed and sent here, unless UpdateAll already saved
                ' it.
                MainTransaction.MainSingleTableAdapter.Update(MainTransaction.RPDataDataSet)
                MainTransaction.Validate()
                MainTransaction.LedgerMasterBindingSource.EndEdit()
                ' The four new ledger rows are committed through LedgerMasterBindingSource before
                ' this Update.
                MainTransaction.LedgerMasterTableAdapter.Update(MainTransaction.RPDataDataSet)
                ' Edits made through LedgerMasterBindingSource1 are committed here and sent with
                ' the same LedgerMasterTableAdapter.
                MainTransaction.Validate()
                MainTransaction.LedgerMasterBindingSource1.EndEdit()
                MainTransaction.LedgerMasterTableAdapter.Update(MainTransaction.RPDataDataSet)

                MainTransaction.Validate()
                ' MainSingleBindingSource2 is committed and sent through the same
                ' MainSingleTableAdapter as the header.
                MainTransaction.MainSingleBindingSource2.EndEdit()
                MainTransaction.MainSingleTableAdapter.Update(MainTransaction.RPDataDataSet)

                MainTransaction.Validate()
                ' MainBindingSource4 is committed and its rows are sent through MainTableAdapter.
                MainTransaction.MainBindingSource4.EndEdit()
                MainTransaction.MainTableAdapter.Update(MainTransaction.RPDataDataSet)
                ' The timer is stopped before any Close below, so a later tick cannot save the
                ' same invoice a second time.
                MixedTimer.Enabled = False
                ' The party, invoice number and form title are placed on Form1 before any print
                ' form is opened below.
                Form1.PartyNameTempText.Text = MainTransaction.PartyMain.Text
                ' The invoice number goes to Form1 beside the party name, for use after this form
                ' closes.
                Form1.TempVCINVNo.Text = MainTransaction.VcNoMain.Text
                ' Form1 keeps the form title as well, so the voucher type is still available once
                ' both values are gone from MOP2Frm.
                Form1.TempFormName.Text = MainTransaction.Text
                ' The form title is saved through InvtitleTableAdapter before any print view
                ' opens.
                MainTransaction.InvTittleTextBox.Text = MainTransaction.Text
                ' InvTittleTextBox, set just above, is validated before its binding source
                ' commits.
                MainTransaction.Validate()
                MainTransaction.InvtitleBindingSource.EndEdit()
                ' This Update saves the title row right away, before any of the print paths below
                ' runs.
                MainTransaction.InvtitleTableAdapter.Update(MainTransaction.RPDataDataSet)
                ' Only these exact texts are acted on. With any other PrintPreviewOnSaveTextBox
                ' text the invoice is saved but this form stays open.
                If MainTransaction.PrintPreviewOnSaveTextBox.Text = "Show Print Preview After Save" Then
                    ' MdiParent is set before Show, so the print view opens as a child window
                    ' inside Form1.
                    PurchasePrintFrm.MdiParent = Form1
                    PurchasePrintFrm.Show()
                    ' Me is MOP2Frm, the form that owns MixedTimer. It closes only after the print
                    ' view is already shown.
                    Me.Close()
                End If
                ' Close does not end this handler. RefreshTimer is still enabled after it, and the
                ' remaining lines still run.
                If MainTransaction.PrintPreviewOnSaveTextBox.Text = "Save Without Print" Then
                    Me.Close()
                    MainTransaction.RefreshTimer.Enabled = True
                End If
                ' The roll-print path opens QuickPrintFrm instead of PurchasePrintFrm.
                If MainTransaction.PrintPreviewOnSaveTextBox.Text = "Quick Invoice Roll Print 1" Then
                    QuickPrintFrm.MdiParent = Form1
                    ' QuickPrintFrm is shown before INVTxt is filled, and the print timer is
                    ' started only after that.
                    QuickPrintFrm.Show()
                    ' INVTxt is set before PrintClickTimer is enabled, so the print tick sees this
                    ' invoice number.
                    QuickPrintFrm.INVTxt.Text = MainTransaction.VcNoMain.Text
                    ' The form closes before the print timer is enabled on QuickPrintFrm. The
                    ' enable still runs because Close does not leave the handler.
                    Me.Close()
                    QuickPrintFrm.PrintClickTimer.Enabled = True
                End If
            End If 'send invoice value check

            '------------------------------------------ALTER ROW ----------------------------
            On Error GoTo AlterRowError
            ' This advances ListBox1 by one entry on every tick. Past the last entry, setting
            ' SelectedIndex throws ArgumentOutOfRangeException. The trap then sends control to the
            ' label just below, and the selection is left unchanged.
            MainTransaction.ListBox1.SelectedIndex = MainTransaction.ListBox1.SelectedIndex + 1
' Whether the advance succeeds or throws, execution ends here. The second half's condition cannot
' match the titles that led into this one, so the procedure finishes.
AlterRowError:
        End If 'form condition over-----------
        '-------------------------------------------------------------------------------------------

        'postive mode
        'purchase and salse mode
        If MainTransaction.Text = "Sales Return" Or MainTransaction.Text = "Purchase" Then
            ' The row calculation here matches the Sales half. This half differs only in which
            ' side of the ledger the party, cash, bank and TittleHead rows land on, and in writing
            ' no settlement status.
            MainTransaction.ItemMasterBindingSource.Filter = "ItemCode = '" & Convert.ToString(MainTransaction.MainDataGridView.CurrentRow.Cells(1).Value).Replace("'", "''") & "'"
            ' The unit-conversion filter is set before INOUTText is checked, so the matching
            ' conversion row is in place for whichever block runs.
            MainTransaction.UnitConversionBindingSource.Filter = "UnitConvItemCode = '" & Convert.ToString(MainTransaction.MainDataGridView.CurrentRow.Cells(1).Value).Replace("'", "''") & "'and CunversionHead ='" & Convert.ToString(MainTransaction.MainDataGridView.CurrentRow.Cells(4).Value).Replace("'", "''") & "'"
            ' The same four INOUTText values are tested here in separate If blocks. An unmatched
            ' value still reaches the totals, the save check and the list advance.
            If MainTransaction.INOUTText.Text = "IN" Then
                ' The handler is reset and turned off again at WillCSerror4, so later errors in
                ' this half do not jump back to it.
                On Error GoTo WillCSerror4
                ' A DBNull cell becomes "0" so the multiplications below can convert it; a Nothing
                ' cell jumps straight to the label.
                If String.IsNullOrWhiteSpace(MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value.ToString) Then
                    ' The zero written here is also what this line saves as its Cells(13).
                    MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value = "0"
                End If
' Both the normal path and a trapped error arrive at this label.
WillCSerror4:
                On Error GoTo -1
                ' No handler is active after this, so an error in the arithmetic below ends the
                ' tick with an exception.
                On Error GoTo 0
                ' The amounts follow the same worked numbers as the Sales half: 4 × 25 - 4 × 2 =
                ' 92.
                MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(5).Value - MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value
                ' 92 / 4 = 23 per unit, and a Cells(7) of 10 gives 2.3 of tax per unit.
                MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value = ((MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value / MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) * MainTransaction.MainDataGridView.CurrentRow.Cells(7).Value) / 100
                ' 4 × 2.3 = 9.2, the line tax that GSTsum adds up.
                MainTransaction.MainDataGridView.CurrentRow.Cells(9).Value = (MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value)
                ' 23 + 2.3 = 25.3 per unit with tax.
                MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value = (MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value / MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) + MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value
                ' 25.3 - 2.3 = 23 per unit before tax.
                MainTransaction.MainDataGridView.CurrentRow.Cells(11).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value - MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value
                ' 4 × 25.3 = 101.2.
                MainTransaction.MainDataGridView.CurrentRow.Cells(12).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value
                ' 92 + 9.2 = 101.2, the value tBill1 sums.
                MainTransaction.MainDataGridView.CurrentRow.Cells(15).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value + MainTransaction.MainDataGridView.CurrentRow.Cells(9).Value
                ' 4 × 2 = 8.
                MainTransaction.MainDataGridView.CurrentRow.Cells(39).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value
                If MainTransaction.MainDataGridView.CurrentRow.Cells(28).Value <> "Service" Then
                    If MainTransaction.ItemConversionTextBox.Text = "UnitConversionEnabled" Then
                        ' The factor is read from the conversion row selected by the filter at the
                        ' top of this half.
                        MainTransaction.MainDataGridView.CurrentRow.Cells(17).Value = Val(MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) * Val(MainTransaction.UnitConversionDataGridView.CurrentRow.Cells(2).Value)
                    Else
                        ' Without conversion the stock column copies Cells(3) unchanged.
                        MainTransaction.MainDataGridView.CurrentRow.Cells(17).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value
                    End If
                End If
                MainTransaction.MainDataGridView.CurrentRow.Cells(19).Value = MainTransaction.DatePicMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(20).Value = MainTransaction.TimePicMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(21).Value = MainTransaction.VcNoMain.Text
                ' The form title, Sales Return or Purchase in this half, is stamped into
                ' Cells(22).
                MainTransaction.MainDataGridView.CurrentRow.Cells(22).Value = MainTransaction.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(23).Value = MainTransaction.ReferMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(24).Value = MainTransaction.PartyMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(36).Value = MainTransaction.TaxNoTXT.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(25).Value = MainTransaction.EmployeeMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(26).Value = Form1.UserLabel.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(29).Value = "MIXED"
                ' Cells(31) repeats the Cells(5) rate this block priced with.
                MainTransaction.MainDataGridView.CurrentRow.Cells(31).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(5).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(32).Value = MainTransaction.MarrationMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(23).Value = MainTransaction.ReferMain.Text
                ' Cost updates are skipped when unit conversion is on.
                If MainTransaction.UpdateItemHead_Cost_SalesPrice_TextBox.Text = "Auto Update Cost & Sales Price On Save" Then
                    If MainTransaction.ItemConversionTextBox.Text <> "UnitConversionEnabled" Then 'unitcodeset2
                        MainTransaction.ItemMasterBindingSource.Filter = "ItemCode = '" & Convert.ToString(MainTransaction.MainDataGridView.CurrentRow.Cells(1).Value).Replace("'", "''") & "'"
                        ' The item's cost takes the line's Cells(5) rate.
                        MainTransaction.ItemMasterDataGridView.CurrentRow.Cells(6).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(5).Value
                        ' The sale price takes the line's Cells(6) rate.
                        MainTransaction.ItemMasterDataGridView.CurrentRow.Cells(7).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(6).Value
                        MainTransaction.Validate()
                        MainTransaction.ItemMasterBindingSource.EndEdit()
                        ' The item master change is sent to the database in this tick.
                        MainTransaction.ItemMasterTableAdapter.Update(MainTransaction.RPDataDataSet)
                    End If
                End If
                If MainTransaction.UpdateItemHead_Cost_SalesPrice_TextBox.Text = "Update Cost Price As Average Cost" Then
                    ' The history is narrowed to this item and to rows whose MVoucherMode equals
                    ' this form's title.
                    MainTransaction.MainBindingSource3.Filter = "MItemCode = '" & Convert.ToString(MainTransaction.MainDataGridView.CurrentRow.Cells(1).Value).Replace("'", "''") & "'and MVoucherMode ='" & MainTransaction.Text & "'"
                    ' Iq starts at 0, so an item with no history rows leaves avgqtytxt at 0, and
                    ' the division below has nothing to divide by.
                    Dim Iq As String = 0
                    For i = 0 To MainTransaction.AvgCostingGrid.RowCount - 1
                        ' Each history row's Cells(2) is added to Iq.
                        Iq += MainTransaction.AvgCostingGrid.Rows(i).Cells(2).Value
                    Next
                    MainTransaction.avgqtytxt.Text = Iq
                    Dim Itot As String = 0
                    For i = 0 To MainTransaction.AvgCostingGrid.RowCount - 1
                        ' Each history row's Cells(4) is added to Itot.
                        Itot += MainTransaction.AvgCostingGrid.Rows(i).Cells(4).Value
                    Next
                    MainTransaction.avgtotaltxt.Text = Itot
                    ' An empty history gives NaN or Infinity here, not an exception.
                    MainTransaction.AverageCostTxt.Text = Val(MainTransaction.avgtotaltxt.Text) / Val(MainTransaction.avgqtytxt.Text)
                    ' CDbl turns the quotient text back into a Double, and n2 then rounds it, so
                    ' 107.5 becomes "107.50".
                    MainTransaction.AverageCostTxt.Text = String.Format("{0:n2}", CDbl(MainTransaction.AverageCostTxt.Text))
                    ' The commas are stripped so Val does not stop at the group separator.
                    MainTransaction.AverageCostTxt.Text = MainTransaction.AverageCostTxt.Text.Replace(",", String.Empty)
                    If MainTransaction.ItemConversionTextBox.Text <> "UnitConversionEnabled" Then 'unitcodeset2
                        MainTransaction.ItemMasterBindingSource.Filter = "ItemCode = '" & Convert.ToString(MainTransaction.MainDataGridView.CurrentRow.Cells(1).Value).Replace("'", "''") & "'"
                        ' Val reads the comma-free text, so "1234.50" becomes 1234.5 in the item's
                        ' cost column.
                        MainTransaction.ItemMasterDataGridView.CurrentRow.Cells(6).Value = Val(MainTransaction.AverageCostTxt.Text)
                        ' The sale price comes from the line's Cells(6), unchanged by the
                        ' averaging.
                        MainTransaction.ItemMasterDataGridView.CurrentRow.Cells(7).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(6).Value
                        MainTransaction.Validate()
                        MainTransaction.ItemMasterBindingSource.EndEdit()
                        ' The averaged cost reaches the database in this tick.
                        MainTransaction.ItemMasterTableAdapter.Update(MainTransaction.RPDataDataSet)
                    End If
                End If
            End If 'rate sum fixed
            ' OUT prices from Cells(6), fills Cells(16) and writes the stock quantity to
            ' Cells(18).
            If MainTransaction.INOUTText.Text = "OUT" Then
                ' As in the other blocks, this handler covers only the blank check on Cells(13).
                On Error GoTo WillCSerror5
                If String.IsNullOrWhiteSpace(MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value.ToString) Then
                    MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value = "0"
                End If
WillCSerror5:
                On Error GoTo -1
                On Error GoTo 0
                ' This is the Cells(6) rate again: 4 × 30 - 4 × 2 = 112.
                MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(6).Value - MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value
                ' 112 / 4 = 28, and 10 percent of that gives 2.8 of tax per unit.
                MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value = ((MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value / MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) * MainTransaction.MainDataGridView.CurrentRow.Cells(7).Value) / 100
                ' 4 × 2.8 = 11.2.
                MainTransaction.MainDataGridView.CurrentRow.Cells(9).Value = (MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value)
                MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value = (MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value / MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) + MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(11).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value - MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value
                ' 4 × 30.8 = 123.2.
                MainTransaction.MainDataGridView.CurrentRow.Cells(12).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value
                ' 112 + 11.2 = 123.2.
                MainTransaction.MainDataGridView.CurrentRow.Cells(15).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value + MainTransaction.MainDataGridView.CurrentRow.Cells(9).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(39).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value
                ' With Cells(6) 30, Cells(5) 25, Cells(3) 4 and Cells(13) 2, the result is 5 × 4 -
                ' 8 = 12.
                MainTransaction.MainDataGridView.CurrentRow.Cells(16).Value = (MainTransaction.MainDataGridView.CurrentRow.Cells(6).Value - MainTransaction.MainDataGridView.CurrentRow.Cells(5).Value) * MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value - MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value
                If MainTransaction.MainDataGridView.CurrentRow.Cells(28).Value <> "Service" Then
                    If MainTransaction.ItemConversionTextBox.Text = "UnitConversionEnabled" Then 'unitcodeset2
                        ' For OUT lines the converted quantity lands in Cells(18).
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
                MainTransaction.MainDataGridView.CurrentRow.Cells(29).Value = "MIXED"
                ' Cells(31) takes the Cells(6) rate.
                MainTransaction.MainDataGridView.CurrentRow.Cells(31).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(6).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(32).Value = MainTransaction.MarrationMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(23).Value = MainTransaction.ReferMain.Text
            End If
            '--------------------------------------------Sales Return---------------------------------------------------
            If MainTransaction.INOUTText.Text = "SRIN" Then
                ' SRIN prices from Cells(6) and fills Cells(16), but uses Cells(17) for stock.
                On Error GoTo WillCSerror6
                If String.IsNullOrWhiteSpace(MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value.ToString) Then
                    MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value = "0"
                End If
WillCSerror6:
                On Error GoTo -1
                On Error GoTo 0
                ' SRIN prices from Cells(6), like OUT.
                MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(6).Value - MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value = ((MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value / MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) * MainTransaction.MainDataGridView.CurrentRow.Cells(7).Value) / 100
                MainTransaction.MainDataGridView.CurrentRow.Cells(9).Value = (MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value)
                MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value = (MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value / MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) + MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(11).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value - MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(12).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(15).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value + MainTransaction.MainDataGridView.CurrentRow.Cells(9).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(39).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value
                ' With equal Cells(6) and Cells(5), only the discount total remains, so the
                ' example gives -8.
                MainTransaction.MainDataGridView.CurrentRow.Cells(16).Value = (MainTransaction.MainDataGridView.CurrentRow.Cells(6).Value - MainTransaction.MainDataGridView.CurrentRow.Cells(5).Value) * MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value - MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value
                If MainTransaction.MainDataGridView.CurrentRow.Cells(28).Value <> "Service" Then
                    If MainTransaction.ItemConversionTextBox.Text = "UnitConversionEnabled" Then 'unitcodeset2
                        ' SRIN keeps stock in Cells(17), like IN.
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
                MainTransaction.MainDataGridView.CurrentRow.Cells(29).Value = "MIXED"
                ' Cells(31) takes the Cells(6) rate used for this line.
                MainTransaction.MainDataGridView.CurrentRow.Cells(31).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(6).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(32).Value = MainTransaction.MarrationMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(23).Value = MainTransaction.ReferMain.Text
            End If
            '----------------------------------------------------------------------------------------------------------------
            If MainTransaction.INOUTText.Text = "PROUT" Then
                ' PROUT prices from Cells(5) and can update costs, but uses Cells(18) for stock.
                On Error GoTo WillCSerror7
                If String.IsNullOrWhiteSpace(MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value.ToString) Then
                    MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value = "0"
                End If
WillCSerror7:
                On Error GoTo -1
                On Error GoTo 0
                ' PROUT prices from Cells(5), like IN.
                MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(5).Value - MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value = ((MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value / MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) * MainTransaction.MainDataGridView.CurrentRow.Cells(7).Value) / 100
                MainTransaction.MainDataGridView.CurrentRow.Cells(9).Value = (MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value)
                MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value = (MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value / MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value) + MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(11).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value - MainTransaction.MainDataGridView.CurrentRow.Cells(8).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(12).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(10).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(15).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(14).Value + MainTransaction.MainDataGridView.CurrentRow.Cells(9).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(39).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(3).Value * MainTransaction.MainDataGridView.CurrentRow.Cells(13).Value
                If MainTransaction.MainDataGridView.CurrentRow.Cells(28).Value <> "Service" Then
                    If MainTransaction.ItemConversionTextBox.Text = "UnitConversionEnabled" Then 'unitcodeset2
                        ' PROUT keeps stock in Cells(18), like OUT.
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
                MainTransaction.MainDataGridView.CurrentRow.Cells(29).Value = "MIXED"
                MainTransaction.MainDataGridView.CurrentRow.Cells(31).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(5).Value
                MainTransaction.MainDataGridView.CurrentRow.Cells(32).Value = MainTransaction.MarrationMain.Text
                MainTransaction.MainDataGridView.CurrentRow.Cells(23).Value = MainTransaction.ReferMain.Text
                ' PROUT can write the item's cost and sale price, under the same conditions as IN.
                If MainTransaction.UpdateItemHead_Cost_SalesPrice_TextBox.Text = "Auto Update Cost & Sales Price On Save" Then
                    If MainTransaction.ItemConversionTextBox.Text <> "UnitConversionEnabled" Then 'unitcodeset2
                        MainTransaction.ItemMasterBindingSource.Filter = "ItemCode = '" & Convert.ToString(MainTransaction.MainDataGridView.CurrentRow.Cells(1).Value).Replace("'", "''") & "'"
                        MainTransaction.ItemMasterDataGridView.CurrentRow.Cells(6).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(5).Value
                        MainTransaction.ItemMasterDataGridView.CurrentRow.Cells(7).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(6).Value
                        MainTransaction.Validate()
                        MainTransaction.ItemMasterBindingSource.EndEdit()
                        MainTransaction.ItemMasterTableAdapter.Update(MainTransaction.RPDataDataSet)
                    End If
                End If
                If MainTransaction.UpdateItemHead_Cost_SalesPrice_TextBox.Text = "Update Cost Price As Average Cost" Then
                    ' The history filter again pairs the item code with this form's title.
                    MainTransaction.MainBindingSource3.Filter = "MItemCode = '" & Convert.ToString(MainTransaction.MainDataGridView.CurrentRow.Cells(1).Value).Replace("'", "''") & "'and MVoucherMode ='" & MainTransaction.Text & "'"
                    Dim Iq As String = 0
                    For i = 0 To MainTransaction.AvgCostingGrid.RowCount - 1
                        Iq += MainTransaction.AvgCostingGrid.Rows(i).Cells(2).Value
                    Next
                    MainTransaction.avgqtytxt.Text = Iq
                    Dim Itot As String = 0
                    For i = 0 To MainTransaction.AvgCostingGrid.RowCount - 1
                        Itot += MainTransaction.AvgCostingGrid.Rows(i).Cells(4).Value
                    Next
                    MainTransaction.avgtotaltxt.Text = Itot
                    ' Totals 4300 over quantity 40 give 107.5, and an empty history gives NaN or
                    ' Infinity.
                    MainTransaction.AverageCostTxt.Text = Val(MainTransaction.avgtotaltxt.Text) / Val(MainTransaction.avgqtytxt.Text)
                    MainTransaction.AverageCostTxt.Text = String.Format("{0:n2}", CDbl(MainTransaction.AverageCostTxt.Text))
                    MainTransaction.AverageCostTxt.Text = MainTransaction.AverageCostTxt.Text.Replace(",", String.Empty)
                    If MainTransaction.ItemConversionTextBox.Text <> "UnitConversionEnabled" Then 'unitcodeset2
                        MainTransaction.ItemMasterBindingSource.Filter = "ItemCode = '" & Convert.ToString(MainTransaction.MainDataGridView.CurrentRow.Cells(1).Value).Replace("'", "''") & "'"
                        ' The rounded, comma-free average becomes the item's cost.
                        MainTransaction.ItemMasterDataGridView.CurrentRow.Cells(6).Value = Val(MainTransaction.AverageCostTxt.Text)
                        MainTransaction.ItemMasterDataGridView.CurrentRow.Cells(7).Value = MainTransaction.MainDataGridView.CurrentRow.Cells(6).Value
                        MainTransaction.Validate()
                        MainTransaction.ItemMasterBindingSource.EndEdit()
                        ' This Update saves the averaged cost for the PROUT line in this tick.
                        MainTransaction.ItemMasterTableAdapter.Update(MainTransaction.RPDataDataSet)
                    End If
                End If
            End If
            'CALC SUM
            Dim tBill1 As String = 0
            ' tBill1 is a String, so Cells(15) must hold numbers for += to add.
            For i = 0 To MainTransaction.MainDataGridView.RowCount - 1
                ' Every row's Cells(15) is added, including lines this timer has not reached yet.
                tBill1 += MainTransaction.MainDataGridView.Rows(i).Cells(15).Value
            Next
            ' TotalTaxTxt is refreshed from the line taxes first, as in the first branch.
            Dim GSTsum As String = 0
            For i = 0 To MainTransaction.MainDataGridView.RowCount - 1
                ' Line taxes from Cells(9) of every row are summed into GSTsum.
                GSTsum += MainTransaction.MainDataGridView.Rows(i).Cells(9).Value
            Next

            ' The tax total is shown unrounded.
            MainTransaction.TotalTaxTxt.Text = GSTsum
            ' A single line of 123.2 with tax 11.2 and discount 0 gives 123.2 - 11.2 + 0 = 112.
            MainTransaction.TotalBillAmt.Text = Val(tBill1) - Val(MainTransaction.TotalTaxTxt.Text) + Val(MainTransaction.PurBillDiscountTextBox.Text)

            ' This equals the sum of Cells(15) plus ExtraAccBtn, because the discount and tax
            ' terms cancel.
            MainTransaction.BillAmountNet.Text = Val(MainTransaction.TotalBillAmt.Text) + Val(MainTransaction.ExtraAccBtn.Text) + Val(MainTransaction.TotalTaxTxt.Text) - Val(MainTransaction.PurBillDiscountTextBox.Text)


            ' The invoice is written only when the two texts match exactly.
            If MainTransaction.COUNT.Text = MainTransaction.intexlxt.Text Then

                ' Every row but the last is removed, so a grid of 5 rows loses 4.
                If MainTransaction.CheckBox1.Checked = True Then
                    ' The loop bound is fixed when the loop starts, so rows removed inside it do
                    ' not shorten the count.
                    For i = 0 To MainTransaction.MainSingleDataGridView.Rows.Count - 2
                        MainTransaction.MainSingleDataGridView.Rows.RemoveAt(0)
                    Next i
                    ' The ledger grid is trimmed to its last row by the same rule.
                    For i = 0 To MainTransaction.LedgerMasterDataGridView.Rows.Count - 2
                        MainTransaction.LedgerMasterDataGridView.Rows.RemoveAt(0)
                    Next i
                End If
                ' Every header write below goes to MainSingleDataGridView.CurrentRow, which is the
                ' row AddNew just added.
                MainTransaction.MainSingleBindingSource.AddNew()
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(0).Value = MainTransaction.VcNoMain.Text
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(1).Value = MainTransaction.ReferMain.Text
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(2).Value = MainTransaction.DatePicMain.Text
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(3).Value = MainTransaction.TimePicMain.Text
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(4).Value = MainTransaction.PartyMain.Text
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(23).Value = MainTransaction.TaxNoTXT.Text
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(25).Value = MainTransaction.TotalBillAmt.Text
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(26).Value = MainTransaction.PurBillDiscountTextBox.Text
                ' With TotalBillAmt 112 and a discount of 0, Cells(27) holds 112.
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
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(12).Value = "MIXED"
                ' The amount in words is stored on the header as typed.
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(19).Value = MainTransaction.InWords.Text
                Dim tqty As String = 0
                For i = 0 To MainTransaction.MainDataGridView.RowCount - 1
                    ' Quantities from every line's Cells(3) are summed, so lines of 4 and 6 give
                    ' 10.
                    tqty += MainTransaction.MainDataGridView.Rows(i).Cells(3).Value
                Next
                ' The quantity total is stored as the running text.
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(13).Value = tqty

                Dim tdisc As String = 0
                For i = 0 To MainTransaction.MainDataGridView.RowCount - 1
                    ' Only OUT and SRIN lines fill Cells(16). Other lines add whatever the cell
                    ' already holds.
                    tdisc += MainTransaction.MainDataGridView.Rows(i).Cells(16).Value
                Next
                ' The summed Cells(16) values become the header's Cells(14).
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(14).Value = tdisc
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(15).Value = Form1.UserLabel.Text
                ' The cash part is stored through Val, so a blank box gives 0.
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(16).Value = Val(MixedCashTxt.Text)
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(17).Value = Val(MixedBankTxt.Text)
                ' The credit part is stored on the header only. No ledger row of this half uses
                ' it.
                MainTransaction.MainSingleDataGridView.CurrentRow.Cells(18).Value = Val(MixedCreditTxt.Text)
                'mix cash recipt
                MainTransaction.LedgerMasterBindingSource.AddNew()
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(1).Value = MainTransaction.VcNoMain.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(2).Value = MainTransaction.PartyMain.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(3).Value = MainTransaction.DatePicMain.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(4).Value = MainTransaction.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(5).Value = MainTransaction.VcNoMain.Text
                ' Here the party row carries the paid part, cash plus bank, in column 6. In the
                ' first half it sat in column 7.
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(6).Value = Val(MixedCashTxt.Text) + Val(MixedBankTxt.Text)
                ' Column 7 holds the net bill, 123.2 in the example with no extra charge.
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(7).Value = Val(MainTransaction.BillAmountNet.Text)
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(9).Value = MainTransaction.MarrationMain.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(10).Value = Form1.UserLabel.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(12).Value = Form1.SymbolTextBox.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(11).Value = MainTransaction.InWords.Text
                'mix cash
                MainTransaction.LedgerMasterBindingSource.AddNew()
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(1).Value = MainTransaction.VcNoMain.Text
                ' The cash account name comes from MixCashAccountCombo on this form.
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(2).Value = MixCashAccountCombo.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(3).Value = MainTransaction.DatePicMain.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(4).Value = MainTransaction.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(5).Value = MainTransaction.VcNoMain.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(6).Value = "0"
                ' The cash account is posted in column 7 here, where the first half used column 6.
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(7).Value = Val(MixedCashTxt.Text)
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(9).Value = MainTransaction.MarrationMain.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(10).Value = Form1.UserLabel.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(12).Value = Form1.SymbolTextBox.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(11).Value = MainTransaction.InWords.Text
                'mix bank 
                MainTransaction.LedgerMasterBindingSource.AddNew()
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(1).Value = MainTransaction.VcNoMain.Text
                ' The bank account name comes from MixBankAccountCombo.
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(2).Value = MixBankAccountCombo.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(3).Value = MainTransaction.DatePicMain.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(4).Value = MainTransaction.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(5).Value = MainTransaction.VcNoMain.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(6).Value = "0"
                ' The bank amount sits in column 7 as well.
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(7).Value = Val(MixedBankTxt.Text)
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(9).Value = MainTransaction.MarrationMain.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(10).Value = Form1.UserLabel.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(12).Value = Form1.SymbolTextBox.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(11).Value = MainTransaction.InWords.Text
                'hq
                MainTransaction.LedgerMasterBindingSource.AddNew()
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(1).Value = MainTransaction.VcNoMain.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(2).Value = MainTransaction.TittleHead.Text
                ' Only the TittleHead row records the party in Cells(15).
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(15).Value = MainTransaction.PartyMain.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(3).Value = MainTransaction.DatePicMain.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(4).Value = MainTransaction.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(5).Value = MainTransaction.VcNoMain.Text
                ' TittleHead takes the net bill in column 6. With cash 100 and bank 20, column 6
                ' totals 120 + 123.2 and column 7 totals 123.2 + 100 + 20, both 243.2.
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(6).Value = Val(MainTransaction.BillAmountNet.Text)
                ' TittleHead gets the text "0" in column 7.
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(7).Value = "0"
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(9).Value = MainTransaction.MarrationMain.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(10).Value = Form1.UserLabel.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(12).Value = Form1.SymbolTextBox.Text
                MainTransaction.LedgerMasterDataGridView.CurrentRow.Cells(11).Value = MainTransaction.InWords.Text
                ' Without CheckBox1, MainLastINV's Cells(2) also takes the voucher number. With
                ' it, only Cells(29) does.
                If MainTransaction.CheckBox1.Checked = False Then
                    MainTransaction.MainLastINVDataGridView.CurrentRow.Cells(2).Value = MainTransaction.VcNoMain.Text
                    MainTransaction.MainLastINVDataGridView.CurrentRow.Cells(29).Value = MainTransaction.VcNoMain.Text
                Else
                    MainTransaction.MainLastINVDataGridView.CurrentRow.Cells(29).Value = MainTransaction.VcNoMain.Text
                End If
                ' UpdateAll runs first. Each later Update then sends only rows still marked
                ' changed after the EndEdit just before it.
                MainTransaction.Validate()
                MainTransaction.MainBindingSource.EndEdit()
                ' The whole RPDataDataSet is handed to UpdateAll after MainBindingSource commits
                ' its pending edit.
                MainTransaction.TableAdapterManager.UpdateAll(MainTransaction.RPDataDataSet)
                MainTransaction.Validate()
                MainTransaction.ItemMasterBindingSource.EndEdit()
                ' Item master changes still pending are sent here.
                MainTransaction.ItemMasterTableAdapter.Update(MainTransaction.RPDataDataSet)

                MainTransaction.Validate()
                MainTransaction.MainLastINVBindingSource.EndEdit()
                ' The MainLastINV voucher number is saved here.
                MainTransaction.MainLastINVTableAdapter.Update(MainTransaction.RPDataDataSet)
                MainTransaction.Validate()
                MainTransaction.MainSingleBindingSource.EndEdit()
                ' The new header row is committed and sent.
                MainTransaction.MainSingleTableAdapter.Update(MainTransaction.RPDataDataSet)
                MainTransaction.Validate()
                MainTransaction.LedgerMasterBindingSource.EndEdit()
                ' The four new ledger rows are committed and sent.
                MainTransaction.LedgerMasterTableAdapter.Update(MainTransaction.RPDataDataSet)
                MainTransaction.Validate()
                MainTransaction.LedgerMasterBindingSource1.EndEdit()
                ' LedgerMasterBindingSource1 is committed and its changes are sent through the
                ' same ledger adapter.
                MainTransaction.LedgerMasterTableAdapter.Update(MainTransaction.RPDataDataSet)

                MainTransaction.Validate()
                MainTransaction.MainSingleBindingSource2.EndEdit()
                ' MainSingleBindingSource2 is committed and sent through MainSingleTableAdapter.
                MainTransaction.MainSingleTableAdapter.Update(MainTransaction.RPDataDataSet)

                MainTransaction.Validate()
                MainTransaction.MainBindingSource4.EndEdit()
                ' MainBindingSource4 is committed and sent through MainTableAdapter.
                MainTransaction.MainTableAdapter.Update(MainTransaction.RPDataDataSet)
                ' The timer is stopped before any Close so the save cannot run again.
                MixedTimer.Enabled = False
                ' Party, invoice number and form title are copied to Form1 for use after this form
                ' closes.
                Form1.PartyNameTempText.Text = MainTransaction.PartyMain.Text
                Form1.TempVCINVNo.Text = MainTransaction.VcNoMain.Text
                Form1.TempFormName.Text = MainTransaction.Text
                ' The form title is placed in InvTittleTextBox so the save just below stores it.
                MainTransaction.InvTittleTextBox.Text = MainTransaction.Text
                MainTransaction.Validate()
                MainTransaction.InvtitleBindingSource.EndEdit()
                ' The title row reaches the database before any print path runs.
                MainTransaction.InvtitleTableAdapter.Update(MainTransaction.RPDataDataSet)
                ' Only this exact text opens PurchasePrintFrm.
                If MainTransaction.PrintPreviewOnSaveTextBox.Text = "Show Print Preview After Save" Then
                    PurchasePrintFrm.MdiParent = Form1
                    ' MdiParent was set just before, so the preview opens inside Form1.
                    PurchasePrintFrm.Show()
                    ' This form closes after the preview is shown.
                    Me.Close()
                End If
                If MainTransaction.PrintPreviewOnSaveTextBox.Text = "Save Without Print" Then
                    ' Close does not end this handler, and the lines after it still run.
                    Me.Close()
                    ' RefreshTimer on MainTransaction is enabled even though this form has been
                    ' closed.
                    MainTransaction.RefreshTimer.Enabled = True
                End If
                If MainTransaction.PrintPreviewOnSaveTextBox.Text = "Quick Invoice Roll Print 1" Then
                    ' The roll print opens QuickPrintFrm as a child of Form1.
                    QuickPrintFrm.MdiParent = Form1
                    QuickPrintFrm.Show()
                    QuickPrintFrm.INVTxt.Text = MainTransaction.VcNoMain.Text
                    ' This form closes before the print timer starts.
                    Me.Close()
                    ' The timer starts only after INVTxt holds the invoice number.
                    QuickPrintFrm.PrintClickTimer.Enabled = True
                End If
            End If 'send invoice value check

            '------------------------------------------ALTER ROW ----------------------------
            On Error GoTo AlterRowError1
            ' Past the last ListBox1 entry, the ArgumentOutOfRangeException lands on the label
            ' below.
            MainTransaction.ListBox1.SelectedIndex = MainTransaction.ListBox1.SelectedIndex + 1
' This label is the last statement of this half, so a trapped advance past the final ListBox1
' entry ends the tick quietly.
AlterRowError1:
        End If 'form condition over-----------
        '-------------------------------------------------------------------------------------------
    End Sub
End Class
