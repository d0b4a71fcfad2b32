Partial Public Class frmFeeBook
    Inherits Form

    ''' <summary>
    ''' Works out the total still owed by the old student in txtAdmNo for the April–March school
    ''' year, up to and including the current month, and leaves it as text in TotalAmt. A Paid
    ''' column holding "N" counts as unpaid; any other value, blank included, counts as paid.
    ''' TotalAmt ends as "0.00" when no tblFeeStatus row matches or when tblAdm has no row for the
    ''' id.
    ''' </summary>
    Private Sub FeeDues()
        ' RowNo is never assigned here and stays 0, so every branch reads the first row returned
        ' for this admission number.
        Dim RowNo As Integer
        ' "MMM" is formatted with the invariant culture, so it gives the English abbreviations
        ' that the branches compare against whatever the current culture is.
        Dim CurrMonth As String = Today.ToString("MMM", System.Globalization.CultureInfo.InvariantCulture)
        ' The branches below read this select by position: 4 is PaidPrev, 5 to 16 are April to
        ' March, 17 is PaidAnnual and 18 to 20 are the three exam instalments. Adding or
        ' reordering columns shifts every Item(n) read below. Quotes are doubled so an apostrophe
        ' in the number stays inside the SQL literal.
        strQuery1 = "select AdmNo, Name, Class, Roll, PaidPrev,PaidApr,PaidMay,PaidJun,PaidJul,PaidAug,PaidSep,PaidOct,PaidNov,PaidDec,PaidJan,PaidFeb,PaidMar,PaidAnnual,PaidEx1,PaidEx2,PaidEx3,S from tblFeeStatus where AdmNo='" & txtAdmNo.Text.Replace("'", "''") & "' and Status='Old Student' and Continuee<>'N' order by AdmNo "
        mytable1 = getSQLResult(strQuery1, False)
        ' Only a row with Status 'Old Student' and Continuee other than 'N' counts; any other case
        ' goes to the Else branch.
        If mytable1.Rows.Count > 0 Then
            ' Id is the same text that the first query matched, so the tblAdm, tblFeeStatus and
            ' tblFeeBook lookups below all use the admission number that passed the Old Student
            ' and Continuee filter.
            Dim Id As String = txtAdmNo.Text
            Dim Name As String = cboName.Text

            Dim Class1 As String = txtClass.Text
            Dim Roll As String = txtRoll.Text
            Dim Section As String = txtSection.Text
            Dim i As Integer = 0
            Dim j As Integer = 0
            Dim OldStudent As Integer = 0
            ' Every amount is kept as text and starts as "0.00", which Val reads as 0. A component
            ' whose months are all paid keeps "0.00" and adds nothing to the final sum. The month
            ' blocks below overwrite or extend these values with numbers converted back to text.
            Dim Annual As String = "0.00"
            Dim Tution1 As String = "0.00"
            Dim Electric As String = "0.00"
            Dim ElecMedSport As String = "0.00"
            Dim ElecMedSport1 As String = "0.00"
            Dim Exam As String = "0.00"
            Dim Medical As String = "0.00"
            Dim Sports As String = "0.00"
            ' TotalAmt is not declared in this method. Resetting it here stops a missing tblAdm
            ' row from leaving the previous student's total in place.
            TotalAmt = "0.00"
            ' Previous gets the carried-over balance only when PaidPrev is "N". Otherwise it keeps
            ' "0.00" and the balance from earlier years plays no part in the total.
            Dim Previous As String = "0.00"
            Dim Previous1 As String = "0.00"
            ' Bus1 collects one Bus amount for each unpaid month from April to the current month,
            ' the current month included. Example: a fare of 500 with four unpaid months ends as
            ' "2000".
            Dim Bus1 As String = "0.00"
            ' Tution2 starts as the class tuition for one month. It becomes the tuition after
            ' rebate once tblAdm is read, and it is then added into Tution1 once for each unpaid
            ' month.
            Dim Tution2 As String = "0.00"
            ' Annual3 and Exam5 hold the raw text of the class's Annual and Exam columns. They are
            ' copied into Annual and Exam without Val, so a blank or NULL cell arrives there as an
            ' empty string.
            Dim Annual3 As String = "0.00"
            Dim Exam5 As String = "0.00"
            Dim Bus As String = "0.00"
            Dim Fine1 As String = "0.00"
            ' ComputerAmt is the class's monthly computer fee. Each unpaid month adds it to
            ' ComputerFee once, the current month included.
            Dim ComputerAmt As String = "0.00"
            Dim ElecMedSport2 As String = "0.00"
            Dim Fine As String = "0.00"
            Fine1 = "0.00"
            Dim ComputerFee As String = "0.00"
            ComputerAmt = "0.00"
            Dim ComputerFine As String = "0.00"
            ' Library totals one LateFine amount for each unpaid month strictly before the current
            ' one, and no current-month block adds to it. Example: in October with April, May and
            ' October unpaid and a late charge of 50, Library ends at 100.
            Dim Library As String = "0.00"
            Dim Library1 As String = "0.00"

            ' The month blocks fill MonthName and MonthName1, but neither enters the total.
            ' MonthName depends on starting as "", because the blocks after April write it only
            ' while it is still empty.
            Dim MonthName As String = ""
            Dim MonthName1 As String = ""

            Dim Mon As String = ""

            Dim PrevStatus As String
            Dim FName As String
            Dim Cont As String
            ' Each of these holds one Paid flag as text. A branch assigns only the flags from
            ' April up to its own month, so the flag of a later month is never assigned or
            ' compared. For example, in July FeeApp4 to FeeApp11 stay unset.
            Dim FeeDue, FeeApp, FeeApp1, FeeApp2, FeeApp3, FeeApp4, FeeApp5, FeeApp6, FeeApp7, FeeApp8, FeeApp9, FeeApp10, FeeApp11 As String
            ' In the branches that read them, Traning1, ComputerFine1 and ComputerFine2 hold the
            ' PaidEx1, PaidEx2 and PaidEx3 flags, taken from select positions 18, 19 and 20.
            Dim Traning1, ComputerFine1, ComputerFine2 As String

            ' These are per-class amounts for one month or one instalment each. Rows(0) throws
            ' IndexOutOfRangeException when the class has no row in tblFeeStructure.
            mytable = getSQLResult("select Tution,Annual,Exam,Computer from tblFeeStructure where Class='" & txtClass.Text.Replace("'", "''") & "' ", False)
            ' ToString turns a NULL cell into an empty string, which Val later reads as 0. The
            ' amounts stay as text here and are parsed only when they are summed.
            Tution2 = mytable.Rows(0).Item(0).ToString
            Annual3 = mytable.Rows(0).Item(1).ToString
            Exam5 = mytable.Rows(0).Item(2).ToString
            ComputerAmt = mytable.Rows(0).Item(3).ToString


            ' Only the first row of tblFeeStructure2 is read, holding amounts that are the same
            ' for every class. Its first four columns are summed into ElecMedSport1, which is
            ' charged once, and only when April is unpaid. The fifth, LateFine, goes into
            ' Library1, which is charged once for each unpaid month before the current one.
            mytable = getSQLResult("select Electric,Medical,Sports,Library,LateFine from tblFeeStructure2 ", False)
            ' Val reads digits up to the first character it cannot parse and always takes "." as
            ' the decimal point. So "1,200" reads as 1, and a blank or non-numeric cell reads as
            ' 0. Example: 200 + 100 + 300 + 150 gives 750.
            ElecMedSport1 = Val(mytable.Rows(0).Item(0).ToString) + Val(mytable.Rows(0).Item(1).ToString) + Val(mytable.Rows(0).Item(2).ToString) + Val(mytable.Rows(0).Item(3).ToString)
            ' Val returns a Double, and assigning it to the String Library1 writes it back as
            ' text, for example "50". Every later use reads it again with Val.
            Library1 = Val(mytable.Rows(0).Item(4).ToString)
            ' The row is read by position: 0 Rebate, 1 Bus, 2 father, 3 Continuee, 4 Contact1. The
            ' lookup matches the Id column against the same admission number text that
            ' tblFeeStatus matched on AdmNo.
            strQuery = "select Rebate,Bus,father,Continuee,Contact1 from tblAdm where Id='" & Id.Replace("'", "''") & "' "
            mytable6 = getSQLResult(strQuery, False)

            ' Without a tblAdm row nothing is added, and TotalAmt stays at the "0.00" set above.
            If mytable6.Rows.Count > 0 Then
                ' This is the monthly tuition after rebate. Example: Tution 1500 and Rebate 200
                ' give 1300 per unpaid month. The Double result is stored back into a String,
                ' because amounts travel as text through the method and are read back with Val.
                ' Conversion to text follows the current culture while Val only accepts ".", so a
                ' fraction survives the round trip only where the culture's separator is ".".
                Tution2 = Val(Tution2) - Val(mytable6.Rows(0).Item(0).ToString)
                ' The rebate subtraction above is not held at zero. Tuition 1000 with rebate 1200
                ' leaves Tution2 at -200, and each unpaid month then lowers the total by 200. Bus
                ' stays raw text, so a NULL or blank fare becomes an empty string and adds 0
                ' through every Val(Bus) below.
                Bus = mytable6.Rows(0).Item(1).ToString
                FName = mytable6.Rows(0).Item(2).ToString
                ' Cont is tested just below, before any month is summed, so its effect on tuition
                ' holds in every month branch.
                Cont = mytable6.Rows(0).Item(3).ToString
                ' ContactNo is not declared in this method and is written only when tblAdm has a
                ' row. When the row is missing, it keeps whatever value it already held.
                ContactNo = mytable6.Rows(0).Item(4).ToString
                ' Continuee here comes from tblAdm, not from the tblFeeStatus column filtered
                ' above. "F" or "N" clears tuition only; bus, computer, exam, annual and
                ' carried-over amounts are still charged.
                If Cont = "F" Or Cont = "N" Then
                    ' With Tution2 at "0.00", each unpaid month still runs its block but adds 0 to
                    ' Tution1. Example: Cont "F" in June with three unpaid months and a fare of
                    ' 500 still gives Bus1 "1500", while Tution1 stays at 0.
                    Tution2 = "0.00"
                End If
                ' There is one branch per month. Each branch walks the month flags in order from
                ' April up to the current month, and months after the current one are never read.
                ' The April block assigns the running sums and every later block adds to them, so
                ' April must stay first or it would overwrite the months added before it.
                If CurrMonth = "Apr" Then
                    ' FeeDue holds PaidAnnual, PrevStatus holds PaidPrev and FeeApp holds PaidApr.
                    ' Each branch reads all its flags before any sums, so every test below works
                    ' on the same values of the row.
                    FeeDue = mytable1.Rows(RowNo).Item(17).ToString
                    PrevStatus = mytable1.Rows(RowNo).Item(4).ToString
                    FeeApp = mytable1.Rows(RowNo).Item(5).ToString

                    ' In April only one month can be unpaid, so the sums are plain assignments.
                    ' Library is left untouched because the late charge applies only to months
                    ' before the current one.
                    If FeeApp = "N" Then
                        ' Both names become "Apr" because in April the first month is also the
                        ' current one. From May on, only the current month's block writes
                        ' MonthName1.
                        MonthName = "Apr"
                        MonthName1 = "Apr"
                        ' Val(Tution2) gives a Double that is stored back as text. Example:
                        ' tuition 1300 after rebate gives Tution1 "1300", a fare of 500 gives Bus1
                        ' "500", and ElecMedSport 750 is charged alongside.
                        Tution1 = Val(Tution2)
                        Bus1 = Val(Bus)
                        Fine = Val(Fine1)
                        ComputerFee = Val(ComputerAmt)
                        ' Every branch sets ElecMedSport only in its April block. So in any month,
                        ' an unpaid April brings the whole yearly ElecMedSport1 amount exactly
                        ' once, and a paid April brings none of it.
                        ElecMedSport = Val(ElecMedSport1)
                    End If
                    ' Annual is assigned, not added. Repeating this check inside and after the
                    ' April block still charges the annual fee once.
                    If FeeDue = "N" Then
                        ' Annual3 is raw column text, so Annual takes whatever the Annual cell
                        ' held, blank included. Val parses it only in the final sum.
                        Annual = Annual3
                    End If

                    ' The carried-over balance is Prev from tblFeeStatus minus the sum of every
                    ' Previous entry in tblFeeBook for this admission number. Example: Prev 5000
                    ' with entries 1200 and 800 leaves 3000. A result below zero is kept and
                    ' lowers the total.
                    If PrevStatus = "N" Then
                        ' Rows(0) throws IndexOutOfRangeException when no tblFeeStatus row matches
                        ' the number.
                        mytable = getSQLResult("select Prev from tblFeeStatus where AdmNo='" & Id.Replace("'", "''") & "'", False)
                        ' Unlike the first query, this lookup filters on AdmNo alone, without the
                        ' Status and Continuee conditions. Any row with that number can therefore
                        ' supply Prev, and when there are several, the first one returned is used.
                        Dim PrevBal As String = mytable.Rows(0).Item(0).ToString

                        ' No other condition limits these rows, so every Previous amount ever
                        ' booked in tblFeeBook for this number is subtracted from the balance.
                        mytable = getSQLResult("select Previous from tblFeeBook where AdmNo='" & Id.Replace("'", "''") & "'", False)
                        Dim Prev As Double = 0
                        ' When tblFeeBook has no rows for the number, the loop does not run and
                        ' Prev stays 0, so the carried-over balance is Prev in full. Example: Prev
                        ' 2500 with no entries gives Previous "2500".
                        For M As Integer = 0 To mytable.Rows.Count - 1
                            ' Val reads an empty or non-numeric Previous cell as 0 and keeps a
                            ' fractional value, so paid amounts keep their fractions in the
                            ' subtraction.
                            Prev = Prev + Val(mytable.Rows(M).Item("Previous").ToString)
                        Next

                        ' The Double result is stored back as text in Previous, and the final sum
                        ' reads it again with Val.
                        Previous = Val(PrevBal) - Val(Prev)
                    End If
                ElseIf CurrMonth = "May" Then
                    ' May reads the flags for April and May only.
                    FeeDue = mytable1.Rows(RowNo).Item(17).ToString
                    ' The flags come from select positions 17, 4, 5 and 6, which are PaidAnnual,
                    ' PaidPrev, PaidApr and PaidMay.
                    PrevStatus = mytable1.Rows(RowNo).Item(4).ToString
                    FeeApp = mytable1.Rows(RowNo).Item(5).ToString
                    FeeApp1 = mytable1.Rows(RowNo).Item(6).ToString
                    ' An unpaid April starts the sums with one month of each charge, the
                    ' once-a-year ElecMedSport and one late charge.
                    If FeeApp = "N" Then
                        ' In May, April is a past month. So only MonthName is set here, and
                        ' MonthName1 is left for the May block.
                        MonthName = "Apr"
                        Tution1 = Val(Tution2)
                        Bus1 = Val(Bus)
                        Fine = Val(Fine1)
                        ComputerFee = Val(ComputerAmt)
                        ElecMedSport = Val(ElecMedSport1)
                        ' April is before the current month, so it carries one late charge.
                        ' Example: a late charge of 50 gives Library "50".
                        Library = Val(Library1)
                        ' This inner test matters only when April is unpaid. The test after the
                        ' month blocks covers a paid April, so Annual is set either way whenever
                        ' PaidAnnual is "N".
                        If FeeDue = "N" Then
                            Annual = Annual3
                        End If
                    End If
                    ' The current month adds tuition, bus, fine and computer fee but no late
                    ' charge.
                    If FeeApp1 = "N" Then
                        MonthName1 = "May"
                        ' If April is paid, Tution1 still holds "0.00", which Val reads as 0, so
                        ' May starts the sum. Example: April paid, May unpaid and tuition 1300
                        ' give Tution1 "1300", no late charge and no ElecMedSport.
                        Tution1 = Val(Tution1) + Val(Tution2)
                        Bus1 = Val(Bus1) + Val(Bus)
                        Fine = Val(Fine) + Val(Fine1)
                        ComputerFee = Val(ComputerFee) + Val(ComputerAmt)
                    End If
                    If FeeDue = "N" Then
                        Annual = Annual3
                    End If

                    If PrevStatus = "N" Then
                        ' These lookups run again on every call in which PaidPrev is "N", so the
                        ' balance reflects tblFeeBook as it stands at that moment. Any Previous
                        ' amount booked before this call is already subtracted.
                        mytable = getSQLResult("select Prev from tblFeeStatus where AdmNo='" & Id.Replace("'", "''") & "'", False)
                        Dim PrevBal As String = mytable.Rows(0).Item(0).ToString

                        mytable = getSQLResult("select Previous from tblFeeBook where AdmNo='" & Id.Replace("'", "''") & "'", False)
                        Dim Prev As Double = 0
                        For M As Integer = 0 To mytable.Rows.Count - 1
                            Prev = Prev + Val(mytable.Rows(M).Item("Previous").ToString)
                        Next

                        Previous = Val(PrevBal) - Val(Prev)
                    End If
                ElseIf CurrMonth = "Jun" Then
                    ' June adds the current month and the first exam instalment to the May
                    ' pattern.
                    FeeDue = mytable1.Rows(RowNo).Item(17).ToString
                    PrevStatus = mytable1.Rows(RowNo).Item(4).ToString
                    FeeApp = mytable1.Rows(RowNo).Item(5).ToString
                    FeeApp1 = mytable1.Rows(RowNo).Item(6).ToString
                    ' FeeApp2 is PaidJun at select position 7. It is June's current-month flag, so
                    ' its block adds no late charge.
                    FeeApp2 = mytable1.Rows(RowNo).Item(7).ToString
                    ' PaidEx1 is read only from June on, so the first exam instalment counts as
                    ' due from June.
                    Traning1 = mytable1.Rows(RowNo).Item(18).ToString

                    If FeeApp = "N" Then
                        MonthName = "Apr"
                        Tution1 = Val(Tution2)
                        Bus1 = Val(Bus)
                        Fine = Val(Fine1)
                        ComputerFee = Val(ComputerAmt)
                        ElecMedSport = Val(ElecMedSport1)
                        Library = Val(Library1)
                        If FeeDue = "N" Then
                            Annual = Annual3
                        End If
                    End If
                    ' MonthName keeps the earliest unpaid month before the current one, and this
                    ' guard stops later months from overwriting it. MonthName1 is set only by the
                    ' current month's block. Example: in September with June, July and September
                    ' unpaid, MonthName is "Jun" and MonthName1 is "Sep".
                    If FeeApp1 = "N" Then
                        If MonthName = "" Then
                            MonthName = "May"
                        End If
                        Tution1 = Val(Tution1) + Val(Tution2)
                        Bus1 = Val(Bus1) + Val(Bus)
                        Fine = Val(Fine) + Val(Fine1)
                        ComputerFee = Val(ComputerFee) + Val(ComputerAmt)
                        ' In the June branch May is a past month, so unlike May's own block in the
                        ' May branch, this one also adds a late charge.
                        Library = Val(Library) + Val(Library1)
                    End If

                    If FeeApp2 = "N" Then
                        ' MonthName1 records June only when June itself is unpaid. If June is
                        ' paid, MonthName1 stays "" even when earlier months are owed.
                        MonthName1 = "Jun"
                        ' Example for June with all three months unpaid, tuition 1300, bus 500 and
                        ' late charge 50: Tution1 is 3900 and Bus1 is 1500. Library is 100,
                        ' counting April and May only.
                        Tution1 = Val(Tution1) + Val(Tution2)
                        Bus1 = Val(Bus1) + Val(Bus)
                        Fine = Val(Fine) + Val(Fine1)
                        ComputerFee = Val(ComputerFee) + Val(ComputerAmt)
                    End If

                    ' The first instalment assigns Exam rather than adding to it, so the later
                    ' instalments stack on a fresh value.
                    If Traning1 = "N" Then
                        ' Like Annual, Exam takes the raw Exam column text. Example: Exam 300 with
                        ' PaidEx1 "N" gives Exam "300" in every month from June to October,
                        ' because the second instalment is not read before November.
                        Exam = Exam5
                    End If
                    If FeeDue = "N" Then
                        Annual = Annual3
                    End If

                    If PrevStatus = "N" Then
                        ' This query reuses mytable and replaces the tblFeeStructure2 row read
                        ' earlier. That row's values were already copied into ElecMedSport1 and
                        ' Library1, so the later sums still have them.
                        mytable = getSQLResult("select Prev from tblFeeStatus where AdmNo='" & Id.Replace("'", "''") & "'", False)
                        Dim PrevBal As String = mytable.Rows(0).Item(0).ToString

                        mytable = getSQLResult("select Previous from tblFeeBook where AdmNo='" & Id.Replace("'", "''") & "'", False)
                        Dim Prev As Double = 0
                        For M As Integer = 0 To mytable.Rows.Count - 1
                            Prev = Prev + Val(mytable.Rows(M).Item("Previous").ToString)
                        Next

                        Previous = Val(PrevBal) - Val(Prev)
                    End If

                ElseIf CurrMonth = "Jul" Then
                    ' This follows the June pattern, with July as the current month.
                    FeeDue = mytable1.Rows(RowNo).Item(17).ToString
                    PrevStatus = mytable1.Rows(RowNo).Item(4).ToString
                    ' From July on, PaidEx1 is read before the month flags. The order of these
                    ' reads does not change the result, because every flag is tested only after
                    ' all of them are read.
                    Traning1 = mytable1.Rows(RowNo).Item(18).ToString
                    FeeApp = mytable1.Rows(RowNo).Item(5).ToString
                    FeeApp1 = mytable1.Rows(RowNo).Item(6).ToString
                    FeeApp2 = mytable1.Rows(RowNo).Item(7).ToString
                    ' FeeApp3 is PaidJul at select position 8, the current-month flag in this
                    ' branch.
                    FeeApp3 = mytable1.Rows(RowNo).Item(8).ToString


                    If FeeApp = "N" Then
                        MonthName = "Apr"
                        Tution1 = Val(Tution2)
                        Bus1 = Val(Bus)
                        Fine = Val(Fine1)
                        ComputerFee = Val(ComputerAmt)
                        ElecMedSport = Val(ElecMedSport1)
                        Library = Val(Library1)
                        If FeeDue = "N" Then
                            Annual = Annual3
                        End If
                    End If
                    ' Example for July with only May and July unpaid: the April block is skipped,
                    ' so MonthName is still "" when this block sets it to "May". Tution1 becomes
                    ' 1300 + 1300 = 2600, Library is 50 and ElecMedSport stays "0.00".
                    If FeeApp1 = "N" Then
                        If MonthName = "" Then
                            MonthName = "May"
                        End If
                        Tution1 = Val(Tution1) + Val(Tution2)
                        Bus1 = Val(Bus1) + Val(Bus)
                        Fine = Val(Fine) + Val(Fine1)
                        ComputerFee = Val(ComputerFee) + Val(ComputerAmt)
                        Library = Val(Library) + Val(Library1)
                    End If

                    ' June is a past month in July, so this block adds a late charge as well as
                    ' the monthly amounts.
                    If FeeApp2 = "N" Then
                        If MonthName = "" Then
                            MonthName = "Jun"
                        End If
                        Tution1 = Val(Tution1) + Val(Tution2)
                        Bus1 = Val(Bus1) + Val(Bus)
                        Fine = Val(Fine) + Val(Fine1)
                        ComputerFee = Val(ComputerFee) + Val(ComputerAmt)
                        Library = Val(Library) + Val(Library1)
                    End If
                    If FeeApp3 = "N" Then
                        ' This is the current month, so the block adds tuition, bus, fine and
                        ' computer fee but leaves Library unchanged.
                        MonthName1 = "Jul"
                        Tution1 = Val(Tution1) + Val(Tution2)
                        Bus1 = Val(Bus1) + Val(Bus)
                        Fine = Val(Fine) + Val(Fine1)
                        ComputerFee = Val(ComputerFee) + Val(ComputerAmt)
                    End If
                    If Traning1 = "N" Then
                        Exam = Exam5
                    End If
                    If FeeDue = "N" Then
                        Annual = Annual3
                    End If

                    If PrevStatus = "N" Then
                        ' Example: Prev 1000 with booked entries of 600 and 600 gives Previous
                        ' "-400", and the final total drops by 400.
                        mytable = getSQLResult("select Prev from tblFeeStatus where AdmNo='" & Id.Replace("'", "''") & "'", False)
                        Dim PrevBal As String = mytable.Rows(0).Item(0).ToString

                        mytable = getSQLResult("select Previous from tblFeeBook where AdmNo='" & Id.Replace("'", "''") & "'", False)
                        Dim Prev As Double = 0
                        For M As Integer = 0 To mytable.Rows.Count - 1
                            Prev = Prev + Val(mytable.Rows(M).Item("Previous").ToString)
                        Next

                        Previous = Val(PrevBal) - Val(Prev)
                    End If

                ElseIf CurrMonth = "Aug" Then
                    ' August: the months April to July carry the late charge and August does not.
                    FeeDue = mytable1.Rows(RowNo).Item(17).ToString
                    PrevStatus = mytable1.Rows(RowNo).Item(4).ToString
                    Traning1 = mytable1.Rows(RowNo).Item(18).ToString
                    FeeApp = mytable1.Rows(RowNo).Item(5).ToString
                    FeeApp1 = mytable1.Rows(RowNo).Item(6).ToString
                    FeeApp2 = mytable1.Rows(RowNo).Item(7).ToString
                    FeeApp3 = mytable1.Rows(RowNo).Item(8).ToString
                    ' FeeApp4 is PaidAug at select position 9, the current-month flag in this
                    ' branch.
                    FeeApp4 = mytable1.Rows(RowNo).Item(9).ToString


                    ' Example for August with all five months unpaid, tuition 1300 and a late
                    ' charge of 50: Tution1 ends at 6500 and Library at 200, for April to July.
                    If FeeApp = "N" Then
                        MonthName = "Apr"
                        Tution1 = Val(Tution2)
                        Bus1 = Val(Bus)
                        Fine = Val(Fine1)
                        ComputerFee = Val(ComputerAmt)
                        ElecMedSport = Val(ElecMedSport1)
                        Library = Val(Library1)
                        If FeeDue = "N" Then
                            Annual = Annual3
                        End If
                    End If
                    If FeeApp1 = "N" Then
                        If MonthName = "" Then
                            MonthName = "May"
                        End If
                        Tution1 = Val(Tution1) + Val(Tution2)
                        Bus1 = Val(Bus1) + Val(Bus)
                        Fine = Val(Fine) + Val(Fine1)
                        ComputerFee = Val(ComputerFee) + Val(ComputerAmt)
                        Library = Val(Library) + Val(Library1)
                    End If

                    If FeeApp2 = "N" Then
                        If MonthName = "" Then
                            MonthName = "Jun"
                        End If
                        Tution1 = Val(Tution1) + Val(Tution2)
                        Bus1 = Val(Bus1) + Val(Bus)
                        Fine = Val(Fine) + Val(Fine1)
                        ComputerFee = Val(ComputerFee) + Val(ComputerAmt)
                        Library = Val(Library) + Val(Library1)
                    End If

                    ' July is before August here, so an unpaid July adds a late charge in this
                    ' branch, though July's own branch does not.
                    If FeeApp3 = "N" Then
                        If MonthName = "" Then
                            MonthName = "Jul"
                        End If
                        Tution1 = Val(Tution1) + Val(Tution2)
                        Bus1 = Val(Bus1) + Val(Bus)
                        Fine = Val(Fine) + Val(Fine1)
                        ComputerFee = Val(ComputerFee) + Val(ComputerAmt)
                        Library = Val(Library) + Val(Library1)
                    End If
                    If FeeApp4 = "N" Then
                        ' The August block is the only one in this branch that writes MonthName1.
                        ' The earlier blocks here write only MonthName.
                        MonthName1 = "Aug"
                        Tution1 = Val(Tution1) + Val(Tution2)
                        Bus1 = Val(Bus1) + Val(Bus)
                        Fine = Val(Fine) + Val(Fine1)
                        ComputerFee = Val(ComputerFee) + Val(ComputerAmt)
                    End If
                    ' PaidEx1 is tested after every month block, so the first exam instalment is
                    ' charged whether or not any month is unpaid.
                    If Traning1 = "N" Then
                        Exam = Exam5
                    End If
                    If FeeDue = "N" Then
                        Annual = Annual3
                    End If

                    If PrevStatus = "N" Then
                        ' A blank or NULL Prev reads as 0 under Val. Any booked Previous amounts
                        ' then turn the balance negative.
                        mytable = getSQLResult("select Prev from tblFeeStatus where AdmNo='" & Id.Replace("'", "''") & "'", False)
                        Dim PrevBal As String = mytable.Rows(0).Item(0).ToString

                        mytable = getSQLResult("select Previous from tblFeeBook where AdmNo='" & Id.Replace("'", "''") & "'", False)
                        Dim Prev As Double = 0
                        For M As Integer = 0 To mytable.Rows.Count - 1
                            Prev = Prev + Val(mytable.Rows(M).Item("Previous").ToString)
                        Next

                        Previous = Val(PrevBal) - Val(Prev)
                    End If

                ElseIf CurrMonth = "Sep" Then
                    ' September: the months April to August carry the late charge and September
                    ' does not.
                    FeeDue = mytable1.Rows(RowNo).Item(17).ToString
                    PrevStatus = mytable1.Rows(RowNo).Item(4).ToString
                    Traning1 = mytable1.Rows(RowNo).Item(18).ToString
                    FeeApp = mytable1.Rows(RowNo).Item(5).ToString
                    FeeApp1 = mytable1.Rows(RowNo).Item(6).ToString
                    FeeApp2 = mytable1.Rows(RowNo).Item(7).ToString
                    FeeApp3 = mytable1.Rows(RowNo).Item(8).ToString
                    FeeApp4 = mytable1.Rows(RowNo).Item(9).ToString
                    ' FeeApp5 is PaidSep at select position 10. This branch reads flags 5 to 10,
                    ' together with 4, 17 and 18.
                    FeeApp5 = mytable1.Rows(RowNo).Item(10).ToString


                    If FeeApp = "N" Then
                        MonthName = "Apr"
                        Tution1 = Val(Tution2)
                        Bus1 = Val(Bus)
                        Fine = Val(Fine1)
                        ComputerFee = Val(ComputerAmt)
                        ElecMedSport = Val(ElecMedSport1)
                        Library = Val(Library1)
                        If FeeDue = "N" Then
                            Annual = Annual3
                        End If
                    End If
                    ' Example for September with April paid and all other months unpaid, and a
                    ' computer fee of 200: ComputerFee ends at 1000 for May to September, and
                    ' ElecMedSport is not charged because the April block did not run.
                    If FeeApp1 = "N" Then
                        If MonthName = "" Then
                            MonthName = "May"
                        End If
                        Tution1 = Val(Tution1) + Val(Tution2)
                        Bus1 = Val(Bus1) + Val(Bus)
                        Fine = Val(Fine) + Val(Fine1)
                        ComputerFee = Val(ComputerFee) + Val(ComputerAmt)
                        Library = Val(Library) + Val(Library1)
                    End If

                    If FeeApp2 = "N" Then
                        If MonthName = "" Then
                            MonthName = "Jun"
                        End If
                        Tution1 = Val(Tution1) + Val(Tution2)
                        Bus1 = Val(Bus1) + Val(Bus)
                        Fine = Val(Fine) + Val(Fine1)
                        ComputerFee = Val(ComputerFee) + Val(ComputerAmt)
                        Library = Val(Library) + Val(Library1)
                    End If

                    If FeeApp3 = "N" Then
                        If MonthName = "" Then
                            MonthName = "Jul"
                        End If
                        Tution1 = Val(Tution1) + Val(Tution2)
                        Bus1 = Val(Bus1) + Val(Bus)
                        Fine = Val(Fine) + Val(Fine1)
                        ComputerFee = Val(ComputerFee) + Val(ComputerAmt)
                        Library = Val(Library) + Val(Library1)
                    End If

                    If FeeApp4 = "N" Then
                        If MonthName = "" Then
                            MonthName = "Aug"
                        End If
                        Tution1 = Val(Tution1) + Val(Tution2)
                        Bus1 = Val(Bus1) + Val(Bus)
                        Fine = Val(Fine) + Val(Fine1)
                        ComputerFee = Val(ComputerFee) + Val(ComputerAmt)
                        Library = Val(Library) + Val(Library1)
                    End If
                    If FeeApp5 = "N" Then
                        ' September is the current month, so its block leaves Library unchanged.
                        ' MonthName from the earlier blocks is not touched here.
                        MonthName1 = "Sep"
                        Tution1 = Val(Tution1) + Val(Tution2)
                        Bus1 = Val(Bus1) + Val(Bus)
                        Fine = Val(Fine) + Val(Fine1)
                        ComputerFee = Val(ComputerFee) + Val(ComputerAmt)
                    End If
                    If Traning1 = "N" Then
                        Exam = Exam5
                    End If
                    If FeeDue = "N" Then
                        Annual = Annual3
                    End If
                    If PrevStatus = "N" Then
                        ' The carried-over balance does not depend on the current month. Any
                        ' branch gives the same Prev minus booked payments for the same data.
                        mytable = getSQLResult("select Prev from tblFeeStatus where AdmNo='" & Id.Replace("'", "''") & "'", False)
                        Dim PrevBal As String = mytable.Rows(0).Item(0).ToString

                        mytable = getSQLResult("select Previous from tblFeeBook where AdmNo='" & Id.Replace("'", "''") & "'", False)
                        Dim Prev As Double = 0
                        For M As Integer = 0 To mytable.Rows.Count - 1
                            Prev = Prev + Val(mytable.Rows(M).Item("Previous").ToString)
                        Next

                        Previous = Val(PrevBal) - Val(Prev)
                    End If

                ElseIf CurrMonth = "Oct" Then
                    ' October: the months April to September carry the late charge and October
                    ' does not.
                    FeeDue = mytable1.Rows(RowNo).Item(17).ToString
                    PrevStatus = mytable1.Rows(RowNo).Item(4).ToString
                    Traning1 = mytable1.Rows(RowNo).Item(18).ToString
                    FeeApp = mytable1.Rows(RowNo).Item(5).ToString
                    FeeApp1 = mytable1.Rows(RowNo).Item(6).ToString
                    FeeApp2 = mytable1.Rows(RowNo).Item(7).ToString
                    FeeApp3 = mytable1.Rows(RowNo).Item(8).ToString
                    FeeApp4 = mytable1.Rows(RowNo).Item(9).ToString
                    FeeApp5 = mytable1.Rows(RowNo).Item(10).ToString
                    ' FeeApp6 is PaidOct at select position 11. This branch still reads only the
                    ' first exam instalment.
                    FeeApp6 = mytable1.Rows(RowNo).Item(11).ToString


                    If FeeApp = "N" Then
                        MonthName = "Apr"
                        Tution1 = Val(Tution2)
                        Bus1 = Val(Bus)
                        Fine = Val(Fine1)
                        ComputerFee = Val(ComputerAmt)
                        ElecMedSport = Val(ElecMedSport1)
                        Library = Val(Library1)
                        If FeeDue = "N" Then
                            Annual = Annual3
                        End If
                    End If
                    If FeeApp1 = "N" Then
                        If MonthName = "" Then
                            MonthName = "May"
                        End If
                        Tution1 = Val(Tution1) + Val(Tution2)
                        Bus1 = Val(Bus1) + Val(Bus)
                        Fine = Val(Fine) + Val(Fine1)
                        ComputerFee = Val(ComputerFee) + Val(ComputerAmt)
                        Library = Val(Library) + Val(Library1)
                    End If

                    If FeeApp2 = "N" Then
                        If MonthName = "" Then
                            MonthName = "Jun"
                        End If
                        Tution1 = Val(Tution1) + Val(Tution2)
                        Bus1 = Val(Bus1) + Val(Bus)
                        Fine = Val(Fine) + Val(Fine1)
                        ComputerFee = Val(ComputerFee) + Val(ComputerAmt)
                        Library = Val(Library) + Val(Library1)
                    End If

                    If FeeApp3 = "N" Then
                        If MonthName = "" Then
                            MonthName = "Jul"
                        End If
                        Tution1 = Val(Tution1) + Val(Tution2)
                        Bus1 = Val(Bus1) + Val(Bus)
                        Fine = Val(Fine) + Val(Fine1)
                        ComputerFee = Val(ComputerFee) + Val(ComputerAmt)
                        Library = Val(Library) + Val(Library1)
                    End If

                    If FeeApp4 = "N" Then
                        If MonthName = "" Then
                            MonthName = "Aug"
                        End If
                        Tution1 = Val(Tution1) + Val(Tution2)
                        Bus1 = Val(Bus1) + Val(Bus)
                        Fine = Val(Fine) + Val(Fine1)
                        ComputerFee = Val(ComputerFee) + Val(ComputerAmt)
                        Library = Val(Library) + Val(Library1)
                    End If
                    ' In October, September is a past month, so an unpaid September adds a late
                    ' charge.
                    If FeeApp5 = "N" Then
                        If MonthName = "" Then
                            MonthName = "Sep"
                        End If
                        Tution1 = Val(Tution1) + Val(Tution2)
                        Bus1 = Val(Bus1) + Val(Bus)
                        Fine = Val(Fine) + Val(Fine1)
                        ComputerFee = Val(ComputerFee) + Val(ComputerAmt)
                        Library = Val(Library) + Val(Library1)
                    End If
                    If FeeApp6 = "N" Then
                        ' Example: in October with only October unpaid, Tution1 is 1300 and
                        ' Library stays 0. MonthName stays "", because only the blocks for earlier
                        ' months write it.
                        MonthName1 = "Oct"
                        Tution1 = Val(Tution1) + Val(Tution2)
                        Bus1 = Val(Bus1) + Val(Bus)
                        Fine = Val(Fine) + Val(Fine1)
                        ComputerFee = Val(ComputerFee) + Val(ComputerAmt)
                        ComputerFine = Val(ComputerFine) + Val(ElecMedSport2)
                    End If
                    If Traning1 = "N" Then
                        Exam = Exam5
                    End If
                    If FeeDue = "N" Then
                        Annual = Annual3
                    End If
                    If PrevStatus = "N" Then
                        ' The same two lookups as in the other branches. The first one throws when
                        ' no tblFeeStatus row matches, even though the first query already found
                        ' one.
                        mytable = getSQLResult("select Prev from tblFeeStatus where AdmNo='" & Id.Replace("'", "''") & "'", False)
                        Dim PrevBal As String = mytable.Rows(0).Item(0).ToString

                        mytable = getSQLResult("select Previous from tblFeeBook where AdmNo='" & Id.Replace("'", "''") & "'", False)
                        Dim Prev As Double = 0
                        For M As Integer = 0 To mytable.Rows.Count - 1
                            Prev = Prev + Val(mytable.Rows(M).Item("Previous").ToString)
                        Next

                        Previous = Val(PrevBal) - Val(Prev)
                    End If

                ElseIf CurrMonth = "Nov" Then
                    ' From November on, PaidEx2 is read as well.
                    FeeDue = mytable1.Rows(RowNo).Item(17).ToString
                    PrevStatus = mytable1.Rows(RowNo).Item(4).ToString
                    Traning1 = mytable1.Rows(RowNo).Item(18).ToString
                    ' ComputerFine1 holds the PaidEx2 flag from select position 19, and PaidEx2 is
                    ' read only from November on.
                    ComputerFine1 = mytable1.Rows(RowNo).Item(19).ToString
                    FeeApp = mytable1.Rows(RowNo).Item(5).ToString
                    FeeApp1 = mytable1.Rows(RowNo).Item(6).ToString
                    FeeApp2 = mytable1.Rows(RowNo).Item(7).ToString
                    FeeApp3 = mytable1.Rows(RowNo).Item(8).ToString
                    FeeApp4 = mytable1.Rows(RowNo).Item(9).ToString
                    FeeApp5 = mytable1.Rows(RowNo).Item(10).ToString
                    FeeApp6 = mytable1.Rows(RowNo).Item(11).ToString
                    ' FeeApp7 is PaidNov at select position 12, the current-month flag in this
                    ' branch.
                    FeeApp7 = mytable1.Rows(RowNo).Item(12).ToString


                    If FeeApp = "N" Then
                        MonthName = "Apr"
                        Tution1 = Val(Tution2)
                        Bus1 = Val(Bus)
                        Fine = Val(Fine1)
                        ComputerFee = Val(ComputerAmt)
                        ElecMedSport = Val(ElecMedSport1)
                        Library = Val(Library1)
                        If FeeDue = "N" Then
                            Annual = Annual3
                        End If
                    End If
                    If FeeApp1 = "N" Then
                        If MonthName = "" Then
                            MonthName = "May"
                        End If
                        Tution1 = Val(Tution1) + Val(Tution2)
                        Bus1 = Val(Bus1) + Val(Bus)
                        Fine = Val(Fine) + Val(Fine1)
                        ComputerFee = Val(ComputerFee) + Val(ComputerAmt)
                        Library = Val(Library) + Val(Library1)
                    End If

                    If FeeApp2 = "N" Then
                        If MonthName = "" Then
                            MonthName = "Jun"
                        End If
                        Tution1 = Val(Tution1) + Val(Tution2)
                        Bus1 = Val(Bus1) + Val(Bus)
                        Fine = Val(Fine) + Val(Fine1)
                        ComputerFee = Val(ComputerFee) + Val(ComputerAmt)
                        Library = Val(Library) + Val(Library1)
                    End If

                    If FeeApp3 = "N" Then
                        If MonthName = "" Then
                            MonthName = "Jul"
                        End If
                        Tution1 = Val(Tution1) + Val(Tution2)
                        Bus1 = Val(Bus1) + Val(Bus)
                        Fine = Val(Fine) + Val(Fine1)
                        ComputerFee = Val(ComputerFee) + Val(ComputerAmt)
                        Library = Val(Library) + Val(Library1)
                    End If

                    If FeeApp4 = "N" Then
                        If MonthName = "" Then
                            MonthName = "Aug"
                        End If
                        Tution1 = Val(Tution1) + Val(Tution2)
                        Bus1 = Val(Bus1) + Val(Bus)
                        Fine = Val(Fine) + Val(Fine1)
                        ComputerFee = Val(ComputerFee) + Val(ComputerAmt)
                        Library = Val(Library) + Val(Library1)
                    End If
                    If FeeApp5 = "N" Then
                        If MonthName = "" Then
                            MonthName = "Sep"
                        End If
                        Tution1 = Val(Tution1) + Val(Tution2)
                        Bus1 = Val(Bus1) + Val(Bus)
                        Fine = Val(Fine) + Val(Fine1)
                        ComputerFee = Val(ComputerFee) + Val(ComputerAmt)
                        Library = Val(Library) + Val(Library1)
                    End If
                    ' October is a past month in November, so an unpaid October adds a late charge
                    ' here as well as the monthly amounts.
                    If FeeApp6 = "N" Then
                        If MonthName = "" Then
                            MonthName = "Oct"
                        End If
                        Tution1 = Val(Tution1) + Val(Tution2)
                        Bus1 = Val(Bus1) + Val(Bus)
                        Fine = Val(Fine) + Val(Fine1)
                        ComputerFee = Val(ComputerFee) + Val(ComputerAmt)
                        ComputerFine = Val(ComputerFine) + Val(ElecMedSport2)
                        Library = Val(Library) + Val(Library1)
                    End If
                    If FeeApp7 = "N" Then
                        ' November's block adds the monthly amounts only. Example with October and
                        ' November unpaid, tuition 1300 and a late charge of 50: Tution1 2600 and
                        ' Library 50.
                        MonthName1 = "Nov"
                        Tution1 = Val(Tution1) + Val(Tution2)
                        Bus1 = Val(Bus1) + Val(Bus)
                        Fine = Val(Fine) + Val(Fine1)
                        ComputerFee = Val(ComputerFee) + Val(ComputerAmt)
                    End If

                    If Traning1 = "N" Then
                        ' The first instalment sets Exam before the second adds to it. Moving the
                        ' PaidEx2 test above this one would let this assignment wipe out the
                        ' second instalment.
                        Exam = Exam5
                    End If
                    ' The second instalment, read from November on, adds one more Exam amount on
                    ' top of the first. Example: Exam 300 with PaidEx1 and PaidEx2 both "N" gives
                    ' 600.
                    If ComputerFine1 = "N" Then
                        Exam = Val(Exam) + Val(Exam5)
                    End If
                    If FeeDue = "N" Then
                        Annual = Annual3
                    End If
                    If PrevStatus = "N" Then
                        ' The balance lookups come after the Exam and Annual tests. Their order
                        ' among these steps does not change the total, because each step writes a
                        ' different component.
                        mytable = getSQLResult("select Prev from tblFeeStatus where AdmNo='" & Id.Replace("'", "''") & "'", False)
                        Dim PrevBal As String = mytable.Rows(0).Item(0).ToString

                        mytable = getSQLResult("select Previous from tblFeeBook where AdmNo='" & Id.Replace("'", "''") & "'", False)
                        Dim Prev As Double = 0
                        For M As Integer = 0 To mytable.Rows.Count - 1
                            Prev = Prev + Val(mytable.Rows(M).Item("Previous").ToString)
                        Next

                        Previous = Val(PrevBal) - Val(Prev)
                    End If
                ElseIf CurrMonth = "Dec" Then

                    ' December reads the flags up to column 13, PaidDec.
                    FeeDue = mytable1.Rows(RowNo).Item(17).ToString
                    PrevStatus = mytable1.Rows(RowNo).Item(4).ToString
                    Traning1 = mytable1.Rows(RowNo).Item(18).ToString
                    ' In December the exam flags read are PaidEx1 and PaidEx2, at select positions
                    ' 18 and 19.
                    ComputerFine1 = mytable1.Rows(RowNo).Item(19).ToString
                    FeeApp = mytable1.Rows(RowNo).Item(5).ToString
                    FeeApp1 = mytable1.Rows(RowNo).Item(6).ToString
                    FeeApp2 = mytable1.Rows(RowNo).Item(7).ToString
                    FeeApp3 = mytable1.Rows(RowNo).Item(8).ToString
                    FeeApp4 = mytable1.Rows(RowNo).Item(9).ToString
                    FeeApp5 = mytable1.Rows(RowNo).Item(10).ToString
                    FeeApp6 = mytable1.Rows(RowNo).Item(11).ToString
                    FeeApp7 = mytable1.Rows(RowNo).Item(12).ToString
                    ' FeeApp8 is PaidDec at select position 13, the current-month flag in this
                    ' branch.
                    FeeApp8 = mytable1.Rows(RowNo).Item(13).ToString

                    FeeDue = mytable1.Rows(RowNo).Item(17).ToString
                    PrevStatus = mytable1.Rows(RowNo).Item(4).ToString
                    Traning1 = mytable1.Rows(RowNo).Item(18).ToString
                    FeeApp = mytable1.Rows(RowNo).Item(5).ToString
                    FeeApp1 = mytable1.Rows(RowNo).Item(6).ToString
                    FeeApp2 = mytable1.Rows(RowNo).Item(7).ToString
                    FeeApp3 = mytable1.Rows(RowNo).Item(8).ToString
                    FeeApp4 = mytable1.Rows(RowNo).Item(9).ToString
                    FeeApp5 = mytable1.Rows(RowNo).Item(10).ToString
                    FeeApp6 = mytable1.Rows(RowNo).Item(11).ToString
                    FeeApp7 = mytable1.Rows(RowNo).Item(12).ToString


                    If FeeApp = "N" Then
                        MonthName = "Apr"
                        Tution1 = Val(Tution2)
                        Bus1 = Val(Bus)
                        Fine = Val(Fine1)
                        ComputerFee = Val(ComputerAmt)
                        ElecMedSport = Val(ElecMedSport1)
                        Library = Val(Library1)
                        If FeeDue = "N" Then
                            Annual = Annual3
                        End If
                    End If
                    If FeeApp1 = "N" Then
                        If MonthName = "" Then
                            MonthName = "May"
                        End If
                        Tution1 = Val(Tution1) + Val(Tution2)
                        Bus1 = Val(Bus1) + Val(Bus)
                        Fine = Val(Fine) + Val(Fine1)
                        ComputerFee = Val(ComputerFee) + Val(ComputerAmt)
                        Library = Val(Library) + Val(Library1)
                    End If

                    If FeeApp2 = "N" Then
                        If MonthName = "" Then
                            MonthName = "Jun"
                        End If
                        Tution1 = Val(Tution1) + Val(Tution2)
                        Bus1 = Val(Bus1) + Val(Bus)
                        Fine = Val(Fine) + Val(Fine1)
                        ComputerFee = Val(ComputerFee) + Val(ComputerAmt)
                        Library = Val(Library) + Val(Library1)
                    End If

                    If FeeApp3 = "N" Then
                        If MonthName = "" Then
                            MonthName = "Jul"
                        End If
                        Tution1 = Val(Tution1) + Val(Tution2)
                        Bus1 = Val(Bus1) + Val(Bus)
                        Fine = Val(Fine) + Val(Fine1)
                        ComputerFee = Val(ComputerFee) + Val(ComputerAmt)
                        Library = Val(Library) + Val(Library1)
                    End If

                    If FeeApp4 = "N" Then
                        If MonthName = "" Then
                            MonthName = "Aug"
                        End If
                        Tution1 = Val(Tution1) + Val(Tution2)
                        Bus1 = Val(Bus1) + Val(Bus)
                        Fine = Val(Fine) + Val(Fine1)
                        ComputerFee = Val(ComputerFee) + Val(ComputerAmt)
                        Library = Val(Library) + Val(Library1)
                    End If
                    If FeeApp5 = "N" Then
                        If MonthName = "" Then
                            MonthName = "Sep"
                        End If
                        Tution1 = Val(Tution1) + Val(Tution2)
                        Bus1 = Val(Bus1) + Val(Bus)
                        Fine = Val(Fine) + Val(Fine1)
                        ComputerFee = Val(ComputerFee) + Val(ComputerAmt)
                        Library = Val(Library) + Val(Library1)
                    End If
                    If FeeApp6 = "N" Then
                        If MonthName = "" Then
                            MonthName = "Oct"
                        End If
                        Tution1 = Val(Tution1) + Val(Tution2)
                        Bus1 = Val(Bus1) + Val(Bus)
                        Fine = Val(Fine) + Val(Fine1)
                        ComputerFee = Val(ComputerFee) + Val(ComputerAmt)
                        ComputerFine = Val(ComputerFine) + Val(ElecMedSport2)
                        Library = Val(Library) + Val(Library1)
                    End If
                    ' November is before December, so an unpaid November adds a late charge in
                    ' this branch.
                    If FeeApp7 = "N" Then
                        If MonthName = "" Then
                            MonthName = "Nov"
                        End If
                        Tution1 = Val(Tution1) + Val(Tution2)
                        Bus1 = Val(Bus1) + Val(Bus)
                        Fine = Val(Fine) + Val(Fine1)
                        ComputerFee = Val(ComputerFee) + Val(ComputerAmt)
                        Library = Val(Library) + Val(Library1)
                    End If
                    If FeeApp8 = "N" Then
                        ' December is the current month. Its block adds tuition, bus, fine and
                        ' computer fee once, and no late charge.
                        MonthName1 = "Dec"
                        Tution1 = Val(Tution1) + Val(Tution2)
                        Bus1 = Val(Bus1) + Val(Bus)
                        Fine = Val(Fine) + Val(Fine1)
                        ComputerFee = Val(ComputerFee) + Val(ComputerAmt)
                    End If

                    If Traning1 = "N" Then
                        Exam = Exam5
                    End If
                    If ComputerFine1 = "N" Then
                        ' Example for December with PaidEx1 paid and PaidEx2 unpaid, Exam 300:
                        ' Exam is still "0.00" when the second test runs, so it becomes 0 + 300 =
                        ' 300.
                        Exam = Val(Exam) + Val(Exam5)
                    End If
                    If FeeDue = "N" Then
                        Annual = Annual3
                    End If
                    If PrevStatus = "N" Then
                        ' The carried-over balance here is the same as in the November branch for
                        ' the same data, because neither lookup depends on the month.
                        mytable = getSQLResult("select Prev from tblFeeStatus where AdmNo='" & Id.Replace("'", "''") & "'", False)
                        Dim PrevBal As String = mytable.Rows(0).Item(0).ToString

                        mytable = getSQLResult("select Previous from tblFeeBook where AdmNo='" & Id.Replace("'", "''") & "'", False)
                        Dim Prev As Double = 0
                        For M As Integer = 0 To mytable.Rows.Count - 1
                            Prev = Prev + Val(mytable.Rows(M).Item("Previous").ToString)
                        Next

                        Previous = Val(PrevBal) - Val(Prev)
                    End If

                ElseIf CurrMonth = "Jan" Then

                    ' January: the months April to December carry the late charge and January does
                    ' not.
                    FeeDue = mytable1.Rows(RowNo).Item(17).ToString
                    PrevStatus = mytable1.Rows(RowNo).Item(4).ToString
                    Traning1 = mytable1.Rows(RowNo).Item(18).ToString
                    ComputerFine1 = mytable1.Rows(RowNo).Item(19).ToString
                    FeeApp = mytable1.Rows(RowNo).Item(5).ToString
                    FeeApp1 = mytable1.Rows(RowNo).Item(6).ToString
                    FeeApp2 = mytable1.Rows(RowNo).Item(7).ToString
                    FeeApp3 = mytable1.Rows(RowNo).Item(8).ToString
                    FeeApp4 = mytable1.Rows(RowNo).Item(9).ToString
                    FeeApp5 = mytable1.Rows(RowNo).Item(10).ToString
                    FeeApp6 = mytable1.Rows(RowNo).Item(11).ToString
                    FeeApp7 = mytable1.Rows(RowNo).Item(12).ToString
                    FeeApp8 = mytable1.Rows(RowNo).Item(13).ToString
                    ' FeeApp9 is PaidJan at select position 14, the current-month flag in this
                    ' branch.
                    FeeApp9 = mytable1.Rows(RowNo).Item(14).ToString

                    ' Example for January with every month from April unpaid, tuition 1300 and a
                    ' late charge of 50: Tution1 ends at 13000 for ten months and Library at 450
                    ' for nine.
                    If FeeApp = "N" Then
                        MonthName = "Apr"
                        Tution1 = Val(Tution2)
                        Bus1 = Val(Bus)
                        Fine = Val(Fine1)
                        ComputerFee = Val(ComputerAmt)
                        ElecMedSport = Val(ElecMedSport1)
                        Library = Val(Library1)
                        If FeeDue = "N" Then
                            Annual = Annual3
                        End If
                    End If
                    If FeeApp1 = "N" Then
                        If MonthName = "" Then
                            MonthName = "May"
                        End If
                        Tution1 = Val(Tution1) + Val(Tution2)
                        Bus1 = Val(Bus1) + Val(Bus)
                        Fine = Val(Fine) + Val(Fine1)
                        ComputerFee = Val(ComputerFee) + Val(ComputerAmt)
                        Library = Val(Library) + Val(Library1)
                    End If

                    If FeeApp2 = "N" Then
                        If MonthName = "" Then
                            MonthName = "Jun"
                        End If
                        Tution1 = Val(Tution1) + Val(Tution2)
                        Bus1 = Val(Bus1) + Val(Bus)
                        Fine = Val(Fine) + Val(Fine1)
                        ComputerFee = Val(ComputerFee) + Val(ComputerAmt)
                        Library = Val(Library) + Val(Library1)
                    End If

                    If FeeApp3 = "N" Then
                        If MonthName = "" Then
                            MonthName = "Jul"
                        End If
                        Tution1 = Val(Tution1) + Val(Tution2)
                        Bus1 = Val(Bus1) + Val(Bus)
                        Fine = Val(Fine) + Val(Fine1)
                        ComputerFee = Val(ComputerFee) + Val(ComputerAmt)
                        Library = Val(Library) + Val(Library1)
                    End If

                    If FeeApp4 = "N" Then
                        If MonthName = "" Then
                            MonthName = "Aug"
                        End If
                        Tution1 = Val(Tution1) + Val(Tution2)
                        Bus1 = Val(Bus1) + Val(Bus)
                        Fine = Val(Fine) + Val(Fine1)
                        ComputerFee = Val(ComputerFee) + Val(ComputerAmt)
                        Library = Val(Library) + Val(Library1)
                    End If
                    If FeeApp5 = "N" Then
                        If MonthName = "" Then
                            MonthName = "Sep"
                        End If
                        Tution1 = Val(Tution1) + Val(Tution2)
                        Bus1 = Val(Bus1) + Val(Bus)
                        Fine = Val(Fine) + Val(Fine1)
                        ComputerFee = Val(ComputerFee) + Val(ComputerAmt)
                        Library = Val(Library) + Val(Library1)
                    End If
                    If FeeApp6 = "N" Then
                        If MonthName = "" Then
                            MonthName = "Oct"
                        End If
                        Tution1 = Val(Tution1) + Val(Tution2)
                        Bus1 = Val(Bus1) + Val(Bus)
                        Fine = Val(Fine) + Val(Fine1)
                        ComputerFee = Val(ComputerFee) + Val(ComputerAmt)
                        ComputerFine = Val(ComputerFine) + Val(ElecMedSport2)
                        Library = Val(Library) + Val(Library1)
                    End If
                    If FeeApp7 = "N" Then
                        If MonthName = "" Then
                            MonthName = "Nov"
                        End If
                        Tution1 = Val(Tution1) + Val(Tution2)
                        Bus1 = Val(Bus1) + Val(Bus)
                        Fine = Val(Fine) + Val(Fine1)
                        ComputerFee = Val(ComputerFee) + Val(ComputerAmt)
                        Library = Val(Library) + Val(Library1)
                    End If
                    ' December comes before January in the April–March year, so an unpaid December
                    ' adds a late charge here.
                    If FeeApp8 = "N" Then
                        If MonthName = "" Then
                            MonthName = "Dec"
                        End If
                        Tution1 = Val(Tution1) + Val(Tution2)
                        Bus1 = Val(Bus1) + Val(Bus)
                        Fine = Val(Fine) + Val(Fine1)
                        ComputerFee = Val(ComputerFee) + Val(ComputerAmt)
                        Library = Val(Library) + Val(Library1)
                    End If

                    If FeeApp9 = "N" Then
                        ' January is the current month, so its block leaves Library unchanged.
                        MonthName1 = "Jan"
                        Tution1 = Val(Tution1) + Val(Tution2)
                        Bus1 = Val(Bus1) + Val(Bus)
                        Fine = Val(Fine) + Val(Fine1)
                        ComputerFee = Val(ComputerFee) + Val(ComputerAmt)
                    End If
                    If Traning1 = "N" Then
                        Exam = Exam5
                    End If
                    If ComputerFine1 = "N" Then
                        ' PaidEx2 counts from November through March, so from January on the
                        ' second instalment is still owed until its flag is changed.
                        Exam = Val(Exam) + Val(Exam5)
                    End If
                    If FeeDue = "N" Then
                        Annual = Annual3
                    End If
                    If PrevStatus = "N" Then
                        ' This branch uses the same lookup pair as every other. Prev minus the sum
                        ' of booked Previous amounts is stored as text in Previous.
                        mytable = getSQLResult("select Prev from tblFeeStatus where AdmNo='" & Id.Replace("'", "''") & "'", False)
                        Dim PrevBal As String = mytable.Rows(0).Item(0).ToString

                        mytable = getSQLResult("select Previous from tblFeeBook where AdmNo='" & Id.Replace("'", "''") & "'", False)
                        Dim Prev As Double = 0
                        For M As Integer = 0 To mytable.Rows.Count - 1
                            Prev = Prev + Val(mytable.Rows(M).Item("Previous").ToString)
                        Next

                        Previous = Val(PrevBal) - Val(Prev)
                    End If
                ElseIf CurrMonth = "Feb" Then

                    ' February: the months April to January carry the late charge and February
                    ' does not.
                    FeeDue = mytable1.Rows(RowNo).Item(17).ToString
                    PrevStatus = mytable1.Rows(RowNo).Item(4).ToString
                    Traning1 = mytable1.Rows(RowNo).Item(18).ToString
                    ComputerFine1 = mytable1.Rows(RowNo).Item(19).ToString
                    FeeApp = mytable1.Rows(RowNo).Item(5).ToString
                    FeeApp1 = mytable1.Rows(RowNo).Item(6).ToString
                    FeeApp2 = mytable1.Rows(RowNo).Item(7).ToString
                    FeeApp3 = mytable1.Rows(RowNo).Item(8).ToString
                    FeeApp4 = mytable1.Rows(RowNo).Item(9).ToString
                    FeeApp5 = mytable1.Rows(RowNo).Item(10).ToString
                    FeeApp6 = mytable1.Rows(RowNo).Item(11).ToString
                    FeeApp7 = mytable1.Rows(RowNo).Item(12).ToString
                    FeeApp8 = mytable1.Rows(RowNo).Item(13).ToString
                    FeeApp9 = mytable1.Rows(RowNo).Item(14).ToString
                    ' FeeApp10 is PaidFeb at select position 15, the current-month flag in this
                    ' branch.
                    FeeApp10 = mytable1.Rows(RowNo).Item(15).ToString


                    ' Example for February with only April and February unpaid, tuition 1300, a
                    ' late charge of 50 and ElecMedSport 750: Tution1 2600, Library 50 and
                    ' ElecMedSport 750.
                    If FeeApp = "N" Then
                        MonthName = "Apr"
                        Tution1 = Val(Tution2)
                        Bus1 = Val(Bus)
                        Fine = Val(Fine1)
                        ComputerFee = Val(ComputerAmt)
                        ElecMedSport = Val(ElecMedSport1)
                        Library = Val(Library1)
                        If FeeDue = "N" Then
                            Annual = Annual3
                        End If
                    End If
                    If FeeApp1 = "N" Then
                        If MonthName = "" Then
                            MonthName = "May"
                        End If
                        Tution1 = Val(Tution1) + Val(Tution2)
                        Bus1 = Val(Bus1) + Val(Bus)
                        Fine = Val(Fine) + Val(Fine1)
                        ComputerFee = Val(ComputerFee) + Val(ComputerAmt)
                        Library = Val(Library) + Val(Library1)
                    End If

                    If FeeApp2 = "N" Then
                        If MonthName = "" Then
                            MonthName = "Jun"
                        End If
                        Tution1 = Val(Tution1) + Val(Tution2)
                        Bus1 = Val(Bus1) + Val(Bus)
                        Fine = Val(Fine) + Val(Fine1)
                        ComputerFee = Val(ComputerFee) + Val(ComputerAmt)
                        Library = Val(Library) + Val(Library1)
                    End If

                    If FeeApp3 = "N" Then
                        If MonthName = "" Then
                            MonthName = "Jul"
                        End If
                        Tution1 = Val(Tution1) + Val(Tution2)
                        Bus1 = Val(Bus1) + Val(Bus)
                        Fine = Val(Fine) + Val(Fine1)
                        ComputerFee = Val(ComputerFee) + Val(ComputerAmt)
                        Library = Val(Library) + Val(Library1)
                    End If

                    If FeeApp4 = "N" Then
                        If MonthName = "" Then
                            MonthName = "Aug"
                        End If
                        Tution1 = Val(Tution1) + Val(Tution2)
                        Bus1 = Val(Bus1) + Val(Bus)
                        Fine = Val(Fine) + Val(Fine1)
                        ComputerFee = Val(ComputerFee) + Val(ComputerAmt)
                        Library = Val(Library) + Val(Library1)
                    End If
                    If FeeApp5 = "N" Then
                        If MonthName = "" Then
                            MonthName = "Sep"
                        End If
                        Tution1 = Val(Tution1) + Val(Tution2)
                        Bus1 = Val(Bus1) + Val(Bus)
                        Fine = Val(Fine) + Val(Fine1)
                        ComputerFee = Val(ComputerFee) + Val(ComputerAmt)
                        Library = Val(Library) + Val(Library1)
                    End If
                    If FeeApp6 = "N" Then
                        If MonthName = "" Then
                            MonthName = "Oct"
                        End If
                        Tution1 = Val(Tution1) + Val(Tution2)
                        Bus1 = Val(Bus1) + Val(Bus)
                        Fine = Val(Fine) + Val(Fine1)
                        ComputerFee = Val(ComputerFee) + Val(ComputerAmt)
                        ComputerFine = Val(ComputerFine) + Val(ElecMedSport2)
                        Library = Val(Library) + Val(Library1)
                    End If
                    If FeeApp7 = "N" Then
                        If MonthName = "" Then
                            MonthName = "Nov"
                        End If
                        Tution1 = Val(Tution1) + Val(Tution2)
                        Bus1 = Val(Bus1) + Val(Bus)
                        Fine = Val(Fine) + Val(Fine1)
                        ComputerFee = Val(ComputerFee) + Val(ComputerAmt)
                        Library = Val(Library) + Val(Library1)
                    End If
                    If FeeApp8 = "N" Then
                        If MonthName = "" Then
                            MonthName = "Dec"
                        End If
                        Tution1 = Val(Tution1) + Val(Tution2)
                        Bus1 = Val(Bus1) + Val(Bus)
                        Fine = Val(Fine) + Val(Fine1)
                        ComputerFee = Val(ComputerFee) + Val(ComputerAmt)
                        Library = Val(Library) + Val(Library1)
                    End If
                    ' January is a past month in February, so this block adds a late charge for an
                    ' unpaid January.
                    If FeeApp9 = "N" Then
                        If MonthName = "" Then
                            MonthName = "Jan"
                        End If
                        Tution1 = Val(Tution1) + Val(Tution2)
                        Bus1 = Val(Bus1) + Val(Bus)
                        Fine = Val(Fine) + Val(Fine1)
                        ComputerFee = Val(ComputerFee) + Val(ComputerAmt)
                        Library = Val(Library) + Val(Library1)
                    End If
                    If FeeApp10 = "N" Then
                        ' February is the current month. Its block adds the monthly amounts and no
                        ' late charge.
                        MonthName1 = "Feb"
                        Tution1 = Val(Tution1) + Val(Tution2)
                        Bus1 = Val(Bus1) + Val(Bus)
                        Fine = Val(Fine) + Val(Fine1)
                        ComputerFee = Val(ComputerFee) + Val(ComputerAmt)
                    End If
                    If Traning1 = "N" Then
                        Exam = Exam5
                    End If
                    If ComputerFine1 = "N" Then
                        ' Example for February with both exam flags "N" and Exam 300: the first
                        ' test sets Exam to "300" and this one raises it to 600.
                        Exam = Val(Exam) + Val(Exam5)
                    End If
                    If FeeDue = "N" Then
                        Annual = Annual3
                    End If
                    If PrevStatus = "N" Then
                        ' PaidPrev is tested once per call, in whichever branch runs, so the
                        ' carried-over balance enters the total at most once.
                        mytable = getSQLResult("select Prev from tblFeeStatus where AdmNo='" & Id.Replace("'", "''") & "'", False)
                        Dim PrevBal As String = mytable.Rows(0).Item(0).ToString

                        mytable = getSQLResult("select Previous from tblFeeBook where AdmNo='" & Id.Replace("'", "''") & "'", False)
                        Dim Prev As Double = 0
                        For M As Integer = 0 To mytable.Rows.Count - 1
                            Prev = Prev + Val(mytable.Rows(M).Item("Previous").ToString)
                        Next

                        Previous = Val(PrevBal) - Val(Prev)
                    End If
                ElseIf CurrMonth = "Mar" Then
                    ' March reads every month flag and all three exam instalments.
                    FeeDue = mytable1.Rows(RowNo).Item(17).ToString
                    PrevStatus = mytable1.Rows(RowNo).Item(4).ToString
                    Traning1 = mytable1.Rows(RowNo).Item(18).ToString
                    ComputerFine1 = mytable1.Rows(RowNo).Item(19).ToString
                    ' ComputerFine2 holds the PaidEx3 flag from select position 20. It is read
                    ' only in the March branch.
                    ComputerFine2 = mytable1.Rows(RowNo).Item(20).ToString

                    FeeApp = mytable1.Rows(RowNo).Item(5).ToString
                    FeeApp1 = mytable1.Rows(RowNo).Item(6).ToString
                    FeeApp2 = mytable1.Rows(RowNo).Item(7).ToString
                    FeeApp3 = mytable1.Rows(RowNo).Item(8).ToString
                    FeeApp4 = mytable1.Rows(RowNo).Item(9).ToString
                    FeeApp5 = mytable1.Rows(RowNo).Item(10).ToString
                    FeeApp6 = mytable1.Rows(RowNo).Item(11).ToString
                    FeeApp7 = mytable1.Rows(RowNo).Item(12).ToString
                    FeeApp8 = mytable1.Rows(RowNo).Item(13).ToString
                    FeeApp9 = mytable1.Rows(RowNo).Item(14).ToString
                    FeeApp10 = mytable1.Rows(RowNo).Item(15).ToString
                    ' FeeApp11 is PaidMar at select position 16. March is the only branch that
                    ' reads all twelve month flags.
                    FeeApp11 = mytable1.Rows(RowNo).Item(16).ToString


                    ' Example for March with all twelve months unpaid, tuition 1300 and a late
                    ' charge of 50: Tution1 ends at 15600 and Library at 550, for April to
                    ' February.
                    If FeeApp = "N" Then
                        MonthName = "Apr"
                        Tution1 = Val(Tution2)
                        Bus1 = Val(Bus)
                        Fine = Val(Fine1)
                        ComputerFee = Val(ComputerAmt)
                        ElecMedSport = Val(ElecMedSport1)
                        Library = Val(Library1)
                        If FeeDue = "N" Then
                            Annual = Annual3
                        End If
                    End If
                    If FeeApp1 = "N" Then
                        If MonthName = "" Then
                            MonthName = "May"
                        End If
                        Tution1 = Val(Tution1) + Val(Tution2)
                        Bus1 = Val(Bus1) + Val(Bus)
                        Fine = Val(Fine) + Val(Fine1)
                        ComputerFee = Val(ComputerFee) + Val(ComputerAmt)
                        Library = Val(Library) + Val(Library1)
                    End If

                    If FeeApp2 = "N" Then
                        If MonthName = "" Then
                            MonthName = "Jun"
                        End If
                        Tution1 = Val(Tution1) + Val(Tution2)
                        Bus1 = Val(Bus1) + Val(Bus)
                        Fine = Val(Fine) + Val(Fine1)
                        ComputerFee = Val(ComputerFee) + Val(ComputerAmt)
                        Library = Val(Library) + Val(Library1)
                    End If

                    If FeeApp3 = "N" Then
                        If MonthName = "" Then
                            MonthName = "Jul"
                        End If
                        Tution1 = Val(Tution1) + Val(Tution2)
                        Bus1 = Val(Bus1) + Val(Bus)
                        Fine = Val(Fine) + Val(Fine1)
                        ComputerFee = Val(ComputerFee) + Val(ComputerAmt)
                        Library = Val(Library) + Val(Library1)
                    End If

                    If FeeApp4 = "N" Then
                        If MonthName = "" Then
                            MonthName = "Aug"
                        End If
                        Tution1 = Val(Tution1) + Val(Tution2)
                        Bus1 = Val(Bus1) + Val(Bus)
                        Fine = Val(Fine) + Val(Fine1)
                        ComputerFee = Val(ComputerFee) + Val(ComputerAmt)
                        Library = Val(Library) + Val(Library1)
                    End If
                    If FeeApp5 = "N" Then
                        If MonthName = "" Then
                            MonthName = "Sep"
                        End If
                        Tution1 = Val(Tution1) + Val(Tution2)
                        Bus1 = Val(Bus1) + Val(Bus)
                        Fine = Val(Fine) + Val(Fine1)
                        ComputerFee = Val(ComputerFee) + Val(ComputerAmt)
                        Library = Val(Library) + Val(Library1)
                    End If
                    If FeeApp6 = "N" Then
                        If MonthName = "" Then
                            MonthName = "Oct"
                        End If
                        Tution1 = Val(Tution1) + Val(Tution2)
                        Bus1 = Val(Bus1) + Val(Bus)
                        Fine = Val(Fine) + Val(Fine1)
                        ComputerFee = Val(ComputerFee) + Val(ComputerAmt)
                        ComputerFine = Val(ComputerFine) + Val(ElecMedSport2)
                        Library = Val(Library) + Val(Library1)
                    End If
                    If FeeApp7 = "N" Then
                        If MonthName = "" Then
                            MonthName = "Nov"
                        End If
                        Tution1 = Val(Tution1) + Val(Tution2)
                        Bus1 = Val(Bus1) + Val(Bus)
                        Fine = Val(Fine) + Val(Fine1)
                        ComputerFee = Val(ComputerFee) + Val(ComputerAmt)
                        Library = Val(Library) + Val(Library1)
                    End If
                    If FeeApp8 = "N" Then
                        If MonthName = "" Then
                            MonthName = "Dec"
                        End If
                        Tution1 = Val(Tution1) + Val(Tution2)
                        Bus1 = Val(Bus1) + Val(Bus)
                        Fine = Val(Fine) + Val(Fine1)
                        ComputerFee = Val(ComputerFee) + Val(ComputerAmt)
                        Library = Val(Library) + Val(Library1)
                    End If
                    If FeeApp9 = "N" Then
                        If MonthName = "" Then
                            MonthName = "Jan"
                        End If
                        Tution1 = Val(Tution1) + Val(Tution2)
                        Bus1 = Val(Bus1) + Val(Bus)
                        Fine = Val(Fine) + Val(Fine1)
                        ComputerFee = Val(ComputerFee) + Val(ComputerAmt)
                        Library = Val(Library) + Val(Library1)
                    End If
                    ' February is a past month in March, so an unpaid February adds a late charge.
                    If FeeApp10 = "N" Then
                        If MonthName = "" Then
                            MonthName = "Feb"
                        End If
                        Tution1 = Val(Tution1) + Val(Tution2)
                        Bus1 = Val(Bus1) + Val(Bus)
                        Fine = Val(Fine) + Val(Fine1)
                        ComputerFee = Val(ComputerFee) + Val(ComputerAmt)
                        Library = Val(Library) + Val(Library1)
                    End If
                    If FeeApp11 = "N" Then
                        ' March is the last month of the school year and the current month here.
                        ' Its block adds the monthly amounts without a late charge.
                        MonthName1 = "Mar"
                        Tution1 = Val(Tution1) + Val(Tution2)
                        Bus1 = Val(Bus1) + Val(Bus)
                        Fine = Val(Fine) + Val(Fine1)
                        ComputerFee = Val(ComputerFee) + Val(ComputerAmt)
                    End If

                    If Traning1 = "N" Then
                        Exam = Exam5
                    End If
                    If ComputerFine1 = "N" Then
                        Exam = Val(Exam) + Val(Exam5)
                    End If
                    ' The third instalment is read only in March. Three unpaid instalments at 300
                    ' give 900.
                    If ComputerFine2 = "N" Then
                        Exam = Val(Exam) + Val(Exam5)
                    End If
                    If FeeDue = "N" Then
                        Annual = Annual3
                    End If

                    If PrevStatus = "N" Then
                        ' The March balance uses the same lookups as every other month, so the
                        ' carried-over amount does not grow or shrink with the month.
                        mytable = getSQLResult("select Prev from tblFeeStatus where AdmNo='" & Id.Replace("'", "''") & "'", False)
                        Dim PrevBal As String = mytable.Rows(0).Item(0).ToString

                        mytable = getSQLResult("select Previous from tblFeeBook where AdmNo='" & Id.Replace("'", "''") & "'", False)
                        Dim Prev As Double = 0
                        For M As Integer = 0 To mytable.Rows.Count - 1
                            Prev = Prev + Val(mytable.Rows(M).Item("Previous").ToString)
                        Next

                        Previous = Val(PrevBal) - Val(Prev)
                    End If
                End If

                ' An empty string already reads as 0 under Val; these checks give each component
                ' the text "0.00". Library is not among them and enters the sum as it stands.
                If Previous = "" Then
                    ' Previous is either its starting "0.00" or a Double written as text, so this
                    ' test keeps its text form unchanged.
                    Previous = "0.00"
                End If
                If Tution1 = "" Then
                    Tution1 = "0.00"
                End If
                If Bus1 = "" Then
                    Bus1 = "0.00"
                End If
                ' Annual and Exam can hold "" here, because they copy raw tblFeeStructure text.
                ' These two tests give a blank Annual or Exam column the text "0.00" before the
                ' sum.
                If Annual = "" Then
                    Annual = "0.00"
                End If
                If Exam = "" Then
                    Exam = "0.00"
                End If
                If Fine = "" Then
                    Fine = "0.00"
                End If
                If ComputerFee = "" Then
                    ComputerFee = "0.00"
                End If
                If ComputerFine = "" Then
                    ComputerFine = "0.00"
                End If
                If Electric = "" Then
                    Electric = "0.00"
                End If
                If ElecMedSport = "" Then
                    ElecMedSport = "0.00"
                End If
                If Medical = "" Then
                    Medical = "0.00"
                End If
                ' TotalAmt still holds the "0.00" set before the lookups, and the next statement
                ' replaces it with the formatted sum. CDec throws OverflowException if the Double
                ' sum lies outside Decimal's range.
                If TotalAmt = "" Then
                    TotalAmt = "0.00"
                End If

                ' The components are added as Doubles, converted to Decimal and formatted with two
                ' decimals, using the current culture's decimal separator. Example: carried-over
                ' 3000 + tuition 3900 + bus 1500 + annual 2000 + exam 300 + ElecMedSport 750 +
                ' Library 100 = 11550, stored as "11550.00". Electric and Medical stay "0.00" in
                ' this method; those charges reach the total through ElecMedSport.
                TotalAmt = Format(CDec(Val(Previous) + _
                                  Val(Tution1) + _
                                  Val(Bus1) + _
                                  Val(Fine) + _
                                  Val(ComputerFee) + _
                                  Val(ComputerFine) + _
                                  Val(Annual) + _
                                  Val(Exam) + _
                                  Val(Electric) + _
                                  Val(ElecMedSport) + _
                                  Val(Medical) + _
                                  Val(Library)), "0.00")
            End If
        Else
            ' No old, continuing student matched the admission number, so nothing is owed.
            TotalAmt = "0.00"
        End If

    End Sub
End Class
