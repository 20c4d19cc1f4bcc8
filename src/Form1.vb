Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Snapshot of the score counter in Label28, refreshed only when a round starts or ends;
    ''' Label28 itself is incremented during play.
    ''' </summary>
    Dim score As Double
    Dim diff As String = "easy"
    ''' <summary>
    ''' Seconds allowed per key for the chosen difficulty; NextGame reuses it to refill the
    ''' countdown after each correct key.
    ''' </summary>
    Dim timer As Double
    Dim gameRunning As Boolean
    Dim paused As Boolean
    ''' <summary>
    ''' The panel currently shown red; its first child control's Text is compared with the pressed
    ''' key's name.
    ''' </summary>
    Dim lit As Panel
    Dim pick As New Random

    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Time As System.Windows.Forms.Timer
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label

    Private Sub NewGame()
        rndgame()

        Time.Stop()

        Time.Start()

        Time.Stop()
        ' Val gives 0 for non-numeric text instead of throwing.
        score = Val(Label28.Text)
        StatsTime.Start()
        ' Label32.Text is converted to Double for this comparison, so non-numeric text there
        ' throws InvalidCastException.
        If score > Label32.Text Then
            Label32.Text = score
        End If

        score = 0

        Label28.Text = 0
        Label29.Visible = True
        ' If diff matches none of these four values, timer and Label29 keep their values from the
        ' previous round.
        If diff = "easy" Then
            timer = 20
            Label29.Text = 20
        ElseIf diff = "med" Then
            timer = 10
            Label29.Text = 10
        ElseIf diff = "hard" Then
            timer = 5
            Label29.Text = 5
        ElseIf diff = "impo" Then
            timer = 1
            Label29.Text = 1
        End If

        Time.Start()
    End Sub
    Private Sub rndgame()
        KeysUnlit()
        ' Random.Next excludes the upper bound, so this picks Panel1 through Panel26; a missing
        ' name makes Controls return Nothing and the next line throws.
        lit = Controls("Panel" & pick.Next(1, 27))
        lit.BackColor = Color.Red
    End Sub
    Private Sub KeysUnlit()
        For n As Integer = 1 To 26
            Controls("Panel" & n).BackColor = Color.White
        Next
    End Sub
    ''' <summary>
    ''' Each correct key restores the full countdown, so with "easy" the player again has 20 ticks
    ''' for the next letter.
    ''' </summary>
    Private Sub NextGame()
        rndgame()
        Label29.Text = timer
        Time.Start()
    End Sub
    Private Sub Time_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Time.Tick
        ' Late binding converts the label text to a number, subtracts one and writes it back as
        ' text, e.g. "20" becomes "19".
        Label29.Text -= 1
        If Label29.Text = 0 Then
            GameOver()
        End If
    End Sub
    Private Sub GameOver()
        Time.Stop()
        StatsTime.Stop()
        score = Val(Label28.Text)
        If score > Label32.Text Then
            Label32.Text = score
        End If
        ' Cumulative statistics: the game count, the last score and the running total of all
        ' scores.
        My.Settings.times += 1
        My.Settings.ltscore = score
        My.Settings.ttscore += score
        gameRunning = False
        paused = False
        PauseToolStripMenuItem.Text = "Pause"
        KeysUnlit()
        If My.Settings.Lang = True Then
            Me.Text = "Keyboard Training - Press Enter To Start"
            MsgBox("Game Over! Your Score: " & score, MsgBoxStyle.Information)
        Else
            Me.Text = "Entraînement Clavier - Appuyer Sur Entrée Pour Commencer"
            MsgBox("Partie Terminée! Ton Score: " & score, MsgBoxStyle.Information, "Entraînement Clavier")
        End If
        Label28.Text = "0"
    End Sub
    Private Sub Form1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Enter And gameRunning = False And paused = False Then
            NewGameToolStripMenuItem_Click(sender, e)
        ElseIf e.KeyCode = Keys.Space And paused = True Then
            PauseToolStripMenuItem_Click(sender, e)
        ElseIf e.KeyCode >= Keys.A And e.KeyCode <= Keys.Z And gameRunning = True Then
            My.Settings.ttkeys += 1
            If e.KeyCode.ToString() = lit.Controls(0).Text Then
                ' With String and Integer operands, + adds numerically here, so "3" becomes 4
                ' rather than "31".
                Label28.Text += 1
                My.Settings.ttright += 1
                NextGame()
            Else
                ' A wrong key only updates the statistic; the score and countdown are unchanged.
                My.Settings.ttwrong += 1
            End If
        End If
    End Sub
End Class
