' Holds a DataSet whose nested QryDrugDataTable is a typed table of 86 columns: eight fixed fields
' (FirmId through Organism), then 26 numbered groups of three columns named n, nS and nR. Callers
' read rows through the integer indexer or by enumeration, and add them either as ready rows or as
' 86 separate values that are packed into an ItemArray in column order. The typed column fields
' are filled by InitVars, which looks each column up by name. Clone must call InitVars after the
' base copy so that those fields point at the copy's own columns.
Partial Public Class DataSetReports
    Inherits Global.System.Data.DataSet
    
    Partial Public Class QryDrugDataTable
        Inherits Global.System.Data.DataTable
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Returns the field that InitVars sets from the column named "26R". If that column is
        ''' missing from the schema, or InitVars has not yet run, this returns Nothing instead of
        ''' raising an error.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _26RColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column26R
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every row in Rows, including rows marked deleted, and gives 0 for an empty table.
        ''' Browsable(false) keeps it out of designer property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' An index outside 0 to Count - 1 makes Rows throw. The CType cast throws if the stored
        ''' row is not a QryDrugRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As QryDrugRow
            Get
                Return CType(Me.Rows(index),QryDrugRow)
            End Get
        End Property
        
        ''' <summary>
        ''' All four events share the QryDrugRowChangeEventHandler delegate, so one handler method
        ''' can serve any of them.
        ''' </summary>
        Public Event QryDrugRowChanging As QryDrugRowChangeEventHandler
        
        Public Event QryDrugRowChanged As QryDrugRowChangeEventHandler
        
        Public Event QryDrugRowDeleting As QryDrugRowChangeEventHandler
        
        Public Event QryDrugRowDeleted As QryDrugRowChangeEventHandler
        
        ''' <summary>
        ''' The row must not already belong to a table, including this one. Rows.Add rejects such a
        ''' row and also throws on any constraint violation.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddQryDrugRow(ByVal row As QryDrugRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Takes one argument per column, in the table's column order. Passing Nothing for a String
        ''' argument leaves that column at its default value instead of setting it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddQryDrugRow( _
                    ByVal FirmId As String,  _
                    ByVal Id As Integer,  _
                    ByVal InvNo As String,  _
                    ByVal Dated As Date,  _
                    ByVal Patient As String,  _
                    ByVal Culture As String,  _
                    ByVal Sl As Integer,  _
                    ByVal Organism As String,  _
                    ByVal _1 As String,  _
                    ByVal _1S As String,  _
                    ByVal _1R As String,  _
                    ByVal _2 As String,  _
                    ByVal _2S As String,  _
                    ByVal _2R As String,  _
                    ByVal _3 As String,  _
                    ByVal _3S As String,  _
                    ByVal _3R As String,  _
                    ByVal _4 As String,  _
                    ByVal _4S As String,  _
                    ByVal _4R As String,  _
                    ByVal _5 As String,  _
                    ByVal _5S As String,  _
                    ByVal _5R As String,  _
                    ByVal _6 As String,  _
                    ByVal _6S As String,  _
                    ByVal _6R As String,  _
                    ByVal _7 As String,  _
                    ByVal _7S As String,  _
                    ByVal _7R As String,  _
                    ByVal _8 As String,  _
                    ByVal _8S As String,  _
                    ByVal _8R As String,  _
                    ByVal _9 As String,  _
                    ByVal _9S As String,  _
                    ByVal _9R As String,  _
                    ByVal _10 As String,  _
                    ByVal _10S As String,  _
                    ByVal _10R As String,  _
                    ByVal _11 As String,  _
                    ByVal _11S As String,  _
                    ByVal _11R As String,  _
                    ByVal _12 As String,  _
                    ByVal _12S As String,  _
                    ByVal _12R As String,  _
                    ByVal _13 As String,  _
                    ByVal _13S As String,  _
                    ByVal _13R As String,  _
                    ByVal _14 As String,  _
                    ByVal _14S As String,  _
                    ByVal _14R As String,  _
                    ByVal _15 As String,  _
                    ByVal _15S As String,  _
                    ByVal _15R As String,  _
                    ByVal _16 As String,  _
                    ByVal _16S As String,  _
                    ByVal _16R As String,  _
                    ByVal _17 As String,  _
                    ByVal _17S As String,  _
                    ByVal _17R As String,  _
                    ByVal _18 As String,  _
                    ByVal _18S As String,  _
                    ByVal _18R As String,  _
                    ByVal _19 As String,  _
                    ByVal _19S As String,  _
                    ByVal _19R As String,  _
                    ByVal _20 As String,  _
                    ByVal _20S As String,  _
                    ByVal _20R As String,  _
                    ByVal _21 As String,  _
                    ByVal _21S As String,  _
                    ByVal _21R As String,  _
                    ByVal _22 As String,  _
                    ByVal _22S As String,  _
                    ByVal _22R As String,  _
                    ByVal _23 As String,  _
                    ByVal _23S As String,  _
                    ByVal _23R As String,  _
                    ByVal _24 As String,  _
                    ByVal _24S As String,  _
                    ByVal _24R As String,  _
                    ByVal _25 As String,  _
                    ByVal _25S As String,  _
                    ByVal _25R As String,  _
                    ByVal _26 As String,  _
                    ByVal _26S As String,  _
                    ByVal _26R As String) As QryDrugRow
            ' NewRow builds a row that matches this table's schema but is not yet attached, so
            ' filling it below raises no change events.
            Dim rowQryDrugRow As QryDrugRow = CType(Me.NewRow,QryDrugRow)
            ' The position of each value here must match the column ordinal, since ItemArray
            ' assigns by position and not by name. The array holds 8 leading values plus 26 × 3 =
            ' 78 grouped values, 86 in all. For example, _1S sits at index 9, right after _1 at
            ' index 8. An array longer than the column count makes ItemArray throw, and adding a
            ' column without updating this list shifts every later value.
            Dim columnValuesArray() As Object = New Object() {FirmId, Id, InvNo, Dated, Patient, Culture, Sl, Organism, _1, _1S, _1R, _2, _2S, _2R, _3, _3S, _3R, _4, _4S, _4R, _5, _5S, _5R, _6, _6S, _6R, _7, _7S, _7R, _8, _8S, _8R, _9, _9S, _9R, _10, _10S, _10R, _11, _11S, _11R, _12, _12S, _12R, _13, _13S, _13R, _14, _14S, _14R, _15, _15S, _15R, _16, _16S, _16R, _17, _17S, _17R, _18, _18S, _18R, _19, _19S, _19R, _20, _20S, _20R, _21, _21S, _21R, _22, _22S, _22R, _23, _23S, _23R, _24, _24S, _24R, _25, _25S, _25R, _26, _26S, _26R}
            ' Each value is converted to its column's type as it is assigned. A value that cannot
            ' be converted, or that breaks a constraint, throws here, before the row is added to
            ' the table.
            rowQryDrugRow.ItemArray = columnValuesArray
            ' The row joins Rows only after all values are set. Row-change events therefore see a
            ' complete row, and a unique-key clash throws at this point instead.
            Me.Rows.Add(rowQryDrugRow)
            Return rowQryDrugRow
        End Function
        
        ''' <summary>
        ''' Yields the rows as untyped objects in Rows order. Callers that want QryDrugRow members
        ''' must cast each item.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' A clone copies the schema but not the rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' MyBase.Clone creates the new table through CreateInstance, which is why this cast to
            ' QryDrugDataTable succeeds.
            Dim cln As QryDrugDataTable = CType(MyBase.Clone,QryDrugDataTable)
            ' Without this call, the clone's column fields would not be bound to the columns the
            ' clone now holds, so properties such as _26RColumn would not return the clone's
            ' columns.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The DataTable machinery calls this whenever it needs a blank table of the same type, as
        ''' Clone does above.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Returns an instance of the typed class rather than a plain DataTable, so the casts
            ' in Clone stay valid.
            Return New QryDrugDataTable
        End Function
        
        ''' <summary>
        ''' Rebinds every typed column field by looking up its column name. It must run again
        ''' whenever the Columns collection is replaced or copied, as Clone shows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            ' A name lookup in Columns returns Nothing when no column has that name, so a renamed
            ' or missing column leaves its field Nothing without any error.
            Me.columnFirmId = MyBase.Columns("FirmId")
            Me.columnId = MyBase.Columns("Id")
            Me.columnInvNo = MyBase.Columns("InvNo")
            Me.columnDated = MyBase.Columns("Dated")
            Me.columnPatient = MyBase.Columns("Patient")
            Me.columnCulture = MyBase.Columns("Culture")
            Me.columnSl = MyBase.Columns("Sl")
            Me.columnOrganism = MyBase.Columns("Organism")
            ' The numbered columns have names that are purely digits, or digits followed by S or
            ' R. The fields add a "column" prefix to those names, giving identifiers such as
            ' column1, column1S and column1R.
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
            ' This is the last of the 86 lookups. Any column added to the schema needs a matching
            ' line here, a parameter and array slot in AddQryDrugRow, and a property like
            ' _26RColumn.
            Me.column26R = MyBase.Columns("26R")
        End Sub
        
    End Class
    
End Class
