Option Strict On
Option Explicit On

Imports DortaTro.ModInit

Partial Public Class Form64RI
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Labelc3d and Labelc5d hold the placing marks that bouts 124 and 125 write after a result.
    ''' </summary>
    Friend WithEvents Labelc5d As System.Windows.Forms.Label
    ''' <summary>
    ''' Labelc3d is set to "3-" when match 124 ends in a draw and "4-" when it is decided. Labelc5d
    ''' is set the same way by match 125, to "5-" or "6-". Only those two handlers write these
    ''' labels in this file.
    ''' </summary>
    Friend WithEvents Labelc3d As System.Windows.Forms.Label

#Region "Match 1 à 32"
    ''' <summary>
    ''' Every competitor box routes to TraiteDblClic with the sender, so a single routine handles
    ''' all boxes and tells them apart by the control itself. The handlers differ only in their
    ''' Handles clause, so a new box needs a matching handler written the same way.
    ''' </summary>
    Private Sub TextBox1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.DoubleClick, TextBox2.DoubleClick, TextBox3.DoubleClick, TextBox4.DoubleClick, TextBox5.DoubleClick, TextBox6.DoubleClick, TextBox7.DoubleClick, TextBox8.DoubleClick, TextBox9.DoubleClick, TextBox10.DoubleClick, TextBox11.DoubleClick, TextBox12.DoubleClick, TextBox13.DoubleClick, TextBox14.DoubleClick, TextBox15.DoubleClick, TextBox16.DoubleClick, TextBox17.DoubleClick, TextBox18.DoubleClick, TextBox19.DoubleClick, TextBox20.DoubleClick, TextBox21.DoubleClick, TextBox22.DoubleClick, TextBox23.DoubleClick, TextBox24.DoubleClick, TextBox25.DoubleClick, TextBox26.DoubleClick, TextBox27.DoubleClick, TextBox28.DoubleClick, TextBox29.DoubleClick, TextBox30.DoubleClick, TextBox31.DoubleClick, TextBox32.DoubleClick, TextBox33.DoubleClick, TextBox34.DoubleClick, TextBox35.DoubleClick, TextBox36.DoubleClick, TextBox37.DoubleClick, TextBox38.DoubleClick, TextBox39.DoubleClick, TextBox40.DoubleClick, TextBox41.DoubleClick, TextBox42.DoubleClick, TextBox43.DoubleClick, TextBox44.DoubleClick
        ' The EventArgs are dropped and only sender is passed on, still typed as Object. Under
        ' Option Strict On this call compiles only because TraiteDblClic takes a parameter that
        ' accepts an Object.
        TraiteDblClic(sender)
    End Sub
    ''' <summary>
    ''' From box 45 up, each box has its own handler rather than a place in the shared Handles
    ''' clause above. Each one forwards sender in the same way, so a double-click on any box from 1
    ''' to 126 reaches TraiteDblClic by an identical path.
    ''' </summary>
    Private Sub TextBox45_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox45.DoubleClick
        TraiteDblClic(sender)
    End Sub
    Private Sub TextBox46_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox46.DoubleClick
        TraiteDblClic(sender)
    End Sub
    Private Sub TextBox47_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox47.DoubleClick
        TraiteDblClic(sender)
    End Sub
    Private Sub TextBox48_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox48.DoubleClick
        TraiteDblClic(sender)
    End Sub
    Private Sub TextBox49_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox49.DoubleClick
        TraiteDblClic(sender)
    End Sub
    Private Sub TextBox50_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox50.DoubleClick
        TraiteDblClic(sender)
    End Sub
    Private Sub TextBox51_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox51.DoubleClick
        TraiteDblClic(sender)
    End Sub
    Private Sub TextBox52_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox52.DoubleClick
        TraiteDblClic(sender)
    End Sub
    Private Sub TextBox53_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox53.DoubleClick
        TraiteDblClic(sender)
    End Sub
    Private Sub TextBox54_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox54.DoubleClick
        TraiteDblClic(sender)
    End Sub
    Private Sub TextBox55_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox55.DoubleClick
        TraiteDblClic(sender)
    End Sub
    Private Sub TextBox56_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox56.DoubleClick
        TraiteDblClic(sender)
    End Sub
    Private Sub TextBox57_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox57.DoubleClick
        TraiteDblClic(sender)
    End Sub
    Private Sub TextBox58_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox58.DoubleClick
        TraiteDblClic(sender)
    End Sub
    Private Sub TextBox59_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox59.DoubleClick
        TraiteDblClic(sender)
    End Sub
    Private Sub TextBox60_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox60.DoubleClick
        TraiteDblClic(sender)
    End Sub
    Private Sub TextBox61_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox61.DoubleClick
        TraiteDblClic(sender)
    End Sub
    Private Sub TextBox62_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox62.DoubleClick
        TraiteDblClic(sender)
    End Sub
    Private Sub TextBox63_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox63.DoubleClick
        TraiteDblClic(sender)
    End Sub
    Private Sub TextBox64_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox64.DoubleClick
        TraiteDblClic(sender)
    End Sub
    Private Sub TextBox65_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox65.DoubleClick
        TraiteDblClic(sender)
    End Sub
    Private Sub TextBox66_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox66.DoubleClick
        TraiteDblClic(sender)
    End Sub
    Private Sub TextBox67_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox67.DoubleClick
        TraiteDblClic(sender)
    End Sub
    Private Sub TextBox68_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox68.DoubleClick
        TraiteDblClic(sender)
    End Sub
    Private Sub TextBox69_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox69.DoubleClick
        TraiteDblClic(sender)
    End Sub
    Private Sub TextBox70_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox70.DoubleClick
        TraiteDblClic(sender)
    End Sub
    Private Sub TextBox71_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox71.DoubleClick
        TraiteDblClic(sender)
    End Sub
    Private Sub TextBox72_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox72.DoubleClick
        TraiteDblClic(sender)
    End Sub
    Private Sub TextBox73_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox73.DoubleClick
        TraiteDblClic(sender)
    End Sub
    Private Sub TextBox74_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox74.DoubleClick
        TraiteDblClic(sender)
    End Sub
    Private Sub TextBox75_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox75.DoubleClick
        TraiteDblClic(sender)
    End Sub
    Private Sub TextBox76_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox76.DoubleClick
        TraiteDblClic(sender)
    End Sub

    ''' <summary>
    ''' Same forwarding as the handlers before it. The box number lives only in the Handles clause,
    ''' so a box wired to two handlers would have TraiteDblClic run twice for one double-click.
    ''' </summary>
    Private Sub TextBox77_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox77.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox78_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox78.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox79_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox79.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox80_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox80.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox81_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox81.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox82_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox82.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox83_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox83.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox84_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox84.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox85_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox85.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox86_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox86.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox87_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox87.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox88_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox88.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox89_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox89.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox90_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox90.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox91_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox91.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox92_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox92.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox93_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox93.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox94_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox94.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox95_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox95.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox96_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox96.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox97_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox97.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox98_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox98.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox99_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox99.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox100_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox100.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox101_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox101.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox102_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox102.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox103_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox103.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox104_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox104.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox105_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox105.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox106_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox106.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox107_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox107.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox108_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox108.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox109_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox109.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox110_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox110.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox111_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox111.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox112_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox112.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox113_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox113.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox114_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox114.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox115_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox115.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox116_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox116.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox117_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox117.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox118_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox118.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox119_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox119.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox120_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox120.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox121_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox121.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox122_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox122.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox123_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox123.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox124_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox124.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox125_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox125.DoubleClick
        TraiteDblClic(sender)
    End Sub

    Private Sub TextBox126_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox126.DoubleClick
        ' TextBox126 is the highest box wired in this region. Boxes 191 to 196, which the handlers
        ' for matches 123 to 125 fill with names, get no double-click handler in this file.
        TraiteDblClic(sender)
    End Sub
