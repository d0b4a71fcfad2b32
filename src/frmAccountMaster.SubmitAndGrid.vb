Option Strict Off
Option Explicit On

Imports System.Data.OleDb

Partial Public Class frmAccountMaster
	Inherits System.Windows.Forms.Form
#Region "BASIC PUBLIC SUBS"
	''' <summary>
	''' Doubles every single quote so a value can sit inside a single-quoted SQL literal. For
	''' example, O'Neil becomes O''Neil, and the database reads it back as O'Neil. Every text box
	''' value that goes into a query string on this form passes through here.
	''' </summary>
	Private Function SqlText(ByVal value As String) As String
		Return Replace(value, "'", "''")
	End Function
	''' <summary>
	''' Saves the account on the form. It checks the name, fills defaults for blank fields, then
	''' builds an INSERT or an UPDATE on tblAccountMaster according to flagInsert and runs it on
	''' conSoft. On success it re-enables the navigation buttons and disables Submit. Any exception
	''' is shown in a message box, and nothing after the failing step runs.
	''' </summary>
	Private Sub Submit()
		Try
			' Upper-casing happens before the name check, so even a save rejected for a missing
			' name leaves these three boxes converted.
			txtDlNo.Text = UCase(txtDlNo.Text)
			txtPrefix.Text = UCase(txtPrefix.Text)
			txtLastRate.Text = UCase(txtLastRate.Text)
			' A blank name stops the save before any default is written or any query is built.
			If txtName.Text = "" Then
				MsgBox("Please enter name.")
				txtName.Focus()
				Exit Sub
			Else
				' txtFormat is called before the blank checks below, so any field it leaves empty
				' still receives its default.
				txtFormat()
				' Blank fields get fixed defaults so their literals are never empty: 0 for the day
				' and bill counts, 1 for AreaSl, 0.00 for Marzine and N for LastRate.
				If txtCreditDays.Text = "" Then
					txtCreditDays.Text = "0"
				End If
				If txtLockingDays.Text = "" Then
					txtLockingDays.Text = "0"
				End If
				If txtBillsForLocking.Text = "" Then
					txtBillsForLocking.Text = "0"
				End If
				If txtAreaSl.Text = "" Then
					txtAreaSl.Text = "1"
				End If
				If txtMarzine.Text = "" Then
					txtMarzine.Text = "0.00"
				End If
				If txtLastRate.Text = "" Then
					txtLastRate.Text = "N"
				End If

				' Proper case capitalises each word. For example, "RAM TRADERS" is stored as "Ram
				' Traders", and the duplicate check below compares this converted name.
				txtName.Text = StrConv(txtName.Text, VbStrConv.ProperCase, 3)
				txtNameToPrint.Text = StrConv(txtNameToPrint.Text, VbStrConv.ProperCase, 3)
				txtProprietor.Text = StrConv(txtProprietor.Text, VbStrConv.ProperCase, 3)
				txtPartner.Text = StrConv(txtPartner.Text, VbStrConv.ProperCase, 3)
				If flagInsert = True Then
					' A matching AccountName blocks the insert. Only the insert path runs this
					' check; an update can rename an account to any name.
					If isidexist("select count(AccountName) from tblAccountMaster where  AccountName = '" & SqlText(txtName.Text) & "' ") = True Then
						MsgBox("Name is already exists.")
						txtName.Focus()
						Exit Sub
					End If
					' If the account number in txtNo is already taken, a new number and code are
					' generated and written back into the boxes. The record is then saved under
					' them instead of failing.
					If isidexist("select count(AccountNo) from tblAccountMaster where   AccountNo = '" & SqlText(txtNo.Text) & "' ") = True Then
						txtNo.Text = AutoCode()
						txtCode.Text = AutoCodeCode()
					End If
					' The column list and the values list must stay in the same order, one value
					' per column. GroupId, BillingOnId, StationId and SalesManId are form-level
					' values, set by Load or elsewhere. The opening date is inserted as the
					' picker's display text.
					strQuery = "insert into tblAccountMaster(UserIdNew,AccountNo,AccountCode,AccountName,Prefix,Type,NameToPrint,Proprietor,Partner,GroupId,Groupp,Status,BillingOnId,BillingOn,StationId,Station,SalesManId,SalesMan,CreditAllow,DlNo,TinNo,Cst,CashDisc,CreditDisc,Address1,Address2,City,Distric,State,Pincode,RefrenceBy,History,ContactNo1,ContactNo2,ContactNo3,Faxno,Email,CreditDays,CreditLimit,LockingDays,BillsForLocking,Bank,Transport,VehicleNo,ContactNo,OpeningDate,AreaSl,Marzine,LastRate) values( '" & UserId & "','" & SqlText(txtNo.Text) & "','" & SqlText(txtCode.Text) & "','" & SqlText(txtName.Text) & "','" & SqlText(txtPrefix.Text) & "','" & SqlText(cboType.Text) & "','" & SqlText(txtNameToPrint.Text) & "','" & SqlText(txtProprietor.Text) & "','" & SqlText(txtPartner.Text) & "','" & GroupId & "','" & SqlText(cboGroup.Text) & "','" & SqlText(cboStatus.Text) & "','" & BillingOnId & "','" & SqlText(cboBillingOn.Text) & "','" & StationId & "','" & SqlText(cboStation.Text) & "','" & SalesManId & "','" & SqlText(cboSalesMan.Text) & "','" & SqlText(txtCreditAllow.Text) & "','" & SqlText(txtDlNo.Text) & "','" & SqlText(txtTinNo.Text) & "','" & SqlText(txtCst.Text) & "','" & SqlText(txtCashDisc.Text) & "','" & SqlText(txtCreditDisc.Text) & "','" & SqlText(txtAddress1.Text) & "','" & SqlText(txtAddress2.Text) & "','" & SqlText(txtCity.Text) & "','" & SqlText(txtDistric.Text) & "','" & SqlText(txtState.Text) & "','" & SqlText(txtPinCode.Text) & "','" & SqlText(txtRefrenceBy.Text) & "','" & SqlText(txtHistory.Text) & "','" & SqlText(txtContact1.Text) & "','" & SqlText(txtContact2.Text) & "','" & SqlText(txtContact3.Text) & "','" & SqlText(txtFaxNo.Text) & "','" & SqlText(txtEmail.Text) & "','" & SqlText(txtCreditDays.Text) & "','" & SqlText(txtCreditLimit.Text) & "','" & SqlText(txtLockingDays.Text) & "','" & SqlText(txtBillsForLocking.Text) & "','" & SqlText(txtBank.Text) & "','" & SqlText(txtTransport.Text) & "','" & SqlText(txtVehicleNo.Text) & "','" & SqlText(txtContactNo.Text) & "','" & dtpOpDate.Text & "','" & SqlText(txtAreaSl.Text) & "','" & SqlText(txtMarzine.Text) & "','" & SqlText(txtLastRate.Text) & "')"
				ElseIf flagInsert = False Then 'Update mode
					' The row is found by AccountNo taken from txtNo, and the same value is
					' written back to AccountNo. Changing txtNo before saving therefore targets a
					' different row rather than renumbering the loaded one.
					strQuery = "update tblAccountMaster set  UserIdUpdate='" & UserId & "',AccountNo='" & SqlText(txtNo.Text) & "',AccountCode='" & SqlText(txtCode.Text) & "',AccountName='" & SqlText(txtName.Text) & "',Prefix='" & SqlText(txtPrefix.Text) & "',Type='" & SqlText(cboType.Text) & "',NameToPrint='" & SqlText(txtNameToPrint.Text) & "',Proprietor='" & SqlText(txtProprietor.Text) & "',Partner='" & SqlText(txtPartner.Text) & "',GroupId='" & GroupId & "',Groupp='" & SqlText(cboGroup.Text) & "',Status='" & SqlText(cboStatus.Text) & "',BillingOnId='" & BillingOnId & "',BillingOn='" & SqlText(cboBillingOn.Text) & "',StationId='" & StationId & "',Station='" & SqlText(cboStation.Text) & "',SalesManId='" & SalesManId & "',SalesMan='" & SqlText(cboSalesMan.Text) & "',CreditAllow='" & SqlText(txtCreditAllow.Text) & "',DlNo='" & SqlText(txtDlNo.Text) & "',TinNo='" & SqlText(txtTinNo.Text) & "',Cst='" & SqlText(txtCst.Text) & "',CashDisc='" & SqlText(txtCashDisc.Text) & "',CreditDisc='" & SqlText(txtCreditDisc.Text) & "',Address1='" & SqlText(txtAddress1.Text) & "',Address2='" & SqlText(txtAddress2.Text) & "',City='" & SqlText(txtCity.Text) & "',Distric='" & SqlText(txtDistric.Text) & "',State='" & SqlText(txtState.Text) & "',Pincode='" & SqlText(txtPinCode.Text) & "',RefrenceBy='" & SqlText(txtRefrenceBy.Text) & "',History='" & SqlText(txtHistory.Text) & "',ContactNo1='" & SqlText(txtContact1.Text) & "',ContactNo2='" & SqlText(txtContact2.Text) & "',ContactNo3='" & SqlText(txtContact3.Text) & "',FaxNo='" & SqlText(txtFaxNo.Text) & "',Email='" & SqlText(txtEmail.Text) & "',CreditDays='" & SqlText(txtCreditDays.Text) & "',CreditLimit='" & SqlText(txtCreditLimit.Text) & "',LockingDays='" & SqlText(txtLockingDays.Text) & "',BillsForLocking='" & SqlText(txtBillsForLocking.Text) & "',Bank='" & SqlText(txtBank.Text) & "',Transport='" & SqlText(txtTransport.Text) & "',VehicleNo='" & SqlText(txtVehicleNo.Text) & "',ContactNo='" & SqlText(txtContactNo.Text) & "',OpeningDate='" & dtpOpDate.Text & "',AreaSl='" & SqlText(txtAreaSl.Text) & "',Marzine='" & SqlText(txtMarzine.Text) & "',LastRate='" & SqlText(txtLastRate.Text) & "' where AccountNo='" & SqlText(txtNo.Text) & "' "
				Else
					MsgBox("Invalid Update")
				End If
				' The shared connection is opened only when closed and is left open afterwards for
				' later calls.
				If conSoft.State = ConnectionState.Closed Then
					conSoft.Open()
				End If
				dbSqlCommand = New OleDbCommand
				dbSqlCommand.Connection = conSoft
				dbSqlCommand.CommandText = strQuery
				dbSqlCommand.CommandType = CommandType.Text
				' The affected row count is not checked here, so the success message below appears
				' whether or not the update matched a row.
				dbSqlCommand.ExecuteNonQuery()
				cmdNew.Enabled = True
				cmdUpdate.Enabled = True
				cmdDelete.Enabled = True
				cmdGrid.Enabled = True
				' Submit stays disabled after a save until other code re-enables it, so a second
				' click cannot rerun the same statement.
				Me.cmdSubmit.Enabled = False
				' After an insert, focus moves to New; after an update, it moves to Update.
				If flagInsert = True Then
					Me.lblMsg.Text = "Save Successfully."
					Me.cmdNew.Focus()
				Else
					Me.lblMsg.Text = "Update Successfully."
					Me.cmdUpdate.Focus()
				End If
			End If
		Catch ex As Exception
			MsgBox(ex.Message)
		End Try
	End Sub
	''' <summary>
	''' Saves one dues line (invoice, dates, debit and credit amounts) for the account in txtNo into
	''' tblDuesMaster, as an insert or an update according to flagInsertDues. Both an invoice number
	''' and an account number are required. On success it records the saved date and refreshes the
	''' dues grid.
	''' </summary>
	Private Sub SubmitDues()
		Try
			If txtInvNo.Text = "" Then

				MsgBox("Please enter InvNo")
				txtName.Focus()
				Exit Sub

			End If

			txtInvNo.Text = UCase(txtInvNo.Text)

			' An empty txtNo means no account is on the form, so the dues line would have no
			' owner.
			If txtNo.Text = "" Then

				MsgBox("You can`t save this Dues without Account.")
				cmdNew.Focus()
				Exit Sub

			End If
			' Which amount is required depends on the group. With Sundry Debtor, Dr 500 and Cr
			' blank, the line is stored as Dr 500 and Cr 0.00; a blank Dr stops the save. Sundry
			' Creditor mirrors this for Cr. Any other group skips both checks.
			If cboGroup.Text = "Sundry Creditor" Then
				If txtDrAmt.Text = "" Then
					txtDrAmt.Text = "0.00"
				End If
				If txtCrAmt.Text = "" Then
					MsgBox("Please enter Cr. Amount")
					txtCrAmt.Focus()
					Exit Sub
				End If
			ElseIf cboGroup.Text = "Sundry Debtor" Then
				If txtCrAmt.Text = "" Then
					txtCrAmt.Text = "0.00"
				End If
				If txtDrAmt.Text = "" Then
					MsgBox("Please enter Dr. Amount")
					txtDrAmt.Focus()
					Exit Sub
				End If
			End If
			If flagInsertDues = True Then
				' The insert also confirms the account row exists, because txtNo can hold a number
				' generated for an account that has not been saved yet.
				If isidexist("select count(AccountNo) from tblAccountMaster where   AccountNo = '" & SqlText(txtNo.Text) & "' ") = False Then
					MsgBox("You can`t save this Dues without Account.")
					cmdNew.Focus()
					Exit Sub
				End If
				' DuesId and DetailsFromAccount are form-level values. If DuesId is already used
				' in tblDuesMaster, a new one is generated before the insert.
				If isidexist("select count(DuesId) from tblDuesMaster where   DuesId =  '" & DuesId & "' ") = True Then
					DuesId = AutoCodeDues()
				End If
				strQuery = "insert into tblDuesMaster(UserIdNew,AccountNo,AccountName,Detailsfrom,DuesId,InvoiceNo,Dated,DueDate,DrAmount,CrAmount,Remarks,TransactionDate) values('" & UserId & "','" & SqlText(txtNo.Text) & "','" & SqlText(txtName.Text) & "','" & DetailsFromAccount & "','" & DuesId & "','" & SqlText(txtInvNo.Text) & "','" & dtpDated.Text & "','" & dtpDueDate.Text & "','" & SqlText(txtDrAmt.Text) & "','" & SqlText(txtCrAmt.Text) & "','" & SqlText(txtRemarks.Text) & "','" & dtpOpDate2.Text & "')"
			ElseIf flagInsertDues = False Then 'Update mode
				' The row is found by invoice number plus the earlier Dated held in DuesDated,
				' wrapped in # as an Access-style date literal. InvoiceNo, DuesId and Detailsfrom
				' are not in the SET list, so they keep their stored values.
				strQuery = "update tblDuesMaster set UserIdUpdate='" & UserId & "',Dated='" & dtpDated.Text & "',DueDate='" & dtpDueDate.Text & "',AccountNo='" & SqlText(txtNo.Text) & "',AccountName='" & SqlText(txtName.Text) & "',DrAmount='" & SqlText(txtDrAmt.Text) & "',CrAmount='" & SqlText(txtCrAmt.Text) & "',Remarks='" & SqlText(txtRemarks.Text) & "',TransactionDate='" & dtpOpDate2.Text & "'  where InvoiceNo='" & SqlText(txtInvNo.Text) & "' and Dated=#" & DuesDated & "#   "
			End If
			If conSoft.State = ConnectionState.Closed Then
				conSoft.Open()
			End If
			dbSqlCommand = New OleDbCommand
			dbSqlCommand.Connection = conSoft
			dbSqlCommand.CommandText = strQuery
			dbSqlCommand.CommandType = CommandType.Text
			' Zero affected rows means nothing was written. The method stops there, so DuesDated,
			' the grid and the buttons keep their previous state.
			If dbSqlCommand.ExecuteNonQuery() = 0 Then
				MsgBox("This Dues is not found, nothing is updated.")
				Exit Sub
			End If
			' DuesDated takes the date just saved, so a following update or delete finds the row
			' under its new Dated value.
			DuesDated = dtpDated.Text
			fillgridDues()
			cmdAdd.Enabled = True
			cmdModify.Enabled = True
			cmdCancel.Enabled = True
			cmdOk.Enabled = False
			' Focus moves to the account form's New or Update button, not to the dues buttons
			' enabled above.
			If flagInsertDues = True Then
				Me.lblMsg.Text = "Save Successfully."
				Me.cmdNew.Focus()
			Else
				Me.lblMsg.Text = "Update Successfully."
				Me.cmdUpdate.Focus()
			End If
		Catch ex As Exception
			MsgBox(ex.Message)
		End Try
	End Sub
	''' <summary>
	''' Loads the account selected in the account grid. Column 1 holds AccountName because of
	''' fillgrid's select order. The row is found by name, so if two accounts share a name, the
	''' first row returned is shown. rowcounter keeps the selected index, and the form switches to
	''' update mode.
	''' </summary>
	Private Sub GridClick()
		Dim i As Integer
		If gridView.VisibleRowCount > 0 Then
			i = gridView.CurrentRowIndex
			rowcounter = i
			strQuery = "select * from tblAccountMaster where AccountName ='" & SqlText(Me.gridView.Item(i, 1)) & "' order by AccountName"
			Call Load(strQuery)
			flagInsert = False
		Else
			Exit Sub
		End If
	End Sub
	''' <summary>
	''' Loads the dues line selected in the dues grid. Column 0 holds the invoice number, aliased
	''' Inv No in fillgridDues. The first row by DuesId with that invoice number fills the dues
	''' fields.
	''' </summary>
	Private Sub GridClickDues()
		Dim i As Integer
		If gridDues.VisibleRowCount > 0 Then
			i = gridDues.CurrentRowIndex
			rowcounter = i
			strQuery = "select * from tblDuesMaster where InvoiceNo ='" & Me.gridDues.Item(i, 0) & "' order by DuesId"
			Call LoadDues(strQuery)
			flagInsert = False
		Else
			Exit Sub
		End If
	End Sub
	''' <summary>
	''' Shows every account whose DeleteMode is N, sorted by name. GridClick relies on AccountName
	''' being the second selected column. The four widths match the four selected columns in the
	''' same order.
	''' </summary>
	Private Sub fillgrid()
		Try
			Dim itemCollection(3) As Integer
			strQuery = "select Groupp,AccountName,Address1,OpeningDate from tblAccountMaster where DeleteMode='N' order by AccountName"
			mytable = getSQLResult(strQuery, False)

			gridView.DataSource = mytable
			' Empty, the list takes no focus: Mono's DataGrid fails entering a grid without rows.
			gridView.Enabled = mytable.Rows.Count > 0
			itemCollection(0) = 120
			itemCollection(1) = 200
			itemCollection(2) = 200
			itemCollection(3) = 100
			SetGridColWidth(mytable, gridView, itemCollection, "Ralridex")
			gridView.ReadOnly = True
		Catch ex As Exception
			MsgBox(ex.Message)
		End Try
	End Sub
	''' <summary>
	''' Lists the unpaid dues (FullPaid = 'N') of the account in txtNo, ordered by DuesId. The seven
	''' widths match the seven selected columns. Widths and read-only mode are applied only when
	''' rows exist.
	''' </summary>
	Private Sub fillgridDues()
		Try
			Dim itemCollection(6) As Integer
			strQuery = "select InvoiceNo as [Inv No],Dated,DueDate,DrAmount,CrAmount,Remarks,TransactionDate from tblDuesMaster where AccountNo = '" & SqlText(txtNo.Text) & "' and FullPaid ='N' order by DuesId"
			mytable = getSQLResult(strQuery, False)

			' Turning off AllowNew keeps the grid from showing an empty new-record row under the
			' data.
			mytable.DefaultView.AllowNew = False
			gridDues.DataSource = mytable
			If mytable.Rows.Count > 0 Then
				itemCollection(0) = 55
				itemCollection(1) = 70
				itemCollection(2) = 70
				itemCollection(3) = 70
				itemCollection(4) = 70
				itemCollection(5) = 160
				itemCollection(6) = 110
				SetGridColWidth(mytable, gridDues, itemCollection, "Ralridex")
				gridDues.ReadOnly = True
			End If
		Catch ex As Exception
			MsgBox(ex.Message)
		End Try
	End Sub
	''' <summary>
	''' After a Yes confirmation, deletes the account matching txtNo. The form then shows the first
	''' account by name from the whole table; this query has no DeleteMode filter. The account grid
	''' is not refreshed here.
	''' </summary>
	Private Sub Delete()
		Try
			Dim response As System.Windows.Forms.DialogResult
			response = System.Windows.Forms.MessageBox.Show("Do you want to delete the record ?", "Soft", System.Windows.Forms.MessageBoxButtons.YesNo, MessageBoxIcon.Question)
			If response = System.Windows.Forms.DialogResult.No Then
				Exit Sub
			End If
			strQuery = "Delete * from tblAccountMaster where AccountNo='" & SqlText(txtNo.Text) & "'  "
			' getSQLResult runs the delete; any table it returns is discarded.
			getSQLResult(strQuery, False)
			Call Load("SELECT * FROM tblAccountMaster order by AccountName")
			Me.lblMsg.Text = "Delete successfully."
		Catch ex As Exception
			MsgBox(ex.Message)
		End Try
	End Sub
	''' <summary>
	''' Deletes the dues line with the same key the dues update uses: invoice number plus the Dated
	''' held in DuesDated. It then loads the account's first remaining dues line and rebuilds the
	''' grid.
	''' </summary>
	Private Sub DeleteDues()
		Dim response As System.Windows.Forms.DialogResult
		Try
			response = System.Windows.Forms.MessageBox.Show("Do you want to delete the record ?", "Soft", System.Windows.Forms.MessageBoxButtons.YesNo, MessageBoxIcon.Question)
			If response = System.Windows.Forms.DialogResult.No Then
				Exit Sub
			End If
			strQuery = "Delete * from tblDuesMaster where InvoiceNo='" & SqlText(txtInvNo.Text) & "' and Dated=#" & DuesDated & "#  "
			getSQLResult(strQuery, False)
			Call LoadDues("SELECT * FROM tblDuesMaster where AccountNo='" & SqlText(txtNo.Text) & "'")
			Me.lblMsg.Text = "Delete successfully."
			Call fillgridDues()
		Catch ex As Exception
			MsgBox(ex.Message)
		End Try
	End Sub
	''' <summary>
	''' Fills a DataSet from the given query and copies the first row into the text boxes, combo
	''' boxes and the form-level ids that Submit writes back. Any further rows are ignored. ToString
	''' turns a DBNull column into an empty string. With no rows, the fields are cleared instead.
	''' </summary>
	Private Sub Load(ByVal strsql As String)
		Try
			'-----------------used for retrieve record in database-------------------
			Dim ds As New DataSet
			Dim dbDataAdapter As OleDbDataAdapter
			Dim rowdisplay As DataRow

			ds.Clear()
			dbDataAdapter = New OleDbDataAdapter(strsql, conSoft)
			' The result table is always named tblAccountMaster, whatever the query, and the
			' lookups below depend on that name.
			dbDataAdapter.Fill(ds, "tblAccountMaster")
			If ds.Tables("tblAccountMaster").Rows.Count > 0 Then
				rowdisplay = ds.Tables("tblAccountMaster").Rows(0)
				Me.txtNo.Text = rowdisplay.Item("AccountNo").ToString()
				Me.txtPrefix.Text = rowdisplay.Item("Prefix").ToString()
				Me.txtCode.Text = rowdisplay.Item("AccountCode").ToString()
				Me.txtName.Text = rowdisplay.Item("AccountName").ToString()
				Me.cboType.Text = rowdisplay.Item("Type").ToString()
				Me.txtNameToPrint.Text = rowdisplay.Item("NameToPrint").ToString()
				Me.txtProprietor.Text = rowdisplay.Item("Proprietor").ToString()
				Me.txtPartner.Text = rowdisplay.Item("Partner").ToString()
				GroupId = rowdisplay.Item("GroupId").ToString()
				Me.cboGroup.Text = rowdisplay.Item("Groupp").ToString()

				Me.cboStatus.Text = rowdisplay.Item("Status").ToString()
				BillingOnId = rowdisplay.Item("BillingOnId").ToString()
				Me.cboBillingOn.Text = rowdisplay.Item("BillingOn").ToString()
				StationId = rowdisplay.Item("StationId").ToString()
				Me.cboStation.Text = rowdisplay.Item("Station").ToString()
				SalesManId = rowdisplay.Item("SalesManId").ToString()
				Me.cboSalesMan.Text = rowdisplay.Item("SalesMan").ToString()
				Me.txtCreditAllow.Text = rowdisplay.Item("CreditAllow").ToString()
				Me.txtDlNo.Text = rowdisplay.Item("DlNo").ToString()
				Me.txtTinNo.Text = rowdisplay.Item("TinNo").ToString()
				Me.txtCst.Text = rowdisplay.Item("Cst").ToString()
				Me.txtCashDisc.Text = rowdisplay.Item("CashDisc").ToString()
				Me.txtCreditDisc.Text = rowdisplay.Item("CreditDisc").ToString()
				Me.txtAddress1.Text = rowdisplay.Item("Address1").ToString()
				Me.txtAddress2.Text = rowdisplay.Item("Address2").ToString()
				Me.txtCity.Text = rowdisplay.Item("City").ToString()
				Me.txtDistric.Text = rowdisplay.Item("Distric").ToString()
				Me.txtState.Text = rowdisplay.Item("State").ToString()
				Me.txtPinCode.Text = rowdisplay.Item("PinCode").ToString()
				Me.txtRefrenceBy.Text = rowdisplay.Item("RefrenceBy").ToString()
				Me.txtHistory.Text = rowdisplay.Item("History").ToString()
				Me.txtContact1.Text = rowdisplay.Item("ContactNo1").ToString()
				Me.txtContact2.Text = rowdisplay.Item("ContactNo2").ToString()
				Me.txtContact3.Text = rowdisplay.Item("ContactNo3").ToString()
				Me.txtFaxNo.Text = rowdisplay.Item("FaxNo").ToString()
				Me.txtEmail.Text = rowdisplay.Item("Email").ToString()
				Me.txtCreditDays.Text = rowdisplay.Item("CreditDays").ToString()
				Me.txtCreditLimit.Text = rowdisplay.Item("CreditLimit").ToString()
				Me.txtLockingDays.Text = rowdisplay.Item("LockingDays").ToString()

				Me.txtBillsForLocking.Text = rowdisplay.Item("BillsForLocking").ToString()
				Me.txtBank.Text = rowdisplay.Item("Bank").ToString()
				Me.txtTransport.Text = rowdisplay.Item("Transport").ToString()
				Me.txtVehicleNo.Text = rowdisplay.Item("VehicleNo").ToString()
				Me.txtContactNo.Text = rowdisplay.Item("ContactNo").ToString()
				' The picker cannot hold DBNull. A null OpeningDate therefore leaves the picker
				' showing the date of the previously loaded account.
				If Not IsDBNull(rowdisplay.Item("OpeningDate")) Then Me.dtpOpDate.Value = rowdisplay.Item("OpeningDate")
				Me.txtAreaSl.Text = rowdisplay.Item("AreaSl").ToString()
				Me.txtMarzine.Text = rowdisplay.Item("Marzine").ToString()
				Me.txtLastRate.Text = rowdisplay.Item("LastRate").ToString()

				dbDataAdapter.Dispose()
				ds.Dispose()
				' txtFormat is applied to the loaded values, the same step Submit runs before
				' saving.
				txtFormat()
			Else
				' txtPrefix and dtpOpDate are not cleared on this branch, so they keep the
				' previous account's values.
				Me.txtNo.Text = ""
				Me.txtCode.Text = ""
				Me.txtName.Text = ""
				Me.txtNameToPrint.Text = ""
				Me.txtProprietor.Text = ""
				Me.txtPartner.Text = ""
				GroupId = ""
				Me.cboGroup.Text = ""

				Me.cboStatus.Text = ""
				BillingOnId = ""
				Me.cboBillingOn.Text = ""
				StationId = ""
				Me.cboStation.Text = ""
				SalesManId = ""
				Me.cboSalesMan.Text = ""
				Me.txtCreditAllow.Text = ""
				Me.txtDlNo.Text = ""
				Me.txtTinNo.Text = ""
				Me.txtCst.Text = ""
				Me.txtCashDisc.Text = ""
				Me.txtCreditDisc.Text = ""
				Me.txtAddress1.Text = ""
				Me.txtAddress2.Text = ""
				Me.txtCity.Text = ""
				Me.txtDistric.Text = ""
				Me.txtState.Text = ""
				Me.txtPinCode.Text = ""
				Me.txtRefrenceBy.Text = ""
				Me.txtHistory.Text = ""
				Me.txtContact1.Text = ""
				Me.txtContact2.Text = ""
				Me.txtContact3.Text = ""
				Me.txtFaxNo.Text = ""
				Me.txtEmail.Text = ""
				Me.txtCreditDays.Text = ""

				Me.txtCreditLimit.Text = ""
				Me.txtLockingDays.Text = ""
				Me.txtBillsForLocking.Text = ""
				Me.txtBank.Text = ""
				Me.txtTransport.Text = ""
				Me.txtVehicleNo.Text = ""
				Me.txtContactNo.Text = ""
				Me.txtAreaSl.Text = ""

				Me.txtMarzine.Text = ""
				Me.txtLastRate.Text = ""
			End If
		Catch
			' This Catch has no exception variable, so the message comes from the VB runtime's Err
			' object.
			MsgBox(Err.Description)
		End Try
	End Sub
#End Region

End Class
