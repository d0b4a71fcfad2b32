Partial Class frmInvestigation
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'txtAdvance
        '
        Me.txtAdvance.Location = New System.Drawing.Point(605, 257)
        Me.txtAdvance.Name = "txtAdvance"
        Me.txtAdvance.Size = New System.Drawing.Size(62, 20)
        Me.txtAdvance.TabIndex = 588
        Me.txtAdvance.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(542, 259)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(59, 18)
        Me.Label7.TabIndex = 587
        Me.Label7.Text = "Advance"
        '
        'txtTotal
        '
        Me.txtTotal.BackColor = System.Drawing.Color.White
        Me.txtTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotal.Location = New System.Drawing.Point(589, 212)
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.ReadOnly = True
        Me.txtTotal.Size = New System.Drawing.Size(76, 20)
        Me.txtTotal.TabIndex = 586
        Me.txtTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(547, 213)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 18)
        Me.Label2.TabIndex = 585
        Me.Label2.Text = "Total"
        '
        'cmdPrint2
        '
        Me.cmdPrint2.Enabled = False
        Me.cmdPrint2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPrint2.Location = New System.Drawing.Point(623, 347)
        Me.cmdPrint2.Name = "cmdPrint2"
        Me.cmdPrint2.Size = New System.Drawing.Size(52, 23)
        Me.cmdPrint2.TabIndex = 584
        Me.cmdPrint2.Text = "Pr&int"
        Me.cmdPrint2.UseVisualStyleBackColor = True
        '
        'cmdClose
        '
        Me.cmdClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClose.Location = New System.Drawing.Point(303, 209)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(50, 27)
        Me.cmdClose.TabIndex = 583
        Me.cmdClose.Text = "&Close"
        Me.cmdClose.UseVisualStyleBackColor = True
        Me.cmdClose.Visible = False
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
        Me.gridRegister.Location = New System.Drawing.Point(5, 51)
        Me.gridRegister.Name = "gridRegister"
        Me.gridRegister.PreferredRowHeight = 30
        Me.gridRegister.ReadOnly = True
        Me.gridRegister.RowHeadersVisible = False
        Me.gridRegister.RowHeaderWidth = 15
        Me.gridRegister.Size = New System.Drawing.Size(677, 143)
        Me.gridRegister.TabIndex = 581
        Me.gridRegister.Visible = False
        '
        'cmdEdit
        '
        Me.cmdEdit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdEdit.Location = New System.Drawing.Point(503, 212)
        Me.cmdEdit.Name = "cmdEdit"
        Me.cmdEdit.Size = New System.Drawing.Size(42, 23)
        Me.cmdEdit.TabIndex = 580
        Me.cmdEdit.Text = "&Edit"
        Me.cmdEdit.UseVisualStyleBackColor = True
        '
        'cmdOk
        '
        Me.cmdOk.Enabled = False
        Me.cmdOk.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOk.Location = New System.Drawing.Point(467, 212)
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.Size = New System.Drawing.Size(36, 23)
        Me.cmdOk.TabIndex = 579
        Me.cmdOk.Text = "&Ok"
        Me.cmdOk.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(44, 2)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(44, 18)
        Me.Label5.TabIndex = 577
        Me.Label5.Text = "Group"
        '
        'lblMsg
        '
        Me.lblMsg.AutoSize = True
        Me.lblMsg.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMsg.Location = New System.Drawing.Point(438, 327)
        Me.lblMsg.Name = "lblMsg"
        Me.lblMsg.Size = New System.Drawing.Size(48, 18)
        Me.lblMsg.TabIndex = 576
        Me.lblMsg.Text = "lblMsg"
        '
        'txtPaybleAmount
        '
        Me.txtPaybleAmount.BackColor = System.Drawing.Color.White
        Me.txtPaybleAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPaybleAmount.ForeColor = System.Drawing.Color.Red
        Me.txtPaybleAmount.Location = New System.Drawing.Point(571, 301)
        Me.txtPaybleAmount.Name = "txtPaybleAmount"
        Me.txtPaybleAmount.ReadOnly = True
        Me.txtPaybleAmount.Size = New System.Drawing.Size(96, 23)
        Me.txtPaybleAmount.TabIndex = 561
        Me.txtPaybleAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(459, 303)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(109, 19)
        Me.Label43.TabIndex = 559
        Me.Label43.Text = "Payable Amount"
        '
        'txtItems
        '
        Me.txtItems.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtItems.Location = New System.Drawing.Point(7, 190)
        Me.txtItems.Name = "txtItems"
        Me.txtItems.Size = New System.Drawing.Size(34, 20)
        Me.txtItems.TabIndex = 533
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.dtpSearchDate)
        Me.GroupBox3.Controls.Add(Me.txtSearch)
        Me.GroupBox3.Controls.Add(Me.cmdFirst)
        Me.GroupBox3.Controls.Add(Me.cmdPrev)
        Me.GroupBox3.Controls.Add(Me.cmdNext)
        Me.GroupBox3.Controls.Add(Me.cmdSearch)
        Me.GroupBox3.Controls.Add(Me.cmdTransfer)
        Me.GroupBox3.Controls.Add(Me.cmdLast)
        Me.GroupBox3.Location = New System.Drawing.Point(11, 344)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(420, 35)
        Me.GroupBox3.TabIndex = 155
        Me.GroupBox3.TabStop = False
        '
        'dtpSearchDate
        '
        Me.dtpSearchDate.CustomFormat = "dd-MMM-yy"
        Me.dtpSearchDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpSearchDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpSearchDate.Location = New System.Drawing.Point(50, 10)
        Me.dtpSearchDate.Name = "dtpSearchDate"
        Me.dtpSearchDate.Size = New System.Drawing.Size(93, 20)
        Me.dtpSearchDate.TabIndex = 573
        Me.dtpSearchDate.Value = New Date(2010, 1, 5, 0, 0, 0, 0)
        '
        'txtSearch
        '
        Me.txtSearch.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSearch.Location = New System.Drawing.Point(7, 10)
        Me.txtSearch.Name = "txtSearch"
        Me.txtSearch.Size = New System.Drawing.Size(38, 20)
        Me.txtSearch.TabIndex = 534
        '
        'cmdFirst
        '
        Me.cmdFirst.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdFirst.Location = New System.Drawing.Point(267, 9)
        Me.cmdFirst.Name = "cmdFirst"
        Me.cmdFirst.Size = New System.Drawing.Size(33, 23)
        Me.cmdFirst.TabIndex = 167
        Me.cmdFirst.Text = "<<"
        Me.cmdFirst.UseVisualStyleBackColor = True
        '
        'cmdPrev
        '
        Me.cmdPrev.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPrev.Location = New System.Drawing.Point(305, 9)
        Me.cmdPrev.Name = "cmdPrev"
        Me.cmdPrev.Size = New System.Drawing.Size(33, 23)
        Me.cmdPrev.TabIndex = 568
        Me.cmdPrev.Text = "<"
        Me.cmdPrev.UseVisualStyleBackColor = True
        '
        'cmdNext
        '
        Me.cmdNext.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdNext.Location = New System.Drawing.Point(342, 9)
        Me.cmdNext.Name = "cmdNext"
        Me.cmdNext.Size = New System.Drawing.Size(33, 23)
        Me.cmdNext.TabIndex = 569
        Me.cmdNext.Text = ">"
        Me.cmdNext.UseVisualStyleBackColor = True
        '
        'cmdSearch
        '
        Me.cmdSearch.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSearch.Location = New System.Drawing.Point(146, 9)
        Me.cmdSearch.Name = "cmdSearch"
        Me.cmdSearch.Size = New System.Drawing.Size(55, 23)
        Me.cmdSearch.TabIndex = 571
        Me.cmdSearch.Text = "&Search"
        Me.cmdSearch.UseVisualStyleBackColor = True
        '
        'cmdTransfer
        '
        Me.cmdTransfer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTransfer.Location = New System.Drawing.Point(201, 9)
        Me.cmdTransfer.Name = "cmdTransfer"
        Me.cmdTransfer.Size = New System.Drawing.Size(62, 23)
        Me.cmdTransfer.TabIndex = 572
        Me.cmdTransfer.Text = "&Transfer"
        Me.cmdTransfer.UseVisualStyleBackColor = True
        '
        'cmdLast
        '
        Me.cmdLast.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdLast.Location = New System.Drawing.Point(380, 9)
        Me.cmdLast.Name = "cmdLast"
        Me.cmdLast.Size = New System.Drawing.Size(33, 23)
        Me.cmdLast.TabIndex = 570
        Me.cmdLast.Text = ">>"
        Me.cmdLast.UseVisualStyleBackColor = True
        '
        'cboGroup
        '
        Me.cboGroup.DropDownHeight = 170
        Me.cboGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboGroup.FormattingEnabled = True
        Me.cboGroup.IntegralHeight = False
        Me.cboGroup.Location = New System.Drawing.Point(2, 21)
        Me.cboGroup.Name = "cboGroup"
        Me.cboGroup.Size = New System.Drawing.Size(146, 21)
        Me.cboGroup.TabIndex = 591
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label167.Location = New System.Drawing.Point(57, 605)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(40, 18)
        Me.Label167.TabIndex = 1027
        Me.Label167.Text = "L:F:T"
        Me.Label167.Visible = False
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label155.Location = New System.Drawing.Point(57, 579)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(29, 18)
        Me.Label155.TabIndex = 1026
        Me.Label155.Text = "B:T"
        Me.Label155.Visible = False
        '
        'txtRemarks3
        '
        Me.txtRemarks3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRemarks3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRemarks3.Location = New System.Drawing.Point(97, 604)
        Me.txtRemarks3.Multiline = True
        Me.txtRemarks3.Name = "txtRemarks3"
        Me.txtRemarks3.Size = New System.Drawing.Size(425, 30)
        Me.txtRemarks3.TabIndex = 1025
        Me.txtRemarks3.Visible = False
        '
        'txtRemarks2
        '
        Me.txtRemarks2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRemarks2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRemarks2.Location = New System.Drawing.Point(97, 575)
        Me.txtRemarks2.Multiline = True
        Me.txtRemarks2.Name = "txtRemarks2"
        Me.txtRemarks2.Size = New System.Drawing.Size(425, 30)
        Me.txtRemarks2.TabIndex = 1024
        Me.txtRemarks2.Visible = False
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.Location = New System.Drawing.Point(57, 549)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(28, 18)
        Me.Label110.TabIndex = 1023
        Me.Label110.Text = "I:T"
        Me.Label110.Visible = False
        '
        'txtRemarks1
        '
        Me.txtRemarks1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRemarks1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRemarks1.Location = New System.Drawing.Point(97, 546)
        Me.txtRemarks1.Multiline = True
        Me.txtRemarks1.Name = "txtRemarks1"
        Me.txtRemarks1.Size = New System.Drawing.Size(425, 30)
        Me.txtRemarks1.TabIndex = 1022
        Me.txtRemarks1.Visible = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.cmdTodayRegister)
        Me.GroupBox4.Controls.Add(Me.cmdRegister)
        Me.GroupBox4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox4.Location = New System.Drawing.Point(11, 100)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(57, 33)
        Me.GroupBox4.TabIndex = 165
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Visible = False
        '
        'cmdTodayRegister
        '
        Me.cmdTodayRegister.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTodayRegister.Location = New System.Drawing.Point(25, 8)
        Me.cmdTodayRegister.Name = "cmdTodayRegister"
        Me.cmdTodayRegister.Size = New System.Drawing.Size(25, 23)
        Me.cmdTodayRegister.TabIndex = 167
        Me.cmdTodayRegister.Text = "Toda&y Reg."
        Me.cmdTodayRegister.UseVisualStyleBackColor = True
        '
        'cmdRegister
        '
        Me.cmdRegister.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRegister.Location = New System.Drawing.Point(6, 8)
        Me.cmdRegister.Name = "cmdRegister"
        Me.cmdRegister.Size = New System.Drawing.Size(20, 23)
        Me.cmdRegister.TabIndex = 164
        Me.cmdRegister.Text = "&Register"
        Me.cmdRegister.UseVisualStyleBackColor = True
        '
        'cboUpdate
        '
        Me.cboUpdate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboUpdate.FormattingEnabled = True
        Me.cboUpdate.Location = New System.Drawing.Point(562, 110)
        Me.cboUpdate.Name = "cboUpdate"
        Me.cboUpdate.Size = New System.Drawing.Size(139, 21)
        Me.cboUpdate.TabIndex = 170
        '
        'PanelSeminalFluid
        '
        Me.PanelSeminalFluid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelSeminalFluid.Controls.Add(Me.Label171)
        Me.PanelSeminalFluid.Controls.Add(Me.txtRemarks5)
        Me.PanelSeminalFluid.Controls.Add(Me.Label144)
        Me.PanelSeminalFluid.Controls.Add(Me.txtOthersSF)
        Me.PanelSeminalFluid.Controls.Add(Me.cboReaction3)
        Me.PanelSeminalFluid.Controls.Add(Me.Label79)
        Me.PanelSeminalFluid.Controls.Add(Me.Label80)
        Me.PanelSeminalFluid.Controls.Add(Me.txtDead)
        Me.PanelSeminalFluid.Controls.Add(Me.txtWbc)
        Me.PanelSeminalFluid.Controls.Add(Me.Label81)
        Me.PanelSeminalFluid.Controls.Add(Me.Label82)
        Me.PanelSeminalFluid.Controls.Add(Me.txtMotility)
        Me.PanelSeminalFluid.Controls.Add(Me.txtAetive)
        Me.PanelSeminalFluid.Controls.Add(Me.Label83)
        Me.PanelSeminalFluid.Controls.Add(Me.txtSluggish)
        Me.PanelSeminalFluid.Controls.Add(Me.Label84)
        Me.PanelSeminalFluid.Controls.Add(Me.Label85)
        Me.PanelSeminalFluid.Controls.Add(Me.txtOdour)
        Me.PanelSeminalFluid.Controls.Add(Me.Label86)
        Me.PanelSeminalFluid.Controls.Add(Me.txtTotalCount)
        Me.PanelSeminalFluid.Controls.Add(Me.Label87)
        Me.PanelSeminalFluid.Controls.Add(Me.Label88)
        Me.PanelSeminalFluid.Controls.Add(Me.Label89)
        Me.PanelSeminalFluid.Controls.Add(Me.txtQuantity)
        Me.PanelSeminalFluid.Controls.Add(Me.txtColour)
        Me.PanelSeminalFluid.Controls.Add(Me.Label90)
        Me.PanelSeminalFluid.Controls.Add(Me.txtConsistency2)
        Me.PanelSeminalFluid.Controls.Add(Me.Label91)
        Me.PanelSeminalFluid.Controls.Add(Me.Label92)
        Me.PanelSeminalFluid.Controls.Add(Me.Label93)
        Me.PanelSeminalFluid.Controls.Add(Me.txtExamAfter)
        Me.PanelSeminalFluid.Controls.Add(Me.Label94)
        Me.PanelSeminalFluid.Location = New System.Drawing.Point(11, 104)
        Me.PanelSeminalFluid.Name = "PanelSeminalFluid"
        Me.PanelSeminalFluid.Size = New System.Drawing.Size(690, 382)
        Me.PanelSeminalFluid.TabIndex = 596
        Me.PanelSeminalFluid.Visible = False
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label144.Location = New System.Drawing.Point(30, 350)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(71, 18)
        Me.Label144.TabIndex = 1008
        Me.Label144.Text = "[d] Others"
        '
        'txtOthersSF
        '
        Me.txtOthersSF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOthersSF.Location = New System.Drawing.Point(195, 350)
        Me.txtOthersSF.Name = "txtOthersSF"
        Me.txtOthersSF.Size = New System.Drawing.Size(168, 20)
        Me.txtOthersSF.TabIndex = 1007
        '
        'cboReaction3
        '
        Me.cboReaction3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboReaction3.FormattingEnabled = True
        Me.cboReaction3.Items.AddRange(New Object() {"Acidic", "Alkaline"})
        Me.cboReaction3.Location = New System.Drawing.Point(195, 162)
        Me.cboReaction3.Name = "cboReaction3"
        Me.cboReaction3.Size = New System.Drawing.Size(168, 21)
        Me.cboReaction3.TabIndex = 1006
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(31, 327)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(82, 18)
        Me.Label79.TabIndex = 61
        Me.Label79.Text = "[c] Pus Cells"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.Location = New System.Drawing.Point(52, 307)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(65, 18)
        Me.Label80.TabIndex = 60
        Me.Label80.Text = "(iii) Dead"
        '
        'txtDead
        '
        Me.txtDead.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDead.Location = New System.Drawing.Point(196, 304)
        Me.txtDead.Name = "txtDead"
        Me.txtDead.Size = New System.Drawing.Size(168, 20)
        Me.txtDead.TabIndex = 57
        '
        'txtWbc
        '
        Me.txtWbc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWbc.Location = New System.Drawing.Point(196, 327)
        Me.txtWbc.Name = "txtWbc"
        Me.txtWbc.Size = New System.Drawing.Size(168, 20)
        Me.txtWbc.TabIndex = 58
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("Comic Sans MS", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.Location = New System.Drawing.Point(16, 183)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(169, 21)
        Me.Label81.TabIndex = 54
        Me.Label81.Text = "MICROSCOPIC EXAM"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.Location = New System.Drawing.Point(31, 234)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(77, 18)
        Me.Label82.TabIndex = 48
        Me.Label82.Text = "[b] Motility"
        '
        'txtMotility
        '
        Me.txtMotility.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMotility.Location = New System.Drawing.Point(196, 234)
        Me.txtMotility.Name = "txtMotility"
        Me.txtMotility.Size = New System.Drawing.Size(168, 20)
        Me.txtMotility.TabIndex = 51
        '
        'txtAetive
        '
        Me.txtAetive.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAetive.Location = New System.Drawing.Point(196, 258)
        Me.txtAetive.Name = "txtAetive"
        Me.txtAetive.Size = New System.Drawing.Size(168, 20)
        Me.txtAetive.TabIndex = 52
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(52, 260)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(64, 18)
        Me.Label83.TabIndex = 49
        Me.Label83.Text = "(i) Active"
        '
        'txtSluggish
        '
        Me.txtSluggish.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSluggish.Location = New System.Drawing.Point(196, 281)
        Me.txtSluggish.Name = "txtSluggish"
        Me.txtSluggish.Size = New System.Drawing.Size(168, 20)
        Me.txtSluggish.TabIndex = 53
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(52, 285)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(81, 18)
        Me.Label84.TabIndex = 50
        Me.Label84.Text = "(ii) Sluggish"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.Location = New System.Drawing.Point(30, 126)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(68, 18)
        Me.Label85.TabIndex = 42
        Me.Label85.Text = "[d] Odour"
        '
        'txtOdour
        '
        Me.txtOdour.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOdour.Location = New System.Drawing.Point(195, 125)
        Me.txtOdour.Name = "txtOdour"
        Me.txtOdour.Size = New System.Drawing.Size(168, 20)
        Me.txtOdour.TabIndex = 45
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.Location = New System.Drawing.Point(31, 164)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(60, 18)
        Me.Label86.TabIndex = 43
        Me.Label86.Text = "Reaction"
        '
        'txtTotalCount
        '
        Me.txtTotalCount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalCount.Location = New System.Drawing.Point(196, 210)
        Me.txtTotalCount.Name = "txtTotalCount"
        Me.txtTotalCount.Size = New System.Drawing.Size(168, 20)
        Me.txtTotalCount.TabIndex = 47
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.Location = New System.Drawing.Point(31, 210)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(99, 18)
        Me.Label87.TabIndex = 44
        Me.Label87.Text = "[a] Total Count"
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Comic Sans MS", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.Location = New System.Drawing.Point(16, 142)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(140, 21)
        Me.Label88.TabIndex = 41
        Me.Label88.Text = "CHEMICAL EXAM"
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.Location = New System.Drawing.Point(30, 56)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(82, 18)
        Me.Label89.TabIndex = 35
        Me.Label89.Text = "[a] Quantity"
        '
        'txtQuantity
        '
        Me.txtQuantity.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQuantity.Location = New System.Drawing.Point(195, 54)
        Me.txtQuantity.Name = "txtQuantity"
        Me.txtQuantity.Size = New System.Drawing.Size(168, 20)
        Me.txtQuantity.TabIndex = 38
        '
        'txtColour
        '
        Me.txtColour.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtColour.Location = New System.Drawing.Point(195, 77)
        Me.txtColour.Name = "txtColour"
        Me.txtColour.Size = New System.Drawing.Size(168, 20)
        Me.txtColour.TabIndex = 39
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.Location = New System.Drawing.Point(30, 79)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(69, 18)
        Me.Label90.TabIndex = 36
        Me.Label90.Text = "[b] Colour"
        '
        'txtConsistency2
        '
        Me.txtConsistency2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtConsistency2.Location = New System.Drawing.Point(195, 101)
        Me.txtConsistency2.Name = "txtConsistency2"
        Me.txtConsistency2.Size = New System.Drawing.Size(168, 20)
        Me.txtConsistency2.TabIndex = 40
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.Location = New System.Drawing.Point(30, 101)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(100, 18)
        Me.Label91.TabIndex = 37
        Me.Label91.Text = "[c] Consistency"
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.ForeColor = System.Drawing.Color.Maroon
        Me.Label92.Location = New System.Drawing.Point(181, -4)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(316, 23)
        Me.Label92.TabIndex = 34
        Me.Label92.Text = "Report on  examination of Seminal Fluid"
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.ForeColor = System.Drawing.Color.Black
        Me.Label93.Location = New System.Drawing.Point(30, 22)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(76, 18)
        Me.Label93.TabIndex = 1
        Me.Label93.Text = "Exam after"
        '
        'txtExamAfter
        '
        Me.txtExamAfter.BackColor = System.Drawing.SystemColors.HighlightText
        Me.txtExamAfter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExamAfter.Location = New System.Drawing.Point(195, 22)
        Me.txtExamAfter.Name = "txtExamAfter"
        Me.txtExamAfter.Size = New System.Drawing.Size(125, 20)
        Me.txtExamAfter.TabIndex = 24
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Font = New System.Drawing.Font("Comic Sans MS", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.Location = New System.Drawing.Point(13, 34)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(137, 21)
        Me.Label94.TabIndex = 9
        Me.Label94.Text = "PHYSICAL EXAM"
        '
        'PanelUrine
        '
        Me.PanelUrine.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelUrine.Controls.Add(Me.cboHCG)
        Me.PanelUrine.Controls.Add(Me.Label154)
        Me.PanelUrine.Controls.Add(Me.cboCrystals)
        Me.PanelUrine.Controls.Add(Me.cboUrobilinogen)
        Me.PanelUrine.Controls.Add(Me.cboBilePigment)
        Me.PanelUrine.Controls.Add(Me.cboBileSalt)
        Me.PanelUrine.Controls.Add(Me.cboAcetoneBodies)
        Me.PanelUrine.Controls.Add(Me.cboHyaline)
        Me.PanelUrine.Controls.Add(Me.cboGranular)
        Me.PanelUrine.Controls.Add(Me.cboCellular)
        Me.PanelUrine.Controls.Add(Me.cboSadiments)
        Me.PanelUrine.Controls.Add(Me.cboPhosphates)
        Me.PanelUrine.Controls.Add(Me.cboAlbumen)
        Me.PanelUrine.Controls.Add(Me.cboSugar)
        Me.PanelUrine.Controls.Add(Me.cboReaction)
        Me.PanelUrine.Controls.Add(Me.cboConsistency)
        Me.PanelUrine.Controls.Add(Me.cboColour)
        Me.PanelUrine.Controls.Add(Me.Label36)
        Me.PanelUrine.Controls.Add(Me.txtResult2)
        Me.PanelUrine.Controls.Add(Me.Label62)
        Me.PanelUrine.Controls.Add(Me.txtOthers4)
        Me.PanelUrine.Controls.Add(Me.Label61)
        Me.PanelUrine.Controls.Add(Me.Label57)
        Me.PanelUrine.Controls.Add(Me.Label58)
        Me.PanelUrine.Controls.Add(Me.Label59)
        Me.PanelUrine.Controls.Add(Me.txtEpith)
        Me.PanelUrine.Controls.Add(Me.Label60)
        Me.PanelUrine.Controls.Add(Me.Label54)
        Me.PanelUrine.Controls.Add(Me.Label55)
        Me.PanelUrine.Controls.Add(Me.txtErythocytes)
        Me.PanelUrine.Controls.Add(Me.txtPusCells)
        Me.PanelUrine.Controls.Add(Me.Label56)
        Me.PanelUrine.Controls.Add(Me.txtMicroscopicExam)
        Me.PanelUrine.Controls.Add(Me.Label53)
        Me.PanelUrine.Controls.Add(Me.Label50)
        Me.PanelUrine.Controls.Add(Me.Label52)
        Me.PanelUrine.Controls.Add(Me.Label20)
        Me.PanelUrine.Controls.Add(Me.Label21)
        Me.PanelUrine.Controls.Add(Me.Label38)
        Me.PanelUrine.Controls.Add(Me.Label39)
        Me.PanelUrine.Controls.Add(Me.Label40)
        Me.PanelUrine.Controls.Add(Me.Label13)
        Me.PanelUrine.Controls.Add(Me.Label42)
        Me.PanelUrine.Controls.Add(Me.txtSpGravity)
        Me.PanelUrine.Controls.Add(Me.Label14)
        Me.PanelUrine.Controls.Add(Me.Label44)
        Me.PanelUrine.Controls.Add(Me.Label45)
        Me.PanelUrine.Controls.Add(Me.Label46)
        Me.PanelUrine.Controls.Add(Me.txtQuantity2)
        Me.PanelUrine.Controls.Add(Me.Label47)
        Me.PanelUrine.Controls.Add(Me.Label48)
        Me.PanelUrine.Controls.Add(Me.Label49)
        Me.PanelUrine.Controls.Add(Me.Label51)
        Me.PanelUrine.Location = New System.Drawing.Point(11, 104)
        Me.PanelUrine.Name = "PanelUrine"
        Me.PanelUrine.Size = New System.Drawing.Size(690, 382)
        Me.PanelUrine.TabIndex = 597
        '
        'cboHCG
        '
        Me.cboHCG.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboHCG.FormattingEnabled = True
        Me.cboHCG.Items.AddRange(New Object() {"Negative", "Positive"})
        Me.cboHCG.Location = New System.Drawing.Point(463, 329)
        Me.cboHCG.Name = "cboHCG"
        Me.cboHCG.Size = New System.Drawing.Size(100, 21)
        Me.cboHCG.TabIndex = 1021
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.Font = New System.Drawing.Font("Comic Sans MS", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label154.Location = New System.Drawing.Point(330, 329)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(116, 21)
        Me.Label154.TabIndex = 1020
        Me.Label154.Text = "Urine for HCG"
        '
        'cboCrystals
        '
        Me.cboCrystals.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCrystals.FormattingEnabled = True
        Me.cboCrystals.Items.AddRange(New Object() {"Nil", "Cal. Oxalate", "Phoshphate", "Uric Acid"})
        Me.cboCrystals.Location = New System.Drawing.Point(461, 292)
        Me.cboCrystals.Name = "cboCrystals"
        Me.cboCrystals.Size = New System.Drawing.Size(161, 21)
        Me.cboCrystals.TabIndex = 1019
        '
        'cboUrobilinogen
        '
        Me.cboUrobilinogen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboUrobilinogen.FormattingEnabled = True
        Me.cboUrobilinogen.Items.AddRange(New Object() {"Nil", "Present"})
        Me.cboUrobilinogen.Location = New System.Drawing.Point(157, 347)
        Me.cboUrobilinogen.Name = "cboUrobilinogen"
        Me.cboUrobilinogen.Size = New System.Drawing.Size(161, 21)
        Me.cboUrobilinogen.TabIndex = 1018
        '
        'cboBilePigment
        '
        Me.cboBilePigment.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboBilePigment.FormattingEnabled = True
        Me.cboBilePigment.Items.AddRange(New Object() {"Nil", "Present"})
        Me.cboBilePigment.Location = New System.Drawing.Point(157, 325)
        Me.cboBilePigment.Name = "cboBilePigment"
        Me.cboBilePigment.Size = New System.Drawing.Size(161, 21)
        Me.cboBilePigment.TabIndex = 1017
        '
        'cboBileSalt
        '
        Me.cboBileSalt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboBileSalt.FormattingEnabled = True
        Me.cboBileSalt.Items.AddRange(New Object() {"Nil", "Present"})
        Me.cboBileSalt.Location = New System.Drawing.Point(157, 303)
        Me.cboBileSalt.Name = "cboBileSalt"
        Me.cboBileSalt.Size = New System.Drawing.Size(161, 21)
        Me.cboBileSalt.TabIndex = 1016
        '
        'cboAcetoneBodies
        '
        Me.cboAcetoneBodies.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboAcetoneBodies.FormattingEnabled = True
        Me.cboAcetoneBodies.Items.AddRange(New Object() {"Nil", "Present"})
        Me.cboAcetoneBodies.Location = New System.Drawing.Point(157, 280)
        Me.cboAcetoneBodies.Name = "cboAcetoneBodies"
        Me.cboAcetoneBodies.Size = New System.Drawing.Size(161, 21)
        Me.cboAcetoneBodies.TabIndex = 1015
        '
        'cboHyaline
        '
        Me.cboHyaline.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboHyaline.FormattingEnabled = True
        Me.cboHyaline.Items.AddRange(New Object() {"Nil", "Present"})
        Me.cboHyaline.Location = New System.Drawing.Point(462, 241)
        Me.cboHyaline.Name = "cboHyaline"
        Me.cboHyaline.Size = New System.Drawing.Size(161, 21)
        Me.cboHyaline.TabIndex = 1014
        '
        'cboGranular
        '
        Me.cboGranular.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboGranular.FormattingEnabled = True
        Me.cboGranular.Items.AddRange(New Object() {"Nil", "Present"})
        Me.cboGranular.Location = New System.Drawing.Point(462, 217)
        Me.cboGranular.Name = "cboGranular"
        Me.cboGranular.Size = New System.Drawing.Size(161, 21)
        Me.cboGranular.TabIndex = 1013
        '
        'cboCellular
        '
        Me.cboCellular.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCellular.FormattingEnabled = True
        Me.cboCellular.Items.AddRange(New Object() {"Nil", "Present"})
        Me.cboCellular.Location = New System.Drawing.Point(462, 193)
        Me.cboCellular.Name = "cboCellular"
        Me.cboCellular.Size = New System.Drawing.Size(161, 21)
        Me.cboCellular.TabIndex = 1012
        '
        'cboSadiments
        '
        Me.cboSadiments.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboSadiments.FormattingEnabled = True
        Me.cboSadiments.Items.AddRange(New Object() {"Nil", "Present"})
        Me.cboSadiments.Location = New System.Drawing.Point(156, 143)
        Me.cboSadiments.Name = "cboSadiments"
        Me.cboSadiments.Size = New System.Drawing.Size(161, 21)
        Me.cboSadiments.TabIndex = 1011
        '
        'cboPhosphates
        '
        Me.cboPhosphates.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPhosphates.FormattingEnabled = True
        Me.cboPhosphates.Items.AddRange(New Object() {"Nil", "Present"})
        Me.cboPhosphates.Location = New System.Drawing.Point(157, 257)
        Me.cboPhosphates.Name = "cboPhosphates"
        Me.cboPhosphates.Size = New System.Drawing.Size(161, 21)
        Me.cboPhosphates.TabIndex = 1010
        '
        'cboAlbumen
        '
        Me.cboAlbumen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboAlbumen.FormattingEnabled = True
        Me.cboAlbumen.Items.AddRange(New Object() {"Nil ", "Faint Trace +", "Trace ++", "Heavy Trace +++", "Copiouse ++++"})
        Me.cboAlbumen.Location = New System.Drawing.Point(157, 233)
        Me.cboAlbumen.Name = "cboAlbumen"
        Me.cboAlbumen.Size = New System.Drawing.Size(161, 21)
        Me.cboAlbumen.TabIndex = 1009
        '
        'cboSugar
        '
        Me.cboSugar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboSugar.FormattingEnabled = True
        Me.cboSugar.Items.AddRange(New Object() {"Nil", "Green ppt +", "Yellow ppt ++", "Deep yellow ppt +++", "Brick red ppt ++++"})
        Me.cboSugar.Location = New System.Drawing.Point(157, 209)
        Me.cboSugar.Name = "cboSugar"
        Me.cboSugar.Size = New System.Drawing.Size(161, 21)
        Me.cboSugar.TabIndex = 1008
        '
        'cboReaction
        '
        Me.cboReaction.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboReaction.FormattingEnabled = True
        Me.cboReaction.Items.AddRange(New Object() {"Acidic", "Alkaline"})
        Me.cboReaction.Location = New System.Drawing.Point(157, 185)
        Me.cboReaction.Name = "cboReaction"
        Me.cboReaction.Size = New System.Drawing.Size(161, 21)
        Me.cboReaction.TabIndex = 1007
        '
        'cboConsistency
        '
        Me.cboConsistency.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboConsistency.FormattingEnabled = True
        Me.cboConsistency.Items.AddRange(New Object() {"Clear", "Hazy"})
        Me.cboConsistency.Location = New System.Drawing.Point(156, 96)
        Me.cboConsistency.Name = "cboConsistency"
        Me.cboConsistency.Size = New System.Drawing.Size(161, 21)
        Me.cboConsistency.TabIndex = 1006
        '
        'cboColour
        '
        Me.cboColour.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboColour.FormattingEnabled = True
        Me.cboColour.Items.AddRange(New Object() {"Straw", "Deep yellow", "Red", "Milky"})
        Me.cboColour.Location = New System.Drawing.Point(156, 72)
        Me.cboColour.Name = "cboColour"
        Me.cboColour.Size = New System.Drawing.Size(161, 21)
        Me.cboColour.TabIndex = 1005
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Red
        Me.Label36.Location = New System.Drawing.Point(158, 25)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(45, 18)
        Me.Label36.TabIndex = 85
        Me.Label36.Text = "Result"
        '
        'txtResult2
        '
        Me.txtResult2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtResult2.Location = New System.Drawing.Point(219, 23)
        Me.txtResult2.Name = "txtResult2"
        Me.txtResult2.Size = New System.Drawing.Size(99, 20)
        Me.txtResult2.TabIndex = 86
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Comic Sans MS", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(325, 290)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(88, 21)
        Me.Label62.TabIndex = 83
        Me.Label62.Text = "CRYSTALS"
        '
        'txtOthers4
        '
        Me.txtOthers4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOthers4.Location = New System.Drawing.Point(461, 266)
        Me.txtOthers4.Name = "txtOthers4"
        Me.txtOthers4.Size = New System.Drawing.Size(162, 20)
        Me.txtOthers4.TabIndex = 82
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(337, 264)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(68, 18)
        Me.Label61.TabIndex = 81
        Me.Label61.Text = "iv) Others"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(335, 241)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(75, 18)
        Me.Label57.TabIndex = 79
        Me.Label57.Text = "iii) Hyaline"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(335, 216)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(78, 18)
        Me.Label58.TabIndex = 78
        Me.Label58.Text = "ii) Granular"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(335, 191)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(68, 18)
        Me.Label59.TabIndex = 75
        Me.Label59.Text = "i) Cellular"
    End Sub

End Class
