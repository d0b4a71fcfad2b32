''' <summary>
''' A Windows Forms screen that maintains rows of tblSplReport, each pairing a Groupp name with a
''' Header text. The grid lists the rows ordered by Groupp, and clicking a grid row or picking from
''' cboUpdate reloads the first matching row into cboGroup and txtName through loadindividual.
''' cmdNew and cmdUpdate set flagInsert and disable the other buttons, then Submit builds an insert
''' or an update from the two inputs, runs it on the shared conSoft connection, restores the buttons
''' and refreshes the grid. SQL text passes through the shared strQuery, while rowcounter and Id
''' remember the last clicked grid row so that cmdGrid can reselect it.
''' </summary>
Public Class frmSplReport
    ''' <summary>
    ''' Grid row index saved by GridClick; cmdGrid_Click reselects it only while it is still below
    ''' the refreshed table's row count.
    ''' </summary>
    Dim rowcounter As Integer
    Dim var As String
    Private dbSqlCommand As OleDb.OleDbCommand
    ''' <summary>
    ''' Set True by cmdNew and back to False by cmdUpdate and by a grid click; Submit uses it to
    ''' choose between insert and update and to pick the success message.
    ''' </summary>
    Dim flagInsert As Boolean = False
    Dim FullPaid As String
    Dim DuplicateValue As Decimal
    ''' <summary>
    ''' First-column text of the last clicked grid row; while it is empty, cmdGrid_Click skips
    ''' reselecting a row.
    ''' </summary>
    Dim Id As String
    ''' <summary>
    ''' Set by loadGroup from the matching tblGroupMaster row, or emptied when nothing matches.
    ''' </summary>
    Dim GroupId As String

    ''' <summary>
    ''' Submit stays disabled until cmdNew or cmdUpdate is pressed, and the combo list offers only
    ''' the GroupId '1' names of tblGeneralMaster.
    ''' </summary>
    Private Sub frmSplReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        fillgrid()
        loadindividual("select * from tblSplReport order by Groupp")
        FillCombo(cboGroup, conSoft, "select Name from tblGeneralMaster where GroupId = '1' order by Name ", "Name", "")
        cmdSubmit.Enabled = False
        flagInsert = False
        cmdClose.Visible = False
        cmdPrint.Visible = False
        GroupBox2.Visible = False
        lblMsg.Text = ""
    End Sub

    ''' <summary>
    ''' Builds the next code from max(Id) by dropping the first character, adding one and
    ''' zero-padding to five digits, for example "G00041" gives 41 + 1 = 42 and then "G00042"; an
    ''' empty table gives "G00001". ExecuteScalar needs conSoft to be open already, while the
    ''' adapter Fill does not.
    ''' </summary>
    Private Function AutoCode() As String
        strQuery = "Select max(Id) from tblSplReport "
        Dim mydata As New DataSet
        Dim cmd1 As New OleDb.OleDbCommand(strQuery, conSoft)
        Dim adp1 As New OleDb.OleDbDataAdapter(cmd1)
        adp1.Fill(mydata)
        Dim Temp As String = IIf(IsDBNull(cmd1.ExecuteScalar), "", cmd1.ExecuteScalar)
        If Temp = "" Then
            var = "G00001"
        Else
            var = mydata.Tables(0).Rows(0)(0)
            Dim FPart As String = Mid(var, 2, var.Length)
            ' The string-plus-number addition converts FPart to a number, so var holds the
            ' unpadded count, such as "42".
            var = FPart + 1
            FPart = Format(CInt(var), "00000")
            var = "G" + FPart
        End If
        adp1.Dispose()
        mydata.Dispose()
        cmd1.Dispose()
        Return (var)
    End Function

    Private Sub Submit()
        Try
            ' Header text is converted to proper case before it is saved.
            txtName.Text = StrConv(txtName.Text, VbStrConv.ProperCase, 3)
            If flagInsert = True Then
                Dim check As Boolean
                ' An insert is refused when tblSplReport already holds the same Groupp, so this
                ' path keeps at most one row per group; doubling single quotes keeps them literal
                ' inside the SQL string.
                check = isidexist("select count(Groupp) from tblSplReport where  Groupp = '" & Replace(cboGroup.Text, "'", "''") & "' ")
                If check = True Then
                    MsgBox("This Special Report is already exists.")
                    cboGroup.Focus()
                    Exit Sub

                End If
                ' The name is checked against the GroupId '1' rows of tblGeneralMaster, the same
                ' set the list offers.
                check = isidexist("select count(Name) from tblGeneralMaster where GroupId = '1' and Name = '" & Replace(cboGroup.Text, "'", "''") & "' ")
                If check = False Then
                    MsgBox("This Name is not found.")
                    cboGroup.Focus()
                    Exit Sub
                End If
                ' Only Groupp and Header are supplied; Id is not set by this statement.
                strQuery = "insert into tblSplReport(Groupp,Header) values( '" & Replace(cboGroup.Text, "'", "''") & "','" & Replace(txtName.Text, "'", "''") & "')"
            Else
                If flagInsert = False Then
                    ' The row is found by the current combo text, and the same text is written
                    ' back to Groupp, so in effect only Header changes.
                    strQuery = "update tblSplReport set Header='" & Replace(txtName.Text, "'", "''") & "' ,Groupp='" & Replace(cboGroup.Text, "'", "''") & "' where Groupp='" & Replace(cboGroup.Text, "'", "''") & "'  "
                Else
                    MsgBox("Invalid Update")
                End If
            End If

            ' ExecuteNonQuery needs an open connection; the connection is left open afterwards.
            If conSoft.State = ConnectionState.Closed Then conSoft.Open()

            dbSqlCommand = New System.Data.OleDb.OleDbCommand()
            dbSqlCommand.Connection = conSoft
            dbSqlCommand.CommandText = strQuery
            dbSqlCommand.CommandType = CommandType.Text
            Dim affected As Integer = dbSqlCommand.ExecuteNonQuery()
            ' With no rows affected, the buttons stay in edit mode with Submit still enabled, so
            ' the user can correct the input and submit again.
            If affected = 0 Then
                MsgBox("This Special Report is not found.")
                Exit Sub
            End If
            cmdNew.Enabled = True
            cmdUpdate.Enabled = True
            cmdDelete.Enabled = True
            cmdExit.Enabled = True
            cmdGrid.Enabled = True
            cmdSubmit.Enabled = False

            cmdClose.Visible = False
            fillgrid()
            ' flagInsert is not reset here, so after an insert it stays True until cmdUpdate or a
            ' grid click.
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
    ''' <summary>
    ''' Runs on both click and current-cell change, so keyboard movement in the grid also loads the
    ''' record. Column 0 holds the Groupp value, under its alias Special Report.
    ''' </summary>
    Private Sub GridClick()
        If gridView.VisibleRowCount > 0 Then
            Dim row As Integer
            row = gridView.CurrentRowIndex
            rowcounter = row
            Id = gridView.Item(row, 0) & ""
            strQuery = "select * from tblSplReport where Groupp ='" & Replace(gridView.Item(row, 0) & "", "'", "''") & "'"

            loadindividual(strQuery)
            flagInsert = False
        End If

    End Sub

    ''' <summary>
    ''' The two widths apply to the Special Report and Header columns, and they are set only when
    ''' rows exist. The result is kept in the shared mytable, which cmdGrid_Click reads afterwards.
    ''' </summary>
    Private Sub fillgrid()
        Try
            Dim arrHeadings() As Integer = {220, 280}

            strQuery = "select Groupp as [Special Report],Header  from tblSplReport order by Groupp"

            mytable = getSQLResult(strQuery, False)
            gridView.DataSource = mytable

            If mytable.Rows.Count > 0 Then
                SetGridColWidth(mytable, gridView, arrHeadings, "Jordan")
                gridView.ReadOnly = True
            End If


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub FillComboGroup()
        Try
            ' Loads the combo list from tblGroupMaster rather than from tblGeneralMaster.
            FillCombo(cboGroup, conSoft, "select Groupp from tblGroupMaster order by Groupp ", "Groupp", "")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub


    '####################################################################
    '   Name        : delete
    '   Description : this function is used to delete the selected record
    '   Parameter   :none
    '   Return :no
    '####################################################################
    Private Sub delete()
        Try
            Dim opr As DialogResult
            opr = MessageBox.Show("Do you want to delete the record ?", "Soft", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

            If opr = DialogResult.No Then
                Exit Sub
            End If
            ' Removes every row whose Groupp equals the combo text, then shows the first remaining
            ' row, or blank inputs when none is left.
            strQuery = "Delete * from tblSplReport where Groupp='" & Replace(cboGroup.Text, "'", "''") & "'  "
            getSQLResult(strQuery, False)

            loadindividual("SELECT * FROM tblSplReport order by Groupp")
            lblMsg.Text = "Delete successfully."
            fillgrid()
            cmdDelete.Focus()
            Exit Sub
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Shows only the first row of the query; an empty result clears both inputs, and errors are
    ''' reported through Err.Description.
    ''' </summary>
    Private Sub loadindividual(ByVal strsql As String)
        Try
            Dim regtable As New DataSet
            Dim objdataadapterreg As OleDb.OleDbDataAdapter
            Dim selectedrowreg As DataRow
            regtable.Clear()
            objdataadapterreg = New OleDb.OleDbDataAdapter(strsql, conSoft)
            objdataadapterreg.Fill(regtable, "tblSplReport")

            Dim no As Integer
            If regtable.Tables("tblSplReport").Rows.Count > 0 Then
                ' no is never assigned, so it is 0 and the first row is taken.
                selectedrowreg = regtable.Tables("tblSplReport").Rows(no)
                cboGroup.Text = selectedrowreg("Groupp").ToString
                txtName.Text = selectedrowreg("Header").ToString


                objdataadapterreg.Dispose()
                regtable.Dispose()

            Else
                txtName.Text = ""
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
    ''' Works like loadindividual, but reads tblGroupMaster and also stores GroupId.
    ''' </summary>
    Private Sub loadGroup(ByVal strsql As String)
        Try
            Dim regtable As New DataSet
            Dim objdataadapterreg As OleDb.OleDbDataAdapter
            Dim selectedrowreg As DataRow
            regtable.Clear()
            objdataadapterreg = New OleDb.OleDbDataAdapter(strsql, conSoft)
            objdataadapterreg.Fill(regtable, "tblGroupMaster")

            Dim no As Integer
            If regtable.Tables("tblGroupMaster").Rows.Count > 0 Then
                selectedrowreg = regtable.Tables("tblGroupMaster").Rows(no)
                GroupId = selectedrowreg("GroupId").ToString
                cboGroup.Text = selectedrowreg("Groupp").ToString


                objdataadapterreg.Dispose()
                regtable.Dispose()

            Else
                GroupId = ""
                cboGroup.Text = ""

            End If

        Catch
            MsgBox(Err.Description)
        End Try
    End Sub

    Private Sub CmdNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNew.Click
        cmdNew.Enabled = False
        cmdUpdate.Enabled = False
        cmdDelete.Enabled = False
        cmdGrid.Enabled = False
        cmdSubmit.Enabled = True
        flagInsert = True
        txtName.Text = ""
        cboGroup.Text = ""
        lblMsg.Text = ""
        cboGroup.Focus()
    End Sub

    Private Sub CmdSubmit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSubmit.Click
        Submit()
    End Sub

    Private Sub CmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub CmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        ' The record named "Billing On" can never be deleted through this button.
        If cboGroup.Text <> "Billing On" Then
            delete()
        End If

    End Sub

    Private Sub CmdUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdate.Click
        ' Edit mode keeps the loaded Groupp, so only the header is meant to be typed before
        ' Submit.
        flagInsert = False
        cmdNew.Enabled = False
        cmdUpdate.Enabled = False
        cmdDelete.Enabled = False
        cmdGrid.Enabled = False
        cmdSubmit.Enabled = True
        lblMsg.Text = ""
        txtName.Focus()
    End Sub

    Private Sub cmdGrid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrid.Click
        gridView.Visible = True
        cmdClose.Visible = True
        cmdPrint.Visible = True
        GroupBox2.Visible = True
        lblMsg.Text = ""
        fillgrid()
        If mytable.Rows.Count > 0 Then

            ' A row is reselected only when one was clicked earlier and its index still fits the
            ' refreshed table, for example rowcounter 3 with 3 rows skips reselection.
            If Id = "" OrElse rowcounter >= mytable.Rows.Count Then
            Else
                gridView.Select(rowcounter)
            End If
        End If

        gridView.Focus()
    End Sub

    Private Sub gridView_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles gridView.Click
        GridClick()
    End Sub


    Private Sub gridView_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles gridView.CurrentCellChanged
        GridClick()
    End Sub

    Private Sub cboGroup_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboGroup.GotFocus
        ' Opens the list as soon as the combo gets focus.
        cboGroup.DroppedDown = True

    End Sub

    Private Sub cboGroup_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboGroup.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter copies the chosen group name into the header as a default, then moves to it.
            txtName.Text = cboGroup.Text
            txtName.Focus()
            Exit Sub
        End If
    End Sub

    Private Sub cboGroup_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboGroup.SelectedIndexChanged
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        gridView.Visible = False
        cmdPrint.Visible = False
        cmdClose.Visible = False
        GroupBox2.Visible = False
    End Sub

    Private Sub txtName_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtName.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter in the header submits, and the Up arrow moves back to the group combo.
            CmdSubmit_Click(Me, e)
        End If
        If e.KeyCode = Keys.Up Then
            cboGroup.Focus()
        End If
    End Sub


    Private Sub cmdOut2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOut2.Click
        ' Cancels a pending New or Update by restoring the buttons; the inputs and flagInsert are
        ' left as they are.
        If cmdSubmit.Enabled = True Then
            cmdNew.Enabled = True
            cmdUpdate.Enabled = True
            cmdDelete.Enabled = True
            cmdGrid.Enabled = True
            cmdSubmit.Enabled = False
            Exit Sub
        End If
    End Sub

    Private Sub cboUpdate_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboUpdate.GotFocus
        Try
            ' The list is refilled on every focus, so it shows the groups saved in tblSplReport at
            ' that moment.
            FillCombo(cboUpdate, conSoft, "select Groupp from tblSplReport order by Groupp ", "Groupp", "")
            cboUpdate.DroppedDown = True

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub cboUpdate_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboUpdate.SelectedIndexChanged
        ' Picking a group loads its saved record into the inputs.
        loadindividual("Select * from tblSplReport where Groupp='" & Replace(cboUpdate.Text, "'", "''") & "'")
    End Sub

    Private Sub txtName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtName.TextChanged

    End Sub
End Class
