' Gives typed access to three tables of a sales DataSet. A drug table raises its own typed events
' when rows are deleted and can describe itself to XML schema consumers. A company row exposes
' firm details as string properties, and an investigation row mixes integer and string columns.
' Each row class keeps its owning table, already cast to the typed table class, and looks up cells
' through that table's column objects. Getters turn the InvalidCastException raised on a DBNull
' cell into a StrongTypingException, so callers should test the matching IsXxxNull function before
' reading a nullable column.
Imports System
Imports System.Data
Imports System.Xml


Partial Public Class DSSales
    Inherits DataSet

    Partial Public Class QryDrugDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Overrides the deleted notification so that subscribers to the typed QryDrugRowDeleted
        ''' event get the row as a QryDrugRow instead of a plain DataRow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' The base call comes first, so the standard RowDeleted event reaches its handlers
            ' before the typed event does.
            MyBase.OnRowDeleted(e)
            ' The handler backing field is tested first, so no event-args object is built when
            ' nobody has subscribed to the typed event.
            If (Not (Me.QryDrugRowDeletedEvent) Is Nothing) Then
                ' The cast assumes every row passed in belongs to this typed table. e.Action is
                ' passed through unchanged, so handlers can tell which kind of row change caused
                ' the event.
                RaiseEvent QryDrugRowDeleted(Me, New QryDrugRowChangeEvent(CType(e.Row, QryDrugRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Same pattern as OnRowDeleted, but this runs before the row is marked deleted, so typed
        ''' handlers still see the row's current values.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' The base notification runs first here as well, keeping the untyped RowDeleting event
            ' ahead of the typed one.
            MyBase.OnRowDeleting(e)
            ' Skips building the typed args when no QryDrugRowDeleting handler is attached.
            If (Not (Me.QryDrugRowDeletingEvent) Is Nothing) Then
                RaiseEvent QryDrugRowDeleting(Me, New QryDrugRowChangeEvent(CType(e.Row, QryDrugRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Removes the row from the table's collection outright. This acts like Delete followed by
        ''' AcceptChanges, so the deleting and deleted overrides above still fire, but no row in the
        ''' Deleted state is left behind for a later update to act on.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveQryDrugRow(ByVal row As QryDrugRow)
            ' Rows.Remove throws if the row does not belong to this table.
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Builds the XML schema type that stands for this table when it is serialized on its own.
        ''' The type holds any inline schema, then one diffgram body, and two fixed attributes that
        ''' tie it to the dataset namespace and to this table class. The full dataset schema is also
        ''' added to xs, so the returned type can be resolved against it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence
            ' A new DSSales is created on every call, only to get its serializable schema and its
            ' Namespace. Nothing else is read from it.
            Dim ds As DSSales = New DSSales
            ' Adds the whole dataset schema to the caller's set rather than only this table's
            ' part, so types the table refers to can be resolved too.
            xs.Add(ds.GetSchemaSerializable)
            ' The first wildcard admits elements from the XML Schema namespace, so an inline
            ' schema may come before the data.
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 makes the inline schema optional.
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue as MaxOccurs stands for an unbounded count, so any number of schema
            ' elements may appear.
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax processing validates the wildcard content only where a matching schema is known
            ' and skips it otherwise.
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard admits the diffgram element that carries the row data and its
            ' change state.
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 with MaxOccurs left at its default of 1 requires exactly one diffgram
            ' element, after the optional schema content.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The fixed namespace attribute pins serialized instances to the namespace of the
            ' dataset built above.
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            ' The fixed tableTypeName attribute records which typed table class the content
            ' belongs to, so a reader can map it back to QryDrugDataTable.
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "QryDrugDataTable"
            type.Attributes.Add(attribute2)
            ' The sequence becomes the content model only after both wildcards are added, so their
            ' order in the sequence is the order required in the XML.
            type.Particle = sequence
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class QryCompanyRow
        Inherits DataRow

        ''' <summary>
        ''' Set once in the constructor and never changed afterwards. Every property and null helper
        ''' below goes through it, to reach the column objects without casting Me.Table again each
        ''' time.
        ''' </summary>
        Private tableQryCompany As QryCompanyDataTable

        ''' <summary>
        ''' Rows are built only from a DataRowBuilder supplied by the table, so this constructor is
        ''' Friend and is not called directly by users of the row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The cast requires the builder to come from a QryCompanyDataTable. Any other table
            ' type makes construction fail here.
            Me.tableQryCompany = CType(Me.Table, QryCompanyDataTable)
        End Sub

        ''' <summary>
        ''' Reads the cell by column object rather than by name. If the cell holds DBNull,
        ''' converting it to String raises InvalidCastException, which is rethrown as
        ''' StrongTypingException with the original exception kept as the inner one.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FirmId() As String
            Get
                ' The Try covers only the conversion, so a failure outside it, such as a missing
                ' column, is not wrapped.
                Try
                    Return CType(Me(Me.tableQryCompany.FirmIdColumn), String)
                Catch e As InvalidCastException
                    ' The message always names DBNull as the cause, because a DBNull cell is the
                    ' case this catch is meant for.
                    Throw New StrongTypingException("The value for column 'FirmId' in table 'QryCompany' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' The setter writes through the DataRow indexer, so column constraints, change
                ' tracking and row-change events apply as for any untyped assignment.
                Me(Me.tableQryCompany.FirmIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same read and wrap pattern as FirmId. For example, a row whose FirmCode was never set,
        ''' or was set with SetFirmCodeNull, throws when this getter runs.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FirmCode() As String
            Get
                Try
                    Return CType(Me(Me.tableQryCompany.FirmCodeColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'FirmCode' in table 'QryCompany' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableQryCompany.FirmCodeColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Holds the firm name. Check IsFirmNameNull first wherever a blank value is possible, to
        ''' avoid the StrongTypingException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FirmName() As String
            Get
                Try
                    Return CType(Me(Me.tableQryCompany.FirmNameColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'FirmName' in table 'QryCompany' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableQryCompany.FirmNameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Prefix is read and written like the other text columns. A DBNull cell throws on read
        ''' rather than returning Nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Prefix() As String
            Get
                Try
                    Return CType(Me(Me.tableQryCompany.PrefixColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Prefix' in table 'QryCompany' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableQryCompany.PrefixColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Proprietor and Partner are separate columns, and each can be DBNull on its own.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Proprietor() As String
            Get
                Try
                    Return CType(Me(Me.tableQryCompany.ProprietorColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Proprietor' in table 'QryCompany' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableQryCompany.ProprietorColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Partner() As String
            Get
                Try
                    Return CType(Me(Me.tableQryCompany.PartnerColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Partner' in table 'QryCompany' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableQryCompany.PartnerColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Address1 and Address2 are stored in separate columns. A reader that joins them should
        ''' test each with its own IsAddressNull function first.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Address1() As String
            Get
                Try
                    Return CType(Me(Me.tableQryCompany.Address1Column), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Address1' in table 'QryCompany' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableQryCompany.Address1Column) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Address2() As String
            Get
                Try
                    Return CType(Me(Me.tableQryCompany.Address2Column), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Address2' in table 'QryCompany' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableQryCompany.Address2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' City, Distric, State and Pincode are all strings, so a pincode keeps any leading zeros
        ''' exactly as stored.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property City() As String
            Get
                Try
                    Return CType(Me(Me.tableQryCompany.CityColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'City' in table 'QryCompany' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableQryCompany.CityColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Distric is used as named, matching DistricColumn on the table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Distric() As String
            Get
                Try
                    Return CType(Me(Me.tableQryCompany.DistricColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Distric' in table 'QryCompany' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableQryCompany.DistricColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property State() As String
            Get
                Try
                    Return CType(Me(Me.tableQryCompany.StateColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'State' in table 'QryCompany' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableQryCompany.StateColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Pincode() As String
            Get
                Try
                    Return CType(Me(Me.tableQryCompany.PincodeColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Pincode' in table 'QryCompany' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableQryCompany.PincodeColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' TinNo and CstNo are plain strings, and no format is checked on assignment by this class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TinNo() As String
            Get
                Try
                    Return CType(Me(Me.tableQryCompany.TinNoColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'TinNo' in table 'QryCompany' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableQryCompany.TinNoColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CstNo() As String
            Get
                Try
                    Return CType(Me(Me.tableQryCompany.CstNoColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CstNo' in table 'QryCompany' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableQryCompany.CstNoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' PhoneNo and MobileNo are separate nullable columns, and either may be DBNull while the
        ''' other has a value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PhoneNo() As String
            Get
                Try
                    Return CType(Me(Me.tableQryCompany.PhoneNoColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'PhoneNo' in table 'QryCompany' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableQryCompany.PhoneNoColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property MobileNo() As String
            Get
                Try
                    Return CType(Me(Me.tableQryCompany.MobileNoColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'MobileNo' in table 'QryCompany' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableQryCompany.MobileNoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' DlNo1 and DlNo2 follow the same pattern, so each needs its own null test before it is
        ''' read.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DlNo1() As String
            Get
                Try
                    Return CType(Me(Me.tableQryCompany.DlNo1Column), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'DlNo1' in table 'QryCompany' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableQryCompany.DlNo1Column) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DlNo2() As String
            Get
                Try
                    Return CType(Me(Me.tableQryCompany.DlNo2Column), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'DlNo2' in table 'QryCompany' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableQryCompany.DlNo2Column) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FaxNo() As String
            Get
                Try
                    Return CType(Me(Me.tableQryCompany.FaxNoColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'FaxNo' in table 'QryCompany' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableQryCompany.FaxNoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' EmailId and Website are stored as given, and the setter does no validation.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property EmailId() As String
            Get
                Try
                    Return CType(Me(Me.tableQryCompany.EmailIdColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'EmailId' in table 'QryCompany' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableQryCompany.EmailIdColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Website() As String
            Get
                Try
                    Return CType(Me(Me.tableQryCompany.WebsiteColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Website' in table 'QryCompany' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableQryCompany.WebsiteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Nature and Status are free strings here, and nothing in this class limits them to a set
        ''' of values.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Nature() As String
            Get
                Try
                    Return CType(Me(Me.tableQryCompany.NatureColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Nature' in table 'QryCompany' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableQryCompany.NatureColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Status() As String
            Get
                Try
                    Return CType(Me(Me.tableQryCompany.StatusColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Status' in table 'QryCompany' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableQryCompany.StatusColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Uses DataRow.IsNull with the column object, so it reports DBNull without going through
        ''' the throwing getter. This is the safe check to make before reading FirmId.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsFirmIdNull() As Boolean
            Return Me.IsNull(Me.tableQryCompany.FirmIdColumn)
        End Function

        ''' <summary>
        ''' Writes DBNull into the cell, so IsFirmIdNull then returns True and the FirmId getter
        ''' throws until a new value is assigned.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetFirmIdNull()
            Me(Me.tableQryCompany.FirmIdColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Pair of IsFirmCodeNull and SetFirmCodeNull. The setter is the only way in this class to
        ''' clear the column back to DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsFirmCodeNull() As Boolean
            Return Me.IsNull(Me.tableQryCompany.FirmCodeColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetFirmCodeNull()
            Me(Me.tableQryCompany.FirmCodeColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsFirmNameNull() As Boolean
            Return Me.IsNull(Me.tableQryCompany.FirmNameColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetFirmNameNull()
            Me(Me.tableQryCompany.FirmNameColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Every text column below has the same pair of helpers, Is…Null to test and Set…Null to
        ''' clear, and each works on its own column only.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPrefixNull() As Boolean
            Return Me.IsNull(Me.tableQryCompany.PrefixColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPrefixNull()
            Me(Me.tableQryCompany.PrefixColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsProprietorNull() As Boolean
            Return Me.IsNull(Me.tableQryCompany.ProprietorColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetProprietorNull()
            Me(Me.tableQryCompany.ProprietorColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPartnerNull() As Boolean
            Return Me.IsNull(Me.tableQryCompany.PartnerColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPartnerNull()
            Me(Me.tableQryCompany.PartnerColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Clearing Address1 leaves Address2 untouched, because each helper writes one cell.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsAddress1Null() As Boolean
            Return Me.IsNull(Me.tableQryCompany.Address1Column)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetAddress1Null()
            Me(Me.tableQryCompany.Address1Column) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsAddress2Null() As Boolean
            Return Me.IsNull(Me.tableQryCompany.Address2Column)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetAddress2Null()
            Me(Me.tableQryCompany.Address2Column) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCityNull() As Boolean
            Return Me.IsNull(Me.tableQryCompany.CityColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCityNull()
            Me(Me.tableQryCompany.CityColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDistricNull() As Boolean
            Return Me.IsNull(Me.tableQryCompany.DistricColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDistricNull()
            Me(Me.tableQryCompany.DistricColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsStateNull() As Boolean
            Return Me.IsNull(Me.tableQryCompany.StateColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetStateNull()
            Me(Me.tableQryCompany.StateColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPincodeNull() As Boolean
            Return Me.IsNull(Me.tableQryCompany.PincodeColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPincodeNull()
            Me(Me.tableQryCompany.PincodeColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' IsTinNoNull should be tested before reading TinNo on rows where the number may be
        ''' absent.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTinNoNull() As Boolean
            Return Me.IsNull(Me.tableQryCompany.TinNoColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTinNoNull()
            Me(Me.tableQryCompany.TinNoColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCstNoNull() As Boolean
            Return Me.IsNull(Me.tableQryCompany.CstNoColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCstNoNull()
            Me(Me.tableQryCompany.CstNoColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPhoneNoNull() As Boolean
            Return Me.IsNull(Me.tableQryCompany.PhoneNoColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPhoneNoNull()
            Me(Me.tableQryCompany.PhoneNoColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsMobileNoNull() As Boolean
            Return Me.IsNull(Me.tableQryCompany.MobileNoColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetMobileNoNull()
            Me(Me.tableQryCompany.MobileNoColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDlNo1Null() As Boolean
            Return Me.IsNull(Me.tableQryCompany.DlNo1Column)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDlNo1Null()
            Me(Me.tableQryCompany.DlNo1Column) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDlNo2Null() As Boolean
            Return Me.IsNull(Me.tableQryCompany.DlNo2Column)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDlNo2Null()
            Me(Me.tableQryCompany.DlNo2Column) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' SetFaxNoNull records that there is no fax number by storing DBNull rather than an empty
        ''' string, so IsFaxNoNull returns True afterwards.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsFaxNoNull() As Boolean
            Return Me.IsNull(Me.tableQryCompany.FaxNoColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetFaxNoNull()
            Me(Me.tableQryCompany.FaxNoColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsEmailIdNull() As Boolean
            Return Me.IsNull(Me.tableQryCompany.EmailIdColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetEmailIdNull()
            Me(Me.tableQryCompany.EmailIdColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsWebsiteNull() As Boolean
            Return Me.IsNull(Me.tableQryCompany.WebsiteColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetWebsiteNull()
            Me(Me.tableQryCompany.WebsiteColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsNatureNull() As Boolean
            Return Me.IsNull(Me.tableQryCompany.NatureColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetNatureNull()
            Me(Me.tableQryCompany.NatureColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' IsStatusNull and SetStatusNull are the last pair in this row class, and like the rest
        ''' they go through the cached table's column object.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsStatusNull() As Boolean
            Return Me.IsNull(Me.tableQryCompany.StatusColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetStatusNull()
            Me(Me.tableQryCompany.StatusColumn) = System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class QryInvestigationRow
        Inherits DataRow

        ''' <summary>
        ''' Like QryCompanyRow, this row is built only through a DataRowBuilder, and it keeps its
        ''' table cast to the typed class for the properties below.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The cast fails if the row is built for a table that is not a
            ' QryInvestigationDataTable.
            Me.tableQryInvestigation = CType(Me.Table, QryInvestigationDataTable)
        End Sub

        ''' <summary>
        ''' Id is read as Integer. A DBNull cell cannot be converted to Integer and raises
        ''' InvalidCastException, which becomes a StrongTypingException naming the Id column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Id() As Integer
            Get
                Try
                    Return CType(Me(Me.tableQryInvestigation.IdColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Id' in table 'QryInvestigation' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                ' Assigning an Integer boxes it into the cell. Nothing here checks it against the
                ' other rows, so any uniqueness rule on Id is left to the column's own
                ' constraints.
                Me(Me.tableQryInvestigation.IdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' InvNo is a string column, read with the same DBNull-to-StrongTypingException wrapping as
        ''' the integer columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property InvNo() As String
            Get
                Try
                    Return CType(Me(Me.tableQryInvestigation.InvNoColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'InvNo' in table 'QryInvestigation' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableQryInvestigation.InvNoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Sl is an Integer column handled like Id. For example, a new row whose Sl was never
        ''' assigned holds DBNull and throws on read, unless the column supplies a default value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Sl() As Integer
            Get
                Try
                    Return CType(Me(Me.tableQryInvestigation.SlColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Sl' in table 'QryInvestigation' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableQryInvestigation.SlColumn) = value
            End Set
        End Property

    End Class

End Class
