' Lets an operator view and edit one user's permission flags, with one text box per tblUserRight
' column, and write them back. Choosing a UserId in the combo (filled from tblUserMaster) loads
' that user's name and rights row, and blanks every box when no rights row exists. The bulk
' buttons set groups of boxes to Y or N on screen only. Save uppercases the boxes, then updates
' the existing row for the combo's UserId or inserts one, binding 45 positional parameters whose
' order must match the SQL text. Afterwards the rights row for UserId is re-read into shared
' variables named after the columns, and all queries run on the conSoftStart connection, which the
' command paths open on demand and leave open.
Option Strict On
Option Explicit On
Imports System.io
Imports System.Data.OleDb
Imports Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Imports Microsoft.VisualBasic.CompilerServices


Public Class FrmUserAllow
    Inherits System.Windows.Forms.Form
    Dim rowcounter As Integer
    Dim mytable As DataTable
    Dim var As String
    Dim UserId1 As String
    Dim flagInsert As Boolean = False
    Dim flagSave As Boolean = False
    Dim flagSubmit As Boolean = False
    Dim flagGridClick As Boolean = False
    ''' <summary>
    ''' Built afresh by each Save call; the field only holds the most recent command, whose
    ''' parameters were added by position.
    ''' </summary>
    Dim dbSqlCommand As OleDbCommand
    Dim nonNumberEntered As Boolean = False
    ''' <summary>
    ''' Set by the combo's GotFocus handler while the list is rebound and the typed text restored;
    ''' while it is True, SelectedIndexChanged returns at once instead of reloading the form.
    ''' </summary>
    Dim flagFillCombo As Boolean = False


    ''' <summary>
    ''' Uppercases each of the 44 permission boxes in place, so a typed "y" is stored as "Y"; Save
    ''' calls it before reading the boxes, and the text shown on screen changes too.
    ''' </summary>
    Private Sub txtUpperCase()
        'full textbox control capital case
        txtSales.Text = UCase(txtSales.Text)
        txtPurchase.Text = UCase(txtPurchase.Text)
        txtCreditNote.Text = UCase(txtCreditNote.Text)
        txtCreditNoteUpdate.Text = UCase(txtCreditNoteUpdate.Text)
        txtCreditNoteDelete.Text = UCase(txtCreditNoteDelete.Text)
        txtDebitNote.Text = UCase(txtDebitNote.Text)
        txtDebitNoteUpdate.Text = UCase(txtDebitNoteUpdate.Text)
        txtDebitNoteDelete.Text = UCase(txtDebitNoteDelete.Text)
        txtStock.Text = UCase(txtStock.Text)
        txtSalesRegister.Text = UCase(txtSalesRegister.Text)
        txtProduct.Text = UCase(txtProduct.Text)
        txtAccount.Text = UCase(txtAccount.Text)
        txtMfgName.Text = UCase(txtMfgName.Text)
        txtCategory.Text = UCase(txtCategory.Text)
        txtUser.Text = UCase(txtUser.Text)
        txtJurnal.Text = UCase(txtJurnal.Text)
        txtCashBook.Text = UCase(txtCashBook.Text)
        txtBreakageExp.Text = UCase(txtBreakageExp.Text)
        txtFirm.Text = UCase(txtFirm.Text)
        txtParameter.Text = UCase(txtParameter.Text)
        txtCloseYear.Text = UCase(txtCloseYear.Text)

        ' This second run covers the Update, Delete and Print boxes plus txtuserAllow; together
        ' with the block above it matches the 44 values Save sends.
        txtSalesUpdate.Text = UCase(txtSalesUpdate.Text)
        txtSalesDelete.Text = UCase(txtSalesDelete.Text)
        txtSalesPrint.Text = UCase(txtSalesPrint.Text)
        txtPurchaseUpdate.Text = UCase(txtPurchaseUpdate.Text)
        txtPurchaseDelete.Text = UCase(txtPurchaseDelete.Text)
        txtProductUpdate.Text = UCase(txtProductUpdate.Text)
        txtProductDelete.Text = UCase(txtProductDelete.Text)
        txtAccountUpdate.Text = UCase(txtAccountUpdate.Text)
        txtAccountDelete.Text = UCase(txtAccountDelete.Text)
        txtMfgNameUpdate.Text = UCase(txtMfgNameUpdate.Text)
        txtMfgNameDelete.Text = UCase(txtMfgNameDelete.Text)
        txtCategoryUpdate.Text = UCase(txtCategoryUpdate.Text)
        txtCategoryDelete.Text = UCase(txtCategoryDelete.Text)
        txtUserUpdate.Text = UCase(txtUserUpdate.Text)
        txtUserDelete.Text = UCase(txtUserDelete.Text)
        txtuserAllow.Text = UCase(txtuserAllow.Text)
        txtJurnalUpdate.Text = UCase(txtJurnalUpdate.Text)
        txtJurnalDelete.Text = UCase(txtJurnalDelete.Text)
        txtCashBookUpdate.Text = UCase(txtCashBookUpdate.Text)
        txtCashBookDelete.Text = UCase(txtCashBookDelete.Text)
        txtCashBookPrint.Text = UCase(txtCashBookPrint.Text)
        txtBreakageExpUpdate.Text = UCase(txtBreakageExpUpdate.Text)
        txtBreakageExpDelete.Text = UCase(txtBreakageExpDelete.Text)
    End Sub
    ''' <summary>
    ''' Saves the boxes for the combo's id, then re-reads the rights row for UserId, which is a
    ''' separate value from CboUserId.Text, into the shared variables; the reload runs even when
    ''' Save has just shown an error.
    ''' </summary>
    Private Sub CmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSave.Click
        Save()
        ' Quotes in the id are doubled, so A'B becomes A''B and the SQL string literal stays
        ' closed.
        loadUpdateUserAllow("Select * from tblUserRight where UserId= '" & Replace(UserId, "'", "''") & "' ")
    End Sub

    ''' <summary>
    ''' Copies the first row returned by strsql into the variables named after each column; no box
    ''' on the form is touched. With no row the variables keep their earlier values. Fill opens
    ''' conSoftStart itself if it is closed and closes it again afterwards.
    ''' </summary>
    Private Sub loadUpdateUserAllow(ByVal strsql As String)
        Try
            Dim dbAdapter As OleDbDataAdapter
            Dim dbRow As DataRow
            Dim dts As DataSet
            dts = New DataSet
            dts.Clear()

            dbAdapter = New OleDbDataAdapter(strsql, conSoftStart)
            dbAdapter.Fill(dts, "tblUserRight")

            ' Only the first row is read, however many rows come back.
            If dts.Tables("tblUserRight").Rows.Count > 0 Then
                dbRow = dts.Tables("tblUserRight").Rows(0)
                Sales = dbRow("Sales").ToString
                SalesUpdate = dbRow("SalesUpdate").ToString
                SalesDelete = dbRow("SalesDelete").ToString
                SalesPrint = dbRow("SalesPrint").ToString
                Purchase = dbRow("Purchase").ToString
                PurchaseUpdate = dbRow("PurchaseUpdate").ToString
                PurchaseDelete = dbRow("PurchaseDelete").ToString
                DebitNote = dbRow("DebitNote").ToString
                DebitNoteDelete = dbRow("DebitNoteDelete").ToString
                DebitNoteUpdate = dbRow("DebitNoteUpdate").ToString
                CreditNote = dbRow("CreditNote").ToString
                CreditNoteDelete = dbRow("CreditNoteDelete").ToString
                CreditNoteUpdate = dbRow("CreditNoteUpdate").ToString
                Stock = dbRow("Stock").ToString
                SalesRegister = dbRow("SalesRegister").ToString
                Product = dbRow("Product").ToString
                ProductUpdate = dbRow("ProductUpdate").ToString
                ProductDelete = dbRow("ProductDelete").ToString
                Account = dbRow("Account").ToString
                AccountUpdate = dbRow("AccountUpdate").ToString
                AccountDelete = dbRow("AccountDelete").ToString
                Jurnal = dbRow("Jurnal").ToString
                JurnalUpdate = dbRow("JurnalUpdate").ToString
                JurnalDelete = dbRow("JurnalDelete").ToString
                Cashbook = dbRow("Cashbook").ToString
                CashbookUpdate = dbRow("CashbookUpdate").ToString
                CashbookDelete = dbRow("CashbookDelete").ToString
                CashbookPrint = dbRow("CashbookPrint").ToString
                ' The variable User takes the UserForm column, the one place where the variable
                ' and column names differ.
                User = dbRow("UserForm").ToString
                UserUpdate = dbRow("UserUpdate").ToString
                UserDelete = dbRow("UserDelete").ToString
                UserAllow = dbRow("UserAllow").ToString
                MfgName = dbRow("MfgName").ToString
                MfgNameUpdate = dbRow("MfgNameUpdate").ToString
                MfgNameDelete = dbRow("MfgNameDelete").ToString
                Category = dbRow("Category").ToString
                CategoryUpdate = dbRow("CategoryUpdate").ToString
                CategoryDelete = dbRow("CategoryDelete").ToString
                BreakageExp = dbRow("BreakageExp").ToString
                BreakageExpUpdate = dbRow("BreakageExpUpdate").ToString
                BreakageExpDelete = dbRow("BreakageExpDelete").ToString
                Firm = dbRow("Firm").ToString
                Parameter = dbRow("Parameter").ToString
                CloseYear = dbRow("CloseYear").ToString
                dbAdapter.Dispose()
                dts.Dispose()
            End If
        Catch
            ' Any failure, such as an absent column, is reported in a message box, and the
            ' variables assigned before the failing column keep their new values.
            MsgBox(Err.Description)
        End Try

    End Sub

    ''' <summary>
    ''' Writes the boxes to tblUserRight for CboUserId.Text: an UPDATE when isidexist finds a row
    ''' for that id, otherwise an INSERT. Both paths build a string array whose order must match the
    ''' ? placeholders, because OLE DB binds parameters by position and the "?" names given to
    ''' AddWithValue carry no meaning.
    ''' </summary>
    Private Sub Save()
        Try
            ' Uppercasing first means the arrays below capture the uppercased text.
            txtUpperCase()
            Dim values As String() = Nothing
            ' The existence check embeds the id as a literal with doubled quotes, while the write
            ' itself binds the id as a parameter.
            If isidexist("select count(UserId) from tblUserRight where  UserId = '" & Replace(CboUserId.Text, "'", "''") & "' ") Then
                ' The 44 SET columns plus the WHERE id make 45 placeholders; here BreakageExp,
                ' Jurnal and CashBook come in that order, unlike the INSERT column list.
                strQuery = "update tblUserRight set Sales=?,SalesUpdate=?,SalesDelete=?,SalesPrint=?" & _
                    ",Purchase=?,PurchaseUpdate=?,PurchaseDelete=?" & _
                    ",DebitNote=?,DebitNoteUpdate=?,DebitNoteDelete=?" & _
                    ",CreditNote=?,CreditNoteUpdate=?,CreditNoteDelete=?" & _
                    ",Stock=?,SalesRegister=?" & _
                    ",Product=?,ProductUpdate=?,ProductDelete=?" & _
                    ",Account=?,AccountUpdate=?,AccountDelete=?" & _
                    ",MfgName=?,MfgNameUpdate=?,MfgNameDelete=?" & _
                    ",Category=?,CategoryUpdate=?,CategoryDelete=?" & _
                    ",UserForm=?,UserUpdate=?,UserDelete=?,UserAllow=?" & _
                    ",Firm=?,Parameter=?,CloseYear=?" & _
                    ",BreakageExp=?,BreakageExpUpdate=?,BreakageExpDelete=?" & _
                    ",Jurnal=?,JurnalUpdate=?,JurnalDelete=?" & _
                    ",CashBook=?,CashBookUpdate=?,CashBookDelete=?,CashBookPrint=?" & _
                    " where UserId=? "
                ' The last element is CboUserId.Text, matching the trailing where UserId=?. Adding
                ' or moving a column means changing the SQL and this array in step.
                values = New String() { _
                    txtSales.Text, txtSalesUpdate.Text, txtSalesDelete.Text, txtSalesPrint.Text, _
                    txtPurchase.Text, txtPurchaseUpdate.Text, txtPurchaseDelete.Text, _
                    txtDebitNote.Text, txtDebitNoteUpdate.Text, txtDebitNoteDelete.Text, _
                    txtCreditNote.Text, txtCreditNoteUpdate.Text, txtCreditNoteDelete.Text, _
                    txtStock.Text, txtSalesRegister.Text, _
                    txtProduct.Text, txtProductUpdate.Text, txtProductDelete.Text, _
                    txtAccount.Text, txtAccountUpdate.Text, txtAccountDelete.Text, _
                    txtMfgName.Text, txtMfgNameUpdate.Text, txtMfgNameDelete.Text, _
                    txtCategory.Text, txtCategoryUpdate.Text, txtCategoryDelete.Text, _
                    txtUser.Text, txtUserUpdate.Text, txtUserDelete.Text, txtuserAllow.Text, _
                    txtFirm.Text, txtParameter.Text, txtCloseYear.Text, _
                    txtBreakageExp.Text, txtBreakageExpUpdate.Text, txtBreakageExpDelete.Text, _
                    txtJurnal.Text, txtJurnalUpdate.Text, txtJurnalDelete.Text, _
                    txtCashBook.Text, txtCashBookUpdate.Text, txtCashBookDelete.Text, txtCashBookPrint.Text, _
                    CboUserId.Text}
            Else
                ' UserId comes first here, and the final groups run Jurnal, Cashbook, BreakageExp;
                ' four rows of ten ? plus five give 45 placeholders for the 45 columns.
                strQuery = "insert into  tblUserRight (UserId,Sales,SalesUpdate,SalesDelete,SalesPrint,Purchase,PurchaseUpdate,PurchaseDelete,DebitNote,DebitNoteUpdate,DebitNoteDelete,CreditNote,CreditNoteUpdate,CreditNoteDelete,Stock,SalesRegister,Product,ProductUpdate,ProductDelete,Account,AccountUpdate,AccountDelete,MfgName,MfgNameUpdate,MfgNameDelete,Category,CategoryUpdate,CategoryDelete,UserForm,UserUpdate,UserDelete,UserAllow,Firm,Parameter,CloseYear,Jurnal,JurnalUpdate,JurnalDelete,Cashbook,CashbookUpdate,CashbookDelete,CashbookPrint,BreakageExp,BreakageExpUpdate,BreakageExpDelete) values(" & _
                    "?,?,?,?,?,?,?,?,?,?," & _
                    "?,?,?,?,?,?,?,?,?,?," & _
                    "?,?,?,?,?,?,?,?,?,?," & _
                    "?,?,?,?,?,?,?,?,?,?," & _
                    "?,?,?,?,?)"
                ' The same 45 values as the update, but with the id first and the last three
                ' groups reordered to follow the column list above.
                values = New String() { _
                    CboUserId.Text, _
                    txtSales.Text, txtSalesUpdate.Text, txtSalesDelete.Text, txtSalesPrint.Text, _
                    txtPurchase.Text, txtPurchaseUpdate.Text, txtPurchaseDelete.Text, _
                    txtDebitNote.Text, txtDebitNoteUpdate.Text, txtDebitNoteDelete.Text, _
                    txtCreditNote.Text, txtCreditNoteUpdate.Text, txtCreditNoteDelete.Text, _
                    txtStock.Text, txtSalesRegister.Text, _
                    txtProduct.Text, txtProductUpdate.Text, txtProductDelete.Text, _
                    txtAccount.Text, txtAccountUpdate.Text, txtAccountDelete.Text, _
                    txtMfgName.Text, txtMfgNameUpdate.Text, txtMfgNameDelete.Text, _
                    txtCategory.Text, txtCategoryUpdate.Text, txtCategoryDelete.Text, _
                    txtUser.Text, txtUserUpdate.Text, txtUserDelete.Text, txtuserAllow.Text, _
                    txtFirm.Text, txtParameter.Text, txtCloseYear.Text, _
                    txtJurnal.Text, txtJurnalUpdate.Text, txtJurnalDelete.Text, _
                    txtCashBook.Text, txtCashBookUpdate.Text, txtCashBookDelete.Text, txtCashBookPrint.Text, _
                    txtBreakageExp.Text, txtBreakageExpUpdate.Text, txtBreakageExpDelete.Text}
            End If
            ' ExecuteNonQuery needs an open connection, unlike Fill; it is opened here if closed
            ' and is not closed afterwards.
            If conSoftStart.State = ConnectionState.Closed Then
                conSoftStart.Open()
            End If
            dbSqlCommand = New OleDbCommand
            dbSqlCommand.Connection = conSoftStart
            dbSqlCommand.CommandText = strQuery
            dbSqlCommand.CommandType = CommandType.Text
            ' Each value is added as a String parameter in array order; an empty box is sent as an
            ' empty string.
            For Each value As String In values
                dbSqlCommand.Parameters.AddWithValue("?", value)
            Next
            dbSqlCommand.ExecuteNonQuery()
            ' The same message is shown for an insert and an update, whenever the statement runs
            ' without throwing; the number of affected rows is not checked.
            lblMsg.Text = "Updated successfully."
        Catch ex As Exception
            ' On any failure the message box shows the error and lblMsg keeps its previous text.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs a scalar query and returns True when its result, read as an integer, is above zero; for
    ''' example, a count of 1 gives True and 0 gives False. The query should return a single number,
    ''' as count() does, and a conversion error is not caught here but in the caller's handler.
    ''' </summary>
    Public Function isidexist(ByVal strSql As String) As Boolean
        Dim strCount As String
        Dim cmd As OleDbCommand
        ' Opens the shared connection on demand and leaves it open, as Save does.
        If conSoftStart.State = ConnectionState.Closed Then
            conSoftStart.Open()
        End If
        cmd = New OleDbCommand(strSql, conSoftStart)
        ' ExecuteScalar returns the first column of the first row; for count() that is the number
        ' of matching ids, converted to text and then to Integer.
        strCount = CStr(cmd.ExecuteScalar())
        cmd.Dispose()
        If CInt(strCount) > 0 Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Loads whatever id the combo holds when the form opens: first its rights row, or blank boxes
    ''' when there is none, then its name from tblUserMaster. What appears depends entirely on that
    ''' text at load time.
    ''' </summary>
    Private Sub FrmUserAllow_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        loadindividualUserAllow("Select * from tblUserRight where userId = '" & Replace(CboUserId.Text, "'", "''") & "' ")
        loadindividualUserName("Select * from tblUserMaster where userId = '" & Replace(CboUserId.Text, "'", "''") & "' ")
        lblMsg.Text = ""
    End Sub

    ''' <summary>
    ''' Shows the first tblUserRight row matched by strsql in the 44 boxes and copies its UserId
    ''' back into the combo. With no match every box is blanked, so a following Save would store
    ''' empty strings unless the boxes are filled first. The column names read here must match those
    ''' Save writes.
    ''' </summary>
    Private Sub loadindividualUserAllow(ByVal strsql As String)
        Try
            Dim dbAdapter As OleDbDataAdapter
            Dim dbRow As DataRow
            Dim dts As DataSet
            dts = New DataSet
            dts.Clear()

            dbAdapter = New OleDbDataAdapter(strsql, conSoftStart)
            dbAdapter.Fill(dts, "tblUserRight")

            If dts.Tables("tblUserRight").Rows.Count > 0 Then
                dbRow = dts.Tables("tblUserRight").Rows(0)


                ' Writing the stored id back replaces the text in the combo with the id as it is
                ' held in the table.
                CboUserId.Text = dbRow("UserId").ToString
                txtSales.Text = dbRow("Sales").ToString
                txtSalesUpdate.Text = dbRow("SalesUpdate").ToString
                txtSalesDelete.Text = dbRow("SalesDelete").ToString
                txtSalesPrint.Text = dbRow("SalesPrint").ToString
                txtPurchase.Text = dbRow("Purchase").ToString
                txtPurchaseUpdate.Text = dbRow("PurchaseUpdate").ToString
                txtPurchaseDelete.Text = dbRow("PurchaseDelete").ToString
                txtCreditNote.Text = dbRow("CreditNote").ToString
                txtCreditNoteUpdate.Text = dbRow("CreditNoteUpdate").ToString
                txtCreditNoteDelete.Text = dbRow("CreditNoteDelete").ToString
                txtDebitNote.Text = dbRow("DebitNote").ToString
                txtDebitNoteUpdate.Text = dbRow("DebitNoteUpdate").ToString
                txtDebitNoteDelete.Text = dbRow("DebitNoteDelete").ToString
                txtStock.Text = dbRow("Stock").ToString
                txtSalesRegister.Text = dbRow("SalesRegister").ToString
                txtProduct.Text = dbRow("Product").ToString
                txtProductUpdate.Text = dbRow("ProductUpdate").ToString
                txtProductDelete.Text = dbRow("ProductDelete").ToString
                txtAccount.Text = dbRow("Account").ToString
                txtAccountUpdate.Text = dbRow("AccountUpdate").ToString
                txtAccountDelete.Text = dbRow("AccountDelete").ToString
                txtMfgName.Text = dbRow("MfgName").ToString
                txtMfgNameUpdate.Text = dbRow("MfgNameUpdate").ToString
                txtMfgNameDelete.Text = dbRow("MfgNameDelete").ToString
                txtCategory.Text = dbRow("Category").ToString
                txtCategoryUpdate.Text = dbRow("CategoryUpdate").ToString
                txtCategoryDelete.Text = dbRow("CategoryDelete").ToString
                txtUser.Text = dbRow("UserForm").ToString
                txtUserUpdate.Text = dbRow("UserUpdate").ToString
                txtUserDelete.Text = dbRow("UserDelete").ToString
                txtuserAllow.Text = dbRow("UserAllow").ToString
                txtFirm.Text = dbRow("Firm").ToString
                txtParameter.Text = dbRow("Parameter").ToString
                txtCloseYear.Text = dbRow("CloseYear").ToString
                txtBreakageExp.Text = dbRow("BreakageExp").ToString
                txtBreakageExpUpdate.Text = dbRow("BreakageExpUpdate").ToString
                txtBreakageExpDelete.Text = dbRow("BreakageExpDelete").ToString
                txtJurnal.Text = dbRow("Jurnal").ToString
                txtJurnalUpdate.Text = dbRow("JurnalUpdate").ToString
                txtJurnalDelete.Text = dbRow("JurnalDelete").ToString
                txtCashBook.Text = dbRow("CashBook").ToString
                txtCashBookUpdate.Text = dbRow("CashBookUpdate").ToString
                txtCashBookDelete.Text = dbRow("CashBookDelete").ToString
                txtCashBookPrint.Text = dbRow("CashBookPrint").ToString
            Else
                ' With no rights row, the boxes are emptied rather than left showing the
                ' previously selected user's values.
                txtSales.Text = ""
                txtSalesUpdate.Text = ""
                txtSalesDelete.Text = ""
                txtSalesPrint.Text = ""
                txtPurchase.Text = ""
                txtPurchaseUpdate.Text = ""
                txtPurchaseDelete.Text = ""
                txtCreditNote.Text = ""
                txtCreditNoteUpdate.Text = ""
                txtCreditNoteDelete.Text = ""
                txtDebitNote.Text = ""
                txtDebitNoteUpdate.Text = ""
                txtDebitNoteDelete.Text = ""
                txtStock.Text = ""
                txtSalesRegister.Text = ""
                txtProduct.Text = ""
                txtProductUpdate.Text = ""
                txtProductDelete.Text = ""
                txtAccount.Text = ""
                txtAccountUpdate.Text = ""
                txtAccountDelete.Text = ""
                txtMfgName.Text = ""
                txtMfgNameUpdate.Text = ""
                txtMfgNameDelete.Text = ""
                txtCategory.Text = ""
                txtCategoryUpdate.Text = ""
                txtCategoryDelete.Text = ""
                txtUser.Text = ""
                txtUserUpdate.Text = ""
                txtUserDelete.Text = ""
                txtuserAllow.Text = ""
                txtFirm.Text = ""
                txtParameter.Text = ""
                txtCloseYear.Text = ""
                txtBreakageExp.Text = ""
                txtBreakageExpUpdate.Text = ""
                txtBreakageExpDelete.Text = ""
                txtJurnal.Text = ""
                txtJurnalUpdate.Text = ""
                txtJurnalDelete.Text = ""
                txtCashBook.Text = ""
                txtCashBookUpdate.Text = ""
                txtCashBookDelete.Text = ""
                txtCashBookPrint.Text = ""
            End If
            ' Unlike the other two loaders, this one disposes the adapter and DataSet on both
            ' branches.
            dbAdapter.Dispose()
            dts.Dispose()
        Catch
            MsgBox(Err.Description)
        End Try

    End Sub

    ''' <summary>
    ''' Rebinds the combo to every UserId in tblUserMaster, sorted; errors inside FillCombo are
    ''' already suppressed there, so this Catch only sees failures outside it.
    ''' </summary>
    Private Sub FillComboUserId()
        Try
            FillCombo(CboUserId, conSoftStart, "select UserId from tblUserMaster order by UserId ", "UserId")
        Catch ex As Exception
            MsgBox(ex.Message())
        End Try
    End Sub
    ''' <summary>
    ''' Binds Combo to a DataTable filled by SQL, showing the DisplayMember column and, if one is
    ''' given, using ValueMember as the value. On Error Resume Next makes each failing statement
    ''' silently continue, so a bad query leaves the combo bound to an empty table with no message.
    ''' </summary>
    Public Sub FillCombo(ByRef Combo As ComboBox, _
                          ByVal Cnn As OleDbConnection, _
                          ByVal SQL As String, _
                          ByVal DisplayMember As String, _
                          Optional ByVal ValueMember As String = "")
        On Error Resume Next
        Dim ad As New OleDbDataAdapter(SQL, conSoftStart)
        Dim dt As New DataTable
        ad.Fill(dt)
        With Combo
            .Items.Clear()
            ' Setting DataSource replaces the list contents and can move the selection, which
            ' raises SelectedIndexChanged; the GotFocus handler uses flagFillCombo to guard
            ' against that.
            .DataSource = dt
            .DisplayMember = DisplayMember
            ' An empty ValueMember, the default, leaves the value member as it was.
            If ValueMember <> "" Then
                .ValueMember = ValueMember
            End If
        End With
    End Sub


    ''' <summary>
    ''' Loads the combo's id in two steps. The name query is built from the text as typed, the name
    ''' loader may then rewrite the combo text, and the rights query is built from the rewritten
    ''' text.
    ''' </summary>
    Private Sub SearchUserId()
        Try
            loadindividualUserName("select * from tblUserMaster  where UserId='" & Replace(CboUserId.Text, "'", "''") & "' ")
            strQuery = "select * from tblUserRight  where UserId='" & Replace(CboUserId.Text, "'", "''") & "' "
            loadindividualUserAllow(strQuery)
        Catch ex As Exception
            MsgBox(ex.Message())
        End Try
    End Sub

    ''' <summary>
    ''' Refreshes the id list each time the combo takes focus, keeps any id already typed, and drops
    ''' the list open. flagFillCombo is True only when there was text to keep, so rebinding and
    ''' restoring it do not trigger a reload; with an empty box the flag stays False, and a
    ''' selection event raised by the rebind runs SearchUserId as usual.
    ''' </summary>
    Private Sub CboUserId_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CboUserId.GotFocus
        Dim currentId As String = CboUserId.Text
        flagFillCombo = (currentId <> "")
        FillComboUserId()
        If flagFillCombo Then
            ' Restoring the text after the rebind puts back the id the user had, instead of
            ' whatever item the binding selected.
            CboUserId.Text = currentId
        End If
        ' Reset before the list opens, so the user's own pick from the dropdown does load that
        ' user.
        flagFillCombo = False
        CboUserId.DroppedDown = True
    End Sub

    ''' <summary>
    ''' A real selection loads the chosen user's name and rights; this is skipped while
    ''' flagFillCombo is set during a refill.
    ''' </summary>
    Private Sub CboUserId_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CboUserId.SelectedIndexChanged
        If flagFillCombo Then Exit Sub
        SearchUserId()
    End Sub

    ''' <summary>
    ''' Shows the first tblUserMaster row matched by strsql: its UserId goes into the combo and its
    ''' UserName into txtUserNameSearch. With no match both controls keep their previous text.
    ''' </summary>
    Private Sub loadindividualUserName(ByVal strsql As String)
        Try
            Dim dbAdapter As OleDbDataAdapter
            Dim dbRow As DataRow
            Dim dts As DataSet
            dts = New DataSet
            dts.Clear()

            dbAdapter = New OleDbDataAdapter(strsql, conSoftStart)
            dbAdapter.Fill(dts, "tblUserMaster")

            If dts.Tables("tblUserMaster").Rows.Count > 0 Then
                dbRow = dts.Tables("tblUserMaster").Rows(0)
                CboUserId.Text = dbRow("UserId").ToString
                txtUserNameSearch.Text = dbRow("UserName").ToString

                dbAdapter.Dispose()
                dts.Dispose()
            End If
        Catch
            MsgBox(Err.Description)
        End Try

    End Sub

    ''' <summary>
    ''' Closes the form and releases its controls; any unsaved edits to the boxes are dropped
    ''' without a prompt.
    ''' </summary>
    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Sets all 44 permission boxes to Y on screen only; nothing reaches the database until Save.
    ''' Clearing lblMsg removes an earlier save message, so it does not appear to describe unsaved
    ''' edits.
    ''' </summary>
    Private Sub cmdAllYes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAllYes.Click
        'Sales
        txtSales.Text = "Y"
        txtSalesUpdate.Text = "Y"
        txtSalesDelete.Text = "Y"
        txtSalesPrint.Text = "Y"
        'Purchase
        txtPurchase.Text = "Y"
        txtPurchaseUpdate.Text = "Y"
        txtPurchaseDelete.Text = "Y"
        'CrediNote
        txtCreditNote.Text = "Y"
        txtCreditNoteUpdate.Text = "Y"
        txtCreditNoteDelete.Text = "Y"
        'DebitNote
        txtDebitNote.Text = "Y"
        txtDebitNoteUpdate.Text = "Y"
        txtDebitNoteDelete.Text = "Y"
        'Stock&SalesRegister
        txtStock.Text = "Y"
        txtSalesRegister.Text = "Y"
        'Product
        txtProduct.Text = "Y"
        txtProductUpdate.Text = "Y"
        txtProductDelete.Text = "Y"
        'Account
        txtAccount.Text = "Y"
        txtAccountUpdate.Text = "Y"
        txtAccountDelete.Text = "Y"
        'MfgName
        txtMfgName.Text = "Y"
        txtMfgNameUpdate.Text = "Y"
        txtMfgNameDelete.Text = "Y"
        'Category
        txtCategory.Text = "Y"
        txtCategoryUpdate.Text = "Y"
        txtCategoryDelete.Text = "Y"
        'User
        txtUser.Text = "Y"
        txtUserUpdate.Text = "Y"
        txtUserDelete.Text = "Y"
        txtuserAllow.Text = "Y"
        'Firm
        txtFirm.Text = "Y"
        'Parameter
        txtParameter.Text = "Y"
        'CloseYear
        txtCloseYear.Text = "Y"
        'BreakageExp
        txtBreakageExp.Text = "Y"
        txtBreakageExpUpdate.Text = "Y"
        txtBreakageExpDelete.Text = "Y"
        'Jurnal
        txtJurnal.Text = "Y"
        txtJurnalUpdate.Text = "Y"
        txtJurnalDelete.Text = "Y"
        'Cashbook
        txtCashBook.Text = "Y"
        txtCashBookUpdate.Text = "Y"
        txtCashBookDelete.Text = "Y"
        txtCashBookPrint.Text = "Y"
        lblMsg.Text = ""
    End Sub

    ''' <summary>
    ''' Mirror of cmdAllYes_Click with N in all 44 boxes, likewise on screen only until Save.
    ''' </summary>
    Private Sub cmdAllNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAllNo.Click
        'Sales
        txtSales.Text = "N"
        txtSalesUpdate.Text = "N"
        txtSalesDelete.Text = "N"
        txtSalesPrint.Text = "N"
        'Purchase
        txtPurchase.Text = "N"
        txtPurchaseUpdate.Text = "N"
        txtPurchaseDelete.Text = "N"
        'CrediNote
        txtCreditNote.Text = "N"
        txtCreditNoteUpdate.Text = "N"
        txtCreditNoteDelete.Text = "N"
        'DebitNote
        txtDebitNote.Text = "N"
        txtDebitNoteUpdate.Text = "N"
        txtDebitNoteDelete.Text = "N"
        'Stock&SalesRegister
        txtStock.Text = "N"
        txtSalesRegister.Text = "N"
        'Product
        txtProduct.Text = "N"
        txtProductUpdate.Text = "N"
        txtProductDelete.Text = "N"
        'Account
        txtAccount.Text = "N"
        txtAccountUpdate.Text = "N"
        txtAccountDelete.Text = "N"
        'MfgName
        txtMfgName.Text = "N"
        txtMfgNameUpdate.Text = "N"
        txtMfgNameDelete.Text = "N"
        'Category
        txtCategory.Text = "N"
        txtCategoryUpdate.Text = "N"
        txtCategoryDelete.Text = "N"
        'User
        txtUser.Text = "N"
        txtUserUpdate.Text = "N"
        txtUserDelete.Text = "N"
        txtuserAllow.Text = "N"
        'Firm
        txtFirm.Text = "N"
        'Parameter
        txtParameter.Text = "N"
        'CloseYear
        txtCloseYear.Text = "N"
        'BreakageExp
        txtBreakageExp.Text = "N"
        txtBreakageExpUpdate.Text = "N"
        txtBreakageExpDelete.Text = "N"
        'Jurnal
        txtJurnal.Text = "N"
        txtJurnalUpdate.Text = "N"
        txtJurnalDelete.Text = "N"
        'Cashbook
        txtCashBook.Text = "N"
        txtCashBookUpdate.Text = "N"
        txtCashBookDelete.Text = "N"
        txtCashBookPrint.Text = "N"
        lblMsg.Text = ""
    End Sub

    ''' <summary>
    ''' Sets the 17 boxes that have no Update, Delete or Print suffix to Y. This group and the
    ''' Update (12), Delete (12) and Print (3) groups below together cover the same 44 boxes as the
    ''' All buttons.
    ''' </summary>
    Private Sub cmdFormYes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFormYes.Click
        txtSales.Text = "Y"
        txtPurchase.Text = "Y"
        txtCreditNote.Text = "Y"
        txtDebitNote.Text = "Y"
        txtStock.Text = "Y"
        txtSalesRegister.Text = "Y"
        txtProduct.Text = "Y"
        txtAccount.Text = "Y"
        txtMfgName.Text = "Y"
        txtCategory.Text = "Y"
        txtUser.Text = "Y"
        txtFirm.Text = "Y"
        txtParameter.Text = "Y"
        txtCloseYear.Text = "Y"
        txtBreakageExp.Text = "Y"
        txtJurnal.Text = "Y"
        txtCashBook.Text = "Y"
        lblMsg.Text = ""


    End Sub

    ''' <summary>
    ''' N counterpart of the 17-box group above.
    ''' </summary>
    Private Sub cmdFormNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFormNo.Click
        txtSales.Text = "N"
        txtPurchase.Text = "N"
        txtCreditNote.Text = "N"
        txtDebitNote.Text = "N"
        txtStock.Text = "N"
        txtSalesRegister.Text = "N"
        txtProduct.Text = "N"
        txtAccount.Text = "N"
        txtMfgName.Text = "N"
        txtCategory.Text = "N"
        txtUser.Text = "N"
        txtFirm.Text = "N"
        txtParameter.Text = "N"
        txtCloseYear.Text = "N"
        txtBreakageExp.Text = "N"
        txtJurnal.Text = "N"
        txtCashBook.Text = "N"
        lblMsg.Text = ""
    End Sub

    ''' <summary>
    ''' Sets the 12 Update boxes; Stock, SalesRegister, Firm, Parameter and CloseYear have no Update
    ''' box, so they are outside this group.
    ''' </summary>
    Private Sub cmdUpdateYes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdateYes.Click
        txtSalesUpdate.Text = "Y"
        txtPurchaseUpdate.Text = "Y"
        txtCreditNoteUpdate.Text = "Y"
        txtDebitNoteUpdate.Text = "Y"
        txtProductUpdate.Text = "Y"
        txtAccountUpdate.Text = "Y"
        txtMfgNameUpdate.Text = "Y"
        txtCategoryUpdate.Text = "Y"
        txtUserUpdate.Text = "Y"
        txtBreakageExpUpdate.Text = "Y"
        txtJurnalUpdate.Text = "Y"
        txtCashBookUpdate.Text = "Y"
        lblMsg.Text = ""
    End Sub

    ''' <summary>
    ''' N counterpart of the Update group, covering the same 12 boxes.
    ''' </summary>
    Private Sub cmdUpdateNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdateNo.Click
        txtSalesUpdate.Text = "N"
        txtPurchaseUpdate.Text = "N"
        txtCreditNoteUpdate.Text = "N"
        txtDebitNoteUpdate.Text = "N"
        txtProductUpdate.Text = "N"
        txtAccountUpdate.Text = "N"
        txtMfgNameUpdate.Text = "N"
        txtCategoryUpdate.Text = "N"
        txtUserUpdate.Text = "N"
        txtBreakageExpUpdate.Text = "N"
        txtJurnalUpdate.Text = "N"
        txtCashBookUpdate.Text = "N"
        lblMsg.Text = ""

    End Sub

    ''' <summary>
    ''' Sets N in the 12 Delete boxes, which belong to the same modules that have Update boxes.
    ''' </summary>
    Private Sub cmdDeleteNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDeleteNo.Click
        txtSalesDelete.Text = "N"
        txtPurchaseDelete.Text = "N"
        txtCreditNoteDelete.Text = "N"
        txtDebitNoteDelete.Text = "N"
        txtProductDelete.Text = "N"
        txtAccountDelete.Text = "N"
        txtMfgNameDelete.Text = "N"
        txtCategoryDelete.Text = "N"
        txtUserDelete.Text = "N"
        txtBreakageExpDelete.Text = "N"
        txtJurnalDelete.Text = "N"
        txtCashBookDelete.Text = "N"
        lblMsg.Text = ""
    End Sub

    ''' <summary>
    ''' Y counterpart of cmdDeleteNo_Click, covering the same 12 boxes.
    ''' </summary>
    Private Sub cmdDeleteYes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDeleteYes.Click
        txtSalesDelete.Text = "Y"
        txtPurchaseDelete.Text = "Y"
        txtCreditNoteDelete.Text = "Y"
        txtDebitNoteDelete.Text = "Y"
        txtProductDelete.Text = "Y"
        txtAccountDelete.Text = "Y"
        txtMfgNameDelete.Text = "Y"
        txtCategoryDelete.Text = "Y"
        txtUserDelete.Text = "Y"
        txtBreakageExpDelete.Text = "Y"
        txtJurnalDelete.Text = "Y"
        txtCashBookDelete.Text = "Y"
        lblMsg.Text = ""
    End Sub

    ''' <summary>
    ''' The Print group is SalesPrint and CashBookPrint plus txtuserAllow, so the UserAllow flag is
    ''' switched here along with the two print flags.
    ''' </summary>
    Private Sub cmdPrintNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrintNo.Click
        txtSalesPrint.Text = "N"
        txtuserAllow.Text = "N"
        txtCashBookPrint.Text = "N"
        lblMsg.Text = ""
    End Sub

    ''' <summary>
    ''' Y counterpart of cmdPrintNo_Click, covering the same three boxes, txtuserAllow included.
    ''' </summary>
    Private Sub cmdPrintYes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrintYes.Click
        txtSalesPrint.Text = "Y"
        txtuserAllow.Text = "Y"
        txtCashBookPrint.Text = "Y"
        lblMsg.Text = ""
    End Sub


End Class
