' Runs one pass each time EnterTimer is enabled. It writes the keypad's quantity and sale price
' from TouchForm into the current row of MainDataGridView. For TextBox1 values 3, 5, 6 and 13 it
' also recalculates that row's discount, net amount, tax, tax-inclusive price and stock columns,
' then re-adds the tax, discount and bill totals over every row. INOUTText picks the pricing rule:
' IN, PROUT and NOIN use the cost in cell 5, while OUT, SRIN and NOOUT use the sale price in cell
' 6. Each block tests a different value, so at most one block runs. The totals read cells 9, 39
' and 15, which the blocks write, so the current row is repriced before the summing.
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Views.Grid
Partial Public Class MainTransaction
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies the keypad quantity and sale price into the current invoice line. For the four
    ''' TextBox1 values tested below, it then reprices that line according to the INOUTText mode and
    ''' re-adds the bill totals. The timer is switched off first, so each enabling gives one
    ''' pass.
    ''' </summary>
    Private Sub EnterTimer_Tick(sender As Object, e As EventArgs) Handles EnterTimer.Tick
        EnterTimer.Enabled = False
        ' SendWait sends Enter to whichever control has focus and waits until the keystroke has
        ' been processed, so whatever Enter does there is finished before the grid is written.
        SendKeys.SendWait("{ENTER}")

        ' Setting the current cell to the quantity column of the same row and focusing the grid
        ' leaves CurrentRow unchanged, so every write below goes to the row that was current when
        ' the timer fired.
        MainDataGridView.CurrentCell = MainDataGridView.CurrentRow.Cells(3)
        MainDataGridView.Focus()
        ' The keypad text is stored as a string, and the arithmetic below converts it through late
        ' binding.
        MainDataGridView.CurrentRow.Cells(3).Value = TouchForm.TextBox1.Text



        ' Cell 6 gets the keypad price in every mode, but IN, PROUT and NOIN compute the line from
        ' cost cell 5, so in those modes this price does not enter the amounts.
        MainDataGridView.CurrentRow.Cells(6).Value = TouchForm.ItemSalePriceTextBox.Text
        ' These tests read this form's own TextBox1, not the keypad's. For any other value,
        ' nothing past this point runs: the row is not repriced and the bill totals keep their old
        ' values. Or evaluates all four comparisons, which gives the same result as OrElse here.
        If TextBox1.Text = "3" Or TextBox1.Text = "5" Or TextBox1.Text = "6" Or TextBox1.Text = "13" Then

            ' Single quotes in the item code are doubled so the code stays inside the quoted
            ' literal of the filter expression, so A'B becomes A''B.
            ItemMasterBindingSource.Filter = "ItemCode = '" & Convert.ToString(MainDataGridView.CurrentRow.Cells(1).Value).Replace("'", "''") & "'"


            ' Narrows the unit conversion rows to this item (cell 1) and unit (cell 4), both
            ' escaped the same way. The conversion factor used further down is read from the
            ' current row of UnitConversionDataGridView.
            UnitConversionBindingSource.Filter = "UnitConvItemCode = '" & Convert.ToString(MainDataGridView.CurrentRow.Cells(1).Value).Replace("'", "''") & "'and CunversionHead ='" & Convert.ToString(MainDataGridView.CurrentRow.Cells(4).Value).Replace("'", "''") & "'"


            ' Each mode block repeats the same sequence: default the discount cell, apply the bill
            ' discount percentage, derive amounts and tax, record the stock quantity, then copy
            ' the header fields onto the row.
            If INOUTText.Text = "IN" Then

LA4:

                ' From here on, a runtime error anywhere later in the handler jumps to LE4. A
                ' Nothing in cell 13 makes ToString throw, which lands at LE4 with cell 13
                ' unchanged. An empty or DBNull value (DBNull.ToString is empty) is replaced by
                ' "0" instead. After control has reached LE4 through an error, a further error is
                ' not caught here and leaves the handler.
                On Error GoTo LE4
                If String.IsNullOrWhiteSpace(MainDataGridView.CurrentRow.Cells(13).Value.ToString) Then
                    MainDataGridView.CurrentRow.Cells(13).Value = "0"


                End If

