Partial Class frmPurchase
    Inherits System.Windows.Forms.Form

    Private Sub cboVat_Disposed(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub
End Class
