' Stands in for the Windows Script Host's Scripting.FileSystemObject, made by
' CreateObject("Scripting.FileSystemObject"): GetFile gives a File whose Delete deletes the real
' file; GetFile raises "File not found" for a missing one.
Namespace Global.Scripting
    <Runtime.InteropServices.ProgId("Scripting.FileSystemObject")>
    Public Class FileSystemObject
        Public Function GetFile(FilePath As String) As File
            If Not IO.File.Exists(FilePath) Then Throw New IO.FileNotFoundException("File not found", FilePath)
            Return New File With {.Path = FilePath}
        End Function
    End Class

    Public Class File
        Public Property Path As String

        Public Sub Delete()
            IO.File.Delete(Path)
        End Sub
    End Class
End Namespace
