' Forwards customer details unchanged to a CustomerDB data-access object, with no validation or
' conversion here.
Imports DBOP.DBOPClass
Public Class CustomerBF
   ''' <summary>
   ''' Each CustomerBF object creates its own CustomerDB, which every save call reuses.
   ''' </summary>
   Private da As New StorageDataAccessA.CustomerDB
   Public Sub save(ByVal id As String, ByVal CompanyCode As String, ByVal CompanyName As String, ByVal RateW As String, ByVal RateV As String, ByVal RateT As String, ByVal RateDay As String, ByVal Person As String, ByVal Tel As String, ByVal mobile As String, ByVal Address As String, ByVal Memo As String, ByVal state As String)
       ' Arguments pass through in the same order; any check on the values must happen in
       ' CustomerDB.
       da.save(id, CompanyCode, CompanyName, RateW, RateV, RateT, RateDay, Person, Tel, mobile, Address, Memo, state)
   End Sub
End Class
