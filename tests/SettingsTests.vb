''' <summary>Jobs 9 to 20: the settings window, opened from the dock's Apps menu as the program does.</summary>
Public Class SettingsTests
    ''' <summary>
    ''' Closing every open instance first makes the default instance get rebuilt. Each test
    ''' therefore gets a fresh window, opened through the dock's menu item as the program does.
    ''' </summary>
    Private Shared Function OpenSettings() As CoreSettingsMinimal
        For Each open In Application.OpenForms.OfType(Of CoreSettingsMinimal)().ToList()
            open.Close()
        Next
        Forms.f1dock.CoreGUISettingsToolStripMenuItem.PerformClick()
        Return Forms.CoreSettingsMinimal
    End Function

    <Fact>
    Public Sub SettingsOpensWithADockButtonThatFollowsTheSection()
        UiThread.Run(
            Sub()
                Dim s = OpenSettings()
                Assert.True(s.Visible)
                Assert.Equal("Core-GUI V1.2.4 [V123703]", s.produinfo.Text)
                ' Showing Display renames the dock button to "Display", so the button has to be
                ' found by its "Settings" caption before that click.
                Dim button = DockButton("Settings")
                s.Button49.PerformClick()
                Assert.Equal("Display", button.Text)
                button.PerformClick()
                ' The dock button toggles the settings window between minimized and normal, as it
                ' does for the System Log.
                Assert.True(PumpUntil(Function() s.WindowState = FormWindowState.Minimized, 3))
                button.PerformClick()
                Assert.True(PumpUntil(Function() s.WindowState = FormWindowState.Normal, 3))
                s.Close()
                ' Closing removes the button, and opening again must add a new one with the
                ' starting caption.
                Assert.DoesNotContain(button, Forms.f1dock.ToolStrip2.Items.Cast(Of ToolStripItem)())
                Dim again = OpenSettings()
                Assert.True(again.Visible)
                Assert.NotNull(DockButton("Settings"))
                again.Close()
            End Sub)
    End Sub

    <Fact>
    Public Sub NavigationSelectsSectionsAndFallsBackToTheMainMenu()
        UiThread.Run(
            Sub()
                Dim s = OpenSettings()
                s.Button59.PerformClick()
                Assert.Same(s.TabMainMenu2, s.TabControl1.SelectedTab)
                s.Button57.PerformClick()
                Assert.Same(s.TabSpecs, s.TabControl1.SelectedTab)
                Assert.Equal("PC Specs", s.Button13.Text)
                Assert.NotNull(DockButton("PC Specs"))
                ' An unknown name returns False and falls back to TabMainMenu with the main
                ' heading.
                Assert.False(s.switchSetTab("Additional Dependancies"))
                Assert.Same(s.TabMainMenu, s.TabControl1.SelectedTab)
                Assert.Equal("CoreGUI Settings", s.Button13.Text)
                s.Button59.PerformClick()
                s.Button58.PerformClick()
                ' Button58 sends Button12 and then Button13 to the back, so Button13 ends at the
                ' last index of Controls.
                Assert.Equal(s.Controls.Count - 1, s.Controls.GetChildIndex(s.Button13))
                s.Close()
            End Sub)
    End Sub

    <Fact>
    Public Sub DisplayShowsResolutionAndTheAdapters()
        UiThread.Run(
            Sub()
                Dim sys = TempFolder()
                ' Two fake PCI slots are written as name|class|vendor|device. Only the first has a
                ' class starting 0x03, so it alone is listed, with "0x" stripped from its vendor
                ' and device.
                For Each device In {"0000:00:02.0|0x030000|0x1234|0x1111", "0000:00:03.0|0x020000|0x8086|0x100e"}
                    Dim part = device.Split("|"c)
                    Dim slot = Path.Combine(sys, "bus/pci/devices", part(0))
                    Directory.CreateDirectory(slot)
                    ' The trailing line feed matches how sysfs files end; the stub trims it when
                    ' reading.
                    File.WriteAllText(Path.Combine(slot, "class"), part(1) & vbLf)
                    File.WriteAllText(Path.Combine(slot, "vendor"), part(2) & vbLf)
                    File.WriteAllText(Path.Combine(slot, "device"), part(3) & vbLf)
                Next
                ' Set before the Display section is shown, because the stub reads the folder each
                ' time a query runs.
                Environment.SetEnvironmentVariable("WMI_STUB_SYSFS", sys)
                Dim s = OpenSettings()
                s.Button49.PerformClick()
                Dim screen = Windows.Forms.Screen.PrimaryScreen
                Assert.Equal(screen.Bounds.Width & "x" & screen.Bounds.Height, s.curres.Text)
                Assert.EndsWith(screen.DeviceName, s.GroupBox1.Text)
                Assert.Equal("Currently installed display adapters" & Environment.NewLine & "Display controller [1234:1111] at 0000:00:02.0", s.disapt.Text)
                s.Close()
            End Sub)
    End Sub

    <Fact>
    Public Sub ConnectivityShowsHowFarTheDocksCheckReaches()
        UiThread.Run(
            Sub()
                Dim s = OpenSettings()
                s.Button15.PerformClick()
                ' A failed ping leaves netstat as it was.
                Forms.f1dock.netstat = "Local"
                s.Button8.PerformClick()
                Dim stat = Forms.f1dock.netstat
                Assert.Equal(Color.LimeGreen, s.icon_ypc.BackColor)
                Assert.Equal(If(stat = "Not Connected", Color.Crimson, Color.LimeGreen), s.icon_network.BackColor)
                Assert.Equal(If(stat = "Connected", Color.LimeGreen, Color.Crimson), s.icon_internet.BackColor)
                Assert.Equal(If(stat = "Connected", "Connected", If(stat = "Local", "No Internet", "Not connected")), s.connectionstatus.Text)
                s.Close()
            End Sub)
    End Sub

    <Fact>
    Public Sub SpecsAreShownAndCachedOrWarnedAbout()
        UiThread.Run(
            Sub()
                Dim s = OpenSettings()
                s.Button59.PerformClick()
                s.Button57.PerformClick()
                ' The trailing "/" is needed because Button16 appends "specs.txt" to basedir
                ' directly.
                Dim cache = TempFolder() & "/"
                Forms.f1dock.basedir = cache
                s.Button16.PerformClick()
                Assert.StartsWith("Computer Name: " & Environment.MachineName, s.PCSpecs.Text)
                Assert.Contains("Processors: " & Environment.ProcessorCount, s.PCSpecs.Text)
                Assert.Equal(s.PCSpecs.Text, File.ReadAllText(cache & "specs.txt"))
                Assert.False(s.cachewarning.Visible)
                ' A subfolder that does not exist makes the cache write fail, which must show
                ' cachewarning.
                Forms.f1dock.basedir = cache & "missing/"
                s.Button16.PerformClick()
                Assert.True(s.cachewarning.Visible)
                ' Puts basedir back to the Windows path before the next step.
                Forms.f1dock.basedir = "C:\cgui\"
                ' The WINE hint's message; Label32 shows only where the specifications can't be read.
                Dim click = GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                Assert.Equal("PC Specs under WINE", AnswerMessageBox(DialogResult.OK, Sub() click.Invoke(s.Label32, {EventArgs.Empty})))
                s.Close()
            End Sub)
    End Sub

    <Fact>
    Public Sub StorageListsReadyDrivesAndStartsTheDiskTools()
        UiThread.Run(
            Sub()
                Dim s = OpenSettings()
                s.Button50.PerformClick()
                s.Button45.PerformClick()
                Dim ready = DriveInfo.GetDrives().Where(Function(d) d.IsReady).ToList()
                ' There is one row per ready drive, in GetDrives order. Cell 1 holds the drive
                ' name and cell 5 the drive type, in the order Button45 adds them.
                Assert.Equal(ready.Count, s.driview.Rows.Count)
                Assert.Equal(ready(0).Name, s.driview.Rows(0).Cells(1).Value)
                Assert.Equal(ready(0).DriveType.ToString, s.driview.Rows(0).Cells(5).Value)
                ' Launched puts a recorder named after the program first on PATH and returns the
                ' arguments it got. "" means the tool was started with no arguments; Nothing would
                ' mean it was never started.
                Assert.Equal("", Launched("diskpart", Sub() s.Button33.PerformClick()))
                Assert.Equal("", Launched("diskmgmt.msc", Sub() s.Button32.PerformClick()))
                s.Close()
            End Sub)
    End Sub

    <Fact>
    Public Sub UpdatesStartSconfigAndTheWindowsUpdatePage()
        UiThread.Run(
            Sub()
                Dim s = OpenSettings()
                s.Button52.PerformClick()
                s.TabControl5.SelectedTab = s.TabPage29
                Assert.Equal("", Launched("sconfig", Sub() s.Button17.PerformClick()))
                Assert.Equal("", Launched("ms-settings:windowsupdate", Sub() s.Button36.PerformClick()))
                s.Close()
            End Sub)
    End Sub

    <Fact>
    Public Sub KeyRecoveryStartsTheQueryAndRWEverything()
        UiThread.Run(
            Sub()
                Dim s = OpenSettings()
                s.Button53.PerformClick()
                ' The whole argument string must reach cmd unchanged.
                Assert.Equal("/k wmic path softwarelicensingservice get OA3xOriginalProductKey", Launched("cmd", Sub() s.Button10.PerformClick()))
                ' Under Mono the code's Windows paths are plain names in the working directory.
                Dim folder = "C:\cgui\programs\rweverything"
                Dim rw = folder & "\rw\win32\portable\rw.exe"
                ' With the folder and a placeholder rw.exe in place, Button35 takes the start
                ' path, so checkRWInstall never logs its first line.
                Directory.CreateDirectory(folder)
                File.WriteAllText(rw, "")
                Dim before = LogText.Length
                s.Button35.PerformClick()
                Assert.DoesNotContain("Checking RW Install now.", LogText.Substring(before))
                ' Mono's Process.Start looks for it at /cgui/programs/...; where nothing is there the label says so.
                Assert.True(s.Label25.Text = "RWEverything is starting now..." OrElse s.Label25.Text.StartsWith("Unable to start RWEverything: "), s.Label25.Text)
                ' Where it is not installed it is downloaded, which fails here and is logged.
                File.Delete(rw)
                ' Removing the folder makes Button35 go through checkRWInstall to downloadRW. Its
                ' failure message is matched with the code's own spelling.
                Directory.Delete(folder)
                before = LogText.Length
                s.Button35.PerformClick()
                Assert.Contains("Failed to install RWEveryhing: Error: ", LogText.Substring(before))
                s.Close()
            End Sub)
    End Sub

    <Fact>
    Public Sub TimeAndDateStartsItsPanel()
        UiThread.Run(
            Sub()
                Dim s = OpenSettings()
                s.Button59.PerformClick()
                Assert.Equal("", Launched("timedate.cpl", Sub() s.Button31.PerformClick()))
                s.Close()
            End Sub)
    End Sub

    <Fact>
    Public Sub MD5ThisOpensItsWindow()
        UiThread.Run(
            Sub()
                Dim s = OpenSettings()
                s.Button59.PerformClick()
                s.Button55.PerformClick()
                s.Button40.PerformClick()
                Assert.True(Forms.MD5_This.Visible)
                Forms.MD5_This.Close()
                s.Close()
            End Sub)
    End Sub

    <Fact>
    Public Sub PublicCallsCheckFilesShowCrashesCleanUpAndLog()
        UiThread.Run(
            Sub()
                Dim s = OpenSettings()
                Dim present = Path.Combine(TempFolder(), "present.txt")
                File.WriteAllText(present, "")
                ' A file that was just created must be found, and the same name with a suffix must
                ' not.
                Assert.True(s.CheckFileExists(present))
                Assert.False(s.CheckFileExists(present & ".missing"))

                s.UnsignedAppCrashTag = "TestPart"
                s.unsignedAppCrashLog = "the crash log"
                ' AppCrash's Load puts the tag into the window title, and the log ends up in
                ' TextBox1; Last() picks the newest crash window.
                s.unsignedCrash()
                Dim crash = Application.OpenForms.OfType(Of AppCrash)().Last()
                Assert.Contains("TestPart", crash.Text)
                Assert.Equal("the crash log", crash.TextBox1.Text)
                crash.Close()

                ' The leftover files' Windows paths are plain names in the working directory here.
                File.WriteAllText("c:\cgui\lver.txt", "")
                ' ltyp.txt is removed so its delete throws and gives the failure message.
                ' lver.txt, just written, is deleted with the success message, so one message of
                ' each kind appears.
                If File.Exists("c:\cgui\ltyp.txt") Then File.Delete("c:\cgui\ltyp.txt")
                Dim before = LogText.Length
                s.updcleanup()
                Assert.False(File.Exists("c:\cgui\lver.txt"))
                Assert.Contains("Removed leftover file c:\cgui\lver.txt successfully.", LogText.Substring(before))
                Assert.Contains("Unable to remove leftover file c:\cgui\ltyp.txt it may be in use by the updater.", LogText.Substring(before))

                s.cs()
                Assert.EndsWith("[CoreSettings] . . .", LogText)
                s.Close()
            End Sub)
    End Sub
End Class
