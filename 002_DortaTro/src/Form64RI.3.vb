Imports ADODB

Partial Public Class Form64RI
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The number in each box's name is also the offset this form reads from gTab, so TextBox181
    ''' shows gTab(446). Renaming or renumbering a box changes which setting it displays. WithEvents
    ''' lets event handlers attach to these boxes through Handles clauses.
    ''' </summary>
    Friend WithEvents TextBox181 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Declaration order in this list is not numeric and has no effect on what a box displays. Only
    ''' the number in the name matters, so TextBox175 shows gTab(440) wherever it sits here.
    ''' </summary>
    Friend WithEvents TextBox175 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox174 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox173 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox172 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' TextBox171 reads gTab(436). AffichePanelEnregistré refers to each box by this field name, so
    ''' renaming the field means renaming it on its assignment line too, or the project will not
    ''' compile.
    ''' </summary>
    Friend WithEvents TextBox171 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox170 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox169 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' TextBox168 is the lowest box in the run from 168 to 175 declared above. It reads gTab(433),
    ''' so that run covers the contiguous slots 433 to 440.
    ''' </summary>
    Friend WithEvents TextBox168 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' TextBox159 starts a descending run that ends at TextBox144. It reads gTab(265 + 159) = 424,
    ''' and the run as a whole covers slots 424 down to 409 with no gaps.
    ''' </summary>
    Friend WithEvents TextBox159 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox158 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox157 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox156 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox155 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox154 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox153 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox152 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Each box here is WithEvents, so a handler written as Handles TextBox151.TextChanged would
    ''' also run while AffichePanelEnregistré loads the form. It fires whenever the assigned
    ''' gTab(416) differs from the text the box already held.
    ''' </summary>
    Friend WithEvents TextBox151 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox150 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox149 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox148 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox147 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox146 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox145 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' TextBox144 reads gTab(409), the lowest slot among the boxes in this list.
    ''' </summary>
    Friend WithEvents TextBox144 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' TextBox180 sits outside the numeric order of its neighbours. It reads gTab(445), one slot
    ''' below the gTab(446) shown by TextBox181.
    ''' </summary>
    Friend WithEvents TextBox180 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' TextBox197 reads gTab(462), the second-highest slot the form uses.
    ''' </summary>
    Friend WithEvents TextBox197 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox198 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Declared WithEvents so that a Handles clause can receive clicks on the magnifier picture.
    ''' </summary>
    Friend WithEvents Pict_loupe As System.Windows.Forms.PictureBox

#Region "Déclaration des variables"


