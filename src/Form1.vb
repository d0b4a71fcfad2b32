''' <summary>
''' Lets the user move through a fixed sequence of nineteen text boxes from the keyboard: Enter
''' moves focus one box forward and the Up arrow moves it one box back. Each KeyDown handler is
''' bound through its Handles clause to a single box and names both of that box's neighbours. The
''' order therefore exists only as these pairs of Focus calls, and no state is shared between the
''' handlers. Inserting, removing or reordering a box means editing the new box's handler and the
''' handlers on either side of it.
''' </summary>
Public Class Form1

#Region "Move on Enter Press"

    ''' <summary>
    ''' Head of the chain: Enter goes forward to the leucocyte box, while Up is matched but does
    ''' nothing, so focus stays on this box.
    ''' </summary>
    Private Sub txtErythorcytes_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtErythorcytes.KeyDown
        ' Only Enter and Up are checked in every handler, so any other key, Down included, causes
        ' no focus change. The event is never marked as handled.
        If e.KeyCode = Keys.Enter Then
            txtLeucocytes.Focus()
        ElseIf e.KeyCode = Keys.Up Then

        End If
    End Sub
    ''' <summary>
    ''' Every middle handler has this shape. Its Up target must be the box whose Enter target is
    ''' this one, or pressing Enter and then Up would not return the user to where they started.
    ''' </summary>
    Private Sub txtLeucocytes_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtLeucocytes.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtPlatelets.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtErythorcytes.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Worked case: from platelets, Enter lands on polymorphs, and Up pressed there runs the
    ''' polymorph handler, which sends focus back to platelets.
    ''' </summary>
    Private Sub txtPlatelets_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPlatelets.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtPolymorphs.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtLeucocytes.Focus()
        End If
    End Sub

    Private Sub txtPolymorphs_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPolymorphs.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtLymphocytes.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtPlatelets.Focus()
        End If
    End Sub

    Private Sub txtLymphocytes_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtLymphocytes.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtEosinophils.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtPolymorphs.Focus()
        End If
    End Sub

    Private Sub txtEosinophils_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtEosinophils.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtMonocytes.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtLymphocytes.Focus()
        End If
    End Sub

    Private Sub txtMonocytes_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtMonocytes.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtBasophils.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtEosinophils.Focus()
        End If
    End Sub
    Private Sub txtBasophils_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtBasophils.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtAbnormalCells.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtMonocytes.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Enter here continues to the haemoglobin box, whose handler sends Up back to this box, so the
    ''' boxes on both sides of this point stay one unbroken sequence.
    ''' </summary>
    Private Sub txtAbnormalCells_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAbnormalCells.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtHaemoglobin.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtBasophils.Focus()
        End If

    End Sub
    Private Sub txtHaemoglobin_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtHaemoglobin.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtHCT.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtAbnormalCells.Focus()
        End If
    End Sub

    Private Sub txtHCT_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtHCT.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtMCV.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtHaemoglobin.Focus()
        End If
    End Sub

    Private Sub txtMCV_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtMCV.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtMCH.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtHCT.Focus()
        End If
    End Sub
    Private Sub txtMCH_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtMCH.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtMCHC.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtMCV.Focus()
        End If
    End Sub

    Private Sub txtMCHC_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtMCHC.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtRDWCV.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtMCH.Focus()
        End If
    End Sub

    Private Sub txtRDWCV_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtRDWCV.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtRDWSD.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtMCHC.Focus()
        End If
    End Sub

    Private Sub txtRDWSD_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtRDWSD.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtMPV.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtRDWCV.Focus()
        End If
    End Sub

    Private Sub txtMPV_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtMPV.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtPDW.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtRDWSD.Focus()
        End If
    End Sub

    Private Sub txtPDW_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPDW.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtPCT.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtMPV.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Tail of the chain: Enter leaves the handler without moving focus, so the cursor stays on the
    ''' last box. Only Up moves it, back to the PDW box.
    ''' </summary>
    Private Sub txtPCT_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPCT.KeyDown
        If e.KeyCode = Keys.Enter Then
            Exit Sub
        ElseIf e.KeyCode = Keys.Up Then
            txtPDW.Focus()
        End If
    End Sub

#End Region

End Class
