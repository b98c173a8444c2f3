' Moves data between the form's numbered text controls and the shared gTab array, and reloads the
' form from that array. The save routine and the timer handler run in opposite directions: one
' writes control text into gTab, and the other refills gTab from the file at gPthFichCat and
' redisplays it.
Option Strict Off
Option Explicit On
Partial Public Class FormTABINT16
    Inherits System.Windows.Forms.Form

#Region "Pas de modif autre que positionnemnt code d'identification"
    Private Sub SauveMatchesTABINT16()
        '=========================

        Dim CptCol As Integer
        Dim ind As Integer
        ' With ind at 265, controls 1 to 96 land in gTab(266) through gTab(361).
        ind = 265
        For CptCol = 1 To 96
            gTab(ind + CptCol) = RenvoieCtrlTEXT(CptCol, Me).Text
        Next CptCol

        ' Each box pair is joined with a hyphen, so "2" and "1" give "2-1", stored in gTab(1500)
        ' through gTab(1507).
        gTab(1500) = TextBox42.Text & "-" & TextBox66.Text
        gTab(1501) = TextBox43.Text & "-" & TextBox67.Text
        gTab(1502) = TextBox44.Text & "-" & TextBox68.Text
        gTab(1503) = TextBox45.Text & "-" & TextBox69.Text
        gTab(1504) = TextBox46.Text & "-" & TextBox70.Text
        gTab(1505) = TextBox47.Text & "-" & TextBox71.Text
        gTab(1506) = TextBox48.Text & "-" & TextBox72.Text
        gTab(1507) = TextBox49.Text & "-" & TextBox73.Text

    End Sub

    Private Function strRecupèreEXT(ByVal Nm As String) As String

        '===========================================================
        Dim cpt As Integer
        ' Searches only the first 16 controls, and the first match wins; the control
        ' PlusPourIDCol1 positions further on supplies the result.
        For cpt = 1 To 16
            If RenvoieCtrlTEXT(cpt, Me).Text = Nm Then
                Return RenvoieCtrlTEXT(cpt + PlusPourIDCol1, Me).Text
            End If
        Next cpt
        Return ""

    End Function

    Private Sub ButRéseau_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButRéseau.Click
        '======================================================================
        If Not OuvertPourAjout Then
            Exit Sub
        End If
        Cursor.Current = Cursors.WaitCursor
        FrmTempPublic2.BoutNetW()
        ' Rerunning the Load handler refreshes the form after BoutNetW.
        FormTABINT16_Load(sender, e)
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub MyTimerEvent(ByVal myObject As Object, ByVal myEventArgs As EventArgs)
        ' gTab is reloaded before display, so the shown values come from the file.
        MetFichDansgTab(gPthFichCat)
        AfficheMatchesEnregistrésTABINT16()

        Refresh()
        Show()
    End Sub
#End Region

End Class
