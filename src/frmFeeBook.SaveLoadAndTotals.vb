Imports System.Data.OleDb

Partial Public Class frmFeeBook
    Inherits System.Windows.Forms.Form


#Region "Delete Mode"
    ''' <summary>
    ''' Marks the entry as deleted instead of removing it. DeleteMode becomes 'Y' and DateTime1
    ''' records when, for the row whose Id was kept by loadindividual. Answering No to the prompt
    ''' changes nothing.
    ''' </summary>
    Private Sub DeleteMode()
        Try
            Dim Result As DialogResult = MessageBox.Show("Do you want to delete the record ?", "Soft", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If Result = DialogResult.No Then Exit Sub
            ' Assigning Now to a String stores the date and time as text, in the current culture's
            ' format.
            Dim mydate As String = Now
            strQuery = "update tblFeeBook set DeleteMode='Y',DateTime1=? where Id=?"
            dbSqlCommand = New OleDbCommand
            dbSqlCommand.Connection = conSoft
            dbSqlCommand.CommandText = strQuery
            dbSqlCommand.CommandType = CommandType.Text
            ' OleDb binds the ? placeholders by position, not by name, so DateTime1 has to be
            ' added before Id.
            dbSqlCommand.Parameters.AddWithValue("@DateTime1", mydate)
            ' If(Id, "") passes an empty string when no entry has set Id yet.
            dbSqlCommand.Parameters.AddWithValue("@Id", If(Id, ""))
            dbSqlCommand.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message) : Exit Sub
        End Try
    End Sub
#End Region
#Region "MaxCode"
    ''' <summary>
    ''' Puts the highest EntryNo into txtEntryNo. When tblFeeBook has no rows, max returns NULL and
    ''' the box gets an empty string. delete uses this to move to the last remaining entry.
    ''' </summary>
    Private Sub MaxCode()
        strQuery = "Select max(EntryNo) from tblFeeBook "
        Dim ds As New DataSet
        Dim dbSqlCommand As New OleDbCommand(strQuery, conSoft)
        Dim dAdapt As New OleDbDataAdapter(dbSqlCommand)
        dAdapt.Fill(ds)
        txtEntryNo.Text = IIf(IsDBNull(dbSqlCommand.ExecuteScalar), "", dbSqlCommand.ExecuteScalar)
        dAdapt.Dispose()
        ds.Dispose()
        dbSqlCommand.Dispose()
    End Sub
#End Region

#Region "Auto Code"
    ''' <summary>
    ''' Works out the next entry number among rows with the current Status, then shows it and
    ''' returns it. Entry numbers are "E" plus seven digits, so their text order matches their
    ''' numeric order and max finds the latest one.
    ''' </summary>
    Private Function AutoCode() As String
        strQuery = "Select max(EntryNo) from tblFeeBook where Status='" & Status & "'"
        Dim ds As New DataSet
        Dim dbSqlCommand As New OleDbCommand(strQuery, conSoft)
        Dim dAdapt As New OleDbDataAdapter(dbSqlCommand)
        dAdapt.Fill(ds)
        var = IIf(IsDBNull(dbSqlCommand.ExecuteScalar), "", dbSqlCommand.ExecuteScalar)

        ' With no row for this Status, max gives NULL, which becomes "" above, so numbering starts
        ' at E0000001.
        If var = "" Then
            txtEntryNo.Text = "E0000001"
        Else
            ' Drops the leading letter and adds one. "E0000041" gives "0000041", then 42, which is
            ' padded to "0000042" and shown as "E0000042".
            var = Mid(var, 2, var.Length)
            var = CDbl(var) + 1
            Dim MyLen As String
            MyLen = var
            var = Format(CInt(var), "0000000")
            txtEntryNo.Text = "E" & var
        End If
        dAdapt.Dispose()
        ds.Dispose()
        dbSqlCommand.Dispose()
        Return txtEntryNo.Text
    End Function
