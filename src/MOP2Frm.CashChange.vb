' Recomputes the cash change on the form whenever the received amount is edited.
Imports System.Data.SqlClient

Partial Public Class MOP2Frm
    Inherits System.Windows.Forms.Form

    Private Sub MopCashReceiveAmtTxt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MopCashReceiveAmtTxt.TextChanged
        ' Val reads leading digits and gives 0 for non-numeric text, so receiving "100" against a
        ' bill of "85" shows 15.
        MopCashChangeAmtTxt.Text = Val(MopCashReceiveAmtTxt.Text) - Val(MopCashBillAmtTxt.Text)
    End Sub

    Private Sub MOPCashSaveBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
