' Maintains the rows of tblTestMaster through a Windows form that shows one record in text boxes
' and lists all of them in a grid. load copies the first row of any query into the boxes and into
' GroupId and SubGroupId. Submit builds an insert or an update from those same boxes, and
' flagInsert picks which one. New sets flagInsert True and generates the next TestId and TestCode
' from the current maximum TestId; the Update button, grid selection and form load set it False.
' The group and subgroup lists come from tblGeneralMaster, and picking a name looks up its Id so
' the saved row carries both. Every value spliced into SQL text passes through SqlText first.
Imports System.Data.OleDb
Public Class frmTestMaster
    ''' <summary>
    ''' rowcounter records the grid row that GridClick last loaded. [var] is the working string that
    ''' AutoCode and AutoCodeCode build their result in, so each call overwrites the previous one.
    ''' </summary>
    Dim rowcounter As Integer, [var] As String

    Dim dbSqlCommand As OleDbCommand

    ''' <summary>
    ''' New sets this True. Form load, GridClick, Out after a New and the Update button set it
    ''' False. Submit reads it to choose insert or update and to pick the success message.
    ''' </summary>
    Dim flagInsert As Boolean = False

    Dim FullPaid As String
    Dim DuplicateValue As Decimal

    ''' <summary>
    ''' GroupId and SubGroupId hold the tblGeneralMaster Id of the chosen group and subgroup. load
    ''' fills them from the record and loadGroup/loadSubGroup fill them from the list choice. Submit
    ''' writes them next to the group and subgroup names.
    ''' </summary>
    Dim GroupId, SubGroupId, CompositionId, CompanyId, BatchId, GodownId As String
    Dim flagInsertBatch As Boolean = False

    ''' <summary>
    ''' Shared by the Charge, MMin and MMax boxes. A KeyDown handler sets it and the KeyPress
    ''' handler for the same keystroke reads it. KeyDown fires before KeyPress for a key, so the
    ''' flag always describes the key being typed.
    ''' </summary>
    Dim nonNumberEntered As Boolean = False
    Dim OrderByy As String
    Private Sub frmTestMaster_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' This query has no ORDER BY, so the record shown at start is whichever row the
            ' provider returns first.
            Call load("select * from tblTestMaster ")
            fillgrid()
            flagInsert = False
            lblMsg.Text = ""

            ' For example "12.5" is shown as "12.50". A non-numeric stored value makes CDec throw,
            ' and the Catch reports it in a message box.
            If txtCharge.Text <> "" Then txtCharge.Text = Format(CDec(txtCharge.Text), "0.00")

            ' Rows with GroupId '1' in tblGeneralMaster supply the group names; the subgroup list
            ' uses GroupId '4' instead.
            Call FillCombo(cboGroup, conSoft, "select Name from tblGeneralMaster where GroupId = '1' order by Name ", "Name", "")


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Returns the next TestId as "T" plus five zero-padded digits, or "T00001" when the table has
    ''' no TestId yet. Because the width is fixed, the string MAX returned by the query agrees with
    ''' numeric order up to T99999.
    ''' </summary>
    Private Function AutoCode() As String

        Dim daTeSt As OleDbDataAdapter
        Dim dbSqlCommandd As OleDbCommand

        Dim dstest As DataSet = New DataSet
        Dim dStestString As String

        strQuery = "Select max(TestId) from tblTestMaster "
        dbSqlCommandd = New OleDbCommand(strQuery, conSoft)

        daTeSt = New OleDbDataAdapter(dbSqlCommandd)
        daTeSt.Fill(dstest)
        ' ExecuteScalar needs an open connection, while the adapter's Fill opens and closes it by
        ' itself. AutoCodeCode does not open conSoft and is always called right after this method,
        ' so it relies on this line.
        If conSoft.State = ConnectionState.Closed Then conSoft.Open()
        ' IIf evaluates all three arguments, so the scalar query runs three times. An empty table
        ' yields DBNull, which becomes "" and selects the first-code branch.
        dStestString = IIf(IsDBNull(dbSqlCommandd.ExecuteScalar()) Or _
                                       IsNothing(dbSqlCommandd.ExecuteScalar()), "", dbSqlCommandd.ExecuteScalar())

        If dStestString = "" Then

            [var] = "T00001"
        Else

            [var] = dstest.Tables(0).Rows(0)(0)
            Dim str As String
            ' Worked example: a maximum of "T00041" gives "00041". Adding 1 converts it to the
            ' number 42, Format makes "00042", and the result is "T00042".
            str = Mid([var], 2, [var].Length)
            [var] = str + 1
            str = Format(CInt([var]), "00000")
            [var] = "T" + str
        End If
        daTeSt.Dispose()
        dstest.Dispose()
        dbSqlCommandd.Dispose()
        Return [var]
    End Function

    ''' <summary>
    ''' Derives TestCode from the same maximum TestId: it drops the first character and adds one
    ''' without padding, or returns "1" when the table is empty. For example, "T00041" gives "42".
    ''' </summary>
    Private Function AutoCodeCode() As String

        Dim daTeSt As OleDbDataAdapter
        Dim dbSqlCommandd As OleDbCommand

        Dim dstest As DataSet = New DataSet
        Dim dStestString As String

        strQuery = "Select max(TestId) from tblTestMaster "
        dbSqlCommandd = New OleDbCommand(strQuery, conSoft)

        daTeSt = New OleDbDataAdapter(dbSqlCommandd)
        daTeSt.Fill(dstest)
        ' There is no Open call here, so ExecuteScalar depends on conSoft already being open from
        ' the AutoCode call that comes first in both CmdNew_Click and Submit.
        dStestString = IIf(IsDBNull(dbSqlCommandd.ExecuteScalar()) Or _
                                       IsNothing(dbSqlCommandd.ExecuteScalar()), "", dbSqlCommandd.ExecuteScalar())

        If dStestString = "" Then

            [var] = "1"
        Else

            [var] = dstest.Tables(0).Rows(0)(0)
            Dim str As String
            str = Mid([var], 2, [var].Length)
            [var] = str + 1
        End If
        daTeSt.Dispose()
        dstest.Dispose()
        dbSqlCommandd.Dispose()
        Return [var]
    End Function
    ''' <summary>
    ''' Validates the form and saves it as a new or changed tblTestMaster row. It then reloads the
    ''' grid and returns the buttons to browse state. Any failure, including a non-numeric charge,
    ''' ends in the Catch message and leaves Submit enabled.
    ''' </summary>
    Private Sub Submit()

        Try

            ' The test name is the only field checked for being filled in; every other box may be
            ' saved empty.
            If txtTest.Text = "" Then
                MsgBox("Please enter Product Name.")
                txtTest.Focus()
                Exit Sub
            End If

            ' Normalises the charge before it is saved: "7" becomes "7.00" and an empty box
            ' becomes "0".
            If txtCharge.Text <> "" Then txtCharge.Text = Format(CDec(txtCharge.Text), "0.00") Else txtCharge.Text = "0"


            If flagInsert = True Then

                ' A row with the same Test name blocks the insert. Test names are kept unique this
                ' way, and GridClick and SearchUpdate rely on that.
                If isidexist("select count(Test) from tblTestMaster where  Test= '" & SqlText(Me.txtTest.Text) & "' ") = True Then
                    MsgBox("Name is already exists.")
                    txtTest.Focus()
                    Exit Sub
                End If

                ' If the TestId generated at New time is already in the table by now, a fresh
                ' TestId and TestCode are generated from the current maximum. This replaces the
                ' values shown instead of stopping the save.
                If isidexist("select count(TestId) from tblTestMaster where  TestId = '" & SqlText(Me.txtId.Text) & "' ") = True Then
                    txtId.Text = AutoCode()
                    txtCode.Text = AutoCodeCode()
                End If

                ' The column list and the value list are in the same order. Charge is written as
                ' the formatted text from txtCharge.
                strQuery = "insert into tblTestMaster(UserIdNew,GroupId,Groupp,SubGroupId,SubGroup,TestId,TestCode,Test,Range,Charge,MMin,MMax,FMin,FMax,Extention) values( '" & SqlText(UserId) & "','" & SqlText(GroupId) & "','" & SqlText(cboGroup.Text) & "','" & SqlText(SubGroupId) & "','" & SqlText(cboSubGroup.Text) & "','" & SqlText(Me.txtId.Text) & "','" & SqlText(Me.txtCode.Text) & "','" & SqlText(Me.txtTest.Text) & "','" & SqlText(Me.txtRange.Text) & "','" & SqlText(Me.txtCharge.Text) & "','" & SqlText(txtMMin.Text) & "','" & SqlText(txtMMax.Text) & "','" & SqlText(txtFMin.Text) & "','" & SqlText(txtFMax.Text) & "','" & SqlText(txtExtention.Text) & "')"
            ElseIf flagInsert = False Then
                ' This check leaves out the record being edited, so saving a record under its own
                ' unchanged name passes.
                If isidexist("select count(Test) from tblTestMaster where  Test= '" & SqlText(Me.txtTest.Text) & "' and TestId <> '" & SqlText(Me.txtId.Text) & "' ") = True Then
                    MsgBox("Name is already exists.")
                    txtTest.Focus()
                    Exit Sub
                End If
                ' The WHERE clause uses the same txtId value that is written to TestId, so the key
                ' column keeps its value and only the other columns change.
                strQuery = "update tblTestMaster set UserIdUpdate='" & SqlText(UserId) & "',GroupId='" & SqlText(GroupId) & "',Groupp='" & SqlText(cboGroup.Text) & "',SubGroupId='" & SqlText(SubGroupId) & "',SubGroup='" & SqlText(cboSubGroup.Text) & "',TestId='" & SqlText(Me.txtId.Text) & "',TestCode='" & SqlText(Me.txtCode.Text) & "',Test='" & SqlText(Me.txtTest.Text) & "',Range='" & SqlText(Me.txtRange.Text) & "',Charge='" & SqlText(Me.txtCharge.Text) & "',MMin='" & SqlText(Me.txtMMin.Text) & "',MMax='" & SqlText(Me.txtMMax.Text) & "',FMin='" & SqlText(Me.txtFMin.Text) & "',FMax='" & SqlText(Me.txtFMax.Text) & "',Extention='" & SqlText(Me.txtExtention.Text) & "' where TestId='" & SqlText(Me.txtId.Text) & "'  "
            Else
                MsgBox("Invalid Update")
            End If

            ' Both branches end here with strQuery holding the statement, which runs through the
            ' form-level command on the shared connection.
            If conSoft.State = ConnectionState.Closed Then conSoft.Open()
            dbSqlCommand = New OleDbCommand
            dbSqlCommand.Connection = conSoft
            dbSqlCommand.CommandText = strQuery
            dbSqlCommand.CommandType = CommandType.Text
            dbSqlCommand.ExecuteNonQuery()
            Call fillgrid()
            cmdNew.Enabled = True
            cmdUpdate.Enabled = True
            cmdDelete.Enabled = True
            cmdSubmit.Enabled = False
            cmdExit.Enabled = True
            cmdNew.Focus()
            ' flagInsert still holds the mode that was used for the save, so the message matches
            ' the action just done.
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
    ''' Loads the record for the selected grid row into the fields and switches to update mode. It
    ''' does nothing while the grid shows no rows.
    ''' </summary>
    Private Sub GridClick()
        If gridView.VisibleRowCount > 0 Then
            Dim i As Integer
            i = gridView.CurrentRowIndex
            rowcounter = i
            ' Column 2 is Test in both grid layouts (fillgrid and the group ordering), so the
            ' lookup works under either sort. Appending "" turns a DBNull cell into an empty
            ' string.
            strQuery = "select * from tblTestMaster where Test ='" & SqlText(gridView.Item(i, 2) & "") & "'" & " order by Test"
            Call load(strQuery)
            flagInsert = False
        End If
    End Sub
    Private Sub fillgrid()

        Try
            ' Ten columns here, matching the ten widths passed to SetGridColWidth below.
            strQuery = "select Groupp as [Group],SubGroup, Test,Range,Charge,MMin,MMax,FMin,FMax,Extention from tblTestMaster order by Test"
            mytable = getSQLResult(strQuery, False)
            gridView.DataSource = mytable
            SetGridColWidth(mytable, gridView, (New Integer() {110, 150, 120, 107, 110, 100, 100, 100, 100, 100}), "Alex")
            gridView.ReadOnly = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' After a Yes confirmation, deletes the record whose TestId is in txtId. It then shows the
    ''' first remaining record by Test, or clears every field when none remain, and refreshes the
    ''' grid.
    ''' </summary>
    Private Sub Delete()
        Dim res As DialogResult
        Try
            res = MessageBox.Show("Do you want to delete the record ?", "Soft", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If res = Windows.Forms.DialogResult.No Then Exit Sub
            strQuery = "Delete * from tblTestMaster where TestId='" & SqlText(Me.txtId.Text) & "'  "
            Call getSQLResult(strQuery, False)
            Call load("SELECT * FROM tblTestMaster order by Test")
            Me.lblMsg.Text = "Delete  successfully."
            Call fillgrid()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Copies the first row returned by strsql into the edit fields and the Id fields. Any further
    ''' rows are ignored, and an empty result clears everything instead.
    ''' </summary>
    Private Sub load(ByVal strsql As String)
        Try
            Dim mydatadapter As OleDbDataAdapter
            Dim myrow As DataRow
            Dim mydataset As New DataSet
            mydataset.Clear()
            mydatadapter = New OleDbDataAdapter(strsql, conSoft)
            mydatadapter.Fill(mydataset, "tblTestMaster")
            If mydataset.Tables("tblTestMaster").Rows.Count > 0 Then
                myrow = mydataset.Tables("tblTestMaster").Rows(0)
                GroupId = myrow("GroupId").ToString
                cboGroup.Text = myrow("Groupp").ToString
                SubGroupId = myrow("SubGroupId").ToString
                cboSubGroup.Text = myrow("SubGroup").ToString
                txtId.Text = myrow("TestId").ToString
                ' DataRow lookup by column name ignores case, so "testCode" reads the TestCode
                ' column.
                txtCode.Text = myrow("testCode").ToString
                txtTest.Text = myrow("Test").ToString
                txtRange.Text = myrow("Range").ToString
                txtCharge.Text = myrow("Charge").ToString
                txtMMin.Text = myrow("MMin").ToString
                txtMMax.Text = myrow("MMax").ToString
                txtFMin.Text = myrow("FMin").ToString
                txtFMax.Text = myrow("FMax").ToString
                txtExtention.Text = myrow("Extention").ToString


                mydatadapter.Dispose()
                mydataset.Dispose()
            Else

                ' When no row matches, every box and both Ids are blanked, so a later Submit would
                ' save empty values unless the user types new ones.
                GroupId = ""
                cboGroup.Text = ""
                SubGroupId = ""
                cboSubGroup.Text = ""
                txtId.Text = ""
                txtCode.Text = ""
                txtTest.Text = ""
                txtRange.Text = ""
                txtCharge.Text = ""
                txtMMin.Text = ""
                txtMMax.Text = ""
                txtFMin.Text = ""
                txtFMax.Text = ""
                txtExtention.Text = ""
                txtExtention.Focus()


            End If
        Catch
            MsgBox(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Reloads the group list from the GroupId '1' rows of tblGeneralMaster.
    ''' </summary>
    Private Sub FillComboGroup()

        Try

            Call FillCombo(cboGroup, conSoft, "select Name from tblGeneralMaster where GroupId = '1' order by Name ", "Name", "")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Resolves GroupId from whatever text is in the group box; New uses it to look the group up
    ''' again after clearing GroupId.
    ''' </summary>
    Private Sub SearchGroup()
        Try
            ' The match is on Name alone and does not check the row's GroupId, so the first
            ' tblGeneralMaster row with that name supplies the Id.
            strQuery = "select * from tblGeneralMaster where Name='" & SqlText(cboGroup.Text) & "' "
            loadGroup(strQuery)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Reloads the subgroup list from the GroupId '4' rows of tblGeneralMaster.
    ''' </summary>
    Private Sub FillComboSubGroup()

        Try

            Call FillCombo(cboSubGroup, conSoft, "select Name from tblGeneralMaster where GroupId = '4' order by Name ", "Name", "")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Sets SubGroupId and the subgroup box from the first tblGeneralMaster row of strsql. When the
    ''' name is not found, both are cleared.
    ''' </summary>
    Private Sub loadSubGroup(ByVal strsql As String)
        Try
            Dim mydatadapter As OleDbDataAdapter
            Dim myrow As DataRow
            Dim mydataset As New DataSet
            mydataset.Clear()
            mydatadapter = New OleDbDataAdapter(strsql, conSoft)
            mydatadapter.Fill(mydataset, "tblGeneralMaster")
            If mydataset.Tables("tblGeneralMaster").Rows.Count > 0 Then
                myrow = mydataset.Tables("tblGeneralMaster").Rows(0)

                SubGroupId = myrow("Id").ToString
                cboSubGroup.Text = myrow("Name").ToString


                mydatadapter.Dispose()
                mydataset.Dispose()
            Else

                SubGroupId = ""
                cboSubGroup.Text = ""


            End If
        Catch

            MsgBox(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Sets GroupId and the group box from the first tblGeneralMaster row of strsql. An unknown
    ''' name blanks both the Id and the typed text.
    ''' </summary>
    Private Sub loadGroup(ByVal strsql As String)
        Try
            Dim mydatadapter As OleDbDataAdapter
            Dim myrow As DataRow
            Dim mydataset As New DataSet
            mydataset.Clear()
            mydatadapter = New OleDbDataAdapter(strsql, conSoft)
            mydatadapter.Fill(mydataset, "tblGeneralMaster")
            If mydataset.Tables("tblGeneralMaster").Rows.Count > 0 Then
                myrow = mydataset.Tables("tblGeneralMaster").Rows(0)

                GroupId = myrow("Id").ToString
                cboGroup.Text = myrow("Name").ToString


                mydatadapter.Dispose()
                mydataset.Dispose()
            Else

                GroupId = ""
                cboGroup.Text = ""


            End If
        Catch

            MsgBox(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Fills the quick-search list with every Test name, in name order.
    ''' </summary>
    Private Sub FillComboUpdate()

        Try

            Call FillCombo(cboUpdate, conSoft, "select Test from tblTestMaster  order by Test ", "Test", "")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Loads the record whose Test equals the chosen name. flagInsert is left unchanged.
    ''' </summary>
    Private Sub SearchUpdate()
        Try
            strQuery = "select * from tblTestMaster where Test='" & SqlText(cboUpdate.Text) & "' "
            load(strQuery)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Puts the form in insert mode. Every other button is locked until Submit or Out re-enables
    ''' them.
    ''' </summary>
    Private Sub CmdNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNew.Click
        cmdNew.Enabled = False
        cmdUpdate.Enabled = False
        cmdDelete.Enabled = False
        cmdExit.Enabled = False
        cmdSubmit.Enabled = True
        ' AutoCode must run before AutoCodeCode because it is the one that opens conSoft.
        txtId.Text = AutoCode()
        txtCode.Text = AutoCodeCode()
        flagInsert = True
        txtTest.Text = ""
        ' GroupId is cleared while the group text is kept, then looked up again from that text
        ' through loadGroup. Picking a group in the list also fills it.
        GroupId = ""
        SearchGroup()
        ' The subgroup box and SubGroupId are not cleared here, so a new record starts with the
        ' subgroup of the record shown before.
        txtRange.Text = ""
        txtCharge.Text = ""
        txtMMin.Text = ""
        txtMMax.Text = ""
        txtFMin.Text = ""
        txtFMax.Text = ""
        txtExtention.Text = ""
        cboGroup.Focus()
    End Sub
    Private Sub CmdSubmit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSubmit.Click
        Submit()
    End Sub
    Private Sub CmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
        ' Dispose follows Close so that the form's controls and components are released right
        ' away.
        Me.Dispose()
    End Sub
    Private Sub CmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        ' Deleting is allowed only when ProductDelete holds "Y"; otherwise MsgPermision is shown
        ' and nothing changes.
        If ProductDelete = "Y" Then
            Delete()
        Else
            MsgPermision()
        End If
    End Sub
    ''' <summary>
    ''' Nothing is reloaded here: the record already on screen becomes the one Submit updates, and
    ''' the fields can then be edited in place.
    ''' </summary>
    Private Sub CmdUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdate.Click
        If ProductUpdate = "Y" Then
            flagInsert = False
            cmdNew.Enabled = False
            cmdUpdate.Enabled = False
            cmdDelete.Enabled = False
            cmdExit.Enabled = False
            cmdSubmit.Enabled = True
            lblMsg.Text = ""
        Else
            MsgPermision()
        End If


    End Sub
    Private Sub gridView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        GridClick()
    End Sub
    Private Sub gridView_CurrentCellChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        GridClick()
    End Sub
    Private Sub cboGroup_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboGroup.GotFocus
        cboGroup.DroppedDown = True
    End Sub
    Private Sub cboGroup_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboGroup.KeyDown
        If e.KeyCode = Keys.Enter Then txtTest.Focus()
    End Sub
    Private Sub cboGroup_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboGroup.LostFocus

    End Sub


    ''' <summary>
    ''' Each choice in the group list resolves its Id at once, so GroupId follows the visible name.
    ''' </summary>
    Private Sub cboGroup_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboGroup.SelectedIndexChanged
        loadGroup("select * from tblGeneralMaster where Name='" & SqlText(cboGroup.Text) & "' ")
    End Sub
    Private Sub txtTest_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtTest.KeyDown
        If e.KeyCode = Keys.Enter Then txtRange.Focus()
        If e.KeyCode = Keys.Up Then cboGroup.Focus()
    End Sub
    Private Sub rdoOrdeyByName_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoOrdeyByName.CheckedChanged
        lblMsg.Text = ""
        Call fillgrid()
    End Sub
    Private Sub rdoOrderByGroup_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoOrderByGroup.CheckedChanged
        Try
            lblMsg.Text = ""
            ' This layout has only five columns and five widths. Widths and read-only are applied
            ' only when rows exist.
            strQuery = "select Groupp as [Group],SubGroup, Test,Range,Charge from tblTestMaster order by Groupp"
            mytable = getSQLResult(strQuery, False)
            gridView.DataSource = mytable
            If mytable.Rows.Count > 0 Then
                SetGridColWidth(mytable, gridView, (New Integer() {110, 120, 120, 107, 110}), "Alex")
                gridView.ReadOnly = True
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' The list is refilled on every focus, so names saved since the last time appear.
    ''' </summary>
    Private Sub cboUpdate_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboUpdate.GotFocus
        Call FillComboUpdate()
        cboUpdate.DroppedDown = True
    End Sub
    Private Sub cboUpdate_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboUpdate.SelectedIndexChanged
        SearchUpdate()
    End Sub
    Private Sub gridView_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gridView.Click
        GridClick()
    End Sub
    Private Sub gridView_CurrentCellChanged1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gridView.CurrentCellChanged
        GridClick()
    End Sub
    Private Sub txtRange_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtRange.KeyDown
        If e.KeyCode = Keys.Enter Then txtCharge.Focus()
        If e.KeyCode = Keys.Up Then txtTest.Focus()
    End Sub
    Private Sub txtCharge_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCharge.KeyDown
        ' Allows only top-row digits, keypad digits, Backspace and both decimal-point keys. Any
        ' other key, the minus sign included, sets the flag that the KeyPress handler uses to drop
        ' the character.
        nonNumberEntered = False
        ' Determine whether the keystroke is a number from the top of the keyboard.
        If e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9 Then
            ' Determine whether the keystroke is a number from the keypad.
            If e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9 Then
                ' Determine whether the keystroke is a backspace.
                If e.KeyCode <> Keys.Back Then
                    If e.KeyCode <> Keys.Decimal Then
                        If e.KeyCode <> Keys.OemPeriod Then
                            ' A key other than 0-9 was pressed, set flag.
                            nonNumberEntered = True
                        End If
                    End If
                End If
            End If
        End If

        ' Enter and Up move through the fields in form order: Test, Range, Charge, MMin, MMax,
        ' FMin, FMax, Extention.
        If e.KeyCode = Keys.Enter Then txtMMin.Focus()
        If e.KeyCode = Keys.Up Then txtRange.Focus()

    End Sub
    Private Sub cmdOut2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOut2.Click
        ' Out ends the edit without saving. A cancelled New shows the first record again, as on
        ' load; otherwise the fields keep what was typed.
        If cmdSubmit.Enabled = True AndAlso flagInsert = True Then
            Call load("select * from tblTestMaster ")
            flagInsert = False
        End If
        cmdNew.Enabled = True
        cmdUpdate.Enabled = True
        cmdDelete.Enabled = True
        cmdSubmit.Enabled = False
        cmdExit.Enabled = True

    End Sub

    Private Sub cboSubGroup_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSubGroup.GotFocus
        Call FillCombo(cboSubGroup, conSoft, "select Name from tblGeneralMaster where GroupId = '4' order by Name ", "Name", "")
        cboSubGroup.DroppedDown = True
    End Sub
    Private Sub cboSubGroup_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboSubGroup.KeyDown
        If e.KeyCode = Keys.Enter Then txtTest.Focus()
    End Sub
    Private Sub cboSubGroup_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSubGroup.SelectedIndexChanged
        Try
            loadSubGroup("select * from tblGeneralMaster where Name='" & SqlText(cboSubGroup.Text) & "' ")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub


    Private Sub gridView_Navigate(ByVal sender As System.Object, ByVal ne As System.Windows.Forms.NavigateEventArgs) Handles gridView.Navigate

    End Sub
    ''' <summary>
    ''' Uses the same key filter as the Charge box. Enter moves on to MMax and Up goes back to
    ''' Charge.
    ''' </summary>
    Private Sub txtMin_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtMMin.KeyDown
        nonNumberEntered = False
        ' Determine whether the keystroke is a number from the top of the keyboard.
        If e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9 Then
            ' Determine whether the keystroke is a number from the keypad.
            If e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9 Then
                ' Determine whether the keystroke is a backspace.
                If e.KeyCode <> Keys.Back Then
                    If e.KeyCode <> Keys.Decimal Then
                        If e.KeyCode <> Keys.OemPeriod Then
                            ' A key other than 0-9 was pressed, set flag.
                            nonNumberEntered = True
                        End If
                    End If
                End If
            End If
        End If
        If e.KeyCode = Keys.Enter Then txtMMax.Focus()
        If e.KeyCode = Keys.Up Then txtCharge.Focus()

    End Sub
    ''' <summary>
    ''' Uses the same key filter. Enter moves on to FMin and Up goes back to MMin.
    ''' </summary>
    Private Sub txtMMax_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtMMax.KeyDown
        nonNumberEntered = False
        ' Determine whether the keystroke is a number from the top of the keyboard.
        If e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9 Then
            ' Determine whether the keystroke is a number from the keypad.
            If e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9 Then
                ' Determine whether the keystroke is a backspace.
                If e.KeyCode <> Keys.Back Then
                    If e.KeyCode <> Keys.Decimal Then
                        If e.KeyCode <> Keys.OemPeriod Then
                            ' A key other than 0-9 was pressed, set flag.
                            nonNumberEntered = True
                        End If
                    End If
                End If
            End If
        End If

        If e.KeyCode = Keys.Enter Then txtFMin.Focus()
        If e.KeyCode = Keys.Up Then txtMMin.Focus()

    End Sub
    ''' <summary>
    ''' Drops the character when the KeyDown for this key found it outside the allowed set; the same
    ''' rule applies to the MMax and MMin boxes below.
    ''' </summary>
    Private Sub txtCharge_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCharge.KeyPress
        ' Check for the flag being set in the KeyDown event.
        If nonNumberEntered = True Then
            ' Stop the character from being entered into the control.
            e.Handled = True
        End If

    End Sub
    Private Sub txtMax_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMMax.KeyPress
        ' Check for the flag being set in the KeyDown event.
        If nonNumberEntered = True Then
            ' Stop the character from being entered into the control.
            e.Handled = True
        End If

    End Sub
    Private Sub txtMin_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMMin.KeyPress
        ' Check for the flag being set in the KeyDown event.
        If nonNumberEntered = True Then
            ' Stop the character from being entered into the control.
            e.Handled = True
        End If

    End Sub
    Private Sub txtExtention_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtExtention.KeyDown
        ' Enter here ends the entry sequence.
        If e.KeyCode = Keys.Enter Then
            ' This runs Submit only while the Submit button is enabled, using whatever flagInsert
            ' was last set to.
            If cmdSubmit.Enabled Then CmdSubmit_Click(Me, e)
        ElseIf e.KeyCode = Keys.Left Then
            ' In this box Left, not Up, goes back to FMax.
            txtFMax.Focus()
        End If

    End Sub
    Private Sub txtFMin_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtFMin.KeyDown
        ' FMin and FMax only move the focus; they have no key filter in this form.
        If e.KeyCode = Keys.Enter Then
            txtFMax.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtMMax.Focus()
        End If

    End Sub
    Private Sub txtFMax_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtFMax.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtExtention.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtFMin.Focus()
        End If

    End Sub
    ' Doubles single quotes so a value can stand inside a quoted SQL literal.
    Private Function SqlText(ByVal value As String) As String
        ' For example, O'Neil becomes O''Neil, so the value stays inside the quoted literal.
        Return Replace(value, "'", "''")
    End Function
End Class
