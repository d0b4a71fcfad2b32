''' <summary>
''' Builds an admissions report from tblAdm, either for every category or for the single category
''' typed or picked in cboClass. cmdPrint_Click checks the group, category and print-mode
''' selections, moving focus to the first one that is missing. It then calls Details, which picks
''' one of two queries, fills a DataSet over OLE DB and binds it to a report shown in a new
''' frmReport. Each GotFocus handler opens its combo's drop-down list as soon as the control is
''' entered.
''' </summary>
Public Class frmDetailsCat
    Dim rowcounter As Integer
    Dim mytable5 As DataTable
    Dim var As String
    Dim flagICard As Boolean = True
    Dim dbSqlCommand As OleDb.OleDbCommand
    Dim flagInsert As Boolean = False

    Dim FullPaid As String
    Dim DuplicateValue As Decimal
    Public FileName1 As String
    Public WordFile As String

    Dim Id As String
    Dim Class1 As String
    Dim Terminal As String
    Dim GroupId As String
    Dim nonNumberEntered As Boolean = False

    Dim reportdaStudent As OleDb.OleDbDataAdapter

    Dim Extention As String = ".Doc"

    ''' <summary>
    ''' Starting on "ALL" means that, unless the group is changed, Print runs the unfiltered query.
    ''' </summary>
    Private Sub frmDetailsCat_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        cboGroup.Text = "ALL"
        cboGroup.Focus()

    End Sub


    ''' <summary>
    ''' Puts the Session1 value of the first returned row into txtSession, or clears the box when
    ''' the query returns no rows; any error is only shown in a message box.
    ''' </summary>
    Private Sub loadSession(ByVal strsql As String)
        Try
            Dim ds5 As New DataSet
            Dim da5 As OleDb.OleDbDataAdapter
            Dim drow5 As DataRow
            ds5.Clear()
            da5 = New OleDb.OleDbDataAdapter(strsql, conSoft)
            da5.Fill(ds5, "tblSession")

            If ds5.Tables("tblSession").Rows.Count > 0 Then
                drow5 = ds5.Tables("tblSession").Rows(0)
                txtSession.Text = drow5.Item("Session1").ToString
                da5.Dispose()
                ds5.Dispose()
            Else
                txtSession.Text = ""
            End If
        Catch
            MsgBox(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' No message is shown when a check fails; focus simply moves to the empty control.
    ''' </summary>
    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        If cboGroup.Text = "" Then
            cboGroup.Focus()
        Else
            If cboGroup.Text = "CategoryWise" Then
                If cboClass.Text = "" Then
                    cboClass.Focus()
                    Exit Sub
                End If
            End If
            If cboPrint.Text = "" Then
                cboPrint.Focus()
            Else
                Call Details()
            End If

        End If

    End Sub
    Private Sub Details()

        Dim cryrpt As New CryAdmCat
        Dim ds As DataSet

        Dim frm2 As New frmReport

        If cboGroup.Text = "CategoryWise" Then
            ' The "?" is positional: OLE DB binds parameters by order, so the name "@Category"
            ' given below is only a label.
            strQuery = "Select Id,Candidate,Father,Mother,DOB,Gender,Class,Section1,RollNo,Address1,Contact1,Category from tblAdm  where Category=?  order by Class,Section1,RollNo"

        Else
            ' Sorting by Category first keeps each category's students together, then orders them
            ' by class, section and roll number.
            strQuery = "Select Id,Candidate,Father,Mother,DOB,Gender,Class,Section1,RollNo,Address1,Contact1,Category from tblAdm order by Category,Class,Section1,RollNo"

        End If


        ds = New DataSet
        reportdaStudent = New OleDb.OleDbDataAdapter(strQuery, conSoft)
        If cboGroup.Text = "CategoryWise" Then
            reportdaStudent.SelectCommand.Parameters.AddWithValue("@Category", cboClass.Text)
        End If
        reportdaStudent.Fill(ds, "QryAdm")
        reportdaStudent.Dispose()
        ' Disposing the DataSet does not clear its tables, so the filled rows are still handed to
        ' the report.
        ds.Dispose()

        cryrpt.Database.Tables(0).SetDataSource(ds)
        ' Any print mode other than "Preview" leaves the viewer hidden, but PrintReport below
        ' still runs either way.
        If cboPrint.Text = "Preview" Then
            frm2.Show()
        End If
        frm2.CRV1.ReportSource = cryrpt
        frm2.CRV1.RefreshReport()
        frm2.CRV1.PrintReport()

    End Sub
    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub cboSection_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSection.GotFocus

        ' Single quotes in the class name are doubled so it stays a valid SQL literal, e.g. O'Neil
        ' becomes O''Neil.
        Call FillCombo(cboSection, conSoft, "select Sec from tblSection where Clas='" & cboClass.Text.Replace("'", "''") & "'  order by Sec", "Sec", "")
        cboSection.DroppedDown = True
    End Sub

    Private Sub cboCategory_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCategory.GotFocus

        cboCategory.DroppedDown = True
    End Sub


    Private Sub cboGroup_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboGroup.GotFocus

        cboGroup.DroppedDown = True
    End Sub


    Private Sub cboPrint_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboPrint.GotFocus

        cboPrint.DroppedDown = True
    End Sub


    Private Sub cboTerminal_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTerminal.GotFocus
        cboTerminal.DroppedDown = True
    End Sub
    Private Sub cboClass_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboClass.GotFocus

        cboClass.DroppedDown = True
    End Sub


End Class
