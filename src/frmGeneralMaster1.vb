' A Windows Forms screen for entering, editing and deleting rows of tblGeneralMaster, each linked
' to a group name from tblGroupMaster. The form-level flagInsert switches the screen between
' insert mode (after New) and update mode (after Update, a grid click or a pick from cboUpdate).
' Submit reads that flag to choose between an INSERT and an UPDATE, then puts the buttons back
' into browse mode. loadindividual is the single path that copies a record into the text fields
' and GroupId. It is fed by form load, grid clicks, the name combo and delete. Choosing a group
' runs SearchGroup and then loadGroup, which set GroupId before Submit writes it.
Imports System.Data.OleDb
Public Class frmGeneralMaster1

    ''' <summary>
    ''' Row index of the last grid row clicked; GridClick assigns it.
    ''' </summary>
    Dim rowcounter As Integer
    Dim var As String
    Dim dbSqlCommand As OleDbCommand
    ''' <summary>
    ''' True from New until Submit or Out; Submit and cmdOut2 use it to tell an insert from an
    ''' update.
    ''' </summary>
    Dim flagInsert As Boolean = False
    Dim FullPaid As String
    Dim DuplicateValue As Decimal
    Dim Id As String
    ''' <summary>
    ''' Set from the loaded record by loadindividual and from the matched group by loadGroup; both
    ''' clear it when no row is found. Submit writes it to the GroupId column.
    ''' </summary>
    Dim GroupId As String
#Region "Load Form"

    Private Sub frmGeneralMaster1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' With no WHERE or ORDER BY, the fields show whichever row the provider returns first;
        ' Submit stays disabled until New or Update is pressed.
        loadindividual("select * from tblGeneralMaster ")
        Me.cmdSubmit.Enabled = False
        flagInsert = False
        gridView.Visible = False
        Me.cmdClose.Visible = False
        Me.cmdPrint.Visible = False
        Me.GroupBox2.Visible = False
        Me.lblMsg.Text = ""
        flagcombo = False
    End Sub
#End Region

#Region "DeleteMode"

    ''' <summary>
    ''' Soft delete: the row stays in the table but is marked DeleteMode='Y'. fillgrid and cboUpdate
    ''' list only 'N' rows, so a marked row drops out of both.
    ''' </summary>
    Private Sub DeleteMode()
        Dim dt As String
        Try
            Dim result As DialogResult

            result = MessageBox.Show("Do you want to delete the record ?", "Soft", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If result = DialogResult.No Then

                Exit Sub
            End If

            ' Assigning Now to a String converts it to text in the current culture, and DateTime1
            ' is stored as that text.
            dt = Now
            strQuery = "update tblGeneralMaster set DeleteMode='Y',DateTime1=? where Id=?"
            dbSqlCommand = New OleDbCommand
            dbSqlCommand.Connection = conSoft
            dbSqlCommand.CommandText = strQuery
            dbSqlCommand.CommandType = CommandType.Text
            ' OleDb binds '?' placeholders by position, so parameters must be added in placeholder
            ' order; the '@' names are only labels.
            dbSqlCommand.Parameters.AddWithValue("@DateTime1", If(dt, ""))
            dbSqlCommand.Parameters.AddWithValue("@Id", If(Id, ""))
            dbSqlCommand.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
#End Region

#Region "AutoCode"
    ''' <summary>
    ''' Builds the next Id as "G" plus five digits. For example, a maximum of "G00041" gives Mid
    ''' "00041", plus 1 is 42, formatted "00042", giving "G00042". An empty table gives "G00001".
    ''' The fixed width makes the text MAX match the numeric maximum.
    ''' </summary>
    Private Function AutoCode() As String
        strQuery = "Select max(Id) from tblGeneralMaster "
        Dim ds As DataSet
        Dim da As OleDbDataAdapter
        Dim cmd As OleDbCommand
        Dim var_code As String
        ds = New DataSet
        cmd = New OleDbCommand(strQuery, conSoft)
        da = New OleDbDataAdapter(cmd)
        da.Fill(ds)
        ' The adapter's Fill opens and closes the connection by itself, but ExecuteScalar needs
        ' the connection already open.
        If conSoft.State = ConnectionState.Closed Then conSoft.Open()
        ' IIf evaluates both branches, so the scalar query runs twice here.
        var_code = IIf(IsDBNull(cmd.ExecuteScalar), "", cmd.ExecuteScalar)
        If var_code = "" Then
            var = "G00001"
        Else
            var = var_code
            Dim k As String = Mid(var, 2, var.Length)
            ' Adding the integer 1 to the digit string converts it to a number, so "00041" + 1
            ' gives 42 and not concatenation.
            var = k + 1
            k = Format(CInt(var), "00000")
            var = "G" + k
        End If

        da.Dispose()
        ds.Dispose()
        cmd.Dispose()
        Return var
    End Function


