Imports System.Data.OleDb
Public Class frmDayBook
    Dim strQuery, strQuery1, Where As String
    Dim rowcounter As Integer
    Dim mytable, mytable2, mytable3, mytable4, mytable5, mytable6 As DataTable
    Dim var As String
    Dim dbSqlCommand As OleDbCommand
    Dim flagInsert As Boolean = False
    Dim nonNumberEntered As Boolean = False
    Dim flagCrAmount As Boolean = False
    Dim flagDrAmount As Boolean = False
    Dim FlagcomboInvNo As Boolean = False
    Dim reportdaStudent As OleDbDataAdapter
    Dim FullPaid, DuplicateValue As String
    Dim AcGroup, DrAmt, CrAmt, AccountNo, AccountName, InvNo, Dated As String
    Dim DrAmount, CrAmount, NetPaybleAmount As String

    ''' <summary>
    ''' Empties tblLedger before rebuilding it, so each click covers only the chosen date range;
    ''' without the delete, rows from earlier runs would stay in the grid, the totals and the
    ''' printed sheet.
    ''' </summary>
    Private Sub cmdClick_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClick.Click
        Try
            getSQLResult("Delete from tblLedger", False)
            fillLedger2()
        Catch ex As Exception
            MsgBox(ex.Message())
        End Try

    End Sub

    ''' <summary>
    ''' Clears the three total labels and sets both pickers to today, so a first rebuild covers only
    ''' the current day.
    ''' </summary>
    Private Sub frmDayBook_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LnkBalance.Text = ""
        LnkPaidAmount.Text = ""
        LnkPaybleAmount.Text = ""
        DtpDate1.Value = Today
        dtpDate2.Value = Today
    End Sub

    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Puts the month first and the day second with the invariant culture, because the queries
    ''' embed this text between # signs as an Access date literal; the time part is kept.
    ''' </summary>
    Private Function AccessDate(ByVal value As Date) As String
        Return value.ToString("MM/dd/yyyy HH:mm:ss", Globalization.CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' Doubles each single quote so a value such as it's becomes it''s and stays inside its quoted
    ''' SQL literal.
    ''' </summary>
    Private Function SqlText(ByVal value As String) As String
        Return Replace(value, "'", "''")
    End Function

    ''' <summary>
    ''' Rebuilds the ledger in three passes over tblFeeBook, tblPayment and tblExpance within the
    ''' date range. Each row is copied into tblLedger with a Station label, and the date is
    ''' reformatted as text. Afterwards the grid is bound to the ledger and TotalCalculation sums
    ''' it. Fee rows put their amount in DrAmount with CrAmount 0.00, while salary and expense rows
    ''' put theirs in CrAmount with DrAmount 0.00.
    ''' </summary>
    Private Sub fillLedger2()
        Dim AccountNo, Narration, CrAmount, InvNo As String
        Dim inti As Integer
        Dim intRecordCount As Integer
        Dim tablecrgen As Object
        Dim AccountName, NetPaybleAmount, strGridQuery, DrAmount As String
        Dim strQueryFromRegister, strQueryFromPayment, strQueryFromExpance As String
        Dim colarr() As Integer
        Try
            ' The Old or New option filters on Status in the fee book query only; with neither
            ' checked, every status is included.
            If rdoOld.Checked Then
                Where = " and Status ='Old Student' "
            ElseIf rdoNew.Checked Then
                Where = " and Status ='New Student' "
            Else
                Where = ""
            End If

            strQuery = "Select EntryNo,Dated,AdmNo,Name,RollNo,Against,Total,Class1 from tblFeeBook where Dated >= # " & AccessDate(DtpDate1.Value) & " #  and Dated <= # " & AccessDate(dtpDate2.Value) & " # " & Where
            mytable2 = Nothing
            mytable2 = getSQLResult(strQuery, False)
            intRecordCount = mytable2.Rows.Count

            For inti = 0 To intRecordCount - 1
                ' Columns are read by position: RollNo lands in NetPaybleAmount, Against in
                ' Narration, Total in DrAmount and Class1 in CrAmount.
                InvNo = mytable2.Rows(inti).Item(0).ToString()
                Dated = mytable2.Rows(inti).Item(1).ToString()
                AccountNo = mytable2.Rows(inti).Item(2).ToString()
                AccountName = mytable2.Rows(inti).Item(3).ToString()
                NetPaybleAmount = mytable2.Rows(inti).Item(4).ToString()
                Narration = mytable2.Rows(inti).Item(5).ToString()
                DrAmount = mytable2.Rows(inti).Item(6).ToString()
                CrAmount = mytable2.Rows(inti).Item(7).ToString()
                ' With Class1 5 and RollNo 12, the stored name becomes the student's name followed
                ' by ", 5, 12".
                AccountName = AccountName + ", " + CrAmount + ", " + NetPaybleAmount

                ' Tests the raw Name column rather than AccountName, because AccountName always
                ' contains the appended commas and is never empty.
                If mytable2.Rows(inti).Item(3).ToString() <> "" Then
                    ' CDate parses the date read back as text, and Format turns it into day,
                    ' abbreviated month and four-digit year, which is inserted as a string.
                    Dated = Format(CDate(Dated), "dd-MMM-yyyy")

                    ' RollNo goes into AreaSL and Total into DrAmount. Dated skips SqlText because
                    ' the Format output has no quotes.
                    strQueryFromRegister = "Insert into tblLedger(InvNo, Dated,AccountNo,AccountName, AreaSL,Narration, DrAmount,Station,CrAmount) values('" & SqlText(InvNo) & "','" & Dated & "','" & SqlText(AccountNo) & "','" & SqlText(AccountName) & "','" & SqlText(NetPaybleAmount) & "','" & SqlText(Narration) & "','" & SqlText(DrAmount) & "','Fee Book','0.00')"
                    getSQLResult(strQueryFromRegister, False)
                End If
            Next
            ' The payment pass has no status filter; Id becomes the account number and AMonth the
            ' narration.
            strQuery = "Select EntryNo,Dated,Id,Name,AMonth,Amount from tblPayment where Dated >= # " & AccessDate(DtpDate1.Value) & " #  and Dated <= # " & AccessDate(dtpDate2.Value) & " # "
            mytable2 = Nothing
            mytable2 = getSQLResult(strQuery, False)
            inti = 0
            intRecordCount = 0
            intRecordCount = mytable2.Rows.Count
            For inti = 0 To intRecordCount - 1
                InvNo = mytable2.Rows(inti).Item(0).ToString()
                Dated = mytable2.Rows(inti).Item(1).ToString()
                AccountNo = mytable2.Rows(inti).Item(2).ToString()
                AccountName = mytable2.Rows(inti).Item(3).ToString()
                Narration = mytable2.Rows(inti).Item(4).ToString()
                DrAmount = mytable2.Rows(inti).Item(5).ToString()

                If AccountName <> "" Then
                    Dated = Format(CDate(Dated), "dd-MMM-yyyy")
                    ' The payment Amount is written to CrAmount even though it was read into
                    ' DrAmount; the ledger's DrAmount is fixed at 0.00 and AreaSl is left empty.
                    strQueryFromPayment = "Insert into tblLedger(InvNo, Dated,AccountNo,AccountName,Narration, CrAmount,Station,AreaSl,DrAmount) values('" & SqlText(InvNo) & "','" & Dated & "','" & SqlText(AccountNo) & "','" & SqlText(AccountName) & "','" & SqlText(Narration) & "','" & SqlText(DrAmount) & "','Expance (Salary)','','0.00')"
                    getSQLResult(strQueryFromPayment, False)
                End If
            Next

            ' Expense rows carry no account number; Head serves as the name and Remarks as the
            ' narration.
            strQuery = "Select Id,Dated,Head,Remarks,Amount from tblExpance where Dated >= # " & AccessDate(DtpDate1.Value) & " #  and Dated <= # " & AccessDate(dtpDate2.Value) & " # "
            mytable2 = Nothing
            mytable2 = getSQLResult(strQuery, False)
            inti = 0
            intRecordCount = 0
            intRecordCount = mytable2.Rows.Count
            For inti = 0 To intRecordCount - 1
                InvNo = mytable2.Rows(inti).Item(0).ToString()
                Dated = mytable2.Rows(inti).Item(1).ToString()
                AccountName = mytable2.Rows(inti).Item(2).ToString()
                Narration = mytable2.Rows(inti).Item(3).ToString()
                DrAmount = mytable2.Rows(inti).Item(4).ToString()
                If AccountName <> "" Then
                    Dated = Format(CDate(Dated), "dd-MMM-yyyy")
                    ' Expense rows get an empty AccountNo and AreaSL, and their Amount goes into
                    ' CrAmount.
                    strQueryFromExpance = "Insert into tblLedger(InvNo, Dated,AccountName,Narration, CrAmount,Station,AccountNo,AreaSL,DrAmount) values('" & SqlText(InvNo) & "','" & Dated & "','" & SqlText(AccountName) & "','" & SqlText(Narration) & "','" & SqlText(DrAmount) & "','Expance Book','','','0.00')"
                    getSQLResult(strQueryFromExpance, False)
                End If
            Next
            gridRegister.Visible = True
            ' The aliases rename ledger columns for display; sorting by Station keeps each
            ' source's rows together.
            strGridQuery = "Select Dated,InvNo as [Entry No],AccountName as [Name],Narration,DrAmount ,CrAmount,AccountNo as [AdmNo],Station as [Group] from tblLedger order by Station,InvNo"
            tablecrgen = New DataTable
            tablecrgen = getSQLResult(strGridQuery, False)
            gridRegister.DataSource = tablecrgen
            ' Column widths and read-only mode are applied only when the ledger has rows.
            If tablecrgen.Rows.Count() > 0 Then
                ' Eight widths, one for each selected column in the same order.
                colarr = New Integer() {80, 80, 150, 120, 100, 100, 100, 100}
                SetGridColWidth(tablecrgen, gridRegister, colarr, "Ralridex")
                gridRegister.ReadOnly = True
            End If

            ' Must run after all three insert passes, since it sums whatever tblLedger holds at
            ' that moment.
            TotalCalculation()
            LnkPaybleAmount.Visible = True
            LnkPaidAmount.Visible = True
            LnkBalance.Visible = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Sums DrAmount and then CrAmount over the whole ledger and shows balance = Dr − Cr with a Dr
    ''' or Cr suffix. For example, Dr 1500.00 and Cr 2000.50 give -500.50, which is shown as "500.50
    ''' Cr". Any conversion error ends in the message box.
    ''' </summary>
    Private Sub TotalCalculation()
        Dim total As String
        Dim intj As Decimal
        Dim totalAmt As Decimal
        Try
            strQuery = "select DrAmount from tblLedger "
            mytable = getSQLResult(strQuery, False)
            totalAmt = 0
            For intj = 0 To mytable.Rows.Count - 1
                ' CDec keeps each amount's paise when adding, so 150.75 counts as
                ' 150.75. An empty or non-numeric amount throws, and the catch below shows the
                ' message.
                totalAmt = totalAmt + CDec(mytable.Rows(Convert.ToInt32(intj))("DrAmount").ToString())
            Next
            ' The Decimal sum is assigned as text, read back with CDec and formatted to two
            ' places, so 1500 shows as 1500.00.
            LnkPaybleAmount.Text = totalAmt
            LnkPaybleAmount.Text = Format(CDec(LnkPaybleAmount.Text), "0.00")
            '-----------------------------------

            strQuery1 = "select CrAmount from tblLedger "
            mytable = getSQLResult(strQuery1, False)
            totalAmt = 0
            For intj = 0 To mytable.Rows.Count - 1
                totalAmt = totalAmt + CDec(mytable.Rows(Convert.ToInt32(intj))("CrAmount").ToString())
            Next
            LnkPaidAmount.Text = totalAmt
            LnkPaidAmount.Text = Format(CDec(LnkPaidAmount.Text), "0.00")
            ' Val reads these totals in full because the "0.00" format writes no grouping
            ' separators.
            LnkBalance.Text = Val(LnkPaybleAmount.Text) - Val(LnkPaidAmount.Text)
            LnkBalance.Text = Format(CDec(LnkBalance.Text), "0.00")
            ' The first character of the formatted balance reveals its sign.
            total = Mid(LnkBalance.Text, 1, 1)

            If total = "-" Then
                total = LnkBalance.Text
                ' Mid from position 2 drops the minus sign; the length argument simply reaches the
                ' end of the text.
                LnkBalance.Text = Mid(total, 2, total.Length)
                LnkBalance.Text = LnkBalance.Text + "  Cr"
            Else
                LnkBalance.Text = LnkBalance.Text + "  Dr"
            End If
            LnkBalance.BringToFront()
            ' Writes the balance text into AreaSl on every ledger row, replacing the RollNo that
            ' fee rows stored there; the print query selects this column with each row.
            getSQLResult("Update tblLedger set AreaSl='" & LnkBalance.Text & "'", False)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        PrintDaySheet()
    End Sub

    ''' <summary>
    ''' Loads the ledger joined with tblCompany as QryLedger and the company table as QryCompany
    ''' into one DataSet. It binds that DataSet to the report's first table, shows the viewer and
    ''' then prints. It reads tblLedger as left by the last rebuild.
    ''' </summary>
    Private Sub PrintDaySheet()
        Try
            Dim objrpt As New CryDaySheet
            Dim reportdsStudent As DataSet
            Dim objfrm As New frmReport
            ' The join has no condition, so each ledger row is repeated once per row in
            ' tblCompany.
            strQuery = "SELECT * FROM tblCompany, tblLedger order by Station,AreaSl,InvNo"
            strQuery1 = "SELECT * FROM tblCompany"
            reportdsStudent = New DataSet()
            reportdaStudent = New OleDbDataAdapter(strQuery, conSoft)

            reportdaStudent.Fill(reportdsStudent, "QryLedger")
            reportdaStudent.Dispose()
            Dim reportdaStudent1 As New OleDbDataAdapter(strQuery1, conSoft)
            reportdaStudent1.Fill(reportdsStudent, "QryCompany")
            reportdaStudent1.Dispose()
            reportdsStudent.Dispose()

            ' Only the report's first table receives the DataSet.
            objrpt.Database.Tables(0).SetDataSource(reportdsStudent)
            objfrm.CRV1.ReportSource = objrpt
            objfrm.CRV1.RefreshReport()
            objfrm.Show()
            ' Sends the report to the printer after the viewer form is shown.
            objfrm.CRV1.PrintReport()
        Catch ex As Exception
            MsgBox(ex.Message())
        End Try
    End Sub

End Class
