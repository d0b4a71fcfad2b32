''' <summary>
''' Form that keeps tblSubject, one row per subject per class with formative and summative marks and
''' weightages. Defaults are copied from tblSubCode, and the class totals in tblClass are worked out
''' again after each submit and delete.
''' </summary>
Public Class frmClassSub

    ''' <summary>
    ''' Holds the sums that ClassTotals reads for the class in cboClass.
    ''' </summary>
    Dim mytable1 As DataTable
    ''' <summary>
    ''' Row index of the grid row last loaded by GridClick.
    ''' </summary>
    Dim rowcounter As Integer
    Private var As String
    ''' <summary>
    ''' Subject code from tblSubCode.Code or tblSubject.SCode; no control shows it, and Submit
    ''' writes it back.
    ''' </summary>
    Dim SCode As String
    Dim FA As String
    Dim FAW As String
    Dim SA As String
    Dim SAW As String
    ''' <summary>
    ''' Sequence number of the subject within its class; MaxCodeSSL sets it just before an insert,
    ''' and it goes into the SQL unquoted.
    ''' </summary>
    Dim SSL As String
    ''' <summary>
    ''' Shared by MaxCode and AutoCode, each of which creates and disposes it within one call.
    ''' </summary>
    Dim dbSqlCommand As OleDb.OleDbCommand
    Dim flagInsert As Boolean = False
    Dim FullPaid As String
    Dim DuplicateValue As Decimal
    Dim Id As String
    Dim GroupId As String
    Dim TotDiv As String
    ''' <summary>
    ''' Set in each numeric box's KeyDown and read by the same box's KeyPress for the same
    ''' keystroke; one flag serves all six boxes because only one of them has focus at a time.
    ''' </summary>
    Dim nonNumberEntered As Boolean = False
    Dim SA1W As String
    Dim SA2W As String
    Dim TotalMarks As String
    Dim NoofSub As String
    Dim TotDivFA As String
    Dim TotDivSA As String


    Private Sub frmClassSub_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The class and subject lists come from tblClass and tblSubCode, so a class or subject
        ' must exist there before it can be picked.
        FillCombo(cboClass, conSoft, "select Namee from tblClass  order by Idd", "Namee", "")
        FillCombo(cboSubject, conSoft, "select Sub from tblSubCode  order by SL", "Sub", "")
        ' Puts the highest SL in txtId so the form opens on the newest row; an empty table leaves
        ' txtId empty and nothing is loaded.
        MaxCode()
        If txtId.Text <> "" Then
            Call loadindividual("SELECT * FROM tblSubject  where SL=" & SqlNumber(txtId.Text) & "")
        End If
        ' Submit stays disabled until New or Update is pressed.
        cmdSubmit.Enabled = False
        flagInsert = False
        gridView.Visible = False
        cmdClose.Visible = False
        cboUpdate.TabStop = False
        lblMsg.Text = ""
    End Sub

    ''' <summary>
    ''' Doubles each single quote so the value stays inside a quoted SQL literal, e.g. Art's becomes
    ''' Art''s.
    ''' </summary>
    Private Function SqlText(ByVal value As String) As String
        Return Replace(value, "'", "''")
    End Function

    ''' <summary>
    ''' Parses with the invariant culture and writes the number back, e.g. " 12 " gives 12; empty or
    ''' non-numeric text throws, so callers either test for empty text first or run inside a Try.
    ''' </summary>
    Private Function SqlNumber(ByVal value As String) As String
        Return Decimal.Parse(value.Trim(), System.Globalization.CultureInfo.InvariantCulture).ToString(System.Globalization.CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' Reads max(SL) into txtId; ExecuteScalar gives DBNull on an empty table, which becomes an
    ''' empty string.
    ''' </summary>
    Private Sub MaxCode()
        Dim myadapter As OleDb.OleDbDataAdapter
        Dim mydataset As New DataSet
        strQuery = "Select max(SL) from tblSubject "
        dbSqlCommand = New OleDb.OleDbCommand(strQuery, conSoft)
        myadapter = New OleDb.OleDbDataAdapter(dbSqlCommand)
        myadapter.Fill(mydataset)
        txtId.Text = IIf(IsDBNull(dbSqlCommand.ExecuteScalar), "", dbSqlCommand.ExecuteScalar)
        myadapter.Dispose()
        mydataset.Dispose()
        dbSqlCommand.Dispose()
    End Sub

    Private Sub MaxCodeSSL()
        ' Val of an empty result (no rows yet for this class) is 0, so the first subject of a
        ' class gets SSL 1; if the class's highest SSL is 3, the new row gets 4.
        mytable = getSQLResult("Select max(SSL) from tblSubject where Classss='" & SqlText(cboClass.Text) & "'", False)
        SSL = Val(mytable.Rows(0).Item(0).ToString) + 1
    End Sub

    ''' <summary>
    ''' Shows the next free SL in txtId and returns it: an empty table gives 1; otherwise max(SL)
    ''' plus one.
    ''' </summary>
    Private Function AutoCode() As String
        Dim myadapter As OleDb.OleDbDataAdapter
        Dim mydataset As New DataSet
        Dim constr As String
        strQuery = "Select max(SL) from tblSubject "
        dbSqlCommand = New OleDb.OleDbCommand(strQuery, conSoft)
        myadapter = New OleDb.OleDbDataAdapter(dbSqlCommand)
        myadapter.Fill(mydataset)
        constr = IIf(IsDBNull(dbSqlCommand.ExecuteScalar), "", dbSqlCommand.ExecuteScalar)
        If constr = "" Then
            txtId.Text = "1"
        Else
            ' The string from the query is added to the number 1 as a number, so "12" + 1 puts 13
            ' in txtId.
            txtId.Text = constr + 1
        End If
        myadapter.Dispose()
        mydataset.Dispose()
        dbSqlCommand.Dispose()
        Return txtId.Text
    End Function

    ''' <summary>
    ''' Updates the row if txtId already names an existing SL; otherwise inserts a new row after
    ''' checking for duplicates. Any database or parse error is caught and shown in a message box.
    ''' </summary>
    Private Sub Submit()
        Try
            ' An empty Cal defaults to Y and is upper-cased, because ClassTotals counts only rows
            ' with Cal exactly 'Y'.
            If txtCalculate.Text = "" Then
                txtCalculate.Text = "Y"
            End If
            txtCalculate.Text = UCase(txtCalculate.Text)
            If cboClass.Text = "" Then
                MsgBox("Plese enter Class.")
                cboClass.Focus()
                Exit Sub
            End If
            If cboSubject.Text = "" Then
                MsgBox("Plese enter Subject.")
                cboSubject.Focus()
                Exit Sub
            End If

            ' Insert or update is decided by whether the SL exists, not by flagInsert; after
            ' CmdNew, txtId holds an SL that does not exist yet, so the insert branch runs.
            If isidexist("select count(SL) from tblSubject where  Sl = " & SqlNumber(txtId.Text) & " ") = True Then

                ' The update rewrites every column, including class and subject, without the
                ' duplicate check the insert branch makes.
                strQuery = "Update tblSubject Set SCode='" & SqlText(SCode) & "',Subject='" & SqlText(cboSubject.Text) & "',Prefix='" & SqlText(txtPrefix.Text) & "',FA='" & SqlText(txtFA.Text) & "',FAW='" & SqlText(txtFAW.Text) & "',SA1='" & SqlText(txtSA.Text) & "',SA1W='" & SqlText(txtSAW.Text) & "',SA2='" & SqlText(txtSA2.Text) & "',SA2W='" & SqlText(txtSA2W.Text) & "', Classss='" & SqlText(cboClass.Text) & "', Cal='" & SqlText(txtCalculate.Text) & "'  where SL=" & SqlNumber(txtId.Text) & " "
                getSQLResult(strQuery, False)
                lblMsg.Text = "Update Successfully."
                cmdUpdate.Focus()
            Else
                ' Within one class a subject may appear only once; the same subject in another
                ' class is allowed.
                If isidexist("select count(Subject) from tblSubject where  Subject = '" & SqlText(cboSubject.Text) & "' and Classss='" & SqlText(cboClass.Text) & "' ") = True Then
                    MsgBox("This Subject is already in this class.")
                    Exit Sub
                End If
                ' SSL and SL are worked out again right before the insert, so the id shown when
                ' New was pressed is replaced by max(SL)+1 at this moment.
                MaxCodeSSL()
                AutoCode()
                ' Marks and weightages go in as quoted text; ClassTotals later sums them with Sum
                ' and Val.
                strQuery = "insert into tblSubject(SL,SSL,SCode,Subject,Prefix,FA,FAW,SA1,SA1W,SA2,SA2W,Classss,Cal) values( " & SqlNumber(txtId.Text) & "," & SSL & ",'" & SqlText(SCode) & "','" & SqlText(cboSubject.Text) & "','" & SqlText(txtPrefix.Text) & "','" & SqlText(txtFA.Text) & "','" & SqlText(txtFAW.Text) & "','" & SqlText(txtSA.Text) & "','" & SqlText(txtSAW.Text) & "','" & SqlText(txtSA2.Text) & "','" & SqlText(txtSA2W.Text) & "','" & SqlText(cboClass.Text) & "','" & SqlText(txtCalculate.Text) & "')"
                getSQLResult(strQuery, False)
                lblMsg.Text = "Save Successfully."
                cmdNew.Focus()
            End If
            ' Leaves edit mode and turns the navigation buttons back on. This runs only after a
            ' save; every validation exit leaves Submit enabled.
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
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub GridClick()
        ' Loads the row under the grid cursor; column 0 is SL because fillgrid selects SL first.
        If gridView.VisibleRowCount > 0 Then
            Dim rc As Integer = gridView.CurrentRowIndex
            rowcounter = rc
            strQuery = "select * from tblSubject where SL =" & gridView.Item(rc, 0) & ""
            Call loadindividual(strQuery)
            flagInsert = False
        End If
    End Sub

    Private Sub fillgrid()
        Try
            Dim arrColSize() As Integer
            ' Orders rows by class, then by SSL, so each class's subjects appear in their entry
            ' order.
            strQuery = "select SL,SCode,Subject,Prefix,FA,FAW,SA1,SA1W,SA2,SA2W,Classss as [Class],Cal from tblSubject  order by classss,ssl"
            mytable = getSQLResult(strQuery, False)
            gridView.DataSource = mytable
            If mytable.Rows.Count > 0 Then
                ' Twelve widths, one per selected column in select order.
                arrColSize = New Integer() {50, 50, 150, 100, 50, 50, 50, 50, 50, 50, 100, 100}
                SetGridColWidth(mytable, gridView, arrColSize, "Ralridex")
                gridView.ReadOnly = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Asks for confirmation, deletes the row by SL, recalculates the totals of the class still in
    ''' cboClass, then moves to the row with the highest remaining SL.
    ''' </summary>
    Private Sub delete()
        Try
            Dim msg As DialogResult
            msg = MessageBox.Show("Do you want to delete the record ?", "Soft", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If msg = DialogResult.No Then
                Exit Sub
            End If
            getSQLResult("Delete * from tblSubject where SL=" & SqlNumber(txtId.Text) & "  ", False)
            ' Must run before the next record is loaded, because loading replaces cboClass with
            ' the next record's class.
            ClassTotals()
            MaxCode()
            ' An empty table leaves txtId empty; the test prevents SqlNumber from throwing on
            ' empty text.
            If Not txtId.Text = "" Then
                Call loadindividual("SELECT * FROM tblSubject  where SL=" & SqlNumber(txtId.Text) & "")
            End If
            lblMsg.Text = "Delete successfully."
            cmdDelete.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the first row of the query into the form's controls and SCode; if nothing matches,
    ''' the marks and id are cleared, but the class and subject boxes are left as they were.
    ''' </summary>
    Private Sub loadindividual(ByVal strsql As String)
        Try
            Dim myAdapter As OleDb.OleDbDataAdapter
            Dim myDataSet As New DataSet
            Dim myrst As DataRow

            myDataSet.Clear()
            myAdapter = New OleDb.OleDbDataAdapter(strsql, conSoft)
            myAdapter.Fill(myDataSet, "tblSubject")
            If myDataSet.Tables("tblSubject").Rows.Count() > 0 Then
                myrst = myDataSet.Tables("tblSubject").Rows(0)
                txtId.Text = myrst.Item("SL").ToString
                SCode = myrst.Item("SCode").ToString
                cboSubject.Text = myrst.Item("Subject").ToString
                txtPrefix.Text = myrst.Item("Prefix").ToString
                ' The marks are set after cboSubject, so they replace any tblSubCode defaults that
                ' a selection change on cboSubject may load through loadSub.
                txtFA.Text = myrst.Item("FA").ToString
                txtFAW.Text = myrst.Item("FAW").ToString
                txtSA.Text = myrst.Item("SA1").ToString
                txtSAW.Text = myrst.Item("SA1W").ToString
                txtSA2.Text = myrst.Item("SA2").ToString
                txtSA2W.Text = myrst.Item("SA2W").ToString
                cboClass.Text = myrst.Item("Classss").ToString
                txtCalculate.Text = myrst.Item("Cal").ToString
                myAdapter.Dispose()
                myDataSet.Dispose()
            Else
                ClearText()
            End If
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the marks, weightages, Cal and SCode with the defaults of the chosen subject from
    ''' tblSubCode; tblSubCode's Code column becomes SCode.
    ''' </summary>
    Private Sub loadSub(ByVal strsql As String)
        Try
            Dim myAdapter As OleDb.OleDbDataAdapter
            Dim myDataSet As New DataSet
            Dim myrst As DataRow

            myDataSet.Clear()
            myAdapter = New OleDb.OleDbDataAdapter(strsql, conSoft)
            myAdapter.Fill(myDataSet, "tblSubCode")
            If myDataSet.Tables("tblSubCode").Rows.Count() > 0 Then
                myrst = myDataSet.Tables("tblSubCode").Rows(0)
                SCode = myrst.Item("Code").ToString
                txtPrefix.Text = myrst.Item("Prefix").ToString
                txtFA.Text = myrst.Item("FA").ToString
                txtFAW.Text = myrst.Item("FAW").ToString
                txtSA.Text = myrst.Item("SA1").ToString
                txtSAW.Text = myrst.Item("SA1W").ToString
                txtSA2.Text = myrst.Item("SA2").ToString
                txtSA2W.Text = myrst.Item("SA2W").ToString
                txtCalculate.Text = myrst.Item("Cal").ToString
                myAdapter.Dispose()
                myDataSet.Dispose()
            Else
                ' A subject with no tblSubCode row blanks the defaults, so values left over from
                ' the previous subject do not carry across.
                SCode = ""
                txtPrefix.Text = ""
                txtFA.Text = ""
                txtFAW.Text = ""
                txtSA.Text = ""
                txtSAW.Text = ""
                txtSA2.Text = ""
                txtSA2W.Text = ""
                txtCalculate.Text = ""
            End If
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Leaves cboClass and cboSubject untouched, so the chosen class stays selected for the next
    ''' entry.
    ''' </summary>
    Private Sub ClearText()
        Try
            txtId.Text = ""
            SCode = ""
            txtPrefix.Text = ""
            txtFA.Text = ""
            txtFAW.Text = ""
            txtSA.Text = ""
            txtSAW.Text = ""
            txtSA2.Text = ""
            txtSA2W.Text = ""
            txtCalculate.Text = ""
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Enters insert mode: navigation is locked, the fields are cleared, and AutoCode shows the
    ''' next SL, which Submit checks again before the insert.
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
        cboClass.Focus()
    End Sub

    Private Sub CmdSubmit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSubmit.Click
        ' Totals are recalculated even when Submit returns early on a validation message; they are
        ' always taken from whatever is stored for the class in cboClass.
        Call Submit()
        Call ClassTotals()
    End Sub

    ''' <summary>
    ''' Writes the totals of the class in cboClass to its tblClass row, after a submit or a delete.
    ''' </summary>
    Private Sub ClassTotals()
        Dim TotalFAW As String = ""
        Dim TotalSA1W As String = ""
        Dim TotalSA2W As String = ""
        Dim MainTotal As String
        Dim TotDiv As String
        Dim NoSub As String
        Dim TDFA As String
        Dim TDSA As String
        Dim TotF As String

        ' Only rows with Cal='Y' count. A class with no such rows gives Null sums, which become
        ' empty strings and then 0 through Val.
        mytable1 = getSQLResult("Select Sum(FAW),Sum(SA1W),Sum(SA2W) from tblSubject where Classss='" & SqlText(cboClass.Text) & "'  and Cal='Y' ", False)
        TotalFAW = mytable1.Rows(0).Item(0).ToString
        TotalSA1W = mytable1.Rows(0).Item(1).ToString
        TotalSA2W = mytable1.Rows(0).Item(2).ToString

        ' Each subject's FA weight counts four times, e.g. FAW sums of 10, SA1W 30 and SA2W 30
        ' give TotF 40, MainTotal 100 and TotDiv 1.
        TotF = Val(TotalFAW) * 4

        MainTotal = Val(TotF) + Val(TotalSA1W) + Val(TotalSA2W)
        TotDiv = Val(MainTotal) / 100

        ' The number of subjects counted is the number of Cal='Y' rows in the class; it falls back
        ' to 0 when no row comes back.
        mytable = getSQLResult("select count(*) from tblSubject where   Classss='" & SqlText(cboClass.Text) & "'  and Cal='Y' ", False)
        If mytable.Rows.Count > 0 Then
            NoSub = mytable.Rows(0).Item(0)
        Else
            NoSub = "0"
        End If

        mytable1 = getSQLResult("select Sum(FAW), Sum(SA1W),Sum(SA2W)  from tblSubject where   Classss='" & SqlText(cboClass.Text) & "'  and Cal='Y' ", False)
        ' Splits TotDiv into its FA and SA parts; with the numbers above, TDFA is 40/100 = 0.4 and
        ' TDSA is (30+30)/100 = 0.6, and the two add up to TotDiv.
        TDFA = Val(mytable1.Rows(0).Item(0).ToString) * 4 / 100
        TDSA = Val(Val(mytable1.Rows(0).Item(1).ToString) + Val(mytable1.Rows(0).Item(2).ToString)) / 100

        ' Every total is stored as quoted text; a class name with no tblClass row updates nothing.
        getSQLResult("Update tblClass set TotalMarks='" & MainTotal & "',TotDiv='" & TotDiv & "',NoofSub='" & NoSub & "',TotDivFA='" & TDFA & "',TotDivSA='" & TDSA & "' where Namee='" & SqlText(cboClass.Text) & "'", False)
    End Sub

    Private Sub CmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub CmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        Call delete()
    End Sub

    ''' <summary>
    ''' Only unlocks Submit for the record already shown; because its SL exists, Submit takes the
    ''' update branch.
    ''' </summary>
    Private Sub CmdUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdate.Click
        flagInsert = False
        cmdNew.Enabled = False
        cmdUpdate.Enabled = False
        cmdDelete.Enabled = False
        cmdGrid.Enabled = False
        cmdSubmit.Enabled = True
        lblMsg.Text = ""
    End Sub

    Private Sub cmdGrid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrid.Click
        gridView.Visible = True
        cmdClose.Visible = True
        GroupBox2.Visible = True
        ' While the grid is open, Esc closes the grid instead of the form; cmdClose sets Esc back
        ' to Exit.
        Me.CancelButton = cmdClose
        lblMsg.Text = ""
        Call fillgrid()
        gridView.Focus()
    End Sub

    Private Sub gridView_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles gridView.Click
        GridClick()
    End Sub

    ''' <summary>
    ''' Moving through the grid with the keyboard also loads each row, not only clicking.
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
    ''' Leaves edit mode without saving; the fields keep whatever was typed.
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
        ' The list is refilled on each focus so newly inserted SLs appear; highest SL first.
        FillCombo(cboUpdate, conSoft, "select SL from tblSubject  order by SL desc ", "SL", "")
        cboUpdate.DroppedDown = True
    End Sub

    Private Sub cboUpdate_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboUpdate.SelectedIndexChanged
        ' Skips empty text and the literal row-type name that the bound list can report, since
        ' either would make SqlNumber throw.
        If cboUpdate.Text <> "System.Data.DataRowView" And cboUpdate.Text <> "" Then
            loadindividual("Select * from tblSubject where SL=" & SqlNumber(cboUpdate.Text) & " ")
        End If
    End Sub

    Private Sub cboClass_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboClass.GotFocus
        cboClass.DroppedDown = True
    End Sub

    ''' <summary>
    ''' Enter moves through the fields in order: class, subject, prefix, FA, FAW, SA1, SA1W, SA2,
    ''' SA2W.
    ''' </summary>
    Private Sub cboClass_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboClass.KeyDown
        If e.KeyCode = Keys.Enter Then
            cboSubject.Focus()
        End If
    End Sub

    Private Sub cboSubject_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSubject.GotFocus
        cboSubject.DroppedDown = True
    End Sub

    Private Sub cboSubject_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboSubject.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtPrefix.Focus()
        ElseIf e.KeyCode = Keys.Left Then
            cboClass.Focus()
        End If
    End Sub

    Private Sub txtPrefix_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPrefix.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtFA.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            cboSubject.Focus()
        End If
    End Sub

    Private Sub cboSubject_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSubject.SelectedIndexChanged
        ' Picking a subject replaces the marks on the form with that subject's tblSubCode
        ' defaults.
        loadSub("Select * from tblSubCode  where Sub= '" & SqlText(cboSubject.Text) & "'")
    End Sub

    Private Sub txtFA_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtFA.KeyDown
        nonNumberEntered = False
        ' Only top-row and keypad digit keys and Backspace leave the flag clear; any other key,
        ' including a decimal point, sets it, and KeyPress then swallows the character, so only
        ' whole numbers can be typed.
        If e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9 Then
            If e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9 Then
                If e.KeyCode <> Keys.Back Then
                    nonNumberEntered = True
                End If
            End If
        End If

        ' Enter also sets the flag, so its character is swallowed while focus moves to the next
        ' field.
        If e.KeyCode = Keys.Enter Then
            txtFAW.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtPrefix.Focus()
        End If
    End Sub

    ''' <summary>
    ''' KeyPress sees the flag that KeyDown set for the same keystroke and blocks the character when
    ''' it was not a digit or Backspace.
    ''' </summary>
    Private Sub txtFA_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtFA.KeyPress
        If nonNumberEntered Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Same digit filter as txtFA; Enter moves on to txtSA and Up moves back to txtFA.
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

    ''' <summary>
    ''' Blocks the character that KeyDown flagged.
    ''' </summary>
    Private Sub txtFAW_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtFAW.KeyPress
        If nonNumberEntered = True Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Same digit filter for the first summative mark; Enter moves to its weightage.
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

    ''' <summary>
    ''' Blocks the character that KeyDown flagged.
    ''' </summary>
    Private Sub txtSA_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSA.KeyPress
        If nonNumberEntered = True Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Same digit filter for the first summative weightage, which ClassTotals adds to the totals
    ''' without the factor of four.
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

    ''' <summary>
    ''' Blocks the character that KeyDown flagged.
    ''' </summary>
    Private Sub txtSAW_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSAW.KeyPress
        If nonNumberEntered = True Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Same digit filter for the second summative mark; Enter moves to its weightage.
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

    ''' <summary>
    ''' Blocks the character that KeyDown flagged.
    ''' </summary>
    Private Sub txtSA2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSA2.KeyPress
        If nonNumberEntered = True Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Last field in the entry order; besides the digit filter, Enter submits instead of moving
    ''' focus.
    ''' </summary>
    Private Sub txtSA2W_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSA2W.KeyDown
        nonNumberEntered = False
        If e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9 Then
            If e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9 Then
                If e.KeyCode <> Keys.Back Then
                    nonNumberEntered = True
                End If
            End If
        End If

        If e.KeyCode = Keys.Enter Then
            ' Enter on the last field runs the full submit and the class total update, the same as
            ' clicking Submit, while Submit is enabled.
            If cmdSubmit.Enabled Then Call CmdSubmit_Click(Me, e)
        ElseIf e.KeyCode = Keys.Up Then
            txtSA2.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Blocks the character that KeyDown flagged, including the Enter that triggered the submit.
    ''' </summary>
    Private Sub txtSA2W_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSA2W.KeyPress
        If nonNumberEntered = True Then
            e.Handled = True
        End If
    End Sub
End Class
