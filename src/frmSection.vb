' Maintains the tblSection table, where each row pairs a class name with a section letter under a
' numeric key SL, through a single form. On load it fills the class list and shows the row with
' the highest SL. New clears the fields and proposes the next key, and Submit updates the row
' whose SL matches txtId or inserts a new one. The buttons switch between a browsing state and an
' editing state where only Submit is enabled; a save or cmdOut2 returns to browsing. The grid and
' the cboUpdate list both pick a row by SL and pass it to loadindividual, which fills the fields.
Imports VB = Microsoft.VisualBasic
Imports System.Data.OleDb
Public Class frmSection
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Index of the grid row last loaded by GridClick.
    ''' </summary>
    Dim rowcounter As Integer
    Dim var As String
    Dim dbSqlCommand As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' Set True by New and False elsewhere; Submit chooses insert or update by checking the table,
    ''' not by this flag.
    ''' </summary>
    Dim flagInsert As Boolean = False
    Dim FullPaid As String
    Dim DuplicateValue As Decimal
    Dim Id As String
    Dim GroupId As String
    Dim TotDiv As String
    ''' <summary>
    ''' Set by txtSec_KeyDown and read by txtSec_KeyPress, so a key rejected on KeyDown has its
    ''' character swallowed on KeyPress.
    ''' </summary>
    Dim nonNumberEntered As Boolean = False

    Private Sub frmSection_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FillCombo(cboClass, conSoft, "select Namee from tblClass  order by Idd", "Namee", "")
        ' txtId becomes the highest SL, or empty when the table has no rows, in which case nothing
        ' is loaded.
        MaxCode()
        If (txtId.Text <> "") Then
            loadindividual("SELECT * FROM tblSection  where SL=" & txtId.Text & "")
        End If
        ' The form opens in the browsing state with the grid panel hidden.
        cmdSubmit.Enabled = False
        flagInsert = False
        gridView.Visible = False
        cmdClose.Visible = False
        cmdPrint.Visible = False
        GroupBox2.Visible = False
        cboUpdate.TabStop = False
        lblMsg.Text = ""
    End Sub
    ''' <summary>
    ''' Puts the highest existing SL into txtId, or an empty string when the table is empty, because
    ''' MAX over no rows returns NULL.
    ''' </summary>
    Private Sub MaxCode()
        strQuery = "Select max(SL) from tblSection "
        Dim mytable As New DataSet
        Dim mydataadapter As OleDbDataAdapter
        Dim mySqlcmd As New OleDbCommand(strQuery, conSoft)
        mydataadapter = New OleDbDataAdapter(mySqlcmd)
        mydataadapter.Fill(mytable)
        ' ExecuteScalar runs the query twice, once for the null test and once for the value
        ' written to txtId.
        txtId.Text = VB.IIf(IsDBNull(mySqlcmd.ExecuteScalar), "", mySqlcmd.ExecuteScalar)
        mydataadapter.Dispose()
        mytable.Dispose()
        mySqlcmd.Dispose()
    End Sub
    ''' <summary>
    ''' Proposes the next key as the highest SL plus one, writes it into txtId and returns it: an
    ''' empty table gives 1, a highest SL of 7 gives 8.
    ''' </summary>
    Private Function AutoCode() As String
        strQuery = "Select max(SL) from tblSection "
        Dim mytable As New DataSet
        Dim mydataadapter As OleDbDataAdapter
        Dim mySqlcmd As New OleDbCommand(strQuery, conSoft)
        mydataadapter = New OleDbDataAdapter(mySqlcmd)
        mydataadapter.Fill(mytable)
        Dim maxCD As String
        maxCD = VB.IIf(IsDBNull(mySqlcmd.ExecuteScalar), "", mySqlcmd.ExecuteScalar)
        If maxCD = "" Then
            txtId.Text = "1"
        Else
            ' The numeric sum is converted back to text when assigned, so 7 becomes "8".
            txtId.Text = CDbl(maxCD) + 1
        End If
        mydataadapter.Dispose()
        mytable.Dispose()
        mySqlcmd.Dispose()
        Return txtId.Text
    End Function
    ''' <summary>
    ''' Checks that class and section are filled, then writes the row keyed by txtId, updating an
    ''' existing SL in place or inserting a new one.
    ''' </summary>
    Private Sub Submit()
        Try
            ' The section is always stored in upper case.
            txtSec.Text = UCase(txtSec.Text)
            If cboClass.Text = "" Then
                MsgBox("Plese enter Class.")
                cboClass.Focus()
                Exit Sub
            End If
            If txtSec.Text = "" Then
                MsgBox("Plese enter Section.")
                txtSec.Focus()
                Exit Sub
            End If
            ' Val turns an empty or non-numeric id into 0, so such input takes the insert branch
            ' unless a row with SL 0 exists.
            If isidexist("select count(SL) from tblSection where  Sl = " & Val(txtId.Text) & " ") Then
                ' Single quotes are doubled so they stay part of the text literal.
                strQuery = "Update tblSection Set Clas='" & Replace(cboClass.Text, "'", "''") & "',Sec='" & Replace(txtSec.Text, "'", "''") & "'  where SL=" & Val(txtId.Text) & " "
                getSQLResult(strQuery, False)
                lblMsg.Text = "Update Successfully."
                cmdUpdate.Focus()
            Else
                ' The key is recomputed just before inserting, so the number shown by New is
                ' replaced if rows were added in the meantime.
                AutoCode()
                strQuery = "insert into tblSection(SL,Clas,Sec) values( " & txtId.Text & ",'" & Replace(cboClass.Text, "'", "''") & "','" & Replace(txtSec.Text, "'", "''") & "')"
                getSQLResult(strQuery, False)
                lblMsg.Text = "Save Successfully."
                cmdNew.Focus()
            End If
            ' A successful save returns the buttons to the browsing state.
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

    ''' <summary>
    ''' Loads the record in the current grid row, reading its key from column 0, which fillgrid
    ''' fills with SL.
    ''' </summary>
    Private Sub GridClick()
        Dim intCounter As Integer
        If gridView.VisibleRowCount > 0 Then
            intCounter = gridView.CurrentRowIndex
            rowcounter = intCounter
            strQuery = "select * from tblSection where SL =" & gridView.Item(intCounter, 0) & ""
            loadindividual(strQuery)
            flagInsert = False
        End If
    End Sub

    Private Sub fillgrid()
        Try
            ' Sec is aliased so the grid header reads Section.
            strQuery = "select SL,Clas,Sec as [Section] from tblSection  order by SL"
            mytable = getSQLResult(strQuery, False)
            gridView.DataSource = mytable
            If mytable.Rows.Count > 0 Then
                ' One width per selected column: three columns at 100 each.
                Dim mycolwidth(2) As Integer
                mycolwidth(0) = 100
                mycolwidth(1) = 100
                mycolwidth(2) = 100
                SetGridColWidth(mytable, gridView, mycolwidth, "Ralridex")
                With gridView
                    .ReadOnly = True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' After a confirmed delete, shows the row that now has the highest SL.
    ''' </summary>
    Private Sub delete()
        Try
            Dim answer As System.Windows.Forms.DialogResult = MessageBox.Show("Do you want to delete the record ?", "Soft", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If answer = System.Windows.Forms.DialogResult.No Then
                Exit Sub
            End If
            ' An empty id becomes 0 through Val.
            getSQLResult("Delete * from tblSection where SL=" & Val(txtId.Text) & "  ", False)
            MaxCode()
            ' When no rows remain, txtId is emptied but the class and section fields keep their
            ' text.
            If txtId.Text <> "" Then
                loadindividual("SELECT * FROM tblSection  where SL=" & txtId.Text & "")
            End If
            lblMsg.Text = "Delete successfully."
            cmdDelete.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs the given query, whose key the caller has already built in, and copies the first row's
    ''' SL, Clas and Sec into the fields; with no rows it blanks all three fields.
    ''' </summary>
    Private Sub loadindividual(ByVal strsql As String)
        Try
            Dim mydata As New DataSet
            mydata.Clear()
            Dim mydataadapter As New OleDbDataAdapter(strsql, conSoft)
            mydataadapter.Fill(mydata, "tblSection")
            If mydata.Tables("tblSection").Rows.Count > 0 Then
                Dim row As DataRow
                row = mydata.Tables("tblSection").Rows(0)

                txtId.Text = row("SL").ToString
                cboClass.Text = row("Clas").ToString
                txtSec.Text = row("Sec").ToString
                mydataadapter.Dispose()
                mydata.Dispose()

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
            cboClass.Text = ""
            txtSec.Text = ""

        Catch
            MsgBox(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Enters the editing state with empty fields and a proposed key that Submit recomputes when
    ''' inserting.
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
    ''' Editing is allowed only when MfgNameUpdate is "Y"; the loaded values stay in place, so
    ''' Submit then takes the update branch.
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
    ''' While the grid is shown, Escape triggers cmdClose through CancelButton; cmdClose hands
    ''' Escape back to cmdExit.
    ''' </summary>
    Private Sub cmdGrid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrid.Click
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
    ''' Loading on cell change as well as on click means arrow-key navigation also updates the
    ''' fields.
    ''' </summary>
    Private Sub gridView_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles gridView.CurrentCellChanged
        GridClick()
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.CancelButton = cmdExit
        gridView.Visible = False
        cmdPrint.Visible = False
        cmdClose.Visible = False
        GroupBox2.Visible = False
    End Sub

    ''' <summary>
    ''' Leaves the editing state without saving; the fields keep whatever was typed.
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
        ' Refilled on every focus so newly added keys appear, highest first.
        FillCombo(cboUpdate, conSoft, "select SL from tblSection  order by SL desc ", "SL", "")
        cboUpdate.DroppedDown = True
    End Sub

    Private Sub cboUpdate_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboUpdate.SelectedIndexChanged
        ' Ignores an empty selection and text equal to the type name System.Data.DataRowView, so
        ' only real keys are loaded.
        If cboUpdate.Text <> "System.Data.DataRowView" And cboUpdate.Text <> "" Then
            loadindividual("Select * from tblSection where SL=" & Val(cboUpdate.Text) & " ")
        End If
    End Sub
    Private Sub txtClass_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            txtSec.Focus()
        End If
    End Sub
    Private Sub txtSec_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSec.KeyDown
        nonNumberEntered = False
        ' KeyCode names the physical key whatever the shift state, so both a and A pass and Submit
        ' uppercases them; any other key except Backspace is marked for rejection. Enter and Up
        ' still act below because they are handled on KeyDown.
        If e.KeyCode <> Keys.A And e.KeyCode <> Keys.B And e.KeyCode <> Keys.C And e.KeyCode <> Keys.D And e.KeyCode <> Keys.E Then
            If e.KeyCode <> Keys.Back Then
                nonNumberEntered = True
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            ' The handler is called directly, so Enter runs Submit only while the Submit button is
            ' enabled.
            If cmdSubmit.Enabled Then CmdSubmit_Click(Me, e)
        Else
            If e.KeyCode = Keys.Up Then
                cboClass.Focus()
            End If
        End If
    End Sub
    Private Sub txtSec_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSec.KeyPress
        If nonNumberEntered = True Then
            ' Only the section letters A to E and Backspace may be entered.
            e.Handled = True
        End If
    End Sub
    Private Sub cboClass_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboClass.GotFocus
        ' Opening the list on focus lets the user pick a class straight away.
        cboClass.DroppedDown = True
    End Sub

    Private Sub cboClass_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboClass.KeyDown
        ' Enter moves from class to section, matching Up on the section box, which moves back.
        If e.KeyCode = Keys.Enter Then
            txtSec.Focus()
        End If
    End Sub
End Class
