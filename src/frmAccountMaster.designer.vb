Partial Class frmAccountMaster
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAccountMaster))
        Me.cmdExit = New System.Windows.Forms.Button
        Me.cmdGrid = New System.Windows.Forms.Button
        Me.cmdDelete = New System.Windows.Forms.Button
        Me.cmdSubmit = New System.Windows.Forms.Button
        Me.cmdUpdate = New System.Windows.Forms.Button
        Me.cmdNew = New System.Windows.Forms.Button
        Me.txtRemarks = New System.Windows.Forms.TextBox
        Me.txtCrAmt = New System.Windows.Forms.TextBox
        Me.txtDrAmt = New System.Windows.Forms.TextBox
        Me.txtInvNo = New System.Windows.Forms.TextBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.dtpOpDate = New System.Windows.Forms.DateTimePicker
        Me.txtContact1 = New System.Windows.Forms.TextBox
        Me.txtRefrenceBy = New System.Windows.Forms.TextBox
        Me.txtAddress2 = New System.Windows.Forms.TextBox
        Me.txtAddress1 = New System.Windows.Forms.TextBox
        Me.cboUpdate = New System.Windows.Forms.ComboBox
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.gridDues = New System.Windows.Forms.DataGrid
        Me.cmdAdd = New System.Windows.Forms.Button
        Me.cmdModify = New System.Windows.Forms.Button
        Me.cmdOk = New System.Windows.Forms.Button
        Me.txtNameToPrint = New System.Windows.Forms.TextBox
        Me.txtName = New System.Windows.Forms.TextBox
        Me.cboBillingOn = New System.Windows.Forms.ComboBox
        Me.txtCode = New System.Windows.Forms.TextBox
        Me.txtNo = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label30 = New System.Windows.Forms.Label
        Me.txtProprietor = New System.Windows.Forms.TextBox
        Me.txtLastRate = New System.Windows.Forms.TextBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.txtMarzine = New System.Windows.Forms.TextBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.txtAreaSl = New System.Windows.Forms.TextBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.cboType = New System.Windows.Forms.ComboBox
        Me.grpHistory = New System.Windows.Forms.GroupBox
        Me.cmdOut = New System.Windows.Forms.Button
        Me.txtHistory = New System.Windows.Forms.TextBox
        Me.cmdHistory = New System.Windows.Forms.Button
        Me.txtCst = New System.Windows.Forms.TextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.txtCreditAllow = New System.Windows.Forms.TextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtPartner = New System.Windows.Forms.TextBox
        Me.cboStation = New System.Windows.Forms.ComboBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.txtVehicleNo = New System.Windows.Forms.TextBox
        Me.Label50 = New System.Windows.Forms.Label
        Me.txtContactNo = New System.Windows.Forms.TextBox
        Me.Label49 = New System.Windows.Forms.Label
        Me.txtTransport = New System.Windows.Forms.TextBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.txtBank = New System.Windows.Forms.TextBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.txtBillsForLocking = New System.Windows.Forms.TextBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.txtLockingDays = New System.Windows.Forms.TextBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.txtCreditDays = New System.Windows.Forms.TextBox
        Me.Label44 = New System.Windows.Forms.Label
        Me.txtCreditLimit = New System.Windows.Forms.TextBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.txtEmail = New System.Windows.Forms.TextBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.txtFaxNo = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.txtContact3 = New System.Windows.Forms.TextBox
        Me.txtContact2 = New System.Windows.Forms.TextBox
        Me.txtPinCode = New System.Windows.Forms.TextBox
        Me.txtState = New System.Windows.Forms.TextBox
        Me.txtDistric = New System.Windows.Forms.TextBox
        Me.txtCity = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtCreditDisc = New System.Windows.Forms.TextBox
        Me.txtCashDisc = New System.Windows.Forms.TextBox
        Me.txtTinNo = New System.Windows.Forms.TextBox
        Me.txtDlNo = New System.Windows.Forms.TextBox
        Me.cboSalesMan = New System.Windows.Forms.ComboBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.cboGroup = New System.Windows.Forms.ComboBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.dtpDueDate = New System.Windows.Forms.DateTimePicker
        Me.dtpDated = New System.Windows.Forms.DateTimePicker
        Me.cmdOut2 = New System.Windows.Forms.Button
        Me.dtpOpDate2 = New System.Windows.Forms.DateTimePicker
        Me.txt = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.cboStatus = New System.Windows.Forms.ComboBox
        Me.gridView = New System.Windows.Forms.DataGrid
        Me.rdoOrderByStation = New System.Windows.Forms.RadioButton
        Me.rdoOrderByGroup = New System.Windows.Forms.RadioButton
        Me.rdoOrderBySalesMan = New System.Windows.Forms.RadioButton
        Me.rdoOrderByStatus = New System.Windows.Forms.RadioButton
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.cmdPrint = New System.Windows.Forms.Button
        Me.cmdClose = New System.Windows.Forms.Button
        Me.lblMsg = New System.Windows.Forms.Label
        Me.rdoOrderByBillingOn = New System.Windows.Forms.RadioButton
        Me.rdoOrderByName = New System.Windows.Forms.RadioButton
        Me.txtPrefix = New System.Windows.Forms.TextBox
        Me.Label33 = New System.Windows.Forms.Label
        CType(Me.gridDues, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.grpHistory.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.gridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdExit
        '
        Me.cmdExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExit.Location = New System.Drawing.Point(301, 11)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(44, 23)
        Me.cmdExit.TabIndex = 162
        Me.cmdExit.Text = "E&xit"
        Me.cmdExit.UseVisualStyleBackColor = True
        '
        'cmdGrid
        '
        Me.cmdGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGrid.Location = New System.Drawing.Point(264, 192)
        Me.cmdGrid.Name = "cmdGrid"
        Me.cmdGrid.Size = New System.Drawing.Size(46, 23)
        Me.cmdGrid.TabIndex = 161
        Me.cmdGrid.Text = "&Grid"
        Me.cmdGrid.UseVisualStyleBackColor = True
        '
        'cmdDelete
        '
        Me.cmdDelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDelete.Location = New System.Drawing.Point(141, 192)
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.Size = New System.Drawing.Size(58, 23)
        Me.cmdDelete.TabIndex = 160
        Me.cmdDelete.Text = "&Delete"
        Me.cmdDelete.UseVisualStyleBackColor = True
        '
        'cmdSubmit
        '
        Me.cmdSubmit.Enabled = False
        Me.cmdSubmit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSubmit.Location = New System.Drawing.Point(204, 192)
        Me.cmdSubmit.Name = "cmdSubmit"
        Me.cmdSubmit.Size = New System.Drawing.Size(54, 23)
        Me.cmdSubmit.TabIndex = 159
        Me.cmdSubmit.Text = "&Submit"
        Me.cmdSubmit.UseVisualStyleBackColor = True
        '
        'cmdUpdate
        '
        Me.cmdUpdate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdUpdate.Location = New System.Drawing.Point(76, 192)
        Me.cmdUpdate.Name = "cmdUpdate"
        Me.cmdUpdate.Size = New System.Drawing.Size(59, 23)
        Me.cmdUpdate.TabIndex = 158
        Me.cmdUpdate.Text = "&Update"
        Me.cmdUpdate.UseVisualStyleBackColor = True
        '
        'cmdNew
        '
        Me.cmdNew.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdNew.Location = New System.Drawing.Point(21, 192)
        Me.cmdNew.Name = "cmdNew"
        Me.cmdNew.Size = New System.Drawing.Size(50, 23)
        Me.cmdNew.TabIndex = 0
        Me.cmdNew.Text = "&New"
        Me.cmdNew.UseVisualStyleBackColor = True
        '
        'txtRemarks
        '
        Me.txtRemarks.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRemarks.Location = New System.Drawing.Point(418, 257)
        Me.txtRemarks.Name = "txtRemarks"
        Me.txtRemarks.Size = New System.Drawing.Size(82, 20)
        Me.txtRemarks.TabIndex = 148
        '
        'txtCrAmt
        '
        Me.txtCrAmt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCrAmt.Location = New System.Drawing.Point(338, 27)
        Me.txtCrAmt.Name = "txtCrAmt"
        Me.txtCrAmt.Size = New System.Drawing.Size(59, 20)
        Me.txtCrAmt.TabIndex = 147
        Me.txtCrAmt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDrAmt
        '
        Me.txtDrAmt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDrAmt.Location = New System.Drawing.Point(273, 27)
        Me.txtDrAmt.Name = "txtDrAmt"
        Me.txtDrAmt.Size = New System.Drawing.Size(60, 20)
        Me.txtDrAmt.TabIndex = 146
        Me.txtDrAmt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtInvNo
        '
        Me.txtInvNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInvNo.Location = New System.Drawing.Point(21, 257)
        Me.txtInvNo.Name = "txtInvNo"
        Me.txtInvNo.Size = New System.Drawing.Size(69, 20)
        Me.txtInvNo.TabIndex = 143
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(490, 4)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(112, 18)
        Me.Label29.TabIndex = 139
        Me.Label29.Text = "Transaction Date"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(422, 4)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(58, 18)
        Me.Label28.TabIndex = 138
        Me.Label28.Text = "Remarks"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(342, 4)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(55, 18)
        Me.Label27.TabIndex = 137
        Me.Label27.Text = "Cr. Amt."
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(277, 4)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(56, 18)
        Me.Label26.TabIndex = 136
        Me.Label26.Text = "Dr. Amt."
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(193, 4)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(63, 18)
        Me.Label25.TabIndex = 135
        Me.Label25.Text = "Due Date"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(110, 234)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(44, 18)
        Me.Label24.TabIndex = 134
        Me.Label24.Text = "Dated"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(33, 234)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(49, 18)
        Me.Label23.TabIndex = 133
        Me.Label23.Text = "Inv No"
        '
        'dtpOpDate
        '
        Me.dtpOpDate.CustomFormat = "dd-MMM-yy"
        Me.dtpOpDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpOpDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpOpDate.Location = New System.Drawing.Point(137, 107)
        Me.dtpOpDate.Name = "dtpOpDate"
        Me.dtpOpDate.Size = New System.Drawing.Size(93, 20)
        Me.dtpOpDate.TabIndex = 132
        Me.dtpOpDate.Value = New Date(2010, 1, 5, 0, 0, 0, 0)
        '
        'txtContact1
        '
        Me.txtContact1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtContact1.Location = New System.Drawing.Point(74, 155)
        Me.txtContact1.Name = "txtContact1"
        Me.txtContact1.Size = New System.Drawing.Size(76, 20)
        Me.txtContact1.TabIndex = 131
        Me.txtContact1.Visible = False
        '
        'txtRefrenceBy
        '
        Me.txtRefrenceBy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRefrenceBy.Location = New System.Drawing.Point(367, 129)
        Me.txtRefrenceBy.Name = "txtRefrenceBy"
        Me.txtRefrenceBy.Size = New System.Drawing.Size(142, 20)
        Me.txtRefrenceBy.TabIndex = 130
        Me.txtRefrenceBy.Visible = False
        '
        'txtAddress2
        '
        Me.txtAddress2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAddress2.Location = New System.Drawing.Point(267, 106)
        Me.txtAddress2.Name = "txtAddress2"
        Me.txtAddress2.Size = New System.Drawing.Size(123, 20)
        Me.txtAddress2.TabIndex = 129
        Me.txtAddress2.Visible = False
        '
        'txtAddress1
        '
        Me.txtAddress1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAddress1.Location = New System.Drawing.Point(80, 75)
        Me.txtAddress1.Name = "txtAddress1"
        Me.txtAddress1.Size = New System.Drawing.Size(257, 20)
        Me.txtAddress1.TabIndex = 128
        '
        'cboUpdate
        '
        Me.cboUpdate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboUpdate.FormattingEnabled = True
        Me.cboUpdate.Location = New System.Drawing.Point(370, 95)
        Me.cboUpdate.Name = "cboUpdate"
        Me.cboUpdate.Size = New System.Drawing.Size(317, 21)
        Me.cboUpdate.TabIndex = 168
        '
        'cmdCancel
        '
        Me.cmdCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancel.Location = New System.Drawing.Point(604, 192)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(59, 23)
        Me.cmdCancel.TabIndex = 166
        Me.cmdCancel.Text = "&Cancel"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'gridDues
        '
        Me.gridDues.BackColor = System.Drawing.SystemColors.Control
        Me.gridDues.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.gridDues.CaptionFont = New System.Drawing.Font("Arial", 9.75!)
        Me.gridDues.CaptionVisible = False
        Me.gridDues.DataMember = ""
        Me.gridDues.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.gridDues.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.gridDues.Location = New System.Drawing.Point(2, 54)
        Me.gridDues.Name = "gridDues"
        Me.gridDues.PreferredRowHeight = 30
        Me.gridDues.ReadOnly = True
        Me.gridDues.RowHeadersVisible = False
        Me.gridDues.RowHeaderWidth = 15
        Me.gridDues.Size = New System.Drawing.Size(647, 166)
        Me.gridDues.TabIndex = 521
        '
        'cmdAdd
        '
        Me.cmdAdd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAdd.Location = New System.Drawing.Point(489, 192)
        Me.cmdAdd.Name = "cmdAdd"
        Me.cmdAdd.Size = New System.Drawing.Size(46, 23)
        Me.cmdAdd.TabIndex = 164
        Me.cmdAdd.Text = "&Add"
        Me.cmdAdd.UseVisualStyleBackColor = True
        '
        'cmdModify
        '
        Me.cmdModify.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdModify.Location = New System.Drawing.Point(540, 192)
        Me.cmdModify.Name = "cmdModify"
        Me.cmdModify.Size = New System.Drawing.Size(59, 23)
        Me.cmdModify.TabIndex = 165
        Me.cmdModify.Text = "&Modify"
        Me.cmdModify.UseVisualStyleBackColor = True
        '
        'cmdOk
        '
        Me.cmdOk.Enabled = False
        Me.cmdOk.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOk.Location = New System.Drawing.Point(607, 25)
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.Size = New System.Drawing.Size(42, 22)
        Me.cmdOk.TabIndex = 522
        Me.cmdOk.Text = "&Ok"
        Me.cmdOk.UseVisualStyleBackColor = True
        '
        'txtNameToPrint
        '
        Me.txtNameToPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNameToPrint.Location = New System.Drawing.Point(373, 63)
        Me.txtNameToPrint.Name = "txtNameToPrint"
        Me.txtNameToPrint.Size = New System.Drawing.Size(128, 20)
        Me.txtNameToPrint.TabIndex = 120
        Me.txtNameToPrint.Visible = False
        '
        'txtName
        '
        Me.txtName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtName.Location = New System.Drawing.Point(98, 74)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(253, 20)
        Me.txtName.TabIndex = 119
        '
        'cboBillingOn
        '
        Me.cboBillingOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboBillingOn.FormattingEnabled = True
        Me.cboBillingOn.Location = New System.Drawing.Point(579, 38)
        Me.cboBillingOn.Name = "cboBillingOn"
        Me.cboBillingOn.Size = New System.Drawing.Size(62, 21)
        Me.cboBillingOn.TabIndex = 118
        Me.cboBillingOn.Visible = False
        '
        'txtCode
        '
        Me.txtCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCode.Location = New System.Drawing.Point(51, 9)
        Me.txtCode.Name = "txtCode"
        Me.txtCode.Size = New System.Drawing.Size(40, 20)
        Me.txtCode.TabIndex = 116
        '
        'txtNo
        '
        Me.txtNo.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNo.Location = New System.Drawing.Point(273, 6)
        Me.txtNo.Name = "txtNo"
        Me.txtNo.ReadOnly = True
        Me.txtNo.Size = New System.Drawing.Size(63, 20)
        Me.txtNo.TabIndex = 115
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(27, 105)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(58, 18)
        Me.Label22.TabIndex = 114
        Me.Label22.Text = "Address"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(464, 80)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(76, 18)
        Me.Label20.TabIndex = 111
        Me.Label20.Text = "Credit Disc"
        Me.Label20.Visible = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(167, 163)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(55, 18)
        Me.Label19.TabIndex = 110
        Me.Label19.Text = "Pincode"
        Me.Label19.Visible = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(291, 161)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(83, 18)
        Me.Label18.TabIndex = 109
        Me.Label18.Text = "Refrence By"
        Me.Label18.Visible = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(14, 155)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(54, 18)
        Me.Label17.TabIndex = 108
        Me.Label17.Text = "Contact"
        Me.Label17.Visible = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(131, 112)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(49, 18)
        Me.Label16.TabIndex = 107
        Me.Label16.Text = "Tin No"
        Me.Label16.Visible = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(361, 80)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(66, 18)
        Me.Label14.TabIndex = 105
        Me.Label14.Text = "Cash Disc"
        Me.Label14.Visible = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(27, 112)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(42, 18)
        Me.Label13.TabIndex = 104
        Me.Label13.Text = "Dl No"
        Me.Label13.Visible = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(27, 162)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(41, 18)
        Me.Label12.TabIndex = 103
        Me.Label12.Text = "State"
        Me.Label12.Visible = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(262, 35)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(94, 18)
        Me.Label11.TabIndex = 102
        Me.Label11.Text = "Name To Print"
        Me.Label11.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(25, 74)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(68, 18)
        Me.Label6.TabIndex = 98
        Me.Label6.Text = "A/c Name"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(16, 106)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(89, 18)
        Me.Label5.TabIndex = 97
        Me.Label5.Text = "Opening Date"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(13, 12)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(38, 18)
        Me.Label4.TabIndex = 96
        Me.Label4.Text = "Code"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(512, 39)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(67, 18)
        Me.Label3.TabIndex = 95
        Me.Label3.Text = "Billing On"
        Me.Label3.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(217, 6)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(52, 18)
        Me.Label2.TabIndex = 94
        Me.Label2.Text = "A/c No"
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label30)
        Me.Panel1.Controls.Add(Me.txtProprietor)
        Me.Panel1.Controls.Add(Me.txtLastRate)
        Me.Panel1.Controls.Add(Me.Label36)
        Me.Panel1.Controls.Add(Me.txtMarzine)
        Me.Panel1.Controls.Add(Me.Label35)
        Me.Panel1.Controls.Add(Me.txtAreaSl)
        Me.Panel1.Controls.Add(Me.Label34)
        Me.Panel1.Controls.Add(Me.cboType)
        Me.Panel1.Controls.Add(Me.grpHistory)
        Me.Panel1.Controls.Add(Me.cmdHistory)
        Me.Panel1.Controls.Add(Me.txtCst)
        Me.Panel1.Controls.Add(Me.Label32)
        Me.Panel1.Controls.Add(Me.txtCreditAllow)
        Me.Panel1.Controls.Add(Me.Label31)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.txtPartner)
        Me.Panel1.Controls.Add(Me.cboStation)
        Me.Panel1.Controls.Add(Me.Label21)
        Me.Panel1.Controls.Add(Me.txtVehicleNo)
        Me.Panel1.Controls.Add(Me.Label50)
        Me.Panel1.Controls.Add(Me.txtContactNo)
        Me.Panel1.Controls.Add(Me.Label49)
        Me.Panel1.Controls.Add(Me.txtTransport)
        Me.Panel1.Controls.Add(Me.Label48)
        Me.Panel1.Controls.Add(Me.txtBank)
        Me.Panel1.Controls.Add(Me.Label47)
        Me.Panel1.Controls.Add(Me.txtBillsForLocking)
        Me.Panel1.Controls.Add(Me.Label46)
        Me.Panel1.Controls.Add(Me.txtLockingDays)
        Me.Panel1.Controls.Add(Me.Label45)
        Me.Panel1.Controls.Add(Me.txtCreditDays)
        Me.Panel1.Controls.Add(Me.Label44)
        Me.Panel1.Controls.Add(Me.txtCreditLimit)
        Me.Panel1.Controls.Add(Me.Label43)
        Me.Panel1.Controls.Add(Me.txtEmail)
        Me.Panel1.Controls.Add(Me.Label42)
        Me.Panel1.Controls.Add(Me.txtFaxNo)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.txtContact3)
        Me.Panel1.Controls.Add(Me.txtContact2)
        Me.Panel1.Controls.Add(Me.txtPinCode)
        Me.Panel1.Controls.Add(Me.txtState)
        Me.Panel1.Controls.Add(Me.txtDistric)
        Me.Panel1.Controls.Add(Me.txtCity)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.dtpOpDate)
        Me.Panel1.Controls.Add(Me.txtCreditDisc)
        Me.Panel1.Controls.Add(Me.txtCashDisc)
        Me.Panel1.Controls.Add(Me.txtTinNo)
        Me.Panel1.Controls.Add(Me.txtDlNo)
        Me.Panel1.Controls.Add(Me.cboSalesMan)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.cboGroup)
        Me.Panel1.Controls.Add(Me.Label41)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.txtCode)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.Label20)
        Me.Panel1.Controls.Add(Me.txtAddress1)
        Me.Panel1.Controls.Add(Me.txtAddress2)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.txtRefrenceBy)
        Me.Panel1.Controls.Add(Me.txtContact1)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Location = New System.Drawing.Point(12, 29)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(350, 142)
        Me.Panel1.TabIndex = 113
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(292, 68)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(70, 18)
        Me.Label30.TabIndex = 161
        Me.Label30.Text = "Proprietor"
        Me.Label30.Visible = False
        '
        'txtProprietor
        '
        Me.txtProprietor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtProprietor.Location = New System.Drawing.Point(366, 68)
        Me.txtProprietor.Name = "txtProprietor"
        Me.txtProprietor.Size = New System.Drawing.Size(172, 20)
        Me.txtProprietor.TabIndex = 162
        Me.txtProprietor.Visible = False
        '
        'txtLastRate
        '
        Me.txtLastRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLastRate.Location = New System.Drawing.Point(698, 154)
        Me.txtLastRate.MaxLength = 1
        Me.txtLastRate.Name = "txtLastRate"
        Me.txtLastRate.Size = New System.Drawing.Size(28, 20)
        Me.txtLastRate.TabIndex = 555
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(680, 132)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(64, 18)
        Me.Label36.TabIndex = 554
        Me.Label36.Text = "Last Rate"
        '
        'txtMarzine
        '
        Me.txtMarzine.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMarzine.Location = New System.Drawing.Point(688, 106)
        Me.txtMarzine.Name = "txtMarzine"
        Me.txtMarzine.Size = New System.Drawing.Size(49, 20)
        Me.txtMarzine.TabIndex = 553
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(685, 85)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(57, 18)
        Me.Label35.TabIndex = 552
        Me.Label35.Text = "Marzine"
        '
        'txtAreaSl
        '
        Me.txtAreaSl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAreaSl.Location = New System.Drawing.Point(688, 59)
        Me.txtAreaSl.MaxLength = 3
        Me.txtAreaSl.Name = "txtAreaSl"
        Me.txtAreaSl.Size = New System.Drawing.Size(49, 20)
        Me.txtAreaSl.TabIndex = 551
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(685, 37)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(57, 18)
        Me.Label34.TabIndex = 550
        Me.Label34.Text = "Area SL"
        '
        'cboType
        '
        Me.cboType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboType.FormattingEnabled = True
        Me.cboType.Items.AddRange(New Object() {"M/s", "Dr."})
        Me.cboType.Location = New System.Drawing.Point(628, 8)
        Me.cboType.Name = "cboType"
        Me.cboType.Size = New System.Drawing.Size(54, 21)
        Me.cboType.TabIndex = 549
        Me.cboType.Visible = False
        '
        'grpHistory
        '
        Me.grpHistory.Controls.Add(Me.cmdOut)
        Me.grpHistory.Controls.Add(Me.txtHistory)
        Me.grpHistory.Location = New System.Drawing.Point(361, -1)
        Me.grpHistory.Name = "grpHistory"
        Me.grpHistory.Size = New System.Drawing.Size(323, 175)
        Me.grpHistory.TabIndex = 548
        Me.grpHistory.TabStop = False
        Me.grpHistory.Text = "History"
        Me.grpHistory.Visible = False
        '
        'cmdOut
        '
        Me.cmdOut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOut.Location = New System.Drawing.Point(153, 149)
        Me.cmdOut.Name = "cmdOut"
        Me.cmdOut.Size = New System.Drawing.Size(42, 22)
        Me.cmdOut.TabIndex = 170
        Me.cmdOut.Text = "&Out"
        Me.cmdOut.UseVisualStyleBackColor = True
        '
        'txtHistory
        '
        Me.txtHistory.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHistory.Location = New System.Drawing.Point(6, 17)
        Me.txtHistory.MaxLength = 254
        Me.txtHistory.Multiline = True
        Me.txtHistory.Name = "txtHistory"
        Me.txtHistory.Size = New System.Drawing.Size(307, 132)
        Me.txtHistory.TabIndex = 134
        '
        'cmdHistory
        '
        Me.cmdHistory.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdHistory.Location = New System.Drawing.Point(511, 128)
        Me.cmdHistory.Name = "cmdHistory"
        Me.cmdHistory.Size = New System.Drawing.Size(24, 22)
        Me.cmdHistory.TabIndex = 169
        Me.cmdHistory.Text = "&H"
        Me.cmdHistory.UseVisualStyleBackColor = True
        Me.cmdHistory.Visible = False
        '
        'txtCst
        '
        Me.txtCst.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCst.Location = New System.Drawing.Point(314, 81)
        Me.txtCst.Name = "txtCst"
        Me.txtCst.Size = New System.Drawing.Size(44, 20)
        Me.txtCst.TabIndex = 168
        Me.txtCst.Visible = False
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(265, 81)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(48, 18)
        Me.Label32.TabIndex = 167
        Me.Label32.Text = "Cst No"
        Me.Label32.Visible = False
        '
        'txtCreditAllow
        '
        Me.txtCreditAllow.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCreditAllow.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCreditAllow.Location = New System.Drawing.Point(660, 81)
        Me.txtCreditAllow.MaxLength = 1
        Me.txtCreditAllow.Name = "txtCreditAllow"
        Me.txtCreditAllow.Size = New System.Drawing.Size(22, 20)
        Me.txtCreditAllow.TabIndex = 166
        Me.txtCreditAllow.Visible = False
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(578, 81)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(84, 18)
        Me.Label31.TabIndex = 165
        Me.Label31.Text = "Credit Allow"
        Me.Label31.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(263, 58)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 18)
        Me.Label1.TabIndex = 163
        Me.Label1.Text = "Partner"
        Me.Label1.Visible = False
        '
        'txtPartner
        '
        Me.txtPartner.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPartner.Location = New System.Drawing.Point(333, 56)
        Me.txtPartner.Name = "txtPartner"
        Me.txtPartner.Size = New System.Drawing.Size(154, 20)
        Me.txtPartner.TabIndex = 164
        Me.txtPartner.Visible = False
        '
        'cboStation
        '
        Me.cboStation.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboStation.FormattingEnabled = True
        Me.cboStation.Location = New System.Drawing.Point(562, 58)
        Me.cboStation.Name = "cboStation"
        Me.cboStation.Size = New System.Drawing.Size(120, 21)
        Me.cboStation.TabIndex = 159
        Me.cboStation.Visible = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(493, 59)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(52, 18)
        Me.Label21.TabIndex = 158
        Me.Label21.Text = "Station"
        Me.Label21.Visible = False
        '
        'txtVehicleNo
        '
        Me.txtVehicleNo.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtVehicleNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVehicleNo.Location = New System.Drawing.Point(495, 206)
        Me.txtVehicleNo.Name = "txtVehicleNo"
        Me.txtVehicleNo.Size = New System.Drawing.Size(87, 20)
        Me.txtVehicleNo.TabIndex = 157
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(412, 206)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(73, 18)
        Me.Label50.TabIndex = 156
        Me.Label50.Text = "Vehicle No"
        '
        'txtContactNo
        '
        Me.txtContactNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtContactNo.Location = New System.Drawing.Point(314, 206)
        Me.txtContactNo.Name = "txtContactNo"
        Me.txtContactNo.Size = New System.Drawing.Size(87, 20)
        Me.txtContactNo.TabIndex = 155
        Me.txtContactNo.Visible = False
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(231, 206)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(75, 18)
        Me.Label49.TabIndex = 154
        Me.Label49.Text = "Contact No"
        Me.Label49.Visible = False
        '
        'txtTransport
        '
        Me.txtTransport.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTransport.Location = New System.Drawing.Point(87, 206)
        Me.txtTransport.Name = "txtTransport"
        Me.txtTransport.Size = New System.Drawing.Size(135, 20)
        Me.txtTransport.TabIndex = 153
        Me.txtTransport.Visible = False
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(14, 206)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(68, 18)
        Me.Label48.TabIndex = 152
        Me.Label48.Text = "Transport"
        Me.Label48.Visible = False
        '
        'txtBank
        '
        Me.txtBank.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBank.Location = New System.Drawing.Point(450, 180)
        Me.txtBank.Name = "txtBank"
        Me.txtBank.Size = New System.Drawing.Size(144, 20)
        Me.txtBank.TabIndex = 151
        Me.txtBank.Visible = False
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(409, 180)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(37, 18)
        Me.Label47.TabIndex = 150
        Me.Label47.Text = "Bank"
        Me.Label47.Visible = False
        '
        'txtBillsForLocking
        '
        Me.txtBillsForLocking.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBillsForLocking.Location = New System.Drawing.Point(376, 180)
        Me.txtBillsForLocking.MaxLength = 1
        Me.txtBillsForLocking.Name = "txtBillsForLocking"
        Me.txtBillsForLocking.Size = New System.Drawing.Size(26, 20)
        Me.txtBillsForLocking.TabIndex = 149
        Me.txtBillsForLocking.Visible = False
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(265, 180)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(109, 18)
        Me.Label46.TabIndex = 148
        Me.Label46.Text = "Bills For Locking"
        Me.Label46.Visible = False
        '
        'txtLockingDays
        '
        Me.txtLockingDays.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLockingDays.Location = New System.Drawing.Point(239, 180)
        Me.txtLockingDays.Name = "txtLockingDays"
        Me.txtLockingDays.Size = New System.Drawing.Size(26, 20)
        Me.txtLockingDays.TabIndex = 147
        Me.txtLockingDays.Visible = False
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(150, 180)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(87, 18)
        Me.Label45.TabIndex = 146
        Me.Label45.Text = "Locking Days"
        Me.Label45.Visible = False
        '
        'txtCreditDays
        '
        Me.txtCreditDays.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCreditDays.Location = New System.Drawing.Point(97, 180)
        Me.txtCreditDays.Name = "txtCreditDays"
        Me.txtCreditDays.Size = New System.Drawing.Size(52, 20)
        Me.txtCreditDays.TabIndex = 145
        Me.txtCreditDays.Visible = False
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(14, 180)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(79, 18)
        Me.Label44.TabIndex = 144
        Me.Label44.Text = "Credit Days"
        Me.Label44.Visible = False
        '
        'txtCreditLimit
        '
        Me.txtCreditLimit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCreditLimit.Location = New System.Drawing.Point(603, 155)
        Me.txtCreditLimit.Name = "txtCreditLimit"
        Me.txtCreditLimit.Size = New System.Drawing.Size(75, 20)
        Me.txtCreditLimit.TabIndex = 143
        Me.txtCreditLimit.Visible = False
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(515, 156)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(79, 18)
        Me.Label43.TabIndex = 142
        Me.Label43.Text = "Credit Limit"
        Me.Label43.Visible = False
        '
        'txtEmail
        '
        Me.txtEmail.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmail.Location = New System.Drawing.Point(376, 155)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(133, 20)
        Me.txtEmail.TabIndex = 141
        Me.txtEmail.Visible = False
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(323, 155)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(47, 18)
        Me.Label42.TabIndex = 140
        Me.Label42.Text = "E-Mail"
        Me.Label42.Visible = False
        '
        'txtFaxNo
        '
        Me.txtFaxNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFaxNo.Location = New System.Drawing.Point(588, 130)
        Me.txtFaxNo.Name = "txtFaxNo"
        Me.txtFaxNo.Size = New System.Drawing.Size(90, 20)
        Me.txtFaxNo.TabIndex = 139
        Me.txtFaxNo.Visible = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(534, 131)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(52, 18)
        Me.Label15.TabIndex = 138
        Me.Label15.Text = "Fax No"
        Me.Label15.Visible = False
        '
        'txtContact3
        '
        Me.txtContact3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtContact3.Location = New System.Drawing.Point(238, 155)
        Me.txtContact3.Name = "txtContact3"
        Me.txtContact3.Size = New System.Drawing.Size(76, 20)
        Me.txtContact3.TabIndex = 137
        Me.txtContact3.Visible = False
        '
        'txtContact2
        '
        Me.txtContact2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtContact2.Location = New System.Drawing.Point(156, 155)
        Me.txtContact2.Name = "txtContact2"
        Me.txtContact2.Size = New System.Drawing.Size(76, 20)
        Me.txtContact2.TabIndex = 136
        Me.txtContact2.Visible = False
        '
        'txtPinCode
        '
        Me.txtPinCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPinCode.Location = New System.Drawing.Point(208, 132)
        Me.txtPinCode.Name = "txtPinCode"
        Me.txtPinCode.Size = New System.Drawing.Size(63, 20)
        Me.txtPinCode.TabIndex = 135
        Me.txtPinCode.Visible = False
        '
        'txtState
        '
        Me.txtState.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtState.Location = New System.Drawing.Point(56, 131)
        Me.txtState.Name = "txtState"
        Me.txtState.Size = New System.Drawing.Size(93, 20)
        Me.txtState.TabIndex = 134
        Me.txtState.Visible = False
        '
        'txtDistric
        '
        Me.txtDistric.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDistric.Location = New System.Drawing.Point(588, 106)
        Me.txtDistric.Name = "txtDistric"
        Me.txtDistric.Size = New System.Drawing.Size(90, 20)
        Me.txtDistric.TabIndex = 133
        Me.txtDistric.Visible = False
        '
        'txtCity
        '
        Me.txtCity.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCity.Location = New System.Drawing.Point(437, 104)
        Me.txtCity.Name = "txtCity"
        Me.txtCity.Size = New System.Drawing.Size(86, 20)
        Me.txtCity.TabIndex = 132
        Me.txtCity.Visible = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(400, 104)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(32, 18)
        Me.Label9.TabIndex = 130
        Me.Label9.Text = "City"
        Me.Label9.Visible = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(533, 105)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(49, 18)
        Me.Label10.TabIndex = 131
        Me.Label10.Text = "Distric"
        Me.Label10.Visible = False
        '
        'txtCreditDisc
        '
        Me.txtCreditDisc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCreditDisc.Location = New System.Drawing.Point(541, 80)
        Me.txtCreditDisc.Name = "txtCreditDisc"
        Me.txtCreditDisc.Size = New System.Drawing.Size(34, 20)
        Me.txtCreditDisc.TabIndex = 125
        Me.txtCreditDisc.Visible = False
        '
        'txtCashDisc
        '
        Me.txtCashDisc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCashDisc.Location = New System.Drawing.Point(428, 80)
        Me.txtCashDisc.Name = "txtCashDisc"
        Me.txtCashDisc.Size = New System.Drawing.Size(36, 20)
        Me.txtCashDisc.TabIndex = 124
        Me.txtCashDisc.Visible = False
        '
        'txtTinNo
        '
        Me.txtTinNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTinNo.Location = New System.Drawing.Point(170, 82)
        Me.txtTinNo.Name = "txtTinNo"
        Me.txtTinNo.Size = New System.Drawing.Size(87, 20)
        Me.txtTinNo.TabIndex = 123
        Me.txtTinNo.Visible = False
        '
        'txtDlNo
        '
        Me.txtDlNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDlNo.Location = New System.Drawing.Point(61, 82)
        Me.txtDlNo.Name = "txtDlNo"
        Me.txtDlNo.Size = New System.Drawing.Size(53, 20)
        Me.txtDlNo.TabIndex = 122
        Me.txtDlNo.Visible = False
        '
        'cboSalesMan
        '
        Me.cboSalesMan.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboSalesMan.FormattingEnabled = True
        Me.cboSalesMan.Location = New System.Drawing.Point(561, 33)
        Me.cboSalesMan.Name = "cboSalesMan"
        Me.cboSalesMan.Size = New System.Drawing.Size(121, 21)
        Me.cboSalesMan.TabIndex = 121
        Me.cboSalesMan.Visible = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(490, 35)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(70, 18)
        Me.Label8.TabIndex = 120
        Me.Label8.Text = "Sales Man"
        Me.Label8.Visible = False
        '
        'cboGroup
        '
        Me.cboGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboGroup.FormattingEnabled = True
        Me.cboGroup.Items.AddRange(New Object() {"Sundry Creditor"})
        Me.cboGroup.Location = New System.Drawing.Point(132, 10)
        Me.cboGroup.Name = "cboGroup"
        Me.cboGroup.Size = New System.Drawing.Size(129, 21)
        Me.cboGroup.TabIndex = 119
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(91, 11)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(44, 18)
        Me.Label41.TabIndex = 118
        Me.Label41.Text = "Group"
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.dtpDueDate)
        Me.Panel2.Controls.Add(Me.dtpDated)
        Me.Panel2.Controls.Add(Me.cmdOut2)
        Me.Panel2.Controls.Add(Me.cmdOk)
        Me.Panel2.Controls.Add(Me.gridDues)
        Me.Panel2.Controls.Add(Me.dtpOpDate2)
        Me.Panel2.Controls.Add(Me.Label29)
        Me.Panel2.Controls.Add(Me.Label28)
        Me.Panel2.Controls.Add(Me.Label26)
        Me.Panel2.Controls.Add(Me.Label27)
        Me.Panel2.Controls.Add(Me.txtDrAmt)
        Me.Panel2.Controls.Add(Me.txtCrAmt)
        Me.Panel2.Controls.Add(Me.Label25)
        Me.Panel2.Location = New System.Drawing.Point(14, 229)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(657, 230)
        Me.Panel2.TabIndex = 156
        '
        'dtpDueDate
        '
        Me.dtpDueDate.CustomFormat = "dd-MMM-yy"
        Me.dtpDueDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpDueDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDueDate.Location = New System.Drawing.Point(179, 27)
        Me.dtpDueDate.Name = "dtpDueDate"
        Me.dtpDueDate.Size = New System.Drawing.Size(93, 20)
        Me.dtpDueDate.TabIndex = 525
        Me.dtpDueDate.Value = New Date(2010, 1, 5, 0, 0, 0, 0)
        '
        'dtpDated
        '
        Me.dtpDated.CustomFormat = "dd-MMM-yy"
        Me.dtpDated.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpDated.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDated.Location = New System.Drawing.Point(79, 27)
        Me.dtpDated.Name = "dtpDated"
        Me.dtpDated.Size = New System.Drawing.Size(94, 20)
        Me.dtpDated.TabIndex = 524
        Me.dtpDated.Value = New Date(2010, 1, 5, 0, 0, 0, 0)
        '
        'cmdOut2
        '
        Me.cmdOut2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOut2.Location = New System.Drawing.Point(607, 2)
        Me.cmdOut2.Name = "cmdOut2"
        Me.cmdOut2.Size = New System.Drawing.Size(42, 22)
        Me.cmdOut2.TabIndex = 523
        Me.cmdOut2.Text = "&Out"
        Me.cmdOut2.UseVisualStyleBackColor = True
        '
        'dtpOpDate2
        '
        Me.dtpOpDate2.CustomFormat = "dd-MMM-yy"
        Me.dtpOpDate2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpOpDate2.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpOpDate2.Location = New System.Drawing.Point(499, 28)
        Me.dtpOpDate2.Name = "dtpOpDate2"
        Me.dtpOpDate2.Size = New System.Drawing.Size(93, 20)
        Me.dtpOpDate2.TabIndex = 60
        Me.dtpOpDate2.Value = New Date(2010, 1, 5, 0, 0, 0, 0)
        '
        'txt
        '
        Me.txt.AutoSize = True
        Me.txt.Font = New System.Drawing.Font("Comic Sans MS", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt.ForeColor = System.Drawing.Color.Maroon
        Me.txt.Location = New System.Drawing.Point(0, -2)
        Me.txt.Name = "txt"
        Me.txt.Size = New System.Drawing.Size(175, 30)
        Me.txt.TabIndex = 93
        Me.txt.Text = "Account Master"
        '
        'GroupBox2
        '
        Me.GroupBox2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox2.Location = New System.Drawing.Point(482, 182)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(188, 37)
        Me.GroupBox2.TabIndex = 167
        Me.GroupBox2.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cmdExit)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox1.Location = New System.Drawing.Point(14, 181)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(351, 38)
        Me.GroupBox1.TabIndex = 163
        Me.GroupBox1.TabStop = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(365, 39)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(47, 18)
        Me.Label7.TabIndex = 99
        Me.Label7.Text = "Status"
        Me.Label7.Visible = False
        '
        'cboStatus
        '
        Me.cboStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboStatus.FormattingEnabled = True
        Me.cboStatus.Items.AddRange(New Object() {"Continue", "Discontinue"})
        Me.cboStatus.Location = New System.Drawing.Point(412, 38)
        Me.cboStatus.Name = "cboStatus"
        Me.cboStatus.Size = New System.Drawing.Size(100, 21)
        Me.cboStatus.TabIndex = 117
        Me.cboStatus.Visible = False
        '
        'gridView
        '
        Me.gridView.BackColor = System.Drawing.SystemColors.Control
        Me.gridView.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.gridView.CaptionFont = New System.Drawing.Font("Arial", 9.75!)
        Me.gridView.CaptionVisible = False
        Me.gridView.DataMember = ""
        Me.gridView.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.gridView.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.gridView.Location = New System.Drawing.Point(5, 27)
        Me.gridView.Name = "gridView"
        Me.gridView.PreferredRowHeight = 30
        Me.gridView.ReadOnly = True
        Me.gridView.RowHeadersVisible = False
        Me.gridView.RowHeaderWidth = 15
        Me.gridView.Size = New System.Drawing.Size(767, 424)
        Me.gridView.TabIndex = 537
        Me.gridView.Visible = False
        '
        'rdoOrderByStation
        '
        Me.rdoOrderByStation.AutoSize = True
        Me.rdoOrderByStation.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdoOrderByStation.Location = New System.Drawing.Point(183, 468)
        Me.rdoOrderByStation.Name = "rdoOrderByStation"
        Me.rdoOrderByStation.Size = New System.Drawing.Size(79, 19)
        Me.rdoOrderByStation.TabIndex = 539
        Me.rdoOrderByStation.TabStop = True
        Me.rdoOrderByStation.Text = "By Station"
        Me.rdoOrderByStation.UseVisualStyleBackColor = True
        Me.rdoOrderByStation.Visible = False
        '
        'rdoOrderByGroup
        '
        Me.rdoOrderByGroup.AutoSize = True
        Me.rdoOrderByGroup.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdoOrderByGroup.Location = New System.Drawing.Point(20, 467)
        Me.rdoOrderByGroup.Name = "rdoOrderByGroup"
        Me.rdoOrderByGroup.Size = New System.Drawing.Size(72, 19)
        Me.rdoOrderByGroup.TabIndex = 541
        Me.rdoOrderByGroup.TabStop = True
        Me.rdoOrderByGroup.Text = "By Group"
        Me.rdoOrderByGroup.UseVisualStyleBackColor = True
        Me.rdoOrderByGroup.Visible = False
        '
        'rdoOrderBySalesMan
        '
        Me.rdoOrderBySalesMan.AutoSize = True
        Me.rdoOrderBySalesMan.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdoOrderBySalesMan.Location = New System.Drawing.Point(612, 469)
        Me.rdoOrderBySalesMan.Name = "rdoOrderBySalesMan"
        Me.rdoOrderBySalesMan.Size = New System.Drawing.Size(94, 19)
        Me.rdoOrderBySalesMan.TabIndex = 540
        Me.rdoOrderBySalesMan.TabStop = True
        Me.rdoOrderBySalesMan.Text = "By Sales Man"
        Me.rdoOrderBySalesMan.UseVisualStyleBackColor = True
        Me.rdoOrderBySalesMan.Visible = False
        '
        'rdoOrderByStatus
        '
        Me.rdoOrderByStatus.AutoSize = True
        Me.rdoOrderByStatus.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdoOrderByStatus.Location = New System.Drawing.Point(100, 468)
        Me.rdoOrderByStatus.Name = "rdoOrderByStatus"
        Me.rdoOrderByStatus.Size = New System.Drawing.Size(74, 19)
        Me.rdoOrderByStatus.TabIndex = 538
        Me.rdoOrderByStatus.TabStop = True
        Me.rdoOrderByStatus.Text = "By Status"
        Me.rdoOrderByStatus.UseVisualStyleBackColor = True
        Me.rdoOrderByStatus.Visible = False
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.GroupBox3.Controls.Add(Me.cmdPrint)
        Me.GroupBox3.Controls.Add(Me.cmdClose)
        Me.GroupBox3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox3.Location = New System.Drawing.Point(269, 446)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(153, 42)
        Me.GroupBox3.TabIndex = 543
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Visible = False
        '
        'cmdPrint
        '
        Me.cmdPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPrint.Location = New System.Drawing.Point(6, 13)
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.Size = New System.Drawing.Size(70, 23)
        Me.cmdPrint.TabIndex = 524
        Me.cmdPrint.Text = "&Print"
        Me.cmdPrint.UseVisualStyleBackColor = True
        '
        'cmdClose
        '
        Me.cmdClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClose.Location = New System.Drawing.Point(82, 13)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(65, 23)
        Me.cmdClose.TabIndex = 161
        Me.cmdClose.Text = "&Close"
        Me.cmdClose.UseVisualStyleBackColor = True
        '
        'lblMsg
        '
        Me.lblMsg.AutoSize = True
        Me.lblMsg.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMsg.Location = New System.Drawing.Point(274, 468)
        Me.lblMsg.Name = "lblMsg"
        Me.lblMsg.Size = New System.Drawing.Size(48, 18)
        Me.lblMsg.TabIndex = 544
        Me.lblMsg.Text = "lblMsg"
        '
        'rdoOrderByBillingOn
        '
        Me.rdoOrderByBillingOn.AutoSize = True
        Me.rdoOrderByBillingOn.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdoOrderByBillingOn.Location = New System.Drawing.Point(511, 469)
        Me.rdoOrderByBillingOn.Name = "rdoOrderByBillingOn"
        Me.rdoOrderByBillingOn.Size = New System.Drawing.Size(92, 19)
        Me.rdoOrderByBillingOn.TabIndex = 545
        Me.rdoOrderByBillingOn.TabStop = True
        Me.rdoOrderByBillingOn.Text = "By Billing On"
        Me.rdoOrderByBillingOn.UseVisualStyleBackColor = True
        Me.rdoOrderByBillingOn.Visible = False
        '
        'rdoOrderByName
        '
        Me.rdoOrderByName.AutoSize = True
        Me.rdoOrderByName.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdoOrderByName.Location = New System.Drawing.Point(431, 470)
        Me.rdoOrderByName.Name = "rdoOrderByName"
        Me.rdoOrderByName.Size = New System.Drawing.Size(70, 19)
        Me.rdoOrderByName.TabIndex = 546
        Me.rdoOrderByName.TabStop = True
        Me.rdoOrderByName.Text = "By Name"
        Me.rdoOrderByName.UseVisualStyleBackColor = True
        Me.rdoOrderByName.Visible = False
        '
        'txtPrefix
        '
        Me.txtPrefix.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtPrefix.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPrefix.Location = New System.Drawing.Point(322, 38)
        Me.txtPrefix.MaxLength = 4
        Me.txtPrefix.Name = "txtPrefix"
        Me.txtPrefix.Size = New System.Drawing.Size(43, 20)
        Me.txtPrefix.TabIndex = 548
        Me.txtPrefix.Visible = False
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(276, 38)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(47, 18)
        Me.Label33.TabIndex = 547
        Me.Label33.Text = "Prefix"
        Me.Label33.Visible = False
        '
        'frmAccountMaster
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdExit
        Me.ClientSize = New System.Drawing.Size(804, 578)
        Me.Controls.Add(Me.rdoOrderByName)
        Me.Controls.Add(Me.rdoOrderByBillingOn)
        Me.Controls.Add(Me.gridView)
        Me.Controls.Add(Me.rdoOrderByStation)
        Me.Controls.Add(Me.rdoOrderByGroup)
        Me.Controls.Add(Me.rdoOrderBySalesMan)
        Me.Controls.Add(Me.rdoOrderByStatus)
        Me.Controls.Add(Me.cmdGrid)
        Me.Controls.Add(Me.cmdDelete)
        Me.Controls.Add(Me.txtNo)
        Me.Controls.Add(Me.cmdSubmit)
        Me.Controls.Add(Me.cmdUpdate)
        Me.Controls.Add(Me.cmdNew)
        Me.Controls.Add(Me.txtRemarks)
        Me.Controls.Add(Me.txtInvNo)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.cboUpdate)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdAdd)
        Me.Controls.Add(Me.cmdModify)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.cboBillingOn)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.txt)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.lblMsg)
        Me.Controls.Add(Me.txtNameToPrint)
        Me.Controls.Add(Me.txtPrefix)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.cboStatus)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmAccountMaster"
        Me.Text = "Account"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.gridDues, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.grpHistory.ResumeLayout(False)
        Me.grpHistory.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.gridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
