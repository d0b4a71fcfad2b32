''' <summary>
''' Adds a Remarks2 column to TBLSEMINALFLUIDMASTER when the update button is clicked, sending the
''' ALTER through getSQLResultSelf. That method runs any SQL text on the shared conSoft connection
''' and shared sqlCmd, and returns the filled table.
''' </summary>
Public Class frmUpdateNow

    Private Sub cmdUpdate_Click(sender As Object, e As EventArgs) Handles cmdUpdate.Click
        ' The success message appears only when the ALTER completes; otherwise the error is shown,
        ' for example when Remarks2 already exists.
        Try
            getSQLResultSelf("ALTER TABLE TBLSEMINALFLUIDMASTER ADD Remarks2 VARCHAR(255)", False)
            MsgBox("Update successfully.")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub cmdExit_Click(sender As Object, e As EventArgs) Handles cmdExit.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Public Function getSQLResultSelf(ByVal cmdSqlText As String, Optional ByVal initFlag As Boolean = False) As DataTable

        ' Only a Closed state triggers Open, and the connection is left open afterwards.
        If conSoft.State = ConnectionState.Closed Then
            conSoft.Open()
        End If

        dbDataTable = Nothing
        dbSqlAdapter = New System.Data.OleDb.OleDbDataAdapter
        dbDataTable = New DataTable

        sqlCmd.CommandType = CommandType.Text
        sqlCmd.CommandText = cmdSqlText

        ' Each call overwrites the shared sqlCmd's text and connection.
        dbSqlAdapter.SelectCommand = sqlCmd
        dbSqlAdapter.SelectCommand.Connection = conSoft
        ' Fill runs the statement; an ALTER returns no rows, so the table stays empty.
        dbSqlAdapter.Fill(dbDataTable)

        Return dbDataTable

    End Function

End Class
