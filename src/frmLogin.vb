Imports System.Data.OleDb

''' <summary>
''' The start: opens both connections, checks the user in tblUserMaster (one in the Recycle Bin,
''' DeleteMode Y, is refused) and opens MDIForm. Shown
''' again from MDIForm's "Log Off" and "Financial Year", where a good login closes the dialog.
''' A financial year code, when given, names the year's database file "Soft <code>.Accdb", as
''' Close Year makes it; when that file does not open, the login is refused and the program keeps
''' its database.
''' </summary>
Public Class frmLogin

    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        If txtUserCode.Text = "" Then
            MsgBox("Please enter User Code.")
            txtUserCode.Focus()
            Exit Sub
        End If
        Dim OldDbName As String = dbname
        If conSoftStart Is Nothing Then StartingConnection()
        Try
            Dim dbAdapter As New OleDbDataAdapter("select UserId, Password, Category from tblUserMaster where UserId = ? and Password = ? and (DeleteMode <> 'Y' or DeleteMode is null)", conSoftStart)
            dbAdapter.SelectCommand.Parameters.AddWithValue("?", txtUserCode.Text)
            dbAdapter.SelectCommand.Parameters.AddWithValue("?", txtPassword.Text)
            Dim dt As New DataTable
            dbAdapter.Fill(dt)
            If dt.Rows.Count = 0 Then
                MsgBox("Wrong User Code or Password.", MsgBoxStyle.Critical)
                txtPassword.Focus()
                Exit Sub
            End If
            dbname = "Soft"
            If txtYearCode.Text <> "" Then dbname = dbname & " " & txtYearCode.Text
            If Not StartingConnection1() Then
                dbname = OldDbName
                txtYearCode.Focus()
                Exit Sub
            End If
            UserId = dt.Rows(0).Item("UserId").ToString
            Password = dt.Rows(0).Item("Password").ToString
            UserCategory = dt.Rows(0).Item("Category").ToString
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        If MdiShow Then
            Me.Close()
        Else
            Me.Hide()
            AddHandler MDIForm.FormClosed, AddressOf MDIForm_FormClosed
            MDIForm.Show()
        End If
    End Sub

    ''' <summary>
    ''' The hidden login is the main form, so the program ends when MDIForm closes.
    ''' </summary>
    Private Sub MDIForm_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs)
        Me.Close()
    End Sub

    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        End
    End Sub
End Class
