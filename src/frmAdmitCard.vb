' Collects exam, class, session and print-mode choices, checks them, writes the exam and session
' text into tblCompany, then builds and prints an admit-card Crystal report. Load fills the combos
' and the session box. The print button validates the input, fixes up the admission number,
' updates tblCompany and calls AdmitCard. AdmitCard picks a query by group, loads student and
' company rows into one DataSet and binds it to the report. It then prints, freeing the report at
' once or, in preview, when the viewer closes. Queries pass through the shared strQuery, strQuery2
' and conSoft.
#Region "Namespace"
Imports System
Imports System.Data
Imports System.Data.DataTable
Imports System.Data.OleDb
Imports Microsoft.VisualBasic
Imports CrystalDecisions.CrystalReports.Engine


#End Region

Public Class frmAdmitCard

#Region "Variable Declaration"
    Dim rowcounter As Integer
    Dim mytable5 As DataTable
    Dim var As String
    Dim flagICard As Boolean = True
    Dim dbSqlCommand As OleDbCommand
    Dim flagInsert As Boolean = False
    Dim FullPaid As String
    Dim DuplicateValue As Decimal
  
    Public FileName1 As String
    Public WordFile As String
    Private Id As String
    Private Class1 As String
    Private Terminal As String
    Private GroupId As String

    Private nonNumberEntered As Boolean = False
    ''' <summary>
    ''' Each report method replaces this adapter with one for its main query and disposes it after
    ''' filling.
    ''' </summary>
    Dim reportdaStudent As OleDbDataAdapter
    Dim Extention As String = ".Doc"