#End Region ' Auto Code
#Region "AutoCodeSL1"
    ''' <summary>
    ''' Gives the next serial number: the largest Sl1 plus one, or 1 when there are no entries. Val
    ''' reads the leading number, so a largest Sl1 of 17 yields "18".
    ''' </summary>
    Private Function AutoCodeSL1() As String
        strQuery = "Select max(Sl1) from tblFeeBook "
        Dim ds As New DataSet
        Dim dbSqlCommand As New OleDbCommand(strQuery, conSoft)
        Dim dAdapt As New OleDbDataAdapter(dbSqlCommand)
        dAdapt.Fill(ds)
        ' This local var hides the form-level var that AutoCode uses, so the form-level value is
        ' left untouched here.
        Dim var As String
        var = IIf(IsDBNull(dbSqlCommand.ExecuteScalar), "", dbSqlCommand.ExecuteScalar)
        If var = "" Then
            txtSl1.Text = "1"
        Else
            txtSl1.Text = Val(var) + 1
        End If
        dAdapt.Dispose()
        ds.Dispose()
        dbSqlCommand.Dispose()
        Return txtSl1.Text
    End Function
#End Region

#Region "Submit"
    ''' <summary>
    ''' Checks the entry and totals it, updates the paid flags in tblFeeStatus and builds the
    ''' Against text. It then inserts a new tblFeeBook row or updates the loaded one, as flagInsert
    ''' says.
    ''' </summary>
    Private Sub Submit()
        Try
            ' The previous dues paid may not exceed what TotalPrevious found still owed. With
            ' PrevBal 500, entering 600 is refused and focus returns to the box.
            If Val(txtPrevious.Text) > Val(PrevBal) Then
                MsgBox("Previous Balance is (" & PrevBal & ") but you are entered (" & txtPrevious.Text & "). Please verify.")
                txtPrevious.Focus()
                Exit Sub
            End If
            ' Sl1 is converted with CDbl when saving, so an empty serial is stopped here.
            If txtSl1.Text = "" Then
                MsgBox("Please enter Serail No.")
                txtSl1.Focus()
                Exit Sub
            End If
            TotalMonthlyFee()

            ' A total of zero stops the save and sends focus to the late fine box. Val also turns
            ' an empty total into 0.
            If flagExit = False Then If Val(txtTotal.Text) = "0" Then MsgBox("Please verify") : txtLateFine.Focus() : Exit Sub
            If flagExit = False Then
                ' On an edit, the dues stored with the old entry are first set back to unpaid, and
                ' UpdateFullPaid then marks the current choices paid. A month removed from the
                ' entry therefore ends up unpaid, while a month that stays ends up paid.
                If flagInsert = False Then
                    UpdatePaidMonth()
                End If
                UpdateFullPaid()
                ' Against lists what was paid for, joined by ", ": previous dues, annual, the
                ' month range, then each exam. Starting from an empty Against, Prev, Annual and
                ' Apr to Jun give "Prev, Annual, Apr - Jun".
                If cboPrev.Text <> "" And cboPrev.Text <> "No" Then
                    Against = cboPrev.Text
                End If

                If cboAnnual.Text <> "" And cboAnnual.Text <> "No" Then
                    If Against = "" Then
                        Against = cboAnnual.Text
                    Else
                        Against = Against & ", " & cboAnnual.Text
                    End If
                End If
                If cboM1.Text <> "No" And cboM1.Text <> "" Then
                    If Against = "" Then
                        Against = cboM1.Text & " - " & cboM2.Text
                    Else
                        Against = Against & ", " & cboM1.Text & " - " & cboM2.Text
                    End If
                End If
                If cboEx1.Text <> "" And cboEx1.Text <> "No" Then
                    Against = If(Against = "", cboEx1.Text, Against & ", " & cboEx1.Text)
                End If
                If cboEx2.Text <> "" And cboEx2.Text <> "No" Then
                    Against = If(Against = "", cboEx2.Text, Against & ", " & cboEx2.Text)
                End If
                If cboEx3.Text <> "" And cboEx3.Text <> "No" Then
                    Against = If(Against = "", cboEx3.Text, Against & ", " & cboEx3.Text)
                End If

                If flagInsert = True Then
                    ' AutoCode fills txtEntryNo with the next number before the values are read.
                    AutoCode()
                    strQuery = "insert into tblFeeBook(UserIdNew,EntryNo,Sl1,Sl2,Dated,AdmNo,Name,Father,Class1,Section1,RollNo,Category,M1,M2,M3,M4,Prev,Ann,Exa1,Exa2,Exa3,Against,AdmForm,AdmFee,Annual,Tution,Pupil,PoorBoys,BookStationary,Bus,Donation,Health,Exam,Function,Library,Misc,Computer,Previous,LateFine,Total,Inwords,Remarks,Status,ServiceCharge) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)"
                    dbSqlCommand = New OleDbCommand(strQuery, conSoft)
                    ' Values are matched to the column list by position, so the boxes must stay in
                    ' the same order. txtElectric fills Pupil, txtSports fills PoorBoys and
                    ' txtSecurity fills Donation, the same pairing loadindividual reads back.
                    AddValues(dbSqlCommand, CStr(UserId), txtEntryNo.Text, CDbl(txtSl1.Text), txtSl2.Text, dtpDated.Text, txtAdmNo.Text, cboName.Text, cboFather.Text, txtClass.Text, txtSection.Text, txtRoll.Text, cboCategory.Text, cboM1.Text, cboM2.Text, cboM3.Text, cboM4.Text, cboPrev.Text, cboAnnual.Text, cboEx1.Text, cboEx2.Text, cboEx3.Text, Against, txtAdmForm.Text, txtAdmFee.Text, txtAnnual.Text, txtTution.Text, txtElectric.Text, txtSports.Text, txtBookStationary.Text, txtBus.Text, txtSecurity.Text, txtHealth.Text, txtExam.Text, txtFunction.Text, txtLibrary.Text, txtMisc.Text, txtComputer.Text, txtPrevious.Text, txtLateFine.Text, txtTotal.Text, CStr(Inwords), txtRemarks.Text, Status, ServiceCharge)
                ElseIf flagInsert = False Then
                    ' Here Ann comes after the three exams, unlike in the insert, and the values
                    ' below follow that order. EntryNo and ServiceCharge are not changed, and the
                    ' last value picks the row in the WHERE clause.
                    strQuery = "update tblFeeBook set UserIdUpdate=?,Sl1=?,Sl2=?,Dated=?,AdmNo=?,Name=?,Father=?,Class1=?,Section1=?,RollNo=?,Category=?,M1=?,M2=?,M3=?,M4=?,Prev=?,Exa1=?,Exa2=?,Exa3=?,Ann=?,Against=?,AdmForm=?,AdmFee=?,Annual=?,Tution=?,Pupil=?,PoorBoys=?,BookStationary=?,Bus=?,Donation=?,Health=?,Exam=?,Function=?,Library=?,Misc=?,Computer=?,Previous=?,LateFine=?,Total=?,InWords=?,Remarks=?,Status=? where EntryNo=?  "
                    dbSqlCommand = New OleDbCommand(strQuery, conSoft)
                    AddValues(dbSqlCommand, CStr(UserId), CDbl(txtSl1.Text), txtSl2.Text, dtpDated.Text, txtAdmNo.Text, cboName.Text, cboFather.Text, txtClass.Text, txtSection.Text, txtRoll.Text, cboCategory.Text, cboM1.Text, cboM2.Text, cboM3.Text, cboM4.Text, cboPrev.Text, cboEx1.Text, cboEx2.Text, cboEx3.Text, cboAnnual.Text, Against, txtAdmForm.Text, txtAdmFee.Text, txtAnnual.Text, txtTution.Text, txtElectric.Text, txtSports.Text, txtBookStationary.Text, txtBus.Text, txtSecurity.Text, txtHealth.Text, txtExam.Text, txtFunction.Text, txtLibrary.Text, txtMisc.Text, txtComputer.Text, txtPrevious.Text, txtLateFine.Text, txtTotal.Text, CStr(Inwords), txtRemarks.Text, Status, txtEntryNo.Text)
                End If
                dbSqlCommand.ExecuteNonQuery()
                ' After a save, Submit is disabled, New, Delete, Grid and Print are enabled, and
                ' the grid is hidden.
                cmdNew.Enabled = True
                cmdDelete.Enabled = True
                cmdExit.Enabled = True
                cmdGrid.Enabled = True
                cmdSubmit.Enabled = False
                gridView.Visible = False
                cmdClose.Visible = False
                cmdPrint.Enabled = True
                If flagInsert = True Then
                    lblMsg.Text = "Save Successfully."
                    cmdNew.Focus()
                Else
                    lblMsg.Text = "Update Successfully."
                    cmdUpdate.Focus()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
#End Region ' Submit

    Private Sub AddValues(ByVal cmd As OleDbCommand, ByVal ParamArray values() As Object)
        For i As Integer = 0 To values.Length - 1
            cmd.Parameters.AddWithValue("@p" & i, If(values(i), CObj("")))
        Next
    End Sub

    ''' <summary>
    ''' Sets the flag column named "Paid" plus the given text for the current student in
    ''' tblFeeStatus, "Y" by default and "N" when undoing. For example, SetPaid("Apr") writes
    ''' PaidApr. Any "]" is removed so the text stays inside the bracketed column name.
    ''' </summary>
    Private Sub SetPaid(ByVal name As String, Optional ByVal Flag As String = "Y")
        Using cmd As New OleDbCommand("Update tblFeeStatus set [Paid" & If(name, "").Replace("]", "") & "]=? where AdmNo=? ", conSoft)
            cmd.Parameters.AddWithValue("@Flag", Flag)
            cmd.Parameters.AddWithValue("@AdmNo", txtAdmNo.Text)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

