''' <summary>
''' Fills the help window's title, button and label texts when it opens, in English or French, with
''' worked examples of splitting, moving, renumbering and swapping mats. The choice is made once,
''' from the language code, when the form loads. The button only closes the form. No schedule data
''' is read or changed here. The labels only show fixed example durations before and after each
''' action.
''' </summary>
Public Class FormAide


    ''' <summary>
    ''' Only closes the form; nothing is passed back to the code that opened it.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()

    End Sub

    ''' <summary>
    ''' Runs once per form instance on the Load event. A language change made while the help is open
    ''' shows only after the form is reopened.
    ''' </summary>
    Private Sub FormAide_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Positionne les libellés en language sélectionné 


        Select Case Trim(Langue)
            Case "EN", "en" 'sélection de la langue en
                Me.Text = "Help"
                Label1.Text = "Mat 1 = 2h 37 min."
                Label2.Text = "Mat 2 = 2h 30 min."
                Label3.Text = "Mat 3 = 2h 20 min."

                ' The before and after labels trace a swap: mats 1, 2 and 3 at 2h 37, 2h 30 and 2h
                ' 20 become mat 3 at 2h 37 and mat 1 at 2h 20, with mat 2 unchanged.
                Label4.Text = "Mat 2 = 2h 30 min."
                Label5.Text = "Mat 1 = 2h 37 min."
                Label9.Text = "Mat 3 = 2h 37 min."
                Label10.Text = "Mat 2 = 2h 30 min."
                Label11.Text = "Mat1 = 2h 20 min."

                Label12.Text = "Click right on Mat 1 then Click right on Mat  3"


                Label15.Text = "Effect ->"
                Label16.Text = "Mat 3 = 2h 20 min."
                Label17.Text = "Mat 2 = 2h 30 min."
                Label18.Text = "Mat 1 = 2h 37 min."
                Label19.Text = "Click left on the label Mat 1 then Click left on the label Mat 3 invert Mat's numbers"
                Label23.Text = "Mat 3 = 2h 37 min."
                Label24.Text = "Mat 2 = 2h 30 min."
                Label25.Text = "Mat 1 = 2h 20 min."
                Label26.Text = "Mat 2 = 3h 25 min."
                Label27.Text = "Mat 1 = 1h 42 min."
                Label28.Text = "Effect ->"
                Label29.Text = "Mat 1 = 1h 42 min."
                Label30.Text = "Mat 1 = 1h 42 min."
                Label31.Text = "Effect ->"
                Label32.Text = "Double Click on a Category"
                Label33.Text = "Split-up category"
                Label36.Text = "Drag and drop"
                Label37.Text = "Change Mat's number"
                Label38.Text = "To invert two Mats"

                Button1.Text = "Close"


            Case "FR", "fr" 'sélection de la langue FR

                ' This branch sets exactly the same controls with the same durations as the
                ' English one, so an edit to an example must be made in both branches.
                Me.Text = "Aide"
                'sélection en français
                Label1.Text = "Tapis 1 = 2h 37 min."
                Label2.Text = "Tapis 2 = 2h 30 min."
                Label3.Text = "Tapis 3 = 2h 20 min."

                Label4.Text = "Tapis 2 = 2h 30 min."
                Label5.Text = "Tapis 1 = 2h 37 min."
                Label9.Text = "Tapis 3 = 2h 37 min."
                Label10.Text = "Tapis 2 = 2h 30 min."
                Label11.Text = "Tapis 1 = 2h 20 min."
                Label12.Text = "Clic droit sur 'Tapis 1'  puis clic droit 'sur tapis 3'"


                Label15.Text = "Effet ->"
                Label16.Text = "Tapis 3 = 2h 20 min."
                Label17.Text = "Tapis 2 = 2h 30 min."
                Label18.Text = "Tapis 1 = 2h 37 min."
                Label19.Text = "Clic gauche sur l'étiquette 'Tapis 1' puis click gauche  sur l'étiquette 'Tapis 3' intervertit les n° des tapis"
                Label23.Text = "Tapis 3 = 2h 37 min."
                Label24.Text = "Tapis 2 = 2h 30 min."
                Label25.Text = "Tapis 1 = 2h 20 min."
                Label26.Text = "Tapis 2 = 3h 25 min."
                Label27.Text = "Tapis 1 = 1h 42 min."
                Label28.Text = "Effet ->"
                Label29.Text = "Tapis 1 = 1h 42 min."
                Label30.Text = "Tapis 1 = 1h 42 min."
                Label31.Text = "Effet ->"
                Label32.Text = "Double clic sur une catégorie"
                Label33.Text = "Pour diviser une catégorie"
                Label36.Text = "Pour déplacer une catégorie - Glisser déposer (Drag-drop)"
                Label37.Text = "Pour changer le numéro des tapis"
                Label38.Text = "Pour intervertir le contenu de deux Tapis"

                Button1.Text = "Fermer"


        End Select

    End Sub
End Class
