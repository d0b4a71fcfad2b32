' Keeps account records in tblAccountMaster through a form that shows one account at a time and
' lets the user add, edit, delete and browse accounts in a grid. On load, MaxCode puts the highest
' Id into txtAccountNo and loadindividual shows that record. New and Update only enable cmdSubmit
' and set flagInsert. Submit then runs an insert or an update depending on that flag, and cmdOut2
' cancels the pending action. GroupId is shared state: loadindividual and loadGroup fill it, and
' Submit writes it, so picking a group in cboGroup is what sets the stored group key.
Imports System.Data.OleDb
Public Class frmAccountMaster2
    ''' <summary>
    ''' Row index of the last grid row the user picked, set in GridClick.
    ''' </summary>
    Dim rowcounter As Integer
    ''' <summary>
    ''' Working value for AutoCode while it builds the next account code; MaxCode returns it
    ''' unchanged.
    ''' </summary>
    Dim var As String
    Dim dbSqlCommand As OleDbCommand
    ''' <summary>
    ''' True only between New and a successful Submit or cmdOut2. Submit inserts when it is True and
    ''' updates otherwise.
    ''' </summary>
    Dim flagInsert As Boolean = False
    Dim FullPaid As String
    Dim DuplicateValue As Decimal
    Dim Id As String
    ''' <summary>
    ''' Group key that goes with the text in cboGroup; it is kept in step by loadindividual,
    ''' loadGroup and CmdNew_Click.
    ''' </summary>
    Dim GroupId As String

    Private Sub frmAccountMaster2_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' MaxCode must run first: loadindividual looks up whatever Id is in txtAccountNo, so the
        ' form opens on the highest Id, or with empty fields if the table has no rows.
        MaxCode()
        loadindividual("SELECT * FROM tblAccountMaster where Id ='" & Replace(txtAccountNo.Text, "'", "''") & "'")
        cmdSubmit.Enabled = False
        flagInsert = False
        gridView.Visible = False
        cmdClose.Visible = False
        cmdPrint.Visible = False
        GroupBox2.Visible = False
        lblMsg.Text = ""
    End Sub

    Private Sub DeleteMode()
        ' Soft delete: marks the row DeleteMode='Y' with a timestamp instead of removing it, so it
        ' drops out of the grid and cboUpdate lists, which both filter on DeleteMode='N'. It keys
        ' on the Id field, not on txtAccountNo.
        Try
            Dim confirm As DialogResult
            Dim dat As String
            confirm = MessageBox.Show("Do you want to delete the record ?", "Soft", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If confirm = DialogResult.No Then
                Exit Sub
            End If
            dat = Now
            strQuery = "update tblAccountMaster set DeleteMode='Y',DateTime1=? where Id=?"
            dbSqlCommand = New OleDbCommand
            dbSqlCommand.Connection = conSoft
            dbSqlCommand.CommandText = strQuery
            dbSqlCommand.CommandType = CommandType.Text
            ' OleDb matches ? placeholders by position, not by name, so these two AddWithValue
            ' calls must stay in the order DateTime1, Id.
            dbSqlCommand.Parameters.AddWithValue("@DateTime1", dat)
            dbSqlCommand.Parameters.AddWithValue("@Id", If(Id, ""))
            dbSqlCommand.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Function AutoCode() As String
        strQuery = "Select max(Id) from tblAccountMaster "
        Dim ds As New DataSet
        Dim dbCommand As New OleDbCommand(strQuery, conSoft)
        Dim dbAdapter As New OleDbDataAdapter(dbCommand)
        Dim getSerial As String

        dbAdapter.Fill(ds)
        ' Max returns Null on an empty table, which becomes "" here and selects the starting code
        ' below.
        getSerial = IIf(IsDBNull(dbCommand.ExecuteScalar()), "", dbCommand.ExecuteScalar())
        If getSerial = "" Then
            var = "A00001"
        Else
            var = getSerial
            ' Example: max Id "A00041" gives Mid "00041"; adding 1 converts it to the number 42,
            ' and Format pads it back to "00042", so the result is "A00042". On an empty table the
            ' result is "A00001".
            Dim maxSerial As String = Mid(var, 2, var.Length)
            var = maxSerial + 1
            Dim zeroAdd As String = Format(CInt(var), "00000")
            var = "A" & zeroAdd
        End If
        dbAdapter.Dispose()
        ds.Dispose()
        dbCommand.Dispose()
        Return var
    End Function
    Private Function MaxCode() As String
        strQuery = "Select max(Id) from tblAccountMaster "
        Dim ds As New DataSet
        Dim dbCommand As New OleDbCommand(strQuery, conSoft)
        Dim dbAdapter As New OleDbDataAdapter(dbCommand)
        dbAdapter.Fill(ds)
        ' Shows the highest Id, or "" when the table is empty. Load and delete rely on this value
        ' to pick which record to show next.
        txtAccountNo.Text = IIf(IsDBNull(dbCommand.ExecuteScalar()), "", dbCommand.ExecuteScalar())
        dbAdapter.Dispose()
        ds.Dispose()
        dbCommand.Dispose()
        Return var
    End Function

    Private Sub Submit()
        Try

            If txtName.Text = "" Then
                MsgBox("Please enter Account Name.")
                txtName.Focus()
                Exit Sub
            End If
            If flagInsert = True Then
                ' The duplicate-name check runs only for inserts, so an update can save a name
                ' that another account already uses.
                If isidexist("select count(Name) from tblAccountMaster where  Name = '" & Replace(txtName.Text, "'", "''") & "' ") Then
                    MsgBox("Name is already exists.")
                    txtName.Focus()
                    Exit Sub
                End If
                strQuery = "insert into tblAccountMaster(UserIdNew,Id,Name,GroupId,Groupp) values(?,?,?,?,?)"
            Else
                If flagInsert = False Then
                    strQuery = "update tblAccountMaster set Name=?,GroupId=?,Groupp=? where Id=?"
                Else
                    MsgBox("Invalid Update")
                End If
            End If
            ' Reopens the shared connection if it is closed, before the command runs.
            If conSoft.State = ConnectionState.Closed Then
                conSoft.Open()
            End If
            dbSqlCommand = New OleDbCommand
            dbSqlCommand.Connection = conSoft
            dbSqlCommand.CommandText = strQuery
            dbSqlCommand.CommandType = CommandType.Text
            ' The AddWithValue order in each branch must match the order of the ? marks in the
            ' query chosen above. Id comes first for the insert and last for the update, matching
            ' its WHERE clause.
            If flagInsert = True Then
                dbSqlCommand.Parameters.AddWithValue("@UserIdNew", If(UserId, ""))
                dbSqlCommand.Parameters.AddWithValue("@Id", txtAccountNo.Text)
                dbSqlCommand.Parameters.AddWithValue("@Name", txtName.Text)
                dbSqlCommand.Parameters.AddWithValue("@GroupId", If(GroupId, ""))
                dbSqlCommand.Parameters.AddWithValue("@Groupp", cboGroup.Text)
            Else
                dbSqlCommand.Parameters.AddWithValue("@Name", txtName.Text)
                dbSqlCommand.Parameters.AddWithValue("@GroupId", If(GroupId, ""))
                dbSqlCommand.Parameters.AddWithValue("@Groupp", cboGroup.Text)
                dbSqlCommand.Parameters.AddWithValue("@Id", txtAccountNo.Text)
            End If
            dbSqlCommand.ExecuteNonQuery()
            ' After a successful save, the buttons go back to browse state: cmdSubmit is disabled
            ' until New or Update is pressed again.
            cmdNew.Enabled = True
            cmdUpdate.Enabled = True
            cmdDelete.Enabled = True
            cmdExit.Enabled = True
            cmdGrid.Enabled = True
            cmdSubmit.Enabled = False
            gridView.Visible = False
            cmdClose.Visible = False
            If flagInsert = True Then
                lblMsg.Text = "Save Successfully."
                cmdNew.Focus()
            Else
                lblMsg.Text = "Update Successfully."
                cmdUpdate.Focus()
            End If
            ' Resetting the flag means any later Submit counts as an update unless New is pressed
            ' first.
            flagInsert = False
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub GridClick()
        ' Column 0 of the current row holds the AccountNo (Id) set up in fillgrid, and that Id is
        ' used to reload the record. Both the Click and CurrentCellChanged events come here, so
        ' moving through the grid with the keys also changes the record shown.
        If gridView.VisibleRowCount > 0 Then
            Dim rowno As Integer
            rowno = gridView.CurrentRowIndex
            rowcounter = rowno
            strQuery = "select * from tblAccountMaster where Id ='" & Replace(Convert.ToString(gridView(rowno, 0)), "'", "''") & "' "
            loadindividual(strQuery)
            flagInsert = False
        End If
    End Sub
    Private Sub fillgrid()
        Try
            ' Lists only rows not soft-deleted, sorted by name; the alias AccountNo is what shows
            ' as the first column heading.
            strQuery = "select Id  as [AccountNo],Name from tblAccountMaster  where DeleteMode='N' order by Name"
            mytable = getSQLResult(strQuery, False)
            gridView.DataSource = mytable
            ' One width for each of the two selected columns, in column order: 100 for AccountNo
            ' and 200 for Name.
            Dim colwidth(1) As Integer
            colwidth(0) = 100
            colwidth(1) = 200
            SetGridColWidth(mytable, gridView, colwidth, "Alex")
            gridView.ReadOnly = True

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub FillComboGroup()
        Try
            FillCombo(cboGroup, conSoft, "select Groupp from tblGroupMaster order by Groupp ", "Groupp", "")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub delete()
        Try
            Dim confirm As DialogResult
            confirm = MessageBox.Show("Do you want to delete the record ?", "Soft", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If confirm = DialogResult.No Then
                Exit Sub
            End If
            ' Removes the row itself, unlike the DeleteMode routine. Then it shows the highest
            ' remaining Id; if the table is now empty, MaxCode yields "" and loadindividual clears
            ' the fields.
            getSQLResult("Delete * from tblAccountMaster where Id='" & Replace(txtAccountNo.Text, "'", "''") & "'  ", False)
            MaxCode()
            loadindividual("SELECT * FROM tblAccountMaster where Id ='" & Replace(txtAccountNo.Text, "'", "''") & "'")
            lblMsg.Text = "Delete successfully."
            cmdDelete.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Shows only the first row the query returns. When no row matches, it clears the Id, name,
    ''' group text and GroupId, so a failed lookup never leaves an old group key behind.
    ''' </summary>
    Private Sub loadindividual(ByVal strsql As String)
        Try
            Dim da As OleDbDataAdapter
            Dim Ds As DataSet
            Dim DR As DataRow
            Ds = New DataSet
            Ds.Clear()
            da = New OleDbDataAdapter(strsql, conSoft)
            da.Fill(Ds, "tblAccountMaster")
            If Ds.Tables("tblAccountMaster").Rows.Count > 0 Then
                DR = Ds.Tables("tblAccountMaster").Rows(0)
                txtAccountNo.Text = DR("Id").ToString()
                txtName.Text = DR("Name").ToString()
                GroupId = DR("GroupId").ToString()
                cboGroup.Text = DR("Groupp").ToString()
                da.Dispose()
                Ds.Dispose()
            Else
                txtAccountNo.Text = ""
                txtName.Text = ""
                GroupId = ""
                cboGroup.Text = ""
            End If
        Catch
            MsgBox(Err.Description)
        End Try
    End Sub

    Private Sub SearchGroup()
        Try
            strQuery = "select * from tblGroupMaster where Groupp='" & Replace(cboGroup.Text, "'", "''") & "' "
            loadGroup(strQuery)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Looks up the chosen group by its name and copies its GroupId, which Submit later saves with
    ''' the account. If no group matches, both values are cleared.
    ''' </summary>
    Private Sub loadGroup(ByVal strsql As String)
        Try
            Dim da As OleDbDataAdapter
            Dim Ds As DataSet
            Dim DR As DataRow
            Ds = New DataSet
            Ds.Clear()
            da = New OleDbDataAdapter(strsql, conSoft)
            da.Fill(Ds, "tblGroupMaster")
            If Ds.Tables("tblGroupMaster").Rows.Count > 0 Then
                DR = Ds.Tables("tblGroupMaster").Rows(0)
                GroupId = DR("GroupId").ToString()
                cboGroup.Text = DR("Groupp").ToString()
                da.Dispose()
                Ds.Dispose()
            Else
                GroupId = ""
                cboGroup.Text = ""
            End If
        Catch
            MsgBox(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Gets the form ready for a new account: it assigns the next code, clears the fields and
    ''' GroupId, and locks every action except Submit. Moving focus to cboGroup refills and opens
    ''' that list through its GotFocus handler.
    ''' </summary>
    Private Sub CmdNew_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdNew.Click
        cmdNew.Enabled = False
        cmdUpdate.Enabled = False
        cmdDelete.Enabled = False
        cmdGrid.Enabled = False
        cmdSubmit.Enabled = True
        txtAccountNo.Text = AutoCode()
        flagInsert = True
        txtName.Text = ""
        cboGroup.Text = ""
        GroupId = ""
        lblMsg.Text = ""
        cboGroup.Focus()
    End Sub

    Private Sub CmdSubmit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdSubmit.Click
        Submit()
    End Sub

    Private Sub CmdExit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdExit.Click
        ' Closes the form and then disposes it, so this form instance cannot be shown again after
        ' Exit.
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub CmdDelete_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdDelete.Click
        delete()
    End Sub

    Private Sub CmdUpdate_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdUpdate.Click
        ' Turns the record already shown into an edit. Submit will update the row whose Id is in
        ' txtAccountNo.
        flagInsert = False
        cmdNew.Enabled = False
        cmdUpdate.Enabled = False
        cmdDelete.Enabled = False
        cmdGrid.Enabled = False
        cmdSubmit.Enabled = True
        lblMsg.Text = ""
        txtName.Focus()
    End Sub

    Private Sub cmdGrid_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdGrid.Click
        gridView.Visible = True
        cmdClose.Visible = True
        cmdPrint.Visible = True
        GroupBox2.Visible = True
        lblMsg.Text = ""
        fillgrid()
        gridView.Focus()
    End Sub

    Private Sub gridView_Click(ByVal sender As Object, ByVal e As EventArgs) Handles gridView.Click
        GridClick()
    End Sub

    Private Sub gridView_CurrentCellChanged(ByVal sender As Object, ByVal e As EventArgs) Handles gridView.CurrentCellChanged
        GridClick()
    End Sub

    Private Sub cboGroup_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles cboGroup.GotFocus
        FillComboGroup()
        ' The group list is filled again every time the box gets focus, so groups added elsewhere
        ' appear without reopening the form. The list then drops open.
        cboGroup.DroppedDown = True
    End Sub

    Private Sub cboGroup_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles cboGroup.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtName.Focus()
        End If
    End Sub

    Private Sub cboGroup_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboGroup.SelectedIndexChanged
        ' Typed text that matches no list item leaves SelectedIndex at -1, so GroupId is looked up
        ' only when a real item is picked.
        If cboGroup.SelectedIndex >= 0 Then
            SearchGroup()
        End If
    End Sub

    Private Sub cmdClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdClose.Click
        cboUpdate.Enabled = False
        gridView.Visible = False
        cmdPrint.Visible = False
        cmdClose.Visible = False
        GroupBox2.Visible = False
        cboUpdate.Enabled = True
    End Sub

    Private Sub txtName_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtName.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter changes the name to proper case before it is saved.
            txtName.Text = StrConv(txtName.Text, VbStrConv.ProperCase, 3)
            ' Saves only while cmdSubmit is enabled, that is after New or Update.
            If cmdSubmit.Enabled Then CmdSubmit_Click(Me, e)
        End If
        If e.KeyCode = Keys.Up Then
            ' Up also applies proper case, then moves focus back to the group box, which refills
            ' and opens its list.
            txtName.Text = StrConv(txtName.Text, VbStrConv.ProperCase, 3)
            cboGroup.Focus()
        End If
    End Sub

    Private Sub cmdOut2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdOut2.Click
        ' Cancels a pending New or Update by restoring the browse buttons and clearing flagInsert.
        ' The fields keep whatever they currently show.
        If cmdSubmit.Enabled = True Then
            cmdNew.Enabled = True
            cmdUpdate.Enabled = True
            cmdDelete.Enabled = True
            cmdGrid.Enabled = True
            cmdSubmit.Enabled = False
            flagInsert = False
        End If
    End Sub

    Private Sub cboUpdate_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles cboUpdate.GotFocus
        ' Lists the Ids of accounts that are not soft-deleted, highest first, and refills the list
        ' each time the box gets focus.
        FillCombo(cboUpdate, conSoft, "select Id from tblAccountMaster  where DeleteMode='N' order by Id desc ", "Id", "")
        cboUpdate.DroppedDown = True
    End Sub

    Private Sub cboUpdate_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboUpdate.SelectedIndexChanged
        ' Picking an Id loads that account into the fields; flagInsert is not changed.
        loadindividual("Select * from tblAccountMaster where Id='" & Replace(cboUpdate.Text, "'", "''") & "' ")
    End Sub


End Class
