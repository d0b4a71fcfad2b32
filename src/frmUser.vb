''' <summary>
''' User Master: adds, changes and deletes the users of tblUserMaster (UserId, UserName, Password,
''' Category), read by frmLogin and FrmUserAllow through conSoftStart. Delete only marks the user
''' DeleteMode='Y' with its time in dateTime1, so frmRecycleBin can restore it.
''' </summary>
Public Class frmUser
    ''' <summary>
    ''' Each ExecuteStart call replaces this shared command, so it only ever holds the last
    ''' statement run.
    ''' </summary>
    Dim dbSqlCommand As OleDb.OleDbCommand
    ''' <summary>
    ''' True only between CmdNew_Click and a successful Submit, where it makes Submit insert. Form
    ''' load, a successful Submit, GridClick and CmdUpdate_Click set it back to False, which makes
    ''' Submit update.
    ''' </summary>
    Dim flagInsert As Boolean = False
    ''' <summary>
    ''' Key of the user on screen. Update and delete match on this value, not on the text box. It is
    ''' set by loadindividual and by a successful insert.
    ''' </summary>
    Dim Id As String

    Private Sub frmUser_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Opens on the first user not marked deleted, by UserId order. Submit stays disabled until
        ' New or Update is pressed.
        loadindividual("select * from tblUserMaster where DeleteMode='N' order by UserId")
        cmdSubmit.Enabled = False
        flagInsert = False
        txtUserId.ReadOnly = True
        gridView.Visible = False
        cmdClose.Visible = False
        lblMsg.Text = ""
    End Sub

    ''' <summary>
    ''' Runs one statement on conSoftStart, the values filling its ? marks in order.
    ''' </summary>
    Private Sub ExecuteStart(ByVal strSql As String, ByVal ParamArray Values() As Object)
        ' Opens the shared connection only when it is closed, and leaves it open for later calls.
        If conSoftStart.State = ConnectionState.Closed Then conSoftStart.Open()
        dbSqlCommand = New OleDb.OleDbCommand(strSql, conSoftStart)
        For Each Value As Object In Values
            ' OleDb binds parameters by position, not by name, so Values must come in the order of
            ' the ? marks in strSql.
            dbSqlCommand.Parameters.AddWithValue("?", Value)
        Next
        dbSqlCommand.ExecuteNonQuery()
    End Sub

    Private Sub Submit()
        Try
            If flagInsert = True Then
                If txtUserId.Text = "" Then
                    MsgBox("Please enter User Id.")
                    txtUserId.Focus()
                    Exit Sub
                End If
                ' This count has no DeleteMode filter, so it also counts users marked deleted. An
                ' id still in the recycle bin therefore cannot be used again for a new user.
                Dim cmdCount As New OleDb.OleDbCommand("select count(UserId) from tblUserMaster where UserId = ?", conSoftStart)
                cmdCount.Parameters.AddWithValue("?", txtUserId.Text)
                If CInt(cmdCount.ExecuteScalar()) > 0 Then
                    MsgBox("User Id is already exists.")
                    txtUserId.Focus()
                    Exit Sub
                End If
                ' Password is bracketed because it is a reserved word in Jet SQL. DeleteMode 'N'
                ' makes the new user appear in every list here that filters on DeleteMode='N'.
                ExecuteStart("insert into tblUserMaster(UserId,UserName,[Password],Category,DeleteMode) values(?,?,?,?,'N')", _
                    txtUserId.Text, txtUserName.Text, txtPassword.Text, cboCategory.Text)
                ' Points Id at the new row, so a following Update or Delete acts on the user just
                ' saved.
                Id = txtUserId.Text
                lblMsg.Text = "Save Successfully."
            Else
                ' UserId is never changed here. The row is found by Id, and txtUserId stays
                ' read-only in update mode.
                ExecuteStart("update tblUserMaster set UserName=?,[Password]=?,Category=? where UserId=?", _
                    txtUserName.Text, txtPassword.Text, cboCategory.Text, Id)
                lblMsg.Text = "Update Successfully."
            End If
            ' These steps are reached only when the statement succeeds. After an error the catch
            ' leaves Submit enabled and flagInsert unchanged, so the user can correct the input
            ' and submit again.
            cmdNew.Enabled = True
            cmdUpdate.Enabled = True
            cmdDelete.Enabled = True
            cmdGrid.Enabled = True
            cmdSubmit.Enabled = False
            txtUserId.ReadOnly = True
            flagInsert = False
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub delete()
        Try
            Dim result As DialogResult = MessageBox.Show("Do you want to delete the record ?", "Soft", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If result = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If
            ' Assigning Now to a String turns it into text in the current culture's date format
            ' before it is stored in dateTime1.
            Dim mydate As String = Now
            ExecuteStart("update tblUserMaster set DeleteMode='Y',dateTime1=? where UserId=?", mydate, Id)
            lblMsg.Text = "Delete successfully."
            ' Reloads the first remaining user, which moves Id off the deleted row. If no users
            ' are left, the fields and Id are cleared.
            loadindividual("select * from tblUserMaster where DeleteMode='N' order by UserId")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the first row the query returns; with none, every field and Id are cleared.
    ''' </summary>
    Private Sub loadindividual(ByVal strsql As String, ByVal ParamArray Values() As Object)
        Try
            Dim ds As New DataSet
            Dim row As DataRow
            Dim da As New OleDb.OleDbDataAdapter(strsql, conSoftStart)
            For Each Value As Object In Values
                da.SelectCommand.Parameters.AddWithValue("?", Value)
            Next
            da.Fill(ds, "tblUserMaster")
            If ds.Tables("tblUserMaster").Rows.Count > 0 Then
                row = ds.Tables("tblUserMaster").Rows(0)
                ' Id follows whatever row is loaded, whether from form load, the grid or
                ' cboUpdate. Choosing a record therefore also changes what Update and Delete act
                ' on.
                Id = row("UserId").ToString
                txtUserId.Text = row("UserId").ToString
                txtUserName.Text = row("UserName").ToString
                txtPassword.Text = row("Password").ToString
                cboCategory.Text = row("Category").ToString
            Else
                Id = ""
                txtUserId.Text = ""
                txtUserName.Text = ""
                txtPassword.Text = ""
                cboCategory.Text = ""
            End If
            da.Dispose()
            ds.Dispose()
        Catch
            MsgBox(Err.Description)
        End Try
    End Sub

    Private Sub fillgrid()
        Try
            ' Only UserId, UserName and Category are fetched, so the grid never shows passwords.
            mytable = getSQLResultStart("select UserId,UserName,Category from tblUserMaster where DeleteMode='N' order by UserId", False)
            gridView.DataSource = mytable
            ' Empty, the list takes no focus: Mono's DataGrid fails entering a grid without rows.
            gridView.Enabled = mytable.Rows.Count > 0
            If mytable.Rows.Count > 0 Then
                ' The three widths apply in order to UserId, UserName and Category. They are set
                ' only when there are rows.
                SetGridColWidth(mytable, gridView, New Integer() {100, 170, 100}, "Ralridex")
                gridView.ReadOnly = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub GridClick()
        ' Skips the lookup when the grid has no rows, so CurrentRowIndex is never used to index an
        ' empty grid. Column 0 is UserId, following fillgrid's query.
        If gridView.VisibleRowCount > 0 Then
            loadindividual("select * from tblUserMaster where UserId=?", gridView(gridView.CurrentRowIndex, 0).ToString)
            flagInsert = False
        End If
    End Sub

    Private Sub CmdNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNew.Click
        cmdNew.Enabled = False
        cmdUpdate.Enabled = False
        cmdDelete.Enabled = False
        cmdGrid.Enabled = False
        cmdSubmit.Enabled = True
        flagInsert = True
        txtUserId.ReadOnly = False
        txtUserId.Text = ""
        txtUserName.Text = ""
        txtPassword.Text = ""
        ' A new user starts in the "User" category unless it is changed before Submit.
        cboCategory.Text = "User"
        lblMsg.Text = ""
        txtUserId.Focus()
    End Sub

    Private Sub CmdSubmit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSubmit.Click
        Submit()
    End Sub

    Private Sub CmdUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdate.Click
        ' Only the value "Y" allows editing. Update mode leaves txtUserId read-only, so the key
        ' cannot be changed.
        If UserUpdate = "Y" Then
            flagInsert = False
            cmdNew.Enabled = False
            cmdUpdate.Enabled = False
            cmdDelete.Enabled = False
            cmdGrid.Enabled = False
            cmdSubmit.Enabled = True
            lblMsg.Text = ""
            txtUserName.Focus()
        Else
            MsgBox("Sorry! You have not right for open this product.", MsgBoxStyle.Critical)
        End If
    End Sub

    Private Sub CmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        ' Only "Y" allows deleting. The confirmation and soft delete happen in delete().
        If UserDelete = "Y" Then
            delete()
        Else
            MsgBox("Sorry! You have not right for open this product.", MsgBoxStyle.Critical)
        End If
    End Sub

    Private Sub CmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub cmdGrid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrid.Click
        gridView.Visible = True
        cmdClose.Visible = True
        lblMsg.Text = ""
        fillgrid()
    End Sub

    Private Sub gridView_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles gridView.Click
        GridClick()
    End Sub

    ''' <summary>
    ''' Handling CurrentCellChanged as well as Click means moving through the grid with the keyboard
    ''' also loads the user.
    ''' </summary>
    Private Sub gridView_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles gridView.CurrentCellChanged
        GridClick()
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        gridView.Visible = False
        cmdClose.Visible = False
    End Sub

    Private Sub cboUpdate_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboUpdate.GotFocus
        ' The list is refilled each time the box gets focus, so users added or deleted since the
        ' last time show up correctly.
        FillCombo2(cboUpdate, conSoftStart, "select UserId from tblUserMaster where DeleteMode='N' order by UserId ", "UserId", "")
        cboUpdate.DroppedDown = True
    End Sub

    Private Sub cboUpdate_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboUpdate.SelectedIndexChanged
        ' Loads the chosen user by UserId. This query does not filter DeleteMode, but the list
        ' itself holds only users that are not deleted.
        loadindividual("select * from tblUserMaster where UserId=?", cboUpdate.Text)
    End Sub
End Class
