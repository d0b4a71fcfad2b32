Imports System.IO

''' <summary>Purchase (File, Purchase) and Cash Book (File, Money Receipt), run from MDIForm.</summary>
Public Class PurchaseCashBookTests

    ''' <summary>A fresh database with a supplier and two products, logged in as the administrator.</summary>
    Private Function Start() As Soft.MDIForm
        NewDatabase()
        Login()
        ' The supplier is entered as a Sundry Creditor, so the purchase checks below can find what
        ' is owed to it in tblDuesMaster and in the current balance.
        Query("insert into tblAccountMaster(AccountNo,AccountName,Groupp,CreditDays) values('A00001','Good Supply Co','Sundry Creditor',15)")
        ' One product carries PVT and the other a blank value, so an invoice holding both prices a
        ' taxed line and an untaxed line.
        Query("insert into tblProductMaster(ProductId,ProductName,PurchaseInvVat) values('R0001','Reagent A','PVT')")
        Query("insert into tblProductMaster(ProductId,ProductName,PurchaseInvVat) values('R0002','Reagent B','')")
        ' The menus open their screens as default form instances, so the tests read those same
        ' instances through My.MyProject.Forms.
        Return Soft.My.MyProject.Forms.MDIForm
    End Function

    ''' <summary>Types into a list and leaves it, as a user does, so its LostFocus looks the name up.</summary>
    Private Sub Choose(ByVal box As ComboBox, ByVal text As String, ByVal nextBox As Control)
        ' Focusing the list first and then the next control is what raises the list's LostFocus;
        ' setting Text alone would not trigger the name lookup.
        box.Focus()
        box.Text = text
        nextBox.Focus()
        ' DoEvents lets the queued focus events run before the caller reads the looked-up values.
        Application.DoEvents()
    End Sub

    Private Sub EnterLine(ByVal frm As Soft.frmPurchase, ByVal product As String, ByVal batch As String, ByVal qty As String, ByVal rate As String)
        Choose(frm.cboProductName, product, frm.txtBatchNo)
        frm.txtBatchNo.Text = batch
        frm.txtMrp.Text = "150"
        frm.txtRate.Text = rate
        frm.txtQty.Text = qty
        ' The fixed MRP of 150 is the same for every line; only the product, batch, quantity and
        ' rate change.
        frm.cmdOk.PerformClick()
    End Sub

    <Fact>
    Public Sub PurchaseOfTwoProductsIsSavedFoundChangedAndDeleted()
        Start().mnuPurchaseInv.PerformClick()
        Dim frm = Soft.My.MyProject.Forms.frmPurchase
        frm.cmdNew.PerformClick()
        frm.txtInvNo.Text = "S-101"
        Choose(frm.cboAccountName, "Good Supply Co", frm.cboMode)
        frm.cboMode.Text = "CREDIT"
        EnterLine(frm, "Reagent A", "B1", "10", "100")
        frm.cmdAdd.PerformClick()
        EnterLine(frm, "Reagent B", "B2", "5", "40")
        ' The first OK on a new purchase gives it the number I00001, and both lines are stored
        ' under that number.
        Assert.Equal("I00001", frm.txtPurNo.Text)
        Assert.Equal(2, Query("select * from tblPurchaseDetails where PurNo='I00001'").Rows.Count)
        Assert.Equal(2, Query("select * from tblStockMaster where PurNo='I00001'").Rows.Count)
        ' 1000 at 4% VAT (PVT) and 200: 1240 payable, owed to the supplier.
        Assert.Equal("1240.00", frm.txtPaybleAmount.Text)
        Assert.Equal(1240D, CDec(Query("select CrAmount from tblDuesMaster where InvoiceNo='I00001'").Rows(0)(0)))
        Assert.Equal("1240.00", frm.txtCurrBalance.Text)

        ' A new entry empties the fields, so the invoice number and supplier checked after the
        ' search come from the saved purchase.
        frm.cmdNew.PerformClick()
        frm.cmdOut.PerformClick()
        frm.txtSearch.Text = "1"
        frm.cmdSearch.PerformClick()
        Assert.Equal("S-101", frm.txtInvNo.Text)
        Assert.Equal("Good Supply Co", frm.cboAccountName.Text)

        frm.cmdUpdate.PerformClick()
        ' Moving to row 1 first makes the move to row 0 a real change of row, and that change
        ' loads the first line back into the entry fields.
        frm.gridDetails.CurrentRowIndex = 1
        frm.gridDetails.CurrentRowIndex = 0
        Assert.Equal("Reagent A", frm.cboProductName.Text)
        frm.txtQty.Text = "20"
        frm.cmdOk.PerformClick()
        ' Pressing OK on a loaded line replaces it, so there are still two rows. Worked: 20 × 100
        ' = 2000, plus 4% is 2080, plus 200 gives 2280 owed.
        Assert.Equal(2, Query("select * from tblPurchaseDetails where PurNo='I00001'").Rows.Count)
        Assert.Equal(2280D, CDec(Query("select CrAmount from tblDuesMaster where InvoiceNo='I00001'").Rows(0)(0)))
        Choose(frm.cboProductName, "Reagent A", frm.txtBatchNo)
        ' The stock shows 20, not 10 + 20, so the edited quantity replaced the old one in stock.
        Assert.Equal("20", frm.txtCurrQty.Text)

        Answers.Enqueue("Yes")
        frm.cmdDelete.PerformClick()
        ' Delete only marks the purchase with DeleteMode 'Y'. The checks below show that its stock
        ' and its amount owed stop counting: quantity 0 and balance 0.00.
        Assert.Equal("Y", Query("select DeleteMode from tblPurchaseMaster where PurNo='I00001'").Rows(0)(0))
        Choose(frm.cboProductName, "Reagent A", frm.txtBatchNo)
        Assert.Equal("0", frm.txtCurrQty.Text)
        Choose(frm.cboAccountName, "Good Supply Co", frm.cboMode)
        Assert.Equal("0.00", frm.txtCurrBalance.Text)

        ' Enter in the sales rate with only the first scheme filled rounds that scheme.
        frm.txtSScheme1.Text = "2.4"
        frm.txtSScheme2.Text = ""
        Press(frm.txtSPTD, Keys.Enter)
        Assert.Equal("2", frm.txtSScheme1.Text)
    End Sub

    <Fact>
    Public Sub PurchaseLineWithoutProductOrQtyIsRefused()
        Start().mnuPurchaseInv.PerformClick()
        Dim frm = Soft.My.MyProject.Forms.frmPurchase
        frm.cmdNew.PerformClick()
        ' The checks run in a fixed order: account first, then product, then quantity. Each click
        ' stops at the first empty field, and no line is stored.
        frm.cmdOk.PerformClick()
        Assert.Contains("Please select Account Name.", Messages)
        Choose(frm.cboAccountName, "Good Supply Co", frm.cboMode)
        frm.cmdOk.PerformClick()
        Assert.Contains("Please select Product Name.", Messages)
        Choose(frm.cboProductName, "Reagent A", frm.txtBatchNo)
        frm.cmdOk.PerformClick()
        Assert.Contains("Please enter Qty.", Messages)
        Assert.Equal(0, Query("select * from tblPurchaseDetails").Rows.Count)

        ' A transfer with neither an account nor a slip number is refused.
        frm.cmdTransfer.PerformClick()
        frm.cmdSure.PerformClick()
        ' The transfer is refused before anything is done, so the transfer message label stays
        ' empty.
        Assert.Contains("Please search InvNo for Transfer.", Messages)
        Assert.Equal("", frm.lblTransferMsg.Text)
    End Sub

    <Fact>
    Public Sub CashReceiptAndPaymentShowWithBalanceAreChangedDeletedAndPrinted()
        Start().mnuMoneyReceipt.PerformClick()
        Dim frm = Soft.My.MyProject.Forms.frmCashBook2
        frm.CmdNew.PerformClick()
        frm.cboAccountName.Text = "Good Supply Co"
        frm.txtCrAmount.Text = "500"
        frm.CmdSubmit.PerformClick()
        frm.cboDetailsFrom.Text = "Payment"
        frm.CmdNew.PerformClick()
        frm.cboAccountName.Text = "Good Supply Co"
        frm.txtDrAmount.Text = "200"
        frm.CmdSubmit.PerformClick()
        ' A receipt is numbered M00001 and a payment V00001. Each kind of entry has its own prefix
        ' and count.
        Assert.Equal("V00001", frm.txtNo.Text)

        frm.cmdGrid.PerformClick()
        Dim grid = CType(frm.gridView.DataSource, DataTable)
        Assert.Equal({"M00001", "V00001"}, grid.Rows.Cast(Of DataRow).Select(Function(r) r("RNo").ToString))
        ' The balance runs across the rows: the 500 receipt on the credit side gives -500, and the
        ' 200 payment on the debit side brings it to -300.
        Assert.Equal({-500D, -300D}, grid.Rows.Cast(Of DataRow).Select(Function(r) CDec(r("BallanceAmount"))))

        ' Selecting a grid row loads that entry into the fields, so the update below changes
        ' M00001.
        frm.gridView.CurrentRowIndex = 0
        Assert.Equal("M00001", frm.txtNo.Text)
        frm.CmdUpdate.PerformClick()
        frm.txtCrAmount.Text = "400"
        frm.CmdSubmit.PerformClick()
        Assert.Equal(400D, CDec(Query("select CrAmount from tblCashBook where RNo='M00001'").Rows(0)(0)))

        ' The printed text holds both the receipt number and the report name CryCashBook2.
        Dim text = Printed(Sub() frm.cmdPrintMR.PerformClick())
        Assert.Contains("M00001", text)
        Assert.Contains("CryCashBook2", text)

        frm.gridView.CurrentRowIndex = 1
        Answers.Enqueue("Yes")
        frm.CmdDelete.PerformClick()
        Assert.Equal("Y", Query("select DeleteMode from tblCashBook where RNo='V00001'").Rows(0)(0))
        ' The deleted payment keeps its row in tblCashBook but leaves the grid.
        Assert.Equal(1, CType(frm.gridView.DataSource, DataTable).Rows.Count)
    End Sub

    <Fact>
    Public Sub CashBookRefusesAnEmptyAccountOrAmount()
        Start().mnuMoneyReceipt.PerformClick()
        Dim frm = Soft.My.MyProject.Forms.frmCashBook2
        frm.CmdNew.PerformClick()
        frm.txtCrAmount.Text = "500"
        frm.CmdSubmit.PerformClick()
        Assert.Contains("Please select Account Name.", Messages)
        frm.cboAccountName.Text = "Good Supply Co"
        frm.txtCrAmount.Text = ""
        frm.CmdSubmit.PerformClick()
        Assert.Contains("Please enter Amount.", Messages)
        Assert.Equal(0, Query("select * from tblCashBook").Rows.Count)
    End Sub

    <Fact>
    Public Sub PurchaseDeleteAndCashBookPrintNeedTheirRights()
        Start().mnuPurchaseInv.PerformClick()
        ' The purchase screen is already open when the flag is set, so the refusal comes from a
        ' check made when Delete is clicked.
        Soft.ModFunction.PurchaseDelete = "N"
        Soft.ModFunction.CashbookPrint = "N"
        Soft.My.MyProject.Forms.frmPurchase.cmdDelete.PerformClick()
        Assert.Contains("Sorry! You have not right for open this product.", Messages)
        Soft.My.MyProject.Forms.MDIForm.mnuMoneyReceipt.PerformClick()
        Soft.My.MyProject.Forms.frmCashBook2.cmdPrintMR.PerformClick()
        Assert.Contains("Sorry! You have not right for use this function.", Messages)
    End Sub

    <Fact>
    Public Sub CashBookOpensWithTheLoadedEntrysOwnAccount()
        Dim mdi = Start()
        ' The second account is added before the Cash Book opens, so the screen can find it.
        Query("insert into tblAccountMaster(AccountNo,AccountName,Groupp,CreditDays) values('A00002','Sharma Medical','Sundry Creditor',15)")
        mdi.mnuMoneyReceipt.PerformClick()
        Dim frm = Soft.My.MyProject.Forms.frmCashBook2
        frm.cboDetailsFrom.Text = "Payment"
        frm.CmdNew.PerformClick()
        frm.cboAccountName.Text = "Sharma Medical"
        frm.txtDrAmount.Text = "1000"
        frm.CmdSubmit.PerformClick()
        ' After the screen is closed and reopened, it shows the account of the last saved entry,
        ' A00002, not the first account.
        frm.CmdExit.PerformClick()
        mdi.mnuMoneyReceipt.PerformClick()
        Assert.Equal("A00002", Soft.My.MyProject.Forms.frmCashBook2.lblAcNo.Text)
        Assert.Equal("Sharma Medical", Soft.My.MyProject.Forms.frmCashBook2.cboAccountName.Text)
    End Sub
End Class
