''' <summary>
''' Edits and prints one stock-check plan. When t_id holds an id, Load reads the plan header into
''' the edit boxes and fills DataGrid1 according to the plan state. While the plan is unfinished,
''' the grid shows the goods rows with their counted quantities. Once it is finished, each row's
''' gain/loss mark is recomputed from system versus counted quantity and written back, and the grid
''' then shows a difference column. For a new plan, Save stores the header and generates goods rows,
''' either from in-stock goods or from one owner's orders. The ID field, taken from t_id at load,
''' tells Load, Save and reshow whether a plan already exists, and the row-editing handlers refuse
''' to edit once the plan is marked finished.
''' </summary>
Public Class FormCheckPlan

    Public Sub New()
        MyBase.New()

        '该调用是 Windows 窗体设计器所必需的。
        InitializeComponent()

    End Sub

    Private Sub FormCheckPlan_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim CheckBaseInfoDB As New StorageDataAccessA.CheckBaseInfoDB
        Dim CheckGoodsInfoDB As New StorageDataAccessA.CheckGoodsInfoDB
        Dim AdminCodeDB As New StorageDataAccessA.AdminCodeDB
        Dim DtCheckbaseinfo As New DataTable
        Dim DtCheckGoodsinfo As New DataTable
        Dim Dtchecknumber As New DataTable
        Dim CheckPlanState As String
        Dim sysNumber As String
        ' ID is the shared key that Save and reshow also test; an empty t_id means a new plan,
        ' handled in the Else branch below.
        ID = t_id.Text
        If ID <> "" Then
            DtCheckbaseinfo = CheckBaseInfoDB.Infoview("*", "and id =" & ID & "", "")
            ' Header columns are read by position: item 1 is the plan state and items 2 to 8 fill
            ' the edit boxes in order, so the column order returned for "*" must match these
            ' lines.
            CheckPlanState = DtCheckbaseinfo.Rows(0).Item(1)
            Me.T_CheckNo.Text = DtCheckbaseinfo.Rows(0).Item(2)
            t_CheckPerson.Text = DtCheckbaseinfo.Rows(0).Item(3)
            t_CheckDate.DateTime = DtCheckbaseinfo.Rows(0).Item(4)
            t_CheckWay.Text = DtCheckbaseinfo.Rows(0).Item(5)
            B_Customer.Text = DtCheckbaseinfo.Rows(0).Item(6)
            T_GoodsName.Text = DtCheckbaseinfo.Rows(0).Item(7)
            m_memo.Text = DtCheckbaseinfo.Rows(0).Item(8)
            ' Only the two state values "unfinished" and "finished" are handled; any other state
            ' leaves the grid empty.
            If CheckPlanState = "盘点未完" Then
                ' The unfinished view shows id, name, model, counted quantity and memo, the column
                ' order that the row-editing handlers read back by index.
                DtCheckGoodsinfo = CheckGoodsInfoDB.Infoview("id,货物名称,型号,盘点件数,备注", "and 盘点号='" & Replace(Me.T_CheckNo.Text, "'", "''") & "'", "")
                Me.DataGrid1.DataSource = DtCheckGoodsinfo
                Dim a As New StorageBusniessFacadeA.FormDG(Me.DataGrid1)
                a.getFormatDataGrid()
            ElseIf CheckPlanState = "已完成盘点" Then
                ' Item 0 is the row id, item 1 the system quantity and item 2 the counted
                ' quantity, compared below.
                Dtchecknumber = CheckGoodsInfoDB.Infoview("id,系统件数,盘点件数", "and 盘点号='" & Replace(Me.T_CheckNo.Text, "'", "''") & "'", "")
                For CheckGoodsInfo As Integer = 0 To Dtchecknumber.Rows.Count - 1 Step 1
                    ' Example: system 10 and counted 8 gives 10 > 8, so the mark is loss (盘亏); 8
                    ' and 10 gives gain (盘盈); equal quantities give match (符合).
                    If Dtchecknumber.Rows(CheckGoodsInfo).Item(1) > Dtchecknumber.Rows(CheckGoodsInfo).Item(2) Then
                        sysNumber = "盘亏"
                    End If
                    If Dtchecknumber.Rows(CheckGoodsInfo).Item(1) < Dtchecknumber.Rows(CheckGoodsInfo).Item(2) Then
                        sysNumber = "盘盈"
                    End If
                    If Dtchecknumber.Rows(CheckGoodsInfo).Item(1) = Dtchecknumber.Rows(CheckGoodsInfo).Item(2) Then
                        sysNumber = "符合"
                    End If
                    ' The recomputed mark is written row by row, before the display query below
                    ' runs.
                    Dim sqlup As String = "update [CheckGoodsInfo] set [Check]= '" & sysNumber & "'" & " where id =" & Dtchecknumber.Rows(CheckGoodsInfo).Item(0) & ""
                    CheckGoodsInfoDB.update(sqlup)
                Next
                ' The difference column is counted minus system, so system 10 and counted 8 shows
                ' -2.
                DtCheckGoodsinfo = CheckGoodsInfoDB.Infoview("id,货物名称,型号,盈亏,系统件数,盘点件数,(盘点件数-系统件数) as 差异件数,备注", "and 盘点号='" & Replace(Me.T_CheckNo.Text, "'", "''") & "'", "")
                Me.DataGrid1.DataSource = DtCheckGoodsinfo
                Dim a As New StorageBusniessFacadeA.FormCheckPlanDG(Me.DataGrid1)
                a.getFormatDataGrid()
            End If
        Else
            ' A new plan starts with the logged-in user's real name as the checker and a number
            ' made of "C" plus the next "CheckNo" code.
            t_CheckPerson.Text = StorageCommonA.PublicInfo.realname
            T_CheckNo.Text = "C" & AdminCodeDB.GetCode("CheckNo")
        End If
        DtCheckbaseinfo.Dispose()
        DtCheckGoodsinfo.Dispose()
        Dtchecknumber.Dispose()
    End Sub

    Private Sub B_Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Save.Click
        Dim CheckBaseInfoBF As New StorageBusniessFacadeA.CheckBaseInfoBF
        Dim CheckNo, CheckPerson, CheckDate, CheckWay, CusName, GoodsName, memo As String
        Dim GoodsDB As New StorageDataAccessA.GoodsDB
        Dim CheckGoodsInfoDB As New StorageDataAccessA.CheckGoodsInfoDB
        Dim OrderDB As New StorageDataAccessA.OrderDB
        Dim Dtgoodsinfo As New DataTable
        Dim Dtorder As New DataTable
        Dim DtCheckGoodsinfo As New DataTable
        Dim GoodsType As String
        Dim targetNumber, goodsWeight, goodsVolume As String
        Dim goodsCount, orderNumber As Integer
        Dim orderNo As String
        CheckNo = T_CheckNo.Text
        CheckPerson = t_CheckPerson.Text
        CheckDate = t_CheckDate.Text
        CheckWay = t_CheckWay.Text
        CusName = B_Customer.Text
        GoodsName = T_GoodsName.Text
        memo = m_memo.Text
        ' A save result of 1 ends the handler before any goods rows are generated.
        If CheckBaseInfoBF.save(ID, CheckNo, CheckPerson, CheckDate, CheckWay, CusName, GoodsName, memo) = 1 Then
            Exit Sub
        End If
        ' Goods rows are generated only for a new plan; saving an existing plan updates the header
        ' alone.
        If ID = "" Then
            ' This branch choice matches the fields that t_CheckWay_EditValueChanged enables:
            ' goods name for "by goods", customer otherwise.
            If CheckWay = "按货品" Then
                If T_GoodsName.Text = "" Then
                    ' Stock is taken as goods with 入库状态=1 and 出库状态=0, summed per name and model,
                    ' across all goods when no name is entered.
                    Dtgoodsinfo = GoodsDB.Infoview("货物名称,型号,Sum(件数), sum(重量),sum(体积)", "and 入库状态=1 and 出库状态=0", " group by 货物名称,型号")
                Else
                    Dtgoodsinfo = GoodsDB.Infoview("货物名称,型号,Sum(件数), sum(重量),sum(体积)", "and 入库状态=1 and 出库状态=0 and 货物名称='" & Replace(T_GoodsName.Text, "'", "''") & "'", " group by 货物名称,型号")
                End If

                ' Each grouped row gives name, model, summed count, weight and volume by position,
                ' and save1 stores the count as the target quantity.
                For goodsCount = 0 To Dtgoodsinfo.Rows.Count - 1
                    GoodsName = Dtgoodsinfo.Rows(goodsCount).Item(0)
                    GoodsType = Dtgoodsinfo.Rows(goodsCount).Item(1)
                    targetNumber = Dtgoodsinfo.Rows(goodsCount).Item(2)
                    goodsWeight = Dtgoodsinfo.Rows(goodsCount).Item(3)
                    goodsVolume = Dtgoodsinfo.Rows(goodsCount).Item(4)
                    CheckGoodsInfoDB.save1(CheckNo, GoodsName, GoodsType, targetNumber, goodsWeight, goodsVolume, memo)
                Next
            Else
                ' The by-owner branch lists every order of the owner, then groups that order's
                ' in-stock goods separately.
                Dtorder = OrderDB.Infoview("订单编号", "and 货主名称='" & Replace(CusName, "'", "''") & "'", "")
                For orderNumber = 0 To Dtorder.Rows.Count - 1 Step 1
                    orderNo = Dtorder.Rows(orderNumber).Item(0)
                    ' Grouping is per order, so the same name and model appearing in two orders
                    ' yields two check rows.
                    Dtgoodsinfo = GoodsDB.Infoview("货物名称,型号,Sum(件数), sum(重量),sum(体积)", "and 订单编号='" & Replace(orderNo, "'", "''") & "'and 入库状态=1 and 出库状态=0", " group by 货物名称,型号")
                    For goodsCount = 0 To Dtgoodsinfo.Rows.Count - 1
                        GoodsName = Dtgoodsinfo.Rows(goodsCount).Item(0)
                        GoodsType = Dtgoodsinfo.Rows(goodsCount).Item(1)
                        targetNumber = Dtgoodsinfo.Rows(goodsCount).Item(2)
                        goodsWeight = Dtgoodsinfo.Rows(goodsCount).Item(3)
                        goodsVolume = Dtgoodsinfo.Rows(goodsCount).Item(4)
                        CheckGoodsInfoDB.save1(CheckNo, GoodsName, GoodsType, targetNumber, goodsWeight, goodsVolume, memo)
                    Next
                Next
            End If
            ' The new rows are shown with the unfinished-plan columns, and T_Count shows how many
            ' were generated.
            DtCheckGoodsinfo = CheckGoodsInfoDB.Infoview("id,货物名称,型号,盘点件数,备注", "and 盘点号='" & Replace(CheckNo, "'", "''") & "'", "")
            Me.DataGrid1.DataSource = DtCheckGoodsinfo
            Dim a As New StorageBusniessFacadeA.FormCheckInfoDG(Me.DataGrid1)
            a.getFormatDataGrid()
            T_Count.Text = DtCheckGoodsinfo.Rows.Count
        End If
        Dtgoodsinfo.Dispose()
        Dtorder.Dispose()
        DtCheckGoodsinfo.Dispose()
    End Sub

