' Builds the form by calling InitializeComponent from its constructor, with no other logic.
Partial Public Class Form5
    Dim t As Integer

    Public Sub New()
        InitializeComponent()
    End Sub
End Class
