' Stands in for Crystal Reports' CrystalDecisions.Shared (types the report classes name).
Namespace Global.CrystalDecisions.Shared

    Public Class ExportOptions
    End Class

    Public Class RequestContext
    End Class

End Namespace
