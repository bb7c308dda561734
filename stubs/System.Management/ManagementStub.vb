' Stand-in for System.Management (WMI), which Mono does not implement. It holds only the members
' that the program calls and answers only "SELECT * FROM Win32_VideoController": one object per
' display controller (PCI class 0x03) that Linux lists under /sys/bus/pci/devices. The environment
' variable WMI_STUB_SYSFS names a folder to read in place of /sys.

Namespace System.Management

    Public Class ManagementObjectSearcher
        Private ReadOnly queryString As String

        Public Sub New(queryString As String)
            Me.queryString = queryString
        End Sub

        Public Function [Get]() As ManagementObjectCollection
            ' System.Management accepts any WQL query. This stub throws NotImplementedException
            ' unless the query text ends with " FROM Win32_VideoController", so a query with a
            ' WHERE clause is refused.
            If Not queryString.EndsWith(" FROM Win32_VideoController", StringComparison.OrdinalIgnoreCase) Then
                Throw New NotImplementedException("The WMI stand-in answers only Win32_VideoController, not: " & queryString)
            End If
            Dim found As New List(Of ManagementBaseObject)
            Dim devices As String = Path.Combine(If(Environment.GetEnvironmentVariable("WMI_STUB_SYSFS"), "/sys"), "bus/pci/devices")
            If Directory.Exists(devices) Then
                Dim slots As String() = Directory.GetDirectories(devices)
                Array.Sort(slots)
                For Each slot As String In slots
                    If read(slot, "class").StartsWith("0x03") Then
                        found.Add(New ManagementBaseObject("Display controller [" & read(slot, "vendor").Substring(2) & ":" &
                                                           read(slot, "device").Substring(2) & "] at " & Path.GetFileName(slot)))
                    End If
                Next
            End If
            Return New ManagementObjectCollection(found)
        End Function

        Private Shared Function read(slot As String, name As String) As String
            Return File.ReadAllText(Path.Combine(slot, name)).Trim()
        End Function
    End Class

    Public Class ManagementObjectCollection
        Private ReadOnly items As List(Of ManagementBaseObject)

        Friend Sub New(items As List(Of ManagementBaseObject))
            Me.items = items
        End Sub

        Public Function GetEnumerator() As ManagementObjectEnumerator
            Return New ManagementObjectEnumerator(items.GetEnumerator())
        End Function

        Public NotInheritable Class ManagementObjectEnumerator
            Implements IDisposable
            Private inner As List(Of ManagementBaseObject).Enumerator

            Friend Sub New(inner As List(Of ManagementBaseObject).Enumerator)
                Me.inner = inner
            End Sub

            Public Function MoveNext() As Boolean
                Return inner.MoveNext()
            End Function

            Public ReadOnly Property Current As ManagementBaseObject
                Get
                    Return inner.Current
                End Get
            End Property

            Public Sub Dispose() Implements IDisposable.Dispose
            End Sub
        End Class
    End Class

    Public Class ManagementBaseObject
        Private ReadOnly name As String

        Friend Sub New(name As String)
            Me.name = name
        End Sub

        ' Win32_VideoController's "Name"; WMI property names are not case-sensitive.
        Default Public ReadOnly Property Item(propertyName As String) As Object
            Get
                If String.Equals(propertyName, "Name", StringComparison.OrdinalIgnoreCase) Then Return name
                ' An unknown property throws NotImplementedException here, where System.Management
                ' throws a ManagementException.
                Throw New NotImplementedException("The WMI stand-in has no property " & propertyName)
            End Get
        End Property
    End Class
End Namespace
