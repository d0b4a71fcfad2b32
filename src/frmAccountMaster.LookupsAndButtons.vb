' Supplies the lookup, navigation and button handlers of the account master form. Combo boxes are
' refilled by query when they get focus, and a chosen name is resolved back to an Id field by a
' Load routine that reads only the first matching row. New and Update switch the form into an edit
' state where only Submit is enabled, and flagInsert tells the two modes apart. A matching set of
' handlers does the same for a single dues entry, using flagInsertDues. Enter moves focus forward
' through a fixed chain of fields and Up or Left moves back, normalising text case along the way.
Imports System.Data.OleDb
Partial Public Class frmAccountMaster
    Inherits System.Windows.Forms.Form

#Region "Methods for Dues"

    ''' <summary>
    ''' Reads the first dues row returned by strsql into the dues editor and sets DuesId from it. A
    ''' null Dated, DueDate or TransactionDate leaves that picker at its previous value. DuesDated
    ''' is read from dtpDated after the assignment, so it holds the row's date or, when that date is
    ''' null, whatever the picker already showed. An empty result clears the text fields but leaves
    ''' DuesId, DuesDated and dtpOpDate2 unchanged. Any error, including a missing column, is shown
    ''' with Err.Description.
    ''' </summary>
    Private Sub LoadDues(ByVal strsql As String)
        Try
            Dim Rw As DataRow
            Dim ds As New DataSet
            Dim da As OleDbDataAdapter

            ds.Clear()
            da = New OleDbDataAdapter(strsql, conSoft)
            da.Fill(ds, "tblDuesMaster")

            If ds.Tables("tblDuesMaster").Rows.Count > 0 Then
                Rw = ds.Tables("tblDuesMaster").Rows(0)

                ' Only row 0 is used; any further rows the query returns are ignored.
                DuesId = Rw("DuesId").ToString
                Me.txtInvNo.Text = Rw("InvoiceNo").ToString
                If Not IsDBNull(Rw("Dated")) Then Me.dtpDated.Value = Rw("Dated")
                DuesDated = Me.dtpDated.Text
                If Not IsDBNull(Rw("DueDate")) Then Me.dtpDueDate.Value = Rw("DueDate")
                Me.txtDrAmt.Text = Rw("DrAmount").ToString
                Me.txtCrAmt.Text = Rw("CrAmount").ToString
                Me.txtRemarks.Text = Rw("Remarks").ToString
                If Not IsDBNull(Rw("TransactionDate")) Then Me.dtpOpDate2.Value = Rw("TransactionDate")


                da.Dispose()
                ds.Dispose()
                ' txtFormat runs only when a row was found, after all the amount fields have been
                ' filled.
                txtFormat()
            Else
                Me.txtInvNo.Text = ""
                Me.dtpDated.Text = ""
                Me.dtpDueDate.Text = ""
                Me.txtDrAmt.Text = ""
                Me.txtCrAmt.Text = ""
                Me.txtRemarks.Text = ""

            End If


        Catch

            MsgBox(Err.Description)

        End Try
    End Sub

#End Region

#Region "Methods for Group"

    Private Sub FillComboGroup()
        Try
            ' The list holds every Name with GroupId '1', sorted. The empty last argument and the
            ' "Name" column are passed to FillCombo unchanged.
            FillCombo(Me.cboGroup, conSoft, "select Name from tblGeneralMaster where GroupId='1' order by Name ", "Name", "")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Resolves a group name to its Id from the first row strsql returns. GroupId and the combo
    ''' text are both cleared when there is no match, so an unknown name leaves GroupId empty rather
    ''' than keeping a stale Id.
    ''' </summary>
    Private Sub LoadGroup(ByVal strsql As String)
        Try
            Dim Rw As DataRow
            Dim ds As New DataSet
            Dim da As OleDbDataAdapter

            ds.Clear()
            da = New OleDbDataAdapter(strsql, conSoft)
            da.Fill(ds, "tblGeneralMaster")

            If ds.Tables("tblGeneralMaster").Rows.Count > 0 Then
                Rw = ds.Tables("tblGeneralMaster").Rows(0)

                GroupId = Rw("Id").ToString
                cboGroup.Text = Rw("Name").ToString

                da.Dispose()
                ds.Dispose()
            Else
                GroupId = ""
                cboGroup.Text = ""
            End If

        Catch

            MsgBox(Err.Description)

        End Try
    End Sub

    ''' <summary>
    ''' Matches on Name only, without filtering on GroupId. If several tblGeneralMaster rows share a
    ''' name, the first one returned supplies GroupId. Single quotes are doubled, so O'Neil is sent
    ''' as 'O''Neil'.
    ''' </summary>
    Private Sub SearchGroup()
        Try
            strQuery = "select * from tblGeneralMaster where Name='" & Replace(cboGroup.Text, "'", "''") & "' "
            LoadGroup(strQuery)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

