' Stand-in for the MyControl grid library: myDataGrid is the grid the forms place. It is a plain
' System.Windows.Forms.DataGrid; everything the forms set and call on it is DataGrid's own.
Public Class myDataGrid
    Inherits System.Windows.Forms.DataGrid

    ' Mono's DataGrid.OnLeave ends the edit of its bound list, and throws when none is bound yet
    ' (a grid that has the focus before its first search).
    Protected Overrides Sub OnLeave(ByVal e As EventArgs)
        If ListManager IsNot Nothing Then MyBase.OnLeave(e)
    End Sub

    ' A grid given a new list shows it with no row selected (Mono's keeps the old row numbers).
    ' The selection is dropped before the list changes, while its row numbers still exist.
    Public Shadows Property DataSource() As Object
        Get
            Return MyBase.DataSource
        End Get
        Set(ByVal value As Object)
            ResetSelection()
            MyBase.DataSource = value
        End Set
    End Property
End Class
