''' <summary>
''' Product Master: adds, changes and deletes the products of tblProductMaster with the columns
''' frmPurchase and frmUse read. A new product also gets its opening batch in tblStockMaster
''' (DetailsFrom 'Opening'), whose OpeningQty is the stock MDIForm and FrmStock count. Delete only
''' marks the product and its batches DeleteMode='Y', so frmRecycleBin can restore them.
''' </summary>
Public Class frmProduct
    ''' <summary>
    ''' Replaced on every Execute call, so after a call it holds only the last statement that ran.
    ''' </summary>
    Dim dbSqlCommand As OleDb.OleDbCommand
    ''' <summary>
    ''' Chooses insert or update in Submit. CmdNew_Click sets it; Load, GridClick and a successful
    ''' Submit clear it.
    ''' </summary>
    Dim flagInsert As Boolean = False
    ''' <summary>
    ''' ProductId of the product on screen. loadindividual and Submit's insert set it, and every
    ''' update and delete uses it as the key. loadindividual empties it when nothing matches.
    ''' </summary>
    Dim Id As String

    Private Sub frmProduct_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The first non-deleted product by name is shown, and Submit stays off until New or Update
        ' is pressed.
        loadindividual("select * from tblProductMaster where DeleteMode='N' order by ProductName")
        cmdSubmit.Enabled = False
        flagInsert = False
        gridView.Visible = False
        cmdClose.Visible = False
        lblMsg.Text = ""
    End Sub

    ''' <summary>
    ''' The next code after the highest one, in Digits digits: "P00041" gives "P00042", an empty
    ''' table "P00001". Batches take frmPurchase's widths (Retail five digits, else six), so both
    ''' screens count on in one sequence.
    ''' </summary>
    Private Function AutoCode(ByVal strSql As String, ByVal Prefix As String, ByVal Digits As Integer) As String
        ' A max over an empty table returns DBNull, and its ToString gives "", which leaves Number
        ' at 1.
        Dim maxCode As String = getSQLResult(strSql, False).Rows(0).Item(0).ToString
        Dim Number As Integer = 1
        ' Mid drops only the first character, whatever the prefix. For example, "B000123" gives
        ' 123 + 1 = 124. Text that is not numeric makes CInt throw into the caller's Try. Once the
        ' count passes the width, Format grows the code: 99999 + 1 gives "P100000".
        If maxCode <> "" Then Number = CInt(Mid(maxCode, 2)) + 1
        Return Prefix & Format(Number, New String("0"c, Digits))
    End Function

    ''' <summary>
    ''' Runs one statement on conSoft, the values filling its ? marks in order.
    ''' </summary>
    Private Sub Execute(ByVal strSql As String, ByVal ParamArray Values() As Object)
        ' The connection is opened on demand and left open for later calls.
        If conSoft.State = ConnectionState.Closed Then conSoft.Open()
        dbSqlCommand = New OleDb.OleDbCommand(strSql, conSoft)
        For Each Value As Object In Values
            ' OleDb parameters are positional, so Values must come in the same order as the ?
            ' marks.
            dbSqlCommand.Parameters.AddWithValue("?", Value)
        Next
        dbSqlCommand.ExecuteNonQuery()
    End Sub

    Private Sub Submit()
        Try
            If txtProductName.Text = "" Then
                MsgBox("Please enter Product Name.")
                txtProductName.Focus()
                Exit Sub
            End If
            ' An empty opening quantity is saved as 0 in both the product row and its opening
            ' batch.
            If txtOpeningQty.Text = "" Then txtOpeningQty.Text = "0"
            If flagInsert = True Then
                ' The count also takes in rows marked DeleteMode 'Y', and it runs only when
                ' inserting, not on update.
                Dim cmdCount As New OleDb.OleDbCommand("select count(ProductName) from tblProductMaster where ProductName = ?", conSoft)
                cmdCount.Parameters.AddWithValue("?", txtProductName.Text)
                If CInt(cmdCount.ExecuteScalar()) > 0 Then
                    MsgBox("Product Name is already exists.")
                    txtProductName.Focus()
                    Exit Sub
                End If
                Id = AutoCode("select max(ProductId) from tblProductMaster", "P", 5)
                ' The 17 values match the 17 ? marks in order. GroupId and CompanyId are written
                ' empty, and Mrp goes only to the stock row.
                Execute("insert into tblProductMaster(UserIdNew,ProductId,ProductName,GroupId,CompanyId,Company,Packing,RackNo,Cases,Highlight," & _
                    "PurchaseRate,MinMarzine,OpeningQty,SalesVat,InvVat,NetSalesVat,PurchaseVat,PurchaseInvVat,NetPurchaseVat,DeleteMode) " & _
                    "values(?,?,?,'','',?,?,?,?,?,?,?,?,?,?,?,?,?,?,'N')", _
                    UserId, Id, txtProductName.Text, txtCompany.Text, txtPacking.Text, txtRackNo.Text, txtCases.Text, txtHighlight.Text, _
                    txtPurchaseRate.Text, txtMinMarzine.Text, txtOpeningQty.Text, txtSalesVat.Text, txtInvVat.Text, txtNetSalesVat.Text, _
                    txtPurchaseVat.Text, txtPurchaseInvVat.Text, txtNetPurchaseVat.Text)
                ' With CompanyNature "Retail" the code is B plus five digits (B00001); otherwise
                ' it is B plus six (B000001).
                Dim BatchId As String = AutoCode("select max(BatchId) from tblStockMaster", "B", IIf(CompanyNature = "Retail", 5, 6))
                ' This is a second statement with no transaction. If it throws, the product row is
                ' already saved without its opening batch, and the catch only shows the message.
                Execute("insert into tblStockMaster(UserIdNew,DetailsFrom,BatchId,ProductId,ProductName,BatchNo,OpeningQty,Mrp,PurchaseRate,OpeningDate,FullSale,DeleteMode) " & _
                    "values(?,'Opening',?,?,?,'',?,?,?,?,'N','N')", _
                    UserId, BatchId, Id, txtProductName.Text, txtOpeningQty.Text, txtMrp.Text, txtPurchaseRate.Text, Today)
                lblMsg.Text = "Save Successfully."
            Else
                ' ProductId and DeleteMode are left as they are; UserIdUpdate records who changed
                ' the row.
                Execute("update tblProductMaster set UserIdUpdate=?,ProductName=?,Company=?,Packing=?,RackNo=?,Cases=?,Highlight=?,PurchaseRate=?,MinMarzine=?," & _
                    "OpeningQty=?,SalesVat=?,InvVat=?,NetSalesVat=?,PurchaseVat=?,PurchaseInvVat=?,NetPurchaseVat=? where ProductId=?", _
                    UserId, txtProductName.Text, txtCompany.Text, txtPacking.Text, txtRackNo.Text, txtCases.Text, txtHighlight.Text, _
                    txtPurchaseRate.Text, txtMinMarzine.Text, txtOpeningQty.Text, txtSalesVat.Text, txtInvVat.Text, txtNetSalesVat.Text, _
                    txtPurchaseVat.Text, txtPurchaseInvVat.Text, txtNetPurchaseVat.Text, Id)
                ' Only the 'Opening' batch follows the edit. Batches from other sources keep their
                ' own name, quantity and rates.
                Execute("update tblStockMaster set ProductName=?,OpeningQty=?,Mrp=?,PurchaseRate=? where ProductId=? and DetailsFrom='Opening'", _
                    txtProductName.Text, txtOpeningQty.Text, txtMrp.Text, txtPurchaseRate.Text, Id)
                lblMsg.Text = "Update Successfully."
            End If
            ' This is reached only on success. After a validation exit or an exception, Submit
            ' stays enabled and flagInsert is kept, so the user can correct the fields and retry.
            cmdNew.Enabled = True
            cmdUpdate.Enabled = True
            cmdDelete.Enabled = True
            cmdGrid.Enabled = True
            cmdSubmit.Enabled = False
            flagInsert = False
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub delete()
        Try
            Dim result As DialogResult = MessageBox.Show("Do you want to delete the record ?", "Soft", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If result = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If
            ' Now is turned into a string here, in the current culture's date format, before it is
            ' stored in DateTime1.
            Dim mydate As String = Now
            Execute("update tblProductMaster set DeleteMode='Y',DateTime1=? where ProductId=?", mydate, Id)
            ' Every batch of the product is marked, not just the opening one, so frmRecycleBin can
            ' bring the whole set back.
            Execute("update tblStockMaster set DeleteMode='Y' where ProductId=?", Id)
            lblMsg.Text = "Delete successfully."
            ' Reloading moves the screen, and Id, to the first remaining product, so a second
            ' delete cannot hit the one just removed.
            loadindividual("select * from tblProductMaster where DeleteMode='N' order by ProductName")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the first product the query returns with its opening batch's Mrp; with none, every
    ''' field and Id are cleared.
    ''' </summary>
    Private Sub loadindividual(ByVal strsql As String, ByVal ParamArray Values() As Object)
        Try
            Dim ds As New DataSet
            Dim row As DataRow
            Dim da As New OleDb.OleDbDataAdapter(strsql, conSoft)
            For Each Value As Object In Values
                da.SelectCommand.Parameters.AddWithValue("?", Value)
            Next
            ' The table is named so that it can be fetched by that name below.
            da.Fill(ds, "tblProductMaster")
            If ds.Tables("tblProductMaster").Rows.Count > 0 Then
                row = ds.Tables("tblProductMaster").Rows(0)
                Id = row("ProductId").ToString
                txtProductName.Text = row("ProductName").ToString
                txtCompany.Text = row("Company").ToString
                txtPacking.Text = row("Packing").ToString
                txtRackNo.Text = row("RackNo").ToString
                txtCases.Text = row("Cases").ToString
                txtHighlight.Text = row("Highlight").ToString
                txtPurchaseRate.Text = row("PurchaseRate").ToString
                txtMinMarzine.Text = row("MinMarzine").ToString
                txtOpeningQty.Text = row("OpeningQty").ToString
                txtSalesVat.Text = row("SalesVat").ToString
                txtInvVat.Text = row("InvVat").ToString
                txtNetSalesVat.Text = row("NetSalesVat").ToString
                txtPurchaseVat.Text = row("PurchaseVat").ToString
                txtPurchaseInvVat.Text = row("PurchaseInvVat").ToString
                txtNetPurchaseVat.Text = row("NetPurchaseVat").ToString
                ' This reads the opening batch's Mrp. With no such batch ExecuteScalar gives
                ' Nothing, and Convert.ToString turns that into "".
                Dim cmdMrp As New OleDb.OleDbCommand("select Mrp from tblStockMaster where ProductId=? and DetailsFrom='Opening'", conSoft)
                cmdMrp.Parameters.AddWithValue("?", Id)
                txtMrp.Text = Convert.ToString(cmdMrp.ExecuteScalar())
            Else
                Id = ""
                txtProductName.Text = ""
                txtCompany.Text = ""
                txtPacking.Text = ""
                txtRackNo.Text = ""
                txtCases.Text = ""
                txtHighlight.Text = ""
                txtPurchaseRate.Text = ""
                txtMrp.Text = ""
                txtMinMarzine.Text = ""
                txtOpeningQty.Text = ""
                txtSalesVat.Text = ""
                txtInvVat.Text = ""
                txtNetSalesVat.Text = ""
                txtPurchaseVat.Text = ""
                txtPurchaseInvVat.Text = ""
                txtNetPurchaseVat.Text = ""
            End If
            ' Dispose is skipped when an exception jumps to the catch.
            da.Dispose()
            ds.Dispose()
        Catch
            MsgBox(Err.Description)
        End Try
    End Sub

    Private Sub fillgrid()
        Try
            ' ProductId must stay the first column, because GridClick reads the code from column
            ' 0.
            mytable = getSQLResult("select ProductId,ProductName,Company,Packing,PurchaseRate,OpeningQty from tblProductMaster where DeleteMode='N' order by ProductName", False)
            gridView.DataSource = mytable
            ' Empty, the list takes no focus: Mono's DataGrid fails entering a grid without rows.
            gridView.Enabled = mytable.Rows.Count > 0
            If mytable.Rows.Count > 0 Then
                ' The six widths apply to the six selected columns in order.
                SetGridColWidth(mytable, gridView, New Integer() {70, 200, 130, 70, 80, 80}, "Ralridex")
                gridView.ReadOnly = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub GridClick()
        ' With no visible rows there is no current row to read.
        If gridView.VisibleRowCount > 0 Then
            ' The grid cell supplies only the code; every field is reloaded from the table. Click
            ' and CurrentCellChanged both call this, so one click can load the product twice.
            loadindividual("select * from tblProductMaster where ProductId=?", gridView(gridView.CurrentRowIndex, 0).ToString)
            ' A pick made while a New is pending turns it into an edit, so Submit then updates the
            ' picked product.
            flagInsert = False
        End If
    End Sub

    Private Sub CmdNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNew.Click
        cmdNew.Enabled = False
        cmdUpdate.Enabled = False
        cmdDelete.Enabled = False
        cmdGrid.Enabled = False
        cmdSubmit.Enabled = True
        flagInsert = True
        ' ProductId '' normally matches no row, which makes loadindividual clear every field and
        ' Id.
        loadindividual("select * from tblProductMaster where ProductId=''")
        lblMsg.Text = ""
        txtProductName.Focus()
    End Sub

    Private Sub CmdSubmit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSubmit.Click
        Submit()
    End Sub

    Private Sub CmdUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdate.Click
        ' Only the exact value "Y" grants the right. This handler unlocks Submit but writes
        ' nothing itself.
        If ProductUpdate = "Y" Then
            flagInsert = False
            cmdNew.Enabled = False
            cmdUpdate.Enabled = False
            cmdDelete.Enabled = False
            cmdGrid.Enabled = False
            cmdSubmit.Enabled = True
            lblMsg.Text = ""
            txtProductName.Focus()
        Else
            MsgBox("Sorry! You have not right for open this product.", MsgBoxStyle.Critical)
        End If
    End Sub

    Private Sub CmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        ' Only "Y" allows the delete, and delete() then asks for confirmation before marking any
        ' rows.
        If ProductDelete = "Y" Then
            delete()
        Else
            MsgBox("Sorry! You have not right for open this product.", MsgBoxStyle.Critical)
        End If
    End Sub

    Private Sub CmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        ' Close and then Dispose, so the next opening of the screen starts with a new instance.
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub cmdGrid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrid.Click
        ' The grid is filled again on each press, so it shows saves and deletes made since it was
        ' last opened.
        gridView.Visible = True
        cmdClose.Visible = True
        lblMsg.Text = ""
        fillgrid()
    End Sub

    Private Sub gridView_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles gridView.Click
        GridClick()
    End Sub

    Private Sub gridView_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles gridView.CurrentCellChanged
        GridClick()
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        gridView.Visible = False
        cmdClose.Visible = False
    End Sub

    Private Sub cboUpdate_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboUpdate.GotFocus
        ' The list is rebuilt on each focus so that it includes products added in this session.
        ' Deleted ones are left out.
        FillCombo(cboUpdate, conSoft, "select ProductName from tblProductMaster where DeleteMode='N' order by ProductName ", "ProductName", "")
        cboUpdate.DroppedDown = True
    End Sub

    Private Sub cboUpdate_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboUpdate.SelectedIndexChanged
        ' If a name occurs more than once, the first row returned is shown. Names are checked for
        ' uniqueness only on insert.
        loadindividual("select * from tblProductMaster where ProductName=?", cboUpdate.Text)
    End Sub
End Class
