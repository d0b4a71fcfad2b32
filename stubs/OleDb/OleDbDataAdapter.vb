' Stands in for System.Data.OleDb.OleDbDataAdapter of the Access database engine (ACE OLE DB):
' ADO.NET's own DbDataAdapter fills DataSets and DataTables through OleDbCommand, opening and
' closing a closed connection as OLE DB's adapter does.
Namespace Global.System.Data.OleDb
    Public Class OleDbDataAdapter
        Inherits Common.DbDataAdapter

        Public Sub New(Optional selectCommand As OleDbCommand = Nothing)
            Me.SelectCommand = selectCommand
        End Sub

        Public Sub New(selectCommandText As String, selectConnection As OleDbConnection)
            Me.New(New OleDbCommand(selectCommandText, selectConnection))
        End Sub

        Public Shadows Property SelectCommand As OleDbCommand
            Get
                Return CType(MyBase.SelectCommand, OleDbCommand)
            End Get
            Set(value As OleDbCommand)
                MyBase.SelectCommand = value
            End Set
        End Property
    End Class
End Namespace
