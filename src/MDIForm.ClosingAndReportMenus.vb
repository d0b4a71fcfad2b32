' Rebuilds one batch's running stock count from the stock, sales, purchase, credit-note and
' debit-note rows, and recomputes open sales and purchase dues against cash-book payments. It also
' clears the transaction tables and opens report and tool windows as MDI children of this form.
' The quantity and dues routines share fields: BatchId goes in and CurrentQty comes out, and InvNo
' goes in and PaidAmount comes out. Every routine overwrites mytable, mytable1 and the query
' strings, so neither may be relied on after another call. Each dues loop sets InvNo, calls the
' matching TotalPaid routine and reads PaidAmount straight after.
Partial Public Class MDIForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads BatchId and sets CurrentQty; eleven single-column queries each fill mytable1 in turn
    ''' and are summed row by row. With no rows in a table its total is 0, while an empty or null
    ''' cell makes CDec or CInt throw.
    ''' </summary>
    Private Sub CurrentQtyBatchWise()

        Try
            Dim tmp10, y As Decimal
            Dim Bonus1, Bonus2, Bonus3, Bonus4, Bonus5, Bonus6, Bonus7, Bonus8, Bonus9, Bonus11, Bonus12 As Integer
            ' Doubling each quote lets a batch id that holds an apostrophe stay inside the quoted
            ' SQL literal.
            Dim SafeBatchId As String = Replace(BatchId, "'", "''")

            strQuery = "select OpeningQty from tblStockMaster where (" & _
                            "batchid='" & SafeBatchId & "')"
            mytable1 = getSQLResult(strQuery, False)
            Dim I As Integer
            tmp10 = 0
            ' OpeningQty goes through CDec, so fractional opening stock adds up exactly here; the
            ' Integer fields below then hold whole numbers only.
            For I = 0 To mytable1.Rows.Count - 1
                tmp10 = tmp10 + CDec(mytable1.Rows(I).Item("OpeningQty").ToString)
            Next
            ' Storing the Decimal in an Integer rounds to the nearest even whole number at .5, so
            ' a total of 2.5 becomes 2.
            Bonus1 = tmp10

            strQuery2 = "select Qty from tblSalesDetails where ( batchid='" & SafeBatchId & "')"
            mytable1 = getSQLResult(strQuery2, False)
            tmp10 = 0
            For y = 0 To mytable1.Rows.Count - 1
                tmp10 = tmp10 + CInt(mytable1.Rows(y).Item("Qty").ToString)
            Next
            Bonus7 = tmp10
            strQuery2 = "select Free from tblSalesDetails where ( batchid='" & SafeBatchId & "')"
            mytable1 = getSQLResult(strQuery2, False)
            tmp10 = 0
            For y = 0 To mytable1.Rows.Count - 1
                tmp10 = tmp10 + CInt(mytable1.Rows(y).Item("Free").ToString)
            Next
            Bonus8 = tmp10
            strQuery2 = "select Rpl from tblSalesDetails where ( batchid='" & SafeBatchId & "')"
            mytable1 = getSQLResult(strQuery2, False)
            tmp10 = 0
            For y = 0 To mytable1.Rows.Count - 1
                tmp10 = tmp10 + CInt(mytable1.Rows(y).Item("Rpl").ToString)
            Next
            Bonus9 = tmp10
            ' Bonus7 becomes all sales outflow, Qty plus Free plus Rpl; for example 30 + 2 + 1
            ' gives 33.
            Bonus7 = Val(Bonus7) + Val(Bonus8) + Val(Bonus9)
            strQuery2 = "select Qty from tblCreditNoteDetails where ( batchid='" & SafeBatchId & "')"
            mytable1 = getSQLResult(strQuery2, False)
            tmp10 = 0
            For y = 0 To mytable1.Rows.Count - 1
                tmp10 = tmp10 + CInt(mytable1.Rows(y).Item("Qty").ToString)
            Next
            Bonus2 = tmp10
            strQuery2 = "select Free from tblCreditNoteDetails where ( batchid='" & SafeBatchId & "')"
            mytable1 = getSQLResult(strQuery2, False)
            tmp10 = 0
            For y = 0 To mytable1.Rows.Count - 1
                tmp10 = tmp10 + CInt(mytable1.Rows(y).Item("Free").ToString)
            Next
            Bonus3 = tmp10
            ' Bonus2 becomes credit-note inflow, Qty plus Free, for example 5 + 1 gives 6.
            Bonus2 = Val(Bonus2) + Val(Bonus3)
            strQuery2 = "select Qty from tblPurchaseDetails where ( batchid='" & SafeBatchId & "')"
            mytable1 = getSQLResult(strQuery2, False)
            tmp10 = 0
            For y = 0 To mytable1.Rows.Count - 1
                tmp10 = tmp10 + CInt(mytable1.Rows(y).Item("Qty").ToString)
            Next
            Bonus4 = tmp10
            strQuery2 = "select Free from tblPurchaseDetails where ( batchid='" & SafeBatchId & "')"
            mytable1 = getSQLResult(strQuery2, False)
            tmp10 = 0
            For y = 0 To mytable1.Rows.Count - 1
                tmp10 = tmp10 + CInt(mytable1.Rows(y).Item("Free").ToString)
            Next
            Bonus5 = tmp10
            strQuery2 = "select Rpl from tblPurchaseDetails where ( batchid='" & SafeBatchId & "')"
            mytable1 = getSQLResult(strQuery2, False)
            tmp10 = 0
            For y = 0 To mytable1.Rows.Count - 1
                tmp10 = tmp10 + CInt(mytable1.Rows(y).Item("Rpl").ToString)
            Next
            Bonus6 = tmp10
            ' Bonus4 becomes purchase inflow, Qty plus Free plus Rpl, and it is counted only in
            ' the non-retail branch below.
            Bonus4 = Val(Bonus4) + Val(Bonus5) + Val(Bonus6)


            strQuery2 = "select Qty from tblDebitNoteDetails where ( batchid='" & SafeBatchId & "')"
            mytable1 = getSQLResult(strQuery2, False)
            tmp10 = 0
            For y = 0 To mytable1.Rows.Count - 1
                tmp10 = tmp10 + CInt(mytable1.Rows(y).Item("Qty").ToString)
            Next
            Bonus11 = tmp10
            strQuery2 = "select Free from tblDebitNoteDetails where ( batchid='" & SafeBatchId & "')"
            mytable1 = getSQLResult(strQuery2, False)
            tmp10 = 0
            For y = 0 To mytable1.Rows.Count - 1
                tmp10 = tmp10 + CInt(mytable1.Rows(y).Item("Free").ToString)
            Next
            Bonus12 = tmp10
            ' Bonus11 becomes debit-note outflow, Qty plus Free.
            Bonus11 = Val(Bonus11) + Val(Bonus12)


            ' Retail is opening stock plus credit notes minus sales and debit notes: with opening
            ' 100, credit notes 6, sales 33 and debit notes 4 the result is 100 + 6 - 37 = 69.
            If CompanyNature = "Retail" Then

                CurrentQty = Val(Bonus1 + Val(Bonus2)) - Val(Bonus7 + Val(Bonus11))
            Else

                ' Any other CompanyNature also adds purchases: with purchases 55 the same batch
                ' gives 100 + 6 + 55 - 37 = 124.
                CurrentQty = Val(Bonus1 + Val(Bonus2) + Val(Bonus4)) - Val(Bonus7 + Val(Bonus11))
            End If


        Catch ex As Exception
            ' On any failure the error is passed on to the caller, which then writes no quantity
            ' for this batch.
            Throw

        End Try

    End Sub
    ''' <summary>
    ''' Empties fifteen tables one after another, each in its own statement, so a failure partway
    ''' leaves the earlier tables already empty. Nothing here catches errors, so a failing delete
    ''' passes straight to the caller.
    ''' </summary>
    Private Sub DeleteTable()
        strQuery = "delete from tblBackUp"
        getSQLResult(strQuery, False)
        strQuery = "delete from tblCashBook"
        getSQLResult(strQuery, False)
        strQuery = "delete from tblCreditNoteDetails"
        getSQLResult(strQuery, False)
        strQuery = "delete from tblCreditNoteMaster"
        getSQLResult(strQuery, False)
        strQuery = "delete from tblDebitNoteDetails"
        getSQLResult(strQuery, False)
        strQuery = "delete from tblDebitNoteMaster"
        getSQLResult(strQuery, False)
        strQuery = "delete from tblLetter"
        getSQLResult(strQuery, False)
        strQuery = "delete from tblPurchaseMaster"
        getSQLResult(strQuery, False)
        strQuery = "delete from tblPurchaseDetails"
        getSQLResult(strQuery, False)
        strQuery = "delete from tblSalesMaster"
        getSQLResult(strQuery, False)
        strQuery = "delete from tblSalesDetails"
        getSQLResult(strQuery, False)

        strQuery = "delete from tblUserLog"
        getSQLResult(strQuery, False)
        strQuery = "delete from tblLedger"
        getSQLResult(strQuery, False)
        strQuery = "delete from tblStockPrint"
        getSQLResult(strQuery, False)

    End Sub
    Private Sub CloseAccountSales()
        Try
            ' Fully paid dues are removed first, so only rows with FullPaid='N' remain for the
            ' balance loop.
            getSQLResult("Delete from tblDuesMaster where FullPaid='Y'", False)
            strQuery = "Select DuesId,DrAmount,InvoiceNo from tblDuesMaster where " & _
                      "(FullPaid='N' and DetailsFrom='Sales' ) "

            Dim dbSelectCommand As New OleDb.OleDbCommand
            Dim mySqlAdapter As OleDb.OleDbDataAdapter
            Dim i, Cnt As Integer
            mytable = Nothing
            mySqlAdapter = New OleDb.OleDbDataAdapter
            mytable = New DataTable
            dbSelectCommand.CommandType = CommandType.Text
            dbSelectCommand.CommandText = strQuery
            mySqlAdapter.SelectCommand = dbSelectCommand
            mySqlAdapter.SelectCommand.Connection = conSoft
            ' Fill runs the select on conSoft and leaves the connection in the state it found it,
            ' which is why the loop below opens it again before each update.
            mySqlAdapter.Fill(mytable)
            Cnt = mytable.Rows.Count
            For i = 0 To Cnt - 1
                DuesId = mytable.Rows(i).Item(0).ToString
                DrAmount = mytable.Rows(i).Item(1).ToString
                InvNo = mytable.Rows(i).Item(2).ToString
                ' InvNo must be set before this call. If the call fails, the run stops here and
                ' this due is not written.
                TotalPaidSales()
                ' Balance is the stored amount less every cash-book payment against the invoice;
                ' DrAmount 500 with payments of 120.5 and 79.5 gives 300.
                CurrBalance = Val(DrAmount) - Val(PaidAmount)
                ' Format turns 300 into "300.00", which is written into the update as quoted text.
                CurrBalance = Format(CDec(CurrBalance), "0.00")

                ' The new balance replaces DrAmount, so each run subtracts the whole cash-book
                ' total again from whatever DrAmount holds at that moment.
                Dim Str As String = "Update tblDuesMaster set DrAmount='" & CurrBalance & "'" & " " & " where DuesId='" & Replace(DuesId, "'", "''") & "'"
                ' Each update runs on its own with no transaction, so rows updated before an error
                ' stay changed after the message box.
                If conSoft.State = ConnectionState.Closed Then
                    conSoft.Open()
                End If
                dbSqlCommand = New OleDb.OleDbCommand()
                dbSqlCommand.Connection = conSoft
                dbSqlCommand.CommandText = Str
                dbSqlCommand.CommandType = CommandType.Text
                dbSqlCommand.ExecuteNonQuery()
            Next i
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Adds up CrAmount over the cash-book rows against InvNo and stores the sum in PaidAmount.
    ''' With no rows the sum is 0. A null CrAmount makes CDec throw, and the error is passed on to
    ''' the caller.
    ''' </summary>
    Private Sub TotalPaidSales()
        Try
            Dim PayAmount As Decimal
            Dim I As Decimal
            strQuery1 = "select CrAmount from tblCashBook where AgainstInvNo ='" & Replace(InvNo, "'", "''") & "'"
            mytable1 = getSQLResult(strQuery1, False)
            PayAmount = 0
            For I = 0 To mytable1.Rows.Count - 1
                PayAmount = PayAmount + CDec(mytable1.Rows(I).Item("CrAmount").ToString)
            Next
            PaidAmount = PayAmount
        Catch ex As Exception
            Throw
        End Try

    End Sub
    ''' <summary>
    ''' Matches TotalPaidSales but adds up DrAmount from the cash book; it likewise sets PaidAmount
    ''' to 0 when no rows match and passes any conversion error to its caller.
    ''' </summary>
    Private Sub TotalPaidPurchase()
        Try
            Dim PayAmount As Decimal
            Dim I As Decimal
            strQuery1 = "select DrAmount from tblCashBook where AgainstInvNo ='" & Replace(InvNo, "'", "''") & "'"
            mytable1 = getSQLResult(strQuery1, False)
            PayAmount = 0
            For I = 0 To mytable1.Rows.Count - 1
                PayAmount = PayAmount + CDec(mytable1.Rows(I).Item("DrAmount").ToString)
            Next
            PaidAmount = PayAmount
        Catch ex As Exception
            Throw
        End Try

    End Sub
    Private Sub CloseAccountPurchase()
        Try
            ' Runs the same delete as the sales closing, so whichever closing runs first removes
            ' the fully paid dues of both kinds.
            getSQLResult("Delete from tblDuesMaster where FullPaid='Y'", False)
            strQuery = "Select DuesId,CrAmount,InvoiceNo from tblDuesMaster where " & _
                      "(FullPaid='N' and DetailsFrom='Purchase' ) "

            Dim dbSelectCommand As New OleDb.OleDbCommand
            Dim mySqlAdapter As OleDb.OleDbDataAdapter
            Dim i, Cnt As Integer
            mytable = Nothing
            mySqlAdapter = New OleDb.OleDbDataAdapter
            mytable = New DataTable
            dbSelectCommand.CommandType = CommandType.Text
            dbSelectCommand.CommandText = strQuery
            mySqlAdapter.SelectCommand = dbSelectCommand
            mySqlAdapter.SelectCommand.Connection = conSoft
            mySqlAdapter.Fill(mytable)
            Cnt = mytable.Rows.Count
            For i = 0 To Cnt - 1
                DuesId = mytable.Rows(i).Item(0).ToString
                CrAmount = mytable.Rows(i).Item(1).ToString
                InvNo = mytable.Rows(i).Item(2).ToString
                ' InvNo must be set first. A failure here stops the run before this due is
                ' written.
                TotalPaidPurchase()
                ' Balance is the due's CrAmount less the cash-book DrAmount total, for example 800
                ' - 250 = 550, formatted as "550.00".
                CurrBalance = Val(CrAmount) - Val(PaidAmount)
                CurrBalance = Format(CDec(CurrBalance), "0.00")
                ' The result is written into the DrAmount column of the due row.
                Dim Str As String = "Update tblDuesMaster set DrAmount='" & CurrBalance & "'" & " " & " where DuesId='" & Replace(DuesId, "'", "''") & "'"
                If conSoft.State = ConnectionState.Closed Then
                    conSoft.Open()
                End If
                dbSqlCommand = New OleDb.OleDbCommand()
                dbSqlCommand.Connection = conSoft
                dbSqlCommand.CommandText = Str
                dbSqlCommand.CommandType = CommandType.Text
                dbSqlCommand.ExecuteNonQuery()
            Next i
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    Private Sub mnuReporting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuReporting.Click
        ' The default form instance is shown inside this MDI window; the same pattern follows in
        ' the handlers below.
        frmInvestigation.MdiParent = Me
        frmInvestigation.Show()
    End Sub

    Private Sub mnuTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTest.Click
        frmTestMaster.MdiParent = Me
        frmTestMaster.Show()
    End Sub


    Private Sub RemarksToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemarksToolStripMenuItem.Click
        frmRemarks.MdiParent = Me
        frmRemarks.Show()
    End Sub

    Private Sub DrugsListToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DrugsListToolStripMenuItem.Click
        frmDrugLIst.MdiParent = Me
        frmDrugLIst.Show()
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        frmLetter.MdiParent = Me
        frmLetter.Show()
    End Sub

    ''' <summary>
    ''' Checked is read at click time and only one of its two values can hold, so exactly one
    ''' message box appears.
    ''' </summary>
    Private Sub mnuScrolling_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuScrolling.Click
        If mnuScrolling.Checked = True Then
            MsgBox("Ok")
        End If
        If mnuScrolling.Checked = False Then
            MsgBox("Sure")
        End If
    End Sub

    Private Sub PendingReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PendingReportToolStripMenuItem.Click
        frmPendingReport.MdiParent = Me
        frmPendingReport.Show()
    End Sub

    Private Sub mnuSplReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSplReport.Click
        frmSplReport.MdiParent = Me
        frmSplReport.Show()
    End Sub

    Private Sub mnuOutstanding_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuOutstanding.Click
        frmOutstanding.MdiParent = Me
        frmOutstanding.Show()
    End Sub



    Private Sub mnuLedger_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuLedger.Click
        frmLedger2.MdiParent = Me
        frmLedger2.Show()
    End Sub

    Private Sub mnuUpdateNow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuUpdateNow.Click
        frmUpdateNow.MdiParent = Me
        frmUpdateNow.Show()

    End Sub

    Private Sub mnuUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuUpdate.Click
        Dim proc As New Process()
        ' The updater is started from the program folder, and End then stops this process at once
        ' without running form closing events. If Process.Start throws, End is never reached.
        proc.StartInfo.FileName = Application.StartupPath & "\Update.exe"
        proc.Start()
        End
    End Sub


    Private Sub mnuBackupEmail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuBackupEmail.Click
        frmBackupEmail.MdiParent = Me
        frmBackupEmail.Show()
    End Sub
End Class
