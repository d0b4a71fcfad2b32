' Records entries keyed by an M.F. or bill number and a CnNo, and marks them as received, in an
' OLE DB table whose name comes from the entry type chosen in cboFrom. cmdNew or cmdUpdate set
' flagInsert and enable cmdSubmit; Submit then runs an INSERT or UPDATE and redraws the grid
' through fillgrid. The shared Where field holds the grid's current filter, and the print path
' reuses it. loadindividual copies the first row of a query into the controls, and grid clicks,
' searches and type changes all use it. The Enter and arrow key handlers move focus along fixed
' chains, and nonNumberEntered carries each KeyDown decision to the matching KeyPress.
Imports System.Data.OleDb
Public Class frmEntry
    ''' <summary>
    ''' Index of the grid row that GridClick last loaded.
    ''' </summary>
    Dim rowcounter As Integer
    ''' <summary>
    ''' Holds the Id that AutoCode built last; MaxCode returns this field as it stands.
    ''' </summary>
    Dim var As String
    ''' <summary>
    ''' WHERE clause that fillgrid and PrintEntryReoprts append. An empty string lists every row.
    ''' Submit and the search buttons set it, and the command buttons clear it.
    ''' </summary>
    Dim Where As String
    Dim dbSqlCommand As OleDbCommand
    ''' <summary>
    ''' True means the next Submit inserts a new row; False means it updates the row whose Id is in
    ''' lblId.
    ''' </summary>
    Dim flagInsert As Boolean = False
    Dim FullPaid As String
    Dim DuplicateValue As Decimal
    ''' <summary>
    ''' Row Id that DeleteMode targets.
    ''' </summary>
    Dim Id As String
    ''' <summary>
    ''' GroupId of the row that loadGroup found last, or empty when none matched.
    ''' </summary>
    Dim GroupId As String
    ''' <summary>
    ''' Set in each filtered KeyDown handler and read in the matching KeyPress handler, which then
    ''' drops the typed character.
    ''' </summary>
    Dim nonNumberEntered As Boolean = False
    Dim flagFocus As Boolean = False
    ''' <summary>
    ''' Batch mode flag. It is False after cboFrom gets focus and becomes True after the first
    ''' submit, so later submits start the next entry at once.
    ''' </summary>
    Dim flagEntryFocus As Boolean = False
    Dim reportdaStudent As OleDbDataAdapter

    ''' <summary>
    ''' Opens on the latest record of the Incoming table, with all buttons idle until New or Update
    ''' is pressed.
    ''' </summary>
    Private Sub frmEntry_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dtpReceivedDate.Value = Today
        cboFrom.Text = "Incoming"
        MaxCode()
        ' MaxCode has just put the highest Id into lblId, so this loads the newest row.
        loadindividual("SELECT * FROM " & EntryTable() & " where Id='" & SqlText(lblId.Text) & "'  ")
        fillgrid()
        cmdSubmit.Enabled = False
        flagInsert = False
        cmdClose.Visible = False
        DtpDate1.Value = Today
        dtpDate2.Value = Today
        lblMsg.Text = ""

        FillCombo(cboHeader, conSoft, "Select Name from tblGeneralMaster where GroupId ='18' order by Name", "Name", "")
        LoadCombo()
        dtpToday.Value = Today
        ' Turns New off when today falls outside the financial year range on MDIForm. cboFrom's
        ' focus and key handlers repeat this check because its GotFocus turns New back on.
        If MDIForm.dtpFYear1.Value > dtpToday.Value Or MDIForm.dtpFYear2.Value < dtpToday.Value Then
            cmdNew.Enabled = False
        End If

    End Sub
    Private Sub LoadCombo()
        ' Once Flagcombo is True, this method does not reload the three lists, so later GotFocus
        ' calls cost nothing.
        If Flagcombo = False Then
            FillCombo(cboCourierName, conSoft, "select Name from tblGeneralMaster Where Groupp= 'Courier'  order by Name", "Name", "")
            FillCombo(cboTo, conSoft, "select Name from tblGeneralMaster Where Groupp= 'To'  order by Name", "Name", "")
            FillCombo(cboName, conSoft, "select Name from tblGeneralMaster Where Groupp= 'Account'  order by Name", "Name", "")
            Flagcombo = True
        End If
    End Sub

    ''' <summary>
    ''' Marks the row instead of removing it, setting DeleteMode to Y and storing the current time
    ''' as text in DateTime1.
    ''' </summary>
    Private Sub DeleteMode()
        Try
            Dim R As DialogResult
            Dim dateTime1 As String
            R = MessageBox.Show("Do you want to delete the record ?", "Soft", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            ' Answering No leaves the table untouched.
            If R = DialogResult.No Then Exit Sub
            dateTime1 = Now
            strQuery = "update " & EntryTable() & " set DeleteMode='Y',DateTime1='" & SqlText(dateTime1) & "' where Id='" & SqlText(Id) & "'  "
            dbSqlCommand = New OleDbCommand
            dbSqlCommand.Connection = conSoft
            dbSqlCommand.CommandText = strQuery
            dbSqlCommand.CommandType = CommandType.Text
            dbSqlCommand.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    'Generates A New Code
    Private Function AutoCode() As String
        ' Ids have the form E plus seven digits, so max(Id) as text also gives the highest number.
        strQuery = "Select max(Id) from " & EntryTable() & " "
        Dim da As OleDbDataAdapter
        Dim cmd As OleDbCommand
        Dim ds As New DataSet
        Dim i As String
        cmd = New OleDbCommand(strQuery, conSoft)
        da = New OleDbDataAdapter(cmd)
        da.Fill(ds)
        ' On an empty table max returns DBNull, which becomes an empty string, and numbering then
        ' starts at E0000001.
        i = IIf(IsDBNull(cmd.ExecuteScalar), "", cmd.ExecuteScalar)
        If i = "" Then
            var = "E0000001"
        Else
            var = i
            ' Worked example: a max of E0000041 gives b = 0000041, and 0000041 + 1 gives 42. That
            ' is padded to 0000042, giving E0000042.
            Dim b As String = Mid(var, 2, var.Length)
            var = (b + 1)
            ' The pattern pads to at least seven digits; larger numbers keep all their digits.
            b = Format(CInt(var), "0000000")
            var = "E" & b
        End If
        da.Dispose()
        ds.Dispose()
        cmd.Dispose()
        Return var
    End Function

    ''' <summary>
    ''' Writes the highest Id to lblId, or an empty string when the table has no rows, so callers
    ''' can then load the newest record.
    ''' </summary>
    Private Function MaxCode() As String
        strQuery = "Select max(Id) from " & EntryTable() & " "
        Dim da As OleDbDataAdapter
        Dim cmd As OleDbCommand
        Dim ds As New DataSet
        cmd = New OleDbCommand(strQuery, conSoft)
        da = New OleDbDataAdapter(cmd)
        da.Fill(ds)
        lblId.Text = IIf(IsDBNull(cmd.ExecuteScalar), "", cmd.ExecuteScalar)
        da.Dispose()
        ds.Dispose()
        cmd.Dispose()
        Return var
    End Function

    ''' <summary>
    ''' Saves the form as one row, inserting or updating according to flagInsert, then reports the
    ''' result and redraws the grid.
    ''' </summary>
    Private Sub Submit()
        Try
            ' Blank rate and weight are stored as zero text so the saved row never carries an
            ' empty number.
            If txtRate.Text = "" Then
                txtRate.Text = "0.00"
            End If
            If txtweight.Text = "" Then
                txtweight.Text = "0.000"
            End If
            ' CnNo is the only required field; without it nothing is written.
            If txtCnNo.Text = "" Then
                MsgBox("Please enter CnNo")
                Exit Sub
            End If

            If flagInsert Then
                ' On insert, rejects an M.F. No and CnNo pair that isidexist reports as already
                ' present, and returns the user to CnNo.
                If isidexist("select count(No1) from " & EntryTable() & " where  No1= '" & SqlText(txtNo.Text) & "' and CnNo= '" & SqlText(txtCnNo.Text) & "' ") = True Then
                    MsgBox("Same M.F. No and CnNo is already exists.")
                    cboTo.TabStop = False
                    txtCnNo.Focus()
                    Exit Sub
                End If
                ' The Id is made again just before the INSERT, so the value shown by cmdNew is
                ' replaced with the current next number.
                lblId.Text = AutoCode()
                strQuery = "Insert into " & EntryTable() & "(Id,No1,Dated,CnNo,Weight,Rate,Too,Name,Courier,Type,Return) values('" & SqlText(lblId.Text) & "','" & SqlText(txtNo.Text) & "','" & SqlText(dtpDated.Text) & "','" & SqlText(txtCnNo.Text) & "','" & SqlText(txtweight.Text) & "','" & SqlText(txtRate.Text) & "','" & SqlText(cboTo.Text) & "','" & _
                         SqlText(cboName.Text) & "','" & SqlText(cboCourierName.Text) & "','" & SqlText(txtType2.Text) & "','" & SqlText(txtReturn2.Text) & "')"

            ElseIf flagInsert = False Then
                ' Every editable field is rewritten, and the row is found by the Id loaded into
                ' lblId.
                strQuery = "update " & EntryTable() & " set No1='" & SqlText(txtNo.Text) & "',Dated='" & SqlText(dtpDated.Text) & "',CnNo='" & SqlText(txtCnNo.Text) & "',Weight='" & SqlText(txtweight.Text) & "',Rate='" & SqlText(txtRate.Text) & "',Too='" & SqlText(cboTo.Text) & "',Name='" & SqlText(cboName.Text) & "',Courier='" & SqlText(cboCourierName.Text) & "',Type='" & SqlText(txtType2.Text) & "',Return='" & SqlText(txtReturn2.Text) & "' where Id='" & SqlText(lblId.Text) & "'  "
            Else
                MsgBox("Invalid Update")
            End If
            ' Opens the shared connection only when it is closed; other methods here use conSoft
            ' without opening it.
            If conSoft.State = ConnectionState.Closed Then conSoft.Open()
            dbSqlCommand = New OleDbCommand
            dbSqlCommand.Connection = conSoft
            dbSqlCommand.CommandText = strQuery
            dbSqlCommand.CommandType = CommandType.Text
            dbSqlCommand.ExecuteNonQuery()
            ' After saving, the grid shows only the rows of the same M.F. No, so the user sees the
            ' whole batch.
            Where = "where No1='" & SqlText(txtNo.Text) & "' "
            cmdNew.Enabled = True
            cmdUpdate.Enabled = True
            cmdDelete.Enabled = True
            cmdExit.Enabled = True
            cmdGrid.Enabled = True
            cmdSubmit.Enabled = False
            cmdClose.Visible = False
            fillgrid()
            If flagInsert = True Then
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
    ''' Loads the record under the grid's current row and switches to update mode, so a following
    ''' Submit changes that row.
    ''' </summary>
    Private Sub GridClick()
        If gridView.VisibleRowCount > 0 Then
            Dim currentRow As Integer = Me.gridView.CurrentRowIndex
            Me.rowcounter = currentRow
            ' Column 0 holds Id because fillgrid selects Id first.
            strQuery = "select * from " & EntryTable() & " where Id ='" & SqlText(CStr(gridView.Item(currentRow, 0))) & "' "
            loadindividual(strQuery)
            flagInsert = False
        End If
    End Sub

    ''' <summary>
    ''' Shows the rows of the current entry table that match Where, newest Id first.
    ''' </summary>
    Private Sub fillgrid()
        Dim Columns() As Integer
        Try
            strQuery = "select Id ,No1 as [MFNo],Dated,CnNo,Weight,Too,RDate,Receiver,Return,Type,Name as [Party Name],Rate from " & EntryTable() & " " & Where & "  order by Id desc"
            mytable = getSQLResult(strQuery, False)
            gridView.DataSource = mytable
            If mytable.Rows.Count > 0 Then
                ' Twelve widths, one for each of the twelve columns in the SELECT, in the same
                ' order.
                Columns = {90, 80, 90, 100, 90, 130, 80, 100, 60, 50, 150, 80}


                SetGridColWidth(mytable, gridView, Columns, "Ralridex")

                gridView.ReadOnly = True
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub FillComboGroup()
        Try
            FillCombo(cboTo, conSoft, "select Groupp from tblGroupMaster Where not GroupId= '10'  order by Groupp ", "Groupp", "")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Asks one three-way question. Yes deletes every row with the M.F. No typed in txtMfNo, No
    ''' deletes only the row in lblId, and Cancel deletes nothing.
    ''' </summary>
    Private Sub delete()
        Try
            Dim Ans As DialogResult
            Ans = MessageBox.Show("Do you want to delete all the record of M.F. No. " & txtMfNo.Text, "Soft", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
            If Ans = DialogResult.No Then
                getSQLResult("Delete * from " & EntryTable() & " where Id='" & SqlText(lblId.Text) & "'  ", False)
            ElseIf Ans = DialogResult.Yes Then
                getSQLResult("Delete * from " & EntryTable() & " where No1='" & SqlText(txtMfNo.Text) & "'  ", False)
            Else
                Exit Sub
            End If

            ' Afterwards shows the newest remaining row. On an empty table this leaves the fields
            ' blank.
            MaxCode()
            loadindividual("SELECT * FROM " & EntryTable() & " where Id='" & SqlText(lblId.Text) & "'  ")
            lblMsg.Text = "Delete successfully."
            cmdDelete.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the form from the first row that strsql returns. When no row comes back, it blanks the
    ''' text fields and leaves the date pickers as they were.
    ''' </summary>
    Private Sub loadindividual(ByVal strsql As String)
        Dim dspeople As New DataSet
        Dim drTemp As DataRow
        Dim daTemp As OleDbDataAdapter
        Dim tableStr As String
        Dim Date1 As String
        Try
            dspeople.Clear()
            daTemp = New OleDbDataAdapter(strsql, conSoft)

            tableStr = EntryTable()
            ' The result table is named after the entry table so the row can be found under that
            ' name.
            daTemp.Fill(dspeople, tableStr)
            If dspeople.Tables(tableStr).Rows.Count > 0 Then
                drTemp = dspeople.Tables(tableStr).Rows(0)

                lblId.Text = drTemp("Id").ToString
                txtNo.Text = drTemp("No1").ToString
                dtpDated.Text = drTemp("Dated").ToString
                cboName.Text = drTemp("Name").ToString
                txtCnNo.Text = drTemp("CnNo").ToString
                cboTo.Text = drTemp("Too").ToString
                txtweight.Text = drTemp("Weight").ToString
                txtRate.Text = drTemp("Rate").ToString

                cboCourierName.Text = drTemp("Courier").ToString
                Date1 = drTemp("RDate").ToString
                ' An empty RDate means not yet received; the picker then keeps its current value
                ' instead of taking an unparsable blank.
                If Date1 <> "" Then
                    dtpReceivedDate.Text = drTemp("RDate").ToString
                End If
                txtReceiver.Text = drTemp("Receiver").ToString
                ' Return and Type go into both the receive-side boxes and the entry-side boxes, so
                ' either section can save them back.
                txtReturn.Text = drTemp("Return").ToString
                txtReturn2.Text = drTemp("Return").ToString
                txtType.Text = drTemp("Type").ToString
                txtType2.Text = drTemp("Type").ToString

                daTemp.Dispose()
                dspeople.Dispose()
            Else

                lblId.Text = ""
                txtNo.Text = ""
                cboName.Text = ""
                txtCnNo.Text = ""
                cboTo.Text = ""
                txtweight.Text = ""
                txtRate.Text = ""

                cboCourierName.Text = ""
                txtReceiver.Text = ""
                txtReturn.Text = ""
                txtReturn2.Text = ""
                txtType.Text = ""
                txtType2.Text = ""
            End If

        Catch
            MsgBox(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Looks up the group row named in cboTo and, through loadGroup, sets GroupId from it.
    ''' </summary>
    Private Sub SearchGroup()
        Try
            strQuery = "select * from tblGroupMaster where Groupp='" & SqlText(cboTo.Text) & "' "
            loadGroup(strQuery)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Copies GroupId and Groupp from the first matching group row. When no group matches, both are
    ''' cleared.
    ''' </summary>
    Private Sub loadGroup(ByVal strsql As String)
        Dim dspeople As New DataSet
        Dim drTemp As DataRow
        Dim daTemp As OleDbDataAdapter

        Try
            dspeople.Clear()
            daTemp = New OleDbDataAdapter(strsql, conSoft)

            daTemp.Fill(dspeople, "tblGroupMaster")

            If dspeople.Tables("tblGroupMaster").Rows.Count > 0 Then
                drTemp = dspeople.Tables("tblGroupMaster").Rows(0)
                GroupId = drTemp("GroupId").ToString
                cboTo.Text = drTemp("Groupp").ToString


                daTemp.Dispose()
                dspeople.Dispose()
            Else
                GroupId = ""
                cboTo.Text = ""
            End If

        Catch
            MsgBox(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Starts an insert. The first entry of a batch clears the fields; later ones keep date,
    ''' number, weight and rate so only CnNo needs typing.
    ''' </summary>
    Private Sub CmdNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNew.Click
        cmdNew.Enabled = False
        cmdUpdate.Enabled = False
        cmdDelete.Enabled = False
        cmdGrid.Enabled = False
        cmdSubmit.Enabled = True
        ' Shows the next Id ahead of time; Submit makes it again at save time.
        lblId.Text = AutoCode()
        flagInsert = True
        Where = ""
        ' New entries default to type DOC with an empty Return.
        txtType2.Text = "DOC"
        txtReturn2.Text = ""
        If flagEntryFocus = False Then
            dtpDated.Value = Today
            txtweight.Text = ""
            txtRate.Text = ""
            lblMsg.Text = ""
            txtCnNo.Text = ""
            txtNo.Focus()

        Else
            ' For bills, CnNo is kept as well and editing starts at the date.
            If cboFrom.Text = "Bill" Then
                dtpDated.Focus()
            Else
                txtCnNo.Text = ""
                lblMsg.Text = ""
                txtCnNo.Focus()
            End If

        End If

    End Sub
    ''' <summary>
    ''' The first submit after cboFrom gets focus only switches on batch mode. After that, each
    ''' submit opens the next new entry at once.
    ''' </summary>
    Private Sub CmdSubmit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSubmit.Click
        Where = ""
        Submit()
        If flagEntryFocus = True Then
            CmdNew_Click(Me, e)
        Else
            flagEntryFocus = True
        End If

    End Sub

    Private Sub CmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Deletion needs the MfgNameDelete right to be Y; the grid is then redrawn without a filter.
    ''' </summary>
    Private Sub CmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        Where = ""
        If MfgNameDelete = "Y" Then
            delete()
            fillgrid()
        Else
            MsgBox("Sorry! You have not right for open this product.", MsgBoxStyle.Critical)
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Update needs the MfgNameUpdate right to be Y. It only arms the form; cmdSubmit writes the
    ''' change to the row in lblId.
    ''' </summary>
    Private Sub CmdUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdate.Click
        Where = ""
        If MfgNameUpdate = "Y" Then
            flagInsert = False
            cmdNew.Enabled = False
            cmdUpdate.Enabled = False
            cmdDelete.Enabled = False
            cmdGrid.Enabled = False
            cmdSubmit.Enabled = True
            lblMsg.Text = ""
            txtCnNo.Focus()
        Else
            MsgBox("Sorry! You have not right for open this product.", MsgBoxStyle.Critical)
            Exit Sub
        End If

    End Sub


    ''' <summary>
    ''' Shows the grid panel together with the print and close controls.
    ''' </summary>
    Private Sub cmdGrid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrid.Click
        gridView.Visible = True
        cmdClose.Visible = True
        cmdPrint.Visible = True
        GroupBox2.Visible = True
        lblMsg.Text = ""
        fillgrid()
        gridView.Focus()
    End Sub
    Private Sub gridView_Click(ByVal sender As Object, ByVal e As EventArgs) Handles gridView.Click
        GridClick()
    End Sub

    ''' <summary>
    ''' Moving through the grid with the keyboard loads rows just as a mouse click does.
    ''' </summary>
    Private Sub gridView_CurrentCellChanged(ByVal sender As Object, ByVal e As EventArgs) Handles gridView.CurrentCellChanged
        GridClick()
    End Sub
    Private Sub cboTo_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTo.GotFocus
        LoadCombo()
        cboTo.DroppedDown = True
    End Sub

    ''' <summary>
    ''' Enter puts the destination in proper case, so new delhi becomes New Delhi. For bills the
    ''' party name comes next; other types save at once when Submit is enabled.
    ''' </summary>
    Private Sub cboTo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboTo.KeyDown
        If e.KeyCode = Keys.Enter Then
            cboTo.Text = StrConv(cboTo.Text, vbProperCase)

            If cboFrom.Text = "Bill" Then
                cboName.Focus()
            ElseIf cmdSubmit.Enabled Then
                CmdSubmit_Click(Me, e)
            End If
        ElseIf e.KeyCode = Keys.Left Then
            cboCourierName.Focus()
        End If
    End Sub
    Private Sub cboTo_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTo.SelectedIndexChanged

    End Sub
    ''' <summary>
    ''' Hides the grid panel; cboUpdate ends up enabled.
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
    ''' CnNo is stored in upper case whichever way the user leaves the box.
    ''' </summary>
    Private Sub txtCnNo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCnNo.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtCnNo.Text = UCase(txtCnNo.Text)
            txtReturn2.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtCnNo.Text = UCase(txtCnNo.Text)
            dtpDated.Focus()
        End If
    End Sub


    ''' <summary>
    ''' Leaves edit mode by putting the buttons back to idle. Field contents and flagInsert stay as
    ''' they are.
    ''' </summary>
    Private Sub cmdOut2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOut2.Click
        If cmdSubmit.Enabled = True Then

            cmdNew.Enabled = True
            cmdUpdate.Enabled = True
            cmdDelete.Enabled = True

            cmdGrid.Enabled = True
            cmdSubmit.Enabled = False
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Refills the list with every CnNo of the current table each time it gets focus, highest
    ''' first.
    ''' </summary>
    Private Sub cboUpdate_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles cboUpdate.GotFocus
        FillCombo(cboUpdate, conSoft, "select CnNo from " & EntryTable() & " order by CnNo desc ", "CnNo", "")
        cboUpdate.DroppedDown = True
    End Sub
    Private Sub cboUpdate_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboUpdate.SelectedIndexChanged
        ' Loads the first row carrying the chosen CnNo.
        loadindividual("Select * from " & EntryTable() & " where CnNo='" & SqlText(cboUpdate.Text) & "' ")
    End Sub
    Private Sub txtNo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtNo.KeyDown
        If e.KeyCode = Keys.Enter Then
            dtpDated.Focus()
        End If
    End Sub
    Private Sub dtpDated_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dtpDated.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtCnNo.Focus()
        End If
    End Sub
    Private Sub txtweight_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtweight.KeyDown
        nonNumberEntered = False
        ' KeyDown decides and KeyPress suppresses. Only digits, keypad digits, Backspace, the
        ' keypad decimal key and the period on the main keyboard pass.
        If Not (e.KeyCode >= Keys.D0 And e.KeyCode <= Keys.D9) Then
            If Not (e.KeyCode >= Keys.NumPad0 And e.KeyCode <= Keys.NumPad9) Then
                If e.KeyCode <> Keys.Back Then
                    ' The period is accepted only without Shift, since Shift with the same key
                    ' types another character.
                    If e.KeyCode <> Keys.Decimal AndAlso (e.KeyCode <> Keys.OemPeriod OrElse e.Shift) Then
                        nonNumberEntered = True
                    End If
                End If
            End If
        End If

        ' Enter is not a digit, so the flag above is True for it and the KeyPress for Enter is
        ' dropped.
        If e.KeyCode = Keys.Enter Then
            ' Worked example: blank becomes 0.010, 2.5 becomes 2.500, and text that is not a
            ' number keeps focus here after a message.
            If txtweight.Text = "" Then
                txtweight.Text = "0.010"
            ElseIf Not IsNumeric(txtweight.Text) Then
                MsgBox("Please enter a valid weight")
                Exit Sub
            Else
                txtweight.Text = Format(CDec(txtweight.Text), "0.000")
            End If
            ' In batch mode Incoming and Outgoing skip the courier box and go to the destination,
            ' since the courier carries over from the last entry.
            If flagEntryFocus = False Then
                cboCourierName.Focus()
            Else
                If cboFrom.Text = "Outgoing" Or cboFrom.Text = "Incoming" Then
                    cboTo.Focus()
                Else
                    cboCourierName.Focus()
                End If
            End If
        ElseIf e.KeyCode = Keys.Up Then
            txtType2.Focus()
        End If
    End Sub
    Private Sub txtRate_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtRate.KeyDown
        nonNumberEntered = False
        If Not (e.KeyCode >= Keys.D0 And e.KeyCode <= Keys.D9) Then
            If Not (e.KeyCode >= Keys.NumPad0 And e.KeyCode <= Keys.NumPad9) Then
                If e.KeyCode <> Keys.Back Then
                    If e.KeyCode <> Keys.Decimal AndAlso (e.KeyCode <> Keys.OemPeriod OrElse e.Shift) Then
                        nonNumberEntered = True
                    End If
                End If
            End If
        End If

        If e.KeyCode = Keys.Enter Then
            ' Worked example: blank becomes 0.00 and 12 becomes 12.00. The rate is the last field,
            ' so Enter also saves.
            If txtRate.Text = "" Then
                txtRate.Text = "0.00"
            Else
                txtRate.Text = Format(CDec(txtRate.Text), "0.00")
            End If
            If cmdSubmit.Enabled Then CmdSubmit_Click(Me, e)

        ElseIf e.KeyCode = Keys.Up Then
            txtweight.Focus()
        End If
    End Sub
    Private Sub cboName_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboName.GotFocus
        LoadCombo()
        cboName.DroppedDown = True
    End Sub

    Private Sub cboName_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboName.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtRate.Focus()
        ElseIf e.KeyCode = Keys.Left Then
            cboTo.Focus()
        End If

    End Sub
    ''' <summary>
    ''' Drops the character when txtRate_KeyDown flagged the key as not numeric.
    ''' </summary>
    Private Sub txtRate_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRate.KeyPress
        If nonNumberEntered = True Then
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Getting focus ends batch mode and returns every button to idle, ready for a new batch of
    ''' another type.
    ''' </summary>
    Private Sub cboFrom_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboFrom.GotFocus
        cboFrom.DroppedDown = True
        flagEntryFocus = False
        cmdNew.Enabled = True
        cmdUpdate.Enabled = True
        cmdDelete.Enabled = True
        cmdExit.Enabled = True
        cmdGrid.Enabled = True
        cmdSubmit.Enabled = False
        'This part is for disable new button for out side financial year
        If MDIForm.dtpFYear1.Value > dtpToday.Value Or MDIForm.dtpFYear2.Value < dtpToday.Value Then
            cmdNew.Enabled = False
        End If

        'End of out side financial year code
    End Sub
    Private Sub cboFrom_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboFrom.KeyDown
        If e.KeyCode = Keys.Enter Then
            cmdNew.Focus()
        End If

        'This part is for disable new button for out side financial year
        If MDIForm.dtpFYear1.Value > dtpToday.Value Or MDIForm.dtpFYear2.Value < dtpToday.Value Then
            cmdNew.Enabled = False
        End If
        'End of out side financial year code

    End Sub
    Private Sub cboFrom_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboFrom.LostFocus
        If MDIForm.dtpFYear1.Value > dtpToday.Value Or MDIForm.dtpFYear2.Value < dtpToday.Value Then
            cmdNew.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' A new entry type means a different table, so the newest record and the grid are reloaded
    ''' from it. The labels switch between Bill No and M.F. No.
    ''' </summary>
    Private Sub cboFrom_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboFrom.SelectedIndexChanged
        MaxCode()
        loadindividual("SELECT * FROM " & EntryTable() & " where Id='" & SqlText(lblId.Text) & "'  ")
        fillgrid()
        If cboFrom.Text = "Bill" Then
            lblNo.Text = "Bill No"
            lblMfNo.Text = "Bill No"
        Else
            lblNo.Text = "M.F. No"
            lblMfNo.Text = "M.F. No"
        End If
    End Sub

    ''' <summary>
    ''' Needs a number and a report header. The header is saved to the company row that the report
    ''' reads, before the report runs.
    ''' </summary>
    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        If txtMfNo.Text = "" Then
            If cboFrom.Text = "Bill" Then
                MsgBox("Please enter Bill No.")
            Else
                MsgBox("Please enter M.F. No.")
            End If
            txtMfNo.Focus()
            Exit Sub
        ElseIf cboHeader.Text = "" Then
            MsgBox("Please Select Report Header")
            cboHeader.Focus()
            Exit Sub
        Else
            'Here Select Report Header
            getSQLResult("Update tblCompany set Nature='" & SqlText(cboHeader.Text) & "' where FirmId='F00001'", False)
            PrintEntryReoprts()
        End If

    End Sub

    ''' <summary>
    ''' Joins the company row to the entry rows that match the current Where, so the printout
    ''' follows the last grid filter. Bills are ordered by Id and date, the other types by CnNo.
    ''' </summary>
    Private Sub PrintEntryReoprts()

        Try
            Dim cryBill As New CryBill
            Dim cryIncoming As New CryIncoming
            Dim cryOutgoing As New CryOutgoing
            Dim Frmreport As New frmReport

            If cboFrom.Text <> "Bill" Then
                strQuery = "SELECT * FROM tblCompany, " & EntryTable() & "  " & Where & "   order by CnNo"
            Else
                strQuery = "SELECT * FROM tblCompany, " & EntryTable() & "  " & Where & "   order by Id,Dated"
            End If
            strQuery2 = "SELECT * FROM tblCompany"

            Dim dsReports As New DataSet
            reportdaStudent = New OleDbDataAdapter(strQuery, conSoft)
            ' The two table names QryIncoming and QryCompany are the names the report's tables are
            ' filled under.
            reportdaStudent.Fill(dsReports, "QryIncoming")
            reportdaStudent.Dispose()
            Dim reportdaStudent2 As New OleDbDataAdapter(strQuery2, conSoft)
            reportdaStudent2.Fill(dsReports, "QryCompany")
            reportdaStudent2.Dispose()

            dsReports.Dispose()
            ' Bill, Incoming and any other type each use their own report.
            If cboFrom.Text = "Bill" Then
                cryBill.Database.Tables(0).SetDataSource(dsReports)
                Frmreport.CRV1.ReportSource = cryBill
            ElseIf cboFrom.Text = "Incoming" Then
                cryIncoming.Database.Tables(0).SetDataSource(dsReports)
                Frmreport.CRV1.ReportSource = cryIncoming
            Else
                cryOutgoing.Database.Tables(0).SetDataSource(dsReports)
                Frmreport.CRV1.ReportSource = cryOutgoing
            End If

            ' The viewer is refreshed and shown before printing so it holds the new data.
            Frmreport.CRV1.RefreshReport()
            Frmreport.Show()
            Frmreport.CRV1.PrintReport()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub cmdClick_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClick.Click
        ' Filters the grid to the rows of the number typed in txtMfNo.
        Where = "where No1='" & SqlText(txtMfNo.Text) & "' "
        fillgrid()
    End Sub

    Private Sub cmdBill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBill.Click
        ' The # marks make date literals for the OLE DB SQL. Both ends are inclusive, and only
        ' rows for the party in cboName are listed.
        Where = "where Dated >=  #" & DtpDate1.Text & "#   and Dated <=#  " & dtpDate2.Text & " # and Name='" & SqlText(cboName.Text) & "' "
        fillgrid()
    End Sub

    Private Sub cboCourierName_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCourierName.GotFocus
        LoadCombo()
        cboCourierName.DroppedDown = True
    End Sub

    Private Sub cboCourierName_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboCourierName.KeyDown
        If e.KeyCode = Keys.Enter Then
            cboTo.Focus()
        ElseIf e.KeyCode = Keys.Left Then
            txtweight.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Drops the character when txtweight_KeyDown flagged the key as not numeric.
    ''' </summary>
    Private Sub txtweight_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtweight.KeyPress
        If nonNumberEntered = True Then
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Starts the receive flow: the grid and the form show the CnNo searched for, and focus moves
    ''' to the received date.
    ''' </summary>
    Private Sub cmdGo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGo.Click
        Where = "Where CnNo='" & SqlText(txtCnNoSearch.Text) & "'  "
        fillgrid()
        loadindividual("SELECT * FROM " & EntryTable() & " where CnNo='" & SqlText(txtCnNoSearch.Text) & "'  ")
        lblMsg.Text = ""
        dtpReceivedDate.Focus()
    End Sub

    ''' <summary>
    ''' Writes the received date, receiver, Return and Type onto the row currently loaded, found by
    ''' lblId.
    ''' </summary>
    Private Sub Received()
        Try
            strQuery = "Update " & EntryTable() & " set RDate='" & SqlText(dtpReceivedDate.Text) & "',receiver='" & SqlText(txtReceiver.Text) & "',Return='" & SqlText(txtReturn.Text) & "',Type='" & SqlText(txtType.Text) & "' where Id='" & SqlText(lblId.Text) & "'  "
            getSQLResult(strQuery, False)
            lblMsg.Text = "Received Successfully."
            txtCnNoSearch.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Saves the receipt, then lists every row of the table again.
    ''' </summary>
    Private Sub cmdSure_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSure.Click
        Received()
        Where = ""
        fillgrid()
    End Sub

    Private Sub txtCnNoSearch_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCnNoSearch.KeyDown
        If e.KeyCode = Keys.Enter Then
            cmdGo_Click(Me, e)
        End If
    End Sub
    Private Sub dtpReceivedDate_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dtpReceivedDate.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtReceiver.Focus()
        End If
    End Sub
    Private Sub txtReceiver_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtReceiver.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtReceiver.Text = StrConv(txtReceiver.Text, vbProperCase)
            txtReturn.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            dtpReceivedDate.Focus()
        End If
    End Sub
    ''' <summary>
    ''' F10 jumps back to the entry type, which also ends batch mode.
    ''' </summary>
    Private Sub cmdNew_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmdNew.KeyDown
        If e.KeyCode = Keys.F10 Then
            cboFrom.Focus()
        End If
    End Sub

    Private Sub cboCourierName_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCourierName.SelectedIndexChanged

    End Sub

    Private Sub cboName_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboName.SelectedIndexChanged

    End Sub

    Private Sub txtweight_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtweight.TextChanged

    End Sub

    Private Sub txtReturn_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtReturn.KeyDown
        nonNumberEntered = False
        ' Only Backspace, N and Y reach the box; every other key is dropped in KeyPress.
        If e.KeyCode <> Keys.Back Then
            If e.KeyCode <> Keys.N Then
                If e.KeyCode <> Keys.Y Then
                    nonNumberEntered = True
                End If
            End If
        End If

        If e.KeyCode = Keys.Enter Then
            txtReturn.Text = UCase(txtReturn.Text)
            txtType.Focus()
        ElseIf e.KeyCode = Keys.Up Then

            txtReceiver.Focus()
        End If
    End Sub

    Private Sub txtType_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtType.KeyDown
        nonNumberEntered = False
        ' Only Backspace, N and D reach the box. N and D also put preset text in the box, and the
        ' letter typed is still inserted into it.
        If e.KeyCode <> Keys.Back Then
            If e.KeyCode <> Keys.N Then
                If e.KeyCode <> Keys.D Then
                    nonNumberEntered = True
                End If
            End If
        End If

        If e.KeyCode = Keys.Enter Then
            ' Enter finishes the receive flow by running cmdSure as if it had been clicked.
            txtType.Text = StrConv(txtType.Text, vbProperCase)
            cmdSure_Click(Me, e)
        ElseIf e.KeyCode = Keys.Up Then
            txtReturn.Focus()

        ElseIf e.KeyCode = Keys.N Then
            txtType.Text = "on-Doc"
        ElseIf e.KeyCode = Keys.D Then
            txtType.Text = "oc"
        End If
    End Sub

    Private Sub txtReturn_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtReturn.KeyPress
        If nonNumberEntered = True Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtType_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtType.KeyPress
        If nonNumberEntered = True Then
            e.Handled = True
        End If
    End Sub

    Private Sub cboHeader_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboHeader.GotFocus
        FillCombo(cboHeader, conSoft, "Select Name from tblGeneralMaster where GroupId ='4' order by Name", "Name", "")
        cboHeader.DroppedDown = True
    End Sub
    Private Sub cboHeader_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboHeader.KeyDown
        If e.KeyCode = Keys.Enter Then
            cmdPrint.Focus()
        End If
    End Sub

    ''' <summary>
    ''' N and D put preset type text in the box, and this handler does not block the key itself.
    ''' Enter and Up store the box in upper case before moving on.
    ''' </summary>
    Private Sub txtType2_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtType2.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtType2.Text = StrConv(txtType2.Text, vbUpperCase)
            txtweight.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtType2.Text = StrConv(txtType2.Text, vbUpperCase)
            txtReturn2.Focus()
        ElseIf e.KeyCode = Keys.N Then
            txtType2.Text = "ON-DOC"
        ElseIf e.KeyCode = Keys.D Then
            txtType2.Text = "OC"
        End If


    End Sub

    ''' <summary>
    ''' Loads the row that matches both the M.F. No and the CnNo, for receiving.
    ''' </summary>
    Private Sub cmdSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSearch.Click
        loadindividual("SELECT * FROM " & EntryTable() & " where No1='" & SqlText(txtMfNo.Text) & "' and CnNo='" & SqlText(txtCnNoSearch.Text) & "'  ")
        lblMsg.Text = ""
        dtpReceivedDate.Focus()
    End Sub

    Private Sub txtReturn2_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtReturn2.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtReturn2.Text = UCase(txtReturn2.Text)
            txtType2.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtCnNo.Focus()
        ElseIf e.KeyCode = Keys.R Then
            ' R puts preset return text in the box; this handler does not block the key itself.
            txtReturn2.Text = "TU."
        End If
    End Sub

    ''' <summary>
    ''' Sets the courier on every row of the M.F. No in txtNo at once. This needs the MfgNameUpdate
    ''' right.
    ''' </summary>
    Private Sub UpdateAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateAll.Click
        If MfgNameUpdate <> "Y" Then
            MsgBox("Sorry! You have not right for open this product.", MsgBoxStyle.Critical)
            Exit Sub
        End If
        strQuery = "update " & EntryTable() & " set Courier='" & SqlText(cboCourierName.Text) & "' where No1='" & SqlText(txtNo.Text) & "' "
        getSQLResult(strQuery, False)
        lblMsg.Text = "Update successfully."
    End Sub

    'Doubles single quotes so a value can sit inside a quoted SQL literal
    Private Function SqlText(ByVal value As String) As String
        ' Worked example: O'Brien becomes O''Brien, so the quote stays inside the SQL string
        ' literal.
        Return Replace(value, "'", "''")
    End Function

    'Table for the entry type chosen in cboFrom, limited to the types listed there
    Private Function EntryTable() As String
        ' Builds the name from the list item rather than from typed text, so only the listed types
        ' can become table names. For example, typing incoming matches an Incoming item and gives
        ' tblIncoming.
        For Each item As Object In cboFrom.Items
            If String.Equals(CStr(item), cboFrom.Text, StringComparison.OrdinalIgnoreCase) Then
                Return "tbl" & CStr(item)
            End If
        Next
        ' Text that matches no listed type stops any SQL from being built and raises an
        ' ArgumentException to the caller.
        Throw New ArgumentException("Unknown entry type: " & cboFrom.Text)
    End Function
End Class
