' Lists storage orders in a grid and lets the user search, edit, soft-delete and refresh them.
' reshow loads every order through OrderDB.Infoview and then applies FormOrderDG formatting.
' B_Search_Click builds a string of " and ..." clauses from the filled-in criteria and passes it
' as Infoview's filter. Grid column 0 holds the order id and column 2 holds 订单编号, matching the
' column list both loaders request. The picker buttons set the inherited field tb to the target
' edit and then open a modal Base dialog whose a points back at this form.
Imports System.Windows.Forms
Imports StorageCommonA
Imports StorageDataAccessA
Imports StorageCommonA.FormCss
Imports StorageDataAccessA.GoodsDB
Imports StorageBusniessFacadeA.FormOrderDG
Imports StorageCommonA.UpdateData

Public Class FormAccount
    Inherits FormCss
    Dim PL As New PublicClass

#Region "DataGrid双击修改"
    Private Sub DataGrid1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGrid1.DoubleClick
        ' With no visible rows, CurrentRowIndex does not point at a real row, so the dialog is
        ' skipped.
        If DataGrid1.VisibleRowCount = 0 Then Exit Sub
        Dim FormAccountInfo As New FormAccountInfo
        FormAccountInfo.ID = DataGrid1.Item(DataGrid1.CurrentRowIndex, 0).ToString
        FormAccountInfo.ShowDialog()
        FormAccountInfo.Dispose()
    End Sub
#End Region

#Region "删除"
    Private Sub B_Delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Delete.Click
        Dim deldata As New MassUpdate
        Dim ExDB As New GoodsDB
        Dim dt As New DataTable
        Dim i As Integer
        Dim updatemian As String
        Try
            If DataGrid1.VisibleRowCount = 0 Then Exit Sub

            If PublicClass.DeleteYesNo = True Then
                ' The statement ends at "where id in ", and the grid plus column 0 (id) are passed
                ' along with it, so orders are flagged isdel=1 rather than removed.
                deldata.Update(DataGrid1, "update StorageOrder set isdel=1 where id in ", 0)

                dt = Me.DataGrid1.DataSource
                ' Each DataTable row index is tested against the grid's selection, and the goods
                ' of every selected order are deleted by its order number.
                For i = 0 To dt.Rows.Count - 1
                    If Me.DataGrid1.IsSelected(i) Then
                        updatemian = Me.DataGrid1.Item(i, 2)
                        ExDB.DeleteGoods(updatemian)
                    End If
                Next
                PublicClass.DeleteSuccess()
            End If
            ' Runs whether or not the user confirmed, so the grid is reloaded either way; an
            ' exception skips it.
            reshow()
        Catch ex As Exception
            ' Err.Description carries the message of the exception just caught.
            MsgBox(Err.Description)
        End Try
    End Sub


    Private Sub B_amend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_amend.Click
        Dim FormAccountInfo As New FormAccountInfo
        If DataGrid1.VisibleRowCount = 0 Then Exit Sub

        ' Same path as the double-click, but the grid is reloaded afterwards so edits made in the
        ' dialog show up.
        FormAccountInfo.ID = DataGrid1.Item(DataGrid1.CurrentRowIndex, 0).ToString
        FormAccountInfo.ShowDialog()
        FormAccountInfo.Dispose()
        reshow()
    End Sub


#End Region


#Region "刷新"
    Private Sub B_ReShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_ReShow.Click
        reshow()
    End Sub

    ''' <summary>
    ''' Loads all orders with an empty filter; the column list fixes the grid's column positions
    ''' that other handlers index into.
    ''' </summary>
    Public Sub reshow()
        Dim dt As New DataTable
        Dim exdb As New StorageDataAccessA.OrderDB
        Dim MyDataGridFormat As StorageBusniessFacadeA.FormOrderDG
        dt = exdb.Infoview("id,状态,订单编号,委托号,货主编号,货主名称,计费方式,销售人,价值,件数,体积,重量,录入人,录入时间,修改人,修改时间,预计入库时间,预计出库时间,备注", "", "")
        ' Clearing the source first makes the grid drop its old binding before taking the new
        ' table.
        DataGrid1.DataSource = Nothing
        DataGrid1.DataSource = dt
        T_Count.Text = CType(Me.DataGrid1.DataSource, DataTable).Rows.Count
        ' Formatting is applied after binding, because it works on the grid's current columns.
        MyDataGridFormat = New StorageBusniessFacadeA.FormOrderDG(DataGrid1)
        MyDataGridFormat.getFormatDataGrid()
        dt.Dispose()
    End Sub
#End Region

#Region "退出"
    Private Sub B_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Exit.Click
        ' Close is followed by an explicit Dispose.
        Me.Close()
        Me.Dispose()
    End Sub
#End Region

