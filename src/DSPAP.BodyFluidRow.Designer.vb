Option Strict Off
Option Explicit On

Partial Public Class DSPAP
    Inherits Global.System.Data.DataSet
    
    Partial Public Class QryUrineMasterDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnFirmId = MyBase.Columns("FirmId")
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
            Me.columnReaction = MyBase.Columns("Reaction")
            Me.columnSugar = MyBase.Columns("Sugar")
            Me.columnAlbumen = MyBase.Columns("Albumen")
            Me.columnPhosphates = MyBase.Columns("Phosphates")
            Me.columnAcetoneBodies = MyBase.Columns("AcetoneBodies")
            Me.columnBileSalt = MyBase.Columns("BileSalt")
            Me.columnBilePigment = MyBase.Columns("BilePigment")
            Me.columnUrobilinogen = MyBase.Columns("Urobilinogen")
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
            Me.columnHCG = MyBase.Columns("HCG")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnFirmId = New Global.System.Data.DataColumn("FirmId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirmId)
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnInvNo = New Global.System.Data.DataColumn("InvNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvNo)
            Me.columnDated = New Global.System.Data.DataColumn("Dated", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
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
            Me.columnReaction = New Global.System.Data.DataColumn("Reaction", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReaction)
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
            Me.columnUrobilinogen = New Global.System.Data.DataColumn("Urobilinogen", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUrobilinogen)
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
            Me.columnHCG = New Global.System.Data.DataColumn("HCG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHCG)
            Me.columnFirmId.MaxLength = 50
            Me.columnInvNo.MaxLength = 255
            Me.columnPatient.MaxLength = 255
            Me.columnResult.MaxLength = 255
            Me.columnQuantity.MaxLength = 255
            Me.columnColour.MaxLength = 255
            Me.columnConsistency.MaxLength = 255
            Me.columnSpGravity.MaxLength = 255
            Me.columnSadiments.MaxLength = 255
            Me.columnReaction.MaxLength = 255
            Me.columnSugar.MaxLength = 255
            Me.columnAlbumen.MaxLength = 255
            Me.columnPhosphates.MaxLength = 255
            Me.columnAcetoneBodies.MaxLength = 255
            Me.columnBileSalt.MaxLength = 255
            Me.columnBilePigment.MaxLength = 255
            Me.columnUrobilinogen.MaxLength = 255
            Me.columnMicroscopicExam.MaxLength = 255
            Me.columnErythocytes.MaxLength = 255
            Me.columnPusCells.MaxLength = 255
            Me.columnEpithCells.MaxLength = 255
            Me.columnCellular.MaxLength = 255
            Me.columnGranular.MaxLength = 255
            Me.columnHyaline.MaxLength = 255
            Me.columnOthers.MaxLength = 255
            Me.columnCrystals.MaxLength = 255
            Me.columnRemarks1.MaxLength = 255
            Me.columnHCG.MaxLength = 255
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
            RaiseEvent QryUrineMasterRowChanged(Me, New QryUrineMasterRowChangeEvent(CType(e.Row,QryUrineMasterRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent QryUrineMasterRowChanging(Me, New QryUrineMasterRowChangeEvent(CType(e.Row,QryUrineMasterRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent QryUrineMasterRowDeleted(Me, New QryUrineMasterRowChangeEvent(CType(e.Row,QryUrineMasterRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent QryUrineMasterRowDeleting(Me, New QryUrineMasterRowChangeEvent(CType(e.Row,QryUrineMasterRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveQryUrineMasterRow(ByVal row As QryUrineMasterRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DSPAP = New DSPAP
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "QryUrineMasterDataTable"
            type.Attributes.Add(attribute2)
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
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class QryBodyFluidRow
        Inherits Global.System.Data.DataRow
        
        Private tableQryBodyFluid As QryBodyFluidDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableQryBodyFluid = CType(Me.Table,QryBodyFluidDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FirmId() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryBodyFluid.FirmIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FirmId' in table 'QryBodyFluid' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryBodyFluid.FirmIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQryBodyFluid.idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id' in table 'QryBodyFluid' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryBodyFluid.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InvNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryBodyFluid.InvNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InvNo' in table 'QryBodyFluid' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryBodyFluid.InvNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dated() As Date
            Get
                Try 
                    Return CType(Me(Me.tableQryBodyFluid.DatedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dated' in table 'QryBodyFluid' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryBodyFluid.DatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Patient() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryBodyFluid.PatientColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Patient' in table 'QryBodyFluid' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryBodyFluid.PatientColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Result() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryBodyFluid.ResultColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Result' in table 'QryBodyFluid' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryBodyFluid.ResultColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TypeOfFluid() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryBodyFluid.TypeOfFluidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TypeOfFluid' in table 'QryBodyFluid' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryBodyFluid.TypeOfFluidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Quantity() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryBodyFluid.QuantityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Quantity' in table 'QryBodyFluid' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryBodyFluid.QuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Colour() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryBodyFluid.ColourColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Colour' in table 'QryBodyFluid' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryBodyFluid.ColourColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Consistency() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryBodyFluid.ConsistencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Consistency' in table 'QryBodyFluid' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryBodyFluid.ConsistencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sadiments() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryBodyFluid.SadimentsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sadiments' in table 'QryBodyFluid' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryBodyFluid.SadimentsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Others() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryBodyFluid.OthersColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Others' in table 'QryBodyFluid' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryBodyFluid.OthersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Protein() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryBodyFluid.ProteinColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Protein' in table 'QryBodyFluid' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryBodyFluid.ProteinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sugar() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryBodyFluid.SugarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sugar' in table 'QryBodyFluid' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryBodyFluid.SugarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CellCount() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryBodyFluid.CellCountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CellCount' in table 'QryBodyFluid' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryBodyFluid.CellCountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CellType() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryBodyFluid.CellTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CellType' in table 'QryBodyFluid' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryBodyFluid.CellTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFirmIdNull() As Boolean
            Return Me.IsNull(Me.tableQryBodyFluid.FirmIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFirmIdNull()
            Me(Me.tableQryBodyFluid.FirmIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidNull() As Boolean
            Return Me.IsNull(Me.tableQryBodyFluid.idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidNull()
            Me(Me.tableQryBodyFluid.idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInvNoNull() As Boolean
            Return Me.IsNull(Me.tableQryBodyFluid.InvNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInvNoNull()
            Me(Me.tableQryBodyFluid.InvNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatedNull() As Boolean
            Return Me.IsNull(Me.tableQryBodyFluid.DatedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatedNull()
            Me(Me.tableQryBodyFluid.DatedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPatientNull() As Boolean
            Return Me.IsNull(Me.tableQryBodyFluid.PatientColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPatientNull()
            Me(Me.tableQryBodyFluid.PatientColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsResultNull() As Boolean
            Return Me.IsNull(Me.tableQryBodyFluid.ResultColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetResultNull()
            Me(Me.tableQryBodyFluid.ResultColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTypeOfFluidNull() As Boolean
            Return Me.IsNull(Me.tableQryBodyFluid.TypeOfFluidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTypeOfFluidNull()
            Me(Me.tableQryBodyFluid.TypeOfFluidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQuantityNull() As Boolean
            Return Me.IsNull(Me.tableQryBodyFluid.QuantityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQuantityNull()
            Me(Me.tableQryBodyFluid.QuantityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColourNull() As Boolean
            Return Me.IsNull(Me.tableQryBodyFluid.ColourColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColourNull()
            Me(Me.tableQryBodyFluid.ColourColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsConsistencyNull() As Boolean
            Return Me.IsNull(Me.tableQryBodyFluid.ConsistencyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetConsistencyNull()
            Me(Me.tableQryBodyFluid.ConsistencyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSadimentsNull() As Boolean
            Return Me.IsNull(Me.tableQryBodyFluid.SadimentsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSadimentsNull()
            Me(Me.tableQryBodyFluid.SadimentsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOthersNull() As Boolean
            Return Me.IsNull(Me.tableQryBodyFluid.OthersColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOthersNull()
            Me(Me.tableQryBodyFluid.OthersColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProteinNull() As Boolean
            Return Me.IsNull(Me.tableQryBodyFluid.ProteinColumn)
        End Function
        
    End Class
    
End Class
