' Keeps a snapshot of six counter labels, three per side R and B, in Save_ fields and writes it
' back later.
Partial Public Class FormMatchFightingBIS
    Inherits System.Windows.Forms.Form

    Private Sub Save_V_FI_PTS()
        Save_V_R = Lab_nb_V_R.Text
        Save_FI_R = Lab_nb_FI_R.Text
        Save_PTS_R = Lab_nb_PTS_R.Text
        Save_V_B = Lab_nb_V_B.Text
        Save_FI_B = Lab_nb_FI_B.Text
        Save_PTS_B = Lab_nb_PTS_B.Text
    End Sub

    ''' <summary>
    ''' Undoes label changes made since the last Save_V_FI_PTS call.
    ''' </summary>
    Private Sub Restaure_V_FI_PTS()
        Lab_nb_V_R.Text = Save_V_R
        Lab_nb_FI_R.Text = Save_FI_R
        Lab_nb_PTS_R.Text = Save_PTS_R
        Lab_nb_V_B.Text = Save_V_B
        Lab_nb_FI_B.Text = Save_FI_B
        Lab_nb_PTS_B.Text = Save_PTS_B
    End Sub

End Class
