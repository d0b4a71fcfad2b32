Imports System.Data.OleDb

Partial Public Class frmRemarksEntry1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the class list and the exam list, the latter only with exams marked Show='Y', each
    ''' ordered by its id, and starts with submit disabled, the insert flag cleared and no message
    ''' showing.
    ''' </summary>
    Private Sub frmRemarksEntry1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'code for loading records
        FillCombo(cboClass, conSoft, "select Namee from tblClass  order by Idd", "Namee", "")
        FillCombo(cboExamType, conSoft, "select Exam from tblExam where Show='Y'  order by Id", "Exam", "")
        cmdSubmit.Enabled = False
        flagInsert = False


        lblMsg.Text = ""


    End Sub
    
    ''' <summary>
    ''' Writes the words for PayAmount into Inwords, in upper case.
    ''' </summary>
    Public Sub NumToWoords()

        Dim N As Long
        N = Val(PayAmount)
        ' 100 is returned directly as ONE HUNDRED.
        If N = 100 Then
            Inwords = "ONE HUNDRED"
            Exit Sub
        End If

        Inwords = NUMBERTOWORD111(N)
        Inwords = StrConv(Inwords, vbUpperCase, 3)

    End Sub
    ''' <summary>
    ''' Numbers of four or more digits are split into Int(A/1000) thousands, spelled recursively
    ''' when 100 or more, so 1500000 reads ONE THOUSAND FIVE HUNDRED THOUSAND. Words keep the
    ''' padding spaces from the tables, and zero yields an empty string.
    ''' </summary>
    Public Function NUMBERTOWORD111(ByVal STRNUM1 As Long) As String

        Dim RD(0 To 20) As String
        Dim RH(0 To 10) As String
        Dim I As Double
        Dim A As Double
        Dim B As Double
        Dim C As Double

        RD(0) = " ONE "
        RD(1) = " TWO "
        RD(2) = " THREE "
        RD(3) = " FOUR "
        RD(4) = " FIVE "
        RD(5) = " SIX "
        RD(6) = " SEVEN "
        RD(7) = " EIGHT "
        RD(8) = " NINE "
        RD(9) = " TEN "
        RD(10) = " ELEVEN "
        RD(11) = " TWELVE "
        RD(12) = " THIRTEEN "
        RD(13) = " FOURTEEN "
        RD(14) = " FIFTEEN "
        RD(15) = " SIXTEEN "
        RD(16) = " SEVENTEEN "
        RD(17) = " EIGHTEEN "
        RD(18) = " NINETEEN "
        RD(19) = " TWENTY "
        RH(1) = " TEN "
        RH(2) = " TWENTY "
        RH(3) = " THIRTY "
        RH(4) = " FORTY "
        RH(5) = " FIFTY "
        RH(6) = " SIXTY "
        RH(7) = " SEVENTY "
        RH(8) = " EIGHTY "
        RH(9) = " NINETY "

        A = STRNUM1

        ' Up to three digits skip the thousands part, and B then holds the whole number for the
        ' hundreds step.
        If Len(CStr(STRNUM1)) >= 1 And Len(CStr(STRNUM1)) <= 3 Then
            B = A
            GoTo 1956
        Else
            B = Int(A / 1000)
        End If
        If B = 0 Then
            B = Int(A / 100)
        End If
        If B >= 100 Then
            NUMBERTOWORD111 = NUMBERTOWORD111(CLng(B))
        ElseIf B < 21 Then
            NUMBERTOWORD111 = RD(B - 1)
        Else
            C = Int(B / 10)
            NUMBERTOWORD111 = RH(C)
            B = B Mod 10
            If B <> 0 Then
                NUMBERTOWORD111 = NUMBERTOWORD111 & RD(B - 1)
            End If
        End If
        NUMBERTOWORD111 = NUMBERTOWORD111 & " THOUSAND "
        ' Trace for 2345: the thousands part gave " TWO  THOUSAND ", B is now 345, the hundreds
        ' step adds THREE HUNDRED AND, and the last step adds FORTY FIVE.
        B = A Mod 1000
1956:
        B = Int(B / 100)
        If B Then
            NUMBERTOWORD111 = NUMBERTOWORD111 & RD(B - 1) & " HUNDRED "
            If A Mod 100 <> 0 Then NUMBERTOWORD111 = NUMBERTOWORD111 & "AND "
        End If
        B = A Mod 100
        ' Remainders 1 to 20 come straight from RD, offset by one since RD(0) is ONE. Otherwise
        ' the tens come from RH, whose unset RH(0) adds nothing when the tens digit is zero.
        If B < 21 And B <> 0 Then
            NUMBERTOWORD111 = Trim(NUMBERTOWORD111) & RD(B - 1)
        Else
            C = Int(B / 10)
            NUMBERTOWORD111 = NUMBERTOWORD111 & RH(C)
            B = B Mod 10
            If B <> 0 Then
                NUMBERTOWORD111 = NUMBERTOWORD111 & RD(B - 1)
            End If
        End If

    End Function
    Private Sub FindGrade()
        'code for finding grade
        Dim strPer As String = Val(Val(txtMarks.Text) * 100) / Val(FM)
        ' The bounds are strict, so exactly 90 gets A rather than A+, and 40 or below gets E.
        If Val(strPer) > "90" Then
            Grade = "A+"

        ElseIf Val(strPer) > "80" Then
            Grade = "A"

        ElseIf Val(strPer) > "70" Then
            Grade = "B+"

        ElseIf Val(strPer) > "60" Then
            Grade = "B"

        ElseIf Val(strPer) > "50" Then
            Grade = "C"

        ElseIf Val(strPer) > "40" Then
            Grade = "D"

        Else
            Grade = "E"

        End If
    End Sub

    Private Sub DeleteMode()
        'code for deleting
        Dim res As DialogResult
        Dim strDateTime As String
        Try
            res = MessageBox.Show("Do you want to delete the record ?", "Soft", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            ' Only No exits, and any other answer goes on to delete.
            If res = Windows.Forms.DialogResult.No Then Exit Sub

            strDateTime = Now

            ' Soft delete: the row stays, marked 'Y' with the time of deletion. OleDb binds ?
            ' placeholders by position, so the parameters must be added in this order.
            strQuery = "update tblMarks set DeleteMode='Y',DateTime1=? where Id=?  "
            dbSqlCommand = New OleDbCommand()
            dbSqlCommand.Connection = conSoft
            dbSqlCommand.CommandText = strQuery
            dbSqlCommand.CommandType = CommandType.Text
            dbSqlCommand.Parameters.AddWithValue("DateTime1", strDateTime)
            dbSqlCommand.Parameters.AddWithValue("Id", CStr(Id))
            dbSqlCommand.ExecuteNonQuery()
        Catch ex As Exception
            ' Any failure, including of the update, is shown to the user and goes no further.
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
