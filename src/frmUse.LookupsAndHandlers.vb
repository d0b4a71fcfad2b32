Option Strict Off
Option Explicit On
Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine
Partial Public Class frmUse
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

#End Region
    ''' <summary>
    ''' Fills the last-sale boxes from the first row the query returns; txtQty_GotFocus passes a
    ''' query for a single Id. With no row, the text boxes are blanked, but DtpLSDate keeps its
    ''' previous value.
    ''' </summary>
    Private Sub loadindividualLastRate(ByVal strsql As String)
        Try
            Dim ds1 As New DataSet
            Dim da11 As OleDbDataAdapter
            Dim dr1 As DataRow

            ds1.Clear()
            da11 = New OleDbDataAdapter(strsql, conSoft)
            da11.Fill(ds1, "tblSalesDetails") 'this will import the table from database
            ' Only row 0 is read, so the caller's query decides which sale counts as the last.
            If ds1.Tables("tblSalesDetails").Rows.Count > 0 Then
                dr1 = ds1.Tables("tblSalesDetails").Rows(0)
                txtLSInvNo.Text = dr1("InvNo").ToString
                DtpLSDate.Value = dr1("Dated")
                txtLSMrp.Text = dr1("Mrp").ToString
                txtLSRate.Text = dr1("SalesRate").ToString
                txtLSQty.Text = dr1("Qty").ToString
                txtLSFree.Text = dr1("Free").ToString
                txtLSRpl.Text = dr1("Rpl").ToString
                txtLSScheme1.Text = dr1("Scheme1").ToString
                txtLSScheme2.Text = dr1("Scheme2").ToString

            Else
                txtLSInvNo.Text = ""
                txtLSMrp.Text = ""
                txtLSRate.Text = ""
                txtLSQty.Text = ""
                txtLSFree.Text = ""
                txtLSRpl.Text = ""
                txtLSScheme1.Text = ""
                txtLSScheme2.Text = ""

            End If

        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Puts the InvNo of the first tblDuesMaster row found into DuesInvNo, or "" when the query
    ''' finds none.
    ''' </summary>
    Private Sub loadindividualLastDuesBillNo(ByVal strsql As String)
        Try
            Dim ds1 As New DataSet
            Dim da11 As OleDbDataAdapter
            Dim dr1 As DataRow

            ds1.Clear()
            da11 = New OleDbDataAdapter(strsql, conSoft)
            da11.Fill(ds1, "tblDuesMaster") 'this will import the table from database
            If ds1.Tables("tblDuesMaster").Rows.Count > 0 Then
                dr1 = ds1.Tables("tblDuesMaster").Rows(0)
                DuesInvNo = dr1("InvNo").ToString
            Else
                DuesInvNo = ""
            End If
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Loads the product-level values of the first matching tblProductMaster row into the form's
    ''' shared fields, ready for the batch lookup and for the VAT that cmdOk_Click applies. Every
    ''' column read below must be in the caller's select list, or the lookup throws and the Catch
    ''' shows the message.
    ''' </summary>
    Private Sub loadindividualProductId(ByVal strsql As String)


        Try

            Dim ds1 As New DataSet
            Dim da11 As OleDbDataAdapter

            Dim dr1 As DataRow
            ds1.Clear()
            da11 = New OleDbDataAdapter(strsql, conSoft)
            da11.Fill(ds1, "tblProductMaster") 'this will import the table from database
            If ds1.Tables("tblProductMaster").Rows.Count > 0 Then
                dr1 = ds1.Tables("tblProductMaster").Rows(0)
                ProductId = dr1("ProductId").ToString
                GroupId = dr1("GroupId").ToString
                CompanyId = dr1("CompanyId").ToString
                lblCompany.Text = dr1("Company").ToString
                RackNo = dr1("RackNo").ToString
                Cases = dr1("Cases").ToString
                Highlight = dr1("Highlight").ToString
                MinMarzine = dr1("MinMarzine").ToString
                ' MinMarzine is reformatted to two decimals, so "12.5" becomes "12.50"; an empty
                ' value is left empty.
                If MinMarzine <> "" Then MinMarzine = Format(CDec(MinMarzine), "0.00")
                ' The VAT column follows the kind of document: "Invoice" reads InvVat, "Net Sales"
                ' reads NetSalesVat, and every other kind reads SalesVat.
                If DetailsFromSales = "Invoice" Then
                    cboVat.Text = dr1("InvVat").ToString
                Else
                    If DetailsFromSales = "Net Sales" Then
                        cboVat.Text = dr1("NetSalesVat").ToString
                    Else
                        cboVat.Text = dr1("SalesVat").ToString
                    End If
                End If
                da11.Dispose()
                ds1.Dispose()

            Else
                ProductId = ""

            End If
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Sets PurRate from the first matching product row. When no row matches, PurRate keeps
    ''' whatever value it held before.
    ''' </summary>
    Private Sub loadindividualPurchaseRate(ByVal strsql As String)
        Try
            Dim ds1 As New DataSet
            Dim da11 As OleDbDataAdapter

            Dim dr1 As DataRow

            ds1.Clear()
            da11 = New OleDbDataAdapter(strsql, conSoft)
            da11.Fill(ds1, "tblProductMaster") 'this will import the table from database

            If ds1.Tables("tblProductMaster").Rows.Count > 0 Then
                dr1 = ds1.Tables("tblProductMaster").Rows(0)
                PurRate = dr1("PurchaseRate").ToString
                da11.Dispose()
                ds1.Dispose()
            End If
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Same three steps as SearchProductFromProductMaster, but it selects every column from both
    ''' tables.
    ''' </summary>
    Private Sub SearchProductFromProductMaster2()
        Try

            strQuery = "select * from tblProductMaster where ProductName='" & cboProductName.Text & "' "
            loadindividualProductId(strQuery)

            ' The highest BatchId of the product is taken as its latest batch, and its stock row
            ' is loaded next. ExecuteScalar needs conSoft already open, because unlike Fill it
            ' does not open the connection itself.
            strQuery = "Select Max(BatchId) from tblStockMaster where ProductId= ? "
            Dim dsQuery As New DataSet
            Dim daQuery As OleDbDataAdapter
            Dim dbSqlCommand As OleDbCommand
            dbSqlCommand = New OleDbCommand(strQuery, conSoft)
            dbSqlCommand.Parameters.AddWithValue("@ProductId", ProductId)
            daQuery = New OleDbDataAdapter(dbSqlCommand)
            daQuery.Fill(dsQuery)
            Dim ss As String
            ' A product with no stock rows gives DBNull, which becomes "", and the later query
            ' then finds no batch.
            ss = IIf(IsDBNull(dbSqlCommand.ExecuteScalar), "", dbSqlCommand.ExecuteScalar)
            BatchId = ss

            strQuery = "select * from tblStockMaster where BatchId='" & BatchId & "' "
            loadindividualProduct(strQuery)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Looks up the product by the name in cboProductName, then loads the MRP and PTD of its
    ''' highest BatchId. cboProductName_LostFocus calls it each time the box loses focus.
    ''' </summary>
    Private Sub SearchProductFromProductMaster()
        Try
            ' The select list names exactly the columns loadindividualProductId reads, so dropping
            ' one from here makes that method throw.
            strQuery = "select ProductId, GroupId, CompanyId, Company," & _
                       "RackNo, Cases, Highlight, MinMarzine, InvVat, NetSalesVat, SalesVat from tblProductMaster where ProductName='" & cboProductName.Text & "' "


            loadindividualProductId(strQuery)

            strQuery = "Select Max(BatchId) from tblStockMaster where ProductId= ? "
            Dim dsQuery As New DataSet
            Dim daQuery As OleDbDataAdapter
            Dim dbSqlCommand As OleDbCommand
            dbSqlCommand = New OleDbCommand(strQuery, conSoft)
            dbSqlCommand.Parameters.AddWithValue("@ProductId", ProductId)
            daQuery = New OleDbDataAdapter(dbSqlCommand)
            daQuery.Fill(dsQuery)
            Dim ss As String
            ss = IIf(IsDBNull(dbSqlCommand.ExecuteScalar), "", dbSqlCommand.ExecuteScalar)
            BatchId = ss

            ' Only Mrp and PTD are fetched for the batch; the product-level fields come from the
            ' query above.
            strQuery = "select Mrp,PTD from tblStockMaster where BatchId='" & BatchId & "' "
            loadindividualProduct(strQuery)


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Loads the invoice line chosen in the grid and then the purchase rate of its product. The
    ''' second query uses the ProductId left by loadindividualSave, so the two calls must stay in
    ''' this order.
    ''' </summary>
    Private Sub SearchProductFromSales()
        ' Sl is numeric and goes in unquoted, while InvNo is a quoted text value.
        loadindividualSave("select * from tblSalesDetails where (InvNo= '" & txtInvNo.Text & "'and Sl=" & Sl & ") ")
        ModFunction.strQuery1 = "select * from tblProductMaster where Productid='" & ProductId & "' "
        loadindividualPurchaseRate(ModFunction.strQuery1)
    End Sub
    ''' <summary>
    ''' Copies the first matching account's details into the header boxes and into the shared fields
    ''' used for discounts, credit and the last rate.
    ''' </summary>
    Private Sub loadindividualAccountName(ByVal strsql As String)
        Try
            Dim ds1 As New DataSet
            Dim da11 As OleDbDataAdapter

            Dim dr1 As DataRow
            ds1.Clear()
            da11 = New OleDbDataAdapter(strsql, conSoft)
            da11.Fill(ds1, "tblAccountMaster") 'this will import the table from database
            If ds1.Tables("tblAccountMaster").Rows.Count > 0 Then
                dr1 = ds1.Tables("tblAccountMaster").Rows(0)
                txtAccountNo.Text = dr1("AccountNo").ToString
                Type = dr1("Type").ToString
                cboAccountName.Text = dr1("AccountName").ToString
                txtAddress1.Text = dr1("Address1").ToString
                BillingOn = dr1("BillingOn").ToString
                lblBillingOn.Text = BillingOn
                AreaId = dr1("StationId").ToString
                SalesManId = dr1("SalesManId").ToString
                cboSalesMan.Text = dr1("SalesMan").ToString
                CreditAllow = dr1("CreditAllow").ToString
                CashDisc = dr1("CashDisc").ToString
                CreditDisc = dr1("CreditDisc").ToString
                ' CreditLimit, LockingDays and BillsForLocking take the raw field value rather
                ' than its text, unlike the fields around them.
                CreditLimit = dr1("CreditLimit")
                CreditDays = dr1("CreditDays").ToString
                LockingDays = dr1("Lockingdays")
                BillsForLocking = dr1("BillsForLocking")
                txtTransport.Text = dr1("Transport").ToString
                GenricMarzine = dr1("Marzine").ToString
                LastRate = dr1("LastRate").ToString
                da11.Dispose()
                ds1.Dispose()


            Else
                Type = ""
                txtAccountNo.Text = ""
                cboAccountName.Text = ""
                txtAddress1.Text = ""
                BillingOn = ""
                AreaId = ""
                SalesManId = ""
                cboSalesMan.Text = ""
                CreditAllow = ""
                CashDisc = ""
                CreditDisc = ""
                lblBillingOn.Text = ""
                txtTransport.Text = ""
                GenricMarzine = ""
                LastRate = ""
                da11.Dispose()
                ds1.Dispose()

            End If
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Works like loadindividualAccountName, but skips Type, Marzine and LastRate and takes every
    ''' value as text. When no row matches, it leaves cboAccountName as typed.
    ''' </summary>
    Private Sub loadindividualAccountName2(ByVal strsql As String)
        Try
            Dim ds1 As New DataSet
            Dim da11 As OleDbDataAdapter

            Dim dr1 As DataRow
            ds1.Clear()
            da11 = New OleDbDataAdapter(strsql, conSoft)
            da11.Fill(ds1, "tblAccountMaster") 'this will import the table from database
            If ds1.Tables("tblAccountMaster").Rows.Count > 0 Then
                dr1 = ds1.Tables("tblAccountMaster").Rows(0)
                txtAccountNo.Text = dr1("AccountNo").ToString
                cboAccountName.Text = dr1("AccountName").ToString
                txtAddress1.Text = dr1("Address1").ToString
                BillingOn = dr1("BillingOn").ToString()
                AreaId = dr1("StationId").ToString
                SalesManId = dr1("SalesManId").ToString
                cboSalesMan.Text = dr1("SalesMan").ToString
                CreditAllow = dr1("CreditAllow").ToString
                CashDisc = dr1("CashDisc").ToString
                CreditDisc = dr1("CreditDisc").ToString
                CreditLimit = dr1("CreditLimit").ToString
                CreditDays = dr1("CreditDays").ToString
                LockingDays = dr1("Lockingdays").ToString
                BillsForLocking = dr1("BillsForLocking").ToString
                txtTransport.Text = dr1("Transport").ToString
                da11.Dispose()
                ds1.Dispose()

            Else
                txtAccountNo.Text = ""
                txtAddress1.Text = ""
                BillingOn = ""
                AreaId = ""
                SalesManId = ""
                cboSalesMan.Text = ""
                CreditAllow = ""
                CashDisc = ""
                CreditDisc = ""
                txtTransport.Text = ""
                da11.Dispose()
                ds1.Dispose()

            End If
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Loads the account and sets the due date from its credit days, counted from the invoice date.
    ''' </summary>
    Private Sub SearchAccountName()

        Try

            strQuery = "select * from tblAccountMaster where AccountName= '" & cboAccountName.Text & "'  "
            loadindividualAccountName(strQuery)

            Dim a As Integer
            ' With CreditDays "45", the due date becomes DtpDate plus 45 days. CreditDays is ""
            ' when the account's column is null, because ToString of DBNull gives "".
            If CreditDays <> "" Then
                a = CInt(CreditDays)
                dtpDueDate.Value = DateAdd(DateInterval.Day, a, DtpDate.Value)
            Else
                ' Without credit days the due date defaults to 30 days after the invoice date.
                a = CInt("30")
                dtpDueDate.Value = DateAdd(DateInterval.Day, a, DtpDate.Value)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try

    End Sub
    ''' <summary>
    ''' Hides the last-sale panel that txtQty_GotFocus shows.
    ''' </summary>
    Private Sub txtQty_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtQty.LostFocus

        GroupLastSale.Visible = False

    End Sub
    ''' <summary>
    ''' The lookup only runs after cboProductName_GotFocus has filled the list and raised the flag.
    ''' Until then, index changes from loading an invoice are ignored.
    ''' </summary>
    Private Sub cboProductName_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboProductName.SelectedIndexChanged

        If FlagcomboProduct = True Then
            loadindividualProductId("select * from tblProductMaster where ProductName='" & cboProductName.Text & "' ")
            CurrentQty()
        Else

        End If

    End Sub
    ''' <summary>
    ''' Deletes the whole current invoice after a Yes: its lines, its dues entry and its master row.
    ''' The screen then moves to the last invoice and is cleared.
    ''' </summary>
    Private Sub Delete()
        Try
            Dim reply As DialogResult

            reply = MessageBox.Show("Do you want to delete ?", "Soft", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If reply = DialogResult.No Then
                Exit Sub
            End If

            ' This must come before the lines are deleted, because the subquery finds the batches
            ' through those lines; it returns them to the unsold batches FullSale='N'.
            SqlRun("update tblStockMaster set FullSale='N' where BatchId in (select BatchId from tblSalesDetails where InvNo=?)", txtInvNo.Text)
            ' Removes every line of the invoice; the master row goes later, after DeleteDues.
            strQuery = "delete from tblSalesDetails where InvNo='" & txtInvNo.Text & "' "
            getSQLResult(strQuery, False)
            If mytable.Rows.Count > 0 Then
                gridDetails.Select(gridDetails.CurrentRowIndex)
            End If
            loadindividualSave("select * from tblSalesDetails ORDER BY Sl")
            DeleteDues()

            strQuery1 = "delete from tblSalesMaster where InvNo='" & txtInvNo.Text & "'"
            getSQLResult(strQuery1, False)
            If mytable.Rows.Count > 0 Then
                gridDetails.Select(gridDetails.CurrentRowIndex)
            End If
            loadindividualSubmit("select * from tblSalesMaster  where InvNo='" & txtInvNo.Text & "' ")
            ' After the deletion the form shows the last remaining invoice and clears the entry
            ' boxes.
            MoveLast()
            ClearControlsSubmit()

            cboAccountName.Text = ""
            fillgrid()
            ClearControlsSave()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Deletion needs the SalesDelete right to be "Y".
    ''' </summary>
    Private Sub CmdDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        If SalesDelete = "Y" Then
            Delete()
        Else : MsgBox("Sorry! You have not right for open this product.", MsgBoxStyle.Critical)
        End If
    End Sub
    Private Sub cmdPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdPrint.Click
        lblMsg.Text = ""
        PrintSalesReoprtsDirect()
    End Sub
    ''' <summary>
    ''' Printing needs the SalesPrint right to be "Y".
    ''' </summary>
    Private Sub PrintSalesReoprtsDirect()
        If SalesPrint = "Y" Then
            PrintSalesReoprts()
        Else : MsgBox("Sorry! You have not right for open this product.", MsgBoxStyle.Critical)
        End If
    End Sub
    ''' <summary>
    ''' Builds one DataSet with four tables named for the report (invoice lines, invoice header,
    ''' firm, user signature), binds it to the report, marks the invoice as printed, and then shows
    ''' and prints it.
    ''' </summary>
    Private Sub PrintSalesReoprts()

        Dim fnewr As frmReport
        Try
            Dim rptSales As CryWS1
            rptSales = New CryWS1
            fnewr = New frmReport

            Dim ds As DataSet

            ' tblCompany is cross joined without a condition, so each line row is repeated once
            ' for each company row and carries FirmId for the report's links.
            strQuery = "SELECT tblCompany.FirmId, tblSalesDetails.InvNo, tblSalesDetails.Sl, tblSalesDetails.ProductId, tblSalesDetails.ProductName, tblSalesDetails.BatchNo, tblSalesDetails.Exp, " & _
            "tblSalesDetails.Mrp, tblSalesDetails.SalesRate, tblSalesDetails.Qty, tblSalesDetails.Free, tblSalesDetails.Plus, tblSalesDetails.RackNo, tblSalesDetails.Cases, " & _
            "tblSalesDetails.Highlight, tblSalesDetails.Scheme1, tblSalesDetails.Scheme2, tblSalesDetails.Amount, tblSalesDetails.GodownId, tblSalesDetails.Godown, tblSalesDetails.Cst, " & _
            "tblSalesDetails.Surcharge, tblSalesDetails.Exice, tblSalesDetails.Vat, tblSalesDetails.SplDisc, tblSalesDetails.BatchToPrint, tblSalesDetails.FlatRate, " & _
            "tblSalesDetails.VatMark, tblSalesDetails.PackMark, tblSalesDetails.SchemePlus, tblSalesDetails.BatchMark " & _
            "FROM tblCompany, tblSalesDetails   where InvNo= ? order by Sl "

            strQuery1 = "SELECT tblCompany.FirmId, tblSalesMaster.PackSlipNo, tblSalesMaster.InvNo, tblSalesMaster.Dated, tblSalesMaster.DueDate, tblSalesMaster.InvMode, " & _
            "tblSalesMaster.PermitNo, tblSalesMaster.LrNo, tblSalesMaster.LrDate, tblSalesMaster.Transport, tblSalesMaster.Cases, tblSalesMaster.SalesMan, tblSalesMaster.AccountNo, " & _
            "tblSalesMaster.AccountName, tblSalesMaster.Address1, tblSalesMaster.City, tblSalesMaster.Items, tblSalesMaster.Remarks, tblSalesMaster.Total, tblSalesMaster.CstOnAmt, " & _
            "tblSalesMaster.CstAmt, tblSalesMaster.SurchargeOnAmt, tblSalesMaster.SurchargeAmt, tblSalesMaster.ExiceOnAmt, tblSalesMaster.ExiceAmt, tblSalesMaster.VatOnAmt, " & _
            "tblSalesMaster.CustomerDisc, tblSalesMaster.DiscOnAmt, tblSalesMaster.DiscAmt, tblSalesMaster.SplDiscOnAmt, tblSalesMaster.SplDiscAmt, tblSalesMaster.LessCN, " & _
            "tblSalesMaster.LessCNAmt, tblSalesMaster.AddFright, tblSalesMaster.AddFrightAmt, tblSalesMaster.RoundOff, tblSalesMaster.ProfitAmount, tblSalesMaster.PaybleAmount, " & _
            "tblSalesMaster.InWords, tblSalesMaster.Print, tblSalesMaster.VatOnAmt4M, tblSalesMaster.VatAmt4M, tblSalesMaster.VatOnAmt4, tblSalesMaster.VatAmt4, tblSalesMaster.VatOnAmt12, tblSalesMaster.VatAmt12, tblSalesMaster.Type, tblSalesMaster.CurrBal, tblSalesMaster.VatAmt, tblSalesMaster.Ok " & _
            "fROM tblCompany, tblSalesMaster   where InvNo= ?"

            strQuery2 = "SELECT tblCompany.FirmId, tblCompany.FirmCode, tblCompany.FirmName, tblCompany.Prefix, tblCompany.Proprietor, tblCompany.Partner, tblCompany.Address, " & _
            "tblCompany.Address2, tblCompany.City1, tblCompany.Distric, tblCompany.State, tblCompany.Pincode, tblCompany.TinNo, tblCompany.CstNo, tblCompany.PhoneNo, tblCompany.MobileNo, " & _
            "tblCompany.DlNo1, tblCompany.DlNo2, tblCompany.FaxNo, tblCompany.EmailId, tblCompany.Website, tblCompany.Nature, tblCompany.Status, tblCompany.Logo, tblCompany.Signature1, tblCompany.Signature2 " & _
            "FROM tblCompany"

            strQuery3 = "SELECT tblCompany.FirmId, tblUserMaster.Signature, tblUserMaster.UserId " & _
            "FROM tblCompany, tblUserMaster"


            ds = New DataSet

            reportdaStudent = New OleDbDataAdapter(strQuery, conSoft)
            ' OleDb binds "?" markers by position, so the parameter name is only a label; there is
            ' one marker and one value.
            reportdaStudent.SelectCommand.Parameters.AddWithValue("@InvNo", txtInvNo.Text)
            reportdaStudent.Fill(ds, "QrySalesDetailsNew")
            reportdaStudent.Dispose()

            Dim reportdaStudent1 As New OleDbDataAdapter(strQuery1, conSoft)
            reportdaStudent1.SelectCommand.Parameters.AddWithValue("@InvNo", txtInvNo.Text)
            ' Each table name given to Fill must match the name the report reads, or that part of
            ' the report stays empty.
            reportdaStudent1.Fill(ds, "QrySalesMasterNew")
            reportdaStudent1.Dispose()

            Dim reportdaStudent2 As New OleDbDataAdapter(strQuery2, conSoft)
            reportdaStudent2.Fill(ds, "QryCompanyNew")
            reportdaStudent2.Dispose()

            Dim reportdaStudent3 As New OleDbDataAdapter(strQuery3, conSoft)
            reportdaStudent3.Fill(ds, "QryUserNew")
            reportdaStudent3.Dispose()

            ds.Dispose()

            ' The whole DataSet is handed over, so the report can find all four tables by name.
            rptSales.Database.Tables(0).SetDataSource(ds)

            fnewr.CRV1.ReportSource = rptSales


            ' Print is set to 'Y' before the report is shown, which takes the invoice off the
            ' pending print list (Print='N'). ExecuteNonQuery needs conSoft to be open.
            strQuery = "update tblSalesMaster set Print='Y' where InvNo=? "
            dbSqlCommand = New OleDbCommand
            dbSqlCommand.Connection = conSoft
            dbSqlCommand.CommandText = strQuery
            dbSqlCommand.CommandType = CommandType.Text
            dbSqlCommand.Parameters.AddWithValue("@InvNo", txtInvNo.Text)
            dbSqlCommand.ExecuteNonQuery()

            fnewr.CRV1.RefreshReport()
            fnewr.Show()

            ' The print is sent after the viewer window has been shown and refreshed.
            fnewr.CRV1.PrintReport()


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub


    '*****The screen's buttons, keys and lists************
    Private Sub frmUse_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Invoice dates are held to the financial year chosen in MDIForm. MaxDate is set first
            ' so that MinDate never passes it while the two are being set.
            DtpDate.MaxDate = MDIForm.dtpFYear2.Value
            DtpDate.MinDate = MDIForm.dtpFYear1.Value
            ' The kind of document defaults to "Invoice" the first time the form opens, and keeps
            ' the last kind after that.
            If DetailsFromSales = "" Then DetailsFromSales = "Invoice"
            cboDetailsFrom.Text = DetailsFromSales
            EntryMode(False)
            ' The combo flags start false, so SelectedIndexChanged raised while invoices load runs
            ' no lookup until the user focuses the combo.
            FlagcomboAccount = False
            FlagcomboProduct = False
            flagGridClick = False
            lblMsg.Text = ""
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Starts a new invoice: takes the next number, shows it, and turns on entry for a new line.
    ''' </summary>
    Private Sub cmdNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNew.Click
        txtInvNo.Text = AutoCodeInvNo()
        ShowInvoice()
        flagSave = True
        flagGridClick = False
        EntryMode(True)
        ' Today's date is used only when it lies inside the financial year; otherwise the date
        ' already in DtpDate stays.
        If Today >= DtpDate.MinDate And Today <= DtpDate.MaxDate Then DtpDate.Value = Today
        lblMsg.Text = ""
        cboAccountName.Focus()
    End Sub
    Private Sub cmdAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAdd.Click
        flagSave = True
        flagGridClick = False
        ClearControlsSave()
        lblMsg.Text = ""
        cboProductName.Focus()
    End Sub
    ''' <summary>
    ''' After Modify, a click on a grid row loads that line for change instead of adding a new one.
    ''' </summary>
    Private Sub cmdModify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdModify.Click, cmdEdit.Click
        flagSave = False
        flagGridClick = True
        lblMsg.Text = ""
    End Sub
    'The line picked in the grid is loaded for a change (cmdOk) or a delete (cmdCancel).
    Private Sub gridDetails_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles gridDetails.Click, gridDetails.CurrentCellChanged
        ' Works only after Modify, Update or Cancel has set flagGridClick, and only when the grid
        ' has rows.
        If flagGridClick = True And gridDetails.CurrentRowIndex >= 0 And mytable.Rows.Count > 0 Then
            ' Column 0 of the grid holds the line's Sl, which SearchProductFromSales uses to find
            ' the line.
            Sl = gridDetails.Item(gridDetails.CurrentRowIndex, 0)
            SearchProductFromSales()
            CurrentQty()
            flagSave = False
        End If
    End Sub
    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        ' The first Cancel only arms grid selection. The next Cancel, after a line is picked,
        ' deletes it, refreshes the grid and writes the totals.
        If flagGridClick = False Then
            flagGridClick = True
            MsgBox("Please click on Grid and select ProductName for deleting")
        Else
            DeleteProduct()
            fillgrid()
            SubmitAll()
        End If
    End Sub
    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        Try
            If cboProductName.Text = "" Then
                MsgBox("Please enter Product Name.")
                cboProductName.Focus()
                Exit Sub
            End If
            If txtQty.Text = "" Then
                MsgBox("Please enter Qty.")
                txtQty.Focus()
                Exit Sub
            End If
            ' DuplicateQty is the stock this line may take; txtQty_GotFocus sets it. Quantity,
            ' free and replacement together must not exceed it unless NegativeSales is "Y". With
            ' stock 20 and 5 already on the line it is 25, so 8+2+0=10 passes.
            If NegativeSales <> "Y" And Val(txtQty.Text) + Val(txtFree.Text) + Val(txtRpl.Text) > DuplicateQty Then
                MsgBox("Stock is not available.")
                txtQty.Focus()
                Exit Sub
            End If
            ' The purchase rate is read from the chosen batch and replaces any PurRate left by an
            ' earlier product lookup.
            PurRate = SqlScalar("select PurchaseRate from tblStockMaster where BatchId=?", BatchId)
            ' A rate below the purchase rate is refused unless GoInLoss is "Y".
            If GoInLoss <> "Y" And Val(txtRate.Text) < Val(PurRate) Then
                MsgBox("This sale goes in loss.")
                txtRate.Focus()
                Exit Sub
            End If
            txtNull()
            ' Rate 50, qty 10 and 5% discount give SplDiscOn 500, SplDiscValue 25 and VatOn 475.
            ' At VAT 12.5, VatValue is 59.375; the amount shows "475.00", and a purchase rate of
            ' 40 gives Profit 475-400=75. Free and replacement quantities take no part in the
            ' amount.
            SplDiscOn = Val(txtRate.Text) * Val(txtQty.Text)
            SplDiscValue = Val(SplDiscOn) * Val(txtDisc.Text) / 100
            VatOn = Val(SplDiscOn) - Val(SplDiscValue)
            VatValue = Val(VatOn) * Val(cboVat.Text) / 100
            txtAmount.Text = Format(Val(VatOn), "0.00")
            Profit = Val(VatOn) - Val(PurRate) * Val(txtQty.Text)
            ' The line is saved, its batch's sold state updated and the invoice totals rewritten
            ' before the grid is refilled and the boxes cleared.
            Save()
            UpdateFullSale(BatchId)
            SubmitAll()
            fillgrid()
            ClearControlsSave()
            cboProductName.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Needs the SalesUpdate right "Y". It reopens entry with grid selection on, so existing lines
    ''' can be picked and changed.
    ''' </summary>
    Private Sub cmdUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdate.Click
        If SalesUpdate = "Y" Then
            EntryMode(True)
            flagSave = False
            flagGridClick = True
            cmdAdd.Focus()
        Else : MsgBox("Sorry! You have not right for open this product.", MsgBoxStyle.Critical)
        End If
    End Sub
    ''' <summary>
    ''' Closes the batch list and leaves entry mode; grid clicks stay able to load lines.
    ''' </summary>
    Private Sub cmdOut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOut.Click
        gridBatch.Visible = False
        EntryMode(False)
        flagGridClick = True
    End Sub
    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
    End Sub

    Private Sub cmdFirst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFirst.Click
        MoveFirst()
        ShowInvoice()
    End Sub
    Private Sub cmdLast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLast.Click
        MoveLast()
        ShowInvoice()
    End Sub
    ''' <summary>
    ''' Next and Previous share this handler and stay within the current kind of document. InvNo is
    ''' compared as text, which follows the numeric order because numbers are zero-padded: after
    ''' I00012 comes I00013.
    ''' </summary>
    Private Sub cmdNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNext.Click, cmdPrev.Click
        Dim no As String
        If sender Is cmdNext Then
            no = SqlScalar("Select min(InvNo) from tblSalesMaster where DetailsFrom=? and InvNo>?", DetailsFromSales, txtInvNo.Text)
        Else
            no = SqlScalar("Select max(InvNo) from tblSalesMaster where DetailsFrom=? and InvNo<?", DetailsFromSales, txtInvNo.Text)
        End If
        ' At either end the query finds nothing, so the number is kept and ShowInvoice reloads the
        ' same invoice.
        If no <> "" Then txtInvNo.Text = no
        ShowInvoice()
    End Sub
    'A number alone is taken as one of the current kind: "12" finds I00012 among invoices.
    Private Sub cmdSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSearch.Click
        If txtSearch.Text = "" Then
            MsgBox("Please enter Inv. No ")
            txtSearch.Focus()
            Exit Sub
        End If
        txtSearch.Text = UCase(txtSearch.Text)
        ' UCase runs before the test. CInt rounds, so "12.7" becomes I00013 among invoices, and
        ' the zero padding gives five digits.
        If IsNumeric(txtSearch.Text) Then txtSearch.Text = UCase(Mid(DetailsFromSales, 1, 1)) & Format(CInt(txtSearch.Text), "00000")
        txtInvNo.Text = txtSearch.Text
        ShowInvoice()
    End Sub
    Private Sub cmdLastInv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLastInv.Click
        ' Across all kinds the text maximum is taken, so the prefix letter decides first: between
        ' I00050 and S00003 this picks S00003.
        Dim no As String = SqlScalar("Select max(InvNo) from tblSalesMaster where AccountNo=?", txtAccountNo.Text)
        If no = "" Then
            MsgBox("Last Inv not found of this Account")
        Else
            txtInvNo.Text = no
            ShowInvoice()
        End If
    End Sub
    Private Sub cboUpdate_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboUpdate.GotFocus
        ' The list is refilled from the table on each focus, so numbers added since the last focus
        ' appear.
        FillCombo(cboUpdate, conSoft, "Select InvNo from tblSalesMaster order by InvNo", "InvNo", "")
        cboUpdate.DroppedDown = True
    End Sub
    Private Sub cboUpdate_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboUpdate.SelectedIndexChanged
        ' Ignores the index changes raised while the list has no DisplayMember set, and the change
        ' to no selection.
        If cboUpdate.SelectedIndex < 0 Or cboUpdate.DisplayMember = "" Then Exit Sub
        txtInvNo.Text = cboUpdate.Text
        ShowInvoice()
    End Sub
    Private Sub cboDetailsFrom_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboDetailsFrom.GotFocus
        cboDetailsFrom.DroppedDown = True
    End Sub
    Private Sub cboDetailsFrom_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboDetailsFrom.SelectedIndexChanged
        ' Switching the kind of document jumps to the last one of that kind.
        DetailsFromSales = cboDetailsFrom.Text
        MoveLast()
        ShowInvoice()
        lblMsg.Text = ""
    End Sub

    Private Sub cboAccountName_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboAccountName.GotFocus
        FillCombo(cboAccountName, conSoft, "Select AccountName from tblAccountMaster order by AccountName", "AccountName", "")
        FlagcomboAccount = True
        cboAccountName.DroppedDown = True
    End Sub
    ''' <summary>
    ''' LostFocus is handled too, so a typed name is looked up on leaving the box. The due date and
    ''' the current balance are then both refreshed.
    ''' </summary>
    Private Sub cboAccountName_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboAccountName.SelectedIndexChanged, cboAccountName.LostFocus
        If FlagcomboAccount = True Then
            SearchAccountName()
            CurrentBalance()
        End If
    End Sub
    Private Sub cboMode_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboMode.GotFocus
        ' A new invoice defaults to the CREDIT mode.
        If cboMode.Text = "" Then cboMode.Text = "CREDIT"
        cboMode.DroppedDown = True
    End Sub
    Private Sub cboSalesMan_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSalesMan.GotFocus
        FillCombo(cboSalesMan, conSoft, "select Name from tblGeneralMaster where GroupId='9' order by Name ", "Name", "")
        cboSalesMan.DroppedDown = True
    End Sub
    Private Sub cboSalesMan_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSalesMan.LostFocus, cboSalesMan.SelectedIndexChanged
        ' Uses the same GroupId filter as the list, so the name maps back to its Id; a name not in
        ' the list gives no Id.
        SalesManId = SqlScalar("select Id from tblGeneralMaster where GroupId='9' and Name=?", cboSalesMan.Text)
    End Sub
    Private Sub cboProductName_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboProductName.GotFocus
        FillCombo(cboProductName, conSoft, "Select ProductName from tblProductMaster order by ProductName", "ProductName", "")
        ' The flag is raised after the first fill, so cboProductName_SelectedIndexChanged reacts
        ' only once the list is in use.
        FlagcomboProduct = True
        cboProductName.DroppedDown = True
    End Sub
    Private Sub cboProductName_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboProductName.LostFocus
        ' Runs on every exit from the box, whatever was chosen or typed, and refreshes the stock
        ' shown.
        SearchProductFromProductMaster()
        CurrentQty()
    End Sub

    'Enter empty shows the product's batches still in stock; a batch number typed is looked up.
    Private Sub txtBatchNo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtBatchNo.KeyDown
        If e.KeyCode <> Keys.Enter Then Exit Sub
        If txtBatchNo.Text = "" Then
            ' Only unsold batches (FullSale='N') of the current ProductId are listed, oldest
            ' BatchId first.
            ShowRegister(gridBatch, "select BatchNo,Exp,Mrp,PTD,BatchId from tblStockMaster where FullSale='N' and ProductId=? order by BatchId", ProductId)
            ' While the list is open, Esc presses cmdVisible and so takes the highlighted batch.
            Me.CancelButton = cmdVisible
            cmdVisible.Visible = True
            cmdVisible.BringToFront()
            gridBatch.Focus()
        Else
            ' A typed batch number is matched whether it is sold out or not. When nothing matches,
            ' the fields stay as they are and focus does not move.
            Dim dt As DataTable = SqlTable("select BatchNo,Exp,Mrp,PTD,BatchId from tblStockMaster where ProductId=? and BatchNo=?", ProductId, txtBatchNo.Text)
            If dt.Rows.Count > 0 Then
                LoadBatch(dt.Rows(0))
                txtMrp.Focus()
            End If
        End If
    End Sub
    Private Sub gridBatch_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles gridBatch.CurrentCellChanged
        Dim dt As DataTable = gridBatch.DataSource
        ' The index check stops a move past the last row, or to no row, from reading outside the
        ' table.
        If gridBatch.CurrentRowIndex >= 0 AndAlso gridBatch.CurrentRowIndex < dt.Rows.Count Then LoadBatch(dt.Rows(gridBatch.CurrentRowIndex))
    End Sub
    'A click on a batch, Enter or Visible takes the batch and closes the list.
    Private Sub cmdVisible_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVisible.Click, gridBatch.Click
        gridBatch_CurrentCellChanged(Me, e)
        gridBatch.Visible = False
        cmdVisible.Visible = False
        ' Esc goes back to closing the form once the batch list is gone.
        Me.CancelButton = cmdExit
        txtRate.Focus()
    End Sub
    Private Sub gridBatch_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles gridBatch.KeyDown
        If e.KeyCode = Keys.Enter Then cmdVisible_Click(Me, e)
    End Sub
    'Quantity: the stock it may take, and the account's last rate for the product (LastRateAutoAccept).
    Private Sub txtQty_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtQty.GotFocus
        ' The line's own quantity is added back to the stock shown, so a line being changed can
        ' keep what it already took.
        DuplicateQty = Val(txtQty.Text) + Val(txtCurrQty.Text)
        ' The latest sale of this product to this account is the one with the highest Id. Without
        ' one, the last-sale panel stays hidden.
        Dim id As String = SqlScalar("select max(Id) from tblSalesDetails where AccountNo=? and ProductId=?", txtAccountNo.Text, ProductId)
        If id = "" Then Exit Sub
        ' Val turns the Id into a number for the unquoted SQL.
        loadindividualLastRate("select * from tblSalesDetails where Id=" & Val(id))
        GroupLastSale.Visible = True
        GroupLastSale.BringToFront()
        ' With LastRateAutoAccept "Y" the rate box is prefilled with that last sale's rate, which
        ' the user can still change.
        If LastRateAutoAccept = "Y" Then txtRate.Text = txtLSRate.Text
    End Sub
    'Numbers only (digits, Backspace, the point); Enter goes on, and from the quantity saves.
    Private Sub Number_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtMrp.KeyDown, txtRate.KeyDown, txtQty.KeyDown, txtFree.KeyDown, txtRpl.KeyDown, txtScheme1.KeyDown
        ' The test runs on KeyDown, and Number_KeyPress drops the character that follows. The
        ' point passes as the numpad Decimal or as an unshifted OemPeriod; Shift+OemPeriod does
        ' not.
        nonNumberEntered = (e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9) AndAlso (e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9) AndAlso e.KeyCode <> Keys.Back AndAlso e.KeyCode <> Keys.Decimal AndAlso (e.KeyCode <> Keys.OemPeriod OrElse e.Shift)
        If e.KeyCode <> Keys.Enter Then Exit Sub
        If sender Is txtMrp Then
            txtRate.Focus()
        ElseIf sender Is txtRate Then
            txtQty.Focus()
        Else
            ' Enter in Qty, Free, Rpl or Scheme1 saves the line as cmdOk does.
            cmdOk_Click(Me, e)
        End If
    End Sub
    Private Sub Number_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMrp.KeyPress, txtRate.KeyPress, txtQty.KeyPress, txtFree.KeyPress, txtRpl.KeyPress, txtScheme1.KeyPress
        ' Enter is not a number key either, so its character is dropped here after Number_KeyDown
        ' has handled it.
        If nonNumberEntered = True Then e.Handled = True
    End Sub
    'Enter moves to the next box; F10 to the kind of invoice.
    Private Sub Field_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtInvNo.KeyDown, DtpDate.KeyDown, cboAccountName.KeyDown, txtAddress1.KeyDown, cboMode.KeyDown, cboSalesMan.KeyDown, cboProductName.KeyDown, cboDetailsFrom.KeyDown, cboAccountName2.KeyDown, dtpTransferDate.KeyDown, txtLessCNAmount.KeyDown, cmdNew.KeyDown, cmdAdd.KeyDown
        ' F10 works from any of these fields and moves focus even when the key is not Enter.
        If e.KeyCode = Keys.F10 Then cboDetailsFrom.Focus()
        If e.KeyCode <> Keys.Enter Then Exit Sub
        If sender Is txtInvNo Then
            DtpDate.Focus()
        ElseIf sender Is DtpDate Then
            cboAccountName.Focus()
        ElseIf sender Is cboAccountName Then
            txtAddress1.Focus()
        ElseIf sender Is txtAddress1 Then
            cboMode.Focus()
        ElseIf sender Is cboMode Then
            cboSalesMan.Focus()
        ElseIf sender Is cboSalesMan Then
            cboProductName.Focus()
        ElseIf sender Is cboProductName Then
            txtBatchNo.Focus()
        ElseIf sender Is cboDetailsFrom Then
            cmdNew.Focus()
        ElseIf sender Is cboAccountName2 Then
            dtpTransferDate.Focus()
        ElseIf sender Is dtpTransferDate Then
            cmdSure.Focus()
        ElseIf sender Is txtLessCNAmount And cmdOk.Enabled Then
            SubmitAll()
        End If
    End Sub

    'Registers and lists, in the register grid (Close) or the pending print grid (Exit).
    Private Sub cmdRegister_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRegister.Click, cmdTodayRegister.Click, cmdOutstanding.Click, cmdPendingPackSlip.Click, cmdPendPackSlipAllAccount.Click
        If sender Is cmdRegister Then
            ShowRegister(gridRegister, "select InvNo,Dated,InvMode,AccountName,ProfitAmount,PaybleAmount from tblSalesMaster where AccountNo=? order by InvNo", txtAccountNo.Text)
        ElseIf sender Is cmdTodayRegister Then
            ' The time part is stripped so the match against Dated finds today's invoices.
            ShowRegister(gridRegister, "select InvNo,Dated,InvMode,AccountName,ProfitAmount,PaybleAmount from tblSalesMaster where Dated=? order by InvNo", DtpDate.Value.Date)
        ElseIf sender Is cmdOutstanding Then
            ShowRegister(gridRegister, "select InvoiceNo,Dated,DueDate,DrAmount,CrAmount from tblDuesMaster where FullPaid='N' and AccountNo=? order by Dated", txtAccountNo.Text)
        ElseIf sender Is cmdPendingPackSlip Then
            ShowRegister(gridRegister, "select InvNo,Dated,AccountName,PaybleAmount from tblSalesMaster where DetailsFrom='Pack Slip' and AccountNo=? order by InvNo", txtAccountNo.Text)
        Else
            ' The Pack Slip register for all accounts, ordered by account name.
            ShowRegister(gridRegister, "select InvNo,Dated,AccountName,PaybleAmount from tblSalesMaster where DetailsFrom='Pack Slip' order by AccountName,InvNo")
        End If
        GroupBox6.Visible = True
        GroupBox6.BringToFront()
    End Sub
    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        gridRegister.Visible = False
        GroupBox6.Visible = False
    End Sub
    Private Sub cmdPendingPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPendingPrint.Click
        ' Lists the invoices not yet printed; PrintSalesReoprts sets Print to 'Y'.
        ShowRegister(gridPendingPrint, "select InvNo,Dated,AccountName,PaybleAmount from tblSalesMaster where Print='N' order by InvNo")
        cmdExitPrint.Visible = True
        cmdExitPrint.BringToFront()
    End Sub
    Private Sub cmdExitPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExitPrint.Click
        gridPendingPrint.Visible = False
        cmdExitPrint.Visible = False
    End Sub

    'Transfer: the invoice found by Search, or all pack slips of the account chosen, become one
    'invoice of the kind chosen.
    Private Sub cmdTransfer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTransfer.Click
        GroupTransfer.Visible = True
        GroupTransfer.BringToFront()
        ' Checking rdoInvoice runs rdoInvoice_CheckedChanged, so the transfer starts with the kind
        ' named on that button.
        rdoInvoice.Checked = True
        dtpTransferDate.Value = Today
        lblTransferMsg.Text = ""
        cboTransferMode2.Text = "CREDIT"
    End Sub
    Private Sub rdoInvoice_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoInvoice.CheckedChanged, rdoSales.CheckedChanged, rdoChallan.CheckedChanged, rdoNetSales.CheckedChanged
        ' When the text matches an item of cboDetailsFrom, setting it selects that item, and
        ' cboDetailsFrom_SelectedIndexChanged then sets DetailsFromSales. The transfer uses that
        ' kind for the new number.
        If CType(sender, RadioButton).Checked Then cboDetailsFrom.Text = CType(sender, RadioButton).Text
    End Sub
    Private Sub cboAccountName2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboAccountName2.GotFocus
        FillCombo(cboAccountName2, conSoft, "Select AccountName from tblAccountMaster order by AccountName", "AccountName", "")
        cboAccountName2.DroppedDown = True
    End Sub
    Private Sub cboAccountName2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboAccountName2.SelectedIndexChanged
        ' The chosen account is copied into the main box and its details loaded, which gives the
        ' account number the pack slip query uses.
        cboAccountName.Text = cboAccountName2.Text
        SearchAccountName()
    End Sub
    Private Sub cmdSure_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSure.Click
        Try
            ' The new number is taken before any check, in the kind chosen in the transfer panel.
            Dim no As String = AutoCodeInvNo()
            If cboAccountName2.Text = "" Then
                If txtSearch.Text = "" Then
                    MsgBox("Please search InvNo for Transfer.")
                    txtSearch.Focus()
                    Exit Sub
                End If
                ' With no account chosen, a single invoice is renumbered in place across master,
                ' lines and dues. Only dues rows marked 'Sales' follow the new number.
                SqlRun("update tblSalesMaster set DetailsFrom=?,InvNo=? where InvNo=?", DetailsFromSales, no, txtSearch.Text)
                SqlRun("update tblSalesDetails set DetailsFrom=?,InvNo=? where InvNo=?", DetailsFromSales, no, txtSearch.Text)
                SqlRun("update tblDuesMaster set InvoiceNo=? where DetailsFrom='Sales' and InvoiceNo=?", no, txtSearch.Text)
                txtInvNo.Text = no
                ShowInvoice()
            Else
                ' With an account chosen, all its pending pack slips are merged into one new
                ' invoice.
                Dim slips As DataTable = SqlTable("select InvNo from tblSalesMaster where DetailsFrom='Pack Slip' and AccountNo=? order by InvNo", txtAccountNo.Text)
                If slips.Rows.Count = 0 Then
                    MsgBox("Pending Pack Slip Not found of this Account.")
                    Exit Sub
                End If
                ' The slip numbers are joined as "P00003, P00007" and kept in PackSlipNo of the
                ' new invoice.
                Dim list As String = ""
                txtInvNo.Text = no
                For Each r As DataRow In slips.Rows
                    list = list & IIf(list = "", "", ", ") & r(0)
                    SqlRun("update tblSalesDetails set DetailsFrom=?,InvNo=?,Sl=Sl+? where InvNo=?", DetailsFromSales, no, Val(SqlScalar("select max(Sl) from tblSalesDetails where InvNo=?", no)), r(0))
                    ' The slip's master row is removed; the merged invoice gets its master row
                    ' from SubmitAll below.
                    SqlRun("delete from tblSalesMaster where InvNo=?", r(0))
                Next
                cboMode.Text = cboTransferMode2.Text
                ' The transfer date is used only when it lies inside the financial year.
                If dtpTransferDate.Value >= DtpDate.MinDate And dtpTransferDate.Value <= DtpDate.MaxDate Then DtpDate.Value = dtpTransferDate.Value
                SubmitAll()
                ' This runs after SubmitAll, so the master row for the new number exists when
                ' PackSlipNo is written.
                SqlRun("update tblSalesMaster set PackSlipNo=? where InvNo=?", list, no)
                fillgrid()
            End If
            lblTransferMsg.Text = "Transfer Successfully."
            GroupTransfer.Visible = False
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub cmdExitTransfer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExitTransfer.Click
        GroupTransfer.Visible = False
        lblTransferMsg.Text = ""
    End Sub

End Class
