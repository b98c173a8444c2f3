Imports System.IO
Imports System.Drawing.Printing

Partial Public Class Form1

    Private tbMédailles() As String
    Private idxMéd As Integer = -1
    Private tbtotal() As String 'source du classement avec les minutes totales

    Dim PathEtNomDuChp As String
    Dim P1, P2, P3, P4, P5, P6, P7, P8 As String
    Dim TbTemp() As String 'table des données issues du chp
    Dim TbBigTemp() As String 'table des données accumulées issues des chps

    Dim PointTabPodiums As Integer
    Dim PointBigTabPodiums As Integer

    Dim rept1 As New CrystalReport1
    Dim rept2 As New CrystalReport2
    Dim rept3 As New CrystalReport3
    Dim rept4 As New CrystalReport4
    Dim idx As Integer = 0

    Dim Titre1 As String = ""
    Dim Titre2 As String = ""
    Dim dateCompét As String = ""

    Dim printFont As Font
    Dim streamToPrint As StreamReader

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Resetting here makes a repeated click start from empty tables.
        ReDim TabPodiums(0), TabTempsDesFI(0), TabNomsDesFI(0)
        Titre = ""
        PointTabPodiums = -1
        PointBigTabPodiums = -1

        ModReports.EffaceDonnéesDsReport(rept1)
        ModReports.EffaceDonnéesDsReport(rept2)
        ModReports.EffaceDonnéesDsReport(rept3)
        ModReports.EffaceDonnéesDsReport(rept4)

        Dim cleRéférence, dernierPath As String
        cleRéférence = "HKEY_CURRENT_USER\Software\VB and VBA Program Settings\DortaTro\UseChoice"
        dernierPath = My.Computer.Registry.GetValue(cleRéférence, "DerFichier", "NoFich")
        Dim CheminDeDépart As String = My.Computer.FileSystem.SpecialDirectories.Temp 'démarrage dans le dossier Temp par défaut
        If Trim(dernierPath) <> "\" AndAlso Trim(dernierPath) <> "NoFich" AndAlso Trim(dernierPath) <> "" Then CheminDeDépart = dernierPath

        Dim FolderBrowserDialog1 As New FolderBrowserDialog
        FolderBrowserDialog1.SelectedPath = CheminDeDépart

        Dim userClickedOk As DialogResult = FolderBrowserDialog1.ShowDialog

        ' Process input if the user clicked OK.
        If userClickedOk = Windows.Forms.DialogResult.OK Then
            strPathDesChp = FolderBrowserDialog1.SelectedPath + "\"
            ' The path is stored with its trailing backslash and becomes the starting folder next
            ' time.
            My.Computer.Registry.SetValue(cleRéférence, "DerFichier", strPathDesChp, Microsoft.Win32.RegistryValueKind.String)

            Dim TabDesChps() As String
            Dim strFICHIER As String
            TabDesChps = IO.Directory.GetFiles(strPathDesChp)
            Dim idxChp As Integer = 0 'indexe de la boucle ci-après
            Dim Extens As String

            For Each strFICHIER In TabDesChps

                Extens = System.IO.Path.GetExtension(strFICHIER)
                ' The comparison ignores case, so ".CHP" files are included.
                If String.Equals(Extens, ".chp", StringComparison.OrdinalIgnoreCase) Then

                    ReDim Preserve strTabDesPathDesChp(idxChp) 'constitution de la table de noms des Chps
                    strTabDesPathDesChp(idxChp) = strFICHIER
                    idxChp += 1

                    TbTemp = File.ReadAllLines(strFICHIER)

                    '---------------débute ici l'extraction des données sincères du chp------------------
                    If UBound(TbTemp) > 1900 Then  '--si le fichier chp contient toutes les données règlementaires
                        If Len(TbTemp(0)) > Len(Titre) Then
                            Titre = TbTemp(0)
                            'extraction de la date inscrite dans le chp
                            Dim DateConvertie As Object() = Split(AAAAMMJJHHMMSSVersDateSys(TbTemp(4)), " ")
                            dateCompét = DateConvertie(0)
                        End If

                        ' These are cleared so that a file yielding no places does not repeat the
                        ' previous file's podium. A blank P1 skips the podium.
                        P1 = "" : P2 = "" : P3 = "" : P4 = ""
                        ExtraitP1P2P3P4P5P6DeTbChp(TbTemp)

                        If Trim(P1) <> "" Then
                            ajout1ItemATabPodiums(TbTemp(2)) : ajout1ItemATabPodiums(P1) : ajout1ItemATabPodiums(P2)
                            ajout1ItemATabPodiums(P3) : ajout1ItemATabPodiums(P4)
                            'copie des podiums dans le doc temp
                            System.IO.File.WriteAllLines(PathDocAimprimer & "\PrintPodiumFile.txt", BigTabPodiums, System.Text.Encoding.UTF8)
                        End If

                        If Trim(TbTemp(5)) = "3" Then '5eme à 9eme F.I en relais

                            For i = 1601 To 1901 '1601=icode F.I.
                                If Len(Trim(TbTemp(i))) > 0 Then
                                    'extraction des temps et noms des F.I d'un chp dans un tableau
                                    Ajoute_à_TabTempsDesFI(TbTemp(i))
                                End If

                                If TabTempsDesFI IsNot Nothing Then
                                    ' Sorting by time reorders the names in step, so each name
                                    ' stays paired with its time.
                                    Array.Sort(TabTempsDesFI, TabNomsDesFI) '(2 tableaux en même temps) rangement par ordre croissant des temps
                                End If
                            Next i

                        End If
                        System.IO.File.WriteAllLines(PathDocAimprimer & "\PrintFIFile.txt", TabNomsDesFI, System.Text.Encoding.UTF8)
                        '---------------------fin de l'extraction des données sincères du chp-----------------

                    End If  '--l-- si le fichier chp contient les données règlementaires
                End If
            Next strFICHIER

            'Si le nbre de podiums est > 40 alors 2 blocs d'impression " (1/2) " " (2/2) "
            If UBound(TabPodiums) > 39 Then
                ' A last index above 39 means more than 40 entries, which print as two blocks.
                Titre1 = "(1 / 2)"
                Titre2 = "(2 / 2)"
            Else
                Titre1 = ""
                Titre2 = ""
            End If

            Dim idxFin As Integer = 0
            idxFin = UBound(TabPodiums)

            idx = 0 'reset de l'index utilisé ci-après
            If idxFin < 40 Then
                idxInfà40()

            ElseIf idxFin < 65 Then
                idxInfà65()

            ElseIf idxFin < 80 Then
                idxInfà80()

            Else
                idxSupà80()

            End If
        End If

        ' These run even when the dialog is cancelled.
        Button4.Visible = True
        Button3.Text = "All ranks Listing"
        Button4.BackColor = Color.Yellow
        Button3.BackColor = Color.Yellow
        Button3.Enabled = True
        Button4.Enabled = True
    End Sub
End Class
