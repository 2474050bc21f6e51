' Business-layer wrapper whose save passes all seven user fields unchanged to the UserDB instance
' each object holds.
Imports StorageDataAccessA
Public Class UserBF
    Private da As New UserDB
    Public Sub save(ByVal id As String, ByVal code As String, ByVal name As String, ByVal companycode As String, ByVal companyname As String, ByVal state As String, ByVal memo As String)
        da.save(id, code, name, companycode, companyname, state, memo)
    End Sub
End Class
