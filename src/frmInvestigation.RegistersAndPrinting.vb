' Fills the form's grids, loads a test or an investigation into the form's controls, deletes an
' investigation with its result rows, and prints Crystal Reports for the current record. The grid
' and delete routines build SQL into the shared strQuery fields and run it through getSQLResult,
' so each call overwrites the text and the mytable of the previous one. Every print routine fills
' one DataSet with tables under fixed names, binds it to the first table of a report object, and
' hands that report to a new frmReport viewer. The viewer is shown only when cboPrev reads
' Preview, while PrintReport is always called. FlagcomboProduct, set when cboTest gets focus,
' decides whether a change of test selection looks the test up.
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Data.OleDb

Partial Public Class frmInvestigation
    Inherits System.Windows.Forms.Form

    Private Sub fillgridSearch()
        Try
            ' Doubling each single quote keeps the Id inside the string literal, so an Id of
            ' O'Neil is sent as 'O''Neil'. The sl order shows the detail rows in entry order.
            strQuery = "select Groupp,Test,Investigation,Range,Charge from tblInvestigation where Id = '" & Replace(txtId.Text, "'", "''") & "' order by sl"
            mytable = getSQLResult(strQuery, False)
            gridDetails.DataSource = mytable
            ' The five widths map by position to the five selected columns, Groupp through Charge.
            Dim ColumnWidth(4) As Integer
            ColumnWidth(0) = 100
            ColumnWidth(1) = 270
            ColumnWidth(2) = 100
            ColumnWidth(3) = 100
            ColumnWidth(4) = 90
            ' The read-only setting comes after the data is bound, so each refill leaves the grid
            ' locked again.
            SetGridColWidth(mytable, gridDetails, ColumnWidth, "Ralridex")
            gridDetails.ReadOnly = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub fillRegister()
        Try
            ' Lists every master row with no filter. The InvNo alias gives the grid a short first
            ' header.
            strQuery = "select InvNo as [No],Dated,Patient,Address,Total,Advance,PaybleAmount,FullPaid,Print from tblInvestigationMaster  order by InvNo "
            mytable = getSQLResult(strQuery, False)
            gridRegister.DataSource = mytable
            ' The nine widths follow the nine selected columns in order. They match
            ' fillTodayRegister, so switching between the full and daily register keeps the same
            ' layout.
            Dim ColumnWidth(8) As Integer
            ColumnWidth(0) = 70
            ColumnWidth(1) = 80
            ColumnWidth(2) = 200
            ColumnWidth(3) = 200
            ColumnWidth(4) = 50
            ColumnWidth(5) = 80
            ColumnWidth(6) = 100
            ColumnWidth(7) = 80
            ColumnWidth(8) = 80
            SetGridColWidth(mytable, gridRegister, ColumnWidth, "Ralridex")
            gridRegister.ReadOnly = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub fillTodayRegister()
        Try
            ' The # delimiters make the text a date literal for Access SQL. The text is the
            ' picker's date alone, written month first whatever the machine's date format.
            strQuery = "select InvNo as [No],Dated,Patient,Address,Total,Advance,PaybleAmount,FullPaid,print from tblInvestigationMaster where Dated = # " & DtpDate.Value.Date.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & " #  order by InvNo "
            ' Only rows whose Dated equals the picker's day are returned. The grid is otherwise
            ' set up exactly as in fillRegister.
            mytable = getSQLResult(strQuery, False)
            gridRegister.DataSource = mytable
            Dim ColumnWidth(8) As Integer
            ColumnWidth(0) = 70
            ColumnWidth(1) = 80
            ColumnWidth(2) = 200
            ColumnWidth(3) = 200
            ColumnWidth(4) = 50
            ColumnWidth(5) = 80
            ColumnWidth(6) = 100
            ColumnWidth(7) = 80
            ColumnWidth(8) = 80
            SetGridColWidth(mytable, gridRegister, ColumnWidth, "Ralridex")
            gridRegister.ReadOnly = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        ' Dispose after Close frees the form's controls at once, so the form can't be shown again
        ' through this reference.
        Me.Close()
        Me.Dispose()
    End Sub
    Private Sub cboDoctor_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboDoctor.GotFocus
        ' The doctor list is reloaded every time the combo gets focus, so doctors added elsewhere
        ' appear without reopening the form. The list then opens by itself.
        FillComboDoctor()
        cboDoctor.DroppedDown = True
    End Sub
    Private Sub cboTest_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTest.GotFocus
        FillComboTest()
        ' The flag is set before the list opens, so a selection made from this dropdown reaches
        ' SearchTest through cboTest_SelectedIndexChanged.
        FlagcomboProduct = True
        cboTest.DroppedDown = True
    End Sub
    ''' <summary>
    ''' Copies the first row of strsql's result into the test controls and the shared GroupId,
    ''' TestId, MMin, MMax, FMin, FMax and Extention fields. If several tests match, only the first
    ''' is used.
    ''' </summary>
    Private Sub loadTest(ByVal strsql As String)
        Try
            Dim dtStudent As New DataSet
            dtStudent.Clear()
            Dim daTest As New OleDb.OleDbDataAdapter(strsql, conSoft)
            daTest.Fill(dtStudent, "tblTestMaster")
            ' With no match, every field this routine sets is blanked, so values from the previous
            ' test can't linger.
            If dtStudent.Tables("tblTestMaster").Rows.Count > 0 Then
                With dtStudent.Tables("tblTestMaster").Rows(0)
                    GroupId = .Item("GroupId").ToString
                    cboGroup.Text = .Item("Groupp").ToString
                    TestId = .Item("Testid").ToString
                    cboTest.Text = .Item("Test").ToString
                    txtRange.Text = .Item("Range").ToString
                    txtCharge.Text = .Item("Charge").ToString
                    MMin = .Item("MMin").ToString
                    MMax = .Item("MMax").ToString
                    FMin = .Item("FMin").ToString
                    FMax = .Item("FMax").ToString
                    Extention = .Item("Extention").ToString
                End With
                ' The adapter and DataSet are disposed only on the found path. The empty path and
                ' the error path leave them to the garbage collector.
                daTest.Dispose()
                dtStudent.Dispose()
            Else
                GroupId = ""
                cboGroup.Text = ""
                TestId = ""
                cboTest.Text = ""
                txtRange.Text = ""
                txtCharge.Text = ""
                MMin = ""
                MMax = ""
                FMin = ""
                FMax = ""
                Extention = ""
            End If
        Catch
            ' Any failure, including a missing column in the selected row, is reported through
            ' Err.Description, and the fields set before the failing one keep their new values.
            MsgBox(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Loads the first row of strsql into the master controls. The caller must pass a query whose
    ''' columns include every name read below.
    ''' </summary>
    Private Sub load(ByVal strsql As String)
        Try
            Dim dtStudent As New DataSet
            dtStudent.Clear()
            Dim daMaster As New OleDb.OleDbDataAdapter(strsql, conSoft)
            daMaster.Fill(dtStudent, "tblInvestigationMaster")
            If dtStudent.Tables("tblInvestigationMaster").Rows.Count > 0 Then
                With dtStudent.Tables("tblInvestigationMaster").Rows(0)
                    txtId.Text = .Item("Id").ToString
                    txtInvNo.Text = .Item("InvNo").ToString
                    ' CDate parses the stored text, so a Dated or Dated2 that can't be read as a
                    ' date throws. Control then jumps to the Catch and the later controls keep
                    ' their old contents.
                    DtpDate.Value = CDate(.Item("Dated").ToString)
                    dtpDate2.Value = CDate(.Item("Dated2").ToString)
                    txtDelivaryDateTime.Text = .Item("DeliveryDateTime").ToString
                    Doctor = .Item("Dr").ToString
                    ' CBool accepts text such as True, False or a number, where 0 gives False. Any
                    ' other text throws, with the same early exit as the date fields.
                    chkDr.Checked = CBool(.Item("Dr").ToString)
                    cboDoctor.Text = .Item("Doc").ToString
                    Doctor = .Item("Doctor").ToString
                    txtPatient.Text = .Item("Patient").ToString
                    txtAddress.Text = .Item("Address").ToString
                    txtItems.Text = .Item("Items").ToString
                    txtRemarks.Text = .Item("Remarks").ToString
                    txtRemarks1.Text = .Item("R1").ToString
                    txtRemarks2.Text = .Item("R2").ToString
                    txtRemarks3.Text = .Item("R3").ToString
                    txtTotal.Text = .Item("Total").ToString
                    txtAdvance.Text = .Item("Advance").ToString
                    txtLess.Text = .Item("Less").ToString
                    txtPaybleAmount.Text = .Item("PaybleAmount").ToString
                    lblStatus.Text = .Item("Status").ToString
                    txtAgeSex.Text = .Item("AgeSex").ToString
                    cboSampleType.Text = .Item("SampleType").ToString
                    txtTestName.Text = .Item("TestName").ToString
                End With
                daMaster.Dispose()
                dtStudent.Dispose()
            Else
                txtInvNo.Text = ""
                txtDelivaryDateTime.Text = ""
                cboDoctor.Text = ""
                txtPatient.Text = ""
                txtAddress.Text = ""
                txtItems.Text = ""
                txtRemarks.Text = ""
                txtRemarks1.Text = ""
                txtRemarks2.Text = ""
                txtRemarks3.Text = ""
                txtTotal.Text = ""
                txtAdvance.Text = ""
                txtPaybleAmount.Text = ""
                lblStatus.Text = ""
                txtLess.Text = ""
                txtAgeSex.Text = ""
                cboSampleType.Text = ""
                txtTestName.Text = ""
            End If
        Catch
            MsgBox(Err.Description)
        End Try
    End Sub
    Private Sub SearchTest()
        Try
            ' Looks the test up by its exact name as typed or chosen in cboTest, quoting it as in
            ' fillgridSearch.
            strQuery = "select * from tblTestMaster where Test='" & Replace(cboTest.Text, "'", "''") & "' "
            loadTest(strQuery)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub cboTest_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboTest.SelectedIndexChanged
        ' The lookup runs only once cboTest has had focus. Selection changes made from code before
        ' then, such as while the combo is filled, don't trigger a lookup.
        If FlagcomboProduct = True Then
            SearchTest()
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Deletes the investigation by its Id, as InvNo starts again each day. Each delete runs as its
    ''' own statement. If one throws, the tables already cleared stay cleared and the later tables
    ''' keep their rows for this Id.
    ''' </summary>
    Private Sub Delete()
        Try
            ' Val reads the leading number of txtId, so 12abc deletes Id 12 and an empty box gives
            ' 0. Each statement runs only after the previous one has succeeded.
            strQuery = "delete from tblCBC where Id=" & Val(txtId.Text) & " "
            getSQLResult(strQuery, False)
            strQuery = "delete from tblDrugMaster where Id=" & Val(txtId.Text) & " "
            getSQLResult(strQuery, False)
            strQuery = "delete from tblSeminalFluidMaster where Id=" & Val(txtId.Text) & " "
            getSQLResult(strQuery, False)
            strQuery = "delete from tblStoolMaster where Id=" & Val(txtId.Text) & " "
            getSQLResult(strQuery, False)
            strQuery = "delete from tblUrineMaster where Id=" & Val(txtId.Text) & " "
            getSQLResult(strQuery, False)
            strQuery = "delete from tblInvestigation where Id=" & Val(txtId.Text) & " "
            getSQLResult(strQuery, False)
            strQuery1 = "delete from tblInvestigationMaster where Id=" & Val(txtId.Text) & ""
            getSQLResult(strQuery1, False)
            strQuery1 = "delete from tblBodyFluid where Id=" & Val(txtId.Text) & ""
            getSQLResult(strQuery1, False)
            strQuery1 = "delete from tblFNAC where Id=" & Val(txtId.Text) & ""
            getSQLResult(strQuery1, False)
            strQuery1 = "delete from tblPAP where Id=" & Val(txtId.Text) & ""
            getSQLResult(strQuery1, False)
            strQuery1 = "delete from tbl24Hrs where Id=" & Val(txtId.Text) & ""
            getSQLResult(strQuery1, False)
            ' After the rows are gone, MoveLast chooses the record to show. The grid is then
            ' refilled and that record reloaded.
            MoveLast()
            lblMsg.Text = "Delete successfully."
            fillgrid()
            If txtId.Text <> "" Then
                ' CLng throws if txtId holds text that isn't a whole number. The Catch then shows
                ' the message after the deletes have already run.
                load("select * from tblInvestigationMaster where Id=" & CLng(txtId.Text) & " ")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub CmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Delete()
    End Sub
    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdPrint.Click
        lblMsg.Text = ""
        ' The choice is made by exact match on the combo's text. Slip prints the patient slip and
        ' Receipt prints the cash book. Any other text prints nothing and returns focus to the
        ' combo so a choice can be made.
        If cboPrintCashBook.Text = "Slip" Then
            PrintPatientSlip()
        ElseIf cboPrintCashBook.Text = "Receipt" Then
            PrintCashBook()
        Else
            cboPrintCashBook.Focus()
        End If
    End Sub
    Private Sub PrintInvalup()
        Try

            Dim rptDoc As New CryInvalup
            Dim rptViewer As New frmReport
            strQuery = "SELECT * FROM tblCompany "
            ' The comma join pairs every tblCompany row with the master row whose Id matches.
            ' OleDb binds the ? placeholder by position to the one parameter added below.
            strQuery1 = "SELECT * FROM tblCompany, tblInvestigationMaster where Id = ?   "
            Dim dtStudent As New DataSet
            reportdaStudent = New OleDb.OleDbDataAdapter(strQuery, conSoft)
            ' The DataSet table names are the names the report's tables expect. Filling under
            ' another name would leave that report table without data.
            reportdaStudent.Fill(dtStudent, "QryCompany")
            reportdaStudent.Dispose()
            Dim reportdaReceipt As New OleDb.OleDbDataAdapter(strQuery1, conSoft)
            reportdaReceipt.SelectCommand.Parameters.AddWithValue("?", txtId.Text)
            reportdaReceipt.Fill(dtStudent, "QryInvestigationMaster")
            reportdaReceipt.Dispose()
            dtStudent.Dispose()
            ' Only the report's first table gets the DataSet. The report then takes each of its
            ' tables from the DataSet table of the same name.
            rptDoc.Database.Tables(0).SetDataSource(dtStudent)
            rptViewer.CRV1.ReportSource = rptDoc
            rptViewer.CRV1.RefreshReport()
            ' Printing is sent whether or not the preview is shown.
            If cboPrev.Text = "Preview" Then
                rptViewer.Show()
            End If
            rptViewer.CRV1.PrintReport()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub PrintChart()
        Try

            Dim rptDoc As New CryChart
            Dim rptViewer As New frmReport
            ' Takes every detail row of the day shown in DtpDate, as the picker's text puts it
            ' between the # delimiters, in Sl order.
            strQuery2 = "SELECT * FROM tblInvestigation  where Dated = # " & DtpDate.Text & " #  order by Sl "
            Dim dtStudent As New DataSet
            Dim reportdaReceipt As New OleDb.OleDbDataAdapter(strQuery2, conSoft)
            reportdaReceipt.Fill(dtStudent, "QryInvestigation")
            reportdaReceipt.Dispose()
            dtStudent.Dispose()
            rptDoc.Database.Tables(0).SetDataSource(dtStudent)
            rptViewer.CRV1.ReportSource = rptDoc
            rptViewer.CRV1.RefreshReport()
            If cboPrev.Text = "Preview" Then
                rptViewer.Show()
            End If
            rptViewer.CRV1.PrintReport()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub PrintInvestigation()
        Try

            Dim rptDoc As New CryInvestigationNew
            Dim rptDoc_2 As New CryInvestigationNew_2
            Dim rptViewer As New frmReport
            strQuery = "SELECT *FROM tblCompany "
            strQuery1 = "SELECT * FROM tblCompany, tblInvestigationMaster where Id = ?   "
            ' Only detail rows flagged Printable = 'Y' reach the report, so hidden tests can be
            ' kept on the record without being printed.
            strQuery2 = "SELECT * FROM tblInvestigation  where Id= ? and Printable ='Y'  order by Sl "

            Dim dtStudent As New DataSet
            reportdaStudent = New OleDb.OleDbDataAdapter(strQuery, conSoft)
            reportdaStudent.Fill(dtStudent, "QryCompany")
            reportdaStudent.Dispose()
            Dim reportdaReceipt As New OleDb.OleDbDataAdapter(strQuery1, conSoft)
            reportdaReceipt.SelectCommand.Parameters.AddWithValue("?", txtId.Text)
            reportdaReceipt.Fill(dtStudent, "QryInvestigationMaster")
            reportdaReceipt.Dispose()
            Dim reportdaPayment As New OleDb.OleDbDataAdapter(strQuery2, conSoft)
            reportdaPayment.SelectCommand.Parameters.AddWithValue("?", txtId.Text)
            reportdaPayment.Fill(dtStudent, "QryInvestigation")
            reportdaPayment.Dispose()
            dtStudent.Dispose()
            ' Both report layouts are created, and the company name chooses which one gets the
            ' data. The other stays unbound and is still passed to ReleasePrinted.
            If CompanyName1 = "Poly Clinic" Then
                rptDoc.Database.Tables(0).SetDataSource(dtStudent)
                rptViewer.CRV1.ReportSource = rptDoc
            Else
                rptDoc_2.Database.Tables(0).SetDataSource(dtStudent)
                rptViewer.CRV1.ReportSource = rptDoc_2
            End If
            rptViewer.CRV1.RefreshReport()
            If cboPrev.Text = "Preview" Then
                rptViewer.Show()
            End If
            rptViewer.CRV1.PrintReport()
            ' Every report object made here goes to ReleasePrinted after printing, including the
            ' unused layout.
            ReleasePrinted(rptViewer, rptDoc, rptDoc_2)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub PrintSpecialReport()
        Try
            Dim rptDoc As New CrySpl1
            Dim rptDoc2 As New CrySpl2
            Dim rptDoc5 As New CrySpl5
            Dim rptDoc_7 As New CrySpl6

            Dim rptDoc_2 As New CrySpl1_2
            Dim rptDoc_s2 As New CrySpl2_2
            Dim rptDoc_s5 As New CrySpl5_2
            Dim rptDoc_s7 As New CrySpl6_2
            Dim rptViewer As New frmReport
            strQuery = "SELECT * FROM tblCompany "
            strQuery1 = "SELECT * FROM tblCompany, tblInvestigationMaster where Id = ?   "
            ' The two placeholders bind by position: the first added parameter supplies Id and the
            ' second supplies Groupp. Adding them in the other order would match no rows.
            strQuery2 = "SELECT tblCompany.FirmId, tblInvestigation.* FROM tblCompany, tblInvestigation  where Id= ? and Groupp=? order by Sl "
            ' SplReport names the group both for the detail filter and for the group's row in
            ' tblSplReport, quoted as in fillgridSearch.
            strQuery3 = "SELECT * FROM tblSplReport  where Groupp='" & Replace(SplReport, "'", "''") & "' "
            Dim dtStudent As New DataSet
            reportdaStudent = New OleDb.OleDbDataAdapter(strQuery, conSoft)
            reportdaStudent.Fill(dtStudent, "QryCompany")
            reportdaStudent.Dispose()
            Dim reportdaReceipt As New OleDb.OleDbDataAdapter(strQuery1, conSoft)
            reportdaReceipt.SelectCommand.Parameters.AddWithValue("?", txtId.Text)
            reportdaReceipt.Fill(dtStudent, "QryInvestigationMaster")
            reportdaReceipt.Dispose()
            Dim reportdaPayment As New OleDb.OleDbDataAdapter(strQuery2, conSoft)
            reportdaPayment.SelectCommand.Parameters.AddWithValue("?", txtId.Text)
            reportdaPayment.SelectCommand.Parameters.AddWithValue("?", SplReport)
            reportdaPayment.Fill(dtStudent, "QryInvestigation")
            reportdaPayment.Dispose()
            Dim reportdaPayment2 As New OleDb.OleDbDataAdapter(strQuery3, conSoft)
            reportdaPayment2.Fill(dtStudent, "QrySplReport")
            reportdaPayment2.Dispose()
            dtStudent.Dispose()
            ' Four group layouts exist for each of two company styles. The company name picks the
            ' style and SplReport the layout, and any group not named falls back to the first
            ' layout of that style. For example, the other style with Haemotology. uses rptDoc_s5.
            If CompanyName1 = "Poly Clinic" Then
                If SplReport = "Immunochromatographic Tests" Then
                    rptDoc2.Database.Tables(0).SetDataSource(dtStudent)
                    rptViewer.CRV1.ReportSource = rptDoc2
                ElseIf SplReport = "Haemotology." Then
                    rptDoc5.Database.Tables(0).SetDataSource(dtStudent)
                    rptViewer.CRV1.ReportSource = rptDoc5
                ElseIf SplReport = "Biochemical Tests." Then
                    rptDoc_7.Database.Tables(0).SetDataSource(dtStudent)
                    rptViewer.CRV1.ReportSource = rptDoc_7
                Else
                    rptDoc.Database.Tables(0).SetDataSource(dtStudent)
                    rptViewer.CRV1.ReportSource = rptDoc
                End If
            Else
                If SplReport = "Immunochromatographic Tests" Then
                    rptDoc_s2.Database.Tables(0).SetDataSource(dtStudent)
                    rptViewer.CRV1.ReportSource = rptDoc_s2
                ElseIf SplReport = "Haemotology." Then
                    rptDoc_s5.Database.Tables(0).SetDataSource(dtStudent)
                    rptViewer.CRV1.ReportSource = rptDoc_s5
                ElseIf SplReport = "Biochemical Tests." Then
                    rptDoc_s7.Database.Tables(0).SetDataSource(dtStudent)
                    rptViewer.CRV1.ReportSource = rptDoc_s7
                Else
                    rptDoc_2.Database.Tables(0).SetDataSource(dtStudent)
                    rptViewer.CRV1.ReportSource = rptDoc_2
                End If
            End If
            ' Unlike the other print routines, RefreshReport isn't called before the preview and
            ' print.
            If cboPrev.Text = "Preview" Then
                rptViewer.Show()
            End If
            rptViewer.CRV1.PrintReport()
            ReleasePrinted(rptViewer, rptDoc, rptDoc2, rptDoc5, rptDoc_7, rptDoc_2, rptDoc_s2, rptDoc_s5, rptDoc_s7)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub PrintCashBook()
        Try

            Dim rptDoc As New CryCashBook2
            Dim rptViewer As New frmReport
            ' The company columns are listed by name rather than with *, so the report gets the
            ' same set whatever else tblCompany holds. The detail query below does the same.
            strQuery = "SELECT tblCompany.FirmId, tblCompany.FirmCode, tblCompany.FirmName, tblCompany.Prefix, tblCompany.Proprietor, tblCompany.Partner, tblCompany.Address1, tblCompany.Address2, tblCompany.City, tblCompany.Distric, tblCompany.State, tblCompany.Pincode, tblCompany.TinNo, tblCompany.CstNo, tblCompany.PhoneNo, tblCompany.MobileNo, tblCompany.DlNo1, tblCompany.DlNo2, tblCompany.FaxNo, tblCompany.EmailId, tblCompany.Website, tblCompany.Nature, tblCompany.Status FROM tblCompany "
            strQuery1 = "SELECT * FROM tblCompany, tblInvestigationMaster where Id = ?  "
            strQuery2 = "SELECT tblInvestigation.Id, tblInvestigation.InvNo, tblInvestigation.Sl, tblInvestigation.GroupId, tblInvestigation.Groupp, tblInvestigation.Investigation, tblInvestigation.TestId, tblInvestigation.Test, tblInvestigation.Range, tblInvestigation.Charge FROM tblInvestigation where Id= ? "

            Dim dtStudent As New DataSet
            reportdaStudent = New OleDb.OleDbDataAdapter(strQuery, conSoft)
            reportdaStudent.Fill(dtStudent, "QryCompany")
            reportdaStudent.Dispose()
            Dim reportdaReceipt As New OleDb.OleDbDataAdapter(strQuery1, conSoft)
            reportdaReceipt.SelectCommand.Parameters.AddWithValue("?", txtId.Text)
            reportdaReceipt.Fill(dtStudent, "QryInvestigationMaster")
            reportdaReceipt.Dispose()
            Dim reportdaPayment As New OleDb.OleDbDataAdapter(strQuery2, conSoft)
            reportdaPayment.SelectCommand.Parameters.AddWithValue("?", txtId.Text)
            reportdaPayment.Fill(dtStudent, "QryInvestigation")
            reportdaPayment.Dispose()
            dtStudent.Dispose()
            rptDoc.Database.Tables(0).SetDataSource(dtStudent)
            rptViewer.CRV1.ReportSource = rptDoc
            rptViewer.CRV1.RefreshReport()
            If cboPrev.Text = "Preview" Then
                rptViewer.Show()
            End If
            rptViewer.CRV1.PrintReport()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Prints two reports from one DataSet through one viewer. The patient slip always shows the
    ''' viewer and prints first. The second slip then replaces the viewer's source and prints, with
    ''' preview still following cboPrev.
    ''' </summary>
    Private Sub PrintPatientSlip()
        Try

            Dim rptDoc As New CryPatSlip
            Dim rptDoc2 As New CryRptSlip
            Dim rptViewer As New frmReport
            strQuery = "SELECT * FROM tblCompany "
            strQuery1 = "SELECT * FROM tblCompany, tblInvestigationMaster where Id = ?  "
            strQuery2 = "SELECT * FROM tblInvestigation where Id= ? "
            Dim dtStudent As New DataSet
            reportdaStudent = New OleDb.OleDbDataAdapter(strQuery, conSoft)
            reportdaStudent.Fill(dtStudent, "QryCompany")
            reportdaStudent.Dispose()
            Dim reportdaReceipt As New OleDb.OleDbDataAdapter(strQuery1, conSoft)
            reportdaReceipt.SelectCommand.Parameters.AddWithValue("?", txtId.Text)
            reportdaReceipt.Fill(dtStudent, "QryInvestigationMaster")
            reportdaReceipt.Dispose()
            Dim reportdaPayment As New OleDb.OleDbDataAdapter(strQuery2, conSoft)
            reportdaPayment.SelectCommand.Parameters.AddWithValue("?", txtId.Text)
            reportdaPayment.Fill(dtStudent, "QryInvestigation")
            reportdaPayment.Dispose()
            dtStudent.Dispose()
            rptDoc.Database.Tables(0).SetDataSource(dtStudent)
            rptViewer.CRV1.ReportSource = rptDoc

            rptViewer.CRV1.RefreshReport()
            ' The viewer is shown here whatever cboPrev says. So when cboPrev reads Preview, the
            ' later Show runs on a form that is already open.
            rptViewer.Show()
            rptViewer.CRV1.PrintReport()

            ' The same DataSet feeds the second report, so both slips print the same company,
            ' master and detail rows.
            rptDoc2.Database.Tables(0).SetDataSource(dtStudent)
            rptViewer.CRV1.ReportSource = rptDoc2
            rptViewer.CRV1.RefreshReport()
            If cboPrev.Text = "Preview" Then
                rptViewer.Show()
            End If
            rptViewer.CRV1.PrintReport()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
