' Builds the form by calling InitializeComponent from its constructor, and does nothing more.
Partial Public Class Form6

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
