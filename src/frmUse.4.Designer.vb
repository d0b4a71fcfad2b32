Partial Class frmUse
    Inherits System.Windows.Forms.Form

End Class
