' Stand-in for Excel automation: Workbooks holds the workbooks an Application has open. Open reads a
' file (.xls or .xlsx); a path written with "\" is tried with the system's separator when it is not
' found as given.
Public Class Workbooks
    Private ReadOnly books As New List(Of Workbook)

    Public Function Open(ByVal Filename As String) As Workbook
        Dim name As String = Filename
        If Not File.Exists(name) Then name = Filename.Replace("\"c, Path.DirectorySeparatorChar)
        Dim book As New Workbook(name)
        books.Add(book)
        Return book
    End Function

    ' The workbook opened last.
    Friend ReadOnly Property Active As Workbook
        Get
            If books.Count = 0 Then Return Nothing
            Return books(books.Count - 1)
        End Get
    End Property

    Friend Sub Clear()
        books.Clear()
    End Sub
End Class
