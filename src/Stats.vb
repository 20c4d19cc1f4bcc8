Public Class Stats
    ''' <summary>
    ''' A dialog is only hidden when it closes, so the figures are read each time it is shown,
    ''' with the captions in the interface language.
    ''' </summary>
    Private Sub Stats_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        With My.Settings
            If .Lang = True Then
                Me.Text = "Keyboard Training - Statistics"
                Button1.Text = "Done"
                Label1.Text = "Games Played: " & .times & vbCrLf & "Time Played: " & .ttplayed & " s" & vbCrLf & _
                    "Total Score: " & .ttscore & vbCrLf & "Last Score: " & .ltscore & vbCrLf & _
                    "Keys Pressed: " & .ttkeys & vbCrLf & "Right Keys: " & .ttright & vbCrLf & "Wrong Keys: " & .ttwrong
            Else
                Me.Text = "Entraînement Clavier - Statistiques"
                Button1.Text = "Terminé"
                Label1.Text = "Parties Jouées: " & .times & vbCrLf & "Temps De Jeu: " & .ttplayed & " s" & vbCrLf & _
                    "Score Total: " & .ttscore & vbCrLf & "Dernier Score: " & .ltscore & vbCrLf & _
                    "Touches Appuyées: " & .ttkeys & vbCrLf & "Bonnes Touches: " & .ttright & vbCrLf & "Mauvaises Touches: " & .ttwrong
            End If
        End With
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Close()
    End Sub
End Class