' Reached either after the defaulting above or through the error jump, and the discount and every
' derived cell are computed from here in both cases.
LE4:
                If Val(DiscPerTxt.Text) <> 0 Then
                    ' A nonzero bill discount percentage overwrites any per-unit discount already
                    ' in cell 13. IN, PROUT and NOIN base it on the cost price in cell 5; OUT,
                    ' SRIN and NOOUT base it on the sale price in cell 6. A zero percentage
                    ' leaves cell 13 as it stands. Example: a price of 50 at 10% gives 5 per unit.
                    MainDataGridView.CurrentRow.Cells(13).Value = MainDataGridView.CurrentRow.Cells(5).Value * Val(DiscPerTxt.Text) / 100

                End If

                ' Cell 14 is the net line amount: quantity times cost price, less quantity times
                ' the per-unit discount. With quantity 2, price 50 and discount 5 it is 100 - 10 =
                ' 90.
                MainDataGridView.CurrentRow.Cells(14).Value = (MainDataGridView.CurrentRow.Cells(3).Value * MainDataGridView.CurrentRow.Cells(5).Value) - (MainDataGridView.CurrentRow.Cells(13).Value * MainDataGridView.CurrentRow.Cells(3).Value)
                ' Cell 8 is tax per unit: the net unit price (cell 14 over the quantity) times the
                ' rate in cell 7 taken as a percentage. Continuing, 90 / 2 = 45 at 10% gives 4.5.
                ' The same formulas for cells 8 through 15 and 39 appear in every mode.
                MainDataGridView.CurrentRow.Cells(8).Value = ((MainDataGridView.CurrentRow.Cells(14).Value / MainDataGridView.CurrentRow.Cells(3).Value) * MainDataGridView.CurrentRow.Cells(7).Value) / 100
                ' Cell 9 is the line's total tax, 2 x 4.5 = 9, and these cell 9 values are what
                ' TotalTaxTxt adds up.
                MainDataGridView.CurrentRow.Cells(9).Value = MainDataGridView.CurrentRow.Cells(3).Value * MainDataGridView.CurrentRow.Cells(8).Value
                ' Cell 10 is the unit price including tax, 45 + 4.5 = 49.5. Cell 11 takes the tax
                ' back off (45), and cell 12 is the quantity at the inclusive price (99).
                MainDataGridView.CurrentRow.Cells(10).Value = (MainDataGridView.CurrentRow.Cells(14).Value / MainDataGridView.CurrentRow.Cells(3).Value) + MainDataGridView.CurrentRow.Cells(8).Value
                MainDataGridView.CurrentRow.Cells(11).Value = MainDataGridView.CurrentRow.Cells(10).Value - MainDataGridView.CurrentRow.Cells(8).Value
                MainDataGridView.CurrentRow.Cells(12).Value = MainDataGridView.CurrentRow.Cells(3).Value * MainDataGridView.CurrentRow.Cells(10).Value
                ' Cell 15, net amount plus tax (90 + 9 = 99), is the per-row figure the bill total
                ' adds up.
                MainDataGridView.CurrentRow.Cells(15).Value = MainDataGridView.CurrentRow.Cells(14).Value + MainDataGridView.CurrentRow.Cells(9).Value
                ' Cell 39 is the line's total discount (2 x 5 = 10), which is added into
                ' PurBillDiscountTextBox.
                MainDataGridView.CurrentRow.Cells(39).Value = MainDataGridView.CurrentRow.Cells(3).Value * MainDataGridView.CurrentRow.Cells(13).Value
                ' Rows whose cell 28 is Service get no stock quantity. IN and SRIN write the stock
                ' quantity to cell 17, OUT and PROUT write it to cell 18, and NOOUT and NOIN write
                ' to neither.
                If MainDataGridView.CurrentRow.Cells(28).Value <> "Service" Then
                    If ItemConversionTextBox.Text = "UnitConversionEnabled" Then

                        ' With unit conversion on, the quantity is scaled by cell 2 of
                        ' UnitConversionDataGridView's current row, so 3 units with a factor of 12
                        ' give 36. Val reads the leading number of a value and returns 0 when
                        ' there is none, so a non-numeric factor gives 0.
                        MainDataGridView.CurrentRow.Cells(17).Value = Val((MainDataGridView.CurrentRow.Cells(3).Value)) * Val(UnitConversionDataGridView.CurrentRow.Cells(2).Value)
                    Else
                        MainDataGridView.CurrentRow.Cells(17).Value = MainDataGridView.CurrentRow.Cells(3).Value
                    End If

                End If


                ' Header values from the form are copied onto the row, so every line carries its
                ' own date, time, voucher number, form caption, reference, party, tax number,
                ' employee and the user shown in Form1's UserLabel.
                MainDataGridView.CurrentRow.Cells(19).Value = DatePicMain.Text
                MainDataGridView.CurrentRow.Cells(20).Value = TimePicMain.Text

                MainDataGridView.CurrentRow.Cells(21).Value = VcNoMain.Text
                MainDataGridView.CurrentRow.Cells(22).Value = Me.Text
                MainDataGridView.CurrentRow.Cells(23).Value = ReferMain.Text
                MainDataGridView.CurrentRow.Cells(24).Value = PartyMain.Text
                MainDataGridView.CurrentRow.Cells(36).Value = TaxNoTXT.Text
                MainDataGridView.CurrentRow.Cells(25).Value = EmployeeMain.Text
                MainDataGridView.CurrentRow.Cells(26).Value = Form1.UserLabel.Text


                ' Cell 31 keeps the price the line was computed from: cost in IN, PROUT and NOIN,
                ' and the sale price in OUT, SRIN and NOOUT.
                MainDataGridView.CurrentRow.Cells(31).Value = MainDataGridView.CurrentRow.Cells(5).Value
                MainDataGridView.CurrentRow.Cells(32).Value = MarrationMain.Text

                MainDataGridView.CurrentRow.Cells(23).Value = ReferMain.Text


            End If

            ' OUT follows the IN sequence but prices the line from the sale price in cell 6, and
            ' it also computes a margin in cell 16.
            If INOUTText.Text = "OUT" Then
