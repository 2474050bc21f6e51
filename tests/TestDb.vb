Imports System.IO

' Points STORAGE_DB at a fresh database, which the DBOP stand-in makes from Storage.sql.
Public Class TestDb
    Private Shared Last As String

    Public Shared Function Fresh() As String
        If Last IsNot Nothing Then File.Delete(Last)
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), "storage-test-" & Guid.NewGuid().ToString("N") & ".db")
        Environment.SetEnvironmentVariable("STORAGE_DB", path)
        Last = path
        Return path
    End Function

    Public Shared Function Query(ByVal sql As String) As DataTable
        Return New DBOP.DBOPA().search(sql).Tables(0)
    End Function
End Class
