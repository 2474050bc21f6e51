' Sets the widths of the first two columns on a statistics grid's table style and returns the
' style. On an exception it shows a message box and returns Nothing.
Imports MyControl
Public Class GoodsStatDG
    Inherits DataGridFormat
    Public Sub New(ByVal dg As System.Windows.Forms.DataGrid)
        MyBase.New(dg)
    End Sub
    Public Overrides Function tshander(ByVal ts As System.Windows.Forms.DataGridTableStyle) As Object
        Try
            ts.GridColumnStyles(0).Width = 160
            ts.GridColumnStyles(1).Width = 120

            Return ts
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Function

End Class
