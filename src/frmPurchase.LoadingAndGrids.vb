' Loads saved purchases, stock batches and product records into the purchase form's controls and
' form-level fields, and binds the detail and batch grids. Each loadindividual routine runs the
' query it is given on conSoft, reads only the first row, and copies its columns into text boxes
' or shared fields such as ProductId, BatchId, NetRate, Marzine and PurRate, clearing many of them
' when nothing matches. The grid routines build their own query with apostrophes doubled, keep the
' result in the shared mytable and size columns by position through SetGridColWidth. fillgridBatch
' reads ProductId, which loadindividualProductId sets, and DetailsFromPurchase decides which VAT
' column and batch-in-invoice flag apply. The loaders and grid fillers catch any exception and
' show it in a message box, so a failed load and an empty one both return normally.
Imports System.Data.SqlClient
Imports System.Data.OleDb
Partial Public Class frmPurchase
    Inherits System.Windows.Forms.Form
#Region "Members"


#End Region

#Region "Functions"

    ''' <summary>
    ''' Puts the first row's OpeningQty into OldBatchQty, or "0" when the query returns nothing. The
    ''' table name only labels the DataTable inside the DataSet; the rows come from whatever strsql
    ''' selects.
    ''' </summary>
    Private Sub loadindividualOldBatchQty(ByVal strsql As String)
        Try
            Dim objDs As New DataSet, tblName As String = "tblStockMaster"
            Dim objDa As OleDbDataAdapter
            objDs.Clear()
            objDa = New OleDbDataAdapter(strsql, conSoft)
            objDa.Fill(objDs, tblName)
            Dim objDr As DataRow
            If objDs.Tables(tblName).Rows.Count > 0 Then
                objDr = objDs.Tables(tblName).Rows(0)
                OldBatchQty = objDr("OpeningQty")
            Else
                OldBatchQty = "0"
            End If
            objDa.Dispose()
            objDs.Dispose()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Restores a saved purchase's header, customer and totals into the form from the first
    ''' returned row. The caller supplies the whole query, so which purchase is shown depends
    ''' entirely on strsql.
    ''' </summary>
    Private Sub loadindividualSubmit(ByVal strsql As String)
        Try
            Dim objDs As New DataSet, tblName As String = "tblPurchaseMaster"
            Dim objDa As OleDbDataAdapter
            objDs.Clear()
            objDa = New OleDbDataAdapter(strsql, conSoft)
            objDa.Fill(objDs, tblName)
            Dim objDr As DataRow
            If objDs.Tables(tblName).Rows.Count > 0 Then
                objDr = objDs.Tables(tblName).Rows(0)
                cboSeries.Text = (objDr("Series").ToString)
                Prefix = (objDr("Prefix").ToString)
                txtInvNo.Text = (objDr("InvNo").ToString)
                txtPurNo.Text = (objDr("PurNo").ToString)
                cboMode.Text = (objDr("InvMode").ToString)
                ' CDate raises an error on a null or non-date value. The catch then shows the
                ' message, and every field after this one keeps its previous value.
                DtpDate.Value = CDate(objDr("Dated"))
                dtpDueDate.Value = CDate(objDr("DueDate"))
                txtLrNo.Text = (objDr("LrNo").ToString)
                txtLrDate.Text = (objDr("LrDate").ToString)
                txtTransport.Text = (objDr("Transport").ToString)
                txtCases.Text = (objDr("Cases").ToString)

                ' These values go into form-level fields, not controls, each stored as the
                ' column's text.
                BillingOn = (objDr("BillingOn").ToString)
                CreditAllow = (objDr("CreditAllow").ToString)
                CreditLimit = (objDr("CreditLimit").ToString)
                LockingDays = (objDr("LockingDays").ToString)
                AreaId = (objDr("AreaId").ToString)
                SalesManId = (objDr("SalesManId").ToString)

                cboSalesMan.Text = (objDr("SalesMan").ToString)
                txtAccountNo.Text = (objDr("AccountNo").ToString)
                cboAccountName.Text = (objDr("AccountName").ToString)
                txtAddress1.Text = (objDr("Address1").ToString)
                txtItems.Text = (objDr("Items").ToString)
                txtRemarks.Text = (objDr("Remarks").ToString)
                txtTotal.Text = (objDr("Total").ToString)
                txtCstOn.Text = (objDr("CstOnAmt").ToString)
                txtCstAmount.Text = (objDr("CstAmt").ToString)
                txtSurOn.Text = (objDr("SurchargeOnAmt").ToString)
                txtSurAmount.Text = (objDr("SurchargeAmt").ToString)
                txtExiceOn.Text = (objDr("ExiceOnAmt").ToString)
                txtExiceAmount.Text = (objDr("ExiceAmt").ToString)
                txtVatOn.Text = (objDr("VatOnAmt").ToString)
                txtVatAmount.Text = (objDr("VatAmt").ToString)
                txtDiscPercent.Text = (objDr("CustomerDisc").ToString)
                txtDiscOn.Text = (objDr("DiscOnAmt").ToString)
                txtDiscAmount.Text = (objDr("DiscAmt").ToString)
                txtSplDiscOn.Text = objDr("SplDiscOnAmt").ToString
                txtSplDiscAmount.Text = objDr("SplDiscAmt").ToString

                txtLessCN.Text = (objDr("LessCN").ToString)
                txtLessCNAmount.Text = (objDr("LessCNAmt").ToString)
                txtAddFright.Text = (objDr("AddFright").ToString)
                txtAddFrightAmount.Text = (objDr("AddFrightAmt").ToString)
                ProfitAmount = (objDr("ProfitAmount").ToString)
                txtPaybleAmount.Text = (objDr("PaybleAmount").ToString)
                objDa.Dispose()
                objDs.Dispose()
            Else
                ' With no row, txtInvNo, Prefix, both dates and BillingOn, CreditAllow,
                ' CreditLimit, LockingDays and txtCurrBalance keep their previous values. txtPurNo
                ' and the fields ClearControlsSubmit empties are blanked.
                txtPurNo.Text = ""
                ClearControlsSubmit()
                objDa.Dispose()
                objDs.Dispose()
            End If

        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Shows the detail lines of the purchase whose number is in txtPurNo, ordered by Sl. Doubling
    ''' apostrophes keeps a quote typed in the number from ending the SQL string literal.
    ''' </summary>
    Private Sub fillgrid()
        Try
            strQuery = "select Sl, ProductName,BatchNo,Exp,Mrp ,SalesRate as [Rate],Qty,Free,SplDisc as [Disc] ,Amount,Vat from tblPurchaseDetails where PurNo = '" & Replace(txtPurNo.Text, "'", "''") & "' order by sl"
            ' mytable is shared with the other grid fillers. The grid keeps the table it was given
            ' even after a later call points mytable at a different table.
            mytable = getSQLResult(strQuery, False)
            gridDetails.DataSource = mytable

            ' width(10) declares indices 0 to 10, so there are 11 widths, one per selected column
            ' in select order. For example, width(5) = 80 sizes the column aliased Rate, and
            ' width(8) = 40 sizes Disc.
            Dim width(10) As Integer
            width(0) = 20 'sl
            width(1) = 120
            width(2) = 115
            width(3) = 40
            width(4) = 80
            width(5) = 80
            width(6) = 45
            width(7) = 40
            width(8) = 40
            width(9) = 90
            width(10) = 50

            ' Applies the widths by column position, so adding or reordering columns in the select
            ' list needs a matching change to this array.
            SetGridColWidth(mytable, gridDetails, width, "Jordan")
            gridDetails.ReadOnly = True

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Lists the batches of the current ProductId whose FullSale flag is 'N', in BatchId order. If
    ''' ProductId is blank, as after a failed product lookup, the query matches ProductId = ''
    ''' instead.
    ''' </summary>
    Private Sub fillgridBatch()
        Try
            strQuery = "select BatchNo,Exp ,Mrp ,PTD,PTS,PTR,PurchaseRate,NetRate  from tblStockMaster where (FullSale='N' and ProductId='" & Replace(ProductId, "'", "''") & "')  order by BatchId"
            mytable = getSQLResult(strQuery, False)
            gridBatch.DataSource = mytable
            ' width(7) gives eight entries, matching BatchNo, Exp, Mrp, PTD, PTS, PTR,
            ' PurchaseRate and NetRate in that order.
            Dim width(7) As Integer
            width(0) = 120
            width(1) = 80
            width(2) = 60
            width(3) = 60
            width(4) = 60
            width(5) = 60
            width(6) = 70
            width(7) = 60

            SetGridColWidth(mytable, gridBatch, width, "Jordan")
            gridBatch.ReadOnly = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Locks or unlocks the Mrp, Rate, Qty and Remarks boxes together. txtInvNo is set editable
    ''' whatever status is passed.
    ''' </summary>
    Private Sub OnlyRead(ByVal status As Boolean)
        txtMrp.ReadOnly = status
        txtRate.ReadOnly = status
        txtQty.ReadOnly = status
        txtInvNo.ReadOnly = False
        txtRemarks.ReadOnly = status

        ' WinForms greys a text box once it becomes read-only. Resetting the background keeps the
        ' boxes white in both states.
        txtBackcolor()
    End Sub
    Private Sub txtBackcolor()
        txtMrp.BackColor = Color.White
        txtRate.BackColor = Color.White
        txtQty.BackColor = Color.White
        txtRemarks.BackColor = Color.White
    End Sub
    ''' <summary>
    ''' Shows the lines of the purchase typed in txtSearch, with Profit included, ordered by Sl.
    ''' </summary>
    Private Sub fillgridPurNo()
        Try
            strQuery = "select SL,ProductName ,Mrp ,SalesRate ,Qty ,Amount,Profit from tblPurchaseDetails where PurNo = '" & Replace(txtSearch.Text, "'", "''") & "' order by Sl"
            mytable = getSQLResult(strQuery, False)
            gridDetails.DataSource = mytable

            ' Widths and read-only are applied only when rows came back. An empty result keeps the
            ' grid's existing column settings.
            If mytable.Rows.Count > 0 Then
                Dim width(6) As Integer
                width(0) = 50
                width(1) = 200
                width(2) = 100
                width(3) = 80
                width(4) = 90
                width(5) = 100
                width(6) = 50

                SetGridColWidth(mytable, gridDetails, width, "Jordan")
                gridDetails.ReadOnly = True
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
#End Region

