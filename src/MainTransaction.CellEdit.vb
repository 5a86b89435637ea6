' Recalculates a transaction line when a cell in MainDataGridView finishes editing, then rebuilds
' the bill totals on the form. The row work runs only when TextBox1 holds one of four values. It
' filters the item and unit-conversion binding sources to the edited row's item and picks a
' pricing branch from INOUTText. That branch derives the row's discount, net, tax, tax-inclusive
' and total cells from quantity, rate and tax percent, and stamps the form's header fields into
' the row. Tax, discount and line totals are then summed over every row into the total boxes and
' the zero-value rule is applied. Last, whatever TextBox1 holds, the four totals are reformatted
' to the decimal places set in Form1.DecimalPlTextBox.
Imports System.Data.OleDb
Imports System.Security.Cryptography
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Partial Public Class MainTransaction
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Works on a fixed column layout read from the formulas: cell 3 multiplies every amount and
    ''' acts as the quantity, cell 5 or cell 6 is the unit rate a branch prices on, cell 7 is a tax
    ''' percentage and cell 13 a per-unit discount. Each branch writes its results back into the
    ''' same current row.
    ''' </summary>
    Private Sub MainDataGridView_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles MainDataGridView.CellEndEdit
        ' For any other value of TextBox1 only the decimal formatting at the end runs, and it
        ' reformats whatever the total boxes already hold from an earlier edit.
        If TextBox1.Text = "3" Or TextBox1.Text = "5" Or TextBox1.Text = "6" Or TextBox1.Text = "13" Then

            ' Single quotes in the item code are doubled so the code cannot end the quoted literal
            ' early and break the filter expression.
            ItemMasterBindingSource.Filter = "ItemCode = '" + Convert.ToString(MainDataGridView.CurrentRow.Cells(1).Value).Replace("'", "''") + "'"

            ' Narrows the conversion rows to this item and the unit named in cell 4. Cell 2 of
            ' UnitConversionDataGridView's current row is read further down as the conversion
            ' factor, so this filter has to be set before that read.
            UnitConversionBindingSource.Filter = "UnitConvItemCode = '" + Convert.ToString(MainDataGridView.CurrentRow.Cells(1).Value).Replace("'", "''") + "'and CunversionHead ='" + Convert.ToString(MainDataGridView.CurrentRow.Cells(4).Value).Replace("'", "''") + "'"

            ' IN prices on cell 5 and puts the stock quantity into cell 17.
            If INOUTText.Text = "IN" Then
                ' If cell 13 holds no value, calling ToString on it raises an error and the
                ' handler resumes at NULFix without writing "0". A blank text is replaced with "0"
                ' so the arithmetic below has a number.
                On Error GoTo NULFix
                If String.IsNullOrWhiteSpace(MainDataGridView.CurrentRow.Cells(13).Value.ToString) Then MainDataGridView.CurrentRow.Cells(13).Value = "0"
