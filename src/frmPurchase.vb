' Declares the control fields and class-wide state of a Windows Forms form whose class is split
' across partial declarations and marked as designer-generated. Nothing here runs on its own. The
' controls are Friend WithEvents fields, so the class's handlers can attach to them with Handles
' clauses. The plain Dim fields below hold values that persist between handler calls, and most of
' them are String, so arithmetic on them needs a conversion first. Data access uses OleDb types,
' with one command field and one adapter field held at class level so each outlives any single
' method call.
Imports System
Imports System.Math
Imports System.Data
Imports System.Data.OleDb
Imports Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmPurchase
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Every control field is Friend, so other code in the same assembly can reach it, and
    ''' WithEvents, so handlers declared with Handles bind to whatever instance the field holds;
    ''' assigning a new control to the field moves those handlers to the new instance.
    ''' </summary>
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents txtExiceAmount As System.Windows.Forms.TextBox
    Friend WithEvents txtExiceOn As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txtCstAmount As System.Windows.Forms.TextBox
    Friend WithEvents txtCstOn As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txtCurrQty As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtTotal As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtRemarks As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtItems As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtBatchToPrint As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents cboVat As System.Windows.Forms.ComboBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtAmount As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdExit As System.Windows.Forms.Button
    Friend WithEvents txtDisc As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cboGodown As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' DataGrid is the older Windows Forms grid, bound through its DataSource and DataMember rather
    ''' than through the DataGridView API.
    ''' </summary>
    Friend WithEvents gridDetails As System.Windows.Forms.DataGrid
    Friend WithEvents txtSurcharge As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents txtExice As System.Windows.Forms.TextBox
    Friend WithEvents txtCst As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents txtSearch As System.Windows.Forms.TextBox
    Friend WithEvents cmdLastInv As System.Windows.Forms.Button
    Friend WithEvents cmdOutstanding As System.Windows.Forms.Button
    Friend WithEvents cmdRegister As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents txtExp As System.Windows.Forms.TextBox
    Friend WithEvents txtBatchNo As System.Windows.Forms.TextBox
    Friend WithEvents txtMrp As System.Windows.Forms.TextBox
    Friend WithEvents txtAccountNo As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents txtRate As System.Windows.Forms.TextBox
    Friend WithEvents txtQty As System.Windows.Forms.TextBox
    Friend WithEvents cboSeries As System.Windows.Forms.ComboBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtScheme1 As System.Windows.Forms.TextBox
    Friend WithEvents txtRpl As System.Windows.Forms.TextBox
    Friend WithEvents txtFree As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents txtCases As System.Windows.Forms.TextBox
    Friend WithEvents txtLrDate As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtTransport As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtLrNo As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents DtpDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents cboMode As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Despite its picker-style name this field is a Panel, not a DateTimePicker, so it has no
    ''' Value or other date members.
    ''' </summary>
    Friend WithEvents dtpDated As System.Windows.Forms.Panel
    Friend WithEvents cboAccountName As System.Windows.Forms.ComboBox
    Friend WithEvents txtAddress1 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents cboSalesMan As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents txtPurNo As System.Windows.Forms.TextBox
    Friend WithEvents txtPTD As System.Windows.Forms.TextBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents txtPacking As System.Windows.Forms.TextBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents txtMarzine As System.Windows.Forms.TextBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents cboDetailsFrom As System.Windows.Forms.ComboBox
    Friend WithEvents GroupTransfer As System.Windows.Forms.GroupBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents dtpTransferDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents cboAccountName2 As System.Windows.Forms.ComboBox
    Friend WithEvents cmdExitTransfer As System.Windows.Forms.Button
    Friend WithEvents cmdSure As System.Windows.Forms.Button
    Friend WithEvents rdoNetSales As System.Windows.Forms.RadioButton
    Friend WithEvents rdoChallan As System.Windows.Forms.RadioButton
    Friend WithEvents rdoSales As System.Windows.Forms.RadioButton
    Friend WithEvents rdoInvoice As System.Windows.Forms.RadioButton
    Friend WithEvents GroupLastSale As System.Windows.Forms.GroupBox
    Friend WithEvents txtLSScheme2 As System.Windows.Forms.TextBox
    Friend WithEvents txtLSRpl As System.Windows.Forms.TextBox
    Friend WithEvents txtLSFree As System.Windows.Forms.TextBox
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents txtLSQty As System.Windows.Forms.TextBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents txtLSScheme1 As System.Windows.Forms.TextBox
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents txtLSMrp As System.Windows.Forms.TextBox
    Friend WithEvents txtLSRate As System.Windows.Forms.TextBox
    Friend WithEvents txtLSInvNo As System.Windows.Forms.TextBox
    Friend WithEvents DtpLSDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents cmdExitPrint As System.Windows.Forms.Button
    Friend WithEvents gridLastRate As System.Windows.Forms.DataGrid
    Friend WithEvents cboTransferMode As System.Windows.Forms.ComboBox
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents lblTransferMsg As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents txtTransferInvNo As System.Windows.Forms.TextBox
    ''' <summary>
    ''' These three are LinkLabels, so besides showing text they raise LinkClicked when their link
    ''' area is clicked.
    ''' </summary>
    Friend WithEvents LnkPaybleAmount As System.Windows.Forms.LinkLabel
    Friend WithEvents LnkPaidAmount As System.Windows.Forms.LinkLabel
    Friend WithEvents LnkBalance As System.Windows.Forms.LinkLabel
    Friend WithEvents GroupSetSale As System.Windows.Forms.GroupBox
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents txtSDisc As System.Windows.Forms.TextBox
    Friend WithEvents txtSScheme2 As System.Windows.Forms.TextBox
    Friend WithEvents txtSSurcharge As System.Windows.Forms.TextBox
    Friend WithEvents txtSExice As System.Windows.Forms.TextBox
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents txtSCst As System.Windows.Forms.TextBox
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents txtSScheme1 As System.Windows.Forms.TextBox
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents txtSPTS As System.Windows.Forms.TextBox
    Friend WithEvents txtSPTR As System.Windows.Forms.TextBox
    Friend WithEvents txtSPTD As System.Windows.Forms.TextBox
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents txtBatchInInv As System.Windows.Forms.TextBox
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents txtAllSalesInInv As System.Windows.Forms.TextBox
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents cmdRptUpdate As System.Windows.Forms.Button

    ''' <summary>
    ''' Fields declared with Dim at class level are Private to the class but shared by all of its
    ''' partial parts; Integer and Decimal fields start at 0 and String fields at Nothing until
    ''' assigned.
    ''' </summary>
    Dim rowcounter As Integer
    ''' <summary>
    ''' In VB.NET one As clause types every name in the list, so mytable and mytable1 are both
    ''' DataTable; each stays Nothing until a table is assigned.
    ''' </summary>
    Dim mytable, mytable1 As DataTable
    Dim var As String
    Dim var2 As String
    Dim PackMark As String
    Dim BatchInInv As String
    ''' <summary>
    ''' Both names are Decimal and start at 0, which keeps money sums free of the binary rounding
    ''' that Double would introduce.
    ''' </summary>
    Dim PaidAmount, TotalPaid As Decimal
    Dim LastPurNo As String

    ''' <summary>
    ''' A single OleDbCommand held for the whole class; code that reuses it must set its text,
    ''' connection and parameters again, since values from an earlier use stay on the object.
    ''' </summary>
    Dim dbSqlCommand As OleDbCommand

    '_________________________________ Declaration of Fields __________________

    Dim AccountNo As String
    ''' <summary>
    ''' Header and identity values are held as text even where they look numeric, so comparing two
    ''' of them compares strings; for example "10" sorts before "9" unless both are converted first.
    ''' </summary>
    Dim AccountName As String
    Dim PurNo As String
    Dim InvNo As String
    Dim Prefix As String
    Dim Dated As String

    ''' <summary>
    ''' Kept as String, so joining two such values with + concatenates instead of adding: "5" + "3"
    ''' yields "53", not 8.
    ''' </summary>
    Dim NetPaybleAmount As String

    Dim ProductId As String
    Dim BatchId As String


    Dim InWords As String
    Dim GodownId As String
    Dim AreaId As String
    Dim SalesManId As String
    Dim BillingOn As String

    ''' <summary>
    ''' Credit and locking settings are text too; when a limit is tested against another String, the
    ''' comparison happens as strings unless one side is converted to a number.
    ''' </summary>
    Dim CreditAllow As String
    Dim CashDisc As String
    Dim CreditDisc As String
    Dim CreditLimit As String
    Dim LockingDays As String
    Dim BillsForLocking As String


    Dim Plus As String
    Dim OldBatchQty As String

    Dim Profit As String
    Dim ProfitAmount As String

    Dim PurRate As String

    ''' <summary>
    ''' Each tax or discount here pairs an On field with a Value field, both String; the same
    ''' pairing recurs below for the 4M, 4 and 12 VAT fields and their amount fields.
    ''' </summary>
    Dim CstOn As String
    Dim CstValue As String
    Dim SurchargeOn As String
    Dim SurchargeValue As String
    Dim ExiceOn As String
    Dim ExiceValue As String
    Dim VatOn As String
    Dim VatValue As String
    Dim SplDiscOn As String
    Dim SplDiscValue As String
    Dim FlatRate As String
    Dim DiscValue As String
    Dim Marzine As String
    Dim RoundOff As String
    Dim GroupId As String
    Dim CompanyId As String
    Dim DuesId As String
    Dim NetRate As String
    Dim CreditDays As String

    Dim C, B As String
    ''' <summary>
    ''' CurrBalance, DuplicateQty, Sl and PurQty are Integer, so a fractional value assigned to them
    ''' is rounded to the nearest whole number, with halves going to the even number; for example
    ''' 2.5 becomes 2 and 3.5 becomes 4.
    ''' </summary>
    Dim CurrBalance As Integer
    Dim DuplicateQty As Integer
    Dim Sl As Integer
    Dim PurQty As Integer
    Dim VatOn4M As String
    Dim Vat4MValue As String
    Dim VatOn4 As String
    Dim Vat4Value As String
    Dim VatOn12 As String
    Dim Vat12Value As String

    Dim VatMark As String
    Dim VatOnAmt4M As String
    Dim VatAmt4M As String
    Dim VatOnAmt4 As String
    Dim VatAmt4 As String
    Dim VatOnAmt12 As String
    Dim VatAmt12 As String
    ''' <summary>
    ''' Declared Private explicitly, which gives it the same access as the Dim fields above; the
    ''' OleDbDataAdapter is Nothing until created, and its Fill adds rows to whatever DataTable it
    ''' is given.
    ''' </summary>
    Private reportdaStudent As OleDbDataAdapter

End Class
