''' <summary>
''' Karton size window for a 150 x 50 x 25 mm box.
''' </summary>
Public Class Flm150x50x25
    Inherits Karton

    Public Sub New()
        MyBase.New(150, 50, 25)
    End Sub

End Class
