''' <summary>
''' Rebuilds the tblMaxUse table as a usage ranking and shows it in a grid, newest results replacing
''' old ones each run. In title mode each book title is scored by how many circulation records carry
''' it; in user mode each admission record is scored by the sum of its circulation Renewal values.
''' Rows scoring zero are left out, and the grid lists the rest by Total, highest first, with their
''' count shown alongside. Print feeds company data plus the shared strQuery1, last set by a
''' user-mode run, to a circulation report.
''' </summary>
Public Class frmMaxUse
    Dim rowcounter As Integer
    Dim var As String
    Dim Mytable1 As DataTable
    Dim Mytable2 As DataTable
    Dim dbSqlCommand As System.Data.OleDb.OleDbCommand
    Dim flagInsert As Boolean = False
    Dim FullPaid As String
    Dim DuplicateValue As Decimal
    Dim Id As String
    Dim GroupId As String
    Dim nonNumberEntered As Boolean = False
    Dim where As String = " and Received ='N' "
    Dim reportdaStudent As System.Data.OleDb.OleDbDataAdapter
    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
        Me.Dispose()
    End Sub
    Private Sub fillMaxUse()
        Try
            Dim strInsert As String
            Dim strSelect As String
            Dim strTotal As String
            Dim rowIndex As Integer
            ' Emptying the table first keeps earlier runs' rows out of this result.
            getSQLResult("Delete from tblMaxUse", False)
            If rdoTittle.Checked = True Then
                mytable = Nothing
                strQuery = "Select Name from tblAccountMaster where Groupp='Book Tittle' order by Name  "

                mytable = getSQLResult(strQuery, False)
                For rowIndex = 0 To mytable.Rows.Count - 1
                    ' Each title is held in the form's own Name property while its row is
                    ' processed.
                    Me.Name = CStr(mytable.Rows(rowIndex).Item(0).ToString())
                    If Me.Name <> "" Then
                        ' Single quotes are doubled so a title containing an apostrophe still
                        ' forms a valid SQL literal.
                        strQuery = "select count(*) FROM tblBookCirculation where  Tittle ='" & Replace(Me.Name, "'", "''") & "'"
                        Mytable1 = getSQLResult(strQuery, False)
                        strTotal = Mytable1.Rows(0).Item(0)
                        If strTotal <> "0" Then
                            ' Titles have no Id, so an empty string is stored in that column.
                            strInsert = "Insert into tblMaxUse(Id,Name,Total)" & " values('" & "','" & Replace(Me.Name, "'", "''") & "','" & strTotal & "')"
                            getSQLResult(strInsert, False)
                        End If
                    End If
                Next
            ElseIf rdoUser.Checked = True Then
                Dim ID1 As String
                mytable = Nothing
                Mytable2 = Nothing
                strQuery = "Select Id,Candidate from tblAdm order by Id"
                mytable = getSQLResult(strQuery, False)
                ' For example, a user whose circulation rows have Renewal 2, empty and 3 gets
                ' Total 5 and is inserted; a user with no rows gets 0 and is skipped.
                For rowIndex = 0 To mytable.Rows.Count - 1
                    ID1 = CStr(mytable.Rows(rowIndex).Item(0).ToString())
                    Me.Name = CStr(mytable.Rows(rowIndex).Item(1).ToString())
                    If ID1 <> "" Then
                        ' strQuery1 is shared outside this form; after the loop it holds the query
                        ' for the last admission Id, which Print later reuses.
                        strQuery1 = "select Renewal from tblBookCirculation where UserNo ='" & Replace(ID1, "'", "''") & "'"
                        Mytable2 = getSQLResult(strQuery1, False)
                        Dim Total As Integer = 0
                        For i As Integer = 0 To Mytable2.Rows.Count - 1
                            ' An empty or null Renewal is skipped; a non-numeric one makes CDec
                            ' throw, which ends the whole run.
                            If Mytable2.Rows(i).Item("Renewal").ToString() <> "" Then Total = Total + CDec(Mytable2.Rows(i).Item("Renewal").ToString())
                        Next
                        strTotal = Total
                        If strTotal <> "0" Then
                            strInsert = "Insert into tblMaxUse(Id,Name,Total)" & " values('" & Replace(ID1, "'", "''") & "','" & Replace(Me.Name, "'", "''") & "','" & strTotal & "')"
                            getSQLResult(strInsert, False)
                        End If
                    End If
                Next
            End If

            strSelect = "Select Name,Total as [Times],Id from tblMaxuse order by Total desc"
            Dim resultTable As Object = New DataTable
            resultTable = getSQLResult(strSelect, False)
            gridRegister.DataSource = resultTable
            If resultTable.Rows.Count > 0 Then
                Dim widths() As Integer = {200, 100, 100}
                ' Widths 200, 100 and 100 apply to the Name, Times and Id columns in that order.
                SetGridColWidth(resultTable, gridRegister, widths, "Alex")
                gridRegister.ReadOnly = True
            End If
            strQuery = "select count(*) FROM tblMaxUse"
            Mytable2 = getSQLResult(strQuery, False)
            ' The label shows how many entries were stored, matching the grid's row count.
            Items.Text = Mytable2.Rows(0).Item(0)
        Catch ex As Exception
            ' Rows inserted before a failure stay in tblMaxUse.
            MsgBox(ex.Message)
        End Try
    End Sub


    Private Sub frmMaxUse_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Items.Text = ""
        ' Title mode is the default choice when the form opens.
        rdoTittle.Checked = True
        cmdSure.Focus()
    End Sub

    Private Sub cmdSure_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSure.Click
        fillMaxUse()
    End Sub

    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Print()
    End Sub
    Private Sub Print()
        Try
            Dim obj As New CryCirculation
            Dim dsReport As DataSet
            Dim frm As New frmReport

            strQuery = "SELECT * FROM tblCompany"
            dsReport = New DataSet
            reportdaStudent = New OleDb.OleDbDataAdapter(strQuery, conSoft)
            ' Company details become the QryCompany table of the report data.
            reportdaStudent.Fill(dsReport, "QryCompany")
            reportdaStudent.Dispose()
            ' The issue data comes from whatever strQuery1 last held, so its rows depend on the
            ' most recent user-mode run.
            Dim dadEmployee As New OleDb.OleDbDataAdapter(strQuery1, conSoft)
            dadEmployee.Fill(dsReport, "QryIssue")
            dadEmployee.Dispose()
            dsReport.Dispose()
            ' Only the report's first table receives the data set.
            obj.Database.Tables(0).SetDataSource(dsReport)
            frm.CRV1.ReportSource = obj
            frm.CRV1.RefreshReport()
            frm.Show()
            ' The report is shown in the viewer and then sent to the printer.
            frm.CRV1.PrintReport()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
