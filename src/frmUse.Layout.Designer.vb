Partial Class frmUse
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmUse))
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.cmdModify = New System.Windows.Forms.Button
        Me.cmdAdd = New System.Windows.Forms.Button
        Me.cmdExit = New System.Windows.Forms.Button
        Me.cmdDelete = New System.Windows.Forms.Button
        Me.cmdUpdate = New System.Windows.Forms.Button
        Me.cmdNew = New System.Windows.Forms.Button
        Me.txtScheme1 = New System.Windows.Forms.TextBox
        Me.txtRpl = New System.Windows.Forms.TextBox
        Me.txtFree = New System.Windows.Forms.TextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.txtExp = New System.Windows.Forms.TextBox
        Me.txtBatchNo = New System.Windows.Forms.TextBox
        Me.txtMrp = New System.Windows.Forms.TextBox
        Me.txtQty = New System.Windows.Forms.TextBox
        Me.txtRate = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.DtpDate = New System.Windows.Forms.DateTimePicker
        Me.cboSalesMan = New System.Windows.Forms.ComboBox
        Me.cboSeries = New System.Windows.Forms.ComboBox
        Me.cboAccountName = New System.Windows.Forms.ComboBox
        Me.txtAddress1 = New System.Windows.Forms.TextBox
        Me.cboMode = New System.Windows.Forms.ComboBox
        Me.txtAccountNo = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.lblSalesMan = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.dtpDated = New System.Windows.Forms.Panel
        Me.txtPermitNo = New System.Windows.Forms.TextBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.txtLrDate = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtTransport = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtCases = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtLrNo = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtCurrBalance = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.dtpDueDate = New System.Windows.Forms.DateTimePicker
        Me.Label41 = New System.Windows.Forms.Label
        Me.txtInvNo = New System.Windows.Forms.TextBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.CmdPrint = New System.Windows.Forms.Button
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.txtCst = New System.Windows.Forms.TextBox
        Me.txtExice = New System.Windows.Forms.TextBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.txtSurcharge = New System.Windows.Forms.TextBox
        Me.gridDetails = New System.Windows.Forms.DataGrid
        Me.cboGodown = New System.Windows.Forms.ComboBox
        Me.txtScheme2 = New System.Windows.Forms.TextBox
        Me.cboProductName = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtDisc = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtAmount = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.cboVat = New System.Windows.Forms.ComboBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.txtBatchToPrint = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.txtItems = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.txtRemarks = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.txtTotal = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.txtCurrQty = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.txtCstOn = New System.Windows.Forms.TextBox
        Me.txtCstAmount = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.txtExiceOn = New System.Windows.Forms.TextBox
        Me.txtExiceAmount = New System.Windows.Forms.TextBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.txtSurOn = New System.Windows.Forms.TextBox
        Me.txtSurAmount = New System.Windows.Forms.TextBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.txtVatOn = New System.Windows.Forms.TextBox
        Me.txtVatAmount = New System.Windows.Forms.TextBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.txtSplDiscOn = New System.Windows.Forms.TextBox
        Me.txtSplDiscAmount = New System.Windows.Forms.TextBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.txtDiscOn = New System.Windows.Forms.TextBox
        Me.txtDiscAmount = New System.Windows.Forms.TextBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.gridBatch = New System.Windows.Forms.DataGrid
        Me.cmdEdit = New System.Windows.Forms.Button
        Me.lblMsg = New System.Windows.Forms.Label
        Me.cmdOut = New System.Windows.Forms.Button
        Me.txtFlatRate = New System.Windows.Forms.TextBox
        Me.cmdOk = New System.Windows.Forms.Button
        Me.txtLessCN = New System.Windows.Forms.TextBox
        Me.cmdTransfer = New System.Windows.Forms.Button
        Me.cmdSearch = New System.Windows.Forms.Button
        Me.cmdLast = New System.Windows.Forms.Button
        Me.cmdNext = New System.Windows.Forms.Button
        Me.cmdPrev = New System.Windows.Forms.Button
        Me.cmdFirst = New System.Windows.Forms.Button
        Me.txtAddFrightAmount = New System.Windows.Forms.TextBox
        Me.txtAddFright = New System.Windows.Forms.TextBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.txtLessCNAmount = New System.Windows.Forms.TextBox
        Me.Label44 = New System.Windows.Forms.Label
        Me.txtPaybleAmount = New System.Windows.Forms.TextBox
        Me.txtDiscPercent = New System.Windows.Forms.TextBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.cmdPendingPrint = New System.Windows.Forms.Button
        Me.txtSearch = New System.Windows.Forms.TextBox
        Me.cmdLastInv = New System.Windows.Forms.Button
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.cmdPendPackAc = New System.Windows.Forms.Button
        Me.cmdPendPackSlipAllAccount = New System.Windows.Forms.Button
        Me.cmdOutstanding = New System.Windows.Forms.Button
        Me.cmdRegister = New System.Windows.Forms.Button
        Me.cmdTodayRegister = New System.Windows.Forms.Button
        Me.cmdPendingPackSlip = New System.Windows.Forms.Button
        Me.cboUpdate = New System.Windows.Forms.ComboBox
        Me.gridRegister = New System.Windows.Forms.DataGrid
        Me.cmdVisible = New System.Windows.Forms.Button
        Me.LnkBalance = New System.Windows.Forms.LinkLabel
        Me.LnkPaidAmount = New System.Windows.Forms.LinkLabel
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.cmdClose = New System.Windows.Forms.Button
        Me.cmdPrintRegister = New System.Windows.Forms.Button
        Me.LnkPaybleAmount = New System.Windows.Forms.LinkLabel
        Me.cboDetailsFrom = New System.Windows.Forms.ComboBox
        Me.GroupTransfer = New System.Windows.Forms.GroupBox
        Me.cboAccountName2 = New System.Windows.Forms.ComboBox
        Me.cboTransferMode2 = New System.Windows.Forms.ComboBox
        Me.cboTransferMode = New System.Windows.Forms.Label
        Me.lblTransferMsg = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.dtpTransferDate = New System.Windows.Forms.DateTimePicker
        Me.cmdExitTransfer = New System.Windows.Forms.Button
        Me.cmdSure = New System.Windows.Forms.Button
        Me.rdoNetSales = New System.Windows.Forms.RadioButton
        Me.rdoChallan = New System.Windows.Forms.RadioButton
        Me.rdoSales = New System.Windows.Forms.RadioButton
        Me.rdoInvoice = New System.Windows.Forms.RadioButton
        Me.gridPendingPrint = New System.Windows.Forms.DataGrid
        Me.cmdExitPrint = New System.Windows.Forms.Button
        Me.GroupLastSale = New System.Windows.Forms.GroupBox
        Me.txtLSScheme2 = New System.Windows.Forms.TextBox
        Me.txtLSRpl = New System.Windows.Forms.TextBox
        Me.txtLSFree = New System.Windows.Forms.TextBox
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.txtLSQty = New System.Windows.Forms.TextBox
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.txtLSScheme1 = New System.Windows.Forms.TextBox
        Me.Label56 = New System.Windows.Forms.Label
        Me.txtLSMrp = New System.Windows.Forms.TextBox
        Me.txtLSRate = New System.Windows.Forms.TextBox
        Me.txtLSInvNo = New System.Windows.Forms.TextBox
        Me.DtpLSDate = New System.Windows.Forms.DateTimePicker
        Me.Label57 = New System.Windows.Forms.Label
        Me.gridLastRate = New System.Windows.Forms.DataGrid
        Me.dtp1 = New System.Windows.Forms.DateTimePicker
        Me.gridOutstanding = New System.Windows.Forms.DataGrid
        Me.gridTodayRegister = New System.Windows.Forms.DataGrid
        Me.gridPendPack = New System.Windows.Forms.DataGrid
        Me.gridPendPrintPack = New System.Windows.Forms.DataGrid
        Me.gridPendPackAllAccount = New System.Windows.Forms.DataGrid
        Me.cmdRateList = New System.Windows.Forms.Button
        Me.gridRateList = New System.Windows.Forms.DataGrid
        Me.cmdUpdateAc = New System.Windows.Forms.Button
        Me.cmdView = New System.Windows.Forms.Button
        Me.lblCompany = New System.Windows.Forms.Label
        Me.cmdPreview = New System.Windows.Forms.Button
        Me.lblBillingOn = New System.Windows.Forms.Label
        Me.dtpDated.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.gridDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.gridBatch, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.gridRegister, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        Me.GroupTransfer.SuspendLayout()
        CType(Me.gridPendingPrint, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupLastSale.SuspendLayout()
        CType(Me.gridLastRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridOutstanding, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridTodayRegister, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridPendPack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridPendPrintPack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridPendPackAllAccount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridRateList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmdCancel
        '
        Me.cmdCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancel.Location = New System.Drawing.Point(374, 267)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(54, 23)
        Me.cmdCancel.TabIndex = 164
        Me.cmdCancel.Text = "&Cancel"
        Me.cmdCancel.UseVisualStyleBackColor = True
        Me.cmdCancel.Visible = False
        '
        'cmdModify
        '
        Me.cmdModify.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdModify.Location = New System.Drawing.Point(320, 267)
        Me.cmdModify.Name = "cmdModify"
        Me.cmdModify.Size = New System.Drawing.Size(52, 23)
        Me.cmdModify.TabIndex = 163
        Me.cmdModify.Text = "&Modify"
        Me.cmdModify.UseVisualStyleBackColor = True
        Me.cmdModify.Visible = False
        '
        'cmdAdd
        '
        Me.cmdAdd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAdd.Location = New System.Drawing.Point(281, 267)
        Me.cmdAdd.Name = "cmdAdd"
        Me.cmdAdd.Size = New System.Drawing.Size(37, 23)
        Me.cmdAdd.TabIndex = 162
        Me.cmdAdd.Text = "&Add"
        Me.cmdAdd.UseVisualStyleBackColor = True
        Me.cmdAdd.Visible = False
        '
        'cmdExit
        '
        Me.cmdExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExit.Location = New System.Drawing.Point(219, 9)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(39, 23)
        Me.cmdExit.TabIndex = 160
        Me.cmdExit.Text = "E&xit"
        Me.cmdExit.UseVisualStyleBackColor = True
        '
        'cmdDelete
        '
        Me.cmdDelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDelete.Location = New System.Drawing.Point(118, 266)
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.Size = New System.Drawing.Size(52, 23)
        Me.cmdDelete.TabIndex = 158
        Me.cmdDelete.Text = "&Delete"
        Me.cmdDelete.UseVisualStyleBackColor = True
        '
        'cmdUpdate
        '
        Me.cmdUpdate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdUpdate.Location = New System.Drawing.Point(60, 266)
        Me.cmdUpdate.Name = "cmdUpdate"
        Me.cmdUpdate.Size = New System.Drawing.Size(56, 23)
        Me.cmdUpdate.TabIndex = 156
        Me.cmdUpdate.Text = "&Update"
        Me.cmdUpdate.UseVisualStyleBackColor = True
        '
        'cmdNew
        '
        Me.cmdNew.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdNew.Location = New System.Drawing.Point(18, 266)
        Me.cmdNew.Name = "cmdNew"
        Me.cmdNew.Size = New System.Drawing.Size(40, 23)
        Me.cmdNew.TabIndex = 155
        Me.cmdNew.Text = "&New"
        Me.cmdNew.UseVisualStyleBackColor = True
        '
        'txtScheme1
        '
        Me.txtScheme1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtScheme1.Location = New System.Drawing.Point(550, 83)
        Me.txtScheme1.Name = "txtScheme1"
        Me.txtScheme1.Size = New System.Drawing.Size(27, 20)
        Me.txtScheme1.TabIndex = 152
        Me.txtScheme1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtScheme1.Visible = False
        '
        'txtRpl
        '
        Me.txtRpl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRpl.Location = New System.Drawing.Point(514, 82)
        Me.txtRpl.Name = "txtRpl"
        Me.txtRpl.Size = New System.Drawing.Size(30, 20)
        Me.txtRpl.TabIndex = 149
        Me.txtRpl.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtRpl.Visible = False
        '
        'txtFree
        '
        Me.txtFree.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFree.Location = New System.Drawing.Point(535, 159)
        Me.txtFree.Name = "txtFree"
        Me.txtFree.Size = New System.Drawing.Size(43, 20)
        Me.txtFree.TabIndex = 148
        Me.txtFree.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(558, 61)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(54, 18)
        Me.Label32.TabIndex = 140
        Me.Label32.Text = "Scheme"
        Me.Label32.Visible = False
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(514, 60)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(27, 18)
        Me.Label31.TabIndex = 139
        Me.Label31.Text = "Rpl"
        Me.Label31.Visible = False
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(536, 137)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(36, 18)
        Me.Label30.TabIndex = 138
        Me.Label30.Text = "Free"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(494, 137)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(31, 18)
        Me.Label29.TabIndex = 137
        Me.Label29.Text = "Qty"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(417, 137)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(35, 18)
        Me.Label28.TabIndex = 136
        Me.Label28.Text = "Rate"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(333, 137)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(32, 18)
        Me.Label27.TabIndex = 135
        Me.Label27.Text = "Mrp"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(198, 139)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(31, 18)
        Me.Label26.TabIndex = 134
        Me.Label26.Text = "Exp"
        Me.Label26.Visible = False
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(217, 137)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(67, 18)
        Me.Label25.TabIndex = 133
        Me.Label25.Text = " Batch No"
        '
        'txtExp
        '
        Me.txtExp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExp.Location = New System.Drawing.Point(195, 161)
        Me.txtExp.Name = "txtExp"
        Me.txtExp.Size = New System.Drawing.Size(45, 20)
        Me.txtExp.TabIndex = 144
        Me.txtExp.Visible = False
        '
        'txtBatchNo
        '
        Me.txtBatchNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBatchNo.Location = New System.Drawing.Point(184, 159)
        Me.txtBatchNo.MaxLength = 12
        Me.txtBatchNo.Name = "txtBatchNo"
        Me.txtBatchNo.Size = New System.Drawing.Size(130, 20)
        Me.txtBatchNo.TabIndex = 143
        '
        'txtMrp
        '
        Me.txtMrp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMrp.Location = New System.Drawing.Point(315, 159)
        Me.txtMrp.Name = "txtMrp"
        Me.txtMrp.Size = New System.Drawing.Size(80, 20)
        Me.txtMrp.TabIndex = 145
        Me.txtMrp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtQty
        '
        Me.txtQty.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQty.Location = New System.Drawing.Point(484, 159)
        Me.txtQty.Name = "txtQty"
        Me.txtQty.Size = New System.Drawing.Size(50, 20)
        Me.txtQty.TabIndex = 156
        Me.txtQty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtRate
        '
        Me.txtRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRate.Location = New System.Drawing.Point(397, 159)
        Me.txtRate.Name = "txtRate"
        Me.txtRate.Size = New System.Drawing.Size(85, 20)
        Me.txtRate.TabIndex = 146
        Me.txtRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(56, 137)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(92, 18)
        Me.Label24.TabIndex = 132
        Me.Label24.Text = "Product Name"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(14, 5)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(49, 18)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Inv No"
        '
        'DtpDate
        '
        Me.DtpDate.CustomFormat = "dd-MMM-yy"
        Me.DtpDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DtpDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DtpDate.Location = New System.Drawing.Point(183, 3)
        Me.DtpDate.MaxDate = New Date(2020, 4, 1, 0, 0, 0, 0)
        Me.DtpDate.MinDate = New Date(2010, 1, 1, 0, 0, 0, 0)
        Me.DtpDate.Name = "DtpDate"
        Me.DtpDate.Size = New System.Drawing.Size(93, 20)
        Me.DtpDate.TabIndex = 130
        Me.DtpDate.Value = New Date(2010, 4, 1, 0, 0, 0, 0)
        '
        'cboSalesMan
        '
        Me.cboSalesMan.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboSalesMan.FormattingEnabled = True
        Me.cboSalesMan.Location = New System.Drawing.Point(213, 52)
        Me.cboSalesMan.Name = "cboSalesMan"
        Me.cboSalesMan.Size = New System.Drawing.Size(121, 21)
        Me.cboSalesMan.TabIndex = 125
        '
        'cboSeries
        '
        Me.cboSeries.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboSeries.FormattingEnabled = True
        Me.cboSeries.Location = New System.Drawing.Point(279, 4)
        Me.cboSeries.Name = "cboSeries"
        Me.cboSeries.Size = New System.Drawing.Size(65, 21)
        Me.cboSeries.TabIndex = 120
        Me.cboSeries.Visible = False
        '
        'cboAccountName
        '
        Me.cboAccountName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboAccountName.FormattingEnabled = True
        Me.cboAccountName.Location = New System.Drawing.Point(111, 28)
        Me.cboAccountName.Name = "cboAccountName"
        Me.cboAccountName.Size = New System.Drawing.Size(223, 23)
        Me.cboAccountName.TabIndex = 119
        '
        'txtAddress1
        '
        Me.txtAddress1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAddress1.Location = New System.Drawing.Point(340, 29)
        Me.txtAddress1.Name = "txtAddress1"
        Me.txtAddress1.Size = New System.Drawing.Size(139, 20)
        Me.txtAddress1.TabIndex = 118
        '
        'cboMode
        '
        Me.cboMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboMode.FormattingEnabled = True
        Me.cboMode.Items.AddRange(New Object() {"CASH", "CREDIT"})
        Me.cboMode.Location = New System.Drawing.Point(61, 52)
        Me.cboMode.Name = "cboMode"
        Me.cboMode.Size = New System.Drawing.Size(71, 21)
        Me.cboMode.TabIndex = 116
        '
        'txtAccountNo
        '
        Me.txtAccountNo.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txtAccountNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAccountNo.Location = New System.Drawing.Point(124, 5)
        Me.txtAccountNo.Name = "txtAccountNo"
        Me.txtAccountNo.ReadOnly = True
        Me.txtAccountNo.Size = New System.Drawing.Size(58, 20)
        Me.txtAccountNo.TabIndex = 114
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(226, 5)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(47, 18)
        Me.Label22.TabIndex = 113
        Me.Label22.Text = "Series"
        Me.Label22.Visible = False
        '
        'lblSalesMan
        '
        Me.lblSalesMan.AutoSize = True
        Me.lblSalesMan.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSalesMan.Location = New System.Drawing.Point(141, 52)
        Me.lblSalesMan.Name = "lblSalesMan"
        Me.lblSalesMan.Size = New System.Drawing.Size(70, 18)
        Me.lblSalesMan.TabIndex = 105
        Me.lblSalesMan.Text = "Sales Man"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(404, 7)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(63, 18)
        Me.Label7.TabIndex = 98
        Me.Label7.Text = "Due Date"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(24, 57)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(94, 18)
        Me.Label6.TabIndex = 97
        Me.Label6.Text = "Account Name"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(14, 52)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(41, 18)
        Me.Label3.TabIndex = 95
        Me.Label3.Text = "Mode"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(72, 5)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(52, 18)
        Me.Label2.TabIndex = 94
        Me.Label2.Text = "A/c No"
        '
        'dtpDated
        '
        Me.dtpDated.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dtpDated.Controls.Add(Me.txtPermitNo)
        Me.dtpDated.Controls.Add(Me.Label46)
        Me.dtpDated.Controls.Add(Me.txtLrDate)
        Me.dtpDated.Controls.Add(Me.Label13)
        Me.dtpDated.Controls.Add(Me.txtTransport)
        Me.dtpDated.Controls.Add(Me.Label12)
        Me.dtpDated.Controls.Add(Me.txtCases)
        Me.dtpDated.Controls.Add(Me.Label11)
        Me.dtpDated.Controls.Add(Me.txtLrNo)
        Me.dtpDated.Controls.Add(Me.Label10)
        Me.dtpDated.Controls.Add(Me.txtCurrBalance)
        Me.dtpDated.Controls.Add(Me.Label9)
        Me.dtpDated.Controls.Add(Me.dtpDueDate)
        Me.dtpDated.Controls.Add(Me.Label41)
        Me.dtpDated.Controls.Add(Me.Label4)
        Me.dtpDated.Controls.Add(Me.txtInvNo)
        Me.dtpDated.Controls.Add(Me.DtpDate)
        Me.dtpDated.Controls.Add(Me.cboMode)
        Me.dtpDated.Controls.Add(Me.cboAccountName)
        Me.dtpDated.Controls.Add(Me.txtAddress1)
        Me.dtpDated.Controls.Add(Me.lblSalesMan)
        Me.dtpDated.Controls.Add(Me.cboSalesMan)
        Me.dtpDated.Controls.Add(Me.Label3)
        Me.dtpDated.Controls.Add(Me.Label7)
        Me.dtpDated.Location = New System.Drawing.Point(14, 27)
        Me.dtpDated.Name = "dtpDated"
        Me.dtpDated.Size = New System.Drawing.Size(693, 78)
        Me.dtpDated.TabIndex = 112
        '
        'txtPermitNo
        '
        Me.txtPermitNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPermitNo.Location = New System.Drawing.Point(627, 5)
        Me.txtPermitNo.Name = "txtPermitNo"
        Me.txtPermitNo.Size = New System.Drawing.Size(61, 20)
        Me.txtPermitNo.TabIndex = 143
        Me.txtPermitNo.Visible = False
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(561, 7)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(67, 18)
        Me.Label46.TabIndex = 142
        Me.Label46.Text = "Permit No"
        Me.Label46.Visible = False
        '
        'txtLrDate
        '
        Me.txtLrDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLrDate.Location = New System.Drawing.Point(627, 52)
        Me.txtLrDate.Name = "txtLrDate"
        Me.txtLrDate.Size = New System.Drawing.Size(61, 20)
        Me.txtLrDate.TabIndex = 141
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(583, 27)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(42, 18)
        Me.Label13.TabIndex = 140
        Me.Label13.Text = "Cases"
        '
        'txtTransport
        '
        Me.txtTransport.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTransport.Location = New System.Drawing.Point(407, 53)
        Me.txtTransport.Name = "txtTransport"
        Me.txtTransport.Size = New System.Drawing.Size(174, 20)
        Me.txtTransport.TabIndex = 139
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(337, 52)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(68, 18)
        Me.Label12.TabIndex = 138
        Me.Label12.Text = "Transport"
        '
        'txtCases
        '
        Me.txtCases.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCases.Location = New System.Drawing.Point(627, 29)
        Me.txtCases.Name = "txtCases"
        Me.txtCases.Size = New System.Drawing.Size(61, 20)
        Me.txtCases.TabIndex = 137
        Me.txtCases.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(583, 53)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(36, 18)
        Me.Label11.TabIndex = 136
        Me.Label11.Text = "Date"
        '
        'txtLrNo
        '
        Me.txtLrNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLrNo.Location = New System.Drawing.Point(525, 29)
        Me.txtLrNo.Name = "txtLrNo"
        Me.txtLrNo.Size = New System.Drawing.Size(56, 20)
        Me.txtLrNo.TabIndex = 135
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(482, 31)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(42, 18)
        Me.Label10.TabIndex = 134
        Me.Label10.Text = "Lr No"
        '
        'txtCurrBalance
        '
        Me.txtCurrBalance.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txtCurrBalance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCurrBalance.Location = New System.Drawing.Point(339, 5)
        Me.txtCurrBalance.Name = "txtCurrBalance"
        Me.txtCurrBalance.ReadOnly = True
        Me.txtCurrBalance.Size = New System.Drawing.Size(61, 20)
        Me.txtCurrBalance.TabIndex = 133
        Me.txtCurrBalance.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(279, 5)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(61, 18)
        Me.Label9.TabIndex = 132
        Me.Label9.Text = "Curr. Bal"
        '
        'dtpDueDate
        '
        Me.dtpDueDate.CustomFormat = "dd-MMM-yy"
        Me.dtpDueDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpDueDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDueDate.Location = New System.Drawing.Point(469, 6)
        Me.dtpDueDate.Name = "dtpDueDate"
        Me.dtpDueDate.Size = New System.Drawing.Size(93, 20)
        Me.dtpDueDate.TabIndex = 131
        Me.dtpDueDate.Value = New Date(2010, 1, 5, 0, 0, 0, 0)
        Me.dtpDueDate.Visible = False
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(134, 5)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(44, 18)
        Me.Label41.TabIndex = 32
        Me.Label41.Text = "Dated"
        '
        'txtInvNo
        '
        Me.txtInvNo.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtInvNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInvNo.Location = New System.Drawing.Point(66, 5)
        Me.txtInvNo.Name = "txtInvNo"
        Me.txtInvNo.ReadOnly = True
        Me.txtInvNo.Size = New System.Drawing.Size(65, 20)
        Me.txtInvNo.TabIndex = 25
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Red
        Me.Label40.Location = New System.Drawing.Point(576, 82)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(19, 21)
        Me.Label40.TabIndex = 153
        Me.Label40.Text = "+"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label40.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Comic Sans MS", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(5, -2)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 30)
        Me.Label1.TabIndex = 93
        Me.Label1.Text = "Use"
        '
        'GroupBox2
        '
        Me.GroupBox2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox2.Location = New System.Drawing.Point(275, 258)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(158, 33)
        Me.GroupBox2.TabIndex = 165
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cmdExit)
        Me.GroupBox1.Controls.Add(Me.CmdPrint)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox1.Location = New System.Drawing.Point(13, 258)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(262, 34)
        Me.GroupBox1.TabIndex = 161
        Me.GroupBox1.TabStop = False
        '
        'CmdPrint
        '
        Me.CmdPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdPrint.Location = New System.Drawing.Point(163, 8)
        Me.CmdPrint.Name = "CmdPrint"
        Me.CmdPrint.Size = New System.Drawing.Size(52, 23)
        Me.CmdPrint.TabIndex = 564
        Me.CmdPrint.Text = "&Print"
        Me.CmdPrint.UseVisualStyleBackColor = True
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(374, 198)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(56, 18)
        Me.Label36.TabIndex = 57
        Me.Label36.Text = "Godown"
        Me.Label36.Visible = False
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(196, 199)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(42, 18)
        Me.Label34.TabIndex = 55
        Me.Label34.Text = "Exice"
        Me.Label34.Visible = False
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(239, 199)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(30, 18)
        Me.Label35.TabIndex = 56
        Me.Label35.Text = "Sur"
        Me.Label35.Visible = False
        '
        'txtCst
        '
        Me.txtCst.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtCst.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCst.Location = New System.Drawing.Point(157, 220)
        Me.txtCst.Name = "txtCst"
        Me.txtCst.ReadOnly = True
        Me.txtCst.Size = New System.Drawing.Size(37, 20)
        Me.txtCst.TabIndex = 75
        Me.txtCst.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtCst.Visible = False
        '
        'txtExice
        '
        Me.txtExice.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtExice.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExice.Location = New System.Drawing.Point(197, 220)
        Me.txtExice.Name = "txtExice"
        Me.txtExice.ReadOnly = True
        Me.txtExice.Size = New System.Drawing.Size(36, 20)
        Me.txtExice.TabIndex = 76
        Me.txtExice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtExice.Visible = False
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(162, 199)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(27, 18)
        Me.Label33.TabIndex = 54
        Me.Label33.Text = "Cst"
        Me.Label33.Visible = False
        '
        'txtSurcharge
        '
        Me.txtSurcharge.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtSurcharge.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSurcharge.Location = New System.Drawing.Point(237, 220)
        Me.txtSurcharge.Name = "txtSurcharge"
        Me.txtSurcharge.ReadOnly = True
        Me.txtSurcharge.Size = New System.Drawing.Size(36, 20)
        Me.txtSurcharge.TabIndex = 77
        Me.txtSurcharge.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSurcharge.Visible = False
        '
        'gridDetails
        '
        Me.gridDetails.BackColor = System.Drawing.SystemColors.Control
        Me.gridDetails.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.gridDetails.CaptionFont = New System.Drawing.Font("Arial", 9.75!)
        Me.gridDetails.CaptionVisible = False
        Me.gridDetails.DataMember = ""
        Me.gridDetails.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.gridDetails.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.gridDetails.Location = New System.Drawing.Point(5, 45)
        Me.gridDetails.Name = "gridDetails"
        Me.gridDetails.PreferredRowHeight = 30
        Me.gridDetails.ReadOnly = True
        Me.gridDetails.RowHeadersVisible = False
        Me.gridDetails.RowHeaderWidth = 15
        Me.gridDetails.Size = New System.Drawing.Size(684, 153)
        Me.gridDetails.TabIndex = 521
        '
        'cboGodown
        '
        Me.cboGodown.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboGodown.FormattingEnabled = True
        Me.cboGodown.Location = New System.Drawing.Point(370, 219)
        Me.cboGodown.Name = "cboGodown"
        Me.cboGodown.Size = New System.Drawing.Size(74, 21)
        Me.cboGodown.TabIndex = 79
        Me.cboGodown.Visible = False
        '
        'txtScheme2
        '
        Me.txtScheme2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtScheme2.Location = New System.Drawing.Point(764, 22)
        Me.txtScheme2.Name = "txtScheme2"
        Me.txtScheme2.Size = New System.Drawing.Size(23, 20)
        Me.txtScheme2.TabIndex = 73
        Me.txtScheme2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtScheme2.Visible = False
        '
        'cboProductName
        '
        Me.cboProductName.DropDownHeight = 170
        Me.cboProductName.DropDownWidth = 200
        Me.cboProductName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboProductName.FormattingEnabled = True
        Me.cboProductName.IntegralHeight = False
        Me.cboProductName.ItemHeight = 15
        Me.cboProductName.Location = New System.Drawing.Point(1, 22)
        Me.cboProductName.Name = "cboProductName"
        Me.cboProductName.Size = New System.Drawing.Size(166, 23)
        Me.cboProductName.TabIndex = 523
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(568, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(34, 18)
        Me.Label5.TabIndex = 525
        Me.Label5.Text = "Disc"
        '
        'txtDisc
        '
        Me.txtDisc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDisc.Location = New System.Drawing.Point(563, 22)
        Me.txtDisc.Name = "txtDisc"
        Me.txtDisc.Size = New System.Drawing.Size(45, 20)
        Me.txtDisc.TabIndex = 524
        Me.txtDisc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(616, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(52, 18)
        Me.Label8.TabIndex = 527
        Me.Label8.Text = "Amount"
        '
        'txtAmount
        '
        Me.txtAmount.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAmount.Location = New System.Drawing.Point(609, 22)
        Me.txtAmount.Name = "txtAmount"
        Me.txtAmount.ReadOnly = True
        Me.txtAmount.Size = New System.Drawing.Size(76, 20)
        Me.txtAmount.TabIndex = 526
        Me.txtAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(62, 200)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(28, 18)
        Me.Label14.TabIndex = 528
        Me.Label14.Text = "Vat"
        '
        'cboVat
        '
        Me.cboVat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboVat.FormattingEnabled = True
        Me.cboVat.Location = New System.Drawing.Point(51, 219)
        Me.cboVat.Name = "cboVat"
        Me.cboVat.Size = New System.Drawing.Size(53, 21)
        Me.cboVat.TabIndex = 529
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(274, 199)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(95, 18)
        Me.Label16.TabIndex = 530
        Me.Label16.Text = "Batch To Print"
        Me.Label16.Visible = False
        '
        'txtBatchToPrint
        '
        Me.txtBatchToPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBatchToPrint.Location = New System.Drawing.Point(277, 220)
        Me.txtBatchToPrint.Name = "txtBatchToPrint"
        Me.txtBatchToPrint.Size = New System.Drawing.Size(88, 20)
        Me.txtBatchToPrint.TabIndex = 531
        Me.txtBatchToPrint.Visible = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(10, 199)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(42, 18)
        Me.Label17.TabIndex = 532
        Me.Label17.Text = "Items"
        '
        'txtItems
        '
        Me.txtItems.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtItems.Location = New System.Drawing.Point(13, 219)
        Me.txtItems.Name = "txtItems"
        Me.txtItems.Size = New System.Drawing.Size(34, 20)
        Me.txtItems.TabIndex = 533
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(11, 243)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(58, 18)
        Me.Label18.TabIndex = 534
        Me.Label18.Text = "Remarks"
        '
        'txtRemarks
        '
        Me.txtRemarks.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRemarks.Location = New System.Drawing.Point(67, 243)
        Me.txtRemarks.Name = "txtRemarks"
        Me.txtRemarks.Size = New System.Drawing.Size(366, 20)
        Me.txtRemarks.TabIndex = 535
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(566, 198)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(40, 18)
        Me.Label19.TabIndex = 536
        Me.Label19.Text = "Total"
        '
        'txtTotal
        '
        Me.txtTotal.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotal.Location = New System.Drawing.Point(614, 199)
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.ReadOnly = True
        Me.txtTotal.Size = New System.Drawing.Size(69, 20)
        Me.txtTotal.TabIndex = 537
        Me.txtTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(101, 198)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(62, 18)
        Me.Label20.TabIndex = 538
        Me.Label20.Text = "Curr Qty"
        '
        'txtCurrQty
        '
        Me.txtCurrQty.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtCurrQty.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCurrQty.Location = New System.Drawing.Point(115, 219)
        Me.txtCurrQty.Name = "txtCurrQty"
        Me.txtCurrQty.ReadOnly = True
        Me.txtCurrQty.Size = New System.Drawing.Size(34, 20)
        Me.txtCurrQty.TabIndex = 539
        Me.txtCurrQty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(447, 371)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(48, 18)
        Me.Label21.TabIndex = 540
        Me.Label21.Text = "Cst On"
        Me.Label21.Visible = False
        '
        'txtCstOn
        '
        Me.txtCstOn.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtCstOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCstOn.Location = New System.Drawing.Point(551, 371)
        Me.txtCstOn.Name = "txtCstOn"
        Me.txtCstOn.ReadOnly = True
        Me.txtCstOn.Size = New System.Drawing.Size(64, 20)
        Me.txtCstOn.TabIndex = 541
        Me.txtCstOn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtCstOn.Visible = False
        '
        'txtCstAmount
        '
        Me.txtCstAmount.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtCstAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCstAmount.Location = New System.Drawing.Point(614, 371)
        Me.txtCstAmount.Name = "txtCstAmount"
        Me.txtCstAmount.ReadOnly = True
        Me.txtCstAmount.Size = New System.Drawing.Size(69, 20)
        Me.txtCstAmount.TabIndex = 543
        Me.txtCstAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtCstAmount.Visible = False
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(447, 390)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(63, 18)
        Me.Label23.TabIndex = 544
        Me.Label23.Text = "Exice On"
        Me.Label23.Visible = False
        '
        'txtExiceOn
        '
        Me.txtExiceOn.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtExiceOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExiceOn.Location = New System.Drawing.Point(551, 390)
        Me.txtExiceOn.Name = "txtExiceOn"
        Me.txtExiceOn.ReadOnly = True
        Me.txtExiceOn.Size = New System.Drawing.Size(64, 20)
        Me.txtExiceOn.TabIndex = 545
        Me.txtExiceOn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtExiceOn.Visible = False
        '
        'txtExiceAmount
        '
        Me.txtExiceAmount.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtExiceAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExiceAmount.Location = New System.Drawing.Point(614, 390)
        Me.txtExiceAmount.Name = "txtExiceAmount"
        Me.txtExiceAmount.ReadOnly = True
        Me.txtExiceAmount.Size = New System.Drawing.Size(69, 20)
        Me.txtExiceAmount.TabIndex = 546
        Me.txtExiceAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtExiceAmount.Visible = False
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(447, 409)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(51, 18)
        Me.Label37.TabIndex = 547
        Me.Label37.Text = "Sur On"
        Me.Label37.Visible = False
        '
        'txtSurOn
        '
        Me.txtSurOn.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtSurOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSurOn.Location = New System.Drawing.Point(551, 409)
        Me.txtSurOn.Name = "txtSurOn"
        Me.txtSurOn.ReadOnly = True
        Me.txtSurOn.Size = New System.Drawing.Size(64, 20)
        Me.txtSurOn.TabIndex = 548
        Me.txtSurOn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSurOn.Visible = False
        '
        'txtSurAmount
        '
        Me.txtSurAmount.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtSurAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSurAmount.Location = New System.Drawing.Point(614, 409)
        Me.txtSurAmount.Name = "txtSurAmount"
        Me.txtSurAmount.ReadOnly = True
        Me.txtSurAmount.Size = New System.Drawing.Size(69, 20)
        Me.txtSurAmount.TabIndex = 549
        Me.txtSurAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSurAmount.Visible = False
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(447, 226)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(49, 18)
        Me.Label38.TabIndex = 550
        Me.Label38.Text = "Vat On"
        '
        'txtVatOn
        '
        Me.txtVatOn.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtVatOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVatOn.Location = New System.Drawing.Point(550, 226)
        Me.txtVatOn.Name = "txtVatOn"
        Me.txtVatOn.ReadOnly = True
        Me.txtVatOn.Size = New System.Drawing.Size(64, 20)
        Me.txtVatOn.TabIndex = 551
        Me.txtVatOn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtVatAmount
        '
        Me.txtVatAmount.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtVatAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVatAmount.Location = New System.Drawing.Point(614, 226)
        Me.txtVatAmount.Name = "txtVatAmount"
        Me.txtVatAmount.ReadOnly = True
        Me.txtVatAmount.Size = New System.Drawing.Size(69, 20)
        Me.txtVatAmount.TabIndex = 552
        Me.txtVatAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(447, 254)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(79, 18)
        Me.Label39.TabIndex = 553
        Me.Label39.Text = "Spl Disc On"
        '
        'txtSplDiscOn
        '
        Me.txtSplDiscOn.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtSplDiscOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSplDiscOn.Location = New System.Drawing.Point(550, 252)
        Me.txtSplDiscOn.Name = "txtSplDiscOn"
        Me.txtSplDiscOn.ReadOnly = True
        Me.txtSplDiscOn.Size = New System.Drawing.Size(64, 20)
        Me.txtSplDiscOn.TabIndex = 554
        Me.txtSplDiscOn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSplDiscAmount
        '
        Me.txtSplDiscAmount.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtSplDiscAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSplDiscAmount.Location = New System.Drawing.Point(614, 252)
        Me.txtSplDiscAmount.Name = "txtSplDiscAmount"
        Me.txtSplDiscAmount.ReadOnly = True
        Me.txtSplDiscAmount.Size = New System.Drawing.Size(69, 20)
        Me.txtSplDiscAmount.TabIndex = 555
        Me.txtSplDiscAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(447, 282)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(49, 18)
        Me.Label42.TabIndex = 556
        Me.Label42.Text = "Disc %"
        '
        'txtDiscOn
        '
        Me.txtDiscOn.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtDiscOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDiscOn.Location = New System.Drawing.Point(550, 282)
        Me.txtDiscOn.Name = "txtDiscOn"
        Me.txtDiscOn.ReadOnly = True
        Me.txtDiscOn.Size = New System.Drawing.Size(64, 20)
        Me.txtDiscOn.TabIndex = 557
        Me.txtDiscOn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDiscAmount
        '
        Me.txtDiscAmount.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtDiscAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDiscAmount.Location = New System.Drawing.Point(614, 282)
        Me.txtDiscAmount.Name = "txtDiscAmount"
        Me.txtDiscAmount.ReadOnly = True
        Me.txtDiscAmount.Size = New System.Drawing.Size(69, 20)
        Me.txtDiscAmount.TabIndex = 558
        Me.txtDiscAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.gridBatch)
        Me.Panel2.Controls.Add(Me.cmdEdit)
        Me.Panel2.Controls.Add(Me.lblMsg)
        Me.Panel2.Controls.Add(Me.cmdOut)
        Me.Panel2.Controls.Add(Me.txtFlatRate)
        Me.Panel2.Controls.Add(Me.cmdOk)
        Me.Panel2.Controls.Add(Me.txtLessCN)
        Me.Panel2.Controls.Add(Me.txtScheme2)
        Me.Panel2.Controls.Add(Me.cboProductName)
        Me.Panel2.Controls.Add(Me.cmdTransfer)
        Me.Panel2.Controls.Add(Me.cmdSearch)
        Me.Panel2.Controls.Add(Me.cmdLast)
        Me.Panel2.Controls.Add(Me.cmdNext)
        Me.Panel2.Controls.Add(Me.cmdPrev)
        Me.Panel2.Controls.Add(Me.cmdFirst)
        Me.Panel2.Controls.Add(Me.txtAddFrightAmount)
        Me.Panel2.Controls.Add(Me.txtAddFright)
        Me.Panel2.Controls.Add(Me.Label45)
        Me.Panel2.Controls.Add(Me.txtLessCNAmount)
        Me.Panel2.Controls.Add(Me.Label44)
        Me.Panel2.Controls.Add(Me.txtPaybleAmount)
        Me.Panel2.Controls.Add(Me.cmdCancel)
        Me.Panel2.Controls.Add(Me.txtDiscPercent)
        Me.Panel2.Controls.Add(Me.cmdModify)
        Me.Panel2.Controls.Add(Me.Label43)
        Me.Panel2.Controls.Add(Me.cmdAdd)
        Me.Panel2.Controls.Add(Me.txtDiscAmount)
        Me.Panel2.Controls.Add(Me.txtDiscOn)
        Me.Panel2.Controls.Add(Me.Label42)
        Me.Panel2.Controls.Add(Me.txtSplDiscAmount)
        Me.Panel2.Controls.Add(Me.txtSplDiscOn)
        Me.Panel2.Controls.Add(Me.cmdDelete)
        Me.Panel2.Controls.Add(Me.Label39)
        Me.Panel2.Controls.Add(Me.txtVatAmount)
        Me.Panel2.Controls.Add(Me.cmdUpdate)
        Me.Panel2.Controls.Add(Me.txtVatOn)
        Me.Panel2.Controls.Add(Me.cmdNew)
        Me.Panel2.Controls.Add(Me.Label38)
        Me.Panel2.Controls.Add(Me.txtSurAmount)
        Me.Panel2.Controls.Add(Me.txtSurOn)
        Me.Panel2.Controls.Add(Me.Label37)
        Me.Panel2.Controls.Add(Me.txtExiceAmount)
        Me.Panel2.Controls.Add(Me.txtExiceOn)
        Me.Panel2.Controls.Add(Me.Label23)
        Me.Panel2.Controls.Add(Me.txtCstAmount)
        Me.Panel2.Controls.Add(Me.txtCstOn)
        Me.Panel2.Controls.Add(Me.Label21)
        Me.Panel2.Controls.Add(Me.txtCurrQty)
        Me.Panel2.Controls.Add(Me.Label20)
        Me.Panel2.Controls.Add(Me.txtTotal)
        Me.Panel2.Controls.Add(Me.Label19)
        Me.Panel2.Controls.Add(Me.txtRemarks)
        Me.Panel2.Controls.Add(Me.GroupBox2)
        Me.Panel2.Controls.Add(Me.Label18)
        Me.Panel2.Controls.Add(Me.txtItems)
        Me.Panel2.Controls.Add(Me.Label17)
        Me.Panel2.Controls.Add(Me.txtBatchToPrint)
        Me.Panel2.Controls.Add(Me.Label16)
        Me.Panel2.Controls.Add(Me.cboVat)
        Me.Panel2.Controls.Add(Me.Label14)
        Me.Panel2.Controls.Add(Me.txtAmount)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.GroupBox1)
        Me.Panel2.Controls.Add(Me.txtDisc)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.cboGodown)
        Me.Panel2.Controls.Add(Me.gridDetails)
        Me.Panel2.Controls.Add(Me.txtSurcharge)
        Me.Panel2.Controls.Add(Me.Label33)
        Me.Panel2.Controls.Add(Me.txtExice)
        Me.Panel2.Controls.Add(Me.txtCst)
        Me.Panel2.Controls.Add(Me.Label35)
        Me.Panel2.Controls.Add(Me.Label34)
        Me.Panel2.Controls.Add(Me.Label36)
        Me.Panel2.Controls.Add(Me.GroupBox3)
        Me.Panel2.Location = New System.Drawing.Point(14, 135)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(690, 359)
        Me.Panel2.TabIndex = 154
        '
        'gridBatch
        '
        Me.gridBatch.BackColor = System.Drawing.SystemColors.Control
        Me.gridBatch.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.gridBatch.CaptionFont = New System.Drawing.Font("Arial", 9.75!)
        Me.gridBatch.CaptionVisible = False
        Me.gridBatch.DataMember = ""
        Me.gridBatch.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.gridBatch.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.gridBatch.Location = New System.Drawing.Point(9, 46)
        Me.gridBatch.Name = "gridBatch"
        Me.gridBatch.PreferredRowHeight = 30
        Me.gridBatch.ReadOnly = True
        Me.gridBatch.RowHeadersVisible = False
        Me.gridBatch.RowHeaderWidth = 15
        Me.gridBatch.Size = New System.Drawing.Size(676, 97)
        Me.gridBatch.TabIndex = 526
        Me.gridBatch.Visible = False
        '
        'cmdEdit
        '
        Me.cmdEdit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdEdit.Location = New System.Drawing.Point(516, 198)
        Me.cmdEdit.Name = "cmdEdit"
        Me.cmdEdit.Size = New System.Drawing.Size(37, 21)
        Me.cmdEdit.TabIndex = 577
        Me.cmdEdit.Text = "&Edit"
        Me.cmdEdit.UseVisualStyleBackColor = True
        '
        'lblMsg
        '
        Me.lblMsg.AutoSize = True
        Me.lblMsg.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMsg.Location = New System.Drawing.Point(216, 335)
        Me.lblMsg.Name = "lblMsg"
        Me.lblMsg.Size = New System.Drawing.Size(48, 18)
        Me.lblMsg.TabIndex = 576
        Me.lblMsg.Text = "lblMsg"
        '
        'cmdOut
        '
        Me.cmdOut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOut.Location = New System.Drawing.Point(481, 198)
        Me.cmdOut.Name = "cmdOut"
        Me.cmdOut.Size = New System.Drawing.Size(36, 21)
        Me.cmdOut.TabIndex = 575
        Me.cmdOut.Text = "O&ut"
        Me.cmdOut.UseVisualStyleBackColor = True
        '
        'txtFlatRate
        '
        Me.txtFlatRate.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtFlatRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFlatRate.Location = New System.Drawing.Point(417, 265)
        Me.txtFlatRate.Name = "txtFlatRate"
        Me.txtFlatRate.Size = New System.Drawing.Size(30, 20)
        Me.txtFlatRate.TabIndex = 574
        Me.txtFlatRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtFlatRate.Visible = False
        '
        'cmdOk
        '
        Me.cmdOk.Enabled = False
        Me.cmdOk.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOk.Location = New System.Drawing.Point(447, 198)
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.Size = New System.Drawing.Size(35, 21)
        Me.cmdOk.TabIndex = 567
        Me.cmdOk.Text = "&Ok"
        Me.cmdOk.UseVisualStyleBackColor = True
        '
        'txtLessCN
        '
        Me.txtLessCN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLessCN.Location = New System.Drawing.Point(252, 296)
        Me.txtLessCN.Name = "txtLessCN"
        Me.txtLessCN.Size = New System.Drawing.Size(137, 20)
        Me.txtLessCN.TabIndex = 563
        '
        'cmdTransfer
        '
        Me.cmdTransfer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTransfer.Location = New System.Drawing.Point(130, 295)
        Me.cmdTransfer.Name = "cmdTransfer"
        Me.cmdTransfer.Size = New System.Drawing.Size(62, 23)
        Me.cmdTransfer.TabIndex = 572
        Me.cmdTransfer.Text = "&Transfer"
        Me.cmdTransfer.UseVisualStyleBackColor = True
        '
        'cmdSearch
        '
        Me.cmdSearch.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSearch.Location = New System.Drawing.Point(74, 295)
        Me.cmdSearch.Name = "cmdSearch"
        Me.cmdSearch.Size = New System.Drawing.Size(55, 23)
        Me.cmdSearch.TabIndex = 571
        Me.cmdSearch.Text = "&Search"
        Me.cmdSearch.UseVisualStyleBackColor = True
        '
        'cmdLast
        '
        Me.cmdLast.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdLast.Location = New System.Drawing.Point(78, 319)
        Me.cmdLast.Name = "cmdLast"
        Me.cmdLast.Size = New System.Drawing.Size(33, 23)
        Me.cmdLast.TabIndex = 570
        Me.cmdLast.Text = ">>"
        Me.cmdLast.UseVisualStyleBackColor = True
        '
        'cmdNext
        '
        Me.cmdNext.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdNext.Location = New System.Drawing.Point(55, 319)
        Me.cmdNext.Name = "cmdNext"
        Me.cmdNext.Size = New System.Drawing.Size(24, 23)
        Me.cmdNext.TabIndex = 569
        Me.cmdNext.Text = ">"
        Me.cmdNext.UseVisualStyleBackColor = True
        '
        'cmdPrev
        '
        Me.cmdPrev.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPrev.Location = New System.Drawing.Point(33, 319)
        Me.cmdPrev.Name = "cmdPrev"
        Me.cmdPrev.Size = New System.Drawing.Size(23, 23)
        Me.cmdPrev.TabIndex = 568
        Me.cmdPrev.Text = "<"
        Me.cmdPrev.UseVisualStyleBackColor = True
        '
        'cmdFirst
        '
        Me.cmdFirst.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdFirst.Location = New System.Drawing.Point(4, 319)
        Me.cmdFirst.Name = "cmdFirst"
        Me.cmdFirst.Size = New System.Drawing.Size(30, 23)
        Me.cmdFirst.TabIndex = 167
        Me.cmdFirst.Text = "<<"
        Me.cmdFirst.UseVisualStyleBackColor = True
        '
        'txtAddFrightAmount
        '
        Me.txtAddFrightAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAddFrightAmount.Location = New System.Drawing.Point(388, 315)
        Me.txtAddFrightAmount.Name = "txtAddFrightAmount"
        Me.txtAddFrightAmount.Size = New System.Drawing.Size(57, 20)
        Me.txtAddFrightAmount.TabIndex = 567
        Me.txtAddFrightAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAddFright
        '
        Me.txtAddFright.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAddFright.Location = New System.Drawing.Point(264, 315)
        Me.txtAddFright.Name = "txtAddFright"
        Me.txtAddFright.Size = New System.Drawing.Size(125, 20)
        Me.txtAddFright.TabIndex = 566
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(194, 315)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(74, 18)
        Me.Label45.TabIndex = 565
        Me.Label45.Text = "Add Fright"
        '
        'txtLessCNAmount
        '
        Me.txtLessCNAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLessCNAmount.Location = New System.Drawing.Point(388, 296)
        Me.txtLessCNAmount.Name = "txtLessCNAmount"
        Me.txtLessCNAmount.Size = New System.Drawing.Size(57, 20)
        Me.txtLessCNAmount.TabIndex = 564
        Me.txtLessCNAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(194, 296)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(56, 18)
        Me.Label44.TabIndex = 562
        Me.Label44.Text = "Less CN"
        '
        'txtPaybleAmount
        '
        Me.txtPaybleAmount.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtPaybleAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPaybleAmount.ForeColor = System.Drawing.Color.Red
        Me.txtPaybleAmount.Location = New System.Drawing.Point(551, 316)
        Me.txtPaybleAmount.Name = "txtPaybleAmount"
        Me.txtPaybleAmount.ReadOnly = True
        Me.txtPaybleAmount.Size = New System.Drawing.Size(132, 23)
        Me.txtPaybleAmount.TabIndex = 561
        Me.txtPaybleAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDiscPercent
        '
        Me.txtDiscPercent.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txtDiscPercent.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDiscPercent.Location = New System.Drawing.Point(504, 282)
        Me.txtDiscPercent.Name = "txtDiscPercent"
        Me.txtDiscPercent.ReadOnly = True
        Me.txtDiscPercent.Size = New System.Drawing.Size(46, 20)
        Me.txtDiscPercent.TabIndex = 560
        Me.txtDiscPercent.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(447, 318)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(102, 19)
        Me.Label43.TabIndex = 559
        Me.Label43.Text = "Payble Amount"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.cmdPendingPrint)
        Me.GroupBox3.Controls.Add(Me.txtSearch)
        Me.GroupBox3.Location = New System.Drawing.Point(2, 286)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(193, 59)
        Me.GroupBox3.TabIndex = 155
        Me.GroupBox3.TabStop = False
        '
        'cmdPendingPrint
        '
        Me.cmdPendingPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPendingPrint.Location = New System.Drawing.Point(108, 33)
        Me.cmdPendingPrint.Name = "cmdPendingPrint"
        Me.cmdPendingPrint.Size = New System.Drawing.Size(84, 23)
        Me.cmdPendingPrint.TabIndex = 573
        Me.cmdPendingPrint.Text = "Pe&nd Print"
        Me.cmdPendingPrint.UseVisualStyleBackColor = True
        '
        'txtSearch
        '
        Me.txtSearch.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSearch.Location = New System.Drawing.Point(9, 10)
        Me.txtSearch.Name = "txtSearch"
        Me.txtSearch.Size = New System.Drawing.Size(53, 20)
        Me.txtSearch.TabIndex = 534
        '
        'cmdLastInv
        '
        Me.cmdLastInv.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdLastInv.Location = New System.Drawing.Point(19, 108)
        Me.cmdLastInv.Name = "cmdLastInv"
        Me.cmdLastInv.Size = New System.Drawing.Size(61, 23)
        Me.cmdLastInv.TabIndex = 162
        Me.cmdLastInv.Text = "Last &Inv"
        Me.cmdLastInv.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.cmdPendPackAc)
        Me.GroupBox4.Controls.Add(Me.cmdPendPackSlipAllAccount)
        Me.GroupBox4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox4.Location = New System.Drawing.Point(16, 100)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(591, 33)
        Me.GroupBox4.TabIndex = 165
        Me.GroupBox4.TabStop = False
        '
        'cmdPendPackAc
        '
        Me.cmdPendPackAc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPendPackAc.Location = New System.Drawing.Point(363, 8)
        Me.cmdPendPackAc.Name = "cmdPendPackAc"
        Me.cmdPendPackAc.Size = New System.Drawing.Size(103, 23)
        Me.cmdPendPackAc.TabIndex = 169
        Me.cmdPendPackAc.Text = "Pend. Print A/c"
        Me.cmdPendPackAc.UseVisualStyleBackColor = True
        '
        'cmdPendPackSlipAllAccount
        '
        Me.cmdPendPackSlipAllAccount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPendPackSlipAllAccount.Location = New System.Drawing.Point(464, 8)
        Me.cmdPendPackSlipAllAccount.Name = "cmdPendPackSlipAllAccount"
        Me.cmdPendPackSlipAllAccount.Size = New System.Drawing.Size(125, 23)
        Me.cmdPendPackSlipAllAccount.TabIndex = 168
        Me.cmdPendPackSlipAllAccount.Text = "Pend. Pac&k All A/c"
        Me.cmdPendPackSlipAllAccount.UseVisualStyleBackColor = True
        '
        'cmdOutstanding
        '
        Me.cmdOutstanding.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOutstanding.Location = New System.Drawing.Point(78, 108)
        Me.cmdOutstanding.Name = "cmdOutstanding"
        Me.cmdOutstanding.Size = New System.Drawing.Size(83, 23)
        Me.cmdOutstanding.TabIndex = 163
        Me.cmdOutstanding.Text = "Ou&tstanding"
        Me.cmdOutstanding.UseVisualStyleBackColor = True
        '
        'cmdRegister
        '
        Me.cmdRegister.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRegister.Location = New System.Drawing.Point(159, 108)
        Me.cmdRegister.Name = "cmdRegister"
        Me.cmdRegister.Size = New System.Drawing.Size(63, 23)
        Me.cmdRegister.TabIndex = 164
        Me.cmdRegister.Text = "&Register"
        Me.cmdRegister.UseVisualStyleBackColor = True
        '
        'cmdTodayRegister
        '
        Me.cmdTodayRegister.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTodayRegister.Location = New System.Drawing.Point(220, 108)
        Me.cmdTodayRegister.Name = "cmdTodayRegister"
        Me.cmdTodayRegister.Size = New System.Drawing.Size(81, 23)
        Me.cmdTodayRegister.TabIndex = 166
        Me.cmdTodayRegister.Text = "Toda&y Reg."
        Me.cmdTodayRegister.UseVisualStyleBackColor = True
        '
        'cmdPendingPackSlip
        '
        Me.cmdPendingPackSlip.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPendingPackSlip.Location = New System.Drawing.Point(299, 108)
        Me.cmdPendingPackSlip.Name = "cmdPendingPackSlip"
        Me.cmdPendingPackSlip.Size = New System.Drawing.Size(82, 23)
        Me.cmdPendingPackSlip.TabIndex = 167
        Me.cmdPendingPackSlip.Text = "P&end. Pack"
        Me.cmdPendingPackSlip.UseVisualStyleBackColor = True
        '
        'cboUpdate
        '
        Me.cboUpdate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboUpdate.FormattingEnabled = True
        Me.cboUpdate.Location = New System.Drawing.Point(610, 110)
        Me.cboUpdate.Name = "cboUpdate"
        Me.cboUpdate.Size = New System.Drawing.Size(93, 21)
        Me.cboUpdate.TabIndex = 170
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
        Me.gridRegister.Location = New System.Drawing.Point(17, 181)
        Me.gridRegister.Name = "gridRegister"
        Me.gridRegister.PreferredRowHeight = 30
        Me.gridRegister.ReadOnly = True
        Me.gridRegister.RowHeadersVisible = False
        Me.gridRegister.RowHeaderWidth = 15
        Me.gridRegister.Size = New System.Drawing.Size(689, 135)
        Me.gridRegister.TabIndex = 522
        Me.gridRegister.Visible = False
        '
        'cmdVisible
        '
        Me.cmdVisible.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdVisible.Location = New System.Drawing.Point(779, 137)
        Me.cmdVisible.Name = "cmdVisible"
        Me.cmdVisible.Size = New System.Drawing.Size(48, 21)
        Me.cmdVisible.TabIndex = 574
        Me.cmdVisible.Text = "&Visible"
        Me.cmdVisible.UseVisualStyleBackColor = True
        Me.cmdVisible.Visible = False
        '
        'LnkBalance
        '
        Me.LnkBalance.AutoSize = True
        Me.LnkBalance.BackColor = System.Drawing.Color.PowderBlue
        Me.LnkBalance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LnkBalance.LinkColor = System.Drawing.Color.Red
        Me.LnkBalance.Location = New System.Drawing.Point(451, 317)
        Me.LnkBalance.Name = "LnkBalance"
        Me.LnkBalance.Size = New System.Drawing.Size(53, 13)
        Me.LnkBalance.TabIndex = 575
        Me.LnkBalance.TabStop = True
        Me.LnkBalance.Text = "Balance"
        Me.LnkBalance.Visible = False
        '
        'LnkPaidAmount
        '
        Me.LnkPaidAmount.AutoSize = True
        Me.LnkPaidAmount.BackColor = System.Drawing.Color.PowderBlue
        Me.LnkPaidAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LnkPaidAmount.LinkColor = System.Drawing.Color.Red
        Me.LnkPaidAmount.Location = New System.Drawing.Point(376, 317)
        Me.LnkPaidAmount.Name = "LnkPaidAmount"
        Me.LnkPaidAmount.Size = New System.Drawing.Size(32, 13)
        Me.LnkPaidAmount.TabIndex = 577
        Me.LnkPaidAmount.TabStop = True
        Me.LnkPaidAmount.Text = "Paid"
        Me.LnkPaidAmount.Visible = False
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.PowderBlue
        Me.GroupBox6.Controls.Add(Me.cmdClose)
        Me.GroupBox6.Controls.Add(Me.cmdPrintRegister)
        Me.GroupBox6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox6.Location = New System.Drawing.Point(37, 307)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(128, 25)
        Me.GroupBox6.TabIndex = 579
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Visible = False
        '
        'cmdClose
        '
        Me.cmdClose.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdClose.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClose.Location = New System.Drawing.Point(9, 7)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(55, 19)
        Me.cmdClose.TabIndex = 523
        Me.cmdClose.Text = "&Close"
        Me.cmdClose.UseVisualStyleBackColor = False
        '
        'cmdPrintRegister
        '
        Me.cmdPrintRegister.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdPrintRegister.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdPrintRegister.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPrintRegister.Location = New System.Drawing.Point(70, 7)
        Me.cmdPrintRegister.Name = "cmdPrintRegister"
        Me.cmdPrintRegister.Size = New System.Drawing.Size(55, 19)
        Me.cmdPrintRegister.TabIndex = 524
        Me.cmdPrintRegister.Text = "Prin&t"
        Me.cmdPrintRegister.UseVisualStyleBackColor = False
        '
        'LnkPaybleAmount
        '
        Me.LnkPaybleAmount.AutoSize = True
        Me.LnkPaybleAmount.BackColor = System.Drawing.Color.PowderBlue
        Me.LnkPaybleAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LnkPaybleAmount.LinkColor = System.Drawing.Color.Red
        Me.LnkPaybleAmount.Location = New System.Drawing.Point(224, 317)
        Me.LnkPaybleAmount.Name = "LnkPaybleAmount"
        Me.LnkPaybleAmount.Size = New System.Drawing.Size(45, 13)
        Me.LnkPaybleAmount.TabIndex = 580
        Me.LnkPaybleAmount.TabStop = True
        Me.LnkPaybleAmount.Text = "Payble"
        Me.LnkPaybleAmount.Visible = False
        '
        'cboDetailsFrom
        '
        Me.cboDetailsFrom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboDetailsFrom.FormattingEnabled = True
        Me.cboDetailsFrom.Items.AddRange(New Object() {"Invoice", "Sales", "Challan", "Net Sales", "Pack Slip"})
        Me.cboDetailsFrom.Location = New System.Drawing.Point(353, 4)
        Me.cboDetailsFrom.Name = "cboDetailsFrom"
        Me.cboDetailsFrom.Size = New System.Drawing.Size(96, 21)
        Me.cboDetailsFrom.TabIndex = 585
        '
        'GroupTransfer
        '
        Me.GroupTransfer.Controls.Add(Me.cboAccountName2)
        Me.GroupTransfer.Controls.Add(Me.cboTransferMode2)
        Me.GroupTransfer.Controls.Add(Me.cboTransferMode)
        Me.GroupTransfer.Controls.Add(Me.lblTransferMsg)
        Me.GroupTransfer.Controls.Add(Me.Label48)
        Me.GroupTransfer.Controls.Add(Me.Label47)
        Me.GroupTransfer.Controls.Add(Me.dtpTransferDate)
        Me.GroupTransfer.Controls.Add(Me.cmdExitTransfer)
        Me.GroupTransfer.Controls.Add(Me.cmdSure)
        Me.GroupTransfer.Controls.Add(Me.rdoNetSales)
        Me.GroupTransfer.Controls.Add(Me.rdoChallan)
        Me.GroupTransfer.Controls.Add(Me.rdoSales)
        Me.GroupTransfer.Controls.Add(Me.rdoInvoice)
        Me.GroupTransfer.Location = New System.Drawing.Point(22, 354)
        Me.GroupTransfer.Name = "GroupTransfer"
        Me.GroupTransfer.Size = New System.Drawing.Size(285, 132)
        Me.GroupTransfer.TabIndex = 586
        Me.GroupTransfer.TabStop = False
        Me.GroupTransfer.Text = "Transfer To"
        Me.GroupTransfer.Visible = False
        '
        'cboAccountName2
        '
        Me.cboAccountName2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboAccountName2.FormattingEnabled = True
        Me.cboAccountName2.Location = New System.Drawing.Point(7, 29)
        Me.cboAccountName2.Name = "cboAccountName2"
        Me.cboAccountName2.Size = New System.Drawing.Size(261, 21)
        Me.cboAccountName2.TabIndex = 567
        '
        'cboTransferMode2
        '
        Me.cboTransferMode2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboTransferMode2.FormattingEnabled = True
        Me.cboTransferMode2.Items.AddRange(New Object() {"CASH", "CREDIT"})
        Me.cboTransferMode2.Location = New System.Drawing.Point(206, 66)
        Me.cboTransferMode2.Name = "cboTransferMode2"
        Me.cboTransferMode2.Size = New System.Drawing.Size(71, 21)
        Me.cboTransferMode2.TabIndex = 578
        '
        'cboTransferMode
        '
        Me.cboTransferMode.AutoSize = True
        Me.cboTransferMode.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboTransferMode.Location = New System.Drawing.Point(218, 49)
        Me.cboTransferMode.Name = "cboTransferMode"
        Me.cboTransferMode.Size = New System.Drawing.Size(41, 18)
        Me.cboTransferMode.TabIndex = 579
        Me.cboTransferMode.Text = "Mode"
        '
        'lblTransferMsg
        '
        Me.lblTransferMsg.AutoSize = True
        Me.lblTransferMsg.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransferMsg.Location = New System.Drawing.Point(103, 109)
        Me.lblTransferMsg.Name = "lblTransferMsg"
        Me.lblTransferMsg.Size = New System.Drawing.Size(87, 18)
        Me.lblTransferMsg.TabIndex = 577
        Me.lblTransferMsg.Text = "TransferMsg"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(102, 49)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(95, 18)
        Me.Label48.TabIndex = 570
        Me.Label48.Text = "Transfer Date"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(4, 13)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(275, 18)
        Me.Label47.TabIndex = 569
        Me.Label47.Text = "Select Accoun Name for Transfer Pack Slip"
        '
        'dtpTransferDate
        '
        Me.dtpTransferDate.CustomFormat = "dd/MM/yyyy"
        Me.dtpTransferDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpTransferDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpTransferDate.Location = New System.Drawing.Point(99, 67)
        Me.dtpTransferDate.Name = "dtpTransferDate"
        Me.dtpTransferDate.Size = New System.Drawing.Size(103, 20)
        Me.dtpTransferDate.TabIndex = 568
        Me.dtpTransferDate.Value = New Date(2010, 1, 5, 0, 0, 0, 0)
        '
        'cmdExitTransfer
        '
        Me.cmdExitTransfer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExitTransfer.Location = New System.Drawing.Point(173, 87)
        Me.cmdExitTransfer.Name = "cmdExitTransfer"
        Me.cmdExitTransfer.Size = New System.Drawing.Size(53, 23)
        Me.cmdExitTransfer.TabIndex = 566
        Me.cmdExitTransfer.Text = "E&xit"
        Me.cmdExitTransfer.UseVisualStyleBackColor = True
        '
        'cmdSure
        '
        Me.cmdSure.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSure.Location = New System.Drawing.Point(120, 87)
        Me.cmdSure.Name = "cmdSure"
        Me.cmdSure.Size = New System.Drawing.Size(53, 23)
        Me.cmdSure.TabIndex = 565
        Me.cmdSure.Text = "&Sure"
        Me.cmdSure.UseVisualStyleBackColor = True
        '
        'rdoNetSales
        '
        Me.rdoNetSales.AutoSize = True
        Me.rdoNetSales.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdoNetSales.Location = New System.Drawing.Point(15, 109)
        Me.rdoNetSales.Name = "rdoNetSales"
        Me.rdoNetSales.Size = New System.Drawing.Size(80, 17)
        Me.rdoNetSales.TabIndex = 5
        Me.rdoNetSales.TabStop = True
        Me.rdoNetSales.Text = "Net Sales"
        Me.rdoNetSales.UseVisualStyleBackColor = True
        '
        'rdoChallan
        '
        Me.rdoChallan.AutoSize = True
        Me.rdoChallan.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdoChallan.Location = New System.Drawing.Point(15, 89)
        Me.rdoChallan.Name = "rdoChallan"
        Me.rdoChallan.Size = New System.Drawing.Size(67, 17)
        Me.rdoChallan.TabIndex = 4
        Me.rdoChallan.TabStop = True
        Me.rdoChallan.Text = "Challan"
        Me.rdoChallan.UseVisualStyleBackColor = True
        '
        'rdoSales
        '
        Me.rdoSales.AutoSize = True
        Me.rdoSales.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdoSales.Location = New System.Drawing.Point(15, 70)
        Me.rdoSales.Name = "rdoSales"
        Me.rdoSales.Size = New System.Drawing.Size(56, 17)
        Me.rdoSales.TabIndex = 3
        Me.rdoSales.TabStop = True
        Me.rdoSales.Text = "Sales"
        Me.rdoSales.UseVisualStyleBackColor = True
        '
        'rdoInvoice
        '
        Me.rdoInvoice.AutoSize = True
        Me.rdoInvoice.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdoInvoice.Location = New System.Drawing.Point(15, 50)
        Me.rdoInvoice.Name = "rdoInvoice"
        Me.rdoInvoice.Size = New System.Drawing.Size(67, 17)
        Me.rdoInvoice.TabIndex = 2
        Me.rdoInvoice.TabStop = True
        Me.rdoInvoice.Text = "Invoice"
        Me.rdoInvoice.UseVisualStyleBackColor = True
        '
        'gridPendingPrint
        '
        Me.gridPendingPrint.BackColor = System.Drawing.SystemColors.Control
        Me.gridPendingPrint.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.gridPendingPrint.CaptionFont = New System.Drawing.Font("Arial", 9.75!)
        Me.gridPendingPrint.CaptionVisible = False
        Me.gridPendingPrint.DataMember = ""
        Me.gridPendingPrint.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.gridPendingPrint.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.gridPendingPrint.Location = New System.Drawing.Point(19, 334)
        Me.gridPendingPrint.Name = "gridPendingPrint"
        Me.gridPendingPrint.PreferredRowHeight = 30
        Me.gridPendingPrint.ReadOnly = True
        Me.gridPendingPrint.RowHeadersVisible = False
        Me.gridPendingPrint.RowHeaderWidth = 15
        Me.gridPendingPrint.Size = New System.Drawing.Size(558, 160)
        Me.gridPendingPrint.TabIndex = 587
        Me.gridPendingPrint.Visible = False
        '
        'cmdExitPrint
        '
        Me.cmdExitPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExitPrint.Location = New System.Drawing.Point(362, 474)
        Me.cmdExitPrint.Name = "cmdExitPrint"
        Me.cmdExitPrint.Size = New System.Drawing.Size(81, 23)
        Me.cmdExitPrint.TabIndex = 588
        Me.cmdExitPrint.Text = "E&xit"
        Me.cmdExitPrint.Visible = False
        Me.cmdExitPrint.UseVisualStyleBackColor = True
        '
        'GroupLastSale
        '
        Me.GroupLastSale.Controls.Add(Me.txtLSScheme2)
        Me.GroupLastSale.Controls.Add(Me.txtLSRpl)
        Me.GroupLastSale.Controls.Add(Me.txtLSFree)
        Me.GroupLastSale.Controls.Add(Me.Label49)
        Me.GroupLastSale.Controls.Add(Me.Label50)
        Me.GroupLastSale.Controls.Add(Me.Label51)
        Me.GroupLastSale.Controls.Add(Me.txtLSQty)
        Me.GroupLastSale.Controls.Add(Me.Label52)
        Me.GroupLastSale.Controls.Add(Me.Label53)
        Me.GroupLastSale.Controls.Add(Me.Label54)
        Me.GroupLastSale.Controls.Add(Me.Label55)
        Me.GroupLastSale.Controls.Add(Me.txtLSScheme1)
        Me.GroupLastSale.Controls.Add(Me.Label56)
        Me.GroupLastSale.Controls.Add(Me.txtLSMrp)
        Me.GroupLastSale.Controls.Add(Me.txtLSRate)
        Me.GroupLastSale.Controls.Add(Me.txtLSInvNo)
        Me.GroupLastSale.Controls.Add(Me.DtpLSDate)
        Me.GroupLastSale.Controls.Add(Me.Label57)
        Me.GroupLastSale.Location = New System.Drawing.Point(152, 185)
        Me.GroupLastSale.Name = "GroupLastSale"
        Me.GroupLastSale.Size = New System.Drawing.Size(435, 71)
        Me.GroupLastSale.TabIndex = 589
        Me.GroupLastSale.TabStop = False
        Me.GroupLastSale.Text = "Last Sale"
        Me.GroupLastSale.Visible = False
        '
        'txtLSScheme2
        '
        Me.txtLSScheme2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLSScheme2.Location = New System.Drawing.Point(405, 34)
        Me.txtLSScheme2.Name = "txtLSScheme2"
        Me.txtLSScheme2.Size = New System.Drawing.Size(22, 20)
        Me.txtLSScheme2.TabIndex = 171
        Me.txtLSScheme2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtLSRpl
        '
        Me.txtLSRpl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLSRpl.Location = New System.Drawing.Point(332, 34)
        Me.txtLSRpl.Name = "txtLSRpl"
        Me.txtLSRpl.Size = New System.Drawing.Size(30, 20)
        Me.txtLSRpl.TabIndex = 169
        Me.txtLSRpl.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtLSFree
        '
        Me.txtLSFree.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLSFree.Location = New System.Drawing.Point(300, 34)
        Me.txtLSFree.Name = "txtLSFree"
        Me.txtLSFree.Size = New System.Drawing.Size(31, 20)
        Me.txtLSFree.TabIndex = 168
        Me.txtLSFree.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(332, 12)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(27, 18)
        Me.Label49.TabIndex = 167
        Me.Label49.Text = "Rpl"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(299, 12)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(36, 18)
        Me.Label50.TabIndex = 166
        Me.Label50.Text = "Free"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(263, 12)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(31, 18)
        Me.Label51.TabIndex = 165
        Me.Label51.Text = "Qty"
        '
        'txtLSQty
        '
        Me.txtLSQty.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLSQty.Location = New System.Drawing.Point(261, 34)
        Me.txtLSQty.Name = "txtLSQty"
        Me.txtLSQty.Size = New System.Drawing.Size(38, 20)
        Me.txtLSQty.TabIndex = 170
        Me.txtLSQty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(371, 12)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(54, 18)
        Me.Label52.TabIndex = 160
        Me.Label52.Text = "Scheme"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(88, 12)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(44, 18)
        Me.Label53.TabIndex = 156
        Me.Label53.Text = "Dated"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(216, 13)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(35, 18)
        Me.Label54.TabIndex = 159
        Me.Label54.Text = "Rate"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(173, 13)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(32, 18)
        Me.Label55.TabIndex = 158
        Me.Label55.Text = "Mrp"
        '
        'txtLSScheme1
        '
        Me.txtLSScheme1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLSScheme1.Location = New System.Drawing.Point(363, 34)
        Me.txtLSScheme1.Name = "txtLSScheme1"
        Me.txtLSScheme1.Size = New System.Drawing.Size(27, 20)
        Me.txtLSScheme1.TabIndex = 163
        Me.txtLSScheme1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(11, 14)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(49, 18)
        Me.Label56.TabIndex = 154
        Me.Label56.Text = "Inv No"
        '
        'txtLSMrp
        '
        Me.txtLSMrp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLSMrp.Location = New System.Drawing.Point(164, 34)
        Me.txtLSMrp.Name = "txtLSMrp"
        Me.txtLSMrp.Size = New System.Drawing.Size(47, 20)
        Me.txtLSMrp.TabIndex = 161
        Me.txtLSMrp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtLSRate
        '
        Me.txtLSRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLSRate.Location = New System.Drawing.Point(212, 34)
        Me.txtLSRate.Name = "txtLSRate"
        Me.txtLSRate.Size = New System.Drawing.Size(48, 20)
        Me.txtLSRate.TabIndex = 162
        Me.txtLSRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtLSInvNo
        '
        Me.txtLSInvNo.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtLSInvNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLSInvNo.Location = New System.Drawing.Point(7, 34)
        Me.txtLSInvNo.Name = "txtLSInvNo"
        Me.txtLSInvNo.ReadOnly = True
        Me.txtLSInvNo.Size = New System.Drawing.Size(60, 20)
        Me.txtLSInvNo.TabIndex = 155
        '
        'DtpLSDate
        '
        Me.DtpLSDate.CustomFormat = "dd/MM/yyyy"
        Me.DtpLSDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DtpLSDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DtpLSDate.Location = New System.Drawing.Point(68, 34)
        Me.DtpLSDate.Name = "DtpLSDate"
        Me.DtpLSDate.Size = New System.Drawing.Size(93, 20)
        Me.DtpLSDate.TabIndex = 157
        Me.DtpLSDate.Value = New Date(2010, 1, 5, 0, 0, 0, 0)
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.Red
        Me.Label57.Location = New System.Drawing.Point(389, 33)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(19, 21)
        Me.Label57.TabIndex = 164
        Me.Label57.Text = "+"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'gridLastRate
        '
        Me.gridLastRate.BackColor = System.Drawing.SystemColors.Control
        Me.gridLastRate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.gridLastRate.CaptionFont = New System.Drawing.Font("Arial", 9.75!)
        Me.gridLastRate.CaptionVisible = False
        Me.gridLastRate.DataMember = ""
        Me.gridLastRate.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.gridLastRate.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.gridLastRate.Location = New System.Drawing.Point(19, 337)
        Me.gridLastRate.Name = "gridLastRate"
        Me.gridLastRate.PreferredRowHeight = 30
        Me.gridLastRate.ReadOnly = True
        Me.gridLastRate.RowHeadersVisible = False
        Me.gridLastRate.RowHeaderWidth = 15
        Me.gridLastRate.Size = New System.Drawing.Size(556, 158)
        Me.gridLastRate.TabIndex = 590
        Me.gridLastRate.Visible = False
        '
        'dtp1
        '
        Me.dtp1.CustomFormat = "dd/MM/yyyy"
        Me.dtp1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtp1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtp1.Location = New System.Drawing.Point(613, 5)
        Me.dtp1.Name = "dtp1"
        Me.dtp1.Size = New System.Drawing.Size(93, 20)
        Me.dtp1.TabIndex = 591
        Me.dtp1.Value = New Date(2010, 1, 5, 0, 0, 0, 0)
        Me.dtp1.Visible = False
        '
        'gridOutstanding
        '
        Me.gridOutstanding.BackColor = System.Drawing.SystemColors.Control
        Me.gridOutstanding.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.gridOutstanding.CaptionFont = New System.Drawing.Font("Arial", 9.75!)
        Me.gridOutstanding.CaptionVisible = False
        Me.gridOutstanding.DataMember = ""
        Me.gridOutstanding.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.gridOutstanding.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.gridOutstanding.Location = New System.Drawing.Point(17, 180)
        Me.gridOutstanding.Name = "gridOutstanding"
        Me.gridOutstanding.PreferredRowHeight = 30
        Me.gridOutstanding.ReadOnly = True
        Me.gridOutstanding.RowHeadersVisible = False
        Me.gridOutstanding.RowHeaderWidth = 15
        Me.gridOutstanding.Size = New System.Drawing.Size(689, 135)
        Me.gridOutstanding.TabIndex = 592
        Me.gridOutstanding.Visible = False
        '
        'gridTodayRegister
        '
        Me.gridTodayRegister.BackColor = System.Drawing.SystemColors.Control
        Me.gridTodayRegister.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.gridTodayRegister.CaptionFont = New System.Drawing.Font("Arial", 9.75!)
        Me.gridTodayRegister.CaptionVisible = False
        Me.gridTodayRegister.DataMember = ""
        Me.gridTodayRegister.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.gridTodayRegister.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.gridTodayRegister.Location = New System.Drawing.Point(17, 181)
        Me.gridTodayRegister.Name = "gridTodayRegister"
        Me.gridTodayRegister.PreferredRowHeight = 30
        Me.gridTodayRegister.ReadOnly = True
        Me.gridTodayRegister.RowHeadersVisible = False
        Me.gridTodayRegister.RowHeaderWidth = 15
        Me.gridTodayRegister.Size = New System.Drawing.Size(689, 135)
        Me.gridTodayRegister.TabIndex = 593
        Me.gridTodayRegister.Visible = False
        '
        'gridPendPack
        '
        Me.gridPendPack.BackColor = System.Drawing.SystemColors.Control
        Me.gridPendPack.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.gridPendPack.CaptionFont = New System.Drawing.Font("Arial", 9.75!)
        Me.gridPendPack.CaptionVisible = False
        Me.gridPendPack.DataMember = ""
        Me.gridPendPack.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.gridPendPack.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.gridPendPack.Location = New System.Drawing.Point(17, 181)
        Me.gridPendPack.Name = "gridPendPack"
        Me.gridPendPack.PreferredRowHeight = 30
        Me.gridPendPack.ReadOnly = True
        Me.gridPendPack.RowHeadersVisible = False
        Me.gridPendPack.RowHeaderWidth = 15
        Me.gridPendPack.Size = New System.Drawing.Size(689, 135)
        Me.gridPendPack.TabIndex = 594
        Me.gridPendPack.Visible = False
        '
        'gridPendPrintPack
        '
        Me.gridPendPrintPack.BackColor = System.Drawing.SystemColors.Control
        Me.gridPendPrintPack.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.gridPendPrintPack.CaptionFont = New System.Drawing.Font("Arial", 9.75!)
        Me.gridPendPrintPack.CaptionVisible = False
        Me.gridPendPrintPack.DataMember = ""
        Me.gridPendPrintPack.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.gridPendPrintPack.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.gridPendPrintPack.Location = New System.Drawing.Point(16, 180)
        Me.gridPendPrintPack.Name = "gridPendPrintPack"
        Me.gridPendPrintPack.PreferredRowHeight = 30
        Me.gridPendPrintPack.ReadOnly = True
        Me.gridPendPrintPack.RowHeadersVisible = False
        Me.gridPendPrintPack.RowHeaderWidth = 15
        Me.gridPendPrintPack.Size = New System.Drawing.Size(689, 135)
        Me.gridPendPrintPack.TabIndex = 595
        Me.gridPendPrintPack.Visible = False
        '
        'gridPendPackAllAccount
        '
        Me.gridPendPackAllAccount.BackColor = System.Drawing.SystemColors.Control
        Me.gridPendPackAllAccount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.gridPendPackAllAccount.CaptionFont = New System.Drawing.Font("Arial", 9.75!)
        Me.gridPendPackAllAccount.CaptionVisible = False
        Me.gridPendPackAllAccount.DataMember = ""
        Me.gridPendPackAllAccount.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.gridPendPackAllAccount.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.gridPendPackAllAccount.Location = New System.Drawing.Point(16, 28)
        Me.gridPendPackAllAccount.Name = "gridPendPackAllAccount"
        Me.gridPendPackAllAccount.PreferredRowHeight = 30
        Me.gridPendPackAllAccount.ReadOnly = True
        Me.gridPendPackAllAccount.RowHeadersVisible = False
        Me.gridPendPackAllAccount.RowHeaderWidth = 15
        Me.gridPendPackAllAccount.Size = New System.Drawing.Size(689, 263)
        Me.gridPendPackAllAccount.TabIndex = 596
        Me.gridPendPackAllAccount.Visible = False
        '
        'cmdRateList
        '
        Me.cmdRateList.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRateList.Location = New System.Drawing.Point(452, 3)
        Me.cmdRateList.Name = "cmdRateList"
        Me.cmdRateList.Size = New System.Drawing.Size(71, 23)
        Me.cmdRateList.TabIndex = 597
        Me.cmdRateList.Text = "Rate &List"
        Me.cmdRateList.UseVisualStyleBackColor = True
        '
        'gridRateList
        '
        Me.gridRateList.BackColor = System.Drawing.SystemColors.Control
        Me.gridRateList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.gridRateList.CaptionFont = New System.Drawing.Font("Arial", 9.75!)
        Me.gridRateList.CaptionVisible = False
        Me.gridRateList.DataMember = ""
        Me.gridRateList.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.gridRateList.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.gridRateList.Location = New System.Drawing.Point(14, 305)
        Me.gridRateList.Name = "gridRateList"
        Me.gridRateList.PreferredRowHeight = 30
        Me.gridRateList.ReadOnly = True
        Me.gridRateList.RowHeadersVisible = False
        Me.gridRateList.RowHeaderWidth = 15
        Me.gridRateList.Size = New System.Drawing.Size(693, 10)
        Me.gridRateList.TabIndex = 598
        Me.gridRateList.Visible = False
        '
        'cmdUpdateAc
        '
        Me.cmdUpdateAc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdUpdateAc.Location = New System.Drawing.Point(523, 3)
        Me.cmdUpdateAc.Name = "cmdUpdateAc"
        Me.cmdUpdateAc.Size = New System.Drawing.Size(83, 23)
        Me.cmdUpdateAc.TabIndex = 599
        Me.cmdUpdateAc.Text = "Update A/c"
        Me.cmdUpdateAc.UseVisualStyleBackColor = True
        '
        'cmdView
        '
        Me.cmdView.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdView.Location = New System.Drawing.Point(579, 515)
        Me.cmdView.Name = "cmdView"
        Me.cmdView.Size = New System.Drawing.Size(26, 23)
        Me.cmdView.TabIndex = 600
        Me.cmdView.Text = "&V"
        Me.cmdView.UseVisualStyleBackColor = True
        '
        'lblCompany
        '
        Me.lblCompany.AutoSize = True
        Me.lblCompany.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCompany.Location = New System.Drawing.Point(712, 7)
        Me.lblCompany.Name = "lblCompany"
        Me.lblCompany.Size = New System.Drawing.Size(60, 18)
        Me.lblCompany.TabIndex = 601
        Me.lblCompany.Text = "Company"
        '
        'cmdPreview
        '
        Me.cmdPreview.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPreview.Location = New System.Drawing.Point(710, 403)
        Me.cmdPreview.Name = "cmdPreview"
        Me.cmdPreview.Size = New System.Drawing.Size(71, 23)
        Me.cmdPreview.TabIndex = 602
        Me.cmdPreview.Text = "Preview"
        Me.cmdPreview.UseVisualStyleBackColor = True
        '
        'lblBillingOn
        '
        Me.lblBillingOn.AutoSize = True
        Me.lblBillingOn.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBillingOn.Location = New System.Drawing.Point(182, 6)
        Me.lblBillingOn.Name = "lblBillingOn"
        Me.lblBillingOn.Size = New System.Drawing.Size(33, 18)
        Me.lblBillingOn.TabIndex = 603
        Me.lblBillingOn.Text = "PTD"
        '
        'frmUse
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdExit
        Me.ClientSize = New System.Drawing.Size(804, 578)
        Me.Controls.Add(Me.cmdPreview)
        Me.Controls.Add(Me.lblCompany)
        Me.Controls.Add(Me.cmdView)
        Me.Controls.Add(Me.cmdUpdateAc)
        Me.Controls.Add(Me.gridRateList)
        Me.Controls.Add(Me.cmdRateList)
        Me.Controls.Add(Me.gridPendPackAllAccount)
        Me.Controls.Add(Me.gridPendPrintPack)
        Me.Controls.Add(Me.gridPendPack)
        Me.Controls.Add(Me.gridTodayRegister)
        Me.Controls.Add(Me.gridOutstanding)
        Me.Controls.Add(Me.gridPendingPrint)
        Me.Controls.Add(Me.dtp1)
        Me.Controls.Add(Me.gridLastRate)
        Me.Controls.Add(Me.GroupLastSale)
        Me.Controls.Add(Me.cmdExitPrint)
        Me.Controls.Add(Me.GroupTransfer)
        Me.Controls.Add(Me.cboDetailsFrom)
        Me.Controls.Add(Me.gridRegister)
        Me.Controls.Add(Me.LnkPaybleAmount)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.LnkPaidAmount)
        Me.Controls.Add(Me.LnkBalance)
        Me.Controls.Add(Me.cmdVisible)
        Me.Controls.Add(Me.cboUpdate)
        Me.Controls.Add(Me.cmdTodayRegister)
        Me.Controls.Add(Me.cmdPendingPackSlip)
        Me.Controls.Add(Me.cmdLastInv)
        Me.Controls.Add(Me.cmdOutstanding)
        Me.Controls.Add(Me.cmdRegister)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtAccountNo)
        Me.Controls.Add(Me.txtScheme1)
        Me.Controls.Add(Me.txtRpl)
        Me.Controls.Add(Me.txtFree)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.txtExp)
        Me.Controls.Add(Me.txtBatchNo)
        Me.Controls.Add(Me.txtMrp)
        Me.Controls.Add(Me.txtQty)
        Me.Controls.Add(Me.txtRate)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.cboSeries)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.dtpDated)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.lblBillingOn)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmUse"
        Me.Text = "Use"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.dtpDated.ResumeLayout(False)
        Me.dtpDated.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.gridDetails, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.gridBatch, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.gridRegister, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupTransfer.ResumeLayout(False)
        Me.GroupTransfer.PerformLayout()
        CType(Me.gridPendingPrint, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupLastSale.ResumeLayout(False)
        Me.GroupLastSale.PerformLayout()
        CType(Me.gridLastRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridOutstanding, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridTodayRegister, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridPendPack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridPendPrintPack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridPendPackAllAccount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridRateList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
