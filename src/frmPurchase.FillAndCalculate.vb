Partial Class frmPurchase
    Inherits System.Windows.Forms.Form

    Private Sub cboVat_Disposed(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub FillComboAccount()
        FillCombo(cboAccountName, conSoft, "select AccountName from tblAccountMaster where Groupp='Sundry Creditor' and DeleteMode='N' order by AccountName ", "AccountName", "")
    End Sub

    Private Sub FillComboProduct()
        FillCombo(cboProductName, conSoft, "select ProductName from tblProductMaster where DeleteMode='N' order by ProductName ", "ProductName", "")
    End Sub

    Private Sub FillComboSalesMan()
        FillCombo(cboSalesMan, conSoft, "select Name from tblGeneralMaster where GroupId='9' order by Name ", "Name", "")
    End Sub

    Private Sub FillComboSeries()
        FillCombo(cboSeries, conSoft, "select Name from tblGeneralMaster where Groupp='Series' order by Name ", "Name", "")
    End Sub

    ''' <summary>
    ''' Empties the item fields for the next line. Sl goes back to 0 (no line picked) and the batch
    ''' counts as new until txtBatchNo or the batch grid finds it in stock.
    ''' </summary>
    Private Sub ClearControlsSave()
        Sl = 0
        ProductId = ""
        cboProductName.Text = ""
        BatchId = ""
        txtBatchNo.Text = ""
        txtBatchNo.BackColor = Color.White
        flagSaveBatch = True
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
        txtCurrQty.Text = ""
    End Sub

    ''' <summary>
    ''' Empties the bill's heading and totals. txtPurNo, txtInvNo and txtCurrBalance are left to the caller.
    ''' </summary>
    Private Sub ClearControlsSubmit()
        cboSeries.Text = ""
        cboMode.Text = ""
        txtLrNo.Text = ""
        txtLrDate.Text = ""
        txtTransport.Text = ""
        txtCases.Text = ""
        AreaId = ""
        SalesManId = ""
        cboSalesMan.Text = ""
        txtAccountNo.Text = ""
        cboAccountName.Text = ""
        txtAddress1.Text = ""
        txtItems.Text = ""
        txtRemarks.Text = ""
        txtTotal.Text = ""
        txtCstOn.Text = ""
        txtCstAmount.Text = ""
        txtSurOn.Text = ""
        txtSurAmount.Text = ""
        txtExiceOn.Text = ""
        txtExiceAmount.Text = ""
        txtVatOn.Text = ""
        txtVatAmount.Text = ""
        txtDiscPercent.Text = ""
        txtDiscOn.Text = ""
        txtDiscAmount.Text = ""
        txtSplDiscOn.Text = ""
        txtSplDiscAmount.Text = ""
        txtLessCN.Text = ""
        txtLessCNAmount.Text = ""
        txtAddFright.Text = ""
        txtAddFrightAmount.Text = ""
        ProfitAmount = ""
        txtPaybleAmount.Text = ""
    End Sub

    ''' <summary>
    ''' Loads the line picked in the grid (column 0 is Sl) for change or delete. Its batch is already
    ''' in stock.
    ''' </summary>
    Private Sub GridClick()
        If gridDetails.VisibleRowCount > 0 Then
            rowcounter = gridDetails.CurrentRowIndex
            loadindividualSave("select * from tblPurchaseDetails where PurNo=? and Sl=?", txtPurNo.Text, Val(gridDetails(rowcounter, 0).ToString))
            flagSaveBatch = False
            txtFormat()
        End If
    End Sub

    ''' <summary>
    ''' Takes the batch picked in the batch grid (column 0 is BatchNo) as the line's batch, as Enter
    ''' on a batch number already in stock does.
    ''' </summary>
    Private Sub GridClickBatch()
        If gridBatch.VisibleRowCount > 0 Then
            loadindividualBatch("select * from tblStockMaster where BatchNo=? and ProductId=?", gridBatch(gridBatch.CurrentRowIndex, 0).ToString, If(ProductId, ""))
            flagSaveBatch = False
            txtBatchNo.BackColor = Color.Pink
        End If
    End Sub

    ''' <summary>
    ''' Puts the first row's OpeningQty in txtCurrQty, or 0 when there is none.
    ''' </summary>
    Private Sub loadindividualOpeningQty(ByVal strsql As String, ByVal ParamArray values() As Object)
        Try
            mytable1 = GetParamResult(strsql, values)
            If mytable1.Rows.Count > 0 Then
                txtCurrQty.Text = Val(mytable1.Rows(0)("OpeningQty").ToString)
            Else
                txtCurrQty.Text = "0"
            End If
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Stock of the product in hand, counted as CurrentQtyBatchWise counts a batch: the opening
    ''' quantity of its batches, plus what was purchased (Qty+Free+Rpl) when the company is not
    ''' Retail, less what was used. Purchases in the recycle bin (DeleteMode 'Y') are left out.
    ''' </summary>
    Private Sub CurrentQty()
        Try
            loadindividualOpeningQty("select sum(OpeningQty) as OpeningQty from tblStockMaster where ProductId=?", If(ProductId, ""))
            If CompanyNature <> "Retail" Then
                mytable1 = GetParamResult("select sum(Qty), sum(Free), sum(Rpl) from tblPurchaseDetails where ProductId=? and DeleteMode='N'", If(ProductId, ""))
                txtCurrQty.Text = Val(txtCurrQty.Text) + Val(mytable1.Rows(0)(0).ToString) + Val(mytable1.Rows(0)(1).ToString) + Val(mytable1.Rows(0)(2).ToString)
            End If
            mytable1 = GetParamResult("select sum(Qty), sum(Free), sum(Rpl) from tblSalesDetails where ProductId=?", If(ProductId, ""))
            txtCurrQty.Text = Val(txtCurrQty.Text) - Val(mytable1.Rows(0)(0).ToString) - Val(mytable1.Rows(0)(1).ToString) - Val(mytable1.Rows(0)(2).ToString)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The supplier's outstanding: the dues of his bills (CrAmount) less what the cash book paid him
    ''' (DrAmount). Bills in the recycle bin are left out.
    ''' </summary>
    Private Sub CurrentBalance()
        Try
            mytable1 = GetParamResult("select sum(CrAmount) from tblDuesMaster where AccountNo=? and InvoiceNo not in (select PurNo from tblPurchaseMaster where DeleteMode='Y')", txtAccountNo.Text)
            Dim Dues As Decimal = Val(mytable1.Rows(0)(0).ToString)
            mytable1 = GetParamResult("select sum(DrAmount) from tblCashBook where AccountNo=? and DeleteMode='N'", txtAccountNo.Text)
            txtCurrBalance.Text = Format(Dues - Val(mytable1.Rows(0)(0).ToString), "0.00")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' ProfitAmount of the bill: what its goods fetch at Mrp less what they cost at the flat rate,
    ''' over paid and free units.
    ''' </summary>
    Private Sub TotalProfit()
        Try
            mytable1 = GetParamResult("select sum((Mrp-FlatRate)*(Qty+Free)) from tblPurchaseDetails where PurNo=?", txtPurNo.Text)
            ProfitAmount = Format(Val(mytable1.Rows(0)(0).ToString), "0.00")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Totals the bill's lines into its footer: amount, CST, surcharge, excise, VAT (each line's VAT
    ''' was taken at PurVat or PurVatFood percent by ActualRate) and special discount, with the VAT
    ''' slabs for Submit. The payable amount adds the taxes and freight to the total, takes off the
    ''' discounts and the credit note, and is rounded to whole rupees (RoundOff keeps the difference).
    ''' </summary>
    Private Sub TaxCalculation()
        Try
            mytable1 = GetParamResult("select sum(Amount), sum(CstOn), sum(CstValue), sum(SurchargeOn), sum(SurchargeValue), sum(ExiceOn), sum(ExiceValue), sum(VatOn), sum(VatValue), sum(SplDiscOn), sum(SplDiscValue), sum(VatOn4M), sum(Vat4MValue), sum(VatOn4), sum(Vat4Value), sum(VatOn12), sum(Vat12Value) from tblPurchaseDetails where PurNo=?", txtPurNo.Text)
            Dim T(16) As Decimal
            For i As Integer = 0 To 16
                T(i) = Val(mytable1.Rows(0)(i).ToString)
            Next
            txtTotal.Text = T(0)
            txtCstOn.Text = T(1) : txtCstAmount.Text = T(2)
            txtSurOn.Text = T(3) : txtSurAmount.Text = T(4)
            txtExiceOn.Text = T(5) : txtExiceAmount.Text = T(6)
            txtVatOn.Text = T(7) : txtVatAmount.Text = T(8)
            txtSplDiscOn.Text = T(9) : txtSplDiscAmount.Text = T(10)
            VatOnAmt4M = T(11) : VatAmt4M = T(12)
            VatOnAmt4 = T(13) : VatAmt4 = T(14)
            VatOnAmt12 = T(15) : VatAmt12 = T(16)
            txtDiscOn.Text = T(0)
            txtDiscAmount.Text = Val(txtDiscOn.Text) * Val(txtDiscPercent.Text) / 100
            Dim Payble As Decimal = T(0) + T(2) + T(4) + T(6) + T(8) - T(10) - Val(txtDiscAmount.Text) - Val(txtLessCNAmount.Text) + Val(txtAddFrightAmount.Text)
            Dim Rounded As Decimal = Math.Round(Payble, 0, MidpointRounding.AwayFromZero)
            RoundOff = Format(Rounded - Payble, "0.00")
            txtPaybleAmount.Text = Format(Rounded, "0.00")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Adds the entered line to the bill, or writes the line picked in the grid back, with its batch
    ''' in stock; then the bill's count, profit, taxes and payable amount and, for a CREDIT bill, the
    ''' supplier's dues. Enter on txtPTD comes here too.
    ''' </summary>
    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        If cboAccountName.Text = "" Or txtAccountNo.Text = "" Then
            MsgBox("Please select Account Name.")
            cboAccountName.Focus()
            Exit Sub
        ElseIf cboProductName.Text = "" Or ProductId = "" Then
            MsgBox("Please select Product Name.")
            cboProductName.Focus()
            Exit Sub
        ElseIf Val(txtQty.Text) = 0 Then
            MsgBox("Please enter Qty.")
            txtQty.Focus()
            Exit Sub
        End If
        txtAmount.Text = Format(Val(txtQty.Text) * Val(txtRate.Text), "0.00")
        ActualRate()
        var2 = If(flagSave, AutoCodeSl(), CStr(Sl))
        SaveBatch()
        Save()
        CountItem()
        TotalProfit()
        TaxCalculation()
        NumToWord()
        txtNull()
        Submit()
        flagSubmit = False
        If cboMode.Text = "CREDIT" Then SaveDues()
        txtFormat()
        ClearControlsSave()
        CurrentBalance()
        cmdOk.Enabled = False
        cmdAdd.Visible = True
        cmdModify.Visible = True
        cmdCancel.Visible = True
        cmdNew.Enabled = True
        cmdUpdate.Enabled = True
        cmdDelete.Enabled = True
        CmdPrint.Enabled = True
        cmdFirst.Enabled = True
        cmdPrev.Enabled = True
        cmdNext.Enabled = True
        cmdLast.Enabled = True
        flagGridClick = True
        cmdAdd.Focus()
    End Sub
End Class
