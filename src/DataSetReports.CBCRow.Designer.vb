Partial Public Class DataSetReports
    Inherits Global.System.Data.DataSet
    
    Partial Public Class QryCBCRow
        Inherits Global.System.Data.DataRow
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RDWCV() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryCBC.RDWCVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RDWCV' in table 'QryCBC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryCBC.RDWCVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RDWSD() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryCBC.RDWSDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RDWSD' in table 'QryCBC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryCBC.RDWSDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MPV() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryCBC.MPVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MPV' in table 'QryCBC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryCBC.MPVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PDW() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryCBC.PDWColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PDW' in table 'QryCBC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryCBC.PDWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PCT() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryCBC.PCTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PCT' in table 'QryCBC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryCBC.PCTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Remarkss() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryCBC.RemarkssColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Remarkss' in table 'QryCBC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryCBC.RemarkssColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFirmIdNull() As Boolean
            Return Me.IsNull(Me.tableQryCBC.FirmIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFirmIdNull()
            Me(Me.tableQryCBC.FirmIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIdNull() As Boolean
            Return Me.IsNull(Me.tableQryCBC.IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIdNull()
            Me(Me.tableQryCBC.IdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInvNoNull() As Boolean
            Return Me.IsNull(Me.tableQryCBC.InvNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInvNoNull()
            Me(Me.tableQryCBC.InvNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatedNull() As Boolean
            Return Me.IsNull(Me.tableQryCBC.DatedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatedNull()
            Me(Me.tableQryCBC.DatedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPatientNull() As Boolean
            Return Me.IsNull(Me.tableQryCBC.PatientColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPatientNull()
            Me(Me.tableQryCBC.PatientColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsErythrocytesNull() As Boolean
            Return Me.IsNull(Me.tableQryCBC.ErythrocytesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetErythrocytesNull()
            Me(Me.tableQryCBC.ErythrocytesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLeucocytesNull() As Boolean
            Return Me.IsNull(Me.tableQryCBC.LeucocytesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLeucocytesNull()
            Me(Me.tableQryCBC.LeucocytesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPlateletsNull() As Boolean
            Return Me.IsNull(Me.tableQryCBC.PlateletsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPlateletsNull()
            Me(Me.tableQryCBC.PlateletsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPolymorphsNull() As Boolean
            Return Me.IsNull(Me.tableQryCBC.PolymorphsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPolymorphsNull()
            Me(Me.tableQryCBC.PolymorphsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLymphocytesNull() As Boolean
            Return Me.IsNull(Me.tableQryCBC.LymphocytesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLymphocytesNull()
            Me(Me.tableQryCBC.LymphocytesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEosinophilsNull() As Boolean
            Return Me.IsNull(Me.tableQryCBC.EosinophilsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEosinophilsNull()
            Me(Me.tableQryCBC.EosinophilsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMonocytesNull() As Boolean
            Return Me.IsNull(Me.tableQryCBC.MonocytesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMonocytesNull()
            Me(Me.tableQryCBC.MonocytesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBasophilsNull() As Boolean
            Return Me.IsNull(Me.tableQryCBC.BasophilsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBasophilsNull()
            Me(Me.tableQryCBC.BasophilsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImmatureCellsNull() As Boolean
            Return Me.IsNull(Me.tableQryCBC.ImmatureCellsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImmatureCellsNull()
            Me(Me.tableQryCBC.ImmatureCellsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAbnormalCellsNull() As Boolean
            Return Me.IsNull(Me.tableQryCBC.AbnormalCellsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAbnormalCellsNull()
            Me(Me.tableQryCBC.AbnormalCellsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHaemoglobinNull() As Boolean
            Return Me.IsNull(Me.tableQryCBC.HaemoglobinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHaemoglobinNull()
            Me(Me.tableQryCBC.HaemoglobinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHCTNull() As Boolean
            Return Me.IsNull(Me.tableQryCBC.HCTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHCTNull()
            Me(Me.tableQryCBC.HCTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMCVNull() As Boolean
            Return Me.IsNull(Me.tableQryCBC.MCVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMCVNull()
            Me(Me.tableQryCBC.MCVColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMCHNull() As Boolean
            Return Me.IsNull(Me.tableQryCBC.MCHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMCHNull()
            Me(Me.tableQryCBC.MCHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMCHCNull() As Boolean
            Return Me.IsNull(Me.tableQryCBC.MCHCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMCHCNull()
            Me(Me.tableQryCBC.MCHCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRDWCVNull() As Boolean
            Return Me.IsNull(Me.tableQryCBC.RDWCVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRDWCVNull()
            Me(Me.tableQryCBC.RDWCVColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRDWSDNull() As Boolean
            Return Me.IsNull(Me.tableQryCBC.RDWSDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRDWSDNull()
            Me(Me.tableQryCBC.RDWSDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMPVNull() As Boolean
            Return Me.IsNull(Me.tableQryCBC.MPVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMPVNull()
            Me(Me.tableQryCBC.MPVColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPDWNull() As Boolean
            Return Me.IsNull(Me.tableQryCBC.PDWColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPDWNull()
            Me(Me.tableQryCBC.PDWColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPCTNull() As Boolean
            Return Me.IsNull(Me.tableQryCBC.PCTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPCTNull()
            Me(Me.tableQryCBC.PCTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRemarkssNull() As Boolean
            Return Me.IsNull(Me.tableQryCBC.RemarkssColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRemarkssNull()
            Me(Me.tableQryCBC.RemarkssColumn) = Global.System.Convert.DBNull
        End Sub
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
        
    End Class
    
End Class
