Option Strict Off
Option Explicit On

Partial Public Class DataSetReports
    Inherits Global.System.Data.DataSet
    
    Partial Public Class QryStoolMasterRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOthersNull()
            Me(Me.tableQryStoolMaster.OthersColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHookNull() As Boolean
            Return Me.IsNull(Me.tableQryStoolMaster.HookColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHookNull()
            Me(Me.tableQryStoolMaster.HookColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRoundNull() As Boolean
            Return Me.IsNull(Me.tableQryStoolMaster.RoundColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRoundNull()
            Me(Me.tableQryStoolMaster.RoundColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsThreadNull() As Boolean
            Return Me.IsNull(Me.tableQryStoolMaster.ThreadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetThreadNull()
            Me(Me.tableQryStoolMaster.ThreadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTapeNull() As Boolean
            Return Me.IsNull(Me.tableQryStoolMaster.TapeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTapeNull()
            Me(Me.tableQryStoolMaster.TapeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOthers2Null() As Boolean
            Return Me.IsNull(Me.tableQryStoolMaster.Others2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOthers2Null()
            Me(Me.tableQryStoolMaster.Others2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOccultNull() As Boolean
            Return Me.IsNull(Me.tableQryStoolMaster.OccultColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOccultNull()
            Me(Me.tableQryStoolMaster.OccultColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCellularElementsNull() As Boolean
            Return Me.IsNull(Me.tableQryStoolMaster.CellularElementsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCellularElementsNull()
            Me(Me.tableQryStoolMaster.CellularElementsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOthers3Null() As Boolean
            Return Me.IsNull(Me.tableQryStoolMaster.Others3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOthers3Null()
            Me(Me.tableQryStoolMaster.Others3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRemarks1Null() As Boolean
            Return Me.IsNull(Me.tableQryStoolMaster.Remarks1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRemarks1Null()
            Me(Me.tableQryStoolMaster.Remarks1Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class QrySplReportRow
        Inherits Global.System.Data.DataRow
        
        Private tableQrySplReport As QrySplReportDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableQrySplReport = CType(Me.Table,QrySplReportDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Groupp() As String
            Get
                Try 
                    Return CType(Me(Me.tableQrySplReport.GrouppColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Groupp' in table 'QrySplReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQrySplReport.GrouppColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Header() As String
            Get
                Try 
                    Return CType(Me(Me.tableQrySplReport.HeaderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Header' in table 'QrySplReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQrySplReport.HeaderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGrouppNull() As Boolean
            Return Me.IsNull(Me.tableQrySplReport.GrouppColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGrouppNull()
            Me(Me.tableQrySplReport.GrouppColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHeaderNull() As Boolean
            Return Me.IsNull(Me.tableQrySplReport.HeaderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHeaderNull()
            Me(Me.tableQrySplReport.HeaderColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class QrySeminalFluidRow
        Inherits Global.System.Data.DataRow
        
        Private tableQrySeminalFluid As QrySeminalFluidDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableQrySeminalFluid = CType(Me.Table,QrySeminalFluidDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FirmId() As String
            Get
                Try 
                    Return CType(Me(Me.tableQrySeminalFluid.FirmIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FirmId' in table 'QrySeminalFluid' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQrySeminalFluid.FirmIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQrySeminalFluid.IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Id' in table 'QrySeminalFluid' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQrySeminalFluid.IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InvNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableQrySeminalFluid.InvNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InvNo' in table 'QrySeminalFluid' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQrySeminalFluid.InvNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dated() As Date
            Get
                Try 
                    Return CType(Me(Me.tableQrySeminalFluid.DatedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dated' in table 'QrySeminalFluid' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQrySeminalFluid.DatedColumn) = value
            End Set
        End Property
        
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
        Public Property Aetive() As String
            Get
                Try 
                    Return CType(Me(Me.tableQrySeminalFluid.AetiveColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Aetive' in table 'QrySeminalFluid' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQrySeminalFluid.AetiveColumn) = value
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
        Public Function IsFirmIdNull() As Boolean
            Return Me.IsNull(Me.tableQrySeminalFluid.FirmIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFirmIdNull()
            Me(Me.tableQrySeminalFluid.FirmIdColumn) = Global.System.Convert.DBNull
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
        Public Function IsInvNoNull() As Boolean
            Return Me.IsNull(Me.tableQrySeminalFluid.InvNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInvNoNull()
            Me(Me.tableQrySeminalFluid.InvNoColumn) = Global.System.Convert.DBNull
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
        Public Function IsAetiveNull() As Boolean
            Return Me.IsNull(Me.tableQrySeminalFluid.AetiveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAetiveNull()
            Me(Me.tableQrySeminalFluid.AetiveColumn) = Global.System.Convert.DBNull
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
    Partial Public Class QryPAPRow
        Inherits Global.System.Data.DataRow
        
        Private tableQryPAP As QryPAPDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableQryPAP = CType(Me.Table,QryPAPDataTable)
        End Sub
        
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
                Me(Me.tableQryPAP.FirmIdColumn) = value
            End Set
        End Property
        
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
                Me(Me.tableQryPAP.idColumn) = value
            End Set
        End Property
        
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
                Me(Me.tableQryPAP.DatedColumn) = value
            End Set
        End Property
        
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
    End Class
    
End Class
