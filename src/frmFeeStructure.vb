''' <summary>
''' Edits the per-class fee amounts in tblFeeStructure and four shared charges in tblFeeStructure2,
''' using the shared connection conSoft and the shared strQuery text. On load the form shows the
''' entry with the highest EntryNo and the first shared-charge row. The grid, the cboUpdate list and
''' delete all pass a row query to loadindividual, which fills the edit boxes. New or Update enables
''' cmdSubmit, and Submit formats every amount box with NotNull, then either updates the row for the
''' chosen class or inserts a new row under a code from AutoCode. On each amount box a KeyDown and
''' KeyPress pair, joined by nonNumberEntered, filters keys and moves focus on Enter.
''' </summary>
Public Class frmFeeStructure
    ''' <summary>
    ''' GridClick sets this to the grid row it last loaded.
    ''' </summary>
    Dim rowcounter As Integer
    ''' <summary>
    ''' Scratch text for AutoCode. It first holds the old code and then the incremented number.
    ''' </summary>
    Dim var As String
    Dim dbSqlCommand As OleDb.OleDbCommand
    ''' <summary>
    ''' Set True by New and False by Load, Update and grid picks.
    ''' </summary>
    Dim flagInsert As Boolean = False
    Dim FullPaid As String
    Dim DuplicateValue As Decimal
    ''' <summary>
    ''' Key that DeleteMode uses to choose the row it flags.
    ''' </summary>
    Dim Id, GroupId As String
    ''' <summary>
    ''' Every amount box's KeyDown writes this flag, and the KeyPress of the same keystroke reads
    ''' it. One flag serves all boxes because only the focused box gets both events.
    ''' </summary>
    Dim nonNumberEntered As Boolean = False
    ''' <summary>
    ''' Order matters here. MaxCode must put the newest EntryNo into txtEntryNo before
    ''' loadindividual reads that box, so the form opens on the latest entry. With an empty table
    ''' the box is blank, the query finds no row, and ClearText runs.
    ''' </summary>
    Private Sub frmFeeStructure_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FillCombo(cboClass, conSoft, "select Namee from tblClass  order by Idd", "Namee", "")
        MaxCode()
        loadindividual("SELECT * FROM tblFeeStructure  where EntryNo='" & Replace(txtEntryNo.Text, "'", "''") & "'")
        ' The shared charges load separately from the per-class row. They do not depend on the
        ' entry shown.
        LoadFee2("SELECT * FROM tblFeeStructure2")

        ' The form starts in browse mode. Submit stays off until New or Update, and the grid panel
        ' stays hidden until cmdGrid.
        cmdSubmit.Enabled = False
        flagInsert = False
        gridView.Visible = False
        cmdClose.Visible = False
        cmdPrint.Visible = False
        GroupBox2.Visible = False

        ' Keeping cboUpdate out of the tab order stops tabbing from firing its GotFocus refill and
        ' drop-down.
        cboUpdate.TabStop = False
        lblMsg.Text = ""


    End Sub
    ''' <summary>
    ''' Soft delete: after a Yes answer, the row whose Id matches is flagged DeleteMode='Y' and
    ''' stamped with the time. The row is not removed, unlike in delete.
    ''' </summary>
    Private Sub DeleteMode()
        Try
            Dim intt As DialogResult
            Dim CurDate As String
            intt = MessageBox.Show("Do you want to delete the record ?", "Soft", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If intt = DialogResult.No Then
                Exit Sub
            End If
            ' Assigning Now() to a String turns the date into text using the current culture's
            ' format, and that text is then quoted into the SQL.
            CurDate = Now()
            strQuery = "update tblFeeStructure set DeleteMode='Y',DateTime1='" & CurDate & "' where Id='" & Replace(Id, "'", "''") & "'  "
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
    ''' Puts the largest EntryNo into txtEntryNo without changing it, so callers can reload the
    ''' newest entry. The max compares text, which orders codes correctly as long as every code has
    ''' the same width. An empty table returns DBNull, which leaves the box empty.
    ''' </summary>
    Private Sub MaxCode()
        strQuery = "Select max(EntryNo) from tblFeeStructure "
        Dim mydata As New DataSet
        Dim mySqlCmd1 As New OleDb.OleDbCommand(strQuery, conSoft)
        Dim mySqlAdp As New OleDb.OleDbDataAdapter(mySqlCmd1)
        mySqlAdp.Fill(mydata)
        ' IIf evaluates all of its arguments, so the scalar query runs once for the DBNull test
        ' and once more for the value.
        txtEntryNo.Text = IIf(IsDBNull(mySqlCmd1.ExecuteScalar), "", mySqlCmd1.ExecuteScalar)
        mySqlAdp.Dispose()
        mydata.Dispose()
        mySqlCmd1.Dispose()
    End Sub
    ''' <summary>
    ''' Builds the next entry code from the current maximum, writes it to txtEntryNo and returns it.
    ''' Example: the max 'E0000041' gives '0000041' from Mid at position 2, adding 1 gives 42, and
    ''' Format pads that to '0000042', so the result is 'E0000042'.
    ''' </summary>
    Private Function AutoCode() As String
        Dim dbdate As String
        Dim c, d As String
        strQuery = "Select max(EntryNo) from tblFeeStructure "
        Dim mydata As New DataSet
        Dim mySqlCmd1 As New OleDb.OleDbCommand(strQuery, conSoft)
        Dim mySqlAdp As New OleDb.OleDbDataAdapter(mySqlCmd1)
        mySqlAdp.Fill(mydata)
        dbdate = IIf(IsDBNull(mySqlCmd1.ExecuteScalar), "", mySqlCmd1.ExecuteScalar)
        ' An empty table starts the sequence at E0000001.
        If dbdate = "" Then
            txtEntryNo.Text = "E0000001"
        Else
            var = dbdate
            ' Mid drops the leading letter first. Without that, the number conversion on the next
            ' step could not read the text.
            c = Mid(var, 2, var.Length)
            ' Adding 1 to the text '0000041' converts it to a number and gives 42. The + here is
            ' not joining text.
            var = c + 1
            ' The pattern pads to seven digits. Past 9999999 the number widens to eight digits,
            ' and as text such a code compares below E9999999.
            d = Format(CInt(var), "0000000")
            txtEntryNo.Text = "E" & d
        End If


        mySqlAdp.Dispose()
        mydata.Dispose()
        mySqlCmd1.Dispose()

        Return txtEntryNo.Text

    End Function
    ''' <summary>
    ''' Saves the fee row for the class shown in cboClass. Whether it updates or inserts depends
    ''' only on whether tblFeeStructure already has a row for that class. It does not depend on
    ''' whether New or Update opened the edit. The update is keyed by Class, so it changes every row
    ''' with that class name.
    ''' </summary>
    Private Sub Submit()
        Try
            ' NotNull runs first, so blank boxes become '0.00' and the rest become two-decimal
            ' text. If a box holds text CDec cannot read, NotNull throws here, the Catch shows the
            ' message and nothing is saved.
            NotNull()

            ' After NotNull, a blank or zero amount reads '0.00' (for example '0' becomes '0.00'),
            ' so this test rejects both. Focus goes back to the box that needs a value.
            If txtAnnual.Text = "0.00" Or txtAnnual.Text = "" Then
                MsgBox("Plese enter Annual Charge.")
                txtAnnual.Focus()
                Exit Sub
            End If
            If txtTution.Text = "0.00" Or txtTution.Text = "" Then
                MsgBox("Plese enter Tution Fee.")
                txtTution.Focus()
                Exit Sub
            End If
            If txtExam.Text = "0.00" Or txtExam.Text = "" Then
                MsgBox("Plese enter Exam Fee.")
                txtExam.Focus()
                Exit Sub
            End If
            If txtComputerFee.Text <> "" Then
                txtComputerFee.Text = Format(CDec(txtComputerFee.Text), "0.00")
            Else
                txtComputerFee.Text = "0.00"
            End If
            ' Apostrophes in the class name are doubled so the name stays inside the SQL literal;
            ' for example O'Neil becomes O''Neil.
            If isidexist("select count(Class) from tblFeeStructure where  Class = '" & Replace(cboClass.Text, "'", "''") & "' ") Then
                ' Placeholders are bound by position, so the values passed to ExecuteFeeCommand
                ' must follow the '?' order exactly: the user, the three fees and the computer
                ' fee, then the class for the WHERE.
                strQuery = "Update tblFeeStructure Set UserIdUpdate=?,Annual=?,Tution=?,Exam=?,Computer=? where Class=? "
                ExecuteFeeCommand(strQuery, Convert.ToString(UserId), txtAnnual.Text, txtTution.Text, txtExam.Text, txtComputerFee.Text, cboClass.Text)
                lblMsg.Text = "Update Successfully."
                cmdUpdate.Focus()
                GoTo 10
            Else
                ' AutoCode runs again here, not only in New, so the stored code reflects the
                ' maximum at save time. The code shown after pressing New can therefore change on
                ' save.
                AutoCode()
                ' Only seven columns are written. The admission, bus and other amount boxes that
                ' NotNull formats are not stored by this insert.
                strQuery = "insert into tblFeeStructure(UserIdNew,EntryNo,Class,Annual,Tution,Exam,Computer) values(?,?,?,?,?,?,?)"
                ExecuteFeeCommand(strQuery, Convert.ToString(UserId), txtEntryNo.Text, cboClass.Text, txtAnnual.Text, txtTution.Text, txtExam.Text, txtComputerFee.Text)
                lblMsg.Text = "Save Successfully."
                cmdNew.Focus()
                GoTo 10
            End If
10:         cmdNew.Enabled = True
            cmdUpdate.Enabled = True
            cmdDelete.Enabled = True
            cmdExit.Enabled = True
            cmdGrid.Enabled = True
            cmdSubmit.Enabled = False
            gridView.Visible = False
            cmdClose.Visible = False
            cmdNew.Focus()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Runs a parameterized statement on conSoft, adding one parameter per value in the order
    ''' given. OLE DB ignores the '?' names and matches parameters by position. Every value goes in
    ''' as a string, and the provider converts it to the column type. The Using block disposes the
    ''' command even when ExecuteNonQuery throws.
    ''' </summary>
    Private Sub ExecuteFeeCommand(ByVal sql As String, ByVal ParamArray values() As String)
        Using cmd As New OleDb.OleDbCommand(sql, conSoft)
            cmd.CommandType = CommandType.Text
            For Each v As String In values
                cmd.Parameters.AddWithValue("?", v)
            Next
            cmd.ExecuteNonQuery()
        End Using
    End Sub
    ''' <summary>
    ''' Loads the row under the grid's current cell into the edit boxes. Column 0 of the current row
    ''' is read as the EntryNo, which holds because fillgrid selects EntryNo first. Both the grid's
    ''' click and its current-cell change call this method, so moving with the arrow keys also
    ''' reloads the boxes.
    ''' </summary>
    Private Sub GridClick()
        ' An empty grid has no current row, so nothing is loaded.
        If gridView.VisibleRowCount > 0 Then
            Dim r As Integer
            r = gridView.CurrentRowIndex
            rowcounter = r
            strQuery = "select * from tblFeeStructure where EntryNo ='" & Replace(Convert.ToString(gridView(r, 0)), "'", "''") & "'"
            loadindividual(strQuery)
            flagInsert = False
        End If
    End Sub
    ''' <summary>
    ''' Binds every fee row, ordered by entry code, to the grid through the shared mytable. The
    ''' column order in this query decides which column GridClick reads as the key.
    ''' </summary>
    Private Sub fillgrid()
        Try
            strQuery = "select EntryNo,Class,Annual,Tution,Exam,Computer from tblFeeStructure  order by EntryNo"
            mytable = getSQLResult(strQuery, False)
            gridView.DataSource = mytable
            If mytable.Rows.Count > 0 Then
                ' Six widths, one per selected column, in select order.
                Dim colwidth1() As Integer = {100, 100, 100, 100, 100, 100}
                SetGridColWidth(mytable, gridView, colwidth1, "Jordan")
                ' The grid becomes read-only only when rows exist. Edits go through the boxes and
                ' Submit.
                gridView.ReadOnly = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Hard delete of the entry shown in txtEntryNo after a Yes answer. The form then shows the
    ''' newest remaining entry through MaxCode and loadindividual. If no entries remain, the boxes
    ''' are cleared.
    ''' </summary>
    Private Sub delete()
        Try
            Dim intt As DialogResult
            intt = MessageBox.Show("Do you want to delete the record ?", "Soft", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If intt = DialogResult.No Then
                Exit Sub
            End If
            getSQLResult("Delete * from tblFeeStructure where EntryNo='" & Replace(txtEntryNo.Text, "'", "''") & "'  ", False)
            ' The deleted code is gone, so the box is refilled with the current maximum before the
            ' reload.
            MaxCode()
            loadindividual("SELECT * FROM tblFeeStructure  where EntryNo='" & Replace(txtEntryNo.Text, "'", "''") & "'")

            lblMsg.Text = "Delete successfully."
            cmdDelete.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Formats each amount box as two-decimal text: blank becomes '0.00', '12.5' becomes '12.50'
    ''' and '7' becomes '7.00'. CDec follows the current culture. Text it cannot read, such as a
    ''' lone '.', throws, leaves the later boxes untouched and passes the error to the caller. Boxes
    ''' that no query fills keep their text and are only formatted.
    ''' </summary>
    Private Sub NotNull()
        If txtAdmForm.Text = "" Then
            txtAdmForm.Text = "0.00"
        Else
            txtAdmForm.Text = Format(CDec(txtAdmForm.Text), "0.00")
        End If
        If txtAdmFee.Text = "" Then
            txtAdmFee.Text = "0.00"
        Else
            txtAdmFee.Text = Format(CDec(txtAdmFee.Text), "0.00")
        End If
        If txtAnnual.Text = "" Then
            txtAnnual.Text = "0.00"
        Else
            txtAnnual.Text = Format(CDec(txtAnnual.Text), "0.00")
        End If
        If txtTution.Text = "" Then
            txtTution.Text = "0.00"
        Else
            txtTution.Text = Format(CDec(txtTution.Text), "0.00")
        End If
        If txtPupil.Text = "" Then
            txtPupil.Text = "0.00"
        Else
            txtPupil.Text = Format(CDec(txtPupil.Text), "0.00")
        End If
        If txtPoorBoys.Text = "" Then
            txtPoorBoys.Text = "0.00"
        Else
            txtPoorBoys.Text = Format(CDec(txtPoorBoys.Text), "0.00")
        End If
        If txtBookStationary.Text = "" Then
            txtBookStationary.Text = "0.00"
        Else
            txtBookStationary.Text = Format(CDec(txtBookStationary.Text), "0.00")
        End If
        If txtBus.Text = "" Then
            txtBus.Text = "0.00"
        Else
            txtBus.Text = Format(CDec(txtBus.Text), "0.00")
        End If
        If txtDonation.Text = "" Then
            txtDonation.Text = "0.00"
        Else
            txtDonation.Text = Format(CDec(txtDonation.Text), "0.00")
        End If
        If txtHealth.Text = "" Then
            txtHealth.Text = "0.00"
        Else
            txtHealth.Text = Format(CDec(txtHealth.Text), "0.00")
        End If
        If txtExam.Text = "" Then
            txtExam.Text = "0.00"
        Else
            txtExam.Text = Format(CDec(txtExam.Text), "0.00")
        End If
        If txtFunction.Text = "" Then
            txtFunction.Text = "0.00"
        Else
            txtFunction.Text = Format(CDec(txtFunction.Text), "0.00")
        End If
        If txtLibrary.Text = "" Then
            txtLibrary.Text = "0.00"
        Else
            txtLibrary.Text = Format(CDec(txtLibrary.Text), "0.00")
        End If
        If txtMisc.Text = "" Then
            txtMisc.Text = "0.00"
        Else
            txtMisc.Text = Format(CDec(txtMisc.Text), "0.00")
        End If
        If txtComputer.Text = "" Then
            txtComputer.Text = "0.00"
        Else
            txtComputer.Text = Format(CDec(txtComputer.Text), "0.00")
        End If
        If txtComputerFee.Text = "" Then
            txtComputerFee.Text = "0.00"
        Else
            txtComputerFee.Text = Format(CDec(txtComputerFee.Text), "0.00")
        End If
        If txtLateFine.Text = "" Then
            txtLateFine.Text = "0.00"
        Else
            txtLateFine.Text = Format(CDec(txtLateFine.Text), "0.00")
        End If

    End Sub
    ''' <summary>
    ''' Applies the same formatting to the four shared-charge boxes. These are loaded by LoadFee2
    ''' and saved by cmdUpdate2, apart from the per-class fields.
    ''' </summary>
    Private Sub NotNull2()
        If txtElectric.Text = "" Then
            txtElectric.Text = "0.00"
        Else
            txtElectric.Text = Format(CDec(txtElectric.Text), "0.00")
        End If
        If txtMedical.Text = "" Then
            txtMedical.Text = "0.00"
        Else
            txtMedical.Text = Format(CDec(txtMedical.Text), "0.00")
        End If
        If txtSports.Text = "" Then
            txtSports.Text = "0.00"
        Else
            txtSports.Text = Format(CDec(txtSports.Text), "0.00")
        End If
        If txtLibraryNew.Text = "" Then
            txtLibraryNew.Text = "0.00"
        Else
            txtLibraryNew.Text = Format(CDec(txtLibraryNew.Text), "0.00")
        End If

    End Sub
    ''' <summary>
    ''' Runs the given query and copies only the first returned row into the entry, class and fee
    ''' boxes, then formats the boxes with NotNull. When no row comes back, ClearText blanks the
    ''' boxes, txtEntryNo included. Callers pass a query that already has its quotes doubled. Any
    ''' error, including a NotNull conversion failure, is shown from Err.Description.
    ''' </summary>
    Private Sub loadindividual(ByVal strsql As String)

        Try
            Dim lm As New DataSet
            Dim dr As DataRow

            lm.Clear()
            Dim da As New OleDb.OleDbDataAdapter(strsql, conSoft)
            da.Fill(lm, "tblFeeStructure")

            If lm.Tables("tblFeeStructure").Rows.Count > 0 Then
                dr = lm.Tables("tblFeeStructure").Rows(0)
                txtEntryNo.Text = dr.Item("EntryNo").ToString()
                cboClass.Text = dr.Item("Class").ToString()
                txtAnnual.Text = dr.Item("Annual").ToString()
                txtTution.Text = dr.Item("Tution").ToString()
                txtExam.Text = dr.Item("Exam").ToString()
                txtComputerFee.Text = dr.Item("Computer").ToString()
                ' Formatting runs after the copy, so a stored value such as 1500 shows as
                ' '1500.00'.
                NotNull()

                da.Dispose()
                lm.Dispose()
            Else
                ClearText()
                Exit Sub
            End If
        Catch
            MsgBox(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Fills the four shared-charge boxes from the first row the query returns. The load query has
    ''' no WHERE or ORDER BY, so the database decides which row comes first.
    ''' </summary>
    Private Sub LoadFee2(ByVal strsql As String)

        Try
            Dim lm As New DataSet
            Dim dr As DataRow

            lm.Clear()
            Dim da As New OleDb.OleDbDataAdapter(strsql, conSoft)
            da.Fill(lm, "tblFeeStructure2")

            If lm.Tables("tblFeeStructure2").Rows.Count > 0 Then
                dr = lm.Tables("tblFeeStructure2").Rows(0)

                txtElectric.Text = dr.Item("Electric").ToString()
                txtMedical.Text = dr.Item("Medical").ToString()
                txtSports.Text = dr.Item("Sports").ToString()
                txtLibraryNew.Text = dr.Item("Library").ToString()

                NotNull2()

                da.Dispose()
                lm.Dispose()
            Else
                txtElectric.Text = ""
                txtMedical.Text = ""
                txtSports.Text = ""
                txtLibraryNew.Text = ""
                Exit Sub
            End If
        Catch
            MsgBox(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Blanks the entry code and the amount boxes. cboClass and the four shared-charge boxes keep
    ''' their values.
    ''' </summary>
    Private Sub ClearText()
        Try


            txtEntryNo.Text = ""
            txtAdmForm.Text = ""
            txtAdmFee.Text = ""
            txtAnnual.Text = ""
            txtTution.Text = ""
            txtComputerFee.Text = ""
            txtPupil.Text = ""
            txtPoorBoys.Text = ""
            txtBookStationary.Text = ""
            txtBus.Text = ""
            txtDonation.Text = ""
            txtHealth.Text = ""
            txtExam.Text = ""
            txtFunction.Text = ""
            txtLibrary.Text = ""
            txtMisc.Text = ""
            txtComputer.Text = ""
            txtLateFine.Text = ""

        Catch
            MsgBox(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Enters insert mode: navigation is locked and only Submit is enabled until Submit succeeds or
    ''' cmdOut2 cancels. AutoCode shows the next code in txtEntryNo as a preview.
    ''' </summary>
    Private Sub CmdNew_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdNew.Click
        cmdNew.Enabled = False
        cmdUpdate.Enabled = False
        cmdDelete.Enabled = False
        cmdGrid.Enabled = False
        cmdSubmit.Enabled = True

        ClearText()


        AutoCode()
        flagInsert = True
        lblMsg.Text = ""
        ' Focus starts on the class, the first step of the Enter chain.
        cboClass.Focus()

    End Sub
    Private Sub CmdSubmit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSubmit.Click
        Submit()
    End Sub
    Private Sub CmdExit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
        Me.Dispose()
    End Sub
    Private Sub CmdDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        delete()
    End Sub
    ''' <summary>
    ''' Enters edit mode on the entry already shown, but only when the global MfgNameUpdate equals
    ''' 'Y'; otherwise a warning appears and the form stays in browse mode. Nothing is reloaded, so
    ''' Submit saves whatever the boxes hold.
    ''' </summary>
    Private Sub CmdUpdate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdUpdate.Click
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
        End If
    End Sub
    ''' <summary>
    ''' Shows the grid panel and makes cmdClose the form's cancel button, so Esc hides the grid.
    ''' cmdClose_Click hands Esc back to cmdExit.
    ''' </summary>
    Private Sub cmdGrid_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdGrid.Click
        gridView.Visible = True
        cmdClose.Visible = True
        cmdPrint.Visible = True
        GroupBox2.Visible = True
        Me.CancelButton = cmdClose
        lblMsg.Text = ""
        fillgrid()
        gridView.Focus()
    End Sub
    Private Sub gridView_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles gridView.Click
        GridClick()
    End Sub
    ''' <summary>
    ''' Keyboard moves inside the grid raise this event too, so each move of the current cell
    ''' reloads the edit boxes.
    ''' </summary>
    Private Sub gridView_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles gridView.CurrentCellChanged
        GridClick()
    End Sub
    ''' <summary>
    ''' Hides the grid panel without changing the boxes or the mode.
    ''' </summary>
    Private Sub cmdClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.CancelButton = cmdExit
        gridView.Visible = False
        cmdPrint.Visible = False
        cmdClose.Visible = False
        GroupBox2.Visible = False

    End Sub

    ''' <summary>
    ''' Cancels New or Update by restoring the browse buttons. Nothing is reloaded, so the boxes
    ''' keep any unsaved edits.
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
    ''' Queries the entry codes again on every focus, newest first in text order, and opens the list
    ''' so a pick can follow at once.
    ''' </summary>
    Private Sub cboUpdate_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboUpdate.GotFocus
        FillCombo(cboUpdate, conSoft, "select EntryNo from tblFeeStructure  order by EntryNo desc ", "EntryNo", "")
        cboUpdate.DroppedDown = True
    End Sub
    ''' <summary>
    ''' Picking an entry loads it into the edit boxes. Apostrophes in the code are doubled so it
    ''' stays inside the SQL literal.
    ''' </summary>
    Private Sub cboUpdate_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboUpdate.SelectedIndexChanged
        loadindividual("Select * from tblFeeStructure where EntryNo='" & Replace(cboUpdate.Text, "'", "''") & "' ")

    End Sub
    ''' <summary>
    ''' Opens the class list on focus. Pressing Enter in the combo then moves to txtAnnual and skips
    ''' the admission boxes.
    ''' </summary>
    Private Sub cboAgainst_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboClass.GotFocus
        cboClass.DroppedDown = True
    End Sub
    Private Sub cboClass_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboClass.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtAnnual.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Numeric filter shared by every amount box: KeyDown decides and KeyPress for the same
    ''' keystroke swallows the character. Allowed keys are top-row and keypad digits, Backspace and
    ''' a decimal point from the keypad or the main keyboard. Enter is also flagged, so its
    ''' character is swallowed after the formatting below runs.
    ''' </summary>
    Private Sub txtAdmForm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAdmForm.KeyDown
        nonNumberEntered = False
        If e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9 Then
            If e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9 Then
                If e.KeyCode <> Keys.Back Then
                    If e.KeyCode <> Keys.Decimal AndAlso (e.KeyCode <> Keys.OemPeriod OrElse e.Shift) Then
                        nonNumberEntered = True
                    End If
                End If
            End If
        End If
        ' Enter formats the box to two decimals and moves on. A box holding only "." makes CDec
        ' throw, and the error is shown while focus stays in the box.
        If e.KeyCode = Keys.Enter Then
            Try
                If txtAdmForm.Text <> "" Then
                    txtAdmForm.Text = Format(CDec(txtAdmForm.Text), "0.00")
                Else
                    txtAdmForm.Text = "0.00"
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub
            End Try
            ' This is the first Enter chain: AdmForm, AdmFee, Annual, Tution, Exam, then
            ' ComputerFee. Up walks back along it.
            txtAdmFee.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            cboClass.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Uses the same key filter, and Enter moves to txtAnnual. CDec has no Try here, so text it
    ''' cannot read raises the exception out of this handler.
    ''' </summary>
    Private Sub txtAdmFee_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAdmFee.KeyDown
        nonNumberEntered = False
        If e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9 Then
            If e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9 Then
                If e.KeyCode <> Keys.Back Then
                    If e.KeyCode <> Keys.Decimal AndAlso (e.KeyCode <> Keys.OemPeriod OrElse e.Shift) Then
                        nonNumberEntered = True
                    End If
                End If
            End If
        End If

        If e.KeyCode = Keys.Enter Then
            If txtAdmFee.Text <> "" Then
                txtAdmFee.Text = Format(CDec(txtAdmFee.Text), "0.00")
            Else
                txtAdmFee.Text = "0.00"
            End If
            txtAnnual.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtAdmForm.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Up from here goes to cboClass, not txtAdmFee, so going back skips the admission boxes.
    ''' </summary>
    Private Sub txtAnnual_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAnnual.KeyDown
        nonNumberEntered = False
        If e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9 Then
            If e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9 Then
                If e.KeyCode <> Keys.Back Then
                    If e.KeyCode <> Keys.Decimal AndAlso (e.KeyCode <> Keys.OemPeriod OrElse e.Shift) Then
                        nonNumberEntered = True
                    End If
                End If
            End If
        End If

        If e.KeyCode = Keys.Enter Then
            Try
                If txtAnnual.Text <> "" Then
                    txtAnnual.Text = Format(CDec(txtAnnual.Text), "0.00")
                Else
                    txtAnnual.Text = "0.00"
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub
            End Try
            txtTution.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            cboClass.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Enter moves to txtExam and Up moves to txtAnnual. A CDec error is shown and focus stays
    ''' here.
    ''' </summary>
    Private Sub txtTution_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtTution.KeyDown
        nonNumberEntered = False
        If e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9 Then
            If e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9 Then
                If e.KeyCode <> Keys.Back Then
                    If e.KeyCode <> Keys.Decimal AndAlso (e.KeyCode <> Keys.OemPeriod OrElse e.Shift) Then
                        nonNumberEntered = True
                    End If
                End If
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            Try
                If txtTution.Text <> "" Then
                    txtTution.Text = Format(CDec(txtTution.Text), "0.00")
                Else
                    txtTution.Text = "0.00"
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub
            End Try
            txtExam.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtAnnual.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Starts the second Enter chain: Pupil, PoorBoys, BookStationary, Bus, Donation, Health, then
    ''' Exam. Up leaves to txtTution. CDec has no Try here, so text it cannot read throws out of the
    ''' handler.
    ''' </summary>
    Private Sub txtPupil_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPupil.KeyDown
        nonNumberEntered = False
        If e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9 Then
            If e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9 Then
                If e.KeyCode <> Keys.Back Then
                    If e.KeyCode <> Keys.Decimal AndAlso (e.KeyCode <> Keys.OemPeriod OrElse e.Shift) Then
                        nonNumberEntered = True
                    End If
                End If
            End If
        End If

        If e.KeyCode = Keys.Enter Then
            If txtPupil.Text <> "" Then
                txtPupil.Text = Format(CDec(txtPupil.Text), "0.00")
            Else
                txtPupil.Text = "0.00"
            End If
            txtPoorBoys.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtTution.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Enter moves to txtBookStationary and Up to txtPupil. CDec has no Try here either.
    ''' </summary>
    Private Sub txtPoorBoys_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPoorBoys.KeyDown
        nonNumberEntered = False
        If e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9 Then
            If e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9 Then
                If e.KeyCode <> Keys.Back Then
                    If e.KeyCode <> Keys.Decimal AndAlso (e.KeyCode <> Keys.OemPeriod OrElse e.Shift) Then
                        nonNumberEntered = True
                    End If
                End If
            End If
        End If

        If e.KeyCode = Keys.Enter Then
            If txtPoorBoys.Text <> "" Then
                txtPoorBoys.Text = Format(CDec(txtPoorBoys.Text), "0.00")
            Else
                txtPoorBoys.Text = "0.00"
            End If
            txtBookStationary.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtPupil.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Enter moves to txtBus and Up to txtPoorBoys. CDec has no Try.
    ''' </summary>
    Private Sub txtBookStationary_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtBookStationary.KeyDown
        nonNumberEntered = False
        If e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9 Then
            If e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9 Then
                If e.KeyCode <> Keys.Back Then
                    If e.KeyCode <> Keys.Decimal AndAlso (e.KeyCode <> Keys.OemPeriod OrElse e.Shift) Then
                        nonNumberEntered = True
                    End If
                End If
            End If
        End If

        If e.KeyCode = Keys.Enter Then
            If txtBookStationary.Text <> "" Then
                txtBookStationary.Text = Format(CDec(txtBookStationary.Text), "0.00")
            Else
                txtBookStationary.Text = "0.00"
            End If
            txtBus.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtPoorBoys.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Enter moves to txtDonation and Up to txtBookStationary. CDec has no Try.
    ''' </summary>
    Private Sub txtBus_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtBus.KeyDown
        nonNumberEntered = False
        If e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9 Then
            If e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9 Then
                If e.KeyCode <> Keys.Back Then
                    If e.KeyCode <> Keys.Decimal AndAlso (e.KeyCode <> Keys.OemPeriod OrElse e.Shift) Then
                        nonNumberEntered = True
                    End If
                End If
            End If
        End If

        If e.KeyCode = Keys.Enter Then
            If txtBus.Text <> "" Then
                txtBus.Text = Format(CDec(txtBus.Text), "0.00")
            Else
                txtBus.Text = "0.00"
            End If

            txtDonation.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtBookStationary.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Enter moves to txtHealth and Up to txtBus. CDec has no Try.
    ''' </summary>
    Private Sub txtDonation_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtDonation.KeyDown
        nonNumberEntered = False
        If e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9 Then
            If e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9 Then
                If e.KeyCode <> Keys.Back Then
                    If e.KeyCode <> Keys.Decimal AndAlso (e.KeyCode <> Keys.OemPeriod OrElse e.Shift) Then
                        nonNumberEntered = True
                    End If
                End If
            End If
        End If

        If e.KeyCode = Keys.Enter Then
            If txtDonation.Text <> "" Then
                txtDonation.Text = Format(CDec(txtDonation.Text), "0.00")
            Else
                txtDonation.Text = "0.00"
            End If

            txtHealth.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtBus.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Health leads back into the first chain: Enter moves to txtExam, and Up moves to txtDonation.
    ''' </summary>
    Private Sub txtHealth_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtHealth.KeyDown
        nonNumberEntered = False
        If e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9 Then
            If e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9 Then
                If e.KeyCode <> Keys.Back Then
                    If e.KeyCode <> Keys.Decimal AndAlso (e.KeyCode <> Keys.OemPeriod OrElse e.Shift) Then
                        nonNumberEntered = True
                    End If
                End If
            End If
        End If

        If e.KeyCode = Keys.Enter Then
            If txtHealth.Text <> "" Then
                txtHealth.Text = Format(CDec(txtHealth.Text), "0.00")
            Else
                txtHealth.Text = "0.00"
            End If
            txtExam.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtDonation.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Both txtTution and txtHealth lead here with Enter. Up returns to txtTution whichever box
    ''' came before, and Enter moves on to txtComputerFee.
    ''' </summary>
    Private Sub txtExam_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtExam.KeyDown
        nonNumberEntered = False
        If e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9 Then
            If e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9 Then
                If e.KeyCode <> Keys.Back Then
                    If e.KeyCode <> Keys.Decimal AndAlso (e.KeyCode <> Keys.OemPeriod OrElse e.Shift) Then
                        nonNumberEntered = True
                    End If
                End If
            End If
        End If

        If e.KeyCode = Keys.Enter Then
            Try
                If txtExam.Text <> "" Then
                    txtExam.Text = Format(CDec(txtExam.Text), "0.00")
                Else
                    txtExam.Text = "0.00"
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub
            End Try
            txtComputerFee.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtTution.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Starts the third Enter chain: Function, Library, Misc, Computer, then LateFine, which
    ''' submits. Up from here goes to txtExam. CDec has no Try.
    ''' </summary>
    Private Sub txtFunction_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtFunction.KeyDown
        nonNumberEntered = False
        If e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9 Then
            If e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9 Then
                If e.KeyCode <> Keys.Back Then
                    If e.KeyCode <> Keys.Decimal AndAlso (e.KeyCode <> Keys.OemPeriod OrElse e.Shift) Then
                        nonNumberEntered = True
                    End If
                End If
            End If
        End If

        If e.KeyCode = Keys.Enter Then
            If txtFunction.Text <> "" Then
                txtFunction.Text = Format(CDec(txtFunction.Text), "0.00")
            Else
                txtFunction.Text = "0.00"
            End If
            txtLibrary.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtExam.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Enter moves to txtMisc and Up to txtFunction. CDec has no Try.
    ''' </summary>
    Private Sub txtLibrary_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtLibrary.KeyDown
        nonNumberEntered = False
        If e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9 Then
            If e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9 Then
                If e.KeyCode <> Keys.Back Then
                    If e.KeyCode <> Keys.Decimal AndAlso (e.KeyCode <> Keys.OemPeriod OrElse e.Shift) Then
                        nonNumberEntered = True
                    End If
                End If
            End If
        End If

        If e.KeyCode = Keys.Enter Then
            If txtLibrary.Text <> "" Then
                txtLibrary.Text = Format(CDec(txtLibrary.Text), "0.00")
            Else
                txtLibrary.Text = "0.00"
            End If
            txtMisc.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtFunction.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Enter moves to txtComputer and Up to txtLibrary. CDec has no Try.
    ''' </summary>
    Private Sub txtMisc_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtMisc.KeyDown
        nonNumberEntered = False
        If e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9 Then
            If e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9 Then
                If e.KeyCode <> Keys.Back Then
                    If e.KeyCode <> Keys.Decimal AndAlso (e.KeyCode <> Keys.OemPeriod OrElse e.Shift) Then
                        nonNumberEntered = True
                    End If
                End If
            End If
        End If

        If e.KeyCode = Keys.Enter Then
            If txtMisc.Text <> "" Then
                txtMisc.Text = Format(CDec(txtMisc.Text), "0.00")
            Else
                txtMisc.Text = "0.00"
            End If
            txtComputer.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtLibrary.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Enter moves to txtLateFine and Up to txtMisc. CDec has no Try.
    ''' </summary>
    Private Sub txtComputer_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtComputer.KeyDown
        nonNumberEntered = False
        If e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9 Then
            If e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9 Then
                If e.KeyCode <> Keys.Back Then
                    If e.KeyCode <> Keys.Decimal AndAlso (e.KeyCode <> Keys.OemPeriod OrElse e.Shift) Then
                        nonNumberEntered = True
                    End If
                End If
            End If
        End If

        If e.KeyCode = Keys.Enter Then
            If txtComputer.Text <> "" Then
                txtComputer.Text = Format(CDec(txtComputer.Text), "0.00")
            Else
                txtComputer.Text = "0.00"
            End If
            txtLateFine.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtMisc.Focus()
        End If
    End Sub
    ''' <summary>
    ''' This is the last box of the third chain, and Up returns to txtComputer. Without a Try, text
    ''' CDec cannot read throws before the submit is reached.
    ''' </summary>
    Private Sub txtLateFine_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtLateFine.KeyDown
        nonNumberEntered = False
        If e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9 Then
            If e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9 Then
                If e.KeyCode <> Keys.Back Then
                    If e.KeyCode <> Keys.Decimal AndAlso (e.KeyCode <> Keys.OemPeriod OrElse e.Shift) Then
                        nonNumberEntered = True
                    End If
                End If
            End If
        End If

        If e.KeyCode = Keys.Enter Then
            If txtLateFine.Text <> "" Then
                txtLateFine.Text = Format(CDec(txtLateFine.Text), "0.00")
            Else
                txtLateFine.Text = "0.00"
            End If
            ' Enter here calls the Submit handler directly, regardless of
            ' whether cmdSubmit is enabled.
            CmdSubmit_Click(Me, e)
        ElseIf e.KeyCode = Keys.Up Then
            txtComputer.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Setting Handled drops the character, so Enter, letters and symbols flagged in KeyDown never
    ''' reach the text. Digits, Backspace and '.' pass through.
    ''' </summary>
    Private Sub txtAdmForm_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAdmForm.KeyPress
        If (nonNumberEntered = True) Then
            ' Stop the character from being entered into the control since it is non-numeric.
            e.Handled = True
        End If
    End Sub
    Private Sub txtAdmFee_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAdmFee.KeyPress
        If (nonNumberEntered = True) Then
            ' Stop the character from being entered into the control since it is non-numeric.
            e.Handled = True
        End If
    End Sub
    Private Sub txtAnnual_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAnnual.KeyPress
        If (nonNumberEntered = True) Then
            ' Stop the character from being entered into the control since it is non-numeric.
            e.Handled = True
        End If
    End Sub
    Private Sub txtTution_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTution.KeyPress
        If (nonNumberEntered = True) Then
            ' Stop the character from being entered into the control since it is non-numeric.
            e.Handled = True
        End If
    End Sub
    Private Sub txtPupil_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPupil.KeyPress
        If (nonNumberEntered = True) Then
            ' Stop the character from being entered into the control since it is non-numeric.
            e.Handled = True
        End If
    End Sub
    Private Sub txtPoorBoys_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPoorBoys.KeyPress
        If (nonNumberEntered = True) Then
            ' Stop the character from being entered into the control since it is non-numeric.
            e.Handled = True
        End If
    End Sub
    Private Sub txtBookStationary_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtBookStationary.KeyPress
        If (nonNumberEntered = True) Then
            ' Stop the character from being entered into the control since it is non-numeric.
            e.Handled = True
        End If
    End Sub
    Private Sub txtBus_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtBus.KeyPress
        If (nonNumberEntered = True) Then
            ' Stop the character from being entered into the control since it is non-numeric.
            e.Handled = True
        End If
    End Sub
    Private Sub txtDonation_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDonation.KeyPress
        If (nonNumberEntered = True) Then
            ' Stop the character from being entered into the control since it is non-numeric.
            e.Handled = True
        End If
    End Sub
    Private Sub txtHealth_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtHealth.KeyPress
        If (nonNumberEntered = True) Then
            ' Stop the character from being entered into the control since it is non-numeric.
            e.Handled = True
        End If
    End Sub
    Private Sub txtExam_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtExam.KeyPress
        If (nonNumberEntered = True) Then
            ' Stop the character from being entered into the control since it is non-numeric.
            e.Handled = True
        End If
    End Sub
    Private Sub txtFunction_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtFunction.KeyPress
        If (nonNumberEntered = True) Then
            ' Stop the character from being entered into the control since it is non-numeric.
            e.Handled = True
        End If
    End Sub
    Private Sub txtLibrary_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtLibrary.KeyPress
        If (nonNumberEntered = True) Then
            ' Stop the character from being entered into the control since it is non-numeric.
            e.Handled = True
        End If
    End Sub
    Private Sub txtMisc_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMisc.KeyPress
        If (nonNumberEntered = True) Then
            ' Stop the character from being entered into the control since it is non-numeric.
            e.Handled = True
        End If
    End Sub
    Private Sub txtComputer_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtComputer.KeyPress
        If (nonNumberEntered = True) Then
            ' Stop the character from being entered into the control since it is non-numeric.
            e.Handled = True
        End If
    End Sub
    Private Sub txtLateFine_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtLateFine.KeyPress
        If (nonNumberEntered = True) Then
            ' Stop the character from being entered into the control since it is non-numeric.
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' This box ends the first chain. Up goes back to txtExam, and Enter formats the box before the
    ''' guarded submit.
    ''' </summary>
    Private Sub txtComputerFee_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtComputerFee.KeyDown
        nonNumberEntered = False
        If e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9 Then
            If e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9 Then
                If e.KeyCode <> Keys.Back Then
                    If e.KeyCode <> Keys.Decimal AndAlso (e.KeyCode <> Keys.OemPeriod OrElse e.Shift) Then
                        nonNumberEntered = True
                    End If
                End If
            End If
        End If

        If e.KeyCode = Keys.Enter Then
            Try
                If txtComputerFee.Text <> "" Then
                    txtComputerFee.Text = Format(CDec(txtComputerFee.Text), "0.00")
                Else
                    txtComputerFee.Text = "0.00"
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub
            End Try
            ' Enter in the last visible box calls the Submit handler, but only while
            ' cmdSubmit is enabled, so it saves only after New or Update was pressed.
            If cmdSubmit.Enabled Then
                CmdSubmit_Click(Me, e)
            End If
        ElseIf e.KeyCode = Keys.Up Then
            txtExam.Focus()
        End If
    End Sub
    Private Sub txtComputerFee_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtComputerFee.KeyPress
        If (nonNumberEntered = True) Then
            ' Stop the character from being entered into the control since it is non-numeric.
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Saves the four shared charges into the single row with EntryNo '1'. NotNull2 runs first so
    ''' every value is two-decimal number text before it is placed inside the quoted SQL. A box CDec
    ''' cannot read stops the save, and the error is shown.
    ''' </summary>
    Private Sub cmdUpdate2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdUpdate2.Click
        Try
            NotNull2()
            ' Each value is placed as a quoted text literal. After NotNull2, each one is
            ' two-decimal number text such as '150.00'.
            strQuery = "Update tblFeeStructure2 Set Electric='" & txtElectric.Text & "',Medical='" & txtMedical.Text & "',Sports='" & txtSports.Text & "',Library='" & txtLibraryNew.Text & "' where EntryNo='1' "
            getSQLResult(strQuery, False)
            lblMsg.Text = "Update Successfully."
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' This is the first box of the shared-charge chain: Electric, Medical, Sports, then
    ''' LibraryNew. It has no Up branch because nothing comes before it.
    ''' </summary>
    Private Sub txtElectric_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtElectric.KeyDown
        nonNumberEntered = False
        If e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9 Then
            If e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9 Then
                If e.KeyCode <> Keys.Back Then
                    If e.KeyCode <> Keys.Decimal AndAlso (e.KeyCode <> Keys.OemPeriod OrElse e.Shift) Then
                        nonNumberEntered = True
                    End If
                End If
            End If
        End If

        If e.KeyCode = Keys.Enter Then
            Try
                If txtElectric.Text <> "" Then
                    txtElectric.Text = Format(CDec(txtElectric.Text), "0.00")
                Else
                    txtElectric.Text = "0.00"
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub
            End Try
            txtMedical.Focus()
        End If
    End Sub
    Private Sub txtElectric_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtElectric.KeyPress
        If (nonNumberEntered = True) Then
            ' Stop the character from being entered into the control since it is non-numeric.
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Enter moves to txtSports and Up to txtElectric. A CDec error is shown and focus stays here.
    ''' </summary>
    Private Sub txtMedical_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtMedical.KeyDown
        nonNumberEntered = False
        If e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9 Then
            If e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9 Then
                If e.KeyCode <> Keys.Back Then
                    If e.KeyCode <> Keys.Decimal AndAlso (e.KeyCode <> Keys.OemPeriod OrElse e.Shift) Then
                        nonNumberEntered = True
                    End If
                End If
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            Try
                If txtMedical.Text <> "" Then
                    txtMedical.Text = Format(CDec(txtMedical.Text), "0.00")
                Else
                    txtMedical.Text = "0.00"
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub
            End Try
            txtSports.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtElectric.Focus()
        End If
    End Sub
    Private Sub txtMedical_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMedical.KeyPress
        If (nonNumberEntered = True) Then
            ' Stop the character from being entered into the control since it is non-numeric.
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Enter moves to txtLibraryNew and Up to txtMedical.
    ''' </summary>
    Private Sub txtSports_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSports.KeyDown
        nonNumberEntered = False
        If e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9 Then
            If e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9 Then
                If e.KeyCode <> Keys.Back Then
                    If e.KeyCode <> Keys.Decimal AndAlso (e.KeyCode <> Keys.OemPeriod OrElse e.Shift) Then
                        nonNumberEntered = True
                    End If
                End If
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            Try
                If txtSports.Text <> "" Then
                    txtSports.Text = Format(CDec(txtSports.Text), "0.00")
                Else
                    txtSports.Text = "0.00"
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub
            End Try
            txtLibraryNew.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtMedical.Focus()
        End If
    End Sub
    Private Sub txtSports_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSports.KeyPress
        If (nonNumberEntered = True) Then
            ' Stop the character from being entered into the control since it is non-numeric.
            e.Handled = True
        End If
    End Sub
    Private Sub txtLibraryNew_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtLibraryNew.KeyDown
        nonNumberEntered = False
        If e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9 Then
            If e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9 Then
                If e.KeyCode <> Keys.Back Then
                    If e.KeyCode <> Keys.Decimal AndAlso (e.KeyCode <> Keys.OemPeriod OrElse e.Shift) Then
                        nonNumberEntered = True
                    End If
                End If
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            Try
                If txtLibraryNew.Text <> "" Then
                    txtLibraryNew.Text = Format(CDec(txtLibraryNew.Text), "0.00")
                Else
                    txtLibraryNew.Text = "0.00"
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub
            End Try
            ' Enter in the last shared box saves all four charges through cmdUpdate2_Click, which
            ' formats every box with NotNull2 before it builds the update.
            cmdUpdate2_Click(Me, e)
        ElseIf e.KeyCode = Keys.Up Then
            ' Up returns to txtSports without formatting this box.
            txtSports.Focus()
        End If
    End Sub
    Private Sub txtLibraryNew_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtLibraryNew.KeyPress
        If (nonNumberEntered = True) Then
            ' Stop the character from being entered into the control since it is non-numeric.
            e.Handled = True
        End If
    End Sub
End Class
