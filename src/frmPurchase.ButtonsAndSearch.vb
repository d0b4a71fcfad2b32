' Runs the purchase entry form's buttons, combo-box lookups and keyboard navigation, reading and
' writing purchase, stock, product and account rows through OleDb queries on the shared connection
' conSoft. Lookups copy database values into form controls and into form-level fields such as
' ProductId, BatchId and the account's credit terms, which later steps read; the due date, for
' example, is derived from CreditDays. The flags flagSave, flagSubmit and flagGridClick hold the
' editing mode: New sets both save flags, Add sets only flagSave, and Update, Modify and grid
' clicks clear both. Grid clicks load a line only while flagGridClick is True. Deleting a whole
' purchase removes stock rows, detail rows and dues before the master row.
Imports System.Data.OleDb
Partial Public Class frmPurchase
    Inherits System.Windows.Forms.Form
#Region " SearchProductFromProductMaster "
    ''' <summary>
    ''' Turns the typed product name into ProductId through loadindividualProductId, then finds the
    ''' highest BatchId in stock for that product and loads that batch's rates into the form. When
    ''' the product has no stock rows, the price, scheme, excise, CST, surcharge and discount boxes
    ''' are blanked instead.
    ''' </summary>
    Private Sub SearchProductFromProductMaster()
        Try
            ' Single quotes are doubled so that a name containing an apostrophe stays inside the
            ' SQL string literal.
            loadindividualProductId("select * from tblProductMaster where ProductName='" & Replace(cboProductName.Text, "'", "''") & "' ")
            ' Max returns one value, or DBNull when tblStockMaster has no row for this ProductId.
            strQuery = "Select Max(BatchId) from tblStockMaster where ProductId= '" & ProductId & "' "

            Dim cmd As OleDbCommand
            Dim adp As OleDbDataAdapter
            Dim ds As New DataSet
            cmd = New OleDbCommand(strQuery, conSoft)
            adp = New OleDbDataAdapter(cmd)
            adp.Fill(ds)
            ' A DBNull result becomes an empty string, which the branch below treats as "no batch
            ' found".
            BatchId = IIf(IsDBNull(cmd.ExecuteScalar), "", cmd.ExecuteScalar)

            If BatchId <> "" Then
                strQuery = "select * from tblStockMaster where BatchId='" & BatchId & "' "
                loadindividualProduct(strQuery)
            Else
                ' No batch exists, so values left over from a previously chosen product are
                ' cleared rather than shown against this one.
                txtMrp.Text = ""
                txtRate.Text = ""
                txtPTD.Text = ""
                txtSPTD.Text = ""
                txtSPTS.Text = ""
                txtSPTR.Text = ""
                txtSScheme1.Text = ""
                txtSScheme2.Text = ""
                txtSExice.Text = ""
                txtSCst.Text = ""
                txtSSurcharge.Text = ""
                txtSDisc.Text = ""
            End If

        Catch exp As Exception
            MsgBox(exp.Message)
        End Try
    End Sub
#End Region
#Region " Load All Product From tblSales "
    ''' <summary>
    ''' Loads the detail line for the current purchase number and ProductId through
    ''' loadindividualSave, then that product's master row through loadindividualPurchaseRate.
    ''' </summary>
    Private Sub SearchProductFromSales()

        strQuery = "select * from tblPurchaseDetails where (PurNo= '" & Replace(txtPurNo.Text, "'", "''") & "'and ProductId='" & Replace(ProductId, "'", "''") & "') "
        loadindividualSave(strQuery)

        strQuery1 = "select * from tblProductMaster where Productid='" & Replace(ProductId, "'", "''") & "' "
        loadindividualPurchaseRate(strQuery1)

    End Sub
