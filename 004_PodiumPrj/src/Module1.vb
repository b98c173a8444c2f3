' Shared helpers and global state for the podium program. They read a result out of a three-slot
' record in a flat string array, replace report text with object indexes for on-screen inspection,
' convert dates to and from a 14-digit timestamp, and collect timed results from "$"-delimited
' tickets. On the ticket path, Ajoute_à_TabTempsDesFI picks a name field and filters it, then
' calls Si_FI_Ret_true_et_strTPS, which calls boolIsTicketContinu. Each accepted time is appended
' to the module-level TabTempsDesFI and TabNomsDesFI arrays at position idxFI.
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine

Module Module1
    Public Titre As String = ""
    Public MonRegistre As String = "HKEY_CURRENT_USER\Software\VB and VBA Program Settings\DortaTro\UseChoice"

    ''' <summary>
    ''' Read once when the module loads, as the current region's two-letter code.
    ''' AAAAMMJJHHMMSSVersDateSys compares it with "FR", so a region change after startup goes
    ''' unseen.
    ''' </summary>
    Public NomCult As Object = System.Globalization.RegionInfo.CurrentRegion.Name
    Public PathDocAimprimer As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments

    ''' <summary>
    ''' TabTempsDesFI and TabNomsDesFI are parallel: entry i of each comes from the same ticket, and
    ''' Ajoute_à_TabTempsDesFI resizes both together.
    ''' </summary>
    Public TabTempsDesFI() As String
    Public TabNomsDesFI() As String

    ''' <summary>
    ''' Index of the last filled entry in the two arrays above. The value -1 means they are still
    ''' empty, so the first append lands at index 0.
    ''' </summary>
    Public idxFI As Integer = -1

    Public BigTabPodiums() As String
    Public TabPodiums() As String

    Public strPathDesChp As String
    Public strTabDesPathDesChp() As String

    ''' <summary>
    ''' Reads a three-slot record from TABCHP and returns one of the first two slots, chosen by
    ''' which of them the third slot matches.
    ''' </summary>
    Public Function strFonctRetounePerdantDeMatch_NO_de_TABCHP(ByVal NO As String, ByVal TABCHP() As String) As String

        Dim MonNoi As Integer

        If NO = "37" Then
            NO = NO
        End If

        ' NO is 1-based and each record takes 4 cells starting at 801. For example, NO "3" gives
        ' MonNoi 2 and MonInd 809, so cells 809, 810 and 811 are read.
        MonNoi = CInt(Val(NO)) - 1
        Dim MonInd As Object = MonNoi * 4 + 801

        Dim strVainqueur, strPerdant1, strPerdant2 As String

        strVainqueur = TABCHP(MonInd)
        strPerdant1 = TABCHP(MonInd + 1)
        strPerdant2 = TABCHP(MonInd + 2)

        ' When exactly one of the first two slots is the dash filler, the third slot is forced to
        ' equal the other one. The Select below then returns the filler string.
        If Trim(strVainqueur) = "- - - - - - - - - - - - - - - - -" And Not Trim(strPerdant1) = "- - - - - - - - - - - - - - - - -" Then
            strPerdant2 = strPerdant1
        End If

        If Trim(strPerdant1) = "- - - - - - - - - - - - - - - - -" And Not Trim(strVainqueur) = "- - - - - - - - - - - - - - - - -" Then
            strPerdant2 = strVainqueur
        End If

        ' Case strPerdant1 is tested first, so if both slots hold the same text, the first slot is
        ' returned.
        Select Case strPerdant2
            Case strPerdant1
                Return strVainqueur
            Case strVainqueur
                Return strPerdant1
            Case Else
                '=== PAS BEAUCOUP DE CHANCE D'ETRE ICI
                Return strVainqueur

        End Select

    End Function

    ''' <summary>
    ''' Same selection as the function above, but all three values sit in one cell, separated by
    ''' "@". The cell must split into at least three parts.
    ''' </summary>
    Public Function strFonctRetounePerdantDeMatch_NO_de_TABCHP_TABPOULES(ByVal NO As String, ByVal TABCHP() As String) As String

        Dim MonNoi As Integer

        ' Cell index is 1859 plus NO, so NO "1" reads cell 1860.
        MonNoi = 1859 + CInt(Val(NO))

        Dim NM1, NM2, NM3 As String

        Dim tb() As String = Split(TABCHP(MonNoi), "@")

        NM1 = tb(0)
        NM2 = tb(1)
        NM3 = tb(2)

        If Trim(NM1) = "- - - - - - - - - - - - - - - - -" And Not Trim(NM2) = "- - - - - - - - - - - - - - - - -" Then
            NM3 = NM2
        End If

        If Trim(NM2) = "- - - - - - - - - - - - - - - - -" And Not Trim(NM1) = "- - - - - - - - - - - - - - - - -" Then
            NM3 = NM1
        End If

        Select Case NM3
            Case NM2
                Return NM1
            Case NM1
                Return NM2
            Case Else
                '=== PAS BEAUCOUP DE CHANCE D'ETRE ICI
                Return NM1

        End Select

    End Function

    '=== NOUVEAuX DECORS WXWXXWXXWXWXCXCWXCXWCXCXWWXCXCXWCXXWXWXCCXXWCXCXWXCXWC
    Private lig1 As String = "7,119,7,120,9,115,9,116,9,117,9,118,13,109,13,110,13,111,13,112,"
    Private lig2 As String = "17,101,17,102,17,103,17,104,17,105,17,106,17,107,17,108,25,89,25,90,25,91,25,92,25,93,25,94,25,95,25,96,"
    Private lig3 As String = "33,65,33,66,33,67,33,68,33,69,33,70,33,71,33,72,33,73,33,74,33,75,33,76,33,77,33,78,33,79,33,80,"
    Private lig4 As String = "49,33,49,34,49,35,49,36,49,37,49,38,49,39,49,40,49,41,49,42,49,43,49,44,49,45,49,46,49,47,49,48"
    ''' <summary>
    ''' lig1 to lig3 end with a comma and lig4 does not, so the concatenation is one unbroken
    ''' comma-separated list. lig5 and lig6 below follow the same rule.
    ''' </summary>
    Public strListe_CLASS_NoMatch_64RI As String = lig1 & lig2 & lig3 & lig4
    Private lig5 As String = "7,55,7,56,9,51,9,52,9,53,9,54,13,47,13,48,13,49,13,50,17,37,17,38,17,39,17,40,17,41,17,42,17,43,17,44,"
    Private lig6 As String = "25,25,25,26,25,27,25,28,25,29,25,30,25,31,25,32"
    Public strListe_CLASS_NoMatch_32RI As String = lig5 & lig6
    Public strListe_CLASS_NoMatch_16RI As String = "7,23,7,24,9,17,9,18,9,19,9,20,13,13,13,14,13,15,13,16"
    Public strListe_CLASS_NoMatch_8RI As String = "7,5,7,6"

    Public strListe_CLASS_NoMatch_64DR As String = "7,73,7,74,9,69,9,70,9,71,9,72,13,65,13,66,13,67,13,68,17,61,17,62,17,63,17,64"
    Public strListe_CLASS_NoMatch_32DR As String = "7,37,7,38,9,33,9,34,9,35,9,36,13,29,13,30,13,31,13,32"
    Public strListe_CLASS_NoMatch_16DR As String = "7,17,7,18,9,13,9,14,9,15,9,16"
    Public strListe_CLASS_NoMatch_8DR As String = "7,7,7,8"

    Public strListe_CLASS_NoMatch_64SR As String = "7,67,7,68,9,65,9,66,11,63,11,64"
    Public strListe_CLASS_NoMatch_32SR As String = "7,33,7,34,9,31,9,32"
    Public strListe_CLASS_NoMatch_16SR As String = "7,15,7,16"

    Public strListe_CLASS_NoMatch_TB8POULESBIS As String = "9,1,9,2,9,3,9,4,9,5,9,6,9,7,9,8"

    Public strListe_CLASS_NoMatch_TB16POULES As String = "9,1,9,2,9,3,9,4,9,5,9,6,9,7,9,8"
    Public strListe_CLASS_NoMatch_TB16POULESBIS As String = "9,17,9,18,9,19,9,20,9,21,9,22,9,23,9,24,17,1,17,2,17,3,17,4,17,5,17,6,17,7,17,8,17,9,17,10,17,11,17,12,17,13,17,14,17,15,17,16"

    ''' <summary>
    ''' Opens a new Form2 showing the given report after each text object has been replaced by its
    ''' index.
    ''' </summary>
    Sub AfficheNoItems(ByVal report As Object)

        Dim LeForm2 = New Form2

        MetIdItemsDansDeReport(report)
        LeForm2.CrystalReportViewer1.ReportSource = report

        LeForm2.Show()
    End Sub

    ''' <summary>
    ''' Calls on Report are late-bound, so any object exposing ReportDefinition.ReportObjects works.
    ''' The report is changed in place.
    ''' </summary>
    Public Sub MetIdItemsDansDeReport(ByRef Report As Object)

        Dim k As Integer
        Dim ObjName As String
        Dim LeRepObj As ReportObject
        Dim LeTextObj As TextObject

        For k = 0 To Report.ReportDefinition.ReportObjects.Count - 1

            LeRepObj = Report.ReportDefinition.ReportObjects.Item(k)

            If TypeOf Report.ReportDefinition.ReportObjects.Item(k) Is TextObject Then

                ObjName = LeRepObj.Name

                LeTextObj = Report.ReportDefinition.ReportObjects.Item(k)

                ' Each text object shows k, its position in ReportObjects. Non-text objects keep
                ' their place in the numbering but are left unchanged.
                LeTextObj.Text = CStr(k)

            End If
        Next

    End Sub


    ''' <summary>
    ''' CDate parses with the current culture. The result is 14 digits: four for the year, then two
    ''' each for month, day, hour, minute and second.
    ''' </summary>
    Public Function DateSysVersAAAAMMJJHHMMSS(ByVal dat As String) As Object

        DateSysVersAAAAMMJJHHMMSS = Format(CDate(dat), "yyyyMMddHHmmss")
    End Function

    Public Function AAAAMMJJHHMMSSVersDateSys(ByVal dat As String) As Object
        Dim AN, MO, Jo, HH, MM, SS As String

        ' A "/" means the fixed layout dd/MM/yyyy HH:mm:ss, read by character position. Otherwise
        ' the input is taken as the compact 14-digit form.
        If InStr(dat, "/") Then
            AN = Mid(dat, 7, 4)
            MO = Mid(dat, 4, 2)
            Jo = Mid(dat, 1, 2)

            HH = Mid(dat, 12, 2)
            MM = Mid(dat, 15, 2)
            SS = Mid(dat, 18, 2)
        Else

            AN = Mid(dat, 1, 4)
            MO = Mid(dat, 5, 2)
            Jo = Mid(dat, 7, 2)

            HH = Mid(dat, 9, 2)
            MM = Mid(dat, 11, 2)
            SS = Mid(dat, 13, 2)

        End If

        ' Day-first output only for region "FR". Every other region gets month-first.
        Select Case NomCult
            Case "FR"
                AAAAMMJJHHMMSSVersDateSys = Jo & "/" & MO & "/" & AN & " " & HH & ":" & MM & ":" & SS
            Case Else
                AAAAMMJJHHMMSSVersDateSys = MO & "/" & Jo & "/" & AN & " " & HH & ":" & MM & ":" & SS
        End Select

    End Function

    '=====
    Public Function boolIsTicketContinu(ByVal Ticket As String) As Boolean
        ' A ticket counts as continuous when the 3-digit numbers in field 13, read every 4
        ' characters, never decrease. For example, 003, 005, 004 fails at 004, while equal
        ' neighbours pass.
        Dim resCrut As Integer

        Dim tbChud() As String = Split(Ticket, "$")

        Dim LeNoDesFI_Max As Integer = 0

        ' Without a "$" there is only one field, so the ticket is rejected. Otherwise field 13
        ' must exist. An empty field 13 skips the loop and returns True.
        If UBound(tbChud) > 0 Then
            Dim resCrutReunits = tbChud(13)

            For resCrut = 1 To Len(resCrutReunits) Step 4
                Dim strNum As String = Mid(resCrutReunits, resCrut, 3)

                Dim ToFI As Integer = Val(strNum)

                If ToFI < LeNoDesFI_Max Then
                    Return False
                End If
                LeNoDesFI_Max = ToFI
            Next resCrut

        Else
            Return False
        End If
        Return True
    End Function

    Public Function Si_FI_Ret_true_et_strTPS(ByVal Ticket As String, ByRef strTPS As String) As Boolean

        Dim tbChud() As String = Split(Ticket, "$")

        If UBound(tbChud) > 0 Then
            Dim jok = tbChud(12)
            ' The non-short-circuit And always runs boolIsTicketContinu. The Integer from InStr
            ' combined with the Booleans is nonzero only when "FI" is present and both tests hold.
            ' strTPS is left untouched when the result is False.
            If (InStr(jok, "FI") And boolIsTicketContinu(Ticket) And Not (tbChud(8) = "000")) Then
                strTPS = tbChud(8)
                Return True
            Else
                Return False
            End If
        Else
            Return False
        End If

    End Function
    Sub Ajoute_à_TabTempsDesFI(ByVal Ticket As String)


        Dim strTPS As String = ""

        Dim tbChud() As String = Split(Ticket, "$")

        If UBound(tbChud) < 1 Then
            Return

        End If
        Dim Liste1 = tbChud(10)
        Dim Liste2 = tbChud(11)

        ' A final lowercase letter selects field 11 as the name, otherwise field 10. An empty last
        ' character cannot occur here, since the ticket holds at least one "$".
        Dim Testa As String = Mid(Ticket, Len(Ticket))

        Dim MonBoolOk As Boolean = (InStr("abcdefghijklmnopqrstuvwxyz", Testa) <> 0)

        Dim strChg2 As String = CStr(IIf(MonBoolOk, Liste2, Liste1))

        ' UCase makes these three filters case-insensitive. A name containing any of the words is
        ' never recorded.
        If InStr(UCase(strChg2), "COMBATTANT") Then
            Return
        End If
        If InStr(UCase(strChg2), "COMBATANT") Then
            Return
        End If

        If InStr(UCase(strChg2), "FIGHTER") Then
            Return
        End If

        Dim strNumMatch2 As String = tbChud(5)

        ' Both arrays grow by one slot together, which keeps them aligned with idxFI.
        If Si_FI_Ret_true_et_strTPS(Ticket, strTPS) Then
            idxFI = idxFI + 1
            ReDim Preserve TabTempsDesFI(idxFI)

            TabTempsDesFI(idxFI) = strTPS

            ReDim Preserve TabNomsDesFI(idxFI)

            ' The first character of strTPS is minutes and the rest is seconds, so "312" gives "3
            ' min 12 sec".
            TabNomsDesFI(idxFI) = strChg2 & " ( " & strNumMatch2 & " ) -> " & Mid(strTPS, 1, 1) & " min " & Mid(strTPS, 2) & " sec "

        End If

    End Sub

End Module
