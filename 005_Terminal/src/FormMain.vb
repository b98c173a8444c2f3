' Two jobs are run from one main window. First, it opens a competition file, fills gTab through
' MetFichDansgTab and shows the matching pool or bracket form. While that form is open, a
' 10-second timer rereads the file whenever its write time changes. Second, it works as a
' call-room monitor: after a folder is chosen, Timer1 checks it every second for a .prp file,
' shows the file's contents on the panel for its mat in frm, and then deletes the file.
' gPthFichCat, gTab, Fcom, DossierMaitre and NameFich are shared with code outside this class.
Imports Microsoft.Win32

Public Class FormMain


    ''' <summary>
    ''' The main window is hidden while Dialog1 runs modally and is shown again afterwards. Dispose
    ''' is called explicitly because a form shown with ShowDialog is not disposed when it closes.
    ''' </summary>
    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click

        '' 3 Poules  N'EXISTE PAS EN TERMINAL

        Dim A1 As New Dialog1

        Me.Hide()
        A1.ShowDialog()
        A1.Dispose()
        Me.Show()

    End Sub

    ''' <summary>
    ''' FormMain_Load also calls this directly when a file path was given on the command line. In
    ''' that case no file dialog appears and the window closes at the end instead of reappearing.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

        '' liste de tableaux

        Dim FrmPoules As Form

        Dim A1 As New Dialog1
        Dim TempPth As String

        Me.Hide()

        TempPth = ""

        ' CherchFich returns either the chosen path or the literal "cancel". That sentinel is
        ' tested just below.
        If ModInit.Fcom <> "" Then
            gPthFichCat = ModInit.Fcom
        Else
            '' FORM D1 CHOIX DU FICHIER
            gPthFichCat = CherchFich()
        End If

        ' On "cancel" nothing is loaded or shown, and control goes straight to the final Show or
        ' Close.
        If gPthFichCat <> "cancel" Then

            ' Both registry entries receive the same path. CherchFich reads them back to pick the
            ' dialog's starting location next time.
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\VB and VBA Program Settings\DortaTro\UseChoice\DerFichierTools\", "Name", gPthFichCat, RegistryValueKind.String)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\VB and VBA Program Settings\DortaTro\UseChoice\DerFichier\", "Name", gPthFichCat, RegistryValueKind.String)

            'Crée le tableau GTAB
            MetFichDansgTab(gPthFichCat)

            ' gTab must already be filled at this point, because every gTab index read below
            ' depends on the file loaded on the line above.
            nConcurrents = intNb_De_Concurrents()

            TypTab = Trim(gTab(3))
            Title = gTab(0)
            NomCat = Title + " - " + gTab(2)

            ' Only the exact text "2" selects the BIS forms. Any other value, including an empty
            ' one, selects the plain pool forms.
            If gTab(7) = "2" Then
                TabDePoulesAvecTabFinalDes1ersEt2èmes = True
            Else
                TabDePoulesAvecTabFinalDes1ersEt2èmes = False
            End If

            FrmTempPublic2 = Me 'Passe la laison de Le "Me"à la methode 

            strCodeDuTableauDePoulesEnCours = Trim(gTab(9))

            ' When CodeOK accepts the code, the form is chosen by the length of the untrimmed
            ' gTab(9). Lengths 2, 4, 8 and 16 open a pool form, and any other length opens
            ' nothing. For example, a 4-character code with gTab(7) = "2" opens Form4PoulesBIS.
            ' When the code is rejected, the competitor count chooses instead.
            If CodeOK(strCodeDuTableauDePoulesEnCours) Then

                '' Variante ICI avec letitres
                Select Case Len(gTab(9))

                    Case 2
                        Select Case TabDePoulesAvecTabFinalDes1ersEt2èmes
                            Case False
                                FrmPoules = New Form2Poules
                            Case True
                                FrmPoules = New Form2PoulesBIS
                        End Select
                        ' The caption joins the category name, the code's label, and the fight
                        ' count computed for that code.
                        FrmPoules.Text = NomCat + " - " + LibelléOptionTabDePoules(strCodeDuTableauDePoulesEnCours, intNBdeCombatsAssociésACodeDeTabX(strCodeDuTableauDePoulesEnCours))
                        ' Suivre must run before ShowDialog, because ShowDialog blocks here until
                        ' the form closes. The timer still ticks during that modal loop because
                        ' the message loop keeps running.
                        Suivre(FrmPoules)
                        FrmPoules.ShowDialog()
                        FrmPoules.Dispose()

                    Case 4

                        Select Case TabDePoulesAvecTabFinalDes1ersEt2èmes
                            Case False
                                FrmPoules = New Form4Poules
                            Case True
                                FrmPoules = New Form4PoulesBIS
                        End Select
                        FrmPoules.Text = NomCat + " - " + LibelléOptionTabDePoules(strCodeDuTableauDePoulesEnCours, intNBdeCombatsAssociésACodeDeTabX(strCodeDuTableauDePoulesEnCours))
                        FrmPoules.ShowDialog()
                        FrmPoules.Dispose()

                    Case 8
                        Select Case TabDePoulesAvecTabFinalDes1ersEt2èmes
                            Case False
                                FrmPoules = New Form8Poules
                            Case True
                                FrmPoules = New Form8PoulesBIS
                        End Select
                        FrmPoules.Text = NomCat + " - " + LibelléOptionTabDePoules(strCodeDuTableauDePoulesEnCours, intNBdeCombatsAssociésACodeDeTabX(strCodeDuTableauDePoulesEnCours))
                        ' In this case only the non-BIS eight-pool form is followed for file
                        ' changes.
                        If Not TabDePoulesAvecTabFinalDes1ersEt2èmes Then Suivre(FrmPoules)
                        FrmPoules.ShowDialog()
                        FrmPoules.Dispose()

                    Case 16
                        Select Case TabDePoulesAvecTabFinalDes1ersEt2èmes
                            Case False
                                FrmPoules = New Form16Poules
                            Case True
                                FrmPoules = New Form16PoulesBIS
                        End Select
                        FrmPoules.Text = NomCat + " - " + LibelléOptionTabDePoules(strCodeDuTableauDePoulesEnCours, intNBdeCombatsAssociésACodeDeTabX(strCodeDuTableauDePoulesEnCours))
                        FrmPoules.ShowDialog()
                        FrmPoules.Dispose()

                End Select

            Else

                ' The competitor count chooses a size band, and TypTab chooses a layout within
                ' that band. For example, 12 competitors with TypTab "163" open Form16DR. A TypTab
                ' value that matches no case opens nothing and falls through to the end.
                Select Case nConcurrents

                    Case 2

                        Dim frm2P As New FormIIspécial

                        Suivre(frm2P)
                        frm2P.ShowDialog()

                        frm2P.Dispose()

                    Case 3

                        Dim frm3 As New Form3

                        Suivre(frm3)
                        frm3.ShowDialog()

                        frm3.Dispose()

                    Case 4

                        Dim frm4 As New Form4spécial

                        Suivre(frm4)
                        frm4.ShowDialog()

                        frm4.Dispose()

                    Case 5

                        Dim frm5 As New Form5spécial

                        Suivre(frm5)
                        frm5.ShowDialog()

                        frm5.Dispose()


                    Case 6

                        Select Case TypTab


                            Case "61"

                                Dim frm61 As New Form6spécial

                                Suivre(frm61)
                                frm61.ShowDialog()

                                frm61.Dispose()

                            Case "62"
                                Dim frm62 As New Form2x3

                                frm62.Visible = False

                                Suivre(frm62)
                                frm62.ShowDialog()
                                frm62.Dispose()

                        End Select

                    ' Seven and eight competitors share the eight-place layouts.
                    Case 7, 8

                        Select Case TypTab

                            Case "81"

                                Dim frm8DR As New Form8DRF

                                frm8DR.ShowDialog()
                                frm8DR.Dispose()

                            Case "84"
                                Dim frm8SR As New Form8DR

                                Suivre(frm8SR)
                                frm8SR.ShowDialog()

                                frm8SR.Dispose()


                            Case "83"

                                Dim frm8RI As New Form8RI

                                frm8RI.ShowDialog()

                                frm8RI.Dispose()


                            Case "86"

                                Dim FRM8BI As New FormTABINT8

                                Suivre(FRM8BI)
                                FRM8BI.ShowDialog()

                                FRM8BI.Dispose()
                        End Select

                    ' Counts from 9 to 16 use the sixteen-place layouts.
                    Case 9 To 16

                        Select Case TypTab


                            Case "165"

                                Dim frm16DR As New Form16DRF

                                frm16DR.ShowDialog()

                                frm16DR.Dispose()


                            Case "164"

                                Dim frm16SR As New Form16SRF

                                frm16SR.ShowDialog()

                                frm16SR.Dispose()


                            Case "163"

                                Dim frm16DRSR As New Form16DR

                                frm16DRSR.ShowDialog()

                                frm16DRSR.Dispose()


                            Case "161"

                                Dim frm16RI As New Form16RI

                                frm16RI.ShowDialog()

                                frm16RI.Dispose()


                            Case "166"

                                Dim FRM16B As New FormTABINT16

                                FRM16B.ShowDialog()

                                FRM16B.Dispose()


                        End Select

                    ' Counts from 17 to 32 use the thirty-two-place layouts. For example, 20
                    ' competitors with TypTab "321" open Form32RI.
                    Case 17 To 32

                        Select Case TypTab

                            Case "325"

                                Dim frm32DR As New Form32DRF

                                frm32DR.ShowDialog()

                                frm32DR.Dispose()


                            Case "324"

                                Dim frm32SR As New Form32SRF

                                frm32SR.ShowDialog()

                                frm32SR.Dispose()


                            Case "323"

                                Dim frm32DRSR As New Form32DR

                                frm32DRSR.ShowDialog()

                                frm32DRSR.Dispose()

                            Case "321"
                                Dim frm32RI As New Form32RI

                                frm32RI.ShowDialog()

                                frm32RI.Dispose()


                            Case "326"

                                Dim FRM32B As New FormTABINT32

                                Suivre(FRM32B)
                                FRM32B.ShowDialog()

                                FRM32B.Dispose()
                        End Select


                    ' Counts from 33 to 64 use the sixty-four-place layouts.
                    Case 33 To 64

                        Select Case TypTab

                            Case "641"
                                Dim frm64RI As New Form64RI

                                frm64RI.ShowDialog()

                                frm64RI.Dispose()


                            Case "643"

                                Dim frm64DR As New Form64DRF
                                frm64DR.ShowDialog()
                                frm64DR.Dispose()

                            Case "644"

                                Dim frm64SR As New Form64SRF
                                frm64SR.ShowDialog()
                                frm64SR.Dispose()

                            Case "646"

                                Dim FRM64B As New FormTABINT64
                                FRM64B.ShowDialog()
                                FRM64B.Dispose()
                        End Select


                    ' Every count from 65 to 128 opens the same form, whatever TypTab holds.
                    Case 65 To 128

                        Dim FRM128B As New FormTABINT128

                        Suivre(FRM128B)
                        FRM128B.ShowDialog()

                        FRM128B.Dispose()

                End Select

            End If

        End If

        A1.Dispose()


        ' A command-line launch closes the main window once the chosen form has closed. An
        ' interactive launch shows the menu again.
        If ModInit.Fcom <> "" Then
            Close()
        Else
            Show()
        End If

    End Sub


    ' Les feuilles de DortaTro suivent le fichier comme elles le font en réseau : leur Load relit gTab et
    ' réaffiche tout (le bouton Réseau le relance après BoutNetW). Quand le fichier de la catégorie change,
    ' gTab en est relu et la feuille rechargée par son Load.
    Private WithEvents TimerSuivi As New Timer
    ''' <summary>
    ''' Only one form is followed at a time, and each call to Suivre replaces the previous one.
    ''' </summary>
    Private FeuilleSuivie As Form
    ''' <summary>
    ''' This is the file write time last seen. It is compared on every tick to detect a change.
    ''' </summary>
    Private DateFichSuivi As Date

    ''' <summary>
    ''' gPthFichCat must already hold the file path, because its current write time becomes the
    ''' starting point for comparison.
    ''' </summary>
    Private Sub Suivre(ByVal Frm As Form)
        FeuilleSuivie = Frm
        DateFichSuivi = System.IO.File.GetLastWriteTime(gPthFichCat)
        TimerSuivi.Interval = 10000
        TimerSuivi.Start()
    End Sub

    ''' <summary>
    ''' After the followed form is disposed, the first tick stops the timer. Otherwise, when the
    ''' file has changed, gTab is reloaded and the form's Load handlers are raised again.
    ''' </summary>
    Private Sub TimerSuivi_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimerSuivi.Tick
        If FeuilleSuivie Is Nothing OrElse FeuilleSuivie.IsDisposed Then
            TimerSuivi.Stop()
            Exit Sub
        End If
        ' A hidden form or an unchanged write time leaves everything as it is until the next tick,
        ' 10 seconds later.
        If Not FeuilleSuivie.Visible Or System.IO.File.GetLastWriteTime(gPthFichCat) = DateFichSuivi Then Exit Sub
        ' Une fenêtre modale ouverte par-dessus (les moitiés A/B de FormTABINT128) : le suivi attend qu'elle se ferme.
        For Each F As Form In Application.OpenForms
            ' Any other visible modal form postpones the reload, so the followed form is not
            ' redrawn underneath it.
            If F IsNot FeuilleSuivie AndAlso F.Visible AndAlso F.Modal Then Exit Sub
        Next
        ' The new write time is recorded before the reload. If MetFichDansgTab then throws, this
        ' change is not retried until the file changes again.
        DateFichSuivi = System.IO.File.GetLastWriteTime(gPthFichCat)
        MetFichDansgTab(gPthFichCat)
        ' Le Load de certaines (FormTABINT8, FormTABINT32) remet l'échelle à chaque fois : la mise en page reste celle de l'ouverture.
        Dim Places As New List(Of Object())
        ' Only the form's direct child controls are recorded. Controls nested inside panels or
        ' groups are not restored afterwards.
        For Each Ctrl As Control In FeuilleSuivie.Controls
            Places.Add(New Object() {Ctrl, Ctrl.Bounds, Ctrl.Font})
        Next
        ' Form.OnLoad is protected, so it is reached through reflection. Invoking it raises the
        ' Load event, which makes the form's Load handler run again with the fresh gTab.
        GetType(Form).GetMethod("OnLoad", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(FeuilleSuivie, New Object() {System.EventArgs.Empty})
        ' Each recorded control gets back the position, size and font it had before the Load
        ' handler ran.
        For Each Place As Object() In Places
            CType(Place(0), Control).Bounds = CType(Place(1), Rectangle)
            CType(Place(0), Control).Font = CType(Place(2), Font)
        Next
        ' Leur Load les met plein écran la première fois ; sous Mono, cachées puis remontrées, elles reviennent en taille normale.
        FeuilleSuivie.WindowState = FormWindowState.Normal
        FeuilleSuivie.WindowState = FormWindowState.Maximized
    End Sub

    ''' <summary>
    ''' End stops the program at once. Forms are not closed normally, so their closing events do not
    ''' run.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        End
    End Sub