#End Region
#Region " load individualAccountName "
    ''' <summary>
    ''' Runs the given account query and copies only the first returned row into the account
    ''' controls and the form-level credit fields. When nothing matches, those controls and fields
    ''' are set to empty strings, except Prefix, which is set only on a match and otherwise keeps
    ''' its earlier value.
    ''' </summary>
    Private Sub loadindividualAccountName(ByVal strsql As String)
        Try
            Dim da As OleDbDataAdapter
            Dim ds As New DataSet
            Dim row As DataRow
            ds.Clear()
            da = New OleDbDataAdapter(strsql, conSoft)
            da.Fill(ds, "tblAccountMaster")
            If ds.Tables("tblAccountMaster").Rows.Count > 0 Then
                row = ds.Tables("tblAccountMaster").Rows(0)
                txtAccountNo.Text = row("AccountNo").ToString()
                Prefix = row("Prefix").ToString()
                cboAccountName.Text = row("AccountName").ToString()
                txtAddress1.Text = row("Address1").ToString()
                BillingOn = row("BillingOn").ToString()
                AreaId = row("StationId").ToString()
                SalesManId = row("SalesManId").ToString()
                cboSalesMan.Text = row("SalesMan").ToString()
                ' Credit settings are kept as strings; SearchAccountName converts CreditDays with
                ' CInt, so an empty value must be checked before use.
                CreditAllow = row("CreditAllow").ToString()
                CashDisc = row("CashDisc").ToString()
                CreditDisc = row("CreditDisc").ToString()
                CreditLimit = row("CreditLimit").ToString()
                CreditDays = row("CreditDays").ToString()
                LockingDays = row("Lockingdays").ToString()
                BillsForLocking = row("BillsForLocking").ToString()
                txtTransport.Text = row("Transport").ToString()
                da.Dispose()
                ds.Dispose()
            Else
                txtAccountNo.Text = ""
                cboAccountName.Text = ""
                txtAddress1.Text = ""
                BillingOn = ""
                AreaId = ""
                SalesManId = ""
                cboSalesMan.Text = ""
                CreditAllow = ""
                CashDisc = ""
                CreditDisc = ""
                CreditLimit = ""
                CreditDays = ""
                LockingDays = ""
                BillsForLocking = ""
                txtTransport.Text = ""
                da.Dispose()
                ds.Dispose()
            End If
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Same mapping as loadindividualAccountName, with two differences: Prefix is never touched,
    ''' and on no match cboAccountName keeps whatever text it already holds instead of being
    ''' cleared.
    ''' </summary>
    Private Sub loadindividualAccountName2(ByVal strsql As String)
        Try
            Dim da As OleDbDataAdapter
            Dim ds As New DataSet
            Dim row As DataRow
            ds.Clear()
            da = New OleDbDataAdapter(strsql, conSoft)
            da.Fill(ds, "tblAccountMaster")
            If ds.Tables("tblAccountMaster").Rows.Count > 0 Then
                row = ds.Tables("tblAccountMaster").Rows(0)
                txtAccountNo.Text = row("AccountNo").ToString()
                cboAccountName.Text = row("AccountName").ToString()
                txtAddress1.Text = row("Address1").ToString()
                BillingOn = row("BillingOn").ToString()
                AreaId = row("StationId").ToString()
                SalesManId = row("SalesManId").ToString()
                cboSalesMan.Text = row("SalesMan").ToString()
                CreditAllow = row("CreditAllow").ToString()
                CashDisc = row("CashDisc").ToString()
                CreditDisc = row("CreditDisc").ToString()
                CreditLimit = row("CreditLimit").ToString()
                CreditDays = row("CreditDays").ToString()
                LockingDays = row("Lockingdays").ToString()
                BillsForLocking = row("BillsForLocking").ToString()
                txtTransport.Text = row("Transport").ToString()
                da.Dispose()
                ds.Dispose()
            Else
                txtAccountNo.Text = ""
                txtAddress1.Text = ""
                BillingOn = ""
                AreaId = ""
                SalesManId = ""
                cboSalesMan.Text = ""
                CreditAllow = ""
                CashDisc = ""
                CreditDisc = ""
                CreditLimit = ""
                CreditDays = ""
                LockingDays = ""
                BillsForLocking = ""
                txtTransport.Text = ""
                da.Dispose()
                ds.Dispose()
            End If
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub
#End Region
#Region " Searching of  AccountName "
    ''' <summary>
    ''' Looks up the account by exact name, then sets the due date to the purchase date plus the
    ''' account's credit days. For example, CreditDays "45" puts dtpDueDate 45 days after DtpDate.
    ''' An empty CreditDays, which is also what an unmatched name leaves behind, falls back to 30
    ''' days. A non-numeric value makes CInt throw, and the message is shown.
    ''' </summary>
    Private Sub SearchAccountName()
        Try
            Dim dueDays As Integer
            strQuery = "select * from tblAccountMaster where AccountName= '" & Replace(cboAccountName.Text, "'", "''") & "'  "
            loadindividualAccountName(strQuery)
            If CreditDays <> "" Then
                dueDays = CInt(CreditDays)
                dtpDueDate.Value = DateAdd(DateInterval.Day, dueDays, DtpDate.Value)
            Else
                dueDays = CInt("30")
                dtpDueDate.Value = DateAdd(DateInterval.Day, dueDays, DtpDate.Value)
            End If
        Catch exp As Exception
            MsgBox(exp.Message)
        End Try
    End Sub
#End Region
#Region " Check GroupLastSale Box and make it False "
    Private Sub txtQty_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Hides the GroupLastSale box.
        GroupLastSale.Visible = False
    End Sub
#End Region
#Region " Searching of  ProductName "
    Private Sub cboProductName_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboProductName.SelectedIndexChanged
        ' Product lookup and the CurrentQty refresh run only while FlagcomboProduct is True;
        ' selection changes at other times do nothing.
        If FlagcomboProduct = True Then
            SearchProductFromProductMaster()
            CurrentQty()
        Else
        End If
    End Sub
#End Region
#Region " Delete "
    ''' <summary>
    ''' Asks for confirmation, then removes everything stored under the current PurNo in this order:
    ''' stock rows, detail rows, dues through DeleteDues, and finally the master row. Afterwards it
    ''' moves to the last remaining purchase and clears the entry controls.
    ''' </summary>
    Private Sub Delete()
        Try
            Dim res As System.Windows.Forms.DialogResult
            res = MessageBox.Show("Do you want to delete the record ?", "Soft", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If res = DialogResult.No Then
                Exit Sub
            End If
            strQuery = "delete from tblStockMaster where PurNo='" & Replace(txtPurNo.Text, "'", "''") & "' "
            getSQLResult(strQuery, False)
            strQuery = "delete from tblPurchaseDetails where PurNo='" & Replace(txtPurNo.Text, "'", "''") & "' "
            getSQLResult(strQuery, False)
            loadindividualSave("select * from tblPurchaseDetails ORDER BY Sl")
            DeleteDues()
            strQuery1 = "delete from tblPurchaseMaster where PurNo='" & Replace(txtPurNo.Text, "'", "''") & "'"
            getSQLResult(strQuery1, False)
            ' The master row for this number was just deleted, so this load finds no row for it.
            loadindividualSubmit("select * from tblPurchaseMaster  where PurNo='" & Replace(txtPurNo.Text, "'", "''") & "' ")
            ' MoveLast brings up the last remaining purchase before the controls and grid are
            ' reset.
            MoveLast()
            ClearControlsSubmit()
            txtCurrBalance.Text = ""
            cboAccountName.Text = ""
            fillgrid()
            ClearControlsSave()
        Catch exp As Exception
            MsgBox(exp.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Calls Delete directly; the cmdDelete button's Click event is bound to cmdDelete_Click1
    ''' further down.
    ''' </summary>
    Private Sub CmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Delete()
    End Sub
#End Region
#Region " cmdPrint "
    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdPrint.Click
        ' Printing here only clears the status label.
        lblMsg.Text = ""
    End Sub
#End Region
#Region " cmdUpdate "
    Private Sub cmdUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdate.Click
        ' Requires the PurchaseUpdate right "Y". It locks record navigation, shows Add, Modify and
        ' Cancel for editing lines, clears both save flags and sets flagGridClick so grid clicks
        ' load a line into the entry boxes.
        If PurchaseUpdate = "Y" Then
            cmdNew.Enabled = False
            cmdUpdate.Enabled = False
            cmdDelete.Enabled = False
            cmdFirst.Enabled = False
            cmdPrev.Enabled = False
            cmdNext.Enabled = False
            cmdLast.Enabled = False
            cmdAdd.Visible = True
            cmdModify.Visible = True
            cmdCancel.Visible = True
            flagSave = False
            flagSubmit = False
            cmdAdd.Focus()
            cmdOk.Enabled = True
            flagGridClick = True
            OnlyRead(False)
            NumToWord()
        Else : MsgBox("Sorry! You have not right for open this product.", MsgBoxStyle.Critical)
        End If
    End Sub
#End Region
#Region " cboAccountName_SelectedIndexChanged "
    Private Sub cboAccountName_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboAccountName.SelectedIndexChanged
        ' Account lookup and the CurrentBalance refresh run only while FlagcomboAccount is True.
        If FlagcomboAccount = True Then
            SearchAccountName()
            CurrentBalance()
        Else
        End If
    End Sub
#End Region
#Region " Grid "
    Private Sub gridDetails_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles gridDetails.Click
        ' While grid selection is enabled, the clicked line is loaded through GridClick and both
        ' save flags are cleared, the same state cmdModify sets.
        If flagGridClick = True Then
            GridClick()
            flagSave = False
            flagSubmit = False
        Else
        End If
    End Sub
    Private Sub gridDetails_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles gridDetails.CurrentCellChanged
        ' Moving the current cell with the keyboard loads the line just as a mouse click does.
        If flagGridClick = True Then
            GridClick()
            flagSave = False
            flagSubmit = False
        Else
        End If
    End Sub
#End Region
#Region " VaccantInvNo "
    ''' <summary>
    ''' Looks for the lowest unused purchase number below the current highest one for this
    ''' DetailsFromPurchase type. For example, if the highest is P00007 and P00005 is absent while
    ''' P00001 to P00004 exist, txtPurNo becomes P00005. If there is no gap, txtPurNo and
    ''' flagVaccantInvNo are left unchanged.
    ''' </summary>
    Private Sub VaccantInvNo()
        Try
            strQuery = "Select max(PurNo) from tblPurchaseMaster where DetailsFrom='" & DetailsFromPurchase & "'"

            Dim cmd As OleDbCommand
            Dim adp As OleDbDataAdapter
            Dim ds As New DataSet
            Dim x As Integer, lastNo As String, letter As String
            cmd = New OleDbCommand(strQuery, conSoft)
            adp = New OleDbDataAdapter(cmd)
            adp.Fill(ds)
            lastNo = IIf(IsDBNull(cmd.ExecuteScalar), "", cmd.ExecuteScalar)
            If lastNo <> "" Then
                var = lastNo
                ' A number is one type letter followed by digits, so the letter and the numeric
                ' part are split here.
                letter = Mid(var, 1, 1)
                x = CInt(Mid(var, 2, var.Length))
                x = CInt(Format(x, "0"))
                ' The loop runs up to and including the highest number. That number already
                ' exists, so it can never be returned as vacant.
                For i As Integer = 1 To x
                    C = i
                    ' Pads to five digits so that the candidate matches stored numbers such as
                    ' P00005.
                    C = Format(CInt(C), "00000")
                    B = letter & C

                    If Not isidexist("select count(PurNo) from tblPurchaseMaster where PurNo = '" & B & "' ") Then
                        txtPurNo.Text = B
                        flagVaccantInvNo = True
                        Exit For
                    End If
                Next
            End If
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub
#End Region
#Region " cmdNew "
    ''' <summary>
    ''' Starts a new purchase. A vacant number from VaccantInvNo is used first, and AutoCodePurNo
    ''' only when none was found. flagVaccantInvNo is not reset here, so once it is True the
    ''' AutoCodePurNo branch is not taken.
    ''' </summary>
    Private Sub cmdNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNew.Click
        gridBatch.Visible = False
        VaccantInvNo()
        If flagVaccantInvNo = True Then : Else : txtPurNo.Text = AutoCodePurNo()
        End If


        ClearControlsSave()
        ClearControlsSubmit()
        txtCurrBalance.Text = ""
        fillgrid()

        ' Setting both flags marks a brand-new purchase; cmdAdd sets only flagSave, for adding a
        ' line to an existing one.
        flagSubmit = True
        flagSave = True
        cmdAdd.Visible = True
        cmdModify.Visible = True
        cmdCancel.Visible = True
        cmdNew.Enabled = False
        CmdPrint.Enabled = False
        cmdUpdate.Enabled = False
        cmdDelete.Enabled = False
        cmdOk.Enabled = True
        cmdFirst.Enabled = False
        cmdPrev.Enabled = False
        cmdNext.Enabled = False
        cmdLast.Enabled = False
        OnlyRead(False)
        flagGridClick = False
        DtpDate.Value = Today
        lblMsg.Text = ""
        txtInvNo.Text = ""
        txtInvNo.Focus()
    End Sub
#End Region
#Region " cmdAdd "
    ''' <summary>
    ''' Prepares the entry boxes for a new line on the current purchase and takes its serial from
    ''' AutoCodeSl. Sl is the value DeleteProduct later uses to target a single line.
    ''' </summary>
    Private Sub cmdAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAdd.Click
        flagSubmit = False
        flagSave = True
        cmdOk.Enabled = True
        cmdNew.Enabled = False
        cmdUpdate.Enabled = False
        cmdDelete.Enabled = False
        cmdFirst.Enabled = False
        cmdPrev.Enabled = False
        cmdNext.Enabled = False
        cmdLast.Enabled = False
        GroupBox2.Visible = False
        cmdAdd.Visible = False
        cmdModify.Visible = False
        cmdCancel.Visible = False

        OnlyRead(False)
        cboProductName.Focus()
        ClearControlsSave()
        flagGridClick = False
        lblMsg.Text = ""
        Sl = CInt(AutoCodeSl())
    End Sub
#End Region
#Region " cmdDelete "
    Private Sub cmdDelete_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        ' Requires the PurchaseDelete right "Y"; the status message is set once DeleteMode
        ' returns.
        If PurchaseDelete = "Y" Then
            DeleteMode()
            lblMsg.Text = "Delete successfully."
        Else : MsgBox("Sorry! You have not right for open this product.", MsgBoxStyle.Critical)
        End If
    End Sub
#End Region
#Region " load cboProductName_LostFocus "
    Private Sub cboProductName_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboProductName.LostFocus
        ' Unlike SelectedIndexChanged, this lookup runs whatever the value of FlagcomboProduct.
        SearchProductFromProductMaster()
    End Sub
#End Region
#Region " Search PurNo "
    ''' <summary>
    ''' Copies the search text into txtPurNo first, then refreshes the grid, selects its current row
    ''' when mytable has rows, and loads the master row for that number.
    ''' </summary>
    Private Sub SearchPurNo()
        Try
            txtPurNo.Text = txtSearch.Text
            fillgrid()
            If mytable.Rows.Count > 0 Then
                Me.gridDetails.Select(gridDetails.CurrentRowIndex)
            End If
            loadindividualSubmit("select * from tblPurchaseMaster where PurNo='" & Replace(txtSearch.Text, "'", "''") & "' ")
        Catch exp As Exception
            MsgBox(exp.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Normalises the typed number before searching. The text is upper-cased, and when it does not
    ''' start with the letter for the current DetailsFromPurchase type, it is read as a number,
    ''' padded to five digits and given that letter. For example, "12" under "Purchase" becomes
    ''' "P00012". Text that already starts with the letter is searched as typed. Non-numeric text
    ''' without the letter makes CInt raise an error.
    ''' </summary>
    Private Sub CmdSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSearch.Click
        If txtSearch.Text <> "" Then
            txtSearch.Text = UCase(txtSearch.Text)
            var = Mid(txtSearch.Text, 1, 1)
            If DetailsFromPurchase = "Invoice" Then
                If var <> "I" Then : txtSearch.Text = Format(CInt(txtSearch.Text), "00000")
                    txtSearch.Text = "I" & txtSearch.Text
                End If
            ElseIf DetailsFromPurchase = "Purchase" Then
                If var <> "P" Then : txtSearch.Text = Format(CInt(txtSearch.Text), "00000")
                    txtSearch.Text = "P" & txtSearch.Text
                End If
            ElseIf DetailsFromPurchase = "Challan" Then
                If var <> "C" Then : txtSearch.Text = Format(CInt(txtSearch.Text), "00000")
                    txtSearch.Text = "C" & txtSearch.Text
                End If
            ElseIf DetailsFromPurchase = "Net Purchase" Then
                If var <> "N" Then : txtSearch.Text = Format(CInt(txtSearch.Text), "00000")
                    txtSearch.Text = "N" & txtSearch.Text
                End If
            ElseIf DetailsFromPurchase = "Pack Slip" Then
                If var <> "S" Then : txtSearch.Text = Format(CInt(txtSearch.Text), "00000")
                    txtSearch.Text = "S" & txtSearch.Text
                End If
            End If
            SearchPurNo()
        Else : MsgBox("Please enter Inv. No ")
            txtSearch.Focus()
        End If
    End Sub
#End Region
#Region " cmdModify "
    ''' <summary>
    ''' Switches to editing an existing line. Both save flags are cleared, the line buttons and
    ''' GroupBox2 are hidden, and grid clicks are enabled so the user can pick the line to change.
    ''' </summary>
    Private Sub cmdModify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdModify.Click
        lblMsg.Text = ""
        flagSubmit = False
        flagSave = False
        cmdNew.Enabled = False
        cmdUpdate.Enabled = False
        cmdDelete.Enabled = False
        cmdOk.Enabled = True
        cmdFirst.Enabled = False
        cmdPrev.Enabled = False
        cmdNext.Enabled = False
        cmdLast.Enabled = False
        OnlyRead(False)

        GroupBox2.Visible = False


        cmdAdd.Visible = False
        cmdModify.Visible = False
        cmdCancel.Visible = False
        flagGridClick = True
    End Sub
#End Region
#Region " cmdCancel "
    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        ' On a first click with grid selection off, it only enables selection and asks the user to
        ' pick a line.
        If flagGridClick = False Then
            flagGridClick = True
            MsgBox("Please click on Grid and select ProductName for deleting")
        Else
            ' Removes the selected line, then refreshes the grid. If no lines remain, the whole
            ' purchase is deleted, with Delete asking for confirmation. Otherwise the item count,
            ' profit, amount in words and tax are recomputed and the master is saved again through
            ' Submit.
            DeleteProduct()
            fillgrid()
            If mytable.Rows.Count = 0 Then
                Delete()
                DeleteDues()
            Else
                flagSubmit = False
                CountItem()
                TotalProfit()
                NumToWord()
                TaxCalculation()
                Submit()
                txtFormat()
            End If
            cmdFirst.Enabled = False
            cmdPrev.Enabled = False
            cmdNext.Enabled = False
            cmdLast.Enabled = False
            cmdCancel.Focus()

        End If
    End Sub
#End Region
#Region " DeleteProduct "
    ''' <summary>
    ''' Deletes the selected line's detail and stock rows. It requires both a product name and a
    ''' nonzero Sl, and does nothing otherwise. Sl is written as a bare number in the detail query
    ''' but as quoted text in the stock query.
    ''' </summary>
    Private Sub DeleteProduct()
        Try
            If cboProductName.Text <> "" Then
                If Sl <> 0 Then
                    strQuery = "delete from tblPurchaseDetails where PurNo ='" & Replace(txtPurNo.Text, "'", "''") & "' and Sl=" & Sl & " "
                    getSQLResult(strQuery, False)
                    strQuery = "delete from tblStockMaster where PurNo ='" & Replace(txtPurNo.Text, "'", "''") & "' and Sl='" & Sl & "' "
                    getSQLResult(strQuery, False)
                    lblMsg.Text = "Delete successfully"
                    ClearControlsSave()
                Else : Exit Sub
                End If
            Else : Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
#End Region
#Region " First "
    Private Sub CmdFirst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFirst.Click
        ' Moves to the first purchase, then reloads the grid and that purchase's master row for
        ' the number now in txtPurNo.
        MoveFirst()
        fillgrid()
        loadindividualSubmit("select * from tblPurchaseMaster  where PurNo = '" & Replace(txtPurNo.Text, "'", "''") & "'  ")
        txtFormat()
    End Sub
#End Region
#Region " KeyDown "

    Private Sub cboAccountName_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboAccountName.KeyDown
        ' On Enter, the same supplier invoice number may not be recorded twice for one account. A
        ' duplicate sends focus back to txtInvNo; otherwise focus moves on to cboMode. Left arrow
        ' returns to the date.
        If e.KeyCode = Keys.Return Then
            If isidexist("select count(InvNo) from tblPurchaseMaster where  InvNo = '" & Replace(txtInvNo.Text, "'", "''") & "' and AccountNo='" & Replace(txtAccountNo.Text, "'", "''") & "' ") Then
                MsgBox("This Purchase is already exist.")
                txtInvNo.Focus()
                Exit Sub
            Else : cboMode.Focus()
            End If
        ElseIf e.KeyCode = Keys.Left Then
            DtpDate.Focus()
        End If
    End Sub
    Private Sub cboProductName_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboProductName.KeyDown
        If e.KeyCode = Keys.Return Then
            ' Enter moves on to the batch number only when the typed name exists in
            ' tblProductMaster; otherwise focus stays in the combo.
            If isidexist("select count(ProductName) from tblProductMaster where  ProductNAME= '" & Replace(cboProductName.Text, "'", "''") & "' ") = True Then
            Else : Exit Sub
            End If
            txtBatchNo.Focus()
        ElseIf e.KeyCode = Keys.Left Then
            cboMode.Focus()
        End If
    End Sub
    Private Sub txtQty_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    ''' <summary>
    ''' Marks any key other than digits, keypad digits, Backspace, the keypad decimal point or an
    ''' unshifted period, so that KeyPress can swallow it. Enter formats the price to two decimals,
    ''' for example "12.5" becomes "12.50", and moves to the rate. Up, Home and End jump to other
    ''' fields.
    ''' </summary>
    Private Sub txtMrp_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        nonNumberEntered = False
        If e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9 Then
            If e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9 Then
                If e.KeyCode <> Keys.Back Then
                    ' Keys.Decimal is the keypad point, Keys.OemPeriod the main-row period.
                    If e.KeyCode <> Keys.Decimal AndAlso (e.KeyCode <> Keys.OemPeriod OrElse e.Shift) Then
                        nonNumberEntered = True
                    End If
                End If
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            If txtMrp.Text <> "" Then
                txtMrp.Text = Format(CDec(txtMrp.Text), "0.00")
            End If
            txtRate.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtExp.Focus()
        ElseIf e.KeyCode = Keys.Home Then
            cboProductName.Focus()   'Product Master selection
        ElseIf e.KeyCode = Keys.End Then
            txtDisc.Focus()
        End If
    End Sub
    Private Sub txtMrp_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' KeyPress follows KeyDown for the same keystroke, so the flag set there decides whether
        ' the character is accepted.
        If nonNumberEntered = True Then
            ' Stop the character from being entered into the control.
            e.Handled = True
        End If
    End Sub
#End Region
End Class
