' Queries warning records and lets the user mark records as deleted. Search and reshow run the
' same query. Each non-empty filter box adds an " and ... LIKE" clause to a condition string. That
' string goes to WarningDB.Infoview along with a column list that includes computed differences
' and a newest-first ordering. The result is bound to DataGrid1 and then formatted by
' FormWarningDG. Both delete handlers set isdel=1 and then call reshow, so the grid is re-queried
' with whatever filter text is still in the boxes.
Partial Public Class FormWarningInfo

    Public Sub New()
        MyBase.New()

        '该调用是 Windows 窗体设计器所必需的。
        InitializeComponent()

        '在 InitializeComponent() 调用之后添加任何初始化
    End Sub

#Region "私有函数"

    '查询
    Private Sub B_Search_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Search.Click

        Dim objData As New StorageDataAccessA.WarningDB '实例化数据类
        '组合条件字符串
        Dim strCmd As String = ""
        ' Each clause is a prefix match ('text%'). Single quotes are doubled, so O'Brien becomes
        ' O''Brien inside the literal. With all boxes empty, strCmd stays "".
        If T_OrderNo.Text <> "" Then
            strCmd = strCmd & " and 订单编号 LIKE '" & Replace(T_OrderNo.Text, "'", "''") & "%'"
        End If
        If T_billno.Text <> "" Then
            strCmd = strCmd & " and 委托号 LIKE '" & Replace(T_billno.Text, "'", "''") & "%'"
        End If

        If T_WarningNo.Text <> "" Then
            strCmd = strCmd & " and 异常编号 LIKE '" & Replace(T_WarningNo.Text, "'", "''") & "%'"
        End If

        If T_GoodsName.Text <> "" Then
            strCmd = strCmd & " and 货物名称 LIKE '" & Replace(T_GoodsName.Text, "'", "''") & "%'"
        End If

        If t_Flag.Text <> "" Then
            ' The type filter goes through StrOp.LeftStr instead of the quote-doubling Replace
            ' used above.
            strCmd = strCmd & " and 异常类型 LIKE '" & StorageCommonA.StrOp.LeftStr(t_Flag.Text) & "%'"
        End If

        ' Each difference is the exception value minus the system value. For example, system 10
        ' pieces and exception 8 gives 差异件数 = -2.
        DataGrid1.DataSource = objData.Infoview("id,异常编号,订单编号,委托号,货物名称,备注,操作人,操作时间,系统件数,异常件数,(异常件数-系统件数) as 差异件数,系统重量,异常重量,(异常重量-系统重量) as 差异重量,系统体积,异常体积,(异常体积-系统体积) as 差异体积", "" & strCmd & "", " order by 操作时间 DESC")

        Dim StorageFormat As StorageBusniessFacadeA.FormWarningDG
        ' Formatting runs after binding, so each new result set gets formatted.
        StorageFormat = New StorageBusniessFacadeA.FormWarningDG(DataGrid1)     'DG表格式化
        StorageFormat.getFormatDataGrid()


    End Sub

    '清空
    Private Sub B_Clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Clear.Click
        Call StorageCommonA.FormCss.ClearControl(GroupBox1)

        Dim objdata As New DataTable

        ' Binding an empty table clears the rows that are shown.
        DataGrid1.DataSource = objdata
        objdata.Dispose()
    End Sub

    '查询显示
    Public Sub reshow()


        ' Public so the delete handlers can refresh the grid after updating.
        Dim objData As New StorageDataAccessA.WarningDB '实例化数据类
        '组合条件字符串
        Dim strCmd As String = ""
        If T_OrderNo.Text <> "" Then
            strCmd = strCmd & " and 订单编号 LIKE '" & Replace(T_OrderNo.Text, "'", "''") & "%'"
        End If
        If T_billno.Text <> "" Then
            strCmd = strCmd & " and 委托号 LIKE '" & Replace(T_billno.Text, "'", "''") & "%'"
        End If

        If T_WarningNo.Text <> "" Then
            strCmd = strCmd & " and 异常编号 LIKE '" & Replace(T_WarningNo.Text, "'", "''") & "%'"
        End If

        If T_GoodsName.Text <> "" Then
            strCmd = strCmd & " and 货物名称 LIKE '" & Replace(T_GoodsName.Text, "'", "''") & "%'"
        End If

        If t_Flag.Text <> "" Then
            strCmd = strCmd & " and 异常类型 LIKE '" & StorageCommonA.StrOp.LeftStr(t_Flag.Text) & "%'"
        End If

        DataGrid1.DataSource = objData.Infoview("id,异常编号,订单编号,委托号,货物名称,备注,操作人,操作时间,系统件数,异常件数,(异常件数-系统件数) as 差异件数,系统重量,异常重量,(异常重量-系统重量) as 差异重量,系统体积,异常体积,(异常体积-系统体积) as 差异体积", "" & strCmd & "", " order by 操作时间 DESC")

        Dim StorageFormat As StorageBusniessFacadeA.FormWarningDG
        StorageFormat = New StorageBusniessFacadeA.FormWarningDG(DataGrid1)     'DG表格式化
        StorageFormat.getFormatDataGrid()

    End Sub

    '关闭窗体
    Private Sub B_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Exit.Click
        Me.Close()
    End Sub

    '删除选中日志
    Private Sub B_Delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Delete.Click
        ' No visible rows means nothing to delete, so the confirmation dialog is skipped.
        If DataGrid1.VisibleRowCount = 0 Then '避免空删除
            Exit Sub
        End If

        Dim objData As New StorageDataAccessA.WarningDB '实例化数据类
        Dim strSQL As String
        Dim objUpdate As New StorageCommonA.UpdateData.MassUpdate()
        If MsgBox("删除日志，确定吗？", MsgBoxStyle.YesNo, "删除对话框") = MsgBoxResult.Yes Then
            strSQL = "update warning set isdel=1 where id in  "
            ' Column index 0 lines up with id, the first column selected by the query.
            objUpdate.Update(DataGrid1, strSQL, 0)
            MsgBox("删除日志成功！")
        End If
        objUpdate = Nothing

        ' Runs even when the user answers No.
        Call reshow() '执行查询显示
    End Sub

    '清空所有日志
    Private Sub B_ClearLog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_ClearLog.Click
        Dim objData As New StorageDataAccessA.WarningDB

        Dim strSql As String
        ' There is no where clause, so every row in warning gets isdel=1.
        strSql = "Update warning set isdel=1 "
        objData.Delete(strSql)
        MsgBox("日志已全部清空")

        reshow() '执行查询显示
    End Sub

#End Region

End Class
