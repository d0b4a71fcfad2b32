''' <summary>
''' Records day counts for students into tblMarks4, one column per term: T1 when the month combo
''' reads exactly "Term - I", and T2 for any other month text. On the single-student path, loadName
''' finds a student by admission number or by class, section and roll number, and the days go in
''' txtDays. Submit then inserts a bare tblMarks4 row when the student has none before writing the P
''' column, and after an entry started by CmdNew or FastTrack (flagInsert) it advances to the next
''' roll number it finds within four steps. On the class path, cmdSaveW writes the W column for
''' every existing tblMarks4 row of one class at once. Keyboard flow runs through KeyDown handlers
''' that move focus on Enter, Up and Left, and each digit filter depends on KeyDown setting
''' nonNumberEntered before the matching KeyPress reads it.
''' </summary>
Public Class frmAttendance
    Dim rowcounter As Integer
    ''' <summary>
    ''' Scratch text shared by AutoCode (the last entry number) and txtAdmNo_KeyDown (the first
    ''' letter typed); neither relies on a value left by the other.
    ''' </summary>
    Dim var As String
    Dim dbSqlCommand As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' Set to True by CmdNew and FastTrack. Submit shows its success message and moves on to the
    ''' next student only while it is True.
    ''' </summary>
    Dim flagInsert As Boolean = False
    ''' <summary>
    ''' Starts True, so a successful insert goes straight to FastTrack rather than back to the New
    ''' button.
    ''' </summary>
    Dim flagFastTrack As Boolean = True
    Dim FullPaid As String
    Dim DuplicateValue As Decimal
    ''' <summary>
    ''' Key of the tblMarks row that DeleteMode marks as deleted.
    ''' </summary>
    Dim Id As String
    Dim GroupId As String
    ''' <summary>
    ''' Carries the digit test from a KeyDown handler to the KeyPress handler of the same box for
    ''' the same keystroke. Each KeyDown resets it first, so one rejected key does not block the
    ''' next.
    ''' </summary>
    Dim nonNumberEntered As Boolean = False
    Dim EntrySubject As String
    Dim Terminal As String
    Dim ExamCode As String
    Dim SubCode As String
    ''' <summary>
    ''' Full marks read by LoadSubCode as text; FindGrade divides by Val of it.
    ''' </summary>
    Dim FM As String
    ''' <summary>
    ''' Output of FindGrade, one of seven letter bands.
    ''' </summary>
    Dim Grade As String

    Private Sub frmAttendance_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both month combos and both class combos are filled once here. cboSection is filled on
        ' focus instead, because its list depends on the chosen class.
        Call FillCombo(cboMonth, conSoft, "select Exam from tblExam where Show='Y'  order by Id", "Exam", "")
        Call FillCombo(cboMonthW, conSoft, "select Exam from tblExam where Show='Y'  order by Id", "Exam", "")
        Call FillCombo(cboClass, conSoft, "select Namee from tblClass  order by Idd", "Namee", "")
        Call FillCombo(cboClass2, conSoft, "select Namee from tblClass  order by Idd", "Namee", "")
        cmdSubmit.Enabled = False
        flagInsert = False
        lblMsg.Text = ""
    End Sub
    ''' <summary>
    ''' 100 is returned directly as "ONE HUNDRED".
    ''' </summary>
    Public Sub NumToWoords()
        Dim bal As Long
        bal = Val(PayAmount)
        ' Without this branch NUMBERTOWORD111(100) would give " ONE  HUNDRED ", with padding
        ' around and between the words, before upper-casing.
        If bal = 100 Then
            Inwords = "ONE HUNDRED"
            Exit Sub
        End If
        ' bal holds Val of PayAmount in a Long, so a fractional amount is rounded before it is
        ' spelled out.
        Inwords = NUMBERTOWORD111(bal)
        Inwords = StrConv(Inwords, vbUpperCase, 3)
    End Sub
   
    Private Sub FindGrade()
        Dim Long1 As String
        ' Percentage of full marks. For example, 45 days with FM "50" gives 90. The bounds below
        ' are strict, so 90 falls to "A", not "A+".
        Long1 = Val(Val(txtDays.Text) * 100) / Val(FM)
        ' Val returns a number, so each "90"-style literal is compared numerically, not as text.
        If Val(Long1) > "90" Then
            Grade = "A+"
        ElseIf Val(Long1) > "80" Then
            Grade = "A"
        ElseIf Val(Long1) > "70" Then
            Grade = "B+"
        ElseIf Val(Long1) > "60" Then
            Grade = "B"
        ElseIf Val(Long1) > "50" Then
            Grade = "C"
        ElseIf Val(Long1) > "40" Then
            Grade = "D"
        Else
            Grade = "E"
        End If
    End Sub
    Private Sub DeleteMode()
        Try
            Dim result As DialogResult
            result = MessageBox.Show("Do you want to delete the record ?", "Soft", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If result = DialogResult.No Then
                Exit Sub
            End If
            Dim DateTime As String = Now
            ' Soft delete: the row stays in tblMarks, flagged 'Y' and stamped with the current
            ' date and time as text.
            strQuery = "update tblMarks set DeleteMode='Y',DateTime1='" & SqlText(DateTime) & "' where Id='" & SqlText(Id) & "'  "
            dbSqlCommand = New System.Data.OleDb.OleDbCommand
            dbSqlCommand.Connection = conSoft
            dbSqlCommand.CommandText = strQuery
            dbSqlCommand.CommandType = CommandType.Text
            dbSqlCommand.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub MaxCode()
        strQuery = "Select max(EntryNo) from tblMarks "
        Dim da As OleDb.OleDbDataAdapter
        Dim ds As New DataSet
        Dim dc As OleDb.OleDbCommand
        dc = New OleDb.OleDbCommand(strQuery, conSoft)
        da = New OleDb.OleDbDataAdapter(dc)
        da.Fill(ds)
        ' A null maximum (empty table) leaves the entry box blank. IIf evaluates both branches, so
        ' the scalar query runs twice.
        Me.txtEntryNo.Text = IIf(IsDBNull(dc.ExecuteScalar()), "", dc.ExecuteScalar())
        da.Dispose()
        ds.Dispose()
        dc.Dispose()
    End Sub
    ''' <summary>
    ''' Computes the next entry number from tblMarks1, writes it to txtEntryNo and returns it.
    ''' Callers in this form use only the text box side effect.
    ''' </summary>
    Private Function AutoCode() As String
        strQuery = "Select max(EntryNo) from tblMarks1 "
        Dim da As OleDb.OleDbDataAdapter
        Dim ds As New DataSet
        Dim dc As OleDb.OleDbCommand
        dc = New OleDb.OleDbCommand(strQuery, conSoft)
        da = New OleDb.OleDbDataAdapter(dc)
        da.Fill(ds)
        Dim Range As String
        Range = IIf(IsDBNull(dc.ExecuteScalar()), "", dc.ExecuteScalar())
        ' An empty table, or a null maximum, starts the sequence at "E0000001".
        If Range = "" Then
            txtEntryNo.Text = "E0000001"
        Else
            var = Range
            ' Drops the leading letter and keeps the digits. Mid with a length past the end simply
            ' returns the rest of the string.
            Dim numPart As String = Mid(var, 2, var.Length)
            ' String plus Integer is numeric addition here. For example, "E0000041" gives
            ' "0000041" + 1 = 42, then Format pads it to "0000042" and the result is "E0000042".
            var = numPart + 1
            numPart = Format(CInt(var), "0000000")
            txtEntryNo.Text = "E" + numPart
        End If
        da.Dispose()
        ds.Dispose()
        dc.Dispose()
        Return txtEntryNo.Text
    End Function
    ''' <summary>
    ''' Validates days, admission number and month in that order, stopping at the first that is
    ''' blank. It then makes sure a tblMarks4 row exists for the student and writes the days into
    ''' that row's term column.
    ''' </summary>
    Private Sub Submit()
        Try
            If txtDays.Text = "" Then
                MsgBox("Please enter Days.")
                txtDays.Focus()
                Exit Sub
            ElseIf txtAdmNo.Text = "" Then
                MsgBox("Please enter Admission No.")
                txtAdmNo.Focus()
                Exit Sub
            ElseIf cboMonth.Text = "" Then
                MsgBox("Please select Month")
                cboMonth.Focus()
                Exit Sub
            End If
            Dim Term As String
            ' Only the exact text "Term - I" maps to T1; any other month name writes to the T2
            ' columns.
            If cboMonth.Text = "Term - I" Then
                Term = "T1"
            Else
                Term = "T2"
            End If

            ' The update below changes only an existing row, so a first entry for a student needs
            ' this insert. The roll number goes in as Val, so non-numeric text is stored as 0.
            If Not isidexist("select count(Id) from tblMarks4 where  Id = '" & SqlText(txtAdmNo.Text) & "' ") Then
                strQuery = "insert into tblMarks4(Id,Name4,Class4,Sec4,Roll4) values('" & SqlText(txtAdmNo.Text) & "','" & SqlText(txtName.Text) & "','" & SqlText(cboClass.Text) & "','" & SqlText(cboSection.Text) & "'," & Val(txtRollNo.Text) & ")"
                getSQLResult(strQuery, False)
            End If

            ' The column name is built from the term, giving PT1 or PT2.
            strQuery = "update tblMarks4 set P" & Term & "='" & SqlText(txtDays.Text) & "'   where Id='" & SqlText(txtAdmNo.Text) & "'  "
            getSQLResult(strQuery, False)
            cmdNew.Enabled = True
            cmdExit.Enabled = True
            cmdSubmit.Enabled = False
            ' Buttons are reset whether or not flagInsert is set. The message and advance happen
            ' only for entries begun through CmdNew or FastTrack.
            If flagInsert = True Then
                lblMsg.Text = "Save Successfully."
                If flagFastTrack = True Then
                    Call FastTrack()
                Else
                    cmdNew.Focus()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Looks for the next student in the same class and section by trying roll numbers one to four
    ''' above the current one, and loads the first that exists. For example, from roll 12, with 13
    ''' and 14 absent and 15 present, it loads 15. Each hit also takes a fresh entry number and
    ''' clears days for the next entry.
    ''' </summary>
    Private Sub FastTrack()
        Dim RollNo As String
        ' Val makes a blank or non-numeric roll count as 0, so the search then starts at roll 1.
        ' The sum is held as text and placed unquoted in the queries.
        RollNo = Val(txtRollNo.Text) + 1
        Dim cls As String
        cls = cboClass.Text
        If isidexist("select count(Id) from tblAdm where Class='" & SqlText(cboClass.Text) & "'  and Section1='" & SqlText(cboSection.Text) & "' and RollNo = " & RollNo & " ") Then
            loadName("Select *from tblAdm where Class='" & SqlText(cboClass.Text) & "'  and Section1='" & SqlText(cboSection.Text) & "' and RollNo = " & RollNo & "")
            Call AutoCode()
            flagInsert = True
            txtDays.Text = ""
            lblMsg.Text = ""
            txtDays.Focus()
            Exit Sub
        Else
            ' Second attempt, two above the starting roll; each nested level below repeats the
            ' same check one number higher.
            RollNo = Val(RollNo) + 1
            If isidexist("select count(Id) from tblAdm where Class='" & SqlText(cboClass.Text) & "'  and Section1='" & SqlText(cboSection.Text) & "' and RollNo = " & RollNo & " ") Then
                loadName("Select *from tblAdm where Class='" & SqlText(cboClass.Text) & "'  and Section1='" & SqlText(cboSection.Text) & "' and RollNo = " & RollNo & "")
                Call AutoCode()
                flagInsert = True
                txtDays.Text = ""
                lblMsg.Text = ""
                txtDays.Focus()
                Exit Sub
            Else
                RollNo = Val(RollNo) + 1
                If isidexist("select count(Id) from tblAdm where Class='" & SqlText(cboClass.Text) & "'  and Section1='" & SqlText(cboSection.Text) & "' and RollNo = " & RollNo & " ") Then
                    loadName("Select *from tblAdm where Class='" & SqlText(cboClass.Text) & "'  and Section1='" & SqlText(cboSection.Text) & "' and RollNo = " & RollNo & "")
                    Call AutoCode()
                    flagInsert = True
                    txtDays.Text = ""
                    lblMsg.Text = ""
                    txtDays.Focus()
                    Exit Sub
                Else
                    RollNo = Val(RollNo) + 1
                    If isidexist("select count(Id) from tblAdm where Class='" & SqlText(cboClass.Text) & "'  and Section1='" & SqlText(cboSection.Text) & "' and RollNo = " & RollNo & " ") Then
                        loadName("Select *from tblAdm where Class='" & SqlText(cboClass.Text) & "'  and Section1='" & SqlText(cboSection.Text) & "' and RollNo = " & RollNo & "")
                        Call AutoCode()
                        flagInsert = True
                        txtDays.Text = ""
                        lblMsg.Text = ""
                        txtDays.Focus()
                        Exit Sub
                    Else
                        RollNo = Val(RollNo) + 1
                        If isidexist("select count(Id) from tblAdm where Class='" & SqlText(cboClass.Text) & "'  and Section1='" & SqlText(cboSection.Text) & "' and RollNo = " & RollNo & " ") Then
                            loadName("Select *from tblAdm where Class='" & SqlText(cboClass.Text) & "'  and Section1='" & SqlText(cboSection.Text) & "' and RollNo = " & RollNo & "")
                            Call AutoCode()
                            flagInsert = True
                            txtDays.Text = ""
                            lblMsg.Text = ""
                            txtDays.Focus()
                            Exit Sub
                        Else
                            ' After four misses the student fields are cleared and focus returns
                            ' to the month. flagInsert stays True, so the next submit still counts
                            ' as a new entry.
                            MsgBox("Next RollNo does not exit of this Class.")
                            Call AutoCode()
                            flagInsert = True
                            txtAdmNo.Text = ""
                            txtName.Text = ""
                            txtRollNo.Text = ""
                            txtDays.Text = ""
                            cboMonth.Focus()
                        End If
                    End If
                End If
            End If
        End If

    End Sub
    ''' <summary>
    ''' Fills the entry fields from the first row the query returns, taking Amount as the days
    ''' value. With no rows, all four boxes are cleared.
    ''' </summary>
    Private Sub loadindividual(ByVal strsql As String)
        Try
            Dim row As DataRow
            Dim dataSet As New DataSet()
            Dim dataAdapter As OleDb.OleDbDataAdapter
            dataSet.Clear()
            dataAdapter = New OleDb.OleDbDataAdapter(strsql, conSoft)
            dataAdapter.Fill(dataSet, "tblMarks")
            If dataSet.Tables("tblMarks").Rows.Count > 0 Then
                row = dataSet.Tables("tblMarks").Rows(0)
                txtEntryNo.Text = row("EntryNo").ToString
                txtAdmNo.Text = row("AdmNo").ToString
                txtName.Text = row("Name").ToString
                txtDays.Text = row("Amount").ToString
                dataAdapter.Dispose()
                dataSet.Dispose()
            Else
                txtEntryNo.Text = ""
                txtAdmNo.Text = ""
                txtName.Text = ""
                txtDays.Text = ""
            End If
        Catch
            MsgBox(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Loads admission number, name and roll number from the first matching tblAdm row. With no row
    ''' it clears name and roll but leaves txtAdmNo as typed. txtAdmNo_KeyDown relies on that blank
    ''' name to report an unregistered number.
    ''' </summary>
    Private Sub loadName(ByVal strsql As String)
        Try
            Dim row As DataRow
            Dim dataSet As New DataSet()
            Dim dataAdapter As OleDb.OleDbDataAdapter
            dataSet.Clear()
            dataAdapter = New OleDb.OleDbDataAdapter(strsql, conSoft)
            dataAdapter.Fill(dataSet, "tblAdm")
            If dataSet.Tables("tblAdm").Rows.Count > 0 Then
                row = dataSet.Tables("tblAdm").Rows(0)
                txtAdmNo.Text = row("Id").ToString
                txtName.Text = row("Candidate").ToString
                txtRollNo.Text = row("RollNo").ToString
                dataAdapter.Dispose()
                dataSet.Dispose()
            Else
                txtName.Text = ""
                txtRollNo.Text = ""
            End If
        Catch
            MsgBox(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Leaves ExamCode empty when the query finds no tblExam row.
    ''' </summary>
    Private Sub loadExamCode(ByVal strsql As String)
        Try
            Dim row As DataRow
            Dim dataSet As New DataSet()
            Dim dataAdapter As OleDb.OleDbDataAdapter
            dataSet.Clear()
            dataAdapter = New OleDb.OleDbDataAdapter(strsql, conSoft)
            dataAdapter.Fill(dataSet, "tblExam")
            If dataSet.Tables("tblExam").Rows.Count > 0 Then
                row = dataSet.Tables("tblExam").Rows(0)
                ExamCode = row("Id").ToString
                dataAdapter.Dispose()
                dataSet.Dispose()
            Else
                ExamCode = ""
            End If
        Catch
            MsgBox(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Sets SubCode and FM together from the first row, or clears both. FindGrade reads FM as its
    ''' divisor.
    ''' </summary>
    Private Sub LoadSubCode(ByVal strsql As String)
        Try
            Dim row As DataRow
            Dim dataSet As New DataSet()
            Dim dataAdapter As OleDb.OleDbDataAdapter
            dataSet.Clear()
            dataAdapter = New OleDb.OleDbDataAdapter(strsql, conSoft)
            dataAdapter.Fill(dataSet, "tblSubCode")
            If dataSet.Tables("tblSubCode").Rows.Count > 0 Then
                row = dataSet.Tables("tblSubCode").Rows(0)
                SubCode = row("Code").ToString
                FM = row("FM").ToString
                dataAdapter.Dispose()
                dataSet.Dispose()
            Else
                SubCode = ""
                FM = ""
            End If
        Catch
            MsgBox(Err.Description)
        End Try
    End Sub
   
    ''' <summary>
    ''' Starts a new entry. Class, section, month and roll number are kept, so several students of
    ''' one class can be entered in turn.
    ''' </summary>
    Private Sub CmdNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNew.Click
        cmdNew.Enabled = False
        cmdSubmit.Enabled = True
        Call AutoCode()
        flagInsert = True
        txtAdmNo.Text = ""
        txtName.Text = ""
        txtDays.Text = ""
        lblMsg.Text = ""
        ' When the class combo is disabled the class is fixed, so entry begins at the month.
        If cboClass.Enabled = False Then
            cboMonth.Focus()
        Else
            cboClass.Focus()
        End If
    End Sub

    Private Sub CmdSubmit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSubmit.Click
        ' Roll number is checked here; Submit checks the remaining required fields.
        If txtRollNo.Text = "" Then
            MsgBox("Please enter Roll No.")
            txtRollNo.Focus()
        Else
            Call Submit()
        End If
    End Sub

    Private Sub CmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
        Me.Dispose()
    End Sub
    Private Sub txtAdmNo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAdmNo.KeyDown
        If e.KeyCode = Keys.Enter Then
            If txtAdmNo.Text = "" Then
                MsgBox("Please enter Admission No.")
                Exit Sub
            End If
            ' An admission number beginning with "A" (either case) is used as typed; anything else
            ' is treated as a number to pad.
            var = UCase(Mid(txtAdmNo.Text, 1, 1))
            If var = "A" Then
                Call loadName("Select Id,Candidate,RollNo from tblAdm where Id='" & SqlText(txtAdmNo.Text) & "'")
            Else
                ' A bare number is turned into the stored form, "A" plus seven digits, so 42
                ' becomes "A0000042". Val reads the leading digits, so text that is not numeric counts as 0.
                Me.txtAdmNo.Text = "A" & Format(Val(Me.txtAdmNo.Text), "0000000")
                Call loadName("Select Id,Candidate,RollNo from tblAdm where Id='" & SqlText(txtAdmNo.Text) & "'")
            End If
            ' loadName blanks the name when no tblAdm row matches, so an empty name means the
            ' number was not found.
            If txtName.Text <> "" Then
                txtDays.Focus()
            Else
                MsgBox("This Admission No is not registered.")
            End If
        ElseIf e.KeyCode = Keys.Up Then
            cboClass.Focus()
        End If
    End Sub

    Private Sub txtDays_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtDays.KeyDown
        nonNumberEntered = False
        ' Accepts the Keys values for top-row digits (D0–D9), keypad digits (NumPad0–NumPad9) and
        ' Back. Any other key, including Enter, arrows and the decimal point, sets the flag.
        If Not ((e.KeyCode >= 48 AndAlso e.KeyCode <= 57)) Then
            If Not ((e.KeyCode >= 96 AndAlso e.KeyCode <= 105)) Then
                If e.KeyCode <> 8 Then
                    nonNumberEntered = True
                End If
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            If txtDays.Text = "" Then
                MsgBox("Please enter days.")
                Exit Sub
            Else
                ' Calls the click handler directly, so Enter submits even while cmdSubmit is
                ' disabled. After FastTrack this keyboard path is what keeps entry going.
                Call CmdSubmit_Click(Me, e)
            End If
        ElseIf e.KeyCode = Keys.Up Then
            txtRollNo.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Runs after txtDays_KeyDown for the same keystroke and acts on the flag that handler just
    ''' set.
    ''' </summary>
    Private Sub txtMarks_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDays.KeyPress
        If nonNumberEntered = True Then
            ' Stop the character from being entered into the control.
            If cboMonth.Text = "MUSIC" Then
                ' When the month combo reads exactly "MUSIC", rejected keys are let through, so
                ' the days box accepts letters and other characters.
                e.Handled = False
            Else
                e.Handled = True
            End If
           
        End If
    End Sub

    Private Sub cboExamType_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboExamType.GotFocus
        ' Opening the list on focus lets keyboard users pick an item right after arriving by
        ' Enter.
        cboExamType.DroppedDown = True
    End Sub
    Private Sub cboSubject_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboMonth.GotFocus
        cboMonth.DroppedDown = True
    End Sub

    Private Sub cboExamType_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboExamType.KeyDown
        If e.KeyCode = Keys.Enter Then
            cboClass.Focus()
        End If
    End Sub

    Private Sub cboSubject_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboMonth.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter continues to the roll number. Left returns to the section only while the class
            ' combo is enabled, matching CmdNew skipping class when it is fixed.
            txtRollNo.Focus()
        ElseIf e.KeyCode = Keys.Left Then
            If cboClass.Enabled = True Then
                cboSection.Focus()
            End If
        End If
    End Sub
    Private Sub cboClass_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboClass.GotFocus
        cboClass.DroppedDown = True
    End Sub
    Private Sub cboClass_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboClass.KeyDown
        If e.KeyCode = Keys.Enter Then
            cboSection.Focus()
        ElseIf e.KeyCode = Keys.Left Then
            cboExamType.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Any key moves focus to cmdNew; Enter also makes the month and class combos visible.
    ''' </summary>
    Private Sub cboType_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            cboMonth.Visible = True
            cboClass.Visible = True
        End If
        cmdNew.Focus()
    End Sub

    Private Sub cboType_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        cboMonth.Visible = True
        cboClass.Visible = True
        cmdNew.Focus()
    End Sub

    Private Sub txtRollNo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtRollNo.KeyDown
        nonNumberEntered = False
        If Not ((e.KeyCode >= 48 AndAlso e.KeyCode <= 57)) Then
            If Not ((e.KeyCode >= 96 AndAlso e.KeyCode <= 105)) Then
                If e.KeyCode <> 8 Then
                    nonNumberEntered = True
                End If
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            If txtRollNo.Text = "" Then
                MsgBox("Please enter RollNo.")
                txtRollNo.Focus()
                Exit Sub
            End If
            ' Val makes "07" and "7" match the same numeric RollNo. The lookup is limited to the
            ' class and section currently chosen.
            If isidexist("select count(Id) from tblAdm where Class='" & SqlText(cboClass.Text) & "'  and Section1='" & SqlText(cboSection.Text) & "' and RollNo = " & Val(txtRollNo.Text) & "") Then
                Call loadName("Select * from tblAdm where Class='" & SqlText(cboClass.Text) & "'  and Section1='" & SqlText(cboSection.Text) & "' and RollNo = " & Val(txtRollNo.Text) & "")
                txtDays.Focus()
            Else
                MsgBox("Roll No does not exist.")
            End If
        ElseIf e.KeyCode = Keys.Up Then
            cboMonth.Focus()
        End If
    End Sub

    Private Sub cboSection_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSection.GotFocus
        ' Section choices depend on the class, so the list is rebuilt from tblSection for the
        ' current class every time the combo gains focus.
        Call FillCombo(cboSection, conSoft, "select Sec from tblSection where Clas='" & SqlText(cboClass.Text) & "'  order by Sec", "Sec", "")
        cboSection.DroppedDown = True
    End Sub

    Private Sub cboSection_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboSection.KeyDown
        If e.KeyCode = Keys.Enter Then
            cboMonth.Focus()
        ElseIf e.KeyCode = Keys.Left Then
            cboClass.Focus()
        End If
    End Sub

    Private Sub txtRollNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRollNo.KeyPress
        ' Unlike the days box, roll numbers have no exception: only digits and Back get through.
        If nonNumberEntered = True Then
            ' Stop the character from being entered into the control.
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Class-wide write: sets the W column (WT1 or WT2, by the same "Term - I" rule as Submit) on
    ''' every tblMarks4 row whose class4 matches. The update only changes rows already present; in
    ''' this form Submit is the path that inserts them.
    ''' </summary>
    Private Sub cmdSaveW_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSaveW.Click
        If cboMonthW.Text = "" Then
            MsgBox("Please select month.")
            cboMonthW.Focus()
        ElseIf txtdaysW.Text = "" Then
            MsgBox("Please enter days")
        ElseIf cboClass2.Text = "" Then
            MsgBox("Please enter Class")
            cboClass2.Focus()
        Else
            Dim Term As String
            If cboMonthW.Text = "Term - I" Then
                Term = "T1"
            Else
                Term = "T2"
            End If
            strQuery = "update tblMarks4 set W" & Term & "='" & SqlText(txtdaysW.Text) & "' where class4='" & SqlText(cboClass2.Text) & "' "
            getSQLResult(strQuery, False)
            ' Clears days and returns to class so the same month can be applied to another class.
            txtdaysW.Text = ""
            cboClass2.Focus()
        End If
    End Sub
    Private Sub cboMonthW_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboMonthW.GotFocus
        cboMonthW.DroppedDown = True
    End Sub

    Private Sub cboMonthW_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboMonthW.KeyDown
        If e.KeyCode = Keys.Enter Then
            cboClass2.Focus()
        End If
    End Sub

    Private Sub txtdaysW_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtdaysW.KeyDown
        nonNumberEntered = False
        If Not ((e.KeyCode >= 48 AndAlso e.KeyCode <= 57)) Then
            If Not ((e.KeyCode >= 96 AndAlso e.KeyCode <= 105)) Then
                If e.KeyCode <> 8 Then
                    nonNumberEntered = True
                End If
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            ' Enter saves straight from the days box via the click handler.
            cmdSaveW_Click(Me, e)
        ElseIf e.KeyCode = Keys.Up Then
            cboClass2.Focus()
        End If
    End Sub

    Private Sub txtdaysW_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtdaysW.KeyPress
        If nonNumberEntered = True Then
            ' Stop the character from being entered into the control.
            e.Handled = True
        End If
    End Sub

    Private Sub cboClass2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboClass2.GotFocus
        cboClass2.DroppedDown = True
    End Sub

    Private Sub cboClass2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboClass2.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtdaysW.Focus()
        ElseIf e.KeyCode = Keys.Left Then
            cboMonthW.Focus()
        End If
    End Sub

    Private Function SqlText(ByVal value As String) As String
        ' Doubling each single quote keeps a value inside a quoted SQL literal, so O'Neil becomes
        ' O''Neil. Text values chosen or typed by the user go through this, while roll numbers are
        ' placed as numbers via Val.
        Return Replace(value, "'", "''")
    End Function

#Region " Number to words "

    ''' <summary>
    ''' Spells a whole number in upper-case words built from two tables: UNIT(k) holds the word for
    ''' k+1 (one to twenty) and TEN(h) the word for h tens. TEN(0) is never set, so a zero tens
    ''' digit adds nothing. Words carry surrounding spaces, so the result contains doubled spaces.
    ''' </summary>
    Public Function NUMBERTOWORD111(ByVal STRNUM1 As Long) As String
        Dim Value, TT, H As Double
        Dim UNIT(20), TEN(10) As String
        UNIT(0) = " ONE " : UNIT(1) = " TWO "
        UNIT(2) = " THREE " : UNIT(3) = " FOUR "
        UNIT(4) = " FIVE " : UNIT(5) = " SIX "
        UNIT(6) = " SEVEN " : UNIT(7) = " EIGHT "
        UNIT(8) = " NINE " : UNIT(9) = " TEN "
        UNIT(10) = " ELEVEN "
        UNIT(11) = " TWELVE " : UNIT(12) = " THIRTEEN "
        UNIT(13) = " FOURTEEN "
        UNIT(14) = " FIFTEEN "
        UNIT(15) = " SIXTEEN " : UNIT(16) = " SEVENTEEN "
        UNIT(17) = " EIGHTEEN "
        UNIT(18) = " NINETEEN " : UNIT(19) = " TWENTY "
        TEN(1) = " TEN "
        TEN(2) = " TWENTY "
        TEN(3) = " THIRTY "
        TEN(4) = " FORTY " : TEN(5) = " FIFTY "
        TEN(6) = " SIXTY " : TEN(7) = " SEVENTY "
        TEN(8) = " EIGHTY "
        TEN(9) = " NINETY "
        Value = STRNUM1
        ' Up to three characters means no thousands part, so the whole value goes straight to the
        ' hundreds step.
        If Len(CStr(STRNUM1)) >= 1 And Len(CStr(STRNUM1)) <= 3 Then
            TT = Value
        Else
            TT = Int(Value / 1000)
            If TT = 0 Then TT = Int(Value / 100)
            ' A thousands count up to twenty is one UNIT word; above that it is tens plus units,
            ' so 45000 gives FORTY FIVE THOUSAND.
            If TT < 21 Then
                NUMBERTOWORD111 = UNIT(TT - 1)
            Else
                H = Int(TT / 10)
                NUMBERTOWORD111 = TEN(Int(H))
                TT = TT Mod 10
                If TT <> 0 Then NUMBERTOWORD111 = NUMBERTOWORD111 & UNIT(TT - 1)
            End If

            NUMBERTOWORD111 = NUMBERTOWORD111 & " THOUSAND "
            ' Continues with the part below one thousand. For example, 2345 gives TWO THOUSAND
            ' here, then 345 below.
            TT = Value Mod 1000
        End If

        ' Hundreds digit of the remaining part. For 345 this is 3, giving THREE HUNDRED.
        TT = Int(TT / 100)
        If TT <> 0 Then
            NUMBERTOWORD111 = NUMBERTOWORD111 & UNIT(TT - 1) & " HUNDRED "
            ' AND is added only when tens or units follow, so 300 ends at HUNDRED and 305 reads
            ' THREE HUNDRED AND FIVE.
            If Value Mod 100 <> 0 Then NUMBERTOWORD111 = NUMBERTOWORD111 & "AND "
        End If

        TT = Value Mod 100

        ' One to twenty is a single word; 45 instead becomes FORTY then FIVE. A last-two-digits
        ' value of 0 falls to the else branch, where TEN(0) and the zero unit add nothing.
        If TT < 21 And TT <> 0 Then
            NUMBERTOWORD111 = Trim(NUMBERTOWORD111) & UNIT(TT - 1)
        Else
            H = Int(TT / 10)
            NUMBERTOWORD111 = NUMBERTOWORD111 & TEN(Int(H))

            TT = TT Mod 10
            If TT <> 0 Then NUMBERTOWORD111 = NUMBERTOWORD111 & UNIT(TT - 1)
        End If

        Return NUMBERTOWORD111

    End Function

#End Region

End Class
