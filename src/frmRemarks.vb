''' <summary>
''' Maintains the rows of tblRemarks: a grid lists SlNo, ShortCut and Remarks, and a grid click, a
''' grid cell change or a pick in cboUpdate loads one full row into the text boxes through load. New
''' fills generated SlNo and ShortCut values and sets flagInsert, while Update clears it. Submit
''' then builds an insert or an update from the boxes according to that flag, runs it on the shared
''' conSoft connection and refreshes the grid. Delete removes the row named in txtSlNo after a
''' confirmation. The button handlers toggle which buttons are enabled between editing and browsing,
''' and the key handlers move focus with Enter and Up.
''' </summary>
Public Class frmRemarks

    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Row index of the grid row last loaded by GridClick.
    ''' </summary>
    Dim rowcounter As Integer
    ''' <summary>
    ''' Shared result buffer; AutoCode and AutoCodeCode each overwrite it before returning it.
    ''' </summary>
    Dim var As String
    Private dbSqlCommand As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' True from New until a save, and it makes Submit insert rather than update; Load, GridClick,
    ''' Update and a finished Submit set it back to False.
    ''' </summary>
    Private flagInsert As Boolean = False
    Dim FullPaid As String
    Dim DuplicateValue As Decimal
    Dim GroupId, SubGroupId, CompositionId, CompanyId As String
    Dim BatchId, GodownId As String
    Dim flagInsertBatch As Boolean = False
    ''' <summary>
    ''' Set by txtShortCutKey_KeyDown and read by txtShortCutKey_KeyPress, which fires after KeyDown
    ''' for the same keystroke.
    ''' </summary>
    Dim nonNumberEntered As Boolean = False
    Dim OrderByy As String

    Private Sub frmRemarks_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            ' With no filter, this fills the boxes from whichever row the provider returns first,
            ' or blanks them if the table is empty.
            load("select * from tblRemarks ")

            fillgrid()
            flagInsert = False
            lblMsg.Text = ""
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Doubles each single quote so the value can sit inside a '...' literal of the SQL built here,
    ''' e.g. O'Neil becomes O''Neil.
    ''' </summary>
    Private Function SqlText(ByVal value As String) As String
        Return Replace(value, "'", "''")
    End Function

    ''' <summary>
    ''' Builds the next serial as "R" plus one more than the number after the first character of
    ''' the highest SlNo, taken by length and then by text. Example: "R12" gives "R13"; an empty
    ''' table gives "R1".
    ''' </summary>
    Private Function AutoCode() As String

        strQuery = "Select top 1 SlNo from tblRemarks order by Len(SlNo) desc, SlNo desc "
        Dim da As OleDb.OleDbDataAdapter
        Dim cmd As OleDb.OleDbCommand
        Dim Ds As DataSet
        Dim id As String
        Ds = New DataSet
        cmd = New OleDb.OleDbCommand(strQuery, conSoft)
        da = New OleDb.OleDbDataAdapter(cmd)
        da.Fill(Ds)
        ' ExecuteScalar runs the query a second time and needs conSoft already open, because
        ' unlike Fill it does not open the connection itself. On an empty table it returns Nothing
        ' rather than DBNull, and Nothing compares equal to "" below, so the table still gets
        ' "R1".
        id = IIf(IsDBNull(cmd.ExecuteScalar), "", cmd.ExecuteScalar)
        If id = "" Then
            var = "R1"
        Else
            var = Ds.Tables(0).Rows(0)(0)
            Dim intvar As String
            ' Mid drops the first character, so "R12" gives "12"; adding 1 to that string converts
            ' it to a number, giving 13.
            intvar = Mid(var, 2, var.Length)
            intvar = intvar + 1
            var = "R" & intvar
        End If
        da.Dispose()
        Ds.Dispose()
        cmd.Dispose()
        Return var
    End Function

    ''' <summary>
    ''' Same lookup as AutoCode but returns only the incremented number, so the default shortcut key
    ''' matches the SlNo digits: "R12" gives "13", and an empty table gives "1".
    ''' </summary>
    Private Function AutoCodeCode() As String

        strQuery = "Select top 1 SlNo from tblRemarks order by Len(SlNo) desc, SlNo desc "
        Dim da As OleDb.OleDbDataAdapter
        Dim cmd As OleDb.OleDbCommand
        Dim Ds As DataSet
        Dim id As String
        Ds = New DataSet
        cmd = New OleDb.OleDbCommand(strQuery, conSoft)
        da = New OleDb.OleDbDataAdapter(cmd)
        da.Fill(Ds)
        id = IIf(IsDBNull(cmd.ExecuteScalar), "", cmd.ExecuteScalar)
        If id = "" Then
            var = "1"
        Else
            var = Ds.Tables(0).Rows(0)(0)
            Dim intvar As String
            intvar = Mid(var, 2, var.Length)
            var = intvar + 1
        End If
        da.Dispose()
        Ds.Dispose()
        cmd.Dispose()
        Return var
    End Function


    Private Sub Submit()
        Try

            ' An empty Remarks box stops the save before any SQL is built.
            If txtRemarks.Text = "" Then
                MsgBox("Please enter Remarks.")
                txtRemarks.Focus()
                Exit Sub
            End If

            If flagInsert = True Then

                ' If the SlNo shown since New now exists, both codes are generated again, so the
                ' insert does not reuse that SlNo.
                If isidexist("select count(SlNo) from tblRemarks where  SLNo = '" & SqlText(txtSlNo.Text) & "' ") = True Then
                    txtSlNo.Text = AutoCode()

                    txtShortCutKey.Text = AutoCodeCode()
                End If

                strQuery = "insert into tblRemarks(UserIdNew,SlNo,ShortCut,Remarks,One,Two,Three,Four,Five) values( '" & SqlText(UserId) & "','" & SqlText(txtSlNo.Text) & "','" & SqlText(txtShortCutKey.Text) & "'," _
             & "'" & SqlText(txtRemarks.Text) & "','" & SqlText(txtOne.Text) & "','" & SqlText(txtTwo.Text) & "','" & SqlText(txtThree.Text) & "','" & SqlText(txtFour.Text) & "','" & SqlText(txtFive.Text) & "')"


            ElseIf flagInsert = False Then

                ' The row is found by txtSlNo and SlNo is set to that same value, so editing
                ' txtSlNo changes which row is updated instead of renaming the current one.
                strQuery = "update tblRemarks set UserIdUpdate='" & SqlText(UserId) & "',SlNo='" & SqlText(txtSlNo.Text) & "',ShortCut='" _
                & SqlText(txtShortCutKey.Text) & "',Remarks='" & SqlText(txtRemarks.Text) & "',One='" & SqlText(txtOne.Text) & "',Two='" & SqlText(txtTwo.Text) & "',Three='" & SqlText(txtThree.Text) & "',Four='" & SqlText(txtFour.Text) & "',Five='" & SqlText(txtFive.Text) _
                & "'where SLNo='" & SqlText(txtSlNo.Text) & "'  "


            Else
                MsgBox("Invalid Update")
            End If
            ' The connection is opened only when closed and is left open afterwards.
            If conSoft.State = ConnectionState.Closed Then
                conSoft.Open()
            End If
            dbSqlCommand = New OleDb.OleDbCommand()
            dbSqlCommand.Connection = conSoft
            dbSqlCommand.CommandText = strQuery
            dbSqlCommand.CommandType = CommandType.Text
            dbSqlCommand.ExecuteNonQuery()
            fillgrid()
            cmdNew.Enabled = True
            cmdUpdate.Enabled = True
            cmdDelete.Enabled = True
            cmdSubmit.Enabled = False
            cmdExit.Enabled = True
            cmdNew.Focus()
            ' The message is chosen here, before flagInsert is reset below; swapping the order
            ' would always report an update.
            If flagInsert = True Then
                lblMsg.Text = "Save Successfully."
                cmdNew.Focus()
            Else
                lblMsg.Text = "Update Successfully."
                cmdUpdate.Focus()
            End If
            flagInsert = False

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    Private Sub GridClick()

        ' Guards against reading a row from an empty grid.
        If gridView.VisibleRowCount > 0 Then
            Dim i As Integer
            i = gridView.CurrentRowIndex
            rowcounter = i
            ' Column 0 is SlNo because fillgrid selects it first.
            strQuery = "select * from tblRemarks where SlNo ='" & gridView.Item(i, 0) & "' "
            load(strQuery)
            ' A grid click during New turns the pending save into an update of the clicked row.
            flagInsert = False
        End If


    End Sub


    Private Sub fillgrid()
        Try
            ' SlNo is ordered as text, so "R10" sorts before "R2".
            strQuery = "select SlNo,ShortCut as [Key],Remarks from tblRemarks order by SLNo"

            mytable = getSQLResult(strQuery, False)
            gridView.DataSource = mytable
            ' The three widths match the three selected columns in order.
            SetGridColWidth(mytable, gridView, New Integer() {40, 50, 500}, "Kiran")
            gridView.ReadOnly = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    Private Sub Delete()
        Try


            Dim dr As DialogResult
            dr = MessageBox.Show("Do you want to delete the record ?", "Soft", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If dr = DialogResult.No Then Exit Sub
            ' Deletes by the SlNo in the box, not by the grid selection.
            strQuery = "Delete * from tblRemarks where SLNo='" & SqlText(txtSlNo.Text) & "'  "

            getSQLResult(strQuery, False)

            ' Shows the first remaining row, or blanks the boxes when none are left.
            load("SELECT * FROM tblRemarks")
            lblMsg.Text = "Delete  successfully."
            fillgrid()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Copies the first row of any query result into the boxes, so the query must return the eight
    ''' columns named below; with no rows, every box is blanked.
    ''' </summary>
    Private Sub load(ByVal strsql As String)
        Try


            Dim DataAdapter As OleDb.OleDbDataAdapter                   ' Object.
            Dim myDataset As DataSet                           ' Object.


            myDataset = New DataSet                             ' Getting instance.
            myDataset.Clear()                                   ' Getting blank records.
            DataAdapter = New OleDb.OleDbDataAdapter(strsql, conSoft)  ' Getting records.
            DataAdapter.Fill(myDataset, "tblRemarks")
            If myDataset.Tables("tblRemarks").Rows.Count > 0 Then
                Dim myrow As DataRow
                myrow = myDataset.Tables("tblRemarks").Rows(0)
                txtSlNo.Text = myrow("SlNo").ToString
                txtShortCutKey.Text = myrow("ShortCut").ToString
                txtRemarks.Text = myrow("Remarks").ToString
                txtOne.Text = myrow("One").ToString
                txtTwo.Text = myrow("Two").ToString
                txtThree.Text = myrow("Three").ToString
                txtFour.Text = myrow("Four").ToString
                txtFive.Text = myrow("Five").ToString



                DataAdapter.Dispose()                          ' Disposing Object.
                myDataset.Dispose()                            ' Disposing object.
            Else
                txtSlNo.Text = ""
                txtShortCutKey.Text = ""
                txtRemarks.Text = ""

                txtOne.Text = ""
                txtTwo.Text = ""
                txtThree.Text = ""
                txtFour.Text = ""
                txtFive.Text = ""

            End If
        Catch
            ' Any failure, such as a missing column, is shown in a message box and the boxes keep
            ' whatever was already filled.
            MsgBox(Err.Description)
        End Try

    End Sub

    Private Sub CmdNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNew.Click
        ' Leaves only Submit enabled among these buttons until a save or cmdOut2 restores them.
        cmdNew.Enabled = False
        cmdUpdate.Enabled = False
        cmdDelete.Enabled = False

        cmdExit.Enabled = False
        cmdSubmit.Enabled = True


        txtSlNo.Text = AutoCode()
        txtShortCutKey.Text = AutoCodeCode()

        flagInsert = True

        txtRemarks.Text = ""

        txtOne.Text = ""
        txtTwo.Text = ""
        txtThree.Text = ""
        txtFour.Text = ""
        txtFive.Text = ""


        txtShortCutKey.Focus()


    End Sub

    Private Sub CmdSubmit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSubmit.Click
        Submit()
    End Sub

    Private Sub CmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub CmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        Delete()
    End Sub

    ''' <summary>
    ''' Nothing is reloaded, so the edit applies to the row already shown, and Submit finds it by
    ''' txtSlNo.
    ''' </summary>
    Private Sub CmdUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdate.Click

        flagInsert = False

        cmdNew.Enabled = False
        cmdUpdate.Enabled = False
        cmdDelete.Enabled = False

        cmdExit.Enabled = False
        cmdSubmit.Enabled = True

        lblMsg.Text = ""

        txtRemarks.Focus()

    End Sub

    Private Sub gridView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        GridClick()

    End Sub

    Private Sub gridView_CurrentCellChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        GridClick()
    End Sub



    ''' <summary>
    ''' Each focus reloads the list from the table and opens it, so newly saved rows appear.
    ''' </summary>
    Private Sub cboUpdate_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboUpdate.GotFocus

        FillCombo(cboUpdate, conSoft, "select SlNo from tblRemarks  order by SlNo ", "SlNo", "")
        cboUpdate.DroppedDown = True

    End Sub

    ''' <summary>
    ''' Fills the boxes from the chosen SlNo without changing the grid selection.
    ''' </summary>
    Private Sub cboUpdate_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboUpdate.SelectedIndexChanged
        load("select * from tblRemarks where SlNo='" & SqlText(cboUpdate.Text) & "' ")
    End Sub

    ''' <summary>
    ''' Both a click and a cell change through the keyboard reload the current row.
    ''' </summary>
    Private Sub gridView_Click1(ByVal sender As Object, ByVal e As System.EventArgs) Handles gridView.Click
        GridClick()
    End Sub

    Private Sub gridView_CurrentCellChanged1(ByVal sender As Object, ByVal e As System.EventArgs) Handles gridView.CurrentCellChanged
        GridClick()
    End Sub

    ''' <summary>
    ''' Restores the browsing buttons without saving, and leaves flagInsert and the box contents
    ''' unchanged.
    ''' </summary>
    Private Sub cmdOut2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOut2.Click
        cmdNew.Enabled = True
        cmdUpdate.Enabled = True
        cmdDelete.Enabled = True

        cmdSubmit.Enabled = False
        cmdExit.Enabled = True
    End Sub



    Private Sub txtShortCutKey_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtShortCutKey.KeyDown
        nonNumberEntered = False

        ' Only keys 1 to 9 on either row and Backspace are allowed through, so 0 is blocked as
        ' well; typing "10" keeps only the 1.
        If Not (e.KeyCode >= Keys.D1 And e.KeyCode <= Keys.D9) Then
            If Not (e.KeyCode >= Keys.NumPad1 And e.KeyCode <= Keys.NumPad9) Then
                If Not e.KeyCode = Keys.Back Then
                    nonNumberEntered = True
                End If
            End If
        End If

        ' Enter counts as a non-number too, so it inserts no character and only moves focus on.
        If e.KeyCode = Keys.Enter Then

            Me.txtRemarks.Focus()

        End If


    End Sub


    Private Sub txtRemarks_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtRemarks.KeyDown
        If e.KeyCode = Keys.Enter Then


        End If
        ' Enter has no effect here; Up goes back to the shortcut box.
        If e.KeyCode = Keys.Up Then
            Me.txtShortCutKey.Focus()
        End If
    End Sub

    Private Sub txtOne_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtOne.KeyDown
        If e.KeyCode = Keys.Enter Then


        End If
        ' Up returns to Remarks; Enter is ignored.
        If e.KeyCode = Keys.Up Then
            Me.txtRemarks.Focus()
        End If
    End Sub

    Private Sub txtTwo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtTwo.KeyDown
        ' Enter and Up walk the chain One, Two, Three, Four, Five forward and back.
        If e.KeyCode = Keys.Enter Then
            Me.txtThree.Focus()
        End If
        If e.KeyCode = Keys.Up Then
            Me.txtOne.Focus()
        End If
    End Sub

    Private Sub txtThree_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtThree.KeyDown
        If e.KeyCode = Keys.Enter Then
            Me.txtFour.Focus()
        End If
        If e.KeyCode = Keys.Up Then
            Me.txtTwo.Focus()
        End If
    End Sub

    Private Sub txtFour_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtFour.KeyDown
        If e.KeyCode = Keys.Enter Then
            Me.txtFive.Focus()
        End If
        If e.KeyCode = Keys.Up Then
            Me.txtThree.Focus()
        End If
    End Sub

    Private Sub txtFive_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtFive.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Saves only while cmdSubmit is enabled, that is after New or Update.
            If Me.cmdSubmit.Enabled Then Me.CmdSubmit_Click(Me, e)
        End If
        ' Up returns to txtFour.
        If e.KeyCode = Keys.Up Then
            Me.txtFour.Focus()
        End If
    End Sub

    Private Sub txtShortCutKey_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtShortCutKey.KeyPress
        ' Suppresses the character that the KeyDown of the same keystroke marked as disallowed.
        If nonNumberEntered = True Then
            ' Stop the character from being entered into the control.
            e.Handled = True
        End If
    End Sub
End Class
