Imports Microsoft.Win32

''' <summary>Job 2: reinit's registry set-up through miniICEngine.</summary>
Public Class RegistryTests
    ''' <summary>
    ''' OpenSubKey gives Nothing for a missing key, so this helper needs the key to exist; GetValue
    ''' gives Nothing for a missing value.
    ''' </summary>
    Private Shared Function Value(key As String, name As String) As Object
        Using k = Registry.CurrentUser.OpenSubKey("Software\CoreGUI\" & key)
            Return k.GetValue(name)
        End Using
    End Function

    <Fact>
    Public Sub SetUpCreatesKeysAndDefaultsAndKeepsAUsersValue()
        UiThread.Run(
            Sub()
                ' False makes a missing tree no error, so set-up starts from an empty
                ' Software\CoreGUI.
                Registry.CurrentUser.DeleteSubKeyTree("Software\CoreGUI", False)
                Using setup As New reinit
                    setup.reginit()
                    ' Both bars are full once reginit returns, showing every step ran.
                    Assert.Equal(setup.ProgressBar1.Maximum, setup.ProgressBar1.Value)
                    Assert.Equal(setup.ProgressBar2.Maximum, setup.ProgressBar2.Value)
                End Using
                Assert.Contains("reinit: key creation success: programs\tasklistz", LogText)
                Assert.NotNull(Registry.CurrentUser.OpenSubKey("Software\CoreGUI\wallpapers"))
                ' DWord defaults come back as Integer 0, while f1ops is stored as the string "1".
                Assert.Equal(0, Value("programs\f1", "aot"))
                Assert.Equal(0, Value("inf", "disVM"))
                Assert.Equal("1", Value("inf", "f1ops"))
                Assert.Equal(0, Value("programs\sowarn", "policy"))
                Assert.Equal(0, Value("programs\AutomaticUpdates", "DisableChecker"))

                ' A user's change to aot made before the second run must survive it. The second
                ' run must report existing keys as found, never as missing.
                Using k = Registry.CurrentUser.OpenSubKey("Software\CoreGUI\programs\f1", True)
                    k.SetValue("aot", 1, RegistryValueKind.DWord)
                End Using
                Dim before = LogText.Length
                Using setup As New reinit
                    setup.reginit()
                End Using
                Assert.Equal(1, Value("programs\f1", "aot"))
                Assert.Contains("reinit: key success: wallpapers", LogText.Substring(before))
                Assert.DoesNotContain("Non-existant key", LogText.Substring(before))
            End Sub)
    End Sub
End Class
