''' <summary>
''' Windows form for scheduling an order's incoming goods onto pallet locations, and for cancelling
''' that scheduling. Picking an order in DataGrid1 fills DataGrid3 with its unscheduled goods.
''' Pallets gathered in DataGrid2 through the chooser dialog receive the selected goods, and
''' DataGrid4 lists goods already on a pallet. Scheduling and cancelling write the goods state and
''' the pallet's Num count through MassUpdate, then re-query the grids and recompute the piece,
''' weight and volume totals in the text boxes. The sqlBac field is shared scratch text for the SQL
''' in-lists these handlers build, and the handlers that build a list reset it first.
''' </summary>
Public Class FormInAttemper
    Inherits StorageCommonA.FormCss
#Region " Windows 窗体设计器生成的代码 "

   
    ''' <summary>
    ''' Form-level loop counter used by the For loops in B_Attemper, by the refresh loops of
    ''' B_Cancel and by both MouseUp handlers, which declare no counter of their own.
    ''' </summary>
    Dim i As Integer
#End Region
    ''' <summary>
    ''' In-list text built piece by piece: numeric lists start as " (0" and string lists as " ('0",
    ''' so a list is never empty, and the caller adds the closing quote and/or the ")" passed to
    ''' Infoview. Being Friend, it can be assigned elsewhere in the assembly before Load reads it;
    ''' left as is, Load's filter becomes id in (0).
    ''' </summary>
    Friend sqlBac As String = " (0"
    ''' <summary>
    ''' Opens the search dialog modally with this form attached, so the dialog can reach back to it;
    ''' the dialog is disposed as soon as it closes.
    ''' </summary>
    Private Sub B_Search_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Search.Click
        Dim fo As New FormSearch
        fo.i = 1
        fo.FormAttemper = Me
        fo.ShowDialog()
        fo.Dispose()
    End Sub

    Private Sub B_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Exit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Rebinds the order grid to orders matching the given filter fragment and applies the
    ''' FormInCheckDG layout; column 3 of this list is the 委托号 value that the scheduling handlers
    ''' read.
    ''' </summary>
    Sub search(ByVal sql As String)
        Dim objOd As New StorageDataAccessA.OrderDB
        Me.DataGrid1.DataSource = objOd.Infoview("[id],状态,订单编号,委托号,货主编号,货主名称,价值,件数,体积,重量,计费方式,销售人,录入时间,预计入库时间,预计出库时间,备注", sql, "")
        Dim formatdg As New StorageBusniessFacadeA.FormInCheckDG(Me.DataGrid1)
        formatdg.getFormatDataGrid()
    End Sub

    ''' <summary>
    ''' Same query as search with an empty filter, so every order is listed.
    ''' </summary>
    Private Sub B_AllInBill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_AllInBill.Click
        Dim objOd As New StorageDataAccessA.OrderDB
        Me.DataGrid1.DataSource = objOd.Infoview("[id],状态,订单编号,委托号,货主编号,货主名称,价值,件数,体积,重量,计费方式,销售人,录入时间,预计入库时间,预计出库时间,备注", "", "")
        Dim formatdg As New StorageBusniessFacadeA.FormInCheckDG(Me.DataGrid1)
        formatdg.getFormatDataGrid()
    End Sub

    ''' <summary>
    ''' Cancels scheduling for the goods selected in DataGrid4, returning them to an unscheduled
    ''' state and lowering the current pallet's count, then reloads the pallets and both goods grids
    ''' for the order in DataGrid1; the reload also runs when the user answers No.
    ''' </summary>
    Private Sub B_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Cancel.Click

        Try
            '总体积
            Dim total As Double
            Dim total_vol As Double
            'orderid
            Dim OrderId As String
            Dim vol_1 As Double
            Dim total_1 As Double
            Dim objOd As StorageDataAccessA.OrderDB
            Dim objGodowm As StorageDataAccessA.StorageDB
            Dim Dt As DataTable
            Dim Dt1 As DataTable
            Dim dttotal1 As DataTable
            Dim formatdg As StorageBusniessFacadeA.FormGoodsDG
            Dim formatdg1 As StorageBusniessFacadeA.FormGoodsDG
            Dim totalAmout As Double
            Dim totalAmout_1 As Double
            Dim rowCount As Integer
            Dim dg As StorageBusniessFacadeA.FormDG

            dttotal1 = New DataTable
            ' Nothing can be cancelled without scheduled goods on screen.
            If Me.DataGrid4.VisibleRowCount = 0 Then MsgBox("请选中一条已入库调度过的货物信息") : Exit Sub
            dttotal1 = Me.DataGrid4.DataSource

            'rowCount
            rowCount = CInt(Me.DataGrid2.Item(Me.DataGrid2.CurrentRowIndex, 4).ToString)
            ' The new pallet count is column 4 (目前容量) of DataGrid2's current row minus one per
            ' selected goods row; e.g. 10 with 3 rows selected gives 7.
            For i As Integer = 0 To dttotal1.Rows.Count - 1



                If Me.DataGrid4.IsSelected(i) Then
                    rowCount = rowCount - 1
                End If
            Next


            '更新货物状态为已入库检验
            Dim sql_32 As String
            Dim mu As New StorageCommonA.UpdateData.MassUpdate
            If MsgBox("确认取消调度，确定吗？", MsgBoxStyle.YesNo, "取消调度对话框") = MsgBoxResult.Yes Then
                ' The whole batch is dropped with nothing written when StrEqual reports column 1
                ' equal to '已入库' or column 2 equal to an empty string.
                If mu.StrEqual(Me.DataGrid4, 1, "已入库") Or _
                 mu.StrEqual(Me.DataGrid4, 2, "") Then
                    MsgBox("请重新选择取消调度，本次取消调度退出！")
                    Exit Sub
                End If
                '已入库检验过的货物返回到已入库检验状态否则返回到未入库状态
                If mu.StrEqual(Me.DataGrid4, 20, "1") Then

                    ' Column 20 is 入库检验状态 in DataGrid4's column list; both branches blank the
                    ' pallet, location and dispatch number fields and reset AttemperFlag to 0,
                    ' while date and person record the cancellation. The statement ends at 'where
                    ' id in' for Update to complete.
                    sql_32 = "update goods set GoodsState='已入库检验',StorageNo='',StorageName='',DepotNo='',AttemperFlag=0,AttemperDate='" _
                     & Now() & "',AttemperPerson='" & Replace(StorageCommonA.PublicInfo.realname, "'", "''") & "',AttemperNo='' where id in  "

                Else
                    sql_32 = "update goods set GoodsState='未入库',StorageNo='',StorageName='',DepotNo='',AttemperFlag=0,AttemperDate='" _
                     & Now() & "',AttemperPerson='" & Replace(StorageCommonA.PublicInfo.realname, "'", "''") & "',AttemperNo='' where id in  "
                End If
                ' Update is given column 0, the id column, to complete the trailing in-list; goods
                ' are written before the pallet count.
                mu.Update(Me.DataGrid4, sql_32, 0)
                '更新库位的目前容量
                sql_32 = "update SalverInfo set Num=" & CInt(rowCount) & " where id in  "
                ' Num takes the count computed above, applied to the pallet rows of DataGrid2
                ' through their id column.
                mu.Update(Me.DataGrid2, sql_32, 0)
                MsgBox("取消调度成功！")
            End If
            mu = Nothing


            ' After the confirmation block every pallet is reloaded, not only those DataGrid2
            ' showed before.
            objGodowm = New StorageDataAccessA.StorageDB
            Dim dt2 As DataTable
            dt2 = New DataTable

            dt2 = objGodowm.Infoview("[ID],托盘号,托盘名称,库位号,目前容量", "", "")
            Me.DataGrid2.DataSource = dt2
            dg = New StorageBusniessFacadeA.FormDG(Me.DataGrid2)
            dg.getFormatDataGrid()


            Dt = New DataTable
            Dt1 = New DataTable
            objOd = New StorageDataAccessA.OrderDB
            vol_1 = 0
            total_vol = 0
            total = 0
            total_1 = 0
            totalAmout_1 = 0
            totalAmout = 0
            ' With no order on screen the goods grids and totals are not refreshed.
            If Me.DataGrid1.VisibleRowCount = 0 Then Exit Sub
            ' Column 3 of the order grid is 委托号, matching the filter below; DataGrid1_MouseUp
            ' instead filters by 订单编号 from column 2.
            OrderId = Me.DataGrid1.Item(Me.DataGrid1.CurrentRowIndex, 3).ToString()

            ' Unscheduled goods of the order; in this column list index 4 is pieces, 5 weight and
            ' 6 volume, which the loop below sums.
            Dt = objOd.GoodsInfoview("id,货物状态,货物编号,货物名称,件数,重量,体积,长,宽,高,货物大类,货物小类", "and 委托号 ='" & Replace(OrderId, "'", "''") & "' and 调度状态=0 and 入库状态 = 0 ", "")

            Me.DataGrid3.DataSource = Dt
            formatdg = New StorageBusniessFacadeA.FormGoodsDG(Me.DataGrid3)
            formatdg.getFormatDataGrid()

            If Dt.Rows.Count > 0 Then
                For i = 0 To Dt.Rows.Count - 1
                    Dim dgrow As DataRow
                    dgrow = Dt.Rows(i)
                    ' Each sum relies on implicit conversion of the cell to Double; a DBNull cell
                    ' throws and the Catch shows the message, leaving the text boxes unchanged.
                    vol_1 = vol_1 + dgrow(6)
                    total_1 = total_1 + dgrow(5)
                    totalAmout_1 = totalAmout_1 + dgrow(4)
                    dgrow = Nothing
                Next
            End If
            Me.T_vol.Text = vol_1
            Me.T_weight.Text = total_1
            Me.T_Amount.Text = totalAmout_1


            ' Goods of the order scheduled but not yet stored; pieces, weight and volume sit at
            ' indexes 9, 10 and 11, and index 20 is the inspection flag the cancel branch tests.
            Dt1 = objOd.GoodsInfoview("id,货物状态,订单编号,委托号,货物编号,货物名称,托盘号,托盘名称,库位号,件数,重量,体积,包装方式,型号,货物大类,货物小类,调度状态,调度时间,调度人,调度号,入库检验状态", "and 委托号 ='" & Replace(OrderId, "'", "''") & "' and 调度状态=1 and 入库状态 = 0 ", "")

            Me.DataGrid4.DataSource = Dt1
            formatdg1 = New StorageBusniessFacadeA.FormGoodsDG(Me.DataGrid4)
            formatdg1.getFormatDataGrid()


            If Dt1.Rows.Count > 0 Then
                For i = 0 To Dt1.Rows.Count - 1
                    Dim dgrow As DataRow
                    dgrow = Dt1.Rows(i)
                    total_vol = total_vol + dgrow(11)
                    total = total + dgrow(10)
                    totalAmout = totalAmout + dgrow(9)
                    dgrow = Nothing
                Next
            End If
            Me.T_vol1.Text = total_vol
            Me.T_weight1.Text = total
            Me.T_Amount1.Text = totalAmout


        Catch ex As Exception
            ' Err reflects the caught exception, so its description is shown and the handler ends
            ' without rethrowing.
            MsgBox(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Lists all pallets with their current counts, replacing whatever B_Choose gathered.
    ''' </summary>
    Private Sub B_All_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_All.Click

        Dim objGodowm As New StorageDataAccessA.StorageDB
        Dim dt As New DataTable
        dt = objGodowm.Infoview("[ID],托盘号,托盘名称,库位号,目前容量", "", "")
        Me.DataGrid2.DataSource = dt
        Dim dg As New StorageBusniessFacadeA.FormDG(Me.DataGrid2)
        dg.getFormatDataGrid()
    End Sub

    ''' <summary>
    ''' Schedules the goods selected in DataGrid3 onto the pallet at DataGrid2's current row and
    ''' raises that pallet's count. It then narrows DataGrid2 back to the pallets it showed, puts
    ''' the goods just scheduled in DataGrid4, and reloads DataGrid3 with the goods still
    ''' unscheduled.
    ''' </summary>
    Private Sub B_Attemper_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Attemper.Click

        Try


            Dim objUser As New StorageDataAccessA.AdminCodeDB
            Dim Dt As New DataTable
            Dim Dt1 As New DataTable
            Dim dt2 As New DataTable
            Dim dt3 As New DataTable
            Dim o As Integer = 0


            Dim j As Integer

            Dim objOd As StorageDataAccessA.OrderDB
            objOd = New StorageDataAccessA.OrderDB
            Dim OrderId As String
            Dim vol_1 As Double
            Dim total_vol As Double
            Dim total As Double
            Dim total_1 As Double
            Dim totalAmout As Double
            Dim totalAmout_1 As Double


            vol_1 = 0
            total_vol = 0
            total = 0
            total_1 = 0
            totalAmout_1 = 0
            totalAmout = 0


            Dim row As Integer

            If Me.DataGrid2.VisibleRowCount = 0 Then MsgBox("请选择一个库位") : Exit Sub
            If Me.DataGrid3.VisibleRowCount = 0 Then MsgBox("请选择要调度的货物") : Exit Sub
            dt3 = Me.DataGrid3.DataSource
            Dim DepotId_1 As String
            Dim DepotName_1 As String
            Dim DepotCode_1 As String
            ' Pallet number, pallet name and location number come from columns 1 to 3 of the
            ' current pallet row and are written into the goods being scheduled.
            DepotId_1 = Me.DataGrid2.Item(Me.DataGrid2.CurrentRowIndex, 1).ToString
            DepotName_1 = Me.DataGrid2.Item(Me.DataGrid2.CurrentRowIndex, 2).ToString
            DepotCode_1 = Me.DataGrid2.Item(Me.DataGrid2.CurrentRowIndex, 3).ToString
            ' Column 4 is the current count, converted implicitly from text to Integer; each
            ' selected goods row adds one, e.g. 4 with 2 rows selected gives 6.
            row = Me.DataGrid2.Item(Me.DataGrid2.CurrentRowIndex, 4).ToString
            For j = 0 To dt3.Rows.Count - 1
                If Me.DataGrid3.IsSelected(j) Then
                    row = row + 1
                End If
            Next
            Dim AttemperNo As String
            '更新货物状态为已入库调度
            Dim sql_32 As String
            Dim mu As New StorageCommonA.UpdateData.MassUpdate
            If MsgBox("确认调度，确定吗？", MsgBoxStyle.YesNo, "调度对话框") = MsgBoxResult.Yes Then
                ' As in cancel, the batch is dropped when StrEqual reports column 1 equal to
                ' '已入库调度' or column 2 (the goods number in DataGrid3's list) empty.
                If mu.StrEqual(Me.DataGrid3, 1, "已入库调度") Or _
                 mu.StrEqual(Me.DataGrid3, 2, "") Then
                    MsgBox("请重新选择调度，本次调度退出！")
                    Exit Sub
                End If
                ' A dispatch number is drawn from GetCode under the key AttemperNo and prefixed
                ' with D; it is drawn only after the checks pass and is shared by every goods row
                ' in this batch.
                AttemperNo = "D" + objUser.GetCode("AttemperNo")
                ' Marks the goods scheduled, records pallet, location, time, person and dispatch
                ' number, and sets AttemperFlag and InDifFlag to 1; Update completes the trailing
                ' in-list from column 0.
                sql_32 = "update goods set GoodsState='已入库调度',StorageNo='" & Replace(DepotId_1, "'", "''") & "',StorageName='" & Replace(DepotName_1, "'", "''") & "',DepotNo='" & Replace(DepotCode_1, "'", "''") & "',AttemperFlag='1',AttemperDate='" _
                 & Now() & "',AttemperPerson='" & Replace(StorageCommonA.PublicInfo.realname, "'", "''") & "',AttemperNo='" & Replace(AttemperNo, "'", "''") & "',InDifFlag=1 where id in  "
                mu.Update(Me.DataGrid3, sql_32, 0)
                '更新库位的目前容量
                sql_32 = "update SalverInfo set Num=" & CInt(row) & " where id in  "
                ' Writes the raised count to the pallet rows of DataGrid2.
                mu.Update(Me.DataGrid2, sql_32, 0)
                MsgBox("调度成功！")

                ' Rebuilds the pallet list from DataGrid2's pallet numbers. With P1 and P2 shown
                ' it grows from " ('0" to " ('0','P1','P2", and the "'" and ")" added at the query
                ' make ('0','P1','P2'). Reloading by this list refreshes the counts without
                ' widening the grid to all pallets.
                sqlBac = " ('0"

                dt2 = Me.DataGrid2.DataSource
                For i = 0 To dt2.Rows.Count - 1
                    sqlBac = sqlBac & "','" & Replace(dt2.Rows(i).Item(1).ToString(), "'", "''")
                Next

                Dim objGodowm As New StorageDataAccessA.StorageDB
                Dim dt4 As New DataTable
                dt4 = objGodowm.Infoview("[ID],托盘号,托盘名称,库位号,目前容量", "and 托盘号 in" & sqlBac & "'", ")")
                Me.DataGrid2.DataSource = dt4
                Dim dg As New StorageBusniessFacadeA.FormDG(Me.DataGrid2)
                dg.getFormatDataGrid()
                Dt1 = Me.DataGrid3.DataSource

                '再添加已入库调度的货物 20081121
                sqlBac = " (0"
                ' Numeric id list of the rows selected in DataGrid3, read through its default
                ' view; ids 5 and 7 give " (0,5,7", closed by the ")" passed to GoodsInfoview. It
                ' must be built before DataGrid3 is rebound further down.
                For j = 0 To CType(Me.DataGrid3.DataSource, DataTable).Rows.Count - 1
                    If Me.DataGrid3.IsSelected(j) Then
                        sqlBac = sqlBac & "," & Dt1.DefaultView(j).Item(0)
                    End If
                Next

                ' DataGrid4 then shows only this batch, in the same 21-column layout that B_Cancel
                ' and B_Print index into.
                Dt1 = objOd.GoodsInfoview("id,货物状态,订单编号,委托号,货物编号,货物名称,托盘号,托盘名称,库位号,件数,重量,体积,包装方式,型号,货物大类,货物小类,调度状态,调度时间,调度人,调度号,入库检验状态", "and id in" & sqlBac & "", ")")
                Me.DataGrid4.DataSource = Dt1
                Dim formatdg As New StorageBusniessFacadeA.FormGoodsDG(Me.DataGrid4)
                formatdg.getFormatDataGrid()


                ' Totals of the scheduled batch go to T_vol1, T_weight1 and T_Amount1.
                If Dt1.Rows.Count > 0 Then
                    For i = 0 To Dt1.Rows.Count - 1
                        Dim dgrow As DataRow
                        dgrow = Dt1.Rows(i)
                        total_vol = total_vol + dgrow(11)
                        total = total + dgrow(10)
                        totalAmout_1 = totalAmout_1 + dgrow(9)

                        dgrow = Nothing
                    Next
                End If


                Me.T_vol1.Text = total_vol
                Me.T_weight1.Text = total
                Me.T_Amount1.Text = totalAmout_1


                ' Without an order in DataGrid1 the unscheduled grid and its totals are not
                ' reloaded.
                If Me.DataGrid1.VisibleRowCount = 0 Then Exit Sub
                OrderId = Me.DataGrid1.Item(Me.DataGrid1.CurrentRowIndex, 3).ToString()
                DepotId_1 = Me.DataGrid2.Item(Me.DataGrid2.CurrentRowIndex, 1).ToString


                ' Re-queries the order's unscheduled goods by 委托号, as B_Cancel does, and totals
                ' them into the upper text boxes.
                Dt = objOd.GoodsInfoview("id,货物状态,货物编号,货物名称,件数,重量,体积,长,宽,高,货物大类,货物小类", "and 委托号 ='" & Replace(OrderId, "'", "''") & "' and 调度状态=0 and 入库状态 = 0 ", "")

                Me.DataGrid3.DataSource = Dt
                Dim formatdg1 As New StorageBusniessFacadeA.FormGoodsDG(Me.DataGrid3)
                formatdg1.getFormatDataGrid()

                If Dt.Rows.Count > 0 Then
                    For i = 0 To Dt.Rows.Count - 1
                        Dim dgrow As DataRow
                        dgrow = Dt.Rows(i)
                        vol_1 = vol_1 + dgrow(6)
                        total_1 = total_1 + dgrow(5)
                        totalAmout = totalAmout + dgrow(4)
                        dgrow = Nothing
                    Next
                End If
                Me.T_vol.Text = vol_1
                Me.T_weight.Text = total_1
                Me.T_Amount.Text = totalAmout
            End If
            mu = Nothing



        Catch ex As Exception
            ' A failure at any point, including after the database writes, only shows a message.
            MsgBox(Err.Description)
        End Try

    End Sub

    ''' <summary>
    ''' Empties the pallet and scheduled-goods grids by binding one empty table to both, and applies
    ''' ClearControl to GroupBox2.
    ''' </summary>
    Private Sub B_ClearList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_ClearList.Click
        Dim dt As New DataTable
        Me.DataGrid2.DataSource = dt
        Me.DataGrid4.DataSource = dt
        StorageCommonA.FormCss.ClearControl(Me.GroupBox2)
    End Sub

    ''' <summary>
    ''' Select-all toggle for DataGrid3 over every index up to the source table's row count; Click
    ''' runs after Checked has flipped, so Checked is already the new state.
    ''' </summary>
    Private Sub CheckBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.Click
        Try

            Dim i As Integer
            If Me.DataGrid3.VisibleRowCount = 0 Then Exit Sub
            If CheckBox1.Checked = True Then
                For i = 0 To CType(Me.DataGrid3.DataSource, DataTable).Rows.Count - 1
                    Me.DataGrid3.Select(i)
                Next

            Else
                For i = 0 To CType(Me.DataGrid3.DataSource, DataTable).Rows.Count - 1
                    Me.DataGrid3.UnSelect(i)
                Next
            End If
        Catch ex As Exception : MsgBox(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Same toggle for DataGrid4, whose selection B_Cancel acts on.
    ''' </summary>
    Private Sub CheckBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.Click
        Try
            Dim i As Integer
            If Me.DataGrid4.VisibleRowCount = 0 Then Exit Sub
            If CheckBox2.Checked = True Then
                For i = 0 To CType(Me.DataGrid4.DataSource, DataTable).Rows.Count - 1
                    Me.DataGrid4.Select(i)
                Next
            Else
                For i = 0 To CType(Me.DataGrid4.DataSource, DataTable).Rows.Count - 1
                    Me.DataGrid4.UnSelect(i)
                Next
            End If
        Catch ex As Exception : MsgBox(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Loads orders whose id is in sqlBac, closed by the ")" argument. Columns 0 to 3 match
    ''' search's list, so handlers that read column 2 or 3 work after either query.
    ''' </summary>
    Private Sub FormInAttemper_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '载入订单的信息
        Try
            Dim objOd As New StorageDataAccessA.OrderDB
            Dim dt As New DataTable

            dt = objOd.Infoview("[id],状态,订单编号,委托号,货主编号,货主名称,价值,件数,体积,重量,计费方式,销售人,录入人,录入时间,修改人,修改时间,预计入库时间,预计出库时间,备注", " and id in " + sqlBac + "", ")")

            Me.DataGrid1.DataSource = dt
            Dim formatdg As New StorageBusniessFacadeA.FormOrderDG(Me.DataGrid1)
            formatdg.getFormatDataGrid()
        Catch ex As Exception : MsgBox(Err.Description)
        End Try
       
    End Sub

    ''' <summary>
    ''' Adds a pallet chosen in FormDepotAdm to DataGrid2. The pallet numbers already shown plus the
    ''' chosen one form a string in-list, the matching pallets are queried, and positions 0 to 4 of
    ''' each result row are copied into a fresh table whose five columns carry the names the other
    ''' pallet queries use.
    ''' </summary>
    Private Sub B_Choose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Choose.Click

        Dim fo As New WinformsB.FormDepotAdm
        Dim DepotDB As New StorageDataAccessA.StorageDB
        Dim DepotDt As DataTable
        Dim DepotDt1 As DataTable
        Dim dt As New DataTable
        Dim dt2 As New DataTable
        Dim ObjId As DataColumn
        Dim ObjDepotId As DataColumn
        Dim ObjDepotName As DataColumn
        Dim ObjDepotCode As DataColumn
        Dim toplimit As DataColumn
        ' Reset to the string-list form, since B_Attemper can leave a numeric list here.
        sqlBac = " ('0"
        DepotDt = New DataTable
        DepotDt1 = New DataTable

        ObjId = New DataColumn
        ObjDepotId = New DataColumn
        ObjDepotName = New DataColumn
        ObjDepotCode = New DataColumn
        toplimit = New DataColumn
        ObjId.ColumnName = "ID"
        ObjDepotId.ColumnName = "托盘号"
        ObjDepotName.ColumnName = "托盘名称"
        ObjDepotCode.ColumnName = "库位号"
        toplimit.ColumnName = "目前容量"
        dt.Columns.Add(ObjId)
        dt.Columns.Add(ObjDepotId)
        dt.Columns.Add(ObjDepotName)
        dt.Columns.Add(ObjDepotCode)
        dt.Columns.Add(toplimit)


        ' Only a Yes result adds rows; any other result rebinds DataGrid2 to the empty five-column
        ' table below.
        If fo.ShowDialog() = DialogResult.Yes Then

            Dim i As Integer
            Dim SalverNo As Object

            SalverNo = fo.SalverNo
            Dim ObjDepotRow As DataRow
            Dim TempDepot As DataTable
            '选择默认的时候，如果dg中有数据的话，先加载dataGrid
            If Me.DataGrid2.VisibleRowCount = 0 Then
                i = 0
            Else
                '显示选择的信息
                dt2 = Me.DataGrid2.DataSource
                ' Existing pallet numbers with quotes doubled, e.g. P1 turns " ('0" into "
                ' ('0','P1".
                For i = 0 To dt2.Rows.Count - 1
                    sqlBac = sqlBac & "','" & Replace(dt2.Rows(i).Item(1).ToString(), "'", "''")
                Next

            End If
            ' The chosen pallet goes last; with P1 shown and P2 chosen the filter closes as
            ' ('0','P1','P2'). Choosing a pallet already listed adds no second row, since IN
            ' matches each stored row once.
            sqlBac = sqlBac & "','" & Replace(Convert.ToString(SalverNo), "'", "''")
            ' All columns are returned here, and the loop copies only positions 0 to 4.
            DepotDt1 = DepotDB.Infoview("*", "and 托盘号 in" & sqlBac & "'", ")")
            For i = 0 To DepotDt1.Rows.Count - 1
                ObjDepotRow = dt.NewRow
                TempDepot = DepotDt1
                ObjDepotRow(0) = TempDepot.Rows(i).Item(0)
                ObjDepotRow(1) = TempDepot.Rows(i).Item(1)
                ObjDepotRow(2) = TempDepot.Rows(i).Item(2)
                ObjDepotRow(3) = TempDepot.Rows(i).Item(3)
                ObjDepotRow(4) = TempDepot.Rows(i).Item(4)
                dt.Rows.Add(ObjDepotRow)
                TempDepot = Nothing
            Next
        End If

        Me.DataGrid2.DataSource = dt
        ' DepotDt is still the empty table created above, so DataGrid4 is emptied.
        Me.DataGrid4.DataSource = DepotDt
        CType(dt, DataTable).Dispose()
        Dim formatdg As New StorageBusniessFacadeA.FormDG(Me.DataGrid2)
        formatdg.getFormatDataGrid()
    End Sub

    ''' <summary>
    ''' Empties the order and unscheduled-goods grids and clears GroupBox4.
    ''' </summary>
    Private Sub SimpleButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton2.Click
        Dim dt As New DataTable
        Me.DataGrid1.DataSource = dt
        Me.DataGrid3.DataSource = dt
        StorageCommonA.FormCss.ClearControl(Me.GroupBox4)
    End Sub

    ''' <summary>
    ''' Removes the orders selected in DataGrid1 from the in-memory table only; nothing is written
    ''' to the database.
    ''' </summary>
    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        Dim i As Integer
        Dim dt As New DataTable
        If Me.DataGrid1.DataSource Is Nothing Then Exit Sub

        dt = CType(Me.DataGrid1.DataSource, DataTable)
        Dim dv As DataView
        Dim al As New ArrayList
        dv = dt.DefaultView
        ' The selected rows are taken from the view, so they match the grid in any sort order.
        For i = 0 To dv.Count - 1
            If Me.DataGrid1.IsSelected(i) Then
                al.Add(dv(i).Row)
            End If

        Next
        ' Rows are deleted after the scan, since deleting during it would shift later view
        ' positions under the index checks. Loaded rows are Unchanged, so Delete only marks them
        ' and AcceptChanges removes them.
        For i = 0 To al.Count - 1
            CType(al.Item(i), DataRow).Delete()
        Next
        dt.AcceptChanges()

    End Sub

    ''' <summary>
    ''' Removes the selected pallets from DataGrid2's table in memory only; because later in-lists
    ''' are built from DataGrid2's rows, a removed pallet drops out of the reloads in B_Attemper and
    ''' B_Choose.
    ''' </summary>
    Private Sub B_Delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Delete.Click
        Dim i As Integer
        Dim dt As New DataTable
        Dim dt2 As New DataTable
        If Me.DataGrid2.DataSource Is Nothing Then Exit Sub
        dt = CType(Me.DataGrid2.DataSource, DataTable)
        Dim dv As DataView
        Dim al As New ArrayList
        dv = dt.DefaultView
        For i = 0 To dv.Count - 1
            If Me.DataGrid2.IsSelected(i) Then
                al.Add(dv(i).Row)
            End If

        Next
        ' Rows that B_Choose added are still in Added state, and Delete removes them at once.
        For i = al.Count - 1 To 0 Step -1
            CType(al.Item(i), DataRow).Delete()
        Next
        ' Drops rows that came from a query, which Delete only marked.
        dt.AcceptChanges()
        ' DataGrid4 is emptied and GroupBox2 cleared whatever was removed.
        Me.DataGrid4.DataSource = dt2
        StorageCommonA.FormCss.ClearControl(Me.GroupBox2)
    End Sub

    ''' <summary>
    ''' A click in the order grid loads the unscheduled goods of the current row's order, filtered
    ''' by 订单编号 from column 2, and totals them into the upper text boxes; DataGrid4 stays as it is.
    ''' </summary>
    Private Sub DataGrid1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGrid1.MouseUp
        Try
            '总体积
            Dim total As Double
            Dim total_vol As Double
            'orderid
            Dim OrderId As String
            Dim vol_1 As Double
            Dim total_1 As Double
            Dim objOd As StorageDataAccessA.OrderDB
            Dim Dt As DataTable
            Dim Dt1 As DataTable
            Dim formatdg As StorageBusniessFacadeA.FormGoodsDG
            Dim totalAmout As Double
            Dim totalAmout_1 As Double
            Dt = New DataTable
            Dt1 = New DataTable
            objOd = New StorageDataAccessA.OrderDB
            vol_1 = 0
            total_vol = 0
            total = 0
            total_1 = 0
            totalAmout_1 = 0
            totalAmout = 0
            If Me.DataGrid1.VisibleRowCount = 0 Then Exit Sub
            OrderId = Me.DataGrid1.Item(Me.DataGrid1.CurrentRowIndex, 2).ToString()

            Dt = objOd.GoodsInfoview("id,货物状态,货物编号,货物名称,件数,重量,体积,长,宽,高,货物大类,货物小类", "and 订单编号 ='" & Replace(OrderId, "'", "''") & "' and 调度状态=0 and 入库状态 = 0 ", "")
            Me.DataGrid3.DataSource = Dt
            formatdg = New StorageBusniessFacadeA.FormGoodsDG(Me.DataGrid3)
            formatdg.getFormatDataGrid()

            If Dt.Rows.Count > 0 Then
                For i = 0 To Dt.Rows.Count - 1
                    Dim dgrow As DataRow
                    dgrow = Dt.Rows(i)
                    vol_1 = vol_1 + dgrow(6)
                    total_1 = total_1 + dgrow(5)
                    totalAmout_1 = totalAmout_1 + dgrow(4)
                    dgrow = Nothing
                Next
            End If
            Me.T_vol.Text = vol_1
            Me.T_weight.Text = total_1
            Me.T_Amount.Text = totalAmout_1


        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' A click in the pallet grid lists goods on that pallet and location that are neither stored
    ''' nor shipped, whatever their scheduling state, and totals them into the lower text boxes.
    ''' </summary>
    Private Sub DataGrid2_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGrid2.MouseUp
        Try
            '总体积
            Dim total As Double
            Dim total_vol As Double
            'orderid
            Dim OrderId As String
            Dim objOd As StorageDataAccessA.OrderDB
            Dim Dt As DataTable
            Dim formatdg As StorageBusniessFacadeA.FormGoodsDG
            Dim totalAmout_1 As Double
            Dt = New DataTable
            objOd = New StorageDataAccessA.OrderDB
            total_vol = 0
            total = 0
            totalAmout_1 = 0
            If Me.DataGrid2.VisibleRowCount = 0 Then Exit Sub
            ' OrderId holds the pallet number from column 1 and CoOderName the location number
            ' from column 3; goods must match both.
            OrderId = Me.DataGrid2.Item(Me.DataGrid2.CurrentRowIndex, 1).ToString()
            Dim CoOderName As String
            CoOderName = Me.DataGrid2.Item(Me.DataGrid2.CurrentRowIndex, 3).ToString()
            ' Same 21-column list as B_Cancel's, so B_Cancel and B_Print can act on goods listed
            ' here.
            Dt = objOd.GoodsInfoview("id,货物状态,订单编号,委托号,货物编号,货物名称,托盘号,托盘名称,库位号,件数,重量,体积,包装方式,型号,货物大类,货物小类,调度状态,调度时间,调度人,调度号,入库检验状态", "and 托盘号 ='" & Replace(OrderId, "'", "''") & "'and 库位号='" & Replace(CoOderName, "'", "''") & "' and 入库状态=0 and 出库状态=0", "")

            Me.DataGrid4.DataSource = Dt
            formatdg = New StorageBusniessFacadeA.FormGoodsDG(Me.DataGrid4)
            formatdg.getFormatDataGrid()


            If Dt.Rows.Count > 0 Then
                For i = 0 To Dt.Rows.Count - 1
                    Dim dgrow As DataRow
                    dgrow = Dt.Rows(i)
                    total_vol = total_vol + dgrow(11)
                    total = total + dgrow(10)
                    totalAmout_1 = totalAmout_1 + dgrow(9)
                    dgrow = Nothing
                Next
            End If
            Me.T_vol1.Text = total_vol
            Me.T_weight1.Text = total
            Me.T_Amount1.Text = totalAmout_1


        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the InAttemper.xls template in the application folder with DataGrid4's goods, shows
    ''' Excel's print preview, then quits Excel.
    ''' </summary>
    Private Sub B_Print_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Print.Click
        Dim Dt As New DataTable
        Dim i As Integer
        If Me.DataGrid4.VisibleRowCount = 0 Then Exit Sub
        Dim app As New Excel.ApplicationClass  '创建组件对象
        Dt = Me.DataGrid4.DataSource
        Dim wk As Excel.Workbook
        Try
            ' If the workbook cannot be opened, the Excel instance started above is quit before
            ' the exception propagates.
            wk = app.Workbooks.Open("" & Application.StartupPath & "\InAttemper.xls")  '打开组件一张工作簿
        Catch ex As Exception
            app.Quit()
            Throw
        End Try
        Dim st As Excel.Worksheet = wk.ActiveSheet  '获得活动的工作表  '做任何操作
        ' Row i of the table goes to sheet row i+4, so the first record lands on row 4. Sheet
        ' columns 1 to 13 take 库位号, 托盘号, 订单编号, 委托号, 货物编号, 货物名称, 型号, 包装方式, 件数, 重量, 体积, 调度号 and 调度人
        ' by their indexes in the 21-column goods list.
        For i = 0 To Dt.Rows.Count - 1
            st.Cells(i + 4, 1) = Dt.Rows(i).Item(8)
            st.Cells(i + 4, 2) = Dt.Rows(i).Item(6)
            st.Cells(i + 4, 3) = Dt.Rows(i).Item(2)
            st.Cells(i + 4, 4) = Dt.Rows(i).Item(3)
            st.Cells(i + 4, 5) = Dt.Rows(i).Item(4)
            st.Cells(i + 4, 6) = Dt.Rows(i).Item(5)
            st.Cells(i + 4, 7) = Dt.Rows(i).Item(13)
            st.Cells(i + 4, 8) = Dt.Rows(i).Item(12)

            st.Cells(i + 4, 9) = Dt.Rows(i).Item(9)
            st.Cells(i + 4, 10) = Dt.Rows(i).Item(10)
            st.Cells(i + 4, 11) = Dt.Rows(i).Item(11)
            st.Cells(i + 4, 12) = Dt.Rows(i).Item(19)
            st.Cells(i + 4, 13) = Dt.Rows(i).Item(18)

        Next
        ' Excel is made visible before PrintPreview so the preview can be seen; Quit follows once
        ' the preview call returns.
        app.Visible = True
        app.ActiveSheet.PageSetup.PrintGridlines = True
        st.PrintPreview()   '打印预览正文
        app.Quit()   '退出
        app = Nothing
    End Sub



End Class
