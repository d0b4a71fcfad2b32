' A Windows form that lists sales invoices for a date range chosen in two pickers and totals them.
' cmdClick calls Fillgrid, which binds tblSRegister2 rows in the range to gridRegister and then
' calls TotalAmt to put the summed Total, VatAmt and NetAmt into three labels. fillRegister builds
' tblSRegister rows from tblFoodSales, one invoice at a time. It sets the InvNo field, then
' CurrentLedger fills the Total, VatAmt and NetAmt fields that the insert reads, so that order of
' calls matters. Print loads the same range into a DataSet for a report, shows it and prints it.
Imports System.Data.OleDb
Public Class frmDailySalesRegister
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This handler reloads only the grid and totals; fillRegister is not called from here.
    ''' </summary>
    Private Sub cmdClick_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClick.Click

        Fillgrid()

    End Sub

    ''' <summary>
    ''' Each of CurrentLedger's three queries overwrites this table with its result.
    ''' </summary>
    Dim mytable1 As DataTable

    Dim reportdaStudent As OleDbDataAdapter
    ''' <summary>
    ''' These String fields carry values between methods: fillRegister sets InvNo, and CurrentLedger
    ''' sets the three amounts, turning its Decimal sums into text.
    ''' </summary>
    Dim Total, VatAmt, NetAmt, InvNo, Shift As String
    Dim rowcounter As Integer

    Private Sub fillRegister()
        Try
            Dim Rowcount As Integer
            Dim I As Integer
            Dim DDated As String
            Dim Tableno As String
            mytable = Nothing
            ' The pickers' values, in MM/dd/yyyy form, go between # delimiters as date literals.
            strQuery = "Select InvNo,Dated,TableNo from tblFoodSales  where Dated >=  #" & DtpDate1.Value.ToString("MM\/dd\/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#   and Dated <=#  " & dtpDate2.Value.ToString("MM\/dd\/yyyy", System.Globalization.CultureInfo.InvariantCulture) & " # order by InvNo "
            mytable = getSQLResult(strQuery, False)
            Rowcount = mytable.Rows.Count
            ' When the range holds no invoices the loop body never runs, so nothing is inserted.
            For I = 0 To Rowcount - 1
                InvNo = mytable.Rows(I).Item(0).ToString
                DDated = mytable.Rows(I).Item(1).ToString
                Tableno = mytable.Rows(I).Item(2).ToString
                ' InvNo goes into the SQL without quotes, so both the count query and the insert
                ' treat it as a number.
                If InvNo <> "" Then
                    If Not isidexist("select count(InvNo) from tblSRegister where InvNo = " & InvNo & " ") Then
                        ' The date read back as text goes through CDate and is stored as day,
                        ' abbreviated month and four-digit year. That text does not depend on the
                        ' MM/dd order used in the # literals.
                        DDated = Format(CDate(DDated), "dd-MMM-yyyy")
                        ' The call matters for its side effect: it refreshes the amount fields for
                        ' the current InvNo. It returns Nothing only after catching an exception,
                        ' so an invoice whose sums fail is not inserted.
                        If CurrentLedger() IsNot Nothing Then
                            strQuery = "Insert into tblSRegister(InvNo, Dated, TableNo,Total,VatAmt,NetAmt) values(" & InvNo & ",'" & DDated & "','" & Tableno & "','" & Total & "','" & VatAmt & "','" & NetAmt & "')"
                            getSQLResult(strQuery, False)
                        End If
                    End If
                End If

            Next
        Catch ex As Exception
            ' An exception ends the whole loop, but rows inserted before it remain in the table.
            MsgBox(ex.Message)

        End Try

    End Sub


    ''' <summary>
    ''' Each row value goes through CDec before summing, so 12.5 and 7.25 give 19.75.
    ''' </summary>
    Private Function CurrentLedger()
        ' Three queries each sum one tblFoodSales column for the invoice. Amount goes to Total,
        ' VatAmt to VatAmt, and the food-sales Total column to NetAmt. Unlike ToAmount, CDec
        ' throws on a blank cell, which sends control to the Catch.
        Try

            ' This query reads the InvNo field, so it must be set before this method runs.
            strQuery1 = "select Amount from tblFoodSales where InvNo =" & InvNo & ""
            mytable1 = getSQLResult(strQuery1, False)

            Dim n As Decimal = 0
            Dim totalSum As Decimal = 0
            For n = 0 To mytable1.Rows.Count - 1
                totalSum += CDec(mytable1.Rows(n)("Amount").ToString())
            Next

            ' With no matching rows the sum stays 0 and the field becomes the text "0".
            Total = totalSum

            '----------------------------------------------------------------------

            strQuery1 = "select VatAmt from tblFoodSales where InvNo =" & InvNo & ""
            mytable1 = getSQLResult(strQuery1, False)

            Dim d As Decimal = 0
            Dim vatSum As Decimal = 0
            For d = 0 To mytable1.Rows.Count - 1
                vatSum += CDec(mytable1.Rows(d)("VatAmt").ToString())
            Next

            VatAmt = vatSum

            '----------------------------------------------------------------------------

            strQuery1 = "select Total from tblFoodSales where InvNo =" & InvNo & ""
            mytable1 = getSQLResult(strQuery1, False)

            Dim t As Decimal = 0
            Dim netSum As Decimal = 0
            For t = 0 To mytable1.Rows.Count - 1
                netSum += CDec(mytable1.Rows(t)("Total").ToString())
            Next

            NetAmt = netSum



            ' The return value is the Total string, which is never Nothing on this path.
            Return Total
        Catch ex As Exception
            MsgBox(ex.Message)


        End Try

    End Function

    ''' <summary>
    ''' The six widths line up with the six selected columns, in the order they are selected.
    ''' </summary>
    Private Sub Fillgrid()
        Try
            Dim ColWidth() As Integer = New Integer() {80, 80, 60, 100, 100, 100}
            strQuery = "select InvNo,Dated, TableNo,Total,VatAmt,NetAmt from tblSRegister2 where Dated >=  #" & DtpDate1.Value.ToString("MM\/dd\/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#   and Dated <=#  " & dtpDate2.Value.ToString("MM\/dd\/yyyy", System.Globalization.CultureInfo.InvariantCulture) & " # order by InvNo "
            mytable = getSQLResult(strQuery, False)
            gridRegister.DataSource = mytable
            SetGridColWidth(mytable, gridRegister, ColWidth, "Jordan")
            gridRegister.ReadOnly = True
            ' TotalAmt reassigns mytable, but the grid keeps the table object it was already bound
            ' to.
            TotalAmt()
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' This local Total hides the field of the same name. Each sum is a Decimal, so 150.5 shows
    ''' as 150.50.
    ''' </summary>
    Private Sub TotalAmt()
        Try
            '--Total------------------------------------------------
            Dim I As Integer
            Dim Total As Decimal
            ' These queries use the pickers' values in MM/dd/yyyy form, as the grid query does.
            mytable = getSQLResult("select Total from tblSRegister2 where Dated >= # " & DtpDate1.Value.ToString("MM\/dd\/yyyy", System.Globalization.CultureInfo.InvariantCulture) & " #  and Dated <= # " & dtpDate2.Value.ToString("MM\/dd\/yyyy", System.Globalization.CultureInfo.InvariantCulture) & " # ", False)
            Total = 0
            For I = 0 To mytable.Rows.Count - 1
                ' ToAmount turns a blank cell into 0. For example, cells "10", "" and "2.5" give
                ' 12.50.
                Total = Total + ToAmount(mytable.Rows(I).Item("Total").ToString)
            Next
            lblTotal.Text = Format(CDec(Total), "0.00")
            '------Vat---------------------------------------
            mytable = getSQLResult("select VatAmt from tblSRegister2 where Dated >= # " & DtpDate1.Value.ToString("MM\/dd\/yyyy", System.Globalization.CultureInfo.InvariantCulture) & " #  and Dated <= # " & dtpDate2.Value.ToString("MM\/dd\/yyyy", System.Globalization.CultureInfo.InvariantCulture) & " # ", False)
            Total = 0
            For I = 0 To mytable.Rows.Count - 1
                Total = Total + ToAmount(mytable.Rows(I).Item("VatAmt").ToString)
            Next
            lblVatAmt.Text = Format(CDec(Total), "0.00")
            '--NetAmt------------------------------------------

            mytable = getSQLResult("select NetAmt from tblSRegister2 where Dated >= # " & DtpDate1.Value.ToString("MM\/dd\/yyyy", System.Globalization.CultureInfo.InvariantCulture) & " #  and Dated <= # " & dtpDate2.Value.ToString("MM\/dd\/yyyy", System.Globalization.CultureInfo.InvariantCulture) & " # ", False)
            Total = 0
            For I = 0 To mytable.Rows.Count - 1
                Total = Total + ToAmount(mytable.Rows(I).Item("NetAmt").ToString)
            Next
            lblNetAmt.Text = Format(CDec(Total), "0.00")

        Catch ex As Exception
            MsgBox(ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' An empty string gives 0; any other text goes through CDec and can throw if it is not
    ''' numeric.
    ''' </summary>
    Private Function ToAmount(ByVal value As String) As Decimal
        If value = "" Then Return 0
        Return CDec(value)
    End Function

    Private Sub frmDailySalesRegister_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The labels stay blank until the first Fillgrid fills them.
        lblTotal.Text = ""
        lblVatAmt.Text = ""
        lblNetAmt.Text = ""
        lblTotal.Text = ""
        ' Both pickers start at today, so the first query covers a single day.
        DtpDate1.Value = Today
        dtpDate2.Value = Today
    End Sub

    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
    End Sub

    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        Print()
    End Sub

    Private Sub Print()
        Try
            Dim objRpt As New CrySRegisterNew
            Dim conReg As New frmReport
            ' The FROM clause lists tblCompany and tblSRegister2 with no join condition. Each
            ' company row is therefore paired with every register row in the range.
            strQuery1 = "SELECT * fROM tblCompany, tblSRegister2  where Dated >=  #" & DtpDate1.Value.ToString("MM\/dd\/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#   and Dated <=#  " & dtpDate2.Value.ToString("MM\/dd\/yyyy", System.Globalization.CultureInfo.InvariantCulture) & " # order by InvNo "
            strQuery2 = "SELECT * FROM tblCompany"
            Dim STD As New DataSet

            reportdaStudent = New OleDbDataAdapter(strQuery1, conSoft)
            reportdaStudent.Fill(STD, "QrySRegister")
            reportdaStudent.Dispose()
            Dim reportdaStudent1 As New OleDbDataAdapter(strQuery2, conSoft)
            reportdaStudent1.Fill(STD, "QryCompany")
            reportdaStudent1.Dispose()

            STD.Dispose()
            ' Both named tables, QrySRegister and QryCompany, are passed to the report together.
            objRpt.Database.Tables(0).SetDataSource(STD)
            conReg.CRV1.ReportSource = objRpt
            conReg.CRV1.RefreshReport()
            ' The viewer is shown first, so the report appears on screen before PrintReport sends
            ' it to the printer.
            conReg.Show()
            conReg.CRV1.PrintReport()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
