' Saves and loads laboratory result records for the investigation form, with one table per test
' type, keyed by the numeric Id shown in txtId. Each save routine asks isidexist whether a row
' with that Id exists. It then builds either an insert or an update as literal SQL text in the
' shared strQuery field and runs it, either directly on conSoft through dbSqlCommand or through
' getSQLResult. Text values pass through SqlText and the Id through SqlId before concatenation, so
' a bad Id raises an exception that each routine's Catch shows in a message box. cmdSave_Click_1
' picks the routine from whichever result panel is visible, and two key handlers fill urine
' defaults and stock remarks.
Partial Public Class frmInvestigation
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Doubles every single quote so the value can sit inside a single-quoted SQL literal; for
    ''' example O'Brien becomes O''Brien. No other character is changed.
    ''' </summary>
    Private Function SqlText(ByVal value As String) As String
        Return Replace(value, "'", "''")
    End Function

    ''' <summary>
    ''' Parses the text as a 64-bit integer with invariant culture and formats it back, so only an
    ''' optional sign and digits with surrounding whitespace get through; " 042 " becomes "42".
    ''' Empty, non-numeric or out-of-range text throws FormatException or OverflowException, which
    ''' stops the caller before any SQL is built.
    ''' </summary>
    Private Function SqlId(ByVal value As String) As String
        Return Long.Parse(value, System.Globalization.NumberStyles.Integer, System.Globalization.CultureInfo.InvariantCulture).ToString(System.Globalization.CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' Fills the body-fluid controls from the first row the caller's query returns, and blanks them
    ''' all when it returns none, so values from a previous record are not left showing. Extra rows
    ''' are ignored, and the query text is used exactly as given.
    ''' </summary>
    Private Sub loadBodyFluid(ByVal strsql As String)
        Try
            Dim dad As OleDb.OleDbDataAdapter
            Dim dr As DataRow
            Dim ds As New DataSet
            ds.Clear()
            dad = New OleDb.OleDbDataAdapter(strsql, conSoft)
            dad.Fill(ds, "tblBodyFluid")
            ' The table name here must match the one passed to Fill, otherwise the lookup returns
            ' Nothing and the Rows access throws into the Catch.
            If ds.Tables("tblBodyFluid").Rows.Count > 0 Then
                dr = ds.Tables("tblBodyFluid").Rows(0)
                cboTypeofFluid.Text = dr("TypeofFluid").ToString
                txtQuantityBF.Text = dr("Quantity").ToString
                cboColorBF.Text = dr("Colour").ToString
                cboConsistencyBF.Text = dr("Consistency").ToString()
                ' Sadiments is the column name as the table spells it, and it is also used by
                ' SaveBodyFluid, so both places must change together.
                cboSedimentBF.Text = dr("Sadiments").ToString
                txtOthersBF.Text = dr("Others").ToString
                txtProteinBF.Text = dr("Protein").ToString
                txtSugarBF.Text = dr("Sugar").ToString
                txtCellCountBF.Text = dr("CellCount").ToString
                txtCellTypeBF.Text = dr("CellType").ToString
            Else
                cboTypeofFluid.Text = ""
                txtQuantityBF.Text = ""
                cboColorBF.Text = ""
                cboConsistencyBF.Text = ""
                cboSedimentBF.Text = ""
                txtOthersBF.Text = ""
                txtProteinBF.Text = ""
                txtSugarBF.Text = ""
                txtCellCountBF.Text = ""
                txtCellTypeBF.Text = ""
            End If
            dad.Dispose()
            ds.Dispose()
        Catch ex As Exception
            ' Reports the failure through the Err object, which the runtime fills from the caught
            ' exception; the controls keep whatever they held before.
            MsgBox(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Writes the seminal fluid panel to tblSeminalFluidMaster, inserting when no row has the
    ''' current Id and updating otherwise. Unlike SaveFNAC, Save24Hrs, SavePAP and SaveBodyFluid, it
    ''' runs the statement itself on conSoft.
    ''' </summary>
    Private Sub SaveSeminalFluid()
        Try
            ' SqlId runs inside the existence query, so a non-numeric Id throws here, before
            ' either statement is built.
            If isidexist("select count(Id) from tblSeminalFluidMaster where  Id = " & SqlId(txtId.Text) & " ") = False Then
                ' Dated is stored as the picker's display text, so its form follows the picker's
                ' format setting rather than a fixed date layout.
                strQuery = "insert into tblSeminalFluidMaster(Id,InvNo,Dated,Patient,ExamAfter,Quantity,Colour,Consistency,Odour,Reaction,TotalCount,Motility,Aetive,Sluggish,Dead,Wbc,Remarks1,Remarks2) values(" & SqlId(txtId.Text) & ",'" & SqlText(txtInvNo.Text) & "','" & SqlText(DtpDate.Text) & "','" & SqlText(txtPatient.Text) & "','" & SqlText(txtExamAfter.Text) & "','" & SqlText(txtQuantity.Text) & "','" & SqlText(txtColour.Text) & "','" & SqlText(txtConsistency2.Text) & "', '" & SqlText(txtOdour.Text) & "','" & SqlText(cboReaction3.Text) & "','" & SqlText(txtTotalCount.Text) & "','" & SqlText(txtMotility.Text) & "','" & SqlText(txtAetive.Text) & "','" & SqlText(txtSluggish.Text) & "','" & SqlText(txtDead.Text) & "','" & SqlText(txtWbc.Text) & "','" & SqlText(txtOthersSF.Text) & "','" & SqlText(txtRemarks5.Text) & "')"
            Else
                ' The update leaves InvNo and Dated untouched, so they keep what the first insert
                ' stored. txtOthersSF maps to Remarks1 and txtRemarks5 to Remarks2 in both
                ' branches.
                strQuery = "update tblSeminalFluidMaster set Patient='" & SqlText(txtPatient.Text) & "',ExamAfter='" & SqlText(txtExamAfter.Text) & "',Quantity='" & SqlText(txtQuantity.Text) & "',Colour='" & SqlText(txtColour.Text) & "',consistency='" & SqlText(txtConsistency2.Text) & "',Odour='" & SqlText(txtOdour.Text) & "',Reaction='" & SqlText(cboReaction3.Text) & "',TotalCount='" & SqlText(txtTotalCount.Text) & "',Motility='" & SqlText(txtMotility.Text) & "',Aetive='" & SqlText(txtAetive.Text) & "',Sluggish='" & SqlText(txtSluggish.Text) & "',Dead='" & SqlText(txtDead.Text) & "',Wbc='" & SqlText(txtWbc.Text) & "',Remarks1='" & SqlText(txtOthersSF.Text) & "',Remarks2='" & SqlText(txtRemarks5.Text) & "' where Id= " & SqlId(txtId.Text) & "  "
            End If
            ' Opens the shared connection only when it is closed and leaves it open afterwards, so
            ' later commands that reuse conSoft find it ready.
            If conSoft.State = ConnectionState.Closed Then conSoft.Open()
            dbSqlCommand = New OleDb.OleDbCommand
            dbSqlCommand.Connection = conSoft
            dbSqlCommand.CommandText = strQuery
            dbSqlCommand.CommandType = CommandType.Text
            ' Runs the insert or update once. Any database error goes to the Catch below and is
            ' shown, with no retry.
            dbSqlCommand.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Writes the stool panel to tblStoolMaster with the same insert-or-update choice and direct
    ''' execution on conSoft as SaveSeminalFluid.
    ''' </summary>
    Private Sub SaveStool()
        Try
            ' Proper-cases the result and writes it back into the box before the SQL is built, so
            ' the saved text matches what the user then sees; "no ova seen" becomes "No Ova Seen".
            ' Empty text is skipped.
            If txtResult.Text <> "" Then txtResult.Text = StrConv(txtResult.Text, VbStrConv.ProperCase, 3)
            If isidexist("select count(Id) from tblStoolMaster where  Id = " & SqlId(txtId.Text) & " ") = False Then
                strQuery = "insert into tblStoolMaster(Id,InvNo,Dated,Patient,Result,Naked,Consistency,Reaction,Entamoeba,Giardia,Others,Hook,Round,Thread,Tape,Others2,Occult,CellularElements,Others3) values(" & SqlId(txtId.Text) & ",'" & SqlText(txtInvNo.Text) & "','" & SqlText(DtpDate.Text) & "','" & SqlText(txtPatient.Text) & "','" & SqlText(txtResult.Text) & "','" & SqlText(cboNaked.Text) & "','" & SqlText(cboConsistency2.Text) & "', '" & SqlText(cboReaction2.Text) & "','" & SqlText(cboEntamoeba.Text) & "','" & SqlText(cboGiardia.Text) & "','" & SqlText(txtOthers.Text) & "','" & SqlText(cboHook.Text) & "','" & SqlText(cboRound.Text) & "','" & SqlText(cboThread.Text) & "','" & SqlText(cboTape.Text) & "','" & SqlText(txtOthers2.Text) & "','" & SqlText(txtOccult.Text) & "','" & SqlText(cboCellularElements.Text) & "','" & SqlText(cboOthers.Text) & "')"
            Else
                ' cboOthers is stored in Others3, while txtOthers and txtOthers2 go to Others and
                ' Others2. As elsewhere, the update keeps InvNo and Dated from the insert.
                strQuery = "update tblStoolMaster set Patient='" & SqlText(txtPatient.Text) & "',Result='" & SqlText(txtResult.Text) & "',Naked='" & SqlText(cboNaked.Text) & "',Consistency='" & SqlText(cboConsistency2.Text) & "',Reaction='" & SqlText(cboReaction2.Text) & "',Entamoeba='" & SqlText(cboEntamoeba.Text) & "',Giardia='" & SqlText(cboGiardia.Text) & "',Others='" & SqlText(txtOthers.Text) & "',Hook='" & SqlText(cboHook.Text) & "',Round='" & SqlText(cboRound.Text) & "',Thread='" & SqlText(cboThread.Text) & "',Tape='" & SqlText(cboTape.Text) & "',Others2='" & SqlText(txtOthers2.Text) & "',Occult='" & SqlText(txtOccult.Text) & "',CellularElements='" & SqlText(cboCellularElements.Text) & "',Others3='" & SqlText(cboOthers.Text) & "' where Id= " & SqlId(txtId.Text) & " "
            End If
            If conSoft.State = ConnectionState.Closed Then conSoft.Open()
            dbSqlCommand = New OleDb.OleDbCommand
            dbSqlCommand.Connection = conSoft
            dbSqlCommand.CommandText = strQuery
            dbSqlCommand.CommandType = CommandType.Text
            dbSqlCommand.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Writes the urine panel to tblUrineMaster using the same existence check, insert-or-update
    ''' choice and direct execution on conSoft as the stool save.
    ''' </summary>
    Private Sub SaveUrine()
        Try
            ' Same proper-casing as in SaveStool, applied to the urine result box so the stored
            ' and displayed text agree.
            If txtResult2.Text <> "" Then txtResult2.Text = StrConv(txtResult2.Text, VbStrConv.ProperCase, 3)
            If isidexist("select count(Id) from tblUrineMaster where  Id = " & SqlId(txtId.Text) & " ") = False Then
                ' The column list and value list are positional: each names 28 items in the same
                ' order, so adding or moving a column means editing both in step.
                strQuery = "insert into tblUrineMaster(Id,InvNo,Dated,Patient,Result,Quantity,Colour,Consistency,SpGravity,Sadiments,Reaction,Sugar,Albumen,Phosphates,AcetoneBodies,BileSalt,BilePigment,Urobilinogen,MicroscopicExam,Erythocytes,PusCells,EpithCells,Cellular,Granular,Hyaline,Others,Crystals,HCG) values(" & SqlId(txtId.Text) & ",'" & SqlText(txtInvNo.Text) & "','" & SqlText(DtpDate.Text) & "','" & SqlText(txtPatient.Text) & "','" & SqlText(txtResult2.Text) & "','" & SqlText(txtQuantity2.Text) & "','" & SqlText(cboColour.Text) & "','" & SqlText(cboConsistency.Text) & "', '" & SqlText(txtSpGravity.Text) & "','" & SqlText(cboSadiments.Text) & "','" & SqlText(cboReaction.Text) & "','" & SqlText(cboSugar.Text) & "','" & SqlText(cboAlbumen.Text) & "','" & SqlText(cboPhosphates.Text) & "','" & SqlText(cboAcetoneBodies.Text) & "','" & SqlText(cboBileSalt.Text) & "','" & SqlText(cboBilePigment.Text) & "','" & SqlText(cboUrobilinogen.Text) & "','" & SqlText(txtMicroscopicExam.Text) & "','" & SqlText(txtErythocytes.Text) & "','" & SqlText(txtPusCells.Text) & "','" & SqlText(txtEpith.Text) & "','" & SqlText(cboCellular.Text) & "','" & SqlText(cboGranular.Text) & "','" & SqlText(cboHyaline.Text) & "','" & SqlText(txtOthers4.Text) & "','" & SqlText(cboCrystals.Text) & "','" & SqlText(cboHCG.Text) & "')"
            Else
                strQuery = "update tblUrineMaster set Patient='" & SqlText(txtPatient.Text) & "',Result='" & SqlText(txtResult2.Text) & "',Quantity='" & SqlText(txtQuantity2.Text) & "',Colour='" & SqlText(cboColour.Text) & "',Consistency='" & SqlText(cboConsistency.Text) & "',SpGravity='" & SqlText(txtSpGravity.Text) & "',Sadiments='" & SqlText(cboSadiments.Text) & "',Reaction='" & SqlText(cboReaction.Text) & "',Sugar='" & SqlText(cboSugar.Text) & "',Albumen='" & SqlText(cboAlbumen.Text) & "',Phosphates='" & SqlText(cboPhosphates.Text) & "',AcetoneBodies='" & SqlText(cboAcetoneBodies.Text) & "',BileSalt='" & SqlText(cboBileSalt.Text) & "',BilePigment='" & SqlText(cboBilePigment.Text) & "',Urobilinogen='" & SqlText(cboUrobilinogen.Text) & "',MicroscopicExam='" & SqlText(txtMicroscopicExam.Text) & "',Erythocytes='" & SqlText(txtErythocytes.Text) & "',PusCells='" & SqlText(txtPusCells.Text) & "',EpithCells='" & SqlText(txtEpith.Text) & "',Cellular='" & SqlText(cboCellular.Text) & "',Granular='" & SqlText(cboGranular.Text) & "',Hyaline='" & SqlText(cboHyaline.Text) & "',Others='" & SqlText(txtOthers4.Text) & "',Crystals='" & SqlText(cboCrystals.Text) & "',HCG='" & SqlText(cboHCG.Text) & "' where Id= " & SqlId(txtId.Text) & " "
            End If
            If conSoft.State = ConnectionState.Closed Then conSoft.Open()
            dbSqlCommand = New OleDb.OleDbCommand
            dbSqlCommand.Connection = conSoft
            dbSqlCommand.CommandText = strQuery
            dbSqlCommand.CommandType = CommandType.Text
            dbSqlCommand.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Writes the FNAC panel to tblFNAC, choosing insert or update by Id. The statement is handed
    ''' to getSQLResult with False instead of being run here.
    ''' </summary>
    Private Sub SaveFNAC()
        Try
            If isidexist("select count(Id) from tblFNAC where  Id = " & SqlId(txtId.Text) & " ") = False Then
                strQuery = "insert into tblFNAC(Id,InvNo,Dated,Patient,Site,Aspirate,MicroscopicExam,Impression) values(" & SqlId(txtId.Text) & ",'" & SqlText(txtInvNo.Text) & "','" & SqlText(DtpDate.Text) & "','" & SqlText(txtPatient.Text) & "','" & SqlText(txtSite.Text) & "','" & SqlText(txtAspirate.Text) & "','" & SqlText(txtMicroscopicFNAC.Text) & "','" & SqlText(txtImpressionFNAC.Text) & "')"
            Else
                strQuery = "update tblFNAC set Patient='" & SqlText(txtPatient.Text) & "',Site='" & SqlText(txtSite.Text) & "',Aspirate='" & SqlText(txtAspirate.Text) & "',MicroscopicExam='" & SqlText(txtMicroscopicFNAC.Text) & "',Impression='" & SqlText(txtImpressionFNAC.Text) & "' where Id= " & SqlId(txtId.Text) & " "
            End If
            Call getSQLResult(strQuery, False)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Writes the 24-hour panel to tbl24Hrs by the same insert-or-update pattern, executed through
    ''' getSQLResult.
    ''' </summary>
    Private Sub Save24Hrs()
        Try
            If isidexist("select count(Id) from tbl24Hrs where  Id = " & SqlId(txtId.Text) & " ") = False Then
                ' The 24Hrs column is wrapped in brackets because its name begins with a digit,
                ' and Jet/Access SQL needs that quoting in both the insert and the update.
                strQuery = "insert into tbl24Hrs(Id,InvNo,Dated,Patient,Protein,Volume,[24Hrs]) values(" & SqlId(txtId.Text) & ",'" & SqlText(txtInvNo.Text) & "','" & SqlText(DtpDate.Text) & "','" & SqlText(txtPatient.Text) & "','" & SqlText(txt24Protein.Text) & "','" & SqlText(txt24Volume.Text) & "','" & SqlText(txt24Hrs.Text) & "')"
            Else
                strQuery = "update tbl24Hrs set Patient='" & SqlText(txtPatient.Text) & "',Protein='" & SqlText(txt24Protein.Text) & "',Volume='" & SqlText(txt24Volume.Text) & "',[24Hrs]='" & SqlText(txt24Hrs.Text) & "' where Id= " & SqlId(txtId.Text) & " "
            End If
            Call getSQLResult(strQuery, False)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Writes the PAP smear panel to tblPAP: microscopic findings and impression, plus the shared
    ''' Id, InvNo, date and patient fields on insert.
    ''' </summary>
    Private Sub SavePAP()
        Try
            If isidexist("select count(Id) from tblPAP where  Id = " & SqlId(txtId.Text) & " ") = False Then
                strQuery = "insert into tblPAP(Id,InvNo,Dated,Patient,MicroscopicExam,Impression) values(" & SqlId(txtId.Text) & ",'" & SqlText(txtInvNo.Text) & "','" & SqlText(DtpDate.Text) & "','" & SqlText(txtPatient.Text) & "','" & SqlText(txtMicroscopicPAP.Text) & "','" & SqlText(txtImpressionPAP.Text) & "')"
            Else
                strQuery = "update tblPAP set Patient='" & SqlText(txtPatient.Text) & "',MicroscopicExam='" & SqlText(txtMicroscopicPAP.Text) & "',Impression='" & SqlText(txtImpressionPAP.Text) & "' where Id= " & SqlId(txtId.Text) & " "
            End If
            Call getSQLResult(strQuery, False)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Writes the body-fluid panel to tblBodyFluid. The Result column is taken from txtComments,
    ''' and the other columns mirror the controls that loadBodyFluid fills.
    ''' </summary>
    Private Sub SaveBodyFluid()
        Try
            If isidexist("select count(Id) from tblBodyFluid where  Id = " & SqlId(txtId.Text) & " ") = False Then
                strQuery = "insert into tblBodyFluid(Id,InvNo,Dated,Patient,TypeofFluid,Quantity,Colour,Consistency,Sadiments,Others,Protein,Sugar,CellCount,CellType,Result) values(" & SqlId(txtId.Text) & ",'" & SqlText(txtInvNo.Text) & "','" & SqlText(DtpDate.Text) & "','" & SqlText(txtPatient.Text) & "','" & SqlText(cboTypeofFluid.Text) & "','" & SqlText(txtQuantityBF.Text) & "','" & SqlText(cboColorBF.Text) & "','" & SqlText(cboConsistencyBF.Text) & "', '" & SqlText(cboSedimentBF.Text) & "','" & SqlText(txtOthersBF.Text) & "','" & SqlText(txtProteinBF.Text) & "','" & SqlText(txtSugarBF.Text) & "','" & SqlText(txtCellCountBF.Text) & "','" & SqlText(txtCellTypeBF.Text) & "','" & SqlText(txtComments.Text) & "')"
            Else
                strQuery = "update tblBodyFluid set Patient='" & SqlText(txtPatient.Text) & "',TypeofFluid='" & SqlText(cboTypeofFluid.Text) & "',Quantity='" & SqlText(txtQuantityBF.Text) & "',Colour='" & SqlText(cboColorBF.Text) & "',Consistency='" & SqlText(cboConsistencyBF.Text) & "',Sadiments='" & SqlText(cboSedimentBF.Text) & "',Others='" & SqlText(txtOthersBF.Text) & "',Protein='" & SqlText(txtProteinBF.Text) & "',Sugar='" & SqlText(txtSugarBF.Text) & "',CellCount='" & SqlText(txtCellCountBF.Text) & "',CellType='" & SqlText(txtCellTypeBF.Text) & "',Result='" & SqlText(txtComments.Text) & "' where Id= " & SqlId(txtId.Text) & " "
            End If
            Call getSQLResult(strQuery, False)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Saves only the first visible panel, in the fixed order below. If several panels are visible,
    ''' the later ones are not saved; if none is visible, nothing happens.
    ''' </summary>
    Private Sub cmdSave_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If PanelUrine.Visible = True Then
            SaveUrine()
        ElseIf PanelStool.Visible = True Then
            SaveStool()
        ElseIf PanelSeminalFluid.Visible = True Then
            SaveSeminalFluid()
        ElseIf PanelDrugs.Visible = True Then
            SaveDrug()
        ElseIf PanelCBC.Visible = True Then
            SaveCBC()
        ElseIf PanelBodyFluid.Visible = True Then
            SaveBodyFluid()
        ElseIf PanelPAP.Visible = True Then
            SavePAP()
        ElseIf PanelFNAC.Visible = True Then
            SaveFNAC()
        ElseIf Panel24Hrs.Visible = True Then
            Save24Hrs()
        End If

    End Sub


    ''' <summary>
    ''' Pressing N in the urine result box fills a stock normal report across the urine fields and
    ''' moves focus to the Save button. Enter simply advances to the quantity box.
    ''' </summary>
    Private Sub txtResult2_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtResult2.KeyDown
        ' KeyCode ignores Shift, so both n and N trigger the defaults. The key is not suppressed,
        ' so its normal handling still follows this handler.
        If e.KeyCode = System.Windows.Forms.Keys.N Then
            txtResult2.Text = "NNormal"
            txtQuantity2.Text = "2 Oz"
            cboColour.Text = "Straw"
            cboConsistency.Text = "Clear"
            txtSpGravity.Text = ""
            cboSadiments.Text = "Nil"
            cboReaction.Text = "Acidic"
            cboSugar.Text = "Nil"
            cboAlbumen.Text = "Nil"
            cboPhosphates.Text = "Nil"
            ' Acetone bodies, bile salt, bile pigment, urobilinogen, specific gravity and
            ' microscopic text are cleared rather than given defaults. cboHCG is not touched, so
            ' it keeps its previous value.
            cboAcetoneBodies.Text = ""
            cboBileSalt.Text = ""
            cboBilePigment.Text = ""
            cboUrobilinogen.Text = ""
            txtMicroscopicExam.Text = ""
            txtErythocytes.Text = "Nil"
            txtPusCells.Text = "(0-2)/Hpf"
            txtEpith.Text = "a few"
            cboCellular.Text = "Nil"
            cboGranular.Text = "Nil"
            cboHyaline.Text = "Nil"
            txtOthers4.Text = "Nil"
            cboCrystals.Text = "Nil"
            ' Mid starting at position 2 for up to 7 characters drops the leading N: "NNormal" has
            ' 7 characters, so this yields the remaining 6, "Normal".
            txtResult2.Text = Mid(txtResult2.Text, 2, 7)
            ' Moving focus to Save lets the user confirm the defaults with a single further key.
            cmdSave.Focus()
        ElseIf e.KeyCode = System.Windows.Forms.Keys.Enter Then
            txtQuantity2.Focus()
        End If
    End Sub

    Private Sub txtRemarks_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtRemarks.KeyDown
        ' Only numeric-keypad digits 1 to 9 pick stock remarks, and are not typed themselves. The
        ' top-row digit keys type normally and never trigger a lookup.
        If e.KeyCode = System.Windows.Forms.Keys.NumPad1 Then
            ' loadRemarks is given the shortcut digit as a literal; the shared Remarks value is
            ' read back afterwards and replaces the box's text rather than being appended.
            Call loadRemarks("Select * from tblRemarks where Shortcut='1'")
            txtRemarks.Text = Remarks
        ElseIf e.KeyCode = System.Windows.Forms.Keys.NumPad2 Then
            Call loadRemarks("Select * from tblRemarks where Shortcut='2'")
            txtRemarks.Text = Remarks
        ElseIf e.KeyCode = System.Windows.Forms.Keys.NumPad3 Then
            Call loadRemarks("Select * from tblRemarks where Shortcut='3'")
            txtRemarks.Text = Remarks
        ElseIf e.KeyCode = System.Windows.Forms.Keys.NumPad4 Then
            Call loadRemarks("Select * from tblRemarks where Shortcut='4'")
            txtRemarks.Text = Remarks
        ElseIf e.KeyCode = System.Windows.Forms.Keys.NumPad5 Then
            Call loadRemarks("Select * from tblRemarks where Shortcut='5'")
            txtRemarks.Text = Remarks
        ElseIf e.KeyCode = System.Windows.Forms.Keys.NumPad6 Then
            Call loadRemarks("Select * from tblRemarks where Shortcut='6'")
            txtRemarks.Text = Remarks
        ElseIf e.KeyCode = System.Windows.Forms.Keys.NumPad7 Then
            Call loadRemarks("Select * from tblRemarks where Shortcut='7'")
            txtRemarks.Text = Remarks
        ElseIf e.KeyCode = System.Windows.Forms.Keys.NumPad8 Then
            Call loadRemarks("Select * from tblRemarks where Shortcut='8'")
            txtRemarks.Text = Remarks
        ElseIf e.KeyCode = System.Windows.Forms.Keys.NumPad9 Then
            Call loadRemarks("Select * from tblRemarks where Shortcut='9'")
            txtRemarks.Text = Remarks
        End If
        ' The range test works because NumPad1 to NumPad9 are consecutive values in the Keys
        ' enumeration. Setting SuppressKeyPress keeps the digit from also being typed into the
        ' box.
        If e.KeyCode >= System.Windows.Forms.Keys.NumPad1 And e.KeyCode <= System.Windows.Forms.Keys.NumPad9 Then e.SuppressKeyPress = True
        ' Enter saves the current remarks straight to tblInvestigationMaster for this Id,
        ' independently of the panel saves. Enter is not suppressed, so its normal key handling
        ' still follows.
        If e.KeyCode = System.Windows.Forms.Keys.Enter Then
            Try
                ' SqlId throws here for a non-numeric Id, which the Catch reports before any
                ' update is sent.
                strQuery = "update tblInvestigationMaster set Remarks='" & SqlText(txtRemarks.Text) & "' where  Id=" & SqlId(txtId.Text) & ""
                Call getSQLResult(strQuery, False)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub
End Class
