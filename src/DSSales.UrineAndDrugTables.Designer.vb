Option Strict Off
Option Explicit On

Partial Public Class DSSales
    Inherits Global.System.Data.DataSet
    
    Partial Public Class QryUrineMasterDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SpGravityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpGravity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SadimentsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSadiments
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SugarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSugar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AlbumenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlbumen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PhosphatesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhosphates
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AcetoneBodiesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcetoneBodies
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BileSaltColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBileSalt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BilePigmentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBilePigment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MicroscopicExamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMicroscopicExam
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ErythocytesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnErythocytes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PusCellsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPusCells
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EpithCellsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEpithCells
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CellularColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCellular
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GranularColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGranular
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HyalineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHyaline
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OthersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOthers
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CrystalsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrystals
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Remarks1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRemarks1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As QryUrineMasterRow
            Get
                Return CType(Me.Rows(index),QryUrineMasterRow)
            End Get
        End Property
        
        Public Event QryUrineMasterRowChanging As QryUrineMasterRowChangeEventHandler
        
        Public Event QryUrineMasterRowChanged As QryUrineMasterRowChangeEventHandler
        
        Public Event QryUrineMasterRowDeleting As QryUrineMasterRowChangeEventHandler
        
        Public Event QryUrineMasterRowDeleted As QryUrineMasterRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddQryUrineMasterRow(ByVal row As QryUrineMasterRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddQryUrineMasterRow( _
                    ByVal id As Integer,  _
                    ByVal InvNo As String,  _
                    ByVal Dated As String,  _
                    ByVal Patient As String,  _
                    ByVal Result As String,  _
                    ByVal Quantity As String,  _
                    ByVal Colour As String,  _
                    ByVal Consistency As String,  _
                    ByVal SpGravity As String,  _
                    ByVal Sadiments As String,  _
                    ByVal Sugar As String,  _
                    ByVal Albumen As String,  _
                    ByVal Phosphates As String,  _
                    ByVal AcetoneBodies As String,  _
                    ByVal BileSalt As String,  _
                    ByVal BilePigment As String,  _
                    ByVal MicroscopicExam As String,  _
                    ByVal Erythocytes As String,  _
                    ByVal PusCells As String,  _
                    ByVal EpithCells As String,  _
                    ByVal Cellular As String,  _
                    ByVal Granular As String,  _
                    ByVal Hyaline As String,  _
                    ByVal Others As String,  _
                    ByVal Crystals As String,  _
                    ByVal Remarks1 As String) As QryUrineMasterRow
            Dim rowQryUrineMasterRow As QryUrineMasterRow = CType(Me.NewRow,QryUrineMasterRow)
            Dim columnValuesArray() As Object = New Object() {id, InvNo, Dated, Patient, Result, Quantity, Colour, Consistency, SpGravity, Sadiments, Sugar, Albumen, Phosphates, AcetoneBodies, BileSalt, BilePigment, MicroscopicExam, Erythocytes, PusCells, EpithCells, Cellular, Granular, Hyaline, Others, Crystals, Remarks1}
            rowQryUrineMasterRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowQryUrineMasterRow)
            Return rowQryUrineMasterRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As QryUrineMasterDataTable = CType(MyBase.Clone,QryUrineMasterDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New QryUrineMasterDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnInvNo = MyBase.Columns("InvNo")
            Me.columnDated = MyBase.Columns("Dated")
            Me.columnPatient = MyBase.Columns("Patient")
            Me.columnResult = MyBase.Columns("Result")
            Me.columnQuantity = MyBase.Columns("Quantity")
            Me.columnColour = MyBase.Columns("Colour")
            Me.columnConsistency = MyBase.Columns("Consistency")
            Me.columnSpGravity = MyBase.Columns("SpGravity")
            Me.columnSadiments = MyBase.Columns("Sadiments")
            Me.columnSugar = MyBase.Columns("Sugar")
            Me.columnAlbumen = MyBase.Columns("Albumen")
            Me.columnPhosphates = MyBase.Columns("Phosphates")
            Me.columnAcetoneBodies = MyBase.Columns("AcetoneBodies")
            Me.columnBileSalt = MyBase.Columns("BileSalt")
            Me.columnBilePigment = MyBase.Columns("BilePigment")
            Me.columnMicroscopicExam = MyBase.Columns("MicroscopicExam")
            Me.columnErythocytes = MyBase.Columns("Erythocytes")
            Me.columnPusCells = MyBase.Columns("PusCells")
            Me.columnEpithCells = MyBase.Columns("EpithCells")
            Me.columnCellular = MyBase.Columns("Cellular")
            Me.columnGranular = MyBase.Columns("Granular")
            Me.columnHyaline = MyBase.Columns("Hyaline")
            Me.columnOthers = MyBase.Columns("Others")
            Me.columnCrystals = MyBase.Columns("Crystals")
            Me.columnRemarks1 = MyBase.Columns("Remarks1")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnInvNo = New Global.System.Data.DataColumn("InvNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvNo)
            Me.columnDated = New Global.System.Data.DataColumn("Dated", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDated)
            Me.columnPatient = New Global.System.Data.DataColumn("Patient", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPatient)
            Me.columnResult = New Global.System.Data.DataColumn("Result", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResult)
            Me.columnQuantity = New Global.System.Data.DataColumn("Quantity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuantity)
            Me.columnColour = New Global.System.Data.DataColumn("Colour", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColour)
            Me.columnConsistency = New Global.System.Data.DataColumn("Consistency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsistency)
            Me.columnSpGravity = New Global.System.Data.DataColumn("SpGravity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpGravity)
            Me.columnSadiments = New Global.System.Data.DataColumn("Sadiments", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSadiments)
            Me.columnSugar = New Global.System.Data.DataColumn("Sugar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSugar)
            Me.columnAlbumen = New Global.System.Data.DataColumn("Albumen", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlbumen)
            Me.columnPhosphates = New Global.System.Data.DataColumn("Phosphates", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhosphates)
            Me.columnAcetoneBodies = New Global.System.Data.DataColumn("AcetoneBodies", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcetoneBodies)
            Me.columnBileSalt = New Global.System.Data.DataColumn("BileSalt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBileSalt)
            Me.columnBilePigment = New Global.System.Data.DataColumn("BilePigment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBilePigment)
            Me.columnMicroscopicExam = New Global.System.Data.DataColumn("MicroscopicExam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMicroscopicExam)
            Me.columnErythocytes = New Global.System.Data.DataColumn("Erythocytes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnErythocytes)
            Me.columnPusCells = New Global.System.Data.DataColumn("PusCells", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPusCells)
            Me.columnEpithCells = New Global.System.Data.DataColumn("EpithCells", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEpithCells)
            Me.columnCellular = New Global.System.Data.DataColumn("Cellular", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCellular)
            Me.columnGranular = New Global.System.Data.DataColumn("Granular", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGranular)
            Me.columnHyaline = New Global.System.Data.DataColumn("Hyaline", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHyaline)
            Me.columnOthers = New Global.System.Data.DataColumn("Others", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOthers)
            Me.columnCrystals = New Global.System.Data.DataColumn("Crystals", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrystals)
            Me.columnRemarks1 = New Global.System.Data.DataColumn("Remarks1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemarks1)
            Me.columnInvNo.MaxLength = 255
            Me.columnDated.MaxLength = 50
            Me.columnPatient.MaxLength = 255
            Me.columnResult.MaxLength = 255
            Me.columnQuantity.MaxLength = 255
            Me.columnColour.MaxLength = 255
            Me.columnConsistency.MaxLength = 255
            Me.columnSpGravity.MaxLength = 255
            Me.columnSadiments.MaxLength = 255
            Me.columnSugar.MaxLength = 255
            Me.columnAlbumen.MaxLength = 255
            Me.columnPhosphates.MaxLength = 255
            Me.columnAcetoneBodies.MaxLength = 255
            Me.columnBileSalt.MaxLength = 255
            Me.columnBilePigment.MaxLength = 255
            Me.columnMicroscopicExam.MaxLength = 255
            Me.columnErythocytes.MaxLength = 255
            Me.columnPusCells.MaxLength = 255
            Me.columnEpithCells.MaxLength = 255
            Me.columnCellular.MaxLength = 255
            Me.columnGranular.MaxLength = 255
            Me.columnHyaline.MaxLength = 255
            Me.columnOthers.MaxLength = 255
            Me.columnCrystals.MaxLength = 255
            Me.columnRemarks1.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewQryUrineMasterRow() As QryUrineMasterRow
            Return CType(Me.NewRow,QryUrineMasterRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New QryUrineMasterRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(QryUrineMasterRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.QryUrineMasterRowChangedEvent) Is Nothing) Then
                RaiseEvent QryUrineMasterRowChanged(Me, New QryUrineMasterRowChangeEvent(CType(e.Row,QryUrineMasterRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.QryUrineMasterRowChangingEvent) Is Nothing) Then
                RaiseEvent QryUrineMasterRowChanging(Me, New QryUrineMasterRowChangeEvent(CType(e.Row,QryUrineMasterRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.QryUrineMasterRowDeletedEvent) Is Nothing) Then
                RaiseEvent QryUrineMasterRowDeleted(Me, New QryUrineMasterRowChangeEvent(CType(e.Row,QryUrineMasterRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.QryUrineMasterRowDeletingEvent) Is Nothing) Then
                RaiseEvent QryUrineMasterRowDeleting(Me, New QryUrineMasterRowChangeEvent(CType(e.Row,QryUrineMasterRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveQryUrineMasterRow(ByVal row As QryUrineMasterRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DSSales = New DSSales()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "QryUrineMasterDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class QryDrugDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnId As Global.System.Data.DataColumn
        
        Private columnCulture As Global.System.Data.DataColumn
        
        Private columnOrganism As Global.System.Data.DataColumn
        
        Private columnDrugs As Global.System.Data.DataColumn
        
        Private columnReport As Global.System.Data.DataColumn
        
        Private columnReport2 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "QryDrug"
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
        Public ReadOnly Property IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CultureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCulture
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OrganismColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrganism
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DrugsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDrugs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReport
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Report2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnReport2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As QryDrugRow
            Get
                Return CType(Me.Rows(index),QryDrugRow)
            End Get
        End Property
        
        Public Event QryDrugRowChanging As QryDrugRowChangeEventHandler
        
        Public Event QryDrugRowChanged As QryDrugRowChangeEventHandler
        
        Public Event QryDrugRowDeleting As QryDrugRowChangeEventHandler
        
        Public Event QryDrugRowDeleted As QryDrugRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddQryDrugRow(ByVal row As QryDrugRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddQryDrugRow(ByVal Id As Integer, ByVal Culture As String, ByVal Organism As String, ByVal Drugs As String, ByVal Report As String, ByVal Report2 As String) As QryDrugRow
            Dim rowQryDrugRow As QryDrugRow = CType(Me.NewRow,QryDrugRow)
            Dim columnValuesArray() As Object = New Object() {Id, Culture, Organism, Drugs, Report, Report2}
            rowQryDrugRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowQryDrugRow)
            Return rowQryDrugRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As QryDrugDataTable = CType(MyBase.Clone,QryDrugDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New QryDrugDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnId = MyBase.Columns("Id")
            Me.columnCulture = MyBase.Columns("Culture")
            Me.columnOrganism = MyBase.Columns("Organism")
            Me.columnDrugs = MyBase.Columns("Drugs")
            Me.columnReport = MyBase.Columns("Report")
            Me.columnReport2 = MyBase.Columns("Report2")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnId = New Global.System.Data.DataColumn("Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId)
            Me.columnCulture = New Global.System.Data.DataColumn("Culture", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCulture)
            Me.columnOrganism = New Global.System.Data.DataColumn("Organism", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrganism)
            Me.columnDrugs = New Global.System.Data.DataColumn("Drugs", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDrugs)
            Me.columnReport = New Global.System.Data.DataColumn("Report", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReport)
            Me.columnReport2 = New Global.System.Data.DataColumn("Report2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReport2)
            Me.columnCulture.MaxLength = 255
            Me.columnOrganism.MaxLength = 255
            Me.columnDrugs.MaxLength = 255
            Me.columnReport.MaxLength = 255
            Me.columnReport2.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewQryDrugRow() As QryDrugRow
            Return CType(Me.NewRow,QryDrugRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New QryDrugRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(QryDrugRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.QryDrugRowChangedEvent) Is Nothing) Then
                RaiseEvent QryDrugRowChanged(Me, New QryDrugRowChangeEvent(CType(e.Row,QryDrugRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.QryDrugRowChangingEvent) Is Nothing) Then
                RaiseEvent QryDrugRowChanging(Me, New QryDrugRowChangeEvent(CType(e.Row,QryDrugRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
