Partial Public Class DataSet5
    Inherits Global.System.Data.DataSet
    
    Partial Public Class QruDrugMasterRow
        Inherits Global.System.Data.DataRow
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _19S() As String
            Get
                Try 
                    Return CType(Me(Me.tableQruDrugMaster._19SColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '19S' in table 'QruDrugMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQruDrugMaster._19SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _19R() As String
            Get
                Try 
                    Return CType(Me(Me.tableQruDrugMaster._19RColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '19R' in table 'QruDrugMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQruDrugMaster._19RColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _20() As String
            Get
                Try 
                    Return CType(Me(Me.tableQruDrugMaster._20Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '20' in table 'QruDrugMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQruDrugMaster._20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _20S() As String
            Get
                Try 
                    Return CType(Me(Me.tableQruDrugMaster._20SColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '20S' in table 'QruDrugMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQruDrugMaster._20SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _20R() As String
            Get
                Try 
                    Return CType(Me(Me.tableQruDrugMaster._20RColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '20R' in table 'QruDrugMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQruDrugMaster._20RColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _21() As String
            Get
                Try 
                    Return CType(Me(Me.tableQruDrugMaster._21Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '21' in table 'QruDrugMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQruDrugMaster._21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _21S() As String
            Get
                Try 
                    Return CType(Me(Me.tableQruDrugMaster._21SColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '21S' in table 'QruDrugMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQruDrugMaster._21SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _21R() As String
            Get
                Try 
                    Return CType(Me(Me.tableQruDrugMaster._21RColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '21R' in table 'QruDrugMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQruDrugMaster._21RColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _22() As String
            Get
                Try 
                    Return CType(Me(Me.tableQruDrugMaster._22Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '22' in table 'QruDrugMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQruDrugMaster._22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _22S() As String
            Get
                Try 
                    Return CType(Me(Me.tableQruDrugMaster._22SColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '22S' in table 'QruDrugMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQruDrugMaster._22SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _22R() As String
            Get
                Try 
                    Return CType(Me(Me.tableQruDrugMaster._22RColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '22R' in table 'QruDrugMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQruDrugMaster._22RColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _23() As String
            Get
                Try 
                    Return CType(Me(Me.tableQruDrugMaster._23Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '23' in table 'QruDrugMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQruDrugMaster._23Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _23S() As String
            Get
                Try 
                    Return CType(Me(Me.tableQruDrugMaster._23SColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '23S' in table 'QruDrugMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQruDrugMaster._23SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _23R() As String
            Get
                Try 
                    Return CType(Me(Me.tableQruDrugMaster._23RColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '23R' in table 'QruDrugMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQruDrugMaster._23RColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _24() As String
            Get
                Try 
                    Return CType(Me(Me.tableQruDrugMaster._24Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '24' in table 'QruDrugMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQruDrugMaster._24Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _24S() As String
            Get
                Try 
                    Return CType(Me(Me.tableQruDrugMaster._24SColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '24S' in table 'QruDrugMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQruDrugMaster._24SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _24R() As String
            Get
                Try 
                    Return CType(Me(Me.tableQruDrugMaster._24RColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '24R' in table 'QruDrugMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQruDrugMaster._24RColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _25() As String
            Get
                Try 
                    Return CType(Me(Me.tableQruDrugMaster._25Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '25' in table 'QruDrugMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQruDrugMaster._25Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _25S() As String
            Get
                Try 
                    Return CType(Me(Me.tableQruDrugMaster._25SColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '25S' in table 'QruDrugMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQruDrugMaster._25SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _25R() As String
            Get
                Try 
                    Return CType(Me(Me.tableQruDrugMaster._25RColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '25R' in table 'QruDrugMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQruDrugMaster._25RColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _26() As String
            Get
                Try 
                    Return CType(Me(Me.tableQruDrugMaster._26Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '26' in table 'QruDrugMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQruDrugMaster._26Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _26S() As String
            Get
                Try 
                    Return CType(Me(Me.tableQruDrugMaster._26SColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '26S' in table 'QruDrugMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQruDrugMaster._26SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _26R() As String
            Get
                Try 
                    Return CType(Me(Me.tableQruDrugMaster._26RColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '26R' in table 'QruDrugMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQruDrugMaster._26RColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFirmIdNull() As Boolean
            Return Me.IsNull(Me.tableQruDrugMaster.FirmIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFirmIdNull()
            Me(Me.tableQruDrugMaster.FirmIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIdNull() As Boolean
            Return Me.IsNull(Me.tableQruDrugMaster.IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIdNull()
            Me(Me.tableQruDrugMaster.IdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInvNoNull() As Boolean
            Return Me.IsNull(Me.tableQruDrugMaster.InvNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInvNoNull()
            Me(Me.tableQruDrugMaster.InvNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatedNull() As Boolean
            Return Me.IsNull(Me.tableQruDrugMaster.DatedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatedNull()
            Me(Me.tableQruDrugMaster.DatedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPatientNull() As Boolean
            Return Me.IsNull(Me.tableQruDrugMaster.PatientColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPatientNull()
            Me(Me.tableQruDrugMaster.PatientColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCultureNull() As Boolean
            Return Me.IsNull(Me.tableQruDrugMaster.CultureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCultureNull()
            Me(Me.tableQruDrugMaster.CultureColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSlNull() As Boolean
            Return Me.IsNull(Me.tableQruDrugMaster.SlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSlNull()
            Me(Me.tableQruDrugMaster.SlColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOrganismNull() As Boolean
            Return Me.IsNull(Me.tableQruDrugMaster.OrganismColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOrganismNull()
            Me(Me.tableQruDrugMaster.OrganismColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_1Null() As Boolean
            Return Me.IsNull(Me.tableQruDrugMaster._1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_1Null()
            Me(Me.tableQruDrugMaster._1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_1SNull() As Boolean
            Return Me.IsNull(Me.tableQruDrugMaster._1SColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_1SNull()
            Me(Me.tableQruDrugMaster._1SColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_1RNull() As Boolean
            Return Me.IsNull(Me.tableQruDrugMaster._1RColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_1RNull()
            Me(Me.tableQruDrugMaster._1RColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_2Null() As Boolean
            Return Me.IsNull(Me.tableQruDrugMaster._2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_2Null()
            Me(Me.tableQruDrugMaster._2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_2SNull() As Boolean
            Return Me.IsNull(Me.tableQruDrugMaster._2SColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_2SNull()
            Me(Me.tableQruDrugMaster._2SColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_2RNull() As Boolean
            Return Me.IsNull(Me.tableQruDrugMaster._2RColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_2RNull()
            Me(Me.tableQruDrugMaster._2RColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_3Null() As Boolean
            Return Me.IsNull(Me.tableQruDrugMaster._3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_3Null()
            Me(Me.tableQruDrugMaster._3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_3SNull() As Boolean
            Return Me.IsNull(Me.tableQruDrugMaster._3SColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_3SNull()
            Me(Me.tableQruDrugMaster._3SColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_3RNull() As Boolean
            Return Me.IsNull(Me.tableQruDrugMaster._3RColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_3RNull()
            Me(Me.tableQruDrugMaster._3RColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_4Null() As Boolean
            Return Me.IsNull(Me.tableQruDrugMaster._4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_4Null()
            Me(Me.tableQruDrugMaster._4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_4SNull() As Boolean
            Return Me.IsNull(Me.tableQruDrugMaster._4SColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_4SNull()
            Me(Me.tableQruDrugMaster._4SColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_4RNull() As Boolean
            Return Me.IsNull(Me.tableQruDrugMaster._4RColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_4RNull()
            Me(Me.tableQruDrugMaster._4RColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_5Null() As Boolean
            Return Me.IsNull(Me.tableQruDrugMaster._5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_5Null()
            Me(Me.tableQruDrugMaster._5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_5SNull() As Boolean
            Return Me.IsNull(Me.tableQruDrugMaster._5SColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_5SNull()
            Me(Me.tableQruDrugMaster._5SColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_5RNull() As Boolean
            Return Me.IsNull(Me.tableQruDrugMaster._5RColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_5RNull()
            Me(Me.tableQruDrugMaster._5RColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_6Null() As Boolean
            Return Me.IsNull(Me.tableQruDrugMaster._6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_6Null()
            Me(Me.tableQruDrugMaster._6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_6SNull() As Boolean
            Return Me.IsNull(Me.tableQruDrugMaster._6SColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_6SNull()
            Me(Me.tableQruDrugMaster._6SColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_6RNull() As Boolean
            Return Me.IsNull(Me.tableQruDrugMaster._6RColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_6RNull()
            Me(Me.tableQruDrugMaster._6RColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_7Null() As Boolean
            Return Me.IsNull(Me.tableQruDrugMaster._7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_7Null()
            Me(Me.tableQruDrugMaster._7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_7SNull() As Boolean
            Return Me.IsNull(Me.tableQruDrugMaster._7SColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_7SNull()
            Me(Me.tableQruDrugMaster._7SColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_7RNull() As Boolean
            Return Me.IsNull(Me.tableQruDrugMaster._7RColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_7RNull()
            Me(Me.tableQruDrugMaster._7RColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_8Null() As Boolean
            Return Me.IsNull(Me.tableQruDrugMaster._8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_8Null()
            Me(Me.tableQruDrugMaster._8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_8SNull() As Boolean
            Return Me.IsNull(Me.tableQruDrugMaster._8SColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_8SNull()
            Me(Me.tableQruDrugMaster._8SColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_8RNull() As Boolean
            Return Me.IsNull(Me.tableQruDrugMaster._8RColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_8RNull()
            Me(Me.tableQruDrugMaster._8RColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_9Null() As Boolean
            Return Me.IsNull(Me.tableQruDrugMaster._9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_9Null()
            Me(Me.tableQruDrugMaster._9Column) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
