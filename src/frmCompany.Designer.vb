<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCompany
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtFirmCode = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtFirmName = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtPrefix = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtProprietor = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtPartner = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtAddress1 = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtAddress2 = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtCity = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtDistric = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtState = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtPincode = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtTinNo = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtCstNo = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.txtPhoneNo = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.txtMobileNo = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.txtDlNo1 = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.txtDlNo2 = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.txtFaxNo = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.txtEmailId = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.txtWebsite = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.cboNature = New System.Windows.Forms.ComboBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.txtStatus = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.dtpFYear1 = New System.Windows.Forms.DateTimePicker
        Me.Label24 = New System.Windows.Forms.Label
        Me.dtpFYear2 = New System.Windows.Forms.DateTimePicker
        Me.cmdSave = New System.Windows.Forms.Button
        Me.cmdExit = New System.Windows.Forms.Button
        Me.lblMsg = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(14, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Firm Code"
        '
        'txtFirmCode
        '
        Me.txtFirmCode.Location = New System.Drawing.Point(154, 14)
        Me.txtFirmCode.Name = "txtFirmCode"
        Me.txtFirmCode.Size = New System.Drawing.Size(200, 20)
        Me.txtFirmCode.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(14, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Firm Name"
        '
        'txtFirmName
        '
        Me.txtFirmName.Location = New System.Drawing.Point(154, 42)
        Me.txtFirmName.Name = "txtFirmName"
        Me.txtFirmName.Size = New System.Drawing.Size(200, 20)
        Me.txtFirmName.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(14, 73)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Prefix"
        '
        'txtPrefix
        '
        Me.txtPrefix.Location = New System.Drawing.Point(154, 70)
        Me.txtPrefix.Name = "txtPrefix"
        Me.txtPrefix.Size = New System.Drawing.Size(200, 20)
        Me.txtPrefix.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(14, 101)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "Proprietor"
        '
        'txtProprietor
        '
        Me.txtProprietor.Location = New System.Drawing.Point(154, 98)
        Me.txtProprietor.Name = "txtProprietor"
        Me.txtProprietor.Size = New System.Drawing.Size(200, 20)
        Me.txtProprietor.TabIndex = 3
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(14, 129)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "Partner"
        '
        'txtPartner
        '
        Me.txtPartner.Location = New System.Drawing.Point(154, 126)
        Me.txtPartner.Name = "txtPartner"
        Me.txtPartner.Size = New System.Drawing.Size(200, 20)
        Me.txtPartner.TabIndex = 4
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(14, 157)
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "Address"
        '
        'txtAddress1
        '
        Me.txtAddress1.Location = New System.Drawing.Point(154, 154)
        Me.txtAddress1.Name = "txtAddress1"
        Me.txtAddress1.Size = New System.Drawing.Size(200, 20)
        Me.txtAddress1.TabIndex = 5
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(14, 185)
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "Address 2"
        '
        'txtAddress2
        '
        Me.txtAddress2.Location = New System.Drawing.Point(154, 182)
        Me.txtAddress2.Name = "txtAddress2"
        Me.txtAddress2.Size = New System.Drawing.Size(200, 20)
        Me.txtAddress2.TabIndex = 6
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(14, 213)
        Me.Label8.Name = "Label8"
        Me.Label8.Text = "City"
        '
        'txtCity
        '
        Me.txtCity.Location = New System.Drawing.Point(154, 210)
        Me.txtCity.Name = "txtCity"
        Me.txtCity.Size = New System.Drawing.Size(200, 20)
        Me.txtCity.TabIndex = 7
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(14, 241)
        Me.Label9.Name = "Label9"
        Me.Label9.Text = "District"
        '
        'txtDistric
        '
        Me.txtDistric.Location = New System.Drawing.Point(154, 238)
        Me.txtDistric.Name = "txtDistric"
        Me.txtDistric.Size = New System.Drawing.Size(200, 20)
        Me.txtDistric.TabIndex = 8
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(14, 269)
        Me.Label10.Name = "Label10"
        Me.Label10.Text = "State"
        '
        'txtState
        '
        Me.txtState.Location = New System.Drawing.Point(154, 266)
        Me.txtState.Name = "txtState"
        Me.txtState.Size = New System.Drawing.Size(200, 20)
        Me.txtState.TabIndex = 9
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(14, 297)
        Me.Label11.Name = "Label11"
        Me.Label11.Text = "Pincode"
        '
        'txtPincode
        '
        Me.txtPincode.Location = New System.Drawing.Point(154, 294)
        Me.txtPincode.Name = "txtPincode"
        Me.txtPincode.Size = New System.Drawing.Size(200, 20)
        Me.txtPincode.TabIndex = 10
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(14, 325)
        Me.Label12.Name = "Label12"
        Me.Label12.Text = "Tin No"
        '
        'txtTinNo
        '
        Me.txtTinNo.Location = New System.Drawing.Point(154, 322)
        Me.txtTinNo.Name = "txtTinNo"
        Me.txtTinNo.Size = New System.Drawing.Size(200, 20)
        Me.txtTinNo.TabIndex = 11
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(394, 17)
        Me.Label13.Name = "Label13"
        Me.Label13.Text = "Cst No"
        '
        'txtCstNo
        '
        Me.txtCstNo.Location = New System.Drawing.Point(534, 14)
        Me.txtCstNo.Name = "txtCstNo"
        Me.txtCstNo.Size = New System.Drawing.Size(200, 20)
        Me.txtCstNo.TabIndex = 12
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(394, 45)
        Me.Label14.Name = "Label14"
        Me.Label14.Text = "Phone No"
        '
        'txtPhoneNo
        '
        Me.txtPhoneNo.Location = New System.Drawing.Point(534, 42)
        Me.txtPhoneNo.Name = "txtPhoneNo"
        Me.txtPhoneNo.Size = New System.Drawing.Size(200, 20)
        Me.txtPhoneNo.TabIndex = 13
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(394, 73)
        Me.Label15.Name = "Label15"
        Me.Label15.Text = "Mobile No"
        '
        'txtMobileNo
        '
        Me.txtMobileNo.Location = New System.Drawing.Point(534, 70)
        Me.txtMobileNo.Name = "txtMobileNo"
        Me.txtMobileNo.Size = New System.Drawing.Size(200, 20)
        Me.txtMobileNo.TabIndex = 14
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(394, 101)
        Me.Label16.Name = "Label16"
        Me.Label16.Text = "DL No 1"
        '
        'txtDlNo1
        '
        Me.txtDlNo1.Location = New System.Drawing.Point(534, 98)
        Me.txtDlNo1.Name = "txtDlNo1"
        Me.txtDlNo1.Size = New System.Drawing.Size(200, 20)
        Me.txtDlNo1.TabIndex = 15
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(394, 129)
        Me.Label17.Name = "Label17"
        Me.Label17.Text = "DL No 2"
        '
        'txtDlNo2
        '
        Me.txtDlNo2.Location = New System.Drawing.Point(534, 126)
        Me.txtDlNo2.Name = "txtDlNo2"
        Me.txtDlNo2.Size = New System.Drawing.Size(200, 20)
        Me.txtDlNo2.TabIndex = 16
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(394, 157)
        Me.Label18.Name = "Label18"
        Me.Label18.Text = "Fax No"
        '
        'txtFaxNo
        '
        Me.txtFaxNo.Location = New System.Drawing.Point(534, 154)
        Me.txtFaxNo.Name = "txtFaxNo"
        Me.txtFaxNo.Size = New System.Drawing.Size(200, 20)
        Me.txtFaxNo.TabIndex = 17
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(394, 185)
        Me.Label19.Name = "Label19"
        Me.Label19.Text = "Email Id"
        '
        'txtEmailId
        '
        Me.txtEmailId.Location = New System.Drawing.Point(534, 182)
        Me.txtEmailId.Name = "txtEmailId"
        Me.txtEmailId.Size = New System.Drawing.Size(200, 20)
        Me.txtEmailId.TabIndex = 18
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(394, 213)
        Me.Label20.Name = "Label20"
        Me.Label20.Text = "Website"
        '
        'txtWebsite
        '
        Me.txtWebsite.Location = New System.Drawing.Point(534, 210)
        Me.txtWebsite.Name = "txtWebsite"
        Me.txtWebsite.Size = New System.Drawing.Size(200, 20)
        Me.txtWebsite.TabIndex = 19
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(394, 241)
        Me.Label21.Name = "Label21"
        Me.Label21.Text = "Nature"
        '
        'cboNature
        '
        Me.cboNature.FormattingEnabled = True
        Me.cboNature.Items.AddRange(New Object() {"Retail", "Wholesale"})
        Me.cboNature.Location = New System.Drawing.Point(534, 238)
        Me.cboNature.Name = "cboNature"
        Me.cboNature.Size = New System.Drawing.Size(120, 20)
        Me.cboNature.TabIndex = 20
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(394, 269)
        Me.Label22.Name = "Label22"
        Me.Label22.Text = "Status"
        '
        'txtStatus
        '
        Me.txtStatus.Location = New System.Drawing.Point(534, 266)
        Me.txtStatus.Name = "txtStatus"
        Me.txtStatus.Size = New System.Drawing.Size(200, 20)
        Me.txtStatus.TabIndex = 21
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(394, 297)
        Me.Label23.Name = "Label23"
        Me.Label23.Text = "Financial Year From"
        '
        'dtpFYear1
        '
        Me.dtpFYear1.CustomFormat = "dd-MMM-yyyy"
        Me.dtpFYear1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpFYear1.Location = New System.Drawing.Point(534, 294)
        Me.dtpFYear1.Name = "dtpFYear1"
        Me.dtpFYear1.Size = New System.Drawing.Size(120, 20)
        Me.dtpFYear1.TabIndex = 22
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(394, 325)
        Me.Label24.Name = "Label24"
        Me.Label24.Text = "Financial Year To"
        '
        'dtpFYear2
        '
        Me.dtpFYear2.CustomFormat = "dd-MMM-yyyy"
        Me.dtpFYear2.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpFYear2.Location = New System.Drawing.Point(534, 322)
        Me.dtpFYear2.Name = "dtpFYear2"
        Me.dtpFYear2.Size = New System.Drawing.Size(120, 20)
        Me.dtpFYear2.TabIndex = 23
        '
        'cmdSave
        '
        Me.cmdSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSave.Location = New System.Drawing.Point(290, 360)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(70, 23)
        Me.cmdSave.TabIndex = 24
        Me.cmdSave.Text = "&Save"
        Me.cmdSave.UseVisualStyleBackColor = True
        '
        'cmdExit
        '
        Me.cmdExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExit.Location = New System.Drawing.Point(370, 360)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(70, 23)
        Me.cmdExit.TabIndex = 25
        Me.cmdExit.Text = "E&xit"
        Me.cmdExit.UseVisualStyleBackColor = True
        '
        'lblMsg
        '
        Me.lblMsg.AutoSize = True
        Me.lblMsg.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMsg.Location = New System.Drawing.Point(14, 362)
        Me.lblMsg.Name = "lblMsg"
        Me.lblMsg.Text = "lblMsg"
        '
        'frmCompany
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdExit
        Me.ClientSize = New System.Drawing.Size(760, 400)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtFirmCode)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtFirmName)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtPrefix)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtProprietor)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtPartner)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtAddress1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtAddress2)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtCity)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txtDistric)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.txtState)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.txtPincode)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.txtTinNo)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.txtCstNo)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.txtPhoneNo)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.txtMobileNo)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.txtDlNo1)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.txtDlNo2)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.txtFaxNo)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.txtEmailId)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.txtWebsite)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.cboNature)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.txtStatus)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.dtpFYear1)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.dtpFYear2)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.cmdExit)
        Me.Controls.Add(Me.lblMsg)
        Me.Name = "frmCompany"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Company Information"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtFirmCode As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtFirmName As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtPrefix As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtProprietor As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtPartner As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtAddress1 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtAddress2 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtCity As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtDistric As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtState As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtPincode As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtTinNo As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtCstNo As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtPhoneNo As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtMobileNo As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtDlNo1 As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtDlNo2 As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtFaxNo As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtEmailId As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtWebsite As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents cboNature As System.Windows.Forms.ComboBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txtStatus As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents dtpFYear1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents dtpFYear2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents cmdExit As System.Windows.Forms.Button
    Friend WithEvents lblMsg As System.Windows.Forms.Label
End Class
