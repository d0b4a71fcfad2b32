<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBookStock
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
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
        Me.cmdSure = New System.Windows.Forms.Button
        Me.cmdExit = New System.Windows.Forms.Button
        Me.rdoIssue = New System.Windows.Forms.RadioButton
        Me.rdoReceived = New System.Windows.Forms.RadioButton
        Me.rdoPending = New System.Windows.Forms.RadioButton
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.dtpDate2 = New System.Windows.Forms.DateTimePicker
        Me.DtpDate1 = New System.Windows.Forms.DateTimePicker
        Me.gridRegister = New System.Windows.Forms.DataGrid
        Me.Items = New System.Windows.Forms.LinkLabel
        Me.lnkValue = New System.Windows.Forms.LinkLabel
        Me.GroupBox2.SuspendLayout()
        CType(Me.gridRegister, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmdPrint
        '
        Me.cmdPrint.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdPrint.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPrint.Location = New System.Drawing.Point(816, 31)
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.Size = New System.Drawing.Size(82, 42)
        Me.cmdPrint.TabIndex = 1024
        Me.cmdPrint.Text = "&Print"
        Me.cmdPrint.UseVisualStyleBackColor = False
        Me.cmdPrint.Visible = False
        '
        'cmdSure
        '
        Me.cmdSure.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdSure.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdSure.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSure.Location = New System.Drawing.Point(590, 3)
        Me.cmdSure.Name = "cmdSure"
        Me.cmdSure.Size = New System.Drawing.Size(66, 31)
        Me.cmdSure.TabIndex = 1025
        Me.cmdSure.Text = "&Sure"
        Me.cmdSure.UseVisualStyleBackColor = False
        '
        'cmdExit
        '
        Me.cmdExit.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdExit.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExit.Location = New System.Drawing.Point(662, 3)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(69, 31)
        Me.cmdExit.TabIndex = 1026
        Me.cmdExit.Text = "E&xit"
        Me.cmdExit.UseVisualStyleBackColor = False
        '
        'rdoIssue
        '
        Me.rdoIssue.AutoSize = True
        Me.rdoIssue.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdoIssue.Location = New System.Drawing.Point(10, 15)
        Me.rdoIssue.Name = "rdoIssue"
        Me.rdoIssue.Size = New System.Drawing.Size(63, 20)
        Me.rdoIssue.TabIndex = 1017
        Me.rdoIssue.TabStop = True
        Me.rdoIssue.Text = "Issue"
        Me.rdoIssue.UseVisualStyleBackColor = True
        '
        'rdoReceived
        '
        Me.rdoReceived.AutoSize = True
        Me.rdoReceived.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdoReceived.Location = New System.Drawing.Point(90, 15)
        Me.rdoReceived.Name = "rdoReceived"
        Me.rdoReceived.Size = New System.Drawing.Size(93, 20)
        Me.rdoReceived.TabIndex = 1018
        Me.rdoReceived.TabStop = True
        Me.rdoReceived.Text = "Received"
        Me.rdoReceived.UseVisualStyleBackColor = True
        '
        'rdoPending
        '
        Me.rdoPending.AutoSize = True
        Me.rdoPending.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdoPending.Location = New System.Drawing.Point(192, 16)
        Me.rdoPending.Name = "rdoPending"
        Me.rdoPending.Size = New System.Drawing.Size(83, 20)
        Me.rdoPending.TabIndex = 1019
        Me.rdoPending.TabStop = True
        Me.rdoPending.Text = "Pending"
        Me.rdoPending.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.rdoPending)
        Me.GroupBox2.Controls.Add(Me.rdoReceived)
        Me.GroupBox2.Controls.Add(Me.rdoIssue)
        Me.GroupBox2.Location = New System.Drawing.Point(590, 470)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(292, 47)
        Me.GroupBox2.TabIndex = 1023
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(284, 489)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(75, 13)
        Me.Label2.TabIndex = 1030
        Me.Label2.Text = "Date Range"
        Me.Label2.Visible = False
        '
        'dtpDate2
        '
        Me.dtpDate2.CustomFormat = "dd-MMM-yy"
        Me.dtpDate2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpDate2.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDate2.Location = New System.Drawing.Point(472, 486)
        Me.dtpDate2.MaxDate = New Date(2021, 3, 31, 0, 0, 0, 0)
        Me.dtpDate2.MinDate = New Date(2009, 4, 1, 0, 0, 0, 0)
        Me.dtpDate2.Name = "dtpDate2"
        Me.dtpDate2.Size = New System.Drawing.Size(105, 20)
        Me.dtpDate2.TabIndex = 1029
        Me.dtpDate2.Value = New Date(2010, 4, 1, 0, 0, 0, 0)
        Me.dtpDate2.Visible = False
        '
        'DtpDate1
        '
        Me.DtpDate1.CustomFormat = "dd-MMM-yy"
        Me.DtpDate1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DtpDate1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DtpDate1.Location = New System.Drawing.Point(362, 486)
        Me.DtpDate1.MaxDate = New Date(2021, 3, 31, 0, 0, 0, 0)
        Me.DtpDate1.MinDate = New Date(2009, 4, 1, 0, 0, 0, 0)
        Me.DtpDate1.Name = "DtpDate1"
        Me.DtpDate1.Size = New System.Drawing.Size(100, 20)
        Me.DtpDate1.TabIndex = 1028
        Me.DtpDate1.Value = New Date(2010, 4, 1, 0, 0, 0, 0)
        Me.DtpDate1.Visible = False
        '
        'gridRegister
        '
        Me.gridRegister.BackColor = System.Drawing.SystemColors.Control
        Me.gridRegister.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.gridRegister.CaptionFont = New System.Drawing.Font("Arial", 9.75!)
        Me.gridRegister.CaptionVisible = False
        Me.gridRegister.DataMember = ""
        Me.gridRegister.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.gridRegister.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.gridRegister.Location = New System.Drawing.Point(27, 40)
        Me.gridRegister.Name = "gridRegister"
        Me.gridRegister.PreferredRowHeight = 30
        Me.gridRegister.ReadOnly = True
        Me.gridRegister.RowHeadersVisible = False
        Me.gridRegister.RowHeaderWidth = 15
        Me.gridRegister.Size = New System.Drawing.Size(752, 393)
        Me.gridRegister.TabIndex = 1027
        '
        'Items
        '
        Me.Items.ActiveLinkColor = System.Drawing.Color.Yellow
        Me.Items.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Items.DisabledLinkColor = System.Drawing.SystemColors.ButtonFace
        Me.Items.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Items.LinkColor = System.Drawing.Color.Red
        Me.Items.Location = New System.Drawing.Point(24, 436)
        Me.Items.Name = "Items"
        Me.Items.Size = New System.Drawing.Size(71, 16)
        Me.Items.TabIndex = 1031
        Me.Items.TabStop = True
        Me.Items.Text = "Items"
        '
        'lnkValue
        '
        Me.lnkValue.ActiveLinkColor = System.Drawing.Color.Yellow
        Me.lnkValue.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.lnkValue.DisabledLinkColor = System.Drawing.SystemColors.ButtonFace
        Me.lnkValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkValue.LinkColor = System.Drawing.Color.Red
        Me.lnkValue.Location = New System.Drawing.Point(676, 436)
        Me.lnkValue.Name = "lnkValue"
        Me.lnkValue.Size = New System.Drawing.Size(143, 18)
        Me.lnkValue.TabIndex = 1032
        Me.lnkValue.TabStop = True
        Me.lnkValue.Text = "Value"
        '
        'frmBookStock
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdExit
        Me.ClientSize = New System.Drawing.Size(1284, 702)
        Me.Controls.Add(Me.lnkValue)
        Me.Controls.Add(Me.Items)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.dtpDate2)
        Me.Controls.Add(Me.DtpDate1)
        Me.Controls.Add(Me.gridRegister)
        Me.Controls.Add(Me.cmdPrint)
        Me.Controls.Add(Me.cmdSure)
        Me.Controls.Add(Me.cmdExit)
        Me.Controls.Add(Me.GroupBox2)
        Me.Name = "frmBookStock"
        Me.Text = "Boom Stock"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.gridRegister, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmdPrint As System.Windows.Forms.Button
    Friend WithEvents cmdSure As System.Windows.Forms.Button
    Friend WithEvents cmdExit As System.Windows.Forms.Button
    Friend WithEvents rdoIssue As System.Windows.Forms.RadioButton
    Friend WithEvents rdoReceived As System.Windows.Forms.RadioButton
    Friend WithEvents rdoPending As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents dtpDate2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DtpDate1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents gridRegister As System.Windows.Forms.DataGrid
    Friend WithEvents Items As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkValue As System.Windows.Forms.LinkLabel
End Class
