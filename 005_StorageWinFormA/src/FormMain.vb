' Main window of a storage-management client. On load it picks a background to suit the screen
' shape, fills the shared lookup tables, disables menu items the signed-in user has no right to,
' and scans orders and goods to record warnings. Each other menu handler opens one dialog with
' ShowDialog, which blocks this window until the dialog closes, and then disposes it. The lookup
' tables filled in Load (user, customer, fee type, goods type, day rate) are what the maintenance
' menus pass to StorageCommonA.Base, so those menus depend on Load having run first. The logout
' item restarts the login flow through Sub_Main while its own click handler is still running.
Imports WinformsB
Imports StorageCommonA
Imports StorageDataAccessA

''' <summary>
''' Menu items start out as the designer set them. FormMain_Load only ever switches items off and
''' never turns one back on.
''' </summary>
Public Class FormMain

    Public Sub New()
        MyBase.New()

        'Windows 窗体设计器需要此调用。
        InitializeComponent()

        'InitializeComponent() 调用之后添加任何初始化
    End Sub

    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
        ' Base receives the cached user table, the table and view names, and the add form's fully
        ' qualified type name as a plain string. If FormAddUser is renamed or moved, this string
        ' must be changed by hand, because the compiler does not check it.
        Dim FormEx As New StorageCommonA.Base(DTUserInfo, "userinfo", "viewuser", "StorageCommonA.FormAddUser", "1", "1", 3, 4, "用户")
        FormEx.ShowDialog()
        FormEx.Dispose()
    End Sub

    Private Sub MenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem8.Click
        ' This is the same Base dialog as the user maintenance item, but it works on the cached
        ' customer table and its own table name, view name, add form, column pair and caption.
        Dim FormEx As New StorageCommonA.Base(DTCustomerInfo, "customer", "viewcustomer", "StorageCommonA.FormAddCustomer", "1", "1", 5, 6, "客户")
        FormEx.ShowDialog()
        FormEx.Dispose()
    End Sub

    ''' <summary>
    ''' Runs four phases in order: background image, lookup caches, permission-based menu disabling,
    ''' then the warning scan. An exception in any phase stops the phases after it, for example a
    ''' missing image file or a user name with no row.
    ''' </summary>
    Private Sub FormMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim lPicWidth As Double
        lPicWidth = Screen.PrimaryScreen.Bounds.Width
        ' The aspect ratio is tested first. A 1280x800 screen gives 1.6, which is above 1.4, so it
        ' gets bg1280. A 1024x768 screen gives about 1.33, so it falls through to the width test.
        ' A 1280x1024 screen matches no branch and keeps the designer's background.
        If lPicWidth / Screen.PrimaryScreen.Bounds.Height > 1.4 Then
            ' Image.FromFile throws if the file is missing from the startup folder, and that
            ' aborts the rest of Load.
            Me.BackgroundImage = Image.FromFile(Application.StartupPath + "\bg1280.jpg")
        ElseIf Screen.PrimaryScreen.Bounds.Width = 1024 Then
            Me.BackgroundImage = Image.FromFile(Application.StartupPath + "\bg1024.jpg")
        ElseIf Screen.PrimaryScreen.Bounds.Width = 800 Then
            Me.BackgroundImage = Image.FromFile(Application.StartupPath + "\bg800.jpg")
        End If

        Dim WUserInfo As StorageDataAccessA.UserDB = New StorageDataAccessA.UserDB
        Dim WCustomerInfo As StorageDataAccessA.CustomerDB = New StorageDataAccessA.CustomerDB
        Dim WFeeTypeInfo As StorageDataAccessA.FeeTypeDB = New StorageDataAccessA.FeeTypeDB
        Dim WRateInfo As StorageDataAccessA.RateDB = New StorageDataAccessA.RateDB
        Dim WGoodsTypeInfo As StorageDataAccessA.GoodsTypeDB = New StorageDataAccessA.GoodsTypeDB
        Dim WStorageInfo As StorageDataAccessA.StorageDB = New StorageDataAccessA.StorageDB
        Dim WRateDayInfo As StorageDataAccessA.RateDayDB = New StorageDataAccessA.RateDayDB

        ' These cached tables are read later by the maintenance menu handlers. Refreshing them
        ' needs a new load of this form.
        DTUserInfo = WUserInfo.DTUserInfo()
        DTCustomerInfo = WCustomerInfo.DTCustomerInfo()
        DTFeeTypeInfo = WFeeTypeInfo.DTFeeTypeInfo()
        DTRateInfo = WRateInfo.DTRateInfo()
        DTGoodsTypeInfo = WGoodsTypeInfo.DTGoodsTypeInfo()
        DTRateDayInfo = WRateDayInfo.DTRateDayInfo()

        StatusBar.Text = "仓储e管通试用版   剩余使用次数" + UseNum + "次/剩余使用时间" + UseDay + "天"

        Dim UserDB As StorageDataAccessA.UserDB = New StorageDataAccessA.UserDB
        Dim LimitDt As DataTable = New DataTable
        ' The single quotes in the user name are doubled so the name stays inside the SQL string
        ' literal. The order of this column list decides the positional indexes read below.
        UserDt = UserDB.Infoview("IsOrder,IsInSearch,IsInCheck,IsInAttemper,IsIn,IsOutSearch,IsOutAttemper,IsOutCheck,IsOut,IsCheckSearch,IsCheck,IsGoodsInfoSearch,IsCheckInfoSearch,IsFeeManage,IsStorage,IsGoodsSum,IsFeeSum,IsUser,IsCustomer,IsRate,IsGoodsType,IsFeeType,IsDoFee,IsAuditing,IsFeeCheck,IsSign,IsOver,NotAuditing,NotFeeCheck,IsSetUser", "and username='" & Replace(username, "'", "''") & "'", "")

        Dim IsOrder As String
        Dim IsInSearch As String
        Dim IsInCheck As String
        Dim IsInAttemper As String
        Dim IsIn As String
        Dim IsOutSearch As String
        Dim IsOutAttemper As String
        Dim IsOutCheck As String
        Dim IsOut As String
        Dim IsCheckSearch As String
        Dim IsCheck As String
        Dim IsGoodsInfoSearch As String
        Dim IsCheckInfoSearch As String
        Dim IsFeeManage As String
        Dim IsStorage As String
        Dim IsGoodsSum As String
        Dim IsFeeSum As String
        Dim IsUser As String
        Dim IsCustomer As String
        Dim IsRate As String
        Dim IsGoodsType As String
        Dim IsFeeType As String
        With UserDt
            ' Rows(0) needs at least one row for this user name, or an exception is raised. Each
            ' index must match the column's position in the list above, so inserting or reordering
            ' a column there shifts every flag read here.
            IsOrder = .Rows(0)(0)
            IsInSearch = .Rows(0)(1)
            IsInCheck = .Rows(0)(2)
            IsInAttemper = .Rows(0)(3)
            IsIn = .Rows(0)(4)
            IsOutSearch = .Rows(0)(5)
            IsOutAttemper = .Rows(0)(6)
            IsOutCheck = .Rows(0)(7)
            IsOut = .Rows(0)(8)
            IsCheckSearch = .Rows(0)(9)
            IsCheck = .Rows(0)(10)
            IsGoodsInfoSearch = .Rows(0)(11)
            IsCheckInfoSearch = .Rows(0)(12)
            IsFeeManage = .Rows(0)(13)
            IsStorage = .Rows(0)(14)
            IsGoodsSum = .Rows(0)(15)
            IsFeeSum = .Rows(0)(16)
            IsUser = .Rows(0)(17)
            IsCustomer = .Rows(0)(18)
            IsRate = .Rows(0)(19)
            IsGoodsType = .Rows(0)(20)
            IsFeeType = .Rows(0)(21)
        End With

        ' A flag of "0" converts to 0 and disables the item. A flag of "1" or any other number
        ' leaves the item as the designer set it. A value that is not numeric makes CType throw.
        If CType(IsOrder, Double) = 0 Then MenuItem17.Enabled = False
        If CType(IsInSearch, Double) = 0 Then MenuItem29.Enabled = False
        If CType(IsInCheck, Double) = 0 Then MenuItem30.Enabled = False
        If CType(IsInAttemper, Double) = 0 Then MenuItem31.Enabled = False
        If CType(IsIn, Double) = 0 Then MenuItem32.Enabled = False
        If CType(IsOutSearch, Double) = 0 Then MenuItem33.Enabled = False
        If CType(IsOutAttemper, Double) = 0 Then MenuItem34.Enabled = False
        If CType(IsOutCheck, Double) = 0 Then MenuItem35.Enabled = False
        If CType(IsOut, Double) = 0 Then MenuItem40.Enabled = False
        If CType(IsCheckSearch, Double) = 0 Then MenuItem11.Enabled = False
        If CType(IsCheck, Double) = 0 Then MenuItem43.Enabled = False
        If CType(IsGoodsInfoSearch, Double) = 0 Then MenuItem23.Enabled = False
        If CType(IsFeeManage, Double) = 0 Then MenuItem12.Enabled = False
        If CType(IsStorage, Double) = 0 Then MenuItem20.Enabled = False
        If CType(IsGoodsSum, Double) = 0 Then MenuItem14.Enabled = False
        If CType(IsFeeSum, Double) = 0 Then MenuItem38.Enabled = False
        If CType(IsUser, Double) = 0 Then MenuItem6.Enabled = False
        If CType(IsCustomer, Double) = 0 Then MenuItem8.Enabled = False
        If CType(IsRate, Double) = 0 Then MenuItem9.Enabled = False
        If CType(IsGoodsType, Double) = 0 Then MenuItem10.Enabled = False
        If CType(IsFeeType, Double) = 0 Then MenuItem21.Enabled = False

        Dim OrderDB As StorageDataAccessA.OrderDB = New StorageDataAccessA.OrderDB
        Dim WarningDB As StorageDataAccessA.WarningDB = New StorageDataAccessA.WarningDB
        Dim AdminCodeDB As StorageDataAccessA.AdminCodeDB = New StorageDataAccessA.AdminCodeDB
        Dim GoodsDB As StorageDataAccessA.GoodsDB = New StorageDataAccessA.GoodsDB
        Dim GoodsTypeDB As StorageDataAccessA.GoodsTypeDB = New StorageDataAccessA.GoodsTypeDB

        Dim UnAuditedOrderDt As DataTable = New DataTable
        Dim UnDoFeeOrderDt As DataTable = New DataTable
        Dim NearOverdueDt As DataTable = New DataTable
        Dim BackupWarningDt As DataTable = New DataTable

        Dim T_Date As DateTime
        Dim WarningNo As String
        Dim Detail As String
        Dim BillNo As String
        Dim OrderNo As String
        Dim User As String
        Dim Product As String

        Dim GoodsSum As String
        Dim ProduceDate As DateTime
        Dim LimitsDate As String
        Dim TypeNameOne As String
        Dim TypeNameTwo As String
        Dim DiffDays As Integer
        Dim PassDays As Integer

        ' Now is captured once, so every date comparison and every saved warning in this scan uses
        ' the same instant.
        Dim Now_Date As DateTime = Now()
        User = realname

        '====预计出库时间<当前时间
        '状态<>已全部出库
        UnAuditedOrderDt = OrderDB.Infoview("订单编号,预计出库时间,委托号", " and 状态 <> '已全部出库'", "")
        ' One warning number is taken from the code generator for the whole scan. Every warning
        ' saved during this load shares it.
        WarningNo = "W" + AdminCodeDB.GetCode("WarningNo")
        For i As Integer = 0 To UnAuditedOrderDt.Rows.Count - 1
            Detail = "到预期时间仍未出库"
            T_Date = UnAuditedOrderDt.Rows(i)(1)
            ' DateDiff counts from now to the expected ship-out date, so a date five days in the
            ' past gives -5.
            DiffDays = DateDiff(DateInterval.Day, Now_Date, T_Date)
            ' Only orders overdue by 1 to 2999 days are recorded. A date that is today or in the
            ' future gives 0 or more and is skipped.
            If DiffDays < 0 And DiffDays > -3000 Then
                OrderNo = UnAuditedOrderDt.Rows(i)(0)
                BillNo = UnAuditedOrderDt.Rows(i)(2)
                ' The last argument tags the kind of warning. It is 0 here, and the later checks
                ' use 1, 2, 3 and 4.
                WarningDB.save(WarningNo, OrderNo, BillNo, 0, 0, 0, 0, 0, 0, 0, Detail, User, Now_Date, 0)
            End If
        Next
        '判断货物是否符合保质期，数据仅用于预警
        UnDoFeeOrderDt = GoodsDB.Infoview("订单编号,委托号,保质期,生产日期,货物名称,货物大类,货物小类,件数", " and 入库状态=1", "")
        For i As Integer = 0 To UnDoFeeOrderDt.Rows.Count - 1
            TypeNameOne = UnDoFeeOrderDt.Rows(i)(5)
            TypeNameTwo = UnDoFeeOrderDt.Rows(i)(6)
            ' The goods-type table is queried once per goods row. Rows(0) needs a matching type
            ' row for both category names, and only types whose isProduceDate is 1 go on to the
            ' shelf-life check.
            If GoodsTypeDB.Infoview("isProduceDate", " and TypeName1='" & Replace(TypeNameOne, "'", "''") & "' and TypeName2='" & Replace(TypeNameTwo, "'", "''") & "'", "").Rows(0)(0) = 1 Then '预警处理--该分类物品需要进行保质期管理
                Detail = "请检查保质期"
                ProduceDate = UnDoFeeOrderDt.Rows(i)(3)
                LimitsDate = UnDoFeeOrderDt.Rows(i)(2)
                PassDays = DateDiff(DateInterval.Day, ProduceDate, Now_Date)
                ' Shelf life is counted in 30-day units, and the warning is raised 10 days early.
                ' For a value of 6 the limit is 6*30-10 = 170, so goods produced 175 days ago
                ' trigger a warning.
                If PassDays > LimitsDate * 30 - 10 Then
                    OrderNo = UnDoFeeOrderDt.Rows(i)(0)
                    BillNo = UnDoFeeOrderDt.Rows(i)(1)
                    Product = UnDoFeeOrderDt.Rows(i)(4)
                    WarningDB.save(WarningNo, OrderNo, BillNo, Product, 0, 0, 0, 0, 0, 0, Detail, User, Now_Date, 1)
                End If
            End If
        Next
        '判断货物数量是否小于大类货物库存，数据仅用于预警
        For i As Integer = 0 To UnDoFeeOrderDt.Rows.Count - 1
            TypeNameOne = UnDoFeeOrderDt.Rows(i)(5)
            TypeNameTwo = UnDoFeeOrderDt.Rows(i)(6)
            GoodsSum = UnDoFeeOrderDt.Rows(i)(7)
            ' The piece count is compared with the threshold read from the type row. For example,
            ' 8 pieces against a threshold of 10 records a restock warning, while 10 or more does
            ' not. As above, a missing type row raises an exception.
            If GoodsSum < GoodsTypeDB.Infoview("LimitsNum", " and TypeName1='" & Replace(TypeNameOne, "'", "''") & "' and TypeName2='" & Replace(TypeNameTwo, "'", "''") & "'", "").Rows(0)(0) Then '预警处理--该分类物品少于库存阈值
                Detail = "请对该物品进行补货"
                OrderNo = UnDoFeeOrderDt.Rows(i)(0)
                BillNo = UnDoFeeOrderDt.Rows(i)(1)
                Product = UnDoFeeOrderDt.Rows(i)(4)
                WarningDB.save(WarningNo, OrderNo, BillNo, Product, 0, 0, 0, 0, 0, 0, Detail, User, Now_Date, 2)
            End If
        Next
        '判断入库差异
        NearOverdueDt = GoodsDB.Infoview("订单编号,委托号,货物名称", " and 入库差异标识=1 and 入库状态=1", "")
        For i As Integer = 0 To NearOverdueDt.Rows.Count - 1
            Detail = "入库异常"
            OrderNo = NearOverdueDt.Rows(i)(0)
            BillNo = NearOverdueDt.Rows(i)(1)
            Product = NearOverdueDt.Rows(i)(2)
            WarningDB.save(WarningNo, OrderNo, BillNo, Product, 0, 0, 0, 0, 0, 0, Detail, User, Now_Date, 3)
        Next

        '判断出库差异
        BackupWarningDt = GoodsDB.Infoview("订单编号,委托号,货物名称", " and 出库差异标识=1 and 出库状态=1", "")
        For i As Integer = 0 To BackupWarningDt.Rows.Count - 1
            Detail = "出库异常"
            OrderNo = BackupWarningDt.Rows(i)(0)
            BillNo = BackupWarningDt.Rows(i)(1)
            Product = BackupWarningDt.Rows(i)(2)
            WarningDB.save(WarningNo, OrderNo, BillNo, Product, 0, 0, 0, 0, 0, 0, Detail, User, Now_Date, 4)
        Next
        ' The scan tables are disposed here once all four checks are done. The cached lookup
        ' tables stay alive for the menus.
        UnAuditedOrderDt.Dispose()
        NearOverdueDt.Dispose()
        BackupWarningDt.Dispose()
        UnDoFeeOrderDt.Dispose()
    End Sub

    ''' <summary>
    ''' ShowDialog does not dispose the form when it closes, so each handler disposes the dialog
    ''' itself once ShowDialog returns.
    ''' </summary>
    Private Sub MenuItem18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem18.Click
        Dim FormEx As New FormAccountInfo
        FormEx.ShowDialog()
        FormEx.Dispose()
    End Sub

    Private Sub MenuItem19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem19.Click
        Dim FormEx As New FormAccount
        FormEx.ShowDialog()
        FormEx.Dispose()
    End Sub

    Private Sub MenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem4.Click
        Const MsgTitle As String = "退出对话框"
        ' The window closes only on Yes. Answering No leaves it open and unchanged.
        If MsgBox("确认退出，确定吗？", MsgBoxStyle.YesNo, MsgTitle) = MsgBoxResult.Yes Then
            Me.Close()
            Me.Dispose()
        End If
    End Sub

    Private Sub MenuItem21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem21.Click
        ' This uses the cached fee-type table. Unlike the user and customer items it passes an
        ' empty fifth argument, and it uses a different column pair.
        Dim FormEx As New StorageCommonA.Base(DTFeeTypeInfo, "FeeType", "viewFeeType", "StorageCommonA.FormFeeType", "1", "", 2, 4, "费用类型")
        FormEx.ShowDialog()
        FormEx.Dispose()

    End Sub

    Private Sub MenuItem29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem29.Click
        Dim FormEx As FormInSearch = New FormInSearch
        FormEx.ShowDialog()
        FormEx.Dispose()
    End Sub

    Private Sub MenuItem30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem30.Click
        Dim FormEx As FormInCheck = New FormInCheck
        FormEx.ShowDialog()
        FormEx.Dispose()
    End Sub

    Private Sub MenuItem31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem31.Click
        Dim FormEx As FormInAttemper = New FormInAttemper
        FormEx.ShowDialog()
        FormEx.Dispose()
    End Sub

    Private Sub MenuItem32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem32.Click
        Dim FormEx As FormIn = New FormIn
        FormEx.ShowDialog()
        FormEx.Dispose()
    End Sub

    Private Sub MenuItem33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem33.Click
        Dim FormEx As FormOutSearch = New FormOutSearch
        FormEx.ShowDialog()
        FormEx.Dispose()
    End Sub

    Private Sub MenuItem34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem34.Click
        Dim FormEx As FormOutAttemper = New FormOutAttemper
        FormEx.ShowDialog()
        FormEx.Dispose()
    End Sub

    Private Sub MenuItem35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem35.Click
        Dim FormEx As FormOutCheck = New FormOutCheck
        FormEx.ShowDialog()
        FormEx.Dispose()
    End Sub

    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        ' Sub_Main.main starts from inside this click handler, which has not yet returned. The form
        ' is only closed: disposing it here makes Mono end the new login's modal loop at once. The
        ' flag is cleared so that cancelling that login ends the program.
        Me.Close()
        Sub_Main.Login = False
        Call Sub_Main.main()
    End Sub

    Private Sub MenuItem40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem40.Click
        Dim FormEx As FormOutLoad = New FormOutLoad
        FormEx.ShowDialog()
        FormEx.Dispose()
    End Sub

    Private Sub MenuItem43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem43.Click
        Dim FormEx As New FormCheckPlan
        FormEx.ShowDialog()
        FormEx.Dispose()
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        Dim FormEx As New FormPswEdit
        FormEx.ShowDialog()
        FormEx.Dispose()
    End Sub

    Private Sub MenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem11.Click
        Dim FormEx As New FormCheckManage
        FormEx.ShowDialog()
        FormEx.Dispose()
    End Sub

    Private Sub MenuItem24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub MenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem12.Click
        Dim FormEx As New FormFeeManage
        FormEx.ShowDialog()
        FormEx.Dispose()
    End Sub

    Private Sub MenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem10.Click
        ' This uses the cached goods-type table, the same table the warning scan queries through
        ' GoodsTypeDB.
        Dim FormEx As New StorageCommonA.Base(DTGoodsTypeInfo, "GoodsType", "viewGoodsType", "StorageCommonA.FormAddGoodsType", "1", "", 1, 4, "货物分类")
        FormEx.ShowDialog()
        FormEx.Dispose()

    End Sub

    Private Sub MenuItem38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim FormEx As New FormStorageStat
        FormEx.ShowDialog()
        FormEx.Dispose()
    End Sub

    Private Sub MenuItem25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem25.Click
        Dim FormEx As FormBatchLoad = New FormBatchLoad
        FormEx.ShowDialog()
        FormEx.Dispose()
    End Sub

    Private Sub MenuItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem14.Click
        Dim FormEx As New FormGoodsInStat
        FormEx.ShowDialog()
        FormEx.Dispose()
    End Sub

    Private Sub MenuItem23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem23.Click
        Dim FormEx As New FormInfoSearch
        FormEx.ShowDialog()
        FormEx.Dispose()
    End Sub

    Private Sub MenuItem20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem20.Click
        ' This form comes from the WinformsB assembly imported at the top, not from this project.
        Dim FormEx As New WinformsB.FormDepotAdm
        FormEx.ShowDialog()
        FormEx.Dispose()
    End Sub

    ''' <summary>
    ''' MenuItem38 is disabled in Load when the IsFeeSum flag is 0. When enabled, it opens the
    ''' stock-in statistics form.
    ''' </summary>
    Private Sub MenuItem38_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem38.Click
        Dim FormEx As New FormInStat
        FormEx.ShowDialog()
        FormEx.Dispose()
    End Sub

    Private Sub MenuItem16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem16.Click
        Dim FormEx As New FormWarningSearch
        FormEx.ShowDialog()
        FormEx.Dispose()
    End Sub

    Private Sub MenuItem36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem36.Click
        Dim FormEx As New FormWarningInfo
        FormEx.ShowDialog()
        FormEx.Dispose()
    End Sub

    Private Sub MenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem9.Click
        ' This item is gated by the IsRate flag, but it edits the day-rate table DTRateDayInfo
        ' rather than DTRateInfo.
        Dim FormEx As New StorageCommonA.Base(DTRateDayInfo, "RateDay", "viewRateDay", "StorageCommonA.FormRateDay", "1", "", 1, 4, "按天费率")
        FormEx.ShowDialog()
        FormEx.Dispose()
    End Sub

End Class
