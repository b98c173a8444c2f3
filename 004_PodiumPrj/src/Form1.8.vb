Imports System.IO
Imports System.Drawing.Printing

' The handlers of Form1's other buttons and of its start.
Partial Public Class Form1

    ''' <summary>
    ''' Any culture whose two-letter language is not "fr", such as "de" or "es", gets set 2.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' 1 = français, 2 = anglais : les textes de PrintCat et SortiesCats viennent de TabLangCur.
        If System.Globalization.CultureInfo.CurrentCulture.TwoLetterISOLanguageName = "fr" Then
            ModLangages.SetLang(1)
        Else
            ModLangages.SetLang(2)
        End If
        ' The button texts must be read after SetLang, because they come from the table that
        ' SetLang has just chosen.
        ButtonSortiePDF.Text = TabLangCur(301)
        ButtonStats.Text = TabLangCur(303)
    End Sub

    ' Impression d'un fichier texte de Mes Documents par PrintDocument1.
    Private Sub ImprimeFichier(ByVal NomFich As String)
        Dim Chemin As String = PathDocAimprimer & "\" & NomFich
        ' A missing file only shows its full path; no stream is opened, so nothing has to be
        ' closed.
        If Not File.Exists(Chemin) Then
            MsgBox(Chemin, MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        ' streamToPrint and printFont are fields shared with PrintDocument1_PrintPage. Print
        ' raises the page events before it returns, so both must be set first, and the stream is
        ' closed in Finally once printing ends or fails.
        streamToPrint = New StreamReader(Chemin, System.Text.Encoding.UTF8)
        Try
            printFont = New Font("Arial", 10)
            PrintDocument1.DocumentName = NomFich
            PrintDocument1.Print()
        Catch ex As InvalidPrinterException
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        Finally
            streamToPrint.Close()
        End Try
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ImprimeFichier("PrintPodiumFile.txt")
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ImprimeFichier("PrintFIFile.txt")
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal ev As PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' Mono draws on a printer's page in points (1/72 in) whatever its PageUnit: scaled by 0.72, the page holds the lines counted here in hundredths of an inch.
        If Type.GetType("Mono.Runtime") IsNot Nothing AndAlso Not PrintDocument1.PrintController.IsPreview Then ev.Graphics.Transform = New Drawing2D.Matrix(0.72F, 0, 0, 0.72F, 0, 0)
        ' Lines that fit on one page are the margin height divided by the font's line height. For
        ' example, 900 / 15 gives 60, and the loop stops at 60 lines or at the end of the file.
        Dim linesPerPage As Single = ev.MarginBounds.Height / printFont.GetHeight(ev.Graphics)
        Dim count As Integer = 0
        Dim line As String = Nothing
        While count < linesPerPage
            line = streamToPrint.ReadLine()
            If line Is Nothing Then Exit While
            ' Each line sits one line height below the previous one, starting at the top margin.
            ev.Graphics.DrawString(line, printFont, Brushes.Black, ev.MarginBounds.Left, ev.MarginBounds.Top + count * printFont.GetHeight(ev.Graphics), New StringFormat())
            count += 1
        End While
        ' Another page is asked for only when the loop filled the page; reading Nothing means the
        ' file is done.
        ev.HasMorePages = line IsNot Nothing
    End Sub

    ' Dossier des chp choisi par l'utilisateur, "" si abandon.
    Private Function DossierDesChp() As String
        FolderBrowserDialog1.Description = TabLangCur(302)
        ' The last chosen folder is offered again. Cancelling returns "" and leaves strPathDesChp
        ' unchanged.
        If Trim(strPathDesChp) <> "" Then FolderBrowserDialog1.SelectedPath = strPathDesChp
        If FolderBrowserDialog1.ShowDialog() <> Windows.Forms.DialogResult.OK Then Return ""
        ' The stored path ends with "\" so callers can append file names straight onto it.
        strPathDesChp = FolderBrowserDialog1.SelectedPath + "\"
        Return strPathDesChp
    End Function

    ' Les fichiers .chp complets du dossier, comme Button1 les retient.
    Private Function ChpsDuDossier(ByVal Dossier As String) As String()
        Dim Liste As New List(Of String)
        For Each strFICHIER In IO.Directory.GetFiles(Dossier)
            ' The extension test ignores case, so ".CHP" counts. A file is kept only if it has at
            ' least 1902 lines, which covers the indexes 0 to 4 that the callers read.
            If String.Equals(System.IO.Path.GetExtension(strFICHIER), ".chp", StringComparison.OrdinalIgnoreCase) AndAlso File.ReadAllLines(strFICHIER).Length > 1901 Then Liste.Add(strFICHIER)
        Next
        Return Liste.ToArray()
    End Function

    Private Sub ButtonImpDossier_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonImpDossier.Click
        Dim Dossier As String = DossierDesChp()
        If Dossier = "" Then Exit Sub
        For Each Chemin In ChpsDuDossier(Dossier)
            Dim TbChp() As String = File.ReadAllLines(Chemin)
            If Trim(TbChp(2)) = "" Then TbChp(2) = IO.Path.GetFileNameWithoutExtension(TbChp(1))
            Try
                ModReports.PrintCat(TbChp, TbChp(3), TbChp(2), TbChp(0), TbChp(4))
            Catch ex As InvalidPrinterException
                MsgBox(ex.Message, MsgBoxStyle.Exclamation)
                ' A printer error stops the whole batch, so the files after this one are not
                ' printed.
                Exit Sub
            End Try
        Next
    End Sub

    Private Sub ButtonSortiePDF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSortiePDF.Click
        Dim Dossier As String = DossierDesChp()
        If Dossier = "" Then Exit Sub
        Dim Crées As String = ""
        ' Both ModSorties settings are set once, before the loop, and are not reset afterwards.
        ' SelectedPath has no trailing "\", unlike Dossier.
        ModSorties.int_Rep_IMP_0_Or_PDF_1 = 1
        ModSorties.strPathForPDF = FolderBrowserDialog1.SelectedPath
        For Each Chemin In ChpsDuDossier(Dossier)
            Dim TbChp() As String = File.ReadAllLines(Chemin)
            If Trim(TbChp(2)) = "" Then TbChp(2) = IO.Path.GetFileNameWithoutExtension(TbChp(1))
            ' SortiesCats laisse PathSlash vide pour un chp sans code de tableau.
            ModSorties.PathSlash = ""
            ModSorties.SortiesCats(TbChp, TbChp(3), TbChp(2), TbChp(0), TbChp(4), Chemin)
            ' Only the chps that produced an output path are listed, one per line, in the final
            ' message.
            If ModSorties.PathSlash <> "" Then Crées &= ModSorties.PathSlash & Chr(13)
        Next
        MsgBox(TabLangCur(292) & Chr(13) & Crées)
    End Sub

    ' Totaux des médailles (places 1, 2 et 3) d'un PrintPodiumFile.txt ou d'un Ranking.txt.
    Private Sub ButtonStats_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonStats.Click
        OpenFileDialog1.Title = TabLangCur(304)
        OpenFileDialog1.InitialDirectory = PathDocAimprimer
        OpenFileDialog1.FileName = "PrintPodiumFile.txt"
        OpenFileDialog1.Filter = "PrintPodiumFile.txt, Classement.txt, Ranking.txt|PrintPodiumFile*.txt;Classement*.txt;Ranking*.txt|*.txt|*.txt"
        If OpenFileDialog1.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
        MsgBox(TotalMédailles(OpenFileDialog1.FileName), MsgBoxStyle.Information, TabLangCur(303))
    End Sub

    Private Function TotalMédailles(ByVal Fichier As String) As String
        Dim Nb(3) As Integer
        ' tbtotal, tbMédailles and idxMéd are fields that are reset on each call, so a second
        ' count does not add to the first.
        tbtotal = File.ReadAllLines(Fichier, System.Text.Encoding.UTF8)
        ReDim tbMédailles(-1)
        idxMéd = -1
        For Each Ligne In tbtotal
            ' Une ligne de place : "n : nom" ; seules les places 1 à 3 avec un nom sont des médailles.
            Dim Parts() As String = Split(Ligne, " : ", 2)
            ' Split with a limit of 2 keeps a name that contains " : " whole. "2 : name" counts as
            ' a 2, while "4 : name" and "1 : " are skipped.
            If UBound(Parts) = 1 AndAlso Trim(Parts(1)) <> "" AndAlso (Trim(Parts(0)) = "1" Or Trim(Parts(0)) = "2" Or Trim(Parts(0)) = "3") Then
                idxMéd += 1
                ReDim Preserve tbMédailles(idxMéd)
                tbMédailles(idxMéd) = Ligne
                ' Nb(0) is never used. CInt cannot fail here, because Parts(0) has just been
                ' checked to be "1", "2" or "3".
                Nb(CInt(Trim(Parts(0)))) += 1
            End If
        Next
        ' The total is the number of stored lines, which equals Nb(1) + Nb(2) + Nb(3).
        Return "1 : " & Nb(1) & Chr(13) & "2 : " & Nb(2) & Chr(13) & "3 : " & Nb(3) & Chr(13) & "Total : " & (idxMéd + 1)
    End Function

End Class