#Region "查询函数"
    Private Function SqlText(ByVal value As String) As String
        ' Doubles single quotes so the value stays inside one quoted SQL literal: O'Neil becomes
        ' O''Neil.
        Return Replace(value, "'", "''")
    End Function

    Private Function SqlDate(ByVal value As String) As String
        ' Parses with the current culture and writes an invariant year-month-day time form for use
        ' between # delimiters; unparsable text makes CDate throw.
        Return CDate(value).ToString("yyyy-MM-dd HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' Each non-empty criterion appends one " and ..." clause to aa, so all given criteria must
    ''' hold together; with none filled in, all orders are returned.
    ''' </summary>
    Private Sub B_Search_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Search.Click
        Dim t_date1, t_date2, t_date3, t_date4, t_date5, t_date6, t_date7, t_date8, t_date9, t_date10 As String
        Dim aa As String = ""
        Dim exdb As New StorageDataAccessA.OrderDB
        Dim MyDataGridFormat As StorageBusniessFacadeA.FormOrderDG
        Dim dt As New DataTable
        Dim i As Integer
        Dim reInfo As String

        '在订单信息上查询货物编号
        If T_GoodsNo.Text <> "" Then
            ' Finds the 委托号 of goods whose number starts with the text; no match stops the search
            ' with a message instead of showing an empty grid.
            dt = exdb.GoodsInfoview("委托号", "and 货物编号 LIKE '" & SqlText(T_GoodsNo.Text) & "%'", "")
            If dt.Rows.Count = 0 Then
                MsgBox("请检查货物编号输入是否正确，没有找到满足该条件的订单")
                Exit Sub
            Else
                ' Every matching row's 委托号 is used, in the same form as the goods-name filter.
                reInfo = " ('0"
                For i = 0 To dt.Rows.Count - 1
                    reInfo &= "','" & SqlText(dt.Rows(i)(0).ToString)  '委托号
                Next
                aa &= " and 委托号 in " & reInfo & "')"
            End If
        End If

        '在订单信息上查询货物名称
        If T_GoodsName.Text <> "" Then
            ' When both goods number and goods name are given, an order must satisfy both IN
            ' lists.
            dt = exdb.GoodsInfoview("委托号", "and 货物名称 LIKE '" & SqlText(T_GoodsName.Text) & "%'", "")
            If dt.Rows.Count = 0 Then
                MsgBox("请检查货物名称输入是否正确，没有找到满足该条件的订单")
                Exit Sub
            Else
                Dim tmp1 As String = " ('0"
                For i = 0 To dt.Rows.Count - 1
                    tmp1 &= "','" & SqlText(dt.Rows(i)(0).ToString)
                Next
                aa &= " and 委托号 in " & tmp1 & "')"
            End If
        End If

        If T_OrderNo.Text <> "" Then
            ' Text fields use a prefix match: "AB" matches values beginning with AB.
            aa &= " and 订单编号 LIKE '" & SqlText(T_OrderNo.Text) & "%'"
        End If
        If T_billno.Text <> "" Then
            aa &= " and 委托号 LIKE '" & SqlText(T_billno.Text) & "%'"
        End If
        If B_State.Text <> "" Then
            aa &= " and 状态 LIKE '" & SqlText(B_State.Text) & "%'"
        End If
        If T_Value.Text <> "" Then
            ' Value, volume, count and weight need an exact match, written as quoted text.
            aa &= " and 价值 = '" & SqlText(T_Value.Text) & "'"
        End If
        If T_vol.Text <> "" Then
            aa &= " and 体积 = '" & SqlText(T_vol.Text) & "'"
        End If
        If T_Amount.Text <> "" Then
            aa &= " and 件数 = '" & SqlText(T_Amount.Text) & "'"
        End If
        If T_weight.Text <> "" Then
            aa &= " and 重量 = '" & SqlText(T_weight.Text) & "'"
        End If

        If t_FeeWay.Text <> "" Then
            aa &= " and 计费方式 LIKE '" & SqlText(t_FeeWay.Text) & "%'"
        End If

        If B_Customer.Text <> "" Then
            aa &= " and 货主名称 LIKE '" & SqlText(B_Customer.Text) & "%'"
        End If
        If B_Person.Text <> "" Then
            ' Sales person and input person must match exactly, unlike the prefix match on
            ' customer name.
            aa &= " and 销售人 = '" & SqlText(B_Person.Text) & "'"
        End If
        If B_InputPerson.Text <> "" Then
            aa &= " and 录入人 = '" & SqlText(B_InputPerson.Text) & "'"
        End If

        ' Date and time are joined into one string; each pair is used only when its date box is
        ' filled.
        t_date1 = DateEdit1.Text & " " & TimeEdit1.Text
        t_date2 = DateEdit2.Text & " " & TimeEdit2.Text
        t_date3 = DateEdit3.Text & " " & TimeEdit3.Text
        t_date4 = DateEdit4.Text & " " & TimeEdit4.Text
        t_date5 = DateEdit5.Text & " " & TimeEdit5.Text
        t_date6 = DateEdit6.Text & " " & TimeEdit6.Text
        t_date7 = DateEdit7.Text & " " & TimeEdit7.Text
        t_date8 = DateEdit8.Text & " " & TimeEdit8.Text
        t_date9 = DateEdit9.Text & " " & TimeEdit9.Text
        t_date10 = DateEdit10.Text & " " & TimeEdit10.Text

        If DateEdit1.Text <> "" Then
            ' An empty end date falls back to Now, which becomes culture-formatted text and is
            ' parsed again by SqlDate.
            If DateEdit2.Text = "" Then '结束时间为空，默认为当前时间
                t_date2 = Now()
            End If
            ' between includes both ends, so orders exactly at the start or end time are kept.
            aa &= " and 预计入库时间 between #" & SqlDate(t_date1) & "# and #" & SqlDate(t_date2) & "#"
        End If
        If DateEdit3.Text <> "" Then
            If DateEdit4.Text = "" Then '结束时间为空，默认为当前时间
                t_date4 = Now()
            End If
            aa &= " and 预计出库时间 between #" & SqlDate(t_date3) & "# and #" & SqlDate(t_date4) & "#"
        End If
        If DateEdit5.Text <> "" Then
            If DateEdit6.Text = "" Then '结束时间为空，默认为当前时间
                t_date6 = Now()
            End If
            ' Filters can use columns such as 入库时间 that are not among the displayed columns.
            aa &= " and 入库时间 between #" & SqlDate(t_date5) & "# and #" & SqlDate(t_date6) & "#"
        End If
        If DateEdit7.Text <> "" Then
            If DateEdit8.Text = "" Then '结束时间为空，默认为当前时间
                t_date8 = Now()
            End If
            aa &= " and 出库时间 between #" & SqlDate(t_date7) & "# and #" & SqlDate(t_date8) & "#"
        End If
        If DateEdit9.Text <> "" Then
            If DateEdit10.Text = "" Then '结束时间为空，默认为当前时间
                t_date10 = Now()
            End If
            aa &= " and 录入时间 between #" & SqlDate(t_date9) & "# and #" & SqlDate(t_date10) & "#"
        End If

        ' The built clauses become the filter; "" & aa & "" equals aa.
        DataGrid1.DataSource = exdb.Infoview("id,状态,订单编号,委托号,货主编号,货主名称,计费方式,销售人,价值,件数,体积,重量,录入人,录入时间,修改人,修改时间,预计入库时间,预计出库时间,备注", "" & aa & "", "")
        T_Count.Text = CType(Me.DataGrid1.DataSource, DataTable).Rows.Count

        MyDataGridFormat = New StorageBusniessFacadeA.FormOrderDG(DataGrid1)
        MyDataGridFormat.getFormatDataGrid()
        ' dt here is either the last goods lookup or the empty initial table.
        dt.Dispose()
    End Sub
#End Region

#Region "选择货主"
    Private Sub B_Customer_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles B_Customer.ButtonClick
        Try
            ' tb is set before the dialog opens, and a = Me links the dialog back to this form.
            tb = B_Customer
            Dim formbase As New Base(PublicInfo.DTCustomerInfo, "Customer", "viewCustomer", "StorageCommonA.FormAddCustomer", "2", "", 3, 4, "货主")
            formbase.a = Me
            formbase.ShowDialog()
            formbase.Dispose()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub
#End Region

#Region "选择销售人"
    Private Sub B_Person_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles B_Person.ButtonClick
        Try
            tb = B_Person
            ' Sales person and input person use the same user list; only the tb target differs.
            Dim formbase As New Base(PublicInfo.DTUserInfo, "UserInfo", "viewUser", "StorageCommonA.FormAddUser", "2", "", 3, 4, "用户")
            formbase.a = Me
            formbase.ShowDialog()
            formbase.Dispose()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub
#End Region

#Region "清除"
    Private Sub B_Clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Clear.Click

        ClearControl(GroupBox1)

        '清空表格
        Dim dt As DataTable
        dt = New DataTable
        ' Binding a new empty table clears the grid, so T_Count below shows 0.
        Me.DataGrid1.DataSource = dt '清空表格 ，在表中因为只是一个dt,而上面的会占用内存

        T_Count.Text = CType(Me.DataGrid1.DataSource, DataTable).Rows.Count

    End Sub
#End Region

#Region "录入人"
    Private Sub B_InputPerson_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles B_InputPerson.ButtonClick
        Try
            tb = B_InputPerson
            Dim formbase As New Base(PublicInfo.DTUserInfo, "UserInfo", "viewUser", "StorageCommonA.FormAddUser", "2", "", 3, 4, "用户")
            formbase.a = Me
            formbase.ShowDialog()
            formbase.Dispose()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub
#End Region

End Class
