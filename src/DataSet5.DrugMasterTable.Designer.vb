Partial Public Class DataSet5
    Inherits Global.System.Data.DataSet
    
    Partial Public Class QruDrugMasterDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDated
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PatientColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPatient
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CultureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCulture
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OrganismColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrganism
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _1SColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column1S
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _1RColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column1R
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _2SColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column2S
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _2RColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column2R
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _3Column() As Global.System.Data.DataColumn
            Get
                Return Me.column3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _3SColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column3S
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _3RColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column3R
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _4Column() As Global.System.Data.DataColumn
            Get
                Return Me.column4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _4SColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column4S
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _4RColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column4R
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _5Column() As Global.System.Data.DataColumn
            Get
                Return Me.column5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _5SColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column5S
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _5RColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column5R
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _6Column() As Global.System.Data.DataColumn
            Get
                Return Me.column6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _6SColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column6S
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _6RColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column6R
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _7Column() As Global.System.Data.DataColumn
            Get
                Return Me.column7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _7SColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column7S
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _7RColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column7R
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _8Column() As Global.System.Data.DataColumn
            Get
                Return Me.column8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _8SColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column8S
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _8RColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column8R
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _9Column() As Global.System.Data.DataColumn
            Get
                Return Me.column9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _9SColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column9S
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _9RColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column9R
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _10Column() As Global.System.Data.DataColumn
            Get
                Return Me.column10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _10SColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column10S
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _10RColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column10R
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _11Column() As Global.System.Data.DataColumn
            Get
                Return Me.column11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _11SColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column11S
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _11RColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column11R
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _12Column() As Global.System.Data.DataColumn
            Get
                Return Me.column12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _12SColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column12S
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _12RColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column12R
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _13Column() As Global.System.Data.DataColumn
            Get
                Return Me.column13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _13SColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column13S
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _13RColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column13R
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _14Column() As Global.System.Data.DataColumn
            Get
                Return Me.column14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _14SColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column14S
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _14RColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column14R
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _15Column() As Global.System.Data.DataColumn
            Get
                Return Me.column15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _15SColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column15S
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _15RColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column15R
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _16Column() As Global.System.Data.DataColumn
            Get
                Return Me.column16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _16SColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column16S
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _16RColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column16R
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _17Column() As Global.System.Data.DataColumn
            Get
                Return Me.column17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _17SColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column17S
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _17RColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column17R
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _18Column() As Global.System.Data.DataColumn
            Get
                Return Me.column18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _18SColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column18S
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _18RColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column18R
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _19Column() As Global.System.Data.DataColumn
            Get
                Return Me.column19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _19SColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column19S
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _19RColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column19R
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _20Column() As Global.System.Data.DataColumn
            Get
                Return Me.column20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _20SColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column20S
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _20RColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column20R
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _21Column() As Global.System.Data.DataColumn
            Get
                Return Me.column21
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _21SColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column21S
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _21RColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column21R
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _22Column() As Global.System.Data.DataColumn
            Get
                Return Me.column22
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _22SColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column22S
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _22RColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column22R
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _23Column() As Global.System.Data.DataColumn
            Get
                Return Me.column23
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _23SColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column23S
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _23RColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column23R
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _24Column() As Global.System.Data.DataColumn
            Get
                Return Me.column24
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _24SColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column24S
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _24RColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column24R
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _25Column() As Global.System.Data.DataColumn
            Get
                Return Me.column25
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _25SColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column25S
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _25RColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column25R
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _26Column() As Global.System.Data.DataColumn
            Get
                Return Me.column26
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _26SColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column26S
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _26RColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column26R
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As QruDrugMasterRow
            Get
                Return CType(Me.Rows(index),QruDrugMasterRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddQruDrugMasterRow(ByVal row As QruDrugMasterRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddQruDrugMasterRow(ByVal FirmId As String, ByVal Id As Integer, ByVal InvNo As String, ByVal Dated As Date, ByVal Patient As String, ByVal Culture As String, ByVal Sl As Integer, ByVal Organism As String, ByVal _1 As String, ByVal _1S As String, ByVal _1R As String, ByVal _2 As String, ByVal _2S As String, ByVal _2R As String, ByVal _3 As String, ByVal _3S As String, ByVal _3R As String, ByVal _4 As String, ByVal _4S As String, ByVal _4R As String, ByVal _5 As String, ByVal _5S As String, ByVal _5R As String, ByVal _6 As String, ByVal _6S As String, ByVal _6R As String, ByVal _7 As String, ByVal _7S As String, ByVal _7R As String, ByVal _8 As String, ByVal _8S As String, ByVal _8R As String, ByVal _9 As String, ByVal _9S As String, ByVal _9R As String, ByVal _10 As String, ByVal _10S As String, ByVal _10R As String, ByVal _11 As String, ByVal _11S As String, ByVal _11R As String, ByVal _12 As String, ByVal _12S As String, ByVal _12R As String, ByVal _13 As String, ByVal _13S As String, ByVal _13R As String, ByVal _14 As String, ByVal _14S As String, ByVal _14R As String, ByVal _15 As String, ByVal _15S As String, ByVal _15R As String, ByVal _16 As String, ByVal _16S As String, ByVal _16R As String, ByVal _17 As String, ByVal _17S As String, ByVal _17R As String, ByVal _18 As String, ByVal _18S As String, ByVal _18R As String, ByVal _19 As String, ByVal _19S As String, ByVal _19R As String, ByVal _20 As String, ByVal _20S As String, ByVal _20R As String, ByVal _21 As String, ByVal _21S As String, ByVal _21R As String, ByVal _22 As String, ByVal _22S As String, ByVal _22R As String, ByVal _23 As String, ByVal _23S As String, ByVal _23R As String, ByVal _24 As String, ByVal _24S As String, ByVal _24R As String, ByVal _25 As String, ByVal _25S As String, ByVal _25R As String, ByVal _26 As String, ByVal _26S As String, ByVal _26R As String) As QruDrugMasterRow
            Dim rowQruDrugMasterRow As QruDrugMasterRow = CType(Me.NewRow,QruDrugMasterRow)
            Dim columnValuesArray() As Object = New Object() {FirmId, Id, InvNo, Dated, Patient, Culture, Sl, Organism, _1, _1S, _1R, _2, _2S, _2R, _3, _3S, _3R, _4, _4S, _4R, _5, _5S, _5R, _6, _6S, _6R, _7, _7S, _7R, _8, _8S, _8R, _9, _9S, _9R, _10, _10S, _10R, _11, _11S, _11R, _12, _12S, _12R, _13, _13S, _13R, _14, _14S, _14R, _15, _15S, _15R, _16, _16S, _16R, _17, _17S, _17R, _18, _18S, _18R, _19, _19S, _19R, _20, _20S, _20R, _21, _21S, _21R, _22, _22S, _22R, _23, _23S, _23R, _24, _24S, _24R, _25, _25S, _25R, _26, _26S, _26R}
            rowQruDrugMasterRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowQruDrugMasterRow)
            Return rowQruDrugMasterRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As QruDrugMasterDataTable = CType(MyBase.Clone,QruDrugMasterDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New QruDrugMasterDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnFirmId = MyBase.Columns("FirmId")
            Me.columnId = MyBase.Columns("Id")
            Me.columnInvNo = MyBase.Columns("InvNo")
            Me.columnDated = MyBase.Columns("Dated")
            Me.columnPatient = MyBase.Columns("Patient")
            Me.columnCulture = MyBase.Columns("Culture")
            Me.columnSl = MyBase.Columns("Sl")
            Me.columnOrganism = MyBase.Columns("Organism")
            Me.column1 = MyBase.Columns("1")
            Me.column1S = MyBase.Columns("1S")
            Me.column1R = MyBase.Columns("1R")
            Me.column2 = MyBase.Columns("2")
            Me.column2S = MyBase.Columns("2S")
            Me.column2R = MyBase.Columns("2R")
            Me.column3 = MyBase.Columns("3")
            Me.column3S = MyBase.Columns("3S")
            Me.column3R = MyBase.Columns("3R")
            Me.column4 = MyBase.Columns("4")
            Me.column4S = MyBase.Columns("4S")
            Me.column4R = MyBase.Columns("4R")
            Me.column5 = MyBase.Columns("5")
            Me.column5S = MyBase.Columns("5S")
            Me.column5R = MyBase.Columns("5R")
            Me.column6 = MyBase.Columns("6")
            Me.column6S = MyBase.Columns("6S")
            Me.column6R = MyBase.Columns("6R")
            Me.column7 = MyBase.Columns("7")
            Me.column7S = MyBase.Columns("7S")
            Me.column7R = MyBase.Columns("7R")
            Me.column8 = MyBase.Columns("8")
            Me.column8S = MyBase.Columns("8S")
            Me.column8R = MyBase.Columns("8R")
            Me.column9 = MyBase.Columns("9")
            Me.column9S = MyBase.Columns("9S")
            Me.column9R = MyBase.Columns("9R")
            Me.column10 = MyBase.Columns("10")
            Me.column10S = MyBase.Columns("10S")
            Me.column10R = MyBase.Columns("10R")
            Me.column11 = MyBase.Columns("11")
            Me.column11S = MyBase.Columns("11S")
            Me.column11R = MyBase.Columns("11R")
            Me.column12 = MyBase.Columns("12")
            Me.column12S = MyBase.Columns("12S")
            Me.column12R = MyBase.Columns("12R")
            Me.column13 = MyBase.Columns("13")
            Me.column13S = MyBase.Columns("13S")
            Me.column13R = MyBase.Columns("13R")
            Me.column14 = MyBase.Columns("14")
            Me.column14S = MyBase.Columns("14S")
            Me.column14R = MyBase.Columns("14R")
            Me.column15 = MyBase.Columns("15")
            Me.column15S = MyBase.Columns("15S")
            Me.column15R = MyBase.Columns("15R")
            Me.column16 = MyBase.Columns("16")
            Me.column16S = MyBase.Columns("16S")
            Me.column16R = MyBase.Columns("16R")
            Me.column17 = MyBase.Columns("17")
            Me.column17S = MyBase.Columns("17S")
            Me.column17R = MyBase.Columns("17R")
            Me.column18 = MyBase.Columns("18")
            Me.column18S = MyBase.Columns("18S")
            Me.column18R = MyBase.Columns("18R")
            Me.column19 = MyBase.Columns("19")
            Me.column19S = MyBase.Columns("19S")
            Me.column19R = MyBase.Columns("19R")
            Me.column20 = MyBase.Columns("20")
            Me.column20S = MyBase.Columns("20S")
            Me.column20R = MyBase.Columns("20R")
            Me.column21 = MyBase.Columns("21")
            Me.column21S = MyBase.Columns("21S")
            Me.column21R = MyBase.Columns("21R")
            Me.column22 = MyBase.Columns("22")
            Me.column22S = MyBase.Columns("22S")
            Me.column22R = MyBase.Columns("22R")
            Me.column23 = MyBase.Columns("23")
            Me.column23S = MyBase.Columns("23S")
            Me.column23R = MyBase.Columns("23R")
            Me.column24 = MyBase.Columns("24")
            Me.column24S = MyBase.Columns("24S")
            Me.column24R = MyBase.Columns("24R")
            Me.column25 = MyBase.Columns("25")
            Me.column25S = MyBase.Columns("25S")
            Me.column25R = MyBase.Columns("25R")
            Me.column26 = MyBase.Columns("26")
            Me.column26S = MyBase.Columns("26S")
            Me.column26R = MyBase.Columns("26R")
        End Sub
        
    End Class
    
End Class
