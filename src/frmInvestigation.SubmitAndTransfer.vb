' Saves an investigation invoice (a master row in tblInvestigationMaster plus test lines in
' tblInvestigation) and loads it back into the form. The methods share the conSoft connection and
' the form-level strQuery and dbSqlCommand, and each builds a fresh command from them. flagSubmit
' and flagSave choose between insert and update. TransferToSoft1 copies the current entry with
' SaveTransfer then SubmitTransfer, but only while the day's quota from loadTranfer exceeds that
' day's invoice count. Most methods catch their own errors, show the message and return, so a
' failed write does not reach the caller.
Imports System.Data.OleDb
Imports System.Data
Imports System.Drawing.Printing
Partial Public Class frmInvestigation
    Inherits System.Windows.Forms.Form
#Region "Primary Fuctions"

    ''' <summary>
    ''' Marks the invoice in txtId as fully paid. If a row with that Id already has FullPaid 'Y', it
    ''' warns and writes nothing. Val of an empty box is 0, so an empty txtId checks and updates Id
    ''' 0.
    ''' </summary>
    Private Sub FullPaid()
        Dim values As Object() = New Object() {}
        Try
            If isidexist("select count(Id) from tblInvestigationMaster where FullPaid='Y' and Id = " & Val(txtId.Text) & "  ") = True Then
                MsgBox("Full already paid.")
                Exit Sub
            End If
            ' OleDb parameters bind by position, not by name, so values must list UserId first and
            ' the Id second to match the two ? marks.
            strQuery = "update tblInvestigationMaster set UserIdUpdate=?,FullPaid='Y' where Id= ? "
            values = New Object() {UserId, Val(txtId.Text)}
            If conSoft.State = ConnectionState.Closed Then conSoft.Open()
            dbSqlCommand = New OleDbCommand
            dbSqlCommand.Connection = conSoft
            dbSqlCommand.CommandText = strQuery
            dbSqlCommand.CommandType = CommandType.Text
            For Each value As Object In values
                ' If(value, "") turns Nothing into an empty string, so no parameter is built from
                ' Nothing.
                dbSqlCommand.Parameters.AddWithValue("?", If(value, ""))
            Next
            dbSqlCommand.ExecuteNonQuery()
            lblMsg.Text = "Paid successfully"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Flags every master row whose InvNo equals txtInvNo as printed; it keys on invoice number,
    ''' not Id.
    ''' </summary>
    Private Sub PrintSave()
        Try
            strQuery = "update tblInvestigationMaster set Print='Y' where InvNo= ? "
            If conSoft.State = ConnectionState.Closed Then conSoft.Open()
            dbSqlCommand = New OleDbCommand
            dbSqlCommand.Connection = conSoft
            dbSqlCommand.CommandText = strQuery
            dbSqlCommand.CommandType = CommandType.Text
            dbSqlCommand.Parameters.AddWithValue("?", txtInvNo.Text)
            dbSqlCommand.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Writes the master row keyed by Id after tidying the text boxes and recomputing the amounts,
    ''' so the saved figures always come from the form's current totals.
    ''' </summary>
    Private Sub Submit()
        Dim Three As String
        Dim values As Object() = New Object() {}
        Try
            ' Doctor carries the "Dr." prefix when chkDr is ticked, while cboDoctor.Text goes
            ' unprefixed into the Doc column, so both forms are stored.
            If chkDr.Checked = True Then Doctor = "Dr." & cboDoctor.Text Else Doctor = cboDoctor.Text

            ' Three is "N" for the four named sample tests and "Y" for any other test name.
            Select Case cboTest.Text
                Case "Urine" : Three = "N"
                Case "Stool" : Three = "N"
                Case "Seminal Fluid" : Three = "N"
                Case "Culture" : Three = "N"
                Case Else : Three = "Y"
            End Select
            ' vbProperCase capitalises the first letter of each word, so "john smith" becomes
            ' "John Smith" both on screen and in the saved row.
            txtRemarks.Text = StrConv(txtRemarks.Text, vbProperCase, 3)
            txtPatient.Text = StrConv(txtPatient.Text, vbProperCase, 3)
            txtAddress.Text = StrConv(txtAddress.Text, vbProperCase, 3)

            ' CDec throws on empty or non-numeric text, so an empty total or charge raises an
            ' error here and the catch skips the whole save.
            txtPaybleAmount.Text = Val(txtTotal.Text) - Val(txtAdvance.Text)
            txtTotal.Text = Format(CDec(txtTotal.Text), "0.00")
            txtCharge.Text = Format(CDec(txtCharge.Text), "0.00")
            txtPaybleAmount.Text = Format(CDec(txtPaybleAmount.Text), "0.00")
            ' Empty advance and discount boxes are set to "0.00" directly, because CDec("") would
            ' throw.
            If txtAdvance.Text = "" Then
                txtAdvance.Text = "0.00"
            Else
                txtAdvance.Text = Format(CDec(txtAdvance.Text), "0.00")
            End If
            If txtLess.Text = "" Then
                txtLess.Text = "0.00"
            Else
                txtLess.Text = Format(CDec(txtLess.Text), "0.00")
            End If
            ' This overwrites the formatted value from above with an unformatted number: Total
            ' 500.00, Advance 100.00 and Less 50.00 give 500 - (100 + 50), which the box shows as
            ' "350", not "350.00".
            txtPaybleAmount.Text = Val(txtTotal.Text) - (Val(txtAdvance.Text) + Val(txtLess.Text))
            ' On submit, an Id with no existing row is inserted and an existing one is updated, so
            ' submitting the same Id twice does not create a duplicate.
            If flagSubmit = True Then
                If isidexist("Select count(Id) from tblInvestigationMaster where  Id = " & Val(txtId.Text) & "") = False Then
                    strQuery = "insert into tblInvestigationMaster(UserIdNew,DetailsFrom,Id,InvNo,Dated,Dated2,DeliveryDateTime,Patient,Address,Doc,Items,Remarks,R1,R2,R3,R4,R5,Total,Advance,PaybleAmount,Less,AgeSex,SampleType,TestName,Dr,Doctor) " & _
                                       "values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)"
                    ' The values follow the 26-column list in order. Dated takes DtpDate's
                    ' displayed text, while Dated2 takes CStr of dtpDate2's DateTime, which
                    ' includes the time in the current culture's format.
                    values = New Object() {UserId, DetailsFrom, Val(txtId.Text), txtInvNo.Text, DtpDate.Text, CStr(dtpDate2.Value), txtDelivaryDateTime.Text, txtPatient.Text, txtAddress.Text, cboDoctor.Text, txtItems.Text, txtRemarks.Text, txtRemarks1.Text, txtRemarks2.Text, txtRemarks3.Text, Four, Five, txtTotal.Text, txtAdvance.Text, txtPaybleAmount.Text, txtLess.Text, txtAgeSex.Text, cboSampleType.Text, txtTestName.Text, chkDr.Checked, Doctor}
                Else
                    strQuery = "update tblInvestigationMaster set UserIdUpdate=?,InvNo=?,Patient=?,Address=?,Doc=?,Items=?,Remarks=?,R1=?,R2=?,R3=?,R4=?,R5=?,Total=?,Advance=?,PaybleAmount=?,Less=?,AgeSex=?,SampleType=?,TestName=?,Dr=?,Doctor=? where  Id=?"
                    values = New Object() {UserId, txtInvNo.Text, txtPatient.Text, txtAddress.Text, cboDoctor.Text, txtItems.Text, txtRemarks.Text, txtRemarks1.Text, txtRemarks2.Text, txtRemarks3.Text, Four, Five, txtTotal.Text, txtAdvance.Text, txtPaybleAmount.Text, txtLess.Text, txtAgeSex.Text, cboSampleType.Text, txtTestName.Text, chkDr.Checked, Doctor, Val(txtId.Text)}
                End If
            End If
            If flagSubmit = False Then
                strQuery = "update tblInvestigationMaster set UserIdUpdate=?,InvNo=?,Patient=?,Address=?,Doc=?,Items=?,Remarks=?,R1=?,R2=?,R3=?,R4=?,R5=?,Total=?,Advance=?,PaybleAmount=?,Less=?,AgeSex=?,SampleType=?,TestName=?,Dr=?,Doctor=? where  Id=?"
                values = New Object() {UserId, txtInvNo.Text, txtPatient.Text, txtAddress.Text, cboDoctor.Text, txtItems.Text, txtRemarks.Text, txtRemarks1.Text, txtRemarks2.Text, txtRemarks3.Text, Four, Five, txtTotal.Text, txtAdvance.Text, txtPaybleAmount.Text, txtLess.Text, txtAgeSex.Text, cboSampleType.Text, txtTestName.Text, chkDr.Checked, Doctor, Val(txtId.Text)}
            End If
            ' The connection is opened only if closed and is left open afterwards for later calls.
            If conSoft.State = ConnectionState.Closed Then conSoft.Open()

            dbSqlCommand = New OleDbCommand
            dbSqlCommand.Connection = conSoft
            dbSqlCommand.CommandText = strQuery
            dbSqlCommand.CommandType = CommandType.Text
            For Each value As Object In values
                dbSqlCommand.Parameters.AddWithValue("?", If(value, ""))
            Next
            dbSqlCommand.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Sets the status label to "Completed." and stores that same text as Status for the row with
    ''' txtId's Id. There is no Try and no open check, so conSoft must already be open, and any
    ''' error reaches the caller.
    ''' </summary>
    Private Sub SaveStatus()
        lblStatus.Text = "Completed."
        strQuery = "update tblInvestigationMaster set Status=? where Id=?"
        dbSqlCommand = New OleDbCommand
        dbSqlCommand.Connection = conSoft
        dbSqlCommand.CommandText = strQuery
        dbSqlCommand.CommandType = CommandType.Text
        dbSqlCommand.Parameters.AddWithValue("?", lblStatus.Text)
        dbSqlCommand.Parameters.AddWithValue("?", Val(txtId.Text))
        dbSqlCommand.ExecuteNonQuery()
    End Sub

    ''' <summary>
    ''' Writes one test line to tblInvestigation. With flagSave it inserts under a new serial;
    ''' otherwise it rewrites the line matching txtInvNo and TransferSl.
    ''' </summary>
    Private Sub SaveTransfer()
        Dim values As Object() = New Object() {}
        Try
            ' An empty charge is left as "" rather than formatted, since CDec("") would throw.
            If txtCharge.Text <> "" Then
                txtCharge.Text = Format(CDec(txtCharge.Text), "0.00")
            End If


            If flagSave = True Then
                ' TransferSl is refreshed only on insert. The update branch relies on the
                ' TransferSl already held from an earlier insert or load.
                TransferSl = AutoCodeSl()
                strQuery = "insert into tblInvestigation(UserIdNew,InvNo,Sl,GroupId,Groupp,TestId,Test,Investigation,Range,Charge) values(?,?,?,?,?,?,?,?,?,?)"
                values = New Object() {UserId, txtInvNo.Text, TransferSl, GroupId, cboGroup.Text, TestId, cboTest.Text, txtInvestigation.Text, txtRange.Text, txtCharge.Text}
            ElseIf flagSave = False Then
                ' The update matches on InvNo and the current TransferSl, so only that line of the
                ' invoice gets these values.
                strQuery = "update tblInvestigation set UserIdUpdate=?,InvNo=?,Sl=?,GroupId=?,Groupp=?,TestId=?,Test=?,Investigation=?,Range=?,Charge=? where InvNo= ? and Sl= ? "
                values = New Object() {UserId, txtInvNo.Text, TransferSl, GroupId, cboGroup.Text, TestId, cboTest.Text, txtInvestigation.Text, txtRange.Text, txtCharge.Text, txtInvNo.Text, TransferSl}
            Else
                MsgBox("Invalid Update")
            End If

            If conSoft.State = ConnectionState.Closed Then conSoft.Open()
            dbSqlCommand = New OleDbCommand
            dbSqlCommand.Connection = conSoft
            dbSqlCommand.CommandText = strQuery
            dbSqlCommand.CommandType = CommandType.Text
            For Each value As Object In values
                dbSqlCommand.Parameters.AddWithValue("?", If(value, ""))
            Next
            dbSqlCommand.ExecuteNonQuery()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Writes the master row for the copied entry, keyed by InvNo rather than Id.
    ''' </summary>
    Private Sub SubmitTransfer()
        Dim values As Object() = New Object() {}
        Try

            txtRemarks.Text = StrConv(txtRemarks.Text, vbProperCase, 3)
            txtPatient.Text = StrConv(txtPatient.Text, vbProperCase, 3)
            txtAddress.Text = StrConv(txtAddress.Text, vbProperCase, 3)
            ' CDec fails on an empty payable box and aborts before any write, even though the
            ' value is recomputed on the next line.
            txtPaybleAmount.Text = Format(CDec(txtPaybleAmount.Text), "0.00")

            ' Unlike Submit, this result keeps two decimals: Total 500, Advance 100 and Less 50
            ' give "350.00".
            txtPaybleAmount.Text = Format(Val(txtTotal.Text) - (Val(txtAdvance.Text) + Val(txtLess.Text)), "0.00")

            If flagSubmit = True Then
                ' The insert stores Dated as CStr of the full DateTime and sets neither Id nor
                ' Less. The update below leaves Total and Advance unchanged.
                strQuery = "insert into tblInvestigationMaster(UserIdNew,DetailsFrom,InvNo,Dated,Patient,Address,Doctor,Items,Remarks,Total,Advance,PaybleAmount) values(?,?,?,?,?,?,?,?,?,?,?,?)"
                values = New Object() {UserId, DetailsFrom, txtInvNo.Text, CStr(DtpDate.Value), txtPatient.Text, txtAddress.Text, cboDoctor.Text, txtItems.Text, txtRemarks.Text, txtTotal.Text, txtAdvance.Text, txtPaybleAmount.Text}
            ElseIf flagSubmit = False Then
                strQuery = "update tblInvestigationMaster set UserIdUpdate=?,InvNo=?,Dated=?,Patient=?,Address=?,Doc=?,Items=?,Remarks=?,PaybleAmount=? where InvNo=?  "
                values = New Object() {UserId, txtInvNo.Text, CStr(DtpDate.Value), txtPatient.Text, txtAddress.Text, cboDoctor.Text, txtItems.Text, txtRemarks.Text, txtPaybleAmount.Text, txtInvNo.Text}
            Else
                MsgBox("Invalid Update")
            End If

            If conSoft.State = ConnectionState.Closed Then conSoft.Open()

            dbSqlCommand = New OleDbCommand
            dbSqlCommand.Connection = conSoft
            dbSqlCommand.CommandText = strQuery
            dbSqlCommand.CommandType = CommandType.Text
            For Each value As Object In values
                dbSqlCommand.Parameters.AddWithValue("?", If(value, ""))
            Next
            dbSqlCommand.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Puts the number of tblInvestigation lines carrying txtId's Id into txtItems. Row 0, column 0
    ''' holds the single count value.
    ''' </summary>
    Private Sub CountItem()
        Try
            strQuery = "select count(*) from tblInvestigation where  Id=" & Val(txtId.Text) & " "
            mytable = getSQLResult(strQuery, False)
            txtItems.Text = mytable.Rows(0).Item(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Sets NoOfInv from the first row the query returns, or "" when there are no rows. Later,
    ''' Val("") reads that as 0, so no copy is made.
    ''' </summary>
    Private Sub loadTranfer(ByVal strsql As String)
        Dim daShow As OleDbDataAdapter
        Try
            Dim dsShow As New DataSet
            dsShow.Clear()
            daShow = New OleDbDataAdapter(strsql, conSoft)
            daShow.Fill(dsShow, "tblTransfer")
            If dsShow.Tables("tblTransfer").Rows.Count > 0 Then
                With dsShow.Tables("tblTransfer").Rows(0)
                    NoOfInv = .Item("NoOfInv").ToString
                End With
            Else
                NoOfInv = ""
            End If
            daShow.Dispose()
            dsShow.Dispose()
            Exit Sub
        Catch
            MsgBox(Err.Description)
        End Try
    End Sub
#End Region

#Region "Secendery Function"

    ''' <summary>
    ''' Copies the current entry only while the day's quota is unused. It counts invoices through
    ''' getSQLResultStart after StartingConnection1, whereas the writes go through conSoft.
    ''' </summary>
    Private Sub TransferToSoft1()
        Try
            StartingConnection1()
            ' The day of the month of the entry date, whatever the date's text form.
            Days = DtpDate.Value.Day
            Dim DateSmall As String
            DateSmall = Format(Now, "d-MMM-yyyy")
            DateSmall = Mid(DateSmall, 3, 3)
            ' Days is concatenated inside quotes, so the tblTransfer lookup compares it as text.
            loadTranfer("Select * from tblTransfer where Days = '" & Days & "'")
            ' Counts master rows dated on DtpDate's calendar day using the half-open range from
            ' that midnight to the next. The escaped slashes keep "/" in the #MM/dd/yyyy# literal
            ' whatever the culture's date separator is.
            strQuery = "select count(*) from tblInvestigationMaster where Dated >= #" & Format(DtpDate.Value.Date, "MM\/dd\/yyyy") & "# and Dated < #" & Format(DtpDate.Value.Date.AddDays(1), "MM\/dd\/yyyy") & "# "
            mytable = getSQLResultStart(strQuery, False)
            TransferNoOfInv = mytable.Rows(0).Item(0)
            ' Copying happens only while the quota in tblTransfer is greater than the number of
            ' invoices already stored for this date, compared as numbers. Lines are written before
            ' the master.
            If Val(NoOfInv) > Val(TransferNoOfInv) Then
                SaveTransfer()
                SubmitTransfer()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Renames every master row whose InvNo equals txtSearch to a number from AutoCodeChallanNo and
    ''' marks it as coming from 'Challan'.
    ''' </summary>
    Private Sub InvTransferToSalesMaster()
        Try
            Dim strNumber As String
            strNumber = AutoCodeChallanNo()

            strQuery = "update tblInvestigationMaster set DetailsFrom='Challan',InvNo=? where InvNo=?  "
            If conSoft.State = ConnectionState.Closed Then conSoft.Open()
            dbSqlCommand = New OleDbCommand
            dbSqlCommand.Connection = conSoft
            dbSqlCommand.CommandText = strQuery
            dbSqlCommand.CommandType = CommandType.Text
            dbSqlCommand.Parameters.AddWithValue("?", If(strNumber, ""))
            dbSqlCommand.Parameters.AddWithValue("?", txtSearch.Text)
            dbSqlCommand.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Does the same for the line rows in tblInvestigation. It takes its own number from
    ''' AutoCodeChallanNo instead of sharing the one used for the master rows.
    ''' </summary>
    Private Sub InvTransferToSalesDetails()
        Try


            Dim strNumber As String
            strNumber = AutoCodeChallanNo()
            strQuery = "update tblInvestigation set DetailsFrom='Challan',InvNo=? where InvNo=?  "
            If conSoft.State = ConnectionState.Closed Then conSoft.Open()
            dbSqlCommand = New OleDbCommand
            dbSqlCommand.Connection = conSoft
            dbSqlCommand.CommandText = strQuery
            dbSqlCommand.CommandType = CommandType.Text
            dbSqlCommand.Parameters.AddWithValue("?", If(strNumber, ""))
            dbSqlCommand.Parameters.AddWithValue("?", txtSearch.Text)
            dbSqlCommand.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Loads the first line the query returns into Sl, TestId, GroupId and the line's edit boxes.
    ''' When nothing matches, it clears all of them so no values from a previous line remain.
    ''' </summary>
    Private Sub loadSave(ByVal strsql As String)
        Dim daShow As OleDbDataAdapter
        Try
            Dim dsShow As New DataSet
            dsShow.Clear()
            daShow = New OleDbDataAdapter(strsql, conSoft)
            daShow.Fill(dsShow, "tblInvestigation")
            If dsShow.Tables("tblInvestigation").Rows.Count > 0 Then
                With dsShow.Tables("tblInvestigation").Rows(0)
                    Sl = .Item("Sl").ToString
                    TestId = .Item("TestId").ToString
                    cboTest.Text = .Item("Test").ToString
                    GroupId = .Item("GroupId").ToString
                    cboGroup.Text = .Item("Groupp").ToString


                    txtInvestigation.Text = .Item("Investigation").ToString
                    txtRange.Text = .Item("Range").ToString
                    txtCharge.Text = .Item("Charge").ToString

                End With
                daShow.Dispose()
                dsShow.Dispose()
            Else
                Sl = ""
                TestId = ""
                cboTest.Text = ""
                GroupId = ""
                cboGroup.Text = ""
                txtInvestigation.Text = ""
                txtRange.Text = ""
                txtCharge.Text = ""
                daShow.Dispose()
                dsShow.Dispose()
            End If
        Catch
            MsgBox(Err.Description)
        End Try
    End Sub
#End Region

#Region "Show In Grid"

    ''' <summary>
    ''' Binds the lines for txtId to the grid, ordered by serial. Nothing is reloaded when txtId is
    ''' empty, so the grid keeps whatever it showed before.
    ''' </summary>
    Private Sub fillgrid()
        Dim width As Integer()
        Try
            If txtId.Text <> "" Then
                strQuery = "SELECT Sl,Groupp, Test, Investigation, Range, Charge,Highlight as [HLT] FROM tblInvestigation WHERE Id= " & Val(txtId.Text) & " order by sl"
                mytable = getSQLResult(strQuery, False)
                gridDetails.DataSource = mytable
                ' New Integer(6) has upper bound 6, which gives seven widths. They apply in order
                ' to Sl, Groupp, Test, Investigation, Range, Charge and HLT.
                width = New Integer(6) {20, 100, 270, 100, 100, 90, 30}
                SetGridColWidth(mytable, gridDetails, width, "Ralridex")
                gridDetails.ReadOnly = True
                ' An empty grid takes no focus, by a click or by Focus: Mono's DataGrid fails entering
                ' it without rows and leaving it without a DataSource. It starts disabled, unbound.
                gridDetails.Enabled = mytable.Rows.Count > 0
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
#End Region
End Class
