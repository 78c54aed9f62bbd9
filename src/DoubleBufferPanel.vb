''' <summary>
''' A Panel that paints double-buffered, so the dial and the traces redrawn on every read do not flicker.
''' </summary>
Public Class DoubleBufferPanel
    Inherits Panel

    Public Sub New()
        DoubleBuffered = True
        ResizeRedraw = True
    End Sub
End Class
