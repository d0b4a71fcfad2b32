' Stands in for Crystal Reports' CrystalDecisions.CrystalReports.Engine (the report renderer's
' documents): a report keeps the data bound to its tables for the viewer; no .rpt layout is read.
Namespace Global.CrystalDecisions.CrystalReports.Engine

    Public Class ReportDocument
        Inherits System.ComponentModel.Component

        Friend BoundData As Object
        Private ReadOnly mDatabase As New Database(Me)
        Private ReadOnly mDefinition As New ReportDefinition

        Public ReadOnly Property Database() As Database
            Get
                Return mDatabase
            End Get
        End Property

        Public ReadOnly Property ReportDefinition() As ReportDefinition
            Get
                Return mDefinition
            End Get
        End Property

        Public Sub Close()
            BoundData = Nothing
        End Sub
    End Class

    Public Class ReportClass
        Inherits ReportDocument

        Public Overridable Property ResourceName() As String
    End Class

    Public Class Database
        Private ReadOnly mTables As Tables

        Friend Sub New(ByVal report As ReportDocument)
            mTables = New Tables(report)
        End Sub

        Public ReadOnly Property Tables() As Tables
            Get
                Return mTables
            End Get
        End Property
    End Class

    Public Class Tables
        Private ReadOnly mReport As ReportDocument

        Friend Sub New(ByVal report As ReportDocument)
            mReport = report
        End Sub

        ' The report's tables come from its layout; here every index reaches the report's data.
        Default Public ReadOnly Property Item(ByVal index As Integer) As Table
            Get
                Return New Table(mReport)
            End Get
        End Property
    End Class

    Public Class Table
        Private ReadOnly mReport As ReportDocument

        Friend Sub New(ByVal report As ReportDocument)
            mReport = report
        End Sub

        Public Sub SetDataSource(ByVal dataSet As DataSet)
            mReport.BoundData = dataSet
        End Sub

        Public Sub SetDataSource(ByVal dataTable As DataTable)
            mReport.BoundData = dataTable
        End Sub
    End Class

    Public Class ReportDefinition
        ''' <summary>
        ''' Each call returns a new, empty Section, so nothing set through it is kept or shown. The
        ''' real engine returns the sections of the report's layout.
        ''' </summary>
        Public ReadOnly Property Sections() As Sections
            Get
                Return New Sections
            End Get
        End Property
    End Class

    Public Class Sections
        Default Public ReadOnly Property Item(ByVal index As Integer) As Section
            Get
                Return New Section
            End Get
        End Property
    End Class

    Public Class Section
    End Class

End Namespace
