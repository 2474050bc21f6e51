''' <summary>
''' Input checks that each show a "请输入…" or "…输入不正确" prompt naming the field and return True when
''' the value fails: Empty catches text that is blank after trimming, Zero catches 0, and DateYesNo
''' catches a non-date, so callers abort on True.
''' </summary>
Public Class StrJudge
    '判断是不是为空
    Public Shared Function Empty(ByVal Str As String, ByVal ViewStr As String) As Boolean
        If Trim(Str).Length = 0 Then
            MsgBox("请输入" & ViewStr & "！")
            Return True
        Else
            Return False
        End If
    End Function

    '判断是不是为零
    Public Shared Function Zero(ByVal Str As Decimal, ByVal ViewStr As String) As Boolean
        If Str = 0 Then
            MsgBox("请输入" & ViewStr & "！")
            Return True
        Else
            Return False
        End If
    End Function

    '判断日期格式有没有不正确
    Public Shared Function DateYesNo(ByVal Str As DateTime, ByVal ViewStr As String) As Boolean
        If Not IsDate(Str) Then
            MsgBox(ViewStr & "输入不正确！")
            Return True
        Else
            Return False
        End If
    End Function
End Class
