''' <summary>
''' Runs the real program from its entry point and checks its splash and main windows from inside
''' the program's message loop. RunProgram starts a timer, then blocks in the program's own startup.
''' Each tick runs one step, and the tick after the last step ends the program. Tests capture state
''' in their steps and assert once the program has returned.
''' </summary>
Public Class ProgramTests
    ' Starts KCAI4 from its own entry point and does one step a tick; returns False where the program had to be ended here.
    Private Shared Function RunProgram(interval As Integer, ParamArray steps() As Action) As Boolean
        Dim ended = True, i = 0
        Dim timer As New Timer With {.Interval = interval}
        AddHandler timer.Tick, Sub()
                                   If i < steps.Length Then steps(i)() : i += 1 : Return
                                   ' Reaching here means the program was still running after every
                                   ' step, so the result becomes False.
                                   ended = False
                                   Application.Exit()
                               End Sub
        timer.Start()
        ' Blocks until the program's message loop stops; the timer ticks inside that loop.
        GetType(Form8).Assembly.EntryPoint.Invoke(Nothing, {New String() {}})
        timer.Dispose()
        Return ended
    End Function

    <Fact>
    Public Sub SplashOpensCentredWithCaptionIconAndPicture()
        Dim splash As Form8 = Nothing, picture As Drawing.Image = Nothing
        RunProgram(500, Sub()
                            splash = Application.OpenForms.OfType(Of Form8)().Single()
                            picture = CType(splash.Controls(0), PictureBox).Image
                        End Sub)
        Assert.Equal("KCAI_Ⅳ Ver1.0 (c)T.Example", splash.Text)
        Assert.Equal(FormStartPosition.CenterScreen, splash.StartPosition)
        Assert.NotSame(New Form().Icon, splash.Icon)
        Assert.Equal(New Drawing.Size(350, 440), picture.Size)
    End Sub

    <Fact>
    Public Sub SplashHandsOverToOneMainWindowOnce()
        Dim seen As New List(Of String), splashChanges = 0
        Dim look As Action = Sub() seen.Add(String.Join(",", Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Visible).Select(Function(f) f.Name)))
        ' With a 3000 ms interval, the two looks fall about 3 and 6 seconds after start.
        RunProgram(3000, Sub()
                             look()
                             AddHandler Application.OpenForms.OfType(Of Form8)().Single().VisibleChanged, Sub() splashChanges += 1
                         End Sub, look)
        Assert.Equal({"Form1", "Form1"}, seen)
        Assert.Equal(0, splashChanges)
    End Sub

    <Fact>
    Public Sub ClosingMainWindowEndsProgram()
        ' True only if closing the main window by itself ended the run before the next tick.
        Assert.True(RunProgram(3000, Sub() Application.OpenForms.OfType(Of Form1)().Single().Close()))
        Assert.Empty(Application.OpenForms)
    End Sub
End Class
