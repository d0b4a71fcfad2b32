' Prints exam result reports through Crystal Reports. cmdPrint_Click checks the selections, finds
' the chosen exam's Id and writes an exam-and-session title into tblCompany. It then lists
' continuing students for one admission number, one class and section, or the whole school. The
' loop puts each student into the Id field and calls PrintLotus, which fills a DataSet from the
' marks, admission and company tables. PrintLotus binds that DataSet to one of three report
' layouts, then prints the report or shows it in a viewer. ReleaseReports and the viewer's
' FormClosed handler close and dispose the report documents.
Imports System.Data
Imports System.Data.Odbc
Imports System.Data.OleDb
Imports Microsoft.Office.Interop
Imports Word = Microsoft.Office.Interop.Word
Imports CrystalDecisions.CrystalReports.Engine
Public Class frmMarksPrint
    Dim rowcounter As Integer

    ''' <summary>
    ''' Student list of the latest print run. PrintLotus is called once per row that has marks.
    ''' </summary>
    Dim mytable5 As DataTable
    Dim var As String
    Dim flagICard As Boolean = True

    Dim dbSqlCommand As OleDbCommand
    Dim flagInsert As Boolean = False
    Dim FullPaid As String
    Dim StrQuery6 As String
    Dim StrQuery7 As String
    Dim StrQuery8 As String
    Dim DuplicateValue As Decimal
    Public FileName1 As String
    Public WordFile As String
    ''' <summary>
    ''' Admission id of the student being printed. The loop in cmdPrint_Click sets it before each
    ''' PrintLotus call, and PrintLotus builds every one of its queries from it.
    ''' </summary>
    Dim Id As String
    Dim Class1 As String
    ''' <summary>
    ''' tblExam Id of the chosen terminal, set by cmdPrint_Click after the exam name lookup
    ''' succeeds.
    ''' </summary>
    Dim Terminal As String
    Dim GroupId As String
    Dim nonNumberEntered As Boolean = False
    Dim reportdaStudent As OleDbDataAdapter
    Dim Extention As String = ".Doc"

    ''' <summary>
    ''' Doubles single quotes so the value can sit inside a quoted SQL literal. For example, O'Neil
    ''' becomes O''Neil and cannot end the literal early.
    ''' </summary>
    Private Function SqlText(ByVal value As String) As String
        Return Replace(value, "'", "''")
    End Function

    ''' <summary>
    ''' Checks the inputs, stores the exam title, picks the students and prints one report per
    ''' student who has a tblMarks1 row.
    ''' </summary>
    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        ' Group, class and print mode only take focus when empty, with no message. A missing
        ' terminal gets a message.
        If cboGroup.Text = "" Then
            cboGroup.Focus()
            Exit Sub
        ElseIf cboClass.Text = "" Then
            cboClass.Focus()
            Exit Sub
        ElseIf cboPrint.Text = "" Then
            cboPrint.Focus()
            Exit Sub
        End If
        If cboTerminal.Text = "" Then
            MsgBox("Please select Terminal")
            Exit Sub
        End If
        If cboGroup.Text = "Single" Then

            If txtAdmNo.Text = "" Then
                MsgBox("Please enter Admission No.")
                Exit Sub
            End If
            ' The first character decides the path. Only an uppercase "A" counts as a full id, so
            ' "a123" falls to the numeric branch and is rejected as non-numeric.
            var = Mid(txtAdmNo.Text, 1, 1)
            If var = "A" Then
                If Not isidexist("select count(Id) from tblAdm where  Id = '" & SqlText(txtAdmNo.Text) & "' ") Then
                    MsgBox("This AdmNission o is not registered.")
                    Exit Sub
                End If
            Else
                ' A number without the leading "A" is rebuilt as a full id, so "123" becomes
                ' "A0000123". Non-numeric text is reported as not registered.
                If Not IsNumeric(txtAdmNo.Text) Then
                    MsgBox("This Admission No is not registered.")
                    Exit Sub
                End If
                ' CInt rounds to the nearest even value at .5, so "12.6" gives "A0000013" and
                ' "12.5" gives "A0000012". Values beyond the Integer range raise an
                ' OverflowException here. Numbers longer than seven digits are kept whole, not
                ' cut.
                txtAdmNo.Text = "A" & Format(CInt(txtAdmNo.Text), "0000000")
                If Not isidexist("select count(Id) from tblAdm where  Id = '" & SqlText(txtAdmNo.Text) & "' ") Then
                    MsgBox("This Admission No is not registered.")
                    Exit Sub
                End If
            End If

        ElseIf cboGroup.Text = "Class" Then
            ' The Class group also needs a section. It has no admission number check.
            If cboClass.Text = "" Then
                MsgBox("Please select class.")
                Exit Sub
            ElseIf cboSection.Text = "" Then
                MsgBox("Please select Section.")
                Exit Sub
            End If
        End If

        ' Looks up the chosen exam by its display name. Only the first matching row's Id is used.
        mytable = getSQLResult("select Id from tblExam where Exam='" & SqlText(cboTerminal.Text) & "'", False)
        ' If the chosen exam name has no row in tblExam, nothing prints.
        If mytable.Rows.Count = 0 Then
            MsgBox("Please select Terminal")
            Exit Sub
        End If
        Terminal = mytable.Rows(0)("Id").ToString
        ' The update has no WHERE clause, so every tblCompany row gets the title. With terminal
        ' "Final" and session "X", Nature becomes "Final Examination X". This runs before the
        ' loop, so every report in the run loads the same title through QryCompany.
        getSQLResult("Update tblCompany set Nature= '" & SqlText(cboTerminal.Text) & " Examination " & SqlText(txtSession.Text) & "'", False)

        ' Any group other than "Single" or "Class" prints all students. Rows whose Continuee is
        ' 'N' are excluded, and so are rows where it is Null, because a Null comparison is never
        ' true.
        If cboGroup.Text = "Single" Then

            strQuery = "Select Id,Class from tblAdm where Continuee<>'N' and Id='" & SqlText(txtAdmNo.Text) & "' order by Class,Section1,RollNo "

        ElseIf cboGroup.Text = "Class" Then

            strQuery = "Select Id,Class from tblAdm where Continuee<>'N' and Class='" & SqlText(cboClass.Text) & "' and Section1='" & SqlText(cboSection.Text) & "' order by Class,Section1,RollNo "

        Else

            strQuery = "Select Id,Class from tblAdm where Continuee<>'N' order by Class,Section1,RollNo "

        End If

        mytable5 = getSQLResult(strQuery, False)
        For rowcounter As Integer = 0 To mytable5.Rows.Count - 1
            Id = mytable5.Rows(rowcounter).Item(0).ToString
            Class1 = mytable5.Rows(rowcounter).Item(1).ToString
            ' A student is printed only when isidexist reports a tblMarks1 row for that id.
            ' Students with no marks are skipped without notice.
            strQuery = "select count(Id) from tblMarks1 where  Id = '" & SqlText(Id) & "' "
            If isidexist(strQuery) = True Then
                PrintLotus()
            End If
        Next

    End Sub

    ''' <summary>
    ''' Opens WordFile through Word automation and sends it to Word's default printer. The instance
    ''' from CreateObject replaces the one created on the declaration line.
    ''' </summary>
    Private Sub PrintDOC()
        Dim Wordapp As Word.Application = New Word.ApplicationClass
        Dim Doc As Word.Document = New Word.DocumentClass
        Dim documentcontrol As Word.Documents

        '2. load word application
        Wordapp = CreateObject("Word.Application")

        '3. load the word document
        documentcontrol = Wordapp.Documents
        Doc = documentcontrol.Open(WordFile)

        Doc.PrintOut()
    End Sub

    ''' <summary>
    ''' Builds the report data for the student in Id and either prints it or shows it, depending on
    ''' cboPrint.
    ''' </summary>
    Private Sub PrintLotus()

        Try
            Dim cryRpt As New CryResultFront
            Dim cryRpt1 As New CryResultBackGrade
            Dim cryRpt2 As New CryResultBackMarks
            Dim MyReport As New frmReport

            ' Each query cross-joins tblCompany with one table filtered to the student. Every row
            ' therefore carries FirmId, and if tblCompany has several rows, the student's rows
            ' repeat once per company row.
            strQuery1 = "SELECT tblCompany.FirmId, tblMarks1.* FROM tblCompany, tblMarks1 where tblMarks1.Id='" & SqlText(Id) & "' "
            strQuery2 = "SELECT tblCompany.FirmId, tblMarks2.* FROM tblCompany, tblMarks2 where tblMarks2.Id='" & SqlText(Id) & "' "
            strQuery3 = "SELECT tblCompany.FirmId, tblMarks3.* FROM tblCompany, tblMarks3 where tblMarks3.Id='" & SqlText(Id) & "' "
            strQuery4 = "SELECT tblCompany.FirmId, tblMarks4.* FROM tblCompany, tblMarks4 where tblMarks4.Id='" & SqlText(Id) & "' "
            strQuery5 = "SELECT tblCompany.FirmId, tblMarks5.* FROM tblCompany, tblMarks5 where tblMarks5.Id='" & SqlText(Id) & "' "
            StrQuery6 = "SELECT tblCompany.FirmId, tblAdm.* FROM tblCompany, tblAdm where tblAdm.Id='" & SqlText(Id) & "' "
            StrQuery7 = "SELECT *  FROM tblCompany "
            StrQuery8 = "SELECT tblCompany.FirmId, tblMarks6.* FROM tblCompany, tblMarks6 where tblMarks6.Id='" & SqlText(Id) & "' "
            ' Each Fill names its own DataTable, so the one DataSet given to the report holds
            ' eight named tables: QryM1 to QryM6, QryAdm and QryCompany.
            Dim Ds As New DataSet
            reportdaStudent = New OleDbDataAdapter(strQuery1, conSoft)
            reportdaStudent.Fill(Ds, "QryM1")
            reportdaStudent.Dispose()
            Dim reportdaStudent1 As New OleDbDataAdapter(strQuery2, conSoft)
            reportdaStudent1.Fill(Ds, "QryM2")
            reportdaStudent1.Dispose()
            Dim reportdaStudent2 As New OleDbDataAdapter(strQuery3, conSoft)
            reportdaStudent2.Fill(Ds, "QryM3")
            reportdaStudent2.Dispose()
            Dim reportdaStudent3 As New OleDbDataAdapter(strQuery4, conSoft)
            reportdaStudent3.Fill(Ds, "QryM4")
            reportdaStudent3.Dispose()
            Dim reportdaStudent4 As New OleDbDataAdapter(strQuery5, conSoft)
            reportdaStudent4.Fill(Ds, "QryM5")
            reportdaStudent4.Dispose()
            Dim reportdaStudent5 As New OleDbDataAdapter(StrQuery6, conSoft)
            reportdaStudent5.Fill(Ds, "QryAdm")
            reportdaStudent5.Dispose()
            Dim reportdaStudent6 As New OleDbDataAdapter(StrQuery7, conSoft)
            reportdaStudent6.Fill(Ds, "QryCompany")
            reportdaStudent6.Dispose()
            Dim reportdaStudent7 As New OleDbDataAdapter(StrQuery8, conSoft)
            reportdaStudent7.Fill(Ds, "QryM6")
            reportdaStudent7.Dispose()


            Ds.Dispose()
            ' Only one of the three report objects is bound, chosen by exact text. The other two
            ' are still created and are released below.
            If cboPrintSelection.Text = "Front Page" Then

                cryRpt.Database.Tables(0).SetDataSource(Ds)
                MyReport.CRV1.ReportSource = cryRpt

            ElseIf cboPrintSelection.Text = "Back Page Grading System" Then

                cryRpt1.Database.Tables(0).SetDataSource(Ds)
                MyReport.CRV1.ReportSource = cryRpt1

            ElseIf cboPrintSelection.Text = "Back Page Marks System" Then

                cryRpt2.Database.Tables(0).SetDataSource(Ds)
                MyReport.CRV1.ReportSource = cryRpt2

            End If

            MyReport.CRV1.RefreshReport()
            ' Any mode other than "Print" shows the viewer and also starts printing from it. The
            ' bound report is kept alive until the viewer closes, and only the unused reports are
            ' released now. "Print" prints, then closes and disposes the form and all three
            ' reports.
            If cboPrint.Text <> "Print" Then
                AddHandler MyReport.FormClosed, AddressOf ReportForm_FormClosed
                ReleaseReports(MyReport.CRV1.ReportSource, cryRpt, cryRpt1, cryRpt2)
                MyReport.Show()
                MyReport.CRV1.PrintReport()
            Else
                MyReport.CRV1.PrintReport()
                MyReport.Close()
                MyReport.Dispose()
                ReleaseReports(Nothing, cryRpt, cryRpt1, cryRpt2)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Closes and disposes each non-null document except keep, compared by reference. Because of
    ''' the ParamArray, a caller can pass one document or several.
    ''' </summary>
    Private Sub ReleaseReports(ByVal keep As Object, ByVal ParamArray docs() As ReportDocument)
        For Each doc As ReportDocument In docs
            If doc IsNot Nothing AndAlso doc IsNot keep Then
                doc.Close()
                doc.Dispose()
            End If
        Next
    End Sub

    ''' <summary>
    ''' Releases the report still bound to the closing viewer. TryCast gives Nothing if the source
    ''' is not a ReportDocument, and ReleaseReports skips Nothing.
    ''' </summary>
    Private Sub ReportForm_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs)
        ReleaseReports(Nothing, TryCast(CType(sender, frmReport).CRV1.ReportSource, ReportDocument))
    End Sub

    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Defaults to the Class group. Lists only exams marked Show='Y' in Id order and classes in Idd
    ''' order, then fills the session.
    ''' </summary>
    Private Sub frmMarksPrint_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.cboGroup.Text = "Class"
        FillCombo(cboTerminal, conSoft, "select Exam from tblExam where Show='Y' order by Id", "Exam", "")
        FillCombo(cboClass, conSoft, "select Namee from tblClass  order by Idd", "Namee", "")
        Call loadSession("Select Session1 from tblSession")
        cboTerminal.Focus()
    End Sub

    ''' <summary>
    ''' Puts the first row's Session1 into txtSession, or an empty string when the query returns no
    ''' rows. Failures are shown through Err.Description.
    ''' </summary>
    Private Sub loadSession(ByVal strsql As String)
        Try
            Dim aCatDs As New DataSet
            aCatDs.Clear()
            Dim reportdaMstr As New OleDbDataAdapter(strsql, conSoft)
            reportdaMstr.Fill(aCatDs, "tblSession")
            If aCatDs.Tables("tblSession").Rows.Count > 0 Then
                Dim aRow As DataRow = aCatDs.Tables("tblSession").Rows(0)
                Me.txtSession.Text = aRow("Session1").ToString
                reportdaMstr.Dispose()
                aCatDs.Dispose()
            Else
                Me.txtSession.Text = ""
            End If

        Catch
            MsgBox(Err.Description)

        End Try
    End Sub

    Private Sub cboCategory_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCategory.GotFocus
        cboCategory.DroppedDown = True
    End Sub

    ''' <summary>
    ''' Enter moves from the category box to the terminal box.
    ''' </summary>
    Private Sub cboCategory_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboCategory.KeyDown
        If e.KeyCode = Keys.Enter Then
            cboTerminal.Focus()
        End If
    End Sub

    Private Sub cboType_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        cboClass.DroppedDown = True
    End Sub

    Private Sub cboType_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            txtSession.Focus()
        ElseIf e.KeyCode = Keys.Left Then
            cboTerminal.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Enter runs the full print as if the button were clicked. Up returns to the class box.
    ''' </summary>
    Private Sub txtHeader_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            cmdPrint_Click(Me, e)
        ElseIf e.KeyCode = Keys.Up Then
            cboClass.Focus()
        End If
    End Sub

    Private Sub cboTerminal_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTerminal.GotFocus
        cboTerminal.DroppedDown = True
    End Sub

    ''' <summary>
    ''' Enter goes to the class box when it is visible and otherwise to the group box. Which one is
    ''' visible depends on cboCategory.
    ''' </summary>
    Private Sub cboHeader_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboTerminal.KeyDown
        If e.KeyCode = Keys.Enter Then
            If cboClass.Visible = True Then
                cboClass.Focus()
            ElseIf cboGroup.Visible = True Then
                cboGroup.Focus()
            End If
        ElseIf e.KeyCode = Keys.Left Then
            cboCategory.Focus()
        End If
    End Sub

    Private Sub txtSession_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSession.KeyDown
        If e.KeyCode = Keys.Enter Then
            cmdPrint.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            If Me.cboClass.Visible = True Then
                Me.cboClass.Focus()
            ElseIf Me.cboGroup.Visible = True Then
                Me.cboGroup.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' "Junior" shows the class box and hides the group box. Any other category does the reverse.
    ''' The Enter and Up handlers follow this visibility.
    ''' </summary>
    Private Sub cboCategory_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCategory.SelectedIndexChanged
        If cboCategory.Text = "Junior" Then
            cboClass.Visible = True

            cboGroup.Visible = False
        Else
            cboClass.Visible = False

            cboGroup.Visible = True
        End If
    End Sub

    Private Sub cboClassSn_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboGroup.GotFocus
        cboGroup.DroppedDown = True
    End Sub

    Private Sub cboClassSn_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboGroup.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtSession.Focus()
        ElseIf e.KeyCode = Keys.Left Then
            cboTerminal.Focus()
        End If
    End Sub

    Private Sub cboClass_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboClass.GotFocus
        cboClass.DroppedDown = True
    End Sub
    Private Sub cboPrint_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboPrint.GotFocus
        cboPrint.DroppedDown = True
    End Sub
    ''' <summary>
    ''' The section list is refilled on every focus from the class selected at that moment. Changing
    ''' the class and then entering this box therefore lists that class's sections.
    ''' </summary>
    Private Sub cboSection_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSection.GotFocus
        FillCombo(cboSection, conSoft, "select Sec from tblSection where Clas='" & SqlText(cboClass.Text) & "'  order by Sec", "Sec", "")
        cboSection.DroppedDown = True
    End Sub
    Private Sub cboClass_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboClass.KeyDown
        If e.KeyCode = Keys.Enter Then
            cboSection.Focus()
        ElseIf e.KeyCode = Keys.Left Then
            cboTerminal.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Enter moves to the print button and Left moves back to the class box.
    ''' </summary>
    Private Sub cboSection_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboSection.KeyDown
        If e.KeyCode = Keys.Enter Then
            cmdPrint.Focus()
        ElseIf e.KeyCode = Keys.Left Then
            cboClass.Focus()
        End If
    End Sub

    Private Sub cboTerminal_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboTerminal.SelectedIndexChanged

    End Sub

    Private Sub cboPrintSelection_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboPrintSelection.GotFocus
        cboPrintSelection.DroppedDown = True
    End Sub

End Class
