' Builds a day-by-day sales summary for a chosen date range and shows it on screen, with an option
' to print it. Clicking the button empties tblLedger, and TotalAmt writes one row per day that has
' sales, taken from the sales table selected by cboSeries. The grid is then bound to tblLedger,
' every row gets the period text, and Total sums the rows into the three labels. Print reads
' tblLedger back into a report and sends it to the printer, so Print reflects only the last
' summary built. The module-level mytable is reused by each query, so each call overwrites the
' previous result.
#Region "Imports"
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Data
Imports System.Data.OleDb
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System.Drawing

#End Region

Public Class frmDailySaleSummary

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    ''' <summary>
    ''' Adapter that fills the report data in Print.
    ''' </summary>
    Private reportdaStudent As OleDb.OleDbDataAdapter
    Private Sub cmdClick_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClick.Click
        Try
            Dim I1() As Integer
            Dim A2 As String

            lblAmount.Visible = False
            lblVat.Visible = False
            ' The ledger is cleared first so earlier runs leave no rows and the totals cover only
            ' this range.
            Call getSQLResult("Delete from tblLedger", False)

            Call TotalAmt()
            'Data Grid with labels
            mytable = getSQLResult("select InvNo,Dated,PaybleAmount as [Amount], PaidAmount as [VatAmt], DrAmount as [Total] " & _
            "from tblLedger order by Dated ", False)
            gridRegister.DataSource = mytable
            ' One width per column, in select order: 150 for InvNo and 100 for each of the other
            ' four.
            I1 = New Integer() {150, 100, 100, 100, 100}
            Call SetGridColWidth(mytable, gridRegister, I1, "Ralridex")
            gridRegister.ReadOnly = True
            'Adding account Name in Ledger
            A2 = "Period from " & DtpDate1.Text & " to " & dtpDate2.Text
            ' The same period text is written to every ledger row.
            Call getSQLResult("Update tblLedger set AccountName='" & A2 & "'", False)
            Call Total()
            lblAmount.Visible = True
            lblVat.Visible = True
            lblTotal.Visible = True

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Rethrows any error so the caller's handler shows the message.
    ''' </summary>
    Private Sub TotalAmt()
        Try
            Dim J As Decimal
            Dim D1 As Date, D2 As Date
            Dim K As String
            Dim K1 As Integer
            Dim M1 As Integer
            Dim M2 As String, M3 As String, M4 As String, M5 As String
            Dim I1 As Integer
            Dim D3, D4, D5 As Decimal
            D1 = DtpDate1.Value
            D2 = dtpDate2.Value
            ' M1 is the day count between the pickers, so the loop below runs M1 + 1 times: dates
            ' two days apart give M1 = 2 and three passes.
            M1 = DateDiff(DateInterval.Day, D1, D2)
            ' dtp1 starts one day before the range because each pass adds a day before it is used,
            ' so the first pass lands on DtpDate1.
            dtp1.Value = DateAdd(DateInterval.Day, -1, D1)


            For I1 = 0 To M1
                dtp1.Value = DateAdd(DateInterval.Day, 1, dtp1.Value)
                D1 = dtp1.Value

                ' Series "2" reads tblFoodSales2; any other text uses tblFoodSales.
                If cboSeries.Text = "2" Then
                    M2 = "tblFoodSales2"
                Else
                    M2 = "tblFoodSales"
                End If

                ' The date is written month-first between # marks as a date literal, matching only
                ' rows dated exactly on that day.
                mytable = getSQLResult("select Amount from " & M2 & _
                    " where Dated = # " & Format(dtp1.Value, "MM\/dd\/yyyy") & " # ", False)

                D3 = 0
                For J = 0 To mytable.Rows.Count - 1
                    D3 = D3 + CDec(mytable.Rows(J)("Amount").ToString)
                Next J
                K = Format(D3, "0.00")

                mytable = getSQLResult("select VatAmt from " & M2 & _
                  " where Dated = # " & Format(dtp1.Value, "MM\/dd\/yyyy") & " # ", False)

                D4 = 0
                For J = 0 To mytable.Rows.Count - 1
                    D4 = D4 + CDec(mytable.Rows(J)("VatAmt").ToString)
                Next J
                M4 = Format(D4, "0.00")

                mytable = getSQLResult("select Total from " & M2 & _
                  " where Dated = # " & Format(dtp1.Value, "MM\/dd\/yyyy") & " # ", False)

                D5 = 0
                For J = 0 To mytable.Rows.Count - 1
                    D5 = D5 + CDec(mytable.Rows(J)("Total").ToString)
                Next J

                M5 = Format(D5, "0.00")

                mytable = getSQLResult("select min(InvNo) from " & M2 & _
                " where Dated = # " & Format(dtp1.Value, "MM\/dd\/yyyy") & " # ", False)
                ' M3 becomes an invoice range such as "min-max" once the max query below appends
                ' to it.
                M3 = mytable.Rows(0).Item(0).ToString

                mytable = getSQLResult("select max(InvNo) from " & M2 & _
                " where Dated = # " & Format(dtp1.Value, "MM\/dd\/yyyy") & " # ", False)

                M3 = M3 & "-" & mytable.Rows(0).Item(0).ToString

                ' Days whose summed Total is zero jump past the insert, so they get no ledger row.
                If Val(M5) = "0.00" Then GoTo Line17

                Call getSQLResult("Insert into tblLedger( InvNo,Dated,PaybleAmount,PaidAmount,DrAmount) " & _
             "values('" & M3 & "','" & dtp1.Text & "','" & K & "','" & M4 & _
             "','" & M5 & "')", False)

