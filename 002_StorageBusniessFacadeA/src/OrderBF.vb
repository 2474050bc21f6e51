' Checks an order's number, owner, charging method and quantities, then passes all fields to
' OrderDB.save and shows a confirmation. A failed check shows a message box and leaves without
' saving.
Imports StorageDataAccessA
Public Class OrderBF



    Public Sub save(ByVal id As String, ByVal Tag As String, ByVal OrderNo As String, ByVal BillNo As String, ByVal CompanyCode As String, _
                    ByVal CompanyName As String, ByVal InputDate As String, ByVal GoodsValue As String, _
                    ByVal Amount As String, ByVal Vol As String, ByVal weight As String, _
                    ByVal RArriveDate As String, ByVal InvalidationDate As String, _
                    ByVal FeeWay As String, ByVal Memo As String, _
                    ByVal SalePerson As String, ByVal Person As String)
        '检查订单号不能重复
        '检查货主进行非空检查

        '检查计费方式进行非空检查


        Dim db As New OrderDB
        ' Or and And do not short-circuit, so the duplicate-number query runs on every call. Its
        ' result matters only when id is empty, which marks a new order.
        If OrderNo = "" Or (id = "" And db.Infoview("*", " and 订单编号='" & Replace(OrderNo, "'", "''") & "'", "").Rows.Count <> 0) Then
            MsgBox("请检查订单号的输入")

            Exit Sub
        End If
        If (CompanyName = "") Then
            MsgBox("请选择货主")
            Exit Sub
        End If

        If (FeeWay = "") Then
            MsgBox("请选择计费方式")
            Exit Sub
        End If
        ' Amount, volume and weight must all be non-empty, but their text is not checked to be
        ' numeric.
        If (Amount = "" Or Vol = "" Or weight = "") Then
            MsgBox("请检查重量、体积、件数的输入")
            Exit Sub
        End If
        db.save(id, Tag, OrderNo, BillNo, CompanyCode, CompanyName, InputDate, GoodsValue, _
                    Amount, Vol, weight, RArriveDate, InvalidationDate, FeeWay, Memo, SalePerson, Person)
        MsgBox("保存成功")
    End Sub
End Class
