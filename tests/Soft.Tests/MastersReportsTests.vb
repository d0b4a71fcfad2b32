''' <summary>
''' The masters and registers MDIForm's menus open: Test Master, Remarks,
''' Drugs List, Account Master, General Master, Phone Master, Letter Pad, Spl Report, Pending Report,
''' Outstanding and Ledger, each started from its menu as a user does; and the report screens of
''' other versions (daily sales) that nothing opens, opened directly.
''' </summary>
Public Class MastersReportsTests

    ''' <summary>Picks an entry of a list the screen fills when the list gets the focus.</summary>
    Private Sub Pick(ByVal combo As ComboBox, ByVal text As String)
        ' The screen fills the list only when it gets the focus, so focus and DoEvents come first.
        ' Without them FindStringExact searches an empty list and returns -1, and SelectedIndex -1
        ' leaves nothing picked.
        combo.Focus()
        Application.DoEvents()
        combo.SelectedIndex = combo.FindStringExact(text)
        Application.DoEvents()
    End Sub

    ''' <summary>Takes a right from the administrator before he logs in (MDIForm reads the rights at its start).</summary>
    Private Sub Refuse(ByVal folder As String, ByVal right As String)
        ' The right is a column of tblUserRight, and 'N' turns it off for ADMIN alone.
        BeforeLogin(folder, "update tblUserRight set " & right & "='N' where UserId='ADMIN'")
    End Sub

    <Fact>
    Public Sub TestMasterAddsFindsChangesAndDeletesATest()
        NewDatabase()
        Login()
        ' Seeds one name of the group Group (GroupId 1) and one of the group Sub Group (GroupId
        ' 4), the two lists the test master offers.
        Query("insert into tblGeneralMaster (Id, Name, GroupId, Groupp) values ('G00001', 'Haematology', '1', 'Group')")
        Query("insert into tblGeneralMaster (Id, Name, GroupId, Groupp) values ('G00002', 'Blood Count', '4', 'Sub Group')")
        Mdi.mnuTest.PerformClick()
        Dim frm = Soft.My.MyProject.Forms.frmTestMaster
        frm.cmdNew.PerformClick()
        frm.txtTest.Text = "Haemoglobin"
        frm.txtRange.Text = "12-16 g/dl"
        frm.txtCharge.Text = "80"
        ' The sub group is picked before the group, and the saved row must still carry the sub
        ' group's id G00002 and its name.
        Pick(frm.cboSubGroup, "Blood Count")
        Pick(frm.cboGroup, "Haematology")
        frm.cmdSubmit.PerformClick()
        Dim row = Query("select SubGroupId, SubGroup from tblTestMaster where Test='Haemoglobin'").Rows(0)
        Assert.Equal("G00002", row("SubGroupId"))
        Assert.Equal("Blood Count", row("SubGroup"))
        frm.cmdNew.PerformClick()
        frm.txtTest.Text = "Bilirubin"
        frm.cmdSubmit.PerformClick()
        ' Ids follow save order with five digits: T00001 for the first test, then T00002.
        Assert.Equal("T00001", Query("select TestId from tblTestMaster where Test='Haemoglobin'").Rows(0)(0))
        Assert.Equal("T00002", Query("select TestId from tblTestMaster where Test='Bilirubin'").Rows(0)(0))
        ' The group is not picked again after New, yet the second test still gets G00001, the
        ' group picked for the first.
        Assert.Equal("G00001", Query("select GroupId from tblTestMaster where Test='Bilirubin'").Rows(0)(0))

        ' Picking a name in cboUpdate loads that test, so its id is in txtId before Update is
        ' clicked.
        Pick(frm.cboUpdate, "Haemoglobin")
        Assert.Equal("T00001", frm.txtId.Text)
        frm.cmdUpdate.PerformClick()
        frm.txtCharge.Text = "95"
        frm.cmdSubmit.PerformClick()
        Assert.Equal("Update Successfully.", frm.lblMsg.Text)
        ' The charge changes from 80 to 95 on the same id, with no new row.
        Assert.Equal(95D, CDec(Query("select Charge from tblTestMaster where TestId='T00001'").Rows(0)(0)))
        frm.cmdUpdate.PerformClick()
        ' Renaming to a name another test already has is refused with a message, and that name
        ' still has only one row.
        frm.txtTest.Text = "Bilirubin"
        frm.cmdSubmit.PerformClick()
        Assert.Contains("Name is already exists.", Messages)
        Assert.Equal(1, Query("select * from tblTestMaster where Test='Bilirubin'").Rows.Count)
        frm.cmdOut2.PerformClick()

        ' Queues Yes for the confirmation the delete asks. Only T00001 goes, and T00002 stays.
        Answers.Enqueue("Yes")
        frm.cmdDelete.PerformClick()
        Assert.Equal(0, Query("select * from tblTestMaster where TestId='T00001'").Rows.Count)
        Assert.Equal(1, Query("select * from tblTestMaster").Rows.Count)
    End Sub

    <Fact>
    Public Sub TestMasterRefusesDeleteWithoutTheRight()
        ' With ProductDelete off, saving still works, but the delete is refused and the row stays.
        Refuse(NewDatabase(), "ProductDelete")
        Login()
        Mdi.mnuTest.PerformClick()
        Dim frm = Soft.My.MyProject.Forms.frmTestMaster
        frm.cmdNew.PerformClick()
        frm.txtTest.Text = "Haemoglobin"
        frm.cmdSubmit.PerformClick()
        frm.cmdDelete.PerformClick()
        Assert.Contains("Sorry! You have not right for use this function.", Messages)
        Assert.Equal(1, Query("select * from tblTestMaster").Rows.Count)
    End Sub

    <Fact>
    Public Sub RemarksAddsChangesAndDeletesARemark()
        NewDatabase()
        Login()
        Mdi.RemarksToolStripMenuItem.PerformClick()
        Dim frm = Soft.My.MyProject.Forms.frmRemarks
        frm.cmdNew.PerformClick()
        frm.txtRemarks.Text = "Normal study."
        frm.cmdSubmit.PerformClick()
        ' A new remark gets serial R1, and its shortcut is 1, the number of that serial.
        Dim row = Query("select SlNo, ShortCut, Remarks from tblRemarks").Rows(0)
        Assert.Equal("R1", row("SlNo"))
        Assert.Equal("1", row("ShortCut"))
        Assert.Equal("Normal study.", row("Remarks"))

        ' Remarks are picked by their serial, not by their text.
        Pick(frm.cboUpdate, "R1")
        frm.cmdUpdate.PerformClick()
        frm.txtRemarks.Text = "Within normal limits."
        frm.cmdSubmit.PerformClick()
        Assert.Equal("Within normal limits.", Query("select Remarks from tblRemarks where SlNo='R1'").Rows(0)(0))

        ' After the confirmed delete the table is empty, so the rows inserted next are the only
        ' ones.
        Answers.Enqueue("Yes")
        frm.cmdDelete.PerformClick()
        Assert.Equal(0, Query("select * from tblRemarks").Rows.Count)

        ' With ten remarks the next serial is R11, and Enter again after the save adds no row.
        For i As Integer = 1 To 10
            ' Inserts R1 to R10 directly. Sorted as text, R9 would be the highest of them.
            Query("insert into tblRemarks (SlNo, ShortCut, Remarks) values ('R" & i & "', '" & i & "', 'Remark " & i & "')")
        Next
        frm.cmdNew.PerformClick()
        ' R11, not R10, shows that the next serial is counted from the numbers and not from the
        ' text order.
        Assert.Equal("R11", frm.txtSlNo.Text)
        frm.txtRemarks.Text = "Repeat after a week."
        ' Enter in txtFive saves. The second Enter must not save a copy, so the count is 10 plus
        ' 1.
        Press(frm.txtFive, Keys.Enter)
        Press(frm.txtFive, Keys.Enter)
        Assert.Equal(11, Query("select * from tblRemarks").Rows.Count)
        Assert.Equal("Repeat after a week.", Query("select Remarks from tblRemarks where SlNo='R11'").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub DrugsListSavesItsLines()
        NewDatabase()
        Login()
        Mdi.DrugsListToolStripMenuItem.PerformClick()
        Dim frm = Soft.My.MyProject.Forms.frmDrugLIst
        ' Only two of the numbered boxes are filled, and each box is saved to the tblDrugList
        ' column named by its own number.
        frm.txt1.Text = "Amoxicillin"
        frm.txt26.Text = "Cefixime"
        frm.cmdSave.PerformClick()
        Assert.Equal("Update succesfully.", frm.lblMsg.Text)
        Dim row = Query("select * from tblDrugList").Rows(0)
        Assert.Equal("Amoxicillin", row("1"))
        Assert.Equal("Cefixime", row("26"))
    End Sub

    <Fact>
    Public Sub AccountMasterAddsAnAccountWithItsDuesChangesAndDeletesIt()
        NewDatabase()
        Login()
        Mdi.mnuAccountMaster.PerformClick()
        Dim frm = Soft.My.MyProject.Forms.frmAccountMaster
        frm.cmdNew.PerformClick()
        ' A name typed in lower case is saved in title case, and an account with no group chosen
        ' gets Sundry Creditor.
        frm.txtName.Text = "ram traders"
        frm.txtAddress1.Text = "Agra"
        frm.cmdSubmit.PerformClick()
        Dim row = Query("select AccountNo, AccountName, Groupp, DeleteMode from tblAccountMaster").Rows(0)
        Assert.Equal("A00001", row("AccountNo"))
        Assert.Equal("Ram Traders", row("AccountName"))
        Assert.Equal("Sundry Creditor", row("Groupp"))

        ' cmdAdd starts a dues entry for the account just saved, and cmdOk stores it.
        frm.cmdAdd.PerformClick()
        frm.txtInvNo.Text = "b-101"
        frm.txtCrAmt.Text = "500"
        frm.cmdOk.PerformClick()
        ' The first dues id is D00001. DetailsFrom marks the entry as made on this screen, and the
        ' invoice number is upper-cased, so b-101 becomes B-101.
        Dim due = Query("select DuesId, DetailsFrom, InvoiceNo, CrAmount, FullPaid from tblDuesMaster where AccountNo='A00001'").Rows(0)
        Assert.Equal("D00001", due("DuesId"))
        Assert.Equal("Account", due("DetailsFrom"))
        Assert.Equal("B-101", due("InvoiceNo"))
        Assert.Equal(500D, CDec(due("CrAmount")))
        ' A changed date is saved to the entry loaded from the dues list.
        frm.gridDues.Focus()
        ' Focus, then OnClick, as a mouse click does; this loads the dues row into the entry boxes
        ' before Modify.
        Raise(frm.gridDues, "OnClick")
        frm.cmdModify.PerformClick()
        frm.dtpDated.Value = New Date(2026, 11, 15)
        frm.cmdOk.PerformClick()
        Assert.Equal(New Date(2026, 11, 15), CDate(Scalar("select Dated from tblDuesMaster where DuesId='D00001'")))
        Assert.Equal("Update Successfully.", frm.lblMsg.Text)
        ' An entry that is not found is not reported as updated.
        frm.cmdModify.PerformClick()
        ' With b-102 the modified entry matches no saved dues row.
        frm.txtInvNo.Text = "b-102"
        frm.cmdOk.PerformClick()
        Assert.Contains("This Dues is not found, nothing is updated.", Messages)
        Assert.Equal("", frm.lblMsg.Text)
        ' Putting b-101 back lets the same Modify find its row and report success.
        frm.txtInvNo.Text = "b-101"
        frm.cmdOk.PerformClick()
        Assert.Equal("Update Successfully.", frm.lblMsg.Text)
        ' An amount that is no number shows the error when its box is left.
        Dim shown As Integer = Messages.Count
        ' 5..0 has two decimal points, so it cannot be read as a number.
        frm.txtCrAmt.Text = "5..0"
        Raise(frm.txtCrAmt, "OnLostFocus")
        Assert.Equal(shown + 1, Messages.Count)

        ' The account is picked by its title-cased name, as saved.
        Pick(frm.cboUpdate, "Ram Traders")
        frm.cmdUpdate.PerformClick()
        frm.txtAddress1.Text = "Station Road, Agra"
        frm.txtContact1.Text = "9837000000"
        frm.cmdSubmit.PerformClick()
        Assert.Equal("Station Road, Agra", Query("select Address1 from tblAccountMaster where AccountNo='A00001'").Rows(0)(0))
        Assert.Equal("9837000000", Query("select ContactNo1 from tblAccountMaster where AccountNo='A00001'").Rows(0)(0))
        ' Enter on the browsed account, with Submit disabled, saves nothing.
        frm.txtAddress1.Text = "Mathura"
        Press(frm.txtAddress1, Keys.Enter)
        Assert.Equal("Station Road, Agra", Query("select Address1 from tblAccountMaster where AccountNo='A00001'").Rows(0)(0))
        ' A click on the account's row in the list loads the account again.
        frm.cmdGrid.PerformClick()
        frm.gridView.Focus()
        Raise(frm.gridView, "OnClick")
        Assert.Equal("A00001", frm.txtNo.Text)
        Assert.Equal("Station Road, Agra", frm.txtAddress1.Text)
        frm.cmdClose.PerformClick()

        ' The account delete removes the row from tblAccountMaster outright rather than marking
        ' it.
        Answers.Enqueue("Yes")
        frm.cmdDelete.PerformClick()
        Assert.Equal(0, Query("select * from tblAccountMaster").Rows.Count)
    End Sub

    <Fact>
    Public Sub AccountMasterIsRefusedWithoutTheAccountRight()
        ' Without the Account right the menu shows the refusal, and no frmAccountMaster is left
        ' open.
        Refuse(NewDatabase(), "Account")
        Login()
        Mdi.mnuAccountMaster.PerformClick()
        Assert.Contains("Sorry! You have not right for open this product.", Messages)
        Assert.False(Application.OpenForms.OfType(Of Soft.frmAccountMaster)().Any())
    End Sub

    <Fact>
    Public Sub GeneralMasterAddsChangesAndDeletesAName()
        NewDatabase()
        Login()
        Mdi.mnuGeneralMaster.PerformClick()
        Dim frm = Soft.My.MyProject.Forms.frmGeneralMaster
        frm.cmdNew.PerformClick()
        frm.txtName.Text = "haematology"
        ' Typing the group's text is enough: Group is saved with GroupId 1, the same pairing the
        ' test master's seed rows use.
        frm.cboGroup.Text = "Group"
        frm.cmdSubmit.PerformClick()
        Dim row = Query("select Id, Name, Groupp, GroupId from tblGeneralMaster").Rows(0)
        Assert.Equal("G00001", row("Id"))
        Assert.Equal("Haematology", row("Name"))
        Assert.Equal("1", row("GroupId"))

        Pick(frm.cboUpdate, "Haematology")
        frm.cmdUpdate.PerformClick()
        ' A rename keeps the id G00001 and title-cases the new name.
        frm.txtName.Text = "biochemistry"
        frm.cmdSubmit.PerformClick()
        Assert.Equal("Biochemistry", Query("select Name from tblGeneralMaster where Id='G00001'").Rows(0)(0))

        frm.cmdNew.PerformClick()
        ' Delete after New and cmdOut2 still removes G00001, the only name there is.
        frm.cmdOut2.PerformClick()
        Answers.Enqueue("Yes")
        frm.cmdDelete.PerformClick()
        Assert.Equal(0, Query("select * from tblGeneralMaster").Rows.Count)
    End Sub

    <Fact>
    Public Sub GeneralMasterIsRefusedWithoutTheMfgNameRight()
        ' General Master depends on the MfgName right, and cmdGeneral on MDIForm is refused just
        ' as its menu is.
        Refuse(NewDatabase(), "MfgName")
        Login()
        Mdi.cmdGeneral.PerformClick()
        Assert.Contains("Sorry! You have not right for open this product.", Messages)
    End Sub

    <Fact>
    Public Sub PhoneMasterAddsChangesAndDeletesANumber()
        NewDatabase()
        Login()
        Mdi.mnuPhone.PerformClick()
        Dim frm = Soft.My.MyProject.Forms.frmPhone
        frm.cmdNew.PerformClick()
        frm.txtName.Text = "Dr. Sharma"
        frm.txtPh1.Text = "0562-123456"
        frm.cmdSubmit.PerformClick()
        Dim row = Query("select PhoneId, Name, Ph1 from tblPhoneMaster").Rows(0)
        ' Phone ids have seven digits, as in P0000001, and names are upper-cased rather than
        ' title-cased.
        Assert.Equal("P0000001", row("PhoneId"))
        Assert.Equal("DR. SHARMA", row("Name"))

        ' The entry is picked by its upper-cased name.
        Pick(frm.cboUpdate, "DR. SHARMA")
        frm.cmdUpdate.PerformClick()
        frm.txtPh2.Text = "9837000000"
        frm.cmdSubmit.PerformClick()
        Assert.Equal("9837000000", Query("select Ph2 from tblPhoneMaster where PhoneId='P0000001'").Rows(0)(0))

        ' After New, picking an existing name and saving changes that entry. The count stays 1,
        ' and Ph3 lands on P0000001.
        frm.cmdNew.PerformClick()
        Pick(frm.cboUpdate, "DR. SHARMA")
        frm.txtPh3.Text = "9837111111"
        frm.cmdSubmit.PerformClick()
        Assert.Equal(1, Query("select * from tblPhoneMaster").Rows.Count)
        Assert.Equal("9837111111", Query("select Ph3 from tblPhoneMaster where PhoneId='P0000001'").Rows(0)(0))

        Answers.Enqueue("Yes")
        frm.cmdDelete.PerformClick()
        Assert.Equal(0, Query("select * from tblPhoneMaster").Rows.Count)
    End Sub

    <Fact>
    Public Sub LetterPadSavesAndPrintsEnglishAndHindiLetters()
        NewDatabase()
        Login()
        Query("insert into tblCompany (FirmId, FirmName) values ('F00001', 'City Lab')")
        Mdi.ToolStripMenuItem2.PerformClick()
        Dim frm = Soft.My.MyProject.Forms.frmLetter
        frm.cmdNew.PerformClick()
        frm.txtLetterTo.Text = "the manager, state bank"
        frm.txtMatter.Text = "Please open an account."
        frm.cmdSubmit.PerformClick()
        ' The language defaults to English, LetterTo is title-cased, and the first id is L00001.
        Dim row = Query("select LetterId, Languagee, LetterTo, DeleteMode from tblLetter").Rows(0)
        Assert.Equal("L00001", row("LetterId"))
        Assert.Equal("English", row("Languagee"))
        Assert.Equal("The Manager, State Bank", row("LetterTo"))

        ' The report file named in the printed text follows the letter's language, and the
        ' letter's matter appears in it.
        Dim text = Printed(Sub() frm.CmdPrintLetter.PerformClick())
        Assert.Contains("CryLetterEng.rpt", text)
        Assert.Contains("Please open an account.", text)
        ' The first row given to the report is the letter just saved.
        Assert.Equal("L00001", Shown("QryLetter").Rows(0)("LetterId"))

        frm.cmdNew.PerformClick()
        frm.cboLanguage.Text = "Hindi"
        frm.txtLetterTo.Text = "Pradhan"
        frm.txtMatter.Text = "Namaste"
        frm.cmdSubmit.PerformClick()
        ' The Hindi letter prints through its own report file, and its rows start with L00002.
        Assert.Contains("CryLetterHindi.rpt", Printed(Sub() frm.CmdPrintLetter.PerformClick()))
        Assert.Equal("L00002", Shown("QryLetter").Rows(0)("LetterId"))

        Answers.Enqueue("Yes")
        frm.cmdDelete.PerformClick()
        ' Deleting a letter only sets DeleteMode to Y, and the row stays in tblLetter.
        Assert.Equal("Y", Query("select DeleteMode from tblLetter where LetterId='L00002'").Rows(0)(0))
        frm.cmdGrid.PerformClick()
        ' Ordering by name reloads the list without the marked letter, so only L00001 remains.
        frm.rdoOrdeyByName.Checked = True
        Assert.Equal(1, CType(frm.gridView.DataSource, DataTable).Rows.Count)
    End Sub

    <Fact>
    Public Sub SplReportAddsChangesAndDeletesAHeader()
        NewDatabase()
        Login()
        Query("insert into tblGeneralMaster (Id, Name, GroupId, Groupp) values ('G00001', 'Haematology', '1', 'Group')")
        Mdi.mnuSplReport.PerformClick()
        Dim frm = Soft.My.MyProject.Forms.frmSplReport
        frm.cmdNew.PerformClick()
        ' The group is looked up by name in tblGeneralMaster, and the header is saved title-cased.
        frm.cboGroup.Text = "Haematology"
        frm.txtName.Text = "haematology report"
        frm.cmdSubmit.PerformClick()
        Assert.Equal("Haematology Report", Query("select Header from tblSplReport where Groupp='Haematology'").Rows(0)(0))

        frm.cmdNew.PerformClick()
        ' Serology is in no table, so the save is refused with a message.
        frm.cboGroup.Text = "Serology"
        frm.cmdSubmit.PerformClick()
        Assert.Contains("This Name is not found.", Messages)
        ' The next name exists but is filed under Doctor with GroupId 2. No header is saved for
        ' it, so only names of the group Group are taken.
        Query("insert into tblGeneralMaster (Id, Name, GroupId, Groupp) values ('G00002', 'Dr. Rao', '2', 'Doctor')")
        frm.cboGroup.Text = "Dr. Rao"
        frm.cmdSubmit.PerformClick()
        Assert.Equal(0, Query("select * from tblSplReport where Groupp='Dr. Rao'").Rows.Count)
        frm.cmdOut2.PerformClick()
        ' The screen is closed and then opened afresh from the menu, so the next pick works on a
        ' freshly loaded form.
        frm.cmdExit.PerformClick()

        Mdi.mnuSplReport.PerformClick()
        frm = Soft.My.MyProject.Forms.frmSplReport
        ' Picking the group loads its header, and Enter in txtName saves the change without a
        ' Submit click.
        Pick(frm.cboUpdate, "Haematology")
        frm.txtName.Text = "blood report"
        Press(frm.txtName, Keys.Enter)
        Assert.Equal("Blood Report", Query("select Header from tblSplReport where Groupp='Haematology'").Rows(0)(0))

        Answers.Enqueue("Yes")
        frm.cmdDelete.PerformClick()
        ' The header is removed outright, leaving tblSplReport empty.
        Assert.Equal(0, Query("select * from tblSplReport").Rows.Count)
    End Sub

    <Fact>
    Public Sub PendingReportListsTheReportsNotYetPrinted()
        NewDatabase()
        Login()
        ' Print N marks a report not yet printed. The Y row must stay off the list.
        Query("insert into tblInvestigationMaster (Id, InvNo, Dated, Patient, Print) values (1, '1', '2026-12-14', 'Asha', 'N')")
        Query("insert into tblInvestigationMaster (Id, InvNo, Dated, Patient, Print) values (2, '2', '2026-12-14', 'Ravi', 'Y')")
        Mdi.PendingReportToolStripMenuItem.PerformClick()
        Dim frm = Soft.My.MyProject.Forms.frmPendingReport
        Dim rows = CType(frm.gridView.DataSource, DataTable)
        Assert.Equal(1, rows.Rows.Count)
        Assert.Equal("Asha", rows.Rows(0)("Patient"))
    End Sub

    ''' <summary>A creditor with two bills, 100 and 80, and 120 paid.</summary>
    Private Sub Creditor()
        Query("insert into tblCompany (FirmId, FirmName) values ('F00001', 'City Lab')")
        Query("insert into tblAccountMaster (AccountNo, AccountName, Groupp, Address1) values ('A00001', 'Ram Traders', 'Sundry Creditor', 'Agra')")
        Query("insert into tblAccountMaster (AccountNo, AccountName, Groupp, Address1) values ('A00002', 'Shyam Agency', 'Sundry Creditor', 'Agra')")
        ' Two bills of the first creditor, 100 and then 80, with the older one dated first.
        Query("insert into tblDuesMaster (DuesId, AccountNo, AccountName, InvoiceNo, Dated, DrAmount, CrAmount) values ('D00001', 'A00001', 'Ram Traders', 'B1', '2026-11-01', 0, 100)")
        Query("insert into tblDuesMaster (DuesId, AccountNo, AccountName, InvoiceNo, Dated, DrAmount, CrAmount) values ('D00002', 'A00001', 'Ram Traders', 'B2', '2026-11-20', 0, 80)")
        ' The second creditor's only bill is 40, with no payment against it.
        Query("insert into tblDuesMaster (DuesId, AccountNo, AccountName, InvoiceNo, Dated, DrAmount, CrAmount) values ('D00003', 'A00002', 'Shyam Agency', 'S1', '2026-11-05', 0, 40)")
        ' The payment of 120 sits in DrAmount, while the bills carry their amounts in CrAmount.
        Query("insert into tblCashBook (RNo, Date1, AccountNo, AccountName, Category, PaymentMode, DrAmount, CrAmount) values ('R1', '2026-12-01', 'A00001', 'Ram Traders', 'Payment', 'Cash', 120, 0)")
    End Sub

    <Fact>
    Public Sub OutstandingShowsAndPrintsWhatIsOwedToAllAndToOneParty()
        NewDatabase()
        Login()
        Creditor()
        Mdi.mnuOutstanding.PerformClick()
        Dim frm = Soft.My.MyProject.Forms.frmOutstanding
        ' With the screen's default choices, cmdBalance lists the open bills of every creditor.
        frm.cmdBalance.PerformClick()
        Dim rows = CType(frm.gridPur.DataSource, DataTable)
        Assert.Equal(2, rows.Rows.Count)
        ' The 120 paid settles the older bill B1 (100) in full and 20 of B2. So B1 drops out, B2
        ' shows 20 paid and 60 left, S1 stays at 40, and the total is 60 + 40 = 100.00.
        Assert.Equal("B2", rows.Rows(0)("InvNo"))
        Assert.Equal(20D, CDec(rows.Rows(0)("DrAmount")))
        Assert.Equal(60D, CDec(rows.Rows(0)("CurrBalance")))
        Assert.Equal("S1", rows.Rows(1)("InvNo"))
        Assert.Equal("100.00", frm.LnkBalance.Text)

        ' Account wise narrows the list to one party: only S1, with a balance of 40.00.
        frm.rdoAccountWise.Checked = True
        Pick(frm.cboAccountName, "Shyam Agency")
        frm.cmdBalance.PerformClick()
        rows = CType(frm.gridPur.DataSource, DataTable)
        Assert.Equal(1, rows.Rows.Count)
        Assert.Equal("Shyam Agency", rows.Rows(0)("AccountName"))
        Assert.Equal("40.00", frm.LnkBalance.Text)
        ' With one account chosen the party report file is used, and the rows given to it start
        ' with S1.
        Dim text = Printed(Sub() frm.cmdPrint.PerformClick())
        Assert.Contains("CryOutstandingParty.rpt", text)
        Assert.Equal("S1", Shown("QryOutstanding").Rows(0)("InvNo"))
        ' A payment with paise leaves the balance with its paise.
        Query("insert into tblCashBook (RNo, Date1, AccountNo, AccountName, Category, PaymentMode, DrAmount, CrAmount) values ('R2', '2026-12-02', 'A00002', 'Shyam Agency', 'Payment', 'Cash', 10.5, 0)")
        ' 40 − 10.50 = 29.50. The paise are kept, not rounded.
        frm.cmdBalance.PerformClick()
        Assert.Equal("29.50", frm.LnkBalance.Text)
        ' The sales choice (hidden on the screen) lists a debtor's open bills under his name.
        Query("insert into tblAccountMaster (AccountNo, AccountName, Groupp) values ('A00003', 'Asha Clinic', 'Sundry Debtor')")
        Query("insert into tblDuesMaster (DuesId, AccountNo, AccountName, InvoiceNo, Dated, DrAmount, CrAmount) values ('D00004', 'A00003', 'Asha Clinic', 'I1', '2026-11-03', 70, 0)")
        ' The all-parties run (hidden too) counts each party's own receipts against its bills.
        Query("insert into tblCashBook (RNo, Date1, AccountNo, AccountName, Category, PaymentMode, DrAmount, CrAmount, AgainstInvNo) values ('R3', '2026-12-03', 'A00003', 'Asha Clinic', 'Receipt', 'Cash', 0, 30, 'I1')")
        frm.rdoAll.Checked = True
        frm.rdoAllAccount.Checked = True
        frm.cmdBalance.PerformClick()
        ' The all-parties run leaves its results in tblLedger. The debtor's bill I1 of 70, less
        ' the receipt of 30 made against it, leaves 40.
        Assert.Equal(40D, CDec(Scalar("select CurrBalance from tblLedger where InvNo='I1'")))
        frm.rdoAccountWise.Checked = True
        frm.rdoSales.Checked = True
        Pick(frm.cboAccountName, "Asha Clinic")
        frm.cmdBalance.PerformClick()
        ' With the sales choice the debtor's bills go to GridLegder instead of gridPur.
        rows = CType(frm.GridLegder.DataSource, DataTable)
        Assert.Equal(1, rows.Rows.Count)
        Assert.Equal("Asha Clinic", rows.Rows(0)("AccountName"))
    End Sub

    <Fact>
    Public Sub LedgerShowsAndPrintsAPartysEntriesForThePeriod()
        NewDatabase()
        Login()
        Creditor()
        Mdi.mnuLedger.PerformClick()
        Dim frm = Soft.My.MyProject.Forms.frmLedger2
        frm.dtpFrom.Value = New Date(2026, 11, 10)
        frm.dtpTo.Value = New Date(2026, 12, 31)
        Pick(frm.cboAcName, "Ram Traders")
        ' B1 falls before the start of the period, so it is folded into the opening row .Op as 100
        ' Cr. B2 (80) and R1 (120 paid) fall inside, and 100 + 80 − 120 = 60.00 Cr.
        frm.cmdGo.PerformClick()
        Dim rows = CType(frm.gridLedger.DataSource, DataTable)
        Assert.Equal(3, rows.Rows.Count)
        Assert.Equal(".Op", rows.Rows(0)("InvNo"))
        Assert.Equal(100D, CDec(rows.Rows(0)("CrAmount")))
        Assert.Equal("B2", rows.Rows(1)("InvNo"))
        Assert.Equal("R1", rows.Rows(2)("InvNo"))
        Assert.Equal("60.00 Cr", frm.LnkBalance.Text)
        Dim text = Printed(Sub() frm.cmdPrint.PerformClick())
        Assert.Contains("CryLedger2.rpt", text)
        ' The rows given to the ledger report are the same three shown on the screen.
        Assert.Equal(3, Shown("QryLedger").Rows.Count)
        ' Amounts with paise are added as they are.
        Query("insert into tblCashBook (RNo, Date1, AccountNo, AccountName, Category, PaymentMode, DrAmount, CrAmount) values ('R2', '2026-12-02', 'A00001', 'Ram Traders', 'Payment', 'Cash', 10.5, 0)")
        frm.cmdGo.PerformClick()
        ' 60 − 10.50 = 49.50 Cr, with the half rupee kept.
        Assert.Equal("49.50 Cr", frm.LnkBalance.Text)
        ' A receipt numbered as a bill: each keeps its own running balance.
        Query("insert into tblCashBook (RNo, Date1, AccountNo, AccountName, Category, PaymentMode, DrAmount, CrAmount) values ('B2', '2026-12-05', 'A00001', 'Ram Traders', 'Payment', 'Cash', 9.5, 0)")
        frm.cmdGo.PerformClick()
        rows = CType(frm.gridLedger.DataSource, DataTable)
        ' The rows are now .Op, B2, R1, R2 and the new B2. The first B2 keeps 100 + 80 = 180, and
        ' the last stands at 49.50 − 9.50 = 40.
        Assert.Equal(180D, CDec(rows.Rows(1)("Balance")))
        Assert.Equal(40D, CDec(rows.Rows(4)("Balance")))
    End Sub

    <Fact>
    Public Sub DailySalesScreensOpenOnToday()
        NewDatabase()
        Login()
        ' The restaurant version's sales table: the laboratory's schema has none.
        Query("CREATE TABLE tblFoodSales (InvNo TEXT, Dated DATETIME, Amount CURRENCY, VatAmt CURRENCY, Total CURRENCY)")
        Dim products As New Soft.frmDailyProductSales
        products.Show()
        ' Each screen's date picker starts on today's date when shown.
        Assert.Equal(Today, products.DtpDate1.Value.Date)
        Dim summary As New Soft.frmDailySaleSummary
        summary.Show()
        Assert.Equal(Today, summary.dtpDate2.Value.Date)
        ' A run over the empty sales table must raise no message.
        summary.cmdClick.PerformClick()
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub AClickOnAccountMastersEmptyDuesGridDoesNothing()
        NewDatabase()
        Login()
        Mdi.mnuAccountMaster.PerformClick()
        Dim frm = Soft.My.MyProject.Forms.frmAccountMaster
        ' A click gives the grid the focus, then its Click.
        frm.gridDues.Focus()
        Raise(frm.gridDues, "OnClick")
        ' No dues row exists, so the click loads nothing, and the invoice box stays empty.
        Assert.Equal("", frm.txtInvNo.Text)
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub AClickOnAnEmptyListDoesNothing()
        NewDatabase()
        Login()
        ' A mouse click on the list, then the focus goes elsewhere.
        Dim click = Sub(grid As DataGrid, other As Control)
                        ' Each grid below is empty in a new database, so both the click handlers
                        ' and the handlers for leaving the grid run with no current row.
                        MouseClick(grid)
                        other.Focus()
                        Application.DoEvents()
                    End Sub
        Mdi.mnuStock.PerformClick()
        ' The stock grid is clicked as soon as its screen opens, with no list button first.
        click(Soft.My.MyProject.Forms.FrmStock.gridStock, Soft.My.MyProject.Forms.FrmStock.cmdExit)
        Mdi.mnuGeneralMaster.PerformClick()
        ' cmdGrid shows the list before the click, and cmdClose then takes the focus.
        Soft.My.MyProject.Forms.frmGeneralMaster.cmdGrid.PerformClick()
        click(Soft.My.MyProject.Forms.frmGeneralMaster.gridView, Soft.My.MyProject.Forms.frmGeneralMaster.cmdClose)
        Mdi.mnuPhone.PerformClick()
        Soft.My.MyProject.Forms.frmPhone.cmdGrid.PerformClick()
        click(Soft.My.MyProject.Forms.frmPhone.gridView, Soft.My.MyProject.Forms.frmPhone.cmdClose)
        Mdi.mnuAccountMaster.PerformClick()
        Soft.My.MyProject.Forms.frmAccountMaster.cmdGrid.PerformClick()
        click(Soft.My.MyProject.Forms.frmAccountMaster.gridView, Soft.My.MyProject.Forms.frmAccountMaster.cmdClose)
        Mdi.mnuProductMaster.PerformClick()
        Soft.My.MyProject.Forms.frmProduct.cmdGrid.PerformClick()
        click(Soft.My.MyProject.Forms.frmProduct.gridView, Soft.My.MyProject.Forms.frmProduct.cmdClose)
        Mdi.mnuSalesAndProfitRegister.PerformClick()
        ' The register grid is clicked both before and after a run with cmdClick, and each time it
        ' has no rows.
        click(Soft.My.MyProject.Forms.frmDailySaleProfit.gridRegister, Soft.My.MyProject.Forms.frmDailySaleProfit.cmdClick)
        Soft.My.MyProject.Forms.frmDailySaleProfit.cmdClick.PerformClick()
        click(Soft.My.MyProject.Forms.frmDailySaleProfit.gridRegister, Soft.My.MyProject.Forms.frmDailySaleProfit.cmdExit)
        ' Marking every user as deleted leaves the user list empty too, since the administrator
        ' would otherwise be listed.
        Query("update tblUserMaster set DeleteMode='Y'")
        Mdi.mnuUserMaster.PerformClick()
        Soft.My.MyProject.Forms.frmUser.cmdGrid.PerformClick()
        click(Soft.My.MyProject.Forms.frmUser.gridView, Soft.My.MyProject.Forms.frmUser.cmdClose)
        ' None of the clicks on the empty lists may raise a message.
        Assert.Empty(Messages)
    End Sub

End Class
