' The bill-wise settlement window that the receipt/payment screen and the returns open (Bill Wise Settlement): the
' settlement code of BillWiseRpt, with the party, the amount and the Add/Delete Settlement buttons in reach.
Public Class BillSettleFrm

    ' A return hands over its party; the voucher screens set the voucher after Show, so it is read here.
    Private Sub SetVcTxt_TextChanged(sender As Object, e As EventArgs) Handles SetVcTxt.TextChanged
        If SetVcTxt.Text = "Sales Return" Or SetVcTxt.Text = "Purchase Return" Then
            LedgerTxt.Text = MainTransaction.PartyMain.Text
        End If
    End Sub

    ' The party's bills are listed again as on opening (Timer1_Tick) whenever another party is chosen.
    Private Sub LedgerTxt_SelectedIndexChanged(sender As Object, e As EventArgs) Handles LedgerTxt.SelectedIndexChanged
        Timer1.Enabled = True
    End Sub
End Class
