Imports System.Reflection
Imports StorageWinFormA

' Inbound (入库管理): the order search, inspection, dispatch onto pallets with its print, and scan-in.
Public Class InboundTests
    Public Sub New()
        ' A session is started for every test before the seed data goes in, so each constructor
        ' run begins from the same logged-in state.
        Session.Start()
        ' Three orders entered in January, February and March; the first two have two goods lines.
        Dim od As New StorageDataAccessA.OrderDB, gd As New StorageDataAccessA.GoodsDB
        ' Each entry splits into order number, bill number, entry date and expected arrival date,
        ' in that order. For example, A001 is bill Y1, entered 2024-01-28 and expected 2024-01-30.
        For Each o As String() In {"A001 Y1 2024-01-28 2024-01-30", "A002 Y2 2024-02-03 2024-02-05", "A003 Y3 2024-03-10 2024-03-12"}.Select(Function(l) l.Split(" "c))
            od.save("", "未入库", o(0), o(1), "C101", "华东贸易", o(2), "0", "0", "0", "0", o(3), "2024-06-01", "按重量", "", "管理员", "管理员")
        Next
        ' Fields are bill, order, goods number, name, count, weight and volume. G0001 and G0002
        ' add up to 10+20=30 pieces, 100+200=300 weight and 1+2=3 volume, the totals the dispatch
        ' and inspection tests expect.
        For Each line As String In {"A001 Y1 G0001 螺丝 10 100 1", "A001 Y1 G0002 螺母 20 200 2", "A002 Y2 G0003 垫片 12 120 1.5", "A002 Y2 G0004 弹簧 8 80 0.5"}
            Dim g As String() = line.Split(" "c)
            ' The last argument repeats the order number.
            gd.save("", g(1), g(0), "未入库", "", g(2), g(3), "箱", "", "", g(4), "件", g(5), g(6), "0", "", "", "0", "0", "0", "五金", "紧固件", "管理员", g(0))
        Next
        ' Location K01 with pallets P01 (empty) and P02 (3 already on it).
        Dim depot As New DataAccessB.DepotInfoDB
        depot.SaveInfo("", "K01", "一号库位", "20", "20", "80", "120", "0", "0", "0", "", "", "")
        depot.SaveSalver("", "P01", "一号托盘", "K01", "0", "0")
        depot.SaveSalver("", "P02", "二号托盘", "K01", "0", "0")
        ' SaveSalver stores a count of zero, so P02's count is set directly. Dispatching two goods
        ' later raises it from 3 to 5, and cancelling one brings it back to 4.
        Call New DBOP.DBOPA().Update("update SalverInfo set Num=3 where SalverNo='P02'")
        ' The print opens its template beside the program, which here is the test runner.
        Dim target As String = IO.Path.Combine(Application.StartupPath, "InAttemper.xls")
        ' The template is only copied when it is absent, so later runs reuse the existing file.
        If Not IO.File.Exists(target) Then IO.File.Copy(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "InAttemper.xls"), target)
    End Sub

    Private Shared Function Col(ByVal grid As DataGrid, ByVal c As Integer) As String
        ' Joins column c of the grid's DataTable with spaces in row order, giving strings such as
        ' "A001 A002".
        Return String.Join(" ", CType(grid.DataSource, DataTable).Rows.Cast(Of DataRow).Select(Function(r) CStr(r(c))))
    End Function

    Private Shared Function Rows(ByVal sql As String) As String()
        ' Each row's values are joined with single spaces, so empty fields show up as runs of
        ' spaces, as in "未入库   0".
        Return TestDb.Query(sql).Rows.Cast(Of DataRow).Select(Function(r) String.Join(" ", r.ItemArray)).ToArray()
    End Function

    Private Shared Function Goods(ByVal columns As String, ByVal where As String) As String()
        ' Ordering by Id keeps the lines in insertion order (G0001, G0002, …), which the array
        ' comparisons depend on.
        Return Rows("select " & columns & " from Goods where " & where & " order by Id")
    End Function

    ' A mouse event that the form handles, as a click on the control gives.
    Private Shared Sub Mouse(ByVal name As String, ByVal c As Control)
        ' Calls Control's protected mouse handler by reflection, because PerformClick raises Click
        ' but not the mouse events the forms handle.
        GetType(Control).GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0)})
    End Sub

    ' Shows the form before the dialogs start, so that they leave it alone.
    Private Shared Function Shown(ByVal f As Form) As Dialogs
        f.Show()
        ' Dialogs marks every form already open as seen, so OnForm is never called for f itself.
        Return New Dialogs
    End Function

    <Fact>
    Public Sub InSearchAcrossMonthsCountsAndOpensDispatchWithTheSelectedOrders()
        Using f As New FormInSearch, boxes As Dialogs = Shown(f)
            ' The range spans January and February. A001 (28 Jan) and A002 (3 Feb) fall inside it,
            ' and A003 (10 Mar) does not, hence a count of 2.
            f.InDate1.Text = "2024-01-25"
            f.InDate2.Text = "2024-02-10"
            f.B_Search.PerformClick()
            Assert.Equal("2", f.T_Count.Text)
            ' With no row selected, the dispatch button only raises its message.
            f.B_InAttemper.PerformClick()
            Assert.Equal({"请选中至少一条记录"}, boxes.Texts)
            f.DataGrid1.Select(0)
            f.DataGrid1.Select(1)
            Dim opened As String = ""
            ' The step records the order numbers the dispatch form received, then closes it so the
            ' modal call returns and the assertion can run.
            boxes.OnForm = Sub(x)
                               opened = Col(CType(x, FormInAttemper).DataGrid1, 2)
                               x.Close()
                           End Sub
            f.B_InAttemper.PerformClick()
            Assert.Equal("A001 A002", opened)
        End Using
    End Sub

    <Fact>
    Public Sub DispatchPutsGoodsOnThePickedPalletPrintsAndCancels()
        Using f As New FormInAttemper, boxes As Dialogs = Shown(f)
            ' 待操作订单 by expected arrival, January to February.
            boxes.OnForm = Sub(x)
                               CType(x, FormSearch).RInDate1.Text = "2024-01-29"
                               CType(x, FormSearch).RInDate2.Text = "2024-02-06"
                               CType(x, FormSearch).B_Search.PerformClick()
                           End Sub
            f.B_Search.PerformClick()
            Assert.Equal("A001 A002", Col(f.DataGrid1, 2))
            ' 库位选择: location K01 on the map, then its pallet P02.
            boxes.OnForm = Sub(x)
                               Dim map As WinformsB.FormDepotAdm = x
                               ' The location label is found by its caption, and a mouse-down on
                               ' it loads that location's pallets into LB_Salver.
                               Mouse("OnMouseDown", map.Panel1.Controls.OfType(Of Label).First(Function(l) l.Text = "一号库位"))
                               map.LB_Salver.SelectedItem = "P02"
                               map.B_Choose.PerformClick()
                           End Sub
            f.B_Choose.PerformClick()
            Assert.Equal("P02", Col(f.DataGrid2, 1))
            f.DataGrid1.CurrentRowIndex = 0
            ' A mouse-up on order row 0 loads A001's goods into DataGrid3, and T_Amount sums their
            ' counts: 10+20=30.
            Mouse("OnMouseUp", f.DataGrid1)
            Assert.Equal("G0001 G0002", Col(f.DataGrid3, 2))
            Assert.Equal("30", f.T_Amount.Text)
            f.DataGrid2.Select(0)
            f.DataGrid3.Select(0)
            f.DataGrid3.Select(1)
            f.B_Attemper.PerformClick()
            Assert.Equal({"确认调度，确定吗？", "调度成功！"}, boxes.Texts)
            ' Both goods now carry the dispatched state, the pallet number and name, the location,
            ' a flag of 1 and dispatch number D1.
            Assert.Equal({"已入库调度 P02 二号托盘 K01 1 D1", "已入库调度 P02 二号托盘 K01 1 D1"}, Goods("GoodsState,StorageNo,StorageName,DepotNo,AttemperFlag,AttemperNo", "OrderNo='A001'"))
            ' The pallet's count goes from 3 to 5 after two goods are added.
            Assert.Equal("5", Col(f.DataGrid2, 4))
            ' 打印: the template's title rows, then one line per dispatched goods.
            Dim sheet As New List(Of String())
            boxes.OnForm = Sub(x)
                               ' The preview's first control is a DataGridView, which is read cell
                               ' by cell into sheet.
                               For Each r As DataGridViewRow In CType(x.Controls(0), DataGridView).Rows
                                   sheet.Add(r.Cells.Cast(Of DataGridViewCell).Select(Function(c) Convert.ToString(c.Value)).ToArray())
                               Next
                               x.Close()
                           End Sub
            f.B_Print.PerformClick()
            ' Five rows in all make index 4 the second goods line, G0002, with count 20, weight
            ' 200 and volume 2.
            Assert.Equal({"K01", "P02", "A001", "Y1", "G0002", "螺母", "", "箱", "20", "200", "2", "D1", "管理员"}, sheet(4))
            Assert.Equal(5, sheet.Count)
            ' 取消< for G0001 takes it off the pallet; the list keeps G0002 with its totals.
            f.DataGrid2.Select(0)
            f.DataGrid4.Select(0)
            f.B_Cancel.PerformClick()
            Assert.Equal({"确认调度，确定吗？", "调度成功！", "确认取消调度，确定吗？", "取消调度成功！"}, boxes.Texts)
            ' G0001 returns to 未入库 with its pallet, location and flag cleared, while G0002 keeps
            ' its dispatch.
            Assert.Equal({"未入库   0", "已入库调度 P02 K01 1"}, Goods("GoodsState,StorageNo,DepotNo,AttemperFlag", "OrderNo='A001'"))
            Assert.Equal({"4"}, Rows("select Num from SalverInfo where SalverNo='P02'"))
            Assert.Equal("G0002", Col(f.DataGrid4, 4))
            ' Only G0002's 20 pieces remain in the dispatched total.
            Assert.Equal("20", f.T_Amount1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub DispatchNeedsPalletAndGoodsAndCancelKeepsTheInspection()
        ' Both A002 goods are put on P01 as already dispatched, and the comparison marks only
        ' G0003 as inspected.
        Call New DBOP.DBOPA().Update("update Goods set GoodsState='已入库调度',AttemperFlag=1,StorageNo='P01',DepotNo='K01',InCheckFlag=(GoodsNo='G0003') where OrderNo='A002'")
        Using f As New FormInAttemper, boxes As Dialogs = Shown(f)
            ' With nothing selected, these four clicks give the three messages asserted below, in
            ' order, and change no rows.
            f.B_Attemper.PerformClick()
            f.B_Cancel.PerformClick()
            f.B_All.PerformClick()
            f.B_Attemper.PerformClick()
            Assert.Equal({"请选择一个库位", "请选中一条已入库调度过的货物信息", "请选择要调度的货物"}, boxes.Texts)
            ' Pallet P01 lists its goods; cancelling inspected G0003 returns it to 已入库检验, G0004 to 未入库.
            f.DataGrid2.CurrentRowIndex = 0
            f.DataGrid2.Select(0)
            ' Setting the current row, selecting it and raising mouse-up together list pallet
            ' P01's goods in DataGrid4.
            Mouse("OnMouseUp", f.DataGrid2)
            Assert.Equal("G0003 G0004", Col(f.DataGrid4, 4))
            f.DataGrid4.Select(0)
            f.B_Cancel.PerformClick()
            ' Row 0 is deselected so that the second cancel acts on G0004 alone.
            f.DataGrid4.UnSelect(0)
            f.DataGrid4.Select(1)
            f.B_Cancel.PerformClick()
            ' G0003 keeps its inspection flag and returns to 已入库检验, while G0004 had none and
            ' returns to 未入库; both lose the dispatch flag.
            Assert.Equal({"已入库检验 0 1", "未入库 0 0"}, Goods("GoodsState,AttemperFlag,InCheckFlag", "OrderNo='A002'"))
        End Using
    End Sub

    <Fact>
    Public Sub InspectionPassesOrFailsWithAWarning()
        Using f As New FormInCheck, boxes As Dialogs = Shown(f)
            boxes.OnForm = Sub(x)
                               CType(x, FormInCheckGoodsSearch).T_Accountno.Text = "A001"
                               CType(x, FormInCheckGoodsSearch).B_Search.PerformClick()
                           End Sub
            f.B_Search.PerformClick()
            Assert.Equal("G0001 G0002", Col(f.DataGrid1, 4))
            f.DataGrid1.Select(0)
            f.DataGrid1.Select(1)
            Dim seen As String = ""
            ' The step is posted with BeginInvoke so that the Dialogs tick that called OnForm has
            ' returned before the save clicks open their message boxes, which that same timer must
            ' answer.
            boxes.OnForm = Sub(x) x.BeginInvoke(New MethodInvoker(Sub()
                                                                     Dim d As FormInCheckDetail = x
                                                                     ' The first save, made without a pass/fail choice,
                                                                     ' is refused with "请选择是否通过验货".
                                                                     d.b_save.PerformClick()
                                                                     d.C_Check.Text = "1/验货通过"
                                                                     ' Captured after the choice: inspection number IC1,
                                                                     ' the operator and the totals over both selected
                                                                     ' goods (30, 300, 3).
                                                                     seen = String.Join(" ", d.t_CheckNo.Text, d.B_Person.Text, d.T_Amount1.Text, d.T_weight1.Text, d.T_vol1.Text)
                                                                     d.b_save.PerformClick()
                                                                 End Sub))
            f.B_Check.PerformClick()
            Assert.Equal("IC1 管理员 30 300 3", seen)
            Assert.Equal({"确认验货，确定吗？", "请选择是否通过验货", "确认要入库验货吗？", "入库验货成功！"}, boxes.Texts)
            ' Both goods share the one inspection number, IC1.
            Assert.Equal({"已入库检验 1 IC1", "已入库检验 1 IC1"}, Goods("GoodsState,InCheckFlag,InCheckNo", "OrderNo='A001'"))
            ' 待操作订单 A002; G0003 fails with its actual figures: 入库检验未通过 and a type-5 warning in the log.
            boxes.OnForm = Sub(x)
                               CType(x, FormSearch).T_OrderNo.Text = "A002"
                               CType(x, FormSearch).B_Search.PerformClick()
                           End Sub
            ' This search opens FormSearch, which the step filters to order A002.
            f.B_SearchOrder.PerformClick()
            Assert.Equal("G0003 G0004", Col(f.DataGrid1, 4))
            f.DataGrid1.UnSelect(1)
            ' Only G0003 stays selected for this round.
            f.DataGrid1.Select(0)
            ' Cleared so that the next assertion sees only this round's messages.
            boxes.Texts.Clear()
            boxes.OnForm = Sub(x) x.BeginInvoke(New MethodInvoker(Sub()
                                                                     Dim d As FormInCheckDetail = x
                                                                     d.C_Check.Text = "2/验货未通过"
                                                                     ' The actual figures 10, 100 and 1.2 are entered
                                                                     ' against the stored 12, 120 and 1.5.
                                                                     d.T_Amount1.Text = "10"
                                                                     d.T_weight1.Text = "100"
                                                                     d.T_vol1.Text = "1.2"
                                                                     d.m_memo.Text = "短少"
                                                                     d.b_save.PerformClick()
                                                                 End Sub))
            f.B_Check.PerformClick()
            Assert.Equal({"确认验货，确定吗？", "确认要入库验货吗？", "已退回"}, boxes.Texts)
            ' G0004 was not inspected, so it stays 未入库 with no inspection number or memo.
            Assert.Equal({"入库检验未通过 2 IC2 短少", "未入库 0  "}, Goods("GoodsState,InCheckFlag,InCheckNo,InCheckMemo", "OrderNo='A002'"))
        End Using
        Using log As New FormWarningInfo
            log.Show()
            ' Filters the log to warning type 5.
            log.t_Flag.Text = "5/入库检验异常"
            log.B_Search.PerformClick()
            Dim w As DataTable = log.DataGrid1.DataSource
            ' Columns are picked by index: expected count 12, actual 10, difference 10−12=−2,
            ' followed by the weights 120/100 and the volumes 1.5/1.2.
            Assert.Equal("A002 垫片 入库检验异常：短少 管理员 12 10 -2 120 100 1.5 1.2", String.Join(" ", {2, 4, 5, 6, 8, 9, 10, 11, 12, 14, 15}.Select(Function(c) CStr(w.Rows(0)(c)))))
            Assert.Equal(1, w.Rows.Count)
        End Using
    End Sub

    Private Shared Function ScanFile(ByVal ParamArray lines() As String) As String
        Dim path As String = IO.Path.GetTempFileName()
        ' Each line is split on "|" and padded to fixed widths of 20, 10, 10 and 20: goods number,
        ' pallet, operator code and time. Fields beyond the fourth would be dropped by Zip.
        IO.File.WriteAllLines(path, lines.Select(Function(l) String.Concat(l.Split("|"c).Zip({20, 10, 10, 20}, Function(s, w) s.PadRight(w)))))
        Return path
    End Function

    <Fact>
    Public Sub ScanInPutsInspectedGoodsInStockAndSetsTheOrderState()
        ' G0002 is left uninspected, and it is never scanned in this test.
        Call New DBOP.DBOPA().Update("update Goods set InCheckFlag=1 where GoodsNo in ('G0001','G0003','G0004')")
        Using boxes As New Dialogs, f As New FormIn
            f.Show()
            ' Previewing before any path is set gives "路径不能为空" and loads nothing.
            f.b_preview.PerformClick()
            f.B_pathway.Text = ScanFile("G0001|P01|100|2024-03-01 10:00:00", "G0003|P02|100|2024-03-01 10:05:00", "G0004|P02|100|2024-03-01 10:06:00")
            f.b_preview.PerformClick()
            Assert.Equal("3", f.T_total.Text)
            ' Operator code 100 resolves to the same operator name on each line.
            Assert.Equal("管理员 管理员 管理员", Col(f.DG, 2))
            f.B_upload.PerformClick()
            Assert.Equal({"路径不能为空", "入库上架成功"}, boxes.Texts)
        End Using
        ' A where clause of "1" takes every goods row in Id order. G0002 was not in the file and
        ' keeps its empty fields, and all three scanned goods share inbound number I1.
        Assert.Equal({"已入库 1 2024-03-01 10:00:00 管理员 I1 0", "未入库 0    0", "已入库 1 2024-03-01 10:05:00 管理员 I1 0", "已入库 1 2024-03-01 10:06:00 管理员 I1 0"}, Goods("GoodsState,InFlag,InDate,InPerson,InNo,InDifFlag", "1"))
        ' A001 has one of its two goods in, A002 has both, and A003 has no goods, so its state is
        ' unchanged.
        Assert.Equal({"部分已入库", "已全部入库", "未入库"}, Rows("select Tag from StorageOrder order by Id"))
    End Sub

    <Fact>
    Public Sub ScanOfUninspectedGoodsOrUnknownOperatorIsRefused()
        Call New DBOP.DBOPA().Update("update Goods set InCheckFlag=1 where GoodsNo='G0001'")
        Using boxes As New Dialogs, f As New FormIn
            f.Show()
            f.B_pathway.Text = ScanFile("G0002|P01|999|2024-03-01 10:00:00")
            f.b_preview.PerformClick()
            ' Operator code 999 is refused at preview with one message, and no total is shown.
            Assert.Single(boxes.Texts)
            Assert.Equal("", f.T_total.Text)
            ' The uninspected G0002 stops the whole batch and is named; G0001 before it stays out too.
            f.B_pathway.Text = ScanFile("G0001|P01|100|2024-03-01 10:00:00", "G0002|P01|100|2024-03-01 10:00:00")
            f.b_preview.PerformClick()
            f.B_upload.PerformClick()
            ' The second message names the first uninspected goods. Neither row is written, so the
            ' batch goes in whole or not at all.
            Assert.Equal("请检查扫描物品：G0002", boxes.Texts(1))
        End Using
        Assert.Equal({"未入库 0", "未入库 0"}, Goods("GoodsState,InFlag", "GoodsNo in ('G0001','G0002')"))
        Assert.Equal({"未入库"}, Rows("select Tag from StorageOrder where OrderNo='A001'"))
    End Sub
End Class