#Region "declarations des fonctions"

#End Region

#Region "Déclarations des Variables"


#End Region

#Region "fonctions"

    'Fonction pas tres sure
    Function CherchFich() As String
        ' The two registry values read below are the ones PictureBox1_Click writes after a file is
        ' chosen. Each defaults to "NoFich" when its name is absent.
        Dim StrDortatro As String = ""

        Dim StrPTools As String = ""
        Dim Dossier As String = ""

        Dim f As New OpenFileDialog

        CherchFich = ""

        StrDortatro = CStr(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\VB and VBA Program Settings\DortaTro\UseChoice\DerFichierTools\", "Name", "NoFich"))
        StrPTools = CStr(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\VB and VBA Program Settings\DortaTro\UseChoice\DerFichier\", "Name", "NoFich"))


        ' When the first entry is blank, the second entry is used in its place.
        If Trim(StrDortatro) = "" Then
            StrDortatro = StrPTools
        End If
        ' When the registry keys were never created, GetValue returns Nothing. CStr and Trim then
        ' both give "", so this branch is taken.
        If Trim(StrDortatro) + Trim(StrPTools) = "" Then
            Dossier = CStr(16)
        Else
            Dossier = StrDortatro
        End If

        ' The stored value is the full path of the last .chp file, not a folder.
        f.InitialDirectory = Dossier     'pour récupérer le répertoire ou on va tout à l'heure ChercheFichier
        f.Filter = ("chp files (*.chp)|*.chp")

        f.FilterIndex = 2
        f.RestoreDirectory = True

        ' OK returns the full path of the selected file. Any other result returns the "cancel"
        ' sentinel that PictureBox1_Click tests.
        If f.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            Return f.FileName

        Else
            Return "cancel"

        End If

    End Function


#End Region

#Region "Themes et explorateurs"


#End Region

#Region "evenements"

    ''' <summary>
    ''' Timer1 polls from startup onwards. Until a folder is chosen, DossierMaitre is Nothing, so
    ''' each tick finds no file and only clears NameFich.
    ''' </summary>
    Private Sub FormMain_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Timer1.Interval = 1000
        Timer1.Enabled = True
        Call SetLang(2)
        'Dans le cas de lancement d'appel à TerminalPlus
        Fcom = EnlèveGuillemets(Trim(Command))
        ' With an argument, the menu stays hidden and the file is opened immediately.
        ' PictureBox1_Click then closes the window instead of showing it.
        If Trim(Fcom) <> "" Then
            '' LANCER FENÊTRE TABLEAU
            Me.Visible = False
            Call PictureBox1_Click(sender, e)

        End If
    End Sub

#End Region

#Region "Partie Fensatia"

#Region "Fonctions"


    ''' <summary>
    ''' An empty string means the dialog was cancelled, and PictureBox3_Click treats that as a
    ''' request to stop polling.
    ''' </summary>
    Private Function Renvoie_Dossier_Choisi() As String

        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
            Renvoie_Dossier_Choisi = FolderBrowserDialog1.SelectedPath
        Else
            Return ""
        End If

    End Function

#End Region

#Region "Evenements"
    ''' <summary>
    ''' The icon and the call-room label both start monitoring. The display is cleared first, then a
    ''' folder is chosen, and only after that does polling restart.
    ''' </summary>
    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click, Lab_CallRoom.Click
        Dim ctrl As Control
        Dim ctrl2 As Control

        'Cache la form frmFensatia si elle est déjà chargée
        frm.Hide()

        'Vide les contols de la form de leurs valeus préalables 
        'Pour être sur qu'aucune valeur précédente ne sera 
        'affichée pdt l'appel du nouveau fichier prp
        For Each ctrl In frm.Controls

            ' Only Label controls sitting directly inside the Panels of frm are cleared. The mat
            ' titles are then written back just below.
            If TypeOf ctrl Is Panel Then

                For Each ctrl2 In ctrl.Controls

                    If TypeOf ctrl2 Is Label Then

                        ctrl2.Text = ""

                    End If

                Next

            End If

        Next

        'Reinitialise les labels des Panel à leur état d'ouverture
        frm.Lab_Tap_1.Text = "Tapis 1"
        frm.Lab_Tap_2.Text = "Tapis 2"
        frm.Lab_Tap_3.Text = "Tapis 3"
        frm.Lab_Tap_4.Text = "Tapis 4"
        frm.Lab_Tap_5.Text = "Tapis 5"
        frm.Lab_Tap_6.Text = "Tapis 6"
        frm.Lab_Tap_7.Text = "Tapis 7"
        frm.Lab_Tap_8.Text = "Tapis 8"


        ' Cancelling the folder choice stops polling and hides frm, which the next GO! shows again.
        DossierMaitre = Renvoie_Dossier_Choisi()
        If DossierMaitre = "" Then
            Timer1.Stop()
            frm.Hide()
            Exit Sub
        End If

        ' Timer1 is started again here in case an earlier cancelled folder choice had stopped it.
        Timer1.Start()
        frm.Show()

    End Sub

    ''' <summary>
    ''' Each second, at most one .prp file is processed. The file is shown and then deleted, so any
    ''' other waiting files are handled on the ticks that follow.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim NewNameFich As String

        NewNameFich = Renvoie_prp_fich_dans_Dossier(DossierMaitre)

        If NewNameFich <> "" Then
            NameFich = NewNameFich
            'Remplit les labels de form2
            Boucle_Remplit_frmFensatia_avec_Fichprp_et_supprime_le_Fichprp(NameFich)
        Else
            NameFich = ""
        End If

    End Sub

    ''' <summary>
    ''' The first name returned by Directory.GetFiles is used. When several .prp files are waiting,
    ''' that order decides which one is shown first.
    ''' </summary>
    Private Function Renvoie_prp_fich_dans_Dossier(ByVal Dossier As String) As String
        Dim File As String

        'Cherche un fichier prp dans le Dossier

        If Dossier Is Nothing Then
            Return ""
        End If

        For Each File In System.IO.Directory.GetFiles(DossierMaitre, "*.prp")
            Return File
        Next

        Return ""

    End Function

    'Renvoie un texte coupé à 28 car et complété de 3 points si plus long (pos 1 pour commencer le texte)
    Private Function FormateTexteA28cars(ByVal tx As String) As String
        ' For example, a 30-character text becomes its first 25 characters plus "...", 28
        ' characters in all. A 28-character text is returned unchanged.
        Dim txTrim As String = Trim(tx)
        Dim l As Integer
        l = Len(txTrim)
        If l > 28 Then
            Return Mid(txTrim, 1, 25) + "..."
        Else
            Return txTrim
        End If

    End Function

    ''' <summary>
    ''' Only the piece after the first "-" is kept, with the hyphen added back in front. For
    ''' example, "Club-Ville" gives "-Ville", "A-B-C" gives "-B", and text with no "-" gives "".
    ''' </summary>
    Private Function Renvoie_Club(ByVal NomClub As String) As String

        Dim A As String = ""
        Dim Tableau() As Object
        Dim UB As Integer

        'Sépare le nom du club de sa ville 
        'Le protocole exige de séparer club et ville par un signe moins "-"
        Tableau = Split(NomClub, "-")
        UB = UBound(Tableau)

        If UB = 0 Then
            Return ""
        Else
            A = CStr(Tableau(1))
        End If


        Return CStr("-" & Tableau(1))

    End Function

    ''' <summary>
    ''' The folder is searched again, and NameFich is what gets read. The file deleted at the end is
    ''' the Fichprp argument, which Timer1_Tick passes with the same value.
    ''' </summary>
    Private Sub Boucle_Remplit_frmFensatia_avec_Fichprp_et_supprime_le_Fichprp(ByVal Fichprp As String)

        'Routine appelée par Timer1_tick chaque seconde pour voir si un fichier prp a été créé par PC

        'Nomclub pour remplir le label des clubs dans les panels
        'et forcer sa vision (notamment coupure des noms trop longs et aajout de"...")
        Dim NomClubR As String
        Dim NomClubB As String

        Dim Terminal As Integer
        Dim Catégorie As String

        Dim NomSkieurRougeDeclare As String
        Dim NomSkieurBleuDeclare As String

        '' Renvoie un fichier prp s'il a été créé (par PC)
        Dim NomFichpRP As String = Renvoie_prp_fich_dans_Dossier(DossierMaitre)
        If NomFichpRP <> "" Then
            NameFich = NomFichpRP
        Else
            NameFich = ""
        End If

        'Créé le tableau du fichier prp
        Dim TabEnClair() As Object
        Dim TabFich() As Object
        Try
            ' An IOException, such as a sharing conflict with the file's writer, only postpones
            ' processing to a later tick.
            TabFich = ChargeTabDepuisFich(NameFich)
        Catch ex As System.IO.IOException
            ' The file is still held open by its writer; it is read again on a later tick.
            Exit Sub
        End Try

        ' At least seven entries (indices 0 to 6) are required. A shorter file is deleted, except
        ' an empty one written less than 5 seconds ago, which is left in place for now.
        If TabFich Is Nothing OrElse UBound(TabFich) < 6 Then
            ' An empty file has only just been created by its writer (no lock under Mono); it is
            ' read again on a later tick.
            If TabFich IsNot Nothing AndAlso UBound(TabFich) < 0 AndAlso System.IO.File.GetLastWriteTime(NameFich) > Now.AddSeconds(-5) Then Exit Sub
            If System.IO.File.Exists(NameFich) Then
                System.IO.File.Delete(NameFich)
            End If
            Exit Sub
        End If

        ' The first line holds the category and the mat number separated by "$", for example
        ' "Cadets$3" gives Catégorie "Cadets" and Terminal 3; a file whose line has no "$" is
        ' deleted without being shown.
        TabEnClair = Split(CStr(TabFich(0)), "$")
        ' A first line with no second "$" field, or with a non-numeric mat number, is also deleted
        ' without being shown.
        If UBound(TabEnClair) < 1 OrElse Not IsNumeric(TabEnClair(1)) Then
            If System.IO.File.Exists(NameFich) Then
                System.IO.File.Delete(NameFich)
            End If
            Exit Sub
        End If
        'ICI On récupère le n° du tapis. (1 à 8 selon le type de compas). Il est écrit dans prp avant la catégorie.


        Terminal = CInt(TabEnClair(1))

        'Joue le son Iphone 4S dans Resources
        PlaySound(My.Resources.IphoneSon, 1, 0)

        Catégorie = CStr(TabEnClair(0))
        ' Entry 0 holds the category and mat number, entries 2 and 3 the names in red and blue,
        ' and entries 5 and 6 the texts for the P labels. Entries 1 and 4 are not read.
        NomSkieurRougeDeclare = CStr(TabFich(2))
        NomSkieurBleuDeclare = CStr(TabFich(3))
        ' The 28-character limit applies before the club suffix is appended, so the finished label
        ' text can be longer than 28 characters.
        NomClubR = FormateTexteA28cars(Renvoie_1Nom_1lettrePrénom(CStr(TabFich(5))))
        NomClubB = FormateTexteA28cars(Renvoie_1Nom_1lettrePrénom(CStr(TabFich(6))))

        NomSkieurRougeDeclare = Renvoie_1Nom_1lettrePrénom(NomSkieurRougeDeclare)
        NomSkieurBleuDeclare = Renvoie_1Nom_1lettrePrénom(NomSkieurBleuDeclare)

        ' The suffix comes from the raw entry, not the shortened name. For example, a raw entry
        ' ending "-Ville" adds "-Ville" after the short name.
        NomSkieurRougeDeclare = NomSkieurRougeDeclare & Renvoie_Club(CStr(TabFich(2)))
        NomSkieurBleuDeclare = NomSkieurBleuDeclare & Renvoie_Club(CStr(TabFich(3)))
        NomClubR = NomClubR & Renvoie_Club(CStr(TabFich(5)))
        NomClubB = NomClubB & Renvoie_Club(CStr(TabFich(6)))

        ' Mats 1 to 8 each have their own set of labels. Any other number updates nothing, but the
        ' file is still deleted below.
        Select Case Terminal
            Case 1
                frm.Lab_Cat_1.Text = Catégorie
                frm.Lab_NomR_1.Text = NomSkieurRougeDeclare
                frm.Lab_NomB_1.Text = NomSkieurBleuDeclare

                frm.Lab_NomR_P1.Text = NomClubR
                frm.Lab_NomB_P1.Text = NomClubB

            Case 2
                frm.Lab_Cat_2.Text = Catégorie
                frm.Lab_NomR_2.Text = NomSkieurRougeDeclare
                frm.Lab_NomB_2.Text = NomSkieurBleuDeclare

                frm.Lab_NomR_P2.Text = NomClubR
                frm.Lab_NomB_P2.Text = NomClubB

            Case 3
                frm.Lab_Cat_3.Text = Catégorie
                frm.Lab_NomR_3.Text = NomSkieurRougeDeclare
                frm.Lab_NomB_3.Text = NomSkieurBleuDeclare

                frm.Lab_NomR_P3.Text = NomClubR
                frm.Lab_NomB_P3.Text = NomClubB

            Case 4
                frm.Lab_Cat_4.Text = Catégorie
                frm.Lab_NomR_4.Text = NomSkieurRougeDeclare
                frm.Lab_NomB_4.Text = NomSkieurBleuDeclare

                frm.Lab_NomR_P4.Text = NomClubR
                frm.Lab_NomB_P4.Text = NomClubB

            Case 5
                frm.Lab_Cat_5.Text = Catégorie
                frm.Lab_NomR_5.Text = NomSkieurRougeDeclare
                frm.Lab_NomB_5.Text = NomSkieurBleuDeclare

                frm.Lab_NomR_P5.Text = NomClubR
                frm.Lab_NomB_P5.Text = NomClubB

            Case 6
                frm.Lab_Cat_6.Text = Catégorie
                frm.Lab_NomR_6.Text = NomSkieurRougeDeclare
                frm.Lab_NomB_6.Text = NomSkieurBleuDeclare

                frm.Lab_NomR_P6.Text = NomClubR
                frm.Lab_NomB_P6.Text = NomClubB

            Case 7
                frm.Lab_Cat_7.Text = Catégorie
                frm.Lab_NomR_7.Text = NomSkieurRougeDeclare
                frm.Lab_NomB_7.Text = NomSkieurBleuDeclare

                frm.Lab_NomR_P7.Text = NomClubR
                frm.Lab_NomB_P7.Text = NomClubB

            Case 8
                frm.Lab_Cat_8.Text = Catégorie
                frm.Lab_NomR_8.Text = NomSkieurRougeDeclare
                frm.Lab_NomB_8.Text = NomSkieurBleuDeclare

                frm.Lab_NomR_P8.Text = NomClubR
                frm.Lab_NomB_P8.Text = NomClubB

        End Select

        'Supprime le fichier prp
        If System.IO.File.Exists(Fichprp) Then
            ' Deleting the file marks it as handled. Without this step, the next tick would find
            ' and show the same file again.
            System.IO.File.Delete(Fichprp)
        End If

    End Sub

    Private Sub Lab_Aide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lab_Aide.Click
        ' The help message points the user to the folder of the main computer, where the files to
        ' watch are placed.
        MsgBox("Terminal de la chambre d'appel" & vbCr & _
                "Cliquer pour ouvrir et sélectionner le dossier où sont placés les fichiers (.chp) dans l'ordinateur principal.")
    End Sub

#End Region


#End Region

End Class
