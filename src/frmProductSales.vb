' A form for looking up sales of one food item over a date range. Choosing the item and pressing
' Go lists the matching rows from tblFoodSales in a read-only grid. Two further queries with the
' same filter then sum Qty and Amount into two link labels. The item list is reloaded from
' tblFoodMaster each time the combo box gets focus. A separate routine fills a ledger report and
' sends it to print.
Imports System.Data.OleDb
Imports System.Data.SqlDbType
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Public Class frmProductSales

    Private strQuery As String
    Private strQuery1 As String
    Private Address1 As String
    Private rowcounter As Integer
    Private mytable As DataTable
    Private mytable2 As DataTable
    Private mytable3 As DataTable
    Private var As String
    Private dbSqlCommand As OleDbCommand
    Private flagInsert As Boolean = False
    ''' <summary>
    ''' Reloads the item names on every focus so that items added elsewhere appear, then opens the
    ''' list at once.
    ''' </summary>
    Private Sub cboAcName_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboPName.GotFocus, cboPName.GotFocus
        Call FillCombo(cboPName, conSoft, "select FName from tblFoodMaster order by FName ", "FName", "")
        cboPName.DroppedDown = True
    End Sub
    
    Private Sub cmdGo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGo.Click
        Call FillProdSales()
    End Sub

    Private Sub FillProdSales()
        gridTransaction.DataSource = Nothing
        ' Single quotes in the item name are doubled so the name stays inside its string literal.
        ' The pickers' displayed text is placed between # marks as date literals, and both ends of
        ' the range are included.
        Dim strQuery As String = "Select InvNo,Dated,TableNo,Qty,Total from tblFoodSales where FName ='" & Replace(cboPName.Text, "'", "''") & "' and Dated >=  #" & DtpDate1.Text & "#   and Dated <=#  " & dtpDate2.Text & " #   order by InvNo"

        Dim ds As New DataTable
        ds = getSQLResult(strQuery, False)
        gridTransaction.DataSource = ds
        ' The five widths follow the five selected columns in order, from InvNo to Total.
        Dim arr() As Integer = {150, 120, 140, 140, 140}
        Call SetGridColWidth(ds, gridTransaction, arr, "Ralridex")
        gridTransaction.ReadOnly = True
        gridTransaction.Visible = True
        ' Total runs its own queries with the same item and dates, so the grid and the totals come
        ' from separate reads.
        Call Total()
        LnkPaybleAmount.Visible = True
        LnkPaidAmount.Visible = True
    End Sub

    Private nonNumberEntered As Boolean = False
    Private flagCrAmount As Boolean = False
    Private flagDrAmount As Boolean = False
    Private FlagcomboInvNo As Boolean = False

    Private reportdaStudent As OleDbDataAdapter
    Private FullPaid As String
    Private DuplicateValue As String

    ''' <summary>
    ''' Sums Qty into LnkPaybleAmount and Amount into LnkPaidAmount. For amounts 12.5 and 7 it shows
    ''' "19.50". With no matching rows, both sums stay 0. On an error, a label already set keeps its
    ''' new value and a message box shows the error.
    ''' </summary>
    Private Sub Total()
        Dim JJ As Decimal
        Dim i As Decimal
        Try
            strQuery = "select Qty from tblFoodSales where FName ='" & Replace(cboPName.Text, "'", "''") & "' and Dated >=  #" & DtpDate1.Text & "#   and Dated <=#  " & dtpDate2.Text & " # "
            mytable = getSQLResult(strQuery, False)
            i = 0
            For JJ = 0 To mytable.Rows.Count - 1
                i = i + CDec(mytable.Rows(Convert.ToInt32(JJ)).Item("Qty").ToString)
            Next
            LnkPaybleAmount.Text = i

            strQuery1 = "select Amount from tblFoodSales where FName ='" & Replace(cboPName.Text, "'", "''") & "' and Dated >=  #" & DtpDate1.Text & "#   and Dated <=#  " & dtpDate2.Text & " # "
            mytable = getSQLResult(strQuery1, False)
            i = 0
            For JJ = 0 To mytable.Rows.Count - 1
                i = i + CDec(mytable.Rows(Convert.ToInt32(JJ)).Item("Amount").ToString)
            Next
            LnkPaidAmount.Text = i
            ' Only the amount is formatted to two decimals. The quantity keeps the default decimal
            ' text.
            LnkPaidAmount.Text = Microsoft.VisualBasic.Format(CDec(LnkPaidAmount.Text), "0.00")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
        Me.Dispose()
    End Sub
    Private InvNo As String
    Private Dated As String
    Private DrAmount As String
    Private CrAmount As String
    Private NetPaybleAmount As String


    Private Cr As String
    Private Dr As String
    Private AcGroup As String
    Private DrAmt As String
    Private CrAmt As String
    Private AccountNo As String
    Private AccountName As String

    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
    End Sub

    Private Sub PrintLedger()
        Try
            Dim rpt As New CryLedger
            Dim oDs As DataSet
            Dim frmRep As New frmReport
            ' Listing two tables without a join pairs every company row with every ledger row.
            strQuery = "SELECT * FROM tblCompany, tblLedger order by Dated,InvNo"
            strQuery1 = "SELECT * FROM tblCompany"

            oDs = New DataSet

            reportdaStudent = New OleDbDataAdapter(strQuery, conSoft)
            reportdaStudent.Fill(oDs, "QryLedger")
            reportdaStudent.Dispose()

            Dim R2 As New OleDbDataAdapter(strQuery1, conSoft)
            R2.Fill(oDs, "QryCompany")
            R2.Dispose()

            oDs.Dispose()

            ' Both tables go in one DataSet, which is bound to the report's first table.
            rpt.Database.Tables(0).SetDataSource(oDs)
            frmRep.CRV1.ReportSource = rpt
            frmRep.CRV1.RefreshReport()

            frmRep.Show()
            frmRep.CRV1.PrintReport()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub frmProductSales_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both ends start at today, so Go with no date change shows only today's sales.
        DtpDate1.Value = Today
        dtpDate2.Value = Today
    End Sub
End Class
