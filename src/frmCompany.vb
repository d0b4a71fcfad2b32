''' <summary>
''' Company Information: shows and saves the one tblCompany row, FirmId 'F00001' (the row
''' frmCloseFinancialYear updates). MDIForm reads it at its next load: FirmName, columns 2, 6, 7,
''' 8, 10, 11, Website (20), Nature (21) and the financial year FYear1/FYear2; the reports print
''' the rest.
''' </summary>
Public Class frmCompany
    ''' <summary>
    ''' Each Save builds a new command here and uses it only for that call; no other method on this
    ''' form reads it.
    ''' </summary>
    Dim dbSqlCommand As OleDb.OleDbCommand

    ''' <summary>
    ''' The FirmId is fixed, so the form always edits one company. With no such row, the fields keep
    ''' their designer values until the first save inserts the row.
    ''' </summary>
    Private Sub frmCompany_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        loadindividual("select * from tblCompany where FirmId='F00001'")
        lblMsg.Text = ""
    End Sub

    ''' <summary>
    ''' Copies the first row of the query into the controls. A query with no rows changes nothing,
    ''' and any error is shown as a message instead of stopping the load.
    ''' </summary>
    Private Sub loadindividual(ByVal strsql As String)
        Try
            Dim ds As New DataSet
            Dim row As DataRow
            ' Fill opens the connection if it is closed and returns it to that state afterwards,
            ' so no explicit Open is needed here.
            Dim da As New OleDb.OleDbDataAdapter(strsql, conSoft)
            da.Fill(ds, "tblCompany")
            If ds.Tables("tblCompany").Rows.Count > 0 Then
                row = ds.Tables("tblCompany").Rows(0)
                txtFirmCode.Text = row("FirmCode").ToString
                txtFirmName.Text = row("FirmName").ToString
                txtPrefix.Text = row("Prefix").ToString
                txtProprietor.Text = row("Proprietor").ToString
                txtPartner.Text = row("Partner").ToString
                txtAddress1.Text = row("Address1").ToString
                txtAddress2.Text = row("Address2").ToString
                txtCity.Text = row("City").ToString
                txtDistric.Text = row("Distric").ToString
                txtState.Text = row("State").ToString
                txtPincode.Text = row("Pincode").ToString
                txtTinNo.Text = row("TinNo").ToString
                txtCstNo.Text = row("CstNo").ToString
                txtPhoneNo.Text = row("PhoneNo").ToString
                txtMobileNo.Text = row("MobileNo").ToString
                txtDlNo1.Text = row("DlNo1").ToString
                txtDlNo2.Text = row("DlNo2").ToString
                txtFaxNo.Text = row("FaxNo").ToString
                txtEmailId.Text = row("EmailId").ToString
                txtWebsite.Text = row("Website").ToString
                ' Setting Text rather than selecting an item shows a stored nature even when it is
                ' not among the list's entries.
                cboNature.Text = row("Nature").ToString
                txtStatus.Text = row("Status").ToString
                ' A null year leaves the picker at its current value, and a later save writes that
                ' value to the column.
                If Not IsDBNull(row("FYear1")) Then dtpFYear1.Value = row("FYear1")
                If Not IsDBNull(row("FYear2")) Then dtpFYear2.Value = row("FYear2")
            End If
            da.Dispose()
            ds.Dispose()
        Catch
            MsgBox(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Updates the row when it exists, else inserts it as FirmId 'F00001'. The values follow the
    ''' column list in order (positional ? marks), FirmId last. The address and city also go to
    ''' Address and City1, the names the Use and outstanding reports print.
    ''' </summary>
    Private Sub Save()
        Try
            ' The result of isidexist on this count query picks the update or the insert
            ' statement.
            If isidexist("select count(FirmId) from tblCompany where FirmId='F00001'") Then
                strQuery = "update tblCompany set FirmCode=?,FirmName=?,Prefix=?,Proprietor=?,Partner=?,Address1=?,Address2=?,City=?,Distric=?,State=?,Pincode=?," & _
                    "TinNo=?,CstNo=?,PhoneNo=?,MobileNo=?,DlNo1=?,DlNo2=?,FaxNo=?,EmailId=?,Website=?,Nature=?,Status=?,FYear1=?,FYear2=?,Address=?,City1=? where FirmId=?"
            Else
                strQuery = "insert into tblCompany(FirmCode,FirmName,Prefix,Proprietor,Partner,Address1,Address2,City,Distric,State,Pincode," & _
                    "TinNo,CstNo,PhoneNo,MobileNo,DlNo1,DlNo2,FaxNo,EmailId,Website,Nature,Status,FYear1,FYear2,Address,City1,FirmId) " & _
                    "values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)"
            End If
            ' Both statements take 27 markers with FirmId last, so one array in this order serves
            ' either. Moving a value shifts every column after it. Date drops the picker's time of
            ' day, so only the day is stored.
            Dim values As Object() = New Object() { _
                txtFirmCode.Text, txtFirmName.Text, txtPrefix.Text, txtProprietor.Text, txtPartner.Text, _
                txtAddress1.Text, txtAddress2.Text, txtCity.Text, txtDistric.Text, txtState.Text, txtPincode.Text, _
                txtTinNo.Text, txtCstNo.Text, txtPhoneNo.Text, txtMobileNo.Text, txtDlNo1.Text, txtDlNo2.Text, _
                txtFaxNo.Text, txtEmailId.Text, txtWebsite.Text, cboNature.Text, txtStatus.Text, _
                dtpFYear1.Value.Date, dtpFYear2.Value.Date, txtAddress1.Text, txtCity.Text, "F00001"}
            ' The connection is opened only when it is closed, and it is left open after the save.
            If conSoft.State = ConnectionState.Closed Then conSoft.Open()
            ' A fresh command per save keeps parameters from an earlier save from piling onto this
            ' one.
            dbSqlCommand = New OleDb.OleDbCommand(strQuery, conSoft)
            For Each value As Object In values
                ' OleDb binds parameters by position and ignores their names, so every one can be
                ' named ?.
                dbSqlCommand.Parameters.AddWithValue("?", value)
            Next
            ' The affected-row count is not checked; the success message follows any statement
            ' that raises no error.
            dbSqlCommand.ExecuteNonQuery()
            lblMsg.Text = "Save Successfully."
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        Save()
    End Sub

    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
        Me.Dispose()
    End Sub
End Class
