' Gives a grid fixed column widths and hides column 0 with width 0, then returns the style. On an
' exception it shows a message box and returns Nothing.
Imports MyControl
'盘点统计
Public Class RateDayDG
    Inherits DataGridFormat
    Public Sub New(ByVal dg As System.Windows.Forms.DataGrid)
        MyBase.New(dg)
    End Sub

    Public Overrides Function tshander(ByVal ts As System.Windows.Forms.DataGridTableStyle) As Object
        Try
            ts.GridColumnStyles(0).Width = 0
            ts.GridColumnStyles(1).Width = 60
            ts.GridColumnStyles(2).Width = 80
            ts.GridColumnStyles(3).Width = 80
            ts.GridColumnStyles(4).Width = 60
            Return ts
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Function
End Class
