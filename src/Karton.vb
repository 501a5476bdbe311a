''' <summary>
''' Size window: draws, to scale in millimetres, the flat cut-out of a box (Karton) of
''' length x width x height. It opens as a child of the main window.
''' </summary>
Public Class Karton
    Inherits System.Windows.Forms.Form

    ' Margin around the cut-out, in mm.
    Private Const Rand As Single = 10

    Private ReadOnly Länge, Breite, Höhe As Single

    Public Sub New(ByVal l As Single, ByVal b As Single, ByVal h As Single)
        Länge = l
        Breite = b
        Höhe = h
        Me.Text = String.Format("Karton {0}x{1}x{2} mm", l, b, h)
        Me.BackColor = Color.White
        Me.MdiParent = Form1
        Using g As Graphics = Me.CreateGraphics()
            Me.ClientSize = Size.Ceiling(New SizeF(InPixel(g, l + 2 * h + Rand, 2 * b + 2 * h + Rand)))
        End Using
    End Sub

    ''' <summary>
    ''' The parts of the cut-out in mm: the long side above the bottom, the end left of it, the
    ''' bottom, the end right of it, the long side below it and the lid below that.
    ''' </summary>
    Public Function Zuschnitt() As RectangleF()
        Return New RectangleF() {
            New RectangleF(Höhe, 0, Länge, Höhe),
            New RectangleF(0, Höhe, Höhe, Breite),
            New RectangleF(Höhe, Höhe, Länge, Breite),
            New RectangleF(Höhe + Länge, Höhe, Höhe, Breite),
            New RectangleF(Höhe, Höhe + Breite, Länge, Höhe),
            New RectangleF(Höhe, 2 * Höhe + Breite, Länge, Breite)}
    End Function

    ''' <summary>
    ''' Converts a point of the cut-out, in mm from its top left corner, into pixels of g.
    ''' </summary>
    Private Shared Function InPixel(ByVal g As Graphics, ByVal x As Single, ByVal y As Single) As PointF
        Return New PointF((Rand + x) * g.DpiX / 25.4F, (Rand + y) * g.DpiY / 25.4F)
    End Function

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)
        Dim teile As RectangleF() = Zuschnitt()
        e.Graphics.PageUnit = GraphicsUnit.Millimeter
        e.Graphics.TranslateTransform(Rand, Rand)
        Using stift As New Pen(Color.Black, 0)
            e.Graphics.DrawRectangles(stift, teile)
        End Using
        ' The measures are placed in pixels: Mono's GDI+ does not scale a text's position to the page unit.
        e.Graphics.ResetTransform()
        e.Graphics.PageUnit = GraphicsUnit.Pixel
        e.Graphics.DrawString("Höhe " & Höhe & " mm", Me.Font, Brushes.Black, InPixel(e.Graphics, teile(0).X, teile(0).Y))
        e.Graphics.DrawString("Länge " & Länge & " mm" & vbCrLf & "Breite " & Breite & " mm", Me.Font, Brushes.Black, InPixel(e.Graphics, teile(2).X, teile(2).Y))
    End Sub

End Class
