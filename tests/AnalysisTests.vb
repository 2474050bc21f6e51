Imports System.Linq
Imports System.Reflection
Imports StorageWinFormA

' Tracking and analysis: goods record search and print, goods and fee statistics, the overdue
' warning query, the warning log and the warnings written at login.
Public Class AnalysisTests
    ''' <summary>
    ''' Value that Answer looks for when a picker opens. It is set before each click that can open
    ''' one, and Found sets it on every call, clearing it when no value is given.
    ''' </summary>
    Private pick As String
    ''' <summary>
    ''' Print-preview rows captured by Answer, each row's cell values joined with "/". The grid test
    ''' reads it after its forms are disposed.
    ''' </summary>
    Private printed As String()

    ''' <summary>
    ''' Builds a parameterised insert with one "?" per value. Space(n) gives n blanks, Replace turns
    ''' each into ",?", and Substring(1) drops the leading comma. For example, three values give
    ''' "?,?,?", and the values bind in the order given, so columns and values must line up.
    ''' </summary>
    Private Shared Sub Add(ByVal table As String, ByVal columns As String, ByVal ParamArray values() As Object)
        Call New DBOP.DBOPA().Update("insert into " & table & " (" & columns & ") values (" & Replace(Space(values.Length), " ", ",?").Substring(1) & ")", values)
    End Sub

    ''' <summary>
    ''' Every seeded month and day falls in one fixed year at 10:00, so the date-range counts below
    ''' do not depend on when the tests run. Only order expiry and produce dates are set relative to
    ''' Now.
    ''' </summary>
    Private Shared Function D(ByVal month As Integer, ByVal day As Integer) As Date
        Return New Date(2025, month, day, 10, 0, 0)
    End Function

    ' Orders, goods in several states and months, fees, goods types; then the next login.
    Public Sub New()
        Session.Start()
        ' A second user beside the administrator, whose name the person filters and warning rows
        ' refer to.
        Add("UserInfo", "Code,Name,username,password", "U9", "张三", "zs", "zs")
        Add("GoodsType", "TypeNo,TypeName1,TypeName2,IsProduceDate,LimitsNum", "L1", "食品", "饮料", 1, 5)
        Add("GoodsType", "TypeNo,TypeName1,TypeName2,IsProduceDate,LimitsNum", "L2", "电子", "手机", 0, 100)
        Add("Customer", "CompanyCode,CompanyName", "C001", "甲公司")
        Add("Customer", "CompanyCode,CompanyName", "C002", "乙公司")
        Add("DepotInfo", "DepotNo,DepotName,X,Y,Length,Width", "K01", "一号库位", 20, 20, 60, 80)
        Add("SalverInfo", "SalverNo,DepotNo", "P01", "K01")
        Add("SalverInfo", "SalverNo,DepotNo", "P02", "K01")
        Const order As String = "Tag,OrderNo,BillNo,CompanyCode,CompanyName,Amount,weight,Vol,InvalidationDate"
        ' Invalidation dates relative to Now drive the warning search. Order 30000001 (in stock)
        ' expired ten days ago. Order 30000002 is past too, but fully shipped. Order 30000003
        ' expires thirty days ahead.
        Add("StorageOrder", order, "已入库", "30000001", "Y0001", "C001", "甲公司", 10, 100, 1, Now.AddDays(-10))
        Add("StorageOrder", order, "已全部出库", "30000002", "Y0002", "C002", "乙公司", 20, 50, 2, Now.AddDays(-20))
        Add("StorageOrder", order, "未入库", "30000003", "Y0003", "C001", "甲公司", 5, 30, 0.5, Now.AddDays(30))
        Const goods As String = "OrderNo,BillNo,GoodsName,GoodsType1,GoodsType2,Amount,Weight,vol,StorageNo,DepotNo,ProduceDate,ShelfLife,InptDate," &
            "InCheckFlag,InCheckDate,InCheckPerson,AttemperFlag,AttemperDate,AttemperPerson,AttemperNo,InFlag,InDate,InPerson,InDifFlag," &
            "MoveFlag,MoveDate,MovePerson,OutCheckFlag,OutCheckDate,OutCheckPerson,OutFlag,OutDate,OutPerson,OutDifFlag"
        ' This 可乐 row has a produce date 400 days back with shelf life 12, sits on P01, is the
        ' only moved row, and has InDifFlag 1. The login-warning test expects shelf-life, restock
        ' and in-difference warnings on it.
        Add("Goods", goods, "30000001", "Y0001", "可乐", "食品", "饮料", 3, 30, 0.25, "P01", "K01", Now.AddDays(-400), 12, D(10, 3),
            1, D(10, 4), "张三", 1, D(10, 5), "管理员", "D0001", 1, D(10, 6), "张三", 1, 1, D(10, 20), "张三", 0, "", "", 0, "", "", 0)
        ' 手机A is the only row checked out and shipped by the non-admin user, and its OutDifFlag 1
        ' yields the out-difference warning.
        Add("Goods", goods, "30000001", "Y0001", "手机A", "电子", "手机", 200, 70, 0.5, "P02", "K01", "", 0, D(10, 3),
            1, D(10, 4), "管理员", 1, D(10, 5), "管理员", "D0002", 1, D(10, 6), "管理员", 0, 0, "", "", 1, D(11, 20), "张三", 1, D(11, 21), "张三", 1)
        Add("Goods", goods, "30000002", "Y0002", "雪碧", "食品", "饮料", 20, 50, 2, "P02", "K01", Now.AddDays(-10), 12, D(11, 10),
            1, D(11, 10), "管理员", 1, D(11, 11), "管理员", "D0003", 1, D(11, 11), "管理员", 0, 0, "", "", 1, D(11, 24), "管理员", 1, D(11, 25), "管理员", 0)
        ' Only a few columns are set here, so this row has no flags, dates or location. It counts
        ' in the unfiltered search (5 rows) and in the entry-date range, and no flag filter
        ' selects it.
        Add("Goods", "OrderNo,BillNo,GoodsName,GoodsType1,GoodsType2,Amount,InptDate", "30000003", "Y0003", "手机B", "电子", "手机", 5, D(12, 1))
        Add("Goods", goods, "30000003", "Y0003", "可乐", "食品", "饮料", 4, 40, 0.25, "", "", Now.AddDays(-5), 12, D(12, 1),
            1, D(12, 2), "管理员", 1, D(12, 3), "管理员", "D0004", 0, "", "", 0, 0, "", "", 0, "", "", 0, "", "", 0)
        Const fee As String = "FeeType,FeeObject,Credit,Debit,InptDate,OverDate"
        Add("Fee", fee, "仓储费", "甲公司", 500, 0, D(10, 8), D(11, 2))
        Add("Fee", fee, "装卸费", "甲公司", 100, 320, D(11, 15), "")
        Add("Fee", fee, "仓储费", "乙公司", 200, 50, D(11, 20), D(12, 2))
        Add("Fee", fee, "仓储费", "甲公司", 80, 0, D(12, 3), "")
        ' Logging in after all rows exist lets the warnings written at login cover them. FormMain
        ' is then shown and closed inside a Dialogs scope, so any box it raises is answered there.
        Session.LogIn()
        Using boxes As New Dialogs, main As New FormMain
            main.Show()
            main.Close()
        End Using
    End Sub

    ' Answers the pickers the forms open (Base lists and the location map) with pick, and reads the
    ' print preview.
    Private Sub Answer(ByVal f As Form)
        ' Makes the last row that holds pick in any column current; if none matches, the current
        ' row is left as it was. Then it raises the grid's protected double-click, which the
        ' picker takes as its choice.
        If TypeOf f Is StorageCommonA.Base Then
            Dim b As StorageCommonA.Base = f, t As DataTable = b.DG.DataSource
            For i As Integer = 0 To t.Rows.Count - 1
                If Array.IndexOf(t.Rows(i).ItemArray, pick) >= 0 Then b.DG.CurrentRowIndex = i
            Next
            Raise(b.DG, "OnDoubleClick", EventArgs.Empty)
        ElseIf TypeOf f Is WinformsB.FormDepotAdm Then
            Dim m As WinformsB.FormDepotAdm = f
            ' On the location map, a left mouse-down on the control titled 一号库位 (the seeded depot
            ' K01) is raised first, then salver pick is chosen in LB_Salver and confirmed with
            ' B_Choose. First throws if no such control exists.
            Raise(m.Panel1.Controls.Cast(Of Control).First(Function(c) c.Text = "一号库位"), "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
            m.LB_Salver.SelectedItem = pick
            m.B_Choose.PerformClick()
        ElseIf f.Text = "打印预览" Then
            ' The preview's first control is taken as the DataGridView. Empty cells join as empty
            ' text, which gives the runs of "//" in the expected printed row.
            Dim g As DataGridView = f.Controls(0)
            printed = g.Rows.Cast(Of DataGridViewRow).Select(Function(r) String.Join("/", r.Cells.Cast(Of DataGridViewCell).Select(Function(c) c.Value))).ToArray()
            f.Close()
        End If
    End Sub

    Private Shared Sub Raise(ByVal c As Control, ByVal name As String, ByVal e As EventArgs)
        ' Looks the protected method up on Control itself, so it works for any subclass. A
        ' misspelt name makes GetMethod return Nothing and Invoke fail with a null reference.
        GetType(Control).GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {e})
    End Sub

    ' The grid's rows as "a/b/c" (or one column of them), sorted.
    Private Shared Function Rows(ByVal grid As DataGrid, Optional ByVal name As String = Nothing) As String()
        ' The grid's source must be a DataTable. Sorting makes the assertions independent of the
        ' order the query returns, and a DBNull cell joins or converts as empty text.
        Return CType(grid.DataSource, DataTable).Rows.Cast(Of DataRow).Select(Function(r) If(name Is Nothing, String.Join("/", r.ItemArray), CStr(r(name)))).OrderBy(Function(s) s).ToArray()
    End Function

    ''' <summary>
    ''' B_clear runs first, so each call tests its filter alone. pick is set before fill because
    ''' fill may open a picker that Answer answers. For example, bill Y0001 returns 2, the two goods
    ''' on order 30000001.
    ''' </summary>
    Private Function Found(ByVal f As FormInfoSearch, ByVal fill As Action, Optional ByVal value As String = Nothing) As Integer
        f.B_clear.PerformClick()
        pick = value
        fill()
        f.B_Enter.PerformClick()
        Return CInt(f.T_Count.Text)
    End Function

    ' Fills a date range; with no end date the range runs to now.
    Private Shared Function Span(ByVal first As DevExpress.XtraEditors.DateEdit, ByVal last As DevExpress.XtraEditors.DateEdit, ByVal from As Date, Optional ByVal till As Date = Nothing) As Action
        ' Returns a closure over the dates. An omitted till equals the default Date, so the end
        ' editor keeps whatever B_clear left. For example, out-check dates from Nov 1 to Nov 22
        ' count 1, since the out-check dates are Nov 20 and Nov 24.
        Return Sub()
                   first.DateTime = from
                   If till <> Nothing Then last.DateTime = till
               End Sub
    End Function

    <Fact>
    Public Sub AnalysisMenusOpenTheirForms()
        Dim opened As New List(Of String)
        Using main As New FormMain
            main.Show()
            Using boxes As New Dialogs
                boxes.OnForm = Sub(f)
                                   opened.Add(f.GetType().Name)
                                   f.Close()
                               End Sub
                ' Each opened form is closed in OnForm, so the names arrive in click order and
                ' match the assertion one to one.
                For Each item As MenuItem In {main.MenuItem23, main.MenuItem14, main.MenuItem38, main.MenuItem16, main.MenuItem36}
                    item.PerformClick()
                Next
            End Using
            main.Close()
        End Using
        Assert.Equal({"FormInfoSearch", "FormGoodsInStat", "FormInStat", "FormWarningSearch", "FormWarningInfo"}, opened)
    End Sub

    <Fact>
    Public Sub GoodsRecordSearchFiltersCountsAndPrintsTheDispatchSheet()
        ' Copies the InAttemper.xls template into Application.StartupPath from the test's base
        ' directory, once, before the dispatch sheet is printed below.
        Dim template As String = IO.Path.Combine(Application.StartupPath, "InAttemper.xls")
        If Not IO.File.Exists(template) Then IO.File.Copy(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "InAttemper.xls"), template)
        Using boxes As New Dialogs With {.OnForm = AddressOf Answer}, f As New FormInfoSearch
            f.Show()
            ' Traced from the seed: no filter gives 5. InFlag 1 gives 可乐, 手机A and 雪碧 (3). OutFlag
            ' gives 手机A and 雪碧 (2). In-check and dispatch each give the four full rows (4). Move
            ' gives only the first 可乐 (1). Out-check gives 2.
            Assert.Equal({5, 2, 3, 2, 4, 4, 1, 2}, {
                Found(f, Sub() Return), Found(f, Sub() f.T_BillNo.Text = "Y0001"),
                Found(f, Sub() f.C_Inflag.Text = "1/已入库"), Found(f, Sub() f.B_OutState.Text = "1/已出库"),
                Found(f, Sub() f.B_InCheckState.Text = "1/已入库检验"), Found(f, Sub() f.B_InAttemperState.Text = "1/已入库调度"),
                Found(f, Sub() f.C_MoveFlag.Text = "1/已移库"), Found(f, Sub() f.B_OutCheckState.Text = "1/已出库检验")})
            ' Each person picker answered with the non-admin user matches one row, and dispatch by
            ' 管理员 matches all four full rows. Type 食品 matches the two 可乐 rows and 雪碧 (3). Salver
            ' P02 matches 手机A and 雪碧 (2).
            Assert.Equal({1, 1, 1, 1, 1, 4, 3, 2}, {
                Found(f, Sub() f.B_InCheckPerson.ClickButton(Nothing), "张三"), Found(f, Sub() f.B_InPerson.ClickButton(Nothing), "张三"),
                Found(f, Sub() f.B_MovePerson.ClickButton(Nothing), "张三"), Found(f, Sub() f.B_OutCheckPerson.ClickButton(Nothing), "张三"),
                Found(f, Sub() f.B_OutPerson.ClickButton(Nothing), "张三"), Found(f, Sub() f.B_InAttemperPerson.ClickButton(Nothing), "管理员"),
                Found(f, Sub() f.B_GoodsType.ClickButton(Nothing), "食品"), Found(f, Sub() f.B_Storage.ClickButton(Nothing), "P02")})
            ' The salver picker writes its choice back into the button edit, and the next Found
            ' clears it again.
            Assert.Equal("P02", f.B_Storage.Text)
            ' Seven ranges; an empty end date runs to now.
            Assert.Equal({4, 2, 2, 2, 1, 1, 2, 3}, {
                Found(f, Span(f.InCheckDate1, f.InCheckDate2, D(10, 1))),
                Found(f, Span(f.InCheckDate1, f.InCheckDate2, D(10, 1), D(10, 31))),
                Found(f, Span(f.InAttemperDate1, f.InAttemperDate2, D(11, 1))),
                Found(f, Span(f.InDate1, f.InDate2, D(10, 1), D(10, 31))),
                Found(f, Span(f.MoveDate1, f.MoveDate2, D(10, 1))),
                Found(f, Span(f.OutCheckDate1, f.OutCheckDate2, D(11, 1), D(11, 22))),
                Found(f, Span(f.OutDate1, f.OutDate2, D(11, 1))),
                Found(f, Span(f.InputDate1, f.InputDate2, D(11, 1)))})
            ' Narrows the grid to order 30000002's single goods row (雪碧) before printing. Answer
            ' captures the preview that B_PrintInAttemper opens.
            Found(f, Sub() f.T_BillNo.Text = "Y0002")
            f.B_PrintInAttemper.PerformClick()
            ' 移除所选 takes out the row selected in the sorted grid, not the table's row at its place.
            Found(f, Sub() Return)
            ' Sorting the table's DefaultView reorders what the grid shows while table rows keep
            ' their places. Selecting shown row 0 must therefore remove the highest id, not table
            ' row 0.
            Dim shown As DataView = CType(f.DataGrid1.DataSource, DataTable).DefaultView
            shown.Sort = "id DESC"
            Dim top As String = CStr(shown(0)("id"))
            f.DataGrid1.Select(0)
            f.SimpleButton2.PerformClick()
            Assert.Equal(4, shown.Count)
            Assert.DoesNotContain(top, Rows(f.DataGrid1, "id"))
        End Using
        ' Read after disposal; the fourth preview row carries the searched goods' depot, salver,
        ' order, bill, name, amount, weight, volume, dispatch number and dispatcher.
        Assert.Equal(4, printed.Length)
        Assert.Equal("K01/P02/30000002/Y0002//雪碧///20/50/2/D0003/管理员", printed(3))
    End Sub

    <Fact>
    Public Sub GoodsStatisticsSumsTheGoodsPerOwnerAndGoods()
        Using boxes As New Dialogs With {.OnForm = AddressOf Answer}, f As New FormGoodsInStat
            f.Show()
            f.B_Enter.PerformClick()
            ' Grouped by owner and goods: 甲公司's two 可乐 rows add up to 3+4=7, 30+40=70 and
            ' 0.25+0.25=0.5. The totals are 20+7+200=227, 50+70+70=190 and 2+0.5+0.5=3.
            Assert.Equal({"乙公司/雪碧/20/50/2", "甲公司/可乐/7/70/0.5", "甲公司/手机A/200/70/0.5"}, Rows(f.DataGrid1))
            Assert.Equal({"227", "190", "3"}, {f.T_Amount.Text, f.T_weight.Text, f.T_vol.Text})
            pick = "甲公司"
            f.B_Customer.ClickButton(Nothing)
            ' The customer picker writes back as code/name.
            Assert.Equal("C001/甲公司", f.B_Customer.Text)
            ' Only the 可乐 on order 30000003 was in-checked on or after Dec 1 (Dec 2), so one row
            ' of 4/40/0.25 remains.
            f.InCheckDate1.DateTime = D(12, 1)
            f.B_Enter.PerformClick()
            Assert.Equal({"甲公司/可乐/4/40/0.25"}, Rows(f.DataGrid1))
            f.B_clear.PerformClick()
            pick = "P01"
            ' Choosing salver P01 fills its depot K01 as well. Only the first 可乐 sits on P01.
            f.B_SalverNo.ClickButton(Nothing)
            Assert.Equal({"P01", "K01"}, {f.B_SalverNo.Text, f.B_Storage.Text})
            f.B_Enter.PerformClick()
            Assert.Equal({"甲公司/可乐/3/30/0.25"}, Rows(f.DataGrid1))
            Assert.Equal({"3", "30", "0.25"}, {f.T_Amount.Text, f.T_weight.Text, f.T_vol.Text})
            ' An unknown customer matches nothing, so a box is shown; the assertion covers every
            ' box text in this test.
            f.B_Customer.Text = "C009/丙公司"
            f.B_Enter.PerformClick()
            Assert.Equal({"无满足条件的货物信息"}, boxes.Texts)
        End Using
    End Sub

    <Fact>
    Public Sub FeeStatisticsTotalsByEntryDateWriteOffDateAndParty()
        Using boxes As New Dialogs With {.OnForm = AddressOf Answer}, f As New FormInStat
            f.Show()
            ' Each call clears, fills, searches, and returns the sorted rows followed by T_Total,
            ' credit, debit and balance.
            Dim search = Function(fill As Action) As String()
                             f.B_clear.PerformClick()
                             fill()
                             f.B_Enter.PerformClick()
                             Return Rows(f.DataGrid1).Concat({f.T_Total.Text, f.T_Credit.Text, f.T_Debit.Text, f.T_Balance.Text}).ToArray()
                         End Function
            ' 甲公司's storage fees are 500+80=580 against 0, and its handling fee is 100-320=-220.
            ' 乙公司's fee is 200-50=150. T_Total is the group count 3, credit is 880, debit is 370,
            ' and balance is 880-370=510.
            Assert.Equal({"乙公司/仓储费/200/50/150", "甲公司/仓储费/580/0/580", "甲公司/装卸费/100/320/-220", "3", "880", "370", "510"}, search(Sub() Return))
            ' Only the Nov 15 and Nov 20 entries fall in November. Their credit is 100+200=300,
            ' debit is 320+50=370, and balance is -70.
            Assert.Equal({"乙公司/仓储费/200/50/150", "甲公司/装卸费/100/320/-220", "2", "300", "370", "-70"},
                         search(Span(f.t_inptdate1, f.t_inptdate2, D(11, 1), D(11, 30))))
            ' The write-off range from Nov 1 holds the Nov 2 and Dec 2 bills. The picker answered
            ' with 甲公司 leaves only its 500 storage fee.
            pick = "甲公司"
            Assert.Equal({"甲公司/仓储费/500/0/500", "1", "500", "0", "500"},
                         search(Sub()
                                    f.t_overDate1.DateTime = D(11, 1)
                                    f.B_FeeType.ClickButton(Nothing)
                                End Sub))
        End Using
    End Sub

    <Fact>
    Public Sub WarningSearchListsOrdersNotShippedBeforeTheChosenDate()
        Using f As New FormWarningSearch
            f.Show()
            Assert.Equal(Today, f.T_SelectDate.DateTime)
            f.B_Search.PerformClick()
            ' Today lists only 30000001: it is in stock and expired. 30000002 is fully shipped,
            ' and 30000003 is not yet due.
            Assert.Equal({"30000001"}, Rows(f.DataGrid1, "订单编号"))
            f.T_SelectDate.DateTime = Today.AddDays(60)
            f.B_Search.PerformClick()
            ' Sixty days ahead passes 30000003's expiry (thirty days ahead), so it joins the list.
            Assert.Equal({"30000001", "30000003"}, Rows(f.DataGrid1, "订单编号"))
        End Using
    End Sub

    <Fact>
    Public Sub LoginWritesOneWarningPerOverdueOrderShelfLifeLowStockAndDifference()
        ' Sorted by Flag, so the five kinds 0 to 4 appear once each, in this order.
        Assert.Equal({"0/30000001/0/到预期时间仍未出库", "1/30000001/可乐/请检查保质期", "2/30000001/可乐/请对该物品进行补货", "3/30000001/可乐/入库异常", "4/30000001/手机A/出库异常"},
                     TestDb.Query("select Flag,OrderNo,GoodsName,Memo from Warning order by Flag").Rows.Cast(Of DataRow).Select(Function(r) String.Join("/", r.ItemArray)).ToArray())
        ' Every warning written at one login shares a single WarningNo and person.
        Assert.Equal(1, TestDb.Query("select distinct WarningNo, Person from Warning").Rows.Count)
    End Sub

    <Fact>
    Public Sub WarningLogFiltersByTypeDeletesSelectedRowsAndClearsAll()
        Dim log As New StorageDataAccessA.WarningDB
        ' Two more log rows, flagged 5 and 6, so each of the seven warning types after the first
        ' list item matches exactly one row.
        log.save("W9", "30000001", "Y0001", "可乐", 10, 8, 0, 0, 0, 0, "入库检验异常", "管理员", CStr(Now), 5)
        log.save("W9", "30000002", "Y0002", "雪碧", 20, 25, 0, 0, 0, 0, "出库检验异常", "管理员", CStr(Now), 6)
        ' Boxes answer No unless the test changes boxes.Answer below.
        Using boxes As New Dialogs(DialogResult.No), f As New FormWarningInfo
            f.Show()
            Dim counts As New List(Of Integer)
            For k As Integer = 1 To 7
                f.t_Flag.Text = f.t_Flag.Properties.Items(k)
                f.B_Search.PerformClick()
                counts.Add(Rows(f.DataGrid1).Length)
            Next
            Assert.Equal({1, 1, 1, 1, 1, 1, 1}, counts)
            Assert.Equal({"5"}, Rows(f.DataGrid1, "差异件数"))
            ' Clearing the type filter brings back all seven rows before the colours and deletes
            ' are checked.
            f.B_Clear.PerformClick()
            f.B_Search.PerformClick()
            Dim shown As DataTable = f.DataGrid1.DataSource
            ' FormWarningDG through the grid: its widths, and each row's text colour by 差异件数.
            Assert.Equal({0, 55, 130}, {0, 1, 5}.Select(Function(c) f.DataGrid1.TableStyles(0).GridColumnStyles(c).Width))
            ' A second formatter on the same grid, called by hand with each row index and a black
            ' starting brush. Any 差异件数 outside the three keys would throw KeyNotFoundException.
            Dim dg As New StorageBusniessFacadeA.FormWarningDG(f.DataGrid1)
            Dim colour As New Dictionary(Of String, String) From {{"-2", "Red"}, {"5", "Olive"}, {"0", "Black"}}
            For i As Integer = 0 To shown.Rows.Count - 1
                Dim cell As New MyControl.DataGridFormatCellEventArgs(i, Brushes.Black)
                dg.FormatGridCells(Nothing, cell)
                Assert.Equal(colour(CStr(shown.Rows(i)("差异件数"))), CType(cell.ForeBrush, SolidBrush).Color.Name)
            Next
            ' The ids of the first two rows, ordered numerically to match the Id-ordered query of
            ' deleted rows.
            Dim chosen As String = String.Join(",", {shown.Rows(0)("id"), shown.Rows(1)("id")}.OrderBy(Function(id) CLng(id)))
            Dim deleted = Function() String.Join(",", TestDb.Query("select Id from Warning where Isdel=1 order by Id").Rows.Cast(Of DataRow).Select(Function(r) r(0)))
            ' No must leave every Isdel at 0, and Yes marks both rows. The rows are reselected
            ' each pass in case the grid was rebound.
            For Each answer As DialogResult In {DialogResult.No, DialogResult.Yes}
                boxes.Answer = answer
                f.DataGrid1.Select(0) : f.DataGrid1.Select(1)
                f.B_Delete.PerformClick()
                Assert.Equal(If(answer = DialogResult.No, "", chosen), deleted())
            Next
            ' Seven rows minus the two deleted leaves five.
            Assert.Equal(5, Rows(f.DataGrid1).Length)
            f.B_ClearLog.PerformClick()
            Assert.Equal(0, Rows(f.DataGrid1).Length)
            ' The texts build up across both deletes and the clear: two confirmations, one
            ' success, then the clear-all message.
            Assert.Equal({"删除日志，确定吗？", "删除日志，确定吗？", "删除日志成功！", "日志已全部清空"}, boxes.Texts)
        End Using
    End Sub
End Class
