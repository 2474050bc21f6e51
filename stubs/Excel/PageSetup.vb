' Stand-in for Excel automation: a sheet's page setup. PrintGridlines decides whether
' Worksheet.PrintPreview draws grid lines.
Public Class PageSetup
    Public Property PrintGridlines As Boolean
End Class
