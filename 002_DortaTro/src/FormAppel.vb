' Shows a call screen for the current match and the match getting ready. On load it centres every
' control, places flag pictures beside the competitor labels and fills the texts from shared
' globals. It then records the called lines through EnregistreSePréparent. The form stays hidden
' while being laid out and is shown only at the end of Load. It closes from the OK button, from
' Escape, or when focus leaves OK, with Fermée keeping that last path to a single close; clicking
' the category label or PictureBox1 opens FormMinuterie modally.
Option Strict On
Public Class FormAppel

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Me.Close()

    End Sub

    Private Sub FormAppel_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp

        ' KeyValue 27 is Escape, so Escape closes the form just as OK does.
        If e.KeyValue = 27 Then Me.Close()

    End Sub

    Private Sub FormAppel_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        AjusteAffichage(Me)
        ' Centring runs first, so every position set below overrides it for the controls it
        ' touches.
        CentreCtrlsDeMe()

        Me.PicturePaysRouge.Left = Me.Label3.Left
        Me.Label3Bis.Left = Me.PicturePaysRouge.Left + Me.PicturePaysRouge.Width
        Me.PicturePaysBlanc.Left = Me.Label4.Left
        Me.Label4Bis.Left = Me.PicturePaysBlanc.Left + Me.PicturePaysBlanc.Width

        ' Button1 starts 5 pixels right of the middle and PictureBox1 ends 5 pixels left of it;
        ' with a 400-pixel form the button's Left is 205.
        Me.Button1.Left = CInt(Me.Width / 2 + 5)
        Me.PictureBox1.Left = CInt(Me.Width / 2 - Me.PictureBox1.Width - 5)

        Me.Label3.Text = NomduRouge
        Me.Label4.Text = NomDuBlanc

        Me.Hide()

        'pays rouge  

        Dim Tabs(), TabB() As String
        ' A name like "NAME-XYZ" splits into "NAME" and "XYZ", and the second part is the key
        ' passed to imgFlag; a name without a dash leaves UBound at 0 and hides the picture.
        Tabs = Split(NomduRouge, "-")
        TabB = Split(NomDuBlanc, "-")

        Me.PicturePaysRouge.Top = Me.Label3Bis.Top
        Me.PicturePaysBlanc.Top = Me.Label4Bis.Top

        If UBound(Tabs) > 0 Then
            codP = Tabs(1)
            Me.PicturePaysRouge.Image = imgFlag(codP)
            ' A flag image exactly 100 pixels wide hides the box instead of showing it.
            If imgFlag(codP).Width = 100 Then Me.PicturePaysRouge.Visible = False Else Me.PicturePaysRouge.Visible = True
        Else
            Me.PicturePaysRouge.Visible = False
        End If

        If UBound(TabB) > 0 Then
            codP = TabB(1)
            Me.PicturePaysBlanc.Image = imgFlag(codP)
            If imgFlag(codP).Width = 100 Then Me.PicturePaysBlanc.Visible = False Else Me.PicturePaysBlanc.Visible = True
        Else
            Me.PicturePaysBlanc.Visible = False
        End If

        Me.LabNomCat.Text = NomCat

        Me.Label1.Text = TabLangCur(191)
        Me.Label2.Text = TabLangCur(192)

        ' The labels now keep only the part before the dash, which must be read before Tabs and
        ' TabB are reused for the get-ready pair below.
        Me.Label3.Text = Tabs(0)
        If UBound(Tabs) > 0 Then Me.Label3Bis.Text = Tabs(1)
        Me.Label4.Text = TabB(0)
        If UBound(TabB) > 0 Then Me.Label4Bis.Text = TabB(1)


        ' Only these two exact texts hide the get-ready match controls; any other value shows
        ' them.
        Select Case AfficheFinale
            Case "--- FINALE ---", "--- FINAL ---"


                Me.LabMatch2.Visible = False
                Me.Label2.Visible = False
                Me.Label5.Visible = False
                Me.Label6.Visible = False
                Me.PictureBox5.Visible = False
                Me.PictureBox6.Visible = False


            Case Else

                Me.LabMatch2.Visible = True
                Me.Label2.Visible = True
                Me.Label5.Visible = True
                Me.Label6.Visible = True
                Me.PictureBox5.Visible = True
                Me.PictureBox6.Visible = True

        End Select

        Me.Label5.Text = SePrépareRouge
        Me.Label6.Text = SePrépareBlanc

        Me.Hide()
        Tabs = Split(SePrépareRouge, "-")
        TabB = Split(SePrépareBlanc, "-")

        Me.PictureBox5.Left = Me.Label5.Left
        Me.PictureBox5.Top = Me.Label5.Top + Me.Label5.Height + 5
        Me.PictureBox6.Left = Me.Label6.Left
        Me.PictureBox6.Top = Me.Label6.Top + Me.Label6.Height + 5

        If UBound(Tabs) > 0 Then
            codP = Tabs(1)
            Me.PictureBox5.Image = imgFlag(codP)
            If imgFlag(codP).Width = 100 Then Me.PictureBox5.Visible = False Else Me.PictureBox5.Visible = True
        Else
            Me.PictureBox5.Visible = False
        End If

        If UBound(TabB) > 0 Then
            codP = TabB(1)
            Me.PictureBox6.Image = imgFlag(codP)
            If imgFlag(codP).Width = 100 Then Me.PictureBox6.Visible = False Else Me.PictureBox6.Visible = True
        Else
            Me.PictureBox6.Visible = False
        End If


        Me.Label7.Text = "Match : " & NumMatch
        Me.Label8.Text = AfficheFinale
        Me.LabMatch2.Text = "Match : " & NumMatch2


        ' Slot 0 joins the category file name and NumDuTapis with "$", then slots 1 to 9 hold
        ' three groups of heading, red name and white name for the current, next and third match.
        TabAppels(0) = IO.Path.GetFileNameWithoutExtension(gPthFichCat) & "$" & NumDuTapis
        TabAppels(1) = "     Called for Match no :" & NumMatch
        TabAppels(2) = NomduRouge
        TabAppels(3) = NomDuBlanc

        TabAppels(4) = "  Get ready for Match no :" & NumMatch2
        TabAppels(5) = SePrépareRouge
        TabAppels(6) = SePrépareBlanc

        TabAppels(7) = "       next for Match no :" & NumMatch3
        TabAppels(8) = SePrépareRouge3
        TabAppels(9) = SePrépareBlanc3

        Call EnregistreSePréparent(TabAppels)
        ' Under this rule setting, the red-side labels turn black and the white-side labels turn
        ' royal blue.
        If boolJudoRegleINT And gTab(5) = "1" Then
            Me.Label3.ForeColor = Color.Black
            Me.Label5.ForeColor = Color.Black

            Me.Label4.ForeColor = Color.RoyalBlue
            Me.Label6.ForeColor = Color.RoyalBlue
        End If


        Me.Show()
        Me.Refresh()

    End Sub

    Private Sub FormAppel_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        ' Focus returns to OK on every repaint, so Button1_Validated fires as soon as focus moves
        ' away.
        Me.Button1.Focus()
    End Sub

    ''' <summary>
    ''' Focus leaving OK also closes the form, once: closing validates OK again.
    ''' </summary>
    Private Sub Button1_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Validated
        If Fermée Then Exit Sub
        Fermée = True
        Me.Close()
    End Sub
    ''' <summary>
    ''' Set on the first close through Validated and never cleared, so that path closes the form
    ''' only once.
    ''' </summary>
    Private Fermée As Boolean

    Private Sub CentreCtrlsDeMe()

        Dim mWidth As Integer
        Dim c As Control

        mWidth = Me.Width
        Dim ctrls As System.Windows.Forms.Control.ControlCollection = Me.Controls
        For Each c In ctrls
            ' A form width of 400 and a control width of 100 give Left 150; an odd difference is
            ' rounded by CInt.
            c.Left = CInt((mWidth - c.Width) / 2)
        Next

    End Sub

    Private Sub LabNomCat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabNomCat.Click

        Dim maminut As New FormMinuterie

        ' The timer form is disposed once its modal dialog returns, since ShowDialog does not
        ' dispose it.
        maminut.ShowDialog()
        maminut.Dispose()

    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Dim maminut As New FormMinuterie

        maminut.ShowDialog()
        maminut.Dispose()
    End Sub
End Class
