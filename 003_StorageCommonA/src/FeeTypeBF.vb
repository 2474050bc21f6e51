''' <summary>
''' Passes the fee-type fields unchanged to StorageDataAccessA.FeeTypeDB.save, with a new
''' data-access object on each call.
''' </summary>
Public Class FeeTypeBF

    Public Sub save(ByVal id As String, ByVal FeeType As String, ByVal state As String, ByVal Memo As String)
        Dim typeDb As New StorageDataAccessA.FeeTypeDB
        typeDb.save(id, FeeType, state, Memo)
    End Sub
End Class
