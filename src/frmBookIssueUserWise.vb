' Looks up one library user by number, shows their name, and lists their book circulation records
' in a grid with a count of them. Pressing Enter in the user number box turns a plain number into
' a prefixed Id, with "A" for the Student category and "E" otherwise. It then loads the name from
' tblAdm or tblEmployee and runs the same steps as the Show button: fillgrid, then CountItem. Both
' of those query tblBookCirculation by the current box text, so the Id must be normalized before
' they run. Queries pass through the shared strQuery and mytable variables.
Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Public Class frmBookIssueUserWise
    Dim rowcounter As Integer
    Dim var As String
    Private dbSqlCommand As OleDbCommand
    Private flagInsert As Boolean = False
    Private FullPaid As String
    Private DuplicateValue As Decimal
    Private Id As String
    Private GroupId As String
    Private nonNumberEntered As Boolean = False
    Private where As String = " and Received ='N' "

    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub CountItem()
        Try
            ' Counts every circulation row for the user, returned or not, with the same filter as
            ' fillgrid, so it matches the number of rows in the grid.
            strQuery = "select count(*) FROM tblBookCirculation where  UserNo='" & Replace(txtUserNo.Text, "'", "''") & "' "
            mytable = getSQLResult(strQuery, False)
            Items.Text = (mytable.Rows(0).Item(0))

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub frmBookIssueUserWise_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' With Student as the default, plain numbers become A-prefixed Ids until the category is
        ' changed.
        cboCategory.Text = "Student"
        Items.Text = ""

        txtUserNo.Focus()

    End Sub

    Private Sub cmdSure_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSure.Click

        ' Both calls read txtUserNo, so it must already hold the final Id.
        fillgrid()
        CountItem()
    End Sub


    Private Sub txtUserNo_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtUserNo.KeyDown
        ' Any key other than a top-row digit, a keypad digit or Backspace sets the flag, and Enter
        ' sets it too.
        nonNumberEntered = False
        If e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9 Then
            If e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9 Then
                If e.KeyCode <> Keys.Back Then
                    nonNumberEntered = True
                End If
            End If
        End If

        ' Setting Text moves the caret, so it is saved here and restored after uppercasing;
        ' KeyDown fires before the new character is inserted, so that character is uppercased on
        ' the next key.
        Dim caret As Integer = txtUserNo.SelectionStart
        txtUserNo.Text = UCase(txtUserNo.Text)
        txtUserNo.SelectionStart = caret
        If e.KeyCode = System.Windows.Forms.Keys.Enter Then
            Dim AorE As String
            ' The first character decides whether the entry is already a full Id.
            AorE = Mid(txtUserNo.Text, 1, 1)
            If cboCategory.Text = "Student" Then
                If AorE = "A" Then
                    ' A-prefixed entries are used as typed, with quotes doubled.
                    loadUser("select * from tblAdm where Id='" & Replace(txtUserNo.Text, "'", "''") & "'")
                Else
                    ' Pads the number to seven digits behind the prefix, so "45" becomes
                    ' "A0000045".
                    If Not IsNumeric(txtUserNo.Text) Then
                        MsgBox("This User is not registered.")
                        txtUserNo.Focus()
                        Exit Sub
                    End If
                    ' IsNumeric accepts decimals and CInt rounds them, so "12.5" becomes
                    ' "A0000012".
                    txtUserNo.Text = "A" & Format(CInt(txtUserNo.Text), "0000000")
                    loadUser("select * from tblAdm where Id='" & txtUserNo.Text & "'")
                End If
            Else
                If AorE = "E" Then
                    ' Every category other than Student is treated as an employee.
                    loadEmployeeUser("select * from tblEmployee where Id='" & Replace(txtUserNo.Text, "'", "''") & "'")
                Else
                    If Not IsNumeric(txtUserNo.Text) Then
                        MsgBox("This User is not registered.")
                        txtUserNo.Focus()
                        Exit Sub
                    End If
                    ' For example, "7" becomes "E0000007".
                    txtUserNo.Text = "E" & Format(CInt(txtUserNo.Text), "0000000")
                    loadEmployeeUser("select * from tblEmployee where Id='" & txtUserNo.Text & "'")
                End If
            End If

            ' The grid and count refresh before the name check, so they show the entered Id even
            ' when no user record was found.
            cmdSure_Click(Me, e)
            ' An empty name means no matching row, or an empty name column; after a lookup error
            ' the previous name stays.
            If txtName.Text = "" Then
                MsgBox("This User is not registered.")
                txtUserNo.Focus()
            Else

            End If
        Else
        End If


    End Sub
    ''' <summary>
    ''' Shows the Candidate column of the first matching row, blanks the name when there is none,
    ''' and leaves it unchanged on an error.
    ''' </summary>
    Private Sub loadUser(ByVal strsql As String)
        Try
            Dim da As OleDbDataAdapter

            Dim drow As DataRow
            Dim NewDataSet As New DataSet
            NewDataSet.Clear()
            da = New OleDbDataAdapter(strsql, conSoft)
            da.Fill(NewDataSet, "tblAdm")
            If NewDataSet.Tables("tblAdm").Rows.Count > 0 Then
                drow = NewDataSet.Tables("tblAdm").Rows(0)
                txtName.Text = drow("Candidate").ToString
                da.Dispose()
                NewDataSet.Dispose()
            Else
                txtName.Text = ""
            End If
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Works the same way as loadUser but reads the Name column of tblEmployee.
    ''' </summary>
    Private Sub loadEmployeeUser(ByVal strsql As String)
        Try
            Dim da As OleDbDataAdapter

            Dim drow As DataRow
            Dim NewDataSet As New DataSet
            NewDataSet.Clear()
            da = New OleDbDataAdapter(strsql, conSoft)
            da.Fill(NewDataSet, "tblEmployee")
            If NewDataSet.Tables("tblEmployee").Rows.Count > 0 Then
                drow = NewDataSet.Tables("tblEmployee").Rows(0)
                txtName.Text = drow("Name").ToString
                da.Dispose()
                NewDataSet.Dispose()
            Else
                txtName.Text = ""
            End If
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub

    Private Sub fillgrid()
        Try
            ' Received is shown as the Return column, and rows follow issue order.
            strQuery = "select Received as [Return],IssueNo,Dated,DueDate,AccessionNo,Tittle,Author from tblBookCirculation where UserNo='" & Replace(txtUserNo.Text, "'", "''") & "' order by IssueNo "
            mytable = getSQLResult(strQuery, False)

            gridRegister.DataSource = mytable
            ' The seven widths apply in order to the seven selected columns.
            SetGridColWidth(mytable, gridRegister, New Integer() {60, 80, 80, 80, 85, 200, 150}, "Ravi")

            gridRegister.ReadOnly = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub cboCategory_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCategory.GotFocus
        cboCategory.DroppedDown = True
    End Sub

    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click


    End Sub
End Class
