Imports System.Reflection
Imports StorageWinFormA

' Stock-take (盘点管理): a plan by owner or by goods, its print, the counting and closing of a plan,
' and the search that opens a plan again.
Public Class StockTakeTests
    ''' <summary>
    ''' Each test gets a fresh database with the administrator logged in and the main window's
    ''' start-up done.
    ''' </summary>
    Public Sub New()
        Session.Start()
        ' Goods in stock (入库状态 1, 出库状态 0) of two owners, and two that are not in stock.
        Dim db As New DBOP.DBOPA
        ' O1 and O2 belong to the same owner, O3 to another.
        db.Update("insert into StorageOrder (OrderNo, CompanyName) values ('O1','华兴贸易'),('O2','华兴贸易'),('O3','远东物流')")
        ' Fields are order, name, model, amount, InFlag and OutFlag. O3's 冰箱 line is already out
        ' and its 洗衣机 line never came in, so neither counts as stock. The in-stock 电视机 T1 lines
        ' sum to 5+3+2+10 = 20.
        For Each line As String In {"O1 电视机 T1 5 1 0", "O1 电视机 T1 3 1 0", "O1 冰箱 R2 4 1 0", "O2 电视机 T1 2 1 0", "O2 空调 A3 6 1 0",
                                    "O3 电视机 T1 10 1 0", "O3 冰箱 R2 1 1 1", "O3 洗衣机 W1 7 0 0"}
            Dim g As String() = line.Split(" "c)
            db.Update("insert into Goods (OrderNo, GoodsName, Type, Amount, InFlag, OutFlag) values (?,?,?,?,?,?)", g(0), g(1), g(2), CInt(g(3)), CInt(g(4)), CInt(g(5)))
        Next
        ' The prints open their templates beside the program, which here is the test runner.
        For Each name As String In {"CheckPlan.xls", "CheckFinish.xls"}
            ' File.Copy without overwrite throws on an existing file, hence the existence check
            ' when tests run again.
            Dim target As String = IO.Path.Combine(Application.StartupPath, name)
            If Not IO.File.Exists(target) Then IO.File.Copy(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, name), target)
        Next
    End Sub

    ' A new plan saved through FormCheckPlan (its message boxes answered by the caller's Dialogs); the
    ' form stays open.
    Private Shared Function NewPlan(ByVal way As String, ByVal owner As String, ByVal goods As String, ByVal day As Date) As FormCheckPlan
        Dim plan As New FormCheckPlan
        ' The form is shown before its fields are filled, so its load-time work has already run
        ' when the values are set.
        plan.Show()
        plan.t_CheckWay.Text = way
        plan.B_Customer.Text = owner
        plan.T_GoodsName.Text = goods
        plan.t_CheckDate.DateTime = day
        ' Any message box raised by the save goes to the caller's Dialogs and is recorded in its
        ' Texts.
        plan.B_Save.PerformClick()
        Return plan
    End Function

    Private Shared Function Lines(ByVal checkNo As String) As String()
        ' Ordering by Id keeps insertion order. The amount column is a real number, so 4 reads
        ' back as "4.0".
        Return TestDb.Query("select GoodsName||' '||Type||' '||Amount from CheckGoodsInfo where CheckNo='" & checkNo & "' order by Id").Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))).ToArray()
    End Function

    ' Clicks a print button and returns the preview's rows (closing the preview).
    Private Shared Function Preview(ByVal button As Button) As List(Of String())
        Dim rows As New List(Of String())
        Using boxes As New Dialogs
            boxes.OnForm = Sub(f)
                               ' OnForm sees every form that shows, so every form but the preview
                               ' is ignored; the preview's first control is taken as its grid.
                               If f.Text <> "打印预览" Then Return
                               For Each r As DataGridViewRow In CType(f.Controls(0), DataGridView).Rows
                                   ' Every cell becomes a string, so sheet(n) is row n of the
                                   ' preview grid.
                                   rows.Add(r.Cells.Cast(Of DataGridViewCell).Select(Function(c) CStr(c.Value)).ToArray())
                               Next
                               f.Close()
                           End Sub
            button.PerformClick()
        End Using
        Return rows
    End Function

    ' Counts line `row` of an open plan through 修改 and FormGoodsInfo.
    Private Shared Sub Count(ByVal plan As FormCheckPlan, ByVal row As Integer, ByVal amount As Integer, ByVal boxes As Dialogs)
        ' The current row decides which plan line the 修改 button edits.
        plan.DataGrid1.CurrentRowIndex = row
        boxes.OnForm = Sub(f)
                           Dim line As FormGoodsInfo = TryCast(f, FormGoodsInfo)
                           If line Is Nothing Then Return
                           ' Queued with BeginInvoke, so the amount is entered and saved once the
                           ' modal FormGoodsInfo is pumping its own messages, not inside the
                           ' notification that it is showing.
                           line.BeginInvoke(New MethodInvoker(Sub()
                                                                  line.T_Amount.Text = CStr(amount)
                                                                  line.B_save.PerformClick()
                                                              End Sub))
                       End Sub
        ' Each successful line save shows one 保存成功 box.
        plan.B_amend.PerformClick()
    End Sub

    <Fact>
    Public Sub PlanByOwnerListsItsStockPerOrderAndPrintsThePlanSheet()
        Using boxes As New Dialogs
            ' The owner holds orders O1 and O2, so only their in-stock goods are planned.
            Dim plan As FormCheckPlan = NewPlan("按客户", "华兴贸易", "", #11/26/2026#)
            Assert.Equal({"保存成功"}, boxes.Texts)
            ' The first plan gets number C1, and the person defaults to the logged-in
            ' administrator's name.
            Assert.Equal("C1", plan.T_CheckNo.Text)
            Assert.Equal("管理员", plan.t_CheckPerson.Text)
            ' Lines are merged within an order but not across orders: O1's televisions 5+3 give 8,
            ' O2's stay 2, plus O1's 冰箱 4 and O2's 空调 6, making four lines.
            Assert.Equal("4", plan.T_Count.Text)
            Assert.Equal({"冰箱 R2 4.0", "电视机 T1 8.0", "电视机 T1 2.0", "空调 A3 6.0"}, Lines("C1"))
            Dim sheet As List(Of String()) = Preview(plan.B_Load)
            ' Preview row 2 carries the plan heading; goods start at row 4, so the four lines end
            ' the eight-row sheet.
            Assert.Equal({"盘点号：", "C1", "盘点人：", "管理员"}, sheet(2).Take(4))
            Assert.Equal({"冰箱", "R2"}, sheet(4).Take(2))
            Assert.Equal(8, sheet.Count)
            ' Saving the same new plan again, or with a field missing, is refused and adds no line.
            plan.B_Save.PerformClick()
            ' With a new number but no person, the save stops at the person check.
            plan.t_CheckPerson.Text = ""
            plan.T_CheckNo.Text = "C9"
            plan.B_Save.PerformClick()
            plan.t_CheckPerson.Text = "管理员"
            plan.t_CheckDate.Text = ""
            plan.B_Save.PerformClick()
            ' After B_Clear the number is empty, and that check is the one reported.
            plan.B_Clear.PerformClick()
            plan.B_Save.PerformClick()
            ' Each refused save shows exactly one message, in the order of the attempts.
            Assert.Equal({"保存成功", "该盘点号信息保存，请勿重复", "必须选择盘点人", "必须选择盘点时间", "必须输入盘点号"}, boxes.Texts)
            ' No refused save wrote a line; the four are C1's from the first save.
            Assert.Equal(4, TestDb.Query("select * from CheckGoodsInfo").Rows.Count)
            plan.Close()
        End Using
    End Sub

    <Fact>
    Public Sub PlanByGoodsSumsEachNameAndModelInStock()
        Using boxes As New Dialogs
            ' By goods with a name, the in-stock 电视机 T1 lines of both owners are summed into one
            ' line: 5+3+2+10 = 20.
            NewPlan("按货品", "", "电视机", #12/3/2026#).Close()
            ' An empty name plans each in-stock name and model once; lines already out or never in
            ' are left out.
            NewPlan("按货品", "", "", #12/3/2026#).Close()
        End Using
        Assert.Equal({"电视机 T1 20.0"}, Lines("C1"))
        Assert.Equal({"冰箱 R2 4.0", "电视机 T1 20.0", "空调 A3 6.0"}, Lines("C2"))
    End Sub

    <Fact>
    Public Sub CountedPlanIsClosedWithItsGainsAndLossesAndPrinted()
        Using boxes As New Dialogs
            ' This plan, C1, lists 冰箱 4, 电视机 20 and 空调 6.
            NewPlan("按货品", "", "", #12/3/2026#).Close()
            Dim plan As New FormCheckPlan
            ' t_id is set before Show so the form loads the saved plan instead of starting a new
            ' one.
            plan.t_id.Text = CStr(TestDb.Query("select Id from CheckBaseInfo").Rows(0)(0))
            plan.Show()
            ' Counted amounts: 4 matches the plan, 21 is one over 20, and 5 is one under 6.
            Count(plan, 0, 4, boxes)
            Count(plan, 1, 21, boxes)
            Count(plan, 2, 5, boxes)
            ' DataGrid.Item takes row then column, so this is the counted amount on the 电视机 line.
            Assert.Equal("21", CStr(plan.DataGrid1.Item(1, 3)))
            plan.SimpleButton1.PerformClick()
            ' One 保存成功 comes from the plan's save and three from the line counts.
            Assert.Equal({"保存成功", "保存成功", "保存成功", "保存成功", "已确认完成盘点"}, boxes.Texts)
            Assert.Equal("已完成盘点", TestDb.Query("select CheckState from CheckBaseInfo").Rows(0)(0))
            ' Columns 1, 3, 4, 5 and 6 are name, verdict, planned, counted and difference: 21 − 20
            ' = 1 gives 盘盈, 5 − 6 = −1 gives 盘亏, and equal amounts give 符合.
            Dim result As String() = CType(plan.DataGrid1.DataSource, DataTable).Rows.Cast(Of DataRow).Select(Function(r) CStr(r(1) & " " & r(3) & " " & r(4) & " " & r(5) & " " & r(6))).ToArray()
            Assert.Equal({"冰箱 符合 4 4 0", "电视机 盘盈 20 21 1", "空调 盘亏 6 5 -1"}, result)
            ' A closed plan's lines can no longer be changed.
            Count(plan, 2, 9, boxes)
            ' The edit of a closed plan was not stored; AmountPlan still holds the counted 5.
            Assert.Equal(5.0, TestDb.Query("select AmountPlan from CheckGoodsInfo where GoodsName='空调'").Rows(0)(0))
            Dim sheet As List(Of String()) = Preview(plan.B_Load)
            Assert.Equal({"盘点号：", "C1"}, sheet(2).Take(2))
            ' Compared through ToShortDateString so the check holds under any culture.
            Assert.Equal(CDate("2026-12-03").ToShortDateString(), sheet(2)(7))
            ' Row 6 is the third goods line, 空调, with its verdict and amounts.
            Assert.Equal({"空调", "A3", "盘亏", "6", "5", "-1"}, sheet(6).Take(6))
            plan.Close()
        End Using
    End Sub

    <Fact>
    Public Sub SearchFiltersAcrossMonthsPicksThePersonAndOpensThePlan()
        Using boxes As New Dialogs
            NewPlan("按客户", "华兴贸易", "", #11/26/2026#).Close()
            NewPlan("按货品", "", "", #12/3/2026#).Close()
            Dim search As New FormCheckManage
            search.Show()
            search.t_CheckDate1.DateTime = #11/20/2026#
            search.t_CheckDate2.DateTime = #12/3/2026#
            search.B_Search.PerformClick()
            ' Both plans fall in the range.
            Assert.Equal("2", search.T_Count.Text)
            ' Moving the end one day back drops the later plan, so the end day itself is included.
            search.t_CheckDate2.DateTime = #12/2/2026#
            search.B_Search.PerformClick()
            Assert.Equal("1", search.T_Count.Text)
            search.B_Clear.PerformClick()
            search.t_CheckWay.Text = "按货品"
            ' The person button opens a picker deriving from StorageCommonA.Base; OnDoubleClick is
            ' protected, so reflection raises it on the picker's grid DG to choose its current
            ' row.
            boxes.OnForm = Sub(f)
                               If TypeOf f Is StorageCommonA.Base Then GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(CType(f, StorageCommonA.Base).DG, {EventArgs.Empty})
                           End Sub
            ' ClickButton raises the button edit's first button, which opens that picker.
            search.t_CheckPerson.ClickButton(search.t_CheckPerson.Properties.Buttons(0))
            Assert.Equal("管理员", search.t_CheckPerson.Text)
            search.B_Search.PerformClick()
            ' Way 按货品 plus the person leaves only C2.
            Assert.Equal("1", search.T_Count.Text)
            Dim opened As String = ""
            boxes.OnForm = Sub(f)
                               If Not TypeOf f Is FormCheckPlan Then Return
                               ' VisibleRowCount 3 matches C2's three lines.
                               opened = CType(f, FormCheckPlan).T_CheckNo.Text & " " & CType(f, FormCheckPlan).DataGrid1.VisibleRowCount
                               f.Close()
                           End Sub
            ' With one plan found, 修改 opens it as a FormCheckPlan.
            search.B_Amend.PerformClick()
            Assert.Equal("C2 3", opened)
            search.Close()
        End Using
    End Sub
End Class