#End Region

#Region "Submit"
    Private Sub Submit()
        Try
            ' Insert looks the group up again from the typed text. SearchGroup blanks cboGroup
            ' when nothing matches, so the typed text is put back and Groupp stores what the user
            ' entered.
            If flagInsert = True Then
                Dim TypedGroup As String = cboGroup.Text
                SearchGroup()
                cboGroup.Text = TypedGroup
                strQuery = "insert into tblGeneralMaster(UserIdNew,Id,Name,GroupId,Groupp) values(?,?,?,?,?)"

            ElseIf flagInsert = False Then

                ' Update writes the GroupId last set by loadindividual or by a group selection.
                strQuery = "update tblGeneralMaster set Name=? ,GroupId=?,Groupp=? where Id=?"
            Else
                MsgBox("Invalid Update")
            End If

            ' ExecuteNonQuery requires an open connection.
            If conSoft.State = ConnectionState.Closed Then
                conSoft.Open()
            End If
            dbSqlCommand = New OleDbCommand
            dbSqlCommand.Connection = conSoft
            dbSqlCommand.CommandText = strQuery
            dbSqlCommand.CommandType = CommandType.Text
            If flagInsert = True Then
                dbSqlCommand.Parameters.AddWithValue("@UserIdNew", If(UserId, ""))
                dbSqlCommand.Parameters.AddWithValue("@Id", txtAccountNo.Text)
                dbSqlCommand.Parameters.AddWithValue("@Name", txtName.Text)
                ' GroupId was looked up again from cboGroup above; a group that is not in
                ' tblGroupMaster leaves it empty.
                dbSqlCommand.Parameters.AddWithValue("@GroupId", If(GroupId, ""))
                dbSqlCommand.Parameters.AddWithValue("@Groupp", cboGroup.Text)
            Else
                ' Order must match the UPDATE placeholders: Name, GroupId, Groupp, then Id for the
                ' WHERE.
                dbSqlCommand.Parameters.AddWithValue("@Name", txtName.Text)
                dbSqlCommand.Parameters.AddWithValue("@GroupId", If(GroupId, ""))
                dbSqlCommand.Parameters.AddWithValue("@Groupp", cboGroup.Text)
                dbSqlCommand.Parameters.AddWithValue("@Id", txtAccountNo.Text)
            End If
            dbSqlCommand.ExecuteNonQuery()

            ' Back to browse mode: all buttons are enabled again and the grid is hidden.
            Me.cmdNew.Enabled = True
            Me.cmdUpdate.Enabled = True
            Me.cmdDelete.Enabled = True
            Me.cmdExit.Enabled = True
            Me.cmdGrid.Enabled = True
            Me.cmdSubmit.Enabled = False
            gridView.Visible = False
            Me.cmdClose.Visible = False
            If flagInsert = True Then
                lblMsg.Text = "Save Successfully."
                Me.cmdNew.Focus()
            Else
                lblMsg.Text = "Update Successfully."
                Me.cmdUpdate.Focus()
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
#End Region

#Region "GridClick"
    ''' <summary>
    ''' Loads the grid's current row into the fields and switches to update mode. Both a click and a
    ''' current-cell change call it, so keyboard moves in the grid also load records.
    ''' </summary>
    Private Sub GridClick()
        If gridView.VisibleRowCount > 0 Then
            Dim a As Integer = gridView.CurrentRowIndex
            rowcounter = a

            ' Column 0 is AccountNo, which fillgrid aliases from Id.
            strQuery = "select * from tblGeneralMaster where Id ='" & gridView.Item(a, 0) & "' "
            loadindividual(strQuery)

            flagInsert = False

        End If

    End Sub
#End Region
    'call grid
#Region "fillgrid"
    Private Sub fillgrid()
        Dim colWidths2(1) As Integer

        Try
            ' Only rows not soft-deleted are listed, in name order.
            strQuery = "select Id  as [AccountNo],Name from tblGeneralMaster  where DeleteMode='N' order by Name"
            mytable = getSQLResult(strQuery, False)
            gridView.DataSource = mytable
            If mytable.Rows.Count > 0 Then
                ' Store Column Width into Integer Array
                colWidths2(0) = 100
                colWidths2(1) = 200

                ' Now pass the Data Table, the data Grid and the Int Array to this procedure
                SetGridColWidth(mytable, gridView, colWidths2, "Ralridex")
                gridView.ReadOnly = True

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
#End Region

