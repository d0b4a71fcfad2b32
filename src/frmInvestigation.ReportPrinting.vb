' Builds and prints one lab-test report per test type for the investigation whose Id is in txtId,
' and handles the entry form's New, Add, Update and Delete buttons and its grid selection. Each
' Print method fills one DataSet with three tables: company rows, the investigation master, and
' that test's own table. It picks a report layout by CompanyName1, and for CBC and seminal fluid
' also by cboPrint. It binds that layout to a new frmReport viewer, shows the viewer only when
' cboPrev reads "Preview", always prints, and then hands the viewer and every layout to
' ReleasePrinted. The button handlers switch which buttons are usable. They also set flagSave,
' flagSubmit and flagGridClick; flagGridClick decides whether grid clicks and cell moves call
' GridClick.
#Region "Imports"
Option Explicit On
Imports VB = Microsoft.VisualBasic

Imports System.Data.OleDb
Imports System.Data.SqlClient

Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

#End Region
Partial Public Class frmInvestigation
#Region "Declarations"
    Inherits System.Windows.Forms.Form

#End Region
    ''' <summary>
    ''' After a print without preview, closes and disposes the report viewer and its documents, so
    ''' that printing all day does not pile up report jobs. A preview keeps them for its window.
    ''' </summary>
    Private Sub ReleasePrinted(ByVal viewer As frmReport, ByVal ParamArray docs() As ReportDocument)
        ' This reads the same cboPrev text that the Print methods test before calling Show, so a
        ' viewer that was shown is never disposed here.
        If cboPrev.Text = "Preview" Then Exit Sub
        ' The viewer is released before the documents, so no live viewer control is still holding
        ' a document when that document is closed.
        viewer.Dispose()
        ' Every document passed in is released, including layouts that were created but never
        ' bound, because each Print method creates all of its layouts up front.
        For Each doc As ReportDocument In docs
            ' Close unloads the report from the engine before Dispose frees the object; the order
            ' is the same for each document.
            doc.Close()
            doc.Dispose()
        Next
    End Sub
    'Printing
    Private Sub PrintSeminalFluid()
        ' The whole build-and-print sequence sits in one Try, so a failed query or a failed report
        ' load ends the method with a message and no print.
        Try
            ' All three seminal layouts are created before the company check chooses one; only one
            ' gets bound, but all three reach ReleasePrinted.
            Dim RptDocument As New CrySeminal
            Dim RptDocument2 As New CrySeminal2 ' report Design
            Dim RptDocument3 As New CrySeminalFluidNew_2

            ' A viewer is made for every print. In print-only mode it is never shown and serves
            ' only to drive CRV1.PrintReport.
            Dim frmReportObj As New frmReport
            Dim DS As DataSet
            Dim oDataadapter As OleDbDataAdapter
            Dim oDataadapter1 As OleDbDataAdapter

            ' The company query has no filter, so every tblCompany row lands in QryCompany.
            ' strQuery and its siblings are not locals, so they keep these texts after the method
            ' returns until the next print overwrites them.
            strQuery = "SELECT tblCompany.FirmId, tblCompany.FirmCode, tblCompany.FirmName, tblCompany.Prefix, tblCompany.Proprietor, tblCompany.Partner, tblCompany.Address1, tblCompany.Address2, tblCompany.City, tblCompany.Distric, tblCompany.State, tblCompany.Pincode, tblCompany.TinNo, tblCompany.CstNo, tblCompany.PhoneNo, tblCompany.MobileNo, tblCompany.DlNo1, tblCompany.DlNo2, tblCompany.FaxNo, tblCompany.EmailId, tblCompany.Website, tblCompany.Nature, tblCompany.Status FROM tblCompany "
            ' No join condition links tblCompany to tblInvestigationMaster, so the matching
            ' investigation row repeats once per company row. One company row and one match give
            ' one row; two company rows give two.
            strQuery1 = "SELECT * FROM tblCompany, tblInvestigationMaster where Id = ?"
            strQuery2 = "SELECT * FROM tblSeminalFluidMaster where Id= ?"

            ' One DataSet collects all three tables, and the names passed to Fill become its
            ' DataTable names.
            DS = New DataSet

            ' Fill opens conSoft itself if it is closed and leaves it in the state it found it, so
            ' no explicit Open is needed here.
            reportdaStudent = New OleDbDataAdapter(strQuery, conSoft)
            reportdaStudent.Fill(DS, "QryCompany")
            reportdaStudent.Dispose()

            oDataadapter = New OleDbDataAdapter(strQuery1, conSoft)
            ' OleDb binds parameters by position, so the "?" name is only a label. The value is
            ' txtId's text as a string, and the provider converts it for the Id comparison.
            oDataadapter.SelectCommand.Parameters.AddWithValue("?", txtId.Text)
            oDataadapter.Fill(DS, "QryInvestigationMaster")
            oDataadapter.Dispose()


            ' The seminal table is filtered by the same txtId value, so the master table and the
            ' detail table describe the same record.
            oDataadapter1 = New OleDbDataAdapter(strQuery2, conSoft)
            oDataadapter1.SelectCommand.Parameters.AddWithValue("?", txtId.Text)
            oDataadapter1.Fill(DS, "QrySeminalFluid")
            oDataadapter1.Dispose()
            DS.Dispose()

            ' Poly Clinic with cboPrint "SEMINAL-2" uses CrySeminal2, and Poly Clinic with any
            ' other cboPrint text uses CrySeminal. Any other CompanyName1 uses
            ' CrySeminalFluidNew_2 whatever cboPrint says.
            If CompanyName1 = "Poly Clinic" Then
                If cboPrint.Text = "SEMINAL-2" Then
                    ' The whole DataSet, not a single DataTable, is handed over through the
                    ' layout's first table entry, index 0.
                    RptDocument2.Database.Tables(0).SetDataSource(DS)
                    frmReportObj.CRV1.ReportSource = RptDocument2

                Else
                    RptDocument.Database.Tables(0).SetDataSource(DS)
                    frmReportObj.CRV1.ReportSource = RptDocument
                End If
            Else
                RptDocument3.Database.Tables(0).SetDataSource(DS)
                frmReportObj.CRV1.ReportSource = RptDocument3
            End If

            ' RefreshReport runs the chosen layout against the bound data before the viewer is
            ' shown or printed.
            frmReportObj.CRV1.RefreshReport()
            ' Show is modeless, so in preview the window opens and execution continues straight on
            ' to PrintReport.
            If cboPrev.Text = "Preview" Then
                frmReportObj.Show()
            End If

            ' PrintReport is issued in both modes, after Show when previewing.
            frmReportObj.CRV1.PrintReport()
            ReleasePrinted(frmReportObj, RptDocument, RptDocument2, RptDocument3)

        Catch ex As Exception
            ' The user sees only the exception message text; the error goes nowhere else.
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' This follows the seminal pipeline but has two layouts and makes its choice by company alone.
    ''' </summary>
    Private Sub PrintStool()
        Try
            Dim RptDocument As New CryStoolNew
            Dim RptDocument1 As New CryStoolNew_2 ' report Design

            Dim frmReportObj As New frmReport
            Dim DS As DataSet
            Dim oDataadapter As OleDbDataAdapter
            Dim oDataadapter1 As OleDbDataAdapter

            strQuery = "SELECT tblCompany.FirmId, tblCompany.FirmCode, tblCompany.FirmName, tblCompany.Prefix, tblCompany.Proprietor, tblCompany.Partner, tblCompany.Address1, tblCompany.Address2, tblCompany.City, tblCompany.Distric, tblCompany.State, tblCompany.Pincode, tblCompany.TinNo, tblCompany.CstNo, tblCompany.PhoneNo, tblCompany.MobileNo, tblCompany.DlNo1, tblCompany.DlNo2, tblCompany.FaxNo, tblCompany.EmailId, tblCompany.Website, tblCompany.Nature, tblCompany.Status FROM tblCompany "
            strQuery1 = "SELECT * FROM tblCompany, tblInvestigationMaster where Id = ?"
            ' Stool details are listed column by column with no tblCompany in the FROM clause, so
            ' there is exactly one row per matching tblStoolMaster record. A new report field must
            ' be added to this list.
            strQuery2 = "SELECT tblStoolMaster.Id, tblStoolMaster.InvNo, tblStoolMaster.Dated, tblStoolMaster.Patient, tblStoolMaster.Result, tblStoolMaster.Naked, tblStoolMaster.Consistency, tblStoolMaster.Reaction, tblStoolMaster.Entamoeba, tblStoolMaster.Giardia, tblStoolMaster.Others, tblStoolMaster.Hook, tblStoolMaster.Round, tblStoolMaster.Thread, tblStoolMaster.Tape, tblStoolMaster.Others2, tblStoolMaster.Occult, tblStoolMaster.CellularElements, tblStoolMaster.Others3, tblStoolMaster.Remarks1 FROM tblStoolMaster where Id= ?"

            DS = New DataSet

            reportdaStudent = New OleDbDataAdapter(strQuery, conSoft)
            reportdaStudent.Fill(DS, "QryCompany")
            reportdaStudent.Dispose()

            oDataadapter = New OleDbDataAdapter(strQuery1, conSoft)
            oDataadapter.SelectCommand.Parameters.AddWithValue("?", txtId.Text)
            oDataadapter.Fill(DS, "QryInvestigationMaster")
            oDataadapter.Dispose()


            oDataadapter1 = New OleDbDataAdapter(strQuery2, conSoft)
            oDataadapter1.SelectCommand.Parameters.AddWithValue("?", txtId.Text)
            ' The report receives this table as QryStoolMaster, a name that differs from the
            ' QrySeminalFluid pattern.
            oDataadapter1.Fill(DS, "QryStoolMaster")
            oDataadapter1.Dispose()
            DS.Dispose()

            ' Poly Clinic uses CryStoolNew, and every other CompanyName1 uses CryStoolNew_2;
            ' cboPrint is not consulted.
            If CompanyName1 = "Poly Clinic" Then
                RptDocument.Database.Tables(0).SetDataSource(DS)
                frmReportObj.CRV1.ReportSource = RptDocument
            Else
                RptDocument1.Database.Tables(0).SetDataSource(DS)
                frmReportObj.CRV1.ReportSource = RptDocument1
            End If


            frmReportObj.CRV1.RefreshReport()
            If cboPrev.Text = "Preview" Then
                frmReportObj.Show()
            End If

            frmReportObj.CRV1.PrintReport()
            ReleasePrinted(frmReportObj, RptDocument, RptDocument1)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' This is the same pipeline for urine, with two layouts chosen by company.
    ''' </summary>
    Private Sub PrintUrine()
        Try
            Dim RptDocument As New CryUrineNew
            Dim RptDocument1 As New CryUrineNew_2 ' report Design

            Dim frmReportObj As New frmReport
            Dim DS As DataSet
            Dim oDataadapter As OleDbDataAdapter
            Dim oDataadapter1 As OleDbDataAdapter

            strQuery = "SELECT tblCompany.FirmId, tblCompany.FirmCode, tblCompany.FirmName, tblCompany.Prefix, tblCompany.Proprietor, tblCompany.Partner, tblCompany.Address1, tblCompany.Address2, tblCompany.City, tblCompany.Distric, tblCompany.State, tblCompany.Pincode, tblCompany.TinNo, tblCompany.CstNo, tblCompany.PhoneNo, tblCompany.MobileNo, tblCompany.DlNo1, tblCompany.DlNo2, tblCompany.FaxNo, tblCompany.EmailId, tblCompany.Website, tblCompany.Nature, tblCompany.Status FROM tblCompany "
            strQuery1 = "SELECT * FROM tblCompany, tblInvestigationMaster where Id = ?"
            ' tblCompany.FirmId is cross-joined in with no condition, so each matching urine row
            ' appears once per company row. With two company rows, QryUrineMaster holds the record
            ' twice.
            strQuery2 = "SELECT tblCompany.FirmId, tblUrineMaster.* FROM tblCompany, tblUrineMaster where Id= ?"

            DS = New DataSet

            reportdaStudent = New OleDbDataAdapter(strQuery, conSoft)
            reportdaStudent.Fill(DS, "QryCompany")
            reportdaStudent.Dispose()

            oDataadapter = New OleDbDataAdapter(strQuery1, conSoft)
            oDataadapter.SelectCommand.Parameters.AddWithValue("?", txtId.Text)
            oDataadapter.Fill(DS, "QryInvestigationMaster")
            oDataadapter.Dispose()


            oDataadapter1 = New OleDbDataAdapter(strQuery2, conSoft)
            oDataadapter1.SelectCommand.Parameters.AddWithValue("?", txtId.Text)
            oDataadapter1.Fill(DS, "QryUrineMaster")
            oDataadapter1.Dispose()
            DS.Dispose()

            ' Poly Clinic uses CryUrineNew, and any other company uses CryUrineNew_2.
            If CompanyName1 = "Poly Clinic" Then
                RptDocument.Database.Tables(0).SetDataSource(DS)
                frmReportObj.CRV1.ReportSource = RptDocument
            Else
                RptDocument1.Database.Tables(0).SetDataSource(DS)
                frmReportObj.CRV1.ReportSource = RptDocument1
            End If


            frmReportObj.CRV1.RefreshReport()
            If cboPrev.Text = "Preview" Then
                frmReportObj.Show()
            End If

            frmReportObj.CRV1.PrintReport()
            ReleasePrinted(frmReportObj, RptDocument, RptDocument1)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' CBC has four layouts, chosen by company and by cboPrint together.
    ''' </summary>
    Private Sub PrintCBC()
        Try
            Dim RptDocument As New CryCBCNew
            Dim RptDocument2 As New CryCBCNew2 ' report Design
            Dim RptDocument1 As New CryCBCNew_2 ' report Design
            Dim RptDocument3 As New CryCBCNew2_2

            Dim frmReportObj As New frmReport
            Dim DS As DataSet
            Dim oDataadapter As OleDbDataAdapter
            Dim oDataadapter1 As OleDbDataAdapter

            ' This company query uses SELECT * rather than the explicit list in the methods above,
            ' so any column added to tblCompany reaches QryCompany for this report and the ones
            ' below.
            strQuery = "SELECT * FROM tblCompany "
            strQuery1 = "SELECT * FROM tblCompany, tblInvestigationMaster where Id = ?"
            strQuery2 = "SELECT tblCompany.FirmId, tblCBC.* FROM tblCompany, tblCBC  where Id= ?"

            DS = New DataSet

            reportdaStudent = New OleDbDataAdapter(strQuery, conSoft)
            reportdaStudent.Fill(DS, "QryCompany")
            reportdaStudent.Dispose()

            oDataadapter = New OleDbDataAdapter(strQuery1, conSoft)
            oDataadapter.SelectCommand.Parameters.AddWithValue("?", txtId.Text)
            oDataadapter.Fill(DS, "QryInvestigationMaster")
            oDataadapter.Dispose()


            oDataadapter1 = New OleDbDataAdapter(strQuery2, conSoft)
            oDataadapter1.SelectCommand.Parameters.AddWithValue("?", txtId.Text)
            oDataadapter1.Fill(DS, "QryCBC")
            oDataadapter1.Dispose()
            DS.Dispose()

            If CompanyName1 = "Poly Clinic" Then
                ' For Poly Clinic, cboPrint "CBC" gives CryCBCNew and any other text gives
                ' CryCBCNew2.
                If cboPrint.Text = "CBC" Then
                    RptDocument.Database.Tables(0).SetDataSource(DS)
                    frmReportObj.CRV1.ReportSource = RptDocument
                Else
                    RptDocument2.Database.Tables(0).SetDataSource(DS)
                    frmReportObj.CRV1.ReportSource = RptDocument2
                End If
            Else
                ' For other companies, "CBC" gives CryCBCNew_2 and any other text gives
                ' CryCBCNew2_2. An empty cboPrint therefore always takes the second layout of each
                ' pair.
                If cboPrint.Text = "CBC" Then
                    RptDocument1.Database.Tables(0).SetDataSource(DS)
                    frmReportObj.CRV1.ReportSource = RptDocument1
                Else
                    RptDocument3.Database.Tables(0).SetDataSource(DS)
                    frmReportObj.CRV1.ReportSource = RptDocument3
                End If
            End If


            frmReportObj.CRV1.RefreshReport()
            If cboPrev.Text = "Preview" Then
                frmReportObj.Show()
            End If

            frmReportObj.CRV1.PrintReport()
            ' All four layouts are released, so three unbound documents are closed on every
            ' print-only run.
            ReleasePrinted(frmReportObj, RptDocument, RptDocument2, RptDocument1, RptDocument3)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' This is the body-fluid report, with the same three-table fill and a two-way layout choice.
    ''' </summary>
    Private Sub PrintBodyFluid()
        Try
            Dim RptDocument As New CryBodyFluidNew
            Dim RptDocument1 As New CryBodyFluidNew_2 ' report Design

            Dim frmReportObj As New frmReport
            Dim DS As DataSet
            Dim oDataadapter As OleDbDataAdapter
            Dim oDataadapter1 As OleDbDataAdapter

            strQuery = "SELECT * FROM tblCompany "
            strQuery1 = "SELECT * FROM tblCompany, tblInvestigationMaster where Id = ?"
            ' tblBodyFluid is cross-joined with tblCompany for FirmId, so rows multiply by the
            ' number of company rows.
            strQuery2 = "SELECT tblCompany.FirmId, tblBodyFluid.* FROM tblCompany, tblBodyFluid  where Id= ?"

            DS = New DataSet

            reportdaStudent = New OleDbDataAdapter(strQuery, conSoft)
            reportdaStudent.Fill(DS, "QryCompany")
            reportdaStudent.Dispose()

            oDataadapter = New OleDbDataAdapter(strQuery1, conSoft)
            oDataadapter.SelectCommand.Parameters.AddWithValue("?", txtId.Text)
            oDataadapter.Fill(DS, "QryInvestigationMaster")
            oDataadapter.Dispose()


            oDataadapter1 = New OleDbDataAdapter(strQuery2, conSoft)
            oDataadapter1.SelectCommand.Parameters.AddWithValue("?", txtId.Text)
            oDataadapter1.Fill(DS, "QryBodyFluid")
            oDataadapter1.Dispose()
            DS.Dispose()

            ' Poly Clinic uses CryBodyFluidNew, and any other company uses CryBodyFluidNew_2.
            If CompanyName1 = "Poly Clinic" Then
                RptDocument.Database.Tables(0).SetDataSource(DS)
                frmReportObj.CRV1.ReportSource = RptDocument
            Else
                RptDocument1.Database.Tables(0).SetDataSource(DS)
                frmReportObj.CRV1.ReportSource = RptDocument1
            End If


            frmReportObj.CRV1.RefreshReport()
            If cboPrev.Text = "Preview" Then
                frmReportObj.Show()
            End If

            frmReportObj.CRV1.PrintReport()
            ReleasePrinted(frmReportObj, RptDocument, RptDocument1)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' This is the PAP report, built the same way with two layouts.
    ''' </summary>
    Private Sub PrintPAP()
        Try
            Dim RptDocument As New CryPAPNew
            Dim RptDocument1 As New CryPAPNew_2 ' report Design

            Dim frmReportObj As New frmReport
            Dim DS As DataSet
            Dim oDataadapter As OleDbDataAdapter
            Dim oDataadapter1 As OleDbDataAdapter

            strQuery = "SELECT * FROM tblCompany "
            strQuery1 = "SELECT * FROM tblCompany, tblInvestigationMaster where Id = ?"
            ' The PAP rows repeat per company row for the same reason as in the other FirmId cross
            ' joins.
            strQuery2 = "SELECT tblCompany.FirmId, tblPAP.* FROM tblCompany, tblPAP  where Id= ?"

            DS = New DataSet

            reportdaStudent = New OleDbDataAdapter(strQuery, conSoft)
            reportdaStudent.Fill(DS, "QryCompany")
            reportdaStudent.Dispose()

            oDataadapter = New OleDbDataAdapter(strQuery1, conSoft)
            oDataadapter.SelectCommand.Parameters.AddWithValue("?", txtId.Text)
            oDataadapter.Fill(DS, "QryInvestigationMaster")
            oDataadapter.Dispose()


            oDataadapter1 = New OleDbDataAdapter(strQuery2, conSoft)
            oDataadapter1.SelectCommand.Parameters.AddWithValue("?", txtId.Text)
            oDataadapter1.Fill(DS, "QryPAP")
            oDataadapter1.Dispose()
            DS.Dispose()

            ' Poly Clinic uses CryPAPNew, and any other company uses CryPAPNew_2.
            If CompanyName1 = "Poly Clinic" Then
                RptDocument.Database.Tables(0).SetDataSource(DS)
                frmReportObj.CRV1.ReportSource = RptDocument
            Else
                RptDocument1.Database.Tables(0).SetDataSource(DS)
                frmReportObj.CRV1.ReportSource = RptDocument1
            End If


            frmReportObj.CRV1.RefreshReport()
            If cboPrev.Text = "Preview" Then
                frmReportObj.Show()
            End If

            frmReportObj.CRV1.PrintReport()
            ReleasePrinted(frmReportObj, RptDocument, RptDocument1)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' This is the FNAC report, built the same way with two layouts.
    ''' </summary>
    Private Sub PrintFNAC()
        Try
            Dim RptDocument As New CryFNACNew
            Dim RptDocument1 As New CryFNACNew_2 ' report Design

            Dim frmReportObj As New frmReport
            Dim DS As DataSet
            Dim oDataadapter As OleDbDataAdapter
            Dim oDataadapter1 As OleDbDataAdapter

            strQuery = "SELECT * FROM tblCompany "
            strQuery1 = "SELECT * FROM tblCompany, tblInvestigationMaster where Id = ?"
            ' tblFNAC is filtered by the txtId value and cross-joined with tblCompany for FirmId.
            strQuery2 = "SELECT tblCompany.FirmId, tblFNAC.* FROM tblCompany, tblFNAC  where Id= ?"

            DS = New DataSet

            reportdaStudent = New OleDbDataAdapter(strQuery, conSoft)
            reportdaStudent.Fill(DS, "QryCompany")
            reportdaStudent.Dispose()

            oDataadapter = New OleDbDataAdapter(strQuery1, conSoft)
            oDataadapter.SelectCommand.Parameters.AddWithValue("?", txtId.Text)
            oDataadapter.Fill(DS, "QryInvestigationMaster")
            oDataadapter.Dispose()


            oDataadapter1 = New OleDbDataAdapter(strQuery2, conSoft)
            oDataadapter1.SelectCommand.Parameters.AddWithValue("?", txtId.Text)
            oDataadapter1.Fill(DS, "QryFNAC")
            oDataadapter1.Dispose()
            DS.Dispose()

            ' Poly Clinic uses CryFNACNew, and any other company uses CryFNACNew_2.
            If CompanyName1 = "Poly Clinic" Then
                RptDocument.Database.Tables(0).SetDataSource(DS)
                frmReportObj.CRV1.ReportSource = RptDocument
            Else
                RptDocument1.Database.Tables(0).SetDataSource(DS)
                frmReportObj.CRV1.ReportSource = RptDocument1
            End If


            frmReportObj.CRV1.RefreshReport()
            If cboPrev.Text = "Preview" Then
                frmReportObj.Show()
            End If

            frmReportObj.CRV1.PrintReport()
            ReleasePrinted(frmReportObj, RptDocument, RptDocument1)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' This is the 24Hrs report, built the same way with two layouts.
    ''' </summary>
    Private Sub Print24Hrs()
        Try
            Dim RptDocument As New Cry24HrsNew
            Dim RptDocument1 As New Cry24HrsNew_2 ' report Design

            Dim frmReportObj As New frmReport
            Dim DS As DataSet
            Dim oDataadapter As OleDbDataAdapter
            Dim oDataadapter1 As OleDbDataAdapter

            strQuery = "SELECT * FROM tblCompany "
            strQuery1 = "SELECT * FROM tblCompany, tblInvestigationMaster where Id = ?"
            ' tbl24Hrs rows for this Id are combined with every tblCompany row.
            strQuery2 = "SELECT tblCompany.FirmId, tbl24Hrs.* FROM tblCompany, tbl24Hrs  where Id= ?"

            DS = New DataSet

            reportdaStudent = New OleDbDataAdapter(strQuery, conSoft)
            reportdaStudent.Fill(DS, "QryCompany")
            reportdaStudent.Dispose()

            oDataadapter = New OleDbDataAdapter(strQuery1, conSoft)
            oDataadapter.SelectCommand.Parameters.AddWithValue("?", txtId.Text)
            oDataadapter.Fill(DS, "QryInvestigationMaster")
            oDataadapter.Dispose()


            oDataadapter1 = New OleDbDataAdapter(strQuery2, conSoft)
            oDataadapter1.SelectCommand.Parameters.AddWithValue("?", txtId.Text)
            ' The layouts receive this table under the name Qry24Hrs.
            oDataadapter1.Fill(DS, "Qry24Hrs")
            oDataadapter1.Dispose()
            DS.Dispose()

            If CompanyName1 = "Poly Clinic" Then
                RptDocument.Database.Tables(0).SetDataSource(DS)
                frmReportObj.CRV1.ReportSource = RptDocument
            Else
                RptDocument1.Database.Tables(0).SetDataSource(DS)
                frmReportObj.CRV1.ReportSource = RptDocument1
            End If


            frmReportObj.CRV1.RefreshReport()
            If cboPrev.Text = "Preview" Then
                frmReportObj.Show()
            End If

            frmReportObj.CRV1.PrintReport()
            ReleasePrinted(frmReportObj, RptDocument, RptDocument1)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' This is the drug report, built the same way with two layouts.
    ''' </summary>
    Private Sub PrintDrug()
        Try
            Dim RptDocument As New CryDrugsNew
            Dim RptDocument1 As New CryDrugsNew_2 ' report Design

            Dim frmReportObj As New frmReport
            Dim DS As DataSet
            Dim oDataadapter As OleDbDataAdapter
            Dim oDataadapter1 As OleDbDataAdapter

            strQuery = "SELECT * FROM tblCompany "
            strQuery1 = "SELECT * FROM tblCompany, tblInvestigationMaster where Id = ?"
            ' The data comes from tblDrugMaster, cross-joined with tblCompany for FirmId.
            strQuery2 = "SELECT tblCompany.FirmId, tblDrugMaster.* FROM tblCompany, tblDrugMaster where Id = ?"

            DS = New DataSet

            reportdaStudent = New OleDbDataAdapter(strQuery, conSoft)
            reportdaStudent.Fill(DS, "QryCompany")
            reportdaStudent.Dispose()

            oDataadapter = New OleDbDataAdapter(strQuery1, conSoft)
            oDataadapter.SelectCommand.Parameters.AddWithValue("?", txtId.Text)
            oDataadapter.Fill(DS, "QryInvestigationMaster")
            oDataadapter.Dispose()


            oDataadapter1 = New OleDbDataAdapter(strQuery2, conSoft)
            oDataadapter1.SelectCommand.Parameters.AddWithValue("?", txtId.Text)
            ' The DataTable is named QryDrug, not after tblDrugMaster, so this name is what the
            ' drug layouts receive.
            oDataadapter1.Fill(DS, "QryDrug")
            oDataadapter1.Dispose()
            DS.Dispose()

            If CompanyName1 = "Poly Clinic" Then
                RptDocument.Database.Tables(0).SetDataSource(DS)
                frmReportObj.CRV1.ReportSource = RptDocument
            Else
                RptDocument1.Database.Tables(0).SetDataSource(DS)
                frmReportObj.CRV1.ReportSource = RptDocument1
            End If


            frmReportObj.CRV1.RefreshReport()
            If cboPrev.Text = "Preview" Then
                frmReportObj.Show()
            End If

            frmReportObj.CRV1.PrintReport()
            ReleasePrinted(frmReportObj, RptDocument, RptDocument1)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
  
    ''' <summary>
    ''' Update only opens edit mode; nothing is written here. Writing is left to the Add, Modify and
    ''' OK buttons that become available.
    ''' </summary>
    Private Sub cmdUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdate.Click
        ' The permission flag must equal "Y" exactly; any other value, empty included, shows the
        ' permission message instead.
        If SalesUpdate = "Y" Then
            cmdNew.Enabled = False
            cmdUpdate.Enabled = False
            cmdDelete.Enabled = False
            cmdFirst.Enabled = False
            cmdPrev.Enabled = False
            cmdNext.Enabled = False
            cmdLast.Enabled = False
            ' Navigation and New/Update/Delete are locked while Add, Modify and Cancel appear, so
            ' the user cannot leave the record mid-edit.
            cmdAdd.Visible = True
            cmdModify.Visible = True
            cmdCancel.Visible = True
            ' Update clears both flagSave and flagSubmit. New sets both, and Add sets only
            ' flagSave.
            flagSave = False
            flagSubmit = False
            cmdAdd.Focus()
            cmdOk.Enabled = True
            ' Enabling grid clicks lets a row be picked and loaded through GridClick for
            ' modification.
            flagGridClick = True
            lblMsg.Text = ""
        Else
            ' Without update rights the buttons are left unchanged.
            MsgPermision()
        End If
    End Sub

  
   
    ''' <summary>
    ''' A grid click loads a row only after Update has set flagGridClick. New and Add clear it, so
    ''' clicks are ignored while a record is being created.
    ''' </summary>
    Private Sub gridDetails_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles gridDetails.Click
        If flagGridClick = True Then
            ' Loading a row resets both save flags, so a loaded row starts out neither saved nor
            ' submitted.
            GridClick()
            flagSave = False
            flagSubmit = False
        Else
        End If
    End Sub

    ''' <summary>
    ''' The current cell also changes on keyboard moves, so arrow-key navigation loads rows under
    ''' the same flagGridClick rule as a click.
    ''' </summary>
    Private Sub gridDetails_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles gridDetails.CurrentCellChanged
        If flagGridClick = True Then
            GridClick()
            flagSave = False
            flagSubmit = False
        Else
        End If
    End Sub

    ''' <summary>
    ''' New prepares a fresh record. It generates its numbers, clears both input areas, reloads the
    ''' grid and locks everything but Add, Modify, Cancel and OK.
    ''' </summary>
    Private Sub cmdNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNew.Click
        ' If today falls before dtpFYear1 or after dtpFYear2 on the MDI form, DtpDate keeps its
        ' current value. Only a date inside the financial year is reset to Today.
        If My.Forms.MDIForm.dtpFYear1.Value > dtpToday.Value Or My.Forms.MDIForm.dtpFYear2.Value < dtpToday.Value Then
        Else
            DtpDate.Value = Today
        End If
        ' The invoice number and the Id are both generated before the controls are cleared, and
        ' the Print methods later read txtId to find the record.
        txtInvNo.Text = AutoCodeInvNo()
        txtId.Text = AutoCodeId()
        ' The delivery time is built from DtpDate's displayed text, so it must come after the date
        ' step above. The result is that date text followed by " 2:00 PM".
        txtDelivaryDateTime.Text = DtpDate.Text & " 2:00 PM"
        ' ClearControlsSave and ClearControlsSubmit both run, so both the detail inputs and the
        ' master inputs start empty.
        ClearControlsSave()
        ClearControlsSubmit()
        fillgrid()
        cboTest.Text = ""
        ' Both flags true marks the state that only New produces.
        flagSubmit = True
        flagSave = True
        cmdAdd.Visible = True
        cmdModify.Visible = True
        cmdCancel.Visible = True
        cmdNew.Enabled = False
        CmdPrint.Enabled = False
        cmdUpdate.Enabled = False
        cmdDelete.Enabled = False
        cmdOk.Enabled = True
        cmdFirst.Enabled = False
        cmdPrev.Enabled = False
        cmdNext.Enabled = False
        cmdLast.Enabled = False
        ' Grid clicks stay off during entry, so the grid cannot overwrite the new record's
        ' controls.
        flagGridClick = False
        lblMsg.Text = ""
        ' Every new record starts with this status text and with chkDr ticked.
        lblStatus.Text = "Under Process"
        chkDr.Checked = True
        cboDoctor.Focus()
    End Sub

    ''' <summary>
    ''' Add starts another detail entry on the current record rather than a new record.
    ''' </summary>
    Private Sub cmdAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAdd.Click
        ' Add clears flagSubmit but keeps flagSave, unlike New, which sets both.
        flagSubmit = False
        flagSave = True
        cmdOk.Enabled = True
        cmdFirst.Enabled = False
        cmdPrev.Enabled = False
        cmdNext.Enabled = False
        cmdLast.Enabled = False
        ' Add, Modify and Cancel are hidden, leaving OK as the way to finish the entry.
        cmdAdd.Visible = False
        cmdModify.Visible = False
        cmdCancel.Visible = False
        cmdNew.Enabled = False
        cmdUpdate.Enabled = False
        cmdDelete.Enabled = False
        CmdPrint.Enabled = False
        cboTest.Focus()
        ' Only the detail inputs are cleared; the master fields stay as they are.
        ClearControlsSave()
        flagGridClick = False
        lblMsg.Text = ""
        ' Sl is taken from AutoCodeSl after the clear.
        Sl = AutoCodeSl()
    End Sub

    ''' <summary>
    ''' Delete needs the permission flag and then an explicit Yes before Delete runs.
    ''' </summary>
    Private Sub cmdDelete_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        Dim retval As DialogResult
        ' Any SalesDelete value other than "Y" shows the permission message and deletes nothing.
        If SalesDelete = "Y" Then
            retval = MessageBox.Show("Do you want to delete the record ?", "Test", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            ' A YesNo box returns only Yes or No, so the Else branch runs exactly on Yes.
            If retval = DialogResult.No Then
                Exit Sub
            Else
                Delete()
            End If
        Else
            MsgPermision()
        End If
    End Sub

End Class
