' Stands in for System.Data.OleDb.OleDbCommand of the Access database engine (ACE OLE DB):
' runs the program's Jet SQL on SQLite through Mono.Data.Sqlite, translating what differs:
' #date# literals, Delete * from, ? and @name parameters bound in order, column names that
' start with a digit, and date text written to or compared with a Date/Time column.
Namespace Global.System.Data.OleDb
    Public Class OleDbCommand
        Inherits Common.DbCommand

        Private Con As OleDbConnection
        Public Shadows ReadOnly Property Parameters As New OleDbParameterCollection

        Public Sub New(Optional cmdText As String = "", Optional connection As OleDbConnection = Nothing)
            CommandText = cmdText
            Con = connection
        End Sub

        Public Overrides Property CommandText As String
        Public Overrides Property CommandTimeout As Integer
        Public Overrides Property CommandType As CommandType
        Public Overrides Property DesignTimeVisible As Boolean
        Public Overrides Property UpdatedRowSource As UpdateRowSource
        Protected Overrides Property DbTransaction As Common.DbTransaction

        Protected Overrides Property DbConnection As Common.DbConnection
            Get
                Return Con
            End Get
            Set(value As Common.DbConnection)
                Con = value
            End Set
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As Common.DbParameterCollection
            Get
                Return Nothing
            End Get
        End Property

        Public Overrides Sub Cancel()
        End Sub

        Public Overrides Sub Prepare()
        End Sub

        Protected Overrides Function CreateDbParameter() As Common.DbParameter
            Throw New NotSupportedException()
        End Function

        Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As Common.DbDataReader
            Return Sqlite().ExecuteReader(behavior)
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Return Sqlite().ExecuteNonQuery()
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Return Sqlite().ExecuteScalar()
        End Function

        ''' <summary>
        ''' The SQLite command for CommandText. A value is taken as a date where it is a #date#
        ''' literal, or text or a parameter compared with (=, &lt;, &gt;=, ...) or inserted into a
        ''' Date/Time column of a table the statement names; it is stored as 'yyyy-MM-dd HH:mm:ss'.
        ''' </summary>
        Private Function Sqlite() As Mono.Data.Sqlite.SqliteCommand
            Dim c As New Mono.Data.Sqlite.SqliteCommand("", Con.Cn)
            Dim tk As New List(Of String), ws As New List(Of String), dc As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase), sql As New List(Of String)
            Dim name = Function(s As String) s.Trim("["c, "]"c, "`"c), dates = Con.DateColumns()
            For Each m As Text.RegularExpressions.Match In Text.RegularExpressions.Regex.Matches(CommandText, "(\s*)('(?:[^']|'')*'|#[^#]*#|\[[^\]]*\]|`[^`]*`|@?\w+(?:\.\d+)?|[<>=]+|\S)")
                ws.Add(m.Groups(1).Value)
                tk.Add(m.Groups(2).Value)
                If dates.ContainsKey(name(m.Groups(2).Value)) Then dc.UnionWith(dates(name(m.Groups(2).Value)))
            Next
            Dim mode = 0, depth = 0, idx = 0, cols As New List(Of String), limit = ""
            For i = 0 To tk.Count - 1
                Dim t = tk(i), p = If(i > 0, tk(i - 1).ToLower(), ""), nx = If(i + 1 < tk.Count, tk(i + 1), "")
                Dim isDate = i > 1 AndAlso "<>=".Contains(p(0)) AndAlso dc.Contains(name(tk(i - 2))) OrElse
                    mode = 2 AndAlso depth = 1 AndAlso idx < cols.Count AndAlso dc.Contains(cols(idx))
                If t = "(" Then
                    depth += 1
                    If p = "values" Then mode = 2 : idx = 0
                    If i > 1 AndAlso tk(i - 2).ToLower() = "into" Then mode = 1 : cols.Clear()
                ElseIf t = ")" Then
                    depth -= 1
                    If mode = 1 Then mode = 0
                ElseIf t = "," Then
                    If mode = 2 AndAlso depth = 1 Then idx += 1
                ElseIf mode = 1 Then
                    cols.Add(name(t))
                End If
                If t = "*" AndAlso p = "delete" Then Continue For
                If t.ToLower() = "top" AndAlso p = "select" AndAlso IsNumeric(nx) Then Continue For
                If p = "top" AndAlso i > 1 AndAlso tk(i - 2).ToLower() = "select" AndAlso IsNumeric(t) Then limit = " limit " & t : Continue For
                If t.ToLower() = "len" AndAlso nx = "(" Then t = "length"
                If Text.RegularExpressions.Regex.IsMatch(t, "^\d+[A-Za-z_]\w*$") OrElse IsNumeric(t) AndAlso (mode = 1 OrElse nx = "=" AndAlso (p = "set" OrElse p = ",")) Then
                    t = "[" & t & "]"
                ElseIf t.StartsWith("#") Then
                    t = "'" & IsoDate(t.Trim("#"c), True) & "'"
                ElseIf t.StartsWith("'") AndAlso isDate Then
                    t = "'" & IsoDate(t.Substring(1, t.Length - 2).Replace("''", "'"), False) & "'"
                ElseIf t = "?" OrElse t.StartsWith("@") Then
                    If c.Parameters.Count >= Parameters.Count Then Throw New InvalidOperationException("No value given for one or more required parameters.")
                    Dim v = Parameters(c.Parameters.Count).Value
                    If TypeOf v Is Date OrElse isDate AndAlso TypeOf v Is String Then v = IsoDate(CStr(v), False)
                    t = "@p" & c.Parameters.Count
                    c.Parameters.AddWithValue(t, v)
                End If
                sql.Add(ws(i) & t)
            Next
            c.CommandText = String.Concat(sql) & limit
            Return c
        End Function

        ''' <summary>Date text as SQLite's Date/Time text. A #literal# is read month first, as Jet does; text in
        ''' the system's date format first; both also as day/month/year.</summary>
        Private Shared Function IsoDate(s As String, literal As Boolean) As String
            Dim d As Date, ci = {Globalization.CultureInfo.CurrentCulture, Globalization.CultureInfo.InvariantCulture}
            If literal Then Array.Reverse(ci)
            If Not (Date.TryParse(s, ci(0), 0, d) OrElse Date.TryParse(s, ci(1), 0, d) OrElse
                    Date.TryParseExact(s.Trim(), {"d/M/yyyy", "d/M/yy", "d/M/yyyy H:mm:ss"}, ci(1), 0, d)) Then
                Throw New InvalidOperationException("Data type mismatch in criteria expression.")
            End If
            Return d.ToString("yyyy-MM-dd HH:mm:ss", Globalization.CultureInfo.InvariantCulture)
        End Function
    End Class
End Namespace
