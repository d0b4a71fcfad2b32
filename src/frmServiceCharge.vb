' Lists fee-book entries whose date falls between two picked dates in a read-only grid, showing
' entry number, date, admission number, name and service charge, and puts the sum of those service
' charges in a link label. Pressing Go fills the grid first and then the total. Both build the
' same inclusive date range by placing the pickers' text inside # delimiters in the query. The
' shared helper getSQLResult runs each query and returns a DataTable.
Imports System.Data.OleDb

Public Class frmServiceCharge
    Inherits System.Windows.Forms.Form
    Dim strQuery As String
    Dim strQuery1 As String
    Dim strQuery2 As String
    Dim AcGroupId As String
    Dim rowcounter As Integer
    Dim mytable As DataTable
    Dim mytable1 As DataTable
    Dim mytable2 As DataTable
    Dim mytable3 As DataTable
    Dim var As String
    Dim PaidAmount As Decimal
    Dim TotalPaid As Decimal
    Dim reportdaStudent As OleDb.OleDbDataAdapter
    Dim dbSqlCommand As OleDbCommand
    Dim AccountNo As String
    Dim AccountName As String
    Dim InvNo As String
    Dim Dated As String
    Dim DueDate As String
    Dim PaybleAmount As String
    Dim AreaSl As String
    Dim CurrBalance As Integer
    Dim HeadId, Head As Object
    ''' <summary>
    ''' Clears the total label and sets both pickers to today, so pressing Go without changes covers
    ''' only today's entries.
    ''' </summary>
    Private Sub frmServiceCharge_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        LnkPaybleAmount.Text = ""
        dtpDate1.Value = Today
        dtpDate2.Value = Today
        cmdGo.Focus()
    End Sub

    Private Sub Total()
        mytable = getSQLResult("Select Sum(ServiceCharge) from tblFeeBook where  Dated >=  #" & dtpDate1.Text & "#   and Dated <=#  " & dtpDate2.Text & " #  ", False)
        ' Val of the text turns a null sum (no rows in range) into 0, so the label shows 0.00; for
        ' example, charges of 150 and 75.5 show as 225.50.
        LnkPaybleAmount.Text = Format(CDec(Val(mytable.Rows(0).Item(0).ToString)), "0.00")
        LnkPaybleAmount.Visible = True
    End Sub
    Private Sub Fillgrid()
        Try


            Dim cols() As Integer
            strQuery1 = "Select EntryNo,Dated,AdmNo,Name,ServiceCharge from tblFeeBook where  Dated >=  #" & dtpDate1.Text & "#   and Dated <=#  " & dtpDate2.Text & " # "
            Dim tbl As New DataTable
            tbl = getSQLResult(strQuery1, False)
            GridLegder.DataSource = tbl
            ' Five widths, one per selected column in query order: the name gets 200, the service
            ' charge 150, and the other three 120 each.
            Dim colwid(4) As Integer
            colwid(0) = 120
            colwid(1) = 120
            colwid(2) = 120
            colwid(3) = 200
            colwid(4) = 150
            cols = colwid
            SetGridColWidth(tbl, GridLegder, cols, "Kiran")
            GridLegder.ReadOnly = True
        Catch exp As Exception
            MsgBox(exp.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Fills one dataset with the ledger sorted by account name and with the company table, sets it
    ''' as the source of the report's first table, then shows the report form and sends the report
    ''' to print.
    ''' </summary>
    Private Sub Print()

        Try
            Dim myReport As New CryExpanceDetails
            Dim MyForm As New frmReport
            strQuery = "Select * from tblLedger order by AccountName"
            strQuery2 = "SELECT * FROM tblCompany"
            Dim mydataset As New DataSet
            reportdaStudent = New OleDb.OleDbDataAdapter(strQuery, conSoft)
            reportdaStudent.Fill(mydataset, "QryOutstanding")
            reportdaStudent.Dispose()

            Dim daQry As New OleDb.OleDbDataAdapter(strQuery2, conSoft)
            daQry.Fill(mydataset, "QryCompanyNew")
            daQry.Dispose()
            mydataset.Dispose()
            myReport.Database.Tables(0).SetDataSource(mydataset)
            MyForm.CRV1.ReportSource = myReport
            MyForm.CRV1.RefreshReport()
            MyForm.Show()
            MyForm.CRV1.PrintReport()
        Catch exp As Exception
            MsgBox(exp.Message)
        End Try
    End Sub

    Private Sub cmdGo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGo.Click
        Fillgrid()
        Total()
    End Sub

    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        MsgBox("Not available.")
    End Sub

    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
        Me.Dispose()
    End Sub

End Class
