' Builds a fee and expense ledger for a date range and shows, totals and prints it. Clicking
' cmdBalance empties tblLedger and then, in order, calls FillFee, Fillgrid and TotalPayable.
' FillFee adds one summed row per fee column of tblFeeBook. Fillgrid and TotalPayable then read
' those rows back. The form-level fields Head and PaybleAmount are shared scratch values that each
' insert step overwrites before it builds its SQL, and Print reads the same tblLedger rows into a
' Crystal report.
Imports CrystalDecisions.CrystalReports.Engine
Public Class frmFeeDetails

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

    Dim dbSqlCommand As OleDb.OleDbCommand
    Dim AccountNo As String
    Dim AccountName As String
    Dim InvNo As String
    Dim Dated As String
    Dim DueDate As String
    ''' <summary>
    ''' Holds the current head's sum as text, because it is concatenated into the quoted value of
    ''' each ledger INSERT.
    ''' </summary>
    Dim PaybleAmount As String
    Dim AreaSl As String
    Dim CurrBalance As Integer
    ''' <summary>
    ''' Set just before each INSERT and read only by that INSERT; HeadId is used only by
    ''' EmployeePay, which also fills AccountNo.
    ''' </summary>
    Dim HeadId As Object
    Dim Head As Object

    ''' <summary>
    ''' Setting both pickers to today makes the default range a single day. Hiding the total text
    ''' keeps it blank until a balance run fills it.
    ''' </summary>
    Private Sub frmFeeDetails_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LnkPaybleAmount.Text = ""
        dtpDate1.Value = Today
        dtpDate2.Value = Today
        cmdBalance.Focus()
    End Sub
    ''' <summary>
    ''' Repeats one pattern per fee column: select that column for the inclusive date range, sum it,
    ''' and insert a ledger row under a fixed heading. A row is inserted even when the range matches
    ''' nothing, with a payable amount of "0". So after a run, tblLedger has one row per block here,
    ''' in block order.
    ''' </summary>
    Private Sub FillFee()
        ' The picker text goes between Access-style # date delimiters, so the database must be
        ' able to read the pickers' display format as a date. Both bounds use <= and >=, so
        ' records dated on either end day count.
        strQuery1 = "select AdmForm from tblFeeBook where  Dated >=  #" & dtpDate1.Text & "#   and Dated <=#  " & dtpDate2.Text & " # "
        mytable1 = getSQLResult(strQuery1, False)
        Dim i As Decimal
        Dim Sum As Decimal = 0
        For i = 0 To mytable1.Rows.Count - 1
            ' Val reads an empty cell ("" here) as 0, as the fee book's own total does.
            Sum += Val(mytable1.Rows(i).Item("AdmForm").ToString)
        Next

        ' The decimal sum becomes text before it is inserted. For example, rows of 500 and 250.50
        ' give "750.5".
        PaybleAmount = Sum
        Head = "Admission Form / Prospectus"
        ' Head and PaybleAmount are pasted into the SQL text inside quotes, so a heading that
        ' contains an apostrophe would break the statement.
        strQuery = "Insert into tblLedger(AccountName, PaybleAmount) values('" & Head & "','" & PaybleAmount & "')"
        getSQLResult(strQuery, False)

        strQuery1 = "select AdmFee from tblFeeBook where  Dated >=  #" & dtpDate1.Text & "#   and Dated <=#  " & dtpDate2.Text & " # "
        mytable1 = getSQLResult(strQuery1, False)
        Dim j As Decimal
        Sum = 0
        For j = 0 To mytable1.Rows.Count - 1
            Sum += Val(mytable1.Rows(j).Item("AdmFee").ToString)
        Next

        PaybleAmount = Sum
        Head = "Admission Fee"
        strQuery = "Insert into tblLedger(AccountName, PaybleAmount) values('" & Head & "','" & PaybleAmount & "')"
        getSQLResult(strQuery, False)


        strQuery1 = "select Annual from tblFeeBook where  Dated >=  #" & dtpDate1.Text & "#   and Dated <=#  " & dtpDate2.Text & " # "
        mytable1 = getSQLResult(strQuery1, False)
        Dim k As Decimal
        Sum = 0
        For k = 0 To mytable1.Rows.Count - 1
            Sum += Val(mytable1.Rows(k).Item("Annual").ToString)
        Next

        PaybleAmount = Sum
        Head = "Annual Charge"
        strQuery = "Insert into tblLedger(AccountName, PaybleAmount) values('" & Head & "','" & PaybleAmount & "')"
        getSQLResult(strQuery, False)


        strQuery1 = "select Tution from tblFeeBook where  Dated >=  #" & dtpDate1.Text & "#   and Dated <=#  " & dtpDate2.Text & " # "
        mytable1 = getSQLResult(strQuery1, False)
        Dim l As Decimal
        Sum = 0
        For l = 0 To mytable1.Rows.Count - 1
            Sum += Val(mytable1.Rows(l).Item("Tution").ToString)
        Next
        PaybleAmount = Sum
        Head = "Tution Fee"
        strQuery = "Insert into tblLedger(AccountName, PaybleAmount) values('" & Head & "','" & PaybleAmount & "')"
        getSQLResult(strQuery, False)

        strQuery1 = "select Pupil from tblFeeBook where  Dated >=  #" & dtpDate1.Text & "#   and Dated <=#  " & dtpDate2.Text & " # "
        mytable1 = getSQLResult(strQuery1, False)
        Dim m As Decimal
        Sum = 0
        For m = 0 To mytable1.Rows.Count - 1
            Sum += Val(mytable1.Rows(m).Item("Pupil").ToString)
        Next
        PaybleAmount = Sum
        ' The ledger heading comes from Head, not from the column name. Here the Pupil column is
        ' listed as "Electricity", and later PoorBoys appears as "Sports" and Donation as
        ' "Security Money". Changing a heading therefore changes only the label, not the column
        ' that is summed.
        Head = "Electricity"
        strQuery = "Insert into tblLedger(AccountName, PaybleAmount) values('" & Head & "','" & PaybleAmount & "')"
        getSQLResult(strQuery, False)

        strQuery1 = "select PoorBoys from tblFeeBook where  Dated >=  #" & dtpDate1.Text & "#   and Dated <=#  " & dtpDate2.Text & " # "
        mytable1 = getSQLResult(strQuery1, False)
        Dim n As Decimal
        Sum = 0
        For n = 0 To mytable1.Rows.Count - 1
            Sum += Val(mytable1.Rows(n).Item("PoorBoys").ToString)
        Next
        PaybleAmount = Sum
        Head = "Sports"
        strQuery = "Insert into tblLedger(AccountName, PaybleAmount) values('" & Head & "','" & PaybleAmount & "')"
        getSQLResult(strQuery, False)


        strQuery1 = "select BookStationary from tblFeeBook where  Dated >=  #" & dtpDate1.Text & "#   and Dated <=#  " & dtpDate2.Text & " # "
        mytable1 = getSQLResult(strQuery1, False)
        Dim o As Decimal
        Sum = 0
        For o = 0 To mytable1.Rows.Count - 1
            Sum += Val(mytable1.Rows(o).Item("BookStationary").ToString)
        Next
        PaybleAmount = Sum
        Head = "Book Stationary"
        strQuery = "Insert into tblLedger(AccountName, PaybleAmount) values('" & Head & "','" & PaybleAmount & "')"
        getSQLResult(strQuery, False)


        strQuery1 = "select Bus from tblFeeBook where  Dated >=  #" & dtpDate1.Text & "#   and Dated <=#  " & dtpDate2.Text & " # "
        mytable1 = getSQLResult(strQuery1, False)
        Dim p As Decimal
        Sum = 0
        For p = 0 To mytable1.Rows.Count - 1
            Sum += Val(mytable1.Rows(p).Item("Bus").ToString)
        Next
        PaybleAmount = Sum
        Head = "Bus Fee"
        strQuery = "Insert into tblLedger(AccountName, PaybleAmount) values('" & Head & "','" & PaybleAmount & "')"
        getSQLResult(strQuery, False)


        strQuery1 = "select Donation from tblFeeBook where  Dated >=  #" & dtpDate1.Text & "#   and Dated <=#  " & dtpDate2.Text & " # "
        mytable1 = getSQLResult(strQuery1, False)
        Dim q As Decimal
        Sum = 0
        For q = 0 To mytable1.Rows.Count - 1
            Sum += Val(mytable1.Rows(q).Item("Donation").ToString)
        Next
        PaybleAmount = Sum
        Head = "Security Money"
        strQuery = "Insert into tblLedger(AccountName, PaybleAmount) values('" & Head & "','" & PaybleAmount & "')"
        getSQLResult(strQuery, False)


        strQuery1 = "select Health from tblFeeBook where  Dated >=  #" & dtpDate1.Text & "#   and Dated <=#  " & dtpDate2.Text & " # "
        mytable1 = getSQLResult(strQuery1, False)
        Dim r As Decimal
        Sum = 0
        For r = 0 To mytable1.Rows.Count - 1
            Sum += Val(mytable1.Rows(r).Item("Health").ToString)
        Next
        PaybleAmount = Sum
        Head = "Health Fund"
        strQuery = "Insert into tblLedger(AccountName, PaybleAmount) values('" & Head & "','" & PaybleAmount & "')"
        getSQLResult(strQuery, False)


        strQuery1 = "select Exam from tblFeeBook where  Dated >=  #" & dtpDate1.Text & "#   and Dated <=#  " & dtpDate2.Text & " # "
        mytable1 = getSQLResult(strQuery1, False)
        Dim s As Decimal
        Sum = 0
        For s = 0 To mytable1.Rows.Count - 1
            Sum += Val(mytable1.Rows(s).Item("Exam").ToString)
        Next
        PaybleAmount = Sum
        Head = "Examination Fee"
        strQuery = "Insert into tblLedger(AccountName, PaybleAmount) values('" & Head & "','" & PaybleAmount & "')"
        getSQLResult(strQuery, False)


        strQuery1 = "select Function from tblFeeBook where  Dated >=  #" & dtpDate1.Text & "#   and Dated <=#  " & dtpDate2.Text & " # "
        mytable1 = getSQLResult(strQuery1, False)
        Dim t As Decimal
        Sum = 0
        For t = 0 To mytable1.Rows.Count - 1
            Sum += Val(mytable1.Rows(t).Item("Function").ToString)
        Next
        PaybleAmount = Sum
        Head = "Function"
        strQuery = "Insert into tblLedger(AccountName, PaybleAmount) values('" & Head & "','" & PaybleAmount & "')"
        getSQLResult(strQuery, False)


        strQuery1 = "select Library from tblFeeBook where  Dated >=  #" & dtpDate1.Text & "#   and Dated <=#  " & dtpDate2.Text & " # "
        mytable1 = getSQLResult(strQuery1, False)
        Dim u As Decimal
        Sum = 0
        For u = 0 To mytable1.Rows.Count - 1
            Sum += Val(mytable1.Rows(u).Item("Library").ToString)
        Next
        PaybleAmount = Sum
        Head = "Library"
        strQuery = "Insert into tblLedger(AccountName, PaybleAmount) values('" & Head & "','" & PaybleAmount & "')"
        getSQLResult(strQuery, False)


        strQuery1 = "select Misc from tblFeeBook where  Dated >=  #" & dtpDate1.Text & "#   and Dated <=#  " & dtpDate2.Text & " # "
        mytable1 = getSQLResult(strQuery1, False)
        Dim v As Decimal
        Sum = 0
        For v = 0 To mytable1.Rows.Count - 1
            Sum += Val(mytable1.Rows(v).Item("Misc").ToString)
        Next
        PaybleAmount = Sum
        Head = "Miscellaneous"
        strQuery = "Insert into tblLedger(AccountName, PaybleAmount) values('" & Head & "','" & PaybleAmount & "')"
        getSQLResult(strQuery, False)


        strQuery1 = "select Computer from tblFeeBook where  Dated >=  #" & dtpDate1.Text & "#   and Dated <=#  " & dtpDate2.Text & " # "
        mytable1 = getSQLResult(strQuery1, False)
        Dim w As Decimal
        Sum = 0
        For w = 0 To mytable1.Rows.Count - 1
            Sum += Val(mytable1.Rows(w).Item("Computer").ToString)
        Next
        PaybleAmount = Sum
        Head = "Computer Charge"
        strQuery = "Insert into tblLedger(AccountName, PaybleAmount) values('" & Head & "','" & PaybleAmount & "')"
        getSQLResult(strQuery, False)


        ' The last block; adding a new fee head means adding another block like this one before
        ' End Sub, so its row is in tblLedger before Fillgrid and TotalPayable read it.
        strQuery1 = "select LateFine from tblFeeBook where  Dated >=  #" & dtpDate1.Text & "#   and Dated <=#  " & dtpDate2.Text & " # "
        mytable1 = getSQLResult(strQuery1, False)
        Dim x As Decimal
        Sum = 0
        For x = 0 To mytable1.Rows.Count - 1
            Sum += Val(mytable1.Rows(x).Item("LateFine").ToString)
        Next
        PaybleAmount = Sum
        Head = "LateFine"
        strQuery = "Insert into tblLedger(AccountName, PaybleAmount) values('" & Head & "','" & PaybleAmount & "')"
        getSQLResult(strQuery, False)

    End Sub
    ''' <summary>
    ''' Sums every tblPayment row with no date filter and records the sum under AccountNo "30". The
    ''' FillFee rows leave AccountNo unset.
    ''' </summary>
    Private Sub EmployeePay()

        strQuery1 = "select Amount from tblPayment "
        mytable1 = getSQLResult(strQuery1, False)
        Dim i As Decimal
        Dim Sum As Decimal = 0
        For i = 0 To mytable1.Rows.Count - 1
            ' CDec rejects an empty or non-numeric cell with an exception. FillFee's Val instead
            ' reads such a cell as 0.
            Sum += CDec(mytable1.Rows(i).Item("Amount").ToString)
        Next

        PaybleAmount = Sum
        Head = "Employee Payment"
        HeadId = "30"
        strQuery = "Insert into tblLedger(AccountNo,AccountName, PaybleAmount) values('" & HeadId & "','" & Head & "','" & PaybleAmount & "')"
        getSQLResult(strQuery, False)

    End Sub

    ''' <summary>
    ''' Adds up every PaybleAmount currently in tblLedger, so it reflects whatever the last FillFee
    ''' run inserted. An empty cell there would make CDec throw.
    ''' </summary>
    Private Sub TotalPayable()
        strQuery = "select PaybleAmount from tblLedger "
        mytable = getSQLResult(strQuery, False)
        Dim Sum As Decimal
        Dim i As Decimal
        For i = 0 To mytable.Rows.Count - 1
            Sum += CDec(mytable.Rows(i).Item("PaybleAmount").ToString)
        Next

        LnkPaybleAmount.Text = Sum
        ' The Decimal becomes label text and is then read back to format it with two decimals. For
        ' example, a sum of 750.5 shows as "750.50", and an empty ledger shows "0.00".
        LnkPaybleAmount.Text = Format(CDec(LnkPaybleAmount.Text), "0.00")

        LnkPaybleAmount.Visible = True
    End Sub


    ''' <summary>
    ''' Binds the ledger to the grid, sorted by heading rather than in insert order, and shows any
    ''' query or binding error in a message box instead of letting it propagate.
    ''' </summary>
    Private Sub Fillgrid()
        Try
            ' The aliases set the grid's column captions to Head and Expance.
            strQuery1 = "Select AccountName as[Head],PaybleAmount as [Expance] from tblLedger order by AccountName "
            Dim str As New DataTable
            str = getSQLResult(strQuery1, False)
            GridLegder.DataSource = str

            ' One width per selected column, in select order: 400 for Head and 150 for Expance.
            Dim Widths() As Integer = {400, 150}
            SetGridColWidth(CType(str, DataTable), GridLegder, Widths, "Jordan")
            GridLegder.ReadOnly = True

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Loads all ledger rows and the company table into one DataSet under the table names the
    ''' report expects. It binds that DataSet to the report's first table, then shows the viewer and
    ''' sends the report to the printer. Any failure is reported in a message box.
    ''' </summary>
    Private Sub Print()
        Try

            Dim cry As CryExpanceDetails = New CryExpanceDetails
            Dim myfrm As frmReport = New frmReport

            strQuery = "Select * from tblLedger order by AccountName"
            strQuery2 = "SELECT * FROM tblCompany"


            Dim mydataset As New DataSet
            reportdaStudent = New OleDb.OleDbDataAdapter(strQuery, conSoft)
            ' "QryOutstanding" is the DataSet table name given to the ledger rows; the company
            ' rows go into "QryCompanyNew" below.
            reportdaStudent.Fill(mydataset, "QryOutstanding")
            reportdaStudent.Dispose()

            Dim daCompany As New System.Data.OleDb.OleDbDataAdapter(strQuery2, conSoft)
            daCompany.Fill(mydataset, "QryCompanyNew")
            daCompany.Dispose()
            mydataset.Dispose()

            cry.Database.Tables(0).SetDataSource(mydataset)

            myfrm.CRV1.ReportSource = cry
            myfrm.CRV1.RefreshReport()
            myfrm.Show()
            ' PrintReport runs after RefreshReport and Show, so the report already has its data
            ' loaded when printing starts.
            myfrm.CRV1.PrintReport()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The order matters. Deleting first keeps a repeat click from doubling every head. FillFee
    ''' must run before Fillgrid and TotalPayable, because both read the rows it inserts.
    ''' </summary>
    Private Sub cmdBalance_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBalance.Click
        getSQLResult("Delete from tblLedger", False)
        FillFee()
        Fillgrid()
        TotalPayable()

    End Sub

    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        Print()
    End Sub

    ''' <summary>
    ''' Dispose after Close also releases the form's resources.
    ''' </summary>
    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
        Me.Dispose()
    End Sub
End Class
