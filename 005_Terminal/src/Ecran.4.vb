' Lays out a display form as one to eight panels (Label1 to Label8), chosen by ChoixNTapis, and
' stacks a fixed set of ten labels inside each visible panel: a category label followed by three
' titled groups, each with two number rows. Ecran_Load starts a ten-second timer, then hides the
' unused panels, sizes and places the rest, sets the row pitch TailleLabels and a base font, and
' finally calls Place_LabCats. Place_LabCats reads TailleLabels and each panel's Visible, Top and
' Left, so those must be set before it runs. ChangeCoulSiChangé repaints one panel and its number
' labels yellow or white, depending on whether two string arrays compare equal through TabEgale.
Option Explicit On
Imports System.Timers
Imports System.IO.Ports
Partial Public Class Ecran
    Inherits System.Windows.Forms.Form
#Region "Init"

    ''' <summary>
    ''' Runs once when the form loads. It wires the timer first, then applies the layout for the
    ''' current ChoixNTapis. TailleLabels, the font size and the panel geometry set here are all
    ''' inputs to Place_LabCats, which each branch calls last.
    ''' </summary>
    Private Sub Ecran_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Turns off the WinForms cross-thread check. A System.Timers.Timer raises Elapsed on a
        ' thread-pool thread unless SynchronizingObject is set, so without this line OnTimedEvent
        ' would throw InvalidOperationException in a debug run as soon as it touched a control.
        Control.CheckForIllegalCrossThreadCalls = False ' -- THREAD SAFE OFF --
        '[THREAD]Setup the timer
        AddHandler aTimer.Elapsed, AddressOf OnTimedEvent
        aTimer.Interval = 10000 'To set the interval of the aTimer to 10 seconds
        aTimer.Enabled = True
        GC.KeepAlive(aTimer)
        '[\THREAD]

        Dim point1 As New System.Drawing.Point(0, 0)
        ' ChoixNTapis is the panel count. A value outside 1 to 8 matches no Case, so nothing is
        ' hidden, resized or placed, Place_LabCats is not called, and the designer layout stays as
        ' it is.
        Select Case ChoixNTapis
            Case 1
                ' Panels above the chosen count are hidden. Place_LabCats tests Label1.Visible to
                ' Label8.Visible to decide which stacks to build, so skipping a Hide here would
                ' make it lay out labels over a panel that should not appear.
                Label2.Hide()
                Label3.Hide()
                Label4.Hide()
                Label5.Hide()
                Label6.Hide()
                Label7.Hide()
                Label8.Hide()
                ' One panel fills the page at 1000 by 682. Top and Left are not set in this case
                ' or in cases 2 and 3, so Label1 keeps its designer position.
                Label1.Height = 682
                Label1.Width = 1000
                ' TailleLabels is the vertical pitch between rows in Place_LabCats. With the
                ' largest panel it gets the largest step, 48.
                TailleLabels = 48
                ' Sets the base font before Place_LabCats runs. This order lets the bold italic
                ' size-12 title fonts set there override the size given here.
                FormatePoliceDeTousLesLabelsDeLaPage(18)
                Place_LabCats()
                ' A MaximumSize of (0,0) means no size limit in WinForms. Only LabCalled1 gets
                ' this, and only in layouts 1 to 3.
                LabCalled1.MaximumSize = point1
            Case 2
                Label3.Hide()
                Label4.Hide()
                Label5.Hide()
                Label6.Hide()
                Label7.Hide()
                Label8.Hide()
                ' Two full-width panels, each 341 high, stacked with a 4-pixel gap: Label2 starts
                ' at 345, just below Label1's 341 rows.
                Label1.Height = 341
                Label1.Width = 1000
                Label2.Height = 341
                Label2.Width = 1000
                Label2.Top = 345
                TailleLabels = 28
                FormatePoliceDeTousLesLabelsDeLaPage(18)
                Place_LabCats()
                LabCalled1.MaximumSize = point1
            Case 3
                Label4.Hide()
                Label5.Hide()
                Label6.Hide()
                Label7.Hide()
                Label8.Hide()
                ' Three full-width rows of 225 at steps of 230 (tops 230 and 460), which leaves a
                ' 5-pixel gap between rows.
                Label1.Height = 225
                Label1.Width = 1000
                Label2.Height = 225
                Label2.Width = 1000
                Label3.Height = 225
                Label3.Width = 1000
                Label2.Top = 230
                Label3.Top = 460
                TailleLabels = 24
                FormatePoliceDeTousLesLabelsDeLaPage(12)
                Place_LabCats()
                LabCalled1.MaximumSize = point1
            Case 4
                Label5.Hide()
                Label6.Hide()
                Label7.Hide()
                Label8.Hide()
                ' Two-by-two grid filled column by column. Columns start at Left 16 and 520 and
                ' are 480 wide, leaving 24 pixels between them. Rows start at Top 1 and 345.
                Label1.Height = 341
                Label1.Width = 480
                Label2.Height = 341
                Label2.Width = 480
                Label3.Height = 341
                Label3.Width = 480
                Label4.Height = 341
                Label4.Width = 480
                Label1.Top = 1
                Label1.Left = 16
                Label2.Top = 345
                Label2.Left = 16
                Label3.Top = 1
                Label3.Left = 520
                Label4.Top = 345
                Label4.Left = 520
                TailleLabels = 24
                FormatePoliceDeTousLesLabelsDeLaPage(12)
                Place_LabCats()
            Case 5
                Label6.Hide()
                Label7.Hide()
                Label8.Hide()
                ' Two-by-two grid of 225-high panels at Tops 1 and 230. The fifth panel sits on a
                ' third row at Top 460, Left 260, roughly centred between the two columns (260 +
                ' 480/2 = 500).
                Label1.Height = 225
                Label1.Width = 480
                Label2.Height = 225
                Label2.Width = 480
                Label3.Height = 225
                Label3.Width = 480
                Label4.Height = 225
                Label4.Width = 480
                Label5.Height = 225
                Label5.Width = 480
                Label1.Top = 1
                Label1.Left = 16
                Label2.Top = 230
                Label2.Left = 16
                Label3.Top = 1
                Label3.Left = 520
                Label4.Top = 230
                Label4.Left = 520
                Label5.Top = 460
                Label5.Left = 260
                TailleLabels = 24
                FormatePoliceDeTousLesLabelsDeLaPage(12)
                Place_LabCats()
            Case 6
                Label7.Hide()
                Label8.Hide()
                ' Three rows by two columns, filled column by column: Label1 to Label3 on the left
                ' at Left 16, Label4 to Label6 on the right at Left 520, with Tops 1, 230 and 460.
                Label1.Height = 225
                Label1.Width = 480
                Label2.Height = 225
                Label2.Width = 480
                Label3.Height = 225
                Label3.Width = 480
                Label4.Height = 225
                Label4.Width = 480
                Label5.Height = 225
                Label5.Width = 480
                Label6.Height = 225
                Label6.Width = 480
                Label1.Top = 1
                Label1.Left = 16
                Label2.Top = 230
                Label2.Left = 16
                Label3.Top = 460
                Label3.Left = 16
                Label4.Top = 1
                Label4.Left = 520
                Label5.Top = 230
                Label5.Left = 520
                Label6.Top = 460
                Label6.Left = 520
                TailleLabels = 24
                FormatePoliceDeTousLesLabelsDeLaPage(12)
                Place_LabCats()
            Case 7
                Label8.Hide()
                ' Panels shrink to 168 high to fit four rows. Label1 to Label6 fill three rows in
                ' two columns at Tops 1, 175 and 350, and Label7 is roughly centred at Top 520,
                ' Left 260.
                Label1.Height = 168
                Label1.Width = 480
                Label2.Height = 168
                Label2.Width = 480
                Label3.Height = 168
                Label3.Width = 480
                Label4.Height = 168
                Label4.Width = 480
                Label5.Height = 168
                Label5.Width = 480
                Label6.Height = 168
                Label6.Width = 480
                Label7.Height = 168
                Label7.Width = 480
                Label1.Top = 1
                Label1.Left = 16
                Label2.Top = 175
                Label2.Left = 16
                Label3.Top = 350
                Label3.Left = 16
                Label4.Top = 1
                Label4.Left = 520
                Label5.Top = 175
                Label5.Left = 520
                Label6.Top = 350
                Label6.Left = 520
                Label7.Top = 520
                Label7.Left = 260
                ' The smallest pitch, 18, and a font of 10 keep the ten-row stack inside a
                ' 168-high panel (see the worked figures in Place_LabCats).
                TailleLabels = 18
                FormatePoliceDeTousLesLabelsDeLaPage(10)
                Place_LabCats()
            Case 8
                ' Four rows by two columns, 168 high, at a pitch of 171 (Tops 1, 172, 343 and
                ' 514). The last row ends at 682, the same bottom edge as the single-panel layout.
                Label1.Height = 168
                Label1.Width = 480
                Label2.Height = 168
                Label2.Width = 480
                Label3.Height = 168
                Label3.Width = 480
                Label4.Height = 168
                Label4.Width = 480
                Label5.Height = 168
                Label5.Width = 480
                Label6.Height = 168
                Label6.Width = 480
                Label7.Height = 168
                Label7.Width = 480
                Label8.Height = 168
                Label8.Width = 480
                Label1.Top = 1
                Label1.Left = 16
                Label2.Top = 172
                Label2.Left = 16
                Label3.Top = 343
                Label3.Left = 16
                Label4.Top = 514
                Label4.Left = 16
                Label5.Top = 1
                Label5.Left = 520
                Label6.Top = 172
                Label6.Left = 520
                Label7.Top = 343
                Label7.Left = 520
                Label8.Top = 514
                Label8.Left = 520
                TailleLabels = 18
                FormatePoliceDeTousLesLabelsDeLaPage(10)
                Place_LabCats()
        End Select
        Show()
    End Sub

    ''' <summary>
    ''' Positions the label stack inside every visible panel. Each stack starts 2 pixels inside its
    ''' panel's corner. Each row's Top is the previous row's Top plus TailleLabels, with two
    ''' adjustments: TaquetAvantCall is added before each title row, and 4 is subtracted before each
    ''' first number row. From LabCat to LabNextNB the offset totals 9×TailleLabels +
    ''' 3×TaquetAvantCall − 12.
    ''' </summary>
    Private Sub Place_LabCats()
        ' TaquetAvantCall is extra space before each title row. It is positive (6) in the roomy
        ' layouts 1, 2 and 4 and negative (−2 or −3) in the crowded ones. An unknown ChoixNTapis
        ' leaves its previous value.
        Select Case ChoixNTapis
            Case 1
                TaquetAvantCall = 6
            Case 2
                TaquetAvantCall = 6
            Case 3
                TaquetAvantCall = -2
            Case 4
                TaquetAvantCall = 6
            Case 5
                TaquetAvantCall = -2
            Case 6
                TaquetAvantCall = -2
            Case 7
                TaquetAvantCall = -3
            Case 8
                TaquetAvantCall = -3
        End Select

        ' Builds panel 1's stack. In layout 4 (Label1.Top 1, TailleLabels 24, TaquetAvantCall 6)
        ' the Tops run 3, 33, 53, 77, 107, 127, 151, 181, 201 and 225, which fits inside the
        ' 341-high panel. In layout 8 (pitch 18, offset −3) they run 3, 18, 32, 50, 65, 79, 97,
        ' 112, 126 and 144, inside 168.
        If Label1.Visible = True Then
            LabCat1.Visible = True
            LabCat1.Top = Label1.Top + 2
            LabCat1.Left = Label1.Left + 2
            LabCalled1.Visible = True
            ' TaquetAvantCall separates each title from the row above it. Here that row is the
            ' category line.
            LabCalled1.Top = LabCat1.Top + TailleLabels + TaquetAvantCall
            LabCalled1.Left = LabCat1.Left
            ' The title labels get a bold italic 12-point font regardless of the size passed to
            ' FormatePoliceDeTousLesLabelsDeLaPage, which ran earlier. In layout 1 this makes them
            ' smaller than the 18-point number rows.
            LabCalled1.Font = New Font("Verdana", 12, FontStyle.Bold Or FontStyle.Italic)
            LabCalledNR1.Visible = True
            ' The number row under a title is pulled up 4 pixels so that it sits tight under its
            ' title.
            LabCalledNR1.Top = LabCalled1.Top + TailleLabels - 4
            LabCalledNR1.Left = LabCat1.Left
            LabCalledNB1.Visible = True
            LabCalledNB1.Top = LabCalledNR1.Top + TailleLabels
            LabCalledNB1.Left = LabCat1.Left
            LabReady1.Visible = True
            ' Each later title repeats the title offset, so the three groups are evenly spaced:
            ' each block spans 3×TailleLabels + TaquetAvantCall − 4.
            LabReady1.Top = LabCalledNB1.Top + TailleLabels + TaquetAvantCall
            LabReady1.Left = LabCat1.Left
            LabReady1.Font = New Font("Verdana", 12, FontStyle.Bold Or FontStyle.Italic)
            LabReadyNR1.Visible = True
            LabReadyNR1.Top = LabReady1.Top + TailleLabels - 4
            LabReadyNR1.Left = LabCat1.Left
            LabReadyNB1.Visible = True
            LabReadyNB1.Top = LabReadyNR1.Top + TailleLabels
            LabReadyNB1.Left = LabCat1.Left
            LabNext1.Visible = True
            LabNext1.Top = LabReadyNB1.Top + TailleLabels + TaquetAvantCall
            LabNext1.Left = LabCat1.Left
            LabNext1.Font = New Font("Verdana", 12, FontStyle.Bold Or FontStyle.Italic)
            LabNextNR1.Visible = True
            LabNextNR1.Top = LabNext1.Top + TailleLabels - 4
            LabNextNR1.Left = LabCat1.Left
            LabNextNB1.Visible = True
            LabNextNB1.Top = LabNextNR1.Top + TailleLabels
            LabNextNB1.Left = LabCat1.Left
        End If

        ' Same stack as panel 1, anchored on Label2. In layout 2 Label2.Top is 345, so LabCat2
        ' sits at 347 and LabCalled2 at 347 + 28 + 6 = 381.
        If Label2.Visible = True Then
            LabCat2.Visible = True
            LabCat2.Top = Label2.Top + 2
            LabCat2.Left = Label2.Left + 2
            LabCalled2.Visible = True
            LabCalled2.Top = LabCat2.Top + TailleLabels + TaquetAvantCall
            LabCalled2.Left = LabCat2.Left
            LabCalled2.Font = New Font("Verdana", 12, FontStyle.Bold Or FontStyle.Italic)
            LabCalledNR2.Visible = True
            LabCalledNR2.Top = LabCalled2.Top + TailleLabels - 4
            LabCalledNR2.Left = LabCat2.Left
            LabCalledNB2.Visible = True
            LabCalledNB2.Top = LabCalledNR2.Top + TailleLabels
            LabCalledNB2.Left = LabCat2.Left
            LabReady2.Visible = True
            LabReady2.Top = LabCalledNB2.Top + TailleLabels + TaquetAvantCall
            LabReady2.Left = LabCat2.Left
            LabReady2.Font = New Font("Verdana", 12, FontStyle.Bold Or FontStyle.Italic)
            LabReadyNR2.Visible = True
            LabReadyNR2.Top = LabReady2.Top + TailleLabels - 4
            LabReadyNR2.Left = LabCat2.Left
            LabReadyNB2.Visible = True
            LabReadyNB2.Top = LabReadyNR2.Top + TailleLabels
            LabReadyNB2.Left = LabCat2.Left
            LabNext2.Visible = True
            LabNext2.Top = LabReadyNB2.Top + TailleLabels + TaquetAvantCall
            LabNext2.Left = LabCat2.Left
            LabNext2.Font = New Font("Verdana", 12, FontStyle.Bold Or FontStyle.Italic)
            LabNextNR2.Visible = True
            LabNextNR2.Top = LabNext2.Top + TailleLabels - 4
            LabNextNR2.Left = LabCat2.Left
            LabNextNB2.Visible = True
            LabNextNB2.Top = LabNextNR2.Top + TailleLabels
            LabNextNB2.Left = LabCat2.Left
        End If

        ' Panel 3 stack. In layout 3 Label3.Top is 460, so LabCat3 is at 462 and LabCalled3 at 462
        ' + 24 − 2 = 484. LabNextNB3 ends at 462 + 216 − 6 − 12 = 660, inside the panel's bottom
        ' edge at 685.
        If Label3.Visible = True Then
            LabCat3.Visible = True
            LabCat3.Top = Label3.Top + 2
            LabCat3.Left = Label3.Left + 2
            LabCalled3.Visible = True
            LabCalled3.Top = LabCat3.Top + TailleLabels + TaquetAvantCall
            LabCalled3.Left = LabCat3.Left
            LabCalled3.Font = New Font("Verdana", 12, FontStyle.Bold Or FontStyle.Italic)
            LabCalledNR3.Visible = True
            LabCalledNR3.Top = LabCalled3.Top + TailleLabels - 4
            LabCalledNR3.Left = LabCat3.Left
            LabCalledNB3.Visible = True
            LabCalledNB3.Top = LabCalledNR3.Top + TailleLabels
            LabCalledNB3.Left = LabCat3.Left
            LabReady3.Visible = True
            LabReady3.Top = LabCalledNB3.Top + TailleLabels + TaquetAvantCall
            LabReady3.Left = LabCat3.Left
            LabReady3.Font = New Font("Verdana", 12, FontStyle.Bold Or FontStyle.Italic)
            LabReadyNR3.Visible = True
            LabReadyNR3.Top = LabReady3.Top + TailleLabels - 4
            LabReadyNR3.Left = LabCat3.Left
            LabReadyNB3.Visible = True
            LabReadyNB3.Top = LabReadyNR3.Top + TailleLabels
            LabReadyNB3.Left = LabCat3.Left
            LabNext3.Visible = True
            LabNext3.Top = LabReadyNB3.Top + TailleLabels + TaquetAvantCall
            LabNext3.Left = LabCat3.Left
            LabNext3.Font = New Font("Verdana", 12, FontStyle.Bold Or FontStyle.Italic)
            LabNextNR3.Visible = True
            LabNextNR3.Top = LabNext3.Top + TailleLabels - 4
            LabNextNR3.Left = LabCat3.Left
            LabNextNB3.Visible = True
            LabNextNB3.Top = LabNextNR3.Top + TailleLabels
            LabNextNB3.Left = LabCat3.Left
        End If

        ' Panel 4 stack. In layout 4 Label4 is at Top 345, Left 520, so LabCat4 is placed at 347,
        ' 522, and every row in the stack shares Left 522.
        If Label4.Visible = True Then
            LabCat4.Visible = True
            LabCat4.Top = Label4.Top + 2
            LabCat4.Left = Label4.Left + 2
            LabCalled4.Visible = True
            LabCalled4.Top = LabCat4.Top + TailleLabels + TaquetAvantCall
            LabCalled4.Left = LabCat4.Left
            LabCalled4.Font = New Font("Verdana", 12, FontStyle.Bold Or FontStyle.Italic)
            LabCalledNR4.Visible = True
            LabCalledNR4.Top = LabCalled4.Top + TailleLabels - 4
            LabCalledNR4.Left = LabCat4.Left
            LabCalledNB4.Visible = True
            LabCalledNB4.Top = LabCalledNR4.Top + TailleLabels
            LabCalledNB4.Left = LabCat4.Left
            LabReady4.Visible = True
            LabReady4.Top = LabCalledNB4.Top + TailleLabels + TaquetAvantCall
            LabReady4.Left = LabCat4.Left
            LabReady4.Font = New Font("Verdana", 12, FontStyle.Bold Or FontStyle.Italic)
            LabReadyNR4.Visible = True
            LabReadyNR4.Top = LabReady4.Top + TailleLabels - 4
            LabReadyNR4.Left = LabCat4.Left
            LabReadyNB4.Visible = True
            LabReadyNB4.Top = LabReadyNR4.Top + TailleLabels
            LabReadyNB4.Left = LabCat4.Left
            LabNext4.Visible = True
            LabNext4.Top = LabReadyNB4.Top + TailleLabels + TaquetAvantCall
            LabNext4.Left = LabCat4.Left
            LabNext4.Font = New Font("Verdana", 12, FontStyle.Bold Or FontStyle.Italic)
            LabNextNR4.Visible = True
            LabNextNR4.Top = LabNext4.Top + TailleLabels - 4
            LabNextNR4.Left = LabCat4.Left
            LabNextNB4.Visible = True
            LabNextNB4.Top = LabNextNR4.Top + TailleLabels
            LabNextNB4.Left = LabCat4.Left
        End If

        ' Panel 5 stack. In layout 5 Label5 is at Top 460, Left 260, so the stack starts at 462,
        ' 262 and its last row, LabNextNB5, lands at 660.
        If Label5.Visible = True Then
            LabCat5.Visible = True
            LabCat5.Top = Label5.Top + 2
            LabCat5.Left = Label5.Left + 2
            LabCalled5.Visible = True
            LabCalled5.Top = LabCat5.Top + TailleLabels + TaquetAvantCall
            LabCalled5.Left = LabCat5.Left
            LabCalled5.Font = New Font("Verdana", 12, FontStyle.Bold Or FontStyle.Italic)
            LabCalledNR5.Visible = True
            LabCalledNR5.Top = LabCalled5.Top + TailleLabels - 4
            LabCalledNR5.Left = LabCat5.Left
            LabCalledNB5.Visible = True
            LabCalledNB5.Top = LabCalledNR5.Top + TailleLabels
            LabCalledNB5.Left = LabCat5.Left
            LabReady5.Visible = True
            LabReady5.Top = LabCalledNB5.Top + TailleLabels + TaquetAvantCall
            LabReady5.Left = LabCat5.Left
            LabReady5.Font = New Font("Verdana", 12, FontStyle.Bold Or FontStyle.Italic)
            LabReadyNR5.Visible = True
            LabReadyNR5.Top = LabReady5.Top + TailleLabels - 4
            LabReadyNR5.Left = LabCat5.Left
            LabReadyNB5.Visible = True
            LabReadyNB5.Top = LabReadyNR5.Top + TailleLabels
            LabReadyNB5.Left = LabCat5.Left
            LabNext5.Visible = True
            LabNext5.Top = LabReadyNB5.Top + TailleLabels + TaquetAvantCall
            LabNext5.Left = LabCat5.Left
            LabNext5.Font = New Font("Verdana", 12, FontStyle.Bold Or FontStyle.Italic)
            LabNextNR5.Visible = True
            LabNextNR5.Top = LabNext5.Top + TailleLabels - 4
            LabNextNR5.Left = LabCat5.Left
            LabNextNB5.Visible = True
            LabNextNB5.Top = LabNextNR5.Top + TailleLabels
            LabNextNB5.Left = LabCat5.Left
        End If

        ' Panel 6 stack. In layout 6 Label6 is at Top 460, Left 520, giving a start of 462, 522.
        If Label6.Visible = True Then
            LabCat6.Visible = True
            LabCat6.Top = Label6.Top + 2
            LabCat6.Left = Label6.Left + 2
            LabCalled6.Visible = True
            LabCalled6.Top = LabCat6.Top + TailleLabels + TaquetAvantCall
            LabCalled6.Left = LabCat6.Left
            LabCalled6.Font = New Font("Verdana", 12, FontStyle.Bold Or FontStyle.Italic)
            LabCalledNR6.Visible = True
            LabCalledNR6.Top = LabCalled6.Top + TailleLabels - 4
            LabCalledNR6.Left = LabCat6.Left
            LabCalledNB6.Visible = True
            LabCalledNB6.Top = LabCalledNR6.Top + TailleLabels
            LabCalledNB6.Left = LabCat6.Left
            LabReady6.Visible = True
            LabReady6.Top = LabCalledNB6.Top + TailleLabels + TaquetAvantCall
            LabReady6.Left = LabCat6.Left
            LabReady6.Font = New Font("Verdana", 12, FontStyle.Bold Or FontStyle.Italic)
            LabReadyNR6.Visible = True
            LabReadyNR6.Top = LabReady6.Top + TailleLabels - 4
            LabReadyNR6.Left = LabCat6.Left
            LabReadyNB6.Visible = True
            LabReadyNB6.Top = LabReadyNR6.Top + TailleLabels
            LabReadyNB6.Left = LabCat6.Left
            LabNext6.Visible = True
            LabNext6.Top = LabReadyNB6.Top + TailleLabels + TaquetAvantCall
            LabNext6.Left = LabCat6.Left
            LabNext6.Font = New Font("Verdana", 12, FontStyle.Bold Or FontStyle.Italic)
            LabNextNR6.Visible = True
            LabNextNR6.Top = LabNext6.Top + TailleLabels - 4
            LabNextNR6.Left = LabCat6.Left
            LabNextNB6.Visible = True
            LabNextNB6.Top = LabNextNR6.Top + TailleLabels
            LabNextNB6.Left = LabCat6.Left
        End If

        ' Panel 7 stack. In layout 7 (pitch 18, offset −3) Label7 is at Top 520, so LabCat7 is at
        ' 522 and LabNextNB7 at 522 + 162 − 9 − 12 = 663, inside the panel's bottom edge at 688.
        If Label7.Visible = True Then
            LabCat7.Visible = True
            LabCat7.Top = Label7.Top + 2
            LabCat7.Left = Label7.Left + 2
            LabCalled7.Visible = True
            LabCalled7.Top = LabCat7.Top + TailleLabels + TaquetAvantCall
            LabCalled7.Left = LabCat7.Left
            LabCalled7.Font = New Font("Verdana", 12, FontStyle.Bold Or FontStyle.Italic)
            LabCalledNR7.Visible = True
            LabCalledNR7.Top = LabCalled7.Top + TailleLabels - 4
            LabCalledNR7.Left = LabCat7.Left
            LabCalledNB7.Visible = True
            LabCalledNB7.Top = LabCalledNR7.Top + TailleLabels
            LabCalledNB7.Left = LabCat7.Left
            LabReady7.Visible = True
            LabReady7.Top = LabCalledNB7.Top + TailleLabels + TaquetAvantCall
            LabReady7.Left = LabCat7.Left
            LabReady7.Font = New Font("Verdana", 12, FontStyle.Bold Or FontStyle.Italic)
            LabReadyNR7.Visible = True
            LabReadyNR7.Top = LabReady7.Top + TailleLabels - 4
            LabReadyNR7.Left = LabCat7.Left
            LabReadyNB7.Visible = True
            LabReadyNB7.Top = LabReadyNR7.Top + TailleLabels
            LabReadyNB7.Left = LabCat7.Left
            LabNext7.Visible = True
            LabNext7.Top = LabReadyNB7.Top + TailleLabels + TaquetAvantCall
            LabNext7.Left = LabCat7.Left
            LabNext7.Font = New Font("Verdana", 12, FontStyle.Bold Or FontStyle.Italic)
            LabNextNR7.Visible = True
            LabNextNR7.Top = LabNext7.Top + TailleLabels - 4
            LabNextNR7.Left = LabCat7.Left
            LabNextNB7.Visible = True
            LabNextNB7.Top = LabNextNR7.Top + TailleLabels
            LabNextNB7.Left = LabCat7.Left
        End If

        ' Panel 8 stack. In layout 8 Label8 is at Top 514, Left 520, so the stack starts at 516,
        ' 522 and LabNextNB8 lands at 657, inside the bottom edge at 682.
        If Label8.Visible = True Then
            LabCat8.Visible = True
            LabCat8.Top = Label8.Top + 2
            LabCat8.Left = Label8.Left + 2
            LabCalled8.Visible = True
            LabCalled8.Top = LabCat8.Top + TailleLabels + TaquetAvantCall
            LabCalled8.Left = LabCat8.Left
            LabCalled8.Font = New Font("Verdana", 12, FontStyle.Bold Or FontStyle.Italic)
            LabCalledNR8.Visible = True
            LabCalledNR8.Top = LabCalled8.Top + TailleLabels - 4
            LabCalledNR8.Left = LabCat8.Left
            LabCalledNB8.Visible = True
            LabCalledNB8.Top = LabCalledNR8.Top + TailleLabels
            LabCalledNB8.Left = LabCat8.Left
            LabReady8.Visible = True
            LabReady8.Top = LabCalledNB8.Top + TailleLabels + TaquetAvantCall
            LabReady8.Left = LabCat8.Left
            LabReady8.Font = New Font("Verdana", 12, FontStyle.Bold Or FontStyle.Italic)
            LabReadyNR8.Visible = True
            LabReadyNR8.Top = LabReady8.Top + TailleLabels - 4
            LabReadyNR8.Left = LabCat8.Left
            LabReadyNB8.Visible = True
            LabReadyNB8.Top = LabReadyNR8.Top + TailleLabels
            LabReadyNB8.Left = LabCat8.Left
            LabNext8.Visible = True
            LabNext8.Top = LabReadyNB8.Top + TailleLabels + TaquetAvantCall
            LabNext8.Left = LabCat8.Left
            LabNext8.Font = New Font("Verdana", 12, FontStyle.Bold Or FontStyle.Italic)
            LabNextNR8.Visible = True
            LabNextNR8.Top = LabNext8.Top + TailleLabels - 4
            LabNextNR8.Left = LabCat8.Left
            LabNextNB8.Visible = True
            LabNextNB8.Top = LabNextNR8.Top + TailleLabels
            LabNextNB8.Left = LabCat8.Left
        End If

    End Sub

    ''' <summary>
    ''' Gives every Label that is a direct child of the form the same bold Verdana font at the given
    ''' size. Labels nested inside another container are not reached, because only MyBase.Controls
    ''' is walked. A fresh Font object is created for each label.
    ''' </summary>
    Private Sub FormatePoliceDeTousLesLabelsDeLaPage(ByVal taille As Integer)
        Dim Ctrl As Control
        For Each Ctrl In MyBase.Controls
            ' The TypeOf test restricts the change to Label controls. Any other control type on
            ' the form keeps its font.
            If TypeOf Ctrl Is Label Then ' identifie le label
                Ctrl.Font = New Font("Verdana", taille, FontStyle.Bold)
            End If
        Next Ctrl
    End Sub

    ''' <summary>
    ''' Colours a panel and its number labels to show whether its data has changed. sender is the
    ''' panel label (Label1 to Label8), and the two arrays are the panel's current and saved values.
    ''' </summary>
    Private Sub ChangeCoulSiChangé(ByVal sender As Object, ByVal tabTemp() As String, ByVal saveTable() As String)
        'change la couleur de sender et des NOs et NRs en Jaune background si tabTemp différent de saveTable
        Dim coulBackground As Color
        ' The colour choice rests entirely on TabEgale. Yellow is used when it reports the arrays
        ' unequal, white when it reports them equal. The yellow stays until a later call with
        ' equal arrays sets it back to white.
        If Not TabEgale(tabTemp, saveTable) Then
            coulBackground = Color.Yellow
        Else
            coulBackground = Color.White
        End If
        ' sender is typed Object, so BackColor and Name are resolved by late binding at run time.
        ' An object without these members raises MissingMemberException here.
        sender.backcolor = coulBackground
        ' The match is on the control's Name string. Any name other than Label1 to Label8
        ' recolours only sender. In each matched case the category label and the six number labels
        ' follow the panel's colour, while the LabCalled, LabReady and LabNext title labels keep
        ' their own background.
        Select Case sender.name
            Case "Label1"
                LabCat1.BackColor = coulBackground
                LabCalledNR1.BackColor = coulBackground
                LabCalledNB1.BackColor = coulBackground
                LabReadyNR1.BackColor = coulBackground
                LabReadyNB1.BackColor = coulBackground
                LabNextNR1.BackColor = coulBackground
                LabNextNB1.BackColor = coulBackground
            Case "Label2"
                LabCat2.BackColor = coulBackground
                LabCalledNR2.BackColor = coulBackground
                LabCalledNB2.BackColor = coulBackground
                LabReadyNR2.BackColor = coulBackground
                LabReadyNB2.BackColor = coulBackground
                LabNextNR2.BackColor = coulBackground
                LabNextNB2.BackColor = coulBackground
            Case "Label3"
                LabCat3.BackColor = coulBackground
                LabCalledNR3.BackColor = coulBackground
                LabCalledNB3.BackColor = coulBackground
                LabReadyNR3.BackColor = coulBackground
                LabReadyNB3.BackColor = coulBackground
                LabNextNR3.BackColor = coulBackground
                LabNextNB3.BackColor = coulBackground
            Case "Label4"
                LabCat4.BackColor = coulBackground
                LabCalledNR4.BackColor = coulBackground
                LabCalledNB4.BackColor = coulBackground
                LabReadyNR4.BackColor = coulBackground
                LabReadyNB4.BackColor = coulBackground
                LabNextNR4.BackColor = coulBackground
                LabNextNB4.BackColor = coulBackground
            Case "Label5"
                LabCat5.BackColor = coulBackground
                LabCalledNR5.BackColor = coulBackground
                LabCalledNB5.BackColor = coulBackground
                LabReadyNR5.BackColor = coulBackground
                LabReadyNB5.BackColor = coulBackground
                LabNextNR5.BackColor = coulBackground
                LabNextNB5.BackColor = coulBackground
            Case "Label6"
                LabCat6.BackColor = coulBackground
                LabCalledNR6.BackColor = coulBackground
                LabCalledNB6.BackColor = coulBackground
                LabReadyNR6.BackColor = coulBackground
                LabReadyNB6.BackColor = coulBackground
                LabNextNR6.BackColor = coulBackground
                LabNextNB6.BackColor = coulBackground
            Case "Label7"
                LabCat7.BackColor = coulBackground
                LabCalledNR7.BackColor = coulBackground
                LabCalledNB7.BackColor = coulBackground
                LabReadyNR7.BackColor = coulBackground
                LabReadyNB7.BackColor = coulBackground
                LabNextNR7.BackColor = coulBackground
                LabNextNB7.BackColor = coulBackground
            Case "Label8"
                LabCat8.BackColor = coulBackground
                LabCalledNR8.BackColor = coulBackground
                LabCalledNB8.BackColor = coulBackground
                LabReadyNR8.BackColor = coulBackground
                LabReadyNB8.BackColor = coulBackground
                LabNextNR8.BackColor = coulBackground
                LabNextNB8.BackColor = coulBackground
        End Select
    End Sub

#End Region

End Class
