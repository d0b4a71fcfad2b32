''' <summary>
''' Handles its base class's Load event with a handler that runs no statements.
''' </summary>
Public Class frmRough

    Private Sub frmRough_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
