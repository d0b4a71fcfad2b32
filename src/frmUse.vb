' Sales invoice entry: the header boxes map to tblSalesMaster, each product line is a row of
' tblSalesDetails keyed by InvNo and Sl, and a credit invoice keeps one matching row in
' tblDuesMaster. Every parameterised query goes through ParamCommand, which SqlTable, SqlScalar
' and SqlRun all build on. Save writes one line. SubmitAll then runs TotalAmount, txtNull, Submit
' and SaveDues in that order to total the lines, pad blank boxes, write the header and bring the
' dues row in step. The selected line (Sl, ProductId, BatchId) and header values such as
' SalesManId, ProfitAmount and RoundOff live in shared variables that these methods read and
' reset. MasterColumns and MasterBoxes must stay in the same order, because loading and submitting
' pair them by position.
Imports System.Data.OleDb

Partial Public Class frmUse
    Inherits System.Windows.Forms.Form

    '****Declaration of datatable**********

    '----------------------------------------------------------------------

    '----------------------------------------------------------------------

    '*****Declaration of function************
    'For this form
    Private Sub txtNull()

        ' Each blank amount box is set to "0", so the header texts that Submit writes carry 0
        ' rather than an empty text for these columns.
        If txtMrp.Text = "" Then
            txtMrp.Text = "0"
        End If

        If txtRate.Text = "" Then
            txtRate.Text = "0"
        End If

        If txtDisc.Text = "" Then
            txtDisc.Text = "0"
        End If

        If txtCst.Text = "" Then
            txtCst.Text = "0"
        End If

        If txtSurcharge.Text = "" Then
            txtSurcharge.Text = "0"
        End If

        If txtExice.Text = "" Then
            txtExice.Text = "0"
        End If

        If txtTotal.Text = "" Then
            txtTotal.Text = "0"
        End If

        If txtCstOn.Text = "" Then
            txtCstOn.Text = "0"
        End If

        If txtCstAmount.Text = "" Then
            txtCstAmount.Text = "0"
        End If

        If txtSurOn.Text = "" Then
            txtSurOn.Text = "0"
        End If

        If txtSurAmount.Text = "" Then
            txtSurAmount.Text = "0"
        End If

        If txtExiceOn.Text = "" Then
            txtExiceOn.Text = "0"
        End If

        If txtExiceAmount.Text = "" Then
            txtExiceAmount.Text = "0"
        End If

        If txtVatOn.Text = "" Then
            txtVatOn.Text = "0"
        End If

        If txtVatAmount.Text = "" Then
            txtVatAmount.Text = "0"
        End If

        If txtSplDiscOn.Text = "" Then
            txtSplDiscOn.Text = "0"
        End If

        If txtSplDiscAmount.Text = "" Then
            txtSplDiscAmount.Text = "0"
        End If

        If txtDiscPercent.Text = "" Then
            txtDiscPercent.Text = "0"
        End If

        If txtDiscOn.Text = "" Then
            txtDiscOn.Text = "0"
        End If

        If txtDiscAmount.Text = "" Then
            txtDiscAmount.Text = "0"
        End If

        If txtLessCNAmount.Text = "" Then
            txtLessCNAmount.Text = "0"
        End If

        If txtAddFrightAmount.Text = "" Then
            txtAddFrightAmount.Text = "0"
        End If


        If txtPaybleAmount.Text = "" Then
            txtPaybleAmount.Text = "0"
        End If

        '**************************************************

        If CstOn = "" Then
            ' The shared tax and discount strings get the same padding; Save later passes them
            ' through Val.
            CstOn = "0"
        End If

        If CstValue = "" Then
            CstValue = "0"
        End If


        If SurchargeOn = "" Then
            SurchargeOn = "0"
        End If

        If SurchargeValue = "" Then
            SurchargeValue = "0"
        End If

        If ExiceOn = "" Then
            ExiceOn = "0"
        End If

        If ExiceValue = "" Then
            ExiceValue = "0"
        End If

        If VatOn = "" Then
            VatOn = "0"
        End If

        If VatValue = "" Then
            VatValue = "0"
        End If

        If DiscValue = "" Then
            DiscValue = "0"
        End If

        If SplDiscOn = "" Then
            SplDiscOn = "0"
        End If

        If SplDiscValue = "" Then
            SplDiscValue = "0"
        End If

        If FlatRate = "" Then
            FlatRate = "0"
        End If

        If RoundOff = "" Then
            RoundOff = "0"
        End If

        ' With txtFree "2" (or even "00"), Plus becomes "+". With exactly "0" it becomes "". A
        ' blank txtFree matches neither branch, so Plus keeps whatever it held before.
        If txtFree.Text <> "" And txtFree.Text <> "0" Then
            Plus = "+"
        ElseIf txtFree.Text = "0" Then
            Plus = ""
        End If

    End Sub

    'Move To Last Record******************
    Private Function MoveLast() As String

        ' The highest invoice number within the current DetailsFromSales goes into txtInvNo, so
        ' navigation stays within one kind of document.
        strQuery = "Select max(InvNo) from tblSalesMaster where DetailsFrom= '" & DetailsFromSales & "' "

        Dim adp As OleDbDataAdapter
        Dim sCmd As OleDbCommand
        Dim myDataSet As New DataSet
        Dim Strgdata As String

        sCmd = New OleDbCommand(strQuery, conSoft)
        adp = New OleDbDataAdapter(sCmd)
        adp.Fill(myDataSet)
        ' With no matching invoices, max gives DBNull and the result is "". ExecuteScalar needs
        ' conSoft already open, and this path does not open it.
        Strgdata = IIf(IsDBNull(sCmd.ExecuteScalar), "", sCmd.ExecuteScalar)
        txtInvNo.Text = Strgdata

        Return txtInvNo.Text

    End Function

    'MoveFirst Record*******************
    Private Function MoveFirst() As String

        ' Same as MoveLast, but it takes the lowest invoice number of the current
        ' DetailsFromSales.
        strQuery = "Select Min(InvNo) from tblSalesMaster where DetailsFrom= '" & DetailsFromSales & "' "

        Dim adp As OleDbDataAdapter
        Dim sCmd As OleDbCommand
        Dim myDataSet As New DataSet
        Dim Strgdata As String

        sCmd = New OleDbCommand(strQuery, conSoft)
        adp = New OleDbDataAdapter(sCmd)
        adp.Fill(myDataSet)
        Strgdata = IIf(IsDBNull(sCmd.ExecuteScalar), "", sCmd.ExecuteScalar)
        txtInvNo.Text = Strgdata

        Return txtInvNo.Text

    End Function

    'Count how many bills is credit through a account Number**************
    Private Sub CountCreditBillQty()
        Try

            ' Counts this account's dues rows that are not fully paid. Doubling the quotes lets an
            ' account number containing an apostrophe still match. On an error CreditBillQty keeps
            ' its old value.
            strQuery = "select count(*) from tblDuesMaster where AccountNo ='" & txtAccountNo.Text.Replace("'", "''") & "' and FullPaid  = 'N'  "
            mytable = getSQLResult(strQuery, False)
            CreditBillQty = mytable.Rows(0).Item(0)

        Catch ex As Exception
            MsgBox(ex.Message)

        End Try

    End Sub

    'Count Item*********************
    Private Sub CountItem()
        Try

            ' The result is the number of detail rows of the invoice. TotalAmount calls this so
            ' the header's Items column matches the lines.
            strQuery = "select count(*) from tblSalesDetails where InvNo ='" & txtInvNo.Text.Replace("'", "''") & "'  "
            mytable = getSQLResult(strQuery, False)
            txtItems.Text = mytable.Rows(0).Item(0)

        Catch ex As Exception
            MsgBox(ex.Message)

        End Try

    End Sub

    '-------------------------------------------------

    '*****The invoice: its lines, its total, dues and stock************
    'New SQL of this screen: values go as parameters, in the order of the ? marks.
    Private Function ParamCommand(ByVal sql As String, ByVal values() As Object) As OleDbCommand
        ' A closed connection is opened and then left open, so later commands reuse it.
        If conSoft.State = ConnectionState.Closed Then conSoft.Open()
        ParamCommand = New OleDbCommand(sql, conSoft)
        For Each v As Object In values
            ' OleDb binds parameters by position, so every name is "?" and order alone matters.
            ' Nothing becomes DBNull.
            ParamCommand.Parameters.AddWithValue("?", IIf(v Is Nothing, DBNull.Value, v))
        Next
    End Function

    ''' <summary>
    ''' Fill adds one DataTable column per selected column; the caller's values bind in order to the
    ''' ? marks.
    ''' </summary>
    Private Function SqlTable(ByVal sql As String, ByVal ParamArray values() As Object) As DataTable
        SqlTable = New DataTable
        Dim adp As New OleDbDataAdapter(ParamCommand(sql, values))
        adp.Fill(SqlTable)
    End Function

    'The first value of the first row as text: "" when there is none.
    Private Function SqlScalar(ByVal sql As String, ByVal ParamArray values() As Object) As String
        Dim dt As DataTable = SqlTable(sql, values)
        If dt.Rows.Count = 0 Then Return ""
        ' An aggregate over no rows returns DBNull, and its ToString is "". Callers wrap the
        ' result in Val, so "no rows" reads as 0.
        Return dt.Rows(0)(0).ToString
    End Function

    Private Sub SqlRun(ByVal sql As String, ByVal ParamArray values() As Object)
        ParamCommand(sql, values).ExecuteNonQuery()
    End Sub

    'Next number after the last one: "I00041" gives "I00042"; none gives the letter and 00001.
    Private Function NextNo(ByVal last As String, ByVal letter As String) As String
        ' Only a brand-new series upper-cases the letter. Otherwise the first character of last is
        ' kept and the rest is parsed with CInt, so "I99999" gives "I100000".
        If last = "" Then Return UCase(letter) & "00001"
        Return Mid(last, 1, 1) & Format(CInt(Mid(last, 2)) + 1, "00000")
    End Function

    Private Function AutoCodeInvNo() As String
        ' The letter is the first character of DetailsFromSales, so with "Pack Slip" the first
        ' number is "P00001". Each DetailsFromSales value has its own series, because max is
        ' filtered by it.
        Return NextNo(SqlScalar("Select max(InvNo) from tblSalesMaster where DetailsFrom=?", DetailsFromSales), Mid(DetailsFromSales, 1, 1))
    End Function

    'Stock of a product or a batch (field "ProductId" or "BatchId"), as MDIForm counts it: opening
    'quantity, plus purchases where the company is not Retail, less what is used or sold.
    Private Function StockQty(ByVal field As String, ByVal id As String) As Decimal
        ' Example: opening 100, sold 10 qty + 2 free + 0 rpl gives 88. A non-Retail company that
        ' bought 50 then has 138. A sum with no rows counts as 0. The field name is placed into
        ' the SQL text, and here only "ProductId" or "BatchId" is passed.
        StockQty = Val(SqlScalar("select sum(OpeningQty) from tblStockMaster where " & field & "=?", id)) - Val(SqlScalar("select sum(Qty+Free+Rpl) from tblSalesDetails where " & field & "=?", id))
        If CompanyNature <> "Retail" Then StockQty = StockQty + Val(SqlScalar("select sum(Qty+Free+Rpl) from tblPurchaseDetails where " & field & "=?", id))
    End Function

    Private Sub CurrentQty()
        ' Reads the shared ProductId, so a product must be chosen before this runs.
        txtCurrQty.Text = StockQty("ProductId", ProductId)
    End Sub

    'A batch with nothing left is marked FullSale, and leaves the batch list.
    Private Sub UpdateFullSale(ByVal id As String)
        ' Stock of 0 or less gives "Y", above 0 gives "N". Call it after the detail row changes,
        ' so the count already reflects that change.
        SqlRun("update tblStockMaster set FullSale=? where BatchId=?", IIf(StockQty("BatchId", id) > 0, "N", "Y"), id)
    End Sub

    Private Sub CurrentBalance()
        ' Only unpaid rows count: debits 500 and credits 200 show 300.00; no rows show 0.00.
        txtCurrBalance.Text = Format(Val(SqlScalar("select sum(DrAmount-CrAmount) from tblDuesMaster where FullPaid='N' and AccountNo=?", txtAccountNo.Text)), "0.00")
    End Sub

    'The header's boxes and their columns in tblSalesMaster, in the same order.
    Private Const MasterColumns As String = "InvMode,PermitNo,LrNo,LrDate,Transport,Cases,SalesMan,AccountNo,AccountName,Address1,Items,Remarks,Total,VatOnAmt,VatAmt,CustomerDisc,DiscOnAmt,DiscAmt,SplDiscOnAmt,SplDiscAmt,LessCN,LessCNAmt,AddFright,AddFrightAmt,PaybleAmount,CurrBal"
    Private Function MasterBoxes() As Control()
        Return New Control() {cboMode, txtPermitNo, txtLrNo, txtLrDate, txtTransport, txtCases, cboSalesMan, txtAccountNo, cboAccountName, txtAddress1, txtItems, txtRemarks, txtTotal, txtVatOn, txtVatAmount, txtDiscPercent, txtDiscOn, txtDiscAmount, txtSplDiscOn, txtSplDiscAmount, txtLessCN, txtLessCNAmount, txtAddFright, txtAddFrightAmount, txtPaybleAmount, txtCurrBalance}
    End Function

    ''' <summary>
    ''' Empties every header box and the two shared header values that loadindividualSubmit sets.
    ''' txtInvNo is left as it is.
    ''' </summary>
    Private Sub ClearControlsSubmit()
        For Each c As Control In MasterBoxes()
            c.Text = ""
        Next
        SalesManId = ""
        ProfitAmount = ""
    End Sub

    ''' <summary>
    ''' Sl = 0 marks "no line selected"; DeleteProduct relies on that.
    ''' </summary>
    Private Sub ClearControlsSave()
        For Each c As Control In New Control() {cboProductName, txtBatchNo, txtExp, txtMrp, txtRate, txtQty, txtFree, txtRpl, txtScheme1, txtScheme2, txtDisc, txtAmount, cboVat, txtCurrQty}
            c.Text = ""
        Next
        ProductId = ""
        BatchId = ""
        Sl = 0
    End Sub

    Private Sub loadindividualSubmit(ByVal strsql As String, ByVal ParamArray values() As Object)
        Try
            Dim dt As DataTable = SqlTable(strsql, values)
            ' An invoice number with no header row clears the header boxes instead of leaving
            ' another invoice's values.
            If dt.Rows.Count = 0 Then
                ClearControlsSubmit()
                Exit Sub
            End If
            Dim dr As DataRow = dt.Rows(0)
            Dim cols() As String = Split(MasterColumns, ",")
            Dim boxes() As Control = MasterBoxes()
            ' Each column's value goes to the box at the same index. A DBNull value shows as "".
            For i As Integer = 0 To cols.Length - 1
                boxes(i).Text = dr(cols(i)).ToString
            Next
            txtInvNo.Text = dr("InvNo").ToString
            ' Null dates leave the pickers at their previous value.
            If Not IsDBNull(dr("Dated")) Then DtpDate.Value = dr("Dated")
            If Not IsDBNull(dr("DueDate")) Then dtpDueDate.Value = dr("DueDate")
            SalesManId = dr("SalesManId").ToString
            ProfitAmount = dr("ProfitAmount").ToString
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub loadindividualSave(ByVal strsql As String, ByVal ParamArray values() As Object)
        Try
            Dim dt As DataTable = SqlTable(strsql, values)
            If dt.Rows.Count = 0 Then
                ClearControlsSave()
                Exit Sub
            End If
            Dim dr As DataRow = dt.Rows(0)
            ' Keeps the line's Sl so a later Save with flagSave off updates this same row.
            Sl = dr("Sl")
            ProductId = dr("ProductId").ToString
            cboProductName.Text = dr("ProductName").ToString
            BatchId = dr("BatchId").ToString
            txtBatchNo.Text = dr("BatchNo").ToString
            txtExp.Text = dr("Exp").ToString
            txtMrp.Text = dr("Mrp").ToString
            txtRate.Text = dr("SalesRate").ToString
            txtQty.Text = dr("Qty").ToString
            txtFree.Text = dr("Free").ToString
            txtRpl.Text = dr("Rpl").ToString
            txtDisc.Text = dr("SplDisc").ToString
            txtAmount.Text = dr("Amount").ToString
            cboVat.Text = dr("Vat").ToString
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub loadindividualProduct(ByVal strsql As String)
        Try
            Dim dt As DataTable = SqlTable(strsql)
            ' The caller builds the whole SQL text, and no parameters are passed. A product with
            ' no row clears both price boxes. A null price shows as 0.00, because Val("") is 0.
            If dt.Rows.Count > 0 Then
                txtMrp.Text = Format(Val(dt.Rows(0)("Mrp").ToString), "0.00")
                txtRate.Text = Format(Val(dt.Rows(0)("PTD").ToString), "0.00")
            Else
                txtMrp.Text = ""
                txtRate.Text = ""
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The row must carry BatchId, BatchNo, Exp, Mrp and PTD; PTD fills the rate, as in
    ''' loadindividualProduct.
    ''' </summary>
    Private Sub LoadBatch(ByVal dr As DataRow)
        BatchId = dr("BatchId").ToString
        txtBatchNo.Text = dr("BatchNo").ToString
        txtExp.Text = dr("Exp").ToString
        txtMrp.Text = Format(Val(dr("Mrp").ToString), "0.00")
        txtRate.Text = Format(Val(dr("PTD").ToString), "0.00")
    End Sub

    Private Sub fillgrid()
        Try
            ' The ten widths follow the ten selected columns in order, so changing the select list
            ' means changing the width list. The shared mytable is overwritten here.
            mytable = SqlTable("select Sl,ProductName,BatchNo,Mrp,SalesRate as [Rate],Qty,Free,SplDisc as [Disc],Amount,Vat from tblSalesDetails where InvNo=? order by Sl", txtInvNo.Text)
            gridDetails.DataSource = mytable
            Dim width() As Integer = {20, 160, 90, 60, 60, 45, 40, 40, 80, 40}
            SetGridColWidth(mytable, gridDetails, width, "Jordan")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' txtInvNo must already hold the invoice. The line boxes are cleared last, so no line stays
    ''' selected.
    ''' </summary>
    Private Sub ShowInvoice()
        fillgrid()
        loadindividualSubmit("select * from tblSalesMaster where InvNo=?", txtInvNo.Text)
        ClearControlsSave()
    End Sub

    'One line: a new one (flagSave) gets the next Sl of the invoice, then its values are written.
    Private Sub Save()
        ' A new line takes the highest Sl plus one, and the first line of an invoice gets Val("")
        ' + 1 = 1. Only the key row is inserted here; the shared update below fills it, so adding
        ' and modifying use one write path.
        If flagSave Then
            Sl = Val(SqlScalar("select max(Sl) from tblSalesDetails where InvNo=?", txtInvNo.Text)) + 1
            SqlRun("insert into tblSalesDetails(UserIdNew,DetailsFrom,InvNo,Sl) values(?,?,?,?)", UserId, DetailsFromSales, txtInvNo.Text, Sl)
        End If
        ' Box values go through Val, so a blank quantity or price is stored as 0.
        SqlRun("update tblSalesDetails set UserIdUpdate=?,Dated=?,AccountNo=?,GroupId=?,CompanyId=?,ProductId=?,ProductName=?,BatchId=?,BatchNo=?,Exp=?,Mrp=?,SalesRate=?,Qty=?,Free=?,Plus=?,Rpl=?,RackNo=?,Cases=?,Highlight=?,Scheme1=?,Scheme2=?,Amount=?,Vat=?,VatOn=?,VatValue=?,SplDisc=?,SplDiscOn=?,SplDiscValue=?,Profit=? where InvNo=? and Sl=?", _
            UserId, DtpDate.Value.Date, txtAccountNo.Text, GroupId, CompanyId, ProductId, cboProductName.Text, BatchId, txtBatchNo.Text, txtExp.Text, Val(txtMrp.Text), Val(txtRate.Text), Val(txtQty.Text), Val(txtFree.Text), Plus, Val(txtRpl.Text), RackNo, Cases, Highlight, Val(txtScheme1.Text), Val(txtScheme2.Text), Val(txtAmount.Text), Val(cboVat.Text), Val(VatOn), Val(VatValue), Val(txtDisc.Text), Val(SplDiscOn), Val(SplDiscValue), Val(Profit), txtInvNo.Text, Sl)
        lblMsg.Text = IIf(flagSave, "Save successfully", "Update successfully")
    End Sub

    'Totals of the invoice from its lines; the payable amount is rounded to the rupee.
    Private Sub TotalAmount()
        ' An aggregate always returns one row, and a null sum reads as 0.
        Dim dr As DataRow = SqlTable("select sum(Amount),sum(VatOn),sum(VatValue),sum(SplDiscOn),sum(SplDiscValue),sum(Profit) from tblSalesDetails where InvNo=?", txtInvNo.Text).Rows(0)
        CountItem()
        txtTotal.Text = Format(Val(dr(0).ToString), "0.00")
        txtVatOn.Text = Format(Val(dr(1).ToString), "0.00")
        txtVatAmount.Text = Format(Val(dr(2).ToString), "0.00")
        txtSplDiscOn.Text = Format(Val(dr(3).ToString), "0.00")
        txtSplDiscAmount.Text = Format(Val(dr(4).ToString), "0.00")
        ProfitAmount = Val(dr(5).ToString)
        txtDiscOn.Text = txtTotal.Text
        ' The discount applies to the whole total: 1000.00 at 5 gives 50.00.
        txtDiscAmount.Text = Format(Val(txtDiscOn.Text) * Val(txtDiscPercent.Text) / 100, "0.00")
        Dim p As Decimal = Val(txtTotal.Text) + Val(txtVatAmount.Text) - Val(txtDiscAmount.Text) - Val(txtLessCNAmount.Text) + Val(txtAddFrightAmount.Text)
        ' Math.Round on a Decimal rounds halves to even. Example: p = 1012.60 gives a payable of
        ' 1013.00 and RoundOff 0.40, while 1012.50 gives 1012.00 and RoundOff −0.50.
        RoundOff = Math.Round(p) - p
        txtPaybleAmount.Text = Format(Math.Round(p), "0.00")
        PayAmount = txtPaybleAmount.Text
        ' InWords is read from ModFunction.Inwords after NumToWordNew has run, so the two must
        ' stay in this order.
        NumToWordNew()
        InWords = ModFunction.Inwords
    End Sub

    Private Sub Submit()
        ' A missing header row is created first with Print 'N', and then the single update below
        ' writes everything.
        If Val(SqlScalar("select count(*) from tblSalesMaster where InvNo=?", txtInvNo.Text)) = 0 Then
            SqlRun("insert into tblSalesMaster(UserIdNew,DetailsFrom,InvNo,Print) values(?,?,?,'N')", UserId, DetailsFromSales, txtInvNo.Text)
        End If
        Dim values As New List(Of Object)
        For Each c As Control In MasterBoxes()
            values.Add(c.Text)
        Next
        ' These values follow the box values and must match, in order, the fixed SET tail and the
        ' final InvNo of the update.
        values.AddRange(New Object() {UserId, DtpDate.Value.Date, dtpDueDate.Value.Date, SalesManId, AreaId, BillingOn, CreditAllow, Val(RoundOff), Val(ProfitAmount), InWords, txtInvNo.Text})
        ' Replace turns "InvMode,PermitNo" into "InvMode=?,PermitNo", and the appended "=?"
        ' completes it as "InvMode=?,PermitNo=?".
        SqlRun("update tblSalesMaster set " & Replace(MasterColumns, ",", "=?,") & "=?,UserIdUpdate=?,Dated=?,DueDate=?,SalesManId=?,AreaId=?,BillingOn=?,CreditAllow=?,RoundOff=?,ProfitAmount=?,InWords=? where InvNo=?", values.ToArray)
    End Sub

    'A credit invoice is owed by its account: one row in tblDuesMaster, kept in step with it.
    Private Sub SaveDues()
        ' Any mode other than CREDIT, or a Pack Slip, removes the dues row, so an invoice switched
        ' away from CREDIT no longer owes.
        If cboMode.Text <> "CREDIT" Or DetailsFromSales = "Pack Slip" Then
            DeleteDues()
            Exit Sub
        End If
        If Val(SqlScalar("select count(*) from tblDuesMaster where DetailsFrom='Sales' and InvoiceNo=?", txtInvNo.Text)) = 0 Then
            ' DuesId follows the highest DuesId of all dues rows, with "D" for the first one.
            SqlRun("insert into tblDuesMaster(UserIdNew,DetailsFrom,DuesId,InvoiceNo,TransactionDate) values(?,'Sales',?,?,?)", UserId, NextNo(SqlScalar("Select max(DuesId) from tblDuesMaster"), "D"), txtInvNo.Text, DtpDate.Value.Date)
        End If
        ' The amount owed is the rounded payable amount, so TotalAmount must run first.
        SqlRun("update tblDuesMaster set UserIdUpdate=?,Dated=?,DueDate=?,AccountNo=?,AccountName=?,DrAmount=? where DetailsFrom='Sales' and InvoiceNo=?", UserId, DtpDate.Value.Date, dtpDueDate.Value.Date, txtAccountNo.Text, cboAccountName.Text, Val(txtPaybleAmount.Text), txtInvNo.Text)
    End Sub

    Private Sub DeleteDues()
        SqlRun("delete from tblDuesMaster where DetailsFrom='Sales' and InvoiceNo=?", txtInvNo.Text)
    End Sub

    Private Sub SubmitAll()
        ' TotalAmount fills the totals, RoundOff, ProfitAmount and InWords. txtNull then pads
        ' blanks before Submit writes the header, and SaveDues reads the payable amount.
        TotalAmount()
        txtNull()
        Submit()
        SaveDues()
    End Sub

    Private Sub DeleteProduct()
        ' With no line loaded (Sl = 0), nothing is deleted.
        If Sl = 0 Then Exit Sub
        SqlRun("delete from tblSalesDetails where InvNo=? and Sl=?", txtInvNo.Text, Sl)
        ' The batch's FullSale flag is recomputed after the delete, so the returned quantity can
        ' set it back to "N".
        UpdateFullSale(BatchId)
        ClearControlsSave()
        lblMsg.Text = "Delete successfully"
    End Sub

    ''' <summary>
    ''' True opens entry: navigation and action buttons are disabled, the line buttons are shown,
    ''' and prices, quantity and remarks become editable. False reverses this.
    ''' </summary>
    Private Sub EntryMode(ByVal status As Boolean)
        For Each c As Control In New Control() {cmdNew, cmdUpdate, cmdDelete, CmdPrint, cmdFirst, cmdPrev, cmdNext, cmdLast}
            c.Enabled = Not status
        Next
        cmdOk.Enabled = status
        cmdAdd.Visible = status
        cmdModify.Visible = status
        cmdCancel.Visible = status
        For Each t As TextBox In New TextBox() {txtMrp, txtRate, txtQty, txtRemarks}
            t.ReadOnly = Not status
            ' White is set both ways, so read-only boxes keep the same look.
            t.BackColor = Color.White
        Next
    End Sub

    ''' <summary>
    ''' The query result is shown read-only, in front of the other controls.
    ''' </summary>
    Private Sub ShowRegister(ByVal grid As DataGrid, ByVal sql As String, ByVal ParamArray values() As Object)
        Try
            grid.DataSource = SqlTable(sql, values)
            ' Empty, the list takes no focus: Mono's DataGrid fails entering a grid without rows.
            grid.Enabled = CType(grid.DataSource, DataTable).Rows.Count > 0
            grid.ReadOnly = True
            grid.Visible = True
            grid.BringToFront()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
