' Writes the purchase entry form to the database through the shared connection conSoft. Each
' method builds one SQL statement in strQuery and runs it with a new OleDbCommand stored in
' dbSqlCommand. Save writes one item row to tblPurchaseDetails, Submit writes the header row to
' tblPurchaseMaster, and SaveDues keeps a matching payable row in tblDuesMaster. The two Transfer
' methods renumber a saved purchase from the number typed in txtSearch, and loadindividualSave
' puts one stored item row back onto the form. flagSave and flagSubmit choose between insert and
' update, and they must be set before the call, as must the form-level tax and id values that are
' written. Errors are shown in a message box and are not passed back to the caller.
Option Strict Off
Option Explicit On

Imports System.Data.OleDb
Partial Public Class frmPurchase
    Inherits System.Windows.Forms.Form
#Region "Save"
    ''' <summary>
    ''' Builds an insert or an update for one item line from the form controls and form-level
    ''' values, runs it, then refreshes the grid and reports the outcome in lblMsg.
    ''' </summary>
    Private Sub Save()
        Try
            ' PackMark is stored with the row. It is "#" for a "Pack Slip" entry and empty for any
            ' other source.
            If DetailsFromPurchase = "Pack Slip" Then
                PackMark = "#"
            Else
                PackMark = ""
            End If
            ' Upper-cases the batch number before it is stored on either path, so "ab12x" is saved
            ' as "AB12X".
            txtBatchNo.Text = StrConv(txtBatchNo.Text, vbUpperCase, 3)
            If flagSave Then
                ' var2 is the new row's Sl value. It is concatenated into the values list without
                ' quotes, so it must be a numeric literal.
                var2 = AutoCodeSl()
                ' Empty Free and Rpl boxes become "0" only on the insert path. The update path
                ' writes them exactly as typed.
                If txtFree.Text = "" Then txtFree.Text = "0"
                If txtRpl.Text = "" Then txtRpl.Text = "0"
                ' The column list and the values list are matched by position. A column added to
                ' one list must be added to the other at the same place. Every value except var2
                ' is passed through SqlText and quoted.
                strQuery = "insert into tblPurchaseDetails(UserIdNew,DetailsFrom,PurNo,InvNo,Dated,AccountNo,Sl,GroupId,CompanyId,ProductId,ProductName,BatchId,BatchNo,Exp,Mrp,SalesRate,Qty,Free,Plus,Rpl,Scheme1,Scheme2,Amount,GodownId,Godown,Cst,CstOn,Cstvalue,Surcharge,SurchargeOn,SurchargeValue,Exice,ExiceOn,ExiceValue,Vat,VatOn,vatValue,DiscValue,SplDisc,SplDiscOn,SplDiscValue,BatchToPrint,FlatRate,VatOn4M,Vat4MValue,VatOn4,Vat4Value,VatOn12,Vat12Value,VatMark,Prefix,PackMark) values('" & SqlText(UserId) & "','" & SqlText(DetailsFromPurchase) & "','" & SqlText(txtPurNo.Text) & "','" & SqlText(txtInvNo.Text) & "','" & SqlText(DtpDate.Text) & "','" & SqlText(txtAccountNo.Text) & "'," & var2 & ",'" & SqlText(GroupId) & "','" & SqlText(CompanyId) & "','" & SqlText(ProductId) & "', '" & SqlText(cboProductName.Text) & "','" & SqlText(BatchId) & "','" & SqlText(txtBatchNo.Text) & "','" & SqlText(txtExp.Text) & "','" & SqlText(txtMrp.Text) & "','" & SqlText(txtRate.Text) & "','" & SqlText(txtQty.Text) & "','" & SqlText(txtFree.Text) & "','" & SqlText(Plus) & "','" & SqlText(txtRpl.Text) & "','" & SqlText(txtScheme1.Text) & "','" & SqlText(txtScheme2.Text) & "','" & SqlText(txtAmount.Text) & "','" & SqlText(GodownId) & "','" & SqlText(cboGodown.Text) & "','" & SqlText(txtCst.Text) & "','" & SqlText(CstOn) & "','" & SqlText(CstValue) & "','" & SqlText(txtSurcharge.Text) & "','" & SqlText(SurchargeOn) & "','" & SqlText(SurchargeValue) & "','" & SqlText(txtExice.Text) & "','" & SqlText(ExiceOn) & "','" & SqlText(ExiceValue) & "','" & SqlText(cboVat.Text) & "','" & SqlText(VatOn) & "','" & SqlText(VatValue) & "','" & SqlText(DiscValue) & "','" & SqlText(txtDisc.Text) & "','" & SqlText(SplDiscOn) & "','" & SqlText(SplDiscValue) & "','" & SqlText(txtBatchToPrint.Text) & "','" & SqlText(txtFlatRate.Text) & "','" & SqlText(VatOn4M) & "','" & SqlText(Vat4MValue) & "','" & SqlText(VatOn4) & "','" & SqlText(Vat4Value) & "','" & SqlText(VatOn12) & "','" & SqlText(Vat12Value) & "','" & SqlText(VatMark) & "','" & SqlText(Prefix) & "','" & SqlText(PackMark) & "')"
            ElseIf Not flagSave Then
                ' Targets the row by PurNo from txtPurNo and by Sl, with Sl concatenated unquoted.
                ' The statement leaves PurNo, DetailsFrom and Dated as they are and records
                ' UserIdUpdate instead of UserIdNew.
                strQuery = "update tblPurchaseDetails set UserIdUpdate='" & SqlText(UserId) & "',AccountNo='" & SqlText(txtAccountNo.Text) & "',InvNo='" & SqlText(txtInvNo.Text) & "',GroupId='" & SqlText(GroupId) & "',CompanyId='" & SqlText(CompanyId) & "',ProductId='" & SqlText(ProductId) & "',ProductName='" & SqlText(cboProductName.Text) & "',BatchId='" & SqlText(BatchId) & "',BatchNo='" & SqlText(txtBatchNo.Text) & "',Exp='" & SqlText(txtExp.Text) & "',Mrp='" & SqlText(txtMrp.Text) & "',SalesRate='" & SqlText(txtRate.Text) & "',Qty='" & SqlText(txtQty.Text) & "',Free='" & SqlText(txtFree.Text) & "',Plus='" & SqlText(Plus) & "',Rpl='" & SqlText(txtRpl.Text) & "',Scheme1='" & SqlText(txtScheme1.Text) & "',Scheme2='" & SqlText(txtScheme2.Text) & "',Amount='" & SqlText(txtAmount.Text) & "',GodownId='" & SqlText(GodownId) & "',Godown='" & SqlText(cboGodown.Text) & "',Cst='" & SqlText(txtCst.Text) & "',CstOn='" & SqlText(CstOn) & "',CstValue='" & SqlText(CstValue) & "',Surcharge='" & SqlText(txtSurcharge.Text) & "',SurchargeOn='" & SqlText(SurchargeOn) & "',SurchargeValue='" & SqlText(SurchargeValue) & "',Exice='" & SqlText(txtExice.Text) & "',ExiceOn='" & SqlText(ExiceOn) & "',ExiceValue='" & SqlText(ExiceValue) & "',Vat='" & SqlText(cboVat.Text) & "',vatOn='" & SqlText(VatOn) & "',VatValue='" & SqlText(VatValue) & "',DiscValue='" & SqlText(DiscValue) & "',SplDisc='" & SqlText(txtDisc.Text) & "',SplDiscOn='" & SqlText(SplDiscOn) & "',SplDiscValue='" & SqlText(SplDiscValue) & "',BatchToPrint='" & SqlText(txtBatchToPrint.Text) & "',FlatRate='" & SqlText(txtFlatRate.Text) & "' ,VatOn4M='" & SqlText(VatOn4M) & "',Vat4MValue='" & SqlText(Vat4MValue) & "',VatOn4='" & SqlText(VatOn4) & "',Vat4Value='" & SqlText(Vat4Value) & "',VatOn12='" & SqlText(VatOn12) & "',Vat12Value='" & SqlText(Vat12Value) & "',VatMark='" & SqlText(VatMark) & "',Prefix='" & SqlText(Prefix) & "',PackMark='" & SqlText(PackMark) & "' where PurNo= '" & SqlText(txtPurNo.Text) & "'  and Sl = " & Sl & " "
            Else
                MsgBox("Invalid Update")
            End If
            ' The shared connection is opened only when it is closed, and it is left open for the
            ' calls that follow.
            If conSoft.State = ConnectionState.Closed Then conSoft.Open()
            dbSqlCommand = New OleDbCommand
            With dbSqlCommand
                .Connection = conSoft
                .CommandText = strQuery
                .CommandType = CommandType.Text
                .ExecuteNonQuery()
            End With
            ' Reached only if ExecuteNonQuery did not throw, so the grid and lblMsg change only
            ' after a successful write.
            fillgrid()
            If flagSave Then
                lblMsg.Text = "Save successfully"
            ElseIf Not flagSave Then
                lblMsg.Text = "Update successfully"
            End If
        Catch ex As Exception
            ' On failure the message is shown and lblMsg keeps whatever text it had before.
            MsgBox(ex.Message)
        End Try
    End Sub
