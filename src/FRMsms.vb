Public Class FRMsms
    ''' <summary>
    ''' Where is rebuilt by both the export and the send handlers, and MobileNo is the field through
    ''' which cmdSMS_Click hands each number to SMS().
    ''' </summary>
    Dim Where As String, CandidateName As String
    Dim MobileNo As String

    Private Sub cmdExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExport.Click
        Dim i As Integer, str As Integer
        TextBox1.Text = ""
        '*************************************************************
        If Not cboClass.Text = "" Then
            ' A section filter is added only when a class is chosen, and quotes in each value are
            ' doubled so they stay inside the SQL literals.
            Where = " where Class='" & Replace(cboClass.Text, "'", "''") & "'"
            If Not cboSection.Text = "" Then
                Where = " where Class='" & Replace(cboClass.Text, "'", "''") & "' and Section1='" & Replace(cboSection.Text, "'", "''") & "'"
            End If
        Else
            ' With no class chosen, the query has no filter and returns every row of tblAdm.
            Where = ""
        End If
        '****************************************
        mytable = getSQLResult("Select Contact1 from tblAdm " & Where & " order by Id", False)
        For i = 0 To mytable.Rows.Count - 1
            MobileNo = mytable.Rows(i).Item(0).ToString
            ' Only values exactly 10 characters long go into the list; anything longer or shorter
            ' is left out.
            If MobileNo.Length = 10 And Not MobileNo = "" Then
                TextBox1.Text = TextBox1.Text & mytable.Rows(i).Item(0).ToString & ","
            End If
        Next
        ' This drops the trailing comma. For example, "9876543210,1234567890," has 22 characters,
        ' so the first 21 are kept; an empty box gives -1 and is left as is.
        str = TextBox1.TextLength - 1
        If str >= 0 Then
            TextBox1.Text = Mid(TextBox1.Text, 1, str)
        End If
        TextBox1.Visible = True
        MsgBox("Export Completed")
    End Sub


    Private Sub FRMsms_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FillCombo(cboClass, conSoft, "select Namee from tblClass  order by Idd", "Namee", "")
        cboClass.Focus()
    End Sub

    Private Sub cboSection_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSection.GotFocus
        ' The section list is queried again each time the box gets focus, so it follows whatever
        ' class is selected at that moment.
        FillCombo(cboSection, conSoft, "select Sec from tblSection where Clas='" & Replace(cboClass.Text, "'", "''") & "'  order by Sec", "Sec", "")
        cboSection.DroppedDown = True
    End Sub

    Private Sub cboClass_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboClass.GotFocus
        cboClass.DroppedDown = True
    End Sub

    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
    End Sub

    Private Sub cmdSMS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSMS.Click
        Dim i As Integer, Unsent As Integer
        '*************************************************************
        If Not cboClass.Text = "" Then
            Where = " where Class='" & Replace(cboClass.Text, "'", "''") & "'"
            If Not cboSection.Text = "" Then
                Where = " where Class='" & Replace(cboClass.Text, "'", "''") & "' and Section1='" & Replace(cboSection.Text, "'", "''") & "'"
            End If
            If Not txtRollNo.Text = "" Then
                ' This clause starts with "and" because it is reached only inside the class
                ' branch, where Where already holds a where clause. Val turns non-numeric text
                ' into 0, and a roll number typed without a class is ignored.
                Where = Where & " and RollNo=" & Val(txtRollNo.Text) & ""
            End If
        Else
            Where = ""
        End If
        '****************************************
        mytable = getSQLResult("Select Contact1,Candidate from tblAdm " & Where & " order by Id", False)
        For i = 0 To mytable.Rows.Count - 1
            MobileNo = mytable.Rows(i).Item(0).ToString
            CandidateName = mytable.Rows(i).Item(1).ToString
            ' Rows with an empty contact are skipped and are not counted as unsent.
            If Not MobileNo = "" Then
                ' MobileNo must be assigned before this call, because SMS() reads that field
                ' rather than taking a parameter.
                If Not SMS() Then Unsent += 1
            End If
        Next
        ' Unsent is also 0 when the query returns no rows.
        If Unsent = 0 Then MsgBox("Send SMS successfully.") Else MsgBox("SMS not sent to " & Unsent & " number(s).")
    End Sub
    ''' <summary>
    ''' True once the gateway's address has been read; what the gateway replies is not looked at.
    ''' </summary>
    Private Function SMS() As Boolean
        Dim inStream As System.IO.Stream, mymessage As String
        Dim objReader As System.IO.StreamReader
        Dim mystring As String
        Dim objRequest As New System.Net.WebClient()
        ' Without a network, each recipient shows this message and counts as unsent, since the
        ' function then returns its default False.
        If My.Computer.Network.IsAvailable Then
            If MobileNo.Length = 10 Then
                ' The message body is whatever TextBox1 holds, which is the same box the export
                ' fills.
                mymessage = TextBox1.Text
                ' Only the message is URI-escaped; the credentials and the number are inserted as
                ' they are.
                mystring = "http://203.0.113.10/blank/sms/user/urlsmstemp.php?username=" & SMSUsername & "&pass=" & SMSPassword & "&senderid=" & SenderID & "&message=" & Uri.EscapeDataString(mymessage) & "&dest_mobileno=" & MobileNo & "&response=Y"
                Try
                    ' Any failure in opening or reading the response is swallowed by the empty
                    ' Catch, so the function returns False.
                    inStream = objRequest.OpenRead(mystring)
                    objReader = New System.IO.StreamReader(inStream)
                    Dim mymymsg As String
                    mymymsg = objReader.ReadToEnd()
                    inStream.Close()
                    objReader.Close()
                    SMS = True
                Catch
                End Try
            End If
        Else
            MsgBox("Internet is not connected.")
        End If
    End Function

End Class
