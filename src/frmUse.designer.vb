Imports System.Data.OleDb
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUse
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    Dim rowcounter As Integer
    Dim mytable As DataTable, mytable1 As DataTable, mytable2 As DataTable
    Dim var As String, var2 As String, PackMark As String
    Private flagDate As Boolean = False
    Dim flagSave As Boolean = False
    Private flagSubmit As Boolean = False
    Private FlagAutoBatch As Boolean = False
    Private FlagVaccantInvNo As Boolean = False
    Dim PaidAmount As Decimal, TotalPaid As Decimal
    Dim flagGridClick As Boolean = False
    Dim flagDelete As Boolean = False
    Dim AcceptLastRate As Boolean = False
    Dim LastInvNo As String
    Dim dbSqlCommand As OleDbCommand
    Dim nonNumberEntered As Boolean = False
    Dim FlagcomboAccount As Boolean = False
    Dim FlagcomboProduct As Boolean = False
    Dim AccountNo, AccountName, InvNo, Dated, NetPaybleAmount, ProductId, BatchId, InWords, GodownId, NetPurRate, AreaId, SalesManId, BillingOn, CreditAllow, CashDisc, CreditDisc, Plus, Type, GenricMarzine, LastRate, Profit, ProfitAmount, PurRate, CstOn, CstValue, SurchargeOn, SurchargeValue, ExiceOn, ExiceValue, VatOn, VatValue, SplDiscOn, SplDiscValue, FlatRate, DiscValue, Marzine, RoundOff, BatchInInv, GroupId, CompanyId, RackNo, Cases, Highlight, DuesId, NetRate, CreditDays, B, C, VatMark, MinMarzine, CreditBillQty, DuesInvNo, BatchMark As String
    Dim DuesDate As Date
    Dim CurrBalance, DuplicateQty, Sl, PurQty, CreditLimit, LockingDays, BillsForLocking As Integer
    Dim VatOn4M, Vat4MValue, VatOn4, Vat4Value, VatOn12, Vat12Value As String
    Dim VatOnAmt4M, VatAmt4M, VatOnAmt4, VatAmt4, VatOnAmt12, VatAmt12 As String
    Dim strQuerySales As String = ""
    Dim strQuerySales1 As String = ""
    Private reportdaStudent As OleDbDataAdapter

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents cmdModify As System.Windows.Forms.Button
    Friend WithEvents cmdAdd As System.Windows.Forms.Button
    Friend WithEvents cmdExit As System.Windows.Forms.Button
    Friend WithEvents cmdDelete As System.Windows.Forms.Button
    Friend WithEvents cmdUpdate As System.Windows.Forms.Button
    Friend WithEvents cmdNew As System.Windows.Forms.Button
    Friend WithEvents txtScheme1 As System.Windows.Forms.TextBox
    Friend WithEvents txtRpl As System.Windows.Forms.TextBox
    Friend WithEvents txtFree As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents txtExp As System.Windows.Forms.TextBox
    Friend WithEvents txtBatchNo As System.Windows.Forms.TextBox
    Friend WithEvents txtMrp As System.Windows.Forms.TextBox
    Friend WithEvents txtQty As System.Windows.Forms.TextBox
    Friend WithEvents txtRate As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents DtpDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents cboSalesMan As System.Windows.Forms.ComboBox
    Friend WithEvents cboSeries As System.Windows.Forms.ComboBox
    Friend WithEvents cboAccountName As System.Windows.Forms.ComboBox
    Friend WithEvents txtAddress1 As System.Windows.Forms.TextBox
    Friend WithEvents cboMode As System.Windows.Forms.ComboBox
    Friend WithEvents txtAccountNo As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents lblSalesMan As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents dtpDated As System.Windows.Forms.Panel
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents txtInvNo As System.Windows.Forms.TextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents dtpDueDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtCurrBalance As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtLrDate As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtTransport As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtCases As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtLrNo As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents txtCst As System.Windows.Forms.TextBox
    Friend WithEvents txtExice As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents txtSurcharge As System.Windows.Forms.TextBox
    Friend WithEvents gridDetails As System.Windows.Forms.DataGrid
    Friend WithEvents cboGodown As System.Windows.Forms.ComboBox
    Friend WithEvents txtScheme2 As System.Windows.Forms.TextBox
    Friend WithEvents cboProductName As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtDisc As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtAmount As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents cboVat As System.Windows.Forms.ComboBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtBatchToPrint As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtItems As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtRemarks As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtTotal As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtCurrQty As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txtCstOn As System.Windows.Forms.TextBox
    Friend WithEvents txtCstAmount As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txtExiceOn As System.Windows.Forms.TextBox
    Friend WithEvents txtExiceAmount As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents txtSurOn As System.Windows.Forms.TextBox
    Friend WithEvents txtSurAmount As System.Windows.Forms.TextBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents txtVatOn As System.Windows.Forms.TextBox
    Friend WithEvents txtVatAmount As System.Windows.Forms.TextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents txtSplDiscOn As System.Windows.Forms.TextBox
    Friend WithEvents txtSplDiscAmount As System.Windows.Forms.TextBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents txtDiscOn As System.Windows.Forms.TextBox
    Friend WithEvents txtDiscAmount As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents txtPaybleAmount As System.Windows.Forms.TextBox
    Friend WithEvents txtDiscPercent As System.Windows.Forms.TextBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents txtLessCN As System.Windows.Forms.TextBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents CmdPrint As System.Windows.Forms.Button
    Friend WithEvents txtAddFrightAmount As System.Windows.Forms.TextBox
    Friend WithEvents txtAddFright As System.Windows.Forms.TextBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents txtLessCNAmount As System.Windows.Forms.TextBox
    Friend WithEvents cmdTransfer As System.Windows.Forms.Button
    Friend WithEvents cmdSearch As System.Windows.Forms.Button
    Friend WithEvents cmdLast As System.Windows.Forms.Button
    Friend WithEvents cmdNext As System.Windows.Forms.Button
    Friend WithEvents cmdPrev As System.Windows.Forms.Button
    Friend WithEvents cmdFirst As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents txtSearch As System.Windows.Forms.TextBox
    Friend WithEvents cmdLastInv As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdOutstanding As System.Windows.Forms.Button
    Friend WithEvents cmdRegister As System.Windows.Forms.Button
    Friend WithEvents cmdTodayRegister As System.Windows.Forms.Button
    Friend WithEvents cmdPendingPackSlip As System.Windows.Forms.Button
    Friend WithEvents cmdPendPackSlipAllAccount As System.Windows.Forms.Button
    Friend WithEvents cboUpdate As System.Windows.Forms.ComboBox
    Friend WithEvents cmdOk As System.Windows.Forms.Button
    Friend WithEvents gridRegister As System.Windows.Forms.DataGrid
    Friend WithEvents txtFlatRate As System.Windows.Forms.TextBox
    Friend WithEvents cmdOut As System.Windows.Forms.Button
    Friend WithEvents lblMsg As System.Windows.Forms.Label
    Friend WithEvents cmdEdit As System.Windows.Forms.Button
    Friend WithEvents gridBatch As System.Windows.Forms.DataGrid
    Friend WithEvents cmdVisible As System.Windows.Forms.Button
    Friend WithEvents LnkBalance As System.Windows.Forms.LinkLabel
    Friend WithEvents LnkPaidAmount As System.Windows.Forms.LinkLabel
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents cmdPrintRegister As System.Windows.Forms.Button
    Friend WithEvents LnkPaybleAmount As System.Windows.Forms.LinkLabel
    Friend WithEvents cboDetailsFrom As System.Windows.Forms.ComboBox
    Friend WithEvents txtPermitNo As System.Windows.Forms.TextBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents GroupTransfer As System.Windows.Forms.GroupBox
    Friend WithEvents cmdExitTransfer As System.Windows.Forms.Button
    Friend WithEvents cmdSure As System.Windows.Forms.Button
    Friend WithEvents rdoNetSales As System.Windows.Forms.RadioButton
    Friend WithEvents rdoChallan As System.Windows.Forms.RadioButton
    Friend WithEvents rdoSales As System.Windows.Forms.RadioButton
    Friend WithEvents rdoInvoice As System.Windows.Forms.RadioButton
    Friend WithEvents cboAccountName2 As System.Windows.Forms.ComboBox
    Friend WithEvents dtpTransferDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents lblTransferMsg As System.Windows.Forms.Label
    Friend WithEvents cboTransferMode2 As System.Windows.Forms.ComboBox
    Friend WithEvents cboTransferMode As System.Windows.Forms.Label
    Friend WithEvents cmdPendingPrint As System.Windows.Forms.Button
    Friend WithEvents gridPendingPrint As System.Windows.Forms.DataGrid
    Friend WithEvents cmdExitPrint As System.Windows.Forms.Button
    Friend WithEvents GroupLastSale As System.Windows.Forms.GroupBox
    Friend WithEvents txtLSScheme2 As System.Windows.Forms.TextBox
    Friend WithEvents txtLSRpl As System.Windows.Forms.TextBox
    Friend WithEvents txtLSFree As System.Windows.Forms.TextBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents txtLSQty As System.Windows.Forms.TextBox
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents txtLSScheme1 As System.Windows.Forms.TextBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents txtLSMrp As System.Windows.Forms.TextBox
    Friend WithEvents txtLSRate As System.Windows.Forms.TextBox
    Friend WithEvents txtLSInvNo As System.Windows.Forms.TextBox
    Friend WithEvents DtpLSDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents gridLastRate As System.Windows.Forms.DataGrid
    Friend WithEvents dtp1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents cmdPendPackAc As System.Windows.Forms.Button
    Friend WithEvents gridOutstanding As System.Windows.Forms.DataGrid
    Friend WithEvents gridTodayRegister As System.Windows.Forms.DataGrid
    Friend WithEvents gridPendPack As System.Windows.Forms.DataGrid
    Friend WithEvents gridPendPrintPack As System.Windows.Forms.DataGrid
    Friend WithEvents gridPendPackAllAccount As System.Windows.Forms.DataGrid
    Friend WithEvents cmdRateList As System.Windows.Forms.Button
    Friend WithEvents gridRateList As System.Windows.Forms.DataGrid
    Friend WithEvents cmdUpdateAc As System.Windows.Forms.Button
    Friend WithEvents cmdView As System.Windows.Forms.Button
    Friend WithEvents lblCompany As System.Windows.Forms.Label
    Friend WithEvents cmdPreview As System.Windows.Forms.Button
    Friend WithEvents lblBillingOn As System.Windows.Forms.Label
End Class
