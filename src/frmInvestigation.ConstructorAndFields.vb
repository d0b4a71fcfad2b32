' Constructs the form by running the base Form constructor and then the designer setup, releases
' its components on dispose, and declares the form-level flags and query strings.
Option Strict Off
Option Explicit On

Imports System.Data.SqlClient

Partial Public Class frmInvestigation
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "
    Public Sub New()

        MyBase.New()
        InitializeComponent()
    End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> _
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			' components can be Nothing, so it is checked before Dispose is called.
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		' The base Dispose runs whether or not Disposing is True.
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	
	Dim flagSave As Boolean = False
	Dim flagSubmit As Boolean = False
	Dim flagSaveDrug As Boolean = False
	Dim flagGridClick As Boolean = False
	Dim flagDelete As Boolean = False
    Dim nonNumberEntered As Boolean = False
    Dim FlagcomboAccount As Boolean = False, FlagcomboProduct As Boolean = False
	
	''' <summary>
	''' FlagFill starts True, unlike the other flags, which start False.
	''' </summary>
	Dim FlagFill As Boolean = True
	
	Dim SplReport As String = ""
	Dim Highlight As String = "N"
    '----------------
    Dim strQuerySales As String = ""
    Dim strQuerySales1 As String = ""
#End Region
End Class
