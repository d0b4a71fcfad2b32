' Lets an operator look up a student by admission number, see which fee periods are flagged "N",
' and rewrite those flags. Pressing Enter in the admission box normalises the number and calls
' loadName. loadName reads tblAdm and then calls loadStatus and LoadChecked, in that order:
' loadStatus fills the Paid* fields from tblFeeStatus, and LoadChecked turns those fields into
' check-box states. cmdSure then reads only the check boxes and sends one update per period to
' tblFeeStatus.
Imports System.Data.OleDb

Public Class frmNewAdmRevised
    Private reportdaStudent As OleDbDataAdapter
    ''' <summary>
    ''' Flag values for the twelve months, the annual charge and three extra charges, copied from
    ''' the student's tblFeeStatus row by loadStatus and read by LoadChecked. All sixteen become
    ''' empty strings when no row exists. If the query throws, they may keep values from an earlier
    ''' student.
    ''' </summary>
    Private PaidApr As String
    Private PaidMay As String
    Private PaidJun As String
    Private PaidJul As String
    Private PaidAug As String
    Private PaidSep As String
    Private PaidOct As String
    Private PaidNov As String
    Private PaidDec As String
    Private PaidJan As String
    Private PaidFeb As String
    Private PaidMar As String
    Private PaidAnnual As String
    Private PaidEx1 As String
    Private PaidEx2 As String
    Private PaidEx3 As String


    ''' <summary>
    ''' Closes the form and then disposes it.
    ''' </summary>
    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Only the Enter key starts a lookup. Every other key leaves the handler at once, so typing is
    ''' not interrupted.
    ''' </summary>
    Private Sub txtAdmNo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAdmNo.KeyDown
        If e.KeyCode = Keys.Enter Then
            Dim strAdm As String

            If txtAdmNo.Text = "" Then
                MsgBox("Please enter Admission No.")
                Exit Sub
            End If
            ' Input starting with "A" or "a" is kept as typed, only uppercased. Anything else is
            ' treated as a bare number.
            strAdm = Mid(txtAdmNo.Text, 1, 1)
            If UCase(strAdm) = "A" Then
                txtAdmNo.Text = UCase(txtAdmNo.Text)
                Call loadName("Select * from tblAdm where Id='" & Replace(txtAdmNo.Text, "'", "''") & "'")
            Else
                Try
                    ' The number is padded to seven digits after an "A" prefix, so "42" becomes
                    ' "A0000042". Non-numeric text such as "B12" makes CInt throw, and the lookup
                    ' is skipped.
                    txtAdmNo.Text = "A" & Format(CInt(txtAdmNo.Text), "0000000")
                Catch ex As Exception
                    MsgBox("This Admission No is not registered.")
                    Exit Sub
                End Try
                Call loadName("Select * from tblAdm where Id='" & Replace(txtAdmNo.Text, "'", "''") & "'")
            End If
            ' An empty name is how this handler learns that loadName found nothing usable. A
            ' closed account also clears the name, so the operator sees the closed message
            ' followed by this one.
            If txtName.Text = "" Then
                MsgBox("This Admission No is not registered.")
            Else

            End If

        Else
            Exit Sub

        End If
    End Sub
    ''' <summary>
    ''' Runs the given tblAdm query and uses only the first row returned. Fee flags and check boxes
    ''' are loaded before the name fields, so when the name appears, the boxes already match the
    ''' student.
    ''' </summary>
    Private Sub loadName(ByVal strsql As String)
        Try
            Dim ds As DataSet
            Dim da As OleDbDataAdapter
            Dim dr As DataRow
            Dim continuee As String

            ds = New DataSet
            ds.Clear()

            da = New OleDbDataAdapter(strsql, conSoft)
            da.Fill(ds, "tblAdm")
            If ds.Tables("tblAdm").Rows.Count > 0 Then
                dr = ds.Tables("tblAdm").Rows(0)
                ' A Continuee value of exactly "N" marks a closed account. The handler clears the
                ' display fields and stops before fee status is loaded, so the check boxes keep
                ' whatever state they had before.
                continuee = dr("Continuee").ToString
                If continuee = "N" Then
                    MsgBox("A/c of This Candidate has been closed.")
                    txtName.Text = ""
                    txtFather.Text = ""
                    txtClass.Text = ""
                    txtSection.Text = ""
                    txtRoll.Text = ""
                    Exit Sub
                End If
                ' The order is required: LoadChecked reads the Paid* fields that loadStatus has
                ' just set. Reversing the two calls would show the previous student's flags.
                Call loadStatus("Select * from tblFeeStatus where AdmNo='" & Replace(txtAdmNo.Text, "'", "''") & "'")
                Call LoadChecked()
                txtName.Text = dr("Candidate").ToString
                txtFather.Text = dr("Father").ToString
                txtClass.Text = dr("Class").ToString
                txtSection.Text = dr("Section1").ToString
                txtRoll.Text = dr("RollNo").ToString
                da.Dispose()
                ds.Dispose()
            Else
                ' No matching student row: the fields are blanked, and the caller's empty-name
                ' test reports the number as not registered.
                continuee = ""
                txtName.Text = ""
                txtFather.Text = ""
                txtClass.Text = ""
                txtSection.Text = ""
                txtRoll.Text = ""
            End If
        Catch


            ' The untyped Catch still fills the Err object, so its Description shows whatever the
            ' data access raised.
            MsgBox(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Maps each Paid* field to its check box: a box is checked only when the field is exactly "N".
    ''' For example, PaidApr = "Y", "" or "n" leaves chkApr unchecked, while "N" checks it.
    ''' </summary>
    Private Sub LoadChecked()
        If PaidApr = "N" Then
            chkApr.Checked = True
        Else
            chkApr.Checked = False

        End If
        If PaidMay = "N" Then
            chkMay.Checked = True
        Else
            chkMay.Checked = False

        End If
        If PaidJun = "N" Then
            chkJun.Checked = True
        Else
            chkJun.Checked = False

        End If
        If PaidJul = "N" Then
            chkJul.Checked = True
        Else
            chkJul.Checked = False

        End If
        If PaidAug = "N" Then
            chkAug.Checked = True
        Else
            chkAug.Checked = False

        End If
        If PaidSep = "N" Then
            chkSep.Checked = True
        Else
            chkSep.Checked = False

        End If
        If PaidOct = "N" Then
            chkOct.Checked = True
        Else
            chkOct.Checked = False

        End If
        If PaidNov = "N" Then
            chkNov.Checked = True
        Else
            chkNov.Checked = False

        End If
        If PaidDec = "N" Then
            chkDec.Checked = True
        Else
            chkDec.Checked = False

        End If
        If PaidJan = "N" Then
            chkJan.Checked = True
        Else
            chkJan.Checked = False

        End If
        If PaidFeb = "N" Then
            chkFeb.Checked = True
        Else
            chkFeb.Checked = False

        End If
        If PaidMar = "N" Then
            chkMar.Checked = True
        Else
            chkMar.Checked = False

        End If
        If PaidAnnual = "N" Then
            chkAnnual.Checked = True
        Else
            chkAnnual.Checked = False

        End If
        If PaidEx1 = "N" Then
            chkEx1.Checked = True
        Else
            chkEx1.Checked = False

        End If
        If PaidEx2 = "N" Then
            chkEx2.Checked = True
        Else
            chkEx2.Checked = False

        End If
        If PaidEx3 = "N" Then
            chkEx3.Checked = True
        Else
            chkEx3.Checked = False
        End If

    End Sub
    ''' <summary>
    ''' Loads the sixteen flag columns from the first tblFeeStatus row matching the admission number
    ''' into the form fields. Any further matching rows are ignored.
    ''' </summary>
    Private Sub loadStatus(ByVal strsql As String)
        Try
            Dim ds As DataSet
            Dim da As OleDbDataAdapter
            Dim dr As DataRow

            ds = New DataSet
            ds.Clear()

            da = New OleDbDataAdapter(strsql, conSoft)
            da.Fill(ds, "tblFeeStatus")
            If ds.Tables("tblFeeStatus").Rows.Count > 0 Then
                dr = ds.Tables("tblFeeStatus").Rows(0)
                PaidApr = dr("PaidApr").ToString
                PaidMay = dr("PaidMay").ToString
                PaidJun = dr("PaidJun").ToString
                PaidJul = dr("PaidJul").ToString
                PaidAug = dr("PaidAug").ToString
                PaidSep = dr("PaidSep").ToString
                PaidOct = dr("PaidOct").ToString
                PaidNov = dr("PaidNov").ToString
                PaidDec = dr("PaidDec").ToString
                PaidJan = dr("PaidJan").ToString
                PaidFeb = dr("PaidFeb").ToString
                PaidMar = dr("PaidMar").ToString
                PaidAnnual = dr("PaidAnnual").ToString
                PaidEx1 = dr("PaidEx1").ToString
                PaidEx2 = dr("PaidEx2").ToString
                PaidEx3 = dr("PaidEx3").ToString
                da.Dispose()
                ds.Dispose()
            Else
                ' With no status row, every flag becomes empty. LoadChecked then leaves all boxes
                ' unchecked.
                PaidApr = ""
                PaidMay = ""
                PaidJun = ""
                PaidJul = ""
                PaidAug = ""
                PaidSep = ""
                PaidOct = ""
                PaidNov = ""
                PaidDec = ""
                PaidJan = ""
                PaidFeb = ""
                PaidMar = ""
                PaidAnnual = ""
                PaidEx1 = ""
                PaidEx2 = ""
                PaidEx3 = ""
            End If
        Catch

            MsgBox(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Writes the check-box states back to tblFeeStatus for the admission number currently in the
    ''' text box. It does not use the Paid* fields.
    ''' </summary>
    Private Sub cmdSure_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSure.Click
        Dim MsgBoxResult As System.Windows.Forms.DialogResult
        ' An empty name means no active student is loaded, so no updates are sent.
        If txtName.Text = "" Then
            MsgBox("Please enter Admission No and Name")
            txtAdmNo.Focus()
            Exit Sub
        End If
        ' Button2 makes No the default, so pressing Enter on the prompt cancels the revision.
        MsgBoxResult = MessageBox.Show("Do you want to Revised   Candidaes Fee? You don`t know. It is very dangerours.", "Soft", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
        If MsgBoxResult = System.Windows.Forms.DialogResult.No Then
            Exit Sub

        End If
        ' The admission number is quote-escaped once here and reused in all sixteen statements.
        Dim admNo As String = Replace(txtAdmNo.Text, "'", "''")
        ' For each period, an unchecked box sets that period's amount column to '0' and its flag
        ' to 'Y'. A checked box sets only the flag to 'N' and leaves the amount as stored. For
        ' example, if April is unchecked, Apr1 becomes '0' and PaidApr becomes 'Y'.
        If chkApr.Checked = False Then
            Call getSQLResult("Update tblFeeStatus set Apr1='0',PaidApr='Y'  where AdmNo='" & admNo & "'", False)
        Else
            Call getSQLResult("Update tblFeeStatus set PaidApr='N'  where AdmNo='" & admNo & "'", False)
        End If
        If chkMay.Checked = False Then
            Call getSQLResult("Update tblFeeStatus set May1='0',PaidMay='Y'  where AdmNo='" & admNo & "'", False)
        Else
            Call getSQLResult("Update tblFeeStatus set PaidMay='N'  where AdmNo='" & admNo & "'", False)
        End If
        If chkJun.Checked = False Then
            Call getSQLResult("Update tblFeeStatus set Jun1='0',PaidJun='Y'  where AdmNo='" & admNo & "'", False)
        Else
            Call getSQLResult("Update tblFeeStatus set PaidJun='N'  where AdmNo='" & admNo & "'", False)
        End If
        If chkJul.Checked = False Then
            Call getSQLResult("Update tblFeeStatus set Jul1='0',PaidJul='Y' where AdmNo='" & admNo & "'", False)
        Else
            Call getSQLResult("Update tblFeeStatus set PaidJul='N'  where AdmNo='" & admNo & "'", False)
        End If

        If chkAug.Checked = False Then
            Call getSQLResult("Update tblFeeStatus set Aug1='0',PaidAug='Y'  where AdmNo='" & admNo & "'", False)
        Else
            Call getSQLResult("Update tblFeeStatus set PaidAug='N'  where AdmNo='" & admNo & "'", False)
        End If

        If chkSep.Checked = False Then
            Call getSQLResult("Update tblFeeStatus set Sep1='0',PaidSep='Y'  where AdmNo='" & admNo & "'", False)
        Else
            Call getSQLResult("Update tblFeeStatus set PaidSep='N'  where AdmNo='" & admNo & "'", False)
        End If

        If chkOct.Checked = False Then
            Call getSQLResult("Update tblFeeStatus set Oct1='0',PaidOct='Y'  where AdmNo='" & admNo & "'", False)
        Else
            Call getSQLResult("Update tblFeeStatus set PaidOct='N'  where AdmNo='" & admNo & "'", False)
        End If

        If chkNov.Checked = False Then
            Call getSQLResult("Update tblFeeStatus set Nov1='0',PaidNov='Y'  where AdmNo='" & admNo & "'", False)
        Else
            Call getSQLResult("Update tblFeeStatus set PaidNov='N'  where AdmNo='" & admNo & "'", False)
        End If


        If chkDec.Checked = False Then
            Call getSQLResult("Update tblFeeStatus set Dec1='0',PaidDec='Y'  where AdmNo='" & admNo & "'", False)
        Else
            Call getSQLResult("Update tblFeeStatus set PaidDec='N'  where AdmNo='" & admNo & "'", False)
        End If


        If chkJan.Checked = False Then
            Call getSQLResult("Update tblFeeStatus set Jan1='0',PaidJan='Y'  where AdmNo='" & admNo & "'", False)
        Else
            Call getSQLResult("Update tblFeeStatus set PaidJan='N'  where AdmNo='" & admNo & "'", False)
        End If

        If chkFeb.Checked = False Then
            Call getSQLResult("Update tblFeeStatus set Feb1='0',PaidFeb='Y'  where AdmNo='" & admNo & "'", False)
        Else
            Call getSQLResult("Update tblFeeStatus set PaidFeb='N'  where AdmNo='" & admNo & "'", False)
        End If

        If chkMar.Checked = False Then
            Call getSQLResult("Update tblFeeStatus set Mar1='0',PaidMar='Y' where AdmNo='" & admNo & "'", False)
        Else
            Call getSQLResult("Update tblFeeStatus set PaidMar='N'  where AdmNo='" & admNo & "'", False)
        End If

        ' The annual and extra charges use amount columns without the "1" suffix that the month
        ' columns have: Annual, Ex1, Ex2 and Ex3.
        If chkAnnual.Checked = False Then
            Call getSQLResult("Update tblFeeStatus set Annual='0',PaidAnnual='Y'  where AdmNo='" & admNo & "'", False)
        Else
            Call getSQLResult("Update tblFeeStatus set PaidAnnual='N'  where AdmNo='" & admNo & "'", False)
        End If

        If chkEx1.Checked = False Then
            Call getSQLResult("Update tblFeeStatus set Ex1='0',PaidEx1='Y'  where AdmNo='" & admNo & "'", False)
        Else
            Call getSQLResult("Update tblFeeStatus set PaidEx1='N'  where AdmNo='" & admNo & "'", False)
        End If

        If chkEx2.Checked = False Then
            Call getSQLResult("Update tblFeeStatus set Ex2='0',PaidEx2='Y'  where AdmNo='" & admNo & "'", False)
        Else
            Call getSQLResult("Update tblFeeStatus set PaidEx2='N'  where AdmNo='" & admNo & "'", False)
        End If
        If chkEx3.Checked = False Then
            Call getSQLResult("Update tblFeeStatus set Ex3='0',PaidEx3='Y'  where AdmNo='" & admNo & "'", False)
        Else
            Call getSQLResult("Update tblFeeStatus set PaidEx3='N'  where AdmNo='" & admNo & "'", False)
        End If
        ' Set after all sixteen calls return. Nothing here checks what getSQLResult produced.
        lblMsg.Text = "Revised successfully."


    End Sub

    ''' <summary>
    ''' Clears any earlier status message and places the cursor in the admission box, ready for the
    ''' Enter-driven lookup.
    ''' </summary>
    Private Sub frmNewAdmRevised_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblMsg.Text = ""
        txtAdmNo.Focus()
    End Sub
End Class
