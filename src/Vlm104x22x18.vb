''' <summary>
''' Karton size window for a 104 x 22 x 18 mm box.
''' </summary>
Public Class Vlm104x22x18
    Inherits Karton

    Public Sub New()
        MyBase.New(104, 22, 18)
    End Sub

End Class
