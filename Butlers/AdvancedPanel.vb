''' <summary>
''' A panel that draws a border of BorderColor around its client area, BorderThick pixels wide
''' (a zero width draws the thinnest line).
''' </summary>
Public Class AdvancedPanel
    Inherits Panel

    Public Property BorderColor As Color = Color.Orange
    Public Property BorderThick As Integer

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)
        Using pen As New Pen(BorderColor, BorderThick)
            e.Graphics.DrawRectangle(pen, 0, 0, ClientSize.Width - 1, ClientSize.Height - 1)
        End Using
    End Sub

End Class
