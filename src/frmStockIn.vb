Option Explicit On
Imports System.Data.OleDb
''' <summary>
''' Stock-in entry form over tblStockIn. Buttons switch between browse mode and edit mode, where
''' only Submit is enabled. A record can be reached through the grid, the Id combo or the
''' newest-record load, and the food name and current stock are looked up from the typed item code.
''' </summary>
Public Class frmStockIn
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Index of the grid row last picked; only GridClick sets it.
    ''' </summary>
    Dim rowcounter As Integer
    ''' <summary>
    ''' Holds the next Id that AutoCode builds and returns.
    ''' </summary>
    Dim var As String
    ''' <summary>
    ''' Command object used only by DeleteMode to run its update.
    ''' </summary>
    Private dbSqlCommand As OleDbCommand

#End Region

    ''' <summary>
    ''' True only between New and a save, so Submit issues an insert. Load, GridClick and Update
    ''' reset it to False so Submit issues an update instead.
    ''' </summary>
    Dim flagInsert As Boolean = False
    Private FullPaid As String
    Private DuplicateValue As Decimal
    Private Id As String
    Private GroupId As String
    ''' <summary>
    ''' Set by txtQty's KeyDown and read by txtQty's KeyPress. KeyDown fires first for the same
    ''' keystroke, so the flag always describes the key whose character is about to be inserted.
    ''' </summary>
    Private nonNumberEntered As Boolean = False
    ''' <summary>
    ''' Stays False until cboUpdate has been filled once. It is set after the FillCombo call, so
    ''' selection changes raised during the first fill do not trigger a record load.
    ''' </summary>
    Dim flagfill As Boolean = False

#Region "Form Load Records"
    ''' <summary>
    ''' Opens on the record with the highest Id, in browse mode with Submit disabled and the grid
    ''' hidden.
    ''' </summary>
    Private Sub frmStockIn_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' MaxCode leaves txtId empty when the table has no rows, which skips the load below.
        MaxCode()
        If txtId.Text <> "" Then
            loadindividual("select * from tblStockIn where Id=" & txtId.Text & "")
        End If
        cmdSubmit.Enabled = False
        flagInsert = False
        gridView.Visible = False
        cmdClose.Visible = False
        cmdPrint.Visible = False
        GroupBox2.Visible = False
        lblMsg.Text = ""
        lblCurrQty.Text = ""
        Flagcombo = False
    End Sub
#End Region

