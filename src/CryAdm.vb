''' <summary>
''' Names CryAdm.rpt as the report this Crystal ReportClass loads; assignments to ResourceName are
''' discarded.
''' </summary>
Public Class CryAdm
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "CryAdm.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

End Class
