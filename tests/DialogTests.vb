''' <summary>
''' Drives the program's dialogs and the main window's top-score handling through the Drive helpers.
''' Each test opens default form instances, sets controls, clicks buttons and then checks the
''' captions and My.Settings values that result. Settings and default forms are shared between
''' tests, so any test that needs the main window calls Start for English and a known layout.
''' </summary>
Public Class DialogTests
    <Fact>
    Public Sub OptionsSaveMovesTheKeysAndTranslatesAndCancelChangesNothing()
        Dim main = Start()
        Forms.Options.Show()
        Forms.Options.TrackBar1.Value = 1
        Forms.Options.TrackBar2.Value = 1
        ' Cancelling after moving both sliders is expected to leave Azerty and Lang as Start set
        ' them, and to leave Timer1 stopped so no layout or language pass runs.
        Forms.Options.ButtonQuit.PerformClick()
        Assert.True(Settings.Azerty)
        Assert.True(Settings.Lang)
        Assert.False(main.Timer1.Enabled)

        Forms.Options.Show()
        ' The reused default instance is expected to show the first slider back at 0 after the
        ' cancel.
        Assert.Equal(0, Forms.Options.TrackBar1.Value)
        Forms.Options.TrackBar1.Value = 1
        Forms.Options.TrackBar2.Value = 1
        Forms.Options.ButtonSave.PerformClick()
        ' Ticking Timer1 by hand runs its single pass over the saved settings. Panel1 at 38,79 is
        ' the QWERTY middle-row start, so slider value 1 is expected to mean QWERTY and French
        ' here. The title keeps the start hint because no game is running.
        Tick(main.Timer1)
        Assert.Equal(New Point(38, 79), main.Panel1.Location)
        Assert.Equal("Nouveau Jeu", main.NewGameToolStripMenuItem.Text)
        Assert.Equal("Entraînement Clavier - Appuyer Sur Entrée Pour Commencer", main.Text)
        Assert.Equal("Entraînement Clavier - Aide", Forms.Help.Text)
        Assert.Equal("Crée Par", Forms.About.GroupBox2.Text)
        Assert.Equal("Enregistrer", Forms.Options.ButtonSave.Text)
    End Sub

    <Fact>
    Public Sub HelpInFrenchShowsTheFrenchText()
        Forms.Help.Show()
        Assert.True(Forms.Help.EN.Visible)
        ' Checking the second radio button is expected to swap the English help text for the
        ' French one.
        Forms.Help.RadioButton2.Checked = True
        Assert.True(Forms.Help.FR.Visible)
        Assert.False(Forms.Help.EN.Visible)
        Assert.Contains("Espace", Forms.Help.FR.Text)
        Forms.Help.Button1.PerformClick()
    End Sub

    <Fact>
    Public Sub StatsShowTheSettingsEachTimeTheyOpen()
        Settings.Lang = True
        Settings.times = 3 : Settings.ttplayed = 61 : Settings.ttscore = 40 : Settings.ltscore = 7
        Settings.ttkeys = 50 : Settings.ttright = 40 : Settings.ttwrong = 10
        ' Stats builds its text on VisibleChanged, so values set before Show appear in the English
        ' block.
        Forms.Stats.Show()
        Assert.Equal("Games Played: 3" & vbCrLf & "Time Played: 61 s" & vbCrLf & "Total Score: 40" & vbCrLf & "Last Score: 7" & vbCrLf &
                     "Keys Pressed: 50" & vbCrLf & "Right Keys: 40" & vbCrLf & "Wrong Keys: 10", Forms.Stats.Label1.Text)
        Forms.Stats.Hide()
        Settings.times = 4
        Settings.Lang = False
        ' Hiding and showing again raises VisibleChanged again, which picks up the new count and
        ' switches to French.
        Forms.Stats.Show()
        Assert.StartsWith("Parties Jouées: 4", Forms.Stats.Label1.Text)
        Forms.Stats.Button1.PerformClick()
    End Sub

    <Fact>
    Public Sub AboutShowsTheNameAndVersion()
        Forms.About.Show()
        Assert.Equal("Keyboard Training 1.0.0.0", Forms.About.Label1.Text)
        Forms.About.Button1.PerformClick()
    End Sub

    <Fact>
    Public Sub DoubleClickOnTopScoreResetsItOnYesOnly()
        Dim main = Start()
        main.Label32.Text = "9"
        ' Answer arms a timer that closes the modal box with No. Raise calls OnDoubleClick
        ' directly, and the handler's MsgBox blocks until that timer answers it.
        Answer(DialogResult.No)
        Raise(main.Label30, "OnDoubleClick", EventArgs.Empty)
        Assert.Equal("9", main.Label32.Text)
        Answer(DialogResult.Yes)
        Raise(main.Label30, "OnDoubleClick", EventArgs.Empty)
        Assert.Equal("0", main.Label32.Text)
        Assert.Equal("0", Settings.Score)
    End Sub

    <Fact>
    Public Sub ExitClosesTheMainWindowAndKeepsTheTopScore()
        Dim main = Start()
        main.Label32.Text = "12"
        ' FormClosing copies Label32 into Settings.Score, so the 12 placed in the label becomes
        ' the stored score.
        main.ExitToolStripMenuItem.PerformClick()
        Assert.True(main.IsDisposed)
        Assert.Equal("12", Settings.Score)
    End Sub
End Class
