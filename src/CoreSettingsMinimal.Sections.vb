Partial Public Class CoreSettingsMinimal
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Tries every listed leftover in order, each in its own Try, so a file that can't be deleted
    ''' gives the failure message and the loop goes on to the next path. A path that does not exist
    ''' also lands in the Catch, because DeleteFile throws for a missing file, so the "may be in
    ''' use" text is written for files that were never there too.
    ''' </summary>
    Public Sub updcleanup()
        Dim cleanupfiles() As String = New String() {"c:\cgui\lver.txt", "c:\cgui\ltyp.txt", "c:\cgui\lbui.txt", "c:\cgui\potupd.exe", "c:\cgui\programs\onlineupdates\cgui.exe", "c:\cgui\programs\onlineupdates\cguiaupd32.exe", "c:\cgui\programs\onlineupdates\latestbuild.inf", "c:\cgui\programs\onlineupdates\latestdate.inf", "c:\cgui\programs\onlineupdates\latestversion.inf"}
        For f = 0 To cleanupfiles.Length - 1
            cs("[CoreSettings] [GLV] Cleaning up left over file: " + cleanupfiles(f).ToString)
            Try
                My.Computer.FileSystem.DeleteFile(cleanupfiles(f))
                ' Reached only when DeleteFile returned without throwing.
                cs("[CoreSettings] [GLV] Removed leftover file " + cleanupfiles(f).ToString + " successfully.")
            Catch ex As Exception
                cs("[CoreSettings] [GLV] Unable to remove leftover file " + cleanupfiles(f).ToString + " it may be in use by the updater.")
            End Try
        Next
    End Sub


    'This function sets the tabs using a case statement instead of the full if then.
    Function switchSetTab(ByVal newtab As String)
        ' Matching is exact and case-sensitive, so "specs" and "Specs" are two cases that lead to
        ' the same tab. "Main Menu 2" shares its captions with "Main Menu" but selects a different
        ' tab. Every recognised case sets three things together: the selected tab, the heading on
        ' Button13, and alas.Text, which the tests find as the caption of this window's dock
        ' button.
        Select Case newtab
            Case "Main Menu"
                TabControl1.SelectedTab = TabMainMenu
                Button13.Text = "CoreGUI Settings"
                alas.Text = "Settings"
            Case "About"
                TabControl1.SelectedTab = TabAbout
                Button13.Text = "About CoreGUI"
                alas.Text = "About"
            Case "Network"
                TabControl1.SelectedTab = TabConnectivity2
                Button13.Text = "Connectivity"
                alas.Text = "Connectivity"
            Case "Display"
                TabControl1.SelectedTab = TabDisplay
                Button13.Text = "Display"
                alas.Text = "Display"
            Case "Personalisation"
                TabControl1.SelectedTab = TabPersonalisation
                Button13.Text = "Dock && Personalisation"
                alas.Text = "Dock"
            Case "Activation"
                TabControl1.SelectedTab = TabActivation
                Button13.Text = "Windows Activation"
                alas.Text = "Activation"
            Case "Updates"
                TabControl1.SelectedTab = TabUpdates
                Button13.Text = "CoreGUI && Windows Updates"
                alas.Text = "Updates"
            Case "specs"
                TabControl1.SelectedTab = TabSpecs
                Button13.Text = "PC Specs"
                alas.Text = "PC Specs"
            Case "Storage"
                TabControl1.SelectedTab = TabStorage
                Button13.Text = "Storage"
                alas.Text = "Storage"
            Case "Main Menu 2"
                TabControl1.SelectedTab = TabMainMenu2
                Button13.Text = "CoreGUI Settings"
                alas.Text = "Settings"
            Case "Specs"
                TabControl1.SelectedTab = TabSpecs
                Button13.Text = "PC Specs"
                alas.Text = "PC Specs"
            Case "Diagnostics"
                TabControl1.SelectedTab = TabDiagnostics
                Button13.Text = "Diagnostics"
                alas.Text = "Diagnostics"
            Case "Drivers"
                TabControl1.SelectedTab = TabDrivers
                Button13.Text = "System Drivers"
                alas.Text = "System Drivers"
            ' A name without a case, such as "Additional Dependancies" from Button51, shows the
            ' main menu and returns False. alas.Text is not set here, so the dock button keeps the
            ' caption of the previous section.
            Case Else
                TabControl1.SelectedTab = TabMainMenu
                Button13.Text = "CoreGUI Settings"
                Return False
        End Select

        ' The function declares no return type, so callers get a boxed Boolean; the click handlers
        ' discard it.
        Return True
    End Function

    '"Button12_Click" is Settings.
    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        switchSetTab("Main Menu")
    End Sub

    '"Button14_Click" is About
    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        switchSetTab("About")
    End Sub

    '"Button15_Click" is connectivity
    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        switchSetTab("Network")
    End Sub

    '"Button49_Click" is Display
    Private Sub Button49_Click(sender As Object, e As EventArgs) Handles Button49.Click
        switchSetTab("Display")
    End Sub

    '"Button50_Click" is Storage
    Private Sub Button50_Click(sender As Object, e As EventArgs) Handles Button50.Click
        switchSetTab("Storage")
    End Sub

    '"Button53_Click" is activation
    Private Sub Button53_Click(sender As Object, e As EventArgs) Handles Button53.Click
        switchSetTab("Activation")
    End Sub

    '"Button52_Click" is Updates
    Private Sub Button52_Click(sender As Object, e As EventArgs) Handles Button52.Click
        switchSetTab("Updates")
    End Sub
    '"Button51_Click" is the new "Additional Items" button.
    Private Sub Button51_Click(sender As Object, e As EventArgs) Handles Button51.Click
        ' No case matches this name, so the click falls into Case Else and lands on the main menu.
        switchSetTab("Additional Dependancies")
    End Sub

    '"Button54_Click" is Dock + Personalisation.
    Private Sub Button54_Click(sender As Object, e As EventArgs) Handles Button54.Click
        switchSetTab("Personalisation")
    End Sub

    '"Button6_Click" is the backbutton
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        switchSetTab("Main Menu")
    End Sub

    '"Button59_Click" is the secondary backbutton
    Private Sub Button59_Click(sender As Object, e As EventArgs) Handles Button59.Click
        switchSetTab("Main Menu 2")
    End Sub

    '"Button57_Click" is PC Specs button
    Private Sub Button57_Click_1(sender As Object, e As EventArgs) Handles Button57.Click
        switchSetTab("Specs")
    End Sub

    '"Button55_Click" is Diag button
    Private Sub Button55_Click_1(sender As Object, e As EventArgs) Handles Button55.Click
        switchSetTab("Diagnostics")
    End Sub

    '"TabAbout_Click" does absolutely nothing.
    Private Sub TabAbout_Click(sender As Object, e As EventArgs) Handles TabAbout.Click

    End Sub


    ''"Button58_Click" is the call to send the back Buttons (12 & 13) to the back and the Buttons to the front. ;)
    Private Sub Button58_Click(sender As Object, e As EventArgs) Handles Button58.Click
        ' SendToBack moves a control to the end of the form's Controls collection. Calling it for
        ' Button13 after Button12 leaves Button13 rearmost, at index Controls.Count - 1, with
        ' Button12 just in front of it.
        Button12.SendToBack()
        Button13.SendToBack()
    End Sub

    '"Button10_Click_1" is the functionality for the windiws product key label
    Private Sub Button10_Click_1(sender As Object, e As EventArgs) Handles Button10.Click
        Try
            ' /k keeps the console open after wmic finishes, so its output stays readable. A
            ' failure to start cmd is swallowed without any message.
            Process.Start("cmd", "/k wmic path softwarelicensingservice get OA3xOriginalProductKey")
        Catch ex As Exception

        End Try

    End Sub
    Private Sub Button35_Click(sender As Object, e As EventArgs) Handles Button35.Click
        ' The label is set before the checks, so it still shows the verifying text when the
        ' install path is taken, since that path does not touch Label25.
        Label25.Text = "Verifying your installation of RWEverything..."
        If My.Computer.FileSystem.DirectoryExists("C:\cgui\programs\rweverything") Then
            ' A folder without rw.exe counts as a broken install: checkRWInstall deletes the
            ' folder and downloads again.
            If My.Computer.FileSystem.FileExists("C:\cgui\programs\rweverything\rw\win32\portable\rw.exe") Then
                Try
                    Process.Start("C:\cgui\programs\rweverything\rw\win32\portable\rw.exe")
                    Label25.Text = "RWEverything is starting now..."
                Catch ex As Exception
                    ' A failure to start an existing rw.exe only updates the label; it never
                    ' triggers a reinstall.
                    Label25.Text = "Unable to start RWEverything: " + ex.Message.ToString
                End Try
            Else
                checkRWInstall()
            End If
        Else
            checkRWInstall()
        End If
    End Sub

    ''' <summary>
    ''' Both branches end in downloadRW. When the folder exists it is emptied first, so the archive
    ''' expands into a clean folder. A failed delete is ignored, so the download is still attempted.
    ''' </summary>
    Sub checkRWInstall()
        miniICEngine.log("Checking RW Install now.")
        If My.Computer.FileSystem.DirectoryExists("C:\cgui\programs\rweverything") Then
            Try
                My.Computer.FileSystem.DeleteDirectory("c:\cgui\programs\rweverything", FileIO.DeleteDirectoryOption.DeleteAllContents)
            Catch ex As Exception
            End Try
            downloadRW()
        Else
            downloadRW()
        End If
    End Sub
    Sub downloadRW()
        ' All steps share one Try, so the first step that throws skips the rest and only its
        ' message is logged. The directory may still exist if checkRWInstall's delete failed, and
        ' CreateDirectory accepts that.
        Try
            miniICEngine.log("Creating directory: ..\programs\rweverything...")
            My.Computer.FileSystem.CreateDirectory("C:\cgui\programs\rweverything")
            miniICEngine.log("Downloading RW.zip...")
            ' ORs TLS 1.2 into the process-wide protocol set and keeps the protocols already
            ' enabled. The change stays in force for every later connection in the process.
            Net.ServicePointManager.SecurityProtocol = Net.ServicePointManager.SecurityProtocol Or Net.SecurityProtocolType.Tls12
            My.Computer.Network.DownloadFile("https://rweverything.com/downloads/RwPortableV1.7.zip", "C:\cgui\programs\rweverything\rw.zip")
            miniICEngine.log("Creating installation script...")
            ' False overwrites any script left by an earlier attempt. The script unpacks rw.zip
            ' into the rw subfolder and starts rw.exe from the same path that Button35 checks.
            My.Computer.FileSystem.WriteAllText("c:\cgui\programs\rweverything\rwinst.ps1", Environment.NewLine +
                                                "set-executionpolicy -ExecutionPolicy Unrestricted -Scope Process" + Environment.NewLine +
                                                "expand-archive C:\cgui\programs\rweverything\rw.zip C:\cgui\programs\rweverything\rw\" + Environment.NewLine +
                                                "start-process C:\cgui\programs\rweverything\rw\win32\portable\rw.exe", False)
            miniICEngine.log("Starting script now...")
            ' Process.Start returns as soon as PowerShell is launched, so a failure to expand the
            ' archive or start rw.exe is not seen by this Catch.
            Process.Start("powershell", "-ExecutionPolicy Unrestricted -File C:\cgui\programs\rweverything\rwinst.ps1")
        Catch ex As Exception
            miniICEngine.log("Failed to install RWEveryhing: Error: " + ex.Message.ToString)
        End Try
    End Sub

    Private Sub Button56_Click(sender As Object, e As EventArgs) Handles Button56.Click
        switchSetTab("Drivers")
    End Sub

    Private Sub Button31_Click(sender As Object, e As EventArgs) Handles Button31.Click
        ' Unlike startTool, no Try surrounds this call, so a failure to open the panel is thrown
        ' from the click handler.
        Process.Start("timedate.cpl")
    End Sub

    Private Sub Button61_Click(sender As Object, e As EventArgs)
        switchSetTab("Updates")
    End Sub

    Private Sub Button63_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    '"Button8_Click" runs the dock's own network check and shows how far the connection reaches.
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        ' checknetcon runs first because netstat is read straight after it. icon_ypc goes green in
        ' every case. "Local" gives a green network icon, a crimson internet icon and "No
        ' Internet". Any other value, including "Not Connected", falls into Case Else with both
        ' icons crimson.
        f1dock.checknetcon()
        icon_ypc.BackColor = Color.LimeGreen
        Select Case f1dock.netstat
            Case "Connected"
                connectionstatus.Text = "Connected"
                icon_network.BackColor = Color.LimeGreen
                icon_internet.BackColor = Color.LimeGreen
            Case "Local"
                connectionstatus.Text = "No Internet"
                icon_network.BackColor = Color.LimeGreen
                icon_internet.BackColor = Color.Crimson
            Case Else
                connectionstatus.Text = "Not connected"
                icon_network.BackColor = Color.Crimson
                icon_internet.BackColor = Color.Crimson
        End Select
    End Sub

    '"Button16_Click" is Get Specs; the specifications are cached under the base directory.
    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        ' The two Try blocks fail differently. A failure while reading shows Label32 and returns
        ' before anything is cached. A failure while caching keeps the shown specifications and
        ' only shows cachewarning.
        Try
            Dim os As String = My.Computer.Info.OSFullName
            ' In the memory line, integer division binds tighter than &, so bytes become whole MiB
            ' first: 8589934592 \ 1048576 gives 8192 MB, and any remainder is dropped.
            PCSpecs.Text = "Computer Name: " & My.Computer.Name & Environment.NewLine &
                "Operating System: " & os & Environment.NewLine &
                "Version: " & My.Computer.Info.OSVersion & Environment.NewLine &
                "Processors: " & Environment.ProcessorCount & Environment.NewLine &
                "Physical Memory: " & My.Computer.Info.TotalPhysicalMemory \ 1048576 & " MB" & Environment.NewLine &
                "Primary Screen: " & My.Computer.Screen.Bounds.Width & "x" & My.Computer.Screen.Bounds.Height
            Label14.Text = os
            ' Contains is case-sensitive, and "Server" is tested before "Workstation"; a name with
            ' neither gives "PC".
            pctype.Text = If(os.Contains("Server"), "Server", If(os.Contains("Workstation"), "Workstation", "PC"))
        Catch ex As Exception
            cs("[PCSpecs] Unable to read the specifications: " & ex.Message.ToString)
            ' Label32 is only made visible here; a later successful read does not hide it again.
            Label32.Visible = True
            Exit Sub
        End Try
        Try
            ' basedir is joined to the file name without a separator, so it must end with one. A
            ' folder that does not exist makes WriteAllText throw, which shows the warning
            ' instead.
            My.Computer.FileSystem.WriteAllText(f1dock.basedir & "specs.txt", PCSpecs.Text, False)
            cachewarning.Visible = False
        Catch ex As Exception
            cs("[PCSpecs] Failed to cache specifications: " & ex.Message.ToString)
            cachewarning.Visible = True
        End Try
    End Sub

    Private Sub Label32_Click(sender As Object, e As EventArgs) Handles Label32.Click
        MsgBox("WINE does not provide every part of Windows that PC Specs reads, so the specifications may fail or be incomplete.", MsgBoxStyle.Information, "PC Specs under WINE")
    End Sub

    '"Button45_Click" is Scan Disk Info: one row per ready drive.
    Private Sub Button45_Click(sender As Object, e As EventArgs) Handles Button45.Click
        ' Clearing first keeps a second scan from appending to the first. Drives that are not
        ' ready are skipped because their label and sizes can't be read. n counts only rows added,
        ' so numbering runs 0, 1, 2 without gaps.
        driview.Rows.Clear()
        Dim n As Integer = 0
        For Each d As IO.DriveInfo In IO.DriveInfo.GetDrives()
            If d.IsReady Then
                ' Sizes are bytes divided by 2^30, shown with two decimals: 53687091200 free bytes
                ' shows as "50.00 GB".
                driview.Rows.Add(n, d.Name, d.VolumeLabel, Format(d.AvailableFreeSpace / 1073741824, "0.00") & " GB", Format(d.TotalSize / 1073741824, "0.00") & " GB", d.DriveType.ToString)
                n += 1
            End If
        Next
    End Sub

    ''' <summary>
    ''' Starting by name lets the name be resolved by the shell or PATH, whether it is a program, a
    ''' .msc console or an ms-settings: URI. Any failure is caught and passed to cs with the program
    ''' name instead of being thrown.
    ''' </summary>
    Sub startTool(program As String)
        Try
            Process.Start(program)
        Catch ex As Exception
            cs("Unable to start " & program & ": " & ex.Message.ToString)
        End Try
    End Sub

    Private Sub Button33_Click(sender As Object, e As EventArgs) Handles Button33.Click
        startTool("diskpart")
    End Sub

    Private Sub Button32_Click(sender As Object, e As EventArgs) Handles Button32.Click
        startTool("diskmgmt.msc")
    End Sub

    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        startTool("sconfig")
    End Sub

    Private Sub Button36_Click(sender As Object, e As EventArgs) Handles Button36.Click
        startTool("ms-settings:windowsupdate")
    End Sub

    Private Sub Button40_Click(sender As Object, e As EventArgs) Handles Button40.Click
        ' Shows the MD5_This default instance, so repeated clicks reuse one window while it is
        ' open.
        MD5_This.Show()
    End Sub
End Class
