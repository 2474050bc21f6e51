' Stand-in for Excel automation: Application is the Excel program the forms start. Excel itself is
' not here: Workbooks.Open reads the file into memory (see Workbook), and Worksheet.PrintPreview
' shows the sheet in a window. Visible is only stored. Quit closes the open workbooks without
' saving them.
Public Class Application
    Public ReadOnly Property Workbooks As New Workbooks

    Public Property Visible As Boolean

    ' The active sheet of the workbook opened last; Nothing when none is open.
    Public ReadOnly Property ActiveSheet As Worksheet
        Get
            If Workbooks.Active Is Nothing Then Return Nothing
            Return Workbooks.Active.ActiveSheet
        End Get
    End Property

    Public Sub Quit()
        Workbooks.Clear()
    End Sub
End Class

' Stand-in for Excel automation: ApplicationClass is the class that "New" starts; it is Application.
Public Class ApplicationClass
    Inherits Application
End Class
