' Runs outbound dispatch: an order chosen in DataGrid1 lists its goods that are in stock and not
' yet out-checked or shipped in DataGrid2, selected goods are gathered into DataGrid3, and
' generating a picking list stamps those goods with a new J-prefixed number and rebuilds DataGrid3
' sorted by storage location for printing through an Excel template. Goods are fetched by building
' an id list string that starts as " (0", gets "," & id appended per row, and is handed to
' Infoview with ")" as the last argument. The field sqlBac carries that list between B_SelectIn
' and Load, dt1 holds the goods table last bound to DataGrid3, and the field i serves as loop
' counter in several handlers. The public methods search, searchgoods and reshow are the entry
' points for refilling DataGrid1, DataGrid2 and DataGrid3 from outside this form.
Imports System.ComponentModel
Imports System.Management
Imports DevExpress.XtraEditors
Imports StorageCommonA
Imports StorageDataAccessA
Imports StorageBusniessFacadeA
Public Class FormOutAttemper

    Public Sub New()
        MyBase.New()

        'Windows 窗体设计器需要此调用。
        InitializeComponent()

        '在 InitializeComponent() 调用之后添加任何初始化

    End Sub

    ''' <summary>
    ''' Shared loop counter for the handlers below that use i without declaring it; no value is kept
    ''' across calls.
    ''' </summary>
    Dim i As Integer

    ''' <summary>
    ''' Goods table bound to DataGrid3 by B_SelectIn, B_Cancel and reshow; B_Cancel also takes its
    ''' row count as its loop bound.
    ''' </summary>
    Dim dt1 As New DataTable
    ''' <summary>
    ''' Id list for an SQL IN clause, left open: starting with 0 lets every id be appended as ","
    ''' &amp; id and keeps the list non-empty. Being Friend, it can be set before the form loads so
    ''' Load shows those orders; B_SelectIn rebuilds it and B_CreatSort resets it.
    ''' </summary>
    Friend sqlBac As String = " (0"
    '窗体加载控制
    Private Sub FormOutAttemper_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim OrderDB As New StorageDataAccessA.OrderDB
            Dim dt As New DataTable

            ' Orders whose id is in sqlBac; with the initial " (0" the list holds only 0. The ")"
            ' argument pairs with the parenthesis opened in sqlBac.
            dt = OrderDB.Infoview("[id],状态,订单编号,委托号,货主编号,货主名称,价值,件数,体积,重量,计费方式,销售人,录入人,录入时间,修改人,修改时间,预计入库时间,预计出库时间,备注", "and id in " & sqlBac & "", ")")

            Me.DataGrid1.DataSource = dt

            Dim t As New FormOrderDG(Me.DataGrid1)
            t.getFormatDataGrid()

        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub
    '打印拣货单
    Private Sub B_PrintSort_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_PrintSort.Click
        Dim dt As New DataTable
        ' Prints whatever DataGrid3 is bound to; after B_CreatSort that is the location-sorted
        ' table whose column 0 is id.
        If Me.DataGrid3.VisibleRowCount = 0 Then
            Exit Sub
        Else
            Dim app As Excel.Application = New Excel.ApplicationClass
            dt = Me.DataGrid3.DataSource
            Dim m, n As Integer
            Dim book As Excel.Workbook
            Try
                ' The template new.xls must sit in the application's startup folder; if opening it
                ' fails, Excel is quit and the error propagates out of this handler, which has no
                ' catch of its own.
                book = app.Workbooks.Open("" & System.Windows.Forms.Application.StartupPath & "\new.xls")
            Catch ex As Exception
                app.Quit()
                Throw
            End Try
            Dim sheet As Excel.Worksheet = book.ActiveSheet
            ' Data rows start at sheet row 5 and column 0 (id) is skipped, so table column c lands
            ' in sheet column c. Example: row 0's column 1 goes to cell (5,1).
            For m = 0 To dt.Rows.Count - 1
                For n = 0 To dt.Columns.Count - 2
                    sheet.Cells(m + 5, n + 1) = dt.Rows(m)(n + 1)
                    ' A row whose column 1 equals the previous row's has its first two sheet cells
                    ' blanked, so a run of goods at one location shows the location once; this
                    ' relies on the rows being ordered by 库位号 as B_CreatSort builds them. Example:
                    ' 库位号 A, A, B prints A, blank, B.
                    If m > 0 AndAlso dt.Rows(m)(1) = dt.Rows(m - 1)(1) Then
                        sheet.Cells(m + 5, 1) = ""
                        sheet.Cells(m + 5, 2) = ""
                    End If
                Next
            Next
            ' Row 3 is the header: picking list number in column 2, then label and value pairs for
            ' the DataGrid3 totals.
            sheet.Cells(3, 2) = T_SortNo.Text
            sheet.Cells(3, 4) = "总件数："
            sheet.Cells(3, 6) = "总重量："
            sheet.Cells(3, 8) = "总体积："
            sheet.Cells(3, 5) = T_Amount1.Text
            sheet.Cells(3, 7) = T_weight1.Text
            sheet.Cells(3, 9) = T_vol1.Text

            app.Visible = True
            With app.ActiveSheet.PageSetup
                .PrintGridlines = True
            End With
            ' Excel is made visible so the preview can be seen, and is quit once PrintPreview
            ' returns.
            sheet.PrintPreview()
            app.Quit()
            app = Nothing

        End If

    End Sub
    '待出库订单查询按钮
    Private Sub B_Search_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Search.Click
        Dim FormOutAttemperSearch As New FormOutAttemperSearch
        ' The search dialog gets flag = 1 and a reference to this form; search below is the public
        ' method here that replaces DataGrid1 with orders matching a condition string.
        FormOutAttemperSearch.flag = 1
        FormOutAttemperSearch.FormOutAttemper = Me
        FormOutAttemperSearch.ShowDialog()
        FormOutAttemperSearch.Dispose()
    End Sub
    '导入出库申请单
    Private Sub B_UpLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_UpLoad.Click
        Dim FormOutUpLoad As New FormOutUpLoad
        FormOutUpLoad.OutAttemper = Me
        FormOutUpLoad.ShowDialog()
        FormOutUpLoad.Dispose()
    End Sub
    ''' <summary>
    ''' Adds the goods selected in DataGrid2 to DataGrid3 by re-querying all ids already in
    ''' DataGrid3 plus the selected ones, then recomputes the DataGrid3 totals.
    ''' </summary>
    Private Sub B_SelectIn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_SelectIn.Click
        Try
            Dim dtGoodsInfo, dtGoodsSortInfo As New DataTable
            Dim j As Integer

            '调度按钮单击后,初始化待分配物品信息表,赋为空,
            If Me.T_SortNo.Text <> "" Then
                ' A non-empty T_SortNo marks DataGrid3 as a generated picking list, so it is
                ' replaced rather than extended.
                Me.DataGrid3.DataSource = dtGoodsInfo
                Me.T_SortNo.Text = ""
            End If
            '将中间被选中订单的id赋值初始

            sqlBac = " (0"
            Dim GoodsDB As New StorageDataAccessA.GoodsDB

            ' Nothing is added when DataGrid2 is empty, but sqlBac has already been reset.
            If Me.DataGrid2.VisibleRowCount = 0 Then
                Exit Sub
            End If
            dtGoodsInfo = Me.DataGrid2.DataSource


            ' Ids already in DataGrid3 are carried over first, so repeated clicks accumulate
            ' goods.
            If Me.DataGrid3.VisibleRowCount <> 0 Then
                dtGoodsSortInfo = Me.DataGrid3.DataSource
                For j = 0 To dtGoodsSortInfo.Rows.Count - 1
                    sqlBac = sqlBac & "," & dtGoodsSortInfo.Rows(j)(0)
                Next

            End If



            ' Selection indexes are grid rows, so the id is read through DefaultView, whose row
            ' order follows the grid's current sort rather than the table's.
            For j = 0 To CType(Me.DataGrid2.DataSource, DataTable).Rows.Count - 1
                If Me.DataGrid2.IsSelected(j) Then
                    sqlBac = sqlBac & "," & dtGoodsInfo.DefaultView(j)(0)
                End If
            Next
            ' Totals below read columns 8, 9 and 10 of this list: 件数, 重量, 体积.
            dt1 = GoodsDB.Infoview("id,货物状态,货物编号,货物名称,拣货单状态,拣货单时间,拣货单号,拣货单人,件数,重量,体积,长,宽,高,货物大类,货物小类", "and id in" & sqlBac & "", ")")
            Me.DataGrid3.DataSource = dt1

            Dim t As New FormGoodsDG(Me.DataGrid3)
            t.getFormatDataGrid()
            Dim vol, weight, amount As Double
            vol = 0
            weight = 0
            amount = 0
            ' Example: two rows with 件数 2 and 3 give T_Amount1 = 5; an empty result leaves all
            ' three totals at 0.
            If dt1.Rows.Count > 0 Then
                For i = 0 To dt1.Rows.Count - 1
                    Dim dt As DataRow = dt1.Rows(i)
                    vol = vol + dt(10)
                    weight = weight + dt(9)
                    amount = amount + dt(8)
                    dt = Nothing
                Next
            End If
            Me.T_Amount1.Text = amount
            Me.T_vol1.Text = vol
            Me.T_weight1.Text = weight
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Replaces DataGrid1 with orders matching sql, a condition fragment of the form B_Search1
    ''' builds (e.g. " and 订单编号 LIKE 'A%'"); unlike Load, no closing ")" is passed, so sql must be
    ''' complete.
    ''' </summary>
    Public Sub search(ByVal sql As String)
        Dim OrderDB As New StorageDataAccessA.OrderDB

        Me.DataGrid1.DataSource = OrderDB.Infoview("[id],状态,订单编号,委托号,货主编号,货主名称,价值,件数,体积,重量,计费方式,销售人,录入人,录入时间,修改人,修改时间,预计入库时间,预计出库时间,备注", sql, "")

        Dim t As New FormOrderDG(Me.DataGrid1)
        t.getFormatDataGrid()
    End Sub
    ''' <summary>
    ''' Removes the selected rows from DataGrid3 by re-querying only the ids of unselected rows;
    ''' with nothing left the list is just " (0".
    ''' </summary>
    Private Sub B_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Cancel.Click
        Try

            Dim dtGoodsSortInfo As New DataTable
            Dim GoodsDB As New StorageDataAccessA.GoodsDB
            Dim j As Integer
            If Me.DataGrid3.VisibleRowCount = 0 Then
                Exit Sub
            End If
            Dim sql As String = " (0"
            dtGoodsSortInfo = Me.DataGrid3.DataSource
            ' Example: three rows with only row 1 selected give " (0,<id of row 0>,<id of row 2>".
            For j = 0 To dt1.Rows.Count - 1
                If Me.DataGrid3.IsSelected(j) = False Then
                    sql = sql & "," & dtGoodsSortInfo.DefaultView(j)(0)
                End If
            Next

            ' This shorter column list puts 件数, 重量, 体积 at 4, 5, 6, hence the different indexes
            ' from B_SelectIn.
            dt1 = GoodsDB.Infoview("id,货物状态,货物编号,货物名称,件数,重量,体积,长,宽,高,货物大类,货物小类", "and id in" & sql & "", ")")
            Me.DataGrid3.DataSource = dt1

            Dim t As New FormGoodsDG(Me.DataGrid3)
            t.getFormatDataGrid()
            Dim vol, weight, amount As Double
            vol = 0
            weight = 0
            amount = 0
            If dt1.Rows.Count > 0 Then
                For i = 0 To dt1.Rows.Count - 1
                    Dim dt As DataRow = dt1.Rows(i)
                    vol = vol + dt(6)
                    weight = weight + dt(5)
                    amount = amount + dt(4)
                    dt = Nothing
                Next
            End If
            Me.T_Amount1.Text = amount
            Me.T_vol1.Text = vol
            Me.T_weight1.Text = weight
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub
    '生成拣货单
    Private Sub B_CreatSort_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_CreatSort.Click
        Try
            Dim AdminCodeDB As New StorageDataAccessA.AdminCodeDB
            Dim GoodsDB As New StorageDataAccessA.GoodsDB
            Dim StorageDB As New StorageDataAccessA.StorageDB
            Dim SortNo, DepotName, DepotNo, PalletNo, PalletName As String
            Dim dtSort, dtGoodsSortInfo As New DataTable
            Dim i, j, k As Integer

            '判断是否已出库,已入库才能生成拣货单
            If Me.DataGrid3.VisibleRowCount = 0 Then
                Exit Sub
            End If
            ' Every row is selected first, because the MassUpdate check and update below take the
            ' grid itself rather than a list of ids.
            For i = 0 To CType(Me.DataGrid3.DataSource, DataTable).Rows.Count - 1
                Me.DataGrid3.Select(i)
            Next
            Dim MassUpdateClass As New StorageCommonA.UpdateData.MassUpdate
            If MsgBox("确认生成拣货单，确定吗？", MsgBoxStyle.YesNo, "拣货单对话框") = MsgBoxResult.Yes Then
                ' The check runs on column 1 (货物状态): the list is refused when StrEqual reports
                ' 已出库, or does not report 已入库.
                If MassUpdateClass.StrEqual(Me.DataGrid3, 1, "已出库") Or Not MassUpdateClass.StrEqual(Me.DataGrid3, 1, "已入库") Then
                    MsgBox("请重新选择生成拣货单，本次操作退出！")
                    Exit Sub
                Else
                    ' The number is "J" followed by the next code AdminCodeDB returns for the key
                    ' SortNo.
                    SortNo = "J" & AdminCodeDB.GetCode("SortNo")
                    Dim msg As String = "拣货单号为：" & SortNo
                    ' The statement ends at "where id in" and is handed to MassUpdate.Update with
                    ' column 0 of DataGrid3, the id column; the date is the client clock, and
                    ' OutDifFlag is set to 1 alongside the sort fields.
                    Dim Sql As String = "update goods set SortFlag=1, SortDate='" & Now() & " ',SortPerson='" & PublicInfo.realname & "' ,SortNo='" & SortNo & "',OutDifFlag=1 where id in  "
                    MassUpdateClass.Update(Me.DataGrid3, Sql, 0)
                    Me.T_SortNo.Text = SortNo
                    MsgBox("生成拣货单成功！" & msg & " ")

                    Dim Column1 As New DataColumn '库位号列
                    Dim Column2 As New DataColumn '库位名称列
                    Dim Column3 As New DataColumn '托盘号列
                    Dim Column4 As New DataColumn '托盘名称列
                    Dim Column5 As New DataColumn '订单编号列
                    Dim Column6 As New DataColumn '货物名称列
                    Dim Column7 As New DataColumn '件数列
                    Dim Column8 As New DataColumn '重量列
                    Dim Column9 As New DataColumn '体积列
                    Dim Column10 As New DataColumn 'id列
                    Column10.ColumnName = "id"
                    Column1.ColumnName = "库位号"
                    Column2.ColumnName = "库位名称"
                    Column3.ColumnName = "托盘号"
                    Column4.ColumnName = "托盘名称"
                    Column5.ColumnName = "订单编号"
                    Column6.ColumnName = "货物名称"
                    Column7.ColumnName = "件数"
                    Column8.ColumnName = "重量"
                    Column9.ColumnName = "体积"
                    ' Column order here fixes the indexes used by the loop below and by
                    ' B_PrintSort: id first, then 库位号 and 库位名称, which print blank on repeats.
                    dtGoodsSortInfo.Columns.Add(Column10)
                    dtGoodsSortInfo.Columns.Add(Column1)
                    dtGoodsSortInfo.Columns.Add(Column2)
                    dtGoodsSortInfo.Columns.Add(Column3)
                    dtGoodsSortInfo.Columns.Add(Column4)
                    dtGoodsSortInfo.Columns.Add(Column5)
                    dtGoodsSortInfo.Columns.Add(Column6)
                    dtGoodsSortInfo.Columns.Add(Column7)
                    dtGoodsSortInfo.Columns.Add(Column8)
                    dtGoodsSortInfo.Columns.Add(Column9)
                    ' Re-read by the new number, ordered by 库位号 so goods at one location are
                    ' adjacent; columns are 库位号 0, 托盘号 1, 托盘名称 2, 订单编号 3, 货物名称 4, 件数 5, 重量 6, 体积
                    ' 7, id 8.
                    dtSort = GoodsDB.Infoview("库位号,托盘号,托盘名称,订单编号,货物名称,件数,重量,体积,id", "and 拣货单号='" & SortNo & "'", " Order by 库位号")
                    Dim m As DataRow

                    For k = 0 To dtSort.Rows.Count - 1
                        ' The variable names cross the columns: DepotNo and DepotName take 托盘号 and
                        ' 托盘名称, PalletNo takes 库位号, and each value still lands in the output
                        ' column of the same name.
                        DepotNo = dtSort.Rows(k)(1)
                        DepotName = dtSort.Rows(k)(2)
                        PalletNo = dtSort.Rows(k)(0)
                        ' The location name comes from a per-row StorageDB lookup by 库位号; with no
                        ' match Rows(0) throws, the catch shows the error, and the goods update
                        ' above has already been applied.
                        PalletName = StorageDB.DepotInfoview("DepotName", "and DepotNo='" & PalletNo & "'", "").Rows(0)(0)
                        m = dtGoodsSortInfo.NewRow
                        m(0) = dtSort.Rows(k)(8)
                        m(1) = PalletNo
                        m(2) = PalletName
                        m(3) = DepotNo
                        m(4) = DepotName
                        m(5) = dtSort.Rows(k)(3)
                        m(6) = dtSort.Rows(k)(4)
                        m(7) = dtSort.Rows(k)(5)
                        m(8) = dtSort.Rows(k)(6)
                        m(9) = dtSort.Rows(k)(7)
                        dtGoodsSortInfo.Rows.Add(m)
                    Next
                    ' DataGrid3 now holds this table rather than dt1, and is formatted with FormDG
                    ' instead of FormGoodsDG.
                    Me.DataGrid3.DataSource = dtGoodsSortInfo
                    Dim t As New FormDG(Me.DataGrid3)
                    t.getFormatDataGrid()
                End If
            End If
            MassUpdateClass = Nothing
            ' sqlBac is reset whether or not the user confirmed.
            sqlBac = " (0"
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Re-queries DataGrid3's goods by their ids in column 0, now including 托盘号 and 托盘名称; it works
    ''' on both the goods table and the generated picking table since both keep id first. Totals are
    ''' left as they were.
    ''' </summary>
    Public Sub reshow()
        Dim dtCancel As New DataTable
        Dim goodsdb As New StorageDataAccessA.GoodsDB
        dtCancel = CType(Me.DataGrid3.DataSource, DataTable)
        Dim sql As String = " (0"
        For i = 0 To dtCancel.Rows.Count - 1
            sql = sql & "," & dtCancel.Rows(i)(0)
        Next
        dt1 = goodsdb.Infoview("id,货物状态,货物编号,货物名称,托盘号,托盘名称,拣货单状态,拣货单时间,拣货单号,拣货单人,件数,重量,体积,长,宽,高,货物大类,货物小类", "and id in" & sql & "", ")")
        Me.DataGrid3.DataSource = dt1
        Dim t As New FormGoodsDG(Me.DataGrid3)
        t.getFormatDataGrid()
    End Sub

    ''' <summary>
    ''' Selects every row of DataGrid3, the same loop B_CreatSort runs before its checks.
    ''' </summary>
    Private Sub B_SelectAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Me.DataGrid3.VisibleRowCount = 0 Then
            Exit Sub
        Else
            Dim i As Integer
            For i = 0 To CType(Me.DataGrid3.DataSource, DataTable).Rows.Count - 1
                Me.DataGrid3.Select(i)
            Next
        End If

    End Sub
    ''' <summary>
    ''' Fills DataGrid2 from a condition fragment, passed with ")" as the closing argument, and
    ''' refreshes the DataGrid2 totals T_Amount, T_vol and T_weight, not the T_*1 boxes of
    ''' DataGrid3.
    ''' </summary>
    Public Sub searchgoods(ByVal sql As String)
        Dim GoodsDB As New StorageDataAccessA.GoodsDB
        Dim dt As New DataTable
        dt = GoodsDB.Infoview("id,货物状态,货物编号,货物名称,件数,重量,体积,长,宽,高,货物大类,货物小类", sql, ")")
        Me.DataGrid2.DataSource = dt
        Dim t As New FormGoodsDG(Me.DataGrid2)
        t.getFormatDataGrid()
        Dim vol, weight, amount As Double
        vol = 0
        weight = 0
        amount = 0
        If dt.Rows.Count > 0 Then
            For i = 0 To dt.Rows.Count - 1
                ' This dt1 is a local DataRow hiding the dt1 field, so the DataGrid3 table is
                ' untouched.
                Dim dt1 As DataRow = dt.Rows(i)
                vol = vol + dt1(6)
                weight = weight + dt1(5)
                amount = amount + dt1(4)
                dt1 = Nothing
            Next
        End If
        Me.T_Amount.Text = amount
        Me.T_vol.Text = vol
        Me.T_weight.Text = weight

    End Sub

    Private Sub B_Search1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Search1.Click
        Dim sql As String = ""
        Dim OrderDB As New StorageDataAccessA.OrderDB
        If Me.T_OrderNo.Text <> "" Then

            ' Prefix match on order number; single quotes are doubled so the text stays inside the
            ' SQL literal. Example: A'1 becomes LIKE 'A''1%'. Empty text adds no condition, so all
            ' orders load.
            sql = sql & " and 订单编号 LIKE '" & Replace(T_OrderNo.Text, "'", "''") & "%'"
        End If

        Me.DataGrid1.DataSource = OrderDB.Infoview("[id],状态,订单编号,委托号,货主编号,货主名称,价值,件数,体积,重量,计费方式,销售人,录入人,录入时间,修改人,修改时间,预计入库时间,预计出库时间,备注", "" & sql & "", "")

        Dim t As New FormOrderDG(Me.DataGrid1)
        t.getFormatDataGrid()
    End Sub
    ''' <summary>
    ''' Checking selects and unchecking unselects every row of DataGrid2, which is the selection
    ''' B_SelectIn reads.
    ''' </summary>
    Private Sub CheckBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.Click
        Dim i As Integer
        If Me.DataGrid2.VisibleRowCount = 0 Then
            Exit Sub
        End If
        If Me.CheckBox1.Checked = True Then
            For i = 0 To CType(Me.DataGrid2.DataSource, DataTable).Rows.Count - 1
                Me.DataGrid2.Select(i)
            Next
        Else
            For i = 0 To CType(Me.DataGrid2.DataSource, DataTable).Rows.Count - 1
                Me.DataGrid2.UnSelect(i)
            Next
        End If
    End Sub

    ''' <summary>
    ''' All three grids are bound to one empty table, and the controls in the two group boxes are
    ''' cleared through FormCss.
    ''' </summary>
    Private Sub B_Clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Clear.Click
        Dim dt As New DataTable
        Me.DataGrid1.DataSource = dt
        Me.DataGrid2.DataSource = dt
        Me.DataGrid3.DataSource = dt
        StorageCommonA.FormCss.ClearControl(Me.GroupBox4)
        StorageCommonA.FormCss.ClearControl(Me.GroupBox5)
        dt.Dispose()
    End Sub


    ''' <summary>
    ''' Clicking an order loads its goods that are in stock (入库状态=1) and not yet out-checked or
    ''' shipped into DataGrid2, with their totals.
    ''' </summary>
    Private Sub DataGrid1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGrid1.MouseUp
        Try
            If Me.DataGrid1.VisibleRowCount = 0 Then
                Exit Sub
            End If
            Dim dt As New DataTable
            Dim OrderDB As New StorageDataAccessA.OrderDB
            Dim node As String
            ' Column 2 of the order grid is 订单编号 in the column list used by Load, search and
            ' B_Search1.
            node = Me.DataGrid1.Item(Me.DataGrid1.CurrentRowIndex, 2).ToString
            dt = OrderDB.GoodsInfoview("id,货物状态,货物编号,货物名称,件数,重量,体积,长,宽,高,货物大类,货物小类", "and 订单编号 ='" & Replace(node, "'", "''") & "' and 入库状态=1 and 出库检验状态=0 and 出库状态=0", "")

            Me.DataGrid2.DataSource = dt

            Dim t As New FormGoodsDG(Me.DataGrid2)
            t.getFormatDataGrid()
            Dim vol, weight, amount As Double
            vol = 0
            weight = 0
            amount = 0
            If dt.Rows.Count > 0 Then
                For i = 0 To dt.Rows.Count - 1
                    Dim dt1 As DataRow = dt.Rows(i)
                    vol = vol + dt1(6)
                    weight = weight + dt1(5)
                    amount = amount + dt1(4)
                    dt1 = Nothing
                Next
            End If
            Me.T_Amount.Text = amount
            Me.T_vol.Text = vol
            Me.T_weight.Text = weight
            dt.Dispose()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub

    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        Try
            If Me.DataGrid2.VisibleRowCount = 0 Then
                Exit Sub
            End If
            Dim FormSpidGoods As New FormSpidGoods
            FormSpidGoods.T_id.Text = Me.DataGrid2.Item(Me.DataGrid2.CurrentRowIndex, 0).ToString
            ' Passes the current row's id and its 件数, 重量 and 体积 (columns 0, 4, 5, 6). A picking
            ' list, where there is one, is re-read after the dialog closes.
            FormSpidGoods.initData.Text = CDbl(Me.DataGrid2.Item(Me.DataGrid2.CurrentRowIndex, 4).ToString) * 1
            FormSpidGoods.initWeight = CDbl(Me.DataGrid2.Item(Me.DataGrid2.CurrentRowIndex, 5).ToString) * 1
            FormSpidGoods.initVol = CDbl(Me.DataGrid2.Item(Me.DataGrid2.CurrentRowIndex, 6).ToString) * 1
            FormSpidGoods.formOutSp = Me
            FormSpidGoods.ShowDialog()
            FormSpidGoods.Dispose()
            If Not Me.DataGrid3.DataSource Is Nothing Then reshow()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' The dialog gets i = 2 and this form as FormOutAttemper; searchgoods is the public method
    ''' here that refills DataGrid2 from a condition.
    ''' </summary>
    Private Sub B_SearchGoods_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_SearchGoods.Click
        Dim FormGoodsSearch As New FormGoodsSearch
        FormGoodsSearch.i = 2
        FormGoodsSearch.FormOutAttemper = Me
        FormGoodsSearch.ShowDialog()
        FormGoodsSearch.Dispose()
    End Sub

    ''' <summary>
    ''' Close followed by Dispose releases the form at once.
    ''' </summary>
    Private Sub B_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Exit.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Lists every good in stock and not yet out-checked or shipped, regardless of order, into
    ''' DataGrid2 with totals.
    ''' </summary>
    Private Sub B_ReShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_ReShow.Click
        Dim GoodsDB As New StorageDataAccessA.GoodsDB
        Dim dt As New DataTable
        ' The condition opens a parenthesis that the ")" argument pairs with, as in the id-list
        ' queries.
        dt = GoodsDB.Infoview("id,货物状态,货物编号,货物名称,件数,重量,体积,长,宽,高,货物大类,货物小类", "and (入库状态=1 and 出库检验状态=0 and 出库状态=0", ")")
        Me.DataGrid2.DataSource = dt
        Dim t As New FormGoodsDG(Me.DataGrid2)
        t.getFormatDataGrid()
        Dim vol, weight, amount As Double
        vol = 0
        weight = 0
        amount = 0
        If dt.Rows.Count > 0 Then
            For i = 0 To dt.Rows.Count - 1
                Dim dt1 As DataRow = dt.Rows(i)
                vol = vol + dt1(6)
                weight = weight + dt1(5)
                amount = amount + dt1(4)
                dt1 = Nothing
            Next
        End If
        Me.T_Amount.Text = amount
        Me.T_vol.Text = vol
        Me.T_weight.Text = weight
        dt.Dispose()
    End Sub
End Class
