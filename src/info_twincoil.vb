''' <summary>
''' Declares an empty class with no members, fields or handlers of its own.
''' </summary>
Public Class info_twincoil

End Class
