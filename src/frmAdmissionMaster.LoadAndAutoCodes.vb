' Prepares the admission form when it loads and builds the next sequential codes from the
' database. The Load handler hides the category, rebate and bus fields when their flags are "N".
' It then fills the class list, calls MaxCode and loads the record matching the admission number
' in txtAdmNo. The two auto-code functions read the current maximum from a table and derive the
' next value from it. loadFee copies the first fee-structure row into the shared Annual, Tution
' and Exam fields.
Imports System.Data.OleDb
Partial Public Class frmAdmissionMaster
    Inherits System.Windows.Forms.Form

#Region "INITIALIZATION OF FORM CONTROLS"


    Private Sub frmAdmissionMaster_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        If AdmCat = "N" Then
            lblCategory.Visible = False
            cboCategory.Visible = False
        End If
        If AdmRebate = "N" Then
            lblRebate.Visible = False
            txtRebate.Visible = False

        End If
        If AdmBus = "N" Then
            lblBus.Visible = False
            txtBus.Visible = False

        End If
        FillCombo(cboClass, conSoft, "select Namee from tblClass  order by Idd", "Namee", "")
        MaxCode()
        ' Single quotes in the admission number are doubled so the value stays inside the SQL
        ' string literal; the lookup uses whatever txtAdmNo holds after MaxCode has run.
        loadindividual("select * from tblAdm where Id='" & Replace(txtAdmNo.Text, "'", "''") & "'")
        cmdSubmit.Enabled = False
        flagInsert = False
        gridView.Visible = False
        cmdClose.Visible = False
        cmdPrint.Visible = False
        GroupBox2.Visible = False
        lblMsg.Text = ""
        ' An empty rebate becomes 0.00, and any other value is reformatted to two decimals, so
        ' 12.5 shows as 12.50.
        If txtRebate.Text = "" Then
            txtRebate.Text = "0.00"
        Else
            txtRebate.Text = Format(CDec(txtRebate.Text), "0.00")
        End If

        If txtBus.Text = "" Then
            txtBus.Text = "0.00"
        Else
            txtBus.Text = Format(CDec(txtBus.Text), "0.00")
        End If

    End Sub
#End Region

#Region "AUTO CODE"
    Private Function AutoCodeFee() As String
        Dim r As String, m As String
        strQuery = "Select max(Id) from tblFeeStatus "
        Dim DS As New DataSet
        Dim MyCmd As New OleDbCommand(strQuery, conSoft)
        Dim DA As New OleDbDataAdapter(MyCmd)

        DA.Fill(DS)

        r = IIf(IsDBNull(MyCmd.ExecuteScalar), "", MyCmd.ExecuteScalar)
        If r = "" Then
            code = "E0000001"
        Else
            code = r
            ' The leading letter is dropped, and the rest is incremented and padded to seven
            ' digits: E0000041 gives 0000041, then 42, then E0000042.
            m = Mid(code, 2, code.Length)
            code = CDbl(m) + 1
            m = Format(CInt(code), "0000000")
            code = "E" & m
        End If

        DA.Dispose()
        DS.Dispose()
        MyCmd.Dispose()

        Return code
    End Function


    Private Function AutoCodeRollNo() As String
        Dim r As String
        strQuery = "Select max(RollNo) from tblAdm where Class=? and Section1=? "
        Dim DS As New DataSet
        Dim MyCmd As New OleDbCommand(strQuery, conSoft)
        ' OleDb binds parameters by position, so they must be added in the same order as the ?
        ' placeholders.
        MyCmd.Parameters.AddWithValue("@Class", cboClass.Text)
        MyCmd.Parameters.AddWithValue("@Section1", cboSection.Text)
        Dim DA As New OleDbDataAdapter(MyCmd)

        DA.Fill(DS)

        r = IIf(IsDBNull(MyCmd.ExecuteScalar), "", MyCmd.ExecuteScalar)
        If r = "" Then
            txtRollNo.Text = "1"
        Else
            ' Val reads the leading number of the stored maximum, so a maximum of 7 gives roll
            ' number 8; the result is also written to txtRollNo.
            txtRollNo.Text = Val(r) + 1
        End If

        DA.Dispose()
        DS.Dispose()
        MyCmd.Dispose()
        Return txtRollNo.Text
    End Function
#End Region

#Region "Select command function for tblFeeStructure"
    Private Sub loadFee(ByVal strsql As String, ByVal ParamArray values() As Object)
        Try
            Dim adoFee As OleDbDataAdapter
            Dim dsFee As New DataSet
            dsFee.Clear()
            adoFee = New OleDbDataAdapter(CreateAdmissionCommand(strsql, values))
            adoFee.Fill(dsFee, "tblFeeStructure")

            ' When no fee row matches, Annual, Tution and Exam keep their previous values.
            If dsFee.Tables("tblFeeStructure").Rows.Count > 0 Then
                Dim adt As DataRow = dsFee.Tables("tblFeeStructure").Rows(0)

                Annual = adt("Annual").ToString
                Tution = adt("Tution").ToString
                Exam = adt("Exam").ToString
                adoFee.Dispose()
                dsFee.Dispose()
            End If
        Catch ex As Exception
            ' Any failure is shown in a message box instead of being passed to the caller.
            MsgBox(Err.Description)
        End Try
    End Sub
#End Region

End Class
