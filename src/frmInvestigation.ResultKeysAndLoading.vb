' Handles the lab-result side of the investigation form: printing reports, moving focus through
' result fields with Enter, filling the culture and organism lists, closing result panels, and
' loading saved results into the panels. cmdPrint2 either runs the one print routine named in
' cboPrint, or, for "ALL", asks isidexist one count query per result table for the current txtId
' and prints each report that has a row. The Enter-key handlers set the typing order through each
' panel and end by calling cmdSave_Click_1. Each load routine runs a caller-built query over the
' shared connection conSoft and copies the first row into that panel's controls, or blanks them
' when no row comes back.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Drawing.Printing
Imports System.Resources
Imports System.ComponentModel
Imports System.Threading


Partial Public Class frmInvestigation
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "
    ''' <summary>
    ''' Runs one or more report print routines for the current test Id, chosen by the text in
    ''' cboPrint.
    ''' </summary>
    Private Sub cmdPrint2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint2.Click
        ' Each branch compares the combo text with a fixed label; text that matches no label,
        ' including "ALL", skips this whole chain.
        If cboPrint.Text = "URINE" Then
            PrintUrine()
        ElseIf cboPrint.Text = "Culture" Then
            ' The "Culture" choice prints through PrintDrug, which is also what the "ALL" branch
            ' uses for tblDrugMaster rows.
            PrintDrug()
        ElseIf cboPrint.Text = "SEMINAL" Then
            ' "SEMINAL" and "SEMINAL-2" both run the same print routine.
            PrintSeminalFluid()
        ElseIf cboPrint.Text = "SEMINAL-2" Then
            PrintSeminalFluid()
        ElseIf cboPrint.Text = "STOOL" Then
            PrintStool()
        ElseIf cboPrint.Text = "GENERAL" Then
            ' "GENERAL" and "SPECIAL" both go to PrintInvestigation.
            PrintInvestigation()
        ElseIf cboPrint.Text = "SPECIAL" Then
            PrintInvestigation()
        ElseIf cboPrint.Text = "CBC" Then
            PrintCBC()
        ElseIf cboPrint.Text = "Body Fluid" Then
            PrintBodyFluid()
        ElseIf cboPrint.Text = "PAP" Then
            PrintPAP()
        ElseIf cboPrint.Text = "FNAC" Then
            PrintFNAC()
        ElseIf cboPrint.Text = "24 Hrs" Then
            Print24Hrs()
        End If
        ' This is a separate If rather than another ElseIf, but "ALL" matches none of the labels
        ' above, so only one of the two blocks ever does anything for a given text.
        If cboPrint.Text = "ALL" Then
            Dim boo As Boolean
            Dim St As String
            ' Val keeps only the leading number of txtId, so "15" or "15abc" both give "... where
            ' Id = 15", and a blank or non-numeric Id gives Id = 0.
            St = "select count(Id) from tblDrugMaster where  Id = " & Val(txtId.Text) & "  "
            ' The report is printed only when isidexist returns True for this count query.
            boo = isidexist(St)
            If boo = True Then
                ' Reports print in a fixed order: culture, seminal fluid, stool, urine, CBC, body
                ' fluid, PAP, FNAC, 24 hours, then general investigation.
                PrintDrug()
            End If
            St = "select count(Id) from tblSeminalFluidMaster where  Id = " & Val(txtId.Text) & "  "
            boo = isidexist(St)
            If boo = True Then
                PrintSeminalFluid()
            End If
            St = "select count(Id) from tblStoolMaster where  Id = " & Val(txtId.Text) & "  "
            boo = isidexist(St)
            If boo = True Then
                PrintStool()
            End If
            St = "select count(Id) from tblUrineMaster where  Id = " & Val(txtId.Text) & "  "
            boo = isidexist(St)
            If boo = True Then
                PrintUrine()
            End If
            St = "select count(Id) from tblCBC where  Id = " & Val(txtId.Text) & "  "
            boo = isidexist(St)
            If boo = True Then
                PrintCBC()
            End If
            St = "select count(Id) from tblBodyFluid where  Id = " & Val(txtId.Text) & "  "
            boo = isidexist(St)
            If boo = True Then
                PrintBodyFluid()
            End If
            St = "select count(Id) from tblPAP where  Id = " & Val(txtId.Text) & "  "
            boo = isidexist(St)
            If boo = True Then
                PrintPAP()
            End If
            St = "select count(Id) from tblFNAC where  Id = " & Val(txtId.Text) & "  "
            boo = isidexist(St)
            If boo = True Then
                PrintFNAC()
            End If
            St = "select count(Id) from tbl24Hrs where  Id = " & Val(txtId.Text) & "  "
            boo = isidexist(St)
            If boo = True Then
                Print24Hrs()
            End If
            ' Unlike the other tables, investigation rows count only when Printable is 'Y', so an
            ' Id whose investigation rows are all non-printable skips PrintInvestigation.
            St = "select count(Id) from tblInvestigation where  Id = " & Val(txtId.Text) & " and Printable='Y' "
            boo = isidexist(St)
            If boo = True Then
                PrintInvestigation()
            End If
            ' Called after every "ALL" run, whether or not any report above was printed.
            SplReportName()
        End If
    End Sub

    ''' <summary>
    ''' Passes straight to FullPaid; the button adds no logic of its own.
    ''' </summary>
    Private Sub cmdFullPaid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFullPaid.Click
        FullPaid()
    End Sub
    ''' <summary>
    ''' Enter in the advance amount moves the cursor on to the less field.
    ''' </summary>
    Private Sub txtAdvance_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAdvance.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtLess.Focus()
        End If
    End Sub

    ''' <summary>
    ''' The organism list is refilled from the database on every focus, so newly added organisms
    ''' show up, and then dropped open so the user can pick right away.
    ''' </summary>
    Private Sub cboOrganism_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        FillComboOrgranism()
        cboOrganism.DroppedDown = True
    End Sub

    ''' <summary>
    ''' Enter in the culture combo moves to the organism combo, whose focus handler then reloads and
    ''' opens its list.
    ''' </summary>
    Private Sub cboCulture_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            cboOrganism.Focus()
        End If
    End Sub

    Private Sub cboOrganism_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            cbo1.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Loads culture names from the shared tblGeneralMaster list, where GroupId '6' picks the
    ''' culture group; any error is shown in a message box instead of being raised.
    ''' </summary>
    Private Sub FillComboCulture()
        Try
            FillCombo(cboCulture, conSoft, "select Name from tblGeneralMaster where GroupId = '6' order by Name ", "Name", "")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same as FillComboCulture but for GroupId '7', the organism group, sorted by name.
    ''' </summary>
    Private Sub FillComboOrgranism()
        Try
            FillCombo(cboOrganism, conSoft, "select Name from tblGeneralMaster where GroupId = '7' order by Name ", "Name", "")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Closes the first result panel found visible, checking in the order urine, stool, seminal
    ''' fluid, drugs, CBC, body fluid, PAP, FNAC, 24 hours, and hides the save, print and close
    ''' buttons with it.
    ''' </summary>
    Private Sub cmdClose2_Click1(ByVal sender As Object, ByVal e As System.EventArgs)
        If PanelUrine.Visible = True Then
            PanelUrine.Visible = False
            cmdSave.Visible = False
            cmdPrint3.Visible = False
            cmdClose2.Visible = False
            ' Esc goes back to triggering cmdExit once no result panel is open.
            Me.CancelButton = cmdExit
        ElseIf PanelStool.Visible = True Then
            PanelStool.Visible = False
            cmdSave.Visible = False
            cmdPrint3.Visible = False
            cmdClose2.Visible = False
            Me.CancelButton = cmdExit
        ElseIf PanelSeminalFluid.Visible = True Then
            PanelSeminalFluid.Visible = False
            cmdSave.Visible = False
            cmdPrint3.Visible = False
            cmdClose2.Visible = False
            Me.CancelButton = cmdExit
        ElseIf PanelDrugs.Visible = True Then
            PanelDrugs.Visible = False
            cmdSave.Visible = False
            cmdPrint3.Visible = False
            cmdClose2.Visible = False
            Me.CancelButton = cmdExit
        ElseIf PanelCBC.Visible = True Then
            PanelCBC.Visible = False
            cmdSave.Visible = False
            cmdPrint3.Visible = False
            cmdClose2.Visible = False
            Me.CancelButton = cmdExit
        ElseIf PanelBodyFluid.Visible = True Then
            PanelBodyFluid.Visible = False
            cmdSave.Visible = False
            cmdPrint3.Visible = False
            cmdClose2.Visible = False
            Me.CancelButton = cmdExit
        ElseIf PanelPAP.Visible = True Then
            PanelPAP.Visible = False
            cmdSave.Visible = False
            cmdPrint3.Visible = False
            cmdClose2.Visible = False
            Me.CancelButton = cmdExit
        ElseIf PanelFNAC.Visible = True Then
            PanelFNAC.Visible = False
            cmdSave.Visible = False
            cmdPrint3.Visible = False
            cmdClose2.Visible = False
            Me.CancelButton = cmdExit
        ElseIf Panel24Hrs.Visible = True Then
            Panel24Hrs.Visible = False
            cmdSave.Visible = False
            cmdPrint3.Visible = False
            cmdClose2.Visible = False
            Me.CancelButton = cmdExit
        End If
        ' Runs even when no panel was visible, so the print choice always returns to "ALL" and
        ' focus returns to the test combo.
        cboPrint.Text = "ALL"

        cboTest.Focus()
    End Sub

    ''' <summary>
    ''' First field of the stool panel: Enter moves to the next field, and the N key fills the whole
    ''' panel with normal findings.
    ''' </summary>
    Private Sub txtResult_KeyDown1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtResult.KeyDown
        If e.KeyCode = Keys.Enter Then
            cboNaked.Focus()
        End If
        ' KeyCode leaves out modifier keys, so both n and Shift+N start the normal-findings fill.
        If e.KeyCode = Keys.N Then
            ' The text is set to "NNormal" and then cut with Mid below; starting at character 2
            ' and taking up to 7 characters leaves "Normal".
            txtResult.Text = "NNormal"
            cboNaked.Text = "Brown"
            cboConsistency2.Text = "Semi Solid"
            cboReaction2.Text = "Acidic"
            cboEntamoeba.Text = "Nil"
            cboGiardia.Text = "Nil"
            txtOthers.Text = "Nil"
            cboHook.Text = "Nil"
            cboRound.Text = "Nil"
            cboThread.Text = "Nil"
            cboTape.Text = "Nil"
            txtOthers2.Text = "Nil"
            txtOccult.Text = "Nil"
            cboCellularElements.Text = "Nil"
            cboOthers.Text = "Nil"
            txtResult.Text = Mid(txtResult.Text, 2, 7)
            ' After the normal fill every stool field has a value, so focus jumps straight to the
            ' save button.
            cmdSave.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Stool Enter order: naked eye, consistency, reaction, Entamoeba, Giardia, others, hook,
    ''' round, thread, tape, others 2, occult, cellular elements, others 3, then save.
    ''' </summary>
    Private Sub cboNaked_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            cboConsistency2.Focus()
        End If
    End Sub
    Private Sub cboConsistency2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            cboReaction2.Focus()
        End If
    End Sub
    Private Sub cboReaction2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            cboEntamoeba.Focus()
        End If
    End Sub
    Private Sub cboEntamoeba_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            cboGiardia.Focus()
        End If
    End Sub
    Private Sub cboGiardia_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            txtOthers.Focus()
        End If
    End Sub
    Private Sub txtOthers_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtOthers.KeyDown
        If e.KeyCode = Keys.Enter Then
            cboHook.Focus()
        End If
    End Sub
    Private Sub cboHook_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            cboRound.Focus()
        End If
    End Sub
    Private Sub cboRound_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            cboThread.Focus()
        End If
    End Sub
    Private Sub cboThread_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            cboTape.Focus()
        End If
    End Sub
    Private Sub cboTape_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            txtOthers2.Focus()
        End If
    End Sub
    Private Sub txtOthers2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtOthers2.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtOccult.Focus()
        End If
    End Sub
    Private Sub txtOccult_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtOccult.KeyDown
        If e.KeyCode = Keys.Enter Then
            cboCellularElements.Focus()
        End If
    End Sub
    Private Sub cboCellularElements_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            cboOthers.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Last stool field: Enter saves instead of moving focus.
    ''' </summary>
    Private Sub cboOthers_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            ' The form is passed as sender and the key event args stand in for the click args.
            cmdSave_Click_1(Me, e)
        End If
    End Sub

    ''' <summary>
    ''' Seminal fluid Enter order begins here: exam-after moves on to quantity.
    ''' </summary>
    Private Sub txtExamAfter_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtExamAfter.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtQuantity.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Colour, consistency and odour lead on to the reaction combo.
    ''' </summary>
    Private Sub txtColour_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtColour.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtConsistency2.Focus()
        End If
    End Sub
    Private Sub txtConsistency2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtConsistency2.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtOdour.Focus()
        End If
    End Sub
    Private Sub txtOdour_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtOdour.KeyDown
        If e.KeyCode = Keys.Enter Then
            cboReaction3.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Count fields run total count, motility, active, sluggish, dead, WBC, then the others text.
    ''' </summary>
    Private Sub txtTotalCount_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtTotalCount.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtMotility.Focus()
        End If
    End Sub
    Private Sub txtMotility_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtMotility.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtAetive.Focus()
        End If
    End Sub
    Private Sub txtAetive_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAetive.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtSluggish.Focus()
        End If
    End Sub
    Private Sub txtSluggish_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSluggish.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtDead.Focus()
        End If
    End Sub
    Private Sub txtDead_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtDead.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtWbc.Focus()
        End If
    End Sub
    Private Sub txtWbc_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtWbc.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtOthersSF.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Urine Enter order begins at quantity and goes on to the colour combo.
    ''' </summary>
    Private Sub txtQuantity2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtQuantity2.KeyDown
        If e.KeyCode = Keys.Enter Then
            cboColour.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Consistency leads on to specific gravity, and that leads on to the sediments combo.
    ''' </summary>
    Private Sub cboConsistency23_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            txtSpGravity.Focus()
        End If
    End Sub
    Private Sub txtSpGravity_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSpGravity.KeyDown
        If e.KeyCode = Keys.Enter Then
            cboSadiments.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Chemistry fields move acetone bodies, bile salt, bile pigment, urobilinogen, then on to
    ''' erythrocytes.
    ''' </summary>
    Private Sub txtAcetoneBodies_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            cboBileSalt.Focus()
        End If
    End Sub
    Private Sub txtBileSalt_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            cboBilePigment.Focus()
        End If
    End Sub
    Private Sub txtBilePigment_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            cboUrobilinogen.Focus()
        End If
    End Sub
    Private Sub txtUrobilinogen_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            txtErythocytes.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Both urobilinogen and the microscopic exam text lead to erythrocytes, so either path joins
    ''' the same microscopy sequence.
    ''' </summary>
    Private Sub txtMicroscopicExam_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtMicroscopicExam.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtErythocytes.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Microscopy order: erythrocytes, pus cells, epithelial cells, then the cellular casts combo.
    ''' </summary>
    Private Sub txtErythocytes_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtErythocytes.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtPusCells.Focus()
        End If
    End Sub
    Private Sub txtPusCells_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPusCells.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtEpith.Focus()
        End If
    End Sub
    Private Sub txtEpith_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtEpith.KeyDown
        If e.KeyCode = Keys.Enter Then
            cboCellular.Focus()
        End If
    End Sub
    Private Sub txtOthers4_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtOthers4.KeyDown
        If e.KeyCode = Keys.Enter Then
            cboCrystals.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Last urine field: Enter saves the panel through the same handler the stool panel uses.
    ''' </summary>
    Private Sub txtCrystals_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            cmdSave_Click_1(Me, e)
        End If
    End Sub
    ''' <summary>
    ''' Fills the stool panel from the query the caller passes in; the query decides which row is
    ''' loaded, and only its first row is used.
    ''' </summary>
    Private Sub loadStool(ByVal strsql As String)
        Dim da As OleDbDataAdapter
        Dim dr As DataRow
        Try
            Dim ds As DataSet = New DataSet
            ds.Clear()
            da = New OleDbDataAdapter(strsql, conSoft)
            ' The DataTable name given to Fill only labels the result inside the DataSet; the data
            ' comes from whatever strsql selects.
            da.Fill(ds, "tblStoolMaster")
            If ds.Tables("tblStoolMaster").Rows.Count > 0 Then
                ' Each column named below must be in the query result, or the lookup throws and
                ' the catch shows the error.
                dr = ds.Tables("tblStoolMaster").Rows(0)
                txtResult.Text = dr("Result").ToString
                cboConsistency2.Text = dr("Consistency").ToString
                cboNaked.Text = dr("Naked").ToString
                cboReaction2.Text = dr("Reaction").ToString
                cboEntamoeba.Text = dr("Entamoeba").ToString
                cboGiardia.Text = dr("Giardia").ToString
                txtOthers.Text = dr("Others").ToString
                cboHook.Text = dr("Hook").ToString
                cboRound.Text = dr("Round").ToString
                cboThread.Text = dr("Thread").ToString
                cboTape.Text = dr("Tape").ToString
                txtOthers2.Text = dr("Others2").ToString
                txtOccult.Text = dr("Occult").ToString
                cboCellularElements.Text = dr("CellularElements").ToString
                ' The Others3 column fills cboOthers, while the Others column fills txtOthers.
                cboOthers.Text = dr("Others3").ToString
            Else
                txtResult.Text = ""
                cboConsistency2.Text = ""
                cboNaked.Text = ""
                cboReaction2.Text = ""
                cboEntamoeba.Text = ""
                cboGiardia.Text = ""
                txtOthers.Text = ""
                cboHook.Text = ""
                cboRound.Text = ""
                cboThread.Text = ""
                cboTape.Text = ""
                txtOthers2.Text = ""
                txtOccult.Text = ""
                ' Calling ToString on the empty string still gives the empty string, like the
                ' other fields.
                cboCellularElements.Text = "".ToString
                cboOthers.Text = ""
            End If
            ' The values have already been copied into the controls, so the adapter and DataSet
            ' can be released here.
            da.Dispose()
            ds.Dispose()
        Catch
            MsgBox(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Fills the seminal fluid panel from the first row of the caller's query, or blanks it when
    ''' nothing is returned.
    ''' </summary>
    Private Sub loadSeminalFluid(ByVal strsql As String)
        Dim da As OleDbDataAdapter
        Dim dr As DataRow
        Try
            Dim ds As DataSet = New DataSet
            ds.Clear()
            da = New OleDbDataAdapter(strsql, conSoft)
            da.Fill(ds, "tblSeminalFluidMaster")
            If ds.Tables("tblSeminalFluidMaster").Rows.Count > 0 Then
                dr = ds.Tables("tblSeminalFluidMaster").Rows(0)
                txtExamAfter.Text = dr("ExamAfter").ToString
                txtQuantity.Text = dr("Quantity").ToString
                txtColour.Text = dr("Colour").ToString
                ' The column is named in lower case here; DataRow lookup by name falls back to a
                ' case-insensitive match, so a column named Consistency is still found.
                txtConsistency2.Text = dr("consistency").ToString
                txtOdour.Text = dr("Odour").ToString
                cboReaction3.Text = dr("Reaction").ToString
                txtTotalCount.Text = dr("TotalCount").ToString
                txtMotility.Text = dr("Motility").ToString
                txtAetive.Text = dr("Aetive").ToString
                txtSluggish.Text = dr("Sluggish").ToString
                txtDead.Text = dr("Dead").ToString
                txtWbc.Text = dr("Wbc").ToString
                ' The Remarks1 column goes into the others text box of this panel.
                txtOthersSF.Text = dr("Remarks1").ToString
            Else
                txtExamAfter.Text = ""
                txtQuantity.Text = ""
                txtColour.Text = ""
                txtConsistency2.Text = ""
                txtOdour.Text = ""
                cboReaction3.Text = ""
                txtTotalCount.Text = ""
                txtMotility.Text = ""
                txtAetive.Text = ""
                txtSluggish.Text = ""
                txtDead.Text = ""
                txtWbc.Text = ""
                txtOthersSF.Text = ""

            End If
            da.Dispose()
            ds.Dispose()
        Catch
            MsgBox(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Fills the urine panel, the largest one, from the first row of the caller's query, or blanks
    ''' all of its fields when no row comes back.
    ''' </summary>
    Private Sub loadUrine(ByVal strsql As String)
        Dim da As OleDbDataAdapter
        Dim dr As DataRow
        Try
            Dim ds As DataSet = New DataSet
            ds.Clear()
            da = New OleDbDataAdapter(strsql, conSoft)
            da.Fill(ds, "tblUrineMaster")
            If ds.Tables("tblUrineMaster").Rows.Count > 0 Then
                dr = ds.Tables("tblUrineMaster").Rows(0)
                ' Urine uses txtResult2, kept apart from the stool panel's txtResult and its N
                ' shortcut.
                txtResult2.Text = dr("Result").ToString
                txtQuantity2.Text = dr("Quantity").ToString
                cboColour.Text = dr("Colour").ToString
                cboConsistency.Text = dr("Consistency").ToString
                txtSpGravity.Text = dr("SpGravity").ToString
                cboSadiments.Text = dr("Sadiments").ToString
                cboReaction.Text = dr("Reaction").ToString
                cboSugar.Text = dr("Sugar").ToString
                cboAlbumen.Text = dr("Albumen").ToString
                cboPhosphates.Text = dr("Phosphates").ToString
                cboAcetoneBodies.Text = dr("AcetoneBodies").ToString
                cboBileSalt.Text = dr("BileSalt").ToString
                cboBilePigment.Text = dr("BilePigment").ToString
                cboUrobilinogen.Text = dr("Urobilinogen").ToString
                txtMicroscopicExam.Text = dr("MicroscopicExam").ToString
                txtErythocytes.Text = dr("Erythocytes").ToString
                txtPusCells.Text = dr("PusCells").ToString
                ' The EpithCells column goes into txtEpith.
                txtEpith.Text = dr("EpithCells").ToString
                cboCellular.Text = dr("Cellular").ToString
                cboGranular.Text = dr("Granular").ToString
                cboHyaline.Text = dr("Hyaline").ToString
                txtOthers4.Text = dr("Others").ToString
                cboCrystals.Text = dr("Crystals").ToString
                cboHCG.Text = dr("HCG").ToString
            Else
                txtResult2.Text = ""
                txtQuantity2.Text = ""
                cboColour.Text = ""
                cboConsistency.Text = ""
                txtSpGravity.Text = ""
                cboSadiments.Text = ""
                cboReaction.Text = ""
                cboSugar.Text = ""
                cboAlbumen.Text = ""
                cboPhosphates.Text = ""
                cboAcetoneBodies.Text = ""
                cboBileSalt.Text = ""
                cboBilePigment.Text = ""
                cboUrobilinogen.Text = ""
                txtMicroscopicExam.Text = ""
                txtErythocytes.Text = ""
                txtPusCells.Text = ""
                txtEpith.Text = ""
                cboCellular.Text = ""
                cboGranular.Text = ""
                cboHyaline.Text = ""
                txtOthers4.Text = ""
                cboCrystals.Text = ""
                cboHCG.Text = ""
            End If
            da.Dispose()
            ds.Dispose()
        Catch
            MsgBox(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Fills the FNAC panel (site, aspirate, microscopic exam, impression) from the first row, or
    ''' blanks those four boxes.
    ''' </summary>
    Private Sub loadFNAC(ByVal strsql As String)
        Dim da As OleDbDataAdapter
        Dim dr As DataRow
        Try
            Dim ds As DataSet = New DataSet
            ds.Clear()
            da = New OleDbDataAdapter(strsql, conSoft)
            da.Fill(ds, "tblFNAC")
            If ds.Tables("tblFNAC").Rows.Count > 0 Then
                dr = ds.Tables("tblFNAC").Rows(0)
                txtSite.Text = dr("Site").ToString
                txtAspirate.Text = dr("Aspirate").ToString
                ' FNAC has its own microscopic and impression boxes, kept apart from the PAP and
                ' urine ones even though the column names match.
                txtMicroscopicFNAC.Text = dr("MicroscopicExam").ToString
                txtImpressionFNAC.Text = dr("Impression").ToString
            Else
                txtSite.Text = ""
                txtAspirate.Text = ""
                txtMicroscopicFNAC.Text = ""
                txtImpressionFNAC.Text = ""
            End If
            da.Dispose()
            ds.Dispose()
        Catch
            MsgBox(Err.Description)
        End Try
    End Sub


    ''' <summary>
    ''' Fills the two PAP text boxes from the first row of the query, or blanks them when nothing is
    ''' found.
    ''' </summary>
    Private Sub loadPAP(ByVal strsql As String)
        Dim da As OleDbDataAdapter
        Dim dr As DataRow
        Try
            Dim ds As DataSet = New DataSet
            ds.Clear()
            da = New OleDbDataAdapter(strsql, conSoft)
            da.Fill(ds, "tblPAP")
            If ds.Tables("tblPAP").Rows.Count > 0 Then
                dr = ds.Tables("tblPAP").Rows(0)
                txtMicroscopicPAP.Text = dr("MicroscopicExam").ToString
                txtImpressionPAP.Text = dr("Impression").ToString
            Else
                txtMicroscopicPAP.Text = ""
                txtImpressionPAP.Text = ""

            End If
            da.Dispose()
            ds.Dispose()
        Catch
            MsgBox(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Fills the 24-hour panel's protein, volume and 24-hour value from the first row, or blanks
    ''' them.
    ''' </summary>
    Private Sub load24Hrs(ByVal strsql As String)
        Dim da As OleDbDataAdapter
        Dim dr As DataRow
        Try
            Dim ds As DataSet = New DataSet
            ds.Clear()
            da = New OleDbDataAdapter(strsql, conSoft)
            da.Fill(ds, "tbl24Hrs")
            If ds.Tables("tbl24Hrs").Rows.Count > 0 Then
                dr = ds.Tables("tbl24Hrs").Rows(0)
                txt24Protein.Text = dr("Protein").ToString
                txt24Volume.Text = dr("Volume").ToString
                ' The column name starts with a digit; it is read by string name here, so the
                ' caller's query must return a column named exactly 24Hrs.
                txt24Hrs.Text = dr("24Hrs").ToString
            Else
                txt24Protein.Text = ""
                txt24Volume.Text = ""
                txt24Hrs.Text = ""
            End If
            da.Dispose()
            ds.Dispose()
        Catch
            MsgBox(Err.Description)
        End Try
    End Sub

#End Region
End Class
