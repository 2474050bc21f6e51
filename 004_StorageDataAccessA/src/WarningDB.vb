Imports System.Data.OleDb
Imports System.Data
Imports System.Math
Imports System.Security.Cryptography

Public Class WarningDB
    ''' <summary>
    ''' Doubles single quotes so each value stays inside its quoted literal; Nothing becomes an
    ''' empty string.
    ''' </summary>
    Private Shared Function SqlText(ByVal value As String) As String
        If value Is Nothing Then Return ""
        Return value.Replace("'", "''")
    End Function
    ''' <summary>
    ''' Always inserts a new Warning row; there is no update path. All fourteen values go in as
    ''' quoted text, and failures are shown but not rethrown.
    ''' </summary>
    Sub save(ByVal WarningNo As String, ByVal OrderNo As String, ByVal BillNo As String, ByVal GoodsName As String, ByVal Amount As String, _
        ByVal AmountWarning As String, ByVal Weight As String, ByVal WeightWarning As String, ByVal Vol As String, ByVal VolWarning As String, _
        ByVal Memo As String, ByVal Person As String, ByVal HDate As String, ByVal Flag As String)
        Try
            Dim vDBOP As New DBOP.DBOPA
            Dim usid As String
            usid = "insert into  [Warning] ([WarningNo],[OrderNo],[BillNo],[GoodsName],[Amount],[AmountWarning], " & _
                    "[Weight],[WeightWarning], [Vol],[VolWarning],[Memo],[Person],[HDate],[Flag]) " & _
                    "values ( '" & SqlText(WarningNo) & "','" & SqlText(OrderNo) & "','" & SqlText(BillNo) & "','" & SqlText(GoodsName) & "','" & SqlText(Amount) & "','" & SqlText(AmountWarning) & "'," & _
                    "'" & SqlText(Weight) & "','" & SqlText(WeightWarning) & "',"
            ' Completes the values list begun above and closes the parenthesis after Flag; the
            ' column order above must match this value order.
            usid = usid & "'" & SqlText(Vol) & "','" & SqlText(VolWarning) & "','" & SqlText(Memo) & "','" & SqlText(Person) & "','" & SqlText(HDate) & "','" & SqlText(Flag) & "')"

            vDBOP.Update(usid)
            vDBOP.close()
            vDBOP.Dispose()
        Catch ex As Exception
            MsgBox("网络连接出错")
        End Try
    End Sub
    ''' <summary>
    ''' selectstr must start with a space because "Isdel = 0" has none after it. Unlike the other
    ''' Infoview methods, a failure returns an empty DataTable rather than Nothing.
    ''' </summary>
    Function Infoview(ByVal viewstr As String, ByVal selectstr As String, ByVal orderstr As String) As DataTable
        Try
            Dim vCmdStr As String = "select " & viewstr & " from ViewWarning where Isdel = 0" & selectstr & "" & orderstr
            Dim vDBOP As New DBOP.DBOPA
            Infoview = vDBOP.search(vCmdStr).Tables(0)
            vDBOP.close()
            vDBOP.Dispose()
        Catch ex As Exception
            MsgBox("网络连接出错")
            Infoview = New DataTable()
        End Try
    End Function
    ''' <summary>
    ''' Runs whatever statement it receives; nothing here restricts it to a delete. Failures only
    ''' show the message.
    ''' </summary>
    Sub Delete(ByVal sql As String)
        Try
            Dim vDBOP As New DBOP.DBOPA
            vDBOP.Update(sql)
            vDBOP.close()
            vDBOP.Dispose()
        Catch ex As Exception
            MsgBox("网络连接出错")
        End Try
    End Sub
End Class
