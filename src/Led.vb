''' <summary>
''' A round indicator lamp: a filled circle in Color, repainted whenever Color changes.
''' </summary>
Public Class Led
    Inherits Control

    Private ledColor As Color = Color.Gray

    Public Property Color() As Color
        Get
            Return ledColor
        End Get
        Set(ByVal value As Color)
            ledColor = value
            Invalidate()
        End Set
    End Property

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        e.Graphics.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
        Using brush As New SolidBrush(ledColor)
            e.Graphics.FillEllipse(brush, 1, 1, Width - 3, Height - 3)
        End Using
    End Sub
End Class
