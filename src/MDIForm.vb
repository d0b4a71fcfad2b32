' Declares the controls and private state of the MDIForm window, a Windows Forms form, and handles
' its creation and disposal. Buttons, menu items, labels, text boxes, timers and two date pickers
' are declared WithEvents so that Handles clauses can bind to their events. The constructor builds
' every control through InitializeComponent. Dispose releases the designer's component container
' before the base form does its own cleanup.
Imports System.Drawing.Printing
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Data.OleDb
Imports System.Math

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MDIForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets a Handles clause wire these fields to their events, and the wiring follows
    ''' each new object assigned to the field. Each field stays Nothing until InitializeComponent
    ''' assigns it.
    ''' </summary>
    Friend WithEvents cmdNetSales As System.Windows.Forms.Button
    Friend WithEvents cmdChallan As System.Windows.Forms.Button
    Friend WithEvents cmdPurchase As System.Windows.Forms.Button
    Friend WithEvents cmdSales As System.Windows.Forms.Button
    Friend WithEvents cmdTransfer As System.Windows.Forms.Button
    Friend WithEvents lblScroll As System.Windows.Forms.Label
    Friend WithEvents lnkFirm As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkTime As System.Windows.Forms.LinkLabel
    ''' <summary>
    ''' These three timers only raise Tick events while enabled. Their intervals and enabled state
    ''' come from designer settings or from code that sets them.
    ''' </summary>
    Friend WithEvents TimerBackup As System.Windows.Forms.Timer
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents TimerTimeOver As System.Windows.Forms.Timer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuStock As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSalesAndProfitRegister As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmdStock As System.Windows.Forms.Button
    Friend WithEvents cmdSalesRegister As System.Windows.Forms.Button
    Friend WithEvents mnuDeleteAllData As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents txtCompany1 As System.Windows.Forms.TextBox
    Friend WithEvents txtCompany2 As System.Windows.Forms.TextBox
    Friend WithEvents txtCompany3 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents mnuSql As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TimerScroll As System.Windows.Forms.Timer
    Friend WithEvents lblScroll1 As System.Windows.Forms.Label
    Friend WithEvents GroupMenu As System.Windows.Forms.GroupBox
    Friend WithEvents mnuRecycleBin As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmdGeneral As System.Windows.Forms.Button
    Friend WithEvents mnuPhone As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmdPhone As System.Windows.Forms.Button
    Friend WithEvents mnuDataBase As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuReporting As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTest As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RemarksToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DrugsListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PendingReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSplReport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuOutstanding As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents dtpFYear2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpFYear1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents mnuLedger As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuUpdateNow As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuUpdate As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuBackupEmail As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' These fields persist between event handlers for the life of the form, so values left by one
    ''' handler are seen by the next.
    ''' </summary>
    Private rowcounter As Integer
    Private mytable As DataTable
    Private mytable1 As DataTable
    Private var As String
    Private FirmId As String
    Private BackupName As String
    Private BatchId As String
    ''' <summary>
    ''' Quantities and amounts are held here as String values, so any arithmetic on them needs a
    ''' numeric conversion first.
    ''' </summary>
    Private OpQty As String
    Private CurrentQty As String
    Private DuesId As String
    Private DrAmount As String
    Private CrAmount As String
    Private PaidAmount As String
    Private CurrBalance As String
    Private InvNo As String
    ''' <summary>
    ''' The command is declared with no value, so it is Nothing until a handler assigns an
    ''' OleDbCommand.
    ''' </summary>
    Private dbSqlCommand As OleDbCommand
    ''' <summary>
    ''' Starts False for each new form instance.
    ''' </summary>
    Private flagInsert As Boolean = False
    Private Sl As Integer
    ''' <summary>
    ''' The minutes without a key that TimerTimeOver counts. The backup interval is ModFunction.Minute.
    ''' </summary>
    Private Minute As Integer

    ''' <summary>
    ''' Starts at zero for each new instance of the form.
    ''' </summary>
    Private m_ChildFormNumber As Integer = 0

    ''' <summary>
    ''' InitializeComponent has to run before any control field is touched, since the controls and
    ''' their event bindings are created there.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False the call comes from finalization, and managed objects such as
        ' the container are left alone. The Nothing check covers a form that never created a
        ' component container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base cleanup runs on both paths, whatever the value of disposing, so the form's own
        ' handle and resources are always released.
        MyBase.Dispose(disposing)
    End Sub

End Class
