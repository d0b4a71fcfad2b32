''' <summary>
''' The modal window MDIForm's TimerTimeOver shows after 11 minutes without a key: it says the time
''' is over, and OK closes it.
''' </summary>
Public Class frmTimeOver

    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        Me.Close()
    End Sub
End Class
