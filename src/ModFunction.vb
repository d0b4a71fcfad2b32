' Holds application-wide state and helpers shared by the forms: connection, command and adapter
' objects, permission and settings strings, and routines that run queries, fill combo boxes, size
' grid columns, show standard messages and spell an amount in words. Queries go through the
' connections conSoft and conSoftStart. getSQLResult and getSQLResultStart open their connection
' when it is closed and reuse the single shared command sqlCmd, so each call replaces the text of
' the one before and overwrites dbDataTable and dbSqlAdapter. Amount spelling passes values
' through module fields: set PayAmount, call NumToWordNew, then read Inwords.
Option Explicit On
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports JRO

Module ModFunction
    ''' <summary>
    ''' Shared by getSQLResult and getSQLResultStart; each call resets its text and connection
    ''' before use.
    ''' </summary>
    Public sqlCmd As New OleDbCommand
    ''' <summary>
    ''' Holds the button chosen in the last exit prompt shown by MsgExitWindow.
    ''' </summary>
    Public Answer As DialogResult
    ''' <summary>
    ''' Read once when the module is first used; it is the folder of the running executable.
    ''' </summary>
    Public appath As String = Application.StartupPath

    Public formname As String
    Public UserId As String
    Public dbname As String
    Public Password As String

    Public YearFirst As String
    Public Scroll2 As String
    Public YearLast As String
    Public LastBackup As Date
    Public LstBackup As String
    Public Minute As Integer
    Public CompanyName1 As String
    Public CompanyNature As String
    Public UserCategory As String

    Public DetailsFrom As String
    Public DetailsFromCashBook As String
    Public DetailsFromSales As String
    Public DetailsFromPurchase As String
    Public DetailsFromCN As String
    Public DetailsFromDN As String
    Public DetailsFromProduct As String
    Public DetailsFromAccount As String

    Public NegativeSales As String
    Public GoInLoss As String
    Public LastRateAutoAccept As String
    Public VaccantInv As String

    Public kount As Integer
    Public Kount1 As Integer
    Public sqlBuilder As SqlClient.SqlCommandBuilder
    Public cmd As OleDb.OleDbCommandBuilder
    Public SalesVat As String
    Public SalesVatFood As String
    Public PurVat As String
    Public PurVatFood As String

    Public dbConString As String
    Public DataBaseType As DbType
    ''' <summary>
    ''' Points to the table from the most recent getSQLResult or getSQLResultStart call and is
    ''' replaced by the next one.
    ''' </summary>
    Public dbDataTable As DataTable
    Public userloggedin As String
    Public CompName As String

    Public provider As String
    Public datasource As String
    Public Website As String
    Public inicatalog As String
    Public datasrctype As String
    Public curryear As String
    Public currmonth As String
    Public currday As String
    Public username As String

    Public actionResult As String
    Public dbSqlConnection As SqlConnection
    Public dbSqlCommand As OleDbCommand
    Public dbSqlAdapter As OleDbDataAdapter
    Public dbSqlTrans As OleDbTransaction
    Public coffeeshoptrans As OleDbTransaction
    Public dbSqlBuilder As OleDbCommandBuilder
    Public coffeeshopda As OleDbDataAdapter

    Public coffeeshop As New OleDbConnection
    Public Sales As String
    Public SalesUpdate As String
    Public SalesDelete As String
    Public SalesPrint As String
    Public Purchase As String
    Public PurchaseUpdate As String
    Public PurchaseDelete As String
    Public CreditNote As String
    Public CreditNoteUpdate As String
    Public CreditNoteDelete As String
    Public DebitNote As String
    Public Stock As String
    Public SalesRegister As String
    Public DebitNoteUpdate As String
    Public DebitNoteDelete As String
    Public Product As String
    Public ProductUpdate As String
    Public ProductDelete As String
    Public Account As String
    Public AccountUpdate As String
    Public AccountDelete As String
    Public Jurnal As String
    Public JurnalUpdate As String
    Public JurnalDelete As String
    Public Cashbook As String
    Public CashbookUpdate As String
    Public CashbookDelete As String
    Public CashbookPrint As String
    Public User As String
    Public UserUpdate As String
    Public UserDelete As String
    Public UserAllow As String
    Public MfgName As String
    Public MfgNameUpdate As String
    Public MfgNameDelete As String
    Public Category As String
    Public CategoryUpdate As String
    Public CategoryDelete As String
    Public BreakageExp As String
    Public BreakageExpUpdate As String
    Public BreakageExpDelete As String
    Public strQuery As String
    Public strQuery1 As String
    Public strQuery2 As String
    Public strQuery3 As String
    Public strQuery4 As String
    Public strQuery5 As String

    Public mytable As DataTable

    Public Firm As String
    Public Parameter As String
    Public CloseYear As String

    Public flagInsert As Boolean = False
    Public MdiShow As Boolean = False
    Public Verson As String = "Soft : : Ver 10.1 "
    ' Settings and shared values of the school, library and staff screens.
    Public PayAmount, Inwords As String
    Public SMSUsername, SMSPassword, SenderID As String
    Public LateFine, IssueStudent, IssueOther As String
    Public LateFineDays, LateFineDaysOther As Integer
    Public AdmBus, AdmCat, AdmRebate, code As String
    Public Flagcombo As Boolean

    ''' <summary>
    ''' Spells PayAmount in whole rupees into Inwords, in capitals: 1250 gives
    ''' "ONE THOUSAND TWO HUNDRED AND FIFTY", 250000 gives "TWO LAKH FIFTY THOUSAND".
    ''' </summary>
    Public Sub NumToWordNew()
        ' Val reads only the leading numeric part of PayAmount, and the assignment to Long rounds
        ' any fraction, so "1250.75" becomes 1251. Text with no leading number becomes 0.
        Dim N As Long = Val(PayAmount)
        ' A negative amount gives an empty Inwords, because NumberWords writes nothing for values
        ' below one.
        Inwords = If(N = 0, "ZERO", NumberWords(N))
    End Sub

    ''' <summary>
    ''' Splits N into crore, lakh and thousand groups by integer division and spells each group
    ''' count with a recursive call. It then adds the hundreds and the last two digits. "AND" goes
    ''' before the last two digits only when some words came before them, so 105 gives "ONE HUNDRED
    ''' AND FIVE" and 45 gives "FORTY FIVE".
    ''' </summary>
    Private Function NumberWords(ByVal N As Long) As String
        Dim Units() As String = {"", "ONE", "TWO", "THREE", "FOUR", "FIVE", "SIX", "SEVEN", "EIGHT", "NINE", "TEN", "ELEVEN", "TWELVE", "THIRTEEN", "FOURTEEN", "FIFTEEN", "SIXTEEN", "SEVENTEEN", "EIGHTEEN", "NINETEEN"}
        Dim Tens() As String = {"", "", "TWENTY", "THIRTY", "FORTY", "FIFTY", "SIXTY", "SEVENTY", "EIGHTY", "NINETY"}
        Dim Words As String = ""
        If N >= 10000000 Then Words = NumberWords(N \ 10000000) & " CRORE " : N = N Mod 10000000
        If N >= 100000 Then Words &= NumberWords(N \ 100000) & " LAKH " : N = N Mod 100000
        If N >= 1000 Then Words &= NumberWords(N \ 1000) & " THOUSAND " : N = N Mod 1000
        If N >= 100 Then Words &= Units(N \ 100) & " HUNDRED " : N = N Mod 100
        If N > 0 Then
            If Words <> "" Then Words &= "AND "
            ' Below twenty a single word from Units is used. Otherwise the tens and units words
            ' are joined. For round tens such as 30, the empty units word leaves a trailing space
            ' that Trim removes.
            Words &= If(N < 20, Units(N), Tens(N \ 10) & " " & Units(N Mod 10))
        End If
        Return Trim(Words)
    End Function

    ''' <summary>
    ''' Returns nothing itself; callers read Answer afterwards to see whether Yes was chosen.
    ''' </summary>
    Public Function MsgExitWindow()

        Answer = MessageBox.Show("Do you want to Exit ?", "Soft", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

    End Function

    Public Function MsgPermision()

        MsgBox("Sorry! You have not right for use this function.", MsgBoxStyle.Critical)
    End Function


    Public Sub FillCombo(ByRef Combo As ComboBox, ByVal Cnn As OleDb.OleDbConnection, ByVal SQL As String, ByVal DisplayMember As String, Optional ByVal ValueMember As String = "")


        ' Because of On Error Resume Next, a failing query leaves Dt empty, so the combo is still
        ' cleared and bound to an empty table, and no error reaches the caller.
        On Error Resume Next
        Dim da As OleDb.OleDbDataAdapter
        Dim Dt As DataTable

        ' The adapter reads through conSoft. When that connection is closed, Fill opens it for the
        ' read and closes it again.
        da = New OleDb.OleDbDataAdapter(SQL, conSoft)
        Dt = New DataTable
        da.Fill(Dt)

        With Combo
            .Items.Clear()
            .DisplayMember = DisplayMember
            .DataSource = Dt
            If ValueMember <> "" Then
                .ValueMember = ValueMember
            End If
        End With


    End Sub
    ''' <summary>
    ''' Works like FillCombo but reads through conSoftStart.
    ''' </summary>
    Public Sub FillCombo2(ByRef Combo As ComboBox, ByVal Cnn As OleDb.OleDbConnection, ByVal SQL As String, ByVal DisplayMember As String, Optional ByVal ValueMember As String = "")


        On Error Resume Next
        Dim da As OleDb.OleDbDataAdapter
        Dim Dt As DataTable

        da = New OleDb.OleDbDataAdapter(SQL, conSoftStart)
        Dt = New DataTable
        da.Fill(Dt)

        With Combo
            .Items.Clear()
            .DisplayMember = DisplayMember
            .DataSource = Dt
            If ValueMember <> "" Then
                .ValueMember = ValueMember
            End If
        End With


    End Sub
    ''' <summary>
    ''' On any error the message is shown in a box and the function ends without a return value, so
    ''' the caller receives Nothing.
    ''' </summary>
    Public Function getSQLResult(ByVal cmdSqlText As String, Optional ByVal initFlag As Boolean = False) As DataTable

        Try

            ' The connection is left open after the query, so later calls find it open and skip
            ' this step.
            If conSoft.State = ConnectionState.Closed Then
                conSoft.Open()

            End If


            dbDataTable = Nothing
            dbSqlAdapter = New OleDbDataAdapter()
            dbDataTable = New DataTable()

            sqlCmd.CommandType = CommandType.Text
            sqlCmd.CommandText = cmdSqlText
            dbSqlAdapter.SelectCommand = sqlCmd
            dbSqlAdapter.SelectCommand.Connection = conSoft
            dbSqlAdapter.Fill(dbDataTable)
            Return dbDataTable

        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Function
    ''' <summary>
    ''' Rows of a query whose "?" markers take the values in order.
    ''' </summary>
    Public Function GetParamResult(ByVal sql As String, ByVal ParamArray values() As Object) As DataTable
        ' OLE DB matches parameters by position, not by name, so values must be given in the order
        ' their "?" markers appear. With no values the query runs as written. Fill opens conSoft
        ' for the read if it is closed.
        Dim da As New OleDbDataAdapter(sql, conSoft)
        For Each value As Object In values
            da.SelectCommand.Parameters.AddWithValue("?", value)
        Next
        GetParamResult = New DataTable
        da.Fill(GetParamResult)
        da.Dispose()
    End Function
    ''' <summary>
    ''' Works like getSQLResult but runs against conSoftStart, which it opens and leaves open in the
    ''' same way.
    ''' </summary>
    Public Function getSQLResultStart(ByVal cmdSqlText As String, Optional ByVal initFlag As Boolean = False) As DataTable

        Try

            If conSoftStart.State = ConnectionState.Closed Then
                conSoftStart.Open()

            End If


            dbDataTable = Nothing
            dbSqlAdapter = New OleDbDataAdapter()
            dbDataTable = New DataTable()

            sqlCmd.CommandType = CommandType.Text
            sqlCmd.CommandText = cmdSqlText
            dbSqlAdapter.SelectCommand = sqlCmd
            dbSqlAdapter.SelectCommand.Connection = conSoftStart
            dbSqlAdapter.Fill(dbDataTable)
            Return dbDataTable

        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Function
    ''' <summary>
    ''' The query must return one value in its first cell that converts to an integer, such as a
    ''' count. Any value above zero gives True, so a count of 3 returns True and 0 returns False.
    ''' </summary>
    Public Function isidexist(ByVal strquery As String) As Boolean
        If conSoft.State = ConnectionState.Closed Then conSoft.Open()
        Dim myCommand As OleDbCommand = New OleDbCommand(strquery, conSoft)
        Dim id As String
        id = CStr(myCommand.ExecuteScalar())
        myCommand.Dispose()
        If CInt(id) > 0 Then Return True Else Return False
    End Function

    ''' <summary>
    ''' Adds a table style mapped to dt.TableName only when the grid has no style under that name
    ''' and none under TableName. It then sets widths by position, giving GridColWidth(i) to column
    ''' style i. With three columns and widths {80, 120}, the first two columns get 80 and 120. Each
    ''' failing index, whether past the width array or past the style's columns, shows two message
    ''' boxes and the loop goes on.
    ''' </summary>
    Public Sub SetGridColWidth(ByRef dt As DataTable, ByRef dg As DataGrid, ByVal GridColWidth() As Integer, ByVal TableName As String)
        Dim i As Integer
        With dg
            If dg.TableStyles.Contains(dt.TableName) = False Then
                Dim tableStyle As New DataGridTableStyle
                tableStyle.MappingName = dt.TableName.ToString
                If .TableStyles.Contains(TableName) = False Then
                    .TableStyles.Add(tableStyle)
                    ' Widths go to the style just added.
                    With tableStyle.GridColumnStyles
                        For i = 0 To dt.Columns.Count - 1
                            Try
                                .Item(i).Width = GridColWidth(i)
                            Catch ex As Exception
                                MsgBox(ex.Message)
                                MsgBox("Problem while resizing Grid coloumn size", MsgBoxStyle.Information, "Message")
                            End Try
                        Next
                    End With
                End If
                tableStyle.SelectionBackColor = Color.DarkBlue
            End If

            ' These settings apply to the grid on every call, even when no new style was added.
            .RowHeadersVisible = False
            .Refresh()
            .AllowSorting = True
        End With

    End Sub

End Module
