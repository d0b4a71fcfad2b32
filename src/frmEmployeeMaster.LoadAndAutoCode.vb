' The code reads the highest employee Id from tblEmployee through conSoft, shows it in txtEntryNo
' on load and loads that record. AutoCode builds the next Id by incrementing that Id's numeric
' part. DeleteMode marks a row as deleted after a Yes/No prompt and does not remove it. The
' methods share strQuery, and conSoft must already be open because ExecuteScalar is called on it
' directly.
Imports System.Data.OleDb
Imports System.Data.Common
Partial Public Class frmEmployeeMaster
    Inherits System.Windows.Forms.Form

    Private Function MaxId() As String
        Dim dbDataAdapter As OleDbDataAdapter
        Dim dbCommand As OleDbCommand
        Dim ds As New DataSet

        strQuery = "Select max(Id) from tblEmployee "
        dbCommand = New OleDbCommand(strQuery, conSoft)
        dbDataAdapter = New OleDbDataAdapter(dbCommand)
        dbDataAdapter.Fill(ds)
        ' ExecuteScalar runs twice here, and an empty table yields DBNull, which becomes an empty
        ' string.
        txtEntryNo.Text = IIf(IsDBNull(dbCommand.ExecuteScalar()), "", dbCommand.ExecuteScalar())
        dbDataAdapter.Dispose()
        ds.Dispose()
        dbCommand.Dispose()
        Return txtEntryNo.Text
    End Function

    Private Sub frmEmployeeMaster_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MaxId()
        ' Single quotes are doubled so an Id containing one stays inside the SQL literal.
        Call loadindividual("select * from tblEmployee where Id='" & Replace(txtEntryNo.Text, "'", "''") & "'")
        cmdSubmit.Enabled = False
        flagInsert = False

        gridView.Visible = False
        cmdClose.Visible = False
        cmdPrint.Visible = False
        GroupBox2.Visible = False
        lblMsg.Text = ""
        cboUpdate.TabStop = False
    End Sub

    Private Sub DeleteMode()
        Try
            Dim response As DialogResult = MessageBox.Show("Do you want to delete the record ?", "Soft", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If response = DialogResult.No Then
                Exit Sub
            End If
            Dim dateEdit As String = Now
            ' Only the Id is passed as a parameter, and the timestamp is inserted as the string
            ' form of Now.
            strQuery = "update tblEmployee set DeleteMode='Y',DateTime1='" & dateEdit & "' where Id=?  "
            dbSqlCommand = New OleDbCommand()
            dbSqlCommand.Connection = conSoft
            dbSqlCommand.CommandText = strQuery
            dbSqlCommand.CommandType = CommandType.Text
            dbSqlCommand.Parameters.AddWithValue("?", txtEntryNo.Text)
            dbSqlCommand.ExecuteNonQuery()
        Catch excp As Exception
            MsgBox(excp.Message)
        End Try

    End Sub
    Private Function AutoCode() As String
        Dim dbDataAdapter As OleDbDataAdapter
        Dim dbCommand As OleDbCommand
        Dim ds As New DataSet

        strQuery = "Select max(Id) from tblEmployee "
        dbCommand = New OleDbCommand(strQuery, conSoft)
        dbDataAdapter = New OleDbDataAdapter(dbCommand)
        dbDataAdapter.Fill(ds)
        Dim x As String = IIf(IsDBNull(dbCommand.ExecuteScalar()), "", dbCommand.ExecuteScalar())

        ' With no rows, numbering starts at E0000001.
        If x = "" Then
            var = "E0000001"
        Else
            var = x
            Dim a As String
            ' For "E0000041", Mid from position 2 gives "0000041", adding 1 gives 42, and
            ' formatting gives "E0000042".
            a = Mid(var, 2, var.Length)
            ' The suffix must be numeric for this implicit conversion to succeed.
            var = a + 1
            a = (Format(CInt(var), "0000000"))

            var = "E" & a

        End If

        dbDataAdapter.Dispose()
        ds.Dispose()
        dbCommand.Dispose()
        Return var
    End Function
End Class
