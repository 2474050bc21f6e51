Imports StorageDataAccessA
Public Class GoodsTypeBF

    Sub save(ByVal id As String, ByVal TypeNo As String, ByVal typename1 As String, ByVal typename2 As String, ByVal IsProduceDate As String, ByVal LimitsNum As String, ByVal state As String)
        Dim GoodsTypeDB As New GoodsTypeDB
        ' If either name is empty, nothing is saved: the error goes to the caller, which shows it.
        If typename1 = "" Then
            Throw New Exception("货物大类不能为空")
        ElseIf typename2 = "" Then
            Throw New Exception("货物小类不能为空")
        End If
        If LimitsNum = "" Then
            ' The integer 0 becomes the string "0" here, because LimitsNum is a String.
            LimitsNum = 0
        End If
        GoodsTypeDB.save(id, TypeNo, typename1, typename2, IsProduceDate, LimitsNum, state)
    End Sub

End Class
