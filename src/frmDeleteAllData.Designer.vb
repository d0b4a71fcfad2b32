<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDeleteAllData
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
        Me.ChkSales = New System.Windows.Forms.CheckBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmdExit = New System.Windows.Forms.Button
        Me.cmdSure = New System.Windows.Forms.Button
        Me.ChkProduct = New System.Windows.Forms.CheckBox
        Me.ChkUser = New System.Windows.Forms.CheckBox
        Me.ChkPurchase = New System.Windows.Forms.CheckBox
        Me.ChkReporting = New System.Windows.Forms.CheckBox
        Me.ChkTest = New System.Windows.Forms.CheckBox
        Me.ChkLetter = New System.Windows.Forms.CheckBox
        Me.ChkAccount = New System.Windows.Forms.CheckBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.chkCashBok = New System.Windows.Forms.CheckBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.lblMsg = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'ChkSales
        '
        Me.ChkSales.AutoSize = True
        Me.ChkSales.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkSales.Location = New System.Drawing.Point(19, 16)
        Me.ChkSales.Name = "ChkSales"
        Me.ChkSales.Size = New System.Drawing.Size(67, 20)
        Me.ChkSales.TabIndex = 0
        Me.ChkSales.Text = "&Sales"
        Me.ChkSales.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Comic Sans MS", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(174, 30)
        Me.Label1.TabIndex = 576
        Me.Label1.Text = "Delete All Data"
        '
        'cmdExit
        '
        Me.cmdExit.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdExit.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExit.Location = New System.Drawing.Point(120, 9)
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
        Me.cmdSure.Location = New System.Drawing.Point(23, 9)
        Me.cmdSure.Name = "cmdSure"
        Me.cmdSure.Size = New System.Drawing.Size(56, 23)
        Me.cmdSure.TabIndex = 1007
        Me.cmdSure.Text = "&Sure"
        Me.cmdSure.UseVisualStyleBackColor = False
        '
        'ChkProduct
        '
        Me.ChkProduct.AutoSize = True
        Me.ChkProduct.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkProduct.Location = New System.Drawing.Point(19, 146)
        Me.ChkProduct.Name = "ChkProduct"
        Me.ChkProduct.Size = New System.Drawing.Size(80, 20)
        Me.ChkProduct.TabIndex = 1013
        Me.ChkProduct.Text = "P&roduct"
        Me.ChkProduct.UseVisualStyleBackColor = True
        '
        'ChkUser
        '
        Me.ChkUser.AutoSize = True
        Me.ChkUser.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkUser.Location = New System.Drawing.Point(19, 198)
        Me.ChkUser.Name = "ChkUser"
        Me.ChkUser.Size = New System.Drawing.Size(60, 20)
        Me.ChkUser.TabIndex = 1014
        Me.ChkUser.Text = "&User"
        Me.ChkUser.UseVisualStyleBackColor = True
        '
        'ChkPurchase
        '
        Me.ChkPurchase.AutoSize = True
        Me.ChkPurchase.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkPurchase.Location = New System.Drawing.Point(19, 42)
        Me.ChkPurchase.Name = "ChkPurchase"
        Me.ChkPurchase.Size = New System.Drawing.Size(92, 20)
        Me.ChkPurchase.TabIndex = 1017
        Me.ChkPurchase.Text = "&Purchase"
        Me.ChkPurchase.UseVisualStyleBackColor = True
        '
        'ChkReporting
        '
        Me.ChkReporting.AutoSize = True
        Me.ChkReporting.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkReporting.Location = New System.Drawing.Point(19, 68)
        Me.ChkReporting.Name = "ChkReporting"
        Me.ChkReporting.Size = New System.Drawing.Size(95, 20)
        Me.ChkReporting.TabIndex = 1018
        Me.ChkReporting.Text = "Reporting"
        Me.ChkReporting.UseVisualStyleBackColor = True
        '
        'ChkTest
        '
        Me.ChkTest.AutoSize = True
        Me.ChkTest.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkTest.Location = New System.Drawing.Point(19, 94)
        Me.ChkTest.Name = "ChkTest"
        Me.ChkTest.Size = New System.Drawing.Size(58, 20)
        Me.ChkTest.TabIndex = 1019
        Me.ChkTest.Text = "Test"
        Me.ChkTest.UseVisualStyleBackColor = True
        '
        'ChkLetter
        '
        Me.ChkLetter.AutoSize = True
        Me.ChkLetter.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkLetter.Location = New System.Drawing.Point(19, 120)
        Me.ChkLetter.Name = "ChkLetter"
        Me.ChkLetter.Size = New System.Drawing.Size(70, 20)
        Me.ChkLetter.TabIndex = 1021
        Me.ChkLetter.Text = "&Letter "
        Me.ChkLetter.UseVisualStyleBackColor = True
        '
        'ChkAccount
        '
        Me.ChkAccount.AutoSize = True
        Me.ChkAccount.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkAccount.Location = New System.Drawing.Point(19, 172)
        Me.ChkAccount.Name = "ChkAccount"
        Me.ChkAccount.Size = New System.Drawing.Size(82, 20)
        Me.ChkAccount.TabIndex = 1024
        Me.ChkAccount.Text = "&Account"
        Me.ChkAccount.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.chkCashBok)
        Me.Panel1.Controls.Add(Me.ChkSales)
        Me.Panel1.Controls.Add(Me.ChkAccount)
        Me.Panel1.Controls.Add(Me.ChkProduct)
        Me.Panel1.Controls.Add(Me.ChkLetter)
        Me.Panel1.Controls.Add(Me.ChkUser)
        Me.Panel1.Controls.Add(Me.ChkTest)
        Me.Panel1.Controls.Add(Me.ChkPurchase)
        Me.Panel1.Controls.Add(Me.ChkReporting)
        Me.Panel1.Location = New System.Drawing.Point(62, 53)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(331, 245)
        Me.Panel1.TabIndex = 1025
        '
        'chkCashBok
        '
        Me.chkCashBok.AutoSize = True
        Me.chkCashBok.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCashBok.Location = New System.Drawing.Point(188, 16)
        Me.chkCashBok.Name = "chkCashBok"
        Me.chkCashBok.Size = New System.Drawing.Size(102, 20)
        Me.chkCashBok.TabIndex = 1025
        Me.chkCashBok.Text = "Cash &Book"
        Me.chkCashBok.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.cmdSure)
        Me.Panel2.Controls.Add(Me.cmdExit)
        Me.Panel2.Location = New System.Drawing.Point(130, 304)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(208, 45)
        Me.Panel2.TabIndex = 1026
        '
        'lblMsg
        '
        Me.lblMsg.AutoSize = True
        Me.lblMsg.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMsg.Location = New System.Drawing.Point(151, 352)
        Me.lblMsg.Name = "lblMsg"
        Me.lblMsg.Size = New System.Drawing.Size(48, 18)
        Me.lblMsg.TabIndex = 1027
        Me.lblMsg.Text = "lblMsg"
        '
        'frmDeleteAllData
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdExit
        Me.ClientSize = New System.Drawing.Size(804, 578)
        Me.Controls.Add(Me.lblMsg)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label1)
        Me.Name = "frmDeleteAllData"
        Me.Text = "Delete All Data"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ChkSales As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmdExit As System.Windows.Forms.Button
    Friend WithEvents cmdSure As System.Windows.Forms.Button
    Friend WithEvents ChkProduct As System.Windows.Forms.CheckBox
    Friend WithEvents ChkUser As System.Windows.Forms.CheckBox
    Friend WithEvents ChkPurchase As System.Windows.Forms.CheckBox
    Friend WithEvents ChkReporting As System.Windows.Forms.CheckBox
    Friend WithEvents ChkTest As System.Windows.Forms.CheckBox
    Friend WithEvents ChkLetter As System.Windows.Forms.CheckBox
    Friend WithEvents ChkAccount As System.Windows.Forms.CheckBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents chkCashBok As System.Windows.Forms.CheckBox
    Friend WithEvents lblMsg As System.Windows.Forms.Label
End Class
