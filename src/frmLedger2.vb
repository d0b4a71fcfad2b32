' Builds a ledger statement for one account over a date range, then shows it in a grid or prints
' it. Choosing a group radio button and an account name sets lblAcNo. cmdGo then empties the
' shared work table tblLedger and adds an opening-balance row from dues and cash-book entries
' dated before the start date. It copies in that period's dues and cash-book rows, works out
' running balances and totals, and binds the grid. Each step reads what the previous step wrote to
' tblLedger, so the steps must run in the order cmdGo calls them, and printing shows whatever the
' last Go run left there.
Imports System.Data.OleDb
Imports Microsoft.VisualBasic.Compatibility
Imports CrystalDecisions.CrystalReports.Engine

Public Class frmLedger2
    Dim strQuery As String
    Dim strQuery1 As String
    Dim rowcounter As Integer
    ''' <summary>
    ''' mytable is reused as scratch by Opening, fillLedger2, FillDebitCredit and
    ''' TotalCurrBalanceNew, and each query overwrites it, so no method may rely on its contents
    ''' after calling another.
    ''' </summary>
    Dim mytable, mytable2, mytable3, mytable4, mytable5, mytable6 As DataTable
    Dim var As String
    Dim dbSqlCommand As OleDb.OleDbCommand
    Dim flagInsert As Boolean = False
    Dim nonNumberEntered As Boolean = False
    Dim flagCrAmount As Boolean = False
    Dim flagDrAmount As Boolean = False
    Dim FlagcomboInvNo As Boolean = False
    Dim reportdaStudent As OleDbDataAdapter
    Dim FullPaid, DuplicateValue As String
    Dim AcGroup, DrAmt, CrAmt As String
    ''' <summary>
    ''' Row buffers shared by the ledger methods: fillLedger2 overwrites them for each copied row
    ''' and finally sets AccountNo to the period caption, and Opening inserts whatever AccountNo
    ''' holds at that moment.
    ''' </summary>
    Dim AccountNo, AccountName, InvNo, Dated, DrAmount, CrAmount As String
    Dim NetPaybleAmount As String
    ''' <summary>
    ''' Doubles each single quote so a value can sit inside a quoted SQL literal, e.g. a'b becomes
    ''' a''b; dates and amounts are concatenated without it.
    ''' </summary>
    Private Function SqlText(ByVal value As String) As String
        Return Replace(value, "'", "''")
    End Function
    ''' <summary>
    ''' The list is refilled on every focus from the group that matches the checked radio button,
    ''' leaving out deleted accounts (DeleteMode other than 'N'); if no radio button is checked the
    ''' old list stays, but it still drops down.
    ''' </summary>
    Private Sub cboAcName_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboAcName.GotFocus
        If rdoGeneral.Checked = True Then
            FillCombo(cboAcName, conSoft, "select AccountName from tblAccountMaster  where Groupp='General' and DeleteMode='N' order by AccountName ", "AccountName", "")
        ElseIf rdoDebtor.Checked = True Then
            FillCombo(cboAcName, conSoft, "select AccountName from tblAccountMaster  where Groupp='Sundry Debtor' and  DeleteMode='N' order by AccountName ", "AccountName", "")
        ElseIf rdoCreditor.Checked = True Then
            FillCombo(cboAcName, conSoft, "select AccountName from tblAccountMaster  where Groupp='Sundry Creditor' and DeleteMode='N' order by AccountName ", "AccountName", "")
        End If
        cboAcName.DroppedDown = True
    End Sub
    ''' <summary>
    ''' The delete must come first: every later step sums or updates all of tblLedger without an
    ''' account filter, so leftover rows from an earlier run would enter the balances.
    ''' </summary>
    Private Sub cmdGo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGo.Click
        getSQLResult("delete from tblLedger ", False)
        Call Opening()
        Call fillLedger2()
    End Sub
    ''' <summary>
    ''' Works out the balance brought forward to the day before dtpFrom. It sums debits and credits
    ''' from tblDuesMaster and tblCashBook up to that day, nets them, and writes one '.Op' row on
    ''' the debit or credit side. The local NetPaybleAmount and CrAmount hide the form fields of the
    ''' same names.
    ''' </summary>
    Private Sub Opening()
        Dim NetPaybleAmount, CrAmount As String
        Try
            ' dtpOpDate1 holds the cut-off day, e.g. a From date of 1 Apr gives 31 Mar; its Text,
            ' not its Value, goes into the Access #date# literals.
            dtpOpDate1.Value = DateAdd(DateInterval.Day, -1, dtpFrom.Value)
            strQuery = "select DrAmount from tblDuesMaster  where AccountNo='" & SqlText(Me.lblAcNo.Text) & "' and Dated <= # " & dtpOpDate1.Text & "#"
            mytable = getSQLResult(strQuery, False)
            Dim DrAmount2 As Decimal = 0
            For I As Decimal = 0 To mytable.Rows.Count - 1
                ' Each amount is summed with its fraction kept; an empty amount counts as zero.
                DrAmount2 += CDec(Val(mytable.Rows(I)("DrAmount").ToString))
            Next
            NetPaybleAmount = DrAmount2
            strQuery = "select CrAmount from tblDuesMaster  where AccountNo='" & SqlText(Me.lblAcNo.Text) & "' and  Dated <= # " & dtpOpDate1.Text & "#"
            mytable = getSQLResult(strQuery, False)
            DrAmount2 = 0
            For I As Decimal = 0 To mytable.Rows.Count - 1
                DrAmount2 += CDec(Val(mytable.Rows(I)("CrAmount").ToString))
            Next
            CrAmount = DrAmount2
            strQuery = "select DrAmount from tblCashBook  where AccountNo='" & SqlText(Me.lblAcNo.Text) & "' and  Date1 <= # " & dtpOpDate1.Text & "#"
            mytable = getSQLResult(strQuery, False)
            DrAmount2 = 0
            For I As Decimal = 0 To mytable.Rows.Count - 1
                DrAmount2 += CDec(Val(mytable.Rows(I)("DrAmount").ToString))
            Next
            ' The running figures are kept as strings and converted back with Val at each
            ' addition.
            NetPaybleAmount = Val(NetPaybleAmount) + Val(DrAmount2)
            strQuery = "select CrAmount from tblCashBook  where AccountNo='" & SqlText(Me.lblAcNo.Text) & "' and  Date1 <= # " & dtpOpDate1.Text & "#"
            mytable = getSQLResult(strQuery, False)
            DrAmount2 = 0
            For I As Decimal = 0 To mytable.Rows.Count - 1
                DrAmount2 += CDec(Val(mytable.Rows(I)("CrAmount").ToString))
            Next
            CrAmount = Val(CrAmount) + Val(DrAmount2)
            ' Result is always "0", so both branches leave the totals unchanged and the radio
            ' choice has no effect on the opening figure.
            Dim Result As String = "0"
            If rdoCreditor.Checked = True Then
                NetPaybleAmount = Val(NetPaybleAmount) + Val(Result)
            Else
                CrAmount = Val(CrAmount) + Val(Result)
            End If
            Dim TRes As String
            ' Worked example: Dr 1500 and Cr 2000 give TRes "-500", so the minus sign is cut off
            ' and the opening row is credit 500, debit 0; Dr 2000 and Cr 500 give debit 1500,
            ' credit 0.
            TRes = Val(NetPaybleAmount) - Val(CrAmount)
            If Val(TRes) < "0" Then
                CrAmount = Mid(TRes, 2, TRes.Length)
                NetPaybleAmount = "0"
            Else
                NetPaybleAmount = TRes
                CrAmount = "0"
            End If
            ' Rows(0) throws if no account matches the combo text; the Catch then shows the
            ' message and no opening row is written.
            mytable6 = getSQLResult("Select Address1 from tblAccountMaster where AccountName='" & SqlText(cboAcName.Text) & "'", False)
            AccountName = cboAcName.Text & ", " & mytable6.Rows(0).Item(0).ToString
            ' A net of exactly zero leaves both sides "0", and no opening row is written.
            If Val(CrAmount) <> "0" Or Val(NetPaybleAmount) <> "0" Then
                ' The row is dated dtpFrom, so the period queries and the grid include it, and its
                ' CurrBalance is later replaced by FillDebitCredit.
                strQuery = "Insert into tblLedger(AccountNo,AccountName,InvNo,Dated,DrAmount,CrAmount,CurrBalance,Narration) values('" & SqlText(AccountNo) & "','" & SqlText(AccountName) & "','.Op','" & dtpFrom.Text & "','" & NetPaybleAmount & "','" & CrAmount & "','0','Opening Balance')"
                getSQLResult(strQuery, False)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Copies the period's dues rows and cash-book rows for lblAcNo into tblLedger. It then calls
    ''' the balance and total routines, binds the grid to tblLedger, and stamps every row with the
    ''' period caption and balance text used by the printout.
    ''' </summary>
    Private Sub fillLedger2()
        Try
            gridLedger.DataSource = Nothing
            strQuery = "Select AccountNo,AccountName,InvoiceNo,Dated,DrAmount ,CrAmount,Remarks from tblDuesMaster where AccountNo='" & SqlText(Me.lblAcNo.Text) & "'   and  Dated >= # " & dtpFrom.Text & "#   and Dated <= # " & dtpTo.Text & "# "
            mytable = getSQLResult(strQuery, False)
            Dim I As Integer
            Dim Nu As Integer = mytable.Rows.Count
            For I = 0 To Nu - 1
                AccountNo = mytable.Rows(I).Item(0).ToString
                AccountName = mytable.Rows(I).Item(1).ToString
                InvNo = mytable.Rows(I).Item(2).ToString
                Dated = mytable.Rows(I).Item(3).ToString
                DrAmount = mytable.Rows(I).Item(4).ToString
                CrAmount = mytable.Rows(I).Item(5).ToString
                Dim Remarks As String = mytable.Rows(I).Item(6).ToString
                ' Rows with an empty AccountName are skipped; a Dated value that CDate cannot
                ' parse throws and ends the whole fill through the Catch.
                If AccountName <> "" Then
                    Dated = Format(CDate(Dated), "dd-MMM-yyyy")
                    ' CurrBalance starts as the row's own Dr minus Cr; FillDebitCredit overwrites
                    ' it with the running balance.
                    Dim Result As String = Val(DrAmount) - Val(CrAmount)
                    Dim strLedger2 As String = "Insert into tblLedger(AccountNo,AccountName, InvNo, Dated, DrAmount,CrAmount,CurrBalance,Narration) values('" & SqlText(AccountNo) & "','" & SqlText(AccountName) & "','" & SqlText(InvNo) & "','" & Dated & "','" & DrAmount & "','" & CrAmount & "','" & Result & "','" & SqlText(Remarks) & "')"
                    getSQLResult(strLedger2, False)
                End If
            Next
            strQuery = "Select AccountNo,AccountName,RNo,Date1,DrAmount,CrAmount,Category,PaymentMode,AgainstInvNo,Remarks from tblCashBook where AccountNo='" & SqlText(Me.lblAcNo.Text) & "'   and  Date1 >= # " & dtpFrom.Text & "#   and Date1 <= # " & dtpTo.Text & "# "
            mytable2 = getSQLResult(strQuery, False)
            Dim J As Integer
            Dim Nu2 As Integer = mytable2.Rows.Count
            For J = 0 To Nu2 - 1
                AccountNo = mytable2.Rows(J).Item(0).ToString
                AccountName = mytable2.Rows(J).Item(1).ToString
                InvNo = mytable2.Rows(J).Item(2).ToString
                Dated = mytable2.Rows(J).Item(3).ToString
                DrAmount = mytable2.Rows(J).Item(4).ToString
                CrAmount = mytable2.Rows(J).Item(5).ToString
                Dim Category, PayMode, AgtnstINo As String
                Category = mytable2.Rows(J).Item(6).ToString
                PayMode = mytable2.Rows(J).Item(7).ToString
                AgtnstINo = mytable2.Rows(J).Item(8).ToString
                Dim Remarks As String = mytable2.Rows(J).Item(9).ToString
                ' Narration is built from the cash-book fields, e.g. Category "Receipt", PayMode
                ' "Cash", AgainstInvNo "B12", Remarks "part" give "Receipt By Cash B12  part".
                Remarks = Category & " By " & PayMode & " " & AgtnstINo & "  " & Remarks
                Dim Result As String = Val(DrAmount) - Val(CrAmount)
                If AccountName <> "" Then
                    Dated = Format(CDate(Dated), "dd-MMM-yyyy")
                    Dim strLedger2 As String = "Insert into tblLedger(AccountNo,AccountName, InvNo, Dated, DrAmount,CrAmount,Narration,CurrBalance) values('" & SqlText(AccountNo) & "','" & SqlText(AccountName) & "','" & SqlText(InvNo) & "','" & Dated & "','" & DrAmount & "','" & CrAmount & "','" & SqlText(Remarks) & "','" & Result & "')"
                    getSQLResult(strLedger2, False)
                End If
            Next
            ' The running balances must be written before the totals are computed and before the
            ' grid query reads CurrBalance and AreaSl.
            Call FillDebitCredit()
            Call TotalCurrBalanceNew()

            gridLedger.Visible = True
            ' AreaSl, shown as column M, holds the Dr/Cr marker that FillDebitCredit sets; the
            ' order matches the order FillDebitCredit used to accumulate.
            Dim RRR As String = "Select Dated,InvNo,Narration,DrAmount,CrAmount,CurrBalance as [Balance],AreaSl as [M] from tblLedger where  Dated >= # " & Me.dtpFrom.Text & "# and Dated <= # " & Me.dtpTo.Text & "# order by Dated,InvNo "

            Dim RFast As Object
            RFast = New DataTable
            RFast = getSQLResult(RRR, False)
            gridLedger.DataSource = RFast
            If RFast.Rows.Count > 0 Then
                ' One width per selected column, seven in all, in the order of the SELECT list.
                Dim F() As Integer = {80, 80, 200, 90, 90, 90, 20}
                SetGridColWidth(RFast, gridLedger, F, "Ravi")
                gridLedger.ReadOnly = True
            End If
            AccountNo = "Period from " & dtpFrom.Text & " to " & dtpTo.Text
            ' Updates every row, so the Station text written by TotalCurrBalanceNew is replaced
            ' with the label text, e.g. "1500.00 Dr".
            getSQLResult("Update tblLedger set AccountNo='" & AccountNo & "',Station='" & LnkBalance.Text & "'", False)
            LnkPaybleAmount.Visible = True
            LnkPaidAmount.Visible = True
            LnkBalance.Visible = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Sums tblLedger debits and credits up to dtpTo for the closing balance and records it as Dr
    ''' or Cr. It then refills the two amount labels from rows inside dtpFrom..dtpTo. After a Go run
    ''' every tblLedger row is dated in that range, so both pairs of sums cover the same rows.
    ''' </summary>
    Private Sub TotalCurrBalanceNew()
        Try
            strQuery = "select DrAmount from tblLedger  where Dated <= # " & dtpTo.Text & "#"
            mytable = getSQLResult(strQuery, False)
            Dim DrAmount2 As Decimal = 0
            For I As Decimal = 0 To mytable.Rows.Count - 1
                DrAmount2 += CDec(Val(mytable.Rows(I)("DrAmount").ToString))
            Next
            LnkPaybleAmount.Text = DrAmount2
            LnkPaybleAmount.Text = Format(CDec(LnkPaybleAmount.Text), "0.00")
            strQuery1 = "select CrAmount from tblLedger where Dated <= # " & dtpTo.Text & "#"
            mytable = getSQLResult(strQuery1, False)
            DrAmount2 = 0
            For I As Decimal = 0 To mytable.Rows.Count - 1
                DrAmount2 += CDec(Val(mytable.Rows(I)("CrAmount").ToString))
            Next
            LnkPaidAmount.Text = DrAmount2
            LnkPaidAmount.Text = Format(CDec(LnkPaidAmount.Text), "0.00")
            ' Example: payable 2500.00 and paid 3000.00 give "-500"; the minus sign is dropped and
            ' the label reads "500.00 Cr".
            LnkBalance.Text = Val(LnkPaybleAmount.Text) - Val(LnkPaidAmount.Text)
            Dim BDrCr As String = Mid(LnkBalance.Text, 1, 1)
            Dim x1 As String = LnkBalance.Text
            Dim Dr As String

            ' The sign is read from the first character of the text, so a negative result becomes
            ' Cr and zero or a positive result becomes Dr.
            If BDrCr = "-" Then
                LnkBalance.Text = Mid(x1, 2, x1.Length)
                Dr = "Cr"
                getSQLResult("Update tblLedger set Station='Current Balance :  " & LnkBalance.Text & " " & Dr & "' ", False)
            Else
                Dr = "Dr"
                getSQLResult("Update tblLedger set Station='Current Balance :  " & LnkBalance.Text & " " & Dr & "' ", False)
            End If
            LnkBalance.Text = Format(CDec(LnkBalance.Text), "0.00") & " " & Dr
            'Total Debit
            strQuery = "select DrAmount from tblLedger where Dated >= # " & dtpFrom.Text & "# and Dated <= # " & dtpTo.Text & "#"
            mytable = getSQLResult(strQuery, False)
            DrAmount2 = 0
            For I As Decimal = 0 To mytable.Rows.Count - 1
                DrAmount2 += CDec(Val(mytable.Rows(I)("DrAmount").ToString))
            Next
            LnkPaybleAmount.Text = DrAmount2
            LnkPaybleAmount.Text = Format(CDec(LnkPaybleAmount.Text), "0.00")

            strQuery1 = "select CrAmount from tblLedger where Dated >= # " & dtpFrom.Text & "# and Dated <= # " & dtpTo.Text & "#"
            mytable = getSQLResult(strQuery1, False)
            DrAmount2 = 0
            For I As Decimal = 0 To mytable.Rows.Count - 1
                DrAmount2 += CDec(Val(mytable.Rows(I)("CrAmount").ToString))
            Next
            LnkPaidAmount.Text = DrAmount2
            LnkPaidAmount.Text = Format(CDec(LnkPaidAmount.Text), "0.00")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Walks all tblLedger rows in date and InvNo order, the grid's order, and keeps a running Dr
    ''' minus Cr total in RDC, which starts at zero. Each row gets the absolute total and a Dr/Cr
    ''' marker; e.g. Dr 1000, Cr 300, Cr 900 give 1000 Dr, 700 Dr, 200 Cr.
    ''' </summary>
    Private Sub FillDebitCredit()
        Dim Res As String
        Dim RDC As Decimal
        Dim Drc As String
        Try
            strQuery = "Select DrAmount,CrAmount,InvNo,Dated,Narration from tblLedger order by Dated,InvNo "
            mytable = Nothing
            mytable = getSQLResult(strQuery, False)
            For I As Integer = 0 To mytable.Rows.Count - 1
                DrAmount = mytable.Rows(I).Item(0).ToString
                CrAmount = mytable.Rows(I).Item(1).ToString
                InvNo = mytable.Rows(I).Item(2).ToString
                RDC = Convert.ToDouble(RDC) + Val(DrAmount) - Val(CrAmount)
                Res = Val(RDC)
                ' Mid converts the Decimal to text, and its first character being "-" marks a
                ' credit balance.
                Drc = Mid(RDC, 1, 1)
                Dim r As String
                If Drc = "-" Then
                    Res = Mid(Res, 2, Res.Length)
                    r = "Cr"
                Else
                    r = "Dr"
                End If
                ' tblLedger has no row key, so a row is found by its InvNo, date, amounts and
                ' narration: a receipt numbered as a bill, or two bills of one number, keep their
                ' own balances. Only rows alike in all of these share the last one's balance.
                GetParamResult("Update tblLedger set CurrBalance=?,AreaSl=? where InvNo=? and Dated=? and DrAmount=? and CrAmount=? and Narration=?", Res, r, InvNo, mytable.Rows(I).Item(3), mytable.Rows(I).Item(0), mytable.Rows(I).Item(1), mytable.Rows(I).Item(4))
            Next
            Exit Sub
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Totals tblLedger rows whose AccountNo equals lblAcNo and shows payable, paid and a signed
    ''' balance, with two spaces before Dr or Cr.
    ''' </summary>
    Private Sub TotalCalculation()
        Dim DrCr As String
        Try
            strQuery = "select DrAmount from tblLedger where AccountNo ='" & SqlText(Me.lblAcNo.Text) & "' "
            mytable = getSQLResult(strQuery, False)
            Dim DrAmount2 As Decimal = 0
            For I As Decimal = 0 To mytable.Rows.Count - 1
                DrAmount2 += CDec(Val(mytable.Rows(I)("DrAmount").ToString))
            Next
            LnkPaybleAmount.Text = DrAmount2
            LnkPaybleAmount.Text = Format(CDec(LnkPaybleAmount.Text), "0.00")

            strQuery1 = "select CrAmount from tblLedger where AccountNo ='" & SqlText(Me.lblAcNo.Text) & "' "
            mytable = getSQLResult(strQuery1, False)
            DrAmount2 = 0
            For I As Decimal = 0 To mytable.Rows.Count - 1
                DrAmount2 += CDec(Val(mytable.Rows(I)("CrAmount").ToString))
            Next
            LnkPaidAmount.Text = DrAmount2
            LnkPaidAmount.Text = Format(CDec(LnkPaidAmount.Text), "0.00")

            ' e.g. 800.00 payable and 1000.00 paid give -200.00, shown as "200.00  Cr".
            LnkBalance.Text = Val(LnkPaybleAmount.Text) - Val(LnkPaidAmount.Text)
            LnkBalance.Text = Format(CDec(LnkBalance.Text), "0.00")
            DrCr = Mid(LnkBalance.Text, 1, 1)
            If DrCr = "-" Then
                DrCr = LnkBalance.Text
                LnkBalance.Text = Mid(DrCr, 2, DrCr.Length)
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
    ''' The form is closed and then disposed explicitly, so it cannot be shown again.
    ''' </summary>
    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
        Me.Dispose()
    End Sub
    Private Sub cboAcName_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboAcName.SelectedIndexChanged
        ' The selected name is looked up again to get its account number for the ledger queries.
        loadindividualAccount("Select * from tblAccountMaster where AccountName = '" & SqlText(cboAcName.Text) & "'")
    End Sub
    ''' <summary>
    ''' Puts the AccountNo of the first matching row into lblAcNo, or clears it when no row matches;
    ''' if several accounts share a name, only the first is used.
    ''' </summary>
    Private Sub loadindividualAccount(ByVal strsql As String)
        Try
            Dim cmdAdapter As OleDbDataAdapter
            Dim dtsLedger2 As New DataSet
            Dim dtrLedger2 As DataRow
            With dtsLedger2
                .Clear()
                cmdAdapter = New OleDbDataAdapter(strsql, conSoft)
                cmdAdapter.Fill(dtsLedger2, "tblAccountMaster")
                If .Tables("tblAccountMaster").Rows.Count > 0 Then
                    dtrLedger2 = .Tables("tblAccountMaster").Rows(0)
                    lblAcNo.Text = dtrLedger2("AccountNo").ToString
                Else
                    lblAcNo.Text = ""
                End If
                cmdAdapter.Dispose()
            End With
            dtsLedger2.Dispose()
            Exit Sub
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub
    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        Call PrintLedger()
    End Sub
    ''' <summary>
    ''' Loads tblLedger rows in the period, cross-joined with tblCompany so each row carries the
    ''' company fields, together with tblCompany alone, into one DataSet. It gives that DataSet to
    ''' the report's first table, shows the viewer and sends the report to the printer. With more
    ''' than one tblCompany row, every ledger row appears once per company row.
    ''' </summary>
    Private Sub PrintLedger()
        Try
            Dim PrintLedgerRpt As New CryLedger2
            Dim objfrmreport As New frmReport
            Dim dtsPrintLedger As DataSet
            ' The ordering matches the grid's, so printed running balances appear in the order
            ' FillDebitCredit computed them.
            strQuery = "SELECT * FROM tblCompany, tblLedger where Dated >= # " & dtpFrom.Text & "# and  Dated <= # " & dtpTo.Text & "#   order by Dated,InvNo"
            strQuery1 = "SELECT * FROM tblCompany"
            dtsPrintLedger = New DataSet
            reportdaStudent = New OleDbDataAdapter(strQuery, conSoft)
            reportdaStudent.Fill(dtsPrintLedger, "QryLedger")
            reportdaStudent.Dispose()

            Dim date1 As OleDbDataAdapter
            date1 = New OleDbDataAdapter(strQuery1, conSoft)
            date1.Fill(dtsPrintLedger, "QryCompany")
            date1.Dispose()
            dtsPrintLedger.Dispose()

            PrintLedgerRpt.Database.Tables(0).SetDataSource(dtsPrintLedger)
            objfrmreport.CRV1.ReportSource = PrintLedgerRpt
            objfrmreport.CRV1.RefreshReport()
            objfrmreport.Show()
            ' Printing starts as soon as the viewer is shown, without waiting for the user.
            objfrmreport.CRV1.PrintReport()
            Exit Sub
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub
    ''' <summary>
    ''' Defaults: creditor accounts, no account chosen, and a range from the financial-year start
    ''' held on MDIForm to today.
    ''' </summary>
    Private Sub frmLedger2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.rdoCreditor.Checked = True
        Me.lblAcNo.Text = ""
        Me.dtpFrom.Value = MDIForm.dtpFYear1.Value
        Me.dtpTo.Value = Today
        Me.dtpOpDate1.Value = MDIForm.dtpFYear1.Value
        Me.dtpOpDate2.Value = Today
    End Sub
End Class
