' Grid formatter that turns a 0/1 code in column 1 into a text label in column 2, paints the
' foreground of rows labelled "未入库" red, and sets fixed column widths that hide the first two
' columns.
Imports MyControl.DataGridFormat
Imports MyControl.CurrencyManagerDG
Imports System.Data.SqlClient
Public Class DepotInfoDG
    Inherits MyControl.DataGridFormat
    Public Sub New(ByVal dg As DataGrid)
        MyBase.New(dg)
    End Sub
    Public Overrides Sub FormatGridCells(ByVal sender As Object, ByVal e As MyControl.DataGridFormatCellEventArgs)
        Try
            Dim ConfirmView As String
            Dim i As Object
            Dim str As String
            For i = 0 To grid.VisibleColumnCount - 1
                ' Once a row's code is rewritten to 2, later passes and later paints find neither
                ' 0 nor 1, so the label is written only the first time.
                str = Trim(CStr(grid.Item(e.Row, 1)))
                If str = "0" Then
                    grid.Item(e.Row, 1) = 2
                    grid.Item(e.Row, 2) = "未入库"
                ElseIf str = "1" Then
                    grid.Item(e.Row, 1) = 2
                    grid.Item(e.Row, 2) = "已入库"
                End If
            Next
            For i = 0 To CType(grid.DataSource, DataTable).Rows.Count - 1
                ConfirmView = Trim(CStr(grid.Item(e.Row, 2)))
                ' Only this label changes the row's brush; other rows keep the default.
                If ConfirmView = "未入库" Then
                    e.ForeBrush = Brushes.Red
                End If
            Next
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub
    Public Overrides Function tshander(ByVal ts As DataGridTableStyle) As Object
        Try
            ' The table style needs at least 11 column styles; otherwise indexing fails, the
            ' message box shows and the function returns Nothing.
            ts.GridColumnStyles(0).Width = 0
            ts.GridColumnStyles(1).Width = 0
            ts.GridColumnStyles(2).Width = 60
            ts.GridColumnStyles(3).Width = 100
            ts.GridColumnStyles(4).Width = 100

            ts.GridColumnStyles(5).Width = 80
            ts.GridColumnStyles(6).Width = 60
            ts.GridColumnStyles(7).Width = 60
            ts.GridColumnStyles(8).Width = 60
            ts.GridColumnStyles(9).Width = 60
            ts.GridColumnStyles(10).Width = 160
            tshander = ts
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Function
End Class
