' Declares the controls and per-instance working state of a designer-built Windows Forms form, and
' supplies its constructor and Dispose override. The constructor runs InitializeComponent before
' anything else can touch the control fields. Dispose releases the components container before
' handing off to the base Form. The plain Dim fields below the controls are private to each form
' instance and live as long as the form, so whatever one method stores in them is what the next
' method reads. The OleDb command and adapter fields and the DataTable fields start as Nothing and
' hold no connection or data until assigned.
Imports System.Data.OleDb
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Public Class frmFeeBook
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend makes each control reachable from other code in the same assembly. WithEvents means
    ''' that reassigning a field moves any Handles-bound event handlers from the old control to the
    ''' new one. Every field here is Nothing until InitializeComponent assigns it.
    ''' </summary>
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtAdmNo As System.Windows.Forms.TextBox
    Friend WithEvents cmdGrid As System.Windows.Forms.Button
    Friend WithEvents cmdDelete As System.Windows.Forms.Button
    Friend WithEvents cmdSubmit As System.Windows.Forms.Button
    Friend WithEvents cmdUpdate As System.Windows.Forms.Button
    Friend WithEvents cmdNew As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdExit As System.Windows.Forms.Button
    Friend WithEvents gridView As System.Windows.Forms.DataGrid
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdPrint As System.Windows.Forms.Button
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents lblMsg As System.Windows.Forms.Label
    Friend WithEvents cmdOut2 As System.Windows.Forms.Button
    Friend WithEvents cboUpdate As System.Windows.Forms.ComboBox
    Friend WithEvents txtRemarks As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtTotal As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents dtpDated As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtEntryNo As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents cboCategory As System.Windows.Forms.ComboBox
    Friend WithEvents txtBookStationary As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtSports As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtElectric As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtTution As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtAnnual As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtAdmFee As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtAdmForm As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtSection As System.Windows.Forms.TextBox
    Friend WithEvents txtRoll As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtClass As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtComputer As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtMisc As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txtLibrary As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txtFunction As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txtExam As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents txtLateFine As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents txtHealth As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents txtSecurity As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents txtBus As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents cboM2 As System.Windows.Forms.ComboBox
    Friend WithEvents cboM1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents cboM3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents txtPaidStatus As System.Windows.Forms.TextBox
    Friend WithEvents txtSl2 As System.Windows.Forms.TextBox
    Friend WithEvents txtSl1 As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents cmdImage As System.Windows.Forms.Button
    Friend WithEvents cmdClose2 As System.Windows.Forms.Button
    Friend WithEvents CRV1 As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Friend WithEvents cboEx2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents cboEx1 As System.Windows.Forms.ComboBox
    Friend WithEvents cboAnnual As System.Windows.Forms.ComboBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents cboEx3 As System.Windows.Forms.ComboBox
    Friend WithEvents txtPrevious As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents cboPrev As System.Windows.Forms.ComboBox
    Friend WithEvents cboM4 As System.Windows.Forms.ComboBox
    Friend WithEvents dtpToday As System.Windows.Forms.DateTimePicker
    Friend WithEvents cboFather As System.Windows.Forms.ComboBox
    Friend WithEvents cboName As System.Windows.Forms.ComboBox
    Friend WithEvents cboStatus As System.Windows.Forms.ComboBox
    Friend WithEvents cmdSMS As System.Windows.Forms.Button

    ''' <summary>
    ''' In a VB Dim list the trailing As Integer applies to all three names, so rowcounter, i and j
    ''' are all Integer and start at 0.
    ''' </summary>
    Dim rowcounter, i, j As Integer
    ''' <summary>
    ''' var, FeeMonth, Status and ContactNo share the As String and start as Nothing. dbSqlCommand
    ''' also starts as Nothing, and flagInsert is explicitly False, which is also the Boolean
    ''' default.
    ''' </summary>
    Dim var, FeeMonth, Status, ContactNo As String, dbSqlCommand As OleDbCommand, flagInsert As Boolean = False
    Dim FullPaid As String
    ''' <summary>
    ''' DuplicateValue is Decimal and starts at 0, while Id is a String starting as Nothing.
    ''' </summary>
    Dim DuplicateValue As Decimal, Id As String
    ''' <summary>
    ''' No DataTable is created here, so each of the three must be assigned before its Rows or
    ''' Columns are read, or a NullReferenceException follows.
    ''' </summary>
    Dim mytable1, mytable2, mytable6 As DataTable
    Dim Tut1, Tut2, Tut3, Tut4, Ex1, Ex2, Ex3, TotalAmt As String
    Dim FeeStatus As String
    ''' <summary>
    ''' All eleven names in this list are String, starting as Nothing.
    ''' </summary>
    Dim M1, M2, M3, M4, Ann, Exa1, Exa2, Exa3, PrevBal, Prev, GroupId As String
    ''' <summary>
    ''' As an instance field this flag keeps whatever value a handler last set until the form is
    ''' disposed.
    ''' </summary>
    Dim nonNumberEntered As Boolean = False
    Dim flagExit As Boolean = False
    Dim reportdaStudent As OleDbDataAdapter
    ''' <summary>
    ''' Every name on this line is a String, including the fee-named ones, so they hold text rather
    ''' than numbers and start as Nothing.
    ''' </summary>
    Dim Conti, Mon1 As String, CodeTo1 As String, Code1 As String, TutionFee, ComputerFee, Electric, Medical, Sports, Library, ServiceCharge As String
    Dim varMonth As String, Against As String

    ''' <summary>
    ''' InitializeComponent must run first; code placed before this call that reads a control field
    ''' would meet a Nothing reference.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' AndAlso short-circuits, so components.Dispose is skipped when the container was never
        ' created. Managed cleanup runs only when disposing is True.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs whether or not disposing is True, so Form can release its window
        ' handle and child controls.
        MyBase.Dispose(disposing)
    End Sub

End Class
