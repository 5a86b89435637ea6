' Turns each line of a stock or trading voucher into its computed figures and, on the final tick,
' saves the whole voucher. Each SavingTimer tick works on MainDataGridView's current row and picks
' a pricing branch by INOUTText. Lines in the IN, PROUT and NOIN branches are priced from cell 5;
' lines in the OUT, SRIN and NOOUT branches are priced from cell 6. The tick then recomputes the
' voucher totals over every grid row. When COUNT.Text equals intexlxt.Text it builds one header
' row in MainSingleBindingSource, may open the SMS form, saves the dataset through the table
' adapters and shows PurchasePrintFrm. Every tick ends by moving ListBox1's selection forward one
' item.
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.BandedGrid

Partial Public Class MainTransaction
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each tick handles only the grid's current row plus the running totals, so a full save spans
    ''' several ticks. The timer is switched off only inside the header block, which runs on the
    ''' tick where COUNT.Text matches intexlxt.Text.
    ''' </summary>
    Private Sub SavingTimer_Tick(sender As Object, e As EventArgs) Handles SavingTimer.Tick
        ' Saves once inwordsseperatetimer has used up FullAmtTxt, so the header gets the amount in words.
        If FullAmtTxt.Text <> "" Then Exit Sub


        ' The window caption picks the voucher type, and only these nine captions are handled. For
        ' any other caption the tick does nothing, including leaving the timer running and
        ' ListBox1 where it is.
        If Me.Text = "Purchase Order" Or Me.Text = "Opening Stock" Or Me.Text = "Stock Adjustment(Stock Out)" Or Me.Text = "Stock Adjustment(Stock In)" Or Me.Text = "Delivery Note" Or Me.Text = "Receipt Note" Or Me.Text = "Quotation" Or Me.Text = "Sales Order" Or Me.Text = "JobCard" Then

            ' Quotes in the item code are doubled so the value stays one literal inside the filter
            ' expression. The item master view is narrowed to this row's item so that later writes
            ' to ItemMasterDataGridView's current row land on that item.
            ItemMasterBindingSource.Filter = ("ItemCode = '" & Convert.ToString(Me.MainDataGridView.CurrentRow.Cells(1).Value).Replace("'", "''") & "'")
            ' Narrows the unit conversions to this item and the unit held in cell 4. The branches
            ' below read the factor from cell 2 of UnitConversionDataGridView's current row.
            UnitConversionBindingSource.Filter = ("UnitConvItemCode = '" & Convert.ToString(Me.MainDataGridView.CurrentRow.Cells(1).Value).Replace("'", "''") & "'and CunversionHead ='" & Convert.ToString(Me.MainDataGridView.CurrentRow.Cells(4).Value).Replace("'", "''") & "'")

            ' The line is flagged before any branch runs, so it carries this status whatever
            ' INOUTText holds.
            Me.MainDataGridView.CurrentRow.Cells(30).Value = "Non-Processed"

            ' Inward pricing works from cell 5. Cell 3 is the multiplier everywhere, and cell 13
            ' is a per-unit amount taken off the price.
            If INOUTText.Text = "IN" Then


                ' If cell 13 is Nothing, its ToString raises, and control jumps to ErrHand without
                ' zero-filling. Either path then continues at the discount step.
                On Error GoTo ErrHand

                ' A blank discount is replaced by "0" so the arithmetic below gets a number.
                If String.IsNullOrWhiteSpace(Me.MainDataGridView.CurrentRow.Cells(13).Value.ToString) Then
                    Me.MainDataGridView.CurrentRow.Cells(13).Value = "0"

                End If
ErrHand:
                ' A non-zero header percentage overrides any per-line discount. Example: cell 5 =
                ' 100 and DiscPerTxt = 10 give cell 13 = 10 per unit.
                If Val(DiscPerTxt.Text) <> 0 Then
                    Me.MainDataGridView.CurrentRow.Cells(13).Value = (Me.MainDataGridView.CurrentRow.Cells(5).Value * Val(DiscPerTxt.Text)) / 100

                End If

                ' Cell 14 is the line value after discount. Example: cell 3 = 2, cell 5 = 100 and
                ' cell 13 = 10 give 200 - 20 = 180.
                Me.MainDataGridView.CurrentRow.Cells(14).Value = (Me.MainDataGridView.CurrentRow.Cells(3).Value * Me.MainDataGridView.CurrentRow.Cells(5).Value) - (Me.MainDataGridView.CurrentRow.Cells(13).Value * Me.MainDataGridView.CurrentRow.Cells(3).Value)
                ' Cell 8 is per-unit tax at the rate in cell 7, applied to the discounted unit
                ' price. Example: cell 7 = 5 gives (180 / 2 × 5) / 100 = 4.5.
                Me.MainDataGridView.CurrentRow.Cells(8).Value = (((Me.MainDataGridView.CurrentRow.Cells(14).Value / Me.MainDataGridView.CurrentRow.Cells(3).Value) * Me.MainDataGridView.CurrentRow.Cells(7).Value) / 100)
                ' Continuing the example, cell 9 = 2 × 4.5 = 9 (tax for the line), cell 10 = 90 +
                ' 4.5 = 94.5 (unit price with tax) and cell 11 = 94.5 - 4.5 = 90.
                Me.MainDataGridView.CurrentRow.Cells(9).Value = Me.MainDataGridView.CurrentRow.Cells(3).Value * Me.MainDataGridView.CurrentRow.Cells(8).Value
                Me.MainDataGridView.CurrentRow.Cells(10).Value = ((Me.MainDataGridView.CurrentRow.Cells(14).Value / Me.MainDataGridView.CurrentRow.Cells(3).Value) + Me.MainDataGridView.CurrentRow.Cells(8).Value)
                Me.MainDataGridView.CurrentRow.Cells(11).Value = Me.MainDataGridView.CurrentRow.Cells(10).Value - Me.MainDataGridView.CurrentRow.Cells(8).Value
                ' Continuing the example, cell 12 = 2 × 94.5 = 189. Cell 15 = 180 + 9 = 189 gives
                ' the same total by another route, and cell 39 = 2 × 10 = 20 is the line's total
                ' discount.
                Me.MainDataGridView.CurrentRow.Cells(12).Value = (Me.MainDataGridView.CurrentRow.Cells(3).Value * Me.MainDataGridView.CurrentRow.Cells(10).Value)
                Me.MainDataGridView.CurrentRow.Cells(15).Value = Me.MainDataGridView.CurrentRow.Cells(14).Value + Me.MainDataGridView.CurrentRow.Cells(9).Value
                Me.MainDataGridView.CurrentRow.Cells(39).Value = (Me.MainDataGridView.CurrentRow.Cells(3).Value * Me.MainDataGridView.CurrentRow.Cells(13).Value)


                ' Service lines get no stock quantity. Other lines record the inward quantity in
                ' cell 17, scaled by the unit factor when conversion is enabled. Example: 3 units
                ' with a factor of 12 record 36.
                If Me.MainDataGridView.CurrentRow.Cells(28).Value <> "Service" Then
                    If ItemConversionTextBox.Text = "UnitConversionEnabled" Then
                        ' This relies on UnitConversionDataGridView having a current row left by
                        ' the filter set above.
                        Me.MainDataGridView.CurrentRow.Cells(17).Value = Val(Me.MainDataGridView.CurrentRow.Cells(3).Value) * Val(Me.UnitConversionDataGridView.CurrentRow.Cells(2).Value)
                    Else
                        Me.MainDataGridView.CurrentRow.Cells(17).Value = Me.MainDataGridView.CurrentRow.Cells(3).Value
                    End If
                End If


                ' Copies the voucher header fields onto the line so each line stands alone when
                ' saved. Cell 23 is written twice in this block with the same value.
                Me.MainDataGridView.CurrentRow.Cells(19).Value = DatePicMain.Text
                Me.MainDataGridView.CurrentRow.Cells(20).Value = TimePicMain.Text
                Me.MainDataGridView.CurrentRow.Cells(21).Value = VcNoMain.Text
                Me.MainDataGridView.CurrentRow.Cells(22).Value = Me.Text
                Me.MainDataGridView.CurrentRow.Cells(23).Value = ReferMain.Text
                Me.MainDataGridView.CurrentRow.Cells(24).Value = PartyMain.Text
                Me.MainDataGridView.CurrentRow.Cells(36).Value = TaxNoTXT.Text
                Me.MainDataGridView.CurrentRow.Cells(25).Value = EmployeeMain.Text
                Me.MainDataGridView.CurrentRow.Cells(26).Value = Form1.UserLabel.Text
                Me.MainDataGridView.CurrentRow.Cells(29).Value = "CASH"
                ' Cell 31 keeps the price the line was valued at. Here that is cell 5; the
                ' branches priced from cell 6 store cell 6.
                Me.MainDataGridView.CurrentRow.Cells(31).Value = Me.MainDataGridView.CurrentRow.Cells(5).Value
                Me.MainDataGridView.CurrentRow.Cells(32).Value = MarrationMain.Text
                Me.MainDataGridView.CurrentRow.Cells(23).Value = ReferMain.Text


                'Auto update Cost & Sales Price
                If UpdateItemHead_Cost_SalesPrice_TextBox.Text = "Auto Update Cost & Sales Price On Save" Then

                    ' The item master price update is skipped for unit-converted items, so the
                    ' item's prices are only overwritten when cells 5 and 6 are in the item's own
                    ' unit.
                    If ItemConversionTextBox.Text <> "UnitConversionEnabled" Then
                        ItemMasterBindingSource.Filter = ("ItemCode = '" & Convert.ToString(Me.MainDataGridView.CurrentRow.Cells(1).Value).Replace("'", "''") & "'")
                        ' Copies the line's cell 5 and cell 6 into item master cells 6 and 7,
                        ' relying on the filter having left the matching item as the current row.
                        Me.ItemMasterDataGridView.CurrentRow.Cells(6).Value = Me.MainDataGridView.CurrentRow.Cells(5).Value
                        Me.ItemMasterDataGridView.CurrentRow.Cells(7).Value = Me.MainDataGridView.CurrentRow.Cells(6).Value

                        ' Validate and EndEdit commit the pending grid edit into the dataset row.
                        ' Without them, Update would not see the new prices.
                        Me.Validate()
                        Me.ItemMasterBindingSource.EndEdit()
                        Me.ItemMasterTableAdapter.Update(Me.RPDataDataSet)
                    End If

                End If


                ' In this mode the item's cell 6 in the master becomes a weighted average. It is
                ' total cost over total quantity, summed across AvgCostingGrid after narrowing to
                ' this item and voucher type.
                If UpdateItemHead_Cost_SalesPrice_TextBox.Text = "Update Cost Price As Average Cost" Then

                    ' The item code has its quotes doubled; Me.Text is one of the fixed captions
                    ' accepted above.
                    MainBindingSource3.Filter = "MItemCode = '" & Convert.ToString(Me.MainDataGridView.CurrentRow.Cells(1).Value).Replace("'", "''") & "'and MVoucherMode ='" & Me.Text & "'"

                    Dim totalqty As String
                    totalqty = 0
                    ' Sums column 2 of every AvgCostingGrid row as the quantity basis for the
                    ' average.
                    For i = 0 To Me.AvgCostingGrid.RowCount - 1
                        totalqty = totalqty + Me.AvgCostingGrid.Rows(i).Cells(2).Value
                    Next
                    avgqtytxt.Text = totalqty

                    Dim totalcost As String

                    totalcost = 0
                    ' Sums column 4 of every AvgCostingGrid row as the cost basis. Example: costs
                    ' of 300 and 200 over quantities of 1 and 3 give 500 over 4.
                    For i = 0 To Me.AvgCostingGrid.RowCount - 1
                        totalcost = totalcost + Me.AvgCostingGrid.Rows(i).Cells(4).Value
                    Next
                    avgtotaltxt.Text = totalcost

                    ' Continuing the example, 500 / 4 = 125, which the next line formats as
                    ' "125.00".
                    AverageCostTxt.Text = Val(avgtotaltxt.Text) / Val(avgqtytxt.Text)
                    AverageCostTxt.Text = String.Format("{0:n2}", CDbl(AverageCostTxt.Text))
                    ' The n2 format adds thousands separators, for example "1,250.50". Removing
                    ' them matters because Val stops reading at a comma and would turn that into
                    ' 1.
                    AverageCostTxt.Text = AverageCostTxt.Text.Replace(",", String.Empty)



                    ' As with the auto-update mode, unit-converted items leave the item master
                    ' untouched.
                    If ItemConversionTextBox.Text <> "UnitConversionEnabled" Then
                        ItemMasterBindingSource.Filter = ("ItemCode = '" & Convert.ToString(Me.MainDataGridView.CurrentRow.Cells(1).Value).Replace("'", "''") & "'")
                        Me.ItemMasterDataGridView.CurrentRow.Cells(6).Value = Val(AverageCostTxt.Text)
                        Me.ItemMasterDataGridView.CurrentRow.Cells(7).Value = Me.MainDataGridView.CurrentRow.Cells(6).Value

                        Me.Validate()
                        Me.ItemMasterBindingSource.EndEdit()
                        Me.ItemMasterTableAdapter.Update(Me.RPDataDataSet)
                    End If
                End If

            End If


            ' The outward branch prices from cell 6 rather than cell 5. It also works out the
            ' line's margin over cell 5 in cell 16.
            If INOUTText.Text = "OUT" Then


                ' Same fallback as ErrHand: a Nothing in cell 13 skips the zero-fill and resumes
                ' at the discount step.
                On Error GoTo ErrHand1

                If String.IsNullOrWhiteSpace(Me.MainDataGridView.CurrentRow.Cells(13).Value.ToString) Then
                    Me.MainDataGridView.CurrentRow.Cells(13).Value = "0"

                End If
ErrHand1:
                If Val(DiscPerTxt.Text) <> 0 Then
                    ' The header percentage applies to cell 6 here. Example: cell 6 = 120 with 10%
                    ' gives 12 per unit.
                    Me.MainDataGridView.CurrentRow.Cells(13).Value = (Me.MainDataGridView.CurrentRow.Cells(6).Value * Val(DiscPerTxt.Text)) / 100

                End If

                ' The tax chain below matches the inward branch, with cell 6 as the unit price.
                ' Example: 2 × 120 - 2 × 12 = 216.
                Me.MainDataGridView.CurrentRow.Cells(14).Value = (Me.MainDataGridView.CurrentRow.Cells(3).Value * Me.MainDataGridView.CurrentRow.Cells(6).Value) - (Me.MainDataGridView.CurrentRow.Cells(13).Value * Me.MainDataGridView.CurrentRow.Cells(3).Value)
                Me.MainDataGridView.CurrentRow.Cells(8).Value = (((Me.MainDataGridView.CurrentRow.Cells(14).Value / Me.MainDataGridView.CurrentRow.Cells(3).Value) * Me.MainDataGridView.CurrentRow.Cells(7).Value) / 100)
                Me.MainDataGridView.CurrentRow.Cells(9).Value = Me.MainDataGridView.CurrentRow.Cells(3).Value * Me.MainDataGridView.CurrentRow.Cells(8).Value
                Me.MainDataGridView.CurrentRow.Cells(10).Value = ((Me.MainDataGridView.CurrentRow.Cells(14).Value / Me.MainDataGridView.CurrentRow.Cells(3).Value) + Me.MainDataGridView.CurrentRow.Cells(8).Value)
                Me.MainDataGridView.CurrentRow.Cells(11).Value = Me.MainDataGridView.CurrentRow.Cells(10).Value - Me.MainDataGridView.CurrentRow.Cells(8).Value
                Me.MainDataGridView.CurrentRow.Cells(12).Value = (Me.MainDataGridView.CurrentRow.Cells(3).Value * Me.MainDataGridView.CurrentRow.Cells(10).Value)
                Me.MainDataGridView.CurrentRow.Cells(15).Value = Me.MainDataGridView.CurrentRow.Cells(14).Value + Me.MainDataGridView.CurrentRow.Cells(9).Value
                Me.MainDataGridView.CurrentRow.Cells(39).Value = (Me.MainDataGridView.CurrentRow.Cells(3).Value * Me.MainDataGridView.CurrentRow.Cells(13).Value)
                ' Cell 16 is margin less discount. Example: cell 6 = 120, cell 5 = 100, cell 3 = 2
                ' and cell 13 = 12 give (20 × 2) - 24 = 16.
                Me.MainDataGridView.CurrentRow.Cells(16).Value = (((Me.MainDataGridView.CurrentRow.Cells(6).Value - Me.MainDataGridView.CurrentRow.Cells(5).Value) * Me.MainDataGridView.CurrentRow.Cells(3).Value) - (Me.MainDataGridView.CurrentRow.Cells(13).Value * Me.MainDataGridView.CurrentRow.Cells(3).Value))

                ' Outward quantity goes to cell 18 rather than cell 17, scaled by the unit factor
                ' when conversion is enabled.
                If Me.MainDataGridView.CurrentRow.Cells(28).Value <> "Service" Then
                    If ItemConversionTextBox.Text = "UnitConversionEnabled" Then
                        Me.MainDataGridView.CurrentRow.Cells(18).Value = Val(Me.MainDataGridView.CurrentRow.Cells(3).Value) * Val(Me.UnitConversionDataGridView.CurrentRow.Cells(2).Value)
                    Else
                        Me.MainDataGridView.CurrentRow.Cells(18).Value = Me.MainDataGridView.CurrentRow.Cells(3).Value
                    End If
                End If

                Me.MainDataGridView.CurrentRow.Cells(19).Value = DatePicMain.Text
                Me.MainDataGridView.CurrentRow.Cells(20).Value = TimePicMain.Text
                Me.MainDataGridView.CurrentRow.Cells(21).Value = VcNoMain.Text
                Me.MainDataGridView.CurrentRow.Cells(22).Value = Me.Text
                Me.MainDataGridView.CurrentRow.Cells(23).Value = ReferMain.Text
                Me.MainDataGridView.CurrentRow.Cells(24).Value = PartyMain.Text
                Me.MainDataGridView.CurrentRow.Cells(36).Value = TaxNoTXT.Text
                Me.MainDataGridView.CurrentRow.Cells(25).Value = EmployeeMain.Text
                Me.MainDataGridView.CurrentRow.Cells(26).Value = Form1.UserLabel.Text
                Me.MainDataGridView.CurrentRow.Cells(29).Value = "CASH"
                ' For outward lines the stored valuation price is cell 6.
                Me.MainDataGridView.CurrentRow.Cells(31).Value = Me.MainDataGridView.CurrentRow.Cells(6).Value
                Me.MainDataGridView.CurrentRow.Cells(32).Value = MarrationMain.Text
                Me.MainDataGridView.CurrentRow.Cells(23).Value = ReferMain.Text

            End If


            ' Prices and computes margin from cell 6 like the outward branch, but records its
            ' quantity in cell 17 with the inward lines. It also sets no "CASH" in cell 29.
            If INOUTText.Text = "SRIN" Then


                On Error GoTo ErrHand2

                If String.IsNullOrWhiteSpace(Me.MainDataGridView.CurrentRow.Cells(13).Value.ToString) Then
                    Me.MainDataGridView.CurrentRow.Cells(13).Value = "0"

                End If
ErrHand2:
                If Val(DiscPerTxt.Text) <> 0 Then
                    ' The discount base here is cell 6, the same as the outward branch.
                    Me.MainDataGridView.CurrentRow.Cells(13).Value = (Me.MainDataGridView.CurrentRow.Cells(6).Value * Val(DiscPerTxt.Text)) / 100

                End If

                Me.MainDataGridView.CurrentRow.Cells(14).Value = (Me.MainDataGridView.CurrentRow.Cells(3).Value * Me.MainDataGridView.CurrentRow.Cells(6).Value) - (Me.MainDataGridView.CurrentRow.Cells(13).Value * Me.MainDataGridView.CurrentRow.Cells(3).Value)
                Me.MainDataGridView.CurrentRow.Cells(8).Value = (((Me.MainDataGridView.CurrentRow.Cells(14).Value / Me.MainDataGridView.CurrentRow.Cells(3).Value) * Me.MainDataGridView.CurrentRow.Cells(7).Value) / 100)
                Me.MainDataGridView.CurrentRow.Cells(9).Value = Me.MainDataGridView.CurrentRow.Cells(3).Value * Me.MainDataGridView.CurrentRow.Cells(8).Value
                Me.MainDataGridView.CurrentRow.Cells(10).Value = ((Me.MainDataGridView.CurrentRow.Cells(14).Value / Me.MainDataGridView.CurrentRow.Cells(3).Value) + Me.MainDataGridView.CurrentRow.Cells(8).Value)
                Me.MainDataGridView.CurrentRow.Cells(11).Value = Me.MainDataGridView.CurrentRow.Cells(10).Value - Me.MainDataGridView.CurrentRow.Cells(8).Value
                Me.MainDataGridView.CurrentRow.Cells(12).Value = (Me.MainDataGridView.CurrentRow.Cells(3).Value * Me.MainDataGridView.CurrentRow.Cells(10).Value)
                Me.MainDataGridView.CurrentRow.Cells(15).Value = Me.MainDataGridView.CurrentRow.Cells(14).Value + Me.MainDataGridView.CurrentRow.Cells(9).Value
                Me.MainDataGridView.CurrentRow.Cells(39).Value = (Me.MainDataGridView.CurrentRow.Cells(3).Value * Me.MainDataGridView.CurrentRow.Cells(13).Value)
                ' Same margin formula as the outward branch: the cell 6 minus cell 5 spread times
                ' quantity, less the total discount.
                Me.MainDataGridView.CurrentRow.Cells(16).Value = (((Me.MainDataGridView.CurrentRow.Cells(6).Value - Me.MainDataGridView.CurrentRow.Cells(5).Value) * Me.MainDataGridView.CurrentRow.Cells(3).Value) - (Me.MainDataGridView.CurrentRow.Cells(13).Value * Me.MainDataGridView.CurrentRow.Cells(3).Value))


                ' The non-service quantity lands in cell 17, the same cell the inward branch
                ' fills.
                If Me.MainDataGridView.CurrentRow.Cells(28).Value <> "Service" Then
                    If ItemConversionTextBox.Text = "UnitConversionEnabled" Then
                        Me.MainDataGridView.CurrentRow.Cells(17).Value = Val(Me.MainDataGridView.CurrentRow.Cells(3).Value) * Val(Me.UnitConversionDataGridView.CurrentRow.Cells(2).Value)
                    Else
                        Me.MainDataGridView.CurrentRow.Cells(17).Value = Me.MainDataGridView.CurrentRow.Cells(3).Value
                    End If
                End If

                Me.MainDataGridView.CurrentRow.Cells(19).Value = DatePicMain.Text
                Me.MainDataGridView.CurrentRow.Cells(20).Value = TimePicMain.Text
                Me.MainDataGridView.CurrentRow.Cells(21).Value = VcNoMain.Text
                Me.MainDataGridView.CurrentRow.Cells(22).Value = Me.Text
                Me.MainDataGridView.CurrentRow.Cells(23).Value = ReferMain.Text
                Me.MainDataGridView.CurrentRow.Cells(24).Value = PartyMain.Text
                Me.MainDataGridView.CurrentRow.Cells(36).Value = TaxNoTXT.Text
                Me.MainDataGridView.CurrentRow.Cells(25).Value = EmployeeMain.Text
                Me.MainDataGridView.CurrentRow.Cells(26).Value = Form1.UserLabel.Text
                Me.MainDataGridView.CurrentRow.Cells(31).Value = Me.MainDataGridView.CurrentRow.Cells(6).Value
                Me.MainDataGridView.CurrentRow.Cells(32).Value = MarrationMain.Text
                Me.MainDataGridView.CurrentRow.Cells(23).Value = ReferMain.Text

            End If

            ' Prices from cell 5 like the inward branch, but records its quantity in cell 18 with
            ' the outward lines. It sets neither cell 29 nor the narration in cell 32.
            If INOUTText.Text = "PROUT" Then

                On Error GoTo ErrHand3

                If String.IsNullOrWhiteSpace(Me.MainDataGridView.CurrentRow.Cells(13).Value.ToString) Then
                    Me.MainDataGridView.CurrentRow.Cells(13).Value = "0"

                End If
ErrHand3:
                If Val(DiscPerTxt.Text) <> 0 Then
                    ' The discount base is cell 5, as in the inward branch.
                    Me.MainDataGridView.CurrentRow.Cells(13).Value = (Me.MainDataGridView.CurrentRow.Cells(5).Value * Val(DiscPerTxt.Text)) / 100

                End If

                Me.MainDataGridView.CurrentRow.Cells(14).Value = (Me.MainDataGridView.CurrentRow.Cells(3).Value * Me.MainDataGridView.CurrentRow.Cells(5).Value) - (Me.MainDataGridView.CurrentRow.Cells(13).Value * Me.MainDataGridView.CurrentRow.Cells(3).Value)
                Me.MainDataGridView.CurrentRow.Cells(8).Value = (((Me.MainDataGridView.CurrentRow.Cells(14).Value / Me.MainDataGridView.CurrentRow.Cells(3).Value) * Me.MainDataGridView.CurrentRow.Cells(7).Value) / 100)
                Me.MainDataGridView.CurrentRow.Cells(9).Value = Me.MainDataGridView.CurrentRow.Cells(3).Value * Me.MainDataGridView.CurrentRow.Cells(8).Value
                Me.MainDataGridView.CurrentRow.Cells(10).Value = ((Me.MainDataGridView.CurrentRow.Cells(14).Value / Me.MainDataGridView.CurrentRow.Cells(3).Value) + Me.MainDataGridView.CurrentRow.Cells(8).Value)
                Me.MainDataGridView.CurrentRow.Cells(11).Value = Me.MainDataGridView.CurrentRow.Cells(10).Value - Me.MainDataGridView.CurrentRow.Cells(8).Value
                Me.MainDataGridView.CurrentRow.Cells(12).Value = (Me.MainDataGridView.CurrentRow.Cells(3).Value * Me.MainDataGridView.CurrentRow.Cells(10).Value)
                Me.MainDataGridView.CurrentRow.Cells(15).Value = Me.MainDataGridView.CurrentRow.Cells(14).Value + Me.MainDataGridView.CurrentRow.Cells(9).Value
                Me.MainDataGridView.CurrentRow.Cells(39).Value = (Me.MainDataGridView.CurrentRow.Cells(3).Value * Me.MainDataGridView.CurrentRow.Cells(13).Value)


                ' Non-service quantity goes to cell 18, scaled by the unit factor when conversion
                ' is enabled.
                If Me.MainDataGridView.CurrentRow.Cells(28).Value <> "Service" Then
                    If ItemConversionTextBox.Text = "UnitConversionEnabled" Then
                        Me.MainDataGridView.CurrentRow.Cells(18).Value = Val(Me.MainDataGridView.CurrentRow.Cells(3).Value) * Val(Me.UnitConversionDataGridView.CurrentRow.Cells(2).Value)
                    Else
                        Me.MainDataGridView.CurrentRow.Cells(18).Value = Me.MainDataGridView.CurrentRow.Cells(3).Value
                    End If
                End If


                Me.MainDataGridView.CurrentRow.Cells(19).Value = DatePicMain.Text
                Me.MainDataGridView.CurrentRow.Cells(20).Value = TimePicMain.Text
                Me.MainDataGridView.CurrentRow.Cells(21).Value = VcNoMain.Text
                Me.MainDataGridView.CurrentRow.Cells(22).Value = Me.Text
                Me.MainDataGridView.CurrentRow.Cells(23).Value = ReferMain.Text
                Me.MainDataGridView.CurrentRow.Cells(24).Value = PartyMain.Text
                Me.MainDataGridView.CurrentRow.Cells(36).Value = TaxNoTXT.Text
                Me.MainDataGridView.CurrentRow.Cells(25).Value = EmployeeMain.Text
                Me.MainDataGridView.CurrentRow.Cells(26).Value = Form1.UserLabel.Text
                ' Cell 31 keeps cell 5, matching the price base this branch used.
                Me.MainDataGridView.CurrentRow.Cells(31).Value = Me.MainDataGridView.CurrentRow.Cells(5).Value

            End If

            ' Prices from cell 6 and computes the margin in cell 16, but writes no stock quantity
            ' to cell 17 or cell 18.
            If INOUTText.Text = "NOOUT" Then


                On Error GoTo ErrHand4

                If String.IsNullOrWhiteSpace(Me.MainDataGridView.CurrentRow.Cells(13).Value.ToString) Then
                    Me.MainDataGridView.CurrentRow.Cells(13).Value = "0"

                End If
ErrHand4:
                If Val(DiscPerTxt.Text) <> 0 Then
                    ' The discount base is cell 6, as in the outward branch.
                    Me.MainDataGridView.CurrentRow.Cells(13).Value = (Me.MainDataGridView.CurrentRow.Cells(6).Value * Val(DiscPerTxt.Text)) / 100

                End If

                Me.MainDataGridView.CurrentRow.Cells(14).Value = (Me.MainDataGridView.CurrentRow.Cells(3).Value * Me.MainDataGridView.CurrentRow.Cells(6).Value) - (Me.MainDataGridView.CurrentRow.Cells(13).Value * Me.MainDataGridView.CurrentRow.Cells(3).Value)
                Me.MainDataGridView.CurrentRow.Cells(8).Value = (((Me.MainDataGridView.CurrentRow.Cells(14).Value / Me.MainDataGridView.CurrentRow.Cells(3).Value) * Me.MainDataGridView.CurrentRow.Cells(7).Value) / 100)
                Me.MainDataGridView.CurrentRow.Cells(9).Value = Me.MainDataGridView.CurrentRow.Cells(3).Value * Me.MainDataGridView.CurrentRow.Cells(8).Value
                Me.MainDataGridView.CurrentRow.Cells(10).Value = ((Me.MainDataGridView.CurrentRow.Cells(14).Value / Me.MainDataGridView.CurrentRow.Cells(3).Value) + Me.MainDataGridView.CurrentRow.Cells(8).Value)
                Me.MainDataGridView.CurrentRow.Cells(11).Value = Me.MainDataGridView.CurrentRow.Cells(10).Value - Me.MainDataGridView.CurrentRow.Cells(8).Value
                Me.MainDataGridView.CurrentRow.Cells(12).Value = (Me.MainDataGridView.CurrentRow.Cells(3).Value * Me.MainDataGridView.CurrentRow.Cells(10).Value)
                Me.MainDataGridView.CurrentRow.Cells(15).Value = Me.MainDataGridView.CurrentRow.Cells(14).Value + Me.MainDataGridView.CurrentRow.Cells(9).Value
                Me.MainDataGridView.CurrentRow.Cells(39).Value = (Me.MainDataGridView.CurrentRow.Cells(3).Value * Me.MainDataGridView.CurrentRow.Cells(13).Value)
                ' Same margin formula as the outward branch; the header copy follows directly,
                ' with no quantity step in between.
                Me.MainDataGridView.CurrentRow.Cells(16).Value = (((Me.MainDataGridView.CurrentRow.Cells(6).Value - Me.MainDataGridView.CurrentRow.Cells(5).Value) * Me.MainDataGridView.CurrentRow.Cells(3).Value) - (Me.MainDataGridView.CurrentRow.Cells(13).Value * Me.MainDataGridView.CurrentRow.Cells(3).Value))
                Me.MainDataGridView.CurrentRow.Cells(19).Value = DatePicMain.Text
                Me.MainDataGridView.CurrentRow.Cells(20).Value = TimePicMain.Text
                Me.MainDataGridView.CurrentRow.Cells(21).Value = VcNoMain.Text
                Me.MainDataGridView.CurrentRow.Cells(22).Value = Me.Text
                Me.MainDataGridView.CurrentRow.Cells(23).Value = ReferMain.Text
                Me.MainDataGridView.CurrentRow.Cells(24).Value = PartyMain.Text
                Me.MainDataGridView.CurrentRow.Cells(36).Value = TaxNoTXT.Text
                Me.MainDataGridView.CurrentRow.Cells(25).Value = EmployeeMain.Text
                Me.MainDataGridView.CurrentRow.Cells(26).Value = Form1.UserLabel.Text

                Me.MainDataGridView.CurrentRow.Cells(29).Value = "CASH"

                Me.MainDataGridView.CurrentRow.Cells(31).Value = Me.MainDataGridView.CurrentRow.Cells(6).Value
                Me.MainDataGridView.CurrentRow.Cells(32).Value = MarrationMain.Text
                Me.MainDataGridView.CurrentRow.Cells(23).Value = ReferMain.Text
            End If

            ' Prices from cell 5 like the inward branch, but writes no stock quantity and no
            ' margin.
            If INOUTText.Text = "NOIN" Then


                On Error GoTo ErrHand5

                If String.IsNullOrWhiteSpace(Me.MainDataGridView.CurrentRow.Cells(13).Value.ToString) Then
                    Me.MainDataGridView.CurrentRow.Cells(13).Value = "0"

                End If
ErrHand5:
                If Val(DiscPerTxt.Text) <> 0 Then
                    ' The discount base is cell 5.
                    Me.MainDataGridView.CurrentRow.Cells(13).Value = (Me.MainDataGridView.CurrentRow.Cells(5).Value * Val(DiscPerTxt.Text)) / 100

                End If

                Me.MainDataGridView.CurrentRow.Cells(14).Value = (Me.MainDataGridView.CurrentRow.Cells(3).Value * Me.MainDataGridView.CurrentRow.Cells(5).Value) - (Me.MainDataGridView.CurrentRow.Cells(13).Value * Me.MainDataGridView.CurrentRow.Cells(3).Value)
                Me.MainDataGridView.CurrentRow.Cells(8).Value = (((Me.MainDataGridView.CurrentRow.Cells(14).Value / Me.MainDataGridView.CurrentRow.Cells(3).Value) * Me.MainDataGridView.CurrentRow.Cells(7).Value) / 100)
                Me.MainDataGridView.CurrentRow.Cells(9).Value = Me.MainDataGridView.CurrentRow.Cells(3).Value * Me.MainDataGridView.CurrentRow.Cells(8).Value
                Me.MainDataGridView.CurrentRow.Cells(10).Value = ((Me.MainDataGridView.CurrentRow.Cells(14).Value / Me.MainDataGridView.CurrentRow.Cells(3).Value) + Me.MainDataGridView.CurrentRow.Cells(8).Value)
                Me.MainDataGridView.CurrentRow.Cells(11).Value = Me.MainDataGridView.CurrentRow.Cells(10).Value - Me.MainDataGridView.CurrentRow.Cells(8).Value
                Me.MainDataGridView.CurrentRow.Cells(12).Value = (Me.MainDataGridView.CurrentRow.Cells(3).Value * Me.MainDataGridView.CurrentRow.Cells(10).Value)
                Me.MainDataGridView.CurrentRow.Cells(15).Value = Me.MainDataGridView.CurrentRow.Cells(14).Value + Me.MainDataGridView.CurrentRow.Cells(9).Value
                Me.MainDataGridView.CurrentRow.Cells(39).Value = (Me.MainDataGridView.CurrentRow.Cells(3).Value * Me.MainDataGridView.CurrentRow.Cells(13).Value)
                Me.MainDataGridView.CurrentRow.Cells(19).Value = DatePicMain.Text
                Me.MainDataGridView.CurrentRow.Cells(20).Value = TimePicMain.Text
                Me.MainDataGridView.CurrentRow.Cells(21).Value = VcNoMain.Text
                Me.MainDataGridView.CurrentRow.Cells(22).Value = Me.Text
                Me.MainDataGridView.CurrentRow.Cells(23).Value = ReferMain.Text
                Me.MainDataGridView.CurrentRow.Cells(24).Value = PartyMain.Text
                Me.MainDataGridView.CurrentRow.Cells(36).Value = TaxNoTXT.Text
                Me.MainDataGridView.CurrentRow.Cells(25).Value = EmployeeMain.Text
                Me.MainDataGridView.CurrentRow.Cells(26).Value = Form1.UserLabel.Text

                Me.MainDataGridView.CurrentRow.Cells(29).Value = "CASH"

                Me.MainDataGridView.CurrentRow.Cells(31).Value = Me.MainDataGridView.CurrentRow.Cells(5).Value
                Me.MainDataGridView.CurrentRow.Cells(32).Value = MarrationMain.Text
                Me.MainDataGridView.CurrentRow.Cells(23).Value = ReferMain.Text
            End If

            ' Voucher totals are recomputed from every grid row on each tick. The header therefore
            ' reflects every line computed so far, not just the current one.
            Dim totaltax As String
            totaltax = 0
            For i = 0 To Me.MainDataGridView.RowCount - 1
                totaltax = totaltax + Me.MainDataGridView.Rows(i).Cells(9).Value
            Next
            TotalTaxTxt.Text = totaltax

            Dim totaltax2 As String

            ' Sums cell 39 (quantity times per-unit discount) into the voucher discount total.
            totaltax2 = 0
            For i = 0 To Me.MainDataGridView.RowCount - 1
                totaltax2 = totaltax2 + Me.MainDataGridView.Rows(i).Cells(39).Value
            Next
            PurBillDiscountTextBox.Text = totaltax2

            Dim totaltax1 As String
            totaltax1 = 0
            ' Sums cell 15, the line value after discount plus tax, over all rows.
            For i = 0 To Me.MainDataGridView.RowCount - 1
                totaltax1 = totaltax1 + Me.MainDataGridView.Rows(i).Cells(15).Value
            Next

            ' Removing tax and adding back discount leaves the gross value. Example: 189 - 9 + 20
            ' = 200, which equals 2 × 100.
            TotalBillAmt.Text = Val(totaltax1) - Val(TotalTaxTxt.Text) + Val(PurBillDiscountTextBox.Text)

            ' The net figure adds ExtraAccBtn's amount and the tax, then subtracts the discount.
            ' Example: 200 + 0 + 9 - 20 = 189.
            BillAmountNet.Text = Val(TotalBillAmt.Text) + Val(ExtraAccBtn.Text) + Val(TotalTaxTxt.Text) - Val(PurBillDiscountTextBox.Text)

            ' The header save, SMS and print steps run only on the tick where these two fields
            ' match.
            If COUNT.Text = intexlxt.Text Then

                ' Each loop removes row 0 (Rows.Count - 1) times, leaving one row. Example: five
                ' rows lead to four removals.
                If CheckBox1.Checked = True Then
                    Dim j5, i17 As Integer
                    For j5 = 0 To Me.MainSingleDataGridView.Rows.Count - 2
                        Me.MainSingleDataGridView.Rows.RemoveAt(0)
                    Next

                    For i17 = 0 To Me.LedgerMasterDataGridView.Rows.Count - 2
                        Me.LedgerMasterDataGridView.Rows.RemoveAt(0)
                    Next
                End If

                ' AddNew appends the header row. The writes below go to MainSingleDataGridView's
                ' current row and copy the voucher fields and totals computed above.
                MainSingleBindingSource.AddNew()
                Me.MainSingleDataGridView.CurrentRow.Cells(0).Value = VcNoMain.Text
                Me.MainSingleDataGridView.CurrentRow.Cells(1).Value = ReferMain.Text
                Me.MainSingleDataGridView.CurrentRow.Cells(2).Value = DatePicMain.Text
                Me.MainSingleDataGridView.CurrentRow.Cells(3).Value = TimePicMain.Text
                Me.MainSingleDataGridView.CurrentRow.Cells(4).Value = PartyMain.Text
                Me.MainSingleDataGridView.CurrentRow.Cells(23).Value = TaxNoTXT.Text
                Me.MainSingleDataGridView.CurrentRow.Cells(5).Value = Me.Text
                Me.MainSingleDataGridView.CurrentRow.Cells(6).Value = EmployeeMain.Text
                Me.MainSingleDataGridView.CurrentRow.Cells(38).Value = DiscPerTxt.Text
                Me.MainSingleDataGridView.CurrentRow.Cells(7).Value = MarrationMain.Text
                Me.MainSingleDataGridView.CurrentRow.Cells(8).Value = TotalTaxTxt.Text

                Me.MainSingleDataGridView.CurrentRow.Cells(9).Value = TotalBillAmt.Text

                Me.MainSingleDataGridView.CurrentRow.Cells(10).Value = PurBillDiscountTextBox.Text

                Me.MainSingleDataGridView.CurrentRow.Cells(11).Value = BillAmountNet.Text
                Me.MainSingleDataGridView.CurrentRow.Cells(12).Value = "CASH"
                ' Takes the amount in words from InWords, which the existing guard at the top
                ' waits for.
                Me.MainSingleDataGridView.CurrentRow.Cells(19).Value = InWords.Text

                Dim totaltax4 As String

                ' Sums cell 3 across all lines as the header's total quantity.
                totaltax4 = 0
                For i = 0 To Me.MainDataGridView.RowCount - 1
                    totaltax4 = totaltax4 + Me.MainDataGridView.Rows(i).Cells(3).Value
                Next
                Me.MainSingleDataGridView.CurrentRow.Cells(13).Value = totaltax4

                Dim totaltax3 As String

                ' Sums each line's cell 16 margin into the header. Cell 16 is only filled by the
                ' branches priced from cell 6.
                totaltax3 = 0
                For i = 0 To Me.MainDataGridView.RowCount - 1
                    totaltax3 = totaltax3 + Me.MainDataGridView.Rows(i).Cells(16).Value
                Next
                Me.MainSingleDataGridView.CurrentRow.Cells(14).Value = totaltax3

                Me.MainSingleDataGridView.CurrentRow.Cells(15).Value = Form1.UserLabel.Text

                Me.MainSingleDataGridView.CurrentRow.Cells(24).Value = "Non-Processed"
                Me.MainSingleDataGridView.CurrentRow.Cells(25).Value = TotalBillAmt.Text

                Me.MainSingleDataGridView.CurrentRow.Cells(26).Value = PurBillDiscountTextBox.Text
                ' The header's cell 27 is the gross less the discount. Example: 200 - 20 = 180.
                Me.MainSingleDataGridView.CurrentRow.Cells(27).Value = Val(TotalBillAmt.Text) - Val(PurBillDiscountTextBox.Text)
                Me.MainSingleDataGridView.CurrentRow.Cells(28).Value = TotalTaxTxt.Text

                Me.MainSingleDataGridView.CurrentRow.Cells(29).Value = BillAmountNet.Text

                ' When CheckBox1 is clear, MainLastINV's cell 2 is also set to this voucher
                ' number. When it is checked, only cell 29 is.
                If CheckBox1.Checked = False Then
                    Me.MainLastINVDataGridView.CurrentRow.Cells(2).Value = VcNoMain.Text
                    Me.MainLastINVDataGridView.CurrentRow.Cells(29).Value = VcNoMain.Text
                Else
                    Me.MainLastINVDataGridView.CurrentRow.Cells(29).Value = VcNoMain.Text
                End If


                ' SMS preparation needs a party name. Two of the four setting values append the
                ' bill number, date, net amount and narration to the base text, and the "-Auto"
                ' variants also start SMSFrm's AutoSendTimer.
                If PartyMain.Text <> "" Then
                    If Setting1TextBox.Text = "Default SMS Text And Voucher Details" Then
                        SMSFrm.MdiParent = Form1
                        SMSFrm.Show()
                        SMSFrm.LEDName.Text = PartyMain.Text
                        SMSFrm.MSGTXT.Text = Setting2TextBox.Text & " -- Bill No: " & VcNoMain.Text & ", Date : " & DatePicMain.Text & ", Bill Amount : " & BillAmountNet.Text & " , :::: " & MarrationMain.Text
                    End If

                    If Setting1TextBox.Text = "Default SMS Text Send" Then
                        SMSFrm.MdiParent = Form1
                        SMSFrm.Show()
                        SMSFrm.LEDName.Text = PartyMain.Text
                        SMSFrm.MSGTXT.Text = Setting2TextBox.Text
                    End If

                    If Setting1TextBox.Text = "Default SMS Text Send-Auto" Then
                        SMSFrm.MdiParent = Form1
                        SMSFrm.Show()
                        SMSFrm.LEDName.Text = PartyMain.Text
                        SMSFrm.MSGTXT.Text = Setting2TextBox.Text
                        SMSFrm.AutoSendTimer.Enabled = True
                    End If

                    If Setting1TextBox.Text = "Default SMS Text And Voucher Details-Auto" Then
                        SMSFrm.MdiParent = Form1
                        SMSFrm.Show()
                        SMSFrm.LEDName.Text = PartyMain.Text
                        SMSFrm.MSGTXT.Text = Setting2TextBox.Text & " -- Bill No: " & VcNoMain.Text & ", Date : " & DatePicMain.Text & ", Bill Amount : " & BillAmountNet.Text & " , :::: " & MarrationMain.Text
                        SMSFrm.AutoSendTimer.Enabled = True
                    End If
                End If

                ' The timer is stopped before the saves so no further tick starts during this one.
                Me.SavingTimer.Enabled = False

                ' Each save commits pending edits with Validate and EndEdit before calling Update.
                ' UpdateAll on the manager runs first, then each adapter is called on its own.
                Me.Validate()
                Me.MainBindingSource.EndEdit()
                Me.TableAdapterManager.UpdateAll(Me.RPDataDataSet)

                Me.Validate()
                Me.ItemMasterBindingSource.EndEdit()
                Me.ItemMasterTableAdapter.Update(Me.RPDataDataSet)

                Me.Validate()
                Me.MainLastINVBindingSource.EndEdit()
                Me.MainLastINVTableAdapter.Update(Me.RPDataDataSet)

                Me.Validate()
                Me.MainSingleBindingSource.EndEdit()
                Me.MainSingleTableAdapter.Update(Me.RPDataDataSet)

                Me.Validate()
                Me.LedgerMasterBindingSource1.EndEdit()
                Me.LedgerMasterTableAdapter.Update(Me.RPDataDataSet)


                ' The party, voucher number and caption are copied into Form1's fields before the
                ' print form is shown.
                Form1.PartyNameTempText.Text = PartyMain.Text
                Form1.TempVCINVNo.Text = VcNoMain.Text

                Form1.TempFormName.Text = Me.Text

                ' The caption is saved through the invoice title table before PurchasePrintFrm is
                ' opened.
                InvTittleTextBox.Text = Me.Text
                Me.Validate()
                Me.InvtitleBindingSource.EndEdit()
                Me.InvtitleTableAdapter.Update(Me.RPDataDataSet)

                PurchasePrintFrm.MdiParent = Form1
                PurchasePrintFrm.Show()
            End If


            ' Moving ListBox1 on by one item ends each tick. Past the last item the assignment
            ' raises, the error jumps to ErrHand6, and the tick simply finishes.
            On Error GoTo ErrHand6
            ListBox1.SelectedIndex = ListBox1.SelectedIndex + 1
ErrHand6:
        End If

    End Sub


End Class
