' Stand-in for the MyControl grid library: DataGridFormat formats a bound DataGrid. Subclasses set
' column widths in tshander and cell text colours in FormatGridCells; getFormatDataGrid puts both
' on the grid. Call it again after the grid is bound to new data.
Public Class DataGridFormat
    Protected grid As DataGrid

    Public Sub New(ByVal dg As DataGrid)
        grid = dg
    End Sub

    ' Called for every cell as it is painted; e.Row is its row. The default leaves the colours.
    Public Overridable Sub FormatGridCells(ByVal sender As Object, ByVal e As DataGridFormatCellEventArgs)
    End Sub

    ' Gets the table style before it goes on the grid, to set column widths (0 hides a column).
    Public Overridable Function tshander(ByVal ts As DataGridTableStyle) As Object
        Return ts
    End Function

    ' Builds a table style for the table bound to the grid (DataTable, DataView, or DataSet with
    ' DataMember): one column per table column, in table order, each painting through
    ' FormatGridCells. It replaces an older style for the same table and returns the grid.
    Public Function getFormatDataGrid() As DataGrid
        Dim cm As CurrencyManager = CType(grid.BindingContext(grid.DataSource, grid.DataMember), CurrencyManager)
        Dim table As DataTable = CType(cm.List, DataView).Table
        Dim ts As New DataGridTableStyle
        ts.MappingName = table.TableName
        ' A table style has its own colours; keep the ones the grid was given.
        ts.AlternatingBackColor = grid.AlternatingBackColor
        ts.BackColor = grid.BackColor
        ts.GridLineColor = grid.GridLineColor
        ts.HeaderBackColor = grid.HeaderBackColor
        ts.HeaderForeColor = grid.HeaderForeColor
        ts.SelectionForeColor = grid.SelectionForeColor
        For Each col As DataColumn In table.Columns
            Dim cs As New FormatColumn(Me)
            cs.MappingName = col.ColumnName
            cs.HeaderText = col.ColumnName
            ts.GridColumnStyles.Add(cs)
        Next
        tshander(ts)
        If grid.TableStyles.Contains(ts.MappingName) Then grid.TableStyles.Remove(grid.TableStyles(ts.MappingName))
        grid.TableStyles.Add(ts)
        Return grid
    End Function

    ' A text column that asks its DataGridFormat for the text brush of each cell it paints.
    Private Class FormatColumn
        Inherits DataGridTextBoxColumn
        Private owner As DataGridFormat

        Public Sub New(ByVal format As DataGridFormat)
            Me.owner = format
        End Sub

        Protected Overloads Overrides Sub Paint(ByVal g As Graphics, ByVal bounds As Rectangle, ByVal source As CurrencyManager, ByVal rowNum As Integer, ByVal backBrush As Brush, ByVal foreBrush As Brush, ByVal alignToRight As Boolean)
            Dim e As New DataGridFormatCellEventArgs(rowNum, foreBrush)
            owner.FormatGridCells(Me, e)
            MyBase.Paint(g, bounds, source, rowNum, backBrush, e.ForeBrush, alignToRight)
        End Sub
    End Class
End Class