NULFix:
                ' A non-zero discount percentage replaces whatever per-unit discount was typed in
                ' cell 13. For example, 5 percent of a rate of 60 gives 3. When the percentage is
                ' zero, cell 13 is kept as entered.
                If Val(DiscPerTxt.Text) <> 0 Then
                    MainDataGridView.CurrentRow.Cells(13).Value = (MainDataGridView.CurrentRow.Cells(5).Value * Val(DiscPerTxt.Text)) / 100
                End If

                ' Net amount is quantity times (rate minus unit discount). For example, 10 × 60 −
                ' 3 × 10 = 570.
                MainDataGridView.CurrentRow.Cells(14).Value = MainDataGridView.CurrentRow.Cells(3).Value * MainDataGridView.CurrentRow.Cells(5).Value - MainDataGridView.CurrentRow.Cells(13).Value * MainDataGridView.CurrentRow.Cells(3).Value

                ' Per-unit tax on the discounted unit price. 570 / 10 = 57, and with 5 in cell 7
                ' that gives 2.85. The figure divides by cell 3, so it only has meaning for a
                ' non-zero quantity.
                MainDataGridView.CurrentRow.Cells(8).Value = (((MainDataGridView.CurrentRow.Cells(14).Value / MainDataGridView.CurrentRow.Cells(3).Value) * MainDataGridView.CurrentRow.Cells(7).Value) / 100)
                ' Tax for the whole line: 10 × 2.85 = 28.5.
                MainDataGridView.CurrentRow.Cells(9).Value = (MainDataGridView.CurrentRow.Cells(3).Value * MainDataGridView.CurrentRow.Cells(8).Value)
                ' Tax-inclusive unit price: 57 + 2.85 = 59.85.
                MainDataGridView.CurrentRow.Cells(10).Value = ((MainDataGridView.CurrentRow.Cells(14).Value / MainDataGridView.CurrentRow.Cells(3).Value) + (MainDataGridView.CurrentRow.Cells(8).Value))
                ' Subtracting the tax again gives back the discounted unit price, 57.
                MainDataGridView.CurrentRow.Cells(11).Value = (MainDataGridView.CurrentRow.Cells(10).Value - MainDataGridView.CurrentRow.Cells(8).Value)
                ' Tax-inclusive line amount: 10 × 59.85 = 598.5.
                MainDataGridView.CurrentRow.Cells(12).Value = MainDataGridView.CurrentRow.Cells(3).Value * MainDataGridView.CurrentRow.Cells(10).Value
                ' Line total: 570 + 28.5 = 598.5. This cell is what the bill total below sums.
                MainDataGridView.CurrentRow.Cells(15).Value = MainDataGridView.CurrentRow.Cells(14).Value + MainDataGridView.CurrentRow.Cells(9).Value
                ' Line discount: 10 × 3 = 30. This is summed into the bill discount box.
                MainDataGridView.CurrentRow.Cells(39).Value = MainDataGridView.CurrentRow.Cells(3).Value * MainDataGridView.CurrentRow.Cells(13).Value
                ' Rows whose cell 28 reads "Service" get no stock quantity.
                If MainDataGridView.CurrentRow.Cells(28).Value <> "Service" Then
                    If ItemConversionTextBox.Text = "UnitConversionEnabled" Then
                        ' With conversion on, the quantity is scaled by the factor from the
                        ' filtered conversion row. For example, 10 × 12 = 120. Val reads only the
                        ' leading number of each value.
                        MainDataGridView.CurrentRow.Cells(17).Value = Val(MainDataGridView.CurrentRow.Cells(3).Value) * (Val(UnitConversionDataGridView.CurrentRow.Cells(2).Value))
                    Else
                        MainDataGridView.CurrentRow.Cells(17).Value = MainDataGridView.CurrentRow.Cells(3).Value
                    End If
                End If
                ' The header fields of the form are copied into every row that passes through
                ' here, so each row carries its own date, time, voucher, caption, reference,
                ' party, tax number, employee and user.
                MainDataGridView.CurrentRow.Cells(19).Value = DatePicMain.Text
                MainDataGridView.CurrentRow.Cells(20).Value = TimePicMain.Text
                MainDataGridView.CurrentRow.Cells(21).Value = VcNoMain.Text
                MainDataGridView.CurrentRow.Cells(22).Value = Me.Text
                MainDataGridView.CurrentRow.Cells(23).Value = ReferMain.Text
                MainDataGridView.CurrentRow.Cells(24).Value = PartyMain.Text
                MainDataGridView.CurrentRow.Cells(36).Value = TaxNoTXT.Text
                MainDataGridView.CurrentRow.Cells(25).Value = EmployeeMain.Text
                MainDataGridView.CurrentRow.Cells(26).Value = Form1.UserLabel.Text
                ' Cell 31 records the rate this branch priced on.
                MainDataGridView.CurrentRow.Cells(31).Value = MainDataGridView.CurrentRow.Cells(5).Value
            End If
            ' OUT prices on cell 6, takes the discount percentage of cell 6, fills cell 16 and
            ' puts the stock quantity into cell 18.
            If INOUTText.Text = "OUT" Then
                On Error GoTo NULFix1
                If String.IsNullOrWhiteSpace(MainDataGridView.CurrentRow.Cells(13).Value.ToString) Then MainDataGridView.CurrentRow.Cells(13).Value = "0"
