' Passes a counted-goods line straight to CheckGoodsInfoDB.save without any checks, then confirms
' the save in a message box.
Imports StorageDataAccessA
Public Class CheckGoodsInfoBF

    Public Sub save(ByVal ID As String, ByVal CheckNo As String, ByVal GoodsName As String, _
                           ByVal Type As String, ByVal Amount As String, ByVal weight As String, _
                           ByVal vol As String, ByVal memo As String)
        Dim db As New CheckGoodsInfoDB
        Dim dt As New DataTable

        db.save(ID, CheckNo, GoodsName, Type, Amount, weight, vol, memo)

        MsgBox("保存成功")
    End Sub

End Class
