' Stand-in for Excel automation: a Range is a block of a Worksheet starting at one cell. Item(row,
' col), the default, is the cell at that offset (from 1): reading gives that cell as a Range,
' writing sets its value. Value reads and writes the first cell. Rows.Count is the number of rows.
Public Class Range
    Private ReadOnly sheet As Worksheet
    Private ReadOnly top As Integer
    Private ReadOnly left As Integer
    Private ReadOnly rowCount As Integer

    Friend Sub New(ByVal sheet As Worksheet, ByVal top As Integer, ByVal left As Integer, ByVal rowCount As Integer)
        Me.sheet = sheet
        Me.top = top
        Me.left = left
        Me.rowCount = rowCount
    End Sub

    Default Public Property Item(ByVal row As Integer, ByVal col As Integer) As Object
        Get
            Return New Range(sheet, top + row - 1, left + col - 1, 1)
        End Get
        Set(ByVal v As Object)
            sheet.Value(top + row - 1, left + col - 1) = v
        End Set
    End Property

    Public Property Value As Object
        Get
            Return sheet.Value(top, left)
        End Get
        Set(ByVal v As Object)
            sheet.Value(top, left) = v
        End Set
    End Property

    Public ReadOnly Property Rows As Rows
        Get
            Return New Rows(rowCount)
        End Get
    End Property
End Class

' Stand-in for Excel automation: the rows of a Range; only their count is used.
Public Class Rows
    Public ReadOnly Property Count As Integer

    Friend Sub New(ByVal count As Integer)
        Me.Count = count
    End Sub
End Class
