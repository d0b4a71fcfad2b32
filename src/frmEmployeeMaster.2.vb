Partial Public Class frmEmployeeMaster
    Inherits System.Windows.Forms.Form

End Class
