' Stands in for JRO (Microsoft Jet and Replication Objects): JetEngine.CompactDatabase compacts
' the SQLite file that stands for the Access database into the destination file (VACUUM INTO).
Namespace Global.JRO
    Public Class JetEngine
        Public Sub CompactDatabase(SourceConnection As String, Destconnection As String)
            Using src As New Global.System.Data.OleDb.OleDbConnection(SourceConnection)
                src.Open()
                Dim c As New Mono.Data.Sqlite.SqliteCommand("VACUUM INTO @d", src.Cn)
                c.Parameters.AddWithValue("@d", New Global.System.Data.OleDb.OleDbConnection(Destconnection).DataSource)
                c.ExecuteNonQuery()
            End Using
        End Sub
    End Class
End Namespace
