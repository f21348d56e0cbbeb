''' <summary>
''' When the form loads, it sets the home score pictures from the blue image list and the guest ones
''' from the red list, using images 0 and 1.
''' </summary>
Public Class frmScore

    Private Sub frmScore_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PictureHomeScore1.Image = imgScoreBlue.Images(0)
        PictureHomeScore2.Image = imgScoreBlue.Images(1)
        PictureGuestScore1.Image = imgScoreRed.Images(0)
        PictureGuestScore2.Image = imgScoreRed.Images(1)
    End Sub

End Class
