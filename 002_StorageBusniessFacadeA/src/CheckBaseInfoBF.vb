' Validates a stock-count header before passing it to CheckBaseInfoDB.save. Each failed check
' shows a message box and returns 1, and nothing is saved. A successful save shows a confirmation
' and returns Nothing.
Imports StorageDataAccessA
Public Class CheckBaseInfoBF

    Public Function save(ByVal id As String, ByVal CheckNo As String, ByVal CheckPerson As String, ByVal CheckDate As String, _
                         ByVal CheckWay As String, ByVal Customer As String, ByVal GoodsName As String, _
                         ByVal memo As String) As Object

        Dim db As New CheckBaseInfoDB
        If (CheckNo.Length = 0) Then
            MsgBox("必须输入盘点号")
            Return 1
        End If
        ' An empty id means a new record. Only then is the count number checked against existing
        ' rows, so edits keep their number without this test.
        If id = "" Then
            If (db.Infoview("*", "and 盘点号='" & Replace(CheckNo, "'", "''") & "'", "").Rows.Count > 0) Then
                MsgBox("该盘点号信息保存，请勿重复")
                Return 1
            End If
        End If
        If (CheckPerson.Length = 0) Then
            MsgBox("必须选择盘点人")
            Return 1
        End If
        If (CheckDate.Length = 0) Then
            MsgBox("必须选择盘点时间")
            Return 1
        End If

        db.save(id, CheckNo, CheckPerson, CheckDate, CheckWay, Customer, _
                GoodsName, memo)
        MsgBox("保存成功")
    End Function
End Class
