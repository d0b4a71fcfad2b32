Imports System.Data
Imports System.Data.OleDb

Public Class frmSql
    Dim strQuery As String
    Dim strQuery1 As String
    Dim strQuery2 As String
    Dim AcGroupId As String
    Dim rowcounter As Integer
    Dim mytable As DataTable
    Dim mytable1 As DataTable
    Dim mytable2 As DataTable
    Dim mytable3 As DataTable
    Dim var As String
    Dim PaidAmount As Decimal
    Dim TotalPaid As Decimal
    Dim dbSqlCommand As OleDbCommand
    Dim AccountNo As String, AccountName As String, InvNo As String, Dated As String, PaybleAmount As String
    Dim CurrBalance As Integer

    Private Sub frmSql_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblMsg.Text = ""
        cboGroup.Text = "Update"
        cboGroup.Items.Add("Update")
        cboGroup.Items.Add("Delete")
        txtQuery.Focus()
    End Sub

    ''' <summary>
    ''' An empty query box does nothing; otherwise the text goes to getSQLResult with False and the
    ''' message is set once that call returns.
    ''' </summary>
    Private Sub cmdSubmit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSubmit.Click
        If Not txtQuery.Text = "" Then
            getSQLResult(txtQuery.Text, False)
            lblMsg.Text = "Submit  Successfully."
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Clearing the message on focus means a status from an earlier submit vanishes once the user
    ''' returns to the button or the query box.
    ''' </summary>
    Private Sub cmdSubmit_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSubmit.GotFocus
        lblMsg.Text = ""
    End Sub

    Private Sub cboGroup_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboGroup.GotFocus
        cboGroup.DroppedDown = True
    End Sub

    ''' <summary>
    ''' Enter moves focus from the combo to the query box and then on to the submit button, so the
    ''' form can be worked from the keyboard.
    ''' </summary>
    Private Sub cboGroup_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboGroup.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtQuery.Focus()
        End If
    End Sub

    Private Sub txtQuery_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtQuery.GotFocus
        lblMsg.Text = ""
    End Sub
    Private Sub txtQuery_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtQuery.KeyDown
        If e.KeyCode = Keys.Enter Then
            cmdSubmit.Focus()
        End If
    End Sub
    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' Rewrites every PurNo in tblPurchaseDetails by replacing its first character with "I", one
    ''' row at a time.
    ''' </summary>
    Private Sub fillUpdate()

        Dim rowscount As Integer
        Dim rows As Integer
        Dim strOld As String
        Dim strNew As String
        Dim strnew1 As String

        Try

            strQuery = "Select PurNo from tblPurchaseDetails  "
            Dim mySelectCmd = New OleDbCommand
            mytable2 = Nothing
            Dim myDataAdapter = New OleDbDataAdapter
            mytable2 = New DataTable
            mySelectCmd.CommandType = CommandType.Text
            mySelectCmd.CommandText = strQuery
            myDataAdapter.SelectCommand = mySelectCmd
            myDataAdapter.SelectCommand.Connection = conSoft
            ' Fill manages the connection on its own, so conSoft may still be closed afterwards;
            ' that is why it is checked before each update.
            myDataAdapter.Fill(mytable2)
            rowscount = mytable2.Rows.Count
            For rows = 0 To rowscount - 1
                strOld = mytable2.Rows(rows).Item(0).ToString()
                ' Mid is 1-based and keeps everything from the second character on, so "P0012"
                ' gives "0012" and then "I0012"; an empty PurNo becomes just "I".
                strnew1 = Mid(strOld, 2, strOld.Length)

                strNew = "I" & strnew1
                strQuery = "Update tblPurchaseDetails set PurNo=?  where PurNo=? "
                If conSoft.State = ConnectionState.Closed Then
                    conSoft.Open()
                End If
                dbSqlCommand = New OleDbCommand
                dbSqlCommand.Connection = conSoft
                dbSqlCommand.CommandText = strQuery
                dbSqlCommand.CommandType = CommandType.Text
                ' OleDb binds ? placeholders by position and ignores these names, so the new value
                ' must be added before the old one.
                dbSqlCommand.Parameters.AddWithValue("@NewPurNo", strNew)
                dbSqlCommand.Parameters.AddWithValue("@OldPurNo", strOld)
                ' A value shared by several rows changes them all in one pass, so the loop's later
                ' visits to it match nothing; any failure stops the loop at the catch and leaves
                ' earlier rows already updated.
                dbSqlCommand.ExecuteNonQuery()
            Next

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