#End Region
    ''' <summary>
    ''' Copies one stored setting into each text box. TextBoxN always shows gTab(265 + N), so the
    ''' form covers the 198 consecutive slots 266 to 463. This method only reads gTab and never
    ''' writes back to it, so saving what the user types has to happen elsewhere. Each assignment
    ''' replaces the box's current text, so calling this after the user has typed will discard those
    ''' edits.
    ''' </summary>
    Private Sub AffichePanelEnregistré()

        ' Every line below uses the same base 265. Changing it on one line alone would make that
        ' box show a neighbouring setting. For example, TextBox1 reads gTab(266) and TextBox100
        ' reads gTab(365).
        TextBox1.Text = gTab(265 + 1)
        ' The assignments run strictly top to bottom, and the method has no Try block. If reading
        ' any slot throws, the method stops on that line. Boxes above it already show their new
        ' values, while boxes below keep whatever text they held before.
        TextBox2.Text = gTab(265 + 2)
        TextBox3.Text = gTab(265 + 3)
        TextBox4.Text = gTab(265 + 4)
        TextBox5.Text = gTab(265 + 5)
        TextBox6.Text = gTab(265 + 6)
        TextBox7.Text = gTab(265 + 7)
        TextBox8.Text = gTab(265 + 8)
        TextBox9.Text = gTab(265 + 9)
        ' No box's value depends on another box, so these lines can be reordered without changing
        ' the final result. The only thing the order affects is which boxes get updated before a
        ' failing line. TextBox10 reads gTab(275).
        TextBox10.Text = gTab(265 + 10)
        TextBox11.Text = gTab(265 + 11)
        TextBox12.Text = gTab(265 + 12)
        TextBox13.Text = gTab(265 + 13)
        TextBox14.Text = gTab(265 + 14)
        TextBox15.Text = gTab(265 + 15)
        TextBox16.Text = gTab(265 + 16)
        TextBox17.Text = gTab(265 + 17)
        TextBox18.Text = gTab(265 + 18)
        TextBox19.Text = gTab(265 + 19)
        TextBox20.Text = gTab(265 + 20)
        TextBox21.Text = gTab(265 + 21)
        TextBox22.Text = gTab(265 + 22)
        TextBox23.Text = gTab(265 + 23)
        TextBox24.Text = gTab(265 + 24)
        TextBox25.Text = gTab(265 + 25)
        TextBox26.Text = gTab(265 + 26)
        TextBox27.Text = gTab(265 + 27)
        TextBox28.Text = gTab(265 + 28)
        TextBox29.Text = gTab(265 + 29)
        TextBox30.Text = gTab(265 + 30)
        TextBox31.Text = gTab(265 + 31)
        TextBox32.Text = gTab(265 + 32)
        TextBox33.Text = gTab(265 + 33)
        TextBox34.Text = gTab(265 + 34)
        TextBox35.Text = gTab(265 + 35)
        TextBox36.Text = gTab(265 + 36)
        TextBox37.Text = gTab(265 + 37)
        TextBox38.Text = gTab(265 + 38)
        TextBox39.Text = gTab(265 + 39)
        ' To find the box for a given slot, subtract 265. For example, slot 305 minus 265 gives
        ' TextBox40, which is the box on this line.
        TextBox40.Text = gTab(265 + 40)
        TextBox41.Text = gTab(265 + 41)
        TextBox42.Text = gTab(265 + 42)
        TextBox43.Text = gTab(265 + 43)
        TextBox44.Text = gTab(265 + 44)
        TextBox45.Text = gTab(265 + 45)
        TextBox46.Text = gTab(265 + 46)
        TextBox47.Text = gTab(265 + 47)
        TextBox48.Text = gTab(265 + 48)
        TextBox49.Text = gTab(265 + 49)
        TextBox50.Text = gTab(265 + 50)
        TextBox51.Text = gTab(265 + 51)
        TextBox52.Text = gTab(265 + 52)
        TextBox53.Text = gTab(265 + 53)
        TextBox54.Text = gTab(265 + 54)
        TextBox55.Text = gTab(265 + 55)
        TextBox56.Text = gTab(265 + 56)
        TextBox57.Text = gTab(265 + 57)
        TextBox58.Text = gTab(265 + 58)
        TextBox59.Text = gTab(265 + 59)
        TextBox60.Text = gTab(265 + 60)
        TextBox61.Text = gTab(265 + 61)
        TextBox62.Text = gTab(265 + 62)
        TextBox63.Text = gTab(265 + 63)
        TextBox64.Text = gTab(265 + 64)
        TextBox65.Text = gTab(265 + 65)
        TextBox66.Text = gTab(265 + 66)
        TextBox67.Text = gTab(265 + 67)
        TextBox68.Text = gTab(265 + 68)
        TextBox69.Text = gTab(265 + 69)
        ' Text is set in code here, so this works even if a box is ReadOnly or disabled. Those
        ' properties only stop the user from typing, not assignments like this one. TextBox70
        ' reads gTab(335).
        TextBox70.Text = gTab(265 + 70)
        TextBox71.Text = gTab(265 + 71)
        TextBox72.Text = gTab(265 + 72)
        TextBox73.Text = gTab(265 + 73)
        TextBox74.Text = gTab(265 + 74)
        TextBox75.Text = gTab(265 + 75)
        TextBox76.Text = gTab(265 + 76)
        TextBox77.Text = gTab(265 + 77)
        TextBox78.Text = gTab(265 + 78)
        TextBox79.Text = gTab(265 + 79)
        TextBox80.Text = gTab(265 + 80)
        TextBox81.Text = gTab(265 + 81)
        TextBox82.Text = gTab(265 + 82)
        TextBox83.Text = gTab(265 + 83)
        TextBox84.Text = gTab(265 + 84)
        TextBox85.Text = gTab(265 + 85)
        TextBox86.Text = gTab(265 + 86)
        TextBox87.Text = gTab(265 + 87)
        TextBox88.Text = gTab(265 + 88)
        TextBox89.Text = gTab(265 + 89)
        ' TextBox90 reads gTab(355). Because the mapping is a fixed offset rather than a lookup,
        ' inserting a new setting into the middle of gTab would shift every box after it onto the
        ' wrong value.
        TextBox90.Text = gTab(265 + 90)
        TextBox91.Text = gTab(265 + 91)
        TextBox92.Text = gTab(265 + 92)
        TextBox93.Text = gTab(265 + 93)
        TextBox94.Text = gTab(265 + 94)
        TextBox95.Text = gTab(265 + 95)
        TextBox96.Text = gTab(265 + 96)
        TextBox97.Text = gTab(265 + 97)
        TextBox98.Text = gTab(265 + 98)
        TextBox99.Text = gTab(265 + 99)
        TextBox100.Text = gTab(265 + 100)
        TextBox101.Text = gTab(265 + 101)
        TextBox102.Text = gTab(265 + 102)
        TextBox103.Text = gTab(265 + 103)
        TextBox104.Text = gTab(265 + 104)
        TextBox105.Text = gTab(265 + 105)
        TextBox106.Text = gTab(265 + 106)
        TextBox107.Text = gTab(265 + 107)
        TextBox108.Text = gTab(265 + 108)
        TextBox109.Text = gTab(265 + 109)
        TextBox110.Text = gTab(265 + 110)
        TextBox111.Text = gTab(265 + 111)
        TextBox112.Text = gTab(265 + 112)
        TextBox113.Text = gTab(265 + 113)
        TextBox114.Text = gTab(265 + 114)
        TextBox115.Text = gTab(265 + 115)
        TextBox116.Text = gTab(265 + 116)
        TextBox117.Text = gTab(265 + 117)
        TextBox118.Text = gTab(265 + 118)
        TextBox119.Text = gTab(265 + 119)
        TextBox120.Text = gTab(265 + 120)
        TextBox121.Text = gTab(265 + 121)
        TextBox122.Text = gTab(265 + 122)
        TextBox123.Text = gTab(265 + 123)
        TextBox124.Text = gTab(265 + 124)
        TextBox125.Text = gTab(265 + 125)
        TextBox126.Text = gTab(265 + 126)
        TextBox127.Text = gTab(265 + 127)
        TextBox128.Text = gTab(265 + 128)
        TextBox129.Text = gTab(265 + 129)
        TextBox130.Text = gTab(265 + 130)
        TextBox131.Text = gTab(265 + 131)
        TextBox132.Text = gTab(265 + 132)
        TextBox133.Text = gTab(265 + 133)
        TextBox134.Text = gTab(265 + 134)
        TextBox135.Text = gTab(265 + 135)
        TextBox136.Text = gTab(265 + 136)
        TextBox137.Text = gTab(265 + 137)
        TextBox138.Text = gTab(265 + 138)
        TextBox139.Text = gTab(265 + 139)
        ' TextBox140 reads gTab(405). Any code that saves edits back must use the same base of 265
        ' as these lines. Otherwise a value typed here would land in a neighbouring slot and show
        ' up in the wrong box on the next load.
        TextBox140.Text = gTab(265 + 140)
        TextBox141.Text = gTab(265 + 141)
        TextBox142.Text = gTab(265 + 142)
        TextBox143.Text = gTab(265 + 143)
        TextBox144.Text = gTab(265 + 144)
        TextBox145.Text = gTab(265 + 145)
        TextBox146.Text = gTab(265 + 146)
        TextBox147.Text = gTab(265 + 147)
        TextBox148.Text = gTab(265 + 148)
        TextBox149.Text = gTab(265 + 149)
        TextBox150.Text = gTab(265 + 150)
        TextBox151.Text = gTab(265 + 151)
        TextBox152.Text = gTab(265 + 152)
        TextBox153.Text = gTab(265 + 153)
        TextBox154.Text = gTab(265 + 154)
        TextBox155.Text = gTab(265 + 155)
        TextBox156.Text = gTab(265 + 156)
        TextBox157.Text = gTab(265 + 157)
        TextBox158.Text = gTab(265 + 158)
        TextBox159.Text = gTab(265 + 159)
        ' TextBox160 reads gTab(425), directly after the gTab(424) shown by TextBox159. The slots
        ' continue without gaps across the whole range this method covers.
        TextBox160.Text = gTab(265 + 160)
        TextBox161.Text = gTab(265 + 161)
        TextBox162.Text = gTab(265 + 162)
        TextBox163.Text = gTab(265 + 163)
        TextBox164.Text = gTab(265 + 164)
        TextBox165.Text = gTab(265 + 165)
        TextBox166.Text = gTab(265 + 166)
        TextBox167.Text = gTab(265 + 167)
        TextBox168.Text = gTab(265 + 168)
        TextBox169.Text = gTab(265 + 169)
        ' TextBox170 reads gTab(435). Each value replaces the box's entire text rather than being
        ' appended, so calling this method twice in a row leaves the same result as calling it
        ' once.
        TextBox170.Text = gTab(265 + 170)
        TextBox171.Text = gTab(265 + 171)
        TextBox172.Text = gTab(265 + 172)
        TextBox173.Text = gTab(265 + 173)
        TextBox174.Text = gTab(265 + 174)
        TextBox175.Text = gTab(265 + 175)
        TextBox176.Text = gTab(265 + 176)
        TextBox177.Text = gTab(265 + 177)
        TextBox178.Text = gTab(265 + 178)
        TextBox179.Text = gTab(265 + 179)
        TextBox180.Text = gTab(265 + 180)
        TextBox181.Text = gTab(265 + 181)
        TextBox182.Text = gTab(265 + 182)
        TextBox183.Text = gTab(265 + 183)
        TextBox184.Text = gTab(265 + 184)
        ' TextBox185 reads gTab(450). Any code that writes gTab should finish before this method
        ' runs, because a slot changed afterwards is not reflected in its box until the method is
        ' called again.
        TextBox185.Text = gTab(265 + 185)
        TextBox186.Text = gTab(265 + 186)
        TextBox187.Text = gTab(265 + 187)
        TextBox188.Text = gTab(265 + 188)
        TextBox189.Text = gTab(265 + 189)
        TextBox190.Text = gTab(265 + 190)
        TextBox191.Text = gTab(265 + 191)
        TextBox192.Text = gTab(265 + 192)
        TextBox193.Text = gTab(265 + 193)
        TextBox194.Text = gTab(265 + 194)
        TextBox195.Text = gTab(265 + 195)
        TextBox196.Text = gTab(265 + 196)
        ' TextBox197 reads gTab(462). Together with the next line, it is the top of the range.
        ' Nothing in this method checks beforehand that gTab holds that many entries.
        TextBox197.Text = gTab(265 + 197)
        ' The last slot read is 265 + 198 = 463, so gTab must accept index 463 whenever this runs.
        ' A new box numbered 199 written the same way would read slot 464, and gTab would have to
        ' hold that too.
        TextBox198.Text = gTab(265 + 198)

    End Sub
End Class
