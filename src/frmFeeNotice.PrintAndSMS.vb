' Builds the fee-notice screen from rows in tblDemandSlip and sends those rows to a grid, three
' printed report layouts and per-student SMS messages. The balance command stores the chosen date
' in tblCompany, calls FeeDues, and then refreshes the grid, the row count and the grand total.
' The print commands fill a DataSet with the same two queries and differ only in the report class
' they load. The SMS command copies each row into shared fields (Name, Father, Total, ContactNo,
' Months) that SMS reads, so those fields must be set before each call.
Imports System.Data.OleDb

Imports System.IO

Partial Public Class frmFeeNotice
    Inherits System.Windows.Forms.Form

    '‘Form for FEE NOTICE

#Region " Veriables "
#End Region

#Region " Private Methods "

    Private Sub Fillgrid()
        Try
            ' Hostel is shown under the heading Computer and Other under LateFine; the query
            ' yields 17 columns in class, section and roll order.
            StrQuery10 = "Select AdmNo, Candidate,ContactNo, Class1,Sec, Rol, father,Months, Annual,Tut,Bus,Misc ,Hostel as [Computer],Exam,Other as [LateFine],Prev,Total from tblDemandSlip Order by Class1,Sec,Rol"
            Dim DtTable As Object = New DataTable
            DtTable = getSQLResult(StrQuery10, False)
            GridLegder.DataSource = DtTable
            ' One width per column, in the order of the SELECT list, so adding or removing a
            ' column means editing this array too.
            Dim colWidth() As Integer = {100, 150, 60, 60, 50, 50, 60, 70, 60, 60, 60, 60, 60, 60, 80, 60, 100}

            SetGridColWidth(DtTable, GridLegder, colWidth, "Alex")
            GridLegder.ReadOnly = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Count()
        ' The label gets the number of demand-slip rows, not an amount.
        strQuery = "select count(*) from tblDemandSlip"
        mytable = getSQLResult(strQuery, False)
        LnkPaybleAmount.Text = mytable.Rows(0).Item(0)
        LnkPaybleAmount.Visible = True

    End Sub
    Private Sub Print()

        Try

            Dim Cry As New CryDemand
            Dim Rep As New frmReport
            Dim DS As DataSet

            ' With no join condition, every demand-slip row is paired with every tblCompany row,
            ' so one company row gives one report row per slip.
            strQuery = "SELECT tblCompany.FirmId, tblDemandSlip.* FROM tblCompany, tblDemandSlip order by Class1,Sec,Rol"
            strQuery2 = "SELECT * FROM tblCompany"

            DS = New DataSet

            reportdaStudent = New OleDb.OleDbDataAdapter(strQuery, conSoft)

            ' The table names QryDemand and QryCompany become the DataSet table names the report
            ' is bound to.
            reportdaStudent.Fill(DS, "QryDemand")
            reportdaStudent.Dispose()

            Dim da2 As New OleDbDataAdapter(strQuery2, conSoft)
            da2.Fill(DS, "QryCompany")
            da2.Dispose()

            DS.Dispose()
            ' The whole DataSet, holding both tables, is handed to the report's first table.
            Cry.Database.Tables(0).SetDataSource(DS)

            Rep.CRV1.ReportSource = Cry
            Rep.CRV1.RefreshReport()
            Rep.Show()
            ' The report is shown and then sent straight to the printer.
            Rep.CRV1.PrintReport()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Same steps as Print, but with the CryDemand2 layout.
    ''' </summary>
    Private Sub Print2()

        Try

            Dim Cry As New CryDemand2
            Dim Rep As New frmReport
            Dim DS As DataSet

            strQuery = "SELECT tblCompany.FirmId, tblDemandSlip.* FROM tblCompany, tblDemandSlip order by Class1,Sec,Rol"
            strQuery2 = "SELECT * FROM tblCompany"

            DS = New DataSet

            reportdaStudent = New OleDb.OleDbDataAdapter(strQuery, conSoft)

            reportdaStudent.Fill(DS, "QryDemand")
            reportdaStudent.Dispose()

            Dim da2 As New OleDbDataAdapter(strQuery2, conSoft)
            da2.Fill(DS, "QryCompany")
            da2.Dispose()

            DS.Dispose()
            Cry.Database.Tables(0).SetDataSource(DS)

            Rep.CRV1.ReportSource = Cry
            Rep.CRV1.RefreshReport()
            Rep.Show()
            Rep.CRV1.PrintReport()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Same steps as Print, but with the CryDemand3 layout.
    ''' </summary>
    Private Sub Print3()

        Try

            Dim Cry As New CryDemand3
            Dim Rep As New frmReport
            Dim DS As DataSet

            strQuery = "SELECT tblCompany.FirmId, tblDemandSlip.* FROM tblCompany, tblDemandSlip order by Class1,Sec,Rol"
            strQuery2 = "SELECT * FROM tblCompany"

            DS = New DataSet

            reportdaStudent = New OleDb.OleDbDataAdapter(strQuery, conSoft)

            reportdaStudent.Fill(DS, "QryDemand")
            reportdaStudent.Dispose()

            Dim da2 As New OleDbDataAdapter(strQuery2, conSoft)
            da2.Fill(DS, "QryCompany")
            da2.Dispose()

            DS.Dispose()
            Cry.Database.Tables(0).SetDataSource(DS)

            Rep.CRV1.ReportSource = Cry
            Rep.CRV1.RefreshReport()
            Rep.Show()
            Rep.CRV1.PrintReport()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

