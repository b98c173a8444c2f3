''' <summary>
''' La vue la plus simple d'une feuille de catégorie, sur le modèle des vues de Terminal
''' (Form64DRF, Form64SRF, Form64RI) : une case (TextBox) par place du panel de gTab, TextBoxN
''' montrant gTab(N + 265), relues du fichier .chp toutes les 10 secondes ; Echap ferme.
''' Les feuilles que FormMain ouvre par code de tableau et qu'aucune partie ne contient en héritent.
''' </summary>
Public Class FormVueTableau
    Inherits System.Windows.Forms.Form

    Friend WithEvents Timer1 As New System.Windows.Forms.Timer
    Protected Premier As Integer
    Protected NbCases As Integer

    Public Sub New()
        Me.New(1, 1)
    End Sub

    ''' <summary>
    ''' NbCases cases, de TextBox(Premier) à TextBox(Premier + NbCases - 1), par colonnes de 32.
    ''' </summary>
    Public Sub New(ByVal NbCases As Integer, ByVal Premier As Integer)
        Me.NbCases = NbCases
        Me.Premier = Premier
        Me.SuspendLayout()
        For i As Integer = 0 To NbCases - 1
            Dim T As New System.Windows.Forms.TextBox
            T.Name = "TextBox" & (Premier + i)
            T.ReadOnly = True
            T.AutoSize = False
            T.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
            T.Size = New System.Drawing.Size(150, 16)
            T.Location = New System.Drawing.Point(8 + (i \ 32) * 156, 8 + (i Mod 32) * 18)
            Me.Controls.Add(T)
        Next
        Me.AutoScroll = True
        Me.KeyPreview = True
        Me.ClientSize = New System.Drawing.Size(Math.Min(1240, 16 + ((NbCases + 31) \ 32) * 156), Math.Min(960, 16 + Math.Min(NbCases, 32) * 18))
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)
    End Sub

    ''' <summary>
    ''' Remplit chaque case de sa place du panel : TextBoxN reçoit gTab(N + 265).
    ''' </summary>
    Public Sub AffichePanelEnregistré()
        For n As Integer = Premier To Premier + NbCases - 1
            If n + 265 <= UBound(gTab) Then Me.Controls("TextBox" & n).Text = gTab(n + 265)
        Next
    End Sub

    Private Sub FormVueTableau_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = NomCat & " - " & Title
        AffichePanelEnregistré()
        Timer1.Interval = 10000
        Timer1.Start()
    End Sub

    'Suit le fichier : relu dans gTab puis réaffiché
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        MetFichDansgTab(gPthFichCat)
        AffichePanelEnregistré()
    End Sub

    Private Sub FormVueTableau_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub

    Private Sub FormVueTableau_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Timer1.Stop()
    End Sub

End Class
