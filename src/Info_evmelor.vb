''' <summary>
''' Holds no code. The image and text are loaded from resources in InitializeComponent.
''' </summary>
Public Class Info_evmelor

End Class
