' Main MDI window: on load it opens the shared connection, shows the firm and financial-year
' details from tblCompany, and copies the backup interval from tblControl and the signed-in user's
' rights from tblUserRight into ModFunction. Menu and toolbar handlers show the program's forms as
' children of this window. Three timers share ModFunction counters with the input handlers.
' TimerBackup copies the database file when the last tblBackup time plus the interval has passed
' and then logs a new row. Timer1 cycles the colours of the status links, and TimerTimeOver counts
' idle minutes and shows frmTimeOver.
#Region " Imports "

Imports System.Data.OleDb

#End Region

Public Class MDIForm1

#Region " Module Level Variable "


    Dim rowcounter As Integer
    Dim mytable As DataTable
    Dim var As String
    Dim FirmId As String

    Dim dbSqlCommand As OleDbCommand
    Dim flagInsert As Boolean = False
    ''' <summary>
    ''' Holds the highest Sl found in tblBackup by AutomaticBackup, used to fetch that row.
    ''' </summary>
    Dim Sl As Integer

    Private m_ChildFormNumber As Integer = 0

#End Region

#Region " File Menu "

    Private Sub ExitToolsStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Application.Exit()
    End Sub

#End Region

#Region " WindowMenu "
    Private Sub ArrangeIconsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.LayoutMdi(System.Windows.Forms.MdiLayout.ArrangeIcons)
    End Sub
    ''' <summary>
    ''' MdiChildren returns an array snapshot, so closing each form during the loop does not disturb
    ''' the iteration. Log off, restore and financial year all call this first.
    ''' </summary>
    Private Sub CloseAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseAllToolStripMenuItem.Click

        Dim ChildForm As Form

        For Each ChildForm In Me.MdiChildren
            ChildForm.Close()
        Next ChildForm

    End Sub

#End Region

#Region " ViewMenu "

    Private Sub mnuGeneralMaster_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuGeneralMaster.Click
        ' frmGeneralMaster is the default instance, so repeated clicks reuse and re-show the same
        ' form rather than opening a second copy.
        frmGeneralMaster.MdiParent = Me
        frmGeneralMaster.Show()
    End Sub

    Private Sub mnuUserMaster_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuUserMaster.Click
        frmUser.MdiParent = Me
        frmUser.Show()
    End Sub

#End Region

#Region " Tool Menu "

    Private Sub mnuCompanyInformation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCompanyInformation.Click
        frmCompany.MdiParent = Me
        frmCompany.Show()
    End Sub

#End Region

#Region " Form Event "

    ''' <summary>
    ''' Setting kount to 0 restarts Timer1's colour cycle at case 0 (lime, date). The mouse, menu
    ''' and language handlers below do the same thing.
    ''' </summary>
    Private Sub MDIForm1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Click
        ModFunction.kount = 0
    End Sub

    Private Sub MDIForm1_InputLanguageChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.InputLanguageChangedEventArgs) Handles Me.InputLanguageChanged
        ModFunction.kount = 0
    End Sub

    ''' <summary>
    ''' KeyDown also sets Minute to 0. Minute is the same field loadindividualParameter fills with
    ''' the backup interval, so the interval used at the next backup check changes too.
    ''' </summary>
    Private Sub MDIForm1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ModFunction.kount = 0
        ModFunction.Minute = 0
    End Sub

    ''' <summary>
    ''' A key press restarts the idle count: TimerTimeOver derives Minute from Kount1, so zeroing
    ''' Kount1 makes its next tick report minute 1.
    ''' </summary>
    Private Sub MDIForm1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        ModFunction.Minute = 0
        ModFunction.Kount1 = 0

    End Sub

    Private Sub MDIForm1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection must be opened first because every loader below fills from conSoft. The
        ' user rights query needs UserId to be set beforehand, and doubling single quotes keeps an
        ' apostrophe in the id from ending the SQL literal.
        StartingConnection()
        ModFunction.MdiShow = True
        FirmNameLode()
        loadindividualParameter("Select * from tblControl")
        loadindividualUserAllow("Select * from tblUserRight where UserId= '" & Replace(UserId, "'", "''") & "' ")
    End Sub

    Private Sub loadindividualParameter(ByVal strsql As String)
        Try
            Dim dbDataAdapter As OleDbDataAdapter
            Dim drow As DataRow
            Dim dbDataSet = New DataSet()


            dbDataSet.Clear()
            dbDataAdapter = New OleDbDataAdapter(strsql, conSoft)
            dbDataAdapter.Fill(dbDataSet, "tblControl")

            ' Only the first tblControl row is read. If the table is empty, Minute keeps its
            ' previous value.
            If dbDataSet.Tables("tblControl").Rows.Count > 0 Then
                drow = dbDataSet.Tables("tblControl").Rows(0)

                ModFunction.Minute = CInt(drow("BackupMinute"))


                dbDataAdapter.Dispose()
                dbDataSet.Dispose()
            End If
        Catch
            MsgBox(Err.Description)
        End Try

    End Sub
    ''' <summary>
    ''' Copies one flag per column of the user's first tblUserRight row into ModFunction as text. If
    ''' no row matches, every right keeps whatever value it held before.
    ''' </summary>
    Private Sub loadindividualUserAllow(ByVal strsql As String)

        Try
            Dim dbDataAdapter As OleDbDataAdapter
            Dim drow As DataRow
            Dim dbDataSet = New DataSet()


            dbDataSet.Clear()
            dbDataAdapter = New OleDbDataAdapter(strsql, conSoft)
            dbDataAdapter.Fill(dbDataSet, "tblUserRight")

            If dbDataSet.Tables("tblUserRight").Rows.Count > 0 Then
                drow = dbDataSet.Tables("tblUserRight").Rows(0)

                ModFunction.Sales = drow("Sales").ToString
                ModFunction.SalesUpdate = drow("SalesUpdate").ToString
                ModFunction.SalesDelete = drow("SalesDelete").ToString
                ModFunction.SalesPrint = drow("SalesPrint").ToString

                ModFunction.Purchase = drow("Purchase").ToString
                ModFunction.PurchaseUpdate = drow("PurchaseUpdate").ToString
                ModFunction.PurchaseDelete = drow("PurchaseDelete").ToString

                ModFunction.Product = drow("Product").ToString
                ModFunction.ProductUpdate = drow("ProductUpdate").ToString
                ModFunction.ProductDelete = drow("ProductDelete").ToString

                ModFunction.Account = drow("Account").ToString
                ModFunction.AccountUpdate = drow("AccountUpdate").ToString
                ModFunction.AccountDelete = drow("AccountDelete").ToString

                ModFunction.Jurnal = drow("Jurnal").ToString
                ModFunction.JurnalUpdate = drow("JurnalUpdate").ToString
                ModFunction.JurnalDelete = drow("JurnalDelete").ToString

                ModFunction.Cashbook = drow("Cashbook").ToString
                ModFunction.CashbookUpdate = drow("CashbookUpdate").ToString
                ModFunction.CashbookDelete = drow("CashbookDelete").ToString
                ModFunction.CashbookPrint = drow("CashbookPrint").ToString

                ModFunction.User = drow("UserForm").ToString
                ModFunction.UserUpdate = drow("UserUpdate").ToString
                ModFunction.UserDelete = drow("UserDelete").ToString
                ModFunction.UserAllow = drow("UserAllow").ToString

                ModFunction.MfgName = drow("MfgName").ToString
                ModFunction.MfgNameUpdate = drow("MfgNameUpdate").ToString
                ModFunction.MfgNameDelete = drow("MfgNameDelete").ToString

                ModFunction.Category = drow("Category").ToString
                ModFunction.CategoryUpdate = drow("CategoryUpdate").ToString
                ModFunction.CategoryDelete = drow("CategoryDelete").ToString

                ModFunction.BreakageExp = drow("BreakageExp").ToString
                ModFunction.BreakageExpUpdate = drow("BreakageExpUpdate").ToString
                ModFunction.BreakageExpDelete = drow("BreakageExpDelete").ToString

                ModFunction.Firm = drow("Firm").ToString
                ModFunction.Parameter = drow("Parameter").ToString

                ModFunction.CloseYear = drow("CloseYear").ToString



                dbDataAdapter.Dispose()
                dbDataSet.Dispose()
            End If
        Catch
            MsgBox(Err.Description)
        End Try

    End Sub

#Region " FirmNameLode() "

    ''' <summary>
    ''' A is never assigned, so it stays 0 and every lookup below reads the first tblCompany row.
    ''' </summary>
    Private Sub FirmNameLode()
        Dim A As Integer
        Try
            strQuery = "select * from tblCompany"

            Dim dbDataSet As New DataSet
            Dim dbDataAdapter As OleDbDataAdapter
            Dim dbDataRow As DataRow
            lblScroll.Text = ""

            dbDataSet.Clear()
            dbDataAdapter = New OleDbDataAdapter(strQuery, conSoft)
            dbDataAdapter.Fill(dbDataSet, "tblCompany")
            If dbDataSet.Tables("tblCompany").Rows.Count > 0 Then

                dbDataRow = dbDataSet.Tables("tblCompany").Rows(0)
                ModFunction.YearFirst = dbDataRow("Fyear1").ToString
                ModFunction.YearLast = dbDataRow("Fyear2").ToString

                ' CDate parses the stored text and Format rewrites it as day/month/year. A value
                ' CDate cannot parse throws, and the Catch shows the message with the labels only
                ' partly filled.
                ModFunction.YearFirst = Format(CDate(ModFunction.YearFirst), "dd/MM/yyyy")
                ModFunction.YearLast = Format(CDate(ModFunction.YearLast), "dd/MM/yyyy")



                Dim str As String
                ' Columns 2, 6, 7, 8, 10 and 11 of the first company row are joined with spaces
                ' into the scrolling banner text.
                str = dbDataSet.Tables("tblCompany").Rows(A).Item(2) + " " + dbDataSet.Tables("tblCompany").Rows(A).Item(6) + "  " + dbDataSet.Tables("tblCompany").Rows(A).Item(7) + "  " + dbDataSet.Tables("tblCompany").Rows(A).Item(8) + "  " + dbDataSet.Tables("tblCompany").Rows(A).Item(10) + "  " + dbDataSet.Tables("tblCompany").Rows(A).Item(11)

                lblScroll.Text = lblScroll.Text + " " + str

            End If

            If dbDataSet.Tables("tblCompany").Rows.Count > 0 Then
                ' Column 2 is shown as the firm link. The date set here is replaced on the next
                ' Timer1 tick.
                lnkFirm.Text = dbDataSet.Tables("tblCompany").Rows(A).Item(2)
                lnkTime.Text = Format(Now, "dd-MMM-yyyy")
            End If

            dbDataAdapter.Dispose()
            dbDataSet.Dispose()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

