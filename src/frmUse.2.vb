Option Strict Off
Option Explicit On
Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine
Partial Public Class frmUse
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

#End Region
    Private Sub loadindividualLastRate(ByVal strsql As String)
        Try
            Dim ds1 As New DataSet
            Dim da11 As OleDbDataAdapter
            Dim dr1 As DataRow

            ds1.Clear()
            da11 = New OleDbDataAdapter(strsql, conSoft)
            da11.Fill(ds1, "tblSalesDetails") 'this will import the table from database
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
                ProductId = dr1("ProductId").ToString.ToString
                GroupId = dr1("GroupId").ToString.ToString
                CompanyId = dr1("CompanyId").ToString.ToString
                lblCompany.Text = dr1("Company").ToString.ToString
                RackNo = dr1("RackNo").ToString.ToString
                Cases = dr1("Cases").ToString.ToString
                Highlight = dr1("Highlight").ToString.ToString
                MinMarzine = dr1("MinMarzine").ToString.ToString
                If MinMarzine <> "" Then MinMarzine = Format(CDec(MinMarzine), "0.00")
                If DetailsFromSales = "Invoice" Then
                    cboVat.Text = dr1("InvVat").ToString.ToString
                Else
                    If DetailsFromSales = "Net Sales" Then
                        cboVat.Text = dr1("NetSalesVat").ToString.ToString
                    Else
                        cboVat.Text = dr1("SalesVat").ToString.ToString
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
    Private Sub SearchProductFromProductMaster2()
        Try

            strQuery = "select * from tblProductMaster where ProductName='" & cboProductName.Text & "' "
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

            strQuery = "select * from tblStockMaster where BatchId='" & BatchId & "' "
            loadindividualProduct(strQuery)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    Private Sub SearchProductFromProductMaster()
        Try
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

            strQuery = "select Mrp,PTD from tblStockMaster where BatchId='" & BatchId & "' "
            loadindividualProduct(strQuery)


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    Private Sub SearchProductFromSales()
        loadindividualSave("select * from tblSalesDetails where (InvNo= '" & txtInvNo.Text & "'and Sl=" & Sl & ") ")
        ModFunction.strQuery1 = "select * from tblProductMaster where Productid='" & ProductId & "' "
        loadindividualPurchaseRate(ModFunction.strQuery1)
    End Sub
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
                txtAddress1.Text = dr1("Address1").ToString.ToString
                BillingOn = dr1("BillingOn").ToString().ToString
                AreaId = dr1("StationId").ToString.ToString
                SalesManId = dr1("SalesManId").ToString.ToString
                cboSalesMan.Text = dr1("SalesMan").ToString.ToString
                CreditAllow = dr1("CreditAllow").ToString.ToString
                CashDisc = dr1("CashDisc").ToString.ToString
                CreditDisc = dr1("CreditDisc").ToString.ToString
                CreditLimit = dr1("CreditLimit").ToString.ToString
                CreditDays = dr1("CreditDays").ToString.ToString
                LockingDays = dr1("Lockingdays").ToString.ToString
                BillsForLocking = dr1("BillsForLocking").ToString.ToString
                txtTransport.Text = dr1("Transport").ToString.ToString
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
    Private Sub SearchAccountName()

        Try

            strQuery = "select * from tblAccountMaster where AccountName= '" & cboAccountName.Text & "'  "
            loadindividualAccountName(strQuery)

            Dim a As Integer
            If CreditDays <> "" Then
                a = CInt(CreditDays)
                dtpDueDate.Value = DateAdd(DateInterval.Day, a, DtpDate.Value)
            Else
                a = CInt("30")
                dtpDueDate.Value = DateAdd(DateInterval.Day, a, DtpDate.Value)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try

    End Sub
    Private Sub txtQty_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtQty.LostFocus

        GroupLastSale.Visible = False

    End Sub
    Private Sub cboProductName_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If FlagcomboProduct = True Then
            loadindividualProductId("select * from tblProductMaster where ProductName='" & cboProductName.Text & "' ")
            CurrentQty()
        Else

        End If

    End Sub
    Private Sub Delete()
        Try
            Dim reply As DialogResult

            reply = MessageBox.Show("Do you want to delete ?", "Soft", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If reply = DialogResult.No Then
                Exit Sub
            End If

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
            MoveLast()
            ClearControlsSubmit()

            cboAccountName.Text = ""
            fillgrid()
            ClearControlsSave()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    Private Sub CmdDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Delete()
    End Sub
    Private Sub cmdPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        lblMsg.Text = ""
        PrintSalesReoprtsDirect()
    End Sub
    Private Sub PrintSalesReoprts()

        Dim fnewr As frmReport
        Try
            Dim rptSales As CryWS1
            rptSales = New CryWS1
            fnewr = New frmReport

            Dim ds As DataSet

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
            reportdaStudent.SelectCommand.Parameters.AddWithValue("@InvNo", txtInvNo.Text)
            reportdaStudent.Fill(ds, "QrySalesDetailsNew")
            reportdaStudent.Dispose()

            Dim reportdaStudent1 As New OleDbDataAdapter(strQuery1, conSoft)
            reportdaStudent1.SelectCommand.Parameters.AddWithValue("@InvNo", txtInvNo.Text)
            reportdaStudent1.Fill(ds, "QrySalesMasterNew")
            reportdaStudent1.Dispose()

            Dim reportdaStudent2 As New OleDbDataAdapter(strQuery2, conSoft)
            reportdaStudent2.Fill(ds, "QryCompanyNew")
            reportdaStudent2.Dispose()

            Dim reportdaStudent3 As New OleDbDataAdapter(strQuery3, conSoft)
            reportdaStudent3.Fill(ds, "QryUserNew")
            reportdaStudent3.Dispose()

            ds.Dispose()

            rptSales.Database.Tables(0).SetDataSource(ds)

            fnewr.CRV1.ReportSource = rptSales


            strQuery = "update tblSalesMaster set Print='Y' where InvNo=? "
            dbSqlCommand = New OleDbCommand
            dbSqlCommand.Connection = conSoft
            dbSqlCommand.CommandText = strQuery
            dbSqlCommand.CommandType = CommandType.Text
            dbSqlCommand.Parameters.AddWithValue("@InvNo", txtInvNo.Text)
            dbSqlCommand.ExecuteNonQuery()

            fnewr.CRV1.RefreshReport()
            fnewr.Show()

            fnewr.CRV1.PrintReport()


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub


End Class
