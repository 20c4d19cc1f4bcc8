''' <summary>
''' Lets the user set two boolean settings, Azerty and Lang, with two trackbars where position 0
''' means True and position 1 means False. Load copies the stored values into the trackbars, and
''' Save copies them back before closing.
''' </summary>
Public Class Options

    Private Sub ButtonSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSave.Click
        ' A value other than 0 or 1 matches neither branch and leaves the stored setting
        ' unchanged.
        If TrackBar1.Value = 0 Then
            My.Settings.Azerty = True
        ElseIf TrackBar1.Value = 1 Then
            My.Settings.Azerty = False
        End If
        If TrackBar2.Value = 0 Then
            My.Settings.Lang = True
        ElseIf TrackBar2.Value = 1 Then
            My.Settings.Lang = False
        End If
        ' Only Save restarts Timer1, which applies the layout and language; Cancel does not.
        Form1.Timer1.Start()
        Me.Close()
        Exit Sub
    End Sub

    Private Sub Options_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If My.Settings.Azerty = True Then
            TrackBar1.Value = 0
        ElseIf My.Settings.Azerty = False Then
            TrackBar1.Value = 1
        End If

        If My.Settings.Lang = True Then
            TrackBar2.Value = 0
        ElseIf My.Settings.Lang = False Then
            TrackBar2.Value = 1
        End If

    End Sub
    ''' <summary>
    ''' Closes without writing the trackbar positions, so any changes are discarded.
    ''' </summary>
    Private Sub ButtonQuit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonQuit.Click
        Me.Close()
        Exit Sub
    End Sub
    Private Sub Options_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing


    End Sub
End Class
