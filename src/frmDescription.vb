' Maintains rows of tblDescription, each an ID with an Sl and a Description, one record at a time
' through text boxes. Loading, deleting, picking a grid row or picking an ID in cboUpdate all go
' through loadindividual, which copies one row into txtId, cboSL and txtDescription. New proposes
' the next ID with AutoCode and sets flagInsert, while Update clears it; either one enables
' Submit, which then updates or inserts the row. The buttons are enabled and disabled so that
' Submit is only reachable after New or Update, and a successful Submit or cmdOut2 restores the
' normal button set.
Imports System.Data.OleDb
Public Class frmDescription
    Dim rowcounter As Integer
    Dim var As String
    Dim dbSqlCommand As OleDbCommand
    Dim flagInsert As Boolean = False
    Dim FullPaid As String
    Dim DuplicateValue As Decimal
    Dim Id As String
    Dim GroupId As String
    Dim TotDiv As String
    Private nonNumberEntered As Boolean = False
    Private Sub frmDescription_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MaxCode()

        If txtId.Text <> "" Then
            loadindividual("SELECT * FROM tblDescription  where ID=" & IdText(txtId.Text) & "")
        End If
        cmdSubmit.Enabled = False
        flagInsert = False
        gridView.Visible = False
        cmdClose.Visible = False
        GroupBox2.Visible = False
        cboUpdate.TabStop = False
        lblMsg.Text = ""
    End Sub


    ''' <summary>
    ''' Parses the text as an invariant-culture Long and writes it back out, so only plain integer
    ''' text reaches the SQL strings, for example " 42" becomes "42" and "-7" stays "-7". Text such
    ''' as "4.2" or empty text throws, and that exception lands in the caller's Catch where there is
    ''' one.
    ''' </summary>
    Private Function IdText(ByVal value As String) As String
        Return Long.Parse(value, Globalization.NumberStyles.Integer, Globalization.CultureInfo.InvariantCulture).ToString(Globalization.CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' Puts the highest ID into txtId, or empty text when the table has no rows, because max
    ''' returns DBNull then. Callers check for that empty text before loading. The value comes from
    ''' ExecuteScalar, not from the filled DataSet.
    ''' </summary>
    Private Sub MaxCode()

        strQuery = "Select max(Id) from tblDescription "
        Dim oletbl As New OleDbDataAdapter
        Dim coll As New OleDbCommand

        Dim mytable As New DataSet
        coll = New OleDbCommand(strQuery, conSoft)
        oletbl = New OleDbDataAdapter(coll)
        oletbl.Fill(mytable)

        txtId.Text = IIf(IsDBNull(coll.ExecuteScalar()), "", coll.ExecuteScalar())

   
        oletbl.Dispose()

        mytable.Dispose()
    
        coll.Dispose()
    End Sub

    ''' <summary>
    ''' Computes the next ID as max plus one, or 1 for an empty table, for example max 41 gives
    ''' "42". It writes the result into txtId and also returns it.
    ''' </summary>
    Private Function AutoCode() As String


        strQuery = "Select max(ID) from tblDescription "
        Dim oletbl As New OleDbDataAdapter
        Dim coll As New OleDbCommand
        Dim maxid As String
        Dim mytable As New DataSet
        coll = New OleDbCommand(strQuery, conSoft)
        oletbl = New OleDbDataAdapter(coll)
        oletbl.Fill(mytable)

        maxid = IIf(IsDBNull(coll.ExecuteScalar()), "", coll.ExecuteScalar())

        If maxid = "" Then
            txtId.Text = "1"
        Else
            txtId.Text = maxid + 1
        End If
        oletbl.Dispose()

        mytable.Dispose()
        coll.Dispose()
        Return txtId.Text
    End Function
    ''' <summary>
    ''' Both Sl and Description must be non-empty. A failed check exits before any button state
    ''' changes, so Submit stays enabled for the user to correct the entry.
    ''' </summary>
    Private Sub Submit()
        Try
            If cboSL.Text = "" Then
                MsgBox("Plese select Sl.")
                cboSL.Focus()
                Exit Sub
            End If
            If txtDescription.Text = "" Then
                MsgBox("Plese enter Description.")
                txtDescription.Focus()
                Exit Sub
            End If

            Dim var As Boolean

            ' Edit mode, or an existing Description and Sl pair, rewrites the row whose ID is in
            ' txtId; any other pair is inserted as a new row.
            var = isidexist("select count(Description) from tblDescription where  Description = '" & txtDescription.Text.Replace("'", "''") & "' and Sl='" & cboSL.Text.Replace("'", "''") & "' ")

            If var = True Or flagInsert = False Then
                strQuery = "Update tblDescription Set Description='" & txtDescription.Text.Replace("'", "''") & "',Sl='" & cboSL.Text.Replace("'", "''") & "'  where ID=" & IdText(txtId.Text) & " "
                getSQLResult(strQuery, False)
                lblMsg.Text = "Update Successfully."
                cmdUpdate.Focus()
            Else
                ' The ID is recomputed here rather than reusing the one shown since New, so rows
                ' added in the meantime are counted.
                AutoCode()
                strQuery = "insert into tblDescription(ID,Sl,Description) values( " & IdText(txtId.Text) & ",'" & cboSL.Text.Replace("'", "''") & "','" & txtDescription.Text.Replace("'", "''") & "')"
                getSQLResult(strQuery, False)
                lblMsg.Text = "Save Successfully."
                cmdNew.Focus()
            End If

            ' The normal button set is restored only after a successful write. An exception skips
            ' this block and leaves the edit state as it was.
            cmdNew.Enabled = True
            cmdUpdate.Enabled = True
            cmdDelete.Enabled = True
            cmdExit.Enabled = True
            cmdGrid.Enabled = True
            cmdSubmit.Enabled = False
            gridView.Visible = False
            cmdClose.Visible = False

            cmdNew.Focus()

        Catch Exp As Exception
            MsgBox(Exp.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Column 0 of the current grid row holds the ID. Clearing flagInsert makes a later Submit
    ''' update the loaded row. This runs both on click and whenever the current cell changes.
    ''' </summary>
    Private Sub GridClick()

        If gridView.VisibleRowCount > 0 Then
            rowcounter = Me.gridView.CurrentRowIndex()
            strQuery = "select * from tblDescription where ID =" & gridView.Item(rowcounter, 0) & ""
            loadindividual(strQuery)
            flagInsert = False

        End If
    End Sub
    ''' <summary>
    ''' Rows come sorted by Sl, then Description. The three widths 100, 100 and 400 match the ID, SL
    ''' and Description columns and are applied only when there are rows.
    ''' </summary>
    Private Sub fillgrid()
        Try
            strQuery = "select ID,SL , Description from tblDescription  order by Sl,Description"

            mytable = getSQLResult(strQuery, False)

            gridView.DataSource = mytable

            If mytable.Rows.Count > 0 Then
                Dim colwidth() As Integer = {100, 100, 400}
                SetGridColWidth(mytable, gridView, colwidth, "Ralridex")
                gridView.ReadOnly = True

            End If

        Catch exp As Exception
            MsgBox(exp.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Answering No leaves the record untouched. After the delete, the form shows the row with the
    ''' highest remaining ID. When the table is now empty, txtId is empty and the reload is skipped.
    ''' </summary>
    Private Sub delete()
        Try
            Dim result As DialogResult
            result = MessageBox.Show("Do you want to delete the record ?", "Soft", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If result = DialogResult.No Then Exit Sub
            getSQLResult("Delete * from tblDescription where ID=" & IdText(txtId.Text) & "  ", False)
            MaxCode()
            If txtId.Text <> "" Then
                loadindividual("SELECT * FROM tblDescription  where ID=" & IdText(txtId.Text) & "")
            End If
            lblMsg.Text = "Delete successfully."
            cmdDelete.Focus()
        Catch ex As Exception

            MsgBox(ex.Message)

        End Try

    End Sub
    ''' <summary>
    ''' Only the first returned row is shown. No match calls ClearText, which empties the ID and
    ''' Description but leaves cboSL as it was. Errors are reported through Err.Description instead
    ''' of being thrown.
    ''' </summary>
    Private Sub loadindividual(ByVal strsql As String)


        Try
            Dim mytable As New DataSet
            Dim oletbl As OleDbDataAdapter
            Dim myrow As DataRow
            mytable.Clear()
            oletbl = New OleDbDataAdapter(strsql, conSoft)
            oletbl.Fill(mytable, "tblDescription")

            If mytable.Tables("tblDescription").Rows.Count > 0 Then
                myrow = mytable.Tables("tblDescription").Rows(0)
                txtId.Text = myrow.Item("ID").ToString
                cboSL.Text = myrow.Item("SL").ToString
                txtDescription.Text = myrow.Item("Description").ToString

                oletbl.Dispose()
                mytable.Dispose()
            Else
                ClearText()
            End If
        Catch
            MsgBox(Err.Description)

        End Try

    End Sub
    Private Sub ClearText()
        Try
            txtId.Text = ""
            txtDescription.Text = ""

        Catch
            MsgBox(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Puts the form in insert mode. Every action button except Submit is disabled until Submit
    ''' succeeds or cmdOut2 cancels. ClearText runs before AutoCode so the proposed ID is the last
    ''' value written to txtId.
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
        cboSL.Focus()
    End Sub

    Private Sub CmdSubmit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSubmit.Click

        Submit()

    End Sub

    Private Sub CmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click

        Me.Close()
        Me.Dispose()

    End Sub

    Private Sub CmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        delete()

    End Sub

    ''' <summary>
    ''' Edit mode is allowed only when MfgNameUpdate equals "Y". flagInsert False makes Submit
    ''' rewrite the row whose ID is in txtId.
    ''' </summary>
    Private Sub CmdUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdate.Click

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
    ''' While the grid is open, Esc triggers cmdClose because it becomes the CancelButton. cmdClose
    ''' gives that role back to cmdExit.
    ''' </summary>
    Private Sub cmdGrid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrid.Click
        
        gridView.Visible = True
        cmdClose.Visible = True
        GroupBox2.Visible = True
        Me.CancelButton = Me.cmdClose
        lblMsg.Text = ""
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
        Me.CancelButton = Me.cmdExit
        gridView.Visible = False
        cmdClose.Visible = False
        GroupBox2.Visible = False
    End Sub

    ''' <summary>
    ''' Leaves insert or edit mode by restoring the buttons. The text boxes and flagInsert keep
    ''' their values.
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
    ''' The ID list is refilled every time the combo gets focus, newest ID first, and then dropped
    ''' open.
    ''' </summary>
    Private Sub cboUpdate_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboUpdate.GotFocus

        FillCombo(cboUpdate, conSoft, "select ID from tblDescription  order by ID desc ", "ID", "")
        cboUpdate.DroppedDown = True
    End Sub

    Private Sub cboUpdate_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboUpdate.SelectedIndexChanged

        Dim selectedId As Long
        ' Skips empty text and the DataRowView type name that a data-bound item can show. TryParse
        ' then drops any text that is not an integer, so only a parsed Long is put into the query.
        If Not cboUpdate.Text = "System.Data.DataRowView" And Not cboUpdate.Text = "" Then
            If Long.TryParse(cboUpdate.Text, Globalization.NumberStyles.Integer, Globalization.CultureInfo.InvariantCulture, selectedId) Then
                loadindividual("Select * from tblDescription where ID=" & selectedId.ToString(Globalization.CultureInfo.InvariantCulture) & " ")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Tab from the Description box submits only while Submit is enabled, that is, during New or
    ''' Update.
    ''' </summary>
    Private Sub txtDescription_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtDescription.KeyDown
        If e.KeyCode = Keys.Tab AndAlso cmdSubmit.Enabled Then
            CmdSubmit_Click(Me, e)
        End If
    End Sub

    Private Sub cboSL_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSL.GotFocus
        cboSL.DroppedDown = True
    End Sub

    ''' <summary>
    ''' Enter in the Sl combo moves on to the Description box. The combo's GotFocus handler opens
    ''' its list so a value can be picked right away.
    ''' </summary>
    Private Sub cboSL_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboSL.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtDescription.Focus()
        End If
    End Sub

    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint

    End Sub
End Class
