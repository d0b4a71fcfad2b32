<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDrugLIst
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
        Me.PanelUrine = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.txt24 = New System.Windows.Forms.TextBox
        Me.txt25 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.txt23 = New System.Windows.Forms.TextBox
        Me.txt26 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txt20 = New System.Windows.Forms.TextBox
        Me.txt21 = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txt22 = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.txt17 = New System.Windows.Forms.TextBox
        Me.txt18 = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.txt19 = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.txt14 = New System.Windows.Forms.TextBox
        Me.txt15 = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.txt16 = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.txt11 = New System.Windows.Forms.TextBox
        Me.txt12 = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.txt10 = New System.Windows.Forms.TextBox
        Me.txt13 = New System.Windows.Forms.TextBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.txt7 = New System.Windows.Forms.TextBox
        Me.txt8 = New System.Windows.Forms.TextBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.txt9 = New System.Windows.Forms.TextBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.txt4 = New System.Windows.Forms.TextBox
        Me.txt5 = New System.Windows.Forms.TextBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.txt6 = New System.Windows.Forms.TextBox
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.txt1 = New System.Windows.Forms.TextBox
        Me.txt2 = New System.Windows.Forms.TextBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.txt3 = New System.Windows.Forms.TextBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.cmdSave = New System.Windows.Forms.Button
        Me.cmdExit = New System.Windows.Forms.Button
        Me.lblMsg = New System.Windows.Forms.Label
        Me.PanelUrine.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelUrine
        '
        Me.PanelUrine.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelUrine.Controls.Add(Me.lblMsg)
        Me.PanelUrine.Controls.Add(Me.cmdExit)
        Me.PanelUrine.Controls.Add(Me.cmdSave)
        Me.PanelUrine.Controls.Add(Me.Label1)
        Me.PanelUrine.Controls.Add(Me.Label2)
        Me.PanelUrine.Controls.Add(Me.txt24)
        Me.PanelUrine.Controls.Add(Me.txt25)
        Me.PanelUrine.Controls.Add(Me.Label3)
        Me.PanelUrine.Controls.Add(Me.Label4)
        Me.PanelUrine.Controls.Add(Me.txt23)
        Me.PanelUrine.Controls.Add(Me.txt26)
        Me.PanelUrine.Controls.Add(Me.Label5)
        Me.PanelUrine.Controls.Add(Me.txt20)
        Me.PanelUrine.Controls.Add(Me.txt21)
        Me.PanelUrine.Controls.Add(Me.Label6)
        Me.PanelUrine.Controls.Add(Me.txt22)
        Me.PanelUrine.Controls.Add(Me.Label7)
        Me.PanelUrine.Controls.Add(Me.Label8)
        Me.PanelUrine.Controls.Add(Me.txt17)
        Me.PanelUrine.Controls.Add(Me.txt18)
        Me.PanelUrine.Controls.Add(Me.Label9)
        Me.PanelUrine.Controls.Add(Me.txt19)
        Me.PanelUrine.Controls.Add(Me.Label10)
        Me.PanelUrine.Controls.Add(Me.Label11)
        Me.PanelUrine.Controls.Add(Me.txt14)
        Me.PanelUrine.Controls.Add(Me.txt15)
        Me.PanelUrine.Controls.Add(Me.Label12)
        Me.PanelUrine.Controls.Add(Me.txt16)
        Me.PanelUrine.Controls.Add(Me.Label13)
        Me.PanelUrine.Controls.Add(Me.Label50)
        Me.PanelUrine.Controls.Add(Me.Label52)
        Me.PanelUrine.Controls.Add(Me.txt11)
        Me.PanelUrine.Controls.Add(Me.txt12)
        Me.PanelUrine.Controls.Add(Me.Label20)
        Me.PanelUrine.Controls.Add(Me.Label21)
        Me.PanelUrine.Controls.Add(Me.txt10)
        Me.PanelUrine.Controls.Add(Me.txt13)
        Me.PanelUrine.Controls.Add(Me.Label39)
        Me.PanelUrine.Controls.Add(Me.txt7)
        Me.PanelUrine.Controls.Add(Me.txt8)
        Me.PanelUrine.Controls.Add(Me.Label40)
        Me.PanelUrine.Controls.Add(Me.txt9)
        Me.PanelUrine.Controls.Add(Me.Label41)
        Me.PanelUrine.Controls.Add(Me.Label42)
        Me.PanelUrine.Controls.Add(Me.txt4)
        Me.PanelUrine.Controls.Add(Me.txt5)
        Me.PanelUrine.Controls.Add(Me.Label43)
        Me.PanelUrine.Controls.Add(Me.txt6)
        Me.PanelUrine.Controls.Add(Me.Label44)
        Me.PanelUrine.Controls.Add(Me.Label46)
        Me.PanelUrine.Controls.Add(Me.txt1)
        Me.PanelUrine.Controls.Add(Me.txt2)
        Me.PanelUrine.Controls.Add(Me.Label47)
        Me.PanelUrine.Controls.Add(Me.txt3)
        Me.PanelUrine.Controls.Add(Me.Label48)
        Me.PanelUrine.Location = New System.Drawing.Point(46, 45)
        Me.PanelUrine.Name = "PanelUrine"
        Me.PanelUrine.Size = New System.Drawing.Size(687, 384)
        Me.PanelUrine.TabIndex = 26
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(267, 315)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(27, 18)
        Me.Label1.TabIndex = 91
        Me.Label1.Text = "26."
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(267, 291)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(27, 18)
        Me.Label2.TabIndex = 90
        Me.Label2.Text = "25."
        '
        'txt24
        '
        Me.txt24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt24.Location = New System.Drawing.Point(310, 265)
        Me.txt24.Name = "txt24"
        Me.txt24.Size = New System.Drawing.Size(162, 20)
        Me.txt24.TabIndex = 88
        '
        'txt25
        '
        Me.txt25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt25.Location = New System.Drawing.Point(310, 291)
        Me.txt25.Name = "txt25"
        Me.txt25.Size = New System.Drawing.Size(162, 20)
        Me.txt25.TabIndex = 89
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(267, 263)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(27, 18)
        Me.Label3.TabIndex = 87
        Me.Label3.Text = "24."
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(267, 240)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(24, 18)
        Me.Label4.TabIndex = 86
        Me.Label4.Text = "23"
        '
        'txt23
        '
        Me.txt23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt23.Location = New System.Drawing.Point(310, 239)
        Me.txt23.Name = "txt23"
        Me.txt23.Size = New System.Drawing.Size(162, 20)
        Me.txt23.TabIndex = 84
        '
        'txt26
        '
        Me.txt26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt26.Location = New System.Drawing.Point(310, 317)
        Me.txt26.Name = "txt26"
        Me.txt26.Size = New System.Drawing.Size(162, 20)
        Me.txt26.TabIndex = 85
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(267, 162)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(27, 18)
        Me.Label5.TabIndex = 78
        Me.Label5.Text = "20."
        '
        'txt20
        '
        Me.txt20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt20.Location = New System.Drawing.Point(310, 164)
        Me.txt20.Name = "txt20"
        Me.txt20.Size = New System.Drawing.Size(162, 20)
        Me.txt20.TabIndex = 81
        '
        'txt21
        '
        Me.txt21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt21.Location = New System.Drawing.Point(310, 189)
        Me.txt21.Name = "txt21"
        Me.txt21.Size = New System.Drawing.Size(162, 20)
        Me.txt21.TabIndex = 82
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(267, 189)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(25, 18)
        Me.Label6.TabIndex = 79
        Me.Label6.Text = "21."
        '
        'txt22
        '
        Me.txt22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt22.Location = New System.Drawing.Point(310, 214)
        Me.txt22.Name = "txt22"
        Me.txt22.Size = New System.Drawing.Size(162, 20)
        Me.txt22.TabIndex = 83
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(267, 216)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(27, 18)
        Me.Label7.TabIndex = 80
        Me.Label7.Text = "22."
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(266, 91)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(25, 18)
        Me.Label8.TabIndex = 72
        Me.Label8.Text = "17."
        '
        'txt17
        '
        Me.txt17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt17.Location = New System.Drawing.Point(309, 91)
        Me.txt17.Name = "txt17"
        Me.txt17.Size = New System.Drawing.Size(162, 20)
        Me.txt17.TabIndex = 75
        '
        'txt18
        '
        Me.txt18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt18.Location = New System.Drawing.Point(309, 115)
        Me.txt18.Name = "txt18"
        Me.txt18.Size = New System.Drawing.Size(162, 20)
        Me.txt18.TabIndex = 76
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(267, 115)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(25, 18)
        Me.Label9.TabIndex = 73
        Me.Label9.Text = "18."
        '
        'txt19
        '
        Me.txt19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt19.Location = New System.Drawing.Point(310, 140)
        Me.txt19.Name = "txt19"
        Me.txt19.Size = New System.Drawing.Size(162, 20)
        Me.txt19.TabIndex = 77
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(267, 138)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(25, 18)
        Me.Label10.TabIndex = 74
        Me.Label10.Text = "19."
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(266, 20)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(25, 18)
        Me.Label11.TabIndex = 66
        Me.Label11.Text = "14."
        '
        'txt14
        '
        Me.txt14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt14.Location = New System.Drawing.Point(309, 20)
        Me.txt14.Name = "txt14"
        Me.txt14.Size = New System.Drawing.Size(162, 20)
        Me.txt14.TabIndex = 69
        '
        'txt15
        '
        Me.txt15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt15.Location = New System.Drawing.Point(309, 43)
        Me.txt15.Name = "txt15"
        Me.txt15.Size = New System.Drawing.Size(162, 20)
        Me.txt15.TabIndex = 70
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(266, 43)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(25, 18)
        Me.Label12.TabIndex = 67
        Me.Label12.Text = "15."
        '
        'txt16
        '
        Me.txt16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt16.Location = New System.Drawing.Point(309, 67)
        Me.txt16.Name = "txt16"
        Me.txt16.Size = New System.Drawing.Size(162, 20)
        Me.txt16.TabIndex = 71
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(266, 65)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(25, 18)
        Me.Label13.TabIndex = 68
        Me.Label13.Text = "16."
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(28, 315)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(25, 18)
        Me.Label50.TabIndex = 65
        Me.Label50.Text = "13."
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(28, 291)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(25, 18)
        Me.Label52.TabIndex = 64
        Me.Label52.Text = "12."
        '
        'txt11
        '
        Me.txt11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt11.Location = New System.Drawing.Point(71, 265)
        Me.txt11.Name = "txt11"
        Me.txt11.Size = New System.Drawing.Size(162, 20)
        Me.txt11.TabIndex = 62
        '
        'txt12
        '
        Me.txt12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt12.Location = New System.Drawing.Point(71, 291)
        Me.txt12.Name = "txt12"
        Me.txt12.Size = New System.Drawing.Size(162, 20)
        Me.txt12.TabIndex = 63
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(28, 263)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(23, 18)
        Me.Label20.TabIndex = 61
        Me.Label20.Text = "11."
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(28, 240)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(25, 18)
        Me.Label21.TabIndex = 60
        Me.Label21.Text = "10."
        '
        'txt10
        '
        Me.txt10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt10.Location = New System.Drawing.Point(71, 239)
        Me.txt10.Name = "txt10"
        Me.txt10.Size = New System.Drawing.Size(162, 20)
        Me.txt10.TabIndex = 57
        '
        'txt13
        '
        Me.txt13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt13.Location = New System.Drawing.Point(71, 317)
        Me.txt13.Name = "txt13"
        Me.txt13.Size = New System.Drawing.Size(162, 20)
        Me.txt13.TabIndex = 58
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(28, 162)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(19, 18)
        Me.Label39.TabIndex = 48
        Me.Label39.Text = "7."
        '
        'txt7
        '
        Me.txt7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt7.Location = New System.Drawing.Point(71, 164)
        Me.txt7.Name = "txt7"
        Me.txt7.Size = New System.Drawing.Size(162, 20)
        Me.txt7.TabIndex = 51
        '
        'txt8
        '
        Me.txt8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt8.Location = New System.Drawing.Point(71, 189)
        Me.txt8.Name = "txt8"
        Me.txt8.Size = New System.Drawing.Size(162, 20)
        Me.txt8.TabIndex = 52
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(28, 189)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(19, 18)
        Me.Label40.TabIndex = 49
        Me.Label40.Text = "8."
        '
        'txt9
        '
        Me.txt9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt9.Location = New System.Drawing.Point(71, 214)
        Me.txt9.Name = "txt9"
        Me.txt9.Size = New System.Drawing.Size(162, 20)
        Me.txt9.TabIndex = 53
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(28, 216)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(19, 18)
        Me.Label41.TabIndex = 50
        Me.Label41.Text = "9."
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(27, 91)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(19, 18)
        Me.Label42.TabIndex = 42
        Me.Label42.Text = "4."
        '
        'txt4
        '
        Me.txt4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt4.Location = New System.Drawing.Point(70, 91)
        Me.txt4.Name = "txt4"
        Me.txt4.Size = New System.Drawing.Size(162, 20)
        Me.txt4.TabIndex = 45
        '
        'txt5
        '
        Me.txt5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt5.Location = New System.Drawing.Point(70, 115)
        Me.txt5.Name = "txt5"
        Me.txt5.Size = New System.Drawing.Size(162, 20)
        Me.txt5.TabIndex = 46
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(28, 115)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(19, 18)
        Me.Label43.TabIndex = 43
        Me.Label43.Text = "5."
        '
        'txt6
        '
        Me.txt6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt6.Location = New System.Drawing.Point(71, 140)
        Me.txt6.Name = "txt6"
        Me.txt6.Size = New System.Drawing.Size(162, 20)
        Me.txt6.TabIndex = 47
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(28, 138)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(19, 18)
        Me.Label44.TabIndex = 44
        Me.Label44.Text = "6."
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(27, 20)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(17, 18)
        Me.Label46.TabIndex = 35
        Me.Label46.Text = "1."
        '
        'txt1
        '
        Me.txt1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt1.Location = New System.Drawing.Point(70, 20)
        Me.txt1.Name = "txt1"
        Me.txt1.Size = New System.Drawing.Size(162, 20)
        Me.txt1.TabIndex = 38
        '
        'txt2
        '
        Me.txt2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt2.Location = New System.Drawing.Point(70, 43)
        Me.txt2.Name = "txt2"
        Me.txt2.Size = New System.Drawing.Size(162, 20)
        Me.txt2.TabIndex = 39
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(27, 43)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(19, 18)
        Me.Label47.TabIndex = 36
        Me.Label47.Text = "2."
        '
        'txt3
        '
        Me.txt3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt3.Location = New System.Drawing.Point(70, 67)
        Me.txt3.Name = "txt3"
        Me.txt3.Size = New System.Drawing.Size(162, 20)
        Me.txt3.TabIndex = 40
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(27, 65)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(19, 18)
        Me.Label48.TabIndex = 37
        Me.Label48.Text = "3."
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.Maroon
        Me.Label49.Location = New System.Drawing.Point(15, 9)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(83, 23)
        Me.Label49.TabIndex = 34
        Me.Label49.Text = "Drug List"
        '
        'cmdSave
        '
        Me.cmdSave.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSave.Location = New System.Drawing.Point(229, 345)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(65, 23)
        Me.cmdSave.TabIndex = 162
        Me.cmdSave.Text = "&Save"
        Me.cmdSave.UseVisualStyleBackColor = True
        '
        'cmdExit
        '
        Me.cmdExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExit.Location = New System.Drawing.Point(300, 345)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(65, 23)
        Me.cmdExit.TabIndex = 163
        Me.cmdExit.Text = "&Exit"
        Me.cmdExit.UseVisualStyleBackColor = True
        '
        'lblMsg
        '
        Me.lblMsg.AutoSize = True
        Me.lblMsg.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMsg.Location = New System.Drawing.Point(67, 345)
        Me.lblMsg.Name = "lblMsg"
        Me.lblMsg.Size = New System.Drawing.Size(48, 18)
        Me.lblMsg.TabIndex = 526
        Me.lblMsg.Text = "lblMsg"
        '
        'frmDrugLIst
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdExit
        Me.ClientSize = New System.Drawing.Size(804, 578)
        Me.Controls.Add(Me.PanelUrine)
        Me.Controls.Add(Me.Label49)
        Me.Name = "frmDrugLIst"
        Me.Text = "Drug List"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.PanelUrine.ResumeLayout(False)
        Me.PanelUrine.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PanelUrine As System.Windows.Forms.Panel
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents txt11 As System.Windows.Forms.TextBox
    Friend WithEvents txt12 As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txt10 As System.Windows.Forms.TextBox
    Friend WithEvents txt13 As System.Windows.Forms.TextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents txt7 As System.Windows.Forms.TextBox
    Friend WithEvents txt8 As System.Windows.Forms.TextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents txt9 As System.Windows.Forms.TextBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents txt4 As System.Windows.Forms.TextBox
    Friend WithEvents txt5 As System.Windows.Forms.TextBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents txt6 As System.Windows.Forms.TextBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents txt1 As System.Windows.Forms.TextBox
    Friend WithEvents txt2 As System.Windows.Forms.TextBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents txt3 As System.Windows.Forms.TextBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txt24 As System.Windows.Forms.TextBox
    Friend WithEvents txt25 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txt23 As System.Windows.Forms.TextBox
    Friend WithEvents txt26 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txt20 As System.Windows.Forms.TextBox
    Friend WithEvents txt21 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txt22 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txt17 As System.Windows.Forms.TextBox
    Friend WithEvents txt18 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txt19 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txt14 As System.Windows.Forms.TextBox
    Friend WithEvents txt15 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txt16 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents cmdExit As System.Windows.Forms.Button
    Friend WithEvents lblMsg As System.Windows.Forms.Label
End Class
