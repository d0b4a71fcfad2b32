Partial Public Class DataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class QruDrugMasterRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _3R() As String
            Get
                Try 
                    Return CType(Me(Me.tableQruDrugMaster._3RColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '3R' in table 'QruDrugMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQruDrugMaster._3RColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _4() As String
            Get
                Try 
                    Return CType(Me(Me.tableQruDrugMaster._4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '4' in table 'QruDrugMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQruDrugMaster._4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _4S() As String
            Get
                Try 
                    Return CType(Me(Me.tableQruDrugMaster._4SColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '4S' in table 'QruDrugMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQruDrugMaster._4SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _4R() As String
            Get
                Try 
                    Return CType(Me(Me.tableQruDrugMaster._4RColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '4R' in table 'QruDrugMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQruDrugMaster._4RColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _5() As String
            Get
                Try 
                    Return CType(Me(Me.tableQruDrugMaster._5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '5' in table 'QruDrugMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQruDrugMaster._5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _5S() As String
            Get
                Try 
                    Return CType(Me(Me.tableQruDrugMaster._5SColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '5S' in table 'QruDrugMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQruDrugMaster._5SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _5R() As String
            Get
                Try 
                    Return CType(Me(Me.tableQruDrugMaster._5RColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '5R' in table 'QruDrugMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQruDrugMaster._5RColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _6() As String
            Get
                Try 
                    Return CType(Me(Me.tableQruDrugMaster._6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '6' in table 'QruDrugMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQruDrugMaster._6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _6S() As String
            Get
                Try 
                    Return CType(Me(Me.tableQruDrugMaster._6SColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '6S' in table 'QruDrugMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQruDrugMaster._6SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _6R() As String
            Get
                Try 
                    Return CType(Me(Me.tableQruDrugMaster._6RColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '6R' in table 'QruDrugMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQruDrugMaster._6RColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _7() As String
            Get
                Try 
                    Return CType(Me(Me.tableQruDrugMaster._7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '7' in table 'QruDrugMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQruDrugMaster._7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _7S() As String
            Get
                Try 
                    Return CType(Me(Me.tableQruDrugMaster._7SColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '7S' in table 'QruDrugMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQruDrugMaster._7SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _7R() As String
            Get
                Try 
                    Return CType(Me(Me.tableQruDrugMaster._7RColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '7R' in table 'QruDrugMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQruDrugMaster._7RColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _8() As String
            Get
                Try 
                    Return CType(Me(Me.tableQruDrugMaster._8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '8' in table 'QruDrugMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQruDrugMaster._8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _8S() As String
            Get
                Try 
                    Return CType(Me(Me.tableQruDrugMaster._8SColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '8S' in table 'QruDrugMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQruDrugMaster._8SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _8R() As String
            Get
                Try 
                    Return CType(Me(Me.tableQruDrugMaster._8RColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '8R' in table 'QruDrugMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQruDrugMaster._8RColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _9() As String
            Get
                Try 
                    Return CType(Me(Me.tableQruDrugMaster._9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '9' in table 'QruDrugMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQruDrugMaster._9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _9S() As String
            Get
                Try 
                    Return CType(Me(Me.tableQruDrugMaster._9SColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '9S' in table 'QruDrugMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQruDrugMaster._9SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _9R() As String
            Get
                Try 
                    Return CType(Me(Me.tableQruDrugMaster._9RColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '9R' in table 'QruDrugMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQruDrugMaster._9RColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _10() As String
            Get
                Try 
                    Return CType(Me(Me.tableQruDrugMaster._10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '10' in table 'QruDrugMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQruDrugMaster._10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _10S() As String
            Get
                Try 
                    Return CType(Me(Me.tableQruDrugMaster._10SColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '10S' in table 'QruDrugMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQruDrugMaster._10SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _10R() As String
            Get
                Try 
                    Return CType(Me(Me.tableQruDrugMaster._10RColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '10R' in table 'QruDrugMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQruDrugMaster._10RColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _11() As String
            Get
                Try 
                    Return CType(Me(Me.tableQruDrugMaster._11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '11' in table 'QruDrugMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQruDrugMaster._11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _11S() As String
            Get
                Try 
                    Return CType(Me(Me.tableQruDrugMaster._11SColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '11S' in table 'QruDrugMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQruDrugMaster._11SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _11R() As String
            Get
                Try 
                    Return CType(Me(Me.tableQruDrugMaster._11RColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '11R' in table 'QruDrugMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQruDrugMaster._11RColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _12() As String
            Get
                Try 
                    Return CType(Me(Me.tableQruDrugMaster._12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '12' in table 'QruDrugMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQruDrugMaster._12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _12S() As String
            Get
                Try 
                    Return CType(Me(Me.tableQruDrugMaster._12SColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '12S' in table 'QruDrugMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQruDrugMaster._12SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _12R() As String
            Get
                Try 
                    Return CType(Me(Me.tableQruDrugMaster._12RColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '12R' in table 'QruDrugMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQruDrugMaster._12RColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _13() As String
            Get
                Try 
                    Return CType(Me(Me.tableQruDrugMaster._13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '13' in table 'QruDrugMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQruDrugMaster._13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _13S() As String
            Get
                Try 
                    Return CType(Me(Me.tableQruDrugMaster._13SColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '13S' in table 'QruDrugMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQruDrugMaster._13SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _13R() As String
            Get
                Try 
                    Return CType(Me(Me.tableQruDrugMaster._13RColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '13R' in table 'QruDrugMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQruDrugMaster._13RColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _14() As String
            Get
                Try 
                    Return CType(Me(Me.tableQruDrugMaster._14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '14' in table 'QruDrugMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQruDrugMaster._14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _14S() As String
            Get
                Try 
                    Return CType(Me(Me.tableQruDrugMaster._14SColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '14S' in table 'QruDrugMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQruDrugMaster._14SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _14R() As String
            Get
                Try 
                    Return CType(Me(Me.tableQruDrugMaster._14RColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '14R' in table 'QruDrugMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQruDrugMaster._14RColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _15() As String
            Get
                Try 
                    Return CType(Me(Me.tableQruDrugMaster._15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '15' in table 'QruDrugMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQruDrugMaster._15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _15S() As String
            Get
                Try 
                    Return CType(Me(Me.tableQruDrugMaster._15SColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '15S' in table 'QruDrugMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQruDrugMaster._15SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _15R() As String
            Get
                Try 
                    Return CType(Me(Me.tableQruDrugMaster._15RColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '15R' in table 'QruDrugMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQruDrugMaster._15RColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _16() As String
            Get
                Try 
                    Return CType(Me(Me.tableQruDrugMaster._16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '16' in table 'QruDrugMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQruDrugMaster._16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _16S() As String
            Get
                Try 
                    Return CType(Me(Me.tableQruDrugMaster._16SColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '16S' in table 'QruDrugMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQruDrugMaster._16SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _16R() As String
            Get
                Try 
                    Return CType(Me(Me.tableQruDrugMaster._16RColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '16R' in table 'QruDrugMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQruDrugMaster._16RColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _17() As String
            Get
                Try 
                    Return CType(Me(Me.tableQruDrugMaster._17Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '17' in table 'QruDrugMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQruDrugMaster._17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _17S() As String
            Get
                Try 
                    Return CType(Me(Me.tableQruDrugMaster._17SColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '17S' in table 'QruDrugMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQruDrugMaster._17SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _17R() As String
            Get
                Try 
                    Return CType(Me(Me.tableQruDrugMaster._17RColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '17R' in table 'QruDrugMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQruDrugMaster._17RColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _18() As String
            Get
                Try 
                    Return CType(Me(Me.tableQruDrugMaster._18Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '18' in table 'QruDrugMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQruDrugMaster._18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _18S() As String
            Get
                Try 
                    Return CType(Me(Me.tableQruDrugMaster._18SColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '18S' in table 'QruDrugMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQruDrugMaster._18SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _18R() As String
            Get
                Try 
                    Return CType(Me(Me.tableQruDrugMaster._18RColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '18R' in table 'QruDrugMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQruDrugMaster._18RColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _19() As String
            Get
                Try 
                    Return CType(Me(Me.tableQruDrugMaster._19Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '19' in table 'QruDrugMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQruDrugMaster._19Column) = value
            End Set
        End Property
        
    End Class
    
End Class