LA5:

                ' Errors from here on jump to LE5, with the same effect as the LE4 handler in the
                ' IN block.
                On Error GoTo LE5
                If String.IsNullOrWhiteSpace(MainDataGridView.CurrentRow.Cells(13).Value.ToString) Then
                    MainDataGridView.CurrentRow.Cells(13).Value = "0"


                End If

LE5:
                If Val(DiscPerTxt.Text) <> 0 Then
                    MainDataGridView.CurrentRow.Cells(13).Value = MainDataGridView.CurrentRow.Cells(6).Value * Val(DiscPerTxt.Text) / 100

                End If

                ' Line amount on the sale price: quantity 2 at 60 with a per-unit discount of 6
                ' gives 120 - 12 = 108.
                MainDataGridView.CurrentRow.Cells(14).Value = (MainDataGridView.CurrentRow.Cells(3).Value * MainDataGridView.CurrentRow.Cells(6).Value) - (MainDataGridView.CurrentRow.Cells(13).Value * MainDataGridView.CurrentRow.Cells(3).Value)
                MainDataGridView.CurrentRow.Cells(8).Value = ((MainDataGridView.CurrentRow.Cells(14).Value / MainDataGridView.CurrentRow.Cells(3).Value) * MainDataGridView.CurrentRow.Cells(7).Value) / 100
                MainDataGridView.CurrentRow.Cells(9).Value = MainDataGridView.CurrentRow.Cells(3).Value * MainDataGridView.CurrentRow.Cells(8).Value
                MainDataGridView.CurrentRow.Cells(10).Value = (MainDataGridView.CurrentRow.Cells(14).Value / MainDataGridView.CurrentRow.Cells(3).Value) + MainDataGridView.CurrentRow.Cells(8).Value
                MainDataGridView.CurrentRow.Cells(11).Value = MainDataGridView.CurrentRow.Cells(10).Value - MainDataGridView.CurrentRow.Cells(8).Value
                MainDataGridView.CurrentRow.Cells(12).Value = MainDataGridView.CurrentRow.Cells(3).Value * MainDataGridView.CurrentRow.Cells(10).Value
                MainDataGridView.CurrentRow.Cells(15).Value = MainDataGridView.CurrentRow.Cells(14).Value + MainDataGridView.CurrentRow.Cells(9).Value
                MainDataGridView.CurrentRow.Cells(39).Value = MainDataGridView.CurrentRow.Cells(3).Value * MainDataGridView.CurrentRow.Cells(13).Value
                ' Cell 16 is the margin: sale minus cost per unit, times the quantity, less the
                ' total discount. With sale 60, cost 40, quantity 2 and discount 6 it is 40 - 12 =
                ' 28.
                MainDataGridView.CurrentRow.Cells(16).Value = ((MainDataGridView.CurrentRow.Cells(6).Value - MainDataGridView.CurrentRow.Cells(5).Value) * MainDataGridView.CurrentRow.Cells(3).Value) - (MainDataGridView.CurrentRow.Cells(13).Value * MainDataGridView.CurrentRow.Cells(3).Value)
                If MainDataGridView.CurrentRow.Cells(28).Value <> "Service" Then

                    If ItemConversionTextBox.Text = "UnitConversionEnabled" Then

                        ' An outgoing line records its stock quantity in cell 18, scaled by the
                        ' conversion factor when conversion is enabled.
                        MainDataGridView.CurrentRow.Cells(18).Value = Val((MainDataGridView.CurrentRow.Cells(3).Value)) * Val(UnitConversionDataGridView.CurrentRow.Cells(2).Value)
                    Else
                        MainDataGridView.CurrentRow.Cells(18).Value = MainDataGridView.CurrentRow.Cells(3).Value
                    End If
                End If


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

            ' SRIN prices the line like OUT, from the sale price, and computes the same margin,
            ' but it records its stock quantity in cell 17 as IN does.
            If INOUTText.Text = "SRIN" Then
