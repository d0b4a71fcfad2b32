' Lets the user look up available books by title, accession number, author or publisher and shows
' the matches in a read-only grid. The user picks a search mode with a radio button. Focusing the
' combo box reloads its pick list for that mode. Pressing Enter in the combo or clicking the
' button then runs Fillgrid, which queries tblBookMaster with the combo text and binds the result
' to gridRegister.
Option Explicit On
Imports System.Data.OleDb
Public Class frmBookSearch
    Inherits System.Windows.Forms.Form
    Dim rowcounter As Integer
    Dim var As String
    Private dbSqlCommand As OleDbCommand
    Private flagInsert As Boolean = False
    Private FullPaid As String
    Private DuplicateValue As Decimal
    Private Id As String
    Private GroupId As String
    Private nonNumberEntered As Boolean = False
    Private where As String = " and Received ='N' "

    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' The checked radio button decides which column the combo text is matched against. Single
    ''' quotes are doubled so that a value like O'Brien becomes 'O''Brien' and stays inside the SQL
    ''' literal. Every mode adds Available='Y' and Status='Continue', so only such books are listed.
    ''' With no mode checked, a message is shown and no query runs.
    ''' </summary>
    Private Sub Fillgrid()
        Try
            If rdoTittle.Checked = True Then
                strQuery = "Select AccessionNo,Tittle,Author1,Author2,Author3,Society,Editor,Translator,Publisher,Class,Subject from tblBookMaster where Tittle='" & cboSelect.Text.Replace("'", "''") & "' and Available='Y' and Status ='Continue' "
            ElseIf rdoAccessionNo.Checked = True Then
                strQuery = "Select AccessionNo,Tittle,Author1,Author2,Author3,Society,Editor,Translator,Publisher,Class,Subject from tblBookMaster where AccessionNo='" & cboSelect.Text.Replace("'", "''") & "' and Available='Y' and Status ='Continue' "
            ElseIf rdoAuthor.Checked = True Then
                ' Author mode compares the text with all three author columns, so a book matches
                ' whichever slot holds the name.
                strQuery = "Select AccessionNo,Tittle,Author1,Author2,Author3,Society,Editor,Translator,Publisher,Class,Subject from tblBookMaster where (Author1='" & cboSelect.Text.Replace("'", "''") & "' or Author2='" & cboSelect.Text.Replace("'", "''") & "' or Author3='" & cboSelect.Text.Replace("'", "''") & "') and Available='Y' and Status ='Continue' "

            ElseIf rdoPublisher.Checked = True Then
                strQuery = "Select AccessionNo,Tittle,Author1,Author2,Author3,Society,Editor,Translator,Publisher,Class,Subject from tblBookMaster where Publisher='" & cboSelect.Text.Replace("'", "''") & "' and Available='Y' and Status ='Continue' "

            Else
                MsgBox("Please select search by")
                Exit Sub
            End If
            mytable = getSQLResult(strQuery, False)
            gridRegister.DataSource = mytable
            ' The eleven widths follow the select list in order (AccessionNo 100, Tittle 200, the
            ' rest 100), so changing the columns needs a matching change here.
            SetGridColWidth(mytable, gridRegister, New Integer() {100, 200, 100, 100, 100, 100, 100, 100, 100, 100, 100}, "Jordan")
            gridRegister.ReadOnly = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub frmBookSearch_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ' Checking title here means the combo's first focus loads titles.
        Items.Text = ""
        rdoTittle.Checked = True
    End Sub

    Private Sub cmdSure_Click(sender As Object, e As System.EventArgs) Handles cmdSure.Click
        Fillgrid()
    End Sub

    Private Sub rdoIssue_CheckedChanged(sender As Object, e As System.EventArgs) Handles rdoTittle.CheckedChanged
        where = ""
    End Sub

    Private Sub rdoReceived_CheckedChanged(sender As Object, e As System.EventArgs) Handles rdoAccessionNo.CheckedChanged
        where = " and Received = 'Y'"
    End Sub

    Private Sub rdoPending_CheckedChanged(sender As Object, e As System.EventArgs) Handles rdoAuthor.CheckedChanged
        where = " and Received = 'N'"
    End Sub

    ''' <summary>
    ''' The list is rebuilt on every focus, so it tracks the current mode. Titles, authors and
    ''' publishers come from tblAccountMaster rows of the matching Groupp, and accession numbers
    ''' come from tblBookMaster.
    ''' </summary>
    Private Sub cboSelect_GotFocus(sender As Object, e As System.EventArgs) Handles cboSelect.GotFocus
        If rdoTittle.Checked = True Then
            FillCombo(cboSelect, conSoft, "select Name from tblAccountMaster Where  Groupp='Book Tittle'  order by Name ", "Name", "")
        ElseIf rdoAccessionNo.Checked = True Then
            FillCombo(cboSelect, conSoft, "select AccessionNo from tblBookMaster  order by AccessionNo ", "AccessionNo", "")
        ElseIf rdoAuthor.Checked = True Then
            FillCombo(cboSelect, conSoft, "select Name from tblAccountMaster Where  Groupp='Author'  order by Name ", "Name", "")
        ElseIf rdoPublisher.Checked = True Then
            FillCombo(cboSelect, conSoft, "select Name from tblAccountMaster Where  Groupp='Publisher'  order by Name ", "Name", "")
        Else
            MsgBox("Please select search by")
            Exit Sub
        End If
        ' Opening the drop-down shows the freshly loaded choices at once.
        cboSelect.DroppedDown = True
    End Sub

    Private Sub cboSelect_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles cboSelect.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter runs the same search as the button.
            cmdSure_Click(Me, e)
        End If
    End Sub

    Private Sub cboSelect_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cboSelect.SelectedIndexChanged

    End Sub
End Class
