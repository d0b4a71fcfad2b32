''' <summary>
''' Takes a backup as MDIForm's Backup does (BackUp folder beside the program, "dbname dd-MMM-yy
''' HH-mm.Accdb") and mails it, attached, through SMTP. Mail.txt beside DbPath.txt holds the
''' settings, one a line: mail server, port, the sender's address, the company's address.
''' </summary>
Public Class frmBackupEmail

    Private Sub frmBackupEmail_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblMsg.Text = ""
    End Sub

    Private Sub cmdSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSend.Click
        Try
            Dim MailSetting() As String = IO.File.ReadAllLines(apppath & "\Mail.txt")
            Dim BackupFile As String = Application.StartupPath & "\BackUp\" & dbname & " " & Format(Now, "dd-MMM-yy HH-mm") & ".Accdb"
            FileCopy(Application.StartupPath & "\" & dbname & ".Accdb", BackupFile)
            Using Mail As New System.Net.Mail.MailMessage(MailSetting(2), MailSetting(3), "Backup " & IO.Path.GetFileNameWithoutExtension(BackupFile), "The backup of the database is attached."), Attached As New System.Net.Mail.Attachment(BackupFile), Smtp As New System.Net.Mail.SmtpClient(MailSetting(0), CInt(MailSetting(1)))
                Mail.Attachments.Add(Attached)
                Smtp.Send(Mail)
            End Using
            lblMsg.Text = "Backup mailed successfully."
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
        Me.Dispose()
    End Sub
End Class
