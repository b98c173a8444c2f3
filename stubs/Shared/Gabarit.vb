' Shared by the Word and OpenOffice stand-ins (linked into both projects): reads the plain text
' layout of a template's text frames, and writes what the program put into the frames to a text
' file beside the template, so that it stays readable where no Word or OpenOffice runs.
Imports System.IO
Imports System.Text

Friend Class Gabarit

    ''' <summary>
    ''' The frames of a plain text layout, one a line: "name&lt;TAB&gt;text", or only "text" for a
    ''' frame named prefixe and its number (from 1). Blank lines are skipped. A binary file (a real
    ''' .doc) is refused.
    ''' </summary>
    Friend Shared Function LireTexte(ByVal chemin As String, ByVal prefixe As String) As List(Of String())
        Dim octets As Byte() = File.ReadAllBytes(chemin)
        If Array.IndexOf(octets, CByte(0)) >= 0 Then Throw New IOException("'" & chemin & "' is not a plain text layout of frames.")
        Dim cadres As New List(Of String())
        For Each ligne As String In Encoding.UTF8.GetString(octets).Replace(vbCr, "").Split(CChar(vbLf))
            If ligne.Trim() = "" Then Continue For
            Dim tabulation As Integer = ligne.IndexOf(vbTab)
            If tabulation < 0 Then
                cadres.Add(New String() {prefixe & (cadres.Count + 1), ligne})
            Else
                cadres.Add(New String() {ligne.Substring(0, tabulation), ligne.Substring(tabulation + 1)})
            End If
        Next
        Return cadres
    End Function

    ''' <summary>One line of the written file: "name&lt;TAB&gt;text", then "&lt;TAB&gt;[image: path]" for each picture.</summary>
    Friend Shared Function Ligne(ByVal nom As String, ByVal texte As String, ByVal images As IEnumerable(Of String)) As String
        Dim s As New StringBuilder(nom & vbTab & texte.Replace(vbCr, " ").Replace(vbLf, " "))
        For Each image As String In images
            s.Append(vbTab & "[image: " & image & "]")
        Next
        Return s.ToString()
    End Function

    ''' <summary>Writes the lines to "template.txt" beside the template (e.g. DocTab64.odt.txt) and returns that path.</summary>
    Friend Shared Function Ecrire(ByVal modele As String, ByVal lignes As IEnumerable(Of String)) As String
        Dim sortie As String = modele & ".txt"
        File.WriteAllLines(sortie, lignes, New UTF8Encoding(False))
        Return sortie
    End Function
End Class
