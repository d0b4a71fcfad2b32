' Keyboard handling for the pay fields and several other numeric inputs on the employee master
' form. Each KeyDown handler classifies the key into the shared nonNumberEntered flag. Because
' KeyDown fires before KeyPress for the same key, the KeyPress handlers read that flag to discard
' the typed character. Enter and arrow keys move focus along a fixed chain: Category → Prefix, and
' Basic Pay → DA → Course. A separate chain runs HRA → Other Allowances → submit, and Up steps
' back along these chains.
Imports CrystalDecisions.Shared
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.CrystalReports.Engine


Partial Public Class frmEmployeeMaster
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Sets nonNumberEntered, which txtDA_KeyPress reads for this same key. Key codes 48–57 are the
    ''' top-row digits and 96–105 are the keypad digits. DA accepts only those and Backspace, so a
    ''' period is blocked here. Enter and the arrows also set the flag, which suppresses the
    ''' character they would produce.
    ''' </summary>
    Private Sub txtDA_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtDA.KeyDown
        nonNumberEntered = False
        If Not (e.KeyCode >= 48 AndAlso e.KeyCode <= 57) Then
            If Not (e.KeyCode >= 96 AndAlso e.KeyCode <= 105) Then
                If e.KeyCode <> Keys.Back Then
                    nonNumberEntered = True
                End If
            End If
        End If
        ' On Enter, the text is normalised to two decimals before focus moves on. An empty box
        ' becomes "0.00", and "12.5" becomes "12.50". Text that Decimal.TryParse rejects is left
        ' unchanged.
        If e.KeyCode = Keys.Enter Then
            If txtDA.Text = "" Then
                txtDA.Text = "0.00"
            ElseIf Decimal.TryParse(txtDA.Text, New Decimal) Then
                ' The "0.00" pattern rounds to two places, so "7.456" becomes "7.46".
                txtDA.Text = Format(CDec(txtDA.Text), "0.00")
            End If
            txtCourse.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            If txtDA.Text = "" Then
                txtDA.Text = "0.00"
            ElseIf Decimal.TryParse(txtDA.Text, New Decimal) Then
                txtDA.Text = Format(CDec(txtDA.Text), "0.00")
            End If
            txtBasicPay.Focus()
        End If

    End Sub


    ''' <summary>
    ''' Uses the same digit rules as DA and additionally allows a decimal point. Unlike DA, it does
    ''' not reformat its text when focus leaves.
    ''' </summary>
    Private Sub txtHRA_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtHRA.KeyDown
        nonNumberEntered = False
        If Not (e.KeyCode >= 48 AndAlso e.KeyCode <= 57) Then
            If Not (e.KeyCode >= 96 AndAlso e.KeyCode <= 105) Then
                If e.KeyCode <> Keys.Back Then
                    ' Unlike DA, this field accepts the keypad decimal point and the main-keyboard
                    ' period, so fractional amounts can be typed.
                    If e.KeyCode <> Keys.Decimal AndAlso e.KeyCode <> Keys.OemPeriod Then
                        nonNumberEntered = True
                    End If
                End If
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            txtOtherAllowances.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtDA.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Uses the same classification as HRA. This is the last field in the pay chain.
    ''' </summary>
    Private Sub txtOtherAllowances_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtOtherAllowances.KeyDown
        nonNumberEntered = False
        If Not (e.KeyCode >= 48 AndAlso e.KeyCode <= 57) Then
            If Not (e.KeyCode >= 96 AndAlso e.KeyCode <= 105) Then
                If e.KeyCode <> Keys.Back Then
                    If e.KeyCode <> Keys.Decimal AndAlso e.KeyCode <> Keys.OemPeriod Then
                        nonNumberEntered = True
                    End If
                End If
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            ' Enter in the last pay field hides Panel2 and, while Submit is enabled, submits the
            ' record at once. The KeyEventArgs is passed as the click's event arguments.
            Panel2.Visible = False
            If cmdSubmit.Enabled Then CmdSubmit_Click(Me, e)
        ElseIf e.KeyCode = Keys.Up Then
            txtHRA.Focus()
        End If
    End Sub


    ''' <summary>
    ''' Every KeyPress handler below follows this pattern. When the flag is set, e.Handled = True
    ''' stops the character from reaching the textbox, and otherwise the character is let through.
    ''' The flag is left as the most recent KeyDown handler set it, so the handlers depend on
    ''' KeyDown having run first for the same key.
    ''' </summary>
    Private Sub txtBasicPay_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtBasicPay.KeyPress
        ' Blocks the character when the preceding KeyDown flagged a non-digit.
        If Not nonNumberEntered Then
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub txtDA_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDA.KeyPress
        If Not nonNumberEntered Then
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub txtHRA_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtHRA.KeyPress
        If Not nonNumberEntered Then
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub txtOtherAllowances_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtOtherAllowances.KeyPress
        If Not nonNumberEntered Then
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Opening the drop-down list as soon as the combo box gains focus lets the user pick a
    ''' category with the arrow keys without pressing anything first.
    ''' </summary>
    Private Sub cboCategory_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCategory.GotFocus
        cboCategory.DroppedDown = True
    End Sub


    ''' <summary>
    ''' Enter moves forward to Prefix and Left moves back to the date picker. All other keys keep
    ''' their normal combo box behaviour.
    ''' </summary>
    Private Sub cboCategory_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboCategory.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtPrefix.Focus()
        ElseIf e.KeyCode = Keys.Left Then
            dtpDated.Focus()
        End If
    End Sub

    Private Sub txtHandicapped_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtHandicapped.KeyPress
        If Not nonNumberEntered Then
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub txtDDegree_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDDegree.KeyPress
        If Not nonNumberEntered Then
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub txtPGDegree_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPGDegree.KeyPress
        If Not nonNumberEntered Then
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub txtUGDegree_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtUGDegree.KeyPress
        If Not nonNumberEntered Then
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub txtResearchExperience_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtResearchExperience.KeyPress
        If Not nonNumberEntered Then
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub txtTeacherExperience_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTeacherExperience.KeyPress
        If Not nonNumberEntered Then
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub txtTotalWorkExperience_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTotalWorkExperience.KeyPress
        If Not nonNumberEntered Then
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub txtMobile_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMobile.KeyPress
        If Not nonNumberEntered Then
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub txtLandLine_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtLandLine.KeyPress
        If Not nonNumberEntered Then
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub txtPostalCode_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPostalCode.KeyPress
        If Not nonNumberEntered Then
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub txtSTDCode_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSTDCode.KeyPress
        If Not nonNumberEntered Then
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub txtBankAcNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtBankAcNo.KeyPress
        If Not nonNumberEntered Then
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub txtFax_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtFax.KeyPress
        If Not nonNumberEntered Then
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' A blank prefix blocks moving forward on Enter. The message is shown and Exit Sub leaves
    ''' focus in this box. Moving Up to Category is always allowed, even when the prefix is blank.
    ''' </summary>
    Private Sub txtPrefix_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPrefix.KeyDown
        If e.KeyCode = Keys.Enter Then
            If txtPrefix.Text = "" Then
                MsgBox("Please Enter Prefix of This Employee.")
                Exit Sub
            End If
            cboTittle.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            cboCategory.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Upper-cases the prefix whenever focus leaves, so "mr" is stored as "MR", whichever key or
    ''' click moved the focus.
    ''' </summary>
    Private Sub txtPrefix_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPrefix.LostFocus
        txtPrefix.Text = UCase(txtPrefix.Text)
    End Sub

End Class
