Imports System.Data.OleDb
Imports System.Data
Imports System.Math
Imports System.Security.Cryptography


Public Class UserDB
    Private Shared Function SqlText(ByVal value As String) As String
        If value Is Nothing Then Return ""
        Return value.Replace("'", "''")
    End Function
    ''' <summary>
    ''' Converts id to plain integer text for the unquoted [Id] comparison; text that is not an
    ''' integer throws before any statement is built.
    ''' </summary>
    Private Shared Function SqlNumber(ByVal value As String) As String
        Return Long.Parse(value, Globalization.NumberStyles.Integer, Globalization.CultureInfo.InvariantCulture).ToString(Globalization.CultureInfo.InvariantCulture)
    End Function
    ''' <summary>
    ''' An empty id inserts a UserInfo row; otherwise the row with that numeric Id is overwritten
    ''' with all six quoted fields. There is no Catch, so errors reach the caller without a message,
    ''' and Finally closes the connection.
    ''' </summary>
    Sub save(ByVal id As String, ByVal code As String, ByVal name As String, ByVal CompanyCode As String, ByVal CompanyName As String, _
         ByVal state As String, ByVal memo As String)
        Dim vDBOP As New DBOP.DBOPA
        Try
            Dim usid As String
            If id.Length = 0 Then
                usid = "insert into  [UserInfo] ([Code], [Name], [CompanyCode], [CompanyName], [State], [Memo]) values ( '" & _
                        SqlText(code) & "','" & SqlText(name) & "','" & SqlText(CompanyCode) & "','" & SqlText(CompanyName) & "','" & SqlText(state) & "','" & SqlText(memo) & "')"
            Else
                usid = "update  [UserInfo] set [Code]='" & SqlText(code) & "', [Name] ='" & SqlText(name) & "',[CompanyCode]='" & SqlText(CompanyCode) & "',[CompanyName]='" & SqlText(CompanyName) & "',[State]='" & SqlText(state) & "',[Memo]='" & SqlText(memo) & "' where  [Id] =" & _
                SqlNumber(id) & ""
            End If
            vDBOP.Update(usid)
        Finally
            vDBOP.close()
            vDBOP.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Executes the caller's statement as given; failures only show the message.
    ''' </summary>
    Sub Update(ByVal sql As String)
        Try
            Dim vDBOP As New DBOP.DBOPA
            vDBOP.Update(sql)
            vDBOP.close()
            vDBOP.Dispose()
        Catch ex As Exception
            MsgBox("网络连接出错")
        End Try
    End Sub
    ''' <summary>
    ''' Returns all rows of viewuser, with no Isdel filter, and Nothing on failure.
    ''' </summary>
    Function DTUserInfo() As DataTable
        Try

            Dim sql As String = "select * from viewuser"
            Dim vDBOP As New DBOP.DBOPA
            DTUserInfo = vDBOP.search(sql).Tables(0)
            vDBOP.close()
            vDBOP.Dispose()
        Catch ex As Exception
            MsgBox("网络连接出错")
        End Try
    End Function
    ''' <summary>
    ''' selectstr must begin with " and ..." to narrow the Isdel=0 filter; Nothing is returned on
    ''' failure.
    ''' </summary>
    Function Infoview(ByVal viewstr As String, ByVal selectstr As String, ByVal orderstr As String) As DataTable
        Try
            Dim vCmdStr As String = "select " & viewstr & " from [UserInfo] where Isdel=0 " & selectstr & "" & orderstr
            Dim vDBOP As New DBOP.DBOPA
            Infoview = vDBOP.search(vCmdStr).Tables(0)
            vDBOP.close()
            vDBOP.Dispose()
        Catch ex As Exception
            MsgBox("网络连接出错")
        End Try
    End Function
    ''' <summary>
    ''' Sets username and password on the user with the numeric Id. A non-integer id throws in
    ''' SqlNumber before anything is sent, and all errors reach the caller.
    ''' </summary>
    Sub AddUserName(ByVal id As String, ByVal username As String, ByVal password As String)
        Dim vDBOP As New DBOP.DBOPA
        Dim usid As String
        usid = "update  [UserInfo] set [username]='" & SqlText(username) & "', [password] ='" & SqlText(password) & "' where  [Id] =" & SqlNumber(id) & ""
        vDBOP.Update(usid)
        vDBOP.close()
        vDBOP.Dispose()
    End Sub
    ''' <summary>
    ''' Increments the userinfo counter, reads it back on the same connection and offsets it; for
    ''' example, 7 becomes 8 and 8*1+100 gives "108".
    ''' </summary>
    Function add() As String
        Dim vDBOP As DBOP.DBOPA = Nothing
        Try
            Dim vCmdStr As String
            vCmdStr = "update AdminCode set [Code] = [Code] +1 where CodeType ='userinfo'"
            vDBOP = New DBOP.DBOPA
            vDBOP.Update(vCmdStr)

            vCmdStr = "select [Code] from AdminCode where CodeType = 'userinfo'"

            Dim dt As New DataTable
            dt = vDBOP.search(vCmdStr).Tables(0)

            ' The cell is an Object, so the arithmetic is late-bound. With no counter row, Rows(0)
            ' throws; the error is reported and rethrown, and Finally still closes the connection.
            add = dt.Rows(0)(0) * 1 + 100
        Catch ex As Exception
            MsgBox("网络连接出错")
            Throw
        Finally
            If vDBOP IsNot Nothing Then
                vDBOP.close()
                vDBOP.Dispose()
            End If
        End Try
    End Function
End Class
