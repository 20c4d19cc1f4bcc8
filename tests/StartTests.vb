''' <summary>
''' Checks what the main window shows right after Start: the saved top score, the layout placed by
''' Timer1's single pass and the start hint. It also reads the letters row by row for both layouts.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub LoadShowsTheSavedTopScoreAndPlacesTheSavedLayout()
        Settings.Score = "42"
        Dim main = Start(azerty:=False)
        Assert.Equal("42", main.Label32.Text)
        Assert.Equal(New Point(38, 79), main.Panel1.Location)
        Assert.False(main.Timer1.Enabled)
        Assert.Equal("Keyboard Training - Press Enter To Start", main.Text)
    End Sub

    <Theory>
    <InlineData(True, "AZERTYUIOP QSDFGHJKLM WXCVBN")>
    <InlineData(False, "QWERTYUIOP ASDFGHJKL ZXCVBNM")>
    Public Sub TheLettersStandAtTheLayoutsPlaces(azerty As Boolean, rows As String)
        Dim main = Start(azerty)
        ' Panels ordered by top and then left, and grouped by top, give one string per row built
        ' from each panel's child text. For AZERTY the rows come out as 10, 10 and 6 letters.
        Dim shown = KeyPanels(main).OrderBy(Function(p) p.Top).ThenBy(Function(p) p.Left).
            GroupBy(Function(p) p.Top).Select(Function(row) String.Concat(row.Select(Function(p) p.Controls(0).Text)))
        Assert.Equal(rows, String.Join(" ", shown))
    End Sub
End Class
