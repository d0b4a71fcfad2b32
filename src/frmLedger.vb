' Builds an account ledger for a chosen date range from tblTransaction, either for one account or
' as a summary over every account of the selected group. With no account name picked, Go clears
' tblLedger and fills it with one row per Expance or Income account from DrCrCalculation's totals,
' then shows it in gridLedger. With a name picked, it lists that account's transactions in
' gridTransaction, using the AcNo that the combo's selection loaded into lblAcNo. Both paths end
' by setting the three link labels to the debit total, the credit total and a balance tagged Dr or
' Cr. Fields such as strQuery, mytable, Dr, Cr and Address1 are scratch state that each helper
' overwrites in turn.
Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine
Public Class frmLedger
    Dim strQuery, strQuery1 As String
 
    ''' <summary>
    ''' Holds the side label "Dr" or "Cr" worked out by fillLedger2 and FillDebitCredit, stored in
    ''' tblLedger's AreaSl column.
    ''' </summary>
    Dim Address1 As String

    Dim rowcounter As Integer
    Dim mytable, mytable2, mytable3 As DataTable
    Dim var As String
    Dim dbSqlCommand As OleDbCommand
    Dim flagInsert As Boolean = False
    Dim nonNumberEntered As Boolean = False
    Dim flagCrAmount As Boolean = False
    Dim flagDrAmount As Boolean = False
    Dim FlagcomboInvNo As Boolean = False
    Dim reportdaStudent As OleDbDataAdapter
    ''' <summary>
    ''' AccountNo and AccountName must be set before DrCrCalculation runs, since its queries read
    ''' AccountNo; it hands its sums back through Cr and Dr, which fillLedger2 reads right after.
    ''' </summary>
    Dim FullPaid, DuplicateValue, Cr, Dr, AcGroup, DrAmt, CrAmt, AccountNo, AccountName, InvNo, Dated As String
    Dim DrAmount, CrAmount, NetPaybleAmount As String
 

    ''' <summary>
    ''' The list is reloaded from the account master on every focus, filtered by the radio choice,
    ''' so switching group takes effect the next time the combo gets focus; if neither radio is
    ''' checked, the old items stay.
    ''' </summary>
    Private Sub cboAcName_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboAcName.GotFocus
        If rdoExpance.Checked = True Then
            FillCombo(cboAcName, conSoft, "select AcName from tblAccountMaster  where Groupp='Expance'  order by AcName ", "AcName", "")
        ElseIf rdoIncome.Checked = True Then
            FillCombo(cboAcName, conSoft, "select AcName from tblAccountMaster  where Groupp='Income'   order by AcName ", "AcName", "")
        End If
        cboAcName.DroppedDown = True
    End Sub

    Private Sub cmdGo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGo.Click


        ' An empty name selects the all-accounts summary; clearing tblLedger first keeps rows from
        ' an earlier run out of the new totals, since fillLedger2 only inserts.
        If cboAcName.Text = "" Then
            getSQLResult("delete from tblLedger ", False)
            fillLedger2()
        Else
            ' This path filters by lblAcNo, which only cboAcName_SelectedIndexChanged sets; text
            ' typed without picking an item keeps the previous or empty number.
            FillAcTransaction()
        End If

    End Sub
    ''' <summary>
    ''' For each account of the selected group, sums its transactions in the date range, writes one
    ''' ledger row, then binds tblLedger to the grid and totals it.
    ''' </summary>
    Private Sub fillLedger2()
        Dim a As String
        Try
            gridLedger.DataSource = Nothing
            If rdoExpance.Checked = True Then
                strQuery = "Select AcNo,AcName from tblAccountMaster where Groupp='Expance'  "
            Else
                strQuery = "Select AcNo,AcName from tblAccountMaster where Groupp='Income'  "
            End If
            mytable3 = getSQLResult(strQuery, False)

            Dim i, j As Integer
            j = mytable3.Rows.Count
            For i = 0 To j - 1
                AccountNo = mytable3.Rows(i).Item(0).ToString
                AccountName = mytable3.Rows(i).Item(1).ToString
                DrCrCalculation()
                ' Dr 500 and Cr 800 give "-300"; the minus is stripped to "300" and the side
                ' becomes Cr. Dr 800 and Cr 500 give "300" Dr, and zero gives "0" Dr.
                a = Val(Dr) - Val(Cr)
                Dim ab = Mid(a, 1, 1)
                If ab = "-" Then
                    a = Mid(a, 2, a.Length)
                    Address1 = "Cr"
                Else
                    Address1 = "Dr"
                End If
                ' Quotes in the account number and name are doubled so they fit inside the SQL
                ' literals.
                strQuery = "Insert into tblLedger(AccountNo,AccountName, DrAmount,CrAmount,CurrBalance,AreaSl) values('" & Replace(AccountNo, "'", "''") & "','" & Replace(AccountName, "'", "''") & "','" & Dr & "','" & Cr & "','" & a & "','" & Address1 & "')"
                getSQLResult(strQuery, False)

            Next i
            gridLedger.Visible = True
            Dim strquery2 As String
            strquery2 = "Select AccountName as [Head],DrAmount,CrAmount,CurrBalance as [Balance],AreaSl as [M] from tblLedger  order by AccountName "
            Dim a2 As New DataTable
            a2 = getSQLResult(strquery2, False)
            gridLedger.DataSource = a2
            ' The widths follow the five selected columns in order: Head, DrAmount, CrAmount,
            ' Balance, M.
            SetGridColWidth(a2, gridLedger, New Integer() {400, 100, 100, 100, 20}, "Robin")
            gridLedger.ReadOnly = True
            gridLedger.Visible = True
            gridTransaction.Visible = False
            ' TotalCalculation reads back all of tblLedger, so it has to run after the insert
            ' loop.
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
        Dim strQ As String
        ' The pickers' Text goes between # signs as Access date literals, and both ends of the
        ' range are inclusive.
        strQ = "Select CashId as [Id], Date1,Dr,Cr from tblTransaction where AcNo ='" & Replace(lblAcNo.Text, "'", "''") & "' and Date1 >=  #" & DtpDate1.Text & "#   and Date1 <=#  " & dtpDate2.Text & " #   order by CashId"
        Dim TmpDtb3 As New DataTable
        TmpDtb3 = getSQLResult(strQ, False)
        gridTransaction.DataSource = TmpDtb3
        SetGridColWidth(TmpDtb3, gridTransaction, New Integer() {200, 150, 140, 140}, "Robin")
        gridTransaction.ReadOnly = True
        gridLedger.Visible = False
        gridTransaction.Visible = True
        ' Total reruns the same account and date filter to sum Dr and Cr for the link labels.
        Total()
        LnkPaybleAmount.Visible = True
        LnkPaidAmount.Visible = True
        LnkBalance.Visible = True
    End Sub
    ''' <summary>
    ''' Walks tblLedger in Dated, InvNo order, keeping a running balance that adds DrAmount and
    ''' subtracts CrAmount per row. For example, rows (100, 0) then (0, 250) give 100 Dr, then 150
    ''' Cr. Each result is written back by InvNo, so rows that share an InvNo all end with the last
    ''' balance computed for it.
    ''' </summary>
    Private Sub FillDebitCredit()
        Try
            Dim Curr As Decimal
            Dim a As String
            strQuery = "Select DrAmount,CrAmount,InvNo from tblLedger order by Dated,InvNo "
            mytable = Nothing

            mytable = getSQLResult(strQuery, False)
            Dim i As Integer
            For i = 0 To mytable.Rows.Count - 1
                DrAmount = mytable.Rows(i).Item(0).ToString
                CrAmount = mytable.Rows(i).Item(1).ToString
                InvNo = mytable.Rows(i).Item(2).ToString
                ' Curr starts at zero and carries over between iterations, which is what makes the
                ' balance cumulative.
                Curr = (Val(Curr + Val(DrAmount))) - (Val(CrAmount))

                a = Val(Curr)
                Dim ab = Mid(Curr, 1, 1)
                If ab = "-" Then
                    a = Mid(a, 2, a.Length)
                    Address1 = "Cr"
                Else
                    Address1 = "Dr"
                End If
                strQuery = "Update tblLedger set CurrBalance = '" & a & " ' ,AreaSl='" & Address1 & "' where InvNo='" & Replace(InvNo, "'", "''") & "' "
                getSQLResult(strQuery, False)

            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Sums every DrAmount into the payable link and every CrAmount into the paid link, then shows
    ''' the difference as the balance.
    ''' </summary>
    Private Sub TotalCalculation()
        Dim a As String
        Dim TotalAmount, Total As Decimal
        Try
            strQuery = "select DrAmount from tblLedger "
            mytable = getSQLResult(strQuery, False)
            Total = 0
            ' The Decimal loop variable serves as the row index, counting 0 to Count - 1; an empty
            ' table skips the loop and leaves 0.00.
            For TotalAmount = 0 To mytable.Rows.Count - 1
                Total = Total + CDec(mytable.Rows(TotalAmount)("DrAmount").ToString)
            Next

            LnkPaybleAmount.Text = Total
            LnkPaybleAmount.Text = Format(CDec(LnkPaybleAmount.Text), "0.00")
            strQuery1 = "select CrAmount from tblLedger "
            mytable = getSQLResult(strQuery1, False)
            Total = 0
            For TotalAmount = 0 To mytable.Rows.Count - 1
                Total = Total + CDec(mytable.Rows(TotalAmount)("CrAmount").ToString)
            Next

            LnkPaidAmount.Text = Total
            LnkPaidAmount.Text = Format(CDec(LnkPaidAmount.Text), "0.00")
            ' Payable 1200.00 and paid 1500.50 give -300.50, shown as "300.50  Cr"; a zero or
            ' positive balance is tagged Dr.
            LnkBalance.Text = Val(LnkPaybleAmount.Text) - Val(LnkPaidAmount.Text)
            LnkBalance.Text = Format(CDec(LnkBalance.Text), "0.00")
            a = Mid(LnkBalance.Text, 1, 1)
            If a = "-" Then
                a = LnkBalance.Text
                LnkBalance.Text = Mid(a, 2, a.Length)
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
    ''' Same totalling as TotalCalculation, but it sums Dr and Cr straight from tblTransaction for
    ''' lblAcNo's account over the picker range.
    ''' </summary>
    Private Sub Total()
        Dim a As String
        Dim TotalAmount, Total As Decimal
        Try
            strQuery = "select Dr from tblTransaction where AcNo ='" & Replace(lblAcNo.Text, "'", "''") & "' and Date1 >=  #" & DtpDate1.Text & "#   and Date1 <=#  " & dtpDate2.Text & " # "
            mytable = getSQLResult(strQuery, False)
            Total = 0
            For TotalAmount = 0 To mytable.Rows.Count - 1
                Total = Total + CDec(mytable.Rows(TotalAmount)("Dr").ToString)
            Next

            LnkPaybleAmount.Text = Total
            LnkPaybleAmount.Text = Format(CDec(LnkPaybleAmount.Text), "0.00")

            strQuery1 = "select Cr from tblTransaction where  AcNo ='" & Replace(lblAcNo.Text, "'", "''") & "' and Date1 >=  #" & DtpDate1.Text & "#   and Date1 <=#  " & dtpDate2.Text & " # "
            mytable = getSQLResult(strQuery1, False)
            Total = 0
            For TotalAmount = 0 To mytable.Rows.Count - 1
                Total = Total + CDec(mytable.Rows(TotalAmount)("Cr").ToString)
            Next

            LnkPaidAmount.Text = Total
            LnkPaidAmount.Text = Format(CDec(LnkPaidAmount.Text), "0.00")
            LnkBalance.Text = Val(LnkPaybleAmount.Text) - Val(LnkPaidAmount.Text)
            LnkBalance.Text = Format(CDec(LnkBalance.Text), "0.00")
            a = Mid(LnkBalance.Text, 1, 1)
            If a = "-" Then
                a = LnkBalance.Text
                LnkBalance.Text = Mid(a, 2, a.Length)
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
    ''' Leaves the totals in the shared Cr and Dr fields as text. Each amount goes through CDec, so
    ''' its fraction is kept. An empty or non-numeric cell throws and ends in the message box.
    ''' </summary>
    Private Sub DrCrCalculation()
        ' Resetting to "0" first means a failed query leaves zeros rather than the previous
        ' account's sums, though Cr stays set if only the Dr query fails.
        Cr = "0"
        Dr = "0"
        Try
            Dim TotalAmount, Total As Decimal
            strQuery1 = "select Cr from tblTransaction where AcNo ='" & Replace(AccountNo, "'", "''") & "' and Date1 >=  #" & DtpDate1.Text & "#   and Date1 <=#  " & dtpDate2.Text & " # "
            mytable = getSQLResult(strQuery1, False)
            Total = 0
            For TotalAmount = 0 To mytable.Rows.Count - 1
                Total = Total + CDec(mytable.Rows(TotalAmount)("Cr").ToString)
            Next
            ' Assigning the Decimal turns it into text, for example 250.5 becomes "250.5", which
            ' fillLedger2 later parses with Val.
            Cr = Total
            strQuery = "select Dr from tblTransaction where AcNo ='" & Replace(AccountNo, "'", "''") & "' and Date1 >=  #" & DtpDate1.Text & "#   and Date1 <=#  " & dtpDate2.Text & " # "
            mytable = getSQLResult(strQuery, False)
            Total = 0
            For TotalAmount = 0 To mytable.Rows.Count - 1
                Total = Total + CDec(mytable.Rows(TotalAmount)("Dr").ToString)
            Next

            Dr = Total


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub cboAcName_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboAcName.SelectedIndexChanged
        ' The chosen name is looked up with its quotes doubled, so the resulting account number
        ' lands in lblAcNo.
        loadindividualAccount("Select * from tblAccountMaster where AcName = '" & Replace(cboAcName.Text, "'", "''") & "'")
    End Sub
    ''' <summary>
    ''' Fills a DataSet from the given query and copies the first row's AcNo into lblAcNo. If names
    ''' repeat, only the first match is used. With no match the label is cleared, so later
    ''' transaction filters compare against an empty AcNo.
    ''' </summary>
    Private Sub loadindividualAccount(ByVal strsql As String)
        Try
            Dim dsTgEmpCode As New DataSet
            Dim rowTgEmpCode As DataRow
            dsTgEmpCode.Clear()
            Dim dadoctors As New OleDbDataAdapter(strsql, conSoft)
            dadoctors.Fill(dsTgEmpCode, "tblAccountMaster")
            If dsTgEmpCode.Tables("tblAccountMaster").Rows.Count > 0 Then
                rowTgEmpCode = dsTgEmpCode.Tables("tblAccountMaster").Rows(0)

                lblAcNo.Text = rowTgEmpCode("AcNo").ToString

            Else

                lblAcNo.Text = ""

            End If

            dadoctors.Dispose()
            dsTgEmpCode.Dispose()

        Catch
            MsgBox(Err.Description)
        End Try
    End Sub

    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        ' The report only prints in summary mode; with an account chosen, the button does nothing.
        If cboAcName.Text = "" Then
            PrintLedger()
        End If

    End Sub
    Private Sub PrintLedger()
        Try
            Dim rptDocument As New CryLedger
            Dim frmPrint As New frmReport
            ' The comma join pairs every tblLedger row with every tblCompany row, so a single
            ' company row yields one line per ledger row.
            strQuery = "SELECT * FROM tblCompany, tblLedger order by Dated,InvNo"
            strQuery1 = "SELECT * FROM tblCompany"
            'Instantiate a new DataSet.
            Dim ds As New DataSet
            'Instantiate a new DataAdapter.
            reportdaStudent = New OleDbDataAdapter(strQuery, conSoft)
            'Fill the DataSet.
            reportdaStudent.Fill(ds, "QryLedger")
            reportdaStudent.Dispose()
            Dim reportdaStudent2 As OleDbDataAdapter
            reportdaStudent2 = New OleDbDataAdapter(strQuery1, conSoft)
            'Fill the DataSet.
            reportdaStudent2.Fill(ds, "QryCompany")
            reportdaStudent2.Dispose()
            ds.Dispose()
            ' Only the report's first table is given the DataSet, which holds both the QryLedger
            ' and QryCompany tables.
            rptDocument.Database.Tables.Item(0).SetDataSource(ds)
            frmPrint.CRV1.ReportSource = (rptDocument)
            frmPrint.CRV1.RefreshReport()
            frmPrint.Show()
            ' The viewer is shown first, then the report is sent to the printer.
            frmPrint.CRV1.PrintReport()

        Catch sqlEX As Exception
            MsgBox(sqlEX.Message)

        End Try
    End Sub

    Private Sub frmLedger_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both pickers start at today, so the first Go covers a single day, with the Expance group
        ' selected.
        DtpDate1.Value = Today
        dtpDate2.Value = Today
        rdoExpance.Checked = True

        lblAcNo.Text = ""

    End Sub
End Class
