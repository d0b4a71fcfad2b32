Partial Public Class frmInvestigation
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Order matters here: DetailsFrom must be "SalesInv" before MoveLast runs, because MoveLast
    ''' reads the highest Id for that DetailsFrom into txtId, and the load call below uses that Id.
    ''' Any exception shows Err.Description and skips every step after the one that failed, so later
    ''' controls keep their designer values.
    ''' </summary>
    Private Sub frmInvestigation_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            FillCombo(cboGroup, conSoft, "select Name from tblGeneralMaster where Groupp='Group' order by Name", "Name", "")
            ' FillComboTest does nothing unless FlagFill is already True. When it does run, it
            ' filters by whatever cboGroup.Text holds at this moment.
            FillComboTest()
            SalesDelete = "Y"
            SalesUpdate = "Y"
            DetailsFrom = "SalesInv"
            ' When no master row has this DetailsFrom, MoveLast leaves txtId empty, and the load
            ' below is skipped.
            MoveLast()
            fillgrid()
            PanelUrine.Visible = False
            cmdPrint2.Enabled = True
            If txtId.Text <> "" Then
                ' The Id goes into the SQL without quotes, so txtId must hold a number here.
                load("select * from tblInvestigationMaster where Id=" & txtId.Text & " ")
            End If
            txtCharge.ReadOnly = True
            txtCharge.BackColor = Color.White
            If UserCategory = "Admin" Then
                GroupBox4.Visible = True
            End If
            dtpSearchDate.Value = Today
            FlagcomboAccount = False
            FlagcomboProduct = False
            flagGridClick = False
            lblMsg.Text = ""
            ' Amounts are reformatted only when an invoice number was loaded. txtTotal and
            ' txtPaybleAmount are passed to CDec without an empty check, so they must hold numeric
            ' text at that point; for example, "150" becomes "150.00".
            If txtInvNo.Text <> "" Then
                txtTotal.Text = Format(CDec(txtTotal.Text), "0.00")
                If txtCharge.Text <> "" Then
                    txtCharge.Text = Format(CDec(txtCharge.Text), "0.00")
                End If
                txtPaybleAmount.Text = Format(CDec(txtPaybleAmount.Text), "0.00")
                If txtAdvance.Text <> "" Then
                    txtAdvance.Text = Format(CDec(txtAdvance.Text), "0.00")
                End If
            End If
            cmdOut.Enabled = True
            cboPrint.Text = "ALL"
            dtpSearchDate.Value = Today
            cboPrintCashBook.Text = "Slip"
            cboPrev.Text = "Print"
            cmdPrintTodayReport.Visible = True
            cboUpdate.Visible = False
            dtpToday.Value = Today
            ' Entry dates are limited to the range between the two financial-year pickers on
            ' MDIForm.
            DtpDate.MinDate = MDIForm.dtpFYear1.Value
            DtpDate.MaxDate = MDIForm.dtpFYear2.Value
            cmdNew.Focus()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Returns the highest Id whose DetailsFrom equals the shared DetailsFrom field and also writes
    ''' it to txtId. It returns "" when MAX gives DBNull because there are no rows. On an error it
    ''' shows a message and returns Nothing.
    ''' </summary>
    Private Function MoveLast() As String
        Try
            strQuery1 = "Select max(Id) from tblInvestigationMaster where DetailsFrom= '" & DetailsFrom & "' "
            Dim dtt As New DataSet
            Dim cmdd As New OleDb.OleDbCommand(strQuery1, conSoft)
            Dim dmm As New OleDb.OleDbDataAdapter(cmdd)
            dmm.Fill(dtt)
            ' IIf evaluates both arms, so ExecuteScalar runs again for the value arm. The DataSet
            ' filled above is not read afterwards.
            Dim CurrentCodee As String = IIf(IsDBNull(cmdd.ExecuteScalar()), "", cmdd.ExecuteScalar)

            txtId.Text = CurrentCodee
            Return txtId.Text
        Catch ex As Exception
            MsgBox(Err.Description)
            Exit Function
        End Try
    End Function
    ''' <summary>
    ''' Same lookup as MoveLast, but for the smallest Id. It has no Try, so database errors reach
    ''' the caller.
    ''' </summary>
    Private Function MoveFirst() As String
        strQuery = "Select Min(Id) from tblInvestigationMaster where DetailsFrom= '" & DetailsFrom & "' "
        Dim dt As New DataSet
        Dim cmd As New OleDb.OleDbCommand(strQuery, conSoft)
        Dim da As New OleDb.OleDbDataAdapter(cmd)
        da.Fill(dt)
        Dim CurrentCode As String = IIf(IsDBNull(cmd.ExecuteScalar()), "", cmd.ExecuteScalar)
        txtId.Text = CurrentCode

        Return txtId.Text
    End Function
    ''' <summary>
    ''' FlagFill works as a one-shot request: the list is rebuilt only while it is True, and then it
    ''' is reset. Callers must set it again before each refill. An empty group lists every test in
    ''' TestId order. Otherwise only that group's tests are listed, with quotes doubled for the SQL
    ''' literal, so Liver's becomes 'Liver''s'.
    ''' </summary>
    Private Sub FillComboTest()
        Try
            If FlagFill Then
                FlagcomboProduct = False
                If cboGroup.Text = "" Then
                    FillCombo(cboTest, conSoft, "select Test from tblTestMaster order by TestId", "Test", "")
                Else
                    FillCombo(cboTest, conSoft, "select Test from tblTestMaster where Groupp='" & cboGroup.Text.Replace("'", "''") & "' order by TestId", "Test", "")
                End If
                FlagFill = False
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub FillComboDoctor()
        Try
            ' Doctors are the tblGeneralMaster rows whose GroupId is '2'.
            FillCombo(cboDoctor, conSoft, "Select Name from tblGeneralMaster where GroupId ='2'  order by Name", "Name", "")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub FillComboUpdate()
        Try
            ' Only the numbers of the search date are listed, as InvNo starts again each day.
            cboUpdate.DisplayMember = "InvNo"
            ' The date is bound to the ? placeholder, and only its date part is used, so the
            ' picker's time of day does not affect the match.
            cboUpdate.DataSource = GetParamResult("Select InvNo from tblInvestigationMaster where Dated=? order by InvNo", dtpSearchDate.Value.Date)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Uses the value in column 0 of the grid's current row as Sl, and txtId as Id, to load one
    ''' detail row. rowcounter keeps the selected index. Nothing happens when the grid shows no
    ''' rows.
    ''' </summary>
    Private Sub GridClick()
        Dim Currentrow As Integer
        If gridDetails.VisibleRowCount > 0 Then
            Currentrow = gridDetails.CurrentRowIndex
            rowcounter = Currentrow
            strQuery = "select * from tblInvestigation where Sl =" & gridDetails(Currentrow, 0) & " and Id= " & txtId.Text & " order by sl"
            loadSave(strQuery)
        End If
    End Sub
    Private Sub ClearControlsSubmit()
        cboDoctor.Text = ""
        txtPatient.Text = ""
        txtAddress.Text = ""
        txtItems.Text = ""
        txtRemarks.Text = ""
        txtRemarks1.Text = ""
        txtRemarks2.Text = ""
        txtRemarks3.Text = ""
        txtAdvance.Text = ""
        txtPaybleAmount.Text = ""
        txtLess.Text = ""
        txtAgeSex.Text = ""
        cboSampleType.Text = ""
        txtTestName.Text = ""
    End Sub
    ''' <summary>
    ''' Clears only the per-test fields. Sl is reset as well, and Save's update path puts Sl into
    ''' its where clause.
    ''' </summary>
    Private Sub ClearControlsSave()
        Sl = ""
        TestId = ""
        txtInvestigation.Text = ""
        txtRange.Text = ""
        txtCharge.Text = ""
    End Sub
    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    ''' <summary>
    ''' Next detail serial within the current Id, taken as max(Sl) + 1. A maximum of 7 gives "8",
    ''' and no rows gives "1". txtId must be numeric because it is concatenated into the SQL.
    ''' </summary>
    Private Function AutoCodeSl() As String
        strQuery = "Select max(Sl) from tblInvestigation where Id=" & txtId.Text & "  "
        Dim dt As New DataSet
        Dim cmd As New OleDb.OleDbCommand(strQuery, conSoft)
        Dim da As New OleDb.OleDbDataAdapter(cmd)
        da.Fill(dt)
        Dim CurrentCode As String = IIf(IsDBNull(cmd.ExecuteScalar()), "", cmd.ExecuteScalar)
        If CurrentCode = "" Then
            AutoCodeSl = "1"
        Else
            AutoCodeSl = dt.Tables(0).Rows(0).Item(0)
            AutoCodeSl = CDbl(AutoCodeSl) + 1
        End If
        dt.Dispose()
        cmd.Dispose()

        Return AutoCodeSl
    End Function
    ''' <summary>
    ''' Same max + 1 scheme as AutoCodeSl, applied to tblDrugMaster rows for the current Id.
    ''' </summary>
    Private Function AutoCodeSlDrug() As String

        strQuery = "Select max(Sl) from tblDrugMaster where Id=" & txtId.Text & "  "
        Dim dt As New DataSet
        Dim cmd As New OleDb.OleDbCommand(strQuery, conSoft)
        Dim da As New OleDb.OleDbDataAdapter(cmd)
        da.Fill(dt)
        Dim CurrentCode As String = IIf(IsDBNull(cmd.ExecuteScalar()), "", cmd.ExecuteScalar)
        If CurrentCode = "" Then
            AutoCodeSlDrug = "1"
        Else
            AutoCodeSlDrug = dt.Tables(0).Rows(0).Item(0)
            AutoCodeSlDrug = CDbl(AutoCodeSlDrug) + 1
        End If
        dt.Dispose()
        cmd.Dispose()

        Return AutoCodeSlDrug
    End Function
    ''' <summary>
    ''' Next master Id for the DetailsFrom value, taken as max + 1, or 1 when MAX is DBNull. The
    ''' number is returned as a String.
    ''' </summary>
    Private Function AutoCodeId() As String
        strQuery = "Select max(Id) from tblInvestigationMaster where DetailsFrom= '" & DetailsFrom & " '  "
        Dim dt As New DataSet
        Dim cmd As New OleDb.OleDbCommand(strQuery, conSoft)
        Dim da As New OleDb.OleDbDataAdapter(cmd)
        da.Fill(dt)
        Dim CurrentCode As String = IIf(IsDBNull(cmd.ExecuteScalar()), "", cmd.ExecuteScalar)
        If CurrentCode = "" Then
            AutoCodeId = 1
        Else
            AutoCodeId = dt.Tables(0).Rows(0).Item(0)
            AutoCodeId = CDbl(AutoCodeId) + 1
        End If
        da.Dispose()
        dt.Dispose()
        cmd.Dispose()

        Return AutoCodeId
    End Function
    ''' <summary>
    ''' Daily invoice number made of one letter and a two-digit count. dtpDate2 is forced to today,
    ''' and the highest InvNo for today and DetailsFrom is read. When there is none, the result is
    ''' "A01". Otherwise the letter is kept and the rest is incremented and padded, so "A07" becomes
    ''' "A08".
    ''' </summary>
    Private Function AutoCodeInvNo() As String
        dtpDate2.Value = Today
        ' The invariant yyyy-MM-dd format inside # delimiters keeps the date literal independent
        ' of the machine's regional settings.
        strQuery = "Select max(InvNo) from tblInvestigationMaster where DetailsFrom= '" & DetailsFrom & " ' and dated2 = # " & dtpDate2.Value.ToString("yyyy-MM-dd", System.Globalization.CultureInfo.InvariantCulture) & " #  "
        Dim dt As New DataSet
        Dim cmd As New OleDb.OleDbCommand(strQuery, conSoft)
        Dim da As New OleDb.OleDbDataAdapter(cmd)
        da.Fill(dt)
        Dim CurrentCode As String = IIf(IsDBNull(cmd.ExecuteScalar()), "", cmd.ExecuteScalar)
        If CurrentCode = "" Then
            AutoCodeInvNo = "A01"
        Else
            AutoCodeInvNo = dt.Tables(0).Rows(0).Item(0)
            Dim l1 As String = Mid(AutoCodeInvNo, 1, 1)
            ' Mid from position 2, with the full length as the count, takes everything after the
            ' letter, so "A07" gives "07".
            Dim l2 As String = Mid(AutoCodeInvNo, 2, AutoCodeInvNo.Length)
            AutoCodeInvNo = CDbl(l2) + 1
            ' The "00" format pads to two digits but never truncates. "B99" has no rollover rule
            ' here and would give "B100".
            AutoCodeInvNo = Format(CDec(AutoCodeInvNo), "00")
            AutoCodeInvNo = l1 & AutoCodeInvNo
            ' For one CompanyName value, each letter series ends at 30 and moves to the next
            ' letter: A30 becomes B01, and so on up to D30 becoming E01. Every other CompanyName
            ' rolls over only from A99 to B01.
            If CompanyName = "Poly Clinic" Then
                If CurrentCode = "A30" Then
                    AutoCodeInvNo = "B01"
                ElseIf CurrentCode = "B30" Then
                    AutoCodeInvNo = "C01"
                ElseIf CurrentCode = "C30" Then
                    AutoCodeInvNo = "D01"
                ElseIf CurrentCode = "D30" Then
                    AutoCodeInvNo = "E01"
                End If
            Else
                If CurrentCode = "A99" Then
                    AutoCodeInvNo = "B01"
                End If
            End If

        End If
        ' Upper-casing makes a lower-case letter stored in the database come back as a capital.
        AutoCodeInvNo = UCase(AutoCodeInvNo)
        da.Dispose()
        dt.Dispose()
        cmd.Dispose()

        Return AutoCodeInvNo
    End Function
    ''' <summary>
    ''' Dues id made of "D" plus five digits. The text after the first character is incremented, so
    ''' "D00041" becomes "D00042". An empty table gives "D00001". The table maximum is read with no
    ''' filter.
    ''' </summary>
    Private Function AutoCodeDuesId() As String
        strQuery = "Select max(DuesId) from tblDuesMaster "
        Dim dt As New DataSet
        Dim cmd As New OleDb.OleDbCommand(strQuery, conSoft)
        Dim da As New OleDb.OleDbDataAdapter(cmd)
        da.Fill(dt)
        Dim CurrentCode As String = IIf(IsDBNull(cmd.ExecuteScalar()), "", cmd.ExecuteScalar)
        If CurrentCode = "" Then
            AutoCodeDuesId = "D00001"
        Else
            AutoCodeDuesId = dt.Tables(0).Rows(0).Item(0)
            Dim l2 As String = Mid(AutoCodeDuesId, 2, AutoCodeDuesId.Length)
            AutoCodeDuesId = CDbl(l2) + 1
            l2 = Format(CInt(AutoCodeDuesId), "00000")
            AutoCodeDuesId = "D" &
            l2
        End If


        da.Dispose()
        dt.Dispose()
        cmd.Dispose()
        Return AutoCodeDuesId
    End Function

    ''' <summary>
    ''' Same "letter plus five digits" scheme, with a "C" prefix. It reads max(InvNo) from the
    ''' master rows of the current DetailsFrom, so "C00012" becomes "C00013", and no rows gives
    ''' "C00001".
    ''' </summary>
    Private Function AutoCodeChallanNo() As String
        strQuery = "Select max(InvNo) from tblInvestigationMaster Where DetailsFrom = '" & DetailsFrom & "' "
        Dim dt As New DataSet
        Dim cmd As New OleDb.OleDbCommand(strQuery, conSoft)
        Dim da As New OleDb.OleDbDataAdapter(cmd)
        da.Fill(dt)
        Dim CurrentCode As String = IIf(IsDBNull(cmd.ExecuteScalar()), "", cmd.ExecuteScalar)
        If CurrentCode = "" Then
            AutoCodeChallanNo = "C00001"
        Else
            AutoCodeChallanNo = dt.Tables(0).Rows(0).Item(0)
            Dim l2 As String = Mid(AutoCodeChallanNo, 2, AutoCodeChallanNo.Length)
            AutoCodeChallanNo = CDbl(l2) + 1
            l2 = Format(CInt(AutoCodeChallanNo), "00000")
            AutoCodeChallanNo = "C" & l2
        End If
        da.Dispose()
        dt.Dispose()
        cmd.Dispose()
        Return AutoCodeChallanNo
    End Function
    ''' <summary>
    ''' Sets the shared Highlight flag that Save stores. Val reads the leading number of the result,
    ''' so "11 g/dl" gives 11, and text with no leading number gives 0. "Female" is checked against
    ''' FMin/FMax, and any other sex text, including empty, against MMin/MMax. For example, with
    ''' FMin 12 and FMax 16, "11" gives "Y". Only on a new save is the Extention unit appended after
    ''' a space. On Error Resume Next silently skips any statement that fails.
    ''' </summary>
    Private Sub ResultHighlight()
        On Error Resume Next
        If flagSave Then
            If cboSex.Text = "Female" Then
                If Val(txtInvestigation.Text) < Val(FMin) Or Val(txtInvestigation.Text) > Val(FMax) Then
                    txtInvestigation.Text = txtInvestigation.Text & " " & Extention
                    Highlight = "Y"
                Else
                    txtInvestigation.Text = txtInvestigation.Text & " " & Extention
                    Highlight = "N"
                End If
            Else
                If Val(txtInvestigation.Text) < Val(MMin) Or Val(txtInvestigation.Text) > Val(MMax) Then
                    txtInvestigation.Text = txtInvestigation.Text & " " & Extention
                    Highlight = "Y"
                Else
                    txtInvestigation.Text = txtInvestigation.Text & " " & Extention
                    Highlight = "N"
                End If
            End If
        Else
            If cboSex.Text = "Female" Then
                If Val(txtInvestigation.Text) < Val(FMin) Or Val(txtInvestigation.Text) > Val(FMax) Then
                    Highlight = "Y"
                Else
                    Highlight = "N"
                End If
            Else
                If Val(txtInvestigation.Text) < Val(MMin) Or Val(txtInvestigation.Text) > Val(MMax) Then
                    Highlight = "Y"
                Else
                    Highlight = "N"
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Writes one test result row. When flagSave is True, it inserts a row with the next Sl for the
    ''' current Id. Otherwise it updates the row keyed by txtId and the Sl field, which GridClick
    ''' and loadSave populate. Printable is blank for the listed special test names and "Y" for all
    ''' others.
    ''' </summary>
    Private Sub Save()
        Dim Printable As String
        Dim Values() As String = {}
        If cboTest.Text = "Urine" Then
            Printable = ""
        ElseIf cboTest.Text = "Culture" Then
            Printable = ""
        ElseIf cboTest.Text = "Stool" Then
            Printable = ""
        ElseIf cboTest.Text = "Seminal Fluid" Then
            Printable = ""
        ElseIf cboTest.Text = "CBC" Then
            Printable = ""
        ElseIf cboTest.Text = "Body Fluid" Then
            Printable = ""
        ElseIf cboTest.Text = "FNAC" Then
            Printable = ""
        ElseIf cboTest.Text = "PAP" Then
            Printable = ""
        ElseIf cboTest.Text = "24 Hrs" Then
            Printable = ""
        ElseIf cboTest.Text = "Haemotology." Then
            Printable = ""
        Else
            Printable = "Y"
        End If

        ' A group found in tblSplReport forces Printable to blank, whatever the test name.
        If isidexist("Select count(Groupp) from tblSplReport where  Groupp = '" & cboGroup.Text.Replace("'", "''") & "' ") Then
            Printable = ""
        End If
        Try
            If txtCharge.Text <> "" Then
                txtCharge.Text = Format(CDec(txtCharge.Text), "0.00")
            End If
            If flagSave Then
                ' The Sl is taken just before the insert, so it is one more than the current
                ' maximum for this Id.
                var2 = AutoCodeSl()
                strQuery = "insert into tblInvestigation(UserIdNew,Id,InvNo,Dated,Sl,GroupId,Groupp,Test,Investigation,Range,Charge,Printable,Highlight) values(?," & txtId.Text & ",?,?,?,?,?,?,?,?,?,?,?)"
                ' These two exact entries are stored as the plain words "Negative" and "Positive".
                If txtInvestigation.Text = "nNegative" Then
                    txtInvestigation.Text = "Negative"
                ElseIf txtInvestigation.Text = "pPositive" Then
                    txtInvestigation.Text = "Positive"
                End If
                ' Id is concatenated into the SQL, so the twelve values must match the twelve ?
                ' placeholders in column order. Dated is stored as the picker value converted with
                ' CStr, so it follows the current culture's date format.
                Values = New String() {UserId, txtInvNo.Text, CStr(DtpDate.Value), var2, GroupId, cboGroup.Text, cboTest.Text, txtInvestigation.Text, txtRange.Text, txtCharge.Text, Printable, Highlight}
            ElseIf Not flagSave Then
                strQuery = "update tblInvestigation set UserIdUpdate=?,InvNo=?,GroupId=?,Groupp=?,Test=?,Investigation=?,Range=?,Charge=?,Printable=?,Highlight=? where  Id=" & txtId.Text & " and Sl=" & Sl & " "
                ' Ten values for the ten placeholders, in the order of the set list. Id and Sl are
                ' taken from the where clause.
                Values = New String() {UserId, txtInvNo.Text, GroupId, cboGroup.Text, cboTest.Text, txtInvestigation.Text, txtRange.Text, txtCharge.Text, Printable, Highlight}
            Else
                MsgBox("Invalid Update")
            End If
            ' The shared connection is opened if needed and is left open afterwards.
            If conSoft.State = ConnectionState.Closed Then
                conSoft.Open()
            End If
            dbSqlCommand = New OleDb.OleDbCommand
            dbSqlCommand.Connection = conSoft
            dbSqlCommand.CommandText = strQuery
            dbSqlCommand.CommandType = CommandType.Text
            For Each Value As String In Values
                ' OleDb binds parameters by position, not by name. If(Value, "") turns a Nothing
                ' entry, such as an unset Highlight, into an empty string.
                dbSqlCommand.Parameters.AddWithValue("?", If(Value, ""))
            Next
            dbSqlCommand.ExecuteNonQuery()
            ' The grid is refreshed only after a successful execute. A failure shows the exception
            ' message, and the grid and lblMsg are left unchanged.
            fillgrid()
            If flagSave Then
                lblMsg.Text = "Save successfully"
            ElseIf Not flagSave Then
                lblMsg.Text = "Update successfully"
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
