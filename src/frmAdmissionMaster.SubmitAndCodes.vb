Option Strict Off
Option Explicit On
Imports System.Data.OleDb
Imports VB = Microsoft.VisualBasic
Partial Public Class frmAdmissionMaster
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Saves an admission record and keeps the fee and marks rows in step with it, and steps
    ''' through admission numbers. Submit checks the typed values, inserts or updates tblAdm
    ''' depending on flagInsert, and then calls FeeEntryUpdation. FeeEntryUpdation loads the class
    ''' fees through loadFee and inserts or updates the matching tblFeeStatus row. AutoCode and
    ''' AutoCodeFee build new numbers from the highest stored "A" or "E" code, while MaxCode,
    ''' MinCode, NextCode and PrevCode move txtAdmNo through the stored range. The shared fields
    ''' strQuery, var, Annual, Tution and Exam carry values between these methods, so each call can
    ''' overwrite what an earlier one left.
    ''' </summary>
    Private Sub FeeEntryUpdation()
        Dim values() As Object
        ' Both branches below write Annual, Tution and Exam into every month and exam column, so
        ' the fees for the current class are loaded first.
        Call loadFee("Select * from tblFeeStructure where Class=?", cboClass.Text)
        ' "Y" charges the monthly tuition and "F" records the year as paid at zero tuition. Any
        ' other value leaves tblFeeStatus untouched here.
        If txtContinue.Text = "Y" Then
            If txtRebate.Text <> "" And txtRebate.Text <> "0.00" Then
                ' The rebate comes off each month's tuition, e.g. tuition "500" and rebate "50.00"
                ' give 450 in all twelve month columns.
                Tution = Val(Tution) - Val(txtRebate.Text)
            End If
            ' Counting the rows for this admission decides between insert and update, so a second
            ' save rewrites the fee row instead of adding another.
            If GetParamResult("select count(AdmNo) from tblFeeStatus where  AdmNo = ? ", txtAdmNo.Text).Rows(0)(0) = 0 Then
                var = AutoCodeFee()
                ' PaidPrev is the literal 'Y'. The 23 values fill the ? marks in column order: Id,
                ' the six admission fields, Annual, twelve months from Apr to Mar, three exams and
                ' Status.
                strQuery = "Insert into tblFeeStatus(Id,AdmNo,Name,Class,S,Roll,Annual,Apr1,May1,Jun1,Jul1,Aug1,Sep1,Oct1,Nov1,Dec1,Jan1,Feb1,Mar1,Ex1,Ex2,Ex3,PaidPrev,Status) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,'Y',?)"
                values = New Object() {var, txtAdmNo.Text, txtCandidate.Text, cboClass.Text, cboSection.Text, txtRollNo.Text, "" & Annual, "" & Tution, "" & Tution, "" & Tution, "" & Tution, "" & Tution, "" & Tution, "" & Tution, "" & Tution, "" & Tution, "" & Tution, "" & Tution, "" & Tution, "" & Exam, "" & Exam, "" & Exam, cboStatus.Text}
            Else
                ' The existing Id and the paid flags are left as they were, so payments already
                ' marked stay after a re-save. AdmNo binds last, to the WHERE clause.
                strQuery = "Update tblFeeStatus set Name=?,Class=?,S=?,Roll=?,Annual=?,Apr1=?,May1=?,Jun1=?,Jul1=?,Aug1=?,Sep1=?,Oct1=?,Nov1=?,Dec1=?,Jan1=?,Feb1=?,Mar1=?,Ex1=?,Ex2=?,Ex3=?,Status=?  where AdmNo=?"
                values = New Object() {txtCandidate.Text, cboClass.Text, cboSection.Text, txtRollNo.Text, "" & Annual, "" & Tution, "" & Tution, "" & Tution, "" & Tution, "" & Tution, "" & Tution, "" & Tution, "" & Tution, "" & Tution, "" & Tution, "" & Tution, "" & Tution, "" & Exam, "" & Exam, "" & Exam, cboStatus.Text, txtAdmNo.Text}
            End If
            Call GetParamResult(strQuery, values)
        ElseIf txtContinue.Text = "F" Then
            ' No rebate is applied in this branch, because tuition is stored as zero for every
            ' month.
            Tution = "0.00"
            If GetParamResult("select count(AdmNo) from tblFeeStatus where  AdmNo = ? ", txtAdmNo.Text).Rows(0)(0) = 0 Then
                var = AutoCodeFee()
                ' The twelve PaidApr to PaidMar flags are written as 'Y' literals, so only 23
                ' values bind here as well.
                strQuery = "Insert into tblFeeStatus(Id,AdmNo,Name,Class,S,Roll,Annual,Apr1,May1,Jun1,Jul1,Aug1,Sep1,Oct1,Nov1,Dec1,Jan1,Feb1,Mar1,Ex1,Ex2,Ex3,PaidApr,PaidMay,PaidJun,PaidJul,PaidAug,PaidSep,PaidOct,PaidNov,PaidDec,PaidJan,PaidFeb,PaidMar,Status) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,'Y','Y','Y','Y','Y','Y','Y','Y','Y','Y','Y','Y',?)"
                values = New Object() {var, txtAdmNo.Text, txtCandidate.Text, cboClass.Text, cboSection.Text, txtRollNo.Text, "" & Annual, "" & Tution, "" & Tution, "" & Tution, "" & Tution, "" & Tution, "" & Tution, "" & Tution, "" & Tution, "" & Tution, "" & Tution, "" & Tution, "" & Tution, "" & Exam, "" & Exam, "" & Exam, cboStatus.Text}
            Else
                ' Unlike the "Y" update, this one does not rewrite Name, but it does set every
                ' monthly paid flag to 'Y'.
                strQuery = "Update tblFeeStatus set Class=?,S=?,Roll=?,Annual=?,Apr1=?,May1=?,Jun1=?,Jul1=?,Aug1=?,Sep1=?,Oct1=?,Nov1=?,Dec1=?,Jan1=?,Feb1=?,Mar1=?,Ex1=?,Ex2=?,Ex3=?,PaidApr='Y',PaidMay='Y',PaidJun='Y',PaidJul='Y',PaidAug='Y',PaidSep='Y',PaidOct='Y',PaidNov='Y',PaidDec='Y',PaidJan='Y',PaidFeb='Y',PaidMar='Y',Status=?  where AdmNo=?"
                values = New Object() {cboClass.Text, cboSection.Text, txtRollNo.Text, "" & Annual, "" & Tution, "" & Tution, "" & Tution, "" & Tution, "" & Tution, "" & Tution, "" & Tution, "" & Tution, "" & Tution, "" & Tution, "" & Tution, "" & Tution, "" & Exam, "" & Exam, "" & Exam, cboStatus.Text, txtAdmNo.Text}
            End If
            Call GetParamResult(strQuery, values)
        End If
    End Sub
    ''' <summary>
    ''' Marks the record with DeleteMode 'Y' and a timestamp instead of removing the row. Answering
    ''' No leaves the record unchanged.
    ''' </summary>
    Private Sub DeleteMode()
        Dim Response As System.Windows.Forms.DialogResult
        Dim Dateee As String
        Try
            Response = MessageBox.Show("Do you want to delete the record ?", "Soft", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If Response = System.Windows.Forms.DialogResult.No Then
                Exit Sub
            End If
            ' Now is turned into text in the current culture's date format before it goes into the
            ' SQL.
            Dateee = Now
            ' The row is chosen by the form-level Id, not by txtAdmNo.
            strQuery = "update tblAdm set DeleteMode='Y',DateTime1='" & Dateee & "' where Id='" & Id & "'  "
            dbSqlCommand = New OleDb.OleDbCommand
            dbSqlCommand.Connection = conSoft
            dbSqlCommand.CommandText = strQuery
            dbSqlCommand.CommandType = CommandType.Text
            dbSqlCommand.ExecuteNonQuery()
        Catch ex As Exception
            ' Errors are shown and not passed to the caller.
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Works like AutoCodeFee but on tblAdm with the prefix "A", e.g. "A0000041" becomes
    ''' "A0000042", and an empty table gives "A0000001". The result is also left in the shared var.
    ''' </summary>
    Private Function AutoCode() As String
        strQuery = "Select max(Id) from tblAdm "
        Dim dsSerial As DataSet = New DataSet
        Dim dbSqlCommand As New OleDbCommand(strQuery, conSoft)
        Dim dbSqlDataAdopter As New OleDbDataAdapter(dbSqlCommand)
        dbSqlDataAdopter.Fill(dsSerial)
        Dim vid As String = IIf(IsDBNull(dbSqlCommand.ExecuteScalar), "", dbSqlCommand.ExecuteScalar)
        If vid = "" Then
            var = "A0000001"
        Else
            var = vid
            Dim IDValue As String
            ' Drops the "A" before adding one. CDbl raises an error if the rest is not a number.
            IDValue = Mid(var, 2, var.Length)
            var = CDbl(IDValue) + 1
            IDValue = Format(CInt(var), "0000000")
            var = "A" & IDValue
        End If
        dbSqlDataAdopter.Dispose()
        dsSerial.Dispose()
        dbSqlCommand.Dispose()
        Return var
    End Function

    ''' <summary>
    ''' Puts the highest stored admission number into txtAdmNo, or blank on an empty table, without
    ''' adding one. Form load then loads that record. The return value is whatever var already held.
    ''' </summary>
    Private Function MaxCode() As String
        strQuery = "Select max(Id) from tblAdm "
        Dim dsSerial As DataSet = New DataSet
        Dim dbSqlCommand As New OleDbCommand(strQuery, conSoft)
        Dim dbSqlDataAdopter As New OleDbDataAdapter(dbSqlCommand)
        dbSqlDataAdopter.Fill(dsSerial)
        txtAdmNo.Text = IIf(IsDBNull(dbSqlCommand.ExecuteScalar), "", dbSqlCommand.ExecuteScalar)
        dbSqlDataAdopter.Dispose()
        dsSerial.Dispose()
        dbSqlCommand.Dispose()
        Return var
    End Function

    ''' <summary>
    ''' Same as MaxCode but with the lowest stored number.
    ''' </summary>
    Private Function MinCode() As String
        strQuery = "Select min(Id) from tblAdm "
        Dim dsSerial As DataSet = New DataSet
        Dim dbSqlCommand As New OleDbCommand(strQuery, conSoft)
        Dim dbSqlDataAdopter As New OleDbDataAdapter(dbSqlCommand)
        dbSqlDataAdopter.Fill(dsSerial)
        txtAdmNo.Text = IIf(IsDBNull(dbSqlCommand.ExecuteScalar), "", dbSqlCommand.ExecuteScalar)
        dbSqlDataAdopter.Dispose()
        dsSerial.Dispose()
        dbSqlCommand.Dispose()
        Return var
    End Function

    ''' <summary>
    ''' Moves txtAdmNo one number forward unless it already equals the highest stored Id, e.g.
    ''' "A0000007" becomes "A0000008". Only the seven-digit part is returned, and Nothing when no
    ''' step is taken.
    ''' </summary>
    Private Function NextCode() As String
        strQuery = "Select max(Id) from tblAdm "
        Dim IDValue As String
        Dim dsSerial As DataSet = New DataSet
        Dim dbSqlCommand As New OleDbCommand(strQuery, conSoft)
        Dim dbSqlDataAdopter As New OleDbDataAdapter(dbSqlCommand)
        dbSqlDataAdopter.Fill(dsSerial)
        Dim vid As String = IIf(IsDBNull(dbSqlCommand.ExecuteScalar), "", dbSqlCommand.ExecuteScalar)
        If vid <> txtAdmNo.Text Then
            IDValue = Mid(txtAdmNo.Text, 2, txtAdmNo.TextLength)
            IDValue = CDbl(IDValue) + 1
            IDValue = Format(CInt(IDValue), "0000000")
            txtAdmNo.Text = "A" & IDValue
        End If
        dbSqlDataAdopter.Dispose()
        dsSerial.Dispose()
        dbSqlCommand.Dispose()
        Return IDValue
    End Function

    ''' <summary>
    ''' Mirrors NextCode: it steps back one number unless txtAdmNo already holds the lowest Id, e.g.
    ''' "A0000008" becomes "A0000007".
    ''' </summary>
    Private Function PrevCode() As String
        strQuery = "Select min(Id) from tblAdm "
        Dim IDValue As String
        Dim dbSqlCommand As OleDbCommand
        Dim dbSqlDataAdopter As OleDbDataAdapter
        Dim dsSerial As DataSet = New DataSet
        dbSqlCommand = New OleDbCommand(strQuery, conSoft)
        dbSqlDataAdopter = New OleDbDataAdapter(dbSqlCommand)
        dbSqlDataAdopter.Fill(dsSerial)
        Dim vid As String = IIf(IsDBNull(dbSqlCommand.ExecuteScalar), "", dbSqlCommand.ExecuteScalar)
        If vid <> txtAdmNo.Text Then
            IDValue = Mid(txtAdmNo.Text, 2, txtAdmNo.TextLength)
            IDValue = CDbl(IDValue) - 1
            IDValue = Format(CInt(IDValue), "0000000")
            txtAdmNo.Text = "A" & IDValue
        End If
        dbSqlDataAdopter.Dispose()
        dsSerial.Dispose()
        dbSqlCommand.Dispose()
        Return IDValue
    End Function
    Private Sub Submit()
        Dim values() As Object
        Try
            ' The security amount is normalised before either branch, so both insert and update
            ' store two decimals.
            If txtSecurity.Text = "" Then
                txtSecurity.Text = "0.00"
            Else
                txtSecurity.Text = Format(CDec(txtSecurity.Text), "0.00")
            End If
            If flagInsert = True Then
                ' This duplicate test uses the text as typed. The test at 545 repeats it after
                ' padding.
                If GetParamResult("select count(Id) from tblAdm where  Id = ? ", txtAdmNo.Text).Rows(0)(0) > 0 Then
                    MsgBox("Admission No is already exists.")
                    txtCandidate.Focus()
                    Exit Sub
                End If
                ' A roll number of "0" skips the check, so many students in one class and section
                ' can share roll 0.
                If txtRollNo.Text <> "0" Then
                    strQuery = "select count(RollNo) from tblAdm where  Class = ? and Section1 = ? and RollNo = ? "
                    If GetParamResult(strQuery, cboClass.Text, cboSection.Text, txtRollNo.Text).Rows(0)(0) > 0 Then
                        MsgBox("This Roll No is already exists.")
                        txtRollNo.Focus()
                        Exit Sub
                    End If
                End If
                ' A bare number is padded as in the search, e.g. "45" becomes "A0000045".
                var = Mid(UCase(txtAdmNo.Text), 1, 1)
                If var <> "A" Then
                    txtAdmNo.Text = "A" & Format(CInt(txtAdmNo.Text), "0000000")
                End If
                ' With Option Strict Off, the text "8" is compared as a number. Only an
                ' eight-character number that is not yet stored lets the insert go on.
                If txtAdmNo.TextLength = "8" And GetParamResult("select count(Id) from tblAdm where  Id = ? ", txtAdmNo.Text).Rows(0)(0) = 0 Then
                    txtCandidate.Focus()
                Else
                    MsgBox("Please verify Admission No.")
                    txtAdmNo.Focus()
                    Exit Sub
                End If
                ' Thirty columns match thirty values in the same order. UserId is stored as text.
                strQuery = "insert into tblAdm(UserIdNew,Id,Dated,Candidate,Father,Mother,DOB,Gender,Class,Section1,RollNo,Address1,Address2,Contact1,Contact2,Continuee,Rebate,Bus,Category,FatherOccup,MotherOccup,Religion,Caste,ACardNo,BPLNo,Age,BSAdmNo,SecurityMoney,Status,Result) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)"
                values = New Object() {"" & UserId, txtAdmNo.Text, dtpDated.Text, txtCandidate.Text, txtFather.Text, txtMother.Text, dtpDob.Text, cboGender.Text, cboClass.Text, cboSection.Text, txtRollNo.Text, txtAddress1.Text, txtAddress2.Text, txtContact1.Text, txtContact2.Text, txtContinue.Text, txtRebate.Text, txtBus.Text, cboCategory.Text, txtFatherOccup.Text, txtMotherOccup.Text, txtReligion.Text, txtCaste.Text, txtAcardNo.Text, txtBPLNo.Text, txtAge.Text, txtBSAdmNo.Text, txtSecurity.Text, cboStatus.Text, cboResult.Text}
            Else
                If flagInsert = False Then
                    ' Id is set from the same txtAdmNo that picks the row in the WHERE clause, so
                    ' the key is written back unchanged.
                    strQuery = "update tblAdm set UserIdUpdate=?,Id=?,Dated=?,Candidate=?,Father=?,Mother=?,Dob=?,Gender=?,Class=?,Section1=?,RollNo=?,Address1=?,Address2=?,Contact1=?,Contact2=?,Continuee=?,Rebate=?,Bus=?,Category=?,FatherOccup=?,MotherOccup=?,Religion=?,Caste=?,ACardNo=?,BPLNo=?,Age=?,BSAdmNo=?,SecurityMoney=?,Status=?,Result=? where Id=?  "
                    values = New Object() {"" & UserId, txtAdmNo.Text, dtpDated.Text, txtCandidate.Text, txtFather.Text, txtMother.Text, dtpDob.Text, cboGender.Text, cboClass.Text, cboSection.Text, txtRollNo.Text, txtAddress1.Text, txtAddress2.Text, txtContact1.Text, txtContact2.Text, txtContinue.Text, txtRebate.Text, txtBus.Text, cboCategory.Text, txtFatherOccup.Text, txtMotherOccup.Text, txtReligion.Text, txtCaste.Text, txtAcardNo.Text, txtBPLNo.Text, txtAge.Text, txtBSAdmNo.Text, txtSecurity.Text, cboStatus.Text, cboResult.Text, txtAdmNo.Text}
                    ' Each of the six marks tables gets the new name, class, section and roll for
                    ' rows with this admission Id, before tblAdm itself is updated at 566.
                    Call GetParamResult("Update  tblMarks1 set Name1=?,Class1=?,Sec1=?,Roll1=?  where Id=?", txtCandidate.Text, cboClass.Text, cboSection.Text, txtRollNo.Text, txtAdmNo.Text)
                    Call GetParamResult("Update  tblMarks2 set Name2=?,Class2=?,Sec2=?,Roll2=?  where Id=?", txtCandidate.Text, cboClass.Text, cboSection.Text, txtRollNo.Text, txtAdmNo.Text)
                    Call GetParamResult("Update  tblMarks3 set Name3=?,Class3=?,Sec3=?,Roll3=?  where Id=?", txtCandidate.Text, cboClass.Text, cboSection.Text, txtRollNo.Text, txtAdmNo.Text)
                    Call GetParamResult("Update  tblMarks4 set Name4=?,Class4=?,Sec4=?,Roll4=?  where Id=?", txtCandidate.Text, cboClass.Text, cboSection.Text, txtRollNo.Text, txtAdmNo.Text)
                    Call GetParamResult("Update  tblMarks5 set Name5=?,Class5=?,Sec5=?,Roll5=?  where Id=?", txtCandidate.Text, cboClass.Text, cboSection.Text, txtRollNo.Text, txtAdmNo.Text)
                    Call GetParamResult("Update  tblMarks6 set Name6=?,Class6=?,Sec6=?,Roll6=?  where Id=?", txtCandidate.Text, cboClass.Text, cboSection.Text, txtRollNo.Text, txtAdmNo.Text)
                End If
            End If
            ' Runs whichever insert or update was built above with its values.
            Call GetParamResult(strQuery, values)
            ' The welcome text goes out only for a newly inserted record whose status is "New
            ' Student".
            If flagInsert = True And cboStatus.Text = "New Student" Then Call SMS()
            cmdNew.Enabled = True
            cmdUpdate.Enabled = True
            cmdDelete.Enabled = True
            cmdExit.Enabled = True
            cmdGrid.Enabled = True
            cmdSubmit.Enabled = False
            gridView.Visible = False
            cmdClose.Visible = False
            txtAdmNo.ReadOnly = True
            ' The fee row is written after the admission row and reads the same form values.
            Call FeeEntryUpdation()
            If flagInsert = True Then
                lblMsg.Text = "Save Successfully."
                cmdNew.Focus()
            Else
                ' On update, Continuee and Status are copied to the fee row even when txtContinue
                ' is neither "Y" nor "F".
                strQuery = "update tblFeeStatus set Continuee=?,Status=? where AdmNo=?  "
                Call GetParamResult(strQuery, txtContinue.Text, cboStatus.Text, txtAdmNo.Text)
                lblMsg.Text = "Update Successfully."
                cmdUpdate.Focus()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Sends one welcome text to the first contact number through a web request. The request string
    ''' is built from SMSUsername, SMSPassword, SenderID, the candidate's name and the number.
    ''' </summary>
    Private Sub SMS()
        Dim wClient As New System.Net.WebClient
        Dim str As String
        Dim sourceStream As IO.Stream
        Dim reader As IO.StreamReader
        Dim result As String
        If My.Computer.Network.IsAvailable Then
            ' With no first contact number nothing is sent, and no message is shown.
            If txtContact1.Text <> "" Then
                Dim msg As String = "Dear " & txtCandidate.Text & ", welcome to Greenfield Academy, Riverside"
                str = "http://203.0.113.10/blank/sms/user/urlsmstemp.php?username=" & SMSUsername & "&pass=" & SMSPassword & "&senderid=" & SenderID & "&message=" & msg & "&dest_mobileno=" & txtContact1.Text & "&response=Y"
                ' A message that cannot be sent is shown, and the admission is still saved.
                Try
                    ' The reply is read but not inspected, so any reply that comes back counts as
                    ' sent.
                    sourceStream = wClient.OpenRead(str)
                    reader = New System.IO.StreamReader(sourceStream)
                    result = reader.ReadToEnd()
                    sourceStream.Close()
                    reader.Close()
                    lblMsg.Text = "Message send successfully"
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If
        Else
            MsgBox("Internet is not connected.")
        End If
    End Sub
End Class
