' Records library loans: issuing a book to a student or employee, editing or deleting an open
' loan, receiving it back with a late fine, and renewing it. Issue numbers are "I" plus seven
' digits, made from the current maximum in tblBookCirculation. The usual path is New, then Enter
' on the user number (name lookup and loan limit), then Enter on the accession number
' (availability and reservation checks), after which Submit writes the loan and marks the book
' unavailable. flagInsert chooses between INSERT and UPDATE, flagRenewal makes New save at once,
' and nonNumberEntered carries each KeyDown verdict to the KeyPress that follows it.
Imports VB = Microsoft.VisualBasic
Imports CrystalDecisions
Imports CrystalDecisions.CrystalReports
Imports CrystalDecisions.Shared
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Windows
Imports System.Windows.Forms
Imports System.Data.OleDb

Public Class frmBookCirculation
    ''' <summary>
    ''' Holds the grid row index last loaded by GridClick.
    ''' </summary>
    Dim rowcounter As Integer
    ''' <summary>
    ''' Scratch text shared by AutoCode, which builds the next issue code in it, and by the late-day
    ''' calculations, which keep the first character of the day count in it.
    ''' </summary>
    Dim var As String
    Dim dbSqlCommand As OleDbCommand
    ''' <summary>
    ''' True after New, so Submit inserts a new row. False after loading, a grid click or Update, so
    ''' Submit updates the row keyed by txtIssueNo.
    ''' </summary>
    Dim flagInsert As Boolean = False
    Dim FullPaid As String
    Dim NoOfBooks As String
    Dim DuplicateValue As Decimal
    Dim Id, GroupId As String
    ''' <summary>
    ''' Set by cmdRenewal_Click so CmdNew_Click saves immediately. Submit clears it after a
    ''' successful save.
    ''' </summary>
    Dim flagRenewal As Boolean = False
    ''' <summary>
    ''' Each KeyDown handler sets this and the KeyPress handler of the same text box reads it.
    ''' KeyPress fires after KeyDown for the same keystroke, so a True value discards that
    ''' character.
    ''' </summary>
    Dim nonNumberEntered As Boolean = False
    ''' <summary>
    ''' "1" marks a first loan and "2" a renewed one. loadindividual overwrites it from the loaded
    ''' record, and cmdRenewal_Click refuses to renew a record already at "2".
    ''' </summary>
    Dim Renewal As String = "1"
    Dim reportdaStudent As OleDb.OleDbDataAdapter

    Private Sub frmBookCirculation_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fill Form with data and generate code
        MaxCode()
        ' MaxCode has just put the largest issue number in txtIssueNo, so the form opens on the
        ' latest loan. On an empty table the fields are cleared instead.
        loadindividual("select * from tblBookCirculation where IssueNo='" + SqlText(txtIssueNo.Text) + "' ")
        cmdSubmit.Enabled = False
        flagInsert = False
        cmdClose.Visible = False
        cmdPrint.Visible = False
        GroupBox2.Visible = False
        lblMsg.Text = ""
        Label18.Text = ""
        dtpRDate.Value = Today
        cboCategory.Text = "Student"
        ' Student loan limit: txtUserNo_KeyDown refuses a student whose count of unreceived loans
        ' equals this value.
        IssueStudent = "2"

        cmdNew.Focus()
    End Sub
    ''' <summary>
    ''' Shows the highest existing issue number. max() compares the codes as text, and the fixed
    ''' seven-digit padding makes text order match numeric order.
    ''' </summary>
    Private Sub MaxCode()
        strQuery = "Select max(IssueNo) from tblBookCirculation "
        Dim da As OleDbDataAdapter
        Dim cm As OleDbCommand
        Dim ds As New DataSet
        cm = New OleDbCommand(strQuery, ModConnectivity.conSoft)
        da = New OleDbDataAdapter(cm)
        da.Fill(ds)
        ' An empty table returns DBNull, which leaves the box blank. loadindividual then finds no
        ' row and clears the fields.
        txtIssueNo.Text = IIf(IsDBNull(cm.ExecuteScalar()), "", cm.ExecuteScalar())
    End Sub
    ''' <summary>
    ''' Builds the next issue code by stripping the one-letter prefix from the current maximum and
    ''' adding one. Example: "I0000041" gives "0000041", then 41 + 1 = 42, then "0000042", then
    ''' "I0000042". With no rows the first code is "I0000001". Codes sort correctly by text only
    ''' while the number fits in seven digits.
    ''' </summary>
    Private Function AutoCode() As String
        strQuery = "Select max(IssueNo) from tblBookCirculation "
        Dim da As OleDbDataAdapter
        Dim cm As OleDbCommand
        Dim ds As New DataSet

        cm = New OleDbCommand(strQuery, ModConnectivity.conSoft)
        da = New OleDbDataAdapter(cm)
        da.Fill(ds)

        Dim temp As String = IIf(IsDBNull(cm.ExecuteScalar()), "", cm.ExecuteScalar())
        If temp = "" Then
            ' When First Code is being Generat
            var = "I0000001"
        Else
            ' Code is being Generat After First Code
            var = ds.Tables(0).Rows(0).Item(0)
            Dim compcode1 As String = VB.Right(var, var.Length - 1)
            ' Assigning the Double sum to the String var makes it text; CInt on the next line
            ' parses it back before padding.
            var = CDbl(compcode1) + 1
            compcode1 = Format(CInt(var), "0000000")
            var = "I" + compcode1
        End If
        da.Dispose()
        ds.Dispose()
        cm.Dispose()
        Return var
    End Function
    ''' <summary>
    ''' Each user value concatenated into a query in this form passes through here. For example,
    ''' Don't becomes Don''t.
    ''' </summary>
    Private Function SqlText(ByVal value As String) As String
        ' Doubles single quotes so the value stays inside its SQL string literal
        If value Is Nothing Then Return ""
        Return value.Replace("'", "''")
    End Function
    ''' <summary>
    ''' Marks the book of a loan that is not yet received available again.
    ''' </summary>
    Private Sub ReleaseBook(ByVal issueNo As String)
        If conSoft.State = ConnectionState.Closed Then conSoft.Open()
        ' The subquery reads the AccessionNo still stored on the loan, so this must run before
        ' that row is updated or deleted. Received='N' keeps a returned loan from freeing its book
        ' a second time.
        Using cmd As New OleDbCommand("Update tblBookMaster set Available='Y' where AccessionNo in (select AccessionNo from tblBookCirculation where IssueNo=? and Received='N') ", conSoft)
            cmd.Parameters.AddWithValue("?", issueNo)
            cmd.ExecuteNonQuery()
        End Using
    End Sub
    ''' <summary>
    ''' Writes the current loan as an insert or update, then marks the book issued and clears any
    ''' matching reservation. txtTittle and txtName are filled only by successful loadBook and
    ''' loadUser/loadEmployeeUser lookups, so an empty value means the lookup failed.
    ''' </summary>
    Private Sub Submit()
        ' for insert and update data into database
        Try
            If txtTittle.Text = "" Then
                MsgBox("This book is not available.")
                txtAccessionNo.Focus()
                Exit Sub
            End If
            If txtName.Text = "" Then
                MsgBox("This User is not registered.")
                txtUserNo.Focus()
                Exit Sub
            End If

            Dim sql() As String
            If flagInsert = True Then

                ' The twelve columns take their values in parameter order: OleDb binds "?"
                ' placeholders by position, not by name.
                sql = New String() {"insert into tblBookCirculation(UserIdNew,IssueNo,Dated,DueDate,UserNo,Name,AccessionNo,Tittle,Author,AlmirahNo,Renewal,Category) values( ?,?,?,?,?,?,?,?,?,?,?,?)"}
                strQuery = String.Concat(sql)
            ElseIf flagInsert = False Then
                ' IssueNo is the last placeholder here, so it is bound after Category.
                sql = New String() {"update tblBookCirculation set UserIdUpdate=?, Dated=?,DueDate=?,UserNo=?,Name=?,AccessionNo=?,Tittle=?,Author=?,AlmirahNo=?,Renewal=?,Category=? " + _
                            "where IssueNo=?  "}

                strQuery = String.Concat(sql)
            Else
                MsgBox("Invalid Update")
            End If

            If conSoft.State = ConnectionState.Closed Then
                conSoft.Open()
            End If
            dbSqlCommand = New OleDbCommand
            dbSqlCommand.Connection = ConSoft
            dbSqlCommand.CommandText = strQuery
            dbSqlCommand.CommandType = CommandType.Text
            ' Concatenating with "" turns a Nothing UserId into empty text.
            dbSqlCommand.Parameters.AddWithValue("?", "" & UserId)
            ' In the insert, IssueNo is the second column, so it is added only in that mode, right
            ' after the user id.
            If flagInsert = True Then dbSqlCommand.Parameters.AddWithValue("?", txtIssueNo.Text)
            ' Dates are bound as the picker's display text, not as Date values.
            dbSqlCommand.Parameters.AddWithValue("?", dtpDated.Text)
            dbSqlCommand.Parameters.AddWithValue("?", dtpDueDate.Text)
            dbSqlCommand.Parameters.AddWithValue("?", txtUserNo.Text)
            dbSqlCommand.Parameters.AddWithValue("?", txtName.Text)
            dbSqlCommand.Parameters.AddWithValue("?", txtAccessionNo.Text)
            dbSqlCommand.Parameters.AddWithValue("?", txtTittle.Text)
            dbSqlCommand.Parameters.AddWithValue("?", txtAuthor.Text)
            dbSqlCommand.Parameters.AddWithValue("?", txtAlmirahNo.Text)
            dbSqlCommand.Parameters.AddWithValue("?", Renewal)
            dbSqlCommand.Parameters.AddWithValue("?", cboCategory.Text)
            ' For the update, IssueNo is bound last to fill the WHERE placeholder.
            If flagInsert = False Then dbSqlCommand.Parameters.AddWithValue("?", txtIssueNo.Text)
            If flagInsert = False Then ReleaseBook(txtIssueNo.Text)
            dbSqlCommand.ExecuteNonQuery()


            ' Marks the book on this loan as issued. txtAccessionNo_KeyDown refuses books without
            ' Available='Y'.
            strQuery = "Update tblBookMaster set Available='N' where AccessionNo='" + SqlText(txtAccessionNo.Text) + "' "
            getSQLResult(strQuery, False)
            ' Closes this user's reservation of the book, so it no longer blocks other users or
            ' triggers the reserved-book prompt on user entry.
            sql = New String() {"Update tblBookReservation set Reserved='N' where  userNo='" + SqlText(txtUserNo.Text) + "' and AccessionNo='" + SqlText(txtAccessionNo.Text) + "' "}
            strQuery = String.Concat(sql)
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
            ' A renewal also passes through the insert branch, so its message replaces "Save
            ' Successfully."
            If flagRenewal = True Then
                lblMsg.Text = "Renewal Successfully."
            End If
            flagRenewal = False
        Catch myException As Exception
            MsgBox(myException.Message)
        End Try



    End Sub
    ''' <summary>
    ''' Loads the record for the grid's current row and switches to update mode. Column 1 is IssueNo
    ''' because fillgrid puts EntryBy first. This runs on both Click and CurrentCellChanged.
    ''' </summary>
    Private Sub GridClick()

        If gridView.VisibleRowCount > 0 Then
            Dim r As Integer
            r = gridView.CurrentRowIndex
            rowcounter = r
            strQuery = "select * from tblBookCirculation where IssueNo ='" & SqlText(Convert.ToString(gridView.Item(r, 1))) & "' "
            loadindividual(strQuery)
            flagInsert = False
        End If
    End Sub
    Private Sub fillgrid()
        ' to display data in grid
        Try
            ' The thirteen columns here match the thirteen widths below, position by position.
            strQuery = "select UserIdNew as [EntryBy],IssueNo,Category,Dated,DueDate,UserNo,Name,AccessionNo,Tittle,Author,AlmirahNo,Renewal,Received from tblBookCirculation order by IssueNo "
            mytable = getSQLResult(strQuery, False)
            gridView.DataSource = mytable
            Dim size() As Integer
            ' The two 200-pixel widths fall on Name (index 6) and Tittle (index 8).
            size = New Integer() {100, 100, 100, 100, 100, 100, 200, 100 _
                                  , 200, 100, 100, 100, 100}
            ' Calling SetGridColWidth() mini function
            SetGridColWidth(mytable, gridView, size, "Vikram")
            gridView.ReadOnly = True
        Catch myException As Exception
            MsgBox(myException.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Deletes the shown loan after confirmation. CmdDelete_Click only calls this for loans not yet
    ''' received.
    ''' </summary>
    Private Sub delete()
        ' To delete After Deleting reading value and inserting code
        Try
            Dim Answer As DialogResult = MessageBox.Show("Do you want to delete the record ?", "Soft", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If Answer = DialogResult.No Then
                Exit Sub
            End If
            ' Must run before the delete, because its subquery reads the loan row being removed.
            ReleaseBook(txtIssueNo.Text)
            strQuery = "Delete * from tblBookCirculation where IssueNo='" & SqlText(txtIssueNo.Text) & "'  "
            getSQLResult(strQuery, False)
            ' Reloads the highest remaining issue number, so the form shows the latest loan or
            ' blank fields.
            MaxCode()
            loadindividual("select * from tblBookCirculation where IssueNo='" + SqlText(txtIssueNo.Text) + "' ")
            lblMsg.Text = "Delete successfully."
            cmdDelete.Focus()

        Catch myException As Exception
            MsgBox(myException.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Copies the first row returned by strsql into the form. select * is needed because LDays,
    ''' LFine, Category and Renewal are read by name. When no row is found, the text fields and
    ''' txtIssueNo are cleared, but the date pickers and Renewal keep their old values.
    ''' </summary>
    Private Sub loadindividual(ByVal strsql As String)
        Try
            Dim da As OleDbDataAdapter
            Dim ds As New DataSet
            ds.Clear()
            da = New OleDbDataAdapter(strsql, ModConnectivity.conSoft)
            da.Fill(ds, "tblBookCirculation")
            If ds.Tables("tblBookCirculation").Rows.Count > 0 Then
                Dim rw As DataRow
                With ds.Tables("tblBookCirculation")
                    rw = .Rows(0)
                    txtIssueNo.Text = rw.Item("IssueNo").ToString
                    dtpDated.Text = rw.Item("Dated").ToString
                    dtpDueDate.Text = rw.Item("DueDate").ToString
                    txtUserNo.Text = rw.Item("UserNo").ToString
                    txtName.Text = rw.Item("Name").ToString
                    txtAccessionNo.Text = rw.Item("AccessionNo").ToString
                    txtTittle.Text = rw.Item("Tittle").ToString
                    txtAuthor.Text = rw.Item("Author").ToString
                    txtAlmirahNo.Text = rw.Item("AlmirahNo").ToString
                    txtLDays.Text = rw.Item("LDays").ToString
                    txtLFine.Text = rw.Item("LFine").ToString
                    cboCategory.Text = rw.Item("Category").ToString
                    Renewal = rw.Item("Renewal").ToString
                    da.Dispose()
                    ds.Dispose()
                End With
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
    ''' <summary>
    ''' Fills the book fields from the first tblBookMaster row. Author comes from the Author1
    ''' column. On a miss, the fields are cleared, and callers treat an empty txtTittle as "book not
    ''' found".
    ''' </summary>
    Private Sub loadBook(ByVal strsql As String)
        Try
            Dim da As OleDbDataAdapter
            Dim ds As New DataSet
            ds.Clear()
            da = New OleDbDataAdapter(strsql, ModConnectivity.conSoft)
            da.Fill(ds, "tblBookMaster")
            If ds.Tables("tblBookMaster").Rows.Count > 0 Then
                Dim rw As DataRow
                With ds.Tables("tblBookMaster")
                    rw = .Rows(0)
                    txtAccessionNo.Text = rw.Item("AccessionNo").ToString
                    txtTittle.Text = rw.Item("Tittle").ToString
                    txtAuthor.Text = rw.Item("Author1").ToString
                    txtAlmirahNo.Text = rw.Item("AlmirahNo").ToString
                    da.Dispose()
                    ds.Dispose()
                End With
            Else
                txtAccessionNo.Text = ""
                txtTittle.Text = ""
                txtAlmirahNo.Text = ""
                txtAuthor.Text = ""
            End If
        Catch
            MsgBox(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Starts a new loan with a fresh issue code and today's date. The due date adds LateFineDays
    ''' for students and LateFineDaysOther for others; for example, with a value of 14, a loan on
    ''' the 1st is due on the 15th.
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

        flagInsert = True
        ' For a renewal, the loaded user and book stay in the fields and are saved at once as a
        ' new loan with Renewal "2". Otherwise, the fields are cleared for entry.
        If flagRenewal = True Then
            Renewal = "2"
            CmdSubmit_Click(Me, e)
        Else
            Renewal = "1"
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

    Private Sub CmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Received loans cannot be deleted, so delete only ever removes an open loan and frees its
    ''' book.
    ''' </summary>
    Private Sub CmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        If isidexist("select count(IssueNo) from tblBookCirculation where  IssueNo = '" + SqlText(txtIssueNo.Text) + "' and Received='Y' ") Then
            MsgBox("Sorry! This book have already received.")
            Exit Sub
        End If
        delete()
    End Sub

    ''' <summary>
    ''' Only switches to edit mode after the same received check; the write happens in Submit.
    ''' </summary>
    Private Sub CmdUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdate.Click
        If isidexist("select count(IssueNo) from tblBookCirculation where  IssueNo = '" + SqlText(txtIssueNo.Text) + "' and Received='Y' ") Then
            MsgBox("Sorry! This book have already received.")
            Exit Sub
        End If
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
        ' Esc now hides the grid; cmdClose_Click gives Esc back to cmdExit.
        CancelButton = cmdClose
        lblMsg.Text = ""
        ' Calling Method fillgrid()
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
        gridView.Visible = False
        cmdPrint.Visible = False
        cmdClose.Visible = False
        GroupBox2.Visible = False
        CancelButton = cmdExit
    End Sub

    ''' <summary>
    ''' Cancels a pending New or Update by restoring the buttons. The fields are left as they are.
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
    ''' Digits, numpad digits and Backspace pass; other keys set nonNumberEntered for the KeyPress
    ''' that follows. Upper-casing runs before the current key's character is inserted.
    ''' </summary>
    Private Sub txtAccessionNo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAccessionNo.KeyDown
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
            If txtAccessionNo.Text = "" Then
                MsgBox("Please enter AccessionNo.")
                Exit Sub
            End If
            Dim X As String
            ' A bare number gets the B prefix and six-digit padding: "57" becomes "B000057". Text
            ' without the prefix goes through CInt, so it must be numeric.
            X = Mid(txtAccessionNo.Text, 1, 1)
            If X <> "B" Then
                txtAccessionNo.Text = "B" + Format(CInt(txtAccessionNo.Text), "000000")
            End If
            ' The first check separates a missing or withdrawn book (Status not 'Continue') from
            ' one that exists but is out on loan.
            If Not isidexist("select count(AccessionNo) from tblBookMaster where  AccessionNo = '" + SqlText(txtAccessionNo.Text) + "'  and Status ='Continue'") Then
                MsgBox("This Book is not available")
                txtAccessionNo.Focus()
                Exit Sub
            End If
            If Not isidexist("select count(AccessionNo) from tblBookMaster where  AccessionNo = '" + SqlText(txtAccessionNo.Text) + "' and Status ='Continue'   and Available='Y'") Then
                MsgBox("This Book is already issued.")
                txtAccessionNo.Focus()
                Exit Sub
            End If
            ' Only reservations by a different user block the issue, so the user number should be
            ' entered first. The confirmation defaults to No.
            If isidexist("select count(AccessionNo) from tblBookReservation where  AccessionNo = '" + SqlText(txtAccessionNo.Text) + "' and  UserNo<>'" + SqlText(txtUserNo.Text) + "' and Reserved ='Y'  ") Then
                MsgBox("This Book is already reserved.")
                Answer = MessageBox.Show("This book is already reserved. Do you want to Issue?", "Soft", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
                If Answer = DialogResult.No Then
                    txtAccessionNo.Focus()
                    Exit Sub
                End If
            End If
            loadBook("select * from tblBookMaster where AccessionNo='" + SqlText(txtAccessionNo.Text) + "' ")
            If txtTittle.Text = "" Then
                MsgBox("This Book is not Available.")
                txtAccessionNo.Focus()
                Exit Sub
            End If
            ' Pressing Enter on a valid accession number saves the loan straight away while a New
            ' or Update is pending.
            If cmdSubmit.Enabled Then CmdSubmit_Click(Me, e)
        End If
    End Sub

    ''' <summary>
    ''' Turns the typed number into a full user code and looks up the name. Students use the A
    ''' prefix in tblAdm; everyone else uses the E prefix in tblEmployee. For example, "123" becomes
    ''' "A0000123". Then the loan limit, registration and reservations are checked in that order.
    ''' </summary>
    Private Sub txtUserNo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtUserNo.KeyDown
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
            If txtUserNo.Text = "" Then
                MsgBox("Please enter UserNo.")
                Exit Sub
            End If
            Dim X As String
            X = Mid(txtUserNo.Text, 1, 1)
            If cboCategory.Text = "Student" Then
                If X = "A" Then
                    loadUser("select * from tblAdm where Id='" + SqlText(txtUserNo.Text) + "'")
                Else
                    txtUserNo.Text = "A" + Format(CInt(txtUserNo.Text), "0000000")
                    loadUser("select * from tblAdm where Id='" + SqlText(txtUserNo.Text) + "'")
                End If

            Else
                If X = "E" Then
                    loadEmployeeUser("select * from tblEmployee where Id='" + SqlText(txtUserNo.Text) + "'")
                Else
                    txtUserNo.Text = "E" + Format(CInt(txtUserNo.Text), "0000000")
                    loadEmployeeUser("select * from tblEmployee where Id='" + SqlText(txtUserNo.Text) + "'")
                End If

            End If
            ' NoOfBook runs before the registration check, so an unknown number counts zero loans
            ' and reaches the "not registered" message.
            NoOfBook()
            If cboCategory.Text = "Student" Then
                ' The test is for equality with the limit: with IssueStudent at "2", a student
                ' holding two unreceived loans is refused.
                If Val(NoOfBooks) = Val(IssueStudent) Then
                    MsgBox("Sorry ! This candidate have already issued maximum book")
                    txtUserNo.Focus()
                    Exit Sub
                End If
            Else
                If Val(NoOfBooks) = Val(IssueOther) Then
                    MsgBox("Sorry ! This Person have already issued maximum book")
                    txtUserNo.Focus()
                    Exit Sub
                End If
            End If

            If txtName.Text = "" Then
                MsgBox("This User is not registered.")
                txtUserNo.Focus()
                Exit Sub
            End If
            ' A user with an open reservation is sent to cboReservation to pick the reserved book.
            If isidexist("select count(UserNo) from tblBookReservation where  UserNo = '" + SqlText(txtUserNo.Text) + "' and Reserved='Y'") Then
                MsgBox("This candidate have reserved book.")
                cboReservation.Focus()
                Exit Sub
            End If

            txtAccessionNo.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Puts the Candidate column of the first tblAdm row into txtName, or clears it when there is
    ''' no match.
    ''' </summary>
    Private Sub loadUser(ByVal strsql As String)
        Try

            Dim da As OleDbDataAdapter
            Dim ds As New DataSet
            ds.Clear()
            da = New OleDbDataAdapter(strsql, ModConnectivity.conSoft)
            da.Fill(ds, "tblAdm")

            If ds.Tables("tblAdm").Rows.Count > 0 Then
                Dim rw As DataRow
                With ds.Tables("tblAdm")
                    rw = .Rows(0)
                    txtName.Text = rw.Item("Candidate").ToString

                    da.Dispose()
                    ds.Dispose()
                End With
            Else
                txtName.Text = ""
               
            End If
        Catch
            MsgBox(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Same as loadUser but reads the Name column of tblEmployee.
    ''' </summary>
    Private Sub loadEmployeeUser(ByVal strsql As String)
        Try

            Dim da As OleDbDataAdapter
            Dim ds As New DataSet
            ds.Clear()
            da = New OleDbDataAdapter(strsql, ModConnectivity.conSoft)
            da.Fill(ds, "tblEmployee")

            If ds.Tables("tblEmployee").Rows.Count > 0 Then
                Dim rw As DataRow
                With ds.Tables("tblEmployee")
                    rw = .Rows(0)
                    txtName.Text = rw.Item("Name").ToString

                    da.Dispose()
                    ds.Dispose()
                End With
            Else
                txtName.Text = ""

            End If
        Catch
            MsgBox(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Lets digits, Backspace, the numpad decimal key and an unshifted period through. Any other
    ''' key, including a shifted period, sets nonNumberEntered. Enter moves focus to txtTittle.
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
        End If
    End Sub

    Private Sub txtSecurityMoney_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If nonNumberEntered = True Then

            ' Stop the character from being entered into the control since it is non-numerical.
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Shows a numeric fine with two decimals, so "15" becomes "15.00". Non-numeric text is left as
    ''' typed.
    ''' </summary>
    Private Sub txtLateFine_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtLFine.LostFocus
        If txtLFine.Text <> "" AndAlso IsNumeric(txtLFine.Text) Then txtLFine.Text = Format(CDec(txtLFine.Text), "0.00")
    End Sub

    ''' <summary>
    ''' Loads an open loan for return. The search accepts a full "I..." code or a bare number ("35"
    ''' becomes "I0000035") and refuses loans already received. For non-students, the late days are
    ''' the days from the due date to the return date, with negatives shown as 0, and the fine is
    ''' days times LateFine. For example, due on the 10th and returned on the 13th gives 3 days,
    ''' which at a rate of 2 is "6.00". Students are charged nothing.
    ''' </summary>
    Private Sub cmdSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSearch.Click
        txtSearchIssueNo.Text = UCase(txtSearchIssueNo.Text)

        Dim X As String
        X = Mid(txtSearchIssueNo.Text, 1, 1)
        If X = "I" Then
            If isidexist("select count(IssueNo) from tblBookCirculation where  IssueNo = '" + SqlText(txtSearchIssueNo.Text) + "' and Received ='Y' ") Then
                MsgBox("Sorry! This book have already received.")
                txtSearchIssueNo.Focus()
                Exit Sub
            End If
            loadindividual("select * from tblBookCirculation where IssueNo='" + SqlText(txtSearchIssueNo.Text) + "'")
            If cboCategory.Text <> "Student" Then
                ' DateDiff is positive when the return date is after the due date; an early return
                ' gives a leading "-", which the next lines turn into 0.
                txtLDays.Text = DateDiff(DateInterval.Day, dtpDueDate.Value, dtpRDate.Value)
                var = VB.Left(txtLDays.Text, 1)
                If var = "-" Then
                    txtLDays.Text = "0"
                End If
                txtLFine.Text = Val(txtLDays.Text) * Val(LateFine)
                txtLFine.Text = Format(CDec(txtLFine.Text), "0.00")
            Else
                txtLDays.Text = "0"
                txtLFine.Text = "0.00"
            End If
        Else
            If Not IsNumeric(txtSearchIssueNo.Text) Then
                MsgBox("This Isuue No is not Valid.")
                txtSearchIssueNo.Focus()
                Exit Sub
            End If
            txtSearchIssueNo.Text = "I" + Format(CInt(txtSearchIssueNo.Text), "0000000")
            If isidexist("select count(IssueNo) from tblBookCirculation where  IssueNo = '" + SqlText(txtSearchIssueNo.Text) + "' and Received ='Y' ") Then
                MsgBox("Sorry! This book have already received.")
                txtSearchIssueNo.Focus()
                Exit Sub
            End If
            loadindividual("select * from tblBookCirculation where IssueNo='" + SqlText(txtSearchIssueNo.Text) + "'")
            If cboCategory.Text <> "Student" Then
                txtLDays.Text = DateDiff(DateInterval.Day, dtpDueDate.Value, dtpRDate.Value)
                var = VB.Left(txtLDays.Text, 1)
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

        ' loadindividual clears txtName when no row matches, so an empty name means the issue
        ' number was not found.
        If txtName.Text = "" Then
            MsgBox("This Isuue No is not Valid.")
            txtSearchIssueNo.Focus()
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

            cmdSearch_Click(Me, e)
        End If
    End Sub

    ''' <summary>
    ''' Allows one renewal per loan chain. The current loan is closed by setting Received='Y', then
    ''' CmdNew_Click saves a new loan with a fresh code, today's dates and Renewal "2". A loan
    ''' already at "2" is refused. The book is not released here; Submit marks it unavailable again.
    ''' </summary>
    Private Sub cmdRenewal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRenewal.Click
        If isidexist("select count(IssueNo) from tblBookCirculation where  IssueNo = '" + SqlText(txtSearchIssueNo.Text) + "' and Received ='Y' ") Then
            MsgBox("Sorry! This book have already received.")
            txtSearchIssueNo.Focus()
        Else
            If isidexist("select count(IssueNo) from tblBookCirculation where  IssueNo = '" + SqlText(txtIssueNo.Text) + "' and Renewal ='2' ") Then
                MsgBox("Sorry! This book can not renewal for this candidate ")
                txtSearchIssueNo.Focus()
            Else
                getSQLResult("Update tblBookCirculation set Received='Y' where IssueNo='" & SqlText(txtIssueNo.Text) & "'  ", False)
                flagRenewal = True
                CmdNew_Click(Me, e)
            End If
        End If
    End Sub

    Private Sub txtUserNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtUserNo.KeyPress
        If nonNumberEntered = True Then

            ' Stop the character from being entered into the control since it is non-numerical.
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Counts the user's loans still marked Received='N' into NoOfBooks. A count query always
    ''' returns exactly one row.
    ''' </summary>
    Private Sub NoOfBook()
        Try
            strQuery = "select count(*) from tblBookCirculation where (UserNo='" & SqlText(txtUserNo.Text) & "' and Received='N') "
            mytable = getSQLResult(strQuery, False)
            NoOfBooks = mytable.Rows(0).Item(0)
        Catch myException As Exception
            MsgBox(myException.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Closes the shown loan and makes its book available again. RDate, LDays and LFine are saved
    ''' from the current field text, so the fine must first be calculated by a search or by Enter in
    ''' txtLDays. Both the search box number and the loaded number are checked for an earlier
    ''' receipt.
    ''' </summary>
    Private Sub cmdReceived_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdReceived.Click
        Answer = MessageBox.Show("Do you want to Receive?", "Soft", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If Answer <> DialogResult.Yes Then
            Exit Sub
        End If
        If txtIssueNo.Text = "" Then
            MsgBox("Sorry! This Issue No is not valid.")
            Exit Sub
        End If
        If isidexist("select count(IssueNo) from tblBookCirculation where  IssueNo = '" + SqlText(txtSearchIssueNo.Text) + "' and Received ='Y' ") Then
            MsgBox("Sorry! This book have already received.")
            txtSearchIssueNo.Focus()
            Exit Sub
        End If
        If isidexist("select count(IssueNo) from tblBookCirculation where  IssueNo = '" + SqlText(txtIssueNo.Text) + "' and Received ='Y' ") Then
            MsgBox("Sorry! This book have already received.")
            txtSearchIssueNo.Focus()
            Exit Sub
        End If
        Dim sql() As String
        sql = New String() {"Update tblBookCirculation set Received='Y', RDate='" + SqlText(dtpRDate.Text) + "',LDays='" + SqlText(txtLDays.Text) + "',LFine='" + SqlText(txtLFine.Text) + "' where IssueNo='" & SqlText(txtIssueNo.Text) & "'  "}
        strQuery = String.Concat(sql)
        getSQLResult(strQuery, False)

        strQuery = "Update tblBookMaster set Available='Y' where AccessionNo='" + SqlText(txtAccessionNo.Text) + "' "
        getSQLResult(strQuery, False)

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
    ''' Enter recalculates days and fine in the same way as cmdSearch_Click and moves focus to the
    ''' Received button.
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
                var = VB.Left(txtLDays.Text, 1)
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
        End If
    End Sub

    ''' <summary>
    ''' Entering the category cancels any pending New or Update, because the category controls the
    ''' due-date period, the user prefix and table, and the loan limit.
    ''' </summary>
    Private Sub cboCategory_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCategory.GotFocus
        cmdOut2_Click(Me, e)
        cboCategory.DroppedDown = True
    End Sub

    Private Sub cboCategory_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboCategory.KeyDown
        If e.KeyCode = Keys.Enter Then cmdNew.Focus()
    End Sub

    Private Sub cmdPrint2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint2.Click
        Print()
    End Sub
    ''' <summary>
    ''' Loads tblCompany alone and tblCompany joined with the loan for txtIssueNo into two named
    ''' tables of one DataSet. It then binds the DataSet to the issue report, shows it and sends it
    ''' to the printer. The comma join pairs each company row with the matching loan row.
    ''' </summary>
    Private Sub Print()
        Try

            Dim rpt As New CryIssue()
            Dim frmReport As New frmReport()
            strQuery = "SELECT * FROM tblCompany"
            strQuery1 = "SELECT * fROM tblCompany, tblBookCirculation  where  IssueNo=?"
            Dim ds As New DataSet
            reportdaStudent = New OleDb.OleDbDataAdapter(strQuery, conSoft)
            reportdaStudent.Fill(ds, "QryCompany")
            reportdaStudent.Dispose()
            Dim dt1 As OleDbDataAdapter
            dt1 = New OleDbDataAdapter(strQuery1, conSoft)
            dt1.SelectCommand.Parameters.AddWithValue("?", txtIssueNo.Text)
            dt1.Fill(ds, "QryIssue")
            dt1.Dispose()

            ds.Dispose()
            rpt.Database.Tables(0).SetDataSource(ds)
            frmReport.CRV1.ReportSource = rpt
            frmReport.CRV1.RefreshReport()
            frmReport.Show()
            frmReport.CRV1.PrintReport()


        Catch myException As Exception
            MsgBox(myException.Message)
        End Try
    End Sub
    Private Sub cmdImage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImage.Click
        Photo()
    End Sub
    ''' <summary>
    ''' Loads the photo and signature of the student in txtUserNo from tblAdm into the viewer on
    ''' this form. Employee codes have no rows there.
    ''' </summary>
    Private Sub Photo()
        Try
            Dim rpt As New CryAdmission()
            strQuery = "Select Photo1,Signature1 from tblAdm  where Id=?"
            Dim ds As New DataSet
            reportdaStudent = New OleDb.OleDbDataAdapter(strQuery, conSoft)
            reportdaStudent.SelectCommand.Parameters.AddWithValue("?", txtUserNo.Text)
            reportdaStudent.Fill(ds, "QryAdmission")
            reportdaStudent.Dispose()
            ds.Dispose()
            rpt.Database.Tables(0).SetDataSource(ds)
            CRV1.ReportSource = rpt
            CRV1.RefreshReport()

        Catch myException As Exception
            MsgBox(myException.Message)
        End Try
    End Sub

    Private Sub cboCategory_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCategory.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' The list is refilled each time the control gets focus, so it holds only this user's open
    ''' reservations.
    ''' </summary>
    Private Sub cboReservation_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboReservation.GotFocus
        FillCombo(cboReservation, ConSoft, "select AccessionNo from tblBookReservation Where  UserNo='" + SqlText(txtUserNo.Text) + "' and Reserved='Y'  order by AccessionNo ", "AccessionNo", "")
        cboReservation.DroppedDown = True
    End Sub

    ''' <summary>
    ''' Enter moves on to the accession number, where the availability checks run; Left goes back to
    ''' the user number.
    ''' </summary>
    Private Sub cboReservation_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboReservation.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtAccessionNo.Focus()
        ElseIf e.KeyCode = Keys.Left Then
            txtUserNo.Focus()
        End If
    End Sub

    Private Sub cboReservation_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboReservation.SelectedIndexChanged
        ' Loads the chosen book's details, including its accession number, into the book fields.
        loadBook("Select * from tblBookMaster where AccessionNo='" + SqlText(cboReservation.Text) + "'")
    End Sub

    Private Sub cboUpdate_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboUpdate.GotFocus
        ' Lists issue numbers newest first; choosing one loads that record without changing
        ' flagInsert.
        FillCombo(cboUpdate, ConSoft, "select IssueNo from tblBookCirculation order by IssueNo desc", "IssueNo", "")
        cboUpdate.DroppedDown = True
    End Sub

    Private Sub cboUpdate_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboUpdate.SelectedIndexChanged
        loadindividual("Select * from tblBookCirculation where IssueNo='" + SqlText(cboUpdate.Text) + "'")
    End Sub
End Class
