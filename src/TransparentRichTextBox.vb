''' <summary>
''' A RichTextBox drawn with a transparent background, so the page behind it shows through.
''' </summary>
Public Class TransparentRichTextBox
    Inherits RichTextBox

    Public Sub New()
        Me.SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        Me.BackColor = Color.Transparent
    End Sub
End Class