#Region "录入数据时初始化，通过选择客户按钮将客户信息读入文本框内"
    Private Sub B_Customer_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles B_Customer.ButtonClick
        Try
            ' tb records which edit box the picker dialog is serving; it is set before ShowDialog
            ' opens the picker.
            tb = B_Customer
            Dim f As New StorageCommonA.Base(StorageCommonA.PublicInfo.DTCustomerInfo, "Customer", "viewCustomer", "StorageCommonA.FormAddCustomer", "2", "", 4, 3, "货主")
            f.a = Me
            f.ShowDialog()
            f.Dispose()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub
#End Region

#Region "按钮Click事件"
    Private Sub B_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Exit.Click
        Me.Close()
    End Sub
#End Region

    Private Sub B_Clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Clear.Click
        ' Clears the header controls, then binds an empty table so the grid and T_Count read 0
        ' rows.
        StorageCommonA.FormCss.ClearControl(Me.GroupBox1)
        Dim a As New DataTable()
        Me.DataGrid1.DataSource = a
        Me.T_Count.Text = CType(Me.DataGrid1.DataSource, DataTable).Rows.Count
        a.Dispose()
    End Sub

    Private Sub DataGrid1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataGrid1.DoubleClick
        Dim frm As New FormGoodsInfo
        Dim a As New StorageDataAccessA.CheckBaseInfoDB
        ' Nothing happens on an empty grid or on a finished plan, whose rows are read-only here.
        If Me.DataGrid1.VisibleRowCount = 0 Then
            Exit Sub
        Else
            If a.Infoview("盘点状态", " and 盘点号='" & Replace(T_CheckNo.Text, "'", "''") & "'", "").Rows(0).Item(0) = "已完成盘点" Then
                Exit Sub
            Else
                frm.T_CheckNo.Text = Me.T_CheckNo.Text
                ' Grid columns 0 to 4 are id, name, model, counted quantity and memo, as bound for
                ' an unfinished plan.
                frm.t_id.Text = Me.DataGrid1.Item(Me.DataGrid1.CurrentRowIndex, 0).ToString
                frm.T_GoodsName.Text = Me.DataGrid1.Item(Me.DataGrid1.CurrentRowIndex, 1).ToString
                frm.T_Type.Text = Me.DataGrid1.Item(Me.DataGrid1.CurrentRowIndex, 2).ToString
                frm.T_Amount.Text = Me.DataGrid1.Item(Me.DataGrid1.CurrentRowIndex, 3).ToString
                frm.T_memo.Text = Me.DataGrid1.Item(Me.DataGrid1.CurrentRowIndex, 4).ToString
            End If
            frm.ShowDialog()
            frm.Dispose()
            ' After the edit dialog closes, reshow reloads the grid so the changed quantity
            ' appears.
            reshow()
        End If
    End Sub
    Private Sub B_ReShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_ReShow.Click
        reshow()
    End Sub
    ''' <summary>
    ''' Reloads the grid with the same state rules as Load, without touching the header boxes; with
    ''' an empty ID, as for a plan first saved in this session, it returns without changing the
    ''' grid.
    ''' </summary>
    Public Sub reshow()
        Dim CheckGoodsInfoDB As New StorageDataAccessA.CheckGoodsInfoDB
        Dim CheckBaseInfoDB As New StorageDataAccessA.CheckBaseInfoDB
        Dim Dtchecknumber, DtCheckbaseinfo As DataTable
        Dim DtCheckGoodsinfo As New DataTable
        Dim CheckPlanState, CheckNo As String
        Dtchecknumber = New DataTable
        DtCheckbaseinfo = New DataTable
        DtCheckGoodsinfo = New DataTable
        If ID = "" Then
            Exit Sub
        End If
        DtCheckbaseinfo = CheckBaseInfoDB.Infoview("*", "and id =" & ID & "", "")
        CheckPlanState = DtCheckbaseinfo.Rows(0).Item(1)
        CheckNo = Me.T_CheckNo.Text
        If CheckPlanState = "盘点未完" Then
            DtCheckGoodsinfo = CheckGoodsInfoDB.Infoview("id,货物名称,型号,盘点件数,备注", "and 盘点号='" & Replace(Me.T_CheckNo.Text, "'", "''") & "'", "")
            ' Setting DataSource to Nothing first detaches the grid from the previous table before
            ' the new one is bound.
            Me.DataGrid1.DataSource = Nothing
            Me.DataGrid1.DataSource = DtCheckGoodsinfo
            Dim a As New StorageBusniessFacadeA.FormDG(Me.DataGrid1)
            a.getFormatDataGrid()
        ElseIf CheckPlanState = "已完成盘点" Then
            ' As in Load, each row's gain/loss mark is recomputed from system quantity (item 1)
            ' and counted quantity (item 2) and written back before display.
            Dtchecknumber = CheckGoodsInfoDB.Infoview("id,系统件数,盘点件数", "and 盘点号='" & Replace(Me.T_CheckNo.Text, "'", "''") & "'", "")
            Dim sysNumber As String
            Dim sysNumberCount As Integer
            For sysNumberCount = 0 To Dtchecknumber.Rows.Count - 1 Step 1
                If Dtchecknumber.Rows(sysNumberCount).Item(1) > Dtchecknumber.Rows(sysNumberCount).Item(2) Then
                    sysNumber = "盘亏"
                End If
                If Dtchecknumber.Rows(sysNumberCount).Item(1) < Dtchecknumber.Rows(sysNumberCount).Item(2) Then
                    sysNumber = "盘盈"
                End If
                If Dtchecknumber.Rows(sysNumberCount).Item(1) = Dtchecknumber.Rows(sysNumberCount).Item(2) Then
                    sysNumber = "符合"
                End If
                Dim sqlup As String = "update [CheckGoodsInfo] set [Check]= '" & sysNumber & "'" & " where id =" & Dtchecknumber.Rows(sysNumberCount).Item(0) & ""
                CheckGoodsInfoDB.update(sqlup)
            Next
            DtCheckGoodsinfo = CheckGoodsInfoDB.Infoview("id,货物名称,型号,盈亏,系统件数,盘点件数,(盘点件数-系统件数) as 差异件数,备注", "and 盘点号='" & Replace(Me.T_CheckNo.Text, "'", "''") & "'", "")
            Me.DataGrid1.DataSource = Nothing
            Me.DataGrid1.DataSource = DtCheckGoodsinfo
            Dim a As New StorageBusniessFacadeA.FormCheckPlanDG(Me.DataGrid1)
            a.getFormatDataGrid()
        End If
        DtCheckbaseinfo.Dispose()
        DtCheckGoodsinfo.Dispose()
    End Sub

    Private Sub B_Load_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Load.Click
        Dim CheckBaseInfoDB As New StorageDataAccessA.CheckBaseInfoDB
        Dim dtdatagrid As New DataTable()
        Dim objapp As New Excel.Application
        ' The export reads whatever table is currently bound, so its columns depend on which state
        ' view was loaded.
        dtdatagrid = Me.DataGrid1.DataSource
        ' With nothing to print, the Excel instance just started is shut down before leaving.
        If Me.DataGrid1.VisibleRowCount = 0 Then
            objapp.Quit()
            Exit Sub
        Else
            Dim objbook As Excel.Workbook
            Dim objsheet As Excel.Worksheet
            If CheckBaseInfoDB.Infoview("盘点状态", " and 盘点号='" & Replace(T_CheckNo.Text, "'", "''") & "'", "").Rows(0).Item(0) = "已完成盘点" Then
                Try
                    ' Templates are opened from the application folder; if opening fails, Excel is
                    ' quit before the exception is rethrown to the caller.
                    objbook = objapp.Workbooks.Open("" & Application.StartupPath & "\CheckFinish.xls")
                Catch ex As Exception
                    objapp.Quit()
                    Throw
                End Try
                objsheet = objbook.ActiveSheet()
                ' Header values go in row 3, and data rows start at row 5.
                objsheet.Cells(3, 2) = T_CheckNo.Text
                objsheet.Cells(3, 5) = t_CheckPerson.Text
                objsheet.Cells(3, 8) = t_CheckDate.Text
                Dim k As Integer
                For k = 0 To dtdatagrid.Rows.Count - 1 Step 1
                    ' Columns 1 to 6 of the finished view (name, model, gain/loss, system,
                    ' counted, difference) fill sheet columns 1 to 6, skipping the id; for
                    ' example, k = 0 lands on sheet row 5.
                    objsheet.Cells(k + 5, 1) = dtdatagrid.Rows(k).Item(1)
                    objsheet.Cells(k + 5, 2) = dtdatagrid.Rows(k).Item(2)
                    objsheet.Cells(k + 5, 3) = dtdatagrid.Rows(k).Item(3)
                    objsheet.Cells(k + 5, 4) = dtdatagrid.Rows(k).Item(4)
                    objsheet.Cells(k + 5, 5) = dtdatagrid.Rows(k).Item(5)
                    objsheet.Cells(k + 5, 6) = dtdatagrid.Rows(k).Item(6)
                Next
            Else
                Try
                    objbook = objapp.Workbooks.Open("" & Application.StartupPath & "\CheckPlan.xls")
                Catch ex As Exception
                    objapp.Quit()
                    Throw
                End Try
                objsheet = objbook.ActiveSheet()
                objsheet.Cells(3, 2) = T_CheckNo.Text
                objsheet.Cells(3, 4) = t_CheckPerson.Text
                Dim j As Integer
                For j = 0 To dtdatagrid.Rows.Count - 1 Step 1
                    ' The plan sheet receives only name and model, leaving the counted quantities
                    ' to be filled in on paper.
                    objsheet.Cells(j + 5, 1) = dtdatagrid.Rows(j).Item(1)
                    objsheet.Cells(j + 5, 2) = dtdatagrid.Rows(j).Item(2)
                Next
            End If
            ' Excel is made visible and gridlines are turned on for the preview; PrintPreview
            ' blocks until the preview closes, after which Excel is quit.
            objapp.Visible = True
            Dim obj As Object
            obj = objapp.ActiveSheet.PageSetup
            obj.PrintGridlines = True
            obj = Nothing
            objsheet.PrintPreview()
            objapp.Quit()
            objapp = Nothing
        End If
        dtdatagrid.Dispose()
    End Sub

    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        Dim CheckBaseInfoDB As New StorageDataAccessA.CheckBaseInfoDB
        Dim state As String = "已完成盘点"
        Dim Checkno As String
        Checkno = Me.T_CheckNo.Text
        ' Marks the plan finished; the following reshow then takes the finished branch, which
        ' recomputes and stores the gain/loss marks.
        CheckBaseInfoDB.UpData(Checkno, state)
        MsgBox("已确认完成盘点")
        reshow()
    End Sub

    Private Sub t_CheckPerson_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles t_CheckPerson.ButtonClick
        Try
            tb = t_CheckPerson
            ' Same picker as for the customer, but over the user table; tb now points at the
            ' checker box.
            Dim f As New StorageCommonA.Base(StorageCommonA.PublicInfo.DTUserInfo, "UserInfo", "viewUser", "StorageCommonA.FormAddUser", "2", "", 3, 4, "人员")
            f.a = Me
            f.ShowDialog()
            f.Dispose()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub
    Private Sub t_CheckWay_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_CheckWay.EditValueChanged
        ' Only one selector is enabled at a time, so Save reads either the goods name or the
        ' customer that matches the chosen way.
        If t_CheckWay.Text = "按货品" Then
            B_Customer.Enabled = False
            T_GoodsName.Enabled = True
        Else
            T_GoodsName.Enabled = False
            B_Customer.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Performs the same guarded edit as a double-click on the grid, using the currently selected
    ''' row.
    ''' </summary>
    Private Sub B_amend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_amend.Click
        Dim frm As New FormGoodsInfo
        Dim a As New StorageDataAccessA.CheckBaseInfoDB
        If Me.DataGrid1.VisibleRowCount = 0 Then
            Exit Sub
        Else
            If a.Infoview("盘点状态", " and 盘点号='" & Replace(T_CheckNo.Text, "'", "''") & "'", "").Rows(0).Item(0) = "已完成盘点" Then
                Exit Sub
            Else
                frm.T_CheckNo.Text = Me.T_CheckNo.Text
                frm.t_id.Text = Me.DataGrid1.Item(Me.DataGrid1.CurrentRowIndex, 0).ToString
                frm.T_GoodsName.Text = Me.DataGrid1.Item(Me.DataGrid1.CurrentRowIndex, 1).ToString
                frm.T_Type.Text = Me.DataGrid1.Item(Me.DataGrid1.CurrentRowIndex, 2).ToString
                frm.T_Amount.Text = Me.DataGrid1.Item(Me.DataGrid1.CurrentRowIndex, 3).ToString
                frm.T_memo.Text = Me.DataGrid1.Item(Me.DataGrid1.CurrentRowIndex, 4).ToString
            End If
            frm.ShowDialog()
            frm.Dispose()
            reshow()
        End If
    End Sub
End Class