NULFix1:
                If Val(DiscPerTxt.Text) <> 0 Then
                    MainDataGridView.CurrentRow.Cells(13).Value = (MainDataGridView.CurrentRow.Cells(6).Value * Val(DiscPerTxt.Text)) / 100
                End If

                MainDataGridView.CurrentRow.Cells(14).Value = MainDataGridView.CurrentRow.Cells(3).Value * MainDataGridView.CurrentRow.Cells(6).Value - MainDataGridView.CurrentRow.Cells(13).Value * MainDataGridView.CurrentRow.Cells(3).Value

                MainDataGridView.CurrentRow.Cells(8).Value = (((MainDataGridView.CurrentRow.Cells(14).Value / MainDataGridView.CurrentRow.Cells(3).Value) * MainDataGridView.CurrentRow.Cells(7).Value) / 100)
                MainDataGridView.CurrentRow.Cells(9).Value = (MainDataGridView.CurrentRow.Cells(3).Value * MainDataGridView.CurrentRow.Cells(8).Value)
                MainDataGridView.CurrentRow.Cells(10).Value = ((MainDataGridView.CurrentRow.Cells(14).Value / MainDataGridView.CurrentRow.Cells(3).Value) + (MainDataGridView.CurrentRow.Cells(8).Value))
                MainDataGridView.CurrentRow.Cells(11).Value = (MainDataGridView.CurrentRow.Cells(10).Value - MainDataGridView.CurrentRow.Cells(8).Value)
                MainDataGridView.CurrentRow.Cells(12).Value = MainDataGridView.CurrentRow.Cells(3).Value * MainDataGridView.CurrentRow.Cells(10).Value
                MainDataGridView.CurrentRow.Cells(15).Value = MainDataGridView.CurrentRow.Cells(14).Value + MainDataGridView.CurrentRow.Cells(9).Value
                MainDataGridView.CurrentRow.Cells(39).Value = MainDataGridView.CurrentRow.Cells(3).Value * MainDataGridView.CurrentRow.Cells(13).Value
                ' Difference between the cell 6 and cell 5 rates over the quantity, less the line
                ' discount. With cell 6 = 60, cell 5 = 45, quantity 10 and unit discount 3, this
                ' gives 150 − 30 = 120.
                MainDataGridView.CurrentRow.Cells(16).Value = ((MainDataGridView.CurrentRow.Cells(6).Value - MainDataGridView.CurrentRow.Cells(5).Value) * MainDataGridView.CurrentRow.Cells(3).Value - MainDataGridView.CurrentRow.Cells(13).Value * MainDataGridView.CurrentRow.Cells(3).Value)
                If MainDataGridView.CurrentRow.Cells(28).Value <> "Service" Then
                    If ItemConversionTextBox.Text = "UnitConversionEnabled" Then
                        MainDataGridView.CurrentRow.Cells(18).Value = Val(MainDataGridView.CurrentRow.Cells(3).Value) * (Val(UnitConversionDataGridView.CurrentRow.Cells(2).Value))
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
            End If
            ' SRIN prices like OUT, including cell 16, but puts the stock quantity into cell 17 as
            ' IN does.
            If INOUTText.Text = "SRIN" Then
                On Error GoTo NULFix2
                If String.IsNullOrWhiteSpace(MainDataGridView.CurrentRow.Cells(13).Value.ToString) Then MainDataGridView.CurrentRow.Cells(13).Value = "0"
