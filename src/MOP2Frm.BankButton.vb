Partial Public Class MOP2Frm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Has the EventHandler signature, so AddHandler can attach it to a Click event.
    ''' </summary>
    Private Sub MOPBankBtn_Click(sender As Object, e As EventArgs)

    End Sub
End Class
