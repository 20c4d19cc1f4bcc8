''' <summary>
''' Displays help with two radio buttons that switch between the EN and FR panels, plus a button
''' that closes the window.
''' </summary>
Public Class Help
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Close()
    End Sub
    ''' <summary>
    ''' Only the newly checked button acts, and the event raised for the button being unchecked does
    ''' nothing, so each switch happens once.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        If RadioButton2.Checked = True Then
            FR.Visible = True
            EN.Visible = False
        Else
            'Do Nothing Basically
        End If
    End Sub
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        If RadioButton1.Checked = True Then
            EN.Visible = True
            FR.Visible = False
        Else
            'Do Nothing Basically
        End If
    End Sub
End Class
