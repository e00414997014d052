''' <summary>
''' Drives the game's main form through its controls and checks mood and weight. Each value is held
''' in a NumericUpDown and mirrored by a progress bar. Every test starts the game in its own temp
''' folder holding mood pictures 1, 2 and 3 pixels wide, so the shown picture's width tells which
''' mood picture is used. The helpers set both values and read all four as one string, so a failure
''' shows the whole state at once.
''' </summary>
Public Class GameTests

    ''' <summary>
    ''' Mood is set first, then weight; the tests expect the form to copy each value into its
    ''' progress bar.
    ''' </summary>
    Private Shared Sub SetMoodAndWeight(game As MegaPoky_XXL_Update_1.Form1, mood As Integer, weight As Integer)
        game.NumericUpDown1.Value = mood
        game.NumericUpDown2.Value = weight
    End Sub

    Private Shared Function MoodAndWeight(game As MegaPoky_XXL_Update_1.Form1) As String
        ' The order is mood, mood bar, weight, weight bar; for example, "30 30 70 70" is read
        ' after loading a save made at 30 and 70.
        Return $"{game.NumericUpDown1.Value} {game.ProgressBar1.Value} {game.NumericUpDown2.Value} {game.ProgressBar2.Value}"
    End Function

    <Fact>
    Public Sub StartShowsPokyWithBothBarsAt50()
        Using game = StartGame()
            Assert.True(game.Visible)
            Assert.Equal("MegaPoky XXL", game.Text)
            Assert.Equal("50 50 50 50", MoodAndWeight(game))
            ' Width 2 is the normal picture, which mood 50 selects.
            Assert.Equal(2, game.PictureBox2.Image.Width)
        End Using
    End Sub

    ''' <summary>
    ''' Each activity steps from 50 by its own amounts, and skips a step that would leave 0 to 100.
    ''' </summary>
    <Fact>
    Public Sub ActivitiesStepMoodAndWeightWithin0To100()
        Using game = StartGame()
            ' Each button maps to its mood step and weight step; for example, Essen adds 5 to mood
            ' and 3 to weight.
            Dim steps As New Dictionary(Of Button, Integer()) From {
                {game.schlafen, {2, 0}}, {game.Essen, {5, 3}}, {game.Zähne, {-2, -3}}, {game.Fernsehen, {5, 0}},
                {game.radio, {5, 1}}, {game.Buch, {-10, -9}}, {game.klo, {5, -4}}, {game.Schule, {-5, 0}},
                {game.schwänzen, {10, 1}}, {game.Computer, {5, 5}}, {game.fussball, {-10, -5}}, {game.Zimmer, {-5, -2}},
                {game.putzen, {-5, -10}}, {game.wandern, {5, -3}}, {game.waschen, {5, -8}}}
            For Each activity In steps
                Dim mood = activity.Value(0), weight = activity.Value(1)
                ' Resetting to 50 before each click keeps every activity independent of the ones
                ' before it.
                SetMoodAndWeight(game, 50, 50)
                activity.Key.PerformClick()
                ' The button name is in both strings, so a failure names the activity.
                Assert.Equal($"{activity.Key.Name}: {50 + mood} {50 + weight}", $"{activity.Key.Name}: {game.NumericUpDown1.Value} {game.NumericUpDown2.Value}")

                ' The values from which the step would just leave 0 to 100.
                Dim moodEdge = If(mood > 0, 101 - mood, Math.Max(-mood - 1, 0)), weightEdge = If(weight > 0, 101 - weight, Math.Max(-weight - 1, 0))
                SetMoodAndWeight(game, moodEdge, weightEdge)
                activity.Key.PerformClick()
                ' The values must stay exactly at the edge, so a step that would leave the range
                ' is skipped whole rather than clamped to 0 or 100.
                Assert.Equal($"{activity.Key.Name}: {moodEdge} {weightEdge}", $"{activity.Key.Name}: {game.NumericUpDown1.Value} {game.NumericUpDown2.Value}")
            Next
        End Using
    End Sub

    ''' <summary>Below 50 the unhappy picture, 50 to 60 the normal one, above 60 the happy one.</summary>
    <Fact>
    Public Sub MoodChoosesPokysPicture()
        Using game = StartGame()
            For Each moodAndWidth In New Dictionary(Of Integer, Integer) From {{49, 1}, {50, 2}, {60, 2}, {61, 3}}
                ' Only the NumericUpDown is set, so the picture must follow the value change
                ' without any button click.
                game.NumericUpDown1.Value = moodAndWidth.Key
                Assert.Equal($"{moodAndWidth.Key}: {moodAndWidth.Value}", $"{moodAndWidth.Key}: {game.PictureBox2.Image.Width}")
            Next
        End Using
    End Sub

    <Fact>
    Public Sub ChangingTheBulbKillsPokyAndStartsAgainAt50()
        Using game = StartGame()
            ' Starting from 20 and 80 makes the reset to 50 visible in both values.
            SetMoodAndWeight(game, 20, 80)
            Dim message = CloseDialog(game, AddressOf game.Glühbirne.PerformClick)
            ' The bulb shows a modal message, and a non-null result proves it appeared before the
            ' reset.
            Assert.NotNull(message)
            Assert.Equal("50 50 50 50", MoodAndWeight(game))
        End Using
    End Sub

    <Fact>
    Public Sub NewGameStartsAgainAt50()
        Using game = StartGame()
            SetMoodAndWeight(game, 20, 80)
            ' The menu item is clicked directly, with no CloseDialog, so the reset is expected to
            ' happen without a modal dialog.
            game.NeuToolStripMenuItem.PerformClick()
            Assert.Equal("50 50 50 50", MoodAndWeight(game))
        End Using
    End Sub

    <Fact>
    Public Sub LoadingASaveRestoresMoodAndWeight()
        Using game = StartGame()
            ' The .mpsav extension is added to a fresh temp name, and the same path is used for
            ' saving and loading.
            Dim save = NewFileName() & ".mpsav"
            SetMoodAndWeight(game, 30, 70)
            ' ChooseFile sets the name and raises the dialog's FileOk as its OK would, so the
            ' form's save handler runs without the dialog being shown.
            ChooseFile(game.sav, save)
            ' Moving to 50 and 50 before loading shows that the restored values come from the
            ' file.
            SetMoodAndWeight(game, 50, 50)
            ChooseFile(game.opn, save)
            Assert.Equal("30 30 70 70", MoodAndWeight(game))
        End Using
    End Sub

    ''' <summary>A cheat file written by the CheatEditor, named in the box beside OK!, sets mood or weight.</summary>
    <Fact>
    Public Sub CheatFromTheCheatEditorSetsMoodAndWeight()
        ' Both programs run side by side, and the cheat file at one shared temp path is their only
        ' link.
        Using editor = StartEditor(), game = StartGame()
            Dim cheat = NewFileName()
            editor.CheatName.Text = cheat
            game.CheatName.Text = cheat
            editor.Laune.PerformClick()
            editor.NumericUpDown1.Value = 30
            editor.Button1.PerformClick()
            ' The game reads the file named in its own CheatName box; "LÄ 30 " sets only mood, so
            ' weight stays at 50.
            game.CheatOK.PerformClick()
            Assert.Equal("30 30 50 50", MoodAndWeight(game))

            ' A file with an unknown code changes nothing and leaves no file open, so the next
            ' cheat is written and loaded with no message.
            File.WriteAllText(cheat, "XY")
            ' XY is not a code the game acts on, so mood and weight keep their earlier values.
            game.CheatOK.PerformClick()
            Assert.Equal("30 30 50 50", MoodAndWeight(game))
            editor.Gewicht.PerformClick()
            editor.NumericUpDown2.Value = 70
            ' Nothing means no modal form appeared while the editor rewrote the file.
            Assert.Null(CloseDialog(editor, AddressOf editor.Button1.PerformClick))
            game.CheatOK.PerformClick()
            Assert.Equal("30 30 70 70", MoodAndWeight(game))

            ' A name with no file behind it gets a message.
            game.CheatName.Text = cheat & ".fehlt"
            Assert.NotNull(CloseDialog(game, AddressOf game.CheatOK.PerformClick))
            ' The failed read leaves the values from the last cheat in place.
            Assert.Equal("30 30 70 70", MoodAndWeight(game))
        End Using
    End Sub
End Class
