Imports System.Data.OleDb

''' <summary>
''' Edits one tblSubCode row at a time through the text boxes. flagInsert decides whether Submit
''' inserts or updates. After an update, the matching tblSubject rows and every class's totals in
''' tblClass are recomputed.
''' </summary>
Public Class frmSubject
    Inherits System.Windows.Forms.Form

    Dim rowcounter, i As Integer
    Dim var As String
    Dim dbSqlCommand As OleDbCommand
    ''' <summary>
    ''' Set to True only by CmdNew_Click. Load, GridClick and CmdUpdate_Click set it back to False,
    ''' so Submit runs an UPDATE unless New was the last mode chosen.
    ''' </summary>
    Dim flagInsert As Boolean = False
    Dim FullPaid As String, DuplicateValue As Decimal
    Dim Id, GroupId, TotDiv As String
    ''' <summary>
    ''' Shared by all six mark boxes. Each box's KeyDown sets it and that box's KeyPress reads it,
    ''' so the filter relies on KeyDown firing before KeyPress for the same keystroke.
    ''' </summary>
    Dim nonNumberEntered As Boolean = False
    ''' <summary>
    ''' Holds the class list for the whole loop in UpdateSubjectTable. The inner queries reassign
    ''' the shared mytable on every pass, so the outer list needs its own table.
    ''' </summary>
    Dim mytable1 As DataTable
    ''' <summary>
    ''' Shows the record with the highest Code at start-up: MaxCode puts that code in txtId and
    ''' loadindividual fills the other boxes. On an empty table txtId stays "" and nothing is
    ''' loaded. Submit stays disabled until New or Update is clicked.
    ''' </summary>
    Private Sub frmSubject_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MaxCode()
        If Me.txtId.Text <> "" Then
            loadindividual("SELECT * FROM tblSubCode  where Code=" & txtId.Text & "")
        End If
        Me.cmdSubmit.Enabled = False
        flagInsert = False
        gridView.Visible = False
        cmdClose.Visible = False
        GroupBox2.Visible = False
        cboUpdate.TabStop = False
        lblMsg.Text = ""
    End Sub
