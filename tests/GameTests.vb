' Drives the forms as the program joins them: through the My.Forms default instances,
' with PerformClick on the buttons of a shown Form1.
Public Class GameTests
    <Fact>
    Public Sub ProgramStartsWithItsMainForm()
        Using game = Diagnostics.Process.Start("mono", """" & GetType(Form1).Assembly.Location & """")
            Threading.Thread.Sleep(4000)
            Dim running = Not game.HasExited
            If running Then game.Kill()
            Assert.True(running)
        End Using
    End Sub

    <Theory>
    <InlineData(False)>
    <InlineData(True)>
    Public Sub GuessesSteeredByTheHintsReachTheNumberAndLockGuessing(boundsSavedInTheRound As Boolean)
        Dim game = StartForm1()
        game.bNNumber.PerformClick()
        ' Bounds that leave out the drawn number wait for the next draw.
        If boundsSavedInTheRound Then SettingsWithBounds(game, 101, 200).bSave.PerformClick()
        Dim low = 1, high = 100
        For attempt = 1 To 7
            game.nudMain.Value = (low + high) \ 2
            game.bSubmit.PerformClick()
            If game.lHint.Text = "Hoeher!" Then low = game.nudMain.Value + 1
            If game.lHint.Text = "Niedriger!" Then high = game.nudMain.Value - 1
            If game.lDone.Visible Then Exit For
        Next
        AssertLocked(game)
    End Sub

    <Fact>
    Public Sub SolutionShowsTheDrawnNumberAndLocksGuessing()
        Dim game = StartForm1()
        Assert.InRange(RevealedNewNumber(game), 1, 100)
        Assert.True(MyProject.Forms.Dialog1.Visible)
        AssertLocked(game)
    End Sub

    <Fact>
    Public Sub SavedBoundsLimitGuessesAndEveryNumberDrawn()
        Dim game = StartForm1()
        Dim settings = SettingsWithBounds(game, 4, 5)
        settings.bSave.PerformClick()
        Assert.True(settings.IsDisposed)
        Assert.Equal({4, 5}, {game.lowerbound, game.upperbound})
        Dim fours = 0
        For draw = 1 To 30
            Dim number = RevealedNewNumber(game)
            Assert.InRange(number, 4, 5)
            If number = 4 Then fours += 1
        Next
        Assert.InRange(fours, 1, 29)
        Assert.Equal({4D, 5D}, {game.nudMain.Minimum, game.nudMain.Maximum})
    End Sub

    <Fact>
    Public Sub EqualOrCrossedBoundsGiveTheErrorBoxAndChangeNothing()
        Dim game = StartForm1()
        game.bSettings.PerformClick()
        Dim settings = MyProject.Forms.Form2
        For Each bounds In {({50, 50}), ({60, 50})}
            settings.nudMinNumber.Value = bounds(0)
            settings.nudMaxNumber.Value = bounds(1)
            Assert.Equal("Nicht gueltig!", CaptionOfBoxShownBy(settings.bSave))
            Assert.Equal({1, 100}, {game.lowerbound, game.upperbound})
            Assert.Equal({1D, 100D}, {game.nudMain.Minimum, game.nudMain.Maximum})
            Assert.True(settings.Visible)
        Next
    End Sub

    <Fact>
    Public Sub NumbersDrawnFromTheRunTimesFixedSeedDifferFromRunToRun()
        Assert.NotEqual(NumbersDrawnFromFixedSeed(), NumbersDrawnFromFixedSeed())
    End Sub

    ' Rnd(-1) sets the generator to one fixed seed, as every start of the program has.
    Private Shared Function NumbersDrawnFromFixedSeed() As String
        Rnd(-1)
        Dim game = StartForm1()
        Dim numbers = ""
        For draw = 1 To 5
            numbers &= RevealedNewNumber(game) & " "
        Next
        Return numbers
    End Function

    ' Fresh default instances, as at the program's start, with Form1 shown.
    Private Shared Function StartForm1() As Form1
        MyProject.Forms.Dialog1 = Nothing
        MyProject.Forms.Form2 = Nothing
        MyProject.Forms.Form1 = Nothing
        MyProject.Forms.Form1.Show()
        Return MyProject.Forms.Form1
    End Function

    ' "Neue Zahl!", then "Sag mir die Loesung!": the number that Dialog1 shows.
    Private Shared Function RevealedNewNumber(game As Form1) As Integer
        game.bNNumber.PerformClick()
        game.bSolution.PerformClick()
        Return CInt(MyProject.Forms.Dialog1.lSolution.Text)
    End Function

    ' "Einstellungen", then both bounds entered in Form2, not yet saved.
    Private Shared Function SettingsWithBounds(game As Form1, lower As Integer, upper As Integer) As Form2
        game.bSettings.PerformClick()
        MyProject.Forms.Form2.nudMinNumber.Value = lower
        MyProject.Forms.Form2.nudMaxNumber.Value = upper
        Return MyProject.Forms.Form2
    End Function

    Private Shared Sub AssertLocked(game As Form1)
        Assert.True(game.lDone.Visible)
        Assert.False(game.nudMain.Enabled)
        Assert.False(game.bSubmit.Enabled)
        Assert.False(game.bSolution.Enabled)
    End Sub

    ' Clicks the button and closes the modal box it shows, from a timer that runs in the box's loop.
    Private Shared Function CaptionOfBoxShownBy(button As Button) As String
        Dim caption As String = Nothing
        Using closer As New Timer With {.Interval = 200}
            AddHandler closer.Tick, Sub()
                                        closer.Stop()
                                        Dim box = Application.OpenForms(Application.OpenForms.Count - 1)
                                        caption = box.Text
                                        box.Close()
                                    End Sub
            closer.Start()
            button.PerformClick()
        End Using
        Return caption
    End Function
End Class
