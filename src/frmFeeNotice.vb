Imports System.Data.OleDb
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmFeeNotice
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Class-level Dim fields are Private and live as long as the form, so these query strings
    ''' start as Nothing and keep whatever was last assigned between calls.
    ''' </summary>
    Dim strQuery As String
    Dim strQuery1 As String
    Dim ContactNo As String
    Dim strQuery2 As String
    Dim StrQuery10 As String
    Dim FillQuery As String
    Dim AcGroupId As String
    Dim rowcounter As Integer
    ''' <summary>
    ''' In VB.NET the single As clause types all five names as DataTable.
    ''' </summary>
    Dim mytable, mytable1, mytable2, mytable6, mytable3 As DataTable
    Dim var As String
    ''' <summary>
    ''' Decimal fields start at zero and hold currency amounts without binary rounding.
    ''' </summary>
    Dim PaidAmount As Decimal
    Dim TotalPaid As Decimal
    ''' <summary>
    ''' These are declared without WithEvents, so no Handles clause can attach to the adapter's or
    ''' command's events.
    ''' </summary>
    Dim reportdaStudent As OleDbDataAdapter
    Dim dbSqlCommand As OleDbCommand

    ''' <summary>
    ''' These fee and notice fields are kept as text, so amounts must be converted before any
    ''' arithmetic.
    ''' </summary>
    Dim AccountNo As String
    Dim AccountName As String
    Dim InvNo As String
    Dim Dated As String
    Dim DueDate As String
    Dim PaybleAmount As String
    Dim AreaSl As String


    ''' <summary>
    ''' Unlike the Decimal totals this is Integer, so a narrowing conversion from Decimal rounds
    ''' half to even: 10.5 becomes 10 and 11.5 becomes 12.
    ''' </summary>
    Private CurrBalance As Integer


    Dim Father As String
    Dim Months As String
    Dim Annual As String
    Dim Tut As String
    Dim Hostel As String
    Dim Misc As String
    Dim MiscFee As String
    Dim Exam As String
    Dim Other As String
    Dim Prev As String
    Dim Total As String
    Dim TutionFee As String
    Dim Tution As String
    Dim LateFine As String
    Dim LateFineFee As String
    Dim Term As String
    Dim TermFee As String
    Dim Rebate As String
    Dim Bus As String
    Dim AnnualFee As String
    Dim ExamFee As String
    Dim HeadId As String
    Dim Head As String
    Dim TransportAllow As String
    Dim Transport As String
    Dim TransportFee As String
    Dim Library As String
    Dim BusDue As String
    Dim Computer As String
    Dim LibraryFee As String
    Dim ComputerFee As String

    ''' <summary>
    ''' The constructor builds every control through InitializeComponent, so the WithEvents fields
    ''' are set before any handler can run.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' InitializeComponent never assigns components, so it stays Nothing here and the check
        ' avoids a null reference.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on both paths so child controls and the window handle are released.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cmdPrint = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmdBalance = New System.Windows.Forms.Button
        Me.GridLegder = New System.Windows.Forms.DataGrid
        Me.cmdExit = New System.Windows.Forms.Button
        Me.LnkPaybleAmount = New System.Windows.Forms.LinkLabel
        Me.dtpDate1 = New System.Windows.Forms.DateTimePicker
        Me.dtpDate2 = New System.Windows.Forms.DateTimePicker
        Me.Label2 = New System.Windows.Forms.Label
        Me.cboClass = New System.Windows.Forms.ComboBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.cboMonth = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.cmdPrint2 = New System.Windows.Forms.Button
        Me.dtpDated = New System.Windows.Forms.DateTimePicker
        Me.lnkTotal = New System.Windows.Forms.LinkLabel
        Me.cmdPrint3 = New System.Windows.Forms.Button
        Me.cmdSMS = New System.Windows.Forms.Button
        CType(Me.GridLegder, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmdPrint
        '
        Me.cmdPrint.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdPrint.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPrint.Location = New System.Drawing.Point(571, 12)
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.Size = New System.Drawing.Size(55, 26)
        Me.cmdPrint.TabIndex = 1028
        Me.cmdPrint.Text = "&Print"
        Me.cmdPrint.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Comic Sans MS", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(10, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(126, 30)
        Me.Label1.TabIndex = 1032
        Me.Label1.Text = "Fee Notice"
        '
        'cmdBalance
        '
        Me.cmdBalance.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdBalance.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdBalance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdBalance.Location = New System.Drawing.Point(501, 12)
        Me.cmdBalance.Name = "cmdBalance"
        Me.cmdBalance.Size = New System.Drawing.Size(67, 26)
        Me.cmdBalance.TabIndex = 1030
        Me.cmdBalance.Text = "&Balance"
        Me.cmdBalance.UseVisualStyleBackColor = False
        '
        'GridLegder
        '
        Me.GridLegder.AlternatingBackColor = System.Drawing.SystemColors.AppWorkspace
        Me.GridLegder.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.GridLegder.BackgroundColor = System.Drawing.SystemColors.ControlDarkDark
        Me.GridLegder.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GridLegder.CaptionFont = New System.Drawing.Font("Arial", 9.75!)
        Me.GridLegder.CaptionForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.GridLegder.CaptionVisible = False
        Me.GridLegder.DataMember = ""
        Me.GridLegder.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridLegder.ForeColor = System.Drawing.SystemColors.Info
        Me.GridLegder.GridLineColor = System.Drawing.Color.White
        Me.GridLegder.HeaderBackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.GridLegder.HeaderFont = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridLegder.HeaderForeColor = System.Drawing.Color.LightGray
        Me.GridLegder.LinkColor = System.Drawing.SystemColors.GrayText
        Me.GridLegder.Location = New System.Drawing.Point(12, 47)
        Me.GridLegder.Name = "GridLegder"
        Me.GridLegder.ParentRowsBackColor = System.Drawing.SystemColors.AppWorkspace
        Me.GridLegder.ParentRowsForeColor = System.Drawing.SystemColors.Info
        Me.GridLegder.PreferredRowHeight = 30
        Me.GridLegder.RowHeaderWidth = 15
        Me.GridLegder.SelectionBackColor = System.Drawing.SystemColors.GrayText
        Me.GridLegder.Size = New System.Drawing.Size(786, 408)
        Me.GridLegder.TabIndex = 1029
        '
        'cmdExit
        '
        Me.cmdExit.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdExit.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExit.Location = New System.Drawing.Point(752, 13)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(46, 26)
        Me.cmdExit.TabIndex = 1031
        Me.cmdExit.Text = "E&xit"
        Me.cmdExit.UseVisualStyleBackColor = False
        '
        'LnkPaybleAmount
        '
        Me.LnkPaybleAmount.AutoSize = True
        Me.LnkPaybleAmount.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.LnkPaybleAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LnkPaybleAmount.LinkColor = System.Drawing.Color.Red
        Me.LnkPaybleAmount.Location = New System.Drawing.Point(12, 458)
        Me.LnkPaybleAmount.Name = "LnkPaybleAmount"
        Me.LnkPaybleAmount.Size = New System.Drawing.Size(57, 17)
        Me.LnkPaybleAmount.TabIndex = 1033
        Me.LnkPaybleAmount.TabStop = True
        Me.LnkPaybleAmount.Text = "Payble"
        Me.LnkPaybleAmount.Visible = False
        '
        'dtpDate1
        '
        Me.dtpDate1.CustomFormat = "dd-MMM-yy"
        Me.dtpDate1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpDate1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDate1.Location = New System.Drawing.Point(637, 530)
        Me.dtpDate1.Name = "dtpDate1"
        Me.dtpDate1.Size = New System.Drawing.Size(113, 20)
        Me.dtpDate1.TabIndex = 1034
        Me.dtpDate1.Visible = False
        '
        'dtpDate2
        '
        Me.dtpDate2.CustomFormat = "dd-MMM-yy"
        Me.dtpDate2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpDate2.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDate2.Location = New System.Drawing.Point(767, 531)
        Me.dtpDate2.Name = "dtpDate2"
        Me.dtpDate2.Size = New System.Drawing.Size(113, 20)
        Me.dtpDate2.TabIndex = 1035
        Me.dtpDate2.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Comic Sans MS", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(526, 530)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(87, 19)
        Me.Label2.TabIndex = 1036
        Me.Label2.Text = "Date Range"
        Me.Label2.Visible = False
        '
        'cboClass
        '
        Me.cboClass.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboClass.FormattingEnabled = True
        Me.cboClass.Location = New System.Drawing.Point(289, 16)
        Me.cboClass.Name = "cboClass"
        Me.cboClass.Size = New System.Drawing.Size(104, 21)
        Me.cboClass.TabIndex = 1037
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(244, 16)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(39, 18)
        Me.Label9.TabIndex = 1038
        Me.Label9.Text = "Class"
        '
        'cboMonth
        '
        Me.cboMonth.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboMonth.FormattingEnabled = True
        Me.cboMonth.Items.AddRange(New Object() {"Apr", "May", "Jun", "Jul", "Aug", "Sep", "Oct", "Nov", "Dec", "Jan", "Feb", "Mar"})
        Me.cboMonth.Location = New System.Drawing.Point(184, 15)
        Me.cboMonth.Name = "cboMonth"
        Me.cboMonth.Size = New System.Drawing.Size(55, 21)
        Me.cboMonth.TabIndex = 1039
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(137, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(45, 18)
        Me.Label3.TabIndex = 1040
        Me.Label3.Text = "Month"
        '
        'cmdPrint2
        '
        Me.cmdPrint2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdPrint2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdPrint2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPrint2.Location = New System.Drawing.Point(632, 12)
        Me.cmdPrint2.Name = "cmdPrint2"
        Me.cmdPrint2.Size = New System.Drawing.Size(54, 26)
        Me.cmdPrint2.TabIndex = 1041
        Me.cmdPrint2.Text = "&Print-2"
        Me.cmdPrint2.UseVisualStyleBackColor = False
        '
        'dtpDated
        '
        Me.dtpDated.CustomFormat = "dd-MMM-yy"
        Me.dtpDated.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpDated.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDated.Location = New System.Drawing.Point(398, 17)
        Me.dtpDated.Name = "dtpDated"
        Me.dtpDated.Size = New System.Drawing.Size(97, 20)
        Me.dtpDated.TabIndex = 1042
        '
        'lnkTotal
        '
        Me.lnkTotal.AutoSize = True
        Me.lnkTotal.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.lnkTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkTotal.LinkColor = System.Drawing.Color.Red
        Me.lnkTotal.Location = New System.Drawing.Point(693, 458)
        Me.lnkTotal.Name = "lnkTotal"
        Me.lnkTotal.Size = New System.Drawing.Size(45, 17)
        Me.lnkTotal.TabIndex = 1043
        Me.lnkTotal.TabStop = True
        Me.lnkTotal.Text = "Total"
        Me.lnkTotal.Visible = False
        '
        'cmdPrint3
        '
        Me.cmdPrint3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdPrint3.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdPrint3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPrint3.Location = New System.Drawing.Point(692, 12)
        Me.cmdPrint3.Name = "cmdPrint3"
        Me.cmdPrint3.Size = New System.Drawing.Size(54, 26)
        Me.cmdPrint3.TabIndex = 1044
        Me.cmdPrint3.Text = "&Print-3"
        Me.cmdPrint3.UseVisualStyleBackColor = False
        '
        'cmdSMS
        '
        Me.cmdSMS.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdSMS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSMS.Location = New System.Drawing.Point(809, 15)
        Me.cmdSMS.Name = "cmdSMS"
        Me.cmdSMS.Size = New System.Drawing.Size(71, 71)
        Me.cmdSMS.TabIndex = 1051
        Me.cmdSMS.Text = "Send SMS"
        Me.cmdSMS.UseVisualStyleBackColor = True
        '
        'frmFeeNotice
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdExit
        Me.ClientSize = New System.Drawing.Size(1228, 702)
        Me.Controls.Add(Me.cmdSMS)
        Me.Controls.Add(Me.cmdPrint3)
        Me.Controls.Add(Me.lnkTotal)
        Me.Controls.Add(Me.dtpDated)
        Me.Controls.Add(Me.cmdPrint2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.cboMonth)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.cboClass)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.dtpDate2)
        Me.Controls.Add(Me.dtpDate1)
        Me.Controls.Add(Me.cmdPrint)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmdBalance)
        Me.Controls.Add(Me.GridLegder)
        Me.Controls.Add(Me.cmdExit)
        Me.Controls.Add(Me.LnkPaybleAmount)
        Me.Name = "frmFeeNotice"
        Me.Text = "Fee Notice"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.GridLegder, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    ''' <summary>
    ''' WithEvents lets Handles clauses elsewhere in the class bind to these controls, and assigning
    ''' a new control to a field moves those handlers to it.
    ''' </summary>
    Friend WithEvents cmdPrint As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmdBalance As System.Windows.Forms.Button
    ''' <summary>
    ''' This is the older DataGrid control, with its caption hidden and rows 30 pixels tall.
    ''' </summary>
    Friend WithEvents GridLegder As System.Windows.Forms.DataGrid
    ''' <summary>
    ''' This is also the form's CancelButton, so Esc triggers it.
    ''' </summary>
    Friend WithEvents cmdExit As System.Windows.Forms.Button
    ''' <summary>
    ''' This link and lnkTotal start hidden and sit just below the grid, so code must set Visible to
    ''' show them.
    ''' </summary>
    Friend WithEvents LnkPaybleAmount As System.Windows.Forms.LinkLabel
    ''' <summary>
    ''' Both range pickers and Label2 start hidden, and show a two-digit day, abbreviated month and
    ''' two-digit year.
    ''' </summary>
    Friend WithEvents dtpDate1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpDate2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    ''' <summary>
    ''' No items are loaded here and the default DropDown style lets the user type free text.
    ''' </summary>
    Friend WithEvents cboClass As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    ''' <summary>
    ''' Items run Apr to Mar, so SelectedIndex 0 is April and 11 is March.
    ''' </summary>
    Friend WithEvents cboMonth As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmdPrint2 As System.Windows.Forms.Button
    ''' <summary>
    ''' Unlike the range pickers this one is visible by default and uses the same custom format.
    ''' </summary>
    Friend WithEvents dtpDated As System.Windows.Forms.DateTimePicker
    Friend WithEvents lnkTotal As System.Windows.Forms.LinkLabel
    Friend WithEvents cmdPrint3 As System.Windows.Forms.Button
    ''' <summary>
    ''' Its DialogResult is Cancel, so a click closes the form when it was shown with ShowDialog.
    ''' </summary>
    Friend WithEvents cmdSMS As System.Windows.Forms.Button
End Class
