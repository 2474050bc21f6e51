' Lists goods that are on a pick list but not yet shipped, and records the outbound inspection for
' the rows the user selects. B_Check_Click sums the selected rows' quantity, weight and volume
' into FormOutCheckDetail and builds the id list in sqlBac; the public Check method then reads
' sqlBac in its fail branch. So B_Check_Click must run before Check for the warnings to cover the
' selected goods. Several buttons rebind the grid through GoodsDB.Infoview and reformat it with
' FormGoodsDG. Grid column indexes 0, 1, 2, 6, 7 and 8 used below follow the order of that column
' list.
Imports system.Runtime.InteropServices
Imports StorageBusniessFacadeA.FormGoodsDG
Imports MyControl.DataGridFormat
Imports StorageCommonA.UpdateData
Public Class FormOutCheck
    Inherits StorageCommonA.FormCss

#Region " Windows 窗体设计器生成的代码 "

    Public Sub New()

        MyBase.New()

        '该调用是 Windows 窗体设计器所必需的。
        InitializeComponent()

        '在 InitializeComponent() 调用之后添加任何初始化


    End Sub


#End Region

    ''' <summary>
    ''' An open id list shared between B_Check_Click and Check; it starts with 0 so each selected id
    ''' can be appended as "," plus the id. For ids 12 and 15 it reads " (0,12,15", and Check passes
    ''' ")" to Infoview as a separate argument.
    ''' </summary>
    Dim sqlBac As String = " (0"
    ''' <summary>
    ''' Flag "1" marks the grid's selected goods as passed; any other non-empty flag saves one
    ''' warning per goods row listed in sqlBac and marks them as failed.
    ''' </summary>
    Public Sub Check(ByVal OutCheckFlag As String, ByVal OutCheckNo As String, ByVal Person As String, ByVal amount1 As String, ByVal weight1 As String, ByVal vol1 As String, ByVal memo As String)
        Try
            If MsgBox("确认要出库验货吗？", MsgBoxStyle.YesNo, "验货对话框") = MsgBoxResult.Yes Then
                ' An empty flag is rejected here, before the numeric comparison below; a
                ' non-numeric flag raises a conversion error that the Catch shows.
                If OutCheckFlag.Length = 0 Then
                    MsgBox("验货状态不能为空")
                    Exit Sub
                End If
                If OutCheckFlag = 1 Then
                    ' Quotes in user text are doubled before being embedded. The statement stops
                    ' at "where id in " and is handed to Update with grid column 0, the id column.
                    Dim sql As String = "update goods set GoodsState='已出库检验',OutCheckFlag='" + Replace(OutCheckFlag.Trim, "'", "''") + "',OutCheckNo ='" + Replace(OutCheckNo, "'", "''") + " ',OutCheckPerson='" + Replace(Person, "'", "''") + "',OutCheckDate='" + Date.Now + "',OutCheckMemo='" + Replace(memo, "'", "''") + "' where id in "
                    Dim ss As New StorageCommonA.UpdateData.MassUpdate
                    ' Column 2 is the order number; a True result for an empty value stops the
                    ' whole inspection without any update.
                    If ss.StrEqual(DataGrid1, 2, "") Then
                        MsgBox("无法验货！")
                        Exit Sub
                    Else
                        ss.Update(DataGrid1, sql, 0)
                        ss = Nothing
                        MsgBox("出库验货成功！")
                    End If
                Else
                    Dim Warningdb As New StorageDataAccessA.WarningDB
                    Dim goodsdb As New StorageDataAccessA.GoodsDB
                    Dim Admindb As New StorageDataAccessA.AdminCodeDB
                    Dim dt As New DataTable
                    ' Blank inspected figures become "0" so the warning record always gets a
                    ' number.
                    If amount1 = "" Then
                        amount1 = 0
                    End If
                    If weight1 = "" Then
                        weight1 = 0
                    End If
                    If vol1 = "" Then
                        vol1 = 0
                    End If
                    ' One warning number is fetched per call and shared by every goods row saved
                    ' below.
                    Dim warningno As String = "W" & Admindb.GetCode("WarningNo")
                    Dim warningMemo As String = "出库检验异常：" & memo
                    Dim sql As String = "update goods set GoodsState='出库检验未通过' ,OutCheckFlag='" + Replace(OutCheckFlag.Trim, "'", "''") + "',OutCheckPerson='" & Replace(Person, "'", "''") & "',OutCheckDate='" & Date.Now & "',OutCheckMemo='" + Replace(memo, "'", "''") + "' where id in "

                    dt = goodsdb.Infoview("*", "and id in " & sqlBac & "", ")")
                    Dim i As Integer
                    For i = 0 To dt.Rows.Count - 1
                        With dt.Rows(i)
                            ' Each row's recorded pieces, weight and volume are stored next to the
                            ' inspected figures, with the prefixed memo, the inspector and the
                            ' current time.
                            Warningdb.save(warningno, .Item("订单编号"), .Item("委托号"), .Item("货物名称"), .Item("件数"), amount1, .Item("重量"), weight1, .Item("体积"), vol1, warningMemo, Person, Now, 6)
                        End With
                    Next
                    Dim sss As New StorageCommonA.UpdateData.MassUpdate
                    ' The status update runs only after every warning has been saved; an error in
                    ' the loop skips it.
                    sss.Update(DataGrid1, sql, 0)
                    sss = Nothing
                    MsgBox("已退回")
                    dt.Dispose()
                End If
            Else
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub

    Private Sub B_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Exit.Click
        Me.Close()
        Me.Dispose()
    End Sub
    Private Sub B_AllReadyOut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_AllReadyOut.Click
        Dim goodsdb As New StorageDataAccessA.GoodsDB
        ' Pieces and unit are joined as e.g. "5/box" in the quantity column (index 6); weight and
        ' volume sit at 7 and 8. Only picked, not yet shipped goods are listed.
        DataGrid1.DataSource = goodsdb.Infoview("[id],货物状态,订单编号,委托号,货物编号,货物名称,件数&'/'&单位 as 数量,重量,体积,货物大类,货物小类,包装方式,托盘号,托盘名称,库位号,录入人,录入时间,出库检验状态,出库检验时间,出库检验人,出库检验号,出库检验备注", " and 拣货单状态=1 and 出库状态=0", "")
        Dim sss As New StorageBusniessFacadeA.FormGoodsDG(Datagrid1)
        sss.getFormatDataGrid()

    End Sub

    Private Sub B_SelectAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_SelectAll.Click
        ' An empty grid has nothing to select, so the loop is skipped.
        If DataGrid1.VisibleRowCount = 0 Then Exit Sub
        Dim n As Integer
        For n = 0 To CType(DataGrid1.DataSource, DataTable).Rows.Count - 1
            DataGrid1.Select(n)
        Next

    End Sub

    Private Sub B_Search1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Search1.Click
        Dim goodsdb As New StorageDataAccessA.GoodsDB
        Dim sort As String
        If T_SortNo.Text <> "" Then
            ' sort starts as Nothing, which VB concatenates as an empty string; the pick-list
            ' number is matched as a prefix.
            sort += " and 拣货单号 LIKE '" & Replace(T_SortNo.Text, "'", "''") & "%'"
        End If

        ' The picked-but-not-shipped filter is always added, with or without a pick-list number.
        sort &= " and 拣货单状态=1 and 出库状态=0"
        DataGrid1.DataSource = goodsdb.Infoview("[id],货物状态,订单编号,委托号,货物编号,货物名称,件数&'/'&单位 as 数量,重量,体积,货物大类,货物小类,包装方式,托盘号,托盘名称,库位号,录入人,录入时间,出库检验状态,出库检验时间,出库检验人,出库检验号,出库检验备注", sort, "")
        Dim sss As New StorageBusniessFacadeA.FormGoodsDG(Datagrid1)
        sss.getFormatDataGrid()
    End Sub

    Private Sub B_Search_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Search.Click
        ' The search dialog gets mode 1 and a reference to this form.
        Dim f1 As New FormGoodsSearch

        f1.i = 1
        f1.FormOutCheck = Me
        f1.ShowDialog()
        f1.Dispose()
    End Sub
    ''' <summary>
    ''' The condition is passed to Infoview unchanged, in the place where the other buttons pass
    ''' strings starting with " and ".
    ''' </summary>
    Public Sub search(ByVal sql As String)
        Dim goodsdb As New StorageDataAccessA.GoodsDB
        DataGrid1.DataSource = goodsdb.Infoview("[id],货物状态,订单编号,委托号,货物编号,货物名称,件数&'/'&单位 as 数量,重量,体积,货物大类,货物小类,包装方式,托盘号,托盘名称,库位号,录入人,录入时间,出库检验状态,出库检验时间,出库检验人,出库检验号,出库检验备注", sql, "")
        Dim sss As New StorageBusniessFacadeA.FormGoodsDG(Datagrid1)
        sss.getFormatDataGrid()
    End Sub
    Private Sub B_Check_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Check.Click
        Try
            If DataGrid1.VisibleRowCount = 0 Then Exit Sub
            Dim mm As New StorageCommonA.UpdateData.MassUpdate
            If MsgBox("确认验货，确定吗？", MsgBoxStyle.YesNo, "验货对话框") = MsgBoxResult.Yes Then
                ' Or evaluates all three checks on the status column; a True result for any
                ' finished status ends the inspection.
                If mm.StrEqual(DataGrid1, 1, "已出库检验") Or mm.StrEqual(DataGrid1, 1, "已出库") Or mm.StrEqual(DataGrid1, 1, "出库检验未通过") Then
                    MsgBox("请重新选择验货，本次验货退出！")
                    Exit Sub
                End If
                Dim f1 As New FormOutCheckDetail()
                Dim i As Integer
                Dim weight As Double
                Dim amount As Double
                Dim vol As Double
                amount = 0
                weight = 0
                vol = 0
                ' Reset on every run so ids from an earlier selection do not carry over into
                ' Check.
                sqlBac = " (0"
                Dim dbGoods As New StorageDataAccessA.GoodsDB
                ' Rows are read by grid index; for two selected rows weighing 10.5 and 4 the total
                ' is 14.5.
                For i = 0 To CType(DataGrid1.DataSource, DataTable).Rows.Count - 1
                    If DataGrid1.IsSelected(i) Then
                        sqlBac &= "," & DataGrid1(i, 0).ToString
                        amount += CDbl(StorageCommonA.StrOp.LeftStr(DataGrid1(i, 6).ToString))
                        weight += CDbl(DataGrid1(i, 7).ToString)
                        vol += CDbl(DataGrid1(i, 8).ToString)
                    End If
                Next

                ' The totals are shown in the detail dialog, which gets this form as its owner;
                ' sqlBac stays filled after the dialog closes.
                f1.T_Amount.Text = Amount
                f1.T_weight.Text = Weight
                f1.T_vol.Text = vol
                f1.OutCheck = Me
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
                ' A True result for the in-stock status on column 1 stops the cancel before any
                ' update.
                If mm.StrEqual(DataGrid1, 1, "已入库") Then
                    MsgBox("货仍未检验，请重新选择取消验货，本次取消验货退出！")
                    Exit Sub
                End If
                ' Returns the goods to in-stock, clears the inspection number and memo, and
                ' records the current user and time.
                Dim sql As String = "update goods set GoodsState='已入库',OutCheckFlag='0', OutCheckDate='" & Now & " ',OutCheckPerson='" & Replace(StorageCommonA.PublicInfo.realname, "'", "''") & "' ,OutCheckNo='',OutCheckMemo='' where id in  "
                mm.Update(DataGrid1, sql, 0)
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
            ' Only the current row is used, not the selection; "* 1" forces the quantity text into
            ' a number.
            f1.T_id.Text = DataGrid1(DataGrid1.CurrentRowIndex, 0).ToString
            f1.initData.Text = StorageCommonA.StrOp.LeftStr(DataGrid1(DataGrid1.CurrentRowIndex, 6)).ToString * 1
            f1.initWeight = CDbl(DataGrid1(DataGrid1.CurrentRowIndex, 7).ToString) * 1
            f1.initVol = CDbl(DataGrid1(DataGrid1.CurrentRowIndex, 8).ToString) * 1
            f1.FormOutCheck = Me
            f1.ShowDialog()
            f1.Dispose()
        Catch ex As Exception
            MsgBox(Err.Description)

        End Try
    End Sub

    Private Sub B_ReShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_ReShow.Click
        Try
            Dim goodsdb As New StorageDataAccessA.GoodsDB
            If DataGrid1.VisibleRowCount = 0 Then Exit Sub
            ' Clearing the source first makes the grid drop the old binding before the fresh table
            ' is bound.
            DataGrid1.DataSource = Nothing
            DataGrid1.DataSource = goodsdb.Infoview("[id],货物状态,订单编号,委托号,货物编号,货物名称,件数&'/'&单位 as 数量,重量,体积,货物大类,货物小类,包装方式,托盘号,托盘名称,库位号,录入人,录入时间,出库检验状态,出库检验时间,出库检验人,出库检验号,出库检验备注", " and 拣货单状态=1 and 出库状态=0", "")
            Dim sss As New StorageBusniessFacadeA.FormGoodsDG(Datagrid1)
            sss.getFormatDataGrid()

        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub

    Private Sub SimpleButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton2.Click
        Dim selectDataTable As New DataTable
        If DataGrid1.DataSource Is Nothing Then
            Exit Sub
        Else
            selectDataTable = CType(DataGrid1.DataSource, DataTable)
        End If
        Dim dv As DataView = selectDataTable.DefaultView
        Dim i As Integer
        Dim arr As New ArrayList
        ' The selected rows are collected from the view first, so they match the grid in any
        ' sort order. Rows leave the grid's table only; the database is not touched.
        For i = 0 To dv.Count - 1
            If DataGrid1.IsSelected(i) Then
                arr.Add(dv(i).Row)
            End If
        Next
        ' Rows are deleted only after collection, because deleting inside the view loop would
        ' shift the indexes still being checked.
        For i = 0 To arr.Count - 1
            CType(arr(i), DataRow).Delete()
        Next
        selectDataTable.AcceptChanges()
        selectDataTable.Dispose()
    End Sub

    Private Sub B_Clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Clear.Click
        Dim selectdatatable As New datatable
        ' An empty table clears the grid; the pick-list number box is cleared too.
        DataGrid1.DataSource = selectdatatable
        T_SortNo.Text = ""
        selectdatatable.Dispose()
    End Sub
End Class
