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
End Class
