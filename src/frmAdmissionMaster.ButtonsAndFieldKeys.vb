' Maintains student admission records in tblAdm through one data-entry form: records are loaded
' into the fields by Id, by grid row, by Id list, by candidate and father name, or by
' first/previous/next/last navigation. New and Update switch the form into edit mode and Submit
' validates the fields before handing off to Submit, while Delete is blocked whenever tblFeeBook
' still holds rows for the admission number. Enter, Up and Left key handlers move focus through
' the fields in entry order, proper-casing names and addresses and working out the age on the way.
' Photo upload, photo preview and identity-card printing read or write the Photo1 column of the
' record whose Id is in txtAdmNo. Shared form fields such as strQuery, flagInsert,
' nonNumberEntered and the connection conSoft carry state between these handlers.
Partial Public Class frmAdmissionMaster
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Loads the record under the grid cursor. The Id is read from column 0, which holds Id only
    ''' because fillgrid selects Id first. flagInsert is cleared so a later Submit treats the shown
    ''' record as an existing one.
    ''' </summary>
    Private Sub GridClick()
        If gridView.VisibleRowCount > 0 Then
            Dim Str As Integer
            Str = gridView.CurrentRowIndex
            rowcounter = Str
            strQuery = "select * from tblAdm where Id = ? "
            loadindividual(strQuery, gridView.Item(Str, 0).ToString)
            flagInsert = False
        End If
    End Sub
    ''' <summary>
    ''' Binds every admission row, ordered by Id, to the grid. The width array has 26 entries, one
    ''' for each of the 26 selected columns in select order, so adding or removing a column here
    ''' means changing the array to match. Widths and read-only mode are applied only when at least
    ''' one row came back.
    ''' </summary>
    Private Sub fillgrid()
        Try
            strQuery = "select Id,Dated,Candidate,Father,Mother,DOB,Gender,Class,Section1,RollNo,Address1,Address2,Contact1,Contact2,Continuee,Rebate,Bus,FatherOccup,MotherOccup,Religion,Caste,ACardNo,BPLNo,Age,BSAdmNo,SecurityMoney from tblAdm  order by Id"
            mytable = getSQLResult(strQuery, False)
            gridView.DataSource = mytable
            If mytable.Rows.Count > 0 Then
                Dim ColumnWidth() As Integer = {100, 100, 200, 200, 200, _
                                                100, 100, 100, 100, 100, 150, 150, _
                                                100, 100, 100, 100, 100, 100, 100, 100, 100, 100, 100, 100, 100, 100}
                SetGridColWidth(mytable, gridView, ColumnWidth, "Jordan")
                gridView.ReadOnly = True
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Asks for confirmation, then deletes the admission row and its tblFeeStatus rows as two
    ''' separate commands run one after the other. Any exception from either one ends in a message
    ''' box. After the deletes, MaxCode runs and loadindividual shows whatever Id txtAdmNo then
    ''' holds. If no row matches, the detail fields are blanked.
    ''' </summary>
    Private Sub delete()
        Try
            Dim result As DialogResult
            result = MessageBox.Show("Do you want to delete the record ?", "Soft", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If result = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If
            Using cmd As OleDb.OleDbCommand = CreateAdmissionCommand("Delete * from tblAdm where Id=?", txtAdmNo.Text)
                cmd.ExecuteNonQuery()
            End Using
            Using cmd As OleDb.OleDbCommand = CreateAdmissionCommand("Delete * from tblFeeStatus where AdmNo=?", txtAdmNo.Text)
                cmd.ExecuteNonQuery()
            End Using
            MaxCode()
            loadindividual("select * from tblAdm where Id=?", txtAdmNo.Text)
            lblMsg.Text = "Delete successfully."
            cmdDelete.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Builds a command on the shared connection, with one positional parameter per value. OleDb
    ''' binds "?" markers by position and ignores the parameter names, so the values must be passed
    ''' in the same order as the markers appear in sql. The caller owns the command and disposes it,
    ''' usually with Using.
    ''' </summary>
    Private Function CreateAdmissionCommand(ByVal sql As String, ByVal ParamArray values() As Object) As OleDb.OleDbCommand
        Dim cmd As New OleDb.OleDbCommand(sql, conSoft)
        For Each value As Object In values
            cmd.Parameters.AddWithValue("?", value)
        Next
        Return cmd
    End Function

    ''' <summary>
    ''' Doubles each single quote so that a value can sit inside a quoted SQL literal: ab'c becomes
    ''' ab''c. It is used only where a query is built by concatenation for FillCombo.
    ''' </summary>
    Private Function EscapeQuotes(ByVal value As String) As String
        Return value.Replace("'", "''")
    End Function

    ''' <summary>
    ''' Overload for queries with no "?" markers; it forwards an empty value list.
    ''' </summary>
    Private Sub loadindividual(ByVal strsql As String)
        loadindividual(strsql, New Object() {})
    End Sub

    ''' <summary>
    ''' Runs the query and copies only its first row into the fields, so when several rows match,
    ''' the first one returned is shown. Each value goes through ToString, so a DBNull column shows
    ''' as an empty string. When nothing matches, the detail fields are cleared, but txtAdmNo and
    ''' the two date pickers keep their values. Errors are reported through Err.Description, not
    ''' rethrown.
    ''' </summary>
    Private Sub loadindividual(ByVal strsql As String, ByVal ParamArray values() As Object)
        Try
            Const table As String = "tblAdm" ' Table name.
            Dim ds As New DataSet ' Create DataSet.
            Dim dRow As DataRow ' Declare DataRow.
            ds.Clear() ' Clear DataSet.
            Dim da As New OleDb.OleDbDataAdapter(CreateAdmissionCommand(strsql, values)) ' Create data adapter.
            da.Fill(ds, table) ' Fill in DataSet.
            If ds.Tables(table).Rows.Count > 0 Then
                dRow = ds.Tables(table).Rows(0) ' Point to particular row

                txtAdmNo.Text = dRow("Id").ToString
                dtpDated.Text = dRow("Dated").ToString
                txtCandidate.Text = dRow("Candidate").ToString
                txtFather.Text = dRow("Father").ToString
                txtMother.Text = dRow("Mother").ToString
                dtpDob.Text = dRow("DOB").ToString
                cboGender.Text = dRow("Gender").ToString
                cboClass.Text = dRow("Class").ToString
                cboSection.Text = dRow("Section1").ToString
                txtRollNo.Text = dRow("RollNo").ToString
                txtAddress1.Text = dRow("Address1").ToString
                txtAddress2.Text = dRow("Address2").ToString
                txtContact1.Text = dRow("Contact1").ToString
                txtContact2.Text = dRow("Contact2").ToString
                txtContinue.Text = dRow("Continuee").ToString
                txtRebate.Text = dRow("Rebate").ToString
                txtBus.Text = dRow("Bus").ToString
                cboCategory.Text = dRow("Category").ToString
                txtFatherOccup.Text = dRow("FatherOccup").ToString
                txtReligion.Text = dRow("Religion").ToString
                txtAcardNo.Text = dRow("ACardNo").ToString
                txtBPLNo.Text = dRow("BPLNo").ToString
                txtAge.Text = dRow("Age").ToString
                txtBSAdmNo.Text = dRow("BSAdmNo").ToString
                txtSecurity.Text = dRow("SecurityMoney").ToString
                txtMotherOccup.Text = dRow("MotherOccup").ToString
                txtCaste.Text = dRow("Caste").ToString
                cboStatus.Text = dRow("Status").ToString
                cboResult.Text = dRow("Result").ToString

                da.Dispose()
                ds.Dispose()
            Else
                txtCandidate.Text = ""
                txtFather.Text = ""
                txtMother.Text = ""
                cboGender.Text = ""
                cboClass.Text = ""
                cboSection.Text = ""
                txtRollNo.Text = ""
                txtAddress1.Text = ""
                txtAddress2.Text = ""
                txtContact1.Text = ""
                txtContact2.Text = ""
                txtContinue.Text = ""
                txtRebate.Text = ""
                txtBus.Text = ""
                cboCategory.Text = ""
                txtFatherOccup.Text = ""
                txtReligion.Text = ""
                txtAcardNo.Text = ""
                txtBPLNo.Text = ""
                txtAge.Text = ""
                txtBSAdmNo.Text = ""
                txtSecurity.Text = ""
                txtMotherOccup.Text = ""
                txtCaste.Text = ""
                cboStatus.Text = ""
                cboResult.Text = ""
                da.Dispose()
            End If
        Catch
            MsgBox(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Puts the form into insert mode: the navigation and action buttons are disabled until Submit
    ''' or cmdOut2 re-enables them. The admission number is prefilled from AutoCode but stays
    ''' editable. The defaults set below are Continue "Y", money fields "0.00" and Result "Publish".
    ''' </summary>
    Private Sub CmdNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNew.Click
        cmdNew.Enabled = False
        cmdUpdate.Enabled = False
        cmdDelete.Enabled = False
        cmdGrid.Enabled = False
        cmdSubmit.Enabled = True
        txtAdmNo.ReadOnly = False
        txtAdmNo.Text = AutoCode()

        dtpDated.Value = Today
        flagInsert = True

        txtCandidate.Text = ""
        txtFather.Text = ""
        txtMother.Text = ""
        cboGender.Text = ""
        cboClass.Text = ""
        cboSection.Text = ""
        txtRollNo.Text = ""
        txtAddress1.Text = ""
        txtAddress2.Text = ""
        txtContact1.Text = ""
        txtContact2.Text = ""
        txtContinue.Text = "Y"
        txtRebate.Text = "0.00"
        txtBus.Text = "0.00"

        lblMsg.Text = ""

        txtAge.Text = ""
        txtFatherOccup.Text = ""
        txtReligion.Text = ""
        txtAcardNo.Text = ""
        txtBPLNo.Text = ""
        txtBSAdmNo.Text = ""
        txtSecurity.Text = "0.00"
        cboResult.Text = "Publish"
        txtMotherOccup.Text = ""
        txtCaste.Text = ""
        cboCategory.Text = ""
        cboStatus.Text = ""


        txtAdmNo.Focus()
    End Sub

    ''' <summary>
    ''' The Enabled check is needed because txtContact2 and txtRebate call this handler directly on
    ''' Enter, which would otherwise bypass the disabled button. Checks run in order: name, class,
    ''' section, roll no. Empty rebate and bus fields are set to "0.00" before the class check, so
    ''' those defaults stay even when a later check stops the submit.
    ''' </summary>
    Private Sub CmdSubmit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSubmit.Click
        If cmdSubmit.Enabled = False Then Exit Sub
        If txtCandidate.Text = "" Then
            MsgBox("Please enter Name")
            txtCandidate.Focus()
            Exit Sub
        End If
        If txtRebate.Text = "" Then
            txtRebate.Text = "0.00"
        End If
        If txtBus.Text = "" Then
            txtBus.Text = "0.00"
        End If
        If cboClass.Text = "" Then
            MsgBox("Please select class.")
            cboClass.Focus()
            Exit Sub
        End If
        If cboSection.Text = "" Then
            MsgBox("Please select Section.")
            cboSection.Focus()
            Exit Sub
        End If
        If txtRollNo.Text = "" Then
            MsgBox("Please enter Roll No.")
            txtRollNo.Focus()
            Exit Sub
        End If
        ' Continue is uppercased before it is tested, so a lowercase n still marks the fee status
        ' rows as not continuing. This update runs before Submit is called.
        txtContinue.Text = UCase(txtContinue.Text)

        If txtContinue.Text = "" Then
            txtContinue.Text = "Y"
        End If
        If txtContinue.Text = "N" Then
            Using cmd As OleDb.OleDbCommand = CreateAdmissionCommand("update tblFeeStatus set Continuee='N' where AdmNo=?", txtAdmNo.Text)
                cmd.ExecuteNonQuery()
            End Using
        End If
        If cboStatus.Text = "" Then
            cboStatus.Text = "Old Student"
        End If
        ' Any status other than exactly "Old Student" or "New Student" is replaced by "Old
        ' Student", so only those two values reach Submit.
        If cboStatus.Text <> "Old Student" And cboStatus.Text <> "New Student" Then
            cboStatus.Text = "Old Student"
        End If
        Call Submit()
    End Sub

    Private Sub CmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' Counts tblFeeBook rows for this admission number; one or more rows blocks the delete.
    ''' ExecuteScalar's count is converted with Convert.ToInt32 before the comparison.
    ''' </summary>
    Private Sub CmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        txtAdmNo.ReadOnly = True
        Dim used As Boolean
        Using cmd As OleDb.OleDbCommand = CreateAdmissionCommand("select count(AdmNo) from tblFeeBook where  AdmNo = ? ", txtAdmNo.Text)
            used = Convert.ToInt32(cmd.ExecuteScalar()) > 0
        End Using
        If used Then
            MsgBox("This Candidate cannot be delete")
        Else
            delete()
        End If

    End Sub


    ''' <summary>
    ''' Enters edit mode for the record on screen. flagInsert is cleared, and the Id is made
    ''' read-only so the key cannot change while the other fields are edited.
    ''' </summary>
    Private Sub CmdUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdate.Click
        flagInsert = False
        cmdNew.Enabled = False
        cmdUpdate.Enabled = False
        cmdDelete.Enabled = False
        cmdGrid.Enabled = False
        cmdSubmit.Enabled = True
        txtAdmNo.ReadOnly = True
        lblMsg.Text = ""
        txtCandidate.Focus()
    End Sub
    ''' <summary>
    ''' Shows the grid overlay and makes Escape close it by pointing CancelButton at cmdClose.
    ''' cmdClose_Click points it back at cmdExit.
    ''' </summary>
    Private Sub cmdGrid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrid.Click

        gridView.Visible = True
        cmdClose.Visible = True
        GroupBox2.Visible = True
        Me.CancelButton = cmdClose
        lblMsg.Text = ""
        fillgrid()
        gridView.Focus()

    End Sub
    Private Sub gridView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gridView.Click
        GridClick()
    End Sub
    ''' <summary>
    ''' Also loading on CurrentCellChanged means moving through the grid with the keyboard updates
    ''' the fields, not only mouse clicks.
    ''' </summary>
    Private Sub gridView_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles gridView.CurrentCellChanged
        GridClick()
    End Sub

    Private Sub cboGroup_KeyDown(ByVal sender As Object, _
      ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            txtCandidate.Focus()


        End If

    End Sub
    Private Sub cboGroup_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        cboUpdate.Enabled = False
        gridView.Visible = False
        cmdPrint.Visible = False
        cmdClose.Visible = False
        GroupBox2.Visible = False
        cboUpdate.Enabled = True
        Me.CancelButton = cmdExit
    End Sub
    Private Sub txtCandidate_KeyDown(ByVal sender As Object, _
           ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCandidate.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' ProperCase capitalises each word, so "main road" becomes "Main Road". Both Enter and
            ' Up apply it before focus leaves.
            txtCandidate.Text = StrConv(txtCandidate.Text, VbStrConv.ProperCase)
            txtFather.Focus()

        End If
        If e.KeyCode = Keys.Up Then
            txtCandidate.Text = StrConv(txtCandidate.Text, VbStrConv.ProperCase)
            dtpDated.Focus()

        End If
    End Sub

    ''' <summary>
    ''' Leaves edit mode only if Submit is enabled: it restores the navigation buttons and disables
    ''' Submit without saving anything.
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

    Private Sub cboUpdate_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboUpdate.GotFocus
        ' The list is refilled on every focus, newest Id first, so records added since the last
        ' visit appear. Choosing an entry loads that record.
        FillCombo(cboUpdate, conSoft, "select Id from tblAdm  order by Id desc", "Id", "")
        cboUpdate.DroppedDown = True
    End Sub

    Private Sub cboUpdate_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboUpdate.SelectedIndexChanged
        loadindividual("Select * from tblAdm where Id=? ", cboUpdate.Text)
    End Sub

    Private Sub cboClass_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboClass.GotFocus
        cboClass.DroppedDown = True
    End Sub

    Private Sub cboClass_KeyDown(ByVal sender As Object, _
            ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboClass.KeyDown

        If e.KeyCode = Keys.Enter Then
            cboSection.Focus()
        End If

        If e.KeyCode = Keys.Left Then
            cboGender.Focus()
        End If
    End Sub


    Private Sub dtpDated_KeyDown(ByVal sender As Object, _
      ByVal e As System.Windows.Forms.KeyEventArgs) Handles dtpDated.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtCandidate.Focus()
        End If
    End Sub

    Private Sub txtFather_KeyDown(ByVal sender As Object, _
               ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtFather.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtFather.Text = StrConv(txtFather.Text, VbStrConv.ProperCase)
            txtMother.Focus()

        End If
        If e.KeyCode = Keys.Up Then
            txtFather.Text = StrConv(txtFather.Text, VbStrConv.ProperCase)
            txtCandidate.Focus()

        End If
    End Sub

    Private Sub txtMother_KeyDown(ByVal sender As Object, _
                 ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtMother.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtMother.Text = StrConv(txtMother.Text, VbStrConv.ProperCase)
            dtpDob.Focus()

        End If
        If e.KeyCode = Keys.Up Then
            txtMother.Text = StrConv(txtMother.Text, VbStrConv.ProperCase)
            txtFather.Focus()

        End If
    End Sub

    Private Sub dtpDob_KeyDown(ByVal sender As Object, _
                 ByVal e As System.Windows.Forms.KeyEventArgs) Handles dtpDob.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' DateDiff by year counts calendar-year boundaries, not completed years, so one is
            ' taken off when the birthday has not yet come by the admission date.
            Dim years As Long = DateDiff(DateInterval.Year, dtpDob.Value.Date, dtpDated.Value.Date)
            ' Example: born in August and admitted in April, fourteen calendar years later.
            ' DateDiff gives 14, but the birthday moved on 14 years falls after the admission
            ' date, so the age becomes 13.
            If dtpDob.Value.Date.AddYears(CInt(years)) > dtpDated.Value.Date Then years -= 1
            txtAge.Text = years.ToString()
            cboGender.Focus()

        End If
        If e.KeyCode = Keys.Up Then
            txtMother.Focus()

        End If
    End Sub

    Private Sub cboGender_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboGender.GotFocus
        cboGender.DroppedDown = True
    End Sub

    Private Sub cboGender_KeyDown(ByVal sender As Object, _
            ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboGender.KeyDown

        If e.KeyCode = Keys.Enter Then
            cboClass.Focus()
        End If

        If e.KeyCode = Keys.Left Then
            dtpDob.Focus()
        End If
    End Sub

    Private Sub cboSection_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSection.GotFocus
        ' Sections are filtered by the class chosen at the moment of focus, so the class must be
        ' picked first; changing the class later does not refresh this list until the next focus.
        FillCombo(cboSection, conSoft, "select Sec from tblSection where Clas='" & EscapeQuotes(cboClass.Text) & "'  order by Sec", "Sec", "")
        cboSection.DroppedDown = True
    End Sub

    Private Sub cboSection_KeyDown(ByVal sender As Object, _
             ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboSection.KeyDown

        If e.KeyCode = Keys.Enter Then
            ' AutoCodeRollNo runs before focus moves, so the roll number is worked out from the
            ' section that has just been confirmed.
            AutoCodeRollNo()
            txtRollNo.Focus()
        End If

        If e.KeyCode = Keys.Left Then
            cboClass.Focus()
        End If
    End Sub


    Private Sub txtRollNo_KeyDown(ByVal sender As Object, _
     ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtRollNo.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtFatherOccup.Focus()
        End If
        If e.KeyCode = Keys.Up Then
            cboSection.Focus()
        End If
    End Sub

    Private Sub txtAddress1_KeyDown(ByVal sender As Object, _
               ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAddress1.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtAddress1.Text = StrConv(txtAddress1.Text, VbStrConv.ProperCase)
            txtAddress2.Focus()

        End If
        If e.KeyCode = Keys.Up Then
            txtAddress1.Text = StrConv(txtAddress1.Text, VbStrConv.ProperCase)
            txtSecurity.Focus()
        End If
    End Sub

    Private Sub txtAddress2_KeyDown(ByVal sender As Object, _
               ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAddress2.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtAddress2.Text = StrConv(txtAddress2.Text, VbStrConv.ProperCase)
            txtContact1.Focus()

        End If
        If e.KeyCode = Keys.Up Then
            txtAddress2.Text = StrConv(txtAddress2.Text, VbStrConv.ProperCase)
            txtAddress1.Focus()

        End If
    End Sub




    Private Sub txtContact1_KeyDown(ByVal sender As Object, _
                 ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtContact1.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtContact2.Focus()

        End If
        If e.KeyCode = Keys.Up Then
            txtAddress2.Focus()

        End If
    End Sub

    ''' <summary>
    ''' Enter goes to the next visible field out of category, rebate and bus. If all three are
    ''' hidden, it submits the record directly.
    ''' </summary>
    Private Sub txtContact2_KeyDown(ByVal sender As Object, _
                  ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtContact2.KeyDown
        If e.KeyCode = Keys.Enter Then
            If cboCategory.Visible = True Then
                cboCategory.Focus()
            ElseIf txtRebate.Visible = True Then
                txtRebate.Focus()
            ElseIf txtBus.Visible = True Then
                txtBus.Focus()
            Else
                CmdSubmit_Click(Me, e)
            End If
        End If
        If e.KeyCode = Keys.Up Then
            txtContact1.Focus()
        End If
    End Sub
    Private Sub cmdPhoto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPhoto.Click
        Photo()

    End Sub
    Private Sub Photo()
        Try
            Dim crp As New CrystalReport1
            strQuery = "Select Photo1 from tblAdm  where Id=@Id"
            Dim ds As New DataSet

            reportdaStudent = New OleDb.OleDbDataAdapter(strQuery, conSoft)
            reportdaStudent.SelectCommand.Parameters.Add(New OleDb.OleDbParameter("@Id", txtAdmNo.Text))
            reportdaStudent.Fill(ds, "QryAdmission")
            reportdaStudent.Dispose()
            ds.Dispose()

            crp.Database.Tables(0).SetDataSource(ds)
            Me.CRV1.ReportSource = crp
            Me.CRV1.RefreshReport()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same query pattern as Photo, but it selects every column, shows the result in a new report
    ''' form and sends it straight to the printer.
    ''' </summary>
    Private Sub ICard()
        Try
            Dim crp As New CryIcard2
            Dim f As New frmReport
            strQuery = "Select * from tblAdm  where Id=@Id"

            Dim ds As New DataSet
            reportdaStudent = New OleDb.OleDbDataAdapter(strQuery, conSoft)
            reportdaStudent.SelectCommand.Parameters.Add(New OleDb.OleDbParameter("@Id", txtAdmNo.Text))
            reportdaStudent.Fill(ds, "QryAdm")
            reportdaStudent.Dispose()
            ds.Dispose()

            crp.Database.Tables(0).SetDataSource(ds)
            f.Show()
            f.CRV1.ReportSource = crp
            f.CRV1.RefreshReport()
            f.CRV1.PrintReport()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Each navigation button calls its helper first, then loads whatever Id txtAdmNo holds
    ''' afterwards.
    ''' </summary>
    Private Sub cmdFirst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFirst.Click
        MinCode()
        loadindividual("select * from tblAdm where Id=?", txtAdmNo.Text)

    End Sub

    Private Sub cmdPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrev.Click
        PrevCode()
        loadindividual("select * from tblAdm where Id=?", txtAdmNo.Text)

    End Sub

    Private Sub cmdNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNext.Click
        NextCode()
        loadindividual("select * from tblAdm where Id=?", txtAdmNo.Text)

    End Sub

    Private Sub cmdLast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLast.Click
        MaxCode()
        loadindividual("select * from tblAdm where Id=?", txtAdmNo.Text)

    End Sub

    ''' <summary>
    ''' When chkFather is unchecked, the search starts from the candidate: every name is listed
    ''' here, and cboFather is then narrowed to that candidate. When it is checked, the order is
    ''' reversed and candidates are filtered by the chosen father.
    ''' </summary>
    Private Sub cboCandidate_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCandidate.GotFocus
        If chkFather.Checked = False Then
            FillCombo(cboCandidate, conSoft, "select Candidate from tblAdm  order by Candidate", "Candidate", "")
        Else
            FillCombo(cboCandidate, conSoft, "select Candidate from tblAdm where Father='" & EscapeQuotes(cboFather.Text) & "' order by Candidate", "Candidate", "")
        End If
        cboCandidate.DroppedDown = True
    End Sub

    Private Sub cboFather_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboFather.GotFocus

        If chkFather.Checked = False Then
            FillCombo(cboFather, conSoft, "select Father from tblAdm where Candidate='" & EscapeQuotes(cboCandidate.Text) & "' order by Father", "Father", "")
        Else
            FillCombo(cboFather, conSoft, "select Father from tblAdm order by Father", "Father", "")
        End If
        cboFather.DroppedDown = True
    End Sub

    Private Sub cboFather_KeyDown(ByVal sender As Object, _
            ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboFather.KeyDown
        ' In father-first mode Enter moves on to pick the candidate. Otherwise both names are
        ' already chosen, and Enter runs the search, which shows the photo report.
        If e.KeyCode = Keys.Enter Then
            If chkFather.Checked = True Then
                cboCandidate.Focus()
            Else
                cmdSearch_Click(Me, e)
            End If
        ElseIf e.KeyCode = Keys.Left Then
            cboCandidate.Focus()
        End If
    End Sub
    Private Sub cboFather_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboFather.SelectedIndexChanged
        If chkFather.Checked = False Then
            ' Loads the record matching both names only in candidate-first mode, where the father
            ' list was already narrowed to the chosen candidate. If the pair matches more than one
            ' row, the first row returned is shown.
            loadindividual("Select * from tblAdm  where Candidate=? and Father=? ", cboCandidate.Text, cboFather.Text)
        End If
    End Sub
    Private Sub cmdSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSearch.Click
        Photo()

    End Sub

    Private Sub cboCandidate_KeyDown(ByVal sender As Object, _
            ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboCandidate.KeyDown
        If e.KeyCode = Keys.Enter Then
            cboFather.Focus()

        End If
    End Sub
    Private Sub cmdIcard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIcard.Click
        ICard()
    End Sub
    ''' <summary>
    ''' KeyDown decides and KeyPress suppresses: only N, F, Y and Backspace leave nonNumberEntered
    ''' False. KeyCode does not depend on Shift, so lowercase letters pass too, and Submit
    ''' uppercases the value. The flag is reset on every key, so it only ever describes the latest
    ''' key.
    ''' </summary>
    Private Sub txtContinue_KeyDown(ByVal sender As Object, _
           ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtContinue.KeyDown
        nonNumberEntered = False
        If e.KeyCode <> Keys.N Then
            If e.KeyCode <> Keys.F Then
                If e.KeyCode <> Keys.Back Then
                    If e.KeyCode <> Keys.Y Then
                        nonNumberEntered = True
                    End If
                End If
            End If
        End If
    End Sub
    Private Sub txtContinue_KeyPress(ByVal sender As Object, _
            ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtContinue.KeyPress
        If nonNumberEntered = True Then
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Shares nonNumberEntered with txtContinue. Each KeyDown resets the flag first, so the two
    ''' boxes never see each other's stale value.
    ''' </summary>
    Private Sub txtRebate_KeyDown(ByVal sender As Object, _
          ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtRebate.KeyDown
        nonNumberEntered = False
        ' Allowed keys are digits from the main row and the keypad, Backspace, the keypad
        ' decimal key and the period on the main keyboard.
        If e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9 Then
            If e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9 Then
                If e.KeyCode <> Keys.Back Then
                    ' The main-keyboard period is accepted only without Shift, because Shift on
                    ' that key produces a different character.
                    If e.KeyCode <> Keys.Decimal AndAlso (e.KeyCode <> Keys.OemPeriod OrElse e.Shift) Then
                        nonNumberEntered = True
                    End If
                End If
            End If
        End If
        ' Enter moves on to bus when it is visible, otherwise it submits. Enter is also flagged as
        ' disallowed above, so its character is swallowed in KeyPress.
        If e.KeyCode = Keys.Enter Then
            If txtBus.Visible = True Then
                txtBus.Focus()

            Else
                CmdSubmit_Click(Me, e)
            End If
        End If
        If e.KeyCode = Keys.Up Then
            If cboCategory.Visible = True Then
                cboCategory.Focus()
            Else
                txtContact2.Focus()
            End If
        End If

    End Sub
    Private Sub txtRebate_KeyPress(ByVal sender As Object, _
           ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRebate.KeyPress
        If nonNumberEntered = True Then
            e.Handled = True
        End If
    End Sub
    Private Sub cmdBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBrowse.Click
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            lblPhoto.Text = OpenFileDialog1.FileName
            Dim fl As New System.IO.FileInfo(lblPhoto.Text)
            ' CInt rounds half to even: 26,112 bytes is 25.5 KB, rounds to 26 and is rejected,
            ' while 26,000 bytes (about 25.39 KB) rounds to 25 and is accepted.
            Dim fs As String = Format(CInt(fl.Length / 1024), "0")
            If Val(fs) > 25 Then
                MsgBox("File Size is more than 25 KB")
                lblPhoto.Text = ""
            End If
        End If
    End Sub
    Private Sub cmdPhotoUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPhotoUpdate.Click
        If lblPhoto.Text = "" Then
            MsgBox("Please select a photo.")
            Exit Sub
        End If
        ' OleDb binds by position, so the parameters must be added in placeholder order: @Logo
        ' first, then @Id. The command runs on conSoft without opening it here, so the connection
        ' must already be open.
        strQuery = "Update tblAdm  set Photo1= @Logo  where Id=@Id"
        dbSqlCommand = New OleDb.OleDbCommand
        dbSqlCommand.CommandText = strQuery
        dbSqlCommand.Connection = conSoft

        dbSqlCommand.Parameters.Add(New OleDb.OleDbParameter("@Logo", OleDb.OleDbType.VarBinary, 2147483647, "Logo"))
        dbSqlCommand.Parameters.Add(New OleDb.OleDbParameter("@Id", txtAdmNo.Text))
        Dim imgForSaving As New System.IO.FileInfo(lblPhoto.Text)
        Dim fs As New System.IO.FileStream(lblPhoto.Text, System.IO.FileMode.Open)
        ' The buffer is sized to the file length, so the whole file is stored as one binary value
        ' through the VarBinary parameter declared with the maximum size.
        Dim b(imgForSaving.Length() - 1) As Byte
        fs.Read(b, 0, b.Length)
        fs.Close()
        Dim enc As New System.Text.ASCIIEncoding
        Dim testString As String = enc.GetString(b)
        dbSqlCommand.Parameters("@Logo").Value = b
        dbSqlCommand.ExecuteNonQuery()
    End Sub
End Class