#End Region

    Private Sub cmdTurnOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTurnOff.Click
        ' Passes this form as sender. The exit handler ignores its arguments and ends the whole
        ' application.
        ExitToolsStripMenuItem_Click(Me, e)
    End Sub

#Region " Toolbar "


    Private Sub cmdUser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUser.Click
        mnuUserMaster_Click(Me, e)
    End Sub

#End Region

#Region " mnuUserRights_Click()"

    Private Sub mnuUserRights_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuUserRights.Click
        FrmUserAllow.WindowState = System.Windows.Forms.FormWindowState.Maximized
        FrmUserAllow.MdiParent = Me
        FrmUserAllow.Show()
        ' Focus is set after Show so that the user id box on the now-visible rights form receives
        ' the caret.
        FrmUserAllow.CboUserId.Focus()
    End Sub

#End Region

#Region " mnuLogOff_Click() "

    Private Sub mnuLogOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuLogOff.Click

        ' All child forms are closed before the login dialog appears, and ShowDialog blocks this
        ' handler until that dialog is dismissed.
        CloseAllToolStripMenuItem_Click(Me, e)

        Dim objAddressBook As New frmLogin()
        objAddressBook.txtUserCode.Focus()
        objAddressBook.ShowDialog()

        objAddressBook.txtUserCode.Focus()
    End Sub

