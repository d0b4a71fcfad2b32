' Gathers an exam terminal, class, section, session and print mode, then produces a marks cross
' list through a Crystal report. The print button checks the inputs and looks up the exam Id. It
' then writes the report title into tblCompany and calls PrintLotus. PrintLotus fills a DataSet
' from tblMarks1 or tblMarks2 plus tblCompany, binds it to one of two report documents, and either
' previews or prints it. The key handlers pass focus along a chain of combo boxes, and cboCategory
' decides whether the class or the group combo is visible on that path.
Imports System
Imports System.Drawing.Printing
Imports System.Data.Odbc
Imports Microsoft.Office
Imports Microsoft.Office.Interop
Imports System.Data.OleDb


Public Class frmCrossList
    Inherits System.Windows.Forms.Form
    Dim rowcounter As Integer
    Dim mytable5 As DataTable
    Dim var As String
    Dim flagICard As Boolean = True
    Dim dbSqlCommand As OleDbCommand
    Dim flagInsert As Boolean = False
    Dim FullPaid As String
    Dim StrQuery6 As String
    Dim DuplicateValue As Decimal
    Public FileName1 As String
    ''' <summary>
    ''' Path of the document that PrintDOC opens in Word and prints.
    ''' </summary>
    Public WordFile As String
    Dim Id As String
    Dim Class1 As String
    ''' <summary>
    ''' Receives the tblExam Id of the chosen terminal in cmdPrint_Click.
    ''' </summary>
    Dim Terminal As String
    Dim GroupId As String
    Dim StrQuery7 As String
    Dim StrQuery8 As String
    Dim nonNumberEntered As Boolean = False
    Dim reportdaStudent As OleDbDataAdapter
    Dim Extention As String = ".Doc"
    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        ' The checks run in order class, section, print mode, terminal; the first empty one stops
        ' the click. The first three move focus to the empty combo, while a missing terminal is
        ' reported in a message box.
        If cboClass.Text = "" Then
            cboClass.Focus()
            Exit Sub
        End If
        If cboSection.Text = "" Then
            cboSection.Focus()
            Exit Sub
        End If
        If cboPrint.Text = "" Then
            cboPrint.Focus()
            Exit Sub
        End If
        If cboTerminal.Text = "" Then
            MsgBox("Please select Terminal")
            Exit Sub
        Else
            ' Doubling single quotes keeps the text inside the SQL literal, so a value like Term's
            ' is sent as Term''s.
            mytable = getSQLResult("Select Id from tblExam where Exam='" & Replace(cboTerminal.Text, "'", "''") & "'", False)
            Terminal = mytable.Rows(0)("Id").ToString
            ' The UPDATE has no WHERE clause, so every tblCompany row gets Nature set. For
            ' terminal "Term - I" and session S, the title becomes "Cross List of Term - I - S".
            ' PrintLotus later loads all tblCompany columns into the report data.
            getSQLResult("Update tblCompany set Nature= '" & "Cross List of " + Replace(cboTerminal.Text, "'", "''") & " - " + Replace(txtSession.Text, "'", "''") & "'", False)
            PrintLotus()
        End If
    End Sub

    ''' <summary>
    ''' Word is driven through COM, and the instance used is the one returned by CreateObject. The
    ''' document at WordFile is printed with default print settings.
    ''' </summary>
    Private Sub PrintDOC()
        Dim wordApplication As Word.Application = New Word.Application()
        Dim wordDocument As Word.Document = New Word.Document
        wordApplication = CreateObject("Word.Application")
        With wordApplication.Documents
            wordDocument = .Open(WordFile)
        End With
        wordDocument.PrintOut()
    End Sub
    Private Sub PrintLotus()
        Try
            Dim Report1 As CryPrintCL1T1 = New CryPrintCL1T1
            Dim Report2 As CryPrintCL1T2 = New CryPrintCL1T2
            Dim myReportForm2 As New frmReport()
            ' Only the exact text "Term - I" selects tblMarks1 and its class1/Sec1/Roll1 columns;
            ' any other terminal uses tblMarks2. The join with tblCompany has no condition, so
            ' FirmId is attached to every mark row.
            If cboTerminal.Text = "Term - I" Then
                strQuery1 = "SELECT tblCompany.FirmId, tblMarks1.* FROM tblCompany, tblMarks1  where tblMarks1.class1='" & Replace(cboClass.Text, "'", "''") & "' and Sec1='" & Replace(cboSection.Text, "'", "''") & "' order by Roll1 "
            Else
                strQuery1 = "SELECT tblCompany.FirmId, tblMarks2.* FROM tblCompany, tblMarks2  where tblMarks2.class2='" & Replace(cboClass.Text, "'", "''") & "' and Sec2='" & Replace(cboSection.Text, "'", "''") & "' order by Roll2 "
            End If
            strQuery2 = "SELECT *  FROM tblCompany "
            Dim dsStudent As New DataSet
            ' The marks table is named QryM1 or QryM2 in the DataSet, following the same terminal
            ' test that later picks Report1 or Report2.
            If cboTerminal.Text = "Term - I" Then
                reportdaStudent = New OleDbDataAdapter(strQuery1, conSoft)
                reportdaStudent.Fill(dsStudent, "QryM1")
                reportdaStudent.Dispose()
            Else
                reportdaStudent = New OleDbDataAdapter(strQuery1, conSoft)
                reportdaStudent.Fill(dsStudent, "QryM2")
                reportdaStudent.Dispose()
            End If
            ' The company rows go into the same DataSet as QryCompany, so the bound report gets
            ' marks and company data together.
            Dim reportdafirm As New OleDbDataAdapter(strQuery2, conSoft)
            reportdafirm.Fill(dsStudent, "QryCompany")
            reportdafirm.Dispose()
            dsStudent.Dispose()
            ' The whole DataSet is handed to the report's first table through SetDataSource.
            If cboTerminal.Text = "Term - I" Then
                Report1.Database.Tables(0).SetDataSource(dsStudent)
                myReportForm2.CRV1.ReportSource = Report1
            Else
                Report2.Database.Tables(0).SetDataSource(dsStudent)
                myReportForm2.CRV1.ReportSource = Report2
            End If
            myReportForm2.CRV1.RefreshReport()
            ' In any mode other than "Print", the viewer form is shown. The reports are released
            ' only when that form closes, because the viewer still uses them while open.
            If cboPrint.Text <> "Print" Then
                AddHandler myReportForm2.FormClosed, Sub(s As Object, ev As System.Windows.Forms.FormClosedEventArgs) ReleaseReports(Report1, Report2)
                myReportForm2.Show()
            End If
            ' PrintReport is called in both modes, so a preview also opens the viewer's print
            ' step.
            myReportForm2.CRV1.PrintReport()
            ' In "Print" mode the viewer form is never shown; it is disposed and both reports are
            ' released right after printing.
            If cboPrint.Text = "Print" Then
                myReportForm2.Dispose()
                ReleaseReports(Report1, Report2)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Both documents are created on every PrintLotus call, whichever terminal is chosen, so both
    ''' are closed and disposed here.
    ''' </summary>
    Private Sub ReleaseReports(ByVal Report1 As CrystalDecisions.CrystalReports.Engine.ReportDocument, ByVal Report2 As CrystalDecisions.CrystalReports.Engine.ReportDocument)
        Report1.Close()
        Report1.Dispose()
        Report2.Close()
        Report2.Dispose()
    End Sub

    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Sets the group combo to "Class" and loads exams whose Show is 'Y' in Id order, and classes
    ''' in Idd order. It reads the session and then focuses the terminal combo, whose GotFocus
    ''' handler opens its list.
    ''' </summary>
    Private Sub frmCrossList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cboGroup.Text = "Class"
        FillCombo(cboTerminal, conSoft, "select Exam from tblExam where Show='Y' order by Id", "Exam", "")
        FillCombo(cboClass, conSoft, "select Namee from tblClass  order by Idd", "Namee", "")
        loadSession("Select Session1 from tblSession")
        cboTerminal.Focus()
        
    End Sub

    ''' <summary>
    ''' Puts the first row's Session1 into txtSession and clears the box when the query returns no
    ''' rows. Errors are shown using Err.Description.
    ''' </summary>
    Private Sub loadSession(ByVal strsql As String)
        With Me
            Try
                Dim mydataset As New DataSet()
                Dim drw1 As DataRow
                Dim dar1 As OleDbDataAdapter
                mydataset.Clear()
                dar1 = New OleDbDataAdapter(strsql, conSoft)
                dar1.Fill(mydataset, "tblSession")
                If mydataset.Tables("tblSession").Rows.Count > 0 Then
                    drw1 = mydataset.Tables("tblSession").Rows(0)       'get first row details.
                    txtSession.Text = drw1.Item("Session1").ToString
                    dar1.Dispose()
                    mydataset.Dispose()
                Else
                    txtSession.Text = ""
                End If
            Catch
                MsgBox(Err.Description)
            End Try
        End With
    End Sub

    ''' <summary>
    ''' Opening the list on focus lets a keyboard user see the choices right away; the other
    ''' GotFocus handlers follow the same pattern.
    ''' </summary>
    Private Sub cboCategory_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCategory.GotFocus
        cboCategory.DroppedDown = True
    End Sub

    Private Sub cboCategory_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboCategory.KeyDown
        If e.KeyCode = Keys.Enter Then
            cboTerminal.Focus()
        End If
    End Sub

    ''' <summary>
    ''' These two handlers carry no Handles clause, so they run only for events they are attached to
    ''' with AddHandler.
    ''' </summary>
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

    Private Sub txtHeader_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            ' Enter here runs the same validation and print path as clicking the print button.
            cmdPrint_Click(Me, e)
        ElseIf e.KeyCode = Keys.Up Then
            cboClass.Focus()
        End If
    End Sub

    Private Sub cboTerminal_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTerminal.GotFocus
        cboTerminal.DroppedDown = True
    End Sub

    Private Sub cboHeader_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboTerminal.KeyDown
        ' Enter moves to whichever of the class or group combo is visible;
        ' cboCategory_SelectedIndexChanged sets which one that is.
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
            If cboClass.Visible = True Then
                cboClass.Focus()
            ElseIf cboGroup.Visible = True Then
                cboGroup.Focus()
            End If
        End If
    End Sub

    Private Sub cboCategory_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCategory.SelectedIndexChanged
        ' "Junior" shows the class combo and hides the group combo; any other category does the
        ' reverse.
        If cboCategory.Text = "Junior" Then
            Me.cboClass.Visible = True
            Me.cboGroup.Visible = False
        Else
            Me.cboClass.Visible = False
            Me.cboGroup.Visible = True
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

    Private Sub cboSection_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSection.GotFocus
        ' The section list is reloaded from tblSection on every focus, filtered by the current
        ' class text. Changing the class and then returning to this combo therefore shows that
        ' class's sections.
        FillCombo(cboSection, conSoft, "select Sec from tblSection where Clas='" & Replace(cboClass.Text, "'", "''") & "'  order by Sec", "Sec", "")
        cboSection.DroppedDown = True
    End Sub

    Private Sub cboClass_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboClass.KeyDown
        If e.KeyCode = Keys.Enter Then
            cboSection.Focus()
        ElseIf e.KeyCode = Keys.Left Then
            cboTerminal.Focus()
        End If
    End Sub

    Private Sub cboSection_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboSection.KeyDown
        ' Enter goes straight to the print button, and Left returns to the class combo.
        If e.KeyCode = Keys.Enter Then
            cmdPrint.Focus()
        ElseIf e.KeyCode = Keys.Left Then
            cboClass.Focus()
        End If
    End Sub
End Class
