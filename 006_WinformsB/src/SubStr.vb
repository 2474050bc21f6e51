''' <summary>
''' Shared helpers that cut a string at a colon or at commas. Each one first replaces straight
''' apostrophes with ’, and when the delimiter is absent, the whole replaced string comes back.
''' </summary>
Public Class SubStr
    Public Shared Function RightStr1(ByVal str As String) As String
        str = ReplaceYH1(str)
        Dim str1 As String = CStr(InStr(str, ":"))
        If CDbl(str1) > 0 Then
            ' Text after the first colon: for "A:BC" the colon is at 2 and the length is 4, so
            ' Right takes 2 characters, giving "BC".
            str = Right(str, CInt(str.Length - CDbl(str1)))
        Else
            str = str
        End If
        Return str
    End Function
    Public Shared Function ReplaceYH1(ByVal Str As String) As String
        Return Replace(Str, "'", "’")
    End Function

    Public Shared Function LeftStr2(ByVal str As String) As String
        str = ReplaceYH1(str)
        Dim str1 As String = CStr(InStr(str, ","))
        If CDbl(str1) > 0 Then
            ' For "ab,cd,e" the first comma is at 3, so Left takes 2 characters, giving "ab".
            str = Left(str, CInt(CDbl(str1) - 1))
        Else
            str = str
        End If
        Return str
    End Function

    Public Shared Function MidStr2(ByVal str As String) As String
        str = ReplaceYH1(str)
        Dim str1 As String = CStr(InStr(str, ","))
        Dim str2 As String = CStr(InStrRev(str, ","))
        ' Needs two distinct commas: "ab,cd,e" has them at 3 and 6, so Mid from 4 for 2 gives
        ' "cd"; with a single comma the whole string returns.
        If CDbl(str1) > 0 And CDbl(str2) > 0 And Not (str1 = str2) Then
            str = Mid(str, CInt(CDbl(str1) + 1), CInt(CDbl(str2) - CDbl(str1) - 1))
        Else
            str = str
        End If
        Return str
    End Function

    Public Shared Function RightStr2(ByVal str As String) As String
        str = ReplaceYH1(str)
        Dim str2 As String = CStr(InStrRev(str, ","))
        If CDbl(str2) > 0 Then
            ' For "ab,cd,e" the last comma is at 6, so Right takes 1 character, giving "e".
            str = Right(str, CInt(str.Length - CDbl(str2)))
        Else
            str = str
        End If
        Return str
    End Function

End Class
