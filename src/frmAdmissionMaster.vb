' A Windows Forms window for student admission records, declared as a partial class whose other
' half holds the event-handling code. It declares the form's controls and the private state fields
' that the handlers share. The controls cover text boxes and drop-downs for the candidate,
' parents, addresses, contacts, class, section and status, plus a record grid, a Crystal Reports
' viewer, navigation buttons and a photo file dialog. The constructor calls InitializeComponent
' before anything else runs on the form. Dispose releases the components container and then the
' base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmAdmissionMaster
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each control field is declared WithEvents, so any Handles clause bound to it follows
    ''' whichever instance is currently assigned. Assigning a new control to one of these fields
    ''' moves its event handlers to the new control.
    ''' </summary>
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtCandidate As System.Windows.Forms.TextBox
    Friend WithEvents cmdGrid As System.Windows.Forms.Button
    Friend WithEvents cmdDelete As System.Windows.Forms.Button
    Friend WithEvents cmdSubmit As System.Windows.Forms.Button
    Friend WithEvents cmdUpdate As System.Windows.Forms.Button
    Friend WithEvents cmdNew As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdExit As System.Windows.Forms.Button
    ''' <summary>
    ''' This is the older System.Windows.Forms.DataGrid, not DataGridView, so code that binds or
    ''' reads it must use DataGrid members such as DataSource and CurrentRowIndex.
    ''' </summary>
    Friend WithEvents gridView As System.Windows.Forms.DataGrid
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdPrint As System.Windows.Forms.Button
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents lblMsg As System.Windows.Forms.Label
    Friend WithEvents cmdOut2 As System.Windows.Forms.Button
    Friend WithEvents cboUpdate As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtAdmNo As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtRollNo As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtMother As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtFather As System.Windows.Forms.TextBox
    Friend WithEvents cboSection As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents cboClass As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents cboGender As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtContact2 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtContact1 As System.Windows.Forms.TextBox
    Friend WithEvents txtAddress2 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtAddress1 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents dtpDated As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents dtpDob As System.Windows.Forms.DateTimePicker
    ''' <summary>
    ''' This Crystal Reports viewer control only displays a report once a report source is assigned
    ''' to it.
    ''' </summary>
    Friend WithEvents CRV1 As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Friend WithEvents cmdPhoto As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents cmdFirst As System.Windows.Forms.Button
    Friend WithEvents cmdPrev As System.Windows.Forms.Button
    Friend WithEvents cmdNext As System.Windows.Forms.Button
    Friend WithEvents cmdLast As System.Windows.Forms.Button
    Friend WithEvents cboCandidate As System.Windows.Forms.ComboBox
    Friend WithEvents cboFather As System.Windows.Forms.ComboBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents cmdSearch As System.Windows.Forms.Button
    Friend WithEvents cmdIcard As System.Windows.Forms.Button
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtContinue As System.Windows.Forms.TextBox
    Friend WithEvents lblRebate As System.Windows.Forms.Label
    Friend WithEvents txtRebate As System.Windows.Forms.TextBox
    Friend WithEvents lblBus As System.Windows.Forms.Label
    Friend WithEvents txtBus As System.Windows.Forms.TextBox
    Friend WithEvents cmdPhotoUpdate As System.Windows.Forms.Button
    Friend WithEvents cmdBrowse As System.Windows.Forms.Button
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtNo As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents lblPhoto As System.Windows.Forms.Label
    ''' <summary>
    ''' The dialog returns a chosen path only when ShowDialog reports OK; on cancel its FileName
    ''' keeps its earlier value.
    ''' </summary>
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents cboCategory As System.Windows.Forms.ComboBox
    Friend WithEvents lblCategory As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtAge As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txtBPLNo As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txtAcardNo As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txtReligion As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtFatherOccup As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents txtSecurity As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents txtBSAdmNo As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents txtMotherOccup As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents txtCaste As System.Windows.Forms.TextBox
    Friend WithEvents cboStatus As System.Windows.Forms.ComboBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents cboResult As System.Windows.Forms.ComboBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents chkFather As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' Fields declared with Dim at class level are Private. They are shared by every handler in
    ''' this class and keep their values between events for the life of the form.
    ''' </summary>
    Dim rowcounter As Integer
    Dim var As String
    ''' <summary>
    ''' The command object is reused across calls, so each use must set its CommandText and
    ''' parameters afresh.
    ''' </summary>
    Dim dbSqlCommand As OleDb.OleDbCommand
    ''' <summary>
    ''' Starts False, so any logic that branches on this flag treats the form as not inserting until
    ''' the flag is set.
    ''' </summary>
    Dim flagInsert As Boolean = False
    ''' <summary>
    ''' A single Dim declares four separate String fields. Each one is Nothing until assigned.
    ''' </summary>
    Dim FullPaid As String, Annual As String, Tution As String, Exam As String
    ''' <summary>
    ''' A Decimal field starts at 0 when no value has been assigned.
    ''' </summary>
    Dim DuplicateValue As Decimal
    Dim Id As String
    Dim GroupId As String
    Dim reportdaStudent As OleDb.OleDbDataAdapter
    ''' <summary>
    ''' Starts False, so no input is treated as non-numeric until the flag is set.
    ''' </summary>
    Dim nonNumberEntered As Boolean = False

    ''' <summary>
    ''' InitializeComponent has to run first, before any other constructor code that touches the
    ''' control fields.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only on an explicit Dispose call, not during finalization. The Nothing
        ' check covers forms whose components container was never created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs whether or not components existed, so the form's own handle and child
        ' controls are always released.
        MyBase.Dispose(disposing)
    End Sub
End Class
