<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRough
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PanelDrugs = New System.Windows.Forms.Panel()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.txtR26 = New System.Windows.Forms.TextBox()
        Me.txtR25 = New System.Windows.Forms.TextBox()
        Me.txtR24 = New System.Windows.Forms.TextBox()
        Me.txtR23 = New System.Windows.Forms.TextBox()
        Me.txtR22 = New System.Windows.Forms.TextBox()
        Me.txtR21 = New System.Windows.Forms.TextBox()
        Me.txtR20 = New System.Windows.Forms.TextBox()
        Me.txtR19 = New System.Windows.Forms.TextBox()
        Me.txtR18 = New System.Windows.Forms.TextBox()
        Me.txtR17 = New System.Windows.Forms.TextBox()
        Me.txtR16 = New System.Windows.Forms.TextBox()
        Me.txtR15 = New System.Windows.Forms.TextBox()
        Me.txtR14 = New System.Windows.Forms.TextBox()
        Me.txtR13 = New System.Windows.Forms.TextBox()
        Me.txtR12 = New System.Windows.Forms.TextBox()
        Me.txtR11 = New System.Windows.Forms.TextBox()
        Me.txtR10 = New System.Windows.Forms.TextBox()
        Me.txtR9 = New System.Windows.Forms.TextBox()
        Me.txtR8 = New System.Windows.Forms.TextBox()
        Me.txtR7 = New System.Windows.Forms.TextBox()
        Me.txtR6 = New System.Windows.Forms.TextBox()
        Me.txtR5 = New System.Windows.Forms.TextBox()
        Me.txtR4 = New System.Windows.Forms.TextBox()
        Me.txtR3 = New System.Windows.Forms.TextBox()
        Me.txtR2 = New System.Windows.Forms.TextBox()
        Me.txtR1 = New System.Windows.Forms.TextBox()
        Me.cbo26 = New System.Windows.Forms.ComboBox()
        Me.cbo25 = New System.Windows.Forms.ComboBox()
        Me.cbo24 = New System.Windows.Forms.ComboBox()
        Me.cbo23 = New System.Windows.Forms.ComboBox()
        Me.cbo22 = New System.Windows.Forms.ComboBox()
        Me.cbo21 = New System.Windows.Forms.ComboBox()
        Me.cbo20 = New System.Windows.Forms.ComboBox()
        Me.cbo19 = New System.Windows.Forms.ComboBox()
        Me.cbo18 = New System.Windows.Forms.ComboBox()
        Me.cbo17 = New System.Windows.Forms.ComboBox()
        Me.cbo16 = New System.Windows.Forms.ComboBox()
        Me.cbo15 = New System.Windows.Forms.ComboBox()
        Me.cbo14 = New System.Windows.Forms.ComboBox()
        Me.cbo13 = New System.Windows.Forms.ComboBox()
        Me.cbo12 = New System.Windows.Forms.ComboBox()
        Me.cbo11 = New System.Windows.Forms.ComboBox()
        Me.cbo10 = New System.Windows.Forms.ComboBox()
        Me.cbo9 = New System.Windows.Forms.ComboBox()
        Me.cbo8 = New System.Windows.Forms.ComboBox()
        Me.cbo7 = New System.Windows.Forms.ComboBox()
        Me.cbo6 = New System.Windows.Forms.ComboBox()
        Me.cbo5 = New System.Windows.Forms.ComboBox()
        Me.cbo4 = New System.Windows.Forms.ComboBox()
        Me.cbo3 = New System.Windows.Forms.ComboBox()
        Me.cbo2 = New System.Windows.Forms.ComboBox()
        Me.cbo1 = New System.Windows.Forms.ComboBox()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.txt24 = New System.Windows.Forms.TextBox()
        Me.txt25 = New System.Windows.Forms.TextBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.txt23 = New System.Windows.Forms.TextBox()
        Me.txt26 = New System.Windows.Forms.TextBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.txt20 = New System.Windows.Forms.TextBox()
        Me.txt21 = New System.Windows.Forms.TextBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.txt22 = New System.Windows.Forms.TextBox()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.txt17 = New System.Windows.Forms.TextBox()
        Me.txt18 = New System.Windows.Forms.TextBox()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.txt19 = New System.Windows.Forms.TextBox()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.txt14 = New System.Windows.Forms.TextBox()
        Me.txt15 = New System.Windows.Forms.TextBox()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.txt16 = New System.Windows.Forms.TextBox()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.txt11 = New System.Windows.Forms.TextBox()
        Me.txt12 = New System.Windows.Forms.TextBox()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.txt10 = New System.Windows.Forms.TextBox()
        Me.txt13 = New System.Windows.Forms.TextBox()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.txt7 = New System.Windows.Forms.TextBox()
        Me.txt8 = New System.Windows.Forms.TextBox()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.txt9 = New System.Windows.Forms.TextBox()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.txt4 = New System.Windows.Forms.TextBox()
        Me.txt5 = New System.Windows.Forms.TextBox()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.txt6 = New System.Windows.Forms.TextBox()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.txt1 = New System.Windows.Forms.TextBox()
        Me.txt2 = New System.Windows.Forms.TextBox()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.txt3 = New System.Windows.Forms.TextBox()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.PanelDrugs.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelDrugs
        '
        Me.PanelDrugs.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelDrugs.Controls.Add(Me.ComboBox1)
        Me.PanelDrugs.Controls.Add(Me.Label95)
        Me.PanelDrugs.Controls.Add(Me.ComboBox2)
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
        Me.PanelDrugs.Controls.Add(Me.Label94)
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
        Me.PanelDrugs.Controls.Add(Me.Label79)
        Me.PanelDrugs.Controls.Add(Me.txt16)
        Me.PanelDrugs.Controls.Add(Me.Label80)
        Me.PanelDrugs.Controls.Add(Me.Label81)
        Me.PanelDrugs.Controls.Add(Me.Label82)
        Me.PanelDrugs.Controls.Add(Me.txt11)
        Me.PanelDrugs.Controls.Add(Me.txt12)
        Me.PanelDrugs.Controls.Add(Me.Label83)
        Me.PanelDrugs.Controls.Add(Me.Label84)
        Me.PanelDrugs.Controls.Add(Me.txt10)
        Me.PanelDrugs.Controls.Add(Me.txt13)
        Me.PanelDrugs.Controls.Add(Me.Label85)
        Me.PanelDrugs.Controls.Add(Me.txt7)
        Me.PanelDrugs.Controls.Add(Me.txt8)
        Me.PanelDrugs.Controls.Add(Me.Label86)
        Me.PanelDrugs.Controls.Add(Me.txt9)
        Me.PanelDrugs.Controls.Add(Me.Label87)
        Me.PanelDrugs.Controls.Add(Me.Label88)
        Me.PanelDrugs.Controls.Add(Me.txt4)
        Me.PanelDrugs.Controls.Add(Me.txt5)
        Me.PanelDrugs.Controls.Add(Me.Label89)
        Me.PanelDrugs.Controls.Add(Me.txt6)
        Me.PanelDrugs.Controls.Add(Me.Label90)
        Me.PanelDrugs.Controls.Add(Me.Label91)
        Me.PanelDrugs.Controls.Add(Me.txt1)
        Me.PanelDrugs.Controls.Add(Me.txt2)
        Me.PanelDrugs.Controls.Add(Me.Label92)
        Me.PanelDrugs.Controls.Add(Me.txt3)
        Me.PanelDrugs.Controls.Add(Me.Label93)
        Me.PanelDrugs.Location = New System.Drawing.Point(22, 43)
        Me.PanelDrugs.Name = "PanelDrugs"
        Me.PanelDrugs.Size = New System.Drawing.Size(638, 400)
        Me.PanelDrugs.TabIndex = 27
        '
        'ComboBox1
        '
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(449, 19)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(169, 21)
        Me.ComboBox1.TabIndex = 583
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
        'ComboBox2
        '
        Me.ComboBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(151, 22)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(169, 21)
        Me.ComboBox2.TabIndex = 581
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
        Me.cbo26.Items.AddRange(New Object() {"Sensitive", "Resistent", "Not Used"})
        Me.cbo26.Location = New System.Drawing.Point(494, 343)
        Me.cbo26.Name = "cbo26"
        Me.cbo26.Size = New System.Drawing.Size(77, 21)
        Me.cbo26.TabIndex = 553
        '
        'cbo25
        '
        Me.cbo25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo25.FormattingEnabled = True
        Me.cbo25.Items.AddRange(New Object() {"Sensitive", "Resistent", "Not Used"})
        Me.cbo25.Location = New System.Drawing.Point(494, 317)
        Me.cbo25.Name = "cbo25"
        Me.cbo25.Size = New System.Drawing.Size(77, 21)
        Me.cbo25.TabIndex = 552
        '
        'cbo24
        '
        Me.cbo24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo24.FormattingEnabled = True
        Me.cbo24.Items.AddRange(New Object() {"Sensitive", "Resistent", "Not Used"})
        Me.cbo24.Location = New System.Drawing.Point(494, 291)
        Me.cbo24.Name = "cbo24"
        Me.cbo24.Size = New System.Drawing.Size(77, 21)
        Me.cbo24.TabIndex = 551
        '
        'cbo23
        '
        Me.cbo23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo23.FormattingEnabled = True
        Me.cbo23.Items.AddRange(New Object() {"Sensitive", "Resistent", "Not Used"})
        Me.cbo23.Location = New System.Drawing.Point(494, 266)
        Me.cbo23.Name = "cbo23"
        Me.cbo23.Size = New System.Drawing.Size(77, 21)
        Me.cbo23.TabIndex = 550
        '
        'cbo22
        '
        Me.cbo22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo22.FormattingEnabled = True
        Me.cbo22.Items.AddRange(New Object() {"Sensitive", "Resistent", "Not Used"})
        Me.cbo22.Location = New System.Drawing.Point(494, 241)
        Me.cbo22.Name = "cbo22"
        Me.cbo22.Size = New System.Drawing.Size(77, 21)
        Me.cbo22.TabIndex = 549
        '
        'cbo21
        '
        Me.cbo21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo21.FormattingEnabled = True
        Me.cbo21.Items.AddRange(New Object() {"Sensitive", "Resistent", "Not Used"})
        Me.cbo21.Location = New System.Drawing.Point(494, 216)
        Me.cbo21.Name = "cbo21"
        Me.cbo21.Size = New System.Drawing.Size(77, 21)
        Me.cbo21.TabIndex = 548
        '
        'cbo20
        '
        Me.cbo20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo20.FormattingEnabled = True
        Me.cbo20.Items.AddRange(New Object() {"Sensitive", "Resistent", "Not Used"})
        Me.cbo20.Location = New System.Drawing.Point(494, 191)
        Me.cbo20.Name = "cbo20"
        Me.cbo20.Size = New System.Drawing.Size(77, 21)
        Me.cbo20.TabIndex = 547
        '
        'cbo19
        '
        Me.cbo19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo19.FormattingEnabled = True
        Me.cbo19.Items.AddRange(New Object() {"Sensitive", "Resistent", "Not Used"})
        Me.cbo19.Location = New System.Drawing.Point(494, 167)
        Me.cbo19.Name = "cbo19"
        Me.cbo19.Size = New System.Drawing.Size(77, 21)
        Me.cbo19.TabIndex = 546
        '
        'cbo18
        '
        Me.cbo18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo18.FormattingEnabled = True
        Me.cbo18.Items.AddRange(New Object() {"Sensitive", "Resistent", "Not Used"})
        Me.cbo18.Location = New System.Drawing.Point(494, 142)
        Me.cbo18.Name = "cbo18"
        Me.cbo18.Size = New System.Drawing.Size(77, 21)
        Me.cbo18.TabIndex = 545
        '
        'cbo17
        '
        Me.cbo17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo17.FormattingEnabled = True
        Me.cbo17.Items.AddRange(New Object() {"Sensitive", "Resistent", "Not Used"})
        Me.cbo17.Location = New System.Drawing.Point(494, 118)
        Me.cbo17.Name = "cbo17"
        Me.cbo17.Size = New System.Drawing.Size(77, 21)
        Me.cbo17.TabIndex = 544
        '
        'cbo16
        '
        Me.cbo16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo16.FormattingEnabled = True
        Me.cbo16.Items.AddRange(New Object() {"Sensitive", "Resistent", "Not Used"})
        Me.cbo16.Location = New System.Drawing.Point(494, 93)
        Me.cbo16.Name = "cbo16"
        Me.cbo16.Size = New System.Drawing.Size(77, 21)
        Me.cbo16.TabIndex = 543
        '
        'cbo15
        '
        Me.cbo15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo15.FormattingEnabled = True
        Me.cbo15.Items.AddRange(New Object() {"Sensitive", "Resistent", "Not Used"})
        Me.cbo15.Location = New System.Drawing.Point(494, 70)
        Me.cbo15.Name = "cbo15"
        Me.cbo15.Size = New System.Drawing.Size(77, 21)
        Me.cbo15.TabIndex = 542
        '
        'cbo14
        '
        Me.cbo14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo14.FormattingEnabled = True
        Me.cbo14.Items.AddRange(New Object() {"Sensitive", "Resistent", "Not Used"})
        Me.cbo14.Location = New System.Drawing.Point(494, 46)
        Me.cbo14.Name = "cbo14"
        Me.cbo14.Size = New System.Drawing.Size(77, 21)
        Me.cbo14.TabIndex = 541
        '
        'cbo13
        '
        Me.cbo13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo13.FormattingEnabled = True
        Me.cbo13.Items.AddRange(New Object() {"Sensitive", "Resistent", "Not Used"})
        Me.cbo13.Location = New System.Drawing.Point(195, 343)
        Me.cbo13.Name = "cbo13"
        Me.cbo13.Size = New System.Drawing.Size(77, 21)
        Me.cbo13.TabIndex = 540
        '
        'cbo12
        '
        Me.cbo12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo12.FormattingEnabled = True
        Me.cbo12.Items.AddRange(New Object() {"Sensitive", "Resistent", "Not Used"})
        Me.cbo12.Location = New System.Drawing.Point(195, 317)
        Me.cbo12.Name = "cbo12"
        Me.cbo12.Size = New System.Drawing.Size(77, 21)
        Me.cbo12.TabIndex = 539
        '
        'cbo11
        '
        Me.cbo11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo11.FormattingEnabled = True
        Me.cbo11.Items.AddRange(New Object() {"Sensitive", "Resistent", "Not Used"})
        Me.cbo11.Location = New System.Drawing.Point(195, 290)
        Me.cbo11.Name = "cbo11"
        Me.cbo11.Size = New System.Drawing.Size(77, 21)
        Me.cbo11.TabIndex = 538
        '
        'cbo10
        '
        Me.cbo10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo10.FormattingEnabled = True
        Me.cbo10.Items.AddRange(New Object() {"Sensitive", "Resistent", "Not Used"})
        Me.cbo10.Location = New System.Drawing.Point(195, 265)
        Me.cbo10.Name = "cbo10"
        Me.cbo10.Size = New System.Drawing.Size(77, 21)
        Me.cbo10.TabIndex = 537
        '
        'cbo9
        '
        Me.cbo9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo9.FormattingEnabled = True
        Me.cbo9.Items.AddRange(New Object() {"Sensitive", "Resistent", "Not Used"})
        Me.cbo9.Location = New System.Drawing.Point(195, 240)
        Me.cbo9.Name = "cbo9"
        Me.cbo9.Size = New System.Drawing.Size(77, 21)
        Me.cbo9.TabIndex = 536
        '
        'cbo8
        '
        Me.cbo8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo8.FormattingEnabled = True
        Me.cbo8.Items.AddRange(New Object() {"Sensitive", "Resistent", "Not Used"})
        Me.cbo8.Location = New System.Drawing.Point(195, 215)
        Me.cbo8.Name = "cbo8"
        Me.cbo8.Size = New System.Drawing.Size(77, 21)
        Me.cbo8.TabIndex = 535
        '
        'cbo7
        '
        Me.cbo7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo7.FormattingEnabled = True
        Me.cbo7.Items.AddRange(New Object() {"Sensitive", "Resistent", "Not Used"})
        Me.cbo7.Location = New System.Drawing.Point(195, 190)
        Me.cbo7.Name = "cbo7"
        Me.cbo7.Size = New System.Drawing.Size(77, 21)
        Me.cbo7.TabIndex = 534
        '
        'cbo6
        '
        Me.cbo6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo6.FormattingEnabled = True
        Me.cbo6.Items.AddRange(New Object() {"Sensitive", "Resistent", "Not Used"})
        Me.cbo6.Location = New System.Drawing.Point(195, 166)
        Me.cbo6.Name = "cbo6"
        Me.cbo6.Size = New System.Drawing.Size(77, 21)
        Me.cbo6.TabIndex = 533
        '
        'cbo5
        '
        Me.cbo5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo5.FormattingEnabled = True
        Me.cbo5.Items.AddRange(New Object() {"Sensitive", "Resistent", "Not Used"})
        Me.cbo5.Location = New System.Drawing.Point(195, 141)
        Me.cbo5.Name = "cbo5"
        Me.cbo5.Size = New System.Drawing.Size(77, 21)
        Me.cbo5.TabIndex = 532
        '
        'cbo4
        '
        Me.cbo4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo4.FormattingEnabled = True
        Me.cbo4.Items.AddRange(New Object() {"Sensitive", "Resistent", "Not Used"})
        Me.cbo4.Location = New System.Drawing.Point(195, 117)
        Me.cbo4.Name = "cbo4"
        Me.cbo4.Size = New System.Drawing.Size(77, 21)
        Me.cbo4.TabIndex = 531
        '
        'cbo3
        '
        Me.cbo3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo3.FormattingEnabled = True
        Me.cbo3.Items.AddRange(New Object() {"Sensitive", "Resistent", "Not Used"})
        Me.cbo3.Location = New System.Drawing.Point(195, 92)
        Me.cbo3.Name = "cbo3"
        Me.cbo3.Size = New System.Drawing.Size(77, 21)
        Me.cbo3.TabIndex = 530
        '
        'cbo2
        '
        Me.cbo2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo2.FormattingEnabled = True
        Me.cbo2.Items.AddRange(New Object() {"Sensitive", "Resistent", "Not Used"})
        Me.cbo2.Location = New System.Drawing.Point(195, 69)
        Me.cbo2.Name = "cbo2"
        Me.cbo2.Size = New System.Drawing.Size(77, 21)
        Me.cbo2.TabIndex = 529
        '
        'cbo1
        '
        Me.cbo1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo1.FormattingEnabled = True
        Me.cbo1.Items.AddRange(New Object() {"Sensitive", "Resistent", "Not Used"})
        Me.cbo1.Location = New System.Drawing.Point(195, 45)
        Me.cbo1.Name = "cbo1"
        Me.cbo1.Size = New System.Drawing.Size(77, 21)
        Me.cbo1.TabIndex = 528
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.ForeColor = System.Drawing.Color.Maroon
        Me.Label94.Location = New System.Drawing.Point(165, -4)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(288, 23)
        Me.Label94.TabIndex = 527
        Me.Label94.Text = "Report on the examination of Drugs"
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
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(322, 69)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(25, 18)
        Me.Label79.TabIndex = 67
        Me.Label79.Text = "15."
        '
        'txt16
        '
        Me.txt16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt16.Location = New System.Drawing.Point(348, 93)
        Me.txt16.Name = "txt16"
        Me.txt16.Size = New System.Drawing.Size(141, 20)
        Me.txt16.TabIndex = 71
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.Location = New System.Drawing.Point(322, 91)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(25, 18)
        Me.Label80.TabIndex = 68
        Me.Label80.Text = "16."
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.Location = New System.Drawing.Point(25, 341)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(25, 18)
        Me.Label81.TabIndex = 65
        Me.Label81.Text = "13."
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.Location = New System.Drawing.Point(25, 317)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(25, 18)
        Me.Label82.TabIndex = 64
        Me.Label82.Text = "12."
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
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(25, 289)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(23, 18)
        Me.Label83.TabIndex = 61
        Me.Label83.Text = "11."
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(25, 266)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(25, 18)
        Me.Label84.TabIndex = 60
        Me.Label84.Text = "10."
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
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.Location = New System.Drawing.Point(28, 188)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(19, 18)
        Me.Label85.TabIndex = 48
        Me.Label85.Text = "7."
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
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.Location = New System.Drawing.Point(28, 215)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(19, 18)
        Me.Label86.TabIndex = 49
        Me.Label86.Text = "8."
        '
        'txt9
        '
        Me.txt9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt9.Location = New System.Drawing.Point(51, 240)
        Me.txt9.Name = "txt9"
        Me.txt9.Size = New System.Drawing.Size(141, 20)
        Me.txt9.TabIndex = 53
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.Location = New System.Drawing.Point(28, 242)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(19, 18)
        Me.Label87.TabIndex = 50
        Me.Label87.Text = "9."
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.Location = New System.Drawing.Point(27, 117)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(19, 18)
        Me.Label88.TabIndex = 42
        Me.Label88.Text = "4."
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
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.Location = New System.Drawing.Point(28, 141)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(19, 18)
        Me.Label89.TabIndex = 43
        Me.Label89.Text = "5."
        '
        'txt6
        '
        Me.txt6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt6.Location = New System.Drawing.Point(51, 166)
        Me.txt6.Name = "txt6"
        Me.txt6.Size = New System.Drawing.Size(141, 20)
        Me.txt6.TabIndex = 47
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.Location = New System.Drawing.Point(28, 164)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(19, 18)
        Me.Label90.TabIndex = 44
        Me.Label90.Text = "6."
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.Location = New System.Drawing.Point(27, 46)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(17, 18)
        Me.Label91.TabIndex = 35
        Me.Label91.Text = "1."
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
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.Location = New System.Drawing.Point(27, 69)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(19, 18)
        Me.Label92.TabIndex = 36
        Me.Label92.Text = "2."
        '
        'txt3
        '
        Me.txt3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt3.Location = New System.Drawing.Point(50, 93)
        Me.txt3.Name = "txt3"
        Me.txt3.Size = New System.Drawing.Size(141, 20)
        Me.txt3.TabIndex = 40
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.Location = New System.Drawing.Point(27, 91)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(19, 18)
        Me.Label93.TabIndex = 37
        Me.Label93.Text = "3."
        '
        'frmRough
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(695, 529)
        Me.Controls.Add(Me.PanelDrugs)
        Me.Name = "frmRough"
        Me.Text = "frmRough"
        Me.PanelDrugs.ResumeLayout(False)
        Me.PanelDrugs.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelDrugs As System.Windows.Forms.Panel
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents txt24 As System.Windows.Forms.TextBox
    Friend WithEvents txt25 As System.Windows.Forms.TextBox
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents txt23 As System.Windows.Forms.TextBox
    Friend WithEvents txt26 As System.Windows.Forms.TextBox
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents txt20 As System.Windows.Forms.TextBox
    Friend WithEvents txt21 As System.Windows.Forms.TextBox
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents txt22 As System.Windows.Forms.TextBox
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents txt17 As System.Windows.Forms.TextBox
    Friend WithEvents txt18 As System.Windows.Forms.TextBox
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents txt19 As System.Windows.Forms.TextBox
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents txt14 As System.Windows.Forms.TextBox
    Friend WithEvents txt15 As System.Windows.Forms.TextBox
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents txt16 As System.Windows.Forms.TextBox
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents txt11 As System.Windows.Forms.TextBox
    Friend WithEvents txt12 As System.Windows.Forms.TextBox
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents txt10 As System.Windows.Forms.TextBox
    Friend WithEvents txt13 As System.Windows.Forms.TextBox
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents txt7 As System.Windows.Forms.TextBox
    Friend WithEvents txt8 As System.Windows.Forms.TextBox
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents txt9 As System.Windows.Forms.TextBox
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents txt4 As System.Windows.Forms.TextBox
    Friend WithEvents txt5 As System.Windows.Forms.TextBox
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents txt6 As System.Windows.Forms.TextBox
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents txt1 As System.Windows.Forms.TextBox
    Friend WithEvents txt2 As System.Windows.Forms.TextBox
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents txt3 As System.Windows.Forms.TextBox
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents cbo2 As System.Windows.Forms.ComboBox
    Friend WithEvents cbo1 As System.Windows.Forms.ComboBox
    Friend WithEvents txtR26 As System.Windows.Forms.TextBox
    Friend WithEvents txtR25 As System.Windows.Forms.TextBox
    Friend WithEvents txtR24 As System.Windows.Forms.TextBox
    Friend WithEvents txtR23 As System.Windows.Forms.TextBox
    Friend WithEvents txtR22 As System.Windows.Forms.TextBox
    Friend WithEvents txtR21 As System.Windows.Forms.TextBox
    Friend WithEvents txtR20 As System.Windows.Forms.TextBox
    Friend WithEvents txtR19 As System.Windows.Forms.TextBox
    Friend WithEvents txtR18 As System.Windows.Forms.TextBox
    Friend WithEvents txtR17 As System.Windows.Forms.TextBox
    Friend WithEvents txtR16 As System.Windows.Forms.TextBox
    Friend WithEvents txtR15 As System.Windows.Forms.TextBox
    Friend WithEvents txtR14 As System.Windows.Forms.TextBox
    Friend WithEvents txtR13 As System.Windows.Forms.TextBox
    Friend WithEvents txtR12 As System.Windows.Forms.TextBox
    Friend WithEvents txtR11 As System.Windows.Forms.TextBox
    Friend WithEvents txtR10 As System.Windows.Forms.TextBox
    Friend WithEvents txtR9 As System.Windows.Forms.TextBox
    Friend WithEvents txtR8 As System.Windows.Forms.TextBox
    Friend WithEvents txtR7 As System.Windows.Forms.TextBox
    Friend WithEvents txtR6 As System.Windows.Forms.TextBox
    Friend WithEvents txtR5 As System.Windows.Forms.TextBox
    Friend WithEvents txtR4 As System.Windows.Forms.TextBox
    Friend WithEvents txtR3 As System.Windows.Forms.TextBox
    Friend WithEvents txtR2 As System.Windows.Forms.TextBox
    Friend WithEvents txtR1 As System.Windows.Forms.TextBox
    Friend WithEvents cbo26 As System.Windows.Forms.ComboBox
    Friend WithEvents cbo25 As System.Windows.Forms.ComboBox
    Friend WithEvents cbo24 As System.Windows.Forms.ComboBox
    Friend WithEvents cbo23 As System.Windows.Forms.ComboBox
    Friend WithEvents cbo22 As System.Windows.Forms.ComboBox
    Friend WithEvents cbo21 As System.Windows.Forms.ComboBox
    Friend WithEvents cbo20 As System.Windows.Forms.ComboBox
    Friend WithEvents cbo19 As System.Windows.Forms.ComboBox
    Friend WithEvents cbo18 As System.Windows.Forms.ComboBox
    Friend WithEvents cbo17 As System.Windows.Forms.ComboBox
    Friend WithEvents cbo16 As System.Windows.Forms.ComboBox
    Friend WithEvents cbo15 As System.Windows.Forms.ComboBox
    Friend WithEvents cbo14 As System.Windows.Forms.ComboBox
    Friend WithEvents cbo13 As System.Windows.Forms.ComboBox
    Friend WithEvents cbo12 As System.Windows.Forms.ComboBox
    Friend WithEvents cbo11 As System.Windows.Forms.ComboBox
    Friend WithEvents cbo10 As System.Windows.Forms.ComboBox
    Friend WithEvents cbo9 As System.Windows.Forms.ComboBox
    Friend WithEvents cbo8 As System.Windows.Forms.ComboBox
    Friend WithEvents cbo7 As System.Windows.Forms.ComboBox
    Friend WithEvents cbo6 As System.Windows.Forms.ComboBox
    Friend WithEvents cbo5 As System.Windows.Forms.ComboBox
    Friend WithEvents cbo4 As System.Windows.Forms.ComboBox
    Friend WithEvents cbo3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label96 As System.Windows.Forms.Label
End Class
