Option Strict Off
Option Explicit On
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Partial Public Class frmResultPublish

    ''' <summary>
    ''' Copies the database beside the executable under a fixed name, uploads that copy by FTP, then
    ''' reports success; an exception in copying or uploading skips the message.
    ''' </summary>
    Private Sub cmdResultPublish_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdResultPublish.Click
        Dim Source, dest As String
        ' dbname must be set before this handler runs.
        Source = Application.StartupPath & "\" & dbname & ".Accdb"
        dest = Application.StartupPath & "\"

        dest = dest & "\Result.mdb"
        ' The upload reads this copy, not the source file.
        FileCopy(Source, dest)


        Dim originalFile As String = Application.StartupPath & "\Result.mdb"

        Dim ftpRequest As Net.FtpWebRequest = Net.WebRequest.Create("ftp://www.school-site.example//httpdocs//Data//Result.mdb")
        ftpRequest.Credentials = New Net.NetworkCredential("ftpuser", "<FTP_PASSWORD>")
        ftpRequest.Method = Net.WebRequestMethods.Ftp.UploadFile
        ' Binary mode sends the database bytes unchanged.
        ftpRequest.UseBinary = True

        ' The whole file is held in memory and written in one call.
        Dim fileBytes As Byte() = System.IO.File.ReadAllBytes(originalFile)
        Using requestStream As System.IO.Stream = ftpRequest.GetRequestStream()
            requestStream.Write(fileBytes, 0, fileBytes.Length)
            requestStream.Close()
        End Using

        ' The upload is not confirmed until GetResponse returns.
        Using ftpResponse As Net.FtpWebResponse = ftpRequest.GetResponse()
            ftpResponse.Close()
        End Using
        MsgBox("Result Publish successfully.")
    End Sub
End Class
