' Keeps a running total for a payment split across cash, bank and credit boxes. Each of the three
' TextChanged handlers recomputes the whole sum from all three boxes, so the total does not depend
' on which box was edited. The handler then rounds the shown total to the decimal-place setting
' read from Form1's DecimalPlTextBox.
Imports System.Data.SqlClient
Imports System.Data.Sql

Partial Public Class MOP2Frm
    Inherits System.Windows.Forms.Form

    Private Sub MixedCashTxt_TextChanged(sender As Object, e As EventArgs) Handles MixedCashTxt.TextChanged
        ' Val reads the leading number of each box and gives 0 for blank or non-numeric text, so
        ' "10", "5.5" and "" sum to 15.5. The Double result is turned into text on assignment and
        ' parsed back by CDbl below.
        MixedTotalTxt.Text = Val(MixedCashTxt.Text) + Val(MixedBankTxt.Text) + Val(MixedCreditTxt.Text)
        If Form1.DecimalPlTextBox.Text = "2" Then
            ' The n format adds group separators, so 1234.5 becomes "1,234.50".
            MixedTotalTxt.Text = String.Format("{0:n2}", CDbl(MixedTotalTxt.Text))
            ' Stripping commas leaves "1234.50", a plain number without separators.
            MixedTotalTxt.Text = MixedTotalTxt.Text.Replace(",", String.Empty)
        End If
        If Form1.DecimalPlTextBox.Text = "3" Then
            MixedTotalTxt.Text = String.Format("{0:n3}", CDbl(MixedTotalTxt.Text))
            MixedTotalTxt.Text = MixedTotalTxt.Text.Replace(",", String.Empty)
        End If
        ' A blank setting formats to four places. Any setting other than blank, 2, 3 or 5 leaves
        ' the unrounded sum from the first line.
        If Form1.DecimalPlTextBox.Text = "" Then
            MixedTotalTxt.Text = String.Format("{0:n4}", CDbl(MixedTotalTxt.Text))
            MixedTotalTxt.Text = MixedTotalTxt.Text.Replace(",", String.Empty)
        End If
        If Form1.DecimalPlTextBox.Text = "5" Then
            MixedTotalTxt.Text = String.Format("{0:n5}", CDbl(MixedTotalTxt.Text))
            MixedTotalTxt.Text = MixedTotalTxt.Text.Replace(",", String.Empty)
        End If
    End Sub
    Private Sub MixedBankTxt_TextChanged(sender As Object, e As EventArgs) Handles MixedBankTxt.TextChanged
        ' This is the same calculation as the cash handler, so an edit in any box yields the same
        ' total.
        MixedTotalTxt.Text = Val(MixedCashTxt.Text) + Val(MixedBankTxt.Text) + Val(MixedCreditTxt.Text)
        If Form1.DecimalPlTextBox.Text = "2" Then
            MixedTotalTxt.Text = String.Format("{0:n2}", CDbl(MixedTotalTxt.Text))
            MixedTotalTxt.Text = MixedTotalTxt.Text.Replace(",", String.Empty)
        End If
        If Form1.DecimalPlTextBox.Text = "3" Then
            MixedTotalTxt.Text = String.Format("{0:n3}", CDbl(MixedTotalTxt.Text))
            MixedTotalTxt.Text = MixedTotalTxt.Text.Replace(",", String.Empty)
        End If
        If Form1.DecimalPlTextBox.Text = "" Then
            MixedTotalTxt.Text = String.Format("{0:n4}", CDbl(MixedTotalTxt.Text))
            MixedTotalTxt.Text = MixedTotalTxt.Text.Replace(",", String.Empty)
        End If
        If Form1.DecimalPlTextBox.Text = "5" Then
            MixedTotalTxt.Text = String.Format("{0:n5}", CDbl(MixedTotalTxt.Text))
            MixedTotalTxt.Text = MixedTotalTxt.Text.Replace(",", String.Empty)
        End If
    End Sub
    Private Sub MixedCreditTxt_TextChanged(sender As Object, e As EventArgs) Handles MixedCreditTxt.TextChanged
        ' This matches the other two handlers, so all three boxes stay in step.
        MixedTotalTxt.Text = Val(MixedCashTxt.Text) + Val(MixedBankTxt.Text) + Val(MixedCreditTxt.Text)
        If Form1.DecimalPlTextBox.Text = "2" Then
            MixedTotalTxt.Text = String.Format("{0:n2}", CDbl(MixedTotalTxt.Text))
            MixedTotalTxt.Text = MixedTotalTxt.Text.Replace(",", String.Empty)
        End If
        If Form1.DecimalPlTextBox.Text = "3" Then
            MixedTotalTxt.Text = String.Format("{0:n3}", CDbl(MixedTotalTxt.Text))
            MixedTotalTxt.Text = MixedTotalTxt.Text.Replace(",", String.Empty)
        End If
        If Form1.DecimalPlTextBox.Text = "" Then
            MixedTotalTxt.Text = String.Format("{0:n4}", CDbl(MixedTotalTxt.Text))
            MixedTotalTxt.Text = MixedTotalTxt.Text.Replace(",", String.Empty)
        End If
        If Form1.DecimalPlTextBox.Text = "5" Then
            MixedTotalTxt.Text = String.Format("{0:n5}", CDbl(MixedTotalTxt.Text))
            MixedTotalTxt.Text = MixedTotalTxt.Text.Replace(",", String.Empty)
        End If
    End Sub

    Private Sub MixedBtn_Click(sender As Object, e As EventArgs)

    End Sub
End Class
