' Runs the menus, timers and saved settings of a keyboard-training game window: keeping the top
' score, choosing the difficulty, pausing and setting captions in English or French. Handlers
' share the flags gameRunning and paused, the score and diff fields, and the My.Settings values
' Lang (True for English, False for French) and Azerty. Load starts Timer1, whose one tick places
' the 26 key panels for the chosen layout and writes captions into this form and the Help, About
' and Options forms. The EV timer keeps Pause and Give Up enabled to match the flags and copies
' Label28 into score, which the difficulty handlers read. Pausing stops the timers and blacks out
' the panels, and continuing restarts StatsTime and calls NextGame.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the stored top score in Label32 and starts Timer1, whose tick applies layout and
    ''' language once.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label32.Text = My.Settings.Score
        Timer1.Start()
    End Sub
    ''' <summary>
    ''' Whatever Label32 shows when the form closes becomes the stored Score, so the label is the
    ''' value that gets saved.
    ''' </summary>
    Private Sub Form1_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        My.Settings.Score = Label32.Text
    End Sub
    ''' <summary>
    ''' Double-clicking the top-score caption asks for confirmation in the current language, and
    ''' only a Yes answer resets the score.
    ''' </summary>
    Private Sub Label30_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label30.DoubleClick
        If My.Settings.Lang = True Then
            If MsgBox("Would You Like To Reset Top Score?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                ResetScore()
            End If
        ElseIf My.Settings.Lang = False Then
            If MsgBox("Est-ce Que Tu Veux Vraiment Rénitialiser Ton Score?", vbYesNo, "Entraînement Clavier") = vbYes Then
                ResetScore()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Both the setting and the label are zeroed, because clearing only the setting would let
    ''' FormClosing copy the old label value back into Score.
    ''' </summary>
    Private Sub ResetScore()
        My.Settings.Score = 0
        Label32.Text = 0
    End Sub
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Close()
    End Sub
    ''' <summary>
    ''' NewGame runs first, then the title drops its start hint; the Else branch assigns False to
    ''' Lang again, which leaves its value as it was.
    ''' </summary>
    Private Sub NewGameToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewGameToolStripMenuItem.Click
        NewGame()
        If My.Settings.Lang = True Then
            Me.Text = "Keyboard Training"
        Else
            My.Settings.Lang = False
            Me.Text = "Entraînement Clavier"
        End If
        ' gameRunning drives the title hint and enables Pause and Give Up.
        gameRunning = True
    End Sub
    Private Sub GiveUpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GiveUpToolStripMenuItem.Click
        GameOver()
    End Sub
    ''' <summary>
    ''' Each difficulty handler stores a short code in diff (easy, med, hard, impo), checks its own
    ''' item and unchecks the other three, so only one level is ever checked. If score is nonzero,
    ''' the current game ends through GameOver. With score 0, for example before any point is made,
    ''' only the selection changes.
    ''' </summary>
    Private Sub EasyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EasyToolStripMenuItem.Click
        diff = "easy"
        EasyToolStripMenuItem.Checked = True
        MediumToolStripMenuItem.Checked = False
        HardToolStripMenuItem.Checked = False
        ImpossibleToolStripMenuItem.Checked = False
        If score = 0 Then
            'Nothing
        Else
            GameOver()
        End If
    End Sub
    Private Sub MediumToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MediumToolStripMenuItem.Click
        diff = "med"
        EasyToolStripMenuItem.Checked = False
        MediumToolStripMenuItem.Checked = True
        HardToolStripMenuItem.Checked = False
        ImpossibleToolStripMenuItem.Checked = False
        If score = 0 Then
            'Nothing
        Else
            GameOver()
        End If
    End Sub
    Private Sub HardToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HardToolStripMenuItem.Click
        diff = "hard"
        EasyToolStripMenuItem.Checked = False
        MediumToolStripMenuItem.Checked = False
        HardToolStripMenuItem.Checked = True
        ImpossibleToolStripMenuItem.Checked = False
        If score = 0 Then
            'Nothing
        Else
            GameOver()
        End If
    End Sub
    Private Sub ImpossibleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImpossibleToolStripMenuItem.Click
        diff = "impo"
        EasyToolStripMenuItem.Checked = False
        MediumToolStripMenuItem.Checked = False
        HardToolStripMenuItem.Checked = False
        ImpossibleToolStripMenuItem.Checked = True
        If score = 0 Then
            'Nothing
        Else
            GameOver()
        End If
    End Sub
    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        About.ShowDialog()
    End Sub
    Private Sub HelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem.Click
        Help.ShowDialog()
    End Sub
    Private Sub OtionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OtionsToolStripMenuItem.Click
        Options.ShowDialog()
    End Sub
    ''' <summary>
    ''' Timer1 stops itself at the end of this tick, so the body runs once per Start. With Azerty
    ''' set, the panels sit in rows at y 28, 79 and 130 with a 51-pixel step (12, 63, 114 …). The
    ''' other branch moves the same panels so the middle row starts 26 pixels further right (38, 89,
    ''' 140 …) and the bottom row runs from 89 to 395.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If My.Settings.Azerty = True Then
            Panel1.Location = New Point(12, 28)
            Panel2.Location = New Point(63, 28)
            Panel3.Location = New Point(114, 28)
            Panel4.Location = New Point(165, 28)
            Panel5.Location = New Point(216, 28)
            Panel6.Location = New Point(267, 28)
            Panel7.Location = New Point(318, 28)
            Panel8.Location = New Point(369, 28)
            Panel9.Location = New Point(420, 28)
            Panel10.Location = New Point(471, 28)
            Panel11.Location = New Point(12, 79)
            Panel12.Location = New Point(63, 79)
            Panel13.Location = New Point(114, 79)
            Panel14.Location = New Point(165, 79)
            Panel15.Location = New Point(216, 79)
            Panel16.Location = New Point(267, 79)
            Panel17.Location = New Point(318, 79)
            Panel18.Location = New Point(369, 79)
            Panel19.Location = New Point(420, 79)
            Panel20.Location = New Point(471, 79)
            Panel21.Location = New Point(114, 130)
            Panel22.Location = New Point(165, 130)
            Panel23.Location = New Point(216, 130)
            Panel24.Location = New Point(267, 130)
            Panel25.Location = New Point(318, 130)
            Panel26.Location = New Point(369, 130)
        ElseIf My.Settings.Azerty = False Then
            Panel1.Location = New Point(38, 79)
            Panel2.Location = New Point(89, 130)
            Panel3.Location = New Point(114, 28)
            Panel4.Location = New Point(165, 28)
            Panel5.Location = New Point(216, 28)
            Panel6.Location = New Point(267, 28)
            Panel7.Location = New Point(318, 28)
            Panel8.Location = New Point(369, 28)
            Panel9.Location = New Point(420, 28)
            Panel10.Location = New Point(471, 28)
            Panel11.Location = New Point(12, 28)
            Panel12.Location = New Point(89, 79)
            Panel13.Location = New Point(140, 79)
            Panel14.Location = New Point(191, 79)
            Panel15.Location = New Point(242, 79)
            Panel16.Location = New Point(293, 79)
            Panel17.Location = New Point(344, 79)
            Panel18.Location = New Point(395, 79)
            Panel19.Location = New Point(446, 79)
            Panel20.Location = New Point(395, 130)
            Panel21.Location = New Point(63, 28)
            Panel22.Location = New Point(140, 130)
            Panel23.Location = New Point(191, 130)
            Panel24.Location = New Point(242, 130)
            Panel25.Location = New Point(293, 130)
            Panel26.Location = New Point(344, 130)
        End If
        ' Captions come from Lang, and the title carries the press-Enter hint only while no game
        ' is running. The Pause item's text is never set here, which the Pause handler's
        ' comparison with "Pause" relies on.
        If My.Settings.Lang = False Then
            KeyboardTrainingToolStripMenuItem.Text = "Entraînement Clavier"
            NewGameToolStripMenuItem.Text = "Nouveau Jeu"
            GiveUpToolStripMenuItem.Text = "Abondonner"
            ExitToolStripMenuItem.Text = "Quitter"
            DifficultyToolStripMenuItem.Text = "Difficulté"
            EasyToolStripMenuItem.Text = "Facile"
            MediumToolStripMenuItem.Text = "Moyen"
            HardToolStripMenuItem.Text = "Difficile"
            AboutToolStripMenuItem.Text = "A Propos"
            HelpToolStripMenuItem.Text = "Aide"
            Label31.Text = "Temps:"
            Label30.Text = "Meilleur Score:"
            If gameRunning = True Then
                Me.Text = "Entraînement Clavier"
            Else
                Me.Text = "Entraînement Clavier - Appuyer Sur Entrée Pour Commencer"
            End If
            Help.Text = "Entraînement Clavier - Aide"
            About.Text = "Entraînement Clavier - A Propos"
            Help.Button1.Text = "Terminé"
            Options.Label1.Text = "Disposition"
            Options.Label2.Text = "Langue"
            Options.Text = "Entraînement Clavier - Options"
            Options.ButtonQuit.Text = "Annuler"
            Options.ButtonSave.Text = "Enregistrer"
            About.GroupBox2.Text = "Crée Par"
        ElseIf My.Settings.Lang = True Then
            KeyboardTrainingToolStripMenuItem.Text = "Keyboard Training"
            NewGameToolStripMenuItem.Text = "New Game"
            GiveUpToolStripMenuItem.Text = "Give Up"
            ExitToolStripMenuItem.Text = "Exit"
            DifficultyToolStripMenuItem.Text = "Difficulty"
            EasyToolStripMenuItem.Text = "Easy"
            MediumToolStripMenuItem.Text = "Medium"
            HardToolStripMenuItem.Text = "Hard"
            AboutToolStripMenuItem.Text = "About"
            HelpToolStripMenuItem.Text = "Help"
            Label31.Text = "Time:"
            Label30.Text = "Top Score:"
            If gameRunning = True Then
                Me.Text = "Keyboard Training"
            Else
                Me.Text = "Keyboard Training - Press Enter To Start"
            End If
            Help.Text = "Keyboard Training - Help"
            About.Text = "Keyboard Training - About"
            Help.Button1.Text = "Done"
            Options.Label1.Text = "Layout"
            Options.Label2.Text = "Language"
            Options.Text = "Keyboard Training - Options"
            Options.ButtonQuit.Text = "Cancel"
            Options.ButtonSave.Text = "Save"
            About.GroupBox2.Text = "Made By"
        End If
        ' Stopping here makes the tick one-shot, so layout and captions change again only if
        ' Timer1 is started anew.
        Timer1.Stop()
    End Sub
    Private Sub Events_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EV.Tick
        ' Pausing clears gameRunning, so paused is checked too. This keeps Pause and Give Up enabled
        ' while a game is on hold.
        If gameRunning = True Or paused = True Then
            PauseToolStripMenuItem.Enabled = True
        Else
            PauseToolStripMenuItem.Enabled = False
        End If
        If gameRunning = True Or paused = True Then
            GiveUpToolStripMenuItem.Enabled = True
        Else
            GiveUpToolStripMenuItem.Enabled = False
        End If
        ' score is a copy of Label28's text taken on each EV tick. The difficulty handlers compare
        ' this copy with 0, so between ticks it can lag behind the label.
        score = Label28.Text
    End Sub
    ''' <summary>
    ''' The branch depends on the item's own caption, which switches between Pause and Continue in
    ''' both languages. Any other caption would send every click to the resume branch.
    ''' </summary>
    Private Sub PauseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PauseToolStripMenuItem.Click
        If PauseToolStripMenuItem.Text = "Pause" Then
            paused = True
            pause()
            PauseToolStripMenuItem.Text = "Continue"
            gameRunning = False
            ' All 26 key panels turn black while the game is paused; resuming goes through res,
            ' which calls NextGame.
            Panel1.BackColor = Color.Black
            Panel2.BackColor = Color.Black
            Panel3.BackColor = Color.Black
            Panel4.BackColor = Color.Black
            Panel5.BackColor = Color.Black
            Panel6.BackColor = Color.Black
            Panel7.BackColor = Color.Black
            Panel8.BackColor = Color.Black
            Panel9.BackColor = Color.Black
            Panel10.BackColor = Color.Black
            Panel11.BackColor = Color.Black
            Panel12.BackColor = Color.Black
            Panel13.BackColor = Color.Black
            Panel14.BackColor = Color.Black
            Panel15.BackColor = Color.Black
            Panel16.BackColor = Color.Black
            Panel17.BackColor = Color.Black
            Panel18.BackColor = Color.Black
            Panel19.BackColor = Color.Black
            Panel20.BackColor = Color.Black
            Panel21.BackColor = Color.Black
            Panel22.BackColor = Color.Black
            Panel23.BackColor = Color.Black
            Panel24.BackColor = Color.Black
            Panel25.BackColor = Color.Black
            Panel26.BackColor = Color.Black
        Else
            gameRunning = True
            PauseToolStripMenuItem.Text = "Pause"
            res()
            paused = False
            ' The resumed title drops the press-Space hint that pause() set.
            If My.Settings.Lang = True Then
                Me.Text = "Keyboard Training"
            Else
                My.Settings.Lang = False
                Me.Text = "Entraînement Clavier"
            End If
        End If
    End Sub
    ''' <summary>
    ''' Stops both StatsTime and Time, so play time stops counting, and puts the press-Space hint in
    ''' the title.
    ''' </summary>
    Private Sub pause()
        StatsTime.Stop()
        Time.Stop()
        paused = True
        gameRunning = False
        If My.Settings.Lang = True Then
            Me.Text = "Keyboard Training - Press Space To Start"
        Else
            My.Settings.Lang = False
            Me.Text = "Entraînement Clavier - Appuyer Sur Espace Pour Commencer"
        End If
    End Sub
    ''' <summary>
    ''' Restarts only StatsTime, sets the flags back and then calls NextGame.
    ''' </summary>
    Private Sub res()
        StatsTime.Start()
        paused = False
        gameRunning = True
        NextGame()
    End Sub
    Private Sub YoutubeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YoutubeToolStripMenuItem.Click
        ' Any exception from starting the browser is caught and shown as a message box instead of
        ' leaving the handler.
        Try
            Process.Start("http://www.youtube.com/examplechannel")
        Catch ex As Exception
            MsgBox("Unhandeled Exception!", MsgBoxStyle.Critical)
        End Try
    End Sub
    Private Sub StatsTime_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StatsTime.Tick
        ' Each StatsTime tick adds one to the stored ttplayed counter, so the counter grows only
        ' while StatsTime runs; pause stops it and res restarts it.
        My.Settings.ttplayed += 1
    End Sub
    Private Sub StatisticsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StatisticsToolStripMenuItem.Click
        Stats.ShowDialog()
    End Sub
End Class
