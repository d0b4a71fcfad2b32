Imports System.Data.OleDb
Partial Public Class frmFeeNotice
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds tblDemandSlip for every "Old Student" row of tblFeeStatus whose Continuee is not
    ''' 'N'. It covers the class in cboClass, or every class when cboClass is empty. The session
    ''' runs from April to March. For the month chosen in cboMonth, each unpaid month from April up
    ''' to that month is charged. Each unpaid month before the chosen one also adds a late fine. A
    ''' slip is inserted only for pupils whose total is not zero.
    ''' </summary>
    Private Sub FeeDues()
        ' The table is emptied before anything else, so after a run it holds only this run's
        ' slips. A run for one class therefore drops slips built earlier for every other class.
        Call getSQLResult("Delete from tblDemandSlip", False)
        ' An empty class box means all classes. The class text has its single quotes doubled so
        ' that a name containing an apostrophe still forms valid SQL.
        If cboClass.Text <> "" Then
            ' The code below reads these columns by position: 0 AdmNo, 1 Name, 2 Class, 3 Roll, 4
            ' PaidPrev, 5 to 16 PaidApr through PaidMar, 17 PaidAnnual, 18 to 20 PaidEx1 to
            ' PaidEx3, and 21 S. Adding, removing or reordering a column shifts every Item(n)
            ' lookup, so both queries must keep this list in this order.
            strQuery1 = "select AdmNo, Name, Class, Roll, PaidPrev,PaidApr,PaidMay,PaidJun,PaidJul,PaidAug,PaidSep,PaidOct,PaidNov,PaidDec,PaidJan,PaidFeb,PaidMar,PaidAnnual,PaidEx1,PaidEx2,PaidEx3,S from tblFeeStatus where Class='" & Replace(cboClass.Text, "'", "''") & "' and Status='Old Student' and Continuee<>'N' order by AdmNo "
        Else
            ' Same column list and order as the class query; only the Class condition is left out.
            strQuery1 = "select AdmNo, Name, Class, Roll, PaidPrev,PaidApr,PaidMay,PaidJun,PaidJul,PaidAug,PaidSep,PaidOct,PaidNov,PaidDec,PaidJan,PaidFeb,PaidMar,PaidAnnual,PaidEx1,PaidEx2,PaidEx3,S from tblFeeStatus where Continuee<>'N'  and Status='Old Student' order by AdmNo "
        End If


        ' getSQLResult runs the delete above and the insert below, and here it fetches the pupils.
        ' The rows land in mytable1, which every month branch reads by column position. If no
        ' pupil matches, the loop never runs and the delete leaves tblDemandSlip empty.
        mytable1 = getSQLResult(strQuery1, False)
        ' sumquery is a Double, so the tblFeeBook amounts add up with any fraction Val keeps. It
        ' is zeroed for each pupil and again just before each summing loop. Most of the amounts
        ' this method works with, such as Tution, Annual and Total, are not declared here.
        Dim sumquery As Double, mon As String = "", mon1 As String = "", Id As String = "", sno As Integer
        Dim cls As String, Roll As String, dcn As String, tutn As Integer, tutnfee As String, sec As String
        Dim sum As Integer, amount As String = "0.00", i As Integer, j As Integer, z As Integer
        ' The month flags apr to mar and the exam-part flags are not cleared between pupils. Each
        ' branch reads from the current row every flag it later tests, and that is what keeps one
        ' pupil's flags out of the next pupil's charges. A new test added to a branch needs a
        ' matching read of that flag in the same branch, or it will see the previous pupil's
        ' value.
        Dim apr As String, may As String, jun As String, jul As String, aug As String, sep As String, oct As String, nov As String, dec As String, jan As String, Feb As String, mar As String, ExType As String
        Dim apr1 As String, may1 As String, jun1 As String, jul1 As String, aug1 As String, sep1 As String, oct1 As String, nov1 As String, dec1 As String, jan1 As String, Feb1 As String, mar1 As String
        Dim paidprev As String, aprnew As String, maynew As String, junnew As String, julnew As String, augnew As String, sepnew As String, octnew As String, novnew As String, decnew As String, jannew As String, febnew As String, marnew As String
        Dim estage As String, esection As String = "", eroll As String = "", inst As String = "", premonth As String = ""
        ' prev11 carries the unpaid earlier balance into the total and into the Prev column of the
        ' slip. It stays "0.00" unless the pupil's PaidPrev flag is "N". In that case the branch
        ' overwrites it with Prev less the tblFeeBook entries.
        Dim prev1 As String = "", prev11 As String = "0.00", ename As String = "", fathern As String, buso As String, contactn As String
        ' There is one pass per pupil row, in the AdmNo order of the query. Each pass clears the
        ' shared amounts, reloads the fee figures, charges the months of the chosen branch and
        ' writes at most one slip. A duplicate AdmNo in tblFeeStatus is processed as a separate
        ' pupil and can give a second slip with the same AdmNo.
        For i = 0 To mytable1.Rows.Count - 1
            ' AdmNo is escaped once here, and the escaped value is reused in every later query and
            ' in the insert.
            Id = Replace(mytable1.Rows(i).Item(0).ToString(), "'", "''")
            ' The name is kept unescaped here, and its quotes are doubled only when it goes into
            ' the insert. The stored name therefore keeps its apostrophes exactly as they appear
            ' in tblFeeStatus.
            ename = mytable1.Rows(i).Item(1).ToString()
            ' cls is left unescaped because it is escaped separately in the tblFeeStructure query
            ' and again in the insert. Escaping it here as well would double each quote twice, and
            ' the class would no longer match its fee row.
            cls = mytable1.Rows(i).Item(2).ToString()
            ' Roll stays as text until the insert converts it with Val, which reads leading digits
            ' only. "12" becomes 12, "12A" also becomes 12, and "A12" becomes 0.
            Roll = mytable1.Rows(i).Item(3).ToString()
            ' Column 21 is the S column, which is stored on the slip as Sec.
            sec = mytable1.Rows(i).Item(21).ToString()
            ' Annual, Tution, Transport and the other amounts reset below are not locals of this
            ' method. Each one must be cleared for every pupil. Otherwise a pupil with nothing due
            ' would inherit the previous pupil's figures and get a non-zero total.
            tutn = 0
            j = 0
            sumquery = 0
            ' Annual stays at this value unless PaidAnnual is "N". Every branch assigns AnnualFee
            ' to it outright, so the annual fee appears at most once on a slip, whichever month is
            ' chosen.
            Annual = "0.00"
            Tution = "0.00"
            Hostel = "0.00"
            Misc = "0.00"
            MiscFee = "0.00"
            ' The Apr and May branches never touch Exam, so for those months it keeps this reset
            ' value. From June on, the exam-part flags assign ExamFee to it or add ExamFee to it.
            Exam = "0.00"
            Other = "0.00"
            Prev = "0.00"
            ' Total is recomputed from the parts before it is tested, so its reset value is never
            ' what reaches the slip.
            Total = "0.00"
            ' prev11 is reassigned only inside a PaidPrev block. Without this reset, a pupil whose
            ' earlier balance is paid would be charged the previous pupil's balance.
            prev11 = "0.00"
            BusDue = "0.00"
            ' Transport starts at zero because the April block assigns it and the later month
            ' blocks only add to it. Example in the June branch with April paid, May unpaid and
            ' TransportFee 500: May gives 0 + 500 = 500, and an unpaid June adds another 500.
            Transport = "0.00"
            ' TutionFee, AnnualFee, ExamFee and ComputerFee are overwritten by the tblFeeStructure
            ' lookup below, and MiscFee and LateFineFee by the tblFeeStructure2 lookup.
            ' TransportFee is overwritten only when the pupil has a tblAdm row; without one,
            ' nothing further down reads it.
            TutionFee = "0.00"
            AnnualFee = "0.00"
            ExamFee = "0.00"
            TransportFee = "0.00"
            LibraryFee = "0.00"
            ComputerFee = "0.00"
            TermFee = "0.00"
            Library = "0.00"
            LibraryFee = "0.00"
            Computer = "0.00"
            ComputerFee = "0.00"
            Term = "0.00"
            ' LateFine is assigned by the April block and only added to by the later overdue-month
            ' blocks. With April paid it must start at zero: in the June branch an unpaid May then
            ' gives 0 + 50 = 50.
            LateFine = "0.00"
            LateFineFee = "0.00"
            ' mon and mon1 hold the first and last month of the range printed on the slip. They
            ' start empty so that the month blocks can find the earliest unpaid month by testing
            ' mon = "".
            mon = ""
            ' mon1 is set only by the chosen month's block when that month is unpaid, or filled in
            ' from cboMonth near the end. It must start empty for each pupil so that those cases
            ' can be told apart.
            mon1 = ""
            eroll = ""
            ' The class fee row is read again for every pupil because TutionFee is lowered by the
            ' rebate, and possibly zeroed, further down. Reusing it would carry one pupil's rebate
            ' over to the next. Rows(0) needs a row for the class in tblFeeStructure; without one
            ' the lookup throws and the run stops.
            mytable2 = getSQLResult("select Tution,Annual,Exam,Computer from tblFeeStructure where Class='" & Replace(cls, "'", "''") & "' ", False)
            ' Item(0) to Item(3) follow the select order Tution, Annual, Exam, Computer. TutionFee
            ' holds the full class fee here. It becomes the monthly charge only after the rebate
            ' and Continuee checks below.
            TutionFee = mytable2.Rows(0).Item(0).ToString()
            AnnualFee = mytable2.Rows(0).Item(1).ToString()
            ' ExamFee is the amount for one exam part. The June, November and March parts each
            ' charge it once when their flag is "N". A class with ExamFee 400 can therefore owe 0,
            ' 400, 800 or 1200 in exam fees.
            ExamFee = mytable2.Rows(0).Item(2).ToString()
            ' ComputerFee is charged once for every unpaid month in range, like tuition and
            ' transport. With 200 a month and three unpaid months the slip shows 600, and the
            ' insert writes that figure to its Hostel column.
            ComputerFee = mytable2.Rows(0).Item(3).ToString()

            ' tblFeeStructure2 is not filtered by class, and only its first row is used. The same
            ' electric, medical, sports, library and late-fine amounts therefore apply to every
            ' pupil.
            mytable2 = getSQLResult("select Electric,Medical,Sports,Library,LateFine from tblFeeStructure2 ", False)
            ' Val turns an empty or non-numeric field into 0, so a blank entry simply drops out of
            ' the sum. Example: 50 + 20 + 30 + 40 gives a MiscFee of 140.
            MiscFee = Val(mytable2.Rows(0).Item(0).ToString()) + Val(mytable2.Rows(0).Item(1).ToString()) + Val(mytable2.Rows(0).Item(2).ToString()) + Val(mytable2.Rows(0).Item(3).ToString())
            ' Only the fifth column feeds LateFineFee; the first four go into MiscFee above. Each
            ' overdue month adds this amount once, so 50 with four overdue months gives 200.
            LateFineFee = Val(mytable2.Rows(0).Item(4).ToString())
            ' Id is the AdmNo from tblFeeStatus, matched here against tblAdm.Id.
            strQuery = "select Rebate,Bus,father,Continuee,Contact1 from tblAdm where Id='" & Id & "' "
            ' Only the first matching tblAdm row is used. Item(0) to Item(4) follow the select
            ' order Rebate, Bus, father, Continuee, Contact1.
            mytable6 = getSQLResult(strQuery, False)
            ' A pupil with no tblAdm row gets no calculation and no slip, because everything
            ' below, including the insert, sits inside this check.
            If mytable6.Rows.Count > 0 Then
                ' Monthly tuition is the class fee less the pupil's own rebate. Example: 1500 with
                ' a rebate of 300 gives 1200 for each unpaid month. Val treats a blank rebate as
                ' 0.
                TutionFee = Val(TutionFee) - Val(mytable6.Rows(0).Item(0).ToString())

                ' Transport is taken per pupil from tblAdm.Bus, not from the fee structure.
                TransportFee = mytable6.Rows(0).Item(1).ToString()
                ' Father and ContactNo are set only inside this check. In this method they are
                ' read again only by the insert, which sits inside the same check, so the values
                ' written always belong to a pupil whose tblAdm row was read.
                Father = mytable6.Rows(0).Item(2).ToString()
                estage = mytable6.Rows(0).Item(3).ToString()
                ContactNo = mytable6.Rows(0).Item(4).ToString()
                ' This tests the Continuee value from tblAdm, not the one filtered in
                ' tblFeeStatus. "F" or "N" zeroes only the tuition; transport, computer, misc,
                ' late fine, exam, annual and the earlier balance are still charged.
                If estage = "F" Or estage = "N" Then

                    ' The zeroing comes after the rebate is subtracted, so the rebate has no
                    ' effect for these pupils. A fee of 1500 with a rebate of 300 normally charges
                    ' 1200 a month, but 0 when Continuee is "F" or "N".
                    TutionFee = "0.00"

                End If

                ' Each month branch reads only the paid flags from April up to the chosen month. A
                ' flag equal to "N" means unpaid, and any other value counts as paid. Text other
                ' than the twelve three-letter names matches no branch, so every amount stays at
                ' zero and no slip is written.
                If cboMonth.Text = "Apr" Then
                    ' Column 17 is PaidAnnual, and column 4 is PaidPrev.
                    ExType = mytable1.Rows(i).Item(17).ToString()
                    ' PaidPrev controls the earlier balance in every branch. Only "N" brings in
                    ' the Prev calculation below; any other value leaves prev11 at "0.00".
                    paidprev = mytable1.Rows(i).Item(4).ToString()
                    ' The month columns run from 5 for April to 16 for March, so the session's nth
                    ' month is column 4 + n. This branch reads only column 5.
                    apr = mytable1.Rows(i).Item(5).ToString()
                    ' With April chosen there is no earlier month, so no late fine is charged.
                    ' Both range ends become "Apr", giving "Apr-Apr".
                    If apr = "N" Then
                        ' Both ends are set together because April is both the first month and the
                        ' chosen one. If April is paid, both stay empty, and any slip written has
                        ' an empty month range.
                        mon = "Apr"
                        mon1 = "Apr"
                        ' Each amount here is a single month's charge. A TutionFee of 1200 gives
                        ' Tution 1200, which is also what a 1500 fee with a 300 rebate gives.
                        Tution = Val(TutionFee)
                        ' TransportFee is Val of tblAdm.Bus, so a pupil whose Bus field is blank
                        ' or non-numeric pays no transport in any month.
                        Transport = Val(TransportFee)
                        Library = Val(LibraryFee)
                        ' ComputerFee comes from the class row of tblFeeStructure and is charged
                        ' per unpaid month, in the same way as tuition.
                        Computer = Val(ComputerFee)
                        ' In every branch Misc is set only inside the April block. The misc amount
                        ' is therefore due once per session, and only while April is unpaid.
                        Misc = Val(MiscFee)
                    End If
                    ' Annual is assigned, not added, so it counts once however many times this
                    ' check runs in a branch.
                    If ExType = "N" Then
                        Annual = AnnualFee
                    End If
                    ' The earlier balance is tblFeeStatus.Prev less every amount already recorded
                    ' against it in tblFeeBook. Example: Prev 2000 with book entries of 500 and
                    ' 700 leaves 800 due.
                    If paidprev = "N" Then
                        ' The AdmNo came from this same table in the outer query, so a row is
                        ' expected here.
                        mytable = getSQLResult("select Prev from tblFeeStatus where AdmNo='" & Id & "'", False)
                        ' If several tblFeeStatus rows share this AdmNo, only the first row's Prev
                        ' is read.
                        prev1 = mytable.Rows(0).Item(0).ToString()
                        ' tblFeeBook can hold many rows for one pupil. The loop below adds the
                        ' Previous column of each one, reading it by name rather than by position.
                        mytable = getSQLResult("select Previous from tblFeeBook where AdmNo='" & Id & "'", False)
                        ' Zeroing before the loop keeps this pupil's book total from starting at
                        ' an earlier figure. The same reset appears in the PaidPrev block of every
                        ' branch.
                        sumquery = 0
                        ' With no tblFeeBook rows the loop does not run, and the whole Prev amount
                        ' is due.
                        For z = 0 To mytable.Rows.Count - 1
                            ' Val reads an empty Previous value as 0 and keeps any fraction. The
                            ' running sum is a Double.
                            sumquery = sumquery + Val(mytable.Rows(z).Item("Previous").ToString())
                        Next
                        ' The result is negative when the book entries exceed Prev, and it is
                        ' still added to the total as it stands.
                        prev11 = Val(prev1) - Val(sumquery)
                    End If


                ElseIf cboMonth.Text = "May" Then

                    ' Unpaid April is overdue here and brings one late fine. May, as the chosen
                    ' month, is charged without one. Example with both unpaid, tuition 1200,
                    ' transport 500, computer 200, misc 140 and late fine 50: tuition 2400,
                    ' transport 1000, computer 400, misc 140 and late fine 50.
                    ExType = mytable1.Rows(i).Item(17).ToString()
                    paidprev = mytable1.Rows(i).Item(4).ToString()
                    apr = mytable1.Rows(i).Item(5).ToString()
                    ' May is column 6. This branch reads only April and May, so later months stay
                    ' out of the charge even when unpaid.
                    may = mytable1.Rows(i).Item(6).ToString()
                    ' April assigns instead of adding. The amounts are still at their reset values
                    ' here, so the result equals adding.
                    If apr = "N" Then
                        ' With April unpaid, mon becomes "Apr", and mon1 comes from the May block.
                        ' If May is paid, mon1 is filled in from cboMonth near the end, giving
                        ' "Apr-May".
                        mon = "Apr"
                        Tution = Val(TutionFee)
                        Transport = Val(TransportFee)
                        Library = Val(LibraryFee)
                        Computer = Val(ComputerFee)
                        Misc = Val(MiscFee)
                        ' One late fine per overdue month. Only months before the chosen one reach
                        ' a late-fine line.
                        LateFine = Val(LateFineFee)
                        ' This inner Annual check and the one after the month blocks both assign
                        ' AnnualFee. Annual therefore comes out the same whether or not April is
                        ' unpaid.
                        If ExType = "N" Then
                            Annual = AnnualFee
                        End If
                    End If
                    ' May is the chosen month here, so its block adds tuition, transport and
                    ' computer but no late fine.
                    If may = "N" Then
                        ' mon1 is set only when the chosen month itself is unpaid.
                        mon1 = "May"
                        ' This adds to whatever April left. With April unpaid it gives 1200 + 1200
                        ' = 2400; with April paid it gives 0 + 1200 = 1200, starting from the
                        ' reset value.
                        Tution = Val(Tution) + Val(TutionFee)
                        Transport = Val(Transport) + Val(TransportFee)
                        Library = Val(Library) + Val(LibraryFee)
                        Computer = Val(Computer) + Val(ComputerFee)
                    End If
                    If ExType = "N" Then
                        Annual = AnnualFee
                    End If
                    ' Every branch repeats the same balance steps as the April branch. Any change
                    ' to how the earlier balance is worked out must be made in all twelve.
                    If paidprev = "N" Then
                        mytable = getSQLResult("select Prev from tblFeeStatus where AdmNo='" & Id & "'", False)
                        prev1 = mytable.Rows(0).Item(0).ToString()

                        mytable = getSQLResult("select Previous from tblFeeBook where AdmNo='" & Id & "'", False)
                        sumquery = 0
                        For z = 0 To mytable.Rows.Count - 1
                            sumquery = sumquery + Val(mytable.Rows(z).Item("Previous").ToString())
                        Next
                        ' Val reads a blank Prev as 0. A pupil with a blank Prev and book entries
                        ' totalling 300 therefore gets 0 - 300 = -300 here.
                        prev11 = Val(prev1) - Val(sumquery)
                    End If
                ElseIf cboMonth.Text = "Jun" Then
                    ' From June on, column 18 (PaidEx1) is read and the first exam part can be
                    ' charged. Example with April to June unpaid, tuition 1200 and late fine 50:
                    ' tuition 3600 and late fine 100, since April and May are overdue and June is
                    ' the chosen month.
                    ExType = mytable1.Rows(i).Item(17).ToString()
                    paidprev = mytable1.Rows(i).Item(4).ToString()
                    apr = mytable1.Rows(i).Item(5).ToString()
                    may = mytable1.Rows(i).Item(6).ToString()
                    jun = mytable1.Rows(i).Item(7).ToString()
                    ' Column 18 is read into junnew. When it is "N", the first exam part is
                    ' charged in this branch and in every later one.
                    junnew = mytable1.Rows(i).Item(18).ToString()
                    ' The April block assigns rather than adds, and that works only because it
                    ' runs first, right after the per-pupil reset. Moving it after another month
                    ' block would wipe out that month's charges.
                    If apr = "N" Then
                        mon = "Apr"
                        Tution = Val(TutionFee)
                        Transport = Val(TransportFee)
                        Library = Val(LibraryFee)
                        Computer = Val(ComputerFee)
                        Misc = Val(MiscFee)
                        LateFine = Val(LateFineFee)
                        If ExType = "N" Then
                            Annual = AnnualFee
                        End If
                    End If
                    If may = "N" Then
                        ' mon is set only while still empty, so it keeps the earliest unpaid
                        ' month. With April paid and May unpaid, the range starts at May.
                        If mon = "" Then
                            mon = "May"
                        End If
                        Tution = Val(Tution) + Val(TutionFee)
                        Transport = Val(Transport) + Val(TransportFee)
                        Library = Val(Library) + Val(LibraryFee)
                        Computer = Val(Computer) + Val(ComputerFee)
                        ' May is overdue when June is chosen, so its block adds a late fine on top
                        ' of the monthly charges. With LateFineFee 50 and April also unpaid,
                        ' LateFine reaches 100.
                        LateFine = Val(LateFine) + Val(LateFineFee)
                    End If
                    ' June is the chosen month, so it brings no late fine, and mon1 records it as
                    ' the end of the range.
                    If jun = "N" Then
                        mon1 = "Jun"
                        Tution = Val(Tution) + Val(TutionFee)
                        Transport = Val(Transport) + Val(TransportFee)
                        Library = Val(Library) + Val(LibraryFee)
                        Computer = Val(Computer) + Val(ComputerFee)
                    End If

                    ' Exam is assigned here, not added. Later exam parts add to it, so this check
                    ' must stay ahead of them.
                    If junnew = "N" Then
                        Exam = ExamFee
                    End If
                    ' Annual is assigned after Exam. The order of these two checks does not change
                    ' either value, because neither one reads the other.
                    If ExType = "N" Then
                        Annual = AnnualFee
                    End If
                    If paidprev = "N" Then
                        mytable = getSQLResult("select Prev from tblFeeStatus where AdmNo='" & Id & "'", False)
                        prev1 = mytable.Rows(0).Item(0).ToString()


                        mytable = getSQLResult("select Previous from tblFeeBook where AdmNo='" & Id & "'", False)
                        sumquery = 0
                        For z = 0 To mytable.Rows.Count - 1
                            sumquery = sumquery + Val(mytable.Rows(z).Item("Previous").ToString())
                        Next
                        prev11 = Val(prev1) - Val(sumquery)
                    End If
                ElseIf cboMonth.Text = "Jul" Then
                    ' July example: April paid and May to July unpaid gives the range "May-Jul",
                    ' tuition 3 × 1200 = 3600 and late fine 2 × 50 = 100.
                    ExType = mytable1.Rows(i).Item(17).ToString()
                    paidprev = mytable1.Rows(i).Item(4).ToString()
                    ' Here the exam-part flag is read before the month flags. The order of these
                    ' reads does not matter, because none of them is tested until all are loaded.
                    junnew = mytable1.Rows(i).Item(18).ToString()
                    apr = mytable1.Rows(i).Item(5).ToString()
                    may = mytable1.Rows(i).Item(6).ToString()
                    jun = mytable1.Rows(i).Item(7).ToString()
                    jul = mytable1.Rows(i).Item(8).ToString()
                    If apr = "N" Then
                        mon = "Apr"
                        Tution = Val(TutionFee)
                        Transport = Val(TransportFee)
                        Library = Val(LibraryFee)
                        Computer = Val(ComputerFee)
                        Misc = Val(MiscFee)
                        LateFine = Val(LateFineFee)
                        If ExType = "N" Then
                            Annual = AnnualFee
                        End If
                    End If
                    If may = "N" Then
                        If mon = "" Then
                            mon = "May"
                        End If
                        Tution = Val(Tution) + Val(TutionFee)
                        Transport = Val(Transport) + Val(TransportFee)
                        Library = Val(Library) + Val(LibraryFee)
                        Computer = Val(Computer) + Val(ComputerFee)
                        LateFine = Val(LateFine) + Val(LateFineFee)
                    End If


                    ' June is overdue in this branch and adds a late fine. In the June branch the
                    ' same month was the chosen one and did not.
                    If jun = "N" Then
                        If mon = "" Then
                            mon = "Jun"
                        End If
                        Tution = Val(Tution) + Val(TutionFee)
                        Transport = Val(Transport) + Val(TransportFee)
                        Library = Val(Library) + Val(LibraryFee)
                        Computer = Val(Computer) + Val(ComputerFee)
                        LateFine = Val(LateFine) + Val(LateFineFee)
                    End If

                    ' Only the chosen month's block sets mon1 and leaves out the late fine.
                    ' Example: April to June paid and July unpaid gives mon "" and mon1 "Jul", and
                    ' later the range "Jul-Jul" with tuition 1200 and no late fine.
                    If jul = "N" Then
                        mon1 = "Jul"
                        Tution = Val(Tution) + Val(TutionFee)
                        Transport = Val(Transport) + Val(TransportFee)
                        Library = Val(Library) + Val(LibraryFee)
                        Computer = Val(Computer) + Val(ComputerFee)
                    End If

                    ' The first exam part is still charged in July and every later branch while
                    ' PaidEx1 is "N", even though June has passed.
                    If junnew = "N" Then
                        Exam = ExamFee
                    End If
                    If ExType = "N" Then
                        Annual = AnnualFee
                    End If
                    If paidprev = "N" Then
                        mytable = getSQLResult("select Prev from tblFeeStatus where AdmNo='" & Id & "'", False)
                        prev1 = mytable.Rows(0).Item(0).ToString()


                        mytable = getSQLResult("select Previous from tblFeeBook where AdmNo='" & Id & "'", False)
                        sumquery = 0
                        For z = 0 To mytable.Rows.Count - 1
                            sumquery = sumquery + Val(mytable.Rows(z).Item("Previous").ToString())
                        Next
                        prev11 = Val(prev1) - Val(sumquery)
                    End If


                ElseIf cboMonth.Text = "Aug" Then
                    ' August example: April to August all unpaid with transport 500 gives
                    ' transport 2500 and late fine 4 × 50 = 200, plus misc because April is
                    ' unpaid.
                    ExType = mytable1.Rows(i).Item(17).ToString()
                    paidprev = mytable1.Rows(i).Item(4).ToString()
                    junnew = mytable1.Rows(i).Item(18).ToString()
                    apr = mytable1.Rows(i).Item(5).ToString()
                    may = mytable1.Rows(i).Item(6).ToString()
                    jun = mytable1.Rows(i).Item(7).ToString()
                    jul = mytable1.Rows(i).Item(8).ToString()
                    aug = mytable1.Rows(i).Item(9).ToString()
                    If apr = "N" Then
                        mon = "Apr"
                        Tution = Val(TutionFee)
                        Transport = Val(TransportFee)
                        Library = Val(LibraryFee)
                        Computer = Val(ComputerFee)
                        Misc = Val(MiscFee)
                        LateFine = Val(LateFineFee)
                        If ExType = "N" Then
                            Annual = AnnualFee
                        End If
                    End If
                    If may = "N" Then
                        If mon = "" Then
                            mon = "May"
                        End If
                        Tution = Val(Tution) + Val(TutionFee)
                        Transport = Val(Transport) + Val(TransportFee)
                        Library = Val(Library) + Val(LibraryFee)
                        Computer = Val(Computer) + Val(ComputerFee)
                        LateFine = Val(LateFine) + Val(LateFineFee)
                    End If


                    If jun = "N" Then
                        If mon = "" Then
                            mon = "Jun"
                        End If
                        Tution = Val(Tution) + Val(TutionFee)
                        Transport = Val(Transport) + Val(TransportFee)
                        Library = Val(Library) + Val(LibraryFee)
                        Computer = Val(Computer) + Val(ComputerFee)
                        LateFine = Val(LateFine) + Val(LateFineFee)
                    End If

                    ' Example: April to June paid, July and August unpaid. This gives mon "Jul",
                    ' tuition 2400, transport 1000 with a 500 bus fee, a late fine of 50 for July
                    ' and the range "Jul-Aug".
                    If jul = "N" Then
                        If mon = "" Then
                            mon = "Jul"
                        End If
                        Tution = Val(Tution) + Val(TutionFee)
                        Transport = Val(Transport) + Val(TransportFee)
                        Library = Val(Library) + Val(LibraryFee)
                        Computer = Val(Computer) + Val(ComputerFee)
                        LateFine = Val(LateFine) + Val(LateFineFee)
                    End If

                    ' August, as the chosen month, adds no late fine. Unpaid in the September
                    ' branch, it would add one.
                    If aug = "N" Then
                        mon1 = "Aug"
                        Tution = Val(Tution) + Val(TutionFee)
                        Transport = Val(Transport) + Val(TransportFee)
                        Library = Val(Library) + Val(LibraryFee)
                        Computer = Val(Computer) + Val(ComputerFee)
                    End If

                    If junnew = "N" Then
                        Exam = ExamFee
                    End If
                    If ExType = "N" Then
                        Annual = AnnualFee
                    End If
                    If paidprev = "N" Then
                        mytable = getSQLResult("select Prev from tblFeeStatus where AdmNo='" & Id & "'", False)
                        prev1 = mytable.Rows(0).Item(0).ToString()

                        mytable = getSQLResult("select Previous from tblFeeBook where AdmNo='" & Id & "'", False)
                        sumquery = 0
                        For z = 0 To mytable.Rows.Count - 1
                            sumquery = sumquery + Val(mytable.Rows(z).Item("Previous").ToString())
                        Next
                        prev11 = Val(prev1) - Val(sumquery)
                    End If

                ElseIf cboMonth.Text = "Sep" Then
                    ' September example: April to September unpaid gives tuition 6 × 1200 = 7200,
                    ' computer 6 × 200 = 1200 and late fine 5 × 50 = 250.
                    ExType = mytable1.Rows(i).Item(17).ToString()
                    paidprev = mytable1.Rows(i).Item(4).ToString()
                    junnew = mytable1.Rows(i).Item(18).ToString()
                    apr = mytable1.Rows(i).Item(5).ToString()
                    may = mytable1.Rows(i).Item(6).ToString()
                    jun = mytable1.Rows(i).Item(7).ToString()
                    jul = mytable1.Rows(i).Item(8).ToString()
                    aug = mytable1.Rows(i).Item(9).ToString()
                    sep = mytable1.Rows(i).Item(10).ToString()
                    If apr = "N" Then
                        mon = "Apr"
                        Tution = Val(TutionFee)
                        Transport = Val(TransportFee)
                        Library = Val(LibraryFee)
                        Computer = Val(ComputerFee)
                        Misc = Val(MiscFee)
                        LateFine = Val(LateFineFee)
                        If ExType = "N" Then
                            Annual = AnnualFee
                        End If
                    End If
                    If may = "N" Then
                        If mon = "" Then
                            mon = "May"
                        End If
                        Tution = Val(Tution) + Val(TutionFee)
                        Transport = Val(Transport) + Val(TransportFee)
                        Library = Val(Library) + Val(LibraryFee)
                        Computer = Val(Computer) + Val(ComputerFee)
                        LateFine = Val(LateFine) + Val(LateFineFee)
                    End If


                    If jun = "N" Then
                        If mon = "" Then
                            mon = "Jun"
                        End If
                        Tution = Val(Tution) + Val(TutionFee)
                        Transport = Val(Transport) + Val(TransportFee)
                        Library = Val(Library) + Val(LibraryFee)
                        Computer = Val(Computer) + Val(ComputerFee)
                        LateFine = Val(LateFine) + Val(LateFineFee)
                    End If

                    If jul = "N" Then
                        If mon = "" Then
                            mon = "Jul"
                        End If
                        Tution = Val(Tution) + Val(TutionFee)
                        Transport = Val(Transport) + Val(TransportFee)
                        Library = Val(Library) + Val(LibraryFee)
                        Computer = Val(Computer) + Val(ComputerFee)
                        LateFine = Val(LateFine) + Val(LateFineFee)
                    End If

                    If aug = "N" Then
                        If mon = "" Then
                            mon = "Aug"
                        End If
                        Tution = Val(Tution) + Val(TutionFee)
                        Transport = Val(Transport) + Val(TransportFee)
                        Library = Val(Library) + Val(LibraryFee)
                        Computer = Val(Computer) + Val(ComputerFee)
                        LateFine = Val(LateFine) + Val(LateFineFee)
                    End If
                    ' Example: only September unpaid and nothing else due. This gives mon "" and
                    ' mon1 "Sep", then the range "Sep-Sep" after the fix-up at the end, with one
                    ' month of charges and no late fine.
                    If sep = "N" Then
                        mon1 = "Sep"
                        Tution = Val(Tution) + Val(TutionFee)
                        Transport = Val(Transport) + Val(TransportFee)
                        Library = Val(Library) + Val(LibraryFee)
                        Computer = Val(Computer) + Val(ComputerFee)
                    End If


                    If junnew = "N" Then
                        Exam = ExamFee
                    End If
                    If ExType = "N" Then
                        Annual = AnnualFee
                    End If
                    If paidprev = "N" Then
                        mytable = getSQLResult("select Prev from tblFeeStatus where AdmNo='" & Id & "'", False)
                        prev1 = mytable.Rows(0).Item(0).ToString()

                        mytable = getSQLResult("select Previous from tblFeeBook where AdmNo='" & Id & "'", False)
                        sumquery = 0
                        For z = 0 To mytable.Rows.Count - 1
                            sumquery = sumquery + Val(mytable.Rows(z).Item("Previous").ToString())
                        Next
                        prev11 = Val(prev1) - Val(sumquery)
                    End If

                ElseIf cboMonth.Text = "Oct" Then
                    ' October is the first month whose block also accumulates Term. Whether
                    ' October is chosen or overdue decides only whether a late fine comes with it.
                    ExType = mytable1.Rows(i).Item(17).ToString()
                    paidprev = mytable1.Rows(i).Item(4).ToString()
                    junnew = mytable1.Rows(i).Item(18).ToString()
                    apr = mytable1.Rows(i).Item(5).ToString()
                    may = mytable1.Rows(i).Item(6).ToString()
                    jun = mytable1.Rows(i).Item(7).ToString()
                    jul = mytable1.Rows(i).Item(8).ToString()
                    aug = mytable1.Rows(i).Item(9).ToString()
                    sep = mytable1.Rows(i).Item(10).ToString()
                    oct = mytable1.Rows(i).Item(11).ToString()
                    If apr = "N" Then
                        mon = "Apr"
                        Tution = Val(TutionFee)
                        Transport = Val(TransportFee)
                        Library = Val(LibraryFee)
                        Computer = Val(ComputerFee)
                        Misc = Val(MiscFee)
                        LateFine = Val(LateFineFee)
                        If ExType = "N" Then
                            Annual = AnnualFee
                        End If
                    End If
                    If may = "N" Then
                        If mon = "" Then
                            mon = "May"
                        End If
                        Tution = Val(Tution) + Val(TutionFee)
                        Transport = Val(Transport) + Val(TransportFee)
                        Library = Val(Library) + Val(LibraryFee)
                        Computer = Val(Computer) + Val(ComputerFee)
                        LateFine = Val(LateFine) + Val(LateFineFee)
                    End If


                    If jun = "N" Then
                        If mon = "" Then
                            mon = "Jun"
                        End If
                        Tution = Val(Tution) + Val(TutionFee)
                        Transport = Val(Transport) + Val(TransportFee)
                        Library = Val(Library) + Val(LibraryFee)
                        Computer = Val(Computer) + Val(ComputerFee)
                        LateFine = Val(LateFine) + Val(LateFineFee)
                    End If

                    If jul = "N" Then
                        If mon = "" Then
                            mon = "Jul"
                        End If
                        Tution = Val(Tution) + Val(TutionFee)
                        Transport = Val(Transport) + Val(TransportFee)
                        Library = Val(Library) + Val(LibraryFee)
                        Computer = Val(Computer) + Val(ComputerFee)
                        LateFine = Val(LateFine) + Val(LateFineFee)
                    End If

                    If aug = "N" Then
                        If mon = "" Then
                            mon = "Aug"
                        End If
                        Tution = Val(Tution) + Val(TutionFee)
                        Transport = Val(Transport) + Val(TransportFee)
                        Library = Val(Library) + Val(LibraryFee)
                        Computer = Val(Computer) + Val(ComputerFee)
                        LateFine = Val(LateFine) + Val(LateFineFee)
                    End If

                    ' September is the last overdue month in this branch. With every month unpaid,
                    ' LateFine is 6 × 50 = 300 for April to September, and October adds none.
                    If sep = "N" Then
                        If mon = "" Then
                            mon = "Sep"
                        End If
                        Tution = Val(Tution) + Val(TutionFee)
                        Transport = Val(Transport) + Val(TransportFee)
                        Library = Val(Library) + Val(LibraryFee)
                        Computer = Val(Computer) + Val(ComputerFee)
                        LateFine = Val(LateFine) + Val(LateFineFee)
                    End If
                    If oct = "N" Then
                        mon1 = "Oct"
                        Tution = Val(Tution) + Val(TutionFee)
                        Transport = Val(Transport) + Val(TransportFee)
                        Library = Val(Library) + Val(LibraryFee)
                        Computer = Val(Computer) + Val(ComputerFee)
                        ' Term is added only when October is unpaid. In this branch October is the
                        ' chosen month, so Term comes without a late fine.
                        Term = Val(Term) + Val(TermFee)
                    End If

                    If junnew = "N" Then
                        Exam = ExamFee
                    End If
                    If ExType = "N" Then
                        Annual = AnnualFee
                    End If
                    If paidprev = "N" Then
                        mytable = getSQLResult("select Prev from tblFeeStatus where AdmNo='" & Id & "'", False)
                        prev1 = mytable.Rows(0).Item(0).ToString()

                        mytable = getSQLResult("select Previous from tblFeeBook where AdmNo='" & Id & "'", False)
                        sumquery = 0
                        For z = 0 To mytable.Rows.Count - 1
                            sumquery = sumquery + Val(mytable.Rows(z).Item("Previous").ToString())
                        Next
                        prev11 = Val(prev1) - Val(sumquery)

                    End If
                ElseIf cboMonth.Text = "Nov" Then
                    ' From November on, column 19 (PaidEx2) is read and the second exam part can
                    ' be charged. Example with ExamFee 400: both parts unpaid gives 800. With only
                    ' the second unpaid, Exam goes from its reset 0.00 to 400.
                    ExType = mytable1.Rows(i).Item(17).ToString()
                    paidprev = mytable1.Rows(i).Item(4).ToString()
                    junnew = mytable1.Rows(i).Item(18).ToString()
                    novnew = mytable1.Rows(i).Item(19).ToString()
                    apr = mytable1.Rows(i).Item(5).ToString()
                    may = mytable1.Rows(i).Item(6).ToString()
                    jun = mytable1.Rows(i).Item(7).ToString()
                    jul = mytable1.Rows(i).Item(8).ToString()
                    aug = mytable1.Rows(i).Item(9).ToString()
                    sep = mytable1.Rows(i).Item(10).ToString()
                    oct = mytable1.Rows(i).Item(11).ToString()
                    nov = mytable1.Rows(i).Item(12).ToString()
                    If apr = "N" Then
                        mon = "Apr"
                        Tution = Val(TutionFee)
                        Transport = Val(TransportFee)
                        Library = Val(LibraryFee)
                        Computer = Val(ComputerFee)
                        Misc = Val(MiscFee)
                        LateFine = Val(LateFineFee)
                        If ExType = "N" Then
                            Annual = AnnualFee
                        End If
                    End If
                    If may = "N" Then
                        If mon = "" Then
                            mon = "May"
                        End If
                        Tution = Val(Tution) + Val(TutionFee)
                        Transport = Val(Transport) + Val(TransportFee)
                        Library = Val(Library) + Val(LibraryFee)
                        Computer = Val(Computer) + Val(ComputerFee)
                        LateFine = Val(LateFine) + Val(LateFineFee)
                    End If


                    If jun = "N" Then
                        If mon = "" Then
                            mon = "Jun"
                        End If
                        Tution = Val(Tution) + Val(TutionFee)
                        Transport = Val(Transport) + Val(TransportFee)
                        Library = Val(Library) + Val(LibraryFee)
                        Computer = Val(Computer) + Val(ComputerFee)
                        LateFine = Val(LateFine) + Val(LateFineFee)
                    End If

                    If jul = "N" Then
                        If mon = "" Then
                            mon = "Jul"
                        End If
                        Tution = Val(Tution) + Val(TutionFee)
                        Transport = Val(Transport) + Val(TransportFee)
                        Library = Val(Library) + Val(LibraryFee)
                        Computer = Val(Computer) + Val(ComputerFee)
                        LateFine = Val(LateFine) + Val(LateFineFee)
                    End If

                    If aug = "N" Then
                        If mon = "" Then
                            mon = "Aug"
                        End If
                        Tution = Val(Tution) + Val(TutionFee)
                        Transport = Val(Transport) + Val(TransportFee)
                        Library = Val(Library) + Val(LibraryFee)
                        Computer = Val(Computer) + Val(ComputerFee)
                        LateFine = Val(LateFine) + Val(LateFineFee)
                    End If

                    If sep = "N" Then
                        If mon = "" Then
                            mon = "Sep"
                        End If
                        Tution = Val(Tution) + Val(TutionFee)
                        Transport = Val(Transport) + Val(TransportFee)
                        Library = Val(Library) + Val(LibraryFee)
                        Computer = Val(Computer) + Val(ComputerFee)
                        LateFine = Val(LateFine) + Val(LateFineFee)
                    End If
                    ' October is overdue in the November branch, so its block adds both Term and a
                    ' late fine. The same holds in every later branch.
                    If oct = "N" Then
                        If mon = "" Then
                            mon = "Oct"
                        End If
                        Tution = Val(Tution) + Val(TutionFee)
                        Transport = Val(Transport) + Val(TransportFee)
                        Library = Val(Library) + Val(LibraryFee)
                        Computer = Val(Computer) + Val(ComputerFee)
                        Term = Val(Term) + Val(TermFee)
                        LateFine = Val(LateFine) + Val(LateFineFee)
                    End If
                    ' Example: only October and November unpaid. This gives the range "Oct-Nov",
                    ' tuition 2400, Term added once and a late fine of 50 for October.
                    If nov = "N" Then
                        mon1 = "Nov"
                        Tution = Val(Tution) + Val(TutionFee)
                        Transport = Val(Transport) + Val(TransportFee)
                        Library = Val(Library) + Val(LibraryFee)
                        Computer = Val(Computer) + Val(ComputerFee)
                    End If
                    If junnew = "N" Then
                        Exam = ExamFee
                    End If
                    ' The second part adds to whatever the first part left, so its check must come
                    ' after the June-part assignment.
                    If novnew = "N" Then
                        Exam = Val(Exam) + Val(ExamFee)
                    End If
                    If ExType = "N" Then
                        Annual = AnnualFee
                    End If
                    If paidprev = "N" Then
                        mytable = getSQLResult("select Prev from tblFeeStatus where AdmNo='" & Id & "'", False)
                        prev1 = mytable.Rows(0).Item(0).ToString()


                        mytable = getSQLResult("select Previous from tblFeeBook where AdmNo='" & Id & "'", False)
                        sumquery = 0
                        For z = 0 To mytable.Rows.Count - 1
                            sumquery = sumquery + Val(mytable.Rows(z).Item("Previous").ToString())
                        Next
                        prev11 = Val(prev1) - Val(sumquery)
                    End If

                ElseIf cboMonth.Text = "Dec" Then
                    ' December example: April to August paid and September to December unpaid
                    ' gives the range "Sep-Dec", tuition 4 × 1200 = 4800 and late fine 3 × 50 =
                    ' 150. No misc is charged, because April is paid.
                    ExType = mytable1.Rows(i).Item(17).ToString()
                    paidprev = mytable1.Rows(i).Item(4).ToString()
                    junnew = mytable1.Rows(i).Item(18).ToString()
                    novnew = mytable1.Rows(i).Item(19).ToString()
                    apr = mytable1.Rows(i).Item(5).ToString()
                    may = mytable1.Rows(i).Item(6).ToString()
                    jun = mytable1.Rows(i).Item(7).ToString()
                    jul = mytable1.Rows(i).Item(8).ToString()
                    aug = mytable1.Rows(i).Item(9).ToString()
                    sep = mytable1.Rows(i).Item(10).ToString()
                    oct = mytable1.Rows(i).Item(11).ToString()
                    nov = mytable1.Rows(i).Item(12).ToString()
                    dec = mytable1.Rows(i).Item(13).ToString()
                    ExType = mytable1.Rows(i).Item(17).ToString()
                    paidprev = mytable1.Rows(i).Item(4).ToString()
                    junnew = mytable1.Rows(i).Item(18).ToString()
                    apr = mytable1.Rows(i).Item(5).ToString()
                    may = mytable1.Rows(i).Item(6).ToString()
                    jun = mytable1.Rows(i).Item(7).ToString()
                    jul = mytable1.Rows(i).Item(8).ToString()
                    aug = mytable1.Rows(i).Item(9).ToString()
                    sep = mytable1.Rows(i).Item(10).ToString()
                    oct = mytable1.Rows(i).Item(11).ToString()
                    nov = mytable1.Rows(i).Item(12).ToString()
                    If apr = "N" Then
                        mon = "Apr"
                        Tution = Val(TutionFee)
                        Transport = Val(TransportFee)
                        Library = Val(LibraryFee)
                        Computer = Val(ComputerFee)
                        Misc = Val(MiscFee)
                        LateFine = Val(LateFineFee)
                        If ExType = "N" Then
                            Annual = AnnualFee
                        End If
                    End If
                    If may = "N" Then
                        If mon = "" Then
                            mon = "May"
                        End If
                        Tution = Val(Tution) + Val(TutionFee)
                        Transport = Val(Transport) + Val(TransportFee)
                        Library = Val(Library) + Val(LibraryFee)
                        Computer = Val(Computer) + Val(ComputerFee)
                        LateFine = Val(LateFine) + Val(LateFineFee)
                    End If


                    If jun = "N" Then
                        If mon = "" Then
                            mon = "Jun"
                        End If
                        Tution = Val(Tution) + Val(TutionFee)
                        Transport = Val(Transport) + Val(TransportFee)
                        Library = Val(Library) + Val(LibraryFee)
                        Computer = Val(Computer) + Val(ComputerFee)
                        LateFine = Val(LateFine) + Val(LateFineFee)
                    End If

                    If jul = "N" Then
                        If mon = "" Then
                            mon = "Jul"
                        End If
                        Tution = Val(Tution) + Val(TutionFee)
                        Transport = Val(Transport) + Val(TransportFee)
                        Library = Val(Library) + Val(LibraryFee)
                        Computer = Val(Computer) + Val(ComputerFee)
                        LateFine = Val(LateFine) + Val(LateFineFee)
                    End If

                    If aug = "N" Then
                        If mon = "" Then
                            mon = "Aug"
                        End If
                        Tution = Val(Tution) + Val(TutionFee)
                        Transport = Val(Transport) + Val(TransportFee)
                        Library = Val(Library) + Val(LibraryFee)
                        Computer = Val(Computer) + Val(ComputerFee)
                        LateFine = Val(LateFine) + Val(LateFineFee)
                    End If

                    If sep = "N" Then
                        If mon = "" Then
                            mon = "Sep"
                        End If
                        Tution = Val(Tution) + Val(TutionFee)
                        Transport = Val(Transport) + Val(TransportFee)
                        Library = Val(Library) + Val(LibraryFee)
                        Computer = Val(Computer) + Val(ComputerFee)
                        LateFine = Val(LateFine) + Val(LateFineFee)
                    End If
                    If oct = "N" Then
                        If mon = "" Then
                            mon = "Oct"
                        End If
                        Tution = Val(Tution) + Val(TutionFee)
                        Transport = Val(Transport) + Val(TransportFee)
                        Library = Val(Library) + Val(LibraryFee)
                        Computer = Val(Computer) + Val(ComputerFee)
                        ' Only the October block adds Term, once per branch, so a slip carries at
                        ' most one term charge.
                        Term = Val(Term) + Val(TermFee)
                        LateFine = Val(LateFine) + Val(LateFineFee)
                    End If
                    If nov = "N" Then
                        If mon = "" Then
                            mon = "Nov"
                        End If
                        Tution = Val(Tution) + Val(TutionFee)
                        Transport = Val(Transport) + Val(TransportFee)
                        Library = Val(Library) + Val(LibraryFee)
                        Computer = Val(Computer) + Val(ComputerFee)
                        LateFine = Val(LateFine) + Val(LateFineFee)
                    End If
                    ' December is the chosen month, so it adds no late fine. With April to
                    ' November paid and December unpaid, the range is "Dec-Dec" and LateFine stays
                    ' 0.
                    If dec = "N" Then
                        mon1 = "Dec"
                        Tution = Val(Tution) + Val(TutionFee)
                        Transport = Val(Transport) + Val(TransportFee)
                        Library = Val(Library) + Val(LibraryFee)
                        Computer = Val(Computer) + Val(ComputerFee)
                    End If
                    If junnew = "N" Then
                        Exam = ExamFee
                    End If
                    ' The second exam part keeps adding here and in every later branch while
                    ' PaidEx2 is "N".
                    If novnew = "N" Then
                        Exam = Val(Exam) + Val(ExamFee)
                    End If
                    If ExType = "N" Then
                        Annual = AnnualFee
                    End If
                    If paidprev = "N" Then
                        mytable = getSQLResult("select Prev from tblFeeStatus where AdmNo='" & Id & "'", False)
                        prev1 = mytable.Rows(0).Item(0).ToString()

                        mytable = getSQLResult("select Previous from tblFeeBook where AdmNo='" & Id & "'", False)
                        sumquery = 0
                        For z = 0 To mytable.Rows.Count - 1
                            sumquery = sumquery + Val(mytable.Rows(z).Item("Previous").ToString())
                        Next
                        prev11 = Val(prev1) - Val(sumquery)
                    End If
                ElseIf cboMonth.Text = "Jan" Then

                    ' January example: only December and January unpaid gives the range "Dec-Jan",
                    ' tuition 2400 and a single late fine of 50.
                    ExType = mytable1.Rows(i).Item(17).ToString()
                    paidprev = mytable1.Rows(i).Item(4).ToString()
                    junnew = mytable1.Rows(i).Item(18).ToString()
                    novnew = mytable1.Rows(i).Item(19).ToString()
                    apr = mytable1.Rows(i).Item(5).ToString()
                    may = mytable1.Rows(i).Item(6).ToString()
                    jun = mytable1.Rows(i).Item(7).ToString()
                    jul = mytable1.Rows(i).Item(8).ToString()
                    aug = mytable1.Rows(i).Item(9).ToString()
                    sep = mytable1.Rows(i).Item(10).ToString()
                    oct = mytable1.Rows(i).Item(11).ToString()
                    nov = mytable1.Rows(i).Item(12).ToString()
                    dec = mytable1.Rows(i).Item(13).ToString()
                    ' January is column 14. It is the tenth month of the session, read as 4 + 10.
                    jan = mytable1.Rows(i).Item(14).ToString()
                    If apr = "N" Then
                        mon = "Apr"
                        Tution = Val(TutionFee)
                        Transport = Val(TransportFee)
                        Library = Val(LibraryFee)
                        Computer = Val(ComputerFee)
                        Misc = Val(MiscFee)
                        LateFine = Val(LateFineFee)
                        If ExType = "N" Then
                            Annual = AnnualFee
                        End If
                    End If
                    If may = "N" Then
                        If mon = "" Then
                            mon = "May"
                        End If
                        Tution = Val(Tution) + Val(TutionFee)
                        Transport = Val(Transport) + Val(TransportFee)
                        Library = Val(Library) + Val(LibraryFee)
                        Computer = Val(Computer) + Val(ComputerFee)
                        LateFine = Val(LateFine) + Val(LateFineFee)
                    End If


                    If jun = "N" Then
                        If mon = "" Then
                            mon = "Jun"
                        End If
                        Tution = Val(Tution) + Val(TutionFee)
                        Transport = Val(Transport) + Val(TransportFee)
                        Library = Val(Library) + Val(LibraryFee)
                        Computer = Val(Computer) + Val(ComputerFee)
                        LateFine = Val(LateFine) + Val(LateFineFee)
                    End If

                    If jul = "N" Then
                        If mon = "" Then
                            mon = "Jul"
                        End If
                        Tution = Val(Tution) + Val(TutionFee)
                        Transport = Val(Transport) + Val(TransportFee)
                        Library = Val(Library) + Val(LibraryFee)
                        Computer = Val(Computer) + Val(ComputerFee)
                        LateFine = Val(LateFine) + Val(LateFineFee)
                    End If

                    If aug = "N" Then
                        If mon = "" Then
                            mon = "Aug"
                        End If
                        Tution = Val(Tution) + Val(TutionFee)
                        Transport = Val(Transport) + Val(TransportFee)
                        Library = Val(Library) + Val(LibraryFee)
                        Computer = Val(Computer) + Val(ComputerFee)
                        LateFine = Val(LateFine) + Val(LateFineFee)
                    End If

                    If sep = "N" Then
                        If mon = "" Then
                            mon = "Sep"
                        End If
                        Tution = Val(Tution) + Val(TutionFee)
                        Transport = Val(Transport) + Val(TransportFee)
                        Library = Val(Library) + Val(LibraryFee)
                        Computer = Val(Computer) + Val(ComputerFee)
                        LateFine = Val(LateFine) + Val(LateFineFee)
                    End If
                    If oct = "N" Then
                        If mon = "" Then
                            mon = "Oct"
                        End If
                        Tution = Val(Tution) + Val(TutionFee)
                        Transport = Val(Transport) + Val(TransportFee)
                        Library = Val(Library) + Val(LibraryFee)
                        Computer = Val(Computer) + Val(ComputerFee)
                        Term = Val(Term) + Val(TermFee)
                        LateFine = Val(LateFine) + Val(LateFineFee)
                    End If
                    If nov = "N" Then
                        If mon = "" Then
                            mon = "Nov"
                        End If
                        Tution = Val(Tution) + Val(TutionFee)
                        Transport = Val(Transport) + Val(TransportFee)
                        Library = Val(Library) + Val(LibraryFee)
                        Computer = Val(Computer) + Val(ComputerFee)
                        LateFine = Val(LateFine) + Val(LateFineFee)
                    End If
                    ' December is overdue when January is chosen. That is where the single late
                    ' fine in the January example comes from.
                    If dec = "N" Then
                        If mon = "" Then
                            mon = "Dec"
                        End If
                        Tution = Val(Tution) + Val(TutionFee)
                        Transport = Val(Transport) + Val(TransportFee)
                        Library = Val(Library) + Val(LibraryFee)
                        Computer = Val(Computer) + Val(ComputerFee)
                        LateFine = Val(LateFine) + Val(LateFineFee)
                    End If
                    If jan = "N" Then
                        mon1 = "Jan"
                        Tution = Val(Tution) + Val(TutionFee)
                        Transport = Val(Transport) + Val(TransportFee)
                        Library = Val(Library) + Val(LibraryFee)
                        Computer = Val(Computer) + Val(ComputerFee)
                    End If
                    If junnew = "N" Then
                        Exam = ExamFee
                    End If
                    If novnew = "N" Then
                        Exam = Val(Exam) + Val(ExamFee)
                    End If
                    If ExType = "N" Then
                        Annual = AnnualFee
                    End If
                    If paidprev = "N" Then
                        mytable = getSQLResult("select Prev from tblFeeStatus where AdmNo='" & Id & "'", False)
                        prev1 = mytable.Rows(0).Item(0).ToString()

                        mytable = getSQLResult("select Previous from tblFeeBook where AdmNo='" & Id & "'", False)
                        sumquery = 0
                        For z = 0 To mytable.Rows.Count - 1
                            sumquery = sumquery + Val(mytable.Rows(z).Item("Previous").ToString())
                        Next
                        prev11 = Val(prev1) - Val(sumquery)
                    End If

                ElseIf cboMonth.Text = "Feb" Then

                    ' February example: only February unpaid leaves mon empty. The range then
                    ' becomes "Feb-Feb", with tuition 1200 and no late fine.
                    ExType = mytable1.Rows(i).Item(17).ToString()
                    paidprev = mytable1.Rows(i).Item(4).ToString()
                    junnew = mytable1.Rows(i).Item(18).ToString()
                    novnew = mytable1.Rows(i).Item(19).ToString()
                    apr = mytable1.Rows(i).Item(5).ToString()
                    may = mytable1.Rows(i).Item(6).ToString()
                    jun = mytable1.Rows(i).Item(7).ToString()
                    jul = mytable1.Rows(i).Item(8).ToString()
                    aug = mytable1.Rows(i).Item(9).ToString()
                    sep = mytable1.Rows(i).Item(10).ToString()
                    oct = mytable1.Rows(i).Item(11).ToString()
                    nov = mytable1.Rows(i).Item(12).ToString()
                    dec = mytable1.Rows(i).Item(13).ToString()
                    jan = mytable1.Rows(i).Item(14).ToString()
                    ' February is column 15, the eleventh month of the session.
                    Feb = mytable1.Rows(i).Item(15).ToString()
                    If apr = "N" Then
                        mon = "Apr"
                        Tution = Val(TutionFee)
                        Transport = Val(TransportFee)
                        Library = Val(LibraryFee)
                        Computer = Val(ComputerFee)
                        Misc = Val(MiscFee)
                        LateFine = Val(LateFineFee)
                        If ExType = "N" Then
                            Annual = AnnualFee
                        End If
                    End If
                    If may = "N" Then
                        If mon = "" Then
                            mon = "May"
                        End If
                        Tution = Val(Tution) + Val(TutionFee)
                        Transport = Val(Transport) + Val(TransportFee)
                        Library = Val(Library) + Val(LibraryFee)
                        Computer = Val(Computer) + Val(ComputerFee)
                        LateFine = Val(LateFine) + Val(LateFineFee)
                    End If


                    If jun = "N" Then
                        If mon = "" Then
                            mon = "Jun"
                        End If
                        Tution = Val(Tution) + Val(TutionFee)
                        Transport = Val(Transport) + Val(TransportFee)
                        Library = Val(Library) + Val(LibraryFee)
                        Computer = Val(Computer) + Val(ComputerFee)
                        LateFine = Val(LateFine) + Val(LateFineFee)
                    End If

                    If jul = "N" Then
                        If mon = "" Then
                            mon = "Jul"
                        End If
                        Tution = Val(Tution) + Val(TutionFee)
                        Transport = Val(Transport) + Val(TransportFee)
                        Library = Val(Library) + Val(LibraryFee)
                        Computer = Val(Computer) + Val(ComputerFee)
                        LateFine = Val(LateFine) + Val(LateFineFee)
                    End If

                    If aug = "N" Then
                        If mon = "" Then
                            mon = "Aug"
                        End If
                        Tution = Val(Tution) + Val(TutionFee)
                        Transport = Val(Transport) + Val(TransportFee)
                        Library = Val(Library) + Val(LibraryFee)
                        Computer = Val(Computer) + Val(ComputerFee)
                        LateFine = Val(LateFine) + Val(LateFineFee)
                    End If

                    If sep = "N" Then
                        If mon = "" Then
                            mon = "Sep"
                        End If
                        Tution = Val(Tution) + Val(TutionFee)
                        Transport = Val(Transport) + Val(TransportFee)
                        Library = Val(Library) + Val(LibraryFee)
                        Computer = Val(Computer) + Val(ComputerFee)
                        LateFine = Val(LateFine) + Val(LateFineFee)
                    End If
                    If oct = "N" Then
                        If mon = "" Then
                            mon = "Oct"
                        End If
                        Tution = Val(Tution) + Val(TutionFee)
                        Transport = Val(Transport) + Val(TransportFee)
                        Library = Val(Library) + Val(LibraryFee)
                        Computer = Val(Computer) + Val(ComputerFee)
                        Term = Val(Term) + Val(TermFee)
                        LateFine = Val(LateFine) + Val(LateFineFee)
                    End If
                    If nov = "N" Then
                        If mon = "" Then
                            mon = "Nov"
                        End If
                        Tution = Val(Tution) + Val(TutionFee)
                        Transport = Val(Transport) + Val(TransportFee)
                        Library = Val(Library) + Val(LibraryFee)
                        Computer = Val(Computer) + Val(ComputerFee)
                        LateFine = Val(LateFine) + Val(LateFineFee)
                    End If
                    If dec = "N" Then
                        If mon = "" Then
                            mon = "Dec"
                        End If
                        Tution = Val(Tution) + Val(TutionFee)
                        Transport = Val(Transport) + Val(TransportFee)
                        Library = Val(Library) + Val(LibraryFee)
                        Computer = Val(Computer) + Val(ComputerFee)
                        LateFine = Val(LateFine) + Val(LateFineFee)
                    End If
                    ' January is overdue in the February branch and adds a late fine. In the
                    ' January branch it was the chosen month and came without one.
                    If jan = "N" Then
                        If mon = "" Then
                            mon = "Jan"
                        End If
                        Tution = Val(Tution) + Val(TutionFee)
                        Transport = Val(Transport) + Val(TransportFee)
                        Library = Val(Library) + Val(LibraryFee)
                        Computer = Val(Computer) + Val(ComputerFee)
                        LateFine = Val(LateFine) + Val(LateFineFee)
                    End If
                    ' Example: January and February unpaid, everything earlier paid. This gives
                    ' mon "Jan", the range "Jan-Feb", tuition 2400 and a late fine of 50.
                    If Feb = "N" Then
                        mon1 = "Feb"
                        Tution = Val(Tution) + Val(TutionFee)
                        Transport = Val(Transport) + Val(TransportFee)
                        Library = Val(Library) + Val(LibraryFee)
                        Computer = Val(Computer) + Val(ComputerFee)
                    End If
                    If junnew = "N" Then
                        Exam = ExamFee
                    End If
                    If novnew = "N" Then
                        Exam = Val(Exam) + Val(ExamFee)
                    End If
                    If ExType = "N" Then
                        Annual = AnnualFee
                    End If
                    If paidprev = "N" Then
                        mytable = getSQLResult("select Prev from tblFeeStatus where AdmNo='" & Id & "'", False)
                        prev1 = mytable.Rows(0).Item(0).ToString()

                        mytable = getSQLResult("select Previous from tblFeeBook where AdmNo='" & Id & "'", False)
                        sumquery = 0
                        For z = 0 To mytable.Rows.Count - 1
                            sumquery = sumquery + Val(mytable.Rows(z).Item("Previous").ToString())
                        Next
                        prev11 = Val(prev1) - Val(sumquery)
                    End If
                ElseIf cboMonth.Text = "Mar" Then

                    ' From March on, column 20 (PaidEx3) is read as well. Example with everything
                    ' unpaid: tuition 12 × 1200 = 14400, late fine 11 × 50 = 550 and exam 3 × 400
                    ' = 1200.
                    ExType = mytable1.Rows(i).Item(17).ToString()
                    paidprev = mytable1.Rows(i).Item(4).ToString()
                    junnew = mytable1.Rows(i).Item(18).ToString()
                    novnew = mytable1.Rows(i).Item(19).ToString()
                    ' Column 20 is PaidEx3. Only this branch reads it, so the third exam part can
                    ' be charged only when March is chosen.
                    marnew = mytable1.Rows(i).Item(20).ToString
                    apr = mytable1.Rows(i).Item(5).ToString()
                    may = mytable1.Rows(i).Item(6).ToString()
                    jun = mytable1.Rows(i).Item(7).ToString()
                    jul = mytable1.Rows(i).Item(8).ToString()
                    aug = mytable1.Rows(i).Item(9).ToString()
                    sep = mytable1.Rows(i).Item(10).ToString()
                    oct = mytable1.Rows(i).Item(11).ToString()
                    nov = mytable1.Rows(i).Item(12).ToString()
                    dec = mytable1.Rows(i).Item(13).ToString()
                    jan = mytable1.Rows(i).Item(14).ToString()
                    Feb = mytable1.Rows(i).Item(15).ToString()
                    mar = mytable1.Rows(i).Item(16).ToString()
                    If apr = "N" Then
                        mon = "Apr"
                        Tution = Val(TutionFee)
                        Transport = Val(TransportFee)
                        Library = Val(LibraryFee)
                        Computer = Val(ComputerFee)
                        Misc = Val(MiscFee)
                        LateFine = Val(LateFineFee)
                        If ExType = "N" Then
                            Annual = AnnualFee
                        End If
                    End If
                    If may = "N" Then
                        If mon = "" Then
                            mon = "May"
                        End If
                        Tution = Val(Tution) + Val(TutionFee)
                        Transport = Val(Transport) + Val(TransportFee)
                        Library = Val(Library) + Val(LibraryFee)
                        Computer = Val(Computer) + Val(ComputerFee)
                        LateFine = Val(LateFine) + Val(LateFineFee)
                    End If


                    If jun = "N" Then
                        If mon = "" Then
                            mon = "Jun"
                        End If
                        Tution = Val(Tution) + Val(TutionFee)
                        Transport = Val(Transport) + Val(TransportFee)
                        Library = Val(Library) + Val(LibraryFee)
                        Computer = Val(Computer) + Val(ComputerFee)
                        LateFine = Val(LateFine) + Val(LateFineFee)
                    End If

                    If jul = "N" Then
                        If mon = "" Then
                            mon = "Jul"
                        End If
                        Tution = Val(Tution) + Val(TutionFee)
                        Transport = Val(Transport) + Val(TransportFee)
                        Library = Val(Library) + Val(LibraryFee)
                        Computer = Val(Computer) + Val(ComputerFee)
                        LateFine = Val(LateFine) + Val(LateFineFee)
                    End If

                    If aug = "N" Then
                        If mon = "" Then
                            mon = "Aug"
                        End If
                        Tution = Val(Tution) + Val(TutionFee)
                        Transport = Val(Transport) + Val(TransportFee)
                        Library = Val(Library) + Val(LibraryFee)
                        Computer = Val(Computer) + Val(ComputerFee)
                        LateFine = Val(LateFine) + Val(LateFineFee)
                    End If

                    If sep = "N" Then
                        If mon = "" Then
                            mon = "Sep"
                        End If
                        Tution = Val(Tution) + Val(TutionFee)
                        Transport = Val(Transport) + Val(TransportFee)
                        Library = Val(Library) + Val(LibraryFee)
                        Computer = Val(Computer) + Val(ComputerFee)
                        LateFine = Val(LateFine) + Val(LateFineFee)
                    End If
                    If oct = "N" Then
                        If mon = "" Then
                            mon = "Oct"
                        End If
                        Tution = Val(Tution) + Val(TutionFee)
                        Transport = Val(Transport) + Val(TransportFee)
                        Library = Val(Library) + Val(LibraryFee)
                        Computer = Val(Computer) + Val(ComputerFee)
                        Term = Val(Term) + Val(TermFee)
                        LateFine = Val(LateFine) + Val(LateFineFee)
                    End If
                    If nov = "N" Then
                        If mon = "" Then
                            mon = "Nov"
                        End If
                        Tution = Val(Tution) + Val(TutionFee)
                        Transport = Val(Transport) + Val(TransportFee)
                        Library = Val(Library) + Val(LibraryFee)
                        Computer = Val(Computer) + Val(ComputerFee)
                        LateFine = Val(LateFine) + Val(LateFineFee)
                    End If
                    If dec = "N" Then
                        If mon = "" Then
                            mon = "Dec"
                        End If
                        Tution = Val(Tution) + Val(TutionFee)
                        Transport = Val(Transport) + Val(TransportFee)
                        Library = Val(Library) + Val(LibraryFee)
                        Computer = Val(Computer) + Val(ComputerFee)
                        LateFine = Val(LateFine) + Val(LateFineFee)
                    End If
                    If jan = "N" Then
                        If mon = "" Then
                            mon = "Jan"
                        End If
                        Tution = Val(Tution) + Val(TutionFee)
                        Transport = Val(Transport) + Val(TransportFee)
                        Library = Val(Library) + Val(LibraryFee)
                        Computer = Val(Computer) + Val(ComputerFee)
                        LateFine = Val(LateFine) + Val(LateFineFee)
                    End If
                    ' February is the last overdue month. With every month unpaid, the late fines
                    ' reach eleven, one for each month from April to February.
                    If Feb = "N" Then
                        If mon = "" Then
                            mon = "Feb"
                        End If
                        Tution = Val(Tution) + Val(TutionFee)
                        Transport = Val(Transport) + Val(TransportFee)
                        Library = Val(Library) + Val(LibraryFee)
                        Computer = Val(Computer) + Val(ComputerFee)
                        LateFine = Val(LateFine) + Val(LateFineFee)
                    End If
                    ' Example: only October and March unpaid. This gives mon "Oct", mon1 "Mar",
                    ' the range "Oct-Mar", tuition 2400, Term once and a late fine of 50. The
                    ' range names only the first and last unpaid months and spans the paid months
                    ' between them.
                    If mar = "N" Then
                        mon1 = "Mar"
                        Tution = Val(Tution) + Val(TutionFee)
                        Transport = Val(Transport) + Val(TransportFee)
                        Library = Val(Library) + Val(LibraryFee)
                        Computer = Val(Computer) + Val(ComputerFee)
                    End If
                    ' With ExamFee 400, all three exam parts unpaid gives 400 + 400 + 400 = 1200.
                    ' Only PaidEx3 unpaid gives 0 + 400 = 400.
                    If junnew = "N" Then
                        Exam = ExamFee
                    End If

                    If novnew = "N" Then
                        Exam = Val(Exam) + Val(ExamFee)
                    End If
                    ' The third exam part adds on top of the first two, so it must follow them.
                    If marnew = "N" Then
                        Exam = Val(Exam) + Val(ExamFee)
                    End If

                    If ExType = "N" Then
                        Annual = AnnualFee
                    End If
                    If paidprev = "N" Then
                        mytable = getSQLResult("select Prev from tblFeeStatus where AdmNo='" & Id & "'", False)
                        prev1 = mytable.Rows(0).Item(0).ToString()
                        mytable = getSQLResult("select Previous from tblFeeBook where AdmNo='" & Id & "'", False)
                        sumquery = 0
                        For z = 0 To mytable.Rows.Count - 1
                            sumquery = sumquery + Val(mytable.Rows(z).Item("Previous").ToString())
                        Next
                        ' The earlier balance does not depend on the chosen month. The same Prev
                        ' and book entries give the same prev11 in all twelve branches.
                        prev11 = Val(prev1) - Val(sumquery)
                    End If

                End If
                ' Blank strings are replaced by "0.00" because these values are written as text
                ' into the slip. Annual and Exam copy fee fields directly and would be blank if
                ' the fee structure left them empty.
                If prev11 = "" Then
                    ' These blank checks run after every branch, including when cboMonth matched
                    ' none and the amounts kept their reset values.
                    prev11 = "0.00"
                End If
                If Tution = "" Then
                    Tution = "0.00"
                End If
                If Transport = "" Then
                    Transport = "0.00"
                End If
                If Annual = "" Then
                    Annual = "0.00"
                End If
                If Exam = "" Then
                    Exam = "0.00"
                End If
                If Library = "" Then
                    Library = "0.00"
                End If
                If Computer = "" Then
                    Computer = "0.00"
                End If
                If Term = "" Then
                    Term = "0.00"
                End If
                If Hostel = "" Then
                    Hostel = "0.00"
                End If
                If Misc = "" Then
                    Misc = "0.00"
                End If
                If Other = "" Then
                    Other = "0.00"
                End If
                If Total = "" Then
                    Total = "0.00"
                End If


                ' Example for May with April and May unpaid: 800 + 2400 + 1000 + 400 + 3000 annual
                ' + 140 misc + 50 late fine = 7790, with the remaining parts at zero.
                Total = Val(prev11) + Val(Tution) + Val(Transport) + Val(Library) + Val(Computer) + Val(Term) + Val(Annual) + Val(Exam) + Val(Hostel) + Val(Misc) + Val(Other) + Val(LateFine)

                ' A pupil whose total is exactly zero gets no slip. Any non-zero total, including
                ' a negative one, produces a slip.
                If Val(Total) <> 0 Then
                    ' When no month before the chosen one is unpaid, the range starts at the
                    ' chosen month, as in "Jul-Jul".
                    If mon1 = "" And mon <> "" Then
                        ' This runs when an earlier month is unpaid but the chosen month is paid.
                        ' April unpaid, May paid and May chosen gives mon "Apr" and, here, mon1
                        ' "May", so the slip reads "Apr-May".
                        mon1 = cboMonth.Text
                    End If
                    If mon = "" Then
                        ' This copies mon1 into mon. If both are still empty, as for a pupil whose
                        ' only charges are the annual fee or the earlier balance, mon stays empty
                        ' and the range is cleared just below.
                        mon = mon1
                    End If

                    ' eroll holds the month range that is written to the Months column.
                    eroll = mon & "-" & mon1
                    ' With mon and mon1 both empty, the concatenation above gives a bare "-". This
                    ' check replaces it with an empty Months value.
                    If mon = "" Then
                        eroll = ""
                    End If
                    ' PayAmount receives the same figure that the insert writes to the Total
                    ' column.
                    PayAmount = Total
                    ' The insert below stores Inwords. This call sits between setting PayAmount
                    ' and that insert, so keep the three in this order.
                    NumToWordNew()


                    ' Columns and values pair by position: Tut gets Tution, Bus gets Transport,
                    ' Hostel gets Computer, Misc gets Misc, Other gets LateFine and Prev gets
                    ' prev11. Keep both lists in step. Rol is written unquoted through Val with
                    ' the invariant culture, so a non-numeric roll is stored as 0 and the decimal
                    ' point stays "." on any locale. Pupil text fields have their single quotes
                    ' doubled, and amounts go in as quoted text.
                    strQuery = "Insert into tblDemandSlip(AdmNo, Candidate, Class1,Sec, Rol, father,Months,Annual,Tut,Bus,Hostel,Misc,Exam,Other,Prev,Total,Inwords,ContactNo) values('" & Id & "','" & Replace(ename, "'", "''") & "','" & Replace(cls, "'", "''") & "','" & Replace(sec, "'", "''") & "'," & Val(Roll).ToString(System.Globalization.CultureInfo.InvariantCulture) & ",'" & Replace(Father, "'", "''") & "','" & eroll & "','" & Annual & "','" & Tution & "','" & Transport & "','" & Computer & "','" & Misc & "','" & Exam & "','" & LateFine & "','" & prev11 & "','" & Total & "','" & Inwords & "','" & Replace(ContactNo, "'", "''") & "')"
                    ' There is one insert for each pupil with a non-zero total. The table was
                    ' emptied at the start and each row is visited once, so a run leaves one slip
                    ' per charged pupil unless tblFeeStatus repeats an AdmNo.
                    Call getSQLResult(strQuery, False)
                End If
            End If

        Next

    End Sub

End Class
