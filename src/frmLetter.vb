' Windows form for writing, editing, listing and printing letters stored in tblLetter through the
' shared OleDb connection conSoft. New and Update put the form into an editing state by disabling
' the navigation buttons and setting flagInsert. Submit then runs an INSERT or UPDATE and restores
' the buttons, and cmdOut2 cancels the editing state. Records reach the text boxes only through
' loadindividual, which the load event, the grid and the cboUpdate list each call with their own
' SELECT. Queries are built as text with every value passed through SqlText, and the chosen
' language sets both the editor font and the Crystal Reports layout that Print uses.
Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared

Public Class frmLetter
    ''' <summary>
    ''' Row index last picked in the grid, set by GridClick.
    ''' </summary>
    Private rowcounter As Integer
    Dim mytable As DataTable
    ''' <summary>
    ''' Working value for AutoCode, which builds the next letter code here and returns it.
    ''' </summary>
    Dim [var] As String
    Dim FirmId As String
    Dim dbSqlCommand As OleDbCommand
    ''' <summary>
    ''' Selects INSERT (True) or UPDATE (False) in Submit. cmdNew sets it, cmdUpdate clears it, and
    ''' a cancelled New clears it again.
    ''' </summary>
    Dim flagInsert As Boolean = False
    Dim LetterId As String
    Dim reportdaStudent As OleDbDataAdapter
    ''' <summary>
    ''' Doubles each single quote so a value can sit inside a quoted SQL literal, for example O'Neil
    ''' becomes O''Neil. Nothing becomes an empty string.
    ''' </summary>
    Private Function SqlText(ByVal value As String) As String
        If value Is Nothing Then Return ""
        Return value.Replace("'", "''")
    End Function
    Private Sub CmdSubmit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSubmit.Click
        Submit()
    End Sub
    Private Sub DeleteMode()
        Try
            Dim msg As DialogResult
            ' Answering No leaves the record untouched.
            msg = MessageBox.Show("Do you want to delete the record ?", "Soft", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If msg = DialogResult.No Then Exit Sub
            Dim strDateTime1 As String
            ' Assigning Now to a String turns the date and time into text in the current culture's
            ' format.
            strDateTime1 = Now()
            ' Marks the letter as deleted instead of removing the row. fillgrid and the
            ' name-ordered grid show only rows with DeleteMode='N', so a marked letter drops out
            ' of both.
            strQuery = "update tblLetter set DeleteMode='Y',DateTime1='" & SqlText(strDateTime1) & "' where LetterId='" & SqlText(txtLetterId.Text) & "'  "
            dbSqlCommand = New OleDbCommand
            dbSqlCommand.Connection = conSoft
            dbSqlCommand.CommandText = strQuery
            dbSqlCommand.CommandType = CommandType.Text
            dbSqlCommand.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub Submit()
        Try
            ' Capitalises each word of the recipient before saving, for example "ram kumar"
            ' becomes "Ram Kumar".
            txtLetterTo.Text = StrConv(txtLetterTo.Text, VbStrConv.ProperCase)
            Dim returnval As Boolean
            If flagInsert Then
                ' The code shown in txtLetterId came from AutoCode when New was pressed. If
                ' another save has taken that code since then, a fresh code replaces it so the
                ' insert does not reuse an existing LetterId.
                returnval = isidexist("select count(Letterid) from tblLetter where  LetterId = '" + SqlText(txtLetterId.Text) + "' ")
                If returnval = True Then
                    txtLetterId.Text = AutoCode()
                End If
                ' The insert fills UserIdNew, and the update below fills UseridUpdate, so each row
                ' records who created it and who last changed it.
                strQuery = "insert into tblLetter(UserIdNew,Languagee,LetterId,LetterDate,Matter,LetterTo) values( '" & SqlText(UserId) & "','" & SqlText(cboLanguage.Text) & "','" & SqlText(txtLetterId.Text) & "','" & SqlText(dtpDate.Text) & "','" & SqlText(txtMatter.Text) & "','" & SqlText(txtLetterTo.Text) & "')"
            Else
                strQuery = "update tblLetter set UseridUpdate= '" & SqlText(UserId) & "',Languagee='" & SqlText(cboLanguage.Text) & "',LetterTo='" & SqlText(txtLetterTo.Text) & "',LetterDate='" & SqlText(dtpDate.Text) & "',Matter='" & SqlText(txtMatter.Text) & "' where LetterId='" & SqlText(txtLetterId.Text) & "'  "
            End If

            ' The connection may be closed at this point, so it is opened if needed before the
            ' command runs.
            If conSoft.State = ConnectionState.Closed Then conSoft.Open()
            dbSqlCommand = New OleDbCommand
            dbSqlCommand.Connection = conSoft
            dbSqlCommand.CommandText = strQuery
            dbSqlCommand.CommandType = CommandType.Text
            dbSqlCommand.ExecuteNonQuery()
            ' Success restores the browsing buttons and turns Submit off, which ends the editing
            ' state that cmdNew or cmdUpdate started.
            cmdNew.Enabled = True
            cmdUpdate.Enabled = True
            cmdDelete.Enabled = True
            cmdGrid.Enabled = True
            cmdSubmit.Enabled = False
            cmdExit.Enabled = True
            If flagInsert Then
                lblMsg.Text = "Save Successfully."
                cmdNew.Focus()
            Else
                lblMsg.Text = "Update Successfully."
                cmdUpdate.Focus()
            End If
            txtLetterTo.ReadOnly = True
            txtMatter.ReadOnly = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Builds the next letter code by taking the highest existing LetterId, dropping its first
    ''' character and adding one. For example, "L00041" gives "00041", plus 1 gives 42, padded to
    ''' "00042", returned as "L00042". An empty table gives "L00001". The five-digit zero padding
    ''' makes text ordering agree with numeric ordering, which lets max() find the latest code.
    ''' </summary>
    Private Function AutoCode() As String
        strQuery = "Select max(LetterId) from tblLetter "
        Dim mydataset As New DataSet
        Dim objcommand As New OleDbCommand(strQuery, conSoft)
        Dim da As New OleDbDataAdapter(objcommand)
        da.Fill(mydataset)
        If conSoft.State = ConnectionState.Closed Then conSoft.Open()
        ' A table with no rows makes MAX return DBNull, and that becomes "" here.
        Dim strid As String = IIf(IsDBNull(objcommand.ExecuteScalar), "", objcommand.ExecuteScalar)
        If strid = "" Then
            [var] = "L00001"
        Else
            [var] = strid
            Dim newstrid As String = Mid([var], 2, [var].Length)
            ' The string "00041" plus 1 is converted to a number, so the result is 42 and the
            ' leading zeros are lost until Format restores them.
            [var] = newstrid + 1
            newstrid = Format(CInt([var]), "00000")
            [var] = "L" & newstrid
        End If
        da.Dispose()
        mydataset.Dispose()
        objcommand.Dispose()
        Return [var]
    End Function
    ''' <summary>
    ''' Shows the first row returned by strsql in the edit fields. An empty result clears the id,
    ''' recipient and matter, but the language and date keep their previous values.
    ''' </summary>
    Private Sub loadindividual(ByVal strsql As String)
        Try
            Dim ds As New DataSet
            ds.Clear()
            Dim da As New OleDbDataAdapter(strsql, conSoft)
            da.Fill(ds, "tblLetter")
            If ds.Tables("tblLetter").Rows.Count > 0 Then
                Dim dr As DataRow
                dr = ds.Tables("tblLetter").Rows(0)
                txtLetterId.Text = dr("LetterId").ToString()
                cboLanguage.Text = dr("Languagee").ToString()
                txtLetterTo.Text = dr("LetterTo").ToString()
                txtMatter.Text = dr("Matter").ToString()
                ' A null LetterDate leaves the date picker where it was.
                If Not IsDBNull(dr("LetterDate")) Then dtpDate.Value = dr("LetterDate")

                da.Dispose()
                ds.Dispose()
            Else
                txtLetterId.Text = ""
                txtLetterTo.Text = ""
                txtMatter.Text = ""
            End If
        Catch
            MsgBox(Err.Description)
        End Try
    End Sub
    Private Sub CmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
        Me.Dispose()
    End Sub
    Private Sub frmLetter_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The query has no filter, so the form opens on whichever row comes back first.
        loadindividual("Select * from tblLetter")
        ' Sets the matter font to match the language of the record just loaded. This runs before
        ' the combo is filled.
        cboLanguage_LostFocus(Me, e)
        FillCombo(cboLanguage, conSoft, "Select Name from tblType where Category ='1' order by Name", "Name", "")

        lblMsg.Text = ""
        txtLetterTo.ReadOnly = True
        txtMatter.ReadOnly = True
        txtLetterTo.BackColor = Color.White
        txtMatter.BackColor = Color.White
        cmdNew.Focus()
    End Sub
    ''' <summary>
    ''' Starts a new letter. Every button except Submit is disabled until Submit succeeds or cmdOut2
    ''' cancels, and the next code is shown straight away with today's date and English as the
    ''' default.
    ''' </summary>
    Private Sub cmdNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNew.Click
        cmdNew.Enabled = False
        cmdUpdate.Enabled = False
        cmdDelete.Enabled = False
        cmdGrid.Enabled = False
        cmdExit.Enabled = False
        cmdSubmit.Enabled = True
        flagInsert = True
        txtLetterTo.Text = ""
        txtMatter.Text = ""
        lblMsg.Text = ""
        txtLetterId.Text = AutoCode()
        dtpDate.Value = Today
        cboLanguage.Text = "English"
        txtLetterTo.ReadOnly = False
        txtMatter.ReadOnly = False
        cboLanguage.Focus()
    End Sub
    ''' <summary>
    ''' Edits the letter currently shown. Only the recipient and matter become editable, and Submit
    ''' will update the row matching txtLetterId.
    ''' </summary>
    Private Sub cmdUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdate.Click
        cmdNew.Enabled = False
        cmdUpdate.Enabled = False
        cmdDelete.Enabled = False
        cmdGrid.Enabled = False
        cmdExit.Enabled = False
        cmdSubmit.Enabled = True
        flagInsert = False
        lblMsg.Text = ""
        txtLetterTo.ReadOnly = False
        txtMatter.ReadOnly = False
        txtLetterTo.Focus()
    End Sub
    ''' <summary>
    ''' Restores the button states; a cancelled New shows the first letter again, as on load. The
    ''' text boxes keep whatever ReadOnly state they had.
    ''' </summary>
    Private Sub cmdOut2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOut2.Click
        If cmdSubmit.Enabled = True AndAlso flagInsert = True Then
            loadindividual("Select * from tblLetter")
            flagInsert = False
        End If
        cmdNew.Enabled = True
        cmdUpdate.Enabled = True
        cmdDelete.Enabled = True
        cmdGrid.Enabled = True
        cmdSubmit.Enabled = False
        cmdExit.Enabled = True
    End Sub
    Private Sub cmdGrid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrid.Click
        fillgrid()
        gridView.Visible = True
        rdoOrdeyByName.Visible = True
        GroupBox3.Visible = True
        lblMsg.Text = ""
    End Sub
    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        gridView.Visible = False
        rdoOrdeyByName.Visible = False
        GroupBox3.Visible = False
    End Sub
    ''' <summary>
    ''' Binds the grid to undeleted letters in LetterId order. The five widths match the five
    ''' selected columns in order.
    ''' </summary>
    Private Sub fillgrid()
        Try
            strQuery = "select LetterId,Languagee as [Language],Letterdate ,LetterTo,Matter from tblLetter where DeleteMode='N' order By LetterId"
            mytable = getSQLResult(strQuery, False)
            gridView.DataSource = mytable
            If mytable.Rows.Count > 0 Then
                Dim tblColStyle() As Integer = {80, 80, 80, 150, 200}
                SetGridColWidth(mytable, gridView, tblColStyle, "Alex")
                gridView.ReadOnly = True
            End If
        Catch exp As Exception
            MsgBox(exp.Message)
        End Try
    End Sub
    Private Sub GridClick()
        ' Column 0 holds LetterId in both grid queries, so the current row's first cell identifies
        ' which record to load.
        If gridView.VisibleRowCount > 0 Then
            Dim RowNum As Integer = gridView.CurrentRowIndex()
            rowcounter = RowNum
            strQuery = "select * from tblLetter where LetterId ='" + SqlText(Convert.ToString(gridView(RowNum, 0))) + "' "
            loadindividual(strQuery)
        End If
    End Sub
    ''' <summary>
    ''' Removes the row permanently, then shows the first remaining letter by LetterId. The Delete
    ''' button calls DeleteMode, which only marks the row.
    ''' </summary>
    Private Sub Delete()
        Try
            Dim msg As DialogResult
            msg = MessageBox.Show("Do you want to delete the record ?", "Soft", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If msg = DialogResult.No Then Exit Sub
            strQuery = "Delete * from tblLetter where LetterId='" & SqlText(txtLetterId.Text) & "'  "
            getSQLResult(strQuery, False)
            loadindividual("SELECT * FROM tblLetter order by LetterId")
            lblMsg.Text = "Delete  successfully."
        Catch Exp As Exception
            MsgBox(Exp.Message)
        End Try
    End Sub
    Private Sub cmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        DeleteMode()
    End Sub
    ''' <summary>
    ''' Enter and Up move through the fields in the order language, recipient, date, matter.
    ''' </summary>
    Private Sub txtLetterTo_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtLetterTo.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtLetterTo.Text = StrConv(txtLetterTo.Text, VbStrConv.ProperCase)
            dtpDate.Focus()
        End If
        If e.KeyCode = Keys.Up Then
            cboLanguage.Focus()
        End If

    End Sub
    Private Sub txtMatter_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtMatter.KeyDown
        If e.KeyCode = Keys.Enter Then
        End If

    End Sub
    Private Sub dtpOpDate2_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dtpDate.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtMatter.Focus()
        End If
        If e.KeyCode = Keys.Up Then
            txtLetterTo.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Same as fillgrid but ordered by recipient and without the Language column, so there are only
    ''' four widths.
    ''' </summary>
    Private Sub rdoOrdeyByName_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoOrdeyByName.CheckedChanged
        Try
            strQuery = "select LetterId,Letterdate ,LetterTo,Matter from tblLetter where DeleteMode='N' order By LetterTo"
            mytable = getSQLResult(strQuery, False)
            gridView.DataSource = mytable
            If mytable.Rows.Count > 0 Then
                Dim tblColStyle() As Integer = {80, 80, 150, 200}
                SetGridColWidth(mytable, gridView, tblColStyle, "Alex")
                gridView.ReadOnly = True
            End If
        Catch exp As Exception
            MsgBox(exp.Message)
        End Try
    End Sub
    ''' <summary>
    ''' The current-cell and navigate events both reload the edit fields from the selected grid row.
    ''' </summary>
    Private Sub gridView_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles gridView.CurrentCellChanged
        GridClick()
    End Sub
    Private Sub gridView_Navigate(ByVal sender As Object, ByVal ne As System.Windows.Forms.NavigateEventArgs) Handles gridView.Navigate
        GridClick()
    End Sub
    Private Sub cboLanguage_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboLanguage.GotFocus
        Try
            ' Opening the list as soon as the combo gets focus lets the user pick a language
            ' straight from the keyboard.
            cboLanguage.DroppedDown = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub cboLanguage_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboLanguage.KeyDown
        If e.KeyCode = Keys.Enter Then txtLetterTo.Focus()
    End Sub
    ''' <summary>
    ''' Hindi gets a larger Hindi typeface (14.75 pt bold) and English a 9.75 pt bold font. Any
    ''' other language text leaves the current font unchanged.
    ''' </summary>
    Private Sub cboLanguage_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboLanguage.LostFocus
        If cboLanguage.Text = "Hindi" Then
            txtMatter.Font = New Font("Kruti Dev 010", 14.75!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        ElseIf cboLanguage.Text = "English" Then
            txtMatter.Font = New Font("Microsoft Sans Serif", 9.75!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        End If
    End Sub
    Private Sub cboLanguage_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboLanguage.SelectedIndexChanged
        cboLanguage_LostFocus(Me, e)
    End Sub
    ''' <summary>
    ''' Reloads the list each time the combo gets focus, so newly saved codes appear. Codes are
    ''' shown newest first, and marked-deleted letters are included.
    ''' </summary>
    Private Sub cboUpdate_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboUpdate.GotFocus
        FillCombo(cboUpdate, conSoft, "select LetterId from tblLetter order by LetterId desc ", "LetterId", "")
        cboUpdate.DroppedDown = True
    End Sub
    Private Sub cboUpdate_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboUpdate.SelectedIndexChanged
        loadindividual("Select * from tblLetter where LetterId ='" + SqlText(cboUpdate.Text) + "'")
    End Sub
    Private Sub CmdPrintLetter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdPrintLetter.Click
        Print()
    End Sub
    ''' <summary>
    ''' Loads the current letter as QryLetter and all company rows as QryCompany into one DataSet.
    ''' It then binds that DataSet to the first table of the Hindi or English report, chosen by
    ''' cboLanguage, and disposes the report that was not picked. The viewer form is shown and the
    ''' report is sent to the printer.
    ''' </summary>
    Private Sub Print()
        Try
            Dim cryRpt As New CryLetterEng
            Dim cryRptHin As New CryLetterHindi
            Dim oDataSet As DataSet
            Dim frmRpt As New frmReport()
            strQuery = "Select * from tblLetter Where LetterId='" & SqlText(txtLetterId.Text) & "'"
            strQuery2 = "SELECT * FROM tblCompany"
            oDataSet = New DataSet
            Me.reportdaStudent = New OleDb.OleDbDataAdapter(strQuery, conSoft)
            reportdaStudent.Fill(oDataSet, "QryLetter")
            Me.reportdaStudent.Dispose()
            Dim da4 As New OleDbDataAdapter(strQuery2, conSoft)
            da4.Fill(oDataSet, "QryCompany")
            da4.Dispose()
            oDataSet.Dispose()
            If cboLanguage.Text = "Hindi" Then
                cryRpt.Dispose()
                cryRptHin.Database.Tables(0).SetDataSource(oDataSet)
                frmRpt.CRV1.ReportSource = cryRptHin
            Else
                cryRptHin.Dispose()
                cryRpt.Database.Tables(0).SetDataSource(oDataSet)
                frmRpt.CRV1.ReportSource = cryRpt
            End If
            frmRpt.CRV1.RefreshReport()
            frmRpt.Show()
            frmRpt.CRV1.PrintReport()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
    End Sub
End Class
