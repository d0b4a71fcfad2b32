Imports System.IO

''' <summary>
''' MDIForm's database menu (Tools) and its own load and timers, run as a user runs them from the
''' login: Backup, the automatic backup, Repair, Restore, Backup Email, Delete All Data, Recycle Bin,
''' Updation, Control Room, Close Year, Financial Year, Log Off, Update Now, Close All, Scrolling,
''' Turn off, Update, Transfer, and the time-over window.
''' </summary>
Public Class DatabaseMenuTests

    ''' <summary>
    ''' Backup, Repair, Restore and Close Year copy the database beside the program, so the fresh
    ''' database goes there; the drive folders (C:/MyDBFolder/BackUp under Mono) go to the fresh
    ''' folder, made the current one.
    ''' </summary>
    Private Function StartBesideProgram(Optional ByVal year As String = "") As String
        ' NewDatabase returns the fresh folder, and every copy below is made from the DbPath.txt,
        ' User.txt and Soft.Accdb in it.
        Dim folder As String = NewDatabase()
        Dim here As String = Application.StartupPath
        ' The two text files are copied only when the program folder lacks them, so copies left
        ' there earlier stay as they are. The database, by contrast, is always overwritten (the
        ' True on the next copy), so each test starts from the fresh one.
        For Each f As String In {"DbPath.txt", "User.txt"}
            If Not File.Exists(Path.Combine(here, f)) Then File.Copy(Path.Combine(folder, f), Path.Combine(here, f))
        Next
        File.Copy(Path.Combine(folder, "Soft.Accdb"), Path.Combine(here, "Soft.Accdb"), True)
        ' With a year, a second copy sits beside the first under the year's name. For example,
        ' year "2324" gives "Soft 2324.Accdb", the file the login with that year code opens.
        If year <> "" Then File.Copy(Path.Combine(folder, "Soft.Accdb"), Path.Combine(here, "Soft " & year & ".Accdb"), True)
        ' Deleting and recreating BackUp empties it, so BackupFiles and the backup checks see only
        ' the files this test makes.
        If Directory.Exists(Path.Combine(here, "BackUp")) Then Directory.Delete(Path.Combine(here, "BackUp"), True)
        Directory.CreateDirectory(Path.Combine(here, "BackUp"))
        ' Both modules' program-path fields point at the folder holding the copies just made, so
        ' the login that follows works on these files.
        Soft.ModConnectivity.apppath = here
        Soft.ModFunction.appath = here
        ' This comes after the copies, which use full paths, and before the login, so anything the
        ' program writes to a relative path from its start onwards lands inside the fresh folder.
        Environment.CurrentDirectory = folder
        ' The year is passed on, so with no year the login uses the plain Soft.Accdb. The folder
        ' is returned for tests that look for the drive folders under it.
        Login("ADMIN", "admin", year)
        Return folder
    End Function

    ''' <summary>Waits, keeping the window's messages moving, until the condition holds or 10 seconds pass.</summary>
    Private Sub WaitFor(ByVal condition As Func(Of Boolean))
        ' The deadline is fixed once, ten seconds from the start. A condition still false by then
        ' just ends the wait and leaves the next assertion to fail.
        Dim until As Date = Now.AddSeconds(10)
        ' The condition is checked before each pause, so one that already holds returns without
        ' pumping any messages.
        Do Until condition() OrElse Now > until
            ' DoEvents lets Windows Forms timers such as TimerBackup and Timer1 tick on this
            ' thread. The 20 ms sleep keeps the loop from spinning between checks.
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub

    ''' <summary>When a modal window of type T opens, runs the action on it (the test's hand on a dialog).</summary>
    Private Sub WhenShown(Of T As Form)(ByVal action As Action(Of T))
        ' The timer is armed before the test clicks the button that opens the dialog, because that
        ' click does not return until the dialog closes. Its ticks are run by the dialog's own
        ' message loop, and that is how the action reaches the window.
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   ' A window counts only when it is of type T and both modal and
                                   ' visible. A hidden or modeless instance is passed over, and
                                   ' the timer keeps polling.
                                   Dim frm As T = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(f) f.Modal AndAlso f.Visible)
                                   If frm Is Nothing Then Return
                                   ' The timer is stopped before the action, so a tick arriving
                                   ' while the action runs cannot run it a second time.
                                   timer.Stop()
                                   action(frm)
                               End Sub
        timer.Start()
    End Sub

    ''' <summary>A file beside Soft.exe.</summary>
    Private Function Beside(ByVal file As String) As String
        ' The folder is the one holding the assembly that defines MDIForm, so Mail.exe and
        ' Update.exe are found beside Soft.exe whatever the current directory is.
        Return Path.Combine(Path.GetDirectoryName(GetType(Soft.MDIForm).Assembly.Location), file)
    End Function

    ''' <summary>The stand-in mail server on the port, writing each mail it takes into the folder.</summary>
    Private Function MailServer(ByVal port As Integer, ByVal mailFolder As String) As Process
        ' Mail.exe runs under mono with the port and folder as arguments, each path quoted in case
        ' it holds spaces. Standard output is redirected so a test can read the server's first
        ' line before sending.
        Return Process.Start(New ProcessStartInfo("mono", """" & Beside("Mail.exe") & """ " & port & " """ & mailFolder & """") With {.UseShellExecute = False, .RedirectStandardOutput = True})
    End Function

    Private Function BackupFiles() As String()
        ' The pattern needs "Soft " with a space, so the plain Soft.Accdb in the program folder is
        ' never counted as a backup.
        Return Directory.GetFiles(Path.Combine(Application.StartupPath, "BackUp"), "Soft *.Accdb")
    End Function

    <Fact>
    Public Sub BackupCopiesTheDatabaseThreeTimesAndRecordsIt()
        Dim folder As String = StartBesideProgram()
        ' The menu click runs the backup before it returns, so its row and files can be checked
        ' straight after.
        Mdi.mnuBackup.PerformClick()
        Dim name As String = Query("select BackupName from tblBackup").Rows(0).Item(0).ToString
        ' The name is "Soft " followed by the day, a three-letter month and a two-digit year, then
        ' hours and minutes joined by a dash.
        Assert.Matches("^Soft \d\d-[A-Z][a-z][a-z]-\d\d \d\d-\d\d$", name)
        ' Three copies are expected: one in the program's BackUp folder and one each in the C: and
        ' D: folders, which sit inside the fresh folder here.
        Assert.True(File.Exists(Path.Combine(Application.StartupPath, "BackUp", name & ".Accdb")))
        Assert.True(File.Exists(Path.Combine(folder, "C:", "MyDBFolder", "BackUp", name & ".Accdb")))
        Assert.True(File.Exists(Path.Combine(folder, "D:", "MyDBFolder", "BackUp", name & ".Accdb")))
        ' The recorded time must fall within the last minute.
        Assert.InRange(CDate(Scalar("select BackupDateTime from tblBackup")), Now.AddMinutes(-1), Now)
        ' A backup that works shows no message box.
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub AutomaticBackupReplacesTheOldestBackupWhenDue()
        Dim folder As String = StartBesideProgram()
        ' The wait below looks for a row with this same name, so the timer's later backup is
        ' expected to be named just as this one is.
        Mdi.mnuBackup.PerformClick()
        ' The first backup is made an old one: its files and row carry an old name and time.
        Dim name As String = Query("select BackupName from tblBackup").Rows(0).Item(0).ToString
        ' This is a name in the backup format that stands for an earlier backup.
        Dim old As String = "Soft 01-Jan-20 10-00"
        ' All three copies are renamed, so the removal of the old backup can be checked in the
        ' folders afterwards.
        For Each dir As String In {Path.Combine(Application.StartupPath, "BackUp"), Path.Combine(folder, "C:", "MyDBFolder", "BackUp"), Path.Combine(folder, "D:", "MyDBFolder", "BackUp")}
            File.Move(Path.Combine(dir, name & ".Accdb"), Path.Combine(dir, old & ".Accdb"))
        Next
        ' The row is given the old name and an earlier time to match the renamed files, which
        ' makes it the oldest backup on record.
        Query("update tblBackup set BackupName='" & old & "', BackupDateTime=#01/01/2020 10:00:00#")
        ' A 10 ms interval makes the backup timer fire at once. The wait ends when a row carrying
        ' the first backup's name appears again.
        Mdi.TimerBackup.Interval = 10
        WaitFor(Function() CInt(Scalar("select count(*) from tblBackup where BackupName='" & name & "'")) = 1)
        ' The interval is made long again so the timer does not keep backing up during the
        ' assertions.
        Mdi.TimerBackup.Interval = 10000
        ' The old row and the old files are gone while the new file exists, so the timer replaced
        ' the oldest backup rather than adding a second.
        Assert.Equal(0, CInt(Scalar("select count(*) from tblBackup where BackupName='" & old & "'")))
        Assert.False(File.Exists(Path.Combine(Application.StartupPath, "BackUp", old & ".Accdb")))
        Assert.False(File.Exists(Path.Combine(folder, "C:", "MyDBFolder", "BackUp", old & ".Accdb")))
        Assert.True(File.Exists(Path.Combine(Application.StartupPath, "BackUp", name & ".Accdb")))
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub RepairCompactsTheDatabaseAndKeepsItsRows()
        StartBesideProgram()
        ' A row added before the repair shows that the compacted database still holds its data.
        Query("insert into tblPhoneMaster(PhoneId, Name) values('P0000001', 'Lab')")
        Mdi.mnuRepairDatabase.PerformClick()
        Assert.Contains("Repair successfully.", Messages)
        ' The repair leaves its working copy, RpSoft.mdb, in the BackUp folder.
        Assert.True(File.Exists(Path.Combine(Application.StartupPath, "BackUp", "RpSoft.mdb")))
        Assert.Equal("Lab", Scalar("select Name from tblPhoneMaster"))
        ' A repair that fails (the BackUp folder is gone) says so and leaves the database open.
        Directory.Delete(Path.Combine(Application.StartupPath, "BackUp"), True)
        ' Messages is cleared so the checks below see only what the failing repair shows.
        Messages.Clear()
        Mdi.mnuRepairDatabase.PerformClick()
        Assert.DoesNotContain("Repair successfully.", Messages)
        ' After the failure the shared connection must be open again, so later queries still work.
        Assert.Equal(ConnectionState.Open, Soft.ModConnectivity.conSoft.State)
    End Sub

    <Fact>
    Public Sub RestoreCopiesTheChosenBackupOverTheDatabase()
        StartBesideProgram()
        ' The backup is taken before the row is inserted, so restoring it must leave
        ' tblPhoneMaster empty.
        Mdi.mnuBackup.PerformClick()
        Query("insert into tblPhoneMaster(PhoneId, Name) values('P0000001', 'After backup')")
        Mdi.mnuRestore.PerformClick()
        ' My.Forms gives the same default instance the menu showed.
        Dim frm As Soft.frmRestore = Soft.My.MyProject.Forms.frmRestore
        ' Exactly one backup is listed: the one just made.
        Assert.Equal(1, frm.lstBackup.Items.Count)
        frm.lstBackup.SelectedIndex = 0
        frm.cmdRestore.PerformClick()
        Assert.Equal("Restore successfully.", frm.lblMsg.Text)
        ' A count of zero shows that the backup replaced the database and that the connection now
        ' reads the restored copy.
        Assert.Equal(0, CInt(Scalar("select count(*) from tblPhoneMaster")))
    End Sub

    <Fact>
    Public Sub BackupEmailMailsTheBackupAttached()
        Dim folder As String = StartBesideProgram()
        Dim mailFolder As String = Path.Combine(folder, "Mail")
        File.WriteAllLines(Path.Combine(Application.StartupPath, "Mail.txt"), {"127.0.0.1", "2526", "lab@localhost", "company@localhost"})
        Dim server As Process = MailServer(2526, mailFolder)
        Try
            ' The server's first output line is read as the sign that it is listening; sending
            ' before that could find no one on the port.
            server.StandardOutput.ReadLine()
            Mdi.mnuBackupEmail.PerformClick()
            Dim frm As Soft.frmBackupEmail = Soft.My.MyProject.Forms.frmBackupEmail
            frm.cmdSend.PerformClick()
            Assert.Equal("Backup mailed successfully.", frm.lblMsg.Text)
            ' The mail file can appear after the send returns, so the test waits for it.
            WaitFor(Function() Directory.Exists(mailFolder) AndAlso Directory.GetFiles(mailFolder).Length > 0)
            ' Single fails unless the send made exactly one backup, and that file's name must be
            ' the attachment's name in the mail.
            Dim name As String = Path.GetFileName(BackupFiles().Single())
            Dim mail As String = File.ReadAllText(Directory.GetFiles(mailFolder)(0))
            Assert.Contains("To: company@localhost", mail)
            Assert.Contains("filename=""" & name & """", mail)
        Finally
            ' The server is killed in Finally so that a failed assertion does not leave it holding
            ' the port.
            server.Kill()
        End Try
    End Sub

    <Fact>
    Public Sub BackupEmailSentAgainAfterAFailedSendMailsTheBackup()
        Dim folder As String = StartBesideProgram()
        Dim mailFolder As String = Path.Combine(folder, "Mail")
        File.WriteAllLines(Path.Combine(Application.StartupPath, "Mail.txt"), {"127.0.0.1", "2527", "lab@localhost", "company@localhost"})
        Mdi.mnuBackupEmail.PerformClick()
        Dim frm As Soft.frmBackupEmail = Soft.My.MyProject.Forms.frmBackupEmail
        ' Nothing listens on 2527 yet, so this first send fails and shows exactly one message.
        frm.cmdSend.PerformClick()
        Assert.Equal(1, Messages.Count)
        Dim server As Process = MailServer(2527, mailFolder)
        Try
            server.StandardOutput.ReadLine()
            ' The same form, sent again once the server is up, must succeed, so the failed send
            ' left nothing behind that stops the next one.
            frm.cmdSend.PerformClick()
            Assert.Equal("Backup mailed successfully.", frm.lblMsg.Text)
            WaitFor(Function() Directory.Exists(mailFolder) AndAlso Directory.GetFiles(mailFolder).Length > 0)
            ' The attachment's name begins "Soft ", which makes it a backup file.
            Assert.Contains("filename=""Soft ", File.ReadAllText(Directory.GetFiles(mailFolder)(0)))
        Finally
            server.Kill()
        End Try
    End Sub

    <Fact>
    Public Sub DeleteAllDataEmptiesTheTicksTablesAfterThePassword()
        NewDatabase()
        Login()
        Query("insert into tblTestMaster(TestId, Test) values('T1', 'Sugar')")
        Mdi.mnuDeleteAllData.PerformClick()
        Dim frm As Soft.frmDeleteAllData = Soft.My.MyProject.Forms.frmDeleteAllData
        ' The two queued answers serve, in order, the prompts cmdSure shows: the yes/no question,
        ' then the password. Since "wrong" is not the login password, nothing is deleted.
        Answers.Enqueue("Yes")
        Answers.Enqueue("wrong")
        frm.cmdSure.PerformClick()
        Assert.Equal(1, CInt(Scalar("select count(*) from tblTestMaster")))
        ' A refused delete leaves lblMsg empty.
        Assert.Equal("", frm.lblMsg.Text)
        Answers.Enqueue("Yes")
        ' "admin" is the password the login used, so this time the table is emptied.
        Answers.Enqueue("admin")
        frm.cmdSure.PerformClick()
        Assert.Equal(0, CInt(Scalar("select count(*) from tblTestMaster")))
        Assert.Equal("Delete successfully.", frm.lblMsg.Text)
    End Sub

    <Fact>
    Public Sub RecycleBinRestoresADeletedRecord()
        ' BeforeLogin runs the insert on the new database before the login, so the record marked
        ' deleted (DeleteMode 'Y') is there when the Recycle Bin loads.
        BeforeLogin(NewDatabase(), "insert into tblGeneralMaster(Id, Name, DeleteMode, DateTime1) values('G0000001', 'Old name', 'Y', '2026-12-14 10:00:00')")
        Login()
        Mdi.mnuRecycleBin.PerformClick()
        Dim frm As Soft.frmRecycleBin = Soft.My.MyProject.Forms.frmRecycleBin
        ' DataGridCell(0, 1) is row 0, column 1, and the restore acts on the current row.
        frm.gridView.CurrentCell = New DataGridCell(0, 1)
        frm.cmdRestore.PerformClick()
        Assert.Equal("Restore Complete", frm.lblMsg.Text)
        ' Restoring sets DeleteMode back to 'N' and leaves tblRecycleBin empty.
        Assert.Equal("N", Scalar("select DeleteMode from tblGeneralMaster"))
        Assert.Equal(0, CInt(Scalar("select count(*) from tblRecycleBin")))

        ' A deleted credit note is listed too, and Restore pressed twice restores both entries.
        Query("update tblGeneralMaster set DeleteMode='Y'")
        Query("insert into tblCreditNoteMaster(InvNo, AccountName, DeleteMode, DateTime1) values('C00001', 'Ravi Traders', 'Y', '2026-12-14 11:00:00')")
        ' The form is left with Exit and opened again from the menu, so the list is read afresh
        ' with both deleted records in it; the next line picks up the form now shown.
        frm.CmdExit.PerformClick()
        Mdi.mnuRecycleBin.PerformClick()
        frm = Soft.My.MyProject.Forms.frmRecycleBin
        frm.gridView.CurrentCell = New DataGridCell(0, 1)
        ' Each restore removes its row from the list, so the second press acts on the entry that
        ' has moved up to row 0.
        frm.cmdRestore.PerformClick()
        frm.cmdRestore.PerformClick()
        Assert.Equal("N", Scalar("select DeleteMode from tblCreditNoteMaster"))
        Assert.Equal("N", Scalar("select DeleteMode from tblGeneralMaster"))
        Assert.Equal(0, CInt(Scalar("select count(*) from tblRecycleBin")))
    End Sub

    <Fact>
    Public Sub RecycleBinDeletesTheLastEntryAndShowsTheEmptyList()
        BeforeLogin(NewDatabase(), "insert into tblCashBook(RNo, AccountName, PaidAmount, DeleteMode, DateTime1) values('V00002', 'Ravi Traders', 500, 'Y', '2026-12-14 10:00:00')")
        Login()
        Mdi.mnuRecycleBin.PerformClick()
        Dim frm As Soft.frmRecycleBin = Soft.My.MyProject.Forms.frmRecycleBin
        frm.gridView.CurrentCell = New DataGridCell(0, 1)
        ' A click on Delete gives the button the focus, then its Click.
        frm.cmdDelete.Focus()
        frm.cmdDelete.PerformClick()
        Assert.Equal("Delete successfully.", frm.lblMsg.Text)
        Assert.Equal(0, CInt(Scalar("select count(*) from tblCashBook")))
        ' Once the last entry is deleted, the grid still holds a DataTable, one with no rows,
        ' rather than no data source.
        Assert.Equal(0, CType(frm.gridView.DataSource, DataTable).Rows.Count)
        ' A click on the empty list, then the focus on Exit, ends nothing.
        MouseClick(frm.gridView)
        frm.CmdExit.Focus()
        ' DoEvents lets the click and focus events run, and the test passes as long as they end
        ' nothing.
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub UpdationRunsTheStatementTyped()
        NewDatabase()
        Login()
        Mdi.mnuSql.PerformClick()
        Dim frm As Soft.frmSql = Soft.My.MyProject.Forms.frmSql
        ' The typed statement runs as written; this one changes a setting that is then read back.
        frm.txtQuery.Text = "update tblControl set BackupMinute=45"
        frm.cmdSubmit.PerformClick()
        ' The double space is part of the text the form shows.
        Assert.Equal("Submit  Successfully.", frm.lblMsg.Text)
        Assert.Equal(45, CInt(Scalar("select BackupMinute from tblControl")))
    End Sub

    <Fact>
    Public Sub ControlRoomSavesTheSettingsTheProgramUses()
        NewDatabase()
        Login()
        Mdi.mnuControlRoom.PerformClick()
        Dim frm As Soft.frmControl = Soft.My.MyProject.Forms.frmControl
        ' Before any edit, the form shows the stored BackupMinute, which is 30 in the new
        ' database.
        Assert.Equal("30", frm.txtBackupMinute.Text)
        frm.txtBackupMinute.Text = "20"
        ' The boxes are typed in lower case, and the checks below expect 'Y' in the table and in
        ' the program's variable.
        frm.txtNegativeSales.Text = "y"
        frm.txtVaccantInv.Text = "y"
        frm.CmdSave.PerformClick()
        Assert.Equal("Y", Scalar("select VaccantInv from tblControl"))
        Assert.Equal("Update successfully.", frm.lblMsg.Text)
        Assert.Equal(20, CInt(Scalar("select BackupMinute from tblControl")))
        ' Saving also sets the program's variables, so the new values apply without logging in
        ' again.
        Assert.Equal("Y", Soft.ModFunction.NegativeSales)
        Assert.Equal(20, Soft.ModFunction.Minute)
    End Sub

    <Fact>
    Public Sub ControlRoomIsRefusedWithoutTheRight()
        ' With every Parameter right set to 'N' before the login, even the administrator is
        ' refused.
        BeforeLogin(NewDatabase(), "update tblUserRight set Parameter='N'")
        Login()
        Mdi.mnuControlRoom.PerformClick()
        Assert.Contains("Sorry! You have not right for open this product.", Messages)
        ' The refused form is never shown.
        Assert.False(Soft.My.MyProject.Forms.frmControl.Visible)
    End Sub

    ''' <summary>Fills in the login window that Log Off and Financial Year show, once it is open.</summary>
    Private Sub AnswerLogin(ByVal user As String, ByVal pass As String, Optional ByVal year As String = "")
        ' This is registered before the click that shows the login, since that click blocks until
        ' the dialog closes.
        WhenShown(Of Soft.frmLogin)(Sub(frm)
                                        frm.txtUserCode.Text = user
                                        frm.txtPassword.Text = pass
                                        frm.txtYearCode.Text = year
                                        frm.cmdOk.PerformClick()
                                    End Sub)
    End Sub

    <Fact>
    Public Sub LogOffLogsInTheNextUserWithHisRights()
        ' A second user, with the right 'N', is added before the login so that both users exist
        ' from the start.
        BeforeLogin(NewDatabase(), "insert into tblUserMaster(UserId, UserName, Password, Category) values('CLERK', 'Clerk', 'clerk', 'User'); " &
                    "insert into tblUserRight(UserId, Parameter) values('CLERK', 'N')")
        Login()
        ' The answer is armed before Log Off, which shows the login modally.
        AnswerLogin("CLERK", "clerk")
        Mdi.mnuLogOff.PerformClick()
        ' The second user is now the current one, and his rights decide the next menu.
        Assert.Equal("CLERK", Soft.ModFunction.UserId)
        Mdi.mnuControlRoom.PerformClick()
        Assert.Contains("Sorry! You have not right for open this product.", Messages)
    End Sub

    <Fact>
    Public Sub FinancialYearOpensThatYearsDatabase()
        StartBesideProgram()
        ' A copy under the name for year 2324 gives the login with that year code a file to open.
        File.Copy(Path.Combine(Application.StartupPath, "Soft.Accdb"), Path.Combine(Application.StartupPath, "Soft 2324.Accdb"), True)
        AnswerLogin("ADMIN", "admin", "2324")
        Mdi.mnuFinancialYear.PerformClick()
        ' The year's database name is the base name, a space and the year code.
        Assert.Equal("Soft 2324", Soft.ModFunction.dbname)
        Query("insert into tblPhoneMaster(PhoneId, Name) values('P0000001', 'Year 2324')")
        ' getSQLResultStart reads a database other than the one Query now writes to: it has the
        ' one user but not the row just inserted.
        Assert.Equal(1, CInt(Soft.ModFunction.getSQLResultStart("select count(*) from tblUserMaster").Rows(0).Item(0)))
        Assert.Equal(0, CInt(Soft.ModFunction.getSQLResultStart("select count(*) from tblPhoneMaster").Rows(0).Item(0)))
    End Sub

    <Fact>
    Public Sub FinancialYearWithoutItsDatabaseKeepsTheOpenDatabase()
        ' The test starts in year 2324, so that year's file is the open database.
        StartBesideProgram("2324")
        ' The backup timer is made fast so it ticks while the dialog is up; the single message
        ' expected below shows that it added none.
        Mdi.TimerBackup.Interval = 10
        ' The refused login leaves the dialog open; the user then closes it.
        WhenShown(Of Soft.frmLogin)(Sub(frm)
                                        frm.txtUserCode.Text = "ADMIN"
                                        frm.txtPassword.Text = "admin"
                                        ' No database file exists for year 9999.
                                        frm.txtYearCode.Text = "9999"
                                        frm.cmdOk.PerformClick()
                                        frm.Close()
                                    End Sub)
        Mdi.mnuFinancialYear.PerformClick()
        ' That one message is the only one, and the name and the open database stay those of year
        ' 2324.
        Assert.Equal({"Unable to open the database file"}, Messages.ToArray())
        Assert.Equal("Soft 2324", Soft.ModFunction.dbname)
        Assert.Equal(1, CInt(Scalar("select count(*) from tblUserMaster")))
    End Sub

    <Fact>
    Public Sub CloseYearStaysBehindItsSerialKeyCheck()
        NewDatabase()
        Login()
        Query("insert into tblSalesMaster(InvNo) values('S1')")
        Mdi.mnuCloseYear.PerformClick()
        Dim frm As Soft.frmCloseFinancialYear = Soft.My.MyProject.Forms.frmCloseFinancialYear
        ' A key that is too short is refused with a message.
        frm.txtSerialKey.Text = "short"
        frm.cmdGo.PerformClick()
        Assert.Contains("Please verify Serial Key", Messages)
        ' A key in the right form passes the check, yet the year is not closed: dbname stays
        ' "Soft" and the sales row is still there.
        frm.txtSerialKey.Text = "AAAA-BBBB-CCCC-DDDD"
        frm.cmdGo.PerformClick()
        Assert.Equal("Soft", Soft.ModFunction.dbname)
        Assert.Equal(1, CInt(Scalar("select count(*) from tblSalesMaster")))
    End Sub

    <Fact>
    Public Sub UpdateNowAddsTheNewColumn()
        ' A database from before Remarks2, which the update is for.
        BeforeLogin(NewDatabase(), "ALTER TABLE tblSeminalFluidMaster DROP COLUMN Remarks2")
        Login()
        ' The Update button on frmUpdateNow runs the change that adds the column.
        Mdi.mnuUpdateNow.PerformClick()
        Soft.My.MyProject.Forms.frmUpdateNow.cmdUpdate.PerformClick()
        Assert.Contains("Update successfully.", Messages)
        ' The select works only if the column exists; it returns no rows because the table is
        ' empty.
        Assert.Equal(0, Query("select Remarks2 from tblSeminalFluidMaster").Rows.Count)
        ' Once the column is there, the update fails and says so.
        Messages.Clear()
        Soft.My.MyProject.Forms.frmUpdateNow.cmdUpdate.PerformClick()
        ' Adding a column that already exists fails and shows one message, which is not the
        ' success one.
        Assert.Equal(1, Messages.Count)
        Assert.DoesNotContain("Update successfully.", Messages)
    End Sub

    <Fact>
    Public Sub TransferWithoutItsFileSaysSo()
        NewDatabase()
        Login()
        ' The button is hidden on the main window; its click runs as a click on it would.
        Raise(Mdi.cmdTransfer, "OnClick")
        Assert.Equal({"File not found"}, Messages.ToArray())
    End Sub

    <Fact>
    Public Sub CloseAllClosesEveryOpenScreen()
        NewDatabase()
        Login()
        ' Updation opens as an MDI child, which gives Close All something to close.
        Mdi.mnuSql.PerformClick()
        Assert.NotEmpty(Mdi.MdiChildren)
        Mdi.CloseAllToolStripMenuItem.PerformClick()
        Assert.Empty(Mdi.MdiChildren)
    End Sub

    <Fact>
    Public Sub ScrollingSaysWhetherItIsTicked()
        NewDatabase()
        Login()
        Mdi.mnuScrolling.PerformClick()
        ' Each click toggles the tick and shows one message, and the two messages differ.
        Mdi.mnuScrolling.PerformClick()
        Assert.Equal({"Ok", "Sure"}, Messages.ToArray())
    End Sub

    <Fact>
    Public Sub TurnOffTakesABackupAndEndsTheProgram()
        StartBesideProgram()
        ' Turn off makes one backup, with one file and one row, and closes every form.
        Mdi.cmdTurnOff.PerformClick()
        Assert.Equal(1, BackupFiles().Length)
        Assert.Equal(1, CInt(Scalar("select count(*) from tblBackup")))
        Assert.Empty(Application.OpenForms)
    End Sub

    <Fact>
    Public Sub TimeOverWindowShowsAfterTheEleventhMinuteWithoutAKey()
        NewDatabase()
        Login()
        ' shown stays empty until the handler reads the label, and the wait below ends on that.
        Dim shown As String = ""
        WhenShown(Of Soft.frmTimeOver)(Sub(frm)
                                           shown = frm.lblMsg.Text
                                           frm.cmdOk.PerformClick()
                                       End Sub)
        ' Kount1 starts at 10, so one tick takes it to 11 and the time-over window opens; Label1
        ' then shows 11.
        Soft.ModFunction.Kount1 = 10
        ' A 10 ms interval makes that tick come at once.
        Mdi.TimerTimeOver.Interval = 10
        WaitFor(Function() shown <> "")
        Assert.Equal("Your time is over.", shown)
        Assert.Equal("11", Mdi.Label1.Text)
        ' Once the window has been answered, the timer is off and Minute is back at 30, the
        ' BackupMinute of the new database.
        Assert.False(Mdi.TimerTimeOver.Enabled)
        Assert.Equal(30, Soft.ModFunction.Minute)
        Assert.False(Soft.My.MyProject.Forms.frmTimeOver.Visible)
    End Sub

    <Fact>
    Public Sub UpdateStartsUpdateExeBesideTheProgramWhichHasNoUpdate()
        ' The menu starts Update.exe beside Soft.exe and then ends the program (End), so the test
        ' starts the same file as the menu does and reads what it says.
        Dim update As New Process
        ' mono runs the same file the menu starts, with output redirected so its one line can be
        ' read.
        update.StartInfo = New ProcessStartInfo("mono", """" & Beside("Update.exe") & """") With {.UseShellExecute = False, .RedirectStandardOutput = True}
        update.Start()
        Assert.Equal("There is no update to get.", update.StandardOutput.ReadLine())
        update.WaitForExit()
        ' Exit code 0 means Update's Main returned normally after its line.
        Assert.Equal(0, update.ExitCode)
    End Sub

    <Fact>
    Public Sub LoadShowsTheFirmAndDateAndTheColourTimerTurns()
        ' The company row, with address parts and the financial year, is inserted before the login
        ' so that MDIForm's load reads it.
        BeforeLogin(NewDatabase(), "insert into tblCompany(FirmId, FirmName, Address1, Address2, City, State, Pincode, Website, Nature, FYear1, FYear2) " &
                    "values('F00001', 'DEMO COMPANY', 'Main Road', 'Ward 4', 'Town', 'State', '800001', 'www.demo', 'Wholesale', '2026-04-01 00:00:00', '2027-03-31 00:00:00')")
        Login()
        Assert.Empty(Messages)
        Assert.Equal("DEMO COMPANY", Mdi.lnkFirm.Text)
        Assert.Equal(Format(Now, "dd-MMM-yyyy"), Mdi.lnkTime.Text)
        ' The scrolling line is the name and the address parts with spaces between them, and the
        ' exact spacing is part of the expected text.
        Assert.Equal(" DEMO COMPANY Main Road  Ward 4  Town  State  800001", Mdi.lblScroll1.Text)
        Assert.Equal("Wholesale", Soft.ModFunction.CompanyNature)
        ' The year's start, read from FYear1, goes into dtpFYear1.
        Assert.Equal(#4/1/2026#, Mdi.dtpFYear1.Value)
        ' Setting kount to 1 and Timer1 to 10 ms makes the colour step happen at once. The wait
        ' ends when the firm link turns Plum, and the date link has turned the same colour.
        Soft.ModFunction.kount = 1
        Mdi.Timer1.Interval = 10
        WaitFor(Function() Mdi.lnkFirm.LinkColor.Name = "Plum")
        Assert.Equal("Plum", Mdi.lnkTime.LinkColor.Name)
    End Sub
End Class
