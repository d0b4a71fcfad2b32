' Handles keyboard-driven fee entry on the fee book form. Each fee combo (months, previous dues,
' annual, three examinations) opens its list on focus. On selection it looks up whether that
' period is already paid for the student, and on Enter it either recalculates totals and moves
' focus on or reports that nothing is due. The selection handlers and loadDues share the
' form-level FeeStatus column name and write the paid flag into txtPaidStatus, which the Enter
' handlers then read, so a choice must be made before Enter is useful. TotalMonthlyFee checks the
' exam choices against tblFeeStatus, fetches class fees from tblFeeStructure, fills txtAnnual and
' txtExam, and raises flagExit when it stops early; Print and Photo bind OleDb query results to
' report documents shown in report viewers.
Partial Public Class frmFeeBook
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' KeyPress fires after KeyDown for the same keystroke, so the shared nonNumberEntered flag as
    ''' last set by a KeyDown handler decides whether the character reaches this box; in this file
    ''' only txtPrevious_KeyDown sets it.
    ''' </summary>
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


    ''' <summary>
    ''' Opening the list as soon as the combo gains focus lets the operator pick with the arrow keys
    ''' and confirm with Enter without touching the mouse; every fee combo here does the same.
    ''' </summary>
    Private Sub cboM1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboM1.GotFocus
        cboM1.DroppedDown = True
    End Sub

    Private Sub cboM2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboM2.GotFocus
        cboM2.DroppedDown = True
    End Sub

    ''' <summary>
    ''' Key code 13 is Enter and 37 is Left arrow. Enter with a real month (neither blank nor "No")
    ''' recalculates and advances to cboM2; a blank or "No" month skips straight to cboPrev. Left
    ''' goes back to the admission number.
    ''' </summary>
    Private Sub cboM1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboM1.KeyDown

        If e.KeyCode = 13 Then
            If cboM1.Text <> "No" And cboM1.Text <> "" Then
                ' txtPaidStatus holds the paid-column value that loadDues read for the most recent
                ' selection; only "Y" blocks the entry, so "N" or an empty value lets it proceed.
                If txtPaidStatus.Text <> "Y" Then

                    If cboM1.Text <> "No" And cboM1.Text <> "" Then
                        TotalMonthlyFee()
                        cboM2.Focus()
                    Else

                        cboPrev.Focus()
                    End If
                Else
                    MsgBox("No Dues of This Month.")
                End If
            Else
                cboPrev.Focus()
            End If
        ElseIf e.KeyCode = 37 Then
            txtAdmNo.Focus()
        End If
    End Sub

    Private Sub cboM2_Invalidated(ByVal sender As Object, ByVal e As System.Windows.Forms.InvalidateEventArgs) Handles cboM2.Invalidated

    End Sub

    ''' <summary>
    ''' Enter runs MonthlyFee only when the first month combo holds a real month. Focus then
    ''' advances to cboPrev only while flagExit is False; TotalMonthlyFee raises that flag when it
    ''' abandons a calculation, and in that case focus stays where the abort put it.
    ''' </summary>
    Private Sub cboM2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboM2.KeyDown
        If e.KeyCode = 13 Then
            If txtPaidStatus.Text <> "Y" Then
                If cboM1.Text <> "No" And cboM1.Text <> "" Then
                    MonthlyFee()
                End If
                If flagExit = False Then
                    cboPrev.Focus()
                End If
            Else
                MsgBox("No Dues of this month.")
            End If
        ElseIf e.KeyCode = 37 Then
            cboM1.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Builds the paid-column name from the chosen text, so a choice X makes FeeStatus "PaidX",
    ''' then reads that column for the student. Picking "No" sets the status to "N" directly, so a
    ''' later Enter is not blocked.
    ''' </summary>
    Private Sub cboM2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboM2.SelectedIndexChanged
        Dim strsql As String
        If cboM2.Text <> "No" Then

            FeeStatus = "Paid" & cboM2.Text
            ' Single quotes in the admission number are doubled so the value stays inside the SQL
            ' string literal.
            strsql = "Select * from tblFeestatus where AdmNo='" & Replace(txtAdmNo.Text, "'", "''") & "'"
            loadDues(strsql)
        Else
            txtPaidStatus.Text = "N"
        End If

    End Sub

    Private Sub cboM3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboM3.GotFocus
        cboM3.DroppedDown = True
    End Sub

    Private Sub cboM3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboM3.KeyDown
        If e.KeyCode = 13 Then
            If txtPaidStatus.Text <> "Y" Then
                TotalMonthlyFee()
                Total()
                cboM4.Focus()
            Else
                MsgBox("No Dues of This Month.")
            End If
        ElseIf e.KeyCode = 37 Then
            cboM2.Focus()
        End If
    End Sub

    Private Sub cboM3_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboM3.SelectedIndexChanged
        Dim strsql As String
        If cboM3.Text <> "No" Then

            FeeStatus = "Paid" & cboM3.Text
            strsql = "Select * from tblFeestatus where AdmNo='" & Replace(txtAdmNo.Text, "'", "''") & "'"
            loadDues(strsql)
        Else
            txtPaidStatus.Text = "N"
        End If

    End Sub
    ''' <summary>
    ''' Fills a fresh DataSet from the given query and copies the FeeStatus column of the first row
    ''' into txtPaidStatus. When there are no rows the status becomes empty, which the Enter
    ''' handlers treat the same as unpaid. Any exception, such as FeeStatus naming a column that the
    ''' table lacks, is reported in a message box and leaves txtPaidStatus unchanged.
    ''' </summary>
    Private Sub loadDues(ByVal strsql As String)
        Dim myds As DataSet
        Dim daDues As OleDb.OleDbDataAdapter

        Dim drDues As DataRow
        Try
            myds = New DataSet
            myds.Clear()


            daDues = New OleDb.OleDbDataAdapter(strsql, conSoft)
            daDues.Fill(myds, "tblFeeStatus")
            If myds.Tables("tblFeeStatus").Rows.Count > 0 Then
                drDues = myds.Tables("tblFeeStatus").Rows(0)

                ' FeeStatus must already be set by the calling selection handler, because it picks
                ' the column by name.
                txtPaidStatus.Text = drDues.Item(FeeStatus).ToString
                daDues.Dispose()
                myds.Dispose()
            Else
                txtPaidStatus.Text = ""
            End If
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try

    End Sub

    ''' <summary>
    ''' Unlike the other selection handlers, a blank or "No" choice here does not reset
    ''' txtPaidStatus; the previous value remains.
    ''' </summary>
    Private Sub cboM1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboM1.SelectedIndexChanged
        Dim strsql As String
        If cboM1.Text <> "No" And cboM1.Text <> "" Then

            FeeStatus = "Paid" & cboM1.Text
            strsql = "Select * from tblFeestatus where AdmNo='" & Replace(txtAdmNo.Text, "'", "''") & "'"
            loadDues(strsql)
        End If
    End Sub

    ''' <summary>
    ''' Validates the three exam combos, then checks each chosen exam and annual period against the
    ''' unpaid flags in tblFeeStatus. It loads per-class fees, writes txtAnnual and txtExam, and
    ''' calls Total. Any rejection shows a message, sets flagExit, moves focus to the offending
    ''' combo and returns before any total is written.
    ''' </summary>
    Private Sub TotalMonthlyFee()
        ''To check the equality of the both examinations
        If cboEx1.Text = cboEx2.Text Then
            If cboEx1.Text <> "" And cboEx1.Text <> "No" Then
                MsgBox("Please verify selected Examination . They are equal")

                ' flagExit tells callers such as cboM2_KeyDown that the calculation stopped, so
                ' they leave focus on the combo this method just selected.
                flagExit = True
                cboEx2.Focus()
                Exit Sub
            End If
        ElseIf cboEx1.Text = cboEx3.Text Then
            If cboEx1.Text <> "" And cboEx1.Text <> "No" Then
                MsgBox("Please verify selected Examination. They are equal")

                flagExit = True
                cboEx3.Focus()
                Exit Sub
            End If
        ElseIf cboEx2.Text <> "" Or cboEx3.Text <> "" Then
            If cboEx2.Text = cboEx3.Text Then
                If cboEx2.Text <> "" And cboEx2.Text <> "No" Then
                    MsgBox("Please verify selected Examination. They are equal")

                    flagExit = True
                    cboEx3.Focus()
                    Exit Sub
                End If
            End If

        End If
        If cboEx1.Text <> "" And cboEx1.Text <> "No" Then
            FeeMonth = cboEx1.Text
            ' FeeMonth is spliced into the column name, so the chosen text must match a
            ' Paid-prefixed column. The count covers the rows for this student whose column is
            ' still 'N'; the fee is taken as due when isidexist returns True.
            strQuery = "select count(Paid" & FeeMonth & ") from tblFeeStatus where  AdmNo = '" & Replace(txtAdmNo.Text, "'", "''") & "'  and Paid" & FeeMonth & "='N' "
            If isidexist(strQuery) = True Then
                ' The exam fee comes from the Exam column of the first tblFeeStructure row for the
                ' student's class, so the same amount is used for each of the three exams; Rows(0)
                ' needs a matching class row to exist.
                mytable = getSQLResult("select Exam  from tblFeeStructure  where Class='" & Replace(txtClass.Text, "'", "''") & "'", False)
                Ex1 = mytable.Rows(0).Item(0).ToString
            Else
                MsgBox("1st Examination Fee have been already received.")

                flagExit = True
                cboEx1.Focus()
                Exit Sub
            End If
        Else
            Ex1 = ""
        End If
        If cboEx2.Text <> "" And cboEx2.Text <> "No" Then
            FeeMonth = cboEx2.Text
            strQuery = "select count(Paid" & FeeMonth & ") from tblFeeStatus where  AdmNo = '" & Replace(txtAdmNo.Text, "'", "''") & "'  and Paid" & FeeMonth & "='N' "

            If isidexist(strQuery) = True Then
                mytable = getSQLResult("select Exam  from tblFeeStructure  where Class='" & Replace(txtClass.Text, "'", "''") & "'", False)
                Ex2 = mytable.Rows(0).Item(0).ToString
            Else
                MsgBox("2nd Terminal Examination Fee have been already received.")

                flagExit = True
                cboEx2.Focus()
                Exit Sub
            End If

        Else
            Ex2 = ""
        End If
        If cboEx3.Text <> "" And cboEx3.Text <> "No" Then
            FeeMonth = cboEx3.Text
            strQuery = "select count(Paid" & FeeMonth & ") from tblFeeStatus where  AdmNo = '" & Replace(txtAdmNo.Text, "'", "''") & "'  and Paid" & FeeMonth & "='N' "
            If isidexist(strQuery) = True Then
                mytable = getSQLResult("select Exam  from tblFeeStructure  where Class='" & Replace(txtClass.Text, "'", "''") & "'", False)
                Ex3 = mytable.Rows(0).Item(0).ToString
            Else

                MsgBox("Annual Examination Fee have been already received.")
                flagExit = True
                cboEx3.Focus()
                Exit Sub
            End If
        Else
            Ex3 = ""
        End If
        If cboAnnual.Text <> "" And cboAnnual.Text <> "No" Then
            FeeMonth = cboAnnual.Text
            strQuery = "select count(Paid" & FeeMonth & ") from tblFeeStatus where  AdmNo = '" & Replace(txtAdmNo.Text, "'", "''") & "'  and Paid" & FeeMonth & "='N' "

            If isidexist(strQuery) = True Then
                mytable = getSQLResult("select Annual  from tblFeeStructure  where Class='" & Replace(txtClass.Text, "'", "''") & "'", False)
                ' The annual fee text is converted with CDec and shown with two decimals, for
                ' example 1500 becomes "1500.00".
                txtAnnual.Text = Format(CDec(mytable.Rows(0).Item(0).ToString), "0.00")
            Else
                MsgBox("Annual Development Fee have been already received.")
                flagExit = True
                cboAnnual.Focus()
                Exit Sub
            End If
        Else
            ' With no annual period chosen, the annual amount is reset to zero so an earlier value
            ' does not stay in the total.
            txtAnnual.Text = "0.00"
        End If
        ' Val of an empty string is 0, so unselected exams add nothing. For example, Ex1 "400",
        ' Ex2 "" and Ex3 "400" give "800.00".
        txtExam.Text = Format(CDec(Val(Ex1) + Val(Ex2) + Val(Ex3)), "0.00")
        ' The abort flag is cleared only after every check has passed, just before the grand total
        ' is recomputed.
        flagExit = False
        Total()
    End Sub

    Private Sub txtSl1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSl1.KeyDown
        If e.KeyCode = 13 Then
            txtSl2.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Enter moves on to the admission number; key code 38, the Up arrow, goes back to the first
    ''' field.
    ''' </summary>
    Private Sub txtSl2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSl2.KeyDown
        If e.KeyCode = 13 Then
            txtAdmNo.Focus()
        ElseIf e.KeyCode = 38 Then
            txtSl1.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Builds the fee receipt by filling one DataSet with two tables, QryCompany and QryFee, and
    ''' binding it to the first table of a CryFee report. A new frmReport viewer shows the report
    ''' and sends it to the printer. Errors appear as a message box.
    ''' </summary>
    Private Sub Print()
        Try
            Dim rptdoc As CryFee
            rptdoc = New CryFee

            Dim newform As frmReport
            newform = New frmReport

            Dim myds As DataSet
            strQuery = "SELECT * FROM tblCompany"
            ' Listing both tables without a join condition pairs every company row with the
            ' fee-book row whose EntryNo matches the entry on screen.
            strQuery1 = "SELECT * fROM tblCompany, tblFeeBook  where  EntryNo='" & Replace(txtEntryNo.Text, "'", "''") & "'"

            myds = New DataSet
            reportdaStudent = New OleDb.OleDbDataAdapter(strQuery, conSoft)
            reportdaStudent.Fill(myds, "QryCompany")
            reportdaStudent.Dispose()

            Dim reportdaStudent1 As OleDb.OleDbDataAdapter
            reportdaStudent1 = New OleDb.OleDbDataAdapter(strQuery1, conSoft)
            reportdaStudent1.Fill(myds, "QryFee")
            reportdaStudent1.Dispose()
            myds.Dispose()
            rptdoc.Database.Tables(0).SetDataSource(myds)

            newform.CRV1.ReportSource = rptdoc
            newform.CRV1.RefreshReport()
            newform.Show()
            ' The report is shown first and then printed from the same viewer.
            newform.CRV1.PrintReport()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    Private Sub cmdPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        Print()
    End Sub

    ''' <summary>
    ''' Reverses cmdImage_Click by hiding the embedded viewer and this close button.
    ''' </summary>
    Private Sub cmdClose2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdClose2.Click
        CRV1.Visible = False
        cmdClose2.Visible = False
    End Sub

    ''' <summary>
    ''' Loads the Photo1 column of the admission record whose Id equals the admission number into a
    ''' CrystalReport1 document, and shows it in the form's own embedded viewer rather than a
    ''' separate window.
    ''' </summary>
    Private Sub Photo()
        Try
            Dim rptDoc As CrystalReport1

            rptDoc = New CrystalReport1

            strQuery = "Select Photo1 from tblAdm  where Id='" & Replace(txtAdmNo.Text, "'", "''") & "'"

            Dim myds As DataSet
            myds = New DataSet
            reportdaStudent = New OleDb.OleDbDataAdapter(strQuery, conSoft)
            reportdaStudent.Fill(myds, "QryAdmission")
            reportdaStudent.Dispose()
            myds.Dispose()
            rptDoc.Database.Tables(0).SetDataSource(myds)

            CRV1.ReportSource = rptDoc
            CRV1.RefreshReport()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' The viewer and its close button are made visible before the photo report is loaded into it.
    ''' </summary>
    Private Sub cmdImage_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdImage.Click
        cmdClose2.Visible = True
        CRV1.Visible = True
        Photo()
    End Sub

    Private Sub cboAnnual_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboAnnual.GotFocus
        cboAnnual.DroppedDown = True
    End Sub

    Private Sub cboEx1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboEx1.GotFocus
        cboEx1.DroppedDown = True
    End Sub

    Private Sub cboEx2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboEx2.GotFocus
        cboEx2.DroppedDown = True
    End Sub

    Private Sub cboEx3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboEx3.GotFocus
        cboEx3.DroppedDown = True
    End Sub

    ''' <summary>
    ''' Enter recalculates unless the annual period is already paid, then moves on to the first exam
    ''' combo. Left goes back to the previous-dues combo.
    ''' </summary>
    Private Sub cboAnnual_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboAnnual.KeyDown
        If e.KeyCode = 13 Then
            If txtPaidStatus.Text <> "Y" Then

                TotalMonthlyFee()
                Total()
                cboEx1.Focus()
            Else
                MsgBox("No Dues of Annual Development of this Candidate.")
            End If
        ElseIf e.KeyCode = 37 Then
            cboPrev.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Choosing "No" for the first exam skips the remaining exam combos and jumps to the admission
    ''' form field. Left walks back to the nearest earlier combo holding a real choice, checked in
    ''' the order annual, previous, fourth-to-last month combos, and falls back to cboM1.
    ''' </summary>
    Private Sub cboEx1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboEx1.KeyDown
        If e.KeyCode = 13 Then
            If txtPaidStatus.Text <> "Y" Then
                If cboEx1.Text = "No" Then
                    TotalMonthlyFee()
                    Total()
                    txtAdmForm.Focus()
                Else
                    TotalMonthlyFee()
                    Total()
                    cboEx2.Focus()
                End If
            Else
                MsgBox("No Dues 1st Terminal Examination Fee.")

            End If
        ElseIf e.KeyCode = 37 Then
            If cboAnnual.Text <> "No" And cboAnnual.Text <> "" Then
                cboAnnual.Focus()
            ElseIf cboPrev.Text <> "No" And cboPrev.Text <> "" Then
                cboPrev.Focus()
            ElseIf cboM3.Text <> "No" And cboM3.Text <> "" Then
                cboM3.Focus()
            ElseIf cboM2.Text <> "No" And cboM2.Text <> "" Then
                cboM2.Focus()
            Else
                cboM1.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Mirrors cboEx1_KeyDown: "No" jumps to the admission form field, and any other choice
    ''' advances to the third exam. Left checks cboEx1 first and then the same fallback chain.
    ''' </summary>
    Private Sub cboEx2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboEx2.KeyDown
        If e.KeyCode = 13 Then
            If txtPaidStatus.Text <> "Y" Then

                If cboEx2.Text = "No" Then
                    TotalMonthlyFee()
                    Total()
                    txtAdmForm.Focus()
                Else
                    TotalMonthlyFee()
                    Total()
                    cboEx3.Focus()
                End If
            Else
                MsgBox("No Dues 2nd Terminal Examination Fee.")

            End If
        ElseIf e.KeyCode = 37 Then
            If cboEx1.Text <> "No" And cboEx1.Text <> "" Then
                cboEx1.Focus()
            ElseIf cboAnnual.Text <> "No" And cboAnnual.Text <> "" Then
                cboAnnual.Focus()
            ElseIf cboM3.Text <> "No" And cboM3.Text <> "" Then
                cboM3.Focus()
            ElseIf cboM2.Text <> "No" And cboM2.Text <> "" Then
                cboM2.Focus()
            Else
                cboM1.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' The third exam is the last fee combo, so Enter always continues to the admission form field
    ''' after recalculating. Left tries the second exam, then the first, before the shared fallback
    ''' chain.
    ''' </summary>
    Private Sub cboEx3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboEx3.KeyDown
        If e.KeyCode = 13 Then
            If txtPaidStatus.Text <> "Y" Then

                TotalMonthlyFee()
                Total()
                txtAdmForm.Focus()
            Else
                MsgBox("No Dues Annual Examination Fee.")
            End If
        ElseIf e.KeyCode = 37 Then
            If cboEx2.Text <> "No" And cboEx2.Text <> "" Then
                cboEx2.Focus()
            ElseIf cboEx1.Text <> "No" And cboEx1.Text <> "" Then
                cboEx1.Focus()
            ElseIf cboAnnual.Text <> "No" And cboAnnual.Text <> "" Then
                cboAnnual.Focus()
            ElseIf cboM3.Text <> "No" And cboM3.Text <> "" Then
                cboM3.Focus()
            ElseIf cboM2.Text <> "No" And cboM2.Text <> "" Then
                cboM2.Focus()
            Else
                cboM1.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same lookup as the month combos: the chosen text picks the Paid column whose flag goes into
    ''' txtPaidStatus.
    ''' </summary>
    Private Sub cboAnnual_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboAnnual.SelectedIndexChanged
        Dim strsql As String
        If cboAnnual.Text <> "No" Then

            FeeStatus = "Paid" & cboAnnual.Text
            strsql = "Select * from tblFeestatus where AdmNo='" & Replace(txtAdmNo.Text, "'", "''") & "'"
            loadDues(strsql)
        Else
            txtPaidStatus.Text = "N"
        End If

    End Sub

    Private Sub cboEx1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboEx1.SelectedIndexChanged
        Dim strsql As String
        If cboEx1.Text <> "No" Then

            FeeStatus = "Paid" & cboEx1.Text
            strsql = "Select * from tblFeestatus where AdmNo='" & Replace(txtAdmNo.Text, "'", "''") & "'"
            loadDues(strsql)
        Else
            txtPaidStatus.Text = "N"
        End If
    End Sub

    Private Sub cboEx2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboEx2.SelectedIndexChanged
        Dim strsql As String
        If cboEx2.Text <> "No" Then

            FeeStatus = "Paid" & cboEx2.Text
            strsql = "Select * from tblFeestatus where AdmNo='" & Replace(txtAdmNo.Text, "'", "''") & "'"
            loadDues(strsql)
        Else
            txtPaidStatus.Text = "N"
        End If
    End Sub

    Private Sub cboEx3_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboEx3.SelectedIndexChanged
        Dim strsql As String
        If cboEx3.Text <> "No" Then
            FeeStatus = "Paid" & cboEx3.Text
            strsql = "Select * from tblFeestatus where AdmNo='" & Replace(txtAdmNo.Text, "'", "''") & "'"
            loadDues(strsql)
        Else
            txtPaidStatus.Text = "N"
        End If
    End Sub

    Private Sub txtPrevious_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPrevious.KeyDown
        ' The flag is cleared on every keystroke so that a rejected key does not block the next
        ' one.
        nonNumberEntered = False
        ' Only unshifted top-row digits, keypad digits, Backspace and a single decimal point, from
        ' the keypad or the main keyboard, are allowed.
        If e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9 OrElse e.Shift Then
            If e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9 Then
                If e.KeyCode <> Keys.Back Then
                    ' A decimal point from either the keypad or the main keyboard is accepted. A
                    ' shifted period key is rejected, since it is not a period.
                    If (e.KeyCode <> Keys.Decimal AndAlso (e.KeyCode <> Keys.OemPeriod OrElse e.Shift)) OrElse txtPrevious.Text.Contains(".") Then
                        nonNumberEntered = True
                    End If
                End If
            End If
        End If

        ' Enter normalises the amount to two decimals, for example "12.5" becomes "12.50", or
        ' "0.00" when empty. It then refreshes the total and moves to the late fine box.
        If e.KeyCode = Keys.Enter Then
            If txtPrevious.Text <> "" Then
                txtPrevious.Text = Format(CDec(txtPrevious.Text), "0.00")
            Else
                txtPrevious.Text = "0.00"
            End If
            Total()
            txtLateFine.Focus()

        ElseIf e.KeyCode = Keys.Up Then
            txtComputer.Focus()
        End If
    End Sub

    Private Sub txtPrevious_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPrevious.KeyPress
        If nonNumberEntered = True Then
            e.Handled = True
        End If
    End Sub

    Private Sub cboM4_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboM4.GotFocus
        cboM4.DroppedDown = True
    End Sub

    Private Sub cboM4_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboM4.KeyDown
        If e.KeyCode = 13 Then
            If txtPaidStatus.Text <> "Y" Then
                TotalMonthlyFee()
                Total()
                cboPrev.Focus()
            Else
                MsgBox("No Dues of This Month.")
            End If
        ElseIf e.KeyCode = 37 Then
            cboM3.Focus()
        End If
    End Sub

    Private Sub cboM4_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboM4.SelectedIndexChanged
        Dim strsql As String
        If cboM4.Text <> "No" Then

            FeeStatus = "Paid" & cboM4.Text
            strsql = "Select * from tblFeestatus where AdmNo='" & Replace(txtAdmNo.Text, "'", "''") & "'"
            loadDues(strsql)
        Else
            txtPaidStatus.Text = "N"
        End If

    End Sub

    Private Sub cboPrev_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboPrev.GotFocus
        cboPrev.DroppedDown = True
    End Sub

    ''' <summary>
    ''' Enter recalculates and moves to the annual combo unless previous dues are already marked
    ''' paid. Left returns to the admission number when Conti is "F", and otherwise to cboM2.
    ''' </summary>
    Private Sub cboPrev_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboPrev.KeyDown
        If e.KeyCode = 13 Then
            If txtPaidStatus.Text <> "Y" Then
                TotalMonthlyFee()
                cboAnnual.Focus()
            Else
                MsgBox("No Dues of Previous Fee of this Candidate.")
            End If
        ElseIf e.KeyCode = 37 Then
            If Conti = "F" Then
                txtAdmNo.Focus()
            Else
                cboM2.Focus()
            End If
        End If
    End Sub
End Class
