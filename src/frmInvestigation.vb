' Declares the state and the controls of a Windows Forms window as a partial class deriving from
' Form. Most working values, such as numbers, names, counts and ranges, are held in String fields.
' They sit beside an Integer counter, two DataTable fields, an OleDbCommand and an
' OleDbDataAdapter for OLE DB access. Controls are Friend WithEvents fields, so methods of this
' class can bind to their events with a Handles clause, and the binding follows the field when it
' is given a new instance. Namespaces for OLE DB, printing, interop and the Crystal Reports engine
' are imported so their types can be named without qualification.
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices
Imports CrystalDecisions
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.CrystalReports.Engine
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmInvestigation
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' A plain Dim in a class body makes a Private field; this Integer starts at 0, while the
    ''' String fields below start as Nothing until assigned.
    ''' </summary>
    Dim rowcounter As Integer
    ''' <summary>
    ''' One As clause covers both names, so mytable and mytable2 are each a DataTable; both are
    ''' Nothing until an instance is created or loaded.
    ''' </summary>
    Dim mytable, mytable2 As DataTable
    ''' <summary>
    ''' These are fields rather than locals, so a value left by one method is still there for the
    ''' next method until it is overwritten.
    ''' </summary>
    Dim var As String
    Dim var2 As String
    ''' <summary>
    ''' Held as String, so comparisons are textual ("10" sorts before "9"), and any increment needs
    ''' a numeric conversion first.
    ''' </summary>
    Dim LastInvNo As String
    ''' <summary>
    ''' With two String operands, + concatenates: "1" + "1" gives "11", not 2. Convert these counts
    ''' before doing arithmetic.
    ''' </summary>
    Dim NoOfInv As String
    Dim TransferNoOfInv As String
    ''' <summary>
    ''' A single shared command object; when it is reused, its CommandText, Connection and
    ''' Parameters carry over from the last use unless they are reset.
    ''' </summary>
    Dim dbSqlCommand As OleDbCommand
    ''' <summary>
    ''' Dr and Doctor are independent fields; assigning one leaves the other unchanged.
    ''' </summary>
    Dim Dr As String
    Dim Doctor As String
    Dim Remarks As String
    Dim AccountNo As String
    Dim AccountName As String
    Dim InvNo As String
    Dim Dated As String
    ''' <summary>
    ''' Sl and TransferSl are separate Strings; a value copied from one to the other is not kept in
    ''' step afterward.
    ''' </summary>
    Dim Sl As String
    Dim TransferSl As String
    Dim Days As String
    Dim SlDrug As String
    Dim TestId As String
    Dim InWords As String
    ''' <summary>
    ''' Five separate String slots rather than an array, so code must name each one and cannot loop
    ''' over an index.
    ''' </summary>
    Dim One As String
    Dim Two As String
    Dim Three As String
    Dim Four As String
    Dim Five As String
    ''' <summary>
    ''' Stored as text; a blank value gives 0 through Val but raises InvalidCastException through
    ''' CDbl.
    ''' </summary>
    Dim ProfitAmount As String
    Dim GroupId As String
    ''' <summary>
    ''' The four bounds are Strings, so comparing them directly is lexical ("9" &gt; "10" is True);
    ''' a range check must convert both the value and the bound to numbers.
    ''' </summary>
    Dim MMin As String
    Dim MMax As String
    Dim FMin As String
    Dim FMax As String
    Dim Extention As String
    ''' <summary>
    ''' Kept as a field so the adapter and its select command outlive the method that set them; Fill
    ''' adds rows to an existing DataTable, so clear the table first for a fresh load.
    ''' </summary>
    Dim reportdaStudent As OleDbDataAdapter

    ''' <summary>
    ''' Private, unlike the Friend controls below, so other classes in the assembly cannot reach
    ''' this container.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend makes each control reachable from anywhere in the assembly. WithEvents means that
    ''' assigning a new instance detaches Handles-bound handlers from the old control and attaches
    ''' them to the new one.
    ''' </summary>
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents cmdModify As System.Windows.Forms.Button
    Friend WithEvents cmdAdd As System.Windows.Forms.Button
    Friend WithEvents cmdExit As System.Windows.Forms.Button
    Friend WithEvents cmdDelete As System.Windows.Forms.Button
    Friend WithEvents cmdUpdate As System.Windows.Forms.Button
    Friend WithEvents cmdNew As System.Windows.Forms.Button
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    ''' <summary>
    ''' A TextBox's Text is always a String, so numeric entries here need conversion before
    ''' arithmetic.
    ''' </summary>
    Friend WithEvents txtInvestigation As System.Windows.Forms.TextBox
    Friend WithEvents txtRange As System.Windows.Forms.TextBox
    Friend WithEvents txtCharge As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    ''' <summary>
    ''' DtpDate is a DateTimePicker; the similarly named dtpDated below is a different control with
    ''' a different type.
    ''' </summary>
    Friend WithEvents DtpDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtPatient As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    ''' <summary>
    ''' Declared as a Panel, not a DateTimePicker, despite the name; it has no Value property
    ''' holding a date.
    ''' </summary>
    Friend WithEvents dtpDated As System.Windows.Forms.Panel
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents txtInvNo As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' A DataGrid, not a DataGridView, so its binding and styling use the DataGrid API (for example
    ''' SetDataBinding and TableStyles).
    ''' </summary>
    Friend WithEvents gridDetails As System.Windows.Forms.DataGrid
    Friend WithEvents cboTest As System.Windows.Forms.ComboBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtRemarks As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents txtPaybleAmount As System.Windows.Forms.TextBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents CmdPrint As System.Windows.Forms.Button
    Friend WithEvents cmdTransfer As System.Windows.Forms.Button
    Friend WithEvents cmdSearch As System.Windows.Forms.Button
    Friend WithEvents cmdLast As System.Windows.Forms.Button
    Friend WithEvents cmdNext As System.Windows.Forms.Button
    Friend WithEvents cmdPrev As System.Windows.Forms.Button
    Friend WithEvents cmdFirst As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents txtSearch As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdRegister As System.Windows.Forms.Button
    Friend WithEvents cboUpdate As System.Windows.Forms.ComboBox
    Friend WithEvents lblMsg As System.Windows.Forms.Label
    Friend WithEvents cboDoctor As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtAddress As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtItems As System.Windows.Forms.TextBox
    Friend WithEvents cmdOk As System.Windows.Forms.Button
    Friend WithEvents cmdEdit As System.Windows.Forms.Button
    ''' <summary>
    ''' Also a DataGrid, kept separately from gridDetails, so each grid has its own data source.
    ''' </summary>
    Friend WithEvents gridRegister As System.Windows.Forms.DataGrid
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents cmdTodayRegister As System.Windows.Forms.Button
    Friend WithEvents cmdPrint2 As System.Windows.Forms.Button
    Friend WithEvents txtAdvance As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtTotal As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmdFullPaid As System.Windows.Forms.Button
    ''' <summary>
    ''' A third DateTimePicker, independent of DtpDate and dtpToday; its Value does not follow
    ''' theirs.
    ''' </summary>
    Friend WithEvents dtpSearchDate As System.Windows.Forms.DateTimePicker
    ''' <summary>
    ''' Setting Visible on a Panel such as this one, PanelUrine or PanelBodyFluid shows or hides
    ''' every child control on it together.
    ''' </summary>
    Friend WithEvents PanelSeminalFluid As System.Windows.Forms.Panel
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents txtDead As System.Windows.Forms.TextBox
    Friend WithEvents txtWbc As System.Windows.Forms.TextBox
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents txtMotility As System.Windows.Forms.TextBox
    Friend WithEvents txtAetive As System.Windows.Forms.TextBox
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents txtSluggish As System.Windows.Forms.TextBox
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents txtOdour As System.Windows.Forms.TextBox
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents txtTotalCount As System.Windows.Forms.TextBox
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents txtQuantity As System.Windows.Forms.TextBox
    Friend WithEvents txtColour As System.Windows.Forms.TextBox
    Friend WithEvents Label90 As System.Windows.Forms.Label
    ''' <summary>
    ''' The "2" suffix keeps this TextBox distinct from any other consistency control, such as
    ''' cboConsistencyBF below, which is a ComboBox.
    ''' </summary>
    Friend WithEvents txtConsistency2 As System.Windows.Forms.TextBox
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents txtExamAfter As System.Windows.Forms.TextBox
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents PanelUrine As System.Windows.Forms.Panel
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents txtOthers4 As System.Windows.Forms.TextBox
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents txtEpith As System.Windows.Forms.TextBox
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    ''' <summary>
    ''' txtErythocytes and txtErythorcytes further down differ by one letter but are two separate
    ''' TextBox controls.
    ''' </summary>
    Friend WithEvents txtErythocytes As System.Windows.Forms.TextBox
    Friend WithEvents txtPusCells As System.Windows.Forms.TextBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents txtMicroscopicExam As System.Windows.Forms.TextBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents txtSpGravity As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents txtRDWSD As System.Windows.Forms.TextBox
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents txtMCV As System.Windows.Forms.TextBox
    Friend WithEvents txtMCH As System.Windows.Forms.TextBox
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents txtHaemoglobin As System.Windows.Forms.TextBox
    Friend WithEvents txtHCT As System.Windows.Forms.TextBox
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents txtMonocytes As System.Windows.Forms.TextBox
    Friend WithEvents txtBasophils As System.Windows.Forms.TextBox
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents txtAbnormalCells As System.Windows.Forms.TextBox
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents txtLymphocytes As System.Windows.Forms.TextBox
    Friend WithEvents txtEosinophils As System.Windows.Forms.TextBox
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents txtLeucocytes As System.Windows.Forms.TextBox
    Friend WithEvents txtPlatelets As System.Windows.Forms.TextBox
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents txtPolymorphs As System.Windows.Forms.TextBox
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents Label131 As System.Windows.Forms.Label
    ''' <summary>
    ''' Not the same control as txtErythocytes declared above; reading one does not give the other's
    ''' text.
    ''' </summary>
    Friend WithEvents txtErythorcytes As System.Windows.Forms.TextBox
    Friend WithEvents Label132 As System.Windows.Forms.Label
    ''' <summary>
    ''' As a ComboBox, its Text can hold typed input that is not in Items unless DropDownStyle is
    ''' set to DropDownList.
    ''' </summary>
    Friend WithEvents cboSampleType As System.Windows.Forms.ComboBox
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents txtTestName As System.Windows.Forms.TextBox
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents txtAgeSex As System.Windows.Forms.TextBox
    Friend WithEvents cboSex As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Another DateTimePicker, separate from DtpDate and dtpSearchDate.
    ''' </summary>
    Friend WithEvents dtpToday As System.Windows.Forms.DateTimePicker
    ''' <summary>
    ''' Checked is a Boolean; reading it needs no conversion, unlike the String fields above.
    ''' </summary>
    Friend WithEvents chkDr As System.Windows.Forms.CheckBox
    Friend WithEvents txtImmatureCells As System.Windows.Forms.TextBox
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents PanelBodyFluid As System.Windows.Forms.Panel
    ''' <summary>
    ''' The three ComboBoxes named with a BF suffix are separate from the seminal fluid and urine
    ''' TextBoxes, so values entered here are not shared with them.
    ''' </summary>
    Friend WithEvents cboSedimentBF As System.Windows.Forms.ComboBox
    Friend WithEvents cboConsistencyBF As System.Windows.Forms.ComboBox
    Friend WithEvents cboColorBF As System.Windows.Forms.ComboBox
    Friend WithEvents Label137 As System.Windows.Forms.Label
    ''' <summary>
    ''' Uses the default designer name, so nothing in the name ties it to any one panel or test.
    ''' </summary>
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents txtCellCountBF As System.Windows.Forms.TextBox
    Friend WithEvents txtCellTypeBF As System.Windows.Forms.TextBox
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents Label152 As System.Windows.Forms.Label
    Friend WithEvents Label153 As System.Windows.Forms.Label
End Class
