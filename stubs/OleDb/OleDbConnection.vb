' Stands in for System.Data.OleDb.OleDbConnection of the Access database engine (ACE OLE DB):
' the .Accdb file that Data Source names is an SQLite file, opened through Mono.Data.Sqlite.
' Backslashes in the path become slashes; the password is ignored.
Namespace Global.System.Data.OleDb
    Public Class OleDbConnection
        Inherits Common.DbConnection

        Friend Cn As New Mono.Data.Sqlite.SqliteConnection
        Private DateCols As Dictionary(Of String, HashSet(Of String))

        Public Sub New(Optional connectionString As String = "")
            Me.ConnectionString = connectionString
        End Sub

        Public Overrides Property ConnectionString As String
        Public Overrides ReadOnly Property Database As String = ""
        Public Overrides ReadOnly Property ServerVersion As String = ""

        Public Overrides ReadOnly Property DataSource As String
            Get
                Dim b As New Common.DbConnectionStringBuilder With {.ConnectionString = ConnectionString}
                Return CStr(b("Data Source")).Replace("|DataDirectory|", AppDomain.CurrentDomain.BaseDirectory).Replace("\", "/")
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return Cn.State
            End Get
        End Property

        ' Like Access, a missing file is an error rather than a new database.
        Public Overrides Sub Open()
            Cn.ConnectionString = "Data Source=" & DataSource & ";FailIfMissing=True"
            Cn.Open()
            DateCols = Nothing
        End Sub

        Public Overrides Sub Close()
            Cn.Close()
        End Sub

        Public Overrides Sub ChangeDatabase(databaseName As String)
        End Sub

        Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As Common.DbTransaction
            Return Cn.BeginTransaction()
        End Function

        Protected Overrides Function CreateDbCommand() As Common.DbCommand
            Return New OleDbCommand("", Me)
        End Function

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then Cn.Dispose()
            MyBase.Dispose(disposing)
        End Sub

        ''' <summary>The Date/Time columns of each table and saved query (view), read once per Open.</summary>
        Friend Function DateColumns() As Dictionary(Of String, HashSet(Of String))
            If DateCols Is Nothing Then
                DateCols = New Dictionary(Of String, HashSet(Of String))(StringComparer.OrdinalIgnoreCase)
                Using r = New Mono.Data.Sqlite.SqliteCommand("select m.name, p.name from sqlite_master m, pragma_table_info(m.name) p where p.type like 'DATE%'", Cn).ExecuteReader()
                    While r.Read()
                        If Not DateCols.ContainsKey(r.GetString(0)) Then DateCols(r.GetString(0)) = New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
                        DateCols(r.GetString(0)).Add(r.GetString(1))
                    End While
                End Using
            End If
            Return DateCols
        End Function
    End Class
End Namespace
