' Handles account records: it soft-deletes an account together with its dues rows, formats the
' amount boxes to two decimals, builds the next account or dues code from the largest stored key,
' and fills the form when it opens. The methods share the strQuery and var fields and the conSoft
' connection. Load fills the form before txtFormat runs, so the boxes it formats already hold
' their values.
Imports System.Data.OleDb
Partial Public Class frmAccountMaster
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region
    Private Sub DeleteMode()
        Try
            Dim ans As DialogResult
            ' Answering No leaves both tables untouched; any database error below is caught and
            ' shown in a message box instead of being raised.
            ans = MessageBox.Show("Do you want to delete the record ?", "Soft", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If ans = DialogResult.No Then Exit Sub
            Dim dateDel As String
            ' Assigning Now to a String turns the timestamp into text using the current culture's
            ' date format.
            dateDel = Now
            ' Rows are only flagged with DeleteMode='Y' and the deletion time, not removed.
            strQuery = "update tblAccountMaster set DeleteMode='Y',DateTime1='" & dateDel & "' where AccountNo=?  "
            dbSqlCommand = New OleDbCommand
            With dbSqlCommand
                .Connection = conSoft
                .CommandText = strQuery
                .CommandType = CommandType.Text
                .Parameters.AddWithValue("@AccountNo", txtNo.Text)
                .ExecuteNonQuery()
            End With
            ' Dues rows for the same AccountNo get flagged only after the account update has run.
            strQuery = "update tblDuesMaster set DeleteMode='Y' where AccountNo=?  "
            dbSqlCommand = New OleDbCommand
            With dbSqlCommand
                .Connection = conSoft
                .CommandText = strQuery
                .CommandType = CommandType.Text
                .Parameters.AddWithValue("@AccountNo", txtNo.Text)
                .ExecuteNonQuery()
            End With
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' An empty box becomes "0.00", and "12.5" becomes "12.50". Text that CDec cannot parse throws,
    ''' because nothing here catches it.
    ''' </summary>
    Private Sub txtFormat()
        If txtCrAmt.Text <> "" Then
            txtCrAmt.Text = Format(CDec(txtCrAmt.Text), "0.00")
        Else
            txtCrAmt.Text = "0.00"
        End If
        If txtDrAmt.Text <> "" Then
            txtDrAmt.Text = Format(CDec(txtDrAmt.Text), "0.00")
        Else
            txtDrAmt.Text = "0.00"
        End If
        If txtCreditLimit.Text <> "" Then
            txtCreditLimit.Text = Format(CDec(txtCreditLimit.Text), "0.00")
        Else
            txtCreditLimit.Text = "0.00"
        End If
        If txtCashDisc.Text <> "" Then
            txtCashDisc.Text = Format(CDec(txtCashDisc.Text), "0.00")
        Else
            txtCashDisc.Text = "0.00"
        End If
        If txtCreditDisc.Text <> "" Then
            txtCreditDisc.Text = Format(CDec(txtCreditDisc.Text), "0.00")
        Else
            txtCreditDisc.Text = "0.00"
        End If
        If txtMarzine.Text <> "" Then
            txtMarzine.Text = Format(CDec(txtMarzine.Text), "0.00")
        Else
            txtMarzine.Text = "0.00"
        End If
    End Sub
    Private Function AutoCode() As String
        strQuery = "Select max(AccountNo) from tblAccountMaster "
        Dim cmd As OleDbCommand
        Dim ds As DataSet = New DataSet
        cmd = New OleDbCommand(strQuery, conSoft)
        Dim da As OleDbDataAdapter = New OleDbDataAdapter(cmd)
        da.Fill(ds)
        ' An empty table gives a DBNull maximum, which maps to "" and so to the first code.
        Dim txtCode As String = IIf(IsDBNull(cmd.ExecuteScalar), "", cmd.ExecuteScalar)
        If txtCode = "" Then
            var = "A00001"
        Else
            var = txtCode
            Dim lastpart As String
            ' Drops the one-letter prefix. With "A00041" this leaves "00041", adding 1 gives 42,
            ' and padding rebuilds it as "A00042". The padding keeps the string maximum in numeric
            ' order up to 99999.
            lastpart = Mid(var, 2, var.Length)
            var = lastpart + 1
            lastpart = Format(CInt(var), "00000")
            var = "A" & lastpart
        End If
        da.Dispose()
        ds.Dispose()
        cmd.Dispose()
        Return var
    End Function
    ''' <summary>
    ''' Reads the same maximum as AutoCode but gives back only the bare number: "A00041" returns
    ''' "42", and an empty table returns "1".
    ''' </summary>
    Private Function AutoCodeCode() As String
        strQuery = "Select max(AccountNo) from tblAccountMaster "
        Dim cmd As OleDbCommand
        Dim ds As DataSet = New DataSet
        cmd = New OleDbCommand(strQuery, conSoft)
        Dim da As OleDbDataAdapter = New OleDbDataAdapter(cmd)
        da.Fill(ds)
        Dim txtCode As String = IIf(IsDBNull(cmd.ExecuteScalar), "", cmd.ExecuteScalar)
        If txtCode = "" Then
            var = "1"
        Else
            var = txtCode
            Dim lastpart As String
            lastpart = Mid(var, 2, var.Length)
            var = lastpart + 1
        End If
        da.Dispose()
        ds.Dispose()
        cmd.Dispose()
        Return var
    End Function
    ''' <summary>
    ''' Steps through the same sequence as AutoCode, but over DuesId in the dues table with a "D"
    ''' prefix, giving for example "D00007" after "D00006".
    ''' </summary>
    Private Function AutoCodeDues() As String
        strQuery = "Select max(DuesId) from tblDuesMaster "
        Dim cmd As OleDbCommand
        Dim ds As DataSet = New DataSet
        cmd = New OleDbCommand(strQuery, conSoft)
        Dim da As OleDbDataAdapter = New OleDbDataAdapter(cmd)
        da.Fill(ds)
        Dim txtCode As String = IIf(IsDBNull(cmd.ExecuteScalar), "", cmd.ExecuteScalar)
        If txtCode = "" Then
            var = "D00001"
        Else
            var = txtCode
            Dim lastpart As String
            lastpart = Mid(var, 2, var.Length)
            var = lastpart + 1
            lastpart = Format(CInt(var), "00000")
            var = "D" & lastpart
        End If
        da.Dispose()
        ds.Dispose()
        cmd.Dispose()
        Return var
    End Function
    Private Sub frmAccountMaster_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cmdOut.Text = "O&ut"
        If CompanyNature = "Retail" Then
            Label8.Text = "Doctor"
        End If
        Load("select * from tblAccountMaster ")
        ' This query is built after Load returns, so it uses whatever txtNo holds at that moment.
        ' Doubling the quotes keeps the value a literal inside the SQL.
        LoadDues("select * from tblDuesMaster where AccountNo = '" & txtNo.Text.Replace("'", "''") & "' ")
        DetailsFromAccount = "Account"
        fillgridDues()
        ' Starts the form outside insert mode.
        flagInsert = False
        lblMsg.Text = ""
        txtFormat()
    End Sub

End Class
