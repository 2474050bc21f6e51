' Stand-in for the MyControl grid library: myDataGrid is the grid the forms place. It is a plain
' System.Windows.Forms.DataGrid; everything the forms set and call on it is DataGrid's own.
Public Class myDataGrid
    Inherits System.Windows.Forms.DataGrid
End Class
