' Runs the 32-slot tournament table form. Clicking a numbered match label plays that match through
' LanceMatchINT, copies the winner and loser names into later boxes, and stores the outcome with
' RangeDonDansTABINT32Rresults. Printing collects the texts of controls 1 to 160 for an OpenOffice
' or Word table. LabRGC snapshots TABINT32Rresults into TabTemp before printing and hands both to
' RestorePanel. Option Strict Off is required because sender.name and sender.MouseButtons are read
' through late binding.
Option Strict Off
Option Explicit On
Imports Microsoft.Office.Interop
Imports VB = Microsoft.VisualBasic

Partial Public Class FormTABINT32
  Inherits System.Windows.Forms.Form

  ''' <summary>
  ''' Offset from a name box (controls 1 to 32 as indexed by RenvoieCtrlTEXT) to the box whose text
  ''' strRecupèreEXT returns. A name found in control 5 yields control 86's text.
  ''' </summary>
  Private Const PlusPourIDCol1 As Integer = 81

  Friend WithEvents TextBox63 As System.Windows.Forms.TextBox
  Friend WithEvents TextBox62 As System.Windows.Forms.TextBox
  Friend WithEvents TextBox61 As System.Windows.Forms.TextBox
  Friend WithEvents TextBox60 As System.Windows.Forms.TextBox
  Friend WithEvents TextBox59 As System.Windows.Forms.TextBox
  Friend WithEvents TextBox58 As System.Windows.Forms.TextBox
  Friend WithEvents TextBox57 As System.Windows.Forms.TextBox
  Friend WithEvents TextBox73 As System.Windows.Forms.TextBox
  Friend WithEvents TextBox72 As System.Windows.Forms.TextBox
  Friend WithEvents TextBox70 As System.Windows.Forms.TextBox
  Friend WithEvents TextBox69 As System.Windows.Forms.TextBox
  Friend WithEvents TextBox68 As System.Windows.Forms.TextBox
  Friend WithEvents TextBox67 As System.Windows.Forms.TextBox

  ''' <summary>
  ''' One handler for all 35 labels. CInt of SeulsLesChiffres on the clicked label's name picks the
  ''' match. Each branch reads NomDuVainqueur and NomDuPerdant only after LanceMatchINT has run.
  ''' </summary>
  Private Sub Lab1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Lab1.Click, _
               Lab10.Click, Lab11.Click, Lab12.Click, Lab13.Click, Lab14.Click, Lab15.Click, _
               Lab16.Click, Lab17.Click, Lab18.Click, _
               Lab19.Click, Lab2.Click, Lab20.Click, Lab21.Click, _
               Lab22.Click, Lab23.Click, Lab24.Click, Lab25.Click, Lab26.Click, Lab27.Click, Lab28.Click, Lab29.Click, Lab3.Click, Lab30.Click, Lab31.Click, Lab32.Click, Lab33.Click, Lab34.Click, Lab35.Click, Lab4.Click, Lab5.Click, Lab6.Click, Lab7.Click, Lab8.Click, Lab9.Click

    Dim Minimum As Integer = CInt(SeulsLesChiffres(sender.name))
    ' Matches 25 to 28 and 31 to 35 set AfficheFinale from TabLangCur before launching. Matches
    ' 29, 30 and any other number keep the value left by an earlier click.
    Select Case Minimum
      Case 25
        AfficheFinale = TabLangCur(195)
        LanceMatchINT(Minimum, Me, TABINT32AvanceText)
        TextBox57.Text = NomDuVainqueur
        TextBox64.Text = NomDuPerdant
      Case 26
        AfficheFinale = TabLangCur(195)
        LanceMatchINT(Minimum, Me, TABINT32AvanceText)
        TextBox58.Text = NomDuVainqueur
        TextBox65.Text = NomDuPerdant
      Case 27
        AfficheFinale = TabLangCur(195)
        LanceMatchINT(Minimum, Me, TABINT32AvanceText)
        TextBox59.Text = NomDuVainqueur
        TextBox66.Text = NomDuPerdant
      Case 28
        AfficheFinale = TabLangCur(195)
        LanceMatchINT(Minimum, Me, TABINT32AvanceText)
        TextBox60.Text = NomDuVainqueur
        TextBox67.Text = NomDuPerdant
      Case 31
        AfficheFinale = TabLangCur(194)
        LanceMatchINT(Minimum, Me, TABINT32AvanceText)
        TextBox61.Text = NomDuVainqueur
        TextBox71.Text = NomDuPerdant
      Case 32
        AfficheFinale = TabLangCur(194)
        LanceMatchINT(Minimum, Me, TABINT32AvanceText)
        TextBox62.Text = NomDuVainqueur
        TextBox69.Text = NomDuPerdant
      ' Matches 33 to 35 put the winner in two boxes. They also fill each player's linked text
      ' through strRecupèreEXT, which gives an empty box for an unmatched name.
      Case 35
        AfficheFinale = TabLangCur(193)
        LanceMatchINT(Minimum, Me, TABINT32AvanceText)
        TextBox63.Text = NomDuVainqueur
        TextBox74.Text = NomDuVainqueur
        TextBox114.Text = strRecupèreEXT(NomDuVainqueur)
        TextBox75.Text = NomDuPerdant
        TextBox115.Text = strRecupèreEXT(NomDuPerdant)
      Case 33
        AfficheFinale = TabLangCur(196)
        LanceMatchINT(Minimum, Me, TABINT32AvanceText)
        TextBox72.Text = NomDuVainqueur
        TextBox76.Text = NomDuVainqueur
        TextBox116.Text = strRecupèreEXT(NomDuVainqueur)
        TextBox78.Text = NomDuPerdant
        TextBox118.Text = strRecupèreEXT(NomDuPerdant)
      Case 34
        AfficheFinale = TabLangCur(196)
        LanceMatchINT(Minimum, Me, TABINT32AvanceText)
        TextBox73.Text = NomDuVainqueur
        TextBox77.Text = NomDuVainqueur
        TextBox117.Text = strRecupèreEXT(NomDuVainqueur)
        TextBox79.Text = NomDuPerdant
        TextBox119.Text = strRecupèreEXT(NomDuPerdant)
      Case 29
        LanceMatchINT(Minimum, Me, TABINT32AvanceText)
        TextBox68.Text = NomDuVainqueur
        TextBox80.Text = NomDuPerdant
        TextBox120.Text = strRecupèreEXT(NomDuPerdant)
      Case 30
        LanceMatchINT(Minimum, Me, TABINT32AvanceText)
        TextBox70.Text = NomDuVainqueur
        TextBox81.Text = NomDuPerdant
        TextBox121.Text = strRecupèreEXT(NomDuPerdant)
      ' Other labels still play the match, but no box is written here.
      Case Else
        LanceMatchINT(Minimum, Me, TABINT32AvanceText)
    End Select
    ' Runs after every branch, including Case Else, so each click stores its result under its
    ' match number.
    RangeDonDansTABINT32Rresults(Minimum)
  End Sub
  ''' <summary>
  ''' Scans controls 1 to 32 in order and returns at the first exact text match, so a duplicate name
  ''' resolves to the lowest index. It returns "" when nothing matches.
  ''' </summary>
  Private Function strRecupèreEXT(ByVal Nm As String) As String

    Dim i As Integer

    For i = 0 + 1 To 32
      If RenvoieCtrlTEXT(i, Me).Text = Nm Then
        Return RenvoieCtrlTEXT(i + PlusPourIDCol1, Me).Text
      End If
    Next i

    Return ""
  End Function

  Private Sub PictPrintIcon_Click(sender As Object, e As EventArgs) Handles PictPrintIcon.Click
    Dim i As Integer
    ' Slot 0 stays unused. ReDim Preserve grows the array by one each pass, so index i holds
    ' control i's text.
    Dim TabTitre(0) As String
    Cursor.Current = Cursors.WaitCursor

    For i = 0 + 1 To 160
      ReDim Preserve TabTitre(i)
      TabTitre(i) = RenvoieCtrlTEXT(i, Me).Text
    Next i

    ' The first true branch wins: OpenOffice is used unless boolForceWord is set, with Word as the
    ' fallback. And does not short-circuit, so boolIsInstalledOOo is called even when Word is
    ' forced.
    Select Case True
      Case boolIsInstalledOOo() And Not boolForceWord
        AfficheTABOOo(TabTitre, 32)
      Case boolIsInstalledWord()
        AfficheTABWORD(TabTitre, 32)
      Case Else
        MsgBox("Open Office and MS Word missing!")
    End Select
    Cursor.Current = Cursors.Default
  End Sub

  Private Sub ButRéseau_Click(sender As Object, e As EventArgs) Handles ButRéseau.Click
    If OuvertEnRéseau = False Then Exit Sub

    Cursor.Current = Cursors.WaitCursor

    FrmTempPublic2.BoutNetW()

    ' Reruns the load handler so the form is rebuilt after BoutNetW.
    FormTABINT32_Load(sender, e)
    Cursor.Current = Cursors.Default
  End Sub

  Private Sub LabRGC_MouseDown(sender As Object, e As MouseEventArgs) Handles LabRGC.MouseDown
    Dim i As Integer
    Dim j As Integer
    Dim imax As Integer
    Dim jmax As Integer

    ' Only gTab(5) values "1", "3" and "4" act; any other value ignores the click.
    If gTab(5) = "1" Then
      imax = UBound(TABINT32Rresults, 1)
      jmax = UBound(TABINT32Rresults, 2)

      ' The copy is made before the button is checked, so a non-left click still overwrites
      ' TabTemp.
      ReDim TabTemp(imax, jmax)

      For i = 0 To imax
        For j = 0 To jmax
          TabTemp(i, j) = TABINT32Rresults(i, j)
        Next j
      Next i

      ' Only the left button prints, and RestorePanel then gets both the pre-print snapshot and
      ' the current results.
      Select Case sender.MouseButtons
        Case System.Windows.Forms.MouseButtons.Left
          ImprR(Me, TABINT32AvanceText, Me, TABINT32AvanceText)
          RestorePanel(Me, TABINT32AvanceText, TabTemp, TABINT32Rresults, Me, TABINT32AvanceText)
      End Select
    End If
    ' Same sequence as above, except ImprRjujitsu prints instead of ImprR.
    If gTab(5) = "3" Or gTab(5) = "4" Then
      imax = UBound(TABINT32Rresults, 1)
      jmax = UBound(TABINT32Rresults, 2)

      ReDim TabTemp(imax, jmax)

      For i = 0 To imax
        For j = 0 To jmax
          TabTemp(i, j) = TABINT32Rresults(i, j)
        Next j
      Next i
      Select Case sender.MouseButtons
        Case System.Windows.Forms.MouseButtons.Left
          ImprRjujitsu(Me, TABINT32AvanceText, Me, TABINT32AvanceText)
          RestorePanel(Me, TABINT32AvanceText, TabTemp, TABINT32Rresults, Me, TABINT32AvanceText)
      End Select
    End If
  End Sub

End Class
