''' <summary>
''' The constructor's only step is a call to InitializeComponent.
''' </summary>
Public Class Form3

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