#End Region

#Region "Methods for BillingOn"

    Private Sub FillComboBillingOn()
        Try
            ' This list comes from the Groupp column of tblGroupMaster, filtered on Id '6'.
            ' SearchBillingOn, by contrast, resolves the chosen text against the Name column of
            ' tblGeneralMaster.
            FillCombo(Me.cboBillingOn, conSoft, "select Groupp from tblGroupMaster where Id='6' order by Groupp ", "Groupp", "")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Works the same way as LoadGroup but writes BillingOnId and cboBillingOn. No match clears
    ''' both.
    ''' </summary>
    Private Sub LoadBillingOn(ByVal strsql As String)
        Try
            Dim Rw As DataRow
            Dim ds As New DataSet
            Dim da As OleDbDataAdapter

            ds.Clear()
            da = New OleDbDataAdapter(strsql, conSoft)
            da.Fill(ds, "tblGeneralMaster")

            If ds.Tables("tblGeneralMaster").Rows.Count > 0 Then
                Rw = ds.Tables("tblGeneralMaster").Rows(0)

                BillingOnId = Rw("Id").ToString
                cboBillingOn.Text = Rw("Name").ToString

                da.Dispose()
                ds.Dispose()
            Else
                BillingOnId = ""
                cboBillingOn.Text = ""
            End If

        Catch

            MsgBox(Err.Description)

        End Try
    End Sub

    Private Sub SearchBillingOn()
        Try
            strQuery = "select * from tblGeneralMaster where Name='" & Replace(cboBillingOn.Text, "'", "''") & "' "
            LoadBillingOn(strQuery)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

#End Region

#Region "Methods for SalesMan"

    Private Sub FillComboSalesMan()
        Try
            ' Salesman names are the tblGeneralMaster rows with GroupId '9', sorted by Name.
            FillCombo(Me.cboSalesMan, conSoft, "select Name from tblGeneralMaster where GroupId='9' order by Name ", "Name", "")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub LoadSalesMan(ByVal strsql As String)
        Try
            Dim Rw As DataRow
            Dim ds As New DataSet
            Dim da As OleDbDataAdapter

            ds.Clear()
            da = New OleDbDataAdapter(strsql, conSoft)
            da.Fill(ds, "tblGeneralMaster")

            If ds.Tables("tblGeneralMaster").Rows.Count > 0 Then
                Rw = ds.Tables("tblGeneralMaster").Rows(0)
                ' SalesManId takes the Id of the first row whose Name matches. Rows from any group
                ' can match here, because the query built in SearchSalesMan does not filter on
                ' GroupId.
                SalesManId = Rw("Id").ToString
                cboSalesMan.Text = Rw("Name").ToString

                da.Dispose()
                ds.Dispose()
            Else
                SalesManId = ""
                cboSalesMan.Text = ""
            End If

        Catch

            MsgBox(Err.Description)

        End Try
    End Sub

    ''' <summary>
    ''' Runs both when the selection changes and when the combo loses focus, so a name typed by hand
    ''' is also resolved. Text with no matching row clears the typed text as well as SalesManId.
    ''' </summary>
    Private Sub SearchSalesMan()
        Try
            strQuery = "select * from tblGeneralMaster where Name='" & Replace(cboSalesMan.Text, "'", "''") & "' "
            LoadSalesMan(strQuery)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

#End Region

