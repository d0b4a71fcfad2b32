<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MDIForm1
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MDIForm1))
        Me.SearchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IndexToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ContentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolStripStatusLabel = New System.Windows.Forms.ToolStripStatusLabel
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuCloseYear = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuCompanyInformation = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuFinancialYear = New System.Windows.Forms.ToolStripMenuItem
        Me.CloseAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.WindowsMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuLogOff = New System.Windows.Forms.ToolStripMenuItem
        Me.TimerBackup = New System.Windows.Forms.Timer(Me.components)
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.lnkTime = New System.Windows.Forms.LinkLabel
        Me.cmdTransfer = New System.Windows.Forms.Button
        Me.cmdTurnOff = New System.Windows.Forms.Button
        Me.cmdNetPurchase = New System.Windows.Forms.Button
        Me.lblScroll = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TimerTimeOver = New System.Windows.Forms.Timer(Me.components)
        Me.lnkFirm = New System.Windows.Forms.LinkLabel
        Me.cmdNetSales = New System.Windows.Forms.Button
        Me.cmdChallan = New System.Windows.Forms.Button
        Me.cmdPurchase = New System.Windows.Forms.Button
        Me.cmdSales = New System.Windows.Forms.Button
        Me.cmdUser = New System.Windows.Forms.Button
        Me.cmdLetterPad = New System.Windows.Forms.Button
        Me.cmdDebitNote = New System.Windows.Forms.Button
        Me.cmdCreditNote = New System.Windows.Forms.Button
        Me.cmdPPackSlip = New System.Windows.Forms.Button
        Me.cmdSPackSlip = New System.Windows.Forms.Button
        Me.cmdJurnal = New System.Windows.Forms.Button
        Me.cmdMoneyReceipy = New System.Windows.Forms.Button
        Me.cmdAccount = New System.Windows.Forms.Button
        Me.cmdProduct = New System.Windows.Forms.Button
        Me.cmdPurchaseInv = New System.Windows.Forms.Button
        Me.cmdSalesInv = New System.Windows.Forms.Button
        Me.StatusStrip = New System.Windows.Forms.StatusStrip
        Me.mnuUserRights = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EditMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuCreditNote = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuDebitNote = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuSales = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuBilling = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuChallan = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuNetSales = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuPurchase = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuNetPurchase = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuLetterPad = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuTransferTo = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuJurnal = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuPurchaseInv = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuSalesInv = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuStrip = New System.Windows.Forms.MenuStrip
        Me.FileMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuOrderBook = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuPackslipSales = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuPackSlipPurchase = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuMoneyReceipt = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuProductMaster = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuAccountMaster = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuGeneralMaster = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuUserMaster = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolsMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuBackup = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuRepairDatabase = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuRestore = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuScrolling = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuRemarksSet = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuControlRoom = New System.Windows.Forms.ToolStripMenuItem
        Me.StatusStrip.SuspendLayout()
        Me.MenuStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'SearchToolStripMenuItem
        '
        Me.SearchToolStripMenuItem.Image = CType(resources.GetObject("SearchToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SearchToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.SearchToolStripMenuItem.Name = "SearchToolStripMenuItem"
        Me.SearchToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.SearchToolStripMenuItem.Text = "&Search"
        '
        'IndexToolStripMenuItem
        '
        Me.IndexToolStripMenuItem.Image = CType(resources.GetObject("IndexToolStripMenuItem.Image"), System.Drawing.Image)
        Me.IndexToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.IndexToolStripMenuItem.Name = "IndexToolStripMenuItem"
        Me.IndexToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.IndexToolStripMenuItem.Text = "&Index"
        '
        'ContentsToolStripMenuItem
        '
        Me.ContentsToolStripMenuItem.Name = "ContentsToolStripMenuItem"
        Me.ContentsToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.ContentsToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.ContentsToolStripMenuItem.Text = "&Contents"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(153, 6)
        '
        'ToolStripStatusLabel
        '
        Me.ToolStripStatusLabel.Name = "ToolStripStatusLabel"
        Me.ToolStripStatusLabel.Size = New System.Drawing.Size(38, 17)
        Me.ToolStripStatusLabel.Text = "Status"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.AboutToolStripMenuItem.Text = "&About ..."
        '
        'HelpMenu
        '
        Me.HelpMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ContentsToolStripMenuItem, Me.IndexToolStripMenuItem, Me.SearchToolStripMenuItem, Me.ToolStripSeparator8, Me.AboutToolStripMenuItem})
        Me.HelpMenu.Name = "HelpMenu"
        Me.HelpMenu.Size = New System.Drawing.Size(44, 20)
        Me.HelpMenu.Text = "&Help"
        '
        'mnuCloseYear
        '
        Me.mnuCloseYear.Name = "mnuCloseYear"
        Me.mnuCloseYear.Size = New System.Drawing.Size(209, 22)
        Me.mnuCloseYear.Text = "Close Year"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(206, 6)
        '
        'mnuCompanyInformation
        '
        Me.mnuCompanyInformation.Name = "mnuCompanyInformation"
        Me.mnuCompanyInformation.Size = New System.Drawing.Size(209, 22)
        Me.mnuCompanyInformation.Text = "Company Information"
        '
        'mnuFinancialYear
        '
        Me.mnuFinancialYear.Name = "mnuFinancialYear"
        Me.mnuFinancialYear.Size = New System.Drawing.Size(209, 22)
        Me.mnuFinancialYear.Text = "Financial Year"
        '
        'CloseAllToolStripMenuItem
        '
        Me.CloseAllToolStripMenuItem.Name = "CloseAllToolStripMenuItem"
        Me.CloseAllToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F3
        Me.CloseAllToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.CloseAllToolStripMenuItem.Text = "C&lose All"
        '
        'WindowsMenu
        '
        Me.WindowsMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CloseAllToolStripMenuItem})
        Me.WindowsMenu.Name = "WindowsMenu"
        Me.WindowsMenu.Size = New System.Drawing.Size(69, 20)
        Me.WindowsMenu.Text = "&Windows"
        '
        'mnuLogOff
        '
        Me.mnuLogOff.Name = "mnuLogOff"
        Me.mnuLogOff.Size = New System.Drawing.Size(209, 22)
        Me.mnuLogOff.Text = "Log Off"
        '
        'TimerBackup
        '
        Me.TimerBackup.Enabled = True
        Me.TimerBackup.Interval = 10000
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(397, 57)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(207, 20)
        Me.TextBox1.TabIndex = 161
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(287, 47)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 13)
        Me.Label1.TabIndex = 160
        Me.Label1.Text = "Label1"
        '
        'lnkTime
        '
        Me.lnkTime.AutoSize = True
        Me.lnkTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkTime.LinkColor = System.Drawing.Color.Red
        Me.lnkTime.Location = New System.Drawing.Point(710, 484)
        Me.lnkTime.Name = "lnkTime"
        Me.lnkTime.Size = New System.Drawing.Size(78, 15)
        Me.lnkTime.TabIndex = 159
        Me.lnkTime.TabStop = True
        Me.lnkTime.Text = "LinkLabel2"
        '
        'cmdTransfer
        '
        Me.cmdTransfer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTransfer.Location = New System.Drawing.Point(706, 381)
        Me.cmdTransfer.Name = "cmdTransfer"
        Me.cmdTransfer.Size = New System.Drawing.Size(96, 23)
        Me.cmdTransfer.TabIndex = 156
        Me.cmdTransfer.Text = "Transfer "
        Me.cmdTransfer.UseVisualStyleBackColor = True
        '
        'cmdTurnOff
        '
        Me.cmdTurnOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTurnOff.Location = New System.Drawing.Point(706, 402)
        Me.cmdTurnOff.Name = "cmdTurnOff"
        Me.cmdTurnOff.Size = New System.Drawing.Size(96, 23)
        Me.cmdTurnOff.TabIndex = 155
        Me.cmdTurnOff.Text = "Turn off"
        Me.cmdTurnOff.UseVisualStyleBackColor = True
        '
        'cmdNetPurchase
        '
        Me.cmdNetPurchase.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdNetPurchase.Location = New System.Drawing.Point(706, 360)
        Me.cmdNetPurchase.Name = "cmdNetPurchase"
        Me.cmdNetPurchase.Size = New System.Drawing.Size(96, 23)
        Me.cmdNetPurchase.TabIndex = 154
        Me.cmdNetPurchase.Text = "Net Purchase"
        Me.cmdNetPurchase.UseVisualStyleBackColor = True
        '
        'lblScroll
        '
        Me.lblScroll.AutoSize = True
        Me.lblScroll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblScroll.Location = New System.Drawing.Point(1, 500)
        Me.lblScroll.Name = "lblScroll"
        Me.lblScroll.Size = New System.Drawing.Size(52, 13)
        Me.lblScroll.TabIndex = 157
        Me.lblScroll.Text = "lblScroll"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 2000
        '
        'TimerTimeOver
        '
        Me.TimerTimeOver.Enabled = True
        Me.TimerTimeOver.Interval = 5000
        '
        'lnkFirm
        '
        Me.lnkFirm.AutoSize = True
        Me.lnkFirm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkFirm.LinkColor = System.Drawing.Color.Red
        Me.lnkFirm.Location = New System.Drawing.Point(2, 485)
        Me.lnkFirm.Name = "lnkFirm"
        Me.lnkFirm.Size = New System.Drawing.Size(78, 15)
        Me.lnkFirm.TabIndex = 158
        Me.lnkFirm.TabStop = True
        Me.lnkFirm.Text = "LinkLabel1"
        '
        'cmdNetSales
        '
        Me.cmdNetSales.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdNetSales.Location = New System.Drawing.Point(706, 339)
        Me.cmdNetSales.Name = "cmdNetSales"
        Me.cmdNetSales.Size = New System.Drawing.Size(96, 23)
        Me.cmdNetSales.TabIndex = 153
        Me.cmdNetSales.Text = "Net Sales"
        Me.cmdNetSales.UseVisualStyleBackColor = True
        '
        'cmdChallan
        '
        Me.cmdChallan.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdChallan.Location = New System.Drawing.Point(706, 318)
        Me.cmdChallan.Name = "cmdChallan"
        Me.cmdChallan.Size = New System.Drawing.Size(96, 23)
        Me.cmdChallan.TabIndex = 152
        Me.cmdChallan.Text = "Challan"
        Me.cmdChallan.UseVisualStyleBackColor = True
        '
        'cmdPurchase
        '
        Me.cmdPurchase.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPurchase.Location = New System.Drawing.Point(706, 297)
        Me.cmdPurchase.Name = "cmdPurchase"
        Me.cmdPurchase.Size = New System.Drawing.Size(96, 23)
        Me.cmdPurchase.TabIndex = 151
        Me.cmdPurchase.Text = "Purchase"
        Me.cmdPurchase.UseVisualStyleBackColor = True
        '
        'cmdSales
        '
        Me.cmdSales.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSales.Location = New System.Drawing.Point(706, 276)
        Me.cmdSales.Name = "cmdSales"
        Me.cmdSales.Size = New System.Drawing.Size(96, 23)
        Me.cmdSales.TabIndex = 150
        Me.cmdSales.Text = "Sales"
        Me.cmdSales.UseVisualStyleBackColor = True
        '
        'cmdUser
        '
        Me.cmdUser.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdUser.Location = New System.Drawing.Point(706, 255)
        Me.cmdUser.Name = "cmdUser"
        Me.cmdUser.Size = New System.Drawing.Size(96, 23)
        Me.cmdUser.TabIndex = 149
        Me.cmdUser.Text = "User"
        Me.cmdUser.UseVisualStyleBackColor = True
        '
        'cmdLetterPad
        '
        Me.cmdLetterPad.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdLetterPad.Location = New System.Drawing.Point(706, 234)
        Me.cmdLetterPad.Name = "cmdLetterPad"
        Me.cmdLetterPad.Size = New System.Drawing.Size(96, 23)
        Me.cmdLetterPad.TabIndex = 148
        Me.cmdLetterPad.Text = "Letter Pad"
        Me.cmdLetterPad.UseVisualStyleBackColor = True
        '
        'cmdDebitNote
        '
        Me.cmdDebitNote.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDebitNote.Location = New System.Drawing.Point(706, 213)
        Me.cmdDebitNote.Name = "cmdDebitNote"
        Me.cmdDebitNote.Size = New System.Drawing.Size(96, 23)
        Me.cmdDebitNote.TabIndex = 147
        Me.cmdDebitNote.Text = "Debit Note"
        Me.cmdDebitNote.UseVisualStyleBackColor = True
        '
        'cmdCreditNote
        '
        Me.cmdCreditNote.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCreditNote.Location = New System.Drawing.Point(706, 192)
        Me.cmdCreditNote.Name = "cmdCreditNote"
        Me.cmdCreditNote.Size = New System.Drawing.Size(96, 23)
        Me.cmdCreditNote.TabIndex = 146
        Me.cmdCreditNote.Text = "Credit Note"
        Me.cmdCreditNote.UseVisualStyleBackColor = True
        '
        'cmdPPackSlip
        '
        Me.cmdPPackSlip.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPPackSlip.Location = New System.Drawing.Point(706, 171)
        Me.cmdPPackSlip.Name = "cmdPPackSlip"
        Me.cmdPPackSlip.Size = New System.Drawing.Size(96, 23)
        Me.cmdPPackSlip.TabIndex = 145
        Me.cmdPPackSlip.Text = "P PackSlip"
        Me.cmdPPackSlip.UseVisualStyleBackColor = True
        '
        'cmdSPackSlip
        '
        Me.cmdSPackSlip.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSPackSlip.Location = New System.Drawing.Point(706, 150)
        Me.cmdSPackSlip.Name = "cmdSPackSlip"
        Me.cmdSPackSlip.Size = New System.Drawing.Size(96, 23)
        Me.cmdSPackSlip.TabIndex = 144
        Me.cmdSPackSlip.Text = "S PackSlip"
        Me.cmdSPackSlip.UseVisualStyleBackColor = True
        '
        'cmdJurnal
        '
        Me.cmdJurnal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdJurnal.Location = New System.Drawing.Point(706, 129)
        Me.cmdJurnal.Name = "cmdJurnal"
        Me.cmdJurnal.Size = New System.Drawing.Size(96, 23)
        Me.cmdJurnal.TabIndex = 143
        Me.cmdJurnal.Text = "Jurnal"
        Me.cmdJurnal.UseVisualStyleBackColor = True
        '
        'cmdMoneyReceipy
        '
        Me.cmdMoneyReceipy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdMoneyReceipy.Location = New System.Drawing.Point(706, 108)
        Me.cmdMoneyReceipy.Name = "cmdMoneyReceipy"
        Me.cmdMoneyReceipy.Size = New System.Drawing.Size(96, 23)
        Me.cmdMoneyReceipy.TabIndex = 142
        Me.cmdMoneyReceipy.Text = "Money Recpt."
        Me.cmdMoneyReceipy.UseVisualStyleBackColor = True
        '
        'cmdAccount
        '
        Me.cmdAccount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAccount.Location = New System.Drawing.Point(706, 87)
        Me.cmdAccount.Name = "cmdAccount"
        Me.cmdAccount.Size = New System.Drawing.Size(96, 23)
        Me.cmdAccount.TabIndex = 141
        Me.cmdAccount.Text = "Account"
        Me.cmdAccount.UseVisualStyleBackColor = True
        '
        'cmdProduct
        '
        Me.cmdProduct.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdProduct.Location = New System.Drawing.Point(706, 66)
        Me.cmdProduct.Name = "cmdProduct"
        Me.cmdProduct.Size = New System.Drawing.Size(96, 23)
        Me.cmdProduct.TabIndex = 140
        Me.cmdProduct.Text = "Product"
        Me.cmdProduct.UseVisualStyleBackColor = True
        '
        'cmdPurchaseInv
        '
        Me.cmdPurchaseInv.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPurchaseInv.Location = New System.Drawing.Point(706, 45)
        Me.cmdPurchaseInv.Name = "cmdPurchaseInv"
        Me.cmdPurchaseInv.Size = New System.Drawing.Size(96, 23)
        Me.cmdPurchaseInv.TabIndex = 139
        Me.cmdPurchaseInv.Text = "Purchase Inv"
        Me.cmdPurchaseInv.UseVisualStyleBackColor = True
        '
        'cmdSalesInv
        '
        Me.cmdSalesInv.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSalesInv.Location = New System.Drawing.Point(706, 24)
        Me.cmdSalesInv.Name = "cmdSalesInv"
        Me.cmdSalesInv.Size = New System.Drawing.Size(96, 23)
        Me.cmdSalesInv.TabIndex = 138
        Me.cmdSalesInv.Text = "Sales Inv"
        Me.cmdSalesInv.UseVisualStyleBackColor = True
        '
        'StatusStrip
        '
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel})
        Me.StatusStrip.Location = New System.Drawing.Point(0, 532)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.Size = New System.Drawing.Size(804, 22)
        Me.StatusStrip.TabIndex = 137
        Me.StatusStrip.Text = "StatusStrip"
        Me.StatusStrip.Visible = False
        '
        'mnuUserRights
        '
        Me.mnuUserRights.Name = "mnuUserRights"
        Me.mnuUserRights.Size = New System.Drawing.Size(209, 22)
        Me.mnuUserRights.Text = "User Rights"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F2
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(221, 22)
        Me.ExitToolStripMenuItem.Text = "E&xit"
        '
        'EditMenu
        '
        Me.EditMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuCreditNote, Me.mnuDebitNote, Me.ToolStripSeparator6, Me.mnuSales, Me.mnuBilling, Me.mnuChallan, Me.mnuNetSales, Me.ToolStripSeparator7, Me.mnuPurchase, Me.mnuNetPurchase, Me.ToolStripSeparator10, Me.mnuLetterPad})
        Me.EditMenu.Name = "EditMenu"
        Me.EditMenu.Size = New System.Drawing.Size(104, 20)
        Me.EditMenu.Text = "   &Adjustment   "
        '
        'mnuCreditNote
        '
        Me.mnuCreditNote.ImageTransparentColor = System.Drawing.Color.Black
        Me.mnuCreditNote.Name = "mnuCreditNote"
        Me.mnuCreditNote.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.mnuCreditNote.Size = New System.Drawing.Size(201, 22)
        Me.mnuCreditNote.Text = "&Credit Note"
        '
        'mnuDebitNote
        '
        Me.mnuDebitNote.ImageTransparentColor = System.Drawing.Color.Black
        Me.mnuDebitNote.Name = "mnuDebitNote"
        Me.mnuDebitNote.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D), System.Windows.Forms.Keys)
        Me.mnuDebitNote.Size = New System.Drawing.Size(201, 22)
        Me.mnuDebitNote.Text = "&Debit Note"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(198, 6)
        '
        'mnuSales
        '
        Me.mnuSales.ImageTransparentColor = System.Drawing.Color.Black
        Me.mnuSales.Name = "mnuSales"
        Me.mnuSales.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.mnuSales.Size = New System.Drawing.Size(201, 22)
        Me.mnuSales.Text = "&Sales"
        '
        'mnuBilling
        '
        Me.mnuBilling.ImageTransparentColor = System.Drawing.Color.Black
        Me.mnuBilling.Name = "mnuBilling"
        Me.mnuBilling.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.B), System.Windows.Forms.Keys)
        Me.mnuBilling.Size = New System.Drawing.Size(201, 22)
        Me.mnuBilling.Text = "&Billing"
        '
        'mnuChallan
        '
        Me.mnuChallan.ImageTransparentColor = System.Drawing.Color.Black
        Me.mnuChallan.Name = "mnuChallan"
        Me.mnuChallan.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.H), System.Windows.Forms.Keys)
        Me.mnuChallan.Size = New System.Drawing.Size(201, 22)
        Me.mnuChallan.Text = "C&hallan"
        '
        'mnuNetSales
        '
        Me.mnuNetSales.Name = "mnuNetSales"
        Me.mnuNetSales.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.mnuNetSales.Size = New System.Drawing.Size(201, 22)
        Me.mnuNetSales.Text = "&Net Sales"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(198, 6)
        '
        'mnuPurchase
        '
        Me.mnuPurchase.Name = "mnuPurchase"
        Me.mnuPurchase.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.U), System.Windows.Forms.Keys)
        Me.mnuPurchase.Size = New System.Drawing.Size(201, 22)
        Me.mnuPurchase.Text = "&Purchase"
        '
        'mnuNetPurchase
        '
        Me.mnuNetPurchase.Name = "mnuNetPurchase"
        Me.mnuNetPurchase.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.E), System.Windows.Forms.Keys)
        Me.mnuNetPurchase.Size = New System.Drawing.Size(201, 22)
        Me.mnuNetPurchase.Text = "&Net Purchase"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(198, 6)
        '
        'mnuLetterPad
        '
        Me.mnuLetterPad.Name = "mnuLetterPad"
        Me.mnuLetterPad.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.L), System.Windows.Forms.Keys)
        Me.mnuLetterPad.Size = New System.Drawing.Size(201, 22)
        Me.mnuLetterPad.Text = "Letter Pad"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(218, 6)
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(218, 6)
        '
        'mnuTransferTo
        '
        Me.mnuTransferTo.Name = "mnuTransferTo"
        Me.mnuTransferTo.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.T), System.Windows.Forms.Keys)
        Me.mnuTransferTo.Size = New System.Drawing.Size(221, 22)
        Me.mnuTransferTo.Text = "Transfer To -->"
        '
        'mnuJurnal
        '
        Me.mnuJurnal.ImageTransparentColor = System.Drawing.Color.Black
        Me.mnuJurnal.Name = "mnuJurnal"
        Me.mnuJurnal.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.J), System.Windows.Forms.Keys)
        Me.mnuJurnal.Size = New System.Drawing.Size(221, 22)
        Me.mnuJurnal.Text = "&Jurnal"
        '
        'mnuPurchaseInv
        '
        Me.mnuPurchaseInv.ImageTransparentColor = System.Drawing.Color.Black
        Me.mnuPurchaseInv.Name = "mnuPurchaseInv"
        Me.mnuPurchaseInv.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.mnuPurchaseInv.Size = New System.Drawing.Size(221, 22)
        Me.mnuPurchaseInv.Text = "&Purchase Inv"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(218, 6)
        '
        'mnuSalesInv
        '
        Me.mnuSalesInv.ImageTransparentColor = System.Drawing.Color.Black
        Me.mnuSalesInv.Name = "mnuSalesInv"
        Me.mnuSalesInv.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.I), System.Windows.Forms.Keys)
        Me.mnuSalesInv.Size = New System.Drawing.Size(221, 22)
        Me.mnuSalesInv.Text = "&Sales Inv"
        '
        'MenuStrip
        '
        Me.MenuStrip.BackColor = System.Drawing.Color.Lavender
        Me.MenuStrip.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.MenuStrip.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileMenu, Me.EditMenu, Me.ViewMenu, Me.ToolStripMenuItem3, Me.ToolsMenu, Me.WindowsMenu, Me.HelpMenu})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 554)
        Me.MenuStrip.MdiWindowListItem = Me.WindowsMenu
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(804, 24)
        Me.MenuStrip.TabIndex = 136
        Me.MenuStrip.Text = "MenuStrip"
        '
        'FileMenu
        '
        Me.FileMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSalesInv, Me.mnuPurchaseInv, Me.ToolStripSeparator3, Me.mnuOrderBook, Me.mnuPackslipSales, Me.mnuPackSlipPurchase, Me.ToolStripSeparator4, Me.mnuMoneyReceipt, Me.mnuJurnal, Me.ToolStripSeparator9, Me.mnuTransferTo, Me.ToolStripSeparator5, Me.ExitToolStripMenuItem})
        Me.FileMenu.ImageTransparentColor = System.Drawing.SystemColors.ActiveBorder
        Me.FileMenu.Name = "FileMenu"
        Me.FileMenu.Size = New System.Drawing.Size(104, 20)
        Me.FileMenu.Text = "     &Main Menu   "
        '
        'mnuOrderBook
        '
        Me.mnuOrderBook.ImageTransparentColor = System.Drawing.Color.Black
        Me.mnuOrderBook.Name = "mnuOrderBook"
        Me.mnuOrderBook.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.mnuOrderBook.Size = New System.Drawing.Size(221, 22)
        Me.mnuOrderBook.Text = "&OrderBook"
        '
        'mnuPackslipSales
        '
        Me.mnuPackslipSales.Name = "mnuPackslipSales"
        Me.mnuPackslipSales.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.K), System.Windows.Forms.Keys)
        Me.mnuPackslipSales.Size = New System.Drawing.Size(221, 22)
        Me.mnuPackslipSales.Text = "Pack &Slip (Sales)"
        '
        'mnuPackSlipPurchase
        '
        Me.mnuPackSlipPurchase.Name = "mnuPackSlipPurchase"
        Me.mnuPackSlipPurchase.Size = New System.Drawing.Size(221, 22)
        Me.mnuPackSlipPurchase.Text = "Pac&k Slip (Pur.)"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(218, 6)
        '
        'mnuMoneyReceipt
        '
        Me.mnuMoneyReceipt.ImageTransparentColor = System.Drawing.Color.Black
        Me.mnuMoneyReceipt.Name = "mnuMoneyReceipt"
        Me.mnuMoneyReceipt.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.mnuMoneyReceipt.Size = New System.Drawing.Size(221, 22)
        Me.mnuMoneyReceipt.Text = "&Money Receipt"
        '
        'ViewMenu
        '
        Me.ViewMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuProductMaster, Me.mnuAccountMaster, Me.mnuGeneralMaster, Me.mnuUserMaster})
        Me.ViewMenu.Name = "ViewMenu"
        Me.ViewMenu.Size = New System.Drawing.Size(122, 20)
        Me.ViewMenu.Text = "  Master &Creation  "
        '
        'mnuProductMaster
        '
        Me.mnuProductMaster.Name = "mnuProductMaster"
        Me.mnuProductMaster.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.M), System.Windows.Forms.Keys)
        Me.mnuProductMaster.Size = New System.Drawing.Size(218, 22)
        Me.mnuProductMaster.Text = "&Product Master"
        '
        'mnuAccountMaster
        '
        Me.mnuAccountMaster.Name = "mnuAccountMaster"
        Me.mnuAccountMaster.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.mnuAccountMaster.Size = New System.Drawing.Size(218, 22)
        Me.mnuAccountMaster.Text = "&Account Master"
        '
        'mnuGeneralMaster
        '
        Me.mnuGeneralMaster.Name = "mnuGeneralMaster"
        Me.mnuGeneralMaster.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.G), System.Windows.Forms.Keys)
        Me.mnuGeneralMaster.Size = New System.Drawing.Size(218, 22)
        Me.mnuGeneralMaster.Text = "&General Master"
        '
        'mnuUserMaster
        '
        Me.mnuUserMaster.Name = "mnuUserMaster"
        Me.mnuUserMaster.Size = New System.Drawing.Size(218, 22)
        Me.mnuUserMaster.Text = "&UserMaster"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(155, 20)
        Me.ToolStripMenuItem3.Text = "  Acc&ounts and Reports  "
        '
        'ToolsMenu
        '
        Me.ToolsMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuBackup, Me.mnuRepairDatabase, Me.mnuRestore, Me.ToolStripSeparator13, Me.mnuScrolling, Me.mnuRemarksSet, Me.ToolStripSeparator12, Me.mnuControlRoom, Me.mnuUserRights, Me.mnuCompanyInformation, Me.ToolStripSeparator1, Me.mnuCloseYear, Me.mnuFinancialYear, Me.mnuLogOff})
        Me.ToolsMenu.Name = "ToolsMenu"
        Me.ToolsMenu.ShortcutKeys = System.Windows.Forms.Keys.F12
        Me.ToolsMenu.Size = New System.Drawing.Size(53, 20)
        Me.ToolsMenu.Text = "&Utility"
        '
        'mnuBackup
        '
        Me.mnuBackup.Name = "mnuBackup"
        Me.mnuBackup.Size = New System.Drawing.Size(209, 22)
        Me.mnuBackup.Text = "Backup"
        '
        'mnuRepairDatabase
        '
        Me.mnuRepairDatabase.Name = "mnuRepairDatabase"
        Me.mnuRepairDatabase.Size = New System.Drawing.Size(209, 22)
        Me.mnuRepairDatabase.Text = "Repair Database"
        '
        'mnuRestore
        '
        Me.mnuRestore.Name = "mnuRestore"
        Me.mnuRestore.Size = New System.Drawing.Size(209, 22)
        Me.mnuRestore.Text = "Restore"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(206, 6)
        '
        'mnuScrolling
        '
        Me.mnuScrolling.Name = "mnuScrolling"
        Me.mnuScrolling.Size = New System.Drawing.Size(209, 22)
        Me.mnuScrolling.Text = "Scrolling"
        '
        'mnuRemarksSet
        '
        Me.mnuRemarksSet.Name = "mnuRemarksSet"
        Me.mnuRemarksSet.Size = New System.Drawing.Size(209, 22)
        Me.mnuRemarksSet.Text = "Remarks Set"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(206, 6)
        '
        'mnuControlRoom
        '
        Me.mnuControlRoom.Name = "mnuControlRoom"
        Me.mnuControlRoom.Size = New System.Drawing.Size(209, 22)
        Me.mnuControlRoom.Text = "Control Room"
        '
        'MDIForm1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(804, 578)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lnkTime)
        Me.Controls.Add(Me.cmdTransfer)
        Me.Controls.Add(Me.cmdTurnOff)
        Me.Controls.Add(Me.cmdNetPurchase)
        Me.Controls.Add(Me.lblScroll)
        Me.Controls.Add(Me.lnkFirm)
        Me.Controls.Add(Me.cmdNetSales)
        Me.Controls.Add(Me.cmdChallan)
        Me.Controls.Add(Me.cmdPurchase)
        Me.Controls.Add(Me.cmdSales)
        Me.Controls.Add(Me.cmdUser)
        Me.Controls.Add(Me.cmdLetterPad)
        Me.Controls.Add(Me.cmdDebitNote)
        Me.Controls.Add(Me.cmdCreditNote)
        Me.Controls.Add(Me.cmdPPackSlip)
        Me.Controls.Add(Me.cmdSPackSlip)
        Me.Controls.Add(Me.cmdJurnal)
        Me.Controls.Add(Me.cmdMoneyReceipy)
        Me.Controls.Add(Me.cmdAccount)
        Me.Controls.Add(Me.cmdProduct)
        Me.Controls.Add(Me.cmdPurchaseInv)
        Me.Controls.Add(Me.cmdSalesInv)
        Me.Controls.Add(Me.StatusStrip)
        Me.Controls.Add(Me.MenuStrip)
        Me.IsMdiContainer = True
        Me.Name = "MDIForm1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MdiForm1"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.StatusStrip.ResumeLayout(False)
        Me.StatusStrip.PerformLayout()
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SearchToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IndexToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContentsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents ToolStripStatusLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuCloseYear As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuCompanyInformation As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFinancialYear As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WindowsMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuLogOff As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TimerBackup As System.Windows.Forms.Timer
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lnkTime As System.Windows.Forms.LinkLabel
    Friend WithEvents cmdTransfer As System.Windows.Forms.Button
    Friend WithEvents cmdTurnOff As System.Windows.Forms.Button
    Friend WithEvents cmdNetPurchase As System.Windows.Forms.Button
    Friend WithEvents lblScroll As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents TimerTimeOver As System.Windows.Forms.Timer
    Friend WithEvents lnkFirm As System.Windows.Forms.LinkLabel
    Friend WithEvents cmdNetSales As System.Windows.Forms.Button
    Friend WithEvents cmdChallan As System.Windows.Forms.Button
    Friend WithEvents cmdPurchase As System.Windows.Forms.Button
    Friend WithEvents cmdSales As System.Windows.Forms.Button
    Friend WithEvents cmdUser As System.Windows.Forms.Button
    Friend WithEvents cmdLetterPad As System.Windows.Forms.Button
    Friend WithEvents cmdDebitNote As System.Windows.Forms.Button
    Friend WithEvents cmdCreditNote As System.Windows.Forms.Button
    Friend WithEvents cmdPPackSlip As System.Windows.Forms.Button
    Friend WithEvents cmdSPackSlip As System.Windows.Forms.Button
    Friend WithEvents cmdJurnal As System.Windows.Forms.Button
    Friend WithEvents cmdMoneyReceipy As System.Windows.Forms.Button
    Friend WithEvents cmdAccount As System.Windows.Forms.Button
    Friend WithEvents cmdProduct As System.Windows.Forms.Button
    Friend WithEvents cmdPurchaseInv As System.Windows.Forms.Button
    Friend WithEvents cmdSalesInv As System.Windows.Forms.Button
    Friend WithEvents StatusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents mnuUserRights As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuCreditNote As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuDebitNote As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuSales As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuBilling As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuChallan As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuNetSales As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuPurchase As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuNetPurchase As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuLetterPad As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuTransferTo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuJurnal As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuPurchaseInv As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuSalesInv As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents FileMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuOrderBook As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuPackslipSales As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuPackSlipPurchase As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuMoneyReceipt As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuProductMaster As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuAccountMaster As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuGeneralMaster As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuUserMaster As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolsMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuBackup As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuRepairDatabase As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuRestore As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuScrolling As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuRemarksSet As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuControlRoom As System.Windows.Forms.ToolStripMenuItem

End Class
