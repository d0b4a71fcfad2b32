''' <summary>
''' Maintains food item records in tblFoodMaster (code, name, full and half rates, stock flag, VAT)
''' through one form whose text boxes always hold a single record. Load, delete, the grid and the
''' code combo all show records through loadindividual. New and Update only set flagInsert and the
''' button states; Submit then builds an INSERT or an UPDATE from that flag and the text box
''' contents. The rate boxes filter keystrokes in two steps: KeyDown decides and sets
''' nonNumberEntered, and KeyPress for the same key reads it and drops the character.
''' </summary>
Public Class frmFoodMaster

    Dim rowcounter As Integer
    Dim var As String
    Dim dbSqlCommand As OleDb.OleDbCommand
    ''' <summary>
    ''' True only between New and the next Load, grid pick or Update click; Submit uses it to choose
    ''' INSERT or UPDATE and which success message to show.
    ''' </summary>
    Dim flagInsert As Boolean = False
    Dim FullPaid As String
    Dim DuplicateValue As Decimal
    Dim Id As String
    Dim GroupId As String

    ''' <summary>
    ''' On opening, the record with the highest FCode is shown; on an empty table MaxCode leaves
    ''' txtCode blank and nothing is loaded. Submit stays disabled until New or Update is pressed.
    ''' </summary>
    Private Sub frmFoodMaster_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MaxCode()
        If txtCode.Text <> "" Then
            loadindividual("select * from tblFoodMaster where FCode=" & txtCode.Text & "")
        End If
        cmdSubmit.Enabled = False
        flagInsert = False
        gridView.Visible = False
        cmdClose.Visible = False
        cmdPrint.Visible = False
        GroupBox2.Visible = False
        lblMsg.Text = ""
        Flagcombo = False
    End Sub
    ''' <summary>
    ''' Marks a row as deleted with DeleteMode='Y' and a timestamp rather than removing it, matching
    ''' on Id instead of FCode.
    ''' </summary>
    Private Sub DeleteMode()
        Try
            Dim Smsg As MsgBoxResult = MessageBox.Show("Do you want to delete the record ?", "Soft", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If Smsg = MsgBoxResult.No Then
                Exit Sub
            End If
            Dim datetime1 As String
            ' Assigning Now to a String gives the date and time as text in the current culture's
            ' format, and that text is what gets stored.
            datetime1 = Now
            strQuery = "Update tblFoodMaster set DeleteMode='" & "Y" & "',DateTime1='" & datetime1 & "' where Id='" & Replace(Id, "'", "''") & "'  "
            dbSqlCommand = New OleDb.OleDbCommand
            dbSqlCommand.Connection = conSoft
            dbSqlCommand.CommandText = strQuery
            dbSqlCommand.CommandType = CommandType.Text
            dbSqlCommand.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Proposes the next code as the highest FCode plus one, for example 41 gives "42", or "1" when
    ''' the table has no rows. The string-plus-integer step is numeric addition because Option
    ''' Strict is off.
    ''' </summary>
    Private Function AutoCode() As String
        strQuery = "Select max(FCode) from tblFoodMaster "
        Dim str1 As String
        Dim ds As New DataSet
        Dim cmd As New OleDb.OleDbCommand(strQuery, conSoft)
        Dim da As New OleDb.OleDbDataAdapter(cmd)
        da.Fill(ds)
        ' IIf evaluates every argument, so the scalar query runs twice. Max over an empty table
        ' returns DBNull, which becomes an empty string here.
        str1 = IIf(IsDBNull(cmd.ExecuteScalar), "", cmd.ExecuteScalar)
        If str1 = "" Then
            var = "1"
        Else
            var = str1
            var = var + 1
        End If
        da.Dispose()
        ds.Dispose()
        cmd.Dispose()
        Return var
    End Function
    ''' <summary>
    ''' Writes the highest FCode into txtCode as a side effect and returns it; Load and delete then
    ''' use that text to load the record.
    ''' </summary>
    Private Function MaxCode() As String
        strQuery = "Select max(FCode) from tblFoodMaster "
        Dim str1 As String
        Dim ds As New DataSet
        Dim cmd As New OleDb.OleDbCommand(strQuery, conSoft)
        Dim da As New OleDb.OleDbDataAdapter(cmd)
        da.Fill(ds)
        txtCode.Text = IIf(IsDBNull(cmd.ExecuteScalar), "", cmd.ExecuteScalar)
        Return txtCode.Text
    End Function
    ''' <summary>
    ''' Normalises the fields, then saves. Stock is upper-cased and defaults to N, and blank half
    ''' rate and VAT become 0.00. Only an empty full rate or the exact text 0.00 stops the save.
    ''' </summary>
    Private Sub Submit()
        Try
            txtStockMaintain.Text = UCase(txtStockMaintain.Text)
            '''''''''''''''''''' verify the data '''''''''''''''''''''''
            If txtStockMaintain.Text = "" Then
                txtStockMaintain.Text = "N"
            End If
            If txtRateFull.Text = "" Or txtRateFull.Text = "0.00" Then
                MsgBox("Please enter Rate.")
                txtRateFull.Focus()
                Exit Sub
            End If
            ' CDec throws on non-numeric text; the Catch shows the message and nothing is saved.
            ' For example, 12.5 becomes 12.50.
            txtRateFull.Text = Format(CDec(txtRateFull.Text), "0.00")
            If txtRateHalf.Text = "" Then
                txtRateHalf.Text = "0.00"
            End If
            If txtVat.Text = "" Then
                txtVat.Text = "0.00"
            End If
            '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            If flagInsert = True Then
                ' Names are checked for duplicates only when inserting.
                If isidexist("select count(FName) from tblFoodMaster where FName = '" & Replace(txtName.Text, "'", "''") & "' ") Then
                    MsgBox("Name is already exists.")
                    txtName.Focus()
                    Exit Sub
                End If
                ' FCode goes in unquoted, as a number taken from txtCode, which New filled from
                ' AutoCode.
                strQuery = "insert into tblFoodMaster(FCode,FName,RateFull,RateHalf,Stock,Vat) values(" & txtCode.Text & ",'" & Replace(txtName.Text, "'", "''") & "','" & txtRateFull.Text & "','" & Replace(txtRateHalf.Text, "'", "''") & "','" & Replace(txtStockMaintain.Text, "'", "''") & "','" & Replace(txtVat.Text, "'", "''") & "')"

            ElseIf flagInsert = False Then
                ' The row is chosen by the FCode currently shown, so the record on screen when
                ' Submit runs is the one changed.
                strQuery = "update tblFoodMaster set FName='" & Replace(txtName.Text, "'", "''") & "' ,RateFull='" & txtRateFull.Text & "',RateHalf='" & Replace(txtRateHalf.Text, "'", "''") & "',Stock='" & Replace(txtStockMaintain.Text, "'", "''") & "',Vat='" & Replace(txtVat.Text, "'", "''") & "' where FCode=" & txtCode.Text & "  "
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
    ''' Takes FCode from column 0 of the current grid row, which fillgrid puts first. It loads that
    ''' record and switches the form to update mode.
    ''' </summary>
    Private Sub GridClick()
        Dim intCurrentRow As Integer

        If gridView.VisibleRowCount > 0 Then
            intCurrentRow = gridView.CurrentRowIndex
            rowcounter = intCurrentRow
            strQuery = "select * from tblFoodMaster where Fcode =" & gridView.Item(intCurrentRow, 0) & " "
            loadindividual(strQuery)
            flagInsert = False
        End If
    End Sub
    Private Sub fillgrid()
        Try
            ' The column order here must keep FCode first for GridClick, and it must match the six
            ' widths below.
            strQuery = "select FCode,FName,RateFull,RateHalf,Stock,Vat from tblFoodMaster  Order by FCode"
            mytable = getSQLResult(strQuery, False)
            gridView.DataSource = mytable
            If mytable.Rows.Count > 0 Then
                ' One width per selected column, indices 0 to 5, in the same order as the SELECT
                ' list.
                Dim myWidth(5) As Integer
                myWidth(0) = 100
                myWidth(1) = 200
                myWidth(2) = 100
                myWidth(3) = 100
                myWidth(4) = 50
                myWidth(5) = 50

                SetGridColWidth(mytable, gridView, myWidth, "Kiran")
                gridView.ReadOnly = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Removes the row for the shown FCode. It then shows the highest remaining record, or blank
    ''' fields when no rows remain, because loadindividual clears the boxes on an empty result.
    ''' </summary>
    Private Sub delete()
        Try
            Dim Smsg As MsgBoxResult = MessageBox.Show("Do you want to delete the record ?", "Soft", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If Smsg = MsgBoxResult.No Then
                Exit Sub
            End If
            getSQLResult("Delete * from tblFoodMaster where FCode=" & txtCode.Text & "  ", False)
            MaxCode()
            If txtCode.Text <> "" Then
                loadindividual("select * from tblFoodMaster where FCode=" & txtCode.Text & "")
            End If
            lblMsg.Text = "Delete successfully."
            cmdDelete.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Blank rates become 0.00 and others get two decimals, for example 7 becomes 7.00; VAT is left
    ''' as read.
    ''' </summary>
    Private Sub txtFormat()
        If txtRateFull.Text = "" Then
            txtRateFull.Text = "0.00"
        Else
            txtRateFull.Text = Format(CDec(txtRateFull.Text), "0.00")
        End If
        If txtRateHalf.Text = "" Then
            txtRateHalf.Text = "0.00"
        Else
            txtRateHalf.Text = Format(CDec(txtRateHalf.Text), "0.00")
        End If
    End Sub
    ''' <summary>
    ''' Fills the six boxes from the first row of any query on tblFoodMaster. A query returning no
    ''' rows clears them all, and errors are only shown in a message box.
    ''' </summary>
    Private Sub loadindividual(ByVal strsql As String)
        Dim dsnew As DataSet
        Dim dauph As OleDb.OleDbDataAdapter
        Try
            dsnew = New DataSet()
            dsnew.Clear()
            dauph = New OleDb.OleDbDataAdapter(strsql, conSoft)
            dauph.Fill(dsnew, "tblFoodMaster")
            If dsnew.Tables("tblFoodMaster").Rows.Count > 0 Then
                Dim db As DataRow
                db = dsnew.Tables("tblFoodMaster").Rows(0)
                txtCode.Text = db("FCode").ToString
                txtName.Text = db("FName").ToString
                txtRateFull.Text = db("RateFull").ToString
                txtRateHalf.Text = db("RateHalf").ToString
                txtStockMaintain.Text = db("Stock").ToString
                txtVat.Text = db("Vat").ToString
                txtFormat()
                dauph.Dispose()
                dsnew.Dispose()
            Else
                txtCode.Text = ""
                txtName.Text = ""
                txtRateFull.Text = ""
                txtRateHalf.Text = ""
                txtStockMaintain.Text = ""
                txtVat.Text = ""
            End If
        Catch
            MsgBox(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Locks the other commands until Submit or cmdOut2 restores them. It then proposes the next
    ''' code and defaults stock to N and VAT to 14.00.
    ''' </summary>
    Private Sub CmdNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNew.Click
        cmdNew.Enabled = False
        cmdUpdate.Enabled = False
        cmdDelete.Enabled = False
        cmdGrid.Enabled = False
        cmdSubmit.Enabled = True
        txtCode.Text = AutoCode()
        flagInsert = True
        txtName.Text = ""
        txtRateFull.Text = ""
        txtRateHalf.Text = ""
        lblMsg.Text = ""
        txtStockMaintain.Text = "N"
        txtVat.Text = "14.00"
        txtName.Focus()
    End Sub

    Private Sub CmdSubmit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSubmit.Click
        Submit()
    End Sub

    Private Sub CmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Deleting needs MfgNameDelete to be exactly "Y"; any other value only shows the refusal.
    ''' </summary>
    Private Sub CmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        'setting delete here
        If MfgNameDelete = "Y" Then
            delete()
        Else
            MsgBox("Sorry! You have not right for open this product.", MsgBoxStyle.Critical)
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Update edits whichever record is currently displayed; nothing is reloaded, and MfgNameUpdate
    ''' must be exactly "Y".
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
            txtName.Focus()
        Else
            MsgBox("Sorry! You have not right for open this product.", MsgBoxStyle.Critical)
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' While the grid is visible, the form's Cancel (Escape) key maps to cmdClose, and cmdClose
    ''' hands it back to cmdExit.
    ''' </summary>
    Private Sub cmdGrid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrid.Click
        gridView.Visible = True
        cmdClose.Visible = True
        cmdPrint.Visible = True
        GroupBox2.Visible = True
        lblMsg.Text = ""
        CancelButton = cmdClose
        fillgrid()
        gridView.Focus()
    End Sub

    Private Sub gridView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gridView.Click
        Call GridClick()
    End Sub

    ''' <summary>
    ''' Both a click and a change of current cell load the record, so moving through the grid with
    ''' the arrow keys also changes the record shown.
    ''' </summary>
    Private Sub gridView_CurrentCellChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gridView.CurrentCellChanged
        Call GridClick()
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        cboUpdate.Enabled = False
        gridView.Visible = False
        cmdPrint.Visible = False
        cmdClose.Visible = False
        GroupBox2.Visible = False
        CancelButton = cmdExit
        cboUpdate.Enabled = True
    End Sub

    Private Sub txtName_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtName.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter converts the name to proper case, for example "paneer tikka" to "Paneer
            ' Tikka", and moves to the full rate.
            txtName.Text = StrConv(txtName.Text, VbStrConv.ProperCase, 3)
            txtRateFull.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Cancels an edit by restoring the buttons only. The edited text stays on screen unsaved and
    ''' flagInsert is not reset.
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
    ''' <summary>
    ''' Set once the combo has been filled on focus; selection changes before that are ignored.
    ''' </summary>
    Dim flagfill As Boolean = False
    Private Sub cboUpdate_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboUpdate.GotFocus
        ' The list is refilled on every focus, with the highest codes first, and dropped down
        ' straight away.
        FillCombo(cboUpdate, conSoft, "select FCode from tblFoodMaster order by FCode desc", "FCode", "")
        cboUpdate.DroppedDown = True
        flagfill = True
    End Sub

    Private Sub cboUpdate_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboUpdate.SelectedIndexChanged
        If flagfill = True Then
            Dim code As Decimal
            ' Text that does not parse as a number loads nothing. Invariant formatting keeps a dot
            ' as the decimal point inside the SQL.
            If Decimal.TryParse(cboUpdate.Text, code) Then
                loadindividual("Select * from tblFoodMaster where FCode=" & code.ToString(System.Globalization.CultureInfo.InvariantCulture) & " ")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shared by both rate boxes. It is only meaningful between a KeyDown and the KeyPress of the
    ''' same keystroke.
    ''' </summary>
    Dim nonNumberEntered As Boolean = False

    Private Sub txtRate_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtRateFull.KeyDown
        ' The flag is reset on every key. KeyPress then discards any character flagged here. The
        ' point of either keyboard is let through, shifted keys are not.
        nonNumberEntered = False
        ' Determine whether the keystroke is a number from the top of the keyboard.
        If e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9 OrElse e.Shift Then
            'Determine whether the keystroke is a number from the keypad.
            If e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9 Then
                ' Determine whether the keystroke is a backspace.
                If e.KeyCode <> Keys.Back Then
                    If e.KeyCode <> Keys.Decimal AndAlso (e.KeyCode <> Keys.OemPeriod OrElse e.Shift) Then
                        nonNumberEntered = True
                    End If
                End If
            End If
        End If
        ' Enter turns a blank rate into 0.00 and formats a parsable one to two decimals.
        ' Unparsable text is left as it is, and focus moves to the half rate.
        If e.KeyCode = Keys.Enter Then
            Dim rateFull As Decimal
            If txtRateFull.Text = "" Then
                txtRateFull.Text = "0.00"
            ElseIf Decimal.TryParse(txtRateFull.Text, rateFull) Then
                txtRateFull.Text = Format(rateFull, "0.00")
            End If
            txtRateHalf.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            If txtRateFull.Text <> "" Then
                ' Up formats the rate the same way and moves back to the name box.
                txtRateFull.Text = Format(CDec(txtRateFull.Text), "0.00")
            Else
                txtRateFull.Text = "0.00"
            End If
            txtName.Focus()
        ElseIf e.KeyCode = Keys.F8 Then
            ' F8 removes VAT from a VAT-inclusive rate using rate × 100 / (100 + VAT). For
            ' example, 114 with VAT 14.00 gives 11400 / 114 = 100.00. Val reads blank text as 0.
            txtRateFull.Text = Format(CDec(Val(txtRateFull.Text) * 100 / (Val(100 + Val(txtVat.Text)))), "0.00")
        End If
    End Sub

    ''' <summary>
    ''' Dropping the character here is what enforces the filter; KeyDown alone cannot stop the text
    ''' from changing.
    ''' </summary>
    Private Sub txtRate_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRateFull.KeyPress
        ' If the nonnumeric key or a space is pressed, do not add the entry
        ' to the text box.
        If nonNumberEntered = True Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Applies the same keystroke filter and flag as the full rate box.
    ''' </summary>
    Private Sub txtRateHalf_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtRateHalf.KeyDown
        nonNumberEntered = False
        ' Determine whether the keystroke is a number from the top of the keyboard.
        If e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9 OrElse e.Shift Then
            'Determine whether the keystroke is a number from the keypad.
            If e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9 Then
                ' Determine whether the keystroke is a backspace.
                If e.KeyCode <> Keys.Back Then
                    If e.KeyCode <> Keys.Decimal AndAlso (e.KeyCode <> Keys.OemPeriod OrElse e.Shift) Then
                        nonNumberEntered = True
                    End If
                End If
            End If
        End If
        ' Enter normalises the half rate like the full rate, but it submits instead of moving
        ' focus.
        If e.KeyCode = Keys.Enter Then
            Dim rateHalf As Decimal
            If txtRateHalf.Text = "" Then
                txtRateHalf.Text = "0.00"
            ElseIf Decimal.TryParse(txtRateHalf.Text, rateHalf) Then
                txtRateHalf.Text = Format(rateHalf, "0.00")
            End If
            ' Enter on the half rate submits the form directly while Submit is enabled.
            If cmdSubmit.Enabled Then
                CmdSubmit_Click(Me, e)
            End If
        ElseIf e.KeyCode = Keys.Up Then
            If txtRateHalf.Text <> "" Then
                ' Up formats the half rate and returns to the full rate box.
                txtRateHalf.Text = Format(CDec(txtRateHalf.Text), "0.00")
            Else
                txtRateHalf.Text = "0.00"
            End If
            txtRateFull.Focus()
        ElseIf e.KeyCode = Keys.F8 Then
            ' F8 applies the same VAT removal to the half rate, for example 57 with VAT 14.00
            ' gives 5700 / 114 = 50.00.
            txtRateHalf.Text = Format(CDec(Val(txtRateHalf.Text) * 100 / (Val(100 + Val(txtVat.Text)))), "0.00")
        End If
    End Sub

    Private Sub txtRateHalf_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRateHalf.KeyPress
        ' If the nonnumeric key or a space is pressed, do not add the entry
        ' to the text box.
        If nonNumberEntered = True Then
            e.Handled = True
        End If
    End Sub
End Class
