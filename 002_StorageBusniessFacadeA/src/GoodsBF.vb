' Holds the business rules for goods records. save checks the required fields, and the production
' date and shelf life when the chosen goods type demands them, before passing everything to
' GoodsDB.save. spidGoods splits one stored goods row into two new rows. Both methods report
' problems in a message box and return 1. On success neither sets a return value, so callers get
' Nothing.
Imports StorageDataAccessA
Public Class GoodsBF
    Public Function save(ByVal ID As String, ByVal BillNo As String, ByVal OrderNo As String, ByVal GoodsState As String, _
                    ByVal Color As String, ByVal GoodsNo As String, ByVal GoodsName As String, ByVal Packaging As String, _
                    ByVal Type As String, ByVal Mode As String, ByVal Amount As String, ByVal Units As String, _
                    ByVal Weight As String, ByVal vol As String, ByVal ShelfLife As String, _
                    ByVal ProducePlace As String, ByVal ProduceDate As String, ByVal Length As String, _
                    ByVal Width As String, ByVal Height As String, ByVal GoodsType1 As String, ByVal GoodsType2 As String, _
                    ByVal person As String, ByVal hdate As String) As Object
        Dim db As New GoodsDB
        Dim dbt As New GoodsTypeDB
        ' The first failing check wins: only its message is shown, and nothing is saved.
        If (BillNo = "" Or OrderNo = "") Then
            MsgBox("委托号或订单号不能为空")
            Return 1
        End If
        If (GoodsNo = "") Then
            MsgBox("货物编号不能为空")
            Return 1
        End If
        If (GoodsName = "") Then
            MsgBox("货物名称不能为空")
            Return 1
        End If
        If (Amount = "") Then
            MsgBox("件数不能为空")
            Return 1
        End If
        If (Packaging = "") Then
            MsgBox("包装方式不能为空")
            Return 1
        End If
        ' The goods type is rejected only when both levels are empty. If just one level is filled,
        ' the lookup below still runs and matches TypeName1 and TypeName2 against the given text,
        ' even when that text is empty.
        If (GoodsType1 = "" And GoodsType2 = "") Then
            MsgBox("请选择货物分类")
            Return 1
        End If
        ' Single quotes are doubled so that a name such as a'b stays a single SQL string literal.
        ' The type pair is expected to exist, since Rows(0) is read without a count check.
        If (dbt.Infoview("isProduceDate", " and TypeName1='" & Replace(GoodsType1, "'", "''") & "' and TypeName2='" & Replace(GoodsType2, "'", "''") & "'", "").Rows(0)(0) = 1) Then
            '是否生产日期标识 0 不判断 1判断
            If (ProduceDate = "") Then
                MsgBox("生产日期不能为空")
                Return 1
            End If
            If (ShelfLife = "") Then
                MsgBox("保质期不能为空")
                Return 1
            End If
        End If
        db.save(ID, BillNo, OrderNo, GoodsState, Color, GoodsNo, GoodsName, Packaging, Type, Mode, Amount, Units, Weight, vol, _
                    ShelfLife, ProducePlace, ProduceDate, Length, _
                    Width, Height, GoodsType1, GoodsType2, person, hdate)
        MsgBox("保存成功")
    End Function


    ''' <summary>
    ''' Replaces goods record id with two copies under new order numbers. Copy 1 gets spdata1,
    ''' spWeight1 and spVol1, and copy 2 gets the second set. The original is deleted afterwards.
    ''' Returns 1 when the split fails.
    ''' </summary>
    Public Function spidGoods(ByVal id As String, ByVal spdata1 As String, ByVal spdata2 As String, ByVal spWeight1 As String, _
                              ByVal spWeight2 As String, ByVal spVol1 As String, ByVal spVol2 As String) As Object
        Try

            '将原货物降成两个货物、并关联到两个不同的订单
            Dim dbg As New GoodsDB

            Dim dbo As New OrderDB
            ' Both new numbers are requested, each with the Y prefix added here, before the source
            ' row is read.
            Dim no1 As String = "Y" & dbo.add '新生成的单号
            Dim no2 As String = "Y" & dbo.add
            ' CLng converts id to a number before it goes into the query. A non-numeric id
            ' therefore raises an exception, and the catch turns it into a return of 1.
            Dim dt As DataTable = dbg.Infoview("*", " and id=" & CLng(id) & "", "")

            ' Both new rows copy the listed columns of the source row. The three split arguments
            ' take the place of the source's quantity, weight and volume, and the only other
            ' difference is no1 versus no2.
            With dt.Rows(0)
                dbg.save1(.Item("货物状态"), .Item("订单编号"), no1, .Item("托盘号"), .Item("托盘名称"), .Item("库位号"), _
                      .Item("货物编号"), .Item("货物名称"), .Item("货物大类"), .Item("货物小类"), .Item("包装方式"), _
                      spdata1, spWeight1, spVol1, .Item("单位"), .Item("型号"), .Item("颜色"), .Item("样式"), .Item("产地"), _
                      .Item("生产日期"), .Item("保质期"), .Item("长"), .Item("宽"), .Item("高"), .Item("录入人"), .Item("录入时间"), _
                      .Item("修改人"), .Item("修改时间"), .Item("拣货单状态"), .Item("拣货单时间"), _
                      .Item("拣货单人"), .Item("拣货单号"), .Item("入库检验状态"), .Item("入库检验时间"), _
                      .Item("入库检验人"), .Item("入库检验号"), .Item("入库检验备注"), .Item("调度状态"), _
                      .Item("调度时间"), .Item("调度人"), .Item("调度号"), .Item("入库状态"), .Item("入库时间"), _
                      .Item("入库人"), .Item("入库号"), .Item("入库差异标识"), .Item("盘点状态"), _
                      .Item("盘点时间"), .Item("盘点人"), .Item("盘点号"), .Item("移库状态"), _
                      .Item("移库时间"), .Item("移库人"), .Item("移库号"), .Item("出库检验状态"), .Item("出库检验时间"), _
                      .Item("出库检验人"), .Item("出库检验号"), .Item("出库检验备注"), .Item("出库状态"), .Item("出库时间"), _
                      .Item("出库人"), .Item("出库号"), .Item("出库差异标识"))
                dbg.save1(.Item("货物状态"), .Item("订单编号"), no2, .Item("托盘号"), .Item("托盘名称"), .Item("库位号"), _
                      .Item("货物编号"), .Item("货物名称"), .Item("货物大类"), .Item("货物小类"), .Item("包装方式"), _
                      spdata2, spWeight2, spVol2, .Item("单位"), .Item("型号"), .Item("颜色"), .Item("样式"), .Item("产地"), _
                      .Item("生产日期"), .Item("保质期"), .Item("长"), .Item("宽"), .Item("高"), .Item("录入人"), .Item("录入时间"), _
                      .Item("修改人"), .Item("修改时间"), .Item("拣货单状态"), .Item("拣货单时间"), _
                      .Item("拣货单人"), .Item("拣货单号"), .Item("入库检验状态"), .Item("入库检验时间"), _
                      .Item("入库检验人"), .Item("入库检验号"), .Item("入库检验备注"), .Item("调度状态"), _
                      .Item("调度时间"), .Item("调度人"), .Item("调度号"), .Item("入库状态"), .Item("入库时间"), _
                      .Item("入库人"), .Item("入库号"), .Item("入库差异标识"), .Item("盘点状态"), _
                      .Item("盘点时间"), .Item("盘点人"), .Item("盘点号"), .Item("移库状态"), _
                      .Item("移库时间"), .Item("移库人"), .Item("移库号"), .Item("出库检验状态"), .Item("出库检验时间"), _
                      .Item("出库检验人"), .Item("出库检验号"), .Item("出库检验备注"), .Item("出库状态"), .Item("出库时间"), _
                      .Item("出库人"), .Item("出库号"), .Item("出库差异标识"))
            End With
            ' Delete runs only after both saves return. If either save throws, the original row
            ' stays and 1 is returned, and any copy the first save already wrote is not removed.
            dbg.Delete(id)


            dt.Dispose()
        Catch ex As Exception
            MsgBox(Err.Description)
            Return 1
        End Try
    End Function
End Class
