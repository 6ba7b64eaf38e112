''' <summary>
''' Public class with no members; its instances hold no data of their own.
''' </summary>
Public Class info_warmtewiel

End Class
