Public Class FormInCheck
    Inherits StorageCommonA.FormCss

#Region " Windows 窗体设计器生成的代码 "

    Public Sub New()

        MyBase.New()

        '该调用是 Windows 窗体设计器所必需的。
        InitializeComponent()

    End Sub

#End Region

    ''' <summary>
    ''' The goods list of every query here. Other handlers read columns by position: 0 id,
    ''' 1 goods state, 2 order no, 3 bill no, 5 goods name, 6 count/unit, 7 weight, 8 volume,
    ''' 17 inbound check flag.
    ''' </summary>
    Const GoodsList As String = "[id],货物状态,订单编号,委托号,货物编号,货物名称,件数&'/'&单位 as 数量,重量,体积,货物大类,货物小类,包装方式,托盘号,托盘名称,库位号,录入人,录入时间,入库检验状态,入库检验时间,入库检验人,入库检验号,入库检验备注"

    ''' <summary>
    ''' Flag "1" marks the selected goods as passed. Any other flag marks them failed and saves
    ''' one warning per goods row before the goods are written.
    ''' </summary>
    Public Sub Check(ByVal InCheckFlag As String, ByVal InCheckNo As String, ByVal Person As String, ByVal amount1 As String, ByVal weight1 As String, ByVal vol1 As String, ByVal memo As String)
        Try
            If MsgBox("确认要入库验货吗？", MsgBoxStyle.YesNo, "验货对话框") = MsgBoxResult.Yes Then
                If InCheckFlag.Length = 0 Then
                    MsgBox("验货状态不能为空")
                    Exit Sub
                End If
                Dim state As String = "已入库检验"
                If InCheckFlag <> 1 Then
                    state = "入库检验未通过"
                    Dim Warningdb As New StorageDataAccessA.WarningDB
                    Dim Admindb As New StorageDataAccessA.AdminCodeDB
                    If amount1 = "" Then amount1 = 0
                    If weight1 = "" Then weight1 = 0
                    If vol1 = "" Then vol1 = 0
                    ' Every warning saved in this batch shares this one number.
                    Dim warningno As String = "W" & Admindb.GetCode("WarningNo")
                    Dim i As Integer
                    For i = 0 To CType(DataGrid1.DataSource, DataTable).Rows.Count - 1
                        If DataGrid1.IsSelected(i) Then
                            Warningdb.save(warningno, DataGrid1(i, 2), DataGrid1(i, 3), DataGrid1(i, 5), StorageCommonA.StrOp.LeftStr(DataGrid1(i, 6).ToString), amount1, DataGrid1(i, 7), weight1, DataGrid1(i, 8), vol1, "入库检验异常：" & memo, Person, Now, 5)
                        End If
                    Next
                End If
                UpdateSelected("update goods set GoodsState=?,InCheckFlag=?,InCheckNo=?,InCheckPerson=?,InCheckDate=?,InCheckMemo=? where id=?", state, CInt(InCheckFlag), InCheckNo, Person, Now, memo)
                If InCheckFlag = 1 Then
                    MsgBox("入库验货成功！")
                Else
                    MsgBox("已退回")
                End If
            End If
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Runs sql once for each selected goods row: values go to its ? marks in order, and the
    ''' row's id to the last one.
    ''' </summary>
    Private Sub UpdateSelected(ByVal sql As String, ByVal ParamArray values() As Object)
        Dim db As New DBOP.DBOPA
        Dim v As New ArrayList(values)
        v.Add(Nothing)
        Dim i As Integer
        For i = 0 To CType(DataGrid1.DataSource, DataTable).Rows.Count - 1
            If DataGrid1.IsSelected(i) Then
                v(v.Count - 1) = DataGrid1(i, 0)
                db.Update(sql, v.ToArray())
            End If
        Next
    End Sub

    Private Sub B_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Exit.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub B_AllReadyIn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_AllReadyIn.Click
        ' Goods not yet scanned in, checked or not.
        searchgoods(" and 入库状态=0")
    End Sub

    Private Sub B_SelectAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_SelectAll.Click
        If DataGrid1.VisibleRowCount = 0 Then Exit Sub
        Dim n As Integer
        For n = 0 To CType(DataGrid1.DataSource, DataTable).Rows.Count - 1
            DataGrid1.Select(n)
        Next
    End Sub

    Private Sub B_SearchOrder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_SearchOrder.Click
        Dim f1 As New FormSearch
        f1.i = 0
        f1.FormCheck = Me
        f1.ShowDialog()
        f1.Dispose()
    End Sub

    Private Sub B_Search_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Search.Click
        Dim f1 As New FormInCheckGoodsSearch
        f1.FormInCheck = Me
        f1.ShowDialog()
        f1.Dispose()
    End Sub

    ''' <summary>
    ''' sql filters ViewOrder; lists the goods not yet scanned in of the orders it matches.
    ''' </summary>
    Public Sub search(ByVal sql As String)
        searchgoods(" and 入库状态=0 and 订单编号 in (select 订单编号 from ViewOrder where Isdel = 0 " & sql & ")")
    End Sub

    ''' <summary>
    ''' strwhere filters ViewGoods.
    ''' </summary>
    Public Sub searchgoods(ByVal strwhere As String)
        Dim goodsdb As New StorageDataAccessA.GoodsDB
        DataGrid1.DataSource = goodsdb.Infoview(GoodsList, strwhere, "")
        Dim sss As New StorageBusniessFacadeA.FormGoodsDG(DataGrid1)
        sss.getFormatDataGrid()
    End Sub

    Private Sub B_Check_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Check.Click
        Try
            If DataGrid1.VisibleRowCount = 0 Then Exit Sub
            Dim mm As New StorageCommonA.UpdateData.MassUpdate
            If MsgBox("确认验货，确定吗？", MsgBoxStyle.YesNo, "验货对话框") = MsgBoxResult.Yes Then
                ' Column 17 is the check flag: checked (1, also every goods scanned in) or failed (2)
                ' goods are refused.
                If mm.StrEqual(DataGrid1, 17, "1") Or mm.StrEqual(DataGrid1, 17, "2") Then
                    MsgBox("请重新选择验货，本次验货退出！")
                    Exit Sub
                End If
                Dim f1 As New FormInCheckDetail()
                Dim i As Integer
                Dim weight As Double = 0
                Dim amount As Double = 0
                Dim vol As Double = 0
                For i = 0 To CType(DataGrid1.DataSource, DataTable).Rows.Count - 1
                    If DataGrid1.IsSelected(i) Then
                        ' Column 6 is count and unit joined by '/'.
                        amount += CDbl(StorageCommonA.StrOp.LeftStr(DataGrid1(i, 6).ToString))
                        weight += CDbl(DataGrid1(i, 7).ToString)
                        vol += CDbl(DataGrid1(i, 8).ToString)
                    End If
                Next
                f1.T_Amount.Text = amount
                f1.T_weight.Text = weight
                f1.T_vol.Text = vol
                f1.InCheck = Me
                f1.ShowDialog()
                f1.Dispose()
            End If
            mm = Nothing
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub

    Private Sub B_CancelCheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_CancelCheck.Click
        Try
            If DataGrid1.VisibleRowCount = 0 Then Exit Sub
            Dim mm As New StorageCommonA.UpdateData.MassUpdate
            If MsgBox("取消验货，确定吗？", MsgBoxStyle.YesNo, "取消验货对话框") = MsgBoxResult.Yes Then
                If mm.StrEqual(DataGrid1, 17, "0") Then
                    MsgBox("货仍未检验，请重新选择取消验货，本次取消验货退出！")
                    Exit Sub
                End If
                ' Returns the goods to their state before the check (已入库调度 if dispatched, else
                ' 未入库), clears the check number and memo, and records who cancelled and when.
                ' Goods already scanned in are left alone.
                UpdateSelected("update goods set GoodsState=case when AttemperFlag=1 then '已入库调度' else '未入库' end,InCheckFlag=0,InCheckDate=?,InCheckPerson=?,InCheckNo='',InCheckMemo='' where InFlag=0 and id=?", Now, StorageCommonA.PublicInfo.realname)
                MsgBox("取消验货成功！")
            End If
            mm = Nothing
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub

    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        Try
            If DataGrid1.VisibleRowCount = 0 Then Exit Sub
            Dim f1 As New FormSpidGoods()
            ' Split works on the current row only, not on the selection.
            f1.T_id.Text = DataGrid1(DataGrid1.CurrentRowIndex, 0).ToString
            f1.initData.Text = StorageCommonA.StrOp.LeftStr(DataGrid1(DataGrid1.CurrentRowIndex, 6)).ToString * 1
            f1.initWeight = CDbl(DataGrid1(DataGrid1.CurrentRowIndex, 7).ToString) * 1
            f1.initVol = CDbl(DataGrid1(DataGrid1.CurrentRowIndex, 8).ToString) * 1
            f1.FormInCheck = Me
            f1.ShowDialog()
            f1.Dispose()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub

    Private Sub B_ReShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_ReShow.Click
        Try
            ' Refresh does nothing on an empty grid. Otherwise it reloads the full list.
            If DataGrid1.VisibleRowCount = 0 Then Exit Sub
            DataGrid1.DataSource = Nothing
            searchgoods(" and 入库状态=0")
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub

    Private Sub SimpleButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton2.Click
        If DataGrid1.DataSource Is Nothing Then Exit Sub
        Dim selectDataTable As DataTable = CType(DataGrid1.DataSource, DataTable)
        Dim i As Integer
        Dim arr As New ArrayList
        ' Rows leave the grid's table only; the database is not touched.
        For i = 0 To selectDataTable.DefaultView.Count - 1
            If DataGrid1.IsSelected(i) Then
                arr.Add(selectDataTable.DefaultView(i).Row)
            End If
        Next
        ' From the last index down, as a row still in Added state goes at once.
        For i = arr.Count - 1 To 0 Step -1
            CType(arr(i), DataRow).Delete()
        Next
        selectDataTable.AcceptChanges()
    End Sub

    Private Sub B_Clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Clear.Click
        ' Clears the grid without changing any stored goods.
        DataGrid1.DataSource = New DataTable
    End Sub
End Class
