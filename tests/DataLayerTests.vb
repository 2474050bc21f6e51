Imports System.Globalization
Imports System.Threading
Imports StorageDataAccessA

' The data-layer rules the jobs rest on, through 004's and 001's own classes on a fresh database.
Public Class DataLayerTests
    ''' <summary>
    ''' xUnit builds a new instance for each test, so this resets the database before every test and
    ''' code counters and rows start from the same state each time.
    ''' </summary>
    Public Sub New()
        TestDb.Fresh()
    End Sub

    ''' <summary>
    ''' The order number is "O-" plus the bill number, and the bill number is stored as 委托号, which
    ''' is the key the other tests query by; only the expected-out date varies between calls.
    ''' </summary>
    Private Shared Sub SaveOrder(ByVal billNo As String, ByVal outDate As Date)
        Call New OrderDB().save("", "未入库", "O-" & billNo, billNo, "C1", "甲公司", CStr(Now), "100", "10", "2", "30", CStr(Now), CStr(outDate), "按重量", "", "张三", "管理员")
    End Sub

    <Fact>
    Public Sub GetCodeCountsUpPerCodeType()
        Dim codes As New AdminCodeDB
        ' GetCode hands out the next number for the named code type, so two calls in a row must
        ' differ by exactly one.
        Dim first As Integer = CInt(codes.GetCode("WarningNo"))
        Assert.Equal(first + 1, CInt(codes.GetCode("WarningNo")))
        ' An OrderNo request between two WarningNo requests checks that the counters are kept per
        ' type: if WarningNo gave 5 first, its next call gives 7 whatever OrderNo did.
        Dim other As Integer = CInt(codes.GetCode("OrderNo"))
        Assert.Equal(first + 2, CInt(codes.GetCode("WarningNo")))
        Assert.Equal(other + 1, CInt(codes.GetCode("OrderNo")))
    End Sub

    <Fact>
    Public Sub LoginInfoAddRaisesTheLoginCount()
        Dim logins As New LoginInfoDB
        ' The login count is read from the first cell of the first row, and add is passed that
        ' count as text; afterwards the count must be one higher.
        Dim before As Integer = CInt(logins.Infoview("Number", "", "").Rows(0)(0))
        logins.add(CStr(before))
        Assert.Equal(before + 1, CInt(logins.Infoview("Number", "", "").Rows(0)(0)))
    End Sub

    <Fact>
    Public Sub SavedOrderAndGoodsReadBackThroughTheirViews()
        SaveOrder("Y1", Now)
        ' "Isdel = 0" & "and …": Jet reads 0and as two tokens.
        Dim order As DataRow = New OrderDB().Infoview("*", "and 委托号='Y1'", "").Rows(0)
        Assert.Equal("O-Y1", order("订单编号"))
        Assert.Equal("甲公司", order("货主名称"))
        Assert.Equal("未入库", order("状态"))
        Call New GoodsDB().save("", "Y1", "O-Y1", "未入库", "红", "G1", "螺丝", "箱", "M6", "A", "12", "箱", "3.5", "0.2", "12", "上海", "", "1", "1", "1", "五金", "螺丝", "管理员", CStr(Now))
        ' Jet's & concatenates the count and unit into one 数量 column, such as "12/箱".
        Dim goods As DataRow = New GoodsDB().Infoview("*, 件数&'/'&单位 as 数量", " and 委托号='Y1'", "").Rows(0)
        Assert.Equal("螺丝", goods("货物名称"))
        ' The count may come back as "12.0/箱" if Jet renders it as a number, so ".0/" is stripped
        ' before splitting on "/".
        Assert.Equal({"12", "箱"}, Split(Replace(goods("数量"), ".0/", "/"), "/"))
    End Sub

    <Fact>
    Public Sub DateBetweenFiltersAcrossMonthsAndYearsInTheCurrentCulture()
        Dim saved As CultureInfo = Thread.CurrentThread.CurrentCulture
        ' Under en-US, a Date converted to text is month/day/year, which is the order Jet reads
        ' inside #…# literals.
        Thread.CurrentThread.CurrentCulture = New CultureInfo("en-US")
        Try
            ' Y1 (3 Oct 2026) lies inside 1 Sep to 15 Dec 2026. Y2 falls in the next year, and Y3
            ' is an hour before the start, so a month/day swap or a text comparison would also let
            ' one of them through.
            SaveOrder("Y1", New Date(2026, 10, 3))
            SaveOrder("Y2", New Date(2027, 1, 2))
            SaveOrder("Y3", New Date(2026, 8, 31, 23, 0, 0))
            Dim found As DataTable = New OrderDB().Infoview("委托号", " and 预计出库时间 between #" & New Date(2026, 9, 1) & "# and #" & New Date(2026, 12, 15) & "#", "")
            Assert.Equal(1, found.Rows.Count)
            Assert.Equal("Y1", found.Rows(0)(0))
        Finally
            Thread.CurrentThread.CurrentCulture = saved
        End Try
    End Sub

    <Fact>
    Public Sub DepotInfoDBJoinsTextAndWorksAgainAfterClose()
        Dim depots As New DataAccessB.DepotInfoDB
        ' SaveInfo reports success with True. It stores location "1", which the pallet and the
        ' count below refer to.
        Assert.True(depots.SaveInfo("", "1", "1号库位", "10", "20", "40", "40", "", "", "", "A区", "托盘", ""))
        depots.SaveSalver("", "1/1", "1/1", "1", "", "")
        Assert.Equal(1, depots.GetCount(" and DepotNo='1'"))
        Call New GoodsDB().save("", "Y1", "O-Y1", "未入库", "", "G1", "螺丝", "箱", "", "", "12", "箱", "1", "1", "", "", "", "", "", "", "五金", "螺丝", "管理员", CStr(Now))
        ' 货品 joins goods number and name with "/", and 货品类型 joins the two type names the same way.
        Dim row As DataRow = depots.GetListIn("").Rows(0)
        Assert.Equal("G1/螺丝", row("货品"))
        Assert.Equal("五金/螺丝", row("货品类型"))
        ' A further query on the same instance must still return rows after the earlier calls have
        ' finished.
        Assert.Equal("1号库位", depots.GetList("").Rows(0)("DepotName"))
    End Sub
End Class
