Partial Public Class DataSetReports
    Inherits Global.System.Data.DataSet
    
    Partial Public Class QryFNACRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Aspirate() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryFNAC.AspirateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Aspirate' in table 'QryFNAC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryFNAC.AspirateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MicroscopicExam() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryFNAC.MicroscopicExamColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MicroscopicExam' in table 'QryFNAC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryFNAC.MicroscopicExamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Impression() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryFNAC.ImpressionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Impression' in table 'QryFNAC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryFNAC.ImpressionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFirmIdNull() As Boolean
            Return Me.IsNull(Me.tableQryFNAC.FirmIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFirmIdNull()
            Me(Me.tableQryFNAC.FirmIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidNull() As Boolean
            Return Me.IsNull(Me.tableQryFNAC.idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidNull()
            Me(Me.tableQryFNAC.idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInvNoNull() As Boolean
            Return Me.IsNull(Me.tableQryFNAC.InvNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInvNoNull()
            Me(Me.tableQryFNAC.InvNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatedNull() As Boolean
            Return Me.IsNull(Me.tableQryFNAC.DatedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatedNull()
            Me(Me.tableQryFNAC.DatedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPatientNull() As Boolean
            Return Me.IsNull(Me.tableQryFNAC.PatientColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPatientNull()
            Me(Me.tableQryFNAC.PatientColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSiteNull() As Boolean
            Return Me.IsNull(Me.tableQryFNAC.SiteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSiteNull()
            Me(Me.tableQryFNAC.SiteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAspirateNull() As Boolean
            Return Me.IsNull(Me.tableQryFNAC.AspirateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAspirateNull()
            Me(Me.tableQryFNAC.AspirateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMicroscopicExamNull() As Boolean
            Return Me.IsNull(Me.tableQryFNAC.MicroscopicExamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMicroscopicExamNull()
            Me(Me.tableQryFNAC.MicroscopicExamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImpressionNull() As Boolean
            Return Me.IsNull(Me.tableQryFNAC.ImpressionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImpressionNull()
            Me(Me.tableQryFNAC.ImpressionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class QryDrugRow
        Inherits Global.System.Data.DataRow
        
        Private tableQryDrug As QryDrugDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableQryDrug = CType(Me.Table,QryDrugDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FirmId() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryDrug.FirmIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FirmId' in table 'QryDrug' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryDrug.FirmIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQryDrug.IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Id' in table 'QryDrug' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryDrug.IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InvNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryDrug.InvNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InvNo' in table 'QryDrug' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryDrug.InvNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dated() As Date
            Get
                Try 
                    Return CType(Me(Me.tableQryDrug.DatedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dated' in table 'QryDrug' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryDrug.DatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Patient() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryDrug.PatientColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Patient' in table 'QryDrug' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryDrug.PatientColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Culture() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryDrug.CultureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Culture' in table 'QryDrug' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryDrug.CultureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sl() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQryDrug.SlColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sl' in table 'QryDrug' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryDrug.SlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Organism() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryDrug.OrganismColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Organism' in table 'QryDrug' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryDrug.OrganismColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _1() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryDrug._1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '1' in table 'QryDrug' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryDrug._1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _1S() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryDrug._1SColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '1S' in table 'QryDrug' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryDrug._1SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _1R() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryDrug._1RColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '1R' in table 'QryDrug' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryDrug._1RColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _2() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryDrug._2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '2' in table 'QryDrug' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryDrug._2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _2S() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryDrug._2SColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '2S' in table 'QryDrug' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryDrug._2SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _2R() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryDrug._2RColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '2R' in table 'QryDrug' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryDrug._2RColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _3() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryDrug._3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '3' in table 'QryDrug' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryDrug._3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _3S() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryDrug._3SColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '3S' in table 'QryDrug' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryDrug._3SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _3R() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryDrug._3RColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '3R' in table 'QryDrug' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryDrug._3RColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _4() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryDrug._4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '4' in table 'QryDrug' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryDrug._4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _4S() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryDrug._4SColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '4S' in table 'QryDrug' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryDrug._4SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _4R() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryDrug._4RColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '4R' in table 'QryDrug' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryDrug._4RColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _5() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryDrug._5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '5' in table 'QryDrug' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryDrug._5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _5S() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryDrug._5SColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '5S' in table 'QryDrug' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryDrug._5SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _5R() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryDrug._5RColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '5R' in table 'QryDrug' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryDrug._5RColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _6() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryDrug._6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '6' in table 'QryDrug' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryDrug._6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _6S() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryDrug._6SColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '6S' in table 'QryDrug' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryDrug._6SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _6R() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryDrug._6RColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '6R' in table 'QryDrug' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryDrug._6RColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _7() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryDrug._7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '7' in table 'QryDrug' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryDrug._7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _7S() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryDrug._7SColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '7S' in table 'QryDrug' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryDrug._7SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _7R() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryDrug._7RColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '7R' in table 'QryDrug' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryDrug._7RColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _8() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryDrug._8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '8' in table 'QryDrug' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryDrug._8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _8S() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryDrug._8SColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '8S' in table 'QryDrug' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryDrug._8SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _8R() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryDrug._8RColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '8R' in table 'QryDrug' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryDrug._8RColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _9() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryDrug._9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '9' in table 'QryDrug' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryDrug._9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _9S() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryDrug._9SColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '9S' in table 'QryDrug' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryDrug._9SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _9R() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryDrug._9RColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '9R' in table 'QryDrug' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryDrug._9RColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _10() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryDrug._10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '10' in table 'QryDrug' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryDrug._10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _10S() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryDrug._10SColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '10S' in table 'QryDrug' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryDrug._10SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _10R() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryDrug._10RColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '10R' in table 'QryDrug' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryDrug._10RColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _11() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryDrug._11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '11' in table 'QryDrug' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryDrug._11Column) = value
            End Set
        End Property
        
    End Class
    
End Class
