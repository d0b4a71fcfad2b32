''' <summary>
''' Classes of the other versions of the program: the staff version's employee screen moves on by
''' Enter, the amount in words that the school version's fee screens store, fee details, health,
''' class subjects, admissions and SMS.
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
    Public Sub FeeDetailsBalanceCountsBlankFeeAsZero()
        NewDatabase()
        Login()
        ' The school version's fee book: the laboratory's schema has none. A fee left blank is stored empty.
        Query("CREATE TABLE tblFeeBook (Dated DATETIME, AdmForm TEXT, AdmFee TEXT, Annual TEXT, Tution TEXT, Pupil TEXT, PoorBoys TEXT, BookStationary TEXT, Bus TEXT, Donation TEXT, Health TEXT, Exam TEXT, [Function] TEXT, Library TEXT, Misc TEXT, Computer TEXT, LateFine TEXT)")
        ' Dated in the text the stand-in stores dates as: the open connection knows no date column of a new table.
        Query("INSERT INTO tblFeeBook (Dated, AdmForm, AdmFee) VALUES ('" & Format(Today, "yyyy-MM-dd HH:mm:ss") & "', '', '500')")
        Dim frm As New Soft.frmFeeDetails
        frm.Show()
        Application.DoEvents()
        frm.cmdBalance.PerformClick()
        Assert.Equal(16L, CLng(Scalar("select count(*) from tblLedger")))
        Assert.Equal(500D, CDec(Scalar("select PaybleAmount from tblLedger where AccountName='Admission Fee'")))
        Assert.Equal("500.00", frm.LnkPaybleAmount.Text)
    End Sub

    <Fact>
    Public Sub HealthFastTrackKeepsNextPupilsStoredHeight()
        NewDatabase()
        Login()
        ' The school version's pupils and entry numbers: the laboratory's schema has neither.
        Query("CREATE TABLE tblAdm (Id TEXT, Candidate TEXT, Class TEXT, Section1 TEXT, RollNo INTEGER, Health TEXT, Height TEXT, Weight TEXT, BloodGroup TEXT, SpecificAilment TEXT)")
        Query("CREATE TABLE tblMarks1 (EntryNo TEXT)")
        Query("INSERT INTO tblAdm VALUES ('A0000001', 'Asha', 'V', 'A', 1, 'Good', '120', '25', 'B+', ''), ('A0000002', 'Ravi', 'V', 'A', 2, 'Good', '130', '28', 'O+', '')")
        Dim frm As New Soft.frmHealth
        frm.Show()
        Application.DoEvents()
        frm.cmdNew.PerformClick()
        frm.cboClass.Text = "V"
        frm.cboSection.Text = "A"
        frm.txtRollNo.Text = "1"
        Press(frm.txtRollNo, Keys.Enter)
        ' Saving roll 1 loads roll 2, which is saved as shown.
        Press(frm.txtSpecificAilment, Keys.Enter)
        Assert.Equal("A0000002", frm.txtAdmNo.Text)
        Press(frm.txtSpecificAilment, Keys.Enter)
        Assert.Equal("130", Scalar("select Height from tblAdm where Id='A0000002'").ToString)
    End Sub

    <Fact>
    Public Sub ClassSubDeleteRecomputesClassTotals()
        NewDatabase()
        Login()
        ' The school version's subjects of a class and its classes: the laboratory's schema has neither.
        Query("CREATE TABLE tblSubject (SL INTEGER, SSL INTEGER, SCode TEXT, Subject TEXT, Prefix TEXT, FA TEXT, FAW TEXT, SA1 TEXT, SA1W TEXT, SA2 TEXT, SA2W TEXT, Classss TEXT, Cal TEXT)")
        Query("CREATE TABLE tblClass (Idd INTEGER, Namee TEXT, TotalMarks TEXT, TotDiv TEXT, NoofSub TEXT, TotDivFA TEXT, TotDivSA TEXT)")
        Query("INSERT INTO tblSubject VALUES (1, 1, 'S1', 'English', 'E', '10', '10', '30', '30', '30', '30', 'V', 'Y'), (2, 2, 'S2', 'Maths', 'M', '10', '10', '30', '30', '30', '30', 'V', 'Y')")
        Query("INSERT INTO tblClass VALUES (1, 'V', '200', '2', '2', '0.8', '1.2')")
        Dim frm As New Soft.frmClassSub
        frm.Show()
        Application.DoEvents()
        ' The form shows the last subject, Maths; deleting it leaves English alone in the class.
        Answers.Enqueue("Yes")
        frm.cmdDelete.PerformClick()
        Dim totals As DataRow = Query("select TotalMarks, NoofSub from tblClass where Namee='V'").Rows(0)
        Assert.Equal("100", totals(0).ToString)
        Assert.Equal("1", totals(1).ToString)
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
        Query("INSERT INTO tblAdm VALUES ('A0000001', 'I', 'A', 1, 'Ann', '98765'), ('A0000002', 'I', 'B', 2, 'Bob', '98766')")
        Dim sms As New Soft.FRMsms
        sms.Show()
        sms.TextBox1.Text = "School is closed tomorrow."
        sms.cmdSMS.PerformClick()
        Assert.Equal("SMS not sent to 2 number(s).", Messages.Last)
        ' A roll number with a class but no section picks that pupil alone.
        sms.cboClass.Text = "I"
        sms.txtRollNo.Text = "2"
        sms.cmdSMS.PerformClick()
        Assert.Equal("SMS not sent to 1 number(s).", Messages.Last)
        Query("CREATE TABLE tblDemandSlip (AdmNo, Candidate, Father, Total, ContactNo, Months)")
        Query("INSERT INTO tblDemandSlip VALUES ('A0000001', 'Ann', 'Tom', '500', '98765', 'April')")
        Dim notice As New Soft.frmFeeNotice
        notice.Show()
        notice.cmdSMS.PerformClick()
        Assert.Contains("SMS not sent to 1 number(s).", Messages)
        Assert.DoesNotContain("Message send successfully", Messages)
    End Sub

    <Fact>
    Public Sub AdmissionWithAnAdmissionNoOfWrongLengthIsNotSaved()
        Dim frm As Soft.frmAdmissionMaster = AdmissionMaster()
        frm.cmdNew.PerformClick()
        frm.txtAdmNo.Text = "A12"
        Admit(frm, "Ann", "1")
        Assert.Contains("Please verify Admission No.", Messages)
        Assert.Equal(0L, CLng(Scalar("select count(*) from tblAdm")))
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
