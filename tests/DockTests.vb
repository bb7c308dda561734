''' <summary>Jobs 3 to 7: the System Log and the dock's timers.</summary>
Public Class DockTests
    <Fact>
    Public Sub SystemLogShowsLinesAndItsDockButtonTogglesTheWindow()
        ' log adds a newline before each message, so the new line shows as the end of the log
        ' text. The dock button minimizes the window when it is normal and restores it when
        ' minimized. Closing the window removes the button from ToolStrip2.
        UiThread.Run(
            Sub()
                Dim logWindow = Forms.OngoingThing
                logWindow.Show()
                log("a line for the System Log")
                Assert.EndsWith(Environment.NewLine & "a line for the System Log", logWindow.LogBox.Text)
                Dim button = DockButton("System Log")
                logWindow.WindowState = FormWindowState.Normal
                button.PerformClick()
                Assert.True(PumpUntil(Function() logWindow.WindowState = FormWindowState.Minimized, 3))
                button.PerformClick()
                Assert.True(PumpUntil(Function() logWindow.WindowState = FormWindowState.Normal, 3))
                logWindow.Close()
                Assert.DoesNotContain(button, Forms.f1dock.ToolStrip2.Items.Cast(Of ToolStripItem)())
            End Sub)
    End Sub

    <Fact>
    Public Sub ClockShowsTheTime()
        UiThread.Run(
            Sub()
                Dim dock = Forms.f1dock
                ' crtm is emptied first, so any text at all means a clock tick wrote it. CDate
                ' must then parse that text as a time no more than 3 seconds old.
                dock.crtm.Text = ""
                dock.clockhost.Start()
                Assert.True(PumpUntil(Function() dock.crtm.Text <> "", 3))
                Assert.InRange((Now - CDate(dock.crtm.Text)).TotalSeconds, 0, 3)
            End Sub)
    End Sub

    <Fact>
    Public Sub BatteryTickLogsWhereThePowerStatusCannotBeRead()
        UiThread.Run(
            Sub()
                ' Only the log written after this point is searched, so the same message from an
                ' earlier tick can't pass the test.
                Dim before = LogText.Length
                Forms.f1dock.batman.Start()
                Assert.True(PumpUntil(Function() LogText.Substring(before).Contains("[f1dock/batman] An exception was called whilst updating the battery status"), 3))
            End Sub)
    End Sub

    <Fact>
    Public Sub NetworkCheckSetsLabelAndNetstatTogether()
        UiThread.Run(
            Sub()
                Dim dock = Forms.f1dock
                dock.curnet.Text = "unchecked"
                dock.netstat = "unchecked"
                ' Each netstat value is paired with the curnet text it must come with. "unchecked"
                ' on both means checknetcon left them untouched.
                dock.checknetcon()
                ' A ping that fails otherwise than on the host leaves both as they were.
                Dim expected = New Dictionary(Of String, String) From {
                    {"Connected", "Internet"}, {"Local", "Connected, No Internet"},
                    {"Not Connected", "Not Connected"}, {"unchecked", "unchecked"}}
                Assert.True(expected.ContainsKey(dock.netstat), dock.netstat)
                Assert.Equal(expected(dock.netstat), dock.curnet.Text)
                ' An adapter that is up with a host that can't be resolved is no internet.
                Dim resolves = True
                Try
                    Net.Dns.GetHostAddresses("www.google.com")
                Catch ex As Net.Sockets.SocketException
                    resolves = False
                End Try
                ' The outcome is fixed only where an adapter is up but the name can't be resolved,
                ' and then it has to be "Local".
                If Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable() AndAlso Not resolves Then Assert.Equal("Local", dock.netstat)
            End Sub)
    End Sub

    <Fact>
    Public Sub ResolutionCheckLaysTheBarOnlyWhenTheResolutionChanges()
        UiThread.Run(
            Sub()
                Dim dock = Forms.f1dock
                Dim screen = Windows.Forms.Screen.PrimaryScreen.Bounds
                ' Clearing curscreenres makes the first tick see a change, so the bar gets laid
                ' out.
                dock.curscreenres = Nothing
                dock.curscrnres.Text = ""
                dock.Location = New Point(0, 0)
                dock.resChecker.Start()
                Assert.True(PumpUntil(Function() dock.curscrnres.Text <> "", 4))
                Assert.Equal(screen.Width & "x" & screen.Height, dock.curscrnres.Text)
                ' The bar sits 37 pixels above the screen's bottom edge and spans its width: on
                ' 1920x1080 that is (0, 1043).
                Assert.Equal(New Point(0, screen.Height - 37), dock.Location)
                Assert.Equal(screen.Width, dock.Width)
                ' The same resolution on the next tick leaves the bar where it is.
                dock.Location = New Point(0, 0)
                ' The condition never holds, so this only waits 2.5 while ticks run. The bar still
                ' at (0, 0) afterwards shows that an unchanged resolution moves nothing.
                PumpUntil(Function() False, 2.5)
                Assert.Equal(New Point(0, 0), dock.Location)
                dock.resChecker.Stop()
            End Sub)
    End Sub
End Class
