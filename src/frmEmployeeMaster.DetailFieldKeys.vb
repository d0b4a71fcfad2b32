Partial Public Class frmEmployeeMaster
    Inherits System.Windows.Forms.Form

    ' Enter moves on to the next field, row by row as the fields stand on the form; Panel2's
    ' fields follow the bank branch, and the hidden appointment fields lead to the course.
    ' The number fields also set nonNumberEntered for their KeyPress, as txtDA_KeyDown does.

    Private Sub txtCaste_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCaste.KeyDown
        ' Caste is free text, so this KeyDown only moves focus and leaves the shared flag as it
        ' was.
        If e.KeyCode = Keys.Enter Then txtPAN.Focus()
    End Sub

    Private Sub txtPAN_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPAN.KeyDown
        ' PAN leads to the STD code, the first of the digit-only phone fields.
        If e.KeyCode = Keys.Enter Then txtSTDCode.Focus()
    End Sub

    Private Sub txtSTDCode_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSTDCode.KeyDown
        ' NumberKey runs before the Enter test, so the flag is set for this key before the
        ' KeyPress that follows. The matching KeyPress handler then drops the character when the
        ' flag is set.
        NumberKey(e)
        If e.KeyCode = Keys.Enter Then txtLandLine.Focus()
    End Sub

    Private Sub txtHandicapped_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtHandicapped.KeyDown
        ' Handicapped accepts only digit keys and Backspace, so a typed letter such as Y is
        ' dropped.
        NumberKey(e)
        If e.KeyCode = Keys.Enter Then txtPayScale.Focus()
    End Sub

    Private Sub txtPayScale_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPayScale.KeyDown
        ' Pay scale calls no NumberKey, so its keys leave the shared flag untouched.
        If e.KeyCode = Keys.Enter Then txtBasicPay.Focus()
    End Sub

    Private Sub txtBasicPay_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtBasicPay.KeyDown
        ' Basic pay is digits only. The period key is flagged, so 1500.50 typed here enters as
        ' 150050.
        NumberKey(e)
        ' Enter leads into DA, whose own KeyDown formats the amount and continues to the course
        ' rather than to HRA.
        If e.KeyCode = Keys.Enter Then txtDA.Focus()
    End Sub

    Private Sub txtCourse_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCourse.KeyDown
        ' The course field is reached both from DA and from the appointment chain that ends at
        ' txtProgramme.
        If e.KeyCode = Keys.Enter Then txtSalaryMode.Focus()
    End Sub

    Private Sub txtSalaryMode_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSalaryMode.KeyDown
        If e.KeyCode = Keys.Enter Then txtPFNumber.Focus()
    End Sub

    Private Sub txtPFNumber_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPFNumber.KeyDown
        If e.KeyCode = Keys.Enter Then dtpJDate.Focus()
    End Sub

    Private Sub dtpJDate_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dtpJDate.KeyDown
        ' Enter on the date picker leaves its date as chosen and moves to the first degree field.
        If e.KeyCode = Keys.Enter Then txtDDegree.Focus()
    End Sub

    Private Sub txtDDegree_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtDDegree.KeyDown
        ' The degree fields are digit-only, so a value like 8.5 typed into them enters as 85.
        NumberKey(e)
        If e.KeyCode = Keys.Enter Then txtPGDegree.Focus()
    End Sub

    Private Sub txtPGDegree_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPGDegree.KeyDown
        NumberKey(e)
        If e.KeyCode = Keys.Enter Then txtUGDegree.Focus()
    End Sub

    Private Sub txtUGDegree_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtUGDegree.KeyDown
        NumberKey(e)
        ' The last degree field leads to the free-text qualification, where NumberKey no longer
        ' runs.
        If e.KeyCode = Keys.Enter Then txtOtherQualification.Focus()
    End Sub

    Private Sub txtOtherQualification_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtOtherQualification.KeyDown
        If e.KeyCode = Keys.Enter Then txtAreaOfSpecialization.Focus()
    End Sub

    Private Sub txtAreaOfSpecialization_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAreaOfSpecialization.KeyDown
        If e.KeyCode = Keys.Enter Then txtTeacherExperience.Focus()
    End Sub

    Private Sub txtTeacherExperience_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtTeacherExperience.KeyDown
        ' Experience fields take whole numbers only: 2.5 typed here becomes 25 because the period
        ' key is flagged.
        NumberKey(e)
        If e.KeyCode = Keys.Enter Then txtTotalWorkExperience.Focus()
    End Sub

    Private Sub txtTotalWorkExperience_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtTotalWorkExperience.KeyDown
        NumberKey(e)
        If e.KeyCode = Keys.Enter Then txtResearchExperience.Focus()
    End Sub

    Private Sub txtResearchExperience_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtResearchExperience.KeyDown
        NumberKey(e)
        ' After the experience fields, the bank block starts with the account number, which is
        ' also digit-only.
        If e.KeyCode = Keys.Enter Then txtBankAcNo.Focus()
    End Sub

    Private Sub txtBankAcNo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtBankAcNo.KeyDown
        ' An account number with spaces or dashes cannot be typed, since both keys set the flag.
        NumberKey(e)
        If e.KeyCode = Keys.Enter Then txtBankName.Focus()
    End Sub

    Private Sub txtBankName_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtBankName.KeyDown
        If e.KeyCode = Keys.Enter Then txtBranchName.Focus()
    End Sub

    Private Sub txtBranchName_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtBranchName.KeyDown
        ' Panel2 is made visible first because Focus does nothing on a control inside a hidden
        ' container, which would leave the cursor on the branch field.
        If e.KeyCode = Keys.Enter Then
            Panel2.Visible = True
            txtIFSCCode.Focus()
        End If
    End Sub

    Private Sub txtIFSCCode_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtIFSCCode.KeyDown
        ' The IFSC handler calls no NumberKey and only moves focus.
        If e.KeyCode = Keys.Enter Then txtNationalPublications.Focus()
    End Sub

    Private Sub txtNationalPublications_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtNationalPublications.KeyDown
        If e.KeyCode = Keys.Enter Then txtPatents.Focus()
    End Sub

    Private Sub txtPatents_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPatents.KeyDown
        If e.KeyCode = Keys.Enter Then txtNoOfPGProjects.Focus()
    End Sub

    Private Sub txtNoOfPGProjects_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtNoOfPGProjects.KeyDown
        ' These count fields call no NumberKey, so the shared flag is not updated for their keys.
        If e.KeyCode = Keys.Enter Then txtNoOfDStudents.Focus()
    End Sub

    Private Sub txtNoOfDStudents_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtNoOfDStudents.KeyDown
        If e.KeyCode = Keys.Enter Then txtIPublications.Focus()
    End Sub

    Private Sub txtIPublications_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtIPublications.KeyDown
        If e.KeyCode = Keys.Enter Then txtMinorityIndicator.Focus()
    End Sub

    Private Sub txtMinorityIndicator_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtMinorityIndicator.KeyDown
        If e.KeyCode = Keys.Enter Then txtFYTeacher.Focus()
    End Sub

    Private Sub txtFYTeacher_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtFYTeacher.KeyDown
        If e.KeyCode = Keys.Enter Then txtFYCSTeacher.Focus()
    End Sub

    Private Sub txtFYCSTeacher_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtFYCSTeacher.KeyDown
        If e.KeyCode = Keys.Enter Then txtFYCS.Focus()
    End Sub

    Private Sub txtFYCS_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtFYCS.KeyDown
        If e.KeyCode = Keys.Enter Then txtWorkWithAICTE.Focus()
    End Sub

    Private Sub txtWorkWithAICTE_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtWorkWithAICTE.KeyDown
        If e.KeyCode = Keys.Enter Then txtAppliedToAICTE.Focus()
    End Sub

    Private Sub txtAppliedToAICTE_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAppliedToAICTE.KeyDown
        ' The last Panel2 field leads into HRA. From there Enter runs through the other
        ' allowances, whose Enter hides Panel2 again and submits.
        If e.KeyCode = Keys.Enter Then txtHRA.Focus()
    End Sub

    Private Sub txtExactDesignation_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtExactDesignation.KeyDown
        ' The appointment fields form a separate chain that starts at the exact designation and
        ' ends at the course.
        If e.KeyCode = Keys.Enter Then txtAppointmentFTPT.Focus()
    End Sub

    Private Sub txtAppointmentFTPT_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAppointmentFTPT.KeyDown
        If e.KeyCode = Keys.Enter Then txtGrossPay.Focus()
    End Sub

    Private Sub txtGrossPay_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtGrossPay.KeyDown
        ' Gross pay calls no NumberKey, so unlike the other pay amounts its KeyDown leaves the
        ' shared flag as it was.
        If e.KeyCode = Keys.Enter Then txtAppointmentType.Focus()
    End Sub

    Private Sub txtAppointmentType_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAppointmentType.KeyDown
        If e.KeyCode = Keys.Enter Then txtFacultyType.Focus()
    End Sub

    Private Sub txtFacultyType_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtFacultyType.KeyDown
        If e.KeyCode = Keys.Enter Then txtProgramme.Focus()
    End Sub

    Private Sub txtProgramme_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtProgramme.KeyDown
        ' Programme closes the appointment chain by handing focus to the course, joining the main
        ' chain there.
        If e.KeyCode = Keys.Enter Then txtCourse.Focus()
    End Sub

    ''' <summary>
    ''' Sets the shared flag for the KeyPress that follows: true for anything but a top-row digit, a
    ''' keypad digit or Backspace. For example, D7 gives False and A gives True. Enter also gives
    ''' True, so the Enter character is swallowed while focus moves on.
    ''' </summary>
    Private Sub NumberKey(ByVal e As System.Windows.Forms.KeyEventArgs)
        nonNumberEntered = Not ((e.KeyCode >= Keys.D0 AndAlso e.KeyCode <= Keys.D9) OrElse (e.KeyCode >= Keys.NumPad0 AndAlso e.KeyCode <= Keys.NumPad9) OrElse e.KeyCode = Keys.Back)
    End Sub

End Class
