<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program as it joins itself: its default forms, its timers' ticks, its keys.
''' </summary>
Friend Module Drive
    Friend ReadOnly Property Forms As Keyboard_Training.My.MyProject.MyForms
        Get
            Return Keyboard_Training.My.MyProject.Forms
        End Get
    End Property

    Friend ReadOnly Property Settings As Keyboard_Training.My.MySettings
        Get
            Return Keyboard_Training.My.Settings
        End Get
    End Property

    ''' <summary>Starts a fresh main form in English with the given saved layout, and lets Timer1 place it.</summary>
    Function Start(Optional azerty As Boolean = True) As Form1
        Settings.Lang = True
        Settings.Azerty = azerty
        Forms.Form1 = Nothing
        Dim main = Forms.Form1
        main.Show()
        Tick(main.Timer1)
        Return main
    End Function

    Sub Tick(timer As Timer)
        Raise(timer, "OnTick", EventArgs.Empty)
    End Sub

    Sub Press(main As Form1, key As Keys)
        Raise(main, "OnKeyDown", New KeyEventArgs(key))
    End Sub

    Sub Raise(target As Object, method As String, e As EventArgs)
        target.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, {e})
    End Sub

    Function KeyPanels(main As Form1) As Control()
        Return Enumerable.Range(1, 26).Select(Function(n) main.Controls("Panel" & n)).ToArray()
    End Function

    Function LitKeys(main As Form1) As Control()
        Return KeyPanels(main).Where(Function(p) p.BackColor = Color.Red).ToArray()
    End Function

    ''' <summary>Answers the next modal message box with the given result once it is open.</summary>
    Sub Answer(result As DialogResult)
        Dim closer As New Timer With {.Interval = 50}
        AddHandler closer.Tick, Sub()
                                    For Each open As Form In Application.OpenForms
                                        If open.Modal Then
                                            closer.Stop()
                                            open.DialogResult = result
                                            Exit For
                                        End If
                                    Next
                                End Sub
        closer.Start()
    End Sub
End Module
