''' <summary>
''' Lays out the screens' rows of units: a title on the left, then one cell a unit.
''' </summary>
Module UnitRows
    ''' <summary>
    ''' The form's controls series & first to series & (first + count - 1), named as their fields.
    ''' </summary>
    Function Series(Of T As Control)(ByVal form As Form, ByVal name As String, ByVal first As Integer, ByVal count As Integer) As T()
        Dim cells(count - 1) As T
        For k = 0 To count - 1
            cells(k) = form.GetType().GetProperty(name & (first + k), BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.IgnoreCase).GetValue(form, Nothing)
            cells(k).Name = name & (first + k)
        Next
        Return cells
    End Function

    ''' <summary>
    ''' Places title and cells in a row at y inside box; with number, the cells show number, number + 1 and on;
    ''' with text, each shows text.
    ''' </summary>
    Sub Row(ByVal box As Control, ByVal y As Integer, ByVal cell As Size, ByVal title As Label, ByVal titleText As String, ByVal cells() As Control, Optional ByVal number As Integer = 0, Optional ByVal text As String = Nothing)
        title.Text = titleText
        title.TextAlign = ContentAlignment.MiddleRight
        title.SetBounds(2, y, 78, Math.Min(cell.Height, 22))
        box.Controls.Add(title)
        For k = 0 To cells.Length - 1
            cells(k).SetBounds(84 + k * (cell.Width + 4), y, cell.Width, cell.Height)
            If TypeOf cells(k) Is Label Then CType(cells(k), Label).TextAlign = ContentAlignment.MiddleCenter
            If number > 0 Then cells(k).Text = number + k
            If text IsNot Nothing Then cells(k).Text = text
            box.Controls.Add(cells(k))
        Next
    End Sub
End Module
