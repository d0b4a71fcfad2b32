Partial Class frmOutstanding
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents cmdExit As System.Windows.Forms.Button
    Friend WithEvents cmdPrint As System.Windows.Forms.Button
    Friend WithEvents cmdBalance As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents rdoAllAccount As System.Windows.Forms.RadioButton
    Friend WithEvents rdoStationWise As System.Windows.Forms.RadioButton
    Friend WithEvents rdoAccountWise As System.Windows.Forms.RadioButton
    Friend WithEvents cboAccountName As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtAccountNo As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtStationId As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cboStationName As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents rdoPurchase As System.Windows.Forms.RadioButton
    Friend WithEvents rdoSales As System.Windows.Forms.RadioButton
    Friend WithEvents rdoAll As System.Windows.Forms.RadioButton
    Friend WithEvents txtAll As System.Windows.Forms.TextBox
    Friend WithEvents txtAllAccount As System.Windows.Forms.TextBox
    Friend WithEvents LnkPaybleAmount As System.Windows.Forms.LinkLabel
    Friend WithEvents LnkPaidAmount As System.Windows.Forms.LinkLabel
    Friend WithEvents LnkBalance As System.Windows.Forms.LinkLabel
    Friend WithEvents gridPur As System.Windows.Forms.DataGrid
    Friend WithEvents GridLegder As System.Windows.Forms.DataGrid

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cmdExit = New System.Windows.Forms.Button
        Me.cmdBalance = New System.Windows.Forms.Button
        Me.GridLegder = New System.Windows.Forms.DataGrid
        Me.cmdPrint = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.rdoAccountWise = New System.Windows.Forms.RadioButton
        Me.rdoStationWise = New System.Windows.Forms.RadioButton
        Me.rdoAllAccount = New System.Windows.Forms.RadioButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.cboAccountName = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtAccountNo = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtStationId = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.cboStationName = New System.Windows.Forms.ComboBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.rdoPurchase = New System.Windows.Forms.RadioButton
        Me.rdoSales = New System.Windows.Forms.RadioButton
        Me.rdoAll = New System.Windows.Forms.RadioButton
        Me.txtAll = New System.Windows.Forms.TextBox
        Me.txtAllAccount = New System.Windows.Forms.TextBox
        Me.LnkPaybleAmount = New System.Windows.Forms.LinkLabel
        Me.LnkPaidAmount = New System.Windows.Forms.LinkLabel
        Me.LnkBalance = New System.Windows.Forms.LinkLabel
        Me.gridPur = New System.Windows.Forms.DataGrid
        CType(Me.GridLegder, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.gridPur, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmdExit
        '
        Me.cmdExit.BackColor = System.Drawing.Color.FromArgb(128, 255, 255)
        Me.cmdExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdExit.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExit.Location = New System.Drawing.Point(399, 16)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(56, 23)
        Me.cmdExit.TabIndex = 1010
        Me.cmdExit.Text = "E&xit"
        Me.cmdExit.UseVisualStyleBackColor = False
        '
        'cmdBalance
        '
        Me.cmdBalance.BackColor = System.Drawing.Color.FromArgb(128, 255, 255)
        Me.cmdBalance.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdBalance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdBalance.Location = New System.Drawing.Point(268, 16)
        Me.cmdBalance.Name = "cmdBalance"
        Me.cmdBalance.Size = New System.Drawing.Size(60, 23)
        Me.cmdBalance.TabIndex = 1009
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
        Me.GridLegder.Location = New System.Drawing.Point(8, 102)
        Me.GridLegder.Name = "GridLegder"
        Me.GridLegder.ParentRowsBackColor = System.Drawing.SystemColors.AppWorkspace
        Me.GridLegder.ParentRowsForeColor = System.Drawing.SystemColors.Info
        Me.GridLegder.PreferredRowHeight = 30
        Me.GridLegder.RowHeaderWidth = 15
        Me.GridLegder.SelectionBackColor = System.Drawing.SystemColors.GrayText
        Me.GridLegder.Size = New System.Drawing.Size(758, 357)
        Me.GridLegder.TabIndex = 1008
        Me.GridLegder.TabStop = False
        '
        'cmdPrint
        '
        Me.cmdPrint.BackColor = System.Drawing.Color.FromArgb(128, 255, 255)
        Me.cmdPrint.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPrint.Location = New System.Drawing.Point(334, 16)
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.Size = New System.Drawing.Size(56, 22)
        Me.cmdPrint.TabIndex = 1006
        Me.cmdPrint.Text = "&Print"
        Me.cmdPrint.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rdoAccountWise)
        Me.GroupBox1.Controls.Add(Me.rdoStationWise)
        Me.GroupBox1.Controls.Add(Me.cmdPrint)
        Me.GroupBox1.Controls.Add(Me.rdoAllAccount)
        Me.GroupBox1.Controls.Add(Me.cmdBalance)
        Me.GroupBox1.Controls.Add(Me.cmdExit)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox1.Location = New System.Drawing.Point(205, 49)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(461, 47)
        Me.GroupBox1.TabIndex = 1012
        Me.GroupBox1.TabStop = False
        '
        'rdoAccountWise
        '
        Me.rdoAccountWise.AutoSize = True
        Me.rdoAccountWise.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdoAccountWise.Location = New System.Drawing.Point(159, 19)
        Me.rdoAccountWise.Name = "rdoAccountWise"
        Me.rdoAccountWise.Size = New System.Drawing.Size(104, 17)
        Me.rdoAccountWise.TabIndex = 1016
        Me.rdoAccountWise.TabStop = True
        Me.rdoAccountWise.Text = "A&ccount Wise"
        Me.rdoAccountWise.UseVisualStyleBackColor = True
        '
        'rdoStationWise
        '
        Me.rdoStationWise.AutoSize = True
        Me.rdoStationWise.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdoStationWise.Location = New System.Drawing.Point(58, 18)
        Me.rdoStationWise.Name = "rdoStationWise"
        Me.rdoStationWise.Size = New System.Drawing.Size(97, 17)
        Me.rdoStationWise.TabIndex = 1015
        Me.rdoStationWise.TabStop = True
        Me.rdoStationWise.Text = "&Station Wise"
        Me.rdoStationWise.UseVisualStyleBackColor = True
        Me.rdoStationWise.Visible = False
        '
        'rdoAllAccount
        '
        Me.rdoAllAccount.AutoSize = True
        Me.rdoAllAccount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdoAllAccount.Location = New System.Drawing.Point(12, 18)
        Me.rdoAllAccount.Name = "rdoAllAccount"
        Me.rdoAllAccount.Size = New System.Drawing.Size(39, 17)
        Me.rdoAllAccount.TabIndex = 1014
        Me.rdoAllAccount.TabStop = True
        Me.rdoAllAccount.Text = "&All"
        Me.rdoAllAccount.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Comic Sans MS", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(12, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(134, 30)
        Me.Label1.TabIndex = 1013
        Me.Label1.Text = "Outstanding"
        '
        'cboAccountName
        '
        Me.cboAccountName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboAccountName.FormattingEnabled = True
        Me.cboAccountName.Location = New System.Drawing.Point(261, 6)
        Me.cboAccountName.Name = "cboAccountName"
        Me.cboAccountName.Size = New System.Drawing.Size(223, 21)
        Me.cboAccountName.TabIndex = 1014
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(500, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(52, 18)
        Me.Label2.TabIndex = 1015
        Me.Label2.Text = "A/c No"
        Me.Label2.Visible = False
        '
        'txtAccountNo
        '
        Me.txtAccountNo.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtAccountNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAccountNo.Location = New System.Drawing.Point(555, 9)
        Me.txtAccountNo.Name = "txtAccountNo"
        Me.txtAccountNo.ReadOnly = True
        Me.txtAccountNo.Size = New System.Drawing.Size(76, 20)
        Me.txtAccountNo.TabIndex = 1017
        Me.txtAccountNo.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(156, 7)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(94, 18)
        Me.Label6.TabIndex = 1016
        Me.Label6.Text = "Account Name"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(470, 34)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 18)
        Me.Label3.TabIndex = 1019
        Me.Label3.Text = "Station ID"
        Me.Label3.Visible = False
        '
        'txtStationId
        '
        Me.txtStationId.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtStationId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStationId.Location = New System.Drawing.Point(555, 35)
        Me.txtStationId.Name = "txtStationId"
        Me.txtStationId.ReadOnly = True
        Me.txtStationId.Size = New System.Drawing.Size(76, 20)
        Me.txtStationId.TabIndex = 1021
        Me.txtStationId.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(156, 32)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(89, 18)
        Me.Label4.TabIndex = 1020
        Me.Label4.Text = "Station Name"
        Me.Label4.Visible = False
        '
        'cboStationName
        '
        Me.cboStationName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboStationName.FormattingEnabled = True
        Me.cboStationName.Location = New System.Drawing.Point(261, 31)
        Me.cboStationName.Name = "cboStationName"
        Me.cboStationName.Size = New System.Drawing.Size(191, 21)
        Me.cboStationName.TabIndex = 1018
        Me.cboStationName.Visible = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.rdoPurchase)
        Me.GroupBox2.Controls.Add(Me.rdoSales)
        Me.GroupBox2.Controls.Add(Me.rdoAll)
        Me.GroupBox2.Location = New System.Drawing.Point(5, 49)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(200, 47)
        Me.GroupBox2.TabIndex = 1022
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Visible = False
        '
        'rdoPurchase
        '
        Me.rdoPurchase.AutoSize = True
        Me.rdoPurchase.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdoPurchase.Location = New System.Drawing.Point(98, 17)
        Me.rdoPurchase.Name = "rdoPurchase"
        Me.rdoPurchase.Size = New System.Drawing.Size(78, 17)
        Me.rdoPurchase.TabIndex = 1019
        Me.rdoPurchase.TabStop = True
        Me.rdoPurchase.Text = "&Purchase"
        Me.rdoPurchase.UseVisualStyleBackColor = True
        '
        'rdoSales
        '
        Me.rdoSales.AutoSize = True
        Me.rdoSales.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdoSales.Location = New System.Drawing.Point(29, 16)
        Me.rdoSales.Name = "rdoSales"
        Me.rdoSales.Size = New System.Drawing.Size(56, 17)
        Me.rdoSales.TabIndex = 1018
        Me.rdoSales.TabStop = True
        Me.rdoSales.Text = "Sa&les"
        Me.rdoSales.UseVisualStyleBackColor = True
        Me.rdoSales.Visible = False
        '
        'rdoAll
        '
        Me.rdoAll.AutoSize = True
        Me.rdoAll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdoAll.Location = New System.Drawing.Point(6, 16)
        Me.rdoAll.Name = "rdoAll"
        Me.rdoAll.Size = New System.Drawing.Size(39, 17)
        Me.rdoAll.TabIndex = 1017
        Me.rdoAll.TabStop = True
        Me.rdoAll.Text = "A&ll"
        Me.rdoAll.UseVisualStyleBackColor = True
        Me.rdoAll.Visible = False
        '
        'txtAll
        '
        Me.txtAll.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtAll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAll.Location = New System.Drawing.Point(645, 9)
        Me.txtAll.Name = "txtAll"
        Me.txtAll.ReadOnly = True
        Me.txtAll.Size = New System.Drawing.Size(76, 20)
        Me.txtAll.TabIndex = 1023
        Me.txtAll.Visible = False
        '
        'txtAllAccount
        '
        Me.txtAllAccount.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtAllAccount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAllAccount.Location = New System.Drawing.Point(645, 34)
        Me.txtAllAccount.Name = "txtAllAccount"
        Me.txtAllAccount.ReadOnly = True
        Me.txtAllAccount.Size = New System.Drawing.Size(76, 20)
        Me.txtAllAccount.TabIndex = 1024
        Me.txtAllAccount.Visible = False
        '
        'LnkPaybleAmount
        '
        Me.LnkPaybleAmount.AutoSize = True
        Me.LnkPaybleAmount.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.LnkPaybleAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LnkPaybleAmount.LinkColor = System.Drawing.Color.Red
        Me.LnkPaybleAmount.Location = New System.Drawing.Point(470, 462)
        Me.LnkPaybleAmount.Name = "LnkPaybleAmount"
        Me.LnkPaybleAmount.Size = New System.Drawing.Size(45, 13)
        Me.LnkPaybleAmount.TabIndex = 1027
        Me.LnkPaybleAmount.TabStop = True
        Me.LnkPaybleAmount.Text = "Payble"
        Me.LnkPaybleAmount.Visible = False
        '
        'LnkPaidAmount
        '
        Me.LnkPaidAmount.AutoSize = True
        Me.LnkPaidAmount.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.LnkPaidAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LnkPaidAmount.LinkColor = System.Drawing.Color.Red
        Me.LnkPaidAmount.Location = New System.Drawing.Point(563, 462)
        Me.LnkPaidAmount.Name = "LnkPaidAmount"
        Me.LnkPaidAmount.Size = New System.Drawing.Size(32, 13)
        Me.LnkPaidAmount.TabIndex = 1026
        Me.LnkPaidAmount.TabStop = True
        Me.LnkPaidAmount.Text = "Paid"
        Me.LnkPaidAmount.Visible = False
        '
        'LnkBalance
        '
        Me.LnkBalance.AutoSize = True
        Me.LnkBalance.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.LnkBalance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LnkBalance.LinkColor = System.Drawing.Color.Red
        Me.LnkBalance.Location = New System.Drawing.Point(641, 462)
        Me.LnkBalance.Name = "LnkBalance"
        Me.LnkBalance.Size = New System.Drawing.Size(53, 13)
        Me.LnkBalance.TabIndex = 1025
        Me.LnkBalance.TabStop = True
        Me.LnkBalance.Text = "Balance"
        Me.LnkBalance.Visible = False
        '
        'gridPur
        '
        Me.gridPur.AlternatingBackColor = System.Drawing.SystemColors.AppWorkspace
        Me.gridPur.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.gridPur.BackgroundColor = System.Drawing.SystemColors.ControlDarkDark
        Me.gridPur.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.gridPur.CaptionFont = New System.Drawing.Font("Arial", 9.75!)
        Me.gridPur.CaptionForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.gridPur.CaptionVisible = False
        Me.gridPur.DataMember = ""
        Me.gridPur.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gridPur.ForeColor = System.Drawing.SystemColors.Info
        Me.gridPur.GridLineColor = System.Drawing.Color.White
        Me.gridPur.HeaderBackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.gridPur.HeaderFont = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gridPur.HeaderForeColor = System.Drawing.Color.LightGray
        Me.gridPur.LinkColor = System.Drawing.SystemColors.GrayText
        Me.gridPur.Location = New System.Drawing.Point(8, 102)
        Me.gridPur.Name = "gridPur"
        Me.gridPur.ParentRowsBackColor = System.Drawing.SystemColors.AppWorkspace
        Me.gridPur.ParentRowsForeColor = System.Drawing.SystemColors.Info
        Me.gridPur.PreferredRowHeight = 30
        Me.gridPur.RowHeaderWidth = 15
        Me.gridPur.SelectionBackColor = System.Drawing.SystemColors.GrayText
        Me.gridPur.Size = New System.Drawing.Size(758, 357)
        Me.gridPur.TabIndex = 1028
        Me.gridPur.TabStop = False
        '
        'frmOutstanding
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.cmdExit
        Me.ClientSize = New System.Drawing.Size(804, 578)
        Me.Controls.Add(Me.gridPur)
        Me.Controls.Add(Me.LnkPaybleAmount)
        Me.Controls.Add(Me.LnkPaidAmount)
        Me.Controls.Add(Me.LnkBalance)
        Me.Controls.Add(Me.txtAllAccount)
        Me.Controls.Add(Me.txtAll)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtStationId)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.cboStationName)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtAccountNo)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.cboAccountName)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GridLegder)
        Me.Name = "frmOutstanding"
        Me.Text = "Outstanding"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.GridLegder, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.gridPur, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
