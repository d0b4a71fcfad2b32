' Lets the user choose how to filter admission records (by class and section, category, gender, a
' nonzero money column, a BPL number, free status, or none), then fills a Crystal report from
' tblAdm and previews or prints it. On load the form selects "ALL" and fills the class list. The
' print button checks that the chosen grouping has the input it needs before calling Details,
' which builds the query on the shared strQuery and conSoft connection. Each combo opens its list
' on focus, and the section list is rebuilt from the chosen class each time.
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Data.OleDb
Imports System.Math
Public Class frmDetails
#Region " Windows Form Designer generated code "

#End Region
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
    ''' <summary>
    ''' Created anew on each Details run and disposed once it has filled the report data.
    ''' </summary>
    Dim reportdaStudent As OleDb.OleDbDataAdapter
    Dim Extention As String = ".Doc"
    ''' <summary>
    ''' "ALL" matches none of the named groups in Details, so the first report run without changes
    ''' lists every admission row.
    ''' </summary>
    Private Sub frmDetails_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cboGroup.Text = "ALL"
        FillCombo(cboClass, conSoft, "select Namee from tblClass  order by Idd", "Namee", "")
        cboGroup.Focus()

    End Sub

    ''' <summary>
    ''' Puts Session1 from the first returned row into txtSession and clears the box when no rows
    ''' come back; any error is shown in a message box instead of being raised.
    ''' </summary>
    Private Sub loadSession(ByVal strsql As String)
        Try
            Dim dss As New DataSet
            Dim dasAdmn_aod As OleDbDataAdapter
            Dim drAdmn_aod As DataRow
            dss.Clear()
            dasAdmn_aod = New OleDbDataAdapter(strsql, conSoft)
            dasAdmn_aod.Fill(dss, "tblSession")
            If dss.Tables("tblSession").Rows.Count > 0 Then
                drAdmn_aod = dss.Tables("tblSession").Rows(0)
                txtSession.Text = drAdmn_aod("Session1").ToString
                dasAdmn_aod.Dispose()
                dss.Dispose()
            Else
                txtSession.Text = ""
            End If
        Catch
            MsgBox(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' An empty group, a missing filter value for the chosen group, or an empty print mode only
    ''' moves focus to that combo, and no report is built.
    ''' </summary>
    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click


        If cboGroup.Text = "" Then
            cboGroup.Focus()
        Else
            If cboGroup.Text = "ClassWise" Then
                If cboClass.Text = "" Then
                    cboClass.Focus()
                    Exit Sub
                End If
            End If
            If cboGroup.Text = "Category Wise" Then
                If cboCategory.Text = "" Then
                    cboCategory.Focus()
                    Exit Sub
                End If
            End If
            If cboGroup.Text = "Gender Wise" Then
                If cboGender.Text = "" Then
                    cboGender.Focus()
                    Exit Sub
                End If
            End If
            If cboPrint.Text = "" Then
                cboPrint.Focus()
            Else
                Details()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Group texts must match these literals exactly; any other text, including "ALL", falls to the
    ''' unfiltered query, and every branch orders rows by class, section and roll number.
    ''' </summary>
    Private Sub Details()
        Dim OrderRept As New CryAdmCat
        Dim dss As DataSet
        Dim frm As New frmReport
        Dim values As New List(Of String)
        If cboGroup.Text = "ClassWise" Then

            ' ClassWise binds two values, so class and section must be added in the same order as
            ' the placeholders.
            strQuery = "Select * from tblAdm  where Class=? and Section1=? order by Class,Section1,RollNo"
            values.Add(cboClass.Text)
            values.Add(cboSection.Text)

        ElseIf cboGroup.Text = "Category Wise" Then

            strQuery = "Select * from tblAdm  where Category=? order by Class,Section1,RollNo"
            values.Add(cboCategory.Text)
        ElseIf cboGroup.Text = "Gender Wise" Then

            strQuery = "Select * from tblAdm  where Gender=? order by Class,Section1,RollNo"
            values.Add(cboGender.Text)
        ElseIf cboGroup.Text = "Security Money Wise" Then

            strQuery = "Select * from tblAdm  where SecurityMoney<>0.00  order by Class,Section1,RollNo"
        ElseIf cboGroup.Text = "Transaport Wise" Then

            strQuery = "Select * from tblAdm  where Bus<>0.00 order by Class,Section1,RollNo"
        ElseIf cboGroup.Text = "Rebate Wise" Then

            strQuery = "Select * from tblAdm  where Rebate<>0.00 order by Class,Section1,RollNo"
        ElseIf cboGroup.Text = "BPL Wise" Then

            strQuery = "Select * from tblAdm  where BPLNo<>'' order by Class,Section1,RollNo"
        ElseIf cboGroup.Text = "Free Wise" Then

            strQuery = "Select * from tblAdm  where Continuee='F' order by Class,Section1,RollNo"

        Else
            strQuery = "Select * from tblAdm order by Class,Section1,RollNo"
        End If

        dss = New DataSet
        reportdaStudent = New OleDb.OleDbDataAdapter(strQuery, conSoft)
        ' OleDb binds "?" placeholders by position, not by name, so the list order decides which
        ' value each placeholder receives.
        For Each value As String In values
            reportdaStudent.SelectCommand.Parameters.AddWithValue("?", value)
        Next
        reportdaStudent.Fill(dss, "QryAdm")
        reportdaStudent.Dispose()
        dss.Dispose()
        OrderRept.Database.Tables(0).SetDataSource(dss)
        ' In Preview mode the viewer form is shown before the report is attached, so the user sees
        ' it load.
        If cboPrint.Text = "Preview" Then
            frm.Show()
        End If
        frm.CRV1.ReportSource = OrderRept
        frm.CRV1.RefreshReport()

        ' The print call runs in both modes, so Preview also starts a print.
        frm.CRV1.PrintReport()
        ' Outside Preview the viewer and report are released right after printing; in Preview they
        ' stay alive for the open form.
        If cboPrint.Text <> "Preview" Then
            frm.Dispose()
            OrderRept.Close()
            OrderRept.Dispose()
        End If

    End Sub


    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub cboSection_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSection.GotFocus
        ' Each time the section combo gets focus it is refilled with the sections of the class now
        ' selected, and single quotes are doubled so a class such as A'B is sent as 'A''B'.
        FillCombo(cboSection, conSoft, "select Sec from tblSection where Clas='" & Replace(cboClass.Text, "'", "''") & "'  order by Sec", "Sec", "")
        cboSection.DroppedDown = True
    End Sub

    Private Sub cboCategory_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)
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

    ''' <summary>
    ''' Opens the category list on focus, the same as the other combos.
    ''' </summary>
    Private Sub cboCategory_GotFocus1(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCategory.GotFocus
        cboCategory.DroppedDown = True
    End Sub


    Private Sub cboGender_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboGender.GotFocus
        cboGender.DroppedDown = True
    End Sub
End Class
