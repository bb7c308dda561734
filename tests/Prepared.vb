''' <summary>Folders, recorders and views of the dock and log that the tests share.</summary>
Module Prepared
    Public Function TempFolder() As String
        Dim folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        Return folder
    End Function

    ''' <summary>Runs the action with a recorder for the named program first on PATH; gives the arguments it was started with, or Nothing.</summary>
    Public Function Launched(program As String, action As Action) As String
        Dim folder = TempFolder()
        Dim marker = Path.Combine(folder, "started")
        Dim recorder = Path.Combine(folder, program)
        File.WriteAllText(recorder, "#!/bin/sh" & vbLf & "echo ""$*"" > '" & marker & ".tmp' && mv '" & marker & ".tmp' '" & marker & "'" & vbLf)
        Process.Start("chmod", "+x """ & recorder & """").WaitForExit()
        Dim oldPath = Environment.GetEnvironmentVariable("PATH")
        Environment.SetEnvironmentVariable("PATH", folder & ":" & oldPath)
        Try
            action()
            PumpUntil(Function() File.Exists(marker), 5)
            Return If(File.Exists(marker), File.ReadAllText(marker).Trim(), Nothing)
        Finally
            Environment.SetEnvironmentVariable("PATH", oldPath)
        End Try
    End Function

    Public ReadOnly Property LogText As String
        Get
            Return My.MyProject.Forms.OngoingThing.LogBox.Text
        End Get
    End Property

    Public Function DockButton(text As String) As ToolStripButton
        Return My.MyProject.Forms.f1dock.ToolStrip2.Items.OfType(Of ToolStripButton)().SingleOrDefault(Function(b) b.Text = text)
    End Function
End Module
