Public Class frmUpdateNow

    Private Sub cmdUpdate_Click(sender As Object, e As EventArgs) Handles cmdUpdate.Click
        ' Errors are skipped, so the message below appears even when the ALTER fails or Remarks2
        ' already exists.
        On Error Resume Next

        getSQLResultSelf("ALTER TABLE TBLSEMINALFLUIDMASTER ADD Remarks2 VARCHAR(255)", False)
        MsgBox("Update successfully.")

    End Sub

    Private Sub cmdExit_Click(sender As Object, e As EventArgs) Handles cmdExit.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Public Function getSQLResultSelf(ByVal cmdSqlText As String, Optional ByVal initFlag As Boolean = False) As DataTable
        On Error Resume Next

        If conSoft.State = ConnectionState.Closed Then
            conSoft.Open()
        End If

        dbDataTable = Nothing
        dbSqlAdapter = New System.Data.OleDb.OleDbDataAdapter
        dbDataTable = New DataTable

        sqlCmd.CommandType = CommandType.Text
        sqlCmd.CommandText = cmdSqlText

        dbSqlAdapter.SelectCommand = sqlCmd
        dbSqlAdapter.SelectCommand.Connection = conSoft
        ' Fill also runs statements that return no rows, such as ALTER, and then yields an empty
        ' table.
        dbSqlAdapter.Fill(dbDataTable)

        Return dbDataTable

    End Function

End Class
