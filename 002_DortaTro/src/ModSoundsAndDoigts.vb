' Sounds of the scoreboards. Each sound is a WAV held in ModSoundsAndDoigts.resx under its name.
Module ModSoundsAndDoigts

    Private Sons As New System.Resources.ResourceManager("DortaTro.ModSoundsAndDoigts", GetType(ModSoundsAndDoigts).Assembly)
    Private LecteurSon As System.Media.SoundPlayer

    'nom du dernier son demandé (les tests le lisent)
    Public DernierSonJoué As String = ""

    ''' <summary>
    ''' End of a hold-down (osaekomi): the hold has reached its full time or was stopped.
    ''' </summary>
    Public Sub SonFinImmob()
        JoueSon("SonFinImmob")
    End Sub

    ''' <summary>
    ''' Plays the named WAV without waiting. A machine without a sound device stays silent.
    ''' </summary>
    Public Sub JoueSon(ByVal NomSon As String)
        DernierSonJoué = NomSon
        Try
            Dim flux As System.IO.Stream = Sons.GetStream(NomSon)
            If flux Is Nothing Then Exit Sub
            If LecteurSon IsNot Nothing Then LecteurSon.Stop()
            LecteurSon = New System.Media.SoundPlayer(flux)
            LecteurSon.Play()
        Catch ex As Exception
            'pas de carte son : le combat continue sans le son
        End Try
    End Sub

End Module
