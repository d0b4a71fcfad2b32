''' <summary>
''' The screens MDIForm's menus open: User Rights, Company Information, User
''' Master, Product Master, Stock and the Sales Register, each started from its menu as a user does.
''' </summary>
Public Class ScreensTests

    ''' <summary>Ends the session and starts the program again with another login, as after a restart.</summary>
    Private Sub Restart(ByVal user As String, ByVal pass As String)
        ' Restart disposes every open form, including MDIForm and any report window. The list is
        ' copied first because disposing a form removes it from Application.OpenForms while the
        ' loop would still be walking it.
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
        ' Unlike NewDatabase, Restart does not call RestoreGlobals. Module fields such as UserId
        ' and the rights keep the last session's values until the new login replaces them, so this
        ' flag is set back by hand before logging in again.
        Soft.ModFunction.MdiShow = False
        Login(user, pass)
    End Sub

    ''' <summary>
    ''' Goes through MDIForm's User Master menu, so the screen opens as a user opens it. New clears
    ''' the form for a fresh user, and Submit saves it with the category User and a fixed name.
    ''' </summary>
    Private Sub AddUser(ByVal id As String, ByVal pass As String)
        Mdi.mnuUserMaster.PerformClick()
        ' The test reaches the screen through its My.Forms default instance, and the assertions
        ' that follow rely on that being the screen the menu opened.
        Dim frm = Soft.My.MyProject.Forms.frmUser
        frm.cmdNew.PerformClick()
        frm.txtUserId.Text = id
        frm.txtUserName.Text = "Ravi Kumar"
        frm.txtPassword.Text = pass
        frm.cboCategory.Text = "User"
        frm.cmdSubmit.PerformClick()
    End Sub

    ''' <summary>
    ''' Returns the Product Master screen still showing the saved product, so a caller can press
    ''' Update or Delete on it. Purchase rate 40 and MRP 55 are fixed, and the opening quantity is
    ''' the caller's text, which the screen saves as the product's opening batch.
    ''' </summary>
    Private Function AddProduct(ByVal name As String, ByVal openingQty As String) As Soft.frmProduct
        Mdi.mnuProductMaster.PerformClick()
        Dim frm = Soft.My.MyProject.Forms.frmProduct
        frm.cmdNew.PerformClick()
        frm.txtProductName.Text = name
        frm.txtPacking.Text = "100 ml"
        frm.txtPurchaseRate.Text = "40"
        frm.txtMrp.Text = "55"
        frm.txtOpeningQty.Text = openingQty
        frm.cmdSubmit.PerformClick()
        Return frm
    End Function

    <Fact>
    Public Sub RightsSavedInUserRightsAreTheOnesMdiFormReadsAtTheUsersNextLogin()
        NewDatabase()
        Login()
        AddUser("RAVI", "pw")
        Mdi.mnuUserRights.PerformClick()
        Dim frm = Soft.My.MyProject.Forms.FrmUserAllow
        Assert.True(frm.Visible)
        frm.CboUserId.Text = "RAVI"
        ' All rights are set to No first, so after the restart Stock is the only right granted and
        ' other screens, such as the sales invoice, are refused.
        frm.cmdAllNo.PerformClick()
        frm.txtStock.Text = "y"
        ' Going back to the user list keeps the edits not yet saved.
        Raise(frm.CboUserId, "OnGotFocus")
        Assert.Equal("RAVI", frm.CboUserId.Text)
        Assert.Equal("y", frm.txtStock.Text)
        ' The lower-case y typed above is saved as Y, as the next assert shows.
        frm.CmdSave.PerformClick()
        Assert.Equal("Y", Query("select Stock from tblUserRight where UserId='RAVI'").Rows(0)(0))

        ' A new login as RAVI makes MDIForm read the rights just saved. Stock comes back as Y, and
        ' the sales invoice menu, left at No by All No, shows the refusal message.
        Restart("RAVI", "pw")
        Assert.Equal("RAVI", Soft.ModFunction.UserId)
        Assert.Equal("Y", Soft.ModFunction.Stock)
        Mdi.mnuSalesInv.PerformClick()
        Assert.Contains("Sorry! You have not right for open this product.", Messages)
    End Sub

    <Fact>
    Public Sub CompanyInformationSavesTheFirmThatMdiFormShowsAtTheNextStart()
        NewDatabase()
        Login()
        Mdi.mnuCompanyInformation.PerformClick()
        Dim frm = Soft.My.MyProject.Forms.frmCompany
        frm.txtFirmName.Text = "DEMO COMPANY"
        frm.txtAddress1.Text = "12 Station Road"
        frm.txtCity.Text = "Agra"
        frm.cboNature.Text = "Retail"
        frm.dtpFYear1.Value = New Date(2026, 4, 1)
        frm.dtpFYear2.Value = New Date(2027, 3, 31)
        frm.cmdSave.PerformClick()
        ' F00001 is the firm id the query expects for the single company. FYear1 is read back
        ' through CDate so the comparison does not depend on how the stored date comes back.
        Dim row = Query("select FirmName, City, FYear1 from tblCompany where FirmId='F00001'").Rows(0)
        Assert.Equal("DEMO COMPANY", row("FirmName"))
        Assert.Equal(New Date(2026, 4, 1), CDate(row("FYear1")))

        Try
            ' After the restart MDIForm reads tblCompany: the firm name appears on its link, the
            ' nature goes into the module field, and the address is part of Scroll2.
            Restart("ADMIN", "admin")
            Assert.Equal("DEMO COMPANY", Mdi.lnkFirm.Text)
            Assert.Equal("Retail", Soft.ModFunction.CompanyNature)
            Assert.Contains("12 Station Road", Soft.ModFunction.Scroll2)
        Finally
            ' The nature is the program's global; later tests start with none, as at a first start.
            Soft.ModFunction.CompanyNature = Nothing
        End Try
    End Sub

    <Fact>
    Public Sub UserMasterAddsChangesAndDeletesAUserWhoCanThenNoLongerLogIn()
        NewDatabase()
        Login()
        AddUser("RAVI", "pw")
        Dim frm = Soft.My.MyProject.Forms.frmUser
        ' Update then Submit rewrites the existing RAVI row with only the password changed, as the
        ' query on that UserId shows.
        frm.cmdUpdate.PerformClick()
        frm.txtPassword.Text = "secret"
        frm.cmdSubmit.PerformClick()
        Assert.Equal("secret", Query("select Password from tblUserMaster where UserId='RAVI'").Rows(0)(0))
        ' Answers holds the button the message-box closer presses on the confirmation, so Yes goes
        ' on the queue before Delete. The user row is kept and marked with DeleteMode Y.
        Answers.Enqueue("Yes")
        frm.cmdDelete.PerformClick()
        Assert.Equal("Y", Query("select DeleteMode from tblUserMaster where UserId='RAVI'").Rows(0)(0))

        ' The delete right is taken away between two presses, which shows that Delete checks the
        ' right at each press and not only when the screen opened.
        Soft.ModFunction.UserDelete = "N"
        frm.cmdDelete.PerformClick()
        Assert.Contains("Sorry! You have not right for open this product.", Messages)

        ' A user marked deleted cannot log in even with the right password. UserId still holds the
        ' administrator from before, so the failed login did not set it.
        Restart("RAVI", "secret")
        Assert.Contains("Wrong User Code or Password.", Messages)
        Assert.NotEqual("RAVI", Soft.ModFunction.UserId)
    End Sub

    <Fact>
    Public Sub ProductMasterSavesTheProductWithItsOpeningStockBatch()
        NewDatabase()
        Login()
        Dim frm = AddProduct("Glucose Reagent", "10")
        Dim id = Query("select ProductId from tblProductMaster where ProductName='Glucose Reagent'").Rows(0)(0).ToString
        ' The opening batch is the tblStockMaster row whose DetailsFrom is Opening, and its MRP
        ' comes from the product screen's MRP box.
        Dim batch = Query("select OpeningQty, Mrp from tblStockMaster where ProductId='" & id & "' and DetailsFrom='Opening'").Rows(0)
        Assert.Equal(10.0, CDbl(batch("OpeningQty")))
        Assert.Equal(55.0, CDbl(batch("Mrp")))

        ' Updating the opening quantity to 12 changes that same batch row. It is read here without
        ' the Opening filter because the product has only that one batch.
        frm.cmdUpdate.PerformClick()
        frm.txtOpeningQty.Text = "12"
        frm.cmdSubmit.PerformClick()
        Assert.Equal(12.0, CDbl(Query("select OpeningQty from tblStockMaster where ProductId='" & id & "'").Rows(0)(0)))

        Answers.Enqueue("Yes")
        ' Deleting the product marks DeleteMode Y and leaves the row in place, as for users.
        frm.cmdDelete.PerformClick()
        Assert.Equal("Y", Query("select DeleteMode from tblProductMaster where ProductId='" & id & "'").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub StockShowsOpeningLessTheUsedQuantityAndPrints()
        NewDatabase()
        Login()
        AddProduct("Glucose Reagent", "10")
        Dim batch = Query("select BatchId from tblStockMaster").Rows(0)(0).ToString
        ' A used line is put straight into tblSalesDetails through the program's connection. Qty 3
        ' plus Free 1 plus Rpl 0 is 4 taken from the opening 10, so the stock screen shows 6.
        Query("insert into tblSalesDetails(InvNo, BatchId, Qty, Free, Rpl) values('1', '" & batch & "', 3, 1, 0)")
        Mdi.mnuStock.PerformClick()
        Dim frm = Soft.My.MyProject.Forms.FrmStock
        Dim shown = CType(frm.gridStock.DataSource, DataTable)
        ' The Stock column comes back as a Decimal, so the expected 6 is written as 6D.
        Assert.Equal(6D, shown.Rows(0)("Stock"))
        ' Print shows a frmReport window among the open forms.
        frm.cmdPrint.PerformClick()
        Assert.Contains(Application.OpenForms.Cast(Of Form)(), Function(f) TypeOf f Is Soft.frmReport)
    End Sub

    <Fact>
    Public Sub SalesRegisterTotalsTheUseInvoicesBetweenTheTwoDates()
        NewDatabase()
        Login()
        ' Three invoices are inserted, two of them in May. The May totals are 100 + 50 = 150,
        ' profit 20 + 7.5 = 27.5 and payable 105 + 52.5 = 157.5. The June invoice of 900 lies
        ' outside the range and must not be counted.
        Query("insert into tblSalesMaster(InvNo, Dated, Total, ProfitAmount, PaybleAmount) values('1', '2026-05-02 00:00:00', 100, 20, 105)")
        Query("insert into tblSalesMaster(InvNo, Dated, Total, ProfitAmount, PaybleAmount) values('2', '2026-05-03 00:00:00', 50, 7.5, 52.5)")
        Query("insert into tblSalesMaster(InvNo, Dated, Total, ProfitAmount, PaybleAmount) values('3', '2026-06-01 00:00:00', 900, 90, 945)")
        Mdi.mnuSalesAndProfitRegister.PerformClick()
        Dim frm = Soft.My.MyProject.Forms.frmDailySaleProfit
        frm.DtpDate1.Value = New Date(2026, 5, 1)
        frm.dtpDate2.Value = New Date(2026, 5, 31)
        ' The labels show the sums with two decimals.
        frm.cmdClick.PerformClick()
        Assert.Equal(2, CType(frm.gridRegister.DataSource, DataTable).Rows.Count)
        Assert.Equal("150.00", frm.lblTotal.Text)
        Assert.Equal("27.50", frm.lblProfit.Text)
        Assert.Equal("157.50", frm.lblNetAmt.Text)
    End Sub

    <Fact>
    Public Sub AScreenWhoseRightIsRefusedShowsMdiFormsSorryMessage()
        NewDatabase()
        Login()
        ' Setting the right straight on the module field gives a session without the Stock right.
        ' NewDatabase in the next test restores the start values.
        Soft.ModFunction.Stock = "N"
        Mdi.mnuStock.PerformClick()
        Assert.Contains("Sorry! You have not right for open this product.", Messages)
        Assert.False(Application.OpenForms.OfType(Of Soft.FrmStock)().Any())
    End Sub
End Class
