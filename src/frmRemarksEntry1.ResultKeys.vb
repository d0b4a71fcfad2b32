Option Strict Off
Option Explicit On
Partial Public Class frmRemarksEntry1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Enter moves down to row 4, or submits when row 4 is hidden. Key code 37 is the Left arrow
    ''' and moves focus back up to row 2. Rows 3 to 9 all follow this pattern, each one row further
    ''' on.
    ''' </summary>
    Private Sub cboR3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboR3.KeyDown
        If e.KeyCode = 13 Then
            ' cboR4.Visible was set by VisibleOk from lblRH4's caption. A blank caption hides the
            ' row, which makes row 3 the last remark and sends Enter to submit.
            If cboR4.Visible = False Then
                ' CmdSubmit_Click ignores its sender and event arguments, so passing Me and the
                ' KeyEventArgs only starts the roll-number check and Submit. Focus does not move.
                CmdSubmit_Click(Me, e)
            Else
                cboR4.Focus()
            End If
        ElseIf e.KeyCode = 37 Then
            cboR2.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Same step as row 3: Enter goes to row 5 or submits when row 5 is hidden, and Left goes back
    ''' to row 3.
    ''' </summary>
    Private Sub cboR4_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboR4.KeyDown
        If e.KeyCode = 13 Then
            If cboR5.Visible = False Then
                CmdSubmit_Click(Me, e)
            Else
                cboR5.Focus()
            End If
        ElseIf e.KeyCode = 37 Then
            cboR3.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Same step: Enter goes to row 6 or submits, and Left goes back to row 4.
    ''' </summary>
    Private Sub cboR5_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboR5.KeyDown
        If e.KeyCode = 13 Then
            If cboR6.Visible = False Then
                CmdSubmit_Click(Me, e)
            Else
                cboR6.Focus()
            End If
        ElseIf e.KeyCode = 37 Then
            cboR4.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Same step: Enter goes to row 7 or submits, and Left goes back to row 5.
    ''' </summary>
    Private Sub cboR6_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboR6.KeyDown
        If e.KeyCode = 13 Then
            If cboR7.Visible = False Then
                CmdSubmit_Click(Me, e)
            Else
                cboR7.Focus()
            End If
        ElseIf e.KeyCode = 37 Then
            cboR5.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Same step: Enter goes to row 8 or submits, and Left goes back to row 6.
    ''' </summary>
    Private Sub cboR7_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboR7.KeyDown
        If e.KeyCode = 13 Then
            If cboR8.Visible = False Then
                CmdSubmit_Click(Me, e)
            Else
                cboR8.Focus()
            End If
        ElseIf e.KeyCode = 37 Then
            cboR6.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Same step: Enter goes to row 9 or submits, and Left goes back to row 7.
    ''' </summary>
    Private Sub cboR8_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboR8.KeyDown
        If e.KeyCode = 13 Then
            If cboR9.Visible = False Then
                CmdSubmit_Click(Me, e)
            Else
                cboR9.Focus()
            End If
        ElseIf e.KeyCode = 37 Then
            cboR7.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Same step: Enter goes to row 10 or submits, and Left goes back to row 9.
    ''' </summary>
    Private Sub cboR9_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboR9.KeyDown
        If e.KeyCode = 13 Then
            If cboR10.Visible = False Then
                CmdSubmit_Click(Me, e)
            Else
                cboR10.Focus()
            End If
        ElseIf e.KeyCode = 37 Then
            cboR8.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Row 10 ends the first block, so Enter picks among three paths. For example, class VII with
    ''' twelve captions goes R1 to R10, then grades RD1 to RD10, then rows 11 and 12. Class V with
    ''' the same captions skips the grades and goes from R10 to R11.
    ''' </summary>
    Private Sub cboR10_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboR10.KeyDown
        If e.KeyCode = 13 Then
            ' cboRD1 is visible only for classes VI, VII and VIII, so the grades for rows 1 to 10
            ' are entered before any row from 11 onward.
            If cboRD1.Visible = True Then
                cboRD1.Focus()
            Else
                ' This reads lblRH11's caption, the same test VisibleOk uses for row 11, rather
                ' than cboR11.Visible. An empty caption means there are no rows past 10.
                If lblRH11.Text = "" Then
                    CmdSubmit_Click(Me, e)
                Else
                    ' Panel2 is shown before focus moves to row 11. Left from row 11 hides it
                    ' again, so the two handlers keep Panel2 in step.
                    Panel2.Visible = True
                    cboR11.Focus()
                End If
            End If
        ElseIf e.KeyCode = 37 Then
            cboR9.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Enter continues the second block one row at a time. Left reverses the entry into row 11: it
    ''' hides Panel2 and returns to whichever control led here.
    ''' </summary>
    Private Sub cboR11_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboR11.KeyDown
        If e.KeyCode = 13 Then
            If cboR12.Visible = False Then
                CmdSubmit_Click(Me, e)
            Else
                cboR12.Focus()
            End If
        ElseIf e.KeyCode = 37 Then
            Panel2.Visible = False
            ' cboRD10 is visible only when grades are in use and row 10 has a caption. Otherwise
            ' focus goes back to the remark combo of row 10.
            If cboRD10.Visible = True Then
                cboRD10.Focus()
            Else
                cboR10.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same step as row 11: Enter goes to row 13 or submits, and Left goes back to row 11.
    ''' </summary>
    Private Sub cboR12_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboR12.KeyDown
        If e.KeyCode = 13 Then
            If cboR13.Visible = False Then
                CmdSubmit_Click(Me, e)
            Else
                cboR13.Focus()
            End If
        ElseIf e.KeyCode = 37 Then
            cboR11.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Same step: Enter goes to row 14 or submits, and Left goes back to row 12.
    ''' </summary>
    Private Sub cboR13_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboR13.KeyDown
        If e.KeyCode = 13 Then
            If cboR14.Visible = False Then
                CmdSubmit_Click(Me, e)
            Else
                cboR14.Focus()
            End If
        ElseIf e.KeyCode = 37 Then
            cboR12.Focus()
        End If
    End Sub

    ''' <summary>
    ''' When row 14 is the last remark, the grade column for rows 11 onward takes over before
    ''' submitting. When no grades are shown, Enter submits.
    ''' </summary>
    Private Sub cboR14_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboR14.KeyDown
        If e.KeyCode = 13 Then
            If cboR15.Visible = False Then
                If cboRD11.Visible = True Then
                    cboRD11.Focus()
                Else
                    CmdSubmit_Click(Me, e)
                End If
            Else
                cboR15.Focus()
            End If
        ElseIf e.KeyCode = 37 Then
            cboR13.Focus()
        End If
    End Sub

    ''' <summary>
    ''' This tests cboR16 visible first, the reverse of the other rows. When row 16 is hidden, Enter
    ''' hands over to cboRD11 if grades are shown and otherwise submits.
    ''' </summary>
    Private Sub cboR15_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboR15.KeyDown
        If e.KeyCode = 13 Then
            If cboR16.Visible = True Then
                cboR16.Focus()
            Else
                If cboRD11.Visible = True Then
                    cboRD11.Focus()
                Else
                    CmdSubmit_Click(Me, e)
                End If
            End If
        ElseIf e.KeyCode = 37 Then
            cboR14.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Row 16 opens its list on focus like every other remark combo, so Enter alone can move
    ''' through the whole form.
    ''' </summary>
    Private Sub cboR16_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboR16.GotFocus
        cboR16.DroppedDown = True
    End Sub

    ''' <summary>
    ''' Row 16 is the last remark row, so Enter has no next row to try. It goes to cboRD11 when
    ''' grades are in use and otherwise submits.
    ''' </summary>
    Private Sub cboR16_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboR16.KeyDown
        If e.KeyCode = 13 Then
            If cboRD11.Visible = True Then
                cboRD11.Focus()
            Else
                CmdSubmit_Click(Me, e)
            End If
        ElseIf e.KeyCode = 37 Then
            cboR15.Focus()
        End If
    End Sub

    ''' <summary>
    ''' The grade chain for rows 1 to 10 runs parallel to the remark chain. Left from the first
    ''' grade returns to cboR10, the control whose Enter led here.
    ''' </summary>
    Private Sub cboRD1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboRD1.KeyDown
        If e.KeyCode = 13 Then
            If cboRD2.Visible = False Then
                CmdSubmit_Click(Me, e)
            Else
                cboRD2.Focus()
            End If
        ElseIf e.KeyCode = 37 Then
            cboR10.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Same step for grades: Enter goes to cboRD3 or submits, and Left goes back to cboRD1.
    ''' </summary>
    Private Sub cboRD2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboRD2.KeyDown
        If e.KeyCode = 13 Then
            If cboRD3.Visible = False Then
                CmdSubmit_Click(Me, e)
            Else
                cboRD3.Focus()
            End If
        ElseIf e.KeyCode = 37 Then
            cboRD1.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Same step: Enter goes to cboRD4 or submits, and Left goes back to cboRD2.
    ''' </summary>
    Private Sub cboRD3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboRD3.KeyDown
        If e.KeyCode = 13 Then
            If cboRD4.Visible = False Then
                CmdSubmit_Click(Me, e)
            Else
                cboRD4.Focus()
            End If
        ElseIf e.KeyCode = 37 Then
            cboRD2.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Same step: Enter goes to cboRD5 or submits, and Left goes back to cboRD3.
    ''' </summary>
    Private Sub cboRD4_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboRD4.KeyDown
        If e.KeyCode = 13 Then
            If cboRD5.Visible = False Then
                CmdSubmit_Click(Me, e)
            Else
                cboRD5.Focus()
            End If
        ElseIf e.KeyCode = 37 Then
            cboRD3.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Same step: Enter goes to cboRD6 or submits, and Left goes back to cboRD4.
    ''' </summary>
    Private Sub cboRD5_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboRD5.KeyDown
        If e.KeyCode = 13 Then
            If cboRD6.Visible = False Then
                CmdSubmit_Click(Me, e)
            Else
                cboRD6.Focus()
            End If
        ElseIf e.KeyCode = 37 Then
            cboRD4.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Same step: Enter goes to cboRD7 or submits, and Left goes back to cboRD5.
    ''' </summary>
    Private Sub cboRD6_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboRD6.KeyDown
        If e.KeyCode = 13 Then
            If cboRD7.Visible = False Then
                CmdSubmit_Click(Me, e)
            Else
                cboRD7.Focus()
            End If
        ElseIf e.KeyCode = 37 Then
            cboRD5.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Same step: Enter goes to cboRD8 or submits, and Left goes back to cboRD6.
    ''' </summary>
    Private Sub cboRD7_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboRD7.KeyDown
        If e.KeyCode = 13 Then
            If cboRD8.Visible = False Then
                CmdSubmit_Click(Me, e)
            Else
                cboRD8.Focus()
            End If
        ElseIf e.KeyCode = 37 Then
            cboRD6.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Same step: Enter goes to cboRD9 or submits, and Left goes back to cboRD7.
    ''' </summary>
    Private Sub cboRD8_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboRD8.KeyDown
        If e.KeyCode = 13 Then
            If cboRD9.Visible = False Then
                CmdSubmit_Click(Me, e)
            Else
                cboRD9.Focus()
            End If
        ElseIf e.KeyCode = 37 Then
            cboRD7.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Same step: Enter goes to cboRD10 or submits, and Left goes back to cboRD8.
    ''' </summary>
    Private Sub cboRD9_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboRD9.KeyDown
        If e.KeyCode = 13 Then
            If cboRD10.Visible = False Then
                CmdSubmit_Click(Me, e)
            Else
                cboRD10.Focus()
            End If
        ElseIf e.KeyCode = 37 Then
            cboRD8.Focus()
        End If
    End Sub

    ''' <summary>
    ''' The last grade of the first block makes the same choice as cboR10's no-grade branch. A row
    ''' 11 caption opens Panel2 and moves to row 11, and an empty caption submits.
    ''' </summary>
    Private Sub cboRD10_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboRD10.KeyDown
        If e.KeyCode = 13 Then
            If lblRH11.Text = "" Then
                CmdSubmit_Click(Me, e)
            Else
                Panel2.Visible = True
                cboR11.Focus()
            End If
        ElseIf e.KeyCode = 37 Then
            cboRD9.Focus()
        End If
    End Sub

    ''' <summary>
    ''' The grade chain for rows 11 onward starts here. Left walks back to the last visible remark
    ''' row among 16, 15 and 14. With fifteen captions, for example, cboR16 is hidden and focus goes
    ''' to cboR15. If none of the three is visible, focus stays put.
    ''' </summary>
    Private Sub cboRD11_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboRD11.KeyDown
        If e.KeyCode = 13 Then
            If cboRD12.Visible = False Then
                CmdSubmit_Click(Me, e)
            Else
                cboRD12.Focus()
            End If
        ElseIf e.KeyCode = 37 Then
            If cboR16.Visible = True Then
                cboR16.Focus()
            Else
                If cboR15.Visible = True Then
                    cboR15.Focus()
                Else
                    If cboR14.Visible = True Then
                        cboR14.Focus()
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same step: Enter goes to cboRD13 or submits, and Left goes back to cboRD11.
    ''' </summary>
    Private Sub cboRD12_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboRD12.KeyDown
        If e.KeyCode = 13 Then
            If cboRD13.Visible = False Then
                CmdSubmit_Click(Me, e)
            Else
                cboRD13.Focus()
            End If
        ElseIf e.KeyCode = 37 Then
            cboRD11.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Same step: Enter goes to cboRD14 or submits, and Left goes back to cboRD12.
    ''' </summary>
    Private Sub cboRD13_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboRD13.KeyDown
        If e.KeyCode = 13 Then
            If cboRD14.Visible = False Then
                CmdSubmit_Click(Me, e)
            Else
                cboRD14.Focus()
            End If
        ElseIf e.KeyCode = 37 Then
            cboRD12.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Same step: Enter goes to cboRD15 or submits, and Left goes back to cboRD13.
    ''' </summary>
    Private Sub cboRD14_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboRD14.KeyDown
        If e.KeyCode = 13 Then
            If cboRD15.Visible = False Then
                CmdSubmit_Click(Me, e)
            Else
                cboRD15.Focus()
            End If
        ElseIf e.KeyCode = 37 Then
            cboRD13.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Same step: Enter goes to cboRD16 or submits, and Left goes back to cboRD14.
    ''' </summary>
    Private Sub cboRD15_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboRD15.KeyDown
        If e.KeyCode = 13 Then
            If cboRD16.Visible = False Then
                CmdSubmit_Click(Me, e)
            Else
                cboRD16.Focus()
            End If
        ElseIf e.KeyCode = 37 Then
            cboRD14.Focus()
        End If
    End Sub

    ''' <summary>
    ''' cboRD16 ends every chain, so Enter always submits without checking visibility.
    ''' </summary>
    Private Sub cboRD16_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboRD16.KeyDown
        If e.KeyCode = 13 Then
            CmdSubmit_Click(Me, e)
        ElseIf e.KeyCode = 37 Then
            cboRD15.Focus()
        End If
    End Sub

End Class
