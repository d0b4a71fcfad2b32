''' <summary>
''' Stock: each product's current quantity, counted over its batches in tblStockMaster the way
''' MDIForm's CurrentQtyBatchWise counts one batch: opening quantity plus credit-note Qty+Free,
''' plus purchase Qty+Free+Rpl unless the company is Retail (whose purchases already sit in the
''' batch's OpeningQty), less Use (sales) Qty+Free+Rpl and debit-note Qty+Free.
''' </summary>
Public Class FrmStock
    Const Batches As String = " where BatchId in (select BatchId from tblStockMaster where ProductId=?)"

    Private Sub FrmStock_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Fillgrid()
    End Sub

    ''' <summary>
    ''' Adds every value of every row the query returns for the product; Val makes an empty one 0.
    ''' </summary>
    Private Function SumOf(ByVal strSql As String, ByVal ProductId As String) As Decimal
        Dim dt As New DataTable
        Dim da As New OleDb.OleDbDataAdapter(strSql, conSoft)
        da.SelectCommand.Parameters.AddWithValue("?", ProductId)
        da.Fill(dt)
        da.Dispose()
        Dim Total As Decimal = 0
        For Each row As DataRow In dt.Rows
            For Each value As Object In row.ItemArray
                Total = Total + Val(value.ToString)
            Next
        Next
        Return Total
    End Function

    ''' <summary>
    ''' One row per product not deleted, in name order: ProductId, ProductName, Stock.
    ''' </summary>
    Private Function StockTable() As DataTable
        Dim dt As DataTable = getSQLResult("select ProductId,ProductName from tblProductMaster where DeleteMode='N' order by ProductName", False)
        dt.TableName = "QryStock"
        dt.Columns.Add("Stock", GetType(Decimal))
        For Each row As DataRow In dt.Rows
            Dim Id As String = row("ProductId").ToString
            Dim Qty As Decimal = SumOf("select OpeningQty from tblStockMaster where ProductId=?", Id) _
                + SumOf("select Qty,Free from tblCreditNoteDetails" & Batches, Id) _
                - SumOf("select Qty,Free,Rpl from tblSalesDetails" & Batches, Id) _
                - SumOf("select Qty,Free from tblDebitNoteDetails" & Batches, Id)
            If CompanyNature <> "Retail" Then
                Qty = Qty + SumOf("select Qty,Free,Rpl from tblPurchaseDetails" & Batches, Id)
            End If
            row("Stock") = Qty
        Next
        Return dt
    End Function

    Private Sub Fillgrid()
        Try
            mytable = StockTable()
            gridStock.DataSource = mytable
            ' Empty, the list takes no focus: Mono's DataGrid fails entering a grid without rows.
            gridStock.Enabled = mytable.Rows.Count > 0
            SetGridColWidth(mytable, gridStock, New Integer() {80, 300, 100}, "Jordan")
            gridStock.ReadOnly = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The stock goes to the report as table QryStock with the company as QryCompany, is shown,
    ''' then sent to the printer.
    ''' </summary>
    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        Try
            Dim objRpt As New CryStock
            Dim conReg As New frmReport
            Dim STD As New DataSet
            STD.Tables.Add(CType(gridStock.DataSource, DataTable).Copy())
            Dim reportdaStudent1 As New OleDb.OleDbDataAdapter("SELECT * FROM tblCompany", conSoft)
            reportdaStudent1.Fill(STD, "QryCompany")
            reportdaStudent1.Dispose()
            STD.Dispose()
            objRpt.Database.Tables(0).SetDataSource(STD)
            conReg.CRV1.ReportSource = objRpt
            conReg.CRV1.RefreshReport()
            conReg.Show()
            conReg.CRV1.PrintReport()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
