Imports System.Data.OleDb
Partial Public Class frmInvestigation
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies the first row of the query into txt1 to txt26. The string keys "1" to "26" look up
    ''' columns by name, not by position, so the query must return columns with those exact names.
    ''' If the query returns no rows, the boxes keep whatever they showed before. Any failure,
    ''' including a missing column, shows a message box and stops filling part way.
    ''' </summary>
    Private Sub loadDrugList(ByVal strsql As String)
        Try
            Dim da As OleDbDataAdapter
            Dim ds As New DataSet
            Dim dr As DataRow


            ds.Clear()
            da = New OleDbDataAdapter(strsql, conSoft)
            da.Fill(ds, "tblDrugList")
            ' Only the first row is used; any further rows are ignored.
            If ds.Tables("tblDrugList").Rows.Count > 0 Then
                dr = ds.Tables("tblDrugList").Rows(0)
                txt1.Text = dr("1").ToString
                txt2.Text = dr("2").ToString
                txt3.Text = dr("3").ToString
                txt4.Text = dr("4").ToString
                txt5.Text = dr("5").ToString
                txt6.Text = dr("6").ToString
                txt7.Text = dr("7").ToString
                txt8.Text = dr("8").ToString
                txt9.Text = dr("9").ToString
                txt10.Text = dr("10").ToString
                txt11.Text = dr("11").ToString
                txt12.Text = dr("12").ToString
                txt13.Text = dr("13").ToString
                txt14.Text = dr("14").ToString
                txt15.Text = dr("15").ToString
                txt16.Text = dr("16").ToString
                txt17.Text = dr("17").ToString
                txt18.Text = dr("18").ToString
                txt19.Text = dr("19").ToString
                txt20.Text = dr("20").ToString
                txt21.Text = dr("21").ToString
                txt22.Text = dr("22").ToString
                txt23.Text = dr("23").ToString
                txt24.Text = dr("24").ToString
                txt25.Text = dr("25").ToString
                txt26.Text = dr("26").ToString

                da.Dispose()
                ds.Dispose()
            End If

        Catch

            ' A Catch with no variable still fills the VB Err object, so Err.Description carries
            ' the message of the exception that was caught.
            MsgBox(Err.Description)

        End Try

    End Sub

    ''' <summary>
    ''' Runs a statement that returns no rows. OleDb matches "?" placeholders by position, not by
    ''' name, so values must be passed in the same order as the placeholders appear in sql. With no
    ''' values, the statement runs as written. The adapter is only used to hold a command bound to
    ''' conSoft.
    ''' </summary>
    Private Sub ExecuteParameterized(ByVal sql As String, ByVal ParamArray values() As Object)
        Using da As New OleDbDataAdapter(sql, conSoft)
            Dim cmd As OleDbCommand = da.SelectCommand
            For Each v As Object In values
                ' Every parameter gets the name "?" because the name plays no part. In
                ' txtLess_KeyDown, for example, Advance, PaybleAmount and Less take txtAdvance,
                ' txtPaybleAmount and txtLess in that order.
                cmd.Parameters.AddWithValue("?", v)
            Next
            ' The connection is opened here only if it was closed, and closed afterwards only in
            ' that case. A connection the caller already had open is left open.
            Dim wasClosed As Boolean = (cmd.Connection.State = ConnectionState.Closed)
            If wasClosed Then cmd.Connection.Open()
            Try
                cmd.ExecuteNonQuery()
            Finally
                ' The Finally closes a connection this method opened even when ExecuteNonQuery
                ' throws. The exception still reaches the caller: SaveCBC catches it, while the
                ' key and button handlers that call this have no Try.
                If wasClosed Then cmd.Connection.Close()
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Fills txt1 to txt26 from the first tblDrugList row, then blanks all 26 cbo boxes and all 26
    ''' txtR boxes for a fresh entry. Moving focus to cboCulture fires its GotFocus handler, which
    ''' reloads the culture list and opens it.
    ''' </summary>
    Private Sub cmdAddDrug_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNewDrug.Click
        loadDrugList("Select * from tblDrugList")
        cbo1.Text = ""
        cbo2.Text = ""
        cbo3.Text = ""
        cbo4.Text = ""
        cbo5.Text = ""
        cbo6.Text = ""
        cbo7.Text = ""
        cbo8.Text = ""
        cbo9.Text = ""
        cbo10.Text = ""
        cbo11.Text = ""
        cbo12.Text = ""
        cbo13.Text = ""
        cbo14.Text = ""
        cbo15.Text = ""
        cbo16.Text = ""
        cbo17.Text = ""
        cbo18.Text = ""
        cbo19.Text = ""
        cbo20.Text = ""
        cbo21.Text = ""
        cbo22.Text = ""
        cbo23.Text = ""
        cbo24.Text = ""
        cbo25.Text = ""
        cbo26.Text = ""

        txtR1.Text = ""
        txtR2.Text = ""
        txtR3.Text = ""
        txtR4.Text = ""
        txtR5.Text = ""
        txtR6.Text = ""
        txtR7.Text = ""
        txtR8.Text = ""
        txtR9.Text = ""
        txtR10.Text = ""
        txtR11.Text = ""
        txtR12.Text = ""
        txtR13.Text = ""
        txtR14.Text = ""
        txtR15.Text = ""
        txtR16.Text = ""
        txtR17.Text = ""
        txtR18.Text = ""
        txtR19.Text = ""
        txtR20.Text = ""
        txtR21.Text = ""
        txtR22.Text = ""
        txtR23.Text = ""
        txtR24.Text = ""
        txtR25.Text = ""
        txtR26.Text = ""

        cboCulture.Focus()
    End Sub

    Private Sub cmdAddDrug_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmdNewDrug.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter runs the same load and clear as a click. N only moves to the culture box,
            ' without loading or clearing anything.
            cmdAddDrug_Click(Me, e)
        ElseIf e.KeyCode = Keys.N Then
            cboCulture.Focus()
        End If
    End Sub

    ''' <summary>
    ''' The list is queried again from tblGeneralMaster each time the box gets focus, so new entries
    ''' show up at once. If the query fails, a message box appears and the list is not opened.
    ''' </summary>
    Private Sub cboCulture_GotFocus1(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCulture.GotFocus
        Try
            Call FillCombo(cboCulture, conSoft, "select Name from tblGeneralMaster where GroupId = '6' order by Name ", "Name", "")
            cboCulture.DroppedDown = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub cboCulture_KeyDown1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboCulture.KeyDown
        If e.KeyCode = Keys.Enter Then
            cboOrganism.Focus()
        End If
    End Sub

    Private Sub cboOrganism_GotFocus1(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboOrganism.GotFocus
        ' Passes the focus event on to cboOrganism_GotFocus, with the form as sender.
        cboOrganism_GotFocus(Me, e)
    End Sub

    Private Sub cboOrganism_KeyDown1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboOrganism.KeyDown
        If e.KeyCode = Keys.Enter Then
            cbo1.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Left, not Up, goes back, because Up and Down change the date in a picker.
    ''' </summary>
    Private Sub DtpDate_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DtpDate.KeyDown
        If e.KeyCode = Keys.Enter Then
            cboDoctor.Focus()
        ElseIf e.KeyCode = Keys.Left Then
            txtInvNo.Focus()

        End If
    End Sub

    Private Sub DtpDate_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DtpDate.ValueChanged
    End Sub

    Private Sub cboDoctor_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboDoctor.SelectedIndexChanged
    End Sub

    Private Sub txtInvNo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtInvNo.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' The number is upper-cased here on Enter, and txtInvNo_LostFocus also upper-cases it.
            ' The text therefore ends up in upper case whichever way focus leaves the box.
            txtInvNo.Text = UCase(txtInvNo.Text)
            DtpDate.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Has no Handles clause. cmdComplete_Click_1, which is bound to cmdComplete.Click, reaches
    ''' SaveStatus through this method.
    ''' </summary>
    Private Sub cmdComplete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        SaveStatus()
    End Sub

    Private Sub cboGroup_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboGroup.GotFocus
        FlagFill = True
        cboGroup.DroppedDown = True
    End Sub

    ''' <summary>
    ''' Left jumps straight back to txtAddress. The other keys are left to the combo box.
    ''' </summary>
    Private Sub cboGroup_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboGroup.KeyDown
        If e.KeyCode = Keys.Enter Then
            cboTest.Focus()
        End If
        If e.KeyCode = Keys.Left Then
            txtAddress.Focus()
        End If
    End Sub

    Private Sub cboPrintCashBook_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        cboPrintCashBook.DroppedDown = True
    End Sub

    Private Sub txtLess_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtLess.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Val reads leading digits and treats empty text as 0. A total of "1000", an advance
            ' of "200" and a less of "50" give 1000 - (200 + 50) = 750 as the payable amount.
            ' Enter saves but does not move focus.
            txtPaybleAmount.Text = Val(txtTotal.Text) - (Val(txtAdvance.Text) + Val(txtLess.Text))
            ' The three placeholders take Advance, PaybleAmount and Less, in the order the values
            ' are passed below. The row is picked by the Id currently in txtId.
            strQuery = "Update tblInvestigationMaster set Advance=?,PaybleAmount=?,Less=? where " & _
            " Id=" & txtId.Text & ""
            ExecuteParameterized(strQuery, txtAdvance.Text, txtPaybleAmount.Text, txtLess.Text)
        End If
        If e.KeyCode = Keys.Up Then
            txtAdvance.Focus()

        End If
    End Sub

    ''' <summary>
    ''' For each completed, unprinted record dated on the picker's date, this prints every kind of
    ''' report that has a row for its Id. The print routines are called with no arguments, so txtId
    ''' is used to hand each Id to them one at a time.
    ''' </summary>
    Private Sub cmdPrintTodayReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrintTodayReport.Click
        Dim k As Integer
        ' The print routines read the Id from txtId, so the open record's Id is kept and put back.
        Dim OpenId As String = txtId.Text
        ' Status must equal "Completed." exactly, trailing full stop included.
        strQuery = "Select Id from tblInvestigationMaster where Dated=#" & DtpDate.Text & "# and Print='N' and " & _
        "Status = 'Completed.' "
        mytable = Nothing
        mytable = getSQLResult(strQuery, False)
        ' If no record matches, the loop is skipped and txtId is restored unchanged.
        For k = 0 To mytable.Rows.Count - 1
            txtId.Text = mytable.Rows(k).Item(0).ToString
            ' Print is set to 'Y' before any report for the Id prints, so a later run of this
            ' button no longer selects that Id.
            strQuery = "Update tblInvestigationMaster set Print='Y' where Id=" & txtId.Text & ""
            getSQLResult(strQuery, False)
            ' The checks are independent, so one Id can print several reports, always in the order
            ' drug, seminal fluid, stool, urine, investigation.
            If isidexist("select count(Id) from tblDrugMaster where  Id = " & txtId.Text & "  ") = True Then
                PrintDrug()
            End If
            If isidexist("select count(Id) from tblSeminalFluidMaster where  Id = " & txtId.Text & "  ") = True Then
                PrintSeminalFluid()
            End If
            If isidexist("select count(Id) from tblStoolMaster where  Id = " & txtId.Text & "  ") = True Then
                PrintStool()
            End If
            If isidexist("select count(Id) from tblUrineMaster where  Id = " & txtId.Text & "  ") = True Then
                PrintUrine()
            End If
            ' Investigation rows print only when at least one is marked Printable='Y'.
            If isidexist("select count(Id) from tblInvestigation where  Id = " & txtId.Text & " and Printable='Y' ") = True Then
                PrintInvestigation()
            End If

        Next
        ' Puts back the Id that was open before the loop, since the loop overwrote txtId.
        txtId.Text = OpenId
    End Sub

    Private Sub txtDelivaryDateTime_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDelivaryDateTime.TextChanged
    End Sub

    Private Sub cmdComplete_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdComplete.Click
        cmdComplete_Click(Me, e)
    End Sub

    Private Sub txtInvNo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtInvNo.LostFocus
        txtInvNo.Text = UCase(txtInvNo.Text)
    End Sub

    Private Sub cboPrev_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboPrev.GotFocus
        cboPrev.DroppedDown = True
    End Sub

    Private Sub cmdChart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdChart.Click
        PrintChart()

    End Sub

    Private Sub cmdInvalup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdInvalup.Click
        PrintInvalup()
    End Sub

    ''' <summary>
    ''' Works like the today's-report button, except that it takes unprinted completed records of
    ''' any date, in Id order, and adds SplReportName as a last step.
    ''' </summary>
    Private Sub cmdPrintCompletedReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrintCompletedReport.Click
        Dim k As Integer
        Dim OpenId As String = txtId.Text
        strQuery = "Select Id from tblInvestigationMaster where  Print='N' and " & _
        "Status = 'Completed.' order by Id "
        mytable2 = Nothing
        mytable2 = getSQLResult(strQuery, False)
        For k = 0 To mytable2.Rows.Count - 1
            txtId.Text = mytable2.Rows(k).Item(0).ToString
            strQuery = "Update tblInvestigationMaster set Print='Y' where Id=" & txtId.Text & ""
            getSQLResult(strQuery, False)
            If isidexist("select count(Id) from tblDrugMaster where  Id = " & txtId.Text & "  ") = True Then
                PrintDrug()
            End If
            If isidexist("select count(Id) from tblSeminalFluidMaster where  Id = " & txtId.Text & "  ") = True Then
                PrintSeminalFluid()
            End If
            If isidexist("select count(Id) from tblStoolMaster where  Id = " & txtId.Text & "  ") = True Then
                PrintStool()
            End If
            If isidexist("select count(Id) from tblUrineMaster where  Id = " & txtId.Text & "  ") = True Then
                PrintUrine()
            End If
            If isidexist("select count(Id) from tblInvestigation where  Id = " & txtId.Text & " and Printable='Y' ") = True Then
                PrintInvestigation()
            End If
            ' The Id was just read from tblInvestigationMaster, so this check passes for every Id
            ' whose master row still exists when the check runs.
            If isidexist("select count(Id) from tblInvestigationMaster where  Id = " & txtId.Text & " ") = True Then
                SplReportName()
            End If
        Next
        txtId.Text = OpenId
    End Sub

    Private Sub cmdRptUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRptUpdate.Click
        ' "Dr." is added with no space, so "ABC" becomes "Dr.ABC". Doc, in the query below, still
        ' gets the box text without the prefix.
        If chkDr.Checked = True Then
            Doctor = "Dr." & cboDoctor.Text
        Else
            Doctor = cboDoctor.Text
        End If
        ' chkDr.Checked is joined into the SQL as the text True or False, not as a parameter. All
        ' the other columns are placeholders.
        strQuery = "update tblInvestigationMaster set Patient=?,Address=?,Doc=" & _
        "?,Remarks=?,R1=?,R2=?" & _
        ",R3=?,AgeSex=?,SampleType=?,TestName=?,Dr=" & chkDr.Checked & ",Doctor=?" & _
        " where  Id=" & txtId.Text & ""
        ' The 11 values match the 11 placeholders in order, from Patient through Doctor. R1 to R3
        ' take txtRemarks1 to txtRemarks3, and Remarks takes txtRemarks.
        ExecuteParameterized(strQuery, txtPatient.Text, txtAddress.Text, cboDoctor.Text, txtRemarks.Text, _
        txtRemarks1.Text, txtRemarks2.Text, txtRemarks3.Text, txtAgeSex.Text, cboSampleType.Text, txtTestName.Text, Doctor)

        ' The patient name is copied into each of the nine detail tables under the same Id. A
        ' table with no row for that Id is left unchanged. The updates run one after another
        ' without a Try, so if one throws, the earlier ones stay done and the later ones do not
        ' run.
        ExecuteParameterized("update tblCBC set Patient=?  where  Id=" & txtId.Text & "", txtPatient.Text)
        ExecuteParameterized("update tblDrugMaster set Patient=?  where  Id=" & txtId.Text & "", txtPatient.Text)

        ExecuteParameterized("update tblStoolMaster set Patient=?  where  Id=" & txtId.Text & "", txtPatient.Text)
        ExecuteParameterized("update tblSeminalFluidMaster set Patient=?  where  Id=" & txtId.Text & "", txtPatient.Text)
        ExecuteParameterized("update tblUrineMaster set Patient=?  where  Id=" & txtId.Text & "", txtPatient.Text)
        ExecuteParameterized("update tblFNAC set Patient=?  where  Id=" & txtId.Text & "", txtPatient.Text)
        ExecuteParameterized("update tbl24Hrs set Patient=?  where  Id=" & txtId.Text & "", txtPatient.Text)
        ExecuteParameterized("update tblPAP set Patient=?  where  Id=" & txtId.Text & "", txtPatient.Text)
        ExecuteParameterized("update tblBodyFluid set Patient=?  where  Id=" & txtId.Text & "", txtPatient.Text)

    End Sub

    ''' <summary>
    ''' First box of the CBC chain. Enter runs forward through Leucocytes, Platelets and on to PCT
    ''' and txtRemarkss, and Up steps back one box at a time. Up is deliberately empty here because
    ''' there is no box before this one.
    ''' </summary>
    Private Sub txtErythorcytes_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtErythorcytes.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtLeucocytes.Focus()
        ElseIf e.KeyCode = Keys.Up Then

        End If
    End Sub

    Private Sub txtLeucocytes_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtLeucocytes.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtPlatelets.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtErythorcytes.Focus()
        End If
    End Sub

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
            ' Basophils is next in the chain on Enter.
            txtBasophils.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtEosinophils.Focus()
        End If
    End Sub

    Private Sub txtBasophils_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtBasophils.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Continues to txtImmatureCells, whose own handler carries on to txtAbnormalCells.
            txtImmatureCells.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtMonocytes.Focus()
        End If
    End Sub

    Private Sub txtAbnormalCells_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAbnormalCells.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtHaemoglobin.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtImmatureCells.Focus()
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

    Private Sub txtPCT_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPCT.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' The chain ends at txtRemarkss, which moves on to Save with Tab rather than Enter.
            txtRemarkss.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtPDW.Focus()
        End If

    End Sub
    ''' <summary>
    ''' Loads the first tblCBC row for the query into the 21 CBC boxes. Unlike loadDrugList, an
    ''' empty result clears every box, so values from the previous record never stay on screen.
    ''' </summary>
    Private Sub loadCBC(ByVal strsql As String)
        Try
            Dim da As OleDbDataAdapter
            Dim ds As New DataSet
            Dim dr As DataRow


            ds.Clear()
            da = New OleDbDataAdapter(strsql, conSoft)
            da.Fill(ds, "tblCBC")
            If ds.Tables("tblCBC").Rows.Count > 0 Then
                dr = ds.Tables("tblCBC").Rows(0)
                ' ToString on a DBNull field gives an empty string, so a null column shows as a
                ' blank box.
                txtErythorcytes.Text = dr("Erythrocytes").ToString
                txtLeucocytes.Text = dr("Leucocytes").ToString
                txtPlatelets.Text = dr("Platelets").ToString
                txtPolymorphs.Text = dr("Polymorphs").ToString
                txtLymphocytes.Text = dr("Lymphocytes").ToString
                txtEosinophils.Text = dr("Eosinophils").ToString
                txtMonocytes.Text = dr("Monocytes").ToString
                txtBasophils.Text = dr("Basophils").ToString
                txtImmatureCells.Text = dr("ImmatureCells").ToString
                txtAbnormalCells.Text = dr("AbnormalCells").ToString
                txtHaemoglobin.Text = dr("Haemoglobin").ToString
                txtHCT.Text = dr("HCT").ToString
                txtMCV.Text = dr("MCV").ToString
                txtMCH.Text = dr("MCH").ToString
                txtMCHC.Text = dr("MCHC").ToString
                txtRDWCV.Text = dr("RDWCV").ToString
                txtRDWSD.Text = dr("RDWSD").ToString
                txtMPV.Text = dr("MPV").ToString
                txtPDW.Text = dr("PDW").ToString
                txtPCT.Text = dr("PCT").ToString
                txtRemarkss.Text = dr("Remarkss").ToString
            Else
                txtErythorcytes.Text = ""
                txtLeucocytes.Text = ""
                txtPlatelets.Text = ""
                txtPolymorphs.Text = ""
                txtLymphocytes.Text = ""
                txtEosinophils.Text = ""
                txtMonocytes.Text = ""
                txtBasophils.Text = ""
                txtImmatureCells.Text = ""
                txtAbnormalCells.Text = ""
                txtHaemoglobin.Text = ""
                txtHCT.Text = ""
                txtMCV.Text = ""
                txtMCH.Text = ""
                txtMCHC.Text = ""
                txtRDWCV.Text = ""
                txtRDWSD.Text = ""
                txtMPV.Text = ""
                txtPDW.Text = ""
                txtPCT.Text = ""
                txtRemarkss.Text = ""
            End If
            ' Both are disposed on either branch, once the boxes are filled or cleared.
            da.Dispose()
            ds.Dispose()
        Catch
            MsgBox(Err.Description)
        End Try

    End Sub
    ''' <summary>
    ''' Inserts a tblCBC row when none exists for the Id in txtId, and otherwise updates the
    ''' existing one. Any failure is shown in a message box, and nothing is retried.
    ''' </summary>
    Private Sub SaveCBC()
        Try
            If isidexist("select count(Id) from tblCBC where  Id = " & txtId.Text & " ") = False Then
                ' Id is joined into the text, and the other 24 columns are placeholders. The 24
                ' values below follow the column list order: InvNo, Dated, Patient, then the 21
                ' CBC fields.
                strQuery = "insert into tblCBC(Id,InvNo,Dated,Patient,Erythrocytes,Leucocytes,Platelets,Polymorphs," & _
                "Lymphocytes,Eosinophils,Monocytes,Basophils,ImmatureCells,AbnormalCells,Haemoglobin,HCT,MCV,MCH,MCHC,RDWCV,RDWSD,MPV,PDW,PCT,Remarkss) " & _
                "values(" & _
                txtId.Text & ",?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)"
                ExecuteParameterized(strQuery, txtInvNo.Text, DtpDate.Text, txtPatient.Text, _
                txtErythorcytes.Text, txtLeucocytes.Text, txtPlatelets.Text, _
                txtPolymorphs.Text, txtLymphocytes.Text, txtEosinophils.Text, _
                txtMonocytes.Text, txtBasophils.Text, txtImmatureCells.Text, _
                txtAbnormalCells.Text, txtHaemoglobin.Text, txtHCT.Text, _
                txtMCV.Text, txtMCH.Text, txtMCHC.Text, txtRDWCV.Text, _
                txtRDWSD.Text, txtMPV.Text, txtPDW.Text, txtPCT.Text, txtRemarkss.Text)
            Else
                ' The update sets Patient and the 21 CBC fields, 22 placeholders in all. InvNo and
                ' Dated are not included, so they keep the values they had when the row was
                ' inserted.
                strQuery = "update tblCBC set Patient=?,Erythrocytes=?" & _
                ",Leucocytes=?,Platelets=?,Polymorphs=?" & _
                ",Lymphocytes=?,Eosinophils=?" & _
                ",Monocytes=?,Basophils=?,ImmatureCells=?" & _
                ",AbnormalCells=?,Haemoglobin=?" & _
                ",HCT=?,MCV=?,MCH=?" & _
                ",MCHC=?,RDWCV=?,RDWSD=?,MPV=?,PDW=?,PCT=?,Remarkss=? where Id= " & txtId.Text & "  "
                ExecuteParameterized(strQuery, txtPatient.Text, txtErythorcytes.Text, _
                txtLeucocytes.Text, txtPlatelets.Text, txtPolymorphs.Text, _
                txtLymphocytes.Text, txtEosinophils.Text, _
                txtMonocytes.Text, txtBasophils.Text, txtImmatureCells.Text, _
                txtAbnormalCells.Text, txtHaemoglobin.Text, _
                txtHCT.Text, txtMCV.Text, txtMCH.Text, _
                txtMCHC.Text, txtRDWCV.Text, txtRDWSD.Text, txtMPV.Text, txtPDW.Text, txtPCT.Text, txtRemarkss.Text)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub txtAddress_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAddress.TextChanged

    End Sub

    ''' <summary>
    ''' This is the handler bound to the cash-book box's GotFocus event.
    ''' </summary>
    Private Sub cboPrintCashBook_GotFocus1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboPrintCashBook.GotFocus
        cboPrintCashBook.DroppedDown = True

    End Sub


    Private Sub cboSampleType_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSampleType.GotFocus
        cboSampleType.DroppedDown = True


    End Sub

    ''' <summary>
    ''' Continues the header chain that starts on cboSex: Enter goes on to txtTestName, whose own
    ''' Enter leads to cboGroup, and Left returns to cboSex.
    ''' </summary>
    Private Sub cboSampleType_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboSampleType.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtTestName.Focus()
        ElseIf e.KeyCode = Keys.Left Then
            cboSex.Focus()
        End If
    End Sub
End Class
