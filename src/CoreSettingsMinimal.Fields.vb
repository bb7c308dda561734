' Holds a Windows Forms form's fields with their starting values, builds the form through
' InitializeComponent in the constructor, and frees the designer component container before the
' base form is disposed.
Partial Public Class CoreSettingsMinimal
    Inherits System.Windows.Forms.Form

    Public UnsignedAppCrashTag As String = "F1 runtime Application"
    Public unsignedAppCrashLog As String = "An error occurred but the exception was not received."
    Public secmate As Integer = 0
    Dim alas As New ToolStripButton
    Dim storedupdate5 as string = "nothing"
    Public isMultiThreadedModeEnabled As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placed in Finally so the base form is still disposed even if disposing the component
            ' container throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
