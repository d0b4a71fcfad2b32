' Drives a keyboard-led marks entry screen. The user picks an exam, class, section and subject,
' finds a student by admission or roll number, and types a mark. CmdSubmit_Click rescales that
' mark against the subject's values in tblSubject, and Submit writes it into per-student rows of
' tblMarks1 to tblMarks6. Form-level fields carry state between steps: loadExamCode and
' LoadSubCode fill ExamCode, SubCode, SubPrefix and the FA/SA scale values that Submit and
' FindGrade read, so those loaders must run first. Parameterised queries go through NewCommand,
' and after a save FastTrack moves on to the next roll number in the same class and section.
Imports System.Data.OleDb
Public Class frmMarksEntry
    Dim rowcounter As Integer
    ''' <summary>
    ''' Scratch text shared by AutoCode, which parses the last entry number into it, and
    ''' txtAdmNo_KeyDown, which keeps the first letter of the typed admission number there.
    ''' </summary>
    Dim var As String
    Dim dbSqlCommand As OleDbCommand
    ''' <summary>
    ''' Set by CmdNew_Click and FastTrack and cleared on load; Submit shows its success message and
    ''' advances only while it is True.
    ''' </summary>
    Dim flagInsert As Boolean = False
    ''' <summary>
    ''' After a successful insert, True jumps to the next roll number through FastTrack and False
    ''' puts focus on cmdNew.
    ''' </summary>
    Dim flagFastTrack As Boolean = True
    Dim FullPaid As String, DuplicateValue As Decimal
    Dim Id As String
    ''' <summary>
    ''' Keeps cboSubject_GotFocus from reloading the subject list on every focus; cleared when class
    ''' or section gets focus so the list follows them.
    ''' </summary>
    Dim FlagSubject As Boolean = False
    Dim GroupId As String
    ''' <summary>
    ''' Set in the KeyDown handlers of txtMarks and txtRollNo and read by the matching KeyPress
    ''' handler, which fires after KeyDown for the same keystroke.
    ''' </summary>
    Dim nonNumberEntered As Boolean = False
    ''' <summary>
    ''' Set False before Submit and True only at the end of its Try block, so CmdSubmit_Click can
    ''' tell whether to put the typed marks back.
    ''' </summary>
    Dim MarksSaved As Boolean = False
    ''' <summary>
    ''' ExamCode, SubCode and SubPrefix are filled by loadExamCode and LoadSubCode; Submit builds
    ''' column names from ExamCode and SubCode.
    ''' </summary>
    Dim EntrySubject, Terminal, ExamCode, SubCode, SubPrefix As String
    ''' <summary>
    ''' FA, SA and SA2 hold the scale a mark is typed on and FAW, SAW and SA2W the scale it is
    ''' stored on, for FA1 to FA4, SA1 and any other exam respectively; Grade holds FindGrade's
    ''' result.
    ''' </summary>
    Dim FA, FAW, SA, SAW, SA2, SA2W, Grade As String
    Private Sub frmMarksEntry_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Classes are listed in Idd order; only exams whose Show flag is 'N' appear.
        Call FillCombo(cboClass, conSoft, "select Namee from tblClass  order by Idd", "Namee", "")
        Call FillCombo(cboExamType, conSoft, "select Exam from tblExam where Show='N' order by Id", "Exam", "")
        ' Submit stays off until CmdNew_Click starts an entry.
        cmdSubmit.Enabled = False
        flagInsert = False
        lblMsg.Text = ""
        cboExamType.Focus()
    End Sub
    ''' <summary>
    ''' 100 is spelled directly as "ONE HUNDRED". Assigning to Long rounds any fraction in
    ''' PayAmount.
    ''' </summary>
    Public Sub NumToWoords()
        Dim Number As Long
        Number = CDbl(Val(PayAmount))
        If Number = 100 Then
            Inwords = "ONE HUNDRED"
        Else
            ' Every other amount is spelt by NUMBERTOWORD111, whose words carry their own padding
            ' spaces.
            Inwords = NUMBERTOWORD111(Number)
            Inwords = StrConv(Inwords, VbStrConv.Uppercase, 3)
        End If
    End Sub
    ''' <summary>
    ''' Spells a whole number in words, up to the thousands. Ones is offset by one, so Ones(n - 1)
    ''' is the word for n from 1 to 20, while Tens(n) is the word for n tens. For example, 1234
    ''' gives ONE and THOUSAND; the remaining 234 gives TWO HUNDRED, then AND because 1234 Mod 100
    ''' is 34, then THIRTY and FOUR. The padding spaces of each word are left in the result.
    ''' </summary>
    Function NUMBERTOWORD111(ByVal STRNUM1 As Long) As String
        Dim Num, Num1, Num2 As Double
        Dim Ones(20), Tens(10) As String
        Dim TOTALNUM As String
        Ones(0) = " ONE "
        Ones(1) = " TWO "
        Ones(2) = " THREE "
        Ones(3) = " FOUR "
        Ones(4) = " FIVE "
        Ones(5) = " SIX "
        Ones(6) = " SEVEN "
        Ones(7) = " EIGHT "
        Ones(8) = " NINE "
        Ones(9) = " TEN "
        Ones(10) = " ELEVEN "
        Ones(11) = " TWELVE "
        Ones(12) = " THIRTEEN "
        Ones(13) = " FOURTEEN "
        Ones(14) = " FIFTEEN "
        Ones(15) = " SIXTEEN "
        Ones(16) = " SEVENTEEN "
        Ones(17) = " EIGHTEEN "
        Ones(18) = " NINETEEN "
        Ones(19) = " TWENTY "


        Tens(1) = " TEN "
        Tens(2) = " TWENTY "
        Tens(3) = " THIRTY "
        Tens(4) = " FORTY "
        Tens(5) = " FIFTY "
        Tens(6) = " SIXTY "
        Tens(7) = " SEVENTY "
        Tens(8) = " EIGHTY "
        Tens(9) = " NINETY "

        Num = STRNUM1
        ' Numbers of one to three digits skip the thousands step and are handled whole below.
        If Len(CStr(STRNUM1)) >= 1 And Len(CStr(STRNUM1)) <= 3 Then
            Num1 = Num
        Else
            Num1 = Int(Num / 1000) 'TO PROCESS VALUE ABOVE THOUSAND
            If Num1 = 0 Then Num1 = Int(Num / 100)    'TO PROCESS VALUE ABOVE HUNDRED
            ' A thousands count up to 20 is a single word; a larger one is split into tens and
            ' units, so 45 thousand gives FORTY then FIVE.
            If Num1 < 21 Then
                TOTALNUM = Ones(Num1 - 1)
            Else
                Num2 = Int(Num1 / 10)  'TO PROCESS VALUES BETWEEN HUNDRED AND THOUSAND
                TOTALNUM = Tens(Num2)
                Num1 = Num1 Mod 10
                If Num1 <> 0 Then TOTALNUM = TOTALNUM & Ones(Num1 - 1)
            End If
            TOTALNUM = TOTALNUM & " THOUSAND "   'ADDING THOUSAND AT THE END OF NUMBER
            Num1 = Num Mod 1000  'TO EXTRACT THE HUNDREDS PART OF THE NUMBER FOR PROCESSING
        End If
        ' Num1 now holds at most three digits, so dividing by 100 leaves the hundreds digit, e.g.
        ' 234 gives 2.
        Num1 = Int(Num1 / 100) ' FINDING HUNDREDS ANS PROCESSING
        If Not Num1 = 0 Then TOTALNUM = TOTALNUM & Ones(Num1 - 1) & " HUNDRED "  'ADDING HUNDRED AT THE END OF NUMBER
        ' AND goes only between a nonzero hundreds word and a nonzero remainder, so 300 reads
        ' THREE HUNDRED and 305 reads THREE HUNDRED AND FIVE.
        If Not Num1 = 0 And Num Mod 100 <> 0 Then TOTALNUM = TOTALNUM & "AND "
        Num1 = Num Mod 100 ' FINDING VALUES LESS THAN A HUNDRED
        ' Remainders 1 to 20 index Ones directly; Trim drops the trailing space first, as the Ones
        ' word brings its own.
        If Num1 < 21 And Not Num1 = 0 Then '0-20
            TOTALNUM = Trim(TOTALNUM) & Ones(Num1 - 1)
        Else
            ' A zero remainder also lands here; Tens(0) is never assigned, so concatenating it
            ' adds nothing.
            Num2 = Int(Num1 / 10) '21-99
            TOTALNUM = TOTALNUM & Tens(Num2)
            Num1 = Num1 Mod 10
            If Num1 <> 0 Then TOTALNUM = TOTALNUM & Ones(Num1 - 1)
        End If
        NUMBERTOWORD111 = TOTALNUM
    End Function
    ''' <summary>
    ''' Turns the stored mark into a percentage of the exam's stored scale and maps it to a grade
    ''' band. 91 and up is A1, with steps of ten down to 21 for E1, and anything lower is E2. For
    ''' example, 18 against an FAW of 20 is 90, which falls to A2. It runs after CmdSubmit_Click has
    ''' rescaled txtMarks.
    ''' </summary>
    Private Sub FindGrade()
        Dim Per As String
        If cboExamType.Text = "FA1" Or cboExamType.Text = "FA2" Or cboExamType.Text = "FA3" Or cboExamType.Text = "FA4" Then
            Per = Val((Val(txtMarks.Text) * 100)) / Val(FAW)
        ElseIf cboExamType.Text = "SA1" Then
            Per = Val((Val(txtMarks.Text) * 100)) / Val(SAW)
        Else
            Per = Val((Val(txtMarks.Text) * 100)) / Val(SA2W)
        End If
        ' Per is held as text, but comparing Val(Per) with a quoted number converts the text to a
        ' number, so every test here is numeric.
        If Val(Per) >= "91" Then
            Grade = "A1"
        ElseIf Val(Per) >= "81" Then
            Grade = "A2"
        ElseIf Val(Per) >= "71" Then
            Grade = "B1"
        ElseIf Val(Per) >= "61" Then
            Grade = "B2"
        ElseIf Val(Per) >= "51" Then
            Grade = "C1"
        ElseIf Val(Per) >= "41" Then
            Grade = "C2"
        ElseIf Val(Per) >= "31" Then
            Grade = "D"
        ElseIf Val(Per) >= "21" Then
            Grade = "E1"
        Else
            Grade = "E2"
        End If

    End Sub
    ''' <summary>
    ''' Soft-deletes a tblMarks row after a Yes/No confirmation by setting its DeleteMode flag to
    ''' 'Y' and stamping DateTime1; the row itself stays. It targets the form's Id field and sends
    ''' an empty string when Id is Nothing.
    ''' </summary>
    Private Sub DeleteMode()
        Try
            Dim resp As DialogResult
            resp = MessageBox.Show("Do you want to delete the record ?", "Soft", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If resp = DialogResult.No Then
                Exit Sub
            End If
            Dim DateTime As String
            ' Now is stored as text in the current culture's date format.
            DateTime = Now
            strQuery = "update tblMarks set DeleteMode='Y',DateTime1=? where Id=?"
            dbSqlCommand = New System.Data.OleDb.OleDbCommand
            dbSqlCommand.Connection = conSoft
            dbSqlCommand.CommandText = strQuery
            dbSqlCommand.CommandType = CommandType.Text
            ' OleDb binds by position, so the parameters must follow the ? order in strQuery: the
            ' time first, then Id.
            dbSqlCommand.Parameters.AddWithValue("@DateTime1", DateTime)
            dbSqlCommand.Parameters.AddWithValue("@Id", If(Id, ""))
            dbSqlCommand.ExecuteNonQuery()

        Catch ex As Exception
            ' A database error is shown to the user rather than raised.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Puts the highest EntryNo in tblMarks into txtEntryNo, or an empty string when MAX returns
    ''' DBNull for an empty table. ExecuteScalar needs conSoft to be open already, unlike Fill,
    ''' which opens a closed connection itself.
    ''' </summary>
    Private Sub MaxCode()
        strQuery = "Select max(EntryNo) from tblMarks "
        Dim da As OleDbDataAdapter
        Dim cmd As OleDbCommand
        Dim ds As New DataSet
        cmd = New OleDbCommand(strQuery, conSoft)
        da = New OleDbDataAdapter(cmd)
        da.Fill(ds)
        txtEntryNo.Text = IIf(IsDBNull(cmd.ExecuteScalar), "", cmd.ExecuteScalar)
        da.Dispose()
        ds.Dispose()
        cmd.Dispose()
    End Sub
    ''' <summary>
    ''' Works out the next entry number from the highest EntryNo in tblMarks1, writes it to
    ''' txtEntryNo and returns it. Numbers are E followed by seven digits, so the text maximum is
    ''' also the numeric one. Example: E0000123 gives 0000123, plus 1 is 124, formatted back to
    ''' E0000124. An empty table starts at E0000001.
    ''' </summary>
    Private Function AutoCode() As String
        strQuery = "Select max(EntryNo) from tblMarks1 "
        Dim da As OleDbDataAdapter
        Dim cmd As OleDbCommand
        Dim ds As New DataSet
        Dim hdnMax As String
        cmd = New OleDbCommand(strQuery, conSoft)
        da = New OleDbDataAdapter(cmd)
        da.Fill(ds)
        ' ExecuteScalar gives DBNull when tblMarks1 has no rows, which becomes an empty string
        ' here.
        hdnMax = IIf(IsDBNull(cmd.ExecuteScalar), "", cmd.ExecuteScalar)
        If hdnMax = "" Then
            txtEntryNo.Text = "E0000001"
        Else
            var = hdnMax
            Dim str As String
            str = Mid(var, 2, var.Length)
            ' Adding 1 to the digit text makes VB convert it to a number, so the leading zeros
            ' drop and Format puts them back.
            var = str + 1
            str = Format(CInt(var), "0000000")
            txtEntryNo.Text = "E" & str
        End If
        da.Dispose()
        ds.Dispose()
        cmd.Dispose()
        Return txtEntryNo.Text
    End Function

    ''' <summary>
    ''' Saves the mark and grade for the current student, subject and exam, and needs
    ''' CmdSubmit_Click to have run loadExamCode and LoadSubCode first. Each table write is an
    ''' upsert: RowExists counts rows for the admission number, then RunQuery inserts or updates.
    ''' FA1, FA2 and SA1 marks go to tblMarks1 with grades in tblMarks3, and every other exam uses
    ''' tblMarks2 and tblMarks4. Finally, a bare row is made in tblMarks2 to tblMarks6 wherever none
    ''' exists.
    ''' </summary>
    Private Sub Submit()
        Try
            If txtMarks.Text = "" Then
                MsgBox("Please enter Marks.")
                txtMarks.Focus()
                Exit Sub
            End If
            If ExamCode = "" Then
                MsgBox("Please select Examination Type.")
                cboExamType.Focus()
                Exit Sub
            End If
            If SubCode = "" Then
                MsgBox("Please Select Subject.")
                cboSubject.Focus()
                Exit Sub
            End If

            If txtAdmNo.Text = "" Then
                MsgBox("Please enter Admission No.")
                txtAdmNo.Focus()
                Exit Sub
            End If
            ' Refreshes txtEntryNo, which only the tblMarks1 insert uses.
            AutoCode()
            Dim SubFieldG, SubFieldM, SubFieldS, SubField1 As String
            ' Columns are chosen by name. With a SubCode of 05 and an ExamCode of F1, the mark
            ' goes to M05F1 and the grade to G05F1, the subject name to S05 and the prefix to
            ' 1PR05.
            SubFieldG = "G" & SubCode & ExamCode
            SubFieldM = "M" & SubCode & ExamCode
            SubFieldS = "S" & SubCode
            SubField1 = "1PR" & SubCode
            ' CDbl throws on a non-numeric roll number; the Catch below reports it and nothing is
            ' written.
            Dim RollNo As Double = CDbl(txtRollNo.Text)

            If cboExamType.Text = "FA1" Or cboExamType.Text = "FA2" Or cboExamType.Text = "SA1" Then

                If Not RowExists("select count(Id) from tblMarks1 where  Id = ? ", txtAdmNo.Text) Then
                    strQuery = "insert into tblMarks1(EntryNo,Id,Name1,Class1,Sec1,Roll1," & SubFieldM & "," & SubFieldS & "," & SubField1 & ") values(?,?,?,?,?,?,?,?,?)"
                    ' Argument order must follow the ? markers in strQuery, since NewCommand binds
                    ' by position.
                    RunQuery(strQuery, txtEntryNo.Text, txtAdmNo.Text, txtName.Text, cboClass.Text, cboSection.Text, RollNo, txtMarks.Text, cboSubject.Text, SubPrefix)
                Else
                    ' The 1PR prefix column is written only on insert; an update leaves it as it
                    ' was.
                    strQuery = "update tblMarks1 set Name1=?,Class1=?,Sec1=?,Roll1=?, " & SubFieldM & "=? ," & SubFieldS & "=?  where Id=?  "
                    RunQuery(strQuery, txtName.Text, cboClass.Text, cboSection.Text, RollNo, txtMarks.Text, cboSubject.Text, txtAdmNo.Text)
                End If
            Else

                If Not RowExists("select count(Id) from tblMarks2 where  Id = ? ", txtAdmNo.Text) Then
                    ' This table keeps the prefix in an MF column and has no entry number.
                    strQuery = "insert into tblMarks2(Id,Name2,Class2,Sec2,Roll2," & SubFieldM & ",MF" & SubCode & ") values(?,?,?,?,?,?,?)"
                    RunQuery(strQuery, txtAdmNo.Text, txtName.Text, cboClass.Text, cboSection.Text, RollNo, txtMarks.Text, SubPrefix)
                Else
                    strQuery = "update tblMarks2 set Name2=?,Class2=?,Sec2=?,Roll2=?," & SubFieldM & "=?,MF" & SubCode & "=?   where Id=?  "
                    RunQuery(strQuery, txtName.Text, cboClass.Text, cboSection.Text, RollNo, txtMarks.Text, SubPrefix, txtAdmNo.Text)
                End If
            End If

            ' A mark of AB is stored with an empty grade instead of going through FindGrade.
            If txtMarks.Text <> "AB" Then
                FindGrade()
            Else
                Grade = ""
            End If

            If cboExamType.Text = "FA1" Or cboExamType.Text = "FA2" Or cboExamType.Text = "SA1" Then

                If Not RowExists("select count(Id) from tblMarks3 where  Id = ? ", txtAdmNo.Text) Then
                    strQuery = "insert into tblMarks3(Id,Name3,Class3,Sec3,Roll3," & SubFieldG & ") values(?,?,?,?,?,?)"
                    RunQuery(strQuery, txtAdmNo.Text, txtName.Text, cboClass.Text, cboSection.Text, RollNo, Grade)
                Else
                    strQuery = "update tblMarks3 set Name3=?,Class3=?,Sec3=?,Roll3=?," & SubFieldG & "=? where Id=?  "
                    RunQuery(strQuery, txtName.Text, cboClass.Text, cboSection.Text, RollNo, Grade, txtAdmNo.Text)
                End If
            Else

                If Not RowExists("select count(Id) from tblMarks4 where  Id = ? ", txtAdmNo.Text) Then
                    strQuery = "insert into tblMarks4(Id,Name4,Class4,Sec4,Roll4," & SubFieldG & ") values(?,?,?,?,?,?)"
                    RunQuery(strQuery, txtAdmNo.Text, txtName.Text, cboClass.Text, cboSection.Text, RollNo, Grade)
                Else
                    strQuery = "update tblMarks4 set Name4=?,Class4=?,Sec4=?,Roll4=?," & SubFieldG & "=? where Id=?  "
                    RunQuery(strQuery, txtName.Text, cboClass.Text, cboSection.Text, RollNo, Grade, txtAdmNo.Text)
                End If
            End If

            ' Each student gets a row in tblMarks2 through tblMarks6 even for exams that do not
            ' write there, so later updates by Id have a row to change.
            If Not RowExists("select count(Id) from tblMarks2 where  Id = ? ", txtAdmNo.Text) Then
                strQuery = "insert into tblMarks2(Id,Name2,Class2,Sec2,Roll2) values(?,?,?,?,?)"
                RunQuery(strQuery, txtAdmNo.Text, txtName.Text, cboClass.Text, cboSection.Text, RollNo)
            End If

            If Not RowExists("select count(Id) from tblMarks3 where  Id = ? ", txtAdmNo.Text) Then
                strQuery = "insert into tblMarks3(Id,Name3,Class3,Sec3,Roll3) values(?,?,?,?,?)"
                RunQuery(strQuery, txtAdmNo.Text, txtName.Text, cboClass.Text, cboSection.Text, RollNo)
            End If
            If Not RowExists("select count(Id) from tblMarks4 where  Id = ? ", txtAdmNo.Text) Then
                strQuery = "insert into tblMarks4(Id,Name4,Class4,Sec4,Roll4) values(?,?,?,?,?)"
                RunQuery(strQuery, txtAdmNo.Text, txtName.Text, cboClass.Text, cboSection.Text, RollNo)
            End If
            If Not RowExists("select count(Id) from tblMarks5 where  Id = ? ", txtAdmNo.Text) Then
                strQuery = "insert into tblMarks5(Id,Name5,Class5,Sec5,Roll5) values(?,?,?,?,?)"
                RunQuery(strQuery, txtAdmNo.Text, txtName.Text, cboClass.Text, cboSection.Text, RollNo)
            End If
            If Not RowExists("select count(Id) from tblMarks6 where  Id = ? ", txtAdmNo.Text) Then
                strQuery = "insert into tblMarks6(Id,Name6,Class6,Sec6,Roll6) values(?,?,?,?,?)"
                RunQuery(strQuery, txtAdmNo.Text, txtName.Text, cboClass.Text, cboSection.Text, RollNo)
            End If
            ' Reached only when every write succeeded; an exception skips this and leaves
            ' MarksSaved False.
            MarksSaved = True
            cmdNew.Enabled = True
            cmdExit.Enabled = True
            cmdSubmit.Enabled = False
            ' The success message and the move to the next student follow only while an entry
            ' started by CmdNew_Click or FastTrack is open.
            If flagInsert = True Then
                lblMsg.Text = "Save Successfully."

                If flagFastTrack Then
                    FastTrack()
                Else
                    cmdNew.Focus()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' After a save, loads the next student in the same class and section by trying roll numbers
    ''' one to four above the current one, in order. For roll 12 it checks 13, 14, 15 and 16 and
    ''' loads the first that exists in tblAdm, keeping exam, class, section and subject for the next
    ''' mark. If none exists it clears the student fields and returns focus to the subject list.
    ''' </summary>
    Private Sub FastTrack()
        Dim Roll, Cls As String
        ' Roll is text, so Val turns it back into a number for each step and each query.
        Roll = Val(txtRollNo.Text) + 1
        Cls = cboClass.Text
        If RowExists("select count(Id) from tblAdm where Class=?  and Section1=? and RollNo = ? ", cboClass.Text, cboSection.Text, Val(Roll)) Then
            loadName("Select *from tblAdm where Class=?  and Section1=? and RollNo = ?", cboClass.Text, cboSection.Text, Val(Roll))
            ' AutoCode and flagInsert prepare the next insert as CmdNew_Click would, without
            ' clearing the roll number that loadName just set.
            AutoCode()
            flagInsert = True
            txtMarks.Text = ""
            lblMsg.Text = ""
            txtMarks.Focus()
        Else
            Roll = Val(Roll) + 1
            If RowExists("select count(Id) from tblAdm where Class=?  and Section1=? and RollNo = ? ", cboClass.Text, cboSection.Text, Val(Roll)) Then
                loadName("Select *from tblAdm where Class=?  and Section1=? and RollNo = ?", cboClass.Text, cboSection.Text, Val(Roll))
                AutoCode()
                flagInsert = True
                txtMarks.Text = ""
                lblMsg.Text = ""
                txtMarks.Focus()
            Else
                Roll = Val(Roll) + 1
                If RowExists("select count(Id) from tblAdm where Class=?  and Section1=? and RollNo = ? ", cboClass.Text, cboSection.Text, Val(Roll)) Then
                    loadName("Select *from tblAdm where Class=?  and Section1=? and RollNo = ?", cboClass.Text, cboSection.Text, Val(Roll))
                    AutoCode()
                    flagInsert = True
                    txtMarks.Text = ""
                    lblMsg.Text = ""
                    txtMarks.Focus()
                Else
                    Roll = Val(Roll) + 1
                    If RowExists("select count(Id) from tblAdm where Class=?  and Section1=? and RollNo = ? ", cboClass.Text, cboSection.Text, Val(Roll)) Then
                        loadName("Select *from tblAdm where Class=?  and Section1=? and RollNo = ?", cboClass.Text, cboSection.Text, Val(Roll))
                        AutoCode()
                        flagInsert = True
                        txtMarks.Text = ""
                        lblMsg.Text = ""
                        txtMarks.Focus()
                    Else
                        MsgBox("Next RollNo does not exit of this Class.")
                        AutoCode()
                        flagInsert = True
                        txtAdmNo.Text = ""
                        txtName.Text = ""
                        txtRollNo.Text = ""
                        txtMarks.Text = ""
                        cboSubject.Focus()
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Builds a command on conSoft with one parameter per value, in order. OleDb ignores parameter
    ''' names and binds by position, so every parameter is named ? and the values must follow the ?
    ''' markers in sql. A Nothing value becomes an empty string.
    ''' </summary>
    Private Function NewCommand(ByVal sql As String, ByVal ParamArray values() As Object) As OleDbCommand
        Dim cmd As New OleDbCommand(sql, conSoft)
        For Each value As Object In values
            cmd.Parameters.AddWithValue("?", If(value, CObj("")))
        Next
        Return cmd
    End Function

    ''' <summary>
    ''' Returns True when the first column of the first row is above zero; in this form that value
    ''' is always a count. The command is disposed on return.
    ''' </summary>
    Private Function RowExists(ByVal sql As String, ByVal ParamArray values() As Object) As Boolean
        Using cmd As OleDbCommand = NewCommand(sql, values)
            Return Convert.ToInt32(cmd.ExecuteScalar()) > 0
        End Using
    End Function

    ''' <summary>
    ''' Runs an insert or update with positional values and disposes the command; the affected row
    ''' count is ignored.
    ''' </summary>
    Private Sub RunQuery(ByVal sql As String, ByVal ParamArray values() As Object)
        Using cmd As OleDbCommand = NewCommand(sql, values)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>
    ''' Fills the entry fields from the first row of strsql, which must return EntryNo, AdmNo, Name
    ''' and Amount columns; with no rows it blanks those fields. strsql is run as given, with no
    ''' parameters.
    ''' </summary>
    Private Sub loadindividual(ByVal strsql As String)
        Try

            Dim da As OleDbDataAdapter
            Dim ds As New DataSet
            Dim dr As DataRow
            ds.Clear()
            da = New OleDbDataAdapter(strsql, conSoft)
            da.Fill(ds, "tblMarks")
            If ds.Tables("tblMarks").Rows.Count > 0 Then
                dr = ds.Tables("tblMarks").Rows(0)
                txtEntryNo.Text = dr.Item("EntryNo").ToString
                txtAdmNo.Text = dr.Item("AdmNo").ToString
                txtName.Text = dr.Item("Name").ToString
                txtMarks.Text = dr.Item("Amount").ToString
                da.Dispose()
                ds.Dispose()
            Else
                txtEntryNo.Text = ""
                txtAdmNo.Text = ""
                txtName.Text = ""
                txtMarks.Text = ""
            End If
        Catch
            ' The Catch has no variable, so the message comes from Err.
            MsgBox(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Runs strsql with no parameters.
    ''' </summary>
    Private Sub loadName(ByVal strsql As String)
        loadName(strsql, New Object() {})
    End Sub
    ''' <summary>
    ''' Copies admission number, name and roll number from the first matching tblAdm row. With no
    ''' match it blanks name and roll but leaves txtAdmNo, so callers detect a miss by an empty
    ''' txtName.
    ''' </summary>
    Private Sub loadName(ByVal strsql As String, ByVal ParamArray values() As Object)
        Try

            Dim da As OleDbDataAdapter
            Dim ds As New DataSet
            Dim dr As DataRow
            ds.Clear()
            da = New OleDbDataAdapter(NewCommand(strsql, values))
            da.Fill(ds, "tblAdm")
            If ds.Tables("tblAdm").Rows.Count > 0 Then
                dr = ds.Tables("tblAdm").Rows(0)
                txtAdmNo.Text = dr.Item("Id").ToString
                txtName.Text = dr.Item("Candidate").ToString
                txtRollNo.Text = dr.Item("RollNo").ToString
                da.Dispose()
                ds.Dispose()
            Else
                txtName.Text = ""
                txtRollNo.Text = ""

            End If
        Catch
            MsgBox(Err.Description)
        End Try
    End Sub
    Private Sub loadExamCode(ByVal strsql As String)
        loadExamCode(strsql, New Object() {})
    End Sub
    ''' <summary>
    ''' Sets ExamCode from the Term column of the first matching tblExam row. When nothing matches
    ''' it sets an empty string, which Submit rejects.
    ''' </summary>
    Private Sub loadExamCode(ByVal strsql As String, ByVal ParamArray values() As Object)
        Try

            Dim da As OleDbDataAdapter
            Dim ds As New DataSet
            Dim dr As DataRow
            ds.Clear()
            da = New OleDbDataAdapter(NewCommand(strsql, values))
            da.Fill(ds, "tblExam")
            If ds.Tables("tblExam").Rows.Count > 0 Then
                dr = ds.Tables("tblExam").Rows(0)
                ExamCode = dr.Item("Term").ToString
                da.Dispose()
                ds.Dispose()
            Else
                ExamCode = ""

            End If
        Catch
            MsgBox(Err.Description)
        End Try
    End Sub
    Private Sub LoadSubCode(ByVal strsql As String)
        LoadSubCode(strsql, New Object() {})
    End Sub
    ''' <summary>
    ''' Reads one tblSubject row into SubCode, SubPrefix and the three pairs of scale values used by
    ''' CmdSubmit_Click and FindGrade. With no match all are blanked, and CmdSubmit_Click reports
    ''' the subject as missing from the class. If the query throws, the fields keep their values
    ''' from the previous lookup.
    ''' </summary>
    Private Sub LoadSubCode(ByVal strsql As String, ByVal ParamArray values() As Object)
        Try

            Dim da As OleDbDataAdapter
            Dim ds As New DataSet
            Dim dr As DataRow
            ds.Clear()
            da = New OleDbDataAdapter(NewCommand(strsql, values))
            da.Fill(ds, "tblSubject")
            If ds.Tables("tblSubject").Rows.Count > 0 Then
                dr = ds.Tables("tblSubject").Rows(0)
                SubCode = dr.Item("SSL").ToString
                SubPrefix = dr.Item("Prefix").ToString
                FA = dr.Item("FA").ToString
                FAW = dr.Item("FAW").ToString
                SA = dr.Item("SA1").ToString
                SAW = dr.Item("SA1W").ToString
                SA2 = dr.Item("SA2").ToString
                SA2W = dr.Item("SA2W").ToString
                da.Dispose()
                ds.Dispose()
            Else
                SubCode = ""
                SubPrefix = ""
                FA = ""
                FAW = ""
                SA = ""
                SAW = ""
                SA2 = ""
                SA2W = ""

            End If
        Catch
            MsgBox(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Starts a new entry with a fresh entry number and flagInsert set, clearing the student and
    ''' marks fields. Exam, class, section, subject and roll number stay as they were.
    ''' </summary>
    Private Sub CmdNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNew.Click
        cmdNew.Enabled = False
        cmdSubmit.Enabled = True
        AutoCode()
        flagInsert = True
        txtAdmNo.Text = ""
        txtName.Text = ""
        txtMarks.Text = ""
        lblMsg.Text = ""
        cboExamType.Focus()
    End Sub
    ''' <summary>
    ''' Validates and rescales the typed mark before saving. The mark is entered on the subject's
    ''' FA, SA1 or SA2 scale and divided by scale over weight to land on the stored scale: with FA
    ''' 50 and FAW 20 the divisor is 2.5, so 40 becomes 16. A result above the weight is refused and
    ''' the typed text is put back.
    ''' </summary>
    Private Sub CmdSubmit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSubmit.Click
        If txtRollNo.Text = "" Then
            MsgBox("Please enter Roll No.")
            txtRollNo.Focus()
            Exit Sub
        End If
        txtMarks.Text = UCase(txtMarks.Text)
        ' Kept so the typed value can be restored if validation or saving fails.
        Dim RawMarks As String = txtMarks.Text
        loadExamCode("Select * from tblExam where Exam =?", cboExamType.Text)
        LoadSubCode("Select * from tblSubject where Subject =? and Classss=? ", cboSubject.Text, cboClass.Text)
        Dim Prefix As String
        ' With no matching subject the mark is not scaled. The weights are then empty, so Val
        ' gives 0, any positive mark is stopped by the check below, and Submit's SubCode check
        ' stops a zero.
        If SubCode = "" Then
            MsgBox(cboSubject.Text & " is not available in the class " & cboClass.Text & ".")
        Else
            If txtMarks.Text <> "AB" Then
                If cboExamType.Text = "FA1" Or cboExamType.Text = "FA2" Or cboExamType.Text = "FA3" Or cboExamType.Text = "FA4" Then
                    ' Prefix is text, so the divisor is converted back to a number in the division
                    ' that follows.
                    Prefix = FA / FAW
                    txtMarks.Text = Val(txtMarks.Text) / Prefix
                ElseIf cboExamType.Text = "SA1" Then
                    Prefix = SA / SAW
                    txtMarks.Text = Val(txtMarks.Text) / Prefix
                Else
                    Prefix = SA2 / SA2W
                    txtMarks.Text = Val(txtMarks.Text) / Prefix
                End If
            End If
        End If
        If txtMarks.Text <> "AB" Then
            If cboExamType.Text = "FA1" Or cboExamType.Text = "FA2" Or cboExamType.Text = "FA3" Or cboExamType.Text = "FA4" Then
                If Val(txtMarks.Text) > Val(FAW) Then
                    MsgBox("Max marks of this subject is " & FAW)
                    txtMarks.Text = RawMarks
                    txtMarks.Focus()
                    Exit Sub
                End If
            ElseIf cboExamType.Text = "SA1" Then
                If Val(txtMarks.Text) > Val(SAW) Then
                    MsgBox("Max marks of this subject is " & SAW)
                    txtMarks.Text = RawMarks
                    txtMarks.Focus()
                    Exit Sub
                End If
            Else
                If Val(txtMarks.Text) > Val(SA2W) Then
                    MsgBox("Max marks of this subject is " & SA2W)
                    txtMarks.Text = RawMarks
                    txtMarks.Focus()
                    Exit Sub
                End If

            End If

        End If
        ' Long quotients are cut to two decimals: with FA 30 and FAW 20 the divisor is 1.5, so 25
        ' gives 16.6666666666667 and is stored as 16.67.
        If txtMarks.TextLength > 5 Then
            txtMarks.Text = Format(CDec(txtMarks.Text), "0.00")
        End If
        ' MarksSaved lets the rescaled text be swapped back for the typed one when Submit does not
        ' finish.
        MarksSaved = False
        Submit()
        If Not MarksSaved Then txtMarks.Text = RawMarks
    End Sub

    Private Sub CmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click

        Me.Close()
        Me.Dispose()

    End Sub

    ''' <summary>
    ''' On Enter, looks the admission number up in tblAdm and moves to marks when a name comes back.
    ''' Text starting with A or a is queried exactly as typed. Up goes back to the class list.
    ''' </summary>
    Private Sub txtAdmNo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAdmNo.KeyDown
        If e.KeyCode = Keys.Enter Then
            If txtAdmNo.Text = "" Then
                MsgBox("Please enter Admission No.")
                Exit Sub
            End If
            var = UCase(Mid(txtAdmNo.Text, 1, 1))
            If var = "A" Then
                loadName("Select * from tblAdm where Id=?", txtAdmNo.Text)
            Else
                ' A bare number is expanded to an admission number, so 45 becomes "A0000045". Text
                ' that is not a number is reported as not registered.
                If Not IsNumeric(txtAdmNo.Text) Then
                    MsgBox("This Admission No is not registered.")
                    Exit Sub
                End If
                txtAdmNo.Text = "A" & Format(CInt(txtAdmNo.Text), "0000000")
                loadName("Select * from tblAdm where Id=?", txtAdmNo.Text)
            End If
            If Not txtName.Text = "" Then
                txtMarks.Focus()
            Else
                MsgBox("This Admission No is not registered.")
            End If
        ElseIf e.KeyCode = Keys.Up Then
            cboClass.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Only digits, numpad digits, Backspace, A and the decimal point (numpad or main keyboard)
    ''' pass. KeyPress drops the flagged keys unless the subject is MUSIC.
    ''' </summary>
    Private Sub txtMarks_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtMarks.KeyDown
        ' Cleared on every key so each KeyPress sees only the verdict for its own keystroke.
        nonNumberEntered = False
        If e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9 Then
            If e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9 Then
                If e.KeyCode <> Keys.Back Then
                    If e.KeyCode <> Keys.A Then
                        ' OemPeriod passes only unshifted, so Shift with the period key is
                        ' blocked.
                        If e.KeyCode <> Keys.Decimal AndAlso (e.KeyCode <> Keys.OemPeriod OrElse e.Shift) Then
                            nonNumberEntered = True
                        End If
                    End If
                End If
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            If txtMarks.Text = "" Then
                MsgBox("Please enter marks.")
                Exit Sub
            End If
            ' Enter submits through CmdSubmit_Click, the same path as the button.
            CmdSubmit_Click(Me, e)
        ElseIf e.KeyCode = Keys.Up Then
            txtRollNo.Focus()

        ElseIf e.KeyCode = Keys.A Then
            ' A press of A also adds B, so a single key yields the two letters of AB.
            ' CmdSubmit_Click upper-cases that text and then saves it without scaling or a grade.
            txtMarks.Text = txtMarks.Text & "B"
        End If
    End Sub

    ''' <summary>
    ''' Setting Handled drops the character; for the MUSIC subject every key is let through.
    ''' </summary>
    Private Sub txtMarks_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMarks.KeyPress
        If nonNumberEntered = True Then
            If cboSubject.Text = "MUSIC" Then
                e.Handled = False
            Else
                e.Handled = True 'Remove this line (or set the Handled property of the KeyPressEventArgs to false) to reverse this!
            End If
        End If
    End Sub

    ''' <summary>
    ''' Each combo opens its list as soon as it gets focus.
    ''' </summary>
    Private Sub cboExamType_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboExamType.GotFocus
        cboExamType.DroppedDown = True
    End Sub

    ''' <summary>
    ''' FA exams list subjects with a nonblank FA value, and all other exams list those with a
    ''' nonblank SA1 value. The class text goes into the SQL literal with its quotes doubled.
    ''' </summary>
    Private Sub cboSubject_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSubject.GotFocus
        If FlagSubject = False Then
            If cboExamType.Text = "FA1" Or cboExamType.Text = "FA2" Or cboExamType.Text = "FA3" Or cboExamType.Text = "FA4" Then
                Call FillCombo(cboSubject, conSoft, "select Subject from tblSubject where Classss='" & Replace(cboClass.Text, "'", "''") & "' and FA<>''  order by Sl", "Subject", "")
                FlagSubject = True
            Else
                Call FillCombo(cboSubject, conSoft, "select Subject from tblSubject where Classss='" & Replace(cboClass.Text, "'", "''") & "' and SA1<>''  order by Sl", "Subject", "")
                FlagSubject = True
            End If
        End If
        cboSubject.DroppedDown = True
    End Sub
    ''' <summary>
    ''' Enter moves through the fields in the order exam, class, section, subject, roll number,
    ''' marks; Left or Up steps back.
    ''' </summary>
    Private Sub cboExamType_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboExamType.KeyDown
        If e.KeyCode = Keys.Enter Then
            cboClass.Focus()
        End If
    End Sub
    Private Sub cboSubject_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboSubject.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtRollNo.Focus()
        ElseIf e.KeyCode = Keys.Left Then
            cboSection.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Clearing FlagSubject makes the subject list reload for the class chosen here.
    ''' </summary>
    Private Sub cboClass_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboClass.GotFocus
        cboClass.DroppedDown = True
        FlagSubject = False
    End Sub
    Private Sub cboClass_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboClass.KeyDown
        If e.KeyCode = Keys.Enter Then
            cboSection.Focus()
        ElseIf e.KeyCode = Keys.Left Then
            cboExamType.Focus()
        End If
    End Sub


    Private Sub cboType_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            cboSubject.Visible = True
            cboClass.Visible = True
        End If
        cmdNew.Focus()
    End Sub

    Private Sub cboType_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        cboSubject.Visible = True
        cboClass.Visible = True
        cmdNew.Focus()
    End Sub

    ''' <summary>
    ''' Only digits and Backspace reach the box. On Enter the roll number is matched in tblAdm by
    ''' class, section and roll, and the student found is loaded before focus goes to marks.
    ''' </summary>
    Private Sub txtRollNo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtRollNo.KeyDown
        nonNumberEntered = False
        If e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9 Then
            If e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9 Then
                If e.KeyCode <> Keys.Back Then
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
            ' Val reads the leading digits, so the query compares roll numbers as numbers.
            If RowExists("select count(Id) from tblAdm where Class=?  and Section1=? and RollNo = ?", cboClass.Text, cboSection.Text, Val(txtRollNo.Text)) Then
                loadName("Select * from tblAdm where Class=?  and Section1=? and RollNo = ?", cboClass.Text, cboSection.Text, Val(txtRollNo.Text))
                txtMarks.Focus()
            Else
                MsgBox("Roll No does not exist.")
            End If
        ElseIf e.KeyCode = Keys.Up Then
            cboSubject.Focus()
        End If
    End Sub

    ''' <summary>
    ''' The section list is rebuilt on each focus from the current class, and FlagSubject is cleared
    ''' so subjects reload too.
    ''' </summary>
    Private Sub cboSection_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSection.GotFocus
        FlagSubject = False
        Call FillCombo(cboSection, conSoft, "select Sec from tblSection where Clas='" & Replace(cboClass.Text, "'", "''") & "'  order by Sec", "Sec", "")
        cboSection.DroppedDown = True
    End Sub

    Private Sub cboSection_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboSection.KeyDown
        If e.KeyCode = Keys.Enter Then
            cboSubject.Focus()
        ElseIf e.KeyCode = Keys.Left Then
            cboClass.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Drops any character whose KeyDown was flagged, with no subject exception here.
    ''' </summary>
    Private Sub txtRollNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRollNo.KeyPress
        If nonNumberEntered = True Then
            e.Handled = True
        End If
    End Sub

    Private Sub cboSubject_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSubject.SelectedIndexChanged

    End Sub
End Class
