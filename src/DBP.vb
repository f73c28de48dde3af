''' <summary>
''' A double-buffered Panel, so the frames and their background images draw without flicker.
''' </summary>
Public Class DBP
    Inherits Panel

    Public Sub New()
        Me.DoubleBuffered = True
    End Sub
End Class
