''' <summary>
''' Maintains tblGeneralMaster entries, each a name filed under a group from tblGroupMaster, through
''' a one-record editor and an optional read-only list. loadindividual fills the shared Id and
''' GroupId fields and the two inputs whenever a record is shown: at start-up, from the list, from
''' the cboUpdate picker or after a delete. Submit later writes those fields back to the table. New
''' draws the next Id from AutoCode and sets flagInsert, while Update clears it; one of them must
''' run before Submit, which stays disabled until then and then inserts or updates by that flag.
''' Choosing a group resolves its GroupId through SearchGroup and loadGroup.
''' </summary>
Public Class frmGeneralMaster

    ''' <summary>
    ''' Row index last picked in the grid, reselected when the grid is opened again.
    ''' </summary>
    Dim rowcounter As Integer
    Dim var As String
    Dim dbSqlCommand As OleDb.OleDbCommand
    ''' <summary>
    ''' True while a New entry is being edited; Submit inserts when set and updates otherwise.
    ''' </summary>
    Dim flagInsert As Boolean = False
    Dim FullPaid As String
    Dim DuplicateValue As Decimal
    ''' <summary>
    ''' Key of the record on screen, or of the entry being created after New; Submit, Update and
    ''' delete all act on it.
    ''' </summary>
    Dim Id As String
    ''' <summary>
    ''' GroupId of the group on screen; set by loadindividual or loadGroup and written unchanged by
    ''' Submit.
    ''' </summary>
    Dim GroupId As String

#Region "Additional Fucntion"
    ''' <summary>
    ''' With no filter and no ORDER BY, the record shown first is whichever row the database returns
    ''' first.
    ''' </summary>
    Private Sub frmGeneralMaster_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        loadindividual("select * from tblGeneralMaster ")
        cmdSubmit.Enabled = False
        flagInsert = False
        gridView.Visible = False
        cmdClose.Visible = False
        cmdPrint.Visible = False
        GroupBox2.Visible = False
        lblMsg.Text = ""
    End Sub

    ''' <summary>
    ''' Builds the next code from the highest stored Id: "G00041" gives "00041", plus 1 makes 42,
    ''' formatted "00042", so "G00042".
    ''' </summary>
    Private Function AutoCode() As String
        strQuery = "Select max(Id) from tblGeneralMaster "
        Dim mytable As New DataSet
        Dim mycommand As New OleDb.OleDbCommand(strQuery, conSoft)
        Dim myadapter As New OleDb.OleDbDataAdapter(mycommand)
        myadapter.Fill(mytable)
        ' Fill opens and closes the connection on its own, but ExecuteScalar needs it open, so it
        ' is opened here.
        If conSoft.State = ConnectionState.Closed Then conSoft.Open()
        Dim jonno = IIf(IsDBNull(mycommand.ExecuteScalar), "", mycommand.ExecuteScalar)
        ' An empty table gives DBNull from max(), which becomes "" and starts numbering at G00001.
        If jonno = "" Then
            var = "G00001"
        Else
            var = mytable.Tables(0).Rows(0).Item(0)
            Dim TempCode As String
            Dim Lastdigit As String
            Lastdigit = Mid(var, 2, Len(var))
            var = Lastdigit + 1
            TempCode = Format(CInt(var), "00000")
            var = "G" + TempCode
        End If
        myadapter.Dispose()
        mytable.Dispose()
        mycommand.Dispose()
        Return var
    End Function

    Private Sub Submit()
        Try
            ' Entries of the "Series" and "Billing On" groups are stored in capitals; every other
            ' name is stored in proper case.
            If cboGroup.Text = "Series" Then
                txtName.Text = StrConv(txtName.Text, VbStrConv.Uppercase)
            ElseIf cboGroup.Text = "Billing On" Then
                txtName.Text = StrConv(txtName.Text, VbStrConv.Uppercase)
            Else
                txtName.Text = StrConv(txtName.Text, VbStrConv.ProperCase)
            End If

            If flagInsert = True Then
                ' GroupId is looked up from the group text, which is kept as typed; a group that
                ' is not in tblGroupMaster leaves it empty.
                Dim TypedGroup As String = cboGroup.Text
                SearchGroup()
                cboGroup.Text = TypedGroup
                ' The clash check is on the Id AutoCode generated, not on the name text.
                Dim FlagOfOrder As Boolean
                FlagOfOrder = False
                FlagOfOrder = isidexist("select count(Id) from tblGeneralMaster where  Id = '" & Id & "' ")
                If FlagOfOrder = True Then
                    MsgBox("Name is already exists.")
                    cboGroup.Focus()
                    ' Leaving here keeps the form in edit mode, so the user can correct the entry
                    ' and submit again.
                    Exit Sub
                Else
                    strQuery = "insert into tblGeneralMaster(UserIdNew,Id,Name,GroupId,Groupp) values( '" & UserId & "','" & Id & "','" & Replace(txtName.Text, "'", "''") & "','" & GroupId & "','" & Replace(cboGroup.Text, "'", "''") & "')"
                End If
            ElseIf flagInsert = False Then
                strQuery = "update tblGeneralMaster set Name='" & Replace(txtName.Text, "'", "''") & "' ,GroupId='" & GroupId & "',Groupp='" & Replace(cboGroup.Text, "'", "''") & "' where Id='" & Id & "'  "
            Else
                MsgBox("Invalid Update")
            End If

            ' Both branches have set strQuery by now; one statement runs for insert and update
            ' alike.
            If conSoft.State = ConnectionState.Closed Then conSoft.Open()
            dbSqlCommand = New OleDb.OleDbCommand
            dbSqlCommand.Connection = conSoft
            dbSqlCommand.CommandText = strQuery
            dbSqlCommand.CommandType = CommandType.Text

            dbSqlCommand.ExecuteNonQuery()
            ' Restores the browse state that New or Update disabled.
            cmdNew.Enabled = True
            cmdUpdate.Enabled = True
            cmdDelete.Enabled = True
            cmdExit.Enabled = True
            cmdGrid.Enabled = True
            cmdSubmit.Enabled = False
            gridView.Visible = False
            cmdClose.Visible = False
            ' flagInsert is not reset, so the message reflects the mode that was just saved.
            If flagInsert = True Then
                lblMsg.Text = "Save Successfully."
                cmdNew.Focus()
            Else
                lblMsg.Text = "Update Successfully."
                cmdUpdate.Focus()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub GridClick()
        ' Runs both on click and on cell change, so moving through the grid with the keyboard also
        ' loads each row.
        If gridView.VisibleRowCount > 0 Then
            Dim a As Integer = gridView.CurrentRowIndex
            ' Remembered so cmdGrid_Click can put the selection back on this row.
            rowcounter = a

            ' Looks the record up by the Name and Group in columns 0 and 1 of the current row; when
            ' several entries share both, the one with the lowest GroupId is loaded.
            strQuery = "select * from tblGeneralMaster where Name ='" & Replace(gridView.Item(a, 0) & "", "'", "''") & "' and Groupp ='" & Replace(gridView.Item(a, 1) & "", "'", "''") & "' order by GroupId"
            loadindividual(strQuery)
            flagInsert = False
        End If
    End Sub

    Private Sub fillgrid()
        Try
            ' The grid's column 0 is Name and column 1 is Group, the positions GridClick reads.
            strQuery = "select Name,Groupp as [Group] from tblGeneralMaster order by GroupId,Name"
            mytable = getSQLResult(strQuery, False)
            gridView.DataSource = mytable
            ' Empty, the list takes no focus: Mono's DataGrid fails entering a grid without rows.
            gridView.Enabled = mytable.Rows.Count > 0
            ' Widths are set only when there are rows; one width per visible column.
            If mytable.Rows.Count > 0 Then
                Dim Colwidth() As Integer = {100, 100}
                SetGridColWidth(mytable, gridView, Colwidth, "Ralridex")
                gridView.ReadOnly = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub FillComboGroup()
        Try
            ' Refills the group list from tblGroupMaster each time, so groups added elsewhere
            ' appear.
            FillCombo(cboGroup, conSoft, "select Groupp from tblGroupMaster order by Groupp ", "Groupp", "")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the record whose Id is currently loaded, after a Yes/No confirmation.
    ''' </summary>
    Private Sub delete()
        Try
            Dim MsgBoxResult As DialogResult = MessageBox.Show("Do you want to delete the record ?", "Soft", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If MsgBoxResult = Windows.Forms.DialogResult.No Then Exit Sub

            strQuery = "Delete * from tblGeneralMaster where Id='" & Id & "'  "
            getSQLResult(strQuery, False)
            ' Shows the alphabetically first remaining record, or blank fields when none remain.
            loadindividual("SELECT * FROM tblGeneralMaster order by Name")
            lblMsg.Text = "Delete successfully."
            cmdDelete.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Loads the first row the query returns into Id, GroupId and the inputs; with no row, all four
    ''' are cleared, so later saves or deletes target an empty Id.
    ''' </summary>
    Private Sub loadindividual(ByVal strsql As String)
        Try
            Dim mytable As DataRow
            Dim mydataset As New DataSet
            mydataset.Clear()
            Dim myadapter As New OleDb.OleDbDataAdapter(strsql, conSoft)
            myadapter.Fill(mydataset, "tblGeneralMaster")
            If mydataset.Tables("tblGeneralMaster").Rows.Count > 0 Then
                mytable = mydataset.Tables("tblGeneralMaster").Rows(0)
                Id = mytable("Id").ToString
                txtName.Text = mytable("Name").ToString
                GroupId = mytable("GroupId").ToString
                cboGroup.Text = mytable("Groupp").ToString
                myadapter.Dispose()
                mydataset.Dispose()
            Else
                Id = ""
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
    ''' Sets GroupId and replaces the combo text with the group's stored spelling; a name not found
    ''' clears both.
    ''' </summary>
    Private Sub loadGroup(ByVal strsql As String)
        Try
            Dim mytable As DataRow
            Dim mydataset As New DataSet
            mydataset.Clear()
            Dim myadapter As New OleDb.OleDbDataAdapter(strsql, conSoft)
            myadapter.Fill(mydataset, "tblGroupMaster")
            If mydataset.Tables("tblGroupMaster").Rows.Count > 0 Then
                mytable = mydataset.Tables("tblGroupMaster").Rows(0)
                GroupId = mytable("GroupId").ToString
                cboGroup.Text = mytable("Groupp").ToString
                myadapter.Dispose()
                mydataset.Dispose()
            Else
                GroupId = ""
                cboGroup.Text = ""
            End If
        Catch
            MsgBox(Err.Description)
        End Try

    End Sub

#End Region

#Region "Button"

    Private Sub CmdNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNew.Click
        cmdNew.Enabled = False
        cmdUpdate.Enabled = False
        cmdDelete.Enabled = False
        cmdGrid.Enabled = False
        cmdSubmit.Enabled = True
        ' The Id is taken when New is pressed, not when the entry is saved.
        Id = AutoCode()
        flagInsert = True
        ' Inputs are blanked but GroupId keeps the last value until a group is chosen or Submit
        ' looks it up.
        txtName.Text = ""
        cboGroup.Text = ""
        lblMsg.Text = ""
        txtName.Focus()
    End Sub

    Private Sub CmdSubmit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSubmit.Click
        Submit()
    End Sub

    Private Sub CmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub CmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        ' Entries of the "Billing On" group cannot be deleted here; the click is ignored without a
        ' message.
        If cboGroup.Text = "Billing On" Then Exit Sub
        delete()
    End Sub

    Private Sub CmdUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdate.Click
        ' Id and GroupId stay those of the record on screen, so Submit updates that record.
        flagInsert = False
        cmdNew.Enabled = False
        cmdUpdate.Enabled = False
        cmdDelete.Enabled = False
        cmdGrid.Enabled = False
        cmdSubmit.Enabled = True
        lblMsg.Text = ""
        txtName.Focus()
    End Sub

    Private Sub cmdGrid_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdGrid.Click
        gridView.Visible = True
        cmdClose.Visible = True
        cmdPrint.Visible = True
        GroupBox2.Visible = True
        lblMsg.Text = ""
        fillgrid()
        ' mytable is the table fillgrid just bound; the previous row is reselected only if rows
        ' exist and a record is loaded.
        If mytable.Rows.Count > 0 Then
            If Id = "" Then
            Else
                ' rowcounter can be stale if rows were added or deleted since the last grid click.
                gridView.Select(rowcounter)
            End If
        End If
    End Sub

    Private Sub gridView_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles gridView.Click
        GridClick()
    End Sub

    Private Sub gridView_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles gridView.CurrentCellChanged
        GridClick()
    End Sub

    Private Sub cboGroup_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboGroup.GotFocus
        Call FillComboGroup()
        ' Opens the list at once, so the user picks from it straight after Enter in the name box.
        cboGroup.DroppedDown = True
    End Sub

    Private Sub cboGroup_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboGroup.KeyDown
        ' Enter submits only while an entry is being edited; in browse mode it does nothing.
        If e.KeyCode = Keys.Enter AndAlso cmdSubmit.Enabled Then CmdSubmit_Click(Me, e)
    End Sub

    ''' <summary>
    ''' GroupId follows the group text when a list item is chosen; a typed group name is looked up
    ''' when a new entry is saved.
    ''' </summary>
    Private Sub cboGroup_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboGroup.SelectedIndexChanged
        SearchGroup()
    End Sub

    Private Sub cmdClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        ' Hides only the list; the record last loaded from it stays in the editor.
        gridView.Visible = False
        cmdPrint.Visible = False
        cmdClose.Visible = False
        GroupBox2.Visible = False
    End Sub

    Private Sub txtName_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtName.KeyDown
        ' Moving focus fires cboGroup_GotFocus, which refills and opens the group list.
        If e.KeyCode = Keys.Enter Then cboGroup.Focus()
    End Sub

    Private Sub cmdOut2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOut2.Click
        ' Leaves edit mode; a cancelled New reloads the first record as on load, otherwise the
        ' text the user typed stays on screen.
        If cmdSubmit.Enabled = True Then
            If flagInsert = True Then
                loadindividual("select * from tblGeneralMaster ")
                flagInsert = False
            End If
            ' Same browse state Submit leaves behind after a successful save.
            cmdNew.Enabled = True
            cmdUpdate.Enabled = True
            cmdDelete.Enabled = True
            cmdGrid.Enabled = True
            cmdSubmit.Enabled = False
        End If
    End Sub

#End Region

#Region "Combo Change"
    Private Sub cboUpdate_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboUpdate.GotFocus
        Try
            ' Lists every stored name on each focus, so the picker reflects saves and deletes made
            ' since.
            FillCombo(cboUpdate, conSoft, "select Name from tblGeneralMaster order by Name ", "Name", "")
            cboUpdate.DroppedDown = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub cboUpdate_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboUpdate.SelectedIndexChanged
        ' Names are not unique; when several records share one, loadindividual shows the first
        ' returned. flagInsert is left as it was.
        loadindividual("Select * from tblGeneralMaster where Name='" & Replace(cboUpdate.Text, "'", "''") & "'")
    End Sub
#End Region

End Class
