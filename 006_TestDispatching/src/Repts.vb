' Rapports typés des écrans de répartition : chacun lit sa mise en page <Nom>.rpt (texte) à côté.

''' <summary>Répartition sur 1 tapis (FormRepart1) ; mise en page Rept1.rpt.</summary>
Public Class Rept1
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class

''' <summary>Répartition sur 2 tapis (FormRepart2) ; mise en page Rept2.rpt.</summary>
Public Class Rept2
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class

''' <summary>Répartition sur 3 tapis (FormRepart3) ; mise en page Rept3.rpt.</summary>
Public Class Rept3
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class

''' <summary>Répartition sur 4 tapis en ligne (FormRepart4) ; mise en page Rept4.rpt.</summary>
Public Class Rept4
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class

''' <summary>Répartition sur 4 tapis en salle (FormRepart4bis) ; mise en page Rept4BIS.rpt.</summary>
Public Class Rept4BIS
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class

''' <summary>Répartition sur 5 tapis (FormRepart5) ; mise en page Rept5.rpt.</summary>
Public Class Rept5
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class

''' <summary>Répartition sur 5 tapis en salle (FormRepart5bis) ; mise en page Rept5BIS.rpt.</summary>
Public Class Rept5BIS
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class

''' <summary>Répartition sur 6 tapis (FormRepart6) ; mise en page Rept6.rpt.</summary>
Public Class Rept6
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class

''' <summary>Répartition sur 6 tapis en salle (FormRepart6bis) ; mise en page Rept6BIS.rpt.</summary>
Public Class Rept6BIS
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class

''' <summary>Répartition sur 8 tapis (FormRepart8) ; mise en page Rept8.rpt.</summary>
Public Class Rept8
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
