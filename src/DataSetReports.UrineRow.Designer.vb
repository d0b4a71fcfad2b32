Option Strict Off
Option Explicit On

Partial Public Class DataSetReports
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Qry24HrsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnFirmId = New Global.System.Data.DataColumn("FirmId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirmId)
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnInvNo = New Global.System.Data.DataColumn("InvNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvNo)
            Me.columnDated = New Global.System.Data.DataColumn("Dated", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDated)
            Me.columnPatient = New Global.System.Data.DataColumn("Patient", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPatient)
            Me.columnProtein = New Global.System.Data.DataColumn("Protein", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProtein)
            Me.columnVolume = New Global.System.Data.DataColumn("Volume", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVolume)
            Me.column24Hrs = New Global.System.Data.DataColumn("24Hrs", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column24Hrs.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column24Hrs")
            Me.column24Hrs.ExtendedProperties.Add("Generator_UserColumnName", "24Hrs")
            MyBase.Columns.Add(Me.column24Hrs)
            Me.columnOthers = New Global.System.Data.DataColumn("Others", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOthers)
            Me.columnFirmId.MaxLength = 50
            Me.columnInvNo.MaxLength = 255
            Me.columnPatient.MaxLength = 255
            Me.columnProtein.MaxLength = 255
            Me.columnVolume.MaxLength = 255
            Me.column24Hrs.MaxLength = 255
            Me.columnOthers.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewQry24HrsRow() As Qry24HrsRow
            Return CType(Me.NewRow,Qry24HrsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Qry24HrsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Qry24HrsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Qry24HrsRowChanged(Me, New Qry24HrsRowChangeEvent(CType(e.Row,Qry24HrsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Qry24HrsRowChanging(Me, New Qry24HrsRowChangeEvent(CType(e.Row,Qry24HrsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Qry24HrsRowDeleted(Me, New Qry24HrsRowChangeEvent(CType(e.Row,Qry24HrsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Qry24HrsRowDeleting(Me, New Qry24HrsRowChangeEvent(CType(e.Row,Qry24HrsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveQry24HrsRow(ByVal row As Qry24HrsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DataSetReports = New DataSetReports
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
            attribute2.FixedValue = "Qry24HrsDataTable"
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
    Partial Public Class QryUrineMasterRow
        Inherits Global.System.Data.DataRow
        
        Private tableQryUrineMaster As QryUrineMasterDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableQryUrineMaster = CType(Me.Table,QryUrineMasterDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FirmId() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryUrineMaster.FirmIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FirmId' in table 'QryUrineMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryUrineMaster.FirmIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQryUrineMaster.idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id' in table 'QryUrineMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryUrineMaster.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InvNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryUrineMaster.InvNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InvNo' in table 'QryUrineMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryUrineMaster.InvNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dated() As Date
            Get
                Try 
                    Return CType(Me(Me.tableQryUrineMaster.DatedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dated' in table 'QryUrineMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryUrineMaster.DatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Patient() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryUrineMaster.PatientColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Patient' in table 'QryUrineMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryUrineMaster.PatientColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Result() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryUrineMaster.ResultColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Result' in table 'QryUrineMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryUrineMaster.ResultColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Quantity() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryUrineMaster.QuantityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Quantity' in table 'QryUrineMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryUrineMaster.QuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Colour() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryUrineMaster.ColourColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Colour' in table 'QryUrineMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryUrineMaster.ColourColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Consistency() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryUrineMaster.ConsistencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Consistency' in table 'QryUrineMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryUrineMaster.ConsistencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SpGravity() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryUrineMaster.SpGravityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SpGravity' in table 'QryUrineMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryUrineMaster.SpGravityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sadiments() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryUrineMaster.SadimentsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sadiments' in table 'QryUrineMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryUrineMaster.SadimentsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Reaction() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryUrineMaster.ReactionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Reaction' in table 'QryUrineMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryUrineMaster.ReactionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sugar() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryUrineMaster.SugarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sugar' in table 'QryUrineMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryUrineMaster.SugarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Albumen() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryUrineMaster.AlbumenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Albumen' in table 'QryUrineMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryUrineMaster.AlbumenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Phosphates() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryUrineMaster.PhosphatesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Phosphates' in table 'QryUrineMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryUrineMaster.PhosphatesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AcetoneBodies() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryUrineMaster.AcetoneBodiesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcetoneBodies' in table 'QryUrineMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryUrineMaster.AcetoneBodiesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BileSalt() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryUrineMaster.BileSaltColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BileSalt' in table 'QryUrineMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryUrineMaster.BileSaltColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BilePigment() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryUrineMaster.BilePigmentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BilePigment' in table 'QryUrineMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryUrineMaster.BilePigmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Urobilinogen() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryUrineMaster.UrobilinogenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Urobilinogen' in table 'QryUrineMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryUrineMaster.UrobilinogenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MicroscopicExam() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryUrineMaster.MicroscopicExamColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MicroscopicExam' in table 'QryUrineMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryUrineMaster.MicroscopicExamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Erythocytes() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryUrineMaster.ErythocytesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Erythocytes' in table 'QryUrineMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryUrineMaster.ErythocytesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PusCells() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryUrineMaster.PusCellsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PusCells' in table 'QryUrineMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryUrineMaster.PusCellsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EpithCells() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryUrineMaster.EpithCellsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EpithCells' in table 'QryUrineMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryUrineMaster.EpithCellsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cellular() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryUrineMaster.CellularColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cellular' in table 'QryUrineMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryUrineMaster.CellularColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Granular() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryUrineMaster.GranularColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Granular' in table 'QryUrineMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryUrineMaster.GranularColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Hyaline() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryUrineMaster.HyalineColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hyaline' in table 'QryUrineMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryUrineMaster.HyalineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Others() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryUrineMaster.OthersColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Others' in table 'QryUrineMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryUrineMaster.OthersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Crystals() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryUrineMaster.CrystalsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Crystals' in table 'QryUrineMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryUrineMaster.CrystalsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Remarks1() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryUrineMaster.Remarks1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Remarks1' in table 'QryUrineMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryUrineMaster.Remarks1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HCG() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryUrineMaster.HCGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HCG' in table 'QryUrineMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryUrineMaster.HCGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFirmIdNull() As Boolean
            Return Me.IsNull(Me.tableQryUrineMaster.FirmIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFirmIdNull()
            Me(Me.tableQryUrineMaster.FirmIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidNull() As Boolean
            Return Me.IsNull(Me.tableQryUrineMaster.idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidNull()
            Me(Me.tableQryUrineMaster.idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInvNoNull() As Boolean
            Return Me.IsNull(Me.tableQryUrineMaster.InvNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInvNoNull()
            Me(Me.tableQryUrineMaster.InvNoColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
