<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmUserAllow
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents txtCreditNoteUpdate As System.Windows.Forms.TextBox
    Friend WithEvents txtDebitNoteUpdate As System.Windows.Forms.TextBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents txtBreakageExpUpdate As System.Windows.Forms.TextBox
    Friend WithEvents txtCashBookUpdate As System.Windows.Forms.TextBox
    Friend WithEvents txtJurnalUpdate As System.Windows.Forms.TextBox
    Friend WithEvents txtUserUpdate As System.Windows.Forms.TextBox
    Friend WithEvents txtCategoryUpdate As System.Windows.Forms.TextBox
    Friend WithEvents txtMfgNameUpdate As System.Windows.Forms.TextBox
    Friend WithEvents txtAccountUpdate As System.Windows.Forms.TextBox
    Friend WithEvents txtProductUpdate As System.Windows.Forms.TextBox
    Friend WithEvents txtPurchaseUpdate As System.Windows.Forms.TextBox
    Friend WithEvents txtSalesUpdate As System.Windows.Forms.TextBox
    Friend WithEvents txtCreditNote As System.Windows.Forms.TextBox
    Friend WithEvents txtDebitNote As System.Windows.Forms.TextBox
    Friend WithEvents txtCloseYear As System.Windows.Forms.TextBox
    Friend WithEvents txtParameter As System.Windows.Forms.TextBox
    Friend WithEvents txtFirm As System.Windows.Forms.TextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents txtUserNameSearch As System.Windows.Forms.TextBox
    Friend WithEvents CmdSave As System.Windows.Forms.Button
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents txtBreakageExp As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents txtCashBook As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents txtJurnal As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents txtUser As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents txtCategory As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents txtMfgName As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents txtAccount As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents txtProduct As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents txtPurchase As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents txtSales As System.Windows.Forms.TextBox
    Friend WithEvents CboUserId As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtCreditNoteDelete As System.Windows.Forms.TextBox
    Friend WithEvents txtDebitNoteDelete As System.Windows.Forms.TextBox
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents txtBreakageExpDelete As System.Windows.Forms.TextBox
    Friend WithEvents txtCashBookDelete As System.Windows.Forms.TextBox
    Friend WithEvents txtJurnalDelete As System.Windows.Forms.TextBox
    Friend WithEvents txtUserDelete As System.Windows.Forms.TextBox
    Friend WithEvents txtCategoryDelete As System.Windows.Forms.TextBox
    Friend WithEvents txtMfgNameDelete As System.Windows.Forms.TextBox
    Friend WithEvents txtAccountDelete As System.Windows.Forms.TextBox
    Friend WithEvents txtProductDelete As System.Windows.Forms.TextBox
    Friend WithEvents txtPurchaseDelete As System.Windows.Forms.TextBox
    Friend WithEvents txtSalesDelete As System.Windows.Forms.TextBox
    Friend WithEvents TextBox51 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox52 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox53 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox54 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox55 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox56 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox58 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox60 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox61 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox62 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox63 As System.Windows.Forms.TextBox
    Friend WithEvents textBox As System.Windows.Forms.TextBox
    Friend WithEvents txtSalesPrint As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtuserAllow As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtCashBookPrint As System.Windows.Forms.TextBox
    Friend WithEvents cmdExit As System.Windows.Forms.Button
    Friend WithEvents cmdAllYes As System.Windows.Forms.Button
    Friend WithEvents cmdAllNo As System.Windows.Forms.Button
    Friend WithEvents cmdFormYes As System.Windows.Forms.Button
    Friend WithEvents cmdFormNo As System.Windows.Forms.Button
    Friend WithEvents cmdUpdateYes As System.Windows.Forms.Button
    Friend WithEvents cmdUpdateNo As System.Windows.Forms.Button
    Friend WithEvents cmdDeleteYes As System.Windows.Forms.Button
    Friend WithEvents cmdDeleteNo As System.Windows.Forms.Button
    Friend WithEvents cmdPrintYes As System.Windows.Forms.Button
    Friend WithEvents cmdPrintNo As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtSalesRegister As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtStock As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lblMsg As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.txtSalesRegister = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtStock = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.cmdPrintNo = New System.Windows.Forms.Button()
        Me.cmdPrintYes = New System.Windows.Forms.Button()
        Me.cmdDeleteNo = New System.Windows.Forms.Button()
        Me.cmdDeleteYes = New System.Windows.Forms.Button()
        Me.cmdUpdateNo = New System.Windows.Forms.Button()
        Me.cmdUpdateYes = New System.Windows.Forms.Button()
        Me.cmdFormNo = New System.Windows.Forms.Button()
        Me.cmdFormYes = New System.Windows.Forms.Button()
        Me.cmdAllNo = New System.Windows.Forms.Button()
        Me.cmdAllYes = New System.Windows.Forms.Button()
        Me.cmdExit = New System.Windows.Forms.Button()
        Me.CmdSave = New System.Windows.Forms.Button()
        Me.lblMsg = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox51 = New System.Windows.Forms.TextBox()
        Me.TextBox52 = New System.Windows.Forms.TextBox()
        Me.TextBox53 = New System.Windows.Forms.TextBox()
        Me.TextBox54 = New System.Windows.Forms.TextBox()
        Me.TextBox55 = New System.Windows.Forms.TextBox()
        Me.TextBox56 = New System.Windows.Forms.TextBox()
        Me.txtCashBookPrint = New System.Windows.Forms.TextBox()
        Me.TextBox58 = New System.Windows.Forms.TextBox()
        Me.txtuserAllow = New System.Windows.Forms.TextBox()
        Me.TextBox60 = New System.Windows.Forms.TextBox()
        Me.TextBox61 = New System.Windows.Forms.TextBox()
        Me.TextBox62 = New System.Windows.Forms.TextBox()
        Me.TextBox63 = New System.Windows.Forms.TextBox()
        Me.textBox = New System.Windows.Forms.TextBox()
        Me.txtSalesPrint = New System.Windows.Forms.TextBox()
        Me.txtCreditNoteDelete = New System.Windows.Forms.TextBox()
        Me.txtDebitNoteDelete = New System.Windows.Forms.TextBox()
        Me.TextBox35 = New System.Windows.Forms.TextBox()
        Me.TextBox36 = New System.Windows.Forms.TextBox()
        Me.TextBox37 = New System.Windows.Forms.TextBox()
        Me.txtBreakageExpDelete = New System.Windows.Forms.TextBox()
        Me.txtCashBookDelete = New System.Windows.Forms.TextBox()
        Me.txtJurnalDelete = New System.Windows.Forms.TextBox()
        Me.txtUserDelete = New System.Windows.Forms.TextBox()
        Me.txtCategoryDelete = New System.Windows.Forms.TextBox()
        Me.txtMfgNameDelete = New System.Windows.Forms.TextBox()
        Me.txtAccountDelete = New System.Windows.Forms.TextBox()
        Me.txtProductDelete = New System.Windows.Forms.TextBox()
        Me.txtPurchaseDelete = New System.Windows.Forms.TextBox()
        Me.txtSalesDelete = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtCreditNoteUpdate = New System.Windows.Forms.TextBox()
        Me.txtDebitNoteUpdate = New System.Windows.Forms.TextBox()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.txtBreakageExpUpdate = New System.Windows.Forms.TextBox()
        Me.txtCashBookUpdate = New System.Windows.Forms.TextBox()
        Me.txtJurnalUpdate = New System.Windows.Forms.TextBox()
        Me.txtUserUpdate = New System.Windows.Forms.TextBox()
        Me.txtCategoryUpdate = New System.Windows.Forms.TextBox()
        Me.txtMfgNameUpdate = New System.Windows.Forms.TextBox()
        Me.txtAccountUpdate = New System.Windows.Forms.TextBox()
        Me.txtProductUpdate = New System.Windows.Forms.TextBox()
        Me.txtPurchaseUpdate = New System.Windows.Forms.TextBox()
        Me.txtSalesUpdate = New System.Windows.Forms.TextBox()
        Me.txtCreditNote = New System.Windows.Forms.TextBox()
        Me.txtDebitNote = New System.Windows.Forms.TextBox()
        Me.txtCloseYear = New System.Windows.Forms.TextBox()
        Me.txtParameter = New System.Windows.Forms.TextBox()
        Me.txtFirm = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.txtUserNameSearch = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.txtBreakageExp = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.txtCashBook = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.txtJurnal = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.txtUser = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.txtCategory = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.txtMfgName = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.txtAccount = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.txtProduct = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.txtPurchase = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txtSales = New System.Windows.Forms.TextBox()
        Me.CboUserId = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Panel4.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.SystemColors.Control
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.txtSalesRegister)
        Me.Panel4.Controls.Add(Me.Label8)
        Me.Panel4.Controls.Add(Me.txtStock)
        Me.Panel4.Controls.Add(Me.Label7)
        Me.Panel4.Controls.Add(Me.GroupBox1)
        Me.Panel4.Controls.Add(Me.lblMsg)
        Me.Panel4.Controls.Add(Me.Label5)
        Me.Panel4.Controls.Add(Me.Label4)
        Me.Panel4.Controls.Add(Me.TextBox51)
        Me.Panel4.Controls.Add(Me.TextBox52)
        Me.Panel4.Controls.Add(Me.TextBox53)
        Me.Panel4.Controls.Add(Me.TextBox54)
        Me.Panel4.Controls.Add(Me.TextBox55)
        Me.Panel4.Controls.Add(Me.TextBox56)
        Me.Panel4.Controls.Add(Me.txtCashBookPrint)
        Me.Panel4.Controls.Add(Me.TextBox58)
        Me.Panel4.Controls.Add(Me.txtuserAllow)
        Me.Panel4.Controls.Add(Me.TextBox60)
        Me.Panel4.Controls.Add(Me.TextBox61)
        Me.Panel4.Controls.Add(Me.TextBox62)
        Me.Panel4.Controls.Add(Me.TextBox63)
        Me.Panel4.Controls.Add(Me.textBox)
        Me.Panel4.Controls.Add(Me.txtSalesPrint)
        Me.Panel4.Controls.Add(Me.txtCreditNoteDelete)
        Me.Panel4.Controls.Add(Me.txtDebitNoteDelete)
        Me.Panel4.Controls.Add(Me.TextBox35)
        Me.Panel4.Controls.Add(Me.TextBox36)
        Me.Panel4.Controls.Add(Me.TextBox37)
        Me.Panel4.Controls.Add(Me.txtBreakageExpDelete)
        Me.Panel4.Controls.Add(Me.txtCashBookDelete)
        Me.Panel4.Controls.Add(Me.txtJurnalDelete)
        Me.Panel4.Controls.Add(Me.txtUserDelete)
        Me.Panel4.Controls.Add(Me.txtCategoryDelete)
        Me.Panel4.Controls.Add(Me.txtMfgNameDelete)
        Me.Panel4.Controls.Add(Me.txtAccountDelete)
        Me.Panel4.Controls.Add(Me.txtProductDelete)
        Me.Panel4.Controls.Add(Me.txtPurchaseDelete)
        Me.Panel4.Controls.Add(Me.txtSalesDelete)
        Me.Panel4.Controls.Add(Me.Label3)
        Me.Panel4.Controls.Add(Me.Label2)
        Me.Panel4.Controls.Add(Me.Label1)
        Me.Panel4.Controls.Add(Me.txtCreditNoteUpdate)
        Me.Panel4.Controls.Add(Me.txtDebitNoteUpdate)
        Me.Panel4.Controls.Add(Me.TextBox26)
        Me.Panel4.Controls.Add(Me.TextBox25)
        Me.Panel4.Controls.Add(Me.TextBox24)
        Me.Panel4.Controls.Add(Me.txtBreakageExpUpdate)
        Me.Panel4.Controls.Add(Me.txtCashBookUpdate)
        Me.Panel4.Controls.Add(Me.txtJurnalUpdate)
        Me.Panel4.Controls.Add(Me.txtUserUpdate)
        Me.Panel4.Controls.Add(Me.txtCategoryUpdate)
        Me.Panel4.Controls.Add(Me.txtMfgNameUpdate)
        Me.Panel4.Controls.Add(Me.txtAccountUpdate)
        Me.Panel4.Controls.Add(Me.txtProductUpdate)
        Me.Panel4.Controls.Add(Me.txtPurchaseUpdate)
        Me.Panel4.Controls.Add(Me.txtSalesUpdate)
        Me.Panel4.Controls.Add(Me.txtCreditNote)
        Me.Panel4.Controls.Add(Me.txtDebitNote)
        Me.Panel4.Controls.Add(Me.txtCloseYear)
        Me.Panel4.Controls.Add(Me.txtParameter)
        Me.Panel4.Controls.Add(Me.txtFirm)
        Me.Panel4.Controls.Add(Me.Label40)
        Me.Panel4.Controls.Add(Me.Label39)
        Me.Panel4.Controls.Add(Me.Label38)
        Me.Panel4.Controls.Add(Me.Label37)
        Me.Panel4.Controls.Add(Me.Label36)
        Me.Panel4.Controls.Add(Me.txtUserNameSearch)
        Me.Panel4.Controls.Add(Me.Label34)
        Me.Panel4.Controls.Add(Me.txtBreakageExp)
        Me.Panel4.Controls.Add(Me.Label33)
        Me.Panel4.Controls.Add(Me.txtCashBook)
        Me.Panel4.Controls.Add(Me.Label32)
        Me.Panel4.Controls.Add(Me.txtJurnal)
        Me.Panel4.Controls.Add(Me.Label31)
        Me.Panel4.Controls.Add(Me.txtUser)
        Me.Panel4.Controls.Add(Me.Label30)
        Me.Panel4.Controls.Add(Me.txtCategory)
        Me.Panel4.Controls.Add(Me.Label29)
        Me.Panel4.Controls.Add(Me.txtMfgName)
        Me.Panel4.Controls.Add(Me.Label28)
        Me.Panel4.Controls.Add(Me.txtAccount)
        Me.Panel4.Controls.Add(Me.Label27)
        Me.Panel4.Controls.Add(Me.txtProduct)
        Me.Panel4.Controls.Add(Me.Label26)
        Me.Panel4.Controls.Add(Me.txtPurchase)
        Me.Panel4.Controls.Add(Me.Label25)
        Me.Panel4.Controls.Add(Me.txtSales)
        Me.Panel4.Controls.Add(Me.CboUserId)
        Me.Panel4.Location = New System.Drawing.Point(21, 44)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(672, 422)
        Me.Panel4.TabIndex = 412
        '
        'txtSalesRegister
        '
        Me.txtSalesRegister.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSalesRegister.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSalesRegister.Location = New System.Drawing.Point(437, 79)
        Me.txtSalesRegister.MaxLength = 1
        Me.txtSalesRegister.Name = "txtSalesRegister"
        Me.txtSalesRegister.Size = New System.Drawing.Size(24, 20)
        Me.txtSalesRegister.TabIndex = 531
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(337, 79)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(104, 20)
        Me.Label8.TabIndex = 530
        Me.Label8.Text = "Sales Register"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtStock
        '
        Me.txtStock.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtStock.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStock.Location = New System.Drawing.Point(437, 54)
        Me.txtStock.MaxLength = 1
        Me.txtStock.Name = "txtStock"
        Me.txtStock.Size = New System.Drawing.Size(24, 20)
        Me.txtStock.TabIndex = 529
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(337, 54)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(96, 20)
        Me.Label7.TabIndex = 528
        Me.Label7.Text = "Stock"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cmdPrintNo)
        Me.GroupBox1.Controls.Add(Me.cmdPrintYes)
        Me.GroupBox1.Controls.Add(Me.cmdDeleteNo)
        Me.GroupBox1.Controls.Add(Me.cmdDeleteYes)
        Me.GroupBox1.Controls.Add(Me.cmdUpdateNo)
        Me.GroupBox1.Controls.Add(Me.cmdUpdateYes)
        Me.GroupBox1.Controls.Add(Me.cmdFormNo)
        Me.GroupBox1.Controls.Add(Me.cmdFormYes)
        Me.GroupBox1.Controls.Add(Me.cmdAllNo)
        Me.GroupBox1.Controls.Add(Me.cmdAllYes)
        Me.GroupBox1.Controls.Add(Me.cmdExit)
        Me.GroupBox1.Controls.Add(Me.CmdSave)
        Me.GroupBox1.Location = New System.Drawing.Point(331, 260)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(327, 122)
        Me.GroupBox1.TabIndex = 527
        Me.GroupBox1.TabStop = False
        '
        'cmdPrintNo
        '
        Me.cmdPrintNo.BackColor = System.Drawing.SystemColors.Control
        Me.cmdPrintNo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdPrintNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPrintNo.Location = New System.Drawing.Point(255, 49)
        Me.cmdPrintNo.Name = "cmdPrintNo"
        Me.cmdPrintNo.Size = New System.Drawing.Size(64, 24)
        Me.cmdPrintNo.TabIndex = 426
        Me.cmdPrintNo.Text = "Print No"
        Me.cmdPrintNo.UseVisualStyleBackColor = False
        '
        'cmdPrintYes
        '
        Me.cmdPrintYes.BackColor = System.Drawing.SystemColors.Control
        Me.cmdPrintYes.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdPrintYes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPrintYes.Location = New System.Drawing.Point(255, 17)
        Me.cmdPrintYes.Name = "cmdPrintYes"
        Me.cmdPrintYes.Size = New System.Drawing.Size(64, 24)
        Me.cmdPrintYes.TabIndex = 425
        Me.cmdPrintYes.Text = "Print Yes"
        Me.cmdPrintYes.UseVisualStyleBackColor = False
        '
        'cmdDeleteNo
        '
        Me.cmdDeleteNo.BackColor = System.Drawing.SystemColors.Control
        Me.cmdDeleteNo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdDeleteNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDeleteNo.Location = New System.Drawing.Point(175, 49)
        Me.cmdDeleteNo.Name = "cmdDeleteNo"
        Me.cmdDeleteNo.Size = New System.Drawing.Size(72, 24)
        Me.cmdDeleteNo.TabIndex = 424
        Me.cmdDeleteNo.Text = "Delete No"
        Me.cmdDeleteNo.UseVisualStyleBackColor = False
        '
        'cmdDeleteYes
        '
        Me.cmdDeleteYes.BackColor = System.Drawing.SystemColors.Control
        Me.cmdDeleteYes.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdDeleteYes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDeleteYes.Location = New System.Drawing.Point(175, 17)
        Me.cmdDeleteYes.Name = "cmdDeleteYes"
        Me.cmdDeleteYes.Size = New System.Drawing.Size(72, 24)
        Me.cmdDeleteYes.TabIndex = 423
        Me.cmdDeleteYes.Text = "Delete Yes"
        Me.cmdDeleteYes.UseVisualStyleBackColor = False
        '
        'cmdUpdateNo
        '
        Me.cmdUpdateNo.BackColor = System.Drawing.SystemColors.Control
        Me.cmdUpdateNo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdUpdateNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdUpdateNo.Location = New System.Drawing.Point(87, 49)
        Me.cmdUpdateNo.Name = "cmdUpdateNo"
        Me.cmdUpdateNo.Size = New System.Drawing.Size(80, 24)
        Me.cmdUpdateNo.TabIndex = 422
        Me.cmdUpdateNo.Text = "Update No"
        Me.cmdUpdateNo.UseVisualStyleBackColor = False
        '
        'cmdUpdateYes
        '
        Me.cmdUpdateYes.BackColor = System.Drawing.SystemColors.Control
        Me.cmdUpdateYes.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdUpdateYes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdUpdateYes.Location = New System.Drawing.Point(87, 17)
        Me.cmdUpdateYes.Name = "cmdUpdateYes"
        Me.cmdUpdateYes.Size = New System.Drawing.Size(80, 24)
        Me.cmdUpdateYes.TabIndex = 421
        Me.cmdUpdateYes.Text = "Update Yes"
        Me.cmdUpdateYes.UseVisualStyleBackColor = False
        '
        'cmdFormNo
        '
        Me.cmdFormNo.BackColor = System.Drawing.SystemColors.Control
        Me.cmdFormNo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdFormNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdFormNo.Location = New System.Drawing.Point(15, 49)
        Me.cmdFormNo.Name = "cmdFormNo"
        Me.cmdFormNo.Size = New System.Drawing.Size(64, 24)
        Me.cmdFormNo.TabIndex = 420
        Me.cmdFormNo.Text = "Form No"
        Me.cmdFormNo.UseVisualStyleBackColor = False
        '
        'cmdFormYes
        '
        Me.cmdFormYes.BackColor = System.Drawing.SystemColors.Control
        Me.cmdFormYes.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdFormYes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdFormYes.Location = New System.Drawing.Point(15, 17)
        Me.cmdFormYes.Name = "cmdFormYes"
        Me.cmdFormYes.Size = New System.Drawing.Size(64, 24)
        Me.cmdFormYes.TabIndex = 419
        Me.cmdFormYes.Text = "Form Yes"
        Me.cmdFormYes.UseVisualStyleBackColor = False
        '
        'cmdAllNo
        '
        Me.cmdAllNo.BackColor = System.Drawing.SystemColors.Control
        Me.cmdAllNo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdAllNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAllNo.Location = New System.Drawing.Point(87, 81)
        Me.cmdAllNo.Name = "cmdAllNo"
        Me.cmdAllNo.Size = New System.Drawing.Size(80, 24)
        Me.cmdAllNo.TabIndex = 418
        Me.cmdAllNo.Text = "All &No"
        Me.cmdAllNo.UseVisualStyleBackColor = False
        '
        'cmdAllYes
        '
        Me.cmdAllYes.BackColor = System.Drawing.SystemColors.Control
        Me.cmdAllYes.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdAllYes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAllYes.Location = New System.Drawing.Point(15, 81)
        Me.cmdAllYes.Name = "cmdAllYes"
        Me.cmdAllYes.Size = New System.Drawing.Size(64, 24)
        Me.cmdAllYes.TabIndex = 417
        Me.cmdAllYes.Text = "All &Yes"
        Me.cmdAllYes.UseVisualStyleBackColor = False
        '
        'cmdExit
        '
        Me.cmdExit.BackColor = System.Drawing.SystemColors.Control
        Me.cmdExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdExit.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExit.Location = New System.Drawing.Point(255, 81)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(64, 24)
        Me.cmdExit.TabIndex = 416
        Me.cmdExit.Text = "E&xit"
        Me.cmdExit.UseVisualStyleBackColor = False
        '
        'CmdSave
        '
        Me.CmdSave.BackColor = System.Drawing.SystemColors.Control
        Me.CmdSave.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CmdSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdSave.Location = New System.Drawing.Point(175, 81)
        Me.CmdSave.Name = "CmdSave"
        Me.CmdSave.Size = New System.Drawing.Size(72, 24)
        Me.CmdSave.TabIndex = 21
        Me.CmdSave.Text = "&Save"
        Me.CmdSave.UseVisualStyleBackColor = False
        '
        'lblMsg
        '
        Me.lblMsg.AutoSize = True
        Me.lblMsg.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMsg.Location = New System.Drawing.Point(431, 386)
        Me.lblMsg.Name = "lblMsg"
        Me.lblMsg.Size = New System.Drawing.Size(48, 18)
        Me.lblMsg.TabIndex = 526
        Me.lblMsg.Text = "lblMsg"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(325, 198)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(48, 20)
        Me.Label5.TabIndex = 415
        Me.Label5.Text = "Allow"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(102, 30)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(77, 20)
        Me.Label4.TabIndex = 112
        Me.Label4.Text = "Main Form"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox51
        '
        Me.TextBox51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox51.Location = New System.Drawing.Point(301, 390)
        Me.TextBox51.MaxLength = 1
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New System.Drawing.Size(24, 20)
        Me.TextBox51.TabIndex = 108
        '
        'TextBox52
        '
        Me.TextBox52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox52.Location = New System.Drawing.Point(301, 366)
        Me.TextBox52.MaxLength = 1
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New System.Drawing.Size(24, 20)
        Me.TextBox52.TabIndex = 107
        '
        'TextBox53
        '
        Me.TextBox53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox53.Location = New System.Drawing.Point(301, 342)
        Me.TextBox53.MaxLength = 1
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New System.Drawing.Size(24, 20)
        Me.TextBox53.TabIndex = 106
        '
        'TextBox54
        '
        Me.TextBox54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox54.Location = New System.Drawing.Point(301, 318)
        Me.TextBox54.MaxLength = 1
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New System.Drawing.Size(24, 20)
        Me.TextBox54.TabIndex = 105
        '
        'TextBox55
        '
        Me.TextBox55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox55.Location = New System.Drawing.Point(301, 294)
        Me.TextBox55.MaxLength = 1
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New System.Drawing.Size(24, 20)
        Me.TextBox55.TabIndex = 104
        '
        'TextBox56
        '
        Me.TextBox56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox56.Location = New System.Drawing.Point(301, 270)
        Me.TextBox56.MaxLength = 1
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New System.Drawing.Size(24, 20)
        Me.TextBox56.TabIndex = 103
        '
        'txtCashBookPrint
        '
        Me.txtCashBookPrint.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCashBookPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCashBookPrint.Location = New System.Drawing.Point(301, 246)
        Me.txtCashBookPrint.MaxLength = 1
        Me.txtCashBookPrint.Name = "txtCashBookPrint"
        Me.txtCashBookPrint.Size = New System.Drawing.Size(24, 20)
        Me.txtCashBookPrint.TabIndex = 102
        '
        'TextBox58
        '
        Me.TextBox58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox58.Location = New System.Drawing.Point(301, 222)
        Me.TextBox58.MaxLength = 1
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New System.Drawing.Size(24, 20)
        Me.TextBox58.TabIndex = 101
        '
        'txtuserAllow
        '
        Me.txtuserAllow.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtuserAllow.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtuserAllow.Location = New System.Drawing.Point(301, 198)
        Me.txtuserAllow.MaxLength = 1
        Me.txtuserAllow.Name = "txtuserAllow"
        Me.txtuserAllow.Size = New System.Drawing.Size(24, 20)
        Me.txtuserAllow.TabIndex = 100
        '
        'TextBox60
        '
        Me.TextBox60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox60.Location = New System.Drawing.Point(301, 174)
        Me.TextBox60.MaxLength = 1
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New System.Drawing.Size(24, 20)
        Me.TextBox60.TabIndex = 99
        '
        'TextBox61
        '
        Me.TextBox61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox61.Location = New System.Drawing.Point(301, 150)
        Me.TextBox61.MaxLength = 1
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New System.Drawing.Size(24, 20)
        Me.TextBox61.TabIndex = 98
        '
        'TextBox62
        '
        Me.TextBox62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox62.Location = New System.Drawing.Point(301, 126)
        Me.TextBox62.MaxLength = 1
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New System.Drawing.Size(24, 20)
        Me.TextBox62.TabIndex = 97
        '
        'TextBox63
        '
        Me.TextBox63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox63.Location = New System.Drawing.Point(301, 102)
        Me.TextBox63.MaxLength = 1
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New System.Drawing.Size(24, 20)
        Me.TextBox63.TabIndex = 96
        '
        'textBox
        '
        Me.textBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.textBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textBox.Location = New System.Drawing.Point(301, 78)
        Me.textBox.MaxLength = 1
        Me.textBox.Name = "textBox"
        Me.textBox.Size = New System.Drawing.Size(24, 20)
        Me.textBox.TabIndex = 95
        '
        'txtSalesPrint
        '
        Me.txtSalesPrint.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSalesPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSalesPrint.Location = New System.Drawing.Point(301, 54)
        Me.txtSalesPrint.MaxLength = 1
        Me.txtSalesPrint.Name = "txtSalesPrint"
        Me.txtSalesPrint.Size = New System.Drawing.Size(24, 20)
        Me.txtSalesPrint.TabIndex = 94
        '
        'txtCreditNoteDelete
        '
        Me.txtCreditNoteDelete.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCreditNoteDelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCreditNoteDelete.Location = New System.Drawing.Point(245, 390)
        Me.txtCreditNoteDelete.MaxLength = 1
        Me.txtCreditNoteDelete.Name = "txtCreditNoteDelete"
        Me.txtCreditNoteDelete.Size = New System.Drawing.Size(24, 20)
        Me.txtCreditNoteDelete.TabIndex = 90
        '
        'txtDebitNoteDelete
        '
        Me.txtDebitNoteDelete.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDebitNoteDelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDebitNoteDelete.Location = New System.Drawing.Point(245, 366)
        Me.txtDebitNoteDelete.MaxLength = 1
        Me.txtDebitNoteDelete.Name = "txtDebitNoteDelete"
        Me.txtDebitNoteDelete.Size = New System.Drawing.Size(24, 20)
        Me.txtDebitNoteDelete.TabIndex = 89
        '
        'TextBox35
        '
        Me.TextBox35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox35.Location = New System.Drawing.Point(245, 342)
        Me.TextBox35.MaxLength = 1
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(24, 20)
        Me.TextBox35.TabIndex = 88
        '
        'TextBox36
        '
        Me.TextBox36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox36.Location = New System.Drawing.Point(245, 318)
        Me.TextBox36.MaxLength = 1
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(24, 20)
        Me.TextBox36.TabIndex = 87
        '
        'TextBox37
        '
        Me.TextBox37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox37.Location = New System.Drawing.Point(245, 294)
        Me.TextBox37.MaxLength = 1
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(24, 20)
        Me.TextBox37.TabIndex = 86
        '
        'txtBreakageExpDelete
        '
        Me.txtBreakageExpDelete.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBreakageExpDelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBreakageExpDelete.Location = New System.Drawing.Point(245, 270)
        Me.txtBreakageExpDelete.MaxLength = 1
        Me.txtBreakageExpDelete.Name = "txtBreakageExpDelete"
        Me.txtBreakageExpDelete.Size = New System.Drawing.Size(24, 20)
        Me.txtBreakageExpDelete.TabIndex = 85
        '
        'txtCashBookDelete
        '
        Me.txtCashBookDelete.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCashBookDelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCashBookDelete.Location = New System.Drawing.Point(245, 246)
        Me.txtCashBookDelete.MaxLength = 1
        Me.txtCashBookDelete.Name = "txtCashBookDelete"
        Me.txtCashBookDelete.Size = New System.Drawing.Size(24, 20)
        Me.txtCashBookDelete.TabIndex = 84
        '
        'txtJurnalDelete
        '
        Me.txtJurnalDelete.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtJurnalDelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJurnalDelete.Location = New System.Drawing.Point(245, 222)
        Me.txtJurnalDelete.MaxLength = 1
        Me.txtJurnalDelete.Name = "txtJurnalDelete"
        Me.txtJurnalDelete.Size = New System.Drawing.Size(24, 20)
        Me.txtJurnalDelete.TabIndex = 83
        '
        'txtUserDelete
        '
        Me.txtUserDelete.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtUserDelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUserDelete.Location = New System.Drawing.Point(245, 198)
        Me.txtUserDelete.MaxLength = 1
        Me.txtUserDelete.Name = "txtUserDelete"
        Me.txtUserDelete.Size = New System.Drawing.Size(24, 20)
        Me.txtUserDelete.TabIndex = 82
        '
        'txtCategoryDelete
        '
        Me.txtCategoryDelete.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCategoryDelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCategoryDelete.Location = New System.Drawing.Point(245, 174)
        Me.txtCategoryDelete.MaxLength = 1
        Me.txtCategoryDelete.Name = "txtCategoryDelete"
        Me.txtCategoryDelete.Size = New System.Drawing.Size(24, 20)
        Me.txtCategoryDelete.TabIndex = 81
        '
        'txtMfgNameDelete
        '
        Me.txtMfgNameDelete.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMfgNameDelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMfgNameDelete.Location = New System.Drawing.Point(245, 150)
        Me.txtMfgNameDelete.MaxLength = 1
        Me.txtMfgNameDelete.Name = "txtMfgNameDelete"
        Me.txtMfgNameDelete.Size = New System.Drawing.Size(24, 20)
        Me.txtMfgNameDelete.TabIndex = 80
        '
        'txtAccountDelete
        '
        Me.txtAccountDelete.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAccountDelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAccountDelete.Location = New System.Drawing.Point(245, 126)
        Me.txtAccountDelete.MaxLength = 1
        Me.txtAccountDelete.Name = "txtAccountDelete"
        Me.txtAccountDelete.Size = New System.Drawing.Size(24, 20)
        Me.txtAccountDelete.TabIndex = 79
        '
        'txtProductDelete
        '
        Me.txtProductDelete.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtProductDelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtProductDelete.Location = New System.Drawing.Point(245, 102)
        Me.txtProductDelete.MaxLength = 1
        Me.txtProductDelete.Name = "txtProductDelete"
        Me.txtProductDelete.Size = New System.Drawing.Size(24, 20)
        Me.txtProductDelete.TabIndex = 78
        '
        'txtPurchaseDelete
        '
        Me.txtPurchaseDelete.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPurchaseDelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPurchaseDelete.Location = New System.Drawing.Point(245, 78)
        Me.txtPurchaseDelete.MaxLength = 1
        Me.txtPurchaseDelete.Name = "txtPurchaseDelete"
        Me.txtPurchaseDelete.Size = New System.Drawing.Size(24, 20)
        Me.txtPurchaseDelete.TabIndex = 77
        '
        'txtSalesDelete
        '
        Me.txtSalesDelete.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSalesDelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSalesDelete.Location = New System.Drawing.Point(245, 54)
        Me.txtSalesDelete.MaxLength = 1
        Me.txtSalesDelete.Name = "txtSalesDelete"
        Me.txtSalesDelete.Size = New System.Drawing.Size(24, 20)
        Me.txtSalesDelete.TabIndex = 76
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(289, 30)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 20)
        Me.Label3.TabIndex = 75
        Me.Label3.Text = "Print"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(228, 30)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(56, 20)
        Me.Label2.TabIndex = 74
        Me.Label2.Text = "Delete"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(175, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 20)
        Me.Label1.TabIndex = 73
        Me.Label1.Text = "Update"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtCreditNoteUpdate
        '
        Me.txtCreditNoteUpdate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCreditNoteUpdate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCreditNoteUpdate.Location = New System.Drawing.Point(191, 390)
        Me.txtCreditNoteUpdate.MaxLength = 1
        Me.txtCreditNoteUpdate.Name = "txtCreditNoteUpdate"
        Me.txtCreditNoteUpdate.Size = New System.Drawing.Size(24, 20)
        Me.txtCreditNoteUpdate.TabIndex = 69
        '
        'txtDebitNoteUpdate
        '
        Me.txtDebitNoteUpdate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDebitNoteUpdate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDebitNoteUpdate.Location = New System.Drawing.Point(191, 366)
        Me.txtDebitNoteUpdate.MaxLength = 1
        Me.txtDebitNoteUpdate.Name = "txtDebitNoteUpdate"
        Me.txtDebitNoteUpdate.Size = New System.Drawing.Size(24, 20)
        Me.txtDebitNoteUpdate.TabIndex = 68
        '
        'TextBox26
        '
        Me.TextBox26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox26.Location = New System.Drawing.Point(191, 342)
        Me.TextBox26.MaxLength = 1
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(24, 20)
        Me.TextBox26.TabIndex = 67
        '
        'TextBox25
        '
        Me.TextBox25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox25.Location = New System.Drawing.Point(191, 318)
        Me.TextBox25.MaxLength = 1
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(24, 20)
        Me.TextBox25.TabIndex = 66
        '
        'TextBox24
        '
        Me.TextBox24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox24.Location = New System.Drawing.Point(191, 294)
        Me.TextBox24.MaxLength = 1
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(24, 20)
        Me.TextBox24.TabIndex = 65
        '
        'txtBreakageExpUpdate
        '
        Me.txtBreakageExpUpdate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBreakageExpUpdate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBreakageExpUpdate.Location = New System.Drawing.Point(191, 270)
        Me.txtBreakageExpUpdate.MaxLength = 1
        Me.txtBreakageExpUpdate.Name = "txtBreakageExpUpdate"
        Me.txtBreakageExpUpdate.Size = New System.Drawing.Size(24, 20)
        Me.txtBreakageExpUpdate.TabIndex = 64
        '
        'txtCashBookUpdate
        '
        Me.txtCashBookUpdate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCashBookUpdate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCashBookUpdate.Location = New System.Drawing.Point(191, 246)
        Me.txtCashBookUpdate.MaxLength = 1
        Me.txtCashBookUpdate.Name = "txtCashBookUpdate"
        Me.txtCashBookUpdate.Size = New System.Drawing.Size(24, 20)
        Me.txtCashBookUpdate.TabIndex = 63
        '
        'txtJurnalUpdate
        '
        Me.txtJurnalUpdate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtJurnalUpdate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJurnalUpdate.Location = New System.Drawing.Point(191, 222)
        Me.txtJurnalUpdate.MaxLength = 1
        Me.txtJurnalUpdate.Name = "txtJurnalUpdate"
        Me.txtJurnalUpdate.Size = New System.Drawing.Size(24, 20)
        Me.txtJurnalUpdate.TabIndex = 62
        '
        'txtUserUpdate
        '
        Me.txtUserUpdate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtUserUpdate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUserUpdate.Location = New System.Drawing.Point(191, 198)
        Me.txtUserUpdate.MaxLength = 1
        Me.txtUserUpdate.Name = "txtUserUpdate"
        Me.txtUserUpdate.Size = New System.Drawing.Size(24, 20)
        Me.txtUserUpdate.TabIndex = 61
        '
        'txtCategoryUpdate
        '
        Me.txtCategoryUpdate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCategoryUpdate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCategoryUpdate.Location = New System.Drawing.Point(191, 174)
        Me.txtCategoryUpdate.MaxLength = 1
        Me.txtCategoryUpdate.Name = "txtCategoryUpdate"
        Me.txtCategoryUpdate.Size = New System.Drawing.Size(24, 20)
        Me.txtCategoryUpdate.TabIndex = 60
        '
        'txtMfgNameUpdate
        '
        Me.txtMfgNameUpdate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMfgNameUpdate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMfgNameUpdate.Location = New System.Drawing.Point(191, 150)
        Me.txtMfgNameUpdate.MaxLength = 1
        Me.txtMfgNameUpdate.Name = "txtMfgNameUpdate"
        Me.txtMfgNameUpdate.Size = New System.Drawing.Size(24, 20)
        Me.txtMfgNameUpdate.TabIndex = 59
        '
        'txtAccountUpdate
        '
        Me.txtAccountUpdate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAccountUpdate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAccountUpdate.Location = New System.Drawing.Point(191, 126)
        Me.txtAccountUpdate.MaxLength = 1
        Me.txtAccountUpdate.Name = "txtAccountUpdate"
        Me.txtAccountUpdate.Size = New System.Drawing.Size(24, 20)
        Me.txtAccountUpdate.TabIndex = 58
        '
        'txtProductUpdate
        '
        Me.txtProductUpdate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtProductUpdate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtProductUpdate.Location = New System.Drawing.Point(191, 102)
        Me.txtProductUpdate.MaxLength = 1
        Me.txtProductUpdate.Name = "txtProductUpdate"
        Me.txtProductUpdate.Size = New System.Drawing.Size(24, 20)
        Me.txtProductUpdate.TabIndex = 57
        '
        'txtPurchaseUpdate
        '
        Me.txtPurchaseUpdate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPurchaseUpdate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPurchaseUpdate.Location = New System.Drawing.Point(191, 78)
        Me.txtPurchaseUpdate.MaxLength = 1
        Me.txtPurchaseUpdate.Name = "txtPurchaseUpdate"
        Me.txtPurchaseUpdate.Size = New System.Drawing.Size(24, 20)
        Me.txtPurchaseUpdate.TabIndex = 56
        '
        'txtSalesUpdate
        '
        Me.txtSalesUpdate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSalesUpdate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSalesUpdate.Location = New System.Drawing.Point(191, 54)
        Me.txtSalesUpdate.MaxLength = 1
        Me.txtSalesUpdate.Name = "txtSalesUpdate"
        Me.txtSalesUpdate.Size = New System.Drawing.Size(24, 20)
        Me.txtSalesUpdate.TabIndex = 55
        '
        'txtCreditNote
        '
        Me.txtCreditNote.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCreditNote.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCreditNote.Location = New System.Drawing.Point(129, 390)
        Me.txtCreditNote.MaxLength = 1
        Me.txtCreditNote.Name = "txtCreditNote"
        Me.txtCreditNote.Size = New System.Drawing.Size(24, 20)
        Me.txtCreditNote.TabIndex = 49
        '
        'txtDebitNote
        '
        Me.txtDebitNote.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDebitNote.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDebitNote.Location = New System.Drawing.Point(129, 366)
        Me.txtDebitNote.MaxLength = 1
        Me.txtDebitNote.Name = "txtDebitNote"
        Me.txtDebitNote.Size = New System.Drawing.Size(24, 20)
        Me.txtDebitNote.TabIndex = 48
        '
        'txtCloseYear
        '
        Me.txtCloseYear.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCloseYear.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCloseYear.Location = New System.Drawing.Point(129, 342)
        Me.txtCloseYear.MaxLength = 1
        Me.txtCloseYear.Name = "txtCloseYear"
        Me.txtCloseYear.Size = New System.Drawing.Size(24, 20)
        Me.txtCloseYear.TabIndex = 47
        '
        'txtParameter
        '
        Me.txtParameter.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtParameter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtParameter.Location = New System.Drawing.Point(129, 318)
        Me.txtParameter.MaxLength = 1
        Me.txtParameter.Name = "txtParameter"
        Me.txtParameter.Size = New System.Drawing.Size(24, 20)
        Me.txtParameter.TabIndex = 46
        '
        'txtFirm
        '
        Me.txtFirm.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFirm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFirm.Location = New System.Drawing.Point(129, 294)
        Me.txtFirm.MaxLength = 1
        Me.txtFirm.Name = "txtFirm"
        Me.txtFirm.Size = New System.Drawing.Size(24, 20)
        Me.txtFirm.TabIndex = 45
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.SystemColors.Control
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(29, 390)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(96, 20)
        Me.Label40.TabIndex = 41
        Me.Label40.Text = "CreditNote"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.SystemColors.Control
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(29, 366)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(96, 20)
        Me.Label39.TabIndex = 40
        Me.Label39.Text = "Debit Note"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.SystemColors.Control
        Me.Label38.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(29, 342)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(96, 20)
        Me.Label38.TabIndex = 39
        Me.Label38.Text = "Close Year"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.SystemColors.Control
        Me.Label37.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(29, 318)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(96, 20)
        Me.Label37.TabIndex = 38
        Me.Label37.Text = "Control Room"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.SystemColors.Control
        Me.Label36.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(29, 294)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(96, 20)
        Me.Label36.TabIndex = 37
        Me.Label36.Text = "Firm"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtUserNameSearch
        '
        Me.txtUserNameSearch.BackColor = System.Drawing.SystemColors.HighlightText
        Me.txtUserNameSearch.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtUserNameSearch.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUserNameSearch.Location = New System.Drawing.Point(146, 6)
        Me.txtUserNameSearch.MaxLength = 1
        Me.txtUserNameSearch.Name = "txtUserNameSearch"
        Me.txtUserNameSearch.ReadOnly = True
        Me.txtUserNameSearch.Size = New System.Drawing.Size(232, 23)
        Me.txtUserNameSearch.TabIndex = 22
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.SystemColors.Control
        Me.Label34.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(29, 270)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(96, 20)
        Me.Label34.TabIndex = 20
        Me.Label34.Text = "BreakageExp"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtBreakageExp
        '
        Me.txtBreakageExp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBreakageExp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBreakageExp.Location = New System.Drawing.Point(129, 270)
        Me.txtBreakageExp.MaxLength = 1
        Me.txtBreakageExp.Name = "txtBreakageExp"
        Me.txtBreakageExp.Size = New System.Drawing.Size(24, 20)
        Me.txtBreakageExp.TabIndex = 19
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.SystemColors.Control
        Me.Label33.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(29, 246)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(96, 20)
        Me.Label33.TabIndex = 18
        Me.Label33.Text = "CashBook"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCashBook
        '
        Me.txtCashBook.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCashBook.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCashBook.Location = New System.Drawing.Point(129, 246)
        Me.txtCashBook.MaxLength = 1
        Me.txtCashBook.Name = "txtCashBook"
        Me.txtCashBook.Size = New System.Drawing.Size(24, 20)
        Me.txtCashBook.TabIndex = 17
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.SystemColors.Control
        Me.Label32.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(29, 222)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(96, 20)
        Me.Label32.TabIndex = 16
        Me.Label32.Text = "Jurnal"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtJurnal
        '
        Me.txtJurnal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtJurnal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJurnal.Location = New System.Drawing.Point(129, 222)
        Me.txtJurnal.MaxLength = 1
        Me.txtJurnal.Name = "txtJurnal"
        Me.txtJurnal.Size = New System.Drawing.Size(24, 20)
        Me.txtJurnal.TabIndex = 15
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.SystemColors.Control
        Me.Label31.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(29, 198)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(96, 20)
        Me.Label31.TabIndex = 14
        Me.Label31.Text = "User"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtUser
        '
        Me.txtUser.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtUser.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUser.Location = New System.Drawing.Point(129, 198)
        Me.txtUser.MaxLength = 1
        Me.txtUser.Name = "txtUser"
        Me.txtUser.Size = New System.Drawing.Size(24, 20)
        Me.txtUser.TabIndex = 13
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.SystemColors.Control
        Me.Label30.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(29, 174)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(96, 20)
        Me.Label30.TabIndex = 12
        Me.Label30.Text = "Category"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCategory
        '
        Me.txtCategory.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCategory.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCategory.Location = New System.Drawing.Point(129, 174)
        Me.txtCategory.MaxLength = 1
        Me.txtCategory.Name = "txtCategory"
        Me.txtCategory.Size = New System.Drawing.Size(24, 20)
        Me.txtCategory.TabIndex = 11
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.SystemColors.Control
        Me.Label29.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(29, 150)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(96, 20)
        Me.Label29.TabIndex = 10
        Me.Label29.Text = "MfgName"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMfgName
        '
        Me.txtMfgName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMfgName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMfgName.Location = New System.Drawing.Point(129, 150)
        Me.txtMfgName.MaxLength = 1
        Me.txtMfgName.Name = "txtMfgName"
        Me.txtMfgName.Size = New System.Drawing.Size(24, 20)
        Me.txtMfgName.TabIndex = 9
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.SystemColors.Control
        Me.Label28.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(29, 126)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(96, 20)
        Me.Label28.TabIndex = 7
        Me.Label28.Text = "Account"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtAccount
        '
        Me.txtAccount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAccount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAccount.Location = New System.Drawing.Point(129, 126)
        Me.txtAccount.MaxLength = 1
        Me.txtAccount.Name = "txtAccount"
        Me.txtAccount.Size = New System.Drawing.Size(24, 20)
        Me.txtAccount.TabIndex = 6
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.SystemColors.Control
        Me.Label27.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(29, 102)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(96, 20)
        Me.Label27.TabIndex = 5
        Me.Label27.Text = "Product"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtProduct
        '
        Me.txtProduct.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtProduct.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtProduct.Location = New System.Drawing.Point(129, 102)
        Me.txtProduct.MaxLength = 1
        Me.txtProduct.Name = "txtProduct"
        Me.txtProduct.Size = New System.Drawing.Size(24, 20)
        Me.txtProduct.TabIndex = 4
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.SystemColors.Control
        Me.Label26.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(29, 78)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(96, 20)
        Me.Label26.TabIndex = 3
        Me.Label26.Text = "Purchase"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPurchase
        '
        Me.txtPurchase.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPurchase.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPurchase.Location = New System.Drawing.Point(129, 78)
        Me.txtPurchase.MaxLength = 1
        Me.txtPurchase.Name = "txtPurchase"
        Me.txtPurchase.Size = New System.Drawing.Size(24, 20)
        Me.txtPurchase.TabIndex = 2
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.SystemColors.Control
        Me.Label25.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(29, 55)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(96, 20)
        Me.Label25.TabIndex = 1
        Me.Label25.Text = "Sales"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSales
        '
        Me.txtSales.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSales.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSales.Location = New System.Drawing.Point(129, 54)
        Me.txtSales.MaxLength = 1
        Me.txtSales.Name = "txtSales"
        Me.txtSales.Size = New System.Drawing.Size(24, 20)
        Me.txtSales.TabIndex = 0
        '
        'CboUserId
        '
        Me.CboUserId.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CboUserId.Location = New System.Drawing.Point(14, 6)
        Me.CboUserId.Name = "CboUserId"
        Me.CboUserId.Size = New System.Drawing.Size(116, 24)
        Me.CboUserId.TabIndex = 36
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Comic Sans MS", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Maroon
        Me.Label6.Location = New System.Drawing.Point(5, 9)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(121, 30)
        Me.Label6.TabIndex = 413
        Me.Label6.Text = "User Right"
        '
        'FrmUserAllow
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(804, 516)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Panel4)
        Me.Name = "FrmUserAllow"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