#Region "Find Current Max And Auto Code Function"
    ''' <summary>
    ''' Writes the current highest Code into txtId. Nothing else is loaded here; the caller follows
    ''' up with loadindividual.
    ''' </summary>
    Private Sub MaxCode()
        Dim mydataset As DataSet
        Dim mycommand As OleDbCommand
        Dim mydataadapter As OleDbDataAdapter
        mydataset = New DataSet
        strQuery = "Select max(Code) from tblSubCode "

        mycommand = New OleDbCommand(strQuery, conSoft)
        mydataadapter = New OleDbDataAdapter(mycommand)
        mydataadapter.Fill(mydataset)
        ' MAX over an empty table returns NULL, which is mapped to an empty string so callers can
        ' test txtId.Text <> "".
        txtId.Text = IIf(IsDBNull(mycommand.ExecuteScalar), "", mycommand.ExecuteScalar)
        mydataadapter.Dispose()
        mydataset.Dispose()
        mycommand.Dispose()
    End Sub
    ''' <summary>
    ''' Computes the next free code, max(Code) + 1, or 1 when the table is empty. It writes the code
    ''' into txtId and also returns it; the callers in this form read txtId rather than the return
    ''' value.
    ''' </summary>
    Private Function AutoCode() As String
        Dim mydataset As DataSet
        Dim strCode As String
        Dim mycommand As OleDbCommand
        Dim mydataadapter As OleDbDataAdapter
        mydataset = New DataSet
        strQuery = "Select max(Code) from tblSubCode "

        mycommand = New OleDbCommand(strQuery, conSoft)
        mydataadapter = New OleDbDataAdapter(mycommand)
        mydataadapter.Fill(mydataset)
        strCode = IIf(IsDBNull(mycommand.ExecuteScalar), "", mycommand.ExecuteScalar)
        ' An empty string here means tblSubCode has no rows yet.
        If strCode = "" Then
            txtId.Text = "1"
        Else
            ' With Option Strict off, the string is converted to a number before adding: a max of
            ' "7" gives 7 + 1 = 8, stored as "8".
            txtId.Text = strCode + 1
        End If
        mydataadapter.Dispose()
        mydataset.Dispose()
        mycommand.Dispose()
        Return txtId.Text
    End Function
#End Region
#Region "Update And Submit Record"
    ''' <summary>
    ''' Checks the nine entry boxes in screen order and stops at the first empty one, focusing it.
    ''' It then writes either an UPDATE or an INSERT and returns the buttons to browse mode. Any
    ''' exception is shown in a message box, and the buttons keep their edit-mode state.
    ''' </summary>
    Private Sub Submit()
        Try
            If txtSubject.Text = "" Then
                MsgBox("Plese enter Subject.")
                txtSubject.Focus()
                Exit Sub
            End If
            If txtPrefix.Text = "" Then
                MsgBox("Plese enter Subject Prefix.")
                txtPrefix.Focus()
                Exit Sub
            End If
            If txtFA.Text = "" Then
                MsgBox("Plese enter Formative Marks.")
                txtFA.Focus()
                Exit Sub
            End If
            If txtFAW.Text = "" Then
                MsgBox("Plese enter Formative weigtage Marks.")
                txtFAW.Focus()
                Exit Sub
            End If
            If txtSA.Text = "" Then
                MsgBox("Plese enter Summative-1 Marks.")
                txtSA.Focus()
                Exit Sub
            End If
            If txtSAW.Text = "" Then
                MsgBox("Plese enter Summative-1 weigtage Marks.")
                txtSAW.Focus()
                Exit Sub
            End If
            If txtSA2.Text = "" Then
                MsgBox("Plese enter Summative-2 Marks.")
                txtSA2.Focus()
                Exit Sub
            End If
            If txtSA2W.Text = "" Then
                MsgBox("Plese enter Summative-2 weigtage Marks.")
                txtSA2W.Focus()
                Exit Sub
            End If
            If txtCalculate.Text = "" Then
                MsgBox("Plese enter (Y/N) for Calculate or not Marks of this subject.")
                txtCalculate.Focus()
                Exit Sub
            Else
                ' Stores the flag in upper case, so a typed "y" is saved as "Y", the value that
                ' UpdateSubjectTable's totals filter on.
                txtCalculate.Text = UCase(txtCalculate.Text)
            End If
            If flagInsert = False Then
                ' Matches the row by Val(txtId.Text), so a non-numeric id becomes 0. Every text
                ' value goes through SqlText before being quoted.
                strQuery = "Update tblSubCode Set Sub='" & SqlText(txtSubject.Text) & "',Prefix='" & SqlText(txtPrefix.Text) & "',FA='" & SqlText(txtFA.Text) & "',FAW='" & SqlText(txtFAW.Text) & "',SA1='" & SqlText(txtSA.Text) & "',SA1W='" & SqlText(txtSAW.Text) & "',SA2='" & SqlText(txtSA2.Text) & "',SA2W='" & SqlText(txtSA2W.Text) & "', Cal='" & SqlText(txtCalculate.Text) & "'   where Code=" & Val(txtId.Text) & " "
                getSQLResult(strQuery, False)
                ' Only the update path pushes the marks into tblSubject and recomputes the class
                ' totals; the insert path below does not call this.
                UpdateSubjectTable()
                lblMsg.Text = "Update Successfully."
                Me.cmdUpdate.Focus()
            Else
                ' Recomputes the next code at save time instead of reusing the one shown when New
                ' was clicked. The same number is then written to both Sl and Code.
                AutoCode()
                strQuery = "insert into tblSubCode(Sl,Code,Sub,Prefix,FA,FAW,SA1,SA1W,SA2,SA2W,Cal) values( " & Val(txtId.Text) & "," & Val(txtId.Text) & ",'" & SqlText(txtSubject.Text) & "','" & SqlText(txtPrefix.Text) & "','" & SqlText(txtFA.Text) & "','" & SqlText(txtFAW.Text) & "','" & SqlText(txtSA.Text) & "','" & SqlText(txtSAW.Text) & "','" & SqlText(txtSA2.Text) & "','" & SqlText(txtSA2W.Text) & "','" & SqlText(txtCalculate.Text) & "')"
                getSQLResult(strQuery, False)
                lblMsg.Text = "Save Successfully."
                Me.cmdNew.Focus()
            End If
            ' Restores the browse-mode buttons that CmdNew_Click and CmdUpdate_Click disabled.
            Me.cmdNew.Enabled = True
            Me.cmdUpdate.Enabled = True
            Me.cmdDelete.Enabled = True
            Me.cmdExit.Enabled = True
            Me.cmdGrid.Enabled = True
            Me.cmdSubmit.Enabled = False
            gridView.Visible = False
            cmdClose.Visible = False
            Me.cmdNew.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


    End Sub
    ''' <summary>
    ''' Copies the edited marks onto tblSubject rows with the same subject name. It then walks every
    ''' class in tblClass, ordered by Idd, and rewrites that class's totals from its tblSubject rows
    ''' whose Cal is 'Y'.
    ''' </summary>
    Private Sub UpdateSubjectTable()

        ' The match uses the name now in txtSubject, so only tblSubject rows carrying exactly that
        ' name receive the new marks.
        strQuery = "Update tblSubject Set Prefix='" & SqlText(txtPrefix.Text) & "',FA='" & SqlText(txtFA.Text) & "',FAW='" & SqlText(txtFAW.Text) & "',SA1='" & SqlText(txtSA.Text) & "',SA1W='" & SqlText(txtSAW.Text) & "',SA2='" & SqlText(txtSA2.Text) & "',SA2W='" & SqlText(txtSA2W.Text) & "', Cal='" & SqlText(txtCalculate.Text) & "'   where Subject='" & SqlText(txtSubject.Text) & "' "
        getSQLResult(strQuery, False)

        mytable1 = getSQLResult("Select Namee from tblClass order by Idd", False)
        For Me.i = 0 To mytable1.Rows.Count - 1
            Dim ClassSS, Fasum, TotalF, Faaverage, noofsubject, Summative1, SumS2, Tofa, TotSA As String
            ClassSS = mytable1.Rows(i).Item(0).ToString
            Fasum = ""
            Summative1 = ""
            SumS2 = ""
            ' When a class has no calculated subjects, the sums are NULL. ToString then gives ""
            ' and Val gives 0, so that class's totals are written as zeros.
            mytable = getSQLResult("Select Sum(FAW),Sum(SA1W),Sum(SA2W) from tblSubject where Classss='" & SqlText(ClassSS) & "'  and Cal='Y' ", False)
            Fasum = mytable.Rows(0).Item(0).ToString
            Summative1 = mytable.Rows(0).Item(1).ToString
            SumS2 = mytable.Rows(0).Item(2).ToString
            ' Worked example: FAW sum 20, SA1W sum 30, SA2W sum 30 gives Fasum 80, TotalF 80 + 30
            ' + 30 = 140 and Faaverage 1.4.
            Fasum = Val(Fasum) * 4
            TotalF = Val(Fasum) + Val(Summative1) + Val(SumS2)
            Faaverage = Val(TotalF) / 100
            ' Gives the number of subjects in the class that count toward the totals (Cal='Y').
            mytable = getSQLResult("select count(*) from tblSubject where   Classss='" & SqlText(ClassSS) & "'  and Cal='Y' ", False)
            If mytable.Rows.Count > 0 Then
                noofsubject = mytable.Rows(0).Item(0)
            Else
                noofsubject = "0"
            End If

            ' Reruns the same sums to get the divisors. With the numbers above, Tofa = 20 * 4 /
            ' 100 = 0.8 and TotSA = (30 + 30) / 100 = 0.6.
            mytable = getSQLResult("select Sum(FAW), Sum(SA1W),Sum(SA2W)  from tblSubject where   Classss='" & SqlText(ClassSS) & "'  and Cal='Y' ", False)
            Tofa = Val(mytable.Rows(0).Item(0).ToString) * 4 / 100
            TotSA = Val(Val(mytable.Rows(0).Item(1).ToString) + Val(mytable.Rows(0).Item(2).ToString)) / 100
            ' All five values are written as quoted text into the class row whose name matches.
            getSQLResult("Update tblClass set TotalMarks='" & TotalF & "',TotDiv='" & Faaverage & "',NoofSub='" & noofsubject & "',TotDivFA='" & Tofa & "',TotDivSA='" & TotSA & "' where Namee='" & SqlText(ClassSS) & "'", False)
        Next


    End Sub

#End Region
#Region "Show Grid View"
    ''' <summary>
    ''' Loads the record in the grid's current row by reading its Code from column 0. It does
    ''' nothing when the grid shows no rows. Clearing flagInsert means a later Submit updates this
    ''' record.
    ''' </summary>
    Private Sub GridClick()

        Dim count As Integer
        If gridView.VisibleRowCount <= 0 Then
            Exit Sub
        Else
            count = gridView.CurrentRowIndex
            rowcounter = count
            strQuery = "select * from tblSubCode where Code =" & gridView.Item(count, 0) & ""
            loadindividual(strQuery)
            flagInsert = False
        End If
    End Sub
    ''' <summary>
    ''' Binds every tblSubCode row, ordered by Code, to the grid. The width array has ten entries,
    ''' one for each selected column in the same order, and it is applied only when at least one row
    ''' came back.
    ''' </summary>
    Private Sub fillgrid()
        Try
            strQuery = "select Code,Sub as [Subject],Prefix, FA,FAW,SA1,SA1W,SA2,SA2W,Cal from tblSubCode  order by Code"
            mytable = getSQLResult(strQuery, False)
            gridView.DataSource = mytable
            Dim GridColumnsFixed() As Integer
            If mytable.Rows.Count > 0 Then
                GridColumnsFixed = New Integer() {100, 200, 100, 50, 50, 50, 50, 50, 50, 100}
                SetGridColWidth(mytable, gridView, GridColumnsFixed, "Ralridex")
                gridView.ReadOnly = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


    End Sub
#End Region
#Region "Delete Function"
    ''' <summary>
    ''' Deletes by Val(txtId.Text) only after a Yes answer, then shows the highest remaining code.
    ''' When no rows remain, MaxCode leaves txtId empty and the reload is skipped.
    ''' </summary>
    Private Sub delete()
        Try
            Dim result As DialogResult = MessageBox.Show("Do you want to delete the record ?", "Soft", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If result = DialogResult.No Then
                Exit Sub
            End If
            getSQLResult("Delete * from tblSubCode where Code=" & Val(txtId.Text) & "  ", False)
            MaxCode()
            If Me.txtId.Text <> "" Then
                loadindividual("SELECT * FROM tblSubCode  where Code=" & txtId.Text & "")
            End If
            lblMsg.Text = "Delete successfully."
            Me.cmdDelete.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


    End Sub
#End Region
#Region "Other Function"
    ''' <summary>
    ''' Doubles each apostrophe so it can sit inside a single-quoted SQL literal, for example
    ''' Children's becomes Children''s.
    ''' </summary>
    Private Function SqlText(ByVal value As String) As String
        Return Replace(value, "'", "''")
    End Function
    ''' <summary>
    ''' Fills the ten boxes from the first row returned. The query must return the columns Code,
    ''' Sub, Prefix, FA, FAW, SA1, SA1W, SA2, SA2W and Cal by those names. When no row comes back,
    ''' all boxes are cleared instead. Errors are reported through Err.Description.
    ''' </summary>
    Private Sub loadindividual(ByVal strsql As String)
        Try
            Dim mydataadapter As OleDbDataAdapter
            Dim mydataset As DataSet
            Dim mydatarow As DataRow
            mydataset = New DataSet
            mydataset.Clear()
            mydataadapter = New OleDbDataAdapter(strsql, conSoft)
            mydataadapter.Fill(mydataset, "tblSubCode")
            If mydataset.Tables("tblSubCode").Rows.Count > 0 Then
                mydatarow = mydataset.Tables("tblSubCode").Rows(0)
                txtId.Text = mydatarow("Code").ToString
                txtSubject.Text = mydatarow("Sub").ToString
                txtPrefix.Text = mydatarow("Prefix").ToString
                txtFA.Text = mydatarow("FA").ToString
                txtFAW.Text = mydatarow("FAW").ToString
                txtSA.Text = mydatarow("SA1").ToString
                txtSAW.Text = mydatarow("SA1W").ToString
                txtSA2.Text = mydatarow("SA2").ToString
                txtSA2W.Text = mydatarow("SA2W").ToString
                txtCalculate.Text = mydatarow("Cal").ToString

                mydataadapter.Dispose()
                mydataset.Dispose()
            Else
                ClearText()
            End If
        Catch
            MsgBox(Err.Description)
        End Try

    End Sub
    ''' <summary>
    ''' Blanks every box except the calculate flag, which defaults to "Y", so a new subject counts
    ''' toward class totals unless changed.
    ''' </summary>
    Private Sub ClearText()
        Try
            txtId.Text = ""
            txtSubject.Text = ""
            txtPrefix.Text = ""
            txtFA.Text = ""
            txtFAW.Text = ""
            txtSA.Text = ""
            txtSAW.Text = ""
            txtSA2.Text = ""
            txtSA2W.Text = ""
            txtCalculate.Text = "Y"
        Catch
            MsgBox(Err.Description)
        End Try

    End Sub
