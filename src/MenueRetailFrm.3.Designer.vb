Partial Class MenueRetailFrm
    Inherits System.Windows.Forms.Form

End Class
