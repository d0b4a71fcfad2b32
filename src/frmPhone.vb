''' <summary>
''' Keeps a phone-book table, tblPhoneMaster, on one form. Each record holds a generated PhoneId, a
''' name, an address, six phone fields and a remark. loadindividual copies a record into the text
''' boxes and sets the shared Id. Update, Delete and Submit then act on that Id, and flagInsert
''' tells Submit whether to build an INSERT or an UPDATE. New and Update disable the other buttons
''' and enable Submit; a successful save or cancel turns them back. Records are picked from a
''' read-only grid or the name combo, and every query is built as text, with quotes doubled by
''' SqlText.
''' </summary>
Public Class frmPhone
    Dim rowcounter As Integer
    Dim var As String
    Dim dbSqlCommand As OleDb.OleDbCommand
    ''' <summary>
    ''' Set True by New and False by Update, cancel, load and grid or combo picks. Submit reads it
    ''' to choose between INSERT and UPDATE.
    ''' </summary>
    Dim flagInsert As Boolean = False
    Dim FullPaid As String
    Dim DuplicateValue As Decimal
    ''' <summary>
    ''' Id is the PhoneId of the record on screen, or the code AutoCode made for a New record.
    ''' Submit's UPDATE and delete's DELETE both match on it.
    ''' </summary>
    Dim Id, GroupId As String

    Private Sub frmPhone_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The query has no ORDER BY, so the first record shown is the first row the database
        ' returns.
        loadindividual("select * from tblPhoneMaster ")
        cmdSubmit.Enabled = False
        flagInsert = False
        gridView.Visible = False
        cmdClose.Visible = False
        cmdPrint.Visible = False
        GroupBox2.Visible = False
        lblMsg.Text = ""
    End Sub

    ''' <summary>
    ''' Builds the next key from the current maximum PhoneId. It assumes keys are "P" plus seven
    ''' digits. An empty table yields P0000001.
    ''' </summary>
    Private Function AutoCode() As String
        Dim SQLstring As String

        strQuery = "Select max(PhoneId) from tblPhoneMaster "
        Dim ds As New DataSet
        Dim ocmd As New OleDb.OleDbCommand(strQuery, conSoft)
        Dim oad As New OleDb.OleDbDataAdapter(ocmd)
        oad.Fill(ds)
        If conSoft.State = ConnectionState.Closed Then conSoft.Open()
        Dim maxCode As String = IIf(IsDBNull(ocmd.ExecuteScalar()), "", ocmd.ExecuteScalar)

        If maxCode = "" Then
            var = "P0000001"
        Else
            var = maxCode

            ' Example: max "P0000041" gives Mid "0000041". Adding 1 converts it to 42, Format pads
            ' it to "0000042", and the result is "P0000042".
            SQLstring = Mid(var, 2, var.Length)
            var = SQLstring + 1
            SQLstring = Format(CInt(var), "0000000")
            var = "P" & SQLstring
        End If


        oad.Dispose()
        ds.Dispose()
        ocmd.Dispose()

        Return var

    End Function

    ''' <summary>
    ''' Doubles each single quote so the value stays inside a quoted SQL literal. For example,
    ''' O'Neil becomes O''Neil.
    ''' </summary>
    Private Function SqlText(ByVal value As String) As String
        Return Replace(value, "'", "''")
    End Function

    Private Sub Submit()
        Try
            ' Uppercasing happens before the duplicate check, so the check and the saved row both
            ' use the uppercased name.
            txtName.Text = StrConv(txtName.Text, vbUpperCase)
            txtAddress.Text = StrConv(txtAddress.Text, vbUpperCase)
            txtRemarks.Text = StrConv(txtRemarks.Text, vbUpperCase)

            If flagInsert = True Then

                Dim isvalueexist As Boolean = False
                ' Only inserts check for a duplicate name. An UPDATE may rename a record to a name
                ' another record already has.
                isvalueexist = isidexist("select count(Name) from tblPhoneMaster where  Name = '" & SqlText(txtName.Text) & "' ")

                If isvalueexist = True Then
                    MsgBox("Name is already exists.")
                    txtName.Focus()
                    Exit Sub
                End If

                strQuery = "insert into tblPhoneMaster(UserIdNew,PhoneId,Name,Address,Ph1,Ph2,Ph3,Ph4,Ph5,Ph6,Remarks1) " & _
                "values( '" & UserId & "','" & Id & "','" & SqlText(txtName.Text) & "','" & SqlText(txtAddress.Text) & "','" & _
                SqlText(txtPh1.Text) & "','" & SqlText(txtPh2.Text) & "','" & SqlText(txtPh3.Text) & "','" & SqlText(txtPh4.Text) & "','" & SqlText(txtPh5.Text) & "','" & SqlText(txtPh6.Text) & "','" & SqlText(txtRemarks.Text) & "')"

            ElseIf flagInsert = False Then

                strQuery = "update tblPhoneMaster set Name='" & SqlText(txtName.Text) & "' ,Address='" + SqlText(txtAddress.Text) + "',Ph1='" & SqlText(txtPh1.Text) & "',Ph2='" & SqlText(txtPh2.Text) & "'," & _
                "Ph3='" & SqlText(txtPh3.Text) & "',Ph4='" & SqlText(txtPh4.Text) & "',Ph5='" & SqlText(txtPh5.Text) & "',Ph6='" & SqlText(txtPh6.Text) & "',Remarks1='" & SqlText(txtRemarks.Text) & "' where PhoneId='" & Id & "'  "
            Else
                MsgBox("Invalid Update")
            End If
            If conSoft.State = ConnectionState.Closed Then conSoft.Open()
            dbSqlCommand = New OleDb.OleDbCommand
            dbSqlCommand.Connection = conSoft
            dbSqlCommand.CommandText = strQuery
            dbSqlCommand.CommandType = CommandType.Text
            ' If execution throws, the Catch shows the message and skips the button resets below.
            ' The form stays in edit mode, so the user can correct the input and submit again.
            dbSqlCommand.ExecuteNonQuery()
            cmdNew.Enabled = True
            cmdUpdate.Enabled = True
            cmdDelete.Enabled = True
            cmdExit.Enabled = True
            cmdGrid.Enabled = True
            cmdSubmit.Enabled = False
            gridView.Visible = False
            cmdClose.Visible = False
            ' flagInsert is not cleared after an insert. It stays True until Update, a load or a
            ' cancel resets it.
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
    Private Sub GridClick()

        ' Without visible rows there is no current row to read, so nothing is loaded.
        If gridView.VisibleRowCount > 0 Then


            Dim i As Integer

            i = gridView.CurrentRowIndex


            rowcounter = i

            ' Column 0 is PhoneId because fillgrid selects it first. The chosen record is then
            ' reloaded from the table, not read from the grid cells.
            strQuery = "select * from tblPhoneMaster where PhoneId ='" & gridView(i, 0) & "' order by Name"
            loadindividual(strQuery)
            flagInsert = False

        End If

    End Sub
    Private Sub fillgrid()
        Try
            strQuery = "select PhoneId,Name,Address,Ph1,Ph2,Ph3,Ph4,Ph5,Ph6,Remarks1 from tblPhoneMaster order by Name"
            mytable = getSQLResult(strQuery, False)
            gridView.DataSource = mytable
            ' Empty, the list takes no focus: Mono's DataGrid fails entering a grid without rows.
            gridView.Enabled = mytable.Rows.Count > 0
            Dim ColWidth() As Integer

            If mytable.Rows.Count > 0 Then
                ' Ten widths, one for each column in the SELECT, in the same order.
                ColWidth = New Integer() {100, 200, 150, 100, 100, 100, 100, 100, 100, 100}
                SetGridColWidth(mytable, gridView, ColWidth, "Ralridex")
                gridView.ReadOnly() = True

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub delete()

        Try


            ' A No reply leaves the record untouched and keeps the current fields.
            Dim result As DialogResult = MessageBox.Show("Do you want to delete the record ?", "Soft", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If result = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If
            ' Deletes the row whose PhoneId matches the current Id. Afterwards the form shows the
            ' first remaining record by name, or blank fields if none remain.
            strQuery = "Delete * from tblPhoneMaster where PhoneId='" & Id & "'  "
            getSQLResult(strQuery, False)

            lblMsg.Text = "Delete successfully."

            loadindividual("SELECT * FROM tblPhoneMaster order by Name")

            cmdDelete.Focus()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub loadindividual(ByVal strsql As String)
        Try
            Dim ds As New DataSet
            Dim row As DataRow
            ds.Clear()
            Dim da As New OleDb.OleDbDataAdapter(strsql, conSoft)
            da.Fill(ds, "tblPhoneMaster")

            ' An empty result clears Id and every field, so the form shows no record.
            If ds.Tables("tblPhoneMaster").Rows.Count > 0 Then

                ' Only the first row is used. A name lookup that matches several records shows the
                ' first one the database returns.
                row = ds.Tables("tblPhoneMaster").Rows(0)

                Id = row("PhoneId").ToString
                txtName.Text = row("Name").ToString
                txtAddress.Text = row("Address").ToString
                txtPh1.Text = row("Ph1").ToString
                txtPh2.Text = row("Ph2").ToString
                txtPh3.Text = row("Ph3").ToString
                txtPh4.Text = row("Ph4").ToString
                txtPh5.Text = row("Ph5").ToString
                txtPh6.Text = row("Ph6").ToString
                txtRemarks.Text = row("Remarks1").ToString

                da.Dispose()
                ds.Dispose()
            Else
                Id = ""
                txtName.Text = ""
                txtAddress.Text = ""
                txtPh1.Text = ""
                txtPh2.Text = ""
                txtPh3.Text = ""
                txtPh4.Text = ""
                txtPh5.Text = ""
                txtPh6.Text = ""
                txtRemarks.Text = ""
            End If

        Catch
            MsgBox(Err.Description)
        End Try
    End Sub
    Private Sub CmdNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNew.Click
        cmdNew.Enabled = False
        cmdUpdate.Enabled = False
        cmdDelete.Enabled = False
        cmdGrid.Enabled = False
        cmdSubmit.Enabled = True
        ' The key is computed at click time but nothing is written until Submit. Cancelling
        ' therefore leaves the table unchanged.
        Id = AutoCode()
        flagInsert = True


        txtName.Text = ""
        txtAddress.Text = ""
        txtPh1.Text = ""
        txtPh2.Text = ""
        txtPh3.Text = ""
        txtPh4.Text = ""
        txtPh5.Text = ""
        txtPh6.Text = ""
        txtRemarks.Text = ""
        lblMsg.Text = ""

        txtName.Focus()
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

    Private Sub CmdUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdate.Click
        ' Update edits the record already on screen. It keeps the Id set by the last load, so
        ' Submit's UPDATE targets that record.
        flagInsert = False
        cmdNew.Enabled = False
        cmdUpdate.Enabled = False
        cmdDelete.Enabled = False
        cmdGrid.Enabled = False
        cmdSubmit.Enabled = True
        lblMsg.Text = ""
        txtName.Focus()
    End Sub
    Private Sub cmdGrid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrid.Click
        gridView.Visible = True
        cmdClose.Visible = True
        cmdPrint.Visible = True
        GroupBox2.Visible = True
        lblMsg.Text = ""
        ' The combo is disabled while the grid is open. cmdClose enables it again.
        cboUpdate.Enabled = False
        fillgrid()
    End Sub

    Private Sub gridView_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles gridView.Click
        GridClick()
    End Sub

    ''' <summary>
    ''' Both click and cell changes call GridClick, so moving through the grid with the keyboard
    ''' also loads each record.
    ''' </summary>
    Private Sub gridView_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles gridView.CurrentCellChanged
        GridClick()
    End Sub
    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        gridView.Visible = False
        cmdPrint.Visible = False
        cmdClose.Visible = False
        GroupBox2.Visible = False
        txtName.Focus()
        cboUpdate.Enabled = True

    End Sub

    Private Sub txtName_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtName.KeyDown
        If e.KeyCode = Keys.Enter Then

            ' Proper case only changes what is displayed. Submit uppercases the name again before
            ' saving.
            txtName.Text = StrConv(txtName.Text, vbProperCase)
            txtAddress.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Leaves edit mode without saving. A cancelled New shows the first record again, as on load;
    ''' otherwise the fields keep whatever was typed.
    ''' </summary>
    Private Sub cmdOut2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOut2.Click
        If cmdSubmit.Enabled = True Then
            If flagInsert = True Then
                loadindividual("select * from tblPhoneMaster ")
                flagInsert = False
            End If

            cmdNew.Enabled = True
            cmdUpdate.Enabled = True
            cmdDelete.Enabled = True
            cmdGrid.Enabled = True
            cmdSubmit.Enabled = False
        End If
    End Sub
    Private Sub cboUpdate_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboUpdate.GotFocus
        ' Reloads the names from the table each time the combo gets focus, so records saved since
        ' the last visit appear. The list then opens at once.
        FillCombo(cboUpdate, conSoft, "select Name from tblPhoneMaster order by Name ", "Name", "")

        cboUpdate.DroppedDown = True

    End Sub
    Private Sub cboUpdate_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboUpdate.SelectedIndexChanged
        ' Picking a name loads that record and switches the form to update mode. A later Submit
        ' then updates it.
        loadindividual("Select * from tblPhoneMaster where Name='" & SqlText(Me.cboUpdate.Text) & "' ")
        flagInsert = False
    End Sub
    Private Sub txtAddress_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAddress.KeyDown
        If e.KeyCode = Keys.Enter Then

            txtAddress.Text = StrConv(txtAddress.Text, vbProperCase)
            txtPh1.Focus()
        End If
    End Sub

    Private Sub txtPh1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPh1.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtPh2.Focus()
        End If
    End Sub

    Private Sub txtPh2_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPh2.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtPh3.Focus()
        End If
    End Sub
    Private Sub txtPh3_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPh3.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtPh4.Focus()
        End If
    End Sub

    Private Sub txtPh4_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPh4.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtPh5.Focus()
        End If
    End Sub

    Private Sub txtPh5_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPh5.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtPh6.Focus()
        End If
    End Sub

    Private Sub txtPh6_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPh6.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtRemarks.Focus()
        End If
    End Sub

    Private Sub txtRemarks_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtRemarks.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtRemarks.Text = StrConv(txtRemarks.Text, vbProperCase)
            ' Enter in the last field saves only while Submit is enabled, that is, after New or
            ' Update. Otherwise Enter only applies proper case.
            If cmdSubmit.Enabled = True Then CmdSubmit_Click(Me, e)
        End If
    End Sub
End Class
