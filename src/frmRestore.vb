''' <summary>
''' Lists the backups that MDIForm's Backup writes to the BackUp folder beside the program
''' ("dbname dd-MMM-yy HH-mm.Accdb"), copies the one chosen over the live database and reopens
''' the connections.
''' </summary>
Public Class frmRestore

    Private Sub frmRestore_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblMsg.Text = ""
        lstBackup.Items.Clear()
        If IO.Directory.Exists(Application.StartupPath & "\BackUp") Then
            For Each BackupFile As String In IO.Directory.GetFiles(Application.StartupPath & "\BackUp", dbname & " *.Accdb")
                lstBackup.Items.Add(IO.Path.GetFileNameWithoutExtension(BackupFile))
            Next
        End If
    End Sub

    Private Sub cmdRestore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRestore.Click
        If lstBackup.Text = "" Then
            MsgBox("Please select a backup.")
            lstBackup.Focus()
            Exit Sub
        End If
        Try
            ' Both connections may hold the live file, so both are closed for the copy and opened
            ' again on the same file afterwards.
            conSoft.Close()
            conSoftStart.Close()
            FileCopy(Application.StartupPath & "\BackUp\" & lstBackup.Text & ".Accdb", Application.StartupPath & "\" & dbname & ".Accdb")
            conSoftStart.Open()
            conSoft.Open()
            lblMsg.Text = "Restore successfully."
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
        Me.Dispose()
    End Sub
End Class
