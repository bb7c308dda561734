''' <summary>Jobs 1 and 8: the program's start through initsetup's phases, and Exit.</summary>
Public Class StartupTests
    <Fact>
    Public Sub StartUpShowsDockAndLogThenHandsOverToReinit()
        UiThread.Run(
            Sub()
                ' Clearing the default instance makes the next read build a new splash, so its
                ' progress starts again from zero.
                Forms.initsetup = Nothing
                Dim splash = Forms.initsetup
                splash.Show()
                ' Waits at most three seconds for the first progress step, which shows the
                ' splash's timer ticks while PumpUntil pumps messages.
                Assert.True(PumpUntil(Function() splash.ProgressBar1.Value > 0, 3))
                ' Recorded so the reinit form can be checked to open at the splash's position.
                Dim splashAt = splash.Location
                ' prepDock runs on the second tick, startSetup two ticks later, then the splash closes.
                Assert.True(PumpUntil(Function() splash.IsDisposed))
                Dim dock = Forms.f1dock
                Dim screen = Windows.Forms.Screen.PrimaryScreen.Bounds
                Assert.True(dock.Visible)
                Assert.Equal(0, dock.Left)
                Assert.Equal(screen.Width, dock.Width)
                ' The dock's top must lie within 40 pixels of the screen's lower edge.
                Assert.InRange(dock.Top, screen.Height - 40, screen.Height)
                Assert.True(dock.clockhost.Enabled And dock.batman.Enabled And dock.resChecker.Enabled And dock.netchecker.Enabled)
                Assert.True(Forms.OngoingThing.Visible)
                Assert.NotNull(DockButton("System Log"))
                ' Single fails unless exactly one reinit form is open.
                Dim setup = Application.OpenForms.OfType(Of reinit)().Single()
                Assert.Equal(splashAt, setup.Location)
                Assert.True(PumpUntil(Function() setup.IsDisposed))
                ' The log must hold reinit's key line once that form has closed.
                Assert.Contains("reinit: key ", LogText)
                Assert.True(dock.Visible And Forms.OngoingThing.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub ExitAsksAndNoKeepsTheDock()
        UiThread.Run(
            Sub()
                Dim dock = Forms.f1dock
                dock.Show()
                ' The confirmation box is answered No, and its caption is returned for the check.
                Assert.Equal("Quit CoreGUI", AnswerMessageBox(DialogResult.No, Sub() dock.ExitToolStripMenuItem.PerformClick()))
                Assert.True(dock.Visible)
            End Sub)
    End Sub
End Class