#End Region

#Region " Timer "
#Region " Timer Backup "
    Private Sub TimerBackup_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerBackup.Tick
        ' Forcing kount to 0 makes the Select always take case 0, so every tick runs
        ' AutomaticBackup. Because Timer1 shares kount, it also restarts the colour cycle.
        ModFunction.kount = 0
        Select Case ModFunction.kount

            Case 0
                AutomaticBackup()
                Exit Select
            Case Else
                Timer1.Enabled = False
                Close()
        End Select

        If ModFunction.kount = 0 Then
            ModFunction.kount = 0

        End If
    End Sub

    Private Sub AutomaticBackup()
        Try
            Dim MaxSlNo As String
            ' The adapter fill and ExecuteScalar both run this query. The result of the fill is
            ' not used, and the scalar runs twice, once for the null test and once for the value.
            strQuery = "Select max(sl) from tblBackup "
            Dim dbDataSet As New DataSet
            Dim dbSqlCommand As New OleDbCommand(strQuery, conSoft)
            Dim dbDataAdapter As New OleDbDataAdapter(dbSqlCommand)
            dbDataAdapter.Fill(dbDataSet)

            ' On an empty tblBackup, max(sl) is DBNull and MaxSlNo becomes an empty string.
            ' Assigning that to the Integer Sl then throws, the Catch shows the message, and no
            ' backup is taken.
            MaxSlNo = IIf(IsDBNull(dbSqlCommand.ExecuteScalar), "", dbSqlCommand.ExecuteScalar())
            Sl = MaxSlNo
            loadindividualLastBackup("Select * from tblBackup where Sl=" & Sl & " ")

            Dim c As Date = Now

            ' LastBackup already includes the interval. For example, if the last backup was at
            ' 10:00 and Minute is 30, LastBackup is 10:30, so a tick at 10:31 copies the file and
            ' logs a row, while a tick at 10:20 leaves.
            If ModFunction.LastBackup < c Then

                ' Backup has no handler of its own. If a copy fails, the exception lands in this
                ' Catch and BackupSubmit is skipped, so no row records the attempt.
                Backup()
                BackupSubmit()
            Else
                Exit Sub
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub loadindividualLastBackup(ByVal strsql As String)
        Try
            Dim dbDataAdapter As OleDbDataAdapter
            Dim drow As DataRow
            Dim dbDataSet = New DataSet()

            dbDataSet.Clear()
            dbDataAdapter = New OleDbDataAdapter(strsql, conSoft)
            dbDataAdapter.Fill(dbDataSet, "tblBackup")

            ' When no row has that Sl, LastBackup keeps its previous value and the comparison in
            ' AutomaticBackup uses it unchanged.
            If dbDataSet.Tables("tblBackup").Rows.Count > 0 Then
                drow = dbDataSet.Tables("tblBackup").Rows(0)

                ModFunction.LastBackup = CDate(drow("BackupDateTime"))
                dbDataAdapter.Dispose()
                dbDataSet.Dispose()
                ' The interval is whatever Minute holds at this moment. That is the tblControl
                ' value after load, but it can also be 0 after a key press or an idle count set by
                ' TimerTimeOver.
                ModFunction.LastBackup = DateAdd(DateInterval.Minute, ModFunction.Minute, ModFunction.LastBackup)
            End If
        Catch
            MsgBox(Err.Description)
        End Try

    End Sub

    ''' <summary>
    ''' Records the current time as the newest tblBackup row. Its Sl is the one AutomaticBackup's
    ''' max(sl) will find next.
    ''' </summary>
    Private Sub BackupSubmit()
        Try
            Dim a As DateTime = Now

            ' The DateTime is turned into text by the default conversion and embedded in quotes,
            ' so the stored form follows the machine's date settings.
            strQuery = "insert into tblBackup(BackupDateTime) values( " & "'" & a & "')"

            ' ExecuteNonQuery needs an open connection, so the shared connection is reopened if an
            ' earlier step left it closed.
            If conSoft.State = ConnectionState.Closed Then
                conSoft.Open()
            End If
            dbSqlCommand = New OleDbCommand()
            dbSqlCommand.Connection = conSoft
            dbSqlCommand.CommandText = ModFunction.strQuery
            dbSqlCommand.CommandType = CommandType.Text
            dbSqlCommand.ExecuteNonQuery()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

