''' <summary>
''' Plays the main form through menu clicks, simulated key presses and hand-driven timer ticks. Each
''' test checks the lit keys, the score and countdown labels, and the counters kept in My.Settings.
''' Those counters persist across tests, so they are read first and compared as differences. Every
''' test begins with Start, so the game runs in English, in AZERTY, with Easy checked.
''' </summary>
Public Class GameTests
    <Fact>
    Public Sub NewGameLightsOneKeyAndShowsTheLevelsSeconds()
        Dim main = Start()
        main.NewGameToolStripMenuItem.PerformClick()
        ' A new game is expected to light exactly one key red, leave the other 25 white, show 20
        ' seconds for Easy and start Time.
        Assert.Single(LitKeys(main))
        Assert.Equal(25, KeyPanels(main).Count(Function(p) p.BackColor = Color.White))
        Assert.True(main.Label29.Visible)
        Assert.Equal("20", main.Label29.Text)
        Assert.True(main.Time.Enabled)

        main.Label32.Text = "0"
        main.Label28.Text = "7"
        ' With a top score of 0 and 7 points on the board, starting over is expected to carry the
        ' 7 into Label32 and clear the score.
        main.NewGameToolStripMenuItem.PerformClick()
        Assert.Equal("7", main.Label32.Text)
        Assert.Equal("0", main.Label28.Text)
    End Sub

    <Fact>
    Public Sub TheLitLetterScoresAndAnotherCountsAsWrong()
        Dim main = Start()
        Dim pressed = Settings.ttkeys, right = Settings.ttright, wrong = Settings.ttwrong
        ' Enter is expected to start a game the same way New Game does.
        Press(main, Keys.Enter)
        Dim letter = LitKeys(main).Single().Controls(0).Text
        ' The wrong key is B when A is lit, and A otherwise.
        Press(main, If(letter = "A", Keys.B, Keys.A))
        Assert.Equal("0", main.Label28.Text)
        Assert.Equal(wrong + 1, Settings.ttwrong)
        ' Enum.Parse maps the panel's letter to the Keys member of the same name.
        Press(main, [Enum].Parse(GetType(Keys), letter))
        Assert.Equal("1", main.Label28.Text)
        Assert.Single(LitKeys(main))
        Assert.Equal(right + 1, Settings.ttright)
        ' Both presses count as keys pressed: one right and one wrong.
        Assert.Equal(pressed + 2, Settings.ttkeys)
    End Sub

    <Fact>
    Public Sub TheCountdownEndsTheGameAndKeepsTheBestScore()
        Settings.Score = "3"
        Dim main = Start()
        Dim games = Settings.times, total = Settings.ttscore
        main.ImpossibleToolStripMenuItem.PerformClick()
        main.NewGameToolStripMenuItem.PerformClick()
        ' Impossible gives 1 second, so a single Time tick ends the game.
        Assert.Equal("1", main.Label29.Text)
        main.Label28.Text = "5"
        Answer(DialogResult.OK)
        Tick(main.Time)
        ' 5 beats the saved 3, so it becomes the top score. The game count, last score and total
        ' score are also expected to grow.
        Assert.Equal("5", main.Label32.Text)
        Assert.False(main.Time.Enabled)
        Assert.Empty(LitKeys(main))
        Assert.Equal("0", main.Label28.Text)
        Assert.Equal("Keyboard Training - Press Enter To Start", main.Text)
        Assert.Equal(games + 1, Settings.times)
        Assert.Equal(5, Settings.ltscore)
        Assert.Equal(total + 5, Settings.ttscore)

        main.NewGameToolStripMenuItem.PerformClick()
        main.Label28.Text = "2"
        Answer(DialogResult.OK)
        Tick(main.Time)
        ' Scoring 2 in the next game leaves the top score at 5, while the last score becomes 2.
        Assert.Equal("5", main.Label32.Text)
        Assert.Equal(2, Settings.ltscore)
    End Sub

    <Fact>
    Public Sub GiveUpEndsTheGame()
        Dim main = Start()
        main.NewGameToolStripMenuItem.PerformClick()
        ' An EV tick enables Give Up while the game runs.
        Tick(main.EV)
        Answer(DialogResult.OK)
        main.GiveUpToolStripMenuItem.PerformClick()
        Assert.False(main.Time.Enabled)
        Assert.False(main.StatsTime.Enabled)
        Assert.Empty(LitKeys(main))
        ' After the game ends, neither gameRunning nor paused is set, so the next EV tick disables
        ' Give Up.
        Tick(main.EV)
        Assert.False(main.GiveUpToolStripMenuItem.Enabled)
    End Sub

    <Fact>
    Public Sub PauseHidesTheKeysAndSpaceContinues()
        Dim main = Start()
        main.NewGameToolStripMenuItem.PerformClick()
        ' One tick moves the countdown below 20, so the later check shows that resuming restores
        ' the full time.
        Tick(main.Time)
        main.PauseToolStripMenuItem.PerformClick()
        Assert.All(KeyPanels(main), Sub(p) Assert.Equal(Color.Black, p.BackColor))
        Assert.False(main.Time.Enabled)
        Assert.Equal("Keyboard Training - Press Space To Start", main.Text)
        Press(main, Keys.Space)
        Assert.Equal("Pause", main.PauseToolStripMenuItem.Text)
        Assert.Single(LitKeys(main))
        Assert.Equal("20", main.Label29.Text)
        Assert.True(main.Time.Enabled)
    End Sub

    <Fact>
    Public Sub ALevelIsCheckedAloneAndEndsAGameWithPoints()
        Dim main = Start()
        Assert.True(main.EasyToolStripMenuItem.Checked)
        main.NewGameToolStripMenuItem.PerformClick()
        ' Hard is clicked with a score of 0, so the game keeps running and only the check mark
        ' moves.
        main.HardToolStripMenuItem.PerformClick()
        Assert.Equal({False, False, True, False}, {main.EasyToolStripMenuItem.Checked, main.MediumToolStripMenuItem.Checked,
                                                  main.HardToolStripMenuItem.Checked, main.ImpossibleToolStripMenuItem.Checked})
        Assert.True(main.Time.Enabled)
        main.Label28.Text = "4"
        ' The EV tick copies the 4 from Label28 into score. Without it, Medium would see 0 and not
        ' end the game.
        Tick(main.EV)
        Answer(DialogResult.OK)
        main.MediumToolStripMenuItem.PerformClick()
        Assert.False(main.Time.Enabled)
        Assert.Equal(4, Settings.ltscore)
    End Sub
End Class
