''' <summary>
''' Constructing this form does nothing beyond calling InitializeComponent.
''' </summary>
Public Class Form2

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
