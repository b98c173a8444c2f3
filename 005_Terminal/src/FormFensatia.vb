''' <summary>
''' On load, centres eight equally sized panels horizontally, stacks them top to bottom with equal
''' gaps, and centres the quit button; clicking that button hides the form.
''' </summary>
Public Class FormFensatia

    Private Sub FormFensatia_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Largeur As Integer = Me.Width 'Largeur de la form en px
        Dim Hauteur As Integer = Me.Height 'Hauteur de la form en px
        Dim panelHeight As Integer
        Dim gapHeight As Object
        Dim offTop As Integer
        'Centrage common
        Panel1.Left = (Largeur - Panel1.Width) / 2
        ' The division gives a fractional result, which is rounded to a whole pixel when stored in
        ' Left.
        Panel2.Left = (Largeur - Panel2.Width) / 2
        Panel3.Left = (Largeur - Panel3.Width) / 2
        Panel4.Left = (Largeur - Panel4.Width) / 2
        Panel5.Left = (Largeur - Panel5.Width) / 2
        Panel6.Left = (Largeur - Panel6.Width) / 2
        Panel7.Left = (Largeur - Panel7.Width) / 2
        Panel8.Left = (Largeur - Panel8.Width) / 2

        'Espacement entre les panels
        offTop = Hauteur - Panel1.Height * 8
        ' The spare height is split into ten gaps, but only eight are placed, so the bottom keeps
        ' two gaps' worth. With Height 900 and panels 100 high, the gap is 10 and Panel8 spans 780
        ' to 880.
        gapHeight = offTop / 10
        panelHeight = Panel1.Height
        Panel1.Top = gapHeight
        Panel2.Top = Panel1.Top + panelHeight + gapHeight
        Panel3.Top = Panel2.Top + panelHeight + gapHeight
        Panel4.Top = Panel3.Top + panelHeight + gapHeight
        Panel5.Top = Panel4.Top + panelHeight + gapHeight
        Panel6.Top = Panel5.Top + panelHeight + gapHeight
        Panel7.Top = Panel6.Top + panelHeight + gapHeight
        Panel8.Top = Panel7.Top + panelHeight + gapHeight

        But_Quit.Left = Me.Width / 2 - But_Quit.Width / 2
        'affichage
        Me.Show()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But_Quit.Click
        ' Hiding keeps this instance, so showing it again does not rerun Load.
        Me.Hide()
    End Sub
End Class
