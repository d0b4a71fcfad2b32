Option Explicit On
Imports System.Data
Imports System.Data.OleDb
''' <summary>
''' Edits rows of tblClass by their Idd and Namee columns. flagInsert decides whether Submit inserts
''' or updates. The button handlers switch the form between a browse state and an edit state by
''' turning whole sets of buttons on and off together.
''' </summary>
Public Class frmClass
    Private rowcounter As Integer
    Private var As String
    Private dbSqlCommand As OleDbCommand
    ''' <summary>
    ''' This is True only after CmdNew_Click. Submit inserts while it is True and updates otherwise.
    ''' GridClick and CmdUpdate_Click set it back to False.
    ''' </summary>
    Private flagInsert As Boolean = False
    Private FullPaid As String
    Private DuplicateValue As Decimal
    Private Id As String
    Private GroupId As String
    ''' <summary>
    ''' Submit sets this to the total marks divided by 100, held as text; for example "250" gives
    ''' "2.5". ClearText empties it.
    ''' </summary>
    Dim TotDiv As String
    ''' <summary>
    ''' Both digit-only boxes share this flag. Their KeyDown handler sets it, and the KeyPress that
    ''' follows for the same key reads it.
    ''' </summary>
    Private nonNumberEntered As Boolean = False

    Private Sub frmClass_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' MaxCode puts the highest Idd into txtId, and that record is then loaded. On an empty
        ' table txtId is "" and the lookup is skipped.
        MaxCode()
        If Not txtId.Text = "" Then
            loadindividual("SELECT * FROM tblClass  where Idd=" & txtId.Text & "")
        End If

        ' The form opens in browse state, with Submit disabled and the grid and its buttons
        ' hidden.
        cmdSubmit.Enabled = False
        flagInsert = False
        gridView.Visible = False
        cmdClose.Visible = False
        cmdPrint.Visible = False
        GroupBox2.Visible = False
        cboUpdate.TabStop = False
        lblMsg.Text = ""
    End Sub

    ''' <summary>
    ''' Writes the highest Idd into txtId, or "" when the table has no rows, because MAX over no
    ''' rows gives NULL (DBNull). ExecuteScalar needs conSoft to be open already when this runs.
    ''' </summary>
    Private Sub MaxCode()
        Dim mydataset As New DataSet
        Dim adp As OleDbDataAdapter
        Dim mycommand As OleDbCommand
        strQuery = "Select max(Idd) from tblClass "
        mycommand = New OleDbCommand(strQuery, conSoft)
        adp = New OleDbDataAdapter(mycommand)
        adp.Fill(mydataset)
        txtId.Text = IIf(IsDBNull(mycommand.ExecuteScalar), "", mycommand.ExecuteScalar())
        adp.Dispose()
        mydataset.Dispose()
        mycommand.Dispose()
    End Sub


    ''' <summary>
    ''' Works out the next id as the highest Idd plus 1; for example, a maximum of 7 gives "8", and
    ''' an empty table gives "1". The id is written to txtId and also returned.
    ''' </summary>
    Private Function AutoCode() As String
        Dim mydataset As New DataSet
        Dim adp As OleDbDataAdapter
        Dim mycommand As OleDbCommand
        Dim strcode As String
        strQuery = "Select max(Idd) from tblClass "
        mycommand = New OleDbCommand(strQuery, conSoft)
        adp = New OleDbDataAdapter(mycommand)
        adp.Fill(mydataset)
        strcode = IIf(IsDBNull(mycommand.ExecuteScalar), "", mycommand.ExecuteScalar())
        If strcode = "" Then
            txtId.Text = "1"
        Else
            ' The text is converted to a number for the addition, and the sum goes back into the
            ' box as text.
            txtId.Text = strcode + 1
        End If
        adp.Dispose()
        mydataset.Dispose()
        mycommand.Dispose()
        Return txtId.Text
    End Function


    Private Sub Submit()
        Dim mystr() As String
        Try

            ' Val turns text that is not numeric into 0, so an empty box gives "0".
            TotDiv = Val(txtTotMarks.Text) / 100

            ' A blank class name stops here, before any SQL is built.
            If txtClass.Text = "" Then
                MsgBox("Plese enter Class.")
                txtClass.Focus()
                Exit Sub
            End If
            If flagInsert = False Then
                ReDim mystr(4)
                mystr(0) = "Update tblClass Set Namee='"
                ' Single quotes are doubled so the name stays inside its SQL string literal; for
                ' example, O'Neil becomes O''Neil.
                mystr(1) = Replace(txtClass.Text, "'", "''")
                mystr(2) = "' where Idd="
                ' Val keeps the id numeric; for example, "12" gives 12.
                mystr(3) = Val(txtId.Text)
                mystr(4) = " "
                strQuery = String.Concat(mystr)
                getSQLResult(strQuery, False)
                lblMsg.Text = "Update Successfully."
                cmdUpdate.Focus()
            Else
                ' The id is worked out again just before the insert, replacing the one CmdNew
                ' showed. Only Idd and Namee are written.
                AutoCode()
                ReDim mystr(4)
                mystr(0) = "insert into tblClass(Idd,Namee) values( "
                mystr(1) = txtId.Text
                mystr(2) = ",'"
                mystr(3) = Replace(txtClass.Text, "'", "''")
                mystr(4) = "')"
                strQuery = String.Concat(mystr)
                getSQLResult(strQuery, False)
                lblMsg.Text = "Save Successfully."
                cmdNew.Focus()
            End If

            ' Puts the form back into browse state after a successful save.
            cmdNew.Enabled = True
            cmdUpdate.Enabled = True
            cmdDelete.Enabled = True
            cmdExit.Enabled = True
            cmdGrid.Enabled = True
            cmdSubmit.Enabled = False
            gridView.Visible = False
            cmdClose.Visible = False
            cmdNew.Focus()

        Catch ex As Exception
            ' On any failure the message is shown and the buttons stay in edit state, because the
            ' reset above is skipped.
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Reads the Idd from column 0 of the current grid row, loads that record and switches to
    ''' update mode. Both grid click and cell change call this, so moving with the keyboard also
    ''' loads records.
    ''' </summary>
    Private Sub GridClick()
        If gridView.VisibleRowCount > 0 Then
            Dim ridx As Integer = gridView.CurrentRowIndex
            rowcounter = ridx
            strQuery = "select * " & _
                    "from tblClass " & _
                    "where Idd =" & gridView.Item(ridx, 0) & ""
            loadindividual(strQuery)
            flagInsert = False
        End If
    End Sub

    Private Sub fillgrid()
        Try
            ' Sets four columns, each 100 wide, but only when rows came back.
            strQuery = "select Idd,Namee as [Class], TotalMarks,NoofSub from tblClass  order by Idd"
            mytable = getSQLResult(strQuery, False)
            gridView.DataSource = mytable
            If mytable.Rows.Count > 0 Then
                Dim ColArray() As Integer = {100, 100, 100, 100}
                SetGridColWidth(mytable, gridView, ColArray, "Ralridex")
                gridView.ReadOnly = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Asks for confirmation, deletes the shown Idd, and then shows the record with the highest
    ''' remaining Idd if there is one.
    ''' </summary>
    Private Sub delete()
        Try
            Dim dl As DialogResult
            dl = MessageBox.Show("Do you want to delete the record ?", "Soft", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If dl = Windows.Forms.DialogResult.No Then
                Exit Sub
            Else
                ' Val makes sure only a number ends up in the WHERE clause.
                getSQLResult("Delete * from tblClass where Idd=" & Val(txtId.Text) & "  ", False)
                MaxCode()
                If Not txtId.Text = "" Then
                    loadindividual("SELECT * FROM tblClass  where Idd=" & txtId.Text & "")
                End If
                lblMsg.Text = "Delete successfully."
                cmdDelete.Focus()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Fills txtId and txtClass from the first row the query returns. An empty result clears all
    ''' the fields through ClearText.
    ''' </summary>
    Private Sub loadindividual(ByVal strsql As String)
        Try
            Dim mydataset As New DataSet
            mydataset.Clear()
            Dim adp As New OleDbDataAdapter(strsql, conSoft)
            adp.Fill(mydataset, "tblClass")
            Dim ds As DataRow
            If Not mydataset.Tables("tblClass").Rows.Count = 0 Then
                ds = mydataset.Tables("tblClass").Rows(0)
                txtId.Text = ds.Item("Idd").ToString
                txtClass.Text = ds.Item("Namee").ToString
                adp.Dispose()
                mydataset.Dispose()
            Else
                ClearText()
            End If
        Catch
            MsgBox(Err.Description)
        End Try

    End Sub

    ''' <summary>
    ''' Empties the id, class, total marks and subject-count boxes, and TotDiv.
    ''' </summary>
    Private Sub ClearText()
        Try
            txtId.Text = ""
            txtClass.Text = ""
            txtTotMarks.Text = ""
            TotDiv = ""
            txtNoofSub.Text = ""
        Catch
            MsgBox(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Enters insert mode. The browse buttons are turned off, the fields are cleared, the next id
    ''' is shown and flagInsert is set.
    ''' </summary>
    Private Sub CmdNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNew.Click
        cmdNew.Enabled = False
        cmdUpdate.Enabled = False
        cmdDelete.Enabled = False
        cmdGrid.Enabled = False
        cmdSubmit.Enabled = True
        ClearText()
        AutoCode()
        flagInsert = True
        lblMsg.Text = ""
        txtClass.Focus()

    End Sub

    Private Sub CmdSubmit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSubmit.Click
        Submit()
    End Sub

    ''' <summary>
    ''' Closes the form and then disposes it.
    ''' </summary>
    Private Sub CmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub CmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        delete()
    End Sub

    Private Sub CmdUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdate.Click
        ' Editing is allowed only when MfgNameUpdate is "Y". Otherwise a message is shown and
        ' nothing changes. The edit applies to the record currently shown.
        If MfgNameUpdate = "Y" Then
            flagInsert = False
            cmdNew.Enabled = False
            cmdUpdate.Enabled = False
            cmdDelete.Enabled = False
            cmdGrid.Enabled = False
            cmdSubmit.Enabled = True
            lblMsg.Text = ""
        Else
            MsgBox("Sorry! You have not right for open this product.", MsgBoxStyle.Critical)
            Exit Sub
        End If
    End Sub

    Private Sub cmdGrid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrid.Click
        gridView.Visible = True
        cmdClose.Visible = True
        cmdPrint.Visible = True
        GroupBox2.Visible = True
        ' While the grid is open, Escape triggers cmdClose. cmdClose_Click hands Escape back to
        ' cmdExit.
        Me.CancelButton = cmdClose
        lblMsg.Text = ""
        fillgrid()
        gridView.Focus()
    End Sub

    Private Sub gridView_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles gridView.Click
        GridClick()
    End Sub

    Private Sub gridView_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles gridView.CurrentCellChanged
        GridClick()
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.CancelButton = cmdExit
        gridView.Visible = False
        cmdPrint.Visible = False
        cmdClose.Visible = False
        GroupBox2.Visible = False
    End Sub

    ''' <summary>
    ''' Leaves edit mode, but only when Submit is enabled. The field contents and flagInsert are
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

    Private Sub cboUpdate_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboUpdate.GotFocus
        ' The list is refilled with the newest Idd first each time the box gets focus, then
        ' dropped open.
        FillCombo(cboUpdate, conSoft, "select Idd from tblClass  order by Idd desc ", "Idd", "")
        Me.cboUpdate.DroppedDown = True
    End Sub

    Private Sub cboUpdate_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboUpdate.SelectedIndexChanged
        ' Skips empty text and the type name a data-bound item can show while binding.
        If Not cboUpdate.Text = "System.Data.DataRowView" And Not cboUpdate.Text = "" Then
            loadindividual("Select * from tblClass where Idd=" & Val(cboUpdate.Text) & " ")
        End If
    End Sub

    ''' <summary>
    ''' Digits on the main row, digits on the number pad and Backspace pass. Any other key sets the
    ''' flag so that KeyPress swallows its character.
    ''' </summary>
    Private Sub txtNoofSub_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtNoofSub.KeyDown
        nonNumberEntered = False
        If e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9 Then
            If e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9 Then
                If e.KeyCode <> Keys.Back Then
                    nonNumberEntered = True
                End If
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            ' Enter submits here even when Submit is disabled, unlike in txtClass.
            CmdSubmit_Click(Me, e)
        ElseIf e.KeyCode = Keys.Up Then
            txtTotMarks.Focus()
        End If
    End Sub

    Private Sub txtClass_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtClass.KeyDown
        ' Enter submits only while the Submit button is enabled.
        If e.KeyCode = Keys.Enter AndAlso cmdSubmit.Enabled Then
            CmdSubmit_Click(Me, e)
        End If
    End Sub

    ''' <summary>
    ''' Uses the same digit filter. Enter and Up move focus forward and back through class, total
    ''' marks and subject count.
    ''' </summary>
    Private Sub txtTotMarks_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtTotMarks.KeyDown
        nonNumberEntered = False
        If e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9 Then
            If e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9 Then
                If e.KeyCode <> Keys.Back Then
                    nonNumberEntered = True
                End If
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            txtNoofSub.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtClass.Focus()
        End If
    End Sub

    Private Sub txtTotMarks_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTotMarks.KeyPress
        If nonNumberEntered Then
            ' Marking the key as handled stops the character from reaching the box.
            e.Handled = True
        End If

    End Sub

    Private Sub txtNoofSub_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtNoofSub.KeyPress
        ' Uses the same suppression as txtTotMarks_KeyPress, based on the flag set in
        ' txtNoofSub_KeyDown.
        If nonNumberEntered Then
            e.Handled = True
        End If
    End Sub
End Class
