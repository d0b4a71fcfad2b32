Imports System.IO
Imports Mono.Data.Sqlite

''' <summary>
''' frmInvestigation ("Reporting"), which MDIForm opens at the start: booking an investigation, its
''' results per test kind, finding, printing, completing, paying and deleting it.
''' </summary>
Public Class InvestigationTests

    ''' <summary>
    ''' A fresh database with a company whose year holds today and the tests the jobs book, the login,
    ''' and the Reporting screen that MDIForm opens.
    ''' </summary>
    Private Function Start(Optional ByVal user As String = "ADMIN", Optional ByVal pass As String = "admin") As Soft.frmInvestigation
        ' Each test starts from a new database; the statements gathered below are run on it before
        ' the login.
        Dim folder As String = NewDatabase()
        ' The company's year runs from six months before today to six months after, so today
        ' always falls within it. LAB is a second user of category User. Remark shortcut 1, the
        ' drug names in tblDrugList's columns 1 and 2, and a tblTransfer row whose Days is today's
        ' day of the month with NoOfInv 10 are what the remarks, New Drug and Transfer tests read.
        Dim sql As String = "INSERT INTO tblCompany (FirmId, FirmName, Nature, FYear1, FYear2) VALUES ('1', 'DEMO COMPANY', 'Lab', '" &
            Today.AddMonths(-6).ToString("yyyy-MM-dd") & " 00:00:00', '" & Today.AddMonths(6).ToString("yyyy-MM-dd") & " 00:00:00');" &
            "INSERT INTO tblUserMaster (UserId, UserName, Password, Category) VALUES ('LAB', 'Laboratory', 'lab', 'User');" &
            "INSERT INTO tblUserRight (UserId) VALUES ('LAB');" &
            "INSERT INTO tblRemarks (ShortCut, Remarks) VALUES ('1', 'Fasting sample');" &
            "UPDATE tblDrugList SET ""1"" = 'Amikacin', ""2"" = 'Ampicillin';" &
            "INSERT INTO tblTransfer (Id, Months, Days, NoOfInv) VALUES ('1', '', '" & Today.Day & "', 10);"
        ' There are ten tests, one for each result panel, with Blood Sugar as a plain line; the
        ' index of each also becomes its group and id.
        Dim tests() As String = {"CBC", "Urine", "Stool", "Seminal Fluid", "Culture", "Body Fluid", "PAP", "FNAC", "24 Hrs", "Blood Sugar"}
        For i As Integer = 0 To tests.Length - 1
            ' Test i gets group "Group i", id i, range 70-110 and a charge of 100 plus 10 times i.
            ' That makes CBC 100, Urine 110 and Blood Sugar 190, so the totals of 210 and 300
            ' checked later follow from these.
            sql &= "INSERT INTO tblTestMaster (GroupId, Groupp, TestId, Test, Range, Charge, MMin, MMax) VALUES ('" & i & "', 'Group " & i & "', '" & i & "', '" &
                tests(i) & "', '70-110', " & (100 + i * 10) & ", '70', '110');"
        Next
        BeforeLogin(folder, sql)
        ' The user and password default to the administrator.
        Login(user, pass)
        ' Messages from the login are cleared, so each test sees only its own.
        Messages.Clear()
        ' The screen is the My.Forms instance of the Reporting screen that the main window opened.
        Return Soft.My.MyProject.Forms.frmInvestigation
    End Function

    ''' <summary>Chooses a test in the list as a user does: the list gets the focus, the test is typed, the focus moves on.</summary>
    Private Sub ChooseTest(ByVal frm As Soft.frmInvestigation, ByVal test As String, Optional ByVal fill As String = "No")
        ' The list gets the focus first, so its own focus handling runs before the text changes.
        frm.cboTest.Focus()
        Application.DoEvents()
        ' This queued answer serves the question that choosing a test asks, whether to fill in its
        ' result panel: "No" keeps a plain test line, while "Yes" opens the panel.
        Answers.Enqueue(fill)
        frm.cboTest.Text = test
        ' Moving the focus to txtInvestigation ends the choice, as leaving the list does for a
        ' user.
        frm.txtInvestigation.Focus()
        Application.DoEvents()
    End Sub

    ''' <summary>New, the patient, and each test added with Ok (Add before every test after the first).</summary>
    Private Sub Book(ByVal frm As Soft.frmInvestigation, ByVal patient As String, ByVal ParamArray tests() As String)
        ' The patient and address are set after New, which clears the boxes.
        frm.cmdNew.PerformClick()
        frm.txtPatient.Text = patient
        frm.txtAddress.Text = "main road"
        For i As Integer = 0 To tests.Length - 1
            ' The first test goes on the record that New started, and every later one needs Add
            ' first.
            If i > 0 Then frm.cmdAdd.PerformClick()
            ChooseTest(frm, tests(i))
            frm.cmdOk.PerformClick()
        Next
        Application.DoEvents()
    End Sub

    ''' <summary>New, the patient and a CBC whose result panel is saved and closed, then Ok.</summary>
    Private Sub BookCbc(ByVal frm As Soft.frmInvestigation, ByVal patient As String, Optional ByVal haemoglobin As String = Nothing)
        frm.cmdNew.PerformClick()
        frm.txtPatient.Text = patient
        ' Answering "Yes" opens the CBC panel.
        ChooseTest(frm, "CBC", "Yes")
        If haemoglobin IsNot Nothing Then frm.txtHaemoglobin.Text = haemoglobin
        ' Save writes the panel to tblCBC, Close2 hides it, and Ok then saves the test line.
        frm.cmdSave.PerformClick()
        frm.cmdClose2.PerformClick()
        frm.cmdOk.PerformClick()
    End Sub

    ''' <summary>Clicks the row of the details grid, as a user does.</summary>
    Private Sub ClickRow(ByVal frm As Soft.frmInvestigation, ByVal row As Integer)
        ' CurrentRowIndex selects the row, and OnClick is raised so the grid's click handler reads
        ' that row.
        frm.gridDetails.CurrentRowIndex = row
        Raise(frm.gridDetails, "OnClick")
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub NewAndOkBookAPatientWithTwoTests()
        Dim frm = Start()
        Book(frm, "ravi kumar", "CBC", "Urine")
        Dim master = Query("select * from tblInvestigationMaster")
        Assert.Equal(1, master.Rows.Count)
        ' The patient's name is saved in title case.
        Assert.Equal("Ravi Kumar", master.Rows(0)("Patient"))
        ' The day's first number is A01.
        Assert.Equal("A01", master.Rows(0)("InvNo"))
        Assert.Equal(Today, master.Rows(0)("Dated"))
        ' The total is CBC's 100 plus Urine's 110, giving 210.
        Assert.Equal(210D, master.Rows(0)("Total"))
        ' Items is stored as text.
        Assert.Equal("2", master.Rows(0)("Items"))
        Dim lines = Query("select Test from tblInvestigation where Id=1 order by Sl")
        Assert.Equal({"CBC", "Urine"}, lines.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("Test"))).ToArray())
        ' The details grid shows both lines of the open record.
        Assert.Equal(2, CType(frm.gridDetails.DataSource, DataTable).Rows.Count)
    End Sub

    <Fact>
    Public Sub NewGivesTheNextIdAndTodaysNextNumber()
        Dim frm = Start()
        Book(frm, "first", "CBC")
        frm.cmdNew.PerformClick()
        ' The new Id is one above the last, and the number follows today's A01.
        Assert.Equal("2", frm.txtId.Text)
        Assert.Equal("A02", frm.txtInvNo.Text)
        Assert.Equal("", frm.txtPatient.Text)
        Assert.Equal("Under Process", frm.lblStatus.Text)
        ' After A99 the day's numbers go on with B01.
        Query("update tblInvestigationMaster set InvNo='A99' where Id=1")
        ' Out leaves the entry so that New can start again.
        frm.cmdOut.PerformClick()
        frm.cmdNew.PerformClick()
        Assert.Equal("B01", frm.txtInvNo.Text)
    End Sub

    <Fact>
    Public Sub OkWithoutATestOrChargeSavesNothing()
        Dim frm = Start()
        frm.cmdNew.PerformClick()
        frm.txtPatient.Text = "no test"
        frm.cmdOk.PerformClick()
        ' With no test chosen, Ok writes nothing. count(*) comes back as a Long, hence 0L.
        Assert.Equal(0L, Scalar("select count(*) from tblInvestigationMaster"))
        Assert.Equal(0L, Scalar("select count(*) from tblInvestigation"))
    End Sub

    <Fact>
    Public Sub AddPutsAnotherTestOnTheSameInvestigation()
        Dim frm = Start()
        Book(frm, "ravi", "CBC")
        frm.cmdAdd.PerformClick()
        ' The default "No" keeps Blood Sugar as a plain line whose result is typed in
        ' txtInvestigation.
        ChooseTest(frm, "Blood Sugar")
        frm.txtInvestigation.Text = "150"
        ' Enter in the result box saves the line, just as Ok does.
        Press(frm.txtInvestigation, Keys.Enter)
        Assert.Equal(1L, Scalar("select count(*) from tblInvestigationMaster"))
        Assert.Equal("2", Scalar("select Items from tblInvestigationMaster where Id=1"))
        ' The saved result carries a trailing space.
        Assert.Equal("150 ", Scalar("select Investigation from tblInvestigation where Id=1 and Sl=2"))
        ' Outside the range 70 to 110: the result is highlighted on the report.
        Assert.Equal("Y", Scalar("select Highlight from tblInvestigation where Id=1 and Sl=2"))
    End Sub

    <Fact>
    Public Sub ModifyAndAGridRowChangeOneTestsResult()
        Dim frm = Start()
        Book(frm, "ravi", "Blood Sugar", "Urine")
        ' Modify followed by a row click loads that line for editing.
        frm.cmdModify.PerformClick()
        ClickRow(frm, 0)
        Assert.Equal("Blood Sugar", frm.cboTest.Text)
        frm.txtInvestigation.Text = "95"
        frm.cmdOk.PerformClick()
        Assert.Equal("95", Scalar("select Investigation from tblInvestigation where Id=1 and Sl=1"))
        ' 95 lies within 70 to 110, so Highlight is 'N'.
        Assert.Equal("N", Scalar("select Highlight from tblInvestigation where Id=1 and Sl=1"))
    End Sub

    <Fact>
    Public Sub UpdateEditsTheInvestigationItself()
        Dim frm = Start()
        Book(frm, "ravi", "CBC")
        frm.cmdUpdate.PerformClick()
        ' Update shows Add and disables New while the record is being edited.
        Assert.True(frm.cmdAdd.Visible)
        Assert.False(frm.cmdNew.Enabled)
        frm.txtPatient.Text = "ravi shankar"
        frm.txtAdvance.Text = "40"
        ClickRow(frm, 0)
        frm.cmdOk.PerformClick()
        Assert.Equal("Ravi Shankar", Scalar("select Patient from tblInvestigationMaster where Id=1"))
        ' Payable is the total less the advance: 100 - 40 = 60.
        Assert.Equal(60D, Scalar("select PaybleAmount from tblInvestigationMaster where Id=1"))
    End Sub

    <Fact>
    Public Sub EditLetsAGridRowLoadItsTest()
        Dim frm = Start()
        Book(frm, "ravi", "CBC", "Urine")
        frm.cmdOut.PerformClick()
        ' Edit after Out lets a row click load that line: row 1 is Urine, with its charge of 110.
        frm.cmdEdit.PerformClick()
        ClickRow(frm, 1)
        Assert.Equal("Urine", frm.cboTest.Text)
        ' Only the whole part is compared, so "110" and "110.00" both match.
        Assert.Equal("110", frm.txtCharge.Text.Split("."c)(0))
    End Sub

    <Fact>
    Public Sub OutLeavesTheEntryAndEnablesTheRecordButtons()
        Dim frm = Start()
        Book(frm, "ravi", "CBC")
        frm.cmdOut.PerformClick()
        ' After Out the entry buttons are off and the record buttons are on.
        Assert.False(frm.cmdAdd.Visible)
        Assert.False(frm.cmdOk.Enabled)
        Assert.True(frm.cmdNew.Enabled)
        Assert.True(frm.cmdFirst.Enabled)
    End Sub

    <Fact>
    Public Sub CancelRemovesTheChosenTestAndTheTotalFollows()
        Dim frm = Start()
        Book(frm, "ravi", "CBC", "Urine")
        ' The first Cancel comes before any row is chosen; the line goes only on the second
        ' Cancel, answered "Yes".
        frm.cmdCancel.PerformClick()
        ClickRow(frm, 1)
        Answers.Enqueue("Yes")
        frm.cmdCancel.PerformClick()
        Assert.Equal(1L, Scalar("select count(*) from tblInvestigation where Id=1"))
        ' Total and Items drop to CBC's alone: 210 - 110 = 100, and 1.
        Assert.Equal(100D, Scalar("select Total from tblInvestigationMaster where Id=1"))
        Assert.Equal("1", Scalar("select Items from tblInvestigationMaster where Id=1"))
    End Sub

    <Fact>
    Public Sub DeleteRemovesOneInvestigationAndItsResults()
        Dim frm = Start()
        ' This record from the day before, with Id 9 and number A02, shows that Delete removes
        ' only the open record and not one that shares its number on another day.
        Query("insert into tblInvestigationMaster (DetailsFrom, Id, InvNo, Dated, Patient) values ('Old', 9, 'A02', '" & Format(Today.AddDays(-1), "dd-MMM-yyyy") & "', 'Yesterday')")
        Book(frm, "first", "CBC")
        Book(frm, "second", "CBC")
        Answers.Enqueue("Yes")
        ' Delete acts on the open record, which is the second booking.
        frm.cmdDelete.PerformClick()
        Assert.Contains("Do you want to delete the record ?", Messages)
        Assert.Equal({"First", "Yesterday"}, Query("select Patient from tblInvestigationMaster order by Id").Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))).ToArray())
        Assert.Equal(1L, Scalar("select count(*) from tblInvestigation"))
        ' The screen then shows the record with Id 1.
        Assert.Equal("1", frm.txtId.Text)
    End Sub

    <Fact>
    Public Sub SaveWritesTheCbcAndUrineResults()
        Dim frm = Start()
        frm.cmdNew.PerformClick()
        frm.txtPatient.Text = "ravi"
        ChooseTest(frm, "CBC", "Yes")
        ' Answering "Yes" for CBC opens its panel.
        Assert.True(frm.PanelCBC.Visible)
        frm.txtHaemoglobin.Text = "13.5"
        frm.cmdSave.PerformClick()
        frm.cmdClose2.PerformClick()
        frm.cmdOk.PerformClick()
        frm.cmdAdd.PerformClick()
        ChooseTest(frm, "Urine", "Yes")
        Assert.True(frm.PanelUrine.Visible)
        ' Typing N in the Urine panel's result box gives "Normal".
        Press(frm.txtResult2, Keys.N)
        frm.cmdSave.PerformClick()
        Assert.Equal("13.5", Scalar("select Haemoglobin from tblCBC where Id=1"))
        Assert.Equal("Normal", Scalar("select Result from tblUrineMaster where Id=1"))
        ' Colour is saved as "Straw" although nothing was typed in it.
        Assert.Equal("Straw", Scalar("select Colour from tblUrineMaster where Id=1"))
    End Sub

    <Theory>
    <InlineData("Stool", "txtResult", "tblStoolMaster", "Result")>
    <InlineData("Seminal Fluid", "txtTotalCount", "tblSeminalFluidMaster", "TotalCount")>
    <InlineData("Culture", "txt3", "tblDrugMaster", "3")>
    <InlineData("Body Fluid", "txtProteinBF", "tblBodyFluid", "Protein")>
    <InlineData("PAP", "txtImpressionPAP", "tblPAP", "Impression")>
    <InlineData("FNAC", "txtSite", "tblFNAC", "Site")>
    <InlineData("24 Hrs", "txt24Hrs", "tbl24Hrs", "24Hrs")>
    Public Sub SaveWritesEachKindsResultInItsTable(ByVal test As String, ByVal box As String, ByVal table As String, ByVal column As String)
        Dim frm = Start()
        frm.cmdNew.PerformClick()
        frm.txtPatient.Text = "Ravi Kumar"
        ChooseTest(frm, test, "Yes")
        Assert.True(frm.cmdSave.Visible)
        ' Controls.Find with True searches nested panels, so the box is found by its name whatever
        ' panel holds it.
        frm.Controls.Find(box, True)(0).Text = "Seen"
        frm.cmdSave.PerformClick()
        ' The column is bracketed because names such as 3 and 24Hrs are not plain identifiers.
        Assert.Equal("Seen", Scalar("select [" & column & "] from " & table & " where Id=1"))
        Assert.Equal("Ravi Kumar", Scalar("select Patient from " & table & " where Id=1"))
    End Sub

    <Fact>
    Public Sub CloseHidesTheResultPanel()
        Dim frm = Start()
        frm.cmdNew.PerformClick()
        ChooseTest(frm, "CBC", "Yes")
        frm.cmdClose2.PerformClick()
        Assert.False(frm.PanelCBC.Visible)
        Assert.False(frm.cmdSave.Visible)
        ' Closing the panel also resets the print choice to ALL.
        Assert.Equal("ALL", frm.cboPrint.Text)
    End Sub

    <Fact>
    Public Sub NewDrugListsTheDrugsAndClearsTheResults()
        Dim frm = Start()
        frm.cmdNew.PerformClick()
        ChooseTest(frm, "Culture", "Yes")
        ' A result is set before New Drug so the test can see that New Drug clears it.
        frm.cbo1.Text = "(S)"
        frm.cmdNewDrug.PerformClick()
        ' The boxes take the drug names from columns 1 and 2 of tblDrugList.
        Assert.Equal("Amikacin", frm.txt1.Text)
        Assert.Equal("Ampicillin", frm.txt2.Text)
        Assert.Equal("", frm.cbo1.Text)
    End Sub

    <Fact>
    Public Sub CompletedAndFullPaidMarkTheInvestigation()
        Dim frm = Start()
        Book(frm, "ravi", "CBC")
        frm.cmdComplete.PerformClick()
        frm.cmdFullPaid.PerformClick()
        Assert.Equal("Completed.", Scalar("select Status from tblInvestigationMaster where Id=1"))
        Assert.Equal("Y", Scalar("select FullPaid from tblInvestigationMaster where Id=1"))
        ' A second Full Paid on a record already paid is refused with a message.
        frm.cmdFullPaid.PerformClick()
        Assert.Contains("Full already paid.", Messages)
    End Sub

    <Fact>
    Public Sub FirstPreviousNextAndLastMoveThroughTheInvestigations()
        Dim frm = Start()
        Book(frm, "first", "CBC")
        Book(frm, "second", "CBC")
        Book(frm, "third", "CBC")
        frm.cmdFirst.PerformClick()
        Assert.Equal("First", frm.txtPatient.Text)
        frm.cmdNext.PerformClick()
        Assert.Equal("Second", frm.txtPatient.Text)
        frm.cmdLast.PerformClick()
        Assert.Equal("Third", frm.txtPatient.Text)
        frm.cmdPrev.PerformClick()
        Assert.Equal("Second", frm.txtPatient.Text)
        ' Once the second is deleted, Next and Previous pass over its number.
        Answers.Enqueue("Yes")
        ' Delete acts on the record shown, the second one.
        frm.cmdDelete.PerformClick()
        frm.cmdFirst.PerformClick()
        ' Next from the first record passes over the deleted Id 2 and lands on Id 3.
        frm.cmdNext.PerformClick()
        Assert.Equal("Third", frm.txtPatient.Text)
        frm.cmdPrev.PerformClick()
        Assert.Equal("First", frm.txtPatient.Text)
    End Sub

    <Fact>
    Public Sub SearchFindsAnInvestigationByNumberAndDate()
        Dim frm = Start()
        Book(frm, "first", "CBC")
        Book(frm, "second", "Urine")
        ' Lower-case "a1" is written back as "A01" and found together with the date.
        frm.txtSearch.Text = "a1"
        frm.dtpSearchDate.Value = Today
        frm.cmdSearch.PerformClick()
        Assert.Equal("A01", frm.txtSearch.Text)
        Assert.Equal("First", frm.txtPatient.Text)
        Assert.Equal("CBC", CType(frm.gridDetails.DataSource, DataTable).Rows(0)("Test"))
        ' A number not booked on that date gives the no-record message.
        frm.txtSearch.Text = "A09"
        frm.cmdSearch.PerformClick()
        Assert.Contains("This Ref. No & Date has no Record.", Messages)
    End Sub

    <Fact>
    Public Sub UpdateListLoadsTheNumberOfTheSearchDate()
        Dim frm = Start()
        Book(frm, "first", "CBC")
        ' The first was booked the day before; numbers start again each day, so today's is A01 too.
        Dim yesterday As String = Today.AddDays(-1).ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture)
        Query("update tblInvestigationMaster set Dated=#" & yesterday & "#, Dated2=#" & yesterday & "# where Id=1")
        Book(frm, "second", "Urine")
        Assert.Equal("A01", Scalar("select InvNo from tblInvestigationMaster where Id=2"))
        frm.dtpSearchDate.Value = Today
        ' Raising OnGotFocus makes the list load the numbers of the search date, which is only
        ' today's A01.
        Raise(frm.cboUpdate, "OnGotFocus")
        Assert.Equal(1, frm.cboUpdate.Items.Count)
        ' With no item selected, typing the number loads the record it names: the second booking,
        ' Id 2.
        frm.cboUpdate.SelectedIndex = -1
        frm.cboUpdate.Text = "A01"
        Assert.Equal("2", frm.txtId.Text)
        Assert.Equal("Second", frm.txtPatient.Text)
    End Sub

    <Fact>
    Public Sub TransferCopiesTheInvestigationWhileUnderTheDaysQuota()
        Dim frm = Start()
        Book(frm, "first", "CBC")
        Book(frm, "second", "CBC")
        ' Transfer copies the open record, the second booking, while the day is under the quota
        ' set in tblTransfer.
        frm.cmdTransfer.PerformClick()
        Assert.Equal(2L, Scalar("select count(*) from tblInvestigationMaster where InvNo='A02'"))
        ' The copy is told apart from the original by its null Id.
        Assert.Equal("Second", Scalar("select Patient from tblInvestigationMaster where InvNo='A02' and Id is null"))
    End Sub

    <Fact>
    Public Sub RegisterShowsEveryInvestigationToTheAdministrator()
        Dim frm = Start()
        Book(frm, "first", "CBC")
        Book(frm, "second", "CBC")
        ' The administrator sees the Register button.
        Assert.True(frm.cmdRegister.Visible)
        frm.cmdRegister.PerformClick()
        Assert.True(frm.gridRegister.Visible)
        Assert.Equal(2, CType(frm.gridRegister.DataSource, DataTable).Rows.Count)
        frm.cmdClose.PerformClick()
        Assert.False(frm.gridRegister.Visible)
    End Sub

    <Fact>
    Public Sub RegisterIsNotShownToOtherUsers()
        Dim frm = Start("LAB", "lab")
        ' LAB's category is User, so both register buttons stay hidden.
        Assert.Equal("User", Soft.ModFunction.UserCategory)
        Assert.False(frm.cmdRegister.Visible)
        Assert.False(frm.cmdTodayRegister.Visible)
    End Sub

    <Fact>
    Public Sub TodayRegisterShowsTheDaysInvestigations()
        Dim frm = Start()
        Book(frm, "ravi", "CBC")
        ' A record from the day before that shares the number A01 must not appear in today's
        ' register.
        Query("insert into tblInvestigationMaster (DetailsFrom, Id, InvNo, Dated, Patient) values ('SalesInv', 9, 'A01', '" & Format(Today.AddDays(-1), "dd-MMM-yyyy") & "', 'Yesterday')")
        frm.cmdTodayRegister.PerformClick()
        Dim rows = CType(frm.gridRegister.DataSource, DataTable)
        Assert.Equal(1, rows.Rows.Count)
        Assert.Equal("Ravi", rows.Rows(0)("Patient"))
    End Sub

    <Fact>
    Public Sub PrintShowsThePatientSlipOrTheReceipt()
        Dim frm = Start()
        Book(frm, "first", "CBC")
        Book(frm, "second", "Urine")
        frm.cboPrintCashBook.Text = "Slip"
        ' The text Printed returns names the report files used, so each report is checked by its
        ' file name.
        Dim text = Printed(Sub() frm.CmdPrint.PerformClick())
        Assert.Contains("CryPatSlip.rpt", text)
        Assert.Contains("CryRptSlip.rpt", text)
        ' Only the open record, the second booking, is shown under QryInvestigationMaster.
        Dim master = Shown("QryInvestigationMaster")
        Assert.Equal(1, master.Rows.Count)
        Assert.Equal("Second", master.Rows(0)("Patient"))
        Assert.Equal("Urine", Shown("QryInvestigation").Rows(0)("Test"))
        frm.cboPrintCashBook.Text = "Receipt"
        Assert.Contains("CryCashBook2.rpt", Printed(Sub() frm.CmdPrint.PerformClick()))
    End Sub

    <Fact>
    Public Sub PrintWithCbcChosenShowsThatPatientsCbc()
        Dim frm = Start()
        Book(frm, "other", "CBC")
        BookCbc(frm, "Ravi", "13.5")
        ' With CBC and Preview chosen, only the open patient's CBC is printed, even though another
        ' patient has one.
        frm.cboPrint.Text = "CBC"
        frm.cboPrev.Text = "Preview"
        Dim text = Printed(Sub() frm.cmdPrint2.PerformClick())
        Assert.Contains("CryCBCNew", text)
        Dim cbc = Shown("QryCBC")
        Assert.Equal(1, cbc.Rows.Count)
        Assert.Equal("Ravi", cbc.Rows(0)("Patient"))
        Assert.Equal("13.5", cbc.Rows(0)("Haemoglobin"))
    End Sub

    <Fact>
    Public Sub PrintAllPrintsEveryReportTheInvestigationHas()
        Dim frm = Start()
        ' Group 9 is Blood Sugar's group, and this row gives it a special report.
        Query("insert into tblSplReport (Id, Groupp) values ('1', 'Group 9')")
        BookCbc(frm, "ravi")
        frm.cmdAdd.PerformClick()
        ChooseTest(frm, "Blood Sugar")
        frm.txtInvestigation.Text = "90"
        frm.cmdOk.PerformClick()
        frm.cboPrint.Text = "ALL"
        Dim text = Printed(Sub() frm.cmdPrint2.PerformClick())
        Assert.Contains("CryCBCNew", text)
        ' Blood Sugar's group has a special report of its own, so the general report leaves it out.
        Assert.Contains("CrySpl1_2.rpt", text)
        Assert.DoesNotContain("CryInvestigationNew", text)
        Assert.DoesNotContain("CryUrineNew", text)
    End Sub

    <Fact>
    Public Sub PanelPrintSavesThenPrintsThatKindsReport()
        Dim frm = Start()
        frm.cmdNew.PerformClick()
        frm.txtPatient.Text = "ravi"
        ChooseTest(frm, "Urine", "Yes")
        Press(frm.txtResult2, Keys.N)
        ' The panel's Print saves first and then prints the Urine report, which holds the saved
        ' result.
        Dim text = Printed(Sub() frm.cmdPrint3.PerformClick())
        Assert.Equal("Normal", Scalar("select Result from tblUrineMaster where Id=1"))
        Assert.Contains("CryUrineNew", text)
        Assert.Contains("Normal", text)
    End Sub

    <Fact>
    Public Sub PrintCompletedAndTodayReportPrintEachCompletedOnce()
        Dim frm = Start()
        Book(frm, "first", "Blood Sugar")
        frm.cmdComplete.PerformClick()
        Book(frm, "second", "Blood Sugar")
        Dim text = Printed(Sub() frm.cmdPrintTodayReport.PerformClick())
        ' Splitting on the report name counts how often it occurs: once, for the one completed
        ' record.
        Assert.Equal(1, text.Split(New String() {"CryInvestigationNew"}, StringSplitOptions.None).Length - 1)
        ' The printed record is marked Print 'Y', and the one not yet completed stays 'N'.
        Assert.Equal("Y", Scalar("select Print from tblInvestigationMaster where Id=1"))
        Assert.Equal("N", Scalar("select Print from tblInvestigationMaster where Id=2"))
        ' The open record stays the one the screen shows.
        Assert.Equal("2", frm.txtId.Text)
        frm.cmdComplete.PerformClick()
        frm.cmdFirst.PerformClick()
        ' The completed report prints only completed records not yet printed: the second, not the
        ' first.
        text = Printed(Sub() frm.cmdPrintCompletedReport.PerformClick())
        Assert.Contains("Second", text)
        Assert.DoesNotContain("First", text)
        Assert.Equal("Y", Scalar("select Print from tblInvestigationMaster where Id=2"))
        ' The screen stays on the record it showed before printing.
        Assert.Equal("1", frm.txtId.Text)
    End Sub

    <Fact>
    Public Sub ChartAndInvalupPrintTheirReports()
        Dim frm = Start()
        Book(frm, "ravi", "CBC", "Urine")
        ' The chart lists the tests and the Invalup report shows the patient.
        Dim chart = Printed(Sub() frm.cmdChart.PerformClick())
        Assert.Contains("CryChart.rpt", chart)
        Assert.Contains("Urine", chart)
        Dim invalup = Printed(Sub() frm.cmdInvalup.PerformClick())
        Assert.Contains("CryInvalup.rpt", invalup)
        Assert.Contains("Ravi", invalup)
    End Sub

    <Fact>
    Public Sub UpdateButtonRewritesThePatientEverywhere()
        Dim frm = Start()
        BookCbc(frm, "ravi")
        frm.txtPatient.Text = "Ravi Shankar"
        ' Ticking chkDr puts "Dr." before the doctor's name.
        frm.chkDr.Checked = True
        frm.cboDoctor.Text = "Mehta"
        frm.cmdRptUpdate.PerformClick()
        Assert.Equal("Ravi Shankar", Scalar("select Patient from tblInvestigationMaster where Id=1"))
        Assert.Equal("Dr.Mehta", Scalar("select Doctor from tblInvestigationMaster where Id=1"))
        ' The new name also reaches the CBC result row.
        Assert.Equal("Ravi Shankar", Scalar("select Patient from tblCBC where Id=1"))
    End Sub

    <Fact>
    Public Sub UpdateRemarksWritesTheRemarkOnTheGroupsTests()
        Dim frm = Start()
        Book(frm, "ravi", "CBC", "Urine")
        frm.txtRemarks.Text = "Repeat after a week"
        ' Group 1 is Urine's group, so the remark goes on the Urine line.
        frm.cboGroupRemarks.Text = "Group 1"
        frm.cmdUpdateRemarks.PerformClick()
        ' The remark is stored in the TestId column of that line.
        Assert.Equal("Repeat after a week", Scalar("select TestId from tblInvestigation where Id=1 and Test='Urine'"))
        Assert.Equal("Remarks Update Success.", frm.lblMsg.Text)
    End Sub

    <Fact>
    Public Sub RemarksKeysFillAndSaveTheRemark()
        Dim frm = Start()
        Book(frm, "ravi", "CBC")
        ' NumPad1 with the character '1' is the shortcut for remark 1.
        TypeKey(frm.txtRemarks, Keys.NumPad1, "1"c)
        Assert.Equal("Fasting sample", frm.txtRemarks.Text)
        ' Enter saves txtRemarks to the Remarks column.
        Press(frm.txtRemarks, Keys.Enter)
        Assert.Equal("Fasting sample", Scalar("select Remarks from tblInvestigationMaster where Id=1"))
        ' The second remarks box writes its own text to R2, the third to R3.
        frm.txtRemarks2.Text = "Second line"
        Press(frm.txtRemarks2, Keys.Enter)
        Assert.Equal("Second line", Scalar("select R2 from tblInvestigationMaster where Id=1"))
        frm.txtRemarks3.Text = "Third line"
        Press(frm.txtRemarks3, Keys.Enter)
        Assert.Equal("Third line", Scalar("select R3 from tblInvestigationMaster where Id=1"))
        ' A top-row digit loads the remark without typing the digit too.
        For Each box As TextBox In {frm.txtRemarks1, frm.txtRemarks2, frm.txtRemarks3}
            TypeKey(box, Keys.D1, "1"c)
            Assert.Equal("Fasting sample", box.Text)
        Next
    End Sub

    ''' <summary>A key typed in the box as the window system sends it: the key down, then its character.</summary>
    Private Sub TypeKey(ByVal box As Control, ByVal key As Keys, ByVal ch As Char)
        ' WndProc is protected, so it is called through reflection; the messages then take the
        ' same path real keys take.
        Dim wndProc = GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        ' &H100 is WM_KEYDOWN carrying the key code, which the KeyDown handling sees first.
        wndProc.Invoke(box, New Object() {Message.Create(box.Handle, &H100, New IntPtr(key), IntPtr.Zero)})
        ' &H102 is WM_CHAR carrying the character, which KeyPress sees after the key down.
        wndProc.Invoke(box, New Object() {Message.Create(box.Handle, &H102, New IntPtr(AscW(ch)), IntPtr.Zero)})
        ' DoEvents lets anything the handlers posted run before the box is checked.
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub AdvanceAndLessKeysWorkOutThePayableAmount()
        Dim frm = Start()
        Book(frm, "ravi", "CBC")
        frm.txtAdvance.Text = "30"
        frm.txtAdvance.Focus()
        ' Enter in Advance moves the focus to Less.
        Press(frm.txtAdvance, Keys.Enter)
        Assert.True(frm.txtLess.Focused)
        frm.txtLess.Text = "20"
        Press(frm.txtLess, Keys.Enter)
        ' Payable is 100 - 30 - 20 = 50.
        Assert.Equal(50D, Scalar("select PaybleAmount from tblInvestigationMaster where Id=1"))
        Assert.Equal(20D, Scalar("select Less from tblInvestigationMaster where Id=1"))
    End Sub

    <Theory>
    <InlineData("Seminal Fluid", "txtExamAfter,txtQuantity,txtColour,txtConsistency2,txtOdour,cboReaction3,txtTotalCount,txtMotility,txtAetive,txtSluggish,txtDead,txtWbc,txtOthersSF")>
    <InlineData("Urine", "txtQuantity2,cboColour,cboConsistency,txtSpGravity,cboSadiments,cboReaction,cboSugar,cboAlbumen,cboPhosphates,cboAcetoneBodies,cboBileSalt,cboBilePigment,cboUrobilinogen,txtErythocytes,txtPusCells,txtEpith,cboCellular,cboGranular,cboHyaline,txtOthers4,cboCrystals,cboHCG")>
    Public Sub EnterMovesThroughAResultPanel(ByVal test As String, ByVal order As String)
        Dim frm = Start()
        frm.cmdNew.PerformClick()
        ChooseTest(frm, test, "Yes")
        ' Each name in the order string is looked up among the nested controls.
        Dim boxes = order.Split(","c).Select(Function(n) frm.Controls.Find(n, True)(0)).ToArray()
        ' EnterWalk takes the boxes in the panel's order, first to last.
        EnterWalk(boxes)
        ' Enter on the last box saves the panel, giving one row for Id 1.
        Press(boxes(boxes.Length - 1), Keys.Enter)
        Assert.Equal(1L, Scalar("select count(*) from " & If(test = "Urine", "tblUrineMaster", "tblSeminalFluidMaster") & " where Id=1"))
    End Sub

    <Fact>
    Public Sub ExitClosesTheScreen()
        Dim frm = Start()
        frm.cmdExit.PerformClick()
        ' Exit closes the screen and disposes it.
        Assert.True(frm.IsDisposed)
    End Sub

    <Fact>
    Public Sub AClickOnTheEmptyGridAndThenThePatientBoxLeavesTheScreenOpen()
        Dim frm = Start()
        ' At the start the grid has no DataSource; after New it has one without rows.
        MouseClick(frm.gridDetails)
        MouseClick(frm.txtPatient)
        frm.cmdNew.PerformClick()
        MouseClick(frm.gridDetails)
        MouseClick(frm.txtPatient)
        ' After the clicks on the empty grid, the patient box still gets the focus.
        Assert.True(frm.txtPatient.Focused)
        ' With rows the grid takes the click as before.
        Book(frm, "ravi", "CBC")
        MouseClick(frm.gridDetails)
        ' Once it has rows, a click leaves the focus inside the grid.
        Assert.True(frm.gridDetails.ContainsFocus)
    End Sub

    <Fact>
    Public Sub NewLeavesNoAdvanceOfTheInvestigationBefore()
        Dim frm = Start()
        Book(frm, "first", "CBC")
        frm.txtAdvance.Text = "100"
        frm.txtAdvance.Focus()
        Press(frm.txtAdvance, Keys.Enter)
        frm.txtLess.Text = "50"
        Press(frm.txtLess, Keys.Enter)
        Book(frm, "second", "Urine", "Blood Sugar")
        ' The second record starts with no advance, so payable is 110 + 190 = 300.
        Assert.Equal(0D, Scalar("select Advance from tblInvestigationMaster where Id=2"))
        Assert.Equal(300D, Scalar("select PaybleAmount from tblInvestigationMaster where Id=2"))
    End Sub
End Class
