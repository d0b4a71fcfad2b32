' Stands in for the host program Microsoft Word (Microsoft.Office.Interop.Word), made by
' CreateObject("Word.Application"): Documents.Open gives a Document for the file, and its PrintOut
' (a printer is a device) writes the file's name to standard output.
Namespace Global.Microsoft.Office.Interop.Word
    <Global.System.Runtime.InteropServices.ProgId("Word.Application")>
    Public Class Application
        Public ReadOnly Property Documents As New Documents
    End Class

    Public Class ApplicationClass
        Inherits Application
    End Class

    Public Class Documents
        Public Function Open(FileName As Object) As Document
            If Not IO.File.Exists(FileName) Then Throw New IO.FileNotFoundException("File not found", CStr(FileName))
            Return New Document With {.FullName = FileName}
        End Function
    End Class

    Public Class Document
        Public Property FullName As String

        Public Sub PrintOut()
            Console.WriteLine("Word: " & FullName)
        End Sub
    End Class

    Public Class DocumentClass
        Inherits Document
    End Class
End Namespace
