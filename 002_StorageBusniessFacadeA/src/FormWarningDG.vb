' Styles a warning grid through the DataGridFormat base. FormatGridCells chooses a text colour for
' each unselected row from the number in column 10. tshander hides column 0, gives columns 1 to 16
' fixed widths and returns the style. Exceptions in either method are shown in a message box and
' swallowed, so tshander then returns Nothing.
Imports MyControl
Public Class FormWarningDG
    Inherits DataGridFormat
    Public Sub New(ByVal dg As System.Windows.Forms.DataGrid)
        MyBase.New(dg)
    End Sub
    Public Overrides Sub FormatGridCells(ByVal sender As Object, ByVal e As DataGridFormatCellEventArgs)
        Try

            Dim CurrentRow As Integer = e.Row
            Dim cur As Integer = 0
            For cur = 0 To grid.VisibleColumnCount - 1

                ' A selected row keeps its default colours, because this check comes before any
                ' brush is chosen.
                If grid.IsSelected(CurrentRow) Then
                    Exit Sub
                End If
                Dim total As String
                total = Trim(grid.Item(CurrentRow, 10))

                ' The text is read as a number: "-3" is red, "12" and "0.5" are olive, and zero
                ' in any written form, or an empty cell, is unchanged.
                If (Val(total) < 0) Then
                    e.ForeBrush = System.Drawing.Brushes.Red
                ElseIf (Val(total) > 0) Then
                    e.ForeBrush = System.Drawing.Brushes.Olive
                End If

            Next

        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub


    Public Overrides Function tshander(ByVal ts As System.Windows.Forms.DataGridTableStyle) As Object
        Try
            ' Only column 0 gets width 0, so it is the only hidden column. If the style has fewer
            ' than 17 columns, the indexer raises an exception, which the catch reports.
            ts.GridColumnStyles(0).Width = 0
            ts.GridColumnStyles(1).Width = 55
            ts.GridColumnStyles(2).Width = 55
            ts.GridColumnStyles(3).Width = 60
            ts.GridColumnStyles(4).Width = 55
            ts.GridColumnStyles(5).Width = 130
            ts.GridColumnStyles(6).Width = 50
            ts.GridColumnStyles(7).Width = 120
            ts.GridColumnStyles(8).Width = 55
            ts.GridColumnStyles(9).Width = 55
            ts.GridColumnStyles(10).Width = 55
            ts.GridColumnStyles(11).Width = 55
            ts.GridColumnStyles(12).Width = 55
            ts.GridColumnStyles(13).Width = 55
            ts.GridColumnStyles(14).Width = 55
            ts.GridColumnStyles(15).Width = 55
            ts.GridColumnStyles(16).Width = 55

            Return ts
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Function
End Class
