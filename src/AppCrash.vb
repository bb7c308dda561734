''' <summary>
''' Shows a crash log. The caller sets Tag to the name of the part that failed and TextBox1 to its
''' log before showing the window.
''' </summary>
Public Class AppCrash
    Private Sub AppCrash_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Text = "AppCrash: " & Me.Tag
    End Sub
End Class