#Region "Methods for Station"

    Private Sub FillComboStation()
        Try
            ' Station names are the rows with GroupId '6'. This is the same literal that
            ' FillComboBillingOn compares against Id in a different table.
            FillCombo(Me.cboStation, conSoft, "select Name from tblGeneralMaster where GroupId='6' order by Name ", "Name", "")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Works the same way as LoadSalesMan but writes StationId and cboStation. A name with no match
    ''' empties both.
    ''' </summary>
    Private Sub LoadStation(ByVal strsql As String)
        Try
            Dim Rw As DataRow
            Dim ds As New DataSet
            Dim da As OleDbDataAdapter

            ds.Clear()
            da = New OleDbDataAdapter(strsql, conSoft)
            da.Fill(ds, "tblGeneralMaster")

            If ds.Tables("tblGeneralMaster").Rows.Count > 0 Then
                Rw = ds.Tables("tblGeneralMaster").Rows(0)
                StationId = Rw("Id").ToString
                cboStation.Text = Rw("Name").ToString

                da.Dispose()
                ds.Dispose()
            Else
                StationId = ""
                cboStation.Text = ""
            End If

        Catch

            MsgBox(Err.Description)

        End Try
    End Sub

    Private Sub SearchStation()
        Try
            strQuery = "select * from tblGeneralMaster where Name='" & Replace(cboStation.Text, "'", "''") & "' "
            LoadStation(strQuery)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

#End Region

#Region "Methods for form controls "

    ''' <summary>
    ''' Prepares a blank account. The combos get fixed default texts, yet GroupId is cleared rather
    ''' than looked up, and StationId and BillingOnId are left as they were. Only Submit stays
    ''' enabled until the record is saved.
    ''' </summary>
    Private Sub CmdNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNew.Click

        txtPrefix.Text = ""
        txtName.Text = ""
        txtNameToPrint.Text = ""
        txtProprietor.Text = ""
        txtPartner.Text = ""
        GroupId = ""
        cboGroup.Text = "Sundry Creditor"
        cboStatus.Text = "Continue"
        cboBillingOn.Text = "PTD"
        cboType.Text = "Mr."
        cboStation.Text = ""
        SalesManId = ""
        cboSalesMan.Text = ""
        txtCreditAllow.Text = ""
        txtDlNo.Text = ""
        txtTinNo.Text = ""
        txtCst.Text = ""
        txtCashDisc.Text = ""
        txtCreditDisc.Text = ""
        txtAddress1.Text = ""
        txtAddress2.Text = ""
        txtCity.Text = ""
        txtDistric.Text = ""
        txtState.Text = ""
        txtPinCode.Text = ""
        txtRefrenceBy.Text = ""
        txtHistory.Text = ""
        txtContact1.Text = ""
        txtContact2.Text = ""
        txtContact3.Text = ""
        txtFaxNo.Text = ""
        txtEmail.Text = ""
        txtCreditDays.Text = ""
        txtCreditLimit.Text = ""
        txtLockingDays.Text = ""
        txtBillsForLocking.Text = ""
        txtBank.Text = ""
        txtTransport.Text = ""
        txtVehicleNo.Text = ""
        txtContactNo.Text = ""
        txtAreaSl.Text = ""
        txtMarzine.Text = ""
        txtLastRate.Text = ""

        Me.cmdNew.Enabled = False
        Me.cmdUpdate.Enabled = False
        Me.cmdDelete.Enabled = False
        Me.cmdGrid.Enabled = False
        Me.cmdSubmit.Enabled = True

        ' txtNo must be set before LoadDues, because the dues query below is built from it. For a
        ' freshly generated number, LoadDues normally finds no row and so clears the dues fields.
        txtNo.Text = AutoCode()
        txtCode.Text = AutoCodeCode()
        LoadDues("select * from tblDuesMaster where AccountNo = '" & Replace(txtNo.Text, "'", "''") & "' ")
        fillgridDues()
        ' flagInsert True marks this as an insert for the later Submit. CmdUpdate sets it False
        ' instead.
        Me.flagInsert = True

        dtpOpDate.Value = Today
        lblMsg.Text = ""
        txtName.Focus()

    End Sub

    Private Sub CmdSubmit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSubmit.Click
        Submit()
    End Sub

    Private Sub CmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
        ' Dispose follows Close, so the form instance is not reused after Exit.
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' The four usage checks run in order: sales, purchase, credit note, then debit note. The first
    ''' table that reports the account stops the chain with the same message. Delete runs only if no
    ''' check succeeds.
    ''' </summary>
    Private Sub CmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        Dim accountNo As String = Replace(txtNo.Text, "'", "''")
        If (isidexist("select count(AccountNo) from tblSalesMaster where  AccountNo = '" & accountNo & "' ")) Then
            MsgBox("This is used Account.")
        ElseIf (isidexist("select count(AccountNo) from tblPurchaseMaster where AccountNo = '" & accountNo & "' ")) Then
            MsgBox("This is used Account.")
        ElseIf (isidexist("select count(AccountNo) from tblCreditNoteMaster where   AccountNo = '" & accountNo & "' ")) Then
            MsgBox("This is used Account.")
        ElseIf (isidexist("select count(AccountNo) from tblDebitNoteMaster where   AccountNo = '" & accountNo & "' ")) Then
            MsgBox("This is used Account.")
        Else
            Delete()
        End If
    End Sub

    ''' <summary>
    ''' Gives the same button state as New, but the current fields and account number are kept and
    ''' flagInsert is set False.
    ''' </summary>
    Private Sub CmdUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdate.Click

        flagInsert = False
        cmdNew.Enabled = False
        Me.cmdUpdate.Enabled = False
        Me.cmdDelete.Enabled = False
        Me.cmdGrid.Enabled = False
        Me.cmdSubmit.Enabled = True
        lblMsg.Text = ""

    End Sub

    ''' <summary>
    ''' While the grid is open, Esc triggers cmdClose, because the form's CancelButton is swapped.
    ''' cmdClose_Click swaps it back to cmdExit.
    ''' </summary>
    Private Sub cmdGrid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrid.Click
        gridView.Visible = True
        cmdClose.Visible = True
        cmdPrint.Visible = True
        GroupBox3.Visible = True

        fillgrid()
        Me.CancelButton = cmdClose
    End Sub

