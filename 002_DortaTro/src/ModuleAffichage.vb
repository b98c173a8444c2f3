''' <summary>
''' Rescales Windows Forms layouts, designed for a fixed base resolution, to fit the primary
''' screen's resolution. The module-level ratios compare the primary screen bounds with 1024 x 768
''' and drive most routines. AjusteAffichage128 and AjusteAffichageTabs instead pick a base size by
''' form name, and AjusteAffichageForm2Tri32 uses 800 x 600. Most routines multiply the current
''' Width, Left, Top and Height of a form's direct child controls, then rebuild Label and TextBox
''' fonts as Microsoft Sans Serif at the scaled size. Because scaling works from the sizes present
''' at call time, calling a routine twice on the same form scales it twice; only AjusteAffichageTabs
''' guards against this, through Frm.Tag. Nested controls are reached only through AjustePanels,
''' AjustePanelFight, the Panel1 pass of AjusteAffichageForm2Tri32 and the named lookups of
''' AjusteAffichageJUDO_W.
''' </summary>
Module ModuleAffichage

    Public Screenvalues As Screen
    ''' <summary>
    ''' Captured once, when the module is first used, so later display changes are not seen unless
    ''' coordScreen is reassigned.
    ''' </summary>
    Public coordScreen As Rectangle = Screen.PrimaryScreen.Bounds
    Public ResX As Integer = coordScreen.Width
    Public ResY As Integer = coordScreen.Height
    ''' <summary>
    ''' Example for a 1920 x 1080 screen: RatioLargeur = 1920 / 1024 = 1.875 and RatioHauteur = 1080
    ''' / 768 = 1.40625, giving a Single value because "/" is floating division.
    ''' </summary>
    Public RatioLargeur As Single = ResX / 1024
    Public RatioHauteur As Single = ResY / 768

    ''' <summary>
    ''' Recomputes the width ratio from coordScreen and rewrites ResX as a side effect; RatioLargeur
    ''' itself is not updated.
    ''' </summary>
    Function sglRatioLarg() As Single
        ResX = coordScreen.Width
        Return ResX / 1024
    End Function
    Function sglRatioLong() As Single
        ResY = coordScreen.Height
        Return ResY / 768
    End Function

    ''' <summary>
    ''' Frm is untyped, so every member access is late bound and works only with Option Strict Off;
    ''' Frm must still expose Width, Height, WindowState and Controls.
    ''' </summary>
    Public Sub AjusteAffichageFightBIS(ByVal Frm)

        'Ecoordonnées de la feuille en cours
        'Ratio largeur par rapport à la définition de base utilisée 1024 x 768
        'Ajuste la taille selon le ratio de la feuille , puis le resizing
        Frm.Width = Frm.Width * RatioLargeur
        Frm.Height = Frm.Height * RatioHauteur

        ' The scaled Width and Height become the restore size, while the window itself fills the
        ' screen.
        Frm.WindowState = FormWindowState.Maximized

        Dim ctrl As Control
        Dim fontseule As Single
        For Each ctrl In Frm.Controls

            ' Top-level panels keep their size and position, and because the loop does not
            ' recurse, their children are left unchanged too.
            If TypeOf ctrl Is Panel Then
            Else

                ' Int truncates before CInt converts: for example, a width of 100 at ratio 1.875
                ' gives 187.5, which becomes 187.
                ctrl.Width = CInt(Int(ctrl.Width * RatioLargeur))
                ctrl.Left = CInt(Int(ctrl.Left * RatioLargeur))
                ctrl.Top = CInt(Int(ctrl.Top * RatioHauteur))
                ctrl.Height = CInt(Int(ctrl.Height * RatioHauteur))

                ' The font is rebuilt from its current size: 12 pt at ratio 1.40625 gives 12 *
                ' 1.40625 * 0.9 = 15.1875 pt. The original family and style are replaced by bold
                ' Microsoft Sans Serif.
                If TypeOf ctrl Is Label Or TypeOf ctrl Is TextBox Then
                    fontseule = ctrl.Font.Size()
                    fontseule = fontseule * RatioHauteur * 0.9

                    ctrl.Font = New Font("Microsoft Sans Serif", fontseule, FontStyle.Bold)
                End If
            End If
        Next

    End Sub

    ''' <summary>
    ''' Same as AjusteAffichageFightBIS, except that panels are scaled too; their children are still
    ''' not visited.
    ''' </summary>
    Public Sub AjusteAffichageFight(ByVal Frm)

        'Ecoordonnées de la feuille en cours
        'Ratio largeur par rapport à la définition de base utilisée 1024 x 768
        'Ajuste la taille selon le ratio de la feuille , puis le resizing
        Frm.Width = Frm.Width * RatioLargeur
        Frm.Height = Frm.Height * RatioHauteur

        Frm.WindowState = FormWindowState.Maximized

        Dim ctrl As Control
        Dim fontseule As Single

        For Each ctrl In Frm.Controls
            With ctrl
                .Width = CInt(Int(.Width * RatioLargeur))
                .Left = CInt(Int(.Left * RatioLargeur))
                .Top = CInt(Int(.Top * RatioHauteur))
                .Height = CInt(Int(.Height * RatioHauteur))

                If TypeOf ctrl Is Label Or TypeOf ctrl Is TextBox Then
                    fontseule = ctrl.Font.Size()
                    fontseule = fontseule * RatioHauteur * 0.9
                    ctrl.Font = New Font("Microsoft Sans Serif", fontseule, FontStyle.Bold)
                End If

            End With
        Next

    End Sub

    ''' <summary>
    ''' Does not resize the form itself; it only maximizes it and scales its direct children with
    ''' ratios chosen from the form's name.
    ''' </summary>
    Public Sub AjusteAffichage128(ByVal Frm As Form)

        'Collection de controls
        Dim ctrl As Control
        'ratio hauteur et largeur déterminés en fonction des modèles de base utilisés
        Dim lRatioWidth As Single = ResX / 800
        Dim lRatioHeight As Single = ResY / 600
        'Si définition supérieure avec feuille en full screen
        Select Case Frm.Name
            Case "Form6", "Form6spécial", "Form32RI"
                lRatioWidth = ResX / 1024
                lRatioHeight = ResY / 768
            Case "Form2x3"
                lRatioWidth = ResX / 800
                lRatioHeight = ResY / 768
            Case "Form32DRF"
                lRatioWidth = ResX / 800
                lRatioHeight = ResY / 820
            Case "Form32RIrep", "Form64RIrep"
                lRatioWidth = ResX / 1024
                lRatioHeight = ResY / 768
            Case Else
                lRatioWidth = ResX / 800
                lRatioHeight = ResY / 650
        End Select
        'controls internes de la feuille
        Dim ctrlint As Control = Nothing
        'Taille de la fonte à réinitialiser
        Dim fontseule As Single
        'Feuille en fullscreen
        Frm.WindowState = FormWindowState.Maximized
        'Action dans la collection de controls
        For Each ctrl In Frm.Controls
            'Ajustement de la taille et de la position des Labels 
            ctrl.Width = CInt(Int(ctrl.Width * lRatioWidth))
            ctrl.Left = CInt(Int(ctrl.Left * lRatioWidth))
            ctrl.Top = CInt(Int(ctrl.Top * lRatioHeight))
            ctrl.Height = CInt(Int(ctrl.Height * lRatioHeight))
            'Si c'est une label ou un textbox ajuste la font
            'pour etre visible sur du full screen
            If TypeOf ctrl Is Label Or TypeOf ctrl Is TextBox Then
                ' Label and TextBox fonts follow the height ratio only, so text grows with the
                ' vertical scale even when the width ratio differs.
                fontseule = ctrl.Font.Size
                fontseule = fontseule * lRatioHeight * 0.9
                ctrl.Font = New Font("Microsoft Sans Serif", fontseule, FontStyle.Bold)
            End If
        Next

    End Sub

    ''' <summary>
    ''' Every direct child is scaled by the module ratios except the three named panels, which keep
    ''' their design size and position; their contents are not touched here.
    ''' </summary>
    Public Sub AjusteAffichage(ByVal Frm)

        'Ecoordonnées de la feuille en cours
        'Ratio largeur par rapport à la définition de base utilisée 1024 x 768
        'Largeur Screen / largeur origine, Longueur Screen / longueur Orig
        'Ajuste la taille selon le ratio de la feuille , puis le resizing
        Frm.Width = Frm.Width * RatioLargeur
        Frm.Height = Frm.Height * RatioHauteur

        Frm.WindowState = FormWindowState.Maximized

        Dim ctrl As Control
        Dim fontseule As Single

        Dim i As Integer = 0

        For Each ctrl In Frm.Controls

            If Not ctrl.Name = "PanelSons" And Not ctrl.Name = "PanelTeam" And Not ctrl.Name = "PanelPoints" Then
                ctrl.Width = CInt(Int(ctrl.Width * RatioLargeur))
                ctrl.Left = CInt(Int(ctrl.Left * RatioLargeur))
                ctrl.Top = CInt(Int(ctrl.Top * RatioHauteur))
                ctrl.Height = CInt(Int(ctrl.Height * RatioHauteur))

                If TypeOf ctrl Is Label Or TypeOf ctrl Is TextBox Then
                    fontseule = ctrl.Font.Size()
                    fontseule = fontseule * RatioHauteur * 0.9

                    ctrl.Font = New Font("Microsoft Sans Serif", fontseule, FontStyle.Bold)
                    ' Frm.name is late bound and resolves to the Name property regardless of case.
                    If Frm.name = "FormMatchDuoDéc1024" Then

                        Select Case ctrl.Name
                            Case "LabTotalLigne101", "LabTotalLigne102", "LabTotalLigne103", _
                            "LabTotalLigne104", "LabTotalLigne105", "LabTotalLigne106", "LabTotalLigne107", _
                            "LabTotalLigne108"

                                ' fontseule has already been scaled once, so these eight total
                                ' labels end at original * RatioHauteur² * 0.63. For example, 12
                                ' pt at 1.40625 gives 15.1875, and then 15.1875 * 1.40625 * 0.7 ≈
                                ' 14.95 pt.
                                fontseule = fontseule * RatioHauteur * 0.7

                                ctrl.Font = New Font("Microsoft Sans Serif", fontseule, FontStyle.Bold)

                        End Select


                    End If

                End If
            End If

        Next

    End Sub

    ''' <summary>
    ''' Scales only the children of Pan, using the module ratios; the panel's own size and position
    ''' are left to the caller.
    ''' </summary>
    Public Sub AjustePanels(ByVal Pan As Panel)

        'Ecoordonnées de la feuille en cours
        'Ratio largeur par rapport à la définition de base utilisée 1024 x 768
        'Largeur Screen / largeur origine, Longueur Screen / longueur Orig
        'Ajuste la taille selon le ratio de la feuille , puis le resizing


        Dim ctrl As Control
        Dim fontseule As Single

        For Each ctrl In Pan.Controls


            ctrl.Width = CInt(Int(ctrl.Width * RatioLargeur))
            ctrl.Left = CInt(Int(ctrl.Left * RatioLargeur))
            ctrl.Top = CInt(Int(ctrl.Top * RatioHauteur))
            ctrl.Height = CInt(Int(ctrl.Height * RatioHauteur))


            If TypeOf ctrl Is Label Or TypeOf ctrl Is TextBox Then
                fontseule = ctrl.Font.Size()
                ' The two point labels get a 0.8 factor instead of 0.9, so they come out about 11
                ' % smaller than other text in the panel.
                If ctrl.Name = "LabPTSB" Or ctrl.Name = "LabPTSR" Then
                    fontseule = fontseule * RatioHauteur * 0.8

                Else
                    fontseule = fontseule * RatioHauteur * 0.9
                End If
                ctrl.Font = New Font("Microsoft Sans Serif", fontseule, FontStyle.Bold)

            End If
        Next

    End Sub

    ''' <summary>
    ''' Unlike the other routines, this one can be called repeatedly: the Tag marker set at the end
    ''' makes later calls on the same form instance return at once.
    ''' </summary>
    Public Sub AjusteAffichageTabs(ByVal Frm As Form)

        'Collection de controls
        Dim ctrl As Control
        'ratio hauteur et largeur déterminés en fonction des modèles de base utilisés
        Dim lRatioWidth As Single
        Dim lRatioHeight As Single
        'controls internes de la feuille
        Dim ctrlint As Control
        'Taille de la fonte à réinitialiser
        Dim fontseule As Single
        'Si la feuille n'a pas déjà été redimensionnée
        If Frm.Tag = "loaded" Then Exit Sub
        ' The form is hidden while its controls are moved and resized, and it is not shown again
        ' here.
        Frm.Hide()
        'Si définition supérieure avec feuille en full screen
        Select Case Frm.Name
            Case "Form6", "Form6spécial", "Form32RI"
                lRatioWidth = ResX / 1024
                lRatioHeight = ResY / 768
            Case "Form2x3"
                lRatioWidth = ResX / 800
                lRatioHeight = ResY / 768
            Case "Form32DRF"
                lRatioWidth = ResX / 800
                lRatioHeight = ResY / 820
            Case "Form32RIrep"
                lRatioWidth = ResX / 1024
                lRatioHeight = ResY / 768
            ' Form64RIrep uses a 1050-pixel base width here, while AjusteAffichage128 gives it
            ' 1024; the default height base is 600 here versus 650 there.
            Case "Form64RIrep"
                lRatioWidth = ResX / 1050
                lRatioHeight = ResY / 768
            Case Else
                lRatioWidth = ResX / 800
                lRatioHeight = ResY / 600
        End Select
        'RAZ de la variable déterminant ctrlint à null
        ctrlint = Nothing
        'Feuille en fullscreen
        Frm.WindowState = FormWindowState.Maximized
        'Action dans la collection de controls
        For Each ctrl In Frm.Controls
            'Ajustement de la taille et de la position des Labels 
            If ctrl.Name <> "PictPrintIcon" And ctrl.Name <> "PictPrintMulti" Then
                ' The two print pictures keep their pixel size but are still repositioned by the
                ' ratios below.
                ctrl.Width = CInt(Int(ctrl.Width * lRatioWidth))
                ctrl.Height = CInt(Int(ctrl.Height * lRatioHeight))
            End If
            ctrl.Left = CInt(Int(ctrl.Left * lRatioWidth))
            ctrl.Top = CInt(Int(ctrl.Top * lRatioHeight))
            'Si c'est une label ou un textbox ajuste la font
            'pour etre visible sur du full screen
            If TypeOf ctrl Is Label Or TypeOf ctrl Is TextBox Then
                fontseule = ctrl.Font.Size
                fontseule = fontseule * lRatioHeight * 0.9
                ctrl.Font = New Font("Microsoft Sans Serif", fontseule, FontStyle.Bold)
            End If
        Next
        'Marque la feuille comme ayant déjà été redimensionnée 
        Frm.Tag = "loaded"
    End Sub

    ''' <summary>
    ''' Hides the form, then scales the form, its direct children and the text boxes inside Panel1,
    ''' all against an 800 x 600 base.
    ''' </summary>
    Public Sub AjusteAffichageForm2Tri32(ByVal Frm)

        'Collection de controls
        Dim ctrl As Control
        Frm.Hide()

        'ratio hauteur et largeur déterminés en fonction des modèles de base utilisés
        Dim lRatioWidth As Single = ResX / 800
        Dim lRatioHeight As Single = ResY / 600

        'Feuille en fullscreen
        Frm.Width = Frm.Width * lRatioWidth
        Frm.Height = Frm.Height * lRatioHeight
        Frm.WindowState = FormWindowState.Maximized

        'controls internes de la feuille
        Dim ctrlint As Control

        ' Unlike the other routines, buttons also get a rescaled font; a control is never both a
        ' Button and a Label, so each font is scaled at most once.
        For Each ctrl In Frm.Controls

            ctrl.Width = CInt(Int(ctrl.Width * lRatioWidth))
            ctrl.Left = CInt(Int(ctrl.Left * lRatioWidth))
            ctrl.Top = CInt(Int(ctrl.Top * lRatioHeight))
            ctrl.Height = CInt(Int(ctrl.Height * lRatioHeight))

            If TypeOf ctrl Is Button Then
                Dim fontbutton As Single
                fontbutton = ctrl.Font.Size()
                fontbutton = fontbutton * lRatioHeight * 0.9
                ctrl.Font = New Font("Microsoft Sans Serif", fontbutton, FontStyle.Bold)
            End If


            If TypeOf ctrl Is Label Or TypeOf ctrl Is TextBox Then
                Dim fontseule As Single
                fontseule = ctrl.Font.Size()
                fontseule = fontseule * lRatioHeight * 0.9
                ctrl.Font = New Font("Microsoft Sans Serif", fontseule, FontStyle.Bold)
            End If


        Next

        ' This second pass is needed because the first loop covers only direct children. Only
        ' TextBox controls inside Panel1 are scaled, so other controls inside it keep their design
        ' size and position.
        For Each ctrl In Frm.Controls

            If ctrl.Name = "Panel1" Then
                For Each ctrlint In ctrl.Controls
                    If TypeOf ctrlint Is TextBox Then
                        ctrlint.Width = CInt(Int(ctrlint.Width * lRatioWidth))
                        ctrlint.Left = CInt(Int(ctrlint.Left * lRatioWidth))
                        ctrlint.Top = CInt(Int(ctrlint.Top * lRatioHeight))
                        ctrlint.Height = CInt(Int(ctrlint.Height * lRatioHeight))
                        Dim fontint As Single = ctrlint.Font.Size()
                        fontint = fontint * lRatioHeight * 0.9
                        ctrlint.Font = New Font("Microsoft Sans Serif", fontint, FontStyle.Bold)
                    End If
                Next

            End If


        Next

    End Sub

    ''' <summary>
    ''' Scales the panel itself as well as its children. It uses CInt rounding instead of Int
    ''' truncation, so 187.5 becomes 188 here instead of 187, and it rebuilds fonts as Regular
    ''' rather than Bold.
    ''' </summary>
    Public Sub AjustePanelFight(ByVal Pan As Panel)

        'Ecoordonnées de la feuille en cours
        'Ratio largeur par rapport à la définition de base utilisée 1024 x 768
        'Largeur Screen / largeur origine, Longueur Screen / longueur Orig
        'Ajuste la taille selon le ratio de la feuille , puis le resizing

        Pan.Width = CInt(Pan.Width * RatioLargeur)
        Pan.Height = CInt(Pan.Height * RatioHauteur)

        Dim ctrl As Control
        Dim fontseule As Single

        For Each ctrl In Pan.Controls

            ctrl.Width = CInt(ctrl.Width * RatioLargeur)
            ctrl.Left = CInt(ctrl.Left * RatioLargeur)
            ctrl.Top = CInt(ctrl.Top * RatioHauteur)
            ctrl.Height = CInt(ctrl.Height * RatioHauteur)


            If TypeOf ctrl Is Label Or TypeOf ctrl Is TextBox Then
                fontseule = ctrl.Font.Size()
                If ctrl.Name = "LabPTSB" Or ctrl.Name = "LabPTSR" Then
                    fontseule = fontseule * RatioHauteur * 0.8

                Else
                    fontseule = fontseule * RatioHauteur * 0.9
                End If
                ctrl.Font = New Font("Microsoft Sans Serif", fontseule, FontStyle.Regular)

            End If
        Next

    End Sub

    ''' <summary>
    ''' Lays out the score screen as two stacked bands, red (PanelFondR) above white (PanelFondB),
    ''' each a third of the form height, with the info labels below. Every named control must exist:
    ''' a missing key returns Nothing and the first member access on it throws.
    ''' </summary>
    Public Sub AjusteAffichageJUDO_W(ByVal Frm)
        Frm.Width = Frm.Width * RatioLargeur
        Frm.Height = Frm.Height * RatioHauteur
        Frm.WindowState = FormWindowState.Maximized
        'Retaille la barre de données de base
        Frm.controls("PanelFondR").width = Frm.Width
        Frm.controls("PanelFondB").width = Frm.Width
        ' For example, a height of 1080 gives bands of 360 pixels.
        Frm.controls("PanelFondR").height = (Frm.Height / 3)
        Frm.controls("PanelFondB").height = (Frm.Height / 3)

        Dim PR As Control = Frm.controls("PanelFondR")
        Dim PB As Control = Frm.controls("PanelFondB")
        ' The name labels sit inside the picture boxes inside each band. The red name is pinned to
        ' the top of its band and the white name to the bottom, mirroring the two bands.
        Dim LNR As Control = PR.Controls("PictureBoxFondR").Controls("LabNomDuRouge")
        Dim LNB As Control = PB.Controls("PictureBoxFondB").Controls("LabNomDuBlanc")
        LNR.Width = Frm.width
        LNR.Height = CInt(LNR.Height * RatioHauteur)
        LNR.top = 0
        LNB.Width = Frm.Width
        LNB.Height = CInt(LNB.Height * RatioHauteur)
        ' PB.Height equals the white picture box height set below, since both are a third of the
        ' form height, so this bottom alignment holds inside the picture box too.
        LNB.top = PB.Height - LNB.Height
        Dim fonte As Single = LNR.Font.Size
        fonte = fonte * RatioHauteur * 0.9
        LNR.Font = New Font("Microsoft Sans Serif", fonte, FontStyle.Bold)
        LNB.Font = New Font("Microsoft Sans Serif", fonte, FontStyle.Bold)
        '    retaille du pays, ligne 1
        Dim PPR As Control = PR.Controls("PictureBoxFondR").Controls("PicturePaysRouge")
        Dim PPB As Control = PB.Controls("PictureBoxFondB").Controls("PicturePaysBlanc")
        Dim LeXTR As Control = PR.Controls("PictureBoxFondR").Controls("LabelEXTR")
        Dim LeXTB As Control = PB.Controls("PictureBoxFondB").Controls("LabelEXTB")
        PR.Controls("PictureBoxFondR").Width = Frm.Width
        PB.Controls("PictureBoxFondB").Width = Frm.width
        PR.Controls("PictureBoxFondR").Height = Frm.Height / 3
        PB.Controls("PictureBoxFondB").Height = Frm.Height / 3
        Dim POIDR As Control = PR.Controls("PictureBoxFondR").Controls("PictureCartonR")
        Dim POIDB As Control = PB.Controls("PictureBoxFondB").Controls("PictureCartonB")
        Dim L1 As Control = PR.Controls("PictureBoxFondR").Controls("Label1")
        Dim L2 As Control = PR.Controls("PictureBoxFondR").Controls("Label2")
        Dim L3 As Control = PR.Controls("PictureBoxFondR").Controls("Label3")

        Dim BlkEXT As Control = PR.Controls("PictureBoxFondR").Controls("PicturePaysRouge")
        '    retaille label3/4/5 de liste
        Dim TTL1 As Control = PB.Controls("PictureBoxFondB").Controls("Label6")
        Dim TTL2 As Control = PB.Controls("PictureBoxFondB").Controls("Label7")
        Dim TTL3 As Control = PB.Controls("PictureBoxFondB").Controls("Label8")
        Dim BlkEXTB As Control = PB.Controls("PictureBoxFondB").Controls("PicturePaysBlanc")
        '    retaille label6/7/8 de liste 
        '    Retaille et replace les labels de résultats, notes ou autres de la feuille de score
        Dim LAB11 As Control = PR.Controls("PictureBoxFondR").Controls("Lab1")
        Dim LAB12 As Control = PR.Controls("PictureBoxFondR").Controls("Lab2")
        Dim LAB13 As Control = PR.Controls("PictureBoxFondR").Controls("Lab3")
        Dim LAB14 As Control = PR.Controls("PictureBoxFondR").Controls("Lab4")
        Dim LAB15 As Control = PR.Controls("PictureBoxFondR").Controls("Lab5")
        Dim LAB21 As Control = PB.Controls("PictureBoxFondB").Controls("Lab6")
        Dim LAB22 As Control = PB.Controls("PictureBoxFondB").Controls("Lab7")
        Dim LAB23 As Control = PB.Controls("PictureBoxFondB").Controls("Lab8")
        Dim LAB24 As Control = PB.Controls("PictureBoxFondB").Controls("Lab9")
        Dim LAB25 As Control = PB.Controls("PictureBoxFondB").Controls("Lab10")
        ' The band width is split into seven columns. For example, 1920 / 7 rounds to 274.
        Dim larg7 As Integer = Frm.Width / 7
        '    Retaille des labels
        Dim labarray(5) As Control
        ' Holds the three red column labels (Label1 to Label3) and the three white ones (Label6 to
        ' Label8), which share one font size taken from Label1.
        labarray(0) = PR.Controls("PictureBoxFondR").Controls("Label1")
        labarray(1) = PR.Controls("PictureBoxFondR").Controls("Label2")
        labarray(2) = PR.Controls("PictureBoxFondR").Controls("Label3")
        labarray(3) = PB.Controls("PictureBoxFondB").Controls("Label6")
        labarray(4) = PB.Controls("PictureBoxFondB").Controls("Label7")
        labarray(5) = PB.Controls("PictureBoxFondB").Controls("Label8")
        fonte = labarray(0).Font.Size
        fonte = fonte * RatioHauteur * 0.9
        For Each Lab As Control In labarray
            Lab.Width = CInt(Lab.Width * RatioLargeur)
            ' The picture box heights were already set above, so each label fills its band's
            ' height.
            Lab.Height = Lab.Parent.Height
            Lab.Font = New Font("Microsoft Sans Serif", fonte, FontStyle.Bold)
            ' The top offset is derived from the font size: 15.1875 pt gives CInt(3.8) = 4 pixels.
            Lab.Top = CInt(fonte / 4)
        Next
        'retaille des labels sur le bandeau inférieur, 
        labarray(3).Top = labarray(3).Top - LNB.Height
        ' The white labels move up by the name label's height, because the white name occupies the
        ' bottom of that band.
        labarray(4).Top = labarray(4).Top - LNB.Height
        labarray(5).Top = labarray(5).Top - LNB.Height
        '    replace les labels sur le bandeau supérieur
        L1.Left = CInt(Frm.Width - (larg7 * 4))
        TTL1.Left = CInt(Frm.Width - (larg7 * 4))
        L2.Left = CInt(Frm.Width - (larg7 * 3))
        TTL2.Left = CInt(Frm.Width - (larg7 * 3))
        L3.Left = CInt(Frm.Width - (larg7 * 2))
        TTL3.Left = CInt(Frm.Width - (larg7 * 2))
        Dim Carre(9) As Control
        Carre(0) = LAB11
        Carre(1) = LAB12
        Carre(2) = LAB13
        Carre(3) = LAB14
        Carre(4) = LAB15
        Carre(5) = LAB21
        Carre(6) = LAB22
        Carre(7) = LAB23
        Carre(8) = LAB24
        Carre(9) = LAB25
        ' For example, 1920 / 50 gives a right margin of 38 pixels.
        Dim Decal As Integer = CInt(Frm.Width / 50)
        For Each Carr As Control In Carre
            ' Left is computed from each square's width before the next loops force the squares to
            ' 32 x 32, so the right margin equals Decal only when the design width was already 32.
            Carr.Left = Frm.Width - Carr.Width - Decal
        Next
        For Each Carr As Control In Carre
            Carr.Height = 32
        Next
        For Each Carr As Control In Carre
            Carr.Width = 32
        Next
        ' The band height left after the name label is split into six steps for the five squares.
        ' For example, (360 - 40) / 6 = 53.3, which is stored as 53.
        Dim interl As Integer = (PR.Height - LNR.Height) / 6
        ' The red squares start below the red name, giving Tops 61, 114, 167, 220 and 273 for the
        ' example values; the white squares start at 53 because the white name lies at the bottom
        ' of their band.
        LAB11.Top = LNR.Height + interl - LAB11.Height
        LAB12.Top = LAB11.Top + interl
        LAB13.Top = LAB12.Top + interl
        LAB14.Top = LAB13.Top + interl
        LAB15.Top = LAB14.Top + interl
        LAB21.Top = interl
        LAB22.Top = LAB21.Top + interl
        LAB23.Top = LAB22.Top + interl
        LAB24.Top = LAB23.Top + interl
        LAB25.Top = LAB24.Top + interl

        'retaille  et replace les images des cartons, pays , etc..
        PPR.width = PPR.Width * RatioLargeur
        PPR.Height = PPR.Height * RatioHauteur
        PPB.width = PPB.Width * RatioLargeur
        PPB.Height = PPB.Height * RatioHauteur
        ' The country picture goes under the red name but above the white name, and the LabelEXT
        ' controls stack beyond them the same way, so the two bands mirror each other.
        PPR.Top = LNR.Top + LNR.Height
        PPB.Top = LNB.Top - PPB.Height
        LeXTR.Width = LeXTR.Width * RatioLargeur
        LeXTR.Height = LeXTR.Height * RatioHauteur
        LeXTB.Width = LeXTB.Width * RatioLargeur
        LeXTB.Height = LeXTB.Height * RatioHauteur
        LeXTR.Top = PPR.Top + PPR.Height
        LeXTB.Top = PPB.Top - LeXTB.Height
        fonte = LeXTB.Font.Size
        fonte = fonte * RatioHauteur * 0.9
        LeXTR.Font = New Font("Microsoft Sans Serif", fonte, FontStyle.Bold)
        LeXTB.Font = New Font("Microsoft Sans Serif", fonte, FontStyle.Bold)
        POIDR.Width = POIDR.Width * RatioLargeur
        POIDR.Height = POIDR.Height * RatioHauteur
        Dim HP As Integer = PR.Height - LNR.Height
        ' Centres the red card picture vertically in the space below the red name: (320 - height)
        ' / 2.
        Dim Decalv As Integer = ((HP - POIDR.Height) / 2)
        POIDR.Top = LNR.Top + LNR.Height + Decalv
        ' Centres the card picture within the seventh column, which starts at Label3's right edge;
        ' the white card also uses L3's position, so both cards line up.
        POIDR.Left = L3.Left + L3.Width + ((larg7 - POIDR.Width) / 2)
        POIDB.Width = POIDB.Width * RatioLargeur
        POIDB.Height = POIDB.Height * RatioHauteur
        Dim HP2 As Integer = PB.Height - LNB.Height
        Dim Decalv2 As Integer = ((HP2 - POIDB.Height) / 2)
        ' The white card is centred in the space above the white name, so its offset counts from
        ' the band's top.
        POIDB.Top = Decalv2
        POIDB.Left = L3.Left + L3.Width + ((larg7 - POIDB.Width) / 2)
        ' The bands are stacked from the top of the form, and Label39 and LabNomCat are both
        ' placed directly under the white band.
        Frm.controls("PanelFondR").top = 0
        Frm.controls("PanelFondB").top = Frm.controls("PanelFondR").top + Frm.controls("PanelFondR").height
        Frm.controls("Label39").top = Frm.controls("PanelFondB").top + Frm.controls("PanelFondB").height
        Centre_Ctlx_sur_Ctlmod(Frm.controls("Label39"), Frm.controls("PanelFondR"))
        Frm.controls("LabNomCat").top = Frm.controls("PanelFondB").top + Frm.controls("PanelFondB").height
        Frm.controls("LabFinale").top = Frm.controls("LabNomCat").top + Frm.controls("LabNomCat").height
        Frm.controls("LabNomCat").left = 0
        Frm.controls("LabFinale").left = 0


        'Centrage de la label objet FIJ
        Dim LabFIJ As Control
        ' The control collection looks up keys case-insensitively, so this is the same Label39
        ' control. It is resized here after its earlier placement, which is why it is passed to
        ' Centre_Ctlx_sur_Ctlmod a second time.
        LabFIJ = Frm.controls("label39")
        LabFIJ.width = LabFIJ.width * RatioLargeur
        LabFIJ.height = LabFIJ.height * RatioHauteur
        fonte = LabFIJ.Font.Size
        fonte = fonte * RatioHauteur * 0.9
        LabFIJ.Font = New Font("Microsoft Sans Serif", fonte, FontStyle.Bold)
        Centre_Ctlx_sur_Ctlmod(LabFIJ, PR)

        ' Reads the font size Label39 already has after scaling, so Label37 and Label38 copy it
        ' without scaling it again. They take Label39's size and position and start hidden.
        fonte = Frm.controls("Label39").Font.Size
        Frm.controls("Label37").size = Frm.controls("Label39").size
        Frm.controls("Label38").size = Frm.controls("Label39").size
        Frm.controls("Label37").Font = New Font("Microsoft Sans Serif", fonte, FontStyle.Bold)
        Frm.controls("Label38").Font = New Font("Microsoft Sans Serif", fonte, FontStyle.Bold)
        Frm.controls("Label37").left = Frm.controls("Label39").left
        Frm.controls("Label38").left = Frm.controls("Label39").left
        Frm.controls("Label37").Top = Frm.controls("Label39").Top
        Frm.controls("Label38").Top = Frm.controls("Label39").Top
        Frm.controls("Label37").visible = False
        Frm.controls("Label38").visible = False

        '    retaille de labels bizarres de la feuille de score 21/11/2011
        Frm.controls("LabBarForeRouge").left = Frm.controls("Label39").left
        Frm.controls("LabBarFondRouge").left = Frm.controls("Label39").left
        Frm.controls("LabBarForeBlanc").left = Frm.controls("Label39").left
        Frm.controls("LabBarFondBlanc").left = Frm.controls("Label39").left

        Dim coords As Integer
        ' All four bars use the height of LabBarForeRouge, so their bottoms line up with the
        ' bottom of Label39 only if the four bars share that height.
        coords = Frm.controls("Label39").top + Frm.controls("Label39").height - (Frm.controls("LabBarForeRouge").height)
        Frm.controls("LabBarForeRouge").top = coords
        Frm.controls("LabBarFondRouge").top = coords
        Frm.controls("LabBarForeBlanc").top = coords
        Frm.controls("LabBarFondBlanc").top = coords
        ' Each bar gets half of Label39's width, after which the four bars are passed to
        ' Centre_Ctlx_sur_Ctlmod with the white band.
        Frm.controls("LabBarForeRouge").Width = Frm.controls("Label39").width / 2
        Frm.controls("LabBarFondRouge").Width = Frm.controls("Label39").width / 2
        Frm.controls("LabBarForeBlanc").Width = Frm.controls("Label39").width / 2
        Frm.controls("LabBarFondBlanc").Width = Frm.controls("Label39").width / 2
        Centre_Ctlx_sur_Ctlmod(Frm.controls("LabBarForeRouge"), PB)
        Centre_Ctlx_sur_Ctlmod(Frm.controls("LabBarFondRouge"), PB)
        Centre_Ctlx_sur_Ctlmod(Frm.controls("LabBarForeBlanc"), PB)
        Centre_Ctlx_sur_Ctlmod(Frm.controls("LabBarFondBlanc"), PB)

        'retaille et replace les labels valeur immobilisation , résult final et index 4 octobre 2012

        Frm.controls("LabValImmobR").left = Frm.controls("LabBarForeRouge").left + Frm.controls("LabBarForeRouge").Width
        Frm.controls("LabValImmobR").Top = Frm.controls("LabBarForeRouge").Top
        Frm.controls("LabValImmobB").left = Frm.controls("LabBarForeRouge").left + Frm.controls("LabBarForeRouge").Width
        Frm.controls("LabValImmobB").Top = Frm.controls("LabBarForeRouge").Top
        Centre_Vertical_Ctlx_sur_Ctlmod(Frm.controls("LabValImmobR"), Frm.controls("LabBarForeRouge"))
        Centre_Vertical_Ctlx_sur_Ctlmod(Frm.controls("LabValImmobB"), Frm.controls("LabBarForeBlanc"))

        ' The result labels stack at the left edge below LabFinale, and TextBox1 and TextBox2 then
        ' share the same spot beneath them.
        Frm.controls("LabResult").left = 0
        Frm.controls("LabResultF").left = 0
        Frm.controls("LabResult").top = Frm.controls("LabFinale").top + Frm.controls("LabFinale").Height
        Frm.controls("LabResultF").top = Frm.controls("LabResult").top + Frm.controls("LabResult").Height
        Frm.controls("TextBox1").left = 0
        Frm.controls("TextBox1").top = Frm.controls("LabResultF").top + Frm.controls("LabResultF").Height
        Frm.controls("TextBox2").left = 0
        Frm.controls("TextBox2").top = Frm.controls("LabResultF").top + Frm.controls("LabResultF").Height

        ' Right-aligned under the white band with a 10-pixel margin.
        Frm.controls("Label_FIJ").top = Frm.controls("PanelFondB").top + Frm.controls("PanelFondB").Height
        Frm.controls("Label_FIJ").Left = Frm.controls("PanelFondB").left + Frm.controls("PanelFondB").Width - _
                                         Frm.controls("Label_FIJ").Width - 10


    End Sub

    ''' <summary>
    ''' Top is taken in Ctlmod's parent coordinates, so x appears directly below Ctlmod only when
    ''' both share the same parent.
    ''' </summary>
    Public Sub Met_Ctrlx_en_dessous_de_Ctlmod_Et_Centré(ByVal x As Control, ByVal Ctlmod As Control)
        x.Top = Ctlmod.Top + Ctlmod.Height      ' position du haut du controle x en-dessous du bas de Ctlmod
        Centre_Ctlx_sur_Ctlmod(x, Ctlmod)       ' centrage horizontal de x sur Ctlmod
        x.BringToFront()                        ' mise au premier plan du controle
        x.Visible = True                        ' rendre visible
    End Sub


End Module
