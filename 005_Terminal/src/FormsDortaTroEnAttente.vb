' EN ATTENTE : ces feuilles sont celles de DortaTro (002), que Terminal doit prendre par lien ; elles ne compilent
' pas encore ici (il leur faut la couche de modules de DortaTro, qui ne compile pas encore). Jusque-là, pour que
' Terminal se construise, chacune est la vue la plus simple (FormVueTableau). Ce fichier s'en va quand elles sont liées.

Public Class Form2Poules
    Inherits FormVueTableau
    Public Sub New()
        MyBase.New(138, 1)
    End Sub
End Class

Public Class Form2PoulesBIS
    Inherits FormVueTableau
    Public Sub New()
        MyBase.New(138, 1)
    End Sub
End Class

Public Class Form8Poules
    Inherits FormVueTableau
    Public Sub New()
        MyBase.New(138, 1)
    End Sub
End Class

Public Class Form3
    Inherits FormVueTableau
    Public Sub New()
        MyBase.New(9, 1)
    End Sub
End Class

Public Class Form2x3
    Inherits FormVueTableau
    Public Sub New()
        MyBase.New(24, 1)
    End Sub
End Class

Public Class Form8DR
    Inherits FormVueTableau
    Public Sub New()
        MyBase.New(24, 1)
    End Sub
End Class

Public Class FormTABINT8
    Inherits FormVueTableau
    Public Sub New()
        MyBase.New(24, 1)
    End Sub
End Class

Public Class FormTABINT32
    Inherits FormVueTableau
    Public Sub New()
        MyBase.New(96, 1)
    End Sub
End Class

Public Class FormTABINT128
    Inherits FormVueTableau
    Public Sub New()
        MyBase.New(128, 1)
    End Sub
End Class