LA1:

                On Error GoTo LE1
                If String.IsNullOrWhiteSpace(MainDataGridView.CurrentRow.Cells(13).Value.ToString) Then
                    MainDataGridView.CurrentRow.Cells(13).Value = "0"


                End If

LE1:
                If Val(DiscPerTxt.Text) <> 0 Then
                    ' Like its line amount below, this discount is based on the sale price in
                    ' cell 6.
                    MainDataGridView.CurrentRow.Cells(13).Value = MainDataGridView.CurrentRow.Cells(6).Value * Val(DiscPerTxt.Text) / 100

                End If

                MainDataGridView.CurrentRow.Cells(14).Value = (MainDataGridView.CurrentRow.Cells(3).Value * MainDataGridView.CurrentRow.Cells(6).Value) - (MainDataGridView.CurrentRow.Cells(13).Value * MainDataGridView.CurrentRow.Cells(3).Value)
                MainDataGridView.CurrentRow.Cells(8).Value = ((MainDataGridView.CurrentRow.Cells(14).Value / MainDataGridView.CurrentRow.Cells(3).Value) * MainDataGridView.CurrentRow.Cells(7).Value) / 100
                MainDataGridView.CurrentRow.Cells(9).Value = MainDataGridView.CurrentRow.Cells(3).Value * MainDataGridView.CurrentRow.Cells(8).Value
                MainDataGridView.CurrentRow.Cells(10).Value = (MainDataGridView.CurrentRow.Cells(14).Value / MainDataGridView.CurrentRow.Cells(3).Value) + MainDataGridView.CurrentRow.Cells(8).Value
                MainDataGridView.CurrentRow.Cells(11).Value = MainDataGridView.CurrentRow.Cells(10).Value - MainDataGridView.CurrentRow.Cells(8).Value
                MainDataGridView.CurrentRow.Cells(12).Value = MainDataGridView.CurrentRow.Cells(3).Value * MainDataGridView.CurrentRow.Cells(10).Value
                MainDataGridView.CurrentRow.Cells(15).Value = MainDataGridView.CurrentRow.Cells(14).Value + MainDataGridView.CurrentRow.Cells(9).Value
                MainDataGridView.CurrentRow.Cells(39).Value = MainDataGridView.CurrentRow.Cells(3).Value * MainDataGridView.CurrentRow.Cells(13).Value
                MainDataGridView.CurrentRow.Cells(16).Value = ((MainDataGridView.CurrentRow.Cells(6).Value - MainDataGridView.CurrentRow.Cells(5).Value) * MainDataGridView.CurrentRow.Cells(3).Value) - (MainDataGridView.CurrentRow.Cells(13).Value * MainDataGridView.CurrentRow.Cells(3).Value)
                If MainDataGridView.CurrentRow.Cells(28).Value <> "Service" Then

                    If ItemConversionTextBox.Text = "UnitConversionEnabled" Then

                        MainDataGridView.CurrentRow.Cells(17).Value = Val((MainDataGridView.CurrentRow.Cells(3).Value)) * Val(UnitConversionDataGridView.CurrentRow.Cells(2).Value)
                    Else
                        MainDataGridView.CurrentRow.Cells(17).Value = MainDataGridView.CurrentRow.Cells(3).Value
                    End If

                End If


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

            ' PROUT prices the line from cost like IN and sets no margin, but it records its stock
            ' quantity in cell 18 as OUT does.
            If INOUTText.Text = "PROUT" Then
