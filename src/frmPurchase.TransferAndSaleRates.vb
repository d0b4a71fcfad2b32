' Handles the transfer panel and the sale-rate entry panel of the purchase form. The Sure button
' runs in one of two ways. With no account chosen, it moves a searched invoice through
' TransferToPurchaseDetails and TransferToPurchaseMaster. With an account chosen, it merges that
' account's pending Pack Slip rows into one new purchase: each detail row is loaded into form
' fields and shared variables, inserted again under a fresh PurNo, and then submitted, after which
' the slips are flagged Transfer='Y'. The sale-rate boxes share one nonNumberEntered flag that
' KeyDown sets and KeyPress reads to drop characters, and Enter and Up walk focus along a fixed
' chain of boxes.
Imports System.Data.OleDb

Partial Public Class frmPurchase
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Doubles each single quote so that a value can sit inside a '...' SQL literal; for example
    ''' O'Neil becomes O''Neil. Every text value concatenated into the queries below goes through
    ''' this.
    ''' </summary>
    Private Function SqlText(ByVal value As String) As String
        Return Replace(value, "'", "''")
    End Function

    ''' <summary>
    ''' Which transfer path runs depends only on whether cboAccountName2 is empty. An empty account
    ''' means an invoice transfer that needs txtSearch; a chosen account means a pack-slip merge for
    ''' txtAccountNo.
    ''' </summary>
    Private Sub cmdSure_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSure.Click
        If cboAccountName2.Text = "" Then
            If txtSearch.Text = "" Then
                GroupTransfer.Visible = False
                MsgBox("Please search InvNo for Transfer.")
                txtSearch.Focus()
                Exit Sub
            End If
            ' The details move before the master. frmPurchase_Load is then run again so that the
            ' form shows the refreshed state.
            TransferToPurchaseDetails()
            TransferToPurchaseMaster()
            lblTransferMsg.Text = "Transfer Successfully."
            GroupTransfer.Visible = False
            frmPurchase_Load(Me, e)
        Else
            ' The count query checks that at least one untransferred Pack Slip detail exists for
            ' the account before any new PurNo is allocated or any row is written.
            If isidexist("select count(PurNo) from tblPurchaseDetails where  DetailsFrom='Pack Slip' and Transfer='N' and AccountNo='" & SqlText(txtAccountNo.Text) & "' ") = True Then
                ' PackSlipTransfer reads cboMode and txtInvNo from the main form, so the values
                ' from the transfer panel must be copied into them first. cboMode decides whether
                ' SaveDues runs.
                cboMode.Text = cboTransferMode.Text
                txtInvNo.Text = txtTransferInvNo.Text
                PackSlipTransfer()
            Else
                MsgBox("Pending Pack Slip Not found of this Account.")
            End If
        End If
    End Sub

    Private Sub rdoInvoice_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoInvoice.CheckedChanged
        ' DetailsFromPurchase is the value that PackSlipTransfer writes into the DetailsFrom
        ' column of each copied row, and cboDetailsFrom mirrors it. The other radio handlers
        ' follow the same pattern with their own text.
        DetailsFromPurchase = "Invoice"
        cboDetailsFrom.Text = "Invoice"
    End Sub

    Private Sub rdoSales_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoSales.CheckedChanged
        DetailsFromPurchase = "Purchase"
        cboDetailsFrom.Text = "Purchase"
    End Sub

    Private Sub rdoChallan_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoChallan.CheckedChanged
        DetailsFromPurchase = "Challan"
        cboDetailsFrom.Text = "Challan"
    End Sub

    Private Sub rdoNetSales_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoNetSales.CheckedChanged
        DetailsFromPurchase = "Net Purchase"
        cboDetailsFrom.Text = "Net Purchase"
    End Sub

    ''' <summary>
    ''' Closes the transfer panel, re-enables cboDetailsFrom and clears the transfer status texts.
    ''' </summary>
    Private Sub cmdExitTransfer_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExitTransfer.Click
        GroupTransfer.Visible = False
        cboDetailsFrom.Enabled = True
        lblMsg.Visible = False
        lblTransferMsg.Text = ""
    End Sub

    ''' <summary>
    ''' Copies every pending Pack Slip detail row of txtAccountNo into a new purchase, then totals,
    ''' submits and marks the source slips as transferred. It also records the slip numbers on the
    ''' new master row. strQuery, mytable and dbSqlCommand are shared state that each step
    ''' overwrites in turn.
    ''' </summary>
    Private Sub PackSlipTransfer()
        Try
            ' The new PurNo is allocated before anything else because every inserted row and the
            ' later PackSlipNo update are keyed on it.
            txtPurNo.Text = AutoCodePurNo()
            ' SELECT * is read by column position in the loop below, so this depends on the column
            ' order of tblPurchaseDetails. Position 46 is never read.
            strQuery = "Select * from tblPurchaseDetails where (DetailsFrom='Pack Slip' and Transfer='N' and AccountNo='" & SqlText(txtAccountNo.Text) & "'  ) "
            Dim dbSelectCommand As New OleDbCommand
            Dim vTotal As Integer
            ' The connection is opened only when it is closed, and it is left open afterwards for
            ' the later statements.
            If conSoft.State = ConnectionState.Closed Then conSoft.Open()
            mytable = Nothing
            Dim Sqldataadap As New OleDbDataAdapter()
            mytable = New DataTable
            dbSelectCommand.CommandType = CommandType.Text
            dbSelectCommand.CommandText = strQuery
            Sqldataadap.SelectCommand = dbSelectCommand
            Sqldataadap.SelectCommand.Connection = conSoft
            Sqldataadap.Fill(mytable)
            vTotal = mytable.Rows.Count
            ' Each source row is loaded into controls and shared variables, which the insert then
            ' reads back. With zero rows the loop is skipped, but the totals, Submit and updates
            ' below still run.
            For i As Integer = 0 To vTotal - 1
                GroupId = mytable.Rows(i)(10).ToString
                CompanyId = mytable.Rows(i)(11).ToString
                ProductId = mytable.Rows(i)(12).ToString
                cboProductName.Text = mytable.Rows(i)(13).ToString
                BatchId = mytable.Rows(i)(14).ToString
                txtBatchNo.Text = mytable.Rows(i)(15).ToString
                txtExp.Text = mytable.Rows(i)(16).ToString
                txtMrp.Text = mytable.Rows(i)(17).ToString
                txtRate.Text = mytable.Rows(i)(18).ToString
                txtQty.Text = mytable.Rows(i)(19).ToString
                txtFree.Text = mytable.Rows(i)(20).ToString
                Plus = mytable.Rows(i)(21).ToString
                txtRpl.Text = mytable.Rows(i)(22).ToString
                txtScheme1.Text = mytable.Rows(i)(23).ToString
                txtScheme2.Text = mytable.Rows(i)(24).ToString
                txtAmount.Text = mytable.Rows(i)(25).ToString
                GodownId = mytable.Rows(i)(26).ToString
                cboGodown.Text = mytable.Rows(i)(27).ToString
                txtCst.Text = mytable.Rows(i)(28).ToString
                CstOn = mytable.Rows(i)(29).ToString
                CstValue = mytable.Rows(i)(30).ToString
                txtSurcharge.Text = mytable.Rows(i)(31).ToString
                SurchargeOn = mytable.Rows(i)(32).ToString
                SurchargeValue = mytable.Rows(i)(33).ToString
                txtExice.Text = mytable.Rows(i)(34).ToString
                ExiceOn = mytable.Rows(i)(35).ToString
                ExiceValue = mytable.Rows(i)(36).ToString
                cboVat.Text = mytable.Rows(i)(37).ToString
                VatOn = mytable.Rows(i)(38).ToString
                VatValue = mytable.Rows(i)(39).ToString
                DiscValue = mytable.Rows(i)(40).ToString
                txtDisc.Text = mytable.Rows(i)(41).ToString
                SplDiscOn = mytable.Rows(i)(42).ToString
                SplDiscValue = mytable.Rows(i)(43).ToString
                txtBatchToPrint.Text = mytable.Rows(i)(44).ToString
                txtFlatRate.Text = mytable.Rows(i)(45).ToString
                VatOn4M = mytable.Rows(i)(47).ToString
                Vat4MValue = mytable.Rows(i)(48).ToString
                VatOn4 = mytable.Rows(i)(49).ToString
                Vat4Value = mytable.Rows(i)(50).ToString
                VatOn12 = mytable.Rows(i)(51).ToString
                Vat12Value = mytable.Rows(i)(52).ToString
                VatMark = mytable.Rows(i)(53).ToString
                Prefix = mytable.Rows(i)(54).ToString
                ' AutoCodeSl supplies the serial number of each row. It is placed in the insert
                ' without quotes, unlike every other value.
                var2 = AutoCodeSl()
                ' The insert takes its values from the row that was just loaded, except for
                ' UserIdNew, DetailsFrom, PurNo, InvNo, Dated and AccountNo, which come from the
                ' current form. Position 18, shown in txtRate, goes into SalesRate, and txtDisc
                ' goes into SplDisc.
                strQuery = "insert into tblPurchaseDetails(UserIdNew,DetailsFrom,PurNo,InvNo,Dated,AccountNo,Sl,GroupId,CompanyId,ProductId,ProductName,BatchId,BatchNo,Exp,Mrp,SalesRate,Qty,Free,Plus,Rpl,Scheme1,Scheme2,Amount,GodownId,Godown,Cst,CstOn,Cstvalue,Surcharge,SurchargeOn,SurchargeValue,Exice,ExiceOn,ExiceValue,Vat,VatOn,vatValue,DiscValue,SplDisc,SplDiscOn,SplDiscValue,BatchToPrint,FlatRate,VatOn4M,Vat4MValue,VatOn4,Vat4Value,VatOn12,Vat12Value,VatMark,Prefix) values('" & SqlText(UserId) & "','" & SqlText(DetailsFromPurchase) & "','" & SqlText(txtPurNo.Text) & "','" & SqlText(txtInvNo.Text) & "','" & SqlText(DtpDate.Text) & "','" & SqlText(txtAccountNo.Text) & "'," & var2 & ",'" & SqlText(GroupId) & "','" & SqlText(CompanyId) & "','" & SqlText(ProductId) & "', '" & SqlText(cboProductName.Text) & "','" & SqlText(BatchId) & "','" & SqlText(txtBatchNo.Text) & "','" & SqlText(txtExp.Text) & "','" & SqlText(txtMrp.Text) & "','" & SqlText(txtRate.Text) & "','" & SqlText(txtQty.Text) & "','" & SqlText(txtFree.Text) & "','" & SqlText(Plus) & "','" & SqlText(txtRpl.Text) & "','" & SqlText(txtScheme1.Text) & "','" & SqlText(txtScheme2.Text) & "','" & SqlText(txtAmount.Text) & "','" & SqlText(GodownId) & "','" & SqlText(cboGodown.Text) & "','" & SqlText(txtCst.Text) & "','" & SqlText(CstOn) & "','" & SqlText(CstValue) & "','" & SqlText(txtSurcharge.Text) & "','" & SqlText(SurchargeOn) & "','" & SqlText(SurchargeValue) & "','" & SqlText(txtExice.Text) & "','" & SqlText(ExiceOn) & "','" & SqlText(ExiceValue) & "','" & SqlText(cboVat.Text) & "','" & SqlText(VatOn) & "','" & SqlText(VatValue) & "','" & SqlText(DiscValue) & "','" & SqlText(txtDisc.Text) & "','" & SqlText(SplDiscOn) & "','" & SqlText(SplDiscValue) & "','" & SqlText(txtBatchToPrint.Text) & "','" & SqlText(txtFlatRate.Text) & "','" & SqlText(VatOn4M) & "','" & SqlText(Vat4MValue) & "','" & SqlText(VatOn4) & "','" & SqlText(Vat4Value) & "','" & SqlText(VatOn12) & "','" & SqlText(Vat12Value) & "','" & SqlText(VatMark) & "','" & SqlText(Prefix) & "')"
                If conSoft.State = ConnectionState.Closed Then conSoft.Open()
                dbSqlCommand = New OleDbCommand
                dbSqlCommand.Connection = conSoft
                dbSqlCommand.CommandText = strQuery
                dbSqlCommand.CommandType = CommandType.Text
                dbSqlCommand.ExecuteNonQuery()
            Next
            ' The totals routines run only after all rows are inserted and before the discount,
            ' due date and Submit. Submit comes later, so whatever they compute is in place when
            ' it runs.
            flagSubmit = True
            CountItem()
            TotalProfit()
            NumToWord()
            TaxCalculation()
            ' The discount amount is DiscOn times the percent over 100; for example, 2500 at 4
            ' gives 100, shown as 100.00. When no percent is given, both fields are set to 0.
            If txtDiscPercent.Text <> "" Then
                txtDiscAmount.Text = Val(txtDiscOn.Text) * Val(txtDiscPercent.Text) / 100
                txtDiscPercent.Text = Format(CDec(txtDiscPercent.Text), "0.00")
                txtDiscAmount.Text = Format(CDec(txtDiscAmount.Text), "0.00")
            Else
                txtDiscPercent.Text = "0"
                txtDiscAmount.Text = "0"
            End If
            ' The due date is the bill date plus CreditDays days. CreditDays is a string converted
            ' implicitly to Integer, so text that is not numeric raises and lands in the Catch.
            ' With no credit days, the due date is 30 days after the bill date.
            If CreditDays <> "" Then
                Dim cd As Integer
                cd = CreditDays
                dtpDueDate.Value = DateAdd(DateInterval.Day, cd, DtpDate.Value)
            Else
                Dim CreditDaysDefault As Integer = "30"
                dtpDueDate.Value = DateAdd(DateInterval.Day, CreditDaysDefault, DtpDate.Value)
            End If
            ' Submit writes the new purchase from the form. Dues are saved only when the mode is
            ' exactly CREDIT.
            txtNull()
            Submit()
            If cboMode.Text = "CREDIT" Then SaveDues()

            ' The source detail rows are marked only after they are copied, so running the
            ' transfer again will not pick them up. The master rows are still Transfer='N' here,
            ' and the next query depends on that.
            strQuery = "update tblPurchaseDetails set Transfer='Y' where DetailsFrom='Pack Slip' and Transfer='N' and AccountNo='" & SqlText(txtAccountNo.Text) & "' "
            dbSqlCommand = New OleDbCommand
            dbSqlCommand.Connection = conSoft
            dbSqlCommand.CommandText = strQuery
            dbSqlCommand.CommandType = CommandType.Text
            dbSqlCommand.ExecuteNonQuery()

            ' Reuses dbSelectCommand to read the pending Pack Slip master rows of the same account
            ' so that their numbers can be collected.
            strQuery = "Select * from tblPurchaseMaster where (DetailsFrom='Pack Slip' and Transfer='N' and AccountNo='" & SqlText(txtAccountNo.Text) & "'  ) "
            mytable = Nothing
            Sqldataadap = New OleDbDataAdapter()
            mytable = New DataTable
            dbSelectCommand.CommandType = CommandType.Text
            dbSelectCommand.CommandText = strQuery
            Sqldataadap.SelectCommand = dbSelectCommand
            Sqldataadap.SelectCommand.Connection = conSoft
            Sqldataadap.Fill(mytable)
            vTotal = mytable.Rows.Count
            Dim PackSlipNo As String
            Dim Separator As String
            ' Joins position 5 of each master row into a comma-separated list; slips 12 and 15
            ' give "12, 15". On the first pass both PackSlipNo and Separator are Nothing, which &=
            ' treats as empty, so the list gets no leading comma.
            For i As Integer = 0 To vTotal - 1
                Dim PackSls As String = mytable.Rows(i)(5).ToString
                PackSlipNo &= Separator & PackSls
                Separator = ", "
            Next
            ' The list is stored on the master row of the new PurNo, which must already exist from
            ' Submit for this update to touch anything.
            strQuery = "update tblPurchaseMaster set PackSlipNo='" & SqlText(PackSlipNo) & "' where PurNo='" & SqlText(txtPurNo.Text) & "' "
            dbSqlCommand = New OleDbCommand
            dbSqlCommand.Connection = conSoft
            dbSqlCommand.CommandText = strQuery
            dbSqlCommand.CommandType = CommandType.Text
            dbSqlCommand.ExecuteNonQuery()
            ' The master slips are marked last. Marking them before the select above would have
            ' left the PackSlipNo list empty.
            strQuery = "update tblPurchaseMaster set Transfer='Y' where DetailsFrom='Pack Slip' and Transfer='N' and AccountNo='" & SqlText(txtAccountNo.Text) & "' "
            dbSqlCommand = New OleDbCommand
            dbSqlCommand.Connection = conSoft
            dbSqlCommand.CommandText = strQuery
            dbSqlCommand.CommandType = CommandType.Text
            dbSqlCommand.ExecuteNonQuery()
            ' Resets the form for the next entry. txtCurrBalance is cleared separately.
            ClearControlsSave()
            ClearControlsSubmit()
            txtCurrBalance.Text = ""
            lblTransferMsg.Text = "Transfer successfully."
        Catch ex As Exception
            ' Each statement runs on its own, so when any step throws, the rows already inserted
            ' or updated stay as written and only the message is shown.
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub cboAccountName2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboAccountName2.GotFocus
        ' The account list is loaded from the database again on every focus and then dropped open.
        ' FlagcomboAccount records that this list is now loaded.
        FillCombo(cboAccountName2, conSoft, "Select AccountName from tblAccountMaster where (GroupId ='G00003') order by AccountName", "AccountName", "")
        FlagcomboAccount = True
        cboAccountName2.DroppedDown = True
    End Sub

    ''' <summary>
    ''' Enter moves focus from account to transfer date and then to the Sure button.
    ''' </summary>
    Private Sub cboAccountName2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboAccountName2.KeyDown
        If e.KeyCode = Keys.Enter Then
            dtpTransferDate.Focus()
        End If
    End Sub

    Private Sub cboAccountName2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboAccountName2.SelectedIndexChanged
        ' Looks up the chosen account by its name. The pack-slip queries in cmdSure and
        ' PackSlipTransfer filter on txtAccountNo rather than on this combo text.
        loadindividualAccountName("Select * from tblAccountMaster where AccountName = '" & SqlText(cboAccountName2.Text) & "'")
    End Sub

    Private Sub dtpTransferDate_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dtpTransferDate.KeyDown
        If e.KeyCode = Keys.Enter Then
            cmdSure.Focus()
        End If
    End Sub

    Private Sub dtpTransferDate_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpTransferDate.ValueChanged
        ' The transfer date drives the main DtpDate. DtpDate is the Dated value written for each
        ' copied row and the base of the due date, and flagDate records that the date was set.
        DtpDate.Value = dtpTransferDate.Value
        flagDate = True
    End Sub

    ''' <summary>
    ''' Hides the last-rate grid and its close button, and points the Escape key back at cmdExit.
    ''' </summary>
    Private Sub cmdExitPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExitPrint.Click
        gridLastRate.Visible = False
        cmdExitPrint.Visible = False
        CancelButton = cmdExit
    End Sub

    ''' <summary>
    ''' KeyDown decides whether the keystroke is refused, and the KeyPress handler of the same box
    ''' then discards the character. This works because KeyDown fires before KeyPress for the same
    ''' key, and the shared flag is reset on every KeyDown. Allowed keys are unshifted digits from
    ''' either keyboard, Backspace and the decimal point of either keyboard.
    ''' </summary>
    Private Sub txtSPRD_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSPTD.KeyDown
        nonNumberEntered = False
        ' Worked cases: Shift+8 is refused even though 8 is a digit; NumPad5 passes; the unshifted
        ' period and the keypad decimal pass. Letters and Enter set the flag, so KeyPress drops
        ' their character.
        If (e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9) OrElse e.Shift Then
            If (e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9) Then
                If e.KeyCode <> Keys.Back Then
                    If e.KeyCode <> Keys.Decimal AndAlso (e.KeyCode <> Keys.OemPeriod OrElse e.Shift) Then
                        nonNumberEntered = True
                    End If
                End If
            End If
        End If
        ' On Enter, the value is copied to txtPTD. It also seeds txtSPTS and txtSPTR, but only
        ' when txtSPTS is still empty, so rates typed earlier are kept.
        If e.KeyCode = Keys.Enter Then
            txtPTD.Text = txtSPTD.Text
            If txtSPTS.Text = "" Then
                txtSPTS.Text = txtSPTD.Text
                txtSPTR.Text = txtSPTD.Text
            End If
            If txtSPTD.Text <> "" Then
                ' Formats the value to two decimals; for example, 12.5 becomes 12.50. CDec needs
                ' text it can read as a number, so an empty box is skipped.
                txtSPTD.Text = Format(CDec(txtSPTD.Text), "0.00")
            End If
            ' The scheme boxes are rounded to whole numbers by the "0" format, so 2.6 shows as 3.
            ' txtSScheme2 is reformatted only when txtSScheme1 has text.
            If txtSScheme1.Text <> "" Then
                txtSScheme1.Text = Format(CDec(txtSScheme1.Text), "0")
                If txtSScheme2.Text <> "" Then txtSScheme2.Text = Format(CDec(txtSScheme2.Text), "0")
            End If
            txtSPTS.Focus()
        End If
    End Sub

    Private Sub txtSPTS_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSPTS.KeyDown
        ' Uses the same digit, Backspace and decimal-point filter as txtSPTD. Enter formats the
        ' box to two decimals and moves on, and Up moves back one box.
        nonNumberEntered = False
        If (e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9) OrElse e.Shift Then
            If (e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9) Then
                If e.KeyCode <> Keys.Back Then
                    If e.KeyCode <> Keys.Decimal AndAlso (e.KeyCode <> Keys.OemPeriod OrElse e.Shift) Then
                        nonNumberEntered = True
                    End If
                End If
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            If txtSPTS.Text <> "" Then
                txtSPTS.Text = Format(CDec(txtSPTS.Text), "0.00")
            End If
            txtSPTR.Focus()
        End If
        If e.KeyCode = Keys.Up Then
            txtSPTD.Focus()
        End If
    End Sub

    Private Sub txtSPTR_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSPTR.KeyDown
        ' This is the next link of the chain, from txtSPTS to txtSDisc.
        nonNumberEntered = False
        If (e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9) OrElse e.Shift Then
            If (e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9) Then
                If e.KeyCode <> Keys.Back Then
                    If e.KeyCode <> Keys.Decimal AndAlso (e.KeyCode <> Keys.OemPeriod OrElse e.Shift) Then
                        nonNumberEntered = True
                    End If
                End If
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            If txtSPTR.Text <> "" Then
                txtSPTR.Text = Format(CDec(txtSPTR.Text), "0.00")
            End If
            txtSDisc.Focus()
        End If
        If e.KeyCode = Keys.Up Then
            txtSPTS.Focus()
        End If
    End Sub

    Private Sub txtSDisc_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSDisc.KeyDown
        ' The discount box only filters keys and moves focus; it does no formatting on Enter.
        nonNumberEntered = False
        If (e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9) OrElse e.Shift Then
            If (e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9) Then
                If e.KeyCode <> Keys.Back Then
                    If e.KeyCode <> Keys.Decimal AndAlso (e.KeyCode <> Keys.OemPeriod OrElse e.Shift) Then
                        nonNumberEntered = True
                    End If
                End If
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            txtSScheme1.Focus()
        End If
        If e.KeyCode = Keys.Up Then
            txtSPTR.Focus()
        End If
    End Sub

    Private Sub txtSScheme1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSScheme1.KeyDown
        ' The scheme boxes have no decimal-point branch, so only unshifted digits from either
        ' keyboard and Backspace get through.
        nonNumberEntered = False
        If (e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9) OrElse e.Shift Then
            If (e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9) Then
                If e.KeyCode <> Keys.Back Then
                    nonNumberEntered = True
                End If
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            txtSScheme2.Focus()
        End If
        If e.KeyCode = Keys.Up Then
            txtSDisc.Focus()
        End If
    End Sub

    Private Sub txtSScheme2_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSScheme2.KeyDown
        nonNumberEntered = False
        If (e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9) OrElse e.Shift Then
            If (e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9) Then
                If e.KeyCode <> Keys.Back Then
                    nonNumberEntered = True
                End If
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            txtSCst.Focus()
        End If
        If e.KeyCode = Keys.Up Then
            txtSScheme1.Focus()
        End If
    End Sub

    Private Sub txtSCst_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSCst.KeyDown
        ' CST, excise and surcharge use the decimal filter and continue the chain toward
        ' txtBatchInInv.
        nonNumberEntered = False
        If (e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9) OrElse e.Shift Then
            If (e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9) Then
                If e.KeyCode <> Keys.Back Then
                    If e.KeyCode <> Keys.Decimal AndAlso (e.KeyCode <> Keys.OemPeriod OrElse e.Shift) Then
                        nonNumberEntered = True
                    End If
                End If
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            txtSExice.Focus()
        End If
        If e.KeyCode = Keys.Up Then
            txtSScheme2.Focus()
        End If
    End Sub

    Private Sub txtSExice_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSExice.KeyDown
        nonNumberEntered = False
        If (e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9) OrElse e.Shift Then
            If (e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9) Then
                If e.KeyCode <> Keys.Back Then
                    If e.KeyCode <> Keys.Decimal AndAlso (e.KeyCode <> Keys.OemPeriod OrElse e.Shift) Then
                        nonNumberEntered = True
                    End If
                End If
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            txtSSurcharge.Focus()
        End If
        If e.KeyCode = Keys.Up Then
            txtSCst.Focus()
        End If
    End Sub


    ''' <summary>
    ''' The surcharge box is the last numeric box; Enter moves to the batch flag.
    ''' </summary>
    Private Sub txtSSurcharge_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSSurcharge.KeyDown
        nonNumberEntered = False
        If (e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9) OrElse e.Shift Then
            If (e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9) Then
                If e.KeyCode <> Keys.Back Then
                    If e.KeyCode <> Keys.Decimal AndAlso (e.KeyCode <> Keys.OemPeriod OrElse e.Shift) Then
                        nonNumberEntered = True
                    End If
                End If
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            txtBatchInInv.Focus()
        End If
        If e.KeyCode = Keys.Up Then
            txtSExice.Focus()
        End If
    End Sub

    Private Sub txtBatchInInv_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtBatchInInv.KeyDown
        nonNumberEntered = False
        ' Only the N, Y and Backspace keys pass. KeyCode ignores case, so lowercase n and y also
        ' pass, and Enter uppercases the text.
        If e.KeyCode = Keys.N Then
        ElseIf e.KeyCode = Keys.Y Then
        Else
            If Not e.KeyCode = Keys.Back Then
                nonNumberEntered = True
                ' Enter closes the sale-rate group and sends focus to cmdOk. Because Enter also
                ' sets the flag, its character is dropped in KeyPress.
                If e.KeyCode = Keys.Enter Then
                    txtBatchInInv.Text = UCase(txtBatchInInv.Text)
                    GroupSetSale.Visible = False
                    cmdOk.Focus()
                End If
            End If
        End If
        If e.KeyCode = Keys.Up Then txtSSurcharge.Focus()
    End Sub

    Private Sub txtBatchInInv_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtBatchInInv.KeyPress
        ' Each KeyPress handler acts only on the flag left by the KeyDown of the same box, which
        ' always fires first and resets it.
        If nonNumberEntered = True Then e.Handled = True
    End Sub

    Private Sub txtSCst_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSCst.KeyPress
        If nonNumberEntered = True Then e.Handled = True
    End Sub

    Private Sub txtSDisc_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSDisc.KeyPress
        If nonNumberEntered = True Then e.Handled = True
    End Sub

    Private Sub txtSExice_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSExice.KeyPress
        If nonNumberEntered = True Then e.Handled = True
    End Sub

    Private Sub txtSPRD_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSPTD.KeyPress
        If nonNumberEntered = True Then e.Handled = True
    End Sub


    Private Sub txtSPTR_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSPTR.KeyPress
        If nonNumberEntered = True Then e.Handled = True
    End Sub

    Private Sub txtSPTS_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSPTS.KeyPress
        If nonNumberEntered = True Then e.Handled = True
    End Sub

    Private Sub txtSScheme1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSScheme1.KeyPress
        If nonNumberEntered = True Then e.Handled = True
    End Sub

    Private Sub txtSScheme2_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSScheme2.KeyPress
        If nonNumberEntered = True Then e.Handled = True
    End Sub

    Private Sub txtSSurcharge_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSSurcharge.KeyPress
        If nonNumberEntered = True Then e.Handled = True
    End Sub

    Private Sub txtRate_KeyPress1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

    End Sub

    Private Sub txtSPTR_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSPTR.TextChanged

    End Sub

    Private Sub txtAllSalesInInv_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAllSalesInInv.LostFocus
        ' The text is uppercased before the check, so y is accepted as Y. An empty box also fails
        ' the check, so it shows the message and keeps focus.
        txtAllSalesInInv.Text = UCase(txtAllSalesInInv.Text)
        If txtAllSalesInInv.Text = "N" Then
            Exit Sub
        ElseIf txtAllSalesInInv.Text = "Y" Then
            Exit Sub
        Else
            MsgBox("You can only enter Y/N")
            txtAllSalesInInv.Text = ""
            txtAllSalesInInv.Focus()
        End If
    End Sub

    Private Sub txtAllSalesInInv_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAllSalesInInv.TextChanged

    End Sub

    Private Sub Label29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtBatchNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub cmdRptUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRptUpdate.Click
        ' Writes the edited InvNo to every detail row and to the master row of the current PurNo,
        ' so the two tables agree.
        strQuery = "Update tblPurchaseDetails set InvNo='" & SqlText(txtInvNo.Text) & "' where PurNo='" & SqlText(txtPurNo.Text) & "'"
        getSQLResult(strQuery, False)
        strQuery = "Update tblPurchaseMaster set InvNo='" & SqlText(txtInvNo.Text) & "' where PurNo='" & SqlText(txtPurNo.Text) & "'"
        getSQLResult(strQuery, False)
    End Sub

End Class
