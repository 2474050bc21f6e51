Imports StorageWinFormA

' The start: FormLogin with its trial check, then the main window with its menus.
Public Class StartTests
    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test begins on a new, empty database.
    ''' </summary>
    Public Sub New()
        TestDb.Fresh()
    End Sub

    <Fact>
    Public Sub LoginOpensTheMainWindowWithEveryMenu()
        ' An empty list means the login showed no message box at all.
        Assert.Empty(Session.LogIn())
        Assert.True(Sub_Main.Login)
        ' A successful login leaves the LoginInfo counter at 1; the second login below raises it
        ' to 2.
        Assert.Equal(1L, TestDb.Query("select Number from LoginInfo").Rows(0)(0))
        Using boxes As New Dialogs, main As New FormMain
            main.Show()
            Assert.Empty(boxes.Texts)
            Assert.Equal("仓储e管通试用版   剩余使用次数100次/剩余使用时间30天", main.StatusBar.Text)
            Dim captions As New List(Of String)
            ' Each top-level menu must be enabled for the administrator; captions are kept in
            ' display order.
            For Each top As MenuItem In main.Menu.MenuItems
                Assert.True(top.Enabled)
                captions.Add(top.Text)
            Next
            Assert.Equal({"订单管理", "入库管理", "出库管理", "盘点管理", "货物跟踪", "财务结算", "储位可视化管理", "决策分析", "基础设置", "系统设置", "退出系统"}, captions)
            main.Close()
        End Using
        Session.LogIn()
        Assert.Equal(2L, TestDb.Query("select Number from LoginInfo").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub WrongPasswordAndEmptyNameAreRefused()
        Assert.Equal({"请输入用户名"}, Session.LogIn("", "admin"))
        Assert.Equal({"请输入密码"}, Session.LogIn("admin", ""))
        Assert.Equal({"密码错误"}, Session.LogIn("admin", "wrong"))
        Assert.False(Sub_Main.Login)
        ' None of the three refusals counted as a login, so the counter stays at 0.
        Assert.Equal(0L, TestDb.Query("select Number from LoginInfo").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub TrialPastItsCountOrDaysIsRefused()
        ' With the count past the limit, the trial check refuses even correct credentials.
        Call New DBOP.DBOPA().Update("update LoginInfo set Number=101")
        Assert.Equal({"试用期已到，请联系客服"}, Session.LogIn())
        Assert.False(Sub_Main.Login)
        ' The count is back under the limit but the start time lies 31 days back, so the day limit
        ' alone refuses.
        Call New DBOP.DBOPA().Update("update LoginInfo set Number=5, UseTime=?", Now.AddDays(-31))
        Assert.Equal({"试用期已到，请联系客服"}, Session.LogIn())
        Assert.False(Sub_Main.Login)
    End Sub
End Class
