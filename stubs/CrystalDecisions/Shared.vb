' Stand-in for Crystal Reports' CrystalDecisions.Shared namespace: the export format, the export
' options holder and the request context of the cached report sources.
Namespace CrystalDecisions.[Shared]

    ''' <summary>Export formats; the callers export to PDF only.</summary>
    Public Enum ExportFormatType
        PortableDocFormat = 5
    End Enum

    ''' <summary>Export settings; the callers only name the type.</summary>
    Public Class ExportOptions
    End Class

    ''' <summary>The request a cached report source is asked a cache key for.</summary>
    Public Class RequestContext
    End Class

End Namespace
