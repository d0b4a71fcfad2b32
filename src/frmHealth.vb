' Windows form for recording a student's health details (health note, height, weight, blood group,
' specific ailment) against the matching tblAdm row. The student is found by class, section and
' roll number, or by admission number, and loadName fills every field from that row. Submit writes
' the fields back with an UPDATE. If flagInsert is set, FastTrack then loads the next existing
' roll number in the same class and section. Enter moves focus forward through class, section,
' roll, health, height, weight, blood group and ailment, then submits; Up or Left moves back. The
' form also has marks-related helpers (entry numbering, grading, amount in words) that share
' form-level fields.
Option Explicit On
Imports System.Data.OleDb
Imports Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility


Public Class frmHealth
    Dim rowcounter As Integer
    ''' <summary>
    ''' Scratch string shared by AutoCode (entry number arithmetic) and txtAdmNo_KeyDown (first
    ''' character of the admission number); neither relies on the other's value.
    ''' </summary>
    Dim var As String
    Dim dbSqlCommand As OleDbCommand
    ''' <summary>
    ''' Set True by CmdNew_Click and every FastTrack branch; Submit only shows its success message
    ''' and moves on to FastTrack while it is True.
    ''' </summary>
    Dim flagInsert As Boolean = False
    ''' <summary>
    ''' While True, as initialised, a successful save goes straight to the next roll number instead
    ''' of returning focus to cmdNew.
    ''' </summary>
    Dim flagFastTrack As Boolean = True
    Dim FullPaid As String
    Dim varr As String
    Dim DuplicateValue As Decimal
    Dim Id As String
    Dim GroupId As String

    Dim nonNumberEntered As Boolean = False
    Dim EntrySubject As String
    Dim Terminal As String
    Dim ExamCode As String
    Dim SubCode As String
    ''' <summary>
    ''' Filled from the FM column by LoadSubCode (empty string when no row matches) and used by
    ''' FindGrade as the divisor of the percentage.
    ''' </summary>
    Dim FM As String
    Dim Grade As String

    ''' <summary>
    ''' Doubles each single quote so a value can sit inside a '...' SQL literal; for example O'Neil
    ''' becomes O''Neil. Every text value concatenated into this form's queries goes through it,
    ''' except the Id in DeleteMode.
    ''' </summary>
    Private Function SqlText(ByVal value As String) As String
        Return Replace(value, "'", "''")
    End Function

    ''' <summary>
    ''' Submit stays disabled until cmdNew is clicked, so a save needs New first or the Enter key on
    ''' the ailment box.
    ''' </summary>
    Private Sub frmHealth_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        FillCombo(cboClass, conSoft, "select Namee from tblClass  order by Idd", "Namee", "")
        cmdSubmit.Enabled = False
        flagInsert = False
        lblMsg.Text = ""
        cboClass.Focus()
    End Sub

    ''' <summary>
    ''' Reads the shared PayAmount and writes the shared Inwords in upper case; Val turns a blank or
    ''' non-numeric amount into 0.
    ''' </summary>
    Sub NumToWoords()
        Dim number As Long
        number = Val(PayAmount)
        ' Exactly 100 is special-cased: NUMBERTOWORD111(100) returns " ONE  HUNDRED " with doubled
        ' and trailing spaces, because the empty TENS(0) adds nothing for the zero last two
        ' digits.
        If number = 100 Then
            Inwords = "ONE HUNDRED"
        Else
            Inwords = NUMBERTOWORD111(number)
            Inwords = StrConv(Inwords, VbStrConv.Uppercase, 3)
        End If
    End Sub

    ''' <summary>
    ''' Builds words from three parts: an optional thousands count, a hundreds digit, then the last
    ''' two digits. Each part is spelled either directly from DIG (1 to 20) or as a TENS word plus a
    ''' DIG unit.
    ''' </summary>
    Function NUMBERTOWORD111(ByVal STRNUM1 As Long) As String
        Dim NN As Double, NUMB As Double, K As Double, RTRN As String
        ' DIG(n - 1) holds the word for n, so DIG(0) is ONE. TENS(k) holds k times ten; TENS(0) is
        ' left empty, so a zero tens digit appends nothing.
        Dim DIG(20), TENS(10) As String
        DIG(0) = " ONE "
        DIG(1) = " TWO "
        DIG(2) = " THREE "
        DIG(3) = " FOUR "
        DIG(4) = " FIVE "
        DIG(5) = " SIX "
        DIG(6) = " SEVEN "
        DIG(7) = " EIGHT "
        DIG(8) = " NINE "
        DIG(9) = " TEN "
        DIG(10) = " ELEVEN "
        DIG(11) = " TWELVE "
        DIG(12) = " THIRTEEN "
        DIG(13) = " FOURTEEN "
        DIG(14) = " FIFTEEN "
        DIG(15) = " SIXTEEN "
        DIG(16) = " SEVENTEEN "
        DIG(17) = " EIGHTEEN "
        DIG(18) = " NINETEEN "
        DIG(19) = " TWENTY "
        TENS(1) = " TEN "
        TENS(2) = " TWENTY "
        TENS(3) = " THIRTY "
        TENS(4) = " FORTY "
        TENS(5) = " FIFTY "
        TENS(6) = " SIXTY "
        TENS(7) = " SEVENTY "
        TENS(8) = " EIGHTY "
        TENS(9) = " NINETY "
        NN = STRNUM1
        ' Numbers of up to three characters skip the thousands part, and NUMB keeps the whole
        ' value for the hundreds step below.
        If Len(CStr(STRNUM1)) >= 1 And Len(CStr(STRNUM1)) <= 3 Then
            NUMB = NN
        Else
            ' Thousands count: for 1500, Int(1500 / 1000) = 1 gives " ONE  THOUSAND ". NUMB then
            ' becomes 500, so the hundreds step adds " FIVE  HUNDRED ".
            NUMB = Int(NN / 1000)
            If NUMB = 0 Then
                NUMB = Int(NN / 100)
            End If
            If NUMB < 21 Then
                RTRN = DIG(NUMB - 1)
            Else
                K = Int(NUMB / 10)
                RTRN = TENS(K)
                NUMB = NUMB Mod 10
                If Not NUMB = 0 Then RTRN += DIG(NUMB - 1)
            End If
            RTRN += " THOUSAND "
            NUMB = NN Mod 1000
        End If
        ' Only the hundreds digit survives here: 345 gives 3, and 45 gives 0, so no HUNDRED word
        ' is added.
        NUMB = Int(NUMB / 100)
        If Not NUMB = 0 Then RTRN += DIG(NUMB - 1) + " HUNDRED "
        ' "AND" is added only when there is a hundreds word and the last two digits are not 00. So
        ' 345 gets it and 300 does not.
        If Not NUMB = 0 And NN Mod 100 <> 0 Then RTRN += "AND "
        NUMB = NN Mod 100
        ' Worked case 345: 45 is not under 21, so K = 4 adds " FORTY " and the unit 5 adds " FIVE
        ' ". The result is " THREE  HUNDRED AND  FORTY  FIVE ". Values 1 to 20 instead trim the
        ' existing text and append one DIG word.
        If NUMB < 21 And NUMB <> 0 Then
            RTRN = Trim(RTRN) + DIG(NUMB - 1)
        Else
            K = Int(NUMB / 10)
            RTRN += TENS(K)
            NUMB = NUMB Mod 10
            If Not NUMB = 0 Then RTRN += DIG(NUMB - 1)
        End If
        Return RTRN
    End Function

    ''' <summary>
    ''' Turns txtHeight against the full mark in FM into a percentage and maps it to a letter grade
    ''' in steps of ten above 40.
    ''' </summary>
    Private Sub FindGrade()
        Dim TMark As String

        TMark = (Val(Val(txtHeight.Text) * 100) / Val(FM))

        ' With Option Strict off, the string literals are compared as numbers. Example: height 45
        ' with FM 50 gives 90, which is not above 90, so the grade is "A". Exactly 40 or below
        ' gives "E".
        If Val(TMark) > "90" Then
            Grade = "A+"
        ElseIf Val(TMark) > "80" Then
            Grade = "A"
        ElseIf Val(TMark) > "70" Then
            Grade = "B+"
        ElseIf Val(TMark) > "60" Then
            Grade = "B"
        ElseIf Val(TMark) > "50" Then
            Grade = "C"
        ElseIf Val(TMark) > "40" Then
            Grade = "D"
        Else : Grade = "E"
        End If

    End Sub

    ''' <summary>
    ''' Marks the tblMarks row with the current Id as deleted, and stamps it, instead of removing
    ''' it. Choosing No in the prompt leaves the table untouched.
    ''' </summary>
    Private Sub DeleteMode()
        Dim r As DialogResult
        Dim dt As String
        Try
            r = MessageBox.Show("Do you want to delete the record ?", "Soft", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If r = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If
            ' Now is converted to a string with the current culture's date format before it is put
            ' into the SQL literal.
            dt = Now
            strQuery = "update tblMarks set DeleteMode='Y',DateTime1='" & dt & "' where Id='" & Id & "'  "
            dbSqlCommand = New OleDbCommand
            dbSqlCommand.Connection = conSoft
            dbSqlCommand.CommandText = strQuery
            dbSqlCommand.CommandType = CommandType.Text
            dbSqlCommand.ExecuteNonQuery()


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Saves the health fields onto the student's tblAdm row, matched by admission number.
    ''' </summary>
    Private Sub Submit()
        Try


            If txtAdmNo.Text = "" Then
                MsgBox("Please enter Admission No.")
                txtAdmNo.Focus()
                Exit Sub
            End If
            ' The UPDATE runs only when isidexist reports the admission number in tblAdm.
            ' Otherwise nothing is written, but the buttons below still switch state.
            If isidexist("select count(Id) from tblAdm where  Id = '" & SqlText(txtAdmNo.Text) & "' ") Then
                strQuery = "update tblAdm set Health='" & SqlText(txtHealth.Text) & "',Height='" & SqlText(txtHeight.Text) & "',Weight='" & SqlText(txtWeight.Text) & "',BloodGroup='" & SqlText(cboBloodGp.Text) & "',SpecificAilment='" & SqlText(txtSpecificAilment.Text) & "'   where Id='" & SqlText(txtAdmNo.Text) & "'  "
                Call getSQLResult(strQuery, False)
            End If



            cmdNew.Enabled = True
            cmdExit.Enabled = True
            cmdSubmit.Enabled = False

            ' The save message and automatic advance depend on flagInsert, not on whether the
            ' UPDATE ran.
            If flagInsert = True Then
                lblMsg.Text = "Save Successfully."

                If flagFastTrack = True Then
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
    ''' Puts the highest EntryNo in tblMarks into txtEntryNo, or an empty string when the table has
    ''' no rows and MAX returns DBNull.
    ''' </summary>
    Private Sub MaxCode()
        'Serial no.
        strQuery = "Select max(EntryNo) from tblMarks "

        Dim da As OleDbDataAdapter
        Dim ds As DataSet = New DataSet
        Dim dbSqlCommand As OleDbCommand
        dbSqlCommand = New OleDbCommand(strQuery, conSoft)
        da = New OleDbDataAdapter(dbSqlCommand)
        da.Fill(ds)
        ' ExecuteScalar needs conSoft already open; the adapter Fill above opens and closes a
        ' closed connection on its own. IIf evaluates all its arguments, so the scalar query runs
        ' twice. There is no Try here, so any database error goes to the caller.
        txtEntryNo.Text = IIf(IsDBNull(dbSqlCommand.ExecuteScalar), "", dbSqlCommand.ExecuteScalar)

        da.Dispose()
        ds.Dispose()
        dbSqlCommand.Dispose()
    End Sub
    ''' <summary>
    ''' Produces the next entry code from tblMarks1 as "E" plus seven digits, shows it in txtEntryNo
    ''' and returns it. Callers here use only the text box.
    ''' </summary>
    Private Function AutoCode() As String
        'auto code generation--------------------------------------------
        strQuery = "Select max(EntryNo) from tblMarks1 "
        Dim da As OleDbDataAdapter
        Dim ds As DataSet = New DataSet
        Dim dbSqlCommand As OleDbCommand
        Dim Code As String
        dbSqlCommand = New OleDbCommand(strQuery, conSoft)
        da = New OleDbDataAdapter(dbSqlCommand)
        da.Fill(ds)

        Code = IIf(IsDBNull(dbSqlCommand.ExecuteScalar), "", dbSqlCommand.ExecuteScalar)
        ' An empty table gives DBNull from MAX, which becomes "", so numbering starts at E0000001.
        If Code = "" Then
            txtEntryNo.Text = "E0000001"
        Else
            var = Code
            Dim numPart As String
            ' Example: "E0000042" gives "0000042", and adding 1 converts it numerically to 43,
            ' which is padded back to "E0000043". MAX compares strings, so the fixed width keeps
            ' text order equal to numeric order.
            numPart = Mid(var, 2, var.Length)
            var = numPart + 1
            numPart = Format(CInt(var), "0000000")
            txtEntryNo.Text = "E" + numPart
        End If

        da.Dispose()
        ds.Dispose()
        dbSqlCommand.Dispose()

        Return txtEntryNo.Text
        'end of code
    End Function
    

    ''' <summary>
    ''' After a save, looks for the next existing roll number in the same class and section. It
    ''' tries up to five numbers past txtRollNo, so roll 12 checks 13 through 17. The first hit is
    ''' loaded for editing.
    ''' </summary>
    Private Sub FastTrack()

        Dim RollNo As String
        Dim SecId As String

        ' RollNo is a string holding the number; each later attempt adds 1 again through Val.
        RollNo = Val(txtRollNo.Text) + 1

        SecId = cboClass.Text

        If isidexist("select count(Id) from tblAdm where Class='" & SqlText(cboClass.Text) & "'  and Section1='" & SqlText(cboSection.Text) & "' and RollNo = " & RollNo & " ") Then
            loadName("Select *from tblAdm where Class='" & SqlText(cboClass.Text) & "'  and Section1='" & SqlText(cboSection.Text) & "' and RollNo = " & RollNo & "")
            ' Each successful lookup also gets a fresh entry code, and flagInsert is set so the
            ' next Submit advances again.
            AutoCode()
            flagInsert = True
            ' loadName has just filled health, height, weight, blood group and ailment from tblAdm,
            ' and they stay as loaded.
            lblMsg.Text = ""
            txtHealth.Focus()

        Else
            RollNo = Val(RollNo) + 1
            If isidexist("select count(Id) from tblAdm where Class='" & SqlText(cboClass.Text) & "'  and Section1='" & SqlText(cboSection.Text) & "' and RollNo = " & RollNo & " ") Then
                loadName("Select *from tblAdm where Class='" & SqlText(cboClass.Text) & "'  and Section1='" & SqlText(cboSection.Text) & "' and RollNo = " & RollNo & "")
                AutoCode()
                flagInsert = True
                lblMsg.Text = ""
                txtHealth.Focus()

            Else
                RollNo = Val(RollNo) + 1
                If isidexist("select count(Id) from tblAdm where Class='" & SqlText(cboClass.Text) & "'  and Section1='" & SqlText(cboSection.Text) & "' and RollNo = " & RollNo & " ") Then
                    loadName("Select *from tblAdm where Class='" & SqlText(cboClass.Text) & "'  and Section1='" & SqlText(cboSection.Text) & "' and RollNo = " & RollNo & "")
                    AutoCode()
                    flagInsert = True
                    lblMsg.Text = ""
                    txtHealth.Focus()

                Else
                    RollNo = Val(RollNo) + 1
                    If isidexist("select count(Id) from tblAdm where Class='" & SqlText(cboClass.Text) & "'  and Section1='" & SqlText(cboSection.Text) & "' and RollNo = " & RollNo & " ") Then
                        loadName("Select *from tblAdm where Class='" & SqlText(cboClass.Text) & "'  and Section1='" & SqlText(cboSection.Text) & "' and RollNo = " & RollNo & "")
                        AutoCode()
                        flagInsert = True
                        lblMsg.Text = ""
                        txtHealth.Focus()

                    Else
                        RollNo = Val(RollNo) + 1
                        If isidexist("select count(Id) from tblAdm where Class='" & SqlText(cboClass.Text) & "'  and Section1='" & SqlText(cboSection.Text) & "' and RollNo = " & RollNo & " ") Then
                            loadName("Select *from tblAdm where Class='" & SqlText(cboClass.Text) & "'  and Section1='" & SqlText(cboSection.Text) & "' and RollNo = " & RollNo & "")
                            AutoCode()
                            flagInsert = True
                            lblMsg.Text = ""
                            txtHealth.Focus()
                        Else
                            ' No student in the next five roll numbers: the student fields are
                            ' cleared, and focus goes to section so a new section can be picked.
                            MsgBox("Next RollNo does not exit of this Class.")

                            AutoCode()
                            flagInsert = True
                            txtAdmNo.Text = ""
                            txtName.Text = ""
                            txtRollNo.Text = ""
                            txtHeight.Text = ""
                            cboSection.Focus()
                        End If
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Loads the first row of a tblMarks-style query into the entry fields. No row clears them, and
    ''' any error shows only a message.
    ''' </summary>
    Private Sub loadindividual(ByVal strsql As String)
        Try

            Dim da As OleDbDataAdapter
            Dim ds As New DataSet
            ds.Clear()

            Dim dr As DataRow
            da = New OleDbDataAdapter(strsql, conSoft)
            da.Fill(ds, "tblMarks")
            If ds.Tables("tblMarks").Rows.Count > 0 Then
                dr = ds.Tables("tblMarks").Rows(0)
                txtEntryNo.Text = dr("EntryNo").ToString
                txtAdmNo.Text = dr("AdmNo").ToString
                txtName.Text = dr("Name").ToString
                ' The row's Amount column is shown in txtHeight.
                txtHeight.Text = dr("Amount").ToString

                da.Dispose()
                ds.Dispose()
            Else
                txtEntryNo.Text = ""
                txtAdmNo.Text = ""
                txtName.Text = ""
                txtHeight.Text = ""

            End If


        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Fills the student and health fields from the first row of a tblAdm query. Roll lookup,
    ''' admission lookup and FastTrack all load students through it.
    ''' </summary>
    Private Sub loadName(ByVal strsql As String)
        Try

            Dim da As OleDbDataAdapter
            Dim ds As New DataSet
            ds.Clear()

            Dim dr As DataRow
            da = New OleDbDataAdapter(strsql, conSoft)
            da.Fill(ds, "tblAdm")
            If ds.Tables("tblAdm").Rows.Count > 0 Then
                dr = ds.Tables("tblAdm").Rows(0)

                txtAdmNo.Text = dr("Id").ToString
                txtName.Text = dr("Candidate").ToString
                txtRollNo.Text = dr("RollNo").ToString

                txtHealth.Text = dr("Health").ToString
                txtHeight.Text = dr("Height").ToString
                txtWeight.Text = dr("Weight").ToString
                cboBloodGp.Text = dr("BloodGroup").ToString
                txtSpecificAilment.Text = dr("SpecificAilment").ToString

                da.Dispose()
                ds.Dispose()
            Else
                ' With no matching row, every field except txtAdmNo is cleared. txtAdmNo_KeyDown
                ' treats the empty txtName as "not registered".
                txtName.Text = ""

                txtRollNo.Text = ""
                txtHealth.Text = ""
                txtHeight.Text = ""
                txtWeight.Text = ""
                cboBloodGp.Text = ""
                txtSpecificAilment.Text = ""

                da.Dispose()
            End If


        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub


    ''' <summary>
    ''' Sets ExamCode to the Id of the first row returned, or an empty string when none match.
    ''' </summary>
    Private Sub loadExamCode(ByVal strsql As String)
        Try

            Dim da As OleDbDataAdapter
            Dim ds As New DataSet
            ds.Clear()

            Dim dr As DataRow
            da = New OleDbDataAdapter(strsql, conSoft)
            da.Fill(ds, "tblExam")
            If ds.Tables("tblExam").Rows.Count > 0 Then
                dr = ds.Tables("tblExam").Rows(0)
                ExamCode = dr("Id").ToString
                da.Dispose()
                ds.Dispose()
            Else
                ExamCode = ""

            End If


        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Sets SubCode and FM from the first row, or both to empty strings when none match.
    ''' </summary>
    Private Sub LoadSubCode(ByVal strsql As String)
        Try

            Dim da As OleDbDataAdapter
            Dim ds As New DataSet
            ds.Clear()

            Dim dr As DataRow
            da = New OleDbDataAdapter(strsql, conSoft)
            da.Fill(ds, "tblSubCode")
            If ds.Tables("tblSubCode").Rows.Count > 0 Then
                dr = ds.Tables("tblSubCode").Rows(0)
                SubCode = dr("Code").ToString
                FM = dr("FM").ToString
                da.Dispose()
                ds.Dispose()
            Else
                SubCode = ""
                FM = ""
            End If


        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Starts a new entry: gets a fresh entry code, sets flagInsert, and clears admission number,
    ''' name and height. Health, weight, blood group and ailment keep their previous text.
    ''' </summary>
    Private Sub CmdNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNew.Click
        cmdNew.Enabled = False
        cmdSubmit.Enabled = True

        AutoCode()
        flagInsert = True
        txtAdmNo.Text = ""
        txtName.Text = ""
        txtHeight.Text = ""

        lblMsg.Text = ""
        ' When class selection is locked, entry starts at the roll number instead.
        If cboClass.Enabled = False Then
            txtRollNo.Focus()
        Else
            cboClass.Focus()
        End If
    End Sub

    ''' <summary>
    ''' A blank roll number blocks the save; any other text goes on to Submit, which checks the
    ''' admission number.
    ''' </summary>
    Private Sub CmdSubmit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSubmit.Click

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

    ''' <summary>
    ''' Enter looks up a student by admission number; Up returns to class when that box is enabled.
    ''' </summary>
    Private Sub txtAdmNo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAdmNo.KeyDown

        If e.KeyCode = Keys.Enter Then
            If txtAdmNo.Text = "" Then
                MsgBox("Please enter Admission No.")
                Exit Sub
            End If
            ' Text starting with "A" in either case is used as the full Id. Otherwise it must be
            ' numeric and is turned into the stored form.
            var = UCase(Mid(txtAdmNo.Text, 1, 1))
            If var = "A" Then
                loadName("Select * from tblAdm where Id='" & SqlText(txtAdmNo.Text) & "'")
            Else
                If Not IsNumeric(txtAdmNo.Text) Then
                    MsgBox("This Admission No is not registered.")
                    Exit Sub
                End If
                ' Example: typing 42 becomes "A0000042" before the lookup.
                txtAdmNo.Text = "A" + Format(CInt(txtAdmNo.Text), "0000000")
                loadName("Select * from tblAdm where Id='" & SqlText(txtAdmNo.Text) & "'")
            End If

            ' loadName clears txtName on a miss, so a filled name is the success test here.
            If txtName.Text <> "" Then
                txtHeight.Focus()
            Else
                MsgBox("This Admission No is not registered.")
            End If
        ElseIf e.KeyCode = Keys.Up Then
            If cboClass.Enabled = True Then
                cboClass.Focus()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Height sits between health (Up) and weight (Enter) in the keyboard chain.
    ''' </summary>
    Private Sub txtHeight_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtHeight.KeyDown

        If e.KeyCode = Keys.Enter Then
            txtWeight.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtHealth.Focus()
        End If

    End Sub

    Private Sub txtHeight_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtHeight.KeyPress
    End Sub
    Private Sub cboSubject_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            txtRollNo.Focus()
        ElseIf e.KeyCode = Keys.Left Then
            Me.cboSection.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Opening the list on focus lets the class be picked with the arrow keys and Enter alone.
    ''' </summary>
    Private Sub cboClass_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboClass.GotFocus
        cboClass.DroppedDown = True
    End Sub

    Private Sub cboClass_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboClass.KeyDown
        If e.KeyCode = Keys.Enter Then
            cboSection.Focus()

        End If
    End Sub
    ''' <summary>
    ''' KeyDown runs before KeyPress for the same key. It records whether the key is something other
    ''' than a top-row digit, keypad digit or Backspace, and txtRollNo_KeyPress then discards that
    ''' character.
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
            If Me.txtRollNo.Text = "" Then
                MsgBox("Please enter RollNo.")
                Me.txtRollNo.Focus()
                Exit Sub
            Else
                ' Val reads the leading digits of the roll number, so it goes into the SQL as a
                ' bare number; a blank value never reaches here.
                If isidexist("select count(Id) from tblAdm where Class='" & SqlText(cboClass.Text) & "'  and Section1='" & SqlText(cboSection.Text) & "' and RollNo = " & Val(txtRollNo.Text) & "") Then
                    Call loadName("Select * from tblAdm where Class='" & SqlText(cboClass.Text) & "'  and Section1='" & SqlText(cboSection.Text) & "' and RollNo = " & Val(txtRollNo.Text) & "")
                    txtHealth.Focus()

                Else
                    MsgBox("Roll No does not exist.")
                    Exit Sub
                End If
            End If
        ElseIf e.KeyCode = Keys.Up Then
            cboSection.Focus()
        End If


    End Sub
    ''' <summary>
    ''' The section list is refilled from tblSection each time the box gets focus, so it always
    ''' matches the class chosen at that moment.
    ''' </summary>
    Private Sub cboSection_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSection.GotFocus
        FillCombo(cboSection, conSoft, "select Sec from tblSection where Clas='" & SqlText(cboClass.Text) & "'  order by Sec", "Sec", "")
        cboSection.DroppedDown = True
    End Sub

    Private Sub cboSection_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboSection.KeyDown
        If e.KeyCode = Keys.Enter Then
            Me.txtRollNo.Focus()
        ElseIf e.KeyCode = Keys.Left Then
            Me.cboClass.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Drops the character flagged by txtRollNo_KeyDown, leaving only digits and Backspace typed
    ''' into the roll number.
    ''' </summary>
    Private Sub txtRollNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRollNo.KeyPress
        If nonNumberEntered = True Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Health follows roll number: Enter goes to height, Up goes back to roll.
    ''' </summary>
    Private Sub txtHealth_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtHealth.KeyDown

        If e.KeyCode = Keys.Enter Then
            txtHeight.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtRollNo.Focus()
        End If
    End Sub

    Private Sub txtWeight_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtWeight.KeyDown
        If e.KeyCode = Keys.Enter Then
            cboBloodGp.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtHeight.Focus()
        End If
    End Sub

    Private Sub cboBloodGp_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboBloodGp.GotFocus
        cboBloodGp.DroppedDown = True
    End Sub

    ''' <summary>
    ''' In the combo box, Left rather than Up goes back, since Up changes the selected blood group.
    ''' </summary>
    Private Sub CboBloodGroup_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboBloodGp.KeyDown
        If e.KeyCode = Keys.Enter Then
            Me.txtSpecificAilment.Focus()
        ElseIf e.KeyCode = Keys.Left Then
            txtWeight.Focus()
        End If
    End Sub

    Private Sub txtSpecificAliment_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSpecificAilment.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Calling the click handler directly skips the button's Enabled state, so Enter here
            ' saves even while cmdSubmit is disabled, as it is after Submit and during FastTrack.
            CmdSubmit_Click(Me, e)
        ElseIf e.KeyCode = Keys.Up Then
            cboBloodGp.Focus()
        End If
    End Sub
    Private Sub txtWeight_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtWeight.KeyPress
    End Sub
End Class
