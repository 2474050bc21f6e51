Imports System.Drawing
Imports System.Reflection
Imports StorageCommonA
Imports StorageWinFormA

' The master-data jobs (基础设置, 系统设置) from their menus, through the forms the program opens.
Public Class MasterDataTests
    ''' <summary>
    ''' The main form is never shown; clicking its menu items opens each job's modal forms.
    ''' </summary>
    Private ReadOnly Main As FormMain
    ''' <summary>
    ''' Kept in a field so that a step can change the Answer of Run's Dialogs partway through a job.
    ''' </summary>
    Private Boxes As Dialogs

    Public Sub New()
        Session.Start()
        Main = New FormMain
    End Sub

    ' Starts a job; each step, in turn, works the next modal form that opens, from the message loop
    ' (so the boxes it raises get answered). A failing step closes its form; after a minute the
    ' forms are closed and a throw from the timer ends the modal loops. Returns what the boxes said.
    Private Function Run(ByVal start As Action, ByVal ParamArray steps() As Action(Of Form)) As List(Of String)
        ' Steps are taken in order, one for each form that opens, whatever its type.
        Dim queue As New Queue(Of Action(Of Form))(steps)
        Dim failure As Exception = Nothing
        Dim deadline As Date = Now.AddMinutes(1)
        Using boxes As New Dialogs, watchdog As New Timer With {.Interval = 1000}
            Me.Boxes = boxes
            ' The watchdog checks once a second. After the deadline it closes every open form and
            ' throws from the tick so that any nested modal loop still running is broken.
            AddHandler watchdog.Tick, Sub()
                If Now < deadline Then Return
                watchdog.Stop()
                ' OpenForms is copied first, because closing forms changes the collection during
                ' the loop.
                For Each f As Form In New ArrayList(Application.OpenForms) : f.Close() : Next
                Throw New TimeoutException("a job did not end")
            End Sub
            watchdog.Start()
            ' Posting the step lets the Dialogs tick return first, so the step runs inside the new
            ' form's modal loop, where its message boxes are answered.
            boxes.OnForm = Sub(f) f.BeginInvoke(New MethodInvoker(Sub()
                Try
                    ' An extra form finds the queue empty, so Dequeue throws, which is recorded
                    ' like any other step failure.
                    queue.Dequeue()(f)
                Catch ex As Exception
                    ' Only the first failure is kept; later ones come from forms closed as a
                    ' result of it.
                    failure = If(failure, ex)
                    f.Close()
                End Try
            End Sub))
            ' This returns once the job's modal forms have all closed.
            start()
            If failure IsNot Nothing Then Throw New Exception("step failed", failure)
            Return boxes.Texts
        End Using
    End Function

    Private Shared Function Use(Of T As Form)(ByVal work As Action(Of T)) As Action(Of Form)
        ' If the form is not of type T, the cast throws, and Run treats that as a step failure.
        Return Sub(f) work(CType(f, T))
    End Function

    ' A picker returns the row double-clicked.
    Private Shared Function Pick(ByVal row As Integer) As Action(Of Form)
        Return Use(Of Base)(Sub(p)
            ' Sets the row, then raises the protected OnDoubleClick through reflection, which is
            ' what the picker reacts to.
            p.DG.CurrentRowIndex = row
            GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(p.DG, {EventArgs.Empty})
        End Sub)
    End Function

    Private Shared Function Rows(ByVal grid As DataGrid) As Integer
        Return CType(grid.DataSource, DataTable).Rows.Count
    End Function

    Private Shared Function Lines(ByVal sql As String) As String()
        Return TestDb.Query(sql).Rows.Cast(Of DataRow).Select(Function(r) String.Join(" ", r.ItemArray)).ToArray()
    End Function

    Private Shared Function RedPixels(ByVal grid As Control) As Integer
        Using bmp As New Bitmap(grid.Width, grid.Height)
            grid.DrawToBitmap(bmp, New Rectangle(Point.Empty, bmp.Size))
            ' Counts strongly red pixels (red above 200, green and blue below 80) in the grid as
            ' drawn.
            Return (From x In Enumerable.Range(0, bmp.Width) From y In Enumerable.Range(0, bmp.Height)
                    Let c = bmp.GetPixel(x, y) Where c.R > 200 AndAlso c.G < 80 AndAlso c.B < 80).Count()
        End Using
    End Function

    Private Shared Sub Tick(ByVal parent As Control, ByVal caption As String, ByVal value As Boolean)
        For Each c As Control In parent.Controls
            ' Searches the whole control tree, ticking every check box with that caption at any
            ' depth.
            If TypeOf c Is CheckBox AndAlso c.Text = caption Then CType(c, CheckBox).Checked = value Else Tick(c, caption, value)
        Next
    End Sub

    <Fact>
    Public Sub UsersAreAddedWithACompanyEditedDeletedAndSearched()
        Call New DBOP.DBOPA().Update("insert into Customer (CompanyCode, CompanyName) values ('C1', '甲公司')")
        ' The customer table is reloaded into PublicInfo so that the company picker lists C1.
        PublicInfo.DTCustomerInfo = New StorageDataAccessA.CustomerDB().DTCustomerInfo()
        Dim seen As New List(Of Object)
        Dim texts As List(Of String) = Run(Sub() Main.MenuItem6.PerformClick(),
            Use(Of Base)(Sub(b)
                ' The empty grid draws no red. The two B_Add clicks each open a FormAddUser, taken
                ' by the next two steps.
                seen.Add(RedPixels(b.DG)) : b.B_Add.PerformClick() : b.B_Add.PerformClick()
                ' After refreshing, with the second user saved as 停用, the grid must draw some red.
                ' Row 2 is user 102, after the admin row and 101, and B_Edit opens it.
                b.B_Refurbish.PerformClick() : seen.Add(RedPixels(b.DG) > 0) : b.DG.CurrentRowIndex = 2
                ' Row 1 (user 101) is selected for deletion, then the search by name for "李" must
                ' return a single row.
                b.B_Edit.PerformClick() : b.DG.Select(1) : b.B_Delete.PerformClick() : b.C_Type.Text = "姓名"
                b.T_Content.Text = "李" : b.B_Search.PerformClick() : seen.Add(Rows(b.DG))
                b.B_Exit.PerformClick()
            End Sub),
            Use(Of FormAddUser)(Sub(f)
                seen.Add(f.T_code.Text) : f.T_name.Text = "张三" : f.B_Enter.PerformClick()
            End Sub),
            Use(Of FormAddUser)(Sub(f)
                seen.Add(f.T_code.Text) : f.T_name.Text = "李四" : f.t_state.Text = "停用"
                ' The company editor's first button opens the picker, which Pick(0) answers with
                ' C1.
                f.B_Company.ClickButton(f.B_Company.Properties.Buttons(0)) : f.B_Enter.PerformClick()
            End Sub),
            Pick(0),
            Use(Of FormAddUser)(Sub(f)
                seen.Add(f.B_Company.Text) : f.T_memo.Text = "组长" : f.B_Enter.PerformClick()
            End Sub))
        Assert.Equal(New Object() {0, "101", "102", True, "C1/甲公司", 1}, seen.ToArray())
        Assert.Equal({"保存成功", "保存成功", "保存成功", "是否确定删除？", "删除成功！"}, texts)
        ' Id > 1 skips the admin row. User 101 is kept with Isdel 1 rather than removed.
        Assert.Equal({"101 张三   使用  1", "102 李四 C1 甲公司 停用 组长 0"}, Lines("select Code, Name, CompanyCode, CompanyName, State, Memo, Isdel from UserInfo where Id > 1"))
    End Sub

    <Fact>
    Public Sub ALoginNameAndRightsGoToTheUserAndRuleItsNextLogin()
        Call New StorageDataAccessA.UserDB().save("", "101", "张三", "", "", "使用", "")
        Dim loaded As Boolean
        Dim texts As List(Of String) = Run(Sub() Main.MenuItem6.PerformClick(),
            Use(Of Base)(Sub(b)
                ' Row 1 is user 101, saved just above, which opens that user's edit form.
                b.B_Refurbish.PerformClick() : b.DG.CurrentRowIndex = 1 : b.B_Edit.PerformClick()
                b.B_Exit.PerformClick()
            End Sub),
            Use(Of FormAddUser)(Sub(f)
                ' B_AddUserName opens the login-name form, and each SimpleButton1 click opens a
                ' rights form, taken by the last two steps in turn.
                f.B_AddUserName.PerformClick() : f.SimpleButton1.PerformClick()
                f.SimpleButton1.PerformClick() : f.B_Cancel.PerformClick()
            End Sub),
            Use(Of FormAddUserName)(Sub(n)
                ' "admin" is already taken, giving "已存在该用户名"; "zs" is then saved with the password
                ' still in the box.
                n.T_UserName.Text = "admin" : n.T_PassWord.Text = "p1" : n.B_Save.PerformClick()
                n.T_UserName.Text = "zs" : n.B_Save.PerformClick()
            End Sub),
            Use(Of FormJurisdiction)(Sub(j)
                Tick(j, "订单管理", True) : Tick(j, "人员设置", True) : Tick(j, "取消审核", True)
                j.B_Enter.PerformClick()
            End Sub),
            Use(Of FormJurisdiction)(Sub(j)
                ' The second rights form must show what the first saved, checked here through
                ' three boxes by name.
                loaded = j.CheckBox1.Checked AndAlso j.CheckBox18.Checked AndAlso Not j.CheckBox19.Checked
                Tick(j, "订单管理", False) : j.B_Enter.PerformClick()
            End Sub))
        Assert.True(loaded)
        Assert.Equal({"已存在该用户名", "设置成功", "设置成功", "设置成功"}, texts)
        Assert.Equal({"zs p1 0 1 0 1 0"}, Lines("select username, password, IsOrder, IsUser, IsCustomer, NotAuditing, NotFeeCheck from UserInfo where Id = 2"))
        ' LogIn returns its messages, and an empty list means the login succeeded.
        Assert.Empty(Session.LogIn("zs", "p1"))
        Using boxes As New Dialogs, main As New FormMain
            main.Show()
            ' A new main form under zs shows its menus enabled according to the rights saved
            ' above.
            Assert.Equal({False, True, False}, {main.MenuItem17.Enabled, main.MenuItem6.Enabled, main.MenuItem8.Enabled})
            main.Close()
        End Using
    End Sub

    <Fact>
    Public Sub CustomersGetACodeRatesAndADayRateTable()
        Call New StorageDataAccessA.RateDayDB().save("", "R1", "0", "10000", "1")
        ' Reloaded so that the day-rate picker offers R1.
        PublicInfo.DTRateDayInfo = New StorageDataAccessA.RateDayDB().DTRateDayInfo()
        Dim seen As New List(Of String)
        ' Each fill records the code the form proposes before saving. Only the first customer
        ' picks a day-rate table.
        Dim fill As Func(Of String, Action(Of Form)) = Function(name) Use(Of FormAddCustomer)(Sub(f)
            seen.Add(f.T_CompanyCode.Text) : f.T_CompanyName.Text = name : f.T_RateW.Text = "1.5"
            f.T_RateV.Text = "2" : f.T_RateT.Text = "0"
            If name = "甲公司" Then f.B_RateDay.ClickButton(f.B_RateDay.Properties.Buttons(0))
            f.B_Enter.PerformClick()
        End Sub)
        Dim texts As List(Of String) = Run(Sub() Main.MenuItem8.PerformClick(),
            Use(Of Base)(Sub(b)
                b.B_Add.PerformClick() : b.B_Add.PerformClick() : b.B_Refurbish.PerformClick()
                ' Row 0 is reopened, so the last step sees R1 and rate 1.5.
                b.DG.CurrentRowIndex = 0 : b.B_Edit.PerformClick() : b.B_Exit.PerformClick()
            End Sub),
            fill("甲公司"), Pick(0), fill("乙公司"),
            Use(Of FormAddCustomer)(Sub(f)
                seen.Add(f.B_RateDay.Text & " " & f.T_RateW.Text) : f.T_tel.Text = "123"
                f.B_Enter.PerformClick()
            End Sub))
        Assert.Equal({"C101", "C102", "R1 1.5"}, seen)
        Assert.Equal({"保存成功", "保存成功", "保存成功"}, texts)
        Assert.Equal({"C101 甲公司 1.5 R1 123", "C102 乙公司 1.5  "}, Lines("select CompanyCode, CompanyName, RateW, RateDay, Tel from Customer"))
    End Sub

    <Fact>
    Public Sub GoodsTypesNeedBothNamesAndGetACode()
        Dim texts As List(Of String) = Run(Sub() Main.MenuItem10.PerformClick(),
            Use(Of Base)(Sub(b)
                b.B_Add.PerformClick() : b.B_Add.PerformClick() : b.B_Exit.PerformClick()
            End Sub),
            Use(Of FormAddGoodsType)(Sub(f)
                ' The first save lacks the major type, and the second lacks the minor one. Only
                ' the third is stored, with its produce-date flag.
                f.T_GoodsType2.Text = "螺丝" : f.B_Save.PerformClick() : f.T_GoodsType1.Text = "五金"
                f.T_GoodsType2.Text = "" : f.B_Save.PerformClick() : f.T_GoodsType2.Text = "螺丝"
                f.C_IsProduceDate.Checked = True : f.B_Save.PerformClick()
            End Sub),
            Use(Of FormAddGoodsType)(Sub(f)
                f.T_GoodsType1.Text = "五金" : f.T_GoodsType2.Text = "螺母" : f.T_LimitsNum.Text = "5"
                f.B_Save.PerformClick()
            End Sub))
        Assert.Equal({"货物大类不能为空", "货物小类不能为空", "保存成功", "保存成功"}, texts)
        ' Codes are given in order, L1 then L2, with 使用 as the default state.
        Assert.Equal({"L1 五金 螺丝 1 0 使用", "L2 五金 螺母 0 5 使用"}, Lines("select TypeNo, TypeName1, TypeName2, IsProduceDate, LimitsNum, State from GoodsType"))
    End Sub

    <Fact>
    Public Sub FeeTypesAreAddedAndEdited()
        Dim texts As List(Of String) = Run(Sub() Main.MenuItem21.PerformClick(),
            Use(Of Base)(Sub(b)
                b.B_Add.PerformClick() : b.B_Add.PerformClick() : b.B_Refurbish.PerformClick()
                ' Row 1 is the second fee type, which is reopened.
                b.DG.CurrentRowIndex = 1 : b.B_Edit.PerformClick() : b.B_Exit.PerformClick()
            End Sub),
            Use(Of FormFeeType)(Sub(f)
                f.T_FeeType.Text = "仓储费" : f.B_Save.PerformClick()
            End Sub),
            Use(Of FormFeeType)(Sub(f)
                f.T_FeeType.Text = "装卸费" : f.t_state.Text = "停用" : f.B_Save.PerformClick()
            End Sub),
            Use(Of FormFeeType)(Sub(f)
                ' The memo is built from the loaded name, proving the form fills its fields on
                ' edit.
                f.m_memo.Text = f.T_FeeType.Text & "按件" : f.B_Save.PerformClick()
            End Sub))
        Assert.Equal({"保存成功", "保存成功", "保存成功"}, texts)
        Assert.Equal({"仓储费 使用 ", "装卸费 停用 装卸费按件"}, Lines("select FeeType, State, Memo from FeeType"))
    End Sub

    <Fact>
    Public Sub DayRateTablesGetBandsChainedAndEdited()
        Dim seen As New List(Of Object)
        Dim texts As List(Of String) = Run(Sub() Main.MenuItem9.PerformClick(),
            Use(Of Base)(Sub(b)
                b.B_Add.PerformClick() : b.B_Add.PerformClick() : b.B_Refurbish.PerformClick()
                ' Refreshed after both tables are done, the list shows 4 rows, one per stored
                ' band.
                seen.Add(Rows(b.DG)) : b.B_Exit.PerformClick()
            End Sub),
            Use(Of FormRateDay)(Sub(r)
                seen.Add(r.T_RateDayNo.Text) : r.B_Add.PerformClick() : seen.Add(Rows(r.DataGrid1))
                r.DataGrid1.CurrentRowIndex = 1 : r.B_Amend.PerformClick() : r.B_Exit.PerformClick()
            End Sub),
            Use(Of FormAddDay)(Sub(d)
                d.T_First.Text = "0" : d.T_End.Text = "10" : d.T_Rate.Text = "1.2" : d.B_Save.PerformClick()
                ' The next band starts where the last ended, at 10. The immediate second save is
                ' refused with "请检查输入".
                seen.Add(d.T_First.Text) : d.B_Save.PerformClick() : d.T_Rate.Text = "0.8"
                ' Answering No to the continue prompt saves and closes the form; with its end left
                ' empty, that band runs to 10000.
                Boxes.Answer = DialogResult.No : d.B_Save.PerformClick()
            End Sub),
            Use(Of FormAddDay)(Sub(d)
                ' An edited band, continued: the next band is added after it.
                seen.Add(d.T_Rate.Text) : d.T_End.Text = "20" : d.T_Rate.Text = "0.6"
                ' Yes keeps the form open after saving the edited band 10–20, so the next band
                ' follows from 20.
                Boxes.Answer = DialogResult.Yes : d.B_Save.PerformClick()
                d.T_Rate.Text = "0.4" : Boxes.Answer = DialogResult.No : d.B_Save.PerformClick()
            End Sub),
            Use(Of FormRateDay)(Sub(r)
                seen.Add(r.T_RateDayNo.Text) : r.B_Add.PerformClick() : r.B_Exit.PerformClick()
            End Sub),
            Use(Of FormAddDay)(Sub(d)
                ' No is still the answer, so this save closes the form. Again the empty end
                ' becomes 10000.
                d.T_First.Text = "1" : d.T_Rate.Text = "2" : d.B_Save.PerformClick()
            End Sub))
        Assert.Equal(New Object() {"R1", "10", 2, "0.8", "R2", 4}, seen.ToArray())
        Assert.Equal({"是否继续使用该窗口？", "请检查输入", "是否继续使用该窗口？", "是否继续使用该窗口？", "是否继续使用该窗口？", "是否继续使用该窗口？"}, texts)
        Assert.Equal({"R1 0 10 1.2", "R1 10 20 0.6", "R1 20 10000 0.4", "R2 1 10000 2"}, Lines("select RateDayNo, DayFirst, DayEnd, Rate from RateDay order by id"))
    End Sub

    <Fact>
    Public Sub APasswordChangeNeedsTheOldOneAndAMatchAndRulesTheNextLogin()
        ' The three saves hit a wrong old password, then a mismatched confirmation, then success.
        Dim texts As List(Of String) = Run(Sub() Main.MenuItem2.PerformClick(), Use(Of FormPswEdit)(Sub(p)
            p.t_oldpwd.Text = "wrong" : p.t_newpwd.Text = "new1" : p.t_cpwd.Text = "new1"
            p.B_Save.PerformClick() : p.t_oldpwd.Text = "admin" : p.t_cpwd.Text = "new2"
            p.B_Save.PerformClick() : p.t_cpwd.Text = "new1" : p.B_Save.PerformClick()
        End Sub))
        Assert.Equal({"原密码输入错误！", "密码确认错误！", "密码更新成功！"}, texts)
        ' Only the new password is accepted afterwards.
        Assert.Equal({"密码错误"}, Session.LogIn("admin", "admin"))
        Assert.Empty(Session.LogIn("admin", "new1"))
    End Sub

    <Fact>
    Public Sub LoggingOutAsksForALoginAgainAndItsCancelEndsTheProgram()
        Dim logIn As Action(Of Form) = Use(Of FormLogin)(Sub(l)
            l.T_username.Text = "admin" : l.T_password.Text = "admin" : l.B_Enter.PerformClick()
        End Sub)
        Dim status As String = ""
        ' MenuItem3 logs out and asks for a login again. The second time, the login form is
        ' cancelled, which ends the program.
        Run(Sub() Sub_Main.main(), logIn, Use(Of FormMain)(Sub(m) m.MenuItem3.PerformClick()), logIn,
            Use(Of FormMain)(Sub(m)
                ' The status bar text is read after the second login.
                status = m.StatusBar.Text : m.MenuItem3.PerformClick()
            End Sub),
            Use(Of FormLogin)(Sub(l) l.B_Cancel.PerformClick()))
        Assert.Equal("仓储e管通试用版   剩余使用次数98次/剩余使用时间30天", status)
        ' After the cancel, Sub_Main.Login is False.
        Assert.False(Sub_Main.Login)
    End Sub
End Class
