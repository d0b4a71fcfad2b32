' Keyboard handling for the account master form and its dues entry area. Enter moves focus forward
' through a fixed chain of fields and Up moves it back; some fields are proper-cased or
' upper-cased as focus leaves them. Numeric boxes filter keys in two steps that share the
' form-level flag nonNumberEntered: each KeyDown handler clears the flag, then sets it for a key
' it rejects, and the matching KeyPress handler drops that key's character. The order-by radio
' buttons reload gridView from tblAccountMaster. Choosing an account in cboUpdate loads the
' account and its dues, and the amount boxes are rewritten with two decimals when they lose focus.
Partial Public Class frmAccountMaster
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Enter rewrites the text in proper case before moving on, so "ABC TRADERS" becomes "Abc
    ''' Traders", because StrConv also lowercases every letter after the first of each word. Up
    ''' returns to txtPinCode, the field before this one in the chain.
    ''' </summary>
    Private Sub txtRefrenceBy_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtRefrenceBy.KeyDown

        If e.KeyCode = Keys.Enter Then

            txtRefrenceBy.Text = StrConv(txtRefrenceBy.Text, VbStrConv.ProperCase)
            txtFaxNo.Focus()

        End If
        If e.KeyCode = Keys.Up Then
            txtPinCode.Focus()
        End If

    End Sub

    ''' <summary>
    ''' Fax, the three contact boxes and email have no key filter; they only step along the chain.
    ''' Inserting a field into the chain means changing both the Enter target of the field before it
    ''' and the Up target of the field after it.
    ''' </summary>
    Private Sub txtFaxNo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtFaxNo.KeyDown

        If e.KeyCode = Keys.Enter Then

            txtContact1.Focus()

        End If

        If e.KeyCode = Keys.Up Then
            txtRefrenceBy.Focus()
        End If
    End Sub

    Private Sub txtContact1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtContact1.KeyDown

        If e.KeyCode = Keys.Enter Then

            txtContact2.Focus()

        End If
        If e.KeyCode = Keys.Up Then
            txtFaxNo.Focus()
        End If


    End Sub

    Private Sub txtContact2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtContact2.KeyDown

        If e.KeyCode = Keys.Enter Then

            txtContact3.Focus()

        End If
        If e.KeyCode = Keys.Up Then
            txtContact1.Focus()
        End If


    End Sub

    Private Sub txtContact3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtContact3.KeyDown

        If e.KeyCode = Keys.Enter Then

            txtEmail.Focus()

        End If
        If e.KeyCode = Keys.Up Then
            txtContact2.Focus()
        End If

    End Sub

    Private Sub txtEmail_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtEmail.KeyDown

        If e.KeyCode = Keys.Enter Then

            txtCreditLimit.Focus()

        End If

        If e.KeyCode = Keys.Up Then
            txtContact3.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Allows decimal input. Worked cases: "7" on the top row or on the keypad passes; "." passes;
    ''' "A" or "," falls outside both digit ranges and is not Backspace, so the flag is set and the
    ''' KeyPress handler drops the character.
    ''' </summary>
    Private Sub txtCreditLimit_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCreditLimit.KeyDown

        ' The flag is cleared on every key, so a rejected key does not cause the next, valid key
        ' to be dropped as well.
        nonNumberEntered = False


        ' Keys.Decimal is the point on the numeric keypad; the period on the main keyboard
        ' arrives as Keys.OemPeriod, so both are let through. Enter and Up are flagged. That only
        ' swallows their character; the focus moves below still run.
        If e.KeyCode < Keys.D0 Or e.KeyCode > Keys.D9 Then
            ' D0–D9 are the top-row digits and NumPad0–NumPad9 are the keypad digits. A key is
            ' flagged only when it is outside both ranges and is not Backspace, and only for the
            ' point keys does the inner test add an exception.
            If e.KeyCode < Keys.NumPad0 Or e.KeyCode > Keys.NumPad9 Then
                If e.KeyCode <> Keys.Back Then
                    If e.KeyCode <> Keys.Decimal AndAlso (e.KeyCode <> Keys.OemPeriod OrElse e.Shift) Then
                        nonNumberEntered = True
                    End If
                End If
            End If
        End If

        If e.KeyCode = Keys.Enter Then
            txtCreditDays.Focus()
        End If

        If e.KeyCode = Keys.Up Then
            txtEmail.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Whole numbers only: there is no point exception, so "30" can be typed but "30.5" cannot. The
    ''' same filter is used for locking days, bills for locking and txtAreaSl.
    ''' </summary>
    Private Sub txtCreditDays_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCreditDays.KeyDown

        nonNumberEntered = False
        If e.KeyCode < Keys.D0 Or e.KeyCode > Keys.D9 Then
            If e.KeyCode < Keys.NumPad0 Or e.KeyCode > Keys.NumPad9 Then
                If e.KeyCode <> Keys.Back Then
                    nonNumberEntered = True
                End If
            End If
        End If

        If e.KeyCode = Keys.Enter Then
            txtLockingDays.Focus()
        End If

        If e.KeyCode = Keys.Up Then
            txtCreditLimit.Focus()
        End If
    End Sub

    ''' <summary>
    ''' The same whole-number filter as credit days, then the chain continues to txtBillsForLocking
    ''' or back to txtCreditDays.
    ''' </summary>
    Private Sub txtLockingDays_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtLockingDays.KeyDown

        nonNumberEntered = False
        If e.KeyCode < Keys.D0 Or e.KeyCode > Keys.D9 Then
            If e.KeyCode < Keys.NumPad0 Or e.KeyCode > Keys.NumPad9 Then
                If e.KeyCode <> Keys.Back Then
                    nonNumberEntered = True
                End If
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            txtBillsForLocking.Focus()
        End If
        If e.KeyCode = Keys.Up Then
            txtCreditDays.Focus()
        End If


    End Sub

    ''' <summary>
    ''' The same whole-number filter; Enter moves on to txtBank, which closes the numeric credit
    ''' section.
    ''' </summary>
    Private Sub txtBillsForLocking_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtBillsForLocking.KeyDown

        nonNumberEntered = False
        If e.KeyCode < Keys.D0 Or e.KeyCode > Keys.D9 Then
            If e.KeyCode < Keys.NumPad0 Or e.KeyCode > Keys.NumPad9 Then
                If e.KeyCode <> Keys.Back Then
                    nonNumberEntered = True
                End If
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            txtBank.Focus()
        End If
        If e.KeyCode = Keys.Up Then
            txtLockingDays.Focus()
        End If

    End Sub

    ''' <summary>
    ''' Proper-cases the bank name on Enter, the same way as txtRefrenceBy, then moves to txtAreaSl.
    ''' </summary>
    Private Sub txtBank_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtBank.KeyDown

        If e.KeyCode = Keys.Enter Then

            txtBank.Text = StrConv(txtBank.Text, VbStrConv.ProperCase)
            txtAreaSl.Focus()

        End If
        If e.KeyCode = Keys.Up Then
            txtBillsForLocking.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Proper-cases the transport name on Enter. Up goes back to txtLastRate, the last field of the
    ''' rate section.
    ''' </summary>
    Private Sub txtTransport_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtTransport.KeyDown

        If e.KeyCode = Keys.Enter Then

            txtTransport.Text = StrConv(txtTransport.Text, VbStrConv.ProperCase)
            txtContactNo.Focus()

        End If
        If e.KeyCode = Keys.Up Then
            txtLastRate.Focus()
        End If
    End Sub

    Private Sub txtContactNo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtContactNo.KeyDown

        If e.KeyCode = Keys.Enter Then

            txtVehicleNo.Focus()

        End If
        If e.KeyCode = Keys.Up Then
            txtTransport.Focus()
        End If
    End Sub

    Private Sub txtVehicleNo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtVehicleNo.KeyDown

        If e.KeyCode = Keys.Enter Then

            ' Enter on the last account field submits while cmdSubmit is enabled. The KeyEventArgs
            ' is passed where the click handler expects EventArgs.
            If cmdSubmit.Enabled Then cmdSubmit_Click(Me, e)

        End If

        If e.KeyCode = Keys.Up Then
            txtContactNo.Focus()
        End If

    End Sub


    ''' <summary>
    ''' WinForms raises KeyDown before KeyPress for the same key, so the flag read here is the one
    ''' that key's KeyDown just set. Setting Handled drops only the character. Keys that produce no
    ''' character, such as arrows or Delete, never reach KeyPress, so flagging them has no effect.
    ''' </summary>
    Private Sub txtBillsForLocking_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtBillsForLocking.KeyPress

        If nonNumberEntered = True Then
            e.Handled = True
        End If

    End Sub


    Private Sub txtLockingDays_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtLockingDays.KeyPress

        If nonNumberEntered = True Then
            e.Handled = True
        End If

    End Sub

    Private Sub txtCreditDays_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCreditDays.KeyPress

        If nonNumberEntered = True Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtCreditLimit_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCreditLimit.KeyPress

        If nonNumberEntered = True Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' txtCreditAllow, txtCreditDisc and txtCashDisc read the same shared flag. They drop a
    ''' character only when the KeyDown run for that key left the flag True.
    ''' </summary>
    Private Sub txtCreditAllow_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCreditAllow.KeyPress

        If nonNumberEntered = True Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtCreditDisc_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCreditDisc.KeyPress

        If nonNumberEntered = True Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtCashDisc_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCashDisc.KeyPress

        If nonNumberEntered = True Then
            e.Handled = True
        End If
    End Sub


    ''' <summary>
    ''' Uses the decimal filter of the credit limit box. Enter goes to txtRemarks and Up to
    ''' txtDrAmt, the box that precedes this one in the dues chain.
    ''' </summary>
    Private Sub txtCrAmt_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCrAmt.KeyDown

        nonNumberEntered = False


        If e.KeyCode < Keys.D0 Or e.KeyCode > Keys.D9 Then
            If e.KeyCode < Keys.NumPad0 Or e.KeyCode > Keys.NumPad9 Then
                If e.KeyCode <> Keys.Back Then
                    If e.KeyCode <> Keys.Decimal AndAlso (e.KeyCode <> Keys.OemPeriod OrElse e.Shift) Then
                        nonNumberEntered = True
                    End If
                End If
            End If
        End If

        If e.KeyCode = Keys.Enter Then

            txtRemarks.Focus()

        End If

        If e.KeyCode = Keys.Up Then
            txtDrAmt.Focus()
        End If

    End Sub


    Private Sub txtCrAmt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCrAmt.KeyPress

        If nonNumberEntered = True Then
            e.Handled = True
        End If

    End Sub


    ''' <summary>
    ''' Uses the decimal filter. On Enter, focus skips txtCrAmt when it is read-only: for example,
    ''' with txtCrAmt.ReadOnly True, Enter lands directly on txtRemarks, so only one of the two
    ''' amounts is stepped through.
    ''' </summary>
    Private Sub txtDrAmt_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtDrAmt.KeyDown

        nonNumberEntered = False

        If e.KeyCode < Keys.D0 Or e.KeyCode > Keys.D9 Then
            If e.KeyCode < Keys.NumPad0 Or e.KeyCode > Keys.NumPad9 Then
                If e.KeyCode <> Keys.Back Then
                    If e.KeyCode <> Keys.Decimal AndAlso (e.KeyCode <> Keys.OemPeriod OrElse e.Shift) Then
                        nonNumberEntered = True
                    End If
                End If
            End If
        End If

        If e.KeyCode = Keys.Enter Then
            If txtCrAmt.ReadOnly = False Then
                txtCrAmt.Focus()
            Else
                txtRemarks.Focus()
            End If

        End If

        If e.KeyCode = Keys.Up Then
            dtpDueDate.Focus()
        End If

    End Sub

    Private Sub txtDrAmt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDrAmt.KeyPress

        If nonNumberEntered = True Then
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' Up always targets txtCrAmt, whether or not it is read-only at that moment.
    ''' </summary>
    Private Sub txtRemarks_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtRemarks.KeyDown


        If e.KeyCode = Keys.Enter Then

            dtpOpDate2.Focus()

        End If

        If e.KeyCode = Keys.Up Then
            txtCrAmt.Focus()
        End If

    End Sub

    ''' <summary>
    ''' Enter on the last dues field runs the OK handler directly, passing the KeyEventArgs as
    ''' EventArgs. This handler does not check cmdOk.Enabled first.
    ''' </summary>
    Private Sub dtpOpDate2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dtpOpDate2.KeyDown

        If e.KeyCode = Keys.Enter Then

            cmdOk_Click(Me, e)

        End If


    End Sub

    ''' <summary>
    ''' Shows the history panel and places the cursor in txtHistory. cmdOut_Click_1 hides the panel
    ''' again.
    ''' </summary>
    Private Sub cmdHistory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHistory.Click

        grpHistory.Visible = True
        txtHistory.Focus()

    End Sub

    Private Sub cmdOut_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOut.Click

        grpHistory.Visible = False

    End Sub

    ''' <summary>
    ''' CheckedChanged is raised both when a radio button becomes checked and when it is cleared.
    ''' Switching the sort therefore also runs the handler of the button being cleared.
    ''' </summary>
    Private Sub rdoOrderByGroup_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoOrderByGroup.CheckedChanged

        Try
            ' strQuery and mytable are form-level and are overwritten here. Anything that reads
            ' them later sees this listing.
            strQuery = "select AccountName,Proprietor,Groupp,BillingOn,Station,SalesMan,CreditAllow,City,CreditLimit,CreditDays,OpeningDate " & _
                        "from tblAccountMaster order by Groupp"
            mytable = getSQLResult(strQuery, False)

            ' The table is bound even when it has no rows. Only a non-empty result gets the set
            ' widths and the read-only setting.
            gridView.DataSource = mytable
            If mytable.Rows.Count > 0 Then
                ' Eleven widths for the eleven selected columns, in select-list order: AccountName
                ' 120 through OpeningDate 85. Keep the two lists the same length and order when a
                ' column is added.
                Dim colWidthList() As Integer = {120, 110, 110, 60, 70, 80, 75, 70, 70, 75, 85}
                SetGridColWidth(mytable, gridView, colWidthList, "Ralridex")
                gridView.ReadOnly = True
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Status is not among the selected columns, but the rows are still ordered by it.
    ''' </summary>
    Private Sub rdoOrderByStatus_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoOrderByStatus.CheckedChanged

        Try
            strQuery = "select AccountName,Proprietor,Groupp,BillingOn,Station,SalesMan,CreditAllow,City,CreditLimit,CreditDays,OpeningDate " & _
                        "from tblAccountMaster order by Status"
            mytable = getSQLResult(strQuery, False)

            gridView.DataSource = mytable
            If mytable.Rows.Count > 0 Then
                Dim colWidthList() As Integer = {120, 110, 110, 60, 70, 80, 75, 70, 70, 75, 85}
                SetGridColWidth(mytable, gridView, colWidthList, "Ralridex")
                gridView.ReadOnly = True
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub rdoOrderByStation_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoOrderByStation.CheckedChanged

        Try
            strQuery = "select AccountName,Proprietor,Groupp,BillingOn,Station,SalesMan,CreditAllow,City,CreditLimit,CreditDays,OpeningDate " & _
                        "from tblAccountMaster order by Station"
            mytable = getSQLResult(strQuery, False)

            gridView.DataSource = mytable
            If mytable.Rows.Count > 0 Then
                Dim colWidthList() As Integer = {120, 110, 110, 60, 70, 80, 75, 70, 70, 75, 85}
                SetGridColWidth(mytable, gridView, colWidthList, "Ralridex")
                gridView.ReadOnly = True
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub rdoOrderByBillingOn_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoOrderByBillingOn.CheckedChanged

        Try
            strQuery = "select AccountName,Proprietor,Groupp,BillingOn,Station,SalesMan,CreditAllow,City,CreditLimit,CreditDays,OpeningDate " & _
                        "from tblAccountMaster order by BillingOn"
            mytable = getSQLResult(strQuery, False)

            gridView.DataSource = mytable
            If mytable.Rows.Count > 0 Then
                Dim colWidthList() As Integer = {120, 110, 110, 60, 70, 80, 75, 70, 70, 75, 85}
                SetGridColWidth(mytable, gridView, colWidthList, "Ralridex")
                gridView.ReadOnly = True
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub rdoOrderBySalesMan_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoOrderBySalesMan.CheckedChanged

        Try
            strQuery = "select AccountName,Proprietor,Groupp,BillingOn,Station,SalesMan,CreditAllow,City,CreditLimit,CreditDays,OpeningDate " & _
                        "from tblAccountMaster order by SalesMan"
            mytable = getSQLResult(strQuery, False)

            gridView.DataSource = mytable
            If mytable.Rows.Count > 0 Then
                Dim colWidthList() As Integer = {120, 110, 110, 60, 70, 80, 75, 70, 70, 75, 85}
                SetGridColWidth(mytable, gridView, colWidthList, "Ralridex")
                gridView.ReadOnly = True
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Sorting by name is delegated to fillgrid instead of repeating the query pattern used by the
    ''' other buttons.
    ''' </summary>
    Private Sub rdoOrderByName_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoOrderByName.CheckedChanged

        fillgrid()

    End Sub

    ''' <summary>
    ''' A blank print name is filled from txtName before proper-casing, so leaving it empty with
    ''' txtName "NEW GENERAL STORE" gives "New General Store".
    ''' </summary>
    Private Sub txtNameToPrint_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNameToPrint.LostFocus

        If txtNameToPrint.Text = "" Then
            txtNameToPrint.Text = txtName.Text
        End If
        txtNameToPrint.Text = StrConv(txtNameToPrint.Text, VbStrConv.ProperCase)

    End Sub

    ''' <summary>
    ''' Restores whichever button set is in edit mode. If cmdSubmit is enabled, only the account
    ''' buttons are restored, even when cmdOk is enabled too.
    ''' </summary>
    Private Sub cmdOut2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOut2.Click

        If cmdSubmit.Enabled = True Then

            cmdNew.Enabled = True
            cmdUpdate.Enabled = True
            cmdDelete.Enabled = True
            cmdGrid.Enabled = True
            cmdSubmit.Enabled = False

        ElseIf cmdOk.Enabled = True Then

            cmdAdd.Enabled = True
            cmdModify.Enabled = True
            cmdCancel.Enabled = True
            cmdOk.Enabled = False

        End If
    End Sub

    ''' <summary>
    ''' The list is refilled from the database every time the combo gains focus, then opened, so
    ''' newly added or deleted accounts show up without reopening the form.
    ''' </summary>
    Private Sub cboUpdate_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboUpdate.GotFocus

        FillComboUpdate()
        cboUpdate.DroppedDown = True

    End Sub
    Private Sub cboUpdate_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboUpdate.KeyDown


        If e.KeyCode = Keys.Enter Then

            cmdAdd.Focus()

        End If

    End Sub

    ''' <summary>
    ''' Loads the chosen account first and then its dues. The dues query reads txtNo.Text after
    ''' SearchUpdate and fillgridDues have run, so it uses the account number as they left it.
    ''' </summary>
    Private Sub cboUpdate_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboUpdate.SelectedIndexChanged

        SearchUpdate()
        fillgridDues()
        ' Each single quote is doubled for the SQL literal, so "Kid's Corner" is sent as 'Kid''s
        ' Corner'.
        LoadDues("Select * from tblDuesMaster where AccountNo = '" & Replace(txtNo.Text, "'", "''") & "'")

    End Sub
    ''' <summary>
    ''' Only accounts with DeleteMode 'N' are listed, in name order; AccountName is used for both
    ''' the display and the value.
    ''' </summary>
    Private Sub FillComboUpdate()

        Try
            FillCombo(cboUpdate, conSoft, "select AccountName from tblAccountMaster where DeleteMode='N' order by AccountName ", "AccountName", "")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub SearchUpdate()

        Try
            ' Exact match on the account name, with quotes doubled as in the dues query. Every
            ' matching row is handed to Load.
            strQuery = "select * from tblAccountMaster where AccountName='" & Replace(cboUpdate.Text, "'", "''") & "' "
            Load(strQuery)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub cboType_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboType.GotFocus

        cboType.DroppedDown = True

    End Sub

    ''' <summary>
    ''' Left, not Up, leads back to cboBillingOn from the type combo.
    ''' </summary>
    Private Sub cboType_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboType.KeyDown

        If e.KeyCode = Keys.Enter Then

            txtName.Focus()

        End If
        If e.KeyCode = Keys.Left Then
            cboBillingOn.Focus()
        End If

    End Sub

    ''' <summary>
    ''' Upper-cases the prefix whichever way focus leaves by key, so "ab" is stored as "AB" going
    ''' forward to cboStatus or back to cboGroup.
    ''' </summary>
    Private Sub txtPrefix_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPrefix.KeyDown

        If e.KeyCode = Keys.Enter Then

            txtPrefix.Text = UCase(txtPrefix.Text)
            cboStatus.Focus()

        End If

        If e.KeyCode = Keys.Up Then

            txtPrefix.Text = UCase(txtPrefix.Text)
            cboGroup.Focus()

        End If

    End Sub


    ''' <summary>
    ''' Empty text stays empty. Otherwise "1500" becomes "1500.00" and "12.5" becomes "12.50". CDec
    ''' converts using the current culture; text that is not a number shows the error and stays.
    ''' </summary>
    Private Sub txtCreditLimit_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCreditLimit.LostFocus

        Try
            If txtCreditLimit.Text <> "" Then
                txtCreditLimit.Text = Format(CDec(txtCreditLimit.Text), "0.00")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Formatted like the credit limit. The key filter admits only digits and points, but "1.2.3"
    ''' can still be typed; CDec then fails, the message shows and the text stays as typed.
    ''' </summary>
    Private Sub txtCrAmt_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCrAmt.LostFocus

        Try
            If txtCrAmt.Text <> "" Then
                txtCrAmt.Text = Format(CDec(txtCrAmt.Text), "0.00")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' The same two-decimal rewrite as txtCrAmt, so "250" becomes "250.00" and an empty box stays
    ''' empty.
    ''' </summary>
    Private Sub txtDrAmt_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDrAmt.LostFocus

        Try
            If txtDrAmt.Text <> "" Then
                txtDrAmt.Text = Format(CDec(txtDrAmt.Text), "0.00")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub


    ''' <summary>
    ''' The same step as dtpDueDate_KeyDown: Enter goes to the debit amount when it is editable and
    ''' otherwise to the credit amount.
    ''' </summary>
    Private Sub txtDueDate_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

        If e.KeyCode = Keys.Enter Then
            If txtDrAmt.ReadOnly = False Then
                txtDrAmt.Focus()
            Else
                txtCrAmt.Focus()
            End If

        End If

        If e.KeyCode = Keys.Up Then
            dtpDated.Focus()
        End If

    End Sub

    ''' <summary>
    ''' Mirrors dtpDated_KeyDown: Enter moves to the due date and Up to the invoice number.
    ''' </summary>
    Private Sub txtDated_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

        If e.KeyCode = Keys.Enter Then

            dtpDueDate.Focus()

        End If
        If e.KeyCode = Keys.Up Then
            txtInvNo.Focus()
        End If

    End Sub

    ''' <summary>
    ''' Starts the dues chain: invoice number, dated, due date, then the amounts. There is no Up
    ''' target, because this is the first field.
    ''' </summary>
    Private Sub txtInvNo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtInvNo.KeyDown

        If e.KeyCode = Keys.Enter Then
            dtpDated.Focus()
        End If

    End Sub

    ''' <summary>
    ''' A debit entry passes through txtDrAmt, while a read-only debit box sends focus straight to
    ''' the credit amount.
    ''' </summary>
    Private Sub dtpDueDate_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dtpDueDate.KeyDown

        If e.KeyCode = Keys.Enter Then
            If txtDrAmt.ReadOnly = False Then
                txtDrAmt.Focus()
            Else
                txtCrAmt.Focus()
            End If

        End If

        If e.KeyCode = Keys.Up Then
            dtpDated.Focus()
        End If

    End Sub

    Private Sub dtpDated_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dtpDated.KeyDown

        If e.KeyCode = Keys.Enter Then

            dtpDueDate.Focus()

        End If
        If e.KeyCode = Keys.Up Then
            txtInvNo.Focus()
        End If

    End Sub

    ''' <summary>
    ''' Whole-number filter, the same as credit days, between txtBank and txtMarzine.
    ''' </summary>
    Private Sub txtAreaSl_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAreaSl.KeyDown

        nonNumberEntered = False


        If e.KeyCode < Keys.D0 Or e.KeyCode > Keys.D9 Then
            If e.KeyCode < Keys.NumPad0 Or e.KeyCode > Keys.NumPad9 Then
                If e.KeyCode <> Keys.Back Then
                    nonNumberEntered = True
                End If
            End If
        End If

        If e.KeyCode = Keys.Enter Then

            txtMarzine.Focus()

        End If
        If e.KeyCode = Keys.Up Then
            txtBank.Focus()
        End If

    End Sub

    Private Sub txtMarzine_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtMarzine.KeyDown

        nonNumberEntered = False


        ' Digits, Backspace and the point are accepted here, as for the amounts.
        If e.KeyCode < Keys.D0 Or e.KeyCode > Keys.D9 Then
            If e.KeyCode < Keys.NumPad0 Or e.KeyCode > Keys.NumPad9 Then
                If e.KeyCode <> Keys.Back Then
                    If e.KeyCode <> Keys.Decimal AndAlso (e.KeyCode <> Keys.OemPeriod OrElse e.Shift) Then
                        nonNumberEntered = True
                    End If
                End If
            End If
        End If
        If e.KeyCode = Keys.Enter Then

            txtLastRate.Focus()

        End If
        If e.KeyCode = Keys.Up Then
            txtAreaSl.Focus()
        End If

    End Sub

    ''' <summary>
    ''' Only Backspace, Y and N pass this filter, so the box takes a yes/no letter, not a rate. "7",
    ''' "." and Enter are all flagged; Enter still moves focus, because only its character is
    ''' dropped.
    ''' </summary>
    Private Sub txtLastRate_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtLastRate.KeyDown

        nonNumberEntered = False

        If e.KeyCode <> Keys.Back Then
            If e.KeyCode <> Keys.Y Then
                If e.KeyCode <> Keys.N Then
                    nonNumberEntered = True
                End If
            End If
        End If

        If e.KeyCode = Keys.Enter Then

            txtTransport.Focus()

        End If

        If e.KeyCode = Keys.Up Then
            txtMarzine.Focus()
        End If

    End Sub

    Private Sub txtLastRate_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtLastRate.KeyPress

        If nonNumberEntered = True Then
            e.Handled = True
        End If

    End Sub

    Private Sub txtMarzine_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMarzine.KeyPress

        If nonNumberEntered = True Then
            e.Handled = True
        End If

    End Sub

    Private Sub txtAreaSl_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAreaSl.KeyPress

        If nonNumberEntered = True Then
            e.Handled = True
        End If

    End Sub

    Private Sub txtNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNo.TextChanged

    End Sub

    Private Sub gridView_Navigate(ByVal sender As System.Object, ByVal ne As System.Windows.Forms.NavigateEventArgs) Handles gridView.Navigate

    End Sub
End Class
