''' <summary>
''' Builds and works a recycle bin for records flagged DeleteMode='Y' across several tables. On
''' load, tblRecycleBin is emptied and refilled by one Recycle method per source table: each reads
''' its flagged rows and passes each one to Submit through the shared fields ID, Name, DateTime1,
''' DeleteFrom and TableName. The grid shows the bin. Selecting a row makes Load copy that bin row's
''' Id and TableName into the same fields. The Restore and Delete buttons branch on TableName:
''' Restore sets DeleteMode back to 'N', Delete removes the rows outright, and both then drop the
''' selected bin row by its RNo and rebuild the grid. User records go through conSoftStart or
''' getSQLResultStart; every other table goes through conSoft or getSQLResult.
''' </summary>
Public Class frmRecycleBin

    ''' <summary>
    ''' Scratch SQL text shared by the Recycle, Restore and Delete methods and by Submit. Each one
    ''' overwrites it before running, so after a call it holds only the last statement built.
    ''' </summary>
    Dim strQuery As String
    Dim strQuery1 As String
    Dim strQuery2 As String
    Dim AcGroupId As String
    ''' <summary>
    ''' Set to the grid's current row index whenever a row is loaded, restored or deleted.
    ''' </summary>
    Dim rowcounter As Integer
    ''' <summary>
    ''' Holds the sales-detail rows (BatchId first) that UpdateDeletedBatchFullSaleofSale walks.
    ''' </summary>
    Dim mytable As DataTable
    Dim mytable1 As DataTable
    ''' <summary>
    ''' Reused by every Recycle method. Each one replaces it with a fresh DataTable before filling,
    ''' so it only ever holds the last table scanned.
    ''' </summary>
    Dim mytable2 As DataTable
    Dim mytable3 As DataTable
    Dim var As String
    ''' <summary>
    ''' Replaced with a new command before each statement, so no parameters or text carry over
    ''' between statements.
    ''' </summary>
    Dim dbSqlCommand As OleDb.OleDbCommand

    ''' <summary>
    ''' These five fields describe the record being acted on. The Recycle methods set all five
    ''' before each Submit. Load later sets only ID and TableName from the chosen bin row, and the
    ''' Restore and Delete methods read those two.
    ''' </summary>
    Dim DeleteFrom As String
    Dim ID As String
    Dim Name As String
    Dim DateTime1 As String
    Dim TableName As String

    Dim CurrBalance As Integer

    ''' <summary>
    ''' Closes the form and then disposes it.
    ''' </summary>
    Private Sub CmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdExit.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' TableName was filled by Load from the selected bin row. If nothing valid is selected it is
    ''' empty, and the Else message is shown. The label text, the clearing of ID and TableName, and
    ''' the grid refresh below run after every branch, the Else branch included.
    ''' </summary>
    Private Sub cmdRestore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRestore.Click
        If TableName = "tblAccountMaster" Then
            RestoreAccount()
        ElseIf TableName = "tblCashBook" Then
            RestoreCashBook()
        ElseIf TableName = "tblCreditNoteMaster" Then
            RestoreCreditNote()
        ElseIf TableName = "tblDebitNoteMaster" Then
            RestoreDebitNote()
        ElseIf TableName = "tblGeneralMaster" Then
            RestoreGeneral()
        ElseIf TableName = "tblLetter" Then
            RestoreLetter()
        ElseIf TableName = "tblProductMaster" Then
            RestoreProduct()
        ElseIf TableName = "tblPurchaseMaster" Then
            RestorePurchase()
        ElseIf TableName = "tblSalesMaster" Then
            RestoreSales()
        ElseIf TableName = "tblUserMaster" Then
            RestoreUser()
        Else
            MsgBox("Some misteques in Restoring.")
        End If
        lblMsg.Text = "Restore Complete"
        ' Clearing both fields means a second click with no new selection falls into the Else
        ' branch instead of restoring a row that is already gone.
        ID = ""
        TableName = ""
        Me.gridView.Focus()
        ' The grid was just rebuilt, so this re-reads the now-current bin row into ID and
        ' TableName. That way the next button press acts on what the grid shows.
        gridView_Click(Me, e)
    End Sub

    ''' <summary>
    ''' Lists the bin sorted by DeleteFrom and then Id. RNo comes back as the first column, aliased
    ''' [No], because every Restore, Delete and GridClick reads gridView.Item(row, 0) as the RNo.
    ''' Keep it first if the column list changes.
    ''' </summary>
    Private Sub Fillgrid()
        Try
            Dim Width() As Integer
            strQuery1 = "Select RNo as [No],DeleteFrom,DateTime1,Id,Name from tblRecycleBin order by Deletefrom,Id"
            ' Declared As Object, so Rows.Count below is resolved at run time against whatever
            ' getSQLResult returns. The New DataTable is immediately replaced by that result.
            Dim DTable As Object = New DataTable
            DTable = getSQLResult(strQuery1, False)

            gridView.DataSource = DTable
            ' Empty, the list takes no focus: Mono's DataGrid fails entering a grid without rows.
            gridView.Enabled = DTable.Rows.Count > 0

            ' One width per selected column, in select order: No 50, DeleteFrom 150, DateTime1
            ' 150, Id 80, Name 150. Adding a column to the query needs a matching entry here.
            Width = {50, 150, 150, 80, 150}
            SetGridColWidth(DTable, gridView, Width, "Jordan")
            gridView.ReadOnly = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Pattern shared by every Recycle method: select the flagged rows, copy columns 0, 1 and 2
    ''' into ID, Name and DateTime1, set the source label and table name, then Submit once per row.
    ''' The fields are read by position, so the select list order matters. An exception stops the
    ''' loop, but rows already submitted stay in the bin.
    ''' </summary>
    Private Sub RecycleAccount()
        Try
            Dim i As Integer
            Dim limit As Integer

            Dim mycommand As OleDb.OleDbCommand
            Dim myadaptor As OleDb.OleDbDataAdapter
            strQuery = "Select AccountNo,AccountName,DateTime1 from tblAccountMaster where DeleteMode='Y' "
            mycommand = New OleDb.OleDbCommand
            mytable2 = Nothing
            myadaptor = New OleDb.OleDbDataAdapter
            mytable2 = New DataTable
            mycommand.CommandType = CommandType.Text
            mycommand.CommandText = strQuery
            myadaptor.SelectCommand = mycommand
            ' The adapter's Fill opens a closed connection and closes it again afterwards, so this
            ' read needs no explicit Open. Submit has to open conSoft itself.
            myadaptor.SelectCommand.Connection = conSoft
            myadaptor.Fill(mytable2)
            limit = mytable2.Rows.Count

            ' With no flagged rows, limit is 0 and the loop runs from 0 to -1, so Submit is never
            ' called.
            For i = 0 To limit - 1
                ID = mytable2.Rows(i)(0).ToString
                Name = mytable2.Rows(i)(1).ToString
                DateTime1 = mytable2.Rows(i)(2).ToString
                DeleteFrom = "ACCOUNT"
                TableName = "tblAccountMaster"
                Submit()
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Cash book entries are keyed by RNo, and AccountName serves as the displayed name.
    ''' RestoreCashBook and DeleteCashBook later match on RNo.
    ''' </summary>
    Private Sub RecycleCashBook()
        Try
            Dim i As Integer
            Dim limit As Integer

            Dim mycommand As OleDb.OleDbCommand
            Dim myadaptor As OleDb.OleDbDataAdapter
            strQuery = "Select RNo,AccountName,DateTime1 from tblCashBook where DeleteMode='Y' "
            mycommand = New OleDb.OleDbCommand
            mytable2 = Nothing
            myadaptor = New OleDb.OleDbDataAdapter
            mytable2 = New DataTable
            mycommand.CommandType = CommandType.Text
            mycommand.CommandText = strQuery
            myadaptor.SelectCommand = mycommand
            myadaptor.SelectCommand.Connection = conSoft
            myadaptor.Fill(mytable2)
            limit = mytable2.Rows.Count

            For i = 0 To limit - 1
                ID = mytable2.Rows(i)(0).ToString
                Name = mytable2.Rows(i)(1).ToString
                DateTime1 = mytable2.Rows(i)(2).ToString
                DeleteFrom = "CASHBOOK"
                TableName = "tblCashBook"
                Submit()
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Credit notes are keyed by InvNo. Only the master table is scanned, because the details are
    ''' restored or deleted alongside it later by the same InvNo.
    ''' </summary>
    Private Sub RecycleCreditNote()
        Try
            Dim i As Integer
            Dim limit As Integer

            Dim mycommand As OleDb.OleDbCommand
            Dim myadaptor As OleDb.OleDbDataAdapter
            strQuery = "Select InvNo,AccountName,DateTime1 from tblCreditNoteMaster where DeleteMode='Y' "
            mycommand = New OleDb.OleDbCommand
            mytable2 = Nothing
            myadaptor = New OleDb.OleDbDataAdapter
            mytable2 = New DataTable
            mycommand.CommandType = CommandType.Text
            mycommand.CommandText = strQuery
            myadaptor.SelectCommand = mycommand
            myadaptor.SelectCommand.Connection = conSoft
            myadaptor.Fill(mytable2)
            limit = mytable2.Rows.Count

            For i = 0 To limit - 1
                ID = mytable2.Rows(i)(0).ToString
                Name = mytable2.Rows(i)(1).ToString
                DateTime1 = mytable2.Rows(i)(2).ToString
                DeleteFrom = "CREDIT NOTE"
                TableName = "tblCreditNoteMaster"
                Submit()
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Debit notes mirror credit notes: keyed by InvNo, with only the master table scanned and the
    ''' details handled later by that number.
    ''' </summary>
    Private Sub RecycleDebitNote()
        Try
            Dim i As Integer
            Dim limit As Integer

            Dim mycommand As OleDb.OleDbCommand
            Dim myadaptor As OleDb.OleDbDataAdapter
            strQuery = "Select InvNo,AccountName,DateTime1 from tblDebitNoteMaster where DeleteMode='Y' "
            mycommand = New OleDb.OleDbCommand
            mytable2 = Nothing
            myadaptor = New OleDb.OleDbDataAdapter
            mytable2 = New DataTable
            mycommand.CommandType = CommandType.Text
            mycommand.CommandText = strQuery
            myadaptor.SelectCommand = mycommand
            myadaptor.SelectCommand.Connection = conSoft
            myadaptor.Fill(mytable2)
            limit = mytable2.Rows.Count

            For i = 0 To limit - 1
                ID = mytable2.Rows(i)(0).ToString
                Name = mytable2.Rows(i)(1).ToString
                DateTime1 = mytable2.Rows(i)(2).ToString
                DeleteFrom = "DEBIT NOTE"
                TableName = "tblDebitNoteMaster"
                Submit()
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' General records use their Id and Name columns directly.
    ''' </summary>
    Private Sub RecycleGeneral()
        Try
            Dim i As Integer
            Dim limit As Integer

            Dim mycommand As OleDb.OleDbCommand
            Dim myadaptor As OleDb.OleDbDataAdapter
            strQuery = "Select Id,Name,DateTime1 from tblGeneralMaster where DeleteMode='Y' "
            mycommand = New OleDb.OleDbCommand
            mytable2 = Nothing
            myadaptor = New OleDb.OleDbDataAdapter
            mytable2 = New DataTable
            mycommand.CommandType = CommandType.Text
            mycommand.CommandText = strQuery
            myadaptor.SelectCommand = mycommand
            myadaptor.SelectCommand.Connection = conSoft
            myadaptor.Fill(mytable2)
            limit = mytable2.Rows.Count

            For i = 0 To limit - 1
                ID = mytable2.Rows(i)(0).ToString
                Name = mytable2.Rows(i)(1).ToString
                DateTime1 = mytable2.Rows(i)(2).ToString
                DeleteFrom = "GENERAL"
                TableName = "tblGeneralMaster"
                Submit()
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Letters are keyed by LetterId, and LetterTo fills the Name column of the bin.
    ''' </summary>
    Private Sub RecycleLetter()
        Try
            Dim i As Integer
            Dim limit As Integer

            Dim mycommand As OleDb.OleDbCommand
            Dim myadaptor As OleDb.OleDbDataAdapter
            strQuery = "Select LetterId,LetterTo,DateTime1 from tblLetter where DeleteMode='Y' "
            mycommand = New OleDb.OleDbCommand
            mytable2 = Nothing
            myadaptor = New OleDb.OleDbDataAdapter
            mytable2 = New DataTable
            mycommand.CommandType = CommandType.Text
            mycommand.CommandText = strQuery
            myadaptor.SelectCommand = mycommand
            myadaptor.SelectCommand.Connection = conSoft
            myadaptor.Fill(mytable2)
            limit = mytable2.Rows.Count

            For i = 0 To limit - 1
                ID = mytable2.Rows(i)(0).ToString
                Name = mytable2.Rows(i)(1).ToString
                DateTime1 = mytable2.Rows(i)(2).ToString
                DeleteFrom = "LETTER"
                TableName = "tblLetter"
                Submit()
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Sales invoices are keyed by InvNo. Their detail, stock and dues rows are handled by InvNo
    ''' when the invoice is restored or deleted.
    ''' </summary>
    Private Sub RecycleSales()
        Try
            Dim i As Integer
            Dim limit As Integer

            Dim mycommand As OleDb.OleDbCommand
            Dim myadaptor As OleDb.OleDbDataAdapter
            strQuery = "Select InvNo,AccountName,DateTime1 from tblSalesMaster where DeleteMode='Y' "
            mycommand = New OleDb.OleDbCommand
            mytable2 = Nothing
            myadaptor = New OleDb.OleDbDataAdapter
            mytable2 = New DataTable
            mycommand.CommandType = CommandType.Text
            mycommand.CommandText = strQuery
            myadaptor.SelectCommand = mycommand
            myadaptor.SelectCommand.Connection = conSoft
            myadaptor.Fill(mytable2)
            limit = mytable2.Rows.Count

            For i = 0 To limit - 1
                ID = mytable2.Rows(i)(0).ToString
                Name = mytable2.Rows(i)(1).ToString
                DateTime1 = mytable2.Rows(i)(2).ToString
                DeleteFrom = "SALES"
                TableName = "tblSalesMaster"
                Submit()
            Next

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Purchases are keyed by PurNo, which is also the InvoiceNo that DeletePurchaseDues matches in
    ''' tblDuesMaster.
    ''' </summary>
    Private Sub RecyclePurchase()
        Try
            Dim i As Integer
            Dim limit As Integer

            Dim mycommand As OleDb.OleDbCommand
            Dim myadaptor As OleDb.OleDbDataAdapter
            strQuery = "Select PurNo,AccountName,DateTime1 from tblPurchaseMaster where DeleteMode='Y' "
            mycommand = New OleDb.OleDbCommand
            mytable2 = Nothing
            myadaptor = New OleDb.OleDbDataAdapter
            mytable2 = New DataTable
            mycommand.CommandType = CommandType.Text
            mycommand.CommandText = strQuery
            myadaptor.SelectCommand = mycommand
            myadaptor.SelectCommand.Connection = conSoft
            myadaptor.Fill(mytable2)
            limit = mytable2.Rows.Count

            For i = 0 To limit - 1
                ID = mytable2.Rows(i)(0).ToString
                Name = mytable2.Rows(i)(1).ToString
                DateTime1 = mytable2.Rows(i)(2).ToString
                DeleteFrom = "PURCHASE"
                TableName = "tblPurchaseMaster"
                Submit()
            Next

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Products are keyed by ProductId. Their tblStockMaster rows follow them on restore and
    ''' delete.
    ''' </summary>
    Private Sub RecycleProduct()
        Try
            Dim i As Integer
            Dim limit As Integer

            Dim mycommand As OleDb.OleDbCommand
            Dim myadaptor As OleDb.OleDbDataAdapter
            strQuery = "Select ProductId,ProductName,DateTime1 from tblProductMaster where DeleteMode='Y' "
            mycommand = New OleDb.OleDbCommand
            mytable2 = Nothing
            myadaptor = New OleDb.OleDbDataAdapter
            mytable2 = New DataTable
            mycommand.CommandType = CommandType.Text
            mycommand.CommandText = strQuery
            myadaptor.SelectCommand = mycommand
            myadaptor.SelectCommand.Connection = conSoft
            myadaptor.Fill(mytable2)
            limit = mytable2.Rows.Count

            For i = 0 To limit - 1
                ID = mytable2.Rows(i)(0).ToString
                Name = mytable2.Rows(i)(1).ToString
                DateTime1 = mytable2.Rows(i)(2).ToString
                DeleteFrom = "PRODUCT"
                TableName = "tblProductMaster"
                Submit()
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Users are read from the table reached through conSoftStart. Submit still writes their bin
    ''' rows through conSoft, so user entries share the one bin with everything else.
    ''' </summary>
    Private Sub RecycleUser()
        Try
            Dim i As Integer
            Dim limit As Integer

            Dim mycommand As OleDb.OleDbCommand
            Dim myadaptor As OleDb.OleDbDataAdapter
            strQuery = "Select UserId,UserName,dateTime1 from tblUserMaster where DeleteMode ='Y' "
            mycommand = New OleDb.OleDbCommand
            mytable2 = Nothing
            myadaptor = New OleDb.OleDbDataAdapter
            mytable2 = New DataTable
            mycommand.CommandType = CommandType.Text
            mycommand.CommandText = strQuery
            myadaptor.SelectCommand = mycommand
            myadaptor.SelectCommand.Connection = conSoftStart
            myadaptor.Fill(mytable2)
            limit = mytable2.Rows.Count

            For i = 0 To limit - 1
                ID = mytable2.Rows(i)(0).ToString
                Name = mytable2.Rows(i)(1).ToString
                DateTime1 = mytable2.Rows(i)(2).ToString
                DeleteFrom = "USER"
                TableName = "tblUserMaster"
                Submit()
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Inserts one bin row from the five shared fields. OleDb binds '?' markers by position and
    ''' ignores the parameter names, so the Add calls must stay in the same order as the column
    ''' list.
    ''' </summary>
    Private Sub Submit()

        strQuery = "Insert into tblRecycleBin(DeleteFrom,Id, Name, DateTime1,TableName) " & _
            "values(?,?,?,?,?)"
        ' ExecuteNonQuery, unlike Fill, needs an open connection. The connection is opened here if
        ' closed and left open afterwards.
        If conSoft.State = ConnectionState.Closed Then
            conSoft.Open()
        End If
        dbSqlCommand = New OleDb.OleDbCommand
        dbSqlCommand.Connection = conSoft
        dbSqlCommand.CommandText = strQuery
        dbSqlCommand.CommandType = CommandType.Text
        ' If(x, "") turns a field that was never set (Nothing) into an empty string. For example,
        ' account row A12 named Cash yields the values ('ACCOUNT', 'A12', 'Cash', its DateTime1
        ' text, 'tblAccountMaster').
        dbSqlCommand.Parameters.AddWithValue("@DeleteFrom", If(DeleteFrom, ""))
        dbSqlCommand.Parameters.AddWithValue("@Id", If(ID, ""))
        dbSqlCommand.Parameters.AddWithValue("@Name", If(Name, ""))
        dbSqlCommand.Parameters.AddWithValue("@DateTime1", If(DateTime1, ""))
        dbSqlCommand.Parameters.AddWithValue("@TableName", If(TableName, ""))
        dbSqlCommand.ExecuteNonQuery()

    End Sub

    ''' <summary>
    ''' Pattern shared by every Restore method: set DeleteMode='N' on the source row, and on its
    ''' dependent rows, matching on ID. Then delete the bin row of the current grid row and rebuild
    ''' the grid. ID has each quote doubled before it is embedded, so A'1 becomes 'A''1'. These
    ''' ExecuteNonQuery calls expect conSoft to be open already.
    ''' </summary>
    Private Sub RestoreAccount()
        strQuery = "Update tblAccountMaster set DeleteMode='N' where AccountNo = '" & Replace(ID, "'", "''") & "'"

        dbSqlCommand = New OleDb.OleDbCommand
        dbSqlCommand.Connection = conSoft
        dbSqlCommand.CommandText = strQuery
        dbSqlCommand.CommandType = CommandType.Text
        dbSqlCommand.ExecuteNonQuery()

        ' Account dues share the AccountNo key, so they come back together with the account.
        strQuery = "Update tblDuesMaster set DeleteMode='N' where AccountNo = '" & Replace(ID, "'", "''") & "'"

        dbSqlCommand = New OleDb.OleDbCommand
        dbSqlCommand.Connection = conSoft
        dbSqlCommand.CommandText = strQuery
        dbSqlCommand.CommandType = CommandType.Text
        dbSqlCommand.ExecuteNonQuery()

        Dim i As Integer
        ' The bin row is removed by the RNo in grid column 0, not by ID. This assumes the
        ' selection has not moved since Load read ID and TableName. The RNo is concatenated
        ' unquoted, as a number.
        i = gridView.CurrentRowIndex
        rowcounter = i
        getSQLResult("Delete from tblRecycleBin where RNo =" & gridView.Item(i, 0) & " ", False)
        Fillgrid()
    End Sub
    ''' <summary>
    ''' Cash book entries have no dependent table here, so a single update restores them.
    ''' </summary>
    Private Sub RestoreCashBook()
        strQuery = "Update tblCashBook set DeleteMode='N' where RNo = '" & Replace(ID, "'", "''") & "'"

        dbSqlCommand = New OleDb.OleDbCommand
        dbSqlCommand.Connection = conSoft
        dbSqlCommand.CommandText = strQuery
        dbSqlCommand.CommandType = CommandType.Text
        dbSqlCommand.ExecuteNonQuery()

        Dim i As Integer
        i = gridView.CurrentRowIndex
        rowcounter = i
        getSQLResult("Delete from tblRecycleBin where RNo =" & gridView.Item(i, 0) & " ", False)
        Fillgrid()
    End Sub
    ''' <summary>
    ''' The credit note master is restored first and its detail lines second, both matched on the
    ''' same InvNo.
    ''' </summary>
    Private Sub RestoreCreditNote()
        strQuery = "Update tblCreditNoteMaster set DeleteMode='N' where InvNo = '" & Replace(ID, "'", "''") & "'"

        dbSqlCommand = New OleDb.OleDbCommand
        dbSqlCommand.Connection = conSoft
        dbSqlCommand.CommandText = strQuery
        dbSqlCommand.CommandType = CommandType.Text
        dbSqlCommand.ExecuteNonQuery()


        ' Detail lines carry their own DeleteMode and would stay hidden if only the master were
        ' reset.
        strQuery = "Update tblCreditNoteDetails set DeleteMode='N' where InvNo = '" & Replace(ID, "'", "''") & "'"

        dbSqlCommand = New OleDb.OleDbCommand
        dbSqlCommand.Connection = conSoft
        dbSqlCommand.CommandText = strQuery
        dbSqlCommand.CommandType = CommandType.Text
        dbSqlCommand.ExecuteNonQuery()

        Dim i As Integer
        i = gridView.CurrentRowIndex
        rowcounter = i
        getSQLResult("Delete from tblRecycleBin where RNo =" & gridView.Item(i, 0) & " ", False)
        Fillgrid()
    End Sub
    ''' <summary>
    ''' Same two-step restore as credit notes, applied to the debit note master and details tables.
    ''' </summary>
    Private Sub RestoreDebitNote()
        strQuery = "Update tblDebitNoteMaster set DeleteMode='N' where InvNo = '" & Replace(ID, "'", "''") & "'"

        dbSqlCommand = New OleDb.OleDbCommand
        dbSqlCommand.Connection = conSoft
        dbSqlCommand.CommandText = strQuery
        dbSqlCommand.CommandType = CommandType.Text
        dbSqlCommand.ExecuteNonQuery()


        strQuery = "Update tblDebitNoteDetails set DeleteMode='N' where InvNo = '" & Replace(ID, "'", "''") & "'"

        dbSqlCommand = New OleDb.OleDbCommand
        dbSqlCommand.Connection = conSoft
        dbSqlCommand.CommandText = strQuery
        dbSqlCommand.CommandType = CommandType.Text
        dbSqlCommand.ExecuteNonQuery()

        Dim i As Integer
        i = gridView.CurrentRowIndex
        rowcounter = i
        getSQLResult("Delete from tblRecycleBin where RNo =" & gridView.Item(i, 0) & " ", False)
        Fillgrid()
    End Sub
    ''' <summary>
    ''' General records have no dependent table, so a single update by Id restores them.
    ''' </summary>
    Private Sub RestoreGeneral()
        strQuery = "Update tblGeneralMaster set DeleteMode='N' where Id = '" & Replace(ID, "'", "''") & "'"

        dbSqlCommand = New OleDb.OleDbCommand
        dbSqlCommand.Connection = conSoft
        dbSqlCommand.CommandText = strQuery
        dbSqlCommand.CommandType = CommandType.Text
        dbSqlCommand.ExecuteNonQuery()

        Dim i As Integer
        i = gridView.CurrentRowIndex
        rowcounter = i
        getSQLResult("Delete from tblRecycleBin where RNo =" & gridView.Item(i, 0) & " ", False)
        Fillgrid()
    End Sub
    ''' <summary>
    ''' Letters have no dependent table, so a single update by LetterId restores them.
    ''' </summary>
    Private Sub RestoreLetter()
        strQuery = "Update tblLetter set DeleteMode='N' where LetterId = '" & Replace(ID, "'", "''") & "'"

        dbSqlCommand = New OleDb.OleDbCommand
        dbSqlCommand.Connection = conSoft
        dbSqlCommand.CommandText = strQuery
        dbSqlCommand.CommandType = CommandType.Text
        dbSqlCommand.ExecuteNonQuery()

        Dim i As Integer
        i = gridView.CurrentRowIndex
        rowcounter = i
        getSQLResult("Delete from tblRecycleBin where RNo =" & gridView.Item(i, 0) & " ", False)
        Fillgrid()
    End Sub
    ''' <summary>
    ''' The product row and its stock rows both match on ProductId, so restoring the product also
    ''' brings its stock back.
    ''' </summary>
    Private Sub RestoreProduct()
        strQuery = "Update tblProductMaster set DeleteMode='N' where ProductId = '" & Replace(ID, "'", "''") & "'"

        dbSqlCommand = New OleDb.OleDbCommand
        dbSqlCommand.Connection = conSoft
        dbSqlCommand.CommandText = strQuery
        dbSqlCommand.CommandType = CommandType.Text
        dbSqlCommand.ExecuteNonQuery()


        strQuery = "Update tblStockMaster set DeleteMode='N' where ProductId = '" & Replace(ID, "'", "''") & "'"

        dbSqlCommand = New OleDb.OleDbCommand
        dbSqlCommand.Connection = conSoft
        dbSqlCommand.CommandText = strQuery
        dbSqlCommand.CommandType = CommandType.Text
        dbSqlCommand.ExecuteNonQuery()

        Dim i As Integer
        i = gridView.CurrentRowIndex
        rowcounter = i
        getSQLResult("Delete from tblRecycleBin where RNo =" & gridView.Item(i, 0) & " ", False)
        Fillgrid()
    End Sub
    ''' <summary>
    ''' The purchase master and its detail lines are both reset by PurNo.
    ''' </summary>
    Private Sub RestorePurchase()
        strQuery = "Update tblPurchaseMaster set DeleteMode='N' where PurNo = '" & Replace(ID, "'", "''") & "'"

        dbSqlCommand = New OleDb.OleDbCommand
        dbSqlCommand.Connection = conSoft
        dbSqlCommand.CommandText = strQuery
        dbSqlCommand.CommandType = CommandType.Text
        dbSqlCommand.ExecuteNonQuery()


        strQuery = "Update tblPurchaseDetails set DeleteMode='N' where PurNo = '" & Replace(ID, "'", "''") & "'"

        dbSqlCommand = New OleDb.OleDbCommand
        dbSqlCommand.Connection = conSoft
        dbSqlCommand.CommandText = strQuery
        dbSqlCommand.CommandType = CommandType.Text
        dbSqlCommand.ExecuteNonQuery()

        Dim i As Integer
        i = gridView.CurrentRowIndex
        rowcounter = i
        getSQLResult("Delete from tblRecycleBin where RNo =" & gridView.Item(i, 0) & " ", False)
        Fillgrid()
    End Sub
    ''' <summary>
    ''' The sales master and its detail lines are both reset by InvNo.
    ''' </summary>
    Private Sub RestoreSales()
        strQuery = "Update tblSalesMaster set DeleteMode='N' where InvNo = '" & Replace(ID, "'", "''") & "'"

        dbSqlCommand = New OleDb.OleDbCommand
        dbSqlCommand.Connection = conSoft
        dbSqlCommand.CommandText = strQuery
        dbSqlCommand.CommandType = CommandType.Text
        dbSqlCommand.ExecuteNonQuery()


        strQuery = "Update tblSalesDetails set DeleteMode='N' where InvNo = '" & Replace(ID, "'", "''") & "'"

        dbSqlCommand = New OleDb.OleDbCommand
        dbSqlCommand.Connection = conSoft
        dbSqlCommand.CommandText = strQuery
        dbSqlCommand.CommandType = CommandType.Text
        dbSqlCommand.ExecuteNonQuery()

        Dim i As Integer
        i = gridView.CurrentRowIndex
        rowcounter = i
        getSQLResult("Delete from tblRecycleBin where RNo =" & gridView.Item(i, 0) & " ", False)
        Fillgrid()
    End Sub
    ''' <summary>
    ''' The user update runs on conSoftStart, matching where RecycleUser read the row, but the bin
    ''' row is removed through getSQLResult as for every other table.
    ''' </summary>
    Private Sub RestoreUser()
        strQuery = "Update tblUserMaster set DeleteMode='N' where UserId = '" & Replace(ID, "'", "''") & "'"

        dbSqlCommand = New OleDb.OleDbCommand
        dbSqlCommand.Connection = conSoftStart
        dbSqlCommand.CommandText = strQuery
        dbSqlCommand.CommandType = CommandType.Text
        dbSqlCommand.ExecuteNonQuery()

        Dim i As Integer
        i = gridView.CurrentRowIndex
        rowcounter = i
        getSQLResult("Delete from tblRecycleBin where RNo =" & gridView.Item(i, 0) & " ", False)
        Fillgrid()
    End Sub

    ''' <summary>
    ''' Pattern shared by every Delete method: remove the source rows and any dependent rows for ID
    ''' for good, then drop the bin row by the current grid RNo and rebuild the grid. Unlike
    ''' Restore, nothing can bring these rows back.
    ''' </summary>
    Private Sub DeleteAccount()
        getSQLResult("Delete from tblAccountMaster where AccountNo ='" & Replace(ID, "'", "''") & "'", False)
        ' Dues rows sharing the AccountNo are removed as well, the same pair that RestoreAccount
        ' resets.
        getSQLResult("Delete from tblDuesMaster where AccountNo ='" & Replace(ID, "'", "''") & "'", False)
        Dim i As Integer
        i = gridView.CurrentRowIndex
        rowcounter = i
        getSQLResult("Delete from tblRecycleBin where RNo =" & gridView.Item(i, 0) & " ", False)
        Fillgrid()
    End Sub
    ''' <summary>
    ''' Cash book entries are removed by RNo only.
    ''' </summary>
    Private Sub DeleteCashBook()
        getSQLResult("Delete from tblCashBook where RNo ='" & Replace(ID, "'", "''") & "'", False)

        Dim i As Integer
        i = gridView.CurrentRowIndex
        rowcounter = i
        getSQLResult("Delete from tblRecycleBin where RNo =" & gridView.Item(i, 0) & " ", False)
        Fillgrid()
    End Sub
    ''' <summary>
    ''' Credit note master and details are removed by the same InvNo.
    ''' </summary>
    Private Sub DeleteCreditNote()
        getSQLResult("Delete from tblCreditNoteMaster where InvNo ='" & Replace(ID, "'", "''") & "'", False)
        getSQLResult("Delete from tblCreditNoteDetails where InvNo ='" & Replace(ID, "'", "''") & "'", False)

        Dim i As Integer
        i = gridView.CurrentRowIndex
        rowcounter = i
        getSQLResult("Delete from tblRecycleBin where RNo =" & gridView.Item(i, 0) & " ", False)
        Fillgrid()
    End Sub
    ''' <summary>
    ''' Debit note master and details are removed by the same InvNo.
    ''' </summary>
    Private Sub DeleteDebitNote()
        getSQLResult("Delete from tblDebitNoteMaster where InvNo ='" & Replace(ID, "'", "''") & "'", False)
        getSQLResult("Delete from tblDebitNoteDetails where InvNo ='" & Replace(ID, "'", "''") & "'", False)

        Dim i As Integer
        i = gridView.CurrentRowIndex
        rowcounter = i
        getSQLResult("Delete from tblRecycleBin where RNo =" & gridView.Item(i, 0) & " ", False)
        Fillgrid()
    End Sub
    ''' <summary>
    ''' General records are removed by Id only.
    ''' </summary>
    Private Sub DeleteGeneral()
        getSQLResult("Delete from tblGeneralMaster where Id ='" & Replace(ID, "'", "''") & "'", False)

        Dim i As Integer
        i = gridView.CurrentRowIndex
        rowcounter = i
        getSQLResult("Delete from tblRecycleBin where RNo =" & gridView.Item(i, 0) & " ", False)
        Fillgrid()
    End Sub
    ''' <summary>
    ''' Letters are removed by LetterId only.
    ''' </summary>
    Private Sub DeleteLetter()
        getSQLResult("Delete from tblLetter where LetterId ='" & Replace(ID, "'", "''") & "'", False)

        Dim i As Integer
        i = gridView.CurrentRowIndex
        rowcounter = i
        getSQLResult("Delete from tblRecycleBin where RNo =" & gridView.Item(i, 0) & " ", False)
        Fillgrid()
    End Sub
    ''' <summary>
    ''' The product and its stock rows are removed by ProductId.
    ''' </summary>
    Private Sub DeleteProduct()
        getSQLResult("Delete from tblProductMaster where ProductId ='" & Replace(ID, "'", "''") & "'", False)
        getSQLResult("Delete from tblStockMaster where ProductId ='" & Replace(ID, "'", "''") & "'", False)
        Dim i As Integer
        i = gridView.CurrentRowIndex
        rowcounter = i
        getSQLResult("Delete from tblRecycleBin where RNo =" & gridView.Item(i, 0) & " ", False)
        Fillgrid()
    End Sub
    ''' <summary>
    ''' Purchase master and details are removed here. CmdDelete_Click removes the matching dues rows
    ''' right afterwards.
    ''' </summary>
    Private Sub DeletePurchase()
        getSQLResult("Delete from tblPurchaseMaster where PurNo ='" & Replace(ID, "'", "''") & "'", False)
        getSQLResult("Delete from tblPurchaseDetails where PurNo ='" & Replace(ID, "'", "''") & "'", False)

        Dim i As Integer
        i = gridView.CurrentRowIndex
        rowcounter = i
        getSQLResult("Delete from tblRecycleBin where RNo =" & gridView.Item(i, 0) & " ", False)
        Fillgrid()
    End Sub
    ''' <summary>
    ''' Sales master and details are removed here. Once this has run, tblSalesDetails no longer
    ''' holds the invoice's BatchIds, which is why the Fullsale reset has to come first.
    ''' </summary>
    Private Sub DeleteSales()
        getSQLResult("Delete from tblSalesMaster where InvNo ='" & Replace(ID, "'", "''") & "'", False)
        getSQLResult("Delete from tblSalesDetails where InvNo ='" & Replace(ID, "'", "''") & "'", False)

        Dim i As Integer
        i = gridView.CurrentRowIndex
        rowcounter = i
        getSQLResult("Delete from tblRecycleBin where RNo =" & gridView.Item(i, 0) & " ", False)
        Fillgrid()
    End Sub
    Private Sub DeleteUser()
        ' Goes through getSQLResultStart, in line with the user table being read and restored
        ' through conSoftStart in this form.
        getSQLResultStart("Delete from tblUserMaster where UserId ='" & Replace(ID, "'", "''") & "'", False)

        Dim i As Integer
        i = gridView.CurrentRowIndex
        rowcounter = i
        getSQLResult("Delete from tblRecycleBin where RNo =" & gridView.Item(i, 0) & " ", False)
        Fillgrid()
    End Sub

    ''' <summary>
    ''' Copies the selected bin row's Id and TableName into the shared fields. Nothing happens when
    ''' the grid shows no rows, so the fields keep their previous values. With rows, the RNo from
    ''' column 0 selects the bin row, and flagInsert is set to False.
    ''' </summary>
    Private Sub GridClick()
        If gridView.VisibleRowCount > 0 Then
            Dim i As Integer
            i = gridView.CurrentRowIndex
            rowcounter = i
            Load("select * from tblRecycleBin where RNo =" & gridView.Item(i, 0) & " ")
            flagInsert = False
        End If
    End Sub
    ''' <summary>
    ''' For the sales invoice in ID, reads every BatchId on its detail lines and sets Fullsale='N'
    ''' on those stock batches, one update per batch. It has to run before DeleteSales, because once
    ''' the details are deleted the select finds nothing to reset.
    ''' </summary>
    Private Sub UpdateDeletedBatchFullSaleofSale()
        Try
            Dim i As Integer
            Dim limit As Integer
            Dim batchid As String


            Dim mycommand As OleDb.OleDbCommand
            Dim myadaptor As OleDb.OleDbDataAdapter
            strQuery = "Select BatchId,Sl from tblSalesDetails where InvNo='" & Replace(ID, "'", "''") & "' "
            mycommand = New OleDb.OleDbCommand
            ' The updates inside the loop need an open connection, so it is opened here if closed.
            If conSoft.State = ConnectionState.Closed Then
                conSoft.Open()
            End If


            mytable = Nothing
            myadaptor = New OleDb.OleDbDataAdapter
            mytable = New DataTable
            mycommand.CommandType = CommandType.Text
            mycommand.CommandText = strQuery
            myadaptor.SelectCommand = mycommand
            myadaptor.SelectCommand.Connection = conSoft
            myadaptor.Fill(mytable)
            limit = mytable.Rows.Count

            For i = 0 To limit - 1
                batchid = mytable.Rows(i)(0).ToString
                ' Each BatchId has its quotes doubled before it is embedded, the same way ID is
                ' handled elsewhere.
                strQuery = "update tblStockMaster set Fullsale='N' where BatchId= '" & Replace(batchid, "'", "''") & "' "
                If conSoft.State = ConnectionState.Closed Then
                    conSoft.Open()
                End If

                dbSqlCommand = New OleDb.OleDbCommand
                dbSqlCommand.Connection = conSoft
                dbSqlCommand.CommandText = strQuery
                dbSqlCommand.CommandType = CommandType.Text
                dbSqlCommand.ExecuteNonQuery()
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Runs the given select on tblRecycleBin and takes the first row's Id and TableName. If no row
    ''' matches, both are cleared, so the Restore and Delete buttons then show their error message.
    ''' Errors are reported through Err.Description, as the Catch names no variable.
    ''' </summary>
    Private Sub Load(ByVal strsql As String)
        Try
            Dim DsMaster As New DataSet
            Dim RsMaster As System.Data.DataRow
            Dim daMaster As OleDb.OleDbDataAdapter

            DsMaster.Clear()
            daMaster = New OleDb.OleDbDataAdapter(strsql, conSoft)
            daMaster.Fill(DsMaster, "tblRecycleBin")
            If DsMaster.Tables("tblRecycleBin").Rows.Count > 0 Then
                RsMaster = DsMaster.Tables("tblRecycleBin").Rows(0)
                ID = RsMaster.Item("Id").ToString
                TableName = RsMaster.Item("TableName").ToString
                daMaster.Dispose()
                DsMaster.Dispose()
            Else
                ID = ""
                TableName = ""
            End If

        Catch
            MsgBox(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Clears the status label, then rebuilds the bin from the flagged rows on every open of the
    ''' form.
    ''' </summary>
    Private Sub frmRecycleBin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblMsg.Text = ""
        RecycleBin()
    End Sub
    ''' <summary>
    ''' The bin is emptied first, so each load reflects only what is flagged now and reopening the
    ''' form does not duplicate entries. Each Recycle method catches its own errors, so one failing
    ''' table does not stop the rest. Fillgrid runs last to show the combined result.
    ''' </summary>
    Private Sub RecycleBin()
        getSQLResult("Delete from tblRecycleBin", False)
        RecycleAccount()
        RecycleCashBook()
        RecycleCreditNote()
        RecycleDebitNote()
        RecycleGeneral()
        RecycleLetter()
        RecycleProduct()
        RecyclePurchase()
        RecycleSales()
        RecycleUser()
        Fillgrid()
    End Sub

    ''' <summary>
    ''' A mouse click on the grid refreshes ID and TableName from the current row.
    ''' </summary>
    Private Sub gridView_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles gridView.Click
        GridClick()
    End Sub

    ''' <summary>
    ''' Keyboard moves change the current cell without a click, so this handler keeps ID and
    ''' TableName in step with the highlighted row too.
    ''' </summary>
    Private Sub gridView_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles gridView.CurrentCellChanged
        GridClick()
    End Sub

    ''' <summary>
    ''' Removes the dues rows tied to the sales invoice, matched by DetailsFrom='Sales' together
    ''' with InvoiceNo. Any error is shown and then swallowed.
    ''' </summary>
    Private Sub DeleteSalesDues()
        Try
            strQuery = "delete from tblDuesMaster where DetailsFrom='Sales' and  InvoiceNo='" & Replace(ID, "'", "''") & "' "
            getSQLResult(strQuery, False)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Removes the dues rows tied to the purchase, matched by DetailsFrom='Purchase' together with
    ''' InvoiceNo. Any error is shown and then swallowed.
    ''' </summary>
    Private Sub DeletePurchaseDues()
        Try
            strQuery = "delete from tblDuesMaster where DetailsFrom='Purchase' and  InvoiceNo='" & Replace(ID, "'", "''") & "' "
            getSQLResult(strQuery, False)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Branches on the TableName loaded for the selected row. Purchases and sales take extra steps:
    ''' for a sale the stock Fullsale flags are reset first, while its details still exist, then the
    ''' invoice is deleted, then its dues. An empty TableName shows the message, and the success
    ''' label is still set after it.
    ''' </summary>
    Private Sub CmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        If TableName = "tblAccountMaster" Then
            DeleteAccount()
        ElseIf TableName = "tblCashBook" Then
            DeleteCashBook()
        ElseIf TableName = "tblCreditNoteMaster" Then
            DeleteCreditNote()
        ElseIf TableName = "tblDebitNoteMaster" Then
            DeleteDebitNote()
        ElseIf TableName = "tblGeneralMaster" Then
            DeleteGeneral()
        ElseIf TableName = "tblLetter" Then
            DeleteLetter()
        ElseIf TableName = "tblProductMaster" Then
            DeleteProduct()
        ElseIf TableName = "tblPurchaseMaster" Then
            DeletePurchase()
            DeletePurchaseDues()
        ElseIf TableName = "tblSalesMaster" Then
            UpdateDeletedBatchFullSaleofSale()
            DeleteSales()
            DeleteSalesDues()
        ElseIf TableName = "tblUserMaster" Then
            DeleteUser()
        Else
            MsgBox("Some misteques in Deleting.")
        End If
        lblMsg.Text = "Delete successfully."
        ' Re-reads the row now current after the grid rebuild, so ID and TableName point at a row
        ' that still exists.
        gridView_Click(Me, e)
    End Sub


End Class
