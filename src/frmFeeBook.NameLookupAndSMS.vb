' Handles the fee book's student lookup and its SMS receipts. An admission number typed in
' txtAdmNo, or a name then father picked from combos filled from tblAdm, becomes a tblAdm query
' passed to loadName, after which focus moves on according to Conti. The Prev combo decides
' whether previous dues are loaded into the form or zeroed. cmdSMS walks every fee-book row still
' flagged SMS='N' and reloads each into the form's controls. SMS then sends one text per row from
' those controls and shared fields, and flags the row 'Y'.
Imports System.Data
Imports VB = Microsoft.VisualBasic
Imports System.Data.OleDb
Imports System.Management
Imports System.IO
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.Drawing.Imaging
Imports Microsoft.Office
Imports Word = Microsoft.Office.Interop.Word
Partial Public Class frmFeeBook
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Blank or "No" means no previous dues, so the amount is reset; a "Prev" choice that leaves
    ''' the amount at 0.00 is turned back into "No" so the two fields agree.
    ''' </summary>
    Private Sub cboPrev_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboPrev.LostFocus
        If cboPrev.Text = "" Or cboPrev.Text = "No" Then
            txtPrevious.Text = "0.00"

        End If
        If cboPrev.Text = "Prev" And txtPrevious.Text = "0.00" Then
            cboPrev.Text = "No"
        End If

    End Sub

    Private Sub cboPrev_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboPrev.SelectedIndexChanged


        If cboPrev.Text <> "No" Then
            ' FeeStatus gets the choice appended, e.g. "Prev" gives "PaidPrev", before the
            ' student's dues are loaded and totalled.
            FeeStatus = "Paid" & cboPrev.Text
            loadDues("Select * from tblFeestatus where AdmNo='" & Replace(txtAdmNo.Text, "'", "''") & "'")
            TotalPrevious()
        Else
            ' Choosing "No" only marks the paid status; the dues are not reloaded.
            txtPaidStatus.Text = "N"
        End If


    End Sub

    Private Sub cboCategory_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCategory.SelectedIndexChanged

    End Sub

    Private Sub txtAdmNo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAdmNo.LostFocus
        If txtAdmNo.Text <> "" Then
            ' Numbers starting with A are looked up as typed. A purely numeric entry is first
            ' padded to the stored form, e.g. 42 becomes A0000042. Anything else is left alone and
            ' no lookup runs.
            var = UCase(Mid(txtAdmNo.Text, 1, 1))
            If var = "A" Then
                loadName("Select * from tblAdm where Id='" & Replace(txtAdmNo.Text, "'", "''") & "'")
            ElseIf IsNumeric(txtAdmNo.Text) Then
                txtAdmNo.Text = "A" & VB.Format(CInt(txtAdmNo.Text), "0000000")
                loadName("Select * from tblAdm where Id='" & Replace(txtAdmNo.Text, "'", "''") & "'")
            Else
                Exit Sub
            End If

            ' Focus only advances when the lookup filled a name. Conti chooses where: "N" keeps
            ' focus here, "F" goes to the Prev combo, and any other value goes to the first month
            ' combo.
            If cboName.Text <> "" Then
                If Conti = "N" Then Exit Sub
                If Conti = "F" Then
                    cboPrev.Focus()
                Else
                    cboM1.Focus()
                End If

            Else
                Exit Sub
            End If

        End If


    End Sub

    Private Sub cboName_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboName.GotFocus
        ' The list is rebuilt from all candidates on every entry and opened so the user can pick
        ' at once.
        FillCombo(cboName, conSoft, "select Candidate from tblAdm  order by Candidate", "Candidate", "")
        cboName.DroppedDown = True
    End Sub

    Private Sub cboName_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboName.KeyDown
        ' Enter moves forward to father and Left goes back to the admission number, matching the
        ' keyboard flow of the other fields.
        If e.KeyCode = Keys.Enter Then
            cboFather.Focus()
        ElseIf e.KeyCode = Keys.Left Then
            txtAdmNo.Focus()
        End If
    End Sub

    Private Sub cboFather_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboFather.GotFocus
        ' Only fathers recorded against the chosen candidate are offered, which separates students
        ' who share a name.
        FillCombo(cboFather, conSoft, "select Father from tblAdm where Candidate='" & Replace(cboName.Text, "'", "''") & "' order by Father", "Father", "")
        cboFather.DroppedDown = True
    End Sub

    Private Sub cboFather_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboFather.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtAdmNo.Focus()
        ElseIf e.KeyCode = Keys.Left Then
            cboName.Focus()
        End If
    End Sub

    Private Sub cboFather_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboFather.LostFocus
        ' Leaving the box and picking an item both run the same name-plus-father lookup, so a
        ' typed father resolves on exit and a picked one resolves at once.
        loadName("Select * from tblAdm  where Candidate='" & Replace(cboName.Text, "'", "''") & "' and Father='" & Replace(cboFather.Text, "'", "''") & "' ")

    End Sub

    Private Sub cboFather_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboFather.SelectedIndexChanged
        loadName("Select * from tblAdm  where Candidate='" & Replace(cboName.Text, "'", "''") & "' and Father='" & Replace(cboFather.Text, "'", "''") & "' ")

    End Sub

    Private Sub dtpDated_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dtpDated.KeyDown
        ' Enter on the date returns to the admission number to start the next entry.
        If e.KeyCode = Keys.Enter Then
            txtAdmNo.Focus()
        End If
    End Sub

    Private Sub cmdSMS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSMS.Click


        ' Checked once up front so no row is touched while offline; SMS checks again for each
        ' message.
        If My.Computer.Network.IsAvailable = False Then
            MsgBox("Internet is not connected.")
            Exit Sub
        End If


        ' Rows are taken in EntryNo order. Each is loaded into the form's controls because SMS
        ' builds its text from them, so afterwards the form shows the last processed entry.
        mytable2 = getSQLResult("Select * from tblFeeBook where SMS='N' order by EntryNo ", False)
        For i = 0 To mytable2.Rows.Count - 1
            txtAdmNo.Text = mytable2.Rows(i).Item("AdmNo")
            loadindividual("select * from tblFeeBook where EntryNo='" & Replace(CStr(mytable2.Rows(i).Item("EntryNo")), "'", "''") & "'")
            loadName("select * from tblAdm where Id='" & Replace(txtAdmNo.Text, "'", "''") & "'")
            SMS()
        Next
        ' Shown after the loop whatever happened per row, including rows skipped for lacking a
        ' contact number.
        MsgBox("Message send successfully")

    End Sub
    Private Sub SMS()
        Using webClient As New System.Net.WebClient
        Dim result As String
        Dim okk As String

        If My.Computer.Network.IsAvailable Then
            ' Without a contact number nothing is sent and the row keeps SMS='N', so it is retried
            ' on the next run.
            If ContactNo <> "" Then

                ' FeeDues runs before the text is built, and the text reads Against and TotalAmt.
                FeeDues()

                Dim message As String = "Dear Parents, We received Fee Rs." & txtFunction.Text & " against " & Against & " of your child " & cboName.Text & " on " & dtpDated.Text & ". Current Balance is " & TotalAmt & " Thanks from Maple Grove Academy, Riverton"
                ' Only the message is escaped, so its spaces and punctuation survive in the query
                ' string; the credentials, sender id and number go in as stored.
                okk = "http://203.0.113.43/blank/sms/user/urlsmstemp.php?username=" & SMSUsername & "&pass=" & SMSPassword & "&senderid=" & SenderID & "&message=" & Uri.EscapeDataString(message) & "&dest_mobileno=" & ContactNo & "&response=Y"

                ' The request is sent by reading the reply to the end. Any reply that arrives
                ' without an exception counts as success. An exception leaves this row unflagged
                ' and stops the cmdSMS loop.
                Using strInput As IO.Stream = webClient.OpenRead(okk)
                    Using objReader As New IO.StreamReader(strInput)
                        result = objReader.ReadToEnd()
                    End Using
                End Using

                ' The flag is set by txtEntryNo, so it marks the entry loaded into the form just
                ' before this call.
                getSQLResult("Update tblFeeBook set SMS='Y' where EntryNo='" & Replace(txtEntryNo.Text, "'", "''") & "'", False)
                lblMsg.Text = "Message send successfully"
            End If
        Else
            MsgBox("Internet is not connected.")
        End If
        End Using
    End Sub

End Class
