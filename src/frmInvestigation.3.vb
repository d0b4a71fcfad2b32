Partial Public Class frmInvestigation
    Inherits System.Windows.Forms.Form

End Class