#Region "Update Full Paid"
    ''' <summary>
    ''' Marks as paid in tblFeeStatus the months this entry covers, each chosen exam and the annual
    ''' fee. The previous dues are marked only when they are fully settled.
    ''' </summary>
    Private Sub UpdateFullPaid()
        If cboM1.Text <> "No" And cboM1.Text <> "" Then
            Dim i As Integer
            Dim varMon As String
            ' varMonth gives how many months are paid. Val turns an empty or non-numeric value
            ' into 0, which marks no month.
            Dim TotalMonth As Integer = Val(varMonth)
            varMon = cboM1.Text
            ' Months follow the session order from Apr to Mar, starting at cboM1. With cboM1 "Nov"
            ' and varMonth "3", PaidNov, PaidDec and PaidJan are set. Mar has no next month, so a
            ' count running past it sets PaidMar again.
            For i = 0 To TotalMonth - 1
                If i <> 0 Then
                    If varMon = "Apr" Then
                        varMon = "May"
                    ElseIf varMon = "May" Then
                        varMon = "Jun"
                    ElseIf varMon = "Jun" Then
                        varMon = "Jul"
                    ElseIf varMon = "Jul" Then
                        varMon = "Aug"
                    ElseIf varMon = "Aug" Then
                        varMon = "Sep"
                    ElseIf varMon = "Sep" Then
                        varMon = "Oct"
                    ElseIf varMon = "Oct" Then
                        varMon = "Nov"
                    ElseIf varMon = "Nov" Then
                        varMon = "Dec"
                    ElseIf varMon = "Dec" Then
                        varMon = "Jan"
                    ElseIf varMon = "Jan" Then
                        varMon = "Feb"
                    ElseIf varMon = "Feb" Then
                        varMon = "Mar"
                    End If
                End If
                SetPaid(varMon)
            Next
        End If
        If cboEx1.Text <> "" And cboEx1.Text <> "No" Then
            SetPaid(cboEx1.Text)
        End If
        If cboEx2.Text <> "" And cboEx2.Text <> "No" Then
            SetPaid(cboEx2.Text)
        End If
        If cboEx3.Text <> "" And cboEx3.Text <> "No" Then
            SetPaid(cboEx3.Text)
        End If
        If cboAnnual.Text <> "" And cboAnnual.Text <> "No" Then
            SetPaid(cboAnnual.Text)
        End If
        ' Previous dues are marked paid only when the whole remaining balance is paid now. With
        ' PrevBal 500, paying 500 sets PaidPrev, while paying 300 leaves it.
        If cboPrev.Text = "Prev" Then
            If Val(txtPrevious.Text) = Val(PrevBal) Then
                SetPaid(cboPrev.Text)
            End If
        End If
    End Sub
