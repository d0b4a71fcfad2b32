' Runs the purchase form's keyboard entry for quantity and rate, the payable amount in words,
' stepping between purchase numbers, the purchase register grid, account lookups that set the due
' date, and a stock and last-invoice lookup. The shared field nonNumberEntered is set in each
' KeyDown handler and read by the KeyPress handler for the same key. Queries pass through the
' form-level strQuery/strQuery1 and the shared connection conSoft, and results often land in the
' shared mytable, so a later fill replaces an earlier one. Navigation handlers first change
' txtPurNo and then reload the grid and master fields from it, so that order must hold.
Partial Public Class frmPurchase
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Filters quantity keystrokes and maps keys: Enter posts the line, F8 opens the batch grid, F9
    ''' accepts the last sale values, F3 and F4 show past purchase rates, and Up, Home and End move
    ''' focus.
    ''' </summary>
    Private Sub txtQty_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)


        ' The flag is reset on every key, so a key rejected earlier cannot block the next one.
        nonNumberEntered = False
        ' KeyPress carries no KeyCode, so the decision is made here and read in txtQty_KeyPress
        ' for the same key. Only top-row digits, numpad digits, Backspace, the numpad decimal
        ' key and the main-keyboard period get through.
        If (e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9) AndAlso (e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9) Then
            If e.KeyCode <> Keys.Back Then
                ' A shifted period key is rejected while an unshifted period or the numpad decimal
                ' gets through; Enter and the function keys also set the flag, and KeyPress then
                ' swallows the carriage return that Enter produces.
                If e.KeyCode <> Keys.Decimal AndAlso (e.KeyCode <> Keys.OemPeriod OrElse e.Shift) Then
                    nonNumberEntered = True
                End If
            End If
        End If

        If e.KeyCode = Keys.Enter Then

            ' The rate is copied into txtPTD before cmdOk_Click runs, so the line being posted
            ' carries the current rate.
            txtPTD.Text = txtRate.Text
            cmdOk_Click(Me, e)

            ' Clearing the flag after posting keeps a batch picked with F8 from carrying over to
            ' the next line.
            FlagAutoBatch = False

        ElseIf e.KeyCode = Keys.F8 Then

            ' Set when the batch grid is opened with F8 and stays True until Enter posts the line.
            FlagAutoBatch = True

            fillgridBatch()
            ' While the batch grid is open, Esc triggers cmdVisible instead of the form's usual
            ' cancel button.
            Me.CancelButton = cmdVisible
            gridBatch.Visible = True
            cmdVisible.Visible = True
            gridBatch.Focus()

        End If

        If e.KeyCode = Keys.F9 Then
            ' The last sale rate and both scheme values are copied only when LastRateAutoAccept is
            ' "Y"; otherwise F9 only returns focus to quantity.
            If LastRateAutoAccept = "Y" Then
                txtRate.Text = txtLSRate.Text
                txtScheme1.Text = txtLSScheme1.Text
                txtScheme2.Text = txtLSScheme2.Text
                GroupLastSale.Visible = False
                txtQty.Focus()
            Else
                txtQty.Focus()
            End If
        End If
        ' F3 and F4 set up the same panel, with the last-sale group hidden, the rate grid shown
        ' and Esc bound to cmdExitPrint; they differ only in which fill method loads the grid.
        If e.KeyCode = Keys.F3 Then
            GroupLastSale.Visible = False
            gridLastRate.Visible = True
            Me.CancelButton = cmdExitPrint
            cmdExitPrint.Visible = True
            fillLastPurchase()

        ElseIf e.KeyCode = Keys.F4 Then
            GroupLastSale.Visible = False
            gridLastRate.Visible = True
            Me.CancelButton = cmdExitPrint
            cmdExitPrint.Visible = True
            fillLastPurchaseAll()

        End If
        If e.KeyCode = Keys.Up Then
            txtRate.Focus()
        ElseIf e.KeyCode = Keys.Home Then
            cboProductName.Focus()
        ElseIf e.KeyCode = Keys.End Then
            txtDisc.Focus()
        End If

    End Sub

    ''' <summary>
    ''' Runs after txtQty_KeyDown for the same key and relies on the flag that handler just set.
    ''' </summary>
    Private Sub txtQty_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

        If nonNumberEntered = True Then
            ' Stop the character from being entered into the control.
            e.Handled = True

        End If
    End Sub

    ''' <summary>
    ''' Uses the same digit, Backspace and decimal filter as the quantity box, but Enter here only
    ''' moves on to the discount box and does not post the line.
    ''' </summary>
    Private Sub txtRate_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

        nonNumberEntered = False
        If (e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9) AndAlso (e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9) Then
            If e.KeyCode <> Keys.Back Then
                If e.KeyCode <> Keys.Decimal AndAlso (e.KeyCode <> Keys.OemPeriod OrElse e.Shift) Then
                    nonNumberEntered = True
                End If
            End If
        End If

        ' Both branches move to the quantity box, so F9 in the rate box does the same thing
        ' whatever LastRateAutoAccept holds.
        If e.KeyCode = Keys.F9 Then
            If LastRateAutoAccept = "Y" Then
                txtQty.Focus()
            Else
                txtQty.Focus()
            End If
        End If
        If e.KeyCode = Keys.Home Then
            cboProductName.Focus()
        ElseIf e.KeyCode = Keys.Enter Then
            txtDisc.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Shares nonNumberEntered with the quantity handlers, which is sound because every KeyDown
    ''' resets it first.
    ''' </summary>
    Private Sub txtRate_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

        If nonNumberEntered = True Then
            ' Stop the character from being entered into the control.
            e.Handled = True
        End If
    End Sub


    ''' <summary>
    ''' Puts the payable amount in words into InWords. Val gives a Double that is rounded into a
    ''' Long, so paise are not spelled out: "150.75" becomes 151.
    ''' </summary>
    Public Sub NumToWord()

        Dim MyNumber As Long
        MyNumber = Val(txtPaybleAmount.Text)

        ' Exact hundreds from 100 to 900 get fixed phrases, and every other amount goes through
        ' NUMBERTOWORD.
        If MyNumber = 100 Then

            InWords = "RS.ONE HUNDRED ONLY"

        ElseIf MyNumber = 200 Then

            InWords = "RS. TWO HUNDRED ONLY"

        ElseIf MyNumber = 300 Then

            InWords = "RS. THREE HUNDRED ONLY"

        ElseIf MyNumber = 400 Then

            InWords = "RS. FOUR HUNDRED ONLY"

        ElseIf MyNumber = 500 Then

            InWords = "RS. FIVE HUNDRED ONLY"

        ElseIf MyNumber = 600 Then

            InWords = "RS. SIX HUNDRED ONLY"

        ElseIf MyNumber = 700 Then

            InWords = "RS. SEVEN HUNDRED ONLY"

        ElseIf MyNumber = 800 Then

            InWords = "RS. EIGHT HUNDRED ONLY"

        ElseIf MyNumber = 900 Then

            InWords = "RS. NINE HUNDRED ONLY"

        Else

            ' For 1250, NUMBERTOWORD returns " ONE  THOUSAND  TWO  HUNDRED AND  FIFTY ", and this
            ' line wraps it with the text on both sides.
            InWords = "RUPEES " & NUMBERTOWORD(MyNumber) & "RUPEES ONLY."

        End If

    End Sub


    ''' <summary>
    ''' Spells a number in three steps: the thousands count, then the hundreds digit, then the last
    ''' two digits. STRONES is zero-based, so the word for n is STRONES(n - 1), while STRTEN is
    ''' indexed by the tens digit itself, and its slot 0 is never set, so a zero tens digit adds
    ''' nothing.
    ''' </summary>
    Function NUMBERTOWORD(ByVal STRNUM1 As Long) As String
        Dim TEMPSTR1, TEMPSTR2 As Double
        Dim STRONES(20), STRTEN(10), STRFINAL As String
        Dim NUM2 As Double


        STRONES(0) = " ONE "
        STRONES(1) = " TWO "
        STRONES(2) = " THREE "
        STRONES(3) = " FOUR "
        STRONES(4) = " FIVE "
        STRONES(5) = " SIX "
        STRONES(6) = " SEVEN "
        STRONES(7) = " EIGHT "
        STRONES(8) = " NINE "
        STRONES(9) = " TEN "
        STRONES(10) = " ELEVEN "
        STRONES(11) = " TWELVE "
        STRONES(12) = " THIRTEEN "
        STRONES(13) = " FOURTEEN "
        STRONES(14) = " FIFTEEN "
        STRONES(15) = " SIXTEEN "
        STRONES(16) = " SEVENTEEN "
        STRONES(17) = " EIGHTEEN "
        STRONES(18) = " NINETEEN "
        STRONES(19) = " TWENTY "
        STRTEN(1) = " TEN "
        STRTEN(2) = " TWENTY "
        STRTEN(3) = " THIRTY "
        STRTEN(4) = " FORTY "
        STRTEN(5) = " FIFTY "
        STRTEN(6) = " SIXTY "
        STRTEN(7) = " SEVENTY "
        STRTEN(8) = " EIGHTY "
        STRTEN(9) = " NINETY "

        TEMPSTR1 = STRNUM1


        ' Numbers of one to three characters skip the thousands step, and the whole value goes on
        ' to the hundreds step.
        If Len(CStr(STRNUM1)) >= 1 And Len(CStr(STRNUM1)) <= 3 Then
            TEMPSTR2 = TEMPSTR1
        Else

            TEMPSTR2 = Int(TEMPSTR1 / 1000)

            If TEMPSTR2 = 0 Then
                TEMPSTR2 = Int(TEMPSTR1 / 100)
            End If
            ' Thousand counts up to 20 are looked up directly; larger ones are split into tens and
            ' ones. For 45300 the count is 45, giving " FORTY " and " FIVE ", then " THOUSAND ".
            If TEMPSTR2 < 21 Then
                STRFINAL = STRONES(TEMPSTR2 - 1)
            Else
                NUM2 = Int(TEMPSTR2 / 10) Mod 10
                STRFINAL = STRTEN(NUM2)
                TEMPSTR2 = TEMPSTR2 Mod 10
                If TEMPSTR2 <> 0 Then
                    STRFINAL = STRFINAL + STRONES(TEMPSTR2 - 1)
                End If
            End If
            STRFINAL = STRFINAL + " THOUSAND "
            ' Only the remainder below 1000 is carried on to the hundreds step: 45300 leaves 300.
            TEMPSTR2 = TEMPSTR1 Mod 1000
        End If

        TEMPSTR2 = Int(TEMPSTR2 / 100)

        If TEMPSTR2 <> 0 Then
            STRFINAL = STRFINAL + STRONES(TEMPSTR2 - 1) + " HUNDRED "
            ' "AND" is added only when the last two digits are not zero: 300 gives "THREE
            ' HUNDRED", and 305 gives "THREE HUNDRED AND FIVE".
            If TEMPSTR1 Mod 100 <> 0 Then STRFINAL = STRFINAL + "AND "
        End If

        TEMPSTR2 = TEMPSTR1 Mod 100
        ' Last two digits from 1 to 20 come from STRONES. Zero falls to the Else branch, where
        ' STRTEN(0) adds nothing.
        If TEMPSTR2 < 21 And TEMPSTR2 <> 0 Then

            STRFINAL = Trim(STRFINAL) + STRONES(TEMPSTR2 - 1)
        Else
            ' For 47, the tens digit 4 gives " FORTY " and the ones digit 7 gives " SEVEN ".
            NUM2 = Int(TEMPSTR2 / 10)
            STRFINAL = STRFINAL + STRTEN(NUM2)
            TEMPSTR2 = TEMPSTR2 Mod 10
            If TEMPSTR2 <> 0 Then
                STRFINAL = STRFINAL + STRONES(TEMPSTR2 - 1)
            End If
        End If
        NUMBERTOWORD = STRFINAL
    End Function

    ''' <summary>
    ''' MoveNext must run first, because fillgrid and loadindividualSubmit both read the purchase
    ''' number it leaves in txtPurNo.
    ''' </summary>
    Private Sub cmdNext_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdNext.Click
        MoveNext()
        fillgrid()
        loadindividualSubmit("select * from tblPurchaseMaster  where PurNo = '" & Replace(txtPurNo.Text, "'", "''") & "'  ")
        txtFormat()
    End Sub
    ''' <summary>
    ''' Reads the highest PurNo for the current DetailsFromPurchase type. If txtPurNo already equals
    ''' it, nothing changes; otherwise the number part is raised by one and the one-letter prefix is
    ''' kept. When txtPurNo is empty, the starting number for the type goes only into var, and the
    ''' text returned stays empty.
    ''' </summary>
    Private Function MoveNext() As String
        Dim conn2 As New OleDb.OleDbConnection
        strQuery = "Select max(PurNo) from tblPurchaseMaster where DetailsFrom= '" & DetailsFromPurchase & "' "
        Dim NewDS As New DataSet

        Dim cmdCounter As New OleDb.OleDbCommand(strQuery, conSoft)
        Dim DtaDept As New OleDb.OleDbDataAdapter(cmdCounter)
        DtaDept.Fill(NewDS)
        Dim Temp1 As String
        Temp1 = IIf(IsDBNull(cmdCounter.ExecuteScalar), "", cmdCounter.ExecuteScalar)
        Dim Length, Length1, Length2, Length3 As Integer
        Dim Count As String
        Dim Text, Substitute As String

        ' This is a string comparison against the maximum, so stepping stops once the last number
        ' for the type is reached.
        If Temp1 <> txtPurNo.Text Then

            Length = Temp1.Length
            Count = txtPurNo.Text
            If Count = "" Then

                If DetailsFromPurchase = "Invoice" Then
                    var = "I00001"
                ElseIf DetailsFromPurchase = "Purchase" Then
                    var = "P00001"

                ElseIf DetailsFromPurchase = "Challan" Then
                    var = "C00001"

                ElseIf DetailsFromPurchase = "Net Purchase" Then
                    var = "N00001"

                ElseIf DetailsFromPurchase = "Pack Slip" Then
                    var = "S00001"

                End If

            Else

                ' "P00041" splits into prefix "P" and "00041". Adding 1 gives 42, which is
                ' formatted back to "P00042".
                Text = Mid(Count, 1, 1)
                Count = Mid(Count, 2, Count.Length)
                var = Count + 1
                var = Format(CInt(var), "00000")
                var = Text & var
                txtPurNo.Text = var
            End If
        End If
        DtaDept.Dispose()
        NewDS.Dispose()
        cmdCounter.Dispose()

        Return txtPurNo.Text

    End Function
    ''' <summary>
    ''' The same reload order as cmdNext_Click, with MovePrevious setting txtPurNo first.
    ''' </summary>
    Private Sub cmdPrev_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdPrev.Click
        MovePrevious()
        fillgrid()
        loadindividualSubmit("select * from tblPurchaseMaster  where PurNo = '" & Replace(txtPurNo.Text, "'", "''") & "'  ")
        txtFormat()
    End Sub
    ''' <summary>
    ''' Mirrors MoveNext, using the lowest PurNo for the type as the stopping point and taking one
    ''' away: "P00042" becomes "P00041".
    ''' </summary>
    Private Function MovePrevious() As String
        Dim conn2 As New OleDb.OleDbConnection
        strQuery = "Select min(PurNo) from tblPurchaseMaster where DetailsFrom= '" & DetailsFromPurchase & "' "
        Dim NewDS As New DataSet

        Dim cmdCounter As New OleDb.OleDbCommand(strQuery, conSoft)
        Dim DtaDept As New OleDb.OleDbDataAdapter(cmdCounter)
        DtaDept.Fill(NewDS)
        Dim Temp1 As String
        Temp1 = IIf(IsDBNull(cmdCounter.ExecuteScalar), "", cmdCounter.ExecuteScalar)
        Dim Length, Length1, Length2, Length3 As Integer
        Dim Count As String
        Dim Text, Substitute As String

        If Temp1 <> txtPurNo.Text Then

            Length = Temp1.Length
            Count = txtPurNo.Text
            If Count = "" Then

                If DetailsFromPurchase = "Invoice" Then
                    var = "I00001"
                ElseIf DetailsFromPurchase = "Purchase" Then
                    var = "P00001"

                ElseIf DetailsFromPurchase = "Challan" Then
                    var = "C00001"

                ElseIf DetailsFromPurchase = "Net Purchase" Then
                    var = "N00001"

                ElseIf DetailsFromPurchase = "Pack Slip" Then
                    var = "S00001"

                End If

            Else

                Text = Mid(Count, 1, 1)
                Count = Mid(Count, 2, Count.Length)
                var = Count - 1
                var = Format(CInt(var), "00000")
                var = Text & var
                txtPurNo.Text = var
            End If
        End If
        DtaDept.Dispose()
        NewDS.Dispose()
        cmdCounter.Dispose()

        Return txtPurNo.Text
    End Function

    ''' <summary>
    ''' Loads every purchase master row, ordered by number, into the register grid and stores the
    ''' table in the shared mytable. The six widths follow the order of the selected columns.
    ''' </summary>
    Private Sub fillRegister()
        Try
            strQuery = "select PurNo,Dated ,InvMode,AccountName ,TotalProfit, PaybleAmount from tblPurchaseMaster order by PurNo "
            mytable = getSQLResult(strQuery, False)
            gridRegister.DataSource = mytable
            Dim col(5) As Integer
            col(0) = 50
            col(1) = 80
            col(2) = 80
            col(3) = 200
            col(4) = 85
            col(5) = 105
            SetGridColWidth(mytable, gridRegister, col, "Ralridex")
            gridRegister.ReadOnly = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub fillTodayRegister()
        Try

            ' The date is written as MM/dd/yyyy with the invariant culture inside # delimiters, so
            ' the literal reads the same whatever the machine's regional settings are.
            strQuery = "select PurNo,Dated,DueDate ,InvMode,AccountName ,ProfitAmount, PaybleAmount from tblPurchaseMaster where Dated = # " & DtpDate.Value.Date.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & " #  order by PurNo "
            mytable = getSQLResult(strQuery, False)
            gridRegister.DataSource = mytable
            ' Column widths are applied only when the day has rows; the seven widths match the
            ' seven selected columns.
            If mytable.Rows.Count > 0 Then
                Dim col(6) As Integer
                col(0) = 50
                col(1) = 80
                col(2) = 80
                col(3) = 80
                col(4) = 200
                col(5) = 85
                col(6) = 105
                SetGridColWidth(mytable, gridRegister, col, "Ralridex")
                gridRegister.ReadOnly = True
            End If


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Runs the given query and puts the PurNo of the first row returned into txtSearch; an empty
    ''' result leaves txtSearch unchanged.
    ''' </summary>
    Private Sub loadindividualRegister(ByVal strsql As String)
        Try
            Dim MyDataSet As New DataSet
            Dim DAParts As OleDb.OleDbDataAdapter
            Dim MyRow As DataRow
            MyDataSet.Clear()

            DAParts = New OleDb.OleDbDataAdapter(strsql, conSoft)
            DAParts.Fill(MyDataSet, "tblPurchaseMaster")
            If MyDataSet.Tables("tblPurchaseMaster").Rows.Count > 0 Then
                MyRow = MyDataSet.Tables("tblPurchaseMaster").Rows(0)
                txtSearch.Text = MyRow("PurNo").ToString()
                DAParts.Dispose()
                MyDataSet.Dispose()
            End If
        Catch
            MsgBox(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Takes the purchase number from column 0 of the current row, which is PurNo given the column
    ''' order fillRegister selects, and stores the row index in rowcounter.
    ''' </summary>
    Private Sub GridClickRegister()
        If gridRegister.VisibleRowCount > 0 Then

            Dim R As Integer = gridRegister.CurrentRowIndex

            rowcounter = R
            strQuery = "select * from tblPurchaseMaster where PurNo  ='" & Replace(Convert.ToString(gridRegister.Item(R, 0)), "'", "''") & "' order by PurNo"

            loadindividualRegister(strQuery)

        End If
    End Sub
    Private Sub GridRegister_Click(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub
    ''' <summary>
    ''' Moving the current cell, by keyboard or mouse, is what drives the register lookup.
    ''' </summary>
    Private Sub GridRegister_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        GridClickRegister()

    End Sub
    ''' <summary>
    ''' Hides the register grid together with its group box and the payable, paid and balance links.
    ''' </summary>
    Private Sub CmdClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        gridRegister.Visible = False
        GroupBox6.Visible = False
        LnkPaybleAmount.Visible = False
        LnkPaidAmount.Visible = False
        LnkBalance.Visible = False

    End Sub
    ''' <summary>
    ''' fillRegister replaces mytable, so the row count checked here is the register's own;
    ''' selecting the current row highlights it.
    ''' </summary>
    Private Sub LnkLblRegister_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        fillRegister()
        If mytable.Rows.Count > 0 Then
            gridRegister.Select(gridRegister.CurrentRowIndex)
        End If
        gridRegister.Visible = True
        cmdClose.Visible = True
        cmdPrintRegister.Visible = True
    End Sub
    ''' <summary>
    ''' Every time the box gets focus it is set back to CREDIT and opened, so an earlier choice is
    ''' overwritten.
    ''' </summary>
    Private Sub cboMode_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboMode.GotFocus
        cboMode.Text = "CREDIT"
        cboMode.DroppedDown = True
    End Sub

    Private Sub cboMode_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboMode.KeyDown
        If e.KeyCode = Keys.Enter Then
            cboProductName.Focus()
        ElseIf e.KeyCode = Keys.Left Then
            cboAccountName.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Opens the transfer panel with invoice mode, today's date and CREDIT mode, and also resets
    ''' the main invoice date to today.
    ''' </summary>
    Private Sub cmdTransfer_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdTransfer.Click
        GroupTransfer.Visible = True
        rdoInvoice.Checked = True
        dtpTransferDate.Value = Today
        DtpDate.Value = Today
        lblTransferMsg.Text = ""
        cboTransferMode.Text = "CREDIT"

    End Sub
    Private Sub DeleteDues()
        Try

            ' Removes only the dues rows recorded as coming from 'Purchase' for the current
            ' purchase number.
            strQuery = "delete from tblDuesMaster where DetailsFrom='Purchase'  and InvoiceNo='" & Replace(txtPurNo.Text, "'", "''") & "' "
            getSQLResult(strQuery, False)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub txtQty_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The quantity plus the current stock figure is captured as the box gains focus, before
        ' any new typing changes it.
        DuplicateQty = Val(txtQty.Text) + Val(txtCurrQty.Text)
        txtQty.Focus()
        GroupLastSale.Visible = True
        GroupLastSale.BringToFront()
        SearchLastRate()

    End Sub

    Private Sub txtRate_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        GroupLastSale.Visible = True
        GroupLastSale.BringToFront()
        SearchLastRate()

    End Sub
    ''' <summary>
    ''' After the account lookup, the due date becomes the invoice date plus CreditDays, or plus 30
    ''' days when CreditDays is empty: with 15 credit days, it falls 15 days after DtpDate.
    ''' </summary>
    Private Sub cboAccountName_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboAccountName.LostFocus

        strQuery = "select * from tblAccountMaster where AccountName= '" & Replace(cboAccountName.Text, "'", "''") & "'  "
        loadindividualAccountName(strQuery)
        Dim FillDueDate As Integer
        If CreditDays <> "" Then
            FillDueDate = CreditDays
            dtpDueDate.Value = DateAdd(DateInterval.Day, FillDueDate, DtpDate.Value)
        Else
            FillDueDate = "30"
            dtpDueDate.Value = DateAdd(DateInterval.Day, FillDueDate, DtpDate.Value)
        End If


        ' The name is changed to proper case only after the lookup, so the query uses the text as
        ' typed.
        cboAccountName.Text = StrConv(cboAccountName.Text, VbStrConv.ProperCase, 3)
        CurrentBalance()
    End Sub
    ''' <summary>
    ''' Returns the value in txtCurrQty minus the total purchased quantity of the product: 100 with
    ''' detail rows of 30 and 20 gives 50. It overwrites the shared mytable, and after an exception
    ''' it shows the message and returns 0.
    ''' </summary>
    Private Function CurrentQtyStock(ByVal prodid As String) As Integer
        Dim CurrentQty_stock As Integer
        Try
            strQuery = "select OpeningQty from tblProductMaster where ProductId ='" & Replace(prodid, "'", "''") & "' "
            loadindividualOpeningQty(strQuery)

            strQuery1 = "select Qty from tblPurchaseDetails where ProductId ='" & Replace(prodid, "'", "''") & "'"
            mytable = getSQLResult(strQuery1, False)
            Dim OpeningQty, TotalQty As Decimal
            Dim SumQty As Integer
            OpeningQty = 0
            Dim tot As Decimal
            For tot = 0 To mytable.Rows.Count - 1

                ' CInt rounds each Qty before adding it, so fractional quantities are counted as
                ' whole numbers.
                OpeningQty = OpeningQty + CInt(mytable.Rows(tot).Item("Qty").ToString)
            Next
            SumQty = CInt(OpeningQty)

            CurrentQty_stock = Val(txtCurrQty.Text) - Val(SumQty)

            Return CurrentQty_stock

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Function
    Private Sub btnStock_Click(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub
    Private Sub gridDetails_Navigate(ByVal sender As Object, ByVal ne As System.Windows.Forms.NavigateEventArgs)
    End Sub
    ''' <summary>
    ''' Finds the purchase detail row with the highest Id for the account, takes its PurNo and
    ''' reloads that purchase in the same order as the navigation buttons.
    ''' </summary>
    Private Sub cmdLastInv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        strQuery = "Select max(Id) from tblPurchaseDetails where AccountNo= '" & Replace(txtAccountNo.Text, "'", "''") & "'  "
        Dim NewDS As New DataSet

        Dim cmdCounter As New OleDb.OleDbCommand(strQuery, conSoft)
        Dim DtaDept As New OleDb.OleDbDataAdapter(cmdCounter)
        DtaDept.Fill(NewDS)

        LastPurNo = IIf(IsDBNull(cmdCounter.ExecuteScalar), "", cmdCounter.ExecuteScalar)

        If LastPurNo <> "" Then
            ' The Id is numeric, so it goes into the query without quotes.
            strQuery = "Select PurNo from tblPurchaseDetails where Id=" & LastPurNo & "  "
            Dim NewDS1 As New DataSet

            Dim cmdCounter1 As New OleDb.OleDbCommand(strQuery, conSoft)
            Dim DtaDept1 As New OleDb.OleDbDataAdapter(cmdCounter1)
            DtaDept1.Fill(NewDS1)

            txtPurNo.Text = IIf(IsDBNull(cmdCounter1.ExecuteScalar), "", cmdCounter1.ExecuteScalar)
            fillgrid()
            loadindividualSubmit("select * from tblPurchaseMaster  where  PurNo = '" & Replace(txtPurNo.Text, "'", "''") & "'  ")
            txtFormat()
        Else
            MsgBox("Last Inv not found of this Account")
        End If

        DtaDept.Dispose()
        NewDS.Dispose()
        cmdCounter.Dispose()
        cmdLastInv.Focus()

    End Sub
    '********************IMP PROCEDURE TO SHOW OUTSTANDING BILL WISE*****************

    Private Sub cmdOutstanding_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Every row of tblLedger is deleted, for all accounts, before fillLedger is called.
        strQuery1 = "delete from tblLedger "
        getSQLResult(strQuery1, False)
        fillLedger()

    End Sub


End Class
