' Recomputes a transaction grid whenever the bill-level discount amount changes. The discount is
' spread evenly over the total quantity. Each row's amount, tax and rate columns are then rebuilt
' with the formula set chosen by INOUTText, and the form's header fields are copied onto every
' row. After each row, the tax, discount and line-total columns are summed back into the form's
' total boxes, the gross and net bill amounts are derived from those sums, and the results are
' formatted to the decimal places set on Form1. A zero-value setting can warn about a row whose
' total comes out zero, or remove it, in which case the handler runs itself again over the
' remaining rows.
Partial Public Class MainTransaction
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every change to DiscountAmtCon's text, which includes each keystroke, and is also
    ''' called from its own Reject branch after a row is removed. It reads the form controls as
    ''' inputs and writes back into them as outputs. A kind in INOUTText other than the six handled
    ''' here leaves each row's computed columns untouched except column 13, but the totals are still
    ''' recomputed.
    ''' </summary>
    Private Sub DiscountAmtCon_TextChanged(sender As System.Object, e As System.EventArgs) Handles DiscountAmtCon.TextChanged
        Dim BillDisVarvar3 As String

        ' The quantity sum starts at zero and adds column 3 of each row in turn, so it covers
        ' every row currently in the grid.
        BillDisVarvar3 = 0
        For RowCounter = 0 To MainDataGridView.RowCount - 1
            BillDisVarvar3 = BillDisVarvar3 + MainDataGridView.Rows(RowCounter).Cells(3).Value
        Next
        TotalQty.Text = BillDisVarvar3
        ' Spreads the discount over units, not rows: a discount of 10 over a total quantity of 2
        ' gives 5 per unit. With a total quantity of 0 the Double division gives infinity, or NaN
        ' when the discount is also 0.
        DiscountPerQty.Text = Val(DiscountAmtCon.Text) / (Val(TotalQty.Text))

        Dim I As Integer
        I = 0
        ' One pass per row. Each pass writes that row's columns and then recomputes the bill
        ' totals, so the totals are final only after the last row's pass.
        For I = 0 To MainDataGridView.RowCount - 1
            ' Every row gets the same per-unit discount, and the blocks below charge it against
            ' quantity, so a row with a larger quantity carries a larger share of the bill
            ' discount.
            MainDataGridView.Rows(I).Cells(13).Value = Val(DiscountPerQty.Text)


            ' IN prices the line from the column 5 rate and writes the unit quantity into column
            ' 17.
            If INOUTText.Text = "IN" Then


                ' If reading cell 13 raises an error, control goes to label1 and skips the blank
                ' check. This handler stays in force until the next On Error statement in this
                ' method replaces it.
                On Error GoTo label1

                ' A blank string in column 13 cannot be converted for the multiplications below,
                ' so it is turned into "0" first.
                If String.IsNullOrWhiteSpace(MainDataGridView.Rows(I).Cells(13).Value.ToString()) Then
                    MainDataGridView.Rows(I).Cells(13).Value = "0"
                End If
label1:

                ' Line amount after discount is quantity times the column 5 rate, less the
                ' per-unit discount times quantity. Example used through this handler: quantity 2,
                ' rate 100, per-unit discount 5 and a column 7 tax percentage of 12 give 2*100 -
                ' 5*2 = 190.
                MainDataGridView.Rows(I).Cells(14).Value = (MainDataGridView.Rows(I).Cells(3).Value) * (MainDataGridView.Rows(I).Cells(5).Value) - (MainDataGridView.Rows(I).Cells(13).Value * MainDataGridView.Rows(I).Cells(3).Value)
                ' Per-unit tax is the discounted unit price times the column 7 percentage over
                ' 100. In the example, 190/2 = 95, and 95*12/100 = 11.4.
                MainDataGridView.Rows(I).Cells(8).Value = ((MainDataGridView.Rows(I).Cells(14).Value / MainDataGridView.Rows(I).Cells(3).Value * MainDataGridView.Rows(I).Cells(7).Value) / 100)
                ' Line tax is quantity times per-unit tax, 2*11.4 = 22.8. The tax total below sums
                ' this column.
                MainDataGridView.Rows(I).Cells(9).Value = (MainDataGridView.Rows(I).Cells(3).Value) * MainDataGridView.Rows(I).Cells(8).Value
                ' Per-unit price including tax is 95 + 11.4 = 106.4.
                MainDataGridView.Rows(I).Cells(10).Value = (MainDataGridView.Rows(I).Cells(14).Value / MainDataGridView.Rows(I).Cells(3).Value) + MainDataGridView.Rows(I).Cells(8).Value
                ' Takes the tax back out, so column 11 holds the discounted unit price without
                ' tax, 95 in the example.
                MainDataGridView.Rows(I).Cells(11).Value = MainDataGridView.Rows(I).Cells(10).Value - MainDataGridView.Rows(I).Cells(8).Value
                ' Quantity times the taxed unit price, 2*106.4 = 212.8.
                MainDataGridView.Rows(I).Cells(12).Value = (MainDataGridView.Rows(I).Cells(3).Value) * MainDataGridView.Rows(I).Cells(10).Value

                ' Line total with tax is 190 + 22.8 = 212.8. The bill total below sums this
                ' column.
                MainDataGridView.Rows(I).Cells(15).Value = MainDataGridView.Rows(I).Cells(14).Value + MainDataGridView.Rows(I).Cells(9).Value

                ' This row's share of the bill discount is 2*5 = 10. Summed over all rows, these
                ' shares add back up to the typed discount, apart from floating-point rounding,
                ' because each share is quantity times discount over total quantity.
                MainDataGridView.Rows(I).Cells(39).Value = (MainDataGridView.Rows(I).Cells(3).Value) * MainDataGridView.Rows(I).Cells(13).Value

                ' Rows whose column 28 reads Service get no unit quantity, so column 17 keeps
                ' whatever it held before.
                If (MainDataGridView.Rows(I).Cells(28).Value <> "Service") Then

                    If (ItemConversionTextBox.Text = "UnitConversionEnabled") Then

                        ' Multiplies by column 2 of the row at the same index in
                        ' UnitConversionDataGridView, so that grid must hold one row per main-grid
                        ' row, in the same order. Quantity 2 with a factor of 12 gives 24. Val
                        ' turns a blank or non-numeric factor into 0.
                        MainDataGridView.Rows(I).Cells(17).Value = Val(MainDataGridView.Rows(I).Cells(3).Value) * Val(UnitConversionDataGridView.Rows(I).Cells(2).Value)

                    Else

                        MainDataGridView.Rows(I).Cells(17).Value = (MainDataGridView.Rows(I).Cells(3).Value)

                    End If

                End If

                ' Copies the form's header values onto each row so every row carries them itself:
                ' date, time, VcNoMain, the form caption, ReferMain, PartyMain, the tax number,
                ' the employee and Form1's user label.
                MainDataGridView.Rows(I).Cells(19).Value = DatePicMain.Text
                MainDataGridView.Rows(I).Cells(20).Value = TimePicMain.Text
                MainDataGridView.Rows(I).Cells(21).Value = VcNoMain.Text
                MainDataGridView.Rows(I).Cells(22).Value = Me.Text
                MainDataGridView.Rows(I).Cells(23).Value = ReferMain.Text
                MainDataGridView.Rows(I).Cells(24).Value = PartyMain.Text

                MainDataGridView.Rows(I).Cells(36).Value = TaxNoTXT.Text

                MainDataGridView.Rows(I).Cells(25).Value = EmployeeMain.Text
                MainDataGridView.Rows(I).Cells(26).Value = Form1.UserLabel.Text
                ' Column 31 records the rate the line amount was built from. That is column 5 here
                ' and in PROUT and NOIN, and column 6 in OUT, SRIN and NOOUT.
                MainDataGridView.Rows(I).Cells(31).Value = (MainDataGridView.Rows(I).Cells(5).Value)

            End If

            ' OUT differs from IN in three ways: the line amount uses the column 6 rate, column 16
            ' is also filled, and the unit quantity goes to column 18 instead of column 17.
            If INOUTText.Text = "OUT" Then

                ' Replaces the earlier handler, so an error reading cell 13 in this block jumps to
                ' label2.
                On Error GoTo label2

                If String.IsNullOrWhiteSpace(MainDataGridView.Rows(I).Cells(13).Value.ToString()) Then
                    MainDataGridView.Rows(I).Cells(13).Value = "0"
                End If
label2:

                ' Same formula as IN but using the column 6 rate. With column 6 at 100, the
                ' example still gives 190.
                MainDataGridView.Rows(I).Cells(14).Value = (MainDataGridView.Rows(I).Cells(3).Value) * (MainDataGridView.Rows(I).Cells(6).Value) - (MainDataGridView.Rows(I).Cells(13).Value * MainDataGridView.Rows(I).Cells(3).Value)
                MainDataGridView.Rows(I).Cells(8).Value = ((MainDataGridView.Rows(I).Cells(14).Value / MainDataGridView.Rows(I).Cells(3).Value * MainDataGridView.Rows(I).Cells(7).Value) / 100)
                MainDataGridView.Rows(I).Cells(9).Value = (MainDataGridView.Rows(I).Cells(3).Value) * MainDataGridView.Rows(I).Cells(8).Value
                MainDataGridView.Rows(I).Cells(10).Value = (MainDataGridView.Rows(I).Cells(14).Value / MainDataGridView.Rows(I).Cells(3).Value) + MainDataGridView.Rows(I).Cells(8).Value
                MainDataGridView.Rows(I).Cells(11).Value = MainDataGridView.Rows(I).Cells(10).Value - MainDataGridView.Rows(I).Cells(8).Value
                MainDataGridView.Rows(I).Cells(12).Value = (MainDataGridView.Rows(I).Cells(3).Value) * MainDataGridView.Rows(I).Cells(10).Value
                MainDataGridView.Rows(I).Cells(15).Value = MainDataGridView.Rows(I).Cells(14).Value + MainDataGridView.Rows(I).Cells(9).Value

                MainDataGridView.Rows(I).Cells(39).Value = (MainDataGridView.Rows(I).Cells(3).Value) * MainDataGridView.Rows(I).Cells(13).Value

                ' Difference between the column 6 and column 5 rates times quantity, less the line
                ' discount. Rates 100 and 80 with quantity 2 and per-unit discount 5 give
                ' (100-80)*2 - 10 = 30.
                MainDataGridView.Rows(I).Cells(16).Value = ((MainDataGridView.Rows(I).Cells(6).Value) - MainDataGridView.Rows(I).Cells(5).Value) * (MainDataGridView.Rows(I).Cells(3).Value) - (MainDataGridView.Rows(I).Cells(13).Value * MainDataGridView.Rows(I).Cells(3).Value)

                If (MainDataGridView.Rows(I).Cells(28).Value <> "Service") Then

                    If (ItemConversionTextBox.Text = "UnitConversionEnabled") Then

                        MainDataGridView.Rows(I).Cells(18).Value = Val(MainDataGridView.Rows(I).Cells(3).Value) * Val(UnitConversionDataGridView.Rows(I).Cells(2).Value)

                    Else

                        MainDataGridView.Rows(I).Cells(18).Value = (MainDataGridView.Rows(I).Cells(3).Value)

                    End If
                End If

                MainDataGridView.Rows(I).Cells(19).Value = DatePicMain.Text
                MainDataGridView.Rows(I).Cells(20).Value = TimePicMain.Text
                MainDataGridView.Rows(I).Cells(21).Value = VcNoMain.Text
                MainDataGridView.Rows(I).Cells(22).Value = Me.Text
                MainDataGridView.Rows(I).Cells(23).Value = ReferMain.Text
                MainDataGridView.Rows(I).Cells(24).Value = PartyMain.Text

                MainDataGridView.Rows(I).Cells(36).Value = TaxNoTXT.Text

                MainDataGridView.Rows(I).Cells(25).Value = EmployeeMain.Text
                MainDataGridView.Rows(I).Cells(26).Value = Form1.UserLabel.Text

                ' Stores the column 6 rate, since that is the rate column 14 was built from in
                ' this kind.
                MainDataGridView.Rows(I).Cells(31).Value = (MainDataGridView.Rows(I).Cells(6).Value)

            End If

            ' SRIN computes like OUT, using the column 6 rate and filling column 16. Like IN, it
            ' writes the unit quantity to column 17, and it also copies MarrationMain into column
            ' 32.
            If INOUTText.Text = "SRIN" Then

                On Error GoTo label3

                If String.IsNullOrWhiteSpace(MainDataGridView.Rows(I).Cells(13).Value.ToString()) Then
                    MainDataGridView.Rows(I).Cells(13).Value = "0"
                End If
label3:

                MainDataGridView.Rows(I).Cells(14).Value = (MainDataGridView.Rows(I).Cells(3).Value) * (MainDataGridView.Rows(I).Cells(6).Value) - (MainDataGridView.Rows(I).Cells(13).Value * MainDataGridView.Rows(I).Cells(3).Value)
                MainDataGridView.Rows(I).Cells(8).Value = ((MainDataGridView.Rows(I).Cells(14).Value / MainDataGridView.Rows(I).Cells(3).Value * MainDataGridView.Rows(I).Cells(7).Value) / 100)
                MainDataGridView.Rows(I).Cells(9).Value = (MainDataGridView.Rows(I).Cells(3).Value) * MainDataGridView.Rows(I).Cells(8).Value
                MainDataGridView.Rows(I).Cells(10).Value = (MainDataGridView.Rows(I).Cells(14).Value / MainDataGridView.Rows(I).Cells(3).Value) + MainDataGridView.Rows(I).Cells(8).Value
                MainDataGridView.Rows(I).Cells(11).Value = MainDataGridView.Rows(I).Cells(10).Value - MainDataGridView.Rows(I).Cells(8).Value
                MainDataGridView.Rows(I).Cells(12).Value = (MainDataGridView.Rows(I).Cells(3).Value) * MainDataGridView.Rows(I).Cells(10).Value
                MainDataGridView.Rows(I).Cells(15).Value = MainDataGridView.Rows(I).Cells(14).Value + MainDataGridView.Rows(I).Cells(9).Value

                MainDataGridView.Rows(I).Cells(39).Value = (MainDataGridView.Rows(I).Cells(3).Value) * MainDataGridView.Rows(I).Cells(13).Value

                ' Same rate-difference figure as in OUT: (100-80)*2 - 10 = 30 with the example
                ' rates.
                MainDataGridView.Rows(I).Cells(16).Value = ((MainDataGridView.Rows(I).Cells(6).Value) - MainDataGridView.Rows(I).Cells(5).Value) * (MainDataGridView.Rows(I).Cells(3).Value) - (MainDataGridView.Rows(I).Cells(13).Value * MainDataGridView.Rows(I).Cells(3).Value)

                If (MainDataGridView.Rows(I).Cells(28).Value <> "Service") Then

                    If (ItemConversionTextBox.Text = "UnitConversionEnabled") Then

                        MainDataGridView.Rows(I).Cells(17).Value = Val(MainDataGridView.Rows(I).Cells(3).Value) * Val(UnitConversionDataGridView.Rows(I).Cells(2).Value)

                    Else

                        MainDataGridView.Rows(I).Cells(17).Value = (MainDataGridView.Rows(I).Cells(3).Value)

                    End If
                End If

                MainDataGridView.Rows(I).Cells(19).Value = DatePicMain.Text
                MainDataGridView.Rows(I).Cells(20).Value = TimePicMain.Text
                MainDataGridView.Rows(I).Cells(21).Value = VcNoMain.Text
                MainDataGridView.Rows(I).Cells(22).Value = Me.Text
                MainDataGridView.Rows(I).Cells(23).Value = ReferMain.Text
                MainDataGridView.Rows(I).Cells(24).Value = PartyMain.Text

                MainDataGridView.Rows(I).Cells(36).Value = TaxNoTXT.Text

                MainDataGridView.Rows(I).Cells(25).Value = EmployeeMain.Text
                MainDataGridView.Rows(I).Cells(26).Value = Form1.UserLabel.Text

                MainDataGridView.Rows(I).Cells(31).Value = (MainDataGridView.Rows(I).Cells(6).Value)

                ' Only SRIN copies MarrationMain onto the rows.
                MainDataGridView.Rows(I).Cells(32).Value = MarrationMain.Text
                MainDataGridView.Rows(I).Cells(23).Value = ReferMain.Text

            End If

            ' PROUT uses the column 5 rate like IN but writes the unit quantity to column 18 like
            ' OUT. It does not write column 16.
            If INOUTText.Text = "PROUT" Then

                On Error GoTo label5

                If String.IsNullOrWhiteSpace(MainDataGridView.Rows(I).Cells(13).Value.ToString()) Then
                    MainDataGridView.Rows(I).Cells(13).Value = "0"
                End If
label5:

                ' Built from column 5, so with the example figures the result is 190, as in IN.
                MainDataGridView.Rows(I).Cells(14).Value = (MainDataGridView.Rows(I).Cells(3).Value) * (MainDataGridView.Rows(I).Cells(5).Value) - (MainDataGridView.Rows(I).Cells(13).Value * MainDataGridView.Rows(I).Cells(3).Value)
                MainDataGridView.Rows(I).Cells(8).Value = ((MainDataGridView.Rows(I).Cells(14).Value / MainDataGridView.Rows(I).Cells(3).Value * MainDataGridView.Rows(I).Cells(7).Value) / 100)
                MainDataGridView.Rows(I).Cells(9).Value = (MainDataGridView.Rows(I).Cells(3).Value) * MainDataGridView.Rows(I).Cells(8).Value
                MainDataGridView.Rows(I).Cells(10).Value = (MainDataGridView.Rows(I).Cells(14).Value / MainDataGridView.Rows(I).Cells(3).Value) + MainDataGridView.Rows(I).Cells(8).Value
                MainDataGridView.Rows(I).Cells(11).Value = MainDataGridView.Rows(I).Cells(10).Value - MainDataGridView.Rows(I).Cells(8).Value
                MainDataGridView.Rows(I).Cells(12).Value = (MainDataGridView.Rows(I).Cells(3).Value) * MainDataGridView.Rows(I).Cells(10).Value
                MainDataGridView.Rows(I).Cells(15).Value = MainDataGridView.Rows(I).Cells(14).Value + MainDataGridView.Rows(I).Cells(9).Value

                MainDataGridView.Rows(I).Cells(39).Value = (MainDataGridView.Rows(I).Cells(3).Value) * MainDataGridView.Rows(I).Cells(13).Value

                If (MainDataGridView.Rows(I).Cells(28).Value <> "Service") Then

                    If (ItemConversionTextBox.Text = "UnitConversionEnabled") Then

                        MainDataGridView.Rows(I).Cells(18).Value = Val(MainDataGridView.Rows(I).Cells(3).Value) * Val(UnitConversionDataGridView.Rows(I).Cells(2).Value)

                    Else

                        MainDataGridView.Rows(I).Cells(18).Value = (MainDataGridView.Rows(I).Cells(3).Value)

                    End If

                End If

                MainDataGridView.Rows(I).Cells(19).Value = DatePicMain.Text
                MainDataGridView.Rows(I).Cells(20).Value = TimePicMain.Text
                MainDataGridView.Rows(I).Cells(21).Value = VcNoMain.Text
                MainDataGridView.Rows(I).Cells(22).Value = Me.Text
                MainDataGridView.Rows(I).Cells(23).Value = ReferMain.Text
                MainDataGridView.Rows(I).Cells(24).Value = PartyMain.Text

                MainDataGridView.Rows(I).Cells(36).Value = TaxNoTXT.Text

                MainDataGridView.Rows(I).Cells(25).Value = EmployeeMain.Text
                MainDataGridView.Rows(I).Cells(26).Value = Form1.UserLabel.Text
                MainDataGridView.Rows(I).Cells(31).Value = (MainDataGridView.Rows(I).Cells(5).Value)

            End If

            ' NOOUT follows OUT for the amount, tax and column 16 steps but has no unit-quantity
            ' step, so neither column 17 nor column 18 is written.
            If INOUTText.Text = "NOOUT" Then

                On Error GoTo label6

                If String.IsNullOrWhiteSpace(MainDataGridView.Rows(I).Cells(13).Value.ToString()) Then
                    MainDataGridView.Rows(I).Cells(13).Value = "0"
                End If
label6:

                ' Uses the column 6 rate, as OUT does.
                MainDataGridView.Rows(I).Cells(14).Value = (MainDataGridView.Rows(I).Cells(3).Value) * (MainDataGridView.Rows(I).Cells(6).Value) - (MainDataGridView.Rows(I).Cells(13).Value * MainDataGridView.Rows(I).Cells(3).Value)
                MainDataGridView.Rows(I).Cells(8).Value = ((MainDataGridView.Rows(I).Cells(14).Value / MainDataGridView.Rows(I).Cells(3).Value * MainDataGridView.Rows(I).Cells(7).Value) / 100)
                MainDataGridView.Rows(I).Cells(9).Value = (MainDataGridView.Rows(I).Cells(3).Value) * MainDataGridView.Rows(I).Cells(8).Value
                MainDataGridView.Rows(I).Cells(10).Value = (MainDataGridView.Rows(I).Cells(14).Value / MainDataGridView.Rows(I).Cells(3).Value) + MainDataGridView.Rows(I).Cells(8).Value
                MainDataGridView.Rows(I).Cells(11).Value = MainDataGridView.Rows(I).Cells(10).Value - MainDataGridView.Rows(I).Cells(8).Value
                MainDataGridView.Rows(I).Cells(12).Value = (MainDataGridView.Rows(I).Cells(3).Value) * MainDataGridView.Rows(I).Cells(10).Value
                MainDataGridView.Rows(I).Cells(15).Value = MainDataGridView.Rows(I).Cells(14).Value + MainDataGridView.Rows(I).Cells(9).Value

                MainDataGridView.Rows(I).Cells(39).Value = (MainDataGridView.Rows(I).Cells(3).Value) * MainDataGridView.Rows(I).Cells(13).Value

                MainDataGridView.Rows(I).Cells(16).Value = ((MainDataGridView.Rows(I).Cells(6).Value) - MainDataGridView.Rows(I).Cells(5).Value) * (MainDataGridView.Rows(I).Cells(3).Value) - (MainDataGridView.Rows(I).Cells(13).Value * MainDataGridView.Rows(I).Cells(3).Value)


                MainDataGridView.Rows(I).Cells(19).Value = DatePicMain.Text
                MainDataGridView.Rows(I).Cells(20).Value = TimePicMain.Text
                MainDataGridView.Rows(I).Cells(21).Value = VcNoMain.Text
                MainDataGridView.Rows(I).Cells(22).Value = Me.Text
                MainDataGridView.Rows(I).Cells(23).Value = ReferMain.Text
                MainDataGridView.Rows(I).Cells(24).Value = PartyMain.Text

                MainDataGridView.Rows(I).Cells(36).Value = TaxNoTXT.Text

                MainDataGridView.Rows(I).Cells(25).Value = EmployeeMain.Text
                MainDataGridView.Rows(I).Cells(26).Value = Form1.UserLabel.Text

                MainDataGridView.Rows(I).Cells(31).Value = (MainDataGridView.Rows(I).Cells(6).Value)

            End If

            ' NOIN uses the column 5 rate and writes neither column 16 nor a unit quantity. Its
            ' column 15 is built differently, as noted below.
            If INOUTText.Text = "NOIN" Then

                On Error GoTo label7

                If String.IsNullOrWhiteSpace(MainDataGridView.Rows(I).Cells(13).Value.ToString()) Then
                    MainDataGridView.Rows(I).Cells(13).Value = "0"
                End If
label7:

                MainDataGridView.Rows(I).Cells(14).Value = (MainDataGridView.Rows(I).Cells(3).Value) * (MainDataGridView.Rows(I).Cells(5).Value) - (MainDataGridView.Rows(I).Cells(13).Value * MainDataGridView.Rows(I).Cells(3).Value)
                MainDataGridView.Rows(I).Cells(8).Value = ((MainDataGridView.Rows(I).Cells(14).Value / MainDataGridView.Rows(I).Cells(3).Value * MainDataGridView.Rows(I).Cells(7).Value) / 100)
                MainDataGridView.Rows(I).Cells(9).Value = (MainDataGridView.Rows(I).Cells(3).Value) * MainDataGridView.Rows(I).Cells(8).Value
                MainDataGridView.Rows(I).Cells(10).Value = (MainDataGridView.Rows(I).Cells(14).Value / MainDataGridView.Rows(I).Cells(3).Value) + MainDataGridView.Rows(I).Cells(8).Value
                MainDataGridView.Rows(I).Cells(11).Value = MainDataGridView.Rows(I).Cells(10).Value - MainDataGridView.Rows(I).Cells(8).Value
                MainDataGridView.Rows(I).Cells(12).Value = (MainDataGridView.Rows(I).Cells(3).Value) * MainDataGridView.Rows(I).Cells(10).Value
                ' Here the line total is quantity times column 10, rather than column 14 plus
                ' column 9. Column 10 is already net of the discount, so with the example figures
                ' this gives 212.8.
                MainDataGridView.Rows(I).Cells(15).Value = (MainDataGridView.Rows(I).Cells(3).Value) * MainDataGridView.Rows(I).Cells(10).Value
                MainDataGridView.Rows(I).Cells(39).Value = (MainDataGridView.Rows(I).Cells(3).Value) * MainDataGridView.Rows(I).Cells(13).Value

                MainDataGridView.Rows(I).Cells(19).Value = DatePicMain.Text
                MainDataGridView.Rows(I).Cells(20).Value = TimePicMain.Text
                MainDataGridView.Rows(I).Cells(21).Value = VcNoMain.Text
                MainDataGridView.Rows(I).Cells(22).Value = Me.Text
                MainDataGridView.Rows(I).Cells(23).Value = ReferMain.Text
                MainDataGridView.Rows(I).Cells(24).Value = PartyMain.Text

                MainDataGridView.Rows(I).Cells(36).Value = TaxNoTXT.Text

                MainDataGridView.Rows(I).Cells(25).Value = EmployeeMain.Text
                MainDataGridView.Rows(I).Cells(26).Value = Form1.UserLabel.Text
                MainDataGridView.Rows(I).Cells(31).Value = (MainDataGridView.Rows(I).Cells(5).Value)

            End If

            Dim TotTax As String

            ' Re-sums column 9 over every row, including rows this pass has not reached yet. Those
            ' rows still hold the values from before this change.
            TotTax = 0
            For RowCounter3 = 0 To (MainDataGridView.RowCount - 1)
                TotTax = (TotTax) + (MainDataGridView.Rows(RowCounter3).Cells(9).Value)
            Next
            TotalTaxTxt.Text = TotTax


            Dim BillDisVar As String
            ' Sums column 39. With the example's single row the sum is 10, the discount that was
            ' typed in.
            BillDisVar = 0
            For RowCounter = 0 To (MainDataGridView.RowCount - 1)
                BillDisVar = (BillDisVar) + (MainDataGridView.Rows(RowCounter).Cells(39).Value)
            Next

            PurBillDiscountTextBox.Text = BillDisVar


            Dim TotalAmt As String

            ' Sums column 15, the line totals including tax. The example gives 212.8.
            TotalAmt = 0
            For RowCounter4 = 0 To (MainDataGridView.RowCount - 1)
                TotalAmt = (TotalAmt) + (MainDataGridView.Rows(RowCounter4).Cells(15).Value)
            Next
            ' Takes the tax out and adds the discount back to get the amount before either: 212.8
            ' - 22.8 + 10 = 200. Val reads the boxes, which is why the formatting below strips the
            ' thousands separators.
            TotalBillAmt.Text = Val(TotalAmt) - Val(TotalTaxTxt.Text) + Val(PurBillDiscountTextBox.Text)


            ' Net bill is 200 + ExtraAccBtn + 22.8 - 10. With ExtraAccBtn blank, Val gives 0 and
            ' the net is 212.8, equal to the column 15 total.
            BillAmountNet.Text = Val(TotalBillAmt.Text) + Val(ExtraAccBtn.Text) + Val(TotalTaxTxt.Text) - Val(PurBillDiscountTextBox.Text)

            ' Looks only at column 15 of the row just computed. Warn shows the message and keeps
            ' the row.
            If ZeroValueItemEntryTextBox.Text = "Warn" And (MainDataGridView.Rows(I).Cells(15).Value = 0) Then
                MsgBox("Please Verify. Total Is Zero")

            End If

            ' Reject applies to the same row, but removes it through the binding source rather
            ' than the grid.
            If ZeroValueItemEntryTextBox.Text = "Reject" And (MainDataGridView.Rows(I).Cells(15).Value = 0) Then
                MsgBox("Zero Value Entry Not Accepetd")
                ' Removes the zero row itself, then recomputes the bill over the remaining rows.
                Me.MainBindingSource.Remove(MainDataGridView.Rows(I).DataBoundItem)
                SearchText2.Focus()
                DiscountAmtCon_TextChanged(sender, e)
                ' A For loop evaluates its upper bound once, so continuing after the removal would
                ' run to an index past the last row. The recursive call has already recomputed
                ' every remaining row and the totals, so this pass ends here.
                Exit For
            End If

            ' Formats the four total boxes on every pass. A Form1 setting other than 2, 3, 4 or 5
            ' leaves them as raw Double text.
            If Form1.DecimalPlTextBox.Text = "2" Then
                BillAmountNet.Text = String.Format("{0:n2}",
                                                       CType(BillAmountNet.Text, Double))

                ' The n format inserts group separators, and Val stops reading at a comma. Without
                ' this step, 1234.5 would become "1,234.50" and the next pass would read it as 1.
                BillAmountNet.Text = BillAmountNet.Text.Replace(",", String.Empty)

                TotalBillAmt.Text = String.Format("{0:n2}",
                                                       CType(TotalBillAmt.Text, Double))
                TotalBillAmt.Text = TotalBillAmt.Text.Replace(",", String.Empty)

                TotalTaxTxt.Text = String.Format("{0:n2}",
                                                       CType(TotalTaxTxt.Text, Double))
                TotalTaxTxt.Text = TotalTaxTxt.Text.Replace(",", String.Empty)

                PurBillDiscountTextBox.Text = String.Format("{0:n2}",
                                                       CType(PurBillDiscountTextBox.Text, Double))

                PurBillDiscountTextBox.Text = PurBillDiscountTextBox.Text.Replace(",", String.Empty)
            End If

            ' Same steps as the two-place case, with three decimal places.
            If Form1.DecimalPlTextBox.Text = "3" Then
                BillAmountNet.Text = String.Format("{0:n3}",
                                                       CType(BillAmountNet.Text, Double))

                BillAmountNet.Text = BillAmountNet.Text.Replace(",", String.Empty)

                TotalBillAmt.Text = String.Format("{0:n3}",
                                                       CType(TotalBillAmt.Text, Double))
                TotalBillAmt.Text = TotalBillAmt.Text.Replace(",", String.Empty)

                TotalTaxTxt.Text = String.Format("{0:n3}",
                                                       CType(TotalTaxTxt.Text, Double))
                TotalTaxTxt.Text = TotalTaxTxt.Text.Replace(",", String.Empty)

                PurBillDiscountTextBox.Text = String.Format("{0:n3}",
                                                       CType(PurBillDiscountTextBox.Text, Double))

                PurBillDiscountTextBox.Text = PurBillDiscountTextBox.Text.Replace(",", String.Empty)
            End If

            ' Same steps with four decimal places, each followed by removal of the group
            ' separators.
            If Form1.DecimalPlTextBox.Text = "4" Then
                BillAmountNet.Text = String.Format("{0:n4}",
                                                       CType(BillAmountNet.Text, Double))

                BillAmountNet.Text = BillAmountNet.Text.Replace(",", String.Empty)

                TotalBillAmt.Text = String.Format("{0:n4}",
                                                       CType(TotalBillAmt.Text, Double))
                TotalBillAmt.Text = TotalBillAmt.Text.Replace(",", String.Empty)

                TotalTaxTxt.Text = String.Format("{0:n4}",
                                                       CType(TotalTaxTxt.Text, Double))
                TotalTaxTxt.Text = TotalTaxTxt.Text.Replace(",", String.Empty)

                PurBillDiscountTextBox.Text = String.Format("{0:n4}",
                                                       CType(PurBillDiscountTextBox.Text, Double))

                PurBillDiscountTextBox.Text = PurBillDiscountTextBox.Text.Replace(",", String.Empty)
            End If

            ' Same steps with five decimal places. Only one of these four blocks can match the
            ' setting on a given pass.
            If Form1.DecimalPlTextBox.Text = "5" Then
                BillAmountNet.Text = String.Format("{0:n5}",
                                                       CType(BillAmountNet.Text, Double))

                BillAmountNet.Text = BillAmountNet.Text.Replace(",", String.Empty)

                TotalBillAmt.Text = String.Format("{0:n5}",
                                                       CType(TotalBillAmt.Text, Double))
                TotalBillAmt.Text = TotalBillAmt.Text.Replace(",", String.Empty)

                TotalTaxTxt.Text = String.Format("{0:n5}",
                                                       CType(TotalTaxTxt.Text, Double))
                TotalTaxTxt.Text = TotalTaxTxt.Text.Replace(",", String.Empty)

                PurBillDiscountTextBox.Text = String.Format("{0:n5}",
                                                       CType(PurBillDiscountTextBox.Text, Double))

                PurBillDiscountTextBox.Text = PurBillDiscountTextBox.Text.Replace(",", String.Empty)
            End If

        Next

    End Sub

End Class