NULFix2:
                ' The percentage is taken of cell 6, the same rate the amount below is built on.
                If Val(DiscPerTxt.Text) <> 0 Then
                    MainDataGridView.CurrentRow.Cells(13).Value = (MainDataGridView.CurrentRow.Cells(6).Value * Val(DiscPerTxt.Text)) / 100
                End If

                MainDataGridView.CurrentRow.Cells(14).Value = MainDataGridView.CurrentRow.Cells(3).Value * MainDataGridView.CurrentRow.Cells(6).Value - MainDataGridView.CurrentRow.Cells(13).Value * MainDataGridView.CurrentRow.Cells(3).Value

                MainDataGridView.CurrentRow.Cells(8).Value = (((MainDataGridView.CurrentRow.Cells(14).Value / MainDataGridView.CurrentRow.Cells(3).Value) * MainDataGridView.CurrentRow.Cells(7).Value) / 100)
                MainDataGridView.CurrentRow.Cells(9).Value = (MainDataGridView.CurrentRow.Cells(3).Value * MainDataGridView.CurrentRow.Cells(8).Value)
                MainDataGridView.CurrentRow.Cells(10).Value = ((MainDataGridView.CurrentRow.Cells(14).Value / MainDataGridView.CurrentRow.Cells(3).Value) + (MainDataGridView.CurrentRow.Cells(8).Value))
                MainDataGridView.CurrentRow.Cells(11).Value = (MainDataGridView.CurrentRow.Cells(10).Value - MainDataGridView.CurrentRow.Cells(8).Value)
                MainDataGridView.CurrentRow.Cells(12).Value = MainDataGridView.CurrentRow.Cells(3).Value * MainDataGridView.CurrentRow.Cells(10).Value
                MainDataGridView.CurrentRow.Cells(15).Value = MainDataGridView.CurrentRow.Cells(14).Value + MainDataGridView.CurrentRow.Cells(9).Value
                MainDataGridView.CurrentRow.Cells(39).Value = MainDataGridView.CurrentRow.Cells(3).Value * MainDataGridView.CurrentRow.Cells(13).Value
                MainDataGridView.CurrentRow.Cells(16).Value = ((MainDataGridView.CurrentRow.Cells(6).Value - MainDataGridView.CurrentRow.Cells(5).Value) * MainDataGridView.CurrentRow.Cells(3).Value - MainDataGridView.CurrentRow.Cells(13).Value * MainDataGridView.CurrentRow.Cells(3).Value)
                If MainDataGridView.CurrentRow.Cells(28).Value <> "Service" Then
                    If ItemConversionTextBox.Text = "UnitConversionEnabled" Then
                        MainDataGridView.CurrentRow.Cells(17).Value = Val(MainDataGridView.CurrentRow.Cells(3).Value) * (Val(UnitConversionDataGridView.CurrentRow.Cells(2).Value))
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
                ' This is the only branch that copies the narration into the row.
                MainDataGridView.CurrentRow.Cells(32).Value = MarrationMain.Text
                MainDataGridView.CurrentRow.Cells(23).Value = ReferMain.Text
            End If

            ' PROUT prices like IN on cell 5 and does not fill cell 16.
            If INOUTText.Text = "PROUT" Then
                On Error GoTo NULFix3
                If String.IsNullOrWhiteSpace(MainDataGridView.CurrentRow.Cells(13).Value.ToString) Then MainDataGridView.CurrentRow.Cells(13).Value = "0"
