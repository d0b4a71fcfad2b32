''' <summary>
''' Builds an outstanding-balance report for sales, purchase or all accounts. Each run empties
''' tblLedger, refills it with one row per open invoice or advance, shows it in a grid, totals its
''' columns into three link labels and can print it through a report viewer. cmdBalance_Click picks
''' a fill routine from the mode texts that the radio buttons set (txtAll, txtAllAccount) and, for
''' station or account scope, from txtStationId or txtAccountNo. The routines pass the current
''' account, invoice and amounts through form fields and text boxes, not parameters, so
''' CurrentLedger and CurrentLedgerPurchase depend on AccountNo and InvNo being set first. Separate
''' tables (mytable, mytable1, mytable2) keep an outer loop's rows from being replaced by the
''' queries nested inside it.
''' </summary>
Public Class frmOutstanding
    ''' <summary>
    ''' Shared SQL text. Routines reuse these fields, so each query built anywhere in the form
    ''' overwrites the last one.
    ''' </summary>
    Private strQuery, strQuery1, strQuery2 As String
    ''' <summary>
    ''' Group id of the account last loaded by loadindividualAccountName.
    ''' </summary>
    Private AcGroupId As String
    Dim rowcounter As Integer
    ''' <summary>
    ''' mytable holds the invoice or sum query of the running routine, mytable1 is filled by the
    ''' paid-amount helpers, and mytable2 holds an outer account list, so nested queries keep their
    ''' own rows.
    ''' </summary>
    Dim mytable, mytable1, mytable2, mytable3 As DataTable
    Dim var As String
    Dim PaidAmount, TotalPaid As Decimal
    Dim reportdaStudent As System.Data.OleDb.OleDbDataAdapter
    Dim dbSqlCommand As OleDb.OleDbCommand
    ''' <summary>
    ''' Fields for the current invoice row. Keeping them here lets CurrentLedger and
    ''' CurrentLedgerPurchase read AccountNo and InvNo without parameters. AreaSl is the area code
    ''' of the current debtor.
    ''' </summary>
    Dim AccountNo, AccountName, InvNo, Dated, DueDate, PaybleAmount, AreaSl As String
    ''' <summary>
    ''' Payable minus paid for the current invoice, written into tblLedger.
    ''' </summary>
    Dim CurrBalance As Decimal

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Adds the values as positional parameters in array order, because OleDb matches each '?'
    ''' placeholder by position and not by name, so the array must follow the placeholders in the
    ''' SQL. A Nothing entry becomes an empty string so that every placeholder receives a value.
    ''' </summary>
    Private Sub AddParamValues(ByVal cmd As OleDb.OleDbCommand, ByVal values() As Object)
        Dim v As Object
        For Each v In values
            If v Is Nothing Then v = String.Empty
            cmd.Parameters.AddWithValue("?", v)
        Next
    End Sub

    ''' <summary>
    ''' Runs a parameterized select on conSoft and returns its rows as a new DataTable, with the
    ''' values bound to the '?' placeholders in order. The adapter's Fill opens and closes the
    ''' connection itself when it finds it closed.
    ''' </summary>
    Private Function GetParamResult(ByVal sql As String, ByVal ParamArray values() As Object) As DataTable
        Dim cmd As New OleDb.OleDbCommand(sql, conSoft)
        AddParamValues(cmd, values)
        Dim da As New OleDb.OleDbDataAdapter(cmd)
        Dim result As New DataTable
        da.Fill(result)
        da.Dispose()
        Return result
    End Function

    ''' <summary>
    ''' Runs a parameterized insert, update or delete. ExecuteNonQuery, unlike an adapter's Fill,
    ''' needs an already open connection, which is why the state is checked first.
    ''' </summary>
    Private Sub ExecuteParamSql(ByVal sql As String, ByVal ParamArray values() As Object)
        If conSoft.State = ConnectionState.Closed Then conSoft.Open()
        Dim cmd As New OleDb.OleDbCommand(sql, conSoft)
        cmd.CommandType = CommandType.Text
        AddParamValues(cmd, values)
        cmd.ExecuteNonQuery()
    End Sub

    ''' <summary>
    ''' Fills tblLedger for account numbers A00001 up to the highest number in tblAccountMaster,
    ''' writing one row per unpaid invoice (FullPaid='N') with its paid amount and balance. For
    ''' example, a maximum of 'A00012' gives n = 12 and the loop queries A00001 through A00012. A
    ''' number with no dues just returns no rows.
    ''' </summary>
    Private Sub fillLedgerAllAll()
        Try

            Dim myvalue, myallvalue As String
            Dim mycode As Long
            Dim mydiff, n, i As Integer
            strQuery = "Select max(AccountNo) from tblAccountMaster"
            Dim myds As New DataSet
            Dim dbSqlCommand As New OleDb.OleDbCommand(strQuery, conSoft)
            Dim dbDataAdapter As New OleDb.OleDbDataAdapter(dbSqlCommand)
            dbDataAdapter.Fill(myds)
            ' On an empty table max returns DBNull, which becomes an empty string so the whole
            ' block below is skipped.
            myvalue = IIf(IsDBNull(dbSqlCommand.ExecuteScalar()), "", dbSqlCommand.ExecuteScalar())
            var = myvalue
            If var <> "" Then
                ' Drops the leading letter and turns the remaining digits into the loop's upper
                ' bound, e.g. 'A00012' gives 12.
                n = Mid(var, 2, var.Length)
                mydiff = Mid(var, 4, var.Length)
                For i = 1 To n
                    myvalue = i
                    ' Rebuilds the account code with five-digit zero padding, e.g. 7 becomes
                    ' 'A00007'.
                    myvalue = Format(CInt(myvalue), "00000")
                    myallvalue = "A" & myvalue
                    ' The account code comes from the counter rather than typed text, and it is
                    ' placed straight into the SQL string.
                    strQuery = "Select AccountNo,AccountName,InvoiceNo,Dated,DrAmount from tblDuesMaster where (FullPaid='N' and AccountNo='" & myallvalue & "' ) "
                    Dim dbSqlCommand1 As New OleDb.OleDbCommand
                    If conSoft.State = ConnectionState.Closed Then conSoft.Open()
                    mytable = Nothing
                    Dim dbDataAdapter1 As New OleDb.OleDbDataAdapter
                    mytable = New DataTable
                    dbSqlCommand1.CommandType = CommandType.Text
                    dbSqlCommand1.CommandText = strQuery
                    dbDataAdapter1.SelectCommand = dbSqlCommand1
                    dbDataAdapter1.SelectCommand.Connection = conSoft
                    dbDataAdapter1.Fill(mytable)
                    Dim myrowscount1, j As Integer
                    myrowscount1 = mytable.Rows.Count
                    For j = 0 To myrowscount1 - 1
                        AccountNo = mytable.Rows(j)(0).ToString()
                        AccountName = mytable.Rows(j)(1).ToString()
                        InvNo = mytable.Rows(j)(2).ToString()
                        Dated = mytable.Rows(j)(3).ToString()
                        PaybleAmount = mytable.Rows(j)(4).ToString()
                        ' Rows with an empty account name are skipped.
                        If AccountName <> "" Then
                            Dated = Format(CDate(Dated), "dd-MMM-yyyy")
                            ' CurrentLedger reads the AccountNo and InvNo fields just set and
                            ' fills mytable1, so the rows of this loop's mytable stay in place.
                            PaidAmount = CurrentLedger()
                            ' Val reads the leading number of each string and treats an empty one
                            ' as 0. For example, a payable of '500' with 120 paid gives a balance
                            ' of 380.
                            CurrBalance = Val(PaybleAmount) - Val(PaidAmount)
                            strQuery = "Insert into tblLedger(AccountNo,AccountName, InvNo, Dated, PaybleAmount,PaidAmount, CurrBalance) values(?,?,?,?,?,?,?)"
                            If conSoft.State = ConnectionState.Closed Then conSoft.Open()
                            dbSqlCommand = New OleDb.OleDbCommand
                            dbSqlCommand.Connection = conSoft
                            dbSqlCommand.CommandText = strQuery
                            dbSqlCommand.CommandType = CommandType.Text
                            ' The seven values follow the seven placeholders in column order, with
                            ' the amounts passed as strings.
                            AddParamValues(dbSqlCommand, New Object() {AccountNo, AccountName, InvNo, Dated, PaybleAmount, CStr(PaidAmount), CStr(CurrBalance)})
                            dbSqlCommand.ExecuteNonQuery()
                        End If
                    Next
                Next
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Runs the receipt allocation of fillOutStandingAutoAdjSales for each Sundry Debtor account.
    ''' The account list sits in mytable2 because the allocation reuses mytable. txtAccountNo and
    ''' cboAccountName carry each account into that routine, which reads them, so both text boxes
    ''' end on the last account.
    ''' </summary>
    Private Sub fillLedgerSalesAll()
        Dim myaah As String
        Dim myc, i As Integer
        Try
            strQuery = "Select AccountNo,AccountName,ContactNo,AreaSl from tblAccountMaster where Groupp='Sundry Debtor' "
            mytable2 = getSQLResult(strQuery, False)
            myc = mytable2.Rows.Count
            For i = 0 To myc - 1
                txtAccountNo.Text = mytable2.Rows(i)(0).ToString()
                cboAccountName.Text = mytable2.Rows(i)(1).ToString()
                myaah = mytable2.Rows(i)(2).ToString()
                AreaSl = mytable2.Rows(i)(3).ToString()
                ' The allocation routine writes this field as the name on each ledger row.
                AccountName = cboAccountName.Text
                fillOutStandingAutoAdjSales()
                ' Tags every ledger row of the account just written. The values bind in order to
                ' Narration and then AreaSL, and Fillgrid and Print sort on Narration first.
                ExecuteParamSql("Update tblLedger set Narration=?, AreaSL=?  where AccountNo=?", AreaSl, myaah, txtAccountNo.Text)
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Purchase counterpart that runs fillOutStandingAutoAdjPur for each Sundry Creditor account.
    ''' It passes the account through txtAccountNo and cboAccountName and keeps the list in
    ''' mytable2, for the same reason as the sales routine.
    ''' </summary>
    Private Sub fillLedgerPurchaseAll()
        Dim i As Integer
        Try
            strQuery = "Select AccountNo,AccountName from tblAccountMaster where Groupp='Sundry Creditor' "
            mytable2 = getSQLResult(strQuery, False)
            For i = 0 To mytable2.Rows.Count - 1
                txtAccountNo.Text = mytable2.Rows(i)(0).ToString()
                cboAccountName.Text = mytable2.Rows(i)(1).ToString()
                fillOutStandingAutoAdjPur()
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Builds the sales ledger rows for the account in txtAccountNo by setting what was received
    ''' against its invoices in Holds, date and invoice order. The amount due is the sum of DrAmount
    ''' in tblDuesMaster. The amount received adds cash CrAmount, cash discounts, bank amounts and
    ''' credit notes marked to adjust in the account. Equal totals write nothing, a shortfall writes
    ''' the invoices still open, and an excess writes one Advance row.
    ''' </summary>
    Private Sub fillOutStandingAutoAdjSales()
        Try
            Dim aa, ab, i, myad, mydba As Decimal
            Dim mya, myb, myc, myd, mydiff, num, myac, mydbaa, myadjamt, PaybleAmount As String
            'first we calculate payble amount 
            strQuery = "select DrAmount from tblDuesMaster where AccountNo =? "
            mytable = GetParamResult(strQuery, txtAccountNo.Text)
            aa = New Decimal
            For i = 0 To mytable.Rows.Count - 1
                ' A null amount becomes an empty string, which CDec rejects, and the Catch then
                ' ends the run for the whole account.
                aa = aa + CDec(mytable.Rows(i)("DrAmount").ToString())
            Next
            ' myd is a string that holds the due total. The comparisons below turn it back into a
            ' number with Val.
            myd = aa
            'Now first we get in account deposit amount
            strQuery = "select CrAmount from tblCashBook where AccountNo =? "
            mytable = GetParamResult(strQuery, txtAccountNo.Text)
            aa = New Decimal
            For i = 0 To mytable.Rows.Count - 1
                aa = aa + CDec(mytable.Rows(i)("CrAmount").ToString())
            Next
            myb = aa
            strQuery = "select Disc from tblCashBook where AccountNo =? "
            mytable = GetParamResult(strQuery, txtAccountNo.Text)
            aa = New Decimal
            For i = 0 To mytable.Rows.Count - 1
                aa = aa + CDec(mytable.Rows(i)("Disc").ToString())
            Next
            ' Discounts count as money received.
            myb = Val(myb) + Val(aa)
            strQuery = "select Amount from tblBank where AccountNo =? "
            mytable = GetParamResult(strQuery, txtAccountNo.Text)
            aa = New Decimal
            For i = 0 To mytable.Rows.Count - 1
                aa = aa + CDec(mytable.Rows(i)("Amount").ToString())
            Next
            mydbaa = aa
            strQuery = "select PaybleAmount from tblCreditNoteMaster where AccountNo =? and Adjust='Y' and AdjustType='Adjust in A/c'  "
            mytable = GetParamResult(strQuery, txtAccountNo.Text)
            aa = New Decimal
            For i = 0 To mytable.Rows.Count - 1
                aa = aa + CDec(mytable.Rows(i)("PaybleAmount").ToString())
            Next
            myadjamt = aa
            ' Total received is cash plus discount, bank and adjusting credit notes, e.g. 100 + 20
            ' + 30 + 0 gives 150.
            myb = Val(myb) + Val(mydbaa) + Val(myadjamt)
            ' A fully settled account gets no ledger row at all.
            If Val(myb) = Val(myd) Then
                Exit Sub
            ElseIf Val(myb) < Val(myd) Then
                ' myc is the credit left after each invoice is charged against it, and myac is the
                ' part of that credit still available to the next invoice.
                myc = Val(myb)
                myac = Val(myb)
                ' Holds sorts before Dated, so it decides which invoices take credit first.
                ' Invoices with equal keys follow invoice number.
                strQuery = "Select AccountNo,AccountName,InvoiceNo,Dated,DrAmount,DueDate from tblDuesMaster where AccountNo=? order by Holds,Dated ,InvoiceNo "
                mytable = GetParamResult(strQuery, txtAccountNo.Text)
                ab = CInt(mytable.Rows.Count)
                For i = 0 To ab - 1
                    InvNo = mytable.Rows(i)(2).ToString()
                    Dated = mytable.Rows(i)(3).ToString()
                    PaybleAmount = mytable.Rows(i)(4).ToString()
                    DueDate = mytable.Rows(i)(5).ToString()
                    ' AccountName is set by the caller or by picking an account in the combo box.
                    ' While it is empty no row is written.
                    If AccountName <> "" Then
                        Dated = Format(CDate(Dated), "dd-MMM-yyyy")
                        ' Without a due date the invoice date is used, so DueDate is never blank
                        ' in these rows.
                        If DueDate = "" Then
                            DueDate = Dated
                        Else
                            DueDate = Format(CDate(DueDate), "dd-MMM-yyyy")
                        End If
                        ' Trace with 150 received and invoices of 100, 80 and 60. First,
                        ' 150-100=50 leaves that invoice covered and unwritten, with 50 carried.
                        ' Next, 50-80=-30 writes the 80 invoice with 50 credited and 30 due, and
                        ' the carried credit drops to 0. Last, -30-60 stays negative and writes
                        ' the 60 invoice with 0 credited and 60 due. The balances total 90, which
                        ' is 240 due less 150 received.
                        myc = Val(myc) - Val(PaybleAmount)
                        If Val(myc) < 0 Then
                            ' An empty carry is written as zero credit.
                            If myac = "" Then myac = "0.00"
                            CurrBalance = Val(PaybleAmount) - Val(myac)
                            strQuery = "Insert into tblLedger(AccountNo,AccountName, InvNo, Dated, PaybleAmount,CrAmount, CurrBalance,DueDate) values(?,?,?,?,?,?,?,?)"
                            ExecuteParamSql(strQuery, txtAccountNo.Text, AccountName, InvNo, Dated, PaybleAmount, myac, CStr(CurrBalance), DueDate)
                            ' Once an invoice goes short the credit is used up, so each later
                            ' invoice shows its full amount as balance.
                            myac = "0"
                        Else
                            ' The invoice is fully covered, and the remaining credit carries on to
                            ' the next one.
                            myac = Val(myc)
                        End If
                    End If
                Next
            ElseIf Val(myb) > Val(myd) Then
                ' The excess of receipts over dues, e.g. 250 received against 200 due gives an
                ' Advance of 50.
                myb = Val(myb) - Val(myd)
                ' The Advance row has fixed invoice text and zero payable and balance, so it adds
                ' only to the CrAmount total.
                strQuery = "Insert into tblLedger(AccountNo,AccountName, InvNo, PaybleAmount,CrAmount, CurrBalance) values(?,?,'Advance','0.00',?,'0.00')"
                ExecuteParamSql(strQuery, txtAccountNo.Text, AccountName, myb)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Writes one ledger row for each unpaid (FullPaid='N') invoice of the account in txtAccountNo,
    ''' storing the paid amount from CurrentLedger as CrAmount. There is no error handler, so a
    ''' failure, including one rethrown by CurrentLedger, goes to the caller.
    ''' </summary>
    Private Sub FillLedgerSalesAccount()
        strQuery = "Select AccountNo,AccountName,InvoiceNo,Dated,DueDate,DrAmount from tblDuesMaster where (FullPaid='N' and AccountNo=? ) "
        Dim dbSqlCommand1 As New OleDb.OleDbCommand
        Dim dbDataAdapter As OleDb.OleDbDataAdapter
        Dim i, nRows As Integer
        Dim strInsert As String
        ' Opened here so the inserts later in the loop can run on this connection.
        If conSoft.State = ConnectionState.Closed Then conSoft.Open()
        mytable = Nothing
        dbDataAdapter = New OleDb.OleDbDataAdapter
        mytable = New DataTable
        dbSqlCommand1.CommandType = CommandType.Text
        dbSqlCommand1.CommandText = strQuery
        dbSqlCommand1.Parameters.AddWithValue("?", txtAccountNo.Text)
        dbDataAdapter.SelectCommand = dbSqlCommand1
        dbDataAdapter.SelectCommand.Connection = conSoft
        dbDataAdapter.Fill(mytable)
        nRows = mytable.Rows.Count
        For i = 0 To nRows - 1
            AccountNo = mytable.Rows(i)(0).ToString()
            AccountName = mytable.Rows(i)(1).ToString()
            InvNo = mytable.Rows(i)(2).ToString()
            Dated = mytable.Rows(i)(3).ToString()
            DueDate = mytable.Rows(i)(4).ToString()
            ' The sixth column is DrAmount, the amount billed to the debtor.
            PaybleAmount = mytable.Rows(i)(5).ToString()
            If AccountName <> "" Then
                Dated = Format(CDate(Dated), "dd-MMM-yyyy")
                PaidAmount = CurrentLedger()
                CurrBalance = Val(PaybleAmount) - Val(PaidAmount)
                ' A missing due date takes the invoice date.
                If DueDate = "" Then DueDate = Dated
                strInsert = "Insert into tblLedger(AccountNo,AccountName, InvNo, Dated,DueDate, PaybleAmount,CrAmount, CurrBalance) values(?,?,?,?,?,?,?,?)"
                If conSoft.State = ConnectionState.Closed Then conSoft.Open()
                dbSqlCommand = New OleDb.OleDbCommand
                dbSqlCommand.Connection = conSoft
                dbSqlCommand.CommandText = strInsert
                dbSqlCommand.CommandType = CommandType.Text
                AddParamValues(dbSqlCommand, New Object() {AccountNo, AccountName, InvNo, Dated, DueDate, PaybleAmount, CStr(PaidAmount), CStr(CurrBalance)})
                dbSqlCommand.ExecuteNonQuery()
            End If
        Next
    End Sub
    ''' <summary>
    ''' Purchase version of FillLedgerSalesAccount. The payable amount comes from CrAmount, and the
    ''' paid amount from CurrentLedgerPurchase is written to DrAmount.
    ''' </summary>
    Private Sub FillLedgerPurAccount()
        strQuery = "Select AccountNo,AccountName,InvoiceNo,Dated,DueDate,CrAmount from tblDuesMaster where (FullPaid='N' and AccountNo=? ) "
        Dim dbSqlCommand1 As New OleDb.OleDbCommand
        Dim dbDataAdapter As OleDb.OleDbDataAdapter
        Dim i, nRows As Integer
        Dim strInsert As String
        If conSoft.State = ConnectionState.Closed Then conSoft.Open()
        mytable = Nothing
        dbDataAdapter = New OleDb.OleDbDataAdapter
        mytable = New DataTable
        dbSqlCommand1.CommandType = CommandType.Text
        dbSqlCommand1.CommandText = strQuery
        dbSqlCommand1.Parameters.AddWithValue("?", txtAccountNo.Text)
        dbDataAdapter.SelectCommand = dbSqlCommand1
        dbDataAdapter.SelectCommand.Connection = conSoft
        dbDataAdapter.Fill(mytable)
        nRows = mytable.Rows.Count
        For i = 0 To nRows - 1
            AccountNo = mytable.Rows(i)(0).ToString()
            AccountName = mytable.Rows(i)(1).ToString()
            InvNo = mytable.Rows(i)(2).ToString()
            Dated = mytable.Rows(i)(3).ToString()
            DueDate = mytable.Rows(i)(4).ToString()
            PaybleAmount = mytable.Rows(i)(5).ToString()
            If AccountName <> "" Then
                Dated = Format(CDate(Dated), "dd-MMM-yyyy")
                ' Only cash-book DrAmount recorded against this invoice counts as paid.
                PaidAmount = CurrentLedgerPurchase()
                CurrBalance = Val(PaybleAmount) - Val(PaidAmount)
                If DueDate = "" Then DueDate = Dated
                strInsert = "Insert into tblLedger(AccountNo,AccountName, InvNo, Dated,DueDate, PaybleAmount,DrAmount, CurrBalance) values(?,?,?,?,?,?,?,?)"
                If conSoft.State = ConnectionState.Closed Then conSoft.Open()
                dbSqlCommand = New OleDb.OleDbCommand
                dbSqlCommand.Connection = conSoft
                dbSqlCommand.CommandText = strInsert
                dbSqlCommand.CommandType = CommandType.Text
                AddParamValues(dbSqlCommand, New Object() {AccountNo, AccountName, InvNo, Dated, DueDate, PaybleAmount, CStr(PaidAmount), CStr(CurrBalance)})
                dbSqlCommand.ExecuteNonQuery()
            End If

        Next
    End Sub
    ''' <summary>
    ''' All-accounts ledger limited to accounts whose StationId equals txtStationId. It writes one
    ''' row per unpaid invoice with paid amount and balance, as fillLedgerAllAll does.
    ''' </summary>
    Private Sub fillLedgerAllAllStation()
        Try
            Dim aux, i, j, myn1, myn As Integer
            Dim myvalue As String
            strQuery = "Select AccountNo from tblAccountMaster where StationId=? "
            mytable2 = GetParamResult(strQuery, txtStationId.Text)
            myn1 = mytable2.Rows.Count
            For i = 0 To myn1 - 1
                ' The account list stays in mytable2, while mytable is refilled for each account
                ' and mytable1 by CurrentLedger, so the three nested queries do not overwrite each
                ' other.
                AccountNo = mytable2.Rows(i)(0).ToString()
                strQuery = "Select AccountNo,AccountName,InvoiceNo,Dated,DrAmount from tblDuesMaster where (FullPaid='N' and AccountNo=? ) "
                mytable = GetParamResult(strQuery, AccountNo)
                myn = mytable.Rows.Count
                For j = 0 To myn - 1
                    ' Sets the AccountNo field that CurrentLedger reads for this invoice.
                    AccountNo = mytable.Rows(j)(0).ToString()
                    AccountName = mytable.Rows(j)(1).ToString()
                    InvNo = mytable.Rows(j)(2).ToString()
                    Dated = mytable.Rows(j)(3).ToString()
                    PaybleAmount = mytable.Rows(j)(4).ToString()
                    If AccountName <> "" Then
                        Dated = Format(CDate(Dated), "dd-MMM-yyyy")
                        PaidAmount = CurrentLedger()
                        CurrBalance = Val(PaybleAmount) - Val(PaidAmount)
                        myvalue = "Insert into tblLedger(AccountNo,AccountName, InvNo, Dated, PaybleAmount,PaidAmount, CurrBalance) values(?,?,?,?,?,?,?)"
                        ExecuteParamSql(myvalue, AccountNo, AccountName, InvNo, Dated, PaybleAmount, CStr(PaidAmount), CStr(CurrBalance))
                    End If
                Next
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Debtor allocation for the station chosen in cboStationName, with accounts taken in name
    ''' order.
    ''' </summary>
    Private Sub fillLedgerSalesAllStation()
        Dim myaah As String
        Dim myc, i As Integer
        Try
            ' The station is matched by its name text, with single quotes doubled so a name
            ' containing an apostrophe stays inside the SQL literal.
            strQuery = "Select AccountNo,AccountName,AreaSl,ContactNo1 from tblAccountMaster where Groupp='Sundry Debtor' and Station='" & Replace(cboStationName.Text, "'", "''") & "' order by AccountName"
            mytable2 = getSQLResult(strQuery, False)
            myc = mytable2.Rows.Count
            For i = 0 To myc - 1
                txtAccountNo.Text = mytable2.Rows(i)(0).ToString()
                cboAccountName.Text = mytable2.Rows(i)(1).ToString()
                AreaSl = mytable2.Rows(i)(2).ToString()
                myaah = mytable2.Rows(i)(3).ToString()
                ' An account with no area code goes under '01'.
                If AreaSl = "" Then AreaSl = "01"
                ' The area code prefix, e.g. '01  Name', makes a sort on account name group the
                ' accounts by area.
                AccountName = AreaSl & "  " & cboAccountName.Text
                fillOutStandingAutoAdjSales()
                ' Binds in order to Narration and then AreaSL for this account's ledger rows.
                ExecuteParamSql("Update tblLedger set Narration=?, AreaSL=? where AccountNo=?", AreaSl, myaah, txtAccountNo.Text)
            Next
            ' With no WHERE clause, every row in tblLedger gets the station name. That covers only
            ' this run's rows, because cmdBalance_Click emptied the table before filling it.
            getSQLResult("Update tblLedger set Station='" & Replace(cboStationName.Text, "'", "''") & "'", False)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Writes one row per unpaid invoice for the creditor accounts (GroupId 'G00003') of the
    ''' station in txtStationId. The paid amount from CurrentLedgerPurchase goes to DrAmount.
    ''' </summary>
    Private Sub fillLedgerPurchaseAllStation()
        Dim i, n, j, myn As Integer
        Dim myvalue As String
        Try
            strQuery = "Select AccountNo from tblAccountMaster where GroupId='G00003' and StationId=? "
            Dim dbSqlCommand3 As New OleDb.OleDbCommand
            mytable2 = Nothing
            Dim dbDataAdapter3 As New OleDb.OleDbDataAdapter
            mytable2 = New DataTable
            dbSqlCommand3.CommandType = CommandType.Text
            dbSqlCommand3.CommandText = strQuery
            dbSqlCommand3.Parameters.AddWithValue("?", txtStationId.Text)
            dbDataAdapter3.SelectCommand = dbSqlCommand3
            dbDataAdapter3.SelectCommand.Connection = conSoft
            dbDataAdapter3.Fill(mytable2)
            myn = mytable2.Rows.Count
            For i = 0 To myn - 1
                AccountNo = mytable2.Rows(i)(0).ToString()
                strQuery = "Select AccountNo,AccountName,InvoiceNo,Dated,CrAmount from tblDuesMaster where (FullPaid='N' and AccountNo=? ) "

                Dim dbSqlCommand2 As New OleDb.OleDbCommand
                mytable = Nothing
                Dim dbDataAdapter2 As New OleDb.OleDbDataAdapter
                mytable = New DataTable
                dbSqlCommand2.CommandType = CommandType.Text
                dbSqlCommand2.CommandText = strQuery
                dbSqlCommand2.Parameters.AddWithValue("?", AccountNo)
                dbDataAdapter2.SelectCommand = dbSqlCommand2
                dbDataAdapter2.SelectCommand.Connection = conSoft
                dbDataAdapter2.Fill(mytable)
                Dim myrowscount1 As Integer
                myrowscount1 = mytable.Rows.Count
                ' Each row updates AccountNo, AccountName and the combo text before the paid
                ' amount is looked up.
                For j = 0 To myrowscount1 - 1
                    AccountNo = mytable.Rows(j)(0).ToString()
                    cboAccountName.Text = mytable.Rows(j)(1).ToString()
                    AccountName = mytable.Rows(j)(1).ToString()
                    InvNo = mytable.Rows(j)(2).ToString()
                    Dated = mytable.Rows(j)(3).ToString()
                    PaybleAmount = mytable.Rows(j)(4).ToString()
                    If AccountName <> "" Then
                        Dated = Format(CDate(Dated), "dd-MMM-yyyy")
                        ' Reads the AccountNo and InvNo fields set from this row.
                        PaidAmount = CurrentLedgerPurchase()
                        CurrBalance = Val(PaybleAmount) - Val(PaidAmount)
                        myvalue = "Insert into tblLedger(AccountNo,AccountName, InvNo, Dated, PaybleAmount,DrAmount, CurrBalance) values(?,?,?,?,?,?,?)"
                        If conSoft.State = ConnectionState.Closed Then conSoft.Open()
                        dbSqlCommand = New OleDb.OleDbCommand
                        dbSqlCommand.Connection = conSoft
                        dbSqlCommand.CommandText = myvalue
                        dbSqlCommand.CommandType = CommandType.Text
                        AddParamValues(dbSqlCommand, New Object() {AccountNo, AccountName, InvNo, Dated, PaybleAmount, CStr(PaidAmount), CStr(CurrBalance)})
                        dbSqlCommand.ExecuteNonQuery()
                    End If
                Next
            Next

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Shows tblLedger in the sales grid, sorted by Narration, account name, date and invoice. The
    ''' seven widths match the seven selected columns in order, with the account name widest.
    ''' </summary>
    Private Sub Fillgrid()
        Try

            Dim mgrid As Object
            Dim mWidth() As Integer
            GridLegder.BringToFront()
            strQuery1 = "Select AccountName,InvNo,Dated,DueDate,PaybleAmount as [PaybleAmt],CrAmount,CurrBalance as[Balance] from tblLedger order by Narration,AccountName,Dated,InvNo "
            mgrid = New DataTable
            mgrid = getSQLResult(strQuery1, False)
            GridLegder.DataSource = mgrid
            mWidth = New Integer() {200, 60, 75, 75, 75, 75, 75}
            SetGridColWidth(mgrid, GridLegder, mWidth, "Jordan")
            GridLegder.ReadOnly = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Shows tblLedger in the purchase grid with the paid column taken from DrAmount. The six
    ''' widths match the six selected columns in order.
    ''' </summary>
    Private Sub FillgridPurchase()
        Try

            Dim mgrid As Object
            Dim mWidth() As Integer
            gridPur.BringToFront()
            strQuery1 = "Select AccountName,InvNo,Dated,PaybleAmount,DrAmount,CurrBalance from tblLedger order by Narration,AccountName,Dated,InvNo "
            mgrid = New DataTable
            mgrid = getSQLResult(strQuery1, False)
            gridPur.DataSource = mgrid
            mWidth = New Integer() {200, 60, 90, 100, 90, 90}
            SetGridColWidth(mgrid, gridPur, mWidth, "Jordan")
            gridPur.ReadOnly = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Paid amount for one sales invoice: cash receipts against it plus adjustment entries. It
    ''' reads the InvNo and AccountNo fields, so callers set both first. An error is passed on to
    ''' the caller.
    ''' </summary>
    Private Function CurrentLedger()
        Dim mya, myb As String
        Dim i, myc As Decimal
        Try
            strQuery1 = "select CrAmount from tblCashBook where AgainstInvNo =? and AccountNo=? "
            mytable1 = GetParamResult(strQuery1, InvNo, AccountNo)
            myc = New Decimal
            For i = 0 To mytable1.Rows.Count - 1
                myc = myc + CDec(mytable1.Rows(i)("CrAmount").ToString())
            Next
            mya = myc
            strQuery1 = "select Amount from tblAdjust where InvNo =? and AccountNo=? "
            mytable1 = GetParamResult(strQuery1, InvNo, AccountNo)
            myc = New Decimal
            For i = 0 To mytable1.Rows.Count - 1
                myc = myc + CDec(mytable1.Rows(i)("Amount").ToString())
            Next
            myb = myc
            ' Adds the two string totals through Val, e.g. 300 cash and 50 adjusted gives 350,
            ' which is also left in TotalPaid.
            TotalPaid = Val(mya) + Val(myb)
            Return TotalPaid
        Catch ex As Exception
            Throw
        End Try
    End Function
    ''' <summary>
    ''' Purchase counterpart of CurrentLedger. It reads the same InvNo and AccountNo fields, and
    ''' likewise passes an error on.
    ''' </summary>
    Private Function CurrentLedgerPurchase()
        Dim myb As String
        Dim i, mya As Decimal
        Try
            strQuery1 = "select DrAmount from tblCashBook where AgainstInvNo =? and AccountNo=?"
            mytable1 = GetParamResult(strQuery1, InvNo, AccountNo)
            mya = New Decimal
            For i = 0 To mytable1.Rows.Count - 1
                mya = mya + CDec(mytable1.Rows(i)("DrAmount").ToString())
            Next
            ' Only cash recorded against the invoice counts here, with nothing taken from
            ' tblAdjust.
            TotalPaid = mya
            Return TotalPaid
        Catch ex As Exception
            Throw
        End Try
    End Function
    ''' <summary>
    ''' Whole-number sum of PaidAmount on cash entries that match the InvNo and AccountNo fields. On
    ''' error it shows the message and returns 0.
    ''' </summary>
    Private Function CurrentLedgerZZZ(ByVal InvoiceNo As String) As Integer
        Dim ab, num, numadj, i As Integer
        Dim myc As Decimal
        Try
            strQuery1 = "select PaidAmount from tblCashBook where AgainstInvNo =? and AccountNo=?"
            mytable1 = GetParamResult(strQuery1, InvNo, AccountNo)
            ab = 0
            For i = 0 To mytable1.Rows.Count - 1
                ' CInt rounds each amount to a whole number before it is added.
                ab = ab + CInt(mytable1.Rows(i)("PaidAmount").ToString())
            Next
            myc = ab
            Return CInt(myc)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Function


    ''' <summary>
    ''' Rebuilds the report. tblLedger is emptied first so each run starts from nothing, then a fill
    ''' routine runs according to txtAll (ALL, SALES, PURCHASE) and txtAllAccount (ALL, STATION,
    ''' ACCOUNT). The three scope blocks test different txtAllAccount values, so at most one of them
    ''' runs.
    ''' </summary>
    Private Sub cmdBalance_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBalance.Click
        strQuery1 = "delete from tblLedger "
        getSQLResult(strQuery1, False)

        If txtAll.Text = "ALL" And txtAllAccount.Text = "ALL" Then
            fillLedgerAllAll()
        ElseIf txtAll.Text = "SALES" And txtAllAccount.Text = "ALL" Then
            fillLedgerSalesAll()
        ElseIf txtAll.Text = "PURCHASE" And txtAllAccount.Text = "ALL" Then
            fillLedgerPurchaseAll()
        End If

        If txtAll.Text = "ALL" And txtAllAccount.Text = "STATION" Then
            ' Station scope needs a station. Without one, focus moves to the station combo and the
            ' run stops with the ledger already emptied, so the grid and totals are not refreshed.
            If txtStationId.Text <> "" Then
                fillLedgerAllAllStation()
            Else
                cboStationName.Focus()
                Exit Sub
            End If
        ElseIf txtAll.Text = "SALES" And txtAllAccount.Text = "STATION" Then
            If txtStationId.Text <> "" Then
                fillLedgerSalesAllStation()
            Else
                cboStationName.Focus()
                Exit Sub
            End If
        ElseIf txtAll.Text = "PURCHASE" And txtAllAccount.Text = "STATION" Then
            If txtStationId.Text <> "" Then
                fillLedgerPurchaseAllStation()
            Else
                cboStationName.Focus()
                Exit Sub
            End If
        End If

        ' Account scope has handlers only for SALES and PURCHASE. With ALL nothing is filled here.
        If txtAllAccount.Text = "ACCOUNT" Then

            If txtAccountNo.Text <> "" Then
                If txtAll.Text = "SALES" Then
                    fillOutStandingAutoAdjSales()
                ElseIf txtAll.Text = "PURCHASE" Then
                    fillOutStandingAutoAdjPur()
                End If
            Else
                cboAccountName.Focus()
                Exit Sub
            End If

        Else

        End If

        ' The ALL type fills the ledger but loads no grid.
        If txtAll.Text = "SALES" Then
            Fillgrid()
        ElseIf txtAll.Text = "PURCHASE" Then
            FillgridPurchase()
        End If

        ' Totals are recomputed from tblLedger after every fill, whatever the mode.
        TotalCurrBalance()
        LnkPaybleAmount.Visible = True
        LnkPaidAmount.Visible = True
        LnkBalance.Visible = True

    End Sub
    ''' <summary>
    ''' Purchase allocation for the account in txtAccountNo. The amount due is the sum of CrAmount
    ''' in tblDuesMaster, and the amount paid is only cash-book DrAmount, with no discount, bank or
    ''' credit-note terms. It uses the same running-credit walk as the sales routine to write the
    ''' invoices still open, or one Advance row when paid exceeds due. The ledger name comes from
    ''' cboAccountName.
    ''' </summary>
    Private Sub fillOutStandingAutoAdjPur()
        Try
            Dim aa, ab, i, myad, mydba, mydbaa, myadjamt As Decimal
            Dim mya, myb, myc, myd, mydiff, num, myac, PaybleAmount As String
            'first we calculate payble amount 
            strQuery = "select CrAmount from tblDuesMaster where AccountNo =? "
            mytable = GetParamResult(strQuery, txtAccountNo.Text)
            aa = New Decimal
            For i = 0 To mytable.Rows.Count - 1
                aa = aa + CDec(mytable.Rows(i)("CrAmount").ToString())
            Next
            myd = aa
            strQuery = "select DrAmount from tblCashBook where AccountNo =? "
            mytable = GetParamResult(strQuery, txtAccountNo.Text)
            aa = New Decimal
            For i = 0 To mytable.Rows.Count - 1
                aa = aa + CDec(mytable.Rows(i)("DrAmount").ToString())
            Next
            myb = aa
            If Val(myb) = Val(myd) Then
                Exit Sub
            ElseIf Val(myb) < Val(myd) Then
                ' mydiff plays the part of myc in the sales routine: the credit left after each
                ' invoice.
                mydiff = Val(myb)
                myac = Val(myb)
                strQuery = "Select AccountNo,AccountName,InvoiceNo,Dated,CrAmount from tblDuesMaster where AccountNo=? order by Holds,Dated ,InvoiceNo "
                mytable = GetParamResult(strQuery, txtAccountNo.Text)
                ab = CInt(mytable.Rows.Count)
                For i = 0 To ab - 1
                    AccountNo = mytable.Rows(i)(0).ToString()
                    InvNo = mytable.Rows(i)(2).ToString()
                    Dated = mytable.Rows(i)(3).ToString()
                    PaybleAmount = mytable.Rows(i)(4).ToString()
                    ' No row is written while the combo box shows no account name.
                    If cboAccountName.Text <> "" Then
                        Dated = Format(CDate(Dated), "dd-MMM-yyyy")
                        mydiff = Val(mydiff) - Val(PaybleAmount)
                        If Val(mydiff) < 0 Then
                            If myac = "" Then myac = "0.00"
                            CurrBalance = Val(PaybleAmount) - Val(myac)
                            strQuery = "Insert into tblLedger(AccountNo,AccountName, InvNo, Dated, PaybleAmount,DrAmount, CurrBalance) values(?,?,?,?,?,?,?)"
                            ' The account number comes from the dues row and the name from the
                            ' combo box.
                            ExecuteParamSql(strQuery, AccountNo, cboAccountName.Text, InvNo, Dated, PaybleAmount, myac, CStr(CurrBalance))
                            myac = "0"
                        Else
                            myac = Val(mydiff)
                        End If
                    End If
                Next
            ElseIf Val(myb) > Val(myd) Then
                myb = Val(myb) - Val(myd)
                strQuery = "Insert into tblLedger(AccountNo,AccountName, InvNo, PaybleAmount,DrAmount, CurrBalance) values(?,?,'Advance','0.00',?,'0.00')"
                ExecuteParamSql(strQuery, txtAccountNo.Text, cboAccountName.Text, myb)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Sums three ledger columns into the link labels: payable always, the paid column chosen by
    ''' type (CrAmount for SALES, DrAmount for PURCHASE), and the balance. A null in any summed
    ''' column makes CDec fail. The message box then ends the update and leaves the later labels as
    ''' they were.
    ''' </summary>
    Private Sub TotalCurrBalance()
        Dim i, ab, numadj, myc, myd, aau, aai As Decimal
        Dim iau As Integer
        Try
            strQuery = "select PaybleAmount from tblLedger "
            mytable = getSQLResult(strQuery, False)
            myc = New Decimal
            For i = 0 To mytable.Rows.Count - 1
                myc = myc + CDec(mytable.Rows(i)("PaybleAmount").ToString())
            Next
            LnkPaybleAmount.Text = myc
            ' The text is reformatted to two decimals, e.g. 1234.5 shows as 1234.50.
            LnkPaybleAmount.Text = Format(CDec(LnkPaybleAmount.Text), "0.00")
            ' With type ALL the paid label keeps its previous text.
            If txtAll.Text = "SALES" Then
                strQuery1 = "select CrAmount from tblLedger "
                mytable = getSQLResult(strQuery1, False)
                myc = New Decimal
                For i = 0 To mytable.Rows.Count - 1
                    myc = myc + CDec(mytable.Rows(i)("CrAmount").ToString())
                Next
                LnkPaidAmount.Text = myc
                LnkPaidAmount.Text = Format(CDec(LnkPaidAmount.Text), "0.00")
            ElseIf txtAll.Text = "PURCHASE" Then
                strQuery1 = "select DrAmount from tblLedger "
                mytable = getSQLResult(strQuery1, False)
                myc = New Decimal
                For i = 0 To mytable.Rows.Count - 1
                    myc = myc + CDec(mytable.Rows(i)("DrAmount").ToString())
                Next
                LnkPaidAmount.Text = myc
                LnkPaidAmount.Text = Format(CDec(LnkPaidAmount.Text), "0.00")
            End If
            strQuery2 = "select CurrBalance from tblLedger  "
            mytable = getSQLResult(strQuery2, False)
            myc = New Decimal
            For i = 0 To mytable.Rows.Count - 1
                myc = myc + CDec(mytable.Rows(i)("CurrBalance").ToString())
            Next
            LnkBalance.Text = myc
            LnkBalance.Text = Format(CDec(LnkBalance.Text), "0.00")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click

    End Sub

    ''' <summary>
    ''' Reloads the account list each time the combo gets focus: debtors for SALES, creditors for
    ''' PURCHASE or all accounts for ALL. It then opens the drop-down.
    ''' </summary>
    Private Sub cboAccountName_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboAccountName.GotFocus
        Try
            If txtAll.Text = "ALL" Then
                FillCombo(cboAccountName, conSoft, "Select AccountName from tblAccountMaster order by AccountName", "AccountName", "")
            ElseIf txtAll.Text = "SALES" Then
                FillCombo(cboAccountName, conSoft, "Select AccountName from tblAccountMaster where Groupp='Sundry Debtor' order by AccountName", "AccountName", "")
            ElseIf txtAll.Text = "PURCHASE" Then
                FillCombo(cboAccountName, conSoft, "Select AccountName from tblAccountMaster where Groupp='Sundry Creditor' order by AccountName", "AccountName", "")
            End If
            cboAccountName.DroppedDown = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub cboAccountName_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboAccountName.SelectedIndexChanged
        ' Single quotes in the name are doubled so the SQL literal stays intact.
        strQuery = "select * from tblAccountMaster where AccountName= '" & Replace(cboAccountName.Text, "'", "''") & "'  "
        loadindividualAccountName(strQuery)
    End Sub
    ''' <summary>
    ''' Loads the first matching account into txtAccountNo, the AccountName field used by the sales
    ''' allocation, and AcGroupId. With no match only txtAccountNo is cleared, and AccountName keeps
    ''' its old value.
    ''' </summary>
    Private Sub loadindividualAccountName(ByVal strsql As String)
        Try
            Dim dbDataAdapter As OleDb.OleDbDataAdapter
            Dim mydataset As New DataSet
            Dim dr As DataRow
            mydataset.Clear()
            dbDataAdapter = New OleDb.OleDbDataAdapter(strsql, conSoft)
            dbDataAdapter.Fill(mydataset, "tblAccountMaster")
            If mydataset.Tables("tblAccountMaster").Rows.Count > 0 Then
                dr = mydataset.Tables("tblAccountMaster").Rows(0)
                txtAccountNo.Text = dr.Item("AccountNo").ToString
                AccountName = dr.Item("AccountName").ToString
                AcGroupId = dr.Item("GroupId").ToString
                dbDataAdapter.Dispose()
                mydataset.Dispose()
            Else
                txtAccountNo.Text = ""
                dbDataAdapter.Dispose()
                mydataset.Dispose()
            End If
        Catch
            MsgBox(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Fills the station list from tblGeneralMaster rows with GroupId '6', reloaded each time the
    ''' combo gets focus.
    ''' </summary>
    Private Sub cboStationName_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboStationName.GotFocus
        Try
            FillCombo(cboStationName, conSoft, "select Name from tblGeneralMaster where GroupId='6' order by Name ", "Name", "")
            cboStationName.DroppedDown = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboStationName.SelectedIndexChanged
        strQuery = "select * from tblGeneralMaster where Name='" & Replace(cboStationName.Text, "'", "''") & "' "
        LoadStation(strQuery)
    End Sub
    ''' <summary>
    ''' Sets txtStationId, the value the station fill routines filter on, from the first row of the
    ''' query. With no match both station fields are cleared, and cmdBalance_Click then stops in
    ''' station scope.
    ''' </summary>
    Private Sub LoadStation(ByVal strsql As String)
        Try
            Dim dbDataAdapter As OleDb.OleDbDataAdapter
            Dim mydataset As New DataSet
            Dim dr As DataRow
            mydataset.Clear()
            dbDataAdapter = New OleDb.OleDbDataAdapter(strsql, conSoft)
            dbDataAdapter.Fill(mydataset, "tblGeneralMaster")
            If mydataset.Tables("tblGeneralMaster").Rows.Count > 0 Then
                dr = mydataset.Tables("tblGeneralMaster").Rows(0)
                txtStationId.Text = dr.Item("Id").ToString
                cboStationName.Text = dr.Item("Name").ToString
                dbDataAdapter.Dispose()
                mydataset.Dispose()
            Else
                txtStationId.Text = ""
                cboStationName.Text = ""
            End If
        Catch
            MsgBox(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' txtAll carries the chosen type to cmdBalance_Click, TotalCurrBalance and the account combo
    ''' filter.
    ''' </summary>
    Private Sub rdoAll_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoAll.CheckedChanged
        txtAll.Text = "ALL"
    End Sub
    Private Sub rdoPurchase_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoPurchase.CheckedChanged
        txtAll.Text = "PURCHASE"
    End Sub
    Private Sub rdoSales_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoSales.CheckedChanged
        txtAll.Text = "SALES"
    End Sub
    ''' <summary>
    ''' txtAllAccount carries the scope (ACCOUNT, STATION or ALL) to cmdBalance_Click and Print.
    ''' </summary>
    Private Sub rdoAccountWise_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoAccountWise.CheckedChanged
        txtAllAccount.Text = "ACCOUNT"
    End Sub
    Private Sub rdoStationWise_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoStationWise.CheckedChanged
        txtAllAccount.Text = "STATION"
    End Sub
    Private Sub rdoAllAccount_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoAllAccount.CheckedChanged
        txtAllAccount.Text = "ALL"
    End Sub
    ''' <summary>
    ''' The default selection is purchase for all accounts. Checking the buttons runs their
    ''' handlers, which set txtAll and txtAllAccount.
    ''' </summary>
    Private Sub frmOutstanding_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        rdoPurchase.Checked = True
        rdoAllAccount.Checked = True
    End Sub

    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        Print()
    End Sub
    ''' <summary>
    ''' Loads the ledger as QryOutstanding and the company details as QryCompanyNew into one
    ''' DataSet. It binds the DataSet to the station report in STATION scope or to the party report
    ''' otherwise, shows the viewer form and sends the report to the printer.
    ''' </summary>
    Private Sub Print()
        Try
            Dim CrystalReport1 As New CryOutstanding1
            Dim mycry As New CryOutstandingParty
            Dim myds As DataSet
            Dim mf As New frmReport
            ' Uses the same order as the grids, so the printout lists rows as the screen does.
            strQuery = "Select * from tblLedger order by Narration,AccountName,Dated,InvNo"
            strQuery2 = "SELECT tblCompany.FirmId, tblCompany.FirmCode, tblCompany.FirmName, tblCompany.Prefix, tblCompany.Proprietor, tblCompany.Partner, tblCompany.Address, tblCompany.Address2, tblCompany.City1, tblCompany.Distric, tblCompany.State, tblCompany.Pincode, tblCompany.TinNo, tblCompany.CstNo, tblCompany.PhoneNo, tblCompany.MobileNo, tblCompany.DlNo1, tblCompany.DlNo2, tblCompany.FaxNo, tblCompany.EmailId, tblCompany.Website, tblCompany.Nature, tblCompany.Status, tblCompany.Logo, tblCompany.Signature1, tblCompany.Signature2 FROM tblCompany"
            myds = New DataSet
            reportdaStudent = New System.Data.OleDb.OleDbDataAdapter(strQuery, conSoft)
            reportdaStudent.Fill(myds, "QryOutstanding")
            reportdaStudent.Dispose()
            Dim dbDataAdapter3 As New System.Data.OleDb.OleDbDataAdapter(strQuery2, conSoft)
            dbDataAdapter3.Fill(myds, "QryCompanyNew")
            dbDataAdapter3.Dispose()
            myds.Dispose()
            ' Only station scope uses CryOutstanding1.
            If txtAllAccount.Text = "STATION" Then
                CrystalReport1.Database.Tables(0).SetDataSource(myds)
                mf.CRV1.ReportSource = CrystalReport1
            Else
                mycry.Database.Tables(0).SetDataSource(myds)
                mf.CRV1.ReportSource = mycry
            End If
            mf.CRV1.RefreshReport()
            mf.Show()
            mf.CRV1.PrintReport()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
