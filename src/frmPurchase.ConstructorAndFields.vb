Imports CrystalDecisions.CrystalReports.Engine
Partial Public Class frmPurchase
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    'Required by the Windows Form Designer

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            ' components stays Nothing when no container-owned components were added, so the check
            ' avoids a null reference.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base form must release its own resources on every call, including when disposing is
        ' False.
        MyBase.Dispose(disposing)
    End Sub

#End Region

    Private flagDate As Boolean = False
    Private flagSave As Boolean = False
    Private flagSaveBatch As Boolean = False
    Private flagSubmit As Boolean = False
    Private flagVaccantInvNo As Boolean = False
    Private FlagAutoBatch As Boolean = False
    Private flagGridClick As Boolean = False
    Private flagDelete As Boolean = False
    Private nonNumberEntered As Boolean = False
    Private FlagcomboAccount As Boolean = False
    Private FlagcomboProduct As Boolean = False
    ''' <summary>
    ''' Starts empty rather than Nothing, so String members can be called before any query is
    ''' assigned.
    ''' </summary>
    Private strQuerySales As String = ""
    Private strQuerySales1 As String = ""

End Class
