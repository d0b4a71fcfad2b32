' Runs the main MDI window's startup and its timed duties: on load it reads the first company row,
' the control settings and the current user's rights into shared module variables, which menu
' handlers such as the company-information item then compare with "Y". Two timers share the kount
' counter: Timer1 steps the colours and date or time text of the status links, while TimerBackup
' resets kount and calls AutomaticBackup. An automatic backup starts once ModFunction.Minute
' minutes have passed since the tblBackup row with the largest Sl. It calls Backup, removes the
' oldest backup's files and row, then records the new one. The Backup menu makes the folders and
' calls Backup and BackupSubmit with no delete.
Imports System.Data.OleDb
Imports System.Management
Imports System.IO
Imports CrystalDecisions.CrystalReports.Engine
Imports Microsoft.VisualBasic.Compatibility
Partial Public Class MDIForm
    Inherits System.Windows.Forms.Form

    Private Sub mnuCompanyInformation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCompanyInformation.Click
        ' Firm holds the Firm column of the user's tblUserRight row as text, so only the exact
        ' string Y opens the form; a null column became an empty string and gets the message.
        If Firm = "Y" Then
            frmCompany.MdiParent = Me
            frmCompany.Show()
        Else
            MsgBox("Sorry! You have not right for open this product.", MsgBoxStyle.Critical)
        End If
    End Sub

    Private Sub MDIForm_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Click
        ' kount is the same counter that picks Timer1's colour step, so a click on the form
        ' restarts that cycle at its first step.
        kount = 0
    End Sub

    Private Sub MDIForm_InputLanguageChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.InputLanguageChangedEventArgs) Handles Me.InputLanguageChanged
        kount = 0
    End Sub
    Private Sub MDIForm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Any key or character on the form sets Kount1 back to zero; cmdSalesInv_Click does the
        ' same before opening the sales invoice.
        Kount1 = 0
    End Sub

    Private Sub MDIForm_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        Kount1 = 0
    End Sub
    Private Sub MDIForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = Me.Text & " :: " & dbname
        MdiShow = True
        ' FirmNameLode runs first and ends the whole program when the firm name is not one of its
        ' listed names, so nothing below runs for such a database.
        FirmNameLode()
        ' ModFunction.Minute, loaded here, is the interval that loadindividualLastBackup adds to
        ' the last backup time.
        loadindividualControl("Select * from tblControl")
        ' Doubling each apostrophe keeps a user id such as ab'c inside the quoted literal as
        ' 'ab''c'. Rights are read through conSoftStart, not conSoft.
        loadindividualUserAllow("Select * from tblUserRight where UserId= '" & Replace(UserId, "'", "''") & "' ")
        mnuReporting_Click(Me, e)
    End Sub
    ''' <summary>
    ''' Copies the first tblControl row into shared settings; extra rows are ignored, and with no
    ''' row the settings keep their previous values. Any error, such as a missing column, is shown
    ''' in a message box, and the settings after the failing one keep their previous values.
    ''' </summary>
    Private Sub loadindividualControl(ByVal strsql As String)
        Try
            Dim mydataset As New DataSet
            Dim mydataadapter As OleDbDataAdapter
            Dim myrow As DataRow

            mydataset.Clear()
            mydataadapter = New OleDbDataAdapter(strsql, conSoft)
            mydataadapter.Fill(mydataset, "tblControl")

            If mydataset.Tables("tblControl").Rows.Count > 0 Then

                myrow = mydataset.Tables("tblControl").Rows(0)
                ModFunction.Minute = myrow.Item("BackupMinute")
                NegativeSales = myrow.Item("NegativeSales")
                GoInLoss = myrow.Item("GoInLoss")
                LastRateAutoAccept = myrow.Item("LastRateAutoAccept")
                VaccantInv = myrow.Item("VaccantInv")
                SalesVat = myrow.Item("SalesVat")
                SalesVatFood = myrow.Item("SalesVatFood")
                PurVat = myrow.Item("PurVat")
                PurVatFood = myrow.Item("PurVatFood")
                mydataadapter.Dispose()
                mydataset.Dispose()
            End If

        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Copies the first matching tblUserRight row into one shared string per right. ToString turns
    ''' a null column into an empty string instead of an error. When no row matches, every right
    ''' keeps the value it had before the call.
    ''' </summary>
    Private Sub loadindividualUserAllow(ByVal strsql As String)
        Try
            Dim mydataset As New DataSet
            Dim mydataadapter As OleDbDataAdapter
            Dim myrow As DataRow
            mydataset.Clear()
            'Load Record Based on ID
            mydataadapter = New OleDbDataAdapter(strsql, conSoftStart)
            mydataadapter.Fill(mydataset, "tblUserRight")

            If mydataset.Tables("tblUserRight").Rows.Count > 0 Then
                myrow = mydataset.Tables("tblUserRight").Rows(0)

                Sales = myrow.Item("Sales").ToString
                SalesUpdate = myrow.Item("SalesUpdate").ToString
                SalesDelete = myrow.Item("SalesDelete").ToString
                SalesPrint = myrow.Item("SalesPrint").ToString
                Purchase = myrow.Item("Purchase").ToString
                PurchaseUpdate = myrow.Item("PurchaseUpdate").ToString
                PurchaseDelete = myrow.Item("PurchaseDelete").ToString
                DebitNote = myrow.Item("DebitNote").ToString
                DebitNoteDelete = myrow.Item("DebitNoteDelete").ToString
                DebitNoteUpdate = myrow.Item("DebitNoteUpdate").ToString
                CreditNote = myrow.Item("CreditNote").ToString
                CreditNoteDelete = myrow.Item("CreditNoteDelete").ToString
                CreditNoteUpdate = myrow.Item("CreditNoteUpdate").ToString

                Stock = myrow.Item("Stock").ToString
                SalesRegister = myrow.Item("SalesRegister").ToString


                Product = myrow.Item("Product").ToString
                ProductUpdate = myrow.Item("ProductUpdate").ToString
                ProductDelete = myrow.Item("ProductDelete").ToString

                Account = myrow.Item("Account").ToString
                AccountUpdate = myrow.Item("AccountUpdate").ToString
                AccountDelete = myrow.Item("AccountDelete").ToString
                Jurnal = myrow.Item("Jurnal").ToString
                JurnalUpdate = myrow.Item("JurnalUpdate").ToString
                JurnalDelete = myrow.Item("JurnalDelete").ToString

                Cashbook = myrow.Item("Cashbook").ToString
                CashbookUpdate = myrow.Item("CashbookUpdate").ToString
                CashbookDelete = myrow.Item("CashbookDelete").ToString
                CashbookPrint = myrow.Item("CashbookPrint").ToString
                ' The UserForm column feeds the variable named User.
                User = myrow.Item("UserForm").ToString
                UserUpdate = myrow.Item("UserUpdate").ToString
                UserDelete = myrow.Item("UserDelete").ToString
                UserAllow = myrow.Item("UserAllow").ToString

                MfgName = myrow.Item("MfgName").ToString
                MfgNameUpdate = myrow.Item("MfgNameUpdate").ToString
                MfgNameDelete = myrow.Item("MfgNameDelete").ToString
                Category = myrow.Item("Category").ToString
                CategoryUpdate = myrow.Item("CategoryUpdate").ToString
                CategoryDelete = myrow.Item("CategoryDelete").ToString

                BreakageExp = myrow.Item("BreakageExp").ToString
                BreakageExpUpdate = myrow.Item("BreakageExpUpdate").ToString
                BreakageExpDelete = myrow.Item("BreakageExpDelete").ToString
                Firm = myrow.Item("Firm").ToString
                Parameter = myrow.Item("Parameter").ToString
                CloseYear = myrow.Item("CloseYear").ToString
                mydataadapter.Dispose()
                mydataset.Dispose()

            End If
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub
    Private Sub FirmNameLode()
        Try
            Dim I As Integer
            strQuery = "select * from tblCompany"
            Dim MysqlDataAdapter As OleDb.OleDbDataAdapter
            Dim MyDataRow As DataRow
            Dim MySet As New DataSet
            Dim CS1, CS2, CS3, CS4, CS5, CS6, CS7, CS8, CS9, CS0 As String
            CS1 = "Riverside Care Centre"
            CS2 = "NORTHGATE DIAGNOSTICS"
            CS3 = "DEMO COMPANY"
            CS4 = "R. T. INFIRMARY"
            CS5 = ""
            CS6 = ""
            CS7 = ""
            CS8 = ""
            CS9 = ""
            CS0 = ""
            lblScroll1.Text = ""
            MySet.Clear()
            MysqlDataAdapter = New OleDb.OleDbDataAdapter(strQuery, conSoft)
            MysqlDataAdapter.Fill(MySet, "tblCompany")
            If MySet.Tables("tblCompany").Rows.Count > 0 Then
                MyDataRow = MySet.Tables("tblCompany").Rows(0)
                dtpFYear1.Value = MyDataRow.Item("Fyear1")
                dtpFYear2.Value = MyDataRow.Item("Fyear2")
                CompanyName1 = MyDataRow.Item("FirmName").ToString()
                ' Columns 21, 2 and the others below are read by position, so they depend on the
                ' column order that select * returns for tblCompany.
                CompanyNature = MySet.Tables("tblCompany").Rows(I)(21)
                CompName = MySet.Tables("tblCompany").Rows(I)(2)
                If CS1 = CompanyName1 Then
                ElseIf CS2 = CompanyName1 Then
                ElseIf CS3 = CompanyName1 Then
                ElseIf CS4 = CompanyName1 Then
                ElseIf CS5 = CompanyName1 Then
                ElseIf CS6 = CompanyName1 Then
                ElseIf CS7 = CompanyName1 Then
                ElseIf CS8 = CompanyName1 Then
                ElseIf CS9 = CompanyName1 Then
                ElseIf CS0 = CompanyName1 Then
                Else
                    ' End stops the application at once, without the forms' normal closing.
                    MsgBox("This company is not registerd.")
                    End
                End If
                ' Columns 2, 6, 7, 8, 10 and 11 are joined, with one space after the first piece
                ' and two spaces after each later one.
                Dim Scroll2 As String = (MySet.Tables("tblCompany").Rows(I)(2) + " " + MySet.Tables("tblCompany").Rows(I)(6) + "  " + MySet.Tables("tblCompany").Rows(I)(7) + "  " + MySet.Tables("tblCompany").Rows(I)(8) + "  " + MySet.Tables("tblCompany").Rows(I)(10) + "  " + MySet.Tables("tblCompany").Rows(I)(11))
                Website = (MySet.Tables("tblCompany").Rows(I)(20))
                If Website = "Mela" Then
                    Dim TodayDat = Today
                    ' Today is turned into text with the current culture's short date format, so
                    ' which part of the date the first two characters hold depends on that format.
                    Dim CD = (Mid(TodayDat, 1, 2))
                    If Not CD = "13" Then
                        MsgBox("Please change Website Name.")
                    End If
                End If
                ' The label was emptied at the start, so it ends up holding one leading space and
                ' Scroll2; ModFunction.Scroll2 shares the same text with other code.
                lblScroll1.Text = lblScroll1.Text & " " & Scroll2
                ModFunction.Scroll2 = Scroll2

            End If
            If MySet.Tables("tblCompany").Rows.Count > 0 Then
                lnkFirm.Text = MySet.Tables("tblCompany").Rows(I)(2)
                lnkTime.Text = Format(Now, "dd-MMM-yyyy")
            End If

            ' These lines run even when tblCompany has no rows: the label is placed at x = 720,
            ' sized to the status strip, and TimerScroll is started.
            lblScroll1.Left = 720
            lblScroll1.Width = StatusStrip.Width
            TimerScroll.Start()
            MysqlDataAdapter.Dispose()
            MySet.Dispose()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' The toolbar buttons here call the matching menu handlers, so a button and its menu item
    ''' behave alike.
    ''' </summary>
    Private Sub cmdTurnOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTurnOff.Click
        ExitToolsStripMenuItem_Click(Me, e)
    End Sub
    Private Sub cmdSalesInv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalesInv.Click
        Kount1 = 0
        mnuSalesInv_Click(Me, e)
    End Sub

    Private Sub cmdProduct_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdProduct.Click
        mnuProductMaster_Click(Me, e)
    End Sub
    Private Sub cmdAccount_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAccount.Click

        mnuAccountMaster_Click(Me, e)
    End Sub
    Private Sub cmdUser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUser.Click
        mnuUserMaster_Click(Me, e)
    End Sub
    Private Sub mnuUserRights_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuUserRights.Click
        FrmUserAllow.MdiParent = Me
        FrmUserAllow.Show()
    End Sub
    Private Sub mnuLogOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuLogOff.Click
        CloseAllToolStripMenuItem_Click(Me, e)
        Dim frm As New frmLogin()
        frm.txtUserCode.Focus()
        ' ShowDialog blocks until the login form closes, so the rights query below uses UserId as
        ' it stands after the login.
        frm.ShowDialog()
        ' The rights are those of the user now logged in.
        loadindividualUserAllow("Select * from tblUserRight where UserId= '" & Replace(UserId, "'", "''") & "' ")
        frm.txtUserCode.Focus()
    End Sub
    Private Sub TimerBackup_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerBackup.Tick
        ' Setting kount to zero first makes every tick take the Case 0 branch and call
        ' AutomaticBackup. Because kount is shared with Timer1_Tick, each backup tick also
        ' restarts the link colour cycle at its first step.
        kount = 0
        Select Case kount
            Case 0
                AutomaticBackup()
            Case Else
                Timer1.Enabled = False
                Me.Close()
        End Select
        If kount = 0 Then
            kount = 0
        End If
    End Sub
    ''' <summary>
    ''' Decides whether a backup is due and, if so, runs Backup, BackupDelete and BackupSubmit in
    ''' that order. The oldest row is removed before the new one is added, so a successful automatic
    ''' backup leaves the row count unchanged.
    ''' </summary>
    Private Sub AutomaticBackup()
        Try
            ' tblBackup has no rows until the first backup from the Backup menu, which also makes
            ' the backup folders; until then no automatic backup is due.
            strQuery = "Select max(sl) from tblBackup "
            Dim myset As New DataSet
            Dim mycommand As New Data.OleDb.OleDbCommand(strQuery, conSoft)
            Dim myDataAdapter As New Data.OleDb.OleDbDataAdapter(mycommand)
            myDataAdapter.Fill(myset)
            ' ExecuteScalar runs on conSoft directly and needs it open, whereas Fill above opens
            ' and closes a closed connection by itself. An empty table gives DBNull, which becomes
            ' an empty string and ends the method.
            Dim maxSl As String = IIf(IsDBNull(mycommand.ExecuteScalar), "", mycommand.ExecuteScalar)
            If maxSl = "" Then Exit Sub
            Sl = CInt(maxSl)
            loadindividualLastBackup("Select * from tblBackup where Sl=" & Sl & " ")
            Dim D1 As DateTime = Now
            ' Example: a last backup at 10:00 with Minute = 30 gives LastBackup 10:30, so a tick
            ' at 10:31 backs up and a tick at 10:29 does nothing.
            If LastBackup < D1 Then
                Backup()
                BackupDelete()
                BackupSubmit()
            Else

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Reads BackupDateTime from the given row and moves it forward by ModFunction.Minute, so
    ''' LastBackup holds the time the next backup falls due rather than when the last one ran. With
    ''' no matching row, LastBackup keeps its earlier value.
    ''' </summary>
    Private Sub loadindividualLastBackup(ByVal strsql As String)
        Try
            Dim mydataset As New DataSet
            Dim mydataadapter As OleDbDataAdapter
            Dim myrow As DataRow
            mydataset.Clear()
            'Load Record Based on ID
            mydataadapter = New OleDbDataAdapter(strsql, conSoft)
            mydataadapter.Fill(mydataset, "tblBackup")
            If mydataset.Tables("tblBackup").Rows.Count > 0 Then
                myrow = mydataset.Tables("tblBackup").Rows(0)
                LastBackup = myrow.Item("BackupDateTime")
                mydataadapter.Dispose()
                mydataset.Dispose()
                LastBackup = DateAdd(DateInterval.Minute, ModFunction.Minute, LastBackup)
            End If
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Reads the BackupName of the first row the query returns into LstBackup; a null name becomes
    ''' an empty string.
    ''' </summary>
    Private Sub loadBackupName(ByVal strsql As String)
        Try
            Dim mydataset As New DataSet
            Dim mydataadapter As OleDbDataAdapter
            Dim myrow As DataRow
            mydataset.Clear()
            mydataadapter = New OleDbDataAdapter(strsql, conSoft)
            mydataadapter.Fill(mydataset, "tblBackup")
            If mydataset.Tables("tblBackup").Rows.Count > 0 Then
                myrow = mydataset.Tables("tblBackup").Rows(0)
                ' LstBackup is taken from the first row returned; BackupDelete asks for the rows
                ' in Sl order, so it is the oldest backup. It names the files that BackupDelete
                ' removes.
                LstBackup = myrow.Item("BackupName").ToString
                mydataadapter.Dispose()
                mydataset.Dispose()
            End If
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Removes the oldest backup. It takes the backup's name from loadBackupName, deletes the
    ''' .Accdb file of that name from the program's BackUp folder and from the two drive folders,
    ''' then deletes its tblBackup row.
    ''' </summary>
    Private Sub BackupDelete()
        Try
            strQuery = "select count(*) from tblBackup "
            mytable = getSQLResult(strQuery, False)
            Me.var = mytable.Rows(0).Item(0)


            strQuery = "Select Min(Sl) from tblBackup"
            Dim myset As New DataSet
            Dim mycommand As New Data.OleDb.OleDbCommand(strQuery, conSoft)
            Dim myDataAdapter As New Data.OleDb.OleDbDataAdapter(mycommand)
            myDataAdapter.Fill(myset)
            Dim minSl As String = IIf(IsDBNull(mycommand.ExecuteScalar), "", mycommand.ExecuteScalar)

            loadBackupName("Select * from tblBackup order by Sl")

            Dim U, V, W, X, Y, Z As Object

            ' Late-bound FileSystemObject instances from the Windows Scripting runtime; GetFile
            ' returns a file object whose Delete removes that file.
            X = CreateObject("Scripting.FileSystemObject")
            Y = CreateObject("Scripting.FileSystemObject")
            Z = CreateObject("Scripting.FileSystemObject")

            ' The copy in the BackUp folder beside the program is deleted first, then the copies on
            ' C and D. GetFile raises an error for a missing file, so later deletes and the row
            ' delete are skipped.
            U = X.GetFile(Application.StartupPath & "\BackUp\" & LstBackup & ".Accdb")
            U.Delete()

            V = Y.GetFile("C:/MyDBFolder/BackUp/" & LstBackup & ".Accdb")
            V.Delete()
            W = Z.GetFile("D:/MyDBFolder/BackUp/" & LstBackup & ".Accdb")
            W.Delete()

            If File.Exists(V.Path) Then
                V.Delete()
            End If
            If File.Exists(W.Path) Then
                W.Delete()
            End If

            ' The row of the backup whose files were deleted goes with them.
            strQuery = "Delete * from tblBackup where BackupName = ?"
            dbSqlCommand = New OleDb.OleDbCommand(strQuery, conSoft)
            dbSqlCommand.Parameters.AddWithValue("?", LstBackup)
            dbSqlCommand.ExecuteNonQuery()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Records a backup by inserting the current time and the value held in BackupName; Sl is not
    ''' given here. The time is written as text in the current culture's format inside quotes, and
    ''' the database converts it into BackupDateTime.
    ''' </summary>
    Private Sub BackupSubmit()
        Try
            Dim D1 As DateTime = Now
            strQuery5 = "insert into tblBackup(BackupDateTime,BackUpName) " _
           & "values('" & D1 & "','" & BackupName & "')"
            ' conSoft is opened only when closed and is left open afterwards for later commands.
            If conSoft.State = ConnectionState.Closed Then
                conSoft.Open()
            End If
            dbSqlCommand = New OleDb.OleDbCommand
            dbSqlCommand.Connection = conSoft
            dbSqlCommand.CommandText = strQuery5
            dbSqlCommand.CommandType = CommandType.Text
            dbSqlCommand.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Each tick sets both status links to the colour for the current kount, with the date on even
    ''' steps and the clock on odd steps. kount then rises by one and wraps from 10 to 0, so steps 0
    ''' to 9 repeat; for example, kount = 3 gives Cyan with the time and leaves kount at 4.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        Select Case kount
            Case 0
                lnkFirm.LinkColor = Color.Lime
                lnkTime.LinkColor = Color.Lime
                lnkTime.Text = Format(Now, "d-MMM-yyyy")
            Case 1
                lnkFirm.LinkColor = Color.Plum
                lnkTime.LinkColor = Color.Plum
                lnkTime.Text = Format(Now, "hh:mm:ss tt")
            Case 2
                lnkFirm.LinkColor = Color.Yellow
                lnkTime.LinkColor = Color.Yellow
                lnkTime.Text = Format(Now, "d-MMM-yyyy")
            Case 3
                lnkFirm.LinkColor = Color.Cyan
                lnkTime.LinkColor = Color.Cyan
                lnkTime.Text = Format(Now, "hh:mm:ss tt")
            Case 4
                lnkFirm.LinkColor = Color.Pink
                lnkTime.LinkColor = Color.Pink
                lnkTime.Text = Format(Now, "d-MMM-yyyy")
            Case 5
                lnkFirm.LinkColor = Color.Gold
                lnkTime.LinkColor = Color.Gold
                lnkTime.Text = Format(Now, "hh:mm:ss tt")
            Case 6
                lnkFirm.LinkColor = Color.SkyBlue
                lnkTime.LinkColor = Color.SkyBlue
                lnkTime.Text = Format(Now, "d-MMM-yyyy")
            Case 7
                lnkFirm.LinkColor = Color.Orange
                lnkTime.LinkColor = Color.Orange
                lnkTime.Text = Format(Now, "hh:mm:ss tt")
            Case 8
                lnkFirm.LinkColor = Color.White
                lnkTime.LinkColor = Color.White
                lnkTime.Text = Format(Now, "d-MMM-yyyy")
            Case 9
                lnkFirm.LinkColor = Color.LightCoral
                lnkTime.LinkColor = Color.LightCoral
                lnkTime.Text = Format(Now, "hh:mm:sstt")
            Case 10
                lnkFirm.LinkColor = Color.GreenYellow
                lnkTime.LinkColor = Color.GreenYellow
                lnkTime.Text = Format(Now, "d-MMM-yyyy")
            Case Else
                Timer1.Enabled = False
                Me.Close()
        End Select
        kount = kount + 1
        If kount = 10 Then
            kount = 0
        End If
    End Sub
    ''' <summary>
    ''' Makes sure the backup folders on C and D exist, creating the parent MyDBFolder before its
    ''' BackUp subfolder, then backs up and records the backup.
    ''' </summary>
    Private Sub mnuBackup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuBackup.Click
        ' Written with forward slashes, which Windows reads as backslashes: under Mono a drive path
        ' is the folder C:/MyDBFolder/BackUp below the current folder, and MkDir makes that folder
        ' (where Backup's copies go) only when it is written this way.
        Dim dirLocal As String = "C:/MyDBFolder/BackUp"
        Dim dirLocal1 As String = "D:/MyDBFolder/BackUp"
        ' When C's folder already exists, only D's is checked; otherwise C's is created first and
        ' D's is then checked in the same way.
        If Directory.Exists(dirLocal) Then
            If Directory.Exists(dirLocal1) Then
            Else
                MkDir("D:/MyDBFolder")
                MkDir("D:/MyDBFolder/BackUp")
            End If
        Else
            MkDir("C:/MyDBFolder")
            MkDir("C:/MyDBFolder/BackUp")
            If Directory.Exists(dirLocal1) Then
            Else
                MkDir("D:/MyDBFolder")
                MkDir("D:/MyDBFolder/BackUp")
            End If
        End If
        ' Unlike AutomaticBackup, this path calls no BackupDelete, so each backup from the menu
        ' adds one row to tblBackup.
        Backup()
        BackupSubmit()
    End Sub

End Class
