Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DataSetReports"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DataSetReports
    Inherits Global.System.Data.DataSet
    
    Private tableQryUrineMaster As QryUrineMasterDataTable
    
    Private tableQryStoolMaster As QryStoolMasterDataTable
    
    Private tableQrySplReport As QrySplReportDataTable
    
    Private tableQrySeminalFluid As QrySeminalFluidDataTable
    
    Private tableQryPAP As QryPAPDataTable
    
    Private tableQryInvestigationMaster As QryInvestigationMasterDataTable
    
    Private tableQryInvestigation As QryInvestigationDataTable
    
    Private tableQryFNAC As QryFNACDataTable
    
    Private tableQryDrug As QryDrugDataTable
    
    Private tableQryCompany As QryCompanyDataTable
    
    Private tableQryCBC As QryCBCDataTable
    
    Private tableQryBodyFluid As QryBodyFluidDataTable
    
    Private tableQry24Hrs As Qry24HrsDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("QryUrineMaster")) Is Nothing) Then
                MyBase.Tables.Add(New QryUrineMasterDataTable(ds.Tables("QryUrineMaster")))
            End If
            If (Not (ds.Tables("QryStoolMaster")) Is Nothing) Then
                MyBase.Tables.Add(New QryStoolMasterDataTable(ds.Tables("QryStoolMaster")))
            End If
            If (Not (ds.Tables("QrySplReport")) Is Nothing) Then
                MyBase.Tables.Add(New QrySplReportDataTable(ds.Tables("QrySplReport")))
            End If
            If (Not (ds.Tables("QrySeminalFluid")) Is Nothing) Then
                MyBase.Tables.Add(New QrySeminalFluidDataTable(ds.Tables("QrySeminalFluid")))
            End If
            If (Not (ds.Tables("QryPAP")) Is Nothing) Then
                MyBase.Tables.Add(New QryPAPDataTable(ds.Tables("QryPAP")))
            End If
            If (Not (ds.Tables("QryInvestigationMaster")) Is Nothing) Then
                MyBase.Tables.Add(New QryInvestigationMasterDataTable(ds.Tables("QryInvestigationMaster")))
            End If
            If (Not (ds.Tables("QryInvestigation")) Is Nothing) Then
                MyBase.Tables.Add(New QryInvestigationDataTable(ds.Tables("QryInvestigation")))
            End If
            If (Not (ds.Tables("QryFNAC")) Is Nothing) Then
                MyBase.Tables.Add(New QryFNACDataTable(ds.Tables("QryFNAC")))
            End If
            If (Not (ds.Tables("QryDrug")) Is Nothing) Then
                MyBase.Tables.Add(New QryDrugDataTable(ds.Tables("QryDrug")))
            End If
            If (Not (ds.Tables("QryCompany")) Is Nothing) Then
                MyBase.Tables.Add(New QryCompanyDataTable(ds.Tables("QryCompany")))
            End If
            If (Not (ds.Tables("QryCBC")) Is Nothing) Then
                MyBase.Tables.Add(New QryCBCDataTable(ds.Tables("QryCBC")))
            End If
            If (Not (ds.Tables("QryBodyFluid")) Is Nothing) Then
                MyBase.Tables.Add(New QryBodyFluidDataTable(ds.Tables("QryBodyFluid")))
            End If
            If (Not (ds.Tables("Qry24Hrs")) Is Nothing) Then
                MyBase.Tables.Add(New Qry24HrsDataTable(ds.Tables("Qry24Hrs")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property QryUrineMaster() As QryUrineMasterDataTable
        Get
            Return Me.tableQryUrineMaster
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property QryStoolMaster() As QryStoolMasterDataTable
        Get
            Return Me.tableQryStoolMaster
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property QrySplReport() As QrySplReportDataTable
        Get
            Return Me.tableQrySplReport
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property QrySeminalFluid() As QrySeminalFluidDataTable
        Get
            Return Me.tableQrySeminalFluid
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property QryPAP() As QryPAPDataTable
        Get
            Return Me.tableQryPAP
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property QryInvestigationMaster() As QryInvestigationMasterDataTable
        Get
            Return Me.tableQryInvestigationMaster
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property QryInvestigation() As QryInvestigationDataTable
        Get
            Return Me.tableQryInvestigation
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property QryFNAC() As QryFNACDataTable
        Get
            Return Me.tableQryFNAC
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property QryDrug() As QryDrugDataTable
        Get
            Return Me.tableQryDrug
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property QryCompany() As QryCompanyDataTable
        Get
            Return Me.tableQryCompany
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property QryCBC() As QryCBCDataTable
        Get
            Return Me.tableQryCBC
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property QryBodyFluid() As QryBodyFluidDataTable
        Get
            Return Me.tableQryBodyFluid
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Qry24Hrs() As Qry24HrsDataTable
        Get
            Return Me.tableQry24Hrs
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DataSetReports = CType(MyBase.Clone,DataSetReports)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("QryUrineMaster")) Is Nothing) Then
                MyBase.Tables.Add(New QryUrineMasterDataTable(ds.Tables("QryUrineMaster")))
            End If
            If (Not (ds.Tables("QryStoolMaster")) Is Nothing) Then
                MyBase.Tables.Add(New QryStoolMasterDataTable(ds.Tables("QryStoolMaster")))
            End If
            If (Not (ds.Tables("QrySplReport")) Is Nothing) Then
                MyBase.Tables.Add(New QrySplReportDataTable(ds.Tables("QrySplReport")))
            End If
            If (Not (ds.Tables("QrySeminalFluid")) Is Nothing) Then
                MyBase.Tables.Add(New QrySeminalFluidDataTable(ds.Tables("QrySeminalFluid")))
            End If
            If (Not (ds.Tables("QryPAP")) Is Nothing) Then
                MyBase.Tables.Add(New QryPAPDataTable(ds.Tables("QryPAP")))
            End If
            If (Not (ds.Tables("QryInvestigationMaster")) Is Nothing) Then
                MyBase.Tables.Add(New QryInvestigationMasterDataTable(ds.Tables("QryInvestigationMaster")))
            End If
            If (Not (ds.Tables("QryInvestigation")) Is Nothing) Then
                MyBase.Tables.Add(New QryInvestigationDataTable(ds.Tables("QryInvestigation")))
            End If
            If (Not (ds.Tables("QryFNAC")) Is Nothing) Then
                MyBase.Tables.Add(New QryFNACDataTable(ds.Tables("QryFNAC")))
            End If
            If (Not (ds.Tables("QryDrug")) Is Nothing) Then
                MyBase.Tables.Add(New QryDrugDataTable(ds.Tables("QryDrug")))
            End If
            If (Not (ds.Tables("QryCompany")) Is Nothing) Then
                MyBase.Tables.Add(New QryCompanyDataTable(ds.Tables("QryCompany")))
            End If
            If (Not (ds.Tables("QryCBC")) Is Nothing) Then
                MyBase.Tables.Add(New QryCBCDataTable(ds.Tables("QryCBC")))
            End If
            If (Not (ds.Tables("QryBodyFluid")) Is Nothing) Then
                MyBase.Tables.Add(New QryBodyFluidDataTable(ds.Tables("QryBodyFluid")))
            End If
            If (Not (ds.Tables("Qry24Hrs")) Is Nothing) Then
                MyBase.Tables.Add(New Qry24HrsDataTable(ds.Tables("Qry24Hrs")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableQryUrineMaster = CType(MyBase.Tables("QryUrineMaster"),QryUrineMasterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQryUrineMaster) Is Nothing) Then
                Me.tableQryUrineMaster.InitVars
            End If
        End If
        Me.tableQryStoolMaster = CType(MyBase.Tables("QryStoolMaster"),QryStoolMasterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQryStoolMaster) Is Nothing) Then
                Me.tableQryStoolMaster.InitVars
            End If
        End If
        Me.tableQrySplReport = CType(MyBase.Tables("QrySplReport"),QrySplReportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQrySplReport) Is Nothing) Then
                Me.tableQrySplReport.InitVars
            End If
        End If
        Me.tableQrySeminalFluid = CType(MyBase.Tables("QrySeminalFluid"),QrySeminalFluidDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQrySeminalFluid) Is Nothing) Then
                Me.tableQrySeminalFluid.InitVars
            End If
        End If
        Me.tableQryPAP = CType(MyBase.Tables("QryPAP"),QryPAPDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQryPAP) Is Nothing) Then
                Me.tableQryPAP.InitVars
            End If
        End If
        Me.tableQryInvestigationMaster = CType(MyBase.Tables("QryInvestigationMaster"),QryInvestigationMasterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQryInvestigationMaster) Is Nothing) Then
                Me.tableQryInvestigationMaster.InitVars
            End If
        End If
        Me.tableQryInvestigation = CType(MyBase.Tables("QryInvestigation"),QryInvestigationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQryInvestigation) Is Nothing) Then
                Me.tableQryInvestigation.InitVars
            End If
        End If
        Me.tableQryFNAC = CType(MyBase.Tables("QryFNAC"),QryFNACDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQryFNAC) Is Nothing) Then
                Me.tableQryFNAC.InitVars
            End If
        End If
        Me.tableQryDrug = CType(MyBase.Tables("QryDrug"),QryDrugDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQryDrug) Is Nothing) Then
                Me.tableQryDrug.InitVars
            End If
        End If
        Me.tableQryCompany = CType(MyBase.Tables("QryCompany"),QryCompanyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQryCompany) Is Nothing) Then
                Me.tableQryCompany.InitVars
            End If
        End If
        Me.tableQryCBC = CType(MyBase.Tables("QryCBC"),QryCBCDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQryCBC) Is Nothing) Then
                Me.tableQryCBC.InitVars
            End If
        End If
        Me.tableQryBodyFluid = CType(MyBase.Tables("QryBodyFluid"),QryBodyFluidDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQryBodyFluid) Is Nothing) Then
                Me.tableQryBodyFluid.InitVars
            End If
        End If
        Me.tableQry24Hrs = CType(MyBase.Tables("Qry24Hrs"),Qry24HrsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQry24Hrs) Is Nothing) Then
                Me.tableQry24Hrs.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DataSetReports"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DataSetReports.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableQryUrineMaster = New QryUrineMasterDataTable()
        MyBase.Tables.Add(Me.tableQryUrineMaster)
        Me.tableQryStoolMaster = New QryStoolMasterDataTable()
        MyBase.Tables.Add(Me.tableQryStoolMaster)
        Me.tableQrySplReport = New QrySplReportDataTable()
        MyBase.Tables.Add(Me.tableQrySplReport)
        Me.tableQrySeminalFluid = New QrySeminalFluidDataTable()
        MyBase.Tables.Add(Me.tableQrySeminalFluid)
        Me.tableQryPAP = New QryPAPDataTable()
        MyBase.Tables.Add(Me.tableQryPAP)
        Me.tableQryInvestigationMaster = New QryInvestigationMasterDataTable()
        MyBase.Tables.Add(Me.tableQryInvestigationMaster)
        Me.tableQryInvestigation = New QryInvestigationDataTable()
        MyBase.Tables.Add(Me.tableQryInvestigation)
        Me.tableQryFNAC = New QryFNACDataTable()
        MyBase.Tables.Add(Me.tableQryFNAC)
        Me.tableQryDrug = New QryDrugDataTable()
        MyBase.Tables.Add(Me.tableQryDrug)
        Me.tableQryCompany = New QryCompanyDataTable()
        MyBase.Tables.Add(Me.tableQryCompany)
        Me.tableQryCBC = New QryCBCDataTable()
        MyBase.Tables.Add(Me.tableQryCBC)
        Me.tableQryBodyFluid = New QryBodyFluidDataTable()
        MyBase.Tables.Add(Me.tableQryBodyFluid)
        Me.tableQry24Hrs = New Qry24HrsDataTable()
        MyBase.Tables.Add(Me.tableQry24Hrs)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeQryUrineMaster() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeQryStoolMaster() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeQrySplReport() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeQrySeminalFluid() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeQryPAP() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeQryInvestigationMaster() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeQryInvestigation() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeQryFNAC() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeQryDrug() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeQryCompany() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeQryCBC() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeQryBodyFluid() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeQry24Hrs() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As DataSetReports = New DataSetReports()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    Public Delegate Sub QryUrineMasterRowChangeEventHandler(ByVal sender As Object, ByVal e As QryUrineMasterRowChangeEvent)
    
    Public Delegate Sub QryStoolMasterRowChangeEventHandler(ByVal sender As Object, ByVal e As QryStoolMasterRowChangeEvent)
    
    Public Delegate Sub QrySplReportRowChangeEventHandler(ByVal sender As Object, ByVal e As QrySplReportRowChangeEvent)
    
    Public Delegate Sub QrySeminalFluidRowChangeEventHandler(ByVal sender As Object, ByVal e As QrySeminalFluidRowChangeEvent)
    
    Public Delegate Sub QryPAPRowChangeEventHandler(ByVal sender As Object, ByVal e As QryPAPRowChangeEvent)
    
    Public Delegate Sub QryInvestigationMasterRowChangeEventHandler(ByVal sender As Object, ByVal e As QryInvestigationMasterRowChangeEvent)
    
    Public Delegate Sub QryInvestigationRowChangeEventHandler(ByVal sender As Object, ByVal e As QryInvestigationRowChangeEvent)
    
    Public Delegate Sub QryFNACRowChangeEventHandler(ByVal sender As Object, ByVal e As QryFNACRowChangeEvent)
    
    Public Delegate Sub QryDrugRowChangeEventHandler(ByVal sender As Object, ByVal e As QryDrugRowChangeEvent)
    
    Public Delegate Sub QryCompanyRowChangeEventHandler(ByVal sender As Object, ByVal e As QryCompanyRowChangeEvent)
    
    Public Delegate Sub QryCBCRowChangeEventHandler(ByVal sender As Object, ByVal e As QryCBCRowChangeEvent)
    
    Public Delegate Sub QryBodyFluidRowChangeEventHandler(ByVal sender As Object, ByVal e As QryBodyFluidRowChangeEvent)
    
    Public Delegate Sub Qry24HrsRowChangeEventHandler(ByVal sender As Object, ByVal e As Qry24HrsRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class QryUrineMasterDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnFirmId As Global.System.Data.DataColumn
        
        Private columnid As Global.System.Data.DataColumn
        
        Private columnInvNo As Global.System.Data.DataColumn
        
        Private columnDated As Global.System.Data.DataColumn
        
        Private columnPatient As Global.System.Data.DataColumn
        
        Private columnResult As Global.System.Data.DataColumn
        
        Private columnQuantity As Global.System.Data.DataColumn
        
        Private columnColour As Global.System.Data.DataColumn
        
        Private columnConsistency As Global.System.Data.DataColumn
        
        Private columnSpGravity As Global.System.Data.DataColumn
        
        Private columnSadiments As Global.System.Data.DataColumn
        
        Private columnReaction As Global.System.Data.DataColumn
        
        Private columnSugar As Global.System.Data.DataColumn
        
        Private columnAlbumen As Global.System.Data.DataColumn
        
        Private columnPhosphates As Global.System.Data.DataColumn
        
        Private columnAcetoneBodies As Global.System.Data.DataColumn
        
        Private columnBileSalt As Global.System.Data.DataColumn
        
        Private columnBilePigment As Global.System.Data.DataColumn
        
        Private columnUrobilinogen As Global.System.Data.DataColumn
        
        Private columnMicroscopicExam As Global.System.Data.DataColumn
        
        Private columnErythocytes As Global.System.Data.DataColumn
        
        Private columnPusCells As Global.System.Data.DataColumn
        
        Private columnEpithCells As Global.System.Data.DataColumn
        
        Private columnCellular As Global.System.Data.DataColumn
        
        Private columnGranular As Global.System.Data.DataColumn
        
        Private columnHyaline As Global.System.Data.DataColumn
        
        Private columnOthers As Global.System.Data.DataColumn
        
        Private columnCrystals As Global.System.Data.DataColumn
        
        Private columnRemarks1 As Global.System.Data.DataColumn
        
        Private columnHCG As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "QryUrineMaster"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FirmIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirmId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InvNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDated
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PatientColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPatient
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ResultColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResult
            End Get
        End Property
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public Event QryUrineMasterRowChanging As QryUrineMasterRowChangeEventHandler
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public Event QryUrineMasterRowChanged As QryUrineMasterRowChangeEventHandler
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public Event QryUrineMasterRowDeleting As QryUrineMasterRowChangeEventHandler
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public Event QryUrineMasterRowDeleted As QryUrineMasterRowChangeEventHandler
        
    End Class
    
End Class
