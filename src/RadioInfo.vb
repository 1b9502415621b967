''' <summary>
''' One radio node's readings: each Add is one poll's value; Min, Avg (rounded) and Max cover them all.
''' </summary>
Public Class RadioInfo
    Public Min, Max As Integer
    Private count As Integer
    Private sum As Double

    Public Sub Add(ByVal value As Integer)
        If count = 0 OrElse value < Min Then Min = value
        If count = 0 OrElse value > Max Then Max = value
        count += 1
        sum += value
    End Sub

    Public ReadOnly Property Avg() As Integer
        Get
            Return Math.Round(sum / count)
        End Get
    End Property
End Class
