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
 Global.System.Xml.Serialization.XmlRootAttribute("DataSet5"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DataSet5
    Inherits Global.System.Data.DataSet
    
    Private tableQruDrugMaster As QruDrugMasterDataTable
    
    Private tableQryCBC As QryCBCDataTable
    
    Private tableQryCompany As QryCompanyDataTable
    
    Private tableQryDtTime As QryDtTimeDataTable
    
    Private tableQryInvestigation As QryInvestigationDataTable
    
    Private tableQryInvestigationMaster As QryInvestigationMasterDataTable
    
    Private tableQryLetter As QryLetterDataTable
    
    Private tableQrySeminalFluid As QrySeminalFluidDataTable
    
    Private tableQrySplReport As QrySplReportDataTable
    
    Private tableQryStoolMaster As QryStoolMasterDataTable
    
    Private tableQryUrineMaster As QryUrineMasterDataTable
    
    Private tableQryBooking As QryBookingDataTable
    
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("QruDrugMaster")) Is Nothing) Then
                MyBase.Tables.Add(New QruDrugMasterDataTable(ds.Tables("QruDrugMaster")))
            End If
            If (Not (ds.Tables("QryCBC")) Is Nothing) Then
                MyBase.Tables.Add(New QryCBCDataTable(ds.Tables("QryCBC")))
            End If
            If (Not (ds.Tables("QryCompany")) Is Nothing) Then
                MyBase.Tables.Add(New QryCompanyDataTable(ds.Tables("QryCompany")))
            End If
            If (Not (ds.Tables("QryDtTime")) Is Nothing) Then
                MyBase.Tables.Add(New QryDtTimeDataTable(ds.Tables("QryDtTime")))
            End If
            If (Not (ds.Tables("QryInvestigation")) Is Nothing) Then
                MyBase.Tables.Add(New QryInvestigationDataTable(ds.Tables("QryInvestigation")))
            End If
            If (Not (ds.Tables("QryInvestigationMaster")) Is Nothing) Then
                MyBase.Tables.Add(New QryInvestigationMasterDataTable(ds.Tables("QryInvestigationMaster")))
            End If
            If (Not (ds.Tables("QryLetter")) Is Nothing) Then
                MyBase.Tables.Add(New QryLetterDataTable(ds.Tables("QryLetter")))
            End If
            If (Not (ds.Tables("QrySeminalFluid")) Is Nothing) Then
                MyBase.Tables.Add(New QrySeminalFluidDataTable(ds.Tables("QrySeminalFluid")))
            End If
            If (Not (ds.Tables("QrySplReport")) Is Nothing) Then
                MyBase.Tables.Add(New QrySplReportDataTable(ds.Tables("QrySplReport")))
            End If
            If (Not (ds.Tables("QryStoolMaster")) Is Nothing) Then
                MyBase.Tables.Add(New QryStoolMasterDataTable(ds.Tables("QryStoolMaster")))
            End If
            If (Not (ds.Tables("QryUrineMaster")) Is Nothing) Then
                MyBase.Tables.Add(New QryUrineMasterDataTable(ds.Tables("QryUrineMaster")))
            End If
            If (Not (ds.Tables("QryBooking")) Is Nothing) Then
                MyBase.Tables.Add(New QryBookingDataTable(ds.Tables("QryBooking")))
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
    Public ReadOnly Property QruDrugMaster() As QruDrugMasterDataTable
        Get
            Return Me.tableQruDrugMaster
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
    Public ReadOnly Property QryCompany() As QryCompanyDataTable
        Get
            Return Me.tableQryCompany
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property QryDtTime() As QryDtTimeDataTable
        Get
            Return Me.tableQryDtTime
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
    Public ReadOnly Property QryInvestigationMaster() As QryInvestigationMasterDataTable
        Get
            Return Me.tableQryInvestigationMaster
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property QryLetter() As QryLetterDataTable
        Get
            Return Me.tableQryLetter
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
    Public ReadOnly Property QrySplReport() As QrySplReportDataTable
        Get
            Return Me.tableQrySplReport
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
    Public ReadOnly Property QryUrineMaster() As QryUrineMasterDataTable
        Get
            Return Me.tableQryUrineMaster
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property QryBooking() As QryBookingDataTable
        Get
            Return Me.tableQryBooking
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
        Dim cln As DataSet5 = CType(MyBase.Clone,DataSet5)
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("QruDrugMaster")) Is Nothing) Then
                MyBase.Tables.Add(New QruDrugMasterDataTable(ds.Tables("QruDrugMaster")))
            End If
            If (Not (ds.Tables("QryCBC")) Is Nothing) Then
                MyBase.Tables.Add(New QryCBCDataTable(ds.Tables("QryCBC")))
            End If
            If (Not (ds.Tables("QryCompany")) Is Nothing) Then
                MyBase.Tables.Add(New QryCompanyDataTable(ds.Tables("QryCompany")))
            End If
            If (Not (ds.Tables("QryDtTime")) Is Nothing) Then
                MyBase.Tables.Add(New QryDtTimeDataTable(ds.Tables("QryDtTime")))
            End If
            If (Not (ds.Tables("QryInvestigation")) Is Nothing) Then
                MyBase.Tables.Add(New QryInvestigationDataTable(ds.Tables("QryInvestigation")))
            End If
            If (Not (ds.Tables("QryInvestigationMaster")) Is Nothing) Then
                MyBase.Tables.Add(New QryInvestigationMasterDataTable(ds.Tables("QryInvestigationMaster")))
            End If
            If (Not (ds.Tables("QryLetter")) Is Nothing) Then
                MyBase.Tables.Add(New QryLetterDataTable(ds.Tables("QryLetter")))
            End If
            If (Not (ds.Tables("QrySeminalFluid")) Is Nothing) Then
                MyBase.Tables.Add(New QrySeminalFluidDataTable(ds.Tables("QrySeminalFluid")))
            End If
            If (Not (ds.Tables("QrySplReport")) Is Nothing) Then
                MyBase.Tables.Add(New QrySplReportDataTable(ds.Tables("QrySplReport")))
            End If
            If (Not (ds.Tables("QryStoolMaster")) Is Nothing) Then
                MyBase.Tables.Add(New QryStoolMasterDataTable(ds.Tables("QryStoolMaster")))
            End If
            If (Not (ds.Tables("QryUrineMaster")) Is Nothing) Then
                MyBase.Tables.Add(New QryUrineMasterDataTable(ds.Tables("QryUrineMaster")))
            End If
            If (Not (ds.Tables("QryBooking")) Is Nothing) Then
                MyBase.Tables.Add(New QryBookingDataTable(ds.Tables("QryBooking")))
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
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
        Me.tableQruDrugMaster = CType(MyBase.Tables("QruDrugMaster"),QruDrugMasterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQruDrugMaster) Is Nothing) Then
                Me.tableQruDrugMaster.InitVars
            End If
        End If
        Me.tableQryCBC = CType(MyBase.Tables("QryCBC"),QryCBCDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQryCBC) Is Nothing) Then
                Me.tableQryCBC.InitVars
            End If
        End If
        Me.tableQryCompany = CType(MyBase.Tables("QryCompany"),QryCompanyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQryCompany) Is Nothing) Then
                Me.tableQryCompany.InitVars
            End If
        End If
        Me.tableQryDtTime = CType(MyBase.Tables("QryDtTime"),QryDtTimeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQryDtTime) Is Nothing) Then
                Me.tableQryDtTime.InitVars
            End If
        End If
        Me.tableQryInvestigation = CType(MyBase.Tables("QryInvestigation"),QryInvestigationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQryInvestigation) Is Nothing) Then
                Me.tableQryInvestigation.InitVars
            End If
        End If
        Me.tableQryInvestigationMaster = CType(MyBase.Tables("QryInvestigationMaster"),QryInvestigationMasterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQryInvestigationMaster) Is Nothing) Then
                Me.tableQryInvestigationMaster.InitVars
            End If
        End If
        Me.tableQryLetter = CType(MyBase.Tables("QryLetter"),QryLetterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQryLetter) Is Nothing) Then
                Me.tableQryLetter.InitVars
            End If
        End If
        Me.tableQrySeminalFluid = CType(MyBase.Tables("QrySeminalFluid"),QrySeminalFluidDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQrySeminalFluid) Is Nothing) Then
                Me.tableQrySeminalFluid.InitVars
            End If
        End If
        Me.tableQrySplReport = CType(MyBase.Tables("QrySplReport"),QrySplReportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQrySplReport) Is Nothing) Then
                Me.tableQrySplReport.InitVars
            End If
        End If
        Me.tableQryStoolMaster = CType(MyBase.Tables("QryStoolMaster"),QryStoolMasterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQryStoolMaster) Is Nothing) Then
                Me.tableQryStoolMaster.InitVars
            End If
        End If
        Me.tableQryUrineMaster = CType(MyBase.Tables("QryUrineMaster"),QryUrineMasterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQryUrineMaster) Is Nothing) Then
                Me.tableQryUrineMaster.InitVars
            End If
        End If
        Me.tableQryBooking = CType(MyBase.Tables("QryBooking"),QryBookingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQryBooking) Is Nothing) Then
                Me.tableQryBooking.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DataSet5"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DataSet5.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableQruDrugMaster = New QruDrugMasterDataTable
        MyBase.Tables.Add(Me.tableQruDrugMaster)
        Me.tableQryCBC = New QryCBCDataTable
        MyBase.Tables.Add(Me.tableQryCBC)
        Me.tableQryCompany = New QryCompanyDataTable
        MyBase.Tables.Add(Me.tableQryCompany)
        Me.tableQryDtTime = New QryDtTimeDataTable
        MyBase.Tables.Add(Me.tableQryDtTime)
        Me.tableQryInvestigation = New QryInvestigationDataTable
        MyBase.Tables.Add(Me.tableQryInvestigation)
        Me.tableQryInvestigationMaster = New QryInvestigationMasterDataTable
        MyBase.Tables.Add(Me.tableQryInvestigationMaster)
        Me.tableQryLetter = New QryLetterDataTable
        MyBase.Tables.Add(Me.tableQryLetter)
        Me.tableQrySeminalFluid = New QrySeminalFluidDataTable
        MyBase.Tables.Add(Me.tableQrySeminalFluid)
        Me.tableQrySplReport = New QrySplReportDataTable
        MyBase.Tables.Add(Me.tableQrySplReport)
        Me.tableQryStoolMaster = New QryStoolMasterDataTable
        MyBase.Tables.Add(Me.tableQryStoolMaster)
        Me.tableQryUrineMaster = New QryUrineMasterDataTable
        MyBase.Tables.Add(Me.tableQryUrineMaster)
        Me.tableQryBooking = New QryBookingDataTable
        MyBase.Tables.Add(Me.tableQryBooking)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeQruDrugMaster() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeQryCBC() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeQryCompany() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeQryDtTime() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeQryInvestigation() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeQryInvestigationMaster() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeQryLetter() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeQrySeminalFluid() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeQrySplReport() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeQryStoolMaster() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeQryUrineMaster() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeQryBooking() As Boolean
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
        Dim ds As DataSet5 = New DataSet5
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    
    Public Delegate Sub QruDrugMasterRowChangeEventHandler(ByVal sender As Object, ByVal e As QruDrugMasterRowChangeEvent)
    
    Public Delegate Sub QryCBCRowChangeEventHandler(ByVal sender As Object, ByVal e As QryCBCRowChangeEvent)
    
    Public Delegate Sub QryCompanyRowChangeEventHandler(ByVal sender As Object, ByVal e As QryCompanyRowChangeEvent)
    
    Public Delegate Sub QryDtTimeRowChangeEventHandler(ByVal sender As Object, ByVal e As QryDtTimeRowChangeEvent)
    
    Public Delegate Sub QryInvestigationRowChangeEventHandler(ByVal sender As Object, ByVal e As QryInvestigationRowChangeEvent)
    
    Public Delegate Sub QryInvestigationMasterRowChangeEventHandler(ByVal sender As Object, ByVal e As QryInvestigationMasterRowChangeEvent)
    
    Public Delegate Sub QryLetterRowChangeEventHandler(ByVal sender As Object, ByVal e As QryLetterRowChangeEvent)
    
    Public Delegate Sub QrySeminalFluidRowChangeEventHandler(ByVal sender As Object, ByVal e As QrySeminalFluidRowChangeEvent)
    
    Public Delegate Sub QrySplReportRowChangeEventHandler(ByVal sender As Object, ByVal e As QrySplReportRowChangeEvent)
    
    Public Delegate Sub QryStoolMasterRowChangeEventHandler(ByVal sender As Object, ByVal e As QryStoolMasterRowChangeEvent)
    
    Public Delegate Sub QryUrineMasterRowChangeEventHandler(ByVal sender As Object, ByVal e As QryUrineMasterRowChangeEvent)
    
    Public Delegate Sub QryBookingRowChangeEventHandler(ByVal sender As Object, ByVal e As QryBookingRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class QruDrugMasterDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnFirmId As Global.System.Data.DataColumn
        
        Private columnId As Global.System.Data.DataColumn
        
        Private columnInvNo As Global.System.Data.DataColumn
        
        Private columnDated As Global.System.Data.DataColumn
        
        Private columnPatient As Global.System.Data.DataColumn
        
        Private columnCulture As Global.System.Data.DataColumn
        
        Private columnSl As Global.System.Data.DataColumn
        
        Private columnOrganism As Global.System.Data.DataColumn
        
        Private column1 As Global.System.Data.DataColumn
        
        Private column1S As Global.System.Data.DataColumn
        
        Private column1R As Global.System.Data.DataColumn
        
        Private column2 As Global.System.Data.DataColumn
        
        Private column2S As Global.System.Data.DataColumn
        
        Private column2R As Global.System.Data.DataColumn
        
        Private column3 As Global.System.Data.DataColumn
        
        Private column3S As Global.System.Data.DataColumn
        
        Private column3R As Global.System.Data.DataColumn
        
        Private column4 As Global.System.Data.DataColumn
        
        Private column4S As Global.System.Data.DataColumn
        
        Private column4R As Global.System.Data.DataColumn
        
        Private column5 As Global.System.Data.DataColumn
        
        Private column5S As Global.System.Data.DataColumn
        
        Private column5R As Global.System.Data.DataColumn
        
        Private column6 As Global.System.Data.DataColumn
        
        Private column6S As Global.System.Data.DataColumn
        
        Private column6R As Global.System.Data.DataColumn
        
        Private column7 As Global.System.Data.DataColumn
        
        Private column7S As Global.System.Data.DataColumn
        
        Private column7R As Global.System.Data.DataColumn
        
        Private column8 As Global.System.Data.DataColumn
        
        Private column8S As Global.System.Data.DataColumn
        
        Private column8R As Global.System.Data.DataColumn
        
        Private column9 As Global.System.Data.DataColumn
        
        Private column9S As Global.System.Data.DataColumn
        
        Private column9R As Global.System.Data.DataColumn
        
        Private column10 As Global.System.Data.DataColumn
        
        Private column10S As Global.System.Data.DataColumn
        
        Private column10R As Global.System.Data.DataColumn
        
        Private column11 As Global.System.Data.DataColumn
        
        Private column11S As Global.System.Data.DataColumn
        
        Private column11R As Global.System.Data.DataColumn
        
        Private column12 As Global.System.Data.DataColumn
        
        Private column12S As Global.System.Data.DataColumn
        
        Private column12R As Global.System.Data.DataColumn
        
        Private column13 As Global.System.Data.DataColumn
        
        Private column13S As Global.System.Data.DataColumn
        
        Private column13R As Global.System.Data.DataColumn
        
        Private column14 As Global.System.Data.DataColumn
        
        Private column14S As Global.System.Data.DataColumn
        
        Private column14R As Global.System.Data.DataColumn
        
        Private column15 As Global.System.Data.DataColumn
        
        Private column15S As Global.System.Data.DataColumn
        
        Private column15R As Global.System.Data.DataColumn
        
        Private column16 As Global.System.Data.DataColumn
        
        Private column16S As Global.System.Data.DataColumn
        
        Private column16R As Global.System.Data.DataColumn
        
        Private column17 As Global.System.Data.DataColumn
        
        Private column17S As Global.System.Data.DataColumn
        
        Private column17R As Global.System.Data.DataColumn
        
        Private column18 As Global.System.Data.DataColumn
        
        Private column18S As Global.System.Data.DataColumn
        
        Private column18R As Global.System.Data.DataColumn
        
        Private column19 As Global.System.Data.DataColumn
        
        Private column19S As Global.System.Data.DataColumn
        
        Private column19R As Global.System.Data.DataColumn
        
        Private column20 As Global.System.Data.DataColumn
        
        Private column20S As Global.System.Data.DataColumn
        
        Private column20R As Global.System.Data.DataColumn
        
        Private column21 As Global.System.Data.DataColumn
        
        Private column21S As Global.System.Data.DataColumn
        
        Private column21R As Global.System.Data.DataColumn
        
        Private column22 As Global.System.Data.DataColumn
        
        Private column22S As Global.System.Data.DataColumn
        
        Private column22R As Global.System.Data.DataColumn
        
        Private column23 As Global.System.Data.DataColumn
        
        Private column23S As Global.System.Data.DataColumn
        
        Private column23R As Global.System.Data.DataColumn
        
        Private column24 As Global.System.Data.DataColumn
        
        Private column24S As Global.System.Data.DataColumn
        
        Private column24R As Global.System.Data.DataColumn
        
        Private column25 As Global.System.Data.DataColumn
        
        Private column25S As Global.System.Data.DataColumn
        
        Private column25R As Global.System.Data.DataColumn
        
        Private column26 As Global.System.Data.DataColumn
        
        Private column26S As Global.System.Data.DataColumn
        
        Private column26R As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "QruDrugMaster"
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
        Public ReadOnly Property IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InvNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvNo
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event QruDrugMasterRowChanging As QruDrugMasterRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event QruDrugMasterRowChanged As QruDrugMasterRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event QruDrugMasterRowDeleting As QruDrugMasterRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event QruDrugMasterRowDeleted As QruDrugMasterRowChangeEventHandler
        
    End Class
    
End Class
