Imports System.Data.OleDb
Imports System.Data
Imports System.Math
Imports System.Security.Cryptography

Public Class LoginInfoDB
    ''' <summary>
    ''' Doubles every single quote so the value fits inside a '...' SQL literal, e.g. O'Brien
    ''' becomes O''Brien; Nothing gives an empty string.
    ''' </summary>
    Private Shared Function SqlText(ByVal value As String) As String
        If value Is Nothing Then Return ""
        Return value.Replace("'", "''")
    End Function
    ''' <summary>
    ''' viewstr is the column list and selectstr must begin with " and ..." because it is appended
    ''' straight after the Isdel=0 filter; on any failure a message box is shown and Nothing is
    ''' returned.
    ''' </summary>
    Function Infoview(ByVal viewstr As String, ByVal selectstr As String, ByVal orderstr As String) As DataTable
        Try
            Dim vCmdStr As String = "select " & viewstr & " from [LoginInfo] where Isdel=0 " & selectstr & "" & orderstr
            Dim vDBOP As New DBOP.DBOPA
            Infoview = vDBOP.search(vCmdStr).Tables(0)
            vDBOP.close()
            vDBOP.Dispose()
        Catch ex As Exception
            MsgBox("网络连接出错")
        End Try
    End Function
    Sub add(ByVal num As String)
        Dim vDBOP As New DBOP.DBOPA

        ' There is no key filter, so every non-deleted row gets the new number; exceptions reach
        ' the caller.
        vDBOP.Update("update [LoginInfo] set [number]='" & SqlText(num) & "'+1 where isdel=0")
        vDBOP.close()
        vDBOP.Dispose()
    End Sub
    Sub Update(ByVal sql As String)
        Dim vDBOP As DBOP.DBOPA = Nothing
        Try
            vDBOP = New DBOP.DBOPA
            vDBOP.Update(sql)
        Catch ex As Exception
            MsgBox("网络连接出错")
        Finally
            If vDBOP IsNot Nothing Then
                vDBOP.close()
                vDBOP.Dispose()
            End If
        End Try
    End Sub
End Class
