' Colors grid rows red when a chosen column reads "停用", and hides the grid's first column through
' the table-style hook of the inherited formatter.
Imports DevExpress.Utils
Imports MyControl
Imports System
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports System.Drawing

Public Class BaseDG
    Inherits MyControl.DataGridFormat
    ''' <summary>
    ''' Column index whose trimmed text decides whether the row's foreground is red.
    ''' </summary>
    Private RedCell As Integer
    Private DelCell As Integer

    Public Sub New(ByVal dg As DataGrid, ByVal isRedCell As Integer, ByVal isDelCell As Integer)
        MyBase.New(dg)
        Me.RedCell = isRedCell
        Me.DelCell = isDelCell
    End Sub

    Public Overrides Sub FormatGridCells(ByVal sender As Object, ByVal e As MyControl.DataGridFormatCellEventArgs)
        Dim c1 As Object = 0
        Dim caughtestValue As String
        For c1 = 0 To Me.grid.VisibleColumnCount - 1
            caughtestValue = Trim(Me.grid.Item(e.Row, RedCell))
            If caughtestValue = "停用" Then
                e.ForeBrush = Brushes.Red
            End If
        Next
    End Sub

    ''' <summary>
    ''' Zeroing the width of column style 0 hides that column while its data stays bound; the same
    ''' style object is returned.
    ''' </summary>
    Public Overrides Function tshander(ByVal ts As DataGridTableStyle) As Object
        tshander = ts
        ts.GridColumnStyles(0).Width = 0
    End Function

End Class
