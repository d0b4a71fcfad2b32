Partial Public Class DataSetReports
    Inherits Global.System.Data.DataSet
    
    Partial Public Class QryDrugRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _11S() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryDrug._11SColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '11S' in table 'QryDrug' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryDrug._11SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _11R() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryDrug._11RColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '11R' in table 'QryDrug' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryDrug._11RColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _12() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryDrug._12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '12' in table 'QryDrug' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryDrug._12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _12S() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryDrug._12SColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '12S' in table 'QryDrug' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryDrug._12SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _12R() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryDrug._12RColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '12R' in table 'QryDrug' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryDrug._12RColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _13() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryDrug._13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '13' in table 'QryDrug' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryDrug._13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _13S() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryDrug._13SColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '13S' in table 'QryDrug' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryDrug._13SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _13R() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryDrug._13RColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '13R' in table 'QryDrug' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryDrug._13RColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _14() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryDrug._14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '14' in table 'QryDrug' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryDrug._14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _14S() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryDrug._14SColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '14S' in table 'QryDrug' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryDrug._14SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _14R() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryDrug._14RColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '14R' in table 'QryDrug' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryDrug._14RColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _15() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryDrug._15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '15' in table 'QryDrug' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryDrug._15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _15S() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryDrug._15SColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '15S' in table 'QryDrug' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryDrug._15SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _15R() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryDrug._15RColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '15R' in table 'QryDrug' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryDrug._15RColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _16() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryDrug._16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '16' in table 'QryDrug' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryDrug._16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _16S() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryDrug._16SColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '16S' in table 'QryDrug' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryDrug._16SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _16R() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryDrug._16RColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '16R' in table 'QryDrug' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryDrug._16RColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _17() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryDrug._17Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '17' in table 'QryDrug' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryDrug._17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _17S() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryDrug._17SColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '17S' in table 'QryDrug' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryDrug._17SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _17R() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryDrug._17RColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '17R' in table 'QryDrug' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryDrug._17RColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _18() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryDrug._18Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '18' in table 'QryDrug' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryDrug._18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _18S() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryDrug._18SColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '18S' in table 'QryDrug' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryDrug._18SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _18R() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryDrug._18RColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '18R' in table 'QryDrug' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryDrug._18RColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _19() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryDrug._19Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '19' in table 'QryDrug' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryDrug._19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _19S() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryDrug._19SColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '19S' in table 'QryDrug' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryDrug._19SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _19R() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryDrug._19RColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '19R' in table 'QryDrug' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryDrug._19RColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _20() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryDrug._20Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '20' in table 'QryDrug' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryDrug._20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _20S() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryDrug._20SColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '20S' in table 'QryDrug' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryDrug._20SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _20R() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryDrug._20RColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '20R' in table 'QryDrug' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryDrug._20RColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _21() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryDrug._21Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '21' in table 'QryDrug' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryDrug._21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _21S() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryDrug._21SColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '21S' in table 'QryDrug' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryDrug._21SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _21R() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryDrug._21RColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '21R' in table 'QryDrug' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryDrug._21RColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _22() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryDrug._22Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '22' in table 'QryDrug' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryDrug._22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _22S() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryDrug._22SColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '22S' in table 'QryDrug' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryDrug._22SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _22R() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryDrug._22RColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '22R' in table 'QryDrug' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryDrug._22RColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _23() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryDrug._23Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '23' in table 'QryDrug' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryDrug._23Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _23S() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryDrug._23SColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '23S' in table 'QryDrug' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryDrug._23SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _23R() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryDrug._23RColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '23R' in table 'QryDrug' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryDrug._23RColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _24() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryDrug._24Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '24' in table 'QryDrug' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryDrug._24Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _24S() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryDrug._24SColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '24S' in table 'QryDrug' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryDrug._24SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _24R() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryDrug._24RColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '24R' in table 'QryDrug' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryDrug._24RColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _25() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryDrug._25Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '25' in table 'QryDrug' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryDrug._25Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _25S() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryDrug._25SColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '25S' in table 'QryDrug' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryDrug._25SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _25R() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryDrug._25RColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '25R' in table 'QryDrug' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryDrug._25RColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _26() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryDrug._26Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '26' in table 'QryDrug' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryDrug._26Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _26S() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryDrug._26SColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '26S' in table 'QryDrug' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryDrug._26SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _26R() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryDrug._26RColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '26R' in table 'QryDrug' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryDrug._26RColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFirmIdNull() As Boolean
            Return Me.IsNull(Me.tableQryDrug.FirmIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFirmIdNull()
            Me(Me.tableQryDrug.FirmIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIdNull() As Boolean
            Return Me.IsNull(Me.tableQryDrug.IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIdNull()
            Me(Me.tableQryDrug.IdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInvNoNull() As Boolean
            Return Me.IsNull(Me.tableQryDrug.InvNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInvNoNull()
            Me(Me.tableQryDrug.InvNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatedNull() As Boolean
            Return Me.IsNull(Me.tableQryDrug.DatedColumn)
        End Function
        
    End Class
    
End Class
