Partial Class ACRptSelector
    Inherits System.Windows.Forms.Form

End Class
