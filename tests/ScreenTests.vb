''' <summary>
''' Runs the real program and feeds it a list of steps, one per idle turn of the message loop, then
''' checks which form is visible after each click. Shown finds the one visible form of a type, and
''' Click presses a form's Button1. The tests rely on the title form being hidden rather than
''' closed.
''' </summary>
Public Class ScreenTests

    ' Runs the program's own entry, Sub Main, taking one step each time its message loop is idle.
    Private Shared Sub RunProgram(ParamArray steps As Action())
        Dim done = 0
        Dim failure As Exception = Nothing
        Dim onIdle As EventHandler =
            Sub(sender, e)
                ' Once all steps have run, later idle events do nothing, so the loop waits until a
                ' step closes the main form.
                If done = steps.Length Then Return
                done += 1
                Try
                    steps(done - 1)()
                Catch ex As Exception
                    ' A failing step is kept and the loop is ended, so the exception can be
                    ' rethrown after Invoke returns.
                    failure = ex
                    Application.Exit()
                End Try
            End Sub
        AddHandler Application.Idle, onIdle
        Try
            GetType(TitleScreen).Assembly.EntryPoint.Invoke(Nothing, {New String() {}})
        Finally
            ' Application.Idle is shared, so the handler is removed even when the run throws,
            ' keeping it from firing in later tests.
            RemoveHandler Application.Idle, onIdle
        End Try
        If failure IsNot Nothing Then Throw failure
        ' If a step closes the main form early, the remaining steps never run and this check
        ' fails.
        Assert.Equal(steps.Length, done)
    End Sub

    Private Shared Function Shown(Of T As Form)() As T
        ' Single throws unless exactly one visible form of type T is open, so hidden forms are
        ' ignored.
        Return Application.OpenForms.OfType(Of T)().Single(Function(form) form.Visible)
    End Function

    Private Shared Sub Click(form As Form)
        CType(form.Controls("Button1"), Button).PerformClick()
    End Sub

    <Fact>
    Public Sub StartShowsTheTitleScreenAndClosingItEndsTheRun()
        Dim title As TitleScreen = Nothing
        RunProgram(Sub()
                       title = Shown(Of TitleScreen)()
                       title.Close()
                   End Sub)
        Assert.Equal("Title Screen", title.Text)
        ' Closing the main form disposes it and lets Sub Main return.
        Assert.True(title.IsDisposed)
    End Sub

    <Fact>
    Public Sub InstructionsButtonOpensTheControlsScreen()
        Dim title As TitleScreen = Nothing
        RunProgram(Sub()
                       title = Shown(Of TitleScreen)()
                       Click(title)
                   End Sub,
                   Sub()
                       Dim controls = Shown(Of Instructions)()
                       Assert.False(title.Visible)
                       Assert.Equal(New Drawing.Size(864, 192), CType(controls.Controls("PictureBox1"), PictureBox).Image.Size)
                       Assert.Equal(New Drawing.Size(864, 384), CType(controls.Controls("PictureBox2"), PictureBox).Image.Size)
                       controls.Close()
                       title.Close()
                   End Sub)
    End Sub

    <Fact>
    Public Sub ReturnButtonBringsBackTheSameTitleScreenEachRound()
        Dim title As TitleScreen = Nothing
        Dim controls As Instructions = Nothing
        RunProgram(Sub()
                       title = Shown(Of TitleScreen)()
                       Click(title)
                   End Sub,
                   Sub()
                       controls = Shown(Of Instructions)()
                       Click(controls)
                   End Sub,
                   Sub()
                       Assert.Same(title, Shown(Of TitleScreen)())
                       Assert.False(controls.Visible)
                       Click(title)
                   End Sub,
                   Sub()
                       Assert.Same(controls, Shown(Of Instructions)())
                       Click(controls)
                   End Sub,
                   Sub()
                       Assert.Same(title, Shown(Of TitleScreen)())
                       title.Close()
                   End Sub)
        ' Hiding rather than closing keeps the same Instructions instance for reuse.
        Assert.False(controls.IsDisposed)
    End Sub
End Class
