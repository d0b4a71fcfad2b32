''' <summary>
''' The "Use" screen, opened from MDIForm's menu: an invoice of what is used from stock,
''' its lines in tblSalesDetails, its total in tblSalesMaster, its dues where it is on credit, and
''' the stock of each batch (opening quantity less what is used) moving with every step.
''' </summary>
Public Class UseTests

    ''' <summary>A company whose year holds today, an account, two products with a batch each.</summary>
    Private Function Start() As Soft.frmUse
        Soft.ModFunction.DetailsFromSales = ""
        Dim folder As String = NewDatabase()
        ' The company's year runs from six months before today to six months after, so an invoice
        ' dated today falls inside it whenever the tests run.
        Dim y1 As String = Today.AddMonths(-6).ToString("yyyy-MM-dd"), y2 As String = Today.AddMonths(6).ToString("yyyy-MM-dd")
        ' These rows are written before Login so the program's connections find them when opened.
        ' The numbers later tests rely on: Paracetamol's batch B00001 has opening 50, PTD 10,
        ' purchase rate 8 and VAT 4. Cough Syrup's B00002 has opening 20, PTD 50, purchase rate 40
        ' and no VAT. Ram Medical bills on PTD and is allowed credit.
        BeforeLogin(folder, "INSERT INTO tblCompany (FirmId,FirmCode,FirmName,Prefix,Proprietor,Partner,Address1,Address2,City,Distric,State,Pincode,Website,Nature,FYear1,FYear2,Address,City1) " &
                "VALUES ('F00001','1','DEMO COMPANY','D','','','12 Station Road','','Agra','Agra','UP','282001','','Retail','" & y1 & "','" & y2 & "','12 Station Road','Agra');" &
                "INSERT INTO tblAccountMaster (AccountNo,AccountName,Type,Address1,BillingOn,StationId,SalesManId,SalesMan,CreditAllow,CashDisc,CreditDisc,CreditDays,CreditLimit,LockingDays,BillsForLocking,Transport,Marzine,LastRate) " &
                "VALUES ('A00001','Ram Medical','Debtor','Civil Lines','PTD','','','','Y',0,0,30,10000,0,0,'',0,'N');" &
                "INSERT INTO tblProductMaster (ProductId,ProductName,GroupId,CompanyId,Company,RackNo,Cases,Highlight,MinMarzine,PurchaseRate,InvVat,NetSalesVat,SalesVat) VALUES " &
                "('P00001','Paracetamol','','','Cipla','','','',0,8,4,4,4),('P00002','Cough Syrup','','','Dabur','','','',0,40,0,0,0);" &
                "INSERT INTO tblStockMaster (BatchId,ProductId,ProductName,BatchNo,Exp,OpeningQty,Mrp,PTD,PurchaseRate,FullSale) VALUES " &
                "('B00001','P00001','Paracetamol','PC1','12/28',50,12,10,8,'N'),('B00002','P00002','Cough Syrup','CS1','06/28',20,60,50,40,'N');")
        Login()
        ' The invoice screen is opened from the sales invoice menu, which passes the rights check
        ' for the seeded administrator.
        Soft.My.MyProject.Forms.MDIForm.mnuSalesInv.PerformClick()
        Return Soft.My.MyProject.Forms.frmUse
    End Function

    ''' <summary>Types into a list between its GotFocus and LostFocus, as a user does.</summary>
    Private Sub Choose(ByVal box As ComboBox, ByVal text As String)
        ' The list's own focus handlers run around the typed text, so whatever the screen does
        ' when the list is entered and left happens as for a user.
        Raise(box, "OnGotFocus")
        box.Text = text
        Raise(box, "OnLostFocus")
    End Sub

    ''' <summary>
    ''' Adds one line the way a user keys it. Enter in the batch box picks the batch, the quantity
    ''' box gets the focus, and Enter in it takes the line. An empty rate leaves whatever the screen
    ''' filled in.
    ''' </summary>
    Private Sub Line(ByVal frm As Soft.frmUse, ByVal product As String, ByVal batch As String, ByVal qty As String, Optional ByVal rate As String = "")
        Choose(frm.cboProductName, product)
        frm.txtBatchNo.Text = batch
        Raise(frm.txtBatchNo, "OnKeyDown", New KeyEventArgs(Keys.Enter))
        Raise(frm.txtQty, "OnGotFocus")
        ' The rate is typed after the quantity box's GotFocus has run, so it is the rate in the
        ' box when Enter takes the line.
        If rate <> "" Then frm.txtRate.Text = rate
        frm.txtQty.Text = qty
        Raise(frm.txtQty, "OnKeyDown", New KeyEventArgs(Keys.Enter))
    End Sub

    ''' <summary>A credit invoice to Ram Medical: 5 Paracetamol at 10 (VAT 4%) and 2 Cough Syrup at 50.</summary>
    Private Function NewInvoice() As Soft.frmUse
        ' Worked numbers: Paracetamol 5 at 10 is 50 with 4% VAT of 2, and Cough Syrup 2 at 50 is
        ' 100 with none. The invoice total is therefore 150 and the payable 152.
        Dim frm = Start()
        frm.cmdNew.PerformClick()
        Choose(frm.cboAccountName, "Ram Medical")
        ' CREDIT mode is what gives the invoice a dues row for the account.
        frm.cboMode.Text = "CREDIT"
        Line(frm, "Paracetamol", "PC1", "5")
        Line(frm, "Cough Syrup", "CS1", "2")
        Return frm
    End Function

    Private Function Stock(ByVal batch As String) As Double
        ' Stock is the opening quantity less Qty, Free and Rpl of every line on the batch. ifnull
        ' gives the full opening when the batch has no lines, and Val reads the result from its
        ' text form.
        Return Val(Query("select OpeningQty - ifnull((select sum(Qty+Free+Rpl) from tblSalesDetails where BatchId='" & batch & "'),0) from tblStockMaster where BatchId='" & batch & "'").Rows(0)(0).ToString)
    End Function

    <Fact>
    Public Sub SavesAnInvoiceOfTwoProductsWithItsDuesAndTheStockGoesDown()
        Dim frm = NewInvoice()
        ' The first invoice on a fresh database is numbered I00001. The lines are already in the
        ' database after Enter, with no separate save pressed.
        Assert.Equal("I00001", frm.txtInvNo.Text)
        Dim lines = Query("select ProductName,BatchId,Qty,SalesRate,Amount,VatValue from tblSalesDetails where InvNo='I00001' order by Sl")
        Assert.Equal(2, lines.Rows.Count)
        Assert.Equal("Paracetamol", lines.Rows(0)(0))
        Assert.Equal("B00002", lines.Rows(1)(1))
        ' VatValue is 4% of Paracetamol's 50.
        Assert.Equal(2.0, CDbl(lines.Rows(0)(5)))
        Dim master = Query("select AccountNo,InvMode,Items,Total,VatAmt,PaybleAmount,DetailsFrom from tblSalesMaster where InvNo='I00001'").Rows(0)
        Assert.Equal("A00001", master(0))
        Assert.Equal("CREDIT", master(1))
        Assert.Equal(150D, CDec(master(3)))
        Assert.Equal(152D, CDec(master(5)))
        Assert.Equal("Invoice", master(6))
        Assert.Equal(152D, CDec(Query("select DrAmount from tblDuesMaster where DetailsFrom='Sales' and InvoiceNo='I00001'").Rows(0)(0)))
        ' Stock fell 50 - 5 = 45 and 20 - 2 = 18.
        Assert.Equal(45.0, Stock("B00001"))
        Assert.Equal(18.0, Stock("B00002"))
        ' The grid's binding holds both lines.
        Assert.Equal(2, frm.gridDetails.BindingContext(frm.gridDetails.DataSource).Count)
    End Sub

    <Fact>
    Public Sub FindsTheInvoiceAgainBySearchAndByTheMoveButtons()
        Dim frm = NewInvoice()
        ' Out ends the entry. New then shows the next number, I00002, and Out leaves it again
        ' without lines.
        frm.cmdOut.PerformClick()
        frm.cmdNew.PerformClick()
        Assert.Equal("I00002", frm.txtInvNo.Text)
        frm.cmdOut.PerformClick()
        ' Searching by the number part alone finds I00001.
        frm.txtSearch.Text = "1"
        frm.cmdSearch.PerformClick()
        Assert.Equal("I00001", frm.txtInvNo.Text)
        Assert.Equal("Ram Medical", frm.cboAccountName.Text)
        Assert.Equal("152.00", Format(Val(frm.txtPaybleAmount.Text), "0.00"))
        Assert.Equal("2", frm.txtItems.Text)
        ' Last and Next both stay on I00001, so the empty I00002 is not an invoice the move
        ' buttons reach.
        frm.cmdLast.PerformClick()
        Assert.Equal("I00001", frm.txtInvNo.Text)
        frm.cmdNext.PerformClick()
        Assert.Equal("I00001", frm.txtInvNo.Text)
    End Sub

    <Fact>
    Public Sub ChangesALineAndTheStockAndTotalFollow()
        Dim frm = NewInvoice()
        frm.cmdOut.PerformClick()
        ' Update then Modify lets the saved lines be edited.
        frm.cmdUpdate.PerformClick()
        frm.cmdModify.PerformClick()
        ' Moving to the second row and back to the first changes the grid's current row, which
        ' loads the Paracetamol line into the entry boxes.
        frm.gridDetails.CurrentRowIndex = 1
        frm.gridDetails.CurrentRowIndex = 0
        Assert.Equal("Paracetamol", frm.cboProductName.Text)
        Raise(frm.txtQty, "OnGotFocus")
        frm.txtQty.Text = "8"
        ' OK rewrites the line with Sl 1 in place. Stock becomes 50 - 8 = 42, and the master's
        ' payable and the dues row both change to the same new amount.
        frm.cmdOk.PerformClick()
        Assert.Equal(8.0, CDbl(Query("select Qty from tblSalesDetails where InvNo='I00001' and Sl=1").Rows(0)(0)))
        Assert.Equal(42.0, Stock("B00001"))
        Assert.Equal(183D, CDec(Query("select PaybleAmount from tblSalesMaster where InvNo='I00001'").Rows(0)(0)))
        Assert.Equal(183D, CDec(Query("select DrAmount from tblDuesMaster where InvoiceNo='I00001'").Rows(0)(0)))
    End Sub

    <Fact>
    Public Sub CancelDeletesThePickedLineAndItsStockComesBack()
        Dim frm = NewInvoice()
        frm.cmdOut.PerformClick()
        frm.cmdUpdate.PerformClick()
        ' Row index 1 is the second line, Cough Syrup. Cancelling it leaves one line and gives its
        ' 2 back to make 20, and the payable drops to Paracetamol's 50 plus 2 VAT.
        frm.gridDetails.CurrentRowIndex = 1
        frm.cmdCancel.PerformClick()
        Assert.Equal(1, Query("select count(*) from tblSalesDetails where InvNo='I00001'").Rows(0)(0))
        Assert.Equal(20.0, Stock("B00002"))
        Assert.Equal(52D, CDec(Query("select PaybleAmount from tblSalesMaster where InvNo='I00001'").Rows(0)(0)))
    End Sub

    <Fact>
    Public Sub DeletesTheInvoiceWithItsDuesAndTheStockComesBack()
        Dim frm = NewInvoice()
        frm.cmdOut.PerformClick()
        ' Yes is queued for the confirmation box. Deleting removes the lines, the master and the
        ' dues, so both batches are back at their opening quantities.
        Answers.Enqueue("Yes")
        frm.cmdDelete.PerformClick()
        Assert.Equal(0, Query("select count(*) from tblSalesDetails").Rows(0)(0))
        Assert.Equal(0, Query("select count(*) from tblSalesMaster").Rows(0)(0))
        Assert.Equal(0, Query("select count(*) from tblDuesMaster").Rows(0)(0))
        Assert.Equal(50.0, Stock("B00001"))
        Assert.Equal(20.0, Stock("B00002"))
    End Sub

    <Fact>
    Public Sub PrintsTheInvoiceThroughFrmReportAndMarksItPrinted()
        Dim frm = NewInvoice()
        frm.cmdOut.PerformClick()
        frm.CmdPrint.PerformClick()
        ' Single asserts exactly one report window, whose source is the CryWS1 report. Printing
        ' also sets the invoice's Print flag to Y.
        Dim report = Application.OpenForms.OfType(Of Soft.frmReport)().Single()
        Assert.IsType(Of Soft.CryWS1)(report.CRV1.ReportSource)
        Assert.Equal("Y", Query("select Print from tblSalesMaster where InvNo='I00001'").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub AnEmptyQuantityIsRefusedAndNothingIsSaved()
        Dim frm = Start()
        frm.cmdNew.PerformClick()
        ' An empty quantity is refused with a message and no line is written, so the batch keeps
        ' its 50.
        Line(frm, "Paracetamol", "PC1", "")
        Assert.Contains("Please enter Qty.", Messages)
        Assert.Equal(0, Query("select count(*) from tblSalesDetails").Rows(0)(0))
        Assert.Equal(50.0, Stock("B00001"))
    End Sub

    <Fact>
    Public Sub WithNegativeSalesNMoreThanTheStockIsRefused()
        Dim frm = Start()
        frm.cmdNew.PerformClick()
        ' 51 is one more than the opening 50. It is refused while NegativeSales is at its start
        ' value and taken once it is Y, leaving the batch at 50 - 51 = -1.
        Line(frm, "Paracetamol", "PC1", "51")
        Assert.Contains("Stock is not available.", Messages)
        Soft.ModFunction.NegativeSales = "Y"
        Line(frm, "Paracetamol", "PC1", "51")
        Assert.Equal(-1.0, Stock("B00001"))
    End Sub

    <Fact>
    Public Sub WithGoInLossNARateBelowThePurchaseRateIsRefused()
        Dim frm = Start()
        frm.cmdNew.PerformClick()
        ' A rate of 7 is under the batch's purchase rate of 8, so the line is refused as a loss
        ' and nothing is written.
        Line(frm, "Paracetamol", "PC1", "5", "7")
        Assert.Contains("This sale goes in loss.", Messages)
        Assert.Equal(0, Query("select count(*) from tblSalesDetails").Rows(0)(0))
        ' A point typed on the main keyboard is kept in the rate, as the keypad's is.
        Press(frm.txtRate, Keys.OemPeriod)
        ' KeyDown for the point is raised before the KeyPress, in the order a real key gives them,
        ' so the KeyPress sees whatever the KeyDown handler decided. Handled left False means the
        ' point is kept.
        Dim point As New KeyPressEventArgs("."c)
        Raise(frm.txtRate, "OnKeyPress", point)
        Assert.False(point.Handled)
    End Sub

    <Fact>
    Public Sub WithLastRateAutoAcceptTheAccountsLastRateIsTaken()
        Dim frm = Start()
        frm.cmdNew.PerformClick()
        Raise(frm.cboAccountName, "OnGotFocus")
        frm.cboAccountName.Text = "Ram Medical"
        ' The first invoice sells at 11 instead of the batch's 10. The second, keyed for the same
        ' account without a rate, gets 11, which shows the account's last rate was taken.
        Line(frm, "Paracetamol", "PC1", "5", "11")
        frm.cmdOut.PerformClick()
        frm.cmdNew.PerformClick()
        Raise(frm.cboAccountName, "OnGotFocus")
        frm.cboAccountName.Text = "Ram Medical"
        Line(frm, "Paracetamol", "PC1", "1")
        Assert.Equal(11D, CDec(Query("select SalesRate from tblSalesDetails where InvNo='I00002'").Rows(0)(0)))
    End Sub

    <Fact>
    Public Sub WithoutTheRightsUpdateDeleteAndPrintAreRefused()
        ' The three rights are taken away after the invoice is saved, so each button shows the
        ' refusal once, three in all. Update refused leaves OK disabled, the two lines stay, and
        ' Print stays N.
        Dim frm = NewInvoice()
        frm.cmdOut.PerformClick()
        Soft.ModFunction.SalesUpdate = "N"
        Soft.ModFunction.SalesDelete = "N"
        Soft.ModFunction.SalesPrint = "N"
        frm.cmdUpdate.PerformClick()
        frm.cmdDelete.PerformClick()
        frm.CmdPrint.PerformClick()
        Assert.Equal(3, Messages.FindAll(Function(m) m = "Sorry! You have not right for open this product.").Count)
        Assert.False(frm.cmdOk.Enabled)
        Assert.Equal(2, Query("select count(*) from tblSalesDetails").Rows(0)(0))
        Assert.Equal("N", Query("select Print from tblSalesMaster").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub TransferMakesTheFoundInvoiceOneOfTheKindChosen()
        Dim frm = NewInvoice()
        frm.cmdOut.PerformClick()
        frm.txtSearch.Text = "I00001"
        ' Transfer acts on the invoice number in the search box. Choosing Sales gives it the next
        ' Sales number, S00001, with DetailsFrom Sales, and its two lines and the dues row carry
        ' that number.
        frm.cmdTransfer.PerformClick()
        frm.rdoSales.Checked = True
        frm.cmdSure.PerformClick()
        Assert.Equal("S00001", frm.txtInvNo.Text)
        Assert.Equal("Sales", Query("select DetailsFrom from tblSalesMaster where InvNo='S00001'").Rows(0)(0))
        Assert.Equal(2, Query("select count(*) from tblSalesDetails where InvNo='S00001'").Rows(0)(0))
        Assert.Equal(1, Query("select count(*) from tblDuesMaster where InvoiceNo='S00001'").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub RegistersListTheAccountsInvoicesAndItsOutstanding()
        Dim frm = NewInvoice()
        frm.cmdOut.PerformClick()
        ' Register shows the account's invoices in gridRegister, and Outstanding swaps in the dues
        ' with the 152 owed. Pending Print lists the invoice because it was never printed, and
        ' Close hides the register.
        frm.cmdRegister.PerformClick()
        Assert.True(frm.gridRegister.Visible)
        Assert.Equal("I00001", CType(frm.gridRegister.DataSource, DataTable).Rows(0)("InvNo"))
        frm.cmdOutstanding.PerformClick()
        Assert.Equal(152D, CDec(CType(frm.gridRegister.DataSource, DataTable).Rows(0)("DrAmount")))
        frm.cmdPendingPrint.PerformClick()
        Assert.Equal(1, CType(frm.gridPendingPrint.DataSource, DataTable).Rows.Count)
        frm.cmdClose.PerformClick()
        Assert.False(frm.gridRegister.Visible)
    End Sub

    <Fact>
    Public Sub EscOnTheEmptyBatchListLeavesTheScreenOpenAndAListWithRowsHasTheFocus()
        Dim frm = Start()
        ' Bandage is added after login through the program's connection and has no batch, so its
        ' batch list is empty.
        Query("INSERT INTO tblProductMaster (ProductId,ProductName,GroupId,CompanyId,Company,RackNo,Cases,Highlight,MinMarzine,PurchaseRate,InvVat,NetSalesVat,SalesVat) VALUES ('P00003','Bandage','','','Cipla','','','',0,5,0,0,0)")
        frm.cmdNew.PerformClick()
        ' Enter on the empty Batch box shows the product's batches.
        Dim batches = Sub(product As String)
                          Choose(frm.cboProductName, product)
                          ' The batch box is focused first because the Esc below and the focus
                          ' check at the end both depend on which control has the focus.
                          frm.txtBatchNo.Focus()
                          Raise(frm.txtBatchNo, "OnKeyDown", New KeyEventArgs(Keys.Enter))
                          Application.DoEvents()
                      End Sub
        batches("Bandage")
        ' Esc as the window system sends it to the box that has the focus.
        Dim esc As Message = Message.Create(frm.txtBatchNo.Handle, &H100, New IntPtr(Keys.Escape), IntPtr.Zero)
        frm.txtBatchNo.PreProcessMessage(esc)
        ' Esc on the empty list hides the batch grid and clears the batch and MRP boxes, while the
        ' screen stays open.
        Assert.False(frm.gridBatch.Visible)
        Assert.Equal("", frm.txtBatchNo.Text)
        Assert.Equal("", frm.txtMrp.Text)
        ' Paracetamol has batch B00001, so Enter shows a list with a row and the focus goes into
        ' it.
        batches("Paracetamol")
        Assert.True(frm.gridBatch.ContainsFocus)
    End Sub
End Class
