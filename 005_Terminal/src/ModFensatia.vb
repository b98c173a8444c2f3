Imports System.IO

Module ModFensatia


    ''' <summary>
    ''' For an existing file, returns its lines as read, of any count, or an empty array for an
    ''' empty file. For a missing file, returns four entries that are all "cancel".
    ''' </summary>
    Public Function ChargeTabDepuisFich(ByVal Name As String) As String()
        Dim TabZ() As String
        ReDim TabZ(3)
        TabZ(0) = "cancel"
        TabZ(1) = "cancel"
        TabZ(2) = "cancel"
        TabZ(3) = "cancel"
        If File.Exists(Name) Then
            TabZ = System.IO.File.ReadAllLines(Name)
            ChargeTabDepuisFich = TabZ
        Else
            ChargeTabDepuisFich = TabZ
        End If
    End Function

    Function CherchFich_prp() As String
        ' CHERCHE UN FICHIER DE PRP RECUPERE LE NOM ET LE PATH
        ' renvoie le nom du fichier ou "cancel" si rien choisi
        Dim fileName As String
        Dim NFich As String
        Dim dernierfichier As String
        Dim monBoitedialogue As New OpenFileDialog()
        dernierfichier = My.Computer.Registry.GetValue(MonRegistre, "DerFichierPRP", "NoFich")

        ' Trim turns a Nothing value into "", so an absent key also lands here. For "c:\",
        ' GetDirectoryName gives Nothing because a root has no parent.
        If Trim(dernierfichier) = "" Or dernierfichier = "NoFich" Then dernierfichier = "c:\" ' premier appel
        monBoitedialogue.InitialDirectory = Path.GetDirectoryName(dernierfichier)
        monBoitedialogue.Filter = "chp files (*.prp)|*.prp"  'Applique un filtre de fichier
        monBoitedialogue.FilterIndex = 2
        monBoitedialogue.RestoreDirectory = True 'Rest le répertoire d’origine avant de fermer
        ' Only an OK result stores the path for the next call. Cancelling returns "cancel" and
        ' leaves the registry value as it was.
        If monBoitedialogue.ShowDialog() = DialogResult.OK Then
            fileName = monBoitedialogue.FileName  'Récupère le nom complet du fichier dans la variable
            My.Computer.Registry.SetValue(MonRegistre, "DerFichierPRP", fileName, Microsoft.Win32.RegistryValueKind.String)

            NFich = fileName
            CherchFich_prp = NFich ' droit 
        Else
            CherchFich_prp = "cancel" ' droit
        End If
    End Function

    ''' <summary>
    ''' Joue un son WAV (le flux d'une ressource, ou le chemin d'un fichier), comme PlaySound de
    ''' winmm. Le son est joué dans son propre fil (SoundPlayer.Play) quel que soit fdwSound : sous
    ''' Mono, sans carte son, PlaySync ne rend jamais la main et bloquerait la chambre d'appel.
    ''' </summary>
    Public Function PlaySound(ByVal Son As Object, ByVal hmod As Integer, ByVal fdwSound As Integer) As Boolean
        Dim Lecteur As System.Media.SoundPlayer
        If TypeOf Son Is Stream Then
            CType(Son, Stream).Position = 0
            Lecteur = New System.Media.SoundPlayer(CType(Son, Stream))
        Else
            Lecteur = New System.Media.SoundPlayer(CStr(Son))
        End If
        Lecteur.Play()
        Return True
    End Function

End Module
