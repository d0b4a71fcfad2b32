' Shows account activity for one group (expense, bank or income) between two picked dates. It
' gives either a summary with one row per account, or one account's transactions, and can print
' either view as a Crystal report. When no account name is chosen, Go empties tblLedger, refills
' it with per-account totals from tblTransaction and shows it in gridLedger. When a name is
' chosen, Go lists that account's tblTransaction rows in gridTransaction. Picking a name puts its
' Id into lblAcNo, which the transaction query, its totals and its printout all filter on. The
' methods share the strQuery, strQuery1 and mytable fields as scratch space, so each call
' overwrites what the one before left there.
Imports System.Data.OleDb
Imports Microsoft.Office.Interop
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports System.Management
Public Class frmTranDetails
    Dim strQuery As String
    Dim strQuery1 As String
    Dim Address1 As String
    ''' <summary>
    ''' Row index for the FillDebitCredit loop.
    ''' </summary>
    Dim rowcounter As Integer
    ''' <summary>
    ''' Scratch table reassigned by most query methods here, so it holds only the result of the
    ''' latest query.
    ''' </summary>
    Dim mytable As DataTable
    Dim mytable2 As DataTable
    Dim mytable3 As DataTable
    Dim var As String
    Dim dbSqlCommand As OleDbCommand
    Dim flagInsert As Boolean = False
    Dim nonNumberEntered As Boolean = False
    Dim flagCrAmount As Boolean = False
    Dim flagDrAmount As Boolean = False
    Dim FlagcomboInvNo As Boolean = False
    Dim reportdaStudent As OleDbDataAdapter
    Dim FullPaid As String
    Dim DuplicateValue As String
    ''' <summary>
    ''' Cr and Dr hold, as text, the totals DrCrCalculation last worked out for the account in
    ''' AccountNo.
    ''' </summary>
    Dim Cr As String
    Dim Dr As String
    Dim AcGroup As String
    Dim DrAmt As String
    Dim CrAmt As String
    ''' <summary>
    ''' AccountNo and AccountName describe the account being processed by the current pass of the
    ''' fillLedger2 loop.
    ''' </summary>
    Dim AccountNo As String
    Dim AccountName As String
    Dim InvNo As String
    Dim Dated As String
    Dim DrAmount As String
    Dim CrAmount As String
    Dim NetPaybleAmount As String
    ''' <summary>
    ''' The list is refilled on every focus from the group of the checked radio button, sorted by
    ''' name. If no group button is checked, the old list stays but still drops down.
    ''' </summary>
    Private Sub cboAcName_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboAcName.GotFocus
        If rdoExpance.Checked = True Then
            FillCombo(cboAcName, conSoft, "select Name from tblAccountMaster  where Groupp='Expance'  order by Name ", "Name", "")
        ElseIf rdoBank.Checked = True Then
            FillCombo(cboAcName, conSoft, "select Name from tblAccountMaster  where Groupp='Bank'   order by Name ", "Name", "")
        ElseIf rdoIncome.Checked = True Then
            FillCombo(cboAcName, conSoft, "select Name from tblAccountMaster  where Groupp='Income'  order by Name ", "Name", "")
        End If
        cboAcName.DroppedDown = True
    End Sub
    Private Sub cmdGo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGo.Click
        ' An empty name picks the summary path. The delete removes every row of tblLedger, so the
        ' summary holds only the accounts of this run.
        If cboAcName.Text = "" Then
            getSQLResult("delete from tblLedger ", False)
            fillLedger2()
        Else
            FillAcTransaction()
        End If
    End Sub

    ''' <summary>
    ''' Builds the summary. For each account of the chosen group it totals the dated transactions,
    ''' stores one tblLedger row with the net balance and a Dr/Cr marker, then binds the table to
    ''' the grid and shows the grand totals.
    ''' </summary>
    Private Sub fillLedger2()
        Try
            gridLedger.DataSource = Nothing
            If rdoExpance.Checked = True Then
                strQuery = "Select Id,Name from tblAccountMaster where Groupp='Expance'  "
            ElseIf rdoIncome.Checked = True Then
                strQuery = "Select Id,Name from tblAccountMaster where Groupp='Income'  "
            Else
                strQuery = "Select Id,Name from tblAccountMaster where Groupp='Bank'  "
            End If
            ' The loop walks mytable3 rather than mytable because DrCrCalculation reassigns
            ' mytable on each pass, which would replace the rows being walked.
            mytable3 = getSQLResult(strQuery, False)
            Dim intCnt As Integer
            Dim intRow As Integer
            intCnt = mytable3.Rows.Count
            For intRow = 0 To intCnt - 1
                AccountNo = mytable3.Rows(intRow).Item(0).ToString
                AccountName = mytable3.Rows(intRow).Item(1).ToString
                ' This must run before Result is worked out. It reads AccountNo and leaves its
                ' totals in the Dr and Cr fields. If it fails, the message is shown and a total
                ' not yet worked out stays at zero.
                DrCrCalculation()
                Dim Result As String
                ' Debit minus credit gives the balance, and a leading minus means credit. For
                ' example, Dr 150 and Cr 200 give "-50", which is stored as "50" with marker Cr.
                Result = Val(Dr) - Val(Cr)
                If Mid(Result, 1, 1) = "-" Then
                    Result = Mid(Result, 2, Result.Length)
                    Address1 = "Cr"
                Else
                    Address1 = "Dr"
                End If
                ' Doubling apostrophes keeps a name such as O'Neil from ending the SQL string
                ' literal early. The amounts are written as text.
                strQuery = "Insert into tblLedger(AccountNo,AccountName, DrAmount,CrAmount,CurrBalance,AreaSl) values('" & AccountNo & "','" & Replace(AccountName, "'", "''") & "','" & Dr & "','" & Cr & "','" & Result & "','" & Address1 & "')"
                getSQLResult(strQuery, False)
            Next
            gridLedger.Visible = True
            '************************************grid part*********************************************
            Dim sql As String = "Select AccountName as [Head],DrAmount,CrAmount,CurrBalance as [Balance],AreaSl as [M] from tblLedger  order by AccountName "
            Dim myTableBig As New DataTable
            myTableBig = getSQLResult(sql, False)
            gridLedger.DataSource = myTableBig

            ' Widths apply in column order: Head, DrAmount, CrAmount, Balance, M.
            Dim gridColWidths() As Integer = {400, 100, 100, 100, 20}
            SetGridColWidth(myTableBig, gridLedger, gridColWidths, "Ralridex")
            gridLedger.ReadOnly = True
            gridLedger.Visible = True
            gridTransaction.Visible = False

            ' The totals come from all of tblLedger. After the delete and inserts above, that is
            ' just this group's rows.
            TotalCalculation()
            LnkPaybleAmount.Visible = True
            LnkPaidAmount.Visible = True
            LnkBalance.Visible = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub FillAcTransaction()
        gridTransaction.DataSource = Nothing
        '************************************grid part*********************************************
        Dim sql As String = "Select CashId as [Id], Date1,Dr,Cr,Remarks from tblTransaction where AcNo ='" & lblAcNo.Text & "' and Date1 >=  #" & DtpDate1.Text & "#   and Date1 <=#  " & dtpDate2.Text & " #   order by CashId"
        Dim mytable As New DataTable
        mytable = getSQLResult(sql, False)
        gridTransaction.DataSource = mytable

        Dim gridColWidths() As Integer = {200, 150, 140, 140, 200}
        SetGridColWidth(mytable, gridTransaction, gridColWidths, "Ralridex")
        gridTransaction.ReadOnly = True
        gridLedger.Visible = False
        gridTransaction.Visible = True
        ' Total repeats this filter, so the figures below the grid match its rows.
        Total()
        LnkPaybleAmount.Visible = True
        LnkPaidAmount.Visible = True
        LnkBalance.Visible = True
    End Sub

    ''' <summary>
    ''' Computes a running balance over tblLedger in Dated, InvNo order and writes each step back.
    ''' For example, rows (100,0), (0,30) and (0,120) give 100 Dr, 70 Dr and then 50 Cr.
    ''' </summary>
    Private Sub FillDebitCredit()
        Try
            strQuery = "Select DrAmount,CrAmount,InvNo from tblLedger order by Dated,InvNo "
            mytable = Nothing
            mytable = getSQLResult(strQuery, False)
            Dim oldBalanceAmount As Decimal
            For rowcounter = 0 To mytable.Rows.Count - 1
                DrAmount = mytable.Rows(rowcounter).Item(0).ToString
                CrAmount = mytable.Rows(rowcounter).Item(1).ToString
                InvNo = mytable.Rows(rowcounter).Item(2).ToString
                ' oldBalanceAmount starts at zero and carries from row to row.
                oldBalanceAmount = (Val(DrAmount) + oldBalanceAmount) - Val(CrAmount)
                Dim Result As String
                Result = Val(oldBalanceAmount)
                Dim ResultSrc As String
                ResultSrc = Mid(oldBalanceAmount, 1, 1)
                If ResultSrc = "-" Then
                    Result = Mid(Result, 2, Result.Length)
                    Address1 = "Cr"
                Else
                    Address1 = "Dr"
                End If
                ' The update matches on InvNo. Rows that share an InvNo all end up with the
                ' balance of the last of them in the loop.
                strQuery = "Update tblLedger set CurrBalance = '" + Result + " ' ,AreaSl='" + Address1 + "' where InvNo='" & InvNo & "' "
                getSQLResult(strQuery, False)
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Sums DrAmount and CrAmount over the whole of tblLedger and shows the totals and their
    ''' difference. For example, 300 and 450.5 give "-150.50", which is shown as "150.50  Cr".
    ''' </summary>
    Private Sub TotalCalculation()
        Try
            Dim srtSign As String
            Dim i As Decimal
            Dim x As Decimal
            strQuery = "select DrAmount from tblLedger "
            mytable = getSQLResult(strQuery, False)
            Dim TotalDrAmount As Decimal
            ' With no rows, count is -1 and the loop never runs, so the total is 0 and the balance
            ' reads "0.00  Dr".
            Dim count As Decimal = mytable.Rows.Count - 1
            For i = 0 To count Step 1
                TotalDrAmount = TotalDrAmount + Val(mytable.Rows(i)("DrAmount").ToString)
            Next
            LnkPaybleAmount.Text = TotalDrAmount
            ' Round-tripping through Decimal with format "0.00" shows two decimals, so 300 becomes
            ' "300.00".
            LnkPaybleAmount.Text = Format(CType(LnkPaybleAmount.Text, Decimal), "0.00")

            strQuery1 = "select CrAmount from tblLedger "
            mytable = getSQLResult(strQuery1, False)
            Dim TotalCrAmount As Decimal
            For x = 0 To mytable.Rows.Count - 1 Step 1
                TotalCrAmount = TotalCrAmount + Val(mytable.Rows(x)("CrAmount").ToString)
            Next
            LnkPaidAmount.Text = TotalCrAmount
            LnkPaidAmount.Text = Format(CType(LnkPaidAmount.Text, Decimal), "0.00")

            LnkBalance.Text = Val(LnkPaybleAmount.Text) - Val(LnkPaidAmount.Text)
            LnkBalance.Text = Format(CType(LnkBalance.Text, Decimal), "0.00")

            ' The sign is read from the formatted text, and the minus is cut off so the balance is
            ' shown as a positive figure with Cr or Dr.
            srtSign = Mid(LnkBalance.Text, 1, 1)
            If srtSign = "-" Then
                srtSign = LnkBalance.Text
                LnkBalance.Text = Mid(srtSign, 2, srtSign.Length)
                LnkBalance.Text = LnkBalance.Text + "  Cr"
            Else
                LnkBalance.Text = LnkBalance.Text + "  Dr"
            End If
            LnkBalance.BringToFront()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Works like TotalCalculation, but over the tblTransaction rows of the account in lblAcNo
    ''' inside the picked dates.
    ''' </summary>
    Private Sub Total()
        Try
            Dim srtSign As String
            Dim i As Decimal
            Dim x As Decimal
            strQuery = "select Dr from tblTransaction where AcNo ='" & lblAcNo.Text & "' and Date1 >=  #" & DtpDate1.Text & "#   and Date1 <=#  " & dtpDate2.Text & " # "
            mytable = getSQLResult(strQuery, False)
            Dim TotalDrAmount As Decimal
            Dim count As Decimal = mytable.Rows.Count - 1
            For i = 0 To count Step 1
                TotalDrAmount = TotalDrAmount + Val(mytable.Rows(i)("Dr").ToString)
            Next
            LnkPaybleAmount.Text = TotalDrAmount
            LnkPaybleAmount.Text = Format(CType(LnkPaybleAmount.Text, Decimal), "0.00")

            strQuery1 = "select Cr from tblTransaction where  AcNo ='" & lblAcNo.Text & "' and Date1 >=  #" & DtpDate1.Text & "#   and Date1 <=#  " & dtpDate2.Text & " # "
            mytable = getSQLResult(strQuery1, False)
            Dim TotalCrAmount As Decimal
            For x = 0 To mytable.Rows.Count - 1 Step 1
                TotalCrAmount = TotalCrAmount + Val(mytable.Rows(x)("Cr").ToString)
            Next
            LnkPaidAmount.Text = TotalCrAmount
            LnkPaidAmount.Text = Format(CType(LnkPaidAmount.Text, Decimal), "0.00")

            LnkBalance.Text = Val(LnkPaybleAmount.Text) - Val(LnkPaidAmount.Text)

            LnkBalance.Text = Format(CType(LnkBalance.Text, Decimal), "0.00")

            srtSign = Mid(LnkBalance.Text, 1, 1)
            If srtSign = "-" Then
                srtSign = LnkBalance.Text
                LnkBalance.Text = Mid(srtSign, 2, srtSign.Length)
                LnkBalance.Text = LnkBalance.Text + "  Cr"
            Else
                LnkBalance.Text = LnkBalance.Text + "  Dr"
            End If
            LnkBalance.BringToFront()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Totals the Cr and then the Dr column of tblTransaction for AccountNo inside the picked
    ''' dates, and leaves the results in the Cr and Dr fields for fillLedger2.
    ''' </summary>
    Private Sub DrCrCalculation()
        Try
            ' The reset comes first, so an account with no rows, or a failed query, cannot inherit
            ' the totals of the previous account.
            Dr = "0"
            Cr = "0"
            Dim i As Decimal
            Dim x As Decimal
            strQuery1 = "select Cr from tblTransaction where AcNo ='" & AccountNo & "' and Date1 >=  #" & DtpDate1.Text & "#   and Date1 <=#  " & dtpDate2.Text & " # "
            mytable = getSQLResult(strQuery1, False)
            Dim TotalCrAmount As Decimal
            For x = 0 To mytable.Rows.Count - 1 Step 1
                ' Val keeps each amount's fractional part. An empty or non-numeric
                ' cell counts as zero.
                TotalCrAmount = TotalCrAmount + Val(mytable.Rows(x)("Cr").ToString())
            Next
            Cr = TotalCrAmount

            strQuery = "select Dr from tblTransaction where AcNo ='" & AccountNo & "' and Date1 >=  #" & DtpDate1.Text & "#   and Date1 <=#  " & dtpDate2.Text & " # "
            mytable = getSQLResult(strQuery, False)
            Dim TotalDrAmount As Decimal
            Dim count As Decimal = mytable.Rows.Count - 1

            For i = 0 To count Step 1
                TotalDrAmount = TotalDrAmount + Val(mytable.Rows(i)("Dr").ToString)
            Next
            Dr = TotalDrAmount

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Close ends the form, and Dispose then releases its controls.
    ''' </summary>
    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
        Me.Dispose()
    End Sub
    Private Sub cboAcName_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboAcName.SelectedIndexChanged
        ' The lookup needs an exact name match. Apostrophes are doubled so the name stays inside
        ' the SQL literal.
        loadindividualAccount("Select * from tblAccountMaster where Name = '" & Replace(cboAcName.Text, "'", "''") & "'")
    End Sub
    ''' <summary>
    ''' Reads the account rows for the given query and puts the Id of the first match into lblAcNo.
    ''' If there is no match, it clears lblAcNo, so later transaction queries find no rows.
    ''' </summary>
    Private Sub loadindividualAccount(ByVal strsql As String)
        Try
            Dim da As OleDbDataAdapter
            Dim ds As DataSet
            ds = New DataSet()
            Dim dr As DataRow
            ds.Clear()
            da = New OleDbDataAdapter(strsql, conSoft)
            da.Fill(ds, "tblAccountMaster")
            If ds.Tables("tblAccountMaster").Rows.Count > 0 Then
                dr = ds.Tables("tblAccountMaster").Rows(0)
                lblAcNo.Text = dr.Item("Id").ToString()
            Else
                lblAcNo.Text = ""
            End If
            da.Dispose()
            ds.Dispose()
        Catch
            ' On failure the message is shown and lblAcNo keeps whatever it held before.
            MsgBox(Err.Description)
            Exit Sub
        End Try
    End Sub
    ''' <summary>
    ''' Uses the same empty-name test as Go to choose between the summary and the transaction
    ''' printout.
    ''' </summary>
    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        If cboAcName.Text = "" Then
            PrintLedger()
        Else
            PrintTransaction()
        End If
    End Sub
    ''' <summary>
    ''' Prints tblLedger as the last Go left it; nothing is rebuilt here. QryLedger pairs every
    ''' ledger row with every tblCompany row, and QryCompany holds the company rows alone. The
    ''' dataset goes to the report's first table before the viewer is shown and printing starts.
    ''' </summary>
    Private Sub PrintLedger()
        Try
            Dim crystalReport As New CryLedger()
            Dim frmReport As New frmReport()
            strQuery = "SELECT * FROM tblCompany, tblLedger order by Dated,InvNo"
            strQuery1 = "SELECT * FROM tblCompany"
            Dim dstStudent As DataSet = New DataSet()

            reportdaStudent = New OleDb.OleDbDataAdapter(strQuery, conSoft)

            reportdaStudent.Fill(dstStudent, "QryLedger")
            reportdaStudent.Dispose()
            Dim x As New OleDbDataAdapter(strQuery1, conSoft)
            x.Fill(dstStudent, "QryCompany")
            x.Dispose()
            dstStudent.Dispose()

            crystalReport.Database.Tables(0).SetDataSource(dstStudent)

            '--- Pass the report to the ShoolReports control (name=CRV1)
            frmReport.CRV1.ReportSource = crystalReport

            '--- Tell the ShoolReports controls to refresh itself
            frmReport.CRV1.RefreshReport()

            '--- Show the form containing the ShoolReports control
            frmReport.Show()
            frmReport.CRV1.PrintReport()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Prints the same rows FillAcTransaction shows, because it applies the same account and
    ''' inclusive date filter. Each transaction row is paired with the FirmId of every tblCompany
    ''' row.
    ''' </summary>
    Private Sub PrintTransaction()
        Try
            Dim crystalReport As New CryTran()
            Dim frmReport As New frmReport()
            strQuery = "SELECT tblCompany.FirmId, tblTransaction.* FROM tblCompany, tblTransaction " _
              & " where tblTransaction.AcNo ='" & lblAcNo.Text & "' " _
              & " and tblTransaction.Date1 >=  #" & DtpDate1.Text & "#   and tblTransaction.Date1 <=#  " & dtpDate2.Text & " #" _
              & " order by tblTransaction.CashId "
            strQuery1 = "SELECT * FROM tblCompany"
            Dim dstStudent As DataSet = New DataSet()
            reportdaStudent = New OleDb.OleDbDataAdapter(strQuery, conSoft)
            reportdaStudent.Fill(dstStudent, "QryTran")
            reportdaStudent.Dispose()

            Dim x As New OleDbDataAdapter(strQuery1, conSoft)
            x.Fill(dstStudent, "QryCompany")
            x.Dispose()
            dstStudent.Dispose()
            crystalReport.Database.Tables(0).SetDataSource(dstStudent)

            '--- Pass the report to the ShoolReports control (name=CRV1)
            frmReport.CRV1.ReportSource = crystalReport

            '--- Tell the ShoolReports controls to refresh itself
            frmReport.CRV1.RefreshReport()

            '--- Show the form containing the ShoolReports control
            frmReport.Show()
            frmReport.CRV1.PrintReport()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Both dates start at today. With the expense group checked and no account number set, the
    ''' first Go builds today's expense summary.
    ''' </summary>
    Private Sub frmTranDetails_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DtpDate1.Value = Today
        dtpDate2.Value = Today
        rdoExpance.Checked = True
        lblAcNo.Text = ""
    End Sub
End Class
