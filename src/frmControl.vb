Public Class frmControl
    Dim strQuery As String
    Dim rowcounter As Integer
    Dim mytable As DataTable
    Dim str As String
    Dim dbSqlCommand As OleDb.OleDbCommand
    Dim flagInsert As Boolean = False
    Dim nonNumberEntered As Boolean = False
    Private Sub frmControl_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        loadindividualParameter("Select * from tblControl")
        lblMsg.Text = ""
        txtNegativeSales.Focus()
    End Sub
    ''' <summary>
    ''' Fills the boxes from the first row of tblControl. With no rows the boxes are left as they
    ''' are.
    ''' </summary>
    Private Sub loadindividualParameter(ByVal strsql As String)
        Try
            Dim objCommand As OleDb.OleDbDataAdapter
            Dim ds As New DataSet
            ds.Clear()
            objCommand = New OleDb.OleDbDataAdapter(strsql, conSoft)
            objCommand.Fill(ds, "tblControl")
            If ds.Tables("tblControl").Rows.Count > 0 Then
                With ds.Tables("tblControl").Rows(0)
                    txtNegativeSales.Text = .Item("NegativeSales").ToString
                    txtGoInLoss.Text = .Item("GoInLoss").ToString
                    txtLastRateAutoAccept.Text = .Item("LastRateAutoAccept").ToString
                    txtBackupMinute.Text = .Item("BackupMinute").ToString
                    txtVaccantInv.Text = .Item("VaccantInv").ToString
                    ' These four use ToString as well, so a null column leaves an empty box.
                    txtSalesVat.Text = .Item("SalesVat").ToString
                    txtSalesVatFood.Text = .Item("SalesVatFood").ToString
                    txtPurVat.Text = .Item("PurVat").ToString
                    txtPurVatFood.Text = .Item("PurVatFood").ToString

                    objCommand.Dispose()
                    ds.Dispose()
                End With
            End If
            txtNegativeSales.Focus()
        Catch
            MsgBox(Err.Description)

        End Try
    End Sub

    Private Sub CmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSave.Click
        UpdateParameter()
        ' This runs even when the update failed, because UpdateParameter handles its own errors.
        ' The program-wide values then match whatever the table holds.
        loadindividualControl("Select * from tblControl")
    End Sub
    ''' <summary>
    ''' Copies the stored settings into the program-wide values so the rest of the running program
    ''' sees what was saved.
    ''' </summary>
    Private Sub loadindividualControl(ByVal strsql As String)
        Try
            Dim objCommand As OleDb.OleDbDataAdapter
            Dim ds As New DataSet
            ds.Clear()
            objCommand = New OleDb.OleDbDataAdapter(strsql, conSoft)
            objCommand.Fill(ds, "tblControl")
            If ds.Tables("tblControl").Rows.Count > 0 Then
                With ds.Tables("tblControl").Rows(0)
                    ' The backup interval goes to ModFunction.Minute and the rest go to values
                    ' with the same names.
                    ModFunction.Minute = .Item("BackupMinute")
                    NegativeSales = .Item("NegativeSales")
                    GoInLoss = .Item("GoInLoss")
                    LastRateAutoAccept = .Item("LastRateAutoAccept")
                    VaccantInv = .Item("VaccantInv")
                    SalesVat = .Item("SalesVat")
                    SalesVatFood = .Item("SalesVatFood")
                    PurVat = .Item("PurVat")
                    PurVatFood = .Item("PurVatFood")
                    objCommand.Dispose()
                    ds.Dispose()
                End With
            End If
        Catch
            MsgBox(Err.Description)

        End Try
    End Sub

    Private Sub UpdateParameter()
        Try
            ' KeyCode ignores Shift, so lowercase y and n pass the key filters. Uppercasing here
            ' stores the flags as Y or N. VaccantInv is uppercased here too, as well as when
            ' Enter is pressed in its box.
            txtNegativeSales.Text = UCase(txtNegativeSales.Text)
            txtVaccantInv.Text = UCase(txtVaccantInv.Text)
            txtGoInLoss.Text = UCase(txtGoInLoss.Text)
            txtLastRateAutoAccept.Text = UCase(txtLastRateAutoAccept.Text)
            ' OleDb binds each ? by position and ignores the names, so the AddWithValue calls
            ' below must stay in this column order. Only the row whose Id is '1' is changed.
            strQuery = "update tblControl set NegativeSales=?,GoInLoss=?" & _
           "  ,LastRateAutoAccept=? ,BackupMinute=?" & _
            ",VaccantInv=?,SalesVat=?" & _
            ",SalesVatFood=?,PurVat=?,PurVatFood=? where Id='1'  "
            ' The shared connection is opened only if it is closed, and it is left open
            ' afterwards.
            If conSoft.State = ConnectionState.Closed Then conSoft.Open()
            dbSqlCommand = New OleDb.OleDbCommand
            dbSqlCommand.Connection = conSoft
            dbSqlCommand.CommandText = strQuery
            dbSqlCommand.CommandType = CommandType.Text
            dbSqlCommand.Parameters.AddWithValue("@NegativeSales", txtNegativeSales.Text)
            dbSqlCommand.Parameters.AddWithValue("@GoInLoss", txtGoInLoss.Text)
            dbSqlCommand.Parameters.AddWithValue("@LastRateAutoAccept", txtLastRateAutoAccept.Text)
            ' Every value is sent as text, and the database converts it to the column's type.
            dbSqlCommand.Parameters.AddWithValue("@BackupMinute", txtBackupMinute.Text)
            dbSqlCommand.Parameters.AddWithValue("@VaccantInv", txtVaccantInv.Text)
            dbSqlCommand.Parameters.AddWithValue("@SalesVat", txtSalesVat.Text)
            dbSqlCommand.Parameters.AddWithValue("@SalesVatFood", txtSalesVatFood.Text)
            dbSqlCommand.Parameters.AddWithValue("@PurVat", txtPurVat.Text)
            dbSqlCommand.Parameters.AddWithValue("@PurVatFood", txtPurVatFood.Text)
            dbSqlCommand.ExecuteNonQuery()
            lblMsg.Text = "Update successfully."
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub CmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdExit.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' KeyDown runs before KeyPress for the same key, so the flag set here decides whether KeyPress
    ''' drops the character. Only Y, N and Backspace get through. Enter is dropped too, but it moves
    ''' focus to the next box.
    ''' </summary>
    Private Sub txtGoInLoss_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtGoInLoss.KeyDown
        nonNumberEntered = False
        If e.KeyCode = Keys.N Then
        ElseIf e.KeyCode = Keys.Y Then
        Else
            ' Determine whether the keystroke is a backspace.
            If e.KeyCode <> Keys.Back Then
                ' A non-numerical keystroke was pressed.
                ' Set the flag to true and evaluate in KeyPress event.
                nonNumberEntered = True
            End If
        End If
        If e.KeyCode = Keys.Enter Then txtLastRateAutoAccept.Focus()
    End Sub

    Private Sub txtGoInLoss_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtGoInLoss.KeyPress
        If nonNumberEntered = True Then
            ' Stop the character from being entered into the control.
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' Same Y/N filter as GoInLoss. Enter moves on to BackupMinute.
    ''' </summary>
    Private Sub txtLastRateAutoAccept_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtLastRateAutoAccept.KeyDown
        nonNumberEntered = False
        If e.KeyCode = Keys.N Then
        ElseIf e.KeyCode = Keys.Y Then
        Else
            ' Determine whether the keystroke is a backspace.
            If e.KeyCode <> Keys.Back Then
                ' A non-numerical keystroke was pressed.
                ' Set the flag to true and evaluate in KeyPress event.
                nonNumberEntered = True
            End If
        End If
        If e.KeyCode = Keys.Enter Then txtBackupMinute.Focus()
    End Sub

    Private Sub txtLastRateAutoAccept_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtLastRateAutoAccept.KeyPress
        If nonNumberEntered = True Then
            ' Stop the character from being entered into the control.
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' Accepts top-row and keypad digits plus Backspace. With MaxLength 3 the entry is at most
    ''' three digits, e.g. 999.
    ''' </summary>
    Private Sub txtBackupMinute_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtBackupMinute.KeyDown
        nonNumberEntered = False

        Dim number As Boolean
        ' Here number is False for a digit key, which means the key is allowed.
        If e.KeyCode >= Keys.D0 AndAlso e.KeyCode <= Keys.D9 AndAlso Not e.Shift Then
            number = False
        Else
            number = True
        End If

        If number Then
            Dim number2 As Boolean
            If e.KeyCode >= Keys.NumPad0 AndAlso e.KeyCode <= Keys.NumPad9 Then
                number2 = False
            Else
                number2 = True
            End If
            If number2 Then
                ' Determine whether the keystroke is a backspace.
                If e.KeyCode <> Keys.Back Then
                    ' A non-numerical keystroke was pressed.
                    ' Set the flag to true and evaluate in KeyPress event.
                    nonNumberEntered = True
                End If
            End If
        End If
        If e.KeyCode = Keys.Enter Then txtVaccantInv.Focus()
    End Sub

    Private Sub txtBackupMinute_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtBackupMinute.KeyPress
        If nonNumberEntered = True Then
            ' Stop the character from being entered into the control.
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' Same Y/N filter as GoInLoss. This box is the first in the Enter chain.
    ''' </summary>
    Private Sub txtNegativeSales_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtNegativeSales.KeyDown
        nonNumberEntered = False
        If e.KeyCode = Keys.N Then
        ElseIf e.KeyCode = Keys.Y Then
        Else
            ' Determine whether the keystroke is a backspace.
            If e.KeyCode <> Keys.Back Then
                ' A non-numerical keystroke was pressed.
                ' Set the flag to true and evaluate in KeyPress event.
                nonNumberEntered = True
            End If
        End If
        If e.KeyCode = Keys.Enter Then txtGoInLoss.Focus()
    End Sub

    Private Sub txtNegativeSales_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtNegativeSales.KeyPress
        If nonNumberEntered = True Then
            ' Stop the character from being entered into the control.
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' Same Y/N filter as GoInLoss.
    ''' </summary>
    Private Sub txtVaccantInv_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtVaccantInv.KeyDown
        nonNumberEntered = False
        If e.KeyCode = Keys.N Then
        ElseIf e.KeyCode = Keys.Y Then
        Else
            ' Determine whether the keystroke is a backspace.
            If e.KeyCode <> Keys.Back Then
                ' A non-numerical keystroke was pressed.
                ' Set the flag to true and evaluate in KeyPress event.
                nonNumberEntered = True
            End If
        End If
        ' This is the last box in the Enter chain. It uppercases its own flag, then moves to Save.
        If e.KeyCode = Keys.Enter Then
            txtVaccantInv.Text = UCase(txtVaccantInv.Text)
            CmdSave.Focus()
        End If
    End Sub

    Private Sub txtVaccantInv_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtVaccantInv.KeyPress
        If nonNumberEntered = True Then
            ' Stop the character from being entered into the control.
            e.Handled = True
        End If

    End Sub
End Class
