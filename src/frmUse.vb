Imports System.Data.OleDb

Partial Public Class frmUse
    Inherits System.Windows.Forms.Form

    '****Declaration of datatable**********

    '----------------------------------------------------------------------

    '----------------------------------------------------------------------

    '*****Declaration of function************
    'For this form
    Private Sub txtNull()

        ' Only an exactly empty field is replaced; a field holding spaces keeps its text.
        If txtMrp.Text = "" Then
            txtMrp.Text = "0"
        End If

        If txtRate.Text = "" Then
            txtRate.Text = "0"
        End If

        If txtDisc.Text = "" Then
            txtDisc.Text = "0"
        End If

        If txtCst.Text = "" Then
            txtCst.Text = "0"
        End If

        If txtSurcharge.Text = "" Then
            txtSurcharge.Text = "0"
        End If

        If txtExice.Text = "" Then
            txtExice.Text = "0"
        End If

        If txtTotal.Text = "" Then
            txtTotal.Text = "0"
        End If

        If txtCstOn.Text = "" Then
            txtCstOn.Text = "0"
        End If

        If txtCstAmount.Text = "" Then
            txtCstAmount.Text = "0"
        End If

        If txtSurOn.Text = "" Then
            txtSurOn.Text = "0"
        End If

        If txtSurAmount.Text = "" Then
            txtSurAmount.Text = "0"
        End If

        If txtExiceOn.Text = "" Then
            txtExiceOn.Text = "0"
        End If

        If txtExiceAmount.Text = "" Then
            txtExiceAmount.Text = "0"
        End If

        If txtVatOn.Text = "" Then
            txtVatOn.Text = "0"
        End If

        If txtVatAmount.Text = "" Then
            txtVatAmount.Text = "0"
        End If

        If txtSplDiscOn.Text = "" Then
            txtSplDiscOn.Text = "0"
        End If

        If txtSplDiscAmount.Text = "" Then
            txtSplDiscAmount.Text = "0"
        End If

        If txtDiscPercent.Text = "" Then
            txtDiscPercent.Text = "0"
        End If

        If txtDiscOn.Text = "" Then
            txtDiscOn.Text = "0"
        End If

        If txtDiscAmount.Text = "" Then
            txtDiscAmount.Text = "0"
        End If

        If txtLessCNAmount.Text = "" Then
            txtLessCNAmount.Text = "0"
        End If

        If txtAddFrightAmount.Text = "" Then
            txtAddFrightAmount.Text = "0"
        End If


        If txtPaybleAmount.Text = "" Then
            txtPaybleAmount.Text = "0"
        End If

        '**************************************************

        If CstOn = "" Then
            CstOn = "0"
        End If

        If CstValue = "" Then
            CstValue = "0"
        End If


        If SurchargeOn = "" Then
            SurchargeOn = "0"
        End If

        If SurchargeValue = "" Then
            SurchargeValue = "0"
        End If

        If ExiceOn = "" Then
            ExiceOn = "0"
        End If

        If ExiceValue = "" Then
            ExiceValue = "0"
        End If

        If VatOn = "" Then
            VatOn = "0"
        End If

        If VatValue = "" Then
            VatValue = "0"
        End If

        If DiscValue = "" Then
            DiscValue = "0"
        End If

        If SplDiscOn = "" Then
            SplDiscOn = "0"
        End If

        If SplDiscValue = "" Then
            SplDiscValue = "0"
        End If

        If FlatRate = "" Then
            FlatRate = "0"
        End If

        If RoundOff = "" Then
            RoundOff = "0"
        End If

        ' A nonblank free quantity other than "0" sets the "+" marker, and exactly "0" clears it.
        ' A blank txtFree is not zero-filled above, so Plus keeps its previous value.
        If txtFree.Text <> "" And txtFree.Text <> "0" Then
            Plus = "+"
        ElseIf txtFree.Text = "0" Then
            Plus = ""
        End If

    End Sub

    'Move To Last Record******************
    Private Function MoveLast() As String

        ' If no invoice matches DetailsFrom, max returns NULL and the number box is left blank.
        strQuery = "Select max(InvNo) from tblSalesMaster where DetailsFrom= '" & DetailsFromSales & "' "

        Dim adp As OleDbDataAdapter
        Dim sCmd As OleDbCommand
        Dim myDataSet As New DataSet
        Dim Strgdata As String

        sCmd = New OleDbCommand(strQuery, conSoft)
        adp = New OleDbDataAdapter(sCmd)
        adp.Fill(myDataSet)
        ' ExecuteScalar needs conSoft to be open already. Each call runs the query again.
        Strgdata = IIf(IsDBNull(sCmd.ExecuteScalar), "", sCmd.ExecuteScalar)
        txtInvNo.Text = Strgdata

        ' The caller gets the text of the number box, so "" means no invoice was found.
        Return txtInvNo.Text

    End Function

    'MoveFirst Record*******************
    Private Function MoveFirst() As String

        ' If no invoice matches DetailsFrom, min returns NULL and the number box is left blank.
        strQuery = "Select Min(InvNo) from tblSalesMaster where DetailsFrom= '" & DetailsFromSales & "' "

        Dim adp As OleDbDataAdapter
        Dim sCmd As OleDbCommand
        Dim myDataSet As New DataSet
        Dim Strgdata As String

        sCmd = New OleDbCommand(strQuery, conSoft)
        adp = New OleDbDataAdapter(sCmd)
        adp.Fill(myDataSet)
        ' ExecuteScalar needs conSoft to be open already. Each call runs the query again.
        Strgdata = IIf(IsDBNull(sCmd.ExecuteScalar), "", sCmd.ExecuteScalar)
        txtInvNo.Text = Strgdata

        Return txtInvNo.Text

    End Function

    'Count how many bills is credit through a account Number**************
    Private Sub CountCreditBillQty()
        Try

            ' Quotes in the account number are doubled so they stay inside the SQL literal. Only
            ' dues with FullPaid = 'N' are counted.
            strQuery = "select count(*) from tblDuesMaster where AccountNo ='" & txtAccountNo.Text.Replace("'", "''") & "' and FullPaid  = 'N'  "
            mytable = getSQLResult(strQuery, False)
            ' count(*) always returns one row, so Rows(0) exists and holds 0 when the account has
            ' no unpaid bills.
            CreditBillQty = mytable.Rows(0).Item(0)

        Catch ex As Exception
            ' On failure the message is shown and CreditBillQty keeps its previous value.
            MsgBox(ex.Message)

        End Try

    End Sub

    'Count Item*********************
    Private Sub CountItem()
        Try

            ' Quotes in the invoice number are doubled so they stay inside the SQL literal.
            strQuery = "select count(*) from tblSalesDetails where InvNo ='" & txtInvNo.Text.Replace("'", "''") & "'  "
            mytable = getSQLResult(strQuery, False)
            ' An invoice with no detail lines shows "0" here.
            txtItems.Text = mytable.Rows(0).Item(0)

        Catch ex As Exception
            ' On failure the message is shown and txtItems keeps its previous text.
            MsgBox(ex.Message)

        End Try

    End Sub

    '-------------------------------------------------

End Class
