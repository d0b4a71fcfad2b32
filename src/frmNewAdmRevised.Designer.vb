<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNewAdmRevised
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
        Me.chkApr = New System.Windows.Forms.CheckBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmdExit = New System.Windows.Forms.Button
        Me.cmdSure = New System.Windows.Forms.Button
        Me.chkSep = New System.Windows.Forms.CheckBox
        Me.chkNov = New System.Windows.Forms.CheckBox
        Me.chkMay = New System.Windows.Forms.CheckBox
        Me.chkJun = New System.Windows.Forms.CheckBox
        Me.chkJul = New System.Windows.Forms.CheckBox
        Me.chkAug = New System.Windows.Forms.CheckBox
        Me.chkOct = New System.Windows.Forms.CheckBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.txtSection = New System.Windows.Forms.TextBox
        Me.txtRoll = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtAdmNo = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtFather = New System.Windows.Forms.TextBox
        Me.txtName = New System.Windows.Forms.TextBox
        Me.txtClass = New System.Windows.Forms.TextBox
        Me.chkMar = New System.Windows.Forms.CheckBox
        Me.chkJan = New System.Windows.Forms.CheckBox
        Me.chkFeb = New System.Windows.Forms.CheckBox
        Me.chkDec = New System.Windows.Forms.CheckBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.lblMsg = New System.Windows.Forms.Label
        Me.chkEx3 = New System.Windows.Forms.CheckBox
        Me.chkEx1 = New System.Windows.Forms.CheckBox
        Me.chkEx2 = New System.Windows.Forms.CheckBox
        Me.chkAnnual = New System.Windows.Forms.CheckBox
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'chkApr
        '
        Me.chkApr.AutoSize = True
        Me.chkApr.Checked = True
        Me.chkApr.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkApr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkApr.Location = New System.Drawing.Point(106, 137)
        Me.chkApr.Name = "chkApr"
        Me.chkApr.Size = New System.Drawing.Size(59, 20)
        Me.chkApr.TabIndex = 0
        Me.chkApr.Text = "April"
        Me.chkApr.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Comic Sans MS", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(433, 30)
        Me.Label1.TabIndex = 576
        Me.Label1.Text = "Revised New Admission Candidates`s Fee"
        '
        'cmdExit
        '
        Me.cmdExit.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdExit.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExit.Location = New System.Drawing.Point(141, 9)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(56, 23)
        Me.cmdExit.TabIndex = 1008
        Me.cmdExit.Text = "E&xit"
        Me.cmdExit.UseVisualStyleBackColor = False
        '
        'cmdSure
        '
        Me.cmdSure.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdSure.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdSure.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSure.Location = New System.Drawing.Point(41, 9)
        Me.cmdSure.Name = "cmdSure"
        Me.cmdSure.Size = New System.Drawing.Size(56, 23)
        Me.cmdSure.TabIndex = 1007
        Me.cmdSure.Text = "&Sure"
        Me.cmdSure.UseVisualStyleBackColor = False
        '
        'chkSep
        '
        Me.chkSep.AutoSize = True
        Me.chkSep.Checked = True
        Me.chkSep.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSep.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSep.Location = New System.Drawing.Point(106, 267)
        Me.chkSep.Name = "chkSep"
        Me.chkSep.Size = New System.Drawing.Size(103, 20)
        Me.chkSep.TabIndex = 1013
        Me.chkSep.Text = "September"
        Me.chkSep.UseVisualStyleBackColor = True
        '
        'chkNov
        '
        Me.chkNov.AutoSize = True
        Me.chkNov.Checked = True
        Me.chkNov.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkNov.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkNov.Location = New System.Drawing.Point(287, 163)
        Me.chkNov.Name = "chkNov"
        Me.chkNov.Size = New System.Drawing.Size(99, 20)
        Me.chkNov.TabIndex = 1014
        Me.chkNov.Text = "Novamber"
        Me.chkNov.UseVisualStyleBackColor = True
        '
        'chkMay
        '
        Me.chkMay.AutoSize = True
        Me.chkMay.Checked = True
        Me.chkMay.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkMay.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkMay.Location = New System.Drawing.Point(106, 163)
        Me.chkMay.Name = "chkMay"
        Me.chkMay.Size = New System.Drawing.Size(56, 20)
        Me.chkMay.TabIndex = 1017
        Me.chkMay.Text = "May"
        Me.chkMay.UseVisualStyleBackColor = True
        '
        'chkJun
        '
        Me.chkJun.AutoSize = True
        Me.chkJun.Checked = True
        Me.chkJun.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkJun.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkJun.Location = New System.Drawing.Point(106, 189)
        Me.chkJun.Name = "chkJun"
        Me.chkJun.Size = New System.Drawing.Size(60, 20)
        Me.chkJun.TabIndex = 1018
        Me.chkJun.Text = "June"
        Me.chkJun.UseVisualStyleBackColor = True
        '
        'chkJul
        '
        Me.chkJul.AutoSize = True
        Me.chkJul.Checked = True
        Me.chkJul.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkJul.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkJul.Location = New System.Drawing.Point(106, 215)
        Me.chkJul.Name = "chkJul"
        Me.chkJul.Size = New System.Drawing.Size(55, 20)
        Me.chkJul.TabIndex = 1019
        Me.chkJul.Text = "July"
        Me.chkJul.UseVisualStyleBackColor = True
        '
        'chkAug
        '
        Me.chkAug.AutoSize = True
        Me.chkAug.Checked = True
        Me.chkAug.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkAug.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAug.Location = New System.Drawing.Point(106, 241)
        Me.chkAug.Name = "chkAug"
        Me.chkAug.Size = New System.Drawing.Size(74, 20)
        Me.chkAug.TabIndex = 1021
        Me.chkAug.Text = "August"
        Me.chkAug.UseVisualStyleBackColor = True
        '
        'chkOct
        '
        Me.chkOct.AutoSize = True
        Me.chkOct.Checked = True
        Me.chkOct.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkOct.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkOct.Location = New System.Drawing.Point(287, 137)
        Me.chkOct.Name = "chkOct"
        Me.chkOct.Size = New System.Drawing.Size(82, 20)
        Me.chkOct.TabIndex = 1024
        Me.chkOct.Text = "October"
        Me.chkOct.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.chkEx3)
        Me.Panel1.Controls.Add(Me.chkEx1)
        Me.Panel1.Controls.Add(Me.chkEx2)
        Me.Panel1.Controls.Add(Me.chkAnnual)
        Me.Panel1.Controls.Add(Me.txtSection)
        Me.Panel1.Controls.Add(Me.txtRoll)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.txtAdmNo)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.txtFather)
        Me.Panel1.Controls.Add(Me.txtName)
        Me.Panel1.Controls.Add(Me.txtClass)
        Me.Panel1.Controls.Add(Me.chkMar)
        Me.Panel1.Controls.Add(Me.chkJan)
        Me.Panel1.Controls.Add(Me.chkFeb)
        Me.Panel1.Controls.Add(Me.chkDec)
        Me.Panel1.Controls.Add(Me.chkApr)
        Me.Panel1.Controls.Add(Me.chkOct)
        Me.Panel1.Controls.Add(Me.chkSep)
        Me.Panel1.Controls.Add(Me.chkAug)
        Me.Panel1.Controls.Add(Me.chkNov)
        Me.Panel1.Controls.Add(Me.chkJul)
        Me.Panel1.Controls.Add(Me.chkMay)
        Me.Panel1.Controls.Add(Me.chkJun)
        Me.Panel1.Location = New System.Drawing.Point(75, 52)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(540, 344)
        Me.Panel1.TabIndex = 1025
        '
        'txtSection
        '
        Me.txtSection.BackColor = System.Drawing.Color.White
        Me.txtSection.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSection.Location = New System.Drawing.Point(206, 105)
        Me.txtSection.Name = "txtSection"
        Me.txtSection.ReadOnly = True
        Me.txtSection.Size = New System.Drawing.Size(35, 20)
        Me.txtSection.TabIndex = 1055
        '
        'txtRoll
        '
        Me.txtRoll.BackColor = System.Drawing.Color.White
        Me.txtRoll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRoll.Location = New System.Drawing.Point(287, 105)
        Me.txtRoll.Name = "txtRoll"
        Me.txtRoll.ReadOnly = True
        Me.txtRoll.Size = New System.Drawing.Size(36, 20)
        Me.txtRoll.TabIndex = 1053
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(246, 107)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(31, 18)
        Me.Label11.TabIndex = 1054
        Me.Label11.Text = "Roll"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(77, 105)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(39, 18)
        Me.Label10.TabIndex = 1052
        Me.Label10.Text = "Class"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(75, 77)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(48, 18)
        Me.Label9.TabIndex = 1050
        Me.Label9.Text = "Father"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(75, 47)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(41, 18)
        Me.Label4.TabIndex = 1048
        Me.Label4.Text = "Name"
        '
        'txtAdmNo
        '
        Me.txtAdmNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAdmNo.Location = New System.Drawing.Point(140, 15)
        Me.txtAdmNo.Name = "txtAdmNo"
        Me.txtAdmNo.Size = New System.Drawing.Size(118, 20)
        Me.txtAdmNo.TabIndex = 1045
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(77, 17)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(55, 18)
        Me.Label6.TabIndex = 1046
        Me.Label6.Text = "Adm No"
        '
        'txtFather
        '
        Me.txtFather.BackColor = System.Drawing.Color.White
        Me.txtFather.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFather.Location = New System.Drawing.Point(137, 77)
        Me.txtFather.Name = "txtFather"
        Me.txtFather.ReadOnly = True
        Me.txtFather.Size = New System.Drawing.Size(245, 20)
        Me.txtFather.TabIndex = 1049
        '
        'txtName
        '
        Me.txtName.BackColor = System.Drawing.Color.White
        Me.txtName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtName.Location = New System.Drawing.Point(137, 47)
        Me.txtName.Name = "txtName"
        Me.txtName.ReadOnly = True
        Me.txtName.Size = New System.Drawing.Size(245, 20)
        Me.txtName.TabIndex = 1047
        '
        'txtClass
        '
        Me.txtClass.BackColor = System.Drawing.Color.White
        Me.txtClass.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtClass.Location = New System.Drawing.Point(140, 105)
        Me.txtClass.Name = "txtClass"
        Me.txtClass.ReadOnly = True
        Me.txtClass.Size = New System.Drawing.Size(56, 20)
        Me.txtClass.TabIndex = 1051
        '
        'chkMar
        '
        Me.chkMar.AutoSize = True
        Me.chkMar.Checked = True
        Me.chkMar.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkMar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkMar.Location = New System.Drawing.Point(285, 267)
        Me.chkMar.Name = "chkMar"
        Me.chkMar.Size = New System.Drawing.Size(69, 20)
        Me.chkMar.TabIndex = 1028
        Me.chkMar.Text = "March"
        Me.chkMar.UseVisualStyleBackColor = True
        '
        'chkJan
        '
        Me.chkJan.AutoSize = True
        Me.chkJan.Checked = True
        Me.chkJan.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkJan.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkJan.Location = New System.Drawing.Point(286, 215)
        Me.chkJan.Name = "chkJan"
        Me.chkJan.Size = New System.Drawing.Size(82, 20)
        Me.chkJan.TabIndex = 1027
        Me.chkJan.Text = "January"
        Me.chkJan.UseVisualStyleBackColor = True
        '
        'chkFeb
        '
        Me.chkFeb.AutoSize = True
        Me.chkFeb.Checked = True
        Me.chkFeb.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkFeb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkFeb.Location = New System.Drawing.Point(286, 241)
        Me.chkFeb.Name = "chkFeb"
        Me.chkFeb.Size = New System.Drawing.Size(89, 20)
        Me.chkFeb.TabIndex = 1026
        Me.chkFeb.Text = "February"
        Me.chkFeb.UseVisualStyleBackColor = True
        '
        'chkDec
        '
        Me.chkDec.AutoSize = True
        Me.chkDec.Checked = True
        Me.chkDec.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkDec.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDec.Location = New System.Drawing.Point(286, 189)
        Me.chkDec.Name = "chkDec"
        Me.chkDec.Size = New System.Drawing.Size(99, 20)
        Me.chkDec.TabIndex = 1025
        Me.chkDec.Text = "December"
        Me.chkDec.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.cmdSure)
        Me.Panel2.Controls.Add(Me.cmdExit)
        Me.Panel2.Location = New System.Drawing.Point(220, 402)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(242, 45)
        Me.Panel2.TabIndex = 1026
        '
        'lblMsg
        '
        Me.lblMsg.AutoSize = True
        Me.lblMsg.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMsg.Location = New System.Drawing.Point(241, 450)
        Me.lblMsg.Name = "lblMsg"
        Me.lblMsg.Size = New System.Drawing.Size(48, 18)
        Me.lblMsg.TabIndex = 1027
        Me.lblMsg.Text = "lblMsg"
        '
        'chkEx3
        '
        Me.chkEx3.AutoSize = True
        Me.chkEx3.Checked = True
        Me.chkEx3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkEx3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkEx3.Location = New System.Drawing.Point(287, 319)
        Me.chkEx3.Name = "chkEx3"
        Me.chkEx3.Size = New System.Drawing.Size(132, 20)
        Me.chkEx3.TabIndex = 1059
        Me.chkEx3.Text = "Examination - 3"
        Me.chkEx3.UseVisualStyleBackColor = True
        '
        'chkEx1
        '
        Me.chkEx1.AutoSize = True
        Me.chkEx1.Checked = True
        Me.chkEx1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkEx1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkEx1.Location = New System.Drawing.Point(287, 293)
        Me.chkEx1.Name = "chkEx1"
        Me.chkEx1.Size = New System.Drawing.Size(132, 20)
        Me.chkEx1.TabIndex = 1058
        Me.chkEx1.Text = "Examination - 1"
        Me.chkEx1.UseVisualStyleBackColor = True
        '
        'chkEx2
        '
        Me.chkEx2.AutoSize = True
        Me.chkEx2.Checked = True
        Me.chkEx2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkEx2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkEx2.Location = New System.Drawing.Point(106, 319)
        Me.chkEx2.Name = "chkEx2"
        Me.chkEx2.Size = New System.Drawing.Size(132, 20)
        Me.chkEx2.TabIndex = 1056
        Me.chkEx2.Text = "Examination - 2"
        Me.chkEx2.UseVisualStyleBackColor = True
        '
        'chkAnnual
        '
        Me.chkAnnual.AutoSize = True
        Me.chkAnnual.Checked = True
        Me.chkAnnual.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkAnnual.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAnnual.Location = New System.Drawing.Point(106, 293)
        Me.chkAnnual.Name = "chkAnnual"
        Me.chkAnnual.Size = New System.Drawing.Size(170, 20)
        Me.chkAnnual.TabIndex = 1057
        Me.chkAnnual.Text = "Annual Development"
        Me.chkAnnual.UseVisualStyleBackColor = True
        '
        'frmNewAdmRevised
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdExit
        Me.ClientSize = New System.Drawing.Size(804, 578)
        Me.Controls.Add(Me.lblMsg)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label1)
        Me.Name = "frmNewAdmRevised"
        Me.Text = "Revised New Admission Candidates`s Fee"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents chkApr As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmdExit As System.Windows.Forms.Button
    Friend WithEvents cmdSure As System.Windows.Forms.Button
    Friend WithEvents chkSep As System.Windows.Forms.CheckBox
    Friend WithEvents chkNov As System.Windows.Forms.CheckBox
    Friend WithEvents chkMay As System.Windows.Forms.CheckBox
    Friend WithEvents chkJun As System.Windows.Forms.CheckBox
    Friend WithEvents chkJul As System.Windows.Forms.CheckBox
    Friend WithEvents chkAug As System.Windows.Forms.CheckBox
    Friend WithEvents chkOct As System.Windows.Forms.CheckBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents chkDec As System.Windows.Forms.CheckBox
    Friend WithEvents lblMsg As System.Windows.Forms.Label
    Friend WithEvents chkMar As System.Windows.Forms.CheckBox
    Friend WithEvents chkJan As System.Windows.Forms.CheckBox
    Friend WithEvents chkFeb As System.Windows.Forms.CheckBox
    Friend WithEvents txtSection As System.Windows.Forms.TextBox
    Friend WithEvents txtRoll As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtAdmNo As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtFather As System.Windows.Forms.TextBox
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents txtClass As System.Windows.Forms.TextBox
    Friend WithEvents chkEx3 As System.Windows.Forms.CheckBox
    Friend WithEvents chkEx1 As System.Windows.Forms.CheckBox
    Friend WithEvents chkEx2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkAnnual As System.Windows.Forms.CheckBox
End Class
