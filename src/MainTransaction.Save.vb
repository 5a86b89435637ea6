' Validates the transaction shown on this form when Save is clicked and passes it on to the next
' step, which depends on the form caption. A click while QTYOkTxt is not "OK" only primes ListBox1
' and enables negstkchk. Once QTYOkTxt reads "OK", a missing compulsory party opens LedgerFrm
' instead of saving. Otherwise the amount-in-words fields are reset and inwordsseperatetimer is
' started. Then either SavingTimer is enabled or MOP2Frm is opened for payment. Every step shares
' state through text boxes, the list box and timers rather than variables.
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports Microsoft.Reporting.WinForms.ReportDataSource
Imports System.Runtime.InteropServices

Partial Public Class MainTransaction
    Inherits System.Windows.Forms.Form

    Private Sub SaveButn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SaveButn.Click
        ' A blank bill discount becomes "0", so the field never stays empty after a save attempt.
        If PurBillDiscountTextBox.Text = "" Then
            PurBillDiscountTextBox.Text = "0"
        End If
        TimePicMain.ResetText()
        If MainDataGridView.RowCount = "0" Then
            MsgBox("Table Is Empty")
        Else
            ' Until quantities are confirmed, this click only primes the list walk: with 5 items,
            ' COUNT becomes 5, the first item is selected and intexlxt shows the 1-based position
            ' 1.
            If QTYOkTxt.Text <> "OK" Then
                COUNT.Text = ListBox1.Items.Count
                ListBox1.SelectedIndex = 0
                intexlxt.Text = ListBox1.SelectedIndex + 1
                negstkchk.Enabled = True
            End If
        End If
        If QTYOkTxt.Text = "OK" Then
            ' With no party chosen, the ledger form opens as Supplier for purchase-side captions
            ' or Customer for sales-side captions, and nothing is saved on this click; a caption
            ' in neither list does nothing here.
            If Setting3TextBox.Text = "Party Selection Compulsory" And PartyMain.Text = "" Then
                If Me.Text = "Purchase" Or Me.Text = "Purchase Return" Or Me.Text = "Receipt Note" Or Me.Text = "Purchase Order" Then
                    Cursor = Cursors.WaitCursor
                    LedgerFrm.MdiParent = Form1
                    Form1.ledgerhedd.Text = "Supplier Head"
                    LedgerFrm.LedgerTypeCombo.Text = "Supplier"
                    Form1.ledgertypetemp.Text = "Supplier"
                    LedgerFrm.Show()
                    Cursor = Cursors.Default
                End If
                If Me.Text = "Sales" Or Me.Text = "Cash Memo" Or Me.Text = "Sales Return" Or Me.Text = "Delivery Note" Or Me.Text = "Quotation" Or Me.Text = "Sales Order" Or Me.Text = "JobCard" Then
                    Cursor = Cursors.WaitCursor
                    LedgerFrm.MdiParent = Form1
                    Form1.ledgerhedd.Text = "Customer Head"
                    LedgerFrm.LedgerTypeCombo.Text = "Customer"
                    Form1.ledgertypetemp.Text = "Customer"
                    LedgerFrm.Show()
                    Cursor = Cursors.Default
                End If
            Else
                If MainDataGridView.RowCount = "0" Then
                    MsgBox("Table Is Empty")
                Else
                    ' The running total is the balance plus the net bill, formatted to three
                    ' decimals with group separators removed, e.g. 1200.5 + 34.25 gives
                    ' "1,234.750" and then "1234.750".
                    PlusTotalAmt.Text = Val(BalNetTxt.Text) + Val(BillAmountNet.Text)
                    PlusTotalAmt.Text = String.Format("{0:n3}", CDbl(PlusTotalAmt.Text))
                    PlusTotalAmt.Text = PlusTotalAmt.Text.Replace(",", String.Empty)

                    ' In Reject mode a net amount of zero or less stops the save with a message.
                    If ZeroValueVoucherTextBox.Text = "Reject" And Val(BillAmountNet.Text) <= 0 Then
                        MsgBox("Please Verify. Zero Value Voucher Not Allowed")
                    Else
                        ' This test and the Warn test below are exact opposites, so exactly one of
                        ' them clears the words fields, copies the net amount into FullAmtTxt and
                        ' starts the words timer.
                        If ZeroValueVoucherTextBox.Text <> "Warn" Or Val(BillAmountNet.Text) > 0 Then
                            FullAmtTxt.Text = ""
                            LoadLetterTxt.Text = ""
                            MajorTxt.Text = ""
                            MinorTxt.Text = ""
                            InWordsMajorTxt.Text = ""
                            InWordsMinor.Text = ""
                            InWords.Text = ""
                            LenTextBox.Text = ""
                            finddot.Text = ""
                            RightTextBox.Text = ""
                            FullAmtTxt.Text = BillAmountNet.Text
                            inwordsseperatetimer.Enabled = True
                        End If
                        ' In Warn mode a zero or negative amount is only flagged; the reset and
                        ' timer still run and saving continues.
                        If ZeroValueVoucherTextBox.Text = "Warn" And Val(BillAmountNet.Text) <= 0 Then
                            MsgBox("Please Verify. It's Zero Value Voucher")
                            FullAmtTxt.Text = ""
                            LoadLetterTxt.Text = ""
                            MajorTxt.Text = ""
                            MinorTxt.Text = ""
                            InWordsMajorTxt.Text = ""
                            InWordsMinor.Text = ""
                            InWords.Text = ""
                            LenTextBox.Text = ""
                            finddot.Text = ""
                            RightTextBox.Text = ""
                            FullAmtTxt.Text = BillAmountNet.Text
                            inwordsseperatetimer.Enabled = True
                        End If
                        ' These captions need no payment step: the selection is cleared to -1, so
                        ' intexlxt becomes 0, and SavingTimer is started.
                        If Me.Text = "Purchase Order" Or Me.Text = "Sales Order" Or Me.Text = "Opening Stock" Or Me.Text = "Stock Adjustment(Stock Out)" Or Me.Text = "Stock Adjustment(Stock In)" Or Me.Text = "Delivery Note" Or Me.Text = "Receipt Note" Or Me.Text = "Quotation" Or Me.Text = "JobCard" Then

                            COUNT.Text = ListBox1.Items.Count
                            ListBox1.SelectedIndex = -1
                            intexlxt.Text = ListBox1.SelectedIndex + 1
                            SavingTimer.Enabled = True

                        Else

                            ' Every other caption opens the payment form, seeding its cash, credit
                            ' and bank amounts with the net bill and its credit and mixed party
                            ' fields with the party.
                            MOP2Frm.MdiParent = Form1
                            MOP2Frm.Show()
                            MOP2Frm.MopCashBillAmtTxt.Text = BillAmountNet.Text
                            MOP2Frm.CreditBillAmtTxt.Text = BillAmountNet.Text
                            MOP2Frm.CreditPartyTxt.Text = PartyMain.Text
                            MOP2Frm.MOPBillAmtBank.Text = BillAmountNet.Text
                            MOP2Frm.MixPartyText.Text = PartyMain.Text

                        End If
                    End If
                End If
            End If
        End If
    End Sub


    ''' <summary>
    ''' Changing the discount does nothing here; the blank-to-zero default is only applied in the
    ''' Save handler.
    ''' </summary>
    Private Sub PurBillDiscountTextBox_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles PurBillDiscountTextBox.TextChanged
    End Sub

    Private Sub Button3_Click_1(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub Button2_Click_1(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

End Class
