''' <summary>
''' Names CryPAPNew_2.rpt as the report this Crystal ReportClass loads; assignments to ResourceName
''' are discarded.
''' </summary>
Public Class CryPAPNew_2
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "CryPAPNew_2.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

End Class