#End Region
#Region "Buttons Click And Enter Key Events"
    ''' <summary>
    ''' Enters insert mode: locks the other buttons, clears the boxes, proposes the next code and
    ''' sets flagInsert so Submit inserts.
    ''' </summary>
    Private Sub CmdNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNew.Click
        Me.cmdNew.Enabled = False
        Me.cmdUpdate.Enabled = False
        Me.cmdDelete.Enabled = False
        Me.cmdGrid.Enabled = False
        Me.cmdSubmit.Enabled = True
        ClearText()
        AutoCode()
        flagInsert = True
        lblMsg.Text = ""
        txtSubject.Focus()
    End Sub
    Private Sub CmdSubmit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSubmit.Click
        Submit()
    End Sub
    ''' <summary>
    ''' Closes the form and then releases its resources.
    ''' </summary>
    Private Sub CmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
        Me.Dispose()
    End Sub
    Private Sub CmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        delete()
    End Sub
    ''' <summary>
    ''' Enters edit mode for whichever record is currently loaded; the fields already hold its
    ''' values, so only the buttons and flag change.
    ''' </summary>
    Private Sub CmdUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdate.Click
        flagInsert = False
        Me.cmdNew.Enabled = False
        Me.cmdUpdate.Enabled = False
        Me.cmdDelete.Enabled = False
        Me.cmdGrid.Enabled = False
        Me.cmdSubmit.Enabled = True
        lblMsg.Text = ""
    End Sub
    ''' <summary>
    ''' Opens the grid panel and refills it from the table each time.
    ''' </summary>
    Private Sub cmdGrid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrid.Click
        gridView.Visible = True
        cmdClose.Visible = True
        GroupBox2.Visible = True
        ' Makes Escape close the grid panel; cmdClose_Click hands Escape back to cmdExit.
        Me.CancelButton = cmdClose
        lblMsg.Text = ""
        fillgrid()
        gridView.Focus()

    End Sub
    Private Sub gridView_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles gridView.Click
        GridClick()
    End Sub
    ''' <summary>
    ''' Moving through the grid with the keyboard also loads each row into the boxes, not just mouse
    ''' clicks.
    ''' </summary>
    Private Sub gridView_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles gridView.CurrentCellChanged
        GridClick()
    End Sub
    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.CancelButton = cmdExit
        gridView.Visible = False
        cmdClose.Visible = False
        GroupBox2.Visible = False
    End Sub
    ''' <summary>
    ''' Leaves edit mode by restoring the browse buttons. The boxes keep any unsaved text, and
    ''' flagInsert is not changed.
    ''' </summary>
    Private Sub cmdOut2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOut2.Click
        If Me.cmdSubmit.Enabled = True Then
            Me.cmdNew.Enabled = True
            Me.cmdUpdate.Enabled = True
            Me.cmdDelete.Enabled = True
            Me.cmdGrid.Enabled = True
            Me.cmdSubmit.Enabled = False
        End If

    End Sub
    ''' <summary>
    ''' Refreshes the code list, newest first, every time the combo gets focus, then opens the
    ''' drop-down.
    ''' </summary>
    Private Sub cboUpdate_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboUpdate.GotFocus
        Call FillCombo(cboUpdate, conSoft, "select Code from tblSubCode  order by Code desc ", "Code", "")
        cboUpdate.DroppedDown = True
    End Sub
    Private Sub cboUpdate_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboUpdate.SelectedIndexChanged
        ' While the list is binding, Text can read as the row type's name; that value and an empty
        ' string are skipped before loading.
        If cboUpdate.Text <> "System.Data.DataRowView" And cboUpdate.Text <> "" Then
            loadindividual("Select * from tblSubCode where Code=" & Val(cboUpdate.Text) & " ")
        End If
    End Sub
    ''' <summary>
    ''' Enter moves forward and Up moves back along the chain Subject, Prefix, FA, FAW, SA, SAW,
    ''' SA2, SA2W.
    ''' </summary>
    Private Sub txtSubject_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSubject.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtPrefix.Focus()
        End If
    End Sub
    Private Sub txtPrefix_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPrefix.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtFA.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtSubject.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Flags any key that is not a top-row digit, a keypad digit or Backspace, so a decimal point
    ''' is blocked and marks can only be typed as whole numbers.
    ''' </summary>
    Private Sub txtFA_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtFA.KeyDown
        nonNumberEntered = False
        If e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9 Then
            If e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9 Then
                If e.KeyCode <> Keys.Back Then
                    nonNumberEntered = True
                End If
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            txtFAW.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtPrefix.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Reads the flag set by the KeyDown of the same keystroke.
    ''' </summary>
    Private Sub txtFA_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtFA.KeyPress
        If nonNumberEntered Then
            ' Stop the character from being entered into the control.
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Same digit filter as txtFA, for the formative weightage box.
    ''' </summary>
    Private Sub txtFAW_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtFAW.KeyDown
        nonNumberEntered = False
        If e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9 Then
            If e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9 Then
                If e.KeyCode <> Keys.Back Then
                    nonNumberEntered = True
                End If
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            txtSA.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtFA.Focus()
        End If
    End Sub
    Private Sub txtFAW_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtFAW.KeyPress
        If nonNumberEntered Then
            ' Stop the character from being entered into the control.
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Same digit filter as txtFA, for the first summative box.
    ''' </summary>
    Private Sub txtSA_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSA.KeyDown
        nonNumberEntered = False
        If e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9 Then
            If e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9 Then
                If e.KeyCode <> Keys.Back Then
                    nonNumberEntered = True
                End If
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            txtSAW.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtFAW.Focus()
        End If
    End Sub
    Private Sub txtSA_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSA.KeyPress
        If nonNumberEntered Then
            ' Stop the character from being entered into the control.
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Same digit filter as txtFA, for the first summative weightage box.
    ''' </summary>
    Private Sub txtSAW_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSAW.KeyDown
        nonNumberEntered = False
        If e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9 Then
            If e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9 Then
                If e.KeyCode <> Keys.Back Then
                    nonNumberEntered = True
                End If
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            txtSA2.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtSA.Focus()
        End If
    End Sub
    Private Sub txtSAW_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSAW.KeyPress
        If nonNumberEntered Then
            ' Stop the character from being entered into the control.
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Same digit filter as txtFA, for the second summative box.
    ''' </summary>
    Private Sub txtSA2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSA2.KeyDown
        nonNumberEntered = False
        If e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9 Then
            If e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9 Then
                If e.KeyCode <> Keys.Back Then
                    nonNumberEntered = True
                End If
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            txtSA2W.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtSAW.Focus()
        End If
    End Sub
    Private Sub txtSA2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSA2.KeyPress
        If nonNumberEntered Then
            ' Stop the character from being entered into the control.
            e.Handled = True
        End If
    End Sub
    Private Sub txtSA2W_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSA2W.KeyDown
        nonNumberEntered = False
        If e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9 Then
            If e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9 Then
                If e.KeyCode <> Keys.Back Then
                    nonNumberEntered = True
                End If
            End If
        End If

        ' Enter in the last field submits, but only while Submit is enabled, that is, during New
        ' or Update mode.
        If e.KeyCode = Keys.Enter Then
            If Me.cmdSubmit.Enabled = True Then CmdSubmit_Click(Me, e)
        ElseIf e.KeyCode = Keys.Up Then
            txtSA2.Focus()
        End If
    End Sub
    Private Sub txtSA2W_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSA2W.KeyPress
        If nonNumberEntered Then
            ' Stop the character from being entered into the control.
            e.Handled = True
        End If
    End Sub

#End Region

End Class
