Partial Class frmPurchase
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cmdEdit = New System.Windows.Forms.Button()
        Me.lblMsg = New System.Windows.Forms.Label()
        Me.cmdOut = New System.Windows.Forms.Button()
        Me.txtFlatRate = New System.Windows.Forms.TextBox()
        Me.cmdOk = New System.Windows.Forms.Button()
        Me.txtLessCN = New System.Windows.Forms.TextBox()
        Me.cmdTransfer = New System.Windows.Forms.Button()
        Me.cmdSearch = New System.Windows.Forms.Button()
        Me.cmdLast = New System.Windows.Forms.Button()
        Me.cmdNext = New System.Windows.Forms.Button()
        Me.cmdPrev = New System.Windows.Forms.Button()
        Me.gridRegister = New System.Windows.Forms.DataGrid()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtCurrBalance = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.dtpDueDate = New System.Windows.Forms.DateTimePicker()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.gridBatch = New System.Windows.Forms.DataGrid()
        Me.cboProductName = New System.Windows.Forms.ComboBox()
        Me.txtScheme2 = New System.Windows.Forms.TextBox()
        Me.txtInvNo = New System.Windows.Forms.TextBox()
        Me.CmdPrint = New System.Windows.Forms.Button()
        Me.cmdVisible = New System.Windows.Forms.Button()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.cmdClose = New System.Windows.Forms.Button()
        Me.cmdPrintRegister = New System.Windows.Forms.Button()
        Me.cboUpdate = New System.Windows.Forms.ComboBox()
        Me.cmdTodayRegister = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.txtMarzine = New System.Windows.Forms.TextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.txtPTD = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.txtPacking = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.cmdFirst = New System.Windows.Forms.Button()
        Me.txtAddFrightAmount = New System.Windows.Forms.TextBox()
        Me.txtAddFright = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.txtLessCNAmount = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.txtPaybleAmount = New System.Windows.Forms.TextBox()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.txtDiscPercent = New System.Windows.Forms.TextBox()
        Me.cmdModify = New System.Windows.Forms.Button()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.cmdAdd = New System.Windows.Forms.Button()
        Me.txtDiscAmount = New System.Windows.Forms.TextBox()
        Me.txtDiscOn = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.txtSplDiscAmount = New System.Windows.Forms.TextBox()
        Me.txtSplDiscOn = New System.Windows.Forms.TextBox()
        Me.cmdDelete = New System.Windows.Forms.Button()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.txtVatAmount = New System.Windows.Forms.TextBox()
        Me.cmdUpdate = New System.Windows.Forms.Button()
        Me.txtVatOn = New System.Windows.Forms.TextBox()
        Me.cmdNew = New System.Windows.Forms.Button()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.txtSurAmount = New System.Windows.Forms.TextBox()
        Me.txtSurOn = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.txtExiceAmount = New System.Windows.Forms.TextBox()
        Me.txtExiceOn = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtCstAmount = New System.Windows.Forms.TextBox()
        Me.txtCstOn = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txtCurrQty = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtTotal = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtRemarks = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtItems = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtBatchToPrint = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.cboVat = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtAmount = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.cmdExit = New System.Windows.Forms.Button()
        Me.txtDisc = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cboGodown = New System.Windows.Forms.ComboBox()
        Me.gridDetails = New System.Windows.Forms.DataGrid()
        Me.txtSurcharge = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.txtExice = New System.Windows.Forms.TextBox()
        Me.txtCst = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.txtSearch = New System.Windows.Forms.TextBox()
        Me.cmdLastInv = New System.Windows.Forms.Button()
        Me.cmdOutstanding = New System.Windows.Forms.Button()
        Me.cmdRegister = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txtExp = New System.Windows.Forms.TextBox()
        Me.txtBatchNo = New System.Windows.Forms.TextBox()
        Me.txtMrp = New System.Windows.Forms.TextBox()
        Me.txtAccountNo = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.txtRate = New System.Windows.Forms.TextBox()
        Me.txtQty = New System.Windows.Forms.TextBox()
        Me.cboSeries = New System.Windows.Forms.ComboBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtScheme1 = New System.Windows.Forms.TextBox()
        Me.txtRpl = New System.Windows.Forms.TextBox()
        Me.txtFree = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.txtCases = New System.Windows.Forms.TextBox()
        Me.txtLrDate = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtTransport = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtLrNo = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.DtpDate = New System.Windows.Forms.DateTimePicker()
        Me.cboMode = New System.Windows.Forms.ComboBox()
        Me.dtpDated = New System.Windows.Forms.Panel()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.txtPurNo = New System.Windows.Forms.TextBox()
        Me.cboAccountName = New System.Windows.Forms.ComboBox()
        Me.txtAddress1 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.cboSalesMan = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cboDetailsFrom = New System.Windows.Forms.ComboBox()
        Me.GroupTransfer = New System.Windows.Forms.GroupBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.txtTransferInvNo = New System.Windows.Forms.TextBox()
        Me.cboAccountName2 = New System.Windows.Forms.ComboBox()
        Me.lblTransferMsg = New System.Windows.Forms.Label()
        Me.cboTransferMode = New System.Windows.Forms.ComboBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.dtpTransferDate = New System.Windows.Forms.DateTimePicker()
        Me.cmdExitTransfer = New System.Windows.Forms.Button()
        Me.cmdSure = New System.Windows.Forms.Button()
        Me.rdoNetSales = New System.Windows.Forms.RadioButton()
        Me.rdoChallan = New System.Windows.Forms.RadioButton()
        Me.rdoSales = New System.Windows.Forms.RadioButton()
        Me.rdoInvoice = New System.Windows.Forms.RadioButton()
        Me.GroupLastSale = New System.Windows.Forms.GroupBox()
        Me.txtLSScheme2 = New System.Windows.Forms.TextBox()
        Me.txtLSRpl = New System.Windows.Forms.TextBox()
        Me.txtLSFree = New System.Windows.Forms.TextBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.txtLSQty = New System.Windows.Forms.TextBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.txtLSScheme1 = New System.Windows.Forms.TextBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.txtLSMrp = New System.Windows.Forms.TextBox()
        Me.txtLSRate = New System.Windows.Forms.TextBox()
        Me.txtLSInvNo = New System.Windows.Forms.TextBox()
        Me.DtpLSDate = New System.Windows.Forms.DateTimePicker()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.cmdExitPrint = New System.Windows.Forms.Button()
        Me.gridLastRate = New System.Windows.Forms.DataGrid()
        Me.LnkPaybleAmount = New System.Windows.Forms.LinkLabel()
        Me.LnkPaidAmount = New System.Windows.Forms.LinkLabel()
        Me.LnkBalance = New System.Windows.Forms.LinkLabel()
        Me.GroupSetSale = New System.Windows.Forms.GroupBox()
        Me.txtBatchInInv = New System.Windows.Forms.TextBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.txtSDisc = New System.Windows.Forms.TextBox()
        Me.txtSScheme2 = New System.Windows.Forms.TextBox()
        Me.txtSSurcharge = New System.Windows.Forms.TextBox()
        Me.txtSExice = New System.Windows.Forms.TextBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.txtSCst = New System.Windows.Forms.TextBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.txtSScheme1 = New System.Windows.Forms.TextBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.txtSPTS = New System.Windows.Forms.TextBox()
        Me.txtSPTR = New System.Windows.Forms.TextBox()
        Me.txtSPTD = New System.Windows.Forms.TextBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.txtAllSalesInInv = New System.Windows.Forms.TextBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.cmdRptUpdate = New System.Windows.Forms.Button()
        CType(Me.gridRegister, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridBatch, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.gridDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.dtpDated.SuspendLayout()
        Me.GroupTransfer.SuspendLayout()
        Me.GroupLastSale.SuspendLayout()
        CType(Me.gridLastRate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupSetSale.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdEdit
        '
        Me.cmdEdit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdEdit.Location = New System.Drawing.Point(512, 198)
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
        Me.lblMsg.Location = New System.Drawing.Point(212, 335)
        Me.lblMsg.Name = "lblMsg"
        Me.lblMsg.Size = New System.Drawing.Size(48, 18)
        Me.lblMsg.TabIndex = 576
        Me.lblMsg.Text = "lblMsg"
        '
        'cmdOut
        '
        Me.cmdOut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOut.Location = New System.Drawing.Point(477, 198)
        Me.cmdOut.Name = "cmdOut"
        Me.cmdOut.Size = New System.Drawing.Size(36, 21)
        Me.cmdOut.TabIndex = 575
        Me.cmdOut.Text = "&Out"
        Me.cmdOut.UseVisualStyleBackColor = True
        '
        'txtFlatRate
        '
        Me.txtFlatRate.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtFlatRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFlatRate.Location = New System.Drawing.Point(413, 265)
        Me.txtFlatRate.Name = "txtFlatRate"
        Me.txtFlatRate.Size = New System.Drawing.Size(30, 20)
        Me.txtFlatRate.TabIndex = 574
        Me.txtFlatRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmdOk
        '
        Me.cmdOk.Enabled = False
        Me.cmdOk.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOk.Location = New System.Drawing.Point(443, 198)
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.Size = New System.Drawing.Size(35, 21)
        Me.cmdOk.TabIndex = 567
        Me.cmdOk.Text = "&Ok"
        Me.cmdOk.UseVisualStyleBackColor = True
        '
        'txtLessCN
        '
        Me.txtLessCN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLessCN.Location = New System.Drawing.Point(248, 296)
        Me.txtLessCN.Name = "txtLessCN"
        Me.txtLessCN.Size = New System.Drawing.Size(137, 20)
        Me.txtLessCN.TabIndex = 563
        '
        'cmdTransfer
        '
        Me.cmdTransfer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTransfer.Location = New System.Drawing.Point(126, 295)
        Me.cmdTransfer.Name = "cmdTransfer"
        Me.cmdTransfer.Size = New System.Drawing.Size(62, 23)
        Me.cmdTransfer.TabIndex = 572
        Me.cmdTransfer.Text = "&Transfer"
        Me.cmdTransfer.UseVisualStyleBackColor = True
        '
        'cmdSearch
        '
        Me.cmdSearch.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSearch.Location = New System.Drawing.Point(70, 295)
        Me.cmdSearch.Name = "cmdSearch"
        Me.cmdSearch.Size = New System.Drawing.Size(55, 23)
        Me.cmdSearch.TabIndex = 571
        Me.cmdSearch.Text = "&Search"
        Me.cmdSearch.UseVisualStyleBackColor = True
        '
        'cmdLast
        '
        Me.cmdLast.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdLast.Location = New System.Drawing.Point(145, 319)
        Me.cmdLast.Name = "cmdLast"
        Me.cmdLast.Size = New System.Drawing.Size(42, 23)
        Me.cmdLast.TabIndex = 570
        Me.cmdLast.Text = ">>"
        Me.cmdLast.UseVisualStyleBackColor = True
        '
        'cmdNext
        '
        Me.cmdNext.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdNext.Location = New System.Drawing.Point(102, 319)
        Me.cmdNext.Name = "cmdNext"
        Me.cmdNext.Size = New System.Drawing.Size(37, 23)
        Me.cmdNext.TabIndex = 569
        Me.cmdNext.Text = ">"
        Me.cmdNext.UseVisualStyleBackColor = True
        '
        'cmdPrev
        '
        Me.cmdPrev.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPrev.Location = New System.Drawing.Point(59, 319)
        Me.cmdPrev.Name = "cmdPrev"
        Me.cmdPrev.Size = New System.Drawing.Size(37, 23)
        Me.cmdPrev.TabIndex = 568
        Me.cmdPrev.Text = "<"
        Me.cmdPrev.UseVisualStyleBackColor = True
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
        Me.gridRegister.Location = New System.Drawing.Point(12, 181)
        Me.gridRegister.Name = "gridRegister"
        Me.gridRegister.PreferredRowHeight = 30
        Me.gridRegister.ReadOnly = True
        Me.gridRegister.RowHeadersVisible = False
        Me.gridRegister.RowHeaderWidth = 15
        Me.gridRegister.Size = New System.Drawing.Size(689, 122)
        Me.gridRegister.TabIndex = 610
        Me.gridRegister.Visible = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(478, 31)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(42, 18)
        Me.Label10.TabIndex = 134
        Me.Label10.Text = "Lr No"
        Me.Label10.Visible = False
        '
        'txtCurrBalance
        '
        Me.txtCurrBalance.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txtCurrBalance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCurrBalance.ForeColor = System.Drawing.SystemColors.MenuText
        Me.txtCurrBalance.Location = New System.Drawing.Point(623, 5)
        Me.txtCurrBalance.Name = "txtCurrBalance"
        Me.txtCurrBalance.ReadOnly = True
        Me.txtCurrBalance.Size = New System.Drawing.Size(63, 20)
        Me.txtCurrBalance.TabIndex = 133
        Me.txtCurrBalance.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(560, 5)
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
        Me.dtpDueDate.Location = New System.Drawing.Point(474, 4)
        Me.dtpDueDate.Name = "dtpDueDate"
        Me.dtpDueDate.Size = New System.Drawing.Size(85, 20)
        Me.dtpDueDate.TabIndex = 131
        Me.dtpDueDate.Value = New Date(2010, 1, 5, 0, 0, 0, 0)
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(264, 5)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(44, 18)
        Me.Label41.TabIndex = 32
        Me.Label41.Text = "Dated"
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
        Me.gridBatch.Location = New System.Drawing.Point(5, 46)
        Me.gridBatch.Name = "gridBatch"
        Me.gridBatch.PreferredRowHeight = 30
        Me.gridBatch.ReadOnly = True
        Me.gridBatch.RowHeadersVisible = False
        Me.gridBatch.RowHeaderWidth = 15
        Me.gridBatch.Size = New System.Drawing.Size(676, 97)
        Me.gridBatch.TabIndex = 526
        Me.gridBatch.Visible = False
        '
        'cboProductName
        '
        Me.cboProductName.DropDownWidth = 180
        Me.cboProductName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboProductName.FormattingEnabled = True
        Me.cboProductName.Location = New System.Drawing.Point(3, 22)
        Me.cboProductName.Name = "cboProductName"
        Me.cboProductName.Size = New System.Drawing.Size(143, 21)
        Me.cboProductName.TabIndex = 523
        '
        'txtScheme2
        '
        Me.txtScheme2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtScheme2.Location = New System.Drawing.Point(580, -56)
        Me.txtScheme2.Name = "txtScheme2"
        Me.txtScheme2.Size = New System.Drawing.Size(23, 20)
        Me.txtScheme2.TabIndex = 73
        Me.txtScheme2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtScheme2.Visible = False
        '
        'txtInvNo
        '
        Me.txtInvNo.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtInvNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInvNo.Location = New System.Drawing.Point(161, 5)
        Me.txtInvNo.Name = "txtInvNo"
        Me.txtInvNo.Size = New System.Drawing.Size(104, 20)
        Me.txtInvNo.TabIndex = 25
        '
        'CmdPrint
        '
        Me.CmdPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdPrint.Location = New System.Drawing.Point(159, 8)
        Me.CmdPrint.Name = "CmdPrint"
        Me.CmdPrint.Size = New System.Drawing.Size(52, 23)
        Me.CmdPrint.TabIndex = 564
        Me.CmdPrint.Text = "&Print"
        Me.CmdPrint.UseVisualStyleBackColor = True
        '
        'cmdVisible
        '
        Me.cmdVisible.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdVisible.Location = New System.Drawing.Point(707, 258)
        Me.cmdVisible.Name = "cmdVisible"
        Me.cmdVisible.Size = New System.Drawing.Size(48, 21)
        Me.cmdVisible.TabIndex = 612
        Me.cmdVisible.Text = "&Visible"
        Me.cmdVisible.UseVisualStyleBackColor = True
        Me.cmdVisible.Visible = False
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.cmdClose)
        Me.GroupBox6.Controls.Add(Me.cmdPrintRegister)
        Me.GroupBox6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox6.Location = New System.Drawing.Point(24, 293)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(128, 38)
        Me.GroupBox6.TabIndex = 611
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Visible = False
        '
        'cmdClose
        '
        Me.cmdClose.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdClose.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClose.Location = New System.Drawing.Point(5, 11)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(55, 21)
        Me.cmdClose.TabIndex = 523
        Me.cmdClose.Text = "&Close"
        Me.cmdClose.UseVisualStyleBackColor = False
        '
        'cmdPrintRegister
        '
        Me.cmdPrintRegister.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdPrintRegister.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdPrintRegister.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPrintRegister.Location = New System.Drawing.Point(66, 11)
        Me.cmdPrintRegister.Name = "cmdPrintRegister"
        Me.cmdPrintRegister.Size = New System.Drawing.Size(55, 21)
        Me.cmdPrintRegister.TabIndex = 524
        Me.cmdPrintRegister.Text = "Prin&t"
        Me.cmdPrintRegister.UseVisualStyleBackColor = False
        '
        'cboUpdate
        '
        Me.cboUpdate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboUpdate.FormattingEnabled = True
        Me.cboUpdate.Location = New System.Drawing.Point(562, 110)
        Me.cboUpdate.Name = "cboUpdate"
        Me.cboUpdate.Size = New System.Drawing.Size(139, 21)
        Me.cboUpdate.TabIndex = 609
        '
        'cmdTodayRegister
        '
        Me.cmdTodayRegister.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTodayRegister.Location = New System.Drawing.Point(245, 108)
        Me.cmdTodayRegister.Name = "cmdTodayRegister"
        Me.cmdTodayRegister.Size = New System.Drawing.Size(81, 23)
        Me.cmdTodayRegister.TabIndex = 605
        Me.cmdTodayRegister.Text = "Toda&y Reg."
        Me.cmdTodayRegister.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.Location = New System.Drawing.Point(332, 108)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(30, 23)
        Me.Button5.TabIndex = 606
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.Location = New System.Drawing.Point(370, 108)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(44, 23)
        Me.Button6.TabIndex = 607
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Comic Sans MS", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(2, -2)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(102, 30)
        Me.Label1.TabIndex = 575
        Me.Label1.Text = "Purchase"
        '
        'GroupBox5
        '
        Me.GroupBox5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox5.Location = New System.Drawing.Point(239, 100)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(188, 33)
        Me.GroupBox5.TabIndex = 608
        Me.GroupBox5.TabStop = False
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Red
        Me.Label40.Location = New System.Drawing.Point(577, 80)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(19, 21)
        Me.Label40.TabIndex = 598
        Me.Label40.Text = "+"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label40.Visible = False
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.txtMarzine)
        Me.Panel2.Controls.Add(Me.Label49)
        Me.Panel2.Controls.Add(Me.txtPTD)
        Me.Panel2.Controls.Add(Me.Label48)
        Me.Panel2.Controls.Add(Me.txtPacking)
        Me.Panel2.Controls.Add(Me.Label47)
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
        Me.Panel2.Location = New System.Drawing.Point(12, 135)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(690, 366)
        Me.Panel2.TabIndex = 599
        '
        'txtMarzine
        '
        Me.txtMarzine.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtMarzine.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMarzine.Location = New System.Drawing.Point(376, 221)
        Me.txtMarzine.Name = "txtMarzine"
        Me.txtMarzine.ReadOnly = True
        Me.txtMarzine.Size = New System.Drawing.Size(49, 20)
        Me.txtMarzine.TabIndex = 583
        Me.txtMarzine.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(378, 199)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(57, 18)
        Me.Label49.TabIndex = 582
        Me.Label49.Text = "Marzine"
        '
        'txtPTD
        '
        Me.txtPTD.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtPTD.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPTD.Location = New System.Drawing.Point(323, 221)
        Me.txtPTD.Name = "txtPTD"
        Me.txtPTD.Size = New System.Drawing.Size(49, 20)
        Me.txtPTD.TabIndex = 581
        Me.txtPTD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(325, 200)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(48, 18)
        Me.Label48.TabIndex = 580
        Me.Label48.Text = "S Rate"
        '
        'txtPacking
        '
        Me.txtPacking.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtPacking.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPacking.Location = New System.Drawing.Point(274, 220)
        Me.txtPacking.Name = "txtPacking"
        Me.txtPacking.ReadOnly = True
        Me.txtPacking.Size = New System.Drawing.Size(44, 20)
        Me.txtPacking.TabIndex = 579
        Me.txtPacking.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(276, 199)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(36, 18)
        Me.Label47.TabIndex = 578
        Me.Label47.Text = "Pack"
        '
        'cmdFirst
        '
        Me.cmdFirst.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdFirst.Location = New System.Drawing.Point(15, 319)
        Me.cmdFirst.Name = "cmdFirst"
        Me.cmdFirst.Size = New System.Drawing.Size(37, 23)
        Me.cmdFirst.TabIndex = 167
        Me.cmdFirst.Text = "<<"
        Me.cmdFirst.UseVisualStyleBackColor = True
        '
        'txtAddFrightAmount
        '
        Me.txtAddFrightAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAddFrightAmount.Location = New System.Drawing.Point(384, 315)
        Me.txtAddFrightAmount.Name = "txtAddFrightAmount"
        Me.txtAddFrightAmount.Size = New System.Drawing.Size(57, 20)
        Me.txtAddFrightAmount.TabIndex = 567
        Me.txtAddFrightAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAddFright
        '
        Me.txtAddFright.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAddFright.Location = New System.Drawing.Point(260, 315)
        Me.txtAddFright.Name = "txtAddFright"
        Me.txtAddFright.Size = New System.Drawing.Size(125, 20)
        Me.txtAddFright.TabIndex = 566
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(190, 315)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(74, 18)
        Me.Label45.TabIndex = 565
        Me.Label45.Text = "Add Fright"
        '
        'txtLessCNAmount
        '
        Me.txtLessCNAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLessCNAmount.Location = New System.Drawing.Point(384, 296)
        Me.txtLessCNAmount.Name = "txtLessCNAmount"
        Me.txtLessCNAmount.Size = New System.Drawing.Size(57, 20)
        Me.txtLessCNAmount.TabIndex = 564
        Me.txtLessCNAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(190, 296)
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
        Me.txtPaybleAmount.Location = New System.Drawing.Point(547, 332)
        Me.txtPaybleAmount.Name = "txtPaybleAmount"
        Me.txtPaybleAmount.Size = New System.Drawing.Size(132, 23)
        Me.txtPaybleAmount.TabIndex = 561
        Me.txtPaybleAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmdCancel
        '
        Me.cmdCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancel.Location = New System.Drawing.Point(370, 267)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(54, 23)
        Me.cmdCancel.TabIndex = 164
        Me.cmdCancel.Text = "&Cancel"
        Me.cmdCancel.UseVisualStyleBackColor = True
        Me.cmdCancel.Visible = False
        '
        'txtDiscPercent
        '
        Me.txtDiscPercent.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDiscPercent.Location = New System.Drawing.Point(500, 313)
        Me.txtDiscPercent.Name = "txtDiscPercent"
        Me.txtDiscPercent.Size = New System.Drawing.Size(46, 20)
        Me.txtDiscPercent.TabIndex = 560
        Me.txtDiscPercent.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmdModify
        '
        Me.cmdModify.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdModify.Location = New System.Drawing.Point(316, 267)
        Me.cmdModify.Name = "cmdModify"
        Me.cmdModify.Size = New System.Drawing.Size(52, 23)
        Me.cmdModify.TabIndex = 163
        Me.cmdModify.Text = "&Modify"
        Me.cmdModify.UseVisualStyleBackColor = True
        Me.cmdModify.Visible = False
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(443, 334)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(102, 19)
        Me.Label43.TabIndex = 559
        Me.Label43.Text = "Payble Amount"
        '
        'cmdAdd
        '
        Me.cmdAdd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAdd.Location = New System.Drawing.Point(277, 267)
        Me.cmdAdd.Name = "cmdAdd"
        Me.cmdAdd.Size = New System.Drawing.Size(37, 23)
        Me.cmdAdd.TabIndex = 162
        Me.cmdAdd.Text = "&Add"
        Me.cmdAdd.UseVisualStyleBackColor = True
        Me.cmdAdd.Visible = False
        '
        'txtDiscAmount
        '
        Me.txtDiscAmount.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtDiscAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDiscAmount.Location = New System.Drawing.Point(610, 313)
        Me.txtDiscAmount.Name = "txtDiscAmount"
        Me.txtDiscAmount.Size = New System.Drawing.Size(69, 20)
        Me.txtDiscAmount.TabIndex = 558
        Me.txtDiscAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDiscOn
        '
        Me.txtDiscOn.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtDiscOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDiscOn.Location = New System.Drawing.Point(547, 313)
        Me.txtDiscOn.Name = "txtDiscOn"
        Me.txtDiscOn.Size = New System.Drawing.Size(64, 20)
        Me.txtDiscOn.TabIndex = 557
        Me.txtDiscOn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(443, 313)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(49, 18)
        Me.Label42.TabIndex = 556
        Me.Label42.Text = "Disc %"
        '
        'txtSplDiscAmount
        '
        Me.txtSplDiscAmount.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtSplDiscAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSplDiscAmount.Location = New System.Drawing.Point(610, 294)
        Me.txtSplDiscAmount.Name = "txtSplDiscAmount"
        Me.txtSplDiscAmount.Size = New System.Drawing.Size(69, 20)
        Me.txtSplDiscAmount.TabIndex = 555
        Me.txtSplDiscAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSplDiscOn
        '
        Me.txtSplDiscOn.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtSplDiscOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSplDiscOn.Location = New System.Drawing.Point(547, 294)
        Me.txtSplDiscOn.Name = "txtSplDiscOn"
        Me.txtSplDiscOn.Size = New System.Drawing.Size(64, 20)
        Me.txtSplDiscOn.TabIndex = 554
        Me.txtSplDiscOn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmdDelete
        '
        Me.cmdDelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDelete.Location = New System.Drawing.Point(114, 266)
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.Size = New System.Drawing.Size(52, 23)
        Me.cmdDelete.TabIndex = 158
        Me.cmdDelete.Text = "&Delete"
        Me.cmdDelete.UseVisualStyleBackColor = True
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(443, 294)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(79, 18)
        Me.Label39.TabIndex = 553
        Me.Label39.Text = "Spl Disc On"
        '
        'txtVatAmount
        '
        Me.txtVatAmount.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtVatAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVatAmount.Location = New System.Drawing.Point(610, 275)
        Me.txtVatAmount.Name = "txtVatAmount"
        Me.txtVatAmount.Size = New System.Drawing.Size(69, 20)
        Me.txtVatAmount.TabIndex = 552
        Me.txtVatAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmdUpdate
        '
        Me.cmdUpdate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdUpdate.Location = New System.Drawing.Point(56, 266)
        Me.cmdUpdate.Name = "cmdUpdate"
        Me.cmdUpdate.Size = New System.Drawing.Size(56, 23)
        Me.cmdUpdate.TabIndex = 156
        Me.cmdUpdate.Text = "&Update"
        Me.cmdUpdate.UseVisualStyleBackColor = True
        '
        'txtVatOn
        '
        Me.txtVatOn.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtVatOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVatOn.Location = New System.Drawing.Point(547, 275)
        Me.txtVatOn.Name = "txtVatOn"
        Me.txtVatOn.Size = New System.Drawing.Size(64, 20)
        Me.txtVatOn.TabIndex = 551
        Me.txtVatOn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmdNew
        '
        Me.cmdNew.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdNew.Location = New System.Drawing.Point(14, 266)
        Me.cmdNew.Name = "cmdNew"
        Me.cmdNew.Size = New System.Drawing.Size(40, 23)
        Me.cmdNew.TabIndex = 155
        Me.cmdNew.Text = "&New"
        Me.cmdNew.UseVisualStyleBackColor = True
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(443, 275)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(49, 18)
        Me.Label38.TabIndex = 550
        Me.Label38.Text = "Vat On"
        '
        'txtSurAmount
        '
        Me.txtSurAmount.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtSurAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSurAmount.Location = New System.Drawing.Point(610, 256)
        Me.txtSurAmount.Name = "txtSurAmount"
        Me.txtSurAmount.Size = New System.Drawing.Size(69, 20)
        Me.txtSurAmount.TabIndex = 549
        Me.txtSurAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSurOn
        '
        Me.txtSurOn.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtSurOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSurOn.Location = New System.Drawing.Point(547, 256)
        Me.txtSurOn.Name = "txtSurOn"
        Me.txtSurOn.Size = New System.Drawing.Size(64, 20)
        Me.txtSurOn.TabIndex = 548
        Me.txtSurOn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(443, 256)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(51, 18)
        Me.Label37.TabIndex = 547
        Me.Label37.Text = "Sur On"
        '
        'txtExiceAmount
        '
        Me.txtExiceAmount.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtExiceAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExiceAmount.Location = New System.Drawing.Point(610, 237)
        Me.txtExiceAmount.Name = "txtExiceAmount"
        Me.txtExiceAmount.Size = New System.Drawing.Size(69, 20)
        Me.txtExiceAmount.TabIndex = 546
        Me.txtExiceAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtExiceOn
        '
        Me.txtExiceOn.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtExiceOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExiceOn.Location = New System.Drawing.Point(547, 237)
        Me.txtExiceOn.Name = "txtExiceOn"
        Me.txtExiceOn.Size = New System.Drawing.Size(64, 20)
        Me.txtExiceOn.TabIndex = 545
        Me.txtExiceOn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(443, 237)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(63, 18)
        Me.Label23.TabIndex = 544
        Me.Label23.Text = "Exice On"
        '
        'txtCstAmount
        '
        Me.txtCstAmount.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtCstAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCstAmount.Location = New System.Drawing.Point(610, 218)
        Me.txtCstAmount.Name = "txtCstAmount"
        Me.txtCstAmount.Size = New System.Drawing.Size(69, 20)
        Me.txtCstAmount.TabIndex = 543
        Me.txtCstAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCstOn
        '
        Me.txtCstOn.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtCstOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCstOn.Location = New System.Drawing.Point(547, 218)
        Me.txtCstOn.Name = "txtCstOn"
        Me.txtCstOn.Size = New System.Drawing.Size(64, 20)
        Me.txtCstOn.TabIndex = 541
        Me.txtCstOn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(443, 218)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(48, 18)
        Me.Label21.TabIndex = 540
        Me.Label21.Text = "Cst On"
        '
        'txtCurrQty
        '
        Me.txtCurrQty.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtCurrQty.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCurrQty.Location = New System.Drawing.Point(111, 219)
        Me.txtCurrQty.Name = "txtCurrQty"
        Me.txtCurrQty.ReadOnly = True
        Me.txtCurrQty.Size = New System.Drawing.Size(34, 20)
        Me.txtCurrQty.TabIndex = 539
        Me.txtCurrQty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(97, 198)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(62, 18)
        Me.Label20.TabIndex = 538
        Me.Label20.Text = "Curr Qty"
        '
        'txtTotal
        '
        Me.txtTotal.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotal.Location = New System.Drawing.Point(610, 199)
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.Size = New System.Drawing.Size(69, 20)
        Me.txtTotal.TabIndex = 537
        Me.txtTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(562, 198)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(40, 18)
        Me.Label19.TabIndex = 536
        Me.Label19.Text = "Total"
        '
        'txtRemarks
        '
        Me.txtRemarks.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRemarks.Location = New System.Drawing.Point(63, 243)
        Me.txtRemarks.Name = "txtRemarks"
        Me.txtRemarks.Size = New System.Drawing.Size(366, 20)
        Me.txtRemarks.TabIndex = 535
        '
        'GroupBox2
        '
        Me.GroupBox2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox2.Location = New System.Drawing.Point(271, 258)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(158, 33)
        Me.GroupBox2.TabIndex = 165
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Visible = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(7, 243)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(58, 18)
        Me.Label18.TabIndex = 534
        Me.Label18.Text = "Remarks"
        '
        'txtItems
        '
        Me.txtItems.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtItems.Location = New System.Drawing.Point(9, 219)
        Me.txtItems.Name = "txtItems"
        Me.txtItems.Size = New System.Drawing.Size(34, 20)
        Me.txtItems.TabIndex = 533
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(6, 199)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(42, 18)
        Me.Label17.TabIndex = 532
        Me.Label17.Text = "Items"
        '
        'txtBatchToPrint
        '
        Me.txtBatchToPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBatchToPrint.Location = New System.Drawing.Point(273, 386)
        Me.txtBatchToPrint.Name = "txtBatchToPrint"
        Me.txtBatchToPrint.Size = New System.Drawing.Size(88, 20)
        Me.txtBatchToPrint.TabIndex = 531
        Me.txtBatchToPrint.Visible = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(270, 365)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(0, 18)
        Me.Label16.TabIndex = 530
        Me.Label16.Visible = False
        '
        'cboVat
        '
        Me.cboVat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboVat.FormattingEnabled = True
        Me.cboVat.Location = New System.Drawing.Point(47, 219)
        Me.cboVat.Name = "cboVat"
        Me.cboVat.Size = New System.Drawing.Size(53, 21)
        Me.cboVat.TabIndex = 529
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(58, 200)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(28, 18)
        Me.Label14.TabIndex = 528
        Me.Label14.Text = "Vat"
        '
        'txtAmount
        '
        Me.txtAmount.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAmount.Location = New System.Drawing.Point(607, 23)
        Me.txtAmount.Name = "txtAmount"
        Me.txtAmount.ReadOnly = True
        Me.txtAmount.Size = New System.Drawing.Size(80, 20)
        Me.txtAmount.TabIndex = 526
        Me.txtAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(619, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(52, 18)
        Me.Label8.TabIndex = 527
        Me.Label8.Text = "Amount"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cmdExit)
        Me.GroupBox1.Controls.Add(Me.CmdPrint)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox1.Location = New System.Drawing.Point(9, 258)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(262, 34)
        Me.GroupBox1.TabIndex = 161
        Me.GroupBox1.TabStop = False
        '
        'cmdExit
        '
        Me.cmdExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExit.Location = New System.Drawing.Point(215, 9)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(39, 23)
        Me.cmdExit.TabIndex = 160
        Me.cmdExit.Text = "E&xit"
        Me.cmdExit.UseVisualStyleBackColor = True
        '
        'txtDisc
        '
        Me.txtDisc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDisc.Location = New System.Drawing.Point(570, 23)
        Me.txtDisc.Name = "txtDisc"
        Me.txtDisc.Size = New System.Drawing.Size(37, 20)
        Me.txtDisc.TabIndex = 524
        Me.txtDisc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(572, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(34, 18)
        Me.Label5.TabIndex = 525
        Me.Label5.Text = "Disc"
        '
        'cboGodown
        '
        Me.cboGodown.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboGodown.FormattingEnabled = True
        Me.cboGodown.Location = New System.Drawing.Point(366, 385)
        Me.cboGodown.Name = "cboGodown"
        Me.cboGodown.Size = New System.Drawing.Size(74, 21)
        Me.cboGodown.TabIndex = 79
        Me.cboGodown.Visible = False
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
        Me.gridDetails.Location = New System.Drawing.Point(1, 45)
        Me.gridDetails.Name = "gridDetails"
        Me.gridDetails.PreferredRowHeight = 30
        Me.gridDetails.ReadOnly = True
        Me.gridDetails.RowHeadersVisible = False
        Me.gridDetails.RowHeaderWidth = 15
        Me.gridDetails.Size = New System.Drawing.Size(684, 153)
        Me.gridDetails.TabIndex = 521
        '
        'txtSurcharge
        '
        Me.txtSurcharge.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtSurcharge.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSurcharge.Location = New System.Drawing.Point(233, 220)
        Me.txtSurcharge.Name = "txtSurcharge"
        Me.txtSurcharge.ReadOnly = True
        Me.txtSurcharge.Size = New System.Drawing.Size(36, 20)
        Me.txtSurcharge.TabIndex = 77
        Me.txtSurcharge.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(158, 199)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(27, 18)
        Me.Label33.TabIndex = 54
        Me.Label33.Text = "Cst"
        '
        'txtExice
        '
        Me.txtExice.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtExice.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExice.Location = New System.Drawing.Point(193, 220)
        Me.txtExice.Name = "txtExice"
        Me.txtExice.Size = New System.Drawing.Size(36, 20)
        Me.txtExice.TabIndex = 76
        Me.txtExice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCst
        '
        Me.txtCst.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtCst.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCst.Location = New System.Drawing.Point(153, 220)
        Me.txtCst.Name = "txtCst"
        Me.txtCst.ReadOnly = True
        Me.txtCst.Size = New System.Drawing.Size(37, 20)
        Me.txtCst.TabIndex = 75
        Me.txtCst.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(235, 199)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(30, 18)
        Me.Label35.TabIndex = 56
        Me.Label35.Text = "Sur"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(192, 199)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(42, 18)
        Me.Label34.TabIndex = 55
        Me.Label34.Text = "Exice"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(370, 364)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(0, 18)
        Me.Label36.TabIndex = 57
        Me.Label36.Visible = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txtSearch)
        Me.GroupBox3.Location = New System.Drawing.Point(10, 286)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(181, 59)
        Me.GroupBox3.TabIndex = 155
        Me.GroupBox3.TabStop = False
        '
        'txtSearch
        '
        Me.txtSearch.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSearch.Location = New System.Drawing.Point(5, 10)
        Me.txtSearch.Name = "txtSearch"
        Me.txtSearch.Size = New System.Drawing.Size(53, 20)
        Me.txtSearch.TabIndex = 534
        '
        'cmdLastInv
        '
        Me.cmdLastInv.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdLastInv.Location = New System.Drawing.Point(16, 108)
        Me.cmdLastInv.Name = "cmdLastInv"
        Me.cmdLastInv.Size = New System.Drawing.Size(61, 23)
        Me.cmdLastInv.TabIndex = 601
        Me.cmdLastInv.Text = "&Last Inv"
        Me.cmdLastInv.UseVisualStyleBackColor = True
        '
        'cmdOutstanding
        '
        Me.cmdOutstanding.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOutstanding.Location = New System.Drawing.Point(81, 108)
        Me.cmdOutstanding.Name = "cmdOutstanding"
        Me.cmdOutstanding.Size = New System.Drawing.Size(83, 23)
        Me.cmdOutstanding.TabIndex = 602
        Me.cmdOutstanding.Text = "Ou&tstanding"
        Me.cmdOutstanding.UseVisualStyleBackColor = True
        '
        'cmdRegister
        '
        Me.cmdRegister.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRegister.Location = New System.Drawing.Point(167, 108)
        Me.cmdRegister.Name = "cmdRegister"
        Me.cmdRegister.Size = New System.Drawing.Size(63, 23)
        Me.cmdRegister.TabIndex = 603
        Me.cmdRegister.Text = "&Register"
        Me.cmdRegister.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox4.Location = New System.Drawing.Point(13, 100)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(224, 33)
        Me.GroupBox4.TabIndex = 604
        Me.GroupBox4.TabStop = False
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(510, 137)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(31, 18)
        Me.Label29.TabIndex = 587
        Me.Label29.Text = "Qty"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(434, 137)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(35, 18)
        Me.Label28.TabIndex = 586
        Me.Label28.Text = "Rate"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(348, 137)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(32, 18)
        Me.Label27.TabIndex = 585
        Me.Label27.Text = "Mrp"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(287, 136)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(31, 18)
        Me.Label26.TabIndex = 584
        Me.Label26.Text = "Exp"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(166, 137)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(67, 18)
        Me.Label25.TabIndex = 583
        Me.Label25.Text = " Batch No"
        '
        'txtExp
        '
        Me.txtExp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExp.Location = New System.Drawing.Point(283, 159)
        Me.txtExp.Name = "txtExp"
        Me.txtExp.Size = New System.Drawing.Size(43, 20)
        Me.txtExp.TabIndex = 592
        '
        'txtBatchNo
        '
        Me.txtBatchNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBatchNo.Location = New System.Drawing.Point(160, 159)
        Me.txtBatchNo.MaxLength = 12
        Me.txtBatchNo.Name = "txtBatchNo"
        Me.txtBatchNo.Size = New System.Drawing.Size(119, 20)
        Me.txtBatchNo.TabIndex = 591
        '
        'txtMrp
        '
        Me.txtMrp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMrp.Location = New System.Drawing.Point(329, 159)
        Me.txtMrp.Name = "txtMrp"
        Me.txtMrp.Size = New System.Drawing.Size(83, 20)
        Me.txtMrp.TabIndex = 593
        Me.txtMrp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAccountNo
        '
        Me.txtAccountNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAccountNo.Location = New System.Drawing.Point(156, 5)
        Me.txtAccountNo.Name = "txtAccountNo"
        Me.txtAccountNo.Size = New System.Drawing.Size(76, 20)
        Me.txtAccountNo.TabIndex = 580
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(39, 137)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(92, 18)
        Me.Label24.TabIndex = 582
        Me.Label24.Text = "Product Name"
        '
        'txtRate
        '
        Me.txtRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRate.Location = New System.Drawing.Point(415, 159)
        Me.txtRate.Name = "txtRate"
        Me.txtRate.Size = New System.Drawing.Size(80, 20)
        Me.txtRate.TabIndex = 594
        Me.txtRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtQty
        '
        Me.txtQty.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQty.Location = New System.Drawing.Point(501, 159)
        Me.txtQty.Name = "txtQty"
        Me.txtQty.Size = New System.Drawing.Size(48, 20)
        Me.txtQty.TabIndex = 600
        Me.txtQty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cboSeries
        '
        Me.cboSeries.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboSeries.FormattingEnabled = True
        Me.cboSeries.Location = New System.Drawing.Point(286, 4)
        Me.cboSeries.Name = "cboSeries"
        Me.cboSeries.Size = New System.Drawing.Size(67, 21)
        Me.cboSeries.TabIndex = 581
        Me.cboSeries.Visible = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(231, 5)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(47, 18)
        Me.Label22.TabIndex = 579
        Me.Label22.Text = "Series"
        Me.Label22.Visible = False
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(547, 137)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(36, 18)
        Me.Label30.TabIndex = 588
        Me.Label30.Text = "Free"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(579, 53)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(36, 18)
        Me.Label11.TabIndex = 136
        Me.Label11.Text = "Date"
        Me.Label11.Visible = False
        '
        'txtScheme1
        '
        Me.txtScheme1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtScheme1.Location = New System.Drawing.Point(550, 81)
        Me.txtScheme1.Name = "txtScheme1"
        Me.txtScheme1.Size = New System.Drawing.Size(27, 20)
        Me.txtScheme1.TabIndex = 597
        Me.txtScheme1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtScheme1.Visible = False
        '
        'txtRpl
        '
        Me.txtRpl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRpl.Location = New System.Drawing.Point(519, 81)
        Me.txtRpl.Name = "txtRpl"
        Me.txtRpl.Size = New System.Drawing.Size(30, 20)
        Me.txtRpl.TabIndex = 596
        Me.txtRpl.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtFree
        '
        Me.txtFree.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFree.Location = New System.Drawing.Point(551, 159)
        Me.txtFree.Name = "txtFree"
        Me.txtFree.Size = New System.Drawing.Size(31, 20)
        Me.txtFree.TabIndex = 595
        Me.txtFree.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(558, 59)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(54, 18)
        Me.Label32.TabIndex = 590
        Me.Label32.Text = "Scheme"
        Me.Label32.Visible = False
        '
        'txtCases
        '
        Me.txtCases.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCases.Location = New System.Drawing.Point(623, 29)
        Me.txtCases.Name = "txtCases"
        Me.txtCases.Size = New System.Drawing.Size(61, 20)
        Me.txtCases.TabIndex = 137
        Me.txtCases.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtCases.Visible = False
        '
        'txtLrDate
        '
        Me.txtLrDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLrDate.Location = New System.Drawing.Point(623, 52)
        Me.txtLrDate.Name = "txtLrDate"
        Me.txtLrDate.Size = New System.Drawing.Size(61, 20)
        Me.txtLrDate.TabIndex = 141
        Me.txtLrDate.Visible = False
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(520, 59)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(27, 18)
        Me.Label31.TabIndex = 589
        Me.Label31.Text = "Rpl"
        Me.Label31.Visible = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(579, 27)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(42, 18)
        Me.Label13.TabIndex = 140
        Me.Label13.Text = "Cases"
        Me.Label13.Visible = False
        '
        'txtTransport
        '
        Me.txtTransport.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTransport.Location = New System.Drawing.Point(403, 53)
        Me.txtTransport.Name = "txtTransport"
        Me.txtTransport.Size = New System.Drawing.Size(174, 20)
        Me.txtTransport.TabIndex = 139
        Me.txtTransport.Visible = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(333, 52)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(68, 18)
        Me.Label12.TabIndex = 138
        Me.Label12.Text = "Transport"
        Me.Label12.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(21, 57)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(94, 18)
        Me.Label6.TabIndex = 577
        Me.Label6.Text = "Account Name"
        '
        'txtLrNo
        '
        Me.txtLrNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLrNo.Location = New System.Drawing.Point(521, 29)
        Me.txtLrNo.Name = "txtLrNo"
        Me.txtLrNo.Size = New System.Drawing.Size(56, 20)
        Me.txtLrNo.TabIndex = 135
        Me.txtLrNo.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(113, 5)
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
        Me.DtpDate.Location = New System.Drawing.Point(313, 3)
        Me.DtpDate.Name = "DtpDate"
        Me.DtpDate.Size = New System.Drawing.Size(90, 20)
        Me.DtpDate.TabIndex = 130
        Me.DtpDate.Value = New Date(2010, 1, 5, 0, 0, 0, 0)
        '
        'cboMode
        '
        Me.cboMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboMode.FormattingEnabled = True
        Me.cboMode.Items.AddRange(New Object() {"CASH", "CREDIT"})
        Me.cboMode.Location = New System.Drawing.Point(57, 52)
        Me.cboMode.Name = "cboMode"
        Me.cboMode.Size = New System.Drawing.Size(71, 21)
        Me.cboMode.TabIndex = 116
        '
        'dtpDated
        '
        Me.dtpDated.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dtpDated.Controls.Add(Me.txtInvNo)
        Me.dtpDated.Controls.Add(Me.Label46)
        Me.dtpDated.Controls.Add(Me.txtPurNo)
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
        Me.dtpDated.Controls.Add(Me.DtpDate)
        Me.dtpDated.Controls.Add(Me.cboMode)
        Me.dtpDated.Controls.Add(Me.cboAccountName)
        Me.dtpDated.Controls.Add(Me.txtAddress1)
        Me.dtpDated.Controls.Add(Me.Label15)
        Me.dtpDated.Controls.Add(Me.cboSalesMan)
        Me.dtpDated.Controls.Add(Me.Label3)
        Me.dtpDated.Controls.Add(Me.Label7)
        Me.dtpDated.Location = New System.Drawing.Point(11, 27)
        Me.dtpDated.Name = "dtpDated"
        Me.dtpDated.Size = New System.Drawing.Size(690, 78)
        Me.dtpDated.TabIndex = 578
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(2, 7)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(49, 18)
        Me.Label46.TabIndex = 143
        Me.Label46.Text = "Pur No"
        '
        'txtPurNo
        '
        Me.txtPurNo.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtPurNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPurNo.Location = New System.Drawing.Point(52, 5)
        Me.txtPurNo.Name = "txtPurNo"
        Me.txtPurNo.ReadOnly = True
        Me.txtPurNo.Size = New System.Drawing.Size(59, 20)
        Me.txtPurNo.TabIndex = 142
        '
        'cboAccountName
        '
        Me.cboAccountName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboAccountName.FormattingEnabled = True
        Me.cboAccountName.Location = New System.Drawing.Point(107, 28)
        Me.cboAccountName.Name = "cboAccountName"
        Me.cboAccountName.Size = New System.Drawing.Size(223, 21)
        Me.cboAccountName.TabIndex = 119
        '
        'txtAddress1
        '
        Me.txtAddress1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAddress1.Location = New System.Drawing.Point(336, 29)
        Me.txtAddress1.Name = "txtAddress1"
        Me.txtAddress1.Size = New System.Drawing.Size(139, 20)
        Me.txtAddress1.TabIndex = 118
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(136, 52)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(70, 18)
        Me.Label15.TabIndex = 105
        Me.Label15.Text = "Sales Man"
        '
        'cboSalesMan
        '
        Me.cboSalesMan.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboSalesMan.FormattingEnabled = True
        Me.cboSalesMan.Location = New System.Drawing.Point(209, 52)
        Me.cboSalesMan.Name = "cboSalesMan"
        Me.cboSalesMan.Size = New System.Drawing.Size(121, 21)
        Me.cboSalesMan.TabIndex = 125
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(10, 52)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(41, 18)
        Me.Label3.TabIndex = 95
        Me.Label3.Text = "Mode"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(409, 5)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(63, 18)
        Me.Label7.TabIndex = 98
        Me.Label7.Text = "Due Date"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(101, 5)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(52, 18)
        Me.Label2.TabIndex = 576
        Me.Label2.Text = "A/c No"
        '
        'cboDetailsFrom
        '
        Me.cboDetailsFrom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboDetailsFrom.FormattingEnabled = True
        Me.cboDetailsFrom.Location = New System.Drawing.Point(360, 4)
        Me.cboDetailsFrom.Name = "cboDetailsFrom"
        Me.cboDetailsFrom.Size = New System.Drawing.Size(96, 21)
        Me.cboDetailsFrom.TabIndex = 613
        '
        'GroupTransfer
        '
        Me.GroupTransfer.Controls.Add(Me.Label62)
        Me.GroupTransfer.Controls.Add(Me.txtTransferInvNo)
        Me.GroupTransfer.Controls.Add(Me.cboAccountName2)
        Me.GroupTransfer.Controls.Add(Me.lblTransferMsg)
        Me.GroupTransfer.Controls.Add(Me.cboTransferMode)
        Me.GroupTransfer.Controls.Add(Me.Label61)
        Me.GroupTransfer.Controls.Add(Me.Label50)
        Me.GroupTransfer.Controls.Add(Me.Label51)
        Me.GroupTransfer.Controls.Add(Me.dtpTransferDate)
        Me.GroupTransfer.Controls.Add(Me.cmdExitTransfer)
        Me.GroupTransfer.Controls.Add(Me.cmdSure)
        Me.GroupTransfer.Controls.Add(Me.rdoNetSales)
        Me.GroupTransfer.Controls.Add(Me.rdoChallan)
        Me.GroupTransfer.Controls.Add(Me.rdoSales)
        Me.GroupTransfer.Controls.Add(Me.rdoInvoice)
        Me.GroupTransfer.Location = New System.Drawing.Point(14, 360)
        Me.GroupTransfer.Name = "GroupTransfer"
        Me.GroupTransfer.Size = New System.Drawing.Size(354, 140)
        Me.GroupTransfer.TabIndex = 614
        Me.GroupTransfer.TabStop = False
        Me.GroupTransfer.Text = "Transfer To"
        Me.GroupTransfer.Visible = False
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(97, 51)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(49, 18)
        Me.Label62.TabIndex = 574
        Me.Label62.Text = "Inv No"
        '
        'txtTransferInvNo
        '
        Me.txtTransferInvNo.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtTransferInvNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTransferInvNo.Location = New System.Drawing.Point(93, 71)
        Me.txtTransferInvNo.Name = "txtTransferInvNo"
        Me.txtTransferInvNo.ReadOnly = True
        Me.txtTransferInvNo.Size = New System.Drawing.Size(60, 20)
        Me.txtTransferInvNo.TabIndex = 575
        '
        'cboAccountName2
        '
        Me.cboAccountName2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboAccountName2.FormattingEnabled = True
        Me.cboAccountName2.Location = New System.Drawing.Point(7, 30)
        Me.cboAccountName2.Name = "cboAccountName2"
        Me.cboAccountName2.Size = New System.Drawing.Size(304, 21)
        Me.cboAccountName2.TabIndex = 567
        '
        'lblTransferMsg
        '
        Me.lblTransferMsg.AutoSize = True
        Me.lblTransferMsg.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransferMsg.Location = New System.Drawing.Point(101, 116)
        Me.lblTransferMsg.Name = "lblTransferMsg"
        Me.lblTransferMsg.Size = New System.Drawing.Size(100, 18)
        Me.lblTransferMsg.TabIndex = 573
        Me.lblTransferMsg.Text = "Transfer Mode"
        '
        'cboTransferMode
        '
        Me.cboTransferMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboTransferMode.FormattingEnabled = True
        Me.cboTransferMode.Items.AddRange(New Object() {"CASH", "CREDIT"})
        Me.cboTransferMode.Location = New System.Drawing.Point(264, 70)
        Me.cboTransferMode.Name = "cboTransferMode"
        Me.cboTransferMode.Size = New System.Drawing.Size(71, 21)
        Me.cboTransferMode.TabIndex = 572
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(252, 52)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(100, 18)
        Me.Label61.TabIndex = 571
        Me.Label61.Text = "Transfer Mode"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(157, 51)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(95, 18)
        Me.Label50.TabIndex = 570
        Me.Label50.Text = "Transfer Date"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(4, 13)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(275, 18)
        Me.Label51.TabIndex = 569
        Me.Label51.Text = "Select Accoun Name for Transfer Pack Slip"
        '
        'dtpTransferDate
        '
        Me.dtpTransferDate.CustomFormat = "dd/MM/yyyy"
        Me.dtpTransferDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpTransferDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpTransferDate.Location = New System.Drawing.Point(157, 71)
        Me.dtpTransferDate.Name = "dtpTransferDate"
        Me.dtpTransferDate.Size = New System.Drawing.Size(103, 20)
        Me.dtpTransferDate.TabIndex = 568
        Me.dtpTransferDate.Value = New Date(2010, 1, 5, 0, 0, 0, 0)
        '
        'cmdExitTransfer
        '
        Me.cmdExitTransfer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExitTransfer.Location = New System.Drawing.Point(224, 93)
        Me.cmdExitTransfer.Name = "cmdExitTransfer"
        Me.cmdExitTransfer.Size = New System.Drawing.Size(53, 23)
        Me.cmdExitTransfer.TabIndex = 566
        Me.cmdExitTransfer.Text = "E&xit"
        Me.cmdExitTransfer.UseVisualStyleBackColor = True
        '
        'cmdSure
        '
        Me.cmdSure.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSure.Location = New System.Drawing.Point(171, 93)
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
        Me.rdoSales.Size = New System.Drawing.Size(78, 17)
        Me.rdoSales.TabIndex = 3
        Me.rdoSales.TabStop = True
        Me.rdoSales.Text = "Purchase"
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
        'GroupLastSale
        '
        Me.GroupLastSale.Controls.Add(Me.txtLSScheme2)
        Me.GroupLastSale.Controls.Add(Me.txtLSRpl)
        Me.GroupLastSale.Controls.Add(Me.txtLSFree)
        Me.GroupLastSale.Controls.Add(Me.Label52)
        Me.GroupLastSale.Controls.Add(Me.Label53)
        Me.GroupLastSale.Controls.Add(Me.Label54)
        Me.GroupLastSale.Controls.Add(Me.txtLSQty)
        Me.GroupLastSale.Controls.Add(Me.Label55)
        Me.GroupLastSale.Controls.Add(Me.Label56)
        Me.GroupLastSale.Controls.Add(Me.Label57)
        Me.GroupLastSale.Controls.Add(Me.Label58)
        Me.GroupLastSale.Controls.Add(Me.txtLSScheme1)
        Me.GroupLastSale.Controls.Add(Me.Label59)
        Me.GroupLastSale.Controls.Add(Me.txtLSMrp)
        Me.GroupLastSale.Controls.Add(Me.txtLSRate)
        Me.GroupLastSale.Controls.Add(Me.txtLSInvNo)
        Me.GroupLastSale.Controls.Add(Me.DtpLSDate)
        Me.GroupLastSale.Controls.Add(Me.Label60)
        Me.GroupLastSale.Location = New System.Drawing.Point(123, 182)
        Me.GroupLastSale.Name = "GroupLastSale"
        Me.GroupLastSale.Size = New System.Drawing.Size(435, 71)
        Me.GroupLastSale.TabIndex = 615
        Me.GroupLastSale.TabStop = False
        Me.GroupLastSale.Text = "Last Purchase"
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
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(332, 12)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(27, 18)
        Me.Label52.TabIndex = 167
        Me.Label52.Text = "Rpl"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(299, 12)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(36, 18)
        Me.Label53.TabIndex = 166
        Me.Label53.Text = "Free"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(263, 12)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(31, 18)
        Me.Label54.TabIndex = 165
        Me.Label54.Text = "Qty"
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
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(371, 12)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(54, 18)
        Me.Label55.TabIndex = 160
        Me.Label55.Text = "Scheme"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(88, 12)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(44, 18)
        Me.Label56.TabIndex = 156
        Me.Label56.Text = "Dated"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(216, 13)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(35, 18)
        Me.Label57.TabIndex = 159
        Me.Label57.Text = "Rate"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(173, 13)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(32, 18)
        Me.Label58.TabIndex = 158
        Me.Label58.Text = "Mrp"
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
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(11, 14)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(49, 18)
        Me.Label59.TabIndex = 154
        Me.Label59.Text = "Inv No"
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
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.Red
        Me.Label60.Location = New System.Drawing.Point(389, 33)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(19, 21)
        Me.Label60.TabIndex = 164
        Me.Label60.Text = "+"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmdExitPrint
        '
        Me.cmdExitPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExitPrint.Location = New System.Drawing.Point(358, 469)
        Me.cmdExitPrint.Name = "cmdExitPrint"
        Me.cmdExitPrint.Size = New System.Drawing.Size(81, 23)
        Me.cmdExitPrint.TabIndex = 617
        Me.cmdExitPrint.Text = "E&xit"
        Me.cmdExitPrint.UseVisualStyleBackColor = True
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
        Me.gridLastRate.Location = New System.Drawing.Point(14, 334)
        Me.gridLastRate.Name = "gridLastRate"
        Me.gridLastRate.PreferredRowHeight = 30
        Me.gridLastRate.ReadOnly = True
        Me.gridLastRate.RowHeadersVisible = False
        Me.gridLastRate.RowHeaderWidth = 15
        Me.gridLastRate.Size = New System.Drawing.Size(680, 160)
        Me.gridLastRate.TabIndex = 616
        Me.gridLastRate.Visible = False
        '
        'LnkPaybleAmount
        '
        Me.LnkPaybleAmount.AutoSize = True
        Me.LnkPaybleAmount.BackColor = System.Drawing.Color.PowderBlue
        Me.LnkPaybleAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LnkPaybleAmount.LinkColor = System.Drawing.Color.Red
        Me.LnkPaybleAmount.Location = New System.Drawing.Point(198, 305)
        Me.LnkPaybleAmount.Name = "LnkPaybleAmount"
        Me.LnkPaybleAmount.Size = New System.Drawing.Size(45, 13)
        Me.LnkPaybleAmount.TabIndex = 620
        Me.LnkPaybleAmount.TabStop = True
        Me.LnkPaybleAmount.Text = "Payble"
        Me.LnkPaybleAmount.Visible = False
        '
        'LnkPaidAmount
        '
        Me.LnkPaidAmount.AutoSize = True
        Me.LnkPaidAmount.BackColor = System.Drawing.Color.PowderBlue
        Me.LnkPaidAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LnkPaidAmount.LinkColor = System.Drawing.Color.Red
        Me.LnkPaidAmount.Location = New System.Drawing.Point(350, 305)
        Me.LnkPaidAmount.Name = "LnkPaidAmount"
        Me.LnkPaidAmount.Size = New System.Drawing.Size(32, 13)
        Me.LnkPaidAmount.TabIndex = 619
        Me.LnkPaidAmount.TabStop = True
        Me.LnkPaidAmount.Text = "Paid"
        Me.LnkPaidAmount.Visible = False
        '
        'LnkBalance
        '
        Me.LnkBalance.AutoSize = True
        Me.LnkBalance.BackColor = System.Drawing.Color.PowderBlue
        Me.LnkBalance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LnkBalance.LinkColor = System.Drawing.Color.Red
        Me.LnkBalance.Location = New System.Drawing.Point(425, 305)
        Me.LnkBalance.Name = "LnkBalance"
        Me.LnkBalance.Size = New System.Drawing.Size(53, 13)
        Me.LnkBalance.TabIndex = 618
        Me.LnkBalance.TabStop = True
        Me.LnkBalance.Text = "Balance"
        Me.LnkBalance.Visible = False
        '
        'GroupSetSale
        '
        Me.GroupSetSale.Controls.Add(Me.txtBatchInInv)
        Me.GroupSetSale.Controls.Add(Me.Label72)
        Me.GroupSetSale.Controls.Add(Me.Label63)
        Me.GroupSetSale.Controls.Add(Me.txtSDisc)
        Me.GroupSetSale.Controls.Add(Me.txtSScheme2)
        Me.GroupSetSale.Controls.Add(Me.txtSSurcharge)
        Me.GroupSetSale.Controls.Add(Me.txtSExice)
        Me.GroupSetSale.Controls.Add(Me.Label64)
        Me.GroupSetSale.Controls.Add(Me.Label65)
        Me.GroupSetSale.Controls.Add(Me.Label66)
        Me.GroupSetSale.Controls.Add(Me.txtSCst)
        Me.GroupSetSale.Controls.Add(Me.Label67)
        Me.GroupSetSale.Controls.Add(Me.Label68)
        Me.GroupSetSale.Controls.Add(Me.Label69)
        Me.GroupSetSale.Controls.Add(Me.txtSScheme1)
        Me.GroupSetSale.Controls.Add(Me.Label70)
        Me.GroupSetSale.Controls.Add(Me.txtSPTS)
        Me.GroupSetSale.Controls.Add(Me.txtSPTR)
        Me.GroupSetSale.Controls.Add(Me.txtSPTD)
        Me.GroupSetSale.Controls.Add(Me.Label71)
        Me.GroupSetSale.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupSetSale.Location = New System.Drawing.Point(122, 223)
        Me.GroupSetSale.Name = "GroupSetSale"
        Me.GroupSetSale.Size = New System.Drawing.Size(467, 65)
        Me.GroupSetSale.TabIndex = 621
        Me.GroupSetSale.TabStop = False
        Me.GroupSetSale.Text = "Set information for sale"
        Me.GroupSetSale.Visible = False
        '
        'txtBatchInInv
        '
        Me.txtBatchInInv.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBatchInInv.Location = New System.Drawing.Point(433, 34)
        Me.txtBatchInInv.MaxLength = 1
        Me.txtBatchInInv.Name = "txtBatchInInv"
        Me.txtBatchInInv.Size = New System.Drawing.Size(22, 20)
        Me.txtBatchInInv.TabIndex = 175
        Me.txtBatchInInv.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(420, 12)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(46, 18)
        Me.Label72.TabIndex = 174
        Me.Label72.Text = "In Inv"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(141, 13)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(71, 18)
        Me.Label63.TabIndex = 172
        Me.Label63.Text = "Sales Disc"
        '
        'txtSDisc
        '
        Me.txtSDisc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSDisc.Location = New System.Drawing.Point(153, 34)
        Me.txtSDisc.Name = "txtSDisc"
        Me.txtSDisc.Size = New System.Drawing.Size(48, 20)
        Me.txtSDisc.TabIndex = 173
        Me.txtSDisc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSScheme2
        '
        Me.txtSScheme2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSScheme2.Location = New System.Drawing.Point(246, 34)
        Me.txtSScheme2.Name = "txtSScheme2"
        Me.txtSScheme2.Size = New System.Drawing.Size(22, 20)
        Me.txtSScheme2.TabIndex = 171
        Me.txtSScheme2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSSurcharge
        '
        Me.txtSSurcharge.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSSurcharge.Location = New System.Drawing.Point(359, 34)
        Me.txtSSurcharge.Name = "txtSSurcharge"
        Me.txtSSurcharge.Size = New System.Drawing.Size(47, 20)
        Me.txtSSurcharge.TabIndex = 169
        Me.txtSSurcharge.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSExice
        '
        Me.txtSExice.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSExice.Location = New System.Drawing.Point(311, 34)
        Me.txtSExice.Name = "txtSExice"
        Me.txtSExice.Size = New System.Drawing.Size(42, 20)
        Me.txtSExice.TabIndex = 168
        Me.txtSExice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(351, 12)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(71, 18)
        Me.Label64.TabIndex = 167
        Me.Label64.Text = "Surcharge"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(309, 12)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(42, 18)
        Me.Label65.TabIndex = 166
        Me.Label65.Text = "Exice"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(278, 13)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(27, 18)
        Me.Label66.TabIndex = 165
        Me.Label66.Text = "Cst"
        '
        'txtSCst
        '
        Me.txtSCst.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSCst.Location = New System.Drawing.Point(272, 34)
        Me.txtSCst.Name = "txtSCst"
        Me.txtSCst.Size = New System.Drawing.Size(38, 20)
        Me.txtSCst.TabIndex = 170
        Me.txtSCst.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(212, 12)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(54, 18)
        Me.Label67.TabIndex = 160
        Me.Label67.Text = "Scheme"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(106, 13)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(32, 18)
        Me.Label68.TabIndex = 159
        Me.Label68.Text = "PTR"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(63, 13)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(33, 18)
        Me.Label69.TabIndex = 158
        Me.Label69.Text = "PTS"
        '
        'txtSScheme1
        '
        Me.txtSScheme1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSScheme1.Location = New System.Drawing.Point(204, 34)
        Me.txtSScheme1.Name = "txtSScheme1"
        Me.txtSScheme1.Size = New System.Drawing.Size(27, 20)
        Me.txtSScheme1.TabIndex = 163
        Me.txtSScheme1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(11, 14)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(33, 18)
        Me.Label70.TabIndex = 154
        Me.Label70.Text = "PTD"
        '
        'txtSPTS
        '
        Me.txtSPTS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSPTS.Location = New System.Drawing.Point(54, 34)
        Me.txtSPTS.Name = "txtSPTS"
        Me.txtSPTS.Size = New System.Drawing.Size(47, 20)
        Me.txtSPTS.TabIndex = 161
        Me.txtSPTS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSPTR
        '
        Me.txtSPTR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSPTR.Location = New System.Drawing.Point(102, 34)
        Me.txtSPTR.Name = "txtSPTR"
        Me.txtSPTR.Size = New System.Drawing.Size(48, 20)
        Me.txtSPTR.TabIndex = 162
        Me.txtSPTR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSPTD
        '
        Me.txtSPTD.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtSPTD.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSPTD.Location = New System.Drawing.Point(7, 34)
        Me.txtSPTD.Name = "txtSPTD"
        Me.txtSPTD.Size = New System.Drawing.Size(46, 20)
        Me.txtSPTD.TabIndex = 155
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.Red
        Me.Label71.Location = New System.Drawing.Point(230, 33)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(19, 21)
        Me.Label71.TabIndex = 164
        Me.Label71.Text = "+"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtAllSalesInInv
        '
        Me.txtAllSalesInInv.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAllSalesInInv.Location = New System.Drawing.Point(575, 3)
        Me.txtAllSalesInInv.MaxLength = 1
        Me.txtAllSalesInInv.Name = "txtAllSalesInInv"
        Me.txtAllSalesInInv.Size = New System.Drawing.Size(24, 20)
        Me.txtAllSalesInInv.TabIndex = 623
        Me.txtAllSalesInInv.Visible = False
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(465, 4)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(104, 18)
        Me.Label73.TabIndex = 622
        Me.Label73.Text = "All Sales In Inv"
        Me.Label73.Visible = False
        '
        'cmdRptUpdate
        '
        Me.cmdRptUpdate.BackColor = System.Drawing.Color.Transparent
        Me.cmdRptUpdate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRptUpdate.Location = New System.Drawing.Point(239, 2)
        Me.cmdRptUpdate.Name = "cmdRptUpdate"
        Me.cmdRptUpdate.Size = New System.Drawing.Size(107, 24)
        Me.cmdRptUpdate.TabIndex = 1022
        Me.cmdRptUpdate.Text = "Update Inv No"
        Me.cmdRptUpdate.UseVisualStyleBackColor = False
        '
        'frmPurchase
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdExit
        Me.ClientSize = New System.Drawing.Size(808, 578)
        Me.Controls.Add(Me.cmdRptUpdate)
        Me.Controls.Add(Me.txtAllSalesInInv)
        Me.Controls.Add(Me.Label73)
        Me.Controls.Add(Me.GroupSetSale)
        Me.Controls.Add(Me.LnkPaybleAmount)
        Me.Controls.Add(Me.LnkPaidAmount)
        Me.Controls.Add(Me.LnkBalance)
        Me.Controls.Add(Me.gridLastRate)
        Me.Controls.Add(Me.cmdExitPrint)
        Me.Controls.Add(Me.GroupLastSale)
        Me.Controls.Add(Me.GroupTransfer)
        Me.Controls.Add(Me.cboDetailsFrom)
        Me.Controls.Add(Me.gridRegister)
        Me.Controls.Add(Me.cmdVisible)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.cboUpdate)
        Me.Controls.Add(Me.cmdTodayRegister)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.cmdLastInv)
        Me.Controls.Add(Me.cmdOutstanding)
        Me.Controls.Add(Me.cmdRegister)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.txtExp)
        Me.Controls.Add(Me.txtBatchNo)
        Me.Controls.Add(Me.txtMrp)
        Me.Controls.Add(Me.txtAccountNo)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.txtRate)
        Me.Controls.Add(Me.txtQty)
        Me.Controls.Add(Me.cboSeries)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.txtScheme1)
        Me.Controls.Add(Me.txtRpl)
        Me.Controls.Add(Me.txtFree)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.dtpDated)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.Panel2)
        Me.Name = "frmPurchase"
        Me.Text = "Purchase"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.gridRegister, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridBatch, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.gridDetails, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.dtpDated.ResumeLayout(False)
        Me.dtpDated.PerformLayout()
        Me.GroupTransfer.ResumeLayout(False)
        Me.GroupTransfer.PerformLayout()
        Me.GroupLastSale.ResumeLayout(False)
        Me.GroupLastSale.PerformLayout()
        CType(Me.gridLastRate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupSetSale.ResumeLayout(False)
        Me.GroupSetSale.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
