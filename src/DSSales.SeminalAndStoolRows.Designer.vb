Option Strict Off
Option Explicit On

Partial Public Class DSSales
    Inherits Global.System.Data.DataSet
    
    Partial Public Class QrySeminalFluidRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Patient() As String
            Get
                Try 
                    Return CType(Me(Me.tableQrySeminalFluid.PatientColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Patient' in table 'QrySeminalFluid' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQrySeminalFluid.PatientColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ExamAfter() As String
            Get
                Try 
                    Return CType(Me(Me.tableQrySeminalFluid.ExamAfterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExamAfter' in table 'QrySeminalFluid' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQrySeminalFluid.ExamAfterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Quantity() As String
            Get
                Try 
                    Return CType(Me(Me.tableQrySeminalFluid.QuantityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Quantity' in table 'QrySeminalFluid' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQrySeminalFluid.QuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Colour() As String
            Get
                Try 
                    Return CType(Me(Me.tableQrySeminalFluid.ColourColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Colour' in table 'QrySeminalFluid' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQrySeminalFluid.ColourColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Consistency() As String
            Get
                Try 
                    Return CType(Me(Me.tableQrySeminalFluid.ConsistencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Consistency' in table 'QrySeminalFluid' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQrySeminalFluid.ConsistencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Odour() As String
            Get
                Try 
                    Return CType(Me(Me.tableQrySeminalFluid.OdourColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Odour' in table 'QrySeminalFluid' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQrySeminalFluid.OdourColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Reaction() As String
            Get
                Try 
                    Return CType(Me(Me.tableQrySeminalFluid.ReactionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Reaction' in table 'QrySeminalFluid' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQrySeminalFluid.ReactionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalCount() As String
            Get
                Try 
                    Return CType(Me(Me.tableQrySeminalFluid.TotalCountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalCount' in table 'QrySeminalFluid' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQrySeminalFluid.TotalCountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Motility() As String
            Get
                Try 
                    Return CType(Me(Me.tableQrySeminalFluid.MotilityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Motility' in table 'QrySeminalFluid' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQrySeminalFluid.MotilityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sluggish() As String
            Get
                Try 
                    Return CType(Me(Me.tableQrySeminalFluid.SluggishColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sluggish' in table 'QrySeminalFluid' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQrySeminalFluid.SluggishColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dead() As String
            Get
                Try 
                    Return CType(Me(Me.tableQrySeminalFluid.DeadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dead' in table 'QrySeminalFluid' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQrySeminalFluid.DeadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Wbc() As String
            Get
                Try 
                    Return CType(Me(Me.tableQrySeminalFluid.WbcColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Wbc' in table 'QrySeminalFluid' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQrySeminalFluid.WbcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Remarks1() As String
            Get
                Try 
                    Return CType(Me(Me.tableQrySeminalFluid.Remarks1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Remarks1' in table 'QrySeminalFluid' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQrySeminalFluid.Remarks1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInvNoNull() As Boolean
            Return Me.IsNull(Me.tableQrySeminalFluid.InvNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInvNoNull()
            Me(Me.tableQrySeminalFluid.InvNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIdNull() As Boolean
            Return Me.IsNull(Me.tableQrySeminalFluid.IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIdNull()
            Me(Me.tableQrySeminalFluid.IdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatedNull() As Boolean
            Return Me.IsNull(Me.tableQrySeminalFluid.DatedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatedNull()
            Me(Me.tableQrySeminalFluid.DatedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPatientNull() As Boolean
            Return Me.IsNull(Me.tableQrySeminalFluid.PatientColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPatientNull()
            Me(Me.tableQrySeminalFluid.PatientColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExamAfterNull() As Boolean
            Return Me.IsNull(Me.tableQrySeminalFluid.ExamAfterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExamAfterNull()
            Me(Me.tableQrySeminalFluid.ExamAfterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQuantityNull() As Boolean
            Return Me.IsNull(Me.tableQrySeminalFluid.QuantityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQuantityNull()
            Me(Me.tableQrySeminalFluid.QuantityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColourNull() As Boolean
            Return Me.IsNull(Me.tableQrySeminalFluid.ColourColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColourNull()
            Me(Me.tableQrySeminalFluid.ColourColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsConsistencyNull() As Boolean
            Return Me.IsNull(Me.tableQrySeminalFluid.ConsistencyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetConsistencyNull()
            Me(Me.tableQrySeminalFluid.ConsistencyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOdourNull() As Boolean
            Return Me.IsNull(Me.tableQrySeminalFluid.OdourColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOdourNull()
            Me(Me.tableQrySeminalFluid.OdourColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReactionNull() As Boolean
            Return Me.IsNull(Me.tableQrySeminalFluid.ReactionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReactionNull()
            Me(Me.tableQrySeminalFluid.ReactionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalCountNull() As Boolean
            Return Me.IsNull(Me.tableQrySeminalFluid.TotalCountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalCountNull()
            Me(Me.tableQrySeminalFluid.TotalCountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMotilityNull() As Boolean
            Return Me.IsNull(Me.tableQrySeminalFluid.MotilityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMotilityNull()
            Me(Me.tableQrySeminalFluid.MotilityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSluggishNull() As Boolean
            Return Me.IsNull(Me.tableQrySeminalFluid.SluggishColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSluggishNull()
            Me(Me.tableQrySeminalFluid.SluggishColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDeadNull() As Boolean
            Return Me.IsNull(Me.tableQrySeminalFluid.DeadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDeadNull()
            Me(Me.tableQrySeminalFluid.DeadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWbcNull() As Boolean
            Return Me.IsNull(Me.tableQrySeminalFluid.WbcColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWbcNull()
            Me(Me.tableQrySeminalFluid.WbcColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRemarks1Null() As Boolean
            Return Me.IsNull(Me.tableQrySeminalFluid.Remarks1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRemarks1Null()
            Me(Me.tableQrySeminalFluid.Remarks1Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class QryStoolMasterRow
        Inherits Global.System.Data.DataRow
        
        Private tableQryStoolMaster As QryStoolMasterDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableQryStoolMaster = CType(Me.Table,QryStoolMasterDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQryStoolMaster.IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Id' in table 'QryStoolMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryStoolMaster.IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InvNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryStoolMaster.InvNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InvNo' in table 'QryStoolMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryStoolMaster.InvNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dated() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryStoolMaster.DatedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dated' in table 'QryStoolMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryStoolMaster.DatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Patient() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryStoolMaster.PatientColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Patient' in table 'QryStoolMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryStoolMaster.PatientColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Result() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryStoolMaster.ResultColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Result' in table 'QryStoolMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryStoolMaster.ResultColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Naked() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryStoolMaster.NakedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Naked' in table 'QryStoolMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryStoolMaster.NakedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Consistency() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryStoolMaster.ConsistencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Consistency' in table 'QryStoolMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryStoolMaster.ConsistencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Reaction() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryStoolMaster.ReactionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Reaction' in table 'QryStoolMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryStoolMaster.ReactionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Entamoeba() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryStoolMaster.EntamoebaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Entamoeba' in table 'QryStoolMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryStoolMaster.EntamoebaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Giardia() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryStoolMaster.GiardiaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Giardia' in table 'QryStoolMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryStoolMaster.GiardiaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Others() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryStoolMaster.OthersColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Others' in table 'QryStoolMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryStoolMaster.OthersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Hook() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryStoolMaster.HookColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hook' in table 'QryStoolMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryStoolMaster.HookColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Round() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryStoolMaster.RoundColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Round' in table 'QryStoolMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryStoolMaster.RoundColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Thread() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryStoolMaster.ThreadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Thread' in table 'QryStoolMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryStoolMaster.ThreadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tape() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryStoolMaster.TapeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tape' in table 'QryStoolMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryStoolMaster.TapeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Others2() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryStoolMaster.Others2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Others2' in table 'QryStoolMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryStoolMaster.Others2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Occult() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryStoolMaster.OccultColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Occult' in table 'QryStoolMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryStoolMaster.OccultColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CellularElements() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryStoolMaster.CellularElementsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CellularElements' in table 'QryStoolMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryStoolMaster.CellularElementsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Others3() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryStoolMaster.Others3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Others3' in table 'QryStoolMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryStoolMaster.Others3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Remarks1() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryStoolMaster.Remarks1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Remarks1' in table 'QryStoolMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryStoolMaster.Remarks1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIdNull() As Boolean
            Return Me.IsNull(Me.tableQryStoolMaster.IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIdNull()
            Me(Me.tableQryStoolMaster.IdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInvNoNull() As Boolean
            Return Me.IsNull(Me.tableQryStoolMaster.InvNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInvNoNull()
            Me(Me.tableQryStoolMaster.InvNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatedNull() As Boolean
            Return Me.IsNull(Me.tableQryStoolMaster.DatedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatedNull()
            Me(Me.tableQryStoolMaster.DatedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPatientNull() As Boolean
            Return Me.IsNull(Me.tableQryStoolMaster.PatientColumn)
        End Function
        
    End Class
    
End Class
