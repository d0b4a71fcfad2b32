Partial Class frmRemarksEntry1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRemarksEntry1))
        Me.Label6 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.cboRD10 = New System.Windows.Forms.ComboBox
        Me.cboRD9 = New System.Windows.Forms.ComboBox
        Me.cboRD8 = New System.Windows.Forms.ComboBox
        Me.cboRD7 = New System.Windows.Forms.ComboBox
        Me.cboRD6 = New System.Windows.Forms.ComboBox
        Me.cboRD5 = New System.Windows.Forms.ComboBox
        Me.cboRD4 = New System.Windows.Forms.ComboBox
        Me.cboRD3 = New System.Windows.Forms.ComboBox
        Me.cboRD2 = New System.Windows.Forms.ComboBox
        Me.cboRD1 = New System.Windows.Forms.ComboBox
        Me.lblR10 = New System.Windows.Forms.Label
        Me.cboR10 = New System.Windows.Forms.ComboBox
        Me.lblRH10 = New System.Windows.Forms.Label
        Me.lblR9 = New System.Windows.Forms.Label
        Me.cboR9 = New System.Windows.Forms.ComboBox
        Me.lblRH9 = New System.Windows.Forms.Label
        Me.lblR8 = New System.Windows.Forms.Label
        Me.lblR7 = New System.Windows.Forms.Label
        Me.lblR6 = New System.Windows.Forms.Label
        Me.lblR5 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.lblR4 = New System.Windows.Forms.Label
        Me.lblR3 = New System.Windows.Forms.Label
        Me.cboExamType = New System.Windows.Forms.ComboBox
        Me.lblR2 = New System.Windows.Forms.Label
        Me.lblR1 = New System.Windows.Forms.Label
        Me.cboR8 = New System.Windows.Forms.ComboBox
        Me.lblRH8 = New System.Windows.Forms.Label
        Me.cboR7 = New System.Windows.Forms.ComboBox
        Me.lblRH7 = New System.Windows.Forms.Label
        Me.cboR6 = New System.Windows.Forms.ComboBox
        Me.lblRH6 = New System.Windows.Forms.Label
        Me.cboR5 = New System.Windows.Forms.ComboBox
        Me.lblRH5 = New System.Windows.Forms.Label
        Me.cboR4 = New System.Windows.Forms.ComboBox
        Me.lblRH4 = New System.Windows.Forms.Label
        Me.cboR3 = New System.Windows.Forms.ComboBox
        Me.lblRH3 = New System.Windows.Forms.Label
        Me.cboR2 = New System.Windows.Forms.ComboBox
        Me.lblRH2 = New System.Windows.Forms.Label
        Me.cboR1 = New System.Windows.Forms.ComboBox
        Me.lblRH1 = New System.Windows.Forms.Label
        Me.cboSection = New System.Windows.Forms.ComboBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtRollNo = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.cboClass = New System.Windows.Forms.ComboBox
        Me.txtName = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtAdmNo = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.cboSubject = New System.Windows.Forms.ComboBox
        Me.txtMarks = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtEntryNo = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmdSubmit = New System.Windows.Forms.Button
        Me.cmdNew = New System.Windows.Forms.Button
        Me.cmdExit = New System.Windows.Forms.Button
        Me.lblMsg = New System.Windows.Forms.Label
        Me.cboUpdate = New System.Windows.Forms.ComboBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.cboRD16 = New System.Windows.Forms.ComboBox
        Me.lblR16 = New System.Windows.Forms.Label
        Me.cboR16 = New System.Windows.Forms.ComboBox
        Me.lblRH16 = New System.Windows.Forms.Label
        Me.cboRD15 = New System.Windows.Forms.ComboBox
        Me.cboRD14 = New System.Windows.Forms.ComboBox
        Me.cboRD13 = New System.Windows.Forms.ComboBox
        Me.cboRD12 = New System.Windows.Forms.ComboBox
        Me.cboRD11 = New System.Windows.Forms.ComboBox
        Me.lblR15 = New System.Windows.Forms.Label
        Me.lblR14 = New System.Windows.Forms.Label
        Me.lblR13 = New System.Windows.Forms.Label
        Me.lblR12 = New System.Windows.Forms.Label
        Me.lblR11 = New System.Windows.Forms.Label
        Me.cboR15 = New System.Windows.Forms.ComboBox
        Me.lblRH15 = New System.Windows.Forms.Label
        Me.cboR14 = New System.Windows.Forms.ComboBox
        Me.lblRH14 = New System.Windows.Forms.Label
        Me.cboR13 = New System.Windows.Forms.ComboBox
        Me.lblRH13 = New System.Windows.Forms.Label
        Me.cboR12 = New System.Windows.Forms.ComboBox
        Me.lblRH12 = New System.Windows.Forms.Label
        Me.cboR11 = New System.Windows.Forms.ComboBox
        Me.lblRH11 = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(224, 45)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(89, 18)
        Me.Label6.TabIndex = 36
        Me.Label6.Text = "Admission No"
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.cboRD10)
        Me.Panel1.Controls.Add(Me.cboRD9)
        Me.Panel1.Controls.Add(Me.cboRD8)
        Me.Panel1.Controls.Add(Me.cboRD7)
        Me.Panel1.Controls.Add(Me.cboRD6)
        Me.Panel1.Controls.Add(Me.cboRD5)
        Me.Panel1.Controls.Add(Me.cboRD4)
        Me.Panel1.Controls.Add(Me.cboRD3)
        Me.Panel1.Controls.Add(Me.cboRD2)
        Me.Panel1.Controls.Add(Me.cboRD1)
        Me.Panel1.Controls.Add(Me.lblR10)
        Me.Panel1.Controls.Add(Me.cboR10)
        Me.Panel1.Controls.Add(Me.lblRH10)
        Me.Panel1.Controls.Add(Me.lblR9)
        Me.Panel1.Controls.Add(Me.cboR9)
        Me.Panel1.Controls.Add(Me.lblRH9)
        Me.Panel1.Controls.Add(Me.lblR8)
        Me.Panel1.Controls.Add(Me.lblR7)
        Me.Panel1.Controls.Add(Me.lblR6)
        Me.Panel1.Controls.Add(Me.lblR5)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.lblR4)
        Me.Panel1.Controls.Add(Me.lblR3)
        Me.Panel1.Controls.Add(Me.cboExamType)
        Me.Panel1.Controls.Add(Me.lblR2)
        Me.Panel1.Controls.Add(Me.lblR1)
        Me.Panel1.Controls.Add(Me.cboR8)
        Me.Panel1.Controls.Add(Me.lblRH8)
        Me.Panel1.Controls.Add(Me.cboR7)
        Me.Panel1.Controls.Add(Me.lblRH7)
        Me.Panel1.Controls.Add(Me.cboR6)
        Me.Panel1.Controls.Add(Me.lblRH6)
        Me.Panel1.Controls.Add(Me.cboR5)
        Me.Panel1.Controls.Add(Me.lblRH5)
        Me.Panel1.Controls.Add(Me.cboR4)
        Me.Panel1.Controls.Add(Me.lblRH4)
        Me.Panel1.Controls.Add(Me.cboR3)
        Me.Panel1.Controls.Add(Me.lblRH3)
        Me.Panel1.Controls.Add(Me.cboR2)
        Me.Panel1.Controls.Add(Me.lblRH2)
        Me.Panel1.Controls.Add(Me.cboR1)
        Me.Panel1.Controls.Add(Me.lblRH1)
        Me.Panel1.Controls.Add(Me.cboSection)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.txtRollNo)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.cboClass)
        Me.Panel1.Controls.Add(Me.txtName)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.txtAdmNo)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Location = New System.Drawing.Point(39, 36)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(917, 405)
        Me.Panel1.TabIndex = 47
        '
        'cboRD10
        '
        Me.cboRD10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboRD10.FormattingEnabled = True
        Me.cboRD10.Items.AddRange(New Object() {"A+", "A", "B+", "B", "C", "D", "E"})
        Me.cboRD10.Location = New System.Drawing.Point(522, 369)
        Me.cboRD10.Name = "cboRD10"
        Me.cboRD10.Size = New System.Drawing.Size(381, 21)
        Me.cboRD10.TabIndex = 662
        Me.cboRD10.Visible = False
        '
        'cboRD9
        '
        Me.cboRD9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboRD9.FormattingEnabled = True
        Me.cboRD9.Items.AddRange(New Object() {"A+", "A", "B+", "B", "C", "D", "E"})
        Me.cboRD9.Location = New System.Drawing.Point(522, 342)
        Me.cboRD9.Name = "cboRD9"
        Me.cboRD9.Size = New System.Drawing.Size(381, 21)
        Me.cboRD9.TabIndex = 661
        Me.cboRD9.Visible = False
        '
        'cboRD8
        '
        Me.cboRD8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboRD8.FormattingEnabled = True
        Me.cboRD8.Items.AddRange(New Object() {"A+", "A", "B+", "B", "C", "D", "E"})
        Me.cboRD8.Location = New System.Drawing.Point(522, 315)
        Me.cboRD8.Name = "cboRD8"
        Me.cboRD8.Size = New System.Drawing.Size(381, 21)
        Me.cboRD8.TabIndex = 660
        Me.cboRD8.Visible = False
        '
        'cboRD7
        '
        Me.cboRD7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboRD7.FormattingEnabled = True
        Me.cboRD7.Items.AddRange(New Object() {"A+", "A", "B+", "B", "C", "D", "E"})
        Me.cboRD7.Location = New System.Drawing.Point(522, 288)
        Me.cboRD7.Name = "cboRD7"
        Me.cboRD7.Size = New System.Drawing.Size(381, 21)
        Me.cboRD7.TabIndex = 659
        Me.cboRD7.Visible = False
        '
        'cboRD6
        '
        Me.cboRD6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboRD6.FormattingEnabled = True
        Me.cboRD6.Items.AddRange(New Object() {"A+", "A", "B+", "B", "C", "D", "E"})
        Me.cboRD6.Location = New System.Drawing.Point(522, 261)
        Me.cboRD6.Name = "cboRD6"
        Me.cboRD6.Size = New System.Drawing.Size(381, 21)
        Me.cboRD6.TabIndex = 658
        Me.cboRD6.Visible = False
        '
        'cboRD5
        '
        Me.cboRD5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboRD5.FormattingEnabled = True
        Me.cboRD5.Items.AddRange(New Object() {"A+", "A", "B+", "B", "C", "D", "E"})
        Me.cboRD5.Location = New System.Drawing.Point(522, 234)
        Me.cboRD5.Name = "cboRD5"
        Me.cboRD5.Size = New System.Drawing.Size(381, 21)
        Me.cboRD5.TabIndex = 657
        Me.cboRD5.Visible = False
        '
        'cboRD4
        '
        Me.cboRD4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboRD4.FormattingEnabled = True
        Me.cboRD4.Items.AddRange(New Object() {"A+", "A", "B+", "B", "C", "D", "E"})
        Me.cboRD4.Location = New System.Drawing.Point(522, 207)
        Me.cboRD4.Name = "cboRD4"
        Me.cboRD4.Size = New System.Drawing.Size(381, 21)
        Me.cboRD4.TabIndex = 656
        Me.cboRD4.Visible = False
        '
        'cboRD3
        '
        Me.cboRD3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboRD3.FormattingEnabled = True
        Me.cboRD3.Items.AddRange(New Object() {"A+", "A", "B+", "B", "C", "D", "E"})
        Me.cboRD3.Location = New System.Drawing.Point(522, 180)
        Me.cboRD3.Name = "cboRD3"
        Me.cboRD3.Size = New System.Drawing.Size(381, 21)
        Me.cboRD3.TabIndex = 655
        Me.cboRD3.Visible = False
        '
        'cboRD2
        '
        Me.cboRD2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboRD2.FormattingEnabled = True
        Me.cboRD2.Items.AddRange(New Object() {"A+", "A", "B+", "B", "C", "D", "E"})
        Me.cboRD2.Location = New System.Drawing.Point(522, 153)
        Me.cboRD2.Name = "cboRD2"
        Me.cboRD2.Size = New System.Drawing.Size(381, 21)
        Me.cboRD2.TabIndex = 654
        Me.cboRD2.Visible = False
        '
        'cboRD1
        '
        Me.cboRD1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboRD1.FormattingEnabled = True
        Me.cboRD1.Items.AddRange(New Object() {"A+", "A", "B+", "B", "C", "D", "E"})
        Me.cboRD1.Location = New System.Drawing.Point(522, 126)
        Me.cboRD1.Name = "cboRD1"
        Me.cboRD1.Size = New System.Drawing.Size(381, 21)
        Me.cboRD1.TabIndex = 653
        Me.cboRD1.Visible = False
        '
        'lblR10
        '
        Me.lblR10.AutoSize = True
        Me.lblR10.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblR10.Location = New System.Drawing.Point(20, 369)
        Me.lblR10.Name = "lblR10"
        Me.lblR10.Size = New System.Drawing.Size(22, 18)
        Me.lblR10.TabIndex = 652
        Me.lblR10.Text = "10"
        Me.lblR10.Visible = False
        '
        'cboR10
        '
        Me.cboR10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboR10.FormattingEnabled = True
        Me.cboR10.Items.AddRange(New Object() {"A+", "A", "B+", "B", "C", "D", "E"})
        Me.cboR10.Location = New System.Drawing.Point(462, 369)
        Me.cboR10.Name = "cboR10"
        Me.cboR10.Size = New System.Drawing.Size(54, 21)
        Me.cboR10.TabIndex = 650
        Me.cboR10.Visible = False
        '
        'lblRH10
        '
        Me.lblRH10.AutoSize = True
        Me.lblRH10.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRH10.Location = New System.Drawing.Point(80, 369)
        Me.lblRH10.Name = "lblRH10"
        Me.lblRH10.Size = New System.Drawing.Size(30, 18)
        Me.lblRH10.TabIndex = 651
        Me.lblRH10.Text = "R10"
        Me.lblRH10.Visible = False
        '
        'lblR9
        '
        Me.lblR9.AutoSize = True
        Me.lblR9.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblR9.Location = New System.Drawing.Point(20, 342)
        Me.lblR9.Name = "lblR9"
        Me.lblR9.Size = New System.Drawing.Size(16, 18)
        Me.lblR9.TabIndex = 649
        Me.lblR9.Text = "9"
        Me.lblR9.Visible = False
        '
        'cboR9
        '
        Me.cboR9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboR9.FormattingEnabled = True
        Me.cboR9.Items.AddRange(New Object() {"A+", "A", "B+", "B", "C", "D", "E"})
        Me.cboR9.Location = New System.Drawing.Point(462, 342)
        Me.cboR9.Name = "cboR9"
        Me.cboR9.Size = New System.Drawing.Size(54, 21)
        Me.cboR9.TabIndex = 647
        Me.cboR9.Visible = False
        '
        'lblRH9
        '
        Me.lblRH9.AutoSize = True
        Me.lblRH9.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRH9.Location = New System.Drawing.Point(80, 342)
        Me.lblRH9.Name = "lblRH9"
        Me.lblRH9.Size = New System.Drawing.Size(24, 18)
        Me.lblRH9.TabIndex = 648
        Me.lblRH9.Text = "R9"
        Me.lblRH9.Visible = False
        '
        'lblR8
        '
        Me.lblR8.AutoSize = True
        Me.lblR8.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblR8.Location = New System.Drawing.Point(20, 315)
        Me.lblR8.Name = "lblR8"
        Me.lblR8.Size = New System.Drawing.Size(16, 18)
        Me.lblR8.TabIndex = 646
        Me.lblR8.Text = "8"
        Me.lblR8.Visible = False
        '
        'lblR7
        '
        Me.lblR7.AutoSize = True
        Me.lblR7.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblR7.Location = New System.Drawing.Point(20, 288)
        Me.lblR7.Name = "lblR7"
        Me.lblR7.Size = New System.Drawing.Size(16, 18)
        Me.lblR7.TabIndex = 645
        Me.lblR7.Text = "7"
        Me.lblR7.Visible = False
        '
        'lblR6
        '
        Me.lblR6.AutoSize = True
        Me.lblR6.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblR6.Location = New System.Drawing.Point(20, 261)
        Me.lblR6.Name = "lblR6"
        Me.lblR6.Size = New System.Drawing.Size(16, 18)
        Me.lblR6.TabIndex = 644
        Me.lblR6.Text = "6"
        Me.lblR6.Visible = False
        '
        'lblR5
        '
        Me.lblR5.AutoSize = True
        Me.lblR5.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblR5.Location = New System.Drawing.Point(20, 234)
        Me.lblR5.Name = "lblR5"
        Me.lblR5.Size = New System.Drawing.Size(16, 18)
        Me.lblR5.TabIndex = 643
        Me.lblR5.Text = "5"
        Me.lblR5.Visible = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(16, 10)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(81, 18)
        Me.Label8.TabIndex = 613
        Me.Label8.Text = "Examination"
        '
        'lblR4
        '
        Me.lblR4.AutoSize = True
        Me.lblR4.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblR4.Location = New System.Drawing.Point(20, 207)
        Me.lblR4.Name = "lblR4"
        Me.lblR4.Size = New System.Drawing.Size(16, 18)
        Me.lblR4.TabIndex = 642
        Me.lblR4.Text = "4"
        Me.lblR4.Visible = False
        '
        'lblR3
        '
        Me.lblR3.AutoSize = True
        Me.lblR3.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblR3.Location = New System.Drawing.Point(20, 180)
        Me.lblR3.Name = "lblR3"
        Me.lblR3.Size = New System.Drawing.Size(16, 18)
        Me.lblR3.TabIndex = 641
        Me.lblR3.Text = "3"
        Me.lblR3.Visible = False
        '
        'cboExamType
        '
        Me.cboExamType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboExamType.FormattingEnabled = True
        Me.cboExamType.Location = New System.Drawing.Point(118, 10)
        Me.cboExamType.Name = "cboExamType"
        Me.cboExamType.Size = New System.Drawing.Size(224, 21)
        Me.cboExamType.TabIndex = 611
        '
        'lblR2
        '
        Me.lblR2.AutoSize = True
        Me.lblR2.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblR2.Location = New System.Drawing.Point(20, 153)
        Me.lblR2.Name = "lblR2"
        Me.lblR2.Size = New System.Drawing.Size(16, 18)
        Me.lblR2.TabIndex = 640
        Me.lblR2.Text = "2"
        Me.lblR2.Visible = False
        '
        'lblR1
        '
        Me.lblR1.AutoSize = True
        Me.lblR1.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblR1.Location = New System.Drawing.Point(20, 126)
        Me.lblR1.Name = "lblR1"
        Me.lblR1.Size = New System.Drawing.Size(14, 18)
        Me.lblR1.TabIndex = 639
        Me.lblR1.Text = "1"
        Me.lblR1.Visible = False
        '
        'cboR8
        '
        Me.cboR8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboR8.FormattingEnabled = True
        Me.cboR8.Items.AddRange(New Object() {"A+", "A", "B+", "B", "C", "D", "E"})
        Me.cboR8.Location = New System.Drawing.Point(462, 315)
        Me.cboR8.Name = "cboR8"
        Me.cboR8.Size = New System.Drawing.Size(54, 21)
        Me.cboR8.TabIndex = 637
        Me.cboR8.Visible = False
        '
        'lblRH8
        '
        Me.lblRH8.AutoSize = True
        Me.lblRH8.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRH8.Location = New System.Drawing.Point(80, 315)
        Me.lblRH8.Name = "lblRH8"
        Me.lblRH8.Size = New System.Drawing.Size(24, 18)
        Me.lblRH8.TabIndex = 638
        Me.lblRH8.Text = "R8"
        Me.lblRH8.Visible = False
        '
        'cboR7
        '
        Me.cboR7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboR7.FormattingEnabled = True
        Me.cboR7.Items.AddRange(New Object() {"A+", "A", "B+", "B", "C", "D", "E"})
        Me.cboR7.Location = New System.Drawing.Point(462, 288)
        Me.cboR7.Name = "cboR7"
        Me.cboR7.Size = New System.Drawing.Size(54, 21)
        Me.cboR7.TabIndex = 635
        Me.cboR7.Visible = False
        '
        'lblRH7
        '
        Me.lblRH7.AutoSize = True
        Me.lblRH7.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRH7.Location = New System.Drawing.Point(80, 288)
        Me.lblRH7.Name = "lblRH7"
        Me.lblRH7.Size = New System.Drawing.Size(24, 18)
        Me.lblRH7.TabIndex = 636
        Me.lblRH7.Text = "R7"
        Me.lblRH7.Visible = False
        '
        'cboR6
        '
        Me.cboR6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboR6.FormattingEnabled = True
        Me.cboR6.Items.AddRange(New Object() {"A+", "A", "B+", "B", "C", "D", "E"})
        Me.cboR6.Location = New System.Drawing.Point(462, 261)
        Me.cboR6.Name = "cboR6"
        Me.cboR6.Size = New System.Drawing.Size(54, 21)
        Me.cboR6.TabIndex = 633
        Me.cboR6.Visible = False
        '
        'lblRH6
        '
        Me.lblRH6.AutoSize = True
        Me.lblRH6.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRH6.Location = New System.Drawing.Point(80, 261)
        Me.lblRH6.Name = "lblRH6"
        Me.lblRH6.Size = New System.Drawing.Size(24, 18)
        Me.lblRH6.TabIndex = 634
        Me.lblRH6.Text = "R6"
        Me.lblRH6.Visible = False
        '
        'cboR5
        '
        Me.cboR5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboR5.FormattingEnabled = True
        Me.cboR5.Items.AddRange(New Object() {"A+", "A", "B+", "B", "C", "D", "E"})
        Me.cboR5.Location = New System.Drawing.Point(462, 234)
        Me.cboR5.Name = "cboR5"
        Me.cboR5.Size = New System.Drawing.Size(54, 21)
        Me.cboR5.TabIndex = 631
        Me.cboR5.Visible = False
        '
        'lblRH5
        '
        Me.lblRH5.AutoSize = True
        Me.lblRH5.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRH5.Location = New System.Drawing.Point(80, 234)
        Me.lblRH5.Name = "lblRH5"
        Me.lblRH5.Size = New System.Drawing.Size(24, 18)
        Me.lblRH5.TabIndex = 632
        Me.lblRH5.Text = "R5"
        Me.lblRH5.Visible = False
        '
        'cboR4
        '
        Me.cboR4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboR4.FormattingEnabled = True
        Me.cboR4.Items.AddRange(New Object() {"A+", "A", "B+", "B", "C", "D", "E"})
        Me.cboR4.Location = New System.Drawing.Point(462, 207)
        Me.cboR4.Name = "cboR4"
        Me.cboR4.Size = New System.Drawing.Size(54, 21)
        Me.cboR4.TabIndex = 629
        Me.cboR4.Visible = False
        '
        'lblRH4
        '
        Me.lblRH4.AutoSize = True
        Me.lblRH4.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRH4.Location = New System.Drawing.Point(80, 207)
        Me.lblRH4.Name = "lblRH4"
        Me.lblRH4.Size = New System.Drawing.Size(24, 18)
        Me.lblRH4.TabIndex = 630
        Me.lblRH4.Text = "R4"
        Me.lblRH4.Visible = False
        '
        'cboR3
        '
        Me.cboR3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboR3.FormattingEnabled = True
        Me.cboR3.Items.AddRange(New Object() {"A+", "A", "B+", "B", "C", "D", "E"})
        Me.cboR3.Location = New System.Drawing.Point(462, 180)
        Me.cboR3.Name = "cboR3"
        Me.cboR3.Size = New System.Drawing.Size(54, 21)
        Me.cboR3.TabIndex = 627
        Me.cboR3.Visible = False
        '
        'lblRH3
        '
        Me.lblRH3.AutoSize = True
        Me.lblRH3.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRH3.Location = New System.Drawing.Point(80, 180)
        Me.lblRH3.Name = "lblRH3"
        Me.lblRH3.Size = New System.Drawing.Size(24, 18)
        Me.lblRH3.TabIndex = 628
        Me.lblRH3.Text = "R3"
        Me.lblRH3.Visible = False
        '
        'cboR2
        '
        Me.cboR2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboR2.FormattingEnabled = True
        Me.cboR2.Items.AddRange(New Object() {"A+", "A", "B+", "B", "C", "D", "E"})
        Me.cboR2.Location = New System.Drawing.Point(462, 153)
        Me.cboR2.Name = "cboR2"
        Me.cboR2.Size = New System.Drawing.Size(54, 21)
        Me.cboR2.TabIndex = 625
        Me.cboR2.Visible = False
        '
        'lblRH2
        '
        Me.lblRH2.AutoSize = True
        Me.lblRH2.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRH2.Location = New System.Drawing.Point(80, 153)
        Me.lblRH2.Name = "lblRH2"
        Me.lblRH2.Size = New System.Drawing.Size(24, 18)
        Me.lblRH2.TabIndex = 626
        Me.lblRH2.Text = "R2"
        Me.lblRH2.Visible = False
        '
        'cboR1
        '
        Me.cboR1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cboR1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboR1.FormattingEnabled = True
        Me.cboR1.Items.AddRange(New Object() {"A+", "A", "B+", "B", "C", "D", "E"})
        Me.cboR1.Location = New System.Drawing.Point(462, 126)
        Me.cboR1.Name = "cboR1"
        Me.cboR1.Size = New System.Drawing.Size(54, 21)
        Me.cboR1.TabIndex = 623
        Me.cboR1.Visible = False
        '
        'lblRH1
        '
        Me.lblRH1.AutoSize = True
        Me.lblRH1.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRH1.Location = New System.Drawing.Point(80, 126)
        Me.lblRH1.Name = "lblRH1"
        Me.lblRH1.Size = New System.Drawing.Size(22, 18)
        Me.lblRH1.TabIndex = 624
        Me.lblRH1.Text = "R1"
        Me.lblRH1.Visible = False
        '
        'cboSection
        '
        Me.cboSection.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboSection.FormattingEnabled = True
        Me.cboSection.Location = New System.Drawing.Point(83, 69)
        Me.cboSection.Name = "cboSection"
        Me.cboSection.Size = New System.Drawing.Size(54, 21)
        Me.cboSection.TabIndex = 621
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(16, 72)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(54, 18)
        Me.Label10.TabIndex = 622
        Me.Label10.Text = "Section"
        '
        'txtRollNo
        '
        Me.txtRollNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRollNo.Location = New System.Drawing.Point(83, 99)
        Me.txtRollNo.MaxLength = 3
        Me.txtRollNo.Name = "txtRollNo"
        Me.txtRollNo.Size = New System.Drawing.Size(56, 20)
        Me.txtRollNo.TabIndex = 618
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(18, 101)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(52, 18)
        Me.Label3.TabIndex = 619
        Me.Label3.Text = "Roll No"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(16, 45)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(39, 18)
        Me.Label9.TabIndex = 616
        Me.Label9.Text = "Class"
        '
        'cboClass
        '
        Me.cboClass.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboClass.FormattingEnabled = True
        Me.cboClass.Location = New System.Drawing.Point(83, 42)
        Me.cboClass.Name = "cboClass"
        Me.cboClass.Size = New System.Drawing.Size(123, 21)
        Me.cboClass.TabIndex = 615
        '
        'txtName
        '
        Me.txtName.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtName.Location = New System.Drawing.Point(332, 73)
        Me.txtName.Name = "txtName"
        Me.txtName.ReadOnly = True
        Me.txtName.Size = New System.Drawing.Size(238, 20)
        Me.txtName.TabIndex = 41
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(224, 72)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(41, 18)
        Me.Label4.TabIndex = 42
        Me.Label4.Text = "Name"
        '
        'txtAdmNo
        '
        Me.txtAdmNo.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtAdmNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAdmNo.Location = New System.Drawing.Point(332, 45)
        Me.txtAdmNo.Name = "txtAdmNo"
        Me.txtAdmNo.ReadOnly = True
        Me.txtAdmNo.Size = New System.Drawing.Size(113, 20)
        Me.txtAdmNo.TabIndex = 2
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(546, 148)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(56, 18)
        Me.Label7.TabIndex = 614
        Me.Label7.Text = "Subject"
        Me.Label7.Visible = False
        '
        'cboSubject
        '
        Me.cboSubject.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboSubject.FormattingEnabled = True
        Me.cboSubject.Items.AddRange(New Object() {"HN-I", "HN-II", "ENG-I", "ENG-II", "MATH", "SCIENCE", "S. SCIENCE", "M. SCIENCE", "GK", "DRAWING", "MUSIC", "SANSKRIT", "COMPUTER", "MATH PRACTICAL", "SCIENCE PRACTICAL", "S. SCIENCE PRACTICAL", ""})
        Me.cboSubject.Location = New System.Drawing.Point(857, 420)
        Me.cboSubject.Name = "cboSubject"
        Me.cboSubject.Size = New System.Drawing.Size(139, 21)
        Me.cboSubject.TabIndex = 612
        Me.cboSubject.Visible = False
        '
        'txtMarks
        '
        Me.txtMarks.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMarks.Location = New System.Drawing.Point(950, 478)
        Me.txtMarks.MaxLength = 3
        Me.txtMarks.Name = "txtMarks"
        Me.txtMarks.Size = New System.Drawing.Size(56, 20)
        Me.txtMarks.TabIndex = 43
        Me.txtMarks.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(848, 478)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(45, 18)
        Me.Label5.TabIndex = 44
        Me.Label5.Text = "Marks"
        Me.Label5.Visible = False
        '
        'txtEntryNo
        '
        Me.txtEntryNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEntryNo.Location = New System.Drawing.Point(858, 367)
        Me.txtEntryNo.Name = "txtEntryNo"
        Me.txtEntryNo.Size = New System.Drawing.Size(113, 20)
        Me.txtEntryNo.TabIndex = 37
        Me.txtEntryNo.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(546, 95)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(62, 18)
        Me.Label2.TabIndex = 38
        Me.Label2.Text = "Entry No"
        Me.Label2.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Comic Sans MS", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(8, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(162, 30)
        Me.Label1.TabIndex = 33
        Me.Label1.Text = "Remarks Entry"
        '
        'cmdSubmit
        '
        Me.cmdSubmit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSubmit.Location = New System.Drawing.Point(476, 447)
        Me.cmdSubmit.Name = "cmdSubmit"
        Me.cmdSubmit.Size = New System.Drawing.Size(87, 23)
        Me.cmdSubmit.TabIndex = 4
        Me.cmdSubmit.Text = "&Submit"
        Me.cmdSubmit.UseVisualStyleBackColor = True
        '
        'cmdNew
        '
        Me.cmdNew.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdNew.Location = New System.Drawing.Point(372, 447)
        Me.cmdNew.Name = "cmdNew"
        Me.cmdNew.Size = New System.Drawing.Size(98, 23)
        Me.cmdNew.TabIndex = 1
        Me.cmdNew.Text = "Start Entry"
        Me.cmdNew.UseVisualStyleBackColor = True
        '
        'cmdExit
        '
        Me.cmdExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExit.Location = New System.Drawing.Point(569, 447)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(90, 23)
        Me.cmdExit.TabIndex = 5
        Me.cmdExit.Text = "E&xit"
        Me.cmdExit.UseVisualStyleBackColor = True
        '
        'lblMsg
        '
        Me.lblMsg.AutoSize = True
        Me.lblMsg.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMsg.Location = New System.Drawing.Point(432, 478)
        Me.lblMsg.Name = "lblMsg"
        Me.lblMsg.Size = New System.Drawing.Size(48, 18)
        Me.lblMsg.TabIndex = 525
        Me.lblMsg.Text = "lblMsg"
        '
        'cboUpdate
        '
        Me.cboUpdate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboUpdate.FormattingEnabled = True
        Me.cboUpdate.Location = New System.Drawing.Point(456, 12)
        Me.cboUpdate.Name = "cboUpdate"
        Me.cboUpdate.Size = New System.Drawing.Size(139, 21)
        Me.cboUpdate.TabIndex = 610
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.cboRD16)
        Me.Panel2.Controls.Add(Me.lblR16)
        Me.Panel2.Controls.Add(Me.cboR16)
        Me.Panel2.Controls.Add(Me.lblRH16)
        Me.Panel2.Controls.Add(Me.cboRD15)
        Me.Panel2.Controls.Add(Me.cboRD14)
        Me.Panel2.Controls.Add(Me.cboRD13)
        Me.Panel2.Controls.Add(Me.cboRD12)
        Me.Panel2.Controls.Add(Me.cboRD11)
        Me.Panel2.Controls.Add(Me.lblR15)
        Me.Panel2.Controls.Add(Me.lblR14)
        Me.Panel2.Controls.Add(Me.lblR13)
        Me.Panel2.Controls.Add(Me.lblR12)
        Me.Panel2.Controls.Add(Me.lblR11)
        Me.Panel2.Controls.Add(Me.cboR15)
        Me.Panel2.Controls.Add(Me.lblRH15)
        Me.Panel2.Controls.Add(Me.cboR14)
        Me.Panel2.Controls.Add(Me.lblRH14)
        Me.Panel2.Controls.Add(Me.cboR13)
        Me.Panel2.Controls.Add(Me.lblRH13)
        Me.Panel2.Controls.Add(Me.cboR12)
        Me.Panel2.Controls.Add(Me.lblRH12)
        Me.Panel2.Controls.Add(Me.cboR11)
        Me.Panel2.Controls.Add(Me.lblRH11)
        Me.Panel2.Location = New System.Drawing.Point(39, 163)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(917, 278)
        Me.Panel2.TabIndex = 615
        Me.Panel2.Visible = False
        '
        'cboRD16
        '
        Me.cboRD16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboRD16.FormattingEnabled = True
        Me.cboRD16.Items.AddRange(New Object() {"A+", "A", "B+", "B", "C", "D", "E"})
        Me.cboRD16.Location = New System.Drawing.Point(524, 152)
        Me.cboRD16.Name = "cboRD16"
        Me.cboRD16.Size = New System.Drawing.Size(381, 21)
        Me.cboRD16.TabIndex = 661
        Me.cboRD16.Visible = False
        '
        'lblR16
        '
        Me.lblR16.AutoSize = True
        Me.lblR16.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblR16.Location = New System.Drawing.Point(22, 152)
        Me.lblR16.Name = "lblR16"
        Me.lblR16.Size = New System.Drawing.Size(22, 18)
        Me.lblR16.TabIndex = 660
        Me.lblR16.Text = "16"
        Me.lblR16.Visible = False
        '
        'cboR16
        '
        Me.cboR16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboR16.FormattingEnabled = True
        Me.cboR16.Items.AddRange(New Object() {"A+", "A", "B+", "B", "C", "D", "E"})
        Me.cboR16.Location = New System.Drawing.Point(464, 152)
        Me.cboR16.Name = "cboR16"
        Me.cboR16.Size = New System.Drawing.Size(54, 21)
        Me.cboR16.TabIndex = 658
        Me.cboR16.Visible = False
        '
        'lblRH16
        '
        Me.lblRH16.AutoSize = True
        Me.lblRH16.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRH16.Location = New System.Drawing.Point(82, 152)
        Me.lblRH16.Name = "lblRH16"
        Me.lblRH16.Size = New System.Drawing.Size(30, 18)
        Me.lblRH16.TabIndex = 659
        Me.lblRH16.Text = "R16"
        Me.lblRH16.Visible = False
        '
        'cboRD15
        '
        Me.cboRD15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboRD15.FormattingEnabled = True
        Me.cboRD15.Items.AddRange(New Object() {"A+", "A", "B+", "B", "C", "D", "E"})
        Me.cboRD15.Location = New System.Drawing.Point(524, 125)
        Me.cboRD15.Name = "cboRD15"
        Me.cboRD15.Size = New System.Drawing.Size(381, 21)
        Me.cboRD15.TabIndex = 657
        Me.cboRD15.Visible = False
        '
        'cboRD14
        '
        Me.cboRD14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboRD14.FormattingEnabled = True
        Me.cboRD14.Items.AddRange(New Object() {"A+", "A", "B+", "B", "C", "D", "E"})
        Me.cboRD14.Location = New System.Drawing.Point(524, 98)
        Me.cboRD14.Name = "cboRD14"
        Me.cboRD14.Size = New System.Drawing.Size(381, 21)
        Me.cboRD14.TabIndex = 656
        Me.cboRD14.Visible = False
        '
        'cboRD13
        '
        Me.cboRD13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboRD13.FormattingEnabled = True
        Me.cboRD13.Items.AddRange(New Object() {"A+", "A", "B+", "B", "C", "D", "E"})
        Me.cboRD13.Location = New System.Drawing.Point(524, 71)
        Me.cboRD13.Name = "cboRD13"
        Me.cboRD13.Size = New System.Drawing.Size(381, 21)
        Me.cboRD13.TabIndex = 655
        Me.cboRD13.Visible = False
        '
        'cboRD12
        '
        Me.cboRD12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboRD12.FormattingEnabled = True
        Me.cboRD12.Items.AddRange(New Object() {"A+", "A", "B+", "B", "C", "D", "E"})
        Me.cboRD12.Location = New System.Drawing.Point(524, 44)
        Me.cboRD12.Name = "cboRD12"
        Me.cboRD12.Size = New System.Drawing.Size(381, 21)
        Me.cboRD12.TabIndex = 654
        Me.cboRD12.Visible = False
        '
        'cboRD11
        '
        Me.cboRD11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboRD11.FormattingEnabled = True
        Me.cboRD11.Items.AddRange(New Object() {"A+", "A", "B+", "B", "C", "D", "E"})
        Me.cboRD11.Location = New System.Drawing.Point(524, 17)
        Me.cboRD11.Name = "cboRD11"
        Me.cboRD11.Size = New System.Drawing.Size(381, 21)
        Me.cboRD11.TabIndex = 653
        Me.cboRD11.Visible = False
        '
        'lblR15
        '
        Me.lblR15.AutoSize = True
        Me.lblR15.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblR15.Location = New System.Drawing.Point(22, 125)
        Me.lblR15.Name = "lblR15"
        Me.lblR15.Size = New System.Drawing.Size(22, 18)
        Me.lblR15.TabIndex = 643
        Me.lblR15.Text = "15"
        Me.lblR15.Visible = False
        '
        'lblR14
        '
        Me.lblR14.AutoSize = True
        Me.lblR14.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblR14.Location = New System.Drawing.Point(22, 98)
        Me.lblR14.Name = "lblR14"
        Me.lblR14.Size = New System.Drawing.Size(22, 18)
        Me.lblR14.TabIndex = 642
        Me.lblR14.Text = "14"
        Me.lblR14.Visible = False
        '
        'lblR13
        '
        Me.lblR13.AutoSize = True
        Me.lblR13.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblR13.Location = New System.Drawing.Point(22, 71)
        Me.lblR13.Name = "lblR13"
        Me.lblR13.Size = New System.Drawing.Size(22, 18)
        Me.lblR13.TabIndex = 641
        Me.lblR13.Text = "13"
        Me.lblR13.Visible = False
        '
        'lblR12
        '
        Me.lblR12.AutoSize = True
        Me.lblR12.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblR12.Location = New System.Drawing.Point(22, 44)
        Me.lblR12.Name = "lblR12"
        Me.lblR12.Size = New System.Drawing.Size(22, 18)
        Me.lblR12.TabIndex = 640
        Me.lblR12.Text = "12"
        Me.lblR12.Visible = False
        '
        'lblR11
        '
        Me.lblR11.AutoSize = True
        Me.lblR11.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblR11.Location = New System.Drawing.Point(22, 17)
        Me.lblR11.Name = "lblR11"
        Me.lblR11.Size = New System.Drawing.Size(20, 18)
        Me.lblR11.TabIndex = 639
        Me.lblR11.Text = "11"
        Me.lblR11.Visible = False
        '
        'cboR15
        '
        Me.cboR15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboR15.FormattingEnabled = True
        Me.cboR15.Items.AddRange(New Object() {"A+", "A", "B+", "B", "C", "D", "E"})
        Me.cboR15.Location = New System.Drawing.Point(464, 125)
        Me.cboR15.Name = "cboR15"
        Me.cboR15.Size = New System.Drawing.Size(54, 21)
        Me.cboR15.TabIndex = 631
        Me.cboR15.Visible = False
        '
        'lblRH15
        '
        Me.lblRH15.AutoSize = True
        Me.lblRH15.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRH15.Location = New System.Drawing.Point(82, 125)
        Me.lblRH15.Name = "lblRH15"
        Me.lblRH15.Size = New System.Drawing.Size(30, 18)
        Me.lblRH15.TabIndex = 632
        Me.lblRH15.Text = "R15"
        Me.lblRH15.Visible = False
        '
        'cboR14
        '
        Me.cboR14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboR14.FormattingEnabled = True
        Me.cboR14.Items.AddRange(New Object() {"A+", "A", "B+", "B", "C", "D", "E"})
        Me.cboR14.Location = New System.Drawing.Point(464, 98)
        Me.cboR14.Name = "cboR14"
        Me.cboR14.Size = New System.Drawing.Size(54, 21)
        Me.cboR14.TabIndex = 629
        Me.cboR14.Visible = False
        '
        'lblRH14
        '
        Me.lblRH14.AutoSize = True
        Me.lblRH14.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRH14.Location = New System.Drawing.Point(82, 98)
        Me.lblRH14.Name = "lblRH14"
        Me.lblRH14.Size = New System.Drawing.Size(30, 18)
        Me.lblRH14.TabIndex = 630
        Me.lblRH14.Text = "R14"
        Me.lblRH14.Visible = False
        '
        'cboR13
        '
        Me.cboR13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboR13.FormattingEnabled = True
        Me.cboR13.Items.AddRange(New Object() {"A+", "A", "B+", "B", "C", "D", "E"})
        Me.cboR13.Location = New System.Drawing.Point(464, 71)
        Me.cboR13.Name = "cboR13"
        Me.cboR13.Size = New System.Drawing.Size(54, 21)
        Me.cboR13.TabIndex = 627
        Me.cboR13.Visible = False
        '
        'lblRH13
        '
        Me.lblRH13.AutoSize = True
        Me.lblRH13.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRH13.Location = New System.Drawing.Point(82, 71)
        Me.lblRH13.Name = "lblRH13"
        Me.lblRH13.Size = New System.Drawing.Size(30, 18)
        Me.lblRH13.TabIndex = 628
        Me.lblRH13.Text = "R13"
        Me.lblRH13.Visible = False
        '
        'cboR12
        '
        Me.cboR12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboR12.FormattingEnabled = True
        Me.cboR12.Items.AddRange(New Object() {"A+", "A", "B+", "B", "C", "D", "E"})
        Me.cboR12.Location = New System.Drawing.Point(464, 44)
        Me.cboR12.Name = "cboR12"
        Me.cboR12.Size = New System.Drawing.Size(54, 21)
        Me.cboR12.TabIndex = 625
        Me.cboR12.Visible = False
        '
        'lblRH12
        '
        Me.lblRH12.AutoSize = True
        Me.lblRH12.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRH12.Location = New System.Drawing.Point(82, 44)
        Me.lblRH12.Name = "lblRH12"
        Me.lblRH12.Size = New System.Drawing.Size(30, 18)
        Me.lblRH12.TabIndex = 626
        Me.lblRH12.Text = "R12"
        Me.lblRH12.Visible = False
        '
        'cboR11
        '
        Me.cboR11.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cboR11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboR11.FormattingEnabled = True
        Me.cboR11.Items.AddRange(New Object() {"A+", "A", "B+", "B", "C", "D", "E"})
        Me.cboR11.Location = New System.Drawing.Point(464, 17)
        Me.cboR11.Name = "cboR11"
        Me.cboR11.Size = New System.Drawing.Size(54, 21)
        Me.cboR11.TabIndex = 623
        Me.cboR11.Visible = False
        '
        'lblRH11
        '
        Me.lblRH11.AutoSize = True
        Me.lblRH11.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRH11.Location = New System.Drawing.Point(82, 17)
        Me.lblRH11.Name = "lblRH11"
        Me.lblRH11.Size = New System.Drawing.Size(28, 18)
        Me.lblRH11.TabIndex = 624
        Me.lblRH11.Text = "R11"
        Me.lblRH11.Visible = False
        '
        'frmRemarksEntry1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdExit
        Me.ClientSize = New System.Drawing.Size(1020, 702)
        Me.Controls.Add(Me.cmdExit)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.cboUpdate)
        Me.Controls.Add(Me.lblMsg)
        Me.Controls.Add(Me.cmdSubmit)
        Me.Controls.Add(Me.cmdNew)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtMarks)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.cboSubject)
        Me.Controls.Add(Me.txtEntryNo)
        Me.Controls.Add(Me.Label2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmRemarksEntry1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Remarks Entry"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
