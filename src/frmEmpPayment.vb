Imports System.Data.Oledb
Imports Microsoft.VisualBasic.DateAndTime

Public Class frmEmpPayment
    Dim rowcounter As Integer
    Dim var As String
    Dim ContactNo As String
    Dim dbSqlCommand As OleDbCommand
    Dim flagInsert As Boolean = False
    Dim FullPaid As String
    Dim DuplicateValue As Decimal
    Dim flagDate As Boolean = False
    Dim FlagFill As Boolean = False
    Dim Id As String
    Dim nonNumberEntered As Boolean = False
    Dim GroupId As String
    Dim DebitAmt As String
    Dim CreditAmt As String
    Dim Mode As String
    Dim Amt As String

#Region "form Events"
    ''' <summary>
    ''' Loading calls MaxCode to put the highest existing CashId into txtCashId and then loads that
    ''' row, so the form opens on the latest payment; on an empty table the id stays blank and no
    ''' row is loaded. Submit stays disabled until New or Update is pressed.
    ''' </summary>
    Private Sub frmEmpPayment_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MaxCode()
        If txtCashId.Text <> "" Then
            loadindividual("select * from tblEmpPayment where CashId=" & txtCashId.Text & "")
        End If
        cmdSubmit.Enabled = False
        flagInsert = False
        gridView.Visible = False
        cmdClose.Visible = False
        cmdPrint.Visible = False
        GroupBox2.Visible = False
        lblMsg.Text = ""
        lblBalanceAmt.Text = ""
    End Sub
#End Region

#Region " Common Function "
    ''' <summary>
    ''' Returns the next CashId as text: the current maximum plus one, or "1" when the table is
    ''' empty and MAX returns DBNull. For example, a maximum of 41 gives "42", because VB adds a
    ''' numeric-looking string and a number as numbers. The id is only shown here; nothing is
    ''' written until Submit.
    ''' </summary>
    Private Function AutoCode() As String
        Dim CmdLedgerCode As OleDbCommand
        Dim DtaLedgerCode As OleDbDataAdapter
        Dim dstLedgerCode As DataSet
        strQuery = "Select max(CashId) from tblEmpPayment "
        dstLedgerCode = New DataSet
        CmdLedgerCode = New OleDbCommand(strQuery, conSoft)
        DtaLedgerCode = New OleDbDataAdapter(CmdLedgerCode)
        DtaLedgerCode.Fill(dstLedgerCode)
        ' IIf evaluates both of its arguments, so the scalar query runs once for the DBNull test
        ' and again for the value.
        var = IIf(IsDBNull(CmdLedgerCode.ExecuteScalar), "", CmdLedgerCode.ExecuteScalar)
        If var = "" Then
            var = "1"
        Else
            var = var + 1
        End If
        DtaLedgerCode.Dispose()
        dstLedgerCode.Dispose()
        CmdLedgerCode.Dispose()
        Return var
    End Function
    ''' <summary>
    ''' Sends a text message about the received amount by an HTTP GET request to the SMS gateway. It
    ''' is sent only when a network is available and the ContactNo set by loadAccountNo is exactly
    ''' 10 characters long. Otherwise nothing happens, or the user sees a no-internet message. The
    ''' gateway's reply is read and then discarded.
    ''' </summary>
    Private Sub SMS()
        Dim URL As String
        Using Client As New Net.WebClient
        If My.Computer.Network.IsAvailable = True Then
            If ContactNo.Length = 10 Then
                Dim Msg As String = "Dear " & cboAcName.Text & ", you are received of Rs." & txtDr.Text & " from Greenfield Academy, Riverton"
                ' Each query value is escaped with Uri.EscapeDataString. Spaces, ampersands or
                ' quotes in the employee name or the message then cannot break the query string.
                URL = "http://203.0.113.10/blank/sms/user/urlsmstemp.php?username=" & Uri.EscapeDataString(SMSUsername) & "&pass=" & Uri.EscapeDataString(SMSPassword) & "&senderid=" & Uri.EscapeDataString(SenderID) & "&message=" & Uri.EscapeDataString(Msg) & "&dest_mobileno=" & Uri.EscapeDataString(ContactNo) & "&response=Y"
                Using responsesms__1 As System.IO.Stream = Client.OpenRead(URL)
                Using readsms__2 As New System.IO.StreamReader(responsesms__1)
                Dim data__3 As String = readsms__2.ReadToEnd()

                responsesms__1.Close()
                readsms__2.Close()
                End Using
                End Using
                lblMsg.Text = "Message send successfully"
            End If
        Else
            MsgBox("Internet is not connected.")
        End If
        End Using

    End Sub
    ''' <summary>
    ''' Unlike AutoCode, this puts the current highest CashId itself into txtCashId, or an empty
    ''' string when there are no rows. Load and delete use it to move to the last record.
    ''' </summary>
    Private Function MaxCode() As String
        Dim CmdLedgerCode As OleDbCommand
        Dim DtaLedgerCode As OleDbDataAdapter
        Dim dstLedgerCode As DataSet
        strQuery = "Select max(CashId) from tblEmpPayment "
        dstLedgerCode = New DataSet
        CmdLedgerCode = New OleDbCommand(strQuery, conSoft)
        DtaLedgerCode = New OleDbDataAdapter(CmdLedgerCode)
        DtaLedgerCode.Fill(dstLedgerCode)
        txtCashId.Text = IIf(IsDBNull(CmdLedgerCode.ExecuteScalar), "", CmdLedgerCode.ExecuteScalar)
        DtaLedgerCode.Dispose()
        dstLedgerCode.Dispose()
        CmdLedgerCode.Dispose()
        Return txtCashId.Text
    End Function
    ''' <summary>
    ''' Saves the form as one tblEmpPayment row. When flagInsert is True it inserts a row under the
    ''' id from AutoCode; otherwise it updates the row whose CashId is in txtCashId. Blank amounts
    ''' become "0.00" first. The both-zero check compares text, so only the exact string "0.00"
    ''' counts as no amount. For example, Dr "0" with a blank Cr passes.
    ''' </summary>
    Private Sub Submit()
        Try
            If txtCr.Text = "" Then
                txtCr.Text = "0.00"
            End If
            If txtDr.Text = "" Then
                txtDr.Text = "0.00"
            End If
            If txtCr.Text = "0.00" And txtDr.Text = "0.00" Then
                MsgBox("Please enter Amount")
                txtDr.Focus()
                Exit Sub
            End If
            If flagInsert = True Then
                ' Dr is written unquoted through Val, which keeps only the leading number ("12abc"
                ' becomes 12). Cr is written as a quoted string, with single quotes doubled.
                strQuery = "insert into tblEmpPayment(CashId,Date1,Groupp,AcNo,AcName,Dr,Cr) values(" & txtCashId.Text & ",'" & dtpDated.Text & "','" & Replace(txtGroup.Text, "'", "''") & "','" & Replace(txtAcNo.Text, "'", "''") & "','" & Replace(cboAcName.Text, "'", "''") & "'," & Val(txtDr.Text) & ",'" & Replace(txtCr.Text, "'", "''") & "')"
            ElseIf flagInsert = False Then
                strQuery = "update tblEmpPayment set Date1='" & dtpDated.Text & "',Groupp='" & Replace(txtGroup.Text, "'", "''") & "',AcNo='" & Replace(txtAcNo.Text, "'", "''") & "',AcName='" & Replace(cboAcName.Text, "'", "''") & "',Dr=" & Val(txtDr.Text) & ",Cr='" & Replace(txtCr.Text, "'", "''") & "' where CashId=" & txtCashId.Text & "  "
            Else
                MsgBox("Invalid Update")
            End If
            getSQLResult(strQuery, False)
            cmdNew.Enabled = True
            cmdUpdate.Enabled = True
            cmdDelete.Enabled = True
            cmdExit.Enabled = True
            cmdGrid.Enabled = True
            cmdSubmit.Enabled = False

            gridView.Visible = False
            cmdClose.Visible = False
            ' Only new records trigger the SMS; updates just report success.
            If flagInsert = True Then
                SMS()
                lblMsg.Text = "Save Successfully."
                cmdNew.Focus()
            Else
                lblMsg.Text = "Update Successfully."
                cmdUpdate.Focus()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Loads the record under the grid's current row, using its first column, the Id alias of
    ''' CashId. flagInsert is set to False so that a following Submit updates that row. The check on
    ''' VisibleRowCount skips empty grids.
    ''' </summary>
    Private Sub GridClick()
        If gridView.VisibleRowCount > 0 Then
            Dim i As Integer = gridView.CurrentRowIndex
            rowcounter = i
            strQuery = "select * from tblEmpPayment where CashId =" & gridView.Item(i, 0) & " "
            loadindividual(strQuery)
            flagInsert = False
        End If
    End Sub
    ''' <summary>
    ''' Shows the running balance of the selected account. All Dr values and all Cr values for its
    ''' AcNo are summed separately, and the balance is Dr minus Cr with two decimals. A negative
    ''' result loses its minus sign and gets " Cr". Zero or positive gets " Dr". For example, Dr 500
    ''' and Cr 800 give "-300.00", shown as "300.00 Cr"; Dr 5000 and Cr 1200 show "3800.00 Dr".
    ''' </summary>
    Private Sub CurrBal()
        Dim j, Totaldebit As Decimal
        Dim MyDr As String
        Dim MyCr As String
        Dim MySign As String
        Dim str As String
        lblBalanceAmt.Text = ""
        mytable = getSQLResult("select Dr from tblEmpPayment  where AcNo='" & Replace(txtAcNo.Text, "'", "''") & "' ", False)
        Totaldebit = 0
        For j = 0 To mytable.Rows.Count - 1
            Totaldebit = Totaldebit + CDec(mytable.Rows(j).Item("Dr").ToString)
        Next
        MyDr = Totaldebit

        mytable = getSQLResult("select Cr from tblEmpPayment  where AcNo='" & Replace(txtAcNo.Text, "'", "''") & "' ", False)
        Totaldebit = 0
        For j = 0 To mytable.Rows.Count - 1
            Totaldebit = Totaldebit + CDec(mytable.Rows(j).Item("Cr").ToString)
        Next
        MyCr = Totaldebit

        lblBalanceAmt.Text = Val(MyDr) - Val(MyCr)
        lblBalanceAmt.Text = Format(CDec(lblBalanceAmt.Text), "0.00")
        ' Checks the first character of the formatted text to find a negative balance.
        MySign = Mid(lblBalanceAmt.Text, 1, 1)
        If MySign = "-" Then
            str = lblBalanceAmt.Text
            lblBalanceAmt.Text = Mid(str, 2, str.Length)
            lblBalanceAmt.Text = lblBalanceAmt.Text & " Cr"
        Else
            lblBalanceAmt.Text = lblBalanceAmt.Text & " Dr"
        End If

    End Sub
    ''' <summary>
    ''' Binds every payment, ordered by CashId, to the grid as read-only. The seven widths match the
    ''' seven selected columns in order.
    ''' </summary>
    Private Sub fillgrid()
        Try
            strQuery = "select CashId as [Id],Date1,Groupp,AcNo,AcName,Dr,Cr from tblEmpPayment order by CashId"
            mytable = getSQLResult(strQuery, False)
            gridView.DataSource = mytable
            Dim width() As Integer = {100, 100, 100, 100, 150, 100, 100}
            SetGridColWidth(mytable, gridView, width, "Ralridex")
            gridView.ReadOnly() = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' After the user confirms, deletes the row shown in txtCashId. It then moves to the highest
    ''' remaining CashId. If no rows remain, the id becomes blank and no row is loaded.
    ''' </summary>
    Private Sub delete()
        Try
            Dim result As DialogResult = MessageBox.Show("Do you want to delete the record ?", "Soft", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If result = DialogResult.No Then
                Exit Sub
            End If
            getSQLResult("Delete * from tblEmpPayment where CashId=" & txtCashId.Text & "  ", False)
            MaxCode()
            If txtCashId.Text <> "" Then
                loadindividual("select * from tblEmpPayment where CashId=" & txtCashId.Text & "")
            End If
            lblMsg.Text = "Delete successfully."
            cmdDelete.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Fills the entry controls from the first row that strsql returns. With no row it blanks the
    ''' text fields but leaves the date picker unchanged. Errors are shown to the user rather than
    ''' thrown.
    ''' </summary>
    Private Sub loadindividual(ByVal strsql As String)
        Try
            Dim dat As OleDbDataAdapter
            Dim dr As DataRow
            Dim dssd As DataSet
            dssd = New DataSet
            dssd.Clear()
            dat = New OleDbDataAdapter(strsql, conSoft)
            dat.Fill(dssd, "tblEmpPayment")
            If dssd.Tables("tblEmpPayment").Rows.Count > 0 Then
                dr = dssd.Tables("tblEmpPayment").Rows(0)
                txtCashId.Text = dr("CashId").ToString
                dtpDated.Text = dr("Date1").ToString
                txtGroup.Text = dr("Groupp").ToString
                txtAcNo.Text = dr("AcNo").ToString
                cboAcName.Text = dr("AcName").ToString
                txtDr.Text = dr("Dr").ToString
                txtCr.Text = dr("Cr").ToString
                dat.Dispose()
                dssd.Dispose()
            Else
                txtCashId.Text = ""
                txtGroup.Text = ""
                txtAcNo.Text = ""
                cboAcName.Text = ""
                txtDr.Text = ""
                txtCr.Text = ""
            End If
        Catch
            MsgBox(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Looks up the employee chosen by name. It copies the Id into txtAcNo, the group and basic pay
    ''' into their boxes, and the mobile number into ContactNo for SMS. With no match these are
    ''' cleared, and the empty txtAcNo then makes CmdSubmit_Click refuse to save.
    ''' </summary>
    Private Sub loadAccountNo(ByVal strsql As String)
        Try
            Dim dat As OleDbDataAdapter
            Dim dr As DataRow
            Dim dssd As DataSet
            dssd = New DataSet
            dssd.Clear()
            dat = New OleDbDataAdapter(strsql, conSoft)
            dat.Fill(dssd, "tblEmployee")
            If dssd.Tables("tblEmployee").Rows.Count > 0 Then
                dr = dssd.Tables("tblEmployee").Rows(0)
                txtAcNo.Text = dr("Id").ToString
                txtGroup.Text = dr("Groupp").ToString
                txtBasicSaliry.Text = dr("BasicPay").ToString
                ContactNo = dr("Mobile").ToString
                dat.Dispose()
                dssd.Dispose()
            Else
                txtAcNo.Text = ""
                txtGroup.Text = ""
                txtBasicSaliry.Text = ""
                ContactNo = ""
            End If
        Catch
            MsgBox(Err.Description)
        End Try
    End Sub
#End Region

#Region " Form Buttons Function "
    ''' <summary>
    ''' Starts a new entry. Navigation buttons stay disabled until Submit or cmdOut2 re-enables
    ''' them. flagDate makes the date default to today only on the first New during the form's life;
    ''' later entries keep the last date used.
    ''' </summary>
    Private Sub CmdNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNew.Click
        cmdNew.Enabled = False
        cmdUpdate.Enabled = False
        cmdDelete.Enabled = False
        cmdGrid.Enabled = False
        cmdSubmit.Enabled = True
        txtCashId.Text = AutoCode()
        flagInsert = True
        If flagDate = False Then
            dtpDated.Value = Today
            flagDate = True
        End If

        txtGroup.Text = ""
        txtAcNo.Text = ""
        cboAcName.Text = ""
        txtDr.Text = ""
        txtCr.Text = ""
        lblMsg.Text = ""
        cboAcName.Focus()

    End Sub
    ''' <summary>
    ''' An empty txtAcNo means the typed name matched no employee in loadAccountNo. The balance is
    ''' recalculated after Submit so that it includes the row just saved.
    ''' </summary>
    Private Sub CmdSubmit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSubmit.Click
        If txtAcNo.Text = "" Then
            MsgBox("Please select Name")
            cboAcName.Focus()
        Else
            Submit()
            CurrBal()
        End If
    End Sub
    Private Sub CmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Close()
        Dispose()
    End Sub
    ''' <summary>
    ''' Deletion is allowed only when the MfgNameDelete permission value is "Y".
    ''' </summary>
    Private Sub CmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        If MfgNameDelete = "Y" Then
            delete()
        Else
            MsgBox("Sorry! You have not right for open this product.", MsgBoxStyle.Critical)
        End If
    End Sub
    ''' <summary>
    ''' Update does not reload anything; it makes the currently displayed record editable and sets
    ''' flagInsert to False so that Submit issues an UPDATE. It needs MfgNameUpdate to be "Y".
    ''' </summary>
    Private Sub CmdUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdate.Click
        If MfgNameUpdate = "Y" Then
            flagInsert = False
            cmdNew.Enabled = False
            cmdUpdate.Enabled = False
            cmdDelete.Enabled = False
            cmdGrid.Enabled = False
            cmdSubmit.Enabled = True

            lblMsg.Text = ""
            dtpDated.Focus()
        Else
            MsgBox("Sorry! You have not right for open this product.", MsgBoxStyle.Critical)
        End If
    End Sub
#End Region

#Region "Grid Events"
    Private Sub cmdGrid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrid.Click
        gridView.Visible = True
        cmdClose.Visible = True
        cmdPrint.Visible = True
        GroupBox2.Visible = True
        lblMsg.Text = ""
        fillgrid()
        gridView.Focus()
    End Sub
    Private Sub gridView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gridView.Click
        GridClick()
    End Sub
    ''' <summary>
    ''' Handling CurrentCellChanged as well as Click means moving through the grid with the keyboard
    ''' also loads each row.
    ''' </summary>
    Private Sub gridView_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles gridView.CurrentCellChanged
        GridClick()
    End Sub
    ''' <summary>
    ''' Hides the grid panel and its buttons again; cboUpdate is disabled while they are hidden.
    ''' </summary>
    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        cboUpdate.Enabled = False
        gridView.Visible = False
        cmdPrint.Visible = False
        cmdClose.Visible = False
        GroupBox2.Visible = False
        cboUpdate.Enabled = True
    End Sub
    ''' <summary>
    ''' Cancels a pending New or Update by restoring the buttons. Field contents and flagInsert are
    ''' left as they are.
    ''' </summary>
    Private Sub cmdOut2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOut2.Click
        If cmdSubmit.Enabled = True Then
            cmdNew.Enabled = True
            cmdUpdate.Enabled = True
            cmdDelete.Enabled = True
            cmdGrid.Enabled = True
            cmdSubmit.Enabled = False
        End If
    End Sub
#End Region

#Region "Combo Events"
    ''' <summary>
    ''' The id list is refilled on each focus, newest first, so it includes records saved since the
    ''' last time, and it drops open at once.
    ''' </summary>
    Private Sub cboUpdate_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboUpdate.GotFocus
        FillCombo(cboUpdate, conSoft, "select CashId from tblEmpPayment  order by CashId desc", "CashId", "")
        cboUpdate.DroppedDown = True
    End Sub
    Private Sub cboUpdate_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboUpdate.SelectedIndexChanged
        ' While the list is being bound, its Text can read "System.Data.DataRowView", so that
        ' value and blanks are skipped. Val turns any non-numeric text into 0.
        If cboUpdate.Text <> "System.Data.DataRowView" And cboUpdate.Text <> "" Then
            loadindividual("Select * from tblEmpPayment where CashId=" & Val(cboUpdate.Text) & " ")
        End If
    End Sub
    Private Sub cboName_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboAcName.GotFocus
        ' Names are offered from tblEmployee, leaving out employees whose group is 'Sundry
        ' Debtor'.
        FillCombo(cboAcName, conSoft, "select Name from tblEmployee where Groupp<>'Sundry Debtor' order by Name ", "Name", "")
        cboAcName.DroppedDown = True
    End Sub
    Private Sub cboAcName_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboAcName.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtDr.Focus()
        End If
        If e.KeyCode = Keys.Left Then
            dtpDated.Focus()
        End If
    End Sub
    ''' <summary>
    ''' LostFocus covers names typed in rather than picked, so txtAcNo and ContactNo match the final
    ''' text before Submit.
    ''' </summary>
    Private Sub cboAcName_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboAcName.LostFocus
        loadAccountNo("Select * from tblEmployee where Name ='" & Replace(cboAcName.Text, "'", "''") & "'")
    End Sub
    ''' <summary>
    ''' Choosing from the list loads the employee and also refreshes the balance for that account.
    ''' </summary>
    Private Sub cboAcName_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboAcName.SelectedIndexChanged
        loadAccountNo("Select * from tblEmployee where Name ='" & Replace(cboAcName.Text, "'", "''") & "'")
        CurrBal()
    End Sub
#End Region

#Region "TextBox Events"
    Private Sub dtpDated_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dtpDated.KeyDown
        If e.KeyCode = Keys.Enter Then
            cboAcName.Focus()
        End If
    End Sub
    ''' <summary>
    ''' KeyDown marks every key except top-row digits (48–57), numeric-pad digits (96–105),
    ''' Backspace and the decimal point. txtCr_KeyPress then suppresses that character. On Enter a
    ''' numeric value is formatted, for example "12.5" to "12.50", and a blank becomes "0.00". Any
    ''' other text stops there without submitting. A valid value submits when Submit is enabled.
    ''' </summary>
    Private Sub txtCr_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCr.KeyDown
        nonNumberEntered = False
        If e.KeyCode < 48 OrElse e.KeyCode > 57 Then
            If e.KeyCode < 96 OrElse e.KeyCode > 105 Then
                If e.KeyCode <> Keys.Back Then
                    If e.KeyCode <> Keys.Decimal AndAlso e.KeyCode <> Keys.OemPeriod Then
                        nonNumberEntered = True
                    End If
                End If
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            If IsNumeric(txtCr.Text) Then
                txtCr.Text = Format(CDec(txtCr.Text), "0.00")
            ElseIf txtCr.Text = "" Then
                txtCr.Text = "0.00"
            Else
                Exit Sub
            End If
            If cmdSubmit.Enabled Then CmdSubmit_Click(Me, e)
        End If
        If e.KeyCode = Keys.Up Then
            txtDr.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Uses the same key filter as txtCr_KeyDown, and nonNumberEntered is shared between the two
    ''' boxes. Enter formats a numeric or blank value and moves to txtCr even when the text is not
    ''' numeric. Up returns to the name box.
    ''' </summary>
    Private Sub txtDr_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtDr.KeyDown
        nonNumberEntered = False
        If e.KeyCode < 48 OrElse e.KeyCode > 57 Then
            If e.KeyCode < 96 OrElse e.KeyCode > 105 Then
                If e.KeyCode <> Keys.Back Then
                    If e.KeyCode <> Keys.Decimal AndAlso e.KeyCode <> Keys.OemPeriod Then
                        nonNumberEntered = True
                    End If
                End If
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            If IsNumeric(txtDr.Text) Then
                txtDr.Text = Format(CDec(txtDr.Text), "0.00")
            ElseIf txtDr.Text = "" Then
                txtDr.Text = "0.00"
            End If
            txtCr.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            cboAcName.Focus()
        End If
    End Sub
    ''' <summary>
    ''' nonNumberEntered was set by the KeyDown of this same keystroke, which fires before KeyPress;
    ''' Handled stops the character from reaching the box.
    ''' </summary>
    Private Sub txtDr_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDr.KeyPress
        If nonNumberEntered = True Then
            e.Handled = True
        End If
    End Sub
    Private Sub txtCr_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCr.KeyPress
        If nonNumberEntered = True Then
            e.Handled = True
        End If
    End Sub
#End Region

End Class
