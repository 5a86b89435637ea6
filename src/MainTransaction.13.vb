Partial Public Class MainTransaction
    Inherits System.Windows.Forms.Form

    Private Sub ExtraAccBtn_TextChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub Label12_Click(sender As Object, e As EventArgs) Handles Label12.Click

    End Sub

    Private Sub ValueTxt_TextChanged(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Presets a minus Discount entry and focuses the amount box; the amount is left for the user
    ''' to type.
    ''' </summary>
    Private Sub DiscountBtn_Click_1(sender As Object, e As EventArgs) Handles DiscountBtn.Click
        LedgerHeadCmbo.Text = "Discount"
        PlMinCmbo.Text = "-"
        ExAccAmtTxt.Focus()
    End Sub

    ''' <summary>
    ''' Same as Discount but under Round Off; any amount already typed is kept, not cleared.
    ''' </summary>
    Private Sub RoundOffBtn_Click(sender As Object, e As EventArgs) Handles RoundOffBtn.Click
        LedgerHeadCmbo.Text = "Round Off"
        PlMinCmbo.Text = "-"
        ExAccAmtTxt.Focus()
    End Sub

    Private Sub btnThrow_Click(sender As Object, e As EventArgs)

    End Sub

End Class
