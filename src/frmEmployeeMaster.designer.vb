Partial Class frmEmployeeMaster
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEmployeeMaster))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.txtPrefix = New System.Windows.Forms.TextBox
        Me.cboCategory = New System.Windows.Forms.ComboBox
        Me.txtBranchName = New System.Windows.Forms.TextBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.dtpJDate = New System.Windows.Forms.DateTimePicker
        Me.txtBankName = New System.Windows.Forms.TextBox
        Me.txtBasicPay = New System.Windows.Forms.TextBox
        Me.txtDA = New System.Windows.Forms.TextBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.txtTotalWorkExperience = New System.Windows.Forms.TextBox
        Me.txtResearchExperience = New System.Windows.Forms.TextBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.txtBankAcNo = New System.Windows.Forms.TextBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.txtAreaOfSpecialization = New System.Windows.Forms.TextBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.txtTeacherExperience = New System.Windows.Forms.TextBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.txtOtherQualification = New System.Windows.Forms.TextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.txtPGDegree = New System.Windows.Forms.TextBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.txtUGDegree = New System.Windows.Forms.TextBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.txtHandicapped = New System.Windows.Forms.TextBox
        Me.txtDDegree = New System.Windows.Forms.TextBox
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.txtPFNumber = New System.Windows.Forms.TextBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.txtSalaryMode = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.txtCourse = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.txtPayScale = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.txtFax = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.txtMobile = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.txtEmail = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.txtLandLine = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtPAN = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtSTDCode = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.txtCaste = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtPostalCode = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtCity = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtAddress2 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtAddress1 = New System.Windows.Forms.TextBox
        Me.txtState = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.cboGender = New System.Windows.Forms.ComboBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.cboTittle = New System.Windows.Forms.ComboBox
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.txtSurname = New System.Windows.Forms.TextBox
        Me.Label59 = New System.Windows.Forms.Label
        Me.txtMiddle = New System.Windows.Forms.TextBox
        Me.Label58 = New System.Windows.Forms.Label
        Me.txtFirst = New System.Windows.Forms.TextBox
        Me.txtReligion = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.dtpDOB = New System.Windows.Forms.DateTimePicker
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtMother = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtFather = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtEntryNo = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.dtpDated = New System.Windows.Forms.DateTimePicker
        Me.txtProgramme = New System.Windows.Forms.TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.txtAppointmentType = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.txtFacultyType = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.txtGrossPay = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.txtExactDesignation = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.txtAppointmentFTPT = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmdGrid = New System.Windows.Forms.Button
        Me.cmdDelete = New System.Windows.Forms.Button
        Me.cmdSubmit = New System.Windows.Forms.Button
        Me.cmdUpdate = New System.Windows.Forms.Button
        Me.cmdNew = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.cmdOut2 = New System.Windows.Forms.Button
        Me.cmdExit = New System.Windows.Forms.Button
        Me.gridView = New System.Windows.Forms.DataGrid
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.cmdPrint = New System.Windows.Forms.Button
        Me.cmdClose = New System.Windows.Forms.Button
        Me.lblMsg = New System.Windows.Forms.Label
        Me.cboUpdate = New System.Windows.Forms.ComboBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.txtOtherAllowances = New System.Windows.Forms.TextBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.txtHRA = New System.Windows.Forms.TextBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.txtAppliedToAICTE = New System.Windows.Forms.TextBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.txtWorkWithAICTE = New System.Windows.Forms.TextBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.txtFYCS = New System.Windows.Forms.TextBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.txtFYCSTeacher = New System.Windows.Forms.TextBox
        Me.txtNoOfDStudents = New System.Windows.Forms.TextBox
        Me.Label49 = New System.Windows.Forms.Label
        Me.txtFYTeacher = New System.Windows.Forms.TextBox
        Me.Label50 = New System.Windows.Forms.Label
        Me.txtMinorityIndicator = New System.Windows.Forms.TextBox
        Me.Label51 = New System.Windows.Forms.Label
        Me.txtIPublications = New System.Windows.Forms.TextBox
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.txtNoOfPGProjects = New System.Windows.Forms.TextBox
        Me.Label55 = New System.Windows.Forms.Label
        Me.txtPatents = New System.Windows.Forms.TextBox
        Me.Label56 = New System.Windows.Forms.Label
        Me.txtNationalPublications = New System.Windows.Forms.TextBox
        Me.Label57 = New System.Windows.Forms.Label
        Me.txtIFSCCode = New System.Windows.Forms.TextBox
        Me.Label62 = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.gridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.txtPrefix)
        Me.Panel1.Controls.Add(Me.cboCategory)
        Me.Panel1.Controls.Add(Me.txtBranchName)
        Me.Panel1.Controls.Add(Me.Label41)
        Me.Panel1.Controls.Add(Me.dtpJDate)
        Me.Panel1.Controls.Add(Me.txtBankName)
        Me.Panel1.Controls.Add(Me.txtBasicPay)
        Me.Panel1.Controls.Add(Me.txtDA)
        Me.Panel1.Controls.Add(Me.Label45)
        Me.Panel1.Controls.Add(Me.Label38)
        Me.Panel1.Controls.Add(Me.Label44)
        Me.Panel1.Controls.Add(Me.txtTotalWorkExperience)
        Me.Panel1.Controls.Add(Me.txtResearchExperience)
        Me.Panel1.Controls.Add(Me.Label40)
        Me.Panel1.Controls.Add(Me.txtBankAcNo)
        Me.Panel1.Controls.Add(Me.Label39)
        Me.Panel1.Controls.Add(Me.Label35)
        Me.Panel1.Controls.Add(Me.txtAreaOfSpecialization)
        Me.Panel1.Controls.Add(Me.Label36)
        Me.Panel1.Controls.Add(Me.txtTeacherExperience)
        Me.Panel1.Controls.Add(Me.Label37)
        Me.Panel1.Controls.Add(Me.txtOtherQualification)
        Me.Panel1.Controls.Add(Me.Label32)
        Me.Panel1.Controls.Add(Me.txtPGDegree)
        Me.Panel1.Controls.Add(Me.Label33)
        Me.Panel1.Controls.Add(Me.txtUGDegree)
        Me.Panel1.Controls.Add(Me.Label34)
        Me.Panel1.Controls.Add(Me.txtHandicapped)
        Me.Panel1.Controls.Add(Me.txtDDegree)
        Me.Panel1.Controls.Add(Me.Label52)
        Me.Panel1.Controls.Add(Me.Label29)
        Me.Panel1.Controls.Add(Me.txtPFNumber)
        Me.Panel1.Controls.Add(Me.Label30)
        Me.Panel1.Controls.Add(Me.Label31)
        Me.Panel1.Controls.Add(Me.txtSalaryMode)
        Me.Panel1.Controls.Add(Me.Label24)
        Me.Panel1.Controls.Add(Me.txtCourse)
        Me.Panel1.Controls.Add(Me.Label28)
        Me.Panel1.Controls.Add(Me.txtPayScale)
        Me.Panel1.Controls.Add(Me.Label21)
        Me.Panel1.Controls.Add(Me.txtFax)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.txtMobile)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.txtEmail)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.txtLandLine)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.txtPAN)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.txtSTDCode)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.txtCaste)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.txtPostalCode)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.txtCity)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.txtAddress2)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.txtAddress1)
        Me.Panel1.Controls.Add(Me.txtState)
        Me.Panel1.Controls.Add(Me.Label26)
        Me.Panel1.Controls.Add(Me.cboGender)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.cboTittle)
        Me.Panel1.Controls.Add(Me.Label61)
        Me.Panel1.Controls.Add(Me.Label60)
        Me.Panel1.Controls.Add(Me.txtSurname)
        Me.Panel1.Controls.Add(Me.Label59)
        Me.Panel1.Controls.Add(Me.txtMiddle)
        Me.Panel1.Controls.Add(Me.Label58)
        Me.Panel1.Controls.Add(Me.txtFirst)
        Me.Panel1.Controls.Add(Me.txtReligion)
        Me.Panel1.Controls.Add(Me.Label25)
        Me.Panel1.Controls.Add(Me.dtpDOB)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.txtMother)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.txtFather)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.txtEntryNo)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.dtpDated)
        Me.Panel1.Location = New System.Drawing.Point(58, 31)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(630, 396)
        Me.Panel1.TabIndex = 47
        '
        'txtPrefix
        '
        Me.txtPrefix.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPrefix.Location = New System.Drawing.Point(434, 4)
        Me.txtPrefix.MaxLength = 5
        Me.txtPrefix.Name = "txtPrefix"
        Me.txtPrefix.Size = New System.Drawing.Size(49, 20)
        Me.txtPrefix.TabIndex = 704
        '
        'cboCategory
        '
        Me.cboCategory.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCategory.FormattingEnabled = True
        Me.cboCategory.Items.AddRange(New Object() {"Teaching", "Non-Teaching"})
        Me.cboCategory.Location = New System.Drawing.Point(321, 5)
        Me.cboCategory.Name = "cboCategory"
        Me.cboCategory.Size = New System.Drawing.Size(110, 21)
        Me.cboCategory.TabIndex = 703
        '
        'txtBranchName
        '
        Me.txtBranchName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBranchName.Location = New System.Drawing.Point(420, 369)
        Me.txtBranchName.Name = "txtBranchName"
        Me.txtBranchName.Size = New System.Drawing.Size(166, 20)
        Me.txtBranchName.TabIndex = 702
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(294, 370)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(120, 18)
        Me.Label41.TabIndex = 701
        Me.Label41.Text = "Bank Branch Name"
        '
        'dtpJDate
        '
        Me.dtpJDate.CustomFormat = "dd-MMM-yyyy"
        Me.dtpJDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpJDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpJDate.Location = New System.Drawing.Point(318, 252)
        Me.dtpJDate.Name = "dtpJDate"
        Me.dtpJDate.Size = New System.Drawing.Size(111, 20)
        Me.dtpJDate.TabIndex = 700
        '
        'txtBankName
        '
        Me.txtBankName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBankName.Location = New System.Drawing.Point(105, 368)
        Me.txtBankName.Name = "txtBankName"
        Me.txtBankName.Size = New System.Drawing.Size(183, 20)
        Me.txtBankName.TabIndex = 699
        '
        'txtBasicPay
        '
        Me.txtBasicPay.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtBasicPay.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBasicPay.Location = New System.Drawing.Point(509, 205)
        Me.txtBasicPay.Name = "txtBasicPay"
        Me.txtBasicPay.Size = New System.Drawing.Size(77, 20)
        Me.txtBasicPay.TabIndex = 175
        '
        'txtDA
        '
        Me.txtDA.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtDA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDA.Location = New System.Drawing.Point(81, 227)
        Me.txtDA.Name = "txtDA"
        Me.txtDA.Size = New System.Drawing.Size(91, 20)
        Me.txtDA.TabIndex = 177
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(439, 205)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(65, 18)
        Me.Label45.TabIndex = 174
        Me.Label45.Text = "Basic Pay"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(28, 369)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(74, 18)
        Me.Label38.TabIndex = 698
        Me.Label38.Text = "Bank Name"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(28, 228)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(58, 18)
        Me.Label44.TabIndex = 176
        Me.Label44.Text = "Oth. Ext"
        '
        'txtTotalWorkExperience
        '
        Me.txtTotalWorkExperience.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalWorkExperience.Location = New System.Drawing.Point(539, 322)
        Me.txtTotalWorkExperience.MaxLength = 2
        Me.txtTotalWorkExperience.Name = "txtTotalWorkExperience"
        Me.txtTotalWorkExperience.Size = New System.Drawing.Size(47, 20)
        Me.txtTotalWorkExperience.TabIndex = 697
        '
        'txtResearchExperience
        '
        Me.txtResearchExperience.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtResearchExperience.Location = New System.Drawing.Point(223, 345)
        Me.txtResearchExperience.MaxLength = 2
        Me.txtResearchExperience.Name = "txtResearchExperience"
        Me.txtResearchExperience.Size = New System.Drawing.Size(94, 20)
        Me.txtResearchExperience.TabIndex = 695
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(28, 346)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(183, 18)
        Me.Label40.TabIndex = 694
        Me.Label40.Text = "Research Experience in Year"
        '
        'txtBankAcNo
        '
        Me.txtBankAcNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBankAcNo.Location = New System.Drawing.Point(420, 346)
        Me.txtBankAcNo.Name = "txtBankAcNo"
        Me.txtBankAcNo.Size = New System.Drawing.Size(166, 20)
        Me.txtBankAcNo.TabIndex = 693
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(330, 322)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(203, 18)
        Me.Label39.TabIndex = 696
        Me.Label39.Text = "Total Work Experience in Years"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(330, 347)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(85, 18)
        Me.Label35.TabIndex = 692
        Me.Label35.Text = "Bank A/c No"
        '
        'txtAreaOfSpecialization
        '
        Me.txtAreaOfSpecialization.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAreaOfSpecialization.Location = New System.Drawing.Point(175, 299)
        Me.txtAreaOfSpecialization.Name = "txtAreaOfSpecialization"
        Me.txtAreaOfSpecialization.Size = New System.Drawing.Size(411, 20)
        Me.txtAreaOfSpecialization.TabIndex = 691
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(27, 299)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(145, 18)
        Me.Label36.TabIndex = 690
        Me.Label36.Text = "Area of Specialization"
        '
        'txtTeacherExperience
        '
        Me.txtTeacherExperience.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTeacherExperience.Location = New System.Drawing.Point(224, 321)
        Me.txtTeacherExperience.MaxLength = 2
        Me.txtTeacherExperience.Name = "txtTeacherExperience"
        Me.txtTeacherExperience.Size = New System.Drawing.Size(93, 20)
        Me.txtTeacherExperience.TabIndex = 689
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(27, 321)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(189, 18)
        Me.Label37.TabIndex = 688
        Me.Label37.Text = "Teaching Experience in Years"
        '
        'txtOtherQualification
        '
        Me.txtOtherQualification.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOtherQualification.Location = New System.Drawing.Point(414, 276)
        Me.txtOtherQualification.Name = "txtOtherQualification"
        Me.txtOtherQualification.Size = New System.Drawing.Size(172, 20)
        Me.txtOtherQualification.TabIndex = 687
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(281, 277)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(128, 18)
        Me.Label32.TabIndex = 686
        Me.Label32.Text = "Other Qualification"
        '
        'txtPGDegree
        '
        Me.txtPGDegree.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPGDegree.Location = New System.Drawing.Point(100, 274)
        Me.txtPGDegree.MaxLength = 1
        Me.txtPGDegree.Name = "txtPGDegree"
        Me.txtPGDegree.Size = New System.Drawing.Size(44, 20)
        Me.txtPGDegree.TabIndex = 685
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(27, 275)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(71, 18)
        Me.Label33.TabIndex = 684
        Me.Label33.Text = "PG Degree"
        '
        'txtUGDegree
        '
        Me.txtUGDegree.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUGDegree.Location = New System.Drawing.Point(224, 275)
        Me.txtUGDegree.MaxLength = 1
        Me.txtUGDegree.Name = "txtUGDegree"
        Me.txtUGDegree.Size = New System.Drawing.Size(53, 20)
        Me.txtUGDegree.TabIndex = 683
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(148, 276)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(74, 18)
        Me.Label34.TabIndex = 682
        Me.Label34.Text = "UG Degree"
        '
        'txtHandicapped
        '
        Me.txtHandicapped.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHandicapped.Location = New System.Drawing.Point(202, 203)
        Me.txtHandicapped.MaxLength = 1
        Me.txtHandicapped.Name = "txtHandicapped"
        Me.txtHandicapped.Size = New System.Drawing.Size(50, 20)
        Me.txtHandicapped.TabIndex = 157
        '
        'txtDDegree
        '
        Me.txtDDegree.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDDegree.Location = New System.Drawing.Point(551, 252)
        Me.txtDDegree.MaxLength = 1
        Me.txtDDegree.Name = "txtDDegree"
        Me.txtDDegree.Size = New System.Drawing.Size(35, 20)
        Me.txtDDegree.TabIndex = 681
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(28, 205)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(168, 18)
        Me.Label52.TabIndex = 156
        Me.Label52.Text = "Is Physically Handicapped"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(433, 253)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(115, 18)
        Me.Label29.TabIndex = 680
        Me.Label29.Text = "Doctorate Degree"
        '
        'txtPFNumber
        '
        Me.txtPFNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPFNumber.Location = New System.Drawing.Point(103, 250)
        Me.txtPFNumber.Name = "txtPFNumber"
        Me.txtPFNumber.Size = New System.Drawing.Size(124, 20)
        Me.txtPFNumber.TabIndex = 679
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(27, 251)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(74, 18)
        Me.Label30.TabIndex = 678
        Me.Label30.Text = "PF Number"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(232, 252)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(85, 18)
        Me.Label31.TabIndex = 676
        Me.Label31.Text = "Joining Date"
        '
        'txtSalaryMode
        '
        Me.txtSalaryMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSalaryMode.Location = New System.Drawing.Point(494, 228)
        Me.txtSalaryMode.Name = "txtSalaryMode"
        Me.txtSalaryMode.Size = New System.Drawing.Size(92, 20)
        Me.txtSalaryMode.TabIndex = 675
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(405, 229)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(77, 18)
        Me.Label24.TabIndex = 674
        Me.Label24.Text = "Extra Class"
        '
        'txtCourse
        '
        Me.txtCourse.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCourse.Location = New System.Drawing.Point(239, 227)
        Me.txtCourse.Name = "txtCourse"
        Me.txtCourse.Size = New System.Drawing.Size(161, 20)
        Me.txtCourse.TabIndex = 671
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(178, 228)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(56, 18)
        Me.Label28.TabIndex = 670
        Me.Label28.Text = "Subject"
        '
        'txtPayScale
        '
        Me.txtPayScale.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPayScale.Location = New System.Drawing.Point(331, 203)
        Me.txtPayScale.Name = "txtPayScale"
        Me.txtPayScale.Size = New System.Drawing.Size(103, 20)
        Me.txtPayScale.TabIndex = 669
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(261, 202)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(59, 18)
        Me.Label21.TabIndex = 668
        Me.Label21.Text = "Inc. Amt"
        '
        'txtFax
        '
        Me.txtFax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFax.Location = New System.Drawing.Point(509, 181)
        Me.txtFax.Name = "txtFax"
        Me.txtFax.Size = New System.Drawing.Size(77, 20)
        Me.txtFax.TabIndex = 657
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(438, 181)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(72, 18)
        Me.Label15.TabIndex = 656
        Me.Label15.Text = "Edu. Allow"
        '
        'txtMobile
        '
        Me.txtMobile.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMobile.Location = New System.Drawing.Point(88, 178)
        Me.txtMobile.MaxLength = 11
        Me.txtMobile.Name = "txtMobile"
        Me.txtMobile.Size = New System.Drawing.Size(100, 20)
        Me.txtMobile.TabIndex = 655
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(27, 179)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(49, 18)
        Me.Label16.TabIndex = 654
        Me.Label16.Text = "Mobile"
        '
        'txtEmail
        '
        Me.txtEmail.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmail.Location = New System.Drawing.Point(233, 179)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(200, 20)
        Me.txtEmail.TabIndex = 653
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(192, 180)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(40, 18)
        Me.Label17.TabIndex = 652
        Me.Label17.Text = "Email"
        '
        'txtLandLine
        '
        Me.txtLandLine.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLandLine.Location = New System.Drawing.Point(477, 159)
        Me.txtLandLine.MaxLength = 11
        Me.txtLandLine.Name = "txtLandLine"
        Me.txtLandLine.Size = New System.Drawing.Size(109, 20)
        Me.txtLandLine.TabIndex = 651
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(403, 160)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(66, 18)
        Me.Label8.TabIndex = 650
        Me.Label8.Text = "Land Line"
        '
        'txtPAN
        '
        Me.txtPAN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPAN.Location = New System.Drawing.Point(89, 157)
        Me.txtPAN.Name = "txtPAN"
        Me.txtPAN.Size = New System.Drawing.Size(138, 20)
        Me.txtPAN.TabIndex = 649
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(28, 158)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(34, 18)
        Me.Label13.TabIndex = 648
        Me.Label13.Text = "PAN"
        '
        'txtSTDCode
        '
        Me.txtSTDCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSTDCode.Location = New System.Drawing.Point(305, 158)
        Me.txtSTDCode.MaxLength = 6
        Me.txtSTDCode.Name = "txtSTDCode"
        Me.txtSTDCode.Size = New System.Drawing.Size(92, 20)
        Me.txtSTDCode.TabIndex = 647
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(233, 159)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(69, 18)
        Me.Label14.TabIndex = 646
        Me.Label14.Text = "STD Code"
        '
        'txtCaste
        '
        Me.txtCaste.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCaste.Location = New System.Drawing.Point(471, 136)
        Me.txtCaste.Name = "txtCaste"
        Me.txtCaste.Size = New System.Drawing.Size(115, 20)
        Me.txtCaste.TabIndex = 645
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(403, 138)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(41, 18)
        Me.Label7.TabIndex = 644
        Me.Label7.Text = "Caste"
        '
        'txtPostalCode
        '
        Me.txtPostalCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPostalCode.Location = New System.Drawing.Point(484, 91)
        Me.txtPostalCode.MaxLength = 6
        Me.txtPostalCode.Name = "txtPostalCode"
        Me.txtPostalCode.Size = New System.Drawing.Size(102, 20)
        Me.txtPostalCode.TabIndex = 643
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(402, 91)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(78, 18)
        Me.Label6.TabIndex = 642
        Me.Label6.Text = "Postal Code"
        '
        'txtCity
        '
        Me.txtCity.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCity.Location = New System.Drawing.Point(471, 113)
        Me.txtCity.Name = "txtCity"
        Me.txtCity.Size = New System.Drawing.Size(115, 20)
        Me.txtCity.TabIndex = 641
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(402, 115)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(32, 18)
        Me.Label5.TabIndex = 640
        Me.Label5.Text = "City"
        '
        'txtAddress2
        '
        Me.txtAddress2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAddress2.Location = New System.Drawing.Point(88, 113)
        Me.txtAddress2.Name = "txtAddress2"
        Me.txtAddress2.Size = New System.Drawing.Size(308, 20)
        Me.txtAddress2.TabIndex = 639
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(28, 94)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(58, 18)
        Me.Label4.TabIndex = 638
        Me.Label4.Text = "Address"
        '
        'txtAddress1
        '
        Me.txtAddress1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAddress1.Location = New System.Drawing.Point(89, 91)
        Me.txtAddress1.Name = "txtAddress1"
        Me.txtAddress1.Size = New System.Drawing.Size(308, 20)
        Me.txtAddress1.TabIndex = 637
        '
        'txtState
        '
        Me.txtState.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtState.Location = New System.Drawing.Point(88, 135)
        Me.txtState.Name = "txtState"
        Me.txtState.Size = New System.Drawing.Size(138, 20)
        Me.txtState.TabIndex = 636
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(27, 136)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(41, 18)
        Me.Label26.TabIndex = 635
        Me.Label26.Text = "State"
        '
        'cboGender
        '
        Me.cboGender.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboGender.FormattingEnabled = True
        Me.cboGender.Items.AddRange(New Object() {"Male", "Female"})
        Me.cboGender.Location = New System.Drawing.Point(484, 48)
        Me.cboGender.Name = "cboGender"
        Me.cboGender.Size = New System.Drawing.Size(102, 21)
        Me.cboGender.TabIndex = 634
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(402, 51)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(52, 18)
        Me.Label12.TabIndex = 633
        Me.Label12.Text = "Gender"
        '
        'cboTittle
        '
        Me.cboTittle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboTittle.FormattingEnabled = True
        Me.cboTittle.Items.AddRange(New Object() {"Mr.", "Miss."})
        Me.cboTittle.Location = New System.Drawing.Point(528, 5)
        Me.cboTittle.Name = "cboTittle"
        Me.cboTittle.Size = New System.Drawing.Size(45, 21)
        Me.cboTittle.TabIndex = 632
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(483, 6)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(42, 18)
        Me.Label61.TabIndex = 631
        Me.Label61.Text = "Tittle"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(27, 28)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(60, 18)
        Me.Label60.TabIndex = 630
        Me.Label60.Text = "Surname"
        '
        'txtSurname
        '
        Me.txtSurname.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSurname.Location = New System.Drawing.Point(88, 27)
        Me.txtSurname.Name = "txtSurname"
        Me.txtSurname.Size = New System.Drawing.Size(125, 20)
        Me.txtSurname.TabIndex = 629
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(398, 29)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(87, 18)
        Me.Label59.TabIndex = 628
        Me.Label59.Text = "Middle Name"
        '
        'txtMiddle
        '
        Me.txtMiddle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMiddle.Location = New System.Drawing.Point(484, 27)
        Me.txtMiddle.Name = "txtMiddle"
        Me.txtMiddle.Size = New System.Drawing.Size(102, 20)
        Me.txtMiddle.TabIndex = 627
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(213, 29)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(74, 18)
        Me.Label58.TabIndex = 626
        Me.Label58.Text = "First Name"
        '
        'txtFirst
        '
        Me.txtFirst.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFirst.Location = New System.Drawing.Point(287, 27)
        Me.txtFirst.Name = "txtFirst"
        Me.txtFirst.Size = New System.Drawing.Size(110, 20)
        Me.txtFirst.TabIndex = 625
        '
        'txtReligion
        '
        Me.txtReligion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtReligion.Location = New System.Drawing.Point(291, 136)
        Me.txtReligion.Name = "txtReligion"
        Me.txtReligion.Size = New System.Drawing.Size(106, 20)
        Me.txtReligion.TabIndex = 624
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(232, 137)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(56, 18)
        Me.Label25.TabIndex = 623
        Me.Label25.Text = "Religion"
        '
        'dtpDOB
        '
        Me.dtpDOB.CustomFormat = "dd-MMM-yy"
        Me.dtpDOB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpDOB.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDOB.Location = New System.Drawing.Point(484, 70)
        Me.dtpDOB.Name = "dtpDOB"
        Me.dtpDOB.Size = New System.Drawing.Size(102, 20)
        Me.dtpDOB.TabIndex = 620
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(402, 70)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(41, 18)
        Me.Label11.TabIndex = 619
        Me.Label11.Text = "D.O.B"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(27, 73)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(51, 18)
        Me.Label10.TabIndex = 618
        Me.Label10.Text = "Mother"
        '
        'txtMother
        '
        Me.txtMother.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMother.Location = New System.Drawing.Point(88, 70)
        Me.txtMother.Name = "txtMother"
        Me.txtMother.Size = New System.Drawing.Size(308, 20)
        Me.txtMother.TabIndex = 617
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(27, 51)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(48, 18)
        Me.Label9.TabIndex = 616
        Me.Label9.Text = "Father"
        '
        'txtFather
        '
        Me.txtFather.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFather.Location = New System.Drawing.Point(88, 49)
        Me.txtFather.Name = "txtFather"
        Me.txtFather.Size = New System.Drawing.Size(308, 20)
        Me.txtFather.TabIndex = 615
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(165, 5)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(44, 18)
        Me.Label3.TabIndex = 614
        Me.Label3.Text = "Dated"
        '
        'txtEntryNo
        '
        Me.txtEntryNo.BackColor = System.Drawing.Color.White
        Me.txtEntryNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEntryNo.Location = New System.Drawing.Point(89, 5)
        Me.txtEntryNo.Name = "txtEntryNo"
        Me.txtEntryNo.ReadOnly = True
        Me.txtEntryNo.Size = New System.Drawing.Size(74, 20)
        Me.txtEntryNo.TabIndex = 612
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(28, 5)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(62, 18)
        Me.Label2.TabIndex = 613
        Me.Label2.Text = "Entry No"
        '
        'dtpDated
        '
        Me.dtpDated.CustomFormat = "dd-MMM-yyyy"
        Me.dtpDated.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpDated.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDated.Location = New System.Drawing.Point(209, 5)
        Me.dtpDated.Name = "dtpDated"
        Me.dtpDated.Size = New System.Drawing.Size(111, 20)
        Me.dtpDated.TabIndex = 611
        '
        'txtProgramme
        '
        Me.txtProgramme.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtProgramme.Location = New System.Drawing.Point(798, 373)
        Me.txtProgramme.Name = "txtProgramme"
        Me.txtProgramme.Size = New System.Drawing.Size(125, 20)
        Me.txtProgramme.TabIndex = 673
        Me.txtProgramme.Visible = False
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(724, 374)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(73, 18)
        Me.Label27.TabIndex = 672
        Me.Label27.Text = "Programme"
        Me.Label27.Visible = False
        '
        'txtAppointmentType
        '
        Me.txtAppointmentType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAppointmentType.Location = New System.Drawing.Point(845, 352)
        Me.txtAppointmentType.Name = "txtAppointmentType"
        Me.txtAppointmentType.Size = New System.Drawing.Size(78, 20)
        Me.txtAppointmentType.TabIndex = 667
        Me.txtAppointmentType.Visible = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(723, 353)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(116, 18)
        Me.Label22.TabIndex = 666
        Me.Label22.Text = "Appointment Type"
        Me.Label22.Visible = False
        '
        'txtFacultyType
        '
        Me.txtFacultyType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFacultyType.Location = New System.Drawing.Point(1019, 353)
        Me.txtFacultyType.Name = "txtFacultyType"
        Me.txtFacultyType.Size = New System.Drawing.Size(74, 20)
        Me.txtFacultyType.TabIndex = 665
        Me.txtFacultyType.Visible = False
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(928, 354)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(87, 18)
        Me.Label23.TabIndex = 664
        Me.Label23.Text = "Faculty Type"
        Me.Label23.Visible = False
        '
        'txtGrossPay
        '
        Me.txtGrossPay.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGrossPay.Location = New System.Drawing.Point(1213, 332)
        Me.txtGrossPay.Name = "txtGrossPay"
        Me.txtGrossPay.Size = New System.Drawing.Size(69, 20)
        Me.txtGrossPay.TabIndex = 663
        Me.txtGrossPay.Visible = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(1100, 333)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(113, 18)
        Me.Label18.TabIndex = 662
        Me.Label18.Text = "Gross Pay /month"
        Me.Label18.Visible = False
        '
        'txtExactDesignation
        '
        Me.txtExactDesignation.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExactDesignation.Location = New System.Drawing.Point(845, 330)
        Me.txtExactDesignation.Name = "txtExactDesignation"
        Me.txtExactDesignation.Size = New System.Drawing.Size(78, 20)
        Me.txtExactDesignation.TabIndex = 661
        Me.txtExactDesignation.Visible = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(723, 331)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(117, 18)
        Me.Label19.TabIndex = 660
        Me.Label19.Text = "Exact Designation"
        Me.Label19.Visible = False
        '
        'txtAppointmentFTPT
        '
        Me.txtAppointmentFTPT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAppointmentFTPT.Location = New System.Drawing.Point(1055, 331)
        Me.txtAppointmentFTPT.Name = "txtAppointmentFTPT"
        Me.txtAppointmentFTPT.Size = New System.Drawing.Size(38, 20)
        Me.txtAppointmentFTPT.TabIndex = 659
        Me.txtAppointmentFTPT.Visible = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(928, 332)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(126, 18)
        Me.Label20.TabIndex = 658
        Me.Label20.Text = "Appointment FT/PT"
        Me.Label20.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Comic Sans MS", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(14, -1)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(188, 30)
        Me.Label1.TabIndex = 33
        Me.Label1.Text = "Employee Master"
        '
        'cmdGrid
        '
        Me.cmdGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGrid.Location = New System.Drawing.Point(427, 434)
        Me.cmdGrid.Name = "cmdGrid"
        Me.cmdGrid.Size = New System.Drawing.Size(46, 23)
        Me.cmdGrid.TabIndex = 92
        Me.cmdGrid.Text = "&Grid"
        Me.cmdGrid.UseVisualStyleBackColor = True
        '
        'cmdDelete
        '
        Me.cmdDelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDelete.Location = New System.Drawing.Point(304, 434)
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.Size = New System.Drawing.Size(58, 23)
        Me.cmdDelete.TabIndex = 91
        Me.cmdDelete.Text = "&Delete"
        Me.cmdDelete.UseVisualStyleBackColor = True
        '
        'cmdSubmit
        '
        Me.cmdSubmit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSubmit.Location = New System.Drawing.Point(367, 434)
        Me.cmdSubmit.Name = "cmdSubmit"
        Me.cmdSubmit.Size = New System.Drawing.Size(54, 23)
        Me.cmdSubmit.TabIndex = 4
        Me.cmdSubmit.Text = "&Submit"
        Me.cmdSubmit.UseVisualStyleBackColor = True
        '
        'cmdUpdate
        '
        Me.cmdUpdate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdUpdate.Location = New System.Drawing.Point(239, 434)
        Me.cmdUpdate.Name = "cmdUpdate"
        Me.cmdUpdate.Size = New System.Drawing.Size(59, 23)
        Me.cmdUpdate.TabIndex = 89
        Me.cmdUpdate.Text = "&Update"
        Me.cmdUpdate.UseVisualStyleBackColor = True
        '
        'cmdNew
        '
        Me.cmdNew.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdNew.Location = New System.Drawing.Point(184, 434)
        Me.cmdNew.Name = "cmdNew"
        Me.cmdNew.Size = New System.Drawing.Size(50, 23)
        Me.cmdNew.TabIndex = 1
        Me.cmdNew.Text = "&New"
        Me.cmdNew.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cmdOut2)
        Me.GroupBox1.Controls.Add(Me.cmdExit)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox1.Location = New System.Drawing.Point(177, 421)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(395, 42)
        Me.GroupBox1.TabIndex = 93
        Me.GroupBox1.TabStop = False
        '
        'cmdOut2
        '
        Me.cmdOut2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOut2.Location = New System.Drawing.Point(300, 13)
        Me.cmdOut2.Name = "cmdOut2"
        Me.cmdOut2.Size = New System.Drawing.Size(42, 23)
        Me.cmdOut2.TabIndex = 531
        Me.cmdOut2.Text = "&Out"
        Me.cmdOut2.UseVisualStyleBackColor = True
        '
        'cmdExit
        '
        Me.cmdExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExit.Location = New System.Drawing.Point(348, 13)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(36, 23)
        Me.cmdExit.TabIndex = 5
        Me.cmdExit.Text = "E&xit"
        Me.cmdExit.UseVisualStyleBackColor = True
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
        Me.gridView.Location = New System.Drawing.Point(32, 32)
        Me.gridView.Name = "gridView"
        Me.gridView.PreferredRowHeight = 30
        Me.gridView.ReadOnly = True
        Me.gridView.RowHeadersVisible = False
        Me.gridView.RowHeaderWidth = 15
        Me.gridView.Size = New System.Drawing.Size(685, 427)
        Me.gridView.TabIndex = 522
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.GroupBox2.Controls.Add(Me.cmdPrint)
        Me.GroupBox2.Controls.Add(Me.cmdClose)
        Me.GroupBox2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox2.Location = New System.Drawing.Point(314, 450)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(153, 42)
        Me.GroupBox2.TabIndex = 524
        Me.GroupBox2.TabStop = False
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
        Me.lblMsg.Location = New System.Drawing.Point(321, 463)
        Me.lblMsg.Name = "lblMsg"
        Me.lblMsg.Size = New System.Drawing.Size(48, 18)
        Me.lblMsg.TabIndex = 525
        Me.lblMsg.Text = "lblMsg"
        '
        'cboUpdate
        '
        Me.cboUpdate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboUpdate.FormattingEnabled = True
        Me.cboUpdate.Location = New System.Drawing.Point(458, 5)
        Me.cboUpdate.Name = "cboUpdate"
        Me.cboUpdate.Size = New System.Drawing.Size(230, 21)
        Me.cboUpdate.TabIndex = 610
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.txtOtherAllowances)
        Me.Panel2.Controls.Add(Me.Label42)
        Me.Panel2.Controls.Add(Me.txtHRA)
        Me.Panel2.Controls.Add(Me.Label43)
        Me.Panel2.Controls.Add(Me.txtAppliedToAICTE)
        Me.Panel2.Controls.Add(Me.Label46)
        Me.Panel2.Controls.Add(Me.txtWorkWithAICTE)
        Me.Panel2.Controls.Add(Me.Label47)
        Me.Panel2.Controls.Add(Me.txtFYCS)
        Me.Panel2.Controls.Add(Me.Label48)
        Me.Panel2.Controls.Add(Me.txtFYCSTeacher)
        Me.Panel2.Controls.Add(Me.txtNoOfDStudents)
        Me.Panel2.Controls.Add(Me.Label49)
        Me.Panel2.Controls.Add(Me.txtFYTeacher)
        Me.Panel2.Controls.Add(Me.Label50)
        Me.Panel2.Controls.Add(Me.txtMinorityIndicator)
        Me.Panel2.Controls.Add(Me.Label51)
        Me.Panel2.Controls.Add(Me.txtIPublications)
        Me.Panel2.Controls.Add(Me.Label53)
        Me.Panel2.Controls.Add(Me.Label54)
        Me.Panel2.Controls.Add(Me.txtNoOfPGProjects)
        Me.Panel2.Controls.Add(Me.Label55)
        Me.Panel2.Controls.Add(Me.txtPatents)
        Me.Panel2.Controls.Add(Me.Label56)
        Me.Panel2.Controls.Add(Me.txtNationalPublications)
        Me.Panel2.Controls.Add(Me.Label57)
        Me.Panel2.Controls.Add(Me.txtIFSCCode)
        Me.Panel2.Controls.Add(Me.Label62)
        Me.Panel2.Location = New System.Drawing.Point(798, 86)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(685, 243)
        Me.Panel2.TabIndex = 611
        Me.Panel2.Visible = False
        '
        'txtOtherAllowances
        '
        Me.txtOtherAllowances.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtOtherAllowances.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOtherAllowances.Location = New System.Drawing.Point(450, 194)
        Me.txtOtherAllowances.Name = "txtOtherAllowances"
        Me.txtOtherAllowances.ReadOnly = True
        Me.txtOtherAllowances.Size = New System.Drawing.Size(100, 20)
        Me.txtOtherAllowances.TabIndex = 181
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(293, 194)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(151, 18)
        Me.Label42.TabIndex = 180
        Me.Label42.Text = "Other Allowances in Rs."
        '
        'txtHRA
        '
        Me.txtHRA.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtHRA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHRA.Location = New System.Drawing.Point(214, 192)
        Me.txtHRA.Name = "txtHRA"
        Me.txtHRA.ReadOnly = True
        Me.txtHRA.Size = New System.Drawing.Size(73, 20)
        Me.txtHRA.TabIndex = 179
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(131, 194)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(71, 18)
        Me.Label43.TabIndex = 178
        Me.Label43.Text = "HRA in Rs."
        '
        'txtAppliedToAICTE
        '
        Me.txtAppliedToAICTE.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtAppliedToAICTE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAppliedToAICTE.Location = New System.Drawing.Point(383, 163)
        Me.txtAppliedToAICTE.Name = "txtAppliedToAICTE"
        Me.txtAppliedToAICTE.ReadOnly = True
        Me.txtAppliedToAICTE.Size = New System.Drawing.Size(56, 20)
        Me.txtAppliedToAICTE.TabIndex = 173
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(15, 165)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(362, 18)
        Me.Label46.TabIndex = 172
        Me.Label46.Text = "Have you ever applied to AICTE for any grants/assistance"
        '
        'txtWorkWithAICTE
        '
        Me.txtWorkWithAICTE.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtWorkWithAICTE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWorkWithAICTE.Location = New System.Drawing.Point(478, 137)
        Me.txtWorkWithAICTE.Name = "txtWorkWithAICTE"
        Me.txtWorkWithAICTE.ReadOnly = True
        Me.txtWorkWithAICTE.Size = New System.Drawing.Size(56, 20)
        Me.txtWorkWithAICTE.TabIndex = 171
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(15, 139)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(461, 18)
        Me.Label47.TabIndex = 170
        Me.Label47.Text = "Would you like to work as Expert Member on various Committees of AICTE"
        '
        'txtFYCS
        '
        Me.txtFYCS.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtFYCS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFYCS.Location = New System.Drawing.Point(467, 111)
        Me.txtFYCS.Name = "txtFYCS"
        Me.txtFYCS.ReadOnly = True
        Me.txtFYCS.Size = New System.Drawing.Size(67, 20)
        Me.txtFYCS.TabIndex = 169
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(316, 113)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(139, 18)
        Me.Label48.TabIndex = 168
        Me.Label48.Text = "FY / Common Subject"
        '
        'txtFYCSTeacher
        '
        Me.txtFYCSTeacher.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtFYCSTeacher.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFYCSTeacher.Location = New System.Drawing.Point(237, 113)
        Me.txtFYCSTeacher.Name = "txtFYCSTeacher"
        Me.txtFYCSTeacher.ReadOnly = True
        Me.txtFYCSTeacher.Size = New System.Drawing.Size(50, 20)
        Me.txtFYCSTeacher.TabIndex = 167
        '
        'txtNoOfDStudents
        '
        Me.txtNoOfDStudents.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtNoOfDStudents.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNoOfDStudents.Location = New System.Drawing.Point(237, 62)
        Me.txtNoOfDStudents.Name = "txtNoOfDStudents"
        Me.txtNoOfDStudents.ReadOnly = True
        Me.txtNoOfDStudents.Size = New System.Drawing.Size(93, 20)
        Me.txtNoOfDStudents.TabIndex = 165
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(15, 113)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(204, 18)
        Me.Label49.TabIndex = 162
        Me.Label49.Text = "FY / Common Subject Teacher ?"
        '
        'txtFYTeacher
        '
        Me.txtFYTeacher.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtFYTeacher.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFYTeacher.Location = New System.Drawing.Point(557, 87)
        Me.txtFYTeacher.Name = "txtFYTeacher"
        Me.txtFYTeacher.ReadOnly = True
        Me.txtFYTeacher.Size = New System.Drawing.Size(51, 20)
        Me.txtFYTeacher.TabIndex = 161
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(440, 87)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(110, 18)
        Me.Label50.TabIndex = 160
        Me.Label50.Text = "First Yr Teacher"
        '
        'txtMinorityIndicator
        '
        Me.txtMinorityIndicator.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMinorityIndicator.Location = New System.Drawing.Point(373, 87)
        Me.txtMinorityIndicator.Name = "txtMinorityIndicator"
        Me.txtMinorityIndicator.Size = New System.Drawing.Size(52, 20)
        Me.txtMinorityIndicator.TabIndex = 159
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(243, 88)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(121, 18)
        Me.Label51.TabIndex = 158
        Me.Label51.Text = "Minority Indicator"
        '
        'txtIPublications
        '
        Me.txtIPublications.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIPublications.Location = New System.Drawing.Point(514, 63)
        Me.txtIPublications.Name = "txtIPublications"
        Me.txtIPublications.Size = New System.Drawing.Size(163, 20)
        Me.txtIPublications.TabIndex = 155
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(336, 63)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(166, 18)
        Me.Label53.TabIndex = 152
        Me.Label53.Text = "Interbational Publications"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(15, 62)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(215, 18)
        Me.Label54.TabIndex = 150
        Me.Label54.Text = "No. of Doctorate Students Guided"
        '
        'txtNoOfPGProjects
        '
        Me.txtNoOfPGProjects.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNoOfPGProjects.Location = New System.Drawing.Point(478, 36)
        Me.txtNoOfPGProjects.Name = "txtNoOfPGProjects"
        Me.txtNoOfPGProjects.Size = New System.Drawing.Size(199, 20)
        Me.txtNoOfPGProjects.TabIndex = 147
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(303, 37)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(171, 18)
        Me.Label55.TabIndex = 146
        Me.Label55.Text = "No. of PG Projects Guided:"
        '
        'txtPatents
        '
        Me.txtPatents.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPatents.Location = New System.Drawing.Point(99, 35)
        Me.txtPatents.Name = "txtPatents"
        Me.txtPatents.Size = New System.Drawing.Size(198, 20)
        Me.txtPatents.TabIndex = 145
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(15, 36)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(52, 18)
        Me.Label56.TabIndex = 144
        Me.Label56.Text = "Patents"
        '
        'txtNationalPublications
        '
        Me.txtNationalPublications.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNationalPublications.Location = New System.Drawing.Point(380, 11)
        Me.txtNationalPublications.Name = "txtNationalPublications"
        Me.txtNationalPublications.Size = New System.Drawing.Size(297, 20)
        Me.txtNationalPublications.TabIndex = 141
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(243, 12)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(136, 18)
        Me.Label57.TabIndex = 140
        Me.Label57.Text = "National Publications"
        '
        'txtIFSCCode
        '
        Me.txtIFSCCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIFSCCode.Location = New System.Drawing.Point(99, 10)
        Me.txtIFSCCode.Name = "txtIFSCCode"
        Me.txtIFSCCode.Size = New System.Drawing.Size(138, 20)
        Me.txtIFSCCode.TabIndex = 139
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(15, 11)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(74, 18)
        Me.Label62.TabIndex = 138
        Me.Label62.Text = "IFSC Code"
        '
        'frmEmployeeMaster
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdExit
        Me.ClientSize = New System.Drawing.Size(1028, 567)
        Me.Controls.Add(Me.gridView)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.cboUpdate)
        Me.Controls.Add(Me.cmdGrid)
        Me.Controls.Add(Me.cmdDelete)
        Me.Controls.Add(Me.cmdSubmit)
        Me.Controls.Add(Me.cmdUpdate)
        Me.Controls.Add(Me.cmdNew)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.lblMsg)
        Me.Controls.Add(Me.txtProgramme)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.txtAppointmentFTPT)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.txtExactDesignation)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.txtGrossPay)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.txtFacultyType)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.txtAppointmentType)
        Me.Controls.Add(Me.Label27)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmEmployeeMaster"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Employee Master"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.gridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
