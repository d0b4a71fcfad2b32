Option Strict Off
Option Explicit On

Partial Public Class DataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class QruDrugMasterDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnFirmId = New Global.System.Data.DataColumn("FirmId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirmId)
            Me.columnId = New Global.System.Data.DataColumn("Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId)
            Me.columnInvNo = New Global.System.Data.DataColumn("InvNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvNo)
            Me.columnDated = New Global.System.Data.DataColumn("Dated", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDated)
            Me.columnPatient = New Global.System.Data.DataColumn("Patient", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPatient)
            Me.columnCulture = New Global.System.Data.DataColumn("Culture", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCulture)
            Me.columnSl = New Global.System.Data.DataColumn("Sl", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSl)
            Me.columnOrganism = New Global.System.Data.DataColumn("Organism", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrganism)
            Me.column1 = New Global.System.Data.DataColumn("1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column1.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column1")
            Me.column1.ExtendedProperties.Add("Generator_UserColumnName", "1")
            MyBase.Columns.Add(Me.column1)
            Me.column1S = New Global.System.Data.DataColumn("1S", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column1S.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column1S")
            Me.column1S.ExtendedProperties.Add("Generator_UserColumnName", "1S")
            MyBase.Columns.Add(Me.column1S)
            Me.column1R = New Global.System.Data.DataColumn("1R", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column1R.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column1R")
            Me.column1R.ExtendedProperties.Add("Generator_UserColumnName", "1R")
            MyBase.Columns.Add(Me.column1R)
            Me.column2 = New Global.System.Data.DataColumn("2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column2.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column2")
            Me.column2.ExtendedProperties.Add("Generator_UserColumnName", "2")
            MyBase.Columns.Add(Me.column2)
            Me.column2S = New Global.System.Data.DataColumn("2S", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column2S.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column2S")
            Me.column2S.ExtendedProperties.Add("Generator_UserColumnName", "2S")
            MyBase.Columns.Add(Me.column2S)
            Me.column2R = New Global.System.Data.DataColumn("2R", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column2R.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column2R")
            Me.column2R.ExtendedProperties.Add("Generator_UserColumnName", "2R")
            MyBase.Columns.Add(Me.column2R)
            Me.column3 = New Global.System.Data.DataColumn("3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column3.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column3")
            Me.column3.ExtendedProperties.Add("Generator_UserColumnName", "3")
            MyBase.Columns.Add(Me.column3)
            Me.column3S = New Global.System.Data.DataColumn("3S", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column3S.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column3S")
            Me.column3S.ExtendedProperties.Add("Generator_UserColumnName", "3S")
            MyBase.Columns.Add(Me.column3S)
            Me.column3R = New Global.System.Data.DataColumn("3R", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column3R.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column3R")
            Me.column3R.ExtendedProperties.Add("Generator_UserColumnName", "3R")
            MyBase.Columns.Add(Me.column3R)
            Me.column4 = New Global.System.Data.DataColumn("4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column4.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column4")
            Me.column4.ExtendedProperties.Add("Generator_UserColumnName", "4")
            MyBase.Columns.Add(Me.column4)
            Me.column4S = New Global.System.Data.DataColumn("4S", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column4S.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column4S")
            Me.column4S.ExtendedProperties.Add("Generator_UserColumnName", "4S")
            MyBase.Columns.Add(Me.column4S)
            Me.column4R = New Global.System.Data.DataColumn("4R", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column4R.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column4R")
            Me.column4R.ExtendedProperties.Add("Generator_UserColumnName", "4R")
            MyBase.Columns.Add(Me.column4R)
            Me.column5 = New Global.System.Data.DataColumn("5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column5.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column5")
            Me.column5.ExtendedProperties.Add("Generator_UserColumnName", "5")
            MyBase.Columns.Add(Me.column5)
            Me.column5S = New Global.System.Data.DataColumn("5S", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column5S.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column5S")
            Me.column5S.ExtendedProperties.Add("Generator_UserColumnName", "5S")
            MyBase.Columns.Add(Me.column5S)
            Me.column5R = New Global.System.Data.DataColumn("5R", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column5R.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column5R")
            Me.column5R.ExtendedProperties.Add("Generator_UserColumnName", "5R")
            MyBase.Columns.Add(Me.column5R)
            Me.column6 = New Global.System.Data.DataColumn("6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column6.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column6")
            Me.column6.ExtendedProperties.Add("Generator_UserColumnName", "6")
            MyBase.Columns.Add(Me.column6)
            Me.column6S = New Global.System.Data.DataColumn("6S", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column6S.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column6S")
            Me.column6S.ExtendedProperties.Add("Generator_UserColumnName", "6S")
            MyBase.Columns.Add(Me.column6S)
            Me.column6R = New Global.System.Data.DataColumn("6R", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column6R.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column6R")
            Me.column6R.ExtendedProperties.Add("Generator_UserColumnName", "6R")
            MyBase.Columns.Add(Me.column6R)
            Me.column7 = New Global.System.Data.DataColumn("7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column7.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column7")
            Me.column7.ExtendedProperties.Add("Generator_UserColumnName", "7")
            MyBase.Columns.Add(Me.column7)
            Me.column7S = New Global.System.Data.DataColumn("7S", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column7S.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column7S")
            Me.column7S.ExtendedProperties.Add("Generator_UserColumnName", "7S")
            MyBase.Columns.Add(Me.column7S)
            Me.column7R = New Global.System.Data.DataColumn("7R", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column7R.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column7R")
            Me.column7R.ExtendedProperties.Add("Generator_UserColumnName", "7R")
            MyBase.Columns.Add(Me.column7R)
            Me.column8 = New Global.System.Data.DataColumn("8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column8.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column8")
            Me.column8.ExtendedProperties.Add("Generator_UserColumnName", "8")
            MyBase.Columns.Add(Me.column8)
            Me.column8S = New Global.System.Data.DataColumn("8S", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column8S.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column8S")
            Me.column8S.ExtendedProperties.Add("Generator_UserColumnName", "8S")
            MyBase.Columns.Add(Me.column8S)
            Me.column8R = New Global.System.Data.DataColumn("8R", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column8R.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column8R")
            Me.column8R.ExtendedProperties.Add("Generator_UserColumnName", "8R")
            MyBase.Columns.Add(Me.column8R)
            Me.column9 = New Global.System.Data.DataColumn("9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column9.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column9")
            Me.column9.ExtendedProperties.Add("Generator_UserColumnName", "9")
            MyBase.Columns.Add(Me.column9)
            Me.column9S = New Global.System.Data.DataColumn("9S", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column9S.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column9S")
            Me.column9S.ExtendedProperties.Add("Generator_UserColumnName", "9S")
            MyBase.Columns.Add(Me.column9S)
            Me.column9R = New Global.System.Data.DataColumn("9R", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column9R.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column9R")
            Me.column9R.ExtendedProperties.Add("Generator_UserColumnName", "9R")
            MyBase.Columns.Add(Me.column9R)
            Me.column10 = New Global.System.Data.DataColumn("10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column10.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column10")
            Me.column10.ExtendedProperties.Add("Generator_UserColumnName", "10")
            MyBase.Columns.Add(Me.column10)
            Me.column10S = New Global.System.Data.DataColumn("10S", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column10S.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column10S")
            Me.column10S.ExtendedProperties.Add("Generator_UserColumnName", "10S")
            MyBase.Columns.Add(Me.column10S)
            Me.column10R = New Global.System.Data.DataColumn("10R", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column10R.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column10R")
            Me.column10R.ExtendedProperties.Add("Generator_UserColumnName", "10R")
            MyBase.Columns.Add(Me.column10R)
            Me.column11 = New Global.System.Data.DataColumn("11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column11.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column11")
            Me.column11.ExtendedProperties.Add("Generator_UserColumnName", "11")
            MyBase.Columns.Add(Me.column11)
            Me.column11S = New Global.System.Data.DataColumn("11S", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column11S.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column11S")
            Me.column11S.ExtendedProperties.Add("Generator_UserColumnName", "11S")
            MyBase.Columns.Add(Me.column11S)
            Me.column11R = New Global.System.Data.DataColumn("11R", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column11R.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column11R")
            Me.column11R.ExtendedProperties.Add("Generator_UserColumnName", "11R")
            MyBase.Columns.Add(Me.column11R)
            Me.column12 = New Global.System.Data.DataColumn("12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column12.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column12")
            Me.column12.ExtendedProperties.Add("Generator_UserColumnName", "12")
            MyBase.Columns.Add(Me.column12)
            Me.column12S = New Global.System.Data.DataColumn("12S", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column12S.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column12S")
            Me.column12S.ExtendedProperties.Add("Generator_UserColumnName", "12S")
            MyBase.Columns.Add(Me.column12S)
            Me.column12R = New Global.System.Data.DataColumn("12R", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column12R.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column12R")
            Me.column12R.ExtendedProperties.Add("Generator_UserColumnName", "12R")
            MyBase.Columns.Add(Me.column12R)
            Me.column13 = New Global.System.Data.DataColumn("13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column13.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column13")
            Me.column13.ExtendedProperties.Add("Generator_UserColumnName", "13")
            MyBase.Columns.Add(Me.column13)
            Me.column13S = New Global.System.Data.DataColumn("13S", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column13S.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column13S")
            Me.column13S.ExtendedProperties.Add("Generator_UserColumnName", "13S")
            MyBase.Columns.Add(Me.column13S)
            Me.column13R = New Global.System.Data.DataColumn("13R", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column13R.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column13R")
            Me.column13R.ExtendedProperties.Add("Generator_UserColumnName", "13R")
            MyBase.Columns.Add(Me.column13R)
            Me.column14 = New Global.System.Data.DataColumn("14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column14.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column14")
            Me.column14.ExtendedProperties.Add("Generator_UserColumnName", "14")
            MyBase.Columns.Add(Me.column14)
            Me.column14S = New Global.System.Data.DataColumn("14S", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column14S.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column14S")
            Me.column14S.ExtendedProperties.Add("Generator_UserColumnName", "14S")
            MyBase.Columns.Add(Me.column14S)
            Me.column14R = New Global.System.Data.DataColumn("14R", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column14R.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column14R")
            Me.column14R.ExtendedProperties.Add("Generator_UserColumnName", "14R")
            MyBase.Columns.Add(Me.column14R)
            Me.column15 = New Global.System.Data.DataColumn("15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column15.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column15")
            Me.column15.ExtendedProperties.Add("Generator_UserColumnName", "15")
            MyBase.Columns.Add(Me.column15)
            Me.column15S = New Global.System.Data.DataColumn("15S", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column15S.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column15S")
            Me.column15S.ExtendedProperties.Add("Generator_UserColumnName", "15S")
            MyBase.Columns.Add(Me.column15S)
            Me.column15R = New Global.System.Data.DataColumn("15R", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column15R.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column15R")
            Me.column15R.ExtendedProperties.Add("Generator_UserColumnName", "15R")
            MyBase.Columns.Add(Me.column15R)
            Me.column16 = New Global.System.Data.DataColumn("16", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column16.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column16")
            Me.column16.ExtendedProperties.Add("Generator_UserColumnName", "16")
            MyBase.Columns.Add(Me.column16)
            Me.column16S = New Global.System.Data.DataColumn("16S", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column16S.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column16S")
            Me.column16S.ExtendedProperties.Add("Generator_UserColumnName", "16S")
            MyBase.Columns.Add(Me.column16S)
            Me.column16R = New Global.System.Data.DataColumn("16R", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column16R.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column16R")
            Me.column16R.ExtendedProperties.Add("Generator_UserColumnName", "16R")
            MyBase.Columns.Add(Me.column16R)
            Me.column17 = New Global.System.Data.DataColumn("17", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column17.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column17")
            Me.column17.ExtendedProperties.Add("Generator_UserColumnName", "17")
            MyBase.Columns.Add(Me.column17)
            Me.column17S = New Global.System.Data.DataColumn("17S", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column17S.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column17S")
            Me.column17S.ExtendedProperties.Add("Generator_UserColumnName", "17S")
            MyBase.Columns.Add(Me.column17S)
            Me.column17R = New Global.System.Data.DataColumn("17R", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column17R.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column17R")
            Me.column17R.ExtendedProperties.Add("Generator_UserColumnName", "17R")
            MyBase.Columns.Add(Me.column17R)
            Me.column18 = New Global.System.Data.DataColumn("18", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column18.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column18")
            Me.column18.ExtendedProperties.Add("Generator_UserColumnName", "18")
            MyBase.Columns.Add(Me.column18)
            Me.column18S = New Global.System.Data.DataColumn("18S", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column18S.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column18S")
            Me.column18S.ExtendedProperties.Add("Generator_UserColumnName", "18S")
            MyBase.Columns.Add(Me.column18S)
            Me.column18R = New Global.System.Data.DataColumn("18R", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column18R.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column18R")
            Me.column18R.ExtendedProperties.Add("Generator_UserColumnName", "18R")
            MyBase.Columns.Add(Me.column18R)
            Me.column19 = New Global.System.Data.DataColumn("19", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column19.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column19")
            Me.column19.ExtendedProperties.Add("Generator_UserColumnName", "19")
            MyBase.Columns.Add(Me.column19)
            Me.column19S = New Global.System.Data.DataColumn("19S", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column19S.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column19S")
            Me.column19S.ExtendedProperties.Add("Generator_UserColumnName", "19S")
            MyBase.Columns.Add(Me.column19S)
            Me.column19R = New Global.System.Data.DataColumn("19R", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column19R.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column19R")
            Me.column19R.ExtendedProperties.Add("Generator_UserColumnName", "19R")
            MyBase.Columns.Add(Me.column19R)
            Me.column20 = New Global.System.Data.DataColumn("20", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column20.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column20")
            Me.column20.ExtendedProperties.Add("Generator_UserColumnName", "20")
            MyBase.Columns.Add(Me.column20)
            Me.column20S = New Global.System.Data.DataColumn("20S", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column20S.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column20S")
            Me.column20S.ExtendedProperties.Add("Generator_UserColumnName", "20S")
            MyBase.Columns.Add(Me.column20S)
            Me.column20R = New Global.System.Data.DataColumn("20R", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column20R.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column20R")
            Me.column20R.ExtendedProperties.Add("Generator_UserColumnName", "20R")
            MyBase.Columns.Add(Me.column20R)
            Me.column21 = New Global.System.Data.DataColumn("21", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column21.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column21")
            Me.column21.ExtendedProperties.Add("Generator_UserColumnName", "21")
            MyBase.Columns.Add(Me.column21)
            Me.column21S = New Global.System.Data.DataColumn("21S", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column21S.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column21S")
            Me.column21S.ExtendedProperties.Add("Generator_UserColumnName", "21S")
            MyBase.Columns.Add(Me.column21S)
            Me.column21R = New Global.System.Data.DataColumn("21R", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column21R.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column21R")
            Me.column21R.ExtendedProperties.Add("Generator_UserColumnName", "21R")
            MyBase.Columns.Add(Me.column21R)
            Me.column22 = New Global.System.Data.DataColumn("22", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column22.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column22")
            Me.column22.ExtendedProperties.Add("Generator_UserColumnName", "22")
            MyBase.Columns.Add(Me.column22)
            Me.column22S = New Global.System.Data.DataColumn("22S", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column22S.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column22S")
            Me.column22S.ExtendedProperties.Add("Generator_UserColumnName", "22S")
            MyBase.Columns.Add(Me.column22S)
            Me.column22R = New Global.System.Data.DataColumn("22R", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column22R.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column22R")
            Me.column22R.ExtendedProperties.Add("Generator_UserColumnName", "22R")
            MyBase.Columns.Add(Me.column22R)
            Me.column23 = New Global.System.Data.DataColumn("23", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column23.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column23")
            Me.column23.ExtendedProperties.Add("Generator_UserColumnName", "23")
            MyBase.Columns.Add(Me.column23)
            Me.column23S = New Global.System.Data.DataColumn("23S", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column23S.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column23S")
            Me.column23S.ExtendedProperties.Add("Generator_UserColumnName", "23S")
            MyBase.Columns.Add(Me.column23S)
            Me.column23R = New Global.System.Data.DataColumn("23R", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column23R.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column23R")
            Me.column23R.ExtendedProperties.Add("Generator_UserColumnName", "23R")
            MyBase.Columns.Add(Me.column23R)
            Me.column24 = New Global.System.Data.DataColumn("24", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column24.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column24")
            Me.column24.ExtendedProperties.Add("Generator_UserColumnName", "24")
            MyBase.Columns.Add(Me.column24)
            Me.column24S = New Global.System.Data.DataColumn("24S", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column24S.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column24S")
            Me.column24S.ExtendedProperties.Add("Generator_UserColumnName", "24S")
            MyBase.Columns.Add(Me.column24S)
            Me.column24R = New Global.System.Data.DataColumn("24R", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column24R.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column24R")
            Me.column24R.ExtendedProperties.Add("Generator_UserColumnName", "24R")
            MyBase.Columns.Add(Me.column24R)
            Me.column25 = New Global.System.Data.DataColumn("25", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column25.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column25")
            Me.column25.ExtendedProperties.Add("Generator_UserColumnName", "25")
            MyBase.Columns.Add(Me.column25)
            Me.column25S = New Global.System.Data.DataColumn("25S", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column25S.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column25S")
            Me.column25S.ExtendedProperties.Add("Generator_UserColumnName", "25S")
            MyBase.Columns.Add(Me.column25S)
            Me.column25R = New Global.System.Data.DataColumn("25R", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column25R.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column25R")
            Me.column25R.ExtendedProperties.Add("Generator_UserColumnName", "25R")
            MyBase.Columns.Add(Me.column25R)
            Me.column26 = New Global.System.Data.DataColumn("26", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column26.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column26")
            Me.column26.ExtendedProperties.Add("Generator_UserColumnName", "26")
            MyBase.Columns.Add(Me.column26)
            Me.column26S = New Global.System.Data.DataColumn("26S", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column26S.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column26S")
            Me.column26S.ExtendedProperties.Add("Generator_UserColumnName", "26S")
            MyBase.Columns.Add(Me.column26S)
            Me.column26R = New Global.System.Data.DataColumn("26R", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column26R.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column26R")
            Me.column26R.ExtendedProperties.Add("Generator_UserColumnName", "26R")
            MyBase.Columns.Add(Me.column26R)
            Me.columnFirmId.MaxLength = 50
            Me.columnInvNo.MaxLength = 255
            Me.columnDated.MaxLength = 50
            Me.columnPatient.MaxLength = 255
            Me.columnCulture.MaxLength = 255
            Me.columnOrganism.MaxLength = 255
            Me.column1.MaxLength = 255
            Me.column1S.MaxLength = 255
            Me.column1R.MaxLength = 255
            Me.column2.MaxLength = 255
            Me.column2S.MaxLength = 255
            Me.column2R.MaxLength = 255
            Me.column3.MaxLength = 255
            Me.column3S.MaxLength = 255
            Me.column3R.MaxLength = 255
            Me.column4.MaxLength = 255
            Me.column4S.MaxLength = 255
            Me.column4R.MaxLength = 255
            Me.column5.MaxLength = 255
            Me.column5S.MaxLength = 255
            Me.column5R.MaxLength = 255
            Me.column6.MaxLength = 255
            Me.column6S.MaxLength = 255
            Me.column6R.MaxLength = 255
            Me.column7.MaxLength = 255
            Me.column7S.MaxLength = 255
            Me.column7R.MaxLength = 255
            Me.column8.MaxLength = 255
            Me.column8S.MaxLength = 255
            Me.column8R.MaxLength = 255
            Me.column9.MaxLength = 255
            Me.column9S.MaxLength = 255
            Me.column9R.MaxLength = 255
            Me.column10.MaxLength = 255
            Me.column10S.MaxLength = 255
            Me.column10R.MaxLength = 255
            Me.column11.MaxLength = 255
            Me.column11S.MaxLength = 255
            Me.column11R.MaxLength = 255
            Me.column12.MaxLength = 255
            Me.column12S.MaxLength = 255
            Me.column12R.MaxLength = 255
            Me.column13.MaxLength = 255
            Me.column13S.MaxLength = 255
            Me.column13R.MaxLength = 255
            Me.column14.MaxLength = 255
            Me.column14S.MaxLength = 255
            Me.column14R.MaxLength = 255
            Me.column15.MaxLength = 255
            Me.column15S.MaxLength = 255
            Me.column15R.MaxLength = 255
            Me.column16.MaxLength = 255
            Me.column16S.MaxLength = 255
            Me.column16R.MaxLength = 255
            Me.column17.MaxLength = 255
            Me.column17S.MaxLength = 255
            Me.column17R.MaxLength = 255
            Me.column18.MaxLength = 255
            Me.column18S.MaxLength = 255
            Me.column18R.MaxLength = 255
            Me.column19.MaxLength = 255
            Me.column19S.MaxLength = 255
            Me.column19R.MaxLength = 255
            Me.column20.MaxLength = 255
            Me.column20S.MaxLength = 255
            Me.column20R.MaxLength = 255
            Me.column21.MaxLength = 255
            Me.column21S.MaxLength = 255
            Me.column21R.MaxLength = 255
            Me.column22.MaxLength = 255
            Me.column22S.MaxLength = 255
            Me.column22R.MaxLength = 255
            Me.column23.MaxLength = 255
            Me.column23S.MaxLength = 255
            Me.column23R.MaxLength = 255
            Me.column24.MaxLength = 255
            Me.column24S.MaxLength = 255
            Me.column24R.MaxLength = 255
            Me.column25.MaxLength = 255
            Me.column25S.MaxLength = 255
            Me.column25R.MaxLength = 255
            Me.column26.MaxLength = 255
            Me.column26S.MaxLength = 255
            Me.column26R.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewQruDrugMasterRow() As QruDrugMasterRow
            Return CType(Me.NewRow,QruDrugMasterRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New QruDrugMasterRow(builder)
        End Function
        
    End Class
    
End Class
