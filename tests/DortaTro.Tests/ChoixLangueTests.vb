Imports System.Reflection
Imports Microsoft.Win32

' The language screen: the choice it saves, and the language the main window then opens in.
Public Class ChoixLangueTests

    Private Shared Sub Invoke(f As Object, name As String)
        f.GetType().GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {f, EventArgs.Empty})
    End Sub

    ' Runs the case with the saved choice and language folder put back afterwards.
    Private Shared Sub AvecRegistre(Cas As Action)
        Dim Choix = Registry.GetValue(MonRegistre, "DortaTroLang1fr2enOuCulture", Nothing)
        Dim Dossier = Registry.GetValue(MonRegistre, "PathDesLangues", Nothing)
        Try
            Cas()
        Finally
            Using k = Registry.CurrentUser.CreateSubKey(MonRegistre.Substring(MonRegistre.IndexOf("\") + 1))
                If Choix Is Nothing Then k.DeleteValue("DortaTroLang1fr2enOuCulture", False) Else k.SetValue("DortaTroLang1fr2enOuCulture", Choix)
                If Dossier Is Nothing Then k.DeleteValue("PathDesLangues", False) Else k.SetValue("PathDesLangues", Dossier)
            End Using
            SetLang(1)
        End Try
    End Sub

    ' Other is checked but no language file is chosen: English is taken, and the main window
    ' opens in English, not in the language saved before.
    <Fact>
    Public Sub Other_without_a_file_opens_the_main_window_in_English()
        AvecRegistre(Sub()
                         Registry.SetValue(MonRegistre, "DortaTroLang1fr2enOuCulture", "1")
                         Using c As New ChoixLangue
                             Invoke(c, "ChoixLangue_Load")
                             c.RadioAutreLang.Checked = True
                             c.RadioAutreLang.Text = "PasDeTelleLangue"
                             AnswerDialogs(Sub() Invoke(c, "Button1_Click_1"))
                         End Using
                         Dim F1 = Application.OpenForms.OfType(Of Form1).Last()
                         Try
                             Assert.Equal("File", F1.MenuFichier.Text)
                         Finally
                             F1.Close()
                             F1.Dispose()
                         End Try
                     End Sub)
    End Sub

    ' A language file chosen before is loaded again when the screen opens, from the folder the
    ' screen starts in, not from the folder saved by an earlier start.
    <Fact>
    Public Sub Saved_language_file_is_restored_at_start()
        AvecRegistre(Sub()
                         Dim d = Path.Combine(Path.GetTempPath(), "dortatro_lang_" & Guid.NewGuid().ToString("N"))
                         Directory.CreateDirectory(d)
                         File.WriteAllLines(Path.Combine(d, "Deutsch.chl"), {"DortaTro Athleten", "Datei"})
                         Registry.SetValue(MonRegistre, "PathDesLangues", Path.Combine(d, "ancien"))
                         Registry.SetValue(MonRegistre, "DortaTroLang1fr2enOuCulture", "Deutsch")
                         Dim Avant = Environment.CurrentDirectory
                         Environment.CurrentDirectory = d
                         Try
                             Using c As New ChoixLangue
                                 Invoke(c, "ChoixLangue_Load")
                                 Assert.True(c.RadioAutreLang.Checked)
                                 Assert.Equal("Deutsch", c.RadioAutreLang.Text)
                                 Assert.Equal("Datei", TabLangCur(1))
                             End Using
                         Finally
                             Environment.CurrentDirectory = Avant
                         End Try
                     End Sub)
    End Sub

End Class
