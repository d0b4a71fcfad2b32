Option Explicit On
Imports System
Imports Microsoft.VisualBasic
Imports System.Data.OleDb
Imports System.Data

Public Class frmPrevBalance

    Dim rowcounter As Integer
    Dim var As String
    Dim dbSqlCommand As OleDb.OleDbCommand
    Dim flagInsert As Boolean = False
    Dim FullPaid As String
    Dim DuplicateValue As Decimal
    Dim Id As String
    Dim GroupId As String
    ''' <summary>
    ''' Set by txtAmount_KeyDown and read by txtAmount_KeyPress for the same keystroke, so the
    ''' KeyPress handler can drop characters that are not digits, Backspace or a decimal point.
    ''' </summary>
    Dim nonNumberEntered As Boolean = False
    Dim reportdaStudent As OleDb.OleDbDataAdapter

    Private Sub frmPrevBalance_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        flagInsert = False
        lblMsg.Text = ""
        txtAdmNo.Focus()
    End Sub

    Private Sub Submit()
        Try
            Dim Paid As String

            ' An empty amount is stored as "0.00", which the next check then records as paid.
            If txtAmount.Text = "" Then txtAmount.Text = "0.00"
            ' txtName is only filled in by loadName, so this also stops a save until a lookup has
            ' found the admission number.
            If txtAdmNo.Text = "" Or txtName.Text = "" Then
                MsgBox("Please enter Name.")
                txtAdmNo.Focus()
                Exit Sub
            End If
            ' Val gives a number that is compared with "0", so "0.00" marks the balance paid ("Y")
            ' and "150.50" marks it unpaid ("N").
            If Val(txtAmount.Text) = "0" Then Paid = "Y" Else Paid = "N"
            ' Single quotes in the typed values are doubled so they stay inside the SQL string
            ' literals. Every tblFeeStatus row with this AdmNo gets the new Prev, PaidPrev and
            ' Remarks.
            strQuery = "Update tblFeeStatus set Prev='" & Replace(txtAmount.Text, "'", "''") & "',PaidPrev='" & Paid & "',Remarks='" & Replace(txtRemarks.Text, "'", "''") & "' where AdmNo='" & Replace(txtAdmNo.Text, "'", "''") & "' "
            getSQLResult(strQuery, False)
            lblMsg.Text = "Update Successfully."
            txtAdmNo.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the form from the first row the query returns, or clears the fields when no row
    ''' matches.
    ''' </summary>
    Private Sub loadName(ByVal strsql As String)
        Try
            Dim data As New DataSet()
            Dim adapter As OleDbDataAdapter
            data.Clear()
            adapter = New OleDbDataAdapter(strsql, conSoft)
            adapter.Fill(data, "tblFeeStatus")
            If data.Tables("tblFeeStatus").Rows.Count > 0 Then

                Dim row As DataRow = data.Tables("tblFeeStatus").Rows(0)
                txtName.Text = row.Item("Name").ToString
                txtClass.Text = row.Item("Class").ToString
                txtRoll.Text = row.Item("Roll").ToString
                ' Shows Prev with two decimals. An empty Prev makes CDec throw, so the Catch shows
                ' the error text and the remaining fields are not filled.
                txtAmount.Text = Format(CDec(row.Item("Prev").ToString), "0.00")
                txtRemarks.Text = row.Item("Remarks").ToString
                adapter.Dispose()
                data.Dispose()
            Else
                ' Clearing txtName here lets the caller treat an empty name as "not found".
                txtName.Text = ""
                txtClass.Text = ""
                txtRoll.Text = ""
                txtAmount.Text = ""
                txtRemarks.Text = ""
                MsgBox("No Previous Balance of this candidate")
                txtAmount.Focus()
            End If
        Catch
            MsgBox(Err.Description)
        End Try
    End Sub
    Private Sub CmdSubmit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSubmit.Click
        Submit()
    End Sub

    Private Sub CmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub txtAdmNo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAdmNo.KeyDown
        If e.KeyCode = Keys.Enter Then
            If txtAdmNo.Text = "" Then MsgBox("Please enter Admission No.") : Exit Sub
            ' Holds the first character in upper case, so "a123" is used as typed.
            var = UCase(Mid(txtAdmNo.Text, 1, 1))
            If var = "A" Then
                Call loadName("Select * from tblFeeStatus where AdmNo='" & Replace(txtAdmNo.Text, "'", "''") & "'")
            Else
                If Not IsNumeric(txtAdmNo.Text) Then MsgBox("Please enter a valid Admission No.") : Exit Sub
                ' A plain number becomes a padded code. For example, "42" becomes "A0000042",
                ' which is then written back into the box.
                txtAdmNo.Text = "A" + Format(CInt(txtAdmNo.Text), "0000000")
                Call loadName("Select * from tblFeeStatus where AdmNo='" & txtAdmNo.Text & "'")
            End If
            ' When nothing matched, loadName has already shown its own message, so the user sees
            ' two messages.
            If txtName.Text <> "" Then txtAmount.Focus() Else MsgBox("This Admission No is not registered.")
        Else
        End If
    End Sub

    Private Sub txtAmount_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAmount.KeyDown
        nonNumberEntered = False

        ' KeyDown sorts the key, and KeyPress uses the result to block the typed character.
        Select Case e.KeyCode

            'Determine whether the keystroke is a number from the top of the keyboard.
            Case 48 To 57

                'Determine whether the keystroke is a number from the keypad.
            Case 96 To 105

                'Determine whether the keystroke is a backspace.
            Case Keys.Back

                'Determine whether the keystroke is a decimal point.
            Case Keys.Decimal
            Case Keys.OemPeriod
                ' A period is allowed only without Shift. The keypad Decimal case above leaves the
                ' flag False.
                nonNumberEntered = e.Shift

                'A key other than 0-9, Backspace or the decimal point was pressed.
            Case Else
                ' Enter and the arrow keys also land here. This stops their characters from
                ' reaching the box, while the checks below still run.
                nonNumberEntered = True

        End Select
        If e.KeyCode = Keys.Enter Then
            If txtAmount.Text <> "" And Not IsNumeric(txtAmount.Text) Then MsgBox("Please enter a valid amount.") : Exit Sub
            ' A valid entry is normalised to two decimals, so "12.5" becomes "12.50".
            If txtAmount.Text <> "" Then txtAmount.Text = Format(CDec(txtAmount.Text), "0.00") Else txtAmount.Text = "0.00"
            txtRemarks.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtAdmNo.Focus()
        End If

    End Sub

    Private Sub txtAmount_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAmount.KeyPress
        If nonNumberEntered = True Then
            'Stop the character from being entered into the control.
            e.Handled = True
        End If
    End Sub

    Private Sub txtRemarks_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtRemarks.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter in the remarks box saves the record, just as the Submit button does.
            CmdSubmit_Click(Me, e)
        ElseIf e.KeyCode = Keys.Up Then
            txtAmount.Focus()
        End If
    End Sub
End Class
