''' <summary>
''' Fixed-size form that, on load, adds a "System Log" button to the dock's second toolbar and
''' removes that same button when it closes. Clicking the button brings the form forward and toggles
''' it between minimized and normal.
''' </summary>
Public Class OngoingThing
    Dim alas As New ToolStripButton
    Public Sub alas_click()
        Me.BringToFront()
        Me.Show()
        ' A minimized form is restored to normal and any other state is minimized, so repeated
        ' clicks alternate.
        If Me.WindowState = FormWindowState.Minimized Then
            Me.WindowState = FormWindowState.Normal
        Else
            Me.WindowState = FormWindowState.Minimized
        End If
    End Sub

    Private Sub OngoingThing_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Errors while removing are swallowed, so closing always goes ahead.
            f1dock.ToolStrip2.Items.Remove(alas)
        Catch ex As Exception

        End Try
    End Sub

    Public Sub InitDockTab()
        Try
            With alas
                .Text = "System Log"
                .DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
                .Tag = "Ongoing Thing"
                .Image = My.Resources.iconframework
                .ImageScaling = ToolStripItemImageScaling.None

            End With
            AddHandler alas.Click, AddressOf alas_click
            f1dock.ToolStrip2.Items.Add(alas)
        Catch ex As Exception
            miniICEngine.log("Error mounting to f1. " + ex.Message.ToString)
        End Try
    End Sub

    Private Sub OngoingThing_Load(sender As Object, e As EventArgs) Handles Me.Load
        InitDockTab()
        ' Setting both limits to the loaded size stops the form from being resized.
        Me.MaximumSize = Me.Size
        Me.MinimumSize = Me.Size
        Me.MaximizeBox = False
    End Sub
End Class
