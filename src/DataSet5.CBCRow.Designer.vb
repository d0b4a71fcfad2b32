Option Strict Off
Option Explicit On

Partial Public Class DataSet5
    Inherits Global.System.Data.DataSet
    
    Partial Public Class QryCBCRow
        Inherits Global.System.Data.DataRow
        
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
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class QryCompanyRow
        Inherits Global.System.Data.DataRow
        
        Private tableQryCompany As QryCompanyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableQryCompany = CType(Me.Table,QryCompanyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FirmId() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryCompany.FirmIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FirmId' in table 'QryCompany' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryCompany.FirmIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FirmCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryCompany.FirmCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FirmCode' in table 'QryCompany' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryCompany.FirmCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FirmName() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryCompany.FirmNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FirmName' in table 'QryCompany' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryCompany.FirmNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prefix() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryCompany.PrefixColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Prefix' in table 'QryCompany' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryCompany.PrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Proprietor() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryCompany.ProprietorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Proprietor' in table 'QryCompany' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryCompany.ProprietorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Partner() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryCompany.PartnerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Partner' in table 'QryCompany' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryCompany.PartnerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address1() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryCompany.Address1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address1' in table 'QryCompany' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryCompany.Address1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address2() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryCompany.Address2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address2' in table 'QryCompany' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryCompany.Address2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property City() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryCompany.CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'City' in table 'QryCompany' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryCompany.CityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Distric() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryCompany.DistricColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Distric' in table 'QryCompany' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryCompany.DistricColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property State() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryCompany.StateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'State' in table 'QryCompany' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryCompany.StateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pincode() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryCompany.PincodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pincode' in table 'QryCompany' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryCompany.PincodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TinNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryCompany.TinNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TinNo' in table 'QryCompany' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryCompany.TinNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CstNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryCompany.CstNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CstNo' in table 'QryCompany' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryCompany.CstNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PhoneNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryCompany.PhoneNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PhoneNo' in table 'QryCompany' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryCompany.PhoneNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MobileNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryCompany.MobileNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MobileNo' in table 'QryCompany' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryCompany.MobileNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DlNo1() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryCompany.DlNo1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DlNo1' in table 'QryCompany' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryCompany.DlNo1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DlNo2() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryCompany.DlNo2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DlNo2' in table 'QryCompany' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryCompany.DlNo2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FaxNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryCompany.FaxNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FaxNo' in table 'QryCompany' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryCompany.FaxNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmailId() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryCompany.EmailIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmailId' in table 'QryCompany' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryCompany.EmailIdColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
