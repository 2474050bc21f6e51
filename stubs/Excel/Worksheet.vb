' Stand-in for Excel automation: a Worksheet keeps its filled cells in memory. Cells(row, col)
' reads and writes one cell (rows and columns count from 1); writing Nothing, DBNull or "" empties
' it. UsedRange runs from the first to the last filled row. PrintPreview shows the filled cells in
' a read-only window, with grid lines when PageSetup.PrintGridlines is set, and returns when the
' window is closed (Esc closes it).
Public Class Worksheet
    Private ReadOnly values As New Dictionary(Of Tuple(Of Integer, Integer), Object)

    Public ReadOnly Property PageSetup As New PageSetup

    Public ReadOnly Property Cells As Range
        Get
            Return New Range(Me, 1, 1, 1)
        End Get
    End Property

    Public ReadOnly Property UsedRange As Range
        Get
            If values.Count = 0 Then Return New Range(Me, 1, 1, 1)
            Dim first As Integer = Integer.MaxValue, last As Integer = 0, left As Integer = Integer.MaxValue
            For Each key As Tuple(Of Integer, Integer) In values.Keys
                first = Math.Min(first, key.Item1)
                last = Math.Max(last, key.Item1)
                left = Math.Min(left, key.Item2)
            Next
            Return New Range(Me, first, left, last - first + 1)
        End Get
    End Property

    Public Sub PrintPreview()
        Dim lastRow As Integer = 0, lastCol As Integer = 0
        For Each key As Tuple(Of Integer, Integer) In values.Keys
            lastRow = Math.Max(lastRow, key.Item1)
            lastCol = Math.Max(lastCol, key.Item2)
        Next
        Dim grid As New DataGridView
        grid.Dock = DockStyle.Fill
        grid.ReadOnly = True
        grid.AllowUserToAddRows = False
        grid.AllowUserToDeleteRows = False
        grid.RowHeadersVisible = False
        grid.ColumnHeadersVisible = False
        grid.BackgroundColor = Color.White
        grid.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
        If Not PageSetup.PrintGridlines Then grid.CellBorderStyle = DataGridViewCellBorderStyle.None
        grid.ColumnCount = lastCol
        For r As Integer = 1 To lastRow
            Dim line(lastCol - 1) As Object
            For c As Integer = 1 To lastCol
                Dim v As Object = Value(r, c)
                If v IsNot Nothing Then line(c - 1) = v.ToString()
            Next
            grid.Rows.Add(line)
        Next
        Using preview As New Form
            preview.Text = "打印预览"
            preview.Size = New Size(900, 600)
            preview.StartPosition = FormStartPosition.CenterScreen
            preview.Controls.Add(grid)
            ' Esc closes it, as it closes Excel's preview.
            preview.KeyPreview = True
            AddHandler preview.KeyDown, Sub(sender As Object, e As KeyEventArgs)
                                            If e.KeyCode = Keys.Escape Then preview.Close()
                                        End Sub
            preview.ShowDialog()
        End Using
    End Sub

    Friend Property Value(ByVal row As Integer, ByVal col As Integer) As Object
        Get
            Dim v As Object = Nothing
            values.TryGetValue(Tuple.Create(row, col), v)
            Return v
        End Get
        Set(ByVal v As Object)
            If v Is Nothing OrElse TypeOf v Is DBNull OrElse (TypeOf v Is String AndAlso CStr(v) = "") Then
                values.Remove(Tuple.Create(row, col))
            Else
                values(Tuple.Create(row, col)) = v
            End If
        End Set
    End Property
End Class
