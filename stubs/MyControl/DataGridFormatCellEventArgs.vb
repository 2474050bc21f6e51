' Stand-in for the MyControl grid library: what DataGridFormat.FormatGridCells gets for one painted
' cell. Row is the row being drawn; ForeBrush starts as the grid's text brush and whatever the
' handler leaves in it draws the cell's text.
Public Class DataGridFormatCellEventArgs
    Inherits EventArgs
    Public Row As Integer
    Public ForeBrush As Brush

    Public Sub New(ByVal row As Integer, ByVal foreBrush As Brush)
        Me.Row = row
        Me.ForeBrush = foreBrush
    End Sub
End Class
