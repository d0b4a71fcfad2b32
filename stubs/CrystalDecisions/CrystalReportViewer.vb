' Stands in for Crystal Reports' CrystalDecisions.Windows.Forms.CrystalReportViewer: setting
' ReportSource, and RefreshReport, show the report's name and every row of each table bound to
' it in a grid; PrintReport writes the same to standard output (a printer is a device).
Namespace Global.CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits System.Windows.Forms.UserControl

        Private source As Object

        ' As the real viewer does, setting the source shows the report.
        Public Property ReportSource() As Object
            Get
                Return source
            End Get
            Set(ByVal value As Object)
                source = value
                RefreshReport()
            End Set
        End Property
        ''' <summary>
        ''' These display settings are only stored and change nothing that is shown.
        ''' SelectionFormula is also kept but unused, so every bound row is listed, whereas the real
        ''' viewer filters the report's records by that formula.
        ''' </summary>
        Public Property ActiveViewIndex() As Integer
        Public Property DisplayBackgroundEdge() As Boolean
        Public Property DisplayGroupTree() As Boolean
        Public Property DisplayStatusBar() As Boolean
        Public Property DisplayToolbar() As Boolean
        Public Property SelectionFormula() As String
        Public Property ViewTimeSelectionFormula() As String

        Private Function ReportName() As String
            Dim report = TryCast(ReportSource, CrystalDecisions.CrystalReports.Engine.ReportClass)
            If report Is Nothing Then Return TypeName(ReportSource)
            Return report.ResourceName
        End Function

        Private Function BoundTables() As List(Of DataTable)
            Dim tables As New List(Of DataTable)
            Dim report = TryCast(ReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument)
            If report IsNot Nothing AndAlso TypeOf report.BoundData Is DataSet Then
                tables.AddRange(CType(report.BoundData, DataSet).Tables.Cast(Of DataTable)())
            ElseIf report IsNot Nothing AndAlso TypeOf report.BoundData Is DataTable Then
                tables.Add(CType(report.BoundData, DataTable))
            End If
            Return tables
        End Function

        Public Sub RefreshReport()
            If Controls.Count > 0 Then Controls(0).Dispose()
            Controls.Clear()
            Dim page As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .FlowDirection = FlowDirection.TopDown, .WrapContents = False, .AutoScroll = True}
            Controls.Add(page)
            page.Controls.Add(New Label With {.Text = ReportName(), .AutoSize = True})
            For Each table In BoundTables()
                page.Controls.Add(New Label With {.Text = table.TableName, .AutoSize = True})
                Dim grid As New DataGridView With {.Name = table.TableName, .ReadOnly = True, .AllowUserToAddRows = False, .AutoSize = True}
                page.Controls.Add(grid)
                grid.DataSource = table
            Next
        End Sub

        Public Sub PrintReport()
            Console.Out.WriteLine(ReportName())
            For Each table In BoundTables()
                Console.Out.WriteLine(table.TableName)
                Console.Out.WriteLine(String.Join(vbTab, table.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName)))
                For Each row As DataRow In table.Rows
                    Console.Out.WriteLine(String.Join(vbTab, row.ItemArray.Select(Function(v) Convert.ToString(v))))
                Next
            Next
        End Sub
    End Class

End Namespace
