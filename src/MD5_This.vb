''' <summary>
''' Declares an empty class with no members and no behaviour.
''' </summary>
Public Class MD5_This

End Class
