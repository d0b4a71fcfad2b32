' Runs a library issue desk on a single form. It issues books against student or employee numbers
' as rows in tblBookReservation, and it also edits, deletes, renews and receives those rows. It
' keeps tblBookMaster.Available in step, setting it to 'N' when a book goes out and 'Y' when an
' issue is released or received. New builds the next issue number, and the user and accession key
' handlers fill the name and book fields. Submit then inserts or updates, depending on flagInsert.
' A renewal passes flagRenewal and Renewal into New and Submit. Every query with values goes
' through ParamCommand, which binds them by position.
Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine
Public Class frmBookReservation

    ''' <summary>
    ''' Set by GridClick to the grid row that was last loaded into the fields.
    ''' </summary>
    Private rowcounter As Integer
    ''' <summary>
    ''' Scratch string shared by AutoCode, which builds the next issue number here, and by the
    ''' late-day code, which holds a first character here to test for a minus sign.
    ''' </summary>
    Dim var As String
    Dim dbSqlCommand As OleDbCommand
    ''' <summary>
    ''' True after New and False after load, Update or a grid pick. Submit reads it to choose INSERT
    ''' or UPDATE, and to decide whether the old book must be released first.
    ''' </summary>
    Dim flagInsert As Boolean
    Dim FullPaid As String
    ''' <summary>
    ''' Filled by NoOfBook with the user's count of issues not yet received.
    ''' </summary>
    Dim NoOfBooks As String
    Dim DuplicateValue As Decimal
    Dim Id As String
    Dim GroupId As String
    ''' <summary>
    ''' Set only by cmdRenewal_Click. It makes CmdNew_Click submit at once and lets Submit skip the
    ''' duplicate-reservation check. Submit clears it after a successful save.
    ''' </summary>
    Dim flagRenewal As Boolean = False
    ''' <summary>
    ''' Written by every KeyDown handler and read by the matching KeyPress handler, which then
    ''' swallows the character. This works because KeyDown fires before KeyPress for the same key.
    ''' </summary>
    Dim nonNumberEntered As Boolean = False
    ''' <summary>
    ''' Stored in the Renewal column: "1" for a first issue, "2" for a renewal. cmdRenewal_Click
    ''' refuses issues whose stored value is '2', so an issue chain renews only once.
    ''' </summary>
    Dim Renewal As String = "1"

    Private Sub frmBookReservation_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Shows the latest issue on open. MaxCode puts the highest IssueNo in txtIssueNo and
        ' loadindividual fills the fields from that row. With an empty table the number is "" and
        ' every field is cleared.
        MaxCode()
        loadindividual("select * from tblBookReservation where IssueNo=? ", txtIssueNo.Text)
        ' Submit stays disabled until New or Update arms it.
        cmdSubmit.Enabled = False
        flagInsert = False
        cmdClose.Visible = False
        cmdPrint.Visible = False
        GroupBox2.Visible = False
        lblMsg.Text = ""
        Label18.Text = ""
        dtpRDate.Value = Today
        cboCategory.Text = "Student"
        cmdNew.Focus()
    End Sub
    ''' <summary>
    ''' Puts the highest IssueNo into txtIssueNo, or "" when the table is empty, because max() then
    ''' returns DBNull. The value comes from ExecuteScalar, which is run once for the DBNull test
    ''' and again for the value.
    ''' </summary>
    Private Sub MaxCode()
        Dim dsGetMAx As New DataSet
        Dim dbSqlDataAdapter As OleDbDataAdapter
        Dim dbSqlCommand As OleDbCommand
        strQuery = "Select max(IssueNo) from tblBookReservation"
        dbSqlCommand = New OleDbCommand(strQuery, conSoft)
        dbSqlDataAdapter = New OleDbDataAdapter(dbSqlCommand)
        dbSqlDataAdapter.Fill(dsGetMAx)
        txtIssueNo.Text = IIf(IsDBNull(dbSqlCommand.ExecuteScalar), "", dbSqlCommand.ExecuteScalar)
    End Sub
    ''' <summary>
    ''' Returns the next issue number as "R" plus a seven-digit counter. max() on this text column
    ''' finds the last number because every code has the same width, so text order matches numeric
    ''' order. An empty table yields "R0000001".
    ''' </summary>
    Private Function AutoCode() As String
        Dim dsGetCode As New DataSet
        Dim dbSqlDataAdapter As OleDbDataAdapter
        Dim dbSqlCommand As OleDbCommand
        strQuery = "Select max(IssueNo) from tblBookReservation "
        dbSqlCommand = New OleDbCommand(strQuery, conSoft)
        dbSqlDataAdapter = New OleDbDataAdapter(dbSqlCommand)
        dbSqlDataAdapter.Fill(dsGetCode)
        Dim Mvar As String
        Mvar = IIf(IsDBNull(dbSqlCommand.ExecuteScalar), "", dbSqlCommand.ExecuteScalar)
        If Mvar = "" Then
            var = "R" & "0000001"
        Else
            ' Same max value, read from the filled DataSet instead of the scalar.
            var = dsGetCode.Tables(0).Rows(0).Item(0)
            Dim i
            ' Takes the digits after the "R": "R0000041" gives "0000041".
            i = Mid(var, 2, var.Length)
            ' Late-bound addition turns the digit string into a number, so "0000041" + 1 gives 42.
            ' Formatting with seven zeros then restores the width: "R0000042".
            var = (i) + 1
            i = Format(CInt(var), "0000000")
            var = "R" & i
        End If
        dbSqlDataAdapter.Dispose()
        dsGetCode.Dispose()
        dbSqlCommand.Dispose()
        Return var
    End Function
    ''' <summary>
    ''' Saves the form. txtTittle and txtName being non-empty is the only proof that loadBook and
    ''' loadUser found the book and the user, so an empty one stops the save. The SQL text and value
    ''' list are built first, executed, and then the book is marked out.
    ''' </summary>
    Private Sub Submit()
        Try
            Dim values As New List(Of String)
            If txtTittle.Text = "" Then
                MsgBox("This book is not available.")
                txtAccessionNo.Focus()
                Exit Sub
            ElseIf txtName.Text = "" Then
                MsgBox("This User is not registered.")
                txtUserNo.Focus()
                Exit Sub
            End If
            If flagInsert = True Then
                ' Refuses a second live reservation of the same accession by the same user
                ' (Reserved='Y'). A renewal skips this check because it deliberately re-issues the
                ' same book to the same user.
                If flagRenewal = False AndAlso ParamExists("select count(AccessionNo) from tblBookReservation where  UserNo = ? and Reserved='Y' and AccessionNo=?", txtUserNo.Text, txtAccessionNo.Text) Then
                    MsgBox("This candidate have already reserved this book.")
                    txtAccessionNo.Focus()
                    Exit Sub
                Else
                    strQuery = "insert into tblBookReservation(UserIdNew,IssueNo,Dated,DueDate,UserNo,Name,AccessionNo,Tittle,Author,AlmirahNo,Renewal,Category) values(?,?,?,?,?,?,?,?,?,?,?,?)"
                    ' Values must follow the order of the ? marks, because OLE DB binds by
                    ' position and ignores the "@p" names.
                    values.AddRange(New String() {UserId, txtIssueNo.Text, dtpDated.Text, dtpDueDate.Text, txtUserNo.Text, txtName.Text, txtAccessionNo.Text, txtTittle.Text, txtAuthor.Text, txtAlmirahNo.Text, Renewal, cboCategory.Text})
                End If
            ElseIf flagInsert = False Then
                strQuery = "update tblBookReservation set UserIdUpdate=?, Dated=?,DueDate=?,UserNo=?,Name=?,AccessionNo=?,Tittle=?,Author=?,AlmirahNo=?,Renewal=?,Category=? where IssueNo=?"
                ' IssueNo comes last to match the WHERE clause. The issue number itself is never
                ' changed by an update.
                values.AddRange(New String() {UserId, dtpDated.Text, dtpDueDate.Text, txtUserNo.Text, txtName.Text, txtAccessionNo.Text, txtTittle.Text, txtAuthor.Text, txtAlmirahNo.Text, Renewal, cboCategory.Text, txtIssueNo.Text})
            Else
                MsgBox("Invalid Update")
            End If
            If conSoft.State = ConnectionState.Closed Then conSoft.Open()
            dbSqlCommand = New OleDbCommand
            dbSqlCommand.Connection = conSoft
            dbSqlCommand.CommandText = strQuery
            dbSqlCommand.CommandType = CommandType.Text
            For index As Integer = 0 To values.Count - 1
                ' Nothing values are sent as empty strings.
                dbSqlCommand.Parameters.AddWithValue("@p" & index, If(values(index), ""))
            Next
            ' On update, the book currently on this issue is freed first, if it is not yet
            ' received. This must run before the UPDATE, because the subquery reads the row's old
            ' AccessionNo. If the accession was changed, the old book is made available again; if
            ' it was not, the next step marks it out again.
            If flagInsert = False Then ParamExecute("Update tblBookMaster set Available='Y' where AccessionNo in (select AccessionNo from tblBookReservation where IssueNo=? and Received='N') ", txtIssueNo.Text)
            dbSqlCommand.ExecuteNonQuery()

            strQuery = "Update tblBookMaster set Available='N' where AccessionNo=? "
            ' Marks the book now on the issue as unavailable. This runs for inserts, updates and
            ' renewals alike.
            ParamExecute(strQuery, txtAccessionNo.Text)

            ' Returns the buttons to browse mode, the same state cmdOut2_Click restores on cancel.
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
            If flagRenewal = True Then
                ' The renewal message replaces the save message just set.
                lblMsg.Text = "Renewal Successfully."
            End If
            flagRenewal = False
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Loads the issue whose IssueNo sits in column 1 of the current grid row; column 0 is EntryBy
    ''' in fillgrid's select. Clearing flagInsert makes a later Submit update this row. Both Click
    ''' and CurrentCellChanged call it.
    ''' </summary>
    Private Sub GridClick()
        If gridView.VisibleRowCount > 0 Then
            Dim tmpRow As Integer
            tmpRow = gridView.CurrentRowIndex
            rowcounter = tmpRow
            strQuery = "select * from tblBookReservation where IssueNo =? "
            loadindividual(strQuery, Convert.ToString(gridView.Item(tmpRow, 1)))
            flagInsert = False
        End If
    End Sub
    Private Sub fillgrid()
        Try
            strQuery = "select UserIdNew as [EntryBy],IssueNo,Category,Dated,DueDate,UserNo,Name,AccessionNo,Tittle,Author,AlmirahNo,Renewal,Received from tblBookReservation order by IssueNo "
            mytable = getSQLResult(strQuery, False)
            gridView.DataSource = mytable
            ' One width per selected column, in select order, 13 in all. Name and Tittle get 200;
            ' every other column gets 100.
            Dim Temp() As Integer = {100, 100, 100, 100, 100, 100, 200, 100, 200, 100, 100, 100, 100}
            SetGridColWidth(mytable, gridView, Temp, "Ralridex")
            gridView.ReadOnly = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Deletes the displayed issue after a Yes. The book is freed first, while its reservation row
    ''' still exists for the subquery. Afterward the form jumps to the new highest issue, or clears
    ''' itself if none remain.
    ''' </summary>
    Private Sub delete()
        Try
            Dim mresponse As System.Windows.Forms.DialogResult
            mresponse = MessageBox.Show("Do you want to delete the record ?", "Soft", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If mresponse = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If
            ParamExecute("Update tblBookMaster set Available='Y' where AccessionNo in (select AccessionNo from tblBookReservation where IssueNo=? and Received='N') ", txtIssueNo.Text)
            strQuery = "Delete * from tblBookReservation where IssueNo=?  "
            ParamExecute(strQuery, txtIssueNo.Text)
            MaxCode()
            loadindividual("select * from tblBookReservation where IssueNo=? ", txtIssueNo.Text)
            lblMsg.Text = "Delete successfully."
            cmdDelete.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub loadindividual(ByVal strsql As String)
        ' Runs the query with no parameters.
        loadindividual(strsql, New Object() {})
    End Sub
    ''' <summary>
    ''' Copies the first matching row into the form. Renewal is read back too, so an Update writes
    ''' the stored value unchanged. When no row matches, the text fields, late days and fine are
    ''' cleared, but the dates and Renewal keep their previous values.
    ''' </summary>
    Private Sub loadindividual(ByVal strsql As String, ByVal ParamArray values() As Object)
        Try
            Dim conWork As New DataSet
            Dim tblRow1 As DataRow
            Dim dataad As OleDbDataAdapter
            conWork.Clear()
            ' Fill opens and closes the connection itself when it is closed, so no Open is needed
            ' here.
            dataad = New OleDbDataAdapter(ParamCommand(strsql, values))
            dataad.Fill(conWork, "tblBookReservation")
            If conWork.Tables("tblBookReservation").Rows.Count > 0 Then
                tblRow1 = conWork.Tables("tblBookReservation").Rows(0)
                txtIssueNo.Text = tblRow1("IssueNo").ToString
                dtpDated.Text = tblRow1("Dated").ToString
                dtpDueDate.Text = tblRow1("DueDate").ToString
                txtUserNo.Text = tblRow1("UserNo").ToString

                txtName.Text = tblRow1("Name").ToString
                txtAccessionNo.Text = tblRow1("AccessionNo").ToString
                txtTittle.Text = tblRow1("Tittle").ToString
                txtAuthor.Text = tblRow1("Author").ToString
                txtAlmirahNo.Text = tblRow1("AlmirahNo").ToString
                cboCategory.Text = tblRow1("Category").ToString
                Renewal = tblRow1("Renewal").ToString
                dataad.Dispose()
                conWork.Dispose()
            Else
                txtIssueNo.Text = ""
                txtUserNo.Text = ""
                txtName.Text = ""
                txtAccessionNo.Text = ""
                txtTittle.Text = ""
                txtAuthor.Text = ""
                txtAlmirahNo.Text = ""
                txtLDays.Text = ""
                txtLFine.Text = ""
                cboCategory.Text = ""
            End If
        Catch
            MsgBox(Err.Description)
        End Try
    End Sub
    Private Sub loadBook(ByVal strsql As String)
        loadBook(strsql, New Object() {})
    End Sub
    ''' <summary>
    ''' Looks up a book in tblBookMaster; the author comes from the Author1 column. No match clears
    ''' the title, author and almirah, and the accession handler and Submit read a blank title as
    ''' "not available".
    ''' </summary>
    Private Sub loadBook(ByVal strsql As String, ByVal ParamArray values() As Object)
        Try
            Dim conWork As New DataSet
            Dim tblRow1 As DataRow
            Dim dataad As OleDbDataAdapter
            conWork.Clear()
            dataad = New OleDbDataAdapter(ParamCommand(strsql, values))
            dataad.Fill(conWork, "tblBookMaster")
            If conWork.Tables("tblBookMaster").Rows.Count > 0 Then
                tblRow1 = conWork.Tables("tblBookMaster").Rows(0)
                txtTittle.Text = tblRow1("Tittle").ToString
                txtAuthor.Text = tblRow1("Author1").ToString
                txtAlmirahNo.Text = tblRow1("AlmirahNo").ToString
                dataad.Dispose()
                conWork.Dispose()
            Else
                txtTittle.Text = ""
                txtAlmirahNo.Text = ""
                txtAuthor.Text = ""
            End If
        Catch
            MsgBox(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Arms a new issue: the other buttons are locked, a fresh number is made and today becomes the
    ''' issue date. For Student the due date is LateFineDays after the issue date, otherwise
    ''' LateFineDaysOther. With 7 days, an issue on the 3rd falls due on the 10th.
    ''' </summary>
    Private Sub CmdNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNew.Click

        cmdNew.Enabled = False
        cmdUpdate.Enabled = False
        cmdDelete.Enabled = False
        cmdGrid.Enabled = False
        cmdSubmit.Enabled = True
        txtIssueNo.Text = AutoCode()
        dtpDated.Text = Today
        If cboCategory.Text = "Student" Then
            dtpDueDate.Value = DateAdd(DateInterval.Day, LateFineDays, dtpDated.Value)
        Else
            dtpDueDate.Value = DateAdd(DateInterval.Day, LateFineDaysOther, dtpDated.Value)
        End If
        ' Set before any renewal submit so that Submit takes the INSERT path.
        flagInsert = True
        If flagRenewal = True Then
            ' A renewal keeps the user and book already loaded and saves a new issue row for them
            ' at once.
            Renewal = "2"
            CmdSubmit_Click(Me, e)
        Else
            Renewal = "1"
            ' A normal new issue starts with empty user and book fields and waits for the user
            ' number.
            txtUserNo.Text = ""
            txtName.Text = ""
            txtAccessionNo.Text = ""
            txtTittle.Text = ""
            txtAuthor.Text = ""
            txtAlmirahNo.Text = ""
            txtUserNo.Focus()
        End If
    End Sub

    Private Sub CmdSubmit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSubmit.Click
        Submit()
    End Sub

    ''' <summary>
    ''' Close runs before Dispose.
    ''' </summary>
    Private Sub CmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Close()
        Dispose()

    End Sub

    Private Sub CmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        ' An issue whose row has Reserved='N' cannot be deleted; Update uses the same rule.
        If ParamExists("select count(IssueNo) from tblBookReservation where  IssueNo = ? and Reserved='N' ", txtIssueNo.Text) = True Then
            MsgBox("     Sorry !")
            Exit Sub
        End If
        delete()
    End Sub

    Private Sub CmdUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdate.Click
        If ParamExists("select count(IssueNo) from tblBookReservation where  IssueNo = ? and Reserved='N' ", txtIssueNo.Text) = True Then
            MsgBox("      Sorry !")
            Exit Sub
        End If
        ' Arms an edit of the displayed issue. Submit will UPDATE the row whose IssueNo is in
        ' txtIssueNo.
        flagInsert = False
        cmdNew.Enabled = False
        cmdUpdate.Enabled = False
        cmdDelete.Enabled = False
        cmdGrid.Enabled = False
        cmdSubmit.Enabled = True
        lblMsg.Text = ""
        txtAlmirahNo.Focus()
    End Sub

    Private Sub cmdGrid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrid.Click
        gridView.Visible = True
        cmdClose.Visible = True
        cmdPrint.Visible = True
        GroupBox2.Visible = True
        ' While the grid is open, Esc runs cmdClose. cmdClose_Click hands Esc back to cmdExit.
        Me.CancelButton = cmdClose
        lblMsg.Text = ""
        fillgrid()
        gridView.Focus()
    End Sub
    Private Sub gridView_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles gridView.Click
        GridClick()
    End Sub

    Private Sub gridView_CurrentCellChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gridView.CurrentCellChanged
        GridClick()
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        gridView.Visible = False
        cmdPrint.Visible = False
        cmdClose.Visible = False
        GroupBox2.Visible = False
        Me.CancelButton = cmdExit
    End Sub

    ''' <summary>
    ''' Cancels a pending New or Update by restoring the buttons, but only when Submit is armed. The
    ''' fields, including a generated issue number, stay as they are.
    ''' </summary>
    Private Sub cmdOut2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOut2.Click
        If cmdSubmit.Enabled Then
            cmdNew.Enabled = True
            cmdUpdate.Enabled = True
            cmdDelete.Enabled = True
            cmdGrid.Enabled = True
            cmdSubmit.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Flags every key except digits, numpad digits and Backspace, and the KeyPress handler drops
    ''' those characters. The text is upper-cased on each key.
    ''' </summary>
    Private Sub txtAccessionNo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAccessionNo.KeyDown
        Dim Mvar As String
        nonNumberEntered = False
        If e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9 Then
            If e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9 Then
                If e.KeyCode <> Keys.Back Then
                    nonNumberEntered = True
                End If
            End If
        End If
        txtAccessionNo.Text = UCase(txtAccessionNo.Text)
        If e.KeyCode = Keys.Enter Then
            Mvar = Mid(txtAccessionNo.Text, 1, 1)
            ' A value already starting with "B" is looked up as typed.
            If Mvar <> "B" AndAlso txtAccessionNo.Text <> "" Then
                ' Bare digits become "B" plus 6 digits, so "123" becomes "B000123". A successful
                ' lookup submits at once while a New or Update is pending.
                txtAccessionNo.Text = "B" & Format(CInt(txtAccessionNo.Text), "000000")
            End If
            ' The lookup fills the title. A successful lookup while New or Update is pending saves
            ' straight away.
            loadBook("select * from tblBookMaster where AccessionNo=? ", txtAccessionNo.Text)
            If txtTittle.Text = "" Then
                MsgBox("This Book is not Available.")
                txtAccessionNo.Focus()
            ElseIf cmdSubmit.Enabled Then
                CmdSubmit_Click(Me, e)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Resolves a user number. Student looks up tblAdm ids of "A" plus seven digits; any other
    ''' category looks up tblEmployee ids of "E" plus seven digits. For Student, "25" becomes
    ''' "A0000025". A found name moves focus on to the accession number.
    ''' </summary>
    Private Sub txtUserNo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtUserNo.KeyDown
        Dim Mvar As String
        nonNumberEntered = False
        If e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9 Then
            If e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9 Then
                If e.KeyCode <> Keys.Back Then
                    nonNumberEntered = True
                End If
            End If
        End If
        txtUserNo.Text = UCase(txtUserNo.Text)
        If e.KeyCode = Keys.Enter Then
            Mvar = Mid(txtUserNo.Text, 1, 1)
            If txtUserNo.Text = "" Then
                MsgBox("This User is not registered.")
                txtUserNo.Focus()
                Exit Sub
            End If
            If cboCategory.Text = "Student" Then
                If Mvar = "A" Then
                    loadUser("select * from tblAdm where Id=?", txtUserNo.Text)
                Else
                    ' Bare digits are padded to the student id form.
                    txtUserNo.Text = "A" & Format(CInt(txtUserNo.Text), "0000000")
                    loadUser("select * from tblAdm where Id=?", txtUserNo.Text)
                End If
            ElseIf Mvar = "E" Then
                loadEmployeeUser("select * from tblEmployee where Id=?", txtUserNo.Text)
            Else
                ' Bare digits are padded to the employee id form: "25" becomes "E0000025".
                txtUserNo.Text = "E" & Format(CInt(txtUserNo.Text), "0000000")
                loadEmployeeUser("select * from tblEmployee where Id=?", txtUserNo.Text)
            End If

            ' The loaders leave txtName empty when no row matches, so this test decides whether
            ' the user is registered.
            If txtName.Text <> "" Then
                txtAccessionNo.Focus()
            Else
                MsgBox("This User is not registered.")
                txtUserNo.Focus()
            End If

        End If
    End Sub
    Private Sub loadUser(ByVal strsql As String)
        loadUser(strsql, New Object() {})
    End Sub
    ''' <summary>
    ''' Takes the student name from tblAdm's Candidate column, and clears it when there is no match.
    ''' </summary>
    Private Sub loadUser(ByVal strsql As String, ByVal ParamArray values() As Object)
        Try
            Dim conWork As New DataSet
            Dim tblRow1 As DataRow
            Dim dataad As OleDbDataAdapter
            conWork.Clear()
            dataad = New OleDbDataAdapter(ParamCommand(strsql, values))
            dataad.Fill(conWork, "tblAdm")
            If conWork.Tables("tblAdm").Rows.Count > 0 Then
                tblRow1 = conWork.Tables("tblAdm").Rows(0)
                txtName.Text = tblRow1("Candidate").ToString
                dataad.Dispose()
                conWork.Dispose()
            Else
                txtName.Text = ""
            End If
        Catch
            MsgBox(Err.Description)
        End Try
    End Sub
    Private Sub loadEmployeeUser(ByVal strsql As String)
        loadEmployeeUser(strsql, New Object() {})
    End Sub
    ''' <summary>
    ''' Takes the employee name from tblEmployee's Name column, and clears it when there is no
    ''' match.
    ''' </summary>
    Private Sub loadEmployeeUser(ByVal strsql As String, ByVal ParamArray values() As Object)
        Try
            Dim conWork As New DataSet
            Dim tblRow1 As DataRow
            Dim dataad As OleDbDataAdapter
            conWork.Clear()
            dataad = New OleDbDataAdapter(ParamCommand(strsql, values))
            dataad.Fill(conWork, "tblEmployee")
            If conWork.Tables("tblEmployee").Rows.Count > 0 Then
                tblRow1 = conWork.Tables("tblEmployee").Rows(0)
                txtName.Text = tblRow1("Name").ToString
                dataad.Dispose()
                conWork.Dispose()
            Else
                txtName.Text = ""
            End If
        Catch
            MsgBox(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Like the other key filters, but also lets a decimal point through: the numpad Decimal key,
    ''' or the main period key without Shift. Shift+period is flagged.
    ''' </summary>
    Private Sub txtSecurityMoney_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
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
            txtTittle.Focus()
        Else
        End If

    End Sub
    Private Sub txtSecurityMoney_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If nonNumberEntered = True Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Normalises a numeric fine to two decimals on leaving the box, so "5" becomes "5.00".
    ''' Non-numeric text is left alone.
    ''' </summary>
    Private Sub txtLateFine_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtLFine.LostFocus
        If txtLFine.Text <> "" AndAlso IsNumeric(txtLFine.Text) Then
            txtLFine.Text = Format(CDec(txtLFine.Text), "0.00")
        End If
    End Sub

    ''' <summary>
    ''' Finds an issue for receiving. A value starting with "R" is used as typed; otherwise it must
    ''' be numeric and is padded. Issues already received are refused. For non-Student categories
    ''' the late days run from DueDate to the return date, with a negative result clamped to 0, and
    ''' the fine is days times LateFine. Students always get 0 days and 0.00.
    ''' </summary>
    Private Sub cmdSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSearch.Click
        txtSearchIssueNo.Text = UCase(txtSearchIssueNo.Text)
        Dim Mvar As String
        Mvar = Mid(txtSearchIssueNo.Text, 1, 1)
        If Mvar = "R" Then
            If ParamExists("select count(IssueNo) from tblBookReservation where  IssueNo = ? and Received ='Y' ", txtSearchIssueNo.Text) = True Then
                MsgBox("Sorry! This book have already received.")
                txtSearchIssueNo.Focus()
                Exit Sub
            End If
            loadindividual("select * from tblBookReservation where IssueNo=?", txtSearchIssueNo.Text)
            If cboCategory.Text <> "Student" Then
                ' DateDiff counts whole days from due to return: due on the 10th and returned on
                ' the 13th gives 3.
                txtLDays.Text = DateDiff(DateInterval.Day, dtpDueDate.Value, dtpRDate.Value)
                var = Mid(txtLDays.Text, 1, 1)
                If var = "-" Then
                    txtLDays.Text = "0"
                End If
                ' Three late days with a LateFine of 2 give 6, shown as "6.00".
                txtLFine.Text = Val(txtLDays.Text) * Val(LateFine)
                txtLFine.Text = Format(CDec(txtLFine.Text), "0.00")
            Else
                txtLDays.Text = "0"
                txtLFine.Text = "0.00"
            End If
        Else
            ' Bare digits become "R" plus 7 digits, so "57" becomes "R0000057".
            If Not IsNumeric(txtSearchIssueNo.Text) Then
                MsgBox("This Isuue No is not Valid.")
                txtSearchIssueNo.Focus()
                Exit Sub
            End If
            ' Bare digits are padded to the issue number form, so "57" becomes "R0000057".
            txtSearchIssueNo.Text = "R" & Format(CInt(txtSearchIssueNo.Text), "0000000")
            If ParamExists("select count(IssueNo) from tblBookReservation where  IssueNo = ? and Received ='Y' ", txtSearchIssueNo.Text) = True Then
                MsgBox("Sorry! This book have already received.")
                txtSearchIssueNo.Focus()
                Exit Sub
            End If
            loadindividual("select * from tblBookReservation where IssueNo=?", txtSearchIssueNo.Text)
            If cboCategory.Text <> "Student" Then
                txtLDays.Text = DateDiff(DateInterval.Day, dtpDueDate.Value, dtpRDate.Value)
                var = Mid(txtLDays.Text, 1, 1)
                If var = "-" Then
                    txtLDays.Text = "0"
                End If
                txtLFine.Text = Val(txtLDays.Text) * Val(LateFine)
                txtLFine.Text = Format(CDec(txtLFine.Text), "0.00")
            Else
                txtLDays.Text = "0"
                txtLFine.Text = "0.00"
            End If
        End If
        ' loadindividual clears the name when no row matched, which shows the number did not
        ' exist.
        If txtName.Text = "" Then
            MsgBox("This Isuue No is not Valid.")
            txtSearchIssueNo.Focus()
            Exit Sub
        Else
        End If
    End Sub

    Private Sub txtSearchIssueNo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSearchIssueNo.KeyDown
        nonNumberEntered = False
        If e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9 Then
            If e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9 Then
                If e.KeyCode <> Keys.Back Then
                    nonNumberEntered = True
                End If
            End If
        End If

        If e.KeyCode = Keys.Enter Then
            ' Enter runs the search.
            cmdSearch_Click(Me, e)
        End If
    End Sub

    ''' <summary>
    ''' Renews the loaded issue. It refuses when the issue is already received or is itself a
    ''' renewal. Otherwise it closes the current row by setting Received='Y' only, leaving the book
    ''' marked out. It then runs New with flagRenewal set, which inserts the follow-up row with
    ''' Renewal '2'.
    ''' </summary>
    Private Sub cmdRenewal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRenewal.Click
        If ParamExists("select count(IssueNo) from tblBookReservation where  IssueNo = ? and Received ='Y' ", txtSearchIssueNo.Text) = True Then
            MsgBox("Sorry! This book have already received.")
            txtSearchIssueNo.Focus()
            Exit Sub
        ElseIf ParamExists("select count(IssueNo) from tblBookReservation where  IssueNo = ? and Renewal ='2' ", txtIssueNo.Text) = True Then
            MsgBox("Sorry! This book can not renewal for this candidate ")
            txtSearchIssueNo.Focus()
            Exit Sub
        Else
            ParamExecute("Update tblBookReservation set Received='Y' where IssueNo=?  ", txtIssueNo.Text)
            flagRenewal = True
            CmdNew_Click(Me, e)
        End If
    End Sub

    Private Sub txtUserNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtUserNo.KeyPress
        If nonNumberEntered = True Then
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Counts the user's issues with Received='N' into NoOfBooks. A count query always returns one
    ''' row, so Rows(0) exists.
    ''' </summary>
    Private Sub NoOfBook()
        Try
            strQuery = "select count(*) from tblBookReservation where (UserNo=? and Received='N') "
            Dim countTable As New DataTable
            Using countAdapter As New OleDbDataAdapter(ParamCommand(strQuery, txtUserNo.Text))
                countAdapter.Fill(countTable)
            End Using
            NoOfBooks = countTable.Rows(0).Item(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Receives the loaded issue after a Yes. It requires an issue number, and checks both the
    ''' searched and the loaded number for an earlier receipt. It then stores the return date, late
    ''' days and fine, and marks the book available again.
    ''' </summary>
    Private Sub cmdReceived_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdReceived.Click
        Answer = MessageBox.Show("Do you want to Receive?", "Soft", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If Answer <> Windows.Forms.DialogResult.Yes Then
            Exit Sub
        End If
        If txtIssueNo.Text = "" Then
            MsgBox("Sorry! This Issue No is not valid.")
            Exit Sub
        End If
        If ParamExists("select count(IssueNo) from tblBookReservation where  IssueNo = ? and Received ='Y' ", txtSearchIssueNo.Text) = True Then
            MsgBox("Sorry! This book have already received.")
            txtSearchIssueNo.Focus()
            Exit Sub
        End If
        If ParamExists("select count(IssueNo) from tblBookReservation where  IssueNo = ? and Received ='Y' ", txtIssueNo.Text) = True Then
            MsgBox("Sorry! This book have already received.")
            txtSearchIssueNo.Focus()
            Exit Sub
        End If
        strQuery = "Update tblBookReservation set Received='Y', RDate=?,LDays=?,LFine=? where IssueNo=?  "
        ' Values follow the ? order: RDate, LDays, LFine, then IssueNo.
        ParamExecute(strQuery, dtpRDate.Text, txtLDays.Text, txtLFine.Text, txtIssueNo.Text)
        strQuery = "Update tblBookMaster set Available='Y' where AccessionNo=? "
        ParamExecute(strQuery, txtAccessionNo.Text)
        lblMsg.Text = "Received successfully."
    End Sub

    Private Sub txtSearchIssueNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSearchIssueNo.KeyPress
        If nonNumberEntered = True Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtLDays_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtLDays.KeyPress
        If nonNumberEntered = True Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtAccessionNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAccessionNo.KeyPress
        If nonNumberEntered = True Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' On Enter the late days and fine are recomputed from the dates, the same way as in
    ''' cmdSearch_Click, and focus moves to Received. A typed value is overwritten.
    ''' </summary>
    Private Sub txtLDays_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtLDays.KeyDown
        nonNumberEntered = False
        If e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9 Then
            If e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9 Then
                If e.KeyCode <> Keys.Back Then
                    nonNumberEntered = True
                End If
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            If cboCategory.Text <> "Student" Then
                txtLDays.Text = DateDiff(DateInterval.Day, dtpDueDate.Value, dtpRDate.Value)

                var = Mid(txtLDays.Text, 1, 1)
                If var = "-" Then
                    txtLDays.Text = "0"
                End If
                txtLFine.Text = Val(txtLDays.Text) * Val(LateFine)
                txtLFine.Text = Format(CDec(txtLFine.Text), "0.00")
                cmdReceived.Focus()
            Else
                txtLDays.Text = "0"
                txtLFine.Text = "0.00"
                cmdReceived.Focus()
            End If
        Else
        End If
    End Sub
    Private Sub cboCategory_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCategory.GotFocus
        ' Entering the category cancels any pending New or Update, because category drives the due
        ' date, the user id prefix and the fine.
        cmdOut2_Click(Me, e)
        cboCategory.DroppedDown = True
    End Sub

    Private Sub cboCategory_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboCategory.KeyDown
        If e.KeyCode = Keys.Enter Then
            cmdNew.Focus()
        End If
    End Sub
    Private Sub cmdPrint2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint2.Click
        Print()
    End Sub

    Dim reportdaStudent As OleDbDataAdapter
    ''' <summary>
    ''' Builds the issue slip. QryCompany holds the tblCompany rows. QryIssue lists tblCompany and
    ''' tblBookReservation with no join condition, so each company row is paired with the matching
    ''' issue. The report gets the DataSet, is shown in frmReport and sent to the printer.
    ''' </summary>
    Private Sub Print()
        Try
            Dim Student As New CryIssue
            Dim repFrmStudent As New frmReport
            strQuery = "SELECT * FROM tblCompany"
            strQuery1 = "SELECT * fROM tblCompany, tblBookReservation  where  IssueNo=?"
            Dim ds As New DataSet
            reportdaStudent = New OleDbDataAdapter(strQuery, conSoft)
            reportdaStudent.Fill(ds, "QryCompany")
            reportdaStudent.Dispose()
            Dim daStudent1 As New OleDbDataAdapter(ParamCommand(strQuery1, txtIssueNo.Text))
            daStudent1.Fill(ds, "QryIssue")
            daStudent1.Dispose()
            ds.Dispose()
            Student.Database.Tables(0).SetDataSource(ds)
            repFrmStudent.CRV1.ReportSource = Student
            repFrmStudent.CRV1.RefreshReport()
            repFrmStudent.Show()
            repFrmStudent.CRV1.PrintReport()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub cmdImage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImage.Click
        Photo()
    End Sub
    ''' <summary>
    ''' Loads the Photo and Signature columns from tblAdm for the current user number into the
    ''' form's own report viewer.
    ''' </summary>
    Private Sub Photo()
        Try

            Dim Student As New CryAdmission
            strQuery = "Select Photo,Signature from tblAdm " & _
              " where Id=?"
            Dim ds As New DataSet
            reportdaStudent = New OleDbDataAdapter(ParamCommand(strQuery, txtUserNo.Text))
            reportdaStudent.Fill(ds, "QryAdmission")
            reportdaStudent.Dispose()
            ds.Dispose()
            Student.Database.Tables(0).SetDataSource(ds)

            CRV1.ReportSource = Student
            CRV1.RefreshReport()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub cboUpdate_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboUpdate.GotFocus
        ' The issue list is refilled, newest first, each time the box gets focus, so it includes
        ' rows saved since the last visit.
        FillCombo(cboUpdate, conSoft, "select IssueNo from tblBookReservation order by IssueNo desc", "IssueNo", "")
        cboUpdate.DroppedDown = True
    End Sub
    Private Sub cboUpdate_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboUpdate.SelectedIndexChanged
        ' Loads the selected issue without changing flagInsert or the buttons.
        loadindividual("Select * from tblBookReservation where IssueNo=?", cboUpdate.Text)
    End Sub

    ''' <summary>
    ''' Builds a command on conSoft with one parameter per value, in order, turning Nothing into "".
    ''' It does not open the connection; ParamExists and ParamExecute do that, and adapter Fill
    ''' handles it on its own.
    ''' </summary>
    Private Function ParamCommand(ByVal sql As String, ByVal ParamArray values() As Object) As OleDbCommand
        Dim cmd As New OleDbCommand(sql, conSoft)
        For index As Integer = 0 To values.Length - 1
            cmd.Parameters.AddWithValue("@p" & index, If(values(index), ""))
        Next
        Return cmd
    End Function

    ''' <summary>
    ''' True only when the scalar, a count in every caller, is a number above zero. Nothing and
    ''' DBNull give False. A failing query shows its message and also returns False, so callers go
    ''' on as if no row matched.
    ''' </summary>
    Private Function ParamExists(ByVal sql As String, ByVal ParamArray values() As Object) As Boolean
        Try
            If conSoft.State = ConnectionState.Closed Then conSoft.Open()
            Using cmd As OleDbCommand = ParamCommand(sql, values)
                Dim result As Object = cmd.ExecuteScalar()
                Return result IsNot Nothing AndAlso Not IsDBNull(result) AndAlso CInt(result) > 0
            End Using
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Runs a statement with positional values. An error is shown and swallowed, and the caller
    ''' continues either way.
    ''' </summary>
    Private Sub ParamExecute(ByVal sql As String, ByVal ParamArray values() As Object)
        Try
            If conSoft.State = ConnectionState.Closed Then conSoft.Open()
            Using cmd As OleDbCommand = ParamCommand(sql, values)
                cmd.ExecuteNonQuery()
            End Using
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