#End Region
    ''' <summary>
    ''' Each tick draws one colour from the counter, showing the date on even counts and the time on
    ''' odd counts. For example, kount 3 shows cyan and the time, then the counter moves to 4. Any
    ''' input handler that resets kount sends the next tick back to lime.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Select Case ModFunction.kount

            Case 0
                lnkFirm.LinkColor = Color.Lime

                lnkTime.LinkColor = Color.Lime
                lnkTime.Text = Format(Now, "d-MMM-yyyy")
                Exit Select
            Case 1
                lnkFirm.LinkColor = Color.Plum
                lnkTime.LinkColor = Color.Plum
                lnkTime.Text = Format(Now, "hh:mm:ss tt")
                Exit Select
            Case 2
                lnkFirm.LinkColor = Color.Yellow
                lnkTime.LinkColor = Color.Yellow
                lnkTime.Text = Format(Now, "d-MMM-yyyy")
                Exit Select
            Case 3
                lnkFirm.LinkColor = Color.Cyan
                lnkTime.LinkColor = Color.Cyan
                lnkTime.Text = Format(Now, "hh:mm:ss tt")
                Exit Select
            Case 4
                lnkFirm.LinkColor = Color.Pink
                lnkTime.LinkColor = Color.Pink
                lnkTime.Text = Format(Now, "d-MMM-yyyy")
                Exit Select
            Case 5
                lnkFirm.LinkColor = Color.Gold
                lnkTime.LinkColor = Color.Gold
                lnkTime.Text = Format(Now, "hh:mm:ss tt")
                Exit Select
            Case 6
                lnkFirm.LinkColor = Color.SkyBlue
                lnkTime.LinkColor = Color.SkyBlue
                lnkTime.Text = Format(Now, "d-MMM-yyyy")
                Exit Select
            Case 7
                lnkFirm.LinkColor = Color.Orange
                lnkTime.LinkColor = Color.Orange
                lnkTime.Text = Format(Now, "hh:mm:ss tt")
                Exit Select
            Case 8
                lnkFirm.LinkColor = Color.White
                lnkTime.LinkColor = Color.White
                lnkTime.Text = Format(Now, "d-MMM-yyyy")
                Exit Select
            Case 9
                lnkFirm.LinkColor = Color.LightCoral
                lnkTime.LinkColor = Color.LightCoral
                lnkTime.Text = Format(Now, "hh:mm:sstt")
                Exit Select
            Case 10
                lnkFirm.LinkColor = Color.GreenYellow
                lnkTime.LinkColor = Color.GreenYellow
                lnkTime.Text = Format(Now, "d-MMM-yyyy")
                Exit Select
            Case Else
                Timer1.Enabled = False
                Close()

        End Select
        ' After case 9 the increment gives 10, which is reset to 0 here, so the next tick starts
        ' again at lime.
        ModFunction.kount = ModFunction.kount + 1
        If ModFunction.kount = 10 Then
            ModFunction.kount = 0
        End If
    End Sub

