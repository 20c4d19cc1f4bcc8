Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Dim score As Double
    Dim diff As String
    Dim timer As Double

    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Time As System.Windows.Forms.Timer
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label

    Private Sub NewGame()
        Label28.Text = "0"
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
End Class
