''' <summary>
''' Karton size window for a 90 x 26 x 16 mm box.
''' </summary>
Public Class Mtx90x26x16
    Inherits Karton

    Public Sub New()
        MyBase.New(90, 26, 16)
    End Sub

End Class