#End Region

#Region " Commands Events "

    Private Sub cmdBalance_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBalance.Click

        ' The update has no WHERE, so every tblCompany row gets the picker's text in Nature;
        ' single quotes are doubled so the text stays inside the SQL literal.
        getSQLResult("Update tblCompany set Nature='" & dtpDated.Text.Replace("'", "''") & "'", False)
        ' FeeDues runs first, so the grid, count and total that follow all read tblDemandSlip as
        ' it stands after that call.
        FeeDues()
        Fillgrid()
        Count()
        TotalAmt()
    End Sub
    Private Sub TotalAmt()
        ' Every Total must convert with CDec: empty or non-numeric text throws, and decimals are
        ' kept.
        strQuery = "select Total from tblDemandSlip"
        mytable = getSQLResult(strQuery, False)
        Dim I As Integer
        Dim Tot As Decimal = 0
        Dim Rows As Integer = mytable.Rows.Count - 1
        ' With no rows the loop is skipped and the label shows "0.00"; Totals of 1500 and 2250.50
        ' show "3750.50".
        For I = 0 To Rows
            Tot += CDec(mytable.Rows(I).Item("Total").ToString)
        Next
        lnkTotal.Text = Format(CDec(Tot), "0.00")
        lnkTotal.Visible = True

    End Sub

    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        Print()
    End Sub

    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
        ' Dispose follows Close so the form cannot be reopened from this instance.
        Me.Dispose()
    End Sub
    Private Sub cboClass_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboClass.GotFocus
        ' Opening the list on focus lets the user choose with the keyboard without clicking the
        ' arrow.
        cboClass.DroppedDown = True
    End Sub

    Private Sub cboMonth_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboMonth.GotFocus
        cboMonth.DroppedDown = True
    End Sub
    Private Sub cboClass_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboClass.SelectedIndexChanged

    End Sub

    Private Sub cmdPrint2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint2.Click
        Print2()
    End Sub

    Private Sub cmdPrint3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint3.Click
        Print3()
    End Sub

    Private Sub cmdSMS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSMS.Click
        ' Checked once here to stop before the loop; SMS checks again for each message.
        If My.Computer.Network.IsAvailable = True Then
        Else
            MsgBox("Internet is not connected.")
            Exit Sub
        End If

        ' Rows are read in admission-number order, so messages go out in that order.
        mytable3 = getSQLResult("Select * from tblDemandSlip  order by AdmNo ", False)
        Dim I As Integer, Unsent As Integer
        For I = 0 To mytable3.Rows.Count - 1
            ' The form's own Name property holds the student's name, because SMS builds the
            ' message text from Name.
            Me.Name = mytable3.Rows(I)("Candidate")
            Father = mytable3.Rows(I)("Father")
            Total = mytable3.Rows(I)("Total")
            ContactNo = mytable3.Rows(I)("ContactNo")
            Months = mytable3.Rows(I)("Months")

            ' SMS returns False when a number is not 10 digits long or the request throws, and
            ' each such row adds one to Unsent.
            If Not SMS() Then Unsent += 1
        Next
        ' With 40 rows and 3 failures the message reads "Message not sent to 3 number(s).".
        If Unsent = 0 Then MsgBox("Message send successfully") Else MsgBox("Message not sent to " & Unsent & " number(s).")

    End Sub
    ' True once the gateway's address has been read; what the gateway replies is not looked at.
    Private Function SMS() As Boolean

        Dim SMSAPI As String

        ' A new client is made on each call and disposed in Finally, even when the request throws.
        Dim WC As New Net.WebClient

        If My.Computer.Network.IsAvailable = True Then
            ' Only 10-digit numbers get a message; any other length is skipped and counted as not sent.
            If ContactNo.Length = 10 Then  'cell no should be in proper format length must be 10
            Else
                Exit Function
            End If
        Else
            MsgBox("Internet is not connected.")
            Exit Function
        End If

        ' The text uses the shared Total, Months and Name fields exactly as the caller last set
        ' them.
        Dim Msg As String = "URGENT : Dear Parents, Fee Dues Rs." & Total & " of Month " & Months & " on A/c of your child " & Name & ". " & "Please clear Fee immediately. From Riverside Academy, Hillview"

        ' Each value is escaped with Uri.EscapeDataString, so spaces, "&" and other reserved
        ' characters in the message cannot split the query string.
        SMSAPI = "http://203.0.113.43/blank/sms/user/urlsmstemp.php?username=" & _
                  Uri.EscapeDataString(SMSUsername) & "&pass=" & Uri.EscapeDataString(SMSPassword) & "&senderid=" & _
                  Uri.EscapeDataString(SenderID) & "&message=" & Uri.EscapeDataString(Msg) & "&dest_mobileno=" & _
                  Uri.EscapeDataString(ContactNo) & "&response=Y"


        Try
            ' OpenRead sends the GET request, and any network or HTTP error jumps to the Catch,
            ' leaving the result False.
            Using Str As Stream = WC.OpenRead(SMSAPI)

                Using SR As New StreamReader(Str)

                    Dim StrReply As String = SR.ReadToEnd()
                    SMS = True
                End Using

            End Using
        Catch ex As Exception
            ' Each failed send shows its own message box, so one run can raise several boxes.
            MsgBox(ex.Message)
        Finally
            WC.Dispose()
        End Try

    End Function
#End Region

End Class
