''' <summary>
''' The program's log, shown in the System Log (OngoingThing), and its configuration under the
''' current user's registry key Software\CoreGUI\. A failure is logged and gives False; nothing is
''' thrown to the caller.
''' </summary>
Public Module miniICEngine
    ' The same base that reinit.reginit creates its keys under.
    Private Const configBase As String = "Software\CoreGUI\"

    Public Sub log(message As String)
        OngoingThing.LogBox.AppendText(Environment.NewLine & message)
    End Sub

    Public Sub errorHandler(source As String, message As String)
        log("[Error] [" & source & "] " & message)
    End Sub

    Public Function createConfigKey(path As String) As Boolean
        Try
            My.Computer.Registry.CurrentUser.CreateSubKey(path).Close()
            Return True
        Catch ex As Exception
            errorHandler("miniICEngine/createConfigKey", "Unable to create " & path & ": " & ex.Message)
            Return False
        End Try
    End Function

    Public Function readConfig(key As String, name As String) As Object
        Try
            Using k = My.Computer.Registry.CurrentUser.OpenSubKey(configBase & key)
                If k Is Nothing Then Return False
                Return k.GetValue(name, False)
            End Using
        Catch ex As Exception
            errorHandler("miniICEngine/readConfig", "Unable to read " & key & "\" & name & ": " & ex.Message)
            Return False
        End Try
    End Function

    Public Function writeConfig(key As String, name As String, value As Object, kind As Microsoft.Win32.RegistryValueKind) As Boolean
        Try
            Using k = My.Computer.Registry.CurrentUser.CreateSubKey(configBase & key)
                k.SetValue(name, value, kind)
            End Using
            Return True
        Catch ex As Exception
            errorHandler("miniICEngine/writeConfig", "Unable to write " & key & "\" & name & ": " & ex.Message)
            Return False
        End Try
    End Function
End Module
