Public Class GameTests

    Private Shared Sub SetMoodAndWeight(game As MegaPoky_XXL_Update_1.Form1, mood As Integer, weight As Integer)
        game.NumericUpDown1.Value = mood
        game.NumericUpDown2.Value = weight
    End Sub

    Private Shared Function MoodAndWeight(game As MegaPoky_XXL_Update_1.Form1) As String
        Return $"{game.NumericUpDown1.Value} {game.ProgressBar1.Value} {game.NumericUpDown2.Value} {game.ProgressBar2.Value}"
    End Function

    <Fact>
    Public Sub StartShowsPokyWithBothBarsAt50()
        Using game = StartGame()
            Assert.True(game.Visible)
            Assert.Equal("MegaPoky XXL", game.Text)
            Assert.Equal("50 50 50 50", MoodAndWeight(game))
            Assert.Equal(2, game.PictureBox2.Image.Width)
        End Using
    End Sub
End Class
