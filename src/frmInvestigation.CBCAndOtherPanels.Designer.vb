Partial Class frmInvestigation
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInvestigation))
        Me.Label112.Location = New System.Drawing.Point(374, 200)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(37, 18)
        Me.Label112.TabIndex = 75
        Me.Label112.Text = "PDW"
        Me.Label113.AutoSize = True
        Me.Label113.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.Location = New System.Drawing.Point(374, 178)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(34, 18)
        Me.Label113.TabIndex = 74
        Me.Label113.Text = "MPV"
        Me.txtMPV.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMPV.Location = New System.Drawing.Point(483, 175)
        Me.txtMPV.Name = "txtMPV"
        Me.txtMPV.Size = New System.Drawing.Size(115, 20)
        Me.txtMPV.TabIndex = 72
        Me.txtPDW.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPDW.Location = New System.Drawing.Point(483, 198)
        Me.txtPDW.Name = "txtPDW"
        Me.txtPDW.Size = New System.Drawing.Size(115, 20)
        Me.txtPDW.TabIndex = 73
        Me.Label114.AutoSize = True
        Me.Label114.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.Location = New System.Drawing.Point(374, 101)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(45, 18)
        Me.Label114.TabIndex = 66
        Me.Label114.Text = "MCHC"
        Me.txtMCHC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMCHC.Location = New System.Drawing.Point(483, 101)
        Me.txtMCHC.Name = "txtMCHC"
        Me.txtMCHC.Size = New System.Drawing.Size(115, 20)
        Me.txtMCHC.TabIndex = 69
        Me.txtRDWCV.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRDWCV.Location = New System.Drawing.Point(483, 125)
        Me.txtRDWCV.Name = "txtRDWCV"
        Me.txtRDWCV.Size = New System.Drawing.Size(115, 20)
        Me.txtRDWCV.TabIndex = 70
        Me.Label115.AutoSize = True
        Me.Label115.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.Location = New System.Drawing.Point(374, 127)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(59, 18)
        Me.Label115.TabIndex = 67
        Me.Label115.Text = "RDW-CV"
        Me.txtRDWSD.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRDWSD.Location = New System.Drawing.Point(483, 149)
        Me.txtRDWSD.Name = "txtRDWSD"
        Me.txtRDWSD.Size = New System.Drawing.Size(115, 20)
        Me.txtRDWSD.TabIndex = 71
        Me.Label116.AutoSize = True
        Me.Label116.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.Location = New System.Drawing.Point(374, 152)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(61, 18)
        Me.Label116.TabIndex = 68
        Me.Label116.Text = "RDW-SD"
        Me.Label117.AutoSize = True
        Me.Label117.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.Location = New System.Drawing.Point(374, 77)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(37, 18)
        Me.Label117.TabIndex = 65
        Me.Label117.Text = "MCH"
        Me.Label118.AutoSize = True
        Me.Label118.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.Location = New System.Drawing.Point(374, 52)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(35, 18)
        Me.Label118.TabIndex = 64
        Me.Label118.Text = "MCV"
        Me.txtMCV.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMCV.Location = New System.Drawing.Point(483, 52)
        Me.txtMCV.Name = "txtMCV"
        Me.txtMCV.Size = New System.Drawing.Size(115, 20)
        Me.txtMCV.TabIndex = 62
        Me.txtMCH.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMCH.Location = New System.Drawing.Point(483, 75)
        Me.txtMCH.Name = "txtMCH"
        Me.txtMCH.Size = New System.Drawing.Size(115, 20)
        Me.txtMCH.TabIndex = 63
        Me.Label119.AutoSize = True
        Me.Label119.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.Location = New System.Drawing.Point(374, 28)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(35, 18)
        Me.Label119.TabIndex = 61
        Me.Label119.Text = "HCT"
        Me.Label120.AutoSize = True
        Me.Label120.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.Location = New System.Drawing.Point(31, 302)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(107, 18)
        Me.Label120.TabIndex = 60
        Me.Label120.Text = "HAEMOGLOBIN"
        Me.txtHaemoglobin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHaemoglobin.Location = New System.Drawing.Point(189, 299)
        Me.txtHaemoglobin.Name = "txtHaemoglobin"
        Me.txtHaemoglobin.Size = New System.Drawing.Size(115, 20)
        Me.txtHaemoglobin.TabIndex = 57
        Me.txtHCT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHCT.Location = New System.Drawing.Point(483, 28)
        Me.txtHCT.Name = "txtHCT"
        Me.txtHCT.Size = New System.Drawing.Size(115, 20)
        Me.txtHCT.TabIndex = 58
        Me.Label121.AutoSize = True
        Me.Label121.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label121.Location = New System.Drawing.Point(31, 200)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(72, 18)
        Me.Label121.TabIndex = 48
        Me.Label121.Text = "Monocytes"
        Me.txtMonocytes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMonocytes.Location = New System.Drawing.Point(189, 200)
        Me.txtMonocytes.Name = "txtMonocytes"
        Me.txtMonocytes.Size = New System.Drawing.Size(115, 20)
        Me.txtMonocytes.TabIndex = 51
        Me.txtBasophils.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBasophils.Location = New System.Drawing.Point(189, 224)
        Me.txtBasophils.Name = "txtBasophils"
        Me.txtBasophils.Size = New System.Drawing.Size(115, 20)
        Me.txtBasophils.TabIndex = 52
        Me.Label122.AutoSize = True
        Me.Label122.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label122.Location = New System.Drawing.Point(31, 226)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(64, 18)
        Me.Label122.TabIndex = 49
        Me.Label122.Text = "Basophils"
        Me.txtAbnormalCells.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAbnormalCells.Location = New System.Drawing.Point(189, 273)
        Me.txtAbnormalCells.Name = "txtAbnormalCells"
        Me.txtAbnormalCells.Size = New System.Drawing.Size(115, 20)
        Me.txtAbnormalCells.TabIndex = 53
        Me.Label123.AutoSize = True
        Me.Label123.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.Location = New System.Drawing.Point(31, 276)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(98, 18)
        Me.Label123.TabIndex = 50
        Me.Label123.Text = "Abnormal Cells"
        Me.Label124.AutoSize = True
        Me.Label124.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label124.Location = New System.Drawing.Point(30, 153)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(84, 18)
        Me.Label124.TabIndex = 42
        Me.Label124.Text = "Lymphocytes"
        Me.txtLymphocytes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLymphocytes.Location = New System.Drawing.Point(188, 153)
        Me.txtLymphocytes.Name = "txtLymphocytes"
        Me.txtLymphocytes.Size = New System.Drawing.Size(115, 20)
        Me.txtLymphocytes.TabIndex = 45
        Me.txtEosinophils.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEosinophils.Location = New System.Drawing.Point(188, 177)
        Me.txtEosinophils.Name = "txtEosinophils"
        Me.txtEosinophils.Size = New System.Drawing.Size(115, 20)
        Me.txtEosinophils.TabIndex = 47
        Me.Label125.AutoSize = True
        Me.Label125.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label125.Location = New System.Drawing.Point(31, 176)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(75, 18)
        Me.Label125.TabIndex = 44
        Me.Label125.Text = "Eosinophils"
        Me.Label126.AutoSize = True
        Me.Label126.Font = New System.Drawing.Font("Comic Sans MS", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label126.Location = New System.Drawing.Point(16, 103)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(157, 21)
        Me.Label126.TabIndex = 41
        Me.Label126.Text = "Diff. W.B.C. Count"
        Me.Label127.AutoSize = True
        Me.Label127.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label127.Location = New System.Drawing.Point(30, 57)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(75, 18)
        Me.Label127.TabIndex = 35
        Me.Label127.Text = "Leucocytes"
        Me.txtLeucocytes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLeucocytes.Location = New System.Drawing.Point(188, 55)
        Me.txtLeucocytes.Name = "txtLeucocytes"
        Me.txtLeucocytes.Size = New System.Drawing.Size(115, 20)
        Me.txtLeucocytes.TabIndex = 38
        Me.txtPlatelets.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlatelets.Location = New System.Drawing.Point(188, 80)
        Me.txtPlatelets.Name = "txtPlatelets"
        Me.txtPlatelets.Size = New System.Drawing.Size(115, 20)
        Me.txtPlatelets.TabIndex = 39
        Me.Label128.AutoSize = True
        Me.Label128.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label128.Location = New System.Drawing.Point(30, 82)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(60, 18)
        Me.Label128.TabIndex = 36
        Me.Label128.Text = "Platelets"
        Me.txtPolymorphs.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPolymorphs.Location = New System.Drawing.Point(188, 129)
        Me.txtPolymorphs.Name = "txtPolymorphs"
        Me.txtPolymorphs.Size = New System.Drawing.Size(115, 20)
        Me.txtPolymorphs.TabIndex = 40
        Me.Label129.AutoSize = True
        Me.Label129.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label129.Location = New System.Drawing.Point(30, 129)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(75, 18)
        Me.Label129.TabIndex = 37
        Me.Label129.Text = "Polymorphs"
        Me.Label130.AutoSize = True
        Me.Label130.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label130.ForeColor = System.Drawing.Color.Maroon
        Me.Label130.Location = New System.Drawing.Point(297, 0)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(99, 23)
        Me.Label130.TabIndex = 34
        Me.Label130.Text = "CBC Report"
        Me.Label131.AutoSize = True
        Me.Label131.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label131.ForeColor = System.Drawing.Color.Black
        Me.Label131.Location = New System.Drawing.Point(30, 32)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(86, 18)
        Me.Label131.TabIndex = 1
        Me.Label131.Text = "Erythrocytes"
        Me.txtErythorcytes.BackColor = System.Drawing.SystemColors.HighlightText
        Me.txtErythorcytes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtErythorcytes.Location = New System.Drawing.Point(188, 30)
        Me.txtErythorcytes.Name = "txtErythorcytes"
        Me.txtErythorcytes.Size = New System.Drawing.Size(115, 20)
        Me.txtErythorcytes.TabIndex = 24
        Me.Label132.AutoSize = True
        Me.Label132.Font = New System.Drawing.Font("Comic Sans MS", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label132.Location = New System.Drawing.Point(13, 11)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(94, 21)
        Me.Label132.TabIndex = 9
        Me.Label132.Text = "Total Count"
        Me.dtpToday.CustomFormat = "dd-MMM-yy"
        Me.dtpToday.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpToday.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpToday.Location = New System.Drawing.Point(729, 35)
        Me.dtpToday.Name = "dtpToday"
        Me.dtpToday.Size = New System.Drawing.Size(99, 20)
        Me.dtpToday.TabIndex = 1023
        Me.dtpToday.Visible = False
        Me.PanelBodyFluid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelBodyFluid.Controls.Add(Me.Label169)
        Me.PanelBodyFluid.Controls.Add(Me.txtComments)
        Me.PanelBodyFluid.Controls.Add(Me.txtSugarBF)
        Me.PanelBodyFluid.Controls.Add(Me.txtProteinBF)
        Me.PanelBodyFluid.Controls.Add(Me.cboTypeofFluid)
        Me.PanelBodyFluid.Controls.Add(Me.Label138)
        Me.PanelBodyFluid.Controls.Add(Me.cboSedimentBF)
        Me.PanelBodyFluid.Controls.Add(Me.cboConsistencyBF)
        Me.PanelBodyFluid.Controls.Add(Me.cboColorBF)
        Me.PanelBodyFluid.Controls.Add(Me.Label137)
        Me.PanelBodyFluid.Controls.Add(Me.TextBox1)
        Me.PanelBodyFluid.Controls.Add(Me.Label145)
        Me.PanelBodyFluid.Controls.Add(Me.txtCellCountBF)
        Me.PanelBodyFluid.Controls.Add(Me.txtCellTypeBF)
        Me.PanelBodyFluid.Controls.Add(Me.Label146)
        Me.PanelBodyFluid.Controls.Add(Me.Label152)
        Me.PanelBodyFluid.Controls.Add(Me.Label153)
        Me.PanelBodyFluid.Controls.Add(Me.Label156)
        Me.PanelBodyFluid.Controls.Add(Me.txtOthersBF)
        Me.PanelBodyFluid.Controls.Add(Me.Label157)
        Me.PanelBodyFluid.Controls.Add(Me.Label158)
        Me.PanelBodyFluid.Controls.Add(Me.Label159)
        Me.PanelBodyFluid.Controls.Add(Me.Label160)
        Me.PanelBodyFluid.Controls.Add(Me.txtQuantityBF)
        Me.PanelBodyFluid.Controls.Add(Me.Label161)
        Me.PanelBodyFluid.Controls.Add(Me.Label162)
        Me.PanelBodyFluid.Controls.Add(Me.Label163)
        Me.PanelBodyFluid.Controls.Add(Me.Label164)
        Me.PanelBodyFluid.Location = New System.Drawing.Point(11, 101)
        Me.PanelBodyFluid.Name = "PanelBodyFluid"
        Me.PanelBodyFluid.Size = New System.Drawing.Size(690, 385)
        Me.PanelBodyFluid.TabIndex = 1024
        Me.PanelBodyFluid.Visible = False
        Me.Label169.AutoSize = True
        Me.Label169.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label169.Location = New System.Drawing.Point(339, 222)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(66, 18)
        Me.Label169.TabIndex = 1017
        Me.Label169.Text = "Comments"
        Me.txtComments.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtComments.Location = New System.Drawing.Point(336, 245)
        Me.txtComments.Multiline = True
        Me.txtComments.Name = "txtComments"
        Me.txtComments.Size = New System.Drawing.Size(281, 72)
        Me.txtComments.TabIndex = 1016
        Me.txtSugarBF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSugarBF.Location = New System.Drawing.Point(155, 259)
        Me.txtSugarBF.Name = "txtSugarBF"
        Me.txtSugarBF.Size = New System.Drawing.Size(162, 20)
        Me.txtSugarBF.TabIndex = 1015
        Me.txtProteinBF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtProteinBF.Location = New System.Drawing.Point(156, 236)
        Me.txtProteinBF.Name = "txtProteinBF"
        Me.txtProteinBF.Size = New System.Drawing.Size(162, 20)
        Me.txtProteinBF.TabIndex = 1014
        Me.cboTypeofFluid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboTypeofFluid.FormattingEnabled = True
        Me.cboTypeofFluid.Items.AddRange(New Object() {"C.S.F. Examination", "Pleural Fluid Examination", "Ascitic Fluid Examination", "Synovial Fluid Examination"})
        Me.cboTypeofFluid.Location = New System.Drawing.Point(155, 49)
        Me.cboTypeofFluid.Name = "cboTypeofFluid"
        Me.cboTypeofFluid.Size = New System.Drawing.Size(182, 21)
        Me.cboTypeofFluid.TabIndex = 1013
        Me.Label138.AutoSize = True
        Me.Label138.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label138.Location = New System.Drawing.Point(29, 51)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(91, 18)
        Me.Label138.TabIndex = 1012
        Me.Label138.Text = "Type of Fluid"
        Me.cboSedimentBF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboSedimentBF.FormattingEnabled = True
        Me.cboSedimentBF.Items.AddRange(New Object() {"Nil", "Present"})
        Me.cboSedimentBF.Location = New System.Drawing.Point(156, 166)
        Me.cboSedimentBF.Name = "cboSedimentBF"
        Me.cboSedimentBF.Size = New System.Drawing.Size(161, 21)
        Me.cboSedimentBF.TabIndex = 1011
        Me.cboConsistencyBF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboConsistencyBF.FormattingEnabled = True
        Me.cboConsistencyBF.Items.AddRange(New Object() {"Clear", "Hazy"})
        Me.cboConsistencyBF.Location = New System.Drawing.Point(156, 141)
        Me.cboConsistencyBF.Name = "cboConsistencyBF"
        Me.cboConsistencyBF.Size = New System.Drawing.Size(161, 21)
        Me.cboConsistencyBF.TabIndex = 1006
        Me.cboColorBF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboColorBF.FormattingEnabled = True
        Me.cboColorBF.Items.AddRange(New Object() {"Straw", "Deep Yellow", "Red", "Milky", "Clear Fluid", "Watery"})
        Me.cboColorBF.Location = New System.Drawing.Point(156, 117)
        Me.cboColorBF.Name = "cboColorBF"
        Me.cboColorBF.Size = New System.Drawing.Size(161, 21)
        Me.cboColorBF.TabIndex = 1005
        Me.Label137.AutoSize = True
        Me.Label137.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label137.ForeColor = System.Drawing.Color.Red
        Me.Label137.Location = New System.Drawing.Point(418, 22)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(45, 18)
        Me.Label137.TabIndex = 85
        Me.Label137.Text = "Result"
        Me.Label137.Visible = False
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(479, 20)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(99, 20)
        Me.TextBox1.TabIndex = 86
        Me.TextBox1.Visible = False
        Me.Label145.AutoSize = True
        Me.Label145.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label145.Location = New System.Drawing.Point(335, 124)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(87, 18)
        Me.Label145.TabIndex = 71
        Me.Label145.Text = "(b) Cell Type"
        Me.txtCellCountBF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCellCountBF.Location = New System.Drawing.Point(461, 99)
        Me.txtCellCountBF.Name = "txtCellCountBF"
        Me.txtCellCountBF.Size = New System.Drawing.Size(162, 20)
        Me.txtCellCountBF.TabIndex = 69
        Me.txtCellTypeBF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCellTypeBF.Location = New System.Drawing.Point(336, 147)
        Me.txtCellTypeBF.Multiline = True
        Me.txtCellTypeBF.Name = "txtCellTypeBF"
        Me.txtCellTypeBF.Size = New System.Drawing.Size(286, 72)
        Me.txtCellTypeBF.TabIndex = 70
        Me.Label146.AutoSize = True
        Me.Label146.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label146.Location = New System.Drawing.Point(335, 99)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(90, 18)
        Me.Label146.TabIndex = 68
        Me.Label146.Text = "(a) Cell Count"
        Me.Label152.AutoSize = True
        Me.Label152.Font = New System.Drawing.Font("Comic Sans MS", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label152.Location = New System.Drawing.Point(320, 74)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(169, 21)
        Me.Label152.TabIndex = 54
        Me.Label152.Text = "MICROSCOPIC EXAM"
        Me.Label153.AutoSize = True
        Me.Label153.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label153.Location = New System.Drawing.Point(31, 254)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(44, 18)
        Me.Label153.TabIndex = 48
        Me.Label153.Text = "Sugar"
        Me.Label156.AutoSize = True
        Me.Label156.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label156.Location = New System.Drawing.Point(30, 193)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(49, 18)
        Me.Label156.TabIndex = 42
        Me.Label156.Text = "Others"
        Me.txtOthersBF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOthersBF.Location = New System.Drawing.Point(156, 191)
        Me.txtOthersBF.Name = "txtOthersBF"
        Me.txtOthersBF.Size = New System.Drawing.Size(162, 20)
        Me.txtOthersBF.TabIndex = 45
        Me.Label157.AutoSize = True
        Me.Label157.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label157.Location = New System.Drawing.Point(31, 168)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(64, 18)
        Me.Label157.TabIndex = 43
        Me.Label157.Text = "Sediment"
        Me.Label158.AutoSize = True
        Me.Label158.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label158.Location = New System.Drawing.Point(31, 230)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(51, 18)
        Me.Label158.TabIndex = 44
        Me.Label158.Text = "Protein"
        Me.Label159.AutoSize = True
        Me.Label159.Font = New System.Drawing.Font("Comic Sans MS", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label159.Location = New System.Drawing.Point(13, 209)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(140, 21)
        Me.Label159.TabIndex = 41
        Me.Label159.Text = "CHEMICAL EXAM"
        Me.Label160.AutoSize = True
        Me.Label160.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label160.Location = New System.Drawing.Point(30, 96)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(61, 18)
        Me.Label160.TabIndex = 35
        Me.Label160.Text = "Quantity"
        Me.txtQuantityBF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQuantityBF.Location = New System.Drawing.Point(156, 94)
        Me.txtQuantityBF.Name = "txtQuantityBF"
        Me.txtQuantityBF.Size = New System.Drawing.Size(162, 20)
        Me.txtQuantityBF.TabIndex = 38
        Me.Label161.AutoSize = True
        Me.Label161.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label161.Location = New System.Drawing.Point(30, 119)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(47, 18)
        Me.Label161.TabIndex = 36
        Me.Label161.Text = "Colour"
        Me.Label162.AutoSize = True
        Me.Label162.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label162.Location = New System.Drawing.Point(30, 142)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(79, 18)
        Me.Label162.TabIndex = 37
        Me.Label162.Text = "Consistency"
        Me.Label163.AutoSize = True
        Me.Label163.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label163.ForeColor = System.Drawing.Color.Maroon
        Me.Label163.Location = New System.Drawing.Point(181, 0)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(295, 23)
        Me.Label163.TabIndex = 34
        Me.Label163.Text = "Report on  examination of Body Fluid"
        Me.Label164.AutoSize = True
        Me.Label164.Font = New System.Drawing.Font("Comic Sans MS", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label164.Location = New System.Drawing.Point(13, 71)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(137, 21)
        Me.Label164.TabIndex = 9
        Me.Label164.Text = "PHYSICAL EXAM"
        Me.PanelPAP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelPAP.Controls.Add(Me.txtImpressionPAP)
        Me.PanelPAP.Controls.Add(Me.txtMicroscopicPAP)
        Me.PanelPAP.Controls.Add(Me.Label150)
        Me.PanelPAP.Controls.Add(Me.Label165)
        Me.PanelPAP.Controls.Add(Me.Label166)
        Me.PanelPAP.Location = New System.Drawing.Point(11, 101)
        Me.PanelPAP.Name = "PanelPAP"
        Me.PanelPAP.Size = New System.Drawing.Size(690, 385)
        Me.PanelPAP.TabIndex = 1025
        Me.PanelPAP.Visible = False
        Me.txtImpressionPAP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtImpressionPAP.Location = New System.Drawing.Point(153, 147)
        Me.txtImpressionPAP.Multiline = True
        Me.txtImpressionPAP.Name = "txtImpressionPAP"
        Me.txtImpressionPAP.Size = New System.Drawing.Size(514, 93)
        Me.txtImpressionPAP.TabIndex = 71
        Me.txtMicroscopicPAP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMicroscopicPAP.Location = New System.Drawing.Point(153, 47)
        Me.txtMicroscopicPAP.Multiline = True
        Me.txtMicroscopicPAP.Name = "txtMicroscopicPAP"
        Me.txtMicroscopicPAP.Size = New System.Drawing.Size(514, 93)
        Me.txtMicroscopicPAP.TabIndex = 70
        Me.Label150.AutoSize = True
        Me.Label150.Font = New System.Drawing.Font("Comic Sans MS", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label150.Location = New System.Drawing.Point(6, 145)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(87, 21)
        Me.Label150.TabIndex = 41
        Me.Label150.Text = "Impression"
        Me.Label165.AutoSize = True
        Me.Label165.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label165.ForeColor = System.Drawing.Color.Maroon
        Me.Label165.Location = New System.Drawing.Point(237, 0)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(200, 23)
        Me.Label165.TabIndex = 34
        Me.Label165.Text = "PAP SMEAR Examination"
        Me.Label166.AutoSize = True
        Me.Label166.Font = New System.Drawing.Font("Comic Sans MS", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label166.Location = New System.Drawing.Point(13, 42)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(138, 21)
        Me.Label166.TabIndex = 9
        Me.Label166.Text = "Microscopic Exam"
        Me.PanelFNAC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelFNAC.Controls.Add(Me.txtAspirate)
        Me.PanelFNAC.Controls.Add(Me.txtSite)
        Me.PanelFNAC.Controls.Add(Me.Label143)
        Me.PanelFNAC.Controls.Add(Me.Label142)
        Me.PanelFNAC.Controls.Add(Me.txtImpressionFNAC)
        Me.PanelFNAC.Controls.Add(Me.txtMicroscopicFNAC)
        Me.PanelFNAC.Controls.Add(Me.Label139)
        Me.PanelFNAC.Controls.Add(Me.Label140)
        Me.PanelFNAC.Controls.Add(Me.Label141)
        Me.PanelFNAC.Location = New System.Drawing.Point(11, 100)
        Me.PanelFNAC.Name = "PanelFNAC"
        Me.PanelFNAC.Size = New System.Drawing.Size(690, 386)
        Me.PanelFNAC.TabIndex = 1026
        Me.PanelFNAC.Visible = False
        Me.txtAspirate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAspirate.Location = New System.Drawing.Point(150, 53)
        Me.txtAspirate.Name = "txtAspirate"
        Me.txtAspirate.Size = New System.Drawing.Size(338, 20)
        Me.txtAspirate.TabIndex = 1012
        Me.txtSite.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSite.Location = New System.Drawing.Point(151, 27)
        Me.txtSite.Name = "txtSite"
        Me.txtSite.Size = New System.Drawing.Size(338, 20)
        Me.txtSite.TabIndex = 1011
        Me.Label143.AutoSize = True
        Me.Label143.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label143.Location = New System.Drawing.Point(50, 55)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(59, 18)
        Me.Label143.TabIndex = 1010
        Me.Label143.Text = "Aspirate"
        Me.Label142.AutoSize = True
        Me.Label142.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label142.Location = New System.Drawing.Point(50, 28)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(33, 18)
        Me.Label142.TabIndex = 1009
        Me.Label142.Text = "Site"
        Me.txtImpressionFNAC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtImpressionFNAC.Location = New System.Drawing.Point(92, 197)
        Me.txtImpressionFNAC.Multiline = True
        Me.txtImpressionFNAC.Name = "txtImpressionFNAC"
        Me.txtImpressionFNAC.Size = New System.Drawing.Size(514, 93)
        Me.txtImpressionFNAC.TabIndex = 71
        Me.txtMicroscopicFNAC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMicroscopicFNAC.Location = New System.Drawing.Point(153, 97)
        Me.txtMicroscopicFNAC.Multiline = True
        Me.txtMicroscopicFNAC.Name = "txtMicroscopicFNAC"
        Me.txtMicroscopicFNAC.Size = New System.Drawing.Size(514, 93)
        Me.txtMicroscopicFNAC.TabIndex = 70
        Me.Label139.AutoSize = True
        Me.Label139.Font = New System.Drawing.Font("Comic Sans MS", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label139.Location = New System.Drawing.Point(6, 195)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(87, 21)
        Me.Label139.TabIndex = 41
        Me.Label139.Text = "Impression"
        Me.Label140.AutoSize = True
        Me.Label140.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label140.ForeColor = System.Drawing.Color.Maroon
        Me.Label140.Location = New System.Drawing.Point(252, 0)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(151, 23)
        Me.Label140.TabIndex = 34
        Me.Label140.Text = "FNAC Examination"
        Me.Label141.AutoSize = True
        Me.Label141.Font = New System.Drawing.Font("Comic Sans MS", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label141.Location = New System.Drawing.Point(13, 92)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(138, 21)
        Me.Label141.TabIndex = 9
        Me.Label141.Text = "Microscopic Exam"
        Me.Panel24Hrs.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel24Hrs.Controls.Add(Me.txt24Hrs)
        Me.Panel24Hrs.Controls.Add(Me.Label149)
        Me.Panel24Hrs.Controls.Add(Me.txt24Volume)
        Me.Panel24Hrs.Controls.Add(Me.txt24Protein)
        Me.Panel24Hrs.Controls.Add(Me.Label147)
        Me.Panel24Hrs.Controls.Add(Me.Label148)
        Me.Panel24Hrs.Controls.Add(Me.Label151)
        Me.Panel24Hrs.Location = New System.Drawing.Point(11, 101)
        Me.Panel24Hrs.Name = "Panel24Hrs"
        Me.Panel24Hrs.Size = New System.Drawing.Size(690, 385)
        Me.Panel24Hrs.TabIndex = 1027
        Me.Panel24Hrs.Visible = False
        Me.txt24Hrs.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt24Hrs.Location = New System.Drawing.Point(276, 127)
        Me.txt24Hrs.Name = "txt24Hrs"
        Me.txt24Hrs.Size = New System.Drawing.Size(262, 20)
        Me.txt24Hrs.TabIndex = 1014
        Me.Label149.AutoSize = True
        Me.Label149.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label149.Location = New System.Drawing.Point(50, 128)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(218, 18)
        Me.Label149.TabIndex = 1013
        Me.Label149.Text = "24 Hrs Urinary Protein Excreation"
        Me.txt24Volume.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt24Volume.Location = New System.Drawing.Point(275, 86)
        Me.txt24Volume.Name = "txt24Volume"
        Me.txt24Volume.Size = New System.Drawing.Size(262, 20)
        Me.txt24Volume.TabIndex = 1012
        Me.txt24Protein.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt24Protein.Location = New System.Drawing.Point(277, 43)
        Me.txt24Protein.Name = "txt24Protein"
        Me.txt24Protein.Size = New System.Drawing.Size(262, 20)
        Me.txt24Protein.TabIndex = 1011
        Me.Label147.AutoSize = True
        Me.Label147.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label147.Location = New System.Drawing.Point(49, 87)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(170, 18)
        Me.Label147.TabIndex = 1010
        Me.Label147.Text = "Volume of Urine in 24 Hrs."
        Me.Label148.AutoSize = True
        Me.Label148.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label148.Location = New System.Drawing.Point(50, 43)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(139, 18)
        Me.Label148.TabIndex = 1009
        Me.Label148.Text = "Protein Concentration"
        Me.Label151.AutoSize = True
        Me.Label151.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label151.ForeColor = System.Drawing.Color.Maroon
        Me.Label151.Location = New System.Drawing.Point(217, 0)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(284, 23)
        Me.Label151.TabIndex = 34
        Me.Label151.Text = "24 Hrs. Urinary Protein Estimation"
        Me.Label171.AutoSize = True
        Me.Label171.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label171.Location = New System.Drawing.Point(389, 101)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(60, 18)
        Me.Label171.TabIndex = 1009
        Me.Label171.Text = "Comment"
        Me.txtRemarks5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRemarks5.Location = New System.Drawing.Point(391, 125)
        Me.txtRemarks5.Multiline = True
        Me.txtRemarks5.Name = "txtRemarks5"
        Me.txtRemarks5.Size = New System.Drawing.Size(267, 57)
        Me.txtRemarks5.TabIndex = 1010
        '
        'frmInvestigation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdExit
        Me.ClientSize = New System.Drawing.Size(1370, 750)
        Me.Controls.Add(Me.Label167)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.cmdPrint3)
        Me.Controls.Add(Me.Label155)
        Me.Controls.Add(Me.cmdClose2)
        Me.Controls.Add(Me.txtRemarks3)
        Me.Controls.Add(Me.txtRemarks2)
        Me.Controls.Add(Me.Label110)
        Me.Controls.Add(Me.cboPrint)
        Me.Controls.Add(Me.txtRemarks1)
        Me.Controls.Add(Me.Panel24Hrs)
        Me.Controls.Add(Me.PanelFNAC)
        Me.Controls.Add(Me.PanelPAP)
        Me.Controls.Add(Me.PanelBodyFluid)
        Me.Controls.Add(Me.dtpToday)
        Me.Controls.Add(Me.PanelCBC)
        Me.Controls.Add(Me.cmdRptUpdate)
        Me.Controls.Add(Me.cmdPrintCompletedReport)
        Me.Controls.Add(Me.cmdInvalup)
        Me.Controls.Add(Me.cmdChart)
        Me.Controls.Add(Me.cboPrev)
        Me.Controls.Add(Me.lblStatus)
        Me.Controls.Add(Me.PanelSeminalFluid)
        Me.Controls.Add(Me.PanelStool)
        Me.Controls.Add(Me.PanelUrine)
        Me.Controls.Add(Me.PanelDrugs)
        Me.Controls.Add(Me.dtpDate2)
        Me.Controls.Add(Me.txtId)
        Me.Controls.Add(Me.cboUpdate)
        Me.Controls.Add(Me.dtpDated)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.Panel2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmInvestigation"
        Me.Text = "Reporting"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.dtpDated.ResumeLayout(False)
        Me.dtpDated.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.gridDetails, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.gridRegister, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.PanelSeminalFluid.ResumeLayout(False)
        Me.PanelSeminalFluid.PerformLayout()
        Me.PanelUrine.ResumeLayout(False)
        Me.PanelUrine.PerformLayout()
        Me.PanelStool.ResumeLayout(False)
        Me.PanelStool.PerformLayout()
        Me.PanelDrugs.ResumeLayout(False)
        Me.PanelDrugs.PerformLayout()
        Me.PanelCBC.ResumeLayout(False)
        Me.PanelCBC.PerformLayout()
        Me.PanelBodyFluid.ResumeLayout(False)
        Me.PanelBodyFluid.PerformLayout()
        Me.PanelPAP.ResumeLayout(False)
        Me.PanelPAP.PerformLayout()
        Me.PanelFNAC.ResumeLayout(False)
        Me.PanelFNAC.PerformLayout()
        Me.Panel24Hrs.ResumeLayout(False)
        Me.Panel24Hrs.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
