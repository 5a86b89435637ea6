Partial Class UserAccountFrm
    Inherits System.Windows.Forms.Form

End Class
