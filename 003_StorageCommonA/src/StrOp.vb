''' <summary>
''' Splits quote strings at the first "/" after ReplaceYH turns each ASCII apostrophe into "’".
''' LeftStr returns the part before the slash, or empty if there is none. RightStr returns the part
''' after it, or the whole string if there is none. For example, "10/20" gives "10" and "20".
''' </summary>
Public Class StrOp

    Public Shared Function ReplaceYH(ByVal Str As String) As String
        ReplaceYH = Replace(Str, "'", "’")
    End Function

    '报价中获取左边的Str1
    Public Shared Function LeftStr(ByVal str As String) As String
        str = ReplaceYH(str)
        Dim loc As String
        loc = InStr(str, "/")
        If loc > 0 Then
            str = Left(str, loc - 1)
        Else
            str = ""
        End If
        LeftStr = str
    End Function

    '报价中获取右边的Str2
    Public Shared Function RightStr(ByVal str As String) As String
        str = ReplaceYH(str)
        Dim loc As String
        loc = InStr(str, "/")
        If loc > 0 Then
            str = Right(str, str.Length - loc)
        Else
            str = str
        End If
        RightStr = str
    End Function

End Class
