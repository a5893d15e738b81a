''' <summary>
''' A GroupBox whose frame is drawn in BorderColor instead of the theme's color.
''' </summary>
Public Class CustomGroupBox
    Inherits GroupBox

    Public Property BorderColor As Color = Color.Black

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        ' The frame runs through the middle of the caption, so its top edge sits half the text
        ' height down and the caption is written over it on the control's own background.
        Dim textSize As Size = TextRenderer.MeasureText(Text, Font)
        Dim top As Integer = textSize.Height \ 2
        Using borderPen As New Pen(BorderColor)
            e.Graphics.DrawRectangle(borderPen, 0, top, Width - 1, Height - top - 1)
        End Using
        Using backBrush As New SolidBrush(BackColor)
            e.Graphics.FillRectangle(backBrush, 6, 0, textSize.Width, textSize.Height)
        End Using
        TextRenderer.DrawText(e.Graphics, Text, Font, New Point(6, 0), ForeColor)
    End Sub
End Class
