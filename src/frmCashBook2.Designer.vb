<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCashBook2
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
        Me.gridView = New System.Windows.Forms.DataGrid
        Me.cmdPrint = New System.Windows.Forms.Button
        Me.cmdClose = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.cboDetailsFrom = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtSearch = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtNo = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.dtpDate = New System.Windows.Forms.DateTimePicker
        Me.Label5 = New System.Windows.Forms.Label
        Me.cboAccountName = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.lblAcNo = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.cboPaymentMode = New System.Windows.Forms.ComboBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtBank = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtPaybleAt = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtChqNo = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.dtpChqDate = New System.Windows.Forms.DateTimePicker
        Me.Label12 = New System.Windows.Forms.Label
        Me.cboAgainstInvNo = New System.Windows.Forms.ComboBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtDrAmount = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.txtCrAmount = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.txtDisc = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.txtRemarks = New System.Windows.Forms.TextBox
        Me.CmdNew = New System.Windows.Forms.Button
        Me.CmdUpdate = New System.Windows.Forms.Button
        Me.CmdDelete = New System.Windows.Forms.Button
        Me.CmdSubmit = New System.Windows.Forms.Button
        Me.cmdOut = New System.Windows.Forms.Button
        Me.cmdGrid = New System.Windows.Forms.Button
        Me.cmdPrintMR = New System.Windows.Forms.Button
        Me.CmdExit = New System.Windows.Forms.Button
        Me.lblMsg = New System.Windows.Forms.Label
        Me.txtDuplicatePaidAmount = New System.Windows.Forms.TextBox
        Me.dtpDated = New System.Windows.Forms.DateTimePicker
        CType(Me.gridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gridView
        '
        Me.gridView.DataMember = ""
        Me.gridView.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.gridView.ReadOnly = True
        Me.gridView.Location = New System.Drawing.Point(12, 12)
        Me.gridView.Name = "gridView"
        Me.gridView.Size = New System.Drawing.Size(616, 370)
        Me.gridView.TabIndex = 0
        Me.gridView.Visible = False
        '
        'cmdPrint
        '
        Me.cmdPrint.Location = New System.Drawing.Point(12, 388)
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.Size = New System.Drawing.Size(70, 23)
        Me.cmdPrint.TabIndex = 1
        Me.cmdPrint.Text = "&Print"
        Me.cmdPrint.UseVisualStyleBackColor = True
        Me.cmdPrint.Visible = False
        '
        'cmdClose
        '
        Me.cmdClose.Location = New System.Drawing.Point(88, 388)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(70, 23)
        Me.cmdClose.TabIndex = 2
        Me.cmdClose.Text = "&Close"
        Me.cmdClose.UseVisualStyleBackColor = True
        Me.cmdClose.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Type"
        '
        'cboDetailsFrom
        '
        Me.cboDetailsFrom.Items.AddRange(New Object() {"Receipt", "Payment", "General"})
        Me.cboDetailsFrom.Location = New System.Drawing.Point(110, 15)
        Me.cboDetailsFrom.Name = "cboDetailsFrom"
        Me.cboDetailsFrom.Size = New System.Drawing.Size(120, 21)
        Me.cboDetailsFrom.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(320, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Search"
        '
        'txtSearch
        '
        Me.txtSearch.Location = New System.Drawing.Point(420, 15)
        Me.txtSearch.Name = "txtSearch"
        Me.txtSearch.Size = New System.Drawing.Size(100, 21)
        Me.txtSearch.TabIndex = 6
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 46)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "No"
        '
        'txtNo
        '
        Me.txtNo.Location = New System.Drawing.Point(110, 43)
        Me.txtNo.Name = "txtNo"
        Me.txtNo.Size = New System.Drawing.Size(100, 21)
        Me.txtNo.TabIndex = 8
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(320, 46)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Date"
        '
        'dtpDate
        '
        Me.dtpDate.CustomFormat = "dd-MMM-yy"
        Me.dtpDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDate.Location = New System.Drawing.Point(420, 43)
        Me.dtpDate.Name = "dtpDate"
        Me.dtpDate.Size = New System.Drawing.Size(110, 21)
        Me.dtpDate.TabIndex = 10
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 74)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Account Name"
        '
        'cboAccountName
        '
        Me.cboAccountName.Location = New System.Drawing.Point(110, 71)
        Me.cboAccountName.Name = "cboAccountName"
        Me.cboAccountName.Size = New System.Drawing.Size(200, 21)
        Me.cboAccountName.TabIndex = 12
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(320, 74)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "A/c No"
        '
        'lblAcNo
        '
        Me.lblAcNo.Location = New System.Drawing.Point(420, 71)
        Me.lblAcNo.Name = "lblAcNo"
        Me.lblAcNo.Size = New System.Drawing.Size(100, 21)
        Me.lblAcNo.TabIndex = 14
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(12, 102)
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "Mode"
        '
        'cboPaymentMode
        '
        Me.cboPaymentMode.Items.AddRange(New Object() {"Cash", "Cheque", "Goods"})
        Me.cboPaymentMode.Location = New System.Drawing.Point(110, 99)
        Me.cboPaymentMode.Name = "cboPaymentMode"
        Me.cboPaymentMode.Size = New System.Drawing.Size(120, 21)
        Me.cboPaymentMode.TabIndex = 16
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(320, 102)
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 17
        Me.Label8.Text = "Bank"
        '
        'txtBank
        '
        Me.txtBank.Location = New System.Drawing.Point(420, 99)
        Me.txtBank.Name = "txtBank"
        Me.txtBank.Size = New System.Drawing.Size(180, 21)
        Me.txtBank.TabIndex = 18
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(12, 130)
        Me.Label9.Name = "Label9"
        Me.Label9.TabIndex = 19
        Me.Label9.Text = "Payble At"
        '
        'txtPaybleAt
        '
        Me.txtPaybleAt.Location = New System.Drawing.Point(110, 127)
        Me.txtPaybleAt.Name = "txtPaybleAt"
        Me.txtPaybleAt.Size = New System.Drawing.Size(180, 21)
        Me.txtPaybleAt.TabIndex = 20
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(320, 130)
        Me.Label10.Name = "Label10"
        Me.Label10.TabIndex = 21
        Me.Label10.Text = "Chq No"
        '
        'txtChqNo
        '
        Me.txtChqNo.Location = New System.Drawing.Point(420, 127)
        Me.txtChqNo.Name = "txtChqNo"
        Me.txtChqNo.Size = New System.Drawing.Size(120, 21)
        Me.txtChqNo.TabIndex = 22
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(12, 158)
        Me.Label11.Name = "Label11"
        Me.Label11.TabIndex = 23
        Me.Label11.Text = "Chq Date"
        '
        'dtpChqDate
        '
        Me.dtpChqDate.CustomFormat = "dd-MMM-yy"
        Me.dtpChqDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpChqDate.Location = New System.Drawing.Point(110, 155)
        Me.dtpChqDate.Name = "dtpChqDate"
        Me.dtpChqDate.Size = New System.Drawing.Size(110, 21)
        Me.dtpChqDate.TabIndex = 24
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(320, 158)
        Me.Label12.Name = "Label12"
        Me.Label12.TabIndex = 25
        Me.Label12.Text = "Against Inv No"
        '
        'cboAgainstInvNo
        '
        Me.cboAgainstInvNo.Location = New System.Drawing.Point(420, 155)
        Me.cboAgainstInvNo.Name = "cboAgainstInvNo"
        Me.cboAgainstInvNo.Size = New System.Drawing.Size(120, 21)
        Me.cboAgainstInvNo.TabIndex = 26
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(12, 186)
        Me.Label13.Name = "Label13"
        Me.Label13.TabIndex = 27
        Me.Label13.Text = "Dr Amount"
        '
        'txtDrAmount
        '
        Me.txtDrAmount.Location = New System.Drawing.Point(110, 183)
        Me.txtDrAmount.Name = "txtDrAmount"
        Me.txtDrAmount.Size = New System.Drawing.Size(100, 21)
        Me.txtDrAmount.TabIndex = 28
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(320, 186)
        Me.Label14.Name = "Label14"
        Me.Label14.TabIndex = 29
        Me.Label14.Text = "Cr Amount"
        '
        'txtCrAmount
        '
        Me.txtCrAmount.Location = New System.Drawing.Point(420, 183)
        Me.txtCrAmount.Name = "txtCrAmount"
        Me.txtCrAmount.Size = New System.Drawing.Size(100, 21)
        Me.txtCrAmount.TabIndex = 30
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(12, 214)
        Me.Label15.Name = "Label15"
        Me.Label15.TabIndex = 31
        Me.Label15.Text = "Disc"
        '
        'txtDisc
        '
        Me.txtDisc.Location = New System.Drawing.Point(110, 211)
        Me.txtDisc.Name = "txtDisc"
        Me.txtDisc.Size = New System.Drawing.Size(100, 21)
        Me.txtDisc.TabIndex = 32
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(12, 242)
        Me.Label16.Name = "Label16"
        Me.Label16.TabIndex = 33
        Me.Label16.Text = "Remarks"
        '
        'txtRemarks
        '
        Me.txtRemarks.Location = New System.Drawing.Point(110, 239)
        Me.txtRemarks.Name = "txtRemarks"
        Me.txtRemarks.Size = New System.Drawing.Size(410, 21)
        Me.txtRemarks.TabIndex = 34
        '
        'CmdNew
        '
        Me.CmdNew.Location = New System.Drawing.Point(12, 275)
        Me.CmdNew.Name = "CmdNew"
        Me.CmdNew.Size = New System.Drawing.Size(72, 23)
        Me.CmdNew.TabIndex = 35
        Me.CmdNew.Text = "&New"
        Me.CmdNew.UseVisualStyleBackColor = True
        '
        'CmdUpdate
        '
        Me.CmdUpdate.Location = New System.Drawing.Point(90, 275)
        Me.CmdUpdate.Name = "CmdUpdate"
        Me.CmdUpdate.Size = New System.Drawing.Size(72, 23)
        Me.CmdUpdate.TabIndex = 36
        Me.CmdUpdate.Text = "&Update"
        Me.CmdUpdate.UseVisualStyleBackColor = True
        '
        'CmdDelete
        '
        Me.CmdDelete.Location = New System.Drawing.Point(168, 275)
        Me.CmdDelete.Name = "CmdDelete"
        Me.CmdDelete.Size = New System.Drawing.Size(72, 23)
        Me.CmdDelete.TabIndex = 37
        Me.CmdDelete.Text = "&Delete"
        Me.CmdDelete.UseVisualStyleBackColor = True
        '
        'CmdSubmit
        '
        Me.CmdSubmit.Location = New System.Drawing.Point(246, 275)
        Me.CmdSubmit.Name = "CmdSubmit"
        Me.CmdSubmit.Size = New System.Drawing.Size(72, 23)
        Me.CmdSubmit.TabIndex = 38
        Me.CmdSubmit.Text = "&Submit"
        Me.CmdSubmit.UseVisualStyleBackColor = True
        '
        'cmdOut
        '
        Me.cmdOut.Location = New System.Drawing.Point(324, 275)
        Me.cmdOut.Name = "cmdOut"
        Me.cmdOut.Size = New System.Drawing.Size(72, 23)
        Me.cmdOut.TabIndex = 39
        Me.cmdOut.Text = "O&ut"
        Me.cmdOut.UseVisualStyleBackColor = True
        '
        'cmdGrid
        '
        Me.cmdGrid.Location = New System.Drawing.Point(402, 275)
        Me.cmdGrid.Name = "cmdGrid"
        Me.cmdGrid.Size = New System.Drawing.Size(72, 23)
        Me.cmdGrid.TabIndex = 40
        Me.cmdGrid.Text = "&Grid"
        Me.cmdGrid.UseVisualStyleBackColor = True
        '
        'cmdPrintMR
        '
        Me.cmdPrintMR.Location = New System.Drawing.Point(480, 275)
        Me.cmdPrintMR.Name = "cmdPrintMR"
        Me.cmdPrintMR.Size = New System.Drawing.Size(72, 23)
        Me.cmdPrintMR.TabIndex = 41
        Me.cmdPrintMR.Text = "Print &MR"
        Me.cmdPrintMR.UseVisualStyleBackColor = True
        '
        'CmdExit
        '
        Me.CmdExit.Location = New System.Drawing.Point(558, 275)
        Me.CmdExit.Name = "CmdExit"
        Me.CmdExit.Size = New System.Drawing.Size(72, 23)
        Me.CmdExit.TabIndex = 42
        Me.CmdExit.Text = "E&xit"
        Me.CmdExit.UseVisualStyleBackColor = True
        '
        'lblMsg
        '
        Me.lblMsg.AutoSize = True
        Me.lblMsg.Location = New System.Drawing.Point(12, 311)
        Me.lblMsg.Name = "lblMsg"
        Me.lblMsg.TabIndex = 43
        Me.lblMsg.Text = ""
        '
        'txtDuplicatePaidAmount
        '
        Me.txtDuplicatePaidAmount.Location = New System.Drawing.Point(420, 211)
        Me.txtDuplicatePaidAmount.Name = "txtDuplicatePaidAmount"
        Me.txtDuplicatePaidAmount.Size = New System.Drawing.Size(100, 21)
        Me.txtDuplicatePaidAmount.TabIndex = 44
        Me.txtDuplicatePaidAmount.Visible = False
        '
        'dtpDated
        '
        Me.dtpDated.CustomFormat = "dd-MMM-yy"
        Me.dtpDated.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDated.Location = New System.Drawing.Point(420, 211)
        Me.dtpDated.Name = "dtpDated"
        Me.dtpDated.Size = New System.Drawing.Size(110, 21)
        Me.dtpDated.TabIndex = 45
        Me.dtpDated.Visible = False
        '
        'frmCashBook2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(640, 420)
        Me.Controls.Add(Me.gridView)
        Me.Controls.Add(Me.cmdPrint)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cboDetailsFrom)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtSearch)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtNo)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.dtpDate)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.cboAccountName)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.lblAcNo)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.cboPaymentMode)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtBank)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txtPaybleAt)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.txtChqNo)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.dtpChqDate)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.cboAgainstInvNo)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.txtDrAmount)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.txtCrAmount)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.txtDisc)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.txtRemarks)
        Me.Controls.Add(Me.CmdNew)
        Me.Controls.Add(Me.CmdUpdate)
        Me.Controls.Add(Me.CmdDelete)
        Me.Controls.Add(Me.CmdSubmit)
        Me.Controls.Add(Me.cmdOut)
        Me.Controls.Add(Me.cmdGrid)
        Me.Controls.Add(Me.cmdPrintMR)
        Me.Controls.Add(Me.CmdExit)
        Me.Controls.Add(Me.lblMsg)
        Me.Controls.Add(Me.txtDuplicatePaidAmount)
        Me.Controls.Add(Me.dtpDated)
        Me.Name = "frmCashBook2"
        Me.Text = "Cash Book"
        CType(Me.gridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmdOut As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
End Class
