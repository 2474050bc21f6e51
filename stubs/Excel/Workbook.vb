' Stand-in for Excel automation: a Workbook is a file read with ExcelDataReader. Its first sheet is
' the active sheet; the cells' values come as the reader gives them (text, Double, Date, Boolean).
' Cells written later change only the sheet in memory; the file is never written.
Public Class Workbook
    Public ReadOnly Property ActiveSheet As New Worksheet

    Friend Sub New(ByVal fileName As String)
        Using stream As FileStream = File.OpenRead(fileName), reader As IExcelDataReader = ExcelReaderFactory.CreateReader(stream)
            Dim row As Integer = 0
            While reader.Read()
                row += 1
                For col As Integer = 0 To reader.FieldCount - 1
                    ActiveSheet.Cells(row, col + 1) = reader.GetValue(col)
                Next
            End While
        End Using
    End Sub
End Class
