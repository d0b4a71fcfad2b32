' Supports the purchase form with helper routines: it lists a party's earlier purchases of the
' current product in a read-only grid, pads or formats the amount text boxes and the form-level
' rate strings, fetches the highest or lowest purchase number for the current DetailsFromPurchase,
' and counts the line items of the shown purchase. Every query is built by concatenation with
' single quotes doubled through Replace. fillLastPurchase and CountItem both write the shared
' mytable field, while MoveFirst and MoveLast query conSoft directly and put their result into
' txtPurNo.
Imports System.Data.OleDb
Partial Public Class frmPurchase
    Inherits System.Windows.Forms.Form

#Region "Declaration For Print"
#End Region

#Region "Procedures"

    Private Sub fillLastPurchase()
        Try
            gridLastRate.Refresh()
            ' Rows match both the party account and the product, in Id order, so the grid shows
            ' earlier purchase lines oldest-first by Id.
            strQuery = "select InvNo,Dated,Mrp,SalesRate as [Rate],Qty,Free,Rpl,Scheme1,Scheme2 from tblPurchaseDetails where AccountNo='" & Replace(txtAccountNo.Text, "'", "''") & "' and ProductId = '" & Replace(ProductId, "'", "''") & "' Order by Id "
            mytable = getSQLResult(strQuery, False)
            gridLastRate.DataSource = mytable
            ' One width per selected column, in query order: InvNo 60, Dated 70, Mrp 50, Rate 80,
            ' Qty 40, Free 40, Rpl 40, Scheme1 50, Scheme2 50.
            Dim gridwidth() As Integer = {60, 70, 50, 80, 40, 40, 40, 50, 50}, Grd As DataGrid = gridLastRate
            SetGridColWidth(mytable, Grd, gridwidth, "Ralridex")
            gridLastRate = Grd
            gridLastRate.ReadOnly = True
        Catch ex As Exception
            ' If the query fails before the DataSource line, the grid keeps whatever it showed
            ' before.
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub txtFormat()
        ' Empty boxes are skipped, but non-numeric text such as "abc" makes CDec throw, and
        ' nothing here catches it. Values are rounded to two places, e.g. "12.5" becomes "12.50"
        ' and "3.456" becomes "3.46".
        If txtMrp.Text <> "" Then txtMrp.Text = Format(CDec(txtMrp.Text), "0.00")
        If txtRate.Text <> "" Then txtRate.Text = Format(CDec(txtRate.Text), "0.00")
        If txtDisc.Text <> "" Then txtDisc.Text = Format(CDec(txtDisc.Text), "0.00")
        If txtCst.Text <> "" Then txtCst.Text = Format(CDec(txtCst.Text), "0.00")
        If txtSurcharge.Text <> "" Then txtSurcharge.Text = Format(CDec(txtSurcharge.Text), "0.00")
        If txtExice.Text <> "" Then txtExice.Text = Format(CDec(txtExice.Text), "0.00")
        If txtTotal.Text <> "" Then txtTotal.Text = Format(CDec(txtTotal.Text), "0.00")
        If txtCstOn.Text <> "" Then txtCstOn.Text = Format(CDec(txtCstOn.Text), "0.00")
        If txtCstAmount.Text <> "" Then txtCstAmount.Text = Format(CDec(txtCstAmount.Text), "0.00")
        If txtSurOn.Text <> "" Then txtSurOn.Text = Format(CDec(txtSurOn.Text), "0.00")
        If txtSurAmount.Text <> "" Then txtSurAmount.Text = Format(CDec(txtSurAmount.Text), "0.00")
        If txtExiceOn.Text <> "" Then txtExiceOn.Text = Format(CDec(txtExiceOn.Text), "0.00")
        If txtExiceAmount.Text <> "" Then txtExiceAmount.Text = Format(CDec(txtExiceAmount.Text), "0.00")
        If txtVatOn.Text <> "" Then txtVatOn.Text = Format(CDec(txtVatOn.Text), "0.00")
        If txtVatAmount.Text <> "" Then txtVatAmount.Text = Format(CDec(txtVatAmount.Text), "0.00")
        If txtSplDiscOn.Text <> "" Then txtSplDiscOn.Text = Format(CDec(txtSplDiscOn.Text), "0.00")
        If txtSplDiscAmount.Text <> "" Then txtSplDiscAmount.Text = Format(CDec(txtSplDiscAmount.Text), "0.00")
        If txtDiscPercent.Text <> "" Then txtDiscPercent.Text = Format(CDec(txtDiscPercent.Text), "0.00")
        If txtDiscOn.Text <> "" Then txtDiscOn.Text = Format(CDec(txtDiscOn.Text), "0.00")
        If txtDiscAmount.Text <> "" Then txtDiscAmount.Text = Format(CDec(txtDiscAmount.Text), "0.00")
        If txtLessCNAmount.Text <> "" Then txtLessCNAmount.Text = Format(CDec(txtLessCNAmount.Text), "0.00")
        If txtAddFrightAmount.Text <> "" Then txtAddFrightAmount.Text = Format(CDec(txtAddFrightAmount.Text), "0.00")
        If txtPaybleAmount.Text <> "" Then txtPaybleAmount.Text = Format(CDec(txtPaybleAmount.Text), "0.00")
    End Sub

    Private Sub txtNull()
        ' Blank boxes become "0" so later numeric conversions of these fields do not fail on empty
        ' text.
        If txtMrp.Text = "" Then txtMrp.Text = "0"
        If txtRate.Text = "" Then txtRate.Text = "0"
        If txtDisc.Text = "" Then txtDisc.Text = "0"
        If txtCst.Text = "" Then txtCst.Text = "0"
        If txtSurcharge.Text = "" Then txtSurcharge.Text = "0"
        If txtExice.Text = "" Then txtExice.Text = "0"
        If txtTotal.Text = "" Then txtTotal.Text = "0"
        If txtCstOn.Text = "" Then txtCstOn.Text = "0"
        If txtCstAmount.Text = "" Then txtCstAmount.Text = "0"
        If txtSurOn.Text = "" Then txtSurOn.Text = "0"
        If txtSurAmount.Text = "" Then txtSurAmount.Text = "0"
        If txtExiceOn.Text = "" Then txtExiceOn.Text = "0"
        If txtExiceAmount.Text = "" Then txtExiceAmount.Text = "0"
        If txtVatOn.Text = "" Then txtVatOn.Text = "0"
        If txtVatAmount.Text = "" Then txtVatAmount.Text = "0"
        If txtSplDiscOn.Text = "" Then txtSplDiscOn.Text = "0"
        If txtSplDiscAmount.Text = "" Then txtSplDiscAmount.Text = "0"
        If txtDiscPercent.Text = "" Then txtDiscPercent.Text = "0"
        If txtDiscOn.Text = "" Then txtDiscOn.Text = "0"
        If txtDiscAmount.Text = "" Then txtDiscAmount.Text = "0"
        If txtLessCNAmount.Text = "" Then txtLessCNAmount.Text = "0"
        If txtAddFrightAmount.Text = "" Then txtAddFrightAmount.Text = "0"
        If txtPaybleAmount.Text = "" Then txtPaybleAmount.Text = "0"

        ' The form-level rate and base strings get the same "0" default as the text boxes.
        If CstOn = "" Then CstOn = "0"
        If CstValue = "" Then CstValue = "0"
        If SurchargeOn = "" Then SurchargeOn = "0"
        If SurchargeValue = "" Then SurchargeValue = "0"
        If ExiceOn = "" Then ExiceOn = "0"
        If ExiceValue = "" Then ExiceValue = "0"
        If VatOn = "" Then VatOn = "0"
        If VatValue = "" Then VatValue = "0"
        If DiscValue = "" Then DiscValue = "0"
        If SplDiscOn = "" Then SplDiscOn = "0"
        If SplDiscValue = "" Then SplDiscValue = "0"
        If FlatRate = "" Then FlatRate = "0"
        If RoundOff = "" Then RoundOff = "0"

        ' Plus becomes "+" for any non-empty free quantity other than exactly "0". "0" clears it,
        ' and empty text leaves its previous value unchanged.
        If txtFree.Text <> "" AndAlso txtFree.Text <> "0" Then
            Plus = "+"
        ElseIf txtFree.Text = "0" Then
            Plus = ""
        End If
    End Sub

    Private Function MoveLast() As String
        ' If no purchase exists for this DetailsFrom value, MAX returns NULL and txtPurNo is set
        ' to "".
        strQuery = "Select max(PurNo) from tblPurchaseMaster where DetailsFrom= '" + Replace(DetailsFromPurchase, "'", "''") + "' "
        Dim myCommand As OleDbCommand
        Dim myAdapter As OleDbDataAdapter
        Dim myDataset As New DataSet
        Dim no As String
        myCommand = New OleDbCommand(strQuery, conSoft)
        myAdapter = New OleDbDataAdapter(myCommand)
        myAdapter.Fill(myDataset)
        ' ExecuteScalar runs the query once for the null test and again for the value, and it
        ' needs conSoft already open.
        no = CStr(IIf(IsDBNull(myCommand.ExecuteScalar()), "", myCommand.ExecuteScalar()))
        txtPurNo.Text = no
        Return txtPurNo.Text
    End Function

    Private Function MoveFirst() As String
        ' Same as MoveLast but with MIN, so an empty table also yields "".
        strQuery = "Select Min(PurNo) from tblPurchaseMaster where DetailsFrom= '" + Replace(DetailsFromPurchase, "'", "''") + "' "
        Dim myCommand As OleDbCommand
        Dim myAdapter As OleDbDataAdapter
        Dim myDataset As New DataSet
        Dim no As String
        myCommand = New OleDbCommand(strQuery, conSoft)
        myAdapter = New OleDbDataAdapter(myCommand)
        myAdapter.Fill(myDataset)
        no = CStr(IIf(IsDBNull(myCommand.ExecuteScalar()), "", myCommand.ExecuteScalar()))
        txtPurNo.Text = no
        Return txtPurNo.Text
    End Function

    Private Sub CountItem()
        Try
            ' Only PurNo is filtered, not DetailsFrom. count(*) always returns one row, so Rows(0)
            ' exists and gives "0" when there are no lines.
            strQuery = "select count(*) from tblPurchaseDetails where PurNo ='" & Replace(txtPurNo.Text, "'", "''") & "'  "
            mytable = getSQLResult(strQuery, False)
            txtItems.Text = CType(mytable.Rows(0).Item(0), String)
        Catch ex As Exception
            ' On failure txtItems keeps its previous value.
            MsgBox(ex.Message)
        End Try
    End Sub


#End Region


End Class
