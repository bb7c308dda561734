' Runs a toolbar form across the bottom of the screen and keeps its status items current from
' timers: battery level, clock, network reachability and screen resolution. Each Tick handler
' reads system state and writes it into a ToolStrip item's text and image. checknetcon also stores
' its result in the public netstat string. resChecker only lays the form out again when the
' resolution string differs from curscreenres, and since that field starts unset, its first tick
' always does so.
Imports System.Management
Public Class f1dock
    Declare Function ShowWindow Lib "user32" Alias "ShowWindow" (ByVal hWnd As Integer, ByVal nCmdShow As Integer) As Integer
    Public isdevmode As Boolean = True
    Public guestaccount = False
    Public appname = "Core-GUI "
    Public appver = "V1.2.4 [V123703]"
    Public apptyp = "Installation Environment"
    Public appcodename = "Neptune"
    Public disableIE As Boolean = False
    Public appopacit As Double = 1
    Public curres As String = ""
    Public curscreenres As String
    Public basedir As String = "C:\cgui\"
    ''' <summary>
    ''' Built from basedir's initial value when the form is constructed, so assigning basedir later
    ''' leaves this path unchanged.
    ''' </summary>
    Public ModularityAppsDir As String = basedir & "apps\"
    Public UnsignedAppCrashTag As String = "F1 runtime Application"
    Public unsignedAppCrashLog As String = "An error occurred but the exception was not received."
    Public isVM = False
    Public tStop As Integer = 0
    Public curdocks As New List(Of String)
    Public showAppsOnTaskbar As Boolean = False
    Public privatebuild As Boolean = True
    Public LOGGINGMODE As Boolean = True
    Public useDockPolicy As Boolean = False
    Public DefaultPolicyLocation As String = "c:\cgui\programs\f1\dock\policy\dock.conf"
    Public resourcepacklocation As String = "C:\cgui\"
    Dim CGUIUPDDOCKICON As New ToolStripButton
    Public IsSOWARNenabled As Boolean = False
    Public netstat As String
    Dim batsync As Windows.Forms.PowerStatus ' psu
    Dim batIsCharging As Boolean = False 'expected
    Dim batstat As Integer = 100 'expected battery status
    Dim mtthreadcs As New ToolStripButton 'EXPECTED button :p
    Dim usew8men As Boolean = False
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Dim answer As DialogResult = MsgBox("Are you sure you want to quite CoreGUI Installation Environment?", MsgBoxStyle.YesNoCancel, "Quit CoreGUI")
        ' Only Yes quits, and End stops the process at once without closing forms. No, Cancel or
        ' closing the box just brings the dock back to the front.
        If answer = DialogResult.Yes Then
            End
        Else
            Me.BringToFront()
        End If
    End Sub

    Private Sub applauncher_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub CoreGUISettingsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CoreGUISettingsToolStripMenuItem.Click
        CoreSettingsMinimal.Show()

    End Sub

    Private Sub applauncher_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles applauncher.Click


    End Sub

    Private Sub batman_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles batman.Tick
        Try
            batsync = SystemInformation.PowerStatus
            ' BatteryLifePercent is a fraction from 0 to 1, so 0.42 becomes 42 once it is scaled
            ' and stored as an Integer.
            batstat = batsync.BatteryLifePercent * 100
            ' Checked from lowest to highest band. For example, 42 fails the under-20 and under-40
            ' tests and gets the half icon, and 85 falls through to bat70. A value above 100
            ' matches no branch and keeps the previous image.
            If batstat = 100 Then
                batmon.Image = My.Resources.batfull
            Else
                If batstat < 20 Then
                    batmon.Image = My.Resources.batred
                Else
                    If batstat < 40 Then
                        batmon.Image = My.Resources.batorange
                    Else
                        If batstat < 60 Then
                            batmon.Image = My.Resources.bathalf
                        Else
                            If batstat < 100 Then
                                batmon.Image = My.Resources.bat70
                            End If
                        End If
                    End If
                End If
            End If
            If batsync.PowerLineStatus = PowerLineStatus.Online Then
                batIsCharging = True
                batmon.Text = "Battery: Charging, " & batstat & "%"
            Else
                batIsCharging = False
                ' BatteryLifeRemaining is in seconds, and the library reports -1 when the estimate
                ' is unknown, which shows as "-1s left".
                Dim s As Double = batsync.BatteryLifeRemaining
                batmon.Text = "Battery: " & batstat & "%" & Environment.NewLine & s & "s left"

            End If
        Catch ex As Exception
            errorHandler("f1dock/batman", "An exception was called whilst updating the battery status: " & ex.Message.ToString)
        End Try
    End Sub

    Private Sub clockhost_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles clockhost.Tick
        Try
            crtm.Text = Now
        Catch ex As Exception
            ' Stopping the timer first means a failing clock reports once, not on every tick, and
            ' the clock stays frozen afterwards.
            clockhost.Stop()
            errorHandler("f1dock/clockhost", "An exception was called whilst updating the clock: " & ex.Message.ToString)
        End Try
    End Sub

    Private Sub netchecker_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles netchecker.Tick
        checknetcon()
    End Sub
    Public Sub checknetcon()
        Try
            ' An available network only means some adapter is connected, so the ping below tells a
            ' working internet link apart from a local-only one.
            If My.Computer.Network.IsAvailable = True Then

                ' This ping blocks the UI thread until it returns. A host that can't be resolved or
                ' reached counts as no internet; any other exception is swallowed, which leaves the
                ' label, icon and netstat unchanged.
                Dim online As Boolean = False
                Try
                    online = My.Computer.Network.Ping("www.google.com")
                Catch ex As Exception When TypeOf ex Is Net.Sockets.SocketException OrElse TypeOf ex.InnerException Is Net.Sockets.SocketException
                End Try
                If online = True Then
                    curnet.Text = "Internet"
                    curnet.Image = My.Resources.GoodNetworkConnection1
                    netstat = "Connected"
                Else
                    curnet.Text = "Connected, No Internet"
                    curnet.Image = My.Resources.LocalNetworkConnection1
                    netstat = "Local"
                End If

            Else
                curnet.Text = "Not Connected"
                curnet.Image = My.Resources.NoNetworkAdapter
                netstat = "Not Connected"
            End If

        Catch ex As Exception

        End Try

    End Sub

    Private Sub resChecker_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles resChecker.Tick
        Dim screenres As String = My.Computer.Screen.Bounds.Width & "x" & My.Computer.Screen.Bounds.Height
        ' The comparison uses the "WxH" string, so a tick with no resolution change leaves the
        ' form's position and size alone.
        If curscreenres = screenres Then

        Else
            curscreenres = screenres
            log("[" & My.Application.Info.AssemblyName & "] [F1] ")
            ' The form is 40 pixels tall but placed 37 above the bottom edge, so its last 3 pixels
            ' fall off screen. At 1920x1080 it sits at (0, 1043) with size 1920x40.
            Dim scheight As Integer : scheight = My.Computer.Screen.Bounds.Height - 37
            Dim scwidth As Integer : scwidth = My.Computer.Screen.Bounds.Width
            Me.Location = New Point(0, scheight)
            Me.Size = New Size(scwidth, 40)
            ' The ToolStrip is resized to match the form so it keeps spanning the full new width.
            ToolStrip1.Size = Me.Size
            curscrnres.Text = screenres
        End If
    End Sub
    Private Sub f1dock_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
