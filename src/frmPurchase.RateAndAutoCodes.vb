' Works out a purchase line's per-unit net rate and its tax breakdown, hands out the next codes
' for purchase documents, dues, challans, line serials and stock batches, and writes the line's
' batch into tblStockMaster. ActualRate reads the line's text boxes and fills the form-level
' VatOn/VatValue, Cst, Surcharge, Exice and SplDisc pairs, plus FlatRate and txtFlatRate. Each
' AutoCode function reads a column maximum over conSoft and returns the next code through the
' shared var field. SaveBatch stores txtFlatRate as NetRate, so ActualRate needs to run first. On
' insert, SaveBatch takes a fresh BatchId from AutoCodeBatch, and every routine overwrites the
' shared strQuery.
Partial Public Class frmPurchase
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Resets every tax base, amount and VatMark first; the VAT type in cboVat then picks one pair
    ''' to fill and copies it into VatOn and VatValue, so figures from an earlier line are not
    ''' carried over.
    ''' </summary>
    Private Sub ActualRate()
        Dim str, str2 As String
        Dim TestCase As Integer
        Dim Fexcise As String
        Dim tRate As Decimal
        tRate = 0
        Dim VatPerUnit As Decimal
        Dim Temptotal As Decimal = 0
        VatPerUnit = 0
        VatMark = ""
        VatOn = "0"
        VatValue = "0"

        VatOn4M = "0"
        Vat4MValue = "0"

        VatOn4 = "0"
        Vat4Value = "0"

        VatOn12 = "0"
        Vat12Value = "0"

        SurchargeOn = "0"
        SurchargeValue = "0"

        ExiceOn = "0"
        ExiceValue = "0"

        CstOn = "0"
        CstValue = "0"

        SplDiscOn = "0"
        SplDiscValue = "0"
        ' Units billed plus free units; both the VAT per unit and the final rate are spread over
        ' this total.
        TestCase = CInt(Val(txtQty.Text + Val(txtFree.Text)))
        If cboVat.Text = "PVI" Then 'Paid VAT in mrp
            ''''''' *.'''''''''''
            Temptotal = CDec(Val(txtMrp.Text - Val((txtMrp.Text * 4.76) / 100)))
            ' For PVI the base is the MRP less 4.76 percent of itself, and PurVat is applied to
            ' that base; both base and VAT are worked per unit and then multiplied by TestCase.
            VatOn4M = Val(TestCase) * Temptotal
            Temptotal = Temptotal * PurVat / 100
            Vat4MValue = Val(Temptotal) * Val(TestCase)
            VatOn = VatOn4M
            VatValue = Vat4MValue
            VatMark = "*."
        ElseIf cboVat.Text = "PVM" Then
            ''''''''''' *'''''''''''
            Temptotal = CDec(Val(txtMrp.Text))
            VatOn4M = Val(TestCase) * Temptotal
            Temptotal = Temptotal * PurVat / 100
            Vat4MValue = Val(Temptotal) * Val(TestCase)
            VatOn = VatOn4M
            VatValue = Vat4MValue
            VatMark = "*"
        ElseIf cboVat.Text = "PVF" Then 'Paid VAT is food material
            '''''''''''' **'''''''''''
            VatOn12 = Val(txtRate.Text) * Val(TestCase)
            ' For PVF the base is rate times units, but the VAT is taken on the line amount at the
            ' separate PurVatFood rate.
            Vat12Value = Val(txtAmount.Text * PurVatFood) / 100
            VatOn = VatOn12
            VatValue = Vat12Value
            VatMark = "**"
        ElseIf cboVat.Text = "PVT" Then 'Paid VAT in Rate
            '''''''''''' *:'''''''''''
            VatOn4 = Val(txtAmount.Text)
            Vat4Value = Val(txtAmount.Text * PurVat) / 100
            VatOn = VatOn4
            VatValue = Vat4Value
            VatMark = "*:"
        End If
        ' Turns the VAT into a per-unit figure; for example, a VatValue of 24 over 10 billed and 2
        ' free units gives 2 per unit.
        VatPerUnit = Val(VatValue) / Val(TestCase)


        ' A CST, surcharge, excise or discount box counts as absent when it is empty or reads
        ' exactly "0.00" or "0.0000"; the percentages are charged on the line amount.
        If txtCst.Text <> "0.00" And txtCst.Text <> "0.0000" And txtCst.Text <> "" Then
            tRate = Val(txtCst.Text)
            CstOn = Val(txtAmount.Text)
            CstValue = Val(txtAmount.Text) * Val(txtCst.Text) / 100
            str = "#:"
            ' With CST present the surcharge percent is added to it, so tRate holds their sum.
            If txtSurcharge.Text <> "0.00" And txtSurcharge.Text <> "0.0000" And txtSurcharge.Text <> "" Then
                tRate = tRate + Val(txtSurcharge.Text)
                SurchargeOn = Val(txtAmount.Text)
                SurchargeValue = Val(txtAmount.Text) * Val(txtSurcharge.Text) / 100
                str2 = "#"
            End If
        Else
            If txtSurcharge.Text <> "0.00" And txtSurcharge.Text <> "0.0000" And txtSurcharge.Text <> "" Then
                tRate = Val(txtSurcharge.Text)
                SurchargeOn = Val(txtAmount.Text)
                SurchargeValue = Val(txtAmount.Text) * Val(txtSurcharge.Text) / 100
                str2 = "#"
            End If
        End If
        ' Only one discount is taken off tRate: txtDisc wins, and txtDiscPercent is used only when
        ' txtDisc is absent; only txtDisc also records a SplDisc base and amount.
        If txtDisc.Text <> "" And txtDisc.Text <> "0.00" And txtDisc.Text <> "0.0000" Then
            SplDiscOn = Val(txtAmount.Text)
            SplDiscValue = Val(txtAmount.Text) * Val(txtDisc.Text) / 100
            tRate = Val(tRate) - Val(txtDisc.Text)
        Else
            If txtDiscPercent.Text <> "" Then
                tRate = Val(tRate) - Val(txtDiscPercent.Text)
            End If
        End If
        ' tRate is a net percent on the rate; with rate 100, CST 2, surcharge 1 and discount 5,
        ' tRate is -2 and FlatRate becomes 98 before VAT.
        FlatRate = Val(txtRate.Text + Val(txtRate.Text * tRate) / 100)
        FlatRate = Val(FlatRate) + Val(VatPerUnit)
        If txtExice.Text <> "0.00" And txtExice.Text <> "0.0000" And txtExice.Text <> "" Then
            ' Excise is a flat amount per unit added to the rate, and its value is counted on
            ' billed quantity only.
            FlatRate = Val(FlatRate) + Val(txtExice.Text)
            ExiceOn = Val(txtAmount.Text)
            ExiceValue = Val(txtQty.Text) * Val(txtExice.Text)
            Fexcise = "#."
        End If
        ' The cost of the billed units is spread over billed plus free; for example, 105 per unit
        ' with 10 billed and 2 free gives 1050 / 12 = 87.50.
        FlatRate = Val(Val(FlatRate) * Val(txtQty.Text)) / Val(TestCase)
        txtFlatRate.Text = Format(CDec(FlatRate), "0.00")
        ' Marks join in a fixed order: the VAT mark, then surcharge "#", excise "#.", and CST
        ' "#:"; a part left unset adds nothing.
        VatMark = VatMark & str2 & Fexcise & str
    End Sub
    ''' <summary>
    ''' Next line serial within the current txtPurNo: one more than the stored maximum, or 1 when
    ''' the purchase has no lines yet.
    ''' </summary>
    Private Function AutoCodeSl() As String
        strQuery = "Select max(Sl) from tblPurchaseDetails where PurNo=?  "
        Dim dsFetchAutoCode As New DataSet
        Dim dbSqlCommand As New OleDb.OleDbCommand(strQuery, conSoft)
        dbSqlCommand.Parameters.AddWithValue("?", txtPurNo.Text)
        Dim dbSqlDataAdapter As New OleDb.OleDbDataAdapter(dbSqlCommand)
        dbSqlDataAdapter.Fill(dsFetchAutoCode)
        Dim strCode As String
        ' ExecuteScalar needs conSoft already open; a NULL maximum, as when no row matches,
        ' becomes an empty string.
        strCode = IIf(IsDBNull(dbSqlCommand.ExecuteScalar()), "", dbSqlCommand.ExecuteScalar())
        If strCode = "" Then
            var = "1"
        Else
            var = strCode
            ' Adding 1 to the text converts it to a number, so "07" gives 8.
            var = var + 1
        End If
        ' Serials under 10 are padded to two digits, so 8 becomes "08"; from 10 on they are
        ' returned unpadded.
        If CInt(var) < 10 Then
            var = var.PadLeft(2, "0")
        End If
        dbSqlDataAdapter.Dispose()
        dsFetchAutoCode.Dispose()
        dbSqlCommand.Dispose()
        Return var
    End Function
    ''' <summary>
    ''' Next purchase number for the document kind in DetailsFromPurchase; each kind is counted
    ''' separately.
    ''' </summary>
    Private Function AutoCodePurNo() As String
        strQuery = "Select max(PurNo) from tblPurchaseMaster where DetailsFrom= ? "
        Dim dsFetchAutoCode As New DataSet
        Dim dbSqlCommand As New OleDb.OleDbCommand(strQuery, conSoft)
        dbSqlCommand.Parameters.AddWithValue("?", If(DetailsFromPurchase, ""))
        Dim dbSqlDataAdapter As New OleDb.OleDbDataAdapter(dbSqlCommand)
        dbSqlDataAdapter.Fill(dsFetchAutoCode)
        Dim strCode As String
        strCode = IIf(IsDBNull(dbSqlCommand.ExecuteScalar()), "", dbSqlCommand.ExecuteScalar())
        If strCode = "" Then
            ' The first number for each kind uses its own letter; for any other kind, var is not
            ' assigned here and keeps what it last held.
            If DetailsFromPurchase = "Invoice" Then
                var = "I00001"
            ElseIf DetailsFromPurchase = "Purchase" Then
                var = "P00001"
            ElseIf DetailsFromPurchase = "Challan" Then
                var = "C00001"
            ElseIf DetailsFromPurchase = "Net Purchase" Then
                var = "N00001"
            ElseIf DetailsFromPurchase = "Pack Slip" Then
                var = "S00001"
            End If
        Else
            var = strCode
            ' Keeps the stored letter and increments the rest, so "P00042" becomes "P00043"; the
            ' five-digit padding keeps the text maximum in numeric order.
            Dim Prefix As String = Mid(var, 1, 1)
            Dim Digits As String = Mid(var, 2, var.Length)
            var = Digits + 1
            var = Format(CInt(var), "00000")
            var = Prefix + var
        End If
        dbSqlDataAdapter.Dispose()
        dsFetchAutoCode.Dispose()
        dbSqlCommand.Dispose()
        Return var
    End Function
    ''' <summary>
    ''' Dues ids run across the whole table and always take the letter D, so "D00009" is followed by
    ''' "D00010".
    ''' </summary>
    Private Function AutoCodeDuesId() As String
        strQuery = "Select max(DuesId) from tblDuesMaster "
        Dim dsFetchAutoCode As New DataSet
        Dim dbSqlCommand As New OleDb.OleDbCommand(strQuery, conSoft)
        Dim dbSqlDataAdapter As New OleDb.OleDbDataAdapter(dbSqlCommand)
        dbSqlDataAdapter.Fill(dsFetchAutoCode)
        Dim strCode As String
        strCode = IIf(IsDBNull(dbSqlCommand.ExecuteScalar()), "", dbSqlCommand.ExecuteScalar())
        If strCode = "" Then
            var = "D00001"
        Else
            var = strCode
            Dim Digits As String = Mid(var, 2, var.Length)
            var = Digits + 1
            Digits = Format(CInt(var), "00000")
            var = "D" + Digits
        End If
        dbSqlDataAdapter.Dispose()
        dsFetchAutoCode.Dispose()
        dbSqlCommand.Dispose()
        Return var
    End Function
    ''' <summary>
    ''' Counts within the current DetailsFromPurchase kind like AutoCodePurNo, but always returns a
    ''' C prefix.
    ''' </summary>
    Private Function AutoCodeChallanNo() As String
        strQuery = "Select max(PurNo) from tblPurchaseMaster Where DetailsFrom = ? "
        Dim dsFetchAutoCode As New DataSet
        Dim dbSqlCommand As New OleDb.OleDbCommand(strQuery, conSoft)
        dbSqlCommand.Parameters.AddWithValue("?", If(DetailsFromPurchase, ""))
        Dim dbSqlDataAdapter As New OleDb.OleDbDataAdapter(dbSqlCommand)
        dbSqlDataAdapter.Fill(dsFetchAutoCode)
        Dim strCode As String
        strCode = IIf(IsDBNull(dbSqlCommand.ExecuteScalar()), "", dbSqlCommand.ExecuteScalar())
        If strCode = "" Then
            var = "C00001"
        Else
            var = strCode
            Dim Digits As String = Mid(var, 2, var.Length)
            var = Digits + 1
            Digits = Format(CInt(var), "00000")
            var = "C" + Digits
        End If
        dbSqlDataAdapter.Dispose()
        dsFetchAutoCode.Dispose()
        dbSqlCommand.Dispose()
        Return var
    End Function
    ''' <summary>
    ''' Batch ids run across all of tblStockMaster; the digit width depends on CompanyNature, five
    ''' digits for Retail and six otherwise.
    ''' </summary>
    Private Function AutoCodeBatch() As String
        strQuery = "Select max(BatchId) from tblStockMaster "
        Dim dsFetchAutoCode As New DataSet
        Dim dbSqlCommand As New OleDb.OleDbCommand(strQuery, conSoft)
        Dim dbSqlDataAdapter As New OleDb.OleDbDataAdapter(dbSqlCommand)
        dbSqlDataAdapter.Fill(dsFetchAutoCode)
        Dim strCode As String
        strCode = IIf(IsDBNull(dbSqlCommand.ExecuteScalar()), "", dbSqlCommand.ExecuteScalar())
        If strCode = "" Then
            If CompanyNature = "Retail" Then
                var = "B00001"
            Else
                var = "B000001"
            End If
        Else
            var = strCode
            Dim Prefix As String = Mid(var, 1, 1)
            Dim Digits As String = Mid(var, 2, var.Length)
            var = Digits + 1
            If CompanyNature = "Retail" Then
                Digits = Format(CInt(var), "00000")
            Else
                Digits = Format(CInt(var), "000000")
            End If
            var = Prefix + Digits
        End If
        dbSqlDataAdapter.Dispose()
        dsFetchAutoCode.Dispose()
        dbSqlCommand.Dispose()
        Return var
    End Function

    ''' <summary>
    ''' Blank selling-price and tax boxes are set to "0" so the insert or update gets a value for
    ''' those columns.
    ''' </summary>
    Private Sub SaveBatch()
        If txtSPTD.Text = "" Then
            txtSPTD.Text = "0"
        End If
        If txtSPTS.Text = "" Then
            txtSPTS.Text = "0"
        End If
        If txtSPTR.Text = "" Then
            txtSPTR.Text = "0"
        End If
        If txtSCst.Text = "" Then
            txtSCst.Text = "0"
        End If
        If txtSSurcharge.Text = "" Then
            txtSSurcharge.Text = "0"
        End If
        If txtSExice.Text = "" Then
            txtSExice.Text = "0"
        End If

        Dim temp As String
        ' Opening stock is the billed, free and replacement units together.
        temp = Val(txtQty.Text) + Val(txtFree.Text) + Val(txtRpl.Text)
        Try
            Dim OQty As Integer
            Dim ParamValues As New List(Of Object)
            txtBatchNo.Text = StrConv(txtBatchNo.Text, vbUpperCase, 3)
            ' True inserts a new batch under a fresh id; False updates the batch named by BatchId.
            If flagSaveBatch = True Then
                BatchId = AutoCodeBatch()
                ' Outside Retail the batch is stored with an opening quantity of 0.
                If CompanyNature <> "Retail" Then
                    temp = "0"
                End If
                strQuery = "insert into tblStockMaster(UserIdNew,DetailsFrom,PurNo,Sl,BatchId,ProductId,ProductName,BatchNo,Exp,OpeningQty,Mrp,PTD,PTS,PTR,PurchaseRate,Marzine,NetRate,OpeningDate,SalesScheme1,SalesScheme2,SalesDisc,Cst,Exice,Surcharge,BatchInInv) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)"
                ' OleDb parameters are positional, so this list must match the column list one for
                ' one; var2 is written as Sl.
                ParamValues.AddRange(New Object() {If(UserId, ""), If(DetailsFromPurchase, ""), txtPurNo.Text, If(var2, ""), If(BatchId, ""), If(ProductId, ""), cboProductName.Text, txtBatchNo.Text, txtExp.Text, temp, txtMrp.Text, txtSPTD.Text, txtSPTS.Text, txtSPTR.Text, txtRate.Text, txtMarzine.Text, txtFlatRate.Text, DtpDate.Text, txtSScheme1.Text, txtSScheme2.Text, txtSDisc.Text, txtSCst.Text, txtSExice.Text, txtSurcharge.Text, txtBatchInInv.Text})
            ElseIf flagSaveBatch = False Then
                OQty = CInt(temp)
                If flagSave = True Then
                    ' When flagSave is set, OldBatchQty, read after loadindividualOldBatchQty runs
                    ' for this BatchId, is added to the new units, so OpeningQty becomes old plus
                    ' new. Single quotes are doubled to keep the id inside the literal.
                    loadindividualOldBatchQty("Select * from tblStockMaster where BatchId='" & If(BatchId, "").Replace("'", "''") & "' ")
                    OQty = CInt(Val(OldBatchQty) + Val(temp))
                End If
                If CompanyNature <> "Retail" Then
                    OQty = CInt("0")
                End If

                strQuery = "update tblStockMaster set UserIdUpdate=?,Exp=?,Mrp=?,PTD=?,PTS=?,PTR=?,PurchaseRate=?,OpeningQty=?,Marzine=?,NetRate=?,FullSale='N' ,SalesScheme1=?,SalesScheme2=?,SalesDisc=?,Cst=?,Exice=?,Surcharge=? ,BatchInInv=? where BatchId= ? "
                ' The last value fills the WHERE BatchId placeholder.
                ParamValues.AddRange(New Object() {If(UserId, ""), txtExp.Text, txtMrp.Text, txtSPTD.Text, txtSPTS.Text, txtSPTR.Text, txtRate.Text, OQty, txtMarzine.Text, txtFlatRate.Text, txtSScheme1.Text, txtSScheme2.Text, txtSDisc.Text, txtSCst.Text, txtSExice.Text, txtSurcharge.Text, txtBatchInInv.Text, If(BatchId, "")})
            Else
                MsgBox("Invalid Update")
            End If
            ' Opens the connection here if it is closed and leaves it open afterwards.
            If conSoft.State = ConnectionState.Closed Then
                conSoft.Open()
            End If
            ' dbSqlCommand is the form's shared command object and is replaced on every save.
            dbSqlCommand = New OleDb.OleDbCommand
            dbSqlCommand.Connection = conSoft
            dbSqlCommand.CommandText = strQuery
            dbSqlCommand.CommandType = CommandType.Text
            For Each ParamValue As Object In ParamValues
                dbSqlCommand.Parameters.AddWithValue("?", ParamValue)
            Next
            dbSqlCommand.ExecuteNonQuery()
        Catch ex As Exception
            ' Any failure is only shown in a message box; the caller is not told and carries on.
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
