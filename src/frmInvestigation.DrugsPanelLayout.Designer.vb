Partial Class frmInvestigation
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'txtR12
        '
        Me.txtR12.Name = "txtR12"
        Me.txtR12.Size = New System.Drawing.Size(42, 20)
        Me.txtR12.TabIndex = 565
        '
        'txtR11
        '
        Me.txtR11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtR11.Location = New System.Drawing.Point(277, 291)
        Me.txtR11.Name = "txtR11"
        Me.txtR11.Size = New System.Drawing.Size(42, 20)
        Me.txtR11.TabIndex = 564
        '
        'txtR10
        '
        Me.txtR10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtR10.Location = New System.Drawing.Point(277, 265)
        Me.txtR10.Name = "txtR10"
        Me.txtR10.Size = New System.Drawing.Size(42, 20)
        Me.txtR10.TabIndex = 563
        '
        'txtR9
        '
        Me.txtR9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtR9.Location = New System.Drawing.Point(277, 240)
        Me.txtR9.Name = "txtR9"
        Me.txtR9.Size = New System.Drawing.Size(42, 20)
        Me.txtR9.TabIndex = 562
        '
        'txtR8
        '
        Me.txtR8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtR8.Location = New System.Drawing.Point(277, 215)
        Me.txtR8.Name = "txtR8"
        Me.txtR8.Size = New System.Drawing.Size(42, 20)
        Me.txtR8.TabIndex = 561
        '
        'txtR7
        '
        Me.txtR7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtR7.Location = New System.Drawing.Point(277, 191)
        Me.txtR7.Name = "txtR7"
        Me.txtR7.Size = New System.Drawing.Size(42, 20)
        Me.txtR7.TabIndex = 560
        '
        'txtR6
        '
        Me.txtR6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtR6.Location = New System.Drawing.Point(277, 166)
        Me.txtR6.Name = "txtR6"
        Me.txtR6.Size = New System.Drawing.Size(42, 20)
        Me.txtR6.TabIndex = 559
        '
        'txtR5
        '
        Me.txtR5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtR5.Location = New System.Drawing.Point(277, 141)
        Me.txtR5.Name = "txtR5"
        Me.txtR5.Size = New System.Drawing.Size(42, 20)
        Me.txtR5.TabIndex = 558
        '
        'txtR4
        '
        Me.txtR4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtR4.Location = New System.Drawing.Point(277, 118)
        Me.txtR4.Name = "txtR4"
        Me.txtR4.Size = New System.Drawing.Size(42, 20)
        Me.txtR4.TabIndex = 557
        '
        'txtR3
        '
        Me.txtR3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtR3.Location = New System.Drawing.Point(277, 93)
        Me.txtR3.Name = "txtR3"
        Me.txtR3.Size = New System.Drawing.Size(42, 20)
        Me.txtR3.TabIndex = 556
        '
        'txtR2
        '
        Me.txtR2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtR2.Location = New System.Drawing.Point(277, 69)
        Me.txtR2.Name = "txtR2"
        Me.txtR2.Size = New System.Drawing.Size(42, 20)
        Me.txtR2.TabIndex = 555
        '
        'txtR1
        '
        Me.txtR1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtR1.Location = New System.Drawing.Point(277, 46)
        Me.txtR1.Name = "txtR1"
        Me.txtR1.Size = New System.Drawing.Size(42, 20)
        Me.txtR1.TabIndex = 554
        '
        'cbo26
        '
        Me.cbo26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo26.FormattingEnabled = True
        Me.cbo26.Items.AddRange(New Object() {"(S)", "(R)", "(N)"})
        Me.cbo26.Location = New System.Drawing.Point(494, 343)
        Me.cbo26.Name = "cbo26"
        Me.cbo26.Size = New System.Drawing.Size(77, 21)
        Me.cbo26.TabIndex = 553
        '
        'cbo25
        '
        Me.cbo25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo25.FormattingEnabled = True
        Me.cbo25.Items.AddRange(New Object() {"(S)", "(R)", "(N)"})
        Me.cbo25.Location = New System.Drawing.Point(494, 317)
        Me.cbo25.Name = "cbo25"
        Me.cbo25.Size = New System.Drawing.Size(77, 21)
        Me.cbo25.TabIndex = 552
        '
        'cbo24
        '
        Me.cbo24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo24.FormattingEnabled = True
        Me.cbo24.Items.AddRange(New Object() {"(S)", "(R)", "(N)"})
        Me.cbo24.Location = New System.Drawing.Point(494, 291)
        Me.cbo24.Name = "cbo24"
        Me.cbo24.Size = New System.Drawing.Size(77, 21)
        Me.cbo24.TabIndex = 551
        '
        'cbo23
        '
        Me.cbo23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo23.FormattingEnabled = True
        Me.cbo23.Items.AddRange(New Object() {"(S)", "(R)", "(N)"})
        Me.cbo23.Location = New System.Drawing.Point(494, 266)
        Me.cbo23.Name = "cbo23"
        Me.cbo23.Size = New System.Drawing.Size(77, 21)
        Me.cbo23.TabIndex = 550
        '
        'cbo22
        '
        Me.cbo22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo22.FormattingEnabled = True
        Me.cbo22.Items.AddRange(New Object() {"(S)", "(R)", "(N)"})
        Me.cbo22.Location = New System.Drawing.Point(494, 241)
        Me.cbo22.Name = "cbo22"
        Me.cbo22.Size = New System.Drawing.Size(77, 21)
        Me.cbo22.TabIndex = 549
        '
        'cbo21
        '
        Me.cbo21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo21.FormattingEnabled = True
        Me.cbo21.Items.AddRange(New Object() {"(S)", "(R)", "(N)"})
        Me.cbo21.Location = New System.Drawing.Point(494, 216)
        Me.cbo21.Name = "cbo21"
        Me.cbo21.Size = New System.Drawing.Size(77, 21)
        Me.cbo21.TabIndex = 548
        '
        'cbo20
        '
        Me.cbo20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo20.FormattingEnabled = True
        Me.cbo20.Items.AddRange(New Object() {"(S)", "(R)", "(N)"})
        Me.cbo20.Location = New System.Drawing.Point(494, 191)
        Me.cbo20.Name = "cbo20"
        Me.cbo20.Size = New System.Drawing.Size(77, 21)
        Me.cbo20.TabIndex = 547
        '
        'cbo19
        '
        Me.cbo19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo19.FormattingEnabled = True
        Me.cbo19.Items.AddRange(New Object() {"(S)", "(R)", "(N)"})
        Me.cbo19.Location = New System.Drawing.Point(494, 167)
        Me.cbo19.Name = "cbo19"
        Me.cbo19.Size = New System.Drawing.Size(77, 21)
        Me.cbo19.TabIndex = 546
        '
        'cbo18
        '
        Me.cbo18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo18.FormattingEnabled = True
        Me.cbo18.Items.AddRange(New Object() {"(S)", "(R)", "(N)"})
        Me.cbo18.Location = New System.Drawing.Point(494, 142)
        Me.cbo18.Name = "cbo18"
        Me.cbo18.Size = New System.Drawing.Size(77, 21)
        Me.cbo18.TabIndex = 545
        '
        'cbo17
        '
        Me.cbo17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo17.FormattingEnabled = True
        Me.cbo17.Items.AddRange(New Object() {"(S)", "(R)", "(N)"})
        Me.cbo17.Location = New System.Drawing.Point(494, 118)
        Me.cbo17.Name = "cbo17"
        Me.cbo17.Size = New System.Drawing.Size(77, 21)
        Me.cbo17.TabIndex = 544
        '
        'cbo16
        '
        Me.cbo16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo16.FormattingEnabled = True
        Me.cbo16.Items.AddRange(New Object() {"(S)", "(R)", "(N)"})
        Me.cbo16.Location = New System.Drawing.Point(494, 93)
        Me.cbo16.Name = "cbo16"
        Me.cbo16.Size = New System.Drawing.Size(77, 21)
        Me.cbo16.TabIndex = 543
        '
        'cbo15
        '
        Me.cbo15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo15.FormattingEnabled = True
        Me.cbo15.Items.AddRange(New Object() {"(S)", "(R)", "(N)"})
        Me.cbo15.Location = New System.Drawing.Point(494, 70)
        Me.cbo15.Name = "cbo15"
        Me.cbo15.Size = New System.Drawing.Size(77, 21)
        Me.cbo15.TabIndex = 542
        '
        'cbo14
        '
        Me.cbo14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo14.FormattingEnabled = True
        Me.cbo14.Items.AddRange(New Object() {"(S)", "(R)", "(N)"})
        Me.cbo14.Location = New System.Drawing.Point(494, 46)
        Me.cbo14.Name = "cbo14"
        Me.cbo14.Size = New System.Drawing.Size(77, 21)
        Me.cbo14.TabIndex = 541
        '
        'cbo13
        '
        Me.cbo13.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.cbo13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo13.FormattingEnabled = True
        Me.cbo13.Items.AddRange(New Object() {"(S)", "(R)", "(N)"})
        Me.cbo13.Location = New System.Drawing.Point(195, 343)
        Me.cbo13.Name = "cbo13"
        Me.cbo13.Size = New System.Drawing.Size(77, 21)
        Me.cbo13.TabIndex = 540
        '
        'cbo12
        '
        Me.cbo12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo12.FormattingEnabled = True
        Me.cbo12.Items.AddRange(New Object() {"(S)", "(R)", "(N)"})
        Me.cbo12.Location = New System.Drawing.Point(195, 317)
        Me.cbo12.Name = "cbo12"
        Me.cbo12.Size = New System.Drawing.Size(77, 21)
        Me.cbo12.TabIndex = 539
        '
        'cbo11
        '
        Me.cbo11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo11.FormattingEnabled = True
        Me.cbo11.Items.AddRange(New Object() {"(S)", "(R)", "(N)"})
        Me.cbo11.Location = New System.Drawing.Point(195, 290)
        Me.cbo11.Name = "cbo11"
        Me.cbo11.Size = New System.Drawing.Size(77, 21)
        Me.cbo11.TabIndex = 538
        '
        'cbo10
        '
        Me.cbo10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo10.FormattingEnabled = True
        Me.cbo10.Items.AddRange(New Object() {"(S)", "(R)", "(N)"})
        Me.cbo10.Location = New System.Drawing.Point(195, 265)
        Me.cbo10.Name = "cbo10"
        Me.cbo10.Size = New System.Drawing.Size(77, 21)
        Me.cbo10.TabIndex = 537
        '
        'cbo9
        '
        Me.cbo9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo9.FormattingEnabled = True
        Me.cbo9.Items.AddRange(New Object() {"(S)", "(R)", "(N)"})
        Me.cbo9.Location = New System.Drawing.Point(195, 240)
        Me.cbo9.Name = "cbo9"
        Me.cbo9.Size = New System.Drawing.Size(77, 21)
        Me.cbo9.TabIndex = 536
        '
        'cbo8
        '
        Me.cbo8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo8.FormattingEnabled = True
        Me.cbo8.Items.AddRange(New Object() {"(S)", "(R)", "(N)"})
        Me.cbo8.Location = New System.Drawing.Point(195, 215)
        Me.cbo8.Name = "cbo8"
        Me.cbo8.Size = New System.Drawing.Size(77, 21)
        Me.cbo8.TabIndex = 535
        '
        'cbo7
        '
        Me.cbo7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo7.FormattingEnabled = True
        Me.cbo7.Items.AddRange(New Object() {"(S)", "(R)", "(N)"})
        Me.cbo7.Location = New System.Drawing.Point(195, 190)
        Me.cbo7.Name = "cbo7"
        Me.cbo7.Size = New System.Drawing.Size(77, 21)
        Me.cbo7.TabIndex = 534
        '
        'cbo6
        '
        Me.cbo6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo6.FormattingEnabled = True
        Me.cbo6.Items.AddRange(New Object() {"(S)", "(R)", "(N)"})
        Me.cbo6.Location = New System.Drawing.Point(195, 166)
        Me.cbo6.Name = "cbo6"
        Me.cbo6.Size = New System.Drawing.Size(77, 21)
        Me.cbo6.TabIndex = 533
        '
        'cbo5
        '
        Me.cbo5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo5.FormattingEnabled = True
        Me.cbo5.Items.AddRange(New Object() {"(S)", "(R)", "(N)"})
        Me.cbo5.Location = New System.Drawing.Point(195, 141)
        Me.cbo5.Name = "cbo5"
        Me.cbo5.Size = New System.Drawing.Size(77, 21)
        Me.cbo5.TabIndex = 532
        '
        'cbo4
        '
        Me.cbo4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo4.FormattingEnabled = True
        Me.cbo4.Items.AddRange(New Object() {"(S)", "(R)", "(N)"})
        Me.cbo4.Location = New System.Drawing.Point(195, 117)
        Me.cbo4.Name = "cbo4"
        Me.cbo4.Size = New System.Drawing.Size(77, 21)
        Me.cbo4.TabIndex = 531
        '
        'cbo3
        '
        Me.cbo3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo3.FormattingEnabled = True
        Me.cbo3.Items.AddRange(New Object() {"(S)", "(R)", "(N)"})
        Me.cbo3.Location = New System.Drawing.Point(195, 92)
        Me.cbo3.Name = "cbo3"
        Me.cbo3.Size = New System.Drawing.Size(77, 21)
        Me.cbo3.TabIndex = 530
        '
        'cbo2
        '
        Me.cbo2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo2.FormattingEnabled = True
        Me.cbo2.Items.AddRange(New Object() {"(S)", "(R)", "(N)"})
        Me.cbo2.Location = New System.Drawing.Point(195, 69)
        Me.cbo2.Name = "cbo2"
        Me.cbo2.Size = New System.Drawing.Size(77, 21)
        Me.cbo2.TabIndex = 529
        '
        'cbo1
        '
        Me.cbo1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo1.FormattingEnabled = True
        Me.cbo1.Items.AddRange(New Object() {"(S)", "(R)", "(N)"})
        Me.cbo1.Location = New System.Drawing.Point(195, 45)
        Me.cbo1.Name = "cbo1"
        Me.cbo1.Size = New System.Drawing.Size(77, 21)
        Me.cbo1.TabIndex = 528
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.Maroon
        Me.Label63.Location = New System.Drawing.Point(134, -4)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(419, 23)
        Me.Label63.TabIndex = 527
        Me.Label63.Text = "Report on the examination of Culture and Sensitivity"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(322, 341)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(27, 18)
        Me.Label67.TabIndex = 91
        Me.Label67.Text = "26."
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(322, 317)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(27, 18)
        Me.Label68.TabIndex = 90
        Me.Label68.Text = "25."
        '
        'txt24
        '
        Me.txt24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt24.Location = New System.Drawing.Point(349, 291)
        Me.txt24.Name = "txt24"
        Me.txt24.Size = New System.Drawing.Size(141, 20)
        Me.txt24.TabIndex = 88
        '
        'txt25
        '
        Me.txt25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt25.Location = New System.Drawing.Point(349, 317)
        Me.txt25.Name = "txt25"
        Me.txt25.Size = New System.Drawing.Size(141, 20)
        Me.txt25.TabIndex = 89
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(323, 289)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(27, 18)
        Me.Label70.TabIndex = 87
        Me.Label70.Text = "24."
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(323, 266)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(24, 18)
        Me.Label71.TabIndex = 86
        Me.Label71.Text = "23"
        '
        'txt23
        '
        Me.txt23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt23.Location = New System.Drawing.Point(349, 265)
        Me.txt23.Name = "txt23"
        Me.txt23.Size = New System.Drawing.Size(141, 20)
        Me.txt23.TabIndex = 84
        '
        'txt26
        '
        Me.txt26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt26.Location = New System.Drawing.Point(349, 343)
        Me.txt26.Name = "txt26"
        Me.txt26.Size = New System.Drawing.Size(141, 20)
        Me.txt26.TabIndex = 85
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(322, 188)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(27, 18)
        Me.Label72.TabIndex = 78
        Me.Label72.Text = "20."
        '
        'txt20
        '
        Me.txt20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt20.Location = New System.Drawing.Point(349, 190)
        Me.txt20.Name = "txt20"
        Me.txt20.Size = New System.Drawing.Size(141, 20)
        Me.txt20.TabIndex = 81
        '
        'txt21
        '
        Me.txt21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt21.Location = New System.Drawing.Point(349, 215)
        Me.txt21.Name = "txt21"
        Me.txt21.Size = New System.Drawing.Size(141, 20)
        Me.txt21.TabIndex = 82
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(323, 215)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(25, 18)
        Me.Label73.TabIndex = 79
        Me.Label73.Text = "21."
        '
        'txt22
        '
        Me.txt22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt22.Location = New System.Drawing.Point(349, 240)
        Me.txt22.Name = "txt22"
        Me.txt22.Size = New System.Drawing.Size(141, 20)
        Me.txt22.TabIndex = 83
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(323, 242)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(27, 18)
        Me.Label74.TabIndex = 80
        Me.Label74.Text = "22."
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.Location = New System.Drawing.Point(322, 117)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(25, 18)
        Me.Label75.TabIndex = 72
        Me.Label75.Text = "17."
        '
        'txt17
        '
        Me.txt17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt17.Location = New System.Drawing.Point(348, 117)
        Me.txt17.Name = "txt17"
        Me.txt17.Size = New System.Drawing.Size(141, 20)
        Me.txt17.TabIndex = 75
        '
        'txt18
        '
        Me.txt18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt18.Location = New System.Drawing.Point(348, 141)
        Me.txt18.Name = "txt18"
        Me.txt18.Size = New System.Drawing.Size(141, 20)
        Me.txt18.TabIndex = 76
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(323, 141)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(25, 18)
        Me.Label76.TabIndex = 73
        Me.Label76.Text = "18."
        '
        'txt19
        '
        Me.txt19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt19.Location = New System.Drawing.Point(349, 166)
        Me.txt19.Name = "txt19"
        Me.txt19.Size = New System.Drawing.Size(141, 20)
        Me.txt19.TabIndex = 77
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(323, 164)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(25, 18)
        Me.Label77.TabIndex = 74
        Me.Label77.Text = "19."
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(322, 46)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(25, 18)
        Me.Label78.TabIndex = 66
        Me.Label78.Text = "14."
        '
        'txt14
        '
        Me.txt14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt14.Location = New System.Drawing.Point(348, 46)
        Me.txt14.Name = "txt14"
        Me.txt14.Size = New System.Drawing.Size(141, 20)
        Me.txt14.TabIndex = 69
        '
        'txt15
        '
        Me.txt15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt15.Location = New System.Drawing.Point(348, 69)
        Me.txt15.Name = "txt15"
        Me.txt15.Size = New System.Drawing.Size(141, 20)
        Me.txt15.TabIndex = 70
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(322, 69)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(25, 18)
        Me.Label64.TabIndex = 67
        Me.Label64.Text = "15."
        '
        'txt16
        '
        Me.txt16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt16.Location = New System.Drawing.Point(348, 93)
        Me.txt16.Name = "txt16"
        Me.txt16.Size = New System.Drawing.Size(141, 20)
        Me.txt16.TabIndex = 71
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(322, 91)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(25, 18)
        Me.Label65.TabIndex = 68
        Me.Label65.Text = "16."
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(25, 341)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(25, 18)
        Me.Label66.TabIndex = 65
        Me.Label66.Text = "13."
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(25, 317)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(25, 18)
        Me.Label69.TabIndex = 64
        Me.Label69.Text = "12."
        '
        'txt11
        '
        Me.txt11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt11.Location = New System.Drawing.Point(51, 291)
        Me.txt11.Name = "txt11"
        Me.txt11.Size = New System.Drawing.Size(141, 20)
        Me.txt11.TabIndex = 62
        '
        'txt12
        '
        Me.txt12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt12.Location = New System.Drawing.Point(51, 317)
        Me.txt12.Name = "txt12"
        Me.txt12.Size = New System.Drawing.Size(141, 20)
        Me.txt12.TabIndex = 63
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.Location = New System.Drawing.Point(25, 289)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(23, 18)
        Me.Label97.TabIndex = 61
        Me.Label97.Text = "11."
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.Location = New System.Drawing.Point(25, 266)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(25, 18)
        Me.Label98.TabIndex = 60
        Me.Label98.Text = "10."
        '
        'txt10
        '
        Me.txt10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt10.Location = New System.Drawing.Point(51, 265)
        Me.txt10.Name = "txt10"
        Me.txt10.Size = New System.Drawing.Size(141, 20)
        Me.txt10.TabIndex = 57
        '
        'txt13
        '
        Me.txt13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt13.Location = New System.Drawing.Point(51, 343)
        Me.txt13.Name = "txt13"
        Me.txt13.Size = New System.Drawing.Size(141, 20)
        Me.txt13.TabIndex = 58
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.Location = New System.Drawing.Point(28, 188)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(19, 18)
        Me.Label99.TabIndex = 48
        Me.Label99.Text = "7."
        '
        'txt7
        '
        Me.txt7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt7.Location = New System.Drawing.Point(51, 190)
        Me.txt7.Name = "txt7"
        Me.txt7.Size = New System.Drawing.Size(141, 20)
        Me.txt7.TabIndex = 51
        '
        'txt8
        '
        Me.txt8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt8.Location = New System.Drawing.Point(51, 215)
        Me.txt8.Name = "txt8"
        Me.txt8.Size = New System.Drawing.Size(141, 20)
        Me.txt8.TabIndex = 52
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.Location = New System.Drawing.Point(28, 215)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(19, 18)
        Me.Label100.TabIndex = 49
        Me.Label100.Text = "8."
        '
        'txt9
        '
        Me.txt9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt9.Location = New System.Drawing.Point(51, 240)
        Me.txt9.Name = "txt9"
        Me.txt9.Size = New System.Drawing.Size(141, 20)
        Me.txt9.TabIndex = 53
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.Location = New System.Drawing.Point(28, 242)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(19, 18)
        Me.Label101.TabIndex = 50
        Me.Label101.Text = "9."
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.Location = New System.Drawing.Point(27, 117)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(19, 18)
        Me.Label102.TabIndex = 42
        Me.Label102.Text = "4."
        '
        'txt4
        '
        Me.txt4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt4.Location = New System.Drawing.Point(50, 117)
        Me.txt4.Name = "txt4"
        Me.txt4.Size = New System.Drawing.Size(141, 20)
        Me.txt4.TabIndex = 45
        '
        'txt5
        '
        Me.txt5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt5.Location = New System.Drawing.Point(50, 141)
        Me.txt5.Name = "txt5"
        Me.txt5.Size = New System.Drawing.Size(141, 20)
        Me.txt5.TabIndex = 46
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.Location = New System.Drawing.Point(28, 141)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(19, 18)
        Me.Label103.TabIndex = 43
        Me.Label103.Text = "5."
        '
        'txt6
        '
        Me.txt6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt6.Location = New System.Drawing.Point(51, 166)
        Me.txt6.Name = "txt6"
        Me.txt6.Size = New System.Drawing.Size(141, 20)
        Me.txt6.TabIndex = 47
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.Location = New System.Drawing.Point(28, 164)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(19, 18)
        Me.Label104.TabIndex = 44
        Me.Label104.Text = "6."
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.Location = New System.Drawing.Point(27, 46)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(17, 18)
        Me.Label105.TabIndex = 35
        Me.Label105.Text = "1."
        '
        'txt1
        '
        Me.txt1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt1.Location = New System.Drawing.Point(50, 46)
        Me.txt1.Name = "txt1"
        Me.txt1.Size = New System.Drawing.Size(141, 20)
        Me.txt1.TabIndex = 38
        '
        'txt2
        '
        Me.txt2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt2.Location = New System.Drawing.Point(50, 69)
        Me.txt2.Name = "txt2"
        Me.txt2.Size = New System.Drawing.Size(141, 20)
        Me.txt2.TabIndex = 39
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.Location = New System.Drawing.Point(27, 69)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(19, 18)
        Me.Label106.TabIndex = 36
        Me.Label106.Text = "2."
        '
        'txt3
        '
        Me.txt3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt3.Location = New System.Drawing.Point(50, 93)
        Me.txt3.Name = "txt3"
        Me.txt3.Size = New System.Drawing.Size(141, 20)
        Me.txt3.TabIndex = 40
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.Location = New System.Drawing.Point(27, 91)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(19, 18)
        Me.Label107.TabIndex = 37
        Me.Label107.Text = "3."
        '
        'lblStatus
        '
        Me.lblStatus.AutoSize = True
        Me.lblStatus.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatus.Location = New System.Drawing.Point(250, 5)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(54, 18)
        Me.lblStatus.TabIndex = 1016
        Me.lblStatus.Text = "Process"
        '
        'cboPrev
        '
        Me.cboPrev.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPrev.FormattingEnabled = True
        Me.cboPrev.Items.AddRange(New Object() {"Print", "Preview"})
        Me.cboPrev.Location = New System.Drawing.Point(597, 3)
        Me.cboPrev.Name = "cboPrev"
        Me.cboPrev.Size = New System.Drawing.Size(73, 21)
        Me.cboPrev.TabIndex = 1017
        '
        'cmdChart
        '
        Me.cmdChart.BackColor = System.Drawing.Color.Transparent
        Me.cmdChart.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdChart.Location = New System.Drawing.Point(484, 3)
        Me.cmdChart.Name = "cmdChart"
        Me.cmdChart.Size = New System.Drawing.Size(50, 23)
        Me.cmdChart.TabIndex = 1018
        Me.cmdChart.Text = "Chart"
        Me.cmdChart.UseVisualStyleBackColor = False
        '
        'cmdInvalup
        '
        Me.cmdInvalup.BackColor = System.Drawing.Color.Transparent
        Me.cmdInvalup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdInvalup.Location = New System.Drawing.Point(536, 3)
        Me.cmdInvalup.Name = "cmdInvalup"
        Me.cmdInvalup.Size = New System.Drawing.Size(59, 23)
        Me.cmdInvalup.TabIndex = 1019
        Me.cmdInvalup.Text = "Invalup"
        Me.cmdInvalup.UseVisualStyleBackColor = False
        '
        'cmdPrintCompletedReport
        '
        Me.cmdPrintCompletedReport.BackColor = System.Drawing.Color.Transparent
        Me.cmdPrintCompletedReport.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPrintCompletedReport.Location = New System.Drawing.Point(355, 3)
        Me.cmdPrintCompletedReport.Name = "cmdPrintCompletedReport"
        Me.cmdPrintCompletedReport.Size = New System.Drawing.Size(128, 23)
        Me.cmdPrintCompletedReport.TabIndex = 1020
        Me.cmdPrintCompletedReport.Text = "Print Completed Rpt"
        Me.cmdPrintCompletedReport.UseVisualStyleBackColor = False
        '
        'cmdRptUpdate
        '
        Me.cmdRptUpdate.BackColor = System.Drawing.Color.Transparent
        Me.cmdRptUpdate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRptUpdate.Location = New System.Drawing.Point(676, 4)
        Me.cmdRptUpdate.Name = "cmdRptUpdate"
        Me.cmdRptUpdate.Size = New System.Drawing.Size(25, 86)
        Me.cmdRptUpdate.TabIndex = 1021
        Me.cmdRptUpdate.Text = "UPDATE"
        Me.cmdRptUpdate.UseVisualStyleBackColor = False
        '
        'PanelCBC
        '
        Me.PanelCBC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelCBC.Controls.Add(Me.Label168)
        Me.PanelCBC.Controls.Add(Me.txtRemarkss)
        Me.PanelCBC.Controls.Add(Me.txtImmatureCells)
        Me.PanelCBC.Controls.Add(Me.Label136)
        Me.PanelCBC.Controls.Add(Me.Label111)
        Me.PanelCBC.Controls.Add(Me.txtPCT)
        Me.PanelCBC.Controls.Add(Me.Label112)
        Me.PanelCBC.Controls.Add(Me.Label113)
        Me.PanelCBC.Controls.Add(Me.txtMPV)
        Me.PanelCBC.Controls.Add(Me.txtPDW)
        Me.PanelCBC.Controls.Add(Me.Label114)
        Me.PanelCBC.Controls.Add(Me.txtMCHC)
        Me.PanelCBC.Controls.Add(Me.txtRDWCV)
        Me.PanelCBC.Controls.Add(Me.Label115)
        Me.PanelCBC.Controls.Add(Me.txtRDWSD)
        Me.PanelCBC.Controls.Add(Me.Label116)
        Me.PanelCBC.Controls.Add(Me.Label117)
        Me.PanelCBC.Controls.Add(Me.Label118)
        Me.PanelCBC.Controls.Add(Me.txtMCV)
        Me.PanelCBC.Controls.Add(Me.txtMCH)
        Me.PanelCBC.Controls.Add(Me.Label119)
        Me.PanelCBC.Controls.Add(Me.Label120)
        Me.PanelCBC.Controls.Add(Me.txtHaemoglobin)
        Me.PanelCBC.Controls.Add(Me.txtHCT)
        Me.PanelCBC.Controls.Add(Me.Label121)
        Me.PanelCBC.Controls.Add(Me.txtMonocytes)
        Me.PanelCBC.Controls.Add(Me.txtBasophils)
        Me.PanelCBC.Controls.Add(Me.Label122)
        Me.PanelCBC.Controls.Add(Me.txtAbnormalCells)
        Me.PanelCBC.Controls.Add(Me.Label123)
        Me.PanelCBC.Controls.Add(Me.Label124)
        Me.PanelCBC.Controls.Add(Me.txtLymphocytes)
        Me.PanelCBC.Controls.Add(Me.txtEosinophils)
        Me.PanelCBC.Controls.Add(Me.Label125)
        Me.PanelCBC.Controls.Add(Me.Label126)
        Me.PanelCBC.Controls.Add(Me.Label127)
        Me.PanelCBC.Controls.Add(Me.txtLeucocytes)
        Me.PanelCBC.Controls.Add(Me.txtPlatelets)
        Me.PanelCBC.Controls.Add(Me.Label128)
        Me.PanelCBC.Controls.Add(Me.txtPolymorphs)
        Me.PanelCBC.Controls.Add(Me.Label129)
        Me.PanelCBC.Controls.Add(Me.Label130)
        Me.PanelCBC.Controls.Add(Me.Label131)
        Me.PanelCBC.Controls.Add(Me.txtErythorcytes)
        Me.PanelCBC.Controls.Add(Me.Label132)
        Me.PanelCBC.Location = New System.Drawing.Point(11, 104)
        Me.PanelCBC.Name = "PanelCBC"
        Me.PanelCBC.Size = New System.Drawing.Size(690, 382)
        Me.PanelCBC.TabIndex = 1022
        Me.PanelCBC.Visible = False
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label168.Location = New System.Drawing.Point(321, 249)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(70, 18)
        Me.Label168.TabIndex = 82
        Me.Label168.Text = "Comments:"
        '
        'txtRemarkss
        '
        Me.txtRemarkss.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRemarkss.Location = New System.Drawing.Point(317, 274)
        Me.txtRemarkss.Multiline = True
        Me.txtRemarkss.Name = "txtRemarkss"
        Me.txtRemarkss.Size = New System.Drawing.Size(280, 49)
        Me.txtRemarkss.TabIndex = 81
        '
        'txtImmatureCells
        '
        Me.txtImmatureCells.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtImmatureCells.Location = New System.Drawing.Point(189, 249)
        Me.txtImmatureCells.Name = "txtImmatureCells"
        Me.txtImmatureCells.Size = New System.Drawing.Size(115, 20)
        Me.txtImmatureCells.TabIndex = 80
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label136.Location = New System.Drawing.Point(31, 252)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(98, 18)
        Me.Label136.TabIndex = 79
        Me.Label136.Text = "Immature Cells"
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.Location = New System.Drawing.Point(374, 223)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(32, 18)
        Me.Label111.TabIndex = 78
        Me.Label111.Text = "PCT"
        '
        'txtPCT
        '
        Me.txtPCT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPCT.Location = New System.Drawing.Point(483, 221)
        Me.txtPCT.Name = "txtPCT"
        Me.txtPCT.Size = New System.Drawing.Size(115, 20)
        Me.txtPCT.TabIndex = 76
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub
End Class
