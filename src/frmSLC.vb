' Edits rows of tblCLC, each a student record keyed by a serial of the form S plus seven digits,
' and links them to admission rows in tblAdm. On load the form shows the row with the highest
' serial. New, Update and grid selection set the shared flagInsert, and Submit reads it to choose
' INSERT or UPDATE. Pressing Enter in the admission box pulls name, parent, date and address
' values from tblAdm into the form. Saving marks the admission as not continuing in tblAdm and
' tblFeeStatus, and deleting sets it back to continuing in tblAdm. Most parameterised statements
' are built by NewCommand on the shared connection conSoft, so values bind by position.
Imports System.Drawing.Printing
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Data.OleDb
Public Class frmSLC
    ''' <summary>
    ''' Holds the grid row index last loaded by GridClick.
    ''' </summary>
    Dim rowcounter As Integer
    ''' <summary>
    ''' Scratch value used by AutoCode while it computes the next serial.
    ''' </summary>
    Dim var As String
    Dim dbSqlCommand As OleDbCommand
    ''' <summary>
    ''' True from New until the user switches mode, so Submit inserts. Load, Update and grid
    ''' selection set it False, so Submit updates the row whose serial is in txtSLNo.
    ''' </summary>
    Dim flagInsert As Boolean = False
    Dim FullPaid As String
    Dim DuplicateValue As Decimal
    Dim Id As String
    Dim GroupId As String
    Dim nonNumberEntered As Boolean = False
    Dim reportdaStudent As OleDbDataAdapter

    ''' <summary>
    ''' Order matters here. MaxCode puts the highest serial into txtSLNo first, and loadindividual
    ''' then uses that text to show the newest row. Submit stays disabled and the grid panel hidden
    ''' until New, Update or Grid is pressed.
    ''' </summary>
    Private Sub frmSLC_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MaxCode()
        loadindividual("SELECT * FROM tblCLC  where SLNo=?", txtSLNo.Text)
        cmdSubmit.Enabled = False
        flagInsert = False
        gridView.Visible = False
        cmdClose.Visible = False
        cmdPrint.Visible = False
        GroupBox2.Visible = False
        cboUpdate.TabStop = False
        lblMsg.Text = ""

    End Sub

    ''' <summary>
    ''' Marks the row as deleted with DeleteMode='Y' and stamps DateTime1 instead of removing it,
    ''' after a Yes/No confirmation.
    ''' </summary>
    Private Sub DeleteMode()
        Try
            Dim strResult As DialogResult
            strResult = MessageBox.Show("Do you want to delete the record ?", "Soft", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If strResult = DialogResult.No Then Exit Sub

            Dim DD As String
            ' Now is converted to a string here, so DateTime1 receives text in the machine's
            ' current date format.
            DD = Now

            ' The parameters bind by position, so they must be added in the order DateTime1, then
            ' Id.
            strQuery = "update tblCLC set DeleteMode='Y',DateTime1=? where Id=?"
            dbSqlCommand = New OleDbCommand()
            dbSqlCommand.Connection = conSoft
            dbSqlCommand.CommandText = strQuery
            dbSqlCommand.CommandType = CommandType.Text
            dbSqlCommand.Parameters.AddWithValue("?", DD)
            dbSqlCommand.Parameters.AddWithValue("?", If(Id, ""))
            dbSqlCommand.ExecuteNonQuery()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Puts the largest SlNo in tblCLC into txtSLNo, or an empty string when the table is empty,
    ''' without incrementing it.
    ''' </summary>
    Private Sub MaxCode()
        strQuery = "Select max(SlNo) from tblCLC "
        Dim mydataset As New DataSet
        Dim mycommand As New OleDb.OleDbCommand(strQuery, conSoft)
        Dim mydataadapter As New OleDb.OleDbDataAdapter(mycommand)
        mydataadapter.Fill(mydataset)
        ' IIf evaluates every argument, so ExecuteScalar runs twice here. On an empty table MAX
        ' returns DBNull, and the empty string is chosen.
        txtSLNo.Text = IIf(IsDBNull(mycommand.ExecuteScalar), "", mycommand.ExecuteScalar)
        mydataadapter.Dispose()
        mydataset.Dispose()
        mycommand.Dispose()
    End Sub

    ''' <summary>
    ''' Computes the next serial, writes it to txtSLNo and returns it. The digits come from the
    ''' largest existing SlNo, so every serial is expected to be S followed by digits. MAX compares
    ''' the text, which gives numeric order only while all serials keep seven digits.
    ''' </summary>
    Private Function AutoCode() As String
        strQuery = "Select max(SlNo) from tblCLC "
        Dim mydataset As New DataSet
        Dim mycommand As New OleDb.OleDbCommand(strQuery, conSoft)
        Dim mydataadapter As New OleDb.OleDbDataAdapter(mycommand)
        mydataadapter.Fill(mydataset)
        Dim v1 As String
        v1 = IIf(IsDBNull(mycommand.ExecuteScalar), "", mycommand.ExecuteScalar)
        ' An empty table starts the sequence at S0000001.
        If v1 = "" Then
            txtSLNo.Text = "S0000001"
        Else
            var = v1
            Dim v As String
            ' Drops the leading letter, so S0000041 gives 0000041.
            v = Microsoft.VisualBasic.Mid(var, 2, var.Length)
            ' With loose typing the digit string is converted to a number before the addition. So
            ' 0000041 + 1 yields 42, Format pads it to 0000042, and the serial becomes S0000042.
            var = v + 1
            v = Format(CInt(var), "0000000")
            txtSLNo.Text = "S" & v
        End If
        mydataadapter.Dispose()
        mydataset.Dispose()
        mycommand.Dispose()
        Return (txtSLNo.Text)
    End Function

    ''' <summary>
    ''' Checks the two required fields and upper-cases the text fields. It then inserts or updates
    ''' the tblCLC row according to flagInsert and marks the admission as not continuing. Any
    ''' exception is shown in a message box, and the buttons stay in editing state.
    ''' </summary>
    Private Sub Submit()

        Try
            If txtAdmNo.Text = "" Then
                MsgBox("Please enter Admission No")
                txtAdmNo.Focus()
                Exit Sub
            End If

            If txtName.Text = "" Then
                MsgBox("Please enter Student Name.-")
                txtName.Focus()
                Exit Sub
            End If


            ' The upper-casing is done in the controls themselves, so the screen shows exactly
            ' what gets saved.
            txtName.Text = UCase(txtName.Text)
            txtFather.Text = UCase(txtFather.Text)
            cboFOccu.Text = UCase(cboFOccu.Text)
            txtMother.Text = UCase(txtMother.Text)

            txtCVillage.Text = UCase(txtCVillage.Text)
            cboCCity.Text = UCase(cboCCity.Text)
            txtCDistric.Text = UCase(txtCDistric.Text)
            txtCState.Text = UCase(txtCState.Text)
            txtCPin.Text = UCase(txtCPin.Text)

            txtPVillage.Text = UCase(txtPVillage.Text)
            txtPCity.Text = UCase(txtPCity.Text)
            txtPDistric.Text = UCase(txtPDistric.Text)
            txtPState.Text = UCase(txtPState.Text)
            txtPPin.Text = UCase(txtPPin.Text)


            cboClass.Text = UCase(cboClass.Text)
            cboDiv.Text = UCase(cboDiv.Text)
            cboPromoted.Text = UCase(cboPromoted.Text)
            cboMedium.Text = UCase(cboMedium.Text)


            cboGender.Text = UCase(cboGender.Text)

            txtCharacter.Text = UCase(txtCharacter.Text)
            txtReason.Text = UCase(txtReason.Text)

            If flagInsert = True Then

                ' The serial is recomputed at save time rather than reusing the one shown since
                ' New, so it reflects the highest SlNo at this moment.
                AutoCode()

                strQuery = "insert into tblCLC(UserIdNew,SlNo,Dated,AdmNo,Name,Father,FOccupation,Mother,CVillage,CCity,CDistric,CState,CPin,PVillage,PCity,PDistric,PState,PPin,Class,Div,PromotedClass,Medium,AdmDate,Gender,DOB,Character1,LReason) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)"
                ' The column list, the placeholders and the values number 27 each. A new column
                ' must go at the same position in all three, because OLE DB binds parameters by
                ' order, not by name. Dates are sent as the pickers' display text.
                dbSqlCommand = NewCommand(strQuery, _
                      UserId, txtSLNo.Text, dtpDated.Text, txtAdmNo.Text, txtName.Text, txtFather.Text, cboFOccu.Text, txtMother.Text, txtCVillage.Text, cboCCity.Text, txtCDistric.Text, txtCState.Text, txtCPin.Text, txtPVillage.Text, txtPCity.Text, txtPDistric.Text, txtPState.Text, txtPPin.Text, cboClass.Text, cboDiv.Text, cboPromoted.Text, cboMedium.Text, dtpAdmDate.Text, cboGender.Text, dtpDOB.Text, txtCharacter.Text, txtReason.Text)

            ElseIf flagInsert = False Then
                ' This matches the row by SlNo, which is the last value passed. Name is in the
                ' SET list, so an amended name is written.
                strQuery = "update tblCLC set UserIdUpdate=?,Dated=?,AdmNo=?,Name=?,Father=?,FOccupation=?,Mother=?,CVillage=?,CCity=?,CDistric=?,CState=?,CPin=?,PVillage=?,PCity=?,PDistric=?,PState=?,PPin=?,Class=?,Div=?,PromotedClass=?,Medium=?,Admdate=?,Gender=?,DOB=?,Character1=?,LReason=? where SlNo=?"
                dbSqlCommand = NewCommand(strQuery, _
                      UserId, dtpDated.Text, txtAdmNo.Text, txtName.Text, txtFather.Text, cboFOccu.Text, txtMother.Text, txtCVillage.Text, cboCCity.Text, txtCDistric.Text, txtCState.Text, txtCPin.Text, txtPVillage.Text, txtPCity.Text, txtPDistric.Text, txtPState.Text, txtPPin.Text, cboClass.Text, cboDiv.Text, cboPromoted.Text, cboMedium.Text, dtpAdmDate.Text, cboGender.Text, dtpDOB.Text, txtCharacter.Text, txtReason.Text, txtSLNo.Text)
            Else
                MsgBox("Invalid Update")
            End If
            dbSqlCommand.ExecuteNonQuery()

            ' tblAdm is matched on Id and tblFeeStatus on AdmNo, both with the value in txtAdmNo.
            ' These statements run after updates as well as inserts.
            strQuery = "update tblAdm set Continuee='N' where Id=?"
            NewCommand(strQuery, txtAdmNo.Text).ExecuteNonQuery()
            strQuery = "update tblFeeStatus set Continuee='N' where AdmNo=?"
            NewCommand(strQuery, txtAdmNo.Text).ExecuteNonQuery()

            ' The idle button layout is restored only when every statement above has succeeded.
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

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Loads the grid's current row using the value in its first column, which fillgrid's query
    ''' makes the SlNo, and switches the form to update mode. It runs on both click and current-cell
    ''' change, so moving between cells reloads the row.
    ''' </summary>
    Private Sub GridClick()
        If gridView.VisibleRowCount > 0 Then
            Dim index As Integer = gridView.CurrentRowIndex
            rowcounter = index
            strQuery = "select * from tblCLC where SlNo =?"
            loadindividual(strQuery, Convert.ToString(gridView.Item(index, 0)))
            flagInsert = False
        End If
    End Sub

    ''' <summary>
    ''' Fills the grid with all tblCLC rows in serial order. Column widths and read-only are applied
    ''' only when at least one row is returned.
    ''' </summary>
    Private Sub fillgrid()
        Try
            strQuery = "select SlNo,Dated,AdmNo,Name,Father,FOccupation,Mother,CVillage,CCity,CDistric,CState,CPin,PVillage,PCity,PDistric,PState,PPin,Class,Div,PromotedClass,Medium,AdmDate,Gender,DOB,Character1,LReason from tblCLC  order by SlNo"
            mytable = getSQLResult(strQuery, False)
            gridView.DataSource = mytable
            If mytable.Rows.Count > 0 Then
                ' The widths are listed in the grid's column order.
                Dim arr() As Integer = {100, 100, 100, 100, 200, 200, 100, 100, 200, 100, 100, 100, 100, 200, 100, 100, 100, 100, 100, 100, 100, 100, 100, 100, 100, 100, 100}
                SetGridColWidth(mytable, gridView, arr, "Jordan")
                gridView.ReadOnly = True
            End If


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' After confirmation, permanently removes the row whose SlNo is in txtSLNo and reopens its
    ''' admission in tblAdm. It then shows the row that now has the highest serial.
    ''' </summary>
    Private Sub delete()
        Try
            Dim strResult As DialogResult
            strResult = MessageBox.Show("Do you want to delete the record ?", "Soft", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If strResult = DialogResult.No Then Exit Sub

            NewCommand("Delete * from tblCLC where SlNo=?", txtSLNo.Text).ExecuteNonQuery()

            ' Only tblAdm is set back to Continuee='Y'; tblFeeStatus keeps the 'N' written by
            ' Submit.
            strQuery = "update tblAdm set Continuee='Y' where Id=?"
            NewCommand(strQuery, txtAdmNo.Text).ExecuteNonQuery()

            ' If the table is now empty, MaxCode leaves txtSLNo blank, and loadindividual finds no
            ' row and calls ClearText.
            MaxCode()
            loadindividual("SELECT * FROM tblCLC  where SlNo=?", txtSLNo.Text)


            lblMsg.Text = "Delete successfully."
            cmdDelete.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Overload for queries with no parameters.
    ''' </summary>
    Private Sub loadindividual(ByVal strsql As String)
        loadindividual(strsql, New String() {})
    End Sub

    ''' <summary>
    ''' Runs a parameterised query and copies the first returned row into the form controls,
    ''' ignoring any further rows. With no rows it calls ClearText, which keeps the serial,
    ''' admission number and dates on screen. On an error, any controls already set keep their new
    ''' values, and the message comes from Err.Description.
    ''' </summary>
    Private Sub loadindividual(ByVal strsql As String, ByVal ParamArray values() As String)
        Try
            Dim mydataset As New DataSet
            Dim mydataadapter As OleDbDataAdapter
            mydataset.Clear()
            mydataadapter = New OleDbDataAdapter(NewCommand(strsql, values))
            mydataadapter.Fill(mydataset, "tblCLC")
            Dim currentrow As DataRow
            If mydataset.Tables("tblCLC").Rows.Count > 0 Then
                currentrow = mydataset.Tables("tblCLC").Rows(0)
                txtSLNo.Text = currentrow("SlNo").ToString
                ' A picker's Text is parsed as a date. An empty value resets the picker, and text
                ' that cannot be parsed throws, which the Catch reports.
                dtpDated.Text = currentrow("Dated").ToString
                txtAdmNo.Text = currentrow("AdmNo").ToString
                txtName.Text = currentrow("Name").ToString
                txtFather.Text = currentrow("Father").ToString
                cboFOccu.Text = currentrow("FOccupation").ToString
                txtMother.Text = currentrow("Mother").ToString
                txtCVillage.Text = currentrow("CVillage").ToString
                cboCCity.Text = currentrow("CCity").ToString
                txtCDistric.Text = currentrow("CDistric").ToString
                txtCState.Text = currentrow("CState").ToString
                txtCPin.Text = currentrow("CPin").ToString
                txtPVillage.Text = currentrow("PVillage").ToString
                txtPCity.Text = currentrow("PCity").ToString
                txtPDistric.Text = currentrow("PDistric").ToString
                txtPState.Text = currentrow("PState").ToString
                txtPPin.Text = currentrow("PPin").ToString
                cboClass.Text = currentrow("Class").ToString
                cboDiv.Text = currentrow("Div").ToString
                cboPromoted.Text = currentrow("PromotedClass").ToString
                cboMedium.Text = currentrow("Medium").ToString
                dtpAdmDate.Text = currentrow("AdmDate").ToString
                cboGender.Text = currentrow("Gender").ToString
                dtpDOB.Text = currentrow("DOB").ToString
                txtCharacter.Text = currentrow("Character1").ToString
                txtReason.Text = currentrow("LReason").ToString


                mydataadapter.Dispose()
                mydataset.Dispose()
                Exit Sub
            Else

                ClearText()
            End If
        Catch ex As Exception
            MsgBox(Err.Description)
            Exit Sub
        End Try

    End Sub


    ''' <summary>
    ''' Blanks the fields before a new entry, including the serial and admission number. It leaves
    ''' the character and reason boxes and the Dated and DOB pickers as they were.
    ''' </summary>
    Private Sub ClearTextLoad()
        txtSLNo.Text = ""
        txtAdmNo.Text = ""
        txtName.Text = ""
        txtFather.Text = ""
        cboFOccu.Text = ""
        txtMother.Text = ""


        txtCVillage.Text = ""
        cboCCity.Text = ""
        txtCDistric.Text = ""
        txtCState.Text = ""
        txtCPin.Text = ""


        txtPVillage.Text = ""
        txtPCity.Text = ""
        txtPDistric.Text = ""
        txtPState.Text = ""
        txtPPin.Text = ""

        cboClass.Text = ""
        cboDiv.Text = ""
        cboPromoted.Text = ""
        cboMedium.Text = ""
        dtpAdmDate.Text = ""

        cboGender.Text = ""
    End Sub

    ''' <summary>
    ''' Enters insert mode. It locks out the other actions, sets flagInsert, dates the record today,
    ''' blanks the fields and shows the next serial. dtpDated is set before ClearTextLoad, which
    ''' does not touch it.
    ''' </summary>
    Private Sub CmdNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNew.Click
        cmdNew.Enabled = False
        cmdUpdate.Enabled = False
        cmdDelete.Enabled = False
        cmdGrid.Enabled = False
        cmdSubmit.Enabled = True
        flagInsert = True
        dtpDated.Value = Today()
        ClearTextLoad()
        AutoCode()
        txtAdmNo.Focus()
    End Sub

    Private Sub CmdSubmit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSubmit.Click
        Submit()
    End Sub

    Private Sub CmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub CmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        delete()
    End Sub

    ''' <summary>
    ''' Switches to update mode only when the shared permission value equals "Y". The values then on
    ''' screen are what Submit writes for the serial in txtSLNo.
    ''' </summary>
    Private Sub CmdUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdate.Click

        If ModFunction.MfgNameUpdate = "Y" Then
            flagInsert = False
            cmdNew.Enabled = False
            cmdUpdate.Enabled = False
            cmdDelete.Enabled = False
            cmdGrid.Enabled = False
            cmdSubmit.Enabled = True
            lblMsg.Text = ""
        Else
            MsgBox("Sorry! You have not right for open this product.", MsgBoxStyle.Critical)
        End If
    End Sub

    ''' <summary>
    ''' Shows the grid panel and makes Escape trigger cmdClose while it is open; cmdClose_Click maps
    ''' Escape back to cmdExit.
    ''' </summary>
    Private Sub cmdGrid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrid.Click
        gridView.Visible = True
        cmdClose.Visible = True
        cmdPrint.Visible = True
        GroupBox2.Visible = True
        Me.CancelButton = cmdClose
        lblMsg.Text = ""
        fillgrid()
        gridView.Focus()
    End Sub

    Private Sub gridView_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles gridView.Click
        GridClick()
    End Sub

    Private Sub gridView_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles gridView.CurrentCellChanged
        GridClick()
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.CancelButton = cmdExit
        gridView.Visible = False
        cmdPrint.Visible = False
        cmdClose.Visible = False
        GroupBox2.Visible = False
    End Sub

    ''' <summary>
    ''' Cancels editing by restoring the idle buttons. It neither reloads the record nor resets
    ''' flagInsert, so field edits stay on screen.
    ''' </summary>
    Private Sub cmdOut2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdOut2.Click
        If cmdSubmit.Enabled = True Then
            cmdNew.Enabled = True
            cmdUpdate.Enabled = True
            cmdDelete.Enabled = True
            cmdGrid.Enabled = True
            cmdSubmit.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' The list is re-queried each time the box gains focus, newest EntryNo first, and then dropped
    ''' open.
    ''' </summary>
    Private Sub cboUpdate_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboUpdate.GotFocus
        FillCombo(cboUpdate, conSoft, "select EntryNo from tblCLC  order by EntryNo desc ", "EntryNo", "")
        cboUpdate.DroppedDown = True
    End Sub

    ''' <summary>
    ''' Looks the record up by EntryNo, not SlNo.
    ''' </summary>
    Private Sub cboUpdate_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboUpdate.SelectedIndexChanged
        loadindividual("Select * from tblCLC where EntryNo=?", cboUpdate.Text)
    End Sub


    Private Sub cboClass_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        cboClass.DroppedDown = True
    End Sub

    ''' <summary>
    ''' Builds a command on conSoft with one positional ? parameter per value, in the given order. A
    ''' Nothing value is sent as an empty string. The caller executes the command.
    ''' </summary>
    Private Function NewCommand(ByVal sql As String, ByVal ParamArray values() As String) As OleDbCommand
        Dim cmd As New OleDbCommand(sql, conSoft)
        cmd.CommandType = CommandType.Text
        For Each v As String In values
            cmd.Parameters.AddWithValue("?", If(v, ""))
        Next
        Return cmd
    End Function

    Private Sub loadAdm(ByVal strsql As String)
        loadAdm(strsql, New String() {})
    End Sub

    ''' <summary>
    ''' Copies fields from the first matching tblAdm row into the form as the starting point for a
    ''' record. Each column goes to the control named on its line. The surrounding Try reports
    ''' errors through Err.Description.
    ''' </summary>
    Private Sub loadAdm(ByVal strsql As String, ByVal ParamArray values() As String)

        Try
            Dim mydataset As New DataSet
            Dim mydataadapter As OleDbDataAdapter
            mydataset.Clear()
            mydataadapter = New OleDbDataAdapter(NewCommand(strsql, values))
            mydataadapter.Fill(mydataset, "tblAdm")
            Dim currentrow As DataRow
            If mydataset.Tables("tblAdm").Rows.Count > 0 Then
                currentrow = mydataset.Tables("tblAdm").Rows(0)

                dtpAdmDate.Text = currentrow("Dated").ToString
                txtName.Text = currentrow("Candidate").ToString
                txtFather.Text = currentrow("Father").ToString
                txtMother.Text = currentrow("Mother").ToString
                dtpDOB.Text = currentrow("DOB").ToString
                cboClass.Text = currentrow("Class").ToString
                cboGender.Text = currentrow("Gender").ToString
                cboFOccu.Text = currentrow("FatherOccup").ToString
                txtCVillage.Text = currentrow("Address1").ToString
                txtCDistric.Text = currentrow("Address2").ToString
                txtCDistric.Text = currentrow("Address2").ToString
                txtPPin.Text = currentrow("Religion").ToString
                txtPDistric.Text = currentrow("Category").ToString


            Else
                ' When no admission matches, the text fields are cleared through ClearText, and
                ' the typed admission number stays.
                ClearText()
            End If
            mydataadapter.Dispose()
            mydataset.Dispose()

        Catch ex As Exception
            MsgBox(Err.Description)
            Exit Sub
        End Try

    End Sub

    ''' <summary>
    ''' Clears the name, parent, class and both address groups. The serial, admission number,
    ''' division, promotion, medium, gender, character, reason and the three dates keep their
    ''' values.
    ''' </summary>
    Private Sub ClearText()

        txtName.Text = ""
        txtFather.Text = ""
        txtMother.Text = ""
        cboClass.Text = ""
        cboFOccu.Text = ""
        txtCVillage.Text = ""
        cboCCity.Text = ""
        txtCPin.Text = ""
        txtCDistric.Text = ""
        txtCState.Text = ""

        txtPVillage.Text = ""
        txtPCity.Text = ""
        txtPPin.Text = ""
        txtPDistric.Text = ""
        txtPState.Text = ""

    End Sub

    ''' <summary>
    ''' On Enter, upper-cases the admission number, expands it to the Id form and looks it up in
    ''' tblAdm. Other keys do nothing.
    ''' </summary>
    Private Sub txtAdmNo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAdmNo.KeyDown
        If e.KeyCode = Keys.Enter Then
            Dim strID As String
            txtAdmNo.Text = UCase(txtAdmNo.Text)
            If txtAdmNo.Text = "" Then
                MsgBox("Please enter Admission No.")
                Exit Sub
            End If
            strID = Microsoft.VisualBasic.Mid(txtAdmNo.Text, 1, 1)
            ' A value already starting with A, such as A0000057, is used as typed.
            If strID = "A" Then
                loadAdm("select * from tblAdm where Id=?", txtAdmNo.Text)
            Else
                If Not IsNumeric(txtAdmNo.Text) Then
                    MsgBox("Please enter Admission No.")
                    Exit Sub
                End If
                ' Bare numbers are expanded to the Id form, so 57 becomes A0000057. CInt rounds
                ' halves to even, so 57.5 becomes A0000058.
                txtAdmNo.Text = "A" & Format(CInt(txtAdmNo.Text), "0000000")
                loadAdm("select * from tblAdm where Id=?", txtAdmNo.Text)
            End If

        Else
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Builds a dataset holding the company table as QryCompany and the current serial's record as
    ''' QryCLC. It hands the dataset to the CryCLC report, shows the report in a frmReport viewer
    ''' and sends it to the printer.
    ''' </summary>
    Private Sub Print()
        Try

            Dim Rpt As New CryCLC
            Dim myreportguide As frmReport = New frmReport
            Dim ds As DataSet
            strQuery = "SELECT * FROM tblCompany"
            ' The join has no condition linking the two tables, so each tblCompany row is paired
            ' with the tblCLC row for this serial.
            strQuery1 = "SELECT * fROM tblCompany, tblCLC  where  SlNo=?"
            ds = New DataSet
            reportdaStudent = New OleDbDataAdapter(strQuery, conSoft)
            reportdaStudent.Fill(ds, "QryCompany")
            reportdaStudent.Dispose()
            Dim adp As New OleDbDataAdapter(strQuery1, conSoft)
            adp.SelectCommand.Parameters.AddWithValue("?", txtSLNo.Text)
            adp.Fill(ds, "QryCLC")
            adp.Dispose()
            ds.Dispose()
            ' The report's first table receives the whole dataset, so the report reads the two
            ' named tables from it.
            Rpt.Database.Tables(0).SetDataSource(ds)
            myreportguide.CRV1.ReportSource = Rpt
            myreportguide.CRV1.RefreshReport()
            myreportguide.Show()
            myreportguide.CRV1.PrintReport()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub cmdPrint2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint2.Click
        Print()
    End Sub

    Private Sub txtAdmNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAdmNo.TextChanged

    End Sub

    Private Sub gridView_Navigate(ByVal sender As System.Object, ByVal ne As System.Windows.Forms.NavigateEventArgs) Handles gridView.Navigate

    End Sub
End Class