NULFix3:
                If Val(DiscPerTxt.Text) <> 0 Then
                    ' The percentage is taken of cell 5, the same rate the amount below is built
                    ' on. Stock goes to cell 18.
                    MainDataGridView.CurrentRow.Cells(13).Value = (MainDataGridView.CurrentRow.Cells(5).Value * Val(DiscPerTxt.Text)) / 100
                End If

                MainDataGridView.CurrentRow.Cells(14).Value = MainDataGridView.CurrentRow.Cells(3).Value * MainDataGridView.CurrentRow.Cells(5).Value - MainDataGridView.CurrentRow.Cells(13).Value * MainDataGridView.CurrentRow.Cells(3).Value

                MainDataGridView.CurrentRow.Cells(8).Value = (((MainDataGridView.CurrentRow.Cells(14).Value / MainDataGridView.CurrentRow.Cells(3).Value) * MainDataGridView.CurrentRow.Cells(7).Value) / 100)
                MainDataGridView.CurrentRow.Cells(9).Value = (MainDataGridView.CurrentRow.Cells(3).Value * MainDataGridView.CurrentRow.Cells(8).Value)
                MainDataGridView.CurrentRow.Cells(10).Value = ((MainDataGridView.CurrentRow.Cells(14).Value / MainDataGridView.CurrentRow.Cells(3).Value) + (MainDataGridView.CurrentRow.Cells(8).Value))
                MainDataGridView.CurrentRow.Cells(11).Value = (MainDataGridView.CurrentRow.Cells(10).Value - MainDataGridView.CurrentRow.Cells(8).Value)
                MainDataGridView.CurrentRow.Cells(12).Value = MainDataGridView.CurrentRow.Cells(3).Value * MainDataGridView.CurrentRow.Cells(10).Value
                MainDataGridView.CurrentRow.Cells(15).Value = MainDataGridView.CurrentRow.Cells(14).Value + MainDataGridView.CurrentRow.Cells(9).Value
                MainDataGridView.CurrentRow.Cells(39).Value = MainDataGridView.CurrentRow.Cells(3).Value * MainDataGridView.CurrentRow.Cells(13).Value
                If MainDataGridView.CurrentRow.Cells(28).Value <> "Service" Then
                    If ItemConversionTextBox.Text = "UnitConversionEnabled" Then
                        MainDataGridView.CurrentRow.Cells(18).Value = Val(MainDataGridView.CurrentRow.Cells(3).Value) * (Val(UnitConversionDataGridView.CurrentRow.Cells(2).Value))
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
            End If

            ' NOOUT prices like OUT on cell 6 with cell 16, but writes no stock quantity in either
            ' cell 17 or cell 18.
            If INOUTText.Text = "NOOUT" Then
                On Error GoTo NULFix4
                If String.IsNullOrWhiteSpace(MainDataGridView.CurrentRow.Cells(13).Value.ToString) Then MainDataGridView.CurrentRow.Cells(13).Value = "0"
NULFix4:
                If Val(DiscPerTxt.Text) <> 0 Then
                    MainDataGridView.CurrentRow.Cells(13).Value = (MainDataGridView.CurrentRow.Cells(6).Value * Val(DiscPerTxt.Text)) / 100
                End If

                MainDataGridView.CurrentRow.Cells(14).Value = MainDataGridView.CurrentRow.Cells(3).Value * MainDataGridView.CurrentRow.Cells(6).Value - MainDataGridView.CurrentRow.Cells(13).Value * MainDataGridView.CurrentRow.Cells(3).Value

                MainDataGridView.CurrentRow.Cells(8).Value = (((MainDataGridView.CurrentRow.Cells(14).Value / MainDataGridView.CurrentRow.Cells(3).Value) * MainDataGridView.CurrentRow.Cells(7).Value) / 100)
                MainDataGridView.CurrentRow.Cells(9).Value = (MainDataGridView.CurrentRow.Cells(3).Value * MainDataGridView.CurrentRow.Cells(8).Value)
                MainDataGridView.CurrentRow.Cells(10).Value = ((MainDataGridView.CurrentRow.Cells(14).Value / MainDataGridView.CurrentRow.Cells(3).Value) + (MainDataGridView.CurrentRow.Cells(8).Value))
                MainDataGridView.CurrentRow.Cells(11).Value = (MainDataGridView.CurrentRow.Cells(10).Value - MainDataGridView.CurrentRow.Cells(8).Value)
                MainDataGridView.CurrentRow.Cells(12).Value = MainDataGridView.CurrentRow.Cells(3).Value * MainDataGridView.CurrentRow.Cells(10).Value
                MainDataGridView.CurrentRow.Cells(15).Value = MainDataGridView.CurrentRow.Cells(14).Value + MainDataGridView.CurrentRow.Cells(9).Value
                MainDataGridView.CurrentRow.Cells(39).Value = MainDataGridView.CurrentRow.Cells(3).Value * MainDataGridView.CurrentRow.Cells(13).Value
                MainDataGridView.CurrentRow.Cells(16).Value = ((MainDataGridView.CurrentRow.Cells(6).Value - MainDataGridView.CurrentRow.Cells(5).Value) * MainDataGridView.CurrentRow.Cells(3).Value - MainDataGridView.CurrentRow.Cells(13).Value * MainDataGridView.CurrentRow.Cells(3).Value)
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
            End If
            ' NOIN prices like IN on cell 5 and writes neither a stock quantity nor cell 16.
            If INOUTText.Text = "NOIN" Then
                On Error GoTo NULFix5
                If String.IsNullOrWhiteSpace(MainDataGridView.CurrentRow.Cells(13).Value.ToString) Then MainDataGridView.CurrentRow.Cells(13).Value = "0"
