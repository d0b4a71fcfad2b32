' Drives keyboard movement through the investigation entry form. Enter usually moves to the next
' field, and Up goes back for text boxes or Left for combo boxes. A few multi-line report fields
' move on with Tab instead. Combo boxes open their lists when they get focus, so a value can be
' picked without the mouse. Some handlers tidy text as focus leaves, and the sex combo joins age
' and sex into one string. Two keys save straight away through cmdSave_Click_1, and the remarks
' button writes one row through getSQLResult.
Imports System.Data.SqlClient

Partial Public Class frmInvestigation
    Inherits System.Windows.Forms.Form

    Private Sub txtAgeSex_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAgeSex.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Proper case is applied on both exits (Enter and Up), so the field is tidy whichever
            ' way the user leaves it.
            txtAgeSex.Text = StrConv(txtAgeSex.Text, VbStrConv.ProperCase, 3)
            cboSex.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtAgeSex.Text = StrConv(txtAgeSex.Text, VbStrConv.ProperCase, 3)
            txtAddress.Focus()
        End If
    End Sub

    Private Sub txtTestName_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtTestName.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' The test name is upper-cased on either exit, like the proper-casing of age/sex
            ' above.
            txtTestName.Text = StrConv(txtTestName.Text, VbStrConv.Uppercase, 3)
            cboGroup.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtTestName.Text = StrConv(txtTestName.Text, VbStrConv.Uppercase, 3)
            cboSampleType.Focus()
        End If
    End Sub
    Private Sub txtInvestigation_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtInvestigation.KeyPress


    End Sub
    Private Sub cboSex_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSex.GotFocus
        ' Opening the list on focus lets the user choose with the arrow keys and confirm with
        ' Enter. The other combo boxes in this file use the same pattern.
        cboSex.DroppedDown = True

    End Sub
    Private Sub cboSex_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboSex.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Keeps only the first two characters of the age and appends the sex. For example,
            ' "45" with "Male" gives "45 Yrs./Male", and "105" gives "10 Yrs./Male". Pressing
            ' Enter again on "45 Yrs./Male" rebuilds the same text, because Mid still returns
            ' "45". A one-digit age such as "7" gains a second space on a repeat ("7  Yrs./Male").
            ' An empty box is skipped, so no bare " Yrs./Male" is written.
            If txtAgeSex.Text <> "" Then txtAgeSex.Text = Mid(txtAgeSex.Text, 1, 2) & " Yrs./" & cboSex.Text
            cboSampleType.Focus()
        ElseIf e.KeyCode = Keys.Left Then
            ' Combo boxes step back with Left rather than Up, because Up and Down change the
            ' selected item in a combo box.
            txtAgeSex.Focus()
        End If
    End Sub

    Private Sub cboSampleType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSampleType.SelectedIndexChanged


    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDr.CheckedChanged

    End Sub

    Private Sub txtBasophils_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBasophils.TextChanged


    End Sub

    Private Sub txtImmatureCells_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtImmatureCells.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Part of the differential count chain: basophils, then immature cells, then abnormal
            ' cells.
            txtAbnormalCells.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtBasophils.Focus()
        End If
    End Sub
    Private Sub cboTypeofFluid_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTypeofFluid.GotFocus
        cboTypeofFluid.DroppedDown = True

    End Sub
    Private Sub cboColorBF_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboColorBF.GotFocus
        cboColorBF.DroppedDown = True

    End Sub
    Private Sub cboConsistencyBF_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboConsistencyBF.GotFocus
        cboConsistencyBF.DroppedDown = True

    End Sub
    Private Sub cboSedimentBF_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSedimentBF.GotFocus
        cboSedimentBF.DroppedDown = True
    End Sub

    Private Sub cboTypeofFluid_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboTypeofFluid.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' This is the first body-fluid field, so it handles only Enter and has no back key.
            txtQuantityBF.Focus()
        End If
    End Sub

    Private Sub txtQuantityBF_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtQuantityBF.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Body-fluid order: type, quantity, colour, consistency, sediment, others, protein,
            ' sugar, cell count, cell type, then Save.
            cboColorBF.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            cboTypeofFluid.Focus()
        End If
    End Sub

    Private Sub cboColorBF_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboColorBF.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Moving on to the next combo opens its list through that combo's GotFocus handler.
            cboConsistencyBF.Focus()
        ElseIf e.KeyCode = Keys.Left Then
            txtQuantityBF.Focus()
        End If
    End Sub
    Private Sub cboConsistencyBF_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboConsistencyBF.KeyDown
        If e.KeyCode = Keys.Enter Then
            cboSedimentBF.Focus()
        ElseIf e.KeyCode = Keys.Left Then
            cboColorBF.Focus()
        End If
    End Sub
    Private Sub cboSedimentBF_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboSedimentBF.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtOthersBF.Focus()
        ElseIf e.KeyCode = Keys.Left Then
            cboConsistencyBF.Focus()
        End If
    End Sub

    Private Sub txtOthersBF_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtOthersBF.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtProteinBF.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            cboSedimentBF.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Sends focus to the same targets as txtProteinBF_KeyDown but uses Left for back, in the
    ''' combo-box style.
    ''' </summary>
    Private Sub cboProteinBF_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            txtSugarBF.Focus()
        ElseIf e.KeyCode = Keys.Left Then
            txtOthersBF.Focus()
        End If
    End Sub
    Private Sub cboSugarBF_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            txtCellCountBF.Focus()
        ElseIf e.KeyCode = Keys.Left Then
            txtProteinBF.Focus()
        End If
    End Sub

    Private Sub txtCellCountBF_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCellCountBF.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtCellTypeBF.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtSugarBF.Focus()
        End If
    End Sub

    Private Sub txtCellTypeBF_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCellTypeBF.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' The last body-fluid field only moves focus to Save. Saving still needs a separate
            ' key press or click there.
            cmdSave.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtCellCountBF.Focus()
        End If
    End Sub

    Private Sub txtSite_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSite.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Starts the FNAC chain: site, aspirate, microscopic, impression, then Save.
            txtAspirate.Focus()
        End If
    End Sub


    Private Sub txtAspirate_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAspirate.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtMicroscopicFNAC.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtSite.Focus()
        End If
    End Sub

    Private Sub txtMicroscopicFNAC_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtMicroscopicFNAC.KeyDown
        ' This field and the impression field move forward on Tab rather than Enter, so Enter is
        ' left to the text box itself.
        If e.KeyCode = Keys.Tab Then
            txtImpressionFNAC.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtAspirate.Focus()
        End If
    End Sub

    Private Sub txtImpressionFNAC_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtImpressionFNAC.KeyDown
        If e.KeyCode = Keys.Tab Then
            cmdSave.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtMicroscopicFNAC.Focus()
        End If
    End Sub

   
    Private Sub txtMicroscopicPAP_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtMicroscopicPAP.KeyDown
        ' The PAP microscopic field has a forward key only. Going back is handled from the
        ' impression field.
        If e.KeyCode = Keys.Tab Then
            txtImpressionPAP.Focus()
        End If
    End Sub

    Private Sub txtImpressionPAP_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtImpressionPAP.KeyDown


        If e.KeyCode = Keys.Tab Then
            cmdSave.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtMicroscopicPAP.Focus()
        End If
    End Sub

    Private Sub txtProteinBF_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtProteinBF.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter and Up here match the Left/Enter targets of cboProteinBF_KeyDown, so both
            ' protein handlers sit in the same place in the order.
            txtSugarBF.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtOthersBF.Focus()
        End If
    End Sub

    Private Sub txtSugarBF_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSugarBF.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtCellCountBF.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtProteinBF.Focus()
        End If
    End Sub

    Private Sub txtOthersSF_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtOthersSF.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter saves at once by calling the Save click handler directly. The form is passed
            ' as sender and the KeyEventArgs as its EventArgs.
            cmdSave_Click_1(Me, e)
        End If
    End Sub

    Private Sub txtQuantity_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtQuantity.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Only Enter is handled here. Quantity leads into the colour field.
            txtColour.Focus()
        End If
    End Sub

    Private Sub txt24Protein_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt24Protein.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' 24-hour chain: protein, volume, hours, then the Save button.
            txt24Volume.Focus()
        End If
    End Sub

    Private Sub txt24Volume_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt24Volume.KeyDown
        If e.KeyCode = Keys.Enter Then
            txt24Hrs.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txt24Protein.Focus()
        End If
    End Sub

    Private Sub txt24Hrs_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt24Hrs.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' As with the other chain ends, Enter focuses Save without saving.
            cmdSave.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txt24Volume.Focus()
        End If
    End Sub

    Private Sub cboHCG_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboHCG.GotFocus
        cboHCG.DroppedDown = True
    End Sub

    Private Sub cboHCG_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboHCG.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Choosing a value and pressing Enter saves immediately, so this single-field entry
            ' needs no trip to the Save button.
            cmdSave_Click_1(Me, e)
        End If
    End Sub

    Private Sub txtRemarkss_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtRemarkss.KeyDown
        If e.KeyCode = Keys.Tab Then
            ' Tab moves on to Save. Up goes back to txtPCT, the field before remarks in this
            ' order.
            cmdSave.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtPCT.Focus()
        End If
    End Sub

    Private Sub cboGroupRemarks_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboGroupRemarks.GotFocus
        ' The group list is reloaded from tblGeneralMaster each time the combo gets focus. Groups
        ' added elsewhere therefore appear without reopening the form, but every focus runs a
        ' query.
        FillCombo(Me.cboGroupRemarks, conSoft, "select Name from tblGeneralMaster where Groupp='Group' order by Name", "Name", "")
        cboGroupRemarks.DroppedDown = True
    End Sub

    Private Sub cmdUpdateRemarks_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdateRemarks.Click
        ' Writes the remark text into the TestId column of the row that matches both the numeric
        ' Id and the chosen group. Single quotes are doubled so the text stays one SQL literal;
        ' for example, Pt's note becomes 'Pt''s note'. Val turns non-numeric Id text into 0, so
        ' the filter becomes Id=0.
        strQuery = "Update tblInvestigation set TestId='" & Replace(txtRemarks.Text, "'", "''") & "' where  Id=" & Val(txtId.Text) & " and Groupp='" & Replace(cboGroupRemarks.Text, "'", "''") & "'"
        getSQLResult(strQuery, False)
        ' The message is set once getSQLResult returns, with False passed as its second argument.
        lblMsg.Text = "Remarks Update Success."
    End Sub

    Private Sub PanelBodyFluid_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PanelBodyFluid.Paint

    End Sub

    Private Sub PanelCBC_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PanelCBC.Paint

    End Sub
End Class
