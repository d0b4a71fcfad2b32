Partial Public Class DataSet5
    Inherits Global.System.Data.DataSet
    
    Partial Public Class QruDrugMasterRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_9SNull() As Boolean
            Return Me.IsNull(Me.tableQruDrugMaster._9SColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_9SNull()
            Me(Me.tableQruDrugMaster._9SColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_9RNull() As Boolean
            Return Me.IsNull(Me.tableQruDrugMaster._9RColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_9RNull()
            Me(Me.tableQruDrugMaster._9RColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_10Null() As Boolean
            Return Me.IsNull(Me.tableQruDrugMaster._10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_10Null()
            Me(Me.tableQruDrugMaster._10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_10SNull() As Boolean
            Return Me.IsNull(Me.tableQruDrugMaster._10SColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_10SNull()
            Me(Me.tableQruDrugMaster._10SColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_10RNull() As Boolean
            Return Me.IsNull(Me.tableQruDrugMaster._10RColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_10RNull()
            Me(Me.tableQruDrugMaster._10RColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_11Null() As Boolean
            Return Me.IsNull(Me.tableQruDrugMaster._11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_11Null()
            Me(Me.tableQruDrugMaster._11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_11SNull() As Boolean
            Return Me.IsNull(Me.tableQruDrugMaster._11SColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_11SNull()
            Me(Me.tableQruDrugMaster._11SColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_11RNull() As Boolean
            Return Me.IsNull(Me.tableQruDrugMaster._11RColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_11RNull()
            Me(Me.tableQruDrugMaster._11RColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_12Null() As Boolean
            Return Me.IsNull(Me.tableQruDrugMaster._12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_12Null()
            Me(Me.tableQruDrugMaster._12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_12SNull() As Boolean
            Return Me.IsNull(Me.tableQruDrugMaster._12SColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_12SNull()
            Me(Me.tableQruDrugMaster._12SColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_12RNull() As Boolean
            Return Me.IsNull(Me.tableQruDrugMaster._12RColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_12RNull()
            Me(Me.tableQruDrugMaster._12RColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_13Null() As Boolean
            Return Me.IsNull(Me.tableQruDrugMaster._13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_13Null()
            Me(Me.tableQruDrugMaster._13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_13SNull() As Boolean
            Return Me.IsNull(Me.tableQruDrugMaster._13SColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_13SNull()
            Me(Me.tableQruDrugMaster._13SColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_13RNull() As Boolean
            Return Me.IsNull(Me.tableQruDrugMaster._13RColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_13RNull()
            Me(Me.tableQruDrugMaster._13RColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_14Null() As Boolean
            Return Me.IsNull(Me.tableQruDrugMaster._14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_14Null()
            Me(Me.tableQruDrugMaster._14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_14SNull() As Boolean
            Return Me.IsNull(Me.tableQruDrugMaster._14SColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_14SNull()
            Me(Me.tableQruDrugMaster._14SColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_14RNull() As Boolean
            Return Me.IsNull(Me.tableQruDrugMaster._14RColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_14RNull()
            Me(Me.tableQruDrugMaster._14RColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_15Null() As Boolean
            Return Me.IsNull(Me.tableQruDrugMaster._15Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_15Null()
            Me(Me.tableQruDrugMaster._15Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_15SNull() As Boolean
            Return Me.IsNull(Me.tableQruDrugMaster._15SColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_15SNull()
            Me(Me.tableQruDrugMaster._15SColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_15RNull() As Boolean
            Return Me.IsNull(Me.tableQruDrugMaster._15RColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_15RNull()
            Me(Me.tableQruDrugMaster._15RColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_16Null() As Boolean
            Return Me.IsNull(Me.tableQruDrugMaster._16Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_16Null()
            Me(Me.tableQruDrugMaster._16Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_16SNull() As Boolean
            Return Me.IsNull(Me.tableQruDrugMaster._16SColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_16SNull()
            Me(Me.tableQruDrugMaster._16SColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_16RNull() As Boolean
            Return Me.IsNull(Me.tableQruDrugMaster._16RColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_16RNull()
            Me(Me.tableQruDrugMaster._16RColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_17Null() As Boolean
            Return Me.IsNull(Me.tableQruDrugMaster._17Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_17Null()
            Me(Me.tableQruDrugMaster._17Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_17SNull() As Boolean
            Return Me.IsNull(Me.tableQruDrugMaster._17SColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_17SNull()
            Me(Me.tableQruDrugMaster._17SColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_17RNull() As Boolean
            Return Me.IsNull(Me.tableQruDrugMaster._17RColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_17RNull()
            Me(Me.tableQruDrugMaster._17RColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_18Null() As Boolean
            Return Me.IsNull(Me.tableQruDrugMaster._18Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_18Null()
            Me(Me.tableQruDrugMaster._18Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_18SNull() As Boolean
            Return Me.IsNull(Me.tableQruDrugMaster._18SColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_18SNull()
            Me(Me.tableQruDrugMaster._18SColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_18RNull() As Boolean
            Return Me.IsNull(Me.tableQruDrugMaster._18RColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_18RNull()
            Me(Me.tableQruDrugMaster._18RColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_19Null() As Boolean
            Return Me.IsNull(Me.tableQruDrugMaster._19Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_19Null()
            Me(Me.tableQruDrugMaster._19Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_19SNull() As Boolean
            Return Me.IsNull(Me.tableQruDrugMaster._19SColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_19SNull()
            Me(Me.tableQruDrugMaster._19SColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_19RNull() As Boolean
            Return Me.IsNull(Me.tableQruDrugMaster._19RColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_19RNull()
            Me(Me.tableQruDrugMaster._19RColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_20Null() As Boolean
            Return Me.IsNull(Me.tableQruDrugMaster._20Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_20Null()
            Me(Me.tableQruDrugMaster._20Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_20SNull() As Boolean
            Return Me.IsNull(Me.tableQruDrugMaster._20SColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_20SNull()
            Me(Me.tableQruDrugMaster._20SColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_20RNull() As Boolean
            Return Me.IsNull(Me.tableQruDrugMaster._20RColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_20RNull()
            Me(Me.tableQruDrugMaster._20RColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_21Null() As Boolean
            Return Me.IsNull(Me.tableQruDrugMaster._21Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_21Null()
            Me(Me.tableQruDrugMaster._21Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_21SNull() As Boolean
            Return Me.IsNull(Me.tableQruDrugMaster._21SColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_21SNull()
            Me(Me.tableQruDrugMaster._21SColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_21RNull() As Boolean
            Return Me.IsNull(Me.tableQruDrugMaster._21RColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_21RNull()
            Me(Me.tableQruDrugMaster._21RColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_22Null() As Boolean
            Return Me.IsNull(Me.tableQruDrugMaster._22Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_22Null()
            Me(Me.tableQruDrugMaster._22Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_22SNull() As Boolean
            Return Me.IsNull(Me.tableQruDrugMaster._22SColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_22SNull()
            Me(Me.tableQruDrugMaster._22SColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_22RNull() As Boolean
            Return Me.IsNull(Me.tableQruDrugMaster._22RColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_22RNull()
            Me(Me.tableQruDrugMaster._22RColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_23Null() As Boolean
            Return Me.IsNull(Me.tableQruDrugMaster._23Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_23Null()
            Me(Me.tableQruDrugMaster._23Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_23SNull() As Boolean
            Return Me.IsNull(Me.tableQruDrugMaster._23SColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_23SNull()
            Me(Me.tableQruDrugMaster._23SColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_23RNull() As Boolean
            Return Me.IsNull(Me.tableQruDrugMaster._23RColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_23RNull()
            Me(Me.tableQruDrugMaster._23RColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_24Null() As Boolean
            Return Me.IsNull(Me.tableQruDrugMaster._24Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_24Null()
            Me(Me.tableQruDrugMaster._24Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_24SNull() As Boolean
            Return Me.IsNull(Me.tableQruDrugMaster._24SColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_24SNull()
            Me(Me.tableQruDrugMaster._24SColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_24RNull() As Boolean
            Return Me.IsNull(Me.tableQruDrugMaster._24RColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_24RNull()
            Me(Me.tableQruDrugMaster._24RColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_25Null() As Boolean
            Return Me.IsNull(Me.tableQruDrugMaster._25Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_25Null()
            Me(Me.tableQruDrugMaster._25Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_25SNull() As Boolean
            Return Me.IsNull(Me.tableQruDrugMaster._25SColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_25SNull()
            Me(Me.tableQruDrugMaster._25SColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_25RNull() As Boolean
            Return Me.IsNull(Me.tableQruDrugMaster._25RColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_25RNull()
            Me(Me.tableQruDrugMaster._25RColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_26Null() As Boolean
            Return Me.IsNull(Me.tableQruDrugMaster._26Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_26Null()
            Me(Me.tableQruDrugMaster._26Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_26SNull() As Boolean
            Return Me.IsNull(Me.tableQruDrugMaster._26SColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_26SNull()
            Me(Me.tableQruDrugMaster._26SColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_26RNull() As Boolean
            Return Me.IsNull(Me.tableQruDrugMaster._26RColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_26RNull()
            Me(Me.tableQruDrugMaster._26RColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class QryCBCRow
        Inherits Global.System.Data.DataRow
        
        Private tableQryCBC As QryCBCDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableQryCBC = CType(Me.Table,QryCBCDataTable)
        End Sub
        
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
                Me(Me.tableQryCBC.IdColumn) = value
            End Set
        End Property
        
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
        
    End Class
    
End Class
