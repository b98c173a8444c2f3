' Stand-in for Crystal Reports' CrystalDecisions.Shared namespace: the export format, the export
' options holder and the request context of the cached report sources.
Namespace CrystalDecisions.[Shared]

    ''' <summary>Export formats; this stand-in writes PortableDocFormat and plain Text.</summary>
    Public Enum ExportFormatType
        NoFormat = 0
        CrystalReport = 1
        RichText = 2
        WordForWindows = 3
        Excel = 4
        PortableDocFormat = 5
        HTML32 = 6
        HTML40 = 7
        Text = 8
    End Enum

    ''' <summary>Where and how a report is exported.</summary>
    Public Class ExportOptions
        Public Property ExportFormatType As ExportFormatType = ExportFormatType.PortableDocFormat
        Public Property DestinationFileName As String = ""
    End Class

    ''' <summary>The request a cached report source is asked a cache key for.</summary>
    Public Class RequestContext
    End Class

End Namespace