#End Region
#Region "Submit"
    ''' <summary>
    ''' Writes the purchase header row built from the totals, transport and party controls. Unlike
    ''' Save, it neither refreshes the grid nor sets lblMsg.
    ''' </summary>
    Private Sub Submit()
        Try
            ' Any VAT split total that is still empty is stored as "0", on both the insert and the
            ' update path.
            If VatOnAmt4M = "" Then VatOnAmt4M = "0"
            If VatAmt4M = "" Then VatAmt4M = "0"
            If VatOnAmt4 = "" Then VatOnAmt4 = "0"
            If VatAmt4 = "" Then VatAmt4 = "0"
            If VatOnAmt12 = "" Then VatOnAmt12 = "0"
            If VatAmt12 = "" Then VatAmt12 = "0"
            ' Remarks are stored in proper case, so "paid by cheque" becomes "Paid By Cheque".
            txtRemarks.Text = StrConv(txtRemarks.Text, vbProperCase, 3)

            If flagSubmit Then
                ' Again matched by position between the column list and the values list.
                ' DetailsFrom and PurNo are written only here, on insert.
                strQuery = "insert into tblPurchaseMaster(UserIdNew,DetailsFrom,Series,PurNo,InvNo,Dated,DueDate,InvMode,LrNo,LrDate,Transport,Cases,Billingon,CreditAllow,CreditLimit,LockingDays ,AreaId,SalesManId,SalesMan,AccountNo,AccountName,Address1,Items,Remarks,Total,CstOnAmt,CstAmt,SurchargeOnAmt,SurchargeAmt,ExiceOnAmt,ExiceAmt,VatOnAmt,VatAmt,CustomerDisc,DiscOnAmt,DiscAmt,SplDiscOnAmt,SplDiscAmt,LessCN,LessCNAmt,AddFright,AddFrightAmt,RoundOff,ProfitAmount,PaybleAmount,InWords,VatOnAmt4M,VatAmt4M,VatOnAmt4,VatAmt4,VatOnAmt12,VatAmt12,Prefix) values('" & SqlText(UserId) & "','" & SqlText(DetailsFromPurchase) & "','" & SqlText(cboSeries.Text) & "','" & SqlText(txtPurNo.Text) & "','" & SqlText(txtInvNo.Text) & "','" & SqlText(DtpDate.Text) & "','" & SqlText(dtpDueDate.Text) & "','" & SqlText(cboMode.Text) & "','" & SqlText(txtLrNo.Text) & "','" & SqlText(txtLrDate.Text) & "','" & SqlText(txtTransport.Text) & "','" & SqlText(txtCases.Text) & "','" & SqlText(BillingOn) & "','" & SqlText(CreditAllow) & "','" & SqlText(CreditLimit) & "','" & SqlText(LockingDays) & "','" & SqlText(AreaId) & "','" & SqlText(SalesManId) & "','" & SqlText(cboSalesMan.Text) & "','" & SqlText(txtAccountNo.Text) & "','" & SqlText(cboAccountName.Text) & "','" & SqlText(txtAddress1.Text) & "','" & SqlText(txtItems.Text) & "','" & SqlText(txtRemarks.Text) & "','" & SqlText(txtTotal.Text) & "','" & SqlText(txtCstOn.Text) & "','" & SqlText(txtCstAmount.Text) & "','" & SqlText(txtSurOn.Text) & "','" & SqlText(txtSurAmount.Text) & "','" & SqlText(txtExiceOn.Text) & "','" & SqlText(txtExiceAmount.Text) & "','" & SqlText(txtVatOn.Text) & "','" & SqlText(txtVatAmount.Text) & "','" & SqlText(txtDiscPercent.Text) & "','" & SqlText(txtDiscOn.Text) & "','" & SqlText(txtDiscAmount.Text) & "','" & SqlText(txtSplDiscOn.Text) & "','" & SqlText(txtSplDiscAmount.Text) & "','" & SqlText(txtLessCN.Text) & "','" & SqlText(txtLessCNAmount.Text) & "','" & SqlText(txtAddFright.Text) & "','" & SqlText(txtAddFrightAmount.Text) & "','" & SqlText(RoundOff) & "','" & SqlText(ProfitAmount) & "','" & SqlText(txtPaybleAmount.Text) & "','" & SqlText(InWords) & "','" & SqlText(VatOnAmt4M) & "','" & SqlText(VatAmt4M) & "','" & SqlText(VatOnAmt4) & "','" & SqlText(VatAmt4) & "','" & SqlText(VatOnAmt12) & "','" & SqlText(VatAmt12) & "','" & SqlText(Prefix) & "')"
            ElseIf Not flagSubmit Then
                ' The where clause uses only PurNo, so every master row carrying that number is
                ' rewritten. DetailsFrom and PurNo themselves are not changed.
                strQuery = "update tblPurchaseMaster set UserIdUpdate='" & SqlText(UserId) & "',Series='" & SqlText(cboSeries.Text) & "',InvNo='" & SqlText(txtInvNo.Text) & "',Dated='" & SqlText(DtpDate.Text) & "',DueDate='" & SqlText(dtpDueDate.Text) & "',InvMode='" & SqlText(cboMode.Text) & "',LrNo='" & SqlText(txtLrNo.Text) & "',LrDate='" & SqlText(txtLrDate.Text) & "',Transport='" & SqlText(txtTransport.Text) & "',Cases='" & SqlText(txtCases.Text) & "',BillingOn='" & SqlText(BillingOn) & "',CreditAllow='" & SqlText(CreditAllow) & "',CreditLimit='" & SqlText(CreditLimit) & "',LockingDays='" & SqlText(LockingDays) & "',AreaId='" & SqlText(AreaId) & "',SalesManId='" & SqlText(SalesManId) & "',SalesMan='" & SqlText(cboSalesMan.Text) & "',AccountNo='" & SqlText(txtAccountNo.Text) & "',AccountName='" & SqlText(cboAccountName.Text) & "',Address1='" & SqlText(txtAddress1.Text) & "',Items='" & SqlText(txtItems.Text) & "',Remarks='" & SqlText(txtRemarks.Text) & "',Total='" & SqlText(txtTotal.Text) & "',CstOnAmt='" & SqlText(txtCstOn.Text) & "',CstAmt='" & SqlText(txtCstAmount.Text) & "',SurchargeOnAmt='" & SqlText(txtSurOn.Text) & "',SurchargeAmt='" & SqlText(txtSurAmount.Text) & "',ExiceOnAmt='" & SqlText(txtExiceOn.Text) & "',ExiceAmt='" & SqlText(txtExiceAmount.Text) & "',VatOnAmt='" & SqlText(txtVatOn.Text) & "',VatAmt='" & SqlText(txtVatAmount.Text) & "',CustomerDisc='" & SqlText(txtDiscPercent.Text) & "',DiscOnAmt='" & SqlText(txtDiscOn.Text) & "',DiscAmt='" & SqlText(txtDiscAmount.Text) & "',SplDiscOnAmt='" & SqlText(txtSplDiscOn.Text) & "',SplDiscAmt='" & SqlText(txtSplDiscAmount.Text) & "',LessCN='" & SqlText(txtLessCN.Text) & "',LessCNAmt='" & SqlText(txtLessCNAmount.Text) & "',AddFright='" & SqlText(txtAddFright.Text) & "',AddFrightAmt='" & SqlText(txtAddFrightAmount.Text) & "',RoundOff='" & SqlText(RoundOff) & "',ProfitAmount='" & SqlText(ProfitAmount) & "',PaybleAmount='" & SqlText(txtPaybleAmount.Text) & "',InWords='" & SqlText(InWords) & "'  ,VatOnAmt4M='" & SqlText(VatOnAmt4M) & "',VatAmt4M='" & SqlText(VatAmt4M) & "',VatOnAmt4='" & SqlText(VatOnAmt4) & "',VatAmt4='" & SqlText(VatAmt4) & "',VatOnAmt12='" & SqlText(VatOnAmt12) & "',VatAmt12='" & SqlText(VatAmt12) & "',Prefix='" & SqlText(Prefix) & "'  where PurNo='" & SqlText(txtPurNo.Text) & "'  "
            Else
                MsgBox("Invalid Update")
            End If
            ' Runs the same connection-and-command sequence as Save.
            If conSoft.State = ConnectionState.Closed Then conSoft.Open()
            dbSqlCommand = New OleDbCommand
            With dbSqlCommand
                .Connection = conSoft
                .CommandText = strQuery
                .CommandType = CommandType.Text
                .ExecuteNonQuery()
            End With
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
#End Region
#Region "TransferToPurchaseMaster"
    ''' <summary>
    ''' Moves the header found under the number in txtSearch to a newly generated purchase number
    ''' and sets its DetailsFrom to the current source. If no row has that number, nothing changes
    ''' and no error is raised.
    ''' </summary>
    Private Sub TransferToPurchaseMaster()
        Try
            Dim PurId As String
            ' The number is generated here separately from TransferToPurchaseDetails. Header and
            ' items end up with the same PurNo only if AutoCodePurNo returns the same value to
            ' both calls.
            PurId = AutoCodePurNo()
            ' Matches on the raw txtSearch text, so the search box must still hold the old number
            ' when this runs.
            strQuery = "update tblPurchaseMaster set DetailsFrom='" & SqlText(DetailsFromPurchase) & "',PurNo='" & SqlText(PurId) & "' where PurNo='" & SqlText(txtSearch.Text) & "'  "
            If conSoft.State = ConnectionState.Closed Then conSoft.Open()
            dbSqlCommand = New OleDbCommand
            With dbSqlCommand
                .Connection = conSoft
                .CommandText = strQuery
                .CommandType = CommandType.Text
                .ExecuteNonQuery()
            End With
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
#End Region
#Region "TransferToPurchaseDetails"
    ''' <summary>
    ''' Does the same renumbering for every item row of the purchase in txtSearch. Its PurNo comes
    ''' from its own AutoCodePurNo call.
    ''' </summary>
    Private Sub TransferToPurchaseDetails()
        Try
            Dim PurId As String
            PurId = AutoCodePurNo()
            strQuery = "update tblPurchaseDetails set DetailsFrom='" & SqlText(DetailsFromPurchase) & "',PurNo='" & SqlText(PurId) & "' where PurNo='" & SqlText(txtSearch.Text) & "'  "
            If conSoft.State = ConnectionState.Closed Then conSoft.Open()
            dbSqlCommand = New OleDbCommand
            With dbSqlCommand
                .Connection = conSoft
                .CommandText = strQuery
                .CommandType = CommandType.Text
                .ExecuteNonQuery()
            End With
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
#End Region
#Region "Save Dues"
    ''' <summary>
    ''' Keeps exactly one dues row per purchase, found by InvoiceNo equal to txtPurNo with
    ''' DetailsFrom 'Purchase'. It updates that row when it exists and inserts it otherwise.
    ''' </summary>
    Private Sub SaveDues()
        Dim PurId As String
        Try
            ' Pack slips create no dues entry at all.
            If DetailsFromPurchase = "Pack Slip" Then Exit Sub
            ' isidexist receives a count query and decides which branch runs. txtPurNo must
            ' already hold the final purchase number, because it is the lookup key.
            If isidexist("select count(InvoiceNo) from tblDuesMaster where InvoiceNo = '" & SqlText(txtPurNo.Text) & "'and DetailsFrom='Purchase' ") Then
                ' Refreshes dates, party and CrAmount from the payable total. DuesId and
                ' TransactionDate keep their original values.
                strQuery = "update tblDuesMaster set UserIdUpdate='" & SqlText(UserId) & "',Dated='" & SqlText(DtpDate.Text) & "',DueDate='" & SqlText(dtpDueDate.Text) & "',AccountNo='" & SqlText(txtAccountNo.Text) & "',AccountName='" & SqlText(cboAccountName.Text) & "',CrAmount='" & SqlText(txtPaybleAmount.Text) & "' where InvoiceNo='" & SqlText(txtPurNo.Text) & "' and DetailsFrom='Purchase' "
            Else
                ' A new DuesId is drawn only when no dues row exists for this purchase.
                DuesId = AutoCodeDuesId()
                ' The literal 'Purchase' matches the lookup filter above, so a later call for the
                ' same purchase takes the update branch. TransactionDate starts out equal to the
                ' purchase date.
                strQuery = "insert into tblDuesMaster(UserIdNew,DetailsFrom,DuesId,InvoiceNo, Dated,DueDate,AccountNo,AccountName,CrAmount,TransactionDate) values('" & SqlText(UserId) & "','Purchase','" & SqlText(DuesId) & "','" & SqlText(txtPurNo.Text) & "', '" & SqlText(DtpDate.Text) & "','" & SqlText(dtpDueDate.Text) & "','" & SqlText(txtAccountNo.Text) & "','" & SqlText(cboAccountName.Text) & "', '" & SqlText(txtPaybleAmount.Text) & "','" & SqlText(DtpDate.Text) & "')"
            End If
            If conSoft.State = ConnectionState.Closed Then conSoft.Open()
            dbSqlCommand = New OleDbCommand
            With dbSqlCommand
                .Connection = conSoft
                .CommandText = strQuery
                .CommandType = CommandType.Text
                .ExecuteNonQuery()
            End With
            If txtPurNo.Text = "" Then txtPurNo.Text = PurId
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
#End Region
#Region "LoadindividualSave"
    ''' <summary>
    ''' Runs strsql with positional "?" placeholders bound from values in order, then copies the
    ''' first returned row into the item controls and form fields. If no row is returned, it clears
    ''' the item fields instead.
    ''' </summary>
    Private Sub loadindividualSave(ByVal strsql As String, ByVal ParamArray values() As Object)
        Try
            Dim dbSqlDataSet As New DataSet
            Dim dbSqlDataAdapter As OleDbDataAdapter
            Dim drow As DataRow
            dbSqlDataSet.Clear()
            dbSqlDataAdapter = New OleDbDataAdapter(strsql, conSoft)
            For Each value As Object In values
                ' OleDb binds parameters by position, so the order of values must follow the order
                ' of the "?" marks in strsql.
                dbSqlDataAdapter.SelectCommand.Parameters.AddWithValue("?", value)
            Next
            ' The fill always uses the table name "tblPurchaseDetails", and the lookup below reads
            ' that same name.
            dbSqlDataAdapter.Fill(dbSqlDataSet, "tblPurchaseDetails")
            ' Only row 0 is used, so when several rows match, the query's ordering decides which
            ' one is loaded.
            If dbSqlDataSet.Tables("tblPurchaseDetails").Rows.Count > 0 Then
                drow = dbSqlDataSet.Tables("tblPurchaseDetails").Rows(0)
                ' Keeping Sl from the loaded row means a following Save with flagSave False
                ' updates this same row.
                Sl = drow("Sl")
                ProductId = drow("ProductId").ToString
                cboProductName.Text = drow("ProductName").ToString
                BatchId = drow("BatchId").ToString
                txtBatchNo.Text = drow("BatchNo").ToString
                txtExp.Text = drow("Exp").ToString
                txtMrp.Text = drow("Mrp").ToString
                txtRate.Text = drow("SalesRate").ToString
                txtQty.Text = drow("Qty").ToString
                txtFree.Text = drow("Free").ToString
                Plus = drow("Plus").ToString
                txtRpl.Text = drow("Rpl").ToString
                txtScheme1.Text = drow("Scheme1").ToString
                txtScheme2.Text = drow("Scheme2").ToString
                txtAmount.Text = drow("Amount").ToString
                GodownId = drow("GodownId").ToString
                cboGodown.Text = drow("Godown").ToString
                txtCst.Text = drow("Cst").ToString
                CstOn = drow("CstOn").ToString
                CstValue = drow("CstValue").ToString
                txtSurcharge.Text = drow("Surcharge").ToString
                SurchargeOn = drow("SurchargeOn").ToString
                SurchargeValue = drow("SurchargeValue").ToString
                txtExice.Text = drow("Exice").ToString
                ExiceOn = drow("ExiceOn").ToString
                ExiceValue = drow("ExiceValue").ToString
                cboVat.Text = drow("Vat").ToString
                VatOn = drow("VatOn").ToString
                VatValue = drow("VatValue").ToString
                DiscValue = drow("DiscValue").ToString
                txtDisc.Text = drow("SplDisc").ToString
                SplDiscOn = drow("SplDiscOn").ToString
                SplDiscValue = drow("SplDiscValue").ToString
                txtBatchToPrint.Text = drow("BatchToPrint").ToString
                ' FlatRate is kept in the field and also shown in txtFlatRate.
                FlatRate = drow("FlatRate").ToString
                txtFlatRate.Text = FlatRate
                ' The query must return Profit and every other column read here. A missing column
                ' throws, and the remaining assignments are skipped.
                Profit = drow("Profit").ToString
                dbSqlDataAdapter.Dispose()
                dbSqlDataSet.Dispose()
            Else
                ' Only these controls, ProductId and GodownId are reset. BatchId, Sl, Plus, Profit
                ' and the tax basis and value fields keep their previous values.
                ProductId = ""
                cboProductName.Text = ""
                txtBatchNo.Text = ""
                txtExp.Text = ""
                txtMrp.Text = ""
                txtRate.Text = ""
                txtQty.Text = ""
                txtFree.Text = ""
                txtRpl.Text = ""
                txtScheme1.Text = ""
                txtScheme2.Text = ""
                txtAmount.Text = ""
                GodownId = ""
                cboGodown.Text = ""
                txtCst.Text = ""
                txtSurcharge.Text = ""
                txtExice.Text = ""
                cboVat.Text = ""
                txtDisc.Text = ""
                txtBatchToPrint.Text = ""
                dbSqlDataAdapter.Dispose()
                dbSqlDataSet.Dispose()
            End If
        Catch ex As Exception
            ' The error is reported through Err.Description, and the form is left as far as the
            ' assignments had reached.
            MsgBox(Err.Description)
        End Try
    End Sub
#End Region


End Class