#Region "Delete Mode"
    ''' <summary>
    ''' Soft delete: it flags the row with DeleteMode='Y' and stamps the time instead of removing
    ''' it, after a Yes/No confirmation. The row is matched by the Id field as a quoted value.
    ''' </summary>
    Private Sub DeleteMode()
        Try
            Dim result As System.Windows.Forms.DialogResult
            result = MessageBox.Show("Do you want to delete the record ?", "Soft", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If result = DialogResult.No Then
                Exit Sub
            End If
            ' Assigning Now to a String formats it with the current culture's date and time
            ' pattern.
            Dim datetime4 As String = Now
            strQuery = "Update tblStockIn set DeleteMode='Y',DateTime1='" & datetime4 & "' where Id='" & Id & "'  "
            dbSqlCommand = New OleDbCommand
            dbSqlCommand.Connection = conSoft
            dbSqlCommand.CommandText = strQuery
            dbSqlCommand.CommandType = CommandType.Text
            dbSqlCommand.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
#End Region

#Region "Auto Code"

    ''' <summary>
    ''' The next Id is max(Id)+1, or "1" for an empty table. For example, a max of 41 gives var
    ''' "41"; then "41" + 1 converts the string to a number, giving 42, which is stored back as
    ''' "42".
    ''' </summary>
    Private Function AutoCode() As String
        'Genrating Auto code
        strQuery = "Select max(Id) from tblStockIn "
        Dim dsGetCode As New DataSet
        Dim dcmdkey As New OleDbCommand(strQuery, conSoft)
        Dim adpgetkey As New OleDbDataAdapter(dcmdkey)
        adpgetkey.Fill(dsGetCode)
        Dim strcode As String
        ' Max over an empty table returns DBNull, mapped here to "". IIf evaluates both branches,
        ' so ExecuteScalar runs twice on every call.
        strcode = IIf(IsDBNull(dcmdkey.ExecuteScalar()), "", dcmdkey.ExecuteScalar())
        If strcode = "" Then
            var = "1"
        Else
            var = strcode
            var = var + 1
        End If
        adpgetkey.Dispose()
        dsGetCode.Dispose()
        dcmdkey.Dispose()
        Return var

    End Function
    ''' <summary>
    ''' Same max(Id) query as AutoCode, but it writes the highest existing Id straight into txtId.
    ''' Load and delete use it to position the form on the newest record.
    ''' </summary>
    Private Function MaxCode() As String
        strQuery = "Select max(Id) from tblStockIn "
        Dim dsGetCode As New DataSet
        Dim dcmdkey As New OleDbCommand(strQuery, conSoft)
        Dim adpgetkey As New OleDbDataAdapter(dcmdkey)
        adpgetkey.Fill(dsGetCode)
        txtId.Text = IIf(IsDBNull(dcmdkey.ExecuteScalar()), "", dcmdkey.ExecuteScalar())
        Return txtId.Text
    End Function

    ''' <summary>
    ''' Stock on hand for the typed code is the total stocked in minus the total sold. For example,
    ''' 50 in and 12 sold shows 38.
    ''' </summary>
    Private Sub CurrQty()
        mytable = getSQLResult("select Sum(Qty) from tblStockIn  where FCode='" & Replace(txtCode.Text, "'", "''") & "' ", False)
        ' Sum over no rows gives DBNull, whose ToString is "" and Val("") is 0, so an item with no
        ' sales shows its full stock-in total.
        Dim q1 As String = mytable.Rows(0)(0).ToString
        ' Here FCode is matched as a number produced by Val, while the tblStockIn query above
        ' matches it as a quoted string.
        mytable = getSQLResult("select Sum(Qty) from tblFoodSales2  where FCode=" & Val(txtCode.Text) & "", False)
        Dim q2 As String = mytable.Rows(0)(0).ToString
        lblCurrQty.Text = Val(q1) - Val(q2)
    End Sub

#End Region

#Region "Submit"

    ''' <summary>
    ''' Checks the required fields, then builds an insert or an update depending on flagInsert, runs
    ''' it, and returns the buttons to browse mode.
    ''' </summary>
    Private Sub Submit()
        Try
            ' Remarks are always stored in upper case.
            txtRemarks.Text = UCase(txtRemarks.Text)


            If txtRemarks.Text = "" Then
                txtRemarks.Text = ""
            End If

            ' An empty name means the code was never resolved by pressing Enter in txtCode, so
            ' focus returns to the code box instead of the name box.
            If txtName.Text = "" Then
                MsgBox("Please enter Food Name.")
                txtCode.Focus()
                Exit Sub
            End If

            If txtQty.Text = "" Then
                MsgBox("Please enter Qty.")
                txtQty.Focus()
                Exit Sub
            End If

            If flagInsert = True Then
                ' The Id is recomputed at save time, so the inserted Id is max+1 as of the save,
                ' not as of when New was pressed.
                txtId.Text = AutoCode()
                ' The Id goes in unquoted; every text value has its apostrophes doubled, so Dal's
                ' becomes Dal''s inside the SQL literal.
                strQuery = "insert into tblStockIn(Id,Dated,FCode,FName,Qty,Remarks) values(" & txtId.Text & ",'" & dtpDated.Text & "','" & Replace(txtCode.Text, "'", "''") & "','" & Replace(txtName.Text, "'", "''") & "','" & Replace(txtQty.Text, "'", "''") & "','" & Replace(txtRemarks.Text, "'", "''") & "')"
            ElseIf flagInsert = False Then
                ' Overwrites every column except Id on the row whose Id is Val(txtId).
                strQuery = "update tblStockIn set FCode='" & Replace(txtCode.Text, "'", "''") & "',Dated='" & dtpDated.Text & "', FName='" & Replace(txtName.Text, "'", "''") & _
                "' ,Qty='" & Replace(txtQty.Text, "'", "''") & "',Remarks='" & Replace(txtRemarks.Text, "'", "''") & "' where Id=" & Val(txtId.Text) & "  "
            End If
            getSQLResult(strQuery, False)

            cmdNew.Enabled = True
            cmdUpdate.Enabled = True
            cmdDelete.Enabled = True
            cmdExit.Enabled = True
            cmdGrid.Enabled = True
            cmdSubmit.Enabled = False
            gridView.Visible = False
            cmdClose.Visible = False
            ' flagInsert still holds the mode used for this save, so it chooses the message and
            ' which button takes focus.
            If flagInsert = True Then
                lblMsg.Text = "Save Successfully."
                cmdNew.Focus()
            Else
                lblMsg.Text = "Update Successfully."
                cmdUpdate.Focus()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

#End Region

#Region "Clicks"
    ''' <summary>
    ''' Loads the current grid row by reading its Id from column 0, which is Id because fillgrid's
    ''' select lists Id first. Both click and current-cell change call this, so moving through rows
    ''' with the keyboard also loads each record.
    ''' </summary>
    Private Sub GridClick()
        If gridView.VisibleRowCount > 0 Then
            Dim rno As Integer = gridView.CurrentRowIndex
            rowcounter = rno

            strQuery = "select * from tblStockIn where Id =" & gridView.Item(rno, 0) & " "
            loadindividual(strQuery)
            ' Puts the form back in update mode so a later Submit edits the loaded row.
            flagInsert = False
        End If
    End Sub
#End Region

#Region "Fill Grid"
    ''' <summary>
    ''' Shows every row, newest Id first.
    ''' </summary>
    Private Sub fillgrid()
        Try
            Const NO_OF_COLUMNS As Integer = 6
            strQuery = "select Id,Dated,FCode,FName,Qty,Remarks from tblStockIn order by Id desc"
            mytable = getSQLResult(strQuery, False)
            gridView.DataSource = mytable
            ' Widths and read-only mode are applied only when rows came back.
            If mytable.Rows.Count > 0 Then
                ' Widths follow the select's column order: Id 60, Dated 80, FCode 50, FName 150,
                ' Qty 50, Remarks 150.
                Dim colSize(NO_OF_COLUMNS - 1) As Integer
                colSize(0) = 60
                colSize(1) = 80
                colSize(2) = 50
                colSize(3) = 150
                colSize(4) = 50
                colSize(5) = 150

                SetGridColWidth(mytable, gridView, colSize, "Ralridex")
                gridView.ReadOnly = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


#End Region

#Region "Delete"
    ''' <summary>
    ''' Hard delete of the row shown in txtId after confirmation, then the form moves to the highest
    ''' remaining Id. When no rows remain, txtId is blank and no record is loaded.
    ''' </summary>
    Private Sub delete()
        Try
            Dim result As System.Windows.Forms.DialogResult

            result = MessageBox.Show("Do you want to delete the record ?", "Soft", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If result = DialogResult.No Then
                Exit Sub
            End If
            getSQLResult("Delete * from tblStockIn where Id=" & Val(txtId.Text) & "  ", False)

            MaxCode()
            If txtId.Text <> "" Then
                loadindividual("select * from tblStockIn where Id=" & txtId.Text & " ")
            End If

            lblMsg.Text = "Delete successfully."
            cmdDelete.Focus()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

#End Region

#Region "Fetching Records"

    ''' <summary>
    ''' Runs the given select and copies its first row into the controls. With no rows, the text
    ''' boxes are cleared but the date picker keeps its value. Errors are reported through
    ''' Err.Description.
    ''' </summary>
    Private Sub loadindividual(ByVal strsql As String)
        Try
            Dim dst As New DataSet
            Dim dad As OleDbDataAdapter
            dst.Clear()
            dad = New OleDbDataAdapter(strsql, conSoft)
            dad.Fill(dst, "tblStockIn")
            If dst.Tables("tblStockIn").Rows.Count > 0 Then
                With dst.Tables("tblStockIn").Rows(0)
                    txtId.Text = .Item("Id").ToString
                    ' The stored date is assigned as text, and the picker parses it.
                    dtpDated.Text = .Item("Dated").ToString
                    txtCode.Text = .Item("FCode").ToString
                    txtName.Text = .Item("FName").ToString
                    txtRemarks.Text = .Item("Remarks").ToString
                    txtQty.Text = .Item("Qty").ToString
                End With
                dad.Dispose()
                dst.Dispose()
            Else
                txtId.Text = ""
                txtCode.Text = ""
                txtName.Text = ""
                txtRemarks.Text = ""
                txtQty.Text = ""
            End If
        Catch
            MsgBox(Err.Description)
        End Try
    End Sub

#End Region

#Region "load FoodName"
    ''' <summary>
    ''' Copies only FName from the first matching food row. It blanks the name when nothing matches,
    ''' and txtCode's Enter handler treats that blank as an invalid code.
    ''' </summary>
    Private Sub loadFood(ByVal strsql As String)
        Try

            Dim dst As New DataSet
            Dim dad As OleDbDataAdapter
            dst.Clear()
            dad = New OleDbDataAdapter(strsql, conSoft)
            dad.Fill(dst, "tblFoodMaster")
            If dst.Tables("tblFoodMaster").Rows.Count > 0 Then
                With dst.Tables("tblFoodMaster").Rows(0)
                    txtName.Text = .Item("FName").ToString

                End With
                dad.Dispose()
                dst.Dispose()
            Else
                txtName.Text = ""
            End If
        Catch
            MsgBox(Err.Description)
        End Try
    End Sub
#End Region

#Region "Button Area"

    ''' <summary>
    ''' Enters insert mode. The Id shown here is provisional, because Submit computes it again.
    ''' </summary>
    Private Sub CmdNew_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdNew.Click
        cmdNew.Enabled = False
        cmdUpdate.Enabled = False
        cmdDelete.Enabled = False
        cmdGrid.Enabled = False
        cmdSubmit.Enabled = True
        txtId.Text = AutoCode()
        ' Today assigned to Text is converted to its date string.
        dtpDated.Text = Today
        flagInsert = True
        txtCode.Text = ""
        txtName.Text = ""
        lblMsg.Text = ""
        txtRemarks.Text = ""
        txtQty.Text = ""
        txtCode.Focus()
    End Sub

    Private Sub CmdSubmit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSubmit.Click
        Submit()
    End Sub


    Private Sub CmdExit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Only a permission value of exactly "Y" allows deleting.
    ''' </summary>
    Private Sub CmdDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        If MfgNameDelete = "Y" Then
            delete()
        Else
            MsgBox("Sorry! You have not right for open this product.", MsgBoxStyle.Critical)
        End If
    End Sub

    ''' <summary>
    ''' Only unlocks editing; nothing is saved until Submit, which updates the row whose Id is in
    ''' txtId.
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
            txtName.Focus()
        Else
            MsgBox("Sorry! You have not right for open this product.", MsgBoxStyle.Critical)
        End If
    End Sub


    ''' <summary>
    ''' Opens the grid panel and makes Esc trigger cmdClose until cmdClose hands Esc back to
    ''' cmdExit.
    ''' </summary>
    Private Sub cmdGrid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrid.Click
        gridView.Visible = True
        cmdClose.Visible = True
        cmdPrint.Visible = True
        GroupBox2.Visible = True
        lblMsg.Text = ""
        Me.CancelButton = cmdClose
        fillgrid()
        gridView.Focus()
    End Sub

    Private Sub gridView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gridView.Click
        GridClick()
    End Sub

    Private Sub gridView_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles gridView.CurrentCellChanged
        GridClick()
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        cboUpdate.Enabled = False
        gridView.Visible = False
        cmdPrint.Visible = False
        cmdClose.Visible = False
        GroupBox2.Visible = False
        Me.CancelButton = cmdExit
        cboUpdate.Enabled = True
    End Sub

#End Region

    ''' <summary>
    ''' On Enter, a code that resolves to a name shows the current stock and moves focus to Qty. An
    ''' unknown code leaves focus on the code box.
    ''' </summary>
    Private Sub txtCode_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCode.KeyDown
        If e.KeyCode = Keys.Enter Then
            If txtCode.Text <> "" Then
                loadFood("Select * from tblFoodMaster where FCode=" & Val(txtCode.Text) & "")
                If txtName.Text = "" Then
                    MsgBox("Invalid Item Code")
                    Exit Sub
                End If
                CurrQty()
                txtQty.Focus()
            End If
        End If
    End Sub

    Private Sub txtRemarks_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtRemarks.KeyDown
        ' Enter submits only while Submit is enabled, that is, in New or Update mode.
        If e.KeyCode = Keys.Enter AndAlso cmdSubmit.Enabled Then
            CmdSubmit_Click(Me, e)
        ElseIf e.KeyCode = Keys.Up Then
            txtQty.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Leaves edit mode without saving. The fields keep whatever was typed.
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
    ''' The Id list is reloaded each time the combo gains focus, so it includes rows saved since the
    ''' last fill.
    ''' </summary>
    Private Sub cboUpdate_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboUpdate.GotFocus
        FillCombo(cboUpdate, conSoft, "select Id from tblStockIn order by Id desc", "Id", "")
        cboUpdate.DroppedDown = True
        flagfill = True
    End Sub
    Private Sub cboUpdate_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboUpdate.SelectedIndexChanged
        If flagfill Then
            loadindividual("Select * from tblStockIn where Id=" & Val(cboUpdate.Text) & " ")
        End If
    End Sub

    ''' <summary>
    ''' Allowed keys are top-row digits without Shift, keypad digits, Backspace, keypad decimal and
    ''' an unshifted period. For example, Shift+8 fails the first test because of Shift, is not a
    ''' keypad digit, Backspace or a decimal key, and so is flagged.
    ''' </summary>
    Private Sub txtQty_KeyDown1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtQty.KeyDown
        nonNumberEntered = False
        ' Detemine whether the keystroke is number from the top of the keyboard.   
        If e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9 OrElse e.Shift Then
            '  Determine whether the keystroke is number from the keypad. 
            If e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9 Then
                ' Detemine whether the keystroke is a backspace. 
                If e.KeyCode <> Keys.Back Then
                    'check decimal
                    If e.KeyCode <> Keys.Decimal AndAlso (e.KeyCode <> Keys.OemPeriod OrElse e.Shift) Then
                        'hide the character typed because it is not number 
                        nonNumberEntered = True
                    End If
                End If
            End If
        End If
        ' Enter and Up are flagged as non-numbers above, but they still move focus here.
        If e.KeyCode = Keys.Return Then
            txtRemarks.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtCode.Focus()
        End If
    End Sub


    ''' <summary>
    ''' Setting Handled stops the flagged key's character from being inserted into the box.
    ''' </summary>
    Private Sub txtQty_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtQty.KeyPress
        ' If the previous keystroke is not valid number than not set event argument handled property 
        If nonNumberEntered = True Then
            ' handle key press event
            e.Handled = True
        End If
    End Sub

End Class
