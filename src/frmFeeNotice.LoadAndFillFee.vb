' Builds a fee summary for a date range by totalling each fee column of tblFeeBook and writing one
' ledger line per fee head into tblLedger. The Load handler prepares the form by filling the class
' list, clearing the payable-amount link and setting all three date pickers to today. FillFee then
' repeats the same select, sum and insert step for sixteen columns in a fixed order, reading its
' range from dtpDate1 and dtpDate2. It shares strQuery1, mytable1, strQuery, Head and PaybleAmount
' with other code and overwrites each of them on every step, so after a call they hold only the
' values for the last head, LateFine.
Partial Public Class frmFeeNotice
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs when the form is first loaded. The date pickers are set here before any query reads
    ''' them, so a summary built without changing them covers only today.
    ''' </summary>
    Private Sub frmFeeNotice_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Class names are listed in Idd order rather than alphabetically, and the empty last
        ' argument is passed to FillCombo unchanged.
        FillCombo(Me.cboClass, conSoft, "select Namee from tblClass  order by Idd", "Namee", "")
        Me.LnkPaybleAmount.Text = ""

        Me.dtpDate1.Value = Today
        Me.dtpDate2.Value = Today
        Me.dtpDated.Value = Today

        ' Leaves the balance button focused instead of the first control in tab order.
        Me.cmdBalance.Focus()

    End Sub

    ''' <summary>
    ''' Appends sixteen rows to tblLedger, one per fee head, and each row holds the sum of one
    ''' column over all tblFeeBook rows dated from dtpDate1 to dtpDate2 inclusive. Calling it twice
    ''' for the same range gives two entries per head.
    ''' </summary>
    Private Sub FillFee()

        Dim i, TotalSum As Decimal

        ' The picker Text is placed between # delimiters as a date literal, so the database must
        ' be able to parse it in the format the picker displays. Both ends of the range are
        ' inclusive.
        strQuery1 = "select AdmForm from tblFeeBook where  Dated >=  #" & _
       Me.dtpDate1.Text & "#   and Dated <=#  " & _
       Me.dtpDate2.Text & " # "
        mytable1 = getSQLResult(strQuery1, False)


        TotalSum = 0
        ' When no row falls in the range, the loop body never runs and the head is still inserted
        ' with 0.
        For i = 0 To mytable1.Rows.Count - 1

            ' Each cell goes through ToString before CDec, so every row in the range must hold a
            ' value that converts to Decimal. A null cell becomes an empty string, CDec raises an
            ' error on it, and the remaining heads are not written. Example: AdmForm values 50, 50
            ' and 100 give a TotalSum of 200.
            TotalSum = TotalSum + CDec(mytable1.Rows.Item(i).Item("AdmForm").ToString)

        Next
        PaybleAmount = TotalSum
        Head = "Admission Form"
        ' The total is joined into the SQL as quoted text, converted with the current culture, so
        ' the example above inserts ('Admission Form','200').
        strQuery = "Insert into tblLedger(AccountName, PaybleAmount) values('" & _
        Head & "','" & PaybleAmount & "')"
        getSQLResult(strQuery, False)

        strQuery1 = "select AdmFee from tblFeeBook where  Dated >=  #" & _
       Me.dtpDate1.Text & "#   and Dated <=#  " & _
       Me.dtpDate2.Text & " # "
        mytable1 = getSQLResult(strQuery1, False)


        ' TotalSum must be reset before each head, or the admission-form total would carry over
        ' into the admission-fee row.
        TotalSum = 0
        For i = 0 To mytable1.Rows.Count - 1

            TotalSum = TotalSum + CDec(mytable1.Rows.Item(i).Item("AdmFee").ToString)

        Next
        PaybleAmount = TotalSum
        Head = "Admission Fee"
        strQuery = "Insert into tblLedger(AccountName, PaybleAmount) values('" & _
        Head & "','" & PaybleAmount & "')"
        getSQLResult(strQuery, False)


        ' Uses the same pattern as the heads above, with only the column and the label changed.
        ' The ledger AccountName is the label in Head, not the column name, so Annual is stored as
        ' "Annual Charge".
        strQuery1 = "select Annual from tblFeeBook where  Dated >=  #" & _
        Me.dtpDate1.Text & "#   and Dated <=#  " & _
        Me.dtpDate2.Text & " # "
        mytable1 = getSQLResult(strQuery1, False)


        TotalSum = 0
        For i = 0 To mytable1.Rows.Count - 1

            TotalSum = TotalSum + CDec(mytable1.Rows.Item(i).Item("Annual").ToString)

        Next
        PaybleAmount = TotalSum
        Head = "Annual Charge"
        strQuery = "Insert into tblLedger(AccountName, PaybleAmount) values('" & _
        Head & "','" & PaybleAmount & "')"
        getSQLResult(strQuery, False)


        strQuery1 = "select Tution from tblFeeBook where  Dated >=  #" & _
        Me.dtpDate1.Text & "#   and Dated <=#  " & _
        Me.dtpDate2.Text & " # "
        mytable1 = getSQLResult(strQuery1, False)


        TotalSum = 0
        For i = 0 To mytable1.Rows.Count - 1

            TotalSum = TotalSum + CDec(mytable1.Rows.Item(i).Item("Tution").ToString)


        Next
        PaybleAmount = TotalSum
        Head = "Tution Fee"
        strQuery = "Insert into tblLedger(AccountName, PaybleAmount) values('" & _
        Head & "','" & PaybleAmount & "')"
        getSQLResult(strQuery, False)


        strQuery1 = "select Pupil from tblFeeBook where  Dated >=  #" & _
        Me.dtpDate1.Text & "#   and Dated <=#  " & _
        Me.dtpDate2.Text & " # "
        mytable1 = getSQLResult(strQuery1, False)


        TotalSum = 0
        For i = 0 To mytable1.Rows.Count - 1

            TotalSum = TotalSum + CDec(mytable1.Rows.Item(i).Item("Pupil").ToString)


        Next
        PaybleAmount = TotalSum
        Head = "Pupil Fund"
        strQuery = "Insert into tblLedger(AccountName, PaybleAmount) values('" & _
        Head & "','" & PaybleAmount & "')"
        getSQLResult(strQuery, False)


        ' Here the PoorBoys column is recorded under the label "Poor Boys Fund".
        strQuery1 = "select PoorBoys from tblFeeBook where  Dated >=  #" & _
        Me.dtpDate1.Text & "#   and Dated <=#  " & _
        Me.dtpDate2.Text & " # "
        mytable1 = getSQLResult(strQuery1, False)


        TotalSum = 0
        For i = 0 To mytable1.Rows.Count - 1

            TotalSum = TotalSum + CDec(mytable1.Rows.Item(i).Item("PoorBoys").ToString)


        Next
        PaybleAmount = TotalSum
        Head = "Poor Boys Fund"
        strQuery = "Insert into tblLedger(AccountName, PaybleAmount) values('" & _
        Head & "','" & PaybleAmount & "')"
        getSQLResult(strQuery, False)


        strQuery1 = "select BookStationary from tblFeeBook where  Dated >=  #" & _
        Me.dtpDate1.Text & "#   and Dated <=#  " & _
        Me.dtpDate2.Text & " # "
        mytable1 = getSQLResult(strQuery1, False)


        TotalSum = 0
        For i = 0 To mytable1.Rows.Count - 1

            TotalSum = TotalSum + CDec(mytable1.Rows.Item(i).Item("BookStationary").ToString)


        Next
        PaybleAmount = TotalSum
        Head = "Book Stationary"
        strQuery = "Insert into tblLedger(AccountName, PaybleAmount) values('" & _
        Head & "','" & PaybleAmount & "')"
        getSQLResult(strQuery, False)



        strQuery1 = "select Bus from tblFeeBook where  Dated >=  #" & _
        Me.dtpDate1.Text & "#   and Dated <=#  " & _
        Me.dtpDate2.Text & " # "
        mytable1 = getSQLResult(strQuery1, False)


        TotalSum = 0
        For i = 0 To mytable1.Rows.Count - 1

            TotalSum = TotalSum + CDec(mytable1.Rows.Item(i).Item("Bus").ToString)


        Next
        PaybleAmount = TotalSum
        Head = "Bus Fee"
        strQuery = "Insert into tblLedger(AccountName, PaybleAmount) values('" & _
        Head & "','" & PaybleAmount & "')"
        getSQLResult(strQuery, False)


        strQuery1 = "select Donation from tblFeeBook where  Dated >=  #" & _
       Me.dtpDate1.Text & "#   and Dated <=#  " & _
       Me.dtpDate2.Text & " # "
        mytable1 = getSQLResult(strQuery1, False)


        TotalSum = 0
        For i = 0 To mytable1.Rows.Count - 1

            TotalSum = TotalSum + CDec(mytable1.Rows.Item(i).Item("Donation").ToString)


        Next
        PaybleAmount = TotalSum
        Head = "Donation"
        strQuery = "Insert into tblLedger(AccountName, PaybleAmount) values('" & _
        Head & "','" & PaybleAmount & "')"
        getSQLResult(strQuery, False)


        strQuery1 = "select Health from tblFeeBook where  Dated >=  #" & _
       Me.dtpDate1.Text & "#   and Dated <=#  " & _
       Me.dtpDate2.Text & " # "
        mytable1 = getSQLResult(strQuery1, False)


        TotalSum = 0
        For i = 0 To mytable1.Rows.Count - 1

            TotalSum = TotalSum + CDec(mytable1.Rows.Item(i).Item("Health").ToString)


        Next
        PaybleAmount = TotalSum
        Head = "Health Fund"
        strQuery = "Insert into tblLedger(AccountName, PaybleAmount) values('" & _
        Head & "','" & PaybleAmount & "')"
        getSQLResult(strQuery, False)

        strQuery1 = "select Exam from tblFeeBook where  Dated >=  #" & _
        Me.dtpDate1.Text & "#   and Dated <=#  " & _
        Me.dtpDate2.Text & " # "
        mytable1 = getSQLResult(strQuery1, False)


        TotalSum = 0
        For i = 0 To mytable1.Rows.Count - 1

            TotalSum = TotalSum + CDec(mytable1.Rows.Item(i).Item("Exam").ToString)


        Next
        PaybleAmount = TotalSum
        Head = "Examination Fee"
        strQuery = "Insert into tblLedger(AccountName, PaybleAmount) values('" & _
        Head & "','" & PaybleAmount & "')"
        getSQLResult(strQuery, False)

        ' The column named Function is selected by its bare name, and its ledger label is the same
        ' word.
        strQuery1 = "select Function from tblFeeBook where  Dated >=  #" & _
        Me.dtpDate1.Text & "#   and Dated <=#  " & _
        Me.dtpDate2.Text & " # "
        mytable1 = getSQLResult(strQuery1, False)


        TotalSum = 0
        For i = 0 To mytable1.Rows.Count - 1

            TotalSum = TotalSum + CDec(mytable1.Rows.Item(i).Item("Function").ToString)


        Next
        PaybleAmount = TotalSum
        Head = "Function"
        strQuery = "Insert into tblLedger(AccountName, PaybleAmount) values('" & _
        Head & "','" & PaybleAmount & "')"
        getSQLResult(strQuery, False)

        strQuery1 = "select Library from tblFeeBook where  Dated >=  #" & _
        Me.dtpDate1.Text & "#   and Dated <=#  " & _
        Me.dtpDate2.Text & " # "
        mytable1 = getSQLResult(strQuery1, False)


        TotalSum = 0
        For i = 0 To mytable1.Rows.Count - 1

            TotalSum = TotalSum + CDec(mytable1.Rows.Item(i).Item("Library").ToString)


        Next
        PaybleAmount = TotalSum
        Head = "Library"
        strQuery = "Insert into tblLedger(AccountName, PaybleAmount) values('" & _
        Head & "','" & PaybleAmount & "')"
        getSQLResult(strQuery, False)

        strQuery1 = "select Misc from tblFeeBook where  Dated >=  #" & _
        Me.dtpDate1.Text & "#   and Dated <=#  " & _
        Me.dtpDate2.Text & " # "
        mytable1 = getSQLResult(strQuery1, False)


        TotalSum = 0
        For i = 0 To mytable1.Rows.Count - 1

            TotalSum = TotalSum + CDec(mytable1.Rows.Item(i).Item("Misc").ToString)

        Next
        PaybleAmount = TotalSum
        Head = "Miscellaneous"
        strQuery = "Insert into tblLedger(AccountName, PaybleAmount) values('" & _
        Head & "','" & PaybleAmount & "')"
        getSQLResult(strQuery, False)

        strQuery1 = "select Computer from tblFeeBook where  Dated >=  #" & _
        Me.dtpDate1.Text & "#   and Dated <=#  " & _
        Me.dtpDate2.Text & " # "
        mytable1 = getSQLResult(strQuery1, False)


        TotalSum = 0
        For i = 0 To mytable1.Rows.Count - 1

            TotalSum = TotalSum + CDec(mytable1.Rows.Item(i).Item("Computer").ToString)


        Next
        PaybleAmount = TotalSum
        Head = "Computer Charge"
        strQuery = "Insert into tblLedger(AccountName, PaybleAmount) values('" & _
        Head & "','" & PaybleAmount & "')"
        getSQLResult(strQuery, False)

        ' LateFine is the last head. Each insert is sent on its own, so an error in an earlier
        ' step leaves the ledger with only the heads already written.
        strQuery1 = "select LateFine from tblFeeBook where  Dated >=  #" & _
        Me.dtpDate1.Text & "#   and Dated <=#  " & _
        Me.dtpDate2.Text & " # "
        mytable1 = getSQLResult(strQuery1, False)


        TotalSum = 0
        For i = 0 To mytable1.Rows.Count - 1

            TotalSum = TotalSum + CDec(mytable1.Rows.Item(i).Item("LateFine").ToString)


        Next
        PaybleAmount = TotalSum
        Head = "LateFine"
        ' The stored AccountName is "LateFine", the same as the column name, unlike most other
        ' heads, which get a spaced label.
        strQuery = "Insert into tblLedger(AccountName, PaybleAmount) values('" & _
        Head & "','" & PaybleAmount & "')"
        getSQLResult(strQuery, False)
    End Sub


End Class
