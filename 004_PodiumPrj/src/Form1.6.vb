' Appends strings one at a time to two growable arrays, each with its own counter holding the last
' used index, and closes the form from a button.
Partial Public Class Form1
    Inherits Form


    Private Sub ajout1ItemATabPodiums(ByVal chItem As String)
        ' Raising the counter first makes it the new upper bound, so ReDim Preserve keeps earlier
        ' items and the new item fills the top slot.
        PointTabPodiums = PointTabPodiums + 1
        ReDim Preserve TabPodiums(PointTabPodiums)
        TabPodiums(PointTabPodiums) = chItem
    End Sub

    Private Sub ajout1ItemABigTabPodiums(ByVal chItem As String)
        ' Same append pattern as above, with its own array and counter.
        PointBigTabPodiums = PointBigTabPodiums + 1
        ReDim Preserve BigTabPodiums(PointBigTabPodiums)
        BigTabPodiums(PointBigTabPodiums) = chItem
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub



End Class
