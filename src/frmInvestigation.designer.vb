Partial Class frmInvestigation
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.cmdModify = New System.Windows.Forms.Button
        Me.cmdAdd = New System.Windows.Forms.Button
        Me.cmdExit = New System.Windows.Forms.Button
        Me.cmdDelete = New System.Windows.Forms.Button
        Me.cmdUpdate = New System.Windows.Forms.Button
        Me.cmdNew = New System.Windows.Forms.Button
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.txtInvestigation = New System.Windows.Forms.TextBox
        Me.txtRange = New System.Windows.Forms.TextBox
        Me.txtCharge = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.DtpDate = New System.Windows.Forms.DateTimePicker
        Me.txtPatient = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.dtpDated = New System.Windows.Forms.Panel
        Me.chkDr = New System.Windows.Forms.CheckBox
        Me.cboSex = New System.Windows.Forms.ComboBox
        Me.cboSampleType = New System.Windows.Forms.ComboBox
        Me.Label135 = New System.Windows.Forms.Label
        Me.Label133 = New System.Windows.Forms.Label
        Me.txtTestName = New System.Windows.Forms.TextBox
        Me.Label134 = New System.Windows.Forms.Label
        Me.txtAgeSex = New System.Windows.Forms.TextBox
        Me.Label108 = New System.Windows.Forms.Label
        Me.txtDelivaryDateTime = New System.Windows.Forms.TextBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.txtAddress = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.txtInvNo = New System.Windows.Forms.TextBox
        Me.cboDoctor = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.CmdPrint = New System.Windows.Forms.Button
        Me.gridDetails = New System.Windows.Forms.DataGrid
        Me.cboTest = New System.Windows.Forms.ComboBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.txtRemarks = New System.Windows.Forms.TextBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.cmdUpdateRemarks = New System.Windows.Forms.Button
        Me.Label170 = New System.Windows.Forms.Label
        Me.cboGroupRemarks = New System.Windows.Forms.ComboBox
        Me.cmdComplete = New System.Windows.Forms.Button
        Me.cmdPrintTodayReport = New System.Windows.Forms.Button
        Me.cboPrintCashBook = New System.Windows.Forms.ComboBox
        Me.txtLess = New System.Windows.Forms.TextBox
        Me.Label109 = New System.Windows.Forms.Label
        Me.cmdOut = New System.Windows.Forms.Button
        Me.cmdFullPaid = New System.Windows.Forms.Button
        Me.txtAdvance = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtTotal = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.cmdPrint2 = New System.Windows.Forms.Button
        Me.cmdClose = New System.Windows.Forms.Button
        Me.gridRegister = New System.Windows.Forms.DataGrid
        Me.cmdEdit = New System.Windows.Forms.Button
        Me.cmdOk = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.lblMsg = New System.Windows.Forms.Label
        Me.txtPaybleAmount = New System.Windows.Forms.TextBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.txtItems = New System.Windows.Forms.TextBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.dtpSearchDate = New System.Windows.Forms.DateTimePicker
        Me.txtSearch = New System.Windows.Forms.TextBox
        Me.cmdFirst = New System.Windows.Forms.Button
        Me.cmdPrev = New System.Windows.Forms.Button
        Me.cmdNext = New System.Windows.Forms.Button
        Me.cmdSearch = New System.Windows.Forms.Button
        Me.cmdTransfer = New System.Windows.Forms.Button
        Me.cmdLast = New System.Windows.Forms.Button
        Me.cboGroup = New System.Windows.Forms.ComboBox
        Me.Label167 = New System.Windows.Forms.Label
        Me.Label155 = New System.Windows.Forms.Label
        Me.txtRemarks3 = New System.Windows.Forms.TextBox
        Me.txtRemarks2 = New System.Windows.Forms.TextBox
        Me.Label110 = New System.Windows.Forms.Label
        Me.txtRemarks1 = New System.Windows.Forms.TextBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.cmdTodayRegister = New System.Windows.Forms.Button
        Me.cmdRegister = New System.Windows.Forms.Button
        Me.cboUpdate = New System.Windows.Forms.ComboBox
        Me.PanelSeminalFluid = New System.Windows.Forms.Panel
        Me.Label144 = New System.Windows.Forms.Label
        Me.txtOthersSF = New System.Windows.Forms.TextBox
        Me.cboReaction3 = New System.Windows.Forms.ComboBox
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.txtDead = New System.Windows.Forms.TextBox
        Me.txtWbc = New System.Windows.Forms.TextBox
        Me.Label81 = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.txtMotility = New System.Windows.Forms.TextBox
        Me.txtAetive = New System.Windows.Forms.TextBox
        Me.Label83 = New System.Windows.Forms.Label
        Me.txtSluggish = New System.Windows.Forms.TextBox
        Me.Label84 = New System.Windows.Forms.Label
        Me.Label85 = New System.Windows.Forms.Label
        Me.txtOdour = New System.Windows.Forms.TextBox
        Me.Label86 = New System.Windows.Forms.Label
        Me.txtTotalCount = New System.Windows.Forms.TextBox
        Me.Label87 = New System.Windows.Forms.Label
        Me.Label88 = New System.Windows.Forms.Label
        Me.Label89 = New System.Windows.Forms.Label
        Me.txtQuantity = New System.Windows.Forms.TextBox
        Me.txtColour = New System.Windows.Forms.TextBox
        Me.Label90 = New System.Windows.Forms.Label
        Me.txtConsistency2 = New System.Windows.Forms.TextBox
        Me.Label91 = New System.Windows.Forms.Label
        Me.Label92 = New System.Windows.Forms.Label
        Me.Label93 = New System.Windows.Forms.Label
        Me.txtExamAfter = New System.Windows.Forms.TextBox
        Me.Label94 = New System.Windows.Forms.Label
        Me.PanelUrine = New System.Windows.Forms.Panel
        Me.cboHCG = New System.Windows.Forms.ComboBox
        Me.Label154 = New System.Windows.Forms.Label
        Me.cboCrystals = New System.Windows.Forms.ComboBox
        Me.cboUrobilinogen = New System.Windows.Forms.ComboBox
        Me.cboBilePigment = New System.Windows.Forms.ComboBox
        Me.cboBileSalt = New System.Windows.Forms.ComboBox
        Me.cboAcetoneBodies = New System.Windows.Forms.ComboBox
        Me.cboHyaline = New System.Windows.Forms.ComboBox
        Me.cboGranular = New System.Windows.Forms.ComboBox
        Me.cboCellular = New System.Windows.Forms.ComboBox
        Me.cboSadiments = New System.Windows.Forms.ComboBox
        Me.cboPhosphates = New System.Windows.Forms.ComboBox
        Me.cboAlbumen = New System.Windows.Forms.ComboBox
        Me.cboSugar = New System.Windows.Forms.ComboBox
        Me.cboReaction = New System.Windows.Forms.ComboBox
        Me.cboConsistency = New System.Windows.Forms.ComboBox
        Me.cboColour = New System.Windows.Forms.ComboBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.txtResult2 = New System.Windows.Forms.TextBox
        Me.Label62 = New System.Windows.Forms.Label
        Me.txtOthers4 = New System.Windows.Forms.TextBox
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.txtEpith = New System.Windows.Forms.TextBox
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.txtErythocytes = New System.Windows.Forms.TextBox
        Me.txtPusCells = New System.Windows.Forms.TextBox
        Me.Label56 = New System.Windows.Forms.Label
        Me.txtMicroscopicExam = New System.Windows.Forms.TextBox
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.txtSpGravity = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.txtQuantity2 = New System.Windows.Forms.TextBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.PanelStool = New System.Windows.Forms.Panel
        Me.cboOthers = New System.Windows.Forms.ComboBox
        Me.cboCellularElements = New System.Windows.Forms.ComboBox
        Me.cboTape = New System.Windows.Forms.ComboBox
        Me.cboThread = New System.Windows.Forms.ComboBox
        Me.cboRound = New System.Windows.Forms.ComboBox
        Me.cboHook = New System.Windows.Forms.ComboBox
        Me.cboGiardia = New System.Windows.Forms.ComboBox
        Me.cboEntamoeba = New System.Windows.Forms.ComboBox
        Me.cboReaction2 = New System.Windows.Forms.ComboBox
        Me.cboConsistency2 = New System.Windows.Forms.ComboBox
        Me.cboNaked = New System.Windows.Forms.ComboBox
        Me.txtOccult = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.txtOthers2 = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.txtOthers = New System.Windows.Forms.TextBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.txtResult = New System.Windows.Forms.TextBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.txtId = New System.Windows.Forms.TextBox
        Me.cboPrint = New System.Windows.Forms.ComboBox
        Me.dtpDate2 = New System.Windows.Forms.DateTimePicker
        Me.cmdSave = New System.Windows.Forms.Button
        Me.cmdClose2 = New System.Windows.Forms.Button
        Me.cmdPrint3 = New System.Windows.Forms.Button
        Me.PanelDrugs = New System.Windows.Forms.Panel
        Me.cmdNewDrug = New System.Windows.Forms.Button
        Me.cboOrganism = New System.Windows.Forms.ComboBox
        Me.Label95 = New System.Windows.Forms.Label
        Me.cboCulture = New System.Windows.Forms.ComboBox
        Me.Label96 = New System.Windows.Forms.Label
        Me.txtR26 = New System.Windows.Forms.TextBox
        Me.txtR25 = New System.Windows.Forms.TextBox
        Me.txtR24 = New System.Windows.Forms.TextBox
        Me.txtR23 = New System.Windows.Forms.TextBox
        Me.txtR22 = New System.Windows.Forms.TextBox
        Me.txtR21 = New System.Windows.Forms.TextBox
        Me.txtR20 = New System.Windows.Forms.TextBox
        Me.txtR19 = New System.Windows.Forms.TextBox
        Me.txtR18 = New System.Windows.Forms.TextBox
        Me.txtR17 = New System.Windows.Forms.TextBox
        Me.txtR16 = New System.Windows.Forms.TextBox
        Me.txtR15 = New System.Windows.Forms.TextBox
        Me.txtR14 = New System.Windows.Forms.TextBox
        Me.txtR13 = New System.Windows.Forms.TextBox
        Me.txtR12 = New System.Windows.Forms.TextBox
        Me.txtR11 = New System.Windows.Forms.TextBox
        Me.txtR10 = New System.Windows.Forms.TextBox
        Me.txtR9 = New System.Windows.Forms.TextBox
        Me.txtR8 = New System.Windows.Forms.TextBox
        Me.txtR7 = New System.Windows.Forms.TextBox
        Me.txtR6 = New System.Windows.Forms.TextBox
        Me.txtR5 = New System.Windows.Forms.TextBox
        Me.txtR4 = New System.Windows.Forms.TextBox
        Me.txtR3 = New System.Windows.Forms.TextBox
        Me.txtR2 = New System.Windows.Forms.TextBox
        Me.txtR1 = New System.Windows.Forms.TextBox
        Me.cbo26 = New System.Windows.Forms.ComboBox
        Me.cbo25 = New System.Windows.Forms.ComboBox
        Me.cbo24 = New System.Windows.Forms.ComboBox
        Me.cbo23 = New System.Windows.Forms.ComboBox
        Me.cbo22 = New System.Windows.Forms.ComboBox
        Me.cbo21 = New System.Windows.Forms.ComboBox
        Me.cbo20 = New System.Windows.Forms.ComboBox
        Me.cbo19 = New System.Windows.Forms.ComboBox
        Me.cbo18 = New System.Windows.Forms.ComboBox
        Me.cbo17 = New System.Windows.Forms.ComboBox
        Me.cbo16 = New System.Windows.Forms.ComboBox
        Me.cbo15 = New System.Windows.Forms.ComboBox
        Me.cbo14 = New System.Windows.Forms.ComboBox
        Me.cbo13 = New System.Windows.Forms.ComboBox
        Me.cbo12 = New System.Windows.Forms.ComboBox
        Me.cbo11 = New System.Windows.Forms.ComboBox
        Me.cbo10 = New System.Windows.Forms.ComboBox
        Me.cbo9 = New System.Windows.Forms.ComboBox
        Me.cbo8 = New System.Windows.Forms.ComboBox
        Me.cbo7 = New System.Windows.Forms.ComboBox
        Me.cbo6 = New System.Windows.Forms.ComboBox
        Me.cbo5 = New System.Windows.Forms.ComboBox
        Me.cbo4 = New System.Windows.Forms.ComboBox
        Me.cbo3 = New System.Windows.Forms.ComboBox
        Me.cbo2 = New System.Windows.Forms.ComboBox
        Me.cbo1 = New System.Windows.Forms.ComboBox
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.txt24 = New System.Windows.Forms.TextBox
        Me.txt25 = New System.Windows.Forms.TextBox
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.txt23 = New System.Windows.Forms.TextBox
        Me.txt26 = New System.Windows.Forms.TextBox
        Me.Label72 = New System.Windows.Forms.Label
        Me.txt20 = New System.Windows.Forms.TextBox
        Me.txt21 = New System.Windows.Forms.TextBox
        Me.Label73 = New System.Windows.Forms.Label
        Me.txt22 = New System.Windows.Forms.TextBox
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.txt17 = New System.Windows.Forms.TextBox
        Me.txt18 = New System.Windows.Forms.TextBox
        Me.Label76 = New System.Windows.Forms.Label
        Me.txt19 = New System.Windows.Forms.TextBox
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.txt14 = New System.Windows.Forms.TextBox
        Me.txt15 = New System.Windows.Forms.TextBox
        Me.Label64 = New System.Windows.Forms.Label
        Me.txt16 = New System.Windows.Forms.TextBox
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.txt11 = New System.Windows.Forms.TextBox
        Me.txt12 = New System.Windows.Forms.TextBox
        Me.Label97 = New System.Windows.Forms.Label
        Me.Label98 = New System.Windows.Forms.Label
        Me.txt10 = New System.Windows.Forms.TextBox
        Me.txt13 = New System.Windows.Forms.TextBox
        Me.Label99 = New System.Windows.Forms.Label
        Me.txt7 = New System.Windows.Forms.TextBox
        Me.txt8 = New System.Windows.Forms.TextBox
        Me.Label100 = New System.Windows.Forms.Label
        Me.txt9 = New System.Windows.Forms.TextBox
        Me.Label101 = New System.Windows.Forms.Label
        Me.Label102 = New System.Windows.Forms.Label
        Me.txt4 = New System.Windows.Forms.TextBox
        Me.txt5 = New System.Windows.Forms.TextBox
        Me.Label103 = New System.Windows.Forms.Label
        Me.txt6 = New System.Windows.Forms.TextBox
        Me.Label104 = New System.Windows.Forms.Label
        Me.Label105 = New System.Windows.Forms.Label
        Me.txt1 = New System.Windows.Forms.TextBox
        Me.txt2 = New System.Windows.Forms.TextBox
        Me.Label106 = New System.Windows.Forms.Label
        Me.txt3 = New System.Windows.Forms.TextBox
        Me.Label107 = New System.Windows.Forms.Label
        Me.lblStatus = New System.Windows.Forms.Label
        Me.cboPrev = New System.Windows.Forms.ComboBox
        Me.cmdChart = New System.Windows.Forms.Button
        Me.cmdInvalup = New System.Windows.Forms.Button
        Me.cmdPrintCompletedReport = New System.Windows.Forms.Button
        Me.cmdRptUpdate = New System.Windows.Forms.Button
        Me.PanelCBC = New System.Windows.Forms.Panel
        Me.Label168 = New System.Windows.Forms.Label
        Me.txtRemarkss = New System.Windows.Forms.TextBox
        Me.txtImmatureCells = New System.Windows.Forms.TextBox
        Me.Label136 = New System.Windows.Forms.Label
        Me.Label111 = New System.Windows.Forms.Label
        Me.txtPCT = New System.Windows.Forms.TextBox
        Me.Label112 = New System.Windows.Forms.Label
        Me.Label113 = New System.Windows.Forms.Label
        Me.txtMPV = New System.Windows.Forms.TextBox
        Me.txtPDW = New System.Windows.Forms.TextBox
        Me.Label114 = New System.Windows.Forms.Label
        Me.txtMCHC = New System.Windows.Forms.TextBox
        Me.txtRDWCV = New System.Windows.Forms.TextBox
        Me.Label115 = New System.Windows.Forms.Label
        Me.txtRDWSD = New System.Windows.Forms.TextBox
        Me.Label116 = New System.Windows.Forms.Label
        Me.Label117 = New System.Windows.Forms.Label
        Me.Label118 = New System.Windows.Forms.Label
        Me.txtMCV = New System.Windows.Forms.TextBox
        Me.txtMCH = New System.Windows.Forms.TextBox
        Me.Label119 = New System.Windows.Forms.Label
        Me.Label120 = New System.Windows.Forms.Label
        Me.txtHaemoglobin = New System.Windows.Forms.TextBox
        Me.txtHCT = New System.Windows.Forms.TextBox
        Me.Label121 = New System.Windows.Forms.Label
        Me.txtMonocytes = New System.Windows.Forms.TextBox
        Me.txtBasophils = New System.Windows.Forms.TextBox
        Me.Label122 = New System.Windows.Forms.Label
        Me.txtAbnormalCells = New System.Windows.Forms.TextBox
        Me.Label123 = New System.Windows.Forms.Label
        Me.Label124 = New System.Windows.Forms.Label
        Me.txtLymphocytes = New System.Windows.Forms.TextBox
        Me.txtEosinophils = New System.Windows.Forms.TextBox
        Me.Label125 = New System.Windows.Forms.Label
        Me.Label126 = New System.Windows.Forms.Label
        Me.Label127 = New System.Windows.Forms.Label
        Me.txtLeucocytes = New System.Windows.Forms.TextBox
        Me.txtPlatelets = New System.Windows.Forms.TextBox
        Me.Label128 = New System.Windows.Forms.Label
        Me.txtPolymorphs = New System.Windows.Forms.TextBox
        Me.Label129 = New System.Windows.Forms.Label
        Me.Label130 = New System.Windows.Forms.Label
        Me.Label131 = New System.Windows.Forms.Label
        Me.txtErythorcytes = New System.Windows.Forms.TextBox
        Me.Label132 = New System.Windows.Forms.Label
        Me.dtpToday = New System.Windows.Forms.DateTimePicker
        Me.PanelBodyFluid = New System.Windows.Forms.Panel
        Me.Label169 = New System.Windows.Forms.Label
        Me.txtComments = New System.Windows.Forms.TextBox
        Me.txtSugarBF = New System.Windows.Forms.TextBox
        Me.txtProteinBF = New System.Windows.Forms.TextBox
        Me.cboTypeofFluid = New System.Windows.Forms.ComboBox
        Me.Label138 = New System.Windows.Forms.Label
        Me.cboSedimentBF = New System.Windows.Forms.ComboBox
        Me.cboConsistencyBF = New System.Windows.Forms.ComboBox
        Me.cboColorBF = New System.Windows.Forms.ComboBox
        Me.Label137 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label145 = New System.Windows.Forms.Label
        Me.txtCellCountBF = New System.Windows.Forms.TextBox
        Me.txtCellTypeBF = New System.Windows.Forms.TextBox
        Me.Label146 = New System.Windows.Forms.Label
        Me.Label152 = New System.Windows.Forms.Label
        Me.Label153 = New System.Windows.Forms.Label
        Me.Label156 = New System.Windows.Forms.Label
        Me.txtOthersBF = New System.Windows.Forms.TextBox
        Me.Label157 = New System.Windows.Forms.Label
        Me.Label158 = New System.Windows.Forms.Label
        Me.Label159 = New System.Windows.Forms.Label
        Me.Label160 = New System.Windows.Forms.Label
        Me.txtQuantityBF = New System.Windows.Forms.TextBox
        Me.Label161 = New System.Windows.Forms.Label
        Me.Label162 = New System.Windows.Forms.Label
        Me.Label163 = New System.Windows.Forms.Label
        Me.Label164 = New System.Windows.Forms.Label
        Me.PanelPAP = New System.Windows.Forms.Panel
        Me.txtImpressionPAP = New System.Windows.Forms.TextBox
        Me.txtMicroscopicPAP = New System.Windows.Forms.TextBox
        Me.Label150 = New System.Windows.Forms.Label
        Me.Label165 = New System.Windows.Forms.Label
        Me.Label166 = New System.Windows.Forms.Label
        Me.PanelFNAC = New System.Windows.Forms.Panel
        Me.txtAspirate = New System.Windows.Forms.TextBox
        Me.txtSite = New System.Windows.Forms.TextBox
        Me.Label143 = New System.Windows.Forms.Label
        Me.Label142 = New System.Windows.Forms.Label
        Me.txtImpressionFNAC = New System.Windows.Forms.TextBox
        Me.txtMicroscopicFNAC = New System.Windows.Forms.TextBox
        Me.Label139 = New System.Windows.Forms.Label
        Me.Label140 = New System.Windows.Forms.Label
        Me.Label141 = New System.Windows.Forms.Label
        Me.Panel24Hrs = New System.Windows.Forms.Panel
        Me.txt24Hrs = New System.Windows.Forms.TextBox
        Me.Label149 = New System.Windows.Forms.Label
        Me.txt24Volume = New System.Windows.Forms.TextBox
        Me.txt24Protein = New System.Windows.Forms.TextBox
        Me.Label147 = New System.Windows.Forms.Label
        Me.Label148 = New System.Windows.Forms.Label
        Me.Label151 = New System.Windows.Forms.Label
        Me.Label171 = New System.Windows.Forms.Label
        Me.txtRemarks5 = New System.Windows.Forms.TextBox
        Me.dtpDated.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.gridDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.gridRegister, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.PanelSeminalFluid.SuspendLayout()
        Me.PanelUrine.SuspendLayout()
        Me.PanelStool.SuspendLayout()
        Me.PanelDrugs.SuspendLayout()
        Me.PanelCBC.SuspendLayout()
        Me.PanelBodyFluid.SuspendLayout()
        Me.PanelPAP.SuspendLayout()
        Me.PanelFNAC.SuspendLayout()
        Me.Panel24Hrs.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdCancel
        '
        Me.cmdCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancel.Location = New System.Drawing.Point(371, 329)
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
        Me.cmdModify.Location = New System.Drawing.Point(317, 329)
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
        Me.cmdAdd.Location = New System.Drawing.Point(278, 329)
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
        Me.cmdExit.Location = New System.Drawing.Point(216, 9)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(39, 23)
        Me.cmdExit.TabIndex = 160
        Me.cmdExit.Text = "E&xit"
        Me.cmdExit.UseVisualStyleBackColor = True
        '
        'cmdDelete
        '
        Me.cmdDelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDelete.Location = New System.Drawing.Point(115, 329)
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.Size = New System.Drawing.Size(52, 23)
        Me.cmdDelete.TabIndex = 158
        Me.cmdDelete.Text = "&Delete"
        Me.cmdDelete.UseVisualStyleBackColor = True
        '
        'cmdUpdate
        '
        Me.cmdUpdate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdUpdate.Location = New System.Drawing.Point(57, 329)
        Me.cmdUpdate.Name = "cmdUpdate"
        Me.cmdUpdate.Size = New System.Drawing.Size(56, 23)
        Me.cmdUpdate.TabIndex = 156
        Me.cmdUpdate.Text = "&Update"
        Me.cmdUpdate.UseVisualStyleBackColor = True
        '
        'cmdNew
        '
        Me.cmdNew.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdNew.Location = New System.Drawing.Point(15, 329)
        Me.cmdNew.Name = "cmdNew"
        Me.cmdNew.Size = New System.Drawing.Size(40, 23)
        Me.cmdNew.TabIndex = 25
        Me.cmdNew.Text = "&New"
        Me.cmdNew.UseVisualStyleBackColor = True
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(620, 1)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(50, 18)
        Me.Label28.TabIndex = 136
        Me.Label28.Text = "Charge"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(534, 1)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(44, 18)
        Me.Label27.TabIndex = 135
        Me.Label27.Text = "Range"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(411, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(87, 18)
        Me.Label25.TabIndex = 133
        Me.Label25.Text = "Investigation"
        '
        'txtInvestigation
        '
        Me.txtInvestigation.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInvestigation.Location = New System.Drawing.Point(410, 22)
        Me.txtInvestigation.MaxLength = 100
        Me.txtInvestigation.Name = "txtInvestigation"
        Me.txtInvestigation.Size = New System.Drawing.Size(100, 20)
        Me.txtInvestigation.TabIndex = 143
        '
        'txtRange
        '
        Me.txtRange.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRange.Location = New System.Drawing.Point(522, 23)
        Me.txtRange.Name = "txtRange"
        Me.txtRange.Size = New System.Drawing.Size(76, 20)
        Me.txtRange.TabIndex = 145
        Me.txtRange.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCharge
        '
        Me.txtCharge.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCharge.Location = New System.Drawing.Point(606, 23)
        Me.txtCharge.Name = "txtCharge"
        Me.txtCharge.Size = New System.Drawing.Size(69, 20)
        Me.txtCharge.TabIndex = 146
        Me.txtCharge.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(269, 1)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(35, 18)
        Me.Label24.TabIndex = 132
        Me.Label24.Text = "Test"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(9, 5)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(25, 18)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "No"
        '
        'DtpDate
        '
        Me.DtpDate.CustomFormat = "dd-MMM-yy"
        Me.DtpDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DtpDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DtpDate.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.DtpDate.Location = New System.Drawing.Point(146, 3)
        Me.DtpDate.Name = "DtpDate"
        Me.DtpDate.Size = New System.Drawing.Size(100, 20)
        Me.DtpDate.TabIndex = 130
        Me.DtpDate.Value = New Date(2010, 10, 10, 0, 0, 0, 0)
        '
        'txtPatient
        '
        Me.txtPatient.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPatient.Location = New System.Drawing.Point(65, 28)
        Me.txtPatient.Name = "txtPatient"
        Me.txtPatient.Size = New System.Drawing.Size(338, 20)
        Me.txtPatient.TabIndex = 1001
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(506, 5)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(49, 18)
        Me.Label6.TabIndex = 97
        Me.Label6.Text = "Doctor"
        '
        'dtpDated
        '
        Me.dtpDated.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dtpDated.Controls.Add(Me.chkDr)
        Me.dtpDated.Controls.Add(Me.cboSex)
        Me.dtpDated.Controls.Add(Me.cboSampleType)
        Me.dtpDated.Controls.Add(Me.Label135)
        Me.dtpDated.Controls.Add(Me.Label133)
        Me.dtpDated.Controls.Add(Me.txtTestName)
        Me.dtpDated.Controls.Add(Me.Label134)
        Me.dtpDated.Controls.Add(Me.txtAgeSex)
        Me.dtpDated.Controls.Add(Me.Label108)
        Me.dtpDated.Controls.Add(Me.txtDelivaryDateTime)
        Me.dtpDated.Controls.Add(Me.Label37)
        Me.dtpDated.Controls.Add(Me.txtAddress)
        Me.dtpDated.Controls.Add(Me.Label6)
        Me.dtpDated.Controls.Add(Me.Label3)
        Me.dtpDated.Controls.Add(Me.Label41)
        Me.dtpDated.Controls.Add(Me.Label4)
        Me.dtpDated.Controls.Add(Me.txtInvNo)
        Me.dtpDated.Controls.Add(Me.DtpDate)
        Me.dtpDated.Controls.Add(Me.cboDoctor)
        Me.dtpDated.Controls.Add(Me.txtPatient)
        Me.dtpDated.Location = New System.Drawing.Point(11, 27)
        Me.dtpDated.Name = "dtpDated"
        Me.dtpDated.Size = New System.Drawing.Size(690, 78)
        Me.dtpDated.TabIndex = 112
        '
        'chkDr
        '
        Me.chkDr.AutoSize = True
        Me.chkDr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDr.Location = New System.Drawing.Point(464, 5)
        Me.chkDr.Name = "chkDr"
        Me.chkDr.Size = New System.Drawing.Size(43, 17)
        Me.chkDr.TabIndex = 1015
        Me.chkDr.Text = "D&r."
        Me.chkDr.UseVisualStyleBackColor = True
        '
        'cboSex
        '
        Me.cboSex.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboSex.FormattingEnabled = True
        Me.cboSex.Items.AddRange(New Object() {"Male", "Female"})
        Me.cboSex.Location = New System.Drawing.Point(153, 52)
        Me.cboSex.Name = "cboSex"
        Me.cboSex.Size = New System.Drawing.Size(59, 21)
        Me.cboSex.TabIndex = 1014
        '
        'cboSampleType
        '
        Me.cboSampleType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboSampleType.FormattingEnabled = True
        Me.cboSampleType.Items.AddRange(New Object() {"Ascitic Fluid", "Blood", "Pleural Fluid", "Serum", "Serum Blood Plasma", "Serum / Plasma", "Sputum", "Urine"})
        Me.cboSampleType.Location = New System.Drawing.Point(297, 50)
        Me.cboSampleType.Name = "cboSampleType"
        Me.cboSampleType.Size = New System.Drawing.Size(97, 21)
        Me.cboSampleType.TabIndex = 1013
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label135.Location = New System.Drawing.Point(213, 52)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(85, 18)
        Me.Label135.TabIndex = 1012
        Me.Label135.Text = "Sample Type"
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label133.Location = New System.Drawing.Point(396, 52)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(72, 18)
        Me.Label133.TabIndex = 1011
        Me.Label133.Text = "Test Name"
        '
        'txtTestName
        '
        Me.txtTestName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTestName.Location = New System.Drawing.Point(470, 52)
        Me.txtTestName.Name = "txtTestName"
        Me.txtTestName.Size = New System.Drawing.Size(190, 20)
        Me.txtTestName.TabIndex = 1010
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label134.Location = New System.Drawing.Point(8, 51)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(62, 18)
        Me.Label134.TabIndex = 1008
        Me.Label134.Text = "Age/Sex"
        '
        'txtAgeSex
        '
        Me.txtAgeSex.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAgeSex.Location = New System.Drawing.Point(71, 52)
        Me.txtAgeSex.Name = "txtAgeSex"
        Me.txtAgeSex.Size = New System.Drawing.Size(81, 20)
        Me.txtAgeSex.TabIndex = 1009
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.Location = New System.Drawing.Point(411, 28)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(58, 18)
        Me.Label108.TabIndex = 1007
        Me.Label108.Text = "Address"
        '
        'txtDelivaryDateTime
        '
        Me.txtDelivaryDateTime.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtDelivaryDateTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDelivaryDateTime.Location = New System.Drawing.Point(336, 2)
        Me.txtDelivaryDateTime.Name = "txtDelivaryDateTime"
        Me.txtDelivaryDateTime.Size = New System.Drawing.Size(121, 20)
        Me.txtDelivaryDateTime.TabIndex = 1006
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(245, 4)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(92, 18)
        Me.Label37.TabIndex = 1005
        Me.Label37.Text = "Del. DateTime"
        '
        'txtAddress
        '
        Me.txtAddress.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAddress.Location = New System.Drawing.Point(471, 28)
        Me.txtAddress.Name = "txtAddress"
        Me.txtAddress.Size = New System.Drawing.Size(190, 20)
        Me.txtAddress.TabIndex = 1002
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(9, 28)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(50, 18)
        Me.Label3.TabIndex = 131
        Me.Label3.Text = "Patient"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(100, 5)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(44, 18)
        Me.Label41.TabIndex = 32
        Me.Label41.Text = "Dated"
        '
        'txtInvNo
        '
        Me.txtInvNo.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtInvNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInvNo.Location = New System.Drawing.Point(37, 5)
        Me.txtInvNo.Name = "txtInvNo"
        Me.txtInvNo.Size = New System.Drawing.Size(65, 20)
        Me.txtInvNo.TabIndex = 1000
        '
        'cboDoctor
        '
        Me.cboDoctor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboDoctor.FormattingEnabled = True
        Me.cboDoctor.Location = New System.Drawing.Point(561, 4)
        Me.cboDoctor.Name = "cboDoctor"
        Me.cboDoctor.Size = New System.Drawing.Size(100, 21)
        Me.cboDoctor.TabIndex = 1004
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Comic Sans MS", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(2, -2)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(108, 30)
        Me.Label1.TabIndex = 93
        Me.Label1.Text = "Reporting"
        '
        'GroupBox2
        '
        Me.GroupBox2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox2.Location = New System.Drawing.Point(272, 320)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(160, 33)
        Me.GroupBox2.TabIndex = 165
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cmdExit)
        Me.GroupBox1.Controls.Add(Me.CmdPrint)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox1.Location = New System.Drawing.Point(10, 320)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(262, 34)
        Me.GroupBox1.TabIndex = 161
        Me.GroupBox1.TabStop = False
        '
        'CmdPrint
        '
        Me.CmdPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdPrint.Location = New System.Drawing.Point(160, 9)
        Me.CmdPrint.Name = "CmdPrint"
        Me.CmdPrint.Size = New System.Drawing.Size(52, 23)
        Me.CmdPrint.TabIndex = 564
        Me.CmdPrint.Text = "&Print"
        Me.CmdPrint.UseVisualStyleBackColor = True
        '
        'gridDetails
        '
        Me.gridDetails.BackColor = System.Drawing.SystemColors.Control
        Me.gridDetails.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.gridDetails.CaptionFont = New System.Drawing.Font("Arial", 9.75!)
        Me.gridDetails.CaptionVisible = False
        Me.gridDetails.DataMember = ""
        Me.gridDetails.Enabled = False
        Me.gridDetails.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.gridDetails.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.gridDetails.Location = New System.Drawing.Point(5, 45)
        Me.gridDetails.Name = "gridDetails"
        Me.gridDetails.PreferredRowHeight = 30
        Me.gridDetails.ReadOnly = True
        Me.gridDetails.RowHeadersVisible = False
        Me.gridDetails.RowHeaderWidth = 15
        Me.gridDetails.Size = New System.Drawing.Size(677, 165)
        Me.gridDetails.TabIndex = 521
        '
        'cboTest
        '
        Me.cboTest.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboTest.FormattingEnabled = True
        Me.cboTest.Location = New System.Drawing.Point(150, 21)
        Me.cboTest.Name = "cboTest"
        Me.cboTest.Size = New System.Drawing.Size(247, 21)
        Me.cboTest.TabIndex = 523
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(1, 214)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(58, 18)
        Me.Label18.TabIndex = 534
        Me.Label18.Text = "Remarks"
        '
        'txtRemarks
        '
        Me.txtRemarks.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRemarks.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRemarks.Location = New System.Drawing.Point(5, 235)
        Me.txtRemarks.Multiline = True
        Me.txtRemarks.Name = "txtRemarks"
        Me.txtRemarks.Size = New System.Drawing.Size(461, 91)
        Me.txtRemarks.TabIndex = 535
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.cmdUpdateRemarks)
        Me.Panel2.Controls.Add(Me.Label170)
        Me.Panel2.Controls.Add(Me.cboGroupRemarks)
        Me.Panel2.Controls.Add(Me.cmdComplete)
        Me.Panel2.Controls.Add(Me.cmdPrintTodayReport)
        Me.Panel2.Controls.Add(Me.cboPrintCashBook)
        Me.Panel2.Controls.Add(Me.txtLess)
        Me.Panel2.Controls.Add(Me.Label109)
        Me.Panel2.Controls.Add(Me.cmdOut)
        Me.Panel2.Controls.Add(Me.cmdFullPaid)
        Me.Panel2.Controls.Add(Me.txtAdvance)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.txtTotal)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.cmdPrint2)
        Me.Panel2.Controls.Add(Me.cmdClose)
        Me.Panel2.Controls.Add(Me.gridRegister)
        Me.Panel2.Controls.Add(Me.cmdEdit)
        Me.Panel2.Controls.Add(Me.cmdOk)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.lblMsg)
        Me.Panel2.Controls.Add(Me.cboTest)
        Me.Panel2.Controls.Add(Me.txtPaybleAmount)
        Me.Panel2.Controls.Add(Me.Label24)
        Me.Panel2.Controls.Add(Me.Label25)
        Me.Panel2.Controls.Add(Me.txtInvestigation)
        Me.Panel2.Controls.Add(Me.Label28)
        Me.Panel2.Controls.Add(Me.cmdCancel)
        Me.Panel2.Controls.Add(Me.Label27)
        Me.Panel2.Controls.Add(Me.cmdModify)
        Me.Panel2.Controls.Add(Me.Label43)
        Me.Panel2.Controls.Add(Me.txtRange)
        Me.Panel2.Controls.Add(Me.cmdAdd)
        Me.Panel2.Controls.Add(Me.txtCharge)
        Me.Panel2.Controls.Add(Me.cmdDelete)
        Me.Panel2.Controls.Add(Me.cmdUpdate)
        Me.Panel2.Controls.Add(Me.cmdNew)
        Me.Panel2.Controls.Add(Me.txtRemarks)
        Me.Panel2.Controls.Add(Me.GroupBox2)
        Me.Panel2.Controls.Add(Me.Label18)
        Me.Panel2.Controls.Add(Me.txtItems)
        Me.Panel2.Controls.Add(Me.GroupBox1)
        Me.Panel2.Controls.Add(Me.gridDetails)
        Me.Panel2.Controls.Add(Me.GroupBox3)
        Me.Panel2.Controls.Add(Me.cboGroup)
        Me.Panel2.Location = New System.Drawing.Point(11, 104)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(690, 382)
        Me.Panel2.TabIndex = 154
        '
        'cmdUpdateRemarks
        '
        Me.cmdUpdateRemarks.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdUpdateRemarks.Location = New System.Drawing.Point(350, 211)
        Me.cmdUpdateRemarks.Name = "cmdUpdateRemarks"
        Me.cmdUpdateRemarks.Size = New System.Drawing.Size(111, 23)
        Me.cmdUpdateRemarks.TabIndex = 1024
        Me.cmdUpdateRemarks.Text = "&Update Remarks"
        Me.cmdUpdateRemarks.UseVisualStyleBackColor = True
        '
        'Label170
        '
        Me.Label170.AutoSize = True
        Me.Label170.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label170.ForeColor = System.Drawing.Color.Red
        Me.Label170.Location = New System.Drawing.Point(65, 213)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(44, 18)
        Me.Label170.TabIndex = 1023
        Me.Label170.Text = "Group"
        '
        'cboGroupRemarks
        '
        Me.cboGroupRemarks.DropDownHeight = 150
        Me.cboGroupRemarks.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboGroupRemarks.FormattingEnabled = True
        Me.cboGroupRemarks.IntegralHeight = False
        Me.cboGroupRemarks.Location = New System.Drawing.Point(128, 213)
        Me.cboGroupRemarks.Name = "cboGroupRemarks"
        Me.cboGroupRemarks.Size = New System.Drawing.Size(217, 21)
        Me.cboGroupRemarks.TabIndex = 1022
        '
        'cmdComplete
        '
        Me.cmdComplete.BackColor = System.Drawing.Color.Transparent
        Me.cmdComplete.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdComplete.Location = New System.Drawing.Point(436, 349)
        Me.cmdComplete.Name = "cmdComplete"
        Me.cmdComplete.Size = New System.Drawing.Size(79, 23)
        Me.cmdComplete.TabIndex = 1021
        Me.cmdComplete.Text = "Completed"
        Me.cmdComplete.UseVisualStyleBackColor = False
        '
        'cmdPrintTodayReport
        '
        Me.cmdPrintTodayReport.BackColor = System.Drawing.Color.Transparent
        Me.cmdPrintTodayReport.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPrintTodayReport.Location = New System.Drawing.Point(521, 348)
        Me.cmdPrintTodayReport.Name = "cmdPrintTodayReport"
        Me.cmdPrintTodayReport.Size = New System.Drawing.Size(96, 23)
        Me.cmdPrintTodayReport.TabIndex = 1020
        Me.cmdPrintTodayReport.Text = "Today Report"
        Me.cmdPrintTodayReport.UseVisualStyleBackColor = False
        Me.cmdPrintTodayReport.Visible = False
        '
        'cboPrintCashBook
        '
        Me.cboPrintCashBook.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPrintCashBook.FormattingEnabled = True
        Me.cboPrintCashBook.Items.AddRange(New Object() {"Receipt", "Slip"})
        Me.cboPrintCashBook.Location = New System.Drawing.Point(589, 235)
        Me.cboPrintCashBook.Name = "cboPrintCashBook"
        Me.cboPrintCashBook.Size = New System.Drawing.Size(78, 21)
        Me.cboPrintCashBook.TabIndex = 1019
        '
        'txtLess
        '
        Me.txtLess.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLess.Location = New System.Drawing.Point(605, 279)
        Me.txtLess.Name = "txtLess"
        Me.txtLess.Size = New System.Drawing.Size(65, 20)
        Me.txtLess.TabIndex = 593
        Me.txtLess.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label109.Location = New System.Drawing.Point(565, 280)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(34, 18)
        Me.Label109.TabIndex = 592
        Me.Label109.Text = "Less"
        '
        'cmdOut
        '
        Me.cmdOut.Enabled = False
        Me.cmdOut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOut.Location = New System.Drawing.Point(467, 235)
        Me.cmdOut.Name = "cmdOut"
        Me.cmdOut.Size = New System.Drawing.Size(41, 23)
        Me.cmdOut.TabIndex = 590
        Me.cmdOut.Text = "O&ut"
        Me.cmdOut.UseVisualStyleBackColor = True
        '
        'cmdFullPaid
        '
        Me.cmdFullPaid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdFullPaid.Location = New System.Drawing.Point(514, 235)
        Me.cmdFullPaid.Name = "cmdFullPaid"
        Me.cmdFullPaid.Size = New System.Drawing.Size(73, 23)
        Me.cmdFullPaid.TabIndex = 589
        Me.cmdFullPaid.Text = "&Full Paid"
        Me.cmdFullPaid.UseVisualStyleBackColor = True
        '
        'txtAdvance
        '
        Me.txtAdvance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
    End Sub
End Class
