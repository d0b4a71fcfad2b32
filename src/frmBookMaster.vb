' Maintains book records in tblBookMaster through one Windows form: it shows a single record in
' the entry fields, creates records with generated codes, updates or deletes the loaded record,
' and lists all books in a grid. The flagInsert field carries the mode between buttons: CmdNew
' sets it so Submit inserts, while Load, CmdUpdate and grid selection clear it so Submit updates
' the row whose BookId is in txtId. Each full record shown in the fields comes through
' loadindividual, which copies the first matching row into the controls or clears them when
' nothing matches. Every query uses positional ? parameters on the shared conSoft connection, so
' each value array must follow its placeholder order exactly. KeyDown handlers chain the fields so
' Enter moves forward and Up or Left moves back.
Imports System.Data.OleDb
Public Class frmBookMaster
    Dim rowcounter As Integer
    Dim var As String
    Dim dbSqlCommand As OleDbCommand
    ''' <summary>
    ''' Picks the statement in Submit: True inserts a new row, False updates the row keyed by txtId.
    ''' Only CmdNew sets it True; Load, GridClick and CmdUpdate set it False.
    ''' </summary>
    Dim flagInsert As Boolean = False
    Dim FullPaid As String
    Dim DuplicateValue As Decimal
    Dim Id As String
    Dim GroupId As String
    ''' <summary>
    ''' Shared between each KeyDown handler and the matching KeyPress handler of Qty and Cost.
    ''' KeyDown decides and KeyPress acts, so it only holds the answer for the key currently being
    ''' pressed.
    ''' </summary>
    Dim nonNumberEntered As Boolean = False
    ''' <summary>
    ''' Opens on the record with the highest BookId, in view mode: Submit stays disabled until New
    ''' or Update is pressed, and the grid panel starts hidden.
    ''' </summary>
    Private Sub frmBookMaster_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MaxCode()
        loadindividual("select * from tblBookMaster where BookId=?", txtId.Text)
        cmdSubmit.Enabled = False
        flagInsert = False
        cmdClose.Visible = False
        cmdPrint.Visible = False
        GroupBox2.Visible = False
        lblMsg.Text = ""
    End Sub
    ''' <summary>
    ''' Puts the highest BookId into txtId, or an empty string when the table has no rows, so that
    ''' the lookup which follows finds nothing and clears the fields.
    ''' </summary>
    Private Sub MaxCode()
        strQuery = "Select max(BookId) from tblBookMaster "
        Dim ds As New DataSet, da As OleDbDataAdapter
        Dim cmdSel As OleDbCommand
        cmdSel = New OleDbCommand(strQuery, conSoft)
        da = New OleDbDataAdapter(cmdSel)
        da.Fill(ds)
        ' max over an empty table yields DBNull, hence the check. ExecuteScalar needs conSoft
        ' already open, because Fill closes the connection again if it found it closed. IIf
        ' evaluates both branches, so the scalar query runs twice.
        txtId.Text = IIf(IsDBNull(cmdSel.ExecuteScalar), "", cmdSel.ExecuteScalar)
    End Sub
    ''' <summary>
    ''' Works out the next BookId from the current maximum and, as a side effect, writes the bare
    ''' number into txtAccessionNo. The returned code is "B" plus the number padded to six digits,
    ''' which keeps the text order of max(BookId) in step with the numeric order.
    ''' </summary>
    Private Function AutoCode() As String
        strQuery = "Select max(BookId) from tblBookMaster "
        Dim ds As New DataSet, da As OleDbDataAdapter
        Dim cmdSel As OleDbCommand
        cmdSel = New OleDbCommand(strQuery, conSoft)
        da = New OleDbDataAdapter(cmdSel)
        da.Fill(ds)
        Dim rptIDMax As String

        rptIDMax = IIf(IsDBNull(cmdSel.ExecuteScalar), "", cmdSel.ExecuteScalar)
        ' Empty table: the series starts at B000001 with accession number 1.
        If rptIDMax = "" Then
            var = "B000001"
            txtAccessionNo.Text = "1"
        Else
            var = ds.Tables(0).Rows(0).Item(0)
            ' Drops the leading letter; Mid starts at character 2 and stops at the end of the
            ' string. Example: "B000041" gives "000041".
            Dim rptNumMax As String = Mid(var, 2, var.Length)
            ' "000041" becomes 41, plus 1 is 42, stored back as the string "42", which is also the
            ' accession number written on the next line.
            var = CDbl(rptNumMax) + 1
            txtAccessionNo.Text = var
            ' 42 formats as "000042", so the code returned is "B000042". Numbers past 999999 keep
            ' all their digits, because the format only sets a minimum width.
            rptNumMax = Format(CInt(var), "000000")
            var = "B" + rptNumMax
        End If
        da.Dispose()
        ds.Dispose()
        cmdSel.Dispose()
        Return var
    End Function
    ''' <summary>
    ''' Saves the fields as an insert or an update, depending on flagInsert. On success it puts the
    ''' buttons back into view mode and reports the result in lblMsg; on any exception it shows the
    ''' message and leaves the buttons as they were, so Submit is still enabled for a retry.
    ''' </summary>
    Private Sub Submit()
        Try
            ' Branch stays locked while the save runs. It is enabled again when Submit
            ' finishes, whether or not the save succeeded.
            cboBranch.Enabled = False
            Dim paramValues() As String = Nothing
            ' Blank Qty and Cost fall back to 1 and 0.00 before saving, and the defaults are also
            ' written back into the boxes.
            If txtQty.Text = "" Then
                txtQty.Text = "1"
            End If
            If txtCost.Text = "" Then
                txtCost.Text = "0.00"
            End If
            If flagInsert = True Then
                ' Not binds looser than =, so this reads as Not (CountExists(...) = False) and is
                ' true when a row with this BookId already exists.
                If Not CountExists("select count(BookId) from tblBookMaster where  BookId = ? ", Me.txtId.Text) = False Then
                    MsgBox("BookNo already exists.")
                    ' Exit Sub inside Try still runs the Finally block, so Branch is enabled again
                    ' after the duplicate message.
                    Exit Sub
                End If
                If Not CountExists("select count(AccessionNo) from tblBookMaster where  AccessionNo= ? ", Me.txtAccessionNo.Text) = False Then
                    MsgBox("AccessionNo already exists.")
                    Exit Sub
                End If
                ' Twenty-nine placeholders, filled by position: the array on the next line must
                ' list its values in exactly this column order.
                strQuery = "insert into tblBookMaster(UserIdNew,BookId,AccessionNo,Branch,Type,Tittle,Author1,Author2,Author3,Society,Editor,Translator,Publisher,PbPlace,ISBN,Edition,Pages,Volume,AlmirahNo,PhyDescription,Source,BillNo,CallNo,Class,Subject,Medium,Cost,Qty,Status) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)"
                paramValues = New String() {UserId, Me.txtId.Text, Me.txtAccessionNo.Text, Me.cboBranch.Text, Me.cboType.Text, Me.cboTittle.Text, Me.cboAuthor1.Text, Me.cboAuthor2.Text, Me.cboAuthor3.Text, Me.cboSociety.Text, Me.cboEditor.Text, Me.cboTranslator.Text, Me.cboPublisher.Text, Me.cboPbPlace.Text, Me.txtISBN.Text, Me.txtEdition.Text, Me.txtPages.Text, Me.txtVolume.Text, Me.txtAlmirahNo.Text, Me.txtPhyDescription.Text, Me.cboSource.Text, Me.txtBillNoDate.Text, Me.txtCallNo.Text, Me.cboClass.Text, Me.cboSubject.Text, Me.cboMedium.Text, Me.txtCost.Text, Me.txtQty.Text, Me.cboStatus.Text}
            ElseIf flagInsert = False Then
                strQuery = "update tblBookMaster set  UserIdUpdate=?,AccessionNo=?,Branch=?,Type=?,Tittle=?,Author1=?,Author2=?,Author3=?,Society=?,Editor=?,Translator=?,Publisher=?,PbPlace=?,ISBN=?,Edition=?,Pages=?,Volume=?,AlmirahNo=?,PhyDescription=?,Source=?,BillNo=?,CallNo=?,Class=?,Subject=?,Medium=?,Cost=?,Qty=?,Status=?  where BookId=?  "
                ' BookId comes last because it fills the WHERE placeholder after the 28 SET
                ' values. UserIdUpdate is written here, and UserIdNew is set only on insert.
                paramValues = New String() {UserId, Me.txtAccessionNo.Text, Me.cboBranch.Text, Me.cboType.Text, Me.cboTittle.Text, Me.cboAuthor1.Text, Me.cboAuthor2.Text, Me.cboAuthor3.Text, Me.cboSociety.Text, Me.cboEditor.Text, Me.cboTranslator.Text, Me.cboPublisher.Text, Me.cboPbPlace.Text, Me.txtISBN.Text, Me.txtEdition.Text, Me.txtPages.Text, Me.txtVolume.Text, Me.txtAlmirahNo.Text, Me.txtPhyDescription.Text, Me.cboSource.Text, Me.txtBillNoDate.Text, Me.txtCallNo.Text, Me.cboClass.Text, Me.cboSubject.Text, Me.cboMedium.Text, Me.txtCost.Text, Me.txtQty.Text, Me.cboStatus.Text, Me.txtId.Text}
            End If
            If (conSoft.State = ConnectionState.Closed) Then conSoft.Open()
            dbSqlCommand = New OleDbCommand
            dbSqlCommand.Connection = conSoft
            dbSqlCommand.CommandText = strQuery
            dbSqlCommand.CommandType = CommandType.Text
            If paramValues IsNot Nothing Then
                For Each paramValue As String In paramValues
                    ' OleDb ignores the "?" name and binds by order of addition. A Nothing value
                    ' is sent as an empty string, so every value goes in as text.
                    dbSqlCommand.Parameters.AddWithValue("?", If(paramValue, ""))
                Next
            End If
            dbSqlCommand.ExecuteNonQuery()
            ' Back to view mode: New, Update, Delete, Exit and Grid come back, Submit is locked,
            ' and the grid panel is hidden.
            cmdNew.Enabled = True
            cmdUpdate.Enabled = True
            cmdDelete.Enabled = True
            cmdExit.Enabled = True
            cmdGrid.Enabled = True
            cmdSubmit.Enabled = False
            gridView.Visible = False
            cmdClose.Visible = False
            cboBranch.Enabled = True
            If flagInsert = True Then
                lblMsg.Text = "Save Successfully."
                cmdNew.Focus()
            Else
                lblMsg.Text = "Update Successfully."
                cmdUpdate.Focus()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            cboBranch.Enabled = True
        End Try

    End Sub


    ''' <summary>
    ''' Loads the record under the grid's current row into the fields and switches to update mode.
    ''' It does nothing when the grid has no visible rows.
    ''' </summary>
    Private Sub GridClick()
        If gridView.VisibleRowCount > 0 Then
            Dim RowIndex As Integer = gridView.CurrentRowIndex
            rowcounter = RowIndex
            strQuery = "select * from tblBookMaster where AccessionNo =? "
            ' Column 1 is AccessionNo in the column order fillgrid selects (column 0 is EntryBy),
            ' so that query and this index must change together. Convert.ToString turns a DBNull
            ' cell into an empty string.
            Call loadindividual(strQuery, Convert.ToString(gridView.Item(RowIndex, 1)))
            flagInsert = False
        End If
    End Sub

    ''' <summary>
    ''' Fills the grid with every book, ordered by AccessionNo, and sizes its columns. Errors are
    ''' shown in a message box, not thrown.
    ''' </summary>
    Private Sub fillgrid()
        Try
            Dim cW() As Integer
            strQuery = "select UserIdNew as [EntryBy],AccessionNo,Branch,Type,Tittle,Author1,Author2,Author3,Society,Editor,Translator,Publisher,PbPlace,ISBN,Edition,Pages,Volume,PhyDescription,Source,BillNo,CallNo,Class,Subject,Medium,Cost,Qty,Status from tblBookMaster order by AccessionNo"

            mytable = getSQLResult(strQuery, False)
            gridView.DataSource = mytable

            ' ReDim cW(26) makes 27 slots, one for each of the 27 columns in the select list, in
            ' the same order.
            ReDim cW(26)
            cW(0) = 100
            cW(1) = 100
            cW(2) = 100
            cW(3) = 100
            ' Index 4 is the Tittle column, given twice the width of the others.
            cW(4) = 200
            cW(5) = 100
            cW(6) = 100
            cW(7) = 100
            cW(8) = 100
            cW(9) = 100
            cW(10) = 100
            cW(11) = 100
            cW(12) = 100
            cW(13) = 100
            cW(14) = 100
            cW(15) = 100
            cW(16) = 100
            cW(17) = 100
            cW(18) = 100
            cW(19) = 100
            cW(20) = 100
            cW(21) = 100
            cW(22) = 100
            cW(23) = 100
            cW(24) = 100
            cW(25) = 100
            cW(26) = 100

            SetGridColWidth(mytable, gridView, cW, "Ralridex")
            gridView.ReadOnly = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Asks for confirmation, deletes the row with the BookId in txtId, then refreshes the fields
    ''' and the grid.
    ''' </summary>
    Private Sub delete()
        Try
            Dim ans As DialogResult
            ans = MessageBox.Show("Do you want to delete the record ?", "Soft", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If ans = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If
            strQuery = "Delete * from tblBookMaster where BookId=?  "
            ExecuteParameterized(strQuery, New String() {txtId.Text})
            ' After the delete the form shows the highest remaining BookId; if the table is now
            ' empty the lookup finds nothing and the fields are cleared.
            MaxCode()
            loadindividual("select * from tblBookMaster where BookId=?", Me.txtId.Text)
            lblMsg.Text = "Delete successfully."
            cmdDelete.Focus()
            fillgrid()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs a COUNT query with one positional parameter and reports whether the count is above
    ''' zero. A null or DBNull result counts as false, and a Nothing value is sent as an empty
    ''' string.
    ''' </summary>
    Private Function CountExists(ByVal sql As String, ByVal value As String) As Boolean
        If (conSoft.State = ConnectionState.Closed) Then conSoft.Open()
        Using cmd As New OleDbCommand(sql, conSoft)
            cmd.Parameters.AddWithValue("?", If(value, ""))
            Dim result As Object = cmd.ExecuteScalar()
            Return result IsNot Nothing AndAlso Not IsDBNull(result) AndAlso CInt(result) > 0
        End Using
    End Function

    ''' <summary>
    ''' Runs a non-query whose ? placeholders are filled by position from paramValues, opening
    ''' conSoft first if it is closed. The connection is left open afterwards.
    ''' </summary>
    Private Sub ExecuteParameterized(ByVal sql As String, ByVal paramValues() As String)
        If (conSoft.State = ConnectionState.Closed) Then conSoft.Open()
        Using cmd As New OleDbCommand(sql, conSoft)
            For Each paramValue As String In paramValues
                cmd.Parameters.AddWithValue("?", If(paramValue, ""))
            Next
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>
    ''' Form for a query with no parameters.
    ''' </summary>
    Private Sub loadindividual(ByVal strsql As String)
        loadindividual(New OleDbCommand(strsql, conSoft))
    End Sub

    ''' <summary>
    ''' Form for a query with exactly one positional parameter; a Nothing value is sent as an empty
    ''' string.
    ''' </summary>
    Private Sub loadindividual(ByVal strsql As String, ByVal value As String)
        Dim cmd As New OleDbCommand(strsql, conSoft)
        cmd.Parameters.AddWithValue("?", If(value, ""))
        loadindividual(cmd)
    End Sub

    ''' <summary>
    ''' Copies the first row returned by cmd into all the entry fields, or clears them through
    ''' ClearText when there is no row. Any failure shows the error text instead of throwing.
    ''' </summary>
    Private Sub loadindividual(ByVal cmd As OleDbCommand)
        Try
            Dim dr As DataRow, da As OleDbDataAdapter
            Dim ds As New DataSet
            ds.Clear()
            da = New OleDbDataAdapter(cmd)
            da.Fill(ds, "tblBookMaster")
            ' Only row 0 is used; further matches are ignored.
            If ds.Tables("tblBookMaster").Rows.Count() > 0 Then
                dr = ds.Tables("tblBookMaster").Rows(0)
                ' ToString turns DBNull columns into empty strings, so null fields show as blank
                ' boxes.
                Me.txtId.Text = dr("BookId").ToString()
                Me.txtAccessionNo.Text = dr("AccessionNo").ToString()
                Me.cboBranch.Text = dr("Branch").ToString()
                Me.cboType.Text = dr("Type").ToString()
                Me.cboTittle.Text = dr("Tittle").ToString()
                Me.cboAuthor1.Text = dr("Author1").ToString()
                Me.cboAuthor2.Text = dr("Author2").ToString()
                Me.cboAuthor3.Text = dr("Author3").ToString()
                Me.cboSociety.Text = dr("Society").ToString()
                Me.cboEditor.Text = dr("Editor").ToString()
                Me.cboTranslator.Text = dr("Translator").ToString()
                Me.cboPublisher.Text = dr("Publisher").ToString()
                Me.cboPbPlace.Text = dr("PbPlace").ToString()
                Me.txtISBN.Text = dr("ISBN").ToString()
                Me.txtEdition.Text = dr("Edition").ToString()
                Me.txtPages.Text = dr("Pages").ToString()
                Me.txtVolume.Text = dr("Volume").ToString()
                Me.txtAlmirahNo.Text = dr("AlmirahNo").ToString()
                Me.txtPhyDescription.Text = dr("PhyDescription").ToString()
                Me.cboSource.Text = dr("Source").ToString()
                Me.txtBillNoDate.Text = dr("BillNo").ToString()
                Me.txtCallNo.Text = dr("CallNo").ToString()
                Me.cboClass.Text = dr("Class").ToString()
                Me.cboSubject.Text = dr("Subject").ToString()
                Me.cboMedium.Text = dr("Medium").ToString()
                Me.txtCost.Text = dr("Cost").ToString()
                Me.txtQty.Text = dr("Qty").ToString()
                Me.cboStatus.Text = dr("Status").ToString()

                da.Dispose()
                ds.Dispose()
            Else
                Call ClearText()
            End If
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Blanks the descriptive fields only. txtId and txtAccessionNo are left untouched, so callers
    ''' set those themselves, as CmdNew does through AutoCode.
    ''' </summary>
    Private Sub ClearText()
        Try
            Me.cboBranch.Text = ""
            Me.cboType.Text = ""
            Me.cboTittle.Text = ""
            Me.cboAuthor1.Text = ""
            Me.cboAuthor2.Text = ""
            Me.cboAuthor3.Text = ""
            Me.cboSociety.Text = ""
            Me.cboEditor.Text = ""
            Me.cboTranslator.Text = ""
            Me.cboPublisher.Text = ""
            Me.cboPbPlace.Text = ""
            Me.txtISBN.Text = ""
            Me.txtEdition.Text = ""
            Me.txtPages.Text = ""
            Me.txtVolume.Text = ""
            Me.txtAlmirahNo.Text = ""
            Me.txtPhyDescription.Text = ""
            Me.cboSource.Text = ""
            Me.txtBillNoDate.Text = ""
            Me.txtCallNo.Text = ""
            Me.cboClass.Text = ""
            Me.cboSubject.Text = ""
            Me.cboMedium.Text = ""
            Me.txtCost.Text = ""
            Me.txtQty.Text = ""


        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Switches to insert mode: locks the navigation buttons, clears the fields, generates fresh
    ''' codes and sets flagInsert, so the next Submit inserts.
    ''' </summary>
    Private Sub CmdNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNew.Click
        cmdNew.Enabled = False
        cmdUpdate.Enabled = False
        cmdDelete.Enabled = False
        cmdGrid.Enabled = False
        cmdSubmit.Enabled = True
        Call ClearText()
        txtId.Text = AutoCode()
        txtAccessionNo.Text = AutoCode()
        flagInsert = True
        ' Focusing Branch fires its GotFocus handler, which reloads and opens its list, so entry
        ' starts there.
        cboBranch.Focus()
    End Sub
    Private Sub CmdSubmit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSubmit.Click
        Submit()
    End Sub
    Private Sub CmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
        Me.Dispose()
    End Sub
    Private Sub CmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        ' Blocks deletion while the accession number appears in tblBookCirculation or
        ' tblBookReservation. Or does not short-circuit, so both counts always run.
        If CountExists("select count(AccessionNo) from tblBookCirculation where  AccessionNo = ? ", Me.txtAccessionNo.Text) Or CountExists("select count(AccessionNo) from tblBookReservation where  AccessionNo = ? ", txtAccessionNo.Text) Then
            MsgBox("Sorry! This is used book.")
        Else

            delete()
        End If
    End Sub
    ''' <summary>
    ''' Switches to update mode for the record already in the fields; Submit then updates the row
    ''' matching txtId.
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
    ''' <summary>
    ''' Shows the grid panel and fills it. Setting CancelButton makes Esc press cmdClose, which
    ''' hides the panel again.
    ''' </summary>
    Private Sub cmdGrid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrid.Click
        gridView.Visible = True
        cmdClose.Visible = True
        cmdPrint.Visible = True
        GroupBox2.Visible = True
        Me.CancelButton = cmdClose
        lblMsg.Text = ""
        Call fillgrid()
        gridView.Focus()
    End Sub
    ''' <summary>
    ''' Click and CurrentCellChanged both call GridClick, so moving through the grid with the
    ''' keyboard also loads each row into the fields.
    ''' </summary>
    Private Sub gridView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gridView.Click
        GridClick()
    End Sub
    Private Sub gridView_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles gridView.CurrentCellChanged
        GridClick()
    End Sub
    ''' <summary>
    ''' Hides the grid panel. The fields keep whatever record was last selected.
    ''' </summary>
    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        gridView.Visible = False
        cmdPrint.Visible = False
        cmdClose.Visible = False
        GroupBox2.Visible = False
    End Sub
    ''' <summary>
    ''' Leaves insert or update mode when Submit is pending, restoring the buttons. The field
    ''' contents and flagInsert are left as they are.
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
    ''' Key code 13 is Enter. Each KeyDown handler below uses 13 to move forward; 38 (Up) or 37
    ''' (Left) moves back.
    ''' </summary>
    Private Sub txtAccessionNo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAccessionNo.KeyDown
        If e.KeyCode = 13 Then
            Me.cboBranch.Focus()
        End If
    End Sub
    Private Sub cboBranch_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboBranch.GotFocus
        ' Reloads the list on every focus from tblAccountMaster rows in the 'Book Branch' group,
        ' so names added since the last focus appear. The other lookup combos below follow the
        ' same pattern, each with its own group.
        FillCombo(cboBranch, conSoft, "select Name from tblAccountMaster Where  Groupp='Book Branch'  order by Name ", "Name", "")
        cboBranch.DroppedDown = True
    End Sub
    Private Sub cboAuthor1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboAuthor1.GotFocus
        FillCombo(cboAuthor1, conSoft, "select Name from tblAccountMaster Where  Groupp='Author'  order by Name ", "Name", "")
        cboAuthor1.DroppedDown = True
    End Sub
    Private Sub cboAuthor2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboAuthor2.GotFocus
        FillCombo(cboAuthor2, conSoft, "select Name from tblAccountMaster Where  Groupp='Author'  order by Name ", "Name", "")
        cboAuthor2.DroppedDown = True
    End Sub
    Private Sub cboAuthor3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboAuthor3.GotFocus
        FillCombo(cboAuthor3, conSoft, "select Name from tblAccountMaster Where  Groupp='Author'  order by Name ", "Name", "")
        cboAuthor3.DroppedDown = True
    End Sub
    Private Sub cboSociety_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSociety.GotFocus
        FillCombo(cboSociety, conSoft, "select Name from tblAccountMaster Where  Groupp='Society'  order by Name ", "Name", "")
        cboSociety.DroppedDown = True
    End Sub
    Private Sub cboEditor_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboEditor.GotFocus
        FillCombo(cboEditor, conSoft, "select Name from tblAccountMaster Where  Groupp='Editor'  order by Name ", "Name", "")
        cboEditor.DroppedDown = True
    End Sub
    Private Sub cboTranslator_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTranslator.GotFocus
        FillCombo(cboTranslator, conSoft, "select Name from tblAccountMaster Where  Groupp='Translator'  order by Name ", "Name", "")
        cboTranslator.DroppedDown = True
    End Sub
    Private Sub cboPublisher_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboPublisher.GotFocus
        FillCombo(cboPublisher, conSoft, "select Name from tblAccountMaster Where  Groupp='Publisher'  order by Name ", "Name", "")
        cboPublisher.DroppedDown = True
    End Sub
    Private Sub cboPbPlace_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboPbPlace.GotFocus
        FillCombo(cboPbPlace, conSoft, "select Name from tblAccountMaster Where  Groupp='Place of Publication'  order by Name ", "Name", "")
        cboPbPlace.DroppedDown = True
    End Sub
    Private Sub cboSource_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSource.GotFocus
        FillCombo(cboSource, conSoft, "select Name from tblAccountMaster Where  Groupp='Source'  order by Name ", "Name", "")
        cboSource.DroppedDown = True
    End Sub
    Private Sub cboClass_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboClass.GotFocus
        FillCombo(cboClass, conSoft, "select Name from tblAccountMaster Where  Groupp='Class'  order by Name ", "Name", "")
        cboClass.DroppedDown = True
    End Sub
    Private Sub cboSubject_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSubject.GotFocus
        FillCombo(cboSubject, conSoft, "select Name from tblAccountMaster Where  Groupp='Subject'  order by Name ", "Name", "")
        cboSubject.DroppedDown = True
    End Sub


    ''' <summary>
    ''' Branch is the first field in the chain; Enter moves to Type.
    ''' </summary>
    Private Sub cboBranch_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboBranch.KeyDown
        If e.KeyCode = 13 Then
            Me.cboType.Focus()
        ElseIf e.KeyCode = 37 Then
        End If
    End Sub
    ''' <summary>
    ''' Type only drops down its list. Nothing is loaded here, so it shows whatever items the
    ''' control already holds.
    ''' </summary>
    Private Sub cboType_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboType.GotFocus
        Me.cboType.DroppedDown = True
    End Sub
    ''' <summary>
    ''' Combo boxes step back on Left (37) instead of Up, since Up moves through the list items.
    ''' </summary>
    Private Sub cboType_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboType.KeyDown
        If e.KeyCode = 13 Then
            Me.cboTittle.Focus()
        ElseIf e.KeyCode = 37 Then
            Me.cboBranch.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Has no Handles clause, so it runs only if something calls it directly. Title entry goes
    ''' through cboTittle_KeyDown.
    ''' </summary>
    Private Sub txtTittle_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = 13 Then
            Me.cboAuthor1.Focus()
        ElseIf e.KeyCode = 38 Then
            Me.cboType.Focus()
        End If
    End Sub
    Private Sub cboAuthor1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboAuthor1.KeyDown
        If e.KeyCode = 13 Then
            Me.cboAuthor2.Focus()
        ElseIf e.KeyCode = 37 Then
            Me.cboTittle.Focus()
        End If
    End Sub
    Private Sub cboAuthor2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboAuthor2.KeyDown
        If e.KeyCode = 13 Then
            Me.cboAuthor3.Focus()
        ElseIf e.KeyCode = 37 Then
            Me.cboAuthor1.Focus()
        End If
    End Sub
    Private Sub cboAuthor3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboAuthor3.KeyDown
        If e.KeyCode = 13 Then
            Me.cboSociety.Focus()
        ElseIf e.KeyCode = 37 Then
            Me.cboAuthor2.Focus()
        End If
    End Sub
    Private Sub cboSociety_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboSociety.KeyDown
        If e.KeyCode = 13 Then
            Me.cboEditor.Focus()
        ElseIf e.KeyCode = 37 Then
            Me.cboAuthor3.Focus()
        End If
    End Sub
    Private Sub cboEditor_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboEditor.KeyDown
        If e.KeyCode = 13 Then
            Me.cboTranslator.Focus()
        ElseIf e.KeyCode = 37 Then
            Me.cboSociety.Focus()
        End If
    End Sub
    Private Sub cboTranslator_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboTranslator.KeyDown
        If e.KeyCode = 13 Then
            Me.cboPublisher.Focus()
        ElseIf e.KeyCode = 37 Then
            Me.cboEditor.Focus()
        End If
    End Sub
    Private Sub cboPublisher_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboPublisher.KeyDown
        If e.KeyCode = 13 Then
            Me.cboPbPlace.Focus()
        ElseIf e.KeyCode = 37 Then
            Me.cboTranslator.Focus()
        End If
    End Sub
    Private Sub cboPbPlace_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboPbPlace.KeyDown
        If e.KeyCode = 13 Then
            Me.txtISBN.Focus()
        ElseIf e.KeyCode = 37 Then
            Me.cboPublisher.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Text boxes step back on Up (38).
    ''' </summary>
    Private Sub txtISBN_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtISBN.KeyDown
        If e.KeyCode = 13 Then
            Me.txtEdition.Focus()
        ElseIf e.KeyCode = 38 Then
            Me.cboPbPlace.Focus()
        End If
    End Sub
    Private Sub txtEdition_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtEdition.KeyDown
        If e.KeyCode = 13 Then
            Me.txtPages.Focus()
        ElseIf e.KeyCode = 38 Then
            Me.txtISBN.Focus()
        End If
    End Sub
    Private Sub txtPages_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPages.KeyDown
        If e.KeyCode = 13 Then
            Me.txtVolume.Focus()
        ElseIf e.KeyCode = 38 Then
            Me.txtEdition.Focus()
        End If
    End Sub
    Private Sub txtVolume_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtVolume.KeyDown
        If e.KeyCode = 13 Then
            Me.txtAlmirahNo.Focus()
        ElseIf e.KeyCode = 38 Then
            Me.txtPages.Focus()
        End If
    End Sub
    Private Sub txtPhyDescription_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPhyDescription.KeyDown
        If e.KeyCode = 13 Then
            Me.cboSource.Focus()
        ElseIf e.KeyCode = 38 Then
            Me.txtAlmirahNo.Focus()
        End If
    End Sub
    Private Sub cboSource_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboSource.KeyDown
        If e.KeyCode = 13 Then
            Me.txtBillNoDate.Focus()
        ElseIf e.KeyCode = 37 Then
            Me.txtPhyDescription.Focus()
        End If
    End Sub
    Private Sub txtBillNoDate_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtBillNoDate.KeyDown
        If e.KeyCode = 13 Then
            Me.txtQty.Focus()
        ElseIf e.KeyCode = 38 Then
            Me.cboSource.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Flags any key that is neither a top-row digit, a keypad digit nor Backspace; txtQty_KeyPress
    ''' then drops the character. Example: "a" sets the flag and is discarded, "7" or NumPad7 is
    ''' kept.
    ''' </summary>
    Private Sub txtQty_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtQty.KeyDown
        nonNumberEntered = False
        If e.KeyCode < System.Windows.Forms.Keys.D0 OrElse e.KeyCode > System.Windows.Forms.Keys.D9 Then
            If e.KeyCode < System.Windows.Forms.Keys.NumPad0 OrElse e.KeyCode > System.Windows.Forms.Keys.NumPad9 Then
                If e.KeyCode <> System.Windows.Forms.Keys.Back Then
                    nonNumberEntered = True
                End If
            End If
        End If
        ' Enter moves on to Cost; Up goes back to Bill No.
        If e.KeyCode = 13 Then
            Me.txtCost.Focus()
        ElseIf e.KeyCode = 38 Then
            Me.txtBillNoDate.Focus()
        End If
    End Sub
    Private Sub txtCost_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCost.KeyDown
        ' Same rule as Qty, except the keypad Decimal key and the main-keyboard period are also
        ' let through.
        nonNumberEntered = False
        If e.KeyCode < System.Windows.Forms.Keys.D0 OrElse e.KeyCode > System.Windows.Forms.Keys.D9 Then
            If e.KeyCode < System.Windows.Forms.Keys.NumPad0 OrElse e.KeyCode > System.Windows.Forms.Keys.NumPad9 Then
                If e.KeyCode <> System.Windows.Forms.Keys.Back Then
                    If e.KeyCode <> System.Windows.Forms.Keys.Decimal AndAlso e.KeyCode <> System.Windows.Forms.Keys.OemPeriod Then
                        nonNumberEntered = True
                    End If
                End If
            End If
        End If
        ' Enter moves on to Call No; Up goes back to Qty.
        If e.KeyCode = 13 Then
            Me.txtCallNo.Focus()
        ElseIf e.KeyCode = 38 Then
            Me.txtQty.Focus()
        End If
    End Sub
    Private Sub txtCallNo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCallNo.KeyDown
        If e.KeyCode = 13 Then
            Me.cboClass.Focus()
        ElseIf e.KeyCode = 38 Then
            Me.txtCost.Focus()
        End If
    End Sub
    Private Sub cboClass_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboClass.KeyDown
        If e.KeyCode = 13 Then
            Me.cboSubject.Focus()
        ElseIf e.KeyCode = 37 Then
            Me.txtCallNo.Focus()
        End If
    End Sub
    Private Sub cboSubject_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboSubject.KeyDown
        If e.KeyCode = 13 Then
            Me.cboMedium.Focus()
        ElseIf e.KeyCode = 37 Then
            Me.cboClass.Focus()
        End If
    End Sub
    Private Sub cboMedium_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboMedium.GotFocus
        Me.cboMedium.DroppedDown = True
    End Sub
    ''' <summary>
    ''' Enter on the last field in the chain submits directly, but only while the form is in insert
    ''' or update mode.
    ''' </summary>
    Private Sub cboMedium_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboMedium.KeyDown
        If e.KeyCode = 13 Then
            If cmdSubmit.Enabled Then Call CmdSubmit_Click(Me, e)
        ElseIf e.KeyCode = 37 Then
            Me.cboSubject.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Only opens the list, without loading items. Status has no KeyDown handler, so it is not part
    ''' of the Enter chain.
    ''' </summary>
    Private Sub cboStatus_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboStatus.GotFocus
        Me.cboStatus.DroppedDown = True
    End Sub

    ''' <summary>
    ''' KeyPress comes after KeyDown for the same key, so the flag set there decides whether the
    ''' character is accepted.
    ''' </summary>
    Private Sub txtCost_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCost.KeyPress
        If nonNumberEntered = True Then
            ' Stop the character from being entered into the control.
            e.Handled = True
        End If
    End Sub

    Private Sub txtQty_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtQty.KeyPress
        If nonNumberEntered = True Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Almirah No sits between Volume and Physical Description in the Enter chain.
    ''' </summary>
    Private Sub txtAlmirahNo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAlmirahNo.KeyDown
        If e.KeyCode = 13 Then
            Me.txtPhyDescription.Focus()
        ElseIf e.KeyCode = 38 Then
            Me.txtVolume.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Fills the title list from the 'Book Tittle' group on every focus, the same way as the other
    ''' lookup combos.
    ''' </summary>
    Private Sub cboTittle_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTittle.GotFocus
        FillCombo(cboTittle, conSoft, "select Name from tblAccountMaster Where  Groupp='Book Tittle'  order by Name ", "Name", "")
        cboTittle.DroppedDown = True
    End Sub
    Private Sub cboTittle_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboTittle.KeyDown
        If e.KeyCode = 13 Then
            Me.cboAuthor1.Focus()
        ElseIf e.KeyCode = 37 Then
            Me.cboType.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Lists every BookId with the newest first, reloaded on each focus.
    ''' </summary>
    Private Sub cboUpdate_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboUpdate.GotFocus
        FillCombo(cboUpdate, conSoft, "select BookId from tblBookMaster order by BookId desc", "BookId", "")
        cboUpdate.DroppedDown = True
    End Sub

    ''' <summary>
    ''' Loads the chosen book into the fields. flagInsert is not changed here, so the mode stays
    ''' whatever it was.
    ''' </summary>
    Private Sub cboUpdate_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboUpdate.SelectedIndexChanged
        loadindividual("Select * from tblBookMaster where BookId=?", cboUpdate.Text)
    End Sub
    ''' <summary>
    ''' Generates new codes and inserts the current field values at once through
    ''' ExecuteParameterized, without Submit's duplicate checks, Qty/Cost defaults or button
    ''' changes. An exception here is not caught.
    ''' </summary>
    Private Sub cmdAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAdd.Click
        txtId.Text = AutoCode()
        txtAccessionNo.Text = AutoCode()
        strQuery = "insert into tblBookMaster(UserIdNew,BookId,AccessionNo,Branch,Type,Tittle,Author1,Author2,Author3,Society,Editor,Translator,Publisher,PbPlace,ISBN,Edition,Pages,Volume,AlmirahNo,PhyDescription,Source,BillNo,CallNo,Class,Subject,Medium,Cost,Qty,Status) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)"
        ExecuteParameterized(strQuery, New String() {UserId, Me.txtId.Text, Me.txtAccessionNo.Text, Me.cboBranch.Text, Me.cboType.Text, Me.cboTittle.Text, Me.cboAuthor1.Text, Me.cboAuthor2.Text, Me.cboAuthor3.Text, Me.cboSociety.Text, Me.cboEditor.Text, Me.cboTranslator.Text, Me.cboPublisher.Text, Me.cboPbPlace.Text, Me.txtISBN.Text, Me.txtEdition.Text, Me.txtPages.Text, Me.txtVolume.Text, Me.txtAlmirahNo.Text, Me.txtPhyDescription.Text, Me.cboSource.Text, Me.txtBillNoDate.Text, Me.txtCallNo.Text, Me.cboClass.Text, Me.cboSubject.Text, Me.cboMedium.Text, Me.txtCost.Text, Me.txtQty.Text, Me.cboStatus.Text})
    End Sub
End Class
