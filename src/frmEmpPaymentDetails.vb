' Shows an employee payment ledger in one of two modes, chosen by whether an employee name is
' selected. With no name, fillLedger2 empties tblLedger and rebuilds it with one row of debit,
' credit and net balance per employee for the date range. With a name, FillAcTransaction lists
' that employee's tblEmpPayment rows for the range. Either way a totals routine fills the three
' link labels, and printing follows the same split. The methods share class-level fields
' (strQuery, mytable, AccountNo, Dr, Cr), so DrCrCalculation must run only after AccountNo is set,
' and it overwrites mytable.
Option Explicit On

Public Class frmEmpPaymentDetails
    Dim strQuery As String
    Dim strQuery1 As String
    Dim Address1 As String
    Dim rowcounter As Integer
    Dim mytable, mytable2, mytable3 As Data.DataTable
    Dim var As String
    Dim dbSqlCommand As OleDb.OleDbCommand
    Dim flagInsert As Boolean = False
    Dim nonNumberEntered As Boolean = False
    Dim flagCrAmount As Boolean = False
    Dim flagDrAmount As Boolean = False
    Dim FlagcomboInvNo As Boolean = False
    Dim reportdaStudent As OleDb.OleDbDataAdapter
    Dim FullPaid, DuplicateValue As String
    Dim Cr, Dr, AcGroup, DrAmt, CrAmt, AccountNo, AccountName, InvNo, Dated As String
    Dim DrAmount, CrAmount, NetPaybleAmount As String


    Private Sub cboAcName_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboAcName.GotFocus
        ' The list is reloaded from tblEmployee on every focus, then opened at once, so newly
        ' added employees appear without reopening the form.
        FillCombo(cboAcName, conSoft, "select Name from tblEmployee order by Name ", "Name", "")
        cboAcName.DroppedDown = True
    End Sub

    Private Sub cmdGo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdGo.Click
        ' An empty name means the all-employee summary, and tblLedger is cleared first so earlier
        ' runs leave no rows behind. Otherwise the account in lblAcNo, set when a name is
        ' selected, is listed.
        If cboAcName.Text = "" Then
            getSQLResult("delete from tblLedger ", False)
            fillLedger2()

        Else
            FillAcTransaction()
        End If
    End Sub
    Private Sub fillLedger2()
        Dim SQLStr As String
        Dim mydatatable As Object
        Try
            Dim NetBalance As String
            Dim Sign As String
            gridLedger.DataSource = Nothing
            strQuery = ("Select Id,Name from tblEmployee ")
            ' The employee list goes into mytable3 because DrCrCalculation reuses mytable and
            ' strQuery on every pass of the loop below.
            mytable3 = getSQLResult(strQuery, False)
            Dim CountValue As Integer = mytable3.Rows.Count
            For i As Integer = 0 To CountValue - 1
                AccountNo = mytable3.Rows(i).Item(0).ToString
                AccountName = mytable3.Rows(i).Item(1).ToString
                DrCrCalculation()
                ' Net balance is debit minus credit, kept as text. For example, Dr 500 and Cr 800
                ' give "-300".
                NetBalance = Val(Dr) - Val(Cr)

                Sign = Mid(NetBalance, 1, 1)
                ' A leading minus is stripped and the balance is marked "Cr", so "-300" is stored
                ' as 300 Cr. Zero or positive values are marked "Dr".
                If Sign = "-" Then
                    NetBalance = Mid(NetBalance, 2, NetBalance.Length)
                    Address1 = "Cr"
                Else
                    Address1 = "Dr"
                End If
                strQuery = "Insert into tblLedger(AccountNo,AccountName, DrAmount,CrAmount,CurrBalance,AreaSl) values('" & Replace(AccountNo, "'", "''") & "','" & Replace(AccountName, "'", "''") & "','" & Dr & "','" & Cr & "','" & NetBalance & "','" & Address1 & "')"
                getSQLResult(strQuery, False)
            Next

            gridLedger.Visible = True
            ' AreaSl holds the Dr/Cr marker and is shown under the heading M. The five widths
            ' below match the five selected columns in order.
            SQLStr = "Select AccountName as [Head],DrAmount,CrAmount,CurrBalance as [Balance],AreaSl as [M] from tblLedger  order by AccountName "
            mydatatable = New DataTable
            mydatatable = getSQLResult(SQLStr, False)
            gridLedger.DataSource = mydatatable
            Dim ColWidth() As Integer = {400, 100, 100, 100, 20}
            SetGridColWidth(mydatatable, gridLedger, ColWidth, "Kiran")
            gridLedger.ReadOnly = True
            gridLedger.Visible = True
            gridTransaction.Visible = False
            ' The totals are read back from the tblLedger rows just inserted, so they cover every
            ' employee for the chosen range.
            Call TotalCalculation()

            LnkPaybleAmount.Visible = True
            LnkPaidAmount.Visible = True
            LnkBalance.Visible = True

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


    End Sub
    Private Sub FillAcTransaction()
        gridTransaction.DataSource = Nothing
        Dim SQLStr As String
        ' The range uses the pickers' displayed text inside # date delimiters, and both ends are
        ' inclusive. If lblAcNo is empty, the filter is AcNo = ''.
        SQLStr = "Select CashId as [Id], Date1,Dr,Cr from tblEmpPayment where AcNo ='" & Replace(lblAcNo.Text, "'", "''") & "' and Date1 >=  #" & DtpDate1.Text & "#   and Date1 <=#  " & dtpDate2.Text & " #   order by CashId"
        Dim mydatatable As Object = New DataTable
        mydatatable = getSQLResult(SQLStr, False)
        gridTransaction.DataSource = mydatatable
        Dim ColWidth() As Integer = {200, 150, 140, 140}
        SetGridColWidth(mydatatable, gridTransaction, ColWidth, "Kiran")
        gridTransaction.ReadOnly = True
        gridLedger.Visible = False
        gridTransaction.Visible = True
        ' Total repeats the same account and date filter, so the link labels match the grid.
        Call Total()

        LnkPaybleAmount.Visible = True
        LnkPaidAmount.Visible = True
        LnkBalance.Visible = True

    End Sub
    ''' <summary>
    ''' Recomputes CurrBalance and AreaSl for each tblLedger row, matched by InvNo, from that row's
    ''' DrAmount plus CrAmount. For example, 200 and -350 give -150, which is written as 150 with
    ''' the marker Cr.
    ''' </summary>
    Private Sub FillDebitCredit()
        Try
            Dim DebitCredit As Decimal
            Dim NetBalance As String
            Dim Sign As String

            strQuery = ("Select DrAmount,CrAmount,InvNo from tblLedger order by Dated,InvNo ")
            mytable = Nothing
            mytable = getSQLResult(strQuery, False)
            For i As Integer = 0 To mytable.Rows.Count - 1
                DrAmount = mytable.Rows(i).Item(0).ToString
                CrAmount = mytable.Rows(i).Item(1).ToString
                InvNo = mytable.Rows(i).Item(2).ToString
                DebitCredit = (Val(DrAmount) + Val(CrAmount))
                NetBalance = Val(DebitCredit)
                ' The Decimal is turned into text here, so a negative sum begins with "-".
                Sign = Mid(DebitCredit, 1, 1)
                If Sign = "-" Then
                    NetBalance = Mid(NetBalance, 2, NetBalance.Length)
                    Address1 = "Cr"
                Else
                    Address1 = "Dr"
                End If
                ' If several rows share an InvNo, each pass updates all of them, so the last row
                ' read for that InvNo decides their stored balance.
                strQuery = "Update tblLedger set CurrBalance = '" & Replace(NetBalance, "'", "''") & " ' ,AreaSl='" & Address1 & "' where InvNo='" & Replace(InvNo, "'", "''") & "' "
                getSQLResult(strQuery, False)
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub TotalCalculation()
        Try
            Dim RecCount, Amount As Decimal
            Dim Sign As String
            strQuery = ("select DrAmount from tblLedger ")
            mytable = getSQLResult(strQuery, False)
            Amount = 0
            For RecCount = 0 To mytable.Rows.Count - 1
                ' An empty or non-numeric value raises an error, and the totals stop at the
                ' message box.
                Amount = Amount + CDec(mytable.Rows(RecCount)("DrAmount").ToString)
            Next
            ' The sum is shown with two decimals, so 1250 becomes "1250.00".
            LnkPaybleAmount.Text = Amount
            LnkPaybleAmount.Text = Format(CDec(LnkPaybleAmount.Text), "0.00")

            strQuery1 = ("select CrAmount from tblLedger ")
            mytable = getSQLResult(strQuery1, False)
            Amount = 0
            For RecCount = 0 To mytable.Rows.Count - 1
                Amount = Amount + CDec(mytable.Rows(RecCount)("CrAmount").ToString)
            Next
            LnkPaidAmount.Text = Amount
            LnkPaidAmount.Text = Format(CDec(LnkPaidAmount.Text), "0.00")

            ' The balance is payable minus paid, re-formatted, then shown unsigned with a marker.
            ' For example, 100.00 - 150.00 gives "-50.00" and is displayed as "50.00  Cr".
            LnkBalance.Text = Val(LnkPaybleAmount.Text) - Val(LnkPaidAmount.Text)
            LnkBalance.Text = Format(CDec(LnkBalance.Text), "0.00")
            Sign = Mid(LnkBalance.Text, 1, 1)
            If Sign = "-" Then
                Sign = LnkBalance.Text
                LnkBalance.Text = Mid(Sign, 2, Sign.Length)
                LnkBalance.Text = LnkBalance.Text & "  Cr"
            Else
                LnkBalance.Text = LnkBalance.Text & "  Dr"
            End If
            LnkBalance.BringToFront()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Works like TotalCalculation, but sums tblEmpPayment for the selected account and date range
    ''' instead of the whole tblLedger.
    ''' </summary>
    Private Sub Total()
        Try
            Dim RecCount, Amount As Decimal
            Dim Sign As String


            strQuery = "select Dr from tblEmpPayment where AcNo ='" & Replace(lblAcNo.Text, "'", "''") & "' and Date1 >=  #" & DtpDate1.Text & "#   and Date1 <=#  " & dtpDate2.Text & " # "

            mytable = getSQLResult(strQuery, False)
            Amount = 0
            For RecCount = 0 To mytable.Rows.Count - 1
                Amount = Amount + CDec(mytable.Rows(RecCount)("Dr").ToString)
            Next
            LnkPaybleAmount.Text = Amount
            LnkPaybleAmount.Text = Format(CDec(LnkPaybleAmount.Text), "0.00")


            strQuery1 = ("select Cr from tblEmpPayment where  AcNo ='" & Replace(lblAcNo.Text, "'", "''") & "' and Date1 >=  #" & DtpDate1.Text & "#   and Date1 <=#  " & dtpDate2.Text & " # ")
            mytable = getSQLResult(strQuery1, False)
            Amount = 0
            For RecCount = 0 To mytable.Rows.Count - 1
                Amount = Amount + CDec(mytable.Rows(RecCount)("Cr").ToString)
            Next
            LnkPaidAmount.Text = Amount
            LnkPaidAmount.Text = Format(CDec(LnkPaidAmount.Text), "0.00")

            LnkBalance.Text = Val(LnkPaybleAmount.Text) - Val(LnkPaidAmount.Text)
            LnkBalance.Text = Format(CDec(LnkBalance.Text), "0.00")

            Sign = Mid(LnkBalance.Text, 1, 1)
            If Sign = "-" Then
                Sign = LnkBalance.Text
                LnkBalance.Text = Mid(Sign, 2, Sign.Length)
                LnkBalance.Text = LnkBalance.Text & "  Cr"
            Else
                LnkBalance.Text = LnkBalance.Text & "  Dr"
            End If
            LnkBalance.BringToFront()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Sets the fields Cr and Dr to the sums of the Cr and Dr columns for the employee in AccountNo
    ''' over the picker range. For example, payments with Cr 100 and 250 give Cr "350".
    ''' </summary>
    Private Sub DrCrCalculation()
        Try
            Dim RecCount, Amount As Decimal
            strQuery1 = ("select Cr from tblEmpPayment where AcNo ='" & Replace(AccountNo, "'", "''") & "' and Date1 >=  #" & DtpDate1.Text & "#   and Date1 <=#  " & dtpDate2.Text & " # ")
            mytable = getSQLResult(strQuery1, False)
            Amount = 0
            For RecCount = 0 To mytable.Rows.Count - 1
                Amount = Amount + CDec(mytable.Rows(RecCount)("Cr").ToString)
            Next
            Cr = Amount
            strQuery = "select Dr from tblEmpPayment where AcNo ='" & Replace(AccountNo, "'", "''") & "' and Date1 >=  #" & DtpDate1.Text & "#   and Date1 <=#  " & dtpDate2.Text & " # "
            mytable = getSQLResult(strQuery, False)
            Amount = 0
            For RecCount = 0 To mytable.Rows.Count - 1
                Amount = Amount + CDec(mytable.Rows(RecCount)("Dr").ToString)
            Next
            Dr = Amount
        Catch ex As Exception
            ' The error is passed on to fillLedger2. Its handler shows the message and ends the
            ' loop, so rows already inserted stay in tblLedger.
            Throw
        End Try
    End Sub
    Private Sub cmdExit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        ' Close comes before Dispose, so the form's closing events run before its resources are
        ' released.
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub cboAcName_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboAcName.SelectedIndexChanged
        ' Single quotes in the name are doubled so that names with apostrophes still match.
        Call loadindividualAccount("Select * from tblEmployee where Name = '" & Replace(cboAcName.Text, "'", "''") & "'")

    End Sub
    ''' <summary>
    ''' Puts the Id of the first matching employee into lblAcNo, or an empty string if none matches.
    ''' When names are duplicated, only the first row returned is used.
    ''' </summary>
    Private Sub loadindividualAccount(ByVal strsql As String)
        Try
            Dim mydatadapter As OleDb.OleDbDataAdapter
            Dim myrow As DataRow
            Dim mydataset As DataSet = New DataSet
            mydataset.Clear()
            mydatadapter = New OleDb.OleDbDataAdapter(strsql, conSoft)
            mydatadapter.Fill(mydataset, "tblEmployee")
            If mydataset.Tables("tblEmployee").Rows.Count > 0 Then
                myrow = mydataset.Tables("tblEmployee").Rows(0)
                lblAcNo.Text = myrow("Id").ToString
            Else
                lblAcNo.Text = ""
            End If
            mydatadapter.Dispose()
            mydataset.Dispose()
        Catch
            MsgBox(Err.Description)
        End Try

    End Sub

    Private Sub cmdPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        If cboAcName.Text = "" Then
            PrintLedger()
        Else
            PrintTransaction()
        End If
    End Sub

    Private Sub PrintLedger()
        Try
            Dim objRpt As New CryLedger
            Dim objFrm As New frmReport
            ' The cross join repeats the company columns on every ledger row. Both the joined rows
            ' and the company table go into one DataSet under the names QryLedger and QryCompany.
            strQuery = "SELECT * FROM tblCompany, tblLedger order by Dated,InvNo"
            strQuery1 = "SELECT * FROM tblCompany"
            Dim strDataSet As New DataSet
            reportdaStudent = New OleDb.OleDbDataAdapter(strQuery, conSoft)
            reportdaStudent.Fill(strDataSet, "QryLedger")
            reportdaStudent.Dispose()

            Dim reportdaCompany As OleDb.OleDbDataAdapter
            reportdaCompany = New OleDb.OleDbDataAdapter(strQuery1, conSoft)
            reportdaCompany.Fill(strDataSet, "QryCompany")
            reportdaCompany.Dispose()
            strDataSet.Dispose()
            ' The report's first table gets the whole DataSet. The viewer form is then shown and
            ' sent to print straight away.
            objRpt.Database.Tables(0).SetDataSource(strDataSet)
            objFrm.CRV1.ReportSource = objRpt
            objFrm.CRV1.RefreshReport()
            objFrm.Show()
            objFrm.CRV1.PrintReport()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub PrintTransaction()
        Try
            Dim objRpt As New CryTran
            Dim objFrm As New frmReport
            ' Only FirmId is taken from tblCompany, joined to the selected account's payments in
            ' the same date range as the grid, ordered by CashId.
            strQuery = "SELECT tblCompany.FirmId, tblEmpPayment.* FROM tblCompany, tblEmpPayment  where tblEmpPayment.AcNo ='" & Replace(lblAcNo.Text, "'", "''") & "'  and tblEmpPayment.Date1 >=  #" & DtpDate1.Text & "#   and tblEmpPayment.Date1 <=#  " & dtpDate2.Text & " # order by tblEmpPayment.CashId "
            strQuery1 = "SELECT * FROM tblCompany"
            Dim strDataSet As New DataSet
            reportdaStudent = New OleDb.OleDbDataAdapter(strQuery, conSoft)
            reportdaStudent.Fill(strDataSet, "QryTran")
            reportdaStudent.Dispose()

            Dim reportdaCompany As OleDb.OleDbDataAdapter
            reportdaCompany = New OleDb.OleDbDataAdapter(strQuery1, conSoft)
            reportdaCompany.Fill(strDataSet, "QryCompany")
            reportdaCompany.Dispose()

            strDataSet.Dispose()
            objRpt.Database.Tables(0).SetDataSource(strDataSet)
            objFrm.CRV1.ReportSource = objRpt
            objFrm.CRV1.RefreshReport()
            objFrm.Show()
            objFrm.CRV1.PrintReport()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub frmEmpPaymentDetails_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both pickers start at today, so the first Go covers a single day until the range is
        ' changed. lblAcNo starts empty, which means no account is chosen.
        DtpDate1.Value = Today
        dtpDate2.Value = Today
        lblAcNo.Text = ""
    End Sub
End Class
