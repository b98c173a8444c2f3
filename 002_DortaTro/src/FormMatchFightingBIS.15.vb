' Works out which side, R or B, leads a team match, or H for a tie, from the dash-separated
' tallies in PanelTeam.Tag. It writes the score line to Lab_Resul_Team in red, royal blue or black
' and returns the same letter. Field 8 is compared with field 12 first, then 9 with 13, then 10
' with 14, and each comparison only settles a tie left by the one before. WinVict, WinFull and
' WinPts are left set for other code to read. A second helper reports whether any of the seven Cbt
' buttons is yellow.
Partial Public Class FormMatchFightingBIS
    Inherits System.Windows.Forms.Form

    'Indicateur de  gagnant
    Private Function WinActuel() As String
        ' Reset to H so that an early return leaves all three indicators showing a tie.
        WinVict = "H" : WinFull = "H" : WinPts = "H"
        Dim Dt As Object

        'Collecte des info de combats
        Dt = Split(PanelTeam.Tag, "-")
        ' A tag with fewer than 16 parts is incomplete, so H is returned and the label is left as
        ' it was.
        If Dt.length < 16 Then Return "H"
        Select Case True
            ' Val gives 0 for text that is blank or not numeric, so such a field counts as zero;
            ' fields 8 to 10 belong to R and 12 to 14 to B.
            Case Val(Dt(8)) > Val(Dt(12))
                WinVict = "R"
            Case Val(Dt(8)) < Val(Dt(12))
                WinVict = "B"
            Case Else
                WinVict = "H"
        End Select
        Select Case True
            Case Val(Dt(9)) > Val(Dt(13))
                WinFull = "R"
            Case Val(Dt(9)) < Val(Dt(13))
                WinFull = "B"
            Case Else
                WinFull = "H"
        End Select
        Select Case True
            Case Val(Dt(10)) > Val(Dt(14))
                WinPts = "R"
            Case Val(Dt(10)) < Val(Dt(14))
                WinPts = "B"
            Case Else
                WinPts = "H"
        End Select

        'Determination du gagnant
        Select Case True
            Case WinVict = "R"
                Lab_Resul_Team.Text = Dt(8) & str_Formate_XX(str_Formate_XX(Dt(9))) & str_Formate_XXX(Dt(10)) & "/" & Dt(12) & str_Formate_XX(str_Formate_XX(Dt(13))) & str_Formate_XXX(Dt(14))
                Lab_Resul_Team.ForeColor = Color.Red
                Return "R"
            Case WinVict = "B"
                ' The leading side's tallies are always written before the slash.
                Lab_Resul_Team.Text = Dt(12) & str_Formate_XX(Dt(13)) & str_Formate_XXX(Dt(14)) & "/" & Dt(8) & str_Formate_XX(Dt(9)) & str_Formate_XXX(Dt(10))
                Lab_Resul_Team.ForeColor = Color.RoyalBlue
                Return "B"
            Case WinVict = "H"
                Select Case True
                    Case WinFull = "R"
                        Lab_Resul_Team.Text = Dt(8) & str_Formate_XX(Dt(9)) & str_Formate_XXX(Dt(10)) & "/" & Dt(12) & str_Formate_XX(Dt(13)) & str_Formate_XXX(Dt(14))
                        Lab_Resul_Team.ForeColor = Color.Red
                        Return "R"
                    Case WinFull = "B"
                        Lab_Resul_Team.Text = Dt(12) & str_Formate_XX(Dt(13)) & str_Formate_XXX(Dt(14)) & "/" & Dt(8) & str_Formate_XX(Dt(9)) & str_Formate_XXX(Dt(10))
                        Lab_Resul_Team.ForeColor = Color.RoyalBlue
                        Return "B"
                    Case WinFull = "H"
                        Select Case True
                            Case WinPts = "R"
                                Lab_Resul_Team.Text = Dt(8) & str_Formate_XX(Dt(9)) & str_Formate_XXX(Dt(10)) & "/" & Dt(12) & str_Formate_XX(Dt(13)) & str_Formate_XXX(Dt(14))
                                Lab_Resul_Team.ForeColor = Color.Red
                                Return "R"
                            Case WinPts = "B"
                                Lab_Resul_Team.Text = Dt(12) & str_Formate_XX(Dt(13)) & str_Formate_XXX(Dt(14)) & "/" & Dt(8) & str_Formate_XX(Dt(9)) & str_Formate_XXX(Dt(10))
                                Lab_Resul_Team.ForeColor = Color.RoyalBlue
                                Return "B"
                            Case WinPts = "H"
                                ' On a full tie, B's tallies come first and the text is black.
                                Lab_Resul_Team.Text = Dt(12) & str_Formate_XX(Dt(13)) & str_Formate_XXX(Dt(14)) & "/" & Dt(8) & str_Formate_XX(Dt(9)) & str_Formate_XXX(Dt(10))
                                Lab_Resul_Team.ForeColor = Color.Black
                                Return "H"
                        End Select
                End Select
        End Select
        Return "H"
    End Function

    ''' <summary>
    ''' Color equality also compares how the colour was created, so a yellow built with FromArgb
    ''' does not match Color.Yellow.
    ''' </summary>
    Private Function is_BoutonJauneActif() As Boolean
        If Cbt1.BackColor = Color.Yellow Or Cbt2.BackColor = Color.Yellow Or Cbt3.BackColor = Color.Yellow Or Cbt4.BackColor = Color.Yellow Or Cbt5.BackColor = Color.Yellow Or Cbt6.BackColor = Color.Yellow Or Cbt7.BackColor = Color.Yellow Then
            Return True
        Else
            Return False
        End If
    End Function

End Class