LA2:

                On Error GoTo LE2
                If String.IsNullOrWhiteSpace(MainDataGridView.CurrentRow.Cells(13).Value.ToString) Then
                    MainDataGridView.CurrentRow.Cells(13).Value = "0"


                End If

LE2:
                If Val(DiscPerTxt.Text) <> 0 Then
                    ' Like the line amount below, this discount is based on the cost price in
                    ' cell 5.
                    MainDataGridView.CurrentRow.Cells(13).Value = MainDataGridView.CurrentRow.Cells(5).Value * Val(DiscPerTxt.Text) / 100

                End If

                MainDataGridView.CurrentRow.Cells(14).Value = (MainDataGridView.CurrentRow.Cells(3).Value * MainDataGridView.CurrentRow.Cells(5).Value) - (MainDataGridView.CurrentRow.Cells(13).Value * MainDataGridView.CurrentRow.Cells(3).Value)
                MainDataGridView.CurrentRow.Cells(8).Value = ((MainDataGridView.CurrentRow.Cells(14).Value / MainDataGridView.CurrentRow.Cells(3).Value) * MainDataGridView.CurrentRow.Cells(7).Value) / 100
                MainDataGridView.CurrentRow.Cells(9).Value = MainDataGridView.CurrentRow.Cells(3).Value * MainDataGridView.CurrentRow.Cells(8).Value
                MainDataGridView.CurrentRow.Cells(10).Value = (MainDataGridView.CurrentRow.Cells(14).Value / MainDataGridView.CurrentRow.Cells(3).Value) + MainDataGridView.CurrentRow.Cells(8).Value
                MainDataGridView.CurrentRow.Cells(11).Value = MainDataGridView.CurrentRow.Cells(10).Value - MainDataGridView.CurrentRow.Cells(8).Value
                MainDataGridView.CurrentRow.Cells(12).Value = MainDataGridView.CurrentRow.Cells(3).Value * MainDataGridView.CurrentRow.Cells(10).Value
                MainDataGridView.CurrentRow.Cells(15).Value = MainDataGridView.CurrentRow.Cells(14).Value + MainDataGridView.CurrentRow.Cells(9).Value
                MainDataGridView.CurrentRow.Cells(39).Value = MainDataGridView.CurrentRow.Cells(3).Value * MainDataGridView.CurrentRow.Cells(13).Value
                If MainDataGridView.CurrentRow.Cells(28).Value <> "Service" Then

                    If ItemConversionTextBox.Text = "UnitConversionEnabled" Then

                        MainDataGridView.CurrentRow.Cells(18).Value = Val((MainDataGridView.CurrentRow.Cells(3).Value)) * Val(UnitConversionDataGridView.CurrentRow.Cells(2).Value)
                    Else
                        MainDataGridView.CurrentRow.Cells(18).Value = MainDataGridView.CurrentRow.Cells(3).Value
                    End If
                End If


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


            End If

            ' NOOUT prices the line from the sale price and computes the margin like OUT, but it
            ' writes no stock quantity to cell 17 or 18, whatever cell 28 holds.
            If INOUTText.Text = "NOOUT" Then
LA3:

                On Error GoTo LE3
                If String.IsNullOrWhiteSpace(MainDataGridView.CurrentRow.Cells(13).Value.ToString) Then
                    MainDataGridView.CurrentRow.Cells(13).Value = "0"


                End If
