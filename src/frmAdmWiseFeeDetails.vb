''' <summary>
''' Looks up a student by admission number, shows their details, then lists and totals their
''' fee-book entries and can print a fee report. Pressing Enter in the admission box normalises the
''' number and calls loadName, which fills the detail boxes or clears them. An empty name box
''' afterwards is read as "not registered". The balance button then runs Fillgrid and TotalPayable,
''' and the print button runs Print. All three filter tblFeeBook by whatever txtAdmNo holds at that
''' moment, and they reuse the form-level query strings and adapter fields.
''' </summary>
Public Class frmAdmWiseFeeDetails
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
    Dim PaidAmount As Decimal, TotalPaid As Decimal
    Dim reportdaStudent As OleDb.OleDbDataAdapter
    Dim dbSqlCommand As OleDb.OleDbCommand
    Dim AccountNo As String
    Dim AccountName As String
    Dim InvNo As String
    Dim Dated As String
    Dim DueDate As String
    Dim PaybleAmount As String
    Dim AreaSl As String
    Dim CurrBalance As Integer
    Dim HeadId
    Dim Head


    Private Sub frmAdmWiseFeeDetails_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' The payable label stays blank until a balance is worked out for the current student.
        LnkPaybleAmount.Text = ""
        txtAdmNo.Focus()
    End Sub

    ''' <summary>
    ''' Adds up every Amount in tblPayment, with no filter, and writes the sum as one new ledger row
    ''' under head id "30". Each value goes to text and back to Decimal as it is added, so calling
    ''' this twice inserts two ledger rows.
    ''' </summary>
    Private Sub EmployeePay()
        strQuery1 = "select Amount from tblPayment "
        mytable1 = getSQLResult(strQuery1, False)
        Dim i As Decimal
        Dim totalamount As Decimal
        totalamount = 0
        For i = 0 To mytable1.Rows.Count - 1
            totalamount = totalamount + mytable1.Rows(i).Item("Amount").ToString
        Next
        PaybleAmount = totalamount
        Head = "Employee Payment"
        HeadId = "30"
        strQuery = "Insert into tblLedger(AccountNo,AccountName, PaybleAmount) values('" & HeadId & "','" & Head & "','" & PaybleAmount & "')"
        Dim somevar As DataTable
        somevar = getSQLResult(strQuery, False)
    End Sub

    ''' <summary>
    ''' Adds the Total of every fee-book row for the admission number. For example, rows of 1200 and
    ''' 350.5 give 1550.5, shown as "1550.50". With no rows the label shows "0.00".
    ''' </summary>
    Private Sub TotalPayable()
        ' Apostrophes are doubled so the typed number stays inside the quoted SQL literal.
        strQuery = "select Total from tblFeeBook where AdmNo='" & txtAdmNo.Text.Replace("'", "''") & "' "
        mytable = getSQLResult(strQuery, False)
        Dim i As Decimal
        Dim totalamount As Decimal
        totalamount = 0
        For i = 0 To mytable.Rows.Count - 1
            totalamount = totalamount + CDec(mytable.Rows(i).Item("Total").ToString)
        Next
        LnkPaybleAmount.Text = totalamount
        ' The label text is parsed back to Decimal so it can be formatted with exactly two
        ' decimals.
        LnkPaybleAmount.Text = Format(CDec(LnkPaybleAmount.Text), "0.00")
        LnkPaybleAmount.Visible = True
    End Sub

    ''' <summary>
    ''' Binds the student's fee-book rows to the read-only grid. Any error is shown in a message
    ''' box, and the grid keeps its earlier contents.
    ''' </summary>
    Private Sub Fillgrid()
        Try
            strQuery1 = "Select EntryNo,Dated,Against,Total,AdmForm,AdmFee,Annual,Tution,Pupil,PoorBoys,BookStationary,Bus,Donation,Health,Exam,Function,Library,Misc,Computer,Previous,LateFine,Remarks from tblFeeBook where AdmNo='" & txtAdmNo.Text.Replace("'", "''") & "'"

            Dim somevar As Object = New DataTable
            somevar = getSQLResult(strQuery1, False)
            GridLegder.DataSource = somevar

            ' These widths follow the 22 selected columns by position: Against gets 400, Total 150
            ' and Remarks 200. Adding a column to the query needs a matching width here.
            Dim array() As Integer = {100, 100, 400, 150, 100, 100, 100, 100, 100, 100, 100, 100, 100, 100, 100, 100, 100, 100, 100, 100, 100, 200}
            SetGridColWidth(somevar, GridLegder, array, "Ralridex")
            GridLegder.ReadOnly = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Loads the whole ledger, sorted by account name, plus the company table into one data set.
    ''' The table names are set so the report can find them. The report is then shown and sent to
    ''' the printer.
    ''' </summary>
    Private Sub PrintOld()
        Try
            Dim MyCryReceived As New CryExpanceDetails
            Dim ds2 As DataSet
            Dim MyFrmReports As New frmReport

            strQuery = "Select * from tblLedger order by AccountName"
            strQuery2 = "SELECT * FROM tblCompany"

            ds2 = New DataSet

            reportdaStudent = New OleDb.OleDbDataAdapter(strQuery, conSoft)
            reportdaStudent.Fill(ds2, "QryOutstanding")
            reportdaStudent.Dispose()

            Dim reportdaCompany As New OleDb.OleDbDataAdapter(strQuery2, conSoft)
            reportdaCompany.Fill(ds2, "QryCompanyNew")
            reportdaCompany.Dispose()
            ds2.Dispose()

            MyCryReceived.Database.Tables(0).SetDataSource(ds2)
            MyFrmReports.CRV1.ReportSource = MyCryReceived
            MyFrmReports.CRV1.RefreshReport()
            MyFrmReports.Show()
            MyFrmReports.CRV1.PrintReport()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The grid is filled before the total, and both use the current box text. If the box is edited
    ''' after Enter, the listing changes but the name is not reloaded.
    ''' </summary>
    Private Sub cmdBalance_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBalance.Click
        Fillgrid()
        TotalPayable()
    End Sub

    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        Print()
    End Sub

    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Only the Enter key is handled; every other key falls through the empty Case Else.
    ''' </summary>
    Private Sub txtAdmNo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAdmNo.KeyDown
        Select Case e.KeyCode
            Case Windows.Forms.Keys.Enter
                If txtAdmNo.Text = "" Then
                    MsgBox("Please enter Admission No.")
                    Exit Sub
                End If

                ' A leading "a" or "A" means the number is already in full form and is used as
                ' typed.
                var = UCase(Mid(txtAdmNo.Text, 1, 1))
                If var = "A" Then
                    loadName("Select * from tblAdm where Id='" & txtAdmNo.Text.Replace("'", "''") & "'")
                Else
                    ' Input without the "A" prefix must be numeric, else it is reported as not
                    ' registered. It is padded to seven digits, so "42" becomes "A0000042".
                    Try
                        txtAdmNo.Text = "A" & Format(CInt(txtAdmNo.Text), "0000000")
                    Catch ex As Exception
                        MsgBox("This Admission No is not registered.")
                        Exit Sub
                    End Try
                    loadName("Select * from tblAdm where Id='" & txtAdmNo.Text & "'")
                End If

                ' loadName leaves the name empty for an unknown number and for a closed account. A
                ' closed account therefore also gets the "not registered" message after the
                ' "closed" one.
                If txtName.Text <> "" Then
                    cmdBalance.Focus()
                Else
                    MsgBox("This Admission No is not registered.")
                End If

            Case Else
        End Select
    End Sub

    ''' <summary>
    ''' Fills QryCompany with the company table and QryFee with company rows joined to the student's
    ''' fee rows. Because the join has no condition, each fee row repeats once per company row.
    ''' </summary>
    Private Sub Print()
        Try
            Dim MyCryFee As New CryAdmWiseFee
            Dim ds As DataSet
            Dim MyFrmReports As New frmReport

            strQuery = "SELECT * FROM tblCompany"
            strQuery1 = "SELECT * fROM tblCompany, tblFeeBook  where  AdmNo='" & txtAdmNo.Text.Replace("'", "''") & "'"

            ds = New DataSet

            reportdaStudent = New OleDb.OleDbDataAdapter(strQuery, conSoft)
            reportdaStudent.Fill(ds, "QryCompany")
            reportdaStudent.Dispose()

            Dim reportdaCompany As New OleDb.OleDbDataAdapter(strQuery1, conSoft)
            reportdaCompany.Fill(ds, "QryFee")
            reportdaCompany.Dispose()
            ds.Dispose()

            MyCryFee.Database.Tables(0).SetDataSource(ds)
            MyFrmReports.CRV1.ReportSource = MyCryFee
            MyFrmReports.CRV1.RefreshReport()
            MyFrmReports.Show()
            ' The viewer is shown and the report goes straight to the default printer without a
            ' dialog.
            MyFrmReports.CRV1.PrintReport()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Reads only the first matching row. A Continuee value of "N" clears all five detail boxes and
    ''' stops. Any other value, including an empty one, loads the candidate's name, father, class,
    ''' section and roll number. With no match the boxes are cleared. Errors from the query are
    ''' shown using Err.Description.
    ''' </summary>
    Private Sub loadName(ByVal strsql As String)
        Dim record As String

        Try

            Dim adp As OleDb.OleDbDataAdapter
            Dim drw As DataRow

            Dim dsData As New DataSet
            dsData.Clear()
            adp = New OleDb.OleDbDataAdapter(strsql, conSoft)
            adp.Fill(dsData, "tblAdm")

            If dsData.Tables("tblAdm").Rows.Count > 0 Then

                drw = dsData.Tables("tblAdm").Rows(0)

                record = drw.Item("Continuee").ToString
                If record = "N" Then
                    MsgBox("A/c of This Candidate has been closed.")
                    txtName.Text = ""
                    txtFather.Text = ""
                    txtClass.Text = ""
                    txtSection.Text = ""
                    txtRoll.Text = ""
                    Exit Sub
                End If
                txtName.Text = drw.Item("Candidate").ToString
                txtFather.Text = drw.Item("Father").ToString
                txtClass.Text = drw.Item("Class").ToString
                txtSection.Text = drw.Item("Section1").ToString
                txtRoll.Text = drw.Item("RollNo").ToString

                adp.Dispose()
                dsData.Dispose()

            Else
                record = ""
                txtName.Text = ""
                txtFather.Text = ""
                txtClass.Text = ""
                txtSection.Text = ""
                txtRoll.Text = ""


            End If

        Catch
            MsgBox(Err.Description)
        End Try

    End Sub

    Private Sub txtAdmNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAdmNo.TextChanged

    End Sub
End Class
