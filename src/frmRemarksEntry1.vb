' Declares the controls and form-level state of a Windows Forms window whose fields cover a
' student's admission, entry and roll numbers, name, class, section, subject, exam type and marks,
' plus sixteen numbered remark rows. The constructor builds the controls through
' InitializeComponent, and Dispose releases the components container before handing off to the
' base Form. Every control is declared Friend WithEvents, so the rest of this partial class can
' attach handlers with Handles clauses and reach the controls by name.
Imports System.Data.OleDb
Imports System.Drawing.SystemIcons
Imports CrystalDecisions.CrystalReports.Engine
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmRemarksEntry1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "
    ''' <summary>
    ''' Holds the non-control components created alongside the form; it stays Nothing when none
    ''' exist, which is why Dispose checks it before use.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' WithEvents lets event handlers bind to these controls through Handles clauses, and Friend
    ''' makes them reachable from other code in the same assembly.
    ''' </summary>
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtAdmNo As System.Windows.Forms.TextBox
    Friend WithEvents cmdSubmit As System.Windows.Forms.Button
    Friend WithEvents cmdNew As System.Windows.Forms.Button
    Friend WithEvents cmdExit As System.Windows.Forms.Button
    Friend WithEvents lblMsg As System.Windows.Forms.Label
    Friend WithEvents cboUpdate As System.Windows.Forms.ComboBox
    Friend WithEvents txtMarks As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtEntryNo As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cboSubject As System.Windows.Forms.ComboBox
    Friend WithEvents cboExamType As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents cboClass As System.Windows.Forms.ComboBox
    Friend WithEvents txtRollNo As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cboSection As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    ''' <summary>
    ''' The remark rows run from 1 to 16, and each row is made of four controls sharing its number:
    ''' an lblRH label, a cboR combo box, an lblR label and a cboRD combo box. Rows 9 to 16 are
    ''' declared further down, so code that works on one row by number needs the matching control
    ''' from each of the four sets.
    ''' </summary>
    Friend WithEvents cboR8 As System.Windows.Forms.ComboBox
    Friend WithEvents lblRH8 As System.Windows.Forms.Label
    Friend WithEvents cboR7 As System.Windows.Forms.ComboBox
    Friend WithEvents lblRH7 As System.Windows.Forms.Label
    Friend WithEvents cboR6 As System.Windows.Forms.ComboBox
    Friend WithEvents lblRH6 As System.Windows.Forms.Label
    Friend WithEvents cboR5 As System.Windows.Forms.ComboBox
    Friend WithEvents lblRH5 As System.Windows.Forms.Label
    Friend WithEvents cboR4 As System.Windows.Forms.ComboBox
    Friend WithEvents lblRH4 As System.Windows.Forms.Label
    Friend WithEvents cboR3 As System.Windows.Forms.ComboBox
    Friend WithEvents lblRH3 As System.Windows.Forms.Label
    Friend WithEvents cboR2 As System.Windows.Forms.ComboBox
    Friend WithEvents lblRH2 As System.Windows.Forms.Label
    Friend WithEvents cboR1 As System.Windows.Forms.ComboBox
    Friend WithEvents lblRH1 As System.Windows.Forms.Label
    Friend WithEvents lblR8 As System.Windows.Forms.Label
    Friend WithEvents lblR7 As System.Windows.Forms.Label
    Friend WithEvents lblR6 As System.Windows.Forms.Label
    Friend WithEvents lblR5 As System.Windows.Forms.Label
    Friend WithEvents lblR4 As System.Windows.Forms.Label
    Friend WithEvents lblR3 As System.Windows.Forms.Label
    Friend WithEvents lblR2 As System.Windows.Forms.Label
    Friend WithEvents lblR1 As System.Windows.Forms.Label
    Friend WithEvents lblR10 As System.Windows.Forms.Label
    Friend WithEvents cboR10 As System.Windows.Forms.ComboBox
    Friend WithEvents lblRH10 As System.Windows.Forms.Label
    Friend WithEvents lblR9 As System.Windows.Forms.Label
    Friend WithEvents cboR9 As System.Windows.Forms.ComboBox
    Friend WithEvents lblRH9 As System.Windows.Forms.Label
    Friend WithEvents cboRD10 As System.Windows.Forms.ComboBox
    Friend WithEvents cboRD9 As System.Windows.Forms.ComboBox
    Friend WithEvents cboRD8 As System.Windows.Forms.ComboBox
    Friend WithEvents cboRD7 As System.Windows.Forms.ComboBox
    Friend WithEvents cboRD6 As System.Windows.Forms.ComboBox
    Friend WithEvents cboRD5 As System.Windows.Forms.ComboBox
    Friend WithEvents cboRD4 As System.Windows.Forms.ComboBox
    Friend WithEvents cboRD3 As System.Windows.Forms.ComboBox
    Friend WithEvents cboRD2 As System.Windows.Forms.ComboBox
    Friend WithEvents cboRD1 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents cboRD15 As System.Windows.Forms.ComboBox
    Friend WithEvents cboRD14 As System.Windows.Forms.ComboBox
    Friend WithEvents cboRD13 As System.Windows.Forms.ComboBox
    Friend WithEvents cboRD12 As System.Windows.Forms.ComboBox
    Friend WithEvents cboRD11 As System.Windows.Forms.ComboBox
    Friend WithEvents lblR15 As System.Windows.Forms.Label
    Friend WithEvents lblR14 As System.Windows.Forms.Label
    Friend WithEvents lblR13 As System.Windows.Forms.Label
    Friend WithEvents lblR12 As System.Windows.Forms.Label
    Friend WithEvents lblR11 As System.Windows.Forms.Label
    Friend WithEvents cboR15 As System.Windows.Forms.ComboBox
    Friend WithEvents lblRH15 As System.Windows.Forms.Label
    Friend WithEvents cboR14 As System.Windows.Forms.ComboBox
    Friend WithEvents lblRH14 As System.Windows.Forms.Label
    Friend WithEvents cboR13 As System.Windows.Forms.ComboBox
    Friend WithEvents lblRH13 As System.Windows.Forms.Label
    Friend WithEvents cboR12 As System.Windows.Forms.ComboBox
    Friend WithEvents lblRH12 As System.Windows.Forms.Label
    Friend WithEvents cboR11 As System.Windows.Forms.ComboBox
    Friend WithEvents lblRH11 As System.Windows.Forms.Label
    Friend WithEvents cboRD16 As System.Windows.Forms.ComboBox
    Friend WithEvents lblR16 As System.Windows.Forms.Label
    Friend WithEvents cboR16 As System.Windows.Forms.ComboBox
    Friend WithEvents lblRH16 As System.Windows.Forms.Label
    ''' <summary>
    ''' These Dim fields are Private by default and live as long as the form instance, so their
    ''' values carry over between event handlers until something resets them.
    ''' </summary>
    Dim rowcounter As Integer
    Dim var As String
    Dim dbSqlCommand As OleDb.OleDbCommand
    ''' <summary>
    ''' flagInsert starts False, flagFastTrack starts True and nonNumberEntered starts False, so
    ''' each new instance of the form begins from these values.
    ''' </summary>
    Dim flagInsert As Boolean = False
    Dim flagFastTrack As Boolean = True
    Dim FullPaid As String
    Dim DuplicateValue As Decimal
    Dim Id As String, GroupId As String
    Dim nonNumberEntered As Boolean = False
    ''' <summary>
    ''' All six String fields on this line start as Nothing, so reading one before it has been
    ''' assigned yields Nothing.
    ''' </summary>
    Dim EntrySubject As String, Terminal As String, ExamCode As String, SubCode As String, FM As String, Grade As String

    ''' <summary>
    ''' InitializeComponent must run here; without it, every WithEvents control field above stays
    ''' Nothing and any handler that touches a control fails.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' DebuggerNonUserCode makes the debugger step over this method by default.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only for an explicit Dispose call and not during finalization, so the
        ' managed components are released only on that path; the null check covers forms that
        ' never created a container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call comes last, so the Form releases its own handle and child controls after
        ' the container's components are gone, and it runs on both the explicit and the finalizer
        ' paths.
        MyBase.Dispose(disposing)
    End Sub
#End Region

End Class
