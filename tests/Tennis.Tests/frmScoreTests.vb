Public Class frmScoreTests

    <Fact>
    Public Sub Load_ShowsHomeScoresInTheBlueSetAndGuestScoresInTheRedSet()
        Using form As New Tennis.frmScore()
            form.Show()

            For Each name As String In {"PictureHomeScore1", "PictureHomeScore2"}
                Assert.Equal(Color.Blue.ToArgb(), FirstPixel(form, name))
            Next
            For Each name As String In {"PictureGuestScore1", "PictureGuestScore2"}
                Assert.Equal(Color.Red.ToArgb(), FirstPixel(form, name))
            Next
        End Using
    End Sub

    Private Shared Function FirstPixel(ByVal form As Form, ByVal name As String) As Integer
        Dim picture As PictureBox = CType(form.Controls.Find(name, True).Single(), PictureBox)
        Assert.NotNull(picture.Image)
        Return CType(picture.Image, Bitmap).GetPixel(0, 0).ToArgb()
    End Function

End Class
