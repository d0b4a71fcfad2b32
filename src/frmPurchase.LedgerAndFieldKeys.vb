' Builds and shows a ledger of unpaid dues for one account, and handles keyboard movement for a
' purchase entry form. fillLedger copies each unpaid due of the account in txtAccountNo into
' tblLedger with a paid amount and a balance. It then binds that account's tblLedger rows to
' gridRegister and calls TotalCurrBalance to fill the three total links. The rest are control
' handlers: Enter moves focus to the next entry field and Up to the previous one, and in the
' line-item fields from batch to discount, Home goes to the product combo and End to the discount
' box. Routines share form-level fields such as strQuery, strQuery1, mytable, conSoft and the flag
' variables, so each call overwrites what an earlier one left there.
Imports System.Data.OleDb

Partial Public Class frmPurchase
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads the account's unpaid rows (FullPaid='N') from tblDuesMaster. For each row whose
    ''' AccountName is not blank, it inserts one tblLedger row with the invoice, its date, the
    ''' payable amount, the paid amount and the remaining balance. It then shows the register
    ''' controls, binds the account's tblLedger rows to gridRegister and refreshes the totals. Any
    ''' exception, even from a single row, ends the whole method at the Catch, so later rows are not
    ''' inserted and the grid is not rebound.
    ''' </summary>
    Private Sub fillLedger()
        Try
            Dim myrow As Integer
            ' Unbinding first leaves the grid empty if the load below fails.
            gridRegister.DataSource = Nothing
            ' Doubling each single quote keeps an account number such as AB'12 inside the SQL
            ' string literal.
            strQuery = "Select AccountNo,AccountName,InvoiceNo,Dated,CrAmount from tblDuesMaster where (FullPaid='N' and AccountNo='" & Replace(txtAccountNo.Text, "'", "''") & "' ) "
            Dim dbSelectCommand As New OleDbCommand
            Dim strQuery1 As String
            Dim data As OleDbDataAdapter
            Dim myRecordCount As Integer
            ' The connection is opened here when it is closed. Because it is then already open,
            ' Fill leaves it open, and it stays open for the inserts in the loop.
            If conSoft.State = ConnectionState.Closed Then conSoft.Open()
            mytable = Nothing
            data = New OleDbDataAdapter
            mytable = New DataTable
            dbSelectCommand.CommandType = CommandType.Text
            dbSelectCommand.CommandText = strQuery
            data.SelectCommand = dbSelectCommand
            data.SelectCommand.Connection = conSoft
            ' mytable is a form-level field; it holds the dues rows only until TotalCurrBalance
            ' replaces it.
            data.Fill(mytable)
            myRecordCount = mytable.Rows.Count
            ' Columns are read by position, so the select list above (account, name, invoice,
            ' date, amount) must stay in the order of indexes 0 to 4.
            For myrow = 0 To myRecordCount - 1
                AccountNo = mytable.Rows(myrow).Item(0).ToString
                AccountName = mytable.Rows(myrow).Item(1).ToString
                InvNo = mytable.Rows(myrow).Item(2).ToString
                Dated = mytable.Rows(myrow).Item(3).ToString
                NetPaybleAmount = mytable.Rows(myrow).Item(4).ToString
                ' Rows with a blank AccountName are skipped and produce no ledger row.
                If AccountName <> "" Then


                    ' CDate parses the stored date, and Format rewrites it as day, short month
                    ' name and four-digit year. A value CDate cannot parse throws, which ends the
                    ' loop.
                    Dated = Format(CDate(Dated), "dd-MMM-yyyy")
                    PaidAmount = CurrentLedger()
                    ' Val reads the leading number of each string and gives 0 for an empty one, so
                    ' a payable of "1500" and a paid amount of 600 give a balance of 900.
                    CurrBalance = Val(NetPaybleAmount) - Val(PaidAmount)

                    ' Account, name and invoice are quote-escaped; the date and the three amounts
                    ' go in as text produced by this code.
                    strQuery1 = "Insert into tblLedger(AccountNo,AccountName, InvNo, Dated, PaybleAmount,DrAmount, CurrBalance) " & _
                "values('" & Replace(AccountNo, "'", "''") & "','" & Replace(AccountName, "'", "''") & "','" & Replace(InvNo, "'", "''") & "','" & Dated & "','" & NetPaybleAmount & "','" & _
                "" & PaidAmount & "','" & CurrBalance & "')"
                    ' ExecuteNonQuery needs an open connection, so the state is checked again
                    ' before each insert.
                    If conSoft.State = ConnectionState.Closed Then conSoft.Open()
                    dbSqlCommand = New OleDbCommand
                    dbSqlCommand.Connection = conSoft
                    dbSqlCommand.CommandText = strQuery1
                    dbSqlCommand.CommandType = CommandType.Text
                    dbSqlCommand.ExecuteNonQuery()
                End If
            Next myrow

            ' The register controls are shown even when no dues row was found.
            gridRegister.Visible = True
            GroupBox6.Visible = True
            cmdPrintRegister.Visible = True
            cmdClose.Visible = True
            Dim strLedgerQuery As String
            ' This reads back every tblLedger row of the account, not only the rows just inserted.
            strLedgerQuery = "Select InvNo,Dated,PaybleAmount,DrAmount,CurrBalance from tblLedger where AccountNo = '" & Replace(txtAccountNo.Text, "'", "''") & "' "
            ' dtLedger is typed Object, so Rows.Count below is resolved late, at run time, on
            ' whatever getSQLResult returned.
            Dim dtLedger As Object = New DataTable
            dtLedger = getSQLResult(strLedgerQuery, False)
            gridRegister.DataSource = dtLedger

            ' With no rows the grid stays bound, but it keeps its default column widths and stays
            ' editable.
            If dtLedger.Rows.Count > 0 Then
                ' There are five widths, one for each column selected by strLedgerQuery, in select
                ' order.
                Dim Width() As Integer = {80, 90, 150, 90, 90}
                SetGridColWidth(dtLedger, gridRegister, Width, "Alex")   '04/11/08
                gridRegister.ReadOnly = True
            End If
            ' The totals are computed from tblLedger after the inserts, so they include the rows
            ' this call added.
            TotalCurrBalance()
            LnkPaybleAmount.Visible = True
            LnkPaidAmount.Visible = True
            LnkBalance.Visible = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Sums the payable, paid and balance columns of tblLedger for the account into the three link
    ''' labels. CDec keeps the fractions, so 1200.40 and 300.60 give 1501.00. With no rows each
    ''' total shows "0.00". A blank or non-numeric cell makes CDec throw, and the Catch then leaves
    ''' the later labels unchanged.
    ''' </summary>
    Private Sub TotalCurrBalance()
        Try
            Dim i As Decimal
            ' Each of the three totals runs its own query and replaces the shared mytable, so
            ' mytable ends up holding the CurrBalance rows.
            strQuery = "select PaybleAmount from tblLedger where AccountNo ='" & Replace(txtAccountNo.Text, "'", "''") & "' "
            mytable = getSQLResult(strQuery, False)
            Dim SaleAmount As Decimal
            SaleAmount = 0
            ' The loop counter is Decimal and is turned into a row index by CInt. With no rows,
            ' the range 0 to -1 runs no pass.
            For i = 0D To mytable.Rows.Count - 1
                SaleAmount = SaleAmount + CDec(mytable.Rows(CInt(i)).Item("PaybleAmount").ToString())
            Next
            ' The Decimal is turned into text and read back by CDec so Format can pad it; for
            ' example, 75.5 becomes 75.50.
            LnkPaybleAmount.Text = SaleAmount
            LnkPaybleAmount.Text = Format(CDec(LnkPaybleAmount.Text), "0.00")

            strQuery1 = "select DrAmount from tblLedger where AccountNo ='" & Replace(txtAccountNo.Text, "'", "''") & "' "
            mytable = getSQLResult(strQuery1, False)
            Dim Paid As Decimal
            Paid = 0
            For i = 0 To mytable.Rows.Count - 1
                Paid = Paid + CDec(mytable.Rows(CInt(i)).Item("DrAmount").ToString())
            Next
            LnkPaidAmount.Text = Paid
            LnkPaidAmount.Text = Format(CDec(LnkPaidAmount.Text), "0.00")

            strQuery2 = "select CurrBalance from tblLedger where AccountNo ='" & Replace(txtAccountNo.Text, "'", "''") & "' "
            mytable = getSQLResult(strQuery2, False)
            Dim Balance As Decimal
            Balance = 0D

            For i = 0D To mytable.Rows.Count - 1
                Balance = Balance + CDec(mytable.Rows(CInt(i)).Item("CurrBalance").ToString())
            Next
            LnkBalance.Text = Balance
            LnkBalance.Text = Format(CDec(LnkBalance.Text), "0.00")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the total of PaidAmount in tblCashBook for rows whose AgainstPurNo matches InvoiceNo.
    ''' Each amount is rounded to a whole number by CInt before it is added, so 250.50 and 100.25
    ''' give 250 + 100 = 350. If anything throws, the exception is passed on to the caller.
    ''' </summary>
    Private Function CurrentLedger(ByVal InvoiceNo As String) As Integer
        Try
            Dim i As Decimal

            ' The query goes into the shared strQuery1 field, which TotalCurrBalance also writes.
            strQuery1 = "select PaidAmount from tblCashBook where AgainstPurNo ='" & Replace(InvoiceNo, "'", "''") & "'"
            Dim dtPaid As DataTable = getSQLResult(strQuery1, False)
            Dim Paid As Decimal
            Paid = Decimal.Zero
            For i = 0D To dtPaid.Rows.Count - 1
                Paid = Paid + CInt(dtPaid.Rows(CInt(i)).Item("PaidAmount").ToString())
            Next
            Dim TotalAmount As Decimal = Paid

            Return CInt(TotalAmount)

        Catch ex As Exception
            ' Throw with no operand passes on the same exception object with its original stack
            ' trace, so the caller's Catch sees where it really failed.
            Throw

        End Try
    End Function


    Private Sub cmdTodayRegister_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTodayRegister.Click
        gridRegister.Visible = True
        GroupBox6.Visible = True
        fillTodayRegister()
    End Sub

    Private Sub cmdRegister_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        gridRegister.Visible = True
        GroupBox6.Visible = True
        fillPartyRegister()
    End Sub

    ''' <summary>
    ''' Lists every purchase of the account in txtAccountNo from tblPurchaseMaster, sorted by
    ''' purchase number, and binds it to gridRegister. Unlike fillLedger, it sets the column widths
    ''' and read-only mode even when no row is found.
    ''' </summary>
    Private Sub fillPartyRegister()
        Try
            strQuery = "select PurNo,InvNo,Dated,DueDate ,InvMode,ProfitAmount, PaybleAmount from tblPurchaseMaster where AccountNo= '" & Replace(txtAccountNo.Text, "'", "''") & "' order by PurNo "
            mytable = getSQLResult(strQuery, False)
            gridRegister.DataSource = mytable

            ' The seven widths match the seven columns in the select list, in order.
            Dim Width() As Integer = {60, 80, 80, 80, 80, 85, 105}
            SetGridColWidth(mytable, gridRegister, Width, "Alex")   '04/11/08
            gridRegister.ReadOnly = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Enter moves from the date picker to the account combo, and Up goes back to the invoice
    ''' number, so the header order is invoice number, date, account.
    ''' </summary>
    Private Sub DtpDate_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DtpDate.KeyDown
        If e.KeyCode = Keys.Enter Then
            If e.KeyCode = Keys.Enter Then
                cboAccountName.Focus()
            End If
        End If
        If e.KeyCode = Keys.Up Then
            txtInvNo.Focus()
        End If
    End Sub
    Private Sub dtpDated_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DtpDate.LostFocus

    End Sub

    ''' <summary>
    ''' MoveLast and fillgrid run first. The master row is then looked up by whatever purchase
    ''' number is in txtPurNo at that point, and txtFormat runs last.
    ''' </summary>
    Private Sub cmdLast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLast.Click
        MoveLast()
        fillgrid()
        loadindividualSubmit("select * from tblPurchaseMaster where PurNo = '" & Replace(txtPurNo.Text, "'", "''") & "'  ")
        txtFormat()
    End Sub

    ''' <summary>
    ''' The series list is refilled each time the combo gains focus, then dropped open.
    ''' </summary>
    Private Sub cboSeries_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        FillComboSeries()
        cboSeries.DroppedDown = True
    End Sub

    Private Sub cboSeries_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            cboAccountName.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Enter on the LR number goes to the cases box, and Enter there goes to the product combo.
    ''' </summary>
    Private Sub txtLrNo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtLrNo.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtCases.Focus()
        End If
    End Sub

    Private Sub txtCases_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            cboProductName.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Enter with a batch number upper-cases it and checks tblStockMaster for that batch under the
    ''' current ProductId. Enter on an empty box opens the batch grid to pick one instead.
    ''' </summary>
    Private Sub txtBatchNo_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            If txtBatchNo.Text <> "" Then
                txtBatchNo.Text = UCase(txtBatchNo.Text)
                ' The check runs on the upper-cased text, so a typed ab12 is looked up as AB12.
                If ModFunction.isidexist("select count(BatchNo) from tblStockMaster where  BatchNo = '" & Replace(txtBatchNo.Text, "'", "''") & "' and ProductId='" & Replace(ProductId, "'", "''") & "' ") Then
                    ' An existing batch turns the box pink, sets flagSaveBatch to False and loads
                    ' that batch's stored values. A new batch sets the flag to True and keeps the
                    ' box white.
                    flagSaveBatch = False
                    txtBatchNo.BackColor = Color.Pink
                    loadindividualBatch("Select * from tblStockMaster where BatchNo='" & Replace(txtBatchNo.Text, "'", "''") & "' AND ProductId ='" & Replace(ProductId, "'", "''") & "' ")
                    txtExp.Focus()
                Else

                    flagSaveBatch = True
                    txtBatchNo.BackColor = Color.White
                    txtExp.Focus()
                End If
            ElseIf txtBatchNo.Text = "" Then
                fillgridBatch()
                ' While the grid is open, Esc triggers cmdVisible, whose handler applies the
                ' selected batch and closes the grid.
                Me.CancelButton = cmdVisible
                gridBatch.Visible = True
                cmdVisible.Visible = True
                gridBatch.Focus()
            End If

        End If
        ' Up and Home both go back to the product combo from here.
        If e.KeyCode = Keys.Up Then
            cboProductName.Focus()
        End If
        If e.KeyCode = Keys.Home Then
            cboProductName.Focus()
        ElseIf e.KeyCode = Keys.End Then
            txtDisc.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Enter on the expiry goes on to the MRP box, and Up returns to the batch number.
    ''' </summary>
    Private Sub txtExp_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            txtMrp.Focus()
        End If
        If e.KeyCode = Keys.Up Then
            txtBatchNo.Focus()
        End If
        If e.KeyCode = Keys.Home Then
            cboProductName.Focus()
        ElseIf e.KeyCode = Keys.End Then
            txtDisc.Focus()
        End If
    End Sub

    Private Sub txtRate_KeyDown1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        ' Key codes 48 to 57 are the top-row digits and 96 to 105 are the keypad digits. Any other
        ' key except Backspace and the decimal point sets nonNumberEntered to True. Nothing
        ' here sets it back to False.
        If e.KeyCode < 48 OrElse e.KeyCode > 57 Then
            If e.KeyCode < 96 OrElse e.KeyCode > 105 Then
                If e.KeyCode <> Keys.Back Then
                    ' Shift with the main-row period key counts as a non-number key, while the
                    ' keypad point and an unshifted period do not.
                    If e.KeyCode <> Keys.Decimal AndAlso (e.KeyCode <> Keys.OemPeriod OrElse e.Shift) Then
                        nonNumberEntered = True

                    End If
                End If
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            If txtRate.Text <> "" Then
                ' Enter formats the rate to two decimals, so 12.5 becomes 12.50, before moving to
                ' the quantity.
                txtRate.Text = Format(CDec(txtRate.Text), "0.00")


            End If
            txtQty.Focus()
        End If
        If e.KeyCode = Keys.Up Then
            txtMrp.Focus()
        End If
        If e.KeyCode = Keys.Home Then
            cboProductName.Focus()
        ElseIf e.KeyCode = Keys.End Then
            txtDisc.Focus()
        ElseIf e.KeyCode = Keys.F4 Then
            GroupLastSale.Visible = False
            gridLastRate.Visible = True
            Me.CancelButton = cmdExitPrint
            cmdExitPrint.Visible = True
            fillLastPurchaseAll()
        End If
    End Sub

    ''' <summary>
    ''' From free quantity, Enter steps through txtRpl, scheme 1, scheme 2, discount and txtPTD, and
    ''' each Up key steps back one field.
    ''' </summary>
    Private Sub txtFree_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            txtRpl.Focus()
        End If
        If e.KeyCode = Keys.Up Then
            txtQty.Focus()
        End If
        If e.KeyCode = Keys.Home Then
            cboProductName.Focus()
        ElseIf e.KeyCode = Keys.End Then
            txtDisc.Focus()
        End If
    End Sub

    Private Sub txtRpl_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            txtScheme1.Focus()
        End If
        If e.KeyCode = Keys.Up Then
            txtFree.Focus()
        End If
        If e.KeyCode = Keys.Home Then
            cboProductName.Focus()
        ElseIf e.KeyCode = Keys.End Then
            txtDisc.Focus()
        End If
    End Sub

    Private Sub txtScheme1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            txtScheme2.Focus()
        End If
        If e.KeyCode = Keys.Up Then
            txtRpl.Focus()
        End If
        If e.KeyCode = Keys.Home Then
            cboProductName.Focus()
        ElseIf e.KeyCode = Keys.End Then
            txtDisc.Focus()
        End If
    End Sub

    Private Sub txtScheme2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtScheme2.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtDisc.Focus()
        End If
        If e.KeyCode = Keys.Up Then
            txtScheme1.Focus()
        End If
        If e.KeyCode = Keys.Home Then
            cboProductName.Focus()
        ElseIf e.KeyCode = Keys.End Then
            txtDisc.Focus()
        End If
    End Sub

    ''' <summary>
    ''' End on the discount box keeps focus where it is, since discount is the End target of every
    ''' line-item field.
    ''' </summary>
    Private Sub txtDisc_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            txtPTD.Focus()
        End If
        If e.KeyCode = Keys.Up Then
            txtScheme2.Focus()
        End If
        If e.KeyCode = Keys.Home Then
            cboProductName.Focus()
        ElseIf e.KeyCode = Keys.End Then
            txtDisc.Focus()
        End If
    End Sub

    ''' <summary>
    ''' The salesman list is reloaded on each focus and dropped open.
    ''' </summary>
    Private Sub cboSalesMan_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSalesMan.GotFocus
        FillComboSalesMan()
        cboSalesMan.DroppedDown = True
    End Sub

    Private Sub cboSalesMan_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboSalesMan.KeyDown
        If e.KeyCode = Keys.Enter Then
            cboProductName.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Leaving the combo and changing its selection both run the same lookup, so SalesManId is
    ''' reset to match the name shown.
    ''' </summary>
    Private Sub cboSalesMan_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSalesMan.LostFocus
        SearchSalesMan()
    End Sub

    Private Sub cboSalesMan_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSalesMan.SelectedIndexChanged
        SearchSalesMan()
    End Sub

    Private Sub SearchSalesMan()
        Try
            strQuery = "select * from tblGeneralMaster where Name='" & Replace(cboSalesMan.Text, "'", "''") & "' "
            LoadSalesMan(strQuery)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' On a match, sets SalesManId from the first row's Id and rewrites the combo text with that
    ''' row's stored Name. With no match, it clears both, so a name not found in tblGeneralMaster is
    ''' erased from the box.
    ''' </summary>
    Private Sub LoadSalesMan(ByVal strsql As String)
        Try
            Dim mySalesManDS As New DataSet
            Dim mySalesmanBase As DataRow
            mySalesManDS.Clear()
            ' The adapter opens conSoft for the Fill when it is closed and closes it again
            ' afterwards.
            Dim data As New OleDbDataAdapter(strsql, conSoft)
            data.Fill(mySalesManDS, "tblGeneralMaster")

            If mySalesManDS.Tables("tblGeneralMaster").Rows.Count > 0 Then
                mySalesmanBase = mySalesManDS.Tables("tblGeneralMaster").Rows(0)
                SalesManId = mySalesmanBase("Id").ToString()
                cboSalesMan.Text = mySalesmanBase("Name").ToString()
                data.Dispose()
                mySalesManDS.Dispose()
            Else
                SalesManId = ""
                cboSalesMan.Text = ""
            End If
        Catch
            ' A bare Catch is used here, so the message comes from Err.Description rather than an
            ' exception variable.
            MsgBox(Err.Description)
        End Try
    End Sub

    Private Sub cboMode_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboMode.LostFocus
    End Sub

    ''' <summary>
    ''' Only rates whose Type is '1' are offered, sorted by rate.
    ''' </summary>
    Private Sub cboVat_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        FillCombo(cboVat, conSoft, "select Vat from tblVatMaster where Type = '1' order by Vat ", "Vat", "")
        cboVat.DroppedDown = True
    End Sub

    Private Sub cboVat_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            txtPTD.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Leaves entry mode: it restores the batch flag and colour, hides the batch grid and line-item
    ''' buttons, re-enables record and navigation buttons, disables cmdOk and passes True to
    ''' OnlyRead.
    ''' </summary>
    Private Sub cmdOut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOut.Click
        txtBatchNo.BackColor = Color.White
        flagSaveBatch = True
        flagVaccantInvNo = False
        gridBatch.Visible = False
        cmdAdd.Visible = False
        cmdModify.Visible = False
        cmdCancel.Visible = False
        cmdNew.Enabled = True
        cmdPrint.Enabled = True
        cmdUpdate.Enabled = True
        cmdDelete.Enabled = True
        cmdOk.Enabled = False
        cmdFirst.Enabled = True
        cmdPrev.Enabled = True
        cmdNext.Enabled = True
        cmdLast.Enabled = True
        OnlyRead(True)
        flagGridClick = True

    End Sub

    ''' <summary>
    ''' Only the grid-click flag is set here; nothing else on the form changes.
    ''' </summary>
    Private Sub cmdEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEdit.Click
        flagGridClick = True
    End Sub

    Private Sub cboUpdate_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboUpdate.GotFocus
        Try
            ' Only purchases whose DeleteMode is 'N' are listed, in PurNo order.
            FillCombo(cboUpdate, conSoft, "Select PurNo from tblPurchaseMaster  where DeleteMode='N' order by PurNo", "PurNo", "")
            cboUpdate.DroppedDown = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub cboUpdate_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboUpdate.SelectedIndexChanged
        ' txtPurNo is set first because the master query below is built from it, and fillgrid runs
        ' after the master row is loaded.
        txtPurNo.Text = cboUpdate.Text
        loadindividualSubmit("select * from tblPurchaseMaster where PurNo='" & Replace(txtPurNo.Text, "'", "''") & "' ")
        fillgrid()
    End Sub

    Private Sub gridBatch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles gridBatch.Click
        GridClickBatch()
    End Sub

    ''' <summary>
    ''' Clicks and keyboard moves between cells both run GridClickBatch, so the current row is
    ''' applied either way.
    ''' </summary>
    Private Sub gridBatch_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles gridBatch.CurrentCellChanged
        GridClickBatch()
    End Sub

    Private Sub gridBatch_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles gridBatch.Enter
    End Sub

    Private Sub cmdVisible_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVisible.Click
        ' Calling the click handler applies the highlighted batch before the grid is hidden. Esc
        ' then goes back to cmdExit, and entry resumes at the quantity.
        gridBatch_Click(Me, e)
        gridBatch.Visible = False
        cmdVisible.Visible = False
        Me.CancelButton = cmdExit
        txtQty.Focus()

    End Sub

    Private Sub gridBatch_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles gridBatch.KeyDown
        ' Enter only closes the grid and relies on the CurrentCellChanged handler to have applied
        ' the row. Focus goes to MRP here, not to quantity as with cmdVisible.
        If e.KeyCode = Keys.Enter Then
            gridBatch.Visible = False
            cmdVisible.Visible = False
            Me.CancelButton = cmdExit
            txtMrp.Focus()

        End If

    End Sub

    Private Sub txtAddress1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAddress1.KeyDown
        If e.KeyCode = Keys.Enter Then
            cboMode.Focus()

        End If
    End Sub

    ''' <summary>
    ''' A blank invoice number keeps focus in the box, so Enter cannot reach the date until a number
    ''' is typed. F10 jumps to the details-from combo.
    ''' </summary>
    Private Sub txtInvNo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtInvNo.KeyDown
        If e.KeyCode = Keys.Enter Then
            If txtInvNo.Text <> "" Then
                DtpDate.Focus()
            Else
                txtInvNo.Focus()

            End If
        End If
        If e.KeyCode = Keys.F10 Then
            cboDetailsFrom.Focus()
        End If
    End Sub
    Private Sub txtBatchNo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' The invoice number is upper-cased whenever focus leaves the box.
    ''' </summary>
    Private Sub txtInvNo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtInvNo.LostFocus
        '18/12/08
        txtInvNo.Text = StrConv(txtInvNo.Text, VbStrConv.Uppercase, 3)

    End Sub

    ''' <summary>
    ''' Enter on the last line-item field copies PTD into txtSPTD, then runs the OK button's
    ''' handler, passing the key event arguments as its EventArgs.
    ''' </summary>
    Private Sub txtPTD_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPTD.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtSPTD.Text = txtPTD.Text
            cmdOk_Click(Me, e)
        End If
    End Sub

    Private Sub cboDetailsFrom_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboDetailsFrom.GotFocus
        Try
            ' Only tblGeneralMaster names in group '15' are listed, sorted by name.
            FillCombo(cboDetailsFrom, conSoft, "Select Name from tblGeneralMaster where GroupId ='15' order by Name", "Name", "")
            cboDetailsFrom.DroppedDown = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub cboDetailsFrom_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboDetailsFrom.KeyDown
        If e.KeyCode = Keys.Enter Then
            cmdNew.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Choosing a source stores it in DetailsFromPurchase and moves to the last purchase. It loads
    ''' that purchase's detail rows in Sl order, and its master row only when the master's
    ''' DetailsFrom equals the chosen source. It then resets the entry controls and the combo and
    ''' grid flags.
    ''' </summary>
    Private Sub cboDetailsFrom_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboDetailsFrom.SelectedIndexChanged
        DetailsFromPurchase = cboDetailsFrom.Text
        ' MoveLast runs before both loads, so they use whatever purchase number it leaves in
        ' txtPurNo.
        MoveLast()
        OnlyRead(True)
        fillgrid()
        loadindividualSave("select * from tblPurchaseDetails where PurNo = '" & Replace(txtPurNo.Text, "'", "''") & "' Order by Sl  ")
        loadindividualSubmit("select * from tblPurchaseMaster  where DetailsFrom= '" & Replace(DetailsFromPurchase, "'", "''") & "'and PurNo = '" & Replace(txtPurNo.Text, "'", "''") & "'  ")
        ClearControlsSave()
        FlagcomboAccount = False
        FlagcomboProduct = False
        flagGridClick = False
        txtFormat()
        lblMsg.Text = ""
    End Sub

    ''' <summary>
    ''' F10 from this button, the purchase number, cmdAdd and the invoice number all jump to the
    ''' details-from combo.
    ''' </summary>
    Private Sub cmdNext_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmdNext.KeyDown
        If e.KeyCode = Keys.F10 Then
            cboDetailsFrom.Focus()
        End If
    End Sub

    Private Sub txtPurNo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPurNo.KeyDown
        If e.KeyCode = Keys.F10 Then
            cboDetailsFrom.Focus()
        End If
    End Sub

    Private Sub cmdAdd_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmdAdd.KeyDown
        If e.KeyCode = Keys.F10 Then
            cboDetailsFrom.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Hides the transfer group and the message label, and re-enables the details-from combo.
    ''' </summary>
    Private Sub cmdExitTransfer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        GroupTransfer.Visible = False
        cboDetailsFrom.Enabled = True
        lblMsg.Visible = False
    End Sub

End Class
