' Styles an order grid through the DataGridFormat base. FormatGridCells colours the text of each
' unselected row by the stock status in column 1. tshander sets fixed column widths on the table
' style it receives and returns that style. Both methods catch any exception, show its description
' in a message box and carry on; tshander then returns Nothing.
Imports MyControl
Public Class FormOrderDG
    Inherits DataGridFormat
    Public Sub New(ByVal dg As System.Windows.Forms.DataGrid)
        MyBase.New(dg)
    End Sub
    Public Overrides Sub FormatGridCells(ByVal sender As Object, ByVal e As MyControl.DataGridFormatCellEventArgs)
        Try

            Dim CurrentRow As Integer = e.Row
            Dim cur As Integer = 0
            For cur = 0 To grid.VisibleColumnCount - 1

                ' A selected row keeps its default colours, because the method leaves before any
                ' brush is set.
                If grid.IsSelected(CurrentRow) Then
                    Exit Sub
                End If
                Dim total As String
                total = Trim(grid.Item(CurrentRow, 1))
                ' Partly and fully received rows get olive and red, and partly and fully shipped
                ' rows get dark goldenrod and crimson. Any other status text leaves the brush
                ' unchanged.
                If (total = "部分已入库") Then
                    e.ForeBrush = System.Drawing.Brushes.Olive
                ElseIf (total = "已全部入库") Then
                    e.ForeBrush = System.Drawing.Brushes.Red
                ElseIf (total = "部分已出库") Then
                    e.ForeBrush = System.Drawing.Brushes.DarkGoldenrod
                ElseIf (total = "已全部出库") Then
                    e.ForeBrush = System.Drawing.Brushes.Crimson
                End If

            Next

        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub


    Public Overrides Function tshander(ByVal ts As System.Windows.Forms.DataGridTableStyle) As Object
        Try
            ' Width 0 hides columns 0, 14 and 15. Column 1, the status column, is not set and
            ' keeps the width the style already had.
            ts.GridColumnStyles(0).Width = 0
            ts.GridColumnStyles(2).Width = 70
            ts.GridColumnStyles(3).Width = 70
            ts.GridColumnStyles(4).Width = 60
            ts.GridColumnStyles(5).Width = 60
            ts.GridColumnStyles(6).Width = 50
            ts.GridColumnStyles(7).Width = 50
            ts.GridColumnStyles(8).Width = 50
            ts.GridColumnStyles(9).Width = 40
            ts.GridColumnStyles(10).Width = 40
            ts.GridColumnStyles(11).Width = 40
            ts.GridColumnStyles(12).Width = 50
            ts.GridColumnStyles(13).Width = 120
            ts.GridColumnStyles(14).Width = 0
            ts.GridColumnStyles(15).Width = 0
            ts.GridColumnStyles(16).Width = 120
            ts.GridColumnStyles(17).Width = 120
            ts.GridColumnStyles(18).Width = 120
            Return ts
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Function
End Class
