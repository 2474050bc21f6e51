Imports System.Data.OleDb
Imports System.Data
Imports System.Math
Imports System.Security.Cryptography


Public Class StorageDB
    ''' <summary>
    ''' Doubles single quotes for use inside a '...' literal; Nothing becomes an empty string.
    ''' </summary>
    Private Shared Function SqlText(ByVal value As String) As String
        If value Is Nothing Then Return ""
        Return value.Replace("'", "''")
    End Function
    ''' <summary>
    ''' Num is concatenated inside quotes, so 12 is sent as '12'. Every non-deleted SalverInfo row
    ''' with this SalverNo is changed, and failures only show the message.
    ''' </summary>
    Sub update(ByVal Num As Integer, ByVal SalverNo As String)
        Try
            Dim vDBOP As New DBOP.DBOPA
            Dim usid As String
            usid = "update  [SalverInfo] set [Num]='" & Num & "' where  isdel=0 and [SalverNo] ='" & SqlText(SalverNo) & "'"
            vDBOP.Update(usid)
            vDBOP.close()
            vDBOP.Dispose()
        Catch ex As Exception
            MsgBox("网络连接出错")
        End Try
    End Sub
    ''' <summary>
    ''' Finally closes the connection on success and failure alike, and skips closing if the
    ''' constructor itself failed; Nothing is returned after the message.
    ''' </summary>
    Function Infoview(ByVal viewstr As String, ByVal selectstr As String, ByVal orderstr As String) As DataTable
        Dim vDBOP As DBOP.DBOPA = Nothing
        Try
            Dim vCmdStr As String = "select " & viewstr & " from [ViewSalverInfo] where Isdel=0 " & selectstr & "" & orderstr
            vDBOP = New DBOP.DBOPA
            Infoview = vDBOP.search(vCmdStr).Tables(0)
        Catch ex As Exception
            MsgBox("网络连接出错")
        Finally
            If vDBOP IsNot Nothing Then
                vDBOP.close()
                vDBOP.Dispose()
            End If
        End Try
    End Function
    Function DepotInfoview(ByVal viewstr As String, ByVal selectstr As String, ByVal orderstr As String) As DataTable
        Try
            ' selectstr extends the Isdel=0 filter with " and ..." and orderstr follows directly;
            ' Nothing is returned on failure.
            Dim vCmdStr As String = "select " & viewstr & " from [DepotInfo] where Isdel=0 " & selectstr & "" & orderstr
            Dim vDBOP As New DBOP.DBOPA
            DepotInfoview = vDBOP.search(vCmdStr).Tables(0)
            vDBOP.close()
            vDBOP.Dispose()
        Catch ex As Exception
            MsgBox("网络连接出错")
        End Try
    End Function
End Class