LE3:
                If Val(DiscPerTxt.Text) <> 0 Then
                    MainDataGridView.CurrentRow.Cells(13).Value = MainDataGridView.CurrentRow.Cells(6).Value * Val(DiscPerTxt.Text) / 100

                End If

                MainDataGridView.CurrentRow.Cells(14).Value = (MainDataGridView.CurrentRow.Cells(3).Value * MainDataGridView.CurrentRow.Cells(6).Value) - (MainDataGridView.CurrentRow.Cells(13).Value * MainDataGridView.CurrentRow.Cells(3).Value)
                MainDataGridView.CurrentRow.Cells(8).Value = ((MainDataGridView.CurrentRow.Cells(14).Value / MainDataGridView.CurrentRow.Cells(3).Value) * MainDataGridView.CurrentRow.Cells(7).Value) / 100
                MainDataGridView.CurrentRow.Cells(9).Value = MainDataGridView.CurrentRow.Cells(3).Value * MainDataGridView.CurrentRow.Cells(8).Value
                MainDataGridView.CurrentRow.Cells(10).Value = (MainDataGridView.CurrentRow.Cells(14).Value / MainDataGridView.CurrentRow.Cells(3).Value) + MainDataGridView.CurrentRow.Cells(8).Value
                MainDataGridView.CurrentRow.Cells(11).Value = MainDataGridView.CurrentRow.Cells(10).Value - MainDataGridView.CurrentRow.Cells(8).Value
                MainDataGridView.CurrentRow.Cells(12).Value = MainDataGridView.CurrentRow.Cells(3).Value * MainDataGridView.CurrentRow.Cells(10).Value
                MainDataGridView.CurrentRow.Cells(15).Value = MainDataGridView.CurrentRow.Cells(14).Value + MainDataGridView.CurrentRow.Cells(9).Value
                MainDataGridView.CurrentRow.Cells(39).Value = MainDataGridView.CurrentRow.Cells(3).Value * MainDataGridView.CurrentRow.Cells(13).Value

                ' Same margin formula as in OUT, based on the sale price in cell 6 and the cost in
                ' cell 5.
                MainDataGridView.CurrentRow.Cells(16).Value = ((MainDataGridView.CurrentRow.Cells(6).Value - MainDataGridView.CurrentRow.Cells(5).Value) * MainDataGridView.CurrentRow.Cells(3).Value) - (MainDataGridView.CurrentRow.Cells(13).Value * MainDataGridView.CurrentRow.Cells(3).Value)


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

            ' NOIN prices the line from cost like IN and records no stock quantity. It is the only
            ' mode that sets cell 29.
            If INOUTText.Text = "NOIN" Then
LA7:

                On Error GoTo LE7
                If String.IsNullOrWhiteSpace(MainDataGridView.CurrentRow.Cells(13).Value.ToString) Then
                    MainDataGridView.CurrentRow.Cells(13).Value = "0"


                End If
