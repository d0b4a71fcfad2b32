' Stands in for System.Data.OleDb's parameters (OleDbParameter, OleDbParameterCollection,
' OleDbType) and for OleDbTransaction and OleDbCommandBuilder, which the program only declares.
' As in OLE DB, parameters bind by position; their names are not used.
Namespace Global.System.Data.OleDb
    Public Class OleDbParameter
        Public Property ParameterName As String
        Public Property Value As Object

        Public Sub New(name As String, value As Object)
            ParameterName = name
            Me.Value = value
        End Sub

        Public Sub New(name As String, dataType As OleDbType, size As Integer, sourceColumn As String)
            ParameterName = name
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Inherits List(Of OleDbParameter)

        Public Function AddWithValue(parameterName As String, value As Object) As OleDbParameter
            AddWithValue = New OleDbParameter(parameterName, value)
            Add(AddWithValue)
        End Function

        Default Public Overloads ReadOnly Property Item(parameterName As String) As OleDbParameter
            Get
                Return Find(Function(p) p.ParameterName = parameterName)
            End Get
        End Property
    End Class

    Public Enum OleDbType
        VarBinary = 204
    End Enum

    Public Class OleDbTransaction
    End Class

    Public Class OleDbCommandBuilder
    End Class
End Namespace
