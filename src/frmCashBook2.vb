' A Windows Forms cash book screen that records receipts, payments and general entries in
' tblCashBook, and that browses, searches, prints and marks them deleted. The shared type in
' DetailsFromCashBook is set from cboDetailsFrom. It decides which accounts fill cboAccountName,
' which amount box opens and which letter starts a new record number. New or Update puts the form
' into an edit state where only Submit is enabled. CmdSubmit_Click first calls CurrentBallance to
' find the account and its balance from dues and other entries, then inserts or updates with
' positional OleDb parameters, and cmdOut_Click returns the buttons to the browsing state.
' loadindividual copies a stored cash book row into the fields for navigation, search, grid picks
' and deletion. Update, Delete and printing need the matching ModFunction permission to be "Y".
Option Strict Off
Option Explicit On
Imports System.Data.OleDb
Partial Public Class frmCashBook2
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Query text shared by the handlers that build a statement before running it; each one sets it
    ''' fresh, so nothing carries over between calls.
    ''' </summary>
    Dim strQuery As String
    ''' <summary>
    ''' Last result table; CurrentBallance, fillgrid and rdoOrdeyByName_CheckedChanged all overwrite
    ''' it, so it holds only the most recent query.
    ''' </summary>
    Dim mytable As DataTable
    ''' <summary>
    ''' Scratch string for record numbers (New, Next, Prev) and for the first letter of a search; a
    ''' value left by one handler can still be there when the next one starts.
    ''' </summary>
    Dim var As String
    ''' <summary>
    ''' True only between New and a successful Submit. Submit inserts when it is True and updates
    ''' the shown RNo otherwise; Update, a grid pick and Submit itself set it False.
    ''' </summary>
    Private flagInsert As Boolean
    ''' <summary>
    ''' Set by an amount box's KeyDown and read by the KeyPress that follows for the same key, which
    ''' swallows the character when it is True.
    ''' </summary>
    Private nonNumberEntered As Boolean
    ''' <summary>
    ''' These two flags mark which amount box Enter on the payment mode moves to. CmdUpdate sets
    ''' them from the type and cboAccountName_KeyDown sets them from the account group.
    ''' </summary>
    Private flagCrAmount As Boolean
    Private flagDrAmount As Boolean
    ''' <summary>
    ''' Account group read from tblAccountMaster by the last CurrentBallance call, such as Sundry
    ''' Debtor or Sundry Creditor; it keeps its old value when no account is found.
    ''' </summary>
    Private AcGroup As String
    ''' <summary>
    ''' Balance of the account before this entry, as CurrentBallance computes it; CmdSubmit_Click
    ''' adds the entry's debit and takes off its credit to get BallanceAmount.
    ''' </summary>
    Private Ballance As Decimal

    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents cmdPrint As System.Windows.Forms.Button
    Friend WithEvents gridView As System.Windows.Forms.DataGrid
    Friend WithEvents CmdExit As System.Windows.Forms.Button
    Friend WithEvents CmdSubmit As System.Windows.Forms.Button
    Friend WithEvents CmdNew As System.Windows.Forms.Button
    Friend WithEvents txtNo As System.Windows.Forms.TextBox
    Friend WithEvents dtpDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtDrAmount As System.Windows.Forms.TextBox
    Friend WithEvents cboAccountName As System.Windows.Forms.ComboBox
    Friend WithEvents lblAcNo As System.Windows.Forms.Label
    Friend WithEvents dtpDated As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtDuplicatePaidAmount As System.Windows.Forms.TextBox
    Friend WithEvents txtRemarks As System.Windows.Forms.TextBox
    Friend WithEvents cmdGrid As System.Windows.Forms.Button
    Friend WithEvents CmdDelete As System.Windows.Forms.Button
    Friend WithEvents CmdUpdate As System.Windows.Forms.Button
    Friend WithEvents cmdPrintMR As System.Windows.Forms.Button
    Friend WithEvents lblMsg As System.Windows.Forms.Label
    Friend WithEvents txtCrAmount As System.Windows.Forms.TextBox
    Friend WithEvents cboPaymentMode As System.Windows.Forms.ComboBox
    Friend WithEvents txtChqNo As System.Windows.Forms.TextBox
    Friend WithEvents txtPaybleAt As System.Windows.Forms.TextBox
    Friend WithEvents txtBank As System.Windows.Forms.TextBox
    Friend WithEvents dtpChqDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents cboDetailsFrom As System.Windows.Forms.ComboBox
    Friend WithEvents txtDisc As System.Windows.Forms.TextBox
    Friend WithEvents txtSearch As System.Windows.Forms.TextBox
    Friend WithEvents cboAgainstInvNo As System.Windows.Forms.ComboBox

    ''' <summary>
    ''' Enter moves from the account to the payment mode. For a General entry both amounts are first
    ''' reopened and the flags cleared, then narrowed by AcGroup: a Sundry Creditor keeps only
    ''' credit open and a Sundry Debtor only debit. F11 drops the edit by restoring the browsing
    ''' buttons and returns to the type; Left goes back to the date.
    ''' </summary>
    Private Sub cboAccountName_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboAccountName.KeyDown
        If e.KeyCode = Keys.Enter Then
            If DetailsFromCashBook <> "General" Then
                Me.cboPaymentMode.Focus()
            Else
                Me.txtDrAmount.ReadOnly = False
                Me.txtCrAmount.ReadOnly = False
                Me.txtDrAmount.BackColor = Color.White
                Me.txtCrAmount.BackColor = Color.White
                Me.flagDrAmount = False
                Me.flagCrAmount = False
                Me.cboPaymentMode.Focus()
            End If

            ' AcGroup comes from the last CurrentBallance call; a group other than these two
            ' leaves both amounts open.
            If DetailsFromCashBook = "General" Then
                If AcGroup = "Sundry Creditor" Then
                    Me.txtCrAmount.ReadOnly = False
                    Me.txtDrAmount.ReadOnly = True
                    Me.txtDrAmount.BackColor = Color.White
                    Me.flagDrAmount = False
                    Me.flagCrAmount = True
                ElseIf AcGroup = "Sundry Debtor" Then
                    Me.txtDrAmount.ReadOnly = False
                    Me.txtCrAmount.ReadOnly = True
                    Me.txtCrAmount.BackColor = Color.White
                    Me.flagDrAmount = True
                    Me.flagCrAmount = False
                End If
            End If
        End If
        If e.KeyCode = Keys.F11 Then
            cmdOut_Click(Me, e)
            Me.cboDetailsFrom.Focus()
        End If
        If e.KeyCode = Keys.Left Then
            Me.dtpDate.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Looks up the account and its balance again when the invoice field is left, which refreshes
    ''' lblAcNo, AcGroup and Ballance.
    ''' </summary>
    Private Sub cboAgainstInvNo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        CurrentBallance()
    End Sub

    ''' <summary>
    ''' Prints the money receipt for the shown entry only, binding txtNo to the RNo placeholder.
    ''' Without print permission it shows the permission message and stops.
    ''' </summary>
    Private Sub PrintMR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrintMR.Click
        If ModFunction.CashbookPrint = "Y" Then
        Else
            Call MsgPermision()
            Exit Sub
        End If
        Call PrintCashBook("select * from tblCashBook where RNo=?", Me.txtNo.Text)
    End Sub

    ''' <summary>
    ''' Shows the grid with its close and print buttons and makes Close the form's Cancel button, so
    ''' Esc hides the grid again.
    ''' </summary>
    Private Sub cmdGrid_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrid.Click
        Me.gridView.Visible = True
        Me.cmdClose.Visible = True
        Me.cmdPrint.Visible = True
        Me.CancelButton = Me.cmdClose
        Me.lblMsg.Text = ""
        Call fillgrid()
    End Sub

    ''' <summary>
    ''' Puts the shown entry into edit mode. The type decides which amount is open: credit for a
    ''' Receipt, debit for a Payment, and a General entry leaves both as they are. flagInsert False
    ''' makes Submit update the shown RNo, and only Submit stays enabled until Submit or
    ''' cmdOut_Click restores the buttons.
    ''' </summary>
    Private Sub CmdUpdate_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdUpdate.Click
        If ModFunction.CashbookUpdate = "Y" Then
        Else
            Call MsgPermision()
            Exit Sub
        End If

        If ModFunction.DetailsFromCashBook = "Receipt" Then
            Me.txtCrAmount.ReadOnly = False
            Me.txtDrAmount.ReadOnly = True
            Me.txtDrAmount.BackColor = Color.White
            Me.flagDrAmount = False
            Me.flagCrAmount = True
        ElseIf ModFunction.DetailsFromCashBook = "Payment" Then
            Me.txtDrAmount.ReadOnly = False
            Me.txtCrAmount.ReadOnly = True
            Me.txtCrAmount.BackColor = Color.White
            Me.flagDrAmount = True
            Me.flagCrAmount = False
        ElseIf ModFunction.DetailsFromCashBook = "General" Then

        End If
        Me.flagInsert = False
        Me.CmdNew.Enabled = False
        Me.CmdUpdate.Enabled = False
        Me.CmdDelete.Enabled = False
        Me.cmdGrid.Enabled = False
        Me.cmdPrintMR.Enabled = False
        Me.CmdSubmit.Enabled = True
        Me.lblMsg.Text = ""

        ' Keeps the amount as loaded, before any edit, in txtDuplicatePaidAmount: the credit for a
        ' Sundry Debtor, the debit for a Sundry Creditor.
        If Me.flagInsert = False Then
            If AcGroup = "Sundry Debtor" Then
                Me.txtDuplicatePaidAmount.Text = Val(Me.txtCrAmount.Text)
            ElseIf AcGroup = "Sundry Creditor" Then
                Me.txtDuplicatePaidAmount.Text = Val(Me.txtDrAmount.Text)
            End If
        End If

        Me.cboAccountName.Focus()
    End Sub

    ''' <summary>
    ''' Marks the entry deleted through delete(), only with delete permission.
    ''' </summary>
    Private Sub CmdDelete_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdDelete.Click
        If ModFunction.CashbookDelete = "Y" Then
            Call delete()
        Else
            Call MsgPermision()
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Returns the buttons to the browsing state, with every command on and Submit off. It runs
    ''' after Submit, on load, on F11 and whenever the type combo gets focus, so it also leaves an
    ''' unfinished New or Update without saving.
    ''' </summary>
    Private Sub cmdOut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOut.Click
        Me.CmdNew.Enabled = True
        Me.CmdUpdate.Enabled = True
        Me.CmdDelete.Enabled = True
        Me.cmdGrid.Enabled = True
        Me.CmdExit.Enabled = True
        Me.cmdPrintMR.Enabled = True
        Me.CmdSubmit.Enabled = False
    End Sub

    ''' <summary>
    ''' Reloads the grid in its date order.
    ''' </summary>
    Private Sub rdoOrderByMRNo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Call fillgrid()
    End Sub
    ''' <summary>
    ''' Asks for confirmation, then removes the tblDuesMaster rows whose InvoiceNo is the shown
    ''' number. Quotes in the number are doubled so they stay inside the SQL string literal.
    ''' </summary>
    Private Sub DeleteJurnal()
        Try
            Dim iResponse As DialogResult
            iResponse = MessageBox.Show("Do you want to delete the record ?", "Soft", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

            If iResponse = DialogResult.No Then
                Exit Sub
            End If

            strQuery = "Delete * from tblDuesMaster where InvoiceNo='" & Replace(Me.txtNo.Text, "'", "''") & "'  "
            getSQLResult(strQuery, False)
            Call loadindividual("SELECT * FROM tblDuesMaster order by dated")
            Me.lblMsg.Text = "Delete successfuly."
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    ''' <summary>
    ''' Copies the first row of a tblDuesMaster query into the number, date, account, amounts and
    ''' remarks. With no row, every one of these fields except the date picker is cleared.
    ''' </summary>
    Private Sub loadindividualJurnal(ByVal strsql As String)

        Try

            Dim daTemp As OleDbDataAdapter

            Dim dsTemp As New DataSet
            Dim RsTemp As DataRow
            dsTemp.Clear()


            daTemp = New OleDbDataAdapter(strsql, conSoft)


            daTemp.Fill(dsTemp, "tblDuesMaster")

            If dsTemp.Tables("tblDuesMaster").Rows.Count > 0 Then
                RsTemp = dsTemp.Tables("tblDuesMaster").Rows(0)

                Me.txtNo.Text = RsTemp("InvoiceNo").ToString
                Me.dtpDated.Text = RsTemp("Dated").ToString
                Me.lblAcNo.Text = RsTemp("AccountNo").ToString
                Me.cboAccountName.Text = RsTemp("AccountName").ToString
                Me.txtDrAmount.Text = RsTemp("DrAmount").ToString
                Me.txtCrAmount.Text = RsTemp("CrAmount").ToString
                Me.txtRemarks.Text = RsTemp("Remarks").ToString

                daTemp.Dispose()
                dsTemp.Dispose()
                ' Shows the loaded amounts with two decimals.
                Call txtformat()
            Else
                Me.txtNo.Text = ""

                Me.lblAcNo.Text = ""
                Me.cboAccountName.Text = ""
                Me.txtDrAmount.Text = ""
                Me.txtCrAmount.Text = ""
                Me.txtRemarks.Text = ""

            End If

        Catch
            MsgBox(Err.Description)

        End Try
    End Sub

    ''' <summary>
    ''' Fills the grid from every cash book row, in the recycle bin or not, sorted by account name;
    ''' the six numbers passed to SetGridColWidth go with the six selected columns in order.
    ''' </summary>
    Private Sub rdoOrdeyByName_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Try

            strQuery = "select No,Date1,AccountName,AgainstInvNo,BallanceAmount,PaidAmount from tblCashBook order by AccountName"

            mytable = getSQLResult(strQuery, False)
            Me.gridView.DataSource = mytable


            If mytable.Rows.Count > 0 Then
                Dim intArray() As Integer = New Integer() {100, 80, 150, 80, 80, 80}
                SetGridColWidth(mytable, Me.gridView, intArray, "Alex")

                Me.gridView.ReadOnly = True
            End If

        Catch ex As Exception

            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Clicking a row and moving the current cell by keyboard both load that entry through
    ''' GridClick.
    ''' </summary>
    Private Sub gridView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gridView.Click
        GridClick()
    End Sub

    Private Sub gridView_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles gridView.CurrentCellChanged
        GridClick()
    End Sub

    ''' <summary>
    ''' Opens the list as soon as the box gets focus, so a mode can be picked with the arrows and
    ''' Enter.
    ''' </summary>
    Private Sub cboPaymentMode_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.cboPaymentMode.DroppedDown = True
    End Sub

    ''' <summary>
    ''' Enter chooses the next field from the mode. Cash goes to the amount the flags mark open; for
    ''' a General entry it sets both flags, opens credit and goes to debit. Goods goes to debit. Any
    ''' other mode starts the bank details chain: bank, payable at, cheque number, cheque date. Left
    ''' returns to the account.
    ''' </summary>
    Private Sub cboPaymentMode_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

        If e.KeyCode = Keys.Enter Then
            If Me.cboPaymentMode.Text = "Cash" Then
                If DetailsFromCashBook <> "General" Then
                    If flagDrAmount = True Then
                        Me.txtDrAmount.Focus()
                    ElseIf flagCrAmount = True Then
                        Me.txtCrAmount.Focus()
                    End If
                Else
                    If DetailsFromCashBook = "General" Then
                        flagDrAmount = True
                        flagCrAmount = True
                        Me.txtCrAmount.ReadOnly = False
                        Me.txtDrAmount.Focus()
                    End If
                End If
            ElseIf Me.cboPaymentMode.Text = "Goods" Then
                Me.txtDrAmount.Focus()
            Else
                Me.txtBank.Focus()
            End If
        End If
        If e.KeyCode = Keys.Left Then cboAccountName.Focus()

    End Sub

    ''' <summary>
    ''' Enter moves on and puts the bank name in proper case, so "city bank" becomes "City Bank"; Up
    ''' goes back to the payment mode.
    ''' </summary>
    Private Sub txtBank_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            Me.txtPaybleAt.Focus()
            Me.txtBank.Text = StrConv(Me.txtBank.Text, VbStrConv.ProperCase, 3)
        End If
        If e.KeyCode = Keys.Up Then cboPaymentMode.Focus()
    End Sub

    ''' <summary>
    ''' Enter puts the place in proper case and moves to the cheque number; Up goes back to the
    ''' bank.
    ''' </summary>
    Private Sub txtPaybleAt_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            Me.txtPaybleAt.Text = StrConv(Me.txtPaybleAt.Text, VbStrConv.ProperCase, 3)
            Me.txtChqNo.Focus()
        End If
        If e.KeyCode = Keys.Up Then txtBank.Focus()
    End Sub

    ''' <summary>
    ''' Enter and Up walk the cheque chain forward to the cheque date or back to payable at.
    ''' </summary>
    Private Sub txtChqNo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then Me.dtpChqDate.Focus()
        If e.KeyCode = Keys.Up Then Me.txtPaybleAt.Focus()
    End Sub

    ''' <summary>
    ''' After the cheque date, a Receipt or Payment goes to the invoice it is against; a General
    ''' entry goes to debit.
    ''' </summary>
    Private Sub dtpChqDate_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            If DetailsFromCashBook <> "General" Then
                Me.cboAgainstInvNo.Focus()
            Else
                Me.txtDrAmount.Focus()
            End If
        End If
        If e.KeyCode = Keys.Left Then txtChqNo.Focus()
    End Sub

    ''' <summary>
    ''' Marks every key except top-row digits (48–57), keypad digits (96–105), Backspace, the keypad
    ''' decimal and an unshifted period, so that txtCrAmount_KeyPress drops its character. Shift
    ''' with the period key is refused because it types a different symbol.
    ''' </summary>
    Private Sub txtCrAmount_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        nonNumberEntered = False
        Select Case e.KeyCode
            Case 48 To 57, 96 To 105
            Case Keys.Back
            ' The keypad decimal key and the main-row period are allowed.
            Case Keys.Decimal
            Case Keys.OemPeriod
                nonNumberEntered = e.Shift
            Case Else
                nonNumberEntered = True
        End Select
        ' Enter moves to the discount, Up back to the payment mode.
        If e.KeyCode = Keys.Enter Then Me.txtDisc.Focus()
        If e.KeyCode = Keys.Up Then cboPaymentMode.Focus()
    End Sub

    ''' <summary>
    ''' Enter in remarks submits the entry while Submit is enabled, that is after New or Update.
    ''' </summary>
    Private Sub txtRemarks_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtRemarks.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' The remarks are put in proper case before Submit reads them, so the stored text is
            ' the converted one.
            Me.txtRemarks.Text = StrConv(Me.txtRemarks.Text, VbStrConv.ProperCase, 3)
            If Me.CmdSubmit.Enabled Then CmdSubmit_Click(Me, e)
        End If
        If e.KeyCode = Keys.Up Then Me.txtDisc.Focus()
    End Sub

    ''' <summary>
    ''' Coming back to the type always ends an edit: the buttons return to the browsing state before
    ''' the list drops down.
    ''' </summary>
    Private Sub cboDetailsFrom_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboDetailsFrom.GotFocus
        cmdOut_Click(Me, e)
        Me.cboDetailsFrom.DroppedDown = True
    End Sub

    ''' <summary>
    ''' Enter on the type fills the account list with undeleted accounts of the matching group:
    ''' Sundry Debtor for Receipt, Sundry Creditor for Payment, General for any other text. Focus
    ''' then goes to New.
    ''' </summary>
    Private Sub cboDetailsFrom_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboDetailsFrom.KeyDown
        If e.KeyCode = Keys.Enter Then
            If DetailsFromCashBook = "Receipt" Then
                FillCombo(Me.cboAccountName, conSoft, "select AccountName from tblAccountMaster  where Groupp='Sundry Debtor' and  DeleteMode='N' order by AccountName ", "AccountName", "")
            ElseIf DetailsFromCashBook = "Payment" Then
                FillCombo(Me.cboAccountName, conSoft, "select AccountName from tblAccountMaster  where Groupp='Sundry Creditor' and  DeleteMode='N' order by AccountName ", "AccountName", "")
            Else
                FillCombo(Me.cboAccountName, conSoft, "select AccountName from tblAccountMaster  where  Groupp='General' and DeleteMode='N' order by AccountName ", "AccountName", "")
            End If
            Me.CmdNew.Focus()
        End If


    End Sub

    ''' <summary>
    ''' Stores the chosen type in the shared DetailsFromCashBook that the other handlers test, then
    ''' shows that type's highest undeleted entry. MoveLast sets txtNo and loadindividual loads it,
    ''' or clears the fields when the type has no entry.
    ''' </summary>
    Private Sub cboDetailsFrom_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboDetailsFrom.SelectedIndexChanged
        DetailsFromCashBook = Me.cboDetailsFrom.Text
        Call MoveLast()
        Call loadindividual("select * from tblCashBook where RNo='" & Replace(Me.txtNo.Text, "'", "''") & "' ")

    End Sub

    ''' <summary>
    ''' F11 on New, Update or Delete returns to the type combo.
    ''' </summary>
    Private Sub CmdNew_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles CmdNew.KeyDown
        If e.KeyCode = Keys.F11 Then
            cboDetailsFrom.Focus()
        End If

    End Sub

    ''' <summary>
    ''' Second half of the credit filter: a key marked by txtCrAmount_KeyDown is handled here, so no
    ''' character reaches the box.
    ''' </summary>
    Private Sub txtCrAmount_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If nonNumberEntered = True Then
            e.Handled = True
        End If
    End Sub

    Private Sub CmdUpdate_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles CmdUpdate.KeyDown
        If e.KeyCode = Keys.F11 Then
            cboDetailsFrom.Focus()
        End If
    End Sub

    Private Sub CmdDelete_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles CmdDelete.KeyDown
        If e.KeyCode = Keys.F11 Then
            cboDetailsFrom.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Same key filter as the credit box. Enter normalises the discount: empty becomes 0.00 and a
    ''' value gets two decimals, so 12.5 becomes 12.50. Up goes back to credit.
    ''' </summary>
    Private Sub txtDisc_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        nonNumberEntered = False
        Select Case e.KeyCode
            Case 48 To 57, 96 To 105
            Case Keys.Back
            Case Keys.Decimal
            Case Keys.OemPeriod
                nonNumberEntered = e.Shift
            Case Else
                nonNumberEntered = True
        End Select
        If e.KeyCode = Keys.Enter Then
            If Me.txtDisc.Text = "" Then
                Me.txtDisc.Text = "0.00"
            Else
                Me.txtDisc.Text = Format(CDec(Me.txtDisc.Text), "0.00")
            End If
            Me.txtRemarks.Focus()
        End If
        If e.KeyCode = Keys.Up Then Me.txtCrAmount.Focus()
    End Sub

    ''' <summary>
    ''' Drops the character of any key that txtDisc_KeyDown marked.
    ''' </summary>
    Private Sub txtDisc_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If nonNumberEntered = True Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Shows the highest RNo of the selected type. Unlike MoveLast, this query does not filter
    ''' DeleteMode, so the result can be an entry in the recycle bin. A type with no entries gives
    ''' DBNull, which becomes an empty number and so empty fields.
    ''' </summary>
    Private Sub cmdLast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        strQuery = "Select max(RNo) from tblCashBook where DetailsFrom= ? "

        Dim dataAdapter As OleDbDataAdapter
        Dim command As OleDbCommand
        Dim dataSet As New DataSet

        command = New OleDbCommand(strQuery, ModConnectivity.conSoft)
        ' The type text fills the single placeholder.
        command.Parameters.AddWithValue("?", Me.cboDetailsFrom.Text)
        dataAdapter = New OleDbDataAdapter(command)

        dataAdapter.Fill(dataSet)

        Me.txtNo.Text = IIf(IsDBNull(command.ExecuteScalar()), "", command.ExecuteScalar())

        Call loadindividual("Select * from tblCashBook where RNo='" & Replace(Me.txtNo.Text, "'", "''") & "'")
    End Sub

    ''' <summary>
    ''' Mirror of cmdLast_Click, using the lowest RNo of the type.
    ''' </summary>
    Private Sub cmdFirst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        strQuery = "Select min(RNo) from tblCashBook where DetailsFrom= ? "

        Dim dataAdapter As OleDbDataAdapter
        Dim command As OleDbCommand
        Dim dataSet As New DataSet

        command = New OleDbCommand(strQuery, ModConnectivity.conSoft)
        command.Parameters.AddWithValue("?", Me.cboDetailsFrom.Text)
        dataAdapter = New OleDbDataAdapter(command)

        dataAdapter.Fill(dataSet)

        Me.txtNo.Text = IIf(IsDBNull(command.ExecuteScalar()), "", command.ExecuteScalar())

        Call loadindividual("Select * from tblCashBook where RNo='" & Replace(Me.txtNo.Text, "'", "''") & "'")
    End Sub

    ''' <summary>
    ''' Steps to the next number of the type by arithmetic on its digits rather than by lookup.
    ''' V00007 splits into V and 00007, 7 + 1 = 8, and V00008 is loaded. At the type's highest
    ''' number it stays put. An empty number starts at M00001 or V00001. A number with no stored row
    ''' shows empty fields.
    ''' </summary>
    Private Sub cmdNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim TempVal As String
        Dim TempMax As String

        strQuery = "Select max(RNo) from tblCashBook where  DetailsFrom= ? "

        Dim dataAdapter As OleDbDataAdapter
        Dim command As OleDbCommand
        Dim dataSet As New DataSet

        command = New OleDbCommand(strQuery, ModConnectivity.conSoft)
        command.Parameters.AddWithValue("?", Me.cboDetailsFrom.Text)
        dataAdapter = New OleDbDataAdapter(command)

        dataAdapter.Fill(dataSet)

        TempMax = IIf(IsDBNull(command.ExecuteScalar()), "", command.ExecuteScalar())

        If TempMax = Me.txtNo.Text Then
        Else

            TempVal = Me.txtNo.Text
            If TempVal = "" Then
                If DetailsFromCashBook = "Receipt" Then

                    var = "M" & "00001"

                ElseIf DetailsFromCashBook = "Payment" Then

                    var = "V" & "00001"
                End If
                Me.txtNo.Text = var
            Else

                Dim TempVal1 As String
                ' The first character is the type letter and the rest are the digits.
                TempVal1 = Mid(TempVal, 1, 1)
                TempVal = Mid(TempVal, 2, TempVal.Length)

                var = CDbl(TempVal) + 1
                ' Format pads back to five digits, so 8 becomes 00008 and the text order of RNo
                ' keeps matching number order.
                var = Format(CInt(var), "00000")
                var = TempVal1 & var
                Me.txtNo.Text = var

            End If
        End If
        dataAdapter.Dispose()
        dataSet.Dispose()
        command.Dispose()


        Call loadindividual("Select * from tblCashBook where RNo='" & Replace(Me.txtNo.Text, "'", "''") & "'")
    End Sub

    ''' <summary>
    ''' Steps back one number the same way, so M00003 goes to M00002; it stays put at the type's
    ''' lowest number.
    ''' </summary>
    Private Sub cmdPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim TempVal As String
        Dim TempMin As String
        strQuery = "Select min(RNo) from tblCashBook where  DetailsFrom= ? "

        Dim dataAdapter As OleDbDataAdapter
        Dim command As OleDbCommand
        Dim dataSet As New DataSet

        command = New OleDbCommand(strQuery, ModConnectivity.conSoft)
        command.Parameters.AddWithValue("?", Me.cboDetailsFrom.Text)
        dataAdapter = New OleDbDataAdapter(command)

        dataAdapter.Fill(dataSet)

        TempMin = IIf(IsDBNull(command.ExecuteScalar()), "", command.ExecuteScalar())

        If TempMin = Me.txtNo.Text Then
        Else
            TempVal = Me.txtNo.Text
            If TempVal = "" Then
                If DetailsFromCashBook = "Receipt" Then

                    var = "M" & "00001"

                ElseIf DetailsFromCashBook = "Payment" Then

                    var = "V" & "00001"
                End If
                Me.txtNo.Text = var
            Else

                Dim TempVal1 As String
                TempVal1 = Mid(TempVal, 1, 1)
                TempVal = Mid(TempVal, 2, TempVal.Length)

                var = CDbl(TempVal) - 1
                var = Format(CInt(var), "00000")
                var = TempVal1 & var
                Me.txtNo.Text = var

            End If
        End If
        dataAdapter.Dispose()
        dataSet.Dispose()
        command.Dispose()

        Call loadindividual("Select * from tblCashBook where RNo='" & Replace(Me.txtNo.Text, "'", "''") & "'")
    End Sub

    ''' <summary>
    ''' Accepts either a full number or only its digits. For Receipt and Payment, a search not
    ''' starting with the type letter must be numeric and is padded and prefixed, so 42 becomes
    ''' M00042 or V00042. Other types search the upper-cased text as typed. An empty box only shows
    ''' the prompt.
    ''' </summary>
    Private Sub cmdSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Me.txtSearch.Text <> "" Then
            Me.txtSearch.Text = UCase(Me.txtSearch.Text)
            var = Mid(Me.txtSearch.Text, 1, 1)
            If Me.cboDetailsFrom.Text = "Receipt" Then
                If var <> "M" Then
                    If Not IsNumeric(Me.txtSearch.Text) Then
                        MsgBox("Please enter Receipt. No ")
                        Me.txtSearch.Focus()
                        Exit Sub
                    End If
                    Me.txtSearch.Text = Format(CInt(Me.txtSearch.Text), "00000")
                    Me.txtSearch.Text = "M" & Me.txtSearch.Text
                End If
            ElseIf Me.cboDetailsFrom.Text = "Payment" Then
                If var <> "V" Then
                    If Not IsNumeric(Me.txtSearch.Text) Then
                        MsgBox("Please enter Receipt. No ")
                        Me.txtSearch.Focus()
                        Exit Sub
                    End If
                    Me.txtSearch.Text = Format(CInt(Me.txtSearch.Text), "00000")
                    Me.txtSearch.Text = "V" & Me.txtSearch.Text
                End If
            End If
            Call loadindividual("Select * from tblCashBook where RNo='" & Replace(Me.txtSearch.Text, "'", "''") & "'")
        Else
            MsgBox("Please enter Receipt. No ")
            Me.txtSearch.Focus()
        End If
    End Sub

    ''' <summary>
    ''' The account's balance before this entry, debit less credit as the ledger counts it: its
    ''' dues and its other cash book entries (those in the recycle bin left out). Finds the account
    ''' named in cboAccountName first; lblAcNo stays empty when there is none.
    ''' </summary>
    Private Sub CurrentBallance()
        Try
            mytable = GetParamResult("select AccountNo,Groupp from tblAccountMaster where AccountName=?", Me.cboAccountName.Text)
            ' With no such account, lblAcNo is emptied, which Submit treats as a refusal; Ballance
            ' and AcGroup keep their previous values.
            If mytable.Rows.Count = 0 Then
                Me.lblAcNo.Text = ""
                Exit Sub
            End If
            Me.lblAcNo.Text = mytable.Rows(0)("AccountNo").ToString
            AcGroup = mytable.Rows(0)("Groupp").ToString
            ' The dues give the first part of the balance. A sum over no rows comes back as
            ' DBNull, whose text is empty, and Val of that is 0. For example, dues debit 5000 and
            ' credit 2000 give 3000.
            mytable = GetParamResult("select sum(DrAmount),sum(CrAmount) from tblDuesMaster where AccountNo=?", Me.lblAcNo.Text)
            Ballance = Val(mytable.Rows(0)(0).ToString) - Val(mytable.Rows(0)(1).ToString)
            ' Adds the account's other live cash book entries; leaving out this RNo keeps an
            ' updated entry from being counted twice. With their debits at 0 and credits at 1000,
            ' 3000 becomes 2000.
            mytable = GetParamResult("select sum(DrAmount),sum(CrAmount) from tblCashBook where AccountNo=? and RNo<>? and DeleteMode='N'", Me.lblAcNo.Text, Me.txtNo.Text)
            Ballance = Ballance + Val(mytable.Rows(0)(0).ToString) - Val(mytable.Rows(0)(1).ToString)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Loads the highest record number of the chosen type that is not in the recycle bin; with none
    ''' the number is left empty.
    ''' </summary>
    Private Function MoveLast() As String
        ' RNo is text, but the fixed letter plus five digits makes its text maximum the highest
        ' number, so M00010 sorts above M00009. A Nothing type is passed as an empty string.
        Me.txtNo.Text = GetParamResult("Select max(RNo) from tblCashBook where DetailsFrom=? and DeleteMode='N'", If(DetailsFromCashBook, "")).Rows(0)(0).ToString
        Return Me.txtNo.Text
    End Function

    ''' <summary>
    ''' Shows the first row of the query; with none every entry field is cleared.
    ''' </summary>
    Private Sub loadindividual(ByVal strsql As String, ByVal ParamArray values() As Object)
        Try
            ' values fill the ? placeholders in order; callers that pass none build the number
            ' into the SQL with its quotes doubled.
            Dim tblCash As DataTable = GetParamResult(strsql, values)
            If tblCash.Rows.Count > 0 Then
                Dim RsCash As DataRow = tblCash.Rows(0)
                Me.txtNo.Text = RsCash("RNo").ToString
                ' The date pickers take the stored dates directly; on the empty branch they keep
                ' whatever dates were shown before.
                Me.dtpDate.Value = CDate(RsCash("Date1"))
                Me.lblAcNo.Text = RsCash("AccountNo").ToString
                Me.cboAccountName.Text = RsCash("AccountName").ToString
                Me.cboPaymentMode.Text = RsCash("PaymentMode").ToString
                Me.txtBank.Text = RsCash("Bank").ToString
                Me.txtPaybleAt.Text = RsCash("PaybleAt").ToString
                Me.txtChqNo.Text = RsCash("ChqNo").ToString
                Me.dtpChqDate.Value = CDate(RsCash("ChqDate"))
                Me.cboAgainstInvNo.Text = RsCash("AgainstInvNo").ToString
                Me.txtDrAmount.Text = RsCash("DrAmount").ToString
                Me.txtCrAmount.Text = RsCash("CrAmount").ToString
                Me.txtDisc.Text = RsCash("Disc").ToString
                Me.txtRemarks.Text = RsCash("Remarks").ToString
                Call txtformat()
            Else
                Me.txtNo.Text = ""
                Me.lblAcNo.Text = ""
                Me.cboAccountName.Text = ""
                Me.cboPaymentMode.Text = ""
                Me.txtBank.Text = ""
                Me.txtPaybleAt.Text = ""
                Me.txtChqNo.Text = ""
                Me.cboAgainstInvNo.Text = ""
                Me.txtDrAmount.Text = ""
                Me.txtCrAmount.Text = ""
                Me.txtDisc.Text = ""
                Me.txtRemarks.Text = ""
            End If
        Catch
            MsgBox(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Rewrites non-empty amounts with two decimals, so 1500 becomes 1500.00; empty boxes are
    ''' skipped because CDec cannot convert an empty string.
    ''' </summary>
    Private Sub txtformat()
        If Me.txtDrAmount.Text <> "" Then Me.txtDrAmount.Text = Format(CDec(Me.txtDrAmount.Text), "0.00")
        If Me.txtCrAmount.Text <> "" Then Me.txtCrAmount.Text = Format(CDec(Me.txtCrAmount.Text), "0.00")
        If Me.txtDisc.Text <> "" Then Me.txtDisc.Text = Format(CDec(Me.txtDisc.Text), "0.00")
    End Sub

    ''' <summary>
    ''' Every entry not in the recycle bin, receipts and payments, by date, each with the account's
    ''' balance after it.
    ''' </summary>
    Private Sub fillgrid()
        Try
            ' The seven numbers passed to SetGridColWidth go with these seven columns in order.
            strQuery = "select RNo,Date1,DetailsFrom,AccountName,AgainstInvNo,PaidAmount,BallanceAmount from tblCashBook where DeleteMode='N' order by Date1,RNo"
            mytable = getSQLResult(strQuery, False)
            Me.gridView.DataSource = mytable
            If mytable.Rows.Count > 0 Then
                Dim intArray() As Integer = New Integer() {70, 80, 70, 150, 80, 80, 90}
                SetGridColWidth(mytable, Me.gridView, intArray, "Alex")
                ' The grid is only for picking entries, so editing in it is switched off.
                Me.gridView.ReadOnly = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Loads the entry picked in the grid (column 0 is RNo) for Update, Delete or Print MR.
    ''' </summary>
    Private Sub GridClick()
        ' The check keeps an empty grid from being indexed; flagInsert False makes a later Submit
        ' an update of the picked entry.
        If Me.gridView.VisibleRowCount > 0 Then
            Call loadindividual("select * from tblCashBook where RNo=?", Me.gridView(Me.gridView.CurrentRowIndex, 0).ToString)
            Me.flagInsert = False
        End If
    End Sub

    ''' <summary>
    ''' Sends the shown entry to the recycle bin (DeleteMode 'Y') after a Yes, then shows the last.
    ''' </summary>
    Private Sub delete()
        Try
            If MessageBox.Show("Do you want to delete the record ?", "Soft", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No Then
                Exit Sub
            End If
            ' ExecuteNonQuery needs an open connection, so conSoft is opened when it is closed.
            If conSoft.State = ConnectionState.Closed Then conSoft.Open()
            ' The row is kept and only marked, with DateTime1 recording when, and queries that
            ' filter on DeleteMode='N' stop listing it. Parameters bind in order: the time, then
            ' RNo.
            Dim deleteCommand As New OleDbCommand("update tblCashBook set DeleteMode='Y',DateTime1=? where RNo=?", conSoft)
            deleteCommand.Parameters.AddWithValue("?", Now)
            deleteCommand.Parameters.AddWithValue("?", Me.txtNo.Text)
            deleteCommand.ExecuteNonQuery()
            Me.lblMsg.Text = "Delete successfully."
            ' Afterwards the highest remaining live entry of the type is shown and the grid is
            ' reloaded without the deleted one.
            Call MoveLast()
            Call loadindividual("select * from tblCashBook where RNo=?", Me.txtNo.Text)
            Call fillgrid()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub frmCashBook2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Opens as Receipt when no type was chosen before.
        If DetailsFromCashBook = "" Then DetailsFromCashBook = "Receipt"
        ' Fills the account list for the type, as Enter on the type does, before the entry is shown.
        Call cboDetailsFrom_KeyDown(Me, New KeyEventArgs(Keys.Enter))
        ' Shows the type in the combo, then puts the buttons in the browsing state.
        Me.cboDetailsFrom.Text = DetailsFromCashBook
        Call cmdOut_Click(Me, e)
        Me.lblMsg.Text = ""
    End Sub

    ''' <summary>
    ''' Numbers the entry on from the highest of its type (Receipt M, Payment V, General G, then five
    ''' digits) and opens the amount the type takes: credit for a Receipt, debit for a Payment.
    ''' </summary>
    Private Sub CmdNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdNew.Click
        ' Looks up an empty number; with no row found, loadindividual blanks every entry field
        ' before the new number is filled in.
        Call loadindividual("select * from tblCashBook where RNo=?", "")
        ' This maximum includes entries in the recycle bin, so a deleted entry's number is not
        ' given out again.
        var = GetParamResult("Select max(RNo) from tblCashBook where DetailsFrom=?", If(DetailsFromCashBook, "")).Rows(0)(0).ToString
        If var <> "" Then
            ' Keeps the letter and adds one to the digits: M00041 gives 41 + 1 = 42, so M00042.
            var = Mid(var, 1, 1) & Format(CInt(Mid(var, 2)) + 1, "00000")
        ElseIf DetailsFromCashBook = "Receipt" Then
            var = "M00001"
        ElseIf DetailsFromCashBook = "Payment" Then
            var = "V00001"
        Else
            var = "G00001"
        End If
        Me.txtNo.Text = var
        Me.dtpDate.Value = Today
        Me.cboPaymentMode.Text = "Cash"
        ' A Receipt locks debit, a Payment locks credit, and a General entry leaves both open.
        Me.txtDrAmount.ReadOnly = (DetailsFromCashBook = "Receipt")
        Me.txtCrAmount.ReadOnly = (DetailsFromCashBook = "Payment")
        ' Edit mode: Submit will insert, and only Submit stays enabled until it or cmdOut_Click
        ' runs.
        Me.flagInsert = True
        Me.CmdNew.Enabled = False
        Me.CmdUpdate.Enabled = False
        Me.CmdDelete.Enabled = False
        Me.cmdGrid.Enabled = False
        Me.cmdPrintMR.Enabled = False
        Me.CmdSubmit.Enabled = True
        Me.lblMsg.Text = ""
        Me.cboAccountName.Focus()
    End Sub

    ''' <summary>
    ''' Writes the entry: a new one after New, else the one shown. An account that is not in the
    ''' account master, or no amount, is refused. PaidAmount is the entry's amount and
    ''' BallanceAmount the account's balance after it.
    ''' </summary>
    Private Sub CmdSubmit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSubmit.Click
        Try
            ' Looks the account up first, both to check that it exists (lblAcNo stays empty
            ' otherwise) and to get Ballance without this entry.
            Call CurrentBallance()
            If Me.lblAcNo.Text = "" Then
                MsgBox("Please select Account Name.")
                Me.cboAccountName.Focus()
                Exit Sub
            ElseIf Val(Me.txtDrAmount.Text) + Val(Me.txtCrAmount.Text) = 0 Then
                MsgBox("Please enter Amount.")
                Exit Sub
            End If
            ' OleDb binds ? placeholders by position, not by name, so this order must match the
            ' column list: the fifteen fields in strQuery, then the user id, which lands in
            ' UserIdNew on insert and UserIdUpdate on update. BallanceAmount is Ballance plus
            ' debit less credit, so 2000 with a 500 credit gives 1500.
            Dim values As New List(Of Object)(New Object() {Me.dtpDate.Text, Me.lblAcNo.Text, Me.cboAccountName.Text, Me.cboPaymentMode.Text, Me.txtBank.Text, Me.txtPaybleAt.Text, Me.txtChqNo.Text, Me.dtpChqDate.Text, Me.cboAgainstInvNo.Text, Val(Me.txtDrAmount.Text), Val(Me.txtCrAmount.Text), Val(Me.txtDisc.Text), Me.txtRemarks.Text, Val(Me.txtDrAmount.Text) + Val(Me.txtCrAmount.Text), Ballance + Val(Me.txtDrAmount.Text) - Val(Me.txtCrAmount.Text), If(UserId, "")})
            strQuery = "Date1=?,AccountNo=?,AccountName=?,PaymentMode=?,Bank=?,PaybleAt=?,ChqNo=?,ChqDate=?,AgainstInvNo=?,DrAmount=?,CrAmount=?,Disc=?,Remarks=?,PaidAmount=?,BallanceAmount=?"
            If Me.flagInsert = True Then
                ' Insert appends the type twice, for DetailsFrom and Category, then RNo, making
                ' nineteen values for nineteen placeholders.
                values.AddRange(New Object() {DetailsFromCashBook, DetailsFromCashBook, Me.txtNo.Text})
                ' Stripping each =? turns the assignment list into the column list.
                strQuery = "insert into tblCashBook(" & Replace(strQuery, "=?", "") & ",UserIdNew,DetailsFrom,Category,RNo) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)"
            Else
                ' Update appends RNo last for the where clause, after the sixteen set values.
                values.Add(Me.txtNo.Text)
                strQuery = "update tblCashBook set " & strQuery & ",UserIdUpdate=? where RNo=?"
            End If
            If conSoft.State = ConnectionState.Closed Then conSoft.Open()
            Dim submitCommand As New OleDbCommand(strQuery, conSoft)
            For Each value As Object In values
                submitCommand.Parameters.AddWithValue("?", value)
            Next
            submitCommand.ExecuteNonQuery()
            Call txtformat()
            Call cmdOut_Click(Me, e)
            ' The message is picked before flagInsert is cleared, so it still tells an insert from
            ' an update.
            Me.lblMsg.Text = IIf(Me.flagInsert, "Save Successfully.", "Update Successfully.")
            Me.flagInsert = False
            Call fillgrid()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub CmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdExit.Click
        ' Closes the form and releases it.
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        ' Hides the grid and its buttons and clears the Cancel button, so Esc no longer acts on
        ' the grid.
        Me.gridView.Visible = False
        Me.cmdClose.Visible = False
        Me.cmdPrint.Visible = False
        Me.CancelButton = Nothing
    End Sub

    ''' <summary>
    ''' Printing needs CashbookPrint = "Y"; it prints the entries the grid lists.
    ''' </summary>
    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        If ModFunction.CashbookPrint = "Y" Then
            Call PrintCashBook("select * from tblCashBook where DeleteMode='N' order by Date1,RNo")
        Else
            Call MsgPermision()
        End If
    End Sub

    ''' <summary>
    ''' Shows and prints the cash book rows of the query, with the company, through CryCashBook2 in
    ''' the report window.
    ''' </summary>
    Private Sub PrintCashBook(ByVal strsql As String, ByVal ParamArray values() As Object)
        Try
            Dim rptDoc As New CryCashBook2
            Dim rptViewer As New frmReport
            Dim dsPrint As New DataSet
            ' The company table goes in first as QryCompany and the entries second as QryCashBook;
            ' SetDataSource hands the whole dataset to the report.
            dsPrint.Tables.Add(GetParamResult("SELECT * FROM tblCompany"))
            dsPrint.Tables(0).TableName = "QryCompany"
            dsPrint.Tables.Add(GetParamResult(strsql, values))
            dsPrint.Tables(1).TableName = "QryCashBook"
            rptDoc.Database.Tables(0).SetDataSource(dsPrint)
            ' The report is shown in the viewer, and a print is started from it.
            rptViewer.CRV1.ReportSource = rptDoc
            rptViewer.CRV1.RefreshReport()
            rptViewer.Show()
            rptViewer.CRV1.PrintReport()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
