' Fills a Writer template (DocTab8, 16, 32 or 64.odt, chosen by TypTb) with the strings of tbw
' through UNO automation. AfficheTABOOo connects to the office service manager, loads the template
' hidden and records each text frame's name and current text before handing off to Process.
' Process walks tbw by index and writes each entry into the frame whose placeholder text is "id"
' plus that index, adding a picture for two index ranges. The recorded texts let frames still be
' found by placeholder after their live text has been replaced. The document is made visible again
' in the Finally block, even after an error.
Imports System.Runtime.InteropServices
Imports System.Data.ODBC
Imports VB = Microsoft.VisualBasic


Module ModuleOOo
    Public serviceManager As Object
    Public Desktop As Object
    Public Frame As Object
    ''' <summary>
    ''' Parallel arrays with matching indices, filled by AfficheTABOOo and read by
    ''' Insère_IMage_Et_TEXte and NameFrameFromTexte.
    ''' </summary>
    Public tabFramesNoms() As String
    Public tabFramesTextes() As String


    Public Sub AfficheTABOOo(ByVal tbw() As String, ByVal TypTb As Integer)

        Dim nomModel As String
        Dim strFichierModele As String = My.Application.Info.DirectoryPath & "\Tables"
        Dim Doc, obj As Object
        Dim args() As Object
        Dim numFrame, compt, NombreFrames As Integer

        numFrame = 0

        Try
            ' Creating the UNO service manager through COM fails when no office suite is
            ' registered, which is reported as missing.
            serviceManager = CreateObject("com.sun.star.serviceManager")
            Desktop = serviceManager.createInstance("com.sun.star.frame.Desktop")
        Catch ex As Exception
            MsgBox("Open Office missing!")
            Exit Sub
        End Try

        Try
            ' Only types 8, 16, 32 and 64 get a template; 128 produces nothing.
            Select Case TypTb
                Case 128
                    'Type tableau = écriture dictée
                    Exit Sub
                Case 64
                    If Not My.Computer.FileSystem.FileExists(strFichierModele & "\DocTab64.odt") Then
                        MsgBox(ModLangages.TabLangCur(224) & strFichierModele & "\DocTab64.odt")
                        Exit Sub
                    End If
                    nomModel = strFichierModele & "\DocTab64.odt"
                Case 32
                    If Not My.Computer.FileSystem.FileExists(strFichierModele & "\DocTab32.odt") Then
                        MsgBox(ModLangages.TabLangCur(224) & strFichierModele & "\DocTab32.odt")
                        Exit Sub
                    End If
                    nomModel = strFichierModele & "\DocTab32.odt"
                Case 16
                    If Not My.Computer.FileSystem.FileExists(strFichierModele & "\DocTab16.odt") Then
                        MsgBox(ModLangages.TabLangCur(224) & strFichierModele & "\DocTab16.odt")
                        Exit Sub
                    End If
                    nomModel = strFichierModele & "\DocTab16.odt"
                Case 8
                    If Not My.Computer.FileSystem.FileExists(strFichierModele & "\DocTab8.odt") Then
                        MsgBox(ModLangages.TabLangCur(224) & strFichierModele & "\DocTab8.odt")
                        Exit Sub
                    End If
                    nomModel = strFichierModele & "\DocTab8.odt"
            End Select
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try

        nomModel = "file:///" & nomModel
        nomModel = Replace(nomModel, "\", "/")
        ' An empty property array loads the template with default options into a new frame
        ' ("_blank").
        ReDim args(-1)

        Doc = Desktop.loadComponentFromURL(nomModel, "_blank", 0, args)

        ' The window stays hidden while the frames are filled.
        Doc.getCurrentController.getFrame.getContainerWindow.setVisible(False)

        Try
        compt = 0
        ' numFrame starts at -1 so that the first recorded frame lands at index 0.
        numFrame = -1
        'Cherche le nombre de Frames enregistrés dans le document
        NombreFrames = Doc.TextFrames.Count - 1

        While compt <= NombreFrames
            ' Only frames that have a name are recorded.
            If Not CType(Doc.TextFrames.ElementNames, Object())(compt) Is Nothing Then

                Frame = Doc.TextFrames.GetbyIndex(compt)

                numFrame = numFrame + 1
                'Garde en mémoire le nom de la frame et son texte
                ReDim Preserve tabFramesNoms(numFrame)
                ReDim Preserve tabFramesTextes(numFrame)
                tabFramesNoms(numFrame) = Frame.Name
                ' The frame's full text is its placeholder, such as "id12", which later calls
                ' match against.
                tabFramesTextes(numFrame) = Frame.string

            End If
            compt = compt + 1

        End While

        Call Process(Doc, tbw, TypTb)


        Finally
        Doc.getCurrentController.getFrame.getContainerWindow.setVisible(True)
        End Try

    End Sub

    Private Sub Process(ByVal Doc As Object, ByVal tbw() As String, ByVal TypTb As Integer)

        ' C and D become height 250 and width 300, and A and B become height 300 and width 350;
        ' UNO sizes are in 1/100 mm.
        Const C As Integer = 250
        Dim D As Integer = 300
        Dim A As Integer = 300
        Dim B As Integer = 350
        Const Memo As Integer = -1

        Select Case TypTb
            Case 128
                'Type tableau = écriture dictée
                Exit Sub
            Case 64
                Dim I As Integer
                ' Index 0 is skipped. Names sit at 1–64 and their image keys follow at 146–209,
                ' e.g. I=1 reads tbw(146). The entries at 138–145 take keys 210–217. Every other
                ' index is written as text only.
                For I = 1 To (UBound(tbw))
                    Select Case I
                        Case 1 To 64
                            Call Insère_IMage_Et_TEXte(Doc, strPathPays2lettres(tbw(I + 145)), Mid(tbw(I), 1, 20), "id" & CStr(I), C, D)
                        Case 138 To 145
                            Call Insère_IMage_Et_TEXte(Doc, strPathPays2lettres(tbw(I + 72)), Mid(tbw(I), 1, 20), "id" & CStr(I), A, B)
                        Case Else
                            ' Mid keeps at most the first 20 characters.
                            Call Ecrit_Dans_strTBox_strCH(Doc, "id" & CStr(I), Mid(tbw(I), 1, 20))
                    End Select
                Next I
            Case 32
                Dim I As Integer
                For I = 1 To (UBound(tbw))
                    Select Case I
                        Case 1 To 32
                            ' Same layout for 32: I=1 reads tbw(82), and 74–81 read tbw(114) to
                            ' tbw(121).
                            Call Insère_IMage_Et_TEXte(Doc, strPathPays2lettres(tbw(I + 81)), Mid(tbw(I), 1, 20), "id" & CStr(I), C, D)
                        Case 74 To 81
                            Call Insère_IMage_Et_TEXte(Doc, strPathPays2lettres(tbw(I + 40)), Mid(tbw(I), 1, 20), "id" & CStr(I), A, B)
                        Case Else
                            Call Ecrit_Dans_strTBox_strCH(Doc, "id" & CStr(I), Mid(tbw(I), 1, 20))
                    End Select
                Next I
            Case 16
                Dim I As Integer
                For I = 1 To (UBound(tbw))
                    Select Case I
                        Case 1 To 16
                            ' For 16: I=1 reads tbw(50), and 42–49 read tbw(66) to tbw(73).
                            Call Insère_IMage_Et_TEXte(Doc, strPathPays2lettres(tbw(I + 49)), Mid(tbw(I), 1, 20), "id" & CStr(I), C, D)
                        Case 42 To 49
                            Call Insère_IMage_Et_TEXte(Doc, strPathPays2lettres(tbw(I + 24)), Mid(tbw(I), 1, 20), "id" & CStr(I), A, B)
                        Case Else
                            Call Ecrit_Dans_strTBox_strCH(Doc, "id" & CStr(I), Mid(tbw(I), 1, 20))
                    End Select
                Next I
            Case 8
                Dim I As Integer
                For I = 1 To (UBound(tbw))
                    Select Case I
                        Case 1 To 8
                            ' For 8: I=1 reads tbw(34), and 26–33 read tbw(42) to tbw(49).
                            Call Insère_IMage_Et_TEXte(Doc, strPathPays2lettres(tbw(I + 33)), Mid(tbw(I), 1, 20), "id" & CStr(I), C, D)
                        Case 26 To 33
                            Call Insère_IMage_Et_TEXte(Doc, strPathPays2lettres(tbw(I + 16)), Mid(tbw(I), 1, 20), "id" & CStr(I), A, B)
                        Case Else
                            Call Ecrit_Dans_strTBox_strCH(Doc, "id" & CStr(I), Mid(tbw(I), 1, 20))
                    End Select
                Next I
        End Select
    End Sub


    'Ecrit le text strCH dans la texframe dont le texte commence par id ou Big et est identique à strTBox
    Private Sub Ecrit_Dans_strTBox_strCH(ByVal Doc As Object, ByVal strTBox As String, ByVal strCH As String)
        Dim Num_Frame As Integer
        Dim Nom_Frame As Boolean
        ' This search uses live frame text, so a frame already overwritten no longer matches.
        ' Every matching frame is written, and "Big" placeholders are accepted too.
        For Num_Frame = 0 To Doc.TextFrames.Count - 1
            Frame = Doc.TextFrames.GetbyIndex(Num_Frame)
            Nom_Frame = (Mid(Frame.string, 1, 2) = "id") Or (Mid(Frame.string, 1, 3) = "Big")
            If Nom_Frame And Trim(Frame.string) = Trim(strTBox) Then Frame.string = strCH
        Next

    End Sub

    Private Sub Insère_IMage_Et_TEXte( _
       ByVal Doc As Object, _
       ByVal IM As String, _
       ByVal TEX As String, _
       ByVal NomTBox As String, _
       ByVal Haut As Integer, _
       ByVal Larg As Integer)


        'Cherche si la console est présente dans le tableau memorisé
        Dim Num_Frame As Integer
        Dim Nom_Frame As Boolean

        ' This search uses the texts recorded at load time, so it matches even after the live text
        ' has changed; only "id" placeholders qualify.
        For Num_Frame = 0 To UBound(tabFramesTextes)
            Nom_Frame = (Mid(tabFramesTextes(Num_Frame), 1, 2) = "id")
            If Nom_Frame And Trim(tabFramesTextes(Num_Frame)) = Trim(NomTBox) Then
                ' With an image, the text gets a leading space and the picture is appended after
                ' it; without one, only the text is written.
                If Not IM Is Nothing Then
                    ' Frames are looked up by their stored name because their placeholder text no
                    ' longer exists once it is overwritten.
                    Doc.TextFrames.getByName(NameFrameFromTexte(NomTBox)).string = " " & TEX
                    Call InsertImage(Doc, Doc.TextFrames.getByName(NameFrameFromTexte(NomTBox)), IM, Larg, Haut)
                Else
                    Doc.TextFrames.getByName(NameFrameFromTexte(NomTBox)).string = TEX
                End If
            End If
        Next

    End Sub

    ''' <summary>
    ''' Returns the name of the first recorded frame whose text matches exactly, without trimming,
    ''' or an empty string when none matches.
    ''' </summary>
    Private Function NameFrameFromTexte(ByVal Texte As String) As String
        Dim Num_Frame As Integer

        For Num_Frame = 0 To UBound(tabFramesTextes)
            If tabFramesTextes(Num_Frame) = Texte Then
                NameFrameFromTexte = tabFramesNoms(Num_Frame)
                Exit Function
            End If
        Next

        NameFrameFromTexte = ""
    End Function

    Private Sub InsertImage(ByVal Doc As Object, ByVal Frame As Object, ByVal FileGraphPath As String, ByVal Larg As Integer, ByVal Haut As Integer)
        Dim objCursor As Object
        Dim objText As Object
        Dim objTextCont As Object
        objText = Frame.GetText

        ' The document itself acts as the factory for the graphic object.
        objTextCont = Doc.createInstance("com.sun.star.text.GraphicObject")

        With objTextCont
            .GraphicURL = "file:///" & FileGraphPath
            ' AnchorType 1 is AS_CHARACTER, so the picture flows inline with the frame's text.
            .AnchorType = 1
            .Width = Larg
            .Height = Haut
        End With

        objCursor = objText.createTextCursor
        ' goToEnd(True) selects the whole text. With absorb set to False, the insert keeps that
        ' text instead of replacing it.
        objCursor.goToEnd(True)

        objText.insertTextContent(objCursor, objTextCont, False)

    End Sub

  

End Module
