' Adds typed row access to the DSPAP DataSet for three query tables. QryInvestigationMasterRow
' gets a null test and a null reset method for each of its columns. QryPAPRow and QryCBCRow get
' typed get/set properties, and QryPAPRow also gets the same null helpers. Every member reaches
' its field through a DataColumn object held on the row's typed table, which the QryPAP and QryCBC
' constructors cast from Me.Table once, right after the base row is built. Getters turn a failed
' cast, such as reading DBNull, into StrongTypingException, so callers test IsXNull before reading
' a column that may be empty.
Option Strict Off
Option Explicit On

Partial Public Class DSPAP
    Inherits Global.System.Data.DataSet
    
    Partial Public Class QryInvestigationMasterRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Asks DataRow.IsNull whether the Patient field holds DBNull, passing the column object
        ''' from tableQryInvestigationMaster instead of a column name, so no name lookup happens. On
        ''' a deleted row the lookup throws instead of returning False, because there is no current
        ''' value to inspect.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPatientNull() As Boolean
            Return Me.IsNull(Me.tableQryInvestigationMaster.PatientColumn)
        End Function
        
        ''' <summary>
        ''' Stores Convert.DBNull, which is DBNull.Value, through the row indexer, so IsPatientNull
        ''' returns True afterwards. The indexer enforces the column's rules: if the column
        ''' disallows nulls this throws NoNullAllowedException. Otherwise an Unchanged row not in an
        ''' edit becomes Modified.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPatientNull()
            Me(Me.tableQryInvestigationMaster.PatientColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True only while Address holds DBNull; an empty string is a value and yields False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddressNull() As Boolean
            Return Me.IsNull(Me.tableQryInvestigationMaster.AddressColumn)
        End Function
        
        ''' <summary>
        ''' Clears Address by storing DBNull; it changes no other column, so any fields built from
        ''' it are left as they are.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddressNull()
            Me(Me.tableQryInvestigationMaster.AddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Dr, Doc and Doctor below are three separate columns, each with its own pair of helpers;
        ''' clearing one leaves the other two untouched and testing one says nothing about the
        ''' others.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDrNull() As Boolean
            Return Me.IsNull(Me.tableQryInvestigationMaster.DrColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull into Dr only; ColumnChanging and ColumnChanged events fire for Dr as for
        ''' any indexer assignment.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDrNull()
            Me(Me.tableQryInvestigationMaster.DrColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests Doc alone, by column object, with the same DataRow.IsNull call as the other
        ''' helpers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDocNull() As Boolean
            Return Me.IsNull(Me.tableQryInvestigationMaster.DocColumn)
        End Function
        
        ''' <summary>
        ''' Clears Doc only; Dr and Doctor keep their values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDocNull()
            Me(Me.tableQryInvestigationMaster.DocColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests Doctor alone; a row can have Doctor null while Dr or Doc hold values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDoctorNull() As Boolean
            Return Me.IsNull(Me.tableQryInvestigationMaster.DoctorColumn)
        End Function
        
        ''' <summary>
        ''' Clears Doctor by storing DBNull through the indexer, subject to that column's
        ''' AllowDBNull setting.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDoctorNull()
            Me(Me.tableQryInvestigationMaster.DoctorColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True when AgeSex holds DBNull; the helper does not look inside the stored value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAgeSexNull() As Boolean
            Return Me.IsNull(Me.tableQryInvestigationMaster.AgeSexColumn)
        End Function
        
        ''' <summary>
        ''' Clears AgeSex as a whole; nothing here splits or rebuilds the value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAgeSexNull()
            Me(Me.tableQryInvestigationMaster.AgeSexColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when SampleType holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSampleTypeNull() As Boolean
            Return Me.IsNull(Me.tableQryInvestigationMaster.SampleTypeColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in SampleType; a caller that later reads the field through a typed getter
        ''' gets StrongTypingException instead of a value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSampleTypeNull()
            Me(Me.tableQryInvestigationMaster.SampleTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when TestName holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTestNameNull() As Boolean
            Return Me.IsNull(Me.tableQryInvestigationMaster.TestNameColumn)
        End Function
        
        ''' <summary>
        ''' Clears TestName by storing DBNull through the indexer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTestNameNull()
            Me(Me.tableQryInvestigationMaster.TestNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when Items holds DBNull; a stored empty value counts as not null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItemsNull() As Boolean
            Return Me.IsNull(Me.tableQryInvestigationMaster.ItemsColumn)
        End Function
        
        ''' <summary>
        ''' Clears Items; no other column is changed to match.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItemsNull()
            Me(Me.tableQryInvestigationMaster.ItemsColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when Remarks holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRemarksNull() As Boolean
            Return Me.IsNull(Me.tableQryInvestigationMaster.RemarksColumn)
        End Function
        
        ''' <summary>
        ''' Clears Remarks by writing DBNull through the row indexer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRemarksNull()
            Me(Me.tableQryInvestigationMaster.RemarksColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' R1 to R5 are five independent columns with one helper pair each. Each method reads or
        ''' writes only the column in its own name, so for example clearing R3 leaves R1, R2, R4 and
        ''' R5 as they were.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsR1Null() As Boolean
            Return Me.IsNull(Me.tableQryInvestigationMaster.R1Column)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in R1 only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetR1Null()
            Me(Me.tableQryInvestigationMaster.R1Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when R2 holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsR2Null() As Boolean
            Return Me.IsNull(Me.tableQryInvestigationMaster.R2Column)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in R2 only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetR2Null()
            Me(Me.tableQryInvestigationMaster.R2Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when R3 holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsR3Null() As Boolean
            Return Me.IsNull(Me.tableQryInvestigationMaster.R3Column)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in R3 only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetR3Null()
            Me(Me.tableQryInvestigationMaster.R3Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when R4 holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsR4Null() As Boolean
            Return Me.IsNull(Me.tableQryInvestigationMaster.R4Column)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in R4 only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetR4Null()
            Me(Me.tableQryInvestigationMaster.R4Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when R5 holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsR5Null() As Boolean
            Return Me.IsNull(Me.tableQryInvestigationMaster.R5Column)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in R5 only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetR5Null()
            Me(Me.tableQryInvestigationMaster.R5Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when Total holds DBNull. Total, Advance, PaybleAmount and Less are not tied
        ''' together by any helper here; clearing one does not clear or recompute another.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalNull() As Boolean
            Return Me.IsNull(Me.tableQryInvestigationMaster.TotalColumn)
        End Function
        
        ''' <summary>
        ''' Clears Total alone. With Total 500 and PaybleAmount 300, for example, after this call
        ''' Total is DBNull and PaybleAmount is still 300.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalNull()
            Me(Me.tableQryInvestigationMaster.TotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when Advance holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAdvanceNull() As Boolean
            Return Me.IsNull(Me.tableQryInvestigationMaster.AdvanceColumn)
        End Function
        
        ''' <summary>
        ''' Clears Advance by storing DBNull; it does not recompute PaybleAmount or Total.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAdvanceNull()
            Me(Me.tableQryInvestigationMaster.AdvanceColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when PaybleAmount holds DBNull; the name is used as it stands in the column and
        ''' both helpers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPaybleAmountNull() As Boolean
            Return Me.IsNull(Me.tableQryInvestigationMaster.PaybleAmountColumn)
        End Function
        
        ''' <summary>
        ''' Clears PaybleAmount by storing DBNull through the indexer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPaybleAmountNull()
            Me(Me.tableQryInvestigationMaster.PaybleAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when FullPaid holds DBNull. Null here is a third state, separate from whatever
        ''' value the column stores otherwise.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFullPaidNull() As Boolean
            Return Me.IsNull(Me.tableQryInvestigationMaster.FullPaidColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in FullPaid; nothing here derives it from the amount columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFullPaidNull()
            Me(Me.tableQryInvestigationMaster.FullPaidColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when Print holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrintNull() As Boolean
            Return Me.IsNull(Me.tableQryInvestigationMaster.PrintColumn)
        End Function
        
        ''' <summary>
        ''' Clears Print by storing DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrintNull()
            Me(Me.tableQryInvestigationMaster.PrintColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when Status holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatusNull() As Boolean
            Return Me.IsNull(Me.tableQryInvestigationMaster.StatusColumn)
        End Function
        
        ''' <summary>
        ''' Clears Status by writing DBNull through the row indexer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatusNull()
            Me(Me.tableQryInvestigationMaster.StatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when Less holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLessNull() As Boolean
            Return Me.IsNull(Me.tableQryInvestigationMaster.LessColumn)
        End Function
        
        ''' <summary>
        ''' Clears Less; Total and PaybleAmount are not adjusted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLessNull()
            Me(Me.tableQryInvestigationMaster.LessColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class QryPAPRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed table this row belongs to, set once by the constructor; every property and null
        ''' helper reads its column objects from here, so it must be assigned before any of them
        ''' runs.
        ''' </summary>
        Private tableQryPAP As QryPAPDataTable
        
        ''' <summary>
        ''' Friend, so rows are made through the table's DataRowBuilder path, for example via
        ''' NewRow, not built directly by callers. Rows of this type are only valid inside a
        ''' QryPAPDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Runs after MyBase.New because the base constructor attaches the row to its table,
            ' and only then does Me.Table return it. If the table is not a QryPAPDataTable, CType
            ' throws InvalidCastException and no row is produced.
            Me.tableQryPAP = CType(Me.Table,QryPAPDataTable)
        End Sub
        
        ''' <summary>
        ''' Reads FirmId as String. When the field holds DBNull, CType throws InvalidCastException,
        ''' and the Catch rethrows it as StrongTypingException with the original as InnerException.
        ''' A new row whose FirmId was never set and has no default value behaves this way.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FirmId() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryPAP.FirmIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FirmId' in table 'QryPAP' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writes through the DataRow indexer, which checks the value against the column's
                ' DataType and constraints and raises the column change events.
                Me(Me.tableQryPAP.FirmIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer column with a lower-case name, matched by idColumn, IsidNull and SetidNull. A
        ''' stored 42 reads back as 42, but DBNull cannot become an Integer and surfaces as
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQryPAP.idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id' in table 'QryPAP' is DBNull.", e)
                End Try
            End Get
            Set
                ' Boxes the Integer and stores it. Any uniqueness or key rule the table puts on
                ' idColumn is checked here, so a duplicate throws at assignment.
                Me(Me.tableQryPAP.idColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' InvNo is read as String; DBNull gives StrongTypingException naming column 'InvNo' and
        ''' table 'QryPAP'.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InvNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryPAP.InvNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InvNo' in table 'QryPAP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryPAP.InvNoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date is a value type, so a missing date has no Nothing form to return. DBNull throws
        ''' StrongTypingException, and IsDatedNull is the only check that avoids it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dated() As Date
            Get
                Try 
                    Return CType(Me(Me.tableQryPAP.DatedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dated' in table 'QryPAP' is DBNull.", e)
                End Try
            End Get
            Set
                ' Stores the Date value as given; the indexer adds no rounding or time-zone
                ' conversion.
                Me(Me.tableQryPAP.DatedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Patient is read as String with the same cast-or-throw rule; this Patient column belongs
        ''' to QryPAP and is separate from QryInvestigationMaster's.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Patient() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryPAP.PatientColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Patient' in table 'QryPAP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryPAP.PatientColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' MicroscopicExam is returned as stored text; DBNull throws StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MicroscopicExam() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryPAP.MicroscopicExamColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MicroscopicExam' in table 'QryPAP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryPAP.MicroscopicExamColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Impression is returned as stored text; test IsImpressionNull first when the field may be
        ''' empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Impression() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryPAP.ImpressionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Impression' in table 'QryPAP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryPAP.ImpressionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns True exactly when the FirmId getter would fail on DBNull, so test this before
        ''' reading FirmId.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFirmIdNull() As Boolean
            Return Me.IsNull(Me.tableQryPAP.FirmIdColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in FirmId; a later read of the FirmId property throws until a value is
        ''' assigned again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFirmIdNull()
            Me(Me.tableQryPAP.FirmIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Because id is an Integer property, this is the only way to tell a missing id from a
        ''' stored number; the getter cannot return a placeholder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidNull() As Boolean
            Return Me.IsNull(Me.tableQryPAP.idColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in id; if idColumn disallows nulls, as key columns do, the indexer throws
        ''' NoNullAllowedException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidNull()
            Me(Me.tableQryPAP.idColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when InvNo holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInvNoNull() As Boolean
            Return Me.IsNull(Me.tableQryPAP.InvNoColumn)
        End Function
        
        ''' <summary>
        ''' Clears InvNo by storing DBNull through the indexer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInvNoNull()
            Me(Me.tableQryPAP.InvNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when Dated holds DBNull; test this before reading Dated, which cannot return an
        ''' empty date.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatedNull() As Boolean
            Return Me.IsNull(Me.tableQryPAP.DatedColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in Dated, after which the Dated getter throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatedNull()
            Me(Me.tableQryPAP.DatedColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when Patient holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPatientNull() As Boolean
            Return Me.IsNull(Me.tableQryPAP.PatientColumn)
        End Function
        
        ''' <summary>
        ''' Clears Patient on this QryPAP row only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPatientNull()
            Me(Me.tableQryPAP.PatientColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when MicroscopicExam holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMicroscopicExamNull() As Boolean
            Return Me.IsNull(Me.tableQryPAP.MicroscopicExamColumn)
        End Function
        
        ''' <summary>
        ''' Clears MicroscopicExam by writing DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMicroscopicExamNull()
            Me(Me.tableQryPAP.MicroscopicExamColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when Impression holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImpressionNull() As Boolean
            Return Me.IsNull(Me.tableQryPAP.ImpressionColumn)
        End Function
        
        ''' <summary>
        ''' Clears Impression; after this the Impression getter throws StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImpressionNull()
            Me(Me.tableQryPAP.ImpressionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class QryCBCRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Same construction order as QryPAPRow. The base DataRow is built first so Me.Table is
        ''' available, and then it is cast to QryCBCDataTable and kept in tableQryCBC for every
        ''' accessor below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableQryCBC = CType(Me.Table,QryCBCDataTable)
        End Sub
        
        ''' <summary>
        ''' Reads FirmId from the QryCBC table; DBNull is turned into StrongTypingException naming
        ''' 'FirmId' and 'QryCBC'.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FirmId() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryCBC.FirmIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FirmId' in table 'QryCBC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryCBC.FirmIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer column named Id with a capital I, matched by IdColumn. A stored 7 reads as 7,
        ''' and DBNull throws StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQryCBC.IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Id' in table 'QryCBC' is DBNull.", e)
                End Try
            End Get
            Set
                ' Boxes the Integer and assigns it through the indexer, where any uniqueness rule
                ' on IdColumn is enforced.
                Me(Me.tableQryCBC.IdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' InvNo read as String; fails with StrongTypingException when the field is DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InvNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryCBC.InvNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InvNo' in table 'QryCBC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryCBC.InvNoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Dated is a Date value, so DBNull cannot be represented and the getter throws instead of
        ''' returning a default date.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dated() As Date
            Get
                Try 
                    Return CType(Me(Me.tableQryCBC.DatedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dated' in table 'QryCBC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryCBC.DatedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Patient on the QryCBC table, read as String under the same DBNull rule.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Patient() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryCBC.PatientColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Patient' in table 'QryCBC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryCBC.PatientColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Erythrocytes and the cell-count properties after it are all typed String, so stored text
        ''' is returned unparsed; a caller doing arithmetic must convert the value itself.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Erythrocytes() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryCBC.ErythrocytesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Erythrocytes' in table 'QryCBC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryCBC.ErythrocytesColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Leucocytes is returned as stored text; DBNull throws StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Leucocytes() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryCBC.LeucocytesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Leucocytes' in table 'QryCBC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryCBC.LeucocytesColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Platelets is returned as stored text under the same DBNull rule.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Platelets() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryCBC.PlateletsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Platelets' in table 'QryCBC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryCBC.PlateletsColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Polymorphs, Lymphocytes, Eosinophils, Monocytes and Basophils are separate String
        ''' columns; assigning one does not update the others or any total.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Polymorphs() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryCBC.PolymorphsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Polymorphs' in table 'QryCBC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryCBC.PolymorphsColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Lymphocytes is read as String; DBNull throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Lymphocytes() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryCBC.LymphocytesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lymphocytes' in table 'QryCBC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryCBC.LymphocytesColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Eosinophils is read as String; DBNull throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Eosinophils() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryCBC.EosinophilsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Eosinophils' in table 'QryCBC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryCBC.EosinophilsColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Monocytes is read as String; DBNull throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Monocytes() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryCBC.MonocytesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Monocytes' in table 'QryCBC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryCBC.MonocytesColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Basophils is read as String; DBNull throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Basophils() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryCBC.BasophilsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Basophils' in table 'QryCBC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryCBC.BasophilsColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ImmatureCells is read as String; the message on failure names column 'ImmatureCells'.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImmatureCells() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryCBC.ImmatureCellsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImmatureCells' in table 'QryCBC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryCBC.ImmatureCellsColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' AbnormalCells is read as String; DBNull throws StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AbnormalCells() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryCBC.AbnormalCellsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AbnormalCells' in table 'QryCBC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryCBC.AbnormalCellsColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Haemoglobin is stored and returned as text, so a value such as "12.5" comes back as that
        ''' string, not as a number.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Haemoglobin() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryCBC.HaemoglobinColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Haemoglobin' in table 'QryCBC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryCBC.HaemoglobinColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' HCT is a String column used as it stands; DBNull throws StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HCT() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryCBC.HCTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HCT' in table 'QryCBC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryCBC.HCTColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' MCV is read as String; the property adds no conversion or range check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MCV() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryCBC.MCVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MCV' in table 'QryCBC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryCBC.MCVColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' MCH is read as String; the property does not derive it from other columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MCH() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryCBC.MCHColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MCH' in table 'QryCBC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryCBC.MCHColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' MCHC is read as String. Nothing here computes it from MCH, HCT or Haemoglobin, so each
        ''' value is whatever was last assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MCHC() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryCBC.MCHCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MCHC' in table 'QryCBC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryCBC.MCHCColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
