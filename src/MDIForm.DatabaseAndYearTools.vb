' Handles the main MDI window's database housekeeping and navigation. It takes timestamped backups
' of the live .Accdb beside the program, rolls the database over to a new financial year, compacts
' and repairs the database, and carries stock forward at year end. Backup, CloseFinancialYear,
' Repair and UpdateFinancialNewYear all build their paths or year code from the shared dbname,
' which must hold the current file name without its extension. CloseFinancialYear replaces dbname
' and reopens the connection, so UpdateFinancialNewYear stores the new year code only when it runs
' afterwards. Several open-form handlers check a per-user "Y" right flag, and toolbar buttons
' forward to the matching menu handlers.
Imports System.Data.OleDb

Partial Public Class MDIForm
    Inherits System.Windows.Forms.Form

    Private Sub Backup()
        Dim source As String = Application.StartupPath & "\" & dbname & ".Accdb"
        Dim dt As DateTime = Now()

        Dim destination As String = Application.StartupPath & "\BackUp"
        Dim destination1 As String = "C:\MyDBFolder\BackUp"
        Dim destination2 As String = "D:\MyDBFolder\BackUp"


        Dim str As String
        ' The time part uses hyphens rather than colons because colons are not allowed in Windows
        ' file names. A run at 14:07 on 5 March 2024 gives "05-Mar-24 14-07". Two backups in the
        ' same minute produce the same name.
        str = Format(dt, "dd-MMM-yy HH-mm")

        destination = Application.StartupPath & "\BackUp" & "\" & dbname & " " & str & ".Accdb"  ' Permits you to change file names.
        ' BackupName briefly holds the full local path. If a later FileCopy throws, it keeps that
        ' path instead of the short name set at the end.
        BackupName = destination

        destination1 = "C:\MyDBFolder\BackUp" & "\" & dbname & " " & str & ".Accdb"  ' Permits you to change file names.
        destination2 = "D:\MyDBFolder\BackUp" & "\" & dbname & " " & str & ".Accdb"  ' Permits you to change file names.

        ' The copies run in this order, so an exception on one drive leaves the later destinations
        ' without a copy for this run.
        FileCopy(source, destination)  ' Copy mydatabase.accdb to backup.accdb in another directory.
        FileCopy(source, destination1)  ' Copy mydatabase.accdb to backup.accdb in another directory.
        FileCopy(source, destination2)  ' Copy mydatabase.accdb to backup.accdb in another directory.

        ' On success, BackupName is just the file stem, for example "ABCDE 05-Mar-24 14-07",
        ' without the folder or extension.
        BackupName = dbname & " " & str
    End Sub
    Private Sub CloseFinancialYear()
        Dim source As String = Application.StartupPath & "\" & dbname & ".Accdb"
        Dim dt As DateTime = Now()
        Dim str As String
        Dim destination As String = Application.StartupPath & "\BackUp"
        Dim destination2 As String = Application.StartupPath
        Dim destination3 As String = "C:\MyDBFolder\BackUp"
        Dim destination4 As String = "D:\MyDBFolder\BackUp"

        Dim tt As String
        Dim ss As String
        ' dbname is expected to hold a five-character prefix, a space, then two two-digit year
        ' parts in characters 7-8 and 9-10.
        tt = Mid(dbname, 7, 2)
        ss = Mid(dbname, 9, 2)
        ' Each part is advanced by one year. Val drops any leading zero, so "09" becomes "10".
        ' "99" becomes "100", which makes the code longer than four digits.
        tt = Val(tt) + 1
        ss = Val(ss) + 1
        ' Worked example: dbname "ABCDE 2425" gives tt "25" and ss "26", so str is "2526" and the
        ' new name is "ABCDE 2526".
        str = tt & ss

        Dim firstFive As String = Mid(dbname, 1, 5)
        destination = Application.StartupPath & "\BackUp" & "\" & firstFive & " " & str & ".Accdb"  ' Permits you to change file names.
        destination2 = Application.StartupPath & "\" & firstFive & " " & str & ".Accdb"  ' Permits you to change file names.
        destination3 = "C:\MyDBFolder\BackUp" & "\" & firstFive & " " & str & ".Accdb"  ' Permits you to change file names.
        destination4 = "D:\MyDBFolder\BackUp" & "\" & firstFive & " " & str & ".Accdb"  ' Permits you to change file names.

        ' The new year's working file goes beside the program first. The others are backups. If
        ' any copy throws, the later copies are skipped and dbname keeps the current year's name.
        FileCopy(source, destination2)  ' Copy mydatabase.accdb to backup.accdb in another directory.
        FileCopy(source, destination)  ' Copy mydatabase.accdb to backup.accdb in another directory.
        FileCopy(source, destination3)  ' Copy mydatabase.accdb to backup.accdb in another directory.
        FileCopy(source, destination4)  ' Copy mydatabase.accdb to backup.accdb in another directory.

        NewDbName = firstFive & " " & str
        ' The new year's file is an exact copy of the closing year's file, so all of its data
        ' carries over until other code changes it.
        dbname = NewDbName

        ' The old connection is disposed and StartingConnection1 is called only after dbname holds
        ' the new name.
        conSoft.Close()  'Close Connection
        conSoft.Dispose()
        StartingConnection1()
    End Sub
    Private Sub mnuRestore_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuRestore.Click
        ' All open child windows are closed through the close-all handler before the restore form
        ' opens.
        CloseAllToolStripMenuItem_Click(Me, e)
        frmRestore.MdiParent = Me
        frmRestore.Show()
    End Sub
    Private Sub mnuFinancialYear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuFinancialYear.Click
        CloseAllToolStripMenuItem_Click(Me, e)
        Dim frm As New frmLogin
        frm.txtYearCode.Focus()
        frm.ShowDialog()
        ' The login dialog is modal, so user rights are reloaded only after it closes. Apostrophes
        ' in UserId are doubled so the value stays inside the SQL string literal.
        loadindividualUserAllow("Select * from tblUserRight where UserId= '" & Replace(UserId, "'", "''") & "' ")
        frm.txtYearCode.Focus()
    End Sub
    ''' <summary>
    ''' This has no Handles clause, so it runs only through cmdLetterPad_Click.
    ''' </summary>
    Private Sub mnuLetterPad_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        frmLetter.MdiParent = Me
        frmLetter.Show()
    End Sub
    Private Sub mnuMoneyReceipt_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuMoneyReceipt.Click
        ' Only the exact value "Y" grants access. Any other value, including an empty one, shows
        ' the refusal message.
        If Cashbook = "Y" Then
            frmCashBook2.MdiParent = Me
            frmCashBook2.Show()
        Else
            MsgBox("Sorry! You have not right for open this product.", MsgBoxStyle.Critical)
        End If
    End Sub
    Private Sub cmdMoneyReceipy_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdMoneyReceipy.Click
        mnuMoneyReceipt_Click(Me, e)
    End Sub
    Private Sub cmdLetterPad_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdLetterPad.Click
        mnuLetterPad_Click(Me, e)
    End Sub
    ''' <summary>
    ''' Kount1 values 0 to 10 show minutes 1 to 11 and then wrap to 0. Minute 11 stops the timer and
    ''' opens the time-over dialog. Any count above 10 closes the main window.
    ''' </summary>
    Private Sub TimerTimeOver_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerTimeOver.Tick
        Select Case Kount1
            Case 0
                Minute = 1
                Label1.Text = Minute
            Case 1
                Minute = 2
                Label1.Text = Minute
            Case 2
                Minute = 3
                Label1.Text = Minute
            Case 3
                Minute = 4
                Label1.Text = Minute
            Case 4
                Minute = 5
                Label1.Text = Minute
            Case 5
                Minute = 6
                Label1.Text = Minute
            Case 6
                Minute = 7
                Label1.Text = Minute
            Case 7
                Minute = 8
                Label1.Text = Minute
            Case 8
                Minute = 9
                Label1.Text = Minute
            Case 9
                Minute = 10
                Label1.Text = Minute
            Case 10
                Minute = 11
                Label1.Text = Minute

            ' Negative counts also land here, not just counts above 10.
            Case Else
                TimerTimeOver.Enabled = False
                Me.Close()
        End Select
        Kount1 = Kount1 + 1
        If Kount1 = 11 Then
            Kount1 = 0
        End If
        If Minute = 11 Then
            TimerTimeOver.Enabled = False
            frmTimeOver.ShowDialog()
        End If
    End Sub
    Private Sub MDIForm_MenuStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MenuStart
        ' This resets the form-level kount, which is a different variable from Kount1 used by the
        ' time-over timer.
        kount = 0
    End Sub
    Private Sub mnuRepairDatabase_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuRepairDatabase.Click
        CloseAllToolStripMenuItem_Click(Me, e)
        Repair()
    End Sub
    ''' <summary>
    ''' Jet compacts only a closed file, so the connection is closed first. The compacted copy is
    ''' then written over the live .Accdb and the connection is reopened, as it is after a failure.
    ''' </summary>
    Public Function Repair()
        Try
            conSoft.Close()  'Close Connection
            Dim JE As JRO.JetEngine = New JRO.JetEngine

            ' STEP 2: CREATE CONNECTION STRINGS
            Dim SourceConString As String = "Provider=Microsoft.ACE.OLEDB.12.0;Jet OLEDB:Database Password='YOUR_DB_PASSWORD';Data Source=" & Application.StartupPath & "\" & dbname & ".Accdb"
            Dim DestinationConString As String = "Provider=Microsoft.ACE.OLEDB.12.0;Jet OLEDB:Database Password='YOUR_DB_PASSWORD';Data Source=" & Application.StartupPath & "\BackUp\RpSoft.mdb"

            'STEP 3: DELETE TARGET IF ALREADY EXISTED
            If System.IO.File.Exists(Application.StartupPath & "\BackUp\RpSoft.mdb") Then
                Kill(Application.StartupPath & "\BackUp\RpSoft.mdb")
            End If

            ' STEP 4: DO COMPACT AND REPAIR
            JE.CompactDatabase(SourceConString, DestinationConString)
            JE = Nothing

            Dim source As String = Application.StartupPath & "\BackUp\RpSoft.mdb"

            Dim destination As String = Application.StartupPath & "\" & dbname & ".Accdb"
            ' The compacted file replaces the live .Accdb under its original name, so later code
            ' that builds the path from dbname still finds it.
            FileCopy(source, destination)  ' Copy mydatabase.accdb to backup.accdb in another directory.
            StartingConnection1()
            MsgBox("Repair successfully.")
        Catch ex As Exception
            ' Err.Description carries the same message as ex here. The connection is reopened even
            ' if the failure came before the live file was replaced.
            MsgBox(Err.Description)
            StartingConnection1()
        End Try
    End Function

    Private Sub cmdTransfer_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdTransfer.Click
        Try
            ' FileSystemObject is created late-bound through COM, so GetFile and Delete are
            ' resolved at run time.
            Dim fso, f1
            fso = CreateObject("Scripting.FileSystemObject")
            ' GetFile raises an error if this file does not exist; the Catch shows it.
            f1 = fso.GetFile("c:\MyDbFolder\Backup\1.txt")
            f1.Delete()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


    End Sub
    Private Sub mnuPurchaseInv_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuPurchaseInv.Click
        If Purchase = "Y" Then
            frmPurchase.MdiParent = Me
            frmPurchase.Show()
        Else
            MsgBox("Sorry! You have not right for open this product.", MsgBoxStyle.Critical)
        End If
    End Sub
    Private Sub cmdPurchaseInv_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdPurchaseInv.Click
        mnuPurchaseInv_Click(Me, e)
    End Sub
    Private Sub mnuStock_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuStock.Click
        If Stock = "Y" Then
            FrmStock.MdiParent = Me
            FrmStock.Show()
        Else
            MsgBox("Sorry! You have not right for open this product.", MsgBoxStyle.Critical)
        End If
    End Sub
    Private Sub mnuSalesAndProfitRegister_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuSalesAndProfitRegister.Click
        If SalesRegister = "Y" Then
            frmDailySaleProfit.MdiParent = Me
            frmDailySaleProfit.Show()
        Else
            MsgBox("Sorry! You have not right for open this product.", MsgBoxStyle.Critical)
        End If
    End Sub
    ''' <summary>
    ''' Although it is named for credit notes, this forwards clicks on cmdReporting to the reporting
    ''' menu handler.
    ''' </summary>
    Private Sub cmdCreditNote_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdReporting.Click
        mnuReporting_Click(Me, e)
    End Sub
    ''' <summary>
    ''' Despite its name, this forwards cmdTest clicks to mnuTest_Click.
    ''' </summary>
    Private Sub cmdDebitNote_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdTest.Click
        mnuTest_Click(Me, e)
    End Sub
    Private Sub cmdStock_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdStock.Click
        mnuStock_Click(Me, e)
    End Sub
    Private Sub cmdSalesRegister_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSalesRegister.Click
        mnuSalesAndProfitRegister_Click(Me, e)
    End Sub
    Private Sub mnuControlRoom_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuControlRoom.Click
        If Parameter = "Y" Then
            frmControl.MdiParent = Me
            frmControl.Show()
        Else
            MsgBox("Sorry! You have not right for open this product.", MsgBoxStyle.Critical)
        End If
    End Sub
    Private Sub DeleteAllData()

    End Sub
    Private Sub mnuDeleteAllData_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuDeleteAllData.Click
        frmDeleteAllData.MdiParent = Me
        frmDeleteAllData.Show()
    End Sub
    Private Sub mnuSql_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuSql.Click
        frmSql.MdiParent = Me
        frmSql.Show()
    End Sub
    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        BackupDelete()
    End Sub
    Private Sub TimerScroll_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerScroll.Tick
        ' Each tick moves the label one pixel left. Once it has gone fully past the left edge, it
        ' restarts at the right edge of the status strip. For example, a label 200 wide wraps when
        ' Left reaches -201.
        lblScroll1.Left -= 1
        If lblScroll1.Left < -lblScroll1.Width Then
            lblScroll1.Left = StatusStrip.Width
        End If
    End Sub

    Private Sub GroupMenu_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupMenu.MouseEnter
        ' While the mouse is over it, the group panel slides 80 pixels left, from x 777 to 697.
        GroupMenu.Location = New Point(697, 25)
    End Sub
    Private Sub GroupMenu_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupMenu.MouseLeave
        GroupMenu.Location = New Point(777, 25)
    End Sub
    Private Sub cmdAccount_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdAccount.MouseEnter
        ' In WinForms, moving the mouse from a container into a child control raises MouseLeave on
        ' the container. Each button's MouseEnter therefore puts the panel back in the shifted
        ' position.
        GroupMenu.Location = New Point(697, 25)
    End Sub
    Private Sub cmdCreditNote_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdReporting.MouseEnter
        GroupMenu.Location = New Point(697, 25)
    End Sub
    Private Sub cmdDebitNote_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdTest.MouseEnter
        GroupMenu.Location = New Point(697, 25)
    End Sub
    Private Sub cmdMoneyReceipy_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdMoneyReceipy.MouseEnter
        GroupMenu.Location = New Point(697, 25)
    End Sub
    Private Sub cmdProduct_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdProduct.MouseEnter
        GroupMenu.Location = New Point(697, 25)
    End Sub
    Private Sub cmdPurchase_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdPurchase.MouseEnter
        GroupMenu.Location = New Point(697, 25)
    End Sub
    Private Sub cmdTurnOff_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdTurnOff.MouseEnter
        GroupMenu.Location = New Point(697, 25)
    End Sub
    Private Sub cmdUser_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdUser.MouseEnter
        GroupMenu.Location = New Point(697, 25)
    End Sub

    ''' <summary>
    ''' This has no Handles clause and is not called anywhere in this code.
    ''' </summary>
    Private Sub mnuOutstanding_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        frmOutstanding.MdiParent = Me
        frmOutstanding.Show()
    End Sub
    Private Sub mnuRecycleBin_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuRecycleBin.Click
        frmRecycleBin.MdiParent = Me
        frmRecycleBin.Show()
    End Sub

    Private Sub cmdGeneral_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdGeneral.Click
        mnuGeneralMaster_Click(Me, e)
    End Sub
    Private Sub cmdGeneral_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdGeneral.MouseEnter
        GroupMenu.Location = New Point(697, 25)
    End Sub
    Private Sub mnuPhone_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuPhone.Click
        frmPhone.MdiParent = Me
        frmPhone.Show()
    End Sub
    Private Sub cmdPhone_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdPhone.Click
        mnuPhone_Click(Me, e)
    End Sub
    Private Sub cmdPhone_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdPhone.MouseEnter
        GroupMenu.Location = New Point(697, 25)
    End Sub
    Private Sub mnuCloseYear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuCloseYear.Click
        frmCloseFinancialYear.MdiParent = Me
        frmCloseFinancialYear.Show()
    End Sub
    Private Sub UpdateFinancialNewYear()
        Dim newYearcode As String
        ' This reads characters 7 to 10 of dbname. After the rollover example, "ABCDE 2526" gives
        ' "2526".
        newYearcode = Mid(dbname, 7, 4)
        ' Only the row with Id 1 in tblCategoryType holds the current year code.
        strQuery = "update tblCategoryType set YearCode=? where Id= 1  "
        ' This uses conSoftStart, not conSoft, and opens it only if it is closed, so an already
        ' open connection is reused.
        If conSoftStart.State = ConnectionState.Closed Then
            conSoftStart.Open()
        End If
        dbSqlCommand = New OleDbCommand
        dbSqlCommand.Connection = conSoftStart
        dbSqlCommand.CommandText = strQuery
        dbSqlCommand.CommandType = CommandType.Text
        ' OleDb parameters are positional, so this single value fills the one "?" placeholder.
        dbSqlCommand.Parameters.AddWithValue("?", newYearcode)
        dbSqlCommand.ExecuteNonQuery()
    End Sub
    Private Sub CloseStock()
        Try
            ' Fully sold batches are reset in a single statement before the per-batch pass. The
            ' per-batch pass then handles only the rows still marked "N".
            strQuery2 = "Update tblStockMaster set OpeningQty='0' where FullSale='Y' "
            If conSoft.State = ConnectionState.Closed Then
                conSoft.Open()
            End If

            dbSqlCommand = New OleDbCommand
            dbSqlCommand.Connection = conSoft
            dbSqlCommand.CommandText = strQuery2
            dbSqlCommand.CommandType = CommandType.Text
            dbSqlCommand.ExecuteNonQuery()

            strQuery = "select BatchId, OpeningQty from tblStockMaster where FullSale= 'N' "
            mytable = getSQLResult(strQuery, False)
            Dim rcount As Integer
            rcount = mytable.Rows.Count
            ' This local kount shadows the form-level kount, so the loop does not disturb the
            ' counter reset in MDIForm_MenuStart.
            Dim kount As Integer
            Dim StrFullQty As String
            Dim FullSaleOK As String
            Dim strUpdate As String

            For kount = 0 To rcount - 1
                ' BatchId and OpQty are shared fields set just before CurrentQtyBatchWise, and
                ' CurrentQty is read straight after that call.
                BatchId = mytable.Rows(kount).Item(0).ToString()
                OpQty = mytable.Rows(kount).Item(1).ToString()  ' OpeningQty
                CurrentQtyBatchWise()
                StrFullQty = Mid(CurrentQty, 1, 1)

                ' A negative balance is detected by its leading minus sign and clamped to "0". For
                ' example, "-3" becomes "0".
                If StrFullQty = "-" Then
                    CurrentQty = "0"
                End If
                ' The comparison is on text, so only the exact string "0" marks the batch fully
                ' sold. "12" carries 12 forward with FullSale "N", while "0.0" would also stay
                ' "N".
                If CurrentQty = "0" Then
                    FullSaleOK = "Y"
                Else
                    FullSaleOK = "N"
                End If


                strUpdate = "Update tblStockMaster set OpeningQty=?,Fullsale=?  where BatchId=? "

                If conSoft.State = ConnectionState.Closed Then
                    conSoft.Open()
                End If
                dbSqlCommand = New OleDbCommand
                dbSqlCommand.Connection = conSoft
                dbSqlCommand.CommandText = strUpdate
                dbSqlCommand.CommandType = CommandType.Text
                ' Values are added in the same order as the placeholders: quantity, then the fully
                ' sold flag, then the batch id.
                dbSqlCommand.Parameters.AddWithValue("?", CurrentQty)
                dbSqlCommand.Parameters.AddWithValue("?", FullSaleOK)
                dbSqlCommand.Parameters.AddWithValue("?", BatchId)
                dbSqlCommand.ExecuteNonQuery()

            Next
        Catch ex As Exception
            ' An exception anywhere stops the loop, so batches after the failing one are not
            ' processed.
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
