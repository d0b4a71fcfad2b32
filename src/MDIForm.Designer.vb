Partial Class MDIForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MDIForm))
        Me.MenuStrip = New System.Windows.Forms.MenuStrip()
        Me.FileMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuReporting = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuSalesInv = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuPurchaseInv = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuMoneyReceipt = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTest = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuProductMaster = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuAccountMaster = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuGeneralMaster = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuPhone = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuUserMaster = New System.Windows.Forms.ToolStripMenuItem()
        Me.RemarksToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DrugsListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSplReport = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuStock = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSalesAndProfitRegister = New System.Windows.Forms.ToolStripMenuItem()
        Me.PendingReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuOutstanding = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuLedger = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuBackup = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuRepairDatabase = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuDeleteAllData = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuRestore = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuRecycleBin = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuScrolling = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuRemarksSet = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuSql = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuControlRoom = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuUserRights = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuCompanyInformation = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuDataBase = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuCloseYear = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFinancialYear = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuLogOff = New System.Windows.Forms.ToolStripMenuItem()
        Me.WindowsMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuUpdateNow = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IndexToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SearchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdSalesInv = New System.Windows.Forms.Button()
        Me.cmdPurchaseInv = New System.Windows.Forms.Button()
        Me.cmdAccount = New System.Windows.Forms.Button()
        Me.cmdProduct = New System.Windows.Forms.Button()
        Me.cmdMoneyReceipy = New System.Windows.Forms.Button()
        Me.cmdUser = New System.Windows.Forms.Button()
        Me.cmdLetterPad = New System.Windows.Forms.Button()
        Me.cmdTest = New System.Windows.Forms.Button()
        Me.cmdReporting = New System.Windows.Forms.Button()
        Me.cmdTurnOff = New System.Windows.Forms.Button()
        Me.cmdNetPurchase = New System.Windows.Forms.Button()
        Me.cmdNetSales = New System.Windows.Forms.Button()
        Me.cmdChallan = New System.Windows.Forms.Button()
        Me.cmdPurchase = New System.Windows.Forms.Button()
        Me.cmdSales = New System.Windows.Forms.Button()
        Me.cmdTransfer = New System.Windows.Forms.Button()
        Me.lblScroll = New System.Windows.Forms.Label()
        Me.lnkFirm = New System.Windows.Forms.LinkLabel()
        Me.lnkTime = New System.Windows.Forms.LinkLabel()
        Me.TimerBackup = New System.Windows.Forms.Timer(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TimerTimeOver = New System.Windows.Forms.Timer(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmdStock = New System.Windows.Forms.Button()
        Me.cmdSalesRegister = New System.Windows.Forms.Button()
        Me.txtCompany1 = New System.Windows.Forms.TextBox()
        Me.txtCompany2 = New System.Windows.Forms.TextBox()
        Me.txtCompany3 = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TimerScroll = New System.Windows.Forms.Timer(Me.components)
        Me.lblScroll1 = New System.Windows.Forms.Label()
        Me.GroupMenu = New System.Windows.Forms.GroupBox()
        Me.cmdPhone = New System.Windows.Forms.Button()
        Me.cmdGeneral = New System.Windows.Forms.Button()
        Me.dtpFYear2 = New System.Windows.Forms.DateTimePicker()
        Me.dtpFYear1 = New System.Windows.Forms.DateTimePicker()
        Me.mnuUpdate = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuBackupEmail = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip.SuspendLayout()
        Me.StatusStrip.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupMenu.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip
        '
        Me.MenuStrip.BackColor = System.Drawing.Color.Lavender
        Me.MenuStrip.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileMenu, Me.ViewMenu, Me.ToolStripMenuItem3, Me.ToolsMenu, Me.WindowsMenu, Me.HelpMenu, Me.mnuUpdate})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.MdiWindowListItem = Me.WindowsMenu
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(804, 24)
        Me.MenuStrip.TabIndex = 5
        Me.MenuStrip.Text = "MenuStrip"
        '
        'FileMenu
        '
        Me.FileMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuReporting, Me.ToolStripSeparator3, Me.mnuSalesInv, Me.mnuPurchaseInv, Me.ToolStripSeparator4, Me.mnuMoneyReceipt, Me.ToolStripMenuItem2, Me.ToolStripSeparator9, Me.ExitToolStripMenuItem})
        Me.FileMenu.ImageTransparentColor = System.Drawing.SystemColors.ActiveBorder
        Me.FileMenu.Name = "FileMenu"
        Me.FileMenu.Size = New System.Drawing.Size(104, 20)
        Me.FileMenu.Text = "     &Main Menu   "
        '
        'mnuReporting
        '
        Me.mnuReporting.Name = "mnuReporting"
        Me.mnuReporting.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.mnuReporting.Size = New System.Drawing.Size(175, 22)
        Me.mnuReporting.Text = "Reporting"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(172, 6)
        '
        'mnuSalesInv
        '
        Me.mnuSalesInv.ImageTransparentColor = System.Drawing.Color.Black
        Me.mnuSalesInv.Name = "mnuSalesInv"
        Me.mnuSalesInv.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.mnuSalesInv.Size = New System.Drawing.Size(175, 22)
        Me.mnuSalesInv.Text = "Use"
        '
        'mnuPurchaseInv
        '
        Me.mnuPurchaseInv.ImageTransparentColor = System.Drawing.Color.Black
        Me.mnuPurchaseInv.Name = "mnuPurchaseInv"
        Me.mnuPurchaseInv.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.mnuPurchaseInv.Size = New System.Drawing.Size(175, 22)
        Me.mnuPurchaseInv.Text = "&Purchase "
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(172, 6)
        '
        'mnuMoneyReceipt
        '
        Me.mnuMoneyReceipt.ImageTransparentColor = System.Drawing.Color.Black
        Me.mnuMoneyReceipt.Name = "mnuMoneyReceipt"
        Me.mnuMoneyReceipt.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.mnuMoneyReceipt.Size = New System.Drawing.Size(175, 22)
        Me.mnuMoneyReceipt.Text = "&Cash Book"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.L), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(175, 22)
        Me.ToolStripMenuItem2.Text = "Letter Pad"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(172, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F2
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.ExitToolStripMenuItem.Text = "E&xit"
        '
        'ViewMenu
        '
        Me.ViewMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuTest, Me.mnuProductMaster, Me.mnuAccountMaster, Me.mnuGeneralMaster, Me.ToolStripSeparator2, Me.mnuPhone, Me.mnuUserMaster, Me.RemarksToolStripMenuItem, Me.DrugsListToolStripMenuItem, Me.mnuSplReport})
        Me.ViewMenu.Name = "ViewMenu"
        Me.ViewMenu.Size = New System.Drawing.Size(122, 20)
        Me.ViewMenu.Text = "  Master &Creation  "
        '
        'mnuTest
        '
        Me.mnuTest.Name = "mnuTest"
        Me.mnuTest.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.T), System.Windows.Forms.Keys)
        Me.mnuTest.Size = New System.Drawing.Size(207, 22)
        Me.mnuTest.Text = "Test Master"
        '
        'mnuProductMaster
        '
        Me.mnuProductMaster.Name = "mnuProductMaster"
        Me.mnuProductMaster.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.M), System.Windows.Forms.Keys)
        Me.mnuProductMaster.Size = New System.Drawing.Size(207, 22)
        Me.mnuProductMaster.Text = "&Product Master"
        '
        'mnuAccountMaster
        '
        Me.mnuAccountMaster.Name = "mnuAccountMaster"
        Me.mnuAccountMaster.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.mnuAccountMaster.Size = New System.Drawing.Size(207, 22)
        Me.mnuAccountMaster.Text = "&Account Master"
        '
        'mnuGeneralMaster
        '
        Me.mnuGeneralMaster.Name = "mnuGeneralMaster"
        Me.mnuGeneralMaster.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.G), System.Windows.Forms.Keys)
        Me.mnuGeneralMaster.Size = New System.Drawing.Size(207, 22)
        Me.mnuGeneralMaster.Text = "&General Master"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(204, 6)
        '
        'mnuPhone
        '
        Me.mnuPhone.Name = "mnuPhone"
        Me.mnuPhone.Size = New System.Drawing.Size(207, 22)
        Me.mnuPhone.Text = "Phone Master"
        '
        'mnuUserMaster
        '
        Me.mnuUserMaster.Name = "mnuUserMaster"
        Me.mnuUserMaster.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.U), System.Windows.Forms.Keys)
        Me.mnuUserMaster.Size = New System.Drawing.Size(207, 22)
        Me.mnuUserMaster.Text = "&User Master"
        '
        'RemarksToolStripMenuItem
        '
        Me.RemarksToolStripMenuItem.Name = "RemarksToolStripMenuItem"
        Me.RemarksToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.RemarksToolStripMenuItem.Text = "Remarks"
        '
        'DrugsListToolStripMenuItem
        '
        Me.DrugsListToolStripMenuItem.Name = "DrugsListToolStripMenuItem"
        Me.DrugsListToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.DrugsListToolStripMenuItem.Text = "Drugs List"
        '
        'mnuSplReport
        '
        Me.mnuSplReport.Name = "mnuSplReport"
        Me.mnuSplReport.Size = New System.Drawing.Size(207, 22)
        Me.mnuSplReport.Text = "Spl Report"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuStock, Me.mnuSalesAndProfitRegister, Me.PendingReportToolStripMenuItem, Me.mnuOutstanding, Me.mnuLedger})
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(155, 20)
        Me.ToolStripMenuItem3.Text = "  Acc&ounts and Reports  "
        '
        'mnuStock
        '
        Me.mnuStock.Name = "mnuStock"
        Me.mnuStock.Size = New System.Drawing.Size(161, 22)
        Me.mnuStock.Text = "Stock"
        '
        'mnuSalesAndProfitRegister
        '
        Me.mnuSalesAndProfitRegister.Name = "mnuSalesAndProfitRegister"
        Me.mnuSalesAndProfitRegister.Size = New System.Drawing.Size(161, 22)
        Me.mnuSalesAndProfitRegister.Text = "Sales Register"
        '
        'PendingReportToolStripMenuItem
        '
        Me.PendingReportToolStripMenuItem.Name = "PendingReportToolStripMenuItem"
        Me.PendingReportToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.PendingReportToolStripMenuItem.Text = "Pending Report"
        '
        'mnuOutstanding
        '
        Me.mnuOutstanding.Name = "mnuOutstanding"
        Me.mnuOutstanding.Size = New System.Drawing.Size(161, 22)
        Me.mnuOutstanding.Text = "Outstanding"
        '
        'mnuLedger
        '
        Me.mnuLedger.Name = "mnuLedger"
        Me.mnuLedger.Size = New System.Drawing.Size(161, 22)
        Me.mnuLedger.Text = "Ledger"
        '
        'ToolsMenu
        '
        Me.ToolsMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuBackup, Me.mnuBackupEmail, Me.mnuRepairDatabase, Me.mnuDeleteAllData, Me.mnuRestore, Me.mnuRecycleBin, Me.ToolStripSeparator13, Me.mnuScrolling, Me.mnuRemarksSet, Me.ToolStripSeparator12, Me.mnuSql, Me.mnuControlRoom, Me.mnuUserRights, Me.mnuCompanyInformation, Me.ToolStripSeparator1, Me.mnuDataBase, Me.mnuCloseYear, Me.mnuFinancialYear, Me.mnuLogOff})
        Me.ToolsMenu.Name = "ToolsMenu"
        Me.ToolsMenu.ShortcutKeys = System.Windows.Forms.Keys.F12
        Me.ToolsMenu.Size = New System.Drawing.Size(74, 20)
        Me.ToolsMenu.Text = "    &Utility   "
        '
        'mnuBackup
        '
        Me.mnuBackup.Name = "mnuBackup"
        Me.mnuBackup.Size = New System.Drawing.Size(219, 22)
        Me.mnuBackup.Text = "Backup"
        '
        'mnuRepairDatabase
        '
        Me.mnuRepairDatabase.Name = "mnuRepairDatabase"
        Me.mnuRepairDatabase.Size = New System.Drawing.Size(219, 22)
        Me.mnuRepairDatabase.Text = "Repair Database"
        '
        'mnuDeleteAllData
        '
        Me.mnuDeleteAllData.Name = "mnuDeleteAllData"
        Me.mnuDeleteAllData.Size = New System.Drawing.Size(219, 22)
        Me.mnuDeleteAllData.Text = "Delete All Data"
        '
        'mnuRestore
        '
        Me.mnuRestore.Name = "mnuRestore"
        Me.mnuRestore.Size = New System.Drawing.Size(219, 22)
        Me.mnuRestore.Text = "Restore"
        '
        'mnuRecycleBin
        '
        Me.mnuRecycleBin.Name = "mnuRecycleBin"
        Me.mnuRecycleBin.Size = New System.Drawing.Size(219, 22)
        Me.mnuRecycleBin.Text = "Recycle Bin"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(216, 6)
        '
        'mnuScrolling
        '
        Me.mnuScrolling.CheckOnClick = True
        Me.mnuScrolling.Name = "mnuScrolling"
        Me.mnuScrolling.Size = New System.Drawing.Size(219, 22)
        Me.mnuScrolling.Text = "Scrolling"
        '
        'mnuRemarksSet
        '
        Me.mnuRemarksSet.Name = "mnuRemarksSet"
        Me.mnuRemarksSet.Size = New System.Drawing.Size(219, 22)
        Me.mnuRemarksSet.Text = "Remarks Set"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(216, 6)
        '
        'mnuSql
        '
        Me.mnuSql.Name = "mnuSql"
        Me.mnuSql.Size = New System.Drawing.Size(219, 22)
        Me.mnuSql.Text = "Updation"
        '
        'mnuControlRoom
        '
        Me.mnuControlRoom.Name = "mnuControlRoom"
        Me.mnuControlRoom.Size = New System.Drawing.Size(219, 22)
        Me.mnuControlRoom.Text = "Control Room"
        '
        'mnuUserRights
        '
        Me.mnuUserRights.Name = "mnuUserRights"
        Me.mnuUserRights.Size = New System.Drawing.Size(219, 22)
        Me.mnuUserRights.Text = "User Rights"
        '
        'mnuCompanyInformation
        '
        Me.mnuCompanyInformation.Name = "mnuCompanyInformation"
        Me.mnuCompanyInformation.Size = New System.Drawing.Size(219, 22)
        Me.mnuCompanyInformation.Text = "Company Information"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(216, 6)
        '
        'mnuDataBase
        '
        Me.mnuDataBase.Name = "mnuDataBase"
        Me.mnuDataBase.Size = New System.Drawing.Size(219, 22)
        Me.mnuDataBase.Text = "DataBase"
        '
        'mnuCloseYear
        '
        Me.mnuCloseYear.Name = "mnuCloseYear"
        Me.mnuCloseYear.Size = New System.Drawing.Size(219, 22)
        Me.mnuCloseYear.Text = "Close Year"
        '
        'mnuFinancialYear
        '
        Me.mnuFinancialYear.Name = "mnuFinancialYear"
        Me.mnuFinancialYear.Size = New System.Drawing.Size(219, 22)
        Me.mnuFinancialYear.Text = "Financial Year"
        '
        'mnuLogOff
        '
        Me.mnuLogOff.Name = "mnuLogOff"
        Me.mnuLogOff.Size = New System.Drawing.Size(219, 22)
        Me.mnuLogOff.Text = "Log Off"
        '
        'WindowsMenu
        '
        Me.WindowsMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CloseAllToolStripMenuItem})
        Me.WindowsMenu.Name = "WindowsMenu"
        Me.WindowsMenu.Size = New System.Drawing.Size(90, 20)
        Me.WindowsMenu.Text = "    &Windows   "
        '
        'CloseAllToolStripMenuItem
        '
        Me.CloseAllToolStripMenuItem.Name = "CloseAllToolStripMenuItem"
        Me.CloseAllToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.CloseAllToolStripMenuItem.Size = New System.Drawing.Size(141, 22)
        Me.CloseAllToolStripMenuItem.Text = "C&lose All"
        '
        'HelpMenu
        '
        Me.HelpMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuUpdateNow, Me.ContentsToolStripMenuItem, Me.IndexToolStripMenuItem, Me.SearchToolStripMenuItem, Me.ToolStripSeparator8, Me.AboutToolStripMenuItem})
        Me.HelpMenu.Name = "HelpMenu"
        Me.HelpMenu.Size = New System.Drawing.Size(65, 20)
        Me.HelpMenu.Text = "    &Help   "
        '
        'mnuUpdateNow
        '
        Me.mnuUpdateNow.Name = "mnuUpdateNow"
        Me.mnuUpdateNow.Size = New System.Drawing.Size(152, 22)
        Me.mnuUpdateNow.Text = "Update Now"
        '
        'ContentsToolStripMenuItem
        '
        Me.ContentsToolStripMenuItem.Name = "ContentsToolStripMenuItem"
        Me.ContentsToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.ContentsToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ContentsToolStripMenuItem.Text = "&Contents"
        '
        'IndexToolStripMenuItem
        '
        Me.IndexToolStripMenuItem.Image = CType(resources.GetObject("IndexToolStripMenuItem.Image"), System.Drawing.Image)
        Me.IndexToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.IndexToolStripMenuItem.Name = "IndexToolStripMenuItem"
        Me.IndexToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.IndexToolStripMenuItem.Text = "&Index"
        '
        'SearchToolStripMenuItem
        '
        Me.SearchToolStripMenuItem.Image = CType(resources.GetObject("SearchToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SearchToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.SearchToolStripMenuItem.Name = "SearchToolStripMenuItem"
        Me.SearchToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.SearchToolStripMenuItem.Text = "&Search"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(149, 6)
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.AboutToolStripMenuItem.Text = "&About ..."
        '
        'StatusStrip
        '
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel})
        Me.StatusStrip.Location = New System.Drawing.Point(0, 556)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.Size = New System.Drawing.Size(804, 22)
        Me.StatusStrip.TabIndex = 7
        Me.StatusStrip.Text = "StatusStrip"
        '
        'ToolStripStatusLabel
        '
        Me.ToolStripStatusLabel.Name = "ToolStripStatusLabel"
        Me.ToolStripStatusLabel.Size = New System.Drawing.Size(39, 17)
        Me.ToolStripStatusLabel.Text = "Status"
        '
        'cmdSalesInv
        '
        Me.cmdSalesInv.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSalesInv.Location = New System.Drawing.Point(5, 44)
        Me.cmdSalesInv.Name = "cmdSalesInv"
        Me.cmdSalesInv.Size = New System.Drawing.Size(96, 23)
        Me.cmdSalesInv.TabIndex = 108
        Me.cmdSalesInv.Text = "Use"
        Me.cmdSalesInv.UseVisualStyleBackColor = True
        '
        'cmdPurchaseInv
        '
        Me.cmdPurchaseInv.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPurchaseInv.Location = New System.Drawing.Point(5, 65)
        Me.cmdPurchaseInv.Name = "cmdPurchaseInv"
        Me.cmdPurchaseInv.Size = New System.Drawing.Size(96, 23)
        Me.cmdPurchaseInv.TabIndex = 109
        Me.cmdPurchaseInv.Text = "Purchase"
        Me.cmdPurchaseInv.UseVisualStyleBackColor = True
        '
        'cmdAccount
        '
        Me.cmdAccount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAccount.Location = New System.Drawing.Point(5, 107)
        Me.cmdAccount.Name = "cmdAccount"
        Me.cmdAccount.Size = New System.Drawing.Size(96, 23)
        Me.cmdAccount.TabIndex = 111
        Me.cmdAccount.Text = "Account"
        Me.cmdAccount.UseVisualStyleBackColor = True
        '
        'cmdProduct
        '
        Me.cmdProduct.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdProduct.Location = New System.Drawing.Point(5, 86)
        Me.cmdProduct.Name = "cmdProduct"
        Me.cmdProduct.Size = New System.Drawing.Size(96, 23)
        Me.cmdProduct.TabIndex = 110
        Me.cmdProduct.Text = "Product"
        Me.cmdProduct.UseVisualStyleBackColor = True
        '
        'cmdMoneyReceipy
        '
        Me.cmdMoneyReceipy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdMoneyReceipy.Location = New System.Drawing.Point(5, 128)
        Me.cmdMoneyReceipy.Name = "cmdMoneyReceipy"
        Me.cmdMoneyReceipy.Size = New System.Drawing.Size(96, 23)
        Me.cmdMoneyReceipy.TabIndex = 112
        Me.cmdMoneyReceipy.Text = "Cash Book"
        Me.cmdMoneyReceipy.UseVisualStyleBackColor = True
        '
        'cmdUser
        '
        Me.cmdUser.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdUser.Location = New System.Drawing.Point(5, 212)
        Me.cmdUser.Name = "cmdUser"
        Me.cmdUser.Size = New System.Drawing.Size(96, 23)
        Me.cmdUser.TabIndex = 119
        Me.cmdUser.Text = "User"
        Me.cmdUser.UseVisualStyleBackColor = True
        '
        'cmdLetterPad
        '
        Me.cmdLetterPad.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdLetterPad.Location = New System.Drawing.Point(5, 149)
        Me.cmdLetterPad.Name = "cmdLetterPad"
        Me.cmdLetterPad.Size = New System.Drawing.Size(96, 23)
        Me.cmdLetterPad.TabIndex = 118
        Me.cmdLetterPad.Text = "Letter Pad"
        Me.cmdLetterPad.UseVisualStyleBackColor = True
        '
        'cmdTest
        '
        Me.cmdTest.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTest.Location = New System.Drawing.Point(5, 22)
        Me.cmdTest.Name = "cmdTest"
        Me.cmdTest.Size = New System.Drawing.Size(96, 23)
        Me.cmdTest.TabIndex = 117
        Me.cmdTest.Text = "Test Master"
        Me.cmdTest.UseVisualStyleBackColor = True
        '
        'cmdReporting
        '
        Me.cmdReporting.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdReporting.Location = New System.Drawing.Point(5, 1)
        Me.cmdReporting.Name = "cmdReporting"
        Me.cmdReporting.Size = New System.Drawing.Size(96, 23)
        Me.cmdReporting.TabIndex = 116
        Me.cmdReporting.Text = "Reporting"
        Me.cmdReporting.UseVisualStyleBackColor = True
        '
        'cmdTurnOff
        '
        Me.cmdTurnOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTurnOff.Location = New System.Drawing.Point(5, 275)
        Me.cmdTurnOff.Name = "cmdTurnOff"
        Me.cmdTurnOff.Size = New System.Drawing.Size(96, 23)
        Me.cmdTurnOff.TabIndex = 125
        Me.cmdTurnOff.Text = "Turn off"
        Me.cmdTurnOff.UseVisualStyleBackColor = True
        '
        'cmdNetPurchase
        '
        Me.cmdNetPurchase.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdNetPurchase.Location = New System.Drawing.Point(376, 274)
        Me.cmdNetPurchase.Name = "cmdNetPurchase"
        Me.cmdNetPurchase.Size = New System.Drawing.Size(96, 23)
        Me.cmdNetPurchase.TabIndex = 124
        Me.cmdNetPurchase.Text = "Net Purchase"
        Me.cmdNetPurchase.UseVisualStyleBackColor = True
        Me.cmdNetPurchase.Visible = False
        '
        'cmdNetSales
        '
        Me.cmdNetSales.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdNetSales.Location = New System.Drawing.Point(376, 253)
        Me.cmdNetSales.Name = "cmdNetSales"
        Me.cmdNetSales.Size = New System.Drawing.Size(96, 23)
        Me.cmdNetSales.TabIndex = 123
        Me.cmdNetSales.Text = "Net Sales"
        Me.cmdNetSales.UseVisualStyleBackColor = True
        Me.cmdNetSales.Visible = False
        '
        'cmdChallan
        '
        Me.cmdChallan.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdChallan.Location = New System.Drawing.Point(376, 232)
        Me.cmdChallan.Name = "cmdChallan"
        Me.cmdChallan.Size = New System.Drawing.Size(96, 23)
        Me.cmdChallan.TabIndex = 122
        Me.cmdChallan.Text = "Challan"
        Me.cmdChallan.UseVisualStyleBackColor = True
        Me.cmdChallan.Visible = False
        '
        'cmdPurchase
        '
        Me.cmdPurchase.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPurchase.Location = New System.Drawing.Point(376, 211)
        Me.cmdPurchase.Name = "cmdPurchase"
        Me.cmdPurchase.Size = New System.Drawing.Size(96, 23)
        Me.cmdPurchase.TabIndex = 121
        Me.cmdPurchase.Text = "Purchase"
        Me.cmdPurchase.UseVisualStyleBackColor = True
        Me.cmdPurchase.Visible = False
        '
        'cmdSales
        '
        Me.cmdSales.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSales.Location = New System.Drawing.Point(376, 190)
        Me.cmdSales.Name = "cmdSales"
        Me.cmdSales.Size = New System.Drawing.Size(96, 23)
        Me.cmdSales.TabIndex = 120
        Me.cmdSales.Text = "Sales"
        Me.cmdSales.UseVisualStyleBackColor = True
        Me.cmdSales.Visible = False
        '
        'cmdTransfer
        '
        Me.cmdTransfer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTransfer.Location = New System.Drawing.Point(376, 295)
        Me.cmdTransfer.Name = "cmdTransfer"
        Me.cmdTransfer.Size = New System.Drawing.Size(96, 23)
        Me.cmdTransfer.TabIndex = 127
        Me.cmdTransfer.Text = "Transfer "
        Me.cmdTransfer.UseVisualStyleBackColor = True
        Me.cmdTransfer.Visible = False
        '
        'lblScroll
        '
        Me.lblScroll.AutoSize = True
        Me.lblScroll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblScroll.Location = New System.Drawing.Point(1, 527)
        Me.lblScroll.Name = "lblScroll"
        Me.lblScroll.Size = New System.Drawing.Size(52, 13)
        Me.lblScroll.TabIndex = 129
        Me.lblScroll.Text = "lblScroll"
        Me.lblScroll.Visible = False
        '
        'lnkFirm
        '
        Me.lnkFirm.AutoSize = True
        Me.lnkFirm.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lnkFirm.DisabledLinkColor = System.Drawing.Color.White
        Me.lnkFirm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkFirm.LinkColor = System.Drawing.Color.Red
        Me.lnkFirm.Location = New System.Drawing.Point(1, 507)
        Me.lnkFirm.Name = "lnkFirm"
        Me.lnkFirm.Size = New System.Drawing.Size(78, 15)
        Me.lnkFirm.TabIndex = 130
        Me.lnkFirm.TabStop = True
        Me.lnkFirm.Text = "LinkLabel1"
        '
        'lnkTime
        '
        Me.lnkTime.AutoSize = True
        Me.lnkTime.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lnkTime.DisabledLinkColor = System.Drawing.Color.White
        Me.lnkTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkTime.LinkColor = System.Drawing.Color.Red
        Me.lnkTime.Location = New System.Drawing.Point(714, 508)
        Me.lnkTime.Name = "lnkTime"
        Me.lnkTime.Size = New System.Drawing.Size(78, 15)
        Me.lnkTime.TabIndex = 131
        Me.lnkTime.TabStop = True
        Me.lnkTime.Text = "LinkLabel2"
        '
        'TimerBackup
        '
        Me.TimerBackup.Enabled = True
        Me.TimerBackup.Interval = 10000
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 2000
        '
        'TimerTimeOver
        '
        Me.TimerTimeOver.Enabled = True
        Me.TimerTimeOver.Interval = 60000
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(1, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(11, 13)
        Me.Label1.TabIndex = 133
        Me.Label1.Text = "ll"
        '
        'cmdStock
        '
        Me.cmdStock.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdStock.Location = New System.Drawing.Point(5, 233)
        Me.cmdStock.Name = "cmdStock"
        Me.cmdStock.Size = New System.Drawing.Size(96, 23)
        Me.cmdStock.TabIndex = 137
        Me.cmdStock.Text = "&Stock"
        Me.cmdStock.UseVisualStyleBackColor = True
        '
        'cmdSalesRegister
        '
        Me.cmdSalesRegister.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSalesRegister.Location = New System.Drawing.Point(5, 254)
        Me.cmdSalesRegister.Name = "cmdSalesRegister"
        Me.cmdSalesRegister.Size = New System.Drawing.Size(96, 23)
        Me.cmdSalesRegister.TabIndex = 138
        Me.cmdSalesRegister.Text = "SalesRegister"
        Me.cmdSalesRegister.UseVisualStyleBackColor = True
        '
        'txtCompany1
        '
        Me.txtCompany1.Location = New System.Drawing.Point(10, 17)
        Me.txtCompany1.Name = "txtCompany1"
        Me.txtCompany1.ReadOnly = True
        Me.txtCompany1.Size = New System.Drawing.Size(211, 20)
        Me.txtCompany1.TabIndex = 140
        Me.txtCompany1.Text = "Poly Clinic"
        '
        'txtCompany2
        '
        Me.txtCompany2.Location = New System.Drawing.Point(10, 43)
        Me.txtCompany2.Name = "txtCompany2"
        Me.txtCompany2.ReadOnly = True
        Me.txtCompany2.Size = New System.Drawing.Size(211, 20)
        Me.txtCompany2.TabIndex = 141
        Me.txtCompany2.Text = "DEMO COMPANY"
        '
        'txtCompany3
        '
        Me.txtCompany3.Location = New System.Drawing.Point(10, 69)
        Me.txtCompany3.Name = "txtCompany3"
        Me.txtCompany3.ReadOnly = True
        Me.txtCompany3.Size = New System.Drawing.Size(211, 20)
        Me.txtCompany3.TabIndex = 142
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtCompany3)
        Me.GroupBox1.Controls.Add(Me.txtCompany1)
        Me.GroupBox1.Controls.Add(Me.txtCompany2)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 31)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(232, 100)
        Me.GroupBox1.TabIndex = 143
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Company Name"
        Me.GroupBox1.Visible = False
        '
        'TimerScroll
        '
        Me.TimerScroll.Enabled = True
        Me.TimerScroll.Interval = 15
        '
        'lblScroll1
        '
        Me.lblScroll1.AutoSize = True
        Me.lblScroll1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblScroll1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblScroll1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblScroll1.Location = New System.Drawing.Point(714, 524)
        Me.lblScroll1.Name = "lblScroll1"
        Me.lblScroll1.Size = New System.Drawing.Size(69, 18)
        Me.lblScroll1.TabIndex = 145
        Me.lblScroll1.Text = "lblScroll"
        Me.lblScroll1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupMenu
        '
        Me.GroupMenu.BackColor = System.Drawing.SystemColors.MenuBar
        Me.GroupMenu.Controls.Add(Me.cmdPhone)
        Me.GroupMenu.Controls.Add(Me.cmdGeneral)
        Me.GroupMenu.Controls.Add(Me.cmdSalesInv)
        Me.GroupMenu.Controls.Add(Me.cmdPurchaseInv)
        Me.GroupMenu.Controls.Add(Me.cmdProduct)
        Me.GroupMenu.Controls.Add(Me.cmdSalesRegister)
        Me.GroupMenu.Controls.Add(Me.cmdStock)
        Me.GroupMenu.Controls.Add(Me.cmdAccount)
        Me.GroupMenu.Controls.Add(Me.cmdMoneyReceipy)
        Me.GroupMenu.Controls.Add(Me.cmdReporting)
        Me.GroupMenu.Controls.Add(Me.cmdTest)
        Me.GroupMenu.Controls.Add(Me.cmdLetterPad)
        Me.GroupMenu.Controls.Add(Me.cmdTurnOff)
        Me.GroupMenu.Controls.Add(Me.cmdUser)
        Me.GroupMenu.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupMenu.Location = New System.Drawing.Point(777, 25)
        Me.GroupMenu.Name = "GroupMenu"
        Me.GroupMenu.Size = New System.Drawing.Size(106, 310)
        Me.GroupMenu.TabIndex = 147
        Me.GroupMenu.TabStop = False
        '
        'cmdPhone
        '
        Me.cmdPhone.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPhone.Location = New System.Drawing.Point(5, 191)
        Me.cmdPhone.Name = "cmdPhone"
        Me.cmdPhone.Size = New System.Drawing.Size(96, 23)
        Me.cmdPhone.TabIndex = 140
        Me.cmdPhone.Text = "Phone"
        Me.cmdPhone.UseVisualStyleBackColor = True
        '
        'cmdGeneral
        '
        Me.cmdGeneral.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGeneral.Location = New System.Drawing.Point(5, 170)
        Me.cmdGeneral.Name = "cmdGeneral"
        Me.cmdGeneral.Size = New System.Drawing.Size(96, 23)
        Me.cmdGeneral.TabIndex = 139
        Me.cmdGeneral.Text = "General"
        Me.cmdGeneral.UseVisualStyleBackColor = True
        '
        'dtpFYear2
        '
        Me.dtpFYear2.CustomFormat = "dd-MMM-yy"
        Me.dtpFYear2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpFYear2.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpFYear2.Location = New System.Drawing.Point(166, 152)
        Me.dtpFYear2.Name = "dtpFYear2"
        Me.dtpFYear2.Size = New System.Drawing.Size(117, 20)
        Me.dtpFYear2.TabIndex = 152
        Me.dtpFYear2.Value = New Date(2010, 1, 5, 0, 0, 0, 0)
        Me.dtpFYear2.Visible = False
        '
        'dtpFYear1
        '
        Me.dtpFYear1.CustomFormat = "dd-MMM-yy"
        Me.dtpFYear1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpFYear1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpFYear1.Location = New System.Drawing.Point(32, 152)
        Me.dtpFYear1.Name = "dtpFYear1"
        Me.dtpFYear1.Size = New System.Drawing.Size(115, 20)
        Me.dtpFYear1.TabIndex = 151
        Me.dtpFYear1.Value = New Date(2010, 1, 5, 0, 0, 0, 0)
        Me.dtpFYear1.Visible = False
        '
        'mnuUpdate
        '
        Me.mnuUpdate.Name = "mnuUpdate"
        Me.mnuUpdate.Size = New System.Drawing.Size(60, 20)
        Me.mnuUpdate.Text = "Update"
        '
        'mnuBackupEmail
        '
        Me.mnuBackupEmail.Name = "mnuBackupEmail"
        Me.mnuBackupEmail.Size = New System.Drawing.Size(219, 22)
        Me.mnuBackupEmail.Text = "Backup Email to Company"
        '
        'MDIForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(804, 578)
        Me.Controls.Add(Me.dtpFYear2)
        Me.Controls.Add(Me.dtpFYear1)
        Me.Controls.Add(Me.lblScroll1)
        Me.Controls.Add(Me.GroupMenu)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lnkTime)
        Me.Controls.Add(Me.lnkFirm)
        Me.Controls.Add(Me.lblScroll)
        Me.Controls.Add(Me.cmdTransfer)
        Me.Controls.Add(Me.cmdNetPurchase)
        Me.Controls.Add(Me.cmdNetSales)
        Me.Controls.Add(Me.cmdChallan)
        Me.Controls.Add(Me.cmdPurchase)
        Me.Controls.Add(Me.cmdSales)
        Me.Controls.Add(Me.MenuStrip)
        Me.Controls.Add(Me.StatusStrip)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.KeyPreview = True
        Me.MainMenuStrip = Me.MenuStrip
        Me.Name = "MDIForm"
        Me.Text = "PATH :: Pathology.Net 16.1"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.StatusStrip.ResumeLayout(False)
        Me.StatusStrip.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupMenu.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


End Class