#Region "FillComboGroup"
    Private Sub FillComboGroup()
        Try
            FillCombo(cboGroup, conSoft, "select Groupp from tblGroupMaster order by Groupp ", "Groupp", "")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
#End Region

#Region "Delete"
    ''' <summary>
    ''' Hard delete of the row whose Id is in txtAccountNo, after confirmation. Afterwards the first
    ''' row by name is shown, or the fields are cleared if the table is now empty.
    ''' </summary>
    Private Sub delete()
        Try
            Dim result As DialogResult

            result = MessageBox.Show("Do you want to delete the record ?", "Soft", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If result = DialogResult.No Then

                Exit Sub
            End If
            ' Single quotes in the Id are doubled so the SQL literal stays intact.
            getSQLResult("Delete * from tblGeneralMaster where Id='" & Replace(txtAccountNo.Text, "'", "''") & "'  ", False)
            loadindividual("SELECT * FROM tblGeneralMaster order by Name")
            Me.lblMsg.Text = "Delete successfully."
            Me.cmdDelete.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
#End Region

#Region "loadindividual"
    ''' <summary>
    ''' Copies the first row of any query on tblGeneralMaster into the fields and GroupId, ignoring
    ''' further rows. An empty result clears every field and GroupId, so a later Submit would write
    ''' empty values.
    ''' </summary>
    Private Sub loadindividual(ByVal strsql As String)
        Try
            Dim ds As DataSet = New DataSet
            ds.Clear()
            Dim da As OleDbDataAdapter = New OleDbDataAdapter(strsql, conSoft)
            da.Fill(ds, "tblGeneralMaster")
            If ds.Tables("tblGeneralMaster").Rows.Count > 0 Then
                Dim Row1 As DataRow = ds.Tables("tblGeneralMaster").Rows(0)
                Me.txtAccountNo.Text = Row1("Id").ToString
                Me.txtName.Text = Row1("Name").ToString
                GroupId = Row1("GroupId").ToString
                Me.cboGroup.Text = Row1("Groupp").ToString
                da.Dispose()
                ds.Dispose()
            Else
                Me.txtAccountNo.Text = ""
                Me.txtName.Text = ""
                GroupId = ""
                Me.cboGroup.Text = ""
            End If
        Catch
            MsgBox(Err.Description)
        End Try
    End Sub
#End Region

#Region "SearchGroup"
    ''' <summary>
    ''' Looks the group up by exact name, with single quotes doubled for the SQL literal.
    ''' </summary>
    Private Sub SearchGroup()
        Try
            strQuery = "select * from tblGroupMaster where Groupp='" & Replace(cboGroup.Text, "'", "''") & "' "
            loadGroup(strQuery)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
#End Region

#Region "loadGroup"
    ''' <summary>
    ''' On a match, sets GroupId and replaces the combo text with the stored group name. With no
    ''' match both are blanked, which is why Submit restores the typed text.
    ''' </summary>
    Private Sub loadGroup(ByVal strsql As String)
        Try
            Dim ds As DataSet = New DataSet
            ds.Clear()
            Dim da As OleDbDataAdapter = New OleDbDataAdapter(strsql, conSoft)
            da.Fill(ds, "tblGroupMaster")
            If ds.Tables("tblGroupMaster").Rows.Count > 0 Then
                Dim Row1 As DataRow = ds.Tables("tblGroupMaster").Rows(0)

                GroupId = Row1("GroupId").ToString
                Me.cboGroup.Text = Row1("Groupp").ToString
                da.Dispose()
                ds.Dispose()
            Else
                Me.GroupId = ""
                Me.cboGroup.Text = ""
            End If
        Catch
            MsgBox(Err.Description)
        End Try
    End Sub
#End Region

#Region "New Button"
    Private Sub CmdNew_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdNew.Click
        Me.cmdNew.Enabled = False
        Me.cmdUpdate.Enabled = False
        Me.cmdDelete.Enabled = False
        Me.cmdGrid.Enabled = False
        Me.cmdSubmit.Enabled = True
        ' The Id shown here is the value Submit inserts.
        txtAccountNo.Text = AutoCode()
        flagInsert = True
        txtName.Text = ""
        cboGroup.Text = ""
        lblMsg.Text = ""
        txtName.Focus()
    End Sub
#End Region

#Region "Submit Button"
    Private Sub CmdSubmit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSubmit.Click
        Call Submit()
    End Sub
#End Region

#Region "Exit Button Click"
    Private Sub CmdExit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
        Me.Dispose()
    End Sub
#End Region

#Region "Delete Button"
    Private Sub CmdDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        ' MfgNameDelete must be "Y" to allow the delete.
        If MfgNameDelete = "Y" Then
            Call delete()
        Else
            MsgBox("Sorry! You have not right for open this product.", MsgBoxStyle.Critical)
        End If
    End Sub
#End Region

#Region "Update Button"
    Private Sub CmdUpdate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdUpdate.Click
        ' Update mode keeps the currently loaded record; Submit will update the row whose Id is in
        ' txtAccountNo.
        If MfgNameUpdate = "Y" Then
            flagInsert = False
            Me.cmdNew.Enabled = False
            Me.cmdUpdate.Enabled = False
            Me.cmdDelete.Enabled = False
            Me.cmdGrid.Enabled = False
            Me.cmdSubmit.Enabled = True
            lblMsg.Text = ""
            Me.txtName.Focus()
        Else
            MsgBox("Sorry! You have not right for open this product.", MsgBoxStyle.Critical)
        End If
    End Sub
#End Region

#Region "grid Button"
    ''' <summary>
    ''' Opens the grid panel and reloads it from the database each time.
    ''' </summary>
    Private Sub cmdGrid_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdGrid.Click
        gridView.Visible = True
        Me.cmdClose.Visible = True
        Me.cmdPrint.Visible = True
        Me.GroupBox2.Visible = True
        lblMsg.Text = ""
        fillgrid()
        gridView.Focus()
    End Sub
#End Region

#Region "grid "
    Private Sub gridView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gridView.Click
        Call GridClick()
    End Sub
#End Region

#Region "grid DAta"
    Private Sub gridView_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles gridView.CurrentCellChanged
        Call GridClick()
    End Sub
#End Region

#Region "Combo Group"
    ''' <summary>
    ''' The group list is refilled on each focus, so groups added elsewhere show up.
    ''' </summary>
    Private Sub cboGroup_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboGroup.GotFocus
        FillComboGroup()
        Me.cboGroup.DroppedDown = True
    End Sub
#End Region

#Region "Combo KeyDown"
    Private Sub cboGroup_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboGroup.KeyDown
        ' Enter submits only while an insert or update is pending, that is, while Submit is
        ' enabled.
        If e.KeyCode = Keys.Enter AndAlso Me.cmdSubmit.Enabled Then

            CmdSubmit_Click(Me, e)

        End If
        If e.KeyCode = Keys.Left Then

            txtName.Focus()

        End If
    End Sub
#End Region

#Region "cbo Group"
    Private Sub cboGroup_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboGroup.SelectedIndexChanged
        ' Picking a group from the list sets GroupId through SearchGroup.
        SearchGroup()
    End Sub
#End Region

#Region "Close Button"
    Private Sub cmdClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        cboUpdate.Enabled = False
        gridView.Visible = False
        Me.cmdPrint.Visible = False
        Me.cmdClose.Visible = False
        Me.GroupBox2.Visible = False
        cboUpdate.Enabled = True
    End Sub
#End Region
    
#Region "Name Key Down"
    Private Sub txtName_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtName.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Proper-cases the name on Enter, e.g. "ram kumar" becomes "Ram Kumar", then moves to
            ' the group combo.
            Me.txtName.Text = StrConv(txtName.Text, VbStrConv.ProperCase, 3)
            Me.cboGroup.Focus()
        End If
    End Sub
#End Region

#Region "Out Button"
    ''' <summary>
    ''' Returns to browse mode only when an edit is pending; a cancelled New shows the first record
    ''' again, as on load, otherwise the field values are left as they are.
    ''' </summary>
    Private Sub cmdOut2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdOut2.Click

        If Me.cmdSubmit.Enabled = True Then
            If flagInsert = True Then
                ' Reloads an existing row so the AutoCode Id offered by New is no longer shown.
                loadindividual("select * from tblGeneralMaster ")
                flagInsert = False
            End If
            Me.cmdNew.Enabled = True
            Me.cmdUpdate.Enabled = True
            Me.cmdDelete.Enabled = True
            Me.cmdGrid.Enabled = True
            Me.cmdSubmit.Enabled = False
        End If

    End Sub
#End Region

#Region "cboUpdate"
    Private Sub cboUpdate_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboUpdate.GotFocus
        ' Lists the names of rows not soft-deleted, refreshed on each focus.
        FillCombo(cboUpdate, conSoft, "select Name from tblGeneralMaster  where DeleteMode='N' order by Name ", "Name", "")
        Me.cboUpdate.DroppedDown = True
    End Sub
#End Region

#Region "cboUpdate Change"
    Private Sub cboUpdate_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboUpdate.SelectedIndexChanged
        ' Loads the record by exact name. When several rows share the name, loadindividual shows
        ' only the first one returned.
        loadindividual("Select * from tblGeneralMaster where Name='" & Replace(cboUpdate.Text, "'", "''") & "' ")
    End Sub
#End Region

End Class