#End Region

#Region " Backup "
    ''' <summary>
    ''' The manual backup runs the same copy and logging as the timer but skips the interval check.
    ''' An exception from Backup is not caught here.
    ''' </summary>
    Private Sub mnuBackup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuBackup.Click
        Backup()
        BackupSubmit()
    End Sub
    Private Sub Backup()
        Dim destination As String
        Dim destination1 As String
        Dim destination2 As String
        Dim source As String
        Dim CurrentDate As DateTime
        Dim timedisplay As String

        ' The source is the .mdb file named by dbname in the program folder. The file is copied as
        ' it stands, without closing conSoft.
        source = Application.StartupPath & "\" & dbname & ".mdb"
        CurrentDate = System.DateTime.Now
        destination = Application.StartupPath & "\BackUp"
        destination1 = "C:\MyDBFolder\BackUp"
        destination2 = "D:\MyDBFolder\BackUp"

        ' The timestamp goes down to the minute, so two backups in the same minute produce the
        ' same file name in each folder.
        timedisplay = Format(CurrentDate, "dd-MMM-yy HH-mm")

        destination = destination & "\" & dbname & timedisplay & ".mdb"
        destination1 = destination1 & "\" & dbname & timedisplay & ".mdb"
        destination2 = destination2 & "\" & dbname & timedisplay & ".mdb"

        ' The copies run in order. If one fails, for example because its folder does not exist,
        ' the exception stops the later copies.
        FileCopy(source, destination)
        FileCopy(source, destination1)
        FileCopy(source, destination2)

    End Sub
