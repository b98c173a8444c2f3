Option Strict Off
Option Explicit On
Module ModuleAffichage

    ' --------------------------
    ' Pour la gestion des résolutions d'affichage
    ' --------------------------

    Dim Screenvalues As System.Windows.Forms.Screen
    ''' <summary>
    ''' Read once, when the module is first used, so a later resolution change is not seen. Bounds
    ''' is the whole primary screen, taskbar included.
    ''' </summary>
    Dim coordScreen As System.Drawing.Rectangle = System.Windows.Forms.Screen.PrimaryScreen.Bounds
    Public ResX As Integer = coordScreen.Width
    Public ResY As Integer = coordScreen.Height


    ' --------------------------
    ' FONCTION D'AFFICHAGE PAR INTERPOLATION
    ' POUR ALLER TOUT DROIT !!!
    ' ET POUR PRENDRE EN COMPTE LES DIVERSES RESOLUTIONS
    ' --------------------------
    Public Sub AjusteAffichage(ByVal Frm As Form)

        Dim oObject As Control
        Dim ySize As Single
        Dim xSize As Single

        xSize = ResX / 800
        ySize = ResY / 600

        ' Each form was laid out for a reference size picked by its Name, so renaming a form
        ' changes its scale. At 1280×1024 a generic form gets x 1.6 and y about 1.71, so a control
        ' 100 wide at Left 50 becomes 160 wide at Left 80.
        Select Case Frm.Name ' FORMAT 3/4
            Case "Form6", "Form6spécial", "Form32RI"
                xSize = ResX / 1024
                ySize = ResY / 768
            Case "Form2x3"
                xSize = ResX / 800
                ySize = ResY / 768
            Case "Form32DRF"
                xSize = ResX / 800
                ySize = ResY / 820
            Case "Form32RIrep", "Form64RIrep"
                xSize = ResX / 1024
                ySize = ResY / 768
            Case Else
                xSize = ResX / 800
                ySize = ResY / 600
        End Select

        oObject = Nothing

        Frm.WindowState = FormWindowState.Maximized 'Maximise la fenêtre


        ' Only direct children of the form are scaled. Controls inside a container keep their
        ' sizes and positions within it. Every call multiplies again, so a form must pass through
        ' here only once.
        For Each oObject In Frm.Controls ' pour tous les contrôles de la fenêtre

            ' Positionne l'objet et change sa taille
            oObject.Width = Int(oObject.Width * xSize)  'Largeur
            ' Int drops the fraction, so each value can shrink by up to one pixel.
            oObject.Left = Int(oObject.Left * xSize)    'Position x dans l'écran
            oObject.Top = Int(oObject.Top * ySize)      'Position y dans l'ecran
            oObject.Height = Int(oObject.Height * ySize)  'Hauteur

            ' Modifie la taille du texte
            If TypeOf oObject Is System.Windows.Forms.Label Or TypeOf oObject Is System.Windows.Forms.TextBox Then
                Dim oFont As Single
                oFont = oObject.Font.Size
                ' The font becomes bold Microsoft Sans Serif whatever it was before. For example,
                ' 8.25 pt with y 1.71 gives about 12.7 pt.
                oFont = oFont * ySize * 0.9 ' moins gros ?
                oObject.Font = New Font("Microsoft Sans Serif", oFont, FontStyle.Bold)
            End If
        Next oObject
    End Sub
    ' --------------------------
    ' FONCTION D'AFFICHAGE PAR INTERPOLATION
    ' POUR ALLER TOUT DROIT !!!
    ' ET POUR PRENDRE EN COMPTE LES DIVERSES RESOLUTIONS
    ' --------------------------
    Public Sub AjusteAffichageTabs(ByVal Frm As Form)

        ' Tag "loaded" marks a form already scaled. A second call returns at once and does not
        ' hide the form.
        If Frm.Tag = "loaded" Then Exit Sub
        ' The form stays hidden here while its controls move and is not shown again, so the caller
        ' must show it.
        Frm.Hide()

        Dim oObject As Windows.Forms.Control
        Dim ySize As Single
        Dim xSize As Single


        Select Case Frm.Name
            Case "Form6", "Form6spécial", "Form32RI"
                xSize = ResX / 1024
                ySize = ResY / 768
            Case "Form2x3"
                xSize = ResX / 800
                ySize = ResY / 768
            Case "Form32DRF"
                xSize = ResX / 800
                ySize = ResY / 820
            Case "Form32RIrep"
                xSize = ResX / 1024
                ySize = ResY / 768
            ' The width reference is 1050 here, while AjusteAffichage uses 1024 for this form.
            Case "Form64RIrep"
                xSize = ResX / 1050
                ySize = ResY / 768
            Case Else
                xSize = ResX / 800
                ySize = ResY / 600
        End Select

        oObject = Nothing

        Frm.WindowState = FormWindowState.Maximized 'Maximise la fenêtre


        For Each oObject In Frm.Controls ' pour tous les contrôles de la fenêtre

            ' Positionne l'objet et change sa taille
            oObject.Width = Int(oObject.Width * xSize)  'Largeur
            oObject.Left = Int(oObject.Left * xSize)    'Position x dans l'écran
            oObject.Top = Int(oObject.Top * ySize)      'Position y dans l'ecran
            oObject.Height = Int(oObject.Height * ySize)  'Hauteur

            ' Modifie la taille du texte
            If TypeOf oObject Is System.Windows.Forms.Label Or TypeOf oObject Is System.Windows.Forms.TextBox Then
                Dim oFont As Single
                oFont = oObject.Font.Size
                oFont = oFont * ySize * 0.9 ' moins gros ?
                oObject.Font = New Font("Microsoft Sans Serif", oFont, FontStyle.Bold)
            End If

        Next oObject


        Frm.Tag = "loaded"

    End Sub


End Module
