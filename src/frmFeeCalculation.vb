' Rebuilds each student's fee schedule in tblFeeStatus from the per-class amounts in
' tblFeeStructure. cmdSure runs fillfee, which walks tblAdm ordered by class and roll number. It
' fetches a class's annual, tuition and exam amounts through loadFee only when the class changes,
' then writes them into the student's row as twelve monthly tuition columns and three exam
' columns. Students without a row get a new one keyed by the next E-prefixed Id from AutoCode;
' existing rows are overwritten. Amounts pass between these methods through the Annual, Tution,
' Exam, var and Class2 fields.
Imports System.Data
Imports System.Data.OleDb
Imports System.Math
Imports VB = Microsoft.VisualBasic

Public Class frmFeeCalculation

    Dim strQuery As String
    Dim strQuery1 As String
    Dim strQuery2 As String
    Dim rowcounter As Integer
    Dim mytable As DataTable
    Dim mytable1 As DataTable
    Dim mytable2 As DataTable
    Dim mytable3 As DataTable
    Dim mytable4 As DataTable
    Dim mytable5 As DataTable
    Dim var As String
    Dim dbSqlCommand As OleDbCommand
    Dim CurrentQty As Integer
    Dim B As String
    Dim C As String
    Dim BatchId As String
    Dim OpQty As String
    Dim NoOfItems As Integer
    Dim ProdId As String
    Dim Id As String
    Dim Class1 As String
    Dim Roll As String
    Dim Fee As String
    Dim Division As String
    ''' <summary>
    ''' Holds the class whose fee amounts are currently loaded; it is not reset between runs.
    ''' </summary>
    Dim Class2 As String
    ''' <summary>
    ''' Filled by loadFee and read by fillfee; these are empty strings when the class has no fee
    ''' structure row.
    ''' </summary>
    Dim Annual As String
    Dim Tution As String
    Dim Exam As String
    Dim i As Integer
    Dim j As Integer

    Dim x As Integer
    Dim y As Integer

    Private Sub frmFeeCalculation_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblMsg.Text = ""
    End Sub
    Private Sub fillfee()
        Try
            Division = ""
            strQuery = "Select Id,Candidate,Class,RollNo from tblAdm  order by Class,RollNo "
            mytable5 = getSQLResult(strQuery, False)
            For i = 0 To mytable5.Rows.Count - 1
                Id = mytable5.Rows(i).Item(0).ToString
                Name = mytable5.Rows(i).Item(1).ToString
                Class1 = mytable5.Rows(i).Item(2).ToString
                Roll = mytable5.Rows(i).Item(3).ToString

                ' Because rows come sorted by class, each class's structure is read once per block
                ' of students.
                If Class1 <> Class2 Then
                    Class2 = Class1
                    loadFee("Select * from tblFeeStructure where Class='" & Replace(Class2, "'", "''") & "'")
                End If
                ' A student counts as existing when any tblFeeStatus row carries their admission
                ' number.
                If isidexist("select count(AdmNo) from tblFeeStatus where  AdmNo = '" & Replace(Id, "'", "''") & "' ") = False Then
                    ' The return value is not used; the insert reads the Id from the var field
                    ' that AutoCode sets.
                    AutoCode()
                    ' The same tuition amount goes to all twelve months, April to March, and the
                    ' exam amount goes to Ex1 to Ex3; all amounts are written as quoted text.
                    strQuery = "Insert into tblFeeStatus(Id,AdmNo,Name,Class,Roll,Annual,Apr1,May1,Jun1,Jul1,Aug1,Sep1,Oct1,Nov1,Dec1,Jan1,Feb1,Mar1,Ex1,Ex2,Ex3) values('" & var & "','" & Replace(Id, "'", "''") & "','" & Replace(Name, "'", "''") & "','" & Replace(Class1, "'", "''") & "','" & Replace(Roll, "'", "''") & "','" & Annual & "','" & Tution & "','" & Tution & "','" & Tution & "','" & Tution & "','" & Tution & "','" & Tution & "','" & Tution & "','" & Tution & "','" & Tution & "','" & Tution & "','" & Tution & "','" & Tution & "','" & Exam & "','" & Exam & "','" & Exam & "')"
                Else
                    strQuery = "Update tblFeeStatus set Annual='" & Annual & "',Apr1='" & Tution & "',May1='" & Tution & "',Jun1='" & Tution & "',Jul1='" & Tution & "',Aug1='" & Tution & "',Sep1='" & Tution & "',Oct1='" & Tution & "',Nov1='" & Tution & "',Dec1='" & Tution & "',Jan1='" & Tution & "',Feb1='" & Tution & "',Mar1='" & Tution & "',Ex1='" & Exam & "',Ex2='" & Exam & "',Ex3='" & Exam & "'  where AdmNo='" & Replace(Id, "'", "''") & "'"

                End If
                getSQLResult(strQuery, False)
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub loadFee(ByVal strsql As String)
        Try
            Dim DbDataAdapter As OleDbDataAdapter
            Dim daSet As New DataSet
            Dim dRow As DataRow
            ' Cleared first so that a class without a structure row writes blank amounts rather
            ' than the previous class's.
            Annual = ""
            Tution = ""
            Exam = ""
            daSet.Clear()
            DbDataAdapter = New OleDbDataAdapter(strsql, conSoft)
            DbDataAdapter.Fill(daSet, "tblFeeStructure")
            ' Only the first matching row is used.
            If daSet.Tables("tblFeeStructure").Rows.Count > 0 Then
                dRow = daSet.Tables("tblFeeStructure").Rows(0)
                Annual = dRow("Annual").ToString
                Tution = dRow("Tution").ToString
                Exam = dRow("Exam").ToString
                DbDataAdapter.Dispose()
                daSet.Dispose()
            End If
        Catch
            MsgBox(Err.Description)
        End Try
    End Sub

    Private Function AutoCode() As String
        Dim DbDataAdapter As OleDbDataAdapter
        Dim daSet As New DataSet
        Dim DbCommand As OleDbCommand
        Dim strItem As String
        strQuery = "Select max(Id) from tblFeeStatus "
        DbCommand = New OleDbCommand(strQuery, conSoft)
        DbDataAdapter = New OleDbDataAdapter(DbCommand)
        DbDataAdapter.Fill(daSet)
        ' ExecuteScalar runs the query again and needs conSoft open; a null max means the table is
        ' empty.
        strItem = IIf(IsDBNull(DbCommand.ExecuteScalar), "", DbCommand.ExecuteScalar)
        If strItem = "" Then
            ' The first Id is E0000001.
            var = "E0000001"
        Else
            var = strItem
            ' Strips the prefix and adds one: E0000041 gives 0000041, then 42, padded back to
            ' 0000042 and prefixed to E0000042. The digits after the prefix must be numeric.
            Dim id1 As String = Mid$(var, 2, var.Length)
            var = id1 + 1
            id1 = VB.Format(CInt(var), "0000000")
            var = "E" & id1
        End If
        DbDataAdapter.Dispose()
        daSet.Dispose()
        DbCommand.Dispose()
        Return var
    End Function


    Private Sub cmdSure_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSure.Click
        ' The label is set before and after the run; the final text appears even if fillfee
        ' reported an error, since fillfee catches its own exceptions.
        lblMsg.Text = "Please wail..." 'To see processing
        fillfee()
        lblMsg.Text = "Calculation successfully Complete."
    End Sub
    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
        Me.Dispose()
    End Sub

End Class
