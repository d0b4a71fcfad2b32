' Lets a user pick an exam type, class, section and roll number, then choose remarks for one
' student in up to sixteen rows of combo boxes. Control moves by keyboard from exam type to class,
' section, roll number and the remark combos, each of which opens its list when it gains focus.
' Pressing Enter on class loads the tblRemarks row whose SL is 3, recomputes which remark rows are
' shown, then calls fillGrade. Pressing Enter on a valid roll number loads the student into the
' admission number, name and roll number boxes. The form-level flag nonNumberEntered is set in
' each KeyDown handler and read in the matching KeyPress handler, so the two must run in that
' order for the same keystroke.
Imports System.Windows.Forms
Partial Public Class frmRemarksEntry1
    Inherits System.Windows.Forms.Form
#Region "Methods"
    ''' <summary>
    ''' Decides row by row, for rows 1 to 16, whether that row is shown. A row's label, header and
    ''' first combo are shown only when its header label lblRHn has non-empty text. The second combo
    ''' cboRDn is shown only when, in addition, the class text is exactly "VI", "VII" or "VIII". The
    ''' match is case-sensitive and exact, so "vi" or "VI " hides it. Example: with lblRH3 empty,
    ''' all four controls of row 3 are hidden whatever the class is.
    ''' </summary>
    Private Sub VisibleOk()
        If lblRH1.Text <> "" Then
            lblR1.Visible = True
            lblRH1.Visible = True
            cboR1.Visible = True
            ' Or evaluates all three comparisons, and the same test is repeated for every row, so
            ' a change to the classes that get the second combo must be made in all sixteen
            ' blocks.
            If cboClass.Text = "VI" Or cboClass.Text = "VII" Or cboClass.Text = "VIII" Then
                cboRD1.Visible = True
            Else
                cboRD1.Visible = False
            End If
        Else
            ' Hiding a row also matters for navigation: the Enter handlers on the remark combos
            ' test whether the next row's combo is visible to decide between moving on and
            ' submitting.
            lblR1.Visible = False
            lblRH1.Visible = False
            cboR1.Visible = False
            cboRD1.Visible = False
        End If

        If lblRH2.Text <> "" Then
            lblR2.Visible = True
            lblRH2.Visible = True
            cboR2.Visible = True
            If cboClass.Text = "VI" Or cboClass.Text = "VII" Or cboClass.Text = "VIII" Then
                cboRD2.Visible = True
            Else
                cboRD2.Visible = False
            End If
        Else
            lblR2.Visible = False
            lblRH2.Visible = False
            cboR2.Visible = False
            cboRD2.Visible = False
        End If

        If lblRH3.Text <> "" Then
            lblR3.Visible = True
            lblRH3.Visible = True
            cboR3.Visible = True
            If cboClass.Text = "VI" Or cboClass.Text = "VII" Or cboClass.Text = "VIII" Then
                cboRD3.Visible = True
            Else
                cboRD3.Visible = False
            End If
        Else
            lblR3.Visible = False
            lblRH3.Visible = False
            cboR3.Visible = False
            cboRD3.Visible = False
        End If

        If lblRH4.Text <> "" Then
            lblR4.Visible = True
            lblRH4.Visible = True
            cboR4.Visible = True
            If cboClass.Text = "VI" Or cboClass.Text = "VII" Or cboClass.Text = "VIII" Then
                cboRD4.Visible = True
            Else
                cboRD4.Visible = False
            End If
        Else
            lblR4.Visible = False
            lblRH4.Visible = False
            cboR4.Visible = False
            cboRD4.Visible = False
        End If

        If lblRH5.Text <> "" Then
            lblR5.Visible = True
            lblRH5.Visible = True
            cboR5.Visible = True
            If cboClass.Text = "VI" Or cboClass.Text = "VII" Or cboClass.Text = "VIII" Then
                cboRD5.Visible = True
            Else
                cboRD5.Visible = False
            End If
        Else
            lblR5.Visible = False
            lblRH5.Visible = False
            cboR5.Visible = False
            cboRD5.Visible = False
        End If

        If lblRH6.Text <> "" Then
            lblR6.Visible = True
            lblRH6.Visible = True
            cboR6.Visible = True
            If cboClass.Text = "VI" Or cboClass.Text = "VII" Or cboClass.Text = "VIII" Then
                cboRD6.Visible = True
            Else
                cboRD6.Visible = False
            End If
        Else
            lblR6.Visible = False
            lblRH6.Visible = False
            cboR6.Visible = False
            cboRD6.Visible = False
        End If

        If lblRH7.Text <> "" Then
            lblR7.Visible = True
            lblRH7.Visible = True
            cboR7.Visible = True
            If cboClass.Text = "VI" Or cboClass.Text = "VII" Or cboClass.Text = "VIII" Then
                cboRD7.Visible = True
            Else
                cboRD7.Visible = False
            End If
        Else
            lblR7.Visible = False
            lblRH7.Visible = False
            cboR7.Visible = False
            cboRD7.Visible = False
        End If

        If lblRH8.Text <> "" Then
            lblR8.Visible = True
            lblRH8.Visible = True
            cboR8.Visible = True
            If cboClass.Text = "VI" Or cboClass.Text = "VII" Or cboClass.Text = "VIII" Then
                cboRD8.Visible = True
            Else
                cboRD8.Visible = False
            End If
        Else
            lblR8.Visible = False
            lblRH8.Visible = False
            cboR8.Visible = False
            cboRD8.Visible = False
        End If

        If lblRH9.Text <> "" Then
            lblR9.Visible = True
            lblRH9.Visible = True
            cboR9.Visible = True
            If cboClass.Text = "VI" Or cboClass.Text = "VII" Or cboClass.Text = "VIII" Then
                cboRD9.Visible = True
            Else
                cboRD9.Visible = False
            End If
        Else
            lblR9.Visible = False
            lblRH9.Visible = False
            cboR9.Visible = False
            cboRD9.Visible = False
        End If

        If lblRH10.Text <> "" Then
            lblR10.Visible = True
            lblRH10.Visible = True
            cboR10.Visible = True
            If cboClass.Text = "VI" Or cboClass.Text = "VII" Or cboClass.Text = "VIII" Then
                cboRD10.Visible = True
            Else
                cboRD10.Visible = False
            End If
        Else
            lblR10.Visible = False
            lblRH10.Visible = False
            cboR10.Visible = False
            cboRD10.Visible = False
        End If

        If lblRH11.Text <> "" Then
            lblR11.Visible = True
            lblRH11.Visible = True
            cboR11.Visible = True
            If cboClass.Text = "VI" Or cboClass.Text = "VII" Or cboClass.Text = "VIII" Then
                cboRD11.Visible = True
            Else
                cboRD11.Visible = False
            End If
        Else
            lblR11.Visible = False
            lblRH11.Visible = False
            cboR11.Visible = False
            cboRD11.Visible = False
        End If

        If lblRH12.Text <> "" Then
            lblR12.Visible = True
            lblRH12.Visible = True
            cboR12.Visible = True
            If cboClass.Text = "VI" Or cboClass.Text = "VII" Or cboClass.Text = "VIII" Then
                cboRD12.Visible = True
            Else
                cboRD12.Visible = False
            End If
        Else
            lblR12.Visible = False
            lblRH12.Visible = False
            cboR12.Visible = False
            cboRD12.Visible = False
        End If

        If lblRH13.Text <> "" Then
            lblR13.Visible = True
            lblRH13.Visible = True
            cboR13.Visible = True
            If cboClass.Text = "VI" Or cboClass.Text = "VII" Or cboClass.Text = "VIII" Then
                cboRD13.Visible = True
            Else
                cboRD13.Visible = False
            End If
        Else
            lblR13.Visible = False
            lblRH13.Visible = False
            cboR13.Visible = False
            cboRD13.Visible = False
        End If

        If lblRH14.Text <> "" Then
            lblR14.Visible = True
            lblRH14.Visible = True
            cboR14.Visible = True
            If cboClass.Text = "VI" Or cboClass.Text = "VII" Or cboClass.Text = "VIII" Then
                cboRD14.Visible = True
            Else
                cboRD14.Visible = False
            End If
        Else
            lblR14.Visible = False
            lblRH14.Visible = False
            cboR14.Visible = False
            cboRD14.Visible = False
        End If

        If lblRH15.Text <> "" Then
            lblR15.Visible = True
            lblRH15.Visible = True
            cboR15.Visible = True
            If cboClass.Text = "VI" Or cboClass.Text = "VII" Or cboClass.Text = "VIII" Then
                cboRD15.Visible = True
            Else
                cboRD15.Visible = False
            End If
        Else
            lblR15.Visible = False
            lblRH15.Visible = False
            cboR15.Visible = False
            cboRD15.Visible = False
        End If

        If lblRH16.Text <> "" Then
            lblR16.Visible = True
            lblRH16.Visible = True
            cboR16.Visible = True
            If cboClass.Text = "VI" Or cboClass.Text = "VII" Or cboClass.Text = "VIII" Then
                cboRD16.Visible = True
            Else
                cboRD16.Visible = False
            End If
        Else
            lblR16.Visible = False
            lblRH16.Visible = False
            cboR16.Visible = False
            cboRD16.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Runs the given query into a new DataSet table named "tblAdm" and copies the Id, Candidate
    ''' and RollNo columns of the first row only into the admission number, name and roll number
    ''' boxes. Extra matching rows are ignored. When no row comes back, the name and roll number are
    ''' cleared but the admission number box is left as typed. Callers then test txtName to tell a
    ''' found student from a missing one.
    ''' </summary>
    Private Sub loadName(ByVal strsql As String)
        Try
            Dim readrow As DataRow
            Dim ds As New DataSet
            Dim da As OleDb.OleDbDataAdapter

            ds.Clear()
            da = New OleDb.OleDbDataAdapter(strsql, conSoft)
            da.Fill(ds, "tblAdm")
            ' A missing column such as Candidate makes Item throw, which jumps to the Catch and
            ' leaves all three boxes holding their earlier values.
            If ds.Tables("tblAdm").Rows.Count > 0 Then
                readrow = ds.Tables("tblAdm").Rows(0)
                txtAdmNo.Text = readrow.Item("Id").ToString()
                txtName.Text = readrow.Item("Candidate").ToString()
                txtRollNo.Text = readrow.Item("RollNo").ToString()
                da.Dispose()
                ds.Dispose()
            Else
                txtName.Text = ""
                txtRollNo.Text = ""
            End If
        Catch
            ' Any failure in connecting, querying or reading is shown as a message and swallowed,
            ' so the caller carries on with whatever the boxes held before.
            MsgBox(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Runs the given query and stores the Id of its first row, as text, in the form-level
    ''' ExamCode. When no row comes back, ExamCode becomes the empty string, so callers can test for
    ''' "" to detect a missing exam.
    ''' </summary>
    Private Sub loadExamCode(ByVal strsql As String)
        Try
            Dim readrow As DataRow
            Dim ds As New DataSet
            Dim da As OleDb.OleDbDataAdapter

            ds.Clear()
            da = New OleDb.OleDbDataAdapter(strsql, conSoft)
            da.Fill(ds, "tblExam")
            If ds.Tables("tblExam").Rows.Count > 0 Then
                readrow = ds.Tables("tblExam").Rows(0)
                ExamCode = readrow.Item("Id").ToString()
                da.Dispose()
                ds.Dispose()
            Else
                ExamCode = ""
            End If
        Catch
            ' On an error ExamCode is not reset, so it keeps the value from the previous
            ' successful call.
            MsgBox(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Runs the given query and stores the Code and FM columns of its first row, as text, in
    ''' SubCode and FM. Both are set from the same row, or both are cleared to "" when nothing
    ''' matches.
    ''' </summary>
    Private Sub LoadSubCode(ByVal strsql As String)
        Try
            Dim readrow As DataRow
            Dim ds As New DataSet
            Dim da As OleDb.OleDbDataAdapter

            ds.Clear()
            da = New OleDb.OleDbDataAdapter(strsql, conSoft)
            da.Fill(ds, "tblSubCode")
            If ds.Tables("tblSubCode").Rows.Count > 0 Then
                readrow = ds.Tables("tblSubCode").Rows(0)
                SubCode = readrow.Item("Code").ToString()
                FM = readrow.Item("FM").ToString()
                da.Dispose()
                ds.Dispose()
            Else
                SubCode = ""
                FM = ""
            End If
        Catch
            MsgBox(Err.Description)
        End Try
    End Sub

#End Region
#Region "Control Events"
    ''' <summary>
    ''' Puts the form into insert mode. Only Submit stays enabled, AutoCode runs before flagInsert
    ''' is set, and the admission number, name, marks and message are cleared. The roll number is
    ''' not cleared. Focus goes to the exam type, whose GotFocus handler opens its list.
    ''' </summary>
    Private Sub CmdNew_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdNew.Click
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
    ''' The only check made before Submit is that the roll number box is non-empty. The Enter
    ''' handlers for marks and the remark combos also call this handler, so they pass through the
    ''' same check.
    ''' </summary>
    Private Sub CmdSubmit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSubmit.Click
        If Me.txtRollNo.Text = "" Then
            MsgBox("Please enter Roll No.")
            Me.txtRollNo.Focus()
        Else
            Submit()
        End If
    End Sub
    ''' <summary>
    ''' Close runs the form's closing events first, then Dispose releases its controls.
    ''' </summary>
    Private Sub CmdExit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' On Enter, turns the typed admission number into a lookup. On Up, focus moves back to the
    ''' class combo.
    ''' </summary>
    Private Sub txtAdmNo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAdmNo.KeyDown
        If e.KeyCode = Keys.Enter Then
            If txtAdmNo.Text = "" Then
                MsgBox("Please enter Admission No.")
                Exit Sub
            End If
            ' Only the first character decides the branch, and the comparison is case-sensitive,
            ' so "a12" goes to the numeric branch and is rejected there.
            Dim var = Mid(txtAdmNo.Text, 1, 1)
            ' An Id already starting with "A" is looked up as typed, with single quotes doubled
            ' for the SQL literal.
            If var = "A" Then
                loadName("Select Id,Candidate,RollNo from tblAdm where Id='" & Replace(txtAdmNo.Text, "'", "''") & "'")
            Else
                ' A number typed without the leading "A" is padded to seven digits and prefixed,
                ' e.g. "42" becomes "A0000042", so it matches stored Ids of that form. Text that
                ' is not a number is reported as not registered.
                If Not IsNumeric(txtAdmNo.Text) Then
                    MsgBox("This Admission No is not registered.")
                    Exit Sub
                End If
                ' CInt rounds before padding. For example "3.7" becomes 4 and then "A0000004". A
                ' value longer than seven digits is not cut, so 12345678 gives "A12345678".
                txtAdmNo.Text = "A" & Format(CInt(txtAdmNo.Text), "0000000")
                loadName("Select Id,Candidate,RollNo from tblAdm where Id='" & txtAdmNo.Text & "'")
            End If

            ' loadName clears txtName when no row matches, so an empty name here means the number
            ' was not found.
            If txtName.Text <> "" Then
                txtMarks.Focus()
            Else
                MsgBox("This Admission No is not registered.")
                Exit Sub
            End If
        ElseIf e.KeyCode = Keys.Up Then
            Me.cboClass.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Sorts the key for the KeyPress handler. Top-row digits, keypad digits and Backspace leave
    ''' nonNumberEntered False, and any other key sets it True.
    ''' </summary>
    Private Sub txtMarks_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtMarks.KeyDown
        nonNumberEntered = False
        If e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9 Then
            If e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9 Then
                If e.KeyCode <> Keys.Back Then
                    nonNumberEntered = True
                End If
            End If
        End If
        ' Enter shows a reminder when marks are empty, then still calls the submit handler, whose
        ' own check covers only the roll number.
        If e.KeyCode = Keys.Enter Then
            If txtMarks.Text = "" Then
                MsgBox("Please enter marks.")
            End If
            ' The submit handler does not read sender or e, so passing the KeyEventArgs as its
            ' EventArgs changes nothing.
            CmdSubmit_Click(Me, e)

        ElseIf e.KeyCode = Keys.Up Then
            Me.txtRollNo.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Uses the flag set by the KeyDown handler for the same key. A flagged character is blocked
    ''' unless the subject text is exactly "MUSIC", in which case letters may be typed as marks.
    ''' Example: pressing "A" with subject "SCIENCE" is suppressed.
    ''' </summary>
    Private Sub txtMarks_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMarks.KeyPress
        If nonNumberEntered = True Then
            ' Stop the character from being entered into the control. 
            If cboSubject.Text = "MUSIC" Then
                e.Handled = False
            Else
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Opening the list on focus lets the user choose with the arrow keys and then press Enter to
    ''' move on.
    ''' </summary>
    Private Sub cboExamType_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboExamType.GotFocus
        Me.cboExamType.DroppedDown = True
    End Sub
    Private Sub cboSubject_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSubject.GotFocus
        ' The subject list is reloaded on every focus and filtered by the current class text, with
        ' quotes doubled and ordered by Sl. If the class changes, the list reflects it the next
        ' time the subject combo gets focus.
        ModFunction.FillCombo(Me.cboSubject, conSoft, "select Subject from tblSubject where Classss='" & Replace(Me.cboClass.Text, "'", "''") & "' " & " order by Sl", "Subject", "")
        Me.cboSubject.DroppedDown = True
    End Sub

    ''' <summary>
    ''' When the class combo is disabled, Enter skips class and section and goes straight to the
    ''' roll number.
    ''' </summary>
    Private Sub cboExamType_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboExamType.KeyDown
        If e.KeyCode = Keys.Enter Then
            If cboClass.Enabled Then
                Me.cboClass.Focus()
            Else
                txtRollNo.Focus()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Enter goes on to the roll number, and Left steps back to the section.
    ''' </summary>
    Private Sub cboSubject_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboSubject.KeyDown
        If e.KeyCode = Keys.Enter Then
            Me.txtRollNo.Focus()
        ElseIf e.KeyCode = Keys.Left Then
            cboSection.Focus()
        End If
    End Sub

    Private Sub cboClass_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboClass.GotFocus
        Me.cboClass.DroppedDown = True
    End Sub

    ''' <summary>
    ''' Enter loads the tblRemarks row with SL equal to 3, then runs VisibleOk, which reads the
    ''' header label texts and the chosen class. fillGrade runs next, and then focus moves to the
    ''' section. Left returns to the exam type.
    ''' </summary>
    Private Sub cboClass_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboClass.KeyDown
        If e.KeyCode = Keys.Enter Then
            Dim SL As String
            SL = "3"
            loadindividual("SELECT * FROM tblRemarks where SL=" & SL & "")
            VisibleOk()
            fillGrade()
            Me.cboSection.Focus()
        ElseIf e.KeyCode = Keys.Left Then
            Me.cboExamType.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Shows the subject and class combos only on Enter. Focus then moves to New after any key, not
    ''' only Enter.
    ''' </summary>
    Private Sub cboType_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            cboSubject.Visible = True
            cboClass.Visible = True
        End If
        cmdNew.Focus()
    End Sub
    ''' <summary>
    ''' Leaving this control always shows the subject and class combos and moves focus to New.
    ''' </summary>
    Private Sub cboType_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        cboSubject.Visible = True
        cboClass.Visible = True
        cmdNew.Focus()
    End Sub
    Private Sub txtRollNo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtRollNo.KeyDown
        'On Key Down event of the textbox
        nonNumberEntered = False
        'if it is not a numeric or a control character e.g backspace or enter
        If e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9 Then
            If e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9 Then
                If e.KeyCode <> Keys.Back Then
                    nonNumberEntered = True
                End If
            End If
        End If
        ' 13 is the numeric value of Keys.Enter.
        If e.KeyCode = 13 Then
            If txtRollNo.Text = "" Then
                MsgBox("Please enter RollNo.")
                Me.txtRollNo.Focus()
                Exit Sub
            Else
                ' Existence is tested with a count on class, Section1 and a numeric RollNo. Val
                ' reads the leading number, so "12" becomes 12, and KeyPress has already limited
                ' the box to digits. The student is loaded only when the count query reports a
                ' match.
                If isidexist("select count(Id) from tblAdm where Class='" & Replace(Me.cboClass.Text, "'", "''") & "' " & " and Section1='" & Replace(Me.cboSection.Text, "'", "''") & "'" & " and RollNo = " & Val(txtRollNo.Text) & "") = True Then
                    ' The query selects all columns, and loadName needs Id, Candidate and RollNo
                    ' among them.
                    loadName("Select * from tblAdm where Class='" & Replace(Me.cboClass.Text, "'", "''") & "' " & " and Section1='" & Replace(Me.cboSection.Text, "'", "''") & "'" & " and RollNo = " & Val(txtRollNo.Text) & "")
                    ' Moves to the first remark combo, whose GotFocus handler opens its list.
                    cboR1.Focus()
                Else
                    MsgBox("Roll No does not exist.")
                End If
            End If
        ElseIf e.KeyCode = Keys.Up Then
            ' Up returns to the section when the class can be edited, otherwise to the exam type,
            ' mirroring the forward path in the exam type Enter handler.
            If cboClass.Enabled Then
                cboSection.Focus()
            Else
                cboExamType.Focus()
            End If
        End If
    End Sub
    ''' <summary>
    ''' The section list is reloaded on every focus and filtered by the current class, ordered by
    ''' Sec, so it must be visited after the class is chosen.
    ''' </summary>
    Private Sub cboSection_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSection.GotFocus
        ModFunction.FillCombo(Me.cboSection, conSoft, "select Sec from tblSection where Clas='" & Replace(Me.cboClass.Text, "'", "''") & "' " & " order by Sec", "Sec", "")
        Me.cboSection.DroppedDown = True
    End Sub
    ''' <summary>
    ''' Enter goes on to the roll number, and Left steps back to the class.
    ''' </summary>
    Private Sub cboSection_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboSection.KeyDown
        If e.KeyCode = Keys.Enter Then
            Me.txtRollNo.Focus()
        ElseIf e.KeyCode = Keys.Left Then
            Me.cboClass.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Blocks every character flagged by the roll number KeyDown handler, so only digits and
    ''' Backspace reach the box. Unlike marks, there is no subject-based exception.
    ''' </summary>
    Private Sub txtRollNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRollNo.KeyPress
        If nonNumberEntered = True Then
            ' Stop the character from being entered into the control. 
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Each remark combo opens its list when focused, so the keyboard chain from the roll number
    ''' through the rows shows the choices straight away.
    ''' </summary>
    Private Sub cboR1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboR1.GotFocus
        Me.cboR1.DroppedDown = True
    End Sub
    Private Sub cboR2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboR2.GotFocus
        Me.cboR2.DroppedDown = True
    End Sub
    Private Sub cboR3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboR3.GotFocus
        Me.cboR3.DroppedDown = True
    End Sub
    Private Sub cboR4_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboR4.GotFocus
        Me.cboR4.DroppedDown = True
    End Sub
    Private Sub cboR5_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboR5.GotFocus
        Me.cboR5.DroppedDown = True
    End Sub
    Private Sub cboR6_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboR6.GotFocus
        Me.cboR6.DroppedDown = True
    End Sub
    Private Sub cboR7_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboR7.GotFocus
        Me.cboR7.DroppedDown = True
    End Sub
    Private Sub cboR8_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboR8.GotFocus
        Me.cboR8.DroppedDown = True
    End Sub
    Private Sub cboR9_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboR9.GotFocus
        Me.cboR9.DroppedDown = True
    End Sub
    Private Sub cboR10_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboR10.GotFocus
        Me.cboR10.DroppedDown = True
    End Sub
    Private Sub cboR11_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboR11.GotFocus
        Me.cboR11.DroppedDown = True
    End Sub
    Private Sub cboR12_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboR12.GotFocus
        Me.cboR12.DroppedDown = True
    End Sub
    Private Sub cboR13_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboR13.GotFocus
        Me.cboR13.DroppedDown = True
    End Sub
    Private Sub cboR14_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboR14.GotFocus
        Me.cboR14.DroppedDown = True
    End Sub
    Private Sub cboR15_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboR15.GotFocus
        Me.cboR15.DroppedDown = True
    End Sub
    ''' <summary>
    ''' The second combos of the rows open their lists on focus in the same way.
    ''' </summary>
    Private Sub cboRD1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboRD1.GotFocus
        Me.cboRD1.DroppedDown = True
    End Sub
    Private Sub cboRD2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboRD2.GotFocus
        Me.cboRD2.DroppedDown = True
    End Sub
    Private Sub cboRD3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboRD3.GotFocus
        Me.cboRD3.DroppedDown = True
    End Sub
    Private Sub cboRD4_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboRD4.GotFocus
        Me.cboRD4.DroppedDown = True
    End Sub
    Private Sub cboRD5_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboRD5.GotFocus
        Me.cboRD5.DroppedDown = True
    End Sub
    Private Sub cboRD6_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboRD6.GotFocus
        Me.cboRD6.DroppedDown = True
    End Sub
    Private Sub cboRD7_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboRD7.GotFocus
        Me.cboRD7.DroppedDown = True
    End Sub
    Private Sub cboRD8_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboRD8.GotFocus
        Me.cboRD8.DroppedDown = True
    End Sub
    Private Sub cboRD9_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboRD9.GotFocus
        Me.cboRD9.DroppedDown = True
    End Sub
    Private Sub cboRD10_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboRD10.GotFocus
        Me.cboRD10.DroppedDown = True
    End Sub
    Private Sub cboRD11_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboRD11.GotFocus
        Me.cboRD11.DroppedDown = True
    End Sub
    Private Sub cboRD12_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboRD12.GotFocus
        Me.cboRD12.DroppedDown = True
    End Sub
    Private Sub cboRD13_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboRD13.GotFocus
        Me.cboRD13.DroppedDown = True
    End Sub
    Private Sub cboRD14_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboRD14.GotFocus
        Me.cboRD14.DroppedDown = True
    End Sub
    Private Sub cboRD15_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboRD15.GotFocus
        Me.cboRD15.DroppedDown = True
    End Sub
    Private Sub cboRD16_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboRD16.GotFocus
        Me.cboRD16.DroppedDown = True
    End Sub
    ''' <summary>
    ''' Enter moves to row 2 when that row is visible. Otherwise it submits, so a form with one
    ''' visible row finishes here. Left goes back to the roll number.
    ''' </summary>
    Private Sub cboR1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboR1.KeyDown
        If e.KeyCode = Keys.Enter Then
            If cboR2.Visible = False Then
                CmdSubmit_Click(Me, e)
            Else
                Me.cboR2.Focus()
            End If
        ElseIf e.KeyCode = Keys.Left Then
            txtRollNo.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Enter moves on to row 3, or submits when row 3 is hidden. Left steps back to row 1.
    ''' </summary>
    Private Sub cboR2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboR2.KeyDown
        If e.KeyCode = Keys.Enter Then
            If cboR3.Visible = False Then
                CmdSubmit_Click(Me, e)
            Else
                Me.cboR3.Focus()
            End If
        ElseIf e.KeyCode = Keys.Left Then
            cboR1.Focus()
        End If
    End Sub

#End Region

End Class
