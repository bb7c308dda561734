''' <summary>
''' Shows a progress form that, after a short delay, makes sure a fixed set of registry subkeys
''' exists under HKCU Software\CoreGUI and seeds a few default values, then closes itself after
''' another delay. The Load handler starts the fin timer, fin calls reginit, and reginit ends by
''' starting the fout timer, which closes the form. So the registry work sits between two timed
''' pauses. Timer1 animates Label2 with dots the whole time.
''' </summary>
Public Class reinit

    Private Sub fin_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fin.Tick
        ' Tag counts ticks: counting from 0, the third tick runs reginit. Resetting Tag to 0 lets
        ' a later start wait the same number of ticks.
        If fin.Tag = 2 Then
            fin.Stop()
            fin.Tag = 0
            reginit() 'init the registry
        Else
            fin.Tag = fin.Tag + 1
        End If
    End Sub

    Public Sub reginit()
        'check registry
        Dim base As String = "Software\CoreGUI\"
        Dim keys() As String = {"aps", "autostart", "events", "inf", "inst", "programs", "programs\AutomaticUpdates", "programs\bstrap", "programs\coresettings", "programs\f1", "programs\fmgrv2", "programs\OnlineUpdates", "programs\sowarn", "programs\tasklistz", "wallpapers"}
        For i = 0 To keys.Length - 1
            ' OpenSubKey opens the key read-only and returns Nothing when the key is absent, which
            ' is the only case that leads to creation.
            Dim key = My.Computer.Registry.CurrentUser.OpenSubKey(base & keys(i))
            If key Is Nothing Then
                miniICEngine.log("reinit: Non-existant key: " & keys(i))
                If miniICEngine.createConfigKey(base & keys(i)) = True Then
                    miniICEngine.log("reinit: key creation success: " & keys(i))
                Else
                    miniICEngine.log("reinit: key creation failure: " & keys(i) & ". Please see the log for further details.")
                End If
                ' Only created keys advance the bar, 6 each. All 15 missing would give 90.
                ProgressBar1.Increment(6)
            Else
                ' The handle is only needed to prove the key exists, so it is released at once.
                key.Close()
                miniICEngine.log("reinit: key success: " & keys(i))
            End If
        Next
        ' Whatever number of keys was created, this fills the bar to Maximum.
        ProgressBar1.Increment(ProgressBar1.Maximum - ProgressBar1.Value) 'align the progressbar.
        ' A default is written only when readConfig returns False. An existing value is left
        ' alone, so rerunning reginit does not overwrite settings.
        If miniICEngine.readConfig("programs\f1", "aot") = False Then
            miniICEngine.log("Updating configuration for F1: AOT...")
            If miniICEngine.writeConfig("programs\f1", "aot", 0, Microsoft.Win32.RegistryValueKind.DWord) = True Then
                miniICEngine.log("Updating configuration for F1: AOT...complete!")
            Else
                miniICEngine.log("Updating configuration for F1: AOT...failed!")
            End If
        Else
        End If
        ' ProgressBar2 gets three fixed steps of 15, then is filled by the remainder at the end.
        ProgressBar2.Increment(15)
        If miniICEngine.readConfig("inf", "disVM") = False Then
            miniICEngine.log("Updating configuration for inf\disVM...")
            If miniICEngine.writeConfig("inf", "disVM", 0, Microsoft.Win32.RegistryValueKind.DWord) = True Then
                miniICEngine.log("Updating configuration for inf\disVM...complete!")
            Else
                miniICEngine.log("Updating configuration for inf\disVM...failed!")
            End If
        Else
        End If
        ProgressBar2.Increment(15)
        If miniICEngine.readConfig("inf", "f1ops") = False Then
            ' These two writes ignore success or failure and log nothing.
            If miniICEngine.writeConfig("inf", "f1ops", "1", Microsoft.Win32.RegistryValueKind.String) = True Then
            Else
            End If
        Else
        End If
        If miniICEngine.readConfig("programs\sowarn", "policy") = False Then
            If miniICEngine.writeConfig("programs\sowarn", "policy", "0", Microsoft.Win32.RegistryValueKind.DWord) = True Then
            Else
            End If
        Else
        End If
        ProgressBar2.Increment(15)
        If miniICEngine.readConfig("programs\AutomaticUpdates", "DisableChecker") = False Then
            miniICEngine.log("Updating configuration for F1: AUPD...")
            If miniICEngine.writeConfig("programs\AutomaticUpdates", "DisableChecker", 0, Microsoft.Win32.RegistryValueKind.DWord) = True Then
                miniICEngine.log("Updating configuration for programs\AutomaticUpdates...complete!")
            Else
                miniICEngine.log("Updating configuration for programs\AutomaticUpdates...failed!")
            End If
        Else
        End If
        ProgressBar2.Increment(ProgressBar2.Maximum - ProgressBar2.Value)
        ' fout starts only after all registry work is done, so the form closes only after it.
        fout.Start()
    End Sub

    Private Sub fout_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fout.Tick
        If fout.Tag = 2 Then
            fout.Stop()
            fout.Tag = 0
            Me.Close()
        Else
            fout.Tag = fout.Tag + 1
        End If
    End Sub

    Private Sub reinit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Setting Location here overrides the CenterScreen start position set in the designer; Manual
        ' keeps it where the start position is applied only after Load, as Mono does.
        Me.StartPosition = FormStartPosition.Manual
        ' The form opens exactly over initsetup.
        Me.Location = initsetup.Location
        fin.Start()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Each tick adds one more dot, so the label grows for as long as the form is open.
        Label2.Text = Label2.Text & "."
    End Sub
End Class
