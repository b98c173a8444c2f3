''' <summary>
''' Typed wrapper around the embedded CrystalReport3.rpt layout.
''' </summary>
Public Class CrystalReport3
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    ''' <summary>
    ''' ResourceName is the short name of the layout file. The setter ignores any assigned value, so
    ''' this name stays fixed for every instance.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "CrystalReport3.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

    Public Overrides Property NewGenerator() As Boolean
        Get
            Return True
        End Get
        Set(ByVal value As Boolean)
            ' Do nothing
        End Set
    End Property

    ''' <summary>
    ''' FullResourceName is the layout's embedded resource name: the "PodiumPrj." prefix plus the
    ''' same file name that ResourceName returns. Like the other two properties, it cannot be
    ''' changed by assignment.
    ''' </summary>
    Public Overrides Property FullResourceName() As String
        Get
            Return "PodiumPrj.CrystalReport3.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

End Class
