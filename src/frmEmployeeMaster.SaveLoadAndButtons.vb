' Runs the employee form's data work: building insert and update statements from the input
' controls, listing records in a grid, loading one record back into the controls, deleting, and
' switching the buttons between browsing and editing. flagInsert is the shared switch: New sets it
' True, Update and grid selection set it False, and Submit reads it to choose an insert or an
' update keyed on txtEntryNo. Each typed value goes into the SQL text through SqlText. Grid
' selection, the cboUpdate list and Delete all reload the controls through loadindividual, which
' fills them from the first returned row or clears them when none comes back.
Imports System.Data.OleDb
Partial Public Class frmEmployeeMaster
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Doubles every single quote so a value can sit inside a quoted SQL literal, for example
    ''' O'Brien becomes O''Brien and the literal reads 'O''Brien'.
    ''' </summary>
    Private Function SqlText(ByVal value As String) As String
        Return Replace(value, "'", "''")
    End Function

    ''' <summary>
    ''' Saves the form as one tblEmployee row, inserting when flagInsert is True and otherwise
    ''' updating the row whose Id equals txtEntryNo. Any exception shows its message and leaves the
    ''' buttons in editing mode, so the user can correct the fields and submit again.
    ''' </summary>
    Private Sub Submit()
        Try
            ' The name parts are stored uppercased, so they are converted here as well as in their
            ' KeyDown handlers, which only run when Enter or Up is pressed.
            txtFirst.Text = UCase(txtFirst.Text)
            txtMiddle.Text = UCase(txtMiddle.Text)
            txtSurname.Text = UCase(txtSurname.Text)
            ' Builds the display name from title and the three parts, then proper-cases it. For
            ' example, title Mr, first RAVI, empty middle and surname KUMAR give "Mr RAVI  KUMAR"
            ' and then "Mr Ravi  Kumar". The double space stays because an empty middle name is
            ' still joined with spaces.
            Name = cboTittle.Text + " " + txtFirst.Text + " " + txtMiddle.Text + " " + txtSurname.Text
            Name = StrConv(Name, VbStrConv.ProperCase, 3)
            If flagInsert = True Then
                ' The insert records the current user in UserIdNew and takes Id from txtEntryNo.
                ' Columns and values are listed in the same order, so a new field must be added at
                ' the same position in both lists.
                strQuery = "insert into tblEmployee(UserIdNew,Groupp,Id,Prefix,Dated,Tittle,SurName,FirstName,MiddleName,Name,Gender,Father,Mother,Address1,Address2,City,PostalCode,State,Religion,Caste,DOB,PAN,STDCode,LandLine,Mobile,Email,Fax,ExactDesignation,AppointmentFTPT,GrossPay,AppointmentType,FacultyType,Payscale,Programme,Course,SalaryMode,PFNumber,DOJ,DDegree,PGDegree,UGDegree,OtherQ,AreaOfSpecialization,TeachingExperience,TotalWorkExperience,ResearchExperience,BankAcNo,Bank,BankBranch,IFSCCode,NationalPublications,Patents,NoOfPgProjects,NoOfDStudents,IPublications,Handicapped,MinorityIndicator,FYTeacher,FYCSTeacher,FYCS,WorkWithAICTE,AppliedToAICTE,BasicPay,DA,HRA,OtherAllowances) values( '" & SqlText(UserId) & "','" & SqlText(cboCategory.Text) & "','" & SqlText(txtEntryNo.Text) & "','" & SqlText(txtPrefix.Text) & "','" & SqlText(dtpDated.Text) & "','" & SqlText(cboTittle.Text) & "','" & SqlText(txtSurname.Text) & "','" & SqlText(txtFirst.Text) & "','" & SqlText(txtMiddle.Text) & "','" & SqlText(Name) & "','" & SqlText(cboGender.Text) & "','" & SqlText(txtFather.Text) & "','" & SqlText(txtMother.Text) & "','" & SqlText(txtAddress1.Text) & "','" & SqlText(txtAddress2.Text) & "','" & SqlText(txtCity.Text) & "','" & SqlText(txtPostalCode.Text) & "','" & SqlText(txtState.Text) & "','" & SqlText(txtReligion.Text) & "','" & SqlText(txtCaste.Text) & "','" & SqlText(dtpDOB.Text) & "','" & SqlText(txtPAN.Text) & "','" & SqlText(txtSTDCode.Text) & "','" & SqlText(txtLandLine.Text) & "','" & SqlText(txtMobile.Text) & "','" & SqlText(txtEmail.Text) & "','" & SqlText(txtFax.Text) & "','" & SqlText(txtExactDesignation.Text) & "','" & SqlText(txtAppointmentFTPT.Text) & "','" & SqlText(txtGrossPay.Text) & "','" & SqlText(txtAppointmentType.Text) & "','" & SqlText(txtFacultyType.Text) & "','" & SqlText(txtPayScale.Text) & "','" & SqlText(txtProgramme.Text) & "','" & SqlText(txtCourse.Text) & "','" & SqlText(txtSalaryMode.Text) & "','" & SqlText(txtPFNumber.Text) & "','" & SqlText(dtpJDate.Text) & "','" & SqlText(txtDDegree.Text) & "','" & SqlText(txtPGDegree.Text) & "','" & SqlText(txtUGDegree.Text) & "','" & SqlText(txtOtherQualification.Text) & "','" & SqlText(txtAreaOfSpecialization.Text) & "','" & SqlText(txtTeacherExperience.Text) & "','" & SqlText(txtTotalWorkExperience.Text) & "','" & SqlText(txtResearchExperience.Text) & "','" & SqlText(txtBankAcNo.Text) & "','" & SqlText(txtBankName.Text) & "','" & SqlText(txtBranchName.Text) & "','" & SqlText(txtIFSCCode.Text) & "','" & SqlText(txtNationalPublications.Text) & "','" & SqlText(txtPatents.Text) & "','" & SqlText(txtNoOfPGProjects.Text) & "','" & SqlText(txtNoOfDStudents.Text) & "','" & SqlText(txtIPublications.Text) & "','" & SqlText(txtHandicapped.Text) & "','" & SqlText(txtMinorityIndicator.Text) & "','" & SqlText(txtFYTeacher.Text) & "','" & SqlText(txtFYCSTeacher.Text) & "','" & SqlText(txtFYCS.Text) & "','" & SqlText(txtWorkWithAICTE.Text) & "','" & SqlText(txtAppliedToAICTE.Text) & "','" & SqlText(txtBasicPay.Text) & "','" & SqlText(txtDA.Text) & "','" & SqlText(txtHRA.Text) & "','" & SqlText(txtOtherAllowances.Text) & "')"
            ElseIf flagInsert = False Then
                ' The update writes the user to UserIdUpdate instead and never changes Id, because
                ' Id is the key in the where clause. Editing txtEntryNo before submitting
                ' therefore targets a different row, or none.
                strQuery = "update tblEmployee set UserIdUpdate='" & SqlText(UserId) & "',Groupp='" & SqlText(cboCategory.Text) & "',Prefix='" & SqlText(txtPrefix.Text) & "',Dated='" & SqlText(dtpDated.Text) & "',Tittle='" & SqlText(cboTittle.Text) & "',SurName='" & SqlText(txtSurname.Text) & "',FirstName='" & SqlText(txtFirst.Text) & "',MiddleName='" & SqlText(txtMiddle.Text) & "',Name='" & SqlText(Name) & "',Gender='" & SqlText(cboGender.Text) & "',Father='" & SqlText(txtFather.Text) & "',Mother='" & SqlText(txtMother.Text) & "',Address1='" & SqlText(txtAddress1.Text) & "',Address2='" & SqlText(txtAddress2.Text) & "',City='" & SqlText(txtCity.Text) & "',PostalCode='" & SqlText(txtPostalCode.Text) & "',State='" & SqlText(txtState.Text) & "',Religion='" & SqlText(txtReligion.Text) & "',Caste='" & SqlText(txtCaste.Text) & "',DOB='" & SqlText(dtpDOB.Text) & "',PAN='" & SqlText(txtPAN.Text) & "',STDCode='" & SqlText(txtSTDCode.Text) & "',LandLine='" & SqlText(txtLandLine.Text) & "',Mobile='" & SqlText(txtMobile.Text) & "',EMail='" & SqlText(txtEmail.Text) & "',Fax='" & SqlText(txtFax.Text) & "',ExactDesignation='" & SqlText(txtExactDesignation.Text) & "',AppointmentFTPT='" & SqlText(txtAppointmentFTPT.Text) & "',GrossPay='" & SqlText(txtGrossPay.Text) & "',AppointmentType='" & SqlText(txtAppointmentType.Text) & "',FacultyType='" & SqlText(txtFacultyType.Text) & "',PayScale='" & SqlText(txtPayScale.Text) & "',Programme='" & SqlText(txtProgramme.Text) & "',Course='" & SqlText(txtCourse.Text) & "',SalaryMode='" & SqlText(txtSalaryMode.Text) & "',PFNumber='" & SqlText(txtPFNumber.Text) & "',DOJ='" & SqlText(dtpJDate.Text) & "',DDegree='" & SqlText(txtDDegree.Text) & "',PGDegree='" & SqlText(txtPGDegree.Text) & "',UGDegree='" & SqlText(txtUGDegree.Text) & "',OtherQ='" & SqlText(txtOtherQualification.Text) & "',AreaOfSpecialization='" & SqlText(txtAreaOfSpecialization.Text) & "',TeachingExperience='" & SqlText(txtTeacherExperience.Text) & "',TotalWorkExperience='" & SqlText(txtTotalWorkExperience.Text) & "',ResearchExperience='" & SqlText(txtResearchExperience.Text) & "',BankAcNo='" & SqlText(txtBankAcNo.Text) & "',Bank='" & SqlText(txtBankName.Text) & "',BankBranch='" & SqlText(txtBranchName.Text) & "',IFSCCode='" & SqlText(txtIFSCCode.Text) & "',NationalPublications='" & SqlText(txtNationalPublications.Text) & "',Patents='" & SqlText(txtPatents.Text) & "',NoOfPGProjects='" & SqlText(txtNoOfPGProjects.Text) & "',NoOfDStudents='" & SqlText(txtNoOfDStudents.Text) & "',IPublications='" & SqlText(txtIPublications.Text) & "',Handicapped='" & SqlText(txtHandicapped.Text) & "',MinorityIndicator='" & SqlText(txtMinorityIndicator.Text) & "',FYTeacher='" & SqlText(txtFYTeacher.Text) & "',FYCSTeacher='" & SqlText(txtFYCSTeacher.Text) & "',FYCS='" & SqlText(txtFYCS.Text) & "',WorkWithAICTE='" & SqlText(txtWorkWithAICTE.Text) & "',AppliedToAICTE='" & SqlText(txtAppliedToAICTE.Text) & "',BasicPay='" & SqlText(txtBasicPay.Text) & "',DA='" & SqlText(txtDA.Text) & "',HRA='" & SqlText(txtHRA.Text) & "',OtherAllowances='" & SqlText(txtOtherAllowances.Text) & "' where Id='" & SqlText(txtEntryNo.Text) & "'  "
            End If
            ' The statement runs here. If it throws, control goes straight to the Catch, so the
            ' button reset and success message below only happen after a successful run.
            getSQLResult(strQuery, False)
            cmdNew.Enabled = True
            cmdUpdate.Enabled = True
            cmdDelete.Enabled = True
            cmdExit.Enabled = True
            cmdGrid.Enabled = True
            cmdSubmit.Enabled = False
            ' Hides the grid and its close button so the saved record stays in view.
            gridView.Visible = False
            cmdClose.Visible = False
            ' The success text and the button that gets focus depend on which statement was run.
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
    ''' Loads the grid's current row into the controls and puts the form in update mode, so the next
    ''' Submit updates that row. It runs on both grid clicks and current-cell changes, so moving
    ''' between cells with the keyboard also reloads the record.
    ''' </summary>
    Private Sub GridClick()

        ' Guards an empty grid, where CurrentRowIndex has no row to read.
        If gridView.VisibleRowCount > 0 Then
            Dim row As Integer = gridView.CurrentRowIndex
            rowcounter = row
            ' Column 0 of the grid is Id, because fillgrid selects Id first.
            strQuery = "select * from tblEmployee where  Id ='" & SqlText(Convert.ToString(gridView(row, 0))) & "'"
            loadindividual(strQuery)
            flagInsert = False
        End If
    End Sub

    ''' <summary>
    ''' Fills the grid with a summary of all employees ordered by Id; Course is shown under the
    ''' heading Subject.
    ''' </summary>
    Private Sub fillgrid()
        Dim width() As Integer
        Try
            strQuery = "select Id,Groupp,Prefix,Name,Gender,Father,Mother,Address1,Address2,City,PostalCode,State,Religion,Caste,DOB,PAN,STDCode,LandLine,Mobile,Email,Fax,Payscale,Course as [Subject],SalaryMode,PFNumber,DOJ,DDegree,PGDegree,UGDegree,OtherQ,AreaOfSpecialization,TeachingExperience,TotalWorkExperience,ResearchExperience,BankAcNo,Bank,BankBranch from tblEmployee order by Id"
            ' getSQLResult's result is kept in mytable and bound as the grid's data source.
            mytable = getSQLResult(strQuery, False)
            gridView.DataSource = mytable
            ' Column widths and read-only mode are only set when at least one row came back.
            If mytable.Rows.Count > 0 Then
                ' Widths follow the select order: Id and Groupp 100, Prefix 50, then 200 for the
                ' columns after them.
                width = New Integer() {100, 100, 50, _
                    200, 200, 200, 200, 200, 200, 200, 200, 200, 200, _
                    200, 200, 200, 200, 200, 200, 200, 200, 200, 200, _
                    200, 200, 200, 200, 200, 200, 200, 200, 200, 200, _
                    200, 200, 200, 200, 200, 200}
                SetGridColWidth(mytable, gridView, width, "Ralridex")
                gridView.ReadOnly = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Deletes the employee whose Id is in txtEntryNo after a Yes/No confirmation, then reloads the
    ''' form.
    ''' </summary>
    Private Sub delete()
        Try
            Dim Response As DialogResult
            Response = MessageBox.Show("Do you want to delete the record ?", "Soft", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            ' Answering No leaves the record and the form untouched.
            If Response = DialogResult.No Then
                Exit Sub
            End If
            ' Uses the delete * form that the Access/Jet SQL dialect accepts.
            getSQLResult("Delete * from tblEmployee where Id='" & SqlText(txtEntryNo.Text) & "'  ", False)
            ' MaxId runs before the reload, so the record shown afterwards is looked up by
            ' whatever txtEntryNo holds at that point. If no row matches, loadindividual clears
            ' the fields.
            MaxId()
            loadindividual("select * from tblEmployee where Id='" & SqlText(txtEntryNo.Text) & "'")
            lblMsg.Text = "Delete successfully."
            cmdDelete.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs the given select and copies the first returned row into the input controls; any further
    ''' rows are ignored. With no rows, every field is cleared through ClearText.
    ''' </summary>
    Private Sub loadindividual(ByVal strsql As String)
        Try
            Dim dsload As New DataSet
            Dim daload As OleDbDataAdapter
            Dim drload As DataRow
            dsload.Clear()
            daload = New OleDbDataAdapter(strsql, conSoft)
            ' The DataSet table is named tblEmployee here whatever the query reads, and the
            ' lookups below use that name.
            daload.Fill(dsload, "tblEmployee")
            If dsload.Tables("tblEmployee").Rows.Count > 0 Then
                drload = dsload.Tables("tblEmployee").Rows(0)
                ' Columns are looked up by name. DataRow name lookup falls back to a
                ' case-insensitive match, which is why spellings such as PAn and StdCode still
                ' resolve.
                cboCategory.Text = drload("Groupp").ToString
                txtEntryNo.Text = drload("Id").ToString
                dtpDated.Text = drload("Dated").ToString
                txtPrefix.Text = drload("Prefix").ToString
                cboTittle.Text = drload("Tittle").ToString
                txtSurname.Text = drload("SurName").ToString
                txtFirst.Text = drload("FirstName").ToString
                txtMiddle.Text = drload("MiddleName").ToString
                cboGender.Text = drload("Gender").ToString
                txtFather.Text = drload("Father").ToString
                txtMother.Text = drload("Mother").ToString
                txtAddress1.Text = drload("Address1").ToString
                txtAddress2.Text = drload("Address2").ToString
                txtPostalCode.Text = drload("PostalCode").ToString
                txtCity.Text = drload("City").ToString
                txtState.Text = drload("State").ToString
                txtReligion.Text = drload("Religion").ToString
                txtCaste.Text = drload("Caste").ToString
                dtpDOB.Text = drload("DOB").ToString
                txtPAN.Text = drload("PAn").ToString
                txtSTDCode.Text = drload("StdCode").ToString
                txtLandLine.Text = drload("LandLine").ToString
                txtMobile.Text = drload("Mobile").ToString
                txtEmail.Text = drload("Email").ToString
                txtFax.Text = drload("Fax").ToString
                txtExactDesignation.Text = drload("ExactDesignation").ToString
                txtAppointmentFTPT.Text = drload("AppointmentFTPT").ToString
                txtGrossPay.Text = drload("GrossPay").ToString
                txtAppointmentType.Text = drload("AppointmentType").ToString
                txtFacultyType.Text = drload("FacultyType").ToString
                txtPayScale.Text = drload("PayScale").ToString
                txtProgramme.Text = drload("Programme").ToString
                txtCourse.Text = drload("Course").ToString
                txtSalaryMode.Text = drload("SalaryMode").ToString
                txtPFNumber.Text = drload("PFNumber").ToString
                dtpJDate.Text = drload("DOJ").ToString
                txtDDegree.Text = drload("DDegree").ToString
                txtPGDegree.Text = drload("PGDegree").ToString
                txtUGDegree.Text = drload("UGDegree").ToString
                txtOtherQualification.Text = drload("OtherQ").ToString
                txtAreaOfSpecialization.Text = drload("AreaOfSpecialization").ToString
                txtTeacherExperience.Text = drload("TeachingExperience").ToString
                txtTotalWorkExperience.Text = drload("TotalWorkExperience").ToString
                txtResearchExperience.Text = drload("ResearchExperience").ToString
                txtBankAcNo.Text = drload("BankAcNo").ToString
                txtBankName.Text = drload("Bank").ToString
                txtBranchName.Text = drload("BankBranch").ToString
                txtIFSCCode.Text = drload("IFSCCode").ToString
                txtNationalPublications.Text = drload("NationalPublications").ToString
                txtPatents.Text = drload("Patents").ToString
                txtNoOfPGProjects.Text = drload("NoOfPGProjects").ToString
                txtNoOfDStudents.Text = drload("NoOfDStudents").ToString
                txtIPublications.Text = drload("IPublications").ToString
                txtHandicapped.Text = drload("Handicapped").ToString
                txtMinorityIndicator.Text = drload("MinorityIndicator").ToString
                txtFYTeacher.Text = drload("FYTeacher").ToString
                txtFYCSTeacher.Text = drload("FYCSTeacher").ToString
                txtFYCS.Text = drload("FYCS").ToString
                txtWorkWithAICTE.Text = drload("WorkWithAICTE").ToString
                txtAppliedToAICTE.Text = drload("AppliedToAICTE").ToString
                txtBasicPay.Text = drload("BasicPay").ToString
                txtDA.Text = drload("DA").ToString
                txtHRA.Text = drload("HRA").ToString
                txtOtherAllowances.Text = drload("OtherAllowances").ToString
                ' The adapter and data set are only disposed on this branch. A missing column
                ' throws before this point, and the Catch shows the error with the fields set so
                ' far still filled in.
                daload.Dispose()
                dsload.Dispose()
            Else
                ClearText()
            End If
        Catch
            ' A Catch with no variable still fills the VB Err object, so its Description holds the
            ' exception message.
            MsgBox(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Empties the text boxes and combo boxes. The three date pickers, dtpDated, dtpDOB and
    ''' dtpJDate, are not touched, so they keep their last values.
    ''' </summary>
    Private Sub ClearText()
        cboCategory.Text = ""
        txtPrefix.Text = ""
        txtEntryNo.Text = ""
        cboTittle.Text = ""
        txtSurname.Text = ""
        txtFirst.Text = ""
        txtMiddle.Text = ""
        cboGender.Text = ""
        txtFather.Text = ""
        txtMother.Text = ""
        txtAddress1.Text = ""
        txtAddress2.Text = ""
        txtPostalCode.Text = ""
        txtCity.Text = ""
        txtState.Text = ""
        txtReligion.Text = ""
        txtCaste.Text = ""
        txtPAN.Text = ""
        txtSTDCode.Text = ""
        txtLandLine.Text = ""
        txtMobile.Text = ""
        txtEmail.Text = ""
        txtFax.Text = ""
        txtExactDesignation.Text = ""
        txtAppointmentFTPT.Text = ""
        txtGrossPay.Text = ""
        txtAppointmentType.Text = ""
        txtFacultyType.Text = ""
        txtPayScale.Text = ""
        txtProgramme.Text = ""
        txtCourse.Text = ""
        txtSalaryMode.Text = ""
        txtPFNumber.Text = ""
        txtDDegree.Text = ""
        txtPGDegree.Text = ""
        txtUGDegree.Text = ""
        txtOtherQualification.Text = ""
        txtAreaOfSpecialization.Text = ""
        txtTeacherExperience.Text = ""
        txtTotalWorkExperience.Text = ""
        txtResearchExperience.Text = ""
        txtBankAcNo.Text = ""
        txtBankName.Text = ""
        txtBranchName.Text = ""
        txtIFSCCode.Text = ""
        txtNationalPublications.Text = ""
        txtPatents.Text = ""
        txtNoOfPGProjects.Text = ""
        txtNoOfDStudents.Text = ""
        txtIPublications.Text = ""
        txtHandicapped.Text = ""
        txtMinorityIndicator.Text = ""
        txtFYTeacher.Text = ""
        txtFYCSTeacher.Text = ""
        txtFYCS.Text = ""
        txtWorkWithAICTE.Text = ""
        txtAppliedToAICTE.Text = ""
        txtBasicPay.Text = ""
        txtDA.Text = ""
        txtHRA.Text = ""
        txtOtherAllowances.Text = ""
    End Sub

    ''' <summary>
    ''' Runs the given select and stores the first row's Id in AdmNo, or an empty string when no row
    ''' comes back. tblAdmission is only the name given to the filled table, and the query decides
    ''' what is read.
    ''' </summary>
    Private Sub loadGroup(ByVal strsql As String)
        Try
            Dim dsload As New DataSet
            Dim daload As OleDbDataAdapter
            Dim drload As DataRow
            dsload.Clear()
            daload = New OleDbDataAdapter(strsql, conSoft)
            daload.Fill(dsload, "tblAdmission")
            If dsload.Tables("tblAdmission").Rows.Count > 0 Then
                drload = dsload.Tables("tblAdmission").Rows(0)
                AdmNo = drload("Id").ToString
                daload.Dispose()
                dsload.Dispose()
            Else
                AdmNo = ""
            End If
        Catch
            MsgBox(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Starts a new record: disables the other actions, clears the fields, takes a code from
    ''' AutoCode as the entry number and sets flagInsert so Submit will insert.
    ''' </summary>
    Private Sub CmdNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNew.Click
        cmdNew.Enabled = False
        cmdUpdate.Enabled = False
        cmdDelete.Enabled = False
        cmdGrid.Enabled = False
        cmdSubmit.Enabled = True
        ClearText()
        txtEntryNo.Text = AutoCode()
        ' Only the first New click while flagDate is False sets the Dated picker to today. After
        ' that, later New clicks keep the date the user last left there.
        If flagDate = False Then
            dtpDated.Value = Today
            flagDate = True
        End If
        flagInsert = True
        cboCategory.Focus()
    End Sub

    Private Sub CmdSubmit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSubmit.Click
        Submit()
    End Sub

    ''' <summary>
    ''' Closes the form and then disposes it.
    ''' </summary>
    Private Sub CmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub CmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        ' Delete only runs when MfgNameDelete is "Y"; otherwise the click does nothing and shows
        ' no message.
        If MfgNameDelete = "Y" Then
            delete()
        End If
    End Sub

    ''' <summary>
    ''' Switches to editing the record already loaded, so Submit will update the row whose Id is in
    ''' txtEntryNo. Without the MfgNameUpdate "Y" permission, a message is shown instead.
    ''' </summary>
    Private Sub CmdUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdate.Click
        If MfgNameUpdate = "Y" Then
            flagInsert = False
            cmdNew.Enabled = False
            cmdUpdate.Enabled = False
            cmdDelete.Enabled = False
            cmdGrid.Enabled = False
            cmdSubmit.Enabled = True
            lblMsg.Text = ""
            cboTittle.Focus()
        Else
            MsgBox("Sorry! You have not right for open this product.", MsgBoxStyle.Critical)
        End If
    End Sub

    ''' <summary>
    ''' Shows the grid and its close and print buttons, then loads it. The form's CancelButton
    ''' becomes cmdClose, so Escape hides the grid instead of triggering cmdExit.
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

    ''' <summary>
    ''' A current-cell change also runs GridClick, so every change of selected cell queries the
    ''' database again.
    ''' </summary>
    Private Sub gridView_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles gridView.CurrentCellChanged
        GridClick()
    End Sub

    ''' <summary>
    ''' Hides the grid panel and gives Escape back to cmdExit.
    ''' </summary>
    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        gridView.Visible = False
        cmdPrint.Visible = False
        cmdClose.Visible = False
        GroupBox2.Visible = False
        Me.CancelButton = cmdExit
    End Sub

    ''' <summary>
    ''' Leaves editing mode by restoring the browse buttons, but only when Submit is enabled. It
    ''' neither clears the fields nor resets flagInsert.
    ''' </summary>
    Private Sub cmdOut2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOut2.Click
        If cmdSubmit.Enabled = True Then
            cmdNew.Enabled = True
            cmdUpdate.Enabled = True
            cmdDelete.Enabled = True
            cmdGrid.Enabled = True
            cmdSubmit.Enabled = False
        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Requeries the Id list each time the combo gets focus, newest Id first, then opens the list.
    ''' </summary>
    Private Sub cboUpdate_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboUpdate.GotFocus
        FillCombo(cboUpdate, conSoft, "select Id from tblEmployee  order by Id desc ", "Id", "")
        cboUpdate.DroppedDown = True
    End Sub

    ''' <summary>
    ''' Choosing an Id loads that employee. Unlike a grid click, this leaves flagInsert unchanged.
    ''' </summary>
    Private Sub cboUpdate_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboUpdate.SelectedIndexChanged
        loadindividual("Select * from tblEmployee where Id='" & SqlText(cboUpdate.Text) & "' ")
    End Sub

    Private Sub cboTittle_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTittle.GotFocus
        cboTittle.DroppedDown = True
    End Sub

    ''' <summary>
    ''' Enter moves forward to the surname and Left moves back to the Dated picker; other keys keep
    ''' their normal behaviour.
    ''' </summary>
    Private Sub cboTittle_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboTittle.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtSurname.Focus()
        ElseIf e.KeyCode = Keys.Left Then
            dtpDated.Focus()
        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' These name KeyDown handlers uppercase their box on Enter or Up and move focus through Title,
    ''' Surname, First, Middle and Father. Enter moves forward and Up moves back.
    ''' </summary>
    Private Sub txtSurname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSurname.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtSurname.Text = UCase(txtSurname.Text)
            txtFirst.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtSurname.Text = UCase(txtSurname.Text)
            cboTittle.Focus()
        Else
            Exit Sub
        End If
    End Sub

    Private Sub txtFirst_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtFirst.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtFirst.Text = UCase(txtFirst.Text)
            txtMiddle.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtFirst.Text = UCase(txtFirst.Text)
            txtSurname.Focus()
        Else
            Exit Sub
        End If
    End Sub

    Private Sub txtMiddle_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtMiddle.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtMiddle.Text = UCase(txtMiddle.Text)
            txtFather.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtMiddle.Text = UCase(txtMiddle.Text)
            txtFirst.Focus()
        Else
            Exit Sub
        End If
    End Sub

    Private Sub cboGender_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboGender.GotFocus
        cboGender.DroppedDown = True
    End Sub

End Class
