''' <summary>
''' Public class with no members; its instances carry no state of their own.
''' </summary>
Public Class info_warmtepomp

End Class