Line17:
            Next I1

        Catch ex As Exception
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Sums each ledger column over all rows into its label; an empty ledger shows 0.00.
    ''' </summary>
    Private Sub Total()
        Dim I As Integer, K As Decimal

        Try

            mytable = getSQLResult("select PaybleAmount from tblLedger ", False)
            K = 0
            For I = 0 To mytable.Rows.Count - 1
                K = K + CDec(mytable.Rows(I)("PaybleAmount").ToString)
            Next I
            lblAmount.Text = Format(K, "0.00")

            mytable = getSQLResult("select PaidAmount from tblLedger ", False)
            K = 0
            For I = 0 To mytable.Rows.Count - 1
                K = K + CDec(mytable.Rows(I)("PaidAmount").ToString)
            Next I
            lblVat.Text = Format(K, "0.00")

            mytable = getSQLResult("select DrAmount from tblLedger ", False)
            K = 0
            For I = 0 To mytable.Rows.Count - 1
                K = K + CDec(mytable.Rows(I)("DrAmount").ToString)
            Next I
            lblTotal.Text = Format(K, "0.00")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub frmDailySaleSummary_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblVat.Text = ""
        lblAmount.Text = ""

        ' Both pickers default to today, so the first run covers a single day (M1 = 0, one pass).
        DtpDate1.Value = Today
        dtpDate2.Value = Today
    End Sub

    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
    End Sub

    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        Call Print()
    End Sub

    Private Sub Print()
        Try

            Dim objreportcls As New CryDaySummary
            Dim brepObjacts As DataSet
            Dim frmObj As New frmReport

            strQuery = "SELECT * from tblLedger order by Dated"

            brepObjacts = New DataSet

            reportdaStudent = New OleDb.OleDbDataAdapter(strQuery, conSoft)
            ' The table name "QryLedger" is the name the report's first table receives data under.
            reportdaStudent.Fill(brepObjacts, "QryLedger")
            reportdaStudent.Dispose()
            brepObjacts.Dispose()

            objreportcls.Database.Tables(0).SetDataSource(brepObjacts)

            frmObj.CRV1.ReportSource = objreportcls
            frmObj.CRV1.RefreshReport()
            frmObj.Show()
            ' The viewer is shown and the report is sent to the printer straight away.
            frmObj.CRV1.PrintReport()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub cboSeries_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSeries.GotFocus
        ' Opens the series list as soon as the box takes focus.
        cboSeries.DroppedDown = True
    End Sub
End Class