#End Region

#Region "Methods for grid"

    ''' <summary>
    ''' A click also reloads the dues grid after GridClick. A keyboard cell change below only runs
    ''' GridClick.
    ''' </summary>
    Private Sub gridView_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles gridView.Click
        GridClick()
        fillgridDues()
    End Sub


    Private Sub gridView_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles gridView.CurrentCellChanged
        GridClick()
    End Sub

    ''' <summary>
    ''' Hides the order-by radio buttons too, even though cmdGrid_Click does not make them visible.
    ''' </summary>
    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        gridView.Visible = False
        cmdClose.Visible = False
        cmdPrint.Visible = False
        GroupBox3.Visible = False
        Me.rdoOrderByBillingOn.Visible = False
        Me.rdoOrderByGroup.Visible = False
        Me.rdoOrderBySalesMan.Visible = False
        Me.rdoOrderByStation.Visible = False
        Me.rdoOrderByStatus.Visible = False
        Me.rdoOrderByName.Visible = False
        Me.CancelButton = cmdExit
    End Sub

#End Region

#Region "Methods for ComboBox"

    ''' <summary>
    ''' Only opens the list. Unlike BillingOn, SalesMan and Station, the group list is not refilled
    ''' on focus.
    ''' </summary>
    Private Sub cboGroup_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboGroup.GotFocus
        cboGroup.DroppedDown = True
    End Sub

    Private Sub cboGroup_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboGroup.KeyDown
        If e.KeyCode = Keys.Enter Then

            txtName.Focus()

        End If
    End Sub

    ''' <summary>
    ''' Both group handlers are empty, so changing cboGroup does not update GroupId from this file.
    ''' </summary>
    Private Sub cboGroup_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboGroup.LostFocus
    End Sub

    Private Sub cboGroup_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboGroup.SelectedIndexChanged

    End Sub

    Private Sub cboStatus_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboStatus.GotFocus
        cboStatus.DroppedDown = True
    End Sub

    Private Sub cboStatus_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboStatus.KeyDown
        If e.KeyCode = Keys.Enter Then

            cboBillingOn.Focus()

        End If

        If e.KeyCode = Keys.Left Then

            txtPrefix.Focus()

        End If

    End Sub

    ''' <summary>
    ''' Re-queries the billing list on every focus, then drops it down.
    ''' </summary>
    Private Sub cboBillingOn_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboBillingOn.GotFocus
        FillComboBillingOn()
        cboBillingOn.DroppedDown = True
    End Sub

    Private Sub cboBillingOn_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboBillingOn.KeyDown
        If e.KeyCode = Keys.Enter Then

            cboType.Focus()

        End If

        If e.KeyCode = Keys.Left Then

            cboStatus.Focus()

        End If

    End Sub

    ''' <summary>
    ''' The billing-on handlers are empty, so BillingOnId is not updated when the selection changes.
    ''' </summary>
    Private Sub cboBillingOn_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboBillingOn.LostFocus
    End Sub

    Private Sub cboBillingOn_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboBillingOn.SelectedIndexChanged
    End Sub

    ''' <summary>
    ''' The salesman list is rebuilt from the database each time the combo gets focus.
    ''' </summary>
    Private Sub cboSalesMan_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSalesMan.GotFocus
        FillComboSalesMan()
        cboSalesMan.DroppedDown = True
    End Sub

    Private Sub cboSalesMan_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboSalesMan.KeyDown
        If e.KeyCode = Keys.Enter Then

            txtProprietor.Focus()

        End If

        If e.KeyCode = Keys.Left Then

            txtNameToPrint.Focus()

        End If
    End Sub

    Private Sub cboSalesMan_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSalesMan.LostFocus
        SearchSalesMan()
    End Sub

    Private Sub cboSalesMan_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSalesMan.SelectedIndexChanged
        SearchSalesMan()
    End Sub

    ''' <summary>
    ''' Only a change of selected index resolves StationId. There is no LostFocus handler, so free
    ''' text typed into the box is not looked up.
    ''' </summary>
    Private Sub cboStation_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboStation.GotFocus
        FillComboStation()
        cboStation.DroppedDown = True
    End Sub

    Private Sub cboStation_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboStation.KeyDown
        If e.KeyCode = Keys.Enter Then

            txtDlNo.Focus()

        End If
        If e.KeyCode = Keys.Left Then

            txtPartner.Focus()

        End If

    End Sub

    Private Sub cboStation_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboStation.SelectedIndexChanged
        SearchStation()
    End Sub

#End Region

#Region "Methods DuesMethods"
    ''' <summary>
    ''' Starts a new dues entry. All dates default to today and a fresh DuesId comes from
    ''' AutoCodeDues. Only OK stays enabled, and flagInsertDues is set True. The group text decides
    ''' which amount may be typed.
    ''' </summary>
    Private Sub cmdAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAdd.Click
        ' DetailsFromAccount is set to the literal "Account" before anything else in the handler.
        DetailsFromAccount = "Account"
        cboUpdate.Enabled = False
        txtInvNo.Text = ""
        dtpDated.Text = ""
        dtpDueDate.Text = ""
        txtDrAmt.Text = ""
        txtCrAmt.Text = ""
        txtRemarks.Text = ""
        lblMsg.Text = ""
        dtpOpDate2.Value = Today
        dtpDated.Value = Today
        dtpDueDate.Value = Today
        cmdAdd.Enabled = False
        cmdModify.Enabled = False
        cmdCancel.Enabled = False
        cmdOk.Enabled = True

        flagInsertDues = True
        ' A Sundry Creditor may enter only a credit amount, and a Sundry Debtor only a debit
        ' amount. Any other group text makes both boxes read-only. The comparison is exact, so
        ' "sundry debtor" falls into the else branch. The first two branches do not reset TabStop.
        If cboGroup.Text = "Sundry Creditor" Then
            txtDrAmt.ReadOnly = True
            txtDrAmt.BackColor = Color.White
            txtCrAmt.ReadOnly = False
        ElseIf cboGroup.Text = "Sundry Debtor" Then
            txtCrAmt.ReadOnly = True
            txtCrAmt.BackColor = Color.White
            txtDrAmt.ReadOnly = False
        Else
            txtDrAmt.TabStop = False
            txtCrAmt.TabStop = False
            txtDrAmt.ReadOnly = True
            txtCrAmt.ReadOnly = True
            txtDrAmt.BackColor = Color.White
            txtCrAmt.BackColor = Color.White
        End If
        ' cboUpdate is disabled at the start and enabled again here within the same handler, so
        ' its net state is enabled.
        cboUpdate.Enabled = True
        DuesId = AutoCodeDues()
        txtInvNo.Focus()
    End Sub

    Private Sub gridDues_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles gridDues.Click
        GridClickDues()
    End Sub

    Private Sub gridDues_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles gridDues.CurrentCellChanged
        GridClickDues()
    End Sub

    ''' <summary>
    ''' Unlike Add, keeps the current DuesId and field values, so OK updates the entry that is
    ''' currently loaded.
    ''' </summary>
    Private Sub cmdModify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdModify.Click

        lblMsg.Text = ""
        cboUpdate.Enabled = False
        cmdAdd.Enabled = False
        cmdModify.Enabled = False
        cmdCancel.Enabled = False
        cmdOk.Enabled = True

        flagInsertDues = False
        cboUpdate.Enabled = True
        txtInvNo.Focus()
    End Sub

    ''' <summary>
    ''' Cancel does not just abandon the edit. It calls DeleteDues.
    ''' </summary>
    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        DeleteDues()
    End Sub

    ''' <summary>
    ''' Focus goes to cboUpdate after SubmitDues, whatever SubmitDues did.
    ''' </summary>
    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        SubmitDues()
        cboUpdate.Focus()
    End Sub

