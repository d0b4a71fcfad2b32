Option Strict Off
Option Explicit On
Imports System.Data
Imports System.Data.OleDb
''' <summary>
''' Closes a financial year. It copies the current Access database once as a backup and once as a
''' new file named for the next year pair, then points dbname at the new file. It moves the new
''' file's stored year dates forward by one year and empties its transaction and master tables. The
''' button handler allows this only when a 19-character key matches dbname. It runs the three steps
''' in a fixed order: the copy and rename come first, so later queries work on the new file. The
''' other routines promote students by one class, carry unpaid fees into next year's opening dues,
''' and copy sales and purchase lines into archive tables. They pass the current student and the fee
''' amounts to one another through class-level fields, not through parameters.
''' </summary>
Public Class frmCloseFinancialYear
    ''' <summary>
    ''' x is a class-level loop index that TotalFeePaid advances. JumpClass and FeeDues declare
    ''' their own local x, which hides this field.
    ''' </summary>
    Dim rowcounter, x As Integer
    ''' <summary>
    ''' These tables are reused by several methods. mytable1 in particular is overwritten by both
    ''' FeeDues and TotalFeePaid, so a caller must not rely on its contents after calling either
    ''' one.
    ''' </summary>
    Dim mytable, mytable2, mytable3, mytable1 As DataTable
    Dim var, FirmId, BatchId, ProductId, CurrQty As String
    ''' <summary>
    ''' Fee amounts shared between methods. loadFee fills Annual, Tution and exam. loadFeeStatus
    ''' fills the monthly and exam columns. FeeDues reuses Annual, exam and Prev as scratch totals.
    ''' FeeEntryUpdation writes whatever these fields hold at the time it runs.
    ''' </summary>
    Dim Prev, Annual, Apr1, May1, Jun1, Jul1, Aug1, Sep1, Oct1, Nov1, Dec1, Jan1, Feb1, Mar1, Ex1, Ex2, Ex3, Tution, exam As String
    Dim dbSqlCommand As OleDbCommand
    ''' <summary>
    ''' The current student's admission number, class, rebate and continuation flag. JumpClass sets
    ''' them for each student before calling FeeDues and FeeEntryUpdation, which read them instead
    ''' of taking arguments.
    ''' </summary>
    Dim AdmNo, Class1, Rebate, Fee, FeePaid, Continuee As String
    ''' <summary>
    ''' NewDbName holds the database name built by CloseFinancialYear. TotalPreviousDues is the text
    ''' result of FeeDues, which JumpClass carries into tblFeeStatus.Prev.
    ''' </summary>
    Dim NewDbName, TotalPreviousDues As String
    Dim flagInsert As Boolean = False

    Private Sub cmdGo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGo.Click
        ' The key is upper-cased first, so the character comparison below ignores the case the
        ' user typed.
        txtSerialKey.Text = UCase(txtSerialKey.Text)
        ' With Option Strict Off, the text "19" is converted to a number for the comparison, so
        ' any key that is not exactly 19 characters long is rejected here.
        If txtSerialKey.TextLength <> "19" Then
            MsgBox("Please verify Serial Key")
            txtSerialKey.Focus()
            Exit Sub
        End If
        Dim c1, c2, c3, c4 As String
        ' The key check compares characters by position. The 8th and 10th characters of dbname
        ' must equal the 16th and 1st characters of the key. For example, with dbname "ABCDE
        ' 2324", c2 is "3" and c4 is "4", so the key must start with "4" and have "3" at position
        ' 16.
        c2 = Mid(dbname, 8, 1)
        c4 = Mid(dbname, 10, 1)
        c1 = Mid(txtSerialKey.Text, 1, 1)
        c3 = Mid(txtSerialKey.Text, 16, 1)

        ' The order of these calls matters. CloseFinancialYear changes dbname to the next year's
        ' name, UpdateFinancialNewYear reads the year code from that new name, and DeleteTable
        ' then empties tables after the switch. When the characters do not match, the handler does
        ' nothing and shows no message.
        If c2 = c3 And c4 = c1 Then
            CloseFinancialYear()
            UpdateFinancialNewYear()
            DeleteTable()

            lblMsg.Text = "Financial year successfully closed. Please Restart Software."
        Else

        End If


    End Sub


    ''' <summary>
    ''' Builds the next year's database name from positions 7–8 and 9–10 of dbname, each increased
    ''' by one. For example, "ABCDE 2324" gives 23→24 and 24→25, so the new name is "ABCDE 2425". A
    ''' pair of 99 becomes 100, which makes the name one character longer.
    ''' </summary>
    Private Sub CloseFinancialYear()
        Dim ToDB, NewDBTable, thisDateTime As String
        Dim NowDate As Date
        Dim FromDB As String = Application.StartupPath & "\" & dbname & ".Accdb"
        NowDate = Now
        Dim backupop As String = Application.StartupPath & "\BackUp"
        Dim backupop1 As String = Application.StartupPath
        ' The backup keeps the old name with a fixed suffix inside a BackUp folder under the
        ' startup path. FileCopy raises an error if that folder does not exist.
        backupop = backupop & "\" & dbname & " Financial Backup .Accdb"
        FileCopy(FromDB, backupop)
        Dim MonthT, MonthF As String
        MonthT = Mid(dbname, 7, 2)
        MonthF = Mid(dbname, 9, 2)
        ' Val turns the two-digit text into a number, and the sum is stored back as text without a
        ' leading zero. For example, "08" becomes "9".
        MonthT = Val(MonthT) + 1
        MonthF = Val(MonthF) + 1
        NewDBTable = MonthT & MonthF
        Dim firstFive As String = Mid(dbname, 1, 5)
        ToDB = backupop1 & "\" & firstFive & " " & NewDBTable & ".Accdb"
        ' A second full copy of the current file becomes next year's database. The year-end
        ' changes below are applied to that copy, so the backup and the original file keep the
        ' closing year's data.
        FileCopy(FromDB, ToDB)
        NewDbName = firstFive & " " & NewDBTable
        ' conSoft is closed and disposed, and StartingConnection1 is called, only after dbname
        ' holds the new name. Any connection built from dbname therefore points at the new copy.
        dbname = NewDbName
        conSoft.Close()
        conSoft.Dispose()
        StartingConnection1()
        mytable = getSQLResult("Select FYear1,FYear2 from tblCompany", False)
        ' Reads the first row of tblCompany, so an empty table raises an error here. Both ends of
        ' the financial year are moved forward by one year, for example from Y to Y+1.
        dtpFYear1.Value = mytable.Rows(0).Item(0)
        dtpFYear2.Value = mytable.Rows(0).Item(1)
        dtpFYear1.Value = DateAdd(DateInterval.Year, 1, dtpFYear1.Value)
        dtpFYear2.Value = DateAdd(DateInterval.Year, 1, dtpFYear2.Value)
        lblFYear.Visible = True
        dtpFYear1.Visible = True
        dtpFYear2.Visible = True
        ' The dates are written back as the pickers' display text, and only for firm F00001.
        getSQLResult("Update tblCompany set FYear1='" & dtpFYear1.Text & "',Fyear2='" & dtpFYear2.Text & "' where FirmId='F00001'  ", False)
    End Sub
    ''' <summary>
    ''' Positions 7–10 of the already-renamed dbname become the new YearCode. For "ABCDE 2425" that
    ''' is "2425". Calling this before CloseFinancialYear would store the old year instead.
    ''' </summary>
    Private Sub UpdateFinancialNewYear()
        Dim YCode As String
        Dim DD As Date
        Dim MonthT, MonthF As String
        MonthT = Mid(dbname, 7, 4)
        mytable = getSQLResultStart("Select RDDD from tblCategoryType where Id= 1  ", False)
        DD = mytable.Rows(0).Item(0)
        ' RDDD is moved forward one year and formatted as dd-MMM-yy text. Because DD is declared
        ' as Date, Option Strict Off converts that text back to a Date before it is written into
        ' the update statement.
        DD = Format(DateAdd(DateInterval.Year, 1, DD), "dd-MMM-yy")
        YCode = MonthT
        getSQLResultStart("update tblCategoryType set YearCode='" & YCode & "',RDDD='" & DD & "' where Id= 1  ", False)

    End Sub

    ''' <summary>
    ''' Works out one student's unpaid balance, with AdmNo taken from the class field. It reads only
    ''' the first active fee-status row, because x stays at 0. It starts by emptying all of
    ''' tblDemandSlip.
    ''' </summary>
    Private Sub FeeDues()
        Dim f1 As String
        Dim x As Integer
        getSQLResult("Delete from tblDemandSlip", False)
        strQuery1 = "select AdmNo, Name, Class, Roll, PaidPrev,PaidApr,PaidMay,PaidJun,PaidJul,PaidAug,PaidSep,PaidOct,PaidNov,PaidDec,PaidJan,PaidFeb,PaidMar,PaidAnnual,PaidEx1,PaidEx2,PaidEx3,S from tblFeeStatus where AdmNo='" & AdmNo & "' and Continuee<>'N'"
        mytable1 = getSQLResult(strQuery1, False)
        Dim c1, f, Sname1, clsss1, AnnualFee, ExamFee, BusFee, NewBC, sol2, OldBC, ExtraDue, TutionDue, BCDue As String
        Dim annualDues, tutionDues, examDues, paidSeminal, paidMemberFee As String
        Dim paidPrev, paidApr, paidMay, paidJun, paidJul, paidAug, paidSep, paidOct, paidNov, paidDec, paidJan, paidFeb, paidMar, paidAnnual, paidEx1, paidEx2, paidEx3 As String
        Dim SBox1, sol1, examCount As Integer
        ' When the student has no row, or the row's Continuee is 'N', the else branch sets
        ' TotalPreviousDues to exactly "0.00".
        If mytable1.Rows.Count > 0 Then
            AdmNo = mytable1.Rows(x)(0).ToString
            Sname1 = mytable1.Rows(x)(1).ToString
            clsss1 = mytable1.Rows(x)(2).ToString
            c1 = mytable1.Rows(x)(3).ToString
            SBox1 = 0
            examCount = 0
            sol1 = 0
            Annual = "0.00"
            sol2 = "0.00"
            OldBC = "0.00"
            ExtraDue = "0.00"
            exam = "0.00"
            TutionDue = "0.00"
            Prev = "0.00"
            BCDue = "0.00"
            paidMemberFee = "0.00"

            ' Reads row 0 of each lookup, so a class with no fee structure, or an admission id
            ' missing from tblAdm, raises an error.
            mytable2 = getSQLResult("select Tution,Annual,Exam from tblFeeStructure where Class='" & clsss1 & "' ", False)
            f = mytable2.Rows(0)(0).ToString
            AnnualFee = mytable2.Rows(0)(1).ToString
            ExamFee = mytable2.Rows(0)(2).ToString
            mytable2 = getSQLResult("select Rebate,Bus from tblAdm where Id='" & AdmNo & "' ", False)
            Rebate = mytable2.Rows(0)(0).ToString
            BusFee = mytable2.Rows(0)(1).ToString
            ' f ends as the monthly charge: tuition minus rebate, plus bus fee. sol2 keeps the net
            ' tuition without bus. For example, tuition 500, rebate 100 and bus 200 give sol2 =
            ' 400 and f = 600.
            f = Val(f - Val(Rebate))
            sol2 = f
            f = Val(f + Val(BusFee))
            NewBC = BusFee
            paidAnnual = mytable1.Rows(x)(17).ToString
            paidPrev = mytable1.Rows(x)(4).ToString
            paidEx1 = mytable1.Rows(x)(18).ToString
            paidEx2 = mytable1.Rows(x)(19).ToString
            paidEx3 = mytable1.Rows(x)(20).ToString
            paidApr = mytable1.Rows(x)(5).ToString
            paidMay = mytable1.Rows(x)(6).ToString
            paidJun = mytable1.Rows(x)(7).ToString
            paidJul = mytable1.Rows(x)(8).ToString
            paidAug = mytable1.Rows(x)(9).ToString
            paidSep = mytable1.Rows(x)(10).ToString
            paidOct = mytable1.Rows(x)(11).ToString
            paidNov = mytable1.Rows(x)(12).ToString
            paidDec = mytable1.Rows(x)(13).ToString
            paidJan = mytable1.Rows(x)(14).ToString
            paidFeb = mytable1.Rows(x)(15).ToString
            paidMar = mytable1.Rows(x)(16).ToString
            ' March's charge is carried separately as sol2 plus NewBC. It is zeroed only when
            ' March is marked paid, which is why March is not counted in SBox1 below.
            If paidMar = "Y" Then
                sol2 = "0.00"
                NewBC = "0.00"
            End If

            ' SBox1 counts the unpaid months from April to February, at most 11. Continuing the
            ' example, with January and February unpaid, SBox1 = 2 and tutionDues = 600 × 2 =
            ' 1200. With March also unpaid, 400 + 200 more is added, giving 1800.
            If paidFeb = "N" Then
                SBox1 = 1
            End If
            If paidJan = "N" Then
                SBox1 = SBox1 + 1
            End If
            If paidDec = "N" Then
                SBox1 = SBox1 + 1
            End If
            If paidNov = "N" Then
                SBox1 = SBox1 + 1
            End If
            If paidOct = "N" Then
                SBox1 = SBox1 + 1
            End If
            If paidSep = "N" Then
                SBox1 = SBox1 + 1
            End If
            If paidAug = "N" Then
                SBox1 = SBox1 + 1
            End If
            If paidJul = "N" Then
                SBox1 = SBox1 + 1
            End If
            If paidJun = "N" Then
                SBox1 = SBox1 + 1
            End If
            If paidMay = "N" Then
                SBox1 = SBox1 + 1
            End If
            If paidApr = "N" Then
                SBox1 = SBox1 + 1
            End If
            ' An unpaid annual fee adds one AnnualFee. Each of Ex1 and Ex2 left unpaid adds one
            ' ExamFee through examCount. An unpaid Ex3 puts ExamFee directly into exam.
            If paidAnnual = "N" Then
                sol1 = 1
            End If

            If paidEx1 = "N" Then
                examCount = 1
            End If
            If paidEx2 = "N" Then
                examCount = examCount + 1
            End If
            If paidEx3 = "N" Then
                exam = ExamFee
            End If
            annualDues = "0.00"
            tutionDues = "0.00"
            examDues = "0.00"
            If SBox1 <> 0 Then
                tutionDues = Val(f) * Val(SBox1)
            End If

            If examCount <> 0 Then
                examDues = Val(ExamFee) * Val(examCount)
            End If

            If sol1 <> 0 Then
                annualDues = Val(AnnualFee) * Val(sol1)
            End If

            ' The unpaid part of last year's carried-forward dues is the Prev amount in
            ' tblFeeStatus minus the sum of the Previous payments in tblFeeBook. Prev is re-read
            ' only when at least one payment row exists. CDec raises an error for a blank Previous
            ' value.
            If paidPrev = "N" Then
                strQuery = "select Previous from tblFeeBook where AdmNo='" & AdmNo & "'"
                mytable3 = getSQLResult(strQuery, False)
                Dim Previous As Decimal 'fee amount
                Previous = 0
                Dim it As Integer
                For it = 0 To mytable3.Rows.Count - 1
                    Previous = Previous + CDec(mytable3.Rows(it)("Previous").ToString)
                Next
                paidSeminal = Previous
                If mytable3.Rows.Count > 0 Then
                    mytable3 = getSQLResult("select Prev from tblFeeStatus where AdmNo='" & AdmNo & "'", False)

                    f1 = mytable3.Rows(0)(0).ToString
                End If
                paidMemberFee = Val(f1) - Val(paidSeminal)

            End If
            Prev = Val(tutionDues) + Val(examDues) + Val(annualDues) + Val(paidMemberFee)
            If Annual = "" Then
                Annual = "0.00"
            End If
            If sol2 = "" Then
                sol2 = "0.00"
            End If
            If NewBC = "" Then
                NewBC = "0.00"
            End If
            If OldBC = "" Then
                OldBC = "0.00"
            End If
            If ExtraDue = "" Then
                ExtraDue = "0.00"
            End If
            If exam = "" Then
                exam = "0.00"
            End If
            If TutionDue = "" Then
                TutionDue = "0.00"
            End If
            If Prev = "" Then
                Prev = "0.00"
            End If
            If BCDue = "" Then
                BCDue = "0.00"
            End If
            ' Only sol2, NewBC, exam and Prev can be non-zero at this point; the other terms stay
            ' "0.00". The Double sum is stored as text, for example "1800". A zero total becomes
            ' "0", not "0.00".
            TotalPreviousDues = Val(Annual) + Val(sol2) + Val(NewBC) + Val(OldBC) + Val(ExtraDue) + Val(exam) + Val(TutionDue) + Val(Prev)
        Else
            TotalPreviousDues = "0.00"
        End If
    End Sub

    ''' <summary>
    ''' Runs the year-end update for every admission in Id order. For each student it computes the
    ''' dues, promotes the student if they passed, resets all paid flags to 'N' with the dues
    ''' carried into Prev, and loads the new class's fees. Any exception ends the loop for the
    ''' remaining students and shows the message.
    ''' </summary>
    Private Sub JumpClass()
        Try
            strQuery = "select Id,Class,Rebate,Continuee from tblAdm order by Id"
            mytable = getSQLResult(strQuery, False)

            Dim c, x As Integer

            Dim PaidPrev As String

            c = mytable.Rows.Count

            For x = 0 To c - 1
                AdmNo = mytable.Rows(x)(0).ToString
                Class1 = mytable.Rows(x)(1).ToString
                Rebate = mytable.Rows(x)(2).ToString
                Continuee = mytable.Rows(x)(3).ToString
                FeeDues()
                ' PaidPrev becomes 'Y' only when TotalPreviousDues is exactly the text "0.00",
                ' which FeeDues sets when it finds no active fee-status row.
                If TotalPreviousDues = "0.00" Then
                    PaidPrev = "Y"

                Else
                    PaidPrev = "N"
                End If
                ' The student moves up one step in the chain LKG, UKG, I … X only when isidexist
                ' returns True for the PASS count. Any class not in the chain keeps its value.
                If isidexist("select count(Res3) from tblMarks1 where  Id = '" & AdmNo & "' and Res3='PASS' ") = True Then


                    If Class1 = "LKG" Then
                        Class1 = "UKG"
                    ElseIf Class1 = "UKG" Then
                        Class1 = "I"
                    ElseIf Class1 = "I" Then
                        Class1 = "II"
                    ElseIf Class1 = "II" Then
                        Class1 = "III"
                    ElseIf Class1 = "III" Then
                        Class1 = "IV"
                    ElseIf Class1 = "IV" Then
                        Class1 = "V"
                    ElseIf Class1 = "V" Then
                        Class1 = "VI"

                    ElseIf Class1 = "VI" Then
                        Class1 = "VII"

                    ElseIf Class1 = "VII" Then
                        Class1 = "VIII"

                    ElseIf Class1 = "VIII" Then
                        Class1 = "IX"
                    ElseIf Class1 = "IX" Then
                        Class1 = "X"
                    ElseIf Class1 = "X" Then
                        ' A passing class X student is deleted from both tables. The update
                        ' statements that follow then match no rows for that id.
                        getSQLResult("Delete from tblAdm where Id='" & AdmNo & "' ", False)
                        getSQLResult("Delete from tblFeeStatus where AdmNo='" & AdmNo & "' ", False)
                    End If
                End If

                ' These updates run after promotion, so Class1 is already the new class. The
                ' carried dues are written before FeeEntryUpdation loads that class's fee amounts.
                strQuery = "Update tblAdm set Class='" & Class1 & "' where Id='" & AdmNo & "'"
                getSQLResult(strQuery, False)
                strQuery = "Update tblFeeStatus set Class='" & Class1 & "',Prev='" & TotalPreviousDues & "',PaidPrev='" & PaidPrev & "',PaidApr='N',PaidMay='N',PaidJun='N',PaidJul='N',PaidAug='N',PaidSep='N',PaidOct='N',PaidNov='N',PaidDec='N',PaidJan='N',PaidFeb='N',PaidMar='N',PaidAnnual='N',PaidEx1='N',PaidEx2='N',PaidEx3='N' where AdmNo='" & AdmNo & "'"
                getSQLResult(strQuery, False)
                FeeEntryUpdation()
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Sets the new year's fee amounts for the current student from the fee structure of Class1. If
    ''' no structure row exists, loadFee leaves the previous values of Annual, Tution and exam in
    ''' place. When Continuee is neither 'Y' nor 'F', nothing is written.
    ''' </summary>
    Private Sub FeeEntryUpdation()
        loadFee("Select * from tblFeeStructure where Class='" & Class1 & "'")
        If Continuee = "Y" Then
            If Rebate <> "" And Rebate <> "0.00" Then
                ' The rebate is subtracted once from the monthly tuition, and the result is
                ' written to all twelve months. For example, tuition 500 with rebate 100 gives 400
                ' per month.
                Tution = Val(Tution) - Val(Rebate)
            End If
            strQuery = "Update tblFeeStatus set Annual='" & Annual & "',Apr1='" & Tution & "',May1='" & Tution & "',Jun1='" & Tution & "',Jul1='" & Tution & "',Aug1='" & Tution & "',Sep1='" & Tution & "',Oct1='" & Tution & "',Nov1='" & Tution & "',Dec1='" & Tution & "',Jan1='" & Tution & "',Feb1='" & Tution & "',Mar1='" & Tution & "',Ex1='" & exam & "',Ex2='" & exam & "',Ex3='" & exam & "'  where AdmNo='" & AdmNo & "'"
            getSQLResult(strQuery, False)
        Else
            If Continuee = "F" Then
                ' For Continuee 'F', tuition is set to zero and every month is marked paid. The
                ' annual and exam amounts are still charged.
                Tution = "0.00"
                strQuery = "Update tblFeeStatus set Annual='" & Annual & "',Apr1='" & Tution & "',May1='" & Tution & "',Jun1='" & Tution & "',Jul1='" & Tution & "',Aug1='" & Tution & "',Sep1='" & Tution & "',Oct1='" & Tution & "',Nov1='" & Tution & "',Dec1='" & Tution & "',Jan1='" & Tution & "',Feb1='" & Tution & "',Mar1='" & Tution & "',Ex1='" & exam & "',Ex2='" & exam & "',Ex3='" & exam & "',PaidApr='Y',PaidMay='Y',PaidJun='Y',PaidJul='Y',PaidAug='Y',PaidSep='Y',PaidOct='Y',PaidNov='Y',PaidDec='Y',PaidJan='Y',PaidFeb='Y',PaidMar='Y'  where AdmNo='" & AdmNo & "'"
                getSQLResult(strQuery, False)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Fills the shared Annual, Tution and exam fields from the first row the query returns. The
    ''' adapter and dataset are disposed only when a row was found. Errors are shown in a message
    ''' box and not raised.
    ''' </summary>
    Private Sub loadFee(ByVal strsql As String)
        Try
            Dim da2 As OleDbDataAdapter
            Dim ds2 As New DataSet
            ds2.Clear()
            Dim dr2 As DataRow

            da2 = New OleDbDataAdapter(strsql, conSoft)
            da2.Fill(ds2, "tblFeeStructure")

            If ds2.Tables("tblFeeStructure").Rows.Count > 0 Then
                dr2 = ds2.Tables("tblFeeStructure").Rows(0)
                Annual = dr2("Annual").ToString
                Tution = dr2("Tution").ToString
                exam = dr2("Exam").ToString
                da2.Dispose()

                ds2.Dispose()
            End If

        Catch ex As Exception
            MsgBox(Err.Description)
        End Try

    End Sub

    ''' <summary>
    ''' Loads the first tblFeeStatus row returned by the query into the shared Prev, Annual, monthly
    ''' (Apr1–Mar1) and exam fields. It disposes and reports errors the same way as loadFee.
    ''' </summary>
    Private Sub loadFeeStatus(ByVal strsql As String)
        Try
            Dim da2 As OleDbDataAdapter
            Dim ds2 As New DataSet
            ds2.Clear()
            Dim dr2 As DataRow

            da2 = New OleDbDataAdapter(strsql, conSoft)
            da2.Fill(ds2, "tblFeeStatus")

            If ds2.Tables("tblFeeStatus").Rows.Count > 0 Then
                dr2 = ds2.Tables("tblFeeStatus").Rows(0)
                Prev = dr2("Prev").ToString
                Annual = dr2("Annual").ToString
                Apr1 = dr2("Apr1").ToString
                May1 = dr2("May1").ToString
                Jun1 = dr2("Jun1").ToString
                Jul1 = dr2("Jul1").ToString
                Aug1 = dr2("Aug1").ToString
                Sep1 = dr2("Sep1").ToString
                Oct1 = dr2("Oct1").ToString
                Nov1 = dr2("Nov1").ToString
                Dec1 = dr2("Dec1").ToString
                Jan1 = dr2("Jan1").ToString
                Feb1 = dr2("Feb1").ToString
                Mar1 = dr2("Mar1").ToString
                Ex1 = dr2("Ex1").ToString
                Ex2 = dr2("Ex2").ToString
                Ex3 = dr2("Ex3").ToString
                da2.Dispose()
                ds2.Dispose()
            End If

        Catch ex As Exception
            MsgBox(Err.Description)
        End Try

    End Sub

    ''' <summary>
    ''' Copies every line of tblSalesDetails and tblSalesDetails2 into tblLS, and every line of
    ''' tblPurchaseDetails into tblLP, in date order and one insert per row. Each value is passed as
    ''' quoted text. It only has data to copy if it runs before DeleteTable empties the sales and
    ''' purchase detail tables.
    ''' </summary>
    Private Sub FillLastSalesPurDetails()
        Dim Inv1, AccName, Dat, ProdId1, pb, Exp, Mrp, SRate, Qty, Free, Rpl, Sch1, Sch2, Vat, SplDisc As String
        Dim prefix As String

        strQuery = "select InvNo,Dated,AccountNo,ProductId,BatchNo,Exp,Mrp,SalesRate,Qty,Free,Rpl,Scheme1,Scheme2,Vat,SplDisc from tblSalesDetails order by Dated,Id"
        mytable = getSQLResult(strQuery, False)

        Dim c, x As Integer
        c = mytable.Rows.Count

        For x = 0 To c - 1
            Inv1 = mytable.Rows(x)(0).ToString
            Dat = mytable.Rows(x)(1).ToString
            AccName = mytable.Rows(x)(2).ToString
            ProdId1 = mytable.Rows(x)(3).ToString
            pb = mytable.Rows(x)(4).ToString
            Exp = mytable.Rows(x)(5).ToString
            Mrp = mytable.Rows(x)(6).ToString
            SRate = mytable.Rows(x)(7).ToString
            Qty = mytable.Rows(x)(8).ToString
            Free = mytable.Rows(x)(9).ToString
            Rpl = mytable.Rows(x)(10).ToString
            Sch1 = mytable.Rows(x)(11).ToString
            Sch2 = mytable.Rows(x)(12).ToString
            Vat = mytable.Rows(x)(13).ToString
            SplDisc = mytable.Rows(x)(14).ToString
            strQuery = "insert into tblLS(InvNo, Dated, AccountNo, ProductId, BatchNo, Exp, Mrp, SalesRate, Qty, Free, Rpl, Scheme1, Scheme2, Vat, SplDisc) values('" & Inv1 & "','" & Dat & "','" & AccName & "','" & ProdId1 & "','" & pb & "','" & Exp & "','" & Mrp & "','" & SRate & "','" & Qty & "','" & Free & "','" & Rpl & "','" & Sch1 & "','" & Sch2 & "','" & Vat & "','" & SplDisc & "')"
            getSQLResult(strQuery, False)
        Next
        strQuery = "select InvNo,Dated,AccountNo,ProductId,BatchNo,Exp,Mrp,SalesRate,Qty,Free,Rpl,Scheme1,Scheme2,Vat,SplDisc from tblSalesDetails2 order by Dated,Id"
        mytable = getSQLResult(strQuery, False)
        c = mytable.Rows.Count

        For x = 0 To c - 1
            Inv1 = mytable.Rows(x)(0).ToString
            Dat = mytable.Rows(x)(1).ToString
            AccName = mytable.Rows(x)(2).ToString
            ProdId1 = mytable.Rows(x)(3).ToString
            pb = mytable.Rows(x)(4).ToString
            Exp = mytable.Rows(x)(5).ToString
            Mrp = mytable.Rows(x)(6).ToString
            SRate = mytable.Rows(x)(7).ToString
            Qty = mytable.Rows(x)(8).ToString
            Free = mytable.Rows(x)(9).ToString
            Rpl = mytable.Rows(x)(10).ToString
            Sch1 = mytable.Rows(x)(11).ToString
            Sch2 = mytable.Rows(x)(12).ToString
            Vat = mytable.Rows(x)(13).ToString
            SplDisc = mytable.Rows(x)(14).ToString
            strQuery = "insert into tblLS(InvNo, Dated, AccountNo, ProductId, BatchNo, Exp, Mrp, SalesRate, Qty, Free, Rpl, Scheme1, Scheme2, Vat, SplDisc) values('" & Inv1 & "','" & Dat & "','" & AccName & "','" & ProdId1 & "','" & pb & "','" & Exp & "','" & Mrp & "','" & SRate & "','" & Qty & "','" & Free & "','" & Rpl & "','" & Sch1 & "','" & Sch2 & "','" & Vat & "','" & SplDisc & "')"
            getSQLResult(strQuery, False)
        Next


        ' Purchase lines carry an extra Prefix column, read at index 15, which tblLP stores and
        ' tblLS does not.
        strQuery = "select InvNo,Dated,AccountNo,ProductId,BatchNo,Exp,Mrp,SalesRate,Qty,Free,Rpl,Scheme1,Scheme2,Vat,SplDisc,Prefix from tblPurchaseDetails order by Dated,Id"
        mytable = getSQLResult(strQuery, False)
        c = mytable.Rows.Count

        For x = 0 To c - 1

            Inv1 = mytable.Rows(x)(0).ToString
            Dat = mytable.Rows(x)(1).ToString
            AccName = mytable.Rows(x)(2).ToString
            ProdId1 = mytable.Rows(x)(3).ToString
            pb = mytable.Rows(x)(4).ToString
            Exp = mytable.Rows(x)(5).ToString
            Mrp = mytable.Rows(x)(6).ToString
            SRate = mytable.Rows(x)(7).ToString
            Qty = mytable.Rows(x)(8).ToString
            Free = mytable.Rows(x)(9).ToString
            Rpl = mytable.Rows(x)(10).ToString
            Sch1 = mytable.Rows(x)(11).ToString
            Sch2 = mytable.Rows(x)(12).ToString
            Vat = mytable.Rows(x)(13).ToString
            SplDisc = mytable.Rows(x)(14).ToString
            prefix = mytable.Rows(x)(15).ToString

            strQuery = "insert into tblLP(InvNo, Dated, AccountNo, ProductId, BatchNo, Exp, Mrp, SalesRate, Qty, Free, Rpl, Scheme1, Scheme2, Vat, SplDisc,Prefix) values('" & Inv1 & "','" & Dat & "','" & AccName & "','" & ProdId1 & "','" & pb & "','" & Exp & "','" & Mrp & "','" & SRate & "','" & Qty & "','" & Free & "','" & Rpl & "','" & Sch1 & "','" & Sch2 & "','" & Vat & "','" & SplDisc & "','" & prefix & "')"
            getSQLResult(strQuery, False)
        Next
    End Sub
    ''' <summary>
    ''' Empties each listed table in full, one statement at a time, including the user, rights and
    ''' ledger tables. tblCompany, tblCategoryType, tblSalesDetails2, tblAdm, tblFeeStatus and
    ''' tblFeeBook are not among them.
    ''' </summary>
    Private Sub DeleteTable()
        strQuery = "delete from tblSalesDetails"
        getSQLResult(strQuery, False)
        strQuery = "delete from tblSalesMaster"
        getSQLResult(strQuery, False)

        strQuery = "delete from tblPurchaseDetails"
        getSQLResult(strQuery, False)
        strQuery = "delete from tblPurchaseMaster"
        getSQLResult(strQuery, False)

        strQuery = "delete from tblProductMaster"
        getSQLResult(strQuery, False)
        strQuery = "delete from tblStockMaster"
        getSQLResult(strQuery, False)
        strQuery = "delete from tblCBC"
        getSQLResult(strQuery, False)
        strQuery = "delete from tblBodyFluid"
        getSQLResult(strQuery, False)
        strQuery = "delete from tblFNAC"
        getSQLResult(strQuery, False)
        strQuery = "delete from tblInvestigationMaster"
        getSQLResult(strQuery, False)
        strQuery = "delete from tblInvestigation"
        getSQLResult(strQuery, False)
        strQuery = "delete from tblDrugMaster"
        getSQLResult(strQuery, False)
        strQuery = "delete from tblSeminalFluidMaster"
        getSQLResult(strQuery, False)
        strQuery = "delete from tblStoolMaster"
        getSQLResult(strQuery, False)
        strQuery = "delete from tblUrineMaster"
        getSQLResult(strQuery, False)
        strQuery = "delete from tblLetter"
        getSQLResult(strQuery, False)
        strQuery = "delete from tblUserLog"
        getSQLResult(strQuery, False)
        strQuery = "delete from tblUserMaster"
        getSQLResult(strQuery, False)
        strQuery = "delete from tblUserRight"
        getSQLResult(strQuery, False)
        strQuery = "delete from tblLedger"
        getSQLResult(strQuery, False)
        strQuery = "delete from tblStockPrint"
        getSQLResult(strQuery, False)
    End Sub

    Private Sub frmCloseFinancialYear_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The form starts with an empty status message and the cursor in the key box.
        lblMsg.Text = ""
        txtSerialKey.Focus()
    End Sub

    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Sets FeePaid to the total paid by AdmNo, summing the Annual, Tution and Exam columns of
    ''' tblFeeBook with one query each. For example, rows (1000, 500, 200) and (0, 500, 0) give
    ''' 2200. No rows gives 0. A blank value makes CDec raise an error, which is shown in a message
    ''' box, and FeePaid keeps its old value.
    ''' </summary>
    Private Sub TotalFeePaid()
        Dim Paid, TutionPaid, ExamPaid As Decimal
        Dim Total4 As Decimal

        Try
            strQuery = "select Annual from tblFeeBook where AdmNo='" & AdmNo & "'"
            mytable1 = getSQLResult(strQuery, False)
            Total4 = 0
            For x = 0 To mytable1.Rows.Count - 1
                Total4 = Total4 + CDec(mytable1.Rows(x)("Annual").ToString)
            Next
            Paid = Total4
            strQuery = "select Tution from tblFeeBook where AdmNo='" & AdmNo & "'"
            mytable1 = getSQLResult(strQuery, False)
            Total4 = 0
            For x = 0 To mytable1.Rows.Count - 1
                Total4 = Total4 + CDec(mytable1.Rows(x)("Tution").ToString)
            Next
            TutionPaid = Total4
            strQuery = "select Exam from tblFeeBook where AdmNo='" & AdmNo & "'"
            mytable1 = getSQLResult(strQuery, False)
            Total4 = 0
            For x = 0 To mytable1.Rows.Count - 1
                Total4 = Total4 + CDec(mytable1.Rows(x)("Exam").ToString)
            Next

            ExamPaid = Total4
            FeePaid = Val(Paid) + Val(TutionPaid) + Val(ExamPaid)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
