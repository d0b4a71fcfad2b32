' Prepares term results for one class. On confirmation it looks up the chosen exam and class, then
' walks every continuing student of that class. For each student it totals the subject marks into
' term totals, grades them through FindGrade, and writes totals, grades, grade points and, for
' Term - II, an overall percentage back to tblMarks1 through tblMarks5. For Term - II it then
' walks every section, stamps the signature image and head count onto that section's tblMarks5
' rows, and numbers students by descending PerO. The helpers share form-level fields instead of
' parameters: Id, Class1, Cls, Sec, Sl, Pos, NoofSubject and Terminal must be set before a helper
' runs, and FindGrade reads GradePer and leaves its answer in Grade and GradePoint. Positions rank
' the PerO values that TermGrade writes, so marks must be filled before positions are assigned.
Imports System.Data.OleDb
Imports System.IO
Public Class frmMarksReady1
    ''' <summary>
    ''' x is the student loop index used by fillMarks and fillPosition. NoofSubject is the class's
    ''' subject count set in cmdSure_Click, and it bounds the per-subject loops in TotalMarks and
    ''' TermGrade.
    ''' </summary>
    Dim rowcounter, i, x, NoofSubject As Integer
    Dim J As Decimal
    Dim var As String
    Dim TotalFullMarks, TotalGradePoint As String
    ''' <summary>
    ''' fillMarks loops over mytable5 because TermGrade reassigns the shared mytable on every query.
    ''' mytable4 and mytable6 likewise keep the ranking and head-count results apart from mytable.
    ''' </summary>
    Dim mytable5, mytable4, mytable6 As DataTable
    Dim dbSqlCommand As OleDbCommand
    Dim flagInsert As Boolean = False
    Dim flagFastTrack As Boolean = True
    Dim FullPaid As String
    Dim DuplicateValue As Decimal
    Dim Id As String
    Dim GroupId As String
    Dim Result As String
    Dim PromotedTo As String
    Dim nonNumberEntered As Boolean = False
    ''' <summary>
    ''' GradePer is the input percentage for FindGrade. Terminal holds the tblExam Id of the chosen
    ''' exam as text. Class1 is the current student's class, read in fillMarks.
    ''' </summary>
    Dim EntrySubject, Terminal, Class1, Total, Per, Working, Present, TotDivFA, TotDivSA, GradePer As String
    Dim TotFA1, TotFA2, TotFA3, TotFA4, TotSA1, TotSA2, TotFA, TotSA, TotT1, TotT2, TotOvarAll, MF, MS, MO, GP, GFA, GSA, GT, GO, GGP As String
    Dim PerFA1, PerFA2, PerFA3, PerFA4, PerSA1, PerSA2, PerFA, PerSA, PerT1, PerT2, PerOvarAll As String
    Dim PosFA1, PosFA2, PosFA3, PosFA4, PosSA1, PosSA2, PosFA, PosSA, PosT1, PosT2, PosOvarAll As String
    Dim PRFA1, PRFA2, PRFA3, PRFA4, PRSA1, PRSA2, PRFA, PRSA, PRT1, PRT2, PROvarAll As String
    Dim ER, EW, ED, ER1, EC As String
    Dim HR, HW, HD, HR1, HC As String
    Dim MW, SCO, SCW, DRW, MUS As String
    ''' <summary>
    ''' Grade and GradePoint are FindGrade's outputs and are overwritten on every call. Callers
    ''' therefore copy Grade into GT, GFA, GSA or GO before grading the next figure.
    ''' </summary>
    Dim Grade, GradePoint, AER, AEW, AED, AER1, AEC As String
    Dim AHR, AHW, AHD, AHR1, AHC As String
    Dim AMO, AMW, ASCO, ASCW, ADRW, AMUS As String
    Dim E1, E2, H1, H2, M, SC, SSC, MSC, GK, SAN, COMP, MP, SCP, SSCP As String
    Dim AE1, AE2, AH1, AH2, AM, ASC, ASSC, AMSC, AGK, ASAN, ACOMP, AMP, ASCP, ASSCP As String
    ''' <summary>
    ''' Pos is the next rank that UpdatePosition hands out; fillPosition resets it to 1 for each
    ''' section.
    ''' </summary>
    Dim Pos, yy As Integer
    Dim A1, A2, A3, A4, A5, A6, A7, A8, A9, A10, A11, A12 As String
    Dim A13, A14, A15, A16, A17, A18, A19, A20, A21, A22 As String
    Dim A23, A24, A25, A26, A27, A28, A29, A30, A31, A32 As String
    Dim Average, xxxx, classs, PRemarks1, PRemarks2, PRemarks3, PR As String
    Dim Sec, Cls, Sl As String
    Dim M1, M2, M3, M4, M5, M6, M7, M8, M9, M10, M11, M12 As String
    Dim M13, M14, M15, M16, M17, M18, M19, M20, M21, M22 As String
    Dim M23, M24, M25, M26, M27, M28, M29, M30, M31, M32 As String
    ''' <summary>
    ''' Both date pickers start at today. Only exams flagged Show='Y' are offered, in Id order, and
    ''' classes are listed in Idd order.
    ''' </summary>
    Private Sub frmMarksReady1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblMsg.Text = ""
        DtpDate1.Value = Today()
        dtpDate2.Value = Today()
        FillCombo(cboType, conSoft, "select Exam from tblExam where Show='Y'  order by Id", "Exam", "")
        FillCombo(cboClass, conSoft, "select Namee from tblClass  order by Idd", "Namee", "")
        cboClass.Focus()
    End Sub
    ''' <summary>
    ''' Ranks students section by section for Term - II. For each tblSection row it stamps the
    ''' signature and student count, then lists the section's tblMarks5 rows by PerO descending,
    ''' with Roll5 breaking ties, and numbers them through UpdatePosition. The outer loop reads the
    ''' shared mytable, and none of the helpers it calls reassign it.
    ''' </summary>
    Private Sub fillPosition()
        Try
            mytable4 = Nothing
            '--------------------------------------------------------------------
            'fill class terminal wise
            strQuery = "Select Sl,Sec,Clas from tblSection " & _
                     "order by Sl"
            mytable = getSQLResult(strQuery, False)
            For i As Integer = 0 To mytable.Rows.Count - 1
                Sl = mytable.Rows(i)(0).ToString
                Sec = mytable.Rows(i)(1).ToString
                Cls = mytable.Rows(i)(2).ToString

                ' The signature and head count are written before ranking. A section with no
                ' tblMarks5 rows gets no positions because the inner loop does not run.
                Call InsertSign()
                Call NoOfStudent()
                strQuery = "Select Id from tblMarks5 " & _
                           "where Class5='" & Cls.Replace("'", "''") & "' " & _
                           "and Sec5='" & Sec.Replace("'", "''") & "' " & _
                           "order by PerO desc,Roll5 "
                ' Pos restarts at 1 for each section, and UpdatePosition advances it after every
                ' write. Tied PerO values therefore still get distinct consecutive ranks, ordered
                ' by Roll5.
                Pos = 1
                mytable4 = getSQLResult(strQuery, False)
                For x = 0 To mytable4.Rows.Count - 1
                    Id = mytable4.Rows(x)(0).ToString
                    Call UpdatePosition()
                Next
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Writes Pos with an English ordinal suffix into PosO for the row of the current Id, then
    ''' advances Pos. Only 1–3 and 21–23 through 61–63 receive st, nd or rd; every other value,
    ''' 11–13 included, takes th. For example, Pos 22 gives 22nd and Pos 12 gives 12th.
    ''' </summary>
    Private Sub UpdatePosition()
        On Error Resume Next
        If Pos = 1 Then
            var = "st"
        ElseIf Pos = 2 Then
            var = "nd"
        ElseIf Pos = 3 Then
            var = "rd"
        ElseIf Pos = 21 Then
            var = "st"
        ElseIf Pos = 22 Then
            var = "nd"
        ElseIf Pos = 23 Then
            var = "rd"
        ElseIf Pos = 31 Then
            var = "st"
        ElseIf Pos = 32 Then
            var = "nd"
        ElseIf Pos = 33 Then
            var = "rd"
        ElseIf Pos = 41 Then
            var = "st"
        ElseIf Pos = 42 Then
            var = "nd"
        ElseIf Pos = 43 Then
            var = "rd"
        ElseIf Pos = 51 Then
            var = "st"
        ElseIf Pos = 52 Then
            var = "nd"
        ElseIf Pos = 53 Then
            var = "rd"
        ElseIf Pos = 61 Then
            var = "st"
        ElseIf Pos = 62 Then
            var = "nd"
        ElseIf Pos = 63 Then
            var = "rd"
        Else
            var = "th"
        End If
        xxxx = Pos & var
        strQuery = "Update tblMarks5 set " & _
                   "PosO='" & xxxx & "' " & _
                   "where Id='" & Id.Replace("'", "''") & "'"
        getSQLResult(strQuery, False)
        ' Incrementing here rather than in the caller means each call uses up one rank. Under On
        ' Error Resume Next, a failed update still uses up its rank.
        Pos = Val(Pos) + 1
    End Sub
    ''' <summary>
    ''' Maps the percentage in Per to a remark in PR by testing lower bounds from the top. For
    ''' example, 85.4 falls in 81 to below 91 and gives Excellent. Below 31 no branch matches, and
    ''' PR keeps whatever it held before.
    ''' </summary>
    Private Sub ProgressRemarks()
        If Val(Per) >= 91 Then
            PR = "Outstanding"
        ElseIf Val(Per) >= 81 Then
            PR = "Excellent"
        ElseIf Val(Per) >= 71 Then
            PR = "Very Good"
        ElseIf Val(Per) >= 61 Then
            PR = "Good"
        ElseIf Val(Per) >= 51 Then
            PR = "Fair"
        ElseIf Val(Per) >= 41 Then
            PR = "Average"
        ElseIf Val(Per) >= 31 Then
            PR = "Unsatisfactory"
        End If
    End Sub
    ''' <summary>
    ''' Grades every student of the selected class whose Continuee is not N, in section and roll
    ''' order. TermGrade runs only when isidexist returns True for the count of the student's
    ''' tblMarks1 rows.
    ''' </summary>
    Private Sub fillMarks()
        Try
            mytable5 = Nothing
            strQuery = "Select Id,Class from tblAdm " & _
                     "where Class='" & cboClass.Text.Replace("'", "''") & "' and Continuee<>'N' " & _
                     "order by Class,Section1,RollNo "
            mytable5 = getSQLResult(strQuery, False)
            For x = 0 To mytable5.Rows.Count - 1
                ' Id and Class1 are the shared inputs TermGrade reads, so both must be set before
                ' the call.
                Id = mytable5.Rows(x)(0).ToString
                Class1 = mytable5.Rows(x)(1).ToString
                If isidexist("select count(Id) from tblMarks1 where  Id = '" & Id.Replace("'", "''") & "' ") Then
                    Call TermGrade()
                End If
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' For each of 32 fixed subject slots, sums the M{n}M1, M{n}M2 and M{n}M3 values of the
    ''' student's tblMarks1 rows, divides by 3 and rounds with CInt into A1 to A32. For example, 70,
    ''' 80 and 91 give 241/3 = 80.33, which is stored as 80. Under On Error Resume Next, a failing
    ''' query or conversion is skipped and execution continues with the next statement.
    ''' </summary>
    Private Sub AvgTotalMarks()
        On Error Resume Next
        Dim mark1, mark2, mark3, subNo As String
        subNo = "0"
        For yy = 0 To 31
            ' subNo runs from 1 to 32 and is spliced into column names, for example M5M2 for slot
            ' 5, mark 2.
            subNo = Val(subNo) + 1
            strQuery = "select M" & subNo & "M1  from tblMarks1 " & _
                       " where Id='" & Id.Replace("'", "''") & "'"
            mytable = getSQLResult(strQuery, False)
            J = 0
            For i = 0 To mytable.Rows.Count - 1
                J += CDec(mytable.Rows(i)("M" & subNo & "M1").ToString)
            Next
            mark1 = J
            strQuery = "select M" & subNo & "M2  from tblMarks1 " & _
                       " where Id='" & Id.Replace("'", "''") & "'"
            mytable = getSQLResult(strQuery, False)
            J = 0
            For i = 0 To mytable.Rows.Count - 1
                J += CDec(mytable.Rows(i)("M" & subNo & "M2").ToString)
            Next
            mark2 = J
            strQuery = "select M" & subNo & "M3  from tblMarks1 " & _
                      " where Id='" & Id.Replace("'", "''") & "'"
            mytable = getSQLResult(strQuery, False)
            J = 0
            For i = 0 To mytable.Rows.Count - 1
                J += CDec(mytable.Rows(i)("M" & subNo & "M3").ToString)
            Next
            mark3 = J
            Average = Val(mark1) + Val(mark2) + Val(mark3)
            If Average <> "0" Or Average <> "" Then
                Average = (Val(Average) / 3)
                ' CInt rounds halves to even, so an average of 80.5 becomes 80 and 81.5 becomes
                ' 82.
                Average = Format(CInt(Average), "0")
            End If
            ' The If chain routes the rounded average to the A field named by the slot number.
            If subNo = "1" Then
                A1 = Average
            ElseIf subNo = "2" Then
                A2 = Average
            ElseIf subNo = "3" Then
                A3 = Average
            ElseIf subNo = "4" Then
                A4 = Average
            ElseIf subNo = "5" Then
                A5 = Average
            ElseIf subNo = "6" Then
                A6 = Average
            ElseIf subNo = "7" Then
                A7 = Average
            ElseIf subNo = "8" Then
                A8 = Average
            ElseIf subNo = "9" Then
                A9 = Average
            ElseIf subNo = "10" Then
                A10 = Average
            ElseIf subNo = "11" Then
                A11 = Average
            ElseIf subNo = "12" Then
                A12 = Average
            ElseIf subNo = "13" Then
                A13 = Average
            ElseIf subNo = "14" Then
                A14 = Average
            ElseIf subNo = "15" Then
                A15 = Average
            ElseIf subNo = "16" Then
                A16 = Average
            ElseIf subNo = "17" Then
                A17 = Average
            ElseIf subNo = "18" Then
                A18 = Average
            ElseIf subNo = "19" Then
                A19 = Average
            ElseIf subNo = "20" Then
                A20 = Average
            ElseIf subNo = "21" Then
                A21 = Average
            ElseIf subNo = "22" Then
                A22 = Average
            ElseIf subNo = "23" Then
                A23 = Average
            ElseIf subNo = "24" Then
                A24 = Average
            ElseIf subNo = "25" Then
                A25 = Average
            ElseIf subNo = "26" Then
                A26 = Average
            ElseIf subNo = "27" Then
                A27 = Average
            ElseIf subNo = "28" Then
                A28 = Average
            ElseIf subNo = "29" Then
                A29 = Average
            ElseIf subNo = "30" Then
                A30 = Average
            ElseIf subNo = "31" Then
                A31 = Average
            ElseIf subNo = "32" Then
                A32 = Average
            End If
        Next
    End Sub
    ''' <summary>
    ''' Totals the MF{n} and MS{n} columns of tblMarks2 over the class's subjects and divides each
    ''' total by the class's TotDivFA, TotDivSA and TotDiv. It then derives the remark, grade point
    ''' and pass or fail, and writes them all to tblMarks5. For example, TotFA 180 and TotSA 270
    ''' with TotDiv 5 give TotO 450 and PerO 90.00, remark Excellent, grade point 9.0, PASS.
    ''' </summary>
    Private Sub TotalMarks()
        'update total marks,total percentage,precentagegradewise,result
        On Error Resume Next
        Dim subNo As String
        Dim TD As String
        Total = ""
        subNo = "0"
        TotFA = ""
        TotSA = ""
        For i = 0 To NoofSubject - 1
            subNo = Val(subNo) + 1
            strQuery = "select MF" & subNo & " from tblMarks2 " & _
                       " where Id='" & Id.Replace("'", "''") & "'"
            mytable = getSQLResult(strQuery, False)
            ' Rows(0) reads a single tblMarks2 row per Id. If the row is missing, the error is
            ' skipped and the total keeps its earlier value.
            TotFA = Val(TotFA) + CDec(mytable.Rows(0)("MF" & subNo).ToString)
            strQuery = "select MS" & subNo & " from tblMarks2 " & _
                       " where Id='" & Id.Replace("'", "''") & "'"
            mytable = getSQLResult(strQuery, False)
            TotSA = Val(TotSA) + CDec(mytable.Rows(0)("MS" & subNo).ToString)
        Next
        TotOvarAll = Val(TotFA) + Val(TotSA)
        mytable = getSQLResult("select TotDiv,TotDivFA,TotDivSA from tblClass " & _
                               "where Namee='" & Class1.Replace("'", "''") & "'", False)
        TD = mytable.Rows(0)("TotDiv").ToString
        TotDivFA = mytable.Rows(0)("TotDivFA").ToString
        TotDivSA = mytable.Rows(0)("TotDivSA").ToString
        ' Each divisor comes from the student's own class row. A zero or blank divisor makes the
        ' CDec conversion fail, and the percentage then keeps its earlier value.
        PerFA = Format(CDec(Val(TotFA) / Val(TotDivFA)), "0.00")
        PerSA = Format(CDec(Val(TotSA) / Val(TotDivSA)), "0.00")
        TotOvarAll = Val(TotFA) + Val(TotSA)
        PerOvarAll = Format(CDec(Val(TotOvarAll) / Val(TD)), "0.00")
        ' ProgressRemarks and FindGrade both read form fields, so Per and GradePer are set from
        ' PerOvarAll before the calls.
        Per = PerOvarAll
        Call ProgressRemarks()
        GradePer = PerOvarAll
        FindGrade()
        ' Below 50 the student fails, and PromotedTo gets a space-padded text ending in Class.
        ' Otherwise Promoted fills in the next class name.
        If Val(PerOvarAll) < "50" Then
            Result = "FAIL"
            PromotedTo = "                              Class."
        Else
            Promoted()
            Result = "PASS"
        End If
        strQuery = "update tblMarks5 set " & _
                   "TotFA='" & TotFA & "'," & _
                   "TotSA='" & TotSA & "'," & _
                   "TotO='" & TotOvarAll & "'," & _
                   "PerFA='" & PerFA & "'," & _
                   "PerSA='" & PerSA & "'," & _
                   "PerO='" & PerOvarAll & "'," & _
                   "PRO='" & PR & "'," & _
                   "GradePoint='" & GradePoint & "'," & _
                   "Result='" & Result & "', " & _
                   "PromotedTo='" & PromotedTo & "'  " & _
                   "where Id='" & Id.Replace("'", "''") & "'  "
        getSQLResult(strQuery, False)
    End Sub
    ''' <summary>
    ''' Names the class after Class1, from LKG up to XI. For XII or any other value, PromotedTo
    ''' keeps its previous contents.
    ''' </summary>
    Private Sub Promoted()
        If Class1 = "LKG" Then
            PromotedTo = "Promoted to UKG Class."
        ElseIf Class1 = "UKG" Then
            PromotedTo = "Promoted to I Class."
        ElseIf Class1 = "I" Then
            PromotedTo = "Promoted to II Class."
        ElseIf Class1 = "II" Then
            PromotedTo = "Promoted to III Class."
        ElseIf Class1 = "III" Then
            PromotedTo = "Promoted to IV Class."
        ElseIf Class1 = "IV" Then
            PromotedTo = "Promoted to V Class."
        ElseIf Class1 = "V" Then
            PromotedTo = "Promoted to VI Class."
        ElseIf Class1 = "VI" Then
            PromotedTo = "Promoted to VII Class."
        ElseIf Class1 = "VII" Then
            PromotedTo = "Promoted to VIII Class."
        ElseIf Class1 = "VIII" Then
            PromotedTo = "Promoted to IX Class."
        ElseIf Class1 = "IX" Then
            PromotedTo = "Promoted to X Class."
        ElseIf Class1 = "X" Then
            PromotedTo = "Promoted to XI Class."
        ElseIf Class1 = "XI" Then
            PromotedTo = "Promoted to XII Class."
        End If
    End Sub
    ''' <summary>
    ''' Converts GradePer to a grade and grade point by testing lower bounds from the highest down.
    ''' For example, 85.5 gives A2 and 9.0, and exactly 33 gives D and 4.0. E1 and E2 carry no grade
    ''' point, and zero, negative or non-numeric input yields blanks for both. The quoted bounds are
    ''' compared as numbers because the left side is a Double.
    ''' </summary>
    Private Sub FindGrade()
        If Val(GradePer) >= "91" Then
            Grade = "A1"
            GradePoint = "10.0"
        ElseIf Val(GradePer) >= "81" Then
            Grade = "A2"
            GradePoint = "9.0"
        ElseIf Val(GradePer) >= "71" Then
            Grade = "B1"
            GradePoint = "8.0"
        ElseIf Val(GradePer) >= "61" Then
            Grade = "B2"
            GradePoint = "7.0"
        ElseIf Val(GradePer) >= "51" Then
            Grade = "C1"
            GradePoint = "6.0"
        ElseIf Val(GradePer) >= "41" Then
            Grade = "C2"
            GradePoint = "5.0"
        ElseIf Val(GradePer) >= "33" Then
            Grade = "D"
            GradePoint = "4.0"
        ElseIf Val(GradePer) >= "21" Then
            Grade = "E1"
            GradePoint = ""
        ElseIf Val(GradePer) > "0" Then
            Grade = "E2"
            GradePoint = ""
        Else
            Grade = ""
            GradePoint = ""
        End If
    End Sub
    Private Sub TermGrade()
        'update total marks,total percentage,precentagegradewise,result
        On Error Resume Next
        Dim subNo, t, t2 As String
        Dim Totf1, Totf2, Totc, Totd, TotS1, Tota As String
        Dim f1, f2, f3 As String
        Dim GOT, TF, TF1, TS As String
        Total = ""
        ' All accumulators start blank, and Val treats blank as 0, so the first addition starts
        ' from zero.
        Totf1 = "" : Totf2 = "" : Totc = "" : Totd = "" : TotS1 = "" : Tota = "" : t = "" : t2 = ""
        TotalGradePoint = "0"
        subNo = "0"
        For subIndex As Integer = 0 To NoofSubject - 1
            subNo = Val(subNo) + 1
            strQuery = "select M" & subNo & "FA1 from tblMarks1 " & _
                      " where Id='" & Id.Replace("'", "''") & "'"
            mytable = getSQLResult(strQuery, False)
            TotFA1 = mytable.Rows(0)("M" & subNo & "FA1").ToString
            Totf1 = Val(Totf1) + Val(TotFA1)
            strQuery = "select M" & subNo & "FA2 from tblMarks1 " & _
                       " where Id='" & Id.Replace("'", "''") & "'"
            mytable = getSQLResult(strQuery, False)
            TotFA2 = mytable.Rows(0)("M" & subNo & "FA2").ToString
            Totf2 = Val(Totf2) + Val(TotFA2)
            strQuery = "select M" & subNo & "SA1 from tblMarks1 " & _
                       " where Id='" & Id.Replace("'", "''") & "'"
            mytable = getSQLResult(strQuery, False)
            TotSA1 = mytable.Rows(0)("M" & subNo & "SA1").ToString
            TotS1 = Val(TotS1) + Val(TotSA1)
            TotT1 = Val(TotFA1) + Val(TotFA2) + Val(TotSA1)
            t = Val(t) + Val(TotT1)
            strQuery = "select FAW,SA1W,SA2W from tblSubject " & _
                       " where Classss='" & Class1.Replace("'", "''") & "' and SSL=" & subNo & ""
            mytable = getSQLResult(strQuery, False)
            f1 = mytable.Rows(0)("FAW").ToString
            f2 = mytable.Rows(0)("SA1W").ToString
            f3 = mytable.Rows(0)("SA2W").ToString
            TF1 = Val(f1 * 2) + Val(f2)
            GradePer = Val((Val(TotT1) * 100)) / Val(TF1)
            FindGrade()
            GT = Grade
            If cboType.Text <> "Term - II" Then TotalGradePoint = Val(TotalGradePoint) + Val(GradePoint)
            ' These totals are cumulative over the subjects processed so far, so the write after
            ' the last subject leaves the full sums.
            strQuery = "update tblMarks5 set " & _
                       "TotFA1='" & Totf1 & "'," & _
                       "TotFA2='" & Totf2 & "'," & _
                       "TotSA1='" & TotS1 & "'  " & _
                       "where Id='" & Id.Replace("'", "''") & "'  "
            getSQLResult(strQuery, False)
            strQuery = "update tblMarks1 set " & _
                       "M" & subNo & "T1='" & TotT1 & "'  " & _
                       "where Id='" & Id.Replace("'", "''") & "'  "
            getSQLResult(strQuery, False)
            strQuery = "update tblMarks3 set " & _
                       "G" & subNo & "T1='" & GT & "' " & _
                       "where Id='" & Id.Replace("'", "''") & "'  "
            getSQLResult(strQuery, False)
            ' Term II also reads FA3, FA4 and SA2 from tblMarks2. It grades four figures per
            ' subject: the Term II total, all four FAs, both SAs and the overall sum.
            If cboType.Text = "Term - II" Then
                ' Clearing these first stops a failed read from carrying the previous subject's
                ' marks into this one.
                TotFA3 = "" : TotFA4 = "" : TotSA2 = ""
                strQuery = "select M" & subNo & "FA3 from tblMarks2 " & _
                           " where Id='" & Id.Replace("'", "''") & "'"
                mytable = getSQLResult(strQuery, False)
                TotFA3 = mytable.Rows(0)("M" & subNo & "FA3").ToString
                Totc = Val(Totc) + Val(TotFA3)
                strQuery = "select M" & subNo & "FA4 from tblMarks2 " & _
                                          " where Id='" & Id.Replace("'", "''") & "'"
                mytable = getSQLResult(strQuery, False)
                TotFA4 = mytable.Rows(0)("M" & subNo & "FA4").ToString
                Totd = Val(Totd) + Val(TotFA4)
                strQuery = "select M" & subNo & "SA2 from tblMarks2 " & _
                                          " where Id='" & Id.Replace("'", "''") & "'"
                mytable = getSQLResult(strQuery, False)
                TotSA2 = mytable.Rows(0)("M" & subNo & "SA2").ToString
                Tota = Val(Tota) + Val(TotSA2)
                TotT2 = Val(TotFA3) + Val(TotFA4) + Val(TotSA2)
                ' This uses f1 before it is scaled further down. For example, with FAW 10 and SA2W
                ' 80, marks 7, 10 and 72 give 89 of 100.
                GradePer = Val((Val(TotT2) * 100)) / (Val(f1) * 2 + Val(f3))
                FindGrade()
                GT = Grade
                MF = Val(TotFA1) + Val(TotFA2) + Val(TotFA3) + Val(TotFA4)
                ' f1 becomes the full FA weight for four tests. It is reread from tblSubject for
                ' the next subject, so the scaling does not compound. For example, FA marks
                ' 8+9+7+10 = 34 of 40 give 85, which is grade A2.
                f1 = Val(f1) * 4
                GradePer = Val((Val(MF) * 100)) / Val(f1)
                FindGrade()
                GFA = Grade
                MS = Val(TotSA1) + Val(TotSA2)
                ' The SA divisor is SA1W plus SA2W, so 68 + 72 of 160 gives 87.5.
                TS = Val(f2) + Val(f3)
                GradePer = Val((Val(MS) * 100)) / Val(TS)
                FindGrade()
                GSA = Grade
                ' The overall divisor is 4×FAW + SA1W + SA2W, so 174 of 200 gives 87. This last
                ' FindGrade sets the GradePoint that is saved to GP{n} and added to the total.
                TF1 = Val(f1) + Val(TS)
                MO = Val(MF) + Val(MS)
                GradePer = Val((Val(MO) * 100)) / Val(TF1)
                FindGrade()
                GO = Grade
                t2 = Val(t2) + Val(TotT2)
                strQuery = "update tblMarks5 set " & _
                           "TotFA3='" & Totc & "'," & _
                           "TotFA4='" & Totd & "'," & _
                           "TotSA2='" & Tota & "'  " & _
                           "where Id='" & Id.Replace("'", "''") & "'  "
                getSQLResult(strQuery, False)
                strQuery = "update tblMarks2 set " & _
                           "M" & subNo & "T2='" & TotT2 & "'," & _
                           "MS" & subNo & "='" & MS & "'  " & _
                           "where Id='" & Id.Replace("'", "''") & "'  "
                getSQLResult(strQuery, False)
                strQuery = "update tblMarks3 set " & _
                           "GF" & subNo & "='" & GFA & "'," & _
                           "GS" & subNo & "='" & GSA & "' " & _
                           "where Id='" & Id.Replace("'", "''") & "'  "
                getSQLResult(strQuery, False)
                strQuery = "update tblMarks4 set " & _
                           "G" & subNo & "T2='" & GT & "'," & _
                           "GO" & subNo & "='" & GO & "' " & _
                           "where Id='" & Id.Replace("'", "''") & "'  "
                getSQLResult(strQuery, False)
                strQuery = "update tblMarks5 set " & _
                           "MO" & subNo & "='" & MO & "'," & _
                           "GP" & subNo & "='" & GradePoint & "'  " & _
                           "where Id='" & Id.Replace("'", "''") & "'  "
                getSQLResult(strQuery, False)
                TotalGradePoint = Val(TotalGradePoint) + Val(GradePoint)
            End If
        Next
        GOT = Val(t) + Val(t2)
        mytable = getSQLResult("select TotalMarks from tblClass " & _
                               " where Namee='" & cboClass.Text.Replace("'", "''") & "'", False)
        TF = mytable.Rows(0)(0).ToString
        GradePer = Val((Val(GOT) * 100)) / Val(TF)
        ' Only Term II stores this percentage in PerO, the column that fillPosition ranks by.
        If cboType.Text = "Term - II" Then
            getSQLResult("update tblMarks5 set PerO='" & Format(CDec(Val(GradePer)), "0.00") & "' " & _
                         "where Id='" & Id.Replace("'", "''") & "'  ", False)
        End If
        FindGrade()
        ' The stored grade point is the sum over subjects divided by NoofSubject. For example, 9,
        ' 10 and 8 give 9.0.
        GradePoint = Format(CDec(Val(TotalGradePoint) / NoofSubject), "0.0")
        strQuery = "update tblMarks5 set " & _
                   "GradePoint='" & GradePoint & "'  " & _
                   "where Id='" & Id.Replace("'", "''") & "'  "
        getSQLResult(strQuery, False)
    End Sub
    ''' <summary>
    ''' Sums the working (W) and present (P) day columns of tblMarks3 over a run of months. It
    ''' stores the totals and the attendance percentage in columns suffixed with Terminal. Terminal
    ''' 1 covers Apr to Jul, 2 covers Aug to Nov, and any other value covers the twelve months from
    ''' Apr to Mar.
    ''' </summary>
    Private Sub Attandance()
        On Error Resume Next
        ' These locals hide the form's M5 and M6 fields, so those fields are left untouched.
        Dim M5, M6 As String
        Dim PerPer As String
        Dim LoopMonth As Integer
        Dim month1 As String
        If Terminal = "1" Then
            LoopMonth = 3
            month1 = "Apr"
        ElseIf Terminal = "2" Then
            LoopMonth = 3
            month1 = "Aug"
        Else
            LoopMonth = 11
            month1 = "Apr"
        End If
        ' The loop runs LoopMonth + 1 times. On every pass after the first, the month name
        ' advances one step, wrapping from Dec to Jan.
        For monthIndex As Integer = 0 To LoopMonth
            If monthIndex <> 0 Then
                If month1 = "Apr" Then
                    month1 = "May"
                ElseIf month1 = "May" Then
                    month1 = "Jun"
                ElseIf month1 = "Jun" Then
                    month1 = "Jul"
                ElseIf month1 = "Jul" Then
                    month1 = "Aug"
                ElseIf month1 = "Aug" Then
                    month1 = "Sep"
                ElseIf month1 = "Sep" Then
                    month1 = "Oct"
                ElseIf month1 = "Oct" Then
                    month1 = "Nov"
                ElseIf month1 = "Nov" Then
                    month1 = "Dec"
                ElseIf month1 = "Dec" Then
                    month1 = "Jan"
                ElseIf month1 = "Jan" Then
                    month1 = "Feb"
                ElseIf month1 = "Feb" Then
                    month1 = "Mar"
                End If
            End If
            strQuery = "select " & month1 & "W  from tblMarks3 " & _
                      " where Id='" & Id.Replace("'", "''") & "'"
            mytable = getSQLResult(strQuery, False)
            J = 0
            For i = 0 To mytable.Rows.Count - 1
                J += CDec(mytable.Rows(i)(month1 & "W").ToString)
            Next
            M6 = Val(M6) + Val(J)
            strQuery = "select " & month1 & "P  from tblMarks3 " & _
                      " where Id='" & Id.Replace("'", "''") & "'"
            mytable = getSQLResult(strQuery, False)
            J = 0
            For i = 0 To mytable.Rows.Count - 1
                J += CDec(mytable.Rows(i)(month1 & "P").ToString)
            Next
            M5 = Val(M5) + Val(J)
        Next
        ' PerPer is present days over working days as a percentage; for example, 90 of 100 gives
        ' 90.00.
        PerPer = Format(CDec(Val(M5 * 100) / Val(M6)), "0.00")
        strQuery = "update tblMarks3 set " & _
                   "TotW" & Terminal & "='" & M6 & "'," & _
                   "TotP" & Terminal & "='" & M5 & "'   " & _
                   "where Id='" & Id.Replace("'", "''") & "'  "
        getSQLResult(strQuery, False)
        strQuery = "update tblMarks4 set " & _
                   "TotPerPer" & Terminal & "='" & PerPer & "'   " & _
                   "where Id='" & Id.Replace("'", "''") & "'  "
        getSQLResult(strQuery, False)
    End Sub
    ''' <summary>
    ''' For each of 32 subject slots, finds the highest M{n}M{Terminal} value among the current Cls
    ''' and Sec rows of tblMarks1, leaving out AB entries. It writes that value into column
    ''' {n}HM{Terminal} of every tblMarks3 row for the class and section.
    ''' </summary>
    Private Sub HeighestMarks()
        On Error Resume Next
        Dim subNo, HMM As String
        Total = ""
        subNo = "0"
        For subIndex As Integer = 0 To 31
            subNo = Val(subNo) + 1
            Dim da As OleDbDataAdapter
            Dim cmd As OleDbCommand
            Dim ds As DataSet
            strQuery = "select max(M" & subNo & "M" & Terminal & ") " & _
                       " from tblMarks1 " & _
                       " where Cls='" & Cls.Replace("'", "''") & "'" & _
                       "and Sec='" & Sec.Replace("'", "''") & "' and M" & subNo & "M" & Terminal & "<>'AB' "
            ds = New DataSet
            cmd = New OleDbCommand(strQuery, conSoft)
            da = New OleDbDataAdapter(cmd)
            da.Fill(ds)
            ' A DBNull result, which occurs when no rows qualify, becomes an empty string, and the
            ' update below is then skipped.
            HMM = IIf(IsDBNull(cmd.ExecuteScalar()), "", cmd.ExecuteScalar())
            da.Dispose()
            ds.Dispose()
            cmd.Dispose()
            If HMM <> "" Then
                strQuery = "Update tblMarks3 " & _
                            "set " & subNo & "HM" & Terminal & "='" & HMM.Replace("'", "''") & "' " & _
                            "where Clsss='" & Cls.Replace("'", "''") & "' and seccc='" & Sec.Replace("'", "''") & "' "
                getSQLResult(strQuery, False)
            End If
        Next
    End Sub
    ''' <summary>
    ''' Validates both selections, then loads Terminal from the chosen exam's tblExam Id and
    ''' NoofSubject from the class's NoofSub. Only Terminal values 7 and 8 are processed. Marks are
    ''' filled first, and for Term - II positions follow, because ranking reads the PerO values that
    ''' fillMarks writes.
    ''' </summary>
    Private Sub cmdSure_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSure.Click
        ' The wait message is set before validation and is replaced only on the success path.
        lblMsg.Text = "Please wait..."
        If cboType.Text = "" Then
            MsgBox("Please select Terminal")
        ElseIf cboClass.Text = "" Then
            MsgBox("Please select Class.")
            cboClass.Focus()
        Else
            mytable = getSQLResult("select Id  from tblExam " & _
                                   " where Exam='" & cboType.Text.Replace("'", "''") & "'", False)
            Terminal = mytable.Rows(0)("Id").ToString
            mytable = getSQLResult("select NoofSub from tblClass " & _
                                       " where Namee='" & cboClass.Text.Replace("'", "''") & "'", False)
            NoofSubject = mytable.Rows(0)(0).ToString
            If Terminal <> "7" And Terminal <> "8" Then
                MsgBox("Invalid Terminal")
            Else
                Call fillMarks()
                If cboType.Text = "Term - II" Then
                    Call fillPosition()
                End If
                lblMsg.Text = "Marks is ready to use"
            End If
        End If
    End Sub
    ''' <summary>
    ''' Loads the file Sign\{Sl}.jpg under apppath and stores its bytes in TeacherSign for every
    ''' tblMarks5 row of the current class and section. OleDb binds parameters by position, so the
    ''' single placeholder receives the one parameter added.
    ''' </summary>
    Private Sub InsertSign()
        On Error Resume Next
        Dim rawimage() As Byte
        Dim filePath As String = apppath & "\Sign\" & Sl & ".jpg"
        Dim contents As String
        strQuery = "Update tblMarks5 " + _
                     "set TeacherSign= @Logo " + _
                     " where Class5='" & Cls.Replace("'", "''") & "' and Sec5='" & Sec.Replace("'", "''") & "'"
        dbSqlCommand = New OleDbCommand
        With dbSqlCommand
            .CommandText = strQuery
            .Connection = conSoft
        End With
        dbSqlCommand.Parameters.Add(New OleDbParameter("@Logo", OleDbType.VarBinary, Integer.MaxValue, "Logo"))

        Dim fi As New FileInfo(filePath)
        Dim fs As New FileStream(filePath, FileMode.Open)
        ' The buffer is sized to exactly the file's length in bytes.
        ReDim rawimage(fi.Length - 1)
        fs.Read(rawimage, 0, fi.Length)
        fs.Close()
        Dim stringbyte As New System.Text.ASCIIEncoding
        contents = stringbyte.GetString(rawimage)
        dbSqlCommand.Parameters("@Logo").Value = rawimage
        dbSqlCommand.ExecuteNonQuery()
    End Sub
    ''' <summary>
    ''' Opening the list on focus lets the user pick with the keyboard straight away, and Enter then
    ''' moves to the confirm button.
    ''' </summary>
    Private Sub cboType_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboType.GotFocus
        cboType.DroppedDown = True
    End Sub
    Private Sub cboType_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboType.KeyDown
        If e.KeyCode = Keys.Enter Then
            cmdSure.Focus()
        End If
    End Sub
    Private Sub cboType_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboType.LostFocus
    End Sub
    ''' <summary>
    ''' Counts the student's tblAttendance rows between the two picked dates, inclusive, into
    ''' Working, and the rows marked P into Present. The dates are inserted as #-delimited literals
    ''' taken from the pickers' display text.
    ''' </summary>
    Private Sub WorkingDays()
        Try
            strQuery = "select count(*) from tblAttendance where  Dated >=  #" & _
                       DtpDate1.Text & "#   and Dated <=#  " & dtpDate2.Text & _
                       " # and AdmNo='" & Id.Replace("'", "''") & "'"
            mytable = getSQLResult(strQuery, False)
            Working = mytable.Rows(0)(0)
            strQuery = "select count(*) from tblAttendance where  Dated >=  #" & _
                        DtpDate1.Text & "#   and Dated <=#  " & dtpDate2.Text & _
                        " #  and AdmNo='" & Id.Replace("'", "''") & "' and Present='P'"
            mytable = getSQLResult(strQuery, False)
            Present = mytable.Rows(0)(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Counts continuing students (Continuee not N) of the current Cls and Sec in tblAdm and writes
    ''' that count to every tblMarks5 row of the section. The local Total hides the form's Total
    ''' field.
    ''' </summary>
    Private Sub NoOfStudent()
        Dim Total As String
        Try
            strQuery = "select count(*) from tblAdm " & _
                      "where  Class='" & Cls.Replace("'", "''") & "' " & _
                      "and Section1='" & Sec.Replace("'", "''") & "' " & _
                      "and Continuee<>'N' "
            mytable6 = getSQLResult(strQuery, False)
            Total = mytable6.Rows(0)(0)
            getSQLResult("Update tblMarks5 set " & _
                       "NoOfStudent='" & Total & "' " & _
                       "where  Class5='" & Cls.Replace("'", "''") & "' " & _
                        "and Sec5='" & Sec.Replace("'", "''") & "'", False)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Dispose after Close releases the form's resources once it is shut.
    ''' </summary>
    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
        Me.Dispose()
    End Sub
    Private Sub cboClass_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboClass.GotFocus
        cboClass.DroppedDown = True
    End Sub
End Class
