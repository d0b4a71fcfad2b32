''' <summary>
''' Builds a sales register for a date range by copying one summary row per invoice from a food
''' sales table into tblSRegister, then shows it in a grid with totals. Clicking a grid row toggles
''' its Shift flag between Y and N. The shift command copies every Y row into tblSRegister2 unless
''' that invoice is already there. The form-level fields Table, InvNo, Total, VatAmt and NetAmt
''' carry values between fillRegister and CurrentLedger, so CurrentLedger must run after both Table
''' and InvNo are set for the current invoice. Each grid refresh and total re-queries the table
''' instead of keeping cached sums.
''' </summary>
Public Class frmSRegister
    Dim mytable1 As DataTable
    Private reportdaStudent As OleDb.OleDbDataAdapter
    ''' <summary>
    ''' Shared scratch values: fillRegister sets Table and InvNo, CurrentLedger fills the three
    ''' amounts as two-decimal strings, and GridClick sets Shift.
    ''' </summary>
    Dim Total, VatAmt, NetAmt, Table, InvNo, Shift As String
    Dim rowcounter As Integer
    ''' <summary>
    ''' Set by fillShift so that cmdShift_Click can skip its success message after an error.
    ''' </summary>
    Dim shiftFailed As Boolean
    ''' <summary>
    ''' True only while GridClick rebinds the grid, so the CurrentCellChanged event that the rebind
    ''' raises does not toggle another row.
    ''' </summary>
    Dim inGridClick As Boolean
    Private Sub cmdClick_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClick.Click
        ' The whole register is cleared before rebuilding, so every earlier Shift mark is lost,
        ' including those on rows outside the chosen date range.
        getSQLResult("Delete from tblSRegister", False)
        fillRegister()
        Fillgrid()
    End Sub
    Private Sub fillRegister()
        Dim i, j As Integer
        Dim Dated As String
        Dim Tableno As String
        Try
            mytable = Nothing
            ' A CBOID text of "2" selects the second sales table, and any other value, including
            ' empty, falls back to tblFoodSales.
            If CBOID.Text = "2" Then
                Table = "tblFoodSales2"
            Else
                Table = "tblFoodSales"
            End If
            ' The dates go into the # date literals exactly as the pickers display them, so this
            ' filter depends on their text format, while TotalAmt uses a fixed MM/dd/yyyy format.
            strQuery = "Select InvNo,Dated,TableNo from " & Table & "  where Dated >=  #" & DtpDate1.Text & "#   and Dated <=#  " & dtpDate2.Text & " # order by InvNo "
            mytable = getSQLResult(strQuery, False)
            ' The sales table can hold several rows for one invoice. The existence check below
            ' inserts only the first of them, and CurrentLedger sums all of them.
            j = mytable.Rows.Count
            For i = 0 To j - 1
                InvNo = mytable.Rows(i)(0).ToString
                Dated = mytable.Rows(i)(1).ToString
                Tableno = mytable.Rows(i)(2).ToString
                If InvNo <> "" Then
                    ' InvNo is concatenated without quotes, so the query treats it as a number.
                    If isidexist("select count(InvNo) from tblSRegister where InvNo = " & InvNo & " ") = False Then
                        Dated = Format(CDate(Dated), "dd-MMM-yyyy")
                        ' Must come after Table and InvNo are set, because it writes the Total,
                        ' VatAmt and NetAmt values that the insert reads.
                        CurrentLedger()
                        strQuery = "Insert into tblSRegister(InvNo, Dated, TableNo,Total,VatAmt,NetAmt) values(?,?,?,?,?,?)"
                        ' The values bind to the ? marks by position, so their order must match
                        ' the column list.
                        ExecuteParameterized(strQuery, InvNo, Dated, Tableno, Total, VatAmt, NetAmt)
                    End If
                End If
            Next

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub fillShift()
        Dim i, j As Integer
        Dim Dated As String
        Dim Tableno As String
        Try
            shiftFailed = False

            ' Every run reads all marked rows, whatever the date range, and a row whose InvNo is
            ' already in tblSRegister2 is not copied again.
            mytable = getSQLResult("Select InvNo, Dated, TableNo,Total,VatAmt,NetAmt from tblSRegister  where Shift='Y' order by InvNo ", False)
            j = mytable.Rows.Count
            For i = 0 To j - 1
                InvNo = mytable.Rows(i)(0).ToString
                Dated = mytable.Rows(i)(1).ToString
                Tableno = mytable.Rows(i)(2).ToString
                Total = mytable.Rows(i)(3).ToString
                VatAmt = mytable.Rows(i)(4).ToString
                NetAmt = mytable.Rows(i)(5).ToString

                ' Because of this check, marking a row again and re-running the shift never
                ' duplicates an invoice in tblSRegister2.
                If isidexist("select count(InvNo) from tblSRegister2 where InvNo = " & InvNo & " ") = False Then
                    strQuery = "Insert into tblSRegister2(InvNo, Dated, TableNo,Total,VatAmt,NetAmt) values(?,?,?,?,?,?)"
                    ExecuteParameterized(strQuery, InvNo, Dated, Tableno, Total, VatAmt, NetAmt)
                End If
            Next

        Catch ex As Exception
            ' An exception ends the loop, and rows already inserted before it stay in
            ' tblSRegister2.
            shiftFailed = True
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Uses the adapter's SelectCommand only to get a command bound to conSoft. The connection is
    ''' opened for this call if it was closed and is left open if it already was.
    ''' </summary>
    Private Sub ExecuteParameterized(ByVal sql As String, ByVal ParamArray values() As Object)
        Using da As New OleDb.OleDbDataAdapter(sql, conSoft)
            Dim cmd As OleDb.OleDbCommand = da.SelectCommand
            For Each value As Object In values
                cmd.Parameters.AddWithValue("?", value)
            Next
            Dim wasClosed As Boolean = (cmd.Connection.State = ConnectionState.Closed)
            If wasClosed Then cmd.Connection.Open()
            Try
                cmd.ExecuteNonQuery()
            Finally
                If wasClosed Then cmd.Connection.Close()
            End Try
        End Using
    End Sub
    Private Sub GridClick()
        Dim n As Integer
        ' With an empty grid nothing is toggled, but the grid and the shifted total still refresh.
        If gridRegister.VisibleRowCount > 0 Then
            n = gridRegister.CurrentRowIndex
            rowcounter = n
            ' Grid column 1 holds InvNo because Fillgrid selects Shift first. An invoice currently
            ' marked N becomes Y, and any other state, including Y, becomes N.
            If isidexist("select count(InvNo) from tblSRegister where InvNo = " & gridRegister.Item(n, 1) & " and Shift='N' ") Then
                Shift = "Y"
            Else
                Shift = "N"

            End If
            ' The update applies to every register row carrying this InvNo.
            getSQLResult("Update tblSRegister set Shift='" & Shift & "' where InvNo =" & gridRegister.Item(n, 1) & " ", False)
            flagInsert = False
        End If
        inGridClick = True
        Fillgrid()
        inGridClick = False
        ShiftedAmt()
    End Sub
    ''' <summary>
    ''' Runs three queries over the current invoice's rows and sums Amount, VatAmt and Total. For
    ''' example, Amounts of 120 and 80.5 give Total "200.50", and an invoice with no rows gives
    ''' "0.00". On an error it shows the message, and any amount not yet recomputed keeps its
    ''' previous value.
    ''' </summary>
    Private Function CurrentLedger()
        Try
            strQuery1 = "select Amount from " & Table & " where InvNo =" & InvNo & ""
            mytable1 = getSQLResult(strQuery1, False)
            Dim sum As Decimal = 0
            Dim i As Decimal
            For i = 0 To mytable1.Rows.Count - 1 Step 1
                sum = sum + CDec(mytable1.Rows(i)("Amount").ToString())
            Next
            Total = Format(sum, "0.00")


            strQuery1 = "select VatAmt from " & Table & " where InvNo =" & InvNo & ""
            mytable1 = getSQLResult(strQuery1, False)
            sum = 0
            For i = 0 To mytable1.Rows.Count - 1 Step 1
                sum = sum + CDec(mytable1.Rows(i)("VatAmt").ToString())
            Next
            VatAmt = Format(sum, "0.00")


            strQuery1 = "select Total from " & Table & " where InvNo =" & InvNo & ""
            mytable1 = getSQLResult(strQuery1, False)
            sum = 0
            For i = 0 To mytable1.Rows.Count - 1 Step 1
                sum = sum + CDec(mytable1.Rows(i)("Total").ToString())
            Next
            NetAmt = Format(sum, "0.00")

            Return Total

        Catch ex As Exception
            MsgBox(ex.Message)

        End Try

    End Function
    Private Sub Fillgrid()
        Try
            strQuery = "select Shift,InvNo,Dated, TableNo,Total,VatAmt,NetAmt from tblSRegister where Dated >=  #" & DtpDate1.Text & "#   and Dated <=#  " & dtpDate2.Text & " # order by InvNo "
            mytable = getSQLResult(strQuery, False)
            gridRegister.DataSource = mytable
            ' The seven widths line up with the seven selected columns, in select order.
            Dim MyColWidth() As Integer = {40, 80, 80, 60, 100, 100, 100}
            SetGridColWidth(mytable, gridRegister, MyColWidth, "Arjun")
            gridRegister.ReadOnly = True
            ' These totals cover every register row in the date range, whether shifted or not.
            TotalAmt()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub TotalAmt()
        Try

            Dim i As Integer
            ' The invariant MM/dd/yyyy format makes the date literal read month-first regardless
            ' of the system culture.
            mytable = getSQLResult("select Total from tblSRegister where Dated >= # " & DtpDate1.Value.Date.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & " #  and Dated <= # " & dtpDate2.Value.Date.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & " # ", False)

            Dim sum As Decimal = 0
            For i = 0 To mytable.Rows.Count - 1 Step 1
                sum = sum + CDec(mytable.Rows(i)("Total").ToString)
            Next
            lblTotal.Text = Format(sum, "0.00")


            mytable = getSQLResult("select VatAmt from tblSRegister where Dated >= # " & DtpDate1.Value.Date.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & " #  and Dated <= # " & dtpDate2.Value.Date.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & " # ", False)
            sum = 0
            For i = 0 To mytable.Rows.Count - 1 Step 1
                sum = sum + CDec(mytable.Rows(i)("VatAmt").ToString)
            Next
            lblVatAmt.Text = Format(sum, "0.00")

            mytable = getSQLResult("select NetAmt from tblSRegister where Dated >= # " & DtpDate1.Value.Date.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & " #  and Dated <= # " & dtpDate2.Value.Date.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & " # ", False)
            sum = 0
            For i = 0 To mytable.Rows.Count - 1 Step 1
                sum = sum + CDec(mytable.Rows(i)("NetAmt").ToString)
            Next
            lblNetAmt.Text = Format(sum, "0.00")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Sums NetAmt only for Y rows in the date range. It is refreshed only from GridClick.
    ''' </summary>
    Private Sub ShiftedAmt()
        Try
            Dim i As Integer
            mytable = getSQLResult("select NetAmt from tblSRegister where Dated >= # " & DtpDate1.Value.Date.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & " #  and Dated <= # " & dtpDate2.Value.Date.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & " # and Shift='Y' ", False)
            Dim sum As Decimal = 0
            For i = 0 To mytable.Rows.Count - 1 Step 1
                sum = sum + CDec(mytable.Rows(i)("NetAmt").ToString)
            Next
            lblShiftedAmt.Text = Format(sum, "0.00")


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub frmSRegister_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        lblTotal.Text = ""
        lblVatAmt.Text = ""
        lblNetAmt.Text = ""
        lblTotal.Text = ""
        lblShiftedAmt.Text = ""
        ' Both pickers start at today, so a build without changing them covers a single day.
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
            Dim reportdoc As New CrySRegisterNew
            Dim fStocks As New frmReport
            Dim mysubdataset As DataSet
            Dim reportdaCompany As OleDb.OleDbDataAdapter
            ' Joining tblCompany with no condition pairs every register row with each company row.
            ' With one company row, this gives one row per register entry.
            strQuery1 = "SELECT * fROM tblCompany, tblSRegister  where Dated >=  #" & DtpDate1.Text & "#   and Dated <=#  " & dtpDate2.Text & " # order by InvNo "
            strQuery2 = "SELECT * FROM tblCompany"

            mysubdataset = New DataSet


            reportdaStudent = New OleDb.OleDbDataAdapter(strQuery1, conSoft)
            reportdaStudent.Fill(mysubdataset, "QrySRegister")
            reportdaStudent.Dispose()

            reportdaCompany = New OleDb.OleDbDataAdapter(strQuery2, conSoft)
            reportdaCompany.Fill(mysubdataset, "QryCompany")
            reportdaCompany.Dispose()

            mysubdataset.Dispose()

            ' The dataset holds both QrySRegister and QryCompany and is given to the report's
            ' first table.
            reportdoc.Database.Tables(0).SetDataSource(mysubdataset)
            fStocks.CRV1.ReportSource = reportdoc
            fStocks.CRV1.RefreshReport()
            fStocks.Show()
            fStocks.CRV1.PrintReport()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub gridRegister_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles gridRegister.Click
        GridClick()
    End Sub

    Private Sub gridRegister_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles gridRegister.CurrentCellChanged
        ' Skips while GridClick is rebinding and while a mouse button is down, since a click
        ' already runs GridClick through the Click event. Keyboard moves reach GridClick through
        ' here and toggle the row they land on.
        If inGridClick OrElse Control.MouseButtons <> System.Windows.Forms.MouseButtons.None Then Exit Sub
        GridClick()
    End Sub

    Private Sub cmdShift_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdShift.Click
        ' The default button is No, so pressing Enter declines the shift.
        Dim result = MessageBox.Show("Do you want to Shift the record ?", "Soft", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
        'Check which Button was clicked
        If (result = System.Windows.Forms.DialogResult.No) Then

        Else
            fillShift()
            ' The success message appears only when fillShift caught no exception.
            If Not shiftFailed Then MsgBox("Shift Successfully.")
        End If

    End Sub
End Class
