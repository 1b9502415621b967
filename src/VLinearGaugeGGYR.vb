''' <summary>
''' A vertical gauge: a bar from the bottom up to Value, red in the lowest quarter of the scale,
''' yellow in the second and green above (green, green, yellow, red from the top).
''' </summary>
Public Class VLinearGaugeGGYR
    Inherits Control

    Private gaugeValue As Integer
    Public Property Minimum As Integer = 0
    Public Property Maximum As Integer = 100

    Public Property Value() As Integer
        Get
            Return gaugeValue
        End Get
        Set(ByVal value As Integer)
            gaugeValue = value
            Invalidate()
        End Set
    End Property

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        Dim zones() As Color = {Color.Red, Color.Yellow, Color.Lime, Color.Lime}
        Dim top As Single = (gaugeValue - Minimum) / (Maximum - Minimum)
        For q = 0 To 3
            Dim low As Single = q / 4, high As Single = Math.Min((q + 1) / 4, top)
            If high > low Then
                Using brush As New SolidBrush(zones(q))
                    e.Graphics.FillRectangle(brush, 0, Height * (1 - high), Width, Height * (high - low))
                End Using
            End If
        Next
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Width - 1, Height - 1)
    End Sub
End Class