LE7:
                If Val(DiscPerTxt.Text) <> 0 Then
                    MainDataGridView.CurrentRow.Cells(13).Value = MainDataGridView.CurrentRow.Cells(5).Value * Val(DiscPerTxt.Text) / 100

                End If

                MainDataGridView.CurrentRow.Cells(14).Value = (MainDataGridView.CurrentRow.Cells(3).Value * MainDataGridView.CurrentRow.Cells(5).Value) - (MainDataGridView.CurrentRow.Cells(13).Value * MainDataGridView.CurrentRow.Cells(3).Value)
                MainDataGridView.CurrentRow.Cells(8).Value = ((MainDataGridView.CurrentRow.Cells(14).Value / MainDataGridView.CurrentRow.Cells(3).Value) * MainDataGridView.CurrentRow.Cells(7).Value) / 100
                MainDataGridView.CurrentRow.Cells(9).Value = MainDataGridView.CurrentRow.Cells(3).Value * MainDataGridView.CurrentRow.Cells(8).Value
                MainDataGridView.CurrentRow.Cells(10).Value = (MainDataGridView.CurrentRow.Cells(14).Value / MainDataGridView.CurrentRow.Cells(3).Value) + MainDataGridView.CurrentRow.Cells(8).Value
                MainDataGridView.CurrentRow.Cells(11).Value = MainDataGridView.CurrentRow.Cells(10).Value - MainDataGridView.CurrentRow.Cells(8).Value
                MainDataGridView.CurrentRow.Cells(12).Value = MainDataGridView.CurrentRow.Cells(3).Value * MainDataGridView.CurrentRow.Cells(10).Value
                MainDataGridView.CurrentRow.Cells(15).Value = MainDataGridView.CurrentRow.Cells(14).Value + MainDataGridView.CurrentRow.Cells(9).Value
                MainDataGridView.CurrentRow.Cells(39).Value = MainDataGridView.CurrentRow.Cells(3).Value * MainDataGridView.CurrentRow.Cells(13).Value

                MainDataGridView.CurrentRow.Cells(19).Value = DatePicMain.Text
                MainDataGridView.CurrentRow.Cells(20).Value = TimePicMain.Text
                MainDataGridView.CurrentRow.Cells(21).Value = VcNoMain.Text

                MainDataGridView.CurrentRow.Cells(22).Value = Me.Text
                MainDataGridView.CurrentRow.Cells(23).Value = ReferMain.Text
                MainDataGridView.CurrentRow.Cells(24).Value = PartyMain.Text
                MainDataGridView.CurrentRow.Cells(36).Value = TaxNoTXT.Text
                MainDataGridView.CurrentRow.Cells(25).Value = EmployeeMain.Text
                MainDataGridView.CurrentRow.Cells(26).Value = Form1.UserLabel.Text
                ' Cell 29 is written only in NOIN, and other modes leave its contents as they
                ' were.
                MainDataGridView.CurrentRow.Cells(29).Value = "CASH"
                MainDataGridView.CurrentRow.Cells(31).Value = MainDataGridView.CurrentRow.Cells(5).Value
                MainDataGridView.CurrentRow.Cells(32).Value = MarrationMain.Text

                MainDataGridView.CurrentRow.Cells(23).Value = ReferMain.Text


            End If


            ' The three totals run over every row in the grid, not just the current one, so values
            ' already on other rows are counted too. Each running total is held in a String that
            ' starts from 0 and is added to cell by cell.
            Dim val5 As String = 0
            Dim r4 As Integer
            For r4 = 0 To MainDataGridView.RowCount - 1
                val5 = val5 + MainDataGridView.Rows(r4).Cells(9).Value

            Next

            ' TotalTaxTxt receives the sum of cell 9, the tax of each line.
            TotalTaxTxt.Text = val5

            Dim val3 As String = 0
            Dim r2 As Integer
            For r2 = 0 To MainDataGridView.RowCount - 1
                val3 = val3 + MainDataGridView.Rows(r2).Cells(39).Value

            Next

            ' PurBillDiscountTextBox receives the sum of cell 39, the discount of each line.
            PurBillDiscountTextBox.Text = val3

            Dim val2 As String = 0
            For r As Integer = 0 To MainDataGridView.RowCount - 1
                val2 = val2 + MainDataGridView.Rows(r).Cells(15).Value

            Next

            ' Cell 15 holds net amount plus tax, so subtracting the tax and adding back the
            ' discount leaves the gross value at list price. For the single line above, 99 - 9 +
            ' 10 = 100, which is 2 x 50. This line reads TotalTaxTxt and PurBillDiscountTextBox,
            ' so both must be filled first.
            TotalBillAmt.Text = CDbl(val2) - CDbl(TotalTaxTxt.Text) + CDbl(PurBillDiscountTextBox.Text)

            ' The net bill is gross plus ExtraAccBtn's amount plus tax less discount, so 100 + 0 +
            ' 9 - 10 = 99. ExtraAccBtn goes through Val, so non-numeric text there counts as 0,
            ' while the other three fields go through CDbl and must hold numbers.
            BillAmountNet.Text = CDbl(TotalBillAmt.Text) + Val(ExtraAccBtn.Text) + CDbl(TotalTaxTxt.Text) - CDbl(PurBillDiscountTextBox.Text)


        End If

        ' Nothing fires again until the timer is re-enabled. The timer was already switched off
        ' at the start of this handler.
        EnterTimer.Enabled = False


    End Sub

End Class
