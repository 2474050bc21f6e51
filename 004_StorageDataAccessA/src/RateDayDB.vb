Imports System.Data.OleDb
Imports System.Data
Imports System.Math
Imports System.Security.Cryptography


Public Class RateDayDB
    Private Shared Function SqlText(ByVal value As String) As String
        If value Is Nothing Then Return ""
        Return value.Replace("'", "''")
    End Function
    ''' <summary>
    ''' Turns id into canonical integer text, e.g. "+15" becomes "15"; anything that is not an
    ''' integer throws before the update is sent.
    ''' </summary>
    Private Shared Function SqlNumber(ByVal value As String) As String
        Return Long.Parse(value, Globalization.NumberStyles.Integer, Globalization.CultureInfo.InvariantCulture).ToString(Globalization.CultureInfo.InvariantCulture)
    End Function
    ''' <summary>
    ''' Follows the same insert-or-update rule as the other save methods: an empty id inserts a
    ''' RateDay row, and a numeric id rewrites that row. Failures are shown and rethrown.
    ''' </summary>
    Sub save(ByVal id As String, ByVal RateDayNo As String, ByVal DayFirst As String, ByVal DayEnd As String, ByVal Rate As String)
        Try
            Dim vDBOP As New DBOP.DBOPA
            Dim usid As String
            If id.Length = 0 Then
                usid = "insert into  [RateDay] ([RateDayNo],[DayFirst], [DayEnd], [Rate]) values ( '" & _
                       SqlText(RateDayNo) & "','" & SqlText(DayFirst) & "','" & SqlText(DayEnd) & "','" & SqlText(Rate) & "')"
            Else
                usid = "update  [RateDay] set [RateDayNo]='" & SqlText(RateDayNo) & "', [DayFirst] ='" & SqlText(DayFirst) & "',[DayEnd]='" & SqlText(DayEnd) & "',[Rate]='" & SqlText(Rate) & "' where  id =" & _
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
    ''' Reads all of viewRateDay with no Isdel filter and returns Nothing on failure.
    ''' </summary>
    Function DTRateDayInfo() As DataTable

        Try
            Dim sql As String = "select * from viewRateDay"
            Dim vDBOP As New DBOP.DBOPA
            DTRateDayInfo = vDBOP.search(sql).Tables(0)
            vDBOP.close()
            vDBOP.Dispose()
        Catch ex As Exception
            MsgBox("网络连接出错")
        End Try
    End Function

    Function Infoview(ByVal viewstr As String, ByVal selectstr As String, ByVal orderstr As String) As DataTable
        Try
            ' Nothing precedes selectstr after "where ", so it must be a complete condition such
            ' as "RateDayNo='3'". Unlike the other views, no Isdel filter is applied here.
            Dim vCmdStr As String = "select " & viewstr & " from [ViewRateDay] where " & selectstr & "" & orderstr
            Dim vDBOP As New DBOP.DBOPA
            Infoview = vDBOP.search(vCmdStr).Tables(0)
            vDBOP.close()
            vDBOP.Dispose()
        Catch ex As Exception
            MsgBox("网络连接出错")
        End Try
    End Function
    ''' <summary>
    ''' Bumps the RateDayNo counter and returns the new value without offset, e.g. 7 becomes 8 and
    ''' "8" is returned. A missing counter row makes Rows(0) throw, which is reported and rethrown.
    ''' </summary>
    Function add() As String
        Try
            Dim vCmdStr As String
            vCmdStr = "update [AdminCode] set [Code] =[Code]+1 where [CodeType] ='RateDayNo'"
            Dim vDBOP As New DBOP.DBOPA
            vDBOP.Update(vCmdStr)

            vCmdStr = "select [Code] from [AdminCode] where [CodeType] = 'RateDayNo'"

            add = vDBOP.search(vCmdStr).Tables(0).Rows(0)(0)
            vDBOP.close()
            vDBOP.Dispose()
        Catch ex As Exception
            MsgBox("网络连接出错")
            Throw
        End Try
    End Function

End Class
