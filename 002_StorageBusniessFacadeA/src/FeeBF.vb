Imports StorageDataAccessA
Public Class FeeBF

    ''' <summary>
    ''' There is no success message here, unlike the other save methods. Returns False when a check
    ''' fails, True after the save.
    ''' </summary>
    Public Function save(ByVal ID As String, ByVal AccountNo As String, ByVal billno As String, ByVal FeeType As String, ByVal FeeObject As String, ByVal IO As String, ByVal money As String, ByVal memo As String, ByVal person As String, ByVal Hdate As String) As Boolean
        Dim db As New FeeDB
        Dim db1 As New OrderDB
        If (FeeType = "") Then
            MsgBox("请输入费用类型")
            Exit Function
        End If
        If (IO = "") Then
            MsgBox("请选择收付方式")
            Exit Function
        End If
        If (money = "") Then
            MsgBox("请输入金额")
            Exit Function
        End If
        Dim income, outgo As String
        ' Only "应付" is treated as payable. Any other value goes to income, and the unused side is
        ' set to "0".
        If (IO = "应付") Then
            '应收为0
            income = 0
            outgo = money
        Else
            income = money
            outgo = 0
        End If

        db.save(ID, AccountNo, billno, FeeType, FeeObject, income, outgo, memo, person, Hdate)
        Return True

    End Function


End Class