#End Region

    ''' <summary>
    ''' Defaults the group to "Class" and orders both combos by their table keys. Focusing the
    ''' terminal combo last opens its dropdown through its GotFocus handler.
    ''' </summary>
    Private Sub frmAdmitCard_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        cboGroup.Text = "Class"


        FillCombo(cboTerminal, conSoft, "select Exam from tblExam  order by Id", "Exam", "")
        FillCombo(cboClass, conSoft, "select Namee from tblClass  order by Idd", "Namee", "")

        ' Only the first returned row is used, and the query has no ORDER BY, so which row is
        ' first is left to the provider.
        loadSession("Select Session1 from tblSession")

        cboTerminal.Focus()
    End Sub

    Private Sub loadSession(ByVal strsql As String)
        Try
            Dim dataJob As New DataSet
            Dim dataAdapter1 As OleDbDataAdapter
            dataJob.Clear()
            dataAdapter1 = New OleDb.OleDbDataAdapter(strsql, conSoft)
            dataAdapter1.Fill(dataJob, "tblSession")
            ' With no rows the box is cleared. On any error a message is shown and the box keeps
            ' its earlier text.
            If dataJob.Tables("tblSession").Rows.Count > 0 Then
                Dim dataRow1 As DataRow = dataJob.Tables("tblSession").Rows(0)
                txtSession.Text = dataRow1("Session1").ToString
                dataAdapter1.Dispose()
                dataJob.Dispose()
            Else
                txtSession.Text = ""
            End If
        Catch
            MsgBox(Err.Description)
        End Try

    End Sub


    ''' <summary>
    ''' The checks run in order, and the first empty field gets focus and ends the click. Only the
    ''' terminal check shows a message instead of moving focus.
    ''' </summary>
    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click


        If cboGroup.Text = "" Then
            cboGroup.Focus()
            Exit Sub
        End If

        If cboClass.Text = "" Then
            cboClass.Focus()
            Exit Sub
        End If


        If cboPrint.Text = "" Then
            cboPrint.Focus()
            Exit Sub
        End If

        If txtExamPeriod.Text = "" Then
            txtExamPeriod.Focus()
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

            ' Only the first character is checked, and the match ignores case, so "a123"
            ' is looked up as it was typed.
            var = UCase(Mid(txtAdmNo.Text, 1, 1))
            If var = "A" Then
                If isidexist("select count(Id) from tblAdm where  Id = '" & Replace(txtAdmNo.Text, "'", "''") & "' ") = False Then
                    MsgBox("This AdmNission o is not registered.")
                    Exit Sub
                End If
            Else
                ' A number is padded to seven digits behind "A", so "42" becomes "A0000042" and
                ' 12345678 becomes "A12345678". Text such as "B12" cannot convert, and values
                ' beyond Integer range overflow. Both are reported as not registered.
                Try
                    txtAdmNo.Text = "A" + Format(CInt(txtAdmNo.Text), "0000000")
                Catch ex As InvalidCastException
                    MsgBox("This Admission No is not registered.")
                    Exit Sub
                Catch ex As OverflowException
                    MsgBox("This Admission No is not registered.")
                    Exit Sub
                End Try
                If isidexist("select count(Id) from tblAdm where  Id = '" & Replace(txtAdmNo.Text, "'", "''") & "' ") = False Then
                    MsgBox("This Admission No is not registered.")
                    Exit Sub
                End If
            End If

        ElseIf cboGroup.Text = "Class" Then
            If cboClass.Text = "" Then
                MsgBox("Please select class.")
                Exit Sub
            End If

        End If

        ' Has no WHERE clause, so it writes into every tblCompany row. For terminal "Final" and
        ' session "S1", Nature becomes "Final - S1". It must run before AdmitCard because the
        ' report reads tblCompany afterwards.
        getSQLResult("Update tblCompany set Nature= '" & Replace(cboTerminal.Text, "'", "''") & " - " & Replace(txtSession.Text, "'", "''") & "',Website='" & Replace(txtExamPeriod.Text, "'", "''") & "'", False)

        AdmitCard()

    End Sub

    ''' <summary>
    ''' Builds the student list for one class, or for all students when no class is chosen. It
    ''' prints in both print modes, and Preview also shows the viewer.
    ''' </summary>
    Private Sub Details()
        Dim cry As CryAdm = New CryAdm()
        Dim dataSet1 As DataSet
        Dim reportForm As frmReport = New frmReport

        If cboClass.Text = "" Then
            strQuery = "Select Id,Candidate,Father,Mother,DOB,Gender,Class,Section1,RollNo,Address1,Contact1 from tblAdm order by Class,Section1,RollNo"
        Else

            strQuery = "Select Id,Candidate,Father,Mother,DOB,Gender,Class,Section1,RollNo,Address1,Contact1 from tblAdm  where Class= ?  order by Class,Section1,RollNo"
        End If


        dataSet1 = New DataSet
        reportdaStudent = New OleDbDataAdapter(strQuery, conSoft)
        If cboClass.Text <> "" Then
            reportdaStudent.SelectCommand.Parameters.AddWithValue("@Class", cboClass.Text)
        End If
        reportdaStudent.Fill(dataSet1, "QryAdmm")
        reportdaStudent.Dispose()
        dataSet1.Dispose()
        ' The first report table receives the DataSet that holds the "QryAdmm" table.
        cry.Database.Tables.Item(0).SetDataSource(dataSet1)
        If cboPrint.Text = "Preview" Then
            reportForm.Show()
        End If
        reportForm.CRV1.ReportSource = cry
        reportForm.CRV1.RefreshReport()
        reportForm.CRV1.PrintReport()
    End Sub

    ''' <summary>
    ''' Builds the admit card for the single admission number in the text box. Company details are
    ''' loaded as a second table in the same DataSet.
    ''' </summary>
    Private Sub SingleId()
        Dim cry As CryAdmit = New CryAdmit()
        Dim dataSet2 As DataSet
        Dim reportForm As frmReport = New frmReport

        strQuery = "SELECT tblAdm.*, tblCompany.FirmId FROM tblAdm, tblCompany where Id = ? "

        strQuery2 = "SELECT tblCompany.* FROM tblCompany"


        dataSet2 = New DataSet

        reportdaStudent = New OleDbDataAdapter(strQuery, conSoft)
        reportdaStudent.SelectCommand.Parameters.AddWithValue("@Id", txtAdmNo.Text)
        reportdaStudent.Fill(dataSet2, "QryAdm")
        reportdaStudent.Dispose()
        Dim dataAdapter5 As OleDbDataAdapter = New OleDbDataAdapter(strQuery2, conSoft)
        dataAdapter5.Fill(dataSet2, "QryCompany")
        dataAdapter5.Dispose()

        dataSet2.Dispose()
        cry.Database.Tables.Item(0).SetDataSource(dataSet2)
        If cboPrint.Text = "Preview" Then
            reportForm.Show()
        End If
        reportForm.CRV1.ReportSource = cry
        reportForm.CRV1.RefreshReport()
        reportForm.CRV1.PrintReport()


    End Sub

    ''' <summary>
    ''' Single selects one admission number. Class keeps that class's rows whose Continuee is not
    ''' 'N'. Any other group value takes only rows with Continuee 'Y', across all classes.
    ''' </summary>
    Private Sub AdmitCard()

        Try
            Dim cry As CryAdmit = New CryAdmit()
            Dim dataSet2 As DataSet
            Dim reportForm As frmReport = New frmReport


            If cboGroup.Text = "Single" Then
                ' The two tables are joined with no join condition, so each tblCompany row repeats
                ' every matching student row with its FirmId attached.
                strQuery = "SELECT tblAdm.*, tblCompany.FirmId FROM tblAdm, tblCompany where Id = ? "

            ElseIf cboGroup.Text = "Class" Then
                strQuery = "SELECT tblAdm.*, tblCompany.FirmId FROM tblAdm, tblCompany where class = ? and Continuee<>'N' order by Class,Section1,RollNo "
            Else

                strQuery = "SELECT tblAdm.*, tblCompany.FirmId FROM tblAdm, tblCompany where Continuee='Y'  order by Class,Section1,RollNo "
            End If
            strQuery2 = "SELECT tblCompany.* FROM tblCompany"


            dataSet2 = New DataSet

            ' OleDb fills ? markers by position, so the single value added here binds to the one
            ' marker. The third query has no marker and gets no value.
            reportdaStudent = New OleDbDataAdapter(strQuery, conSoft)
            If cboGroup.Text = "Single" Then
                reportdaStudent.SelectCommand.Parameters.AddWithValue("@Id", txtAdmNo.Text)
            ElseIf cboGroup.Text = "Class" Then
                reportdaStudent.SelectCommand.Parameters.AddWithValue("@Class", cboClass.Text)
            End If
            reportdaStudent.Fill(dataSet2, "QryAdm")
            reportdaStudent.Dispose()
            Dim dataAdapter5 As OleDbDataAdapter = New OleDbDataAdapter(strQuery2, conSoft)
            dataAdapter5.Fill(dataSet2, "QryCompany")
            dataAdapter5.Dispose()

            dataSet2.Dispose()

            ' Both "QryAdm" and "QryCompany" go in as one DataSet bound to the report's first
            ' table.
            cry.Database.Tables.Item(0).SetDataSource(dataSet2)

            reportForm.CRV1.ReportSource = cry

            reportForm.CRV1.RefreshReport()
            ' In preview the close handler is attached before Show, so the report is released when
            ' the viewer closes. Otherwise the report and form are disposed right after printing.
            If cboPrint.Text = "Preview" Then
                AddHandler reportForm.FormClosed, AddressOf ReportForm_FormClosed
                reportForm.Show()
            End If
            reportForm.CRV1.PrintReport()
            If cboPrint.Text <> "Preview" Then
                reportForm.CRV1.ReportSource = Nothing
                cry.Close()
                cry.Dispose()
                reportForm.Dispose()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The sender is the viewer that closed. Its report source is cleared before the document is
    ''' closed and disposed, and a source that is not a ReportDocument is just detached.
    ''' </summary>
    Private Sub ReportForm_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs)
        Dim f As frmReport = CType(sender, frmReport)
        Dim doc As ReportDocument = TryCast(f.CRV1.ReportSource, ReportDocument)
        f.CRV1.ReportSource = Nothing
        If doc IsNot Nothing Then
            doc.Close()
            doc.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Disposing right after Close releases the form and its controls immediately.
    ''' </summary>
    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Refills the sections of the chosen class on each focus, so changing the class changes the
    ''' list. Quotes in the class name are doubled to keep the SQL literal intact.
    ''' </summary>
    Private Sub cboSection_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSection.GotFocus
        FillCombo(cboSection, conSoft, "select Sec from tblSection where Clas='" & Replace(cboClass.Text, "'", "''") & "'  order by Sec", "Sec", "")
        cboSection.DroppedDown = True
    End Sub


    ''' <summary>
    ''' Opening the list on focus lets keyboard users pick without an extra click, and the combos
    ''' below do the same.
    ''' </summary>
    Private Sub cboCategory_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCategory.GotFocus
        cboCategory.DroppedDown = True
    End Sub

    Private Sub cboGroup_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboGroup.GotFocus
        cboGroup.DroppedDown = True
    End Sub

    Private Sub cboPrint_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboPrint.GotFocus
        cboPrint.DroppedDown = True
    End Sub

    Private Sub cboTerminal_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboTerminal.GotFocus
        cboTerminal.DroppedDown = True
    End Sub

    Private Sub cboClass_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboClass.GotFocus
        cboClass.DroppedDown = True
    End Sub


End Class
