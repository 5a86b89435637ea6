' Turns key presses on the transaction form into actions, chiefly adding a picked item as a new
' line of MainDataGridView. The item's data moves from the current row of SmartSerchGridView into
' a row created through MainBindingSource. When ItemConversionTextBox reads
' "UnitConversionEnabled", the unit, cost and price come from the current row of
' UnitConversionDataGridView instead. PricelistCombo chooses which search column fills the price,
' and INOUTText chooses which column fills the tax rate. In one barcode path the line is also
' priced at once, and the bill totals are rebuilt from every row. All branches share fixed column
' positions, so a change to a column index must be made in every copy below.
Imports System.Drawing.Printing
Imports System.Data.SqlClient
Imports System.Math
Partial Public Class MainTransaction
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Every block below is a separate If checked from top to bottom, not an ElseIf chain, so one
    ''' key press can trigger several of them. The first three blocks act only while
    ''' SmartSerchGridView is visible, and they differ by ItemSearchModeComboBox and
    ''' ItemConversionTextBox. The Enter blocks after them act only once that grid is hidden. The
    ''' shortcut keys at the end are checked on every press.
    ''' </summary>
    Private Sub MainTransaction_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        ' Smart Search and Item Code Search share one path. The arrow keys hand focus to a result
        ' grid, and Enter copies the current result into a new line without pricing it.
        If SmartSerchGridView.Visible = True And (ItemSearchModeComboBox.Text = "Smart Search" Or ItemSearchModeComboBox.Text = "Item Code Search") Then


            ' Up and Down behave alike: they go to the unit grid when it is shown, and otherwise
            ' to ItemMasterDataGridView.
            If e.KeyCode = Keys.Down Then

                If UnitConversionDataGridView.Visible = True Then
                    UnitConversionDataGridView.Focus()
                Else
                    ItemMasterDataGridView.Focus()
                End If

            End If
            If e.KeyCode = Keys.Up Then

                If UnitConversionDataGridView.Visible = True Then
                    UnitConversionDataGridView.Focus()
                Else
                    ItemMasterDataGridView.Focus()
                End If

            End If

            ' Enter takes whichever search row is current. Nothing here checks which control has
            ' focus, apart from the grid being visible.
            If e.KeyCode = Keys.Enter Then


                ' RowCount is compared with the string "0" through VB's implicit conversion. With
                ' no results only a message appears, because every copy in the Else reads
                ' SmartSerchGridView.CurrentRow.
                If SmartSerchGridView.RowCount = "0" Then
                    MsgBox("There is no items")
                Else
                    ' AddNew appends a blank line through the binding source. Every write below
                    ' addresses MainDataGridView.CurrentRow and relies on that new row being
                    ' current.
                    MainBindingSource.AddNew()
                    ' Cell 1 takes the first search column and is the item code that the ItemCode
                    ' filters below read. Cell 2 takes the second search column, and the batch
                    ' shortcut at the end of this method passes it on as the item name.
                    MainDataGridView.CurrentRow.Cells(1).Value = SmartSerchGridView.CurrentRow.Cells(0).Value
                    MainDataGridView.CurrentRow.Cells(2).Value = SmartSerchGridView.CurrentRow.Cells(1).Value
                    ' Cells 37 and 38 are copied straight from search columns 11 and 12. This
                    ' method does not read them again.
                    MainDataGridView.CurrentRow.Cells(37).Value = SmartSerchGridView.CurrentRow.Cells(11).Value
                    MainDataGridView.CurrentRow.Cells(38).Value = SmartSerchGridView.CurrentRow.Cells(12).Value

                    ' With conversion on, the unit in cell 4 comes from column 1 of the selected
                    ' unit row. In the priced barcode path, cell 4 is later matched against
                    ' CunversionHead in the conversion filter.
                    If ItemConversionTextBox.Text = "UnitConversionEnabled" Then
                        MainDataGridView.CurrentRow.Cells(4).Value = UnitConversionDataGridView.CurrentRow.Cells(1).Value
                    Else
                        MainDataGridView.CurrentRow.Cells(4).Value = SmartSerchGridView.CurrentRow.Cells(5).Value
                    End If

                    ' Cell 5 comes from column 3 of the unit row, or else from search column 2.
                    ' The IN, NOIN and PROUT pricing uses cell 5 as the rate, and profit in cell
                    ' 16 subtracts it as cost.
                    If ItemConversionTextBox.Text = "UnitConversionEnabled" Then
                        MainDataGridView.CurrentRow.Cells(5).Value = UnitConversionDataGridView.CurrentRow.Cells(3).Value
                    Else
                        MainDataGridView.CurrentRow.Cells(5).Value = SmartSerchGridView.CurrentRow.Cells(2).Value
                    End If

                    'Sales price 
                    ItemMasterBindingSource.Filter = "ItemCode = '" & Convert.ToString(MainDataGridView.CurrentRow.Cells(1).Value).Replace("'", "''") & "'"

                    ' ItemMasterBindingSource has just been filtered to this item code, with each
                    ' apostrophe doubled. For example, a code AB'C becomes the literal 'AB''C' in
                    ' the filter expression. Cell 6 then takes column 4 of the unit row, or a
                    ' search column chosen by the price list.
                    If ItemConversionTextBox.Text = "UnitConversionEnabled" Then
                        MainDataGridView.CurrentRow.Cells(6).Value = UnitConversionDataGridView.CurrentRow.Cells(4).Value

                    Else


                        ' WholeSale reads column 4, while Retail and None both read column 3. Cost
                        ' reads column 2, the same column that cell 5 received. Any other
                        ' PricelistCombo text leaves cell 6 as AddNew left it.
                        If PricelistCombo.Text = "WholeSale" Then
                            MainDataGridView.CurrentRow.Cells(6).Value = SmartSerchGridView.CurrentRow.Cells(4).Value

                        End If
                        If PricelistCombo.Text = "Retail" Then
                            MainDataGridView.CurrentRow.Cells(6).Value = SmartSerchGridView.CurrentRow.Cells(3).Value

                        End If
                        If PricelistCombo.Text = "Cost" Then
                            MainDataGridView.CurrentRow.Cells(6).Value = SmartSerchGridView.CurrentRow.Cells(2).Value

                        End If
                        If PricelistCombo.Text = "None" Then
                            MainDataGridView.CurrentRow.Cells(6).Value = SmartSerchGridView.CurrentRow.Cells(3).Value
                        End If

                    End If


                    ' Cell 7 is the tax percentage that later pricing divides by 100. IN and NOIN
                    ' take search column 7, while OUT, NOOUT, SRIN and PROUT take column 6. Any
                    ' other INOUTText leaves cell 7 unset.
                    If INOUTText.Text = "IN" Then

                        MainDataGridView.CurrentRow.Cells(7).Value = SmartSerchGridView.CurrentRow.Cells(7).Value

                    End If

                    If INOUTText.Text = "OUT" Then
                        MainDataGridView.CurrentRow.Cells(7).Value = SmartSerchGridView.CurrentRow.Cells(6).Value


                    End If
                    If INOUTText.Text = "NOOUT" Then

                        MainDataGridView.CurrentRow.Cells(7).Value = SmartSerchGridView.CurrentRow.Cells(6).Value


                    End If
                    If INOUTText.Text = "NOIN" Then

                        MainDataGridView.CurrentRow.Cells(7).Value = SmartSerchGridView.CurrentRow.Cells(7).Value


                    End If
                    If INOUTText.Text = "SRIN" Then
                        MainDataGridView.CurrentRow.Cells(7).Value = SmartSerchGridView.CurrentRow.Cells(6).Value


                    End If
                    If INOUTText.Text = "PROUT" Then

                        MainDataGridView.CurrentRow.Cells(7).Value = SmartSerchGridView.CurrentRow.Cells(6).Value
                    End If
                    ' Cell 28 is the value that the priced path compares with "Service" when it
                    ' decides whether to write a stock quantity.
                    MainDataGridView.CurrentRow.Cells(27).Value = SmartSerchGridView.CurrentRow.Cells(8).Value
                    MainDataGridView.CurrentRow.Cells(28).Value = SmartSerchGridView.CurrentRow.Cells(9).Value
                    MainDataGridView.CurrentRow.Cells(35).Value = SmartSerchGridView.CurrentRow.Cells(10).Value

                    ' Renumbers every line from 1 in cell 0 each time a line is added. For
                    ' example, after a third line is added the rows read 1, 2, 3.
                    For i = 0 To MainDataGridView.RowCount - 1 Step +1

                        MainDataGridView.Rows(i).Cells(0).Value = i + 1

                    Next

                    ' This path leaves the cursor on cell 2, while both barcode paths put it on
                    ' cell 3.
                    MainDataGridView.CurrentCell = MainDataGridView.CurrentRow.Cells(2)
                    MainDataGridView.Focus()
                    ' The search grid is hidden here without setting e.Handled. As a result, the
                    ' Enter checks further down, which need the grid hidden, are evaluated for
                    ' this same key press. With MainDataGridView just focused, the Enter-to-Tab
                    ' check can fire as well.
                    SmartSerchGridView.Visible = False
                    UnitConversionDataGridView.Visible = False
                    SearchText2.Text = ""
                End If

            End If
        End If
        ' Barcode mode with unit conversion works in steps. The scan result is shown, the user
        ' picks a unit row, and only Enter pressed while that unit grid has focus adds the line.
        If SmartSerchGridView.Visible = True And ItemSearchModeComboBox.Text = "Barcode Scan" And ItemConversionTextBox.Text = "UnitConversionEnabled" Then

            ' In both barcode paths, the arrows always go to ItemMasterDataGridView, even when the
            ' unit grid is visible.
            If e.KeyCode = Keys.Down Then

                ItemMasterDataGridView.Focus()


            End If
            If e.KeyCode = Keys.Up Then
                ItemMasterDataGridView.Focus()
            End If

            ' Enter counts only with focus on UnitConversionDataGridView and not on
            ' MLineDescriptionTextBox. Enter pressed anywhere else in this mode falls through to
            ' the later blocks.
            If e.KeyCode = Keys.Enter And UnitConversionDataGridView.Focused = True And MLineDescriptionTextBox.Focused = False Then


                ' As in the search path, the Else needs a current search row for every copy.
                If SmartSerchGridView.RowCount = "0" Then
                    MsgBox("There is no items")
                Else
                    MainBindingSource.AddNew()

                    MainDataGridView.CurrentRow.Cells(1).Value = SmartSerchGridView.CurrentRow.Cells(0).Value
                    MainDataGridView.CurrentRow.Cells(2).Value = SmartSerchGridView.CurrentRow.Cells(1).Value

                    MainDataGridView.CurrentRow.Cells(37).Value = SmartSerchGridView.CurrentRow.Cells(11).Value
                    MainDataGridView.CurrentRow.Cells(38).Value = SmartSerchGridView.CurrentRow.Cells(12).Value

                    ' The outer condition already requires "UnitConversionEnabled", so every
                    ' conversion check in this block takes its first arm. Cells 4, 5 and 6
                    ' therefore come from the selected unit row.
                    If ItemConversionTextBox.Text = "UnitConversionEnabled" Then
                        MainDataGridView.CurrentRow.Cells(4).Value = UnitConversionDataGridView.CurrentRow.Cells(1).Value

                    Else

                        MainDataGridView.CurrentRow.Cells(4).Value = SmartSerchGridView.CurrentRow.Cells(5).Value
                    End If


                    If ItemConversionTextBox.Text = "UnitConversionEnabled" Then

                        MainDataGridView.CurrentRow.Cells(5).Value = UnitConversionDataGridView.CurrentRow.Cells(3).Value

                    Else
                        MainDataGridView.CurrentRow.Cells(5).Value = SmartSerchGridView.CurrentRow.Cells(2).Value

                    End If


                    'Sales price

                    ItemMasterBindingSource.Filter = "ItemCode = '" & Convert.ToString(MainDataGridView.CurrentRow.Cells(1).Value).Replace("'", "''") & "'"
                    ' The unit row's column 4 supplies the price here, so the PricelistCombo
                    ' choices in the Else are not reached under this block's condition.
                    If ItemConversionTextBox.Text = "UnitConversionEnabled" Then
                        MainDataGridView.CurrentRow.Cells(6).Value = UnitConversionDataGridView.CurrentRow.Cells(4).Value

                    Else

                        If PricelistCombo.Text = "WholeSale" Then
                            MainDataGridView.CurrentRow.Cells(6).Value = SmartSerchGridView.CurrentRow.Cells(4).Value

                        End If
                        If PricelistCombo.Text = "Retail" Then
                            MainDataGridView.CurrentRow.Cells(6).Value = SmartSerchGridView.CurrentRow.Cells(3).Value

                        End If
                        If PricelistCombo.Text = "Cost" Then
                            MainDataGridView.CurrentRow.Cells(6).Value = SmartSerchGridView.CurrentRow.Cells(2).Value

                        End If
                        If PricelistCombo.Text = "None" Then
                            MainDataGridView.CurrentRow.Cells(6).Value = SmartSerchGridView.CurrentRow.Cells(3).Value
                        End If


                    End If


                    ' The tax-rate mapping matches the search path: IN and NOIN read column 7, and
                    ' the other four read column 6.
                    If INOUTText.Text = "IN" Then

                        MainDataGridView.CurrentRow.Cells(7).Value = SmartSerchGridView.CurrentRow.Cells(7).Value

                    End If
                    If INOUTText.Text = "OUT" Then
                        MainDataGridView.CurrentRow.Cells(7).Value = SmartSerchGridView.CurrentRow.Cells(6).Value

                    End If
                    If INOUTText.Text = "NOOUT" Then

                        MainDataGridView.CurrentRow.Cells(7).Value = SmartSerchGridView.CurrentRow.Cells(6).Value

                    End If
                    If INOUTText.Text = "NOIN" Then

                        MainDataGridView.CurrentRow.Cells(7).Value = SmartSerchGridView.CurrentRow.Cells(7).Value

                    End If
                    If INOUTText.Text = "SRIN" Then
                        MainDataGridView.CurrentRow.Cells(7).Value = SmartSerchGridView.CurrentRow.Cells(6).Value

                    End If
                    If INOUTText.Text = "PROUT" Then

                        MainDataGridView.CurrentRow.Cells(7).Value = SmartSerchGridView.CurrentRow.Cells(6).Value
                    End If

                    MainDataGridView.CurrentRow.Cells(27).Value = SmartSerchGridView.CurrentRow.Cells(8).Value
                    MainDataGridView.CurrentRow.Cells(28).Value = SmartSerchGridView.CurrentRow.Cells(9).Value
                    MainDataGridView.CurrentRow.Cells(35).Value = SmartSerchGridView.CurrentRow.Cells(10).Value
                    ' Renumbers all lines from 1, as in the search path.
                    For i = 0 To MainDataGridView.RowCount - 1 Step +1

                        MainDataGridView.Rows(i).Cells(0).Value = i + 1

                    Next
                    ' The cursor goes to cell 3, which every pricing formula multiplies as the
                    ' quantity. This path leaves the quantity for the user to enter and computes
                    ' no pricing or totals.
                    MainDataGridView.CurrentCell = MainDataGridView.CurrentRow.Cells(3)
                    MainDataGridView.Focus()
                    SmartSerchGridView.Visible = False
                    UnitConversionDataGridView.Visible = False
                    SearchText2.Text = ""
                    ' Marking the key as handled stops the later Enter-to-Tab check on the grid,
                    ' which requires e.Handled to be False, so the cursor stays on cell 3.
                    e.Handled = True
                End If
            End If
        End If
        ' Barcode mode without unit conversion. Enter adds the line with quantity 1 and, for some
        ' TextBox1 values, prices the line and recomputes the bill totals at once.
        If SmartSerchGridView.Visible = True And ItemSearchModeComboBox.Text = "Barcode Scan" And ItemConversionTextBox.Text <> "UnitConversionEnabled" Then


            If e.KeyCode = Keys.Down Then

                ItemMasterDataGridView.Focus()


            End If
            If e.KeyCode = Keys.Up Then

                ItemMasterDataGridView.Focus()

            End If


            If e.KeyCode = Keys.Enter Then


                If SmartSerchGridView.RowCount = "0" Then
                    MsgBox("There is no items")
                Else
                    MainBindingSource.AddNew()
                    MainDataGridView.CurrentRow.Cells(1).Value = SmartSerchGridView.CurrentRow.Cells(0).Value
                    MainDataGridView.CurrentRow.Cells(2).Value = SmartSerchGridView.CurrentRow.Cells(1).Value
                    MainDataGridView.CurrentRow.Cells(37).Value = SmartSerchGridView.CurrentRow.Cells(11).Value
                    MainDataGridView.CurrentRow.Cells(38).Value = SmartSerchGridView.CurrentRow.Cells(12).Value

                    ' Under this block's outer condition this test always fails. Cells 4, 5 and 6
                    ' therefore come from the search row, with the price chosen by PricelistCombo.
                    If ItemConversionTextBox.Text = "UnitConversionEnabled" Then
                        MainDataGridView.CurrentRow.Cells(4).Value = UnitConversionDataGridView.CurrentRow.Cells(1).Value

                    Else

                        MainDataGridView.CurrentRow.Cells(4).Value = SmartSerchGridView.CurrentRow.Cells(5).Value
                    End If
                    If ItemConversionTextBox.Text = "UnitConversionEnabled" Then

                        MainDataGridView.CurrentRow.Cells(5).Value = UnitConversionDataGridView.CurrentRow.Cells(3).Value

                    Else
                        MainDataGridView.CurrentRow.Cells(5).Value = SmartSerchGridView.CurrentRow.Cells(2).Value
                    End If


                    If ItemConversionTextBox.Text = "UnitConversionEnabled" Then
                        MainDataGridView.CurrentRow.Cells(6).Value = UnitConversionDataGridView.CurrentRow.Cells(4).Value
                    Else


                        If PricelistCombo.Text = "WholeSale" Then
                            MainDataGridView.CurrentRow.Cells(6).Value = SmartSerchGridView.CurrentRow.Cells(4).Value

                        End If
                        If PricelistCombo.Text = "Retail" Then
                            MainDataGridView.CurrentRow.Cells(6).Value = SmartSerchGridView.CurrentRow.Cells(3).Value

                        End If
                        If PricelistCombo.Text = "Cost" Then
                            MainDataGridView.CurrentRow.Cells(6).Value = SmartSerchGridView.CurrentRow.Cells(2).Value

                        End If
                        If PricelistCombo.Text = "None" Then
                            MainDataGridView.CurrentRow.Cells(6).Value = SmartSerchGridView.CurrentRow.Cells(3).Value
                        End If

                    End If

                    ' The checks come in a different order from the other paths, but the mapping
                    ' is the same: IN and NOIN read column 7, while PROUT, OUT, NOOUT and SRIN
                    ' read column 6.
                    If INOUTText.Text = "IN" Then

                        MainDataGridView.CurrentRow.Cells(7).Value = SmartSerchGridView.CurrentRow.Cells(7).Value

                    End If


                    If INOUTText.Text = "PROUT" Then

                        MainDataGridView.CurrentRow.Cells(7).Value = SmartSerchGridView.CurrentRow.Cells(6).Value


                    End If


                    If INOUTText.Text = "OUT" Then
                        MainDataGridView.CurrentRow.Cells(7).Value = SmartSerchGridView.CurrentRow.Cells(6).Value
                    End If
                    If INOUTText.Text = "NOOUT" Then

                        MainDataGridView.CurrentRow.Cells(7).Value = SmartSerchGridView.CurrentRow.Cells(6).Value


                    End If
                    If INOUTText.Text = "NOIN" Then

                        MainDataGridView.CurrentRow.Cells(7).Value = SmartSerchGridView.CurrentRow.Cells(7).Value


                    End If
                    If INOUTText.Text = "SRIN" Then
                        MainDataGridView.CurrentRow.Cells(7).Value = SmartSerchGridView.CurrentRow.Cells(6).Value


                    End If

                    MainDataGridView.CurrentRow.Cells(27).Value = SmartSerchGridView.CurrentRow.Cells(8).Value
                    MainDataGridView.CurrentRow.Cells(28).Value = SmartSerchGridView.CurrentRow.Cells(9).Value
                    ' Cell 28, copied here, gates the stock-quantity writes in the pricing below.
                    MainDataGridView.CurrentRow.Cells(35).Value = SmartSerchGridView.CurrentRow.Cells(10).Value

                    For i = 0 To MainDataGridView.RowCount - 1 Step +1

                        MainDataGridView.Rows(i).Cells(0).Value = i + 1

                    Next

                    ' The cursor is placed on the quantity cell before the quantity is filled in,
                    ' so the user can overwrite it straight away.
                    MainDataGridView.CurrentCell = MainDataGridView.CurrentRow.Cells(3)

                    MainDataGridView.Focus()

                    ' The quantity starts at "1". Because of that, each quantity product below
                    ' equals its per-piece value on a freshly scanned line.
                    MainDataGridView.CurrentRow.Cells(3).Value = "1"

                    ' Pricing runs only when TextBox1 reads 3, 5, 6 or 13. For any other value the
                    ' line keeps quantity 1 and its copied rates, with no discount, tax or bill
                    ' totals computed.
                    If TextBox1.Text = "3" Or TextBox1.Text = "5" Or TextBox1.Text = "6" Or TextBox1.Text = "13" Then
                        ' Both binding sources are narrowed to this item, and the conversion
                        ' source also to the unit in cell 4. Apostrophes are doubled in both
                        ' filters, as in the earlier filter.
                        ItemMasterBindingSource.Filter = "ItemCode = '" & Convert.ToString(MainDataGridView.CurrentRow.Cells(1).Value).Replace("'", "''") & "'"
                        UnitConversionBindingSource.Filter = "UnitConvItemCode = '" & Convert.ToString(MainDataGridView.CurrentRow.Cells(1).Value).Replace("'", "''") & "'and CunversionHead ='" & Convert.ToString(MainDataGridView.CurrentRow.Cells(4).Value).Replace("'", "''") & "'"

                        ' IN uses cell 5 as the rate throughout: as the discount base, in the line
                        ' amount, and as the value kept in cell 31. The stock quantity goes to
                        ' cell 17.
                        If INOUTText.Text = "IN" Then

                            ' If cell 13 holds Nothing, its ToString call raises an error and
                            ' control jumps to InDiscDone, which skips the "0" default. A discount
                            ' already present in the cell is kept.
                            On Error GoTo InDiscDone
                            If String.IsNullOrWhiteSpace(MainDataGridView.CurrentRow.Cells(13).Value.ToString) Then
                                MainDataGridView.CurrentRow.Cells(13).Value = "0"
                            End If
InDiscDone:

                            ' A nonzero DiscPerTxt replaces cell 13 with a per-piece discount; for
                            ' example, a rate of 80 at 10 gives 8. Val reads only a leading
                            ' number, so empty or non-numeric text counts as 0 and the existing
                            ' discount stays.
                            If Val(DiscPerTxt.Text) <> 0 Then


                                MainDataGridView.CurrentRow.Cells(13).Value = (MainDataGridView.CurrentRow.Cells(5).Value * Val(DiscPerTxt.Text)) / 100


                            End If


                            'Item Disc Value.......Item Disc Total................
                            MainDataGridView.CurrentRow.Cells(14).Value = (MainDataGridView.CurrentRow.Cells(3).Value * MainDataGridView.CurrentRow.Cells(5).Value) - (MainDataGridView.CurrentRow.Cells(13).Value * MainDataGridView.CurrentRow.Cells(3).Value)

                            'Item Tax Value i.e TaxType.TaxValue
                            MainDataGridView.CurrentRow.Cells(8).Value = (((MainDataGridView.CurrentRow.Cells(14).Value / MainDataGridView.CurrentRow.Cells(3).Value) * MainDataGridView.CurrentRow.Cells(7).Value) / 100)


                            'Item Tax Value Total
                            MainDataGridView.CurrentRow.Cells(9).Value = MainDataGridView.CurrentRow.Cells(3).Value * MainDataGridView.CurrentRow.Cells(8).Value
                            'Item Disc Net Per Piece
                            MainDataGridView.CurrentRow.Cells(10).Value = (MainDataGridView.CurrentRow.Cells(14).Value / MainDataGridView.CurrentRow.Cells(3).Value) + MainDataGridView.CurrentRow.Cells(8).Value

                            'Item Pur Cost Piece
                            MainDataGridView.CurrentRow.Cells(11).Value = MainDataGridView.CurrentRow.Cells(10).Value - MainDataGridView.CurrentRow.Cells(8).Value
                            'Item Pur Cost Piece Total
                            MainDataGridView.CurrentRow.Cells(12).Value = MainDataGridView.CurrentRow.Cells(3).Value * MainDataGridView.CurrentRow.Cells(10).Value
                            ' Worked example with quantity 2, rate 100, discount 10 and tax 5.
                            ' Cell 14 = 200 − 20 = 180, cell 8 = 180/2 × 5/100 = 4.5, cell 9 = 9,
                            ' cell 10 = 94.5, cell 11 = 90, cell 12 = 189, and here cell 15 = 180
                            ' + 9 = 189.
                            MainDataGridView.CurrentRow.Cells(15).Value = MainDataGridView.CurrentRow.Cells(14).Value + MainDataGridView.CurrentRow.Cells(9).Value
                            ' Cell 39 is the line's total discount, quantity × per-piece discount
                            ' (2 × 10 = 20 in the example above). The totals below sum it into
                            ' PurBillDiscountTextBox.
                            MainDataGridView.CurrentRow.Cells(39).Value = MainDataGridView.CurrentRow.Cells(3).Value * MainDataGridView.CurrentRow.Cells(13).Value

                            ' Service items get no stock quantity. Otherwise the quantity is
                            ' either multiplied by column 2 of the unit row (for example 1 × 12 =
                            ' 12) or copied as is. This block's condition excludes conversion, so
                            ' the copy is the arm taken.
                            If MainDataGridView.CurrentRow.Cells(28).Value <> "Service" Then

                                If ItemConversionTextBox.Text = "UnitConversionEnabled" Then
                                    MainDataGridView.CurrentRow.Cells(17).Value = Val(MainDataGridView.CurrentRow.Cells(3).Value) * Val(UnitConversionDataGridView.CurrentRow.Cells(2).Value)
                                Else
                                    MainDataGridView.CurrentRow.Cells(17).Value = MainDataGridView.CurrentRow.Cells(3).Value

                                End If

                            End If


                            ' Header values from the form's controls are stamped on the line:
                            ' date, time, voucher number, the form's title, reference, party, tax
                            ' number, employee, Form1.UserLabel and MarrationMain. Cell 31 keeps
                            ' the rate the line was priced at.
                            MainDataGridView.CurrentRow.Cells(19).Value = DatePicMain.Text
                            MainDataGridView.CurrentRow.Cells(20).Value = TimePicMain.Text
                            MainDataGridView.CurrentRow.Cells(21).Value = VcNoMain.Text
                            MainDataGridView.CurrentRow.Cells(22).Value = Me.Text
                            MainDataGridView.CurrentRow.Cells(23).Value = ReferMain.Text
                            MainDataGridView.CurrentRow.Cells(24).Value = PartyMain.Text
                            MainDataGridView.CurrentRow.Cells(36).Value = TaxNoTXT.Text
                            MainDataGridView.CurrentRow.Cells(25).Value = EmployeeMain.Text
                            MainDataGridView.CurrentRow.Cells(26).Value = Form1.UserLabel.Text
                            MainDataGridView.CurrentRow.Cells(31).Value = MainDataGridView.CurrentRow.Cells(5).Value
                            MainDataGridView.CurrentRow.Cells(32).Value = MarrationMain.Text
                            MainDataGridView.CurrentRow.Cells(23).Value = ReferMain.Text

                        End If

                        ' OUT uses cell 6 as the rate for the discount base, the line amount and
                        ' cell 31. It also computes cell 16, and it writes the stock quantity to
                        ' cell 18 rather than 17.
                        If INOUTText.Text = "OUT" Then

                            ' When cell 13 is Nothing, the error jumps to OutDiscDone and the
                            ' default is skipped, as in the IN branch.
                            On Error GoTo OutDiscDone
                            If String.IsNullOrWhiteSpace(MainDataGridView.CurrentRow.Cells(13).Value.ToString) Then
                                MainDataGridView.CurrentRow.Cells(13).Value = "0"
                            End If
OutDiscDone:
                            ' The percentage is taken on cell 6. For example, a rate of 100 at 10
                            ' gives a per-piece discount of 10.
                            If Val(DiscPerTxt.Text) <> 0 Then


                                MainDataGridView.CurrentRow.Cells(13).Value = (MainDataGridView.CurrentRow.Cells(6).Value * Val(DiscPerTxt.Text)) / 100


                            End If


                            'Item Disc Value.......Item Disc Total................
                            MainDataGridView.CurrentRow.Cells(14).Value = (MainDataGridView.CurrentRow.Cells(3).Value * MainDataGridView.CurrentRow.Cells(6).Value) - (MainDataGridView.CurrentRow.Cells(13).Value * MainDataGridView.CurrentRow.Cells(3).Value)

                            'Item Tax Value i.e TaxType.TaxValue
                            MainDataGridView.CurrentRow.Cells(8).Value = (((MainDataGridView.CurrentRow.Cells(14).Value / MainDataGridView.CurrentRow.Cells(3).Value) * MainDataGridView.CurrentRow.Cells(7).Value) / 100)


                            'Item Tax Value Total
                            MainDataGridView.CurrentRow.Cells(9).Value = MainDataGridView.CurrentRow.Cells(3).Value * MainDataGridView.CurrentRow.Cells(8).Value
                            'Item Disc Net Per Piece
                            MainDataGridView.CurrentRow.Cells(10).Value = (MainDataGridView.CurrentRow.Cells(14).Value / MainDataGridView.CurrentRow.Cells(3).Value) + MainDataGridView.CurrentRow.Cells(8).Value

                            'Item Pur Cost Piece
                            MainDataGridView.CurrentRow.Cells(11).Value = MainDataGridView.CurrentRow.Cells(10).Value - MainDataGridView.CurrentRow.Cells(8).Value
                            'Item Pur Cost Piece Total
                            MainDataGridView.CurrentRow.Cells(12).Value = MainDataGridView.CurrentRow.Cells(3).Value * MainDataGridView.CurrentRow.Cells(10).Value
                            ' The same chain as IN, applied to cell 6. With quantity 2, rate 100,
                            ' discount 10 and tax 5, cell 15 = 180 + 9 = 189 and cell 39 = 20.
                            MainDataGridView.CurrentRow.Cells(15).Value = MainDataGridView.CurrentRow.Cells(14).Value + MainDataGridView.CurrentRow.Cells(9).Value
                            MainDataGridView.CurrentRow.Cells(39).Value = MainDataGridView.CurrentRow.Cells(3).Value * MainDataGridView.CurrentRow.Cells(13).Value
                            ' Cell 16 = (rate − cost) × quantity − discount × quantity. For
                            ' example, rate 100, cost 70, quantity 2 and discount 10 give 60 − 20
                            ' = 40.
                            MainDataGridView.CurrentRow.Cells(16).Value = ((MainDataGridView.CurrentRow.Cells(6).Value - MainDataGridView.CurrentRow.Cells(5).Value) * MainDataGridView.CurrentRow.Cells(3).Value) - (MainDataGridView.CurrentRow.Cells(13).Value * MainDataGridView.CurrentRow.Cells(3).Value)

                            ' The stock quantity goes to cell 18 for OUT. Service items and this
                            ' block's non-conversion condition behave as in IN.
                            If MainDataGridView.CurrentRow.Cells(28).Value <> "Service" Then

                                If ItemConversionTextBox.Text = "UnitConversionEnabled" Then
                                    MainDataGridView.CurrentRow.Cells(18).Value = Val(MainDataGridView.CurrentRow.Cells(3).Value) * Val(UnitConversionDataGridView.CurrentRow.Cells(2).Value)
                                Else
                                    MainDataGridView.CurrentRow.Cells(18).Value = MainDataGridView.CurrentRow.Cells(3).Value

                                End If


                            End If



                            ' The same header stamping as IN, with cell 31 taking the cell 6 rate.
                            MainDataGridView.CurrentRow.Cells(19).Value = DatePicMain.Text
                            MainDataGridView.CurrentRow.Cells(20).Value = TimePicMain.Text
                            MainDataGridView.CurrentRow.Cells(21).Value = VcNoMain.Text
                            MainDataGridView.CurrentRow.Cells(22).Value = Me.Text
                            MainDataGridView.CurrentRow.Cells(23).Value = ReferMain.Text
                            MainDataGridView.CurrentRow.Cells(24).Value = PartyMain.Text
                            MainDataGridView.CurrentRow.Cells(36).Value = TaxNoTXT.Text
                            MainDataGridView.CurrentRow.Cells(25).Value = EmployeeMain.Text
                            MainDataGridView.CurrentRow.Cells(26).Value = Form1.UserLabel.Text
                            MainDataGridView.CurrentRow.Cells(31).Value = MainDataGridView.CurrentRow.Cells(6).Value
                            MainDataGridView.CurrentRow.Cells(32).Value = MarrationMain.Text
                            MainDataGridView.CurrentRow.Cells(23).Value = ReferMain.Text

                        End If
                        ' SRIN: the percentage discount is taken on cell 6, the same rate the line
                        ' amount in cell 14 is built on.
                        If INOUTText.Text = "SRIN" Then

                            ' SRIN repeats the OUT arithmetic on cell 6, including cell 16, but
                            ' writes its stock quantity to cell 17 as IN does.
                            On Error GoTo SrInDiscDone
                            If String.IsNullOrWhiteSpace(MainDataGridView.CurrentRow.Cells(13).Value.ToString) Then
                                MainDataGridView.CurrentRow.Cells(13).Value = "0"
                            End If
SrInDiscDone:
                            If Val(DiscPerTxt.Text) <> 0 Then


                                MainDataGridView.CurrentRow.Cells(13).Value = (MainDataGridView.CurrentRow.Cells(6).Value * Val(DiscPerTxt.Text)) / 100


                            End If


                            'Item Disc Value.......Item Disc Total................
                            MainDataGridView.CurrentRow.Cells(14).Value = (MainDataGridView.CurrentRow.Cells(3).Value * MainDataGridView.CurrentRow.Cells(6).Value) - (MainDataGridView.CurrentRow.Cells(13).Value * MainDataGridView.CurrentRow.Cells(3).Value)

                            'Item Tax Value i.e TaxType.TaxValue
                            MainDataGridView.CurrentRow.Cells(8).Value = (((MainDataGridView.CurrentRow.Cells(14).Value / MainDataGridView.CurrentRow.Cells(3).Value) * MainDataGridView.CurrentRow.Cells(7).Value) / 100)


                            'Item Tax Value Total
                            MainDataGridView.CurrentRow.Cells(9).Value = MainDataGridView.CurrentRow.Cells(3).Value * MainDataGridView.CurrentRow.Cells(8).Value
                            'Item Disc Net Per Piece
                            MainDataGridView.CurrentRow.Cells(10).Value = (MainDataGridView.CurrentRow.Cells(14).Value / MainDataGridView.CurrentRow.Cells(3).Value) + MainDataGridView.CurrentRow.Cells(8).Value

                            'Item Pur Cost Piece
                            MainDataGridView.CurrentRow.Cells(11).Value = MainDataGridView.CurrentRow.Cells(10).Value - MainDataGridView.CurrentRow.Cells(8).Value
                            'Item Pur Cost Piece Total
                            MainDataGridView.CurrentRow.Cells(12).Value = MainDataGridView.CurrentRow.Cells(3).Value * MainDataGridView.CurrentRow.Cells(10).Value
                            ' The line total and the total discount are derived exactly as in the
                            ' OUT branch.
                            MainDataGridView.CurrentRow.Cells(15).Value = MainDataGridView.CurrentRow.Cells(14).Value + MainDataGridView.CurrentRow.Cells(9).Value
                            MainDataGridView.CurrentRow.Cells(39).Value = MainDataGridView.CurrentRow.Cells(3).Value * MainDataGridView.CurrentRow.Cells(13).Value
                            ' The profit formula is the same as in OUT. For example, rate 100,
                            ' cost 70, quantity 1 and discount 0 give 30.
                            MainDataGridView.CurrentRow.Cells(16).Value = ((MainDataGridView.CurrentRow.Cells(6).Value - MainDataGridView.CurrentRow.Cells(5).Value) * MainDataGridView.CurrentRow.Cells(3).Value) - (MainDataGridView.CurrentRow.Cells(13).Value * MainDataGridView.CurrentRow.Cells(3).Value)

                            ' The stock quantity lands in cell 17, the same cell IN uses, not in
                            ' OUT's cell 18.
                            If MainDataGridView.CurrentRow.Cells(28).Value <> "Service" Then


                                If ItemConversionTextBox.Text = "UnitConversionEnabled" Then
                                    MainDataGridView.CurrentRow.Cells(17).Value = Val(MainDataGridView.CurrentRow.Cells(3).Value) * Val(UnitConversionDataGridView.CurrentRow.Cells(2).Value)

                                Else

                                    MainDataGridView.CurrentRow.Cells(17).Value = MainDataGridView.CurrentRow.Cells(3).Value

                                End If


                            End If

                            ' The header stamping matches OUT, with cell 31 taking the cell 6
                            ' rate.
                            MainDataGridView.CurrentRow.Cells(19).Value = DatePicMain.Text
                            MainDataGridView.CurrentRow.Cells(20).Value = TimePicMain.Text
                            MainDataGridView.CurrentRow.Cells(21).Value = VcNoMain.Text
                            MainDataGridView.CurrentRow.Cells(22).Value = Me.Text
                            MainDataGridView.CurrentRow.Cells(23).Value = ReferMain.Text
                            MainDataGridView.CurrentRow.Cells(24).Value = PartyMain.Text
                            MainDataGridView.CurrentRow.Cells(36).Value = TaxNoTXT.Text
                            MainDataGridView.CurrentRow.Cells(25).Value = EmployeeMain.Text
                            MainDataGridView.CurrentRow.Cells(26).Value = Form1.UserLabel.Text
                            MainDataGridView.CurrentRow.Cells(31).Value = MainDataGridView.CurrentRow.Cells(6).Value
                            MainDataGridView.CurrentRow.Cells(32).Value = MarrationMain.Text
                            MainDataGridView.CurrentRow.Cells(23).Value = ReferMain.Text

                        End If
                        ' PROUT: the percentage discount is taken on cost (cell 5), the same rate
                        ' the line amount in cell 14 is built on. Cell 32 is not written in this
                        ' branch.
                        If INOUTText.Text = "PROUT" Then

                            ' PROUT repeats the IN arithmetic on cell 5 and computes no cell 16.
                            ' It writes its stock quantity to cell 18 as OUT does.
                            On Error GoTo PrOutDiscDone
                            If String.IsNullOrWhiteSpace(MainDataGridView.CurrentRow.Cells(13).Value.ToString) Then
                                MainDataGridView.CurrentRow.Cells(13).Value = "0"
                            End If
PrOutDiscDone:
                            If Val(DiscPerTxt.Text) <> 0 Then


                                MainDataGridView.CurrentRow.Cells(13).Value = (MainDataGridView.CurrentRow.Cells(5).Value * Val(DiscPerTxt.Text)) / 100


                            End If


                            'Item Disc Value.......Item Disc Total................
                            MainDataGridView.CurrentRow.Cells(14).Value = (MainDataGridView.CurrentRow.Cells(3).Value * MainDataGridView.CurrentRow.Cells(5).Value) - (MainDataGridView.CurrentRow.Cells(13).Value * MainDataGridView.CurrentRow.Cells(3).Value)

                            'Item Tax Value i.e TaxType.TaxValue
                            MainDataGridView.CurrentRow.Cells(8).Value = (((MainDataGridView.CurrentRow.Cells(14).Value / MainDataGridView.CurrentRow.Cells(3).Value) * MainDataGridView.CurrentRow.Cells(7).Value) / 100)


                            'Item Tax Value Total
                            MainDataGridView.CurrentRow.Cells(9).Value = MainDataGridView.CurrentRow.Cells(3).Value * MainDataGridView.CurrentRow.Cells(8).Value
                            'Item Disc Net Per Piece
                            MainDataGridView.CurrentRow.Cells(10).Value = (MainDataGridView.CurrentRow.Cells(14).Value / MainDataGridView.CurrentRow.Cells(3).Value) + MainDataGridView.CurrentRow.Cells(8).Value

                            'Item Pur Cost Piece
                            MainDataGridView.CurrentRow.Cells(11).Value = MainDataGridView.CurrentRow.Cells(10).Value - MainDataGridView.CurrentRow.Cells(8).Value
                            'Item Pur Cost Piece Total
                            MainDataGridView.CurrentRow.Cells(12).Value = MainDataGridView.CurrentRow.Cells(3).Value * MainDataGridView.CurrentRow.Cells(10).Value
                            ' The line total and the discount total are taken on the cell 5
                            ' figures.
                            MainDataGridView.CurrentRow.Cells(15).Value = MainDataGridView.CurrentRow.Cells(14).Value + MainDataGridView.CurrentRow.Cells(9).Value
                            MainDataGridView.CurrentRow.Cells(39).Value = MainDataGridView.CurrentRow.Cells(3).Value * MainDataGridView.CurrentRow.Cells(13).Value

                            ' For non-Service items, cell 18 receives the quantity, because this
                            ' block's condition excludes conversion.
                            If MainDataGridView.CurrentRow.Cells(28).Value <> "Service" Then

                                If ItemConversionTextBox.Text = "UnitConversionEnabled" Then
                                    MainDataGridView.CurrentRow.Cells(18).Value = Val(MainDataGridView.CurrentRow.Cells(3).Value) * Val(UnitConversionDataGridView.CurrentRow.Cells(2).Value)
                                Else
                                    MainDataGridView.CurrentRow.Cells(18).Value = MainDataGridView.CurrentRow.Cells(3).Value

                                End If
                            End If

                            ' Cell 31 keeps the cell 5 rate. Cell 32 is left unwritten, as the
                            ' note above the branch says.
                            MainDataGridView.CurrentRow.Cells(19).Value = DatePicMain.Text
                            MainDataGridView.CurrentRow.Cells(20).Value = TimePicMain.Text
                            MainDataGridView.CurrentRow.Cells(21).Value = VcNoMain.Text
                            MainDataGridView.CurrentRow.Cells(22).Value = Me.Text
                            MainDataGridView.CurrentRow.Cells(23).Value = ReferMain.Text
                            MainDataGridView.CurrentRow.Cells(24).Value = PartyMain.Text
                            MainDataGridView.CurrentRow.Cells(36).Value = TaxNoTXT.Text
                            MainDataGridView.CurrentRow.Cells(25).Value = EmployeeMain.Text
                            MainDataGridView.CurrentRow.Cells(26).Value = Form1.UserLabel.Text
                            MainDataGridView.CurrentRow.Cells(31).Value = MainDataGridView.CurrentRow.Cells(5).Value

                        End If
                        ' NOOUT repeats the OUT pricing on cell 6, including cell 16. It writes no
                        ' stock quantity to cell 17 or 18.
                        If INOUTText.Text = "NOOUT" Then

                            On Error GoTo NoOutDiscDone
                            If String.IsNullOrWhiteSpace(MainDataGridView.CurrentRow.Cells(13).Value.ToString) Then
                                MainDataGridView.CurrentRow.Cells(13).Value = "0"
                            End If
NoOutDiscDone:
                            ' A nonzero DiscPerTxt again overrides cell 13, taken on cell 6.
                            If Val(DiscPerTxt.Text) <> 0 Then

                                MainDataGridView.CurrentRow.Cells(13).Value = (MainDataGridView.CurrentRow.Cells(6).Value * Val(DiscPerTxt.Text)) / 100
                            End If

                            'Item Disc Value.......Item Disc Total................
                            MainDataGridView.CurrentRow.Cells(14).Value = (MainDataGridView.CurrentRow.Cells(3).Value * MainDataGridView.CurrentRow.Cells(6).Value) - (MainDataGridView.CurrentRow.Cells(13).Value * MainDataGridView.CurrentRow.Cells(3).Value)
                            'Item Tax Value i.e TaxType.TaxValue
                            MainDataGridView.CurrentRow.Cells(8).Value = (((MainDataGridView.CurrentRow.Cells(14).Value / MainDataGridView.CurrentRow.Cells(3).Value) * MainDataGridView.CurrentRow.Cells(7).Value) / 100)

                            'Item Tax Value Total
                            MainDataGridView.CurrentRow.Cells(9).Value = MainDataGridView.CurrentRow.Cells(3).Value * MainDataGridView.CurrentRow.Cells(8).Value
                            'Item Disc Net Per Piece
                            MainDataGridView.CurrentRow.Cells(10).Value = (MainDataGridView.CurrentRow.Cells(14).Value / MainDataGridView.CurrentRow.Cells(3).Value) + MainDataGridView.CurrentRow.Cells(8).Value
                            'Item Pur Cost Piece

                            MainDataGridView.CurrentRow.Cells(11).Value = MainDataGridView.CurrentRow.Cells(10).Value - MainDataGridView.CurrentRow.Cells(8).Value
                            'Item Pur Cost Piece Total

                            MainDataGridView.CurrentRow.Cells(12).Value = MainDataGridView.CurrentRow.Cells(3).Value * MainDataGridView.CurrentRow.Cells(10).Value
                            ' The line total and the discount total follow the OUT chain.
                            MainDataGridView.CurrentRow.Cells(15).Value = MainDataGridView.CurrentRow.Cells(14).Value + MainDataGridView.CurrentRow.Cells(9).Value
                            MainDataGridView.CurrentRow.Cells(39).Value = MainDataGridView.CurrentRow.Cells(3).Value * MainDataGridView.CurrentRow.Cells(13).Value
                            MainDataGridView.CurrentRow.Cells(16).Value = ((MainDataGridView.CurrentRow.Cells(6).Value - MainDataGridView.CurrentRow.Cells(5).Value) * MainDataGridView.CurrentRow.Cells(3).Value) - (MainDataGridView.CurrentRow.Cells(13).Value * MainDataGridView.CurrentRow.Cells(3).Value)

                            ' The header stamping matches OUT, with cell 31 taking cell 6.
                            MainDataGridView.CurrentRow.Cells(19).Value = DatePicMain.Text
                            MainDataGridView.CurrentRow.Cells(20).Value = TimePicMain.Text
                            MainDataGridView.CurrentRow.Cells(21).Value = VcNoMain.Text
                            MainDataGridView.CurrentRow.Cells(22).Value = Me.Text
                            MainDataGridView.CurrentRow.Cells(23).Value = ReferMain.Text
                            MainDataGridView.CurrentRow.Cells(24).Value = PartyMain.Text
                            MainDataGridView.CurrentRow.Cells(36).Value = TaxNoTXT.Text
                            MainDataGridView.CurrentRow.Cells(25).Value = EmployeeMain.Text
                            MainDataGridView.CurrentRow.Cells(26).Value = Form1.UserLabel.Text
                            MainDataGridView.CurrentRow.Cells(31).Value = MainDataGridView.CurrentRow.Cells(6).Value
                            MainDataGridView.CurrentRow.Cells(32).Value = MarrationMain.Text
                            MainDataGridView.CurrentRow.Cells(23).Value = ReferMain.Text

                        End If
                        ' NOIN repeats the IN pricing on cell 5 without any stock quantity. It is
                        ' the only branch that sets cell 29, to "CASH".
                        If INOUTText.Text = "NOIN" Then
                            On Error GoTo NoInDiscDone
                            If String.IsNullOrWhiteSpace(MainDataGridView.CurrentRow.Cells(13).Value.ToString) Then
                                MainDataGridView.CurrentRow.Cells(13).Value = "0"
                            End If
NoInDiscDone:
                            ' The discount percentage is taken on cell 5, as in IN.
                            If Val(DiscPerTxt.Text) <> 0 Then

                                MainDataGridView.CurrentRow.Cells(13).Value = (MainDataGridView.CurrentRow.Cells(5).Value * Val(DiscPerTxt.Text)) / 100
                            End If

                            'Item Disc Value.......Item Disc Total................
                            MainDataGridView.CurrentRow.Cells(14).Value = (MainDataGridView.CurrentRow.Cells(3).Value * MainDataGridView.CurrentRow.Cells(5).Value) - (MainDataGridView.CurrentRow.Cells(13).Value * MainDataGridView.CurrentRow.Cells(3).Value)
                            'Item Tax Value i.e TaxType.TaxValue
                            MainDataGridView.CurrentRow.Cells(8).Value = (((MainDataGridView.CurrentRow.Cells(14).Value / MainDataGridView.CurrentRow.Cells(3).Value) * MainDataGridView.CurrentRow.Cells(7).Value) / 100)

                            'Item Tax Value Total
                            MainDataGridView.CurrentRow.Cells(9).Value = MainDataGridView.CurrentRow.Cells(3).Value * MainDataGridView.CurrentRow.Cells(8).Value
                            'Item Disc Net Per Piece
                            MainDataGridView.CurrentRow.Cells(10).Value = (MainDataGridView.CurrentRow.Cells(14).Value / MainDataGridView.CurrentRow.Cells(3).Value) + MainDataGridView.CurrentRow.Cells(8).Value
                            'Item Pur Cost Piece

                            MainDataGridView.CurrentRow.Cells(11).Value = MainDataGridView.CurrentRow.Cells(10).Value - MainDataGridView.CurrentRow.Cells(8).Value
                            'Item Pur Cost Piece Total

                            MainDataGridView.CurrentRow.Cells(12).Value = MainDataGridView.CurrentRow.Cells(3).Value * MainDataGridView.CurrentRow.Cells(10).Value
                            ' The line total and the discount total follow the IN chain.
                            MainDataGridView.CurrentRow.Cells(15).Value = MainDataGridView.CurrentRow.Cells(14).Value + MainDataGridView.CurrentRow.Cells(9).Value
                            MainDataGridView.CurrentRow.Cells(39).Value = MainDataGridView.CurrentRow.Cells(3).Value * MainDataGridView.CurrentRow.Cells(13).Value

                            ' The header stamping matches IN, with cell 31 taking the cell 5 rate.
                            MainDataGridView.CurrentRow.Cells(19).Value = DatePicMain.Text
                            MainDataGridView.CurrentRow.Cells(20).Value = TimePicMain.Text
                            MainDataGridView.CurrentRow.Cells(21).Value = VcNoMain.Text
                            MainDataGridView.CurrentRow.Cells(22).Value = Me.Text
                            MainDataGridView.CurrentRow.Cells(23).Value = ReferMain.Text
                            MainDataGridView.CurrentRow.Cells(24).Value = PartyMain.Text
                            MainDataGridView.CurrentRow.Cells(36).Value = TaxNoTXT.Text
                            MainDataGridView.CurrentRow.Cells(25).Value = EmployeeMain.Text
                            MainDataGridView.CurrentRow.Cells(26).Value = Form1.UserLabel.Text
                            MainDataGridView.CurrentRow.Cells(29).Value = "CASH"
                            MainDataGridView.CurrentRow.Cells(31).Value = MainDataGridView.CurrentRow.Cells(5).Value
                            MainDataGridView.CurrentRow.Cells(32).Value = MarrationMain.Text
                            MainDataGridView.CurrentRow.Cells(23).Value = ReferMain.Text

                        End If

                        ' The bill totals are rebuilt from every grid row after each priced add,
                        ' not kept as a running increment. This means lines added through the
                        ' other paths are also included in the sums.
                        Dim Total As String = 0
                        For i = 0 To MainDataGridView.RowCount - 1 Step +1


                            Total = Total + MainDataGridView.Rows(i).Cells(9).Value 'Tax


                        Next
                        ' The tax total is the sum of cell 9 over all rows.
                        TotalTaxTxt.Text = Total
                        Dim TotalDis As String = 0
                        For i = 0 To MainDataGridView.RowCount - 1 Step +1


                            TotalDis = TotalDis + MainDataGridView.Rows(i).Cells(39).Value ''Dis


                        Next
                        ' The discount total is the sum of cell 39 over all rows.
                        PurBillDiscountTextBox.Text = TotalDis

                        Dim TotalAmt As String = 0
                        For i = 0 To MainDataGridView.RowCount - 1 Step +1


                            ' Cell 15 holds each line's taxed total after discount.
                            TotalAmt = TotalAmt + MainDataGridView.Rows(i).Cells(15).Value  ''Amt


                        Next
                        ' Removing the tax and adding the discount back gives the gross value. For
                        ' example, one line with total 189, tax 9 and discount 20 gives 189 − 9 +
                        ' 20 = 200, which equals quantity 2 × rate 100.
                        TotalBillAmt.Text = Val(TotalAmt) - Val(TotalTaxTxt.Text) + Val(PurBillDiscountTextBox.Text)


                        ' The net bill is gross + ExtraAccBtn's text + tax − discount; for
                        ' example, 200 + 0 + 9 − 20 = 189. Val treats a non-numeric ExtraAccBtn
                        ' caption as 0.
                        BillAmountNet.Text = Val(TotalBillAmt.Text) + Val(ExtraAccBtn.Text) + Val(TotalTaxTxt.Text) - Val(PurBillDiscountTextBox.Text)


                    End If

                    ' Focus returns to SearchText2 for the next scan. The other two paths instead
                    ' leave focus in the line grid.
                    SearchText2.Focus()
                    SmartSerchGridView.Visible = False
                    UnitConversionDataGridView.Visible = False
                    SearchText2.Text = ""
                End If
            End If
        End If

        ' With the search grid hidden, this Enter check applies when TextBox1 reads 15 and
        ' Form1.CusTxt04TextBox reads Disable. It empties TextBox1 and returns to the search box,
        ' and because TextBox1 is now empty the next Enter no longer matches.
        If SmartSerchGridView.Visible = False And e.KeyCode = Keys.Enter And TextBox1.Text = "15" And Form1.CusTxt04TextBox.Text = "Disable" And MLineDescriptionTextBox.Focused = False Then

            If ItemSearchModeComboBox.Text = "Smart Search" Or ItemSearchModeComboBox.Text = "Item Code Search" Then


                TextBox1.Text = ""
                SearchText2.Focus()

            End If
        End If
        ' This is the same reset for TextBox1 "34" when CusTxt04TextBox reads Enable. It also
        ' ignores Enter pressed in MarrationMain.
        If SmartSerchGridView.Visible = False And e.KeyCode = Keys.Enter And TextBox1.Text = "34" And Form1.CusTxt04TextBox.Text = "Enable" And MLineDescriptionTextBox.Focused = False And MarrationMain.Focused = False Then

            If ItemSearchModeComboBox.Text = "Smart Search" Or ItemSearchModeComboBox.Text = "Item Code Search" Then


                TextBox1.Text = ""
                SearchText2.Focus()


            End If

        End If


        ' Enter inside the line grid is turned into Tab through SendKeys, which moves to the next
        ' cell. The check is skipped when an earlier block has already marked the key as handled,
        ' as the unit-conversion barcode path does.
        If SmartSerchGridView.Visible = False And e.KeyCode = Keys.Enter And MainDataGridView.Focused = True And MLineDescriptionTextBox.Focused = False And MarrationMain.Focused = False And e.Handled = False Then
            SendKeys.Send("{TAB}")
            e.Handled = True

        End If


        ' Enter in any other control becomes Tab, so Enter walks the header fields. The line grid,
        ' the search box and the two description text boxes are excluded.
        If SmartSerchGridView.Visible = False And e.KeyCode = Keys.Enter And MainDataGridView.Focused = False And SearchText2.Focused = False And MLineDescriptionTextBox.Focused = False And MarrationMain.Focused = False Then
            SendKeys.Send("{TAB}")
            e.Handled = True

        End If


        ' Ctrl+F enables the search box before focusing it, since a disabled control cannot take
        ' focus.
        If e.Control AndAlso e.KeyCode = Keys.F Then

            SearchText2.Enabled = True
            SearchText2.Focus()
        End If


        'Remarks
        If e.Control AndAlso e.KeyCode = Keys.D Then

            ' Ctrl+D moves focus to the line description box. Enter pressed there is excluded from
            ' every Enter block above.
            MLineDescriptionTextBox.Focus()
        End If
        If e.Control AndAlso e.KeyCode = Keys.M Then

            ' ShowDialog opens Calculator modally, so this handler waits until it closes.
            Calculator.ShowDialog()
        End If

        ' Function keys call the form's button handlers directly. Each call passes this key
        ' event's sender and KeyEventArgs in place of a click's arguments.
        If e.KeyCode = Keys.F6 Then
            SaveButn_Click(sender, e)
        End If


        ' F9 calls Button7_Click_1.
        If e.KeyCode = Keys.F9 Then
            Button7_Click_1(sender, e)
        End If


        ' F10 calls Button8_Click.
        If e.KeyCode = Keys.F10 Then
            Button8_Click(sender, e)
        End If


        ' F11 calls Button9_Click.
        If e.KeyCode = Keys.F11 Then
            Button9_Click(sender, e)

        End If
        ' F5 calls RefreshBtn_Click.
        If e.KeyCode = Keys.F5 Then
            RefreshBtn_Click(sender, e)

        End If


        ' F1 calls ShowProBtn_Click.
        If e.KeyCode = Keys.F1 Then
            ShowProBtn_Click(sender, e)

        End If

        ' Escape calls Button4_Click.
        If e.KeyCode = Keys.Escape Then
            Button4_Click(sender, e)

        End If

        If e.Control AndAlso e.KeyCode = Keys.I Then

            Me.Cursor = Cursors.WaitCursor
            ItemFrm.MdiParent = Form1
            ItemFrm.Show()
            ItemPannel.Visible = False
            Me.Cursor = Cursors.Default

        End If


        If e.KeyCode = Keys.F12 Then
            ' F12 opens LedgerFrm as a supplier ledger for these four form titles and as a
            ' customer ledger for the titles below. Any other title does nothing. Form1.ledgerhedd
            ' and Form1.ledgertypetemp are set before Show, together with the ledger type combo.
            If Me.Text = "Purchase" Or Me.Text = "Purchase Return" Or Me.Text = "Receipt Note" Or Me.Text = "Purchase Order" Then
                Me.Cursor = Cursors.WaitCursor

                LedgerFrm.MdiParent = Form1

                Form1.ledgerhedd.Text = "Supplier Head"
                LedgerFrm.LedgerTypeCombo.Text = "Supplier"
                Form1.ledgertypetemp.Text = "Supplier"
                LedgerFrm.Show()
                Me.Cursor = Cursors.Default
            End If
            ' These seven titles get the customer setup, which writes the same three fields with
            ' the Customer values.
            If Me.Text = "Sales" Or Me.Text = "Cash Memo" Or Me.Text = "Sales Return" Or Me.Text = "Delivery Note" Or Me.Text = "Quotation" Or Me.Text = "Sales Order" Or Me.Text = "JobCard" Then
                Me.Cursor = Cursors.WaitCursor

                LedgerFrm.MdiParent = Form1

                Form1.ledgerhedd.Text = "Customer Head"
                LedgerFrm.LedgerTypeCombo.Text = "Customer"
                Form1.ledgertypetemp.Text = "Customer"
                LedgerFrm.Show()
                Me.Cursor = Cursors.Default
            End If

        End If

        ' TextBox1 "33": Enter opens BatchMaster for the current invoice line's item. It reads
        ' CurrentRow, so nothing opens while the grid has no current row.
        If SmartSerchGridView.Visible = False And e.KeyCode = Keys.Enter And TextBox1.Text = "33" And MLineDescriptionTextBox.Focused = False And MarrationMain.Focused = False And MainDataGridView.CurrentRow IsNot Nothing Then

            ' BatchMaster opens as a child of Form1 and is filled after Show. The search mode is
            ' set to "By ItemCode" before the line's item code goes into its search box. Its name
            ' and code boxes get cells 2 and 1.
            BatchMaster.MdiParent = Form1

            BatchMaster.Show()
            BatchMaster.ItemSearchModeComboBox.Text = "By ItemCode"
            BatchMaster.SearchText2.Text = MainDataGridView.CurrentRow.Cells(1).Value

            BatchMaster.ItemNameTxt.Text = MainDataGridView.CurrentRow.Cells(2).Value
            BatchMaster.ItemCodeTxt.Text = MainDataGridView.CurrentRow.Cells(1).Value

        End If


    End Sub


End Class
