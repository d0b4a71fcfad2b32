' Handles test entry, record search and record navigation on the investigation form, with
' txtId.Text as the current master Id that almost every handler reads or changes. Choosing a test
' in cboTest opens that test's panel and loads its detail row for the current Id. The navigation
' and search handlers first set txtId, then call fillgrid and load to show that master record.
' Entry runs in a fixed order: cmdModify disables navigation, then cmdOk saves the line and runs
' CountItem, Total and Submit before it turns navigation back on. The handlers share strQuery,
' mytable and the flags flagGridClick, flagSubmit and flagSave.
Imports System.Data.OleDb
Partial Public Class frmInvestigation
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' SearchTest runs first on every focus loss. The test name is then compared exactly against
    ''' nine names, and any other text does nothing more. Each matched branch asks for confirmation,
    ''' shows its panel and the shared save, print and close buttons, sets cboPrint.Text to the
    ''' report key, makes cmdClose2 the Escape button and loads the detail row for the current
    ''' master Id.
    ''' </summary>
    Private Sub cboTest_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTest.LostFocus

        SearchTest()
        If cboTest.Text = "Urine" Then
            Dim result1 As DialogResult = MessageBox.Show("Do you want to fill the record ?", "Soft", _
                                  MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            ' Answering No leaves the panel hidden and loads nothing for that test.
            If result1 = DialogResult.No Then Exit Sub
            PanelUrine.Visible = True
            cmdSave.Visible = True
            cmdPrint3.Visible = True
            cmdClose2.Visible = True
            cboPrint.Text = "URINE"
            Me.CancelButton = cmdClose2
            ' Val gives 0 for an empty or non-numeric txtId, so the query then asks for Id 0.
            loadUrine("Select *  from tblUrineMaster Where Id= " & Val(txtId.Text) & " ")
            txtResult2.Focus()
        ElseIf cboTest.Text = "Stool" Then
            Dim result2 As DialogResult = MessageBox.Show("Do you want to fill the record ?", "Soft", _
                                  MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If result2 = DialogResult.No Then Exit Sub
            PanelStool.Visible = True
            cmdSave.Visible = True
            cmdPrint3.Visible = True
            cmdClose2.Visible = True
            cboPrint.Text = "STOOL"
            Me.CancelButton = cmdClose2
            loadStool("Select *  from tblStoolMaster Where Id= " & Val(txtId.Text) & " ")
            txtResult.Focus()
        ElseIf cboTest.Text = "Seminal Fluid" Then
            Dim result3 As DialogResult = MessageBox.Show("Do you want to fill the record ?", "Soft", _
                                  MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If result3 = DialogResult.No Then Exit Sub
            PanelSeminalFluid.Visible = True
            cmdSave.Visible = True
            cmdPrint3.Visible = True
            cmdClose2.Visible = True
            cboPrint.Text = "SEMINAL"
            Me.CancelButton = cmdClose2
            loadSeminalFluid("Select * from tblSeminalFluidMaster Where Id= " & Val(txtId.Text) & " ")
            txtExamAfter.Focus()
        ElseIf cboTest.Text = "Culture" Then
            Dim result4 As DialogResult = MessageBox.Show("Do you want to fill the record ?", "Soft", _
                              MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If result4 = DialogResult.No Then Exit Sub
            ' Only the Culture branch sets flagSaveDrug before its panel opens.
            flagSaveDrug = True
            PanelDrugs.Visible = True
            cmdSave.Visible = True
            cmdPrint3.Visible = True
            cmdClose2.Visible = True
            cboPrint.Text = "Culture"
            Me.CancelButton = cmdClose2
            loadDrugMaster("Select *  from tblDrugMaster Where Id= " & Val(txtId.Text) & " ")
            cmdNewDrug.Focus()
        ElseIf cboTest.Text = "CBC" Then
            Dim result5 As DialogResult = MessageBox.Show("Do you want to fill the record ?", "Soft", _
                              MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If result5 = DialogResult.No Then Exit Sub

            PanelCBC.Visible = True
            cmdSave.Visible = True
            cmdPrint3.Visible = True
            cmdClose2.Visible = True
            cboPrint.Text = "CBC"
            Me.CancelButton = cmdClose2
            loadCBC("Select *  from tblCBC Where Id= " & Val(txtId.Text) & " ")
            ' cboTest is out of the tab order only while focus moves to the panel's first field,
            ' and is put back right after.
            cboTest.TabStop = False
            txtErythorcytes.Focus()
            cboTest.TabStop = True
        ElseIf cboTest.Text = "Body Fluid" Then
            Dim result6 As DialogResult = MessageBox.Show("Do you want to fill the record ?", "Soft", _
                             MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If result6 = DialogResult.No Then Exit Sub
            PanelBodyFluid.Visible = True
            cmdSave.Visible = True
            cmdPrint3.Visible = True
            cmdClose2.Visible = True
            cboPrint.Text = "Body Fluid"
            Me.CancelButton = cmdClose2
            loadBodyFluid("Select *  from tblBodyFluid Where Id= " & Val(txtId.Text) & " ")
            cboTest.TabStop = False
            cboTypeofFluid.Focus()
            cboTest.TabStop = True
        ElseIf cboTest.Text = "PAP" Then
            Dim result7 As DialogResult = MessageBox.Show("Do you want to fill the record ?", "Soft", _
                             MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If result7 = DialogResult.No Then Exit Sub
            PanelPAP.Visible = True
            cmdSave.Visible = True
            cmdPrint3.Visible = True
            cmdClose2.Visible = True
            cboPrint.Text = "PAP"
            Me.CancelButton = cmdClose2
            loadPAP("Select *  from tblPAP Where Id= " & Val(txtId.Text) & " ")
            cboTest.TabStop = False
            txtMicroscopicPAP.Focus()
            cboTest.TabStop = True
        ElseIf cboTest.Text = "FNAC" Then
            Dim result8 As DialogResult = MessageBox.Show("Do you want to fill the record ?", "Soft", _
                             MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If result8 = DialogResult.No Then Exit Sub
            PanelFNAC.Visible = True
            cmdSave.Visible = True
            cmdPrint3.Visible = True
            cmdClose2.Visible = True
            cboPrint.Text = "FNAC"
            Me.CancelButton = cmdClose2
            loadFNAC("Select *  from tblFNAC Where Id= " & Val(txtId.Text) & " ")
            cboTest.TabStop = False
            txtSite.Focus()
            cboTest.TabStop = True
        ElseIf cboTest.Text = "24 Hrs" Then
            Dim result9 As DialogResult = MessageBox.Show("Do you want to fill the record ?", "Soft", _
                             MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If result9 = DialogResult.No Then Exit Sub
            Panel24Hrs.Visible = True
            cmdSave.Visible = True
            cmdPrint3.Visible = True
            cmdClose2.Visible = True
            cboPrint.Text = "24 Hrs"
            Me.CancelButton = cmdClose2
            load24Hrs("Select *  from tbl24Hrs Where Id= " & Val(txtId.Text) & " ")
            cboTest.TabStop = False
            txt24Protein.Focus()
            cboTest.TabStop = True
        End If
    End Sub
    ''' <summary>
    ''' Normalises the typed invoice number, finds the master Id for that number on the chosen
    ''' search date, and shows that record. Any exception, such as a non-numeric tail, is shown as a
    ''' message.
    ''' </summary>
    Private Sub CmdSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSearch.Click
        Dim cmd As OleDbCommand, da As OleDbDataAdapter, dsSearch As DataSet, Sl_Search As String
        Dim Inv1 As String, Inv2 As String
        Try
            If Not txtSearch.Text = "" Then
                txtSearch.Text = UCase(txtSearch.Text)
                ' The first character is kept as the series letter and the rest is treated as a
                ' number.
                Inv1 = Mid(txtSearch.Text, 1, 1)
                Inv2 = Mid(txtSearch.Text, 2, txtSearch.MaxLength)
                ' Pads the numeric part to at least two digits. For example, "a5" becomes "A" plus
                ' "05", giving "A05", while "B123" stays "B123". A one-character entry leaves an
                ' empty tail, CInt fails on it, and the Catch shows the message.
                Inv2 = Format(CInt(Inv2), "00")
                txtSearch.Text = Inv1 & Inv2
                strQuery = "Select (Id) from tblInvestigationMaster where InvNo= ? " & " and Dated= ?"
                dsSearch = New DataSet()
                cmd = New OleDbCommand(strQuery, conSoft)
                cmd.Parameters.AddWithValue("?", txtSearch.Text)
                ' OleDb parameters are positional, so they must be added in the order of the ?
                ' marks: InvNo first, then Dated.
                cmd.Parameters.AddWithValue("?", dtpSearchDate.Value.Date)
                da = New OleDbDataAdapter(cmd)
                da.Fill(dsSearch)
                ' A NULL Id becomes "". When no row matches, ExecuteScalar returns Nothing, which
                ' VB compares equal to "", so the "no Record" message is shown.
                Sl_Search = IIf(IsDBNull(cmd.ExecuteScalar()), "", cmd.ExecuteScalar())
                If Not Sl_Search = "" Then
                    ' The found Id becomes the current record before the grid and master fields
                    ' are reloaded.
                    txtId.Text = Sl_Search
                    fillgrid()
                    load("select * from tblInvestigationMaster where ID = " & Val(txtId.Text) & "  ")
                Else
                    MsgBox("This Ref. No & Date has no Record.")
                    Exit Sub
                End If
            Else
                MsgBox("Please Enter Inv.No")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    
    ''' <summary>
    ''' Enters edit mode. Navigation and the record buttons are disabled, and Add, Modify and Cancel
    ''' are hidden until cmdOk_Click_1 turns them back on.
    ''' </summary>
    Private Sub cmdModify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdModify.Click
        lblMsg.Text = ""
        flagSubmit = False
        flagSave = False
        flagGridClick = True
        cmdOk.Enabled = True

        cmdFirst.Enabled = False
        cmdPrev.Enabled = False
        cmdNext.Enabled = False
        cmdLast.Enabled = False
        cmdNew.Enabled = False
        cmdUpdate.Enabled = False
        cmdDelete.Enabled = False
        CmdPrint.Enabled = False
        cmdAdd.Visible = False
        cmdModify.Visible = False
        cmdCancel.Visible = False
    End Sub

    

    ''' <summary>
    ''' Works in two stages. When flagGridClick is False, the first click only sets it and moves
    ''' focus to the grid. Once it is True, the selected test line (Sl) is deleted and the master
    ''' record is tidied up afterwards.
    ''' </summary>
    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        
        If flagGridClick = False Then
            flagGridClick = True
            gridDetails.Focus()
            Exit Sub
        End If
        If Sl = "" Then
            MsgBox("Please select Test.")
            Exit Sub
        Else
            DeleteTest()
            fillgrid()
            ' If no lines remain, Delete runs. Otherwise the item count, the total and the
            ' submitted state are recalculated.
            If mytable.Rows.Count = 0 Then
                Delete()
            Else
                flagSubmit = False
                CountItem()
                Total()
                Submit()
            End If
            ' Clears the selected line and the entry fields so that a second click needs a new
            ' selection.
            Sl = ""
            TestId = ""
            cboTest.Text = ""
            GroupId = ""
            cboGroup.Text = ""
            txtInvestigation.Text = ""
            txtRange.Text = ""
            txtCharge.Text = ""
            cmdFirst.Enabled = False
            cmdPrev.Enabled = False
            cmdNext.Enabled = False
            cmdLast.Enabled = False
            cmdCancel.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Deletes one test line, found by master Id and line number Sl, after a Yes/No confirmation.
    ''' No leaves the table unchanged.
    ''' </summary>
    Private Sub DeleteTest()
        Dim result1 As DialogResult
        Try
            result1 = MessageBox.Show("Do you want to delete the record ?", "Test", _
                            MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If result1 = DialogResult.No Then Exit Sub
            strQuery = "delete from tblInvestigation where Id =" & Val(txtId.Text) & " and Sl=" & Val(Sl) & " "
            getSQLResult(strQuery, False)
            lblMsg.Text = "Delete successfully"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    

    ''' <summary>
    ''' Every navigation button follows the same order: move txtId, then refill the grid, then load
    ''' the master row for the new Id.
    ''' </summary>
    Private Sub CmdFirst_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdFirst.Click
        MoveFirst()
        fillgrid()
        load("select * from tblInvestigationMaster where ID = " & Val(txtId.Text) & "  ")
    End Sub
    ''' <summary>
    ''' Enter moves forward to the patient, Left moves back to the invoice number, and F8 jumps to
    ''' the delivery date field.
    ''' </summary>
    Private Sub cboDoctoe_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboDoctor.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtPatient.Focus()
        ElseIf e.KeyCode = Keys.Left Then
            txtInvNo.Focus()
        ElseIf e.KeyCode = Keys.F8 Then
            txtDelivaryDateTime.Focus()
        End If
    End Sub
    Private Sub cboTest_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboTest.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtInvestigation.Focus()
        End If
        If e.KeyCode = Keys.Left Then
            cboGroup.Focus()
        End If
    End Sub
    Private Sub cmdNext_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdNext.Click
        MoveNext()
        fillgrid()
        load("select * from tblInvestigationMaster  where Id = " & Val(txtId.Text) & "  ")
    End Sub
    ''' <summary>
    ''' Moves txtId to the smallest master Id above the current one within the same DetailsFrom and
    ''' returns the resulting Id text.
    ''' </summary>
    Private Function MoveNext() As String


        Dim Sl_Max As String
        Dim cmd As OleDbCommand, da As OleDbDataAdapter, ds As DataSet
        strQuery = "Select min(Id) from tblInvestigationMaster where DetailsFrom= '" & DetailsFrom & "' and Id > ? "
        ds = New DataSet()
        cmd = New OleDbCommand(strQuery, conSoft)
        ' A blank txtId counts as 0, so from an empty form the first Next lands on the lowest Id
        ' for this DetailsFrom.
        cmd.Parameters.AddWithValue("?", Val(txtId.Text))
        da = New OleDbDataAdapter(cmd)
        da.Fill(ds)

        ' Returns "" when no higher Id exists for this DetailsFrom, because min over no rows is NULL.
        Sl_Max = IIf(IsDBNull(cmd.ExecuteScalar()), "", cmd.ExecuteScalar())
        Dim SlMax As Integer = Val(Sl_Max)
        ' Stops at the highest Id for this DetailsFrom. Below that it moves to the next existing
        ' Id. For example, with Ids 118 and 120, Id 118 moves to 120.
        If Not Sl_Max = "" Then
            txtId.Text = SlMax
        End If
        da.Dispose()
        ds.Dispose()
        cmd.Dispose()
        ' Returns the Id unchanged when there is no next record.
        Return txtId.Text
    End Function
    Private Sub cmdPrev_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdPrev.Click
        MovePrevious()
        fillgrid()
        load("select * from tblInvestigationMaster where ID = " & Val(txtId.Text) & "  ")
    End Sub
    ''' <summary>
    ''' Moves txtId to the largest master Id below the current one within the same DetailsFrom.
    ''' </summary>
    Private Function MovePrevious() As String

        Dim Sl_Min As String
        Dim cmd As OleDbCommand, da As OleDbDataAdapter, ds As DataSet
        strQuery = "Select max(Id) from tblInvestigationMaster where DetailsFrom= '" & DetailsFrom & "' and Id < ? "
        ds = New DataSet()
        cmd = New OleDbCommand(strQuery, conSoft)
        cmd.Parameters.AddWithValue("?", Val(txtId.Text))
        da = New OleDbDataAdapter(cmd)
        da.Fill(ds)

        ' max over no rows is NULL, which becomes "". For example, with Ids 118 and 120, Id 120
        ' moves to 118, while Id 118 keeps its Id. From a blank form the current Id counts as 0,
        ' so it also stays unchanged.
        Sl_Min = IIf(IsDBNull(cmd.ExecuteScalar()), "", cmd.ExecuteScalar())

        ' Stops at the lowest Id for this DetailsFrom. Above that it moves to the previous existing
        ' Id.
        Dim SlMin As Integer = Val(Sl_Min)
        If Not Sl_Min = "" Then
            txtId.Text = SlMin
        End If
        da.Dispose()
        ds.Dispose()
        cmd.Dispose()
        Return txtId.Text
    End Function

    Private Sub cmdTransfer_Click(ByVal sender As System.Object _
                                            , ByVal e As System.EventArgs) Handles cmdTransfer.Click
        TransferToSoft1()
    End Sub

    ''' <summary>
    ''' Finds the highest InvNo recorded for the patient name in txtPatient within this DetailsFrom.
    ''' It stores the result in the shared LastInvNo and also returns it, or "" when the patient has
    ''' no record.
    ''' </summary>
    Private Function LastInv() As String
        Dim cmd As OleDbCommand, da As OleDbDataAdapter, ds As DataSet
        strQuery = "Select max(InvNo) from tblInvestigationMaster where (DetailsFrom= '" & DetailsFrom & "' and Patient= ?)  "
        ds = New DataSet()
        cmd = New OleDbCommand(strQuery, conSoft)
        cmd.Parameters.AddWithValue("?", txtPatient.Text)
        da = New OleDbDataAdapter(cmd)
        da.Fill(ds)
        LastInvNo = IIf(IsDBNull(cmd.ExecuteScalar), "", cmd.ExecuteScalar)
        da.Dispose()
        ds.Dispose()
        cmd.Dispose()
        Return LastInvNo
    End Function
   

    Private Sub cmdTodayRegister_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub cmdLast_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdLast.Click
        MoveLast()
        fillgrid()
        load("select * from tblInvestigationMaster where ID = " & Val(txtId.Text) & "  ")
    End Sub
    Private Sub cboSeries_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            cboDoctor.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Leaves edit mode. It turns on navigation and the record buttons, turns off cmdOk and hides
    ''' Add, Modify and Cancel, which is the reverse of cmdModify_Click.
    ''' </summary>
    Private Sub cmdOut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        cmdAdd.Visible = False
        cmdModify.Visible = False
        cmdCancel.Visible = False

        cmdNew.Enabled = True
        CmdPrint.Enabled = True
        cmdUpdate.Enabled = True
        cmdDelete.Enabled = True
        cmdOk.Enabled = False

        cmdFirst.Enabled = True
        cmdPrev.Enabled = True
        cmdNext.Enabled = True
        cmdLast.Enabled = True
        flagGridClick = True
    End Sub


    Private Sub cmdEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        flagGridClick = True
        gridDetails.Focus()
    End Sub


    ''' <summary>
    ''' The list is rebuilt and dropped open each time the box gets focus, so it shows the current
    ''' numbers.
    ''' </summary>
    Private Sub cboUpdate_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboUpdate.GotFocus
        FillComboUpdate()
        cboUpdate.DroppedDown = True
    End Sub

    Private Sub cboUpdate_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboUpdate.SelectedIndexChanged
        txtInvNo.Text = cboUpdate.Text
        ' InvNo starts again each day, so the record is looked up by InvNo on the search date, the
        ' date whose numbers the list holds.
        Dim found As DataTable = GetParamResult("select Id from tblInvestigationMaster where InvNo=? and Dated=?", txtInvNo.Text, dtpSearchDate.Value.Date)
        ' When no row matches, Id 0 is loaded. The grid is refilled after the master fields here.
        load("select * from tblInvestigationMaster where Id=" & If(found.Rows.Count > 0, found.Rows(0)("Id"), 0) & " ")
        fillgrid()
    End Sub
    
    ''' <summary>
    ''' Adds up the Charge of every test line under the current master Id and writes the sum with
    ''' two decimals. For example, charges 150 and 200.5 give "350.50", and no lines give "0.00". A
    ''' blank or non-numeric Charge makes CDec fail, and the Catch shows the message.
    ''' </summary>
    Private Sub Total()
        'This Function calculates the Total Charge and
        'sets it to txtTotal.
        Dim dr As DataRow
        Dim i As Decimal
        Dim TotalCharge As Decimal
        Try
            strQuery = "select Charge from tblInvestigation where  Id=" & Val(txtId.Text) & " "
            ' This replaces the shared mytable with the charge rows, so later code that reads
            ' mytable sees these rows.
            mytable = getSQLResult(strQuery, False)
            TotalCharge = 0
            For i = 0 To mytable.Rows.Count - 1
                TotalCharge = TotalCharge + CDec(mytable.Rows(i)("Charge").ToString())
            Next
            txtTotal.Text = TotalCharge
            txtTotal.Text = Format(CDec(txtTotal.Text), "0.00")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' For each group listed in tblSplReport, checks whether the current investigation has a test
    ''' line in that group. For every group that isidexist reports, PrintSpecialReport is called.
    ''' </summary>
    Private Sub SplReportName()
        Dim i As Integer
        Try
            strQuery = "select Groupp from tblSplReport "
            ' mytable is overwritten with the group list while the loop runs.
            mytable = getSQLResult(strQuery, False)
            For i = 0 To mytable.Rows.Count - 1

                ' SplReport carries the current group name to PrintSpecialReport. Its single
                ' quotes are doubled so the name stays inside the SQL string literal.
                SplReport = mytable.Rows(i)("Groupp").ToString()
                If isidexist("Select count(Groupp) from tblInvestigation where  Groupp = '" & SplReport.Replace("'", "''") & "'  and Id=" & Val(txtId.Text) & "") Then
                    PrintSpecialReport()
                End If
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
       
    End Sub
    ''' <summary>
    ''' Adds one test line. It returns quietly unless both a test and a charge are filled in. It
    ''' then saves, updates the count, total and submit state, clears the entry fields and puts the
    ''' form back into browse mode.
    ''' </summary>
    Private Sub cmdOk_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdOk.Click

        If cboTest.Text = "" Then
            Exit Sub
        ElseIf txtCharge.Text = "" Then

            Exit Sub
        End If
        ' An empty txtItems means the first line of a new investigation. If a master row with the
        ' current Id already exists, a fresh Id is taken from AutoCodeId so the new lines do not
        ' attach to that record.
        If txtItems.Text = "" Then
            If isidexist("select count(Id) from tblInvestigationMaster where  Id = " & Val(txtId.Text) & " ") Then
                txtId.Text = AutoCodeId()
            End If
        End If
        ' Highlight, set to "Y" by F7 in txtInvestigation, stays set through ResultHighlight and
        ' Save and is reset to "N" below, so it covers one line only.
        ResultHighlight()
        ' Save comes before CountItem, Total and Submit, because those work from the stored lines.
        Save()
        CountItem()
        Total()
        Submit()
        ClearControlsSave()
        cmdFirst.Enabled = True
        cmdPrev.Enabled = True
        cmdNext.Enabled = True
        cmdLast.Enabled = True
        GroupBox2.Visible = True
        cmdOk.Enabled = False
        cmdAdd.Visible = True
        cmdModify.Visible = True
        cmdCancel.Visible = True
        cmdNew.Enabled = True
        cmdUpdate.Enabled = True
        cmdDelete.Enabled = True
        CmdPrint.Enabled = True
        flagGridClick = True
        Highlight = "N"
        Extention = ""

        cmdAdd.Focus()

    End Sub

    ''' <summary>
    ''' Sets flagGridClick to True and moves focus to the grid.
    ''' </summary>
    Private Sub cmdEdit_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdEdit.Click
        flagGridClick = True
        gridDetails.Focus()
    End Sub

    Private Sub txtPatient_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPatient.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter changes the name to proper case before focus moves on to the address.
            txtPatient.Text = StrConv(txtPatient.Text, VbStrConv.ProperCase, 3)
            txtAddress.Focus()
        End If
        If e.KeyCode = Keys.Up Then
            cboDoctor.Focus()
        End If
    End Sub

    Private Sub txtAddress_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAddress.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Converts to proper case on Enter, so "main road" becomes "Main Road".
            txtAddress.Text = StrConv(txtAddress.Text, VbStrConv.ProperCase, 3)
            txtAgeSex.Focus()
        End If
        If e.KeyCode = Keys.Up Then
            txtPatient.Focus()
        End If
    End Sub
    Private Sub txtInvestigation_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtInvestigation.KeyDown

        ' nonNumberEntered is True for any key other than top-row or keypad digits, Backspace, the
        ' keypad decimal point and the period. Enter and the function keys below therefore also
        ' set it.
        nonNumberEntered = False
        If e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9 Then
            If e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9 Then
                If e.KeyCode <> Keys.Back AndAlso e.KeyCode <> Keys.Decimal AndAlso e.KeyCode <> Keys.OemPeriod Then
                    nonNumberEntered = True
                End If
            End If
        End If


        If e.KeyCode = Keys.Enter Then
            ' Enter saves the line directly through the cmdOk handler.
            cmdOk_Click_1(Me, e)
        End If

        If e.KeyCode = Keys.F7 Then
            Highlight = "Y"
        End If
        If e.KeyCode = Keys.Up Then
            cboTest.Focus()
        ElseIf e.KeyCode = Keys.F8 Then
            ' F8, F9, F11 and F12 each append a unit, with a leading space, to the typed result.
            txtInvestigation.Text = txtInvestigation.Text & " mg%"
        ElseIf e.KeyCode = Keys.F9 Then
            txtInvestigation.Text = txtInvestigation.Text & " ng/ml"
        ElseIf e.KeyCode = Keys.F11 Then
            txtInvestigation.Text = txtInvestigation.Text & " ug%"
        ElseIf e.KeyCode = Keys.F12 Then
            txtInvestigation.Text = txtInvestigation.Text & " uIU/ml"
        End If
    End Sub

    Private Sub cmdRegister_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRegister.Click
        ' The full register is shown only when UserCategory is "Admin", while today's register
        ' below has no such check.
        If UserCategory = "Admin" Then
            gridRegister.Visible = True
            cmdClose.Visible = True
            fillRegister()
        End If
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        gridRegister.Visible = False
        cmdClose.Visible = False
    End Sub

    Private Sub cmdTodayRegister_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTodayRegister.Click
        gridRegister.Visible = True
        cmdClose.Visible = True
        fillTodayRegister()
    End Sub

#End Region
End Class
