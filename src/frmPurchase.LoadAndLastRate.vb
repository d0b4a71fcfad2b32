Imports System.Data.OleDb
Imports System.Math
Imports System.Object
Imports System.Drawing.Printing
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System.Data.DataTable
Partial Public Class frmPurchase
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Adds up DrAmount over every tblCashBook row whose AgainstInvNo equals InvNo, then stores the
    ''' sum in TotalPaid and returns it. For example, rows of 100 and 250.50 give 350.50, and no
    ''' rows give 0. mytable1 is replaced by these rows.
    ''' </summary>
    Private Function CurrentLedger()
        Dim i As Decimal
        Dim j As Decimal
        Dim k As Decimal
        Try
            strQuery1 = "select DrAmount from tblCashBook where AgainstInvNo = ?"
            Dim ledgerCommand As New OleDbCommand(strQuery1, conSoft)
            ledgerCommand.Parameters.AddWithValue("@AgainstInvNo", InvNo)
            Dim ledgerTable As New DataTable
            Dim ledgerAdapter As New OleDbDataAdapter(ledgerCommand)
            ledgerAdapter.Fill(ledgerTable)
            mytable1 = ledgerTable
            k = 0
            For i = 0 To mytable1.Rows.Count - 1
                ' Each DrAmount is read as text and then converted to Decimal. A null or
                ' non-numeric value makes the conversion throw, and the Catch passes that
                ' exception on to the caller.
                j = mytable1.Rows(i).Item("DrAmount").ToString
                k = k + j
            Next
            TotalPaid = k
            CurrentLedger = TotalPaid
        Catch ex As Exception
            Throw
        End Try
    End Function
    ''' <summary>
    ''' Marks the purchase in txtPurNo as deleted by setting DeleteMode to 'Y', first on its master
    ''' row and then on its detail rows, after the user confirms. The two updates run separately, so
    ''' if the second one fails, the master row stays marked and only a message is shown.
    ''' </summary>
    Private Sub DeleteMode()
        Dim result As DialogResult
        Dim mydate As String
        Try
            result = MessageBox.Show("Do you want to delete the record ?", "Soft", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If result = DialogResult.No Then
                Exit Sub
            End If
            ' Now is turned into a string in the current culture's date format before it is
            ' stored.
            mydate = Now
            strQuery = "update tblPurchaseMaster set DeleteMode='Y',DateTime1=?" & " where PurNo=?  "
            dbSqlCommand = New OleDbCommand
            dbSqlCommand.Connection = conSoft
            dbSqlCommand.CommandText = strQuery
            dbSqlCommand.CommandType = CommandType.Text
            ' OleDb parameters bind by position, not by name, so DateTime1 must be added before
            ' PurNo to match the order of the ? marks.
            dbSqlCommand.Parameters.AddWithValue("@DateTime1", mydate)
            dbSqlCommand.Parameters.AddWithValue("@PurNo", txtPurNo.Text)
            dbSqlCommand.ExecuteNonQuery()
            strQuery = "update tblPurchaseDetails set DeleteMode='Y'" & " where PurNo=?  "
            dbSqlCommand = New OleDbCommand
            dbSqlCommand.Connection = conSoft
            dbSqlCommand.CommandText = strQuery
            dbSqlCommand.CommandType = CommandType.Text
            dbSqlCommand.Parameters.AddWithValue("@PurNo", txtPurNo.Text)
            dbSqlCommand.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub frmPurchase_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.cmdOut.Text = "O&ut"

            txtFlatRate.Visible = False
            ' The VAT defaults of 4 and 12.5 apply only when the values are blank, so values set
            ' before the form loads are kept.
            If PurVat = "" Then
                PurVat = "4"
            End If
            If PurVatFood = "" Then
                PurVatFood = "12.5"
            End If
            If DetailsFromPurchase = "" Then
                DetailsFromPurchase = "Invoice"
                Me.cboDetailsFrom.Text = "Invoice"
            End If
            ' fillgrid and loadindividualSubmit both read txtPurNo, so they run after MoveLast and
            ' use the PurNo it leaves there.
            MoveLast()
            OnlyRead(True)
            fillgrid()
            ' The master row must match both the current purchase type and the PurNo. If none
            ' matches, loadindividualSubmit blanks txtPurNo and the cleared fields.
            Me.loadindividualSubmit("select * from tblPurchaseMaster  where DetailsFrom= '" & DetailsFromPurchase & "'and PurNo = '" & txtPurNo.Text & "'  ")
            ' The combo flags start out false here. The GotFocus handlers set them to true when
            ' each list is opened.
            FlagcomboAccount = False
            FlagcomboProduct = False
            flagGridClick = False
            txtFormat()
            lblMsg.Text = ""
            cmdNew.Focus()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the first returned purchase line into the last-purchase boxes. When there is no row,
    ''' the text boxes are emptied but DtpLSDate keeps its previous date.
    ''' </summary>
    Private Sub loadindividualLastRate(ByVal strsql As String)
        Try
            Dim dscustomers As New DataSet
            Dim drrow As DataRow
            dscustomers.Clear()
            Dim obj As OleDbDataAdapter
            obj = New OleDbDataAdapter(strsql, conSoft)
            obj.Fill(dscustomers, "tblPurchaseDetails")
            If dscustomers.Tables("tblPurchaseDetails").Rows.Count > 0 Then
                drrow = dscustomers.Tables("tblPurchaseDetails").Rows(0)
                Me.txtLSInvNo.Text = drrow("InvNo").ToString
                Me.DtpLSDate.Value = drrow("Dated").ToString
                Me.txtLSMrp.Text = drrow("Mrp").ToString
                Me.txtLSRate.Text = drrow("SalesRate").ToString
                Me.txtLSQty.Text = drrow("Qty").ToString
                Me.txtLSFree.Text = drrow("Free").ToString
                Me.txtLSRpl.Text = drrow("Rpl").ToString
                Me.txtLSScheme1.Text = drrow("Scheme1").ToString
                Me.txtLSScheme2.Text = drrow("Scheme2").ToString
                Exit Sub
            Else
                Me.txtLSInvNo.Text = "" : Me.txtLSMrp.Text = "" : Me.txtLSRate.Text = "" : Me.txtLSQty.Text = ""
                Me.txtLSFree.Text = "" : Me.txtLSRpl.Text = "" : Me.txtLSScheme1.Text = "" : Me.txtLSScheme2.Text = ""
            End If
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try

    End Sub
    ''' <summary>
    ''' Finds the highest tblPurchaseDetails Id for this account and product, then loads that line.
    ''' For example, Ids 12 and 47 give 47. txtLSInvNo holds 47 only until loadindividualLastRate
    ''' overwrites it with that row's InvNo.
    ''' </summary>
    Private Sub SearchLastRate()
        Dim obj As OleDbDataAdapter
        Dim dbSqlCommand As OleDbCommand
        Dim ds As DataSet
        Try
            strQuery = "Select max(Id) from tblPurchaseDetails where AccountNo= ? and ProductId=? "
            ds = New DataSet
            dbSqlCommand = New OleDbCommand(strQuery, conSoft)
            dbSqlCommand.Parameters.AddWithValue("@AccountNo", txtAccountNo.Text)
            dbSqlCommand.Parameters.AddWithValue("@ProductId", ProductId)
            obj = New OleDbDataAdapter(dbSqlCommand)
            obj.Fill(ds)
            ' MAX returns DBNull when nothing matches, which becomes "", so no line is loaded and
            ' the group's visibility is left as it was. IIf evaluates both branches, so the scalar
            ' query runs twice.
            txtLSInvNo.Text = IIf(IsDBNull(dbSqlCommand.ExecuteScalar), "", dbSqlCommand.ExecuteScalar)
            If txtLSInvNo.Text <> "" Then
                GroupLastSale.Visible = True
                loadindividualLastRate("Select * from tblPurchaseDetails where Id=" & txtLSInvNo.Text & " ")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Lists every purchase line of the current product, whatever the account, oldest Id first. It
    ''' replaces mytable with these rows.
    ''' </summary>
    Private Sub fillLastPurchaseAll()
        Dim Wis() As Integer
        Try
            gridLastRate.Refresh()
            strQuery = "select Prefix,InvNo,Dated,Mrp,SalesRate as [Rate],Qty,Free,Rpl,Scheme1,Scheme2 " & _
                       "from tblPurchaseDetails where ProductId = ? Order by Id "
            Dim historyCommand As New OleDbCommand(strQuery, conSoft)
            historyCommand.Parameters.AddWithValue("@ProductId", ProductId)
            Dim historyTable As New DataTable
            Dim historyAdapter As New OleDbDataAdapter(historyCommand)
            historyAdapter.Fill(historyTable)
            mytable = historyTable


            gridLastRate.DataSource = mytable
            ' There are ten widths, one for each selected column in select order, so the query and
            ' this list must change together.
            Wis = New Integer() {40, 60, 70, 50, 80, 40, 40, 40, 50, 50}
            Call SetGridColWidth(mytable, gridLastRate, Wis, "DemoUser")
            gridLastRate.ReadOnly = True


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
