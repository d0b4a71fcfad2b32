Partial Public Class DSPAP
    Inherits Global.System.Data.DataSet
    
    Partial Public Class QryPAPDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DSPAP = New DSPAP()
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
            attribute2.FixedValue = "QryPAPDataTable"
            type.Attributes.Add(attribute2)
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
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class QryCBCDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnFirmId As Global.System.Data.DataColumn
        
        Private columnId As Global.System.Data.DataColumn
        
        Private columnInvNo As Global.System.Data.DataColumn
        
        Private columnDated As Global.System.Data.DataColumn
        
        Private columnPatient As Global.System.Data.DataColumn
        
        Private columnErythrocytes As Global.System.Data.DataColumn
        
        Private columnLeucocytes As Global.System.Data.DataColumn
        
        Private columnPlatelets As Global.System.Data.DataColumn
        
        Private columnPolymorphs As Global.System.Data.DataColumn
        
        Private columnLymphocytes As Global.System.Data.DataColumn
        
        Private columnEosinophils As Global.System.Data.DataColumn
        
        Private columnMonocytes As Global.System.Data.DataColumn
        
        Private columnBasophils As Global.System.Data.DataColumn
        
        Private columnImmatureCells As Global.System.Data.DataColumn
        
        Private columnAbnormalCells As Global.System.Data.DataColumn
        
        Private columnHaemoglobin As Global.System.Data.DataColumn
        
        Private columnHCT As Global.System.Data.DataColumn
        
        Private columnMCV As Global.System.Data.DataColumn
        
        Private columnMCH As Global.System.Data.DataColumn
        
        Private columnMCHC As Global.System.Data.DataColumn
        
        Private columnRDWCV As Global.System.Data.DataColumn
        
        Private columnRDWSD As Global.System.Data.DataColumn
        
        Private columnMPV As Global.System.Data.DataColumn
        
        Private columnPDW As Global.System.Data.DataColumn
        
        Private columnPCT As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "QryCBC"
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
        Public ReadOnly Property ErythrocytesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnErythrocytes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LeucocytesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLeucocytes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PlateletsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlatelets
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PolymorphsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPolymorphs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LymphocytesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLymphocytes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EosinophilsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEosinophils
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MonocytesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMonocytes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BasophilsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBasophils
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImmatureCellsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImmatureCells
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AbnormalCellsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAbnormalCells
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HaemoglobinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaemoglobin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HCTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHCT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MCVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMCV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MCHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMCH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MCHCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMCHC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RDWCVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRDWCV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RDWSDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRDWSD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MPVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMPV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PDWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPDW
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PCTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPCT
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As QryCBCRow
            Get
                Return CType(Me.Rows(index),QryCBCRow)
            End Get
        End Property
        
        Public Event QryCBCRowChanging As QryCBCRowChangeEventHandler
        
        Public Event QryCBCRowChanged As QryCBCRowChangeEventHandler
        
        Public Event QryCBCRowDeleting As QryCBCRowChangeEventHandler
        
        Public Event QryCBCRowDeleted As QryCBCRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddQryCBCRow(ByVal row As QryCBCRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddQryCBCRow( _
                    ByVal FirmId As String,  _
                    ByVal Id As Integer,  _
                    ByVal InvNo As String,  _
                    ByVal Dated As Date,  _
                    ByVal Patient As String,  _
                    ByVal Erythrocytes As String,  _
                    ByVal Leucocytes As String,  _
                    ByVal Platelets As String,  _
                    ByVal Polymorphs As String,  _
                    ByVal Lymphocytes As String,  _
                    ByVal Eosinophils As String,  _
                    ByVal Monocytes As String,  _
                    ByVal Basophils As String,  _
                    ByVal ImmatureCells As String,  _
                    ByVal AbnormalCells As String,  _
                    ByVal Haemoglobin As String,  _
                    ByVal HCT As String,  _
                    ByVal MCV As String,  _
                    ByVal MCH As String,  _
                    ByVal MCHC As String,  _
                    ByVal RDWCV As String,  _
                    ByVal RDWSD As String,  _
                    ByVal MPV As String,  _
                    ByVal PDW As String,  _
                    ByVal PCT As String) As QryCBCRow
            Dim rowQryCBCRow As QryCBCRow = CType(Me.NewRow,QryCBCRow)
            Dim columnValuesArray() As Object = New Object() {FirmId, Id, InvNo, Dated, Patient, Erythrocytes, Leucocytes, Platelets, Polymorphs, Lymphocytes, Eosinophils, Monocytes, Basophils, ImmatureCells, AbnormalCells, Haemoglobin, HCT, MCV, MCH, MCHC, RDWCV, RDWSD, MPV, PDW, PCT}
            rowQryCBCRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowQryCBCRow)
            Return rowQryCBCRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As QryCBCDataTable = CType(MyBase.Clone,QryCBCDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New QryCBCDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnFirmId = MyBase.Columns("FirmId")
            Me.columnId = MyBase.Columns("Id")
            Me.columnInvNo = MyBase.Columns("InvNo")
            Me.columnDated = MyBase.Columns("Dated")
            Me.columnPatient = MyBase.Columns("Patient")
            Me.columnErythrocytes = MyBase.Columns("Erythrocytes")
            Me.columnLeucocytes = MyBase.Columns("Leucocytes")
            Me.columnPlatelets = MyBase.Columns("Platelets")
            Me.columnPolymorphs = MyBase.Columns("Polymorphs")
            Me.columnLymphocytes = MyBase.Columns("Lymphocytes")
            Me.columnEosinophils = MyBase.Columns("Eosinophils")
            Me.columnMonocytes = MyBase.Columns("Monocytes")
            Me.columnBasophils = MyBase.Columns("Basophils")
            Me.columnImmatureCells = MyBase.Columns("ImmatureCells")
            Me.columnAbnormalCells = MyBase.Columns("AbnormalCells")
            Me.columnHaemoglobin = MyBase.Columns("Haemoglobin")
            Me.columnHCT = MyBase.Columns("HCT")
            Me.columnMCV = MyBase.Columns("MCV")
            Me.columnMCH = MyBase.Columns("MCH")
            Me.columnMCHC = MyBase.Columns("MCHC")
            Me.columnRDWCV = MyBase.Columns("RDWCV")
            Me.columnRDWSD = MyBase.Columns("RDWSD")
            Me.columnMPV = MyBase.Columns("MPV")
            Me.columnPDW = MyBase.Columns("PDW")
            Me.columnPCT = MyBase.Columns("PCT")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnFirmId = New Global.System.Data.DataColumn("FirmId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirmId)
            Me.columnId = New Global.System.Data.DataColumn("Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId)
            Me.columnInvNo = New Global.System.Data.DataColumn("InvNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvNo)
            Me.columnDated = New Global.System.Data.DataColumn("Dated", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDated)
            Me.columnPatient = New Global.System.Data.DataColumn("Patient", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPatient)
            Me.columnErythrocytes = New Global.System.Data.DataColumn("Erythrocytes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnErythrocytes)
            Me.columnLeucocytes = New Global.System.Data.DataColumn("Leucocytes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeucocytes)
            Me.columnPlatelets = New Global.System.Data.DataColumn("Platelets", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlatelets)
            Me.columnPolymorphs = New Global.System.Data.DataColumn("Polymorphs", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPolymorphs)
            Me.columnLymphocytes = New Global.System.Data.DataColumn("Lymphocytes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLymphocytes)
            Me.columnEosinophils = New Global.System.Data.DataColumn("Eosinophils", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEosinophils)
            Me.columnMonocytes = New Global.System.Data.DataColumn("Monocytes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMonocytes)
            Me.columnBasophils = New Global.System.Data.DataColumn("Basophils", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBasophils)
            Me.columnImmatureCells = New Global.System.Data.DataColumn("ImmatureCells", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImmatureCells)
            Me.columnAbnormalCells = New Global.System.Data.DataColumn("AbnormalCells", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAbnormalCells)
            Me.columnHaemoglobin = New Global.System.Data.DataColumn("Haemoglobin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaemoglobin)
            Me.columnHCT = New Global.System.Data.DataColumn("HCT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHCT)
            Me.columnMCV = New Global.System.Data.DataColumn("MCV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMCV)
            Me.columnMCH = New Global.System.Data.DataColumn("MCH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMCH)
            Me.columnMCHC = New Global.System.Data.DataColumn("MCHC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMCHC)
            Me.columnRDWCV = New Global.System.Data.DataColumn("RDWCV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRDWCV)
            Me.columnRDWSD = New Global.System.Data.DataColumn("RDWSD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRDWSD)
            Me.columnMPV = New Global.System.Data.DataColumn("MPV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMPV)
            Me.columnPDW = New Global.System.Data.DataColumn("PDW", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPDW)
            Me.columnPCT = New Global.System.Data.DataColumn("PCT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCT)
            Me.columnFirmId.MaxLength = 50
            Me.columnInvNo.MaxLength = 255
            Me.columnPatient.MaxLength = 255
            Me.columnErythrocytes.MaxLength = 255
            Me.columnLeucocytes.MaxLength = 255
            Me.columnPlatelets.MaxLength = 255
            Me.columnPolymorphs.MaxLength = 255
            Me.columnLymphocytes.MaxLength = 255
            Me.columnEosinophils.MaxLength = 255
            Me.columnMonocytes.MaxLength = 255
            Me.columnBasophils.MaxLength = 255
            Me.columnImmatureCells.MaxLength = 255
            Me.columnAbnormalCells.MaxLength = 255
            Me.columnHaemoglobin.MaxLength = 255
            Me.columnHCT.MaxLength = 255
            Me.columnMCV.MaxLength = 255
            Me.columnMCH.MaxLength = 255
            Me.columnMCHC.MaxLength = 255
            Me.columnRDWCV.MaxLength = 255
            Me.columnRDWSD.MaxLength = 255
            Me.columnMPV.MaxLength = 255
            Me.columnPDW.MaxLength = 255
            Me.columnPCT.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewQryCBCRow() As QryCBCRow
            Return CType(Me.NewRow,QryCBCRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New QryCBCRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(QryCBCRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent QryCBCRowChanged(Me, New QryCBCRowChangeEvent(CType(e.Row,QryCBCRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent QryCBCRowChanging(Me, New QryCBCRowChangeEvent(CType(e.Row,QryCBCRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent QryCBCRowDeleted(Me, New QryCBCRowChangeEvent(CType(e.Row,QryCBCRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent QryCBCRowDeleting(Me, New QryCBCRowChangeEvent(CType(e.Row,QryCBCRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveQryCBCRow(ByVal row As QryCBCRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DSPAP = New DSPAP()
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
            attribute2.FixedValue = "QryCBCDataTable"
            type.Attributes.Add(attribute2)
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
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Qry24HrsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnFirmId As Global.System.Data.DataColumn
        
        Private columnid As Global.System.Data.DataColumn
        
        Private columnInvNo As Global.System.Data.DataColumn
        
        Private columnDated As Global.System.Data.DataColumn
        
        Private columnPatient As Global.System.Data.DataColumn
        
        Private columnProtein As Global.System.Data.DataColumn
        
        Private columnVolume As Global.System.Data.DataColumn
        
        Private column24Hrs As Global.System.Data.DataColumn
        
        Private columnOthers As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Qry24Hrs"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public Event Qry24HrsRowChanging As Qry24HrsRowChangeEventHandler
        
        Public Event Qry24HrsRowChanged As Qry24HrsRowChangeEventHandler
        
        Public Event Qry24HrsRowDeleting As Qry24HrsRowChangeEventHandler
        
        Public Event Qry24HrsRowDeleted As Qry24HrsRowChangeEventHandler
        
    End Class
    
End Class
