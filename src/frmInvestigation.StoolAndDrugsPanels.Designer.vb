Partial Class frmInvestigation
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'txtEpith
        '
        Me.txtEpith.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEpith.Location = New System.Drawing.Point(461, 145)
        Me.txtEpith.Name = "txtEpith"
        Me.txtEpith.Size = New System.Drawing.Size(162, 20)
        Me.txtEpith.TabIndex = 74
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Comic Sans MS", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(320, 168)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(60, 21)
        Me.Label60.TabIndex = 73
        Me.Label60.Text = "CASTS"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(335, 145)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(119, 18)
        Me.Label54.TabIndex = 72
        Me.Label54.Text = "(c) Epithelial Cells"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(335, 120)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(83, 18)
        Me.Label55.TabIndex = 71
        Me.Label55.Text = "(b) Pus Cells"
        '
        'txtErythocytes
        '
        Me.txtErythocytes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtErythocytes.Location = New System.Drawing.Point(461, 95)
        Me.txtErythocytes.Name = "txtErythocytes"
        Me.txtErythocytes.Size = New System.Drawing.Size(162, 20)
        Me.txtErythocytes.TabIndex = 69
        '
        'txtPusCells
        '
        Me.txtPusCells.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPusCells.Location = New System.Drawing.Point(461, 120)
        Me.txtPusCells.Name = "txtPusCells"
        Me.txtPusCells.Size = New System.Drawing.Size(162, 20)
        Me.txtPusCells.TabIndex = 70
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(335, 95)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(101, 18)
        Me.Label56.TabIndex = 68
        Me.Label56.Text = "(a) Erythocytes"
        '
        'txtMicroscopicExam
        '
        Me.txtMicroscopicExam.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMicroscopicExam.Location = New System.Drawing.Point(489, 50)
        Me.txtMicroscopicExam.Name = "txtMicroscopicExam"
        Me.txtMicroscopicExam.Size = New System.Drawing.Size(133, 20)
        Me.txtMicroscopicExam.TabIndex = 67
        Me.txtMicroscopicExam.Visible = False
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Comic Sans MS", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(320, 72)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(54, 21)
        Me.Label53.TabIndex = 66
        Me.Label53.Text = "CELLS"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(31, 350)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(86, 18)
        Me.Label50.TabIndex = 65
        Me.Label50.Text = "Urobilinogen"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(31, 329)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(81, 18)
        Me.Label52.TabIndex = 64
        Me.Label52.Text = "Bile Pigment"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(31, 305)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(60, 18)
        Me.Label20.TabIndex = 61
        Me.Label20.Text = "Bile Salt"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(31, 283)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(49, 18)
        Me.Label21.TabIndex = 60
        Me.Label21.Text = "Ketone"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Comic Sans MS", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(320, 48)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(169, 21)
        Me.Label38.TabIndex = 54
        Me.Label38.Text = "MICROSCOPIC EXAM"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(31, 209)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(44, 18)
        Me.Label39.TabIndex = 48
        Me.Label39.Text = "Sugar"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(31, 236)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(56, 18)
        Me.Label40.TabIndex = 49
        Me.Label40.Text = "Albumin"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(31, 262)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(74, 18)
        Me.Label13.TabIndex = 50
        Me.Label13.Text = "Phosphates"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(30, 122)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(75, 18)
        Me.Label42.TabIndex = 42
        Me.Label42.Text = "Sp. Gravity"
        '
        'txtSpGravity
        '
        Me.txtSpGravity.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSpGravity.Location = New System.Drawing.Point(156, 120)
        Me.txtSpGravity.Name = "txtSpGravity"
        Me.txtSpGravity.Size = New System.Drawing.Size(162, 20)
        Me.txtSpGravity.TabIndex = 45
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(31, 146)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(64, 18)
        Me.Label14.TabIndex = 43
        Me.Label14.Text = "Sediment"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(31, 185)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(60, 18)
        Me.Label44.TabIndex = 44
        Me.Label44.Text = "Reaction"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Comic Sans MS", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(13, 164)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(140, 21)
        Me.Label45.TabIndex = 41
        Me.Label45.Text = "CHEMICAL EXAM"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(30, 51)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(61, 18)
        Me.Label46.TabIndex = 35
        Me.Label46.Text = "Quantity"
        '
        'txtQuantity2
        '
        Me.txtQuantity2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQuantity2.Location = New System.Drawing.Point(156, 49)
        Me.txtQuantity2.Name = "txtQuantity2"
        Me.txtQuantity2.Size = New System.Drawing.Size(162, 20)
        Me.txtQuantity2.TabIndex = 38
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(30, 74)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(47, 18)
        Me.Label47.TabIndex = 36
        Me.Label47.Text = "Colour"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(30, 96)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(79, 18)
        Me.Label48.TabIndex = 37
        Me.Label48.Text = "Consistency"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.Maroon
        Me.Label49.Location = New System.Drawing.Point(181, 0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(258, 23)
        Me.Label49.TabIndex = 34
        Me.Label49.Text = "Report on  examination of Urine"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Comic Sans MS", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(13, 26)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(137, 21)
        Me.Label51.TabIndex = 9
        Me.Label51.Text = "PHYSICAL EXAM"
        '
        'PanelStool
        '
        Me.PanelStool.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelStool.Controls.Add(Me.cboOthers)
        Me.PanelStool.Controls.Add(Me.cboCellularElements)
        Me.PanelStool.Controls.Add(Me.cboTape)
        Me.PanelStool.Controls.Add(Me.cboThread)
        Me.PanelStool.Controls.Add(Me.cboRound)
        Me.PanelStool.Controls.Add(Me.cboHook)
        Me.PanelStool.Controls.Add(Me.cboGiardia)
        Me.PanelStool.Controls.Add(Me.cboEntamoeba)
        Me.PanelStool.Controls.Add(Me.cboReaction2)
        Me.PanelStool.Controls.Add(Me.cboConsistency2)
        Me.PanelStool.Controls.Add(Me.cboNaked)
        Me.PanelStool.Controls.Add(Me.txtOccult)
        Me.PanelStool.Controls.Add(Me.Label19)
        Me.PanelStool.Controls.Add(Me.Label8)
        Me.PanelStool.Controls.Add(Me.Label17)
        Me.PanelStool.Controls.Add(Me.Label9)
        Me.PanelStool.Controls.Add(Me.Label15)
        Me.PanelStool.Controls.Add(Me.txtOthers2)
        Me.PanelStool.Controls.Add(Me.Label16)
        Me.PanelStool.Controls.Add(Me.Label10)
        Me.PanelStool.Controls.Add(Me.Label11)
        Me.PanelStool.Controls.Add(Me.Label12)
        Me.PanelStool.Controls.Add(Me.Label22)
        Me.PanelStool.Controls.Add(Me.Label23)
        Me.PanelStool.Controls.Add(Me.Label26)
        Me.PanelStool.Controls.Add(Me.txtOthers)
        Me.PanelStool.Controls.Add(Me.Label29)
        Me.PanelStool.Controls.Add(Me.Label30)
        Me.PanelStool.Controls.Add(Me.Label31)
        Me.PanelStool.Controls.Add(Me.Label32)
        Me.PanelStool.Controls.Add(Me.txtResult)
        Me.PanelStool.Controls.Add(Me.Label33)
        Me.PanelStool.Controls.Add(Me.Label34)
        Me.PanelStool.Controls.Add(Me.Label35)
        Me.PanelStool.Location = New System.Drawing.Point(11, 104)
        Me.PanelStool.Name = "PanelStool"
        Me.PanelStool.Size = New System.Drawing.Size(690, 382)
        Me.PanelStool.TabIndex = 598
        Me.PanelStool.Visible = False
        '
        'cboOthers
        '
        Me.cboOthers.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboOthers.FormattingEnabled = True
        Me.cboOthers.Items.AddRange(New Object() {"Nil", "Present"})
        Me.cboOthers.Location = New System.Drawing.Point(195, 357)
        Me.cboOthers.Name = "cboOthers"
        Me.cboOthers.Size = New System.Drawing.Size(168, 21)
        Me.cboOthers.TabIndex = 1015
        '
        'cboCellularElements
        '
        Me.cboCellularElements.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCellularElements.FormattingEnabled = True
        Me.cboCellularElements.Items.AddRange(New Object() {"Nil", "Present"})
        Me.cboCellularElements.Location = New System.Drawing.Point(195, 334)
        Me.cboCellularElements.Name = "cboCellularElements"
        Me.cboCellularElements.Size = New System.Drawing.Size(168, 21)
        Me.cboCellularElements.TabIndex = 1014
        '
        'cboTape
        '
        Me.cboTape.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboTape.FormattingEnabled = True
        Me.cboTape.Items.AddRange(New Object() {"Nil", "Present"})
        Me.cboTape.Location = New System.Drawing.Point(195, 267)
        Me.cboTape.Name = "cboTape"
        Me.cboTape.Size = New System.Drawing.Size(168, 21)
        Me.cboTape.TabIndex = 1013
        '
        'cboThread
        '
        Me.cboThread.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboThread.FormattingEnabled = True
        Me.cboThread.Items.AddRange(New Object() {"Nil", "Present"})
        Me.cboThread.Location = New System.Drawing.Point(195, 245)
        Me.cboThread.Name = "cboThread"
        Me.cboThread.Size = New System.Drawing.Size(168, 21)
        Me.cboThread.TabIndex = 1012
        '
        'cboRound
        '
        Me.cboRound.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboRound.FormattingEnabled = True
        Me.cboRound.Items.AddRange(New Object() {"Nil", "Present"})
        Me.cboRound.Location = New System.Drawing.Point(195, 223)
        Me.cboRound.Name = "cboRound"
        Me.cboRound.Size = New System.Drawing.Size(168, 21)
        Me.cboRound.TabIndex = 1011
        '
        'cboHook
        '
        Me.cboHook.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboHook.FormattingEnabled = True
        Me.cboHook.Items.AddRange(New Object() {"Nil", "Present"})
        Me.cboHook.Location = New System.Drawing.Point(195, 201)
        Me.cboHook.Name = "cboHook"
        Me.cboHook.Size = New System.Drawing.Size(168, 21)
        Me.cboHook.TabIndex = 1010
        '
        'cboGiardia
        '
        Me.cboGiardia.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboGiardia.FormattingEnabled = True
        Me.cboGiardia.Items.AddRange(New Object() {"Nil", "Present"})
        Me.cboGiardia.Location = New System.Drawing.Point(195, 126)
        Me.cboGiardia.Name = "cboGiardia"
        Me.cboGiardia.Size = New System.Drawing.Size(168, 21)
        Me.cboGiardia.TabIndex = 1009
        '
        'cboEntamoeba
        '
        Me.cboEntamoeba.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboEntamoeba.FormattingEnabled = True
        Me.cboEntamoeba.Items.AddRange(New Object() {"Nil", "Present"})
        Me.cboEntamoeba.Location = New System.Drawing.Point(195, 104)
        Me.cboEntamoeba.Name = "cboEntamoeba"
        Me.cboEntamoeba.Size = New System.Drawing.Size(168, 21)
        Me.cboEntamoeba.TabIndex = 1008
        '
        'cboReaction2
        '
        Me.cboReaction2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboReaction2.FormattingEnabled = True
        Me.cboReaction2.Items.AddRange(New Object() {"Acidic", "Alkaline"})
        Me.cboReaction2.Location = New System.Drawing.Point(195, 69)
        Me.cboReaction2.Name = "cboReaction2"
        Me.cboReaction2.Size = New System.Drawing.Size(168, 21)
        Me.cboReaction2.TabIndex = 1007
        '
        'cboConsistency2
        '
        Me.cboConsistency2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboConsistency2.ForeColor = System.Drawing.Color.Black
        Me.cboConsistency2.FormattingEnabled = True
        Me.cboConsistency2.Items.AddRange(New Object() {"Semi Solid", "Solid ", "Liquid"})
        Me.cboConsistency2.Location = New System.Drawing.Point(195, 47)
        Me.cboConsistency2.Name = "cboConsistency2"
        Me.cboConsistency2.Size = New System.Drawing.Size(168, 21)
        Me.cboConsistency2.TabIndex = 1006
        '
        'cboNaked
        '
        Me.cboNaked.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboNaked.FormattingEnabled = True
        Me.cboNaked.Items.AddRange(New Object() {"Brown", "Yellow", "Brownish Black", "Black"})
        Me.cboNaked.Location = New System.Drawing.Point(195, 25)
        Me.cboNaked.Name = "cboNaked"
        Me.cboNaked.Size = New System.Drawing.Size(168, 21)
        Me.cboNaked.TabIndex = 1005
        '
        'txtOccult
        '
        Me.txtOccult.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOccult.Location = New System.Drawing.Point(195, 312)
        Me.txtOccult.Name = "txtOccult"
        Me.txtOccult.Size = New System.Drawing.Size(168, 20)
        Me.txtOccult.TabIndex = 57
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Comic Sans MS", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(14, 357)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(73, 21)
        Me.Label19.TabIndex = 56
        Me.Label19.Text = "OTHERS"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Comic Sans MS", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(14, 333)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(171, 21)
        Me.Label8.TabIndex = 55
        Me.Label8.Text = "CELLULAR ELEMENTS"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Comic Sans MS", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(13, 313)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(128, 21)
        Me.Label17.TabIndex = 54
        Me.Label17.Text = "OCCULT BLOOD"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(31, 248)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 18)
        Me.Label9.TabIndex = 48
        Me.Label9.Text = "c) Thread worm"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(31, 270)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(91, 18)
        Me.Label15.TabIndex = 49
        Me.Label15.Text = "d) Tape worm"
        '
        'txtOthers2
        '
        Me.txtOthers2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOthers2.Location = New System.Drawing.Point(195, 290)
        Me.txtOthers2.Name = "txtOthers2"
        Me.txtOthers2.Size = New System.Drawing.Size(168, 20)
        Me.txtOthers2.TabIndex = 53
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(31, 290)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(65, 18)
        Me.Label16.TabIndex = 50
        Me.Label16.Text = "e) Others"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(31, 184)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(62, 18)
        Me.Label10.TabIndex = 42
        Me.Label10.Text = "Ova of :-"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(31, 205)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(91, 18)
        Me.Label11.TabIndex = 43
        Me.Label11.Text = "a) Hook worm"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(31, 226)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(98, 18)
        Me.Label12.TabIndex = 44
        Me.Label12.Text = "b) Round worm"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Comic Sans MS", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(14, 163)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(104, 21)
        Me.Label22.TabIndex = 41
        Me.Label22.Text = "HELMINTHS"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(30, 106)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(140, 18)
        Me.Label23.TabIndex = 35
        Me.Label23.Text = "Entamoeba histolytica"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(30, 128)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(126, 18)
        Me.Label26.TabIndex = 36
        Me.Label26.Text = "Giardia Intestinalis"
        '
        'txtOthers
        '
        Me.txtOthers.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOthers.Location = New System.Drawing.Point(195, 148)
        Me.txtOthers.Name = "txtOthers"
        Me.txtOthers.Size = New System.Drawing.Size(168, 20)
        Me.txtOthers.TabIndex = 40
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(30, 148)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(49, 18)
        Me.Label29.TabIndex = 37
        Me.Label29.Text = "Others"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Maroon
        Me.Label30.Location = New System.Drawing.Point(181, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(282, 23)
        Me.Label30.TabIndex = 34
        Me.Label30.Text = "Report on the examination of Stool"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(30, 25)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(47, 18)
        Me.Label31.TabIndex = 3
        Me.Label31.Text = "Colour"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Red
        Me.Label32.Location = New System.Drawing.Point(407, 31)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(45, 18)
        Me.Label32.TabIndex = 1
        Me.Label32.Text = "Result"
        '
        'txtResult
        '
        Me.txtResult.BackColor = System.Drawing.SystemColors.Menu
        Me.txtResult.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtResult.Location = New System.Drawing.Point(373, 52)
        Me.txtResult.Name = "txtResult"
        Me.txtResult.ReadOnly = True
        Me.txtResult.Size = New System.Drawing.Size(125, 20)
        Me.txtResult.TabIndex = 24
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Comic Sans MS", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(13, 84)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(95, 21)
        Me.Label33.TabIndex = 9
        Me.Label33.Text = "PROTOZOA"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(30, 46)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(79, 18)
        Me.Label34.TabIndex = 5
        Me.Label34.Text = "Consistency"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(30, 67)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(60, 18)
        Me.Label35.TabIndex = 10
        Me.Label35.Text = "Reaction"
        '
        'txtId
        '
        Me.txtId.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtId.Location = New System.Drawing.Point(107, 2)
        Me.txtId.Name = "txtId"
        Me.txtId.ReadOnly = True
        Me.txtId.Size = New System.Drawing.Size(65, 20)
        Me.txtId.TabIndex = 1001
        '
        'cboPrint
        '
        Me.cboPrint.DropDownHeight = 68
        Me.cboPrint.DropDownWidth = 100
        Me.cboPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPrint.FormattingEnabled = True
        Me.cboPrint.IntegralHeight = False
        Me.cboPrint.Items.AddRange(New Object() {"ALL", "Body Fluid", "CBC", "Culture", "FNAC", "GENERAL", "PAP", "SEMINAL", "SEMINAL-2", "SPECIAL", "STOOL", "URINE", "24 Hrs"})
        Me.cboPrint.Location = New System.Drawing.Point(601, 429)
        Me.cboPrint.Name = "cboPrint"
        Me.cboPrint.Size = New System.Drawing.Size(79, 21)
        Me.cboPrint.TabIndex = 1010
        '
        'dtpDate2
        '
        Me.dtpDate2.CustomFormat = "dd-MMM-yy"
        Me.dtpDate2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpDate2.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDate2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.dtpDate2.Location = New System.Drawing.Point(147, 3)
        Me.dtpDate2.Name = "dtpDate2"
        Me.dtpDate2.Size = New System.Drawing.Size(100, 20)
        Me.dtpDate2.TabIndex = 1011
        Me.dtpDate2.Value = New Date(2010, 10, 10, 0, 0, 0, 0)
        '
        'cmdSave
        '
        Me.cmdSave.BackColor = System.Drawing.Color.Transparent
        Me.cmdSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSave.Location = New System.Drawing.Point(635, 346)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(59, 23)
        Me.cmdSave.TabIndex = 1014
        Me.cmdSave.Text = "&Save"
        Me.cmdSave.UseVisualStyleBackColor = False
        Me.cmdSave.Visible = False
        '
        'cmdClose2
        '
        Me.cmdClose2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClose2.Location = New System.Drawing.Point(636, 406)
        Me.cmdClose2.Name = "cmdClose2"
        Me.cmdClose2.Size = New System.Drawing.Size(59, 23)
        Me.cmdClose2.TabIndex = 1013
        Me.cmdClose2.Text = "&Close"
        Me.cmdClose2.UseVisualStyleBackColor = True
        Me.cmdClose2.Visible = False
        '
        'cmdPrint3
        '
        Me.cmdPrint3.BackColor = System.Drawing.Color.Transparent
        Me.cmdPrint3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPrint3.Location = New System.Drawing.Point(635, 372)
        Me.cmdPrint3.Name = "cmdPrint3"
        Me.cmdPrint3.Size = New System.Drawing.Size(59, 23)
        Me.cmdPrint3.TabIndex = 1012
        Me.cmdPrint3.Text = "&Print"
        Me.cmdPrint3.UseVisualStyleBackColor = False
        Me.cmdPrint3.Visible = False
        '
        'PanelDrugs
        '
        Me.PanelDrugs.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelDrugs.Controls.Add(Me.cmdNewDrug)
        Me.PanelDrugs.Controls.Add(Me.cboOrganism)
        Me.PanelDrugs.Controls.Add(Me.Label95)
        Me.PanelDrugs.Controls.Add(Me.cboCulture)
        Me.PanelDrugs.Controls.Add(Me.Label96)
        Me.PanelDrugs.Controls.Add(Me.txtR26)
        Me.PanelDrugs.Controls.Add(Me.txtR25)
        Me.PanelDrugs.Controls.Add(Me.txtR24)
        Me.PanelDrugs.Controls.Add(Me.txtR23)
        Me.PanelDrugs.Controls.Add(Me.txtR22)
        Me.PanelDrugs.Controls.Add(Me.txtR21)
        Me.PanelDrugs.Controls.Add(Me.txtR20)
        Me.PanelDrugs.Controls.Add(Me.txtR19)
        Me.PanelDrugs.Controls.Add(Me.txtR18)
        Me.PanelDrugs.Controls.Add(Me.txtR17)
        Me.PanelDrugs.Controls.Add(Me.txtR16)
        Me.PanelDrugs.Controls.Add(Me.txtR15)
        Me.PanelDrugs.Controls.Add(Me.txtR14)
        Me.PanelDrugs.Controls.Add(Me.txtR13)
        Me.PanelDrugs.Controls.Add(Me.txtR12)
        Me.PanelDrugs.Controls.Add(Me.txtR11)
        Me.PanelDrugs.Controls.Add(Me.txtR10)
        Me.PanelDrugs.Controls.Add(Me.txtR9)
        Me.PanelDrugs.Controls.Add(Me.txtR8)
        Me.PanelDrugs.Controls.Add(Me.txtR7)
        Me.PanelDrugs.Controls.Add(Me.txtR6)
        Me.PanelDrugs.Controls.Add(Me.txtR5)
        Me.PanelDrugs.Controls.Add(Me.txtR4)
        Me.PanelDrugs.Controls.Add(Me.txtR3)
        Me.PanelDrugs.Controls.Add(Me.txtR2)
        Me.PanelDrugs.Controls.Add(Me.txtR1)
        Me.PanelDrugs.Controls.Add(Me.cbo26)
        Me.PanelDrugs.Controls.Add(Me.cbo25)
        Me.PanelDrugs.Controls.Add(Me.cbo24)
        Me.PanelDrugs.Controls.Add(Me.cbo23)
        Me.PanelDrugs.Controls.Add(Me.cbo22)
        Me.PanelDrugs.Controls.Add(Me.cbo21)
        Me.PanelDrugs.Controls.Add(Me.cbo20)
        Me.PanelDrugs.Controls.Add(Me.cbo19)
        Me.PanelDrugs.Controls.Add(Me.cbo18)
        Me.PanelDrugs.Controls.Add(Me.cbo17)
        Me.PanelDrugs.Controls.Add(Me.cbo16)
        Me.PanelDrugs.Controls.Add(Me.cbo15)
        Me.PanelDrugs.Controls.Add(Me.cbo14)
        Me.PanelDrugs.Controls.Add(Me.cbo13)
        Me.PanelDrugs.Controls.Add(Me.cbo12)
        Me.PanelDrugs.Controls.Add(Me.cbo11)
        Me.PanelDrugs.Controls.Add(Me.cbo10)
        Me.PanelDrugs.Controls.Add(Me.cbo9)
        Me.PanelDrugs.Controls.Add(Me.cbo8)
        Me.PanelDrugs.Controls.Add(Me.cbo7)
        Me.PanelDrugs.Controls.Add(Me.cbo6)
        Me.PanelDrugs.Controls.Add(Me.cbo5)
        Me.PanelDrugs.Controls.Add(Me.cbo4)
        Me.PanelDrugs.Controls.Add(Me.cbo3)
        Me.PanelDrugs.Controls.Add(Me.cbo2)
        Me.PanelDrugs.Controls.Add(Me.cbo1)
        Me.PanelDrugs.Controls.Add(Me.Label63)
        Me.PanelDrugs.Controls.Add(Me.Label67)
        Me.PanelDrugs.Controls.Add(Me.Label68)
        Me.PanelDrugs.Controls.Add(Me.txt24)
        Me.PanelDrugs.Controls.Add(Me.txt25)
        Me.PanelDrugs.Controls.Add(Me.Label70)
        Me.PanelDrugs.Controls.Add(Me.Label71)
        Me.PanelDrugs.Controls.Add(Me.txt23)
        Me.PanelDrugs.Controls.Add(Me.txt26)
        Me.PanelDrugs.Controls.Add(Me.Label72)
        Me.PanelDrugs.Controls.Add(Me.txt20)
        Me.PanelDrugs.Controls.Add(Me.txt21)
        Me.PanelDrugs.Controls.Add(Me.Label73)
        Me.PanelDrugs.Controls.Add(Me.txt22)
        Me.PanelDrugs.Controls.Add(Me.Label74)
        Me.PanelDrugs.Controls.Add(Me.Label75)
        Me.PanelDrugs.Controls.Add(Me.txt17)
        Me.PanelDrugs.Controls.Add(Me.txt18)
        Me.PanelDrugs.Controls.Add(Me.Label76)
        Me.PanelDrugs.Controls.Add(Me.txt19)
        Me.PanelDrugs.Controls.Add(Me.Label77)
        Me.PanelDrugs.Controls.Add(Me.Label78)
        Me.PanelDrugs.Controls.Add(Me.txt14)
        Me.PanelDrugs.Controls.Add(Me.txt15)
        Me.PanelDrugs.Controls.Add(Me.Label64)
        Me.PanelDrugs.Controls.Add(Me.txt16)
        Me.PanelDrugs.Controls.Add(Me.Label65)
        Me.PanelDrugs.Controls.Add(Me.Label66)
        Me.PanelDrugs.Controls.Add(Me.Label69)
        Me.PanelDrugs.Controls.Add(Me.txt11)
        Me.PanelDrugs.Controls.Add(Me.txt12)
        Me.PanelDrugs.Controls.Add(Me.Label97)
        Me.PanelDrugs.Controls.Add(Me.Label98)
        Me.PanelDrugs.Controls.Add(Me.txt10)
        Me.PanelDrugs.Controls.Add(Me.txt13)
        Me.PanelDrugs.Controls.Add(Me.Label99)
        Me.PanelDrugs.Controls.Add(Me.txt7)
        Me.PanelDrugs.Controls.Add(Me.txt8)
        Me.PanelDrugs.Controls.Add(Me.Label100)
        Me.PanelDrugs.Controls.Add(Me.txt9)
        Me.PanelDrugs.Controls.Add(Me.Label101)
        Me.PanelDrugs.Controls.Add(Me.Label102)
        Me.PanelDrugs.Controls.Add(Me.txt4)
        Me.PanelDrugs.Controls.Add(Me.txt5)
        Me.PanelDrugs.Controls.Add(Me.Label103)
        Me.PanelDrugs.Controls.Add(Me.txt6)
        Me.PanelDrugs.Controls.Add(Me.Label104)
        Me.PanelDrugs.Controls.Add(Me.Label105)
        Me.PanelDrugs.Controls.Add(Me.txt1)
        Me.PanelDrugs.Controls.Add(Me.txt2)
        Me.PanelDrugs.Controls.Add(Me.Label106)
        Me.PanelDrugs.Controls.Add(Me.txt3)
        Me.PanelDrugs.Controls.Add(Me.Label107)
        Me.PanelDrugs.Location = New System.Drawing.Point(11, 104)
        Me.PanelDrugs.Name = "PanelDrugs"
        Me.PanelDrugs.Size = New System.Drawing.Size(690, 382)
        Me.PanelDrugs.TabIndex = 1015
        Me.PanelDrugs.Visible = False
        '
        'cmdNewDrug
        '
        Me.cmdNewDrug.BackColor = System.Drawing.Color.Transparent
        Me.cmdNewDrug.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdNewDrug.Location = New System.Drawing.Point(623, 17)
        Me.cmdNewDrug.Name = "cmdNewDrug"
        Me.cmdNewDrug.Size = New System.Drawing.Size(59, 23)
        Me.cmdNewDrug.TabIndex = 1015
        Me.cmdNewDrug.Text = "&New"
        Me.cmdNewDrug.UseVisualStyleBackColor = False
        '
        'cboOrganism
        '
        Me.cboOrganism.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboOrganism.FormattingEnabled = True
        Me.cboOrganism.Location = New System.Drawing.Point(449, 19)
        Me.cboOrganism.Name = "cboOrganism"
        Me.cboOrganism.Size = New System.Drawing.Size(169, 21)
        Me.cboOrganism.TabIndex = 583
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.Location = New System.Drawing.Point(326, 19)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(116, 18)
        Me.Label95.TabIndex = 582
        Me.Label95.Text = "Organism isolated"
        '
        'cboCulture
        '
        Me.cboCulture.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCulture.FormattingEnabled = True
        Me.cboCulture.Location = New System.Drawing.Point(151, 22)
        Me.cboCulture.Name = "cboCulture"
        Me.cboCulture.Size = New System.Drawing.Size(169, 21)
        Me.cboCulture.TabIndex = 581
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.Location = New System.Drawing.Point(28, 22)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(107, 18)
        Me.Label96.TabIndex = 580
        Me.Label96.Text = "Culture Material"
        '
        'txtR26
        '
        Me.txtR26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtR26.Location = New System.Drawing.Point(577, 343)
        Me.txtR26.Name = "txtR26"
        Me.txtR26.Size = New System.Drawing.Size(42, 20)
        Me.txtR26.TabIndex = 579
        '
        'txtR25
        '
        Me.txtR25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtR25.Location = New System.Drawing.Point(577, 318)
        Me.txtR25.Name = "txtR25"
        Me.txtR25.Size = New System.Drawing.Size(42, 20)
        Me.txtR25.TabIndex = 578
        '
        'txtR24
        '
        Me.txtR24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtR24.Location = New System.Drawing.Point(577, 291)
        Me.txtR24.Name = "txtR24"
        Me.txtR24.Size = New System.Drawing.Size(42, 20)
        Me.txtR24.TabIndex = 577
        '
        'txtR23
        '
        Me.txtR23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtR23.Location = New System.Drawing.Point(577, 265)
        Me.txtR23.Name = "txtR23"
        Me.txtR23.Size = New System.Drawing.Size(42, 20)
        Me.txtR23.TabIndex = 576
        '
        'txtR22
        '
        Me.txtR22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtR22.Location = New System.Drawing.Point(577, 240)
        Me.txtR22.Name = "txtR22"
        Me.txtR22.Size = New System.Drawing.Size(42, 20)
        Me.txtR22.TabIndex = 575
        '
        'txtR21
        '
        Me.txtR21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtR21.Location = New System.Drawing.Point(577, 215)
        Me.txtR21.Name = "txtR21"
        Me.txtR21.Size = New System.Drawing.Size(42, 20)
        Me.txtR21.TabIndex = 574
        '
        'txtR20
        '
        Me.txtR20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtR20.Location = New System.Drawing.Point(577, 191)
        Me.txtR20.Name = "txtR20"
        Me.txtR20.Size = New System.Drawing.Size(42, 20)
        Me.txtR20.TabIndex = 573
        '
        'txtR19
        '
        Me.txtR19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtR19.Location = New System.Drawing.Point(577, 166)
        Me.txtR19.Name = "txtR19"
        Me.txtR19.Size = New System.Drawing.Size(42, 20)
        Me.txtR19.TabIndex = 572
        '
        'txtR18
        '
        Me.txtR18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtR18.Location = New System.Drawing.Point(577, 141)
        Me.txtR18.Name = "txtR18"
        Me.txtR18.Size = New System.Drawing.Size(42, 20)
        Me.txtR18.TabIndex = 571
        '
        'txtR17
        '
        Me.txtR17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtR17.Location = New System.Drawing.Point(577, 118)
        Me.txtR17.Name = "txtR17"
        Me.txtR17.Size = New System.Drawing.Size(42, 20)
        Me.txtR17.TabIndex = 570
        '
        'txtR16
        '
        Me.txtR16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtR16.Location = New System.Drawing.Point(577, 93)
        Me.txtR16.Name = "txtR16"
        Me.txtR16.Size = New System.Drawing.Size(42, 20)
        Me.txtR16.TabIndex = 569
        '
        'txtR15
        '
        Me.txtR15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtR15.Location = New System.Drawing.Point(577, 69)
        Me.txtR15.Name = "txtR15"
        Me.txtR15.Size = New System.Drawing.Size(42, 20)
        Me.txtR15.TabIndex = 568
        '
        'txtR14
        '
        Me.txtR14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtR14.Location = New System.Drawing.Point(577, 46)
        Me.txtR14.Name = "txtR14"
        Me.txtR14.Size = New System.Drawing.Size(42, 20)
        Me.txtR14.TabIndex = 567
        '
        'txtR13
        '
        Me.txtR13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtR13.Location = New System.Drawing.Point(277, 343)
        Me.txtR13.Name = "txtR13"
        Me.txtR13.Size = New System.Drawing.Size(42, 20)
        Me.txtR13.TabIndex = 566
        '
        'txtR12
        '
        Me.txtR12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtR12.Location = New System.Drawing.Point(277, 318)
    End Sub

End Class