#Region "Events"

    ''' <summary>
    ''' Closes the form and then releases its resources, so the instance cannot be shown again.
    ''' </summary>
    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' Reloads the account list on every focus, sets FlagcomboAccount and opens the drop-down so
    ''' the user can pick straight away.
    ''' </summary>
    Private Sub cboAccountName_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboAccountName.GotFocus
        FillComboAccount()
        FlagcomboAccount = True
        cboAccountName.DroppedDown = True
    End Sub
    ''' <summary>
    ''' Does the same for products: reloads the list, sets FlagcomboProduct and drops the list open.
    ''' </summary>
    Private Sub cboProductName_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboProductName.GotFocus
        FillComboProduct()
        FlagcomboProduct = True
        cboProductName.DroppedDown = True
    End Sub
    ''' <summary>
    ''' Fills the rate and tax boxes for a product from the first stock row. The S-prefixed boxes
    ''' receive the same PTD, Cst, Exice and Surcharge values as the plain ones, plus the sales
    ''' discount and scheme values.
    ''' </summary>
    Private Sub loadindividualProduct(ByVal strsql As String)
        Try
            Dim objDs As New DataSet, tblName As String = "tblStockMaster"
            Dim objDa As OleDbDataAdapter
            objDs.Clear()
            objDa = New OleDbDataAdapter(strsql, conSoft)
            objDa.Fill(objDs, tblName)
            Dim objDr As DataRow
            If objDs.Tables(tblName).Rows.Count > 0 Then
                objDr = objDs.Tables(tblName).Rows(0)

                txtMrp.Text = (objDr("Mrp").ToString)
                txtRate.Text = (objDr("PurchaseRate").ToString)
                txtMarzine.Text = (objDr("Marzine").ToString)
                txtPTD.Text = (objDr("PTD").ToString)
                txtSPTD.Text = (objDr("PTD").ToString)
                txtSPTS.Text = (objDr("PTS").ToString)
                txtSPTR.Text = (objDr("PTR").ToString)
                txtCst.Text = (objDr("Cst").ToString)
                txtExice.Text = (objDr("Exice").ToString)

                txtSurcharge.Text = (objDr("Surcharge").ToString)
                txtSCst.Text = (objDr("Cst").ToString)
                txtSExice.Text = (objDr("Exice").ToString)
                txtSSurcharge.Text = (objDr("Surcharge").ToString)
                txtSDisc.Text = (objDr("SalesDisc").ToString)
                txtSScheme1.Text = (objDr("SalesScheme1").ToString)
                txtSScheme2.Text = (objDr("SalesScheme2").ToString)
                txtBatchInInv.Text = (objDr("BatchInInv").ToString)

                ' Each non-empty value is reformatted to two decimals, so "12.5" becomes "12.50".
                ' Blank values are skipped because CDec cannot convert an empty string.
                If txtMrp.Text <> "" Then txtMrp.Text = Format(CDec(txtMrp.Text), "0.00")
                If txtRate.Text <> "" Then txtRate.Text = Format(CDec(txtRate.Text), "0.00")
                If txtPTD.Text <> "" Then txtPTD.Text = Format(CDec(txtPTD.Text), "0.00")

                If txtCst.Text <> "" Then txtCst.Text = Format(CDec(txtCst.Text), "0.00")
                If txtExice.Text <> "" Then txtExice.Text = Format(CDec(txtExice.Text), "0.00")
                If txtSurcharge.Text <> "" Then txtSurcharge.Text = Format(CDec(txtSurcharge.Text), "0.00")

                If txtSPTD.Text <> "" Then txtSPTD.Text = Format(CDec(txtSPTD.Text), "0.00")
                If txtSPTS.Text <> "" Then txtSPTS.Text = Format(CDec(txtSPTS.Text), "0.00")
                If txtSPTR.Text <> "" Then txtSPTR.Text = Format(CDec(txtSPTR.Text), "0.00")

                If txtSCst.Text <> "" Then txtSCst.Text = Format(CDec(txtSCst.Text), "0.00")
                If txtSExice.Text <> "" Then txtSExice.Text = Format(CDec(txtSExice.Text), "0.00")
                If txtSSurcharge.Text <> "" Then txtSSurcharge.Text = Format(CDec(txtSSurcharge.Text), "0.00")

                If txtSDisc.Text <> "" Then txtSDisc.Text = Format(CDec(txtSDisc.Text), "0.00")
                ' Both scheme values use a whole-number format, so "2.6" shows as "3". The batch
                ' loader formats the same fields to two decimals instead.
                If txtSScheme1.Text <> "" Then txtSScheme1.Text = Format(CDec(txtSScheme1.Text), "0")
                If txtSScheme2.Text <> "" Then txtSScheme2.Text = Format(CDec(txtSScheme2.Text), "0")


                ' For Challan the flag is forced to "N". For Net Purchase it copies
                ' txtAllSalesInInv in upper case, or "N" when that box is blank. Any other mode
                ' keeps BatchInInv from the stock row.
                If DetailsFromPurchase = "Challan" Then
                    txtBatchInInv.Text = "N"
                ElseIf DetailsFromPurchase = "Net Purchase" Then
                    If txtAllSalesInInv.Text = "" Then
                        txtBatchInInv.Text = "N"
                    Else
                        txtBatchInInv.Text = UCase(txtAllSalesInInv.Text)
                    End If
                End If

            Else
                ' With no stock row every loaded box is blanked. Marzine is also cleared here,
                ' although the found branch sets only txtMarzine.
                txtMrp.Text = ""
                txtRate.Text = ""
                txtMarzine.Text = ""
                Marzine = ""
                txtPTD.Text = ""
                txtSPTD.Text = ""
                txtSPTS.Text = ""
                txtSPTR.Text = ""
                txtCst.Text = ""
                txtExice.Text = ""

                txtSurcharge.Text = ""
                txtSCst.Text = ""
                txtSExice.Text = ""
                txtSSurcharge.Text = ""
                txtSDisc.Text = ""
                txtSScheme1.Text = ""
                txtSScheme2.Text = ""
                txtBatchInInv.Text = ""

            End If
            objDa.Dispose()
            objDs.Dispose()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Loads the first matching stock batch using a parameterised query. OLE DB binds "?"
    ''' placeholders by position, so values must be passed in the same order as the question marks
    ''' in strsql.
    ''' </summary>
    Private Sub loadindividualBatch(ByVal strsql As String, ByVal ParamArray values() As Object)
        Try
            Dim objDs As New DataSet, tblName As String = "tblStockMaster"
            Dim objDa As OleDbDataAdapter
            objDs.Clear()
            objDa = New OleDbDataAdapter(strsql, conSoft)
            For Each value As Object In values
                ' AddWithValue infers each parameter's type from the runtime type of the value
                ' passed in.
                objDa.SelectCommand.Parameters.AddWithValue("?", value)
            Next
            objDa.Fill(objDs, tblName)
            Dim objDr As DataRow
            If objDs.Tables(tblName).Rows.Count > 0 Then
                objDr = objDs.Tables(tblName).Rows(0)
                ' BatchId, NetRate and Marzine are kept in form-level fields. Unlike the product
                ' loader, this one does not touch txtMarzine or txtBatchInInv.
                BatchId = objDr("BatchId").ToString
                txtBatchNo.Text = (objDr("BatchNo").ToString)
                txtExp.Text = (objDr("Exp").ToString)
                txtMrp.Text = (objDr("Mrp").ToString)
                txtRate.Text = (objDr("PurchaseRate").ToString)
                NetRate = (objDr("NetRate").ToString)
                Marzine = (objDr("Marzine").ToString)
                txtPTD.Text = (objDr("PTD").ToString)
                txtSPTD.Text = (objDr("PTD").ToString)
                txtSPTS.Text = (objDr("PTS").ToString)
                txtSPTR.Text = (objDr("PTR").ToString)

                txtCst.Text = (objDr("Cst").ToString)
                txtExice.Text = (objDr("Exice").ToString)
                txtSurcharge.Text = (objDr("Surcharge").ToString)

                txtSCst.Text = (objDr("Cst").ToString)
                txtSExice.Text = (objDr("Exice").ToString)
                txtSSurcharge.Text = (objDr("Surcharge").ToString)

                txtSDisc.Text = (objDr("SalesDisc").ToString)
                txtSScheme1.Text = (objDr("SalesScheme1").ToString)
                txtSScheme2.Text = (objDr("SalesScheme2").ToString)


                If txtMrp.Text <> "" Then txtMrp.Text = Format(CDec(txtMrp.Text), "0.00")
                If txtRate.Text <> "" Then txtRate.Text = Format(CDec(txtRate.Text), "0.00")
                If txtPTD.Text <> "" Then txtPTD.Text = Format(CDec(txtPTD.Text), "0.00")

                If txtCst.Text <> "" Then txtCst.Text = Format(CDec(txtCst.Text), "0.00")
                If txtExice.Text <> "" Then txtExice.Text = Format(CDec(txtExice.Text), "0.00")
                If txtSurcharge.Text <> "" Then txtSurcharge.Text = Format(CDec(txtSurcharge.Text), "0.00")

                If txtSPTD.Text <> "" Then txtSPTD.Text = Format(CDec(txtSPTD.Text), "0.00")
                If txtSPTS.Text <> "" Then txtSPTS.Text = Format(CDec(txtSPTS.Text), "0.00")
                If txtSPTR.Text <> "" Then txtSPTR.Text = Format(CDec(txtSPTR.Text), "0.00")

                If txtSCst.Text <> "" Then txtSCst.Text = Format(CDec(txtSCst.Text), "0.00")
                If txtSExice.Text <> "" Then txtSExice.Text = Format(CDec(txtSExice.Text), "0.00")
                If txtSSurcharge.Text <> "" Then txtSSurcharge.Text = Format(CDec(txtSSurcharge.Text), "0.00")

                If txtSDisc.Text <> "" Then txtSDisc.Text = Format(CDec(txtSDisc.Text), "0.00")
                If txtSScheme1.Text <> "" Then txtSScheme1.Text = Format(CDec(txtSScheme1.Text), "0.00")
                If txtSScheme2.Text <> "" Then txtSScheme2.Text = Format(CDec(txtSScheme2.Text), "0.00")
                objDa.Dispose()
                objDs.Dispose()
            Else
                ' With no batch every field set above is blanked, and PurRate is also cleared even
                ' though the found branch never sets it.
                BatchId = ""
                txtBatchNo.Text = ""
                txtExp.Text = ""
                txtMrp.Text = ""
                txtRate.Text = ""
                PurRate = ""
                NetRate = ""
                Marzine = ""
                txtPTD.Text = ""
                txtSPTD.Text = ""
                txtSPTS.Text = ""
                txtSPTR.Text = ""

                txtCst.Text = ""
                txtExice.Text = ""
                txtSurcharge.Text = ""
                txtSCst.Text = ""
                txtSExice.Text = ""
                txtSSurcharge.Text = ""

                txtSDisc.Text = ""
                txtSScheme1.Text = ""
                txtSScheme2.Text = ""
            End If

        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Finds the product's ProductId, GroupId and CompanyId and picks its VAT rate and packing. The
    ''' VAT column depends on DetailsFromPurchase: Invoice reads PurchaseInvVat, Net Purchase reads
    ''' NetPurchaseVat, and any other mode, Challan included, reads PurchaseVat.
    ''' </summary>
    Private Sub loadindividualProductId(ByVal strsql As String)
        Try
            Dim objDs As New DataSet, tblName As String = "tblProductMaster"
            Dim objDa As OleDbDataAdapter
            objDs.Clear()

            objDa = New OleDbDataAdapter(strsql, conSoft)
            objDa.Fill(objDs, tblName)
            Dim objDr As DataRow
            If objDs.Tables(tblName).Rows.Count > 0 Then
                objDr = objDs.Tables(tblName).Rows(0)
                ProductId = objDr("ProductId").ToString
                GroupId = objDr("GroupId").ToString
                CompanyId = objDr("CompanyId").ToString
                If DetailsFromPurchase = "Invoice" Then
                    cboVat.Text = objDr("PurchaseInvVat").ToString
                ElseIf DetailsFromPurchase = "Net Purchase" Then
                    cboVat.Text = objDr("NetPurchaseVat").ToString
                Else
                    cboVat.Text = objDr("PurchaseVat").ToString
                End If

                txtPacking.Text = objDr("Packing").ToString


                objDa.Dispose()
                objDs.Dispose()
            Else
                ' Only ProductId is cleared when nothing matches. GroupId, CompanyId, cboVat and
                ' txtPacking keep the previous product's values.
                ProductId = ""
            End If
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Sets PurRate from the first row's PurchaseRate. When no row comes back, PurRate is left
    ''' unchanged rather than blanked, unlike in the batch loader.
    ''' </summary>
    Private Sub loadindividualPurchaseRate(ByVal strsql As String)
        Try
            Dim objDs As New DataSet, tblName As String = "tblProductMaster"
            Dim objDa As OleDbDataAdapter
            objDs.Clear()

            objDa = New OleDbDataAdapter(strsql, conSoft)
            objDa.Fill(objDs, tblName)
            Dim objDr As DataRow
            If objDs.Tables(tblName).Rows.Count > 0 Then
                objDr = objDs.Tables(tblName).Rows(0)
                PurRate = (objDr("PurchaseRate").ToString)
                objDa.Dispose()
                objDs.Dispose()
            End If
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub
#End Region

End Class
