Imports System.Data.OleDb
Imports System.Data
Imports System.Math
Imports System.Security.Cryptography


Public Class RateDB
    ''' <summary>
    ''' Doubles single quotes so text stays inside its '...' literal; Nothing becomes an empty
    ''' string.
    ''' </summary>
    Private Shared Function SqlText(ByVal value As String) As String
        If value Is Nothing Then Return ""
        Return value.Replace("'", "''")
    End Function
    ''' <summary>
    ''' Normalises an integer id for the unquoted where clause; non-integer text throws
    ''' FormatException, and values beyond Long throw OverflowException.
    ''' </summary>
    Private Shared Function SqlNumber(ByVal value As String) As String
        Return Long.Parse(value, Globalization.NumberStyles.Integer, Globalization.CultureInfo.InvariantCulture).ToString(Globalization.CultureInfo.InvariantCulture)
    End Function
    ''' <summary>
    ''' Has no declared return type, so it returns an Object holding the first table of ViewRate,
    ''' unfiltered by Isdel; Nothing is returned after the message on failure.
    ''' </summary>
    Function DTRateInfo()
        Try
            Dim sql As String = "select * from ViewRate"
            Dim vDBOP As New DBOP.DBOPA
            DTRateInfo = vDBOP.search(sql).Tables(0)
            vDBOP.close()
            vDBOP.Dispose()
        Catch ex As Exception
            MsgBox("网络连接出错")
        End Try
    End Function

    ''' <summary>
    ''' An empty id inserts a Rate row; otherwise the row with that numeric id is overwritten. All
    ''' six fields are quoted text, and failures, including a non-integer id from SqlNumber or a
    ''' Nothing id, are reported and rethrown.
    ''' </summary>
    Sub save(ByVal id As String, ByVal RateNo As String, ByVal RateW As String, ByVal RateV As String, ByVal RateT As String, ByVal Memo As String, ByVal State As String)
        Try
            Dim vDBOP As New DBOP.DBOPA
            Dim usid As String
            If id.Length = 0 Then
                usid = "insert into  [Rate] ([RateNo], [RateW], [RateV], [RateT], [Memo], [State]) values ( '" & _
                       SqlText(RateNo) & "','" & SqlText(RateW) & "','" & SqlText(RateV) & "','" & SqlText(RateT) & "','" & SqlText(Memo) & "','" & SqlText(State) & "')"
            Else
                usid = "update  [Rate] set [RateNo]='" & SqlText(RateNo) & "', [RateW] ='" & SqlText(RateW) & "',[RateV]='" & SqlText(RateV) & "',[RateT]='" & SqlText(RateT) & "',[Memo]='" & SqlText(Memo) & "',[State]='" & SqlText(State) & "' where  id =" & _
                 SqlNumber(id) & ""
            End If
            vDBOP.Update(usid)
            vDBOP.close()
            vDBOP.Dispose()
        Catch ex As Exception
            MsgBox("网络连接出错")
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' selectstr must start with " and ..." to extend the Isdel=0 filter, and orderstr follows it
    ''' directly; Nothing is returned on failure.
    ''' </summary>
    Function Infoview(ByVal viewstr As String, ByVal selectstr As String, ByVal orderstr As String) As DataTable
        Try
            Dim vCmdStr As String = "select " & viewstr & " from [Rate] where Isdel=0 " & selectstr & "" & orderstr
            Dim vDBOP As New DBOP.DBOPA
            Infoview = vDBOP.search(vCmdStr).Tables(0)
            vDBOP.close()
            vDBOP.Dispose()
        Catch ex As Exception
            MsgBox("网络连接出错")
        End Try
    End Function
End Class
