' Looks up admission records by number and moves the keyboard through the admission form's fields.
' Button1 turns a typed admission number into the eight-character Id form: an "A" followed by
' seven zero-padded digits. It then passes a select on tblAdm to loadindividual. txtAdmNo applies
' the same rule for a new entry and uses isidexist to check that the Id is not already taken. Most
' detail boxes move focus forward on Enter and back on Up, recasing their text as they go.
' txtSecurity's KeyDown and KeyPress share the nonNumberEntered flag to filter characters, and the
' combo boxes open their lists when focused.
Partial Public Class frmAdmissionMaster
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "
#End Region

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If txtNo.Text = "" Then
            MsgBox("Please enter Admission No.")
            Exit Sub
        End If
        ' Uppercasing first lets a lowercase "a" prefix pass the test below.
        txtNo.Text = UCase(txtNo.Text)
        Dim var = Mid(txtNo.Text, 1, 1)
        If var = "A" Then
            ' Text that already starts with A is used as the full Id as typed. Quotes are doubled
            ' so the value stays a single SQL string literal.
            loadindividual("Select * from tblAdm where Id='" & Replace(txtNo.Text, "'", "''") & "' ")
        Else
            If Not IsNumeric(txtNo.Text) Then
                MsgBox("Please verify Admission No.")
                Exit Sub
            End If
            ' A bare number is padded to seven digits, so 42 becomes 0000042 and then A0000042 on
            ' the next line.
            txtNo.Text = Format(CInt(txtNo.Text), "0000000")
            txtNo.Text = "A" & txtNo.Text
            ' No quote doubling is needed here because the text now holds only the letter A and
            ' digits.
            loadindividual("Select * from tblAdm where Id='" & txtNo.Text & "' ")
        End If
        ' A filled candidate name is taken as a sign that a record was loaded, so the box is
        ' cleared for the next lookup. A miss leaves the normalised number in place.
        If txtCandidate.Text <> "" Then txtNo.Text = ""
    End Sub
    Private Sub txtNo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtNo.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter passes focus to Button1 rather than running the search directly.
            Button1.Focus()
        End If
    End Sub
    Private Sub cboCategory_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCategory.GotFocus
        ' Opening the list on focus lets a keyboard user pick a value without a separate click.
        cboCategory.DroppedDown = True
    End Sub
    Private Sub cboCategory_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboCategory.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter jumps to the next visible field, so a hidden rebate or bus box is skipped.
            ' With both hidden, the form is submitted at once.
            If txtRebate.Visible = True Then
                txtRebate.Focus()
            ElseIf txtBus.Visible = True Then
                txtBus.Focus()
            Else
                CmdSubmit_Click(Me, e)
            End If
        ElseIf e.KeyCode = Keys.Left Then
            txtContact2.Focus()
        End If
    End Sub
    Private Sub txtBus_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtBus.KeyDown
        If e.KeyCode = Keys.Enter Then
            CmdSubmit_Click(Me, e)
        ElseIf e.KeyCode = Keys.Up Then
            ' Up mirrors the Enter order in reverse and skips hidden fields the same way.
            If txtRebate.Visible = True Then
                txtRebate.Focus()
            ElseIf cboCategory.Visible = True Then
                cboCategory.Focus()
            Else
                txtContact2.Focus()
            End If
        End If
    End Sub
    Private Sub txtFatherOccup_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtFatherOccup.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Each text field here is proper-cased when left by Enter or Up, so "farm worker"
            ' becomes "Farm Worker". Leaving by mouse or Tab does not recase.
            txtFatherOccup.Text = StrConv(txtFatherOccup.Text, VbStrConv.ProperCase, 3)
            txtMotherOccup.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtFatherOccup.Text = StrConv(txtFatherOccup.Text, VbStrConv.ProperCase, 3)
            txtRollNo.Focus()
        End If
    End Sub
    Private Sub txtMotherOccup_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtMotherOccup.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtMotherOccup.Text = StrConv(txtMotherOccup.Text, VbStrConv.ProperCase, 3)
            txtReligion.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtMotherOccup.Text = StrConv(txtMotherOccup.Text, VbStrConv.ProperCase, 3)
            txtFatherOccup.Focus()
        End If
    End Sub
    Private Sub txtReligion_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtReligion.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtReligion.Text = StrConv(txtReligion.Text, VbStrConv.ProperCase, 3)
            txtCaste.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtReligion.Text = StrConv(txtReligion.Text, VbStrConv.ProperCase, 3)
            txtMotherOccup.Focus()
        End If
    End Sub
    Private Sub txtCaste_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCaste.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtCaste.Text = StrConv(txtCaste.Text, VbStrConv.ProperCase, 3)
            txtAcardNo.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtCaste.Text = StrConv(txtCaste.Text, VbStrConv.ProperCase, 3)
            txtReligion.Focus()
        End If
    End Sub
    Private Sub txtAcardNo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAcardNo.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Card numbers are uppercased rather than proper-cased.
            txtAcardNo.Text = StrConv(txtAcardNo.Text, VbStrConv.Uppercase, 3)
            txtBPLNo.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtAcardNo.Text = StrConv(txtAcardNo.Text, VbStrConv.Uppercase, 3)
            txtCaste.Focus()
        End If
    End Sub
    Private Sub txtBPLNo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtBPLNo.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtBPLNo.Text = StrConv(txtBPLNo.Text, VbStrConv.Uppercase, 3)
            txtBSAdmNo.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtBPLNo.Text = StrConv(txtBPLNo.Text, VbStrConv.Uppercase, 3)
            txtAcardNo.Focus()
        End If
    End Sub
    Private Sub txtBSAdmNo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtBSAdmNo.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtSecurity.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtBPLNo.Focus()
        End If
    End Sub
    ''' <summary>
    ''' KeyDown runs before KeyPress for the same key, so this flag decides whether
    ''' txtSecurity_KeyPress drops the character. Only top-row digits, keypad digits, Backspace,
    ''' the keypad Decimal key and the main-keyboard period pass.
    ''' </summary>
    Private Sub txtSecurity_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSecurity.KeyDown
        ' The flag is reset on every key so that one rejected key does not block the next.
        nonNumberEntered = False
        If e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9 Then
            If e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9 Then
                If e.KeyCode <> Keys.Back Then
                    ' The main-keyboard period passes only when Shift is not held.
                    If e.KeyCode <> Keys.Decimal AndAlso (e.KeyCode <> Keys.OemPeriod OrElse e.Shift) Then
                        nonNumberEntered = True
                    End If
                End If
            End If
        End If

        If e.KeyCode = Keys.Enter Then
            ' Leaving by Enter or Up sets the amount to two decimals: an empty box becomes 0.00
            ' and 12.5 becomes 12.50.
            If txtSecurity.Text = "" Then
                txtSecurity.Text = "0.00"
            Else
                txtSecurity.Text = Format(CType(txtSecurity.Text, Decimal), "0.00")
            End If
            txtAddress1.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            If txtSecurity.Text = "" Then
                txtSecurity.Text = "0.00"
            Else
                txtSecurity.Text = Format(CType(txtSecurity.Text, Decimal), "0.00")
            End If
            txtBSAdmNo.Focus()
        End If
    End Sub
    Private Sub txtSecurity_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSecurity.KeyPress
        If nonNumberEntered = True Then
            ' Marking the event handled keeps the character out of the box.
            e.Handled = True
        End If
    End Sub
    Private Sub txtAdmNo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAdmNo.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Only the first character is uppercased for this test; the text itself keeps the case
            ' it was typed in.
            var = Mid(UCase(txtAdmNo.Text), 1, 1)
            If var <> "A" Then
                If Not IsNumeric(txtAdmNo.Text) Then
                    MsgBox("Please verify Admission No.")
                    Exit Sub
                End If
                ' A bare number gets the same padding as in Button1_Click, so 315 becomes
                ' A0000315.
                txtAdmNo.Text = "A" & Format(CInt(txtAdmNo.Text), "0000000")
            End If
            ' Focus moves to the candidate name only when the Id is exactly eight characters and
            ' isidexist finds no tblAdm row with it. An Id already in use, or a number with more
            ' than seven digits such as 12345678 giving A12345678, shows the message instead.
            If txtAdmNo.TextLength = "8" And isidexist("select count(Id) from tblAdm where  Id = '" & Replace(txtAdmNo.Text, "'", "''") & "' ") = False Then
                txtCandidate.Focus()
            Else
                MsgBox("Please verify Admission No.")
            End If
        End If
    End Sub
    Private Sub cboStatus_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboStatus.GotFocus
        ' The status and result combos open on focus in the same way as the category combo.
        cboStatus.DroppedDown = True
    End Sub
    Private Sub cboResult_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboResult.GotFocus
        cboResult.DroppedDown = True
    End Sub
    Private Sub cboCandidate_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCandidate.SelectedIndexChanged
        If chkFather.Checked = True Then
            ' The lookup runs only while chkFather is checked. It then matches on both the
            ' candidate name and the father name, with quotes doubled in each.
            loadindividual("Select * from tblAdm  where Candidate='" & Replace(cboCandidate.Text, "'", "''") & "' and Father='" & Replace(cboFather.Text, "'", "''") & "' ")
        End If
    End Sub
End Class
