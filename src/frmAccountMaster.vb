' Holds the control fields and private state of the account master form, and the constructor and
' cleanup that set up and release them. The constructor builds the controls, Dispose releases the
' component container before the base form, and the class-level fields carry flags, IDs and a dues
' date.
Imports System.Data.OleDb
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmAccountMaster
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Construction only runs InitializeComponent, so any setup added here should follow that call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False the call comes from finalization, so managed components are left
        ' alone; components can be Nothing when no container was created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base form is disposed whatever the value of disposing, so its own resources are
        ' released on both paths.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label32 As System.Windows.Forms.Label
    ''' <summary>
    ''' WithEvents lets handler methods attach to these controls with Handles clauses.
    ''' </summary>
    Friend WithEvents gridView As System.Windows.Forms.DataGrid
    Friend WithEvents rdoOrderByStation As System.Windows.Forms.RadioButton
    Friend WithEvents rdoOrderByGroup As System.Windows.Forms.RadioButton
    Friend WithEvents rdoOrderBySalesMan As System.Windows.Forms.RadioButton
    Friend WithEvents rdoOrderByStatus As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdPrint As System.Windows.Forms.Button
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents lblMsg As System.Windows.Forms.Label
    Friend WithEvents rdoOrderByBillingOn As System.Windows.Forms.RadioButton
    Friend WithEvents cmdHistory As System.Windows.Forms.Button
    Friend WithEvents grpHistory As System.Windows.Forms.GroupBox
    Friend WithEvents cmdOut As System.Windows.Forms.Button
    Friend WithEvents txtHistory As System.Windows.Forms.TextBox
    Friend WithEvents rdoOrderByName As System.Windows.Forms.RadioButton
    Friend WithEvents cmdOut2 As System.Windows.Forms.Button
    Friend WithEvents cboType As System.Windows.Forms.ComboBox
    Friend WithEvents txtPrefix As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents dtpDueDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpDated As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtLastRate As System.Windows.Forms.TextBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents txtMarzine As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents txtAreaSl As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label

    Private rowcounter As Integer
    ''' <summary>
    ''' A class-level Dim is Private, the same as the explicit Private on rowcounter.
    ''' </summary>
    Dim var As String
    Dim dbSqlCommand As OleDbCommand
    ''' <summary>
    ''' Both insert flags start False for each new form instance.
    ''' </summary>
    Dim flagInsert As Boolean = False
    Dim flagInsertDues As Boolean = False
    Dim FullPaid As String
    Dim DuplicateValue As Decimal
    Dim GroupId As String
    Dim BillingOnId As String
    Dim StationId As String
    Dim SalesManId As String
    Dim DuesId As String
    ''' <summary>
    ''' The date of the dues entry as loaded or last saved; its update and delete find the entry by
    ''' it, so a date changed on the screen is saved to that entry.
    ''' </summary>
    Dim DuesDated As String
    ''' <summary>
    ''' Starts False for each new form instance.
    ''' </summary>
    Dim nonNumberEntered As Boolean = False

End Class
