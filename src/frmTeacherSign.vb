''' <summary>
''' Keeps one fee row per class in tblFeeStructure. The user picks a class and types amounts, then
''' Submit either updates that class's row or inserts a new one, numbered by AutoCode as E plus
''' seven digits. Every amount box shares one flag: its KeyDown decides whether the next KeyPress
''' drops the character, and Enter formats the box to two decimals and moves focus along a fixed
''' chain that ends in a submit. The buttons switch between a browse state (New, Update, Delete and
''' Grid enabled) and an edit state (only Submit enabled), and Submit or cmdOut2 returns to browse.
''' loadindividual puts records into the boxes, either from the cboUpdate list or after a delete,
''' while cmdGrid and cmdClose open and close a grid filled from tblSection.
''' </summary>
Public Class frmTeacherSign
    ''' <summary>
    ''' Index of the grid row last picked by GridClick.
    ''' </summary>
    Dim rowcounter As Integer
    ''' <summary>
    ''' Scratch text for AutoCode: it first holds the highest stored entry number, then its numeric
    ''' part plus one.
    ''' </summary>
    Dim var As String
    ''' <summary>
    ''' Command used by DeleteMode; each call replaces it with a new instance bound to conSoft.
    ''' </summary>
    Dim dbSqlCommand As OleDb.OleDbCommand
    Dim flagInsert As Boolean = False
    Dim FullPaid As String
    Dim DuplicateValue As Decimal
    ''' <summary>
    ''' Key that DeleteMode matches against the Id column; If(Id, "") binds an empty string while it
    ''' is Nothing.
    ''' </summary>
    Dim Id As String
    Dim GroupId As String

    ''' <summary>
    ''' Written by each amount box's KeyDown and read by the KeyPress that follows. It starts False,
    ''' so the first keystroke passes.
    ''' </summary>
    Dim nonNumberEntered As Boolean = False
#Region "Functions"
    ''' <summary>
    ''' Fills the grid once at load; cmdGrid refills it every time the grid panel opens.
    ''' </summary>
    Private Sub frmTeacherSign_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        fillgrid()
    End Sub


    ''' <summary>
    ''' Marks a row as deleted rather than removing it: sets DeleteMode to 'Y' and stamps DateTime1
    ''' after a Yes/No prompt. Answering No returns before any SQL runs.
    ''' </summary>
    Private Sub DeleteMode()
        Try
            Dim res As DialogResult = MessageBox.Show("Do you want to delete the record ?", "Soft", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If res = DialogResult.No Then
                Exit Sub
            End If
            ' Assigning Now() to a String converts it to text in the current culture's date format
            ' before binding.
            Dim dateTime1 As String = Now()
            strQuery = "update tblFeeStructure set DeleteMode='Y',DateTime1=? where Id=?"
            dbSqlCommand = New OleDb.OleDbCommand
            dbSqlCommand.Connection = conSoft
            dbSqlCommand.CommandText = strQuery
            dbSqlCommand.CommandType = CommandType.Text
            ' OleDb binds ? placeholders by position, not by name, so these AddWithValue calls
            ' must stay in the same order as DateTime1 and Id in the SQL.
            dbSqlCommand.Parameters.AddWithValue("@DateTime1", dateTime1)
            dbSqlCommand.Parameters.AddWithValue("@Id", If(Id, ""))
            dbSqlCommand.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Puts the highest stored EntryNo into txtEntryNo, or an empty string when the table has no
    ''' rows, because MAX then yields NULL. delete uses this to choose which record to show next.
    ''' </summary>
    Private Sub MaxCode()
        strQuery = "Select max(EntryNo) from tblFeeStructure "
        Dim ds As New DataSet
        Dim dc As OleDb.OleDbCommand
        Dim da As OleDb.OleDbDataAdapter

        dc = New OleDb.OleDbCommand(strQuery, conSoft)
        da = New OleDb.OleDbDataAdapter(dc)
        da.Fill(ds)
        ' IIf evaluates all its arguments, so ExecuteScalar runs once for the DBNull test and
        ' again for the value; DBNull is what MAX over no rows returns.
        txtEntryNo.Text = IIf(IsDBNull(dc.ExecuteScalar), "", dc.ExecuteScalar())

        da.Dispose()
        ds.Dispose()
        dc.Dispose()
    End Sub

    ''' <summary>
    ''' Works out the next entry number from the current maximum, shows it in txtEntryNo and returns
    ''' it. Numbers are E plus seven zero-padded digits, and the fixed width keeps text MAX in step
    ''' with numeric order.
    ''' </summary>
    Private Function AutoCode() As String
        strQuery = "Select max(EntryNo) from tblFeeStructure "
        Dim ds As New DataSet
        Dim dc As OleDb.OleDbCommand
        Dim da As OleDb.OleDbDataAdapter
        Dim str As String

        dc = New OleDb.OleDbCommand(strQuery, conSoft)
        da = New OleDb.OleDbDataAdapter(dc)
        da.Fill(ds)
        str = IIf(IsDBNull(dc.ExecuteScalar), "", dc.ExecuteScalar())
        ' Empty table: numbering starts at E0000001.
        If str = "" Then
            txtEntryNo.Text = "E0000001"
        Else
            Dim Str2 As String
            var = str
            ' Drops the leading letter: Mid from position 2 with the full length as count returns
            ' the rest, so E0000041 gives 0000041.
            Str2 = Mid(var, 2, var.Length)
            ' String plus Integer converts the text to a number, so 0000041 + 1 becomes 42; text
            ' that is not numeric throws here.
            var = Str2 + 1
            ' Pads back to seven digits, so 42 becomes 0000042 and the result is E0000042. Above
            ' 9999999 the format yields more digits and the fixed width no longer holds.
            Str2 = Format(CInt(var), "0000000")
            txtEntryNo.Text = "E" & Str2
        End If
        da.Dispose()
        ds.Dispose()
        dc.Dispose()

        ' Returns the box text, so the caller uses exactly the number the user sees.
        Return txtEntryNo.Text
    End Function

    ''' <summary>
    ''' Validates and saves the current entry. It picks update or insert by whether isidexist
    ''' reports a row for the chosen class, not by flagInsert, so Submit never adds a second row for
    ''' a class that already has one.
    ''' </summary>
    Private Sub Submit()
        Try
            ' NotNull runs first so every amount box holds two-decimal text. That is why the
            ' checks below compare with 0.00, and why a CDec failure on bad text ends in the Catch
            ' before any SQL runs.
            Call NotNull()
            If Trim(cboClass.Text) = "" Then
                MsgBox("Plese select Class.")
                cboClass.Focus()
                Exit Sub
            End If
            ' Annual, Tution and Exam are required: zero or blank stops the save and puts focus on
            ' that box.
            If txtAnnual.Text = "0.00" Or txtAnnual.Text = "" Then
                MsgBox("Plese enter Annual Charge.")
                txtAnnual.Focus()
                Exit Sub
            End If
            If txtTution.Text = "0.00" Or txtTution.Text = "" Then
                MsgBox("Plese enter Tution Fee.")
                txtTution.Focus()
                Exit Sub
            End If
            If txtExam.Text = "0.00" Or txtExam.Text = "" Then
                MsgBox("Plese enter Exam Fee.")
                txtExam.Focus()
                Exit Sub
            End If
            ' The class text has single quotes doubled before it goes into the literal. The
            ' amounts go in as they are, because NotNull has already rewritten them as formatted
            ' numbers.
            If isidexist("select count(Class) from tblFeeStructure where  Class = '" & Replace(cboClass.Text, "'", "''") & "' ") Then
                ' The update changes only the three amounts and the updating user id; EntryNo
                ' stays as first assigned.
                strQuery = "Update tblFeeStructure Set " & _
               "UserIdUpdate='" & Replace(UserId, "'", "''") & "'," & _
               "Annual='" & txtAnnual.Text & "'," & _
               "Tution='" & txtTution.Text & "'," & _
               "Exam='" & txtExam.Text & "' where Class='" & Replace(cboClass.Text, "'", "''") & "' "
                getSQLResult(strQuery, False)
                lblMsg.Text = "Update Successfully."
                cmdUpdate.Focus()
            Else
                ' AutoCode runs again just before the insert, so the stored number comes from the
                ' table at save time, not from when New was pressed.
                AutoCode()
                strQuery = "insert into tblFeeStructure(UserIdNew,EntryNo,Class,Annual,Tution,Exam) values( '" & _
                Replace(UserId, "'", "''") & "','" & Replace(txtEntryNo.Text, "'", "''") & "','" & Replace(cboClass.Text, "'", "''") & "','" & txtAnnual.Text & _
                "','" & txtTution.Text & "','" & txtExam.Text & "')"
                getSQLResult(strQuery, False)
                lblMsg.Text = "Save Successfully."
                cmdNew.Focus()
            End If
            ' Back to the browse state: navigation buttons on, Submit off, grid hidden.
            cmdNew.Enabled = True : cmdUpdate.Enabled = True : cmdDelete.Enabled = True
            cmdExit.Enabled = True : cmdGrid.Enabled = True : cmdSubmit.Enabled = False
            gridView.Visible = False : cmdClose.Visible = False : cmdNew.Focus()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Loads the fee row whose EntryNo equals the first column of the current grid row, and records
    ''' the row index in rowcounter. The VisibleRowCount check keeps an empty grid from being
    ''' indexed.
    ''' </summary>
    Private Sub GridClick()
        If gridView.VisibleRowCount > 0 Then
            Dim a As Integer = gridView.CurrentRowIndex
            rowcounter = a
            strQuery = "select * from tblFeeStructure where EntryNo ='" & Replace(gridView.Item(a, 0).ToString, "'", "''") & "'"
            loadindividual(strQuery)
            flagInsert = False
        End If
    End Sub
    ''' <summary>
    ''' Loads tblSection into the shared mytable and binds it to gridView, with the columns renamed
    ''' for display. Widths and read-only apply only when rows came back; an empty result is still
    ''' set as the data source.
    ''' </summary>
    Private Sub fillgrid()

        Try
            strQuery = "select Sl as [Teacher Code],Clas as [Class],Sec as [Section] from tblSection  order by SL"
            mytable = getSQLResult(strQuery, False)

            gridView.DataSource = mytable
            If mytable.Rows.Count > 0 Then
                ' Three widths of 200, one for each selected column.
                Dim w() As Integer = {200, 200, 200}
                SetGridColWidth(mytable, gridView, w, "Ralridex")
                gridView.ReadOnly = True
            End If


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Removes the row shown in txtEntryNo after confirmation, then shows the record with the
    ''' highest remaining EntryNo. If the table is now empty, MaxCode leaves txtEntryNo blank,
    ''' loadindividual finds no row and every box is cleared.
    ''' </summary>
    Private Sub delete()
        Try
            Dim res As DialogResult = MessageBox.Show("Do you want to delete the record ?", "Soft", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If res = DialogResult.No Then
                Exit Sub
            End If
            ' The row is matched by entry number, so nothing is removed unless the box holds a
            ' stored number.
            getSQLResult("Delete * from tblFeeStructure where EntryNo='" & Replace(txtEntryNo.Text, "'", "''") & "'  ", False)
            ' MaxCode must run after the delete, so the number just removed is not the one
            ' reloaded.
            MaxCode()
            loadindividual("SELECT * FROM tblFeeStructure  where EntryNo='" & Replace(txtEntryNo.Text, "'", "''") & "'")
            lblMsg.Text = "Delete successfully."
            cmdDelete.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Normalizes every amount box: blank becomes 0.00, and any other text is parsed with CDec and
    ''' rewritten with two decimals, so 12.5 becomes 12.50 and 7 becomes 7.00. Text CDec cannot
    ''' parse throws to the caller, and the boxes after it are left as they were.
    ''' </summary>
    Private Sub NotNull()
        If txtAdmForm.Text = "" Then
            txtAdmForm.Text = "0.00"
        Else
            txtAdmForm.Text = Format(CDec(txtAdmForm.Text), "0.00")
        End If
        If txtAdmFee.Text = "" Then
            txtAdmFee.Text = "0.00"
        Else
            txtAdmFee.Text = Format(CDec(txtAdmFee.Text), "0.00")
        End If
        If txtAnnual.Text = "" Then
            txtAnnual.Text = "0.00"
        Else
            txtAnnual.Text = Format(CDec(txtAnnual.Text), "0.00")
        End If
        If txtTution.Text = "" Then
            txtTution.Text = "0.00"
        Else
            txtTution.Text = Format(CDec(txtTution.Text), "0.00")
        End If
        If txtPupil.Text = "" Then
            txtPupil.Text = "0.00"
        Else
            txtPupil.Text = Format(CDec(txtPupil.Text), "0.00")
        End If
        If txtPoorBoys.Text = "" Then
            txtPoorBoys.Text = "0.00"
        Else
            txtPoorBoys.Text = Format(CDec(txtPoorBoys.Text), "0.00")
        End If
        If txtBookStationary.Text = "" Then
            txtBookStationary.Text = "0.00"
        Else
            txtBookStationary.Text = Format(CDec(txtBookStationary.Text), "0.00")
        End If
        If txtBus.Text = "" Then
            txtBus.Text = "0.00"
        Else
            txtBus.Text = Format(CDec(txtBus.Text), "0.00")
        End If
        If txtDonation.Text = "" Then
            txtDonation.Text = "0.00"
        Else
            txtDonation.Text = Format(CDec(txtDonation.Text), "0.00")
        End If
        If txtHealth.Text = "" Then
            txtHealth.Text = "0.00"
        Else
            txtHealth.Text = Format(CDec(txtHealth.Text), "0.00")
        End If
        If txtExam.Text = "" Then
            txtExam.Text = "0.00"
        Else
            txtExam.Text = Format(CDec(txtExam.Text), "0.00")
        End If
        If txtFunction.Text = "" Then
            txtFunction.Text = "0.00"
        Else
            txtFunction.Text = Format(CDec(txtFunction.Text), "0.00")
        End If
        If txtLibrary.Text = "" Then
            txtLibrary.Text = "0.00"
        Else
            txtLibrary.Text = Format(CDec(txtLibrary.Text), "0.00")
        End If
        If txtMisc.Text = "" Then
            txtMisc.Text = "0.00"
        Else
            txtMisc.Text = Format(CDec(txtMisc.Text), "0.00")
        End If
        If txtComputer.Text = "" Then
            txtComputer.Text = "0.00"
        Else
            txtComputer.Text = Format(CDec(txtComputer.Text), "0.00")
        End If

        If txtLateFine.Text = "" Then
            txtLateFine.Text = "0.00"
        Else
            txtLateFine.Text = Format(CDec(txtLateFine.Text), "0.00")
        End If
    End Sub

    ''' <summary>
    ''' Runs the given SELECT and copies the first row into the form. Only EntryNo, Class, Annual,
    ''' Tution and Exam are read, so the other amount boxes keep whatever they held. No rows clears
    ''' every box instead.
    ''' </summary>
    Private Sub loadindividual(ByVal strsql As String)
        Try
            Dim ds As New DataSet
            Dim dr As DataRow
            Dim da As OleDb.OleDbDataAdapter
            ds.Clear()
            da = New OleDb.OleDbDataAdapter(strsql, conSoft)

            da.Fill(ds, "tblFeeStructure")
            If ds.Tables("tblFeeStructure").Rows.Count > 0 Then
                dr = ds.Tables("tblFeeStructure").Rows(0)
                txtEntryNo.Text = dr.Item("EntryNo").ToString
                cboClass.Text = dr.Item("Class").ToString
                txtAnnual.Text = dr.Item("Annual").ToString
                txtTution.Text = dr.Item("Tution").ToString
                txtExam.Text = dr.Item("Exam").ToString

                ' NotNull then formats the loaded amounts and turns any blank box into 0.00.
                NotNull()
                da.Dispose()
                ds.Dispose()
            Else
                ClearText()
            End If
        Catch
            ' Err.Description is used because this Catch has no exception variable.
            MsgBox(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Single-box counterpart of NotNull, used on Enter: returns the value with two decimals. Text
    ''' CDec rejects gets an error box and comes back unchanged, so the caller still moves focus on.
    ''' </summary>
    Private Function FormatAmount(ByVal value As String) As String
        Try
            Return Format(CDec(value), "0.00")
        Catch ex As Exception
            MsgBox(ex.Message)
            Return value
        End Try
    End Function

    ''' <summary>
    ''' Blanks the entry number and all sixteen amount boxes; cboClass keeps its text.
    ''' </summary>
    Private Sub ClearText()
        Try
            txtEntryNo.Text = "" : txtAdmForm.Text = "" : txtAdmFee.Text = ""
            txtAnnual.Text = "" : txtTution.Text = "" : txtPupil.Text = ""
            txtPoorBoys.Text = "" : txtBookStationary.Text = "" : txtBus.Text = ""
            txtDonation.Text = "" : txtHealth.Text = "" : txtExam.Text = ""
            txtFunction.Text = "" : txtLibrary.Text = "" : txtMisc.Text = ""
            txtComputer.Text = "" : txtLateFine.Text = ""
        Catch
            MsgBox(Err.Description)
        End Try
    End Sub

#End Region


    ''' <summary>
    ''' Enters the edit state for a new record: only Submit stays usable, the boxes are cleared and
    ''' AutoCode shows the next number provisionally.
    ''' </summary>
    Private Sub CmdNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNew.Click
        cmdNew.Enabled = False : cmdUpdate.Enabled = False : cmdDelete.Enabled = False
        cmdGrid.Enabled = False : cmdSubmit.Enabled = True
        ' ClearText must come before AutoCode, because ClearText also blanks txtEntryNo.
        ClearText() : AutoCode() : flagInsert = True : lblMsg.Text = ""
        cboClass.Focus()
    End Sub
    Private Sub CmdSubmit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSubmit.Click
        Call Submit()
    End Sub
    Private Sub CmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close() : Me.Dispose()
    End Sub
    Private Sub CmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        Call delete()
    End Sub
    ''' <summary>
    ''' Enters the edit state for the loaded record only when the shared MfgNameUpdate flag is Y.
    ''' Otherwise an error box appears and the buttons stay as they are.
    ''' </summary>
    Private Sub CmdUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdate.Click
        If MfgNameUpdate = "Y" Then
            flagInsert = False : cmdNew.Enabled = False : cmdUpdate.Enabled = False
            cmdDelete.Enabled = False : cmdGrid.Enabled = False : cmdSubmit.Enabled = True
            lblMsg.Text = ""
        Else
            MsgBox("Sorry! You have not right for open this product.", MsgBoxStyle.Critical)
        End If
    End Sub
    ''' <summary>
    ''' Opens the grid panel and makes cmdClose the form's CancelButton, so Esc closes the grid
    ''' instead of acting as cmdExit. The grid is refilled on every open.
    ''' </summary>
    Private Sub cmdGrid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrid.Click
        gridView.Visible = True : cmdClose.Visible = True : cmdPrint.Visible = True
        GroupBox2.Visible = True : Me.CancelButton = cmdClose : lblMsg.Text = ""
        fillgrid()
        gridView.Focus()
    End Sub

    Private Sub gridView_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles gridView.Click

    End Sub

    Private Sub gridView_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles gridView.CurrentCellChanged

    End Sub

    ''' <summary>
    ''' Undoes cmdGrid: Esc maps back to cmdExit and the grid panel is hidden.
    ''' </summary>
    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.CancelButton = cmdExit
        gridView.Visible = False : cmdPrint.Visible = False : cmdClose.Visible = False
        GroupBox2.Visible = False
    End Sub

    ''' <summary>
    ''' Leaves the edit state without saving when Submit is enabled; the entered values stay in the
    ''' boxes.
    ''' </summary>
    Private Sub cmdOut2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOut2.Click
        If cmdSubmit.Enabled = True Then
            cmdNew.Enabled = True : cmdUpdate.Enabled = True : cmdDelete.Enabled = True
            cmdGrid.Enabled = True : cmdSubmit.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Reloads the entry list, newest number first, each time the combo gets focus, then drops it
    ''' open so a pick can be made at once.
    ''' </summary>
    Private Sub cboUpdate_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboUpdate.GotFocus
        FillCombo(cboUpdate, conSoft, "select EntryNo from tblFeeStructure  order by EntryNo desc ", "EntryNo", "")
        cboUpdate.DroppedDown = True
    End Sub

    ''' <summary>
    ''' Loads the chosen entry; single quotes in the text are doubled for the SQL literal.
    ''' </summary>
    Private Sub cboUpdate_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboUpdate.SelectedIndexChanged
        loadindividual("Select * from tblFeeStructure where EntryNo='" & Replace(cboUpdate.Text, "'", "''") & "' ")
    End Sub

    ''' <summary>
    ''' Handles cboClass despite its name: opens the class list when it gets focus.
    ''' </summary>
    Private Sub cboAgainst_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboClass.GotFocus
        cboClass.DroppedDown = True
    End Sub

    ''' <summary>
    ''' Enter on the class list moves on to Annual and skips the two admission boxes.
    ''' </summary>
    Private Sub cboClass_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboClass.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtAnnual.Focus()
        End If
    End Sub

    Private Sub txtAdmForm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAdmForm.KeyDown
        nonNumberEntered = False
        ' KeyDown runs before KeyPress for the same key, so this flag decides whether the
        ' character that follows is dropped. Top-row digits, keypad digits, Backspace, the
        ' keypad decimal key and the main-keyboard period pass. Every other key sets the flag,
        ' including Enter. One flag serves every amount box, which works because each KeyPress
        ' follows its own KeyDown.
        If (e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9) Then
            If (e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9) Then
                If e.KeyCode <> Keys.Back Then
                    If e.KeyCode <> Keys.Decimal AndAlso (e.KeyCode <> Keys.OemPeriod OrElse e.Shift) Then
                        nonNumberEntered = True
                    End If
                End If
            End If
        End If
        ' Enter formats the box (blank becomes 0.00) and moves down, and Up moves back. Enter also
        ' set the flag above, so its KeyPress is dropped and no character reaches the box.
        If e.KeyCode = Keys.Enter Then
            If txtAdmForm.Text <> "" Then
                txtAdmForm.Text = FormatAmount(txtAdmForm.Text)
            Else
                txtAdmForm.Text = "0.00"
            End If
            txtAdmFee.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            cboClass.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Same filter as the box above; Enter goes to Annual and Up returns to the admission-form box.
    ''' </summary>
    Private Sub txtAdmFee_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAdmFee.KeyDown
        nonNumberEntered = False
        If (e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9) Then
            If (e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9) Then
                If e.KeyCode <> Keys.Back Then
                    If e.KeyCode <> Keys.Decimal AndAlso (e.KeyCode <> Keys.OemPeriod OrElse e.Shift) Then
                        nonNumberEntered = True
                    End If
                End If
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            If txtAdmFee.Text <> "" Then
                txtAdmFee.Text = FormatAmount(txtAdmFee.Text)
            Else
                txtAdmFee.Text = "0.00"
            End If
            txtAnnual.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtAdmForm.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Enter goes to Tution; Up skips the admission boxes and returns to cboClass.
    ''' </summary>
    Private Sub txtAnnual_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAnnual.KeyDown
        nonNumberEntered = False
        If (e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9) Then
            If (e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9) Then
                If e.KeyCode <> Keys.Back Then
                    If e.KeyCode <> Keys.Decimal AndAlso (e.KeyCode <> Keys.OemPeriod OrElse e.Shift) Then
                        nonNumberEntered = True
                    End If
                End If
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            If txtAnnual.Text <> "" Then
                txtAnnual.Text = FormatAmount(txtAnnual.Text)
            Else
                txtAnnual.Text = "0.00"
            End If
            txtTution.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            cboClass.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Enter goes straight to Exam, so the Enter chain from the class list passes only the three
    ''' required amounts before it submits.
    ''' </summary>
    Private Sub txtTution_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtTution.KeyDown
        nonNumberEntered = False
        If (e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9) Then
            If (e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9) Then
                If e.KeyCode <> Keys.Back Then
                    If e.KeyCode <> Keys.Decimal AndAlso (e.KeyCode <> Keys.OemPeriod OrElse e.Shift) Then
                        nonNumberEntered = True
                    End If
                End If
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            If txtTution.Text <> "" Then
                txtTution.Text = FormatAmount(txtTution.Text)
            Else
                txtTution.Text = "0.00"
            End If
            txtExam.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtAnnual.Focus()
        End If
    End Sub

    ''' <summary>
    ''' First box of an optional chain that the Enter chain from Tution does not reach; Enter moves
    ''' to PoorBoys and Up returns to Tution.
    ''' </summary>
    Private Sub txtPupil_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPupil.KeyDown
        nonNumberEntered = False
        If (e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9) Then
            If (e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9) Then
                If e.KeyCode <> Keys.Back Then
                    If e.KeyCode <> Keys.Decimal AndAlso (e.KeyCode <> Keys.OemPeriod OrElse e.Shift) Then
                        nonNumberEntered = True
                    End If
                End If
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            If txtPupil.Text <> "" Then
                txtPupil.Text = FormatAmount(txtPupil.Text)
            Else
                txtPupil.Text = "0.00"
            End If
            txtPoorBoys.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtTution.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Enter moves to BookStationary; Up returns to Pupil.
    ''' </summary>
    Private Sub txtPoorBoys_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPoorBoys.KeyDown
        nonNumberEntered = False
        If (e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9) Then
            If (e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9) Then
                If e.KeyCode <> Keys.Back Then
                    If e.KeyCode <> Keys.Decimal AndAlso (e.KeyCode <> Keys.OemPeriod OrElse e.Shift) Then
                        nonNumberEntered = True
                    End If
                End If
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            If txtPoorBoys.Text <> "" Then
                txtPoorBoys.Text = FormatAmount(txtPoorBoys.Text)
            Else
                txtPoorBoys.Text = "0.00"
            End If
            txtBookStationary.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtPupil.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Enter moves to Bus; Up returns to PoorBoys.
    ''' </summary>
    Private Sub txtBookStationary_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtBookStationary.KeyDown
        nonNumberEntered = False
        If (e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9) Then
            If (e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9) Then
                If e.KeyCode <> Keys.Back Then
                    If e.KeyCode <> Keys.Decimal AndAlso (e.KeyCode <> Keys.OemPeriod OrElse e.Shift) Then
                        nonNumberEntered = True
                    End If
                End If
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            If txtBookStationary.Text <> "" Then
                txtBookStationary.Text = FormatAmount(txtBookStationary.Text)
            Else
                txtBookStationary.Text = "0.00"
            End If
            txtBus.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtPoorBoys.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Enter moves to Donation; Up returns to BookStationary.
    ''' </summary>
    Private Sub txtBus_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtBus.KeyDown
        nonNumberEntered = False
        If (e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9) Then
            If (e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9) Then
                If e.KeyCode <> Keys.Back Then
                    If e.KeyCode <> Keys.Decimal AndAlso (e.KeyCode <> Keys.OemPeriod OrElse e.Shift) Then
                        nonNumberEntered = True
                    End If
                End If
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            If txtBus.Text <> "" Then
                txtBus.Text = FormatAmount(txtBus.Text)
            Else
                txtBus.Text = "0.00"
            End If
            txtDonation.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtBookStationary.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Enter moves to Health; Up returns to Bus.
    ''' </summary>
    Private Sub txtDonation_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtDonation.KeyDown
        nonNumberEntered = False
        If (e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9) Then
            If (e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9) Then
                If e.KeyCode <> Keys.Back Then
                    If e.KeyCode <> Keys.Decimal AndAlso (e.KeyCode <> Keys.OemPeriod OrElse e.Shift) Then
                        nonNumberEntered = True
                    End If
                End If
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            If txtDonation.Text <> "" Then
                txtDonation.Text = FormatAmount(txtDonation.Text)
            Else
                txtDonation.Text = "0.00"
            End If
            txtHealth.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtBus.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Enter jumps to Exam, so this optional chain rejoins the required boxes before submitting.
    ''' </summary>
    Private Sub txtHealth_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtHealth.KeyDown
        nonNumberEntered = False
        If (e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9) Then
            If (e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9) Then
                If e.KeyCode <> Keys.Back Then
                    If e.KeyCode <> Keys.Decimal AndAlso (e.KeyCode <> Keys.OemPeriod OrElse e.Shift) Then
                        nonNumberEntered = True
                    End If
                End If
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            If txtHealth.Text <> "" Then
                txtHealth.Text = FormatAmount(txtHealth.Text)
            Else
                txtHealth.Text = "0.00"
            End If
            txtExam.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtDonation.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Last box of the Enter chain from the class list; Up returns to Tution, not to Health.
    ''' </summary>
    Private Sub txtExam_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtExam.KeyDown
        nonNumberEntered = False
        If (e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9) Then
            If (e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9) Then
                If e.KeyCode <> Keys.Back Then
                    If e.KeyCode <> Keys.Decimal AndAlso (e.KeyCode <> Keys.OemPeriod OrElse e.Shift) Then
                        nonNumberEntered = True
                    End If
                End If
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            If txtExam.Text <> "" Then
                txtExam.Text = FormatAmount(txtExam.Text)
            Else
                txtExam.Text = "0.00"
            End If
            ' Calls the handler directly, but only while cmdSubmit is enabled, so Enter on this box
            ' submits only in an edit mode.
            If cmdSubmit.Enabled Then Call CmdSubmit_Click(Me, e)
        ElseIf e.KeyCode = Keys.Up Then
            txtTution.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Starts the second optional chain: Enter moves to Library and Up returns to Exam.
    ''' </summary>
    Private Sub txtFunction_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtFunction.KeyDown
        nonNumberEntered = False
        If (e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9) Then
            If (e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9) Then
                If e.KeyCode <> Keys.Back Then
                    If e.KeyCode <> Keys.Decimal AndAlso (e.KeyCode <> Keys.OemPeriod OrElse e.Shift) Then
                        nonNumberEntered = True
                    End If
                End If
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            If txtFunction.Text <> "" Then
                txtFunction.Text = FormatAmount(txtFunction.Text)
            Else
                txtFunction.Text = "0.00"
            End If
            txtLibrary.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtExam.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Enter moves to Misc; Up returns to Function.
    ''' </summary>
    Private Sub txtLibrary_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtLibrary.KeyDown
        nonNumberEntered = False
        If (e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9) Then
            If (e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9) Then
                If e.KeyCode <> Keys.Back Then
                    If e.KeyCode <> Keys.Decimal AndAlso (e.KeyCode <> Keys.OemPeriod OrElse e.Shift) Then
                        nonNumberEntered = True
                    End If
                End If
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            If txtLibrary.Text <> "" Then
                txtLibrary.Text = FormatAmount(txtLibrary.Text)
            Else
                txtLibrary.Text = "0.00"
            End If
            txtMisc.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtFunction.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Enter moves to Computer; Up returns to Library.
    ''' </summary>
    Private Sub txtMisc_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtMisc.KeyDown
        nonNumberEntered = False
        If (e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9) Then
            If (e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9) Then
                If e.KeyCode <> Keys.Back Then
                    If e.KeyCode <> Keys.Decimal AndAlso (e.KeyCode <> Keys.OemPeriod OrElse e.Shift) Then
                        nonNumberEntered = True
                    End If
                End If
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            If txtMisc.Text <> "" Then
                txtMisc.Text = FormatAmount(txtMisc.Text)
            Else
                txtMisc.Text = "0.00"
            End If
            txtComputer.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtLibrary.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Enter moves to LateFine; Up returns to Misc.
    ''' </summary>
    Private Sub txtComputer_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtComputer.KeyDown
        nonNumberEntered = False
        If (e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9) Then
            If (e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9) Then
                If e.KeyCode <> Keys.Back Then
                    If e.KeyCode <> Keys.Decimal AndAlso (e.KeyCode <> Keys.OemPeriod OrElse e.Shift) Then
                        nonNumberEntered = True
                    End If
                End If
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            If txtComputer.Text <> "" Then
                txtComputer.Text = FormatAmount(txtComputer.Text)
            Else
                txtComputer.Text = "0.00"
            End If
            txtLateFine.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtMisc.Focus()
        End If
    End Sub

    ''' <summary>
    ''' End of the second optional chain; Up returns to Computer.
    ''' </summary>
    Private Sub txtLateFine_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtLateFine.KeyDown
        nonNumberEntered = False
        If (e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9) Then
            If (e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9) Then
                If e.KeyCode <> Keys.Back Then
                    If e.KeyCode <> Keys.Decimal AndAlso (e.KeyCode <> Keys.OemPeriod OrElse e.Shift) Then
                        nonNumberEntered = True
                    End If
                End If
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            If txtLateFine.Text <> "" Then
                txtLateFine.Text = FormatAmount(txtLateFine.Text)
            Else
                txtLateFine.Text = "0.00"
            End If
            ' Calls the submit handler without checking cmdSubmit.Enabled, so Enter here also runs
            ' Submit from the browse state.
            Call CmdSubmit_Click(Me, e)
        ElseIf e.KeyCode = Keys.Up Then
            txtComputer.Focus()
        End If
    End Sub

#Region " KeyPres "

    Private Sub txtAdmFee_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAdmFee.KeyPress
        ' Drops the character when the preceding KeyDown flagged a non-number key, so only digits,
        ' the decimal point and Backspace reach the text.
        If nonNumberEntered = True Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtAnnual_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAnnual.KeyPress
        If nonNumberEntered = True Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtTution_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTution.KeyPress
        If nonNumberEntered = True Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtPupil_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPupil.KeyPress
        If nonNumberEntered = True Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtPoorBoys_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPoorBoys.KeyPress
        If nonNumberEntered = True Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtBookStationary_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtBookStationary.KeyPress
        If nonNumberEntered = True Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtBus_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtBus.KeyPress
        If nonNumberEntered = True Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtDonation_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDonation.KeyPress
        If nonNumberEntered = True Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtHealth_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtHealth.KeyPress
        If nonNumberEntered = True Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtExam_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtExam.KeyPress
        If nonNumberEntered = True Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtFunction_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtFunction.KeyPress
        If nonNumberEntered = True Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtLibrary_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtLibrary.KeyPress
        If nonNumberEntered = True Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtMisc_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMisc.KeyPress
        If nonNumberEntered = True Then
            e.Handled = True
        End If

    End Sub

    Private Sub txtComputer_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtComputer.KeyPress
        If nonNumberEntered = True Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtLateFine_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtLateFine.KeyPress
        If nonNumberEntered = True Then
            e.Handled = True
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Same filter for the admission-form box, reading the flag its own KeyDown has just set.
    ''' </summary>
    Private Sub txtAdmForm_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAdmForm.KeyPress
        If nonNumberEntered = True Then
            e.Handled = True
        End If
    End Sub

    Private Sub cboClass_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboClass.SelectedIndexChanged

    End Sub
End Class
