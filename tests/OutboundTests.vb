Imports System.Reflection
Imports StorageWinFormA

' 出库管理: the order query, dispatch with its pick list and print, splitting a record, the outbound
' inspection and the scan-out with its storage fee, on goods put in stock below.
Public Class OutboundTests
    ' Put away 15 days before the scan-out time used below.
    Private ReadOnly outAt As Date = Now.Date.AddHours(10)

    ''' <summary>
    ''' 甲公司 has a weight rate of 0.5 and no day rate; 乙公司 has weight rate 0 and day rate D1. D1's
    ''' bands are 0–10 days at 1, 10–30 at 2 and 30–999 at 3. P01 holds 3 and P02 holds 1. Both
    ''' orders expire ten days from now.
    ''' </summary>
    Public Sub New()
        Session.Start()
        Dim db As New DBOP.DBOPA
        db.Update("insert into Customer (CompanyName, RateW, RateDay) values ('甲公司',0.5,''),('乙公司',0,'D1')")
        db.Update("insert into RateDay (RateDayNo, DayFirst, DayEnd, Rate) values ('D1',0,10,1),('D1',10,30,2),('D1',30,999,3)")
        db.Update("insert into GoodsType (IsProduceDate) values (0)")
        db.Update("insert into DepotInfo (DepotNo, DepotName, X, Y, Width, Length) values ('K01','一号库位',20,20,100,60)")
        db.Update("insert into SalverInfo (SalverNo, DepotNo, Num) values ('P01','K01',3),('P02','K01',1)")
        db.Update("insert into StorageOrder (OrderNo, BillNo, CompanyName, FeeWay, InvalidationDate) values ('O1','W1','甲公司','按重量',?),('O2','W2','乙公司','按天数',?)", Now.AddDays(10), Now.AddDays(10))
        ' In stock: inspected, dispatched and put away on a pallet (入库状态 1).
        For Each line As String In {"O1 B1 G001 10 200 2.5 P01", "O1 B2 G002 2 100 0.5 P01", "O2 B3 G003 5 50 1 P01", "O2 B4 G004 1 30 0.2 P02"}
            Dim g As String() = line.Split(" "c)
            ' The name is built in SQL as 货 followed by the goods number, e.g. 货G001. Every line
            ' is put away at outAt less 15 days.
            db.Update("insert into Goods (GoodsState, OrderNo, BillNo, GoodsNo, GoodsName, Amount, Weight, vol, StorageNo, DepotNo, InFlag, InDate) values ('已入库',?,?,?,'货'||?,?,?,?,?,'K01',1,?)",
                      g(0), g(1), g(2), g(2), CDbl(g(3)), CDbl(g(4)), CDbl(g(5)), g(6), outAt.AddDays(-15))
        Next
    End Sub

    ' Shown before a Dialogs starts, so that only the forms it opens go to OnForm.
    Private Shared Function Shown(Of T As {Form, New})() As T
        ' Being shown before the Dialogs exists, this form does not reach OnForm; only the forms
        ' it opens do.
        Dim f As New T
        f.Show()
        Return f
    End Function

    ' Works on an opened form after the Dialogs tick, so that its boxes are answered.
    Private Shared Sub Later(ByVal f As Form, ByVal work As Action)
        ' The queued work runs after the current OnForm call returns, once the opened form's loop
        ' is pumping. The form is not closed here; each work closes it itself or leaves it.
        f.BeginInvoke(work)
    End Sub

    Private Shared Sub Mouse(ByVal name As String, ByVal c As Control)
        ' Calls the protected OnMouseDown or OnMouseUp named by `name`, with a single left click
        ' at (1,1), raising that event on the control.
        GetType(Control).GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0)})
    End Sub

    Private Shared Function Col(ByVal grid As DataGrid, ByVal name As String) As String
        ' Reads a column by its header name from the grid's DataTable, in table order.
        Return String.Join(" ", CType(grid.DataSource, DataTable).Rows.Cast(Of DataRow).Select(Function(r) CStr(r(name))))
    End Function

    Private Shared Function Rows(ByVal sql As String) As String()
        ' Values are joined by spaces in their default string forms; unlike the order tests,
        ' nothing is stripped.
        Return TestDb.Query(sql).Rows.Cast(Of DataRow).Select(Function(r) String.Join(" ", r.ItemArray)).ToArray()
    End Function

    <Fact>
    Public Sub QueryFromTheMenuHandsTheSelectedOrdersToDispatch()
        Dim counts As New List(Of String), dispatched As String = ""
        Using boxes As New Dialogs, main As New FormMain
            main.Show()
            ' MenuItem33 opens FormOutSearch. Its 出库调度 button then opens FormOutAttemper, whose
            ' order grid is read before the form is closed.
            boxes.OnForm = Sub(x)
                If TypeOf x Is FormOutAttemper Then
                    dispatched = Col(CType(x, FormOutAttemper).DataGrid1, "订单编号")
                    x.Close()
                ElseIf TypeOf x Is FormOutSearch Then
                    Dim f As FormOutSearch = x
                    Later(f, Sub()
                        ' The window from 9 to 11 days ahead brackets both orders'
                        ' InvalidationDate of now plus 10 days.
                        f.ROutDate1.Text = Now.AddDays(9).ToShortDateString()
                        f.ROutDate2.Text = Now.AddDays(11).ToShortDateString()
                        f.C_Inflag.Text = "1/已入库"
                        ' An empty bill number finds both orders, W2 finds one and W3 finds none:
                        ' 2, 1, 0.
                        For Each bill As String In {"", "W2", "W3"}
                            f.T_billno.Text = bill
                            f.B_Search.PerformClick()
                            counts.Add(f.T_Count.Text)
                        Next
                        f.B_Clear.PerformClick()
                        f.B_Search.PerformClick()
                        ' With no row selected, dispatch is refused with 请选中至少一条记录. Rows 0 and 1
                        ' are then selected and dispatched together.
                        f.B_OutAttemper.PerformClick()
                        f.DataGrid1.Select(0)
                        f.DataGrid1.Select(1)
                        f.B_OutAttemper.PerformClick()
                        f.Close()
                    End Sub)
                End If
            End Sub
            ' The whole flow runs inside the modal search form, so the assertions come after this
            ' click returns.
            main.MenuItem33.PerformClick()
            Assert.Equal({"2", "1", "0"}, counts)
            Assert.Equal({"请选中至少一条记录"}, boxes.Texts)
            Assert.Equal("O1 O2", dispatched)
            main.Close()
        End Using
    End Sub

    <Fact>
    Public Sub DispatchMakesAPickListByLocationPrintsItAndRefusesShippedGoods()
        ' Each line is fixed-width: the goods number padded to 20, the name to 10, and the amount
        ' to 30.
        Dim file As String = IO.Path.GetTempFileName() & "_ApplyUpLoad.txt"
        IO.File.WriteAllLines(file, {"G003", "G004"}.Select(Function(g) g.PadRight(20) & "货".PadRight(10) & "1".PadRight(30)))
        ' The print opens new.xls beside the program, which here is the test runner.
        Dim template As String = IO.Path.Combine(Application.StartupPath, "new.xls")
        ' Copied from the test output folder only when it is not already beside the runner.
        If Not IO.File.Exists(template) Then IO.File.Copy(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "new.xls"), template)
        Dim sheet As New List(Of String)
        Using f As FormOutAttemper = Shown(Of FormOutAttemper)(), boxes As New Dialogs
            ' 待出库操作订单, then 待检验操作货物 on pallet P01 picked on the map (G004 is on P02).
            boxes.OnForm = Sub(x)
                If TypeOf x Is FormOutAttemperSearch Then
                    CType(x, FormOutAttemperSearch).T_OrderNo.Text = "O1"
                    ' Only O1 is searched, so DataGrid1 holds O1 alone.
                    CType(x, FormOutAttemperSearch).B_Search.PerformClick()
                ElseIf TypeOf x Is FormGoodsSearch Then
                    Dim s As FormGoodsSearch = x
                    Later(s, Sub()
                        ' The location button opens the depot map, handled below, before the goods
                        ' search runs.
                        s.B_Storage.ClickButton(Nothing)
                        s.B_Search.PerformClick()
                    End Sub)
                ElseIf TypeOf x Is WinformsB.FormDepotAdm Then
                    Dim map As WinformsB.FormDepotAdm = x
                    ' Mouse-down on the 一号库位 label in Panel1 opens that location's pallets, from
                    ' which P01 is chosen.
                    Mouse("OnMouseDown", map.Panel1.Controls.OfType(Of Label).First(Function(l) l.Text = "一号库位"))
                    map.LB_Salver.SelectedItem = "P01"
                    map.B_Choose.PerformClick()
                ElseIf TypeOf x Is FormOutUpLoad Then
                    Dim u As FormOutUpLoad = x
                    Later(u, Sub()
                        ' The preview before a path is set gives the 路径不能为空 box seen at the end.
                        u.b_preview.PerformClick()
                        u.B_pathway.Text = file
                        u.b_preview.PerformClick()
                        u.B_upload.PerformClick()
                    End Sub)
                ElseIf x.Text = "打印预览" Then
                    ' The preview's first control is a DataGridView. Each row's cells are joined
                    ' by "/" into `sheet`.
                    sheet.AddRange(CType(x.Controls(0), DataGridView).Rows.Cast(Of DataGridViewRow).Select(Function(r) String.Join("/", r.Cells.Cast(Of DataGridViewCell).Select(Function(c) c.Value))))
                    x.Close()
                End If
            End Sub
            f.B_Search.PerformClick()
            f.B_SearchGoods.PerformClick()
            Assert.Equal("O1", Col(f.DataGrid1, "订单编号"))
            ' G004 is missing because it sits on P02, not on the chosen pallet P01.
            Assert.Equal("G001 G002 G003", Col(f.DataGrid2, "货物编号"))
            ' Rows 0 and 2 are G001 of O1 and G003 of O2, so one slip spans two orders.
            f.DataGrid2.Select(0)
            f.DataGrid2.Select(2)
            f.B_SelectIn.PerformClick()
            f.B_CreatSort.PerformClick()
            Assert.Equal({"确认生成拣货单，确定吗？", "生成拣货单成功！拣货单号为：J1"}, boxes.Texts)
            ' Ids 1 and 3 are G001 and G003.
            Assert.Equal({"1 J1 管理员 1", "3 J1 管理员 1"}, Rows("select Id, SortNo, SortPerson, OutDifFlag from Goods where SortFlag=1"))
            ' The slip keeps each goods id in column 0, as 拆分 and <<取消 read it.
            Assert.Equal("1 3", Col(f.DataGrid3, "id"))
            f.B_PrintSort.PerformClick()
            ' The totals are 10+5 pieces, 200+50 weight and 2.5+1 volume.
            Assert.Equal("拣货单号：/J1//总件数：/15/总重量：/250/总体积：/3.5", sheet(2))
            ' The depot and location names appear only on the first row; the second, on the same
            ' K01, leaves them blank.
            Assert.Equal({"K01/一号库位/P01//O1/货G001/10/200/2.5", "//P01//O2/货G003/5/50/1"}, sheet.Skip(4))
            ' 导入出库申请单 lists every goods line of the file; a slip with a shipped one is refused.
            Call New DBOP.DBOPA().Update("update Goods set GoodsState='已出库', OutFlag=1 where GoodsNo='G004'")
            boxes.Texts.Clear()
            ' The import lists every goods line of the file, G004 included, though G003 is already
            ' on J1 and G004 has now shipped.
            f.B_UpLoad.PerformClick()
            Assert.Equal("G003 G004", Col(f.DataGrid2, "货物编号"))
            f.DataGrid2.Select(0)
            f.DataGrid2.Select(1)
            f.B_SelectIn.PerformClick()
            f.B_CreatSort.PerformClick()
            Assert.Equal({"路径不能为空", "确认生成拣货单，确定吗？", "请重新选择生成拣货单，本次操作退出！"}, boxes.Texts)
            ' No new slip was made: only the two J1 rows have SortFlag 1.
            Assert.Equal("J1 J1", String.Join(" ", Rows("select SortNo from Goods where SortFlag=1")))
        End Using
    End Sub

    <Fact>
    Public Sub SplitSharesWeightAndVolumeAndKeepsThePickList()
        Dim shares As String = ""
        Using f As FormOutAttemper = Shown(Of FormOutAttemper)(), boxes As New Dialogs
            ' Every form opened here is FormSpidGoods. `shares` is overwritten on each split, so
            ' it ends with G001's values.
            boxes.OnForm = Sub(x)
                Dim s As FormSpidGoods = x
                Later(s, Sub()
                    s.spData1.Text = "4"
                    shares = s.initData.Text & " " & s.spData2.Text
                    s.B_save.PerformClick()
                End Sub)
            End Sub
            ' First a split before any pick list is made: G003 of order O2.
            f.T_OrderNo.Text = "O2"
            f.B_Search1.PerformClick()
            f.DataGrid1.CurrentRowIndex = 0
            ' Mouse-up on the order grid is raised as a click on its current row would raise it.
            Mouse("OnMouseUp", f.DataGrid1)
            f.DataGrid2.CurrentRowIndex = 0
            f.SimpleButton1.PerformClick()
            Assert.Equal({"拆分成功,请刷新！"}, boxes.Texts)
            boxes.Texts.Clear()
            f.T_OrderNo.Text = "O1"
            f.B_Search1.PerformClick()
            f.DataGrid1.CurrentRowIndex = 0
            Mouse("OnMouseUp", f.DataGrid1)
            ' G002 is put on the slip before G001 is split, and it is still listed in DataGrid3
            ' afterwards.
            f.DataGrid2.Select(1)
            f.B_SelectIn.PerformClick()
            f.DataGrid2.CurrentRowIndex = 0
            f.SimpleButton1.PerformClick()
            Assert.Equal({"拆分成功,请刷新！"}, boxes.Texts)
            Assert.Equal("G002", Col(f.DataGrid3, "货物编号"))
        End Using
        Assert.Equal("10 6", shares)
        ' G001 is split 4/6 of its 10 pieces: 200 becomes 80 and 120, and 2.5 becomes 1 and 1.5.
        ' The old row gets Isdel 1, and the new rows take the next bill numbers.
        Assert.Equal({"1 B1 10 200 2.5 1", "7 Y30000003 4 80 1 0", "8 Y30000004 6 120 1.5 0"},
                     Rows("select Id, BillNo, Amount, Weight, vol, Isdel from Goods where GoodsNo='G001' order by Id"))
        ' The first split, G003 into 4 and 1, made Ids 5 and 6: 50 becomes 40 and 10, and 1
        ' becomes 0.8 and 0.2.
        Assert.Equal({"3 B3 5 50 1 1", "5 Y30000001 4 40 0.8 0", "6 Y30000002 1 10 0.2 0"},
                     Rows("select Id, BillNo, Amount, Weight, vol, Isdel from Goods where GoodsNo='G003' order by Id"))
    End Sub

    <Fact>
    Public Sub InspectionPassesFailsWithAWarningAndIsCancelled()
        ' Goods 1 to 3 (G001, G002, G003) are put on pick list J1.
        Call New DBOP.DBOPA().Update("update Goods set SortFlag=1, SortNo='J1' where Id<4")
        Dim totals As String = ""
        Using f As FormOutCheck = Shown(Of FormOutCheck)(), boxes As New Dialogs
            ' 验货 on the selected rows: FormOutCheckDetail is saved once without a choice, then with it.
            Dim check As Action(Of String) = Sub(choice)
                boxes.OnForm = Sub(x)
                    Dim d As FormOutCheckDetail = x
                    Later(d, Sub()
                        totals = d.T_Amount.Text & " " & d.T_weight.Text & " " & d.T_vol.Text
                        d.b_save.PerformClick()
                        d.C_Check.Text = choice
                        d.T_Amount1.Text = "4"
                        d.T_weight1.Text = "40"
                        d.T_vol1.Text = "0.8"
                        d.m_memo.Text = "少一台"
                        d.b_save.PerformClick()
                    End Sub)
                End Sub
                f.B_Check.PerformClick()
            End Sub
            f.T_SortNo.Text = "J1"
            f.B_Search1.PerformClick()
            f.DataGrid1.Select(0)
            f.DataGrid1.Select(1)
            check("1/验货通过")
            ' The totals are 10+2 pieces, 200+100 weight and 2.5+0.5 volume of G001 and G002.
            Assert.Equal("12 300 3", totals)
            Assert.Equal({"确认验货，确定吗？", "请选择是否通过验货", "确认要出库验货吗？", "出库验货成功！"}, boxes.Texts)
            ' The third row, G003, was not selected, so it stays 已入库 with no check number or
            ' person.
            Assert.Equal({"已出库检验 1 OC1 管理员", "已出库检验 1 OC1 管理员", "已入库 0  "}, Rows("select GoodsState, OutCheckFlag, trim(OutCheckNo), OutCheckPerson from Goods where Id<4"))
            boxes.Texts.Clear()
            f.B_ReShow.PerformClick()
            f.DataGrid1.Select(0)
            ' Row 0 is already inspected, so this attempt is refused before G003 is chosen.
            f.B_Check.PerformClick()
            f.DataGrid1.UnSelect(0)
            f.DataGrid1.Select(2)
            check("2/验货未通过")
            Assert.Equal({"确认验货，确定吗？", "请重新选择验货，本次验货退出！", "确认验货，确定吗？", "请选择是否通过验货", "确认要出库验货吗？", "已退回"}, boxes.Texts)
            Assert.Equal({"出库检验未通过 2"}, Rows("select GoodsState, OutCheckFlag from Goods where Id=3"))
            ' The warning pairs the expected values with the checked ones: 5/4 pieces, 50/40
            ' weight and 1/0.8 volume. The memo is prefixed 出库检验异常：.
            Assert.Equal({"B3 5 4 50 40 1 0.8 出库检验异常：少一台 6"}, Rows("select BillNo, Amount, AmountWarning, Weight, WeightWarning, Vol, VolWarning, Memo, Flag from Warning"))
            ' 取消验货 returns the failed goods to 已入库, and is refused for goods not inspected.
            boxes.Texts.Clear()
            ' The same row G003 is cancelled twice. The first pass returns it to 已入库, so the
            ' second finds it not inspected.
            For i As Integer = 1 To 2
                f.B_ReShow.PerformClick()
                f.DataGrid1.Select(2)
                f.B_CancelCheck.PerformClick()
            Next
            ' Texts(1) and Texts(3) are the outcomes of the two passes, each coming after one
            ' other box.
            Assert.Equal({"取消验货成功！", "货仍未检验，请重新选择取消验货，本次取消验货退出！"}, {boxes.Texts(1), boxes.Texts(3)})
            Assert.Equal({"已入库 0"}, Rows("select GoodsState, OutCheckFlag from Goods where Id=3"))
        End Using
    End Sub

    <Fact>
    Public Sub ScanOutShipsInspectedGoodsAndBillsTheStorageFeeFromTheRates()
        Dim db As New DBOP.DBOPA
        ' G002 has a second record B5 (as after a split); G004, the rest of order O2, is shipped.
        db.Update("insert into Goods (OrderNo, BillNo, GoodsNo, Weight, StorageNo, InFlag, InDate) values ('O1','B5','G002',40,'P01',1,?)", outAt.AddDays(-15))
        ' G005 of O2 has stayed 30 days, the end of the day band 10-30.
        db.Update("insert into Goods (OrderNo, BillNo, GoodsNo, StorageNo, InFlag, InDate) values ('O2','B6','G005','P01',1,?)", outAt.AddDays(-30))
        ' G006 is scanned on a pallet not on file, and G007's owner has no rates: both are skipped.
        db.Update("insert into StorageOrder (OrderNo, BillNo, CompanyName, FeeWay) values ('O3','W3','丙公司','按重量')")
        db.Update("insert into Goods (OrderNo, BillNo, GoodsNo, StorageNo, InFlag, InDate) values ('O1','B7','G006','P01',1,?),('O3','B8','G007','P01',1,?)", outAt.AddDays(-15), outAt.AddDays(-15))
        ' B1 is not inspected. B2, B3, B5, B6, B7 and B8 are sorted and inspected, and B4 is
        ' already shipped.
        db.Update("update Goods set GoodsState='已出库检验', SortFlag=1, OutCheckFlag=1 where BillNo in ('B2','B3','B5','B6','B7','B8')")
        db.Update("update Goods set GoodsState='已出库', OutFlag=1 where BillNo='B4'")
        Dim file As String = IO.Path.GetTempFileName()
        ' Each scan line is the goods number padded to 20, the pallet to 10, "100" to 10, and
        ' outAt as yyyy-MM-dd HH:mm:ss padded to 20. X999 is not on file.
        IO.File.WriteAllLines(file, {"G005 P01", "G003 P01", "G002 P01", "X999 P01", "G006 P99", "G007 P01"}.Select(Function(l) l.Split(" "c)).Select(Function(g) g(0).PadRight(20) & g(1).PadRight(10) & "100".PadRight(10) & outAt.ToString("yyyy-MM-dd HH:mm:ss").PadRight(20)))
        Using f As FormOutLoad = Shown(Of FormOutLoad)(), boxes As New Dialogs
            ' The preview with an empty path gives the first box, 路径不能为空.
            f.b_preview.PerformClick()
            f.B_pathway.Text = file
            f.b_preview.PerformClick()
            ' The preview lists every scanned line, known or not.
            Assert.Equal("G005 G003 G002 X999 G006 G007", Col(f.DG, "货物编号"))
            ' G002 matches two records: 货物信息 opens and B5 is chosen.
            boxes.OnForm = Sub(x)
                Dim d As FormDetail = x, t As DataTable = d.DG.DataSource
                ' The row with 委托号 B5 is made current. Its private double-click handler is then
                ' called by reflection, which picks that record.
                d.DG.CurrentRowIndex = t.Rows.IndexOf(t.Select("委托号='B5'")(0))
                d.GetType().GetMethod("DG_DoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(d, {Nothing, EventArgs.Empty})
            End Sub
            f.B_upload.PerformClick()
            ' Three check boxes come between the first and last texts, one for each of X999, G006
            ' and G007.
            Assert.Equal({"路径不能为空", "请检查扫描文件及待出库货物", "请检查扫描文件及待出库货物", "请检查扫描文件及待出库货物", "下架出库操作完成"}, boxes.Texts)
        End Using
        ' 30 days: 按天数 10 x 1 + 20 x 2; 15 days: 10 x 1 + 5 x 2 from the day bands; 按重量 15 x 0.5 x 40 kg.
        Assert.Equal({"Z1 B6 库存费 乙公司 50 新录入", "Z2 B3 库存费 乙公司 20 新录入", "Z3 B5 库存费 甲公司 300 新录入"}, Rows("select AccountNo, BillNo, FeeType, FeeObject, Credit, Tag from Fee order by Id"))
        ' All three shipped goods share out number C1, person 管理员 and the scan time as OutDate,
        ' with OutDifFlag 0.
        Dim shipped As String = " 已出库 1 C1 管理员 " & outAt.ToString("yyyy-MM-dd HH:mm:ss") & " 0"
        Assert.Equal({"B3" & shipped, "B5" & shipped, "B6" & shipped}, Rows("select BillNo, GoodsState, OutFlag, OutNo, OutPerson, OutDate, OutDifFlag from Goods where OutNo<>'' order by Id"))
        ' Three goods left P01, taking its Num from 3 to 0. P02 is unchanged, since G004 shipped
        ' before the scan.
        Assert.Equal({"P01 0", "P02 1"}, Rows("select SalverNo, Num from SalverInfo"))
        ' O1 still has B1 and B7, so it is only partly out. All of O2's B3, B4 and B6 have
        ' shipped. O3's empty tag is untouched.
        Assert.Equal({"O1 部分已出库", "O2 已全部出库", "O3 "}, Rows("select OrderNo, Tag from StorageOrder"))
    End Sub
End Class
