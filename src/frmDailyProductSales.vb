' Builds and shows a one-day sales summary for each product, and can print it as a report.
' Pressing Go empties tblLedger and then checks every product name in tblFoodMaster. Each product
' with sales on the chosen date gets one tblLedger row holding its summed quantity and summed
' amount, and the grid then shows those rows. DailyProdSales and Total pass the current product
' and its two sums through the shared fields FName, TotQty and PaybleAmt. Printing reads tblLedger
' together with tblCompany and passes them to the report viewer.
Imports System.IO.StreamReader
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Public Class frmDailyProductSales
#Region "   Variable Declaration "
    ''' <summary>
    ''' FName is set by DailyProdSales before it calls Total, and Total writes TotQty and PaybleAmt
    ''' back for the insert that follows.
    ''' </summary>
    Dim strQuery, strQuery1, Address1, FName, TotQty As String
    Dim rowcounter As Integer
    Dim mytable, mytable2, mytable3 As DataTable
    Dim var As String
    Dim dbSqlCommand As OleDbCommand
    Dim flagInsert As Boolean = False
    Dim nonNumberEntered As Boolean = False
    Dim flagCrAmount As Boolean = False
    Dim flagDrAmount As Boolean = False
    Dim FlagcomboInvNo As Boolean = False
    Dim reportdaStudent As OleDbDataAdapter
    Dim FullPaid As String
    Dim DuplicateValue As String
    Dim Cr, Dr, AcGroup, DrAmt, CrAmt, AccountNo, AccountName, PaybleAmt, InvNo, Dated, DrAmount, CrAmount, NetPaybleAmount As String

#End Region

    ''' <summary>
    ''' The product list is reloaded from tblFoodMaster every time the combo gets focus, and then
    ''' its dropdown is opened.
    ''' </summary>
    Private Sub cboAcName_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboPName.GotFocus, cboPName.GotFocus
        Call FillCombo(cboPName, conSoft, "select FName from tblFoodMaster order by FName ", "FName", "")
        cboPName.DroppedDown = True
    End Sub

    ''' <summary>
    ''' tblLedger is emptied first so rows from an earlier date do not mix with the new ones, then
    ''' it is refilled and shown in the grid.
    ''' </summary>
    Private Sub cmdGo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGo.Click
        Call getSQLResult("Delete from tblLedger", False)
        Call DailyProdSales()
        Call FillProdSales()
    End Sub

    Private Sub DailyProdSales()
        Dim count, counter As Integer
        Try
            mytable2 = Nothing
            strQuery = "Select FName from tblFoodMaster "
            mytable2 = getSQLResult(strQuery, False)
            counter = mytable2.Rows.Count
            For count = 0 To counter - 1
                FName = mytable2.Rows(count).Item(0).ToString()
                ' Only products with at least one sale on the chosen date get a row. The date is
                ' taken from the picker value in MM/dd/yyyy form.
                If isidexist("select count(FName) from tblFoodSales where FName='" & Replace(FName, "'", "''") & "' and Dated= #" & DtpDate1.Value.ToString("MM\/dd\/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "# ") = True Then
                    ' Total reads FName and writes TotQty and PaybleAmt, which the insert below
                    ' uses.
                    Call Total()
                    strQuery = "Insert into tblLedger(AccountName, CurrBalance,PaybleAmount) values('" & Replace(FName, "'", "''") & "','" & TotQty & "','" & PaybleAmt & "')"
                    ' TotQty is Nothing only when Total caught an error, so that product gets no
                    ' ledger row instead of one with stale values.
                    If TotQty IsNot Nothing Then getSQLResult(strQuery, False)
                End If
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub FillProdSales()
        Dim mytable
        Dim strsql As String
        gridTransaction.DataSource = Nothing
        ' The aliases rename the ledger columns for display, and the widths 300, 150 and 150 are
        ' applied in that same column order.
        strsql = "Select AccountName as [ProductName],CurrBalance as [TotalSalesQty],PaybleAmount as [Amount] from tblLedger  order by AccountName"
        Dim c As Integer() = {300, 150, 150}
        mytable = New DataTable
        mytable = getSQLResult(strsql, False)
        gridTransaction.DataSource = mytable
        SetGridColWidth(mytable, gridTransaction, c, "Ralridex")
        gridTransaction.ReadOnly = True
        gridTransaction.Visible = True

    End Sub

    ''' <summary>
    ''' The quantity and amount sums come from two separate queries over the same product and date.
    ''' For example, two sales with Qty 2 and 3 and Total 40 and 60 give TotQty "5" and PaybleAmt
    ''' "100". The Decimal sums are converted to the String fields.
    ''' </summary>
    Private Sub Total()
        Dim I, SumTotal As Decimal

        Try
            strQuery = "select Qty from tblFoodSales where FName ='" & Replace(FName, "'", "''") & "' and Dated =  #" & DtpDate1.Value.ToString("MM\/dd\/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#  "
            mytable = getSQLResult(strQuery, False)
            SumTotal = 0
            For I = 0 To mytable.Rows.Count - 1
                SumTotal = SumTotal + CDec(mytable.Rows(I)("Qty").ToString())
            Next
            TotQty = SumTotal
            strQuery = "select Total from tblFoodSales where FName ='" & Replace(FName, "'", "''") & "' and Dated =  #" & DtpDate1.Value.ToString("MM\/dd\/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#  "
            mytable = getSQLResult(strQuery, False)
            SumTotal = 0
            For I = 0 To mytable.Rows.Count - 1
                SumTotal = SumTotal + CDec(mytable.Rows(I)("Total").ToString())
            Next
            PaybleAmt = SumTotal
        Catch ex As Exception
            MsgBox(ex.Message)
            ' Clearing TotQty tells DailyProdSales to skip the insert. PaybleAmt is left as it
            ' was.
            TotQty = Nothing
        End Try
    End Sub

    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        Call PrintLedger()
    End Sub

    Private Sub PrintLedger()

        Try

            Dim rpt As New CryProdSales
            Dim myDataSet As DataSet
            Dim frr As New frmReport
            Dim reportdaCompany As OleDbDataAdapter

            ' Listing both tables with no join condition pairs every company row with every ledger
            ' row, so each ledger line also carries the company fields.
            strQuery = "SELECT * FROM tblCompany, tblLedger order by AccountName"
            strQuery1 = "SELECT * FROM tblCompany"
            myDataSet = New DataSet

            reportdaStudent = New OleDbDataAdapter(strQuery, conSoft)
            reportdaStudent.Fill(myDataSet, "QryLedger")
            reportdaStudent.Dispose()
            reportdaCompany = New OleDbDataAdapter(strQuery1, conSoft)
            reportdaCompany.Fill(myDataSet, "QryCompany")
            reportdaCompany.Dispose()
            myDataSet.Dispose()

            ' The dataset is bound to the report's first table, and the report is then shown in
            ' frmReport and sent to the printer.
            rpt.Database.Tables.Item(0).SetDataSource(myDataSet)
            frr.CRV1.ReportSource = rpt
            frr.CRV1.RefreshReport()
            frr.Show()
            frr.CRV1.PrintReport()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub frmDailyProductSales_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both pickers start at today's date, and only DtpDate1 is used by the queries in this
        ' form.
        DtpDate1.Value = Today
        dtpDate2.Value = Today
    End Sub
End Class
