' Les feuilles que FormMain ouvre par code de tableau et qu'aucune partie ne contient (ni sous un autre
' nom qui compile ici) : la vue la plus simple, FormVueTableau, avec le nombre de places de leur panel.
' Form64DRFrep et Form64SRFrep montrent le repêchage (TextBox128 à TextBox190) de Form64DRF et Form64SRF.

Public Class Form4Poules
    Inherits FormVueTableau
    Public Sub New()
        MyBase.New(138, 1)
    End Sub
End Class

Public Class Form4PoulesBIS
    Inherits FormVueTableau
    Public Sub New()
        MyBase.New(138, 1)
    End Sub
End Class

Public Class Form8PoulesBIS
    Inherits FormVueTableau
    Public Sub New()
        MyBase.New(138, 1)
    End Sub
End Class

Public Class Form16Poules
    Inherits FormVueTableau
    Public Sub New()
        MyBase.New(138, 1)
    End Sub
End Class

Public Class Form16PoulesBIS
    Inherits FormVueTableau
    Public Sub New()
        MyBase.New(138, 1)
    End Sub
End Class

Public Class Form8DRF
    Inherits FormVueTableau
    Public Sub New()
        MyBase.New(24, 1)
    End Sub
End Class

Public Class Form8RI
    Inherits FormVueTableau
    Public Sub New()
        MyBase.New(24, 1)
    End Sub
End Class

Public Class Form16DRF
    Inherits FormVueTableau
    Public Sub New()
        MyBase.New(48, 1)
    End Sub
End Class

Public Class Form16SRF
    Inherits FormVueTableau
    Public Sub New()
        MyBase.New(48, 1)
    End Sub
End Class

Public Class Form16DR
    Inherits FormVueTableau
    Public Sub New()
        MyBase.New(48, 1)
    End Sub
End Class

Public Class Form16RI
    Inherits FormVueTableau
    Public Sub New()
        MyBase.New(48, 1)
    End Sub
End Class

Public Class Form32DRF
    Inherits FormVueTableau
    Public Sub New()
        MyBase.New(96, 1)
    End Sub
End Class

Public Class Form32SRF
    Inherits FormVueTableau
    Public Sub New()
        MyBase.New(96, 1)
    End Sub
End Class

Public Class Form32DR
    Inherits FormVueTableau
    Public Sub New()
        MyBase.New(96, 1)
    End Sub
End Class

Public Class Form32RI
    Inherits FormVueTableau
    Public Sub New()
        MyBase.New(96, 1)
    End Sub
End Class

Public Class Form64DRFrep
    Inherits FormVueTableau
    Public Sub New()
        MyBase.New(63, 128)
    End Sub
End Class

Public Class Form64SRFrep
    Inherits FormVueTableau
    Public Sub New()
        MyBase.New(63, 128)
    End Sub
End Class

