' Sets up the shared OLE DB connections to the Soft.Accdb Access database. StartingConnection
' chooses the database folder, which is local or taken from a file, and opens conSoftStart.
' StartingConnection1 then opens conSoft on the same path for the form routines. Both report
' failures by message box rather than by raising them.
Imports System.IO

Module ModConnectivity
    Public apppath As String = Application.StartupPath
    Public conSoft As OleDb.OleDbConnection
    Public conSoftStart As OleDb.OleDbConnection
    Public coffeeshop As OleDb.OleDbConnection

    Public createdBy As String
    Public CreatedOn As Date
    Public objStreamReader As StreamReader
    Public objStreamReader2 As StreamReader
    Public strLine As String
    Public SoftType, NewDbName As String

    ''' <summary>
    ''' Only the first line of each text file is read, and both readers are closed in Finally even
    ''' when opening fails; the function returns no value.
    ''' </summary>
    Function StartingConnection()
        Try
            objStreamReader = New StreamReader(apppath & "\DbPath.txt")
            objStreamReader2 = New StreamReader(apppath & "\User.txt")
            strLine = objStreamReader.ReadLine()
            SoftType = objStreamReader2.ReadLine
            ' Only the exact line "Multi" makes apppath the folder named in DbPath.txt, and this
            ' change stays in effect for later connection calls.
            If SoftType = "Multi" Then
                apppath = strLine
            End If
            dbname = "Soft"
            conSoftStart = New OleDb.OleDbConnection
            conSoftStart.ConnectionString = "Provider=Microsoft.ACE.OLEDB.12.0;" & _
                "Jet OLEDB:Database Password='DB_PASSWORD';" & _
                                  "Data Source=" & apppath & "\" & dbname & ".Accdb"
            conSoftStart.Open()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If objStreamReader IsNot Nothing Then objStreamReader.Close()
            If objStreamReader2 IsNot Nothing Then objStreamReader2.Close()
        End Try
    End Function
    ''' <summary>
    ''' This must run after StartingConnection, which sets apppath and dbname. The dues and
    ''' stock routines use conSoft. conSoft becomes the new connection only when it opens, and
    ''' the result says whether it did.
    ''' </summary>
    Function StartingConnection1()
        Try
            Dim NewConSoft As New OleDb.OleDbConnection
            NewConSoft.ConnectionString = "Provider=Microsoft.ACE.OLEDB.12.0;" & _
              "Jet OLEDB:Database Password='DB_PASSWORD';" & _
                                "Data Source=" & apppath & "\" & dbname & ".Accdb"
            NewConSoft.Open()
            conSoft = NewConSoft
            Return True
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try

    End Function
End Module
