''' <summary>
''' TableLayoutPanel that switches on double buffering in its constructor, so the panel repaints
''' with less flicker.
''' </summary>
Public Class DoubleBufferedTableLayoutPanel
    Inherits TableLayoutPanel

    Public Sub New()
        MyBase.New()
        Me.DoubleBuffered = True
    End Sub

End Class
