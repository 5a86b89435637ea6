Partial Class AccRptSmart
    Inherits System.Windows.Forms.Form

End Class
