''' <summary>
''' Classes of the other versions of the program: the staff version's employee screen moves on by
''' Enter, and the amount in words that the school version's fee screens store.
''' </summary>
Public Class OtherVersionsTests

    <Fact>
    Public Sub EmployeeMasterEnterMovesFieldByField()
        NewDatabase()
        Login()
        ' The staff version's table: the laboratory's schema has none, and the screen reads it on load.
        Query("CREATE TABLE tblEmployee (Id TEXT)")
        Dim frm As New Soft.frmEmployeeMaster
        frm.Show()
        Application.DoEvents()
        Dim walks()() As Control = {
            New Control() {frm.txtCaste, frm.txtPAN, frm.txtSTDCode, frm.txtLandLine},
            New Control() {frm.txtHandicapped, frm.txtPayScale, frm.txtBasicPay, frm.txtDA, frm.txtCourse, frm.txtSalaryMode,
                frm.txtPFNumber, frm.dtpJDate, frm.txtDDegree, frm.txtPGDegree, frm.txtUGDegree, frm.txtOtherQualification,
                frm.txtAreaOfSpecialization, frm.txtTeacherExperience, frm.txtTotalWorkExperience, frm.txtResearchExperience,
                frm.txtBankAcNo, frm.txtBankName, frm.txtBranchName, frm.txtIFSCCode, frm.txtNationalPublications, frm.txtPatents,
                frm.txtNoOfPGProjects, frm.txtNoOfDStudents, frm.txtIPublications, frm.txtMinorityIndicator, frm.txtFYTeacher,
                frm.txtFYCSTeacher, frm.txtFYCS, frm.txtWorkWithAICTE, frm.txtAppliedToAICTE, frm.txtHRA, frm.txtOtherAllowances}}
        For Each walk As Control() In walks
            EnterWalk(walk)
        Next
        Assert.True(frm.Panel2.Visible)
    End Sub

    <Theory>
    <InlineData("100", "ONE HUNDRED")>
    <InlineData("1250.00", "ONE THOUSAND TWO HUNDRED AND FIFTY")>
    <InlineData("45017", "FORTY FIVE THOUSAND AND SEVENTEEN")>
    <InlineData("250000", "TWO LAKH FIFTY THOUSAND")>
    <InlineData("0.00", "ZERO")>
    Public Sub NumToWordNewSpellsPayAmountIntoInwords(ByVal amount As String, ByVal words As String)
        Soft.ModFunction.PayAmount = amount
        Soft.ModFunction.NumToWordNew()
        Assert.Equal(words, Soft.ModFunction.Inwords)
    End Sub

    <Fact>
    Public Sub AdmissionSavesAndUpdatesNamesWithApostrophes()
        Dim frm As Soft.frmAdmissionMaster = AdmissionMaster()
        frm.cmdNew.PerformClick()
        frm.txtAddress1.Text = "St. Mary's Road"
        Admit(frm, "Ann O'Neil", "1")
        Query("INSERT INTO tblMarks1 (Id) VALUES ('A0000001')")
        frm.cmdUpdate.PerformClick()
        frm.txtCandidate.Text = "Ann D'Souza"
        frm.cmdSubmit.PerformClick()
        Assert.Equal("Ann D'Souza", Scalar("select Candidate from tblAdm where Id='A0000001'"))
        Assert.Equal("St. Mary's Road", Scalar("select Address1 from tblAdm where Id='A0000001'"))
        Assert.Equal("Ann D'Souza", Scalar("select Name from tblFeeStatus where AdmNo='A0000001'"))
        Assert.Equal("Ann D'Souza", Scalar("select Name1 from tblMarks1 where Id='A0000001'"))
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub SecondAdmissionGetsItsFeeStatus()
        Dim frm As Soft.frmAdmissionMaster = AdmissionMaster()
        frm.cmdNew.PerformClick()
        Admit(frm, "Ann", "1")
        frm.cmdNew.PerformClick()
        Admit(frm, "Bob", "2")
        Assert.Empty(Messages)
        Assert.Equal("E0000002", Scalar("select Id from tblFeeStatus where AdmNo='A0000002'"))
    End Sub

    <Fact>
    Public Sub SmsToANumberNotTenDigitsIsNotReportedSent()
        NewDatabase()
        Login()
        ' Five digits: the program opens no gateway address for such a number.
        Query("CREATE TABLE tblAdm (Id, Class, Section1, RollNo, Candidate, Contact1)")
        Query("INSERT INTO tblAdm VALUES ('A0000001', 'I', 'A', 1, 'Ann', '98765')")
        Dim sms As New Soft.FRMsms
        sms.Show()
        sms.TextBox1.Text = "School is closed tomorrow."
        sms.cmdSMS.PerformClick()
        Query("CREATE TABLE tblDemandSlip (AdmNo, Candidate, Father, Total, ContactNo, Months)")
        Query("INSERT INTO tblDemandSlip VALUES ('A0000001', 'Ann', 'Tom', '500', '98765', 'April')")
        Dim notice As New Soft.frmFeeNotice
        notice.Show()
        notice.cmdSMS.PerformClick()
        Assert.Contains("SMS not sent to 1 number(s).", Messages)
        Assert.DoesNotContain("Message send successfully", Messages)
    End Sub

    ''' <summary>The school version's admission screen on its own tables, which the laboratory's schema lacks.</summary>
    Private Function AdmissionMaster() As Soft.frmAdmissionMaster
        NewDatabase()
        Login()
        Query("CREATE TABLE tblAdm (UserIdNew, UserIdUpdate, Id, Dated, Candidate, Father, Mother, DOB, Gender, Class, Section1, RollNo INTEGER, Address1, Address2, Contact1, Contact2, " &
              "Continuee, Rebate, Bus, Category, FatherOccup, MotherOccup, Religion, Caste, ACardNo, BPLNo, Age, BSAdmNo, SecurityMoney, Status, Result)")
        Query("CREATE TABLE tblFeeStatus (Id, AdmNo, Name, Class, S, Roll, Annual, Apr1, May1, Jun1, Jul1, Aug1, Sep1, Oct1, Nov1, Dec1, Jan1, Feb1, Mar1, Ex1, Ex2, Ex3, PaidPrev, Status, Continuee)")
        Query("CREATE TABLE tblFeeStructure (Class, Annual, Tution, Exam)")
        For n As Integer = 1 To 6
            Query("CREATE TABLE tblMarks" & n & " (Id, Name" & n & ", Class" & n & ", Sec" & n & ", Roll" & n & ")")
        Next
        Dim frm As New Soft.frmAdmissionMaster
        frm.Show()
        Return frm
    End Function

    ''' <summary>Fills the name, class I, section A and the roll number of a new admission, then submits it.</summary>
    Private Sub Admit(ByVal frm As Soft.frmAdmissionMaster, ByVal name As String, ByVal roll As String)
        frm.txtCandidate.Text = name
        frm.cboClass.Text = "I"
        frm.cboSection.Text = "A"
        frm.txtRollNo.Text = roll
        frm.cmdSubmit.PerformClick()
    End Sub
End Class
