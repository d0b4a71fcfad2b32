' Maintains the rows of tblTransfer (Id, Months, Days, NoOfInv) through the shared OleDb
' connection conSoft, and lists them in gridRegister. Loading or selecting a grid row copies that
' row into the three input fields and into Id. Submit then writes the fields back: with flagInsert
' set by New it inserts under a fresh Id from AutoCodeId, and otherwise it updates the row whose
' Id was last loaded. Each save or delete rebuilds the grid, and the routines share the strQuery
' variable for the SQL they build.
Imports System.Data
Imports System.Windows.Forms
Imports System.Data.OleDb

Public Class frmTransfer

    Dim rowcounter As Integer
    Dim mytable As DataTable
    Dim var As String
    ''' <summary>
    ''' Key of the row last loaded or generated; Submit in update mode and Delete both act on this
    ''' value.
    ''' </summary>
    Dim Id As String
    Dim dbSqlCommand As OleDbCommand
    ''' <summary>
    ''' Starts False, so Submit updates until New is clicked, and stays True after an insert, so
    ''' each further Submit inserts another row.
    ''' </summary>
    Dim flagInsert As Boolean = False

    Private Sub CmdSubmit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSubmit.Click
        Submit()
    End Sub

    Private Sub GridClick()
        'Purpose !!!! Grid se row select karny k liye ...
        If gridRegister.VisibleRowCount > 0 Then
            ' Column 0 is Id because fillGrid selects Id first; doubling quotes keeps an Id
            ' containing an apostrophe inside the SQL literal.
            rowcounter = gridRegister.CurrentRowIndex
            strQuery = "select * from tblTransfer where Id='" & Replace(Convert.ToString(gridRegister.Item(rowcounter, 0)), "'", "''") & "' order by Id"
            load(strQuery)
        End If
    End Sub

    Private Sub Submit()
        Try

            ' Empty Days or invoice count stops the save and moves focus there; Months is not
            ' checked.
            If cboDays.Text = "" Then cboDays.Focus() : Exit Sub
            If txtNoOfInv.Text = "" Then txtNoOfInv.Focus() : Exit Sub

            If flagInsert = True Then
                ' The Id is generated before the SQL is built so it can be bound as the first
                ' insert parameter.
                Id = AutoCodeId()
                strQuery = "insert into tblTransfer(Id,Months,Days,NoOfInv)" & _
                            " values(?,?,?,?)"
            Else
                strQuery = "update tblTransfer set Months=?,Days=?," & _
                           "NoOfInv=?" & _
                           " where Id=?  "
            End If

            ' The connection is opened only when closed and is left open afterwards.
            If conSoft.State = ConnectionState.Closed Then conSoft.Open()
            dbSqlCommand = New OleDbCommand
            dbSqlCommand.Connection = conSoft
            dbSqlCommand.CommandText = strQuery
            dbSqlCommand.CommandType = CommandType.Text
            ' OleDb binds ? markers by position, so these calls must follow the SQL order: Id
            ' first for insert, last for update.
            If flagInsert = True Then dbSqlCommand.Parameters.AddWithValue("?", Id)
            dbSqlCommand.Parameters.AddWithValue("?", cboMonth.Text)
            dbSqlCommand.Parameters.AddWithValue("?", cboDays.Text)
            dbSqlCommand.Parameters.AddWithValue("?", txtNoOfInv.Text)
            ' If Id was never loaded, an empty string is bound and the update matches no row.
            If flagInsert = False Then dbSqlCommand.Parameters.AddWithValue("?", If(Id, ""))
            dbSqlCommand.ExecuteNonQuery()

            fillGrid()
            cmdNew.Focus()

            If flagInsert = True Then
                lblMsg.Text = "Save Successfully."
            Else

                lblMsg.Text = "Update Successfully."
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub load(ByVal strsql As String)
        Try
            Dim mydataset As New DataSet
            Dim mydataadapter As OleDbDataAdapter
            Dim myrow As DataRow
            mydataset.Clear()
            mydataadapter = New OleDbDataAdapter(strsql, conSoft)

            mydataadapter.Fill(mydataset, "tblTransfer")

            ' Only the first returned row is shown; on no rows the fields and Id keep their
            ' previous values.
            If mydataset.Tables("tblTransfer").Rows.Count > 0 Then

                myrow = mydataset.Tables("tblTransfer").Rows(0)
                Id = myrow("Id").ToString
                cboMonth.Text = myrow("Months").ToString
                cboDays.Text = myrow("Days").ToString
                txtNoOfInv.Text = myrow("NoOfInv").ToString

                mydataadapter.Dispose()
                mydataset.Dispose()

            End If

        Catch
            MsgBox(Err.Description)
        End Try
    End Sub

    Private Sub CmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub frmTransfer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        load("Select * from tblTransfer")
        fillGrid()
        lblMsg.Text = ""
        cmdNew.Focus()

    End Sub

    Private Sub cmdNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNew.Click
        cboMonth.Text = ""
        cboDays.Text = ""
        txtNoOfInv.Text = ""
        flagInsert = True
        cboMonth.Focus()

    End Sub

    Private Sub Delete()
        'purpose. grid k oper wali row k related record to delete kar ta hi...
        Try

            Dim result As DialogResult = MessageBox.Show("Do you want to delete the record ?", "Test", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If result = DialogResult.No Then Exit Sub
            ' Deletes the row whose Id was last loaded from the grid.
            strQuery = "delete from tblTransfer where Id='" & Replace(Id, "'", "''") & "' "

            getSQLResult(strQuery, False)
            ' Reloads a remaining row so Id points at an existing record; if the table is now
            ' empty, Id keeps the deleted key.
            load("Select * from tblTransfer")
            fillGrid()

            lblMsg.Text = "Delete successfully."
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Function AutoCodeId() As String
        strQuery = "Select max(Id) from tblTransfer "
        Dim dataset As New DataSet
        Dim dataadapter As OleDbDataAdapter
        Dim dbsqlCommand As New OleDbCommand(strQuery, conSoft)
        dataadapter = New OleDbDataAdapter(dbsqlCommand)
        dataadapter.Fill(dataset)

        ' A NULL max means the table is empty and numbering starts at T00001.
        var = IIf(IsDBNull(dbsqlCommand.ExecuteScalar), "", dbsqlCommand.ExecuteScalar)

        If var = "" Then
            var = "T00001"
        Else

            ' Max is taken by text comparison, which matches numeric order while every Id is T
            ' plus five digits.
            var = dataset.Tables(0).Rows(0).Item(0)

            Dim Srtransfer As String
            ' Drops the leading letter: T00041 gives 00041.
            Srtransfer = Mid(var, 2, var.Length)

            ' VB converts the digit string to a number before adding, so 00041 plus 1 gives 42.
            var = Srtransfer + 1

            'formats the value of var by basing it with the digit zero
            Srtransfer = Format(CInt(var), "00000")

            var = "T" & Srtransfer
        End If

        dataadapter.Dispose()
        dataset.Dispose()
        dbsqlCommand.Dispose()
        Return var

    End Function

    Private Sub fillGrid()

        Try
            strQuery = "select Id,Months,Days,NoOfInv from tblTransfer  " & _
                            " order by Id "

            mytable = getSQLResult(strQuery, False)

            gridRegister.DataSource = mytable


            ' One width per selected column in order: Id 80, the other three 150.
            Dim myColWidth() As Integer = {80, 150, 150, 150}


            SetGridColWidth(mytable, gridRegister, myColWidth, "Alex")

            gridRegister.ReadOnly = True

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub cboMonth_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboMonth.GotFocus
        ' Opens the list as soon as the combo gets focus, so a value can be picked right away.
        cboMonth.DroppedDown = True
    End Sub


    Private Sub cboDays_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboDays.GotFocus
        cboDays.DroppedDown = True
    End Sub


    Private Sub cmdUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdate.Click
        ' Only switches Submit to update mode; the user edits the loaded fields and then presses
        ' Submit.
        flagInsert = False
        cboMonth.Focus()

    End Sub

    Private Sub gridRegister_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles gridRegister.Click
        GridClick()
    End Sub

    Private Sub gridRegister_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles gridRegister.CurrentCellChanged
        ' Handling CurrentCellChanged as well as Click lets keyboard moves in the grid load the
        ' row too.
        GridClick()
    End Sub

    Private Sub cmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        Delete()
    End Sub

    Private Sub cboMonth_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboMonth.KeyDown
        If e.KeyCode = Keys.Enter Then cboDays.Focus()
    End Sub

    Private Sub cboDays_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboDays.KeyDown
        If e.KeyCode = Keys.Enter Then txtNoOfInv.Focus()
    End Sub

    Private Sub txtNoOfInv_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtNoOfInv.KeyDown
        ' Enter moves from month to days to count, and here submits the form.
        If e.KeyCode = Keys.Enter Then CmdSubmit_Click(Me, e)
    End Sub
End Class
