Option Explicit On
Imports System.Data.OleDb
Imports System.Data
Public Class frmBookStock
    Dim rowcounter As Integer
    Dim var As String
    Dim dbSqlCommand As OleDbCommand
    Dim flagInsert As Boolean = False
    Dim FullPaid As String
    Dim DuplicateValue As Decimal
    Dim Id As String
    Dim GroupId As String
    Dim nonNumberEntered As Boolean = False
    ''' <summary>
    ''' SQL fragment that Print appends to the circulation query; the radio-button handlers replace
    ''' it, and its starting value matches the pending filter.
    ''' </summary>
    Dim where As String = " and Received ='N' "
    Private Sub cmdExit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Counts the books marked available and shows the count in Items, using the shared strQuery
    ''' and mytable.
    ''' </summary>
    Private Sub CountItem()
        Try
            strQuery = "select count(*) from tblBookMaster  where Available='Y' "
            mytable = getSQLResult(strQuery, False)
            Items.Text = CStr(mytable.Rows(0)(0))
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Sums Cost over available books, keeping the running total as the text of lnkValue and
    ''' reading it back with Val on each row, so costs 100 and 100.5 accumulate to "200.5".
    ''' </summary>
    Private Sub Total()
        Try
            lnkValue.Text = ""
            strQuery = "select Cost from tblBookMaster  where Available='Y' "
            mytable = getSQLResult(strQuery, False)
            For i As Integer = 0 To mytable.Rows.Count - 1
                lnkValue.Text = Val(lnkValue.Text) + Val(mytable.Rows(i)(0))
            Next
            ' With no rows the text stays empty and Val reads it as zero, giving "0.00".
            ' Otherwise, for example, "200.5" becomes "200.50".
            lnkValue.Text = Format(CDec(Val(lnkValue.Text)), "0.00")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub Fillgrid()
        Dim TW() As Integer
        Try
            strQuery = "select AccessionNo,Tittle,Author1,AlmirahNo,Class,Subject,Cost from tblBookMaster  where Available='Y' order by AccessionNo"
            mytable = getSQLResult(strQuery, False)
            gridRegister.DataSource = mytable
            ' One width per selected column, in the order of the SELECT list, so adding or
            ' removing a column there means changing this array too.
            TW = New Integer() {80, 220, 100, 100, 70, 70, 70}
            SetGridColWidth(mytable, gridRegister, TW, "Robin")
            gridRegister.ReadOnly = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The grid, count and total stay empty until cmdSure is clicked; both dates start at today.
    ''' </summary>
    Private Sub frmBookStock_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Items.Text = ""
        lnkValue.Text = ""
        ' Setting Checked raises rdoPending_CheckedChanged, which sets where to the pending filter
        ' before any print.
        rdoPending.Checked = True
        DtpDate1.Value = Today
        dtpDate2.Value = Today
    End Sub

    ''' <summary>
    ''' Each click reruns all three queries, so the grid, the count and the total reflect the
    ''' current table.
    ''' </summary>
    Private Sub cmdSure_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSure.Click
        Fillgrid()
        CountItem()
        Total()
    End Sub

    Private Sub rdoIssue_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoIssue.CheckedChanged
        ' An empty fragment means the report covers all circulation rows in the date range,
        ' received or not.
        where = ""
    End Sub
    Private Sub rdoReceived_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoReceived.CheckedChanged
        where = " and Received = 'Y'"
    End Sub
    Private Sub rdoPending_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoPending.CheckedChanged
        where = " and Received = 'N'"
    End Sub

    Private reportdaStudent As OleDbDataAdapter
    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        Call Print()
    End Sub

    Private Sub Print()
        Try
            Dim myrpt As New CryCirculation
            Dim frmReport As New frmReport
            Dim daIssue As OleDbDataAdapter
            strQuery = "SELECT * FROM tblCompany"
            ' The two ? markers are positional OleDb parameters, bound in the order they are added
            ' below, so the start date must be added before the end date.
            strQuery1 = "SELECT * fROM tblCompany, tblBookCirculation  where  Dated >= ?   and Dated <= ? " & where & "   order by IssueNo"
            Dim myds As New DataSet
            reportdaStudent = New OleDbDataAdapter(strQuery, conSoft)
            reportdaStudent.Fill(myds, "QryCompany")
            reportdaStudent.Dispose()
            daIssue = New OleDbDataAdapter(strQuery1, conSoft)
            ' Date drops the time part, so both bounds fall at midnight of the chosen days.
            daIssue.SelectCommand.Parameters.AddWithValue("?", DtpDate1.Value.Date)
            daIssue.SelectCommand.Parameters.AddWithValue("?", dtpDate2.Value.Date)
            daIssue.Fill(myds, "QryIssue")
            daIssue.Dispose()
            myds.Dispose()
            ' The one dataset carries both QryCompany and QryIssue to the report's first table.
            myrpt.Database.Tables(0).SetDataSource(myds)
            frmReport.CRV1.ReportSource = myrpt
            frmReport.CRV1.RefreshReport()
            frmReport.Show()
            ' The report is shown first and then sent to the printer from the same viewer.
            frmReport.CRV1.PrintReport()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

End Class