#End Region

#Region "GridClick"
    ''' <summary>
    ''' Opens the entry of the current grid row and switches to update mode, so the next Submit
    ''' edits that entry instead of inserting a new one.
    ''' </summary>
    Private Sub GridClick()
        If gridView.VisibleRowCount > 0 Then
            Dim i As Integer
            i = gridView.CurrentRowIndex
            rowcounter = i
            ' Column 0 holds EntryNo because fillgrid selects it first.
            strQuery = "select * from tblFeeBook where EntryNo ='" & gridView.Item(i, 0) & "'"
            loadindividual(strQuery)
            flagInsert = False
        End If
    End Sub
#End Region ' Grid Click

#Region "Fill Grid"
    ''' <summary>
    ''' Shows every tblFeeBook entry in the grid, read only and ordered by entry number.
    ''' </summary>
    Private Sub fillgrid()
        Dim ColSize() As Integer
        Try
            strQuery = "select EntryNo,Sl1,Sl2,Dated,Against,AdmNo,Name,Father,Class1,Section1,RollNo,AdmForm,AdmFee,Annual,Tution,Pupil,PoorBoys,BookStationary,Bus,Donation,Health,Exam,Function,Library,Misc,Computer,LateFine,Total,Inwords,Remarks from tblFeeBook  order by EntryNo"
            mytable = getSQLResult(strQuery, False)
            gridView.DataSource = mytable
            If mytable.Rows.Count > 0 Then
                ' One width per selected column, in select order. Name gets 200, Father 150, and
                ' Inwords and Remarks 200 each; every other column gets 100.
                ColSize = {100, 100, 100, 100, 100, 100, 200, 150, 100, 100, 100, 100, 100, 100, 100, 100, 100, 100, 100, 100, 100, 100, 100, 100, 100, 100, 100, 100, 200, 200}
                SetGridColWidth(mytable, gridView, ColSize, "Ralridex")
                gridView.ReadOnly = True
            End If
            Exit Sub
        Catch ex As Exception
            MsgBox(ex.Message) : Exit Sub
        End Try
    End Sub
#End Region ' Fill Grid

#Region "Delete"
    ''' <summary>
    ''' Deletes the loaded entry after confirmation. UpdatePaidMonth runs first, while the entry's
    ''' months and dues from loadindividual are still held, so they become unpaid again.
    ''' </summary>
    Private Sub delete()
        Try
            Dim Result As DialogResult = MessageBox.Show("Do you want to delete the record ?", "Soft", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If Result = DialogResult.No Then Exit Sub
            UpdatePaidMonth()
            Using cmdDel As New OleDbCommand("Delete * from tblFeeBook where EntryNo=?  ", conSoft)
                cmdDel.Parameters.AddWithValue("@EntryNo", txtEntryNo.Text)
                cmdDel.ExecuteNonQuery()
            End Using
            ' MaxCode moves to the highest remaining entry number and loadindividual shows that
            ' entry. When no entry remains, the number is empty, no row matches, and the other
            ' fields keep their values.
            MaxCode()
            loadindividual("SELECT * FROM tblFeeBook  where EntryNo='" & txtEntryNo.Text & "'")
            lblMsg.Text = "Delete successfully."
            cmdDelete.Focus()
        Catch ex As Exception
            MsgBox(ex.Message) : Exit Sub
        End Try
    End Sub
#End Region ' Delete

#Region "Load"
    ''' <summary>
    ''' Shows the first tblFeeBook entry the query returns, and keeps its months, exams, annual
    ''' and previous dues so UpdatePaidMonth can mark them unpaid again.
    ''' </summary>
    Private Sub loadindividual(ByVal strsql As String)
        Try
            Dim mydata As New DataSet
            Dim mydataadapter As New OleDbDataAdapter(strsql, conSoft)
            mydataadapter.Fill(mydata, "tblFeeBook")
            If mydata.Tables("tblFeeBook").Rows.Count > 0 Then
                ' Only the first row is used. Callers select by EntryNo.
                Dim row As DataRow = mydata.Tables("tblFeeBook").Rows(0)
                ' Id is kept for DeleteMode, which marks the row by Id.
                Id = row("Id").ToString
                txtEntryNo.Text = row("EntryNo").ToString
                txtSl1.Text = row("Sl1").ToString
                txtSl2.Text = row("Sl2").ToString
                dtpDated.Text = row("Dated").ToString
                txtAdmNo.Text = row("AdmNo").ToString
                cboName.Text = row("Name").ToString
                cboFather.Text = row("Father").ToString
                txtClass.Text = row("Class1").ToString
                txtSection.Text = row("Section1").ToString
                txtRoll.Text = row("RollNo").ToString
                cboCategory.Text = row("Category").ToString
                ' These copies keep the stored values even if the boxes are changed before Submit.
                M1 = row("M1").ToString : cboM1.Text = M1
                M2 = row("M2").ToString : cboM2.Text = M2
                M3 = row("M3").ToString : cboM3.Text = M3
                M4 = row("M4").ToString : cboM4.Text = M4
                Prev = row("Prev").ToString : cboPrev.Text = Prev
                Ann = row("Ann").ToString : cboAnnual.Text = Ann
                Exa1 = row("Exa1").ToString : cboEx1.Text = Exa1
                Exa2 = row("Exa2").ToString : cboEx2.Text = Exa2
                Exa3 = row("Exa3").ToString : cboEx3.Text = Exa3
                Against = row("Against").ToString
                txtAdmForm.Text = row("AdmForm").ToString
                txtAdmFee.Text = row("AdmFee").ToString
                txtAnnual.Text = row("Annual").ToString
                txtTution.Text = row("Tution").ToString
                ' Some columns feed boxes with other names: Pupil goes to txtElectric, PoorBoys to
                ' txtSports and Donation to txtSecurity.
                txtElectric.Text = row("Pupil").ToString
                txtSports.Text = row("PoorBoys").ToString
                txtBookStationary.Text = row("BookStationary").ToString
                txtBus.Text = row("Bus").ToString
                txtSecurity.Text = row("Donation").ToString
                txtHealth.Text = row("Health").ToString
                txtExam.Text = row("Exam").ToString
                txtFunction.Text = row("Function").ToString
                txtLibrary.Text = row("Library").ToString
                txtMisc.Text = row("Misc").ToString
                txtComputer.Text = row("Computer").ToString
                txtPrevious.Text = row("Previous").ToString
                txtLateFine.Text = row("LateFine").ToString
                txtTotal.Text = row("Total").ToString
                Inwords = row("Inwords").ToString
                txtRemarks.Text = row("Remarks").ToString
                Status = row("Status").ToString : cboStatus.Text = Status
                ' ServiceCharge has no box. It is kept in a field, and Total adds it in.
                ServiceCharge = row("ServiceCharge").ToString
            End If
            mydataadapter.Dispose()
            mydata.Dispose()
        Catch
            ' On an error the message is shown, and any fields already set keep their new values.
            MsgBox(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the student of the first tblAdm row the query returns; with none the name is cleared,
    ''' which callers read as "not registered".
    ''' </summary>
    Private Sub loadName(ByVal strsql As String)
        Try
            Dim mydata As New DataSet
            Dim mydataadapter As New OleDbDataAdapter(strsql, conSoft)
            mydataadapter.Fill(mydata, "tblAdm")
            If mydata.Tables("tblAdm").Rows.Count > 0 Then
                ' Only the first matching row is used, so when two students share a name and
                ' father, the first one is shown.
                Dim row As DataRow = mydata.Tables("tblAdm").Rows(0)
                txtAdmNo.Text = row("Id").ToString
                cboName.Text = row("Candidate").ToString
                cboFather.Text = row("Father").ToString
                txtClass.Text = row("Class").ToString
                txtSection.Text = row("Section1").ToString
                txtRoll.Text = row("RollNo").ToString
                ' Conti decides where focus goes after an admission number is entered. ContactNo
                ' is the number SMS sends to, and an empty ContactNo makes SMS skip the entry.
                Conti = row("Continuee").ToString
                ContactNo = row("Contact1").ToString
            Else
                ' txtAdmNo is left as typed.
                cboName.Text = ""
                cboFather.Text = ""
                txtClass.Text = ""
                txtSection.Text = ""
                txtRoll.Text = ""
                Conti = ""
                ContactNo = ""
            End If
            mydataadapter.Dispose()
            mydata.Dispose()
        Catch
            MsgBox(Err.Description)
        End Try
    End Sub
#End Region

#Region "Update Paid Month"
    ''' <summary>
    ''' Marks the months, exams, annual and previous dues of the entry as loaded unpaid again in
    ''' tblFeeStatus, before the entry is changed or deleted.
    ''' </summary>
    Private Sub UpdatePaidMonth()
        ' Months are listed in session order, Apr to Mar, so a range between two indexes follows
        ' the school year.
        Dim Months() As String = {"Apr", "May", "Jun", "Jul", "Aug", "Sep", "Oct", "Nov", "Dec", "Jan", "Feb", "Mar"}
        Dim Items As New List(Of String)
        Dim First As Integer = Array.IndexOf(Months, M1)
        If First >= 0 Then
            ' The range runs from M1 to M2 inclusive. M1 "Nov" and M2 "Jan" give indexes 7 to 9,
            ' that is Nov, Dec and Jan. If M2 is not found or comes before M1, Math.Max keeps only
            ' M1. An M1 of "No" or "" is not found and adds no month.
            For k As Integer = First To Math.Max(First, Array.IndexOf(Months, M2))
                Items.Add(Months(k))
            Next
        End If
        ' Exams, annual and previous dues are added unless they are empty or "No".
        For Each Item As String In New String() {Exa1, Exa2, Exa3, Ann, Prev}
            If Item <> "" And Item <> "No" Then Items.Add(Item)
        Next
        For Each Item As String In Items
            SetPaid(Item, "N")
        Next
    End Sub
#End Region

#Region "Total"
    ''' <summary>
    ''' Adds the fee boxes and the service charge into txtTotal and spells the total into Inwords.
    ''' </summary>
    Private Sub Total()
        ' Val reads each box's leading number and treats empty text as 0. Boxes holding 1500, 200
        ' and nothing, with a service charge of 20, give "1720.00".
        txtTotal.Text = Format(CDec(Val(txtAdmForm.Text) + Val(txtAdmFee.Text) + Val(txtAnnual.Text) + Val(txtTution.Text) + Val(txtElectric.Text) + Val(txtSports.Text) + Val(txtBookStationary.Text) + Val(txtBus.Text) + Val(txtSecurity.Text) + Val(txtHealth.Text) + Val(txtExam.Text) + Val(txtFunction.Text) + Val(txtLibrary.Text) + Val(txtMisc.Text) + Val(txtComputer.Text) + Val(txtPrevious.Text) + Val(txtLateFine.Text) + Val(ServiceCharge)), "0.00")
        PayAmount = txtTotal.Text
        NumToWordNew()
    End Sub

    ''' <summary>
    ''' Puts the previous balance still owed (Prev in tblFeeStatus less every Previous paid in
    ''' tblFeeBook) in PrevBal and txtPrevious, then totals.
    ''' </summary>
    Private Sub TotalPrevious()
        Dim Paid As Decimal = 0
        mytable = GetParamResult("select Prev from tblFeeStatus where AdmNo=?", txtAdmNo.Text)
        ' Without a tblFeeStatus row, PrevBal and txtPrevious stay as they were and no total is
        ' made.
        If mytable.Rows.Count = 0 Then Exit Sub
        PrevBal = Val(mytable.Rows(0).Item(0).ToString)
        ' Every Previous amount paid in tblFeeBook is subtracted. A Prev of 1200 with payments of
        ' 500 and 300 leaves 400, shown as "400.00". When an existing entry is loaded, its own
        ' payment is among those counted.
        mytable = GetParamResult("select Previous from tblFeeBook where AdmNo=?", txtAdmNo.Text)
        For M As Integer = 0 To mytable.Rows.Count - 1
            Paid = Paid + Val(mytable.Rows(M).Item("Previous").ToString)
        Next
        PrevBal = Val(PrevBal) - Paid
        txtPrevious.Text = Format(CDec(PrevBal), "0.00")
        ' Totalling again puts the new previous amount into txtTotal.
        Total()
    End Sub
#End Region

    Private Sub CmdSubmit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSubmit.Click
        Submit()
    End Sub
End Class
