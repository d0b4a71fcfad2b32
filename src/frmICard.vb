' Lets a user choose a report group, class, section, terminal and print mode, then previews or
' prints admission and identity-card reports built from tblAdm over the shared OleDb connection
' conSoft. The load handler fills the terminal, class and session inputs. The print button checks
' those inputs, normalizes any admission number, writes the terminal and session into tblCompany,
' then passes control to one report builder chosen by the group text. Each builder fills a DataSet
' from its queries, binds it to a report object, places that on a new frmReport viewer and sends
' it to the printer, also showing the viewer when Preview is chosen.
Imports System.Data.OleDb
Imports Microsoft.VisualBasic
Imports Microsoft.Office.Interop


Public Class frmICard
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
    Dim Id, Class1, Terminal, GroupId As String
    Dim nonNumberEntered As Boolean = False

    Private Sub frmICard_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The group starts as "I Card", so pressing Print without changing it goes to ClassWise
        ' with the I-card report.
        cboGroup.Text = "I Card"
        FillCombo(cboTerminal, conSoft, "select Exam from tblExam  order by Id", "Exam", "")
        FillCombo(cboClass, conSoft, "select Namee from tblClass  order by Idd", "Namee", "")
        loadSession("Select Session1 from tblSession")
    End Sub

    ''' <summary>
    ''' Reads only the first row returned. With no rows the session box is blanked. A query or
    ''' connection error shows a message and leaves the box as it was.
    ''' </summary>
    Private Sub loadSession(ByVal strsql As String)
        'Display Record
        Try
            Dim ds As New DataSet
            ds.Clear()
            Dim da As New OleDb.OleDbDataAdapter(strsql, conSoft)
            da.Fill(ds, "tblSession")

            If ds.Tables("tblSession").Rows.Count > 0 Then
                Dim dr As DataRow = ds.Tables("tblSession").Rows(0)
                txtSession.Text = dr.Item("Session1").ToString
                da.Dispose()
                ds.Dispose()
            Else
                txtSession.Text = ""
            End If

        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Shared by Details, SingleId, ICard and ClassWise, and each overwrites it with a new adapter
    ''' for its own query.
    ''' </summary>
    Dim reportdaStudent As OleDbDataAdapter
    Dim Extention As String = ".Doc"

    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click

        ' Empty group, class or print mode only moves focus to that box with no message. An empty
        ' terminal is the one case that shows a prompt.
        If cboGroup.Text = "" Then
            cboGroup.Focus()
        ElseIf cboClass.Text = "" Then
            cboClass.Focus()
        ElseIf cboPrint.Text = "" Then
            cboPrint.Focus()
        ElseIf cboTerminal.Text = "" Then
            MsgBox("Please select Terminal")
        Else

            If txtAdmNo.Text <> "" Then
                ' Only the first character is checked, and an "A" in either case counts as
                ' already formatted.
                var = UCase(Mid(txtAdmNo.Text, 1, 1))
                If var = "A" Then
                    If isidexist("select count(Id) from tblAdm where  Id = '" & Replace(txtAdmNo.Text, "'", "''") & "' ") = False Then
                        MsgBox("This AdmNission o is not registered.") : Exit Sub
                    End If
                Else
                    ' A number without the "A" prefix is padded to seven digits and prefixed. For
                    ' example, "45" becomes "A0000045" before the lookup. Text that is neither
                    ' numeric nor "A"-prefixed is rejected at once.
                    If Not IsNumeric(txtAdmNo.Text) Then
                        MsgBox("This Admission No is not registered.") : Exit Sub
                    End If
                    txtAdmNo.Text = "A" & Format(CInt(txtAdmNo.Text), "0000000")

                    If isidexist("select count(Id) from tblAdm where  Id = '" & Replace(txtAdmNo.Text, "'", "''") & "' ") = False Then
                        MsgBox("This Admission No is not registered.") : Exit Sub
                    End If
                End If
            End If


            'Class
            If Me.cboGroup.Text = "Class" Then
                If Me.cboClass.Text = "" Then
                    MsgBox("Please select class.") : Exit Sub
                End If
            End If

            ' The Nature column of every tblCompany row gets "terminal - session", for example
            ' "Term 1 - 2023-24". This happens before any report is built, so report layouts that
            ' read company data can pick up the heading.
            getSQLResult("Update tblCompany set Nature= '" & Replace(cboTerminal.Text, "'", "''") & " - " & Replace(txtSession.Text, "'", "''") & "'", False)

            'Single
            If Me.cboGroup.Text = "Single" Then
                SingleId()

            ElseIf Me.cboGroup.Text = "Class" Then
                ClassWise()

            ElseIf Me.cboGroup.Text = "Adm Details" Then
                ClassWise()

            ElseIf Me.cboGroup.Text = "Adm Details Single" Then
                ClassWise()

            ElseIf Me.cboGroup.Text = "I Card" Then
                ClassWise()

            Else
                Details()
            End If


         End If
    End Sub

    ''' <summary>
    ''' Builds the general admission list. When "Photo" is checked it uses the photo layout,
    ''' otherwise the plain one.
    ''' </summary>
    Private Sub Details()
       
        Dim report As New CryAdm
        Dim report2 As New CryAdmPhoto
        Dim newform As New frmReport

        ' "Details Discontinue" is tested first, so it lists students with Continuee='N' even when
        ' a class is selected. Without a class, all continuing students are listed. With a class,
        ' the list is limited to that class and the selected section.
        If cboGroup.Text = "Details Discontinue" Then
            strQuery = "Select Id,Candidate,Father,Mother,DOB,Gender,Class,Section1,RollNo,Address1,Contact1 from tblAdm where Continuee='N' order by Class,Section1,RollNo"

        ElseIf Me.cboClass.Text = "" Then
            strQuery = "Select Id,Candidate,Father,Mother,DOB,Gender,Class,Section1,RollNo,Address1,Contact1 from tblAdm where Continuee='Y' order by Class,Section1,RollNo"

        Else
            strQuery = "Select * from tblAdm  where Class='" & Replace(cboClass.Text, "'", "''") & "'  and Section1='" & Replace(cboSection.Text, "'", "''") & "' and  Continuee='Y' order by Class,Section1,RollNo"
        End If

        Dim ds As New DataSet

        reportdaStudent = New OleDbDataAdapter(strQuery, conSoft)
        reportdaStudent.Fill(ds, "QryAdmm")
        reportdaStudent.Dispose()
        ds.Dispose()

        If chkPhoto.Checked Then
            report2.Database.Tables(0).SetDataSource(ds)
            newform.CRV1.ReportSource = report2
        Else
            report.Database.Tables(0).SetDataSource(ds)
            newform.CRV1.ReportSource = report
        End If

        ' Preview shows the viewer and also prints. Print mode prints and then releases the viewer
        ' and both report objects.
        If cboPrint.Text = "Preview" Then
            newform.Show()
            newform.CRV1.PrintReport()
        Else

            newform.CRV1.PrintReport()
            newform.Close()
            newform.Dispose()
            report.Close()
            report.Dispose()
            report2.Close()
            report2.Dispose()

        End If
    End Sub

    ''' <summary>
    ''' Loads one student by admission number into QryAdm and all tblCompany rows into QryCompany.
    ''' Both tables sit in one DataSet, which is handed to the report through its first table.
    ''' </summary>
    Private Sub SingleId()
        'Single
        Dim report As New CryAdmit
        Dim newform As New frmReport

        ' The two tables are listed with no join condition. Each matching student row is therefore
        ' paired with every tblCompany row, which is how FirmId reaches each output row.
        strQuery = "SELECT tblAdm.*, tblCompany.FirmId FROM tblAdm, tblCompany where Id ='" & Replace(txtAdmNo.Text, "'", "''") & "' "
        strQuery2 = "SELECT tblCompany.* FROM tblCompany"

        Dim ds As New DataSet

        reportdaStudent = New OleDbDataAdapter(strQuery, conSoft)
        reportdaStudent.Fill(ds, "QryAdm")
        reportdaStudent.Dispose()

        Dim reportdaStudent2 As New OleDbDataAdapter(strQuery2, conSoft)
        reportdaStudent2.Fill(ds, "QryCompany")
        reportdaStudent2.Dispose()
        ds.Dispose()


        report.Database.Tables(0).SetDataSource(ds)

        ' The report is printed in both modes. Preview only adds showing the viewer first.
        If cboPrint.Text = "Preview" Then
            newform.Show()
        End If

        newform.CRV1.ReportSource = report
        newform.CRV1.RefreshReport()
        newform.CRV1.PrintReport()
    End Sub

    Private Sub ICard()
        'Report is sort wise
        Dim report As New CryIcard2
        Dim newform As New frmReport

        ' Selects every student of the chosen class, with no filter on section or continuation.
        strQuery = "SELECT * FROM tblAdm   where Class ='" & Replace(cboClass.Text, "'", "''") & "' "
        Dim ds As New DataSet

        reportdaStudent = New OleDbDataAdapter(strQuery, conSoft)
        reportdaStudent.Fill(ds, "QryAdm")
        reportdaStudent.Dispose()

        ds.Dispose()
        report.Database.Tables(0).SetDataSource(ds)

        newform.CRV1.ReportSource = report

        If cboPrint.Text = "Preview" Then
            newform.Show()
        End If

        newform.CRV1.ReportSource = report
        newform.CRV1.RefreshReport()
        newform.CRV1.PrintReport()

    End Sub

    ''' <summary>
    ''' Prints admit, admission-detail or I-card reports. The scope is either one student, when an
    ''' admission number is given, or the continuing students of the chosen class and section.
    ''' </summary>
    Private Sub ClassWise()
        'Report is sort wise
        Dim reportn As CryAdmit
        Dim report1 As CryAdmission
        Dim report As CryIcard2

        Dim newform As frmReport
        Dim reportdaStudent2 As OleDbDataAdapter
        Try
            reportn = New CryAdmit
            report1 = New CryAdmission
            report = New CryIcard2
            newform = New frmReport

            ' A filled admission number overrides the class and section filters, so "I Card" with
            ' a number prints a card for that one student.
            If txtAdmNo.Text <> "" Then
                strQuery = "SELECT tblAdm.*, tblCompany.FirmId FROM tblAdm, tblCompany where Id ='" & Replace(txtAdmNo.Text, "'", "''") & "' order by Class,Section1,RollNo "
            Else
                strQuery = "SELECT tblAdm.*, tblCompany.FirmId FROM tblAdm, tblCompany where class ='" & Replace(cboClass.Text, "'", "''") & "' and Section1='" & Replace(cboSection.Text, "'", "''") & "' and Continuee='Y' order by Class,Section1,RollNo "
            End If

            strQuery2 = "SELECT tblCompany.* FROM tblCompany"

            Dim ds As New DataSet
            reportdaStudent = New OleDbDataAdapter(strQuery, conSoft)
            reportdaStudent.Fill(ds, "QryAdm")
            reportdaStudent.Dispose()


            reportdaStudent2 = New OleDbDataAdapter(strQuery2, conSoft)
            reportdaStudent2.Fill(ds, "QryCompany")
            reportdaStudent2.Dispose()
            ds.Dispose()

            ' The group text picks the layout. Both "Adm Details" groups use the admission layout,
            ' "I Card" uses the card layout, and "Class" gets the admit layout.
            If cboGroup.Text = "Adm Details" Or cboGroup.Text = "Adm Details Single" Then
                report1.Database.Tables(0).SetDataSource(ds)
                newform.CRV1.ReportSource = report1

            ElseIf cboGroup.Text = "I Card" Then
                report.Database.Tables(0).SetDataSource(ds)
                newform.CRV1.ReportSource = report
            Else
                reportn.Database.Tables(0).SetDataSource(ds)
                newform.CRV1.ReportSource = reportn
            End If

            If cboPrint.Text = "Preview" Then
                newform.Show()
            End If

            newform.CRV1.RefreshReport()
            newform.CRV1.PrintReport()

            ' In Print mode all three report objects and the viewer are released after printing.
            ' In Preview mode only the two reports not shown are released, so the open viewer
            ' keeps a live report. For example, Preview with "I Card" disposes reportn and report1
            ' but keeps report.
            If cboPrint.Text <> "Preview" OrElse newform.CRV1.ReportSource IsNot reportn Then reportn.Close() : reportn.Dispose()
            If cboPrint.Text <> "Preview" OrElse newform.CRV1.ReportSource IsNot report1 Then report1.Close() : report1.Dispose()
            If cboPrint.Text <> "Preview" OrElse newform.CRV1.ReportSource IsNot report Then report.Close() : report.Dispose()
            If cboPrint.Text <> "Preview" Then newform.Dispose()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub cboSection_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSection.GotFocus
        ' The section list is refilled from tblSection each time this box gets focus. That way it
        ' always matches the class currently selected, and an empty class gives sections stored
        ' with an empty Clas.
        FillCombo(cboSection, conSoft, "select Sec from tblSection where Clas='" & Replace(cboClass.Text, "'", "''") & "'  order by Sec", "Sec", "")
        cboSection.DroppedDown = True
    End Sub

    Private Sub cboCategory_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCategory.GotFocus
        ' The drop-down opens as soon as the box gets focus, whether by click or by tabbing. The
        ' other combo boxes below follow the same pattern.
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