#End Region

#Region " Restore "
    Private Sub mnuRestore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRestore.Click
        ' Every child form is closed before the restore form opens as a child.
        CloseAllToolStripMenuItem_Click(Me, e)
        frmRestore.MdiParent = Me
        frmRestore.Show()
    End Sub
#End Region
    Private Sub mnuFinancialYear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFinancialYear.Click

        CloseAllToolStripMenuItem_Click(Me, e)

        ' The same login form as log off is reused, with the caret aimed at the year code so the
        ' user can choose another financial year.
        Dim objAddressBook As New frmLogin()
        objAddressBook.txtYearCode.Focus()
        objAddressBook.ShowDialog()

        objAddressBook.txtYearCode.Focus()
    End Sub

    Private Sub TimerTimeOver_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerTimeOver.Tick
        ' Each tick sets Minute to Kount1 plus one and shows it in Label1. For example, Kount1 3
        ' gives Minute 4 and Kount1 4. After Kount1 9 gives Minute 10, the counter reaches 10 and
        ' is reset to 0.
        Select Case ModFunction.Kount1

            Case 0
                ModFunction.Minute = 1
                Label1.Text = ModFunction.Minute
                Exit Select
            Case 1
                ModFunction.Minute = 2

                Label1.Text = ModFunction.Minute
                Exit Select
            Case 2
                ModFunction.Minute = 3

                Label1.Text = ModFunction.Minute
                Exit Select
            Case 3
                ModFunction.Minute = 4

                Label1.Text = ModFunction.Minute

                Exit Select
            Case 4
                ModFunction.Minute = 5

                Label1.Text = ModFunction.Minute
                Exit Select
            Case 5
                ModFunction.Minute = 6

                Label1.Text = ModFunction.Minute
                Exit Select
            Case 6
                ModFunction.Minute = 7

                Label1.Text = ModFunction.Minute
                Exit Select
            Case 7
                ModFunction.Minute = 8

                Label1.Text = ModFunction.Minute
                Exit Select
            Case 8
                ModFunction.Minute = 9

                Label1.Text = ModFunction.Minute
                Exit Select
            Case 9
                ModFunction.Minute = 10

                Label1.Text = ModFunction.Minute
                Exit Select
            Case 10
                ModFunction.Minute = 11

                Label1.Text = ModFunction.Minute
                Exit Select

            Case Else
                TimerTimeOver.Enabled = False
                Close()

        End Select

        ModFunction.Kount1 = ModFunction.Kount1 + 1
        If ModFunction.Kount1 = 10 Then
            ModFunction.Kount1 = 0
        End If
        ' At Minute 11 the idle timer stops and frmTimeOver is shown modally, blocking this window
        ' until it closes.
        If ModFunction.Minute = 11 Then
            TimerTimeOver.Enabled = False
            frmTimeOver.ShowDialog()
        End If

    End Sub

    Private Sub MDIForm1_MenuStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MenuStart
        ModFunction.kount = 0
    End Sub

    Private Sub MDIForm1_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseClick
        ModFunction.kount = 0
    End Sub

    Private Sub MDIForm1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        ModFunction.kount = 0
    End Sub
#End Region
End Class
