' Keyboard and click handlers for the fee book entry form. An admission number typed in txtAdmNo
' is normalised and looked up through loadName, and the result decides whether focus moves to the
' name box, cboPrev or cboM1. The fee-head boxes accept only digits, Backspace and a single
' decimal point. Enter rewrites a box as a two-decimal amount and moves to the next head, and some
' heads call Total on the way, while Up moves back. Filtering is split across KeyDown, which
' decides, and KeyPress, which cancels, and the two share the form field nonNumberEntered. The
' grid, cboUpdate and cmdOut2 handlers cover browsing saved entries and switching the command
' buttons.
Partial Public Class frmFeeBook
	Inherits System.Windows.Forms.Form
	
    ''' <summary>
    ''' A mouse click on the grid and a change of its current cell both run GridClick, so moving
    ''' through rows with the keyboard takes the same path as clicking them.
    ''' </summary>
    Private Sub gridView_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles gridView.Click
        GridClick()
    End Sub

    ''' <summary>
    ''' This event also fires when the current cell is changed from code, not just by the user, so
    ''' GridClick can run without any click at all.
    ''' </summary>
    Private Sub gridView_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles gridView.CurrentCellChanged
        GridClick()
    End Sub

    ''' <summary>
    ''' Hides the grid panel and returns the form to its normal layout.
    ''' </summary>
    Private Sub cmdClose_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdClose.Click
        ' Once the grid is hidden, Esc triggers cmdExit, because a form's CancelButton is clicked
        ' when Esc is pressed.
        Me.CancelButton = cmdExit
        gridView.Visible = False
        cmdClose.Visible = False
        GroupBox2.Visible = False
    End Sub

    ''' <summary>
    ''' Enter looks up the typed admission number and routes focus by the result, and Up goes back
    ''' to the date picker. Any other key is left to the text box.
    ''' </summary>
    Private Sub txtAdmNo_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtAdmNo.KeyDown
        If eventArgs.KeyCode = System.Windows.Forms.Keys.Return Then
            ' An empty box skips the lookup and the status checks and hands focus straight to
            ' cboName.
            If txtAdmNo.Text = "" Then
                cboName.Focus()
                Exit Sub
            Else
                ' Only the first character, uppercased, picks the branch. For example, "a0000042"
                ' takes the "A" branch, but the query still uses the text exactly as typed.
                Select Case UCase(Mid(txtAdmNo.Text, 1, 1))
                    Case "A"
                        ' The typed text goes into the query as it stands, with single quotes
                        ' doubled so that a quote in the text cannot end the SQL string literal
                        ' early.
                        loadName("Select * from tblAdm where Id='" & Replace(txtAdmNo.Text, "'", "''") & "'")
                    Case Else
                        ' Any admission number not starting with "A" is read as a bare number and
                        ' rebuilt into the stored form. For example, "42" becomes "A0000042". Text
                        ' that is not numeric is reported as not registered, and CInt rounds a
                        ' fractional value such as "42.6" to 43.
                        If Not IsNumeric(txtAdmNo.Text) Then
                            MsgBox("This Admission No is not registered.")
                            Exit Sub
                        End If
                        ' The "0000000" pattern is a minimum width, not a limit, so 12345678
                        ' becomes "A12345678". The rebuilt text also replaces what the user typed,
                        ' so the box shows the stored form.
                        txtAdmNo.Text = "A" & Format(CInt(txtAdmNo.Text), "0000000")
                        ' The rebuilt value is made only from "A" and the formatted number, so no
                        ' quote doubling is applied before it goes into the query.
                        loadName("Select * from tblAdm where Id='" & txtAdmNo.Text & "'")
                End Select
            End If
            ' A non-empty cboName after loadName is the only sign used here that a matching record
            ' was found. If it is empty, the not-registered message is shown and focus stays in
            ' txtAdmNo.
            If cboName.Text <> "" Then
                ' Conti is checked after the lookup. "N" stops with the closed-account message and
                ' leaves focus in txtAdmNo, so the closed test has to come before the
                ' free-candidate test.
                If Conti = "N" Then
                    MsgBox("A/c of This Candidate has been closed.")
                    Exit Sub
                End If
                ' A free candidate gets a message and then skips the month combos, jumping to
                ' cboPrev. Any other value of Conti goes on to cboM1.
                If Conti = "F" Then MsgBox("This is Free Candidate.")
                If Conti = "F" Then
                    cboPrev.Focus()
                Else
                    cboM1.Focus()
                End If
            Else
                MsgBox("This Admission No is not registered.")
            End If
        ElseIf eventArgs.KeyCode = System.Windows.Forms.Keys.Up Then
            ' Up from the admission number moves back to dtpDated, the field before it in the
            ' keyboard order.
            dtpDated.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Does anything only while cmdSubmit is enabled. It disables Submit and re-enables New,
    ''' Delete, Grid and Print, so pressing it when Submit is already off leaves the buttons
    ''' unchanged.
    ''' </summary>
    Private Sub cmdOut2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOut2.Click
        If cmdSubmit.Enabled = True Then
            cmdNew.Enabled = True
            cmdDelete.Enabled = True
            cmdGrid.Enabled = True
            cmdSubmit.Enabled = False
            cmdPrint.Enabled = True
        End If
    End Sub

    Private Sub cboUpdate_GotFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboUpdate.GotFocus
        ' The list is rebuilt from tblFeeBook each time the combo gains focus, so entries saved
        ' since the last visit appear, with the highest EntryNo first.
        FillCombo(cboUpdate, conSoft, "select EntryNo from tblFeeBook  order by EntryNo desc ", "EntryNo", "")
        ' Opening the list at once lets the user pick an entry with the arrow keys without
        ' pressing F4 or clicking.
        cboUpdate.DroppedDown = True
    End Sub

    Private Sub cboUpdate_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboUpdate.SelectedIndexChanged
        ' Loads only the record whose EntryNo and Status both match. The same entry number under a
        ' status other than the one in cboStatus is not loaded, and both values have their quotes
        ' doubled.
        loadindividual("Select * from tblFeeBook where EntryNo='" & Replace(cboUpdate.Text, "'", "''") & "' and Status='" & Replace(cboStatus.Text, "'", "''") & "' ")
    End Sub

    Private Sub txtTotal_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtTotal.KeyDown
        ' nonNumberEntered is one form field shared by all the amount boxes. Clearing it at the
        ' start of this KeyDown stops a key rejected earlier, even in another box, from blocking
        ' this keystroke.
        nonNumberEntered = False
        ' KeyDown makes the decision and KeyPress for the same keystroke acts on it, because only
        ' KeyPress can cancel the character. Unshifted top-row digits, keypad digits, Backspace
        ' and a single decimal point, from the keypad or the main keyboard, are allowed.
        ' Enter also falls outside the allowed set, so its KeyPress is swallowed as well.
        If eventArgs.KeyCode < Asc("0"c) OrElse eventArgs.KeyCode > Asc("9"c) OrElse eventArgs.Shift Then
            If eventArgs.KeyCode < System.Windows.Forms.Keys.NumPad0 OrElse eventArgs.KeyCode > System.Windows.Forms.Keys.NumPad9 Then
                If eventArgs.KeyCode <> System.Windows.Forms.Keys.Back Then
                    ' The point check uses the text as it stands before this key is applied. For
                    ' "12" a point is accepted, for "12.5" a second point is rejected, and Shift
                    ' with the period key is rejected too. Digits are never tested against the
                    ' point, so "12.50" can still be typed.
                    If (eventArgs.KeyCode <> System.Windows.Forms.Keys.Decimal AndAlso (eventArgs.KeyCode <> System.Windows.Forms.Keys.OemPeriod OrElse eventArgs.Shift)) OrElse txtTotal.Text.Contains(".") Then
                        nonNumberEntered = True
                    End If
                End If
            End If
        End If
        If eventArgs.KeyCode = System.Windows.Forms.Keys.Return Then
            If txtTotal.Text <> "" Then
                ' CDec parses the text, and the format always gives two decimals. For example, "7"
                ' becomes "7.00" and "12.5" becomes "12.50".
                txtTotal.Text = Format(CDec(txtTotal.Text), "0.00")
            Else
                ' An empty box is written as "0.00" instead of being parsed, so the later steps
                ' see a number rather than empty text.
                txtTotal.Text = "0.00"
            End If
            txtRemarks.Focus()
        ElseIf eventArgs.KeyCode = System.Windows.Forms.Keys.Up Then
            txtAdmNo.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Acts on the flag that txtTotal_KeyDown set for the same keystroke. Because KeyDown fires
    ''' before KeyPress, the flag is up to date when this handler reads it.
    ''' </summary>
    Private Sub txtTotal_KeyPress(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtTotal.KeyPress
        If nonNumberEntered = True Then
            'Stop the character from being entered into the control.
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub txtRemarks_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtRemarks.KeyDown
        If eventArgs.KeyCode = System.Windows.Forms.Keys.Return Then
            ' Enter in the remarks box submits the form directly, passing the key arguments as the
            ' EventArgs that the click handler expects.
            CmdSubmit_Click(Me, eventArgs)
        ElseIf eventArgs.KeyCode = System.Windows.Forms.Keys.Up Then
            ' Up goes back to txtTotal, mirroring txtTotal's Enter, which moves to txtRemarks.
            txtTotal.Focus()
        End If
    End Sub
	
    Private Sub cboCategory_GotFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboCategory.GotFocus
        ' Opening the list on focus lets the category be chosen with the keyboard right away.
        cboCategory.DroppedDown = True
    End Sub

    Private Sub cboCategory_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles cboCategory.KeyDown
        If eventArgs.KeyCode = System.Windows.Forms.Keys.Return Then
            ' The text must match "New Admission" exactly for LoadGeneralFee to run. Any other
            ' category goes straight on to cboM1.
            If cboCategory.Text = "New Admission" Then LoadGeneralFee()
            cboM1.Focus()
        ElseIf eventArgs.KeyCode = System.Windows.Forms.Keys.Left Then
            txtAdmNo.Focus()
        End If
    End Sub
	
	Private Sub LoadGeneralFee()

	End Sub
	
    ''' <summary>
    ''' Uses the same digit, Backspace and single-point filter as txtTotal. This box starts the
    ''' chain that runs txtAdmForm, txtAdmFee, txtSecurity, txtHealth, txtExam, txtFunction,
    ''' txtLibrary, txtMisc, txtComputer, txtPrevious.
    ''' </summary>
    Private Sub txtAdmForm_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtAdmForm.KeyDown
        nonNumberEntered = False
        If eventArgs.KeyCode < Asc("0"c) OrElse eventArgs.KeyCode > Asc("9"c) OrElse eventArgs.Shift Then
            If eventArgs.KeyCode < System.Windows.Forms.Keys.NumPad0 OrElse eventArgs.KeyCode > System.Windows.Forms.Keys.NumPad9 Then
                If eventArgs.KeyCode <> System.Windows.Forms.Keys.Back Then
                    If (eventArgs.KeyCode <> System.Windows.Forms.Keys.Decimal AndAlso (eventArgs.KeyCode <> System.Windows.Forms.Keys.OemPeriod OrElse eventArgs.Shift)) OrElse txtAdmForm.Text.Contains(".") Then
                        nonNumberEntered = True
                    End If
                End If
            End If
        End If
        If eventArgs.KeyCode = System.Windows.Forms.Keys.Return Then
            If txtAdmForm.Text <> "" Then
                txtAdmForm.Text = Format(CDec(txtAdmForm.Text), "0.00")
            Else
                txtAdmForm.Text = "0.00"
            End If
            ' Total runs only after the text has been normalised, so an empty box has already
            ' become "0.00" when it runs.
            Total()
            txtAdmFee.Focus()
        ElseIf eventArgs.KeyCode = System.Windows.Forms.Keys.Up Then
            ' Up goes back to the last combo, searched from cboEx3 down to cboM2, whose text is
            ' neither "No" nor empty. For example, with cboEx3 and cboEx2 set to "No" and cboEx1
            ' holding other text, focus lands on cboEx1. If none qualifies, focus goes to cboM1.
            If (cboEx3.Text <> "No" And cboEx3.Text <> "") Then
                cboEx3.Focus()
            ElseIf (cboEx2.Text <> "No" And cboEx2.Text <> "") Then
                cboEx2.Focus()
            ElseIf (cboEx1.Text <> "No" And cboEx1.Text <> "") Then
                cboEx1.Focus()
            ElseIf (cboAnnual.Text <> "No" And cboAnnual.Text <> "") Then
                cboAnnual.Focus()
            ElseIf (cboM3.Text <> "No" And cboM3.Text <> "") Then
                cboM3.Focus()
            ElseIf (cboM2.Text <> "No" And cboM2.Text <> "") Then
                cboM2.Focus()
            Else
                cboM1.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same filter and Enter handling as the other amount boxes, with Total called after
    ''' formatting.
    ''' </summary>
    Private Sub txtAdmFee_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtAdmFee.KeyDown
        nonNumberEntered = False
        If eventArgs.KeyCode < Asc("0"c) OrElse eventArgs.KeyCode > Asc("9"c) OrElse eventArgs.Shift Then
            If eventArgs.KeyCode < System.Windows.Forms.Keys.NumPad0 OrElse eventArgs.KeyCode > System.Windows.Forms.Keys.NumPad9 Then
                If eventArgs.KeyCode <> System.Windows.Forms.Keys.Back Then
                    If (eventArgs.KeyCode <> System.Windows.Forms.Keys.Decimal AndAlso (eventArgs.KeyCode <> System.Windows.Forms.Keys.OemPeriod OrElse eventArgs.Shift)) OrElse txtAdmFee.Text.Contains(".") Then
                        nonNumberEntered = True
                    End If
                End If
            End If
        End If
        If eventArgs.KeyCode = System.Windows.Forms.Keys.Return Then
            If txtAdmFee.Text <> "" Then
                txtAdmFee.Text = Format(CDec(txtAdmFee.Text), "0.00")
            Else
                txtAdmFee.Text = "0.00"
            End If
            Total()
            ' Enter moves on to txtSecurity, so txtAnnual through txtBus are not in this forward
            ' path.
            txtSecurity.Focus()
        ElseIf eventArgs.KeyCode = System.Windows.Forms.Keys.Up Then
            txtAdmForm.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Starts a second chain, txtAnnual, txtTution, txtElectric, txtSports, txtBookStationary,
    ''' txtBus, which rejoins the first at txtSecurity.
    ''' </summary>
    Private Sub txtAnnual_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtAnnual.KeyDown
        nonNumberEntered = False
        If eventArgs.KeyCode < Asc("0"c) OrElse eventArgs.KeyCode > Asc("9"c) OrElse eventArgs.Shift Then
            If eventArgs.KeyCode < System.Windows.Forms.Keys.NumPad0 OrElse eventArgs.KeyCode > System.Windows.Forms.Keys.NumPad9 Then
                If eventArgs.KeyCode <> System.Windows.Forms.Keys.Back Then
                    If (eventArgs.KeyCode <> System.Windows.Forms.Keys.Decimal AndAlso (eventArgs.KeyCode <> System.Windows.Forms.Keys.OemPeriod OrElse eventArgs.Shift)) OrElse txtAnnual.Text.Contains(".") Then
                        nonNumberEntered = True
                    End If
                End If
            End If
        End If
        ' This box formats its text on Enter, but Total is not called here; the next call comes
        ' from a box that does call it, such as txtSecurity.
        If eventArgs.KeyCode = System.Windows.Forms.Keys.Return Then
            If txtAnnual.Text <> "" Then
                txtAnnual.Text = Format(CDec(txtAnnual.Text), "0.00")
            Else
                txtAnnual.Text = "0.00"
            End If
            txtTution.Focus()
        ElseIf eventArgs.KeyCode = System.Windows.Forms.Keys.Up Then
            ' Up from txtAnnual goes to txtAdmFee, the same field that txtSecurity returns to.
            txtAdmFee.Focus()
        End If
    End Sub
	
    ''' <summary>
    ''' Formats and moves on without calling Total, like txtAnnual.
    ''' </summary>
    Private Sub txtTution_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtTution.KeyDown
        nonNumberEntered = False
        If eventArgs.KeyCode < Asc("0"c) OrElse eventArgs.KeyCode > Asc("9"c) OrElse eventArgs.Shift Then
            If eventArgs.KeyCode < System.Windows.Forms.Keys.NumPad0 OrElse eventArgs.KeyCode > System.Windows.Forms.Keys.NumPad9 Then
                If eventArgs.KeyCode <> System.Windows.Forms.Keys.Back Then
                    If (eventArgs.KeyCode <> System.Windows.Forms.Keys.Decimal AndAlso (eventArgs.KeyCode <> System.Windows.Forms.Keys.OemPeriod OrElse eventArgs.Shift)) OrElse txtTution.Text.Contains(".") Then
                        nonNumberEntered = True
                    End If
                End If
            End If
        End If
        If eventArgs.KeyCode = System.Windows.Forms.Keys.Return Then
            If txtTution.Text <> "" Then
                txtTution.Text = Format(CDec(txtTution.Text), "0.00")
            Else
                txtTution.Text = "0.00"
            End If
            txtElectric.Focus()
        ElseIf eventArgs.KeyCode = System.Windows.Forms.Keys.Up Then
            txtAnnual.Focus()
        End If
    End Sub
	
    ''' <summary>
    ''' Despite its name, this handler is wired to txtElectric. It filters keys and on Enter moves
    ''' on to txtSports.
    ''' </summary>
    Private Sub txtPupil_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtElectric.KeyDown
        nonNumberEntered = False
        If eventArgs.KeyCode < Asc("0"c) OrElse eventArgs.KeyCode > Asc("9"c) OrElse eventArgs.Shift Then
            If eventArgs.KeyCode < System.Windows.Forms.Keys.NumPad0 OrElse eventArgs.KeyCode > System.Windows.Forms.Keys.NumPad9 Then
                If eventArgs.KeyCode <> System.Windows.Forms.Keys.Back Then
                    If (eventArgs.KeyCode <> System.Windows.Forms.Keys.Decimal AndAlso (eventArgs.KeyCode <> System.Windows.Forms.Keys.OemPeriod OrElse eventArgs.Shift)) OrElse txtElectric.Text.Contains(".") Then
                        nonNumberEntered = True
                    End If
                End If
            End If
        End If
        If eventArgs.KeyCode = System.Windows.Forms.Keys.Return Then
            If txtElectric.Text <> "" Then
                txtElectric.Text = Format(CDec(txtElectric.Text), "0.00")
            Else
                txtElectric.Text = "0.00"
            End If
            txtSports.Focus()
        ElseIf eventArgs.KeyCode = System.Windows.Forms.Keys.Up Then
            txtTution.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Despite its name, this handler is wired to txtSports. It filters keys and on Enter moves on
    ''' to txtBookStationary.
    ''' </summary>
    Private Sub txtPoorBoys_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtSports.KeyDown
        nonNumberEntered = False
        If eventArgs.KeyCode < Asc("0"c) OrElse eventArgs.KeyCode > Asc("9"c) OrElse eventArgs.Shift Then
            If eventArgs.KeyCode < System.Windows.Forms.Keys.NumPad0 OrElse eventArgs.KeyCode > System.Windows.Forms.Keys.NumPad9 Then
                If eventArgs.KeyCode <> System.Windows.Forms.Keys.Back Then
                    If (eventArgs.KeyCode <> System.Windows.Forms.Keys.Decimal AndAlso (eventArgs.KeyCode <> System.Windows.Forms.Keys.OemPeriod OrElse eventArgs.Shift)) OrElse txtSports.Text.Contains(".") Then
                        nonNumberEntered = True
                    End If
                End If
            End If
        End If
        If eventArgs.KeyCode = System.Windows.Forms.Keys.Return Then
            If txtSports.Text <> "" Then
                txtSports.Text = Format(CDec(txtSports.Text), "0.00")
            Else
                txtSports.Text = "0.00"
            End If
            txtBookStationary.Focus()
        ElseIf eventArgs.KeyCode = System.Windows.Forms.Keys.Up Then
            ' Up from the sports box returns to txtElectric, the field before it.
            txtElectric.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Formats on Enter and passes focus to txtBus, the last box of the second chain.
    ''' </summary>
    Private Sub txtBookStationary_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtBookStationary.KeyDown
        nonNumberEntered = False
        If eventArgs.KeyCode < Asc("0"c) OrElse eventArgs.KeyCode > Asc("9"c) OrElse eventArgs.Shift Then
            If eventArgs.KeyCode < System.Windows.Forms.Keys.NumPad0 OrElse eventArgs.KeyCode > System.Windows.Forms.Keys.NumPad9 Then
                If eventArgs.KeyCode <> System.Windows.Forms.Keys.Back Then
                    If (eventArgs.KeyCode <> System.Windows.Forms.Keys.Decimal AndAlso (eventArgs.KeyCode <> System.Windows.Forms.Keys.OemPeriod OrElse eventArgs.Shift)) OrElse txtBookStationary.Text.Contains(".") Then
                        nonNumberEntered = True
                    End If
                End If
            End If
        End If
        If eventArgs.KeyCode = System.Windows.Forms.Keys.Return Then
            If txtBookStationary.Text <> "" Then
                txtBookStationary.Text = Format(CDec(txtBookStationary.Text), "0.00")
            Else
                txtBookStationary.Text = "0.00"
            End If
            txtBus.Focus()
        ElseIf eventArgs.KeyCode = System.Windows.Forms.Keys.Up Then
            txtSports.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Enter from txtBus jumps into the first chain at txtSecurity. Up goes back only to
    ''' txtBookStationary.
    ''' </summary>
    Private Sub txtBus_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtBus.KeyDown
        nonNumberEntered = False
        If eventArgs.KeyCode < Asc("0"c) OrElse eventArgs.KeyCode > Asc("9"c) OrElse eventArgs.Shift Then
            If eventArgs.KeyCode < System.Windows.Forms.Keys.NumPad0 OrElse eventArgs.KeyCode > System.Windows.Forms.Keys.NumPad9 Then
                If eventArgs.KeyCode <> System.Windows.Forms.Keys.Back Then
                    If (eventArgs.KeyCode <> System.Windows.Forms.Keys.Decimal AndAlso (eventArgs.KeyCode <> System.Windows.Forms.Keys.OemPeriod OrElse eventArgs.Shift)) OrElse txtBus.Text.Contains(".") Then
                        nonNumberEntered = True
                    End If
                End If
            End If
        End If
        If eventArgs.KeyCode = System.Windows.Forms.Keys.Return Then
            If txtBus.Text <> "" Then
                txtBus.Text = Format(CDec(txtBus.Text), "0.00")
            Else
                txtBus.Text = "0.00"
            End If
            ' The second chain rejoins the first at txtSecurity.
            txtSecurity.Focus()
        ElseIf eventArgs.KeyCode = System.Windows.Forms.Keys.Up Then
            txtBookStationary.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Despite its name, this handler is wired to txtSecurity. Up from here always goes to
    ''' txtAdmFee, even when focus arrived from txtBus.
    ''' </summary>
    Private Sub txtDonation_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtSecurity.KeyDown
        nonNumberEntered = False
        If eventArgs.KeyCode < Asc("0"c) OrElse eventArgs.KeyCode > Asc("9"c) OrElse eventArgs.Shift Then
            If eventArgs.KeyCode < System.Windows.Forms.Keys.NumPad0 OrElse eventArgs.KeyCode > System.Windows.Forms.Keys.NumPad9 Then
                If eventArgs.KeyCode <> System.Windows.Forms.Keys.Back Then
                    If (eventArgs.KeyCode <> System.Windows.Forms.Keys.Decimal AndAlso (eventArgs.KeyCode <> System.Windows.Forms.Keys.OemPeriod OrElse eventArgs.Shift)) OrElse txtSecurity.Text.Contains(".") Then
                        nonNumberEntered = True
                    End If
                End If
            End If
        End If
        If eventArgs.KeyCode = System.Windows.Forms.Keys.Return Then
            If txtSecurity.Text <> "" Then
                txtSecurity.Text = Format(CDec(txtSecurity.Text), "0.00")
            Else
                txtSecurity.Text = "0.00"
            End If
            ' Total is called after txtSecurity is formatted, so amounts entered in the second
            ' chain are included from this step on.
            Total()
            txtHealth.Focus()
        ElseIf eventArgs.KeyCode = System.Windows.Forms.Keys.Up Then
            txtAdmFee.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Formats the amount, calls Total and moves to txtExam. Up returns to txtSecurity.
    ''' </summary>
    Private Sub txtHealth_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtHealth.KeyDown
        nonNumberEntered = False
        If eventArgs.KeyCode < Asc("0"c) OrElse eventArgs.KeyCode > Asc("9"c) OrElse eventArgs.Shift Then
            If eventArgs.KeyCode < System.Windows.Forms.Keys.NumPad0 OrElse eventArgs.KeyCode > System.Windows.Forms.Keys.NumPad9 Then
                If eventArgs.KeyCode <> System.Windows.Forms.Keys.Back Then
                    If (eventArgs.KeyCode <> System.Windows.Forms.Keys.Decimal AndAlso (eventArgs.KeyCode <> System.Windows.Forms.Keys.OemPeriod OrElse eventArgs.Shift)) OrElse txtHealth.Text.Contains(".") Then
                        nonNumberEntered = True
                    End If
                End If
            End If
        End If
        If eventArgs.KeyCode = System.Windows.Forms.Keys.Return Then
            If txtHealth.Text <> "" Then
                txtHealth.Text = Format(CDec(txtHealth.Text), "0.00")
            Else
                txtHealth.Text = "0.00"
            End If
            Total()
            txtExam.Focus()
        ElseIf eventArgs.KeyCode = System.Windows.Forms.Keys.Up Then
            txtSecurity.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Enter in txtExam formats the amount without calling Total. The next call comes from
    ''' txtFunction.
    ''' </summary>
    Private Sub txtExam_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtExam.KeyDown
        nonNumberEntered = False
        If eventArgs.KeyCode < Asc("0"c) OrElse eventArgs.KeyCode > Asc("9"c) OrElse eventArgs.Shift Then
            If eventArgs.KeyCode < System.Windows.Forms.Keys.NumPad0 OrElse eventArgs.KeyCode > System.Windows.Forms.Keys.NumPad9 Then
                If eventArgs.KeyCode <> System.Windows.Forms.Keys.Back Then
                    If (eventArgs.KeyCode <> System.Windows.Forms.Keys.Decimal AndAlso (eventArgs.KeyCode <> System.Windows.Forms.Keys.OemPeriod OrElse eventArgs.Shift)) OrElse txtExam.Text.Contains(".") Then
                        nonNumberEntered = True
                    End If
                End If
            End If
        End If
        If eventArgs.KeyCode = System.Windows.Forms.Keys.Return Then
            If txtExam.Text <> "" Then
                txtExam.Text = Format(CDec(txtExam.Text), "0.00")
            Else
                txtExam.Text = "0.00"
            End If
            txtFunction.Focus()
        ElseIf eventArgs.KeyCode = System.Windows.Forms.Keys.Up Then
            txtHealth.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Formats, calls Total and moves to txtLibrary. Up returns to txtExam.
    ''' </summary>
    Private Sub txtFunction_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtFunction.KeyDown
        nonNumberEntered = False
        If eventArgs.KeyCode < Asc("0"c) OrElse eventArgs.KeyCode > Asc("9"c) OrElse eventArgs.Shift Then
            If eventArgs.KeyCode < System.Windows.Forms.Keys.NumPad0 OrElse eventArgs.KeyCode > System.Windows.Forms.Keys.NumPad9 Then
                If eventArgs.KeyCode <> System.Windows.Forms.Keys.Back Then
                    If (eventArgs.KeyCode <> System.Windows.Forms.Keys.Decimal AndAlso (eventArgs.KeyCode <> System.Windows.Forms.Keys.OemPeriod OrElse eventArgs.Shift)) OrElse txtFunction.Text.Contains(".") Then
                        nonNumberEntered = True
                    End If
                End If
            End If
        End If
        If eventArgs.KeyCode = System.Windows.Forms.Keys.Return Then
            If txtFunction.Text <> "" Then
                txtFunction.Text = Format(CDec(txtFunction.Text), "0.00")
            Else
                txtFunction.Text = "0.00"
            End If
            Total()
            txtLibrary.Focus()
        ElseIf eventArgs.KeyCode = System.Windows.Forms.Keys.Up Then
            txtExam.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Same pattern: format, Total, then on to txtMisc.
    ''' </summary>
    Private Sub txtLibrary_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtLibrary.KeyDown
        nonNumberEntered = False
        If eventArgs.KeyCode < Asc("0"c) OrElse eventArgs.KeyCode > Asc("9"c) OrElse eventArgs.Shift Then
            If eventArgs.KeyCode < System.Windows.Forms.Keys.NumPad0 OrElse eventArgs.KeyCode > System.Windows.Forms.Keys.NumPad9 Then
                If eventArgs.KeyCode <> System.Windows.Forms.Keys.Back Then
                    If (eventArgs.KeyCode <> System.Windows.Forms.Keys.Decimal AndAlso (eventArgs.KeyCode <> System.Windows.Forms.Keys.OemPeriod OrElse eventArgs.Shift)) OrElse txtLibrary.Text.Contains(".") Then
                        nonNumberEntered = True
                    End If
                End If
            End If
        End If
        If eventArgs.KeyCode = System.Windows.Forms.Keys.Return Then
            If txtLibrary.Text <> "" Then
                txtLibrary.Text = Format(CDec(txtLibrary.Text), "0.00")
            Else
                txtLibrary.Text = "0.00"
            End If
            Total()
            txtMisc.Focus()
        ElseIf eventArgs.KeyCode = System.Windows.Forms.Keys.Up Then
            txtFunction.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Same pattern: format, Total, then on to txtComputer.
    ''' </summary>
    Private Sub txtMisc_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtMisc.KeyDown
        nonNumberEntered = False
        If eventArgs.KeyCode < Asc("0"c) OrElse eventArgs.KeyCode > Asc("9"c) OrElse eventArgs.Shift Then
            If eventArgs.KeyCode < System.Windows.Forms.Keys.NumPad0 OrElse eventArgs.KeyCode > System.Windows.Forms.Keys.NumPad9 Then
                If eventArgs.KeyCode <> System.Windows.Forms.Keys.Back Then
                    If (eventArgs.KeyCode <> System.Windows.Forms.Keys.Decimal AndAlso (eventArgs.KeyCode <> System.Windows.Forms.Keys.OemPeriod OrElse eventArgs.Shift)) OrElse txtMisc.Text.Contains(".") Then
                        nonNumberEntered = True
                    End If
                End If
            End If
        End If
        If eventArgs.KeyCode = System.Windows.Forms.Keys.Return Then
            If txtMisc.Text <> "" Then
                txtMisc.Text = Format(CDec(txtMisc.Text), "0.00")
            Else
                txtMisc.Text = "0.00"
            End If
            Total()
            txtComputer.Focus()
        ElseIf eventArgs.KeyCode = System.Windows.Forms.Keys.Up Then
            txtLibrary.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Enter moves on to txtPrevious, not txtLateFine, so txtLateFine is reached only by moving
    ''' focus there directly.
    ''' </summary>
    Private Sub txtComputer_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtComputer.KeyDown
        nonNumberEntered = False
        If eventArgs.KeyCode < Asc("0"c) OrElse eventArgs.KeyCode > Asc("9"c) OrElse eventArgs.Shift Then
            If eventArgs.KeyCode < System.Windows.Forms.Keys.NumPad0 OrElse eventArgs.KeyCode > System.Windows.Forms.Keys.NumPad9 Then
                If eventArgs.KeyCode <> System.Windows.Forms.Keys.Back Then
                    If (eventArgs.KeyCode <> System.Windows.Forms.Keys.Decimal AndAlso (eventArgs.KeyCode <> System.Windows.Forms.Keys.OemPeriod OrElse eventArgs.Shift)) OrElse txtComputer.Text.Contains(".") Then
                        nonNumberEntered = True
                    End If
                End If
            End If
        End If
        If eventArgs.KeyCode = System.Windows.Forms.Keys.Return Then
            If txtComputer.Text <> "" Then
                txtComputer.Text = Format(CDec(txtComputer.Text), "0.00")
            Else
                txtComputer.Text = "0.00"
            End If
            Total()
            txtPrevious.Focus()
        ElseIf eventArgs.KeyCode = System.Windows.Forms.Keys.Up Then
            txtMisc.Focus()
        End If
    End Sub
	
    ''' <summary>
    ''' Enter formats the fine and then submits the form straight away, so the fine is the last
    ''' value written before CmdSubmit_Click runs. Up returns to txtComputer.
    ''' </summary>
    Private Sub txtLateFine_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtLateFine.KeyDown
        nonNumberEntered = False
        If eventArgs.KeyCode < Asc("0"c) OrElse eventArgs.KeyCode > Asc("9"c) OrElse eventArgs.Shift Then
            If eventArgs.KeyCode < System.Windows.Forms.Keys.NumPad0 OrElse eventArgs.KeyCode > System.Windows.Forms.Keys.NumPad9 Then
                If eventArgs.KeyCode <> System.Windows.Forms.Keys.Back Then
                    If (eventArgs.KeyCode <> System.Windows.Forms.Keys.Decimal AndAlso (eventArgs.KeyCode <> System.Windows.Forms.Keys.OemPeriod OrElse eventArgs.Shift)) OrElse txtLateFine.Text.Contains(".") Then
                        nonNumberEntered = True
                    End If
                End If
            End If
        End If
        If eventArgs.KeyCode = System.Windows.Forms.Keys.Return Then
            If txtLateFine.Text <> "" Then
                txtLateFine.Text = Format(CDec(txtLateFine.Text), "0.00")
            Else
                txtLateFine.Text = "0.00"
            End If
            CmdSubmit_Click(Me, eventArgs)
        ElseIf eventArgs.KeyCode = System.Windows.Forms.Keys.Up Then
            txtComputer.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Cancels the character when txtAdmForm_KeyDown has just flagged the key. The pairing relies
    ''' on KeyDown and KeyPress for one keystroke both going to the focused box.
    ''' </summary>
    Private Sub txtAdmForm_KeyPress(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtAdmForm.KeyPress
        If nonNumberEntered = True Then
            'Stop the character from being entered into the control.
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Reads the flag set by txtAdmFee_KeyDown for the same keystroke.
    ''' </summary>
    Private Sub txtAdmFee_KeyPress(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtAdmFee.KeyPress
        If nonNumberEntered = True Then
            'Stop the character from being entered into the control.
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Reads the flag set by txtAnnual_KeyDown for the same keystroke.
    ''' </summary>
    Private Sub txtAnnual_KeyPress(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtAnnual.KeyPress
        If nonNumberEntered = True Then
            'Stop the character from being entered into the control.
            eventArgs.Handled = True
        End If
    End Sub
	
    ''' <summary>
    ''' Reads the flag set by txtTution_KeyDown for the same keystroke.
    ''' </summary>
    Private Sub txtTution_KeyPress(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtTution.KeyPress
        If nonNumberEntered = True Then
            'Stop the character from being entered into the control.
            eventArgs.Handled = True
        End If
    End Sub
	
    ''' <summary>
    ''' Wired to txtElectric, despite its name, and paired with txtPupil_KeyDown, which handles the
    ''' same box.
    ''' </summary>
    Private Sub txtPupil_KeyPress(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtElectric.KeyPress
        If nonNumberEntered = True Then
            'Stop the character from being entered into the control.
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Wired to txtSports, despite its name, and paired with txtPoorBoys_KeyDown.
    ''' </summary>
    Private Sub txtPoorBoys_KeyPress(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtSports.KeyPress
        If nonNumberEntered = True Then
            'Stop the character from being entered into the control.
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Reads the flag set by txtBookStationary_KeyDown for the same keystroke.
    ''' </summary>
    Private Sub txtBookStationary_KeyPress(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtBookStationary.KeyPress
        If nonNumberEntered = True Then
            'Stop the character from being entered into the control.
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Reads the flag set by txtBus_KeyDown for the same keystroke.
    ''' </summary>
    Private Sub txtBus_KeyPress(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtBus.KeyPress
        If nonNumberEntered = True Then
            'Stop the character from being entered into the control.
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Wired to txtSecurity, despite its name, and paired with txtDonation_KeyDown.
    ''' </summary>
    Private Sub txtDonation_KeyPress(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtSecurity.KeyPress
        If nonNumberEntered = True Then
            'Stop the character from being entered into the control.
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Reads the flag set by txtHealth_KeyDown for the same keystroke.
    ''' </summary>
    Private Sub txtHealth_KeyPress(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtHealth.KeyPress
        If nonNumberEntered = True Then
            'Stop the character from being entered into the control.
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Reads the flag set by txtExam_KeyDown for the same keystroke.
    ''' </summary>
    Private Sub txtExam_KeyPress(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtExam.KeyPress
        If nonNumberEntered = True Then
            'Stop the character from being entered into the control.
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Reads the flag set by txtFunction_KeyDown for the same keystroke.
    ''' </summary>
    Private Sub txtFunction_KeyPress(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtFunction.KeyPress
        If nonNumberEntered = True Then
            'Stop the character from being entered into the control.
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Reads the flag set by txtLibrary_KeyDown for the same keystroke.
    ''' </summary>
    Private Sub txtLibrary_KeyPress(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtLibrary.KeyPress
        If nonNumberEntered = True Then
            'Stop the character from being entered into the control.
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Reads the flag set by txtMisc_KeyDown. Enter is flagged too, so its carriage-return
    ''' character never reaches the box.
    ''' </summary>
    Private Sub txtMisc_KeyPress(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtMisc.KeyPress
        If nonNumberEntered = True Then
            'Stop the character from being entered into the control.
            eventArgs.Handled = True
        End If
    End Sub
End Class