#End Region

#Region "Methods for TextBox"

    Private Sub txtName_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtName.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' ProperCase capitalises the first letter of each word and lowers the rest, so "ram
            ' KUMAR" becomes "Ram Kumar". Enter then jumps to txtAddress1, skipping
            ' txtNameToPrint.
            txtName.Text = StrConv(txtName.Text, VbStrConv.ProperCase)
            txtAddress1.Focus()
        End If

        If e.KeyCode = Keys.Up Then
            cboGroup.Focus()
        End If
    End Sub

    Private Sub txtNameToPrint_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtNameToPrint.KeyDown
        If e.KeyCode = Keys.Enter Then

            cboSalesMan.Focus()

        End If
        If e.KeyCode = Keys.Up Then

            txtName.Focus()

        End If
    End Sub

    Private Sub txtProprietor_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtProprietor.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtProprietor.Text = StrConv(txtProprietor.Text, VbStrConv.ProperCase)
            txtPartner.Focus()

        End If
        If e.KeyCode = Keys.Up Then

            cboSalesMan.Focus()

        End If
    End Sub

    Private Sub txtPartner_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPartner.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtPartner.Text = StrConv(txtPartner.Text, VbStrConv.ProperCase)
            cboStation.Focus()

        End If
        If e.KeyCode = Keys.Up Then

            txtProprietor.Focus()

        End If
    End Sub

    Private Sub txtDlNo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtDlNo.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' The DL number is upper-cased when leaving by Enter and also by Up, so the stored
            ' text is in capitals either way.
            txtDlNo.Text = UCase(txtDlNo.Text)
            txtTinNo.Focus()

        End If
        If e.KeyCode = Keys.Up Then
            txtDlNo.Text = UCase(txtDlNo.Text)
            cboStation.Focus()

        End If
    End Sub

    Private Sub txtTinNo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtTinNo.KeyDown
        If e.KeyCode = Keys.Enter Then

            txtCst.Focus()

        End If
        If e.KeyCode = Keys.Up Then

            txtDlNo.Focus()

        End If
    End Sub

    Private Sub txtCst_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCst.KeyDown
        If e.KeyCode = Keys.Enter Then

            txtCashDisc.Focus()

        End If
        If e.KeyCode = Keys.Up Then

            txtTinNo.Focus()

        End If
    End Sub

    Private Sub txtCashDisc_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCashDisc.KeyDown
        nonNumberEntered = False
        ' nonNumberEntered is set for every key except top-row digits, keypad digits, Backspace,
        ' the keypad decimal key and the main-row full stop. Enter and the arrow keys also set it.
        If ((e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9) AndAlso (e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9)) Then
            If e.KeyCode <> Keys.Back Then
                If e.KeyCode <> Keys.Decimal AndAlso (e.KeyCode <> Keys.OemPeriod OrElse e.Shift) Then
                    nonNumberEntered = True
                End If
            End If
        End If

        If e.KeyCode = Keys.Enter Then

            txtCreditDisc.Focus()

        End If
        If e.KeyCode = Keys.Up Then

            txtCst.Focus()

        End If
    End Sub

    Private Sub txtCreditDisc_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCreditDisc.KeyDown
        nonNumberEntered = False
        ' Uses the same key filter as txtCashDisc. A full stop typed with Shift held is flagged
        ' because of the e.Shift test, while the keypad decimal key is always accepted.
        If ((e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9) AndAlso (e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9)) Then
            If e.KeyCode <> Keys.Back Then
                If e.KeyCode <> Keys.Decimal AndAlso (e.KeyCode <> Keys.OemPeriod OrElse e.Shift) Then
                    nonNumberEntered = True
                End If
            End If
        End If

        If e.KeyCode = Keys.Enter Then

            txtCreditAllow.Focus()

        End If
        If e.KeyCode = Keys.Up Then

            txtCashDisc.Focus()

        End If

    End Sub

    ''' <summary>
    ''' Marks every key except Back, Y and N through nonNumberEntered. Up and Enter move focus first
    ''' and then leave quietly, as do Back, Y, N and Left. Any other key reaches the message box.
    ''' For example, pressing 1 shows "Only enter Y/N", and so does pressing Shift alone, because
    ''' its KeyCode is ShiftKey.
    ''' </summary>
    Private Sub txtCreditAllow_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCreditAllow.KeyDown
        nonNumberEntered = False
        If e.KeyCode <> Keys.Back Then
            If e.KeyCode <> Keys.Y Then
                If e.KeyCode <> Keys.N Then
                    nonNumberEntered = True
                End If
            End If
        End If

        If e.KeyCode = Keys.Up Then

            txtCreditDisc.Focus()

        End If

        If e.KeyCode = Keys.Enter Then

            txtAddress1.Focus()

        End If

        If e.KeyCode = Keys.Back Then
            Exit Sub
        End If

        If e.KeyCode = Keys.Y Then
            Exit Sub
        End If

        If e.KeyCode = Keys.N Then
            Exit Sub
        End If
        If e.KeyCode = Keys.Left Then
            Exit Sub
        End If

        If e.KeyCode = Keys.Up Then
            Exit Sub
        End If

        If e.KeyCode = Keys.Enter Then
            Exit Sub
        End If

        MsgBox("Only enter Y/N")
    End Sub

    Private Sub txtAddress1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAddress1.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtAddress1.Text = StrConv(txtAddress1.Text, VbStrConv.ProperCase)
            ' Enter here submits the whole account while cmdSubmit is enabled, that is after New or
            ' Update. Name and Credit Allow both send Enter to this box, so a second Enter saves.
            If cmdSubmit.Enabled Then CmdSubmit_Click(Me, e)
        End If

        If e.KeyCode = Keys.Up Then

            ' Up skips back to txtName, matching the way Enter in txtName jumps straight here.
            txtName.Focus()

        End If
    End Sub

    ''' <summary>
    ''' Nothing in this file moves focus into txtAddress2 with Enter. This box joins the chain when
    ''' it is clicked or tabbed into, and Up from here goes to txtAddress1, where Enter submits.
    ''' </summary>
    Private Sub txtAddress2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAddress2.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtAddress2.Text = StrConv(txtAddress2.Text, VbStrConv.ProperCase)
            txtCity.Focus()

        End If
        If e.KeyCode = Keys.Up Then

            txtAddress1.Focus()

        End If
    End Sub

    Private Sub txtCity_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCity.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtCity.Text = StrConv(txtCity.Text, VbStrConv.ProperCase)
            txtDistric.Focus()

        End If
        If e.KeyCode = Keys.Up Then

            txtAddress2.Focus()

        End If
    End Sub

    Private Sub txtDistric_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtDistric.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtDistric.Text = StrConv(txtDistric.Text, VbStrConv.ProperCase)
            txtState.Focus()

        End If
        If e.KeyCode = Keys.Up Then

            txtCity.Focus()

        End If
    End Sub

    Private Sub txtState_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtState.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtState.Text = StrConv(txtState.Text, VbStrConv.ProperCase)
            txtPinCode.Focus()

        End If
        If e.KeyCode = Keys.Up Then

            txtDistric.Focus()

        End If
    End Sub

    ''' <summary>
    ''' The forward chain ends at txtRefrenceBy. Nothing after PinCode in this file moves focus
    ''' further.
    ''' </summary>
    Private Sub txtPinCode_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPinCode.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtRefrenceBy.Focus()

        End If
        If e.KeyCode = Keys.Up Then

            txtState.Focus()

        End If
    End Sub

#End Region

End Class