NULFix5:
                If Val(DiscPerTxt.Text) <> 0 Then
                    MainDataGridView.CurrentRow.Cells(13).Value = (MainDataGridView.CurrentRow.Cells(5).Value * Val(DiscPerTxt.Text)) / 100
                End If

                ' Example: quantity 10, rate 60 and DiscPerTxt 5 give cell 13 = 3 and cell 14 =
                ' 570. With 5 in cell 7, cell 8 = 2.85, cell 9 = 28.5 and cell 10 = 59.85.
                MainDataGridView.CurrentRow.Cells(14).Value = MainDataGridView.CurrentRow.Cells(3).Value * MainDataGridView.CurrentRow.Cells(5).Value - MainDataGridView.CurrentRow.Cells(13).Value * MainDataGridView.CurrentRow.Cells(3).Value

                MainDataGridView.CurrentRow.Cells(8).Value = (((MainDataGridView.CurrentRow.Cells(14).Value / MainDataGridView.CurrentRow.Cells(3).Value) * MainDataGridView.CurrentRow.Cells(7).Value) / 100)
                MainDataGridView.CurrentRow.Cells(9).Value = (MainDataGridView.CurrentRow.Cells(3).Value * MainDataGridView.CurrentRow.Cells(8).Value)
                MainDataGridView.CurrentRow.Cells(10).Value = ((MainDataGridView.CurrentRow.Cells(14).Value / MainDataGridView.CurrentRow.Cells(3).Value) + (MainDataGridView.CurrentRow.Cells(8).Value))
                MainDataGridView.CurrentRow.Cells(11).Value = (MainDataGridView.CurrentRow.Cells(10).Value - MainDataGridView.CurrentRow.Cells(8).Value)
                MainDataGridView.CurrentRow.Cells(12).Value = MainDataGridView.CurrentRow.Cells(3).Value * MainDataGridView.CurrentRow.Cells(10).Value
                ' Line total is the tax-inclusive amount, already net of the line discount. For the
                ' example above that is 598.5, the same as 570 + 28.5.
                MainDataGridView.CurrentRow.Cells(15).Value = (MainDataGridView.CurrentRow.Cells(3).Value * MainDataGridView.CurrentRow.Cells(10).Value)
                ' Line discount, summed into the bill discount like in the other branches: 10 × 3
                ' = 30.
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
                MainDataGridView.CurrentRow.Cells(31).Value = MainDataGridView.CurrentRow.Cells(5).Value
            End If

            ' Totals are rebuilt over every grid row, so editing one row refreshes the whole bill.
            ' The accumulators are Strings, and each + with a cell value goes through Visual
            ' Basic's late-bound conversion to add them as numbers.
            Dim sum As String = 0
            Dim sum0, sum1 As String
            For i = 0 To MainDataGridView.RowCount - 1
                sum = sum + MainDataGridView.Rows(i).Cells(9).Value
            Next

            ' Total tax is the sum of every row's cell 9.
            TotalTaxTxt.Text = sum
            sum0 = 0
            For B = 0 To MainDataGridView.RowCount - 1
                sum0 = sum0 + MainDataGridView.Rows(B).Cells(39).Value
            Next

            ' Bill discount is the sum of every row's cell 39.
            PurBillDiscountTextBox.Text = sum0
            sum1 = 0
            For C = 0 To MainDataGridView.RowCount - 1
                sum1 = sum1 + MainDataGridView.Rows(C).Cells(15).Value
            Next
            ' Gross amount before tax and discount: the line totals less tax, plus discount. With
            ' only the example row, 598.5 − 28.5 + 30 = 600.
            TotalBillAmt.Text = Val(sum1) - Val(TotalTaxTxt.Text) + Val(PurBillDiscountTextBox.Text)

            ' Net bill amount: gross plus the extra amount in ExtraAccBtn, plus tax, less
            ' discount. For the example with no extra, 600 + 0 + 28.5 − 30 = 598.5. Val reads an
            ' empty text as 0.
            BillAmountNet.Text = Val(TotalBillAmt.Text) + Val(ExtraAccBtn.Text) + Val(TotalTaxTxt.Text) - Val(PurBillDiscountTextBox.Text)
            ' Warn only shows a message and keeps the row. Only the current row's cell 15 is
            ' checked, not the other rows.
            If ZeroValueItemEntryTextBox.Text = "Warn" And MainDataGridView.CurrentRow.Cells(15).Value = 0 Then
                MsgBox("Please Verify. Total Is Zero")
            End If

            ' The totals above already include this row and are not rebuilt after it is removed
            ' from MainBindingSource. The row is removed once the grid has finished ending the edit
            ' (and moving on, for Enter or Tab), so the row itself is taken now.
            If ZeroValueItemEntryTextBox.Text = "Reject" And MainDataGridView.CurrentRow.Cells(15).Value = 0 Then
                MsgBox("Zero Value Entry Not Accepetd")
                BeginInvoke(New Action(Of Object)(AddressOf MainBindingSource.Remove), MainDataGridView.CurrentRow.DataBoundItem)
                SearchText2.Focus()
            End If
        End If

        ' Runs after every cell edit, whether or not the row work above ran. The n2 format rounds
        ' the value and inserts commas as group separators. The commas are then stripped because
        ' Val, used on these boxes above, stops reading at the first comma. For example, 1234.567
        ' becomes "1,234.57" and then "1234.57". CDbl needs each box to already hold numeric text.
        If Form1.DecimalPlTextBox.Text = "2" Then
            Dim doubleBillAmountNet As Double = CDbl(BillAmountNet.Text)
            BillAmountNet.Text = String.Format("{0:n2}", doubleBillAmountNet)
            BillAmountNet.Text = BillAmountNet.Text.Replace(",", String.Empty)

            Dim doubleTotalBillAmt As Double = CDbl(TotalBillAmt.Text)
            TotalBillAmt.Text = String.Format("{0:n2}", doubleTotalBillAmt)
            TotalBillAmt.Text = TotalBillAmt.Text.Replace(",", String.Empty)

            Dim doubleTotalTaxTxt As Double = CDbl(TotalTaxTxt.Text)
            TotalTaxTxt.Text = String.Format("{0:n2}", doubleTotalTaxTxt)
            TotalTaxTxt.Text = TotalTaxTxt.Text.Replace(",", String.Empty)

            Dim doublePurBillDiscountTextBox As Double = CDbl(PurBillDiscountTextBox.Text)
            PurBillDiscountTextBox.Text = String.Format("{0:n2}", doublePurBillDiscountTextBox)
            PurBillDiscountTextBox.Text = PurBillDiscountTextBox.Text.Replace(",", String.Empty)

        End If
        ' Same reformatting with three decimal places.
        If Form1.DecimalPlTextBox.Text = "3" Then
            Dim doubleBillAmountNet As Double = CDbl(BillAmountNet.Text)
            BillAmountNet.Text = String.Format("{0:n3}", doubleBillAmountNet)
            BillAmountNet.Text = BillAmountNet.Text.Replace(",", String.Empty)

            Dim doubleTotalBillAmt As Double = CDbl(TotalBillAmt.Text)
            TotalBillAmt.Text = String.Format("{0:n3}", doubleTotalBillAmt)
            TotalBillAmt.Text = TotalBillAmt.Text.Replace(",", String.Empty)

            Dim doubleTotalTaxTxt As Double = CDbl(TotalTaxTxt.Text)
            TotalTaxTxt.Text = String.Format("{0:n3}", doubleTotalTaxTxt)
            TotalTaxTxt.Text = TotalTaxTxt.Text.Replace(",", String.Empty)

            Dim doublePurBillDiscountTextBox As Double = CDbl(PurBillDiscountTextBox.Text)
            PurBillDiscountTextBox.Text = String.Format("{0:n3}", doublePurBillDiscountTextBox)
            PurBillDiscountTextBox.Text = PurBillDiscountTextBox.Text.Replace(",", String.Empty)
        End If
        ' Same reformatting with four decimal places.
        If Form1.DecimalPlTextBox.Text = "4" Then
            Dim doubleBillAmountNet As Double = CDbl(BillAmountNet.Text)
            BillAmountNet.Text = String.Format("{0:n4}", doubleBillAmountNet)
            BillAmountNet.Text = BillAmountNet.Text.Replace(",", String.Empty)

            Dim doubleTotalBillAmt As Double = CDbl(TotalBillAmt.Text)
            TotalBillAmt.Text = String.Format("{0:n4}", doubleTotalBillAmt)
            TotalBillAmt.Text = TotalBillAmt.Text.Replace(",", String.Empty)

            Dim doubleTotalTaxTxt As Double = CDbl(TotalTaxTxt.Text)
            TotalTaxTxt.Text = String.Format("{0:n4}", doubleTotalTaxTxt)
            TotalTaxTxt.Text = TotalTaxTxt.Text.Replace(",", String.Empty)

            Dim doublePurBillDiscountTextBox As Double = CDbl(PurBillDiscountTextBox.Text)
            PurBillDiscountTextBox.Text = String.Format("{0:n4}", doublePurBillDiscountTextBox)
            PurBillDiscountTextBox.Text = PurBillDiscountTextBox.Text.Replace(",", String.Empty)
        End If
        ' Same reformatting with five decimal places. For any other setting the four boxes keep
        ' the text they were given above.
        If Form1.DecimalPlTextBox.Text = "5" Then
            Dim doubleBillAmountNet As Double = CDbl(BillAmountNet.Text)
            BillAmountNet.Text = String.Format("{0:n5}", doubleBillAmountNet)
            BillAmountNet.Text = BillAmountNet.Text.Replace(",", String.Empty)

            Dim doubleTotalBillAmt As Double = CDbl(TotalBillAmt.Text)
            TotalBillAmt.Text = String.Format("{0:n5}", doubleTotalBillAmt)
            TotalBillAmt.Text = TotalBillAmt.Text.Replace(",", String.Empty)

            Dim doubleTotalTaxTxt As Double = CDbl(TotalTaxTxt.Text)
            TotalTaxTxt.Text = String.Format("{0:n5}", doubleTotalTaxTxt)
            TotalTaxTxt.Text = TotalTaxTxt.Text.Replace(",", String.Empty)

            Dim doublePurBillDiscountTextBox As Double = CDbl(PurBillDiscountTextBox.Text)
            PurBillDiscountTextBox.Text = String.Format("{0:n5}", doublePurBillDiscountTextBox)
            PurBillDiscountTextBox.Text = PurBillDiscountTextBox.Text.Replace(",", String.Empty)
        End If
    End Sub

End Class
