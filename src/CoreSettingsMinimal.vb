Imports System.Management
Imports Microsoft.Win32
Imports System.Drawing.Text
Imports System.Windows.Forms.AxHost
Imports System.Net.NetworkInformation
Imports System.Net
Imports System.Runtime.InteropServices.Marshal
Imports System.Runtime.InteropServices

Partial Public Class CoreSettingsMinimal
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Opens an AppCrash window from the shared UnsignedAppCrashTag and unsignedAppCrashLog values,
    ''' so callers must set both first, as Button4_Click does.
    ''' </summary>
    Sub unsignedCrash()
        Dim c As New AppCrash
        c.Tag = UnsignedAppCrashTag
        c.TextBox1.Text = unsignedAppCrashLog
        c.Show()
        Exit Sub
    End Sub

    ''' <summary>
    ''' Returns True or False from the file-system check; if the check throws, it logs the message
    ''' through cs and returns False, so a failure looks the same as a missing file.
    ''' </summary>
    Function CheckFileExists(ByVal PathToFile As String)
        Try

            If My.Computer.FileSystem.FileExists(PathToFile.ToString) Then
                Return True
            Else
                Return False
            End If

        Catch ex As Exception
            cs("[CoreSettings] [AppCrash] Whilst checking for file " & PathToFile.ToString & " the following error occurred: " & ex.Message.ToString)
            Return False
        End Try
    End Function

    Private Sub TabDisplay_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabDisplay.Enter

        Dim cl As String = "[CoreSettings] [DisplaySettings] "
        log(cl & "DisplaySettings is starting. Please wait while gathering information...")
        log(cl & "Display 1 (default) Resolution....")
        ' Bounds of the primary screen only; for example, 1920 and 1080 give "1920x1080" in
        ' curres.
        Dim screenWidth As Integer = My.Computer.Screen.Bounds.Width
        Dim screenHeight As Integer = My.Computer.Screen.Bounds.Height
        log(cl & "Computing value.")
        curres.Text = screenWidth & "x" & screenHeight
        log(cl & "Done.")
        GroupBox1.Text = "Current Primary Display Resolution on " & My.Computer.Screen.DeviceName.ToString
        log(cl & "Detecting Graphics cards. Please wait...")
        ' Queries WMI for every Win32_VideoController and appends each adapter's name on its own
        ' line under the heading.
        Dim query = New ManagementObjectSearcher("SELECT * FROM Win32_VideoController")
        ' Resetting the text here stops names from piling up each time the tab is entered again.
        disapt.Text = "Currently installed display adapters"
        For Each item As ManagementBaseObject In query.Get()
            disapt.Text = disapt.Text & Environment.NewLine & item("name").ToString
            log(cl & "Detect GPU...")
        Next
        log(cl & "Complete")
        log(cl & "Done, updating Curstop...")


        log(cl & "Complete.")

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ' Starts ipconfig with /flushdns; if the process cannot start, the crash window opens
            ' with the tag "CoreSettings".
            Process.Start("ipconfig", "/flushdns")
        Catch ex As Exception
            UnsignedAppCrashTag = "CoreSettings"
            unsignedAppCrashLog = "Failed to flush DNS settings"
            unsignedCrash()
        End Try
    End Sub
    ''' <summary>
    ''' Adds the "[CoreSettings] " prefix; called with no argument, it logs "[CoreSettings] . . .".
    ''' </summary>
    Public Sub cs(Optional op As String = ". . .")
        log("[CoreSettings] " & op)
    End Sub

    ''' <summary>
    ''' Runs when the dock button is clicked: a minimized window is restored to Normal, and any
    ''' other state minimizes it. BringToFront and Show come first so a hidden window can still
    ''' appear.
    ''' </summary>
    Public Sub alas_click()
        Me.BringToFront()
        Me.Show()
        If Me.WindowState = FormWindowState.Minimized Then
            Me.WindowState = FormWindowState.Normal
        Else
            Me.WindowState = FormWindowState.Minimized

        End If
        Exit Sub

    End Sub

    ''' <summary>
    ''' One dock button per window, as the System Log has; it is added on load and removed on closing.
    ''' </summary>
    Private Sub CoreSettingsMinimal_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Name and version are joined with no separator.
        produinfo.Text = f1dock.appname & f1dock.appver
        branchversion.Text = f1dock.apptyp & " (" & f1dock.appcodename & ")"
        ' Sets the button's text to the section the window opens on.
        switchSetTab("Main Menu")
        Try
            With alas
                .DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
                .Image = My.Resources.coreguiicon
                ' The icon is drawn at its own size instead of being scaled to the strip.
                .ImageScaling = ToolStripItemImageScaling.None
            End With
            ' If anything here throws, the error is logged and the window still loads without a
            ' dock button.
            AddHandler alas.Click, AddressOf alas_click
            f1dock.ToolStrip2.Items.Add(alas)
        Catch ex As Exception
            cs("Error mounting to f1. " + ex.Message.ToString)
        End Try
    End Sub

    Private Sub CoreSettingsMinimal_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Any failure to remove the button is ignored, so closing is never blocked.
            f1dock.ToolStrip2.Items.Remove(alas)
        Catch ex As Exception

        End Try
    End Sub

End Class