#End Region


#Region "Labels"
    ''' <summary>
    ''' Each match label runs the same two steps: start the bout, then store its outcome under the
    ''' same number. Storing first would record the state from before the bout. The number passed
    ''' must equal the label's own number, because that number is the only thing telling both calls
    ''' which match is meant.
    ''' </summary>
    Private Sub Label1m_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1m.Click
        ' Every LanceMatchRINo call here passes the same trailing arguments: this form, frmRep and
        ' Tab64RIAvanceText. Only the leading number changes. These handlers never test
        ' MatchAnnulé, so RangeDonDansTab64RIresults runs whatever the bout returned. Only matches
        ' 124 and 125 check that flag.
        LanceMatchRINo(1, Me, frmRep, Tab64RIAvanceText)

        ' Stored only after LanceMatchRINo returns, so the results table sees what the bout
        ' produced.
        RangeDonDansTab64RIresults(1)
    End Sub

    Private Sub Label2m_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2m.Click
        LanceMatchRINo(2, Me, frmRep, Tab64RIAvanceText)
        ' For Label2m, the literal 2 goes to both calls, so bout 2 runs and slot 2 is stored. If a
        ' copied handler had only one of the two literals edited, it would start one match and
        ' store another.
        RangeDonDansTab64RIresults(2)
    End Sub

    Private Sub Label3m_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3m.Click
        LanceMatchRINo(3, Me, frmRep, Tab64RIAvanceText)
        RangeDonDansTab64RIresults(3)
    End Sub

    Private Sub Label4m_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4m.Click
        LanceMatchRINo(4, Me, frmRep, Tab64RIAvanceText)
        RangeDonDansTab64RIresults(4)
    End Sub

    Private Sub Label5m_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5m.Click
        LanceMatchRINo(5, Me, frmRep, Tab64RIAvanceText)
        RangeDonDansTab64RIresults(5)
    End Sub

    Private Sub Label6m_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6m.Click
        LanceMatchRINo(6, Me, frmRep, Tab64RIAvanceText)
        RangeDonDansTab64RIresults(6)
    End Sub

    Private Sub Label7m_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7m.Click
        LanceMatchRINo(7, Me, frmRep, Tab64RIAvanceText)
        RangeDonDansTab64RIresults(7)
    End Sub

    Private Sub Label8m_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label8m.Click
        LanceMatchRINo(8, Me, frmRep, Tab64RIAvanceText)
        RangeDonDansTab64RIresults(8)
    End Sub

    Private Sub Label9m_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label9m.Click
        LanceMatchRINo(9, Me, frmRep, Tab64RIAvanceText)
        RangeDonDansTab64RIresults(9)
    End Sub

    Private Sub Label10m_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label10m.Click
        LanceMatchRINo(10, Me, frmRep, Tab64RIAvanceText)
        RangeDonDansTab64RIresults(10)
    End Sub

    Private Sub Label11m_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label11m.Click
        LanceMatchRINo(11, Me, frmRep, Tab64RIAvanceText)
        RangeDonDansTab64RIresults(11)
    End Sub

    Private Sub Label12m_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label12m.Click
        LanceMatchRINo(12, Me, frmRep, Tab64RIAvanceText)
        RangeDonDansTab64RIresults(12)
    End Sub

    Private Sub Label13m_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label13m.Click
        LanceMatchRINo(13, Me, frmRep, Tab64RIAvanceText)
        RangeDonDansTab64RIresults(13)
    End Sub

    Private Sub Label14m_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label14m.Click
        LanceMatchRINo(14, Me, frmRep, Tab64RIAvanceText)
        RangeDonDansTab64RIresults(14)
    End Sub

    Private Sub Label15m_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label15m.Click
        LanceMatchRINo(15, Me, frmRep, Tab64RIAvanceText)
        RangeDonDansTab64RIresults(15)
    End Sub

    Private Sub Label16m_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label16m.Click
        ' Match 16 is the midpoint of the first block; the pattern is unchanged.
        LanceMatchRINo(16, Me, frmRep, Tab64RIAvanceText)
        RangeDonDansTab64RIresults(16)
    End Sub

    Private Sub Label17m_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label17m.Click
        LanceMatchRINo(17, Me, frmRep, Tab64RIAvanceText)
        RangeDonDansTab64RIresults(17)
    End Sub

    Private Sub Label18m_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label18m.Click
        LanceMatchRINo(18, Me, frmRep, Tab64RIAvanceText)
        RangeDonDansTab64RIresults(18)
    End Sub

    Private Sub Label19m_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label19m.Click
        LanceMatchRINo(19, Me, frmRep, Tab64RIAvanceText)
        RangeDonDansTab64RIresults(19)
    End Sub

    Private Sub Label20m_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label20m.Click
        LanceMatchRINo(20, Me, frmRep, Tab64RIAvanceText)
        RangeDonDansTab64RIresults(20)
    End Sub

    Private Sub Label21m_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label21m.Click
        LanceMatchRINo(21, Me, frmRep, Tab64RIAvanceText)
        RangeDonDansTab64RIresults(21)
    End Sub

    Private Sub Label22m_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label22m.Click
        LanceMatchRINo(22, Me, frmRep, Tab64RIAvanceText)
        RangeDonDansTab64RIresults(22)
    End Sub

    Private Sub Label23m_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label23m.Click
        LanceMatchRINo(23, Me, frmRep, Tab64RIAvanceText)
        RangeDonDansTab64RIresults(23)
    End Sub

    Private Sub Label24m_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label24m.Click
        LanceMatchRINo(24, Me, frmRep, Tab64RIAvanceText)
        RangeDonDansTab64RIresults(24)
    End Sub

    Private Sub Label25m_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label25m.Click
        LanceMatchRINo(25, Me, frmRep, Tab64RIAvanceText)
        RangeDonDansTab64RIresults(25)
    End Sub

    Private Sub Label26m_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label26m.Click
        LanceMatchRINo(26, Me, frmRep, Tab64RIAvanceText)
        RangeDonDansTab64RIresults(26)
    End Sub

    Private Sub Label27m_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label27m.Click
        LanceMatchRINo(27, Me, frmRep, Tab64RIAvanceText)
        RangeDonDansTab64RIresults(27)
    End Sub

    Private Sub Label28m_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label28m.Click
        LanceMatchRINo(28, Me, frmRep, Tab64RIAvanceText)
        RangeDonDansTab64RIresults(28)
    End Sub

    Private Sub Label29m_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label29m.Click
        LanceMatchRINo(29, Me, frmRep, Tab64RIAvanceText)
        RangeDonDansTab64RIresults(29)
    End Sub

    Private Sub Label30m_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label30m.Click
        LanceMatchRINo(30, Me, frmRep, Tab64RIAvanceText)
        RangeDonDansTab64RIresults(30)
    End Sub

    Private Sub Label31m_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label31m.Click
        LanceMatchRINo(31, Me, frmRep, Tab64RIAvanceText)
        RangeDonDansTab64RIresults(31)
    End Sub

    ''' <summary>
    ''' Match 32 closes the first block of 32 handlers. The block sizes then halve: 16 handlers (49
    ''' to 64), 8 (81 to 88), 4 (97 to 100) and 2 (113 and 114).
    ''' </summary>
    Private Sub Label32m_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label32m.Click
        LanceMatchRINo(32, Me, frmRep, Tab64RIAvanceText)
        RangeDonDansTab64RIresults(32)
    End Sub

    ''' <summary>
    ''' Match numbers are not contiguous. After 1 to 32 the labels jump to 49 to 64, then 81 to 88,
    ''' 97 to 100, 113 to 114 and 123 to 125, so no handler exists for the numbers in between.
    ''' </summary>
    Private Sub Label49m_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label49m.Click
        ' Worked example for Label49m: 49 is passed to LanceMatchRINo and then 49 to
        ' RangeDonDansTab64RIresults. The label name, Label49m, has to agree with both literals,
        ' because nothing computes the number from the control.
        LanceMatchRINo(49, Me, frmRep, Tab64RIAvanceText)
        RangeDonDansTab64RIresults(49)
    End Sub

    Private Sub Label50m_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label50m.Click
        LanceMatchRINo(50, Me, frmRep, Tab64RIAvanceText)
        RangeDonDansTab64RIresults(50)
    End Sub

    Private Sub Label51m_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label51m.Click
        LanceMatchRINo(51, Me, frmRep, Tab64RIAvanceText)
        RangeDonDansTab64RIresults(51)
    End Sub

    Private Sub Label52m_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label52m.Click
        LanceMatchRINo(52, Me, frmRep, Tab64RIAvanceText)
        RangeDonDansTab64RIresults(52)
    End Sub

    Private Sub Label53m_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label53m.Click
        LanceMatchRINo(53, Me, frmRep, Tab64RIAvanceText)
        RangeDonDansTab64RIresults(53)
    End Sub

    Private Sub Label54m_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label54m.Click
        LanceMatchRINo(54, Me, frmRep, Tab64RIAvanceText)
        RangeDonDansTab64RIresults(54)
    End Sub

    Private Sub Label55m_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label55m.Click
        LanceMatchRINo(55, Me, frmRep, Tab64RIAvanceText)
        RangeDonDansTab64RIresults(55)
    End Sub

    Private Sub Label56m_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label56m.Click
        LanceMatchRINo(56, Me, frmRep, Tab64RIAvanceText)
        RangeDonDansTab64RIresults(56)
    End Sub

    Private Sub Label57m_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label57m.Click
        LanceMatchRINo(57, Me, frmRep, Tab64RIAvanceText)
        RangeDonDansTab64RIresults(57)
    End Sub

    Private Sub Label58m_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label58m.Click
        LanceMatchRINo(58, Me, frmRep, Tab64RIAvanceText)
        RangeDonDansTab64RIresults(58)
    End Sub

    Private Sub Label59m_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label59m.Click
        LanceMatchRINo(59, Me, frmRep, Tab64RIAvanceText)
        RangeDonDansTab64RIresults(59)
    End Sub

    Private Sub Label60m_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label60m.Click
        LanceMatchRINo(60, Me, frmRep, Tab64RIAvanceText)
        RangeDonDansTab64RIresults(60)
    End Sub

    Private Sub Label61m_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label61m.Click
        LanceMatchRINo(61, Me, frmRep, Tab64RIAvanceText)
        RangeDonDansTab64RIresults(61)
    End Sub

    Private Sub Label62m_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label62m.Click
        LanceMatchRINo(62, Me, frmRep, Tab64RIAvanceText)
        RangeDonDansTab64RIresults(62)
    End Sub

    Private Sub Label63m_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label63m.Click
        LanceMatchRINo(63, Me, frmRep, Tab64RIAvanceText)
        RangeDonDansTab64RIresults(63)
    End Sub

    Private Sub Label64m_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label64m.Click
        LanceMatchRINo(64, Me, frmRep, Tab64RIAvanceText)
        ' Match 64 ends the block of 16; the next handler starts at 81.
        RangeDonDansTab64RIresults(64)
    End Sub

    ''' <summary>
    ''' Third block of match labels, 81 to 88, same two-step pattern as above.
    ''' </summary>
    Private Sub Label81m_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label81m.Click
        ' AfficheFinale is not assigned in any handler from 1 to 88. It is first assigned in the
        ' handler for match 97 below.
        LanceMatchRINo(81, Me, frmRep, Tab64RIAvanceText)
        RangeDonDansTab64RIresults(81)
    End Sub

    Private Sub Label82m_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label82m.Click
        LanceMatchRINo(82, Me, frmRep, Tab64RIAvanceText)
        RangeDonDansTab64RIresults(82)
    End Sub

    Private Sub Label83m_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label83m.Click
        LanceMatchRINo(83, Me, frmRep, Tab64RIAvanceText)
        RangeDonDansTab64RIresults(83)
    End Sub

    Private Sub Label84m_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label84m.Click
        LanceMatchRINo(84, Me, frmRep, Tab64RIAvanceText)
        RangeDonDansTab64RIresults(84)
    End Sub

    Private Sub Label85m_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label85m.Click
        LanceMatchRINo(85, Me, frmRep, Tab64RIAvanceText)
        RangeDonDansTab64RIresults(85)
    End Sub

    Private Sub Label86m_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label86m.Click
        LanceMatchRINo(86, Me, frmRep, Tab64RIAvanceText)
        RangeDonDansTab64RIresults(86)
    End Sub

    Private Sub Label87m_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label87m.Click
        LanceMatchRINo(87, Me, frmRep, Tab64RIAvanceText)
        RangeDonDansTab64RIresults(87)
    End Sub

    Private Sub Label88m_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label88m.Click
        LanceMatchRINo(88, Me, frmRep, Tab64RIAvanceText)
        ' Match 88 ends the block of eight; from 97 on, each handler assigns AfficheFinale before
        ' the bout.
        RangeDonDansTab64RIresults(88)
    End Sub


    Private Sub Label97m_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label97m.Click
        ' AfficheFinale is assigned before the bout starts so the bout runs with this caption.
        ' Matches 97 to 100 all use TabLangCur entry 195, while 113/114 use 194 and 123 uses 193.
        AfficheFinale = TabLangCur(195)
        ' Besides the caption assignment above, this is the same call as in matches 1 to 88, with
        ' frmRep as the second form argument.
        LanceMatchRINo(97, Me, frmRep, Tab64RIAvanceText)
        RangeDonDansTab64RIresults(97)
    End Sub

    Private Sub Label98m_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label98m.Click
        AfficheFinale = TabLangCur(195)
        LanceMatchRINo(98, Me, frmRep, Tab64RIAvanceText)
        RangeDonDansTab64RIresults(98)
    End Sub

    Private Sub Label99m_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label99m.Click
        AfficheFinale = TabLangCur(195)
        LanceMatchRINo(99, Me, frmRep, Tab64RIAvanceText)
        RangeDonDansTab64RIresults(99)
    End Sub
    ''' <summary>
    ''' Match 100 is the last of the four that take TabLangCur entry 195; the next handler switches
    ''' to entry 194.
    ''' </summary>
    Private Sub Label100m_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label100m.Click
        AfficheFinale = TabLangCur(195)
        LanceMatchRINo(100, Me, frmRep, Tab64RIAvanceText)
        RangeDonDansTab64RIresults(100)
    End Sub
    Private Sub Label113m_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label113m.Click
        ' Matches 113 and 114 share TabLangCur entry 194. The assignment must stay ahead of
        ' LanceMatchRINo, like in the labels above.
        AfficheFinale = TabLangCur(194)
        ' The bout and the store follow the same order as in the earlier blocks; only the caption
        ' differs.
        LanceMatchRINo(113, Me, frmRep, Tab64RIAvanceText)
        RangeDonDansTab64RIresults(113)
    End Sub


    ''' <summary>
    ''' Same caption entry as match 113, so both matches of this pair start with an identical
    ''' AfficheFinale.
    ''' </summary>
    Private Sub Label114m_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label114m.Click
        AfficheFinale = TabLangCur(194)
        LanceMatchRINo(114, Me, frmRep, Tab64RIAvanceText)
        RangeDonDansTab64RIresults(114)
    End Sub

    Private Sub Label123m_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label123m.Click
        ' Match 123 takes its caption from TabLangCur entry 193, set before the bout like the
        ' others.
        AfficheFinale = TabLangCur(193)
        ' Here the second form argument is Me. Every other LanceMatchRINo call in this file passes
        ' frmRep in that position.
        LanceMatchRINo(123, Me, Me, Tab64RIAvanceText)
        ' Winner and loser come from the shared NomDuVainqueur and NomDuPerdant values left by the
        ' bout. They are copied into the boxes right away, before any other bout can overwrite
        ' them.
        TextBox191.Text = NomDuVainqueur
        ' TextBox191 gets the winner and TextBox192 the loser. Swapping these two lines would swap
        ' the boxes.
        TextBox192.Text = NomDuPerdant
        ' Match 123 is the only LanceMatchRINo handler that writes names into boxes before
        ' storing. Matches 1 to 114 store straight after the bout.
        RangeDonDansTab64RIresults(123)
    End Sub

    ''' <summary>
    ''' Matches 124 and 125 do not go through LanceMatchRINo. They fill the shared caption, names
    ''' and match number themselves and call LanceMatchSimple, so neither frmRep nor
    ''' Tab64RIAvanceText is passed to the bout as an argument.
    ''' </summary>
    Private Sub Label124m_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label124m.Click
        ' Fixed caption text, not taken from TabLangCur, so it reads the same whatever language
        ' table is loaded.
        AfficheFinale = "3 / 4"
        ' Red and white names are copied straight from frmRep's boxes 68 and 69. Whatever those
        ' boxes hold, including empty text, goes into the bout unchanged.
        NomduRouge = frmRep.TextBox68.Text
        ' Box 68 supplies red and box 69 supplies white; swapping the two lines swaps the colours
        ' the bout starts with.
        NomDuBlanc = frmRep.TextBox69.Text
        ' NumMatch is a string here, unlike the integer match numbers given to LanceMatchRINo.
        NumMatch = "124"

        ' LanceMatchSimple works from the shared values assigned just above: caption, both names
        ' and match number. All four must be set before this call.
        LanceMatchSimple()

        ' The flag is reset before leaving so the next bout does not start out marked as
        ' cancelled. A cancelled bout leaves the boxes, the mark, the saved panel and the results
        ' table all untouched.
        If MatchAnnulé = True Then MatchAnnulé = False : Exit Sub
        ' "Hikiwake" is matched as an exact string. On a draw only the mark becomes "3-" and
        ' TextBox193/194 keep whatever they held before. On a decision both boxes are filled and
        ' the mark becomes "4-".
        If NomDuVainqueur = "Hikiwake" Then
            ' The text "3-" is written only on the draw path; the Else branch overwrites the mark
            ' with "4-".
            Labelc3d.Text = "3-"
        Else
            ' On a decision the winner goes into TextBox193 and the loser into TextBox194,
            ' mirroring the 191/192 pair filled by match 123.
            TextBox193.Text = NomDuVainqueur
            TextBox194.Text = NomDuPerdant
            ' Because both branches set Labelc3d, the mark always reflects the latest
            ' non-cancelled run of match 124. A second run replaces the first mark.
            Labelc3d.Text = "4-"
        End If

        ' The panel is saved after the boxes and mark are updated, so the saved panel includes
        ' this result. It is saved on a draw as well as on a decision.
        SauvePanel()

        ' The result is stored last, after the panel has been saved.
        RangeDonDansTab64RIresults(124)
    End Sub


    ''' <summary>
    ''' Match 125 follows the same steps as match 124: caption, names, number, LanceMatchSimple,
    ''' cancel check, mark, SauvePanel, store. Here the draw path uses a GoTo where match 124 uses
    ''' If/Else.
    ''' </summary>
    Private Sub Label125m_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label125m.Click
        ' A fixed caption, like match 124's "3 / 4", so it does not depend on the loaded
        ' TabLangCur.
        AfficheFinale = "5 / 6"

        ' Each contestant name is picked by renvoieIntru from three of frmRep's boxes: 68, 66 and
        ' 67 for red, and 69, 71 and 70 for white. The first box differs from the one used
        ' directly in match 124.
        NomduRouge = renvoieIntru(frmRep.TextBox68.Text, frmRep.TextBox66.Text, frmRep.TextBox67.Text)
        ' Red passes box 68 first, then 66 before 67. White passes box 69 first, then 71 before
        ' 70. The second and third arguments run in opposite number order for the two colours, so
        ' a change to one line should be checked against the other.
        NomDuBlanc = renvoieIntru(frmRep.TextBox69.Text, frmRep.TextBox71.Text, frmRep.TextBox70.Text)

        ' String match number, read by LanceMatchSimple along with the names and caption set
        ' above.
        NumMatch = "125"

        ' All four shared values read by LanceMatchSimple are reassigned above, so nothing from an
        ' earlier run of match 124 carries into this bout through them.
        LanceMatchSimple()

        ' Same cancel handling as match 124: clear the flag and leave without touching boxes, mark
        ' or saved panel.
        If MatchAnnulé = True Then MatchAnnulé = False : Exit Sub

        ' On a draw the mark becomes "5-" and the jump skips filling TextBox195/196, which keep
        ' their previous contents.
        If NomDuVainqueur = "Hikiwake" Then Labelc5d.Text = "5-" : GoTo FinRencBronze2

        ' Reached only when the winner is not exactly "Hikiwake", since the draw path jumps past
        ' these lines.
        TextBox195.Text = NomDuVainqueur
        ' The loser goes into TextBox196, next to the winner in TextBox195, the same layout as the
        ' 193/194 pair of match 124.
        TextBox196.Text = NomDuPerdant
        ' A decided bout fills both boxes and sets the mark to "6-".
        Labelc5d.Text = "6-"

' The draw and decision paths meet here, so the panel is saved and the result stored either way.
FinRencBronze2:
        ' After a draw the panel is saved with TextBox195/196 still holding whatever they held
        ' before, and with the mark set to "5-".
        SauvePanel()
        ' Match 125 is the highest number stored by any handler in this file, and like match 124
        ' it is stored only after the panel has been saved.
        RangeDonDansTab64RIresults(125)
    End Sub
#End Region

End Class
