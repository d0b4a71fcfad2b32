Option Strict Off
Option Explicit On

Namespace DataSet2TableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class QryCrossList1TableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.OleDb.OleDbCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand ()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "QryCrossList1"
            tableMapping.ColumnMappings.Add("FirmId", "FirmId")
            tableMapping.ColumnMappings.Add("EntryNo", "EntryNo")
            tableMapping.ColumnMappings.Add("Id", "Id")
            tableMapping.ColumnMappings.Add("Nam", "Nam")
            tableMapping.ColumnMappings.Add("Cls", "Cls")
            tableMapping.ColumnMappings.Add("Sec", "Sec")
            tableMapping.ColumnMappings.Add("Roll", "Roll")
            tableMapping.ColumnMappings.Add("S1", "S1")
            tableMapping.ColumnMappings.Add("S2", "S2")
            tableMapping.ColumnMappings.Add("S3", "S3")
            tableMapping.ColumnMappings.Add("S4", "S4")
            tableMapping.ColumnMappings.Add("S5", "S5")
            tableMapping.ColumnMappings.Add("S6", "S6")
            tableMapping.ColumnMappings.Add("S7", "S7")
            tableMapping.ColumnMappings.Add("S8", "S8")
            tableMapping.ColumnMappings.Add("S9", "S9")
            tableMapping.ColumnMappings.Add("S10", "S10")
            tableMapping.ColumnMappings.Add("S11", "S11")
            tableMapping.ColumnMappings.Add("S12", "S12")
            tableMapping.ColumnMappings.Add("S13", "S13")
            tableMapping.ColumnMappings.Add("S14", "S14")
            tableMapping.ColumnMappings.Add("S15", "S15")
            tableMapping.ColumnMappings.Add("S16", "S16")
            tableMapping.ColumnMappings.Add("S17", "S17")
            tableMapping.ColumnMappings.Add("S18", "S18")
            tableMapping.ColumnMappings.Add("S19", "S19")
            tableMapping.ColumnMappings.Add("S20", "S20")
            tableMapping.ColumnMappings.Add("S21", "S21")
            tableMapping.ColumnMappings.Add("S22", "S22")
            tableMapping.ColumnMappings.Add("S23", "S23")
            tableMapping.ColumnMappings.Add("S24", "S24")
            tableMapping.ColumnMappings.Add("S25", "S25")
            tableMapping.ColumnMappings.Add("S26", "S26")
            tableMapping.ColumnMappings.Add("S27", "S27")
            tableMapping.ColumnMappings.Add("S28", "S28")
            tableMapping.ColumnMappings.Add("S29", "S29")
            tableMapping.ColumnMappings.Add("S30", "S30")
            tableMapping.ColumnMappings.Add("S31", "S31")
            tableMapping.ColumnMappings.Add("S32", "S32")
            tableMapping.ColumnMappings.Add("SFM1", "SFM1")
            tableMapping.ColumnMappings.Add("SFM2", "SFM2")
            tableMapping.ColumnMappings.Add("SFM3", "SFM3")
            tableMapping.ColumnMappings.Add("SFM4", "SFM4")
            tableMapping.ColumnMappings.Add("SFM5", "SFM5")
            tableMapping.ColumnMappings.Add("SFM6", "SFM6")
            tableMapping.ColumnMappings.Add("SFM7", "SFM7")
            tableMapping.ColumnMappings.Add("SFM8", "SFM8")
            tableMapping.ColumnMappings.Add("SFM9", "SFM9")
            tableMapping.ColumnMappings.Add("SFM10", "SFM10")
            tableMapping.ColumnMappings.Add("SFM11", "SFM11")
            tableMapping.ColumnMappings.Add("SFM12", "SFM12")
            tableMapping.ColumnMappings.Add("SFM13", "SFM13")
            tableMapping.ColumnMappings.Add("SFM14", "SFM14")
            tableMapping.ColumnMappings.Add("SFM15", "SFM15")
            tableMapping.ColumnMappings.Add("SFM16", "SFM16")
            tableMapping.ColumnMappings.Add("SFM17", "SFM17")
            tableMapping.ColumnMappings.Add("SFM18", "SFM18")
            tableMapping.ColumnMappings.Add("SFM19", "SFM19")
            tableMapping.ColumnMappings.Add("SFM20", "SFM20")
            tableMapping.ColumnMappings.Add("SFM21", "SFM21")
            tableMapping.ColumnMappings.Add("SFM22", "SFM22")
            tableMapping.ColumnMappings.Add("SFM23", "SFM23")
            tableMapping.ColumnMappings.Add("SFM24", "SFM24")
            tableMapping.ColumnMappings.Add("SFM25", "SFM25")
            tableMapping.ColumnMappings.Add("SFM26", "SFM26")
            tableMapping.ColumnMappings.Add("SFM27", "SFM27")
            tableMapping.ColumnMappings.Add("SFM28", "SFM28")
            tableMapping.ColumnMappings.Add("SFM29", "SFM29")
            tableMapping.ColumnMappings.Add("SFM30", "SFM30")
            tableMapping.ColumnMappings.Add("SFM31", "SFM31")
            tableMapping.ColumnMappings.Add("SFM32", "SFM32")
            tableMapping.ColumnMappings.Add("M1M1", "M1M1")
            tableMapping.ColumnMappings.Add("M2M1", "M2M1")
            tableMapping.ColumnMappings.Add("M3M1", "M3M1")
            tableMapping.ColumnMappings.Add("M4M1", "M4M1")
            tableMapping.ColumnMappings.Add("M5M1", "M5M1")
            tableMapping.ColumnMappings.Add("M6M1", "M6M1")
            tableMapping.ColumnMappings.Add("M7M1", "M7M1")
            tableMapping.ColumnMappings.Add("M8M1", "M8M1")
            tableMapping.ColumnMappings.Add("M9M1", "M9M1")
            tableMapping.ColumnMappings.Add("M10M1", "M10M1")
            tableMapping.ColumnMappings.Add("M11M1", "M11M1")
            tableMapping.ColumnMappings.Add("M12M1", "M12M1")
            tableMapping.ColumnMappings.Add("M13M1", "M13M1")
            tableMapping.ColumnMappings.Add("M14M1", "M14M1")
            tableMapping.ColumnMappings.Add("M15M1", "M15M1")
            tableMapping.ColumnMappings.Add("M16M1", "M16M1")
            tableMapping.ColumnMappings.Add("M17M1", "M17M1")
            tableMapping.ColumnMappings.Add("M18M1", "M18M1")
            tableMapping.ColumnMappings.Add("M19M1", "M19M1")
            tableMapping.ColumnMappings.Add("M20M1", "M20M1")
            tableMapping.ColumnMappings.Add("M21M1", "M21M1")
            tableMapping.ColumnMappings.Add("M22M1", "M22M1")
            tableMapping.ColumnMappings.Add("M23M1", "M23M1")
            tableMapping.ColumnMappings.Add("M24M1", "M24M1")
            tableMapping.ColumnMappings.Add("M25M1", "M25M1")
            tableMapping.ColumnMappings.Add("M26M1", "M26M1")
            tableMapping.ColumnMappings.Add("M27M1", "M27M1")
            tableMapping.ColumnMappings.Add("M28M1", "M28M1")
            tableMapping.ColumnMappings.Add("M29M1", "M29M1")
            tableMapping.ColumnMappings.Add("M30M1", "M30M1")
            tableMapping.ColumnMappings.Add("M31M1", "M31M1")
            tableMapping.ColumnMappings.Add("M32M1", "M32M1")
            tableMapping.ColumnMappings.Add("M1M2", "M1M2")
            tableMapping.ColumnMappings.Add("M2M2", "M2M2")
            tableMapping.ColumnMappings.Add("M3M2", "M3M2")
            tableMapping.ColumnMappings.Add("M4M2", "M4M2")
            tableMapping.ColumnMappings.Add("M5M2", "M5M2")
            tableMapping.ColumnMappings.Add("M6M2", "M6M2")
            tableMapping.ColumnMappings.Add("M7M2", "M7M2")
            tableMapping.ColumnMappings.Add("M8M2", "M8M2")
            tableMapping.ColumnMappings.Add("M9M2", "M9M2")
            tableMapping.ColumnMappings.Add("M10M2", "M10M2")
            tableMapping.ColumnMappings.Add("M11M2", "M11M2")
            tableMapping.ColumnMappings.Add("M12M2", "M12M2")
            tableMapping.ColumnMappings.Add("M13M2", "M13M2")
            tableMapping.ColumnMappings.Add("M14M2", "M14M2")
            tableMapping.ColumnMappings.Add("M15M2", "M15M2")
            tableMapping.ColumnMappings.Add("M16M2", "M16M2")
            tableMapping.ColumnMappings.Add("M17M2", "M17M2")
            tableMapping.ColumnMappings.Add("M18M2", "M18M2")
            tableMapping.ColumnMappings.Add("M19M2", "M19M2")
            tableMapping.ColumnMappings.Add("M20M2", "M20M2")
            tableMapping.ColumnMappings.Add("M21M2", "M21M2")
            tableMapping.ColumnMappings.Add("M22M2", "M22M2")
            tableMapping.ColumnMappings.Add("M23M2", "M23M2")
            tableMapping.ColumnMappings.Add("M24M2", "M24M2")
            tableMapping.ColumnMappings.Add("M25M2", "M25M2")
            tableMapping.ColumnMappings.Add("M26M2", "M26M2")
            tableMapping.ColumnMappings.Add("M27M2", "M27M2")
            tableMapping.ColumnMappings.Add("M28M2", "M28M2")
            tableMapping.ColumnMappings.Add("M29M2", "M29M2")
            tableMapping.ColumnMappings.Add("M30M2", "M30M2")
            tableMapping.ColumnMappings.Add("M31M2", "M31M2")
            tableMapping.ColumnMappings.Add("M32M2", "M32M2")
            tableMapping.ColumnMappings.Add("M1M3", "M1M3")
            tableMapping.ColumnMappings.Add("M2M3", "M2M3")
            tableMapping.ColumnMappings.Add("M3M3", "M3M3")
            tableMapping.ColumnMappings.Add("M4M3", "M4M3")
            tableMapping.ColumnMappings.Add("M5M3", "M5M3")
            tableMapping.ColumnMappings.Add("M6M3", "M6M3")
            tableMapping.ColumnMappings.Add("M7M3", "M7M3")
            tableMapping.ColumnMappings.Add("M8M3", "M8M3")
            tableMapping.ColumnMappings.Add("M9M3", "M9M3")
            tableMapping.ColumnMappings.Add("M10M3", "M10M3")
            tableMapping.ColumnMappings.Add("M11M3", "M11M3")
            tableMapping.ColumnMappings.Add("M12M3", "M12M3")
            tableMapping.ColumnMappings.Add("M13M3", "M13M3")
            tableMapping.ColumnMappings.Add("M14M3", "M14M3")
            tableMapping.ColumnMappings.Add("M15M3", "M15M3")
            tableMapping.ColumnMappings.Add("M16M3", "M16M3")
            tableMapping.ColumnMappings.Add("M17M3", "M17M3")
            tableMapping.ColumnMappings.Add("M18M3", "M18M3")
            tableMapping.ColumnMappings.Add("M19M3", "M19M3")
            tableMapping.ColumnMappings.Add("M20M3", "M20M3")
            tableMapping.ColumnMappings.Add("M21M3", "M21M3")
            tableMapping.ColumnMappings.Add("M22M3", "M22M3")
            tableMapping.ColumnMappings.Add("M23M3", "M23M3")
            tableMapping.ColumnMappings.Add("M24M3", "M24M3")
            tableMapping.ColumnMappings.Add("M25M3", "M25M3")
            tableMapping.ColumnMappings.Add("M26M3", "M26M3")
            tableMapping.ColumnMappings.Add("M27M3", "M27M3")
            tableMapping.ColumnMappings.Add("M28M3", "M28M3")
            tableMapping.ColumnMappings.Add("M29M3", "M29M3")
            tableMapping.ColumnMappings.Add("M30M3", "M30M3")
            tableMapping.ColumnMappings.Add("M31M3", "M31M3")
            tableMapping.ColumnMappings.Add("M32M3", "M32M3")
            tableMapping.ColumnMappings.Add("A1", "A1")
            tableMapping.ColumnMappings.Add("A2", "A2")
            tableMapping.ColumnMappings.Add("A3", "A3")
            tableMapping.ColumnMappings.Add("A4", "A4")
            tableMapping.ColumnMappings.Add("A5", "A5")
            tableMapping.ColumnMappings.Add("A6", "A6")
            tableMapping.ColumnMappings.Add("A7", "A7")
            tableMapping.ColumnMappings.Add("A8", "A8")
            tableMapping.ColumnMappings.Add("A9", "A9")
            tableMapping.ColumnMappings.Add("A10", "A10")
            tableMapping.ColumnMappings.Add("A11", "A11")
            tableMapping.ColumnMappings.Add("A12", "A12")
            tableMapping.ColumnMappings.Add("A13", "A13")
            tableMapping.ColumnMappings.Add("A14", "A14")
            tableMapping.ColumnMappings.Add("A15", "A15")
            tableMapping.ColumnMappings.Add("A16", "A16")
            tableMapping.ColumnMappings.Add("A17", "A17")
            tableMapping.ColumnMappings.Add("A18", "A18")
            tableMapping.ColumnMappings.Add("A19", "A19")
            tableMapping.ColumnMappings.Add("A20", "A20")
            tableMapping.ColumnMappings.Add("A21", "A21")
            tableMapping.ColumnMappings.Add("A22", "A22")
            tableMapping.ColumnMappings.Add("A23", "A23")
            tableMapping.ColumnMappings.Add("A24", "A24")
            tableMapping.ColumnMappings.Add("A25", "A25")
            tableMapping.ColumnMappings.Add("A26", "A26")
            tableMapping.ColumnMappings.Add("A27", "A27")
            tableMapping.ColumnMappings.Add("A28", "A28")
            tableMapping.ColumnMappings.Add("A29", "A29")
            tableMapping.ColumnMappings.Add("A30", "A30")
            tableMapping.ColumnMappings.Add("A31", "A31")
            tableMapping.ColumnMappings.Add("A32", "A32")
            tableMapping.ColumnMappings.Add("G1", "G1")
            tableMapping.ColumnMappings.Add("G2", "G2")
            tableMapping.ColumnMappings.Add("G3", "G3")
            tableMapping.ColumnMappings.Add("ClsTeacher", "ClsTeacher")
            tableMapping.ColumnMappings.Add("PR1", "PR1")
            tableMapping.ColumnMappings.Add("PR2", "PR2")
            tableMapping.ColumnMappings.Add("PR3", "PR3")
            tableMapping.ColumnMappings.Add("Tot1", "Tot1")
            tableMapping.ColumnMappings.Add("Tot2", "Tot2")
            tableMapping.ColumnMappings.Add("Tot3", "Tot3")
            tableMapping.ColumnMappings.Add("TotU1", "TotU1")
            tableMapping.ColumnMappings.Add("TotU2", "TotU2")
            tableMapping.ColumnMappings.Add("TotU3", "TotU3")
            tableMapping.ColumnMappings.Add("Per1", "Per1")
            tableMapping.ColumnMappings.Add("Per2", "Per2")
            tableMapping.ColumnMappings.Add("Per3", "Per3")
            tableMapping.ColumnMappings.Add("PerU1", "PerU1")
            tableMapping.ColumnMappings.Add("PerU2", "PerU2")
            tableMapping.ColumnMappings.Add("PerU3", "PerU3")
            tableMapping.ColumnMappings.Add("Res1", "Res1")
            tableMapping.ColumnMappings.Add("Res2", "Res2")
            tableMapping.ColumnMappings.Add("Res3", "Res3")
            tableMapping.ColumnMappings.Add("Pos1", "Pos1")
            tableMapping.ColumnMappings.Add("Pos2", "Pos2")
            tableMapping.ColumnMappings.Add("Pos3", "Pos3")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = Global.Soft.My.MySettings.Default.ConnectionString4
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT `FirmId`, `EntryNo`, `Id`, `Nam`, `Cls`, `Sec`, `Roll`, `S1`, `S2`, `S3`, "& _ 
                "`S4`, `S5`, `S6`, `S7`, `S8`, `S9`, `S10`, `S11`, `S12`, `S13`, `S14`, `S15`, `S"& _ 
                "16`, `S17`, `S18`, `S19`, `S20`, `S21`, `S22`, `S23`, `S24`, `S25`, `S26`, `S27`"& _ 
                ", `S28`, `S29`, `S30`, `S31`, `S32`, `SFM1`, `SFM2`, `SFM3`, `SFM4`, `SFM5`, `SF"& _ 
                "M6`, `SFM7`, `SFM8`, `SFM9`, `SFM10`, `SFM11`, `SFM12`, `SFM13`, `SFM14`, `SFM15"& _ 
                "`, `SFM16`, `SFM17`, `SFM18`, `SFM19`, `SFM20`, `SFM21`, `SFM22`, `SFM23`, `SFM2"& _ 
                "4`, `SFM25`, `SFM26`, `SFM27`, `SFM28`, `SFM29`, `SFM30`, `SFM31`, `SFM32`, `M1M"& _ 
                "1`, `M2M1`, `M3M1`, `M4M1`, `M5M1`, `M6M1`, `M7M1`, `M8M1`, `M9M1`, `M10M1`, `M1"& _ 
                "1M1`, `M12M1`, `M13M1`, `M14M1`, `M15M1`, `M16M1`, `M17M1`, `M18M1`, `M19M1`, `M"& _ 
                "20M1`, `M21M1`, `M22M1`, `M23M1`, `M24M1`, `M25M1`, `M26M1`, `M27M1`, `M28M1`, `"& _ 
                "M29M1`, `M30M1`, `M31M1`, `M32M1`, `M1M2`, `M2M2`, `M3M2`, `M4M2`, `M5M2`, `M6M2"& _ 
                "`, `M7M2`, `M8M2`, `M9M2`, `M10M2`, `M11M2`, `M12M2`, `M13M2`, `M14M2`, `M15M2`,"& _ 
                " `M16M2`, `M17M2`, `M18M2`, `M19M2`, `M20M2`, `M21M2`, `M22M2`, `M23M2`, `M24M2`"& _ 
                ", `M25M2`, `M26M2`, `M27M2`, `M28M2`, `M29M2`, `M30M2`, `M31M2`, `M32M2`, `M1M3`"& _ 
                ", `M2M3`, `M3M3`, `M4M3`, `M5M3`, `M6M3`, `M7M3`, `M8M3`, `M9M3`, `M10M3`, `M11M"& _ 
                "3`, `M12M3`, `M13M3`, `M14M3`, `M15M3`, `M16M3`, `M17M3`, `M18M3`, `M19M3`, `M20"& _ 
                "M3`, `M21M3`, `M22M3`, `M23M3`, `M24M3`, `M25M3`, `M26M3`, `M27M3`, `M28M3`, `M2"& _ 
                "9M3`, `M30M3`, `M31M3`, `M32M3`, `A1`, `A2`, `A3`, `A4`, `A5`, `A6`, `A7`, `A8`,"& _ 
                " `A9`, `A10`, `A11`, `A12`, `A13`, `A14`, `A15`, `A16`, `A17`, `A18`, `A19`, `A20"& _ 
                "`, `A21`, `A22`, `A23`, `A24`, `A25`, `A26`, `A27`, `A28`, `A29`, `A30`, `A31`, `"& _ 
                "A32`, `G1`, `G2`, `G3`, `ClsTeacher`, `PR1`, `PR2`, `PR3`, `Tot1`, `Tot2`, `Tot3"& _ 
                "`, `TotU1`, `TotU2`, `TotU3`, `Per1`, `Per2`, `Per3`, `PerU1`, `PerU2`, `PerU3`,"& _ 
                " `Res1`, `Res2`, `Res3`, `Pos1`, `Pos2`, `Pos3` FROM `QryCrossList1`"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DataSet2.QryCrossList1DataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As DataSet2.QryCrossList1DataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DataSet2.QryCrossList1DataTable = New DataSet2.QryCrossList1DataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
