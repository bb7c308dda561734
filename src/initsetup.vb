''' <summary>
''' Startup form that runs in two phases paced by Timer1. The first time the timer fires, the dock
''' is prepared; the second time, reinit opens and this form closes. hasDockPrepared chooses the
''' phase, and prepDock restarts the timer to reach the second.
''' </summary>
Public Class initsetup
    Dim hasDockPrepared As Boolean = False
    Public Sub setStatus(stat As String)
        Me.Label1.Text = stat
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Tag counts ticks. Any value other than 1 adds progress and increments the count, so
        ' starting from 0 one tick waits and the phase runs on the next.
        If Me.Timer1.Tag = 1 Then
            Timer1.Stop()
            ' The count is reset so the restarted timer waits one tick again.
            Me.Timer1.Tag = 0
            If hasDockPrepared = True Then
                startSetup()
            Else
                prepDock()
            End If
        Else
            Me.Label1.Text = "Preparing, please wait..."
            ProgressBar1.Increment(10)
            Me.Timer1.Tag = Me.Timer1.Tag + 1
        End If
    End Sub

    Private Sub initsetup_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub

    Public Sub prepDock()
        setStatus("Starting OngoingThing...")
        OngoingThing.Show()
        OngoingThing.WindowState = FormWindowState.Minimized
        ProgressBar1.Increment(10)
        setStatus("Starting the clock...")
        f1dock.clockhost.Start()
        ProgressBar1.Increment(10)
        setStatus("Starting the batman...")
        f1dock.batman.Start()
        ProgressBar1.Increment(10)
        setStatus("Initialising the dock...")
        ProgressBar1.Increment(10)
        f1dock.resChecker.Start()
        f1dock.netchecker.Start()
        Dim my_y, my_w As Integer
        ' The dock spans the full screen width, is 40 pixels high and sits at the bottom. A
        ' 1080-high screen gives y = 1040, later shifted to 1045.
        my_y = My.Computer.Screen.Bounds.Height - 40
        my_w = My.Computer.Screen.Bounds.Width
        ProgressBar1.Increment(10)
        f1dock.Location = New Point(0, my_y)
        f1dock.Size = New Size(my_w, 40)
        f1dock.ToolStrip1.Size = f1dock.Size
        f1dock.TopMost = True
        f1dock.BringToFront()
        f1dock.Location = New Point(f1dock.Location.X, f1dock.Location.Y + 5)

        ProgressBar1.Increment(10)

        ' The maximum size locks the dock to the size just computed.
        f1dock.MaximumSize = New Size(f1dock.Size.Width, f1dock.Size.Height)
        f1dock.TableLayoutPanel1.MaximumSize = New Size(f1dock.Size.Width, 100)

        f1dock.Show()
        ProgressBar1.Increment(10)
        hasDockPrepared = True
        setStatus("Starting setup...")
        Timer1.Start()
    End Sub

    Public Sub startSetup()
        reinit.Show()
        Me.Close()
    End Sub
End Class
